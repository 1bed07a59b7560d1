' Stand-in for the Infragistics WinForms controls: UltraGrid and UltraCombo of
' Infragistics.Win.UltraWinGrid, shown through a System.Windows.Forms.DataGridView.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Win.UltraWinGrid

    Public Enum AllowAddNew
        [Default]
        No
    End Enum

    Public Enum SelectType
        [Default]
        [Single]
        Extended
    End Enum

    Public Enum SummaryDisplayAreas
        [Default]
        TopFixed
    End Enum

    Public Enum RowConnectorStyle
        [Default]
        Dashed
    End Enum

    Public Enum ScrollStyle
        [Default]
        Immediate
    End Enum

    Public Enum ScrollBounds
        [Default]
        ScrollToFill
    End Enum

    Public Enum ViewStyleBand
        [Default]
        OutlookGroupBy
    End Enum

    Public Enum CellClickAction
        [Default]
        EditAndSelectText
    End Enum

    Public Enum HeaderClickAction
        [Default]
        SortMulti
    End Enum

    Public Enum SortIndicator
        [Default]
        Ascending
    End Enum

    Public Enum Activation
        AllowEdit
        NoEdit
    End Enum

    Public Enum ColumnStyle
        [Default]
        Button
    End Enum

    Public Class GroupByBox
        Public Property Appearance As New Appearance
        Public Property BandLabelAppearance As New Appearance
        Public Property PromptAppearance As New Appearance
        Public Property BorderStyle As UIElementBorderStyle
    End Class

    Public Class UltraGridOverride
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property AllowUpdateExecute As DefaultableBoolean
        Public Property RowSelectors As DefaultableBoolean
        Public Property SelectTypeRow As SelectType
        Public Property ActiveCellAppearance As New Appearance
        Public Property ActiveRowAppearance As New Appearance
        Public Property CardAreaAppearance As New Appearance
        Public Property CellAppearance As New Appearance
        Public Property GroupByRowAppearance As New Appearance
        Public Property HeaderAppearance As New Appearance
        Public Property RowAppearance As New Appearance
        Public Property RowAlternateAppearance As New Appearance
        Public Property SelectedRowAppearance As New Appearance
        Public Property TemplateAddRowAppearance As New Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property SummaryDisplayArea As SummaryDisplayAreas
        Public Property SortIndicator As SortIndicator
    End Class

    ''' <summary>
    ''' Of these layout settings, only the font size of Appearance and the AllowUpdate and
    ''' AllowDelete of Override change the grid here; the others, such as the border styles, scroll
    ''' settings and ViewStyleBand, are stored and ignored, so OutlookGroupBy shows no group-by box,
    ''' unlike Infragistics, where these settings style and arrange the grid.
    ''' </summary>
    Public Class UltraGridLayout
        Public Property Appearance As New Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand
        Public Property RowConnectorStyle As RowConnectorStyle
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property Override As New UltraGridOverride
        ''' <summary>
        ''' Bands the designer keeps; binding builds Bands from the data, each column with the caption
        ''' and position of the designer's column of its key in the band of the same index.
        ''' </summary>
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public ReadOnly Property Bands As New List(Of UltraGridBand)
        Public ReadOnly Property Rows As New RowsCollection
    End Class

    Public Class HeaderBase
        Public Property Caption As String
        Public Property VisiblePosition As Integer
        Public Property Appearance As New Appearance
    End Class

    Public Class UltraGridBand
        Public Property Index As Integer
        Public ReadOnly Property Header As New HeaderBase
        Public ReadOnly Property Columns As New ColumnsCollection
        Public ReadOnly Property Override As New UltraGridOverride

        ''' <summary>
        ''' Both arguments are ignored, so a band gets no key and its Index is set by the caller,
        ''' unlike Infragistics, where this constructor gives the band its key.
        ''' </summary>
        Sub New(ByVal key As String, ByVal parentIndex As Integer)
        End Sub
    End Class

    ''' <summary>A band's columns by key; a key the band lacks throws.</summary>
    Public Class ColumnsCollection
        Inherits KeyedCollection(Of String, UltraGridColumn)

        Public Sub AddRange(ByVal columns() As Object)
            For Each column As UltraGridColumn In columns
                Add(column)
            Next
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As UltraGridColumn) As String
            Return item.Key
        End Function
    End Class

    Public Class UltraGridColumn
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New HeaderBase
        Public Property Hidden As Boolean
        Public Property CellActivation As Activation
        Public Property Width As Integer
        Public Property Format As String
        Public Property CellAppearance As New Appearance
        Public Property ValueList As UltraCombo
        Public Property Style As ColumnStyle
        Friend AutoResize As Boolean
        Friend Band As UltraGridBand
        Friend DataType As Type = GetType(String)

        Sub New(ByVal key As String)
            Me.Key = key
            Header.Caption = key
        End Sub

        ''' <summary>Fits the width to the cells' text when the grid is shown.</summary>
        Public Sub PerformAutoResize(ByVal rows As Integer)
            ' The rows argument is ignored and nothing is resized at once; the flag only makes
            ' Render size the column to all its cells, unlike Infragistics, which resizes the
            ' column right away to fit the given number of rows.
            AutoResize = True
        End Sub

        ''' <summary>The text a cell of this column shows for a value.</summary>
        Friend Function GetText(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If ValueList IsNot Nothing Then Return ValueList.GetText(value)
            If Not String.IsNullOrEmpty(Format) AndAlso TypeOf value Is IFormattable Then Return CType(value, IFormattable).ToString(Format, Nothing)
            Return value.ToString()
        End Function

        ''' <summary>The value for the text a user typed or picked.</summary>
        Friend Function GetValue(ByVal text As Object) As Object
            If ValueList IsNot Nothing Then Return ValueList.GetValue(CStr(text))
            If text Is Nothing OrElse text Is DBNull.Value OrElse CStr(text) = "" Then Return DBNull.Value
            If DataType Is GetType(Guid) Then Return New Guid(CStr(text))
            Return Convert.ChangeType(text, DataType)
        End Function
    End Class

    Public Class UltraGridCell
        Friend ReadOnly Row As UltraGridRow
        Friend ReadOnly Column As UltraGridColumn
        Public ReadOnly Property Appearance As New Appearance

        Sub New(ByVal row As UltraGridRow, ByVal column As UltraGridColumn)
            Me.Row = row
            Me.Column = column
        End Sub

        ''' <summary>The bound row's value; setting it writes the bound row.</summary>
        Public Property Value As Object
            Get
                Return Row.DataRow(Column.Key)
            End Get
            Set(ByVal value As Object)
                Row.DataRow(Column.Key) = If(value, DBNull.Value)
            End Set
        End Property
    End Class

    Public Class CellsCollection
        Private ReadOnly m_cells As New Dictionary(Of String, UltraGridCell)
        Private ReadOnly m_row As UltraGridRow

        Sub New(ByVal row As UltraGridRow)
            m_row = row
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridCell
            Get
                Dim column As UltraGridColumn = m_row.Band.Columns(key)
                If Not m_cells.ContainsKey(column.Key) Then m_cells(column.Key) = New UltraGridCell(m_row, column)
                Return m_cells(column.Key)
            End Get
        End Property
    End Class

    Public Class UltraGridRow
        Public ReadOnly Property Band As UltraGridBand
        Public ReadOnly Property Cells As CellsCollection
        Public ReadOnly Property Appearance As New Appearance
        Public ReadOnly Property ChildRows As New RowsCollection
        Friend Expanded As Boolean
        Friend ReadOnly DataRow As DataRow

        Sub New(ByVal band As UltraGridBand, ByVal dataRow As DataRow)
            Me.Band = band
            Me.DataRow = dataRow
            Cells = New CellsCollection(Me)
        End Sub
    End Class

    Public Class RowsCollection
        Inherits Collection(Of UltraGridRow)

        Friend Owner As UltraGrid

        ''' <summary>Expands every row, and with recursive the rows of every band below it.</summary>
        Public Sub ExpandAll(ByVal recursive As Boolean)
            For Each row As UltraGridRow In Me
                row.Expanded = True
                If recursive Then row.ChildRows.ExpandAll(True)
            Next
            If Owner IsNot Nothing Then Owner.Render()
        End Sub
    End Class

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
    End Class

    Public Class InitializeRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As UltraGridRow

        Sub New(ByVal row As UltraGridRow)
            Me.Row = row
        End Sub
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Cell As UltraGridCell

        Sub New(ByVal cell As UltraGridCell)
            Me.Cell = cell
        End Sub
    End Class

    Friend Module DataSources
        ''' <summary>The table a data source stands for: a DataTable, or a DataSet's first table.</summary>
        Function FirstTable(ByVal source As Object) As DataTable
            If TypeOf source Is DataSet Then Return CType(source, DataSet).Tables(0)
            Return CType(source, DataTable)
        End Function
    End Module

    ''' <summary>A drop-down list whose rows give a grid column the text to show for each value.</summary>
    Public Class UltraCombo
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public Property DataSource As Object
        Public Property ValueMember As String
        Public Property DisplayMember As String
        Private m_table As DataTable

        Public Sub DataBind()
            m_table = FirstTable(DataSource)
        End Sub

        Friend Function GetText(ByVal value As Object) As String
            For Each row As DataRow In m_table.Rows
                If row(ValueMember).Equals(value) Then Return CStr(row(DisplayMember))
            Next
            Return value.ToString()
        End Function

        Friend Function GetValue(ByVal text As String) As Object
            For Each row As DataRow In m_table.Rows
                If CStr(row(DisplayMember)) = text Then Return row(ValueMember)
            Next
            Return DBNull.Value
        End Function

        Friend Function Texts() As Object()
            Return m_table.Rows.Cast(Of DataRow)().Select(Function(row) row(DisplayMember)).ToArray()
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A grid over a DataTable, or over a DataSet whose first table's first relation gives the child
    ''' band. Binding raises InitializeLayout once and InitializeRow for every row, then shows the
    ''' rows: each parent row with its child rows under it once expanded. A user edits a cell of a
    ''' column with a ValueList by picking one of its texts from a drop-down list put over the cell.
    ''' </summary>
    Public Class UltraGrid
        Inherits Control
        Implements ISupportInitialize

        Public Event InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs)
        Public Event InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs)
        Public Event ClickCellButton(ByVal sender As Object, ByVal e As CellEventArgs)

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public Property DataSource As Object
        Private ReadOnly m_view As New DataGridView
        Private ReadOnly m_list As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Visible = False}
        Private m_listCell As DataGridViewCell
        Private m_activeRow As UltraGridRow
        Private m_rendering As Boolean

        Sub New()
            DisplayLayout.Rows.Owner = Me
            m_view.Dock = DockStyle.Fill
            m_view.AllowUserToAddRows = False
            m_view.AllowUserToDeleteRows = False
            m_view.RowHeadersVisible = False
            m_view.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Controls.Add(m_view)
            m_view.Controls.Add(m_list)
            AddHandler m_view.CellBeginEdit, AddressOf View_CellBeginEdit
            AddHandler m_view.CellClick, AddressOf View_CellClick
            AddHandler m_list.SelectedIndexChanged, AddressOf List_SelectedIndexChanged
            AddHandler m_list.Leave, AddressOf List_Leave
            AddHandler m_view.CellContentClick, AddressOf View_CellContentClick
            AddHandler m_view.CellValueChanged, AddressOf View_CellValueChanged
            AddHandler m_view.CurrentCellChanged, AddressOf View_CurrentCellChanged
            AddHandler m_view.CurrentCellDirtyStateChanged, AddressOf View_CurrentCellDirtyStateChanged
            AddHandler m_view.KeyDown, AddressOf View_KeyDown
        End Sub

        ''' <summary>The row the user last clicked; setting it moves the grid's current row there.</summary>
        Public Property ActiveRow As UltraGridRow
            Get
                Return m_activeRow
            End Get
            Set(ByVal value As UltraGridRow)
                If value Is m_activeRow Then Return
                m_activeRow = value
                Dim viewRow As DataGridViewRow = m_view.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) r.Tag Is value)
                If viewRow IsNot Nothing AndAlso (m_view.CurrentCell Is Nothing OrElse m_view.CurrentCell.OwningRow IsNot viewRow) Then m_view.CurrentCell = viewRow.Cells.Cast(Of DataGridViewCell)().FirstOrDefault(Function(c) c.Visible)
            End Set
        End Property

        Public ReadOnly Property Rows As RowsCollection
            Get
                Return DisplayLayout.Rows
            End Get
        End Property

        Public Sub DataBind()
            Dim layout As UltraGridLayout = DisplayLayout
            layout.Bands.Clear()
            layout.Rows.Clear()
            ActiveRow = Nothing
            Dim table As DataTable = FirstTable(DataSource)
            ' Only the table's first child relation becomes a band and no band is built for the
            ' child table's own relations, unlike Infragistics, which builds a band for each
            ' relation down the hierarchy.
            Dim relation As DataRelation = If(table.ChildRelations.Count > 0, table.ChildRelations(0), Nothing)
            AddBand(table)
            If relation IsNot Nothing Then AddBand(relation.ChildTable)
            For Each dataRow As DataRow In table.Rows
                If dataRow.RowState = DataRowState.Deleted Then Continue For
                Dim row As New UltraGridRow(layout.Bands(0), dataRow)
                If relation IsNot Nothing Then
                    For Each child As DataRow In dataRow.GetChildRows(relation)
                        row.ChildRows.Add(New UltraGridRow(layout.Bands(1), child))
                    Next
                End If
                layout.Rows.Add(row)
            Next
            RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs)
            For Each row As UltraGridRow In layout.Rows
                RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(row))
                For Each child As UltraGridRow In row.ChildRows
                    RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(child))
                Next
            Next
            Render()
        End Sub

        Private Sub AddBand(ByVal table As DataTable)
            Dim band As New UltraGridBand(table.TableName, DisplayLayout.Bands.Count - 1)
            band.Index = DisplayLayout.Bands.Count
            Dim designed As UltraGridBand = DisplayLayout.BandsSerializer.ElementAtOrDefault(band.Index)
            For Each dataColumn As DataColumn In table.Columns
                Dim column As New UltraGridColumn(dataColumn.ColumnName)
                column.Band = band
                column.DataType = dataColumn.DataType
                If designed IsNot Nothing AndAlso designed.Columns.Contains(column.Key) Then
                    column.Header.Caption = designed.Columns(column.Key).Header.Caption
                    column.Header.VisiblePosition = designed.Columns(column.Key).Header.VisiblePosition
                ElseIf designed IsNot Nothing Then
                    ' A column the designer did not place comes after those it did.
                    column.Header.VisiblePosition = Integer.MaxValue
                End If
                band.Columns.Add(column)
            Next
            DisplayLayout.Bands.Add(band)
        End Sub

        ''' <summary>
        ''' Shows the visible columns of every band, in the order of their positions, and the rows,
        ''' children under their parent.
        ''' </summary>
        Friend Sub Render()
            m_rendering = True
            List_Leave(Nothing, Nothing)
            m_view.Rows.Clear()
            m_view.Columns.Clear()
            Dim size As Single = DisplayLayout.Appearance.FontData.SizeInPoints
            If size > 0 Then m_view.Font = New Font(Font.FontFamily, size)
            m_view.ReadOnly = DisplayLayout.Override.AllowUpdate = DefaultableBoolean.False
            For Each band As UltraGridBand In DisplayLayout.Bands
                For Each column As UltraGridColumn In band.Columns.OrderBy(Function(c) c.Header.VisiblePosition)
                    If column.Hidden Then Continue For
                    Dim viewColumn As New DataGridViewTextBoxColumn
                    viewColumn.HeaderText = column.Header.Caption
                    viewColumn.Tag = column
                    viewColumn.ReadOnly = column.CellActivation = Activation.NoEdit
                    If column.Width > 0 Then viewColumn.Width = column.Width
                    If column.AutoResize Then viewColumn.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                    Select Case column.CellAppearance.TextHAlign
                        Case HAlign.Center : viewColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        Case HAlign.Right : viewColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End Select
                    m_view.Columns.Add(viewColumn)
                Next
            Next
            For Each row As UltraGridRow In Rows
                AddViewRow(row)
                If row.Expanded Then
                    For Each child As UltraGridRow In row.ChildRows
                        AddViewRow(child)
                    Next
                End If
            Next
            m_rendering = False
        End Sub

        Private Sub AddViewRow(ByVal row As UltraGridRow)
            Dim viewRow As New DataGridViewRow
            viewRow.Tag = row
            If Not row.Appearance.ForeColor.IsEmpty Then viewRow.DefaultCellStyle.ForeColor = row.Appearance.ForeColor
            For Each viewColumn As DataGridViewColumn In m_view.Columns
                Dim column As UltraGridColumn = CType(viewColumn.Tag, UltraGridColumn)
                Dim viewCell As DataGridViewCell = New DataGridViewTextBoxCell
                If column.Band Is row.Band Then
                    Dim cell As UltraGridCell = row.Cells(column.Key)
                    Dim text As String = column.GetText(cell.Value)
                    If column.Style = ColumnStyle.Button Then
                        viewCell = New DataGridViewButtonCell
                    ElseIf column.DataType Is GetType(Boolean) Then
                        viewCell = New DataGridViewCheckBoxCell
                    End If
                    viewCell.Value = If(column.DataType Is GetType(Boolean), cell.Value, text)
                    If Not cell.Appearance.ForeColor.IsEmpty Then viewCell.Style.ForeColor = cell.Appearance.ForeColor
                    If cell.Appearance.FontData.Underline = DefaultableBoolean.True Then viewCell.Style.Font = New Font(m_view.Font, FontStyle.Underline)
                End If
                viewRow.Cells.Add(viewCell)
            Next
            m_view.Rows.Add(viewRow)
        End Sub

        Private Function RowAt(ByVal index As Integer) As UltraGridRow
            If index < 0 OrElse index >= m_view.Rows.Count Then Return Nothing
            Return CType(m_view.Rows(index).Tag, UltraGridRow)
        End Function

        Private Sub View_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not m_rendering AndAlso m_view.CurrentCell IsNot Nothing Then ActiveRow = RowAt(m_view.CurrentCell.RowIndex)
        End Sub

        ''' <summary>A click on a button cell makes its row the active row and raises ClickCellButton.</summary>
        Private Sub View_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim row As UltraGridRow = RowAt(e.RowIndex)
            If row Is Nothing OrElse e.ColumnIndex < 0 OrElse Not TypeOf m_view.Rows(e.RowIndex).Cells(e.ColumnIndex) Is DataGridViewButtonCell Then Return
            ActiveRow = row
            RaiseEvent ClickCellButton(Me, New CellEventArgs(row.Cells(CType(m_view.Columns(e.ColumnIndex).Tag, UltraGridColumn).Key)))
        End Sub

        Private Sub View_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            If TypeOf m_view.CurrentCell Is DataGridViewCheckBoxCell Then m_view.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        ''' <summary>A click on an editable cell of a ValueList column begins its edit.</summary>
        Private Sub View_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso CType(m_view.Columns(e.ColumnIndex).Tag, UltraGridColumn).ValueList IsNot Nothing Then m_view.BeginEdit(False)
        End Sub

        ''' <summary>
        ''' Editing a cell of a ValueList column (a click, F2 or a key) shows the list's texts in a
        ''' drop-down list over the cell, with the cell's text picked, in place of the text box.
        ''' </summary>
        Private Sub View_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            Dim column As UltraGridColumn = CType(m_view.Columns(e.ColumnIndex).Tag, UltraGridColumn)
            If column.ValueList Is Nothing Then Return
            e.Cancel = True
            Dim cell As DataGridViewCell = m_view.Rows(e.RowIndex).Cells(e.ColumnIndex)
            m_listCell = Nothing
            m_list.Items.Clear()
            m_list.Items.AddRange(column.ValueList.Texts())
            m_list.SelectedItem = cell.Value
            m_listCell = cell
            m_list.Bounds = m_view.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            m_list.Visible = True
            m_list.Focus()
        End Sub

        ''' <summary>The text picked in the drop-down list becomes the cell's, and so writes the bound row.</summary>
        Private Sub List_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If m_listCell IsNot Nothing AndAlso m_list.SelectedItem IsNot Nothing Then m_listCell.Value = m_list.SelectedItem
        End Sub

        Private Sub List_Leave(ByVal sender As Object, ByVal e As EventArgs)
            m_listCell = Nothing
            m_list.Visible = False
        End Sub

        ''' <summary>An edited cell writes its value to the bound row.</summary>
        Private Sub View_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            Dim row As UltraGridRow = RowAt(e.RowIndex)
            If m_rendering OrElse row Is Nothing OrElse e.ColumnIndex < 0 Then Return
            Dim column As UltraGridColumn = CType(m_view.Columns(e.ColumnIndex).Tag, UltraGridColumn)
            If column.Band Is row.Band Then row.Cells(column.Key).Value = column.GetValue(m_view.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
        End Sub

        ''' <summary>Delete removes the selected rows from the bound table, unless AllowDelete is False.</summary>
        Private Sub View_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            ' The selected rows are deleted at once with no prompt, unlike Infragistics, which by
            ' default asks the user to confirm a deletion first.
            If e.KeyCode <> Keys.Delete OrElse DisplayLayout.Override.AllowDelete = DefaultableBoolean.False Then Return
            For Each viewRow As DataGridViewRow In m_view.SelectedRows
                Dim row As UltraGridRow = CType(viewRow.Tag, UltraGridRow)
                row.DataRow.Delete()
                Rows.Remove(row)
                For Each parent As UltraGridRow In Rows
                    parent.ChildRows.Remove(row)
                Next
            Next
            If ActiveRow IsNot Nothing AndAlso ActiveRow.DataRow.RowState = DataRowState.Deleted Then ActiveRow = Nothing
            e.Handled = True
            Render()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
