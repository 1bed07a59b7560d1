''' <summary>
''' Reads of the table xContact.
''' </summary>
Public Class clsxContact

    ''' <summary>
    ''' Contacts whose ContactIsActive is blnIsActive: ContactID and Name, for lists that show names
    ''' in place of IDs.
    ''' </summary>
    Public Shared Function GetDataSet(ByVal blnIsActive As Boolean) As DataSet
        Dim sSQL As String = "SELECT ContactID, ContactLastName + ', ' + ContactFirstName AS Name FROM xContact " _
                           & "WHERE (ContactIsActive = @ContactIsActive) ORDER BY Name"

        Return FillDataSet(sSQL, "xContact", New SqlClient.SqlParameter("@ContactIsActive", blnIsActive))
    End Function

End Class
