Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' xUnit builds a new instance per test, so the TestDatabase constructor empties the tables before
''' each one; every test closes the MDI parent at its end so no window outlives it.
''' </summary>
Public Class DashboardTests
    Inherits TestDatabase

    ''' <summary>
    ''' Reads each top-level row's Name cell in grid order, so comparing arrays checks both who is
    ''' listed and in what order.
    ''' </summary>
    Private Shared Function Names(ByVal grid As UltraGrid) As String()
        Return grid.Rows.Select(Function(r) CStr(r.Cells("Name").Value)).ToArray()
    End Function

    <Fact>
    Public Sub ReconcileErrorsAtLoadShowEachContactWithItsActiveErrorsAndTheirButtons()
        ' Ann has two active errors, Bob one, Cat only an inactive one and Dan none, so only Bob
        ' and Ann may be listed.
        Dim shift As Guid = AddType("Start Shift")
        Dim ann As Guid = AddContact("Ann", "Smith")
        Dim bob As Guid = AddContact("Bob", "Jones")
        Dim cat As Guid = AddContact("Cat", "Brown")
        AddContact("Dan", "White")
        AddError(AddTransaction(ann, shift, Now.AddHours(-3)), "Missing end")
        AddError(AddTransaction(ann, shift, Now.AddHours(-2)), "Double start")
        AddError(AddTransaction(bob, shift, Now.AddHours(-1)), "Missing end")
        AddError(AddTransaction(cat, shift, Now.AddHours(-1)), "Resolved", active:=False)

        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()

        Assert.Equal("Reconcile Errors...", dashboard.lblTitle.Text)
        Assert.Equal({"Jones, Bob", "Smith, Ann"}, Names(dashboard.dgErrors))
        ' Bob is expected first, so Rows(1) is Ann.
        Dim annErrors As RowsCollection = dashboard.dgErrors.Rows(1).ChildRows
        ' Ann's errors are expected oldest first: three hours ago, then two.
        Assert.Equal({"Missing end", "Double start"}, annErrors.Select(Function(r) CStr(r.Cells("ErrorLogDescription").Value)))
        Assert.Equal("Edit", ShownText(dashboard.dgErrors, annErrors(0), "Edit"))
        Assert.Equal("Cancel", ShownText(dashboard.dgErrors, annErrors(1), "Cancel"))
        Assert.IsType(Of DataGridViewButtonCell)(ViewCell(dashboard.dgErrors, annErrors(1), "Cancel"))
        dashboard.MdiParent.Close()
    End Sub

    ''' <summary>One click of the mouse on a node of the dashboard's side menu.</summary>
    Private Shared Sub ClickMenu(ByVal dashboard As SelreVex.frmSummaryView, ByVal text As String)
        ' Searches only the first root node's children; Single fails the test if the text matches
        ' no node or several.
        Dim node As TreeNode = CType(dashboard.SubMenu, TreeView).Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = text)
        ' Clicks 5 pixels inside the node's left edge at its vertical middle, e.g. top 40 and
        ' height 16 give y = 48; ClickAt moves the real mouse, so the window must be on screen.
        ClickAt(dashboard.SubMenu, New Point(node.Bounds.Left + 5, node.Bounds.Top + node.Bounds.Height \ 2))
    End Sub

    <Fact>
    Public Sub LiveDataFromTheMenuShowsTheLastDaysActiveTransactionsNewestFirst()
        Dim startShift As Guid = AddType("Start Shift")
        Dim endShift As Guid = AddType("End Shift")
        Dim ann As Guid = AddContact("Ann", "Smith")
        Dim bob As Guid = AddContact("Bob", "Jones")
        ' Expected on Live Data: Bob's end shift an hour ago, then Ann's start five hours ago;
        ' Bob's inactive start and Ann's two-day-old end must not show.
        AddTransaction(ann, startShift, Now.AddHours(-5))
        AddTransaction(bob, endShift, Now.AddHours(-1))
        AddTransaction(bob, startShift, Now.AddHours(-2), active:=False)
        AddTransaction(ann, endShift, Now.AddDays(-2))

        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()
        ' A fixed parent size fixes the side menu's width (a quarter of 1000 is 250) before the
        ' mouse click.
        dashboard.MdiParent.Size = New Size(1000, 700)
        ClickMenu(dashboard, "Live Data")

        Assert.Equal("Live Data...", dashboard.lblTitle.Text)
        Assert.True(dashboard.dgLiveData.Visible)
        Assert.False(dashboard.dgErrors.Visible)
        Assert.Equal({"Jones, Bob", "Smith, Ann"}, Names(dashboard.dgLiveData))
        ' Rows(1) is Ann, after Bob's newer transaction; her two-day-old End Shift is left out, so
        ' her row shows the Start Shift.
        Dim first As UltraGridRow = dashboard.dgLiveData.Rows(1)
        Assert.Equal("Start Shift", ShownText(dashboard.dgLiveData, first, "TransactionTypeDescription"))
        Assert.Equal(Now.AddHours(-5).ToString("HH:mm"), ShownText(dashboard.dgLiveData, first, "TransactionDateTime"))
        Assert.Equal(Color.Red, ViewCell(dashboard.dgLiveData, first, "Name").OwningRow.DefaultCellStyle.ForeColor)

        ClickMenu(dashboard, "Reconcile Error")
        Assert.Equal("Reconcile Errors...", dashboard.lblTitle.Text)
        Assert.True(dashboard.dgErrors.Visible)
        Assert.False(dashboard.dgLiveData.Visible)
        dashboard.MdiParent.Close()
    End Sub

    <Fact>
    Public Sub ReconcileErrorsThatCannotLoadAreReportedToTheUser()
        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()
        dashboard.MdiParent.Size = New Size(1000, 700)
        Dim connectionString As String = SelreVex.gConnectionString
        ' The database goes away: nothing listens on port 1.
        SelreVex.gConnectionString = connectionString.Replace(",1433", ",1") & ";Connect Timeout=1"
        Try
            Dim caption As String = Nothing
            ' Registered before the click: the error box is modal, and the timer polls inside its
            ' message loop, records the caption and sets DialogResult, which closes the box so the
            ' click returns.
            WhenDialogOpens("MessageBoxForm", Sub(box)
                                                  caption = box.Text
                                                  box.DialogResult = DialogResult.OK
                                              End Sub)
            ClickMenu(dashboard, "Reconcile Error")
            Assert.Equal("Reconcile Errors", caption)
        Finally
            ' gConnectionString is shared by the program and TestDatabase.Run, so it is restored
            ' even when an assertion fails, or every later test would lose the database.
            SelreVex.gConnectionString = connectionString
            dashboard.MdiParent.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ActiveMessagesLoadWithTheirContactsNames()
        Dim ann As Guid = AddContact("Ann", "Smith")
        ' Values go in tMessage's column order with @p2 reused for two date columns; the last
        ' value 1 marks the message active, and 0 on the next line inactive.
        Execute("INSERT INTO tMessage VALUES (@p0, 'Call the office', @p1, @p2, @p2, 1)", Guid.NewGuid(), ann, Now)
        Execute("INSERT INTO tMessage VALUES (@p0, 'Old news', @p1, @p2, @p2, 0)", Guid.NewGuid(), ann, Now)

        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()

        Dim message As UltraGridRow = dashboard.dgMessages.Rows.Single()
        Assert.Equal("Call the office", message.Cells("MessageDescription").Value)
        Assert.Equal("Smith, Ann", ShownText(dashboard.dgMessages, message, "ContactID"))
        dashboard.MdiParent.Close()
    End Sub

    <Fact>
    Public Sub CancelOnAnErrorRowDeactivatesItOnlyWhenTheUserAnswersYes()
        Dim ann As Guid = AddContact("Ann", "Smith")
        Dim shift As Guid = AddType("Start Shift")
        Dim errorLog As Guid = AddError(AddTransaction(ann, shift, Now.AddHours(-1)), "Missing end")
        Dim otherError As Guid = AddError(AddTransaction(AddContact("Bob", "Jones"), shift, Now.AddHours(-1)), "Missing end")
        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()

        ' Registered before the click, because ClickCell calls OnCellContentClick directly and the
        ' confirmation box blocks until answered.
        WhenDialogOpens("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.No)
        ' Rows(1) is Ann, since Bob is expected first, and ChildRows(0) is her only error.
        ClickCell(dashboard.dgErrors, dashboard.dgErrors.Rows(1).ChildRows(0), "Cancel")
        Assert.True(ErrorIsActive(errorLog))
        Assert.Equal(2, dashboard.dgErrors.Rows.Count)

        ' Each WhenDialogOpens answers one dialog and stops its timer, so the second confirmation
        ' needs its own handler.
        WhenDialogOpens("MessageBoxForm", Sub(box) box.DialogResult = DialogResult.Yes)
        ClickCell(dashboard.dgErrors, dashboard.dgErrors.Rows(1).ChildRows(0), "Cancel")
        Assert.False(ErrorIsActive(errorLog))
        Assert.True(ErrorIsActive(otherError))
        ' After Yes the grid is reloaded and Ann, with no active error left, drops out.
        Assert.Equal("Jones, Bob", dashboard.dgErrors.Rows.Single().Cells("Name").Value)
        dashboard.MdiParent.Close()
    End Sub

End Class
