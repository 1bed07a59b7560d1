''' <summary>
''' Shows a summary screen with a menu tree on the left and a content area on the right. Picking a
''' menu node switches between a live grid of the last day's clock transactions and a two-level grid
''' of contacts with reconcile errors. Each grid is reloaded from the database every time its node
''' is picked. The error grid's Edit and Cancel buttons mark an error log entry inactive and then
''' rebuild the grid. The splitter tracks a quarter of the parent form's width and is recalculated
''' when either this form or the parent is resized.
''' </summary>
Public Class frmSummaryView

    ''' <summary>
    ''' Keeps the form passed in so that its Resize events reach m_frmParent_Resize.
    ''' InitializeComponent runs first so that SplitContainer1 already exists when a resize handler
    ''' fires.
    ''' </summary>
    Sub New(ByVal frm As System.Windows.Forms.Form)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_frmParent = frm

    End Sub

    ''' <summary>
    ''' WithEvents rewires the Resize handler whenever the field is assigned. The constructor's
    ''' assignment therefore moves the handler from the initial instance to the real parent.
    ''' </summary>
    Private WithEvents m_frmParent As New System.Windows.Forms.Form

    Private Sub ResizeSplitContainer()

        ' Width is always read from the parent, not from this form, so both resize handlers give
        ' the same splitter position for the same parent size.
        Dim intWidth As Integer = m_frmParent.Size.Width

        ' The menu panel width is taken from a quarter of the parent's width, e.g. a parent 800
        ' wide gives a 200 wide menu. SplitContainer throws if the value falls outside its panel
        ' minimum sizes.
        SplitContainer1.SplitterDistance = CInt(intWidth * 0.25)

    End Sub

    ''' <summary>
    ''' Fires for this form's own resize too, but the distance still comes from the parent's width.
    ''' </summary>
    Private Sub frmSummaryView_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        ResizeSplitContainer()
    End Sub

    Private Sub m_frmParent_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles m_frmParent.Resize
        ResizeSplitContainer()
    End Sub

    ''' <summary>
    ''' Loads active clock transactions from the last 24 hours, newest first. Any exception is shown
    ''' to the user and leaves the grid showing its previous data.
    ''' </summary>
    Private Sub PopulatedgLiveData()
        Dim lds As New DataSet

        Try
            Dim sSQL As String
            ' Builds Name as "Last, First" and aliases the columns. dgLiveData_InitializeLayout
            ' and dgLiveData_InitializeRow look up these exact column names, so renaming an alias
            ' makes those handlers fail.
            sSQL = "SELECT xContact.ContactLastName + ', ' + xContact.ContactFirstName AS Name, tTransactionType.TransactionTypeDescription, tTransactions.TransactionDateTime " _
                 & "FROM tTransactions INNER JOIN tTransactionType ON tTransactions.TransactionTypeID = tTransactionType.TransactionTypeID " _
                 & "INNER JOIN xContact ON tTransactions.ContactID = xContact.ContactID " _
                 & "WHERE (tTransactions.TransactionDateTime BETWEEN CONVERT(DATETIME, @StartDateTime, 102) AND CONVERT(DATETIME, @EndDateTime, 102)) " _
                 & "AND (tTransactions.TransactionIsActive = 1) ORDER BY tTransactions.TransactionDateTime DESC"

            ' Using disposes the connection even when Open or Fill throws, before the Catch shows
            ' the message.
            Using myConnection As New SqlClient.SqlConnection(gConnectionString)
                Dim myCommand As New SqlClient.SqlCommand(sSQL, myConnection)
                ' The window is a rolling 24 hours ending at the moment of the call. Both ends are
                ' sent as "yyyy-MM-dd HH:mm:ss" strings, which the query converts with CONVERT
                ' style 102.
                myCommand.Parameters.AddWithValue("@StartDateTime", Format(Now.AddDays(-1), "yyyy-MM-dd HH:mm:ss"))
                myCommand.Parameters.AddWithValue("@EndDateTime", Format(Now, "yyyy-MM-dd HH:mm:ss"))
                myConnection.Open()

                Dim myAdapter As New SqlClient.SqlDataAdapter(myCommand)
                ' Fills a single table, which the grid shows as band 0.
                myAdapter.Fill(lds, "tTransactions")
                myConnection.Close()
            End Using


            dgLiveData.DataSource = lds
            dgLiveData.DataBind()

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Live Data", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgLiveData_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles dgLiveData.InitializeLayout
        dgLiveData.DisplayLayout.BorderStyle = CType(11, Infragistics.Win.UIElementBorderStyle)

        ' Columns are looked up by the query's aliases. A missing alias throws here, inside the
        ' grid's layout event.
        dgLiveData.DisplayLayout.Bands(0).Columns("Name").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgLiveData.DisplayLayout.Bands(0).Columns("Name").Header.Caption = "Name"
        dgLiveData.DisplayLayout.Bands(0).Columns("Name").Width = 130

        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionTypeDescription").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionTypeDescription").Header.Caption = "Action"
        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionTypeDescription").Width = 80

        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionDateTime").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionDateTime").Header.Caption = "Time"
        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionDateTime").Width = 80
        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionDateTime").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' Only hour and minute are shown. Rows from yesterday and today can display the same time,
        ' and only the descending sort tells them apart.
        dgLiveData.DisplayLayout.Bands(0).Columns("TransactionDateTime").Format = "HH:mm"

    End Sub

    Private Sub dgLiveData_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles dgLiveData.InitializeRow

        ' Compares the raw description text from tTransactionType. Descriptions not listed keep
        ' the default colour, and "Start Job" and "End Job" match but change nothing.
        Select Case e.Row.Cells("TransactionTypeDescription").Value
            Case "Start Shift"
                e.Row.Appearance.ForeColor = System.Drawing.Color.Red
            Case "End Shift"
                e.Row.Appearance.ForeColor = System.Drawing.Color.Blue
            Case "Start Break"
                e.Row.Appearance.ForeColor = System.Drawing.Color.Orange
            Case "End Break"
                e.Row.Appearance.ForeColor = System.Drawing.Color.RosyBrown
            Case "Start Job"

            Case "End Job"

        End Select
    End Sub

    ''' <summary>
    ''' Builds a two-level grid: contacts with errors as parents, their error rows as children. Any
    ''' exception is shown to the user and leaves the grid showing its previous data.
    ''' </summary>
    Private Sub PopulatedgErrors()

        Dim dsErrorContact As New DataSet
        Dim dsErrorLogs As New DataSet
        Dim _DataSet As New DataSet
        Try

            ' Contacts become band 0 and their error rows become band 1, joined below on
            ' ContactID.
            dsErrorContact = mdlTimeAndAttendance.GetReconcileErrorContact(True)

            dsErrorLogs = mdlTimeAndAttendance.GetReconcileErrorDataset(True)

            ' The button columns are added empty. dgErrors_InitializeRow writes their captions,
            ' and dgErrors_ClickCellButton compares against those captions.
            dsErrorLogs.Tables(0).Columns.Add("Edit")
            dsErrorLogs.Tables(0).Columns.Add("Cancel")

            ' Copy is needed because a DataTable can belong to only one DataSet, and adding the
            ' originals would throw.
            _DataSet.Tables.Add(dsErrorContact.Tables(0).Copy)
            _DataSet.Tables.Add(dsErrorLogs.Tables(0).Copy)

            ' This constructor also creates constraints. Adding the relation throws if an error
            ' row has a ContactID missing from the contact table, and the Catch then reports it.
            Dim Relation As DataRelation = New DataRelation("tErrorLog", _
                    _DataSet.Tables(0).Columns("ContactID"), _
                    _DataSet.Tables(1).Columns("ContactID"))
            _DataSet.Relations.Add(Relation)

            dgErrors.DataSource = _DataSet
            dgErrors.DataBind()

            ' Opens every contact so that its errors are visible without clicking.
            dgErrors.Rows.ExpandAll(True)

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Reconcile Errors", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub dgErrors_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles dgErrors.ClickCellButton

        ' Both values come from the active row, which is the row whose button was clicked. Only
        ' band 1 rows have buttons and these columns.
        Dim errlogGUID As Guid = CType(dgErrors.ActiveRow.Cells("ErrorLogID").Value, Guid)

        Dim errlogDateTime As DateTime = CDate(dgErrors.ActiveRow.Cells("TransactionDateTime").Value)

        ' Matches the caption written in dgErrors_InitializeRow.
        If e.Cell.Value = "Edit" Then
            ' Opens the timesheet editor for the contact with a window of one minute either side
            ' of the error. For example, an error at 08:30 gives 08:29 to 08:31.
            Dim frm As New frmTimeSheetEdit(Guid.Empty, CType(dgErrors.ActiveRow.Cells("ContactID").Value, Guid), errlogDateTime.AddMinutes(-1), errlogDateTime.AddMinutes(1))

            Dim frmResult As System.Windows.Forms.DialogResult

            frmResult = frm.ShowDialog

            If frmResult = Windows.Forms.DialogResult.OK Then


                ' Deactivation happens only when the editor returns OK. Closing it any other way
                ' leaves the error in place.
                clstErrorLog.Update(errlogGUID, New SqlClient.SqlParameter("@ErrorLogIsActive", False))

                ' Rebuilding the grid replaces the data set, so the active row the click used is
                ' no longer valid afterwards.
                PopulatedgErrors()

            End If

        ElseIf e.Cell.Value = "Cancel" Then
            Dim result As System.Windows.Forms.DialogResult

            ' Button1 makes Yes the default, so pressing Enter confirms.
            result = System.Windows.Forms.MessageBox.Show("Are you sure you want to cancel error?", _
                                                          "Removing Error", _
                                                          System.Windows.Forms.MessageBoxButtons.YesNo, _
                                                          System.Windows.Forms.MessageBoxIcon.Question, _
                                                          System.Windows.Forms.MessageBoxDefaultButton.Button1)

            If result = Windows.Forms.DialogResult.Yes Then
                ' Performs the same deactivation as the Edit path, but without opening the editor.
                clstErrorLog.Update(errlogGUID, New SqlClient.SqlParameter("@ErrorLogIsActive", False))

                PopulatedgErrors()

            End If
        End If
    End Sub

    Private Sub dgErrors_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles dgErrors.InitializeLayout
        dgErrors.DisplayLayout.BorderStyle = CType(11, Infragistics.Win.UIElementBorderStyle)
        ' Font size comes from the shared g_intFontSize, so it matches the other grids that use
        ' it.
        dgErrors.DisplayLayout.Appearance.FontData.SizeInPoints = g_intFontSize

        dgErrors.DisplayLayout.Bands(0).Columns("ContactID").Hidden = True
        dgErrors.DisplayLayout.Bands(0).Columns("Name").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgErrors.DisplayLayout.Bands(0).Columns("Name").Header.Caption = "Name"
        dgErrors.DisplayLayout.Bands(0).Columns("Name").PerformAutoResize(2)

        ' The IDs are hidden but stay in the band, so the click handler can still read them.
        dgErrors.DisplayLayout.Bands(1).Columns("ErrorLogID").Hidden = True
        dgErrors.DisplayLayout.Bands(1).Columns("ContactID").Hidden = True

        dgErrors.DisplayLayout.Bands(1).Columns("TransactionDateTime").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgErrors.DisplayLayout.Bands(1).Columns("TransactionDateTime").Header.Caption = "Date Time"
        dgErrors.DisplayLayout.Bands(1).Columns("TransactionDateTime").PerformAutoResize(2)

        dgErrors.DisplayLayout.Bands(1).Columns("TransactionTypeDescription").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgErrors.DisplayLayout.Bands(1).Columns("TransactionTypeDescription").Header.Caption = "Action"
        dgErrors.DisplayLayout.Bands(1).Columns("TransactionTypeDescription").PerformAutoResize(2)

        dgErrors.DisplayLayout.Bands(1).Columns("ErrorLogDescription").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgErrors.DisplayLayout.Bands(1).Columns("ErrorLogDescription").Header.Caption = "Error Description"
        dgErrors.DisplayLayout.Bands(1).Columns("ErrorLogDescription").PerformAutoResize(2)

        dgErrors.DisplayLayout.Bands(1).Columns("Edit").Width = 70
        dgErrors.DisplayLayout.Bands(1).Columns("Edit").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        dgErrors.DisplayLayout.Bands(1).Columns("Edit").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

        dgErrors.DisplayLayout.Bands(1).Columns("Cancel").Width = 70
        dgErrors.DisplayLayout.Bands(1).Columns("Cancel").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        dgErrors.DisplayLayout.Bands(1).Columns("Cancel").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

    End Sub

    Private Sub dgErrors_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles dgErrors.InitializeRow

        ' Only child rows are touched, because band 0 has no Edit or Cancel columns and reading
        ' those cells there would throw.
        Select Case e.Row.Band.Index
            Case 1
                e.Row.Cells("Edit").Value = "Edit"
                e.Row.Cells("Edit").Appearance.ForeColor = System.Drawing.Color.Blue
                e.Row.Cells("Edit").Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True

                e.Row.Cells("Cancel").Value = "Cancel"
                e.Row.Cells("Cancel").Appearance.ForeColor = System.Drawing.Color.Red
                e.Row.Cells("Cancel").Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
        End Select
    End Sub

    Private Sub PopulateContacts()
        ' Value is ContactID and the text shown is Name. The messages grid relies on this mapping.
        Dim ds As DataSet = clsxContact.GetDataSet(True)

        cmbContact.DataSource = ds
        cmbContact.ValueMember = "ContactID"
        cmbContact.DisplayMember = "Name"

        cmbContact.DataBind()

    End Sub

    Private Sub PopulateMessages()

        ' Loads only messages whose MessageIsActive parameter is true.
        Dim Params(0) As SqlClient.SqlParameter
        Params(0) = New SqlClient.SqlParameter("@MessageIsActive", True)
        Dim _DataSet As DataSet = clstMessage.GetDataSet(Params)

        dgMessages.DataSource = _DataSet
        dgMessages.DataBind()
    End Sub

    Private Sub dgMessages_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles dgMessages.InitializeLayout
        dgMessages.DisplayLayout.BorderStyle = CType(11, Infragistics.Win.UIElementBorderStyle)
        dgMessages.DisplayLayout.Appearance.FontData.SizeInPoints = g_intFontSize

        dgMessages.DisplayLayout.Bands(0).Columns("MessageID").Hidden = True

        dgMessages.DisplayLayout.Bands(0).Columns("MessageDescription").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgMessages.DisplayLayout.Bands(0).Columns("MessageDescription").Header.Caption = "Description"
        dgMessages.DisplayLayout.Bands(0).Columns("MessageDescription").PerformAutoResize(2)

        dgMessages.DisplayLayout.Bands(0).Columns("ContactID").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgMessages.DisplayLayout.Bands(0).Columns("ContactID").Header.Caption = "Contact"
        ' Using cmbContact as the value list makes the grid show contact names in place of IDs.
        ' This depends on PopulateContacts having bound it first.
        dgMessages.DisplayLayout.Bands(0).Columns("ContactID").ValueList = cmbContact
        dgMessages.DisplayLayout.Bands(0).Columns("ContactID").PerformAutoResize(2)

        dgMessages.DisplayLayout.Bands(0).Columns("MessageDateStart").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgMessages.DisplayLayout.Bands(0).Columns("MessageDateStart").Header.Caption = "Start Date"
        dgMessages.DisplayLayout.Bands(0).Columns("MessageDateStart").PerformAutoResize(2)

        dgMessages.DisplayLayout.Bands(0).Columns("MessageDateEnd").CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        dgMessages.DisplayLayout.Bands(0).Columns("MessageDateEnd").Header.Caption = "End Date"
        dgMessages.DisplayLayout.Bands(0).Columns("MessageDateEnd").PerformAutoResize(2)

        dgMessages.DisplayLayout.Bands(0).Columns("MessageIsActive").Hidden = True

    End Sub

    ''' <summary>
    ''' Contacts are loaded before messages so the Contact column's value list is filled when the
    ''' messages grid lays out.
    ''' </summary>
    Private Sub frmSummaryView_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SubMenu.ExpandAll()

        PopulateContacts()

        ' Both grids fill the same area, and the Visible flags decide which one shows.
        dgLiveData.Dock = DockStyle.Fill

        dgErrors.Dock = DockStyle.Fill

        'set title
        lblTitle.Text = "Reconcile Errors..."

        dgLiveData.Visible = False
        dgErrors.Visible = True

        PopulatedgErrors()

        PopulateMessages()
    End Sub

    Private Sub SubMenu_AfterSelect(sender As Object, e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles SubMenu.AfterSelect

        ' Matches node text exactly, so a node with any other text does nothing apart from
        ' DoEvents.
        Select Case SubMenu.ActiveNode.Text
            Case "Live Data"
                lblTitle.Text = "Live Data..."

                dgLiveData.Visible = True

                dgErrors.Visible = False

                PopulatedgLiveData()

            Case "Reconcile Error"
                lblTitle.Text = "Reconcile Errors..."

                dgLiveData.Visible = False

                dgErrors.Visible = True

                PopulatedgErrors()

            ' Only the title changes here, and the grid visibility stays as it was.
            Case "Messages"
                lblTitle.Text = "Messages..."

        End Select

        ' Handles pending window messages so that the new title and grid paint before the handler
        ' returns.
        System.Windows.Forms.Application.DoEvents()

    End Sub

End Class
