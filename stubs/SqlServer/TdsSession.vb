' Stand-in for SQL Server: one client connection, speaking the TDS messages that SqlClient sends
' (PRELOGIN, LOGIN7, SQL batches and sp_executesql calls) and answering in TDS tokens.
Imports System.Net.Sockets

Public Class TdsSession

    Private Const PacketSize As Integer = 4096
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const DoneAttention As Integer = &H20
    Private Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

    Private ReadOnly m_client As TcpClient
    Private ReadOnly m_stream As NetworkStream
    Private ReadOnly m_database As SqliteDatabase

    Sub New(ByVal client As TcpClient, ByVal database As SqliteDatabase)
        m_client = client
        m_stream = client.GetStream()
        m_database = database
    End Sub

    Public Sub Run()
        Try
            Do
                Dim messageType As Integer
                Dim message() As Byte = ReadMessage(messageType)
                If message Is Nothing Then Exit Do
                Dim reply As New MemoryStream
                Dim w As New BinaryWriter(reply, Encoding.Unicode)
                Select Case messageType
                    Case &H12 : WritePreloginReply(w)
                    ' LOGIN7 gets an acknowledgement whatever user name and password it carries,
                    ' whereas SQL Server rejects a login it cannot authenticate.
                    Case &H10 : WriteLoginReply(w)
                    Case &H1 : WriteResults(w, ReadBatch(message), False)
                    ' A parameter type that ReadValue does not handle, such as decimal, throws
                    ' here, outside WriteResults. The connection then closes without a reply,
                    ' while SQL Server accepts those types.
                    Case &H3 : WriteResults(w, ReadRpc(message), True)
                    Case &H6 : WriteDone(w, &HFD, DoneAttention, 0, 0)
                    Case Else : WriteDone(w, &HFD, 0, 0, 0)
                End Select
                SendMessage(reply.ToArray())
            Loop
        Catch ex As Exception
            Console.Error.WriteLine("connection closed: " & ex.Message)
        Finally
            m_client.Close()
        End Try
    End Sub

    ''' <summary>Reads packets up to the one marked end-of-message; Nothing when the client is gone.</summary>
    Private Function ReadMessage(ByRef messageType As Integer) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header() As Byte = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            messageType = header(0)
            Dim body() As Byte = ReadExactly((CInt(header(2)) << 8 Or header(3)) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim offset As Integer = 0
        While offset < count
            Dim n As Integer = m_stream.Read(buffer, offset, count - offset)
            If n = 0 Then Return Nothing
            offset += n
        End While
        Return buffer
    End Function

    Private Sub SendMessage(ByVal payload() As Byte)
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + size >= payload.Length
            ' Every packet of every connection carries the same fixed session id in its header,
            ' whereas SQL Server gives each session its own.
            Dim header() As Byte = {&H4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, &H33, CByte(packetId And &HFF), 0}
            m_stream.Write(header, 0, 8)
            m_stream.Write(payload, offset, size)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
        m_stream.Flush()
    End Sub

    ''' <summary>Version 15.0, encryption not supported, no instance, no MARS.</summary>
    Private Sub WritePreloginReply(ByVal w As BinaryWriter)
        ' The client's PRELOGIN options are never read, so every client gets this same reply,
        ' whereas SQL Server answers according to what the client asked for.
        Dim options(,) As Integer = {{0, 6}, {1, 1}, {2, 1}, {4, 1}}
        Dim offset As Integer = 4 * 5 + 1
        For i As Integer = 0 To 3
            w.Write(CByte(options(i, 0)))
            WriteBigEndian16(w, offset)
            WriteBigEndian16(w, options(i, 1))
            offset += options(i, 1)
        Next
        w.Write(CByte(&HFF))
        w.Write(New Byte() {15, 0, 7, &HD0, 0, 0, 2, 0, 0})
    End Sub

    Private Sub WriteLoginReply(ByVal w As BinaryWriter)
        ' The database named in LOGIN7 is ignored and this same database change is always
        ' reported, while SQL Server switches to the database the login asks for.
        WriteEnvChange(w, 1, "CyrofenWarehouseSuite", "master")
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + Collation.Length + 1))
        w.Write(CByte(7))
        w.Write(CByte(Collation.Length))
        w.Write(Collation)
        w.Write(CByte(0))
        ' The packet size requested in LOGIN7 is ignored and 4096 is always announced, while SQL
        ' Server normally grants the size the client requests.
        WriteEnvChange(w, 4, PacketSize.ToString(), PacketSize.ToString())
        Dim program As String = "SQL Server stand-in"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + program.Length * 2 + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, &H4})
        WriteBVarChar(w, program)
        w.Write(New Byte() {15, 0, 7, &HD0})
        WriteDone(w, &HFD, 0, 0, 0)
    End Sub

    Private Sub WriteEnvChange(ByVal w As BinaryWriter, ByVal kind As Integer, ByVal newValue As String, ByVal oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2))
        w.Write(CByte(kind))
        WriteBVarChar(w, newValue)
        WriteBVarChar(w, oldValue)
    End Sub

    Private Function ReadBatch(ByVal message() As Byte) As Action(Of List(Of StatementResult))
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Dim sql As String = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        Return Sub(done) m_database.Execute(sql, New Dictionary(Of String, Object), done)
    End Function

    ''' <summary>An RPC call of sp_executesql: the statement, the declarations, then the values.</summary>
    Private Function ReadRpc(ByVal message() As Byte) As Action(Of List(Of StatementResult))
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.BaseStream.Position = BitConverter.ToInt32(message, 0)
        Dim nameLength As Integer = r.ReadUInt16()
        ' The procedure name or ID is read and discarded, so every RPC is run as sp_executesql:
        ' its first parameter is taken as the statement and its second is skipped. SQL Server
        ' would instead run the named procedure.
        If nameLength = &HFFFF Then r.ReadUInt16() Else r.ReadBytes(nameLength * 2)
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < message.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each value As KeyValuePair(Of String, Object) In values.Skip(2)
            parameters(value.Key) = value.Value
        Next
        Return Sub(done) m_database.Execute(CStr(values(0).Value), parameters, done)
    End Function

    ''' <summary>Reads a parameter's TYPE_INFO and value; DBNull for NULL.</summary>
    Private Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Integer = r.ReadByte()
        Select Case type
            Case &H30, &H32, &H34, &H38, &H7F, &H3D, &H3E
                Dim fixedLength As Integer = If(type = &H30 OrElse type = &H32, 1, If(type = &H34, 2, If(type = &H38, 4, 8)))
                Return Decode(type, r.ReadBytes(fixedLength))
            Case &H24, &H26, &H68, &H6D, &H6F
                r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Return Decode(type, r.ReadBytes(length))
            Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF
                Dim maxLength As Integer = r.ReadUInt16()
                If type = &HA7 OrElse type = &HAF OrElse type = &HE7 OrElse type = &HEF Then r.ReadBytes(5)
                Dim data() As Byte
                If maxLength = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim length As Integer = r.ReadUInt16()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If data Is Nothing Then Return DBNull.Value
                Return Decode(type, data)
            Case &H22, &H23, &H63
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5)
                Dim length As Integer = r.ReadInt32()
                If length = -1 Then Return DBNull.Value
                Return Decode(type, r.ReadBytes(length))
        End Select
        Throw New NotSupportedException("TDS type 0x" & type.ToString("X2"))
    End Function

    Private Function ReadPlp(ByVal r As BinaryReader) As Byte()
        If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Function Decode(ByVal type As Integer, ByVal data() As Byte) As Object
        Select Case type
            Case &H24 : Return New Guid(data)
            Case &H32, &H68 : Return data(0) <> 0
            Case &H30, &H34, &H38, &H7F, &H26
                Dim value As Long = 0
                For i As Integer = data.Length - 1 To 0 Step -1
                    value = (value << 8) Or data(i)
                Next
                If data.Length < 8 AndAlso (data(data.Length - 1) And &H80) <> 0 AndAlso data.Length > 1 Then value -= 1L << (8 * data.Length)
                Return If(data.Length = 8, CObj(value), CObj(CInt(value)))
            Case &H3E, &H6D : Return If(data.Length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
            Case &H3D, &H6F
                Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(data, 4) * 10 / 3.0))
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Latin1.GetString(data)
            Case Else : Return data
        End Select
    End Function

    ''' <summary>
    ''' Runs the statements and writes each one's result: COLMETADATA and ROWs for a SELECT, then a
    ''' DONE (DONEINPROC inside a procedure call) with its row count; an ERROR token ends the batch.
    ''' </summary>
    Private Sub WriteResults(ByVal w As BinaryWriter, ByVal execute As Action(Of List(Of StatementResult)), ByVal isRpc As Boolean)
        Dim results As New List(Of StatementResult)
        Dim failure As Exception = Nothing
        Try
            execute(results)
        Catch ex As Exception
            failure = ex
        End Try
        Dim doneToken As Integer = If(isRpc, &HFF, &HFD)
        For i As Integer = 0 To results.Count - 1
            Dim result As StatementResult = results(i)
            Dim more As Integer = If(isRpc OrElse failure IsNot Nothing OrElse i < results.Count - 1, DoneMore, 0)
            If result.IsQuery Then
                WriteRows(w, result)
                WriteDone(w, doneToken, DoneCount Or more, &HC1, result.Rows.Count)
            Else
                Dim command As Integer = Array.IndexOf(New String() {"INSERT", "DELETE", "UPDATE"}, result.Verb)
                If command >= 0 Then
                    WriteDone(w, doneToken, DoneCount Or more, &HC3 + command, result.RowsAffected)
                Else
                    WriteDone(w, doneToken, more, 0, 0)
                End If
            End If
        Next
        If failure IsNot Nothing Then
            WriteError(w, failure.Message)
            WriteDone(w, doneToken, DoneError Or If(isRpc, DoneMore, 0), 0, 0)
        End If
        If isRpc Then
            w.Write(CByte(&H79))
            w.Write(0)
            WriteDone(w, &HFE, If(failure IsNot Nothing, DoneError, 0), &HE0, 0)
        ElseIf results.Count = 0 AndAlso failure Is Nothing Then
            WriteDone(w, &HFD, 0, 0, 0)
        End If
    End Sub

    Private Sub WriteError(ByVal w As BinaryWriter, ByVal text As String)
        Dim server As String = "127.0.0.1"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
        WriteBVarChar(w, server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    ''' <summary>The SQL Server type of each column: from its declared type, else from its values.</summary>
    Private Shared Function ColumnType(ByVal result As StatementResult, ByVal column As Integer) As Integer
        Dim declared As String = result.DeclaredTypes(column).ToLowerInvariant()
        If declared.StartsWith("uniqueidentifier") Then Return &H24
        If declared.StartsWith("datetime") OrElse declared = "date" Then Return &H6F
        If declared = "bit" Then Return &H68
        If declared = "int" OrElse declared = "smallint" OrElse declared = "tinyint" Then Return &H26
        If declared.StartsWith("image") OrElse declared.Contains("binary") Then Return &HA5
        If declared.Contains("char") OrElse declared.Contains("text") Then Return &HE7
        For Each row As Object() In result.Rows
            Dim value As Object = row(column)
            If TypeOf value Is Guid Then Return &H24
            If TypeOf value Is Date Then Return &H6F
            If TypeOf value Is Boolean Then Return &H68
            If TypeOf value Is Integer OrElse TypeOf value Is Long Then Return &H7F
            If TypeOf value Is Double Then Return &H6D
            If TypeOf value Is Byte() Then Return &HA5
            If value IsNot DBNull.Value Then Exit For
        Next
        Return &HE7
    End Function

    Private Sub WriteRows(ByVal w As BinaryWriter, ByVal result As StatementResult)
        Dim types As New List(Of Integer)
        w.Write(CByte(&H81))
        w.Write(CUShort(result.Columns.Count))
        For i As Integer = 0 To result.Columns.Count - 1
            Dim type As Integer = ColumnType(result, i)
            types.Add(type)
            w.Write(0)
            w.Write(CUShort(&H9))
            Select Case type
                Case &H24 : w.Write(New Byte() {&H24, 16})
                Case &H6F : w.Write(New Byte() {&H6F, 8})
                Case &H68 : w.Write(New Byte() {&H68, 1})
                Case &H26 : w.Write(New Byte() {&H26, 4})
                Case &H7F : w.Write(New Byte() {&H26, 8})
                Case &H6D : w.Write(New Byte() {&H6D, 8})
                Case &HA5
                    w.Write(CByte(&HA5))
                    w.Write(CUShort(&HFFFF))
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            WriteBVarChar(w, result.Columns(i))
        Next
        For Each row As Object() In result.Rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To row.Length - 1
                WriteCell(w, types(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteCell(ByVal w As BinaryWriter, ByVal type As Integer, ByVal value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse value Is DBNull.Value
        Select Case type
            Case &HA5
                If isNull Then
                    w.Write(UInt64.MaxValue)
                Else
                    Dim data() As Byte = CType(value, Byte())
                    w.Write(CULng(data.Length))
                    If data.Length > 0 Then
                        w.Write(data.Length)
                        w.Write(data)
                    End If
                    w.Write(0)
                End If
            Case &HE7
                If isNull Then
                    w.Write(CUShort(&HFFFF))
                Else
                    Dim data() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                    w.Write(CUShort(data.Length))
                    w.Write(data)
                End If
            Case Else
                If isNull Then
                    w.Write(CByte(0))
                    Return
                End If
                Dim data() As Byte
                Select Case type
                    Case &H24 : data = If(TypeOf value Is Guid, CType(value, Guid), Guid.Parse(CStr(value))).ToByteArray()
                    Case &H68 : data = New Byte() {CByte(If(Convert.ToBoolean(value), 1, 0))}
                    Case &H26 : data = BitConverter.GetBytes(Convert.ToInt32(value))
                    Case &H7F : data = BitConverter.GetBytes(Convert.ToInt64(value))
                    Case &H6D : data = BitConverter.GetBytes(Convert.ToDouble(value))
                    Case Else
                        Dim moment As Date = Convert.ToDateTime(value, Globalization.CultureInfo.InvariantCulture)
                        Dim day As Date = moment.Date
                        data = BitConverter.GetBytes(CInt((day - New Date(1900, 1, 1)).TotalDays)).Concat(BitConverter.GetBytes(CUInt(Math.Round((moment - day).TotalMilliseconds * 3 / 10)))).ToArray()
                End Select
                w.Write(CByte(data.Length))
                w.Write(data)
        End Select
    End Sub

    Private Shared Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Integer, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        w.Write(CByte(token))
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
    End Sub

    Private Shared Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Shared Sub WriteBigEndian16(ByVal w As BinaryWriter, ByVal value As Integer)
        w.Write(CByte(value >> 8))
        w.Write(CByte(value And &HFF))
    End Sub

End Class
