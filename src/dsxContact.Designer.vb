Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsxContact")>  _
Public Class dsxContact
    Inherits Global.System.Data.DataSet

    Private tablexContact As xContactDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsxContact"
        Me.Namespace = "http://tempuri.org/dsxContact.xsd"
        Me.EnforceConstraints = true
        Me.tablexContact = New xContactDataTable()
        MyBase.Tables.Add(Me.tablexContact)
        Me.EndInit
    End Sub
    
    Public ReadOnly Property xContact() As xContactDataTable
        Get
            Return Me.tablexContact
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class xContactDataTable
        Inherits Global.System.Data.TypedTableBase(Of xContactRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "xContact"
            Me.BeginInit
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("CompanyID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("DepartmentID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = true})
            Me.Columns.Add(New Global.System.Data.DataColumn("PositionID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = true})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactCode", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("SalutationID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = true})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactFax", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactNote", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactPicture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = true})
            Me.Columns.Add(New Global.System.Data.DataColumn("AddressID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = true})
            Me.Columns.Add(New Global.System.Data.DataColumn("ContactIsActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element) With {.AllowDBNull = false})
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("ContactID")}
            Me.EndInit
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xContactDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xContactRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xContactRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class xContactRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
