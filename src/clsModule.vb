''' <summary>
''' Settings the forms share, and the program's start.
''' </summary>
Module clsModule

    ''' <summary>
    ''' The one connection-string setting, so the forms' own queries reach the same database as the
    ''' TableAdapters.
    ''' </summary>
    Public gConnectionString As String = My.MySettings.Default.CyrofenWarehouseSuiteConnectionString

    ''' <summary>
    ''' Font size of the grids, in points.
    ''' </summary>
    Public g_intFontSize As Integer = 10

    ''' <summary>
    ''' Runs a query and returns its rows as the table sTableName of a new DataSet.
    ''' </summary>
    Public Function FillDataSet(ByVal sSQL As String, ByVal sTableName As String, ByVal ParamArray Params() As SqlClient.SqlParameter) As DataSet
        Dim lds As New DataSet

        Using myConnection As New SqlClient.SqlConnection(gConnectionString)
            Dim myCommand As New SqlClient.SqlCommand(sSQL, myConnection)
            myCommand.Parameters.AddRange(Params)
            myConnection.Open()

            Dim myAdapter As New SqlClient.SqlDataAdapter(myCommand)
            myAdapter.Fill(lds, sTableName)
            myConnection.Close()
        End Using

        Return lds
    End Function

    ''' <summary>
    ''' "Column = @Column" for each parameter, joined by sSeparator: the WHERE of a SELECT (" AND ")
    ''' or the SET of an UPDATE (", ") of a table whose columns the parameters are named after.
    ''' </summary>
    Public Function ColumnAssignments(ByVal Params() As SqlClient.SqlParameter, ByVal sSeparator As String) As String
        Return String.Join(sSeparator, Params.Select(Function(p) p.ParameterName.TrimStart("@"c) & " = " & p.ParameterName))
    End Function

    ''' <summary>
    ''' Opens the main window; the argument Main_User_List opens the user list there instead of the
    ''' dashboard.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Application.Run(CreateMainWindow(args))
    End Sub

    ''' <summary>
    ''' A maximized parent window titled SelreVex holding the dashboard, or the user list when the
    ''' first argument is Main_User_List.
    ''' </summary>
    Public Function CreateMainWindow(ByVal args() As String) As Form
        Dim frmParent As New Form With {.IsMdiContainer = True, .WindowState = FormWindowState.Maximized, .Text = "SelreVex"}
        Dim frmChild As Form
        If args.Length > 0 AndAlso args(0) = "Main_User_List" Then
            frmChild = New Main_User_List
        Else
            frmChild = New frmSummaryView(frmParent)
        End If
        frmChild.MdiParent = frmParent
        frmChild.Show()
        Return frmParent
    End Function

End Module
