Imports System.IO

''' <summary>
''' Works on the typed dataset in memory only, with no database.
''' </summary>
Public Class TypedDataSetTests

    <Fact>
    Public Sub TransactionRowsAreFoundByKeyRemovedAndReadBackFromXmlWithTheirSchema()
        Dim transactions As New SelreVex.dstTransactions
        Dim id As Guid = Guid.NewGuid()
        ' Values go in column order; row is kept to compare with the read-back copy.
        Dim row As SelreVex.dstTransactions.tTransactionsRow = transactions.tTransactions.AddtTransactionsRow(id, #12/15/2026 9:00:00 AM#, Guid.NewGuid(), True, Now, "late", False, Guid.NewGuid(), Guid.NewGuid(), False)
        Dim other As SelreVex.dstTransactions.tTransactionsRow = transactions.tTransactions.AddtTransactionsRow(Guid.NewGuid(), Now, Guid.NewGuid(), True, Now, "", False, Guid.NewGuid(), Guid.NewGuid(), False)
        Assert.Same(row, transactions.tTransactions.FindByTransactionID(id))
        transactions.tTransactions.RemovetTransactionsRow(other)

        Dim xml As New StringWriter
        ' WriteSchema puts the schema in the XML, so the copy gets the key constraint as well as
        ' the data.
        transactions.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As New SelreVex.dstTransactions
        copy.ReadXml(New StringReader(xml.ToString()))

        Assert.Equal(1, copy.tTransactions.Count)
        Assert.Equal(row.ItemArray, copy.tTransactions.FindByTransactionID(id).ItemArray)
        ' Reusing id breaks the primary key the copy read back.
        Assert.Throws(Of ConstraintException)(Sub() copy.tTransactions.AddtTransactionsRow(id, Now, Guid.NewGuid(), True, Now, "", False, Guid.NewGuid(), Guid.NewGuid(), False))
    End Sub

End Class
