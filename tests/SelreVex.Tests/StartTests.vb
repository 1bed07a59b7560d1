<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    Inherits TestDatabase

    <Fact>
    Public Sub ResizingTheParentOrTheDashboardSetsTheMenuToAQuarterOfTheParentsWidth()
        Dim dashboard As SelreVex.frmSummaryView = OpenMainWindow(Of SelreVex.frmSummaryView)()
        Dim parent As Form = dashboard.MdiParent

        parent.Size = New Size(1000, 700)
        ' 1000 wide gives 1000 \ 4 = 250.
        Assert.Equal(250, dashboard.SplitContainer1.SplitterDistance)

        parent.Size = New Size(800, 1000)
        dashboard.Size = New Size(700, 900)
        ' A quarter of the parent's 800, not of the dashboard's own 700.
        Assert.Equal(200, dashboard.SplitContainer1.SplitterDistance)
        parent.Close()
    End Sub

End Class
