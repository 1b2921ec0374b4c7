<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxCompany = New System.Windows.Forms.ComboBox()
        Me.ButtonSet = New System.Windows.Forms.Button()
        Me.AddCom = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxCustomer = New System.Windows.Forms.ComboBox()
        Me.ButtonSelect = New System.Windows.Forms.Button()
        Me.AddCust = New System.Windows.Forms.Button()
        Me.ButtonUpdate = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonAbout = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CustomerName = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Contact = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Phone = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Fax = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Address1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Email = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Web = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Status = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Address2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Group = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CreditLimit = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Hold = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.State = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Zip = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Country = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TermsCode = New System.Windows.Forms.ComboBox()
        Me.Button2Update = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Balance = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Balance30 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Balance60 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Balance90 = New System.Windows.Forms.TextBox()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonExportText = New System.Windows.Forms.Button()
        Me.ButtonExportExcel = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Invoices = New System.Windows.Forms.TabPage()
        Me.Payments = New System.Windows.Forms.TabPage()
        Me.CallLog = New System.Windows.Forms.TabPage()
        Me.ActionRequired = New System.Windows.Forms.TabPage()
        Me.Items = New System.Windows.Forms.TabPage()
        Me.DataGridViewInvoice = New System.Windows.Forms.DataGridView()
        Me.InvoiceNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TermsCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalestaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShippingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MiscDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrandTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewPayment = New System.Windows.Forms.DataGridView()
        Me.PaymentNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckNumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCallLog = New System.Windows.Forms.DataGridView()
        Me.DataGridViewAction = New System.Windows.Forms.DataGridView()
        Me.DataGridViewItems = New System.Windows.Forms.DataGridView()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonView = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonPay = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCallLog = New System.Windows.Forms.BindingNavigator(True)
        Me.BindingNavigatorItems = New System.Windows.Forms.BindingNavigator(True)
        Me.BindingSourceCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceCustomer = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceInvoices = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourcePayment = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceCalllog = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceAction = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceItems = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New DebtCollectionManager.DatabaseDataSet()
        Me.OdbcConnection1 = New System.Data.Odbc.OdbcConnection()
        Me.DataAdapterCompany = New System.Data.Odbc.OdbcDataAdapter()
        Me.DataAdapterCustomer = New System.Data.Odbc.OdbcDataAdapter()
        Me.DataAdapterPayment = New System.Data.Odbc.OdbcDataAdapter()
        Me.DataAdapterInvoice = New System.Data.Odbc.OdbcDataAdapter()
        Me.DataAdapterCallLog = New System.Data.Odbc.OdbcDataAdapter()
        Me.DataAdapterActionRequired = New System.Data.Odbc.OdbcDataAdapter()
        Me.DataAdapterItem = New System.Data.Odbc.OdbcDataAdapter()
        Me.OdbcSelectCommand1 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcInsertCommand1 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcUpdateCommand1 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcDeleteCommand1 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcSelectCommand2 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcInsertCommand2 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcUpdateCommand2 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcDeleteCommand2 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcSelectCommand3 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcInsertCommand3 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcUpdateCommand3 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcDeleteCommand3 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcSelectCommand4 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcInsertCommand4 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcUpdateCommand4 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcDeleteCommand4 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcSelectCommand5 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcInsertCommand5 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcUpdateCommand5 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcDeleteCommand5 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcSelectCommand6 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcInsertCommand6 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcUpdateCommand6 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcDeleteCommand6 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcSelectCommand7 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcInsertCommand7 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcUpdateCommand7 = New System.Data.Odbc.OdbcCommand()
        Me.OdbcDeleteCommand7 = New System.Data.Odbc.OdbcCommand()
        CType(Me.BindingSourceCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourcePayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewCallLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorCallLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceCalllog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Invoices.SuspendLayout()
        Me.Payments.SuspendLayout()
        Me.CallLog.SuspendLayout()
        Me.ActionRequired.SuspendLayout()
        Me.Items.SuspendLayout()
        Me.BindingNavigator2.SuspendLayout()
        Me.BindingNavigatorCallLog.SuspendLayout()
        Me.BindingNavigatorItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Company"
        '
        'ComboBoxCompany
        '
        Me.ComboBoxCompany.DataSource = Me.BindingSourceCompany
        Me.ComboBoxCompany.DisplayMember = "Name"
        Me.ComboBoxCompany.FormattingEnabled = True
        Me.ComboBoxCompany.Location = New System.Drawing.Point(80, 12)
        Me.ComboBoxCompany.Name = "ComboBoxCompany"
        Me.ComboBoxCompany.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxCompany.TabIndex = 2
        '
        'ButtonSet
        '
        Me.ButtonSet.Location = New System.Drawing.Point(286, 10)
        Me.ButtonSet.Name = "ButtonSet"
        Me.ButtonSet.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSet.TabIndex = 3
        Me.ButtonSet.Text = "Set"
        Me.ButtonSet.UseVisualStyleBackColor = True
        '
        'AddCom
        '
        Me.AddCom.Location = New System.Drawing.Point(367, 10)
        Me.AddCom.Name = "AddCom"
        Me.AddCom.Size = New System.Drawing.Size(100, 23)
        Me.AddCom.TabIndex = 4
        Me.AddCom.Text = "Add Company"
        Me.AddCom.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Customer"
        '
        'ComboBoxCustomer
        '
        Me.ComboBoxCustomer.DataSource = Me.BindingSourceCustomer
        Me.ComboBoxCustomer.DisplayMember = "Name"
        Me.ComboBoxCustomer.FormattingEnabled = True
        Me.ComboBoxCustomer.Location = New System.Drawing.Point(80, 41)
        Me.ComboBoxCustomer.Name = "ComboBoxCustomer"
        Me.ComboBoxCustomer.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxCustomer.TabIndex = 6
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Location = New System.Drawing.Point(286, 39)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSelect.TabIndex = 7
        Me.ButtonSelect.Text = "Select"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        '
        'AddCust
        '
        Me.AddCust.Location = New System.Drawing.Point(367, 39)
        Me.AddCust.Name = "AddCust"
        Me.AddCust.Size = New System.Drawing.Size(100, 23)
        Me.AddCust.TabIndex = 8
        Me.AddCust.Text = "Add Customer"
        Me.AddCust.UseVisualStyleBackColor = True
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.Location = New System.Drawing.Point(784, 10)
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.Size = New System.Drawing.Size(92, 23)
        Me.ButtonUpdate.TabIndex = 9
        Me.ButtonUpdate.Text = "Save All"
        Me.ButtonUpdate.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(880, 10)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(92, 23)
        Me.ButtonHelp.TabIndex = 10
        Me.ButtonHelp.Text = "Help"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Location = New System.Drawing.Point(784, 39)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(92, 23)
        Me.ButtonAbout.TabIndex = 11
        Me.ButtonAbout.Text = "About"
        Me.ButtonAbout.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(880, 39)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(92, 23)
        Me.ButtonClose.TabIndex = 12
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Customer Name"
        '
        'CustomerName
        '
        Me.CustomerName.Location = New System.Drawing.Point(12, 91)
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.Size = New System.Drawing.Size(372, 20)
        Me.CustomerName.TabIndex = 14
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(390, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Contact"
        '
        'Contact
        '
        Me.Contact.Location = New System.Drawing.Point(390, 91)
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(180, 20)
        Me.Contact.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(576, 75)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Phone"
        '
        'Phone
        '
        Me.Phone.Location = New System.Drawing.Point(576, 91)
        Me.Phone.Name = "Phone"
        Me.Phone.Size = New System.Drawing.Size(180, 20)
        Me.Phone.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(762, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 13)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Fax"
        '
        'Fax
        '
        Me.Fax.Location = New System.Drawing.Point(762, 91)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(210, 20)
        Me.Fax.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Address1"
        '
        'Address1
        '
        Me.Address1.Location = New System.Drawing.Point(12, 133)
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(372, 20)
        Me.Address1.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(390, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Email"
        '
        'Email
        '
        Me.Email.Location = New System.Drawing.Point(390, 133)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(180, 20)
        Me.Email.TabIndex = 24
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(576, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Web Address"
        '
        'Web
        '
        Me.Web.Location = New System.Drawing.Point(576, 133)
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(180, 20)
        Me.Web.TabIndex = 26
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(762, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Status"
        '
        'Status
        '
        Me.Status.Location = New System.Drawing.Point(762, 133)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(210, 20)
        Me.Status.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 159)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Address2"
        '
        'Address2
        '
        Me.Address2.Location = New System.Drawing.Point(12, 175)
        Me.Address2.Name = "Address2"
        Me.Address2.Size = New System.Drawing.Size(372, 20)
        Me.Address2.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(390, 159)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Group Code"
        '
        'Group
        '
        Me.Group.Location = New System.Drawing.Point(390, 175)
        Me.Group.Name = "Group"
        Me.Group.Size = New System.Drawing.Size(180, 20)
        Me.Group.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(576, 159)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Credit Limit"
        '
        'CreditLimit
        '
        Me.CreditLimit.Location = New System.Drawing.Point(576, 175)
        Me.CreditLimit.Name = "CreditLimit"
        Me.CreditLimit.Size = New System.Drawing.Size(180, 20)
        Me.CreditLimit.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(762, 159)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Hold"
        '
        'Hold
        '
        Me.Hold.FormattingEnabled = True
        Me.Hold.Items.AddRange(New Object() {"Yes", "No"})
        Me.Hold.Location = New System.Drawing.Point(762, 175)
        Me.Hold.Name = "Hold"
        Me.Hold.Size = New System.Drawing.Size(210, 21)
        Me.Hold.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "City"
        '
        'City
        '
        Me.City.Location = New System.Drawing.Point(12, 217)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(180, 20)
        Me.City.TabIndex = 38
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(198, 201)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "State"
        '
        'State
        '
        Me.State.Location = New System.Drawing.Point(198, 217)
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(80, 20)
        Me.State.TabIndex = 40
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(284, 201)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Zip"
        '
        'Zip
        '
        Me.Zip.Location = New System.Drawing.Point(284, 217)
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(100, 20)
        Me.Zip.TabIndex = 42
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(390, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Country"
        '
        'Country
        '
        Me.Country.Location = New System.Drawing.Point(390, 217)
        Me.Country.Name = "Country"
        Me.Country.Size = New System.Drawing.Size(180, 20)
        Me.Country.TabIndex = 44
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(576, 201)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Terms Code"
        '
        'TermsCode
        '
        Me.TermsCode.Location = New System.Drawing.Point(576, 217)
        Me.TermsCode.Name = "TermsCode"
        Me.TermsCode.Size = New System.Drawing.Size(180, 21)
        Me.TermsCode.TabIndex = 46
        '
        'Button2Update
        '
        Me.Button2Update.Location = New System.Drawing.Point(762, 215)
        Me.Button2Update.Name = "Button2Update"
        Me.Button2Update.Size = New System.Drawing.Size(210, 23)
        Me.Button2Update.TabIndex = 47
        Me.Button2Update.Text = "Update Customer"
        Me.Button2Update.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 243)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Balance"
        '
        'Balance
        '
        Me.Balance.Location = New System.Drawing.Point(12, 259)
        Me.Balance.Name = "Balance"
        Me.Balance.ReadOnly = True
        Me.Balance.Size = New System.Drawing.Size(100, 20)
        Me.Balance.TabIndex = 49
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(118, 243)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 13)
        Me.Label23.TabIndex = 50
        Me.Label23.Text = "30 Days Past Due"
        '
        'Balance30
        '
        Me.Balance30.Location = New System.Drawing.Point(118, 259)
        Me.Balance30.Name = "Balance30"
        Me.Balance30.ReadOnly = True
        Me.Balance30.Size = New System.Drawing.Size(100, 20)
        Me.Balance30.TabIndex = 51
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(224, 243)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 13)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "60 Days Past Due"
        '
        'Balance60
        '
        Me.Balance60.Location = New System.Drawing.Point(224, 259)
        Me.Balance60.Name = "Balance60"
        Me.Balance60.ReadOnly = True
        Me.Balance60.Size = New System.Drawing.Size(100, 20)
        Me.Balance60.TabIndex = 53
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(330, 243)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 13)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "90 Days Past Due"
        '
        'Balance90
        '
        Me.Balance90.Location = New System.Drawing.Point(330, 259)
        Me.Balance90.Name = "Balance90"
        Me.Balance90.ReadOnly = True
        Me.Balance90.Size = New System.Drawing.Size(100, 20)
        Me.Balance90.TabIndex = 55
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Location = New System.Drawing.Point(660, 257)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPrint.TabIndex = 56
        Me.ButtonPrint.Text = "Print"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonExportText
        '
        Me.ButtonExportText.Location = New System.Drawing.Point(766, 257)
        Me.ButtonExportText.Name = "ButtonExportText"
        Me.ButtonExportText.Size = New System.Drawing.Size(100, 23)
        Me.ButtonExportText.TabIndex = 57
        Me.ButtonExportText.Text = "Export to Text"
        Me.ButtonExportText.UseVisualStyleBackColor = True
        '
        'ButtonExportExcel
        '
        Me.ButtonExportExcel.Location = New System.Drawing.Point(872, 257)
        Me.ButtonExportExcel.Name = "ButtonExportExcel"
        Me.ButtonExportExcel.Size = New System.Drawing.Size(100, 23)
        Me.ButtonExportExcel.TabIndex = 58
        Me.ButtonExportExcel.Text = "Export to Excel"
        Me.ButtonExportExcel.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Invoices)
        Me.TabControl1.Controls.Add(Me.Payments)
        Me.TabControl1.Controls.Add(Me.CallLog)
        Me.TabControl1.Controls.Add(Me.ActionRequired)
        Me.TabControl1.Controls.Add(Me.Items)
        Me.TabControl1.Location = New System.Drawing.Point(12, 290)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(960, 359)
        Me.TabControl1.TabIndex = 59
        '
        'Invoices
        '
        Me.Invoices.Controls.Add(Me.DataGridViewInvoice)
        Me.Invoices.Controls.Add(Me.BindingNavigator2)
        Me.Invoices.Location = New System.Drawing.Point(4, 22)
        Me.Invoices.Name = "Invoices"
        Me.Invoices.Padding = New System.Windows.Forms.Padding(3)
        Me.Invoices.Size = New System.Drawing.Size(952, 333)
        Me.Invoices.TabIndex = 0
        Me.Invoices.Text = "Invoices"
        Me.Invoices.UseVisualStyleBackColor = True
        '
        'Payments
        '
        Me.Payments.Controls.Add(Me.DataGridViewPayment)
        Me.Payments.Location = New System.Drawing.Point(4, 22)
        Me.Payments.Name = "Payments"
        Me.Payments.Padding = New System.Windows.Forms.Padding(3)
        Me.Payments.Size = New System.Drawing.Size(952, 333)
        Me.Payments.TabIndex = 1
        Me.Payments.Text = "Payments"
        Me.Payments.UseVisualStyleBackColor = True
        '
        'CallLog
        '
        Me.CallLog.Controls.Add(Me.DataGridViewCallLog)
        Me.CallLog.Controls.Add(Me.BindingNavigatorCallLog)
        Me.CallLog.Location = New System.Drawing.Point(4, 22)
        Me.CallLog.Name = "CallLog"
        Me.CallLog.Padding = New System.Windows.Forms.Padding(3)
        Me.CallLog.Size = New System.Drawing.Size(952, 333)
        Me.CallLog.TabIndex = 2
        Me.CallLog.Text = "Call Log"
        Me.CallLog.UseVisualStyleBackColor = True
        '
        'ActionRequired
        '
        Me.ActionRequired.Controls.Add(Me.DataGridViewAction)
        Me.ActionRequired.Location = New System.Drawing.Point(4, 22)
        Me.ActionRequired.Name = "ActionRequired"
        Me.ActionRequired.Padding = New System.Windows.Forms.Padding(3)
        Me.ActionRequired.Size = New System.Drawing.Size(952, 333)
        Me.ActionRequired.TabIndex = 3
        Me.ActionRequired.Text = "Action Required"
        Me.ActionRequired.UseVisualStyleBackColor = True
        '
        'Items
        '
        Me.Items.Controls.Add(Me.DataGridViewItems)
        Me.Items.Controls.Add(Me.BindingNavigatorItems)
        Me.Items.Location = New System.Drawing.Point(4, 22)
        Me.Items.Name = "Items"
        Me.Items.Padding = New System.Windows.Forms.Padding(3)
        Me.Items.Size = New System.Drawing.Size(952, 333)
        Me.Items.TabIndex = 4
        Me.Items.Text = "Items"
        Me.Items.UseVisualStyleBackColor = True
        '
        'DataGridViewInvoice
        '
        Me.DataGridViewInvoice.AutoGenerateColumns = False
        Me.DataGridViewInvoice.AllowUserToAddRows = False
        Me.DataGridViewInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceNumDataGridViewTextBoxColumn, Me.CustomerNumDataGridViewTextBoxColumn1, Me.InvoiceDateDataGridViewTextBoxColumn, Me.DueDateDataGridViewTextBoxColumn1, Me.TermsCodeDataGridViewTextBoxColumn, Me.SalesRepDataGridViewTextBoxColumn, Me.RemarksDataGridViewTextBoxColumn, Me.SubTotalDataGridViewTextBoxColumn, Me.SalestaxDataGridViewTextBoxColumn, Me.ShippingDataGridViewTextBoxColumn, Me.MiscDataGridViewTextBoxColumn, Me.DiscountDataGridViewTextBoxColumn, Me.GrandTotalDataGridViewTextBoxColumn, Me.ItemsDataGridViewTextBoxColumn, Me.PaidDataGridViewTextBoxColumn})
        Me.DataGridViewInvoice.DataSource = Me.BindingSourceInvoices
        Me.DataGridViewInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewInvoice.Location = New System.Drawing.Point(3, 28)
        Me.DataGridViewInvoice.Name = "DataGridViewInvoice"
        Me.DataGridViewInvoice.Size = New System.Drawing.Size(946, 302)
        Me.DataGridViewInvoice.TabIndex = 0
        '
        'InvoiceNumDataGridViewTextBoxColumn
        '
        Me.InvoiceNumDataGridViewTextBoxColumn.DataPropertyName = "InvoiceNum"
        Me.InvoiceNumDataGridViewTextBoxColumn.HeaderText = "InvoiceNum"
        Me.InvoiceNumDataGridViewTextBoxColumn.Name = "InvoiceNumDataGridViewTextBoxColumn"
        '
        'CustomerNumDataGridViewTextBoxColumn1
        '
        Me.CustomerNumDataGridViewTextBoxColumn1.DataPropertyName = "CustomerNum"
        Me.CustomerNumDataGridViewTextBoxColumn1.HeaderText = "CustomerNum"
        Me.CustomerNumDataGridViewTextBoxColumn1.Name = "CustomerNumDataGridViewTextBoxColumn1"
        '
        'InvoiceDateDataGridViewTextBoxColumn
        '
        Me.InvoiceDateDataGridViewTextBoxColumn.DataPropertyName = "InvoiceDate"
        Me.InvoiceDateDataGridViewTextBoxColumn.HeaderText = "InvoiceDate"
        Me.InvoiceDateDataGridViewTextBoxColumn.Name = "InvoiceDateDataGridViewTextBoxColumn"
        '
        'DueDateDataGridViewTextBoxColumn1
        '
        Me.DueDateDataGridViewTextBoxColumn1.DataPropertyName = "DueDate"
        Me.DueDateDataGridViewTextBoxColumn1.HeaderText = "DueDate"
        Me.DueDateDataGridViewTextBoxColumn1.Name = "DueDateDataGridViewTextBoxColumn1"
        '
        'TermsCodeDataGridViewTextBoxColumn
        '
        Me.TermsCodeDataGridViewTextBoxColumn.DataPropertyName = "TermsCode"
        Me.TermsCodeDataGridViewTextBoxColumn.HeaderText = "TermsCode"
        Me.TermsCodeDataGridViewTextBoxColumn.Name = "TermsCodeDataGridViewTextBoxColumn"
        '
        'SalesRepDataGridViewTextBoxColumn
        '
        Me.SalesRepDataGridViewTextBoxColumn.DataPropertyName = "SalesRep"
        Me.SalesRepDataGridViewTextBoxColumn.HeaderText = "SalesRep"
        Me.SalesRepDataGridViewTextBoxColumn.Name = "SalesRepDataGridViewTextBoxColumn"
        '
        'RemarksDataGridViewTextBoxColumn
        '
        Me.RemarksDataGridViewTextBoxColumn.DataPropertyName = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.HeaderText = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.Name = "RemarksDataGridViewTextBoxColumn"
        '
        'SubTotalDataGridViewTextBoxColumn
        '
        Me.SubTotalDataGridViewTextBoxColumn.DataPropertyName = "SubTotal"
        Me.SubTotalDataGridViewTextBoxColumn.HeaderText = "SubTotal"
        Me.SubTotalDataGridViewTextBoxColumn.Name = "SubTotalDataGridViewTextBoxColumn"
        '
        'SalestaxDataGridViewTextBoxColumn
        '
        Me.SalestaxDataGridViewTextBoxColumn.DataPropertyName = "Salestax"
        Me.SalestaxDataGridViewTextBoxColumn.HeaderText = "Salestax"
        Me.SalestaxDataGridViewTextBoxColumn.Name = "SalestaxDataGridViewTextBoxColumn"
        '
        'ShippingDataGridViewTextBoxColumn
        '
        Me.ShippingDataGridViewTextBoxColumn.DataPropertyName = "Shipping"
        Me.ShippingDataGridViewTextBoxColumn.HeaderText = "Shipping"
        Me.ShippingDataGridViewTextBoxColumn.Name = "ShippingDataGridViewTextBoxColumn"
        '
        'MiscDataGridViewTextBoxColumn
        '
        Me.MiscDataGridViewTextBoxColumn.DataPropertyName = "Misc"
        Me.MiscDataGridViewTextBoxColumn.HeaderText = "Misc"
        Me.MiscDataGridViewTextBoxColumn.Name = "MiscDataGridViewTextBoxColumn"
        '
        'DiscountDataGridViewTextBoxColumn
        '
        Me.DiscountDataGridViewTextBoxColumn.DataPropertyName = "Discount"
        Me.DiscountDataGridViewTextBoxColumn.HeaderText = "Discount"
        Me.DiscountDataGridViewTextBoxColumn.Name = "DiscountDataGridViewTextBoxColumn"
        '
        'GrandTotalDataGridViewTextBoxColumn
        '
        Me.GrandTotalDataGridViewTextBoxColumn.DataPropertyName = "GrandTotal"
        Me.GrandTotalDataGridViewTextBoxColumn.HeaderText = "GrandTotal"
        Me.GrandTotalDataGridViewTextBoxColumn.Name = "GrandTotalDataGridViewTextBoxColumn"
        '
        'ItemsDataGridViewTextBoxColumn
        '
        Me.ItemsDataGridViewTextBoxColumn.DataPropertyName = "Items"
        Me.ItemsDataGridViewTextBoxColumn.HeaderText = "Items"
        Me.ItemsDataGridViewTextBoxColumn.Name = "ItemsDataGridViewTextBoxColumn"
        '
        'PaidDataGridViewTextBoxColumn
        '
        Me.PaidDataGridViewTextBoxColumn.DataPropertyName = "Paid"
        Me.PaidDataGridViewTextBoxColumn.HeaderText = "Paid"
        Me.PaidDataGridViewTextBoxColumn.Name = "PaidDataGridViewTextBoxColumn"
        '
        'DataGridViewPayment
        '
        Me.DataGridViewPayment.AutoGenerateColumns = False
        Me.DataGridViewPayment.AllowUserToAddRows = False
        Me.DataGridViewPayment.AllowUserToDeleteRows = False
        Me.DataGridViewPayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentNumDataGridViewTextBoxColumn, Me.CustomerNumDataGridViewTextBoxColumn, Me.PaymentDateDataGridViewTextBoxColumn, Me.DueDateDataGridViewTextBoxColumn, Me.CheckNumDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn})
        Me.DataGridViewPayment.DataSource = Me.BindingSourcePayment
        Me.DataGridViewPayment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewPayment.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewPayment.Name = "DataGridViewPayment"
        Me.DataGridViewPayment.ReadOnly = True
        Me.DataGridViewPayment.Size = New System.Drawing.Size(946, 327)
        Me.DataGridViewPayment.TabIndex = 0
        '
        'PaymentNumDataGridViewTextBoxColumn
        '
        Me.PaymentNumDataGridViewTextBoxColumn.DataPropertyName = "PaymentNum"
        Me.PaymentNumDataGridViewTextBoxColumn.HeaderText = "PaymentNum"
        Me.PaymentNumDataGridViewTextBoxColumn.Name = "PaymentNumDataGridViewTextBoxColumn"
        '
        'CustomerNumDataGridViewTextBoxColumn
        '
        Me.CustomerNumDataGridViewTextBoxColumn.DataPropertyName = "CustomerNum"
        Me.CustomerNumDataGridViewTextBoxColumn.HeaderText = "CustomerNum"
        Me.CustomerNumDataGridViewTextBoxColumn.Name = "CustomerNumDataGridViewTextBoxColumn"
        '
        'PaymentDateDataGridViewTextBoxColumn
        '
        Me.PaymentDateDataGridViewTextBoxColumn.DataPropertyName = "PaymentDate"
        Me.PaymentDateDataGridViewTextBoxColumn.HeaderText = "PaymentDate"
        Me.PaymentDateDataGridViewTextBoxColumn.Name = "PaymentDateDataGridViewTextBoxColumn"
        '
        'DueDateDataGridViewTextBoxColumn
        '
        Me.DueDateDataGridViewTextBoxColumn.DataPropertyName = "DueDate"
        Me.DueDateDataGridViewTextBoxColumn.HeaderText = "DueDate"
        Me.DueDateDataGridViewTextBoxColumn.Name = "DueDateDataGridViewTextBoxColumn"
        '
        'CheckNumDataGridViewTextBoxColumn
        '
        Me.CheckNumDataGridViewTextBoxColumn.DataPropertyName = "CheckNum"
        Me.CheckNumDataGridViewTextBoxColumn.HeaderText = "CheckNum"
        Me.CheckNumDataGridViewTextBoxColumn.Name = "CheckNumDataGridViewTextBoxColumn"
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        '
        'DataGridViewCallLog
        '
        Me.DataGridViewCallLog.AllowUserToAddRows = False
        Me.DataGridViewCallLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewCallLog.DataSource = Me.BindingSourceCalllog
        Me.DataGridViewCallLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewCallLog.Location = New System.Drawing.Point(3, 28)
        Me.DataGridViewCallLog.Name = "DataGridViewCallLog"
        Me.DataGridViewCallLog.Size = New System.Drawing.Size(946, 302)
        Me.DataGridViewCallLog.TabIndex = 0
        '
        'DataGridViewAction
        '
        Me.DataGridViewAction.AllowUserToAddRows = False
        Me.DataGridViewAction.AllowUserToDeleteRows = False
        Me.DataGridViewAction.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAction.DataSource = Me.BindingSourceAction
        Me.DataGridViewAction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewAction.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewAction.Name = "DataGridViewAction"
        Me.DataGridViewAction.ReadOnly = True
        Me.DataGridViewAction.Size = New System.Drawing.Size(946, 327)
        Me.DataGridViewAction.TabIndex = 0
        '
        'DataGridViewItems
        '
        Me.DataGridViewItems.AllowUserToAddRows = False
        Me.DataGridViewItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewItems.DataSource = Me.BindingSourceItems
        Me.DataGridViewItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewItems.Location = New System.Drawing.Point(3, 28)
        Me.DataGridViewItems.Name = "DataGridViewItems"
        Me.DataGridViewItems.Size = New System.Drawing.Size(946, 302)
        Me.DataGridViewItems.TabIndex = 0
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.BindingNavigator2.BindingSource = Me.BindingSourceInvoices
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.ToolStripButtonView, Me.ToolStripButtonPay})
        Me.BindingNavigator2.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.Size = New System.Drawing.Size(946, 25)
        Me.BindingNavigator2.TabIndex = 1
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorMoveFirstItem1.Text = "First"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorMovePreviousItem1.Text = "Previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorMoveNextItem1.Text = "Next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorMoveLastItem1.Text = "Last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorAddNewItem1.Text = "Add"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        '
        'ToolStripButtonView
        '
        Me.ToolStripButtonView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonView.Name = "ToolStripButtonView"
        Me.ToolStripButtonView.Size = New System.Drawing.Size(40, 25)
        Me.ToolStripButtonView.Text = "View"
        '
        'ToolStripButtonPay
        '
        Me.ToolStripButtonPay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonPay.Name = "ToolStripButtonPay"
        Me.ToolStripButtonPay.Size = New System.Drawing.Size(40, 25)
        Me.ToolStripButtonPay.Text = "Pay"
        '
        'BindingNavigatorCallLog
        '
        Me.BindingNavigatorCallLog.BindingSource = Me.BindingSourceCalllog
        Me.BindingNavigatorCallLog.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigatorCallLog.Name = "BindingNavigatorCallLog"
        Me.BindingNavigatorCallLog.Size = New System.Drawing.Size(946, 25)
        Me.BindingNavigatorCallLog.TabIndex = 1
        '
        'BindingNavigatorItems
        '
        Me.BindingNavigatorItems.BindingSource = Me.BindingSourceItems
        Me.BindingNavigatorItems.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigatorItems.Name = "BindingNavigatorItems"
        Me.BindingNavigatorItems.Size = New System.Drawing.Size(946, 25)
        Me.BindingNavigatorItems.TabIndex = 1
        '
        'BindingSourceCompany
        '
        Me.BindingSourceCompany.DataMember = "Company"
        Me.BindingSourceCompany.DataSource = Me.DataSet
        '
        'BindingSourceCustomer
        '
        Me.BindingSourceCustomer.DataMember = "Customer"
        Me.BindingSourceCustomer.DataSource = Me.DataSet
        '
        'BindingSourceInvoices
        '
        Me.BindingSourceInvoices.DataMember = "Invoice"
        Me.BindingSourceInvoices.DataSource = Me.DataSet
        '
        'BindingSourcePayment
        '
        Me.BindingSourcePayment.DataMember = "Payment"
        Me.BindingSourcePayment.DataSource = Me.DataSet
        '
        'BindingSourceCalllog
        '
        Me.BindingSourceCalllog.DataMember = "CallLog"
        Me.BindingSourceCalllog.DataSource = Me.DataSet
        '
        'BindingSourceAction
        '
        Me.BindingSourceAction.DataMember = "ActionRequired"
        Me.BindingSourceAction.DataSource = Me.DataSet
        '
        'BindingSourceItems
        '
        Me.BindingSourceItems.DataMember = "Item"
        Me.BindingSourceItems.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DatabaseDataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OdbcConnection1
        '
        Me.OdbcConnection1.ConnectionString = "Driver=SQLite3;Database=Database.db"
        '
        'DataAdapterCompany
        '
        Me.DataAdapterCompany.DeleteCommand = Me.OdbcDeleteCommand1
        Me.DataAdapterCompany.InsertCommand = Me.OdbcInsertCommand1
        Me.DataAdapterCompany.SelectCommand = Me.OdbcSelectCommand1
        Me.DataAdapterCompany.UpdateCommand = Me.OdbcUpdateCommand1
        '
        'OdbcSelectCommand1
        '
        Me.OdbcSelectCommand1.CommandText = "SELECT CompanyNum, Name FROM Company"
        Me.OdbcSelectCommand1.Connection = Me.OdbcConnection1
        '
        'OdbcInsertCommand1
        '
        Me.OdbcInsertCommand1.CommandText = "INSERT INTO Company (Name) VALUES (?)"
        Me.OdbcInsertCommand1.Connection = Me.OdbcConnection1
        Me.OdbcInsertCommand1.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Name", System.Data.Odbc.OdbcType.NVarChar, 0, "Name")})
        '
        'OdbcUpdateCommand1
        '
        Me.OdbcUpdateCommand1.CommandText = "UPDATE Company SET Name = ? WHERE CompanyNum = ?"
        Me.OdbcUpdateCommand1.Connection = Me.OdbcConnection1
        Me.OdbcUpdateCommand1.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Name", System.Data.Odbc.OdbcType.NVarChar, 0, "Name"), New System.Data.Odbc.OdbcParameter("Original_CompanyNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompanyNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OdbcDeleteCommand1
        '
        Me.OdbcDeleteCommand1.CommandText = "DELETE FROM Company WHERE CompanyNum = ?"
        Me.OdbcDeleteCommand1.Connection = Me.OdbcConnection1
        Me.OdbcDeleteCommand1.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Original_CompanyNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompanyNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DataAdapterCustomer
        '
        Me.DataAdapterCustomer.DeleteCommand = Me.OdbcDeleteCommand2
        Me.DataAdapterCustomer.InsertCommand = Me.OdbcInsertCommand2
        Me.DataAdapterCustomer.SelectCommand = Me.OdbcSelectCommand2
        Me.DataAdapterCustomer.UpdateCommand = Me.OdbcUpdateCommand2
        '
        'OdbcSelectCommand2
        '
        Me.OdbcSelectCommand2.CommandText = "SELECT CustomerNum, CompanyNum, Name, Address1, Address2, City, State, PostalCodeZip, Country, Contact, GroupCode, CreditLimit, Hold, TermsCode, Phone, Fax, Email, WebAddress, Status FROM Customer WHERE CompanyNum = ?"
        Me.OdbcSelectCommand2.Connection = Me.OdbcConnection1
        Me.OdbcSelectCommand2.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CompanyNum", System.Data.Odbc.OdbcType.Int, 0, "CompanyNum")})
        '
        'OdbcInsertCommand2
        '
        Me.OdbcInsertCommand2.CommandText = "INSERT INTO Customer (CompanyNum, Name, Address1, Address2, City, State, PostalCodeZip, Country, Contact, GroupCode, CreditLimit, Hold, TermsCode, Phone, Fax, Email, WebAddress, Status) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OdbcInsertCommand2.Connection = Me.OdbcConnection1
        Me.OdbcInsertCommand2.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CompanyNum", System.Data.Odbc.OdbcType.Int, 0, "CompanyNum"), New System.Data.Odbc.OdbcParameter("Name", System.Data.Odbc.OdbcType.NVarChar, 0, "Name"), New System.Data.Odbc.OdbcParameter("Address1", System.Data.Odbc.OdbcType.NVarChar, 0, "Address1"), New System.Data.Odbc.OdbcParameter("Address2", System.Data.Odbc.OdbcType.NVarChar, 0, "Address2"), New System.Data.Odbc.OdbcParameter("City", System.Data.Odbc.OdbcType.NVarChar, 0, "City"), New System.Data.Odbc.OdbcParameter("State", System.Data.Odbc.OdbcType.NVarChar, 0, "State"), New System.Data.Odbc.OdbcParameter("PostalCodeZip", System.Data.Odbc.OdbcType.NVarChar, 0, "PostalCodeZip"), New System.Data.Odbc.OdbcParameter("Country", System.Data.Odbc.OdbcType.NVarChar, 0, "Country"), New System.Data.Odbc.OdbcParameter("Contact", System.Data.Odbc.OdbcType.NVarChar, 0, "Contact"), New System.Data.Odbc.OdbcParameter("GroupCode", System.Data.Odbc.OdbcType.NVarChar, 0, "GroupCode"), New System.Data.Odbc.OdbcParameter("CreditLimit", System.Data.Odbc.OdbcType.Int, 0, "CreditLimit"), New System.Data.Odbc.OdbcParameter("Hold", System.Data.Odbc.OdbcType.NVarChar, 0, "Hold"), New System.Data.Odbc.OdbcParameter("TermsCode", System.Data.Odbc.OdbcType.NVarChar, 0, "TermsCode"), New System.Data.Odbc.OdbcParameter("Phone", System.Data.Odbc.OdbcType.NVarChar, 0, "Phone"), New System.Data.Odbc.OdbcParameter("Fax", System.Data.Odbc.OdbcType.NVarChar, 0, "Fax"), New System.Data.Odbc.OdbcParameter("Email", System.Data.Odbc.OdbcType.NVarChar, 0, "Email"), New System.Data.Odbc.OdbcParameter("WebAddress", System.Data.Odbc.OdbcType.NVarChar, 0, "WebAddress"), New System.Data.Odbc.OdbcParameter("Status", System.Data.Odbc.OdbcType.Int, 0, "Status")})
        '
        'OdbcUpdateCommand2
        '
        Me.OdbcUpdateCommand2.CommandText = "UPDATE Customer SET CompanyNum = ?, Name = ?, Address1 = ?, Address2 = ?, City = ?, State = ?, PostalCodeZip = ?, Country = ?, Contact = ?, GroupCode = ?, CreditLimit = ?, Hold = ?, TermsCode = ?, Phone = ?, Fax = ?, Email = ?, WebAddress = ?, Status = ? WHERE CustomerNum = ?"
        Me.OdbcUpdateCommand2.Connection = Me.OdbcConnection1
        Me.OdbcUpdateCommand2.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CompanyNum", System.Data.Odbc.OdbcType.Int, 0, "CompanyNum"), New System.Data.Odbc.OdbcParameter("Name", System.Data.Odbc.OdbcType.NVarChar, 0, "Name"), New System.Data.Odbc.OdbcParameter("Address1", System.Data.Odbc.OdbcType.NVarChar, 0, "Address1"), New System.Data.Odbc.OdbcParameter("Address2", System.Data.Odbc.OdbcType.NVarChar, 0, "Address2"), New System.Data.Odbc.OdbcParameter("City", System.Data.Odbc.OdbcType.NVarChar, 0, "City"), New System.Data.Odbc.OdbcParameter("State", System.Data.Odbc.OdbcType.NVarChar, 0, "State"), New System.Data.Odbc.OdbcParameter("PostalCodeZip", System.Data.Odbc.OdbcType.NVarChar, 0, "PostalCodeZip"), New System.Data.Odbc.OdbcParameter("Country", System.Data.Odbc.OdbcType.NVarChar, 0, "Country"), New System.Data.Odbc.OdbcParameter("Contact", System.Data.Odbc.OdbcType.NVarChar, 0, "Contact"), New System.Data.Odbc.OdbcParameter("GroupCode", System.Data.Odbc.OdbcType.NVarChar, 0, "GroupCode"), New System.Data.Odbc.OdbcParameter("CreditLimit", System.Data.Odbc.OdbcType.Int, 0, "CreditLimit"), New System.Data.Odbc.OdbcParameter("Hold", System.Data.Odbc.OdbcType.NVarChar, 0, "Hold"), New System.Data.Odbc.OdbcParameter("TermsCode", System.Data.Odbc.OdbcType.NVarChar, 0, "TermsCode"), New System.Data.Odbc.OdbcParameter("Phone", System.Data.Odbc.OdbcType.NVarChar, 0, "Phone"), New System.Data.Odbc.OdbcParameter("Fax", System.Data.Odbc.OdbcType.NVarChar, 0, "Fax"), New System.Data.Odbc.OdbcParameter("Email", System.Data.Odbc.OdbcType.NVarChar, 0, "Email"), New System.Data.Odbc.OdbcParameter("WebAddress", System.Data.Odbc.OdbcType.NVarChar, 0, "WebAddress"), New System.Data.Odbc.OdbcParameter("Status", System.Data.Odbc.OdbcType.Int, 0, "Status"), New System.Data.Odbc.OdbcParameter("Original_CustomerNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CustomerNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OdbcDeleteCommand2
        '
        Me.OdbcDeleteCommand2.CommandText = "DELETE FROM Customer WHERE CustomerNum = ?"
        Me.OdbcDeleteCommand2.Connection = Me.OdbcConnection1
        Me.OdbcDeleteCommand2.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Original_CustomerNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CustomerNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DataAdapterPayment
        '
        Me.DataAdapterPayment.DeleteCommand = Me.OdbcDeleteCommand3
        Me.DataAdapterPayment.InsertCommand = Me.OdbcInsertCommand3
        Me.DataAdapterPayment.SelectCommand = Me.OdbcSelectCommand3
        Me.DataAdapterPayment.UpdateCommand = Me.OdbcUpdateCommand3
        '
        'OdbcSelectCommand3
        '
        Me.OdbcSelectCommand3.CommandText = "SELECT PaymentNum, PaymentDate, DueDate, CheckNum, Amount, CustomerNum FROM Payment WHERE CustomerNum = ?"
        Me.OdbcSelectCommand3.Connection = Me.OdbcConnection1
        Me.OdbcSelectCommand3.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum")})
        '
        'OdbcInsertCommand3
        '
        Me.OdbcInsertCommand3.CommandText = "INSERT INTO Payment (PaymentDate, DueDate, CheckNum, Amount, CustomerNum) VALUES (?, ?, ?, ?, ?)"
        Me.OdbcInsertCommand3.Connection = Me.OdbcConnection1
        Me.OdbcInsertCommand3.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("PaymentDate", System.Data.Odbc.OdbcType.DateTime, 0, "PaymentDate"), New System.Data.Odbc.OdbcParameter("DueDate", System.Data.Odbc.OdbcType.DateTime, 0, "DueDate"), New System.Data.Odbc.OdbcParameter("CheckNum", System.Data.Odbc.OdbcType.NVarChar, 0, "CheckNum"), New System.Data.Odbc.OdbcParameter("Amount", System.Data.Odbc.OdbcType.Int, 0, "Amount"), New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum")})
        '
        'OdbcUpdateCommand3
        '
        Me.OdbcUpdateCommand3.CommandText = "UPDATE Payment SET PaymentDate = ?, DueDate = ?, CheckNum = ?, Amount = ?, CustomerNum = ? WHERE PaymentNum = ?"
        Me.OdbcUpdateCommand3.Connection = Me.OdbcConnection1
        Me.OdbcUpdateCommand3.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("PaymentDate", System.Data.Odbc.OdbcType.DateTime, 0, "PaymentDate"), New System.Data.Odbc.OdbcParameter("DueDate", System.Data.Odbc.OdbcType.DateTime, 0, "DueDate"), New System.Data.Odbc.OdbcParameter("CheckNum", System.Data.Odbc.OdbcType.NVarChar, 0, "CheckNum"), New System.Data.Odbc.OdbcParameter("Amount", System.Data.Odbc.OdbcType.Int, 0, "Amount"), New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum"), New System.Data.Odbc.OdbcParameter("Original_PaymentNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PaymentNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OdbcDeleteCommand3
        '
        Me.OdbcDeleteCommand3.CommandText = "DELETE FROM Payment WHERE PaymentNum = ?"
        Me.OdbcDeleteCommand3.Connection = Me.OdbcConnection1
        Me.OdbcDeleteCommand3.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Original_PaymentNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PaymentNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DataAdapterInvoice
        '
        Me.DataAdapterInvoice.DeleteCommand = Me.OdbcDeleteCommand4
        Me.DataAdapterInvoice.InsertCommand = Me.OdbcInsertCommand4
        Me.DataAdapterInvoice.SelectCommand = Me.OdbcSelectCommand4
        Me.DataAdapterInvoice.UpdateCommand = Me.OdbcUpdateCommand4
        '
        'OdbcSelectCommand4
        '
        Me.OdbcSelectCommand4.CommandText = "SELECT InvoiceNum, CustomerNum, InvoiceDate, DueDate, TermsCode, SalesRep, Remarks, SubTotal, Salestax, Shipping, Misc, Discount, GrandTotal, Items, Paid FROM Invoice WHERE CustomerNum = ?"
        Me.OdbcSelectCommand4.Connection = Me.OdbcConnection1
        Me.OdbcSelectCommand4.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum")})
        '
        'OdbcInsertCommand4
        '
        Me.OdbcInsertCommand4.CommandText = "INSERT INTO Invoice (CustomerNum, InvoiceDate, DueDate, TermsCode, SalesRep, Remarks, SubTotal, Salestax, Shipping, Misc, Discount, GrandTotal, Items, Paid) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OdbcInsertCommand4.Connection = Me.OdbcConnection1
        Me.OdbcInsertCommand4.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum"), New System.Data.Odbc.OdbcParameter("InvoiceDate", System.Data.Odbc.OdbcType.DateTime, 0, "InvoiceDate"), New System.Data.Odbc.OdbcParameter("DueDate", System.Data.Odbc.OdbcType.DateTime, 0, "DueDate"), New System.Data.Odbc.OdbcParameter("TermsCode", System.Data.Odbc.OdbcType.NVarChar, 0, "TermsCode"), New System.Data.Odbc.OdbcParameter("SalesRep", System.Data.Odbc.OdbcType.NVarChar, 0, "SalesRep"), New System.Data.Odbc.OdbcParameter("Remarks", System.Data.Odbc.OdbcType.NVarChar, 0, "Remarks"), New System.Data.Odbc.OdbcParameter("SubTotal", System.Data.Odbc.OdbcType.Int, 0, "SubTotal"), New System.Data.Odbc.OdbcParameter("Salestax", System.Data.Odbc.OdbcType.Int, 0, "Salestax"), New System.Data.Odbc.OdbcParameter("Shipping", System.Data.Odbc.OdbcType.Int, 0, "Shipping"), New System.Data.Odbc.OdbcParameter("Misc", System.Data.Odbc.OdbcType.Int, 0, "Misc"), New System.Data.Odbc.OdbcParameter("Discount", System.Data.Odbc.OdbcType.Int, 0, "Discount"), New System.Data.Odbc.OdbcParameter("GrandTotal", System.Data.Odbc.OdbcType.Int, 0, "GrandTotal"), New System.Data.Odbc.OdbcParameter("Items", System.Data.Odbc.OdbcType.NVarChar, 0, "Items"), New System.Data.Odbc.OdbcParameter("Paid", System.Data.Odbc.OdbcType.NVarChar, 0, "Paid")})
        '
        'OdbcUpdateCommand4
        '
        Me.OdbcUpdateCommand4.CommandText = "UPDATE Invoice SET CustomerNum = ?, InvoiceDate = ?, DueDate = ?, TermsCode = ?, SalesRep = ?, Remarks = ?, SubTotal = ?, Salestax = ?, Shipping = ?, Misc = ?, Discount = ?, GrandTotal = ?, Items = ?, Paid = ? WHERE InvoiceNum = ?"
        Me.OdbcUpdateCommand4.Connection = Me.OdbcConnection1
        Me.OdbcUpdateCommand4.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum"), New System.Data.Odbc.OdbcParameter("InvoiceDate", System.Data.Odbc.OdbcType.DateTime, 0, "InvoiceDate"), New System.Data.Odbc.OdbcParameter("DueDate", System.Data.Odbc.OdbcType.DateTime, 0, "DueDate"), New System.Data.Odbc.OdbcParameter("TermsCode", System.Data.Odbc.OdbcType.NVarChar, 0, "TermsCode"), New System.Data.Odbc.OdbcParameter("SalesRep", System.Data.Odbc.OdbcType.NVarChar, 0, "SalesRep"), New System.Data.Odbc.OdbcParameter("Remarks", System.Data.Odbc.OdbcType.NVarChar, 0, "Remarks"), New System.Data.Odbc.OdbcParameter("SubTotal", System.Data.Odbc.OdbcType.Int, 0, "SubTotal"), New System.Data.Odbc.OdbcParameter("Salestax", System.Data.Odbc.OdbcType.Int, 0, "Salestax"), New System.Data.Odbc.OdbcParameter("Shipping", System.Data.Odbc.OdbcType.Int, 0, "Shipping"), New System.Data.Odbc.OdbcParameter("Misc", System.Data.Odbc.OdbcType.Int, 0, "Misc"), New System.Data.Odbc.OdbcParameter("Discount", System.Data.Odbc.OdbcType.Int, 0, "Discount"), New System.Data.Odbc.OdbcParameter("GrandTotal", System.Data.Odbc.OdbcType.Int, 0, "GrandTotal"), New System.Data.Odbc.OdbcParameter("Items", System.Data.Odbc.OdbcType.NVarChar, 0, "Items"), New System.Data.Odbc.OdbcParameter("Paid", System.Data.Odbc.OdbcType.NVarChar, 0, "Paid"), New System.Data.Odbc.OdbcParameter("Original_InvoiceNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InvoiceNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OdbcDeleteCommand4
        '
        Me.OdbcDeleteCommand4.CommandText = "DELETE FROM Invoice WHERE InvoiceNum = ?"
        Me.OdbcDeleteCommand4.Connection = Me.OdbcConnection1
        Me.OdbcDeleteCommand4.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Original_InvoiceNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InvoiceNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DataAdapterCallLog
        '
        Me.DataAdapterCallLog.DeleteCommand = Me.OdbcDeleteCommand5
        Me.DataAdapterCallLog.InsertCommand = Me.OdbcInsertCommand5
        Me.DataAdapterCallLog.SelectCommand = Me.OdbcSelectCommand5
        Me.DataAdapterCallLog.UpdateCommand = Me.OdbcUpdateCommand5
        '
        'OdbcSelectCommand5
        '
        Me.OdbcSelectCommand5.CommandText = "SELECT CallNum, CustomerNum, Caller, Date, Time, Remarks FROM CallLog WHERE CustomerNum = ?"
        Me.OdbcSelectCommand5.Connection = Me.OdbcConnection1
        Me.OdbcSelectCommand5.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum")})
        '
        'OdbcInsertCommand5
        '
        Me.OdbcInsertCommand5.CommandText = "INSERT INTO CallLog (CustomerNum, Caller, Date, Time, Remarks) VALUES (?, ?, ?, ?, ?)"
        Me.OdbcInsertCommand5.Connection = Me.OdbcConnection1
        Me.OdbcInsertCommand5.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum"), New System.Data.Odbc.OdbcParameter("Caller", System.Data.Odbc.OdbcType.NVarChar, 0, "Caller"), New System.Data.Odbc.OdbcParameter("Date", System.Data.Odbc.OdbcType.DateTime, 0, "Date"), New System.Data.Odbc.OdbcParameter("Time", System.Data.Odbc.OdbcType.NVarChar, 0, "Time"), New System.Data.Odbc.OdbcParameter("Remarks", System.Data.Odbc.OdbcType.NVarChar, 0, "Remarks")})
        '
        'OdbcUpdateCommand5
        '
        Me.OdbcUpdateCommand5.CommandText = "UPDATE CallLog SET CustomerNum = ?, Caller = ?, Date = ?, Time = ?, Remarks = ? WHERE CallNum = ?"
        Me.OdbcUpdateCommand5.Connection = Me.OdbcConnection1
        Me.OdbcUpdateCommand5.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum"), New System.Data.Odbc.OdbcParameter("Caller", System.Data.Odbc.OdbcType.NVarChar, 0, "Caller"), New System.Data.Odbc.OdbcParameter("Date", System.Data.Odbc.OdbcType.DateTime, 0, "Date"), New System.Data.Odbc.OdbcParameter("Time", System.Data.Odbc.OdbcType.NVarChar, 0, "Time"), New System.Data.Odbc.OdbcParameter("Remarks", System.Data.Odbc.OdbcType.NVarChar, 0, "Remarks"), New System.Data.Odbc.OdbcParameter("Original_CallNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CallNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OdbcDeleteCommand5
        '
        Me.OdbcDeleteCommand5.CommandText = "DELETE FROM CallLog WHERE CallNum = ?"
        Me.OdbcDeleteCommand5.Connection = Me.OdbcConnection1
        Me.OdbcDeleteCommand5.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Original_CallNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CallNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DataAdapterActionRequired
        '
        Me.DataAdapterActionRequired.DeleteCommand = Me.OdbcDeleteCommand6
        Me.DataAdapterActionRequired.InsertCommand = Me.OdbcInsertCommand6
        Me.DataAdapterActionRequired.SelectCommand = Me.OdbcSelectCommand6
        Me.DataAdapterActionRequired.UpdateCommand = Me.OdbcUpdateCommand6
        '
        'OdbcSelectCommand6
        '
        Me.OdbcSelectCommand6.CommandText = "SELECT ActionNum, CustomerNum, Type, EntryDate, EntryTime FROM ActionRequired"
        Me.OdbcSelectCommand6.Connection = Me.OdbcConnection1
        '
        'OdbcInsertCommand6
        '
        Me.OdbcInsertCommand6.CommandText = "INSERT INTO ActionRequired (CustomerNum, Type, EntryDate, EntryTime) VALUES (?, ?, ?, ?)"
        Me.OdbcInsertCommand6.Connection = Me.OdbcConnection1
        Me.OdbcInsertCommand6.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum"), New System.Data.Odbc.OdbcParameter("Type", System.Data.Odbc.OdbcType.NVarChar, 0, "Type"), New System.Data.Odbc.OdbcParameter("EntryDate", System.Data.Odbc.OdbcType.DateTime, 0, "EntryDate"), New System.Data.Odbc.OdbcParameter("EntryTime", System.Data.Odbc.OdbcType.NVarChar, 0, "EntryTime")})
        '
        'OdbcUpdateCommand6
        '
        Me.OdbcUpdateCommand6.CommandText = "UPDATE ActionRequired SET CustomerNum = ?, Type = ?, EntryDate = ?, EntryTime = ? WHERE ActionNum = ?"
        Me.OdbcUpdateCommand6.Connection = Me.OdbcConnection1
        Me.OdbcUpdateCommand6.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("CustomerNum", System.Data.Odbc.OdbcType.Int, 0, "CustomerNum"), New System.Data.Odbc.OdbcParameter("Type", System.Data.Odbc.OdbcType.NVarChar, 0, "Type"), New System.Data.Odbc.OdbcParameter("EntryDate", System.Data.Odbc.OdbcType.DateTime, 0, "EntryDate"), New System.Data.Odbc.OdbcParameter("EntryTime", System.Data.Odbc.OdbcType.NVarChar, 0, "EntryTime"), New System.Data.Odbc.OdbcParameter("Original_ActionNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ActionNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OdbcDeleteCommand6
        '
        Me.OdbcDeleteCommand6.CommandText = "DELETE FROM ActionRequired WHERE ActionNum = ?"
        Me.OdbcDeleteCommand6.Connection = Me.OdbcConnection1
        Me.OdbcDeleteCommand6.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Original_ActionNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ActionNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DataAdapterItem
        '
        Me.DataAdapterItem.DeleteCommand = Me.OdbcDeleteCommand7
        Me.DataAdapterItem.InsertCommand = Me.OdbcInsertCommand7
        Me.DataAdapterItem.SelectCommand = Me.OdbcSelectCommand7
        Me.DataAdapterItem.UpdateCommand = Me.OdbcUpdateCommand7
        '
        'OdbcSelectCommand7
        '
        Me.OdbcSelectCommand7.CommandText = "SELECT ItemNum, Description, Quantity, Cost, Price FROM Item"
        Me.OdbcSelectCommand7.Connection = Me.OdbcConnection1
        '
        'OdbcInsertCommand7
        '
        Me.OdbcInsertCommand7.CommandText = "INSERT INTO Item (Description, Quantity, Cost, Price) VALUES (?, ?, ?, ?)"
        Me.OdbcInsertCommand7.Connection = Me.OdbcConnection1
        Me.OdbcInsertCommand7.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Description", System.Data.Odbc.OdbcType.NVarChar, 0, "Description"), New System.Data.Odbc.OdbcParameter("Quantity", System.Data.Odbc.OdbcType.Int, 0, "Quantity"), New System.Data.Odbc.OdbcParameter("Cost", System.Data.Odbc.OdbcType.Int, 0, "Cost"), New System.Data.Odbc.OdbcParameter("Price", System.Data.Odbc.OdbcType.Int, 0, "Price")})
        '
        'OdbcUpdateCommand7
        '
        Me.OdbcUpdateCommand7.CommandText = "UPDATE Item SET Description = ?, Quantity = ?, Cost = ?, Price = ? WHERE ItemNum = ?"
        Me.OdbcUpdateCommand7.Connection = Me.OdbcConnection1
        Me.OdbcUpdateCommand7.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Description", System.Data.Odbc.OdbcType.NVarChar, 0, "Description"), New System.Data.Odbc.OdbcParameter("Quantity", System.Data.Odbc.OdbcType.Int, 0, "Quantity"), New System.Data.Odbc.OdbcParameter("Cost", System.Data.Odbc.OdbcType.Int, 0, "Cost"), New System.Data.Odbc.OdbcParameter("Price", System.Data.Odbc.OdbcType.Int, 0, "Price"), New System.Data.Odbc.OdbcParameter("Original_ItemNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ItemNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OdbcDeleteCommand7
        '
        Me.OdbcDeleteCommand7.CommandText = "DELETE FROM Item WHERE ItemNum = ?"
        Me.OdbcDeleteCommand7.Connection = Me.OdbcConnection1
        Me.OdbcDeleteCommand7.Parameters.AddRange(New System.Data.Odbc.OdbcParameter() {New System.Data.Odbc.OdbcParameter("Original_ItemNum", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ItemNum", System.Data.DataRowVersion.Original, Nothing)})
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonExportExcel)
        Me.Controls.Add(Me.ButtonExportText)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Balance90)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Balance60)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Balance30)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Balance)
        Me.Controls.Add(Me.Button2Update)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TermsCode)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Country)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Zip)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Hold)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CreditLimit)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Group)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Address2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Web)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Email)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Address1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Fax)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Contact)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CustomerName)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonAbout)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonUpdate)
        Me.Controls.Add(Me.AddCust)
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.ComboBoxCustomer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AddCom)
        Me.Controls.Add(Me.ButtonSet)
        Me.Controls.Add(Me.ComboBoxCompany)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Main"
        Me.Text = "Debt Collection Manager"
        CType(Me.BindingSourceCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourcePayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewCallLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorCallLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceCalllog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        Me.BindingNavigatorCallLog.ResumeLayout(False)
        Me.BindingNavigatorCallLog.PerformLayout()
        Me.BindingNavigatorItems.ResumeLayout(False)
        Me.BindingNavigatorItems.PerformLayout()
        Me.Invoices.ResumeLayout(False)
        Me.Invoices.PerformLayout()
        Me.Payments.ResumeLayout(False)
        Me.CallLog.ResumeLayout(False)
        Me.CallLog.PerformLayout()
        Me.ActionRequired.ResumeLayout(False)
        Me.Items.ResumeLayout(False)
        Me.Items.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Country As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Address2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Address1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CustomerName As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Status As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Web As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Fax As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Phone As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Group As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CreditLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Contact As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label

    Friend WithEvents ButtonAbout As System.Windows.Forms.Button
    Friend WithEvents Button2Update As System.Windows.Forms.Button
    Friend WithEvents PaymentNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator2 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TermsCode As System.Windows.Forms.ComboBox
    Friend WithEvents Hold As System.Windows.Forms.ComboBox
    Friend WithEvents InvoiceNumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TermsCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesRepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemarksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalestaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShippingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiscDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrandTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonSet As System.Windows.Forms.Button
    Friend WithEvents AddCom As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents AddCust As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonExportText As System.Windows.Forms.Button
    Friend WithEvents ButtonExportExcel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Invoices As System.Windows.Forms.TabPage
    Friend WithEvents Payments As System.Windows.Forms.TabPage
    Friend WithEvents Items As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewPayment As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCallLog As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewAction As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewItems As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCallLog As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorItems As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingSourceCompany As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceCustomer As System.Windows.Forms.BindingSource
    Friend WithEvents OdbcConnection1 As System.Data.Odbc.OdbcConnection
    Friend WithEvents OdbcSelectCommand1 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcInsertCommand1 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcUpdateCommand1 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcDeleteCommand1 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcSelectCommand2 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcInsertCommand2 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcUpdateCommand2 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcDeleteCommand2 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcSelectCommand3 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcInsertCommand3 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcUpdateCommand3 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcDeleteCommand3 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcSelectCommand4 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcInsertCommand4 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcUpdateCommand4 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcDeleteCommand4 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcSelectCommand5 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcInsertCommand5 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcUpdateCommand5 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcDeleteCommand5 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcSelectCommand6 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcInsertCommand6 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcUpdateCommand6 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcDeleteCommand6 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcSelectCommand7 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcInsertCommand7 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcUpdateCommand7 As System.Data.Odbc.OdbcCommand
    Friend WithEvents OdbcDeleteCommand7 As System.Data.Odbc.OdbcCommand
End Class
