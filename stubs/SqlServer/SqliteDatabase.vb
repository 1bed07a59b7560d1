' Stand-in for SQL Server: runs the T-SQL that the program sends on one SQLite file, after
' translating the few forms SQLite reads otherwise.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>
''' One statement's outcome: its columns and rows (a SELECT), or the rows it touched.
''' </summary>
Public Class StatementResult
    Public Columns As New List(Of String)
    Public DeclaredTypes As New List(Of String)
    Public Rows As New List(Of Object())
    Public IsQuery As Boolean
    Public Verb As String
    Public RowsAffected As Integer
End Class

Public Class SqliteDatabase

    ''' <summary>The one text form of a date in the data file; BETWEEN and ORDER BY compare it as text.</summary>
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    Private ReadOnly m_connection As SqliteConnection

    Sub New(ByVal dataFile As String, ByVal schemaScript As String)
        Dim isNew As Boolean = Not File.Exists(dataFile)
        m_connection = New SqliteConnection("Data Source=" & dataFile)
        m_connection.Open()
        If isNew AndAlso schemaScript IsNot Nothing Then
            Execute(File.ReadAllText(schemaScript), New Dictionary(Of String, Object), New List(Of StatementResult))
        End If
    End Sub

    ''' <summary>
    ''' Runs each statement of the batch in turn, adding its result to done; the first one SQLite
    ''' rejects throws, after the results of those before it.
    ''' </summary>
    Public Sub Execute(ByVal batch As String, ByVal parameters As Dictionary(Of String, Object), ByVal done As List(Of StatementResult))
        SyncLock m_connection
            For Each statement As String In SplitStatements(batch)
                done.Add(Run(Translate(statement), parameters))
            Next
        End SyncLock
    End Sub

    Private Function Run(ByVal statement As String, ByVal parameters As Dictionary(Of String, Object)) As StatementResult
        Dim result As New StatementResult
        result.Verb = Regex.Match(statement, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
        Using command As New SqliteCommand(statement, m_connection)
            For Each name As String In parameters.Keys
                If Regex.IsMatch(statement, Regex.Escape(name) & "\b", RegexOptions.IgnoreCase) Then
                    command.Parameters.AddWithValue(name, ToSqlite(parameters(name)))
                End If
            Next
            If result.Verb = "SELECT" Then
                result.IsQuery = True
                Using reader As SqliteDataReader = command.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        result.Columns.Add(reader.GetName(i))
                        result.DeclaredTypes.Add(reader.GetDataTypeName(i))
                    Next
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        result.Rows.Add(values)
                    End While
                End Using
            Else
                result.RowsAffected = command.ExecuteNonQuery()
            End If
        End Using
        Return result
    End Function

    ''' <summary>Guids and dates are kept as text in one form each; bits as 0 or 1.</summary>
    Public Shared Function ToSqlite(ByVal value As Object) As Object
        If TypeOf value Is Guid Then Return value.ToString()
        If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, Globalization.CultureInfo.InvariantCulture)
        If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
        Return value
    End Function

    ''' <summary>
    ''' [dbo].[T] and dbo.T lose the schema; '+' beside a string literal joins strings;
    ''' CONVERT(DATETIME, x, 102) gives x in the data file's date form; (max) sizes are dropped.
    ''' </summary>
    Public Shared Function Translate(ByVal statement As String) As String
        Dim sql As String = Regex.Replace(statement, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\+\s*(?=')", "|| ")
        sql = Regex.Replace(sql, "(?<='\s*)\+", "||")
        sql = Regex.Replace(sql, "CONVERT\s*\(\s*DATETIME\s*,\s*([^,]+?)\s*,\s*102\s*\)", "strftime('%Y-%m-%d %H:%M:%f', $1)", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
    End Function

    ''' <summary>Splits a batch at semicolons that stand outside string literals.</summary>
    Public Shared Function SplitStatements(ByVal batch As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder
        Dim inString As Boolean = False
        For Each c As Char In batch
            If c = "'"c Then inString = Not inString
            If c = ";"c AndAlso Not inString Then
                statements.Add(current.ToString())
                current.Clear()
            Else
                current.Append(c)
            End If
        Next
        statements.Add(current.ToString())
        Return statements.Where(Function(s) s.Trim().Length > 0).ToList()
    End Function

End Class
