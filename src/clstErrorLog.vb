''' <summary>
''' Writes of the table tErrorLog.
''' </summary>
Public Class clstErrorLog

    ''' <summary>
    ''' Sets the column each parameter is named after (@ErrorLogIsActive for ErrorLogIsActive) on the
    ''' error whose ErrorLogID is ID.
    ''' </summary>
    Public Shared Sub Update(ByVal ID As Guid, ByVal ParamArray Params() As SqlClient.SqlParameter)
        Dim sSQL As String = "UPDATE tErrorLog SET " & ColumnAssignments(Params, ", ") & " WHERE ErrorLogID = @ErrorLogID"

        Using myConnection As New SqlClient.SqlConnection(gConnectionString)
            Dim myCommand As New SqlClient.SqlCommand(sSQL, myConnection)
            myCommand.Parameters.AddRange(Params)
            myCommand.Parameters.AddWithValue("@ErrorLogID", ID)
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            myConnection.Close()
        End Using
    End Sub

End Class
