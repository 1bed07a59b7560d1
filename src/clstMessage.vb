''' <summary>
''' Reads of the table tMessage.
''' </summary>
Public Class clstMessage

    ''' <summary>
    ''' Messages matching every parameter, each named after its column (@MessageIsActive for
    ''' MessageIsActive).
    ''' </summary>
    Public Shared Function GetDataSet(ByVal Params() As SqlClient.SqlParameter) As DataSet
        Dim sSQL As String = "SELECT MessageID, MessageDescription, ContactID, MessageDateStart, MessageDateEnd, MessageIsActive FROM tMessage"
        If Params.Length > 0 Then sSQL &= " WHERE " & ColumnAssignments(Params, " AND ")

        Return FillDataSet(sSQL, "tMessage", Params)
    End Function

End Class
