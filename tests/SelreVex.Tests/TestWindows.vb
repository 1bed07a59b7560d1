Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Drives the program's windows as a user does: opens them through the program's start, clicks
''' and types in the grids' cells, and answers the dialogs they open.
''' </summary>
Public Module TestWindows

    ''' <summary>The main window as the start builds it, shown, with its child window.</summary>
    Public Function OpenMainWindow(Of T As Form)(ParamArray args() As String) As T
        Dim parent As Form = SelreVex.CreateMainWindow(args)
        parent.Show()
        Application.DoEvents()
        Return CType(parent.MdiChildren(0), T)
    End Function

    Public Function View(ByVal grid As Control) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().Single()
    End Function

    Public Function ViewCell(ByVal grid As UltraGrid, ByVal row As UltraGridRow, ByVal key As String) As DataGridViewCell
        Dim viewRow As DataGridViewRow = View(grid).Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Tag Is row)
        Dim viewColumn As DataGridViewColumn = View(grid).Columns.Cast(Of DataGridViewColumn)().Single(Function(c) row.Band.Columns.Contains(CType(c.Tag, UltraGridColumn)) AndAlso CType(c.Tag, UltraGridColumn).Key = key)
        Return viewRow.Cells(viewColumn.Index)
    End Function

    ''' <summary>The text the grid shows in a row's cell.</summary>
    Public Function ShownText(ByVal grid As UltraGrid, ByVal row As UltraGridRow, ByVal key As String) As String
        Return CStr(ViewCell(grid, row, key).Value)
    End Function

    Public Sub ClickCell(ByVal grid As UltraGrid, ByVal row As UltraGridRow, ByVal key As String)
        Dim cell As DataGridViewCell = ViewCell(grid, row, key)
        Invoke(View(grid), "OnCellContentClick", New DataGridViewCellEventArgs(cell.ColumnIndex, cell.RowIndex))
    End Sub

    ''' <summary>Clicks a point of a control with the mouse of the display (xdotool), as a user does.</summary>
    Public Sub ClickAt(ByVal control As Control, ByVal point As Point)
        Dim onScreen As Point = control.PointToScreen(point)
        XDoTool("mousemove --sync " & onScreen.X & " " & onScreen.Y & " click 1")
    End Sub

    ''' <summary>Clicks the middle of a row's cell with the mouse of the display.</summary>
    Public Sub ClickCellWithTheMouse(ByVal grid As UltraGrid, ByVal row As UltraGridRow, ByVal key As String)
        Dim cell As DataGridViewCell = ViewCell(grid, row, key)
        Dim bounds As Rectangle = View(grid).GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False)
        ClickAt(View(grid), New Point(bounds.Left + bounds.Width \ 2, bounds.Top + bounds.Height \ 2))
    End Sub

    ''' <summary>Presses keys on the keyboard of the display (xdotool key names, such as Down or F2).</summary>
    Public Sub TypeKeys(ByVal keys As String)
        XDoTool("key " & keys)
    End Sub

    ''' <summary>Runs xdotool, then lets the program handle the input it made for half a second.</summary>
    Private Sub XDoTool(ByVal args As String)
        Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False}).WaitForExit()
        Dim handled As DateTime = Now.AddMilliseconds(500)
        While Now < handled
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Sub PressKey(ByVal control As Control, ByVal key As Keys)
        Invoke(control, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Private Sub Invoke(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>Runs answer on the next modal window that opens whose type name is typeName.</summary>
    Public Sub WhenDialogOpens(ByVal typeName As String, ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = typeName AndAlso f.Visible)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   answer(dialog)
                               End Sub
        timer.Start()
    End Sub

End Module
