' Stand-in for SQL Server: listens on 127.0.0.1, speaks enough TDS 7.x for SqlClient and hands
' every statement to SQLite, keeping the data in one file.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    ''' <summary>
    ''' SqlServer.exe PORT DATAFILE [SCHEMA.sql]: a new data file is created by running the schema script.
    ''' </summary>
    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer.exe PORT DATAFILE [SCHEMA.sql]")
            Return 2
        End If
        Dim database As New SqliteDatabase(args(1), If(args.Length > 2, args(2), Nothing))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, database)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

End Module
