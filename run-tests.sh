#!/usr/bin/env bash
# Builds everything and runs all tests under Mono: starts the SQL Server stand-in on a fresh data
# file and a virtual display (Xvfb), and stops both when done.
set -u
cd "$(dirname "$0")"
dotnet build SelreVex.slnx -c Release -nologo -v q || exit 1

data=$(mktemp -d)
mono stubs/SqlServer/bin/Release/net48/SqlServer.exe 1433 "$data/CyrofenWarehouseSuite.db" src/Database/CyrofenWarehouseSuite.sql &
server=$!
trap 'kill $server 2>/dev/null; rm -rf "$data"' EXIT
for _ in $(seq 50); do
    (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break
    sleep 0.2
done

packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
MONO_IOMAP=all timeout 900 xvfb-run -a -s "-screen 0 1280x1024x24" \
    mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/SelreVex.Tests/bin/Release/net48/SelreVex.Tests.dll -parallel none -noappdomain
