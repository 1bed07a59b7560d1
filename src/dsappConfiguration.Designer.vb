Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsappConfiguration")>  _
Public Class dsappConfiguration
    Inherits Global.System.Data.DataSet

    Private tableappMainMenu As appMainMenuDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsappConfiguration"
        Me.Namespace = "http://tempuri.org/dsappConfiguration.xsd"
        Me.EnforceConstraints = true
        Me.tableappMainMenu = New appMainMenuDataTable()
        MyBase.Tables.Add(Me.tableappMainMenu)
        Me.EndInit
    End Sub
    
    Public ReadOnly Property appMainMenu() As appMainMenuDataTable
        Get
            Return Me.tableappMainMenu
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class appMainMenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of appMainMenuRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "appMainMenu"
            Me.BeginInit
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuKey", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuGroup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuPicture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = true})
            Me.Columns.Add(New Global.System.Data.DataColumn("MainMenuIsActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("MainMenuID")}
            Me.EndInit
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New appMainMenuDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New appMainMenuRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(appMainMenuRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class appMainMenuRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
