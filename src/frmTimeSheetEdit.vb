''' <summary>
''' Timesheet editor: one contact's transactions within a time window, whose time, action and
''' active flag can be corrected and to which a missing transaction can be added. OK saves.
''' </summary>
Public Class frmTimeSheetEdit

    Private ReadOnly m_TransactionID As Guid
    Private ReadOnly m_ContactID As Guid
    Private ReadOnly m_StartDateTime As DateTime
    Private ReadOnly m_EndDateTime As DateTime

    ''' <summary>
    ''' TransactionID is the transaction to select when the form opens; Guid.Empty selects none.
    ''' </summary>
    Sub New(ByVal TransactionID As Guid, ByVal ContactID As Guid, ByVal StartDateTime As DateTime, ByVal EndDateTime As DateTime)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_TransactionID = TransactionID
        m_ContactID = ContactID
        m_StartDateTime = StartDateTime
        m_EndDateTime = EndDateTime

    End Sub

    Private Const TransactionsSelect As String = "SELECT TransactionID, TransactionDateTime, TransactionTypeID, TransactionIsActive, TransactionCreatedDate, TransactionComment, " _
        & "TransactionIsImported, ContactID, AbsentTypeID, TransactionsIsSent FROM tTransactions " _
        & "WHERE (ContactID = @ContactID) AND (TransactionDateTime BETWEEN @StartDateTime AND @EndDateTime) ORDER BY TransactionDateTime"

    Private Sub frmTimeSheetEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Must be bound before the grid, whose layout uses it as the value list for the action.
        cmbTransactionType.DataSource = FillDataSet("SELECT TransactionTypeID, TransactionTypeDescription FROM tTransactionType ORDER BY TransactionTypeDescription", "tTransactionType")
        cmbTransactionType.ValueMember = "TransactionTypeID"
        cmbTransactionType.DisplayMember = "TransactionTypeDescription"
        cmbTransactionType.DataBind()

        dstTransactions1.tTransactions.Merge(FillDataSet(TransactionsSelect, "tTransactions", _
            New SqlClient.SqlParameter("@ContactID", m_ContactID), _
            New SqlClient.SqlParameter("@StartDateTime", m_StartDateTime), _
            New SqlClient.SqlParameter("@EndDateTime", m_EndDateTime)).Tables(0))

        dgTransactions.DataSource = dstTransactions1
        dgTransactions.DataBind()

        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In dgTransactions.Rows
            If row.Cells("TransactionID").Value.Equals(m_TransactionID) Then dgTransactions.ActiveRow = row
        Next
    End Sub

    Private Sub dgTransactions_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles dgTransactions.InitializeLayout
        dgTransactions.DisplayLayout.Appearance.FontData.SizeInPoints = g_intFontSize

        For Each sKey As String In New String() {"TransactionID", "TransactionCreatedDate", "TransactionComment", "TransactionIsImported", "ContactID", "AbsentTypeID", "TransactionsIsSent"}
            dgTransactions.DisplayLayout.Bands(0).Columns(sKey).Hidden = True
        Next

        dgTransactions.DisplayLayout.Bands(0).Columns("TransactionDateTime").Header.Caption = "Date Time"
        dgTransactions.DisplayLayout.Bands(0).Columns("TransactionDateTime").PerformAutoResize(2)

        dgTransactions.DisplayLayout.Bands(0).Columns("TransactionTypeID").Header.Caption = "Action"
        dgTransactions.DisplayLayout.Bands(0).Columns("TransactionTypeID").ValueList = cmbTransactionType
        dgTransactions.DisplayLayout.Bands(0).Columns("TransactionTypeID").Width = 120

        dgTransactions.DisplayLayout.Bands(0).Columns("TransactionIsActive").Header.Caption = "Active"
    End Sub

    ''' <summary>
    ''' Adds the contact's missing transaction at the window's start, active, with the first action
    ''' of the list, for the user to set its time and action.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim firstTypeID As Guid = CType(CType(cmbTransactionType.DataSource, DataSet).Tables(0).Rows(0)("TransactionTypeID"), Guid)
        dstTransactions1.tTransactions.AddtTransactionsRow(Guid.NewGuid, m_StartDateTime, firstTypeID, True, Now, "", False, m_ContactID, Guid.Empty, False).SetAbsentTypeIDNull()

        dgTransactions.DataBind()
    End Sub

    ''' <summary>
    ''' Writes the changed and added transactions to the database and closes with OK.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim sColumns() As String = dstTransactions1.tTransactions.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray()

        Using myConnection As New SqlClient.SqlConnection(gConnectionString)
            Dim myAdapter As New SqlClient.SqlDataAdapter
            myAdapter.InsertCommand = New SqlClient.SqlCommand("INSERT INTO tTransactions (" & String.Join(", ", sColumns) & ") VALUES (@" & String.Join(", @", sColumns) & ")", myConnection)
            myAdapter.UpdateCommand = New SqlClient.SqlCommand("UPDATE tTransactions SET TransactionDateTime = @TransactionDateTime, TransactionTypeID = @TransactionTypeID, " _
                                                               & "TransactionIsActive = @TransactionIsActive WHERE TransactionID = @TransactionID", myConnection)
            For Each sColumn As String In sColumns
                myAdapter.InsertCommand.Parameters.Add(New SqlClient.SqlParameter With {.ParameterName = "@" & sColumn, .SourceColumn = sColumn})
                myAdapter.UpdateCommand.Parameters.Add(New SqlClient.SqlParameter With {.ParameterName = "@" & sColumn, .SourceColumn = sColumn})
            Next
            myAdapter.Update(dstTransactions1.tTransactions)
        End Using

        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
