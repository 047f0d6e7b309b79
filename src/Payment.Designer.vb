Partial Class Payment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label119 As System.Windows.Forms.Label
        Dim Label120 As System.Windows.Forms.Label
        Dim Label81 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label94 As System.Windows.Forms.Label
        Dim Label95 As System.Windows.Forms.Label
        Dim Label96 As System.Windows.Forms.Label
        Dim Label97 As System.Windows.Forms.Label
        Dim Label98 As System.Windows.Forms.Label
        Dim Label99 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label
        Dim Label66 As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim Label68 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim Label73 As System.Windows.Forms.Label
        Dim Label74 As System.Windows.Forms.Label
        Dim Label75 As System.Windows.Forms.Label
        Dim Label76 As System.Windows.Forms.Label
        Dim Label77 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label179 As System.Windows.Forms.Label
        Dim Label180 As System.Windows.Forms.Label
        Dim Label181 As System.Windows.Forms.Label
        Dim Label182 As System.Windows.Forms.Label
        Dim Label183 As System.Windows.Forms.Label
        Dim Label184 As System.Windows.Forms.Label
        Dim Label185 As System.Windows.Forms.Label
        Dim Label186 As System.Windows.Forms.Label
        Dim Label187 As System.Windows.Forms.Label
        Dim Label188 As System.Windows.Forms.Label
        Dim Label189 As System.Windows.Forms.Label
        Dim Label190 As System.Windows.Forms.Label
        Dim Label191 As System.Windows.Forms.Label
        Dim Label192 As System.Windows.Forms.Label
        Dim Label193 As System.Windows.Forms.Label
        Dim Label194 As System.Windows.Forms.Label
        Dim Label195 As System.Windows.Forms.Label
        Dim Label196 As System.Windows.Forms.Label
        Dim Label197 As System.Windows.Forms.Label
        Dim Label198 As System.Windows.Forms.Label
        Dim Label199 As System.Windows.Forms.Label
        Dim Label200 As System.Windows.Forms.Label
        Dim Label201 As System.Windows.Forms.Label
        Dim Label202 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Payment))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdPost = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_WarehouseCode = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.BillingTab = New System.Windows.Forms.TabPage()
        Me.C_cbalanceTextBox = New System.Windows.Forms.TextBox()
        Me.C_pbalanceTextBox = New System.Windows.Forms.TextBox()
        Me.C_balanceTextBox = New System.Windows.Forms.TextBox()
        Me.C_holddaysTextBox = New System.Windows.Forms.TextBox()
        Me.C_crdlimitTextBox = New System.Windows.Forms.TextBox()
        Me.C_lockalertCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_autoalertCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_crdalertCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_prtstateCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_taxitemCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_salestaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_termsComboBox = New System.Windows.Forms.ComboBox()
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.C_noteTextBox = New System.Windows.Forms.TextBox()
        Me.C_classTextBox = New System.Windows.Forms.TextBox()
        Me.C_mobilephoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_locfaxphoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_tolphoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_locphoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_contactTextBox = New System.Windows.Forms.TextBox()
        Me.C_stateTextBox = New System.Windows.Forms.TextBox()
        Me.C_zipTextBox = New System.Windows.Forms.TextBox()
        Me.C_cityTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.C_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.C_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.C_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteupdatedTextbox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.BillingDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_locphone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_lstsyncTextBox = New System.Windows.Forms.TextBox()
        Me.C_selnameTextBox = New System.Windows.Forms.TextBox()
        Me.PaymentTab = New System.Windows.Forms.TabPage()
        Me.InvoiceDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.m_WriteOffNotice2 = New System.Windows.Forms.Label()
        Me.m_CashDiscStatus = New System.Windows.Forms.Label()
        Me.m_WriteOffNotice = New System.Windows.Forms.Label()
        Me.m_BillcBalance = New System.Windows.Forms.TextBox()
        Me.m_BillpBalance = New System.Windows.Forms.TextBox()
        Me.m_BillBalance = New System.Windows.Forms.TextBox()
        Me.m_Pay6250CheckBox = New System.Windows.Forms.CheckBox()
        Me.m_PayAmtDiscount = New System.Windows.Forms.TextBox()
        Me.m_PayAmtApply = New System.Windows.Forms.TextBox()
        Me.m_PayOpenBal = New System.Windows.Forms.TextBox()
        Me.CashCmdDone = New System.Windows.Forms.Button()
        Me.C_DistdtepaidTextBox = New System.Windows.Forms.TextBox()
        ' For Mono: its AddNew makes the new distribution current, as Windows does.
        Me.DistributionBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.C_DistrefnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistcustnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistcashidTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.m_PayColAmt = New System.Windows.Forms.TextBox()
        Me.C_DistdiscamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistamtpaidTextBox = New System.Windows.Forms.TextBox()
        Me.m_PayInvBalance = New System.Windows.Forms.TextBox()
        Me.m_PayDiscBal = New System.Windows.Forms.TextBox()
        Me.m_Payibal = New System.Windows.Forms.TextBox()
        Me.m_PayTerms = New System.Windows.Forms.TextBox()
        Me.m_PayInvNo = New System.Windows.Forms.TextBox()
        Me.CashCmdCancel = New System.Windows.Forms.Button()
        Me.CashCmdApply = New System.Windows.Forms.Button()
        Me.CashC_openbalTextBox = New System.Windows.Forms.TextBox()
        ' For Mono: its AddNew makes the new payment current, as Windows does.
        Me.PaymentBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.CmdNewBatch = New System.Windows.Forms.Button()
        Me.CmdSchCrdCard = New System.Windows.Forms.Button()
        Me.CashC_cardexpdteTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_batchTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cardvcodeTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cardnumberTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cardnameTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_useridTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_arcodeTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_noteTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CashC_amtpaidTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_dtepaidDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CashC_refnoTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cashidTextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.CashC_dtepaidTextBox = New System.Windows.Forms.TextBox()
        Me.HistoryC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_DistinvnoTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.TermsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.m_TypeIDFilterPhone = New System.Windows.Forms.TextBox()
        Me.LoadDataThread1 = New LoadDataThread(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Label119 = New System.Windows.Forms.Label()
        Label120 = New System.Windows.Forms.Label()
        Label81 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label94 = New System.Windows.Forms.Label()
        Label95 = New System.Windows.Forms.Label()
        Label96 = New System.Windows.Forms.Label()
        Label97 = New System.Windows.Forms.Label()
        Label98 = New System.Windows.Forms.Label()
        Label99 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label65 = New System.Windows.Forms.Label()
        Label66 = New System.Windows.Forms.Label()
        Label67 = New System.Windows.Forms.Label()
        Label68 = New System.Windows.Forms.Label()
        Label69 = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        Label72 = New System.Windows.Forms.Label()
        Label73 = New System.Windows.Forms.Label()
        Label74 = New System.Windows.Forms.Label()
        Label75 = New System.Windows.Forms.Label()
        Label76 = New System.Windows.Forms.Label()
        Label77 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label179 = New System.Windows.Forms.Label()
        Label180 = New System.Windows.Forms.Label()
        Label181 = New System.Windows.Forms.Label()
        Label182 = New System.Windows.Forms.Label()
        Label183 = New System.Windows.Forms.Label()
        Label184 = New System.Windows.Forms.Label()
        Label185 = New System.Windows.Forms.Label()
        Label186 = New System.Windows.Forms.Label()
        Label187 = New System.Windows.Forms.Label()
        Label188 = New System.Windows.Forms.Label()
        Label189 = New System.Windows.Forms.Label()
        Label190 = New System.Windows.Forms.Label()
        Label191 = New System.Windows.Forms.Label()
        Label192 = New System.Windows.Forms.Label()
        Label193 = New System.Windows.Forms.Label()
        Label194 = New System.Windows.Forms.Label()
        Label195 = New System.Windows.Forms.Label()
        Label196 = New System.Windows.Forms.Label()
        Label197 = New System.Windows.Forms.Label()
        Label198 = New System.Windows.Forms.Label()
        Label199 = New System.Windows.Forms.Label()
        Label200 = New System.Windows.Forms.Label()
        Label201 = New System.Windows.Forms.Label()
        Label202 = New System.Windows.Forms.Label()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.BillingTab.SuspendLayout()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentTab.SuspendLayout()
        CType(Me.InvoiceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.Location = New System.Drawing.Point(673, 6)
        Label119.Name = "Label13"
        Label119.Size = New System.Drawing.Size(75, 15)
        Label119.TabIndex = 51
        Label119.Text = "WareHouse:"
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.Location = New System.Drawing.Point(7, 571)
        Label120.Name = "Label32"
        Label120.Size = New System.Drawing.Size(57, 13)
        Label120.TabIndex = 56
        Label120.Text = "Acct No:"
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(8, 548)
        Label81.Name = "Label37"
        Label81.Size = New System.Drawing.Size(43, 13)
        Label81.TabIndex = 55
        Label81.Text = "Name:"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.Location = New System.Drawing.Point(325, 201)
        Label61.Name = "Label50"
        Label61.Size = New System.Drawing.Size(63, 30)
        Label61.TabIndex = 136
        Label61.Text = "Aging" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hold Days" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.Location = New System.Drawing.Point(600, 161)
        Label94.Name = "Label49"
        Label94.Size = New System.Drawing.Size(36, 15)
        Label94.TabIndex = 135
        Label94.Text = "Alert"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(401, 161)
        Label95.Name = "Label48"
        Label95.Size = New System.Drawing.Size(60, 15)
        Label95.TabIndex = 134
        Label95.Text = "Defaults"
        '
        'Label96
        '
        Label96.AutoSize = True
        Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.Location = New System.Drawing.Point(171, 218)
        Label96.Name = "Label35"
        Label96.Size = New System.Drawing.Size(45, 15)
        Label96.TabIndex = 133
        Label96.Text = "Terms:"
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.Location = New System.Drawing.Point(48, 217)
        Label97.Name = "Label34"
        Label97.Size = New System.Drawing.Size(40, 15)
        Label97.TabIndex = 132
        Label97.Text = "Class:"
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New System.Drawing.Point(94, 219)
        Label98.Name = "Label31"
        Label98.Size = New System.Drawing.Size(69, 15)
        Label98.TabIndex = 131
        Label98.Text = "Credit Limit"
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label99.Location = New System.Drawing.Point(401, 129)
        Label99.Name = "Label30"
        Label99.Size = New System.Drawing.Size(87, 15)
        Label99.TabIndex = 130
        Label99.Text = "Mobile Phone:"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(401, 106)
        Label62.Name = "Label29"
        Label62.Size = New System.Drawing.Size(78, 15)
        Label62.TabIndex = 129
        Label62.Text = "Fax Number:"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.Location = New System.Drawing.Point(401, 83)
        Label63.Name = "Label28"
        Label63.Size = New System.Drawing.Size(97, 15)
        Label63.TabIndex = 128
        Label63.Text = "Toll Free Phone:"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.Location = New System.Drawing.Point(401, 60)
        Label64.Name = "Label27"
        Label64.Size = New System.Drawing.Size(79, 15)
        Label64.TabIndex = 127
        Label64.Text = "Local Phone:"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(401, 37)
        Label65.Name = "Label26"
        Label65.Size = New System.Drawing.Size(59, 15)
        Label65.TabIndex = 126
        Label65.Text = "Contact:"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.Location = New System.Drawing.Point(232, 174)
        Label66.Name = "Label25"
        Label66.Size = New System.Drawing.Size(68, 15)
        Label66.TabIndex = 125
        Label66.Text = "Zip Code:"
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.Location = New System.Drawing.Point(129, 174)
        Label67.Name = "Label24"
        Label67.Size = New System.Drawing.Size(44, 15)
        Label67.TabIndex = 124
        Label67.Text = "State:"
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.Location = New System.Drawing.Point(34, 146)
        Label68.Name = "Label23"
        Label68.Size = New System.Drawing.Size(75, 15)
        Label68.TabIndex = 123
        Label68.Text = "Major City:"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.Location = New System.Drawing.Point(34, 123)
        Label69.Name = "Label22"
        Label69.Size = New System.Drawing.Size(62, 15)
        Label69.TabIndex = 122
        Label69.Text = "Local City:"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New System.Drawing.Point(34, 103)
        Label70.Name = "Label21"
        Label70.Size = New System.Drawing.Size(64, 15)
        Label70.TabIndex = 121
        Label70.Text = "Address 3:"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(34, 83)
        Label71.Name = "Label20"
        Label71.Size = New System.Drawing.Size(64, 15)
        Label71.TabIndex = 120
        Label71.Text = "Address 2:"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New System.Drawing.Point(34, 63)
        Label72.Name = "Label5"
        Label72.Size = New System.Drawing.Size(64, 15)
        Label72.TabIndex = 119
        Label72.Text = "Address 1:"
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New System.Drawing.Point(34, 38)
        Label73.Name = "Label4"
        Label73.Size = New System.Drawing.Size(72, 15)
        Label73.TabIndex = 118
        Label73.Text = "Customer:"
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label74.Location = New System.Drawing.Point(57, 8)
        Label74.Name = "Label3"
        Label74.Size = New System.Drawing.Size(72, 15)
        Label74.TabIndex = 117
        Label74.Text = "Account No:"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.Location = New System.Drawing.Point(462, 8)
        Label75.Name = "Label2"
        Label75.Size = New System.Drawing.Size(83, 15)
        Label75.TabIndex = 116
        Label75.Text = "Last Updated:"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(253, 8)
        Label76.Name = "cLab6"
        Label76.Size = New System.Drawing.Size(74, 15)
        Label76.TabIndex = 115
        Label76.Text = "Date Added:"
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(2, 244)
        Label77.Name = "Label36"
        Label77.Size = New System.Drawing.Size(48, 15)
        Label77.TabIndex = 137
        Label77.Text = "Notes:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(566, 321)
        Label20.Name = "Label6"
        Label20.Size = New System.Drawing.Size(101, 15)
        Label20.TabIndex = 141
        Label20.Text = "Open Balance:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(574, 291)
        Label21.Name = "Label7"
        Label21.Size = New System.Drawing.Size(94, 15)
        Label21.TabIndex = 140
        Label21.Text = "Open Credits:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(567, 266)
        Label22.Name = "Label8"
        Label22.Size = New System.Drawing.Size(101, 15)
        Label22.TabIndex = 139
        Label22.Text = "Open Invoices:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.Location = New System.Drawing.Point(609, 65)
        Label23.Name = "Label96"
        Label23.Size = New System.Drawing.Size(143, 15)
        Label23.TabIndex = 207
        Label23.Text = "Credit Card Selection"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(543, 137)
        Label24.Name = "C_cardexpdteLabel"
        Label24.Size = New System.Drawing.Size(65, 13)
        Label24.TabIndex = 205
        Label24.Text = "Expire Date:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(582, 34)
        Label25.Name = "C_batchLabel"
        Label25.Size = New System.Drawing.Size(44, 13)
        Label25.TabIndex = 203
        Label25.Text = "Batch:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(563, 161)
        Label26.Name = "C_cardvcodeLabel"
        Label26.Size = New System.Drawing.Size(45, 13)
        Label26.TabIndex = 201
        Label26.Text = "V-Code:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(536, 113)
        Label27.Name = "C_cardnumberLabel"
        Label27.Size = New System.Drawing.Size(72, 13)
        Label27.TabIndex = 199
        Label27.Text = "Card Number:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(547, 89)
        Label28.Name = "C_cardnameLabel"
        Label28.Size = New System.Drawing.Size(62, 13)
        Label28.TabIndex = 197
        Label28.Text = "Credit Card:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(127, 64)
        Label29.Name = "C_noteLabel"
        Label29.Size = New System.Drawing.Size(38, 13)
        Label29.TabIndex = 196
        Label29.Text = "Note:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.Location = New System.Drawing.Point(445, 14)
        Label30.Name = "C_typeLabel"
        Label30.Size = New System.Drawing.Size(87, 13)
        Label30.TabIndex = 195
        Label30.Text = "Payment Type"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.Location = New System.Drawing.Point(354, 14)
        Label31.Name = "C_amtpaidLabel"
        Label31.Size = New System.Drawing.Size(49, 13)
        Label31.TabIndex = 194
        Label31.Text = "Amount"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(12, 15)
        Label32.Name = "C_dtepaidLabel"
        Label32.Size = New System.Drawing.Size(63, 13)
        Label32.TabIndex = 193
        Label32.Text = "Paid Date"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.Location = New System.Drawing.Point(247, 15)
        Label33.Name = "C_refnoLabel"
        Label33.Size = New System.Drawing.Size(69, 13)
        Label33.TabIndex = 190
        Label33.Text = "Ref/Check"
        '
        'Label179
        '
        Label179.AutoSize = True
        Label179.Location = New System.Drawing.Point(434, 458)
        Label179.Name = "Label109"
        Label179.Size = New System.Drawing.Size(81, 13)
        Label179.TabIndex = 229
        Label179.Text = "<--- Open Credit"
        '
        'Label180
        '
        Label180.AutoSize = True
        Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label180.Location = New System.Drawing.Point(213, 458)
        Label180.Name = "Label108"
        Label180.Size = New System.Drawing.Size(137, 13)
        Label180.TabIndex = 228
        Label180.Text = "Open Applied Balance:"
        '
        'Label181
        '
        Label181.AutoSize = True
        Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.Location = New System.Drawing.Point(431, 318)
        Label181.Name = "Label107"
        Label181.Size = New System.Drawing.Size(94, 26)
        Label181.TabIndex = 227
        Label181.Text = "Extra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Payment/Credit"
        '
        'Label182
        '
        Label182.AutoSize = True
        Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label182.Location = New System.Drawing.Point(246, 429)
        Label182.Name = "Label106"
        Label182.Size = New System.Drawing.Size(103, 13)
        Label182.TabIndex = 224
        Label182.Text = "Invoice Balance:"
        '
        'Label183
        '
        Label183.AutoSize = True
        Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label183.Location = New System.Drawing.Point(288, 404)
        Label183.Name = "Label105"
        Label183.Size = New System.Drawing.Size(61, 13)
        Label183.TabIndex = 223
        Label183.Text = "Discount:"
        '
        'Label184
        '
        Label184.AutoSize = True
        Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label184.Location = New System.Drawing.Point(262, 378)
        Label184.Name = "Label104"
        Label184.Size = New System.Drawing.Size(88, 13)
        Label184.TabIndex = 222
        Label184.Text = "Apply Amount:"
        '
        'Label185
        '
        Label185.AutoSize = True
        Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label185.Location = New System.Drawing.Point(351, 331)
        Label185.Name = "Label103"
        Label185.Size = New System.Drawing.Size(82, 13)
        Label185.TabIndex = 221
        Label185.Text = "Disc Balance"
        '
        'Label186
        '
        Label186.AutoSize = True
        Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label186.Location = New System.Drawing.Point(261, 331)
        Label186.Name = "Label102"
        Label186.Size = New System.Drawing.Size(86, 13)
        Label186.TabIndex = 219
        Label186.Text = "Total Balance"
        '
        'Label187
        '
        Label187.AutoSize = True
        Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label187.Location = New System.Drawing.Point(84, 331)
        Label187.Name = "Label101"
        Label187.Size = New System.Drawing.Size(53, 13)
        Label187.TabIndex = 217
        Label187.Text = "Terms..."
        '
        'Label188
        '
        Label188.AutoSize = True
        Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label188.Location = New System.Drawing.Point(11, 331)
        Label188.Name = "Label100"
        Label188.Size = New System.Drawing.Size(73, 13)
        Label188.TabIndex = 215
        Label188.Text = "Invoice No."
        '
        'Label189
        '
        Label189.AutoSize = True
        Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label189.Location = New System.Drawing.Point(8, 90)
        Label189.Name = "Label9"
        Label189.Size = New System.Drawing.Size(101, 13)
        Label189.TabIndex = 230
        Label189.Text = "Open Invoices..."
        Me.ToolTip1.SetToolTip(Label189, "To Make Invoice Selection..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Enter Key or Arrow Keys to Move from one Invoice to another..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Double Click or Press the S Key to make Select" & _
                "ion...")
        '
        'Label190
        '
        Label190.AutoSize = True
        Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label190.Location = New System.Drawing.Point(593, 423)
        Label190.Name = "Label10"
        Label190.Size = New System.Drawing.Size(130, 17)
        Label190.TabIndex = 237
        Label190.Text = "Current Distribution"
        '
        'Label191
        '
        Label191.AutoSize = True
        Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label191.Location = New System.Drawing.Point(549, 261)
        Label191.Name = "Label11"
        Label191.Size = New System.Drawing.Size(101, 15)
        Label191.TabIndex = 244
        Label191.Text = "Open Balance:"
        '
        'Label192
        '
        Label192.AutoSize = True
        Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label192.Location = New System.Drawing.Point(557, 231)
        Label192.Name = "Label12"
        Label192.Size = New System.Drawing.Size(94, 15)
        Label192.TabIndex = 243
        Label192.Text = "Open Credits:"
        '
        'Label193
        '
        Label193.AutoSize = True
        Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label193.Location = New System.Drawing.Point(550, 206)
        Label193.Name = "Label14"
        Label193.Size = New System.Drawing.Size(101, 15)
        Label193.TabIndex = 242
        Label193.Text = "Open Invoices:"
        '
        'Label194
        '
        Label194.AutoSize = True
        Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label194.Location = New System.Drawing.Point(39, 404)
        Label194.Name = "Label15"
        Label194.Size = New System.Drawing.Size(133, 13)
        Label194.TabIndex = 246
        Label194.Text = "Cash Discount Status:"
        '
        'Label195
        '
        Label195.AutoSize = True
        Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label195.Location = New System.Drawing.Point(136, 570)
        Label195.Name = "Label170"
        Label195.Size = New System.Drawing.Size(47, 13)
        Label195.TabIndex = 59
        Label195.Text = "Phone:"
        '
        'Label196
        '
        Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label196.Location = New System.Drawing.Point(217, 448)
        Label196.Name = "Label128"
        Label196.Size = New System.Drawing.Size(290, 2)
        Label196.TabIndex = 257
        '
        'Label197
        '
        Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label197.Location = New System.Drawing.Point(2, 83)
        Label197.Name = "Label129"
        Label197.Size = New System.Drawing.Size(520, 2)
        Label197.TabIndex = 258
        '
        'Label198
        '
        Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label198.Location = New System.Drawing.Point(562, 312)
        Label198.Name = "Label130"
        Label198.Size = New System.Drawing.Size(195, 2)
        Label198.TabIndex = 258
        '
        'Label199
        '
        Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label199.Location = New System.Drawing.Point(551, 250)
        Label199.Name = "Label16"
        Label199.Size = New System.Drawing.Size(195, 2)
        Label199.TabIndex = 260
        '
        'Label200
        '
        Label200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label200.Location = New System.Drawing.Point(404, 581)
        Label200.Name = "Label182"
        Label200.Size = New System.Drawing.Size(375, 4)
        Label200.TabIndex = 235
        '
        'Label201
        '
        Label201.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label201.Location = New System.Drawing.Point(8, 22)
        Label201.Name = "Label197"
        Label201.Size = New System.Drawing.Size(650, 4)
        Label201.TabIndex = 236
        '
        'Label202
        '
        Label202.AutoSize = True
        Label202.Location = New System.Drawing.Point(10, 312)
        Label202.Name = "Label17"
        Label202.Size = New System.Drawing.Size(234, 13)
        Label202.TabIndex = 261
        Label202.Text = "Double Click or Press S Key to make selection..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(403, 560)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Posting..."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(705, 554)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 28
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(627, 554)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 26
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdPost
        '
        Me.CmdPost.Location = New System.Drawing.Point(549, 554)
        Me.CmdPost.Name = "CmdPost"
        Me.CmdPost.Size = New System.Drawing.Size(75, 23)
        Me.CmdPost.TabIndex = 27
        Me.CmdPost.Text = "Post"
        Me.CmdPost.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(3, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.BillingBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator2})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(784, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveFirstRec.Image = CType(resources.GetObject("CmdMoveFirstRec.Image"), System.Drawing.Image)
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveFirstRec.Text = "Move first"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMovePrvRec.Image = CType(resources.GetObject("CmdMovePrvRec.Image"), System.Drawing.Image)
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.RightToLeftAutoMirrorImage = True
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMovePrvRec.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveNextRec.Image = CType(resources.GetObject("CmdMoveNextRec.Image"), System.Drawing.Image)
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveNextRec.Text = "Move next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveLastRec.Image = CType(resources.GetObject("CmdMoveLastRec.Image"), System.Drawing.Image)
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveLastRec.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(68, 22)
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.ToolTipText = "Save all changes back to Data Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdRefresh
        '
        Me.CmdRefresh.Image = Global.EvmeRel.My.Resources.Resources.Refresh
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(66, 22)
        Me.CmdRefresh.Text = "Refresh"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'm_WarehouseCode
        '
        Me.m_WarehouseCode.Location = New System.Drawing.Point(751, 4)
        Me.m_WarehouseCode.MaxLength = 3
        Me.m_WarehouseCode.Name = "m_WarehouseCode"
        Me.m_WarehouseCode.ReadOnly = True
        Me.m_WarehouseCode.Size = New System.Drawing.Size(30, 20)
        Me.m_WarehouseCode.TabIndex = 50
        Me.m_WarehouseCode.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.BillingTab)
        Me.TabControl1.Controls.Add(Me.PaymentTab)
        Me.TabControl1.Location = New System.Drawing.Point(4, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(775, 510)
        Me.TabControl1.TabIndex = 52
        '
        'BillingTab
        '
        Me.BillingTab.AutoScroll = True
        Me.BillingTab.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BillingTab.Controls.Add(Me.C_cbalanceTextBox)
        Me.BillingTab.Controls.Add(Me.C_pbalanceTextBox)
        Me.BillingTab.Controls.Add(Me.C_balanceTextBox)
        Me.BillingTab.Controls.Add(Label20)
        Me.BillingTab.Controls.Add(Label21)
        Me.BillingTab.Controls.Add(Label22)
        Me.BillingTab.Controls.Add(Label77)
        Me.BillingTab.Controls.Add(Me.C_holddaysTextBox)
        Me.BillingTab.Controls.Add(Me.C_crdlimitTextBox)
        Me.BillingTab.Controls.Add(Label61)
        Me.BillingTab.Controls.Add(Me.C_lockalertCheckBox)
        Me.BillingTab.Controls.Add(Me.C_autoalertCheckBox)
        Me.BillingTab.Controls.Add(Me.C_crdalertCheckBox)
        Me.BillingTab.Controls.Add(Label94)
        Me.BillingTab.Controls.Add(Label95)
        Me.BillingTab.Controls.Add(Me.C_prtstateCheckBox)
        Me.BillingTab.Controls.Add(Me.C_taxitemCheckBox)
        Me.BillingTab.Controls.Add(Me.C_salestaxCheckBox)
        Me.BillingTab.Controls.Add(Me.C_termsComboBox)
        Me.BillingTab.Controls.Add(Label96)
        Me.BillingTab.Controls.Add(Label97)
        Me.BillingTab.Controls.Add(Me.C_noteTextBox)
        Me.BillingTab.Controls.Add(Me.C_classTextBox)
        Me.BillingTab.Controls.Add(Label98)
        Me.BillingTab.Controls.Add(Label99)
        Me.BillingTab.Controls.Add(Label62)
        Me.BillingTab.Controls.Add(Label63)
        Me.BillingTab.Controls.Add(Label64)
        Me.BillingTab.Controls.Add(Label65)
        Me.BillingTab.Controls.Add(Me.C_mobilephoneTextBox)
        Me.BillingTab.Controls.Add(Me.C_locfaxphoneTextBox)
        Me.BillingTab.Controls.Add(Me.C_tolphoneTextBox)
        Me.BillingTab.Controls.Add(Me.C_locphoneTextBox)
        Me.BillingTab.Controls.Add(Me.C_contactTextBox)
        Me.BillingTab.Controls.Add(Label66)
        Me.BillingTab.Controls.Add(Label67)
        Me.BillingTab.Controls.Add(Label68)
        Me.BillingTab.Controls.Add(Label69)
        Me.BillingTab.Controls.Add(Label70)
        Me.BillingTab.Controls.Add(Label71)
        Me.BillingTab.Controls.Add(Me.C_stateTextBox)
        Me.BillingTab.Controls.Add(Me.C_zipTextBox)
        Me.BillingTab.Controls.Add(Me.C_cityTextBox)
        Me.BillingTab.Controls.Add(Me.C_addr4TextBox)
        Me.BillingTab.Controls.Add(Me.C_addr3TextBox)
        Me.BillingTab.Controls.Add(Me.C_addr2TextBox)
        Me.BillingTab.Controls.Add(Label72)
        Me.BillingTab.Controls.Add(Label73)
        Me.BillingTab.Controls.Add(Label74)
        Me.BillingTab.Controls.Add(Me.C_addr1TextBox)
        Me.BillingTab.Controls.Add(Me.C_companyTextBox)
        Me.BillingTab.Controls.Add(Me.C_custnoTextBox)
        Me.BillingTab.Controls.Add(Label75)
        Me.BillingTab.Controls.Add(Me.C_dteupdatedTextbox)
        Me.BillingTab.Controls.Add(Me.C_dteaddedTextBox)
        Me.BillingTab.Controls.Add(Label76)
        Me.BillingTab.Controls.Add(Me.BillingDataGridView)
        Me.BillingTab.Controls.Add(Me.ShapeContainer2)
        Me.BillingTab.Controls.Add(Me.C_lstsyncTextBox)
        Me.BillingTab.Controls.Add(Me.C_selnameTextBox)
        Me.BillingTab.Controls.Add(Label198)
        Me.BillingTab.Location = New System.Drawing.Point(4, 22)
        Me.BillingTab.Name = "BillingTab"
        Me.BillingTab.Padding = New System.Windows.Forms.Padding(3)
        Me.BillingTab.Size = New System.Drawing.Size(767, 484)
        Me.BillingTab.TabIndex = 0
        Me.BillingTab.Text = "Billing"
        '
        'C_cbalanceTextBox
        '
        Me.C_cbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_cbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_cbalanceTextBox.Location = New System.Drawing.Point(669, 317)
        Me.C_cbalanceTextBox.Name = "C_cbalanceTextBox"
        Me.C_cbalanceTextBox.ReadOnly = True
        Me.C_cbalanceTextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_cbalanceTextBox.TabIndex = 3
        Me.C_cbalanceTextBox.TabStop = False
        Me.C_cbalanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_pbalanceTextBox
        '
        Me.C_pbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_pbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_pbalanceTextBox.Location = New System.Drawing.Point(669, 287)
        Me.C_pbalanceTextBox.Name = "C_pbalanceTextBox"
        Me.C_pbalanceTextBox.ReadOnly = True
        Me.C_pbalanceTextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_pbalanceTextBox.TabIndex = 2
        Me.C_pbalanceTextBox.TabStop = False
        Me.C_pbalanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_balanceTextBox
        '
        Me.C_balanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_balance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_balanceTextBox.Location = New System.Drawing.Point(669, 262)
        Me.C_balanceTextBox.Name = "C_balanceTextBox"
        Me.C_balanceTextBox.ReadOnly = True
        Me.C_balanceTextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_balanceTextBox.TabIndex = 1
        Me.C_balanceTextBox.TabStop = False
        Me.C_balanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_holddaysTextBox
        '
        Me.C_holddaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_holddays", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_holddaysTextBox.Location = New System.Drawing.Point(351, 237)
        Me.C_holddaysTextBox.MaxLength = 3
        Me.C_holddaysTextBox.Name = "C_holddaysTextBox"
        Me.C_holddaysTextBox.Size = New System.Drawing.Size(32, 20)
        Me.C_holddaysTextBox.TabIndex = 106
        Me.C_holddaysTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_crdlimitTextBox
        '
        Me.C_crdlimitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_crdlimit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_crdlimitTextBox.Location = New System.Drawing.Point(92, 237)
        Me.C_crdlimitTextBox.MaxLength = 10
        Me.C_crdlimitTextBox.Name = "C_crdlimitTextBox"
        Me.C_crdlimitTextBox.Size = New System.Drawing.Size(75, 20)
        Me.C_crdlimitTextBox.TabIndex = 104
        Me.C_crdlimitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lockalertCheckBox
        '
        Me.C_lockalertCheckBox.Checked = True
        Me.C_lockalertCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_lockalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_lockalert", True))
        Me.C_lockalertCheckBox.Location = New System.Drawing.Point(578, 200)
        Me.C_lockalertCheckBox.Name = "C_lockalertCheckBox"
        Me.C_lockalertCheckBox.Size = New System.Drawing.Size(104, 20)
        Me.C_lockalertCheckBox.TabIndex = 111
        Me.C_lockalertCheckBox.Text = "Lock Down On"
        Me.C_lockalertCheckBox.UseVisualStyleBackColor = True
        '
        'C_autoalertCheckBox
        '
        Me.C_autoalertCheckBox.Checked = True
        Me.C_autoalertCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_autoalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_autoalert", True))
        Me.C_autoalertCheckBox.Location = New System.Drawing.Point(578, 181)
        Me.C_autoalertCheckBox.Name = "C_autoalertCheckBox"
        Me.C_autoalertCheckBox.Size = New System.Drawing.Size(104, 20)
        Me.C_autoalertCheckBox.TabIndex = 110
        Me.C_autoalertCheckBox.Text = "Auto Alert On"
        Me.C_autoalertCheckBox.UseVisualStyleBackColor = True
        '
        'C_crdalertCheckBox
        '
        Me.C_crdalertCheckBox.Checked = True
        Me.C_crdalertCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_crdalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_crdalert", True))
        Me.C_crdalertCheckBox.ForeColor = System.Drawing.Color.DarkRed
        Me.C_crdalertCheckBox.Location = New System.Drawing.Point(578, 219)
        Me.C_crdalertCheckBox.Name = "C_crdalertCheckBox"
        Me.C_crdalertCheckBox.Size = New System.Drawing.Size(104, 20)
        Me.C_crdalertCheckBox.TabIndex = 112
        Me.C_crdalertCheckBox.Text = "Credit Alert On"
        Me.C_crdalertCheckBox.UseVisualStyleBackColor = True
        '
        'C_prtstateCheckBox
        '
        Me.C_prtstateCheckBox.Checked = True
        Me.C_prtstateCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_prtstateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_prtstate", True))
        Me.C_prtstateCheckBox.Location = New System.Drawing.Point(403, 219)
        Me.C_prtstateCheckBox.Name = "C_prtstateCheckBox"
        Me.C_prtstateCheckBox.Size = New System.Drawing.Size(152, 20)
        Me.C_prtstateCheckBox.TabIndex = 109
        Me.C_prtstateCheckBox.Text = "Print Statement"
        Me.C_prtstateCheckBox.UseVisualStyleBackColor = True
        '
        'C_taxitemCheckBox
        '
        Me.C_taxitemCheckBox.Checked = True
        Me.C_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_taxitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_taxitem", True))
        Me.C_taxitemCheckBox.Location = New System.Drawing.Point(403, 200)
        Me.C_taxitemCheckBox.Name = "C_taxitemCheckBox"
        Me.C_taxitemCheckBox.Size = New System.Drawing.Size(152, 20)
        Me.C_taxitemCheckBox.TabIndex = 108
        Me.C_taxitemCheckBox.Text = "Force Item Sales Tax On"
        Me.C_taxitemCheckBox.UseVisualStyleBackColor = True
        '
        'C_salestaxCheckBox
        '
        Me.C_salestaxCheckBox.Checked = True
        Me.C_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_salestax", True))
        Me.C_salestaxCheckBox.Location = New System.Drawing.Point(403, 181)
        Me.C_salestaxCheckBox.Name = "C_salestaxCheckBox"
        Me.C_salestaxCheckBox.Size = New System.Drawing.Size(126, 20)
        Me.C_salestaxCheckBox.TabIndex = 107
        Me.C_salestaxCheckBox.Text = "Sales Tax - On/Off"
        Me.C_salestaxCheckBox.UseVisualStyleBackColor = True
        '
        'C_termsComboBox
        '
        Me.C_termsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.C_termsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BillingBindingSource, "c_terms", True))
        Me.C_termsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_terms", True))
        Me.C_termsComboBox.DataSource = Me.TermsBindingSource
        Me.C_termsComboBox.DisplayMember = "c_selname"
        Me.C_termsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_termsComboBox.FormattingEnabled = True
        Me.C_termsComboBox.Location = New System.Drawing.Point(171, 236)
        Me.C_termsComboBox.Name = "C_termsComboBox"
        Me.C_termsComboBox.Size = New System.Drawing.Size(175, 21)
        Me.C_termsComboBox.TabIndex = 105
        Me.C_termsComboBox.ValueMember = "c_selname"
        '
        'TermsBindingSource
        '
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.SystemDataSet
        Me.TermsBindingSource.Filter = "c_active = True and c_typeid = '01' and c_level = '2'"
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_noteTextBox
        '
        Me.C_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_note", True))
        Me.C_noteTextBox.Location = New System.Drawing.Point(5, 261)
        Me.C_noteTextBox.MaxLength = 2500
        Me.C_noteTextBox.Multiline = True
        Me.C_noteTextBox.Name = "C_noteTextBox"
        Me.C_noteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C_noteTextBox.Size = New System.Drawing.Size(542, 82)
        Me.C_noteTextBox.TabIndex = 114
        '
        'C_classTextBox
        '
        Me.C_classTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_class", True))
        Me.C_classTextBox.Location = New System.Drawing.Point(54, 236)
        Me.C_classTextBox.MaxLength = 2
        Me.C_classTextBox.Name = "C_classTextBox"
        Me.C_classTextBox.Size = New System.Drawing.Size(26, 20)
        Me.C_classTextBox.TabIndex = 103
        '
        'C_mobilephoneTextBox
        '
        Me.C_mobilephoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_mobilephone", True))
        Me.C_mobilephoneTextBox.Location = New System.Drawing.Point(500, 126)
        Me.C_mobilephoneTextBox.MaxLength = 20
        Me.C_mobilephoneTextBox.Name = "C_mobilephoneTextBox"
        Me.C_mobilephoneTextBox.Size = New System.Drawing.Size(156, 20)
        Me.C_mobilephoneTextBox.TabIndex = 102
        '
        'C_locfaxphoneTextBox
        '
        Me.C_locfaxphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_locfaxphone", True))
        Me.C_locfaxphoneTextBox.Location = New System.Drawing.Point(500, 103)
        Me.C_locfaxphoneTextBox.MaxLength = 20
        Me.C_locfaxphoneTextBox.Name = "C_locfaxphoneTextBox"
        Me.C_locfaxphoneTextBox.Size = New System.Drawing.Size(156, 20)
        Me.C_locfaxphoneTextBox.TabIndex = 101
        '
        'C_tolphoneTextBox
        '
        Me.C_tolphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_tolphone", True))
        Me.C_tolphoneTextBox.Location = New System.Drawing.Point(500, 80)
        Me.C_tolphoneTextBox.MaxLength = 20
        Me.C_tolphoneTextBox.Name = "C_tolphoneTextBox"
        Me.C_tolphoneTextBox.Size = New System.Drawing.Size(156, 20)
        Me.C_tolphoneTextBox.TabIndex = 100
        '
        'C_locphoneTextBox
        '
        Me.C_locphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_locphone", True))
        Me.C_locphoneTextBox.Location = New System.Drawing.Point(500, 57)
        Me.C_locphoneTextBox.MaxLength = 20
        Me.C_locphoneTextBox.Name = "C_locphoneTextBox"
        Me.C_locphoneTextBox.ReadOnly = True
        Me.C_locphoneTextBox.Size = New System.Drawing.Size(156, 20)
        Me.C_locphoneTextBox.TabIndex = 99
        Me.C_locphoneTextBox.TabStop = False
        '
        'C_contactTextBox
        '
        Me.C_contactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_contact", True))
        Me.C_contactTextBox.Location = New System.Drawing.Point(471, 34)
        Me.C_contactTextBox.MaxLength = 35
        Me.C_contactTextBox.Name = "C_contactTextBox"
        Me.C_contactTextBox.Size = New System.Drawing.Size(185, 20)
        Me.C_contactTextBox.TabIndex = 98
        '
        'C_stateTextBox
        '
        Me.C_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_state", True))
        Me.C_stateTextBox.Location = New System.Drawing.Point(173, 170)
        Me.C_stateTextBox.MaxLength = 5
        Me.C_stateTextBox.Name = "C_stateTextBox"
        Me.C_stateTextBox.Size = New System.Drawing.Size(56, 20)
        Me.C_stateTextBox.TabIndex = 97
        '
        'C_zipTextBox
        '
        Me.C_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_zip", True))
        Me.C_zipTextBox.Location = New System.Drawing.Point(302, 170)
        Me.C_zipTextBox.MaxLength = 10
        Me.C_zipTextBox.Name = "C_zipTextBox"
        Me.C_zipTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_zipTextBox.TabIndex = 93
        '
        'C_cityTextBox
        '
        Me.C_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_city", True))
        Me.C_cityTextBox.Location = New System.Drawing.Point(132, 145)
        Me.C_cityTextBox.MaxLength = 50
        Me.C_cityTextBox.Name = "C_cityTextBox"
        Me.C_cityTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_cityTextBox.TabIndex = 96
        '
        'C_addr4TextBox
        '
        Me.C_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr4", True))
        Me.C_addr4TextBox.Location = New System.Drawing.Point(132, 121)
        Me.C_addr4TextBox.MaxLength = 50
        Me.C_addr4TextBox.Name = "C_addr4TextBox"
        Me.C_addr4TextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr4TextBox.TabIndex = 95
        '
        'C_addr3TextBox
        '
        Me.C_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr3", True))
        Me.C_addr3TextBox.Location = New System.Drawing.Point(132, 100)
        Me.C_addr3TextBox.MaxLength = 50
        Me.C_addr3TextBox.Name = "C_addr3TextBox"
        Me.C_addr3TextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr3TextBox.TabIndex = 94
        '
        'C_addr2TextBox
        '
        Me.C_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr2", True))
        Me.C_addr2TextBox.Location = New System.Drawing.Point(132, 79)
        Me.C_addr2TextBox.MaxLength = 50
        Me.C_addr2TextBox.Name = "C_addr2TextBox"
        Me.C_addr2TextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr2TextBox.TabIndex = 92
        '
        'C_addr1TextBox
        '
        Me.C_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr1", True))
        Me.C_addr1TextBox.Location = New System.Drawing.Point(132, 58)
        Me.C_addr1TextBox.MaxLength = 50
        Me.C_addr1TextBox.Name = "C_addr1TextBox"
        Me.C_addr1TextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr1TextBox.TabIndex = 91
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(132, 33)
        Me.C_companyTextBox.MaxLength = 50
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.ReadOnly = True
        Me.C_companyTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_companyTextBox.TabIndex = 90
        Me.C_companyTextBox.TabStop = False
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(132, 5)
        Me.C_custnoTextBox.MaxLength = 6
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.ReadOnly = True
        Me.C_custnoTextBox.Size = New System.Drawing.Size(50, 20)
        Me.C_custnoTextBox.TabIndex = 88
        Me.C_custnoTextBox.TabStop = False
        '
        'C_dteupdatedTextbox
        '
        Me.C_dteupdatedTextbox.CausesValidation = False
        Me.C_dteupdatedTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteupdatedTextbox.Location = New System.Drawing.Point(547, 5)
        Me.C_dteupdatedTextbox.MaxLength = 20
        Me.C_dteupdatedTextbox.Name = "C_dteupdatedTextbox"
        Me.C_dteupdatedTextbox.ReadOnly = True
        Me.C_dteupdatedTextbox.Size = New System.Drawing.Size(125, 20)
        Me.C_dteupdatedTextbox.TabIndex = 89
        Me.C_dteupdatedTextbox.TabStop = False
        Me.C_dteupdatedTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.CausesValidation = False
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(331, 5)
        Me.C_dteaddedTextBox.MaxLength = 20
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.ReadOnly = True
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(125, 20)
        Me.C_dteaddedTextBox.TabIndex = 87
        Me.C_dteaddedTextBox.TabStop = False
        Me.C_dteaddedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BillingDataGridView
        '
        Me.BillingDataGridView.AllowUserToAddRows = False
        Me.BillingDataGridView.AllowUserToDeleteRows = False
        Me.BillingDataGridView.AllowUserToResizeColumns = False
        Me.BillingDataGridView.AllowUserToResizeRows = False
        Me.BillingDataGridView.AutoGenerateColumns = False
        Me.BillingDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.BillingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.c_locphone, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.BillingDataGridView.DataSource = Me.BillingBindingSource
        Me.BillingDataGridView.Location = New System.Drawing.Point(4, 349)
        Me.BillingDataGridView.Name = "BillingDataGridView"
        Me.BillingDataGridView.ReadOnly = True
        Me.BillingDataGridView.RowHeadersWidth = 20
        Me.BillingDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BillingDataGridView.Size = New System.Drawing.Size(760, 130)
        Me.BillingDataGridView.TabIndex = 0
        Me.BillingDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Customer Name"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 140
        '
        'c_locphone
        '
        Me.c_locphone.DataPropertyName = "c_locphone"
        Me.c_locphone.HeaderText = "Local Phone"
        Me.c_locphone.MaxInputLength = 20
        Me.c_locphone.Name = "c_locphone"
        Me.c_locphone.ReadOnly = True
        Me.c_locphone.Width = 95
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_addr1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn7.HeaderText = "City"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_balance"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn20.HeaderText = "Open Invoice"
        Me.DataGridViewTextBoxColumn20.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.Width = 95
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_pbalance"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn21.HeaderText = "Open Credit"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn21.Width = 90
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_cbalance"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn22.HeaderText = "Open Balance"
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(761, 478)
        Me.ShapeContainer2.TabIndex = 138
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(547, 254)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(206, 88)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Location = New System.Drawing.Point(22, 26)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(364, 167)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Location = New System.Drawing.Point(555, 154)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(124, 88)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(389, 153)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(163, 88)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(389, 26)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(289, 125)
        '
        'C_lstsyncTextBox
        '
        Me.C_lstsyncTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_lstsync", True))
        Me.C_lstsyncTextBox.Location = New System.Drawing.Point(736, 205)
        Me.C_lstsyncTextBox.Name = "C_lstsyncTextBox"
        Me.C_lstsyncTextBox.ReadOnly = True
        Me.C_lstsyncTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_lstsyncTextBox.TabIndex = 0
        Me.C_lstsyncTextBox.TabStop = False
        '
        'C_selnameTextBox
        '
        Me.C_selnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_selname", True))
        Me.C_selnameTextBox.Location = New System.Drawing.Point(736, 228)
        Me.C_selnameTextBox.MaxLength = 55
        Me.C_selnameTextBox.Name = "C_selnameTextBox"
        Me.C_selnameTextBox.ReadOnly = True
        Me.C_selnameTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_selnameTextBox.TabIndex = 0
        Me.C_selnameTextBox.TabStop = False
        '
        'PaymentTab
        '
        Me.PaymentTab.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaymentTab.Controls.Add(Me.InvoiceDataGridView)
        Me.PaymentTab.Controls.Add(Label202)
        Me.PaymentTab.Controls.Add(Label199)
        Me.PaymentTab.Controls.Add(Label196)
        Me.PaymentTab.Controls.Add(Label197)
        Me.PaymentTab.Controls.Add(Me.m_WriteOffNotice2)
        Me.PaymentTab.Controls.Add(Me.m_CashDiscStatus)
        Me.PaymentTab.Controls.Add(Label194)
        Me.PaymentTab.Controls.Add(Me.m_WriteOffNotice)
        Me.PaymentTab.Controls.Add(Me.m_BillcBalance)
        Me.PaymentTab.Controls.Add(Me.m_BillpBalance)
        Me.PaymentTab.Controls.Add(Me.m_BillBalance)
        Me.PaymentTab.Controls.Add(Label191)
        Me.PaymentTab.Controls.Add(Label192)
        Me.PaymentTab.Controls.Add(Label193)
        Me.PaymentTab.Controls.Add(Me.m_Pay6250CheckBox)
        Me.PaymentTab.Controls.Add(Label190)
        Me.PaymentTab.Controls.Add(Me.m_PayAmtDiscount)
        Me.PaymentTab.Controls.Add(Me.m_PayAmtApply)
        Me.PaymentTab.Controls.Add(Me.m_PayOpenBal)
        Me.PaymentTab.Controls.Add(Me.CashCmdDone)
        Me.PaymentTab.Controls.Add(Me.C_DistdtepaidTextBox)
        Me.PaymentTab.Controls.Add(Me.C_DistrefnoTextBox)
        Me.PaymentTab.Controls.Add(Me.C_DistcustnoTextBox)
        Me.PaymentTab.Controls.Add(Me.C_DistcashidTextBox)
        Me.PaymentTab.Controls.Add(Me.C_DistkeyidTextBox)
        Me.PaymentTab.Controls.Add(Label189)
        Me.PaymentTab.Controls.Add(Label179)
        Me.PaymentTab.Controls.Add(Label180)
        Me.PaymentTab.Controls.Add(Label181)
        Me.PaymentTab.Controls.Add(Me.m_PayColAmt)
        Me.PaymentTab.Controls.Add(Me.C_DistdiscamtTextBox)
        Me.PaymentTab.Controls.Add(Me.C_DistamtpaidTextBox)
        Me.PaymentTab.Controls.Add(Me.m_PayInvBalance)
        Me.PaymentTab.Controls.Add(Label182)
        Me.PaymentTab.Controls.Add(Label183)
        Me.PaymentTab.Controls.Add(Label184)
        Me.PaymentTab.Controls.Add(Label185)
        Me.PaymentTab.Controls.Add(Me.m_PayDiscBal)
        Me.PaymentTab.Controls.Add(Label186)
        Me.PaymentTab.Controls.Add(Me.m_Payibal)
        Me.PaymentTab.Controls.Add(Label187)
        Me.PaymentTab.Controls.Add(Me.m_PayTerms)
        Me.PaymentTab.Controls.Add(Label188)
        Me.PaymentTab.Controls.Add(Me.m_PayInvNo)
        Me.PaymentTab.Controls.Add(Me.CashCmdCancel)
        Me.PaymentTab.Controls.Add(Me.CashCmdApply)
        Me.PaymentTab.Controls.Add(Me.CashC_openbalTextBox)
        Me.PaymentTab.Controls.Add(Me.CmdNewBatch)
        Me.PaymentTab.Controls.Add(Me.CmdSchCrdCard)
        Me.PaymentTab.Controls.Add(Label23)
        Me.PaymentTab.Controls.Add(Label24)
        Me.PaymentTab.Controls.Add(Me.CashC_cardexpdteTextBox)
        Me.PaymentTab.Controls.Add(Label25)
        Me.PaymentTab.Controls.Add(Me.CashC_batchTextBox)
        Me.PaymentTab.Controls.Add(Label26)
        Me.PaymentTab.Controls.Add(Me.CashC_cardvcodeTextBox)
        Me.PaymentTab.Controls.Add(Label27)
        Me.PaymentTab.Controls.Add(Me.CashC_cardnumberTextBox)
        Me.PaymentTab.Controls.Add(Label28)
        Me.PaymentTab.Controls.Add(Me.CashC_cardnameTextBox)
        Me.PaymentTab.Controls.Add(Me.CashC_useridTextBox)
        Me.PaymentTab.Controls.Add(Me.CashC_arcodeTextBox)
        Me.PaymentTab.Controls.Add(Label29)
        Me.PaymentTab.Controls.Add(Me.CashC_noteTextBox)
        Me.PaymentTab.Controls.Add(Label30)
        Me.PaymentTab.Controls.Add(Me.CashC_typeComboBox)
        Me.PaymentTab.Controls.Add(Label31)
        Me.PaymentTab.Controls.Add(Me.CashC_amtpaidTextBox)
        Me.PaymentTab.Controls.Add(Label32)
        Me.PaymentTab.Controls.Add(Me.CashC_dtepaidDateTimePicker)
        Me.PaymentTab.Controls.Add(Label33)
        Me.PaymentTab.Controls.Add(Me.CashC_refnoTextBox)
        Me.PaymentTab.Controls.Add(Me.CashC_warehouseTextBox)
        Me.PaymentTab.Controls.Add(Me.CashC_cashidTextBox)
        Me.PaymentTab.Controls.Add(Me.ShapeContainer3)
        Me.PaymentTab.Controls.Add(Me.CashC_dtepaidTextBox)
        Me.PaymentTab.Controls.Add(Me.HistoryC_keyidTextBox)
        Me.PaymentTab.Controls.Add(Me.C_DistinvnoTextBox)
        Me.PaymentTab.Controls.Add(Me.CashC_companyTextBox)
        Me.PaymentTab.Controls.Add(Me.CashC_custnoTextBox)
        Me.PaymentTab.Location = New System.Drawing.Point(4, 22)
        Me.PaymentTab.Name = "PaymentTab"
        Me.PaymentTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PaymentTab.Size = New System.Drawing.Size(767, 484)
        Me.PaymentTab.TabIndex = 1
        Me.PaymentTab.Text = "Payment"
        '
        'InvoiceDataGridView
        '
        Me.InvoiceDataGridView.AllowUserToAddRows = False
        Me.InvoiceDataGridView.AllowUserToDeleteRows = False
        Me.InvoiceDataGridView.AllowUserToResizeColumns = False
        Me.InvoiceDataGridView.AllowUserToResizeRows = False
        Me.InvoiceDataGridView.AutoGenerateColumns = False
        Me.InvoiceDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.InvoiceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvoiceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn49})
        Me.InvoiceDataGridView.DataSource = Me.InvoiceBindingSource
        Me.InvoiceDataGridView.Location = New System.Drawing.Point(4, 106)
        Me.InvoiceDataGridView.MultiSelect = False
        Me.InvoiceDataGridView.Name = "InvoiceDataGridView"
        Me.InvoiceDataGridView.ReadOnly = True
        Me.InvoiceDataGridView.RowHeadersWidth = 20
        Me.InvoiceDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InvoiceDataGridView.Size = New System.Drawing.Size(530, 202)
        Me.InvoiceDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_terms"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Trems"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Width = 75
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_dteship"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn37.HeaderText = "PostDate"
        Me.DataGridViewTextBoxColumn37.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn37.Width = 70
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_ponum"
        Me.DataGridViewTextBoxColumn40.HeaderText = "PO#"
        Me.DataGridViewTextBoxColumn40.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn40.Width = 70
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_totsale"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn12.HeaderText = "TotalSale"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.Width = 75
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_ibal"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn13.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.Width = 75
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_dtedue"
        Me.DataGridViewTextBoxColumn39.HeaderText = "DueDate"
        Me.DataGridViewTextBoxColumn39.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn39.Visible = False
        Me.DataGridViewTextBoxColumn39.Width = 68
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_colamt"
        Me.DataGridViewTextBoxColumn14.HeaderText = "c_colamt"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_discbal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn15.HeaderText = "DiscBal"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_discdays"
        Me.DataGridViewTextBoxColumn50.HeaderText = "c_discdays"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_address"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_address"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_warehouse"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_custno"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn10.HeaderText = "c_shipno"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_discamt"
        Me.DataGridViewTextBoxColumn16.HeaderText = "c_discamt"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_subtotal"
        Me.DataGridViewTextBoxColumn23.HeaderText = "c_subtotal"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_shipamt"
        Me.DataGridViewTextBoxColumn24.HeaderText = "c_shipamt"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_sltax"
        Me.DataGridViewTextBoxColumn25.HeaderText = "c_sltax"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "c_dteupdated"
        Me.DataGridViewTextBoxColumn34.HeaderText = "c_dteupdated"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_dteclosed"
        Me.DataGridViewTextBoxColumn35.HeaderText = "c_dteclosed"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_cashdisc"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_cashdisc"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn42.HeaderText = "c_statcode"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Visible = False
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "c_cardid"
        Me.DataGridViewTextBoxColumn43.HeaderText = "c_cardid"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c_arcode"
        Me.DataGridViewTextBoxColumn49.HeaderText = "c_arcode"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'm_WriteOffNotice2
        '
        Me.m_WriteOffNotice2.AutoSize = True
        Me.m_WriteOffNotice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_WriteOffNotice2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m_WriteOffNotice2.Location = New System.Drawing.Point(556, 356)
        Me.m_WriteOffNotice2.Name = "m_WriteOffNotice2"
        Me.m_WriteOffNotice2.Size = New System.Drawing.Size(201, 13)
        Me.m_WriteOffNotice2.TabIndex = 248
        Me.m_WriteOffNotice2.Text = "*** Write-Off Cannot be Voided ***"
        '
        'm_CashDiscStatus
        '
        Me.m_CashDiscStatus.AutoSize = True
        Me.m_CashDiscStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_CashDiscStatus.ForeColor = System.Drawing.Color.Blue
        Me.m_CashDiscStatus.Location = New System.Drawing.Point(183, 404)
        Me.m_CashDiscStatus.Name = "m_CashDiscStatus"
        Me.m_CashDiscStatus.Size = New System.Drawing.Size(43, 13)
        Me.m_CashDiscStatus.TabIndex = 247
        Me.m_CashDiscStatus.Text = "Status"
        '
        'm_WriteOffNotice
        '
        Me.m_WriteOffNotice.AutoSize = True
        Me.m_WriteOffNotice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_WriteOffNotice.ForeColor = System.Drawing.Color.Maroon
        Me.m_WriteOffNotice.Location = New System.Drawing.Point(581, 319)
        Me.m_WriteOffNotice.Name = "m_WriteOffNotice"
        Me.m_WriteOffNotice.Size = New System.Drawing.Size(147, 20)
        Me.m_WriteOffNotice.TabIndex = 245
        Me.m_WriteOffNotice.Text = "Posting Write-Off"
        '
        'm_BillcBalance
        '
        Me.m_BillcBalance.Location = New System.Drawing.Point(652, 257)
        Me.m_BillcBalance.Name = "m_BillcBalance"
        Me.m_BillcBalance.ReadOnly = True
        Me.m_BillcBalance.Size = New System.Drawing.Size(85, 20)
        Me.m_BillcBalance.TabIndex = 241
        Me.m_BillcBalance.TabStop = False
        Me.m_BillcBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_BillpBalance
        '
        Me.m_BillpBalance.Location = New System.Drawing.Point(652, 227)
        Me.m_BillpBalance.Name = "m_BillpBalance"
        Me.m_BillpBalance.ReadOnly = True
        Me.m_BillpBalance.Size = New System.Drawing.Size(85, 20)
        Me.m_BillpBalance.TabIndex = 240
        Me.m_BillpBalance.TabStop = False
        Me.m_BillpBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_BillBalance
        '
        Me.m_BillBalance.Location = New System.Drawing.Point(652, 202)
        Me.m_BillBalance.Name = "m_BillBalance"
        Me.m_BillBalance.ReadOnly = True
        Me.m_BillBalance.Size = New System.Drawing.Size(85, 20)
        Me.m_BillBalance.TabIndex = 239
        Me.m_BillBalance.TabStop = False
        Me.m_BillBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_Pay6250CheckBox
        '
        Me.m_Pay6250CheckBox.AutoSize = True
        Me.m_Pay6250CheckBox.Location = New System.Drawing.Point(20, 456)
        Me.m_Pay6250CheckBox.Name = "m_Pay6250CheckBox"
        Me.m_Pay6250CheckBox.Size = New System.Drawing.Size(188, 17)
        Me.m_Pay6250CheckBox.TabIndex = 238
        Me.m_Pay6250CheckBox.TabStop = False
        Me.m_Pay6250CheckBox.Text = "(Apply To 4250-Cash Over/Under)"
        Me.m_Pay6250CheckBox.UseVisualStyleBackColor = True
        '
        'm_PayAmtDiscount
        '
        Me.m_PayAmtDiscount.Location = New System.Drawing.Point(352, 399)
        Me.m_PayAmtDiscount.MaxLength = 12
        Me.m_PayAmtDiscount.Name = "m_PayAmtDiscount"
        Me.m_PayAmtDiscount.Size = New System.Drawing.Size(80, 20)
        Me.m_PayAmtDiscount.TabIndex = 11
        Me.m_PayAmtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_PayAmtApply
        '
        Me.m_PayAmtApply.Location = New System.Drawing.Point(352, 373)
        Me.m_PayAmtApply.MaxLength = 12
        Me.m_PayAmtApply.Name = "m_PayAmtApply"
        Me.m_PayAmtApply.Size = New System.Drawing.Size(80, 20)
        Me.m_PayAmtApply.TabIndex = 10
        Me.m_PayAmtApply.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_PayOpenBal
        '
        Me.m_PayOpenBal.Location = New System.Drawing.Point(352, 452)
        Me.m_PayOpenBal.MaxLength = 8
        Me.m_PayOpenBal.Name = "m_PayOpenBal"
        Me.m_PayOpenBal.ReadOnly = True
        Me.m_PayOpenBal.Size = New System.Drawing.Size(80, 20)
        Me.m_PayOpenBal.TabIndex = 236
        Me.m_PayOpenBal.TabStop = False
        Me.m_PayOpenBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CashCmdDone
        '
        Me.CashCmdDone.Location = New System.Drawing.Point(457, 57)
        Me.CashCmdDone.Name = "CashCmdDone"
        Me.CashCmdDone.Size = New System.Drawing.Size(55, 23)
        Me.CashCmdDone.TabIndex = 7
        Me.CashCmdDone.Text = "Done"
        Me.CashCmdDone.UseVisualStyleBackColor = True
        '
        'C_DistdtepaidTextBox
        '
        Me.C_DistdtepaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_dtepaid", True))
        Me.C_DistdtepaidTextBox.Location = New System.Drawing.Point(697, 459)
        Me.C_DistdtepaidTextBox.Name = "C_DistdtepaidTextBox"
        Me.C_DistdtepaidTextBox.ReadOnly = True
        Me.C_DistdtepaidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistdtepaidTextBox.TabIndex = 234
        Me.C_DistdtepaidTextBox.TabStop = False
        '
        'DistributionBindingSource
        '
        Me.DistributionBindingSource.DataMember = "Distribution"
        Me.DistributionBindingSource.DataSource = Me.OrdersDataSet
        '
        'C_DistrefnoTextBox
        '
        Me.C_DistrefnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_refno", True))
        Me.C_DistrefnoTextBox.Location = New System.Drawing.Point(649, 461)
        Me.C_DistrefnoTextBox.MaxLength = 10
        Me.C_DistrefnoTextBox.Name = "C_DistrefnoTextBox"
        Me.C_DistrefnoTextBox.ReadOnly = True
        Me.C_DistrefnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistrefnoTextBox.TabIndex = 235
        Me.C_DistrefnoTextBox.TabStop = False
        '
        'C_DistcustnoTextBox
        '
        Me.C_DistcustnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_custno", True))
        Me.C_DistcustnoTextBox.Location = New System.Drawing.Point(676, 460)
        Me.C_DistcustnoTextBox.MaxLength = 6
        Me.C_DistcustnoTextBox.Name = "C_DistcustnoTextBox"
        Me.C_DistcustnoTextBox.ReadOnly = True
        Me.C_DistcustnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistcustnoTextBox.TabIndex = 233
        Me.C_DistcustnoTextBox.TabStop = False
        '
        'C_DistcashidTextBox
        '
        Me.C_DistcashidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_cashid", True))
        Me.C_DistcashidTextBox.Location = New System.Drawing.Point(721, 290)
        Me.C_DistcashidTextBox.MaxLength = 8
        Me.C_DistcashidTextBox.Name = "C_DistcashidTextBox"
        Me.C_DistcashidTextBox.ReadOnly = True
        Me.C_DistcashidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistcashidTextBox.TabIndex = 231
        Me.C_DistcashidTextBox.TabStop = False
        '
        'C_DistkeyidTextBox
        '
        Me.C_DistkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_keyid", True))
        Me.C_DistkeyidTextBox.Location = New System.Drawing.Point(697, 291)
        Me.C_DistkeyidTextBox.MaxLength = 12
        Me.C_DistkeyidTextBox.Name = "C_DistkeyidTextBox"
        Me.C_DistkeyidTextBox.ReadOnly = True
        Me.C_DistkeyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistkeyidTextBox.TabIndex = 232
        Me.C_DistkeyidTextBox.TabStop = False
        '
        'm_PayColAmt
        '
        Me.m_PayColAmt.Location = New System.Drawing.Point(438, 347)
        Me.m_PayColAmt.MaxLength = 8
        Me.m_PayColAmt.Name = "m_PayColAmt"
        Me.m_PayColAmt.ReadOnly = True
        Me.m_PayColAmt.Size = New System.Drawing.Size(80, 20)
        Me.m_PayColAmt.TabIndex = 226
        Me.m_PayColAmt.TabStop = False
        Me.m_PayColAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_DistdiscamtTextBox
        '
        Me.C_DistdiscamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_DistdiscamtTextBox.Location = New System.Drawing.Point(579, 290)
        Me.C_DistdiscamtTextBox.MaxLength = 12
        Me.C_DistdiscamtTextBox.Name = "C_DistdiscamtTextBox"
        Me.C_DistdiscamtTextBox.ReadOnly = True
        Me.C_DistdiscamtTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistdiscamtTextBox.TabIndex = 0
        Me.C_DistdiscamtTextBox.TabStop = False
        Me.C_DistdiscamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_DistamtpaidTextBox
        '
        Me.C_DistamtpaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_amtpaid", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_DistamtpaidTextBox.Location = New System.Drawing.Point(720, 460)
        Me.C_DistamtpaidTextBox.MaxLength = 12
        Me.C_DistamtpaidTextBox.Name = "C_DistamtpaidTextBox"
        Me.C_DistamtpaidTextBox.ReadOnly = True
        Me.C_DistamtpaidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistamtpaidTextBox.TabIndex = 0
        Me.C_DistamtpaidTextBox.TabStop = False
        Me.C_DistamtpaidTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_PayInvBalance
        '
        Me.m_PayInvBalance.Location = New System.Drawing.Point(352, 425)
        Me.m_PayInvBalance.MaxLength = 8
        Me.m_PayInvBalance.Name = "m_PayInvBalance"
        Me.m_PayInvBalance.ReadOnly = True
        Me.m_PayInvBalance.Size = New System.Drawing.Size(80, 20)
        Me.m_PayInvBalance.TabIndex = 225
        Me.m_PayInvBalance.TabStop = False
        Me.m_PayInvBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_PayDiscBal
        '
        Me.m_PayDiscBal.Location = New System.Drawing.Point(352, 347)
        Me.m_PayDiscBal.MaxLength = 8
        Me.m_PayDiscBal.Name = "m_PayDiscBal"
        Me.m_PayDiscBal.ReadOnly = True
        Me.m_PayDiscBal.Size = New System.Drawing.Size(80, 20)
        Me.m_PayDiscBal.TabIndex = 220
        Me.m_PayDiscBal.TabStop = False
        Me.m_PayDiscBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_Payibal
        '
        Me.m_Payibal.Location = New System.Drawing.Point(266, 347)
        Me.m_Payibal.MaxLength = 8
        Me.m_Payibal.Name = "m_Payibal"
        Me.m_Payibal.ReadOnly = True
        Me.m_Payibal.Size = New System.Drawing.Size(80, 20)
        Me.m_Payibal.TabIndex = 218
        Me.m_Payibal.TabStop = False
        Me.m_Payibal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_PayTerms
        '
        Me.m_PayTerms.Location = New System.Drawing.Point(87, 347)
        Me.m_PayTerms.MaxLength = 8
        Me.m_PayTerms.Name = "m_PayTerms"
        Me.m_PayTerms.ReadOnly = True
        Me.m_PayTerms.Size = New System.Drawing.Size(175, 20)
        Me.m_PayTerms.TabIndex = 216
        Me.m_PayTerms.TabStop = False
        '
        'm_PayInvNo
        '
        Me.m_PayInvNo.Location = New System.Drawing.Point(8, 347)
        Me.m_PayInvNo.MaxLength = 8
        Me.m_PayInvNo.Name = "m_PayInvNo"
        Me.m_PayInvNo.ReadOnly = True
        Me.m_PayInvNo.Size = New System.Drawing.Size(75, 20)
        Me.m_PayInvNo.TabIndex = 214
        Me.m_PayInvNo.TabStop = False
        Me.m_PayInvNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CashCmdCancel
        '
        Me.CashCmdCancel.Location = New System.Drawing.Point(663, 396)
        Me.CashCmdCancel.Name = "CashCmdCancel"
        Me.CashCmdCancel.Size = New System.Drawing.Size(60, 23)
        Me.CashCmdCancel.TabIndex = 13
        Me.CashCmdCancel.Text = "Cancel"
        Me.CashCmdCancel.UseVisualStyleBackColor = True
        '
        'CashCmdApply
        '
        Me.CashCmdApply.Location = New System.Drawing.Point(589, 396)
        Me.CashCmdApply.Name = "CashCmdApply"
        Me.CashCmdApply.Size = New System.Drawing.Size(60, 23)
        Me.CashCmdApply.TabIndex = 12
        Me.CashCmdApply.Text = "Apply"
        Me.CashCmdApply.UseVisualStyleBackColor = True
        '
        'CashC_openbalTextBox
        '
        Me.CashC_openbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_openbal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.CashC_openbalTextBox.Location = New System.Drawing.Point(625, 461)
        Me.CashC_openbalTextBox.MaxLength = 12
        Me.CashC_openbalTextBox.Name = "CashC_openbalTextBox"
        Me.CashC_openbalTextBox.ReadOnly = True
        Me.CashC_openbalTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_openbalTextBox.TabIndex = 209
        Me.CashC_openbalTextBox.TabStop = False
        Me.CashC_openbalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.OrdersDataSet
        '
        'CmdNewBatch
        '
        Me.CmdNewBatch.Location = New System.Drawing.Point(673, 28)
        Me.CmdNewBatch.Name = "CmdNewBatch"
        Me.CmdNewBatch.Size = New System.Drawing.Size(75, 23)
        Me.CmdNewBatch.TabIndex = 4
        Me.CmdNewBatch.TabStop = False
        Me.CmdNewBatch.Text = "New Batch"
        Me.CmdNewBatch.UseVisualStyleBackColor = True
        '
        'CmdSchCrdCard
        '
        Me.CmdSchCrdCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSchCrdCard.Location = New System.Drawing.Point(570, 62)
        Me.CmdSchCrdCard.Name = "CmdSchCrdCard"
        Me.CmdSchCrdCard.Size = New System.Drawing.Size(25, 20)
        Me.CmdSchCrdCard.TabIndex = 6
        Me.CmdSchCrdCard.Text = "....."
        Me.CmdSchCrdCard.UseVisualStyleBackColor = True
        '
        'CashC_cardexpdteTextBox
        '
        Me.CashC_cardexpdteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardexpdte", True))
        Me.CashC_cardexpdteTextBox.Location = New System.Drawing.Point(610, 133)
        Me.CashC_cardexpdteTextBox.MaxLength = 20
        Me.CashC_cardexpdteTextBox.Name = "CashC_cardexpdteTextBox"
        Me.CashC_cardexpdteTextBox.ReadOnly = True
        Me.CashC_cardexpdteTextBox.Size = New System.Drawing.Size(70, 20)
        Me.CashC_cardexpdteTextBox.TabIndex = 206
        Me.CashC_cardexpdteTextBox.TabStop = False
        '
        'CashC_batchTextBox
        '
        Me.CashC_batchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_batch", True))
        Me.CashC_batchTextBox.Location = New System.Drawing.Point(628, 31)
        Me.CashC_batchTextBox.MaxLength = 4
        Me.CashC_batchTextBox.Name = "CashC_batchTextBox"
        Me.CashC_batchTextBox.ReadOnly = True
        Me.CashC_batchTextBox.Size = New System.Drawing.Size(40, 20)
        Me.CashC_batchTextBox.TabIndex = 204
        Me.CashC_batchTextBox.TabStop = False
        Me.CashC_batchTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CashC_cardvcodeTextBox
        '
        Me.CashC_cardvcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardvcode", True))
        Me.CashC_cardvcodeTextBox.Location = New System.Drawing.Point(610, 157)
        Me.CashC_cardvcodeTextBox.MaxLength = 6
        Me.CashC_cardvcodeTextBox.Name = "CashC_cardvcodeTextBox"
        Me.CashC_cardvcodeTextBox.ReadOnly = True
        Me.CashC_cardvcodeTextBox.Size = New System.Drawing.Size(50, 20)
        Me.CashC_cardvcodeTextBox.TabIndex = 202
        Me.CashC_cardvcodeTextBox.TabStop = False
        '
        'CashC_cardnumberTextBox
        '
        Me.CashC_cardnumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardnumber", True))
        Me.CashC_cardnumberTextBox.Location = New System.Drawing.Point(610, 109)
        Me.CashC_cardnumberTextBox.MaxLength = 20
        Me.CashC_cardnumberTextBox.Name = "CashC_cardnumberTextBox"
        Me.CashC_cardnumberTextBox.ReadOnly = True
        Me.CashC_cardnumberTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CashC_cardnumberTextBox.TabIndex = 200
        Me.CashC_cardnumberTextBox.TabStop = False
        '
        'CashC_cardnameTextBox
        '
        Me.CashC_cardnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardname", True))
        Me.CashC_cardnameTextBox.Location = New System.Drawing.Point(610, 85)
        Me.CashC_cardnameTextBox.MaxLength = 30
        Me.CashC_cardnameTextBox.Name = "CashC_cardnameTextBox"
        Me.CashC_cardnameTextBox.ReadOnly = True
        Me.CashC_cardnameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CashC_cardnameTextBox.TabIndex = 198
        Me.CashC_cardnameTextBox.TabStop = False
        '
        'CashC_useridTextBox
        '
        Me.CashC_useridTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_userid", True))
        Me.CashC_useridTextBox.Location = New System.Drawing.Point(621, 2)
        Me.CashC_useridTextBox.MaxLength = 3
        Me.CashC_useridTextBox.Name = "CashC_useridTextBox"
        Me.CashC_useridTextBox.ReadOnly = True
        Me.CashC_useridTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_useridTextBox.TabIndex = 181
        Me.CashC_useridTextBox.TabStop = False
        '
        'CashC_arcodeTextBox
        '
        Me.CashC_arcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_arcode", True))
        Me.CashC_arcodeTextBox.Location = New System.Drawing.Point(598, 2)
        Me.CashC_arcodeTextBox.MaxLength = 1
        Me.CashC_arcodeTextBox.Name = "CashC_arcodeTextBox"
        Me.CashC_arcodeTextBox.ReadOnly = True
        Me.CashC_arcodeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_arcodeTextBox.TabIndex = 182
        Me.CashC_arcodeTextBox.TabStop = False
        '
        'CashC_noteTextBox
        '
        Me.CashC_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_note", True))
        Me.CashC_noteTextBox.Location = New System.Drawing.Point(168, 60)
        Me.CashC_noteTextBox.MaxLength = 65
        Me.CashC_noteTextBox.Name = "CashC_noteTextBox"
        Me.CashC_noteTextBox.Size = New System.Drawing.Size(275, 20)
        Me.CashC_noteTextBox.TabIndex = 5
        '
        'CashC_typeComboBox
        '
        Me.CashC_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_type", True))
        Me.CashC_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PaymentBindingSource, "c_type", True))
        Me.CashC_typeComboBox.DataSource = Me.SelOptionsBindingSource
        Me.CashC_typeComboBox.DisplayMember = "c_selname"
        Me.CashC_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CashC_typeComboBox.FormattingEnabled = True
        Me.CashC_typeComboBox.Location = New System.Drawing.Point(429, 30)
        Me.CashC_typeComboBox.Name = "CashC_typeComboBox"
        Me.CashC_typeComboBox.Size = New System.Drawing.Size(130, 21)
        Me.CashC_typeComboBox.TabIndex = 3
        Me.CashC_typeComboBox.ValueMember = "c_selname"
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSource.Filter = "c_active = True and c_typeid = '10' and c_level = '2'"
        '
        'CashC_amtpaidTextBox
        '
        Me.CashC_amtpaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_amtpaid", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.CashC_amtpaidTextBox.Location = New System.Drawing.Point(335, 31)
        Me.CashC_amtpaidTextBox.MaxLength = 12
        Me.CashC_amtpaidTextBox.Name = "CashC_amtpaidTextBox"
        Me.CashC_amtpaidTextBox.Size = New System.Drawing.Size(85, 20)
        Me.CashC_amtpaidTextBox.TabIndex = 2
        Me.CashC_amtpaidTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CashC_dtepaidDateTimePicker
        '
        Me.CashC_dtepaidDateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
        Me.CashC_dtepaidDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CashC_dtepaidDateTimePicker.Location = New System.Drawing.Point(13, 31)
        Me.CashC_dtepaidDateTimePicker.Name = "CashC_dtepaidDateTimePicker"
        Me.CashC_dtepaidDateTimePicker.Size = New System.Drawing.Size(220, 20)
        Me.CashC_dtepaidDateTimePicker.TabIndex = 0
        '
        'CashC_refnoTextBox
        '
        Me.CashC_refnoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CashC_refnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_refno", True))
        Me.CashC_refnoTextBox.Location = New System.Drawing.Point(242, 31)
        Me.CashC_refnoTextBox.MaxLength = 10
        Me.CashC_refnoTextBox.Name = "CashC_refnoTextBox"
        Me.CashC_refnoTextBox.Size = New System.Drawing.Size(85, 20)
        Me.CashC_refnoTextBox.TabIndex = 1
        '
        'CashC_warehouseTextBox
        '
        Me.CashC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_warehouse", True))
        Me.CashC_warehouseTextBox.Location = New System.Drawing.Point(576, 3)
        Me.CashC_warehouseTextBox.MaxLength = 3
        Me.CashC_warehouseTextBox.Name = "CashC_warehouseTextBox"
        Me.CashC_warehouseTextBox.ReadOnly = True
        Me.CashC_warehouseTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_warehouseTextBox.TabIndex = 184
        Me.CashC_warehouseTextBox.TabStop = False
        '
        'CashC_cashidTextBox
        '
        Me.CashC_cashidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cashid", True))
        Me.CashC_cashidTextBox.Location = New System.Drawing.Point(549, 3)
        Me.CashC_cashidTextBox.MaxLength = 8
        Me.CashC_cashidTextBox.Name = "CashC_cashidTextBox"
        Me.CashC_cashidTextBox.ReadOnly = True
        Me.CashC_cashidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_cashidTextBox.TabIndex = 183
        Me.CashC_cashidTextBox.TabStop = False
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7, Me.RectangleShape6})
        Me.ShapeContainer3.Size = New System.Drawing.Size(761, 478)
        Me.ShapeContainer3.TabIndex = 208
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape7
        '
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(533, 193)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(210, 88)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.CornerRadius = 5
        Me.RectangleShape6.Location = New System.Drawing.Point(532, 55)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(228, 129)
        '
        'CashC_dtepaidTextBox
        '
        Me.CashC_dtepaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_dtepaid", True))
        Me.CashC_dtepaidTextBox.Location = New System.Drawing.Point(598, 286)
        Me.CashC_dtepaidTextBox.MaxLength = 50
        Me.CashC_dtepaidTextBox.Name = "CashC_dtepaidTextBox"
        Me.CashC_dtepaidTextBox.ReadOnly = True
        Me.CashC_dtepaidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_dtepaidTextBox.TabIndex = 0
        Me.CashC_dtepaidTextBox.TabStop = False
        '
        'HistoryC_keyidTextBox
        '
        Me.HistoryC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistoryBindingSource, "c_keyid", True))
        Me.HistoryC_keyidTextBox.Location = New System.Drawing.Point(621, 286)
        Me.HistoryC_keyidTextBox.Name = "HistoryC_keyidTextBox"
        Me.HistoryC_keyidTextBox.ReadOnly = True
        Me.HistoryC_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.HistoryC_keyidTextBox.TabIndex = 0
        Me.HistoryC_keyidTextBox.TabStop = False
        '
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = "History"
        Me.HistoryBindingSource.DataSource = Me.CustomerDataSet
        '
        'C_DistinvnoTextBox
        '
        Me.C_DistinvnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_invno", True))
        Me.C_DistinvnoTextBox.Location = New System.Drawing.Point(597, 459)
        Me.C_DistinvnoTextBox.Name = "C_DistinvnoTextBox"
        Me.C_DistinvnoTextBox.ReadOnly = True
        Me.C_DistinvnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_DistinvnoTextBox.TabIndex = 0
        Me.C_DistinvnoTextBox.TabStop = False
        '
        'CashC_companyTextBox
        '
        Me.CashC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_company", True))
        Me.CashC_companyTextBox.Location = New System.Drawing.Point(673, 287)
        Me.CashC_companyTextBox.MaxLength = 50
        Me.CashC_companyTextBox.Name = "CashC_companyTextBox"
        Me.CashC_companyTextBox.ReadOnly = True
        Me.CashC_companyTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_companyTextBox.TabIndex = 0
        Me.CashC_companyTextBox.TabStop = False
        '
        'CashC_custnoTextBox
        '
        Me.CashC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_custno", True))
        Me.CashC_custnoTextBox.Location = New System.Drawing.Point(645, 287)
        Me.CashC_custnoTextBox.MaxLength = 6
        Me.CashC_custnoTextBox.Name = "CashC_custnoTextBox"
        Me.CashC_custnoTextBox.ReadOnly = True
        Me.CashC_custnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CashC_custnoTextBox.TabIndex = 0
        Me.CashC_custnoTextBox.TabStop = False
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerCust.HistoryTableAdapter = Me.HistoryTableAdapter
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(67, 566)
        Me.m_TypeIDFilterCustNo.MaxLength = 6
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(60, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 58
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(67, 542)
        Me.m_TypeIDFilter.MaxLength = 50
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(243, 20)
        Me.m_TypeIDFilter.TabIndex = 57
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrders
        '
        Me.TableAdapterManagerOrders.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrders.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrders.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DetailKitTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DistributionTableAdapter = Me.DistributionTableAdapter
        Me.TableAdapterManagerOrders.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerOrders.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrders.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PaymentTableAdapter = Me.PaymentTableAdapter
        Me.TableAdapterManagerOrders.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrders.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrders.WDOmasterTableAdapter = Nothing
        '
        'DistributionTableAdapter
        '
        Me.DistributionTableAdapter.ClearBeforeFill = True
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'm_TypeIDFilterPhone
        '
        Me.m_TypeIDFilterPhone.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterPhone.Location = New System.Drawing.Point(185, 565)
        Me.m_TypeIDFilterPhone.MaxLength = 20
        Me.m_TypeIDFilterPhone.Name = "m_TypeIDFilterPhone"
        Me.m_TypeIDFilterPhone.Size = New System.Drawing.Size(125, 20)
        Me.m_TypeIDFilterPhone.TabIndex = 59
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Warehouse"
        Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManager.LookUp1TableAdapter = Nothing
        Me.TableAdapterManager.LookUp2TableAdapter = Nothing
        Me.TableAdapterManager.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Me.SelOptionsTableAdapter
        Me.TableAdapterManager.SysMiscTableAdapter = Nothing
        Me.TableAdapterManager.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Me.TermsTableAdapter
        Me.TableAdapterManager.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'Payment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 614)
        Me.Controls.Add(Label201)
        Me.Controls.Add(Label200)
        Me.Controls.Add(Me.m_TypeIDFilterPhone)
        Me.Controls.Add(Label195)
        Me.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Controls.Add(Label120)
        Me.Controls.Add(Label81)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Label119)
        Me.Controls.Add(Me.m_WarehouseCode)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdPost)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 650)
        Me.MinimumSize = New System.Drawing.Size(800, 650)
        Me.Name = "Payment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payments"
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.BillingTab.ResumeLayout(False)
        Me.BillingTab.PerformLayout()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentTab.ResumeLayout(False)
        Me.PaymentTab.PerformLayout()
        CType(Me.InvoiceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
