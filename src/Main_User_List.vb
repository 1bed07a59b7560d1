' Fills the user table when the form loads and shows it in the grid.
Imports SelreVex.clsModule
Imports Infragistics.Win.UltraWinStatusBar

Public Class Main_User_List

    Private Sub Main_User_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Merge copies the query's first table into the existing xUsers table instead of replacing
        ' that table.
        dsxUsers1.xUsers.Merge(FillDataSet("SELECT UserID, UserName, UserPassword, PrivilegeID, UserIsActive FROM xUsers ORDER BY UserName", "xUsers").Tables(0))

        UltraGrid_User_List.DataSource = dsxUsers1
        UltraGrid_User_List.DataBind()
    End Sub

End Class
