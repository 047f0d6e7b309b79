Partial Class CloseGL
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label32 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim C_acctnoLabel As System.Windows.Forms.Label
        Dim C_accttypeLabel As System.Windows.Forms.Label
        Dim C_descripLabel As System.Windows.Forms.Label
        Dim C_debitLabel As System.Windows.Forms.Label
        Dim C_creditLabel As System.Windows.Forms.Label
        Dim Label164 As System.Windows.Forms.Label
        Dim Label163 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CloseGL))
        Me.HistoryC_keyidTextBox = New System.Windows.Forms.TextBox
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet
        Me.InvC_invnoTextBox = New System.Windows.Forms.TextBox
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet
        Me.C_lstclyearTextBox = New System.Windows.Forms.TextBox
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet
        Me.C_curtprdTextBox = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.C_curt06TextBox = New System.Windows.Forms.TextBox
        Me.C_curt05TextBox = New System.Windows.Forms.TextBox
        Me.C_curt04TextBox = New System.Windows.Forms.TextBox
        Me.C_curt03TextBox = New System.Windows.Forms.TextBox
        Me.C_curt02TextBox = New System.Windows.Forms.TextBox
        Me.C_curt01TextBox = New System.Windows.Forms.TextBox
        Me.C_curt13TextBox = New System.Windows.Forms.TextBox
        Me.C_crdnegativeCheckBox = New System.Windows.Forms.CheckBox
        Me.C_periodbalTextBox = New System.Windows.Forms.TextBox
        Me.C_balanceTextBox = New System.Windows.Forms.TextBox
        Me.C_sortseqTextBox = New System.Windows.Forms.TextBox
        Me.AccountsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FormHeader = New System.Windows.Forms.Label
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox
        Me.m_TotDebit = New System.Windows.Forms.TextBox
        Me.m_TotCredit = New System.Windows.Forms.TextBox
        Me.C_acctnoTextBox = New System.Windows.Forms.TextBox
        Me.C_accttypeTextBox = New System.Windows.Forms.TextBox
        Me.C_descripTextBox = New System.Windows.Forms.TextBox
        Me.C_debitTextBox = New System.Windows.Forms.TextBox
        Me.C_creditTextBox = New System.Windows.Forms.TextBox
        Me.m_PostHeader = New System.Windows.Forms.Label
        Me.m_DebitHeader = New System.Windows.Forms.Label
        Me.m_CreditHeader = New System.Windows.Forms.Label
        Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.m_From_DateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.C_lastpostTextbox = New System.Windows.Forms.TextBox
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_lastcloseTextBox = New System.Windows.Forms.TextBox
        Me.m_TotRevenue = New System.Windows.Forms.TextBox
        Me.m_TotCostOfGoods = New System.Windows.Forms.TextBox
        Me.m_TotNetBeForExp = New System.Windows.Forms.TextBox
        Me.m_TotExpense = New System.Windows.Forms.TextBox
        Me.m_TotNet = New System.Windows.Forms.TextBox
        Me.m_TotNetAssets = New System.Windows.Forms.TextBox
        Me.m_TotLiabilty = New System.Windows.Forms.TextBox
        Me.m_TotAssets = New System.Windows.Forms.TextBox
        Me.m_Mth1 = New System.Windows.Forms.Label
        Me.m_Mth2 = New System.Windows.Forms.Label
        Me.m_Mth3 = New System.Windows.Forms.Label
        Me.m_Mth4 = New System.Windows.Forms.Label
        Me.m_Mth8 = New System.Windows.Forms.Label
        Me.m_Mth7 = New System.Windows.Forms.Label
        Me.m_Mth6 = New System.Windows.Forms.Label
        Me.m_Mth5 = New System.Windows.Forms.Label
        Me.m_Mth11 = New System.Windows.Forms.Label
        Me.m_Mth10 = New System.Windows.Forms.Label
        Me.m_Mth9 = New System.Windows.Forms.Label
        Me.m_CurtMth = New System.Windows.Forms.Label
        Me.m_TotBalance = New System.Windows.Forms.TextBox
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdRefresh = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdClsPeriod = New System.Windows.Forms.Button
        Me.CmdClsYear = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JournalTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter
        Me.TableAdapterManagerGL = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
        Me.AccountsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter
        Me.BusStatusTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.BusStatusTableAdapter
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
        Me.LookUp2TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp2TableAdapter
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
        Me.TableAdapterManagerInv = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TermsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
        Me.PrdBalFwdTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.PrdBalFwdTableAdapter
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.BusStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
        Me.PrdBalFwdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrdBalC_keyidTextBox = New System.Windows.Forms.TextBox
        Me.DistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
        Label32 = New System.Windows.Forms.Label
        Label37 = New System.Windows.Forms.Label
        C_acctnoLabel = New System.Windows.Forms.Label
        C_accttypeLabel = New System.Windows.Forms.Label
        C_descripLabel = New System.Windows.Forms.Label
        C_debitLabel = New System.Windows.Forms.Label
        C_creditLabel = New System.Windows.Forms.Label
        Label164 = New System.Windows.Forms.Label
        Label163 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrdBalFwdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(90, 490)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(57, 13)
        Label32.TabIndex = 56
        Label32.Text = "Acct No:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(22, 490)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(39, 13)
        Label37.TabIndex = 55
        Label37.Text = "Type:"
        '
        'C_acctnoLabel
        '
        C_acctnoLabel.AutoSize = True
        C_acctnoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_acctnoLabel.Location = New System.Drawing.Point(34, 60)
        C_acctnoLabel.Name = "C_acctnoLabel"
        C_acctnoLabel.Size = New System.Drawing.Size(51, 15)
        C_acctnoLabel.TabIndex = 4
        C_acctnoLabel.Text = "Acct No."
        '
        'C_accttypeLabel
        '
        C_accttypeLabel.AutoSize = True
        C_accttypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_accttypeLabel.Location = New System.Drawing.Point(98, 60)
        C_accttypeLabel.Name = "C_accttypeLabel"
        C_accttypeLabel.Size = New System.Drawing.Size(33, 15)
        C_accttypeLabel.TabIndex = 5
        C_accttypeLabel.Text = "Type"
        '
        'C_descripLabel
        '
        C_descripLabel.AutoSize = True
        C_descripLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_descripLabel.Location = New System.Drawing.Point(135, 60)
        C_descripLabel.Name = "C_descripLabel"
        C_descripLabel.Size = New System.Drawing.Size(72, 15)
        C_descripLabel.TabIndex = 7
        C_descripLabel.Text = "Description:"
        '
        'C_debitLabel
        '
        C_debitLabel.AutoSize = True
        C_debitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_debitLabel.Location = New System.Drawing.Point(452, 60)
        C_debitLabel.Name = "C_debitLabel"
        C_debitLabel.Size = New System.Drawing.Size(41, 15)
        C_debitLabel.TabIndex = 15
        C_debitLabel.Text = "Debit"
        '
        'C_creditLabel
        '
        C_creditLabel.AutoSize = True
        C_creditLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_creditLabel.Location = New System.Drawing.Point(562, 60)
        C_creditLabel.Name = "C_creditLabel"
        C_creditLabel.Size = New System.Drawing.Size(45, 15)
        C_creditLabel.TabIndex = 17
        C_creditLabel.Text = "Credit"
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.Location = New System.Drawing.Point(5, 461)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(27, 15)
        Label164.TabIndex = 76
        Label164.Text = "To:"
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.Location = New System.Drawing.Point(5, 439)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(44, 15)
        Label163.TabIndex = 75
        Label163.Text = "From:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(446, 397)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(68, 13)
        Label1.TabIndex = 80
        Label1.Text = "Revenues:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(636, 60)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(89, 15)
        Label2.TabIndex = 81
        Label2.Text = "YTD Balance"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(757, 60)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(105, 15)
        Label3.TabIndex = 82
        Label3.Text = "Period Balance"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(608, 14)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(115, 15)
        Label4.TabIndex = 83
        Label4.Text = "Balance Forward"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(154, 6)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(121, 15)
        Label5.TabIndex = 85
        Label5.Text = "Last Journal Posting:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(159, 29)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 15)
        Label6.TabIndex = 87
        Label6.Text = "Last Period Closing:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(468, 418)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(45, 13)
        Label7.TabIndex = 93
        Label7.Text = "COGS:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(448, 467)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(65, 13)
        Label8.TabIndex = 95
        Label8.Text = "Expenses:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(437, 444)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(77, 13)
        Label9.TabIndex = 94
        Label9.Text = "Gross Profit:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(438, 493)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(76, 13)
        Label11.TabIndex = 96
        Label11.Text = "Net Income:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(700, 444)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(72, 13)
        Label10.TabIndex = 102
        Label10.Text = "Net Assets:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(708, 418)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(64, 13)
        Label12.TabIndex = 101
        Label12.Text = "Liabilities:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(724, 397)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(48, 13)
        Label13.TabIndex = 97
        Label13.Text = "Assets:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(237, 369)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(66, 15)
        Label14.TabIndex = 117
        Label14.Text = "Totals....."
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(6, 50)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(400, 4)
        Label19.TabIndex = 242
        '
        'Label20
        '
        Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label20.Location = New System.Drawing.Point(4, 425)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(275, 4)
        Label20.TabIndex = 243
        '
        'Label21
        '
        Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label21.Location = New System.Drawing.Point(418, 435)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(200, 2)
        Label21.TabIndex = 244
        '
        'Label22
        '
        Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label22.Location = New System.Drawing.Point(419, 485)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(200, 2)
        Label22.TabIndex = 245
        '
        'Label23
        '
        Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label23.Location = New System.Drawing.Point(675, 435)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(200, 2)
        Label23.TabIndex = 246
        '
        'Label24
        '
        Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label24.Location = New System.Drawing.Point(3, 389)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(875, 2)
        Label24.TabIndex = 247
        '
        'Label25
        '
        Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label25.Location = New System.Drawing.Point(5, 101)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(875, 2)
        Label25.TabIndex = 248
        '
        'Label26
        '
        Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label26.Location = New System.Drawing.Point(5, 512)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(875, 2)
        Label26.TabIndex = 249
        '
        'HistoryC_keyidTextBox
        '
        Me.HistoryC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistoryBindingSource, "c_keyid", True))
        Me.HistoryC_keyidTextBox.Location = New System.Drawing.Point(622, 398)
        Me.HistoryC_keyidTextBox.Name = "HistoryC_keyidTextBox"
        Me.HistoryC_keyidTextBox.ReadOnly = True
        Me.HistoryC_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.HistoryC_keyidTextBox.TabIndex = 3
        Me.HistoryC_keyidTextBox.TabStop = False
        '
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = "History"
        Me.HistoryBindingSource.DataSource = Me.CustomerDataSet
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvC_invnoTextBox
        '
        Me.InvC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "c_invno", True))
        Me.InvC_invnoTextBox.Location = New System.Drawing.Point(645, 397)
        Me.InvC_invnoTextBox.Name = "InvC_invnoTextBox"
        Me.InvC_invnoTextBox.ReadOnly = True
        Me.InvC_invnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.InvC_invnoTextBox.TabIndex = 2
        Me.InvC_invnoTextBox.TabStop = False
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
        'C_lstclyearTextBox
        '
        Me.C_lstclyearTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_lstclyear", True))
        Me.C_lstclyearTextBox.Location = New System.Drawing.Point(860, 41)
        Me.C_lstclyearTextBox.Name = "C_lstclyearTextBox"
        Me.C_lstclyearTextBox.ReadOnly = True
        Me.C_lstclyearTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_lstclyearTextBox.TabIndex = 1
        Me.C_lstclyearTextBox.TabStop = False
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Warehouse"
        Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_curtprdTextBox
        '
        Me.C_curtprdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_curtprd", True))
        Me.C_curtprdTextBox.Location = New System.Drawing.Point(858, 7)
        Me.C_curtprdTextBox.MaxLength = 2
        Me.C_curtprdTextBox.Name = "C_curtprdTextBox"
        Me.C_curtprdTextBox.ReadOnly = True
        Me.C_curtprdTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_curtprdTextBox.TabIndex = 112
        Me.C_curtprdTextBox.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt11", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox2.Location = New System.Drawing.Point(802, 122)
        Me.TextBox2.MaxLength = 14
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2.TabIndex = 111
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "Accounts"
        Me.AccountsBindingSource.DataSource = Me.GeneralDataSet
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt10", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox3.Location = New System.Drawing.Point(722, 122)
        Me.TextBox3.MaxLength = 14
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(80, 20)
        Me.TextBox3.TabIndex = 110
        Me.TextBox3.TabStop = False
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt09", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox4.Location = New System.Drawing.Point(642, 122)
        Me.TextBox4.MaxLength = 14
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(80, 20)
        Me.TextBox4.TabIndex = 109
        Me.TextBox4.TabStop = False
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt08", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox5.Location = New System.Drawing.Point(562, 122)
        Me.TextBox5.MaxLength = 14
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(80, 20)
        Me.TextBox5.TabIndex = 108
        Me.TextBox5.TabStop = False
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt07", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox6.Location = New System.Drawing.Point(482, 122)
        Me.TextBox6.MaxLength = 14
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(80, 20)
        Me.TextBox6.TabIndex = 107
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt06TextBox
        '
        Me.C_curt06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt06", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_curt06TextBox.Location = New System.Drawing.Point(402, 122)
        Me.C_curt06TextBox.MaxLength = 14
        Me.C_curt06TextBox.Name = "C_curt06TextBox"
        Me.C_curt06TextBox.ReadOnly = True
        Me.C_curt06TextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_curt06TextBox.TabIndex = 106
        Me.C_curt06TextBox.TabStop = False
        Me.C_curt06TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt05TextBox
        '
        Me.C_curt05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt05", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_curt05TextBox.Location = New System.Drawing.Point(322, 122)
        Me.C_curt05TextBox.MaxLength = 14
        Me.C_curt05TextBox.Name = "C_curt05TextBox"
        Me.C_curt05TextBox.ReadOnly = True
        Me.C_curt05TextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_curt05TextBox.TabIndex = 105
        Me.C_curt05TextBox.TabStop = False
        Me.C_curt05TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt04TextBox
        '
        Me.C_curt04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt04", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_curt04TextBox.Location = New System.Drawing.Point(242, 122)
        Me.C_curt04TextBox.MaxLength = 14
        Me.C_curt04TextBox.Name = "C_curt04TextBox"
        Me.C_curt04TextBox.ReadOnly = True
        Me.C_curt04TextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_curt04TextBox.TabIndex = 104
        Me.C_curt04TextBox.TabStop = False
        Me.C_curt04TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt03TextBox
        '
        Me.C_curt03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt03", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_curt03TextBox.Location = New System.Drawing.Point(162, 122)
        Me.C_curt03TextBox.MaxLength = 14
        Me.C_curt03TextBox.Name = "C_curt03TextBox"
        Me.C_curt03TextBox.ReadOnly = True
        Me.C_curt03TextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_curt03TextBox.TabIndex = 103
        Me.C_curt03TextBox.TabStop = False
        Me.C_curt03TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt02TextBox
        '
        Me.C_curt02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt02", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_curt02TextBox.Location = New System.Drawing.Point(82, 122)
        Me.C_curt02TextBox.Name = "C_curt02TextBox"
        Me.C_curt02TextBox.ReadOnly = True
        Me.C_curt02TextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_curt02TextBox.TabIndex = 102
        Me.C_curt02TextBox.TabStop = False
        Me.C_curt02TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt01TextBox
        '
        Me.C_curt01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt01", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_curt01TextBox.Location = New System.Drawing.Point(2, 122)
        Me.C_curt01TextBox.MaxLength = 14
        Me.C_curt01TextBox.Name = "C_curt01TextBox"
        Me.C_curt01TextBox.ReadOnly = True
        Me.C_curt01TextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_curt01TextBox.TabIndex = 101
        Me.C_curt01TextBox.TabStop = False
        Me.C_curt01TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt13TextBox
        '
        Me.C_curt13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt13", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_curt13TextBox.Location = New System.Drawing.Point(621, 32)
        Me.C_curt13TextBox.MaxLength = 14
        Me.C_curt13TextBox.Name = "C_curt13TextBox"
        Me.C_curt13TextBox.ReadOnly = True
        Me.C_curt13TextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_curt13TextBox.TabIndex = 100
        Me.C_curt13TextBox.TabStop = False
        Me.C_curt13TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_crdnegativeCheckBox
        '
        Me.C_crdnegativeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AccountsBindingSource, "c_crdnegative", True))
        Me.C_crdnegativeCheckBox.Location = New System.Drawing.Point(829, 7)
        Me.C_crdnegativeCheckBox.Name = "C_crdnegativeCheckBox"
        Me.C_crdnegativeCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.C_crdnegativeCheckBox.TabIndex = 99
        Me.C_crdnegativeCheckBox.TabStop = False
        Me.C_crdnegativeCheckBox.UseVisualStyleBackColor = True
        '
        'C_periodbalTextBox
        '
        Me.C_periodbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_periodbal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        ' Amount displays (this, C_balance, C_debit, C_credit): Mono validates every control on Close and cannot parse their empty text back, which kept the form from closing.
        Me.C_periodbalTextBox.CausesValidation = False
        Me.C_periodbalTextBox.Location = New System.Drawing.Point(759, 78)
        Me.C_periodbalTextBox.Name = "C_periodbalTextBox"
        Me.C_periodbalTextBox.ReadOnly = True
        Me.C_periodbalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_periodbalTextBox.TabIndex = 6
        Me.C_periodbalTextBox.TabStop = False
        Me.C_periodbalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_balanceTextBox
        '
        Me.C_balanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_balance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_balanceTextBox.CausesValidation = False
        Me.C_balanceTextBox.Location = New System.Drawing.Point(622, 78)
        Me.C_balanceTextBox.MaxLength = 14
        Me.C_balanceTextBox.Name = "C_balanceTextBox"
        Me.C_balanceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_balanceTextBox.TabIndex = 4
        Me.C_balanceTextBox.TabStop = False
        Me.C_balanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_sortseqTextBox
        '
        Me.C_sortseqTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_sortseq", True))
        Me.C_sortseqTextBox.Location = New System.Drawing.Point(859, 29)
        Me.C_sortseqTextBox.MaxLength = 3
        Me.C_sortseqTextBox.Name = "C_sortseqTextBox"
        Me.C_sortseqTextBox.ReadOnly = True
        Me.C_sortseqTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_sortseqTextBox.TabIndex = 98
        Me.C_sortseqTextBox.TabStop = False
        '
        'AccountsDataGridView
        '
        Me.AccountsDataGridView.AllowUserToAddRows = False
        Me.AccountsDataGridView.AllowUserToDeleteRows = False
        Me.AccountsDataGridView.AllowUserToResizeColumns = False
        Me.AccountsDataGridView.AllowUserToResizeRows = False
        Me.AccountsDataGridView.AutoGenerateColumns = False
        Me.AccountsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn1})
        Me.AccountsDataGridView.DataSource = Me.AccountsBindingSource
        Me.AccountsDataGridView.Location = New System.Drawing.Point(7, 149)
        Me.AccountsDataGridView.Name = "AccountsDataGridView"
        Me.AccountsDataGridView.RowHeadersWidth = 20
        Me.AccountsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AccountsDataGridView.Size = New System.Drawing.Size(870, 216)
        Me.AccountsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_acctno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_accttype"
        Me.DataGridViewTextBoxColumn4.HeaderText = "TP"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 25
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 65
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 210
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_debit"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_credit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_balance"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn7.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_periodbal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn8.HeaderText = "Prd Balance"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_sortseq"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Sort"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 35
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_curt13"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn21.HeaderText = "Bal Forward"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_crdnegative"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_crdnegative"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(4, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(148, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Close Period/Year..."
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(149, 486)
        Me.m_TypeIDFilterCustNo.MaxLength = 8
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(75, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 1
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(63, 486)
        Me.m_TypeIDFilter.MaxLength = 1
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(20, 20)
        Me.m_TypeIDFilter.TabIndex = 0
        '
        'm_TotDebit
        '
        Me.m_TotDebit.Location = New System.Drawing.Point(309, 367)
        Me.m_TotDebit.MaxLength = 14
        Me.m_TotDebit.Name = "m_TotDebit"
        Me.m_TotDebit.Size = New System.Drawing.Size(100, 20)
        Me.m_TotDebit.TabIndex = 57
        Me.m_TotDebit.TabStop = False
        Me.m_TotDebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotCredit
        '
        Me.m_TotCredit.Location = New System.Drawing.Point(413, 367)
        Me.m_TotCredit.MaxLength = 14
        Me.m_TotCredit.Name = "m_TotCredit"
        Me.m_TotCredit.Size = New System.Drawing.Size(100, 20)
        Me.m_TotCredit.TabIndex = 58
        Me.m_TotCredit.TabStop = False
        Me.m_TotCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_acctnoTextBox
        '
        Me.C_acctnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_acctno", True))
        Me.C_acctnoTextBox.Location = New System.Drawing.Point(36, 78)
        Me.C_acctnoTextBox.MaxLength = 8
        Me.C_acctnoTextBox.Name = "C_acctnoTextBox"
        Me.C_acctnoTextBox.ReadOnly = True
        Me.C_acctnoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_acctnoTextBox.TabIndex = 4
        Me.C_acctnoTextBox.TabStop = False
        '
        'C_accttypeTextBox
        '
        Me.C_accttypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_accttype", True))
        Me.C_accttypeTextBox.Location = New System.Drawing.Point(104, 78)
        Me.C_accttypeTextBox.MaxLength = 1
        Me.C_accttypeTextBox.Name = "C_accttypeTextBox"
        Me.C_accttypeTextBox.ReadOnly = True
        Me.C_accttypeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_accttypeTextBox.TabIndex = 0
        Me.C_accttypeTextBox.TabStop = False
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_descrip", True))
        Me.C_descripTextBox.Location = New System.Drawing.Point(136, 78)
        Me.C_descripTextBox.MaxLength = 50
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.ReadOnly = True
        Me.C_descripTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_descripTextBox.TabIndex = 0
        Me.C_descripTextBox.TabStop = False
        '
        'C_debitTextBox
        '
        Me.C_debitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_debit", True))
        Me.C_debitTextBox.CausesValidation = False
        Me.C_debitTextBox.Location = New System.Drawing.Point(395, 78)
        Me.C_debitTextBox.MaxLength = 14
        Me.C_debitTextBox.Name = "C_debitTextBox"
        Me.C_debitTextBox.ReadOnly = True
        Me.C_debitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_debitTextBox.TabIndex = 16
        Me.C_debitTextBox.TabStop = False
        Me.C_debitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_creditTextBox
        '
        Me.C_creditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_credit", True))
        Me.C_creditTextBox.CausesValidation = False
        Me.C_creditTextBox.Location = New System.Drawing.Point(509, 78)
        Me.C_creditTextBox.MaxLength = 14
        Me.C_creditTextBox.Name = "C_creditTextBox"
        Me.C_creditTextBox.ReadOnly = True
        Me.C_creditTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_creditTextBox.TabIndex = 18
        Me.C_creditTextBox.TabStop = False
        Me.C_creditTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_PostHeader
        '
        Me.m_PostHeader.AutoSize = True
        Me.m_PostHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PostHeader.Location = New System.Drawing.Point(653, 478)
        Me.m_PostHeader.Name = "m_PostHeader"
        Me.m_PostHeader.Size = New System.Drawing.Size(219, 15)
        Me.m_PostHeader.TabIndex = 63
        Me.m_PostHeader.Text = "Year End Close Has Completed..."
        '
        'm_DebitHeader
        '
        Me.m_DebitHeader.AutoSize = True
        Me.m_DebitHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_DebitHeader.Location = New System.Drawing.Point(421, 38)
        Me.m_DebitHeader.Name = "m_DebitHeader"
        Me.m_DebitHeader.Size = New System.Drawing.Size(55, 15)
        Me.m_DebitHeader.TabIndex = 64
        Me.m_DebitHeader.Text = "Increase"
        '
        'm_CreditHeader
        '
        Me.m_CreditHeader.AutoSize = True
        Me.m_CreditHeader.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_CreditHeader.Location = New System.Drawing.Point(522, 38)
        Me.m_CreditHeader.Name = "m_CreditHeader"
        Me.m_CreditHeader.Size = New System.Drawing.Size(69, 15)
        Me.m_CreditHeader.TabIndex = 65
        Me.m_CreditHeader.Text = "(Decrease)"
        '
        'm_To_DateTimePicker
        '
        Me.m_To_DateTimePicker.Enabled = False
        Me.m_To_DateTimePicker.Location = New System.Drawing.Point(50, 459)
        Me.m_To_DateTimePicker.Name = "m_To_DateTimePicker"
        Me.m_To_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_To_DateTimePicker.TabIndex = 78
        Me.m_To_DateTimePicker.TabStop = False
        '
        'm_From_DateTimePicker
        '
        Me.m_From_DateTimePicker.Enabled = False
        Me.m_From_DateTimePicker.Location = New System.Drawing.Point(50, 435)
        Me.m_From_DateTimePicker.Name = "m_From_DateTimePicker"
        Me.m_From_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_From_DateTimePicker.TabIndex = 77
        Me.m_From_DateTimePicker.TabStop = False
        '
        'C_lastpostTextbox
        '
        Me.C_lastpostTextbox.CausesValidation = False
        Me.C_lastpostTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLsystemBindingSource, "c_lastpost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_lastpostTextbox.Location = New System.Drawing.Point(277, 3)
        Me.C_lastpostTextbox.MaxLength = 20
        Me.C_lastpostTextbox.Name = "C_lastpostTextbox"
        Me.C_lastpostTextbox.ReadOnly = True
        Me.C_lastpostTextbox.Size = New System.Drawing.Size(125, 20)
        Me.C_lastpostTextbox.TabIndex = 84
        Me.C_lastpostTextbox.TabStop = False
        Me.C_lastpostTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GLsystemBindingSource
        '
        Me.GLsystemBindingSource.DataMember = "GLsystem"
        Me.GLsystemBindingSource.DataSource = Me.GeneralDataSet
        '
        'C_lastcloseTextBox
        '
        Me.C_lastcloseTextBox.CausesValidation = False
        Me.C_lastcloseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLsystemBindingSource, "c_lastclose", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_lastcloseTextBox.Location = New System.Drawing.Point(277, 26)
        Me.C_lastcloseTextBox.MaxLength = 20
        Me.C_lastcloseTextBox.Name = "C_lastcloseTextBox"
        Me.C_lastcloseTextBox.ReadOnly = True
        Me.C_lastcloseTextBox.Size = New System.Drawing.Size(125, 20)
        Me.C_lastcloseTextBox.TabIndex = 86
        Me.C_lastcloseTextBox.TabStop = False
        Me.C_lastcloseTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_TotRevenue
        '
        Me.m_TotRevenue.Location = New System.Drawing.Point(516, 392)
        Me.m_TotRevenue.MaxLength = 14
        Me.m_TotRevenue.Name = "m_TotRevenue"
        Me.m_TotRevenue.ReadOnly = True
        Me.m_TotRevenue.Size = New System.Drawing.Size(100, 20)
        Me.m_TotRevenue.TabIndex = 88
        Me.m_TotRevenue.TabStop = False
        Me.m_TotRevenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotCostOfGoods
        '
        Me.m_TotCostOfGoods.Location = New System.Drawing.Point(516, 413)
        Me.m_TotCostOfGoods.MaxLength = 14
        Me.m_TotCostOfGoods.Name = "m_TotCostOfGoods"
        Me.m_TotCostOfGoods.ReadOnly = True
        Me.m_TotCostOfGoods.Size = New System.Drawing.Size(100, 20)
        Me.m_TotCostOfGoods.TabIndex = 89
        Me.m_TotCostOfGoods.TabStop = False
        Me.m_TotCostOfGoods.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotNetBeForExp
        '
        Me.m_TotNetBeForExp.Location = New System.Drawing.Point(516, 439)
        Me.m_TotNetBeForExp.MaxLength = 14
        Me.m_TotNetBeForExp.Name = "m_TotNetBeForExp"
        Me.m_TotNetBeForExp.Size = New System.Drawing.Size(100, 20)
        Me.m_TotNetBeForExp.TabIndex = 90
        Me.m_TotNetBeForExp.TabStop = False
        Me.m_TotNetBeForExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotExpense
        '
        Me.m_TotExpense.Location = New System.Drawing.Point(516, 463)
        Me.m_TotExpense.MaxLength = 14
        Me.m_TotExpense.Name = "m_TotExpense"
        Me.m_TotExpense.ReadOnly = True
        Me.m_TotExpense.Size = New System.Drawing.Size(100, 20)
        Me.m_TotExpense.TabIndex = 91
        Me.m_TotExpense.TabStop = False
        Me.m_TotExpense.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotNet
        '
        Me.m_TotNet.Location = New System.Drawing.Point(516, 489)
        Me.m_TotNet.MaxLength = 14
        Me.m_TotNet.Name = "m_TotNet"
        Me.m_TotNet.Size = New System.Drawing.Size(100, 20)
        Me.m_TotNet.TabIndex = 92
        Me.m_TotNet.TabStop = False
        Me.m_TotNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotNetAssets
        '
        Me.m_TotNetAssets.Location = New System.Drawing.Point(774, 439)
        Me.m_TotNetAssets.MaxLength = 14
        Me.m_TotNetAssets.Name = "m_TotNetAssets"
        Me.m_TotNetAssets.Size = New System.Drawing.Size(100, 20)
        Me.m_TotNetAssets.TabIndex = 100
        Me.m_TotNetAssets.TabStop = False
        Me.m_TotNetAssets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotLiabilty
        '
        Me.m_TotLiabilty.Location = New System.Drawing.Point(774, 413)
        Me.m_TotLiabilty.MaxLength = 14
        Me.m_TotLiabilty.Name = "m_TotLiabilty"
        Me.m_TotLiabilty.ReadOnly = True
        Me.m_TotLiabilty.Size = New System.Drawing.Size(100, 20)
        Me.m_TotLiabilty.TabIndex = 99
        Me.m_TotLiabilty.TabStop = False
        Me.m_TotLiabilty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotAssets
        '
        Me.m_TotAssets.Location = New System.Drawing.Point(774, 392)
        Me.m_TotAssets.MaxLength = 14
        Me.m_TotAssets.Name = "m_TotAssets"
        Me.m_TotAssets.ReadOnly = True
        Me.m_TotAssets.Size = New System.Drawing.Size(100, 20)
        Me.m_TotAssets.TabIndex = 98
        Me.m_TotAssets.TabStop = False
        Me.m_TotAssets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_Mth1
        '
        Me.m_Mth1.AutoSize = True
        Me.m_Mth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth1.Location = New System.Drawing.Point(3, 104)
        Me.m_Mth1.Name = "m_Mth1"
        Me.m_Mth1.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth1.TabIndex = 103
        Me.m_Mth1.Text = "Last Mth"
        '
        'm_Mth2
        '
        Me.m_Mth2.AutoSize = True
        Me.m_Mth2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth2.Location = New System.Drawing.Point(82, 104)
        Me.m_Mth2.Name = "m_Mth2"
        Me.m_Mth2.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth2.TabIndex = 104
        Me.m_Mth2.Text = "Last Mth"
        '
        'm_Mth3
        '
        Me.m_Mth3.AutoSize = True
        Me.m_Mth3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth3.Location = New System.Drawing.Point(161, 104)
        Me.m_Mth3.Name = "m_Mth3"
        Me.m_Mth3.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth3.TabIndex = 105
        Me.m_Mth3.Text = "Last Mth"
        '
        'm_Mth4
        '
        Me.m_Mth4.AutoSize = True
        Me.m_Mth4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth4.Location = New System.Drawing.Point(241, 104)
        Me.m_Mth4.Name = "m_Mth4"
        Me.m_Mth4.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth4.TabIndex = 106
        Me.m_Mth4.Text = "Last Mth"
        '
        'm_Mth8
        '
        Me.m_Mth8.AutoSize = True
        Me.m_Mth8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth8.Location = New System.Drawing.Point(561, 105)
        Me.m_Mth8.Name = "m_Mth8"
        Me.m_Mth8.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth8.TabIndex = 110
        Me.m_Mth8.Text = "Last Mth"
        '
        'm_Mth7
        '
        Me.m_Mth7.AutoSize = True
        Me.m_Mth7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth7.Location = New System.Drawing.Point(480, 105)
        Me.m_Mth7.Name = "m_Mth7"
        Me.m_Mth7.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth7.TabIndex = 109
        Me.m_Mth7.Text = "Last Mth"
        '
        'm_Mth6
        '
        Me.m_Mth6.AutoSize = True
        Me.m_Mth6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth6.Location = New System.Drawing.Point(401, 105)
        Me.m_Mth6.Name = "m_Mth6"
        Me.m_Mth6.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth6.TabIndex = 108
        Me.m_Mth6.Text = "Last Mth"
        '
        'm_Mth5
        '
        Me.m_Mth5.AutoSize = True
        Me.m_Mth5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth5.Location = New System.Drawing.Point(321, 105)
        Me.m_Mth5.Name = "m_Mth5"
        Me.m_Mth5.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth5.TabIndex = 107
        Me.m_Mth5.Text = "Last Mth"
        '
        'm_Mth11
        '
        Me.m_Mth11.AutoSize = True
        Me.m_Mth11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth11.Location = New System.Drawing.Point(801, 104)
        Me.m_Mth11.Name = "m_Mth11"
        Me.m_Mth11.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth11.TabIndex = 114
        Me.m_Mth11.Text = "Last Mth"
        '
        'm_Mth10
        '
        Me.m_Mth10.AutoSize = True
        Me.m_Mth10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth10.Location = New System.Drawing.Point(720, 104)
        Me.m_Mth10.Name = "m_Mth10"
        Me.m_Mth10.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth10.TabIndex = 113
        Me.m_Mth10.Text = "Last Mth"
        '
        'm_Mth9
        '
        Me.m_Mth9.AutoSize = True
        Me.m_Mth9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Mth9.Location = New System.Drawing.Point(641, 104)
        Me.m_Mth9.Name = "m_Mth9"
        Me.m_Mth9.Size = New System.Drawing.Size(54, 15)
        Me.m_Mth9.TabIndex = 112
        Me.m_Mth9.Text = "Last Mth"
        '
        'm_CurtMth
        '
        Me.m_CurtMth.AutoSize = True
        Me.m_CurtMth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_CurtMth.Location = New System.Drawing.Point(777, 38)
        Me.m_CurtMth.Name = "m_CurtMth"
        Me.m_CurtMth.Size = New System.Drawing.Size(54, 15)
        Me.m_CurtMth.TabIndex = 115
        Me.m_CurtMth.Text = "Last Mth"
        '
        'm_TotBalance
        '
        Me.m_TotBalance.Location = New System.Drawing.Point(516, 367)
        Me.m_TotBalance.MaxLength = 14
        Me.m_TotBalance.Name = "m_TotBalance"
        Me.m_TotBalance.Size = New System.Drawing.Size(100, 20)
        Me.m_TotBalance.TabIndex = 116
        Me.m_TotBalance.TabStop = False
        Me.m_TotBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.AccountsBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(884, 25)
        Me.BaseBindingNavigator.TabIndex = 118
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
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
        Me.CmdRefresh.Image = My.Resources.Resources.Refresh
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(62, 22)
        Me.CmdRefresh.Text = "Refresh"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'CmdClsPeriod
        '
        Me.CmdClsPeriod.Location = New System.Drawing.Point(58, 398)
        Me.CmdClsPeriod.Name = "CmdClsPeriod"
        Me.CmdClsPeriod.Size = New System.Drawing.Size(75, 23)
        Me.CmdClsPeriod.TabIndex = 119
        Me.CmdClsPeriod.TabStop = False
        Me.CmdClsPeriod.Text = "Close Period"
        Me.CmdClsPeriod.UseVisualStyleBackColor = True
        '
        'CmdClsYear
        '
        Me.CmdClsYear.Location = New System.Drawing.Point(165, 398)
        Me.CmdClsYear.Name = "CmdClsYear"
        Me.CmdClsYear.Size = New System.Drawing.Size(75, 23)
        Me.CmdClsYear.TabIndex = 120
        Me.CmdClsYear.TabStop = False
        Me.CmdClsYear.Text = "Close Year"
        Me.CmdClsYear.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 517)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(798, 13)
        Me.Label15.TabIndex = 121
        Me.Label15.Text = "1) Close Period at the end of the last working day of each month making sure to Po" & _
            "st Journal before closing... (Close before posting any transactions into the nex" & _
            "t period)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 531)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(849, 13)
        Me.Label16.TabIndex = 122
        Me.Label16.Text = "2) Close Year after closing the 12th period on the last working day of the year m" & _
            "aking sure to Post Journal before closing... (Close before posting any transacti" & _
            "ons into the new year)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 545)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(672, 13)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "3) Period Close - will push the current balances into history and Zero Out Period" & _
            " Balance for next Period, will also calculate Finance Charges..."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 559)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(803, 26)
        Me.Label18.TabIndex = 124
        Me.Label18.Text = resources.GetString("Label18.Text")
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "Journal"
        Me.JournalBindingSource.DataSource = Me.GeneralDataSet
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerGL
        '
        Me.TableAdapterManagerGL.AccountsTableAdapter = Me.AccountsTableAdapter
        Me.TableAdapterManagerGL.apDetailsTableAdapter = Nothing
        Me.TableAdapterManagerGL.apDistributionTableAdapter = Nothing
        Me.TableAdapterManagerGL.apMasterTableAdapter = Nothing
        Me.TableAdapterManagerGL.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManagerGL.apRegisterTableAdapter = Nothing
        Me.TableAdapterManagerGL.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerGL.BusStatusTableAdapter = Me.BusStatusTableAdapter
        Me.TableAdapterManagerGL.GLsystemTableAdapter = Me.GLsystemTableAdapter
        Me.TableAdapterManagerGL.JournalTableAdapter = Nothing
        Me.TableAdapterManagerGL.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManagerGL.RegisterTempTableAdapter = Nothing
        Me.TableAdapterManagerGL.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManagerGL.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'BusStatusTableAdapter
        '
        Me.BusStatusTableAdapter.ClearBeforeFill = True
        '
        'GLsystemTableAdapter
        '
        Me.GLsystemTableAdapter.ClearBeforeFill = True
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
        Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp1TableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp2TableAdapter = Me.LookUp2TableAdapter
        Me.TableAdapterManagerSys.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SalesCallTableAdapter = Nothing
        Me.TableAdapterManagerSys.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SysMiscTableAdapter = Nothing
        Me.TableAdapterManagerSys.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManagerSys.TermsTableAdapter = Nothing
        Me.TableAdapterManagerSys.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManagerSys.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerSys.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManagerSys.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManagerSys.UsersTableAdapter = Nothing
        Me.TableAdapterManagerSys.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManagerSys.ZipcodeTableAdapter = Nothing
        '
        'LookUp2TableAdapter
        '
        Me.LookUp2TableAdapter.ClearBeforeFill = True
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.SystemDataSet
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInv
        '
        Me.TableAdapterManagerInv.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInv.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerInv.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerInv.DetailKitTableAdapter = Nothing
        Me.TableAdapterManagerInv.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerInv.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerInv.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerInv.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerInv.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInv.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerInv.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerInv.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerInv.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerInv.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerInv.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInv.WDOmasterTableAdapter = Nothing
        '
        'TermsBindingSource
        '
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.SystemDataSet
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerCust.HistoryTableAdapter = Me.HistoryTableAdapter
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Me.PrdBalFwdTableAdapter
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'PrdBalFwdTableAdapter
        '
        Me.PrdBalFwdTableAdapter.ClearBeforeFill = True
        '
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.OrdersDataSet
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Nothing
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Nothing
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInvt.poShipToTableAdapter = Nothing
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Me.VendorTableAdapter
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me.InventoryDataSet
        '
        'BusStatusBindingSource
        '
        Me.BusStatusBindingSource.DataMember = "BusStatus"
        Me.BusStatusBindingSource.DataSource = Me.GeneralDataSet
        '
        'LookUp2BindingSource
        '
        Me.LookUp2BindingSource.DataMember = "LookUp2"
        Me.LookUp2BindingSource.DataSource = Me.SystemDataSet
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.OrdersDataSet
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'PrdBalFwdBindingSource
        '
        Me.PrdBalFwdBindingSource.DataMember = "PrdBalFwd"
        Me.PrdBalFwdBindingSource.DataSource = Me.CustomerDataSet
        '
        'PrdBalC_keyidTextBox
        '
        Me.PrdBalC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrdBalFwdBindingSource, "c_keyid", True))
        Me.PrdBalC_keyidTextBox.Location = New System.Drawing.Point(623, 445)
        Me.PrdBalC_keyidTextBox.Name = "PrdBalC_keyidTextBox"
        Me.PrdBalC_keyidTextBox.ReadOnly = True
        Me.PrdBalC_keyidTextBox.Size = New System.Drawing.Size(10, 20)
        Me.PrdBalC_keyidTextBox.TabIndex = 250
        Me.PrdBalC_keyidTextBox.TabStop = False
        '
        'DistributionBindingSource
        '
        Me.DistributionBindingSource.DataMember = "Distribution"
        Me.DistributionBindingSource.DataSource = Me.OrdersDataSet
        '
        'DistributionTableAdapter
        '
        Me.DistributionTableAdapter.ClearBeforeFill = True
        '
        'CloseGL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.PrdBalC_keyidTextBox)
        Me.Controls.Add(Label26)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Label22)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CmdClsYear)
        Me.Controls.Add(Me.CmdClsPeriod)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Me.m_TotBalance)
        Me.Controls.Add(Me.C_curtprdTextBox)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.C_curt06TextBox)
        Me.Controls.Add(Me.C_curt05TextBox)
        Me.Controls.Add(Me.C_curt04TextBox)
        Me.Controls.Add(Me.C_curt03TextBox)
        Me.Controls.Add(Me.C_curt02TextBox)
        Me.Controls.Add(Me.C_curt01TextBox)
        Me.Controls.Add(Me.C_curt13TextBox)
        Me.Controls.Add(Me.C_crdnegativeCheckBox)
        Me.Controls.Add(Me.C_periodbalTextBox)
        Me.Controls.Add(Me.C_balanceTextBox)
        Me.Controls.Add(Me.C_sortseqTextBox)
        Me.Controls.Add(Me.AccountsDataGridView)
        Me.Controls.Add(Me.m_CurtMth)
        Me.Controls.Add(Me.m_Mth11)
        Me.Controls.Add(Me.m_Mth10)
        Me.Controls.Add(Me.m_Mth9)
        Me.Controls.Add(Me.m_Mth8)
        Me.Controls.Add(Me.m_Mth7)
        Me.Controls.Add(Me.m_Mth6)
        Me.Controls.Add(Me.m_Mth5)
        Me.Controls.Add(Me.m_Mth4)
        Me.Controls.Add(Me.m_Mth3)
        Me.Controls.Add(Me.m_Mth2)
        Me.Controls.Add(Me.m_Mth1)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.m_TotNetAssets)
        Me.Controls.Add(Me.m_TotLiabilty)
        Me.Controls.Add(Me.m_TotAssets)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.m_TotNet)
        Me.Controls.Add(Me.m_TotExpense)
        Me.Controls.Add(Me.m_TotNetBeForExp)
        Me.Controls.Add(Me.m_TotCostOfGoods)
        Me.Controls.Add(Me.m_TotRevenue)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.C_lastcloseTextBox)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.C_lastpostTextbox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_To_DateTimePicker)
        Me.Controls.Add(Me.m_From_DateTimePicker)
        Me.Controls.Add(Label164)
        Me.Controls.Add(Label163)
        Me.Controls.Add(Me.m_CreditHeader)
        Me.Controls.Add(Me.m_DebitHeader)
        Me.Controls.Add(Me.m_PostHeader)
        Me.Controls.Add(C_creditLabel)
        Me.Controls.Add(Me.C_creditTextBox)
        Me.Controls.Add(C_debitLabel)
        Me.Controls.Add(Me.C_debitTextBox)
        Me.Controls.Add(C_descripLabel)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(C_accttypeLabel)
        Me.Controls.Add(Me.C_accttypeTextBox)
        Me.Controls.Add(C_acctnoLabel)
        Me.Controls.Add(Me.C_acctnoTextBox)
        Me.Controls.Add(Me.m_TotCredit)
        Me.Controls.Add(Me.m_TotDebit)
        Me.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Controls.Add(Label32)
        Me.Controls.Add(Label37)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.HistoryC_keyidTextBox)
        Me.Controls.Add(Me.InvC_invnoTextBox)
        Me.Controls.Add(Me.C_lstclyearTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "CloseGL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Close General Ledger"
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrdBalFwdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
