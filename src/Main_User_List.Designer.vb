<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_User_List
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserName")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrivilegeName")
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserName")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PrivilegeName")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserIsActive")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserID")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserPassword")
        Me.tlbMain_User_List = New System.Windows.Forms.ToolStrip()
        Me.tlbMain_User_List_Add = New System.Windows.Forms.ToolStripButton()
        Me.tlbMain_User_List_Edit = New System.Windows.Forms.ToolStripButton()
        Me.tlbMain_User_List_Delete = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbMain_User_List_Print = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbMain_User_List_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlbMain_User_List_Help = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.UltraStatusBar_User_List = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.UltraStatusPanel1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Me.UltraStatusPanel2 = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Me.UltraStatusPanel3 = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Me.toolTipInfo_User_List = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer_User_List = New System.Windows.Forms.Timer(Me.components)
        Me.UltraGrid_User_List = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.dsxUsers1 = New SelreVex.dsxUsers()
        Me.tlbMain_User_List.SuspendLayout()
        CType(Me.UltraStatusBar_User_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid_User_List, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsxUsers1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlbMain_User_List
        '
        Me.tlbMain_User_List.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbMain_User_List.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlbMain_User_List.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlbMain_User_List_Add, Me.tlbMain_User_List_Edit, Me.tlbMain_User_List_Delete, Me.toolStripSeparator15, Me.tlbMain_User_List_Print, Me.toolStripSeparator16, Me.tlbMain_User_List_Refresh, Me.toolStripSeparator17, Me.tlbMain_User_List_Help, Me.toolStripSeparator18})
        Me.tlbMain_User_List.Location = New System.Drawing.Point(0, 0)
        Me.tlbMain_User_List.Name = "tlbMain_User_List"
        Me.tlbMain_User_List.Size = New System.Drawing.Size(1007, 31)
        Me.tlbMain_User_List.TabIndex = 20
        Me.tlbMain_User_List.Text = "toolStrip1"
        Me.tlbMain_User_List.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.tlbMain_User_List.Visible = False
        '
        'tlbMain_User_List_Add
        '
        Me.tlbMain_User_List_Add.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbMain_User_List_Add.Image = Global.SelreVex.My.Resources.Resources.Filetype_User_Add_24
        Me.tlbMain_User_List_Add.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tlbMain_User_List_Add.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlbMain_User_List_Add.Name = "tlbMain_User_List_Add"
        Me.tlbMain_User_List_Add.Size = New System.Drawing.Size(28, 28)
        Me.tlbMain_User_List_Add.Text = "Add User"
        Me.tlbMain_User_List_Add.ToolTipText = "Add User"
        '
        'tlbMain_User_List_Edit
        '
        Me.tlbMain_User_List_Edit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbMain_User_List_Edit.Image = Global.SelreVex.My.Resources.Resources.Filetype_User_Edit_24
        Me.tlbMain_User_List_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tlbMain_User_List_Edit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlbMain_User_List_Edit.Name = "tlbMain_User_List_Edit"
        Me.tlbMain_User_List_Edit.Size = New System.Drawing.Size(28, 28)
        Me.tlbMain_User_List_Edit.Text = "Edit"
        Me.tlbMain_User_List_Edit.ToolTipText = "Edit User"
        '
        'tlbMain_User_List_Delete
        '
        Me.tlbMain_User_List_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbMain_User_List_Delete.Image = Global.SelreVex.My.Resources.Resources.Filetype_User_Delete_24
        Me.tlbMain_User_List_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tlbMain_User_List_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlbMain_User_List_Delete.Name = "tlbMain_User_List_Delete"
        Me.tlbMain_User_List_Delete.Size = New System.Drawing.Size(28, 28)
        Me.tlbMain_User_List_Delete.Text = "Delete"
        Me.tlbMain_User_List_Delete.ToolTipText = "Delete User"
        '
        'toolStripSeparator15
        '
        Me.toolStripSeparator15.Name = "toolStripSeparator15"
        Me.toolStripSeparator15.Size = New System.Drawing.Size(6, 31)
        '
        'tlbMain_User_List_Print
        '
        Me.tlbMain_User_List_Print.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbMain_User_List_Print.Image = Global.SelreVex.My.Resources.Resources.Print_24
        Me.tlbMain_User_List_Print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tlbMain_User_List_Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlbMain_User_List_Print.Name = "tlbMain_User_List_Print"
        Me.tlbMain_User_List_Print.Size = New System.Drawing.Size(28, 28)
        Me.tlbMain_User_List_Print.Text = "Print"
        Me.tlbMain_User_List_Print.ToolTipText = "Print User List"
        '
        'toolStripSeparator16
        '
        Me.toolStripSeparator16.Name = "toolStripSeparator16"
        Me.toolStripSeparator16.Size = New System.Drawing.Size(6, 31)
        '
        'tlbMain_User_List_Refresh
        '
        Me.tlbMain_User_List_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbMain_User_List_Refresh.Image = Global.SelreVex.My.Resources.Resources.Refresh_24
        Me.tlbMain_User_List_Refresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tlbMain_User_List_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlbMain_User_List_Refresh.Name = "tlbMain_User_List_Refresh"
        Me.tlbMain_User_List_Refresh.Size = New System.Drawing.Size(28, 28)
        Me.tlbMain_User_List_Refresh.Text = "Refresh"
        Me.tlbMain_User_List_Refresh.ToolTipText = "Refresh User List"
        '
        'toolStripSeparator17
        '
        Me.toolStripSeparator17.Name = "toolStripSeparator17"
        Me.toolStripSeparator17.Size = New System.Drawing.Size(6, 31)
        '
        'tlbMain_User_List_Help
        '
        Me.tlbMain_User_List_Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlbMain_User_List_Help.Image = Global.SelreVex.My.Resources.Resources.Help_24
        Me.tlbMain_User_List_Help.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tlbMain_User_List_Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlbMain_User_List_Help.Name = "tlbMain_User_List_Help"
        Me.tlbMain_User_List_Help.Size = New System.Drawing.Size(28, 28)
        Me.tlbMain_User_List_Help.Text = "Help"
        Me.tlbMain_User_List_Help.ToolTipText = "Help"
        '
        'toolStripSeparator18
        '
        Me.toolStripSeparator18.Name = "toolStripSeparator18"
        Me.toolStripSeparator18.Size = New System.Drawing.Size(6, 31)
        '
        'UltraStatusBar_User_List
        '
        Me.UltraStatusBar_User_List.Location = New System.Drawing.Point(0, 0)
        Me.UltraStatusBar_User_List.Name = "UltraStatusBar_User_List"
        Me.UltraStatusBar_User_List.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {Me.UltraStatusPanel1, Me.UltraStatusPanel2, Me.UltraStatusPanel3})
        Me.UltraStatusBar_User_List.Size = New System.Drawing.Size(200, 23)
        Me.UltraStatusBar_User_List.TabIndex = 0
        '
        'UltraStatusPanel1
        '
        Me.UltraStatusPanel1.Text = "Result :"
        '
        'UltraStatusPanel2
        '
        Me.UltraStatusPanel2.Text = "Pages :"
        '
        'UltraStatusPanel3
        '
        Me.UltraStatusPanel3.Text = "Welcome : "
        '
        'Timer_User_List
        '
        Me.Timer_User_List.Interval = 1000
        '
        'UltraGrid_User_List
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid_User_List.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid_User_List.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_User_List.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid_User_List.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.UltraGrid_User_List.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid_User_List.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.UltraGrid_User_List.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid_User_List.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid_User_List.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid_User_List.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.UltraGrid_User_List.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid_User_List.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.True
        Me.UltraGrid_User_List.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid_User_List.DisplayLayout.Override.AllowUpdateExecute = Infragistics.Win.DefaultableBoolean.True
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_User_List.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid_User_List.DisplayLayout.Override.CellAppearance = Appearance8
        Me.UltraGrid_User_List.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_User_List.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance11.TextHAlignAsString = "Left"
        Me.UltraGrid_User_List.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.UltraGrid_User_List.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid_User_List.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Me.UltraGrid_User_List.DisplayLayout.Override.RowAlternateAppearance = Appearance9
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid_User_List.DisplayLayout.Override.RowAppearance = Appearance6
        Me.UltraGrid_User_List.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid_User_List.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.UltraGrid_User_List.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.TopFixed
        Me.UltraGrid_User_List.DisplayLayout.Override.TemplateAddRowAppearance = Appearance6
        Me.UltraGrid_User_List.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Dashed
        Me.UltraGrid_User_List.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        UltraGridColumn1.Header.Caption = "User Name"
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn2.Header.Caption = "Privilege"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        UltraGridColumn3.Header.Caption = "User Name"
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn4.Header.Caption = "Privilege"
        UltraGridColumn4.Header.VisiblePosition = 2
        UltraGridColumn5.Header.Caption = "Is Active"
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn6.Header.Caption = "User ID"
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn7.Header.Caption = "Password"
        UltraGridColumn7.Header.VisiblePosition = 4
        UltraGridBand1.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        UltraGridBand1.Override.RowAppearance = Appearance6
        UltraGridBand1.Override.SelectedRowAppearance = Appearance7
        UltraGridBand1.Override.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        Me.UltraGrid_User_List.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid_User_List.DisplayLayout.Rows.ExpandAll(True)
        Me.UltraGrid_User_List.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid_User_List.Location = New System.Drawing.Point(0, 31)
        Me.UltraGrid_User_List.Name = "UltraGrid_User_List"
        Me.UltraGrid_User_List.Size = New System.Drawing.Size(1007, 419)
        Me.UltraGrid_User_List.TabIndex = 21
        Me.UltraGrid_User_List.Text = "UltraGrid1"
        '
        'dsxUsers1
        '
        Me.dsxUsers1.DataSetName = "dsxUsers"
        '
        'Main_User_List
        '
        Me.ClientSize = New System.Drawing.Size(1007, 450)
        Me.Controls.Add(Me.UltraGrid_User_List)
        Me.Controls.Add(Me.tlbMain_User_List)
        Me.Controls.Add(Me.UltraStatusBar_User_List)
        Me.Name = "Main_User_List"
        Me.tlbMain_User_List.ResumeLayout(False)
        Me.tlbMain_User_List.PerformLayout()
        CType(Me.UltraStatusBar_User_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid_User_List, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsxUsers1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents tlbMain_User_List As System.Windows.Forms.ToolStrip
    Private WithEvents tlbMain_User_List_Add As System.Windows.Forms.ToolStripButton
    Private WithEvents tlbMain_User_List_Edit As System.Windows.Forms.ToolStripButton
    Private WithEvents tlbMain_User_List_Delete As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tlbMain_User_List_Print As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tlbMain_User_List_Refresh As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tlbMain_User_List_Help As System.Windows.Forms.ToolStripButton
    Private WithEvents toolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UltraStatusBar_User_List As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
    Friend WithEvents UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
    Friend WithEvents UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel
    Private WithEvents toolTipInfo_User_List As System.Windows.Forms.ToolTip
    Friend WithEvents Timer_User_List As System.Windows.Forms.Timer
    Friend WithEvents UltraGrid_User_List As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents dsxUsers1 As SelreVex.dsxUsers
End Class
