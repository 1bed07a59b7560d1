Namespace dsxContactTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class xContactTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "xContact"
            tableMapping.ColumnMappings.Add("ContactID", "ContactID")
            tableMapping.ColumnMappings.Add("CompanyID", "CompanyID")
            tableMapping.ColumnMappings.Add("DepartmentID", "DepartmentID")
            tableMapping.ColumnMappings.Add("PositionID", "PositionID")
            tableMapping.ColumnMappings.Add("ContactCode", "ContactCode")
            tableMapping.ColumnMappings.Add("SalutationID", "SalutationID")
            tableMapping.ColumnMappings.Add("ContactFirstName", "ContactFirstName")
            tableMapping.ColumnMappings.Add("ContactInitials", "ContactInitials")
            tableMapping.ColumnMappings.Add("ContactLastName", "ContactLastName")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("ContactMobile", "ContactMobile")
            tableMapping.ColumnMappings.Add("ContactFax", "ContactFax")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("ContactNote", "ContactNote")
            tableMapping.ColumnMappings.Add("ContactPicture", "ContactPicture")
            tableMapping.ColumnMappings.Add("AddressID", "AddressID")
            tableMapping.ColumnMappings.Add("ContactIsActive", "ContactIsActive")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[xContact] WHERE (([ContactID] = @Original_ContactID) AND (["& _ 
                "CompanyID] = @Original_CompanyID) AND ((@IsNull_DepartmentID = 1 AND [Department"& _ 
                "ID] IS NULL) OR ([DepartmentID] = @Original_DepartmentID)) AND ((@IsNull_Positio"& _ 
                "nID = 1 AND [PositionID] IS NULL) OR ([PositionID] = @Original_PositionID)) AND "& _ 
                "([ContactCode] = @Original_ContactCode) AND ((@IsNull_SalutationID = 1 AND [Salu"& _ 
                "tationID] IS NULL) OR ([SalutationID] = @Original_SalutationID)) AND ([ContactFi"& _ 
                "rstName] = @Original_ContactFirstName) AND ([ContactInitials] = @Original_Contac"& _ 
                "tInitials) AND ([ContactLastName] = @Original_ContactLastName) AND ([ContactPhone"& _ 
                "] = @Original_ContactPhone) AND ([ContactMobile] = @Original_ContactMobile) AND "& _ 
                "([ContactFax] = @Original_ContactFax) AND ([ContactEmail] = @Original_ContactEma"& _ 
                "il) AND ([ContactNote] = @Original_ContactNote) AND ((@IsNull_AddressID = 1 AND "& _ 
                "[AddressID] IS NULL) OR ([AddressID] = @Original_AddressID)) AND ([ContactIsActi"& _ 
                "ve] = @Original_ContactIsActive))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DepartmentID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DepartmentID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PositionID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PositionID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SalutationID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalutationID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalutationID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalutationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFirstName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactInitials", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactInitials", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactLastName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactPhone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactMobile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactMobile", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactNote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactNote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AddressID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactIsActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactIsActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[xContact] ([ContactID], [CompanyID], [DepartmentID], [Position"& _ 
                "ID], [ContactCode], [SalutationID], [ContactFirstName], [ContactInitials], [Cont"& _ 
                "actLastName], [ContactPhone], [ContactMobile], [ContactFax], [ContactEmail], [Co"& _ 
                "ntactNote], [ContactPicture], [AddressID], [ContactIsActive]) VALUES (@ContactID"& _ 
                ", @CompanyID, @DepartmentID, @PositionID, @ContactCode, @SalutationID, @ContactF"& _ 
                "irstName, @ContactInitials, @ContactLastName, @ContactPhone, @ContactMobile, @Co"& _ 
                "ntactFax, @ContactEmail, @ContactNote, @ContactPicture, @AddressID, @ContactIsAc"& _ 
                "tive);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ContactID, Co"& _ 
                "mpanyID, DepartmentID, PositionID, ContactCode, SalutationID, ContactFirstName, "& _ 
                "ContactInitials, ContactLastName, ContactPhone, ContactMobile, ContactFax, Conta"& _ 
                "ctEmail, ContactNote, ContactPicture, AddressID, ContactIsActive FROM xContact W"& _ 
                "HERE (ContactID = @ContactID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PositionID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalutationID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalutationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactInitials", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactInitials", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactLastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactPhone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactMobile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactMobile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactNote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactNote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactPicture", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPicture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactIsActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactIsActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[xContact] SET [ContactID] = @ContactID, [CompanyID] = @CompanyID, ["& _ 
                "DepartmentID] = @DepartmentID, [PositionID] = @PositionID, [ContactCode] = @Cont"& _ 
                "actCode, [SalutationID] = @SalutationID, [ContactFirstName] = @ContactFirstName,"& _ 
                " [ContactInitials] = @ContactInitials, [ContactLastName] = @ContactLastName, [Co"& _ 
                "ntactPhone] = @ContactPhone, [ContactMobile] = @ContactMobile, [ContactFax] = @C"& _ 
                "ontactFax, [ContactEmail] = @ContactEmail, [ContactNote] = @ContactNote, [Contac"& _ 
                "tPicture] = @ContactPicture, [AddressID] = @AddressID, [ContactIsActive] = @Cont"& _ 
                "actIsActive WHERE (([ContactID] = @Original_ContactID) AND ([CompanyID] = @Origi"& _ 
                "nal_CompanyID) AND ((@IsNull_DepartmentID = 1 AND [DepartmentID] IS NULL) OR ([D"& _ 
                "epartmentID] = @Original_DepartmentID)) AND ((@IsNull_PositionID = 1 AND [Positi"& _ 
                "onID] IS NULL) OR ([PositionID] = @Original_PositionID)) AND ([ContactCode] = @O"& _ 
                "riginal_ContactCode) AND ((@IsNull_SalutationID = 1 AND [SalutationID] IS NULL) "& _ 
                "OR ([SalutationID] = @Original_SalutationID)) AND ([ContactFirstName] = @Origina"& _ 
                "l_ContactFirstName) AND ([ContactInitials] = @Original_ContactInitials) AND ([Co"& _ 
                "ntactLastName] = @Original_ContactLastName) AND ([ContactPhone] = @Original_Cont"& _ 
                "actPhone) AND ([ContactMobile] = @Original_ContactMobile) AND ([ContactFax] = @O"& _ 
                "riginal_ContactFax) AND ([ContactEmail] = @Original_ContactEmail) AND ([ContactN"& _ 
                "ote] = @Original_ContactNote) AND ((@IsNull_AddressID = 1 AND [AddressID] IS NUL"& _ 
                "L) OR ([AddressID] = @Original_AddressID)) AND ([ContactIsActive] = @Original_Co"& _ 
                "ntactIsActive));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ContactID, CompanyID, DepartmentID, "& _ 
                "PositionID, ContactCode, SalutationID, ContactFirstName, ContactInitials, Contact"& _ 
                "LastName, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactNote, Con"& _ 
                "tactPicture, AddressID, ContactIsActive FROM xContact WHERE (ContactID = @Contac"& _ 
                "tID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PositionID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalutationID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalutationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFirstName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactInitials", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactInitials", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactLastName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactPhone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactMobile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactMobile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactNote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactNote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactPicture", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPicture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AddressID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactIsActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactIsActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DepartmentID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DepartmentID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PositionID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PositionID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SalutationID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalutationID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SalutationID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalutationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFirstName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFirstName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactInitials", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactInitials", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactLastName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactLastName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactPhone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactMobile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactMobile", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactEmail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactNote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactNote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AddressID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AddressID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AddressID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactIsActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactIsActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.SelreVex.My.MySettings.Default.CyrofenWarehouseSuiteConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ContactID, CompanyID, DepartmentID, PositionID, ContactCode, SalutationID"& _ 
                ", ContactFirstName, ContactInitials, ContactLastName, ContactPhone, ContactMobil"& _ 
                "e, ContactFax, ContactEmail, ContactNote, ContactPicture, AddressID, ContactIsAc"& _ 
                "tive FROM dbo.xContact"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsxContact.xContactDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsxContact.xContactDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsxContact.xContactDataTable = New dsxContact.xContactDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsxContact.xContactDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsxContact) As Integer
            Return Me.Adapter.Update(dataSet, "xContact")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ContactID As Global.System.Guid, ByVal Original_CompanyID As Global.System.Guid, ByVal Original_DepartmentID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_PositionID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactCode As String, ByVal Original_SalutationID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactFirstName As String, ByVal Original_ContactInitials As String, ByVal Original_ContactLastName As String, ByVal Original_ContactPhone As String, ByVal Original_ContactMobile As String, ByVal Original_ContactFax As String, ByVal Original_ContactEmail As String, ByVal Original_ContactNote As String, ByVal Original_AddressID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactIsActive As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ContactID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CompanyID,System.Guid)
            If (Original_DepartmentID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_DepartmentID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Original_PositionID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PositionID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_ContactCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ContactCode,String)
            End If
            If (Original_SalutationID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SalutationID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_ContactFirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactFirstName")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ContactFirstName,String)
            End If
            If (Original_ContactInitials Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactInitials")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ContactInitials,String)
            End If
            If (Original_ContactLastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactLastName")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ContactLastName,String)
            End If
            If (Original_ContactPhone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPhone")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ContactPhone,String)
            End If
            If (Original_ContactMobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactMobile")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ContactMobile,String)
            End If
            If (Original_ContactFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactFax")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ContactFax,String)
            End If
            If (Original_ContactEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactEmail")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_ContactEmail,String)
            End If
            If (Original_ContactNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactNote")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ContactNote,String)
            End If
            If (Original_AddressID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_AddressID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_ContactIsActive,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ContactID As Global.System.Guid, ByVal CompanyID As Global.System.Guid, ByVal DepartmentID As Global.System.Nullable(Of Global.System.Guid), ByVal PositionID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactCode As String, ByVal SalutationID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactFirstName As String, ByVal ContactInitials As String, ByVal ContactLastName As String, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactNote As String, ByVal ContactPicture() As Byte, ByVal AddressID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactIsActive As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ContactID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CompanyID,System.Guid)
            If (DepartmentID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DepartmentID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PositionID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PositionID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ContactCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactCode")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ContactCode,String)
            End If
            If (SalutationID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SalutationID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ContactFirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactFirstName")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ContactFirstName,String)
            End If
            If (ContactInitials Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactInitials")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ContactInitials,String)
            End If
            If (ContactLastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactLastName")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ContactLastName,String)
            End If
            If (ContactPhone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPhone")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ContactPhone,String)
            End If
            If (ContactMobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactMobile")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ContactMobile,String)
            End If
            If (ContactFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactFax")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ContactFax,String)
            End If
            If (ContactEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactEmail")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ContactEmail,String)
            End If
            If (ContactNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactNote")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ContactNote,String)
            End If
            If (ContactPicture Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ContactPicture,Byte())
            End If
            If (AddressID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(AddressID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(ContactIsActive,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ContactID As Global.System.Guid, ByVal CompanyID As Global.System.Guid, ByVal DepartmentID As Global.System.Nullable(Of Global.System.Guid), ByVal PositionID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactCode As String, ByVal SalutationID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactFirstName As String, ByVal ContactInitials As String, ByVal ContactLastName As String, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactNote As String, ByVal ContactPicture() As Byte, ByVal AddressID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactIsActive As Boolean, ByVal Original_ContactID As Global.System.Guid, ByVal Original_CompanyID As Global.System.Guid, ByVal Original_DepartmentID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_PositionID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactCode As String, ByVal Original_SalutationID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactFirstName As String, ByVal Original_ContactInitials As String, ByVal Original_ContactLastName As String, ByVal Original_ContactPhone As String, ByVal Original_ContactMobile As String, ByVal Original_ContactFax As String, ByVal Original_ContactEmail As String, ByVal Original_ContactNote As String, ByVal Original_AddressID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactIsActive As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ContactID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CompanyID,System.Guid)
            If (DepartmentID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DepartmentID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PositionID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PositionID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ContactCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ContactCode,String)
            End If
            If (SalutationID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SalutationID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (ContactFirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactFirstName")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ContactFirstName,String)
            End If
            If (ContactInitials Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactInitials")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ContactInitials,String)
            End If
            If (ContactLastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactLastName")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ContactLastName,String)
            End If
            If (ContactPhone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPhone")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ContactPhone,String)
            End If
            If (ContactMobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactMobile")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ContactMobile,String)
            End If
            If (ContactFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactFax")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ContactFax,String)
            End If
            If (ContactEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactEmail")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ContactEmail,String)
            End If
            If (ContactNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ContactNote,String)
            End If
            If (ContactPicture Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ContactPicture,Byte())
            End If
            If (AddressID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AddressID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ContactIsActive,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ContactID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CompanyID,System.Guid)
            If (Original_DepartmentID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_DepartmentID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_PositionID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_PositionID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_ContactCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_ContactCode,String)
            End If
            If (Original_SalutationID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_SalutationID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_ContactFirstName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactFirstName")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ContactFirstName,String)
            End If
            If (Original_ContactInitials Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactInitials")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_ContactInitials,String)
            End If
            If (Original_ContactLastName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactLastName")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ContactLastName,String)
            End If
            If (Original_ContactPhone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPhone")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_ContactPhone,String)
            End If
            If (Original_ContactMobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactMobile")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_ContactMobile,String)
            End If
            If (Original_ContactFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactFax")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_ContactFax,String)
            End If
            If (Original_ContactEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactEmail")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_ContactEmail,String)
            End If
            If (Original_ContactNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_ContactNote,String)
            End If
            If (Original_AddressID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_AddressID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_ContactIsActive,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CompanyID As Global.System.Guid, ByVal DepartmentID As Global.System.Nullable(Of Global.System.Guid), ByVal PositionID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactCode As String, ByVal SalutationID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactFirstName As String, ByVal ContactInitials As String, ByVal ContactLastName As String, ByVal ContactPhone As String, ByVal ContactMobile As String, ByVal ContactFax As String, ByVal ContactEmail As String, ByVal ContactNote As String, ByVal ContactPicture() As Byte, ByVal AddressID As Global.System.Nullable(Of Global.System.Guid), ByVal ContactIsActive As Boolean, ByVal Original_ContactID As Global.System.Guid, ByVal Original_CompanyID As Global.System.Guid, ByVal Original_DepartmentID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_PositionID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactCode As String, ByVal Original_SalutationID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactFirstName As String, ByVal Original_ContactInitials As String, ByVal Original_ContactLastName As String, ByVal Original_ContactPhone As String, ByVal Original_ContactMobile As String, ByVal Original_ContactFax As String, ByVal Original_ContactEmail As String, ByVal Original_ContactNote As String, ByVal Original_AddressID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_ContactIsActive As Boolean) As Integer
            Return Me.Update(Original_ContactID, CompanyID, DepartmentID, PositionID, ContactCode, SalutationID, ContactFirstName, ContactInitials, ContactLastName, ContactPhone, ContactMobile, ContactFax, ContactEmail, ContactNote, ContactPicture, AddressID, ContactIsActive, Original_ContactID, Original_CompanyID, Original_DepartmentID, Original_PositionID, Original_ContactCode, Original_SalutationID, Original_ContactFirstName, Original_ContactInitials, Original_ContactLastName, Original_ContactPhone, Original_ContactMobile, Original_ContactFax, Original_ContactEmail, Original_ContactNote, Original_AddressID, Original_ContactIsActive)
        End Function
    End Class
    
End Namespace
