''' <summary>
''' Queries of the clock data that the dashboard shows.
''' </summary>
Module mdlTimeAndAttendance

    ''' <summary>
    ''' Contacts with reconcile errors whose ErrorLogIsActive is blnIsActive: ContactID and Name, in
    ''' the table xContact.
    ''' </summary>
    Public Function GetReconcileErrorContact(ByVal blnIsActive As Boolean) As DataSet
        Dim sSQL As String
        sSQL = "SELECT DISTINCT xContact.ContactID, xContact.ContactLastName + ', ' + xContact.ContactFirstName AS Name " _
             & "FROM tErrorLog INNER JOIN tTransactions ON tErrorLog.TransactionID = tTransactions.TransactionID " _
             & "INNER JOIN xContact ON tTransactions.ContactID = xContact.ContactID " _
             & "WHERE (tErrorLog.ErrorLogIsActive = @ErrorLogIsActive) ORDER BY Name"

        Return FillDataSet(sSQL, "xContact", New SqlClient.SqlParameter("@ErrorLogIsActive", blnIsActive))
    End Function

    ''' <summary>
    ''' Reconcile errors whose ErrorLogIsActive is blnIsActive, with the contact, time and action of
    ''' the transaction each is about, in the table tErrorLog.
    ''' </summary>
    Public Function GetReconcileErrorDataset(ByVal blnIsActive As Boolean) As DataSet
        Dim sSQL As String
        sSQL = "SELECT tErrorLog.ErrorLogID, tTransactions.ContactID, tTransactions.TransactionDateTime, tTransactionType.TransactionTypeDescription, tErrorLog.ErrorLogDescription " _
             & "FROM tErrorLog INNER JOIN tTransactions ON tErrorLog.TransactionID = tTransactions.TransactionID " _
             & "INNER JOIN tTransactionType ON tTransactions.TransactionTypeID = tTransactionType.TransactionTypeID " _
             & "WHERE (tErrorLog.ErrorLogIsActive = @ErrorLogIsActive) ORDER BY tTransactions.TransactionDateTime"

        Return FillDataSet(sSQL, "tErrorLog", New SqlClient.SqlParameter("@ErrorLogIsActive", blnIsActive))
    End Function

End Module
