Imports SelreVex.clsModule
Imports Infragistics.Win.UltraWinStatusBar

''' <summary>
''' User list window; its grid allows deleting rows but not adding or editing them.
''' </summary>
Public Class Main_User_List

End Class
