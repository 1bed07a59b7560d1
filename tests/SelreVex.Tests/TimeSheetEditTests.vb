Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' xUnit builds a new instance per test, so the base constructor clears the tables and this
''' constructor then seeds the same error case for each test.
''' </summary>
Public Class TimeSheetEditTests
    Inherits TestDatabase

    ''' <summary>
    ''' Today at 09:00, the time of the transaction that carries the error.
    ''' </summary>
    Private ReadOnly m_errorTime As DateTime = Now.Date.AddHours(9)
    Private ReadOnly m_errorLog As Guid
    Private ReadOnly m_inWindow As Guid
    Private ReadOnly m_transactions As New List(Of Guid)

    Sub New()
        Dim shift As Guid = AddType("Start Shift")
        Dim ann As Guid = AddContact("Ann", "Smith")
        ' Ann: 09:00 (with the error), 09:00:40 and 09:05; Bob: 09:00. The tests expect the editor
        ' to list only Ann's first two.
        Dim erred As Guid = AddTransaction(ann, shift, m_errorTime)
        m_inWindow = AddTransaction(ann, shift, m_errorTime.AddSeconds(40))
        ' In the order the editor is expected to list them.
        m_transactions.AddRange({erred, m_inWindow})
        AddTransaction(ann, shift, m_errorTime.AddMinutes(5))
        AddTransaction(AddContact("Bob", "Jones"), shift, m_errorTime)
        m_errorLog = AddError(erred, "Missing end")
    End Sub

    ''' <summary>Clicks Edit on the error, and in the editor moves the second transaction to 09:00:50, then presses the button.</summary>
    Private Function EditAndPress(ByVal dashboard As SelreVex.frmSummaryView, ByVal button As String) As List(Of Guid)
        Dim shown As New List(Of Guid)
        ' Runs inside the editor's modal loop once it opens, so the list is filled by the time
        ' ClickCell returns.
        WhenDialogOpens("frmTimeSheetEdit", Sub(dialog)
                                                 Dim editor As SelreVex.frmTimeSheetEdit = CType(dialog, SelreVex.frmTimeSheetEdit)
                                                 shown.AddRange(editor.dgTransactions.Rows.Select(Function(r) CType(r.Cells("TransactionID").Value, Guid)))
                                                 ' Rows(1) is m_inWindow; the time is typed into the
                                                 ' view cell as text, as a user edits it.
                                                 ViewCell(editor.dgTransactions, editor.dgTransactions.Rows(1), "TransactionDateTime").Value = m_errorTime.AddSeconds(50).ToString()
                                                 If button = "OK" Then editor.btnOK.PerformClick() Else editor.btnCancel.PerformClick()
                                             End Sub)
        ' Rows(0) is Ann, the only contact with an active error.
        ClickCell(dashboard.dgErrors, dashboard.dgErrors.Rows(0).ChildRows(0), "Edit")
        Return shown
    End Function

    Private Function SavedTime() As DateTime
        Return CDate(Scalar("SELECT TransactionDateTime FROM tTransactions WHERE TransactionID = @p0", m_inWindow))
    End Function

    <Fact>
    Public Sub EditShowsTheContactsTransactionsAroundTheErrorAndOkSavesAndClearsTheError()
        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()

        Assert.Equal(m_transactions, EditAndPress(dashboard, "OK"))

        ' Saved as 09:00:50, and the error is deactivated and gone from the grid.
        Assert.Equal(m_errorTime.AddSeconds(50), SavedTime())
        Assert.False(ErrorIsActive(m_errorLog))
        Assert.Empty(dashboard.dgErrors.Rows)
        dashboard.MdiParent.Close()
    End Sub

    <Fact>
    Public Sub CancelInTheEditorSavesNothingAndKeepsTheError()
        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()

        EditAndPress(dashboard, "Cancel")

        ' Still 09:00:40: Cancel wrote nothing back.
        Assert.Equal(m_errorTime.AddSeconds(40), SavedTime())
        Assert.True(ErrorIsActive(m_errorLog))
        Assert.Single(dashboard.dgErrors.Rows(0).ChildRows)
        dashboard.MdiParent.Close()
    End Sub

    ''' <summary>
    ''' The added transaction shows the list's first action (End Shift); a click on its Action cell
    ''' and the Down key pick the next one (Start Shift), as a user picks it.
    ''' </summary>
    <Fact>
    Public Sub TheMissingTransactionAddedInTheEditorIsSavedForTheContactWithTheChosenAction()
        ' With two types the editor's action list has a next item for the Down key.
        AddType("End Shift")
        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()
        ' Fixes the layout before the real mouse click.
        dashboard.MdiParent.Size = New Size(1000, 700)
        Dim shownAtAdd As String = Nothing
        WhenDialogOpens("frmTimeSheetEdit", Sub(dialog)
                                                 Dim editor As SelreVex.frmTimeSheetEdit = CType(dialog, SelreVex.frmTimeSheetEdit)
                                                 editor.btnAdd.PerformClick()
                                                 ' Rows(2) is the added row, after Ann's two listed
                                                 ' transactions.
                                                 Dim added As UltraGridRow = editor.dgTransactions.Rows(2)
                                                 shownAtAdd = ShownText(editor.dgTransactions, added, "TransactionTypeID")
                                                 ViewCell(editor.dgTransactions, added, "TransactionDateTime").Value = m_errorTime.AddSeconds(20).ToString()
                                                 ' The real click on the Action cell lets the Down
                                                 ' key reach the list and pick the next action.
                                                 ClickCellWithTheMouse(editor.dgTransactions, added, "TransactionTypeID")
                                                 TypeKeys("Down")
                                                 editor.btnOK.PerformClick()
                                             End Sub)
        ClickCell(dashboard.dgErrors, dashboard.dgErrors.Rows(0).ChildRows(0), "Edit")

        Assert.Equal("End Shift", shownAtAdd)
        ' Exactly one active Start Shift at 09:00:20 for Ann, whose id is read from m_inWindow's
        ' row, created in the last minute so it is the row the editor saved.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tTransactions INNER JOIN tTransactionType ON tTransactions.TransactionTypeID = tTransactionType.TransactionTypeID " _
                                  & "WHERE TransactionDateTime = @p0 AND TransactionTypeDescription = 'Start Shift' AND TransactionIsActive = 1 AND ContactID = @p1 AND TransactionCreatedDate > @p2",
                                    m_errorTime.AddSeconds(20), Scalar("SELECT ContactID FROM tTransactions WHERE TransactionID = @p0", m_inWindow), Now.AddMinutes(-1))))
        dashboard.MdiParent.Close()
    End Sub

End Class
