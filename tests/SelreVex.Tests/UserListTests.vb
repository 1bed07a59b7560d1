''' <summary>
''' Seeds two users, opens the user list window and checks that its grid shows both names before
''' Delete removes only the selected first row.
''' </summary>
Public Class UserListTests
    Inherits TestDatabase

    <Fact>
    Public Sub TheUserListShowsTheUsersAndTheDeleteKeyRemovesTheSelectedOne()
        For Each name As String In {"alice", "bob"}
            Execute("INSERT INTO xUsers VALUES (@p0, @p1, 'secret', @p2, 1)", Guid.NewGuid(), name, Guid.NewGuid())
        Next

        Dim userList As SelreVex.Main_User_List = OpenMainWindow(Of SelreVex.Main_User_List)("Main_User_List")

        Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid = userList.UltraGrid_User_List
        Assert.Equal({"alice", "bob"}, grid.Rows.Select(Function(r) CStr(r.Cells("UserName").Value)))
        ' Clearing first leaves row 0 ("alice") as the only selected row, so Delete should remove
        ' just that user.
        View(grid).ClearSelection()
        ViewCell(grid, grid.Rows(0), "UserName").OwningRow.Selected = True
        PressKey(View(grid), Keys.Delete)

        ' Checks the bound dataset as well as the grid, so the delete must reach the data table.
        Assert.Equal({"bob"}, userList.dsxUsers1.xUsers.Select().Select(Function(r) r("UserName")))
        Assert.Single(grid.Rows)
        userList.MdiParent.Close()
    End Sub

End Class
