Partial Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim Label197 As System.Windows.Forms.Label
    Dim Label121 As System.Windows.Forms.Label
    Dim Label94 As System.Windows.Forms.Label
    Dim Label16 As System.Windows.Forms.Label
    Dim Label15 As System.Windows.Forms.Label
    Dim Label14 As System.Windows.Forms.Label
    Dim Label12 As System.Windows.Forms.Label
    Dim Label11 As System.Windows.Forms.Label
    Dim C_invnoLabel As System.Windows.Forms.Label
    Dim Label3 As System.Windows.Forms.Label
    Dim Label122 As System.Windows.Forms.Label
    Dim Label123 As System.Windows.Forms.Label
    Dim Label34 As System.Windows.Forms.Label
    Dim Label33 As System.Windows.Forms.Label
    Dim Label31 As System.Windows.Forms.Label
    Dim Label30 As System.Windows.Forms.Label
    Dim Label29 As System.Windows.Forms.Label
    Dim Label28 As System.Windows.Forms.Label
    Dim Label27 As System.Windows.Forms.Label
    Dim Label26 As System.Windows.Forms.Label
    Dim Label89 As System.Windows.Forms.Label
    Dim Label90 As System.Windows.Forms.Label
    Dim Label91 As System.Windows.Forms.Label
    Dim Label92 As System.Windows.Forms.Label
    Dim Label25 As System.Windows.Forms.Label
    Dim Label24 As System.Windows.Forms.Label
    Dim Label23 As System.Windows.Forms.Label
    Dim Label22 As System.Windows.Forms.Label
    Dim Label21 As System.Windows.Forms.Label
    Dim Label20 As System.Windows.Forms.Label
    Dim Label19 As System.Windows.Forms.Label
    Dim Label18 As System.Windows.Forms.Label
    Dim Label86 As System.Windows.Forms.Label
    Dim C_dteshipLabel1 As System.Windows.Forms.Label
    Dim Label1 As System.Windows.Forms.Label
    Dim Label2 As System.Windows.Forms.Label
    Dim Label4 As System.Windows.Forms.Label
    Dim Label5 As System.Windows.Forms.Label
    Dim Label6 As System.Windows.Forms.Label
    Dim Label37 As System.Windows.Forms.Label
    Dim Label7 As System.Windows.Forms.Label
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShipOrdersUnDo))
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.m_GetNextPanelHeader = New System.Windows.Forms.Label()
    Me.CmdCancelEdit = New System.Windows.Forms.Button()
    Me.CmdApply = New System.Windows.Forms.Button()
    Me.FormHeader = New System.Windows.Forms.Label()
    Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
    Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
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
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
    Me.TableAdapterManagerOrds = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
    Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
    Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
    Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
    Me.LostSalesTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter()
    Me.C_userctTextBox = New System.Windows.Forms.TextBox()
    Me.C_dteconfirmDispyTextBox = New System.Windows.Forms.TextBox()
    Me.C_dteupdatedTextBox = New System.Windows.Forms.TextBox()
    Me.C_shipnoTextBox = New System.Windows.Forms.TextBox()
    Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
    Me.C_addressTextBox = New System.Windows.Forms.TextBox()
    Me.C_companyTextBox = New System.Windows.Forms.TextBox()
    Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
    Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
    Me.C_totbalpluscolTextBox = New System.Windows.Forms.TextBox()
    Me.C_ibalTextBox = New System.Windows.Forms.TextBox()
    Me.C_cashdiscCheckBox = New System.Windows.Forms.CheckBox()
    Me.C_discbalTextBox = New System.Windows.Forms.TextBox()
    Me.C_discamtTextBox = New System.Windows.Forms.TextBox()
    Me.C_colamtTextBox = New System.Windows.Forms.TextBox()
    Me.C_totsaleTextBox = New System.Windows.Forms.TextBox()
    Me.C_shipamtTextBox = New System.Windows.Forms.TextBox()
    Me.C_shippingCheckBox = New System.Windows.Forms.CheckBox()
    Me.C_salestaxCheckBox = New System.Windows.Forms.CheckBox()
    Me.C_subtotalTextBox = New System.Windows.Forms.TextBox()
    Me.DetailsDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.c_altqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.c_typesale = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.c_subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ShipC_subtotalTextBox = New System.Windows.Forms.TextBox()
    Me.ShipC_totpriceTextBox = New System.Windows.Forms.TextBox()
    Me.ShipC_funitpriceTextBox = New System.Windows.Forms.TextBox()
    Me.ShipC_runitpriceTextBox = New System.Windows.Forms.TextBox()
    Me.SystemDataSet = New EvmeRel.SystemDataSet()
    Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.TermsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter()
    Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
    Me.LookUp1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LookUp1TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter()
    Me.C_sltaxTextBox = New System.Windows.Forms.TextBox()
    Me.Comt3ShipToCmd = New System.Windows.Forms.Button()
    Me.Comt2ShipToCmd = New System.Windows.Forms.Button()
    Me.Comt1ShipToCmd = New System.Windows.Forms.Button()
    Me.C_mapcodeTextBox = New System.Windows.Forms.TextBox()
    Me.C_deptcodeTextBox = New System.Windows.Forms.TextBox()
    Me.C_taxcodeTextBox = New System.Windows.Forms.TextBox()
    Me.C_terrcodeTextBox = New System.Windows.Forms.TextBox()
    Me.C_comt3TextBox = New System.Windows.Forms.TextBox()
    Me.C_comt2TextBox = New System.Windows.Forms.TextBox()
    Me.C_comt1TextBox = New System.Windows.Forms.TextBox()
    Me.C_ponumTextBox = New System.Windows.Forms.TextBox()
    Me.C_shipviaComboBox = New System.Windows.Forms.ComboBox()
    Me.C_routeTextBox = New System.Windows.Forms.TextBox()
    Me.C_termsComboBox = New System.Windows.Forms.ComboBox()
    Me.C_dteconfirmDateTimePicker = New System.Windows.Forms.DateTimePicker()
    Me.C_dteshipDateTimePicker = New System.Windows.Forms.DateTimePicker()
    Me.C_typeorderTextBox = New System.Windows.Forms.TextBox()
    Me.C_statcodeTextBox = New System.Windows.Forms.TextBox()
    Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
    Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
    Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
    Me.C_userspTextBox = New System.Windows.Forms.TextBox()
    Me.C_usercfTextBox = New System.Windows.Forms.TextBox()
    Me.C_dteclosedTextBox = New System.Windows.Forms.TextBox()
    Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.InvC_invnoTextBox = New System.Windows.Forms.TextBox()
    Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
    Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
    Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
    Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
    Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
    Me.BillingC_custnoTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ShipToC_shipnoTextBox = New System.Windows.Forms.TextBox()
    Me.m_GetNextPanel = New System.Windows.Forms.Panel()
    Me.m_GetNextQuit = New System.Windows.Forms.Button()
    Me.m_GetNextSearch = New System.Windows.Forms.Button()
    Me.m_GetNextPanelOrdNo = New System.Windows.Forms.TextBox()
    Me.DetailC_keyidTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_invtkeyidTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_invnoTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_dteshipTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aloc3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_locationTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_costTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_taxableTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_statcodeTextBox = New System.Windows.Forms.TextBox()
    Me.C_sttaxTextBox = New System.Windows.Forms.TextBox()
    Me.C_cttaxTextBox = New System.Windows.Forms.TextBox()
    Me.C_cytaxTextBox = New System.Windows.Forms.TextBox()
    Me.C_taxableTextBox = New System.Windows.Forms.TextBox()
    Me.C_wholesaleTextBox = New System.Windows.Forms.TextBox()
    Me.C_costTextBox = New System.Windows.Forms.TextBox()
    Me.C_discdaysTextBox = New System.Windows.Forms.TextBox()
    Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.HistC_keyidTextBox = New System.Windows.Forms.TextBox()
    Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LostSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.C_warehouseTextBox = New System.Windows.Forms.TextBox()
    Me.C_dterequireDateTimePicker = New System.Windows.Forms.DateTimePicker()
    Me.C_dtedueTextBox = New System.Windows.Forms.TextBox()
    Me.C_cardidTextBox = New System.Windows.Forms.TextBox()
    Me.C_useredTextBox = New System.Windows.Forms.TextBox()
    Me.C_taxitemCheckBox = New System.Windows.Forms.CheckBox()
    Me.C_inhouseCheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_warehouseTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_itemnoTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_descripTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_qtyordTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_chopsizeTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_footage2TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_uomTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_classTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_typeTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_typesaleTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_comt1TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_shipfromTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_qtyshipTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_qtybackTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discid6TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aloc2TextBox = New System.Windows.Forms.TextBox()
    Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
    Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
    Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
    Me.ShipToC_mdvendorTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_glvendorTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_mbvendorTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_fbvendorTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_taxitemCheckBox = New System.Windows.Forms.CheckBox()
    Me.C_addonTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_discclassTextBox = New System.Windows.Forms.TextBox()
    Me.C_convquoteCheckBox = New System.Windows.Forms.CheckBox()
    Me.LookUp2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LookUp2TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp2TableAdapter()
    Me.PoShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PoShipToTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.poShipToTableAdapter()
    Me.ItemC_keyidTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_alocTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_onhandTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_wasteTextBox = New System.Windows.Forms.TextBox()
    Label197 = New System.Windows.Forms.Label()
    Label121 = New System.Windows.Forms.Label()
    Label94 = New System.Windows.Forms.Label()
    Label16 = New System.Windows.Forms.Label()
    Label15 = New System.Windows.Forms.Label()
    Label14 = New System.Windows.Forms.Label()
    Label12 = New System.Windows.Forms.Label()
    Label11 = New System.Windows.Forms.Label()
    C_invnoLabel = New System.Windows.Forms.Label()
    Label3 = New System.Windows.Forms.Label()
    Label122 = New System.Windows.Forms.Label()
    Label123 = New System.Windows.Forms.Label()
    Label34 = New System.Windows.Forms.Label()
    Label33 = New System.Windows.Forms.Label()
    Label31 = New System.Windows.Forms.Label()
    Label30 = New System.Windows.Forms.Label()
    Label29 = New System.Windows.Forms.Label()
    Label28 = New System.Windows.Forms.Label()
    Label27 = New System.Windows.Forms.Label()
    Label26 = New System.Windows.Forms.Label()
    Label89 = New System.Windows.Forms.Label()
    Label90 = New System.Windows.Forms.Label()
    Label91 = New System.Windows.Forms.Label()
    Label92 = New System.Windows.Forms.Label()
    Label25 = New System.Windows.Forms.Label()
    Label24 = New System.Windows.Forms.Label()
    Label23 = New System.Windows.Forms.Label()
    Label22 = New System.Windows.Forms.Label()
    Label21 = New System.Windows.Forms.Label()
    Label20 = New System.Windows.Forms.Label()
    Label19 = New System.Windows.Forms.Label()
    Label18 = New System.Windows.Forms.Label()
    Label86 = New System.Windows.Forms.Label()
    C_dteshipLabel1 = New System.Windows.Forms.Label()
    Label1 = New System.Windows.Forms.Label()
    Label2 = New System.Windows.Forms.Label()
    Label4 = New System.Windows.Forms.Label()
    Label5 = New System.Windows.Forms.Label()
    Label6 = New System.Windows.Forms.Label()
    Label37 = New System.Windows.Forms.Label()
    Label7 = New System.Windows.Forms.Label()
    CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.BaseBindingNavigator.SuspendLayout()
    CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.m_GetNextPanel.SuspendLayout()
    CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label197
    '
    Label197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label197.Location = New System.Drawing.Point(11, 31)
    Label197.Name = "Label197"
    Label197.Size = New System.Drawing.Size(870, 4)
    Label197.TabIndex = 237
    '
    'Label121
    '
    Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label121.Location = New System.Drawing.Point(19, 106)
    Label121.Name = "Label121"
    Label121.Size = New System.Drawing.Size(750, 2)
    Label121.TabIndex = 255
    '
    'Label94
    '
    Label94.AutoSize = True
    Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label94.Location = New System.Drawing.Point(412, 42)
    Label94.Name = "Label94"
    Label94.Size = New System.Drawing.Size(36, 15)
    Label94.TabIndex = 254
    Label94.Text = "User:"
    '
    'Label16
    '
    Label16.AutoSize = True
    Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label16.Location = New System.Drawing.Point(569, 87)
    Label16.Name = "Label16"
    Label16.Size = New System.Drawing.Size(67, 15)
    Label16.TabIndex = 253
    Label16.Text = "Confirmed:"
    '
    'Label15
    '
    Label15.AutoSize = True
    Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label15.Location = New System.Drawing.Point(553, 66)
    Label15.Name = "Label15"
    Label15.Size = New System.Drawing.Size(83, 15)
    Label15.TabIndex = 252
    Label15.Text = "Last Updated:"
    '
    'Label14
    '
    Label14.AutoSize = True
    Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label14.Location = New System.Drawing.Point(13, 67)
    Label14.Name = "Label14"
    Label14.Size = New System.Drawing.Size(56, 15)
    Label14.TabIndex = 251
    Label14.Text = "ShipTo:"
    '
    'Label12
    '
    Label12.AutoSize = True
    Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label12.Location = New System.Drawing.Point(287, 42)
    Label12.Name = "Label12"
    Label12.Size = New System.Drawing.Size(68, 15)
    Label12.TabIndex = 250
    Label12.Text = "ShipTo No:"
    '
    'Label11
    '
    Label11.AutoSize = True
    Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label11.Location = New System.Drawing.Point(171, 42)
    Label11.Name = "Label11"
    Label11.Size = New System.Drawing.Size(51, 15)
    Label11.TabIndex = 249
    Label11.Text = "Acct No:"
    '
    'C_invnoLabel
    '
    C_invnoLabel.AutoSize = True
    C_invnoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    C_invnoLabel.Location = New System.Drawing.Point(12, 42)
    C_invnoLabel.Name = "C_invnoLabel"
    C_invnoLabel.Size = New System.Drawing.Size(69, 15)
    C_invnoLabel.TabIndex = 246
    C_invnoLabel.Text = "Order No:"
    '
    'Label3
    '
    Label3.AutoSize = True
    Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label3.Location = New System.Drawing.Point(561, 43)
    Label3.Name = "Label3"
    Label3.Size = New System.Drawing.Size(75, 15)
    Label3.TabIndex = 248
    Label3.Text = "Create Date:"
    '
    'Label122
    '
    Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label122.Location = New System.Drawing.Point(569, 201)
    Label122.Name = "Label122"
    Label122.Size = New System.Drawing.Size(200, 2)
    Label122.TabIndex = 277
    '
    'Label123
    '
    Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label123.Location = New System.Drawing.Point(529, 253)
    Label123.Name = "Label123"
    Label123.Size = New System.Drawing.Size(240, 2)
    Label123.TabIndex = 276
    '
    'Label34
    '
    Label34.AutoSize = True
    Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label34.Location = New System.Drawing.Point(561, 283)
    Label34.Name = "Label34"
    Label34.Size = New System.Drawing.Size(106, 15)
    Label34.TabIndex = 275
    Label34.Text = "Discount Balance:"
    '
    'Label33
    '
    Label33.AutoSize = True
    Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label33.Location = New System.Drawing.Point(609, 262)
    Label33.Name = "Label33"
    Label33.Size = New System.Drawing.Size(58, 15)
    Label33.TabIndex = 274
    Label33.Text = "Discount:"
    '
    'Label31
    '
    Label31.AutoSize = True
    Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label31.Location = New System.Drawing.Point(580, 232)
    Label31.Name = "Label31"
    Label31.Size = New System.Drawing.Size(85, 15)
    Label31.TabIndex = 273
    Label31.Text = "Total Balance:"
    '
    'Label30
    '
    Label30.AutoSize = True
    Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label30.Location = New System.Drawing.Point(537, 210)
    Label30.Name = "Label30"
    Label30.Size = New System.Drawing.Size(130, 15)
    Label30.TabIndex = 272
    Label30.Text = "Extra Payment / Credit:"
    '
    'Label29
    '
    Label29.AutoSize = True
    Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label29.Location = New System.Drawing.Point(603, 160)
    Label29.Name = "Label29"
    Label29.Size = New System.Drawing.Size(59, 15)
    Label29.TabIndex = 271
    Label29.Text = "Shipping:"
    '
    'Label28
    '
    Label28.AutoSize = True
    Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label28.Location = New System.Drawing.Point(602, 139)
    Label28.Name = "Label28"
    Label28.Size = New System.Drawing.Size(64, 15)
    Label28.TabIndex = 270
    Label28.Text = "Sales Tax:"
    '
    'Label27
    '
    Label27.AutoSize = True
    Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label27.Location = New System.Drawing.Point(590, 182)
    Label27.Name = "Label27"
    Label27.Size = New System.Drawing.Size(76, 15)
    Label27.TabIndex = 268
    Label27.Text = "Total Sale:"
    '
    'Label26
    '
    Label26.AutoSize = True
    Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label26.Location = New System.Drawing.Point(604, 116)
    Label26.Name = "Label26"
    Label26.Size = New System.Drawing.Size(62, 15)
    Label26.TabIndex = 267
    Label26.Text = "Sub Total:"
    '
    'Label89
    '
    Label89.AutoSize = True
    Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label89.Location = New System.Drawing.Point(243, 632)
    Label89.Name = "Label89"
    Label89.Size = New System.Drawing.Size(72, 30)
    Label89.TabIndex = 282
    Label89.Text = "Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total Sale"
    '
    'Label90
    '
    Label90.AutoSize = True
    Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label90.Location = New System.Drawing.Point(161, 632)
    Label90.Name = "Label90"
    Label90.Size = New System.Drawing.Size(70, 30)
    Label90.TabIndex = 281
    Label90.Text = "Final" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
    '
    'Label91
    '
    Label91.AutoSize = True
    Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label91.Location = New System.Drawing.Point(82, 632)
    Label91.Name = "Label91"
    Label91.Size = New System.Drawing.Size(70, 30)
    Label91.TabIndex = 280
    Label91.Text = "Discount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
    '
    'Label92
    '
    Label92.AutoSize = True
    Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label92.Location = New System.Drawing.Point(5, 632)
    Label92.Name = "Label92"
    Label92.Size = New System.Drawing.Size(70, 30)
    Label92.TabIndex = 279
    Label92.Text = "Regular" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
    '
    'Label25
    '
    Label25.AutoSize = True
    Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label25.Location = New System.Drawing.Point(237, 159)
    Label25.Name = "Label25"
    Label25.Size = New System.Drawing.Size(64, 15)
    Label25.TabIndex = 307
    Label25.Text = "Map Code"
    '
    'Label24
    '
    Label24.AutoSize = True
    Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label24.Location = New System.Drawing.Point(160, 159)
    Label24.Name = "Label24"
    Label24.Size = New System.Drawing.Size(63, 15)
    Label24.TabIndex = 306
    Label24.Text = "Salesman"
    '
    'Label23
    '
    Label23.AutoSize = True
    Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label23.Location = New System.Drawing.Point(95, 159)
    Label23.Name = "Label23"
    Label23.Size = New System.Drawing.Size(59, 15)
    Label23.TabIndex = 305
    Label23.Text = "Tax Code"
    '
    'Label22
    '
    Label22.AutoSize = True
    Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label22.Location = New System.Drawing.Point(23, 159)
    Label22.Name = "Label22"
    Label22.Size = New System.Drawing.Size(61, 15)
    Label22.TabIndex = 304
    Label22.Text = "Terr Code"
    '
    'Label21
    '
    Label21.AutoSize = True
    Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label21.Location = New System.Drawing.Point(432, 112)
    Label21.Name = "Label21"
    Label21.Size = New System.Drawing.Size(72, 15)
    Label21.TabIndex = 300
    Label21.Text = "PO Number"
    '
    'Label20
    '
    Label20.AutoSize = True
    Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label20.Location = New System.Drawing.Point(68, 112)
    Label20.Name = "Label20"
    Label20.Size = New System.Drawing.Size(42, 15)
    Label20.TabIndex = 299
    Label20.Text = "Terms"
    '
    'Label19
    '
    Label19.AutoSize = True
    Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label19.Location = New System.Drawing.Point(247, 112)
    Label19.Name = "Label19"
    Label19.Size = New System.Drawing.Size(49, 15)
    Label19.TabIndex = 298
    Label19.Text = "ShipVIA"
    '
    'Label18
    '
    Label18.AutoSize = True
    Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label18.Location = New System.Drawing.Point(362, 112)
    Label18.Name = "Label18"
    Label18.Size = New System.Drawing.Size(40, 15)
    Label18.TabIndex = 297
    Label18.Text = "Route"
    '
    'Label86
    '
    Label86.AutoSize = True
    Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label86.Location = New System.Drawing.Point(8, 273)
    Label86.Name = "Label86"
    Label86.Size = New System.Drawing.Size(96, 15)
    Label86.TabIndex = 314
    Label86.Text = "Un-Post Date:"
    '
    'C_dteshipLabel1
    '
    C_dteshipLabel1.AutoSize = True
    C_dteshipLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    C_dteshipLabel1.Location = New System.Drawing.Point(268, 274)
    C_dteshipLabel1.Name = "C_dteshipLabel1"
    C_dteshipLabel1.Size = New System.Drawing.Size(73, 15)
    C_dteshipLabel1.TabIndex = 313
    C_dteshipLabel1.Text = "Post Date:"
    '
    'Label1
    '
    Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label1.Location = New System.Drawing.Point(527, 108)
    Label1.Name = "Label1"
    Label1.Size = New System.Drawing.Size(2, 200)
    Label1.TabIndex = 319
    '
    'Label2
    '
    Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label2.Location = New System.Drawing.Point(768, 107)
    Label2.Name = "Label2"
    Label2.Size = New System.Drawing.Size(2, 200)
    Label2.TabIndex = 320
    '
    'Label4
    '
    Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label4.Location = New System.Drawing.Point(529, 306)
    Label4.Name = "Label4"
    Label4.Size = New System.Drawing.Size(240, 2)
    Label4.TabIndex = 321
    '
    'Label5
    '
    Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label5.Location = New System.Drawing.Point(7, 318)
    Label5.Name = "Label5"
    Label5.Size = New System.Drawing.Size(870, 4)
    Label5.TabIndex = 326
    '
    'Label6
    '
    Label6.AutoSize = True
    Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label6.Location = New System.Drawing.Point(19, 50)
    Label6.Name = "Label6"
    Label6.Size = New System.Drawing.Size(155, 15)
    Label6.TabIndex = 248
    Label6.Text = "Enter Next Order Number..."
    '
    'Label37
    '
    Label37.AutoSize = True
    Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label37.Location = New System.Drawing.Point(492, 43)
    Label37.Name = "Label37"
    Label37.Size = New System.Drawing.Size(30, 15)
    Label37.TabIndex = 408
    Label37.Text = "WH:"
    '
    'Label7
    '
    Label7.AutoSize = True
    Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label7.Location = New System.Drawing.Point(426, 634)
    Label7.Name = "Label7"
    Label7.Size = New System.Drawing.Size(437, 45)
    Label7.TabIndex = 414
    Label7.Text = resources.GetString("Label7.Text")
    '
    'm_GetNextPanelHeader
    '
    Me.m_GetNextPanelHeader.AutoSize = True
    Me.m_GetNextPanelHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.m_GetNextPanelHeader.Location = New System.Drawing.Point(6, 13)
    Me.m_GetNextPanelHeader.Name = "m_GetNextPanelHeader"
    Me.m_GetNextPanelHeader.Size = New System.Drawing.Size(190, 15)
    Me.m_GetNextPanelHeader.TabIndex = 247
    Me.m_GetNextPanelHeader.Text = "Un-Post Shipment Process..."
    '
    'CmdCancelEdit
    '
    Me.CmdCancelEdit.Location = New System.Drawing.Point(339, 659)
    Me.CmdCancelEdit.Name = "CmdCancelEdit"
    Me.CmdCancelEdit.Size = New System.Drawing.Size(60, 27)
    Me.CmdCancelEdit.TabIndex = 28
    Me.CmdCancelEdit.Text = "Cancel"
    Me.CmdCancelEdit.UseVisualStyleBackColor = True
    '
    'CmdApply
    '
    Me.CmdApply.BackColor = System.Drawing.Color.YellowGreen
    Me.CmdApply.ForeColor = System.Drawing.SystemColors.ControlText
    Me.CmdApply.Location = New System.Drawing.Point(340, 628)
    Me.CmdApply.Name = "CmdApply"
    Me.CmdApply.Size = New System.Drawing.Size(60, 27)
    Me.CmdApply.TabIndex = 26
    Me.CmdApply.Text = "Un-Post"
    Me.CmdApply.UseVisualStyleBackColor = False
    '
    'FormHeader
    '
    Me.FormHeader.AutoSize = True
    Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormHeader.Location = New System.Drawing.Point(8, 10)
    Me.FormHeader.Name = "FormHeader"
    Me.FormHeader.Size = New System.Drawing.Size(118, 16)
    Me.FormHeader.TabIndex = 31
    Me.FormHeader.Text = "Template Setup"
    '
    'BaseBindingNavigator
    '
    Me.BaseBindingNavigator.AddNewItem = Nothing
    Me.BaseBindingNavigator.BindingSource = Me.DetailsBindingSource
    Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
    Me.BaseBindingNavigator.DeleteItem = Nothing
    Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1})
    Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 689)
    Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
    Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
    Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
    Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
    Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
    Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
    Me.BaseBindingNavigator.Size = New System.Drawing.Size(884, 25)
    Me.BaseBindingNavigator.TabIndex = 32
    Me.BaseBindingNavigator.Text = "BindingNavigator1"
    '
    'DetailsBindingSource
    '
    Me.DetailsBindingSource.DataMember = "Details"
    Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
    '
    'OrdersDataSet
    '
    Me.OrdersDataSet.DataSetName = "OrdersDataSet"
    Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
    Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 23)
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
    'MasterBindingSource
    '
    Me.MasterBindingSource.DataMember = "Master"
    Me.MasterBindingSource.DataSource = Me.OrdersDataSet
    '
    'MasterTableAdapter
    '
    Me.MasterTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManagerOrds
    '
    Me.TableAdapterManagerOrds.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManagerOrds.CalendarTableAdapter = Nothing
    Me.TableAdapterManagerOrds.CardTranTableAdapter = Nothing
    Me.TableAdapterManagerOrds.DetailKitTableAdapter = Me.DetailKitTableAdapter
    Me.TableAdapterManagerOrds.DetailsTableAdapter = Me.DetailsTableAdapter
    Me.TableAdapterManagerOrds.DistributionTableAdapter = Nothing
    Me.TableAdapterManagerOrds.InvoiceTableAdapter = Me.InvoiceTableAdapter
    Me.TableAdapterManagerOrds.LostSalesTableAdapter = Me.LostSalesTableAdapter
    Me.TableAdapterManagerOrds.MasterTableAdapter = Me.MasterTableAdapter
    Me.TableAdapterManagerOrds.PaymentTableAdapter = Nothing
    Me.TableAdapterManagerOrds.PrintBatchTableAdapter = Nothing
    Me.TableAdapterManagerOrds.PrintQueueTableAdapter = Nothing
    Me.TableAdapterManagerOrds.TempDistributionTableAdapter = Nothing
    Me.TableAdapterManagerOrds.TempPaymentTableAdapter = Nothing
    Me.TableAdapterManagerOrds.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    Me.TableAdapterManagerOrds.WDOmasterTableAdapter = Nothing
    '
    'DetailKitTableAdapter
    '
    Me.DetailKitTableAdapter.ClearBeforeFill = True
    '
    'DetailsTableAdapter
    '
    Me.DetailsTableAdapter.ClearBeforeFill = True
    '
    'InvoiceTableAdapter
    '
    Me.InvoiceTableAdapter.ClearBeforeFill = True
    '
    'LostSalesTableAdapter
    '
    Me.LostSalesTableAdapter.ClearBeforeFill = True
    '
    'C_userctTextBox
    '
    Me.C_userctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_userct", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_userctTextBox.Location = New System.Drawing.Point(450, 39)
    Me.C_userctTextBox.MaxLength = 3
    Me.C_userctTextBox.Name = "C_userctTextBox"
    Me.C_userctTextBox.ReadOnly = True
    Me.C_userctTextBox.Size = New System.Drawing.Size(30, 21)
    Me.C_userctTextBox.TabIndex = 243
    Me.C_userctTextBox.TabStop = False
    Me.C_userctTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_dteconfirmDispyTextBox
    '
    Me.C_dteconfirmDispyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteconfirm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "MM/dd/yyyy hh:mm tt"))
    Me.C_dteconfirmDispyTextBox.Location = New System.Drawing.Point(639, 84)
    Me.C_dteconfirmDispyTextBox.Name = "C_dteconfirmDispyTextBox"
    Me.C_dteconfirmDispyTextBox.ReadOnly = True
    Me.C_dteconfirmDispyTextBox.Size = New System.Drawing.Size(130, 21)
    Me.C_dteconfirmDispyTextBox.TabIndex = 244
    Me.C_dteconfirmDispyTextBox.TabStop = False
    Me.C_dteconfirmDispyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_dteupdatedTextBox
    '
    Me.C_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "MM/dd/yyyy hh:mm tt"))
    Me.C_dteupdatedTextBox.Location = New System.Drawing.Point(639, 63)
    Me.C_dteupdatedTextBox.Name = "C_dteupdatedTextBox"
    Me.C_dteupdatedTextBox.ReadOnly = True
    Me.C_dteupdatedTextBox.Size = New System.Drawing.Size(130, 21)
    Me.C_dteupdatedTextBox.TabIndex = 238
    Me.C_dteupdatedTextBox.TabStop = False
    Me.C_dteupdatedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_shipnoTextBox
    '
    Me.C_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_shipnoTextBox.Location = New System.Drawing.Point(358, 39)
    Me.C_shipnoTextBox.MaxLength = 6
    Me.C_shipnoTextBox.Name = "C_shipnoTextBox"
    Me.C_shipnoTextBox.ReadOnly = True
    Me.C_shipnoTextBox.Size = New System.Drawing.Size(50, 21)
    Me.C_shipnoTextBox.TabIndex = 241
    Me.C_shipnoTextBox.TabStop = False
    '
    'C_custnoTextBox
    '
    Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_custnoTextBox.Location = New System.Drawing.Point(225, 39)
    Me.C_custnoTextBox.MaxLength = 6
    Me.C_custnoTextBox.Name = "C_custnoTextBox"
    Me.C_custnoTextBox.ReadOnly = True
    Me.C_custnoTextBox.Size = New System.Drawing.Size(50, 21)
    Me.C_custnoTextBox.TabIndex = 239
    Me.C_custnoTextBox.TabStop = False
    '
    'C_addressTextBox
    '
    Me.C_addressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_address", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_addressTextBox.Location = New System.Drawing.Point(74, 84)
    Me.C_addressTextBox.MaxLength = 100
    Me.C_addressTextBox.Name = "C_addressTextBox"
    Me.C_addressTextBox.ReadOnly = True
    Me.C_addressTextBox.Size = New System.Drawing.Size(350, 21)
    Me.C_addressTextBox.TabIndex = 242
    Me.C_addressTextBox.TabStop = False
    '
    'C_companyTextBox
    '
    Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_companyTextBox.Location = New System.Drawing.Point(74, 63)
    Me.C_companyTextBox.MaxLength = 50
    Me.C_companyTextBox.Name = "C_companyTextBox"
    Me.C_companyTextBox.ReadOnly = True
    Me.C_companyTextBox.Size = New System.Drawing.Size(250, 21)
    Me.C_companyTextBox.TabIndex = 240
    Me.C_companyTextBox.TabStop = False
    '
    'C_invnoTextBox
    '
    Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_invnoTextBox.Location = New System.Drawing.Point(84, 39)
    Me.C_invnoTextBox.MaxLength = 8
    Me.C_invnoTextBox.Name = "C_invnoTextBox"
    Me.C_invnoTextBox.ReadOnly = True
    Me.C_invnoTextBox.Size = New System.Drawing.Size(75, 21)
    Me.C_invnoTextBox.TabIndex = 247
    Me.C_invnoTextBox.TabStop = False
    '
    'C_dteaddedTextBox
    '
    Me.C_dteaddedTextBox.CausesValidation = False
    Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "MM/dd/yyyy hh:mm tt"))
    Me.C_dteaddedTextBox.Location = New System.Drawing.Point(639, 41)
    Me.C_dteaddedTextBox.MaxLength = 20
    Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
    Me.C_dteaddedTextBox.ReadOnly = True
    Me.C_dteaddedTextBox.Size = New System.Drawing.Size(130, 21)
    Me.C_dteaddedTextBox.TabIndex = 245
    Me.C_dteaddedTextBox.TabStop = False
    Me.C_dteaddedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_totbalpluscolTextBox
    '
    Me.C_totbalpluscolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totbalpluscol", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_totbalpluscolTextBox.Location = New System.Drawing.Point(668, 230)
    Me.C_totbalpluscolTextBox.MaxLength = 12
    Me.C_totbalpluscolTextBox.Name = "C_totbalpluscolTextBox"
    Me.C_totbalpluscolTextBox.ReadOnly = True
    Me.C_totbalpluscolTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_totbalpluscolTextBox.TabIndex = 262
    Me.C_totbalpluscolTextBox.TabStop = False
    Me.C_totbalpluscolTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'C_ibalTextBox
    '
    Me.C_ibalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ibal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_ibalTextBox.Location = New System.Drawing.Point(557, 230)
    Me.C_ibalTextBox.MaxLength = 12
    Me.C_ibalTextBox.Name = "C_ibalTextBox"
    Me.C_ibalTextBox.ReadOnly = True
    Me.C_ibalTextBox.Size = New System.Drawing.Size(20, 21)
    Me.C_ibalTextBox.TabIndex = 264
    Me.C_ibalTextBox.TabStop = False
    '
    'C_cashdiscCheckBox
    '
    Me.C_cashdiscCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MasterBindingSource, "c_cashdisc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_cashdiscCheckBox.Location = New System.Drawing.Point(587, 262)
    Me.C_cashdiscCheckBox.Name = "C_cashdiscCheckBox"
    Me.C_cashdiscCheckBox.Size = New System.Drawing.Size(15, 20)
    Me.C_cashdiscCheckBox.TabIndex = 265
    Me.C_cashdiscCheckBox.TabStop = False
    Me.C_cashdiscCheckBox.UseVisualStyleBackColor = True
    '
    'C_discbalTextBox
    '
    Me.C_discbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discbal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_discbalTextBox.Location = New System.Drawing.Point(668, 280)
    Me.C_discbalTextBox.MaxLength = 12
    Me.C_discbalTextBox.Name = "C_discbalTextBox"
    Me.C_discbalTextBox.ReadOnly = True
    Me.C_discbalTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_discbalTextBox.TabIndex = 261
    Me.C_discbalTextBox.TabStop = False
    Me.C_discbalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'C_discamtTextBox
    '
    Me.C_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_discamtTextBox.Location = New System.Drawing.Point(668, 259)
    Me.C_discamtTextBox.MaxLength = 12
    Me.C_discamtTextBox.Name = "C_discamtTextBox"
    Me.C_discamtTextBox.ReadOnly = True
    Me.C_discamtTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_discamtTextBox.TabIndex = 257
    Me.C_discamtTextBox.TabStop = False
    Me.C_discamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'C_colamtTextBox
    '
    Me.C_colamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_colamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_colamtTextBox.Location = New System.Drawing.Point(668, 207)
    Me.C_colamtTextBox.MaxLength = 12
    Me.C_colamtTextBox.Name = "C_colamtTextBox"
    Me.C_colamtTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_colamtTextBox.TabIndex = 266
    Me.C_colamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'C_totsaleTextBox
    '
    Me.C_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_totsaleTextBox.Location = New System.Drawing.Point(668, 179)
    Me.C_totsaleTextBox.MaxLength = 12
    Me.C_totsaleTextBox.Name = "C_totsaleTextBox"
    Me.C_totsaleTextBox.ReadOnly = True
    Me.C_totsaleTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_totsaleTextBox.TabIndex = 260
    Me.C_totsaleTextBox.TabStop = False
    Me.C_totsaleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'C_shipamtTextBox
    '
    Me.C_shipamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_shipamtTextBox.Location = New System.Drawing.Point(668, 157)
    Me.C_shipamtTextBox.MaxLength = 12
    Me.C_shipamtTextBox.Name = "C_shipamtTextBox"
    Me.C_shipamtTextBox.ReadOnly = True
    Me.C_shipamtTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_shipamtTextBox.TabIndex = 259
    Me.C_shipamtTextBox.TabStop = False
    Me.C_shipamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'C_shippingCheckBox
    '
    Me.C_shippingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MasterBindingSource, "c_shipping", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_shippingCheckBox.Location = New System.Drawing.Point(585, 159)
    Me.C_shippingCheckBox.Name = "C_shippingCheckBox"
    Me.C_shippingCheckBox.Size = New System.Drawing.Size(15, 20)
    Me.C_shippingCheckBox.TabIndex = 258
    Me.C_shippingCheckBox.TabStop = False
    Me.C_shippingCheckBox.UseVisualStyleBackColor = True
    '
    'C_salestaxCheckBox
    '
    Me.C_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MasterBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_salestaxCheckBox.Location = New System.Drawing.Point(585, 138)
    Me.C_salestaxCheckBox.Name = "C_salestaxCheckBox"
    Me.C_salestaxCheckBox.Size = New System.Drawing.Size(15, 20)
    Me.C_salestaxCheckBox.TabIndex = 269
    Me.C_salestaxCheckBox.UseVisualStyleBackColor = True
    '
    'C_subtotalTextBox
    '
    Me.C_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_subtotalTextBox.Location = New System.Drawing.Point(668, 114)
    Me.C_subtotalTextBox.MaxLength = 12
    Me.C_subtotalTextBox.Name = "C_subtotalTextBox"
    Me.C_subtotalTextBox.ReadOnly = True
    Me.C_subtotalTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_subtotalTextBox.TabIndex = 263
    Me.C_subtotalTextBox.TabStop = False
    Me.C_subtotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'DetailsDataGridView
    '
    Me.DetailsDataGridView.AllowUserToAddRows = False
    Me.DetailsDataGridView.AllowUserToDeleteRows = False
    Me.DetailsDataGridView.AllowUserToResizeColumns = False
    Me.DetailsDataGridView.AllowUserToResizeRows = False
    Me.DetailsDataGridView.AutoGenerateColumns = False
    Me.DetailsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
    Me.DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn50, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn18, Me.c_altqty, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn1, Me.c_typesale, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.c_subtotal})
    Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
    Me.DetailsDataGridView.Location = New System.Drawing.Point(9, 324)
    Me.DetailsDataGridView.Name = "DetailsDataGridView"
    Me.DetailsDataGridView.ReadOnly = True
    Me.DetailsDataGridView.RowHeadersWidth = 20
    Me.DetailsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.DetailsDataGridView.Size = New System.Drawing.Size(860, 303)
    Me.DetailsDataGridView.TabIndex = 2
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_qtyord"
    DataGridViewCellStyle5.Format = "N2"
    DataGridViewCellStyle5.NullValue = Nothing
    Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
    Me.DataGridViewTextBoxColumn8.HeaderText = "OrderQty"
    Me.DataGridViewTextBoxColumn8.MaxInputLength = 12
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    Me.DataGridViewTextBoxColumn8.ReadOnly = True
    Me.DataGridViewTextBoxColumn8.Width = 60
    '
    'DataGridViewTextBoxColumn9
    '
    Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_qtyship"
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle6.Format = "N2"
    DataGridViewCellStyle6.NullValue = Nothing
    Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle6
    Me.DataGridViewTextBoxColumn9.HeaderText = "ShipQty"
    Me.DataGridViewTextBoxColumn9.MaxInputLength = 12
    Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
    Me.DataGridViewTextBoxColumn9.ReadOnly = True
    Me.DataGridViewTextBoxColumn9.Width = 60
    '
    'DataGridViewTextBoxColumn10
    '
    Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_qtyback"
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle7.Format = "N2"
    DataGridViewCellStyle7.NullValue = Nothing
    Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle7
    Me.DataGridViewTextBoxColumn10.HeaderText = "BackQty"
    Me.DataGridViewTextBoxColumn10.MaxInputLength = 12
    Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
    Me.DataGridViewTextBoxColumn10.ReadOnly = True
    Me.DataGridViewTextBoxColumn10.Width = 60
    '
    'DataGridViewCheckBoxColumn4
    '
    Me.DataGridViewCheckBoxColumn4.DataPropertyName = "c_discid5"
    Me.DataGridViewCheckBoxColumn4.HeaderText = "LD"
    Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
    Me.DataGridViewCheckBoxColumn4.ReadOnly = True
    Me.DataGridViewCheckBoxColumn4.Width = 30
    '
    'DataGridViewTextBoxColumn21
    '
    Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_uom"
    Me.DataGridViewTextBoxColumn21.HeaderText = "UOM"
    Me.DataGridViewTextBoxColumn21.MaxInputLength = 30
    Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
    Me.DataGridViewTextBoxColumn21.ReadOnly = True
    Me.DataGridViewTextBoxColumn21.Width = 60
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_itemno"
    Me.DataGridViewTextBoxColumn6.HeaderText = "ItemNo"
    Me.DataGridViewTextBoxColumn6.MaxInputLength = 15
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    Me.DataGridViewTextBoxColumn6.ReadOnly = True
    Me.DataGridViewTextBoxColumn6.Width = 95
    '
    'DataGridViewTextBoxColumn11
    '
    Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_chopsize"
    Me.DataGridViewTextBoxColumn11.HeaderText = "ChopSize"
    Me.DataGridViewTextBoxColumn11.MaxInputLength = 25
    Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
    Me.DataGridViewTextBoxColumn11.ReadOnly = True
    Me.DataGridViewTextBoxColumn11.Width = 95
    '
    'DataGridViewTextBoxColumn7
    '
    Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_descrip"
    Me.DataGridViewTextBoxColumn7.HeaderText = "Description"
    Me.DataGridViewTextBoxColumn7.MaxInputLength = 50
    Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
    Me.DataGridViewTextBoxColumn7.ReadOnly = True
    Me.DataGridViewTextBoxColumn7.Width = 110
    '
    'DataGridViewTextBoxColumn48
    '
    Me.DataGridViewTextBoxColumn48.DataPropertyName = "c_comt2"
    Me.DataGridViewTextBoxColumn48.HeaderText = "Comment"
    Me.DataGridViewTextBoxColumn48.MaxInputLength = 65
    Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
    Me.DataGridViewTextBoxColumn48.ReadOnly = True
    '
    'DataGridViewTextBoxColumn16
    '
    Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_usage"
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle8.Format = "N2"
    DataGridViewCellStyle8.NullValue = Nothing
    Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle8
    Me.DataGridViewTextBoxColumn16.HeaderText = "Usage"
    Me.DataGridViewTextBoxColumn16.MaxInputLength = 12
    Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
    Me.DataGridViewTextBoxColumn16.ReadOnly = True
    Me.DataGridViewTextBoxColumn16.Width = 60
    '
    'DataGridViewTextBoxColumn50
    '
    Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_shipfrom"
    Me.DataGridViewTextBoxColumn50.HeaderText = "SF"
    Me.DataGridViewTextBoxColumn50.MaxInputLength = 65
    Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
    Me.DataGridViewTextBoxColumn50.ReadOnly = True
    Me.DataGridViewTextBoxColumn50.Width = 35
    '
    'DataGridViewCheckBoxColumn7
    '
    Me.DataGridViewCheckBoxColumn7.DataPropertyName = "c_done"
    Me.DataGridViewCheckBoxColumn7.HeaderText = "CF"
    Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
    Me.DataGridViewCheckBoxColumn7.ReadOnly = True
    Me.DataGridViewCheckBoxColumn7.Width = 30
    '
    'DataGridViewCheckBoxColumn1
    '
    Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_ship"
    Me.DataGridViewCheckBoxColumn1.HeaderText = "LO"
    Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
    Me.DataGridViewCheckBoxColumn1.ReadOnly = True
    Me.DataGridViewCheckBoxColumn1.Width = 30
    '
    'DataGridViewTextBoxColumn12
    '
    Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_aloc"
    Me.DataGridViewTextBoxColumn12.HeaderText = "c_aloc"
    Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
    Me.DataGridViewTextBoxColumn12.ReadOnly = True
    Me.DataGridViewTextBoxColumn12.Visible = False
    '
    'DataGridViewTextBoxColumn18
    '
    Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_footage2"
    Me.DataGridViewTextBoxColumn18.HeaderText = "c_footage2"
    Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
    Me.DataGridViewTextBoxColumn18.ReadOnly = True
    Me.DataGridViewTextBoxColumn18.Visible = False
    '
    'c_altqty
    '
    Me.c_altqty.DataPropertyName = "c_altqty"
    Me.c_altqty.HeaderText = "c_altqty"
    Me.c_altqty.Name = "c_altqty"
    Me.c_altqty.ReadOnly = True
    Me.c_altqty.Visible = False
    '
    'DataGridViewTextBoxColumn55
    '
    Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_discid4"
    Me.DataGridViewTextBoxColumn55.HeaderText = "c_discid4"
    Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
    Me.DataGridViewTextBoxColumn55.ReadOnly = True
    Me.DataGridViewTextBoxColumn55.Visible = False
    '
    'DataGridViewTextBoxColumn17
    '
    Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_footage"
    Me.DataGridViewTextBoxColumn17.HeaderText = "c_footage"
    Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
    Me.DataGridViewTextBoxColumn17.ReadOnly = True
    Me.DataGridViewTextBoxColumn17.Visible = False
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_keyid"
    Me.DataGridViewTextBoxColumn1.HeaderText = "c_keyid"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.ReadOnly = True
    Me.DataGridViewTextBoxColumn1.Visible = False
    '
    'c_typesale
    '
    Me.c_typesale.DataPropertyName = "c_typesale"
    Me.c_typesale.HeaderText = "c_typesale"
    Me.c_typesale.Name = "c_typesale"
    Me.c_typesale.ReadOnly = True
    Me.c_typesale.Visible = False
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_invno"
    Me.DataGridViewTextBoxColumn2.HeaderText = "c_invno"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    Me.DataGridViewTextBoxColumn2.ReadOnly = True
    Me.DataGridViewTextBoxColumn2.Visible = False
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_warehouse"
    Me.DataGridViewTextBoxColumn3.HeaderText = "c_warehouse"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    Me.DataGridViewTextBoxColumn3.ReadOnly = True
    Me.DataGridViewTextBoxColumn3.Visible = False
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_custno"
    Me.DataGridViewTextBoxColumn4.HeaderText = "c_custno"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    Me.DataGridViewTextBoxColumn4.ReadOnly = True
    Me.DataGridViewTextBoxColumn4.Visible = False
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_shipno"
    Me.DataGridViewTextBoxColumn5.HeaderText = "c_shipno"
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    Me.DataGridViewTextBoxColumn5.ReadOnly = True
    Me.DataGridViewTextBoxColumn5.Visible = False
    '
    'c_subtotal
    '
    Me.c_subtotal.DataPropertyName = "c_subtotal"
    Me.c_subtotal.HeaderText = "c_subtotal"
    Me.c_subtotal.Name = "c_subtotal"
    Me.c_subtotal.ReadOnly = True
    Me.c_subtotal.Visible = False
    '
    'ShipC_subtotalTextBox
    '
    Me.ShipC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ShipC_subtotalTextBox.Location = New System.Drawing.Point(247, 665)
    Me.ShipC_subtotalTextBox.MaxLength = 12
    Me.ShipC_subtotalTextBox.Name = "ShipC_subtotalTextBox"
    Me.ShipC_subtotalTextBox.ReadOnly = True
    Me.ShipC_subtotalTextBox.Size = New System.Drawing.Size(65, 21)
    Me.ShipC_subtotalTextBox.TabIndex = 285
    Me.ShipC_subtotalTextBox.TabStop = False
    Me.ShipC_subtotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'ShipC_totpriceTextBox
    '
    Me.ShipC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ShipC_totpriceTextBox.Location = New System.Drawing.Point(164, 665)
    Me.ShipC_totpriceTextBox.MaxLength = 12
    Me.ShipC_totpriceTextBox.Name = "ShipC_totpriceTextBox"
    Me.ShipC_totpriceTextBox.ReadOnly = True
    Me.ShipC_totpriceTextBox.Size = New System.Drawing.Size(65, 21)
    Me.ShipC_totpriceTextBox.TabIndex = 284
    Me.ShipC_totpriceTextBox.TabStop = False
    Me.ShipC_totpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'ShipC_funitpriceTextBox
    '
    Me.ShipC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ShipC_funitpriceTextBox.Location = New System.Drawing.Point(83, 665)
    Me.ShipC_funitpriceTextBox.MaxLength = 12
    Me.ShipC_funitpriceTextBox.Name = "ShipC_funitpriceTextBox"
    Me.ShipC_funitpriceTextBox.ReadOnly = True
    Me.ShipC_funitpriceTextBox.Size = New System.Drawing.Size(65, 21)
    Me.ShipC_funitpriceTextBox.TabIndex = 283
    Me.ShipC_funitpriceTextBox.TabStop = False
    Me.ShipC_funitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'ShipC_runitpriceTextBox
    '
    Me.ShipC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ShipC_runitpriceTextBox.Location = New System.Drawing.Point(8, 665)
    Me.ShipC_runitpriceTextBox.MaxLength = 12
    Me.ShipC_runitpriceTextBox.Name = "ShipC_runitpriceTextBox"
    Me.ShipC_runitpriceTextBox.ReadOnly = True
    Me.ShipC_runitpriceTextBox.Size = New System.Drawing.Size(65, 21)
    Me.ShipC_runitpriceTextBox.TabIndex = 278
    Me.ShipC_runitpriceTextBox.TabStop = False
    Me.ShipC_runitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'SystemDataSet
    '
    Me.SystemDataSet.DataSetName = "SystemDataSet"
    Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'TermsBindingSource
    '
    Me.TermsBindingSource.DataMember = "Terms"
    Me.TermsBindingSource.DataSource = Me.SystemDataSet
    Me.TermsBindingSource.Filter = "c_active = True and c_typeid = '01' and c_level = '2'"
    CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit() ' Mono resolves and sorts the lists only of an initialized data set
    CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TermsBindingSource.Sort = "c_selname"
    '
    'TermsTableAdapter
    '
    Me.TermsTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManagerSys
    '
    Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
    Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
    Me.TableAdapterManagerSys.Connection = Nothing
    Me.TableAdapterManagerSys.LookUp1TableAdapter = Nothing
    Me.TableAdapterManagerSys.LookUp2TableAdapter = Nothing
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
    Me.TableAdapterManagerSys.WarehouseTableAdapter = Nothing
    Me.TableAdapterManagerSys.ZipcodeTableAdapter = Nothing
    '
    'LookUp1BindingSource
    '
    Me.LookUp1BindingSource.DataMember = "LookUp1"
    Me.LookUp1BindingSource.DataSource = Me.SystemDataSet
    Me.LookUp1BindingSource.Filter = "c_active = True and c_typeid = '03' and c_level = '2'"
    CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.LookUp1BindingSource.Sort = "c_selname"
    '
    'LookUp1TableAdapter
    '
    Me.LookUp1TableAdapter.ClearBeforeFill = True
    '
    'C_sltaxTextBox
    '
    Me.C_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_sltaxTextBox.Location = New System.Drawing.Point(668, 134)
    Me.C_sltaxTextBox.MaxLength = 12
    Me.C_sltaxTextBox.Name = "C_sltaxTextBox"
    Me.C_sltaxTextBox.ReadOnly = True
    Me.C_sltaxTextBox.Size = New System.Drawing.Size(100, 21)
    Me.C_sltaxTextBox.TabIndex = 288
    Me.C_sltaxTextBox.TabStop = False
    Me.C_sltaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'Comt3ShipToCmd
    '
    Me.Comt3ShipToCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Comt3ShipToCmd.Location = New System.Drawing.Point(14, 245)
    Me.Comt3ShipToCmd.Name = "Comt3ShipToCmd"
    Me.Comt3ShipToCmd.Size = New System.Drawing.Size(25, 20)
    Me.Comt3ShipToCmd.TabIndex = 310
    Me.Comt3ShipToCmd.TabStop = False
    Me.Comt3ShipToCmd.Text = "....."
    Me.Comt3ShipToCmd.UseVisualStyleBackColor = True
    '
    'Comt2ShipToCmd
    '
    Me.Comt2ShipToCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Comt2ShipToCmd.Location = New System.Drawing.Point(14, 224)
    Me.Comt2ShipToCmd.Name = "Comt2ShipToCmd"
    Me.Comt2ShipToCmd.Size = New System.Drawing.Size(25, 20)
    Me.Comt2ShipToCmd.TabIndex = 309
    Me.Comt2ShipToCmd.TabStop = False
    Me.Comt2ShipToCmd.Text = "....."
    Me.Comt2ShipToCmd.UseVisualStyleBackColor = True
    '
    'Comt1ShipToCmd
    '
    Me.Comt1ShipToCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Comt1ShipToCmd.Location = New System.Drawing.Point(14, 203)
    Me.Comt1ShipToCmd.Name = "Comt1ShipToCmd"
    Me.Comt1ShipToCmd.Size = New System.Drawing.Size(25, 20)
    Me.Comt1ShipToCmd.TabIndex = 308
    Me.Comt1ShipToCmd.TabStop = False
    Me.Comt1ShipToCmd.Text = "....."
    Me.Comt1ShipToCmd.UseVisualStyleBackColor = True
    '
    'C_mapcodeTextBox
    '
    Me.C_mapcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_mapcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_mapcodeTextBox.Location = New System.Drawing.Point(229, 177)
    Me.C_mapcodeTextBox.MaxLength = 10
    Me.C_mapcodeTextBox.Name = "C_mapcodeTextBox"
    Me.C_mapcodeTextBox.Size = New System.Drawing.Size(80, 21)
    Me.C_mapcodeTextBox.TabIndex = 296
    '
    'C_deptcodeTextBox
    '
    Me.C_deptcodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.C_deptcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_deptcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_deptcodeTextBox.Location = New System.Drawing.Point(171, 177)
    Me.C_deptcodeTextBox.MaxLength = 3
    Me.C_deptcodeTextBox.Name = "C_deptcodeTextBox"
    Me.C_deptcodeTextBox.Size = New System.Drawing.Size(35, 21)
    Me.C_deptcodeTextBox.TabIndex = 295
    Me.C_deptcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_taxcodeTextBox
    '
    Me.C_taxcodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.C_taxcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_taxcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_taxcodeTextBox.Location = New System.Drawing.Point(104, 177)
    Me.C_taxcodeTextBox.MaxLength = 3
    Me.C_taxcodeTextBox.Name = "C_taxcodeTextBox"
    Me.C_taxcodeTextBox.Size = New System.Drawing.Size(35, 21)
    Me.C_taxcodeTextBox.TabIndex = 294
    Me.C_taxcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_terrcodeTextBox
    '
    Me.C_terrcodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.C_terrcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_terrcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_terrcodeTextBox.Location = New System.Drawing.Point(34, 177)
    Me.C_terrcodeTextBox.MaxLength = 3
    Me.C_terrcodeTextBox.Name = "C_terrcodeTextBox"
    Me.C_terrcodeTextBox.Size = New System.Drawing.Size(35, 21)
    Me.C_terrcodeTextBox.TabIndex = 293
    Me.C_terrcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_comt3TextBox
    '
    Me.C_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_comt3TextBox.Location = New System.Drawing.Point(40, 245)
    Me.C_comt3TextBox.MaxLength = 65
    Me.C_comt3TextBox.Name = "C_comt3TextBox"
    Me.C_comt3TextBox.Size = New System.Drawing.Size(450, 21)
    Me.C_comt3TextBox.TabIndex = 303
    '
    'C_comt2TextBox
    '
    Me.C_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_comt2TextBox.Location = New System.Drawing.Point(40, 224)
    Me.C_comt2TextBox.MaxLength = 65
    Me.C_comt2TextBox.Name = "C_comt2TextBox"
    Me.C_comt2TextBox.Size = New System.Drawing.Size(450, 21)
    Me.C_comt2TextBox.TabIndex = 302
    '
    'C_comt1TextBox
    '
    Me.C_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_comt1TextBox.Location = New System.Drawing.Point(40, 203)
    Me.C_comt1TextBox.MaxLength = 65
    Me.C_comt1TextBox.Name = "C_comt1TextBox"
    Me.C_comt1TextBox.Size = New System.Drawing.Size(450, 21)
    Me.C_comt1TextBox.TabIndex = 301
    '
    'C_ponumTextBox
    '
    Me.C_ponumTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.C_ponumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ponum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_ponumTextBox.Location = New System.Drawing.Point(415, 131)
    Me.C_ponumTextBox.MaxLength = 20
    Me.C_ponumTextBox.Name = "C_ponumTextBox"
    Me.C_ponumTextBox.Size = New System.Drawing.Size(110, 21)
    Me.C_ponumTextBox.TabIndex = 292
    '
    'C_shipviaComboBox
    '
    Me.C_shipviaComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
    Me.C_shipviaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipvia", True))
    Me.C_shipviaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MasterBindingSource, "c_shipvia", True))
    Me.C_shipviaComboBox.DataSource = Me.LookUp1BindingSource
    Me.C_shipviaComboBox.DisplayMember = "c_selname"
    Me.C_shipviaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.C_shipviaComboBox.FormattingEnabled = True
    Me.C_shipviaComboBox.Location = New System.Drawing.Point(205, 131)
    Me.C_shipviaComboBox.Name = "C_shipviaComboBox"
    Me.C_shipviaComboBox.Size = New System.Drawing.Size(150, 23)
    Me.C_shipviaComboBox.TabIndex = 290
    Me.C_shipviaComboBox.ValueMember = "c_selname"
    '
    'C_routeTextBox
    '
    Me.C_routeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.C_routeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_route", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_routeTextBox.Location = New System.Drawing.Point(357, 131)
    Me.C_routeTextBox.MaxLength = 5
    Me.C_routeTextBox.Name = "C_routeTextBox"
    Me.C_routeTextBox.Size = New System.Drawing.Size(55, 21)
    Me.C_routeTextBox.TabIndex = 291
    '
    'C_termsComboBox
    '
    Me.C_termsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
    Me.C_termsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_terms", True))
    Me.C_termsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MasterBindingSource, "c_terms", True))
    Me.C_termsComboBox.DataSource = Me.TermsBindingSource
    Me.C_termsComboBox.DisplayMember = "c_selname"
    Me.C_termsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.C_termsComboBox.FormattingEnabled = True
    Me.C_termsComboBox.Location = New System.Drawing.Point(4, 131)
    Me.C_termsComboBox.Name = "C_termsComboBox"
    Me.C_termsComboBox.Size = New System.Drawing.Size(200, 23)
    Me.C_termsComboBox.TabIndex = 289
    Me.C_termsComboBox.ValueMember = "c_selname"
    '
    'C_dteconfirmDateTimePicker
    '
    Me.C_dteconfirmDateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
    Me.C_dteconfirmDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dteconfirm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_dteconfirmDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.C_dteconfirmDateTimePicker.Location = New System.Drawing.Point(8, 291)
    Me.C_dteconfirmDateTimePicker.Name = "C_dteconfirmDateTimePicker"
    Me.C_dteconfirmDateTimePicker.Size = New System.Drawing.Size(250, 21)
    Me.C_dteconfirmDateTimePicker.TabIndex = 0
    Me.C_dteconfirmDateTimePicker.Value = New Date(2010, 3, 9, 14, 13, 37, 0)
    '
    'C_dteshipDateTimePicker
    '
    Me.C_dteshipDateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
    Me.C_dteshipDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dteship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_dteshipDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.C_dteshipDateTimePicker.Location = New System.Drawing.Point(268, 292)
    Me.C_dteshipDateTimePicker.Name = "C_dteshipDateTimePicker"
    Me.C_dteshipDateTimePicker.Size = New System.Drawing.Size(250, 21)
    Me.C_dteshipDateTimePicker.TabIndex = 1
    Me.C_dteshipDateTimePicker.Value = New Date(2010, 3, 9, 14, 13, 28, 0)
    '
    'C_typeorderTextBox
    '
    Me.C_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_typeorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_typeorderTextBox.Location = New System.Drawing.Point(369, 4)
    Me.C_typeorderTextBox.Name = "C_typeorderTextBox"
    Me.C_typeorderTextBox.ReadOnly = True
    Me.C_typeorderTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_typeorderTextBox.TabIndex = 0
    Me.C_typeorderTextBox.TabStop = False
    '
    'C_statcodeTextBox
    '
    Me.C_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_statcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_statcodeTextBox.Location = New System.Drawing.Point(359, 4)
    Me.C_statcodeTextBox.Name = "C_statcodeTextBox"
    Me.C_statcodeTextBox.ReadOnly = True
    Me.C_statcodeTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_statcodeTextBox.TabIndex = 0
    Me.C_statcodeTextBox.TabStop = False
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
    Me.TableAdapterManagerInvt.Connection = Nothing
    Me.TableAdapterManagerInvt.DetailsTableAdapter = Nothing
    Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
    Me.TableAdapterManagerInvt.InventoryTableAdapter = Nothing
    Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
    Me.TableAdapterManagerInvt.poShipToTableAdapter = Nothing
    Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
    Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
    '
    'C_userspTextBox
    '
    Me.C_userspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usersp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_userspTextBox.Location = New System.Drawing.Point(381, 3)
    Me.C_userspTextBox.Name = "C_userspTextBox"
    Me.C_userspTextBox.ReadOnly = True
    Me.C_userspTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_userspTextBox.TabIndex = 0
    Me.C_userspTextBox.TabStop = False
    '
    'C_usercfTextBox
    '
    Me.C_usercfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usercf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_usercfTextBox.Location = New System.Drawing.Point(392, 4)
    Me.C_usercfTextBox.Name = "C_usercfTextBox"
    Me.C_usercfTextBox.ReadOnly = True
    Me.C_usercfTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_usercfTextBox.TabIndex = 0
    Me.C_usercfTextBox.TabStop = False
    '
    'C_dteclosedTextBox
    '
    Me.C_dteclosedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteclosed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_dteclosedTextBox.Location = New System.Drawing.Point(401, 4)
    Me.C_dteclosedTextBox.Name = "C_dteclosedTextBox"
    Me.C_dteclosedTextBox.ReadOnly = True
    Me.C_dteclosedTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_dteclosedTextBox.TabIndex = 0
    Me.C_dteclosedTextBox.TabStop = False
    '
    'InvoiceBindingSource
    '
    Me.InvoiceBindingSource.DataMember = "Invoice"
    Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
    '
    'InvC_invnoTextBox
    '
    Me.InvC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.InvC_invnoTextBox.Location = New System.Drawing.Point(412, 4)
    Me.InvC_invnoTextBox.Name = "InvC_invnoTextBox"
    Me.InvC_invnoTextBox.ReadOnly = True
    Me.InvC_invnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.InvC_invnoTextBox.TabIndex = 0
    Me.InvC_invnoTextBox.TabStop = False
    '
    'CustomerDataSet
    '
    Me.CustomerDataSet.DataSetName = "CustomerDataSet"
    Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'BillingBindingSource
    '
    Me.BillingBindingSource.DataMember = "Billing"
    Me.BillingBindingSource.DataSource = Me.CustomerDataSet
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
    Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Nothing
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
    'ShipToTableAdapter
    '
    Me.ShipToTableAdapter.ClearBeforeFill = True
    '
    'BillingC_custnoTextBox
    '
    Me.BillingC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_custnoTextBox.Location = New System.Drawing.Point(423, 4)
    Me.BillingC_custnoTextBox.Name = "BillingC_custnoTextBox"
    Me.BillingC_custnoTextBox.ReadOnly = True
    Me.BillingC_custnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.BillingC_custnoTextBox.TabIndex = 0
    Me.BillingC_custnoTextBox.TabStop = False
    '
    'ShipToBindingSource
    '
    Me.ShipToBindingSource.DataMember = "ShipTo"
    Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
    '
    'ShipToC_shipnoTextBox
    '
    Me.ShipToC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_shipnoTextBox.Location = New System.Drawing.Point(436, 4)
    Me.ShipToC_shipnoTextBox.Name = "ShipToC_shipnoTextBox"
    Me.ShipToC_shipnoTextBox.ReadOnly = True
    Me.ShipToC_shipnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ShipToC_shipnoTextBox.TabIndex = 0
    Me.ShipToC_shipnoTextBox.TabStop = False
    '
    'm_GetNextPanel
    '
    Me.m_GetNextPanel.BackColor = System.Drawing.Color.YellowGreen
    Me.m_GetNextPanel.Controls.Add(Me.m_GetNextQuit)
    Me.m_GetNextPanel.Controls.Add(Me.m_GetNextSearch)
    Me.m_GetNextPanel.Controls.Add(Label6)
    Me.m_GetNextPanel.Controls.Add(Me.m_GetNextPanelHeader)
    Me.m_GetNextPanel.Controls.Add(Me.m_GetNextPanelOrdNo)
    Me.m_GetNextPanel.Location = New System.Drawing.Point(213, 462)
    Me.m_GetNextPanel.Name = "m_GetNextPanel"
    Me.m_GetNextPanel.Size = New System.Drawing.Size(351, 162)
    Me.m_GetNextPanel.TabIndex = 327
    '
    'm_GetNextQuit
    '
    Me.m_GetNextQuit.Location = New System.Drawing.Point(286, 76)
    Me.m_GetNextQuit.Name = "m_GetNextQuit"
    Me.m_GetNextQuit.Size = New System.Drawing.Size(50, 27)
    Me.m_GetNextQuit.TabIndex = 3
    Me.m_GetNextQuit.Text = "Quit"
    Me.m_GetNextQuit.UseVisualStyleBackColor = True
    '
    'm_GetNextSearch
    '
    Me.m_GetNextSearch.Location = New System.Drawing.Point(204, 75)
    Me.m_GetNextSearch.Name = "m_GetNextSearch"
    Me.m_GetNextSearch.Size = New System.Drawing.Size(60, 27)
    Me.m_GetNextSearch.TabIndex = 1
    Me.m_GetNextSearch.Text = "Search"
    Me.m_GetNextSearch.UseVisualStyleBackColor = True
    '
    'm_GetNextPanelOrdNo
    '
    Me.m_GetNextPanelOrdNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_GetNextPanelOrdNo.Location = New System.Drawing.Point(179, 46)
    Me.m_GetNextPanelOrdNo.MaxLength = 8
    Me.m_GetNextPanelOrdNo.Name = "m_GetNextPanelOrdNo"
    Me.m_GetNextPanelOrdNo.Size = New System.Drawing.Size(85, 21)
    Me.m_GetNextPanelOrdNo.TabIndex = 0
    '
    'DetailC_keyidTextBox
    '
    Me.DetailC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_keyidTextBox.Location = New System.Drawing.Point(473, 4)
    Me.DetailC_keyidTextBox.Name = "DetailC_keyidTextBox"
    Me.DetailC_keyidTextBox.ReadOnly = True
    Me.DetailC_keyidTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_keyidTextBox.TabIndex = 0
    Me.DetailC_keyidTextBox.TabStop = False
    '
    'DetailC_invtkeyidTextBox
    '
    Me.DetailC_invtkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invtkeyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_invtkeyidTextBox.Location = New System.Drawing.Point(555, 158)
    Me.DetailC_invtkeyidTextBox.MaxLength = 30
    Me.DetailC_invtkeyidTextBox.Name = "DetailC_invtkeyidTextBox"
    Me.DetailC_invtkeyidTextBox.ReadOnly = True
    Me.DetailC_invtkeyidTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_invtkeyidTextBox.TabIndex = 353
    Me.DetailC_invtkeyidTextBox.TabStop = False
    '
    'DetailC_invnoTextBox
    '
    Me.DetailC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_invnoTextBox.Location = New System.Drawing.Point(535, 158)
    Me.DetailC_invnoTextBox.Name = "DetailC_invnoTextBox"
    Me.DetailC_invnoTextBox.ReadOnly = True
    Me.DetailC_invnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_invnoTextBox.TabIndex = 350
    Me.DetailC_invnoTextBox.TabStop = False
    '
    'DetailC_dteshipTextBox
    '
    Me.DetailC_dteshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dteship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_dteshipTextBox.Location = New System.Drawing.Point(484, 5)
    Me.DetailC_dteshipTextBox.MaxLength = 50
    Me.DetailC_dteshipTextBox.Name = "DetailC_dteshipTextBox"
    Me.DetailC_dteshipTextBox.ReadOnly = True
    Me.DetailC_dteshipTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_dteshipTextBox.TabIndex = 349
    Me.DetailC_dteshipTextBox.TabStop = False
    '
    'DetailC_aloc3TextBox
    '
    Me.DetailC_aloc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aloc3TextBox.Location = New System.Drawing.Point(495, 4)
    Me.DetailC_aloc3TextBox.MaxLength = 12
    Me.DetailC_aloc3TextBox.Name = "DetailC_aloc3TextBox"
    Me.DetailC_aloc3TextBox.ReadOnly = True
    Me.DetailC_aloc3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aloc3TextBox.TabIndex = 347
    Me.DetailC_aloc3TextBox.TabStop = False
    '
    'DetailC_locationTextBox
    '
    Me.DetailC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_locationTextBox.Location = New System.Drawing.Point(530, 127)
    Me.DetailC_locationTextBox.MaxLength = 5
    Me.DetailC_locationTextBox.Name = "DetailC_locationTextBox"
    Me.DetailC_locationTextBox.ReadOnly = True
    Me.DetailC_locationTextBox.Size = New System.Drawing.Size(20, 21)
    Me.DetailC_locationTextBox.TabIndex = 332
    Me.DetailC_locationTextBox.TabStop = False
    '
    'DetailC_costTextBox
    '
    Me.DetailC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_costTextBox.Location = New System.Drawing.Point(507, 4)
    Me.DetailC_costTextBox.MaxLength = 12
    Me.DetailC_costTextBox.Name = "DetailC_costTextBox"
    Me.DetailC_costTextBox.ReadOnly = True
    Me.DetailC_costTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_costTextBox.TabIndex = 333
    Me.DetailC_costTextBox.TabStop = False
    '
    'DetailC_taxableTextBox
    '
    Me.DetailC_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_taxableTextBox.Location = New System.Drawing.Point(519, 3)
    Me.DetailC_taxableTextBox.MaxLength = 12
    Me.DetailC_taxableTextBox.Name = "DetailC_taxableTextBox"
    Me.DetailC_taxableTextBox.ReadOnly = True
    Me.DetailC_taxableTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_taxableTextBox.TabIndex = 329
    Me.DetailC_taxableTextBox.TabStop = False
    '
    'DetailC_statcodeTextBox
    '
    Me.DetailC_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_statcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_statcodeTextBox.Location = New System.Drawing.Point(529, 3)
    Me.DetailC_statcodeTextBox.MaxLength = 1
    Me.DetailC_statcodeTextBox.Name = "DetailC_statcodeTextBox"
    Me.DetailC_statcodeTextBox.ReadOnly = True
    Me.DetailC_statcodeTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_statcodeTextBox.TabIndex = 339
    Me.DetailC_statcodeTextBox.TabStop = False
    '
    'C_sttaxTextBox
    '
    Me.C_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_sttaxTextBox.Location = New System.Drawing.Point(541, 4)
    Me.C_sttaxTextBox.Name = "C_sttaxTextBox"
    Me.C_sttaxTextBox.ReadOnly = True
    Me.C_sttaxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_sttaxTextBox.TabIndex = 354
    Me.C_sttaxTextBox.TabStop = False
    '
    'C_cttaxTextBox
    '
    Me.C_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_cttaxTextBox.Location = New System.Drawing.Point(551, 4)
    Me.C_cttaxTextBox.Name = "C_cttaxTextBox"
    Me.C_cttaxTextBox.ReadOnly = True
    Me.C_cttaxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_cttaxTextBox.TabIndex = 355
    Me.C_cttaxTextBox.TabStop = False
    '
    'C_cytaxTextBox
    '
    Me.C_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_cytaxTextBox.Location = New System.Drawing.Point(562, 4)
    Me.C_cytaxTextBox.Name = "C_cytaxTextBox"
    Me.C_cytaxTextBox.ReadOnly = True
    Me.C_cytaxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_cytaxTextBox.TabIndex = 356
    Me.C_cytaxTextBox.TabStop = False
    '
    'C_taxableTextBox
    '
    Me.C_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_taxableTextBox.Location = New System.Drawing.Point(573, 5)
    Me.C_taxableTextBox.Name = "C_taxableTextBox"
    Me.C_taxableTextBox.ReadOnly = True
    Me.C_taxableTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_taxableTextBox.TabIndex = 357
    Me.C_taxableTextBox.TabStop = False
    '
    'C_wholesaleTextBox
    '
    Me.C_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_wholesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_wholesaleTextBox.Location = New System.Drawing.Point(581, 5)
    Me.C_wholesaleTextBox.Name = "C_wholesaleTextBox"
    Me.C_wholesaleTextBox.ReadOnly = True
    Me.C_wholesaleTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_wholesaleTextBox.TabIndex = 358
    Me.C_wholesaleTextBox.TabStop = False
    '
    'C_costTextBox
    '
    Me.C_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_costTextBox.Location = New System.Drawing.Point(592, 5)
    Me.C_costTextBox.Name = "C_costTextBox"
    Me.C_costTextBox.ReadOnly = True
    Me.C_costTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_costTextBox.TabIndex = 359
    Me.C_costTextBox.TabStop = False
    '
    'C_discdaysTextBox
    '
    Me.C_discdaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discdays", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_discdaysTextBox.Location = New System.Drawing.Point(601, 5)
    Me.C_discdaysTextBox.Name = "C_discdaysTextBox"
    Me.C_discdaysTextBox.ReadOnly = True
    Me.C_discdaysTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_discdaysTextBox.TabIndex = 360
    Me.C_discdaysTextBox.TabStop = False
    '
    'HistoryBindingSource
    '
    Me.HistoryBindingSource.DataMember = "History"
    Me.HistoryBindingSource.DataSource = Me.CustomerDataSet
    '
    'HistC_keyidTextBox
    '
    Me.HistC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.HistC_keyidTextBox.Location = New System.Drawing.Point(636, 6)
    Me.HistC_keyidTextBox.Name = "HistC_keyidTextBox"
    Me.HistC_keyidTextBox.ReadOnly = True
    Me.HistC_keyidTextBox.Size = New System.Drawing.Size(10, 21)
    Me.HistC_keyidTextBox.TabIndex = 363
    Me.HistC_keyidTextBox.TabStop = False
    '
    'DetailKitBindingSource
    '
    Me.DetailKitBindingSource.DataMember = "DetailKit"
    Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
    '
    'LostSalesBindingSource
    '
    Me.LostSalesBindingSource.DataMember = "LostSales"
    Me.LostSalesBindingSource.DataSource = Me.OrdersDataSet
    '
    'C_warehouseTextBox
    '
    Me.C_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_warehouseTextBox.Location = New System.Drawing.Point(525, 39)
    Me.C_warehouseTextBox.Name = "C_warehouseTextBox"
    Me.C_warehouseTextBox.ReadOnly = True
    Me.C_warehouseTextBox.Size = New System.Drawing.Size(30, 21)
    Me.C_warehouseTextBox.TabIndex = 364
    Me.C_warehouseTextBox.TabStop = False
    Me.C_warehouseTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'C_dterequireDateTimePicker
    '
    Me.C_dterequireDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dterequire", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_dterequireDateTimePicker.Location = New System.Drawing.Point(743, 5)
    Me.C_dterequireDateTimePicker.Name = "C_dterequireDateTimePicker"
    Me.C_dterequireDateTimePicker.Size = New System.Drawing.Size(10, 21)
    Me.C_dterequireDateTimePicker.TabIndex = 375
    Me.C_dterequireDateTimePicker.TabStop = False
    '
    'C_dtedueTextBox
    '
    Me.C_dtedueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dtedue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_dtedueTextBox.Location = New System.Drawing.Point(755, 4)
    Me.C_dtedueTextBox.Name = "C_dtedueTextBox"
    Me.C_dtedueTextBox.ReadOnly = True
    Me.C_dtedueTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_dtedueTextBox.TabIndex = 376
    Me.C_dtedueTextBox.TabStop = False
    '
    'C_cardidTextBox
    '
    Me.C_cardidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cardid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_cardidTextBox.Location = New System.Drawing.Point(765, 3)
    Me.C_cardidTextBox.Name = "C_cardidTextBox"
    Me.C_cardidTextBox.ReadOnly = True
    Me.C_cardidTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_cardidTextBox.TabIndex = 377
    Me.C_cardidTextBox.TabStop = False
    '
    'C_useredTextBox
    '
    Me.C_useredTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usered", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_useredTextBox.Location = New System.Drawing.Point(775, 4)
    Me.C_useredTextBox.Name = "C_useredTextBox"
    Me.C_useredTextBox.ReadOnly = True
    Me.C_useredTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_useredTextBox.TabIndex = 378
    Me.C_useredTextBox.TabStop = False
    '
    'C_taxitemCheckBox
    '
    Me.C_taxitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MasterBindingSource, "c_taxitem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_taxitemCheckBox.Location = New System.Drawing.Point(326, 181)
    Me.C_taxitemCheckBox.Name = "C_taxitemCheckBox"
    Me.C_taxitemCheckBox.Size = New System.Drawing.Size(150, 20)
    Me.C_taxitemCheckBox.TabIndex = 365
    Me.C_taxitemCheckBox.TabStop = False
    Me.C_taxitemCheckBox.Text = "Force Item Sales Tax On"
    Me.C_taxitemCheckBox.UseVisualStyleBackColor = True
    '
    'C_inhouseCheckBox
    '
    Me.C_inhouseCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MasterBindingSource, "c_inhouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_inhouseCheckBox.Location = New System.Drawing.Point(793, 44)
    Me.C_inhouseCheckBox.Name = "C_inhouseCheckBox"
    Me.C_inhouseCheckBox.Size = New System.Drawing.Size(12, 12)
    Me.C_inhouseCheckBox.TabIndex = 379
    Me.C_inhouseCheckBox.TabStop = False
    Me.C_inhouseCheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_warehouseTextBox
    '
    Me.DetailC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_warehouseTextBox.Location = New System.Drawing.Point(785, 6)
    Me.DetailC_warehouseTextBox.Name = "DetailC_warehouseTextBox"
    Me.DetailC_warehouseTextBox.ReadOnly = True
    Me.DetailC_warehouseTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_warehouseTextBox.TabIndex = 380
    Me.DetailC_warehouseTextBox.TabStop = False
    '
    'DetailC_itemnoTextBox
    '
    Me.DetailC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_itemnoTextBox.Location = New System.Drawing.Point(794, 7)
    Me.DetailC_itemnoTextBox.Name = "DetailC_itemnoTextBox"
    Me.DetailC_itemnoTextBox.ReadOnly = True
    Me.DetailC_itemnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_itemnoTextBox.TabIndex = 381
    Me.DetailC_itemnoTextBox.TabStop = False
    '
    'DetailC_descripTextBox
    '
    Me.DetailC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_descripTextBox.Location = New System.Drawing.Point(804, 6)
    Me.DetailC_descripTextBox.Name = "DetailC_descripTextBox"
    Me.DetailC_descripTextBox.ReadOnly = True
    Me.DetailC_descripTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_descripTextBox.TabIndex = 382
    Me.DetailC_descripTextBox.TabStop = False
    '
    'DetailC_qtyordTextBox
    '
    Me.DetailC_qtyordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyord", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_qtyordTextBox.Location = New System.Drawing.Point(826, 6)
    Me.DetailC_qtyordTextBox.Name = "DetailC_qtyordTextBox"
    Me.DetailC_qtyordTextBox.ReadOnly = True
    Me.DetailC_qtyordTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_qtyordTextBox.TabIndex = 383
    Me.DetailC_qtyordTextBox.TabStop = False
    '
    'DetailC_chopsizeTextBox
    '
    Me.DetailC_chopsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_chopsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_chopsizeTextBox.Location = New System.Drawing.Point(837, 6)
    Me.DetailC_chopsizeTextBox.Name = "DetailC_chopsizeTextBox"
    Me.DetailC_chopsizeTextBox.ReadOnly = True
    Me.DetailC_chopsizeTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_chopsizeTextBox.TabIndex = 384
    Me.DetailC_chopsizeTextBox.TabStop = False
    '
    'DetailC_footage2TextBox
    '
    Me.DetailC_footage2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_footage2TextBox.Location = New System.Drawing.Point(815, 6)
    Me.DetailC_footage2TextBox.Name = "DetailC_footage2TextBox"
    Me.DetailC_footage2TextBox.ReadOnly = True
    Me.DetailC_footage2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_footage2TextBox.TabIndex = 385
    Me.DetailC_footage2TextBox.TabStop = False
    '
    'DetailC_uomTextBox
    '
    Me.DetailC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_uomTextBox.Location = New System.Drawing.Point(777, 61)
    Me.DetailC_uomTextBox.Name = "DetailC_uomTextBox"
    Me.DetailC_uomTextBox.ReadOnly = True
    Me.DetailC_uomTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_uomTextBox.TabIndex = 386
    Me.DetailC_uomTextBox.TabStop = False
    '
    'DetailC_classTextBox
    '
    Me.DetailC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_classTextBox.Location = New System.Drawing.Point(786, 61)
    Me.DetailC_classTextBox.Name = "DetailC_classTextBox"
    Me.DetailC_classTextBox.ReadOnly = True
    Me.DetailC_classTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_classTextBox.TabIndex = 387
    Me.DetailC_classTextBox.TabStop = False
    '
    'DetailC_typeTextBox
    '
    Me.DetailC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_typeTextBox.Location = New System.Drawing.Point(796, 61)
    Me.DetailC_typeTextBox.Name = "DetailC_typeTextBox"
    Me.DetailC_typeTextBox.ReadOnly = True
    Me.DetailC_typeTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_typeTextBox.TabIndex = 388
    Me.DetailC_typeTextBox.TabStop = False
    '
    'DetailC_typesaleTextBox
    '
    Me.DetailC_typesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_typesaleTextBox.Location = New System.Drawing.Point(809, 38)
    Me.DetailC_typesaleTextBox.Name = "DetailC_typesaleTextBox"
    Me.DetailC_typesaleTextBox.ReadOnly = True
    Me.DetailC_typesaleTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_typesaleTextBox.TabIndex = 389
    Me.DetailC_typesaleTextBox.TabStop = False
    '
    'DetailC_comt1TextBox
    '
    Me.DetailC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_comt1TextBox.Location = New System.Drawing.Point(819, 37)
    Me.DetailC_comt1TextBox.Name = "DetailC_comt1TextBox"
    Me.DetailC_comt1TextBox.ReadOnly = True
    Me.DetailC_comt1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_comt1TextBox.TabIndex = 390
    Me.DetailC_comt1TextBox.TabStop = False
    '
    'DetailC_shipfromTextBox
    '
    Me.DetailC_shipfromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipfrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_shipfromTextBox.Location = New System.Drawing.Point(829, 38)
    Me.DetailC_shipfromTextBox.Name = "DetailC_shipfromTextBox"
    Me.DetailC_shipfromTextBox.ReadOnly = True
    Me.DetailC_shipfromTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_shipfromTextBox.TabIndex = 391
    Me.DetailC_shipfromTextBox.TabStop = False
    '
    'DetailC_qtyshipTextBox
    '
    Me.DetailC_qtyshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_qtyshipTextBox.Location = New System.Drawing.Point(838, 36)
    Me.DetailC_qtyshipTextBox.Name = "DetailC_qtyshipTextBox"
    Me.DetailC_qtyshipTextBox.ReadOnly = True
    Me.DetailC_qtyshipTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_qtyshipTextBox.TabIndex = 392
    Me.DetailC_qtyshipTextBox.TabStop = False
    '
    'DetailC_qtybackTextBox
    '
    Me.DetailC_qtybackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_qtybackTextBox.Location = New System.Drawing.Point(849, 36)
    Me.DetailC_qtybackTextBox.Name = "DetailC_qtybackTextBox"
    Me.DetailC_qtybackTextBox.ReadOnly = True
    Me.DetailC_qtybackTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_qtybackTextBox.TabIndex = 393
    Me.DetailC_qtybackTextBox.TabStop = False
    '
    'DetailC_discid6TextBox
    '
    Me.DetailC_discid6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discid6TextBox.Location = New System.Drawing.Point(858, 35)
    Me.DetailC_discid6TextBox.Name = "DetailC_discid6TextBox"
    Me.DetailC_discid6TextBox.ReadOnly = True
    Me.DetailC_discid6TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discid6TextBox.TabIndex = 394
    Me.DetailC_discid6TextBox.TabStop = False
    '
    'DetailC_aloc2TextBox
    '
    Me.DetailC_aloc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aloc2TextBox.Location = New System.Drawing.Point(871, 35)
    Me.DetailC_aloc2TextBox.Name = "DetailC_aloc2TextBox"
    Me.DetailC_aloc2TextBox.ReadOnly = True
    Me.DetailC_aloc2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aloc2TextBox.TabIndex = 395
    Me.DetailC_aloc2TextBox.TabStop = False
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
    'SubInvtListBindingSource
    '
    Me.SubInvtListBindingSource.DataMember = "SubInvtList"
    Me.SubInvtListBindingSource.DataSource = Me.InventoryDataSet
    '
    'SubInvtListTableAdapter
    '
    Me.SubInvtListTableAdapter.ClearBeforeFill = True
    '
    'ShipToC_mdvendorTextBox
    '
    Me.ShipToC_mdvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mdvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_mdvendorTextBox.Location = New System.Drawing.Point(626, 5)
    Me.ShipToC_mdvendorTextBox.Name = "ShipToC_mdvendorTextBox"
    Me.ShipToC_mdvendorTextBox.ReadOnly = True
    Me.ShipToC_mdvendorTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ShipToC_mdvendorTextBox.TabIndex = 401
    Me.ShipToC_mdvendorTextBox.TabStop = False
    '
    'ShipToC_glvendorTextBox
    '
    Me.ShipToC_glvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_glvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_glvendorTextBox.Location = New System.Drawing.Point(613, 4)
    Me.ShipToC_glvendorTextBox.Name = "ShipToC_glvendorTextBox"
    Me.ShipToC_glvendorTextBox.ReadOnly = True
    Me.ShipToC_glvendorTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ShipToC_glvendorTextBox.TabIndex = 402
    Me.ShipToC_glvendorTextBox.TabStop = False
    '
    'ShipToC_mbvendorTextBox
    '
    Me.ShipToC_mbvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mbvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_mbvendorTextBox.Location = New System.Drawing.Point(462, 5)
    Me.ShipToC_mbvendorTextBox.Name = "ShipToC_mbvendorTextBox"
    Me.ShipToC_mbvendorTextBox.ReadOnly = True
    Me.ShipToC_mbvendorTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ShipToC_mbvendorTextBox.TabIndex = 403
    Me.ShipToC_mbvendorTextBox.TabStop = False
    '
    'ShipToC_fbvendorTextBox
    '
    Me.ShipToC_fbvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_fbvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_fbvendorTextBox.Location = New System.Drawing.Point(449, 5)
    Me.ShipToC_fbvendorTextBox.Name = "ShipToC_fbvendorTextBox"
    Me.ShipToC_fbvendorTextBox.ReadOnly = True
    Me.ShipToC_fbvendorTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ShipToC_fbvendorTextBox.TabIndex = 404
    Me.ShipToC_fbvendorTextBox.TabStop = False
    '
    'BillingC_taxitemCheckBox
    '
    Me.BillingC_taxitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BillingBindingSource, "c_taxitem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_taxitemCheckBox.Location = New System.Drawing.Point(551, 127)
    Me.BillingC_taxitemCheckBox.Name = "BillingC_taxitemCheckBox"
    Me.BillingC_taxitemCheckBox.Size = New System.Drawing.Size(12, 12)
    Me.BillingC_taxitemCheckBox.TabIndex = 405
    Me.BillingC_taxitemCheckBox.TabStop = False
    Me.BillingC_taxitemCheckBox.UseVisualStyleBackColor = True
    '
    'C_addonTextBox
    '
    Me.C_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_addon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_addonTextBox.Location = New System.Drawing.Point(348, 4)
    Me.C_addonTextBox.MaxLength = 1
    Me.C_addonTextBox.Name = "C_addonTextBox"
    Me.C_addonTextBox.ReadOnly = True
    Me.C_addonTextBox.Size = New System.Drawing.Size(10, 21)
    Me.C_addonTextBox.TabIndex = 406
    Me.C_addonTextBox.TabStop = False
    '
    'BillingC_discclassTextBox
    '
    Me.BillingC_discclassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_discclass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_discclassTextBox.Location = New System.Drawing.Point(811, 62)
    Me.BillingC_discclassTextBox.Name = "BillingC_discclassTextBox"
    Me.BillingC_discclassTextBox.ReadOnly = True
    Me.BillingC_discclassTextBox.Size = New System.Drawing.Size(10, 21)
    Me.BillingC_discclassTextBox.TabIndex = 407
    Me.BillingC_discclassTextBox.TabStop = False
    '
    'C_convquoteCheckBox
    '
    Me.C_convquoteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MasterBindingSource, "c_convquote", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_convquoteCheckBox.Location = New System.Drawing.Point(326, 158)
    Me.C_convquoteCheckBox.Name = "C_convquoteCheckBox"
    Me.C_convquoteCheckBox.Size = New System.Drawing.Size(170, 20)
    Me.C_convquoteCheckBox.TabIndex = 410
    Me.C_convquoteCheckBox.TabStop = False
    Me.C_convquoteCheckBox.Text = "Convert Quote To Work Order"
    Me.C_convquoteCheckBox.UseVisualStyleBackColor = True
    '
    'LookUp2BindingSource
    '
    Me.LookUp2BindingSource.DataMember = "LookUp2"
    Me.LookUp2BindingSource.DataSource = Me.SystemDataSet
    '
    'LookUp2TableAdapter
    '
    Me.LookUp2TableAdapter.ClearBeforeFill = True
    '
    'PoShipToBindingSource
    '
    Me.PoShipToBindingSource.DataMember = "poShipTo"
    Me.PoShipToBindingSource.DataSource = Me.InventoryDataSet
    '
    'PoShipToTableAdapter
    '
    Me.PoShipToTableAdapter.ClearBeforeFill = True
    '
    'ItemC_keyidTextBox
    '
    Me.ItemC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_keyidTextBox.Location = New System.Drawing.Point(827, 63)
    Me.ItemC_keyidTextBox.Name = "ItemC_keyidTextBox"
    Me.ItemC_keyidTextBox.ReadOnly = True
    Me.ItemC_keyidTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_keyidTextBox.TabIndex = 411
    Me.ItemC_keyidTextBox.TabStop = False
    '
    'ItemC_alocTextBox
    '
    Me.ItemC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_alocTextBox.Location = New System.Drawing.Point(839, 63)
    Me.ItemC_alocTextBox.Name = "ItemC_alocTextBox"
    Me.ItemC_alocTextBox.ReadOnly = True
    Me.ItemC_alocTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_alocTextBox.TabIndex = 412
    Me.ItemC_alocTextBox.TabStop = False
    '
    'ItemC_onhandTextBox
    '
    Me.ItemC_onhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_onhandTextBox.Location = New System.Drawing.Point(850, 64)
    Me.ItemC_onhandTextBox.Name = "ItemC_onhandTextBox"
    Me.ItemC_onhandTextBox.ReadOnly = True
    Me.ItemC_onhandTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_onhandTextBox.TabIndex = 413
    Me.ItemC_onhandTextBox.TabStop = False
    '
    'ItemC_wasteTextBox
    '
    Me.ItemC_wasteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_waste", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_wasteTextBox.Location = New System.Drawing.Point(863, 64)
    Me.ItemC_wasteTextBox.Name = "ItemC_wasteTextBox"
    Me.ItemC_wasteTextBox.ReadOnly = True
    Me.ItemC_wasteTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_wasteTextBox.TabIndex = 415
    Me.ItemC_wasteTextBox.TabStop = False
    '
    'ShipOrdersUnDo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(884, 714)
    Me.Controls.Add(Me.ItemC_wasteTextBox)
    Me.Controls.Add(Label7)
    Me.Controls.Add(Me.ItemC_onhandTextBox)
    Me.Controls.Add(Me.ItemC_alocTextBox)
    Me.Controls.Add(Me.ItemC_keyidTextBox)
    Me.Controls.Add(Me.m_GetNextPanel)
    Me.Controls.Add(Me.DetailC_aloc2TextBox)
    Me.Controls.Add(Me.DetailC_discid6TextBox)
    Me.Controls.Add(Me.DetailC_qtybackTextBox)
    Me.Controls.Add(Me.DetailC_qtyshipTextBox)
    Me.Controls.Add(Me.DetailC_shipfromTextBox)
    Me.Controls.Add(Me.DetailC_comt1TextBox)
    Me.Controls.Add(Me.DetailC_typesaleTextBox)
    Me.Controls.Add(Me.DetailC_typeTextBox)
    Me.Controls.Add(Me.DetailC_classTextBox)
    Me.Controls.Add(Me.DetailC_uomTextBox)
    Me.Controls.Add(Me.DetailC_footage2TextBox)
    Me.Controls.Add(Me.DetailC_chopsizeTextBox)
    Me.Controls.Add(Me.DetailC_qtyordTextBox)
    Me.Controls.Add(Me.DetailC_descripTextBox)
    Me.Controls.Add(Me.DetailC_itemnoTextBox)
    Me.Controls.Add(Me.DetailC_warehouseTextBox)
    Me.Controls.Add(Me.C_inhouseCheckBox)
    Me.Controls.Add(Me.C_useredTextBox)
    Me.Controls.Add(Me.C_cardidTextBox)
    Me.Controls.Add(Me.C_dtedueTextBox)
    Me.Controls.Add(Me.C_dterequireDateTimePicker)
    Me.Controls.Add(Me.C_taxitemCheckBox)
    Me.Controls.Add(Me.C_warehouseTextBox)
    Me.Controls.Add(Me.HistC_keyidTextBox)
    Me.Controls.Add(Me.C_discdaysTextBox)
    Me.Controls.Add(Me.C_costTextBox)
    Me.Controls.Add(Me.C_wholesaleTextBox)
    Me.Controls.Add(Me.C_taxableTextBox)
    Me.Controls.Add(Me.C_cytaxTextBox)
    Me.Controls.Add(Me.C_cttaxTextBox)
    Me.Controls.Add(Me.C_sttaxTextBox)
    Me.Controls.Add(Me.DetailC_invtkeyidTextBox)
    Me.Controls.Add(Me.DetailC_invnoTextBox)
    Me.Controls.Add(Me.DetailC_dteshipTextBox)
    Me.Controls.Add(Me.DetailC_aloc3TextBox)
    Me.Controls.Add(Me.DetailC_locationTextBox)
    Me.Controls.Add(Me.DetailC_costTextBox)
    Me.Controls.Add(Me.DetailC_taxableTextBox)
    Me.Controls.Add(Me.DetailC_statcodeTextBox)
    Me.Controls.Add(Me.DetailC_keyidTextBox)
    Me.Controls.Add(Me.ShipToC_shipnoTextBox)
    Me.Controls.Add(Me.BillingC_custnoTextBox)
    Me.Controls.Add(Me.InvC_invnoTextBox)
    Me.Controls.Add(Label5)
    Me.Controls.Add(Me.C_dteclosedTextBox)
    Me.Controls.Add(Me.C_usercfTextBox)
    Me.Controls.Add(Me.C_userspTextBox)
    Me.Controls.Add(Me.C_statcodeTextBox)
    Me.Controls.Add(Me.C_typeorderTextBox)
    Me.Controls.Add(Label4)
    Me.Controls.Add(Label2)
    Me.Controls.Add(Label1)
    Me.Controls.Add(Me.C_dteconfirmDateTimePicker)
    Me.Controls.Add(Label86)
    Me.Controls.Add(C_dteshipLabel1)
    Me.Controls.Add(Me.C_dteshipDateTimePicker)
    Me.Controls.Add(Me.Comt3ShipToCmd)
    Me.Controls.Add(Me.Comt2ShipToCmd)
    Me.Controls.Add(Me.Comt1ShipToCmd)
    Me.Controls.Add(Label25)
    Me.Controls.Add(Label24)
    Me.Controls.Add(Label23)
    Me.Controls.Add(Label22)
    Me.Controls.Add(Me.C_mapcodeTextBox)
    Me.Controls.Add(Me.C_deptcodeTextBox)
    Me.Controls.Add(Me.C_taxcodeTextBox)
    Me.Controls.Add(Me.C_terrcodeTextBox)
    Me.Controls.Add(Me.C_comt3TextBox)
    Me.Controls.Add(Me.C_comt2TextBox)
    Me.Controls.Add(Me.C_comt1TextBox)
    Me.Controls.Add(Label21)
    Me.Controls.Add(Me.C_ponumTextBox)
    Me.Controls.Add(Label20)
    Me.Controls.Add(Label19)
    Me.Controls.Add(Me.C_shipviaComboBox)
    Me.Controls.Add(Label18)
    Me.Controls.Add(Me.C_routeTextBox)
    Me.Controls.Add(Me.C_termsComboBox)
    Me.Controls.Add(Me.C_sltaxTextBox)
    Me.Controls.Add(Me.ShipC_subtotalTextBox)
    Me.Controls.Add(Me.ShipC_totpriceTextBox)
    Me.Controls.Add(Me.ShipC_funitpriceTextBox)
    Me.Controls.Add(Label89)
    Me.Controls.Add(Label90)
    Me.Controls.Add(Label91)
    Me.Controls.Add(Label92)
    Me.Controls.Add(Me.ShipC_runitpriceTextBox)
    Me.Controls.Add(Me.DetailsDataGridView)
    Me.Controls.Add(Label122)
    Me.Controls.Add(Label123)
    Me.Controls.Add(Me.C_totbalpluscolTextBox)
    Me.Controls.Add(Me.C_ibalTextBox)
    Me.Controls.Add(Me.C_cashdiscCheckBox)
    Me.Controls.Add(Me.C_discbalTextBox)
    Me.Controls.Add(Me.C_discamtTextBox)
    Me.Controls.Add(Label34)
    Me.Controls.Add(Label33)
    Me.Controls.Add(Label31)
    Me.Controls.Add(Label30)
    Me.Controls.Add(Me.C_colamtTextBox)
    Me.Controls.Add(Me.C_totsaleTextBox)
    Me.Controls.Add(Me.C_shipamtTextBox)
    Me.Controls.Add(Label29)
    Me.Controls.Add(Label28)
    Me.Controls.Add(Me.C_shippingCheckBox)
    Me.Controls.Add(Me.C_salestaxCheckBox)
    Me.Controls.Add(Label27)
    Me.Controls.Add(Label26)
    Me.Controls.Add(Me.C_subtotalTextBox)
    Me.Controls.Add(Label121)
    Me.Controls.Add(Me.C_userctTextBox)
    Me.Controls.Add(Label94)
    Me.Controls.Add(Label16)
    Me.Controls.Add(Label15)
    Me.Controls.Add(Me.C_dteconfirmDispyTextBox)
    Me.Controls.Add(Me.C_dteupdatedTextBox)
    Me.Controls.Add(Label14)
    Me.Controls.Add(Label12)
    Me.Controls.Add(Label11)
    Me.Controls.Add(Me.C_shipnoTextBox)
    Me.Controls.Add(Me.C_custnoTextBox)
    Me.Controls.Add(Me.C_addressTextBox)
    Me.Controls.Add(Me.C_companyTextBox)
    Me.Controls.Add(C_invnoLabel)
    Me.Controls.Add(Me.C_invnoTextBox)
    Me.Controls.Add(Me.C_dteaddedTextBox)
    Me.Controls.Add(Label3)
    Me.Controls.Add(Label197)
    Me.Controls.Add(Me.BaseBindingNavigator)
    Me.Controls.Add(Me.FormHeader)
    Me.Controls.Add(Me.CmdCancelEdit)
    Me.Controls.Add(Me.CmdApply)
    Me.Controls.Add(Label37)
    Me.Controls.Add(Me.BillingC_discclassTextBox)
    Me.Controls.Add(Me.BillingC_taxitemCheckBox)
    Me.Controls.Add(Me.C_addonTextBox)
    Me.Controls.Add(Me.ShipToC_fbvendorTextBox)
    Me.Controls.Add(Me.ShipToC_mbvendorTextBox)
    Me.Controls.Add(Me.ShipToC_glvendorTextBox)
    Me.Controls.Add(Me.ShipToC_mdvendorTextBox)
    Me.Controls.Add(Me.C_convquoteCheckBox)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "ShipOrdersUnDo"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Un-Post Shipments"
    CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
    Me.BaseBindingNavigator.ResumeLayout(False)
    Me.BaseBindingNavigator.PerformLayout()
    CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.m_GetNextPanel.ResumeLayout(False)
    Me.m_GetNextPanel.PerformLayout()
    CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
