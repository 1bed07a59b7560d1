Imports System.Data.SqlClient

''' <summary>
''' Puts the rows a test needs into the database the program reaches (the SQL Server stand-in),
''' after clearing every table.
''' </summary>
Public Class TestDatabase

    ''' <summary>
    ''' Runs as one batch for each test instance, so every test in a derived class starts with these
    ''' tables empty.
    ''' </summary>
    Sub New()
        Execute("DELETE FROM tErrorLog; DELETE FROM tMessage; DELETE FROM tTransactions; DELETE FROM tTransactionType; " _
              & "DELETE FROM xContact; DELETE FROM appMainMenu; DELETE FROM xUsers")
    End Sub

    ''' <summary>
    ''' Returns the number of rows the statement changed.
    ''' </summary>
    Public Shared Function Execute(ByVal sql As String, ParamArray values() As Object) As Integer
        Return CInt(Run(sql, values, Function(command) command.ExecuteNonQuery()))
    End Function

    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when there is no row.
    ''' </summary>
    Public Shared Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Return Run(sql, values, Function(command) command.ExecuteScalar())
    End Function

    ''' <summary>Runs sql with the values as @p0, @p1 and so on.</summary>
    Private Shared Function Run(ByVal sql As String, ByVal values() As Object, ByVal execute As Func(Of SqlCommand, Object)) As Object
        ' Each call opens its own connection from gConnectionString as it stands at that moment,
        ' so changing that field redirects these helpers too; the connection closes once execute
        ' returns.
        Using connection As New SqlConnection(SelreVex.gConnectionString)
            Dim command As New SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                ' values(i) binds to "@p" & i, e.g. the third value to @p2; a name may appear more
                ' than once in sql.
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return execute(command)
        End Using
    End Function

    Public Function AddContact(ByVal first As String, ByVal last As String, Optional ByVal active As Boolean = True) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' ContactCode is the last name, CompanyID a new Guid, and the other text columns are
        ' empty.
        Execute("INSERT INTO xContact (ContactID, CompanyID, ContactCode, ContactFirstName, ContactInitials, ContactLastName, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactNote, ContactIsActive) " _
              & "VALUES (@p0, @p1, @p2, @p3, '', @p4, '', '', '', '', '', @p5)", id, Guid.NewGuid(), last, first, last, active)
        Return id
    End Function

    Public Function AddType(ByVal description As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        Execute("INSERT INTO tTransactionType (TransactionTypeID, TransactionTypeDescription) VALUES (@p0, @p1)", id, description)
        Return id
    End Function

    Public Function AddTransaction(ByVal contact As Guid, ByVal type As Guid, ByVal time As DateTime, Optional ByVal active As Boolean = True) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' @p1 fills both the transaction time and TransactionCreatedDate, and the imported and
        ' sent flags are 0.
        Execute("INSERT INTO tTransactions (TransactionID, TransactionDateTime, TransactionTypeID, TransactionIsActive, TransactionCreatedDate, TransactionComment, TransactionIsImported, ContactID, TransactionsIsSent) " _
              & "VALUES (@p0, @p1, @p2, @p3, @p1, '', 0, @p4, 0)", id, time, type, active, contact)
        Return id
    End Function

    Public Function AddError(ByVal transaction As Guid, ByVal description As String, Optional ByVal active As Boolean = True) As Guid
        Dim id As Guid = Guid.NewGuid()
        Execute("INSERT INTO tErrorLog (ErrorLogID, TransactionID, ErrorLogDescription, ErrorLogIsActive) VALUES (@p0, @p1, @p2, @p3)", id, transaction, description, active)
        Return id
    End Function

    Public Shared Function ErrorIsActive(ByVal errorLog As Guid) As Boolean
        ' A missing row gives Nothing, which CBool turns into False.
        Return CBool(Scalar("SELECT ErrorLogIsActive FROM tErrorLog WHERE ErrorLogID = @p0", errorLog))
    End Function

End Class
