Partial Class ShipOrders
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
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim LabelSO1 As System.Windows.Forms.Label
    Dim LabelSO2 As System.Windows.Forms.Label
    Dim LabelSO3 As System.Windows.Forms.Label
    Dim LabelSO4 As System.Windows.Forms.Label
    Dim LabelSO5 As System.Windows.Forms.Label
    Dim LabelSO6 As System.Windows.Forms.Label
    Dim LabelSO7 As System.Windows.Forms.Label
    Dim LabelSO8 As System.Windows.Forms.Label
    Dim LabelSO9 As System.Windows.Forms.Label
    Dim LabelSO10 As System.Windows.Forms.Label
    Dim LabelSO11 As System.Windows.Forms.Label
    Dim LabelSO12 As System.Windows.Forms.Label
    Dim LabelSO13 As System.Windows.Forms.Label
    Dim LabelSO14 As System.Windows.Forms.Label
    Dim LabelSO15 As System.Windows.Forms.Label
    Dim LabelSO16 As System.Windows.Forms.Label
    Dim LabelSO17 As System.Windows.Forms.Label
    Dim LabelSO18 As System.Windows.Forms.Label
    Dim LabelSO19 As System.Windows.Forms.Label
    Dim LabelSO20 As System.Windows.Forms.Label
    Dim LabelSO21 As System.Windows.Forms.Label
    Dim LabelSO22 As System.Windows.Forms.Label
    Dim LabelSO23 As System.Windows.Forms.Label
    Dim LabelSO24 As System.Windows.Forms.Label
    Dim LabelSO25 As System.Windows.Forms.Label
    Dim LabelSO26 As System.Windows.Forms.Label
    Dim LabelSO27 As System.Windows.Forms.Label
    Dim LabelSO28 As System.Windows.Forms.Label
    Dim LabelSO29 As System.Windows.Forms.Label
    Dim LabelSO30 As System.Windows.Forms.Label
    Dim LabelSO31 As System.Windows.Forms.Label
    Dim LabelSO32 As System.Windows.Forms.Label
    Dim LabelSO33 As System.Windows.Forms.Label
    Dim LabelSO34 As System.Windows.Forms.Label
    Dim LabelSO35 As System.Windows.Forms.Label
    Dim LabelSO36 As System.Windows.Forms.Label
    Dim LabelSO37 As System.Windows.Forms.Label
    Dim LabelSO38 As System.Windows.Forms.Label
    Dim LabelSO39 As System.Windows.Forms.Label
    Dim LabelSO40 As System.Windows.Forms.Label
    Dim LabelSO41 As System.Windows.Forms.Label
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
    Me.m_LoadOutCheckBox = New System.Windows.Forms.CheckBox()
    Me.m_PostPaymentCheckBox = New System.Windows.Forms.CheckBox()
    Me.m_PrintCheckBox = New System.Windows.Forms.CheckBox()
    Me.CmdEdit = New System.Windows.Forms.Button()
    Me.m_ShippingPanel = New System.Windows.Forms.Panel()
    Me.CmdAdd5 = New System.Windows.Forms.Button()
    Me.CmdSubstract5 = New System.Windows.Forms.Button()
    Me.CmdAdd4 = New System.Windows.Forms.Button()
    Me.CmdAdd3 = New System.Windows.Forms.Button()
    Me.CmdAdd2 = New System.Windows.Forms.Button()
    Me.CmdAdd1 = New System.Windows.Forms.Button()
    Me.CmdSubstract4 = New System.Windows.Forms.Button()
    Me.CmdSubstract3 = New System.Windows.Forms.Button()
    Me.CmdSubstract2 = New System.Windows.Forms.Button()
    Me.CmdSubstract1 = New System.Windows.Forms.Button()
    Me.m_DefUPS4 = New System.Windows.Forms.TextBox()
    Me.m_DefUPS3 = New System.Windows.Forms.TextBox()
    Me.m_DefUPS2 = New System.Windows.Forms.TextBox()
    Me.m_DefUPS1 = New System.Windows.Forms.TextBox()
    Me.Label76 = New System.Windows.Forms.Label()
    Me.m_TotalShipAmt = New System.Windows.Forms.TextBox()
    Me.m_UPS4Header = New System.Windows.Forms.Label()
    Me.m_UPS3Header = New System.Windows.Forms.Label()
    Me.m_UPS2Header = New System.Windows.Forms.Label()
    Me.m_UPS1Header = New System.Windows.Forms.Label()
    Me.C_ups1TextBox = New System.Windows.Forms.TextBox()
    Me.C_ups3TextBox = New System.Windows.Forms.TextBox()
    Me.C_ups2TextBox = New System.Windows.Forms.TextBox()
    Me.C_ups5TextBox = New System.Windows.Forms.TextBox()
    Me.C_ups4TextBox = New System.Windows.Forms.TextBox()
    Me.m_ShippingPanelApply = New System.Windows.Forms.Button()
    Me.m_GetNextPrtQueue = New System.Windows.Forms.Button()
    Me.m_PrtCopies = New System.Windows.Forms.TextBox()
    Me.m_GetNewItemPanel = New System.Windows.Forms.Panel()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
    Me.m_AuxRadio = New System.Windows.Forms.RadioButton()
    Me.SubInvtListDataGridView = New System.Windows.Forms.DataGridView()
    Me.m_VPNRadio = New System.Windows.Forms.RadioButton()
    Me.m_DescripRadio = New System.Windows.Forms.RadioButton()
    Me.m_ItemNoRadio = New System.Windows.Forms.RadioButton()
    Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
    Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.c_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.c_color = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.c_avgbox = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.c_nonstock = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ItemC_altdisc4CheckBox = New System.Windows.Forms.CheckBox()
    Me.ItemC_altdisc3CheckBox = New System.Windows.Forms.CheckBox()
    Me.ItemC_altdisc2CheckBox = New System.Windows.Forms.CheckBox()
    Me.ItemC_altdisc1CheckBox = New System.Windows.Forms.CheckBox()
    Me.ItemC_altuom3TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altuom2TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altuom1TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_uomTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_avgboxTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_dtepoetaTextBox = New System.Windows.Forms.TextBox()
    Me.m_AvailableTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_onorderTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altqty2TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altqty1TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_price5TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_price3TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_price2TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_price1TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_discontinuedCheckBox = New System.Windows.Forms.CheckBox()
    Me.ItemC_altqty4TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altqty3TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altprice4TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altprice3TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altprice2TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altprice1TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_price4TextBox = New System.Windows.Forms.TextBox()
    Me.m_GetNewItemPanelCmdSetItem = New System.Windows.Forms.Button()
    Me.ItemC_qty2TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_qty4TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_qty3TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_qty1TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_costTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_popcodeTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_taxableCheckBox = New System.Windows.Forms.CheckBox()
    Me.ItemC_classTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_locationTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_costshpTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altvnd3TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altvnd2TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altvnd1TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_frmtypeTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_disc5TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_disc4TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_disc3TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_disc2TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_disc1TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_qty5TextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_mcrabbetTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_mcheightTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_mcwidthTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_colorTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_typeTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_iwidthTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_dteprcchgTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_altitemsTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_auxitemnoTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_vpartnoTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_catalogTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_vendnoTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_descripTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_itemnoTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_dteupdatedTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_dteaddedTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_warehouseTextBox = New System.Windows.Forms.TextBox()
    Me.ItemC_nonstockCheckBox = New System.Windows.Forms.CheckBox()
    Me.m_GetNewItemPanelCmdApply = New System.Windows.Forms.Button()
    Me.m_GetNewItemPanelCmdCancel = New System.Windows.Forms.Button()
    Me.CmdAddItem = New System.Windows.Forms.Button()
    Me.CmdDeleteItem = New System.Windows.Forms.Button()
    Me.DetailC_spare4TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_spare3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_spare2CheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_spare1TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_done2CheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_discid5CheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_altidTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_addonTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_doneCheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_itemkeyTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_sortkeyTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_sortlockCheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_discid4TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discid1TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_shipCheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_alocTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_shipnoTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_custnoTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_dterequireTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_cytaxTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_cttaxTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_sttaxTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_typeorderTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discamtTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discid2TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discid3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_altqtyTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_wholesaleTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_usageTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_totsaleTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_sltaxTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_salestaxCheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_subtotalTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_totpriceTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_funitpriceTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_runitpriceTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_footageTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_outsidecutCheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_right3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_right2TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_right1TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_left3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_left2TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_left1TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discdepTextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_discountonCheckBox = New System.Windows.Forms.CheckBox()
    Me.DetailC_aqty5TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aqty4TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aqty3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aqty2TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aqty1TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aprice5TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aprice4TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aprice3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aprice2TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_aprice1TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_comt3TextBox = New System.Windows.Forms.TextBox()
    Me.DetailC_comt2TextBox = New System.Windows.Forms.TextBox()
    Me.m_DefaultRoutes = New System.Windows.Forms.Label()
    Me.m_ShipToPanel = New System.Windows.Forms.Panel()
    Me.m_ShipToDone = New System.Windows.Forms.Button()
    Me.ShipToC_mobilephoneTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_locfaxphoneTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_tolphoneTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_locphoneTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_zipTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_stateTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_cityTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_addr4TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_addr3TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_addr2TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_addr1TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_companyTextBox = New System.Windows.Forms.TextBox()
    Me.C_orderfromTextBox = New System.Windows.Forms.TextBox()
    Me.BillingStatus = New System.Windows.Forms.Label()
    Me.BillingC_cbalanceTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_pbalanceTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_balanceTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_colamtTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_colnoticeCheckBox = New System.Windows.Forms.CheckBox()
    Me.BillingC_lockalertCheckBox = New System.Windows.Forms.CheckBox()
    Me.BillingC_crdalertCheckBox = New System.Windows.Forms.CheckBox()
    Me.BillingC_salestaxCheckBox = New System.Windows.Forms.CheckBox()
    Me.BillingC_termsTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_shipviaTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_taxcodeTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_terrcodeTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_route4TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_route3TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_route2TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_route1TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_route5TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_mapcodeTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_hotnotesTextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_comt3TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_comt2TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_comt1TextBox = New System.Windows.Forms.TextBox()
    Me.ShipToC_contactTextBox = New System.Windows.Forms.TextBox()
    Me.C_closedTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_noteTextBox = New System.Windows.Forms.TextBox()
    Me.CmdViewShipto = New System.Windows.Forms.LinkLabel()
    Me.BillingC_zipTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_stateTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_cityTextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_addr4TextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_addr3TextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_addr2TextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_addr1TextBox = New System.Windows.Forms.TextBox()
    Me.BillingC_companyTextBox = New System.Windows.Forms.TextBox()
    Me.m_SelCC_Link = New System.Windows.Forms.LinkLabel()
    Me.m_DefaultRoutesCmd = New System.Windows.Forms.Button()
    Me.LinkShipLabels = New System.Windows.Forms.LinkLabel()
    Me.m_ChgShipToLink = New System.Windows.Forms.LinkLabel()
    Me.m_ManShipToLink = New System.Windows.Forms.LinkLabel()
    Me.m_ShipToAddr4 = New System.Windows.Forms.TextBox()
    Me.m_ShipToAddr3 = New System.Windows.Forms.TextBox()
    Me.m_ShipToAddr2 = New System.Windows.Forms.TextBox()
    Me.m_ShipToAddr1 = New System.Windows.Forms.TextBox()
    Me.m_DeltShipToLink = New System.Windows.Forms.LinkLabel()
    Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ItemC_misc05TextBox = New System.Windows.Forms.TextBox()
    Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
    LabelSO1 = New System.Windows.Forms.Label()
    LabelSO2 = New System.Windows.Forms.Label()
    LabelSO3 = New System.Windows.Forms.Label()
    LabelSO4 = New System.Windows.Forms.Label()
    LabelSO5 = New System.Windows.Forms.Label()
    LabelSO6 = New System.Windows.Forms.Label()
    LabelSO7 = New System.Windows.Forms.Label()
    LabelSO8 = New System.Windows.Forms.Label()
    LabelSO9 = New System.Windows.Forms.Label()
    LabelSO10 = New System.Windows.Forms.Label()
    LabelSO11 = New System.Windows.Forms.Label()
    LabelSO12 = New System.Windows.Forms.Label()
    LabelSO13 = New System.Windows.Forms.Label()
    LabelSO14 = New System.Windows.Forms.Label()
    LabelSO15 = New System.Windows.Forms.Label()
    LabelSO16 = New System.Windows.Forms.Label()
    LabelSO17 = New System.Windows.Forms.Label()
    LabelSO18 = New System.Windows.Forms.Label()
    LabelSO19 = New System.Windows.Forms.Label()
    LabelSO20 = New System.Windows.Forms.Label()
    LabelSO21 = New System.Windows.Forms.Label()
    LabelSO22 = New System.Windows.Forms.Label()
    LabelSO23 = New System.Windows.Forms.Label()
    LabelSO24 = New System.Windows.Forms.Label()
    LabelSO25 = New System.Windows.Forms.Label()
    LabelSO26 = New System.Windows.Forms.Label()
    LabelSO27 = New System.Windows.Forms.Label()
    LabelSO28 = New System.Windows.Forms.Label()
    LabelSO29 = New System.Windows.Forms.Label()
    LabelSO30 = New System.Windows.Forms.Label()
    LabelSO31 = New System.Windows.Forms.Label()
    LabelSO32 = New System.Windows.Forms.Label()
    LabelSO33 = New System.Windows.Forms.Label()
    LabelSO34 = New System.Windows.Forms.Label()
    LabelSO35 = New System.Windows.Forms.Label()
    LabelSO36 = New System.Windows.Forms.Label()
    LabelSO37 = New System.Windows.Forms.Label()
    LabelSO38 = New System.Windows.Forms.Label()
    LabelSO39 = New System.Windows.Forms.Label()
    LabelSO40 = New System.Windows.Forms.Label()
    LabelSO41 = New System.Windows.Forms.Label()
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
    CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.m_ShippingPanel.SuspendLayout()
    Me.m_GetNewItemPanel.SuspendLayout()
    Me.m_ShipToPanel.SuspendLayout()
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
    Label86.Text = "Confirm Date:"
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
    'm_GetNextPanelHeader
    '
    Me.m_GetNextPanelHeader.AutoSize = True
    Me.m_GetNextPanelHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.m_GetNextPanelHeader.Location = New System.Drawing.Point(6, 13)
    Me.m_GetNextPanelHeader.Name = "m_GetNextPanelHeader"
    Me.m_GetNextPanelHeader.Size = New System.Drawing.Size(190, 15)
    Me.m_GetNextPanelHeader.TabIndex = 247
    Me.m_GetNextPanelHeader.Text = "Confirm Orders Process..."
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
    Me.CmdApply.Text = "Apply"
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
    Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
    Me.CmdMoveFirstRec.RightToLeftAutoMirrorImage = True
    Me.CmdMoveFirstRec.Size = New System.Drawing.Size(23, 22)
    Me.CmdMoveFirstRec.Text = "Move first"
    '
    'CmdMovePrvRec
    '
    Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
    Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
    Me.CmdMoveNextRec.RightToLeftAutoMirrorImage = True
    Me.CmdMoveNextRec.Size = New System.Drawing.Size(23, 22)
    Me.CmdMoveNextRec.Text = "Move next"
    '
    'CmdMoveLastRec
    '
    Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
    Me.m_GetNextPanel.Controls.Add(Me.m_GetNextPrtQueue)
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
    'm_ShippingPanel
    '
    Me.m_ShippingPanel.BackColor = System.Drawing.Color.YellowGreen
    Me.m_ShippingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.m_ShippingPanel.Controls.Add(Me.m_UPS1Header)
    Me.m_ShippingPanel.Controls.Add(Me.C_ups1TextBox)
    Me.m_ShippingPanel.Controls.Add(Me.CmdAdd1)
    Me.m_ShippingPanel.Controls.Add(Me.CmdSubstract1)
    Me.m_ShippingPanel.Controls.Add(Me.m_DefUPS1)
    Me.m_ShippingPanel.Controls.Add(Me.m_UPS2Header)
    Me.m_ShippingPanel.Controls.Add(Me.C_ups2TextBox)
    Me.m_ShippingPanel.Controls.Add(Me.CmdAdd2)
    Me.m_ShippingPanel.Controls.Add(Me.CmdSubstract2)
    Me.m_ShippingPanel.Controls.Add(Me.m_DefUPS2)
    Me.m_ShippingPanel.Controls.Add(Me.m_UPS3Header)
    Me.m_ShippingPanel.Controls.Add(Me.C_ups3TextBox)
    Me.m_ShippingPanel.Controls.Add(Me.CmdAdd3)
    Me.m_ShippingPanel.Controls.Add(Me.CmdSubstract3)
    Me.m_ShippingPanel.Controls.Add(Me.m_DefUPS3)
    Me.m_ShippingPanel.Controls.Add(Me.m_UPS4Header)
    Me.m_ShippingPanel.Controls.Add(Me.C_ups4TextBox)
    Me.m_ShippingPanel.Controls.Add(Me.CmdAdd4)
    Me.m_ShippingPanel.Controls.Add(Me.CmdSubstract4)
    Me.m_ShippingPanel.Controls.Add(Me.m_DefUPS4)
    Me.m_ShippingPanel.Controls.Add(LabelSO1)
    Me.m_ShippingPanel.Controls.Add(Me.C_ups5TextBox)
    Me.m_ShippingPanel.Controls.Add(Me.CmdAdd5)
    Me.m_ShippingPanel.Controls.Add(Me.CmdSubstract5)
    Me.m_ShippingPanel.Controls.Add(LabelSO2)
    Me.m_ShippingPanel.Controls.Add(Me.Label76)
    Me.m_ShippingPanel.Controls.Add(Me.m_TotalShipAmt)
    Me.m_ShippingPanel.Controls.Add(Me.m_ShippingPanelApply)
    Me.m_ShippingPanel.Location = New System.Drawing.Point(560, 380)
    Me.m_ShippingPanel.Name = "m_ShippingPanel"
    Me.m_ShippingPanel.Size = New System.Drawing.Size(340, 210)
    Me.m_ShippingPanel.TabIndex = 500
    Me.m_ShippingPanel.Visible = False
    '
    'm_GetNewItemPanel
    '
    Me.m_GetNewItemPanel.BackColor = System.Drawing.Color.YellowGreen
    Me.m_GetNewItemPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.m_GetNewItemPanel.Controls.Add(Me.Label9)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_TypeIDFilter)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_ItemNoRadio)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_DescripRadio)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_VPNRadio)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_AuxRadio)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_WarehouseCheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.SubInvtListDataGridView)
    Me.m_GetNewItemPanel.Controls.Add(Me.InventoryDataGridView)
    Me.m_GetNewItemPanel.Controls.Add(LabelSO3)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_AvailableTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_GetNewItemPanelCmdSetItem)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_GetNewItemPanelCmdApply)
    Me.m_GetNewItemPanel.Controls.Add(Me.m_GetNewItemPanelCmdCancel)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altdisc4CheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altdisc3CheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altdisc2CheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altdisc1CheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altuom3TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altuom2TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altuom1TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_uomTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_avgboxTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_dtepoetaTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_onorderTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altqty2TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altqty1TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_price5TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_price3TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_price2TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_price1TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_discontinuedCheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altqty4TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altqty3TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altprice4TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altprice3TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altprice2TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altprice1TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_price4TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_qty2TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_qty4TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_qty3TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_qty1TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_costTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_popcodeTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_taxableCheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_classTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_locationTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_costshpTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altvnd3TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altvnd2TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altvnd1TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_frmtypeTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_disc5TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_disc4TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_disc3TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_disc2TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_disc1TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_qty5TextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_mcrabbetTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_mcheightTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_mcwidthTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_colorTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_typeTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_iwidthTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_dteprcchgTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_altitemsTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_auxitemnoTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_vpartnoTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_catalogTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_vendnoTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_descripTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_itemnoTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_dteupdatedTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_dteaddedTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_warehouseTextBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_nonstockCheckBox)
    Me.m_GetNewItemPanel.Controls.Add(Me.ItemC_misc05TextBox)
    Me.m_GetNewItemPanel.Location = New System.Drawing.Point(9, 290)
    Me.m_GetNewItemPanel.Name = "m_GetNewItemPanel"
    Me.m_GetNewItemPanel.Size = New System.Drawing.Size(860, 366)
    Me.m_GetNewItemPanel.TabIndex = 501
    Me.m_GetNewItemPanel.Visible = False
    '
    'm_ShipToPanel
    '
    Me.m_ShipToPanel.BackColor = System.Drawing.Color.LightSteelBlue
    Me.m_ShipToPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.m_ShipToPanel.Controls.Add(LabelSO4)
    Me.m_ShipToPanel.Controls.Add(LabelSO5)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_mobilephoneTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO6)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_locfaxphoneTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO7)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_tolphoneTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO8)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_locphoneTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO9)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_zipTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO10)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_stateTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO11)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_cityTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO12)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr4TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO13)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr3TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO14)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr2TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO15)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr1TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO16)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_companyTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO17)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_shipviaTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO18)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_taxcodeTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO19)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_terrcodeTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO20)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_route4TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO21)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_route3TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO22)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_route2TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO23)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_route1TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO24)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_route5TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO25)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_mapcodeTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO26)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_hotnotesTextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO27)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_comt3TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO28)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_comt2TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO29)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_comt1TextBox)
    Me.m_ShipToPanel.Controls.Add(LabelSO30)
    Me.m_ShipToPanel.Controls.Add(Me.ShipToC_contactTextBox)
    Me.m_ShipToPanel.Controls.Add(Me.m_ShipToDone)
    Me.m_ShipToPanel.Location = New System.Drawing.Point(9, 290)
    Me.m_ShipToPanel.Name = "m_ShipToPanel"
    Me.m_ShipToPanel.Size = New System.Drawing.Size(620, 340)
    Me.m_ShipToPanel.TabIndex = 502
    Me.m_ShipToPanel.Visible = False
    '
    'm_UPS1Header
    '
    Me.m_UPS1Header.Location = New System.Drawing.Point(8, 33)
    Me.m_UPS1Header.Name = "m_UPS1Header"
    Me.m_UPS1Header.Size = New System.Drawing.Size(90, 15)
    Me.m_UPS1Header.TabIndex = 0
    Me.m_UPS1Header.Text = "Carrier 1"
    '
    'C_ups1TextBox
    '
    Me.C_ups1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_ups1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.C_ups1TextBox.Location = New System.Drawing.Point(100, 30)
    Me.C_ups1TextBox.Name = "C_ups1TextBox"
    Me.C_ups1TextBox.Size = New System.Drawing.Size(80, 21)
    Me.C_ups1TextBox.TabIndex = 1
    '
    'CmdAdd1
    '
    Me.CmdAdd1.Location = New System.Drawing.Point(186, 29)
    Me.CmdAdd1.Name = "CmdAdd1"
    Me.CmdAdd1.Size = New System.Drawing.Size(28, 23)
    Me.CmdAdd1.TabIndex = 2
    Me.CmdAdd1.Text = "+"
    Me.CmdAdd1.UseVisualStyleBackColor = True
    '
    'CmdSubstract1
    '
    Me.CmdSubstract1.Location = New System.Drawing.Point(216, 29)
    Me.CmdSubstract1.Name = "CmdSubstract1"
    Me.CmdSubstract1.Size = New System.Drawing.Size(28, 23)
    Me.CmdSubstract1.TabIndex = 3
    Me.CmdSubstract1.Text = "-"
    Me.CmdSubstract1.UseVisualStyleBackColor = True
    '
    'm_DefUPS1
    '
    Me.m_DefUPS1.ReadOnly = True
    Me.m_DefUPS1.TabStop = False
    Me.m_DefUPS1.Location = New System.Drawing.Point(250, 30)
    Me.m_DefUPS1.Name = "m_DefUPS1"
    Me.m_DefUPS1.Size = New System.Drawing.Size(70, 21)
    Me.m_DefUPS1.TabIndex = 4
    '
    'm_UPS2Header
    '
    Me.m_UPS2Header.Location = New System.Drawing.Point(8, 61)
    Me.m_UPS2Header.Name = "m_UPS2Header"
    Me.m_UPS2Header.Size = New System.Drawing.Size(90, 15)
    Me.m_UPS2Header.TabIndex = 5
    Me.m_UPS2Header.Text = "Carrier 2"
    '
    'C_ups2TextBox
    '
    Me.C_ups2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_ups2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.C_ups2TextBox.Location = New System.Drawing.Point(100, 58)
    Me.C_ups2TextBox.Name = "C_ups2TextBox"
    Me.C_ups2TextBox.Size = New System.Drawing.Size(80, 21)
    Me.C_ups2TextBox.TabIndex = 6
    '
    'CmdAdd2
    '
    Me.CmdAdd2.Location = New System.Drawing.Point(186, 57)
    Me.CmdAdd2.Name = "CmdAdd2"
    Me.CmdAdd2.Size = New System.Drawing.Size(28, 23)
    Me.CmdAdd2.TabIndex = 7
    Me.CmdAdd2.Text = "+"
    Me.CmdAdd2.UseVisualStyleBackColor = True
    '
    'CmdSubstract2
    '
    Me.CmdSubstract2.Location = New System.Drawing.Point(216, 57)
    Me.CmdSubstract2.Name = "CmdSubstract2"
    Me.CmdSubstract2.Size = New System.Drawing.Size(28, 23)
    Me.CmdSubstract2.TabIndex = 8
    Me.CmdSubstract2.Text = "-"
    Me.CmdSubstract2.UseVisualStyleBackColor = True
    '
    'm_DefUPS2
    '
    Me.m_DefUPS2.ReadOnly = True
    Me.m_DefUPS2.TabStop = False
    Me.m_DefUPS2.Location = New System.Drawing.Point(250, 58)
    Me.m_DefUPS2.Name = "m_DefUPS2"
    Me.m_DefUPS2.Size = New System.Drawing.Size(70, 21)
    Me.m_DefUPS2.TabIndex = 9
    '
    'm_UPS3Header
    '
    Me.m_UPS3Header.Location = New System.Drawing.Point(8, 89)
    Me.m_UPS3Header.Name = "m_UPS3Header"
    Me.m_UPS3Header.Size = New System.Drawing.Size(90, 15)
    Me.m_UPS3Header.TabIndex = 10
    Me.m_UPS3Header.Text = "Carrier 3"
    '
    'C_ups3TextBox
    '
    Me.C_ups3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_ups3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.C_ups3TextBox.Location = New System.Drawing.Point(100, 86)
    Me.C_ups3TextBox.Name = "C_ups3TextBox"
    Me.C_ups3TextBox.Size = New System.Drawing.Size(80, 21)
    Me.C_ups3TextBox.TabIndex = 11
    '
    'CmdAdd3
    '
    Me.CmdAdd3.Location = New System.Drawing.Point(186, 85)
    Me.CmdAdd3.Name = "CmdAdd3"
    Me.CmdAdd3.Size = New System.Drawing.Size(28, 23)
    Me.CmdAdd3.TabIndex = 12
    Me.CmdAdd3.Text = "+"
    Me.CmdAdd3.UseVisualStyleBackColor = True
    '
    'CmdSubstract3
    '
    Me.CmdSubstract3.Location = New System.Drawing.Point(216, 85)
    Me.CmdSubstract3.Name = "CmdSubstract3"
    Me.CmdSubstract3.Size = New System.Drawing.Size(28, 23)
    Me.CmdSubstract3.TabIndex = 13
    Me.CmdSubstract3.Text = "-"
    Me.CmdSubstract3.UseVisualStyleBackColor = True
    '
    'm_DefUPS3
    '
    Me.m_DefUPS3.ReadOnly = True
    Me.m_DefUPS3.TabStop = False
    Me.m_DefUPS3.Location = New System.Drawing.Point(250, 86)
    Me.m_DefUPS3.Name = "m_DefUPS3"
    Me.m_DefUPS3.Size = New System.Drawing.Size(70, 21)
    Me.m_DefUPS3.TabIndex = 14
    '
    'm_UPS4Header
    '
    Me.m_UPS4Header.Location = New System.Drawing.Point(8, 117)
    Me.m_UPS4Header.Name = "m_UPS4Header"
    Me.m_UPS4Header.Size = New System.Drawing.Size(90, 15)
    Me.m_UPS4Header.TabIndex = 15
    Me.m_UPS4Header.Text = "Carrier 4"
    '
    'C_ups4TextBox
    '
    Me.C_ups4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_ups4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.C_ups4TextBox.Location = New System.Drawing.Point(100, 114)
    Me.C_ups4TextBox.Name = "C_ups4TextBox"
    Me.C_ups4TextBox.Size = New System.Drawing.Size(80, 21)
    Me.C_ups4TextBox.TabIndex = 16
    '
    'CmdAdd4
    '
    Me.CmdAdd4.Location = New System.Drawing.Point(186, 113)
    Me.CmdAdd4.Name = "CmdAdd4"
    Me.CmdAdd4.Size = New System.Drawing.Size(28, 23)
    Me.CmdAdd4.TabIndex = 17
    Me.CmdAdd4.Text = "+"
    Me.CmdAdd4.UseVisualStyleBackColor = True
    '
    'CmdSubstract4
    '
    Me.CmdSubstract4.Location = New System.Drawing.Point(216, 113)
    Me.CmdSubstract4.Name = "CmdSubstract4"
    Me.CmdSubstract4.Size = New System.Drawing.Size(28, 23)
    Me.CmdSubstract4.TabIndex = 18
    Me.CmdSubstract4.Text = "-"
    Me.CmdSubstract4.UseVisualStyleBackColor = True
    '
    'm_DefUPS4
    '
    Me.m_DefUPS4.ReadOnly = True
    Me.m_DefUPS4.TabStop = False
    Me.m_DefUPS4.Location = New System.Drawing.Point(250, 114)
    Me.m_DefUPS4.Name = "m_DefUPS4"
    Me.m_DefUPS4.Size = New System.Drawing.Size(70, 21)
    Me.m_DefUPS4.TabIndex = 19
    '
    'LabelSO1
    '
    LabelSO1.AutoSize = True
    LabelSO1.Location = New System.Drawing.Point(8, 145)
    LabelSO1.Name = "LabelSO1"
    LabelSO1.Size = New System.Drawing.Size(63, 15)
    LabelSO1.TabIndex = 20
    LabelSO1.Text = "Carrier 5"
    '
    'C_ups5TextBox
    '
    Me.C_ups5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.C_ups5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.C_ups5TextBox.Location = New System.Drawing.Point(100, 142)
    Me.C_ups5TextBox.Name = "C_ups5TextBox"
    Me.C_ups5TextBox.Size = New System.Drawing.Size(80, 21)
    Me.C_ups5TextBox.TabIndex = 21
    '
    'CmdAdd5
    '
    Me.CmdAdd5.Location = New System.Drawing.Point(186, 141)
    Me.CmdAdd5.Name = "CmdAdd5"
    Me.CmdAdd5.Size = New System.Drawing.Size(28, 23)
    Me.CmdAdd5.TabIndex = 22
    Me.CmdAdd5.Text = "+"
    Me.CmdAdd5.UseVisualStyleBackColor = True
    '
    'CmdSubstract5
    '
    Me.CmdSubstract5.Location = New System.Drawing.Point(216, 141)
    Me.CmdSubstract5.Name = "CmdSubstract5"
    Me.CmdSubstract5.Size = New System.Drawing.Size(28, 23)
    Me.CmdSubstract5.TabIndex = 23
    Me.CmdSubstract5.Text = "-"
    Me.CmdSubstract5.UseVisualStyleBackColor = True
    '
    'LabelSO2
    '
    LabelSO2.AutoSize = True
    LabelSO2.Location = New System.Drawing.Point(8, 8)
    LabelSO2.Name = "LabelSO2"
    LabelSO2.Size = New System.Drawing.Size(112, 15)
    LabelSO2.TabIndex = 24
    LabelSO2.Text = "Shipping Charges"
    '
    'Label76
    '
    Me.Label76.AutoSize = True
    Me.Label76.Location = New System.Drawing.Point(8, 177)
    Me.Label76.Name = "Label76"
    Me.Label76.Size = New System.Drawing.Size(95, 15)
    Me.Label76.TabIndex = 25
    Me.Label76.Text = "Total Shipping:"
    '
    'm_TotalShipAmt
    '
    Me.m_TotalShipAmt.ReadOnly = True
    Me.m_TotalShipAmt.TabStop = False
    Me.m_TotalShipAmt.Location = New System.Drawing.Point(100, 174)
    Me.m_TotalShipAmt.Name = "m_TotalShipAmt"
    Me.m_TotalShipAmt.Size = New System.Drawing.Size(80, 21)
    Me.m_TotalShipAmt.TabIndex = 26
    '
    'm_ShippingPanelApply
    '
    Me.m_ShippingPanelApply.Location = New System.Drawing.Point(250, 172)
    Me.m_ShippingPanelApply.Name = "m_ShippingPanelApply"
    Me.m_ShippingPanelApply.Size = New System.Drawing.Size(70, 27)
    Me.m_ShippingPanelApply.TabIndex = 27
    Me.m_ShippingPanelApply.Text = "Apply"
    Me.m_ShippingPanelApply.UseVisualStyleBackColor = True
    '
    'm_GetNextPrtQueue
    '
    Me.m_GetNextPrtQueue.Location = New System.Drawing.Point(190, 110)
    Me.m_GetNextPrtQueue.Name = "m_GetNextPrtQueue"
    Me.m_GetNextPrtQueue.Size = New System.Drawing.Size(96, 27)
    Me.m_GetNextPrtQueue.TabIndex = 0
    Me.m_GetNextPrtQueue.Text = "Print Queue"
    Me.m_GetNextPrtQueue.UseVisualStyleBackColor = True
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Location = New System.Drawing.Point(8, 10)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(50, 15)
    Me.Label9.TabIndex = 0
    Me.Label9.Text = "Search:"
    '
    'm_TypeIDFilter
    '
    Me.m_TypeIDFilter.Location = New System.Drawing.Point(60, 7)
    Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
    Me.m_TypeIDFilter.Size = New System.Drawing.Size(200, 21)
    Me.m_TypeIDFilter.TabIndex = 1
    '
    'm_ItemNoRadio
    '
    Me.m_ItemNoRadio.Location = New System.Drawing.Point(270, 8)
    Me.m_ItemNoRadio.Name = "m_ItemNoRadio"
    Me.m_ItemNoRadio.Size = New System.Drawing.Size(75, 19)
    Me.m_ItemNoRadio.TabIndex = 2
    Me.m_ItemNoRadio.Text = "Item No"
    Me.m_ItemNoRadio.UseVisualStyleBackColor = True
    '
    'm_DescripRadio
    '
    Me.m_DescripRadio.Location = New System.Drawing.Point(350, 8)
    Me.m_DescripRadio.Name = "m_DescripRadio"
    Me.m_DescripRadio.Size = New System.Drawing.Size(95, 19)
    Me.m_DescripRadio.TabIndex = 3
    Me.m_DescripRadio.Text = "Description"
    Me.m_DescripRadio.UseVisualStyleBackColor = True
    '
    'm_VPNRadio
    '
    Me.m_VPNRadio.Location = New System.Drawing.Point(450, 8)
    Me.m_VPNRadio.Name = "m_VPNRadio"
    Me.m_VPNRadio.Size = New System.Drawing.Size(115, 19)
    Me.m_VPNRadio.TabIndex = 4
    Me.m_VPNRadio.Text = "Vendor Part No"
    Me.m_VPNRadio.UseVisualStyleBackColor = True
    '
    'm_AuxRadio
    '
    Me.m_AuxRadio.Location = New System.Drawing.Point(570, 8)
    Me.m_AuxRadio.Name = "m_AuxRadio"
    Me.m_AuxRadio.Size = New System.Drawing.Size(100, 19)
    Me.m_AuxRadio.TabIndex = 5
    Me.m_AuxRadio.Text = "Aux Item No"
    Me.m_AuxRadio.UseVisualStyleBackColor = True
    '
    'm_WarehouseCheckBox
    '
    Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(680, 8)
    Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
    Me.m_WarehouseCheckBox.Size = New System.Drawing.Size(150, 19)
    Me.m_WarehouseCheckBox.TabIndex = 6
    Me.m_WarehouseCheckBox.Text = "This Warehouse Only"
    Me.m_WarehouseCheckBox.UseVisualStyleBackColor = True
    '
    'SubInvtListDataGridView
    '
    Me.SubInvtListDataGridView.AllowUserToAddRows = False
    Me.SubInvtListDataGridView.AllowUserToDeleteRows = False
    Me.SubInvtListDataGridView.AutoGenerateColumns = False
    Me.SubInvtListDataGridView.ReadOnly = True
    Me.SubInvtListDataGridView.RowHeadersWidth = 20
    Me.SubInvtListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.SubInvtListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn14, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn15})
    Me.SubInvtListDataGridView.DataSource = Me.SubInvtListBindingSource
    Me.SubInvtListDataGridView.Location = New System.Drawing.Point(8, 34)
    Me.SubInvtListDataGridView.Name = "SubInvtListDataGridView"
    Me.SubInvtListDataGridView.Size = New System.Drawing.Size(840, 150)
    Me.SubInvtListDataGridView.TabIndex = 7
    '
    'InventoryDataGridView
    '
    Me.InventoryDataGridView.AllowUserToAddRows = False
    Me.InventoryDataGridView.AllowUserToDeleteRows = False
    Me.InventoryDataGridView.AutoGenerateColumns = False
    Me.InventoryDataGridView.ReadOnly = True
    Me.InventoryDataGridView.RowHeadersWidth = 20
    Me.InventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.c_type, Me.c_color, Me.c_avgbox, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn35, Me.c_nonstock, Me.DataGridViewTextBoxColumn29})
    Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
    Me.InventoryDataGridView.Location = New System.Drawing.Point(8, 190)
    Me.InventoryDataGridView.Name = "InventoryDataGridView"
    Me.InventoryDataGridView.Size = New System.Drawing.Size(840, 110)
    Me.InventoryDataGridView.TabIndex = 8
    '
    'LabelSO3
    '
    LabelSO3.AutoSize = True
    LabelSO3.Location = New System.Drawing.Point(8, 311)
    LabelSO3.Name = "LabelSO3"
    LabelSO3.Size = New System.Drawing.Size(70, 15)
    LabelSO3.TabIndex = 9
    LabelSO3.Text = "Available:"
    '
    'm_AvailableTextBox
    '
    Me.m_AvailableTextBox.ReadOnly = True
    Me.m_AvailableTextBox.TabStop = False
    Me.m_AvailableTextBox.Location = New System.Drawing.Point(80, 308)
    Me.m_AvailableTextBox.Name = "m_AvailableTextBox"
    Me.m_AvailableTextBox.Size = New System.Drawing.Size(90, 21)
    Me.m_AvailableTextBox.TabIndex = 10
    '
    'm_GetNewItemPanelCmdSetItem
    '
    Me.m_GetNewItemPanelCmdSetItem.Location = New System.Drawing.Point(600, 306)
    Me.m_GetNewItemPanelCmdSetItem.Name = "m_GetNewItemPanelCmdSetItem"
    Me.m_GetNewItemPanelCmdSetItem.Size = New System.Drawing.Size(76, 27)
    Me.m_GetNewItemPanelCmdSetItem.TabIndex = 11
    Me.m_GetNewItemPanelCmdSetItem.Text = "Set Item"
    Me.m_GetNewItemPanelCmdSetItem.UseVisualStyleBackColor = True
    '
    'm_GetNewItemPanelCmdApply
    '
    Me.m_GetNewItemPanelCmdApply.Location = New System.Drawing.Point(684, 306)
    Me.m_GetNewItemPanelCmdApply.Name = "m_GetNewItemPanelCmdApply"
    Me.m_GetNewItemPanelCmdApply.Size = New System.Drawing.Size(76, 27)
    Me.m_GetNewItemPanelCmdApply.TabIndex = 12
    Me.m_GetNewItemPanelCmdApply.Text = "Apply"
    Me.m_GetNewItemPanelCmdApply.UseVisualStyleBackColor = True
    '
    'm_GetNewItemPanelCmdCancel
    '
    Me.m_GetNewItemPanelCmdCancel.Location = New System.Drawing.Point(768, 306)
    Me.m_GetNewItemPanelCmdCancel.Name = "m_GetNewItemPanelCmdCancel"
    Me.m_GetNewItemPanelCmdCancel.Size = New System.Drawing.Size(76, 27)
    Me.m_GetNewItemPanelCmdCancel.TabIndex = 13
    Me.m_GetNewItemPanelCmdCancel.Text = "Cancel"
    Me.m_GetNewItemPanelCmdCancel.UseVisualStyleBackColor = True
    '
    'ItemC_altdisc4CheckBox
    '
    Me.ItemC_altdisc4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altdisc4CheckBox.TabStop = False
    Me.ItemC_altdisc4CheckBox.Location = New System.Drawing.Point(8, 338)
    Me.ItemC_altdisc4CheckBox.Name = "ItemC_altdisc4CheckBox"
    Me.ItemC_altdisc4CheckBox.Size = New System.Drawing.Size(10, 14)
    Me.ItemC_altdisc4CheckBox.TabIndex = 14
    Me.ItemC_altdisc4CheckBox.UseVisualStyleBackColor = True
    '
    'ItemC_altdisc3CheckBox
    '
    Me.ItemC_altdisc3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altdisc3CheckBox.TabStop = False
    Me.ItemC_altdisc3CheckBox.Location = New System.Drawing.Point(19, 338)
    Me.ItemC_altdisc3CheckBox.Name = "ItemC_altdisc3CheckBox"
    Me.ItemC_altdisc3CheckBox.Size = New System.Drawing.Size(10, 14)
    Me.ItemC_altdisc3CheckBox.TabIndex = 15
    Me.ItemC_altdisc3CheckBox.UseVisualStyleBackColor = True
    '
    'ItemC_altdisc2CheckBox
    '
    Me.ItemC_altdisc2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altdisc2CheckBox.TabStop = False
    Me.ItemC_altdisc2CheckBox.Location = New System.Drawing.Point(30, 338)
    Me.ItemC_altdisc2CheckBox.Name = "ItemC_altdisc2CheckBox"
    Me.ItemC_altdisc2CheckBox.Size = New System.Drawing.Size(10, 14)
    Me.ItemC_altdisc2CheckBox.TabIndex = 16
    Me.ItemC_altdisc2CheckBox.UseVisualStyleBackColor = True
    '
    'ItemC_altdisc1CheckBox
    '
    Me.ItemC_altdisc1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altdisc1CheckBox.TabStop = False
    Me.ItemC_altdisc1CheckBox.Location = New System.Drawing.Point(41, 338)
    Me.ItemC_altdisc1CheckBox.Name = "ItemC_altdisc1CheckBox"
    Me.ItemC_altdisc1CheckBox.Size = New System.Drawing.Size(10, 14)
    Me.ItemC_altdisc1CheckBox.TabIndex = 17
    Me.ItemC_altdisc1CheckBox.UseVisualStyleBackColor = True
    '
    'ItemC_altuom3TextBox
    '
    Me.ItemC_altuom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altuom3TextBox.ReadOnly = True
    Me.ItemC_altuom3TextBox.TabStop = False
    Me.ItemC_altuom3TextBox.Location = New System.Drawing.Point(52, 338)
    Me.ItemC_altuom3TextBox.Name = "ItemC_altuom3TextBox"
    Me.ItemC_altuom3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altuom3TextBox.TabIndex = 18
    '
    'ItemC_altuom2TextBox
    '
    Me.ItemC_altuom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altuom2TextBox.ReadOnly = True
    Me.ItemC_altuom2TextBox.TabStop = False
    Me.ItemC_altuom2TextBox.Location = New System.Drawing.Point(63, 338)
    Me.ItemC_altuom2TextBox.Name = "ItemC_altuom2TextBox"
    Me.ItemC_altuom2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altuom2TextBox.TabIndex = 19
    '
    'ItemC_altuom1TextBox
    '
    Me.ItemC_altuom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altuom1TextBox.ReadOnly = True
    Me.ItemC_altuom1TextBox.TabStop = False
    Me.ItemC_altuom1TextBox.Location = New System.Drawing.Point(74, 338)
    Me.ItemC_altuom1TextBox.Name = "ItemC_altuom1TextBox"
    Me.ItemC_altuom1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altuom1TextBox.TabIndex = 20
    '
    'ItemC_uomTextBox
    '
    Me.ItemC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_uomTextBox.ReadOnly = True
    Me.ItemC_uomTextBox.TabStop = False
    Me.ItemC_uomTextBox.Location = New System.Drawing.Point(85, 338)
    Me.ItemC_uomTextBox.Name = "ItemC_uomTextBox"
    Me.ItemC_uomTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_uomTextBox.TabIndex = 21
    '
    'ItemC_avgboxTextBox
    '
    Me.ItemC_avgboxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_avgbox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_avgboxTextBox.ReadOnly = True
    Me.ItemC_avgboxTextBox.TabStop = False
    Me.ItemC_avgboxTextBox.Location = New System.Drawing.Point(96, 338)
    Me.ItemC_avgboxTextBox.Name = "ItemC_avgboxTextBox"
    Me.ItemC_avgboxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_avgboxTextBox.TabIndex = 22
    '
    'ItemC_dtepoetaTextBox
    '
    Me.ItemC_dtepoetaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtepoeta", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_dtepoetaTextBox.ReadOnly = True
    Me.ItemC_dtepoetaTextBox.TabStop = False
    Me.ItemC_dtepoetaTextBox.Location = New System.Drawing.Point(107, 338)
    Me.ItemC_dtepoetaTextBox.Name = "ItemC_dtepoetaTextBox"
    Me.ItemC_dtepoetaTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_dtepoetaTextBox.TabIndex = 23
    '
    'ItemC_onorderTextBox
    '
    Me.ItemC_onorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_onorderTextBox.ReadOnly = True
    Me.ItemC_onorderTextBox.TabStop = False
    Me.ItemC_onorderTextBox.Location = New System.Drawing.Point(118, 338)
    Me.ItemC_onorderTextBox.Name = "ItemC_onorderTextBox"
    Me.ItemC_onorderTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_onorderTextBox.TabIndex = 24
    '
    'ItemC_altqty2TextBox
    '
    Me.ItemC_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altqty2TextBox.ReadOnly = True
    Me.ItemC_altqty2TextBox.TabStop = False
    Me.ItemC_altqty2TextBox.Location = New System.Drawing.Point(129, 338)
    Me.ItemC_altqty2TextBox.Name = "ItemC_altqty2TextBox"
    Me.ItemC_altqty2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altqty2TextBox.TabIndex = 25
    '
    'ItemC_altqty1TextBox
    '
    Me.ItemC_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altqty1TextBox.ReadOnly = True
    Me.ItemC_altqty1TextBox.TabStop = False
    Me.ItemC_altqty1TextBox.Location = New System.Drawing.Point(140, 338)
    Me.ItemC_altqty1TextBox.Name = "ItemC_altqty1TextBox"
    Me.ItemC_altqty1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altqty1TextBox.TabIndex = 26
    '
    'ItemC_price5TextBox
    '
    Me.ItemC_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_price5TextBox.ReadOnly = True
    Me.ItemC_price5TextBox.TabStop = False
    Me.ItemC_price5TextBox.Location = New System.Drawing.Point(151, 338)
    Me.ItemC_price5TextBox.Name = "ItemC_price5TextBox"
    Me.ItemC_price5TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_price5TextBox.TabIndex = 27
    '
    'ItemC_price3TextBox
    '
    Me.ItemC_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_price3TextBox.ReadOnly = True
    Me.ItemC_price3TextBox.TabStop = False
    Me.ItemC_price3TextBox.Location = New System.Drawing.Point(162, 338)
    Me.ItemC_price3TextBox.Name = "ItemC_price3TextBox"
    Me.ItemC_price3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_price3TextBox.TabIndex = 28
    '
    'ItemC_price2TextBox
    '
    Me.ItemC_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_price2TextBox.ReadOnly = True
    Me.ItemC_price2TextBox.TabStop = False
    Me.ItemC_price2TextBox.Location = New System.Drawing.Point(173, 338)
    Me.ItemC_price2TextBox.Name = "ItemC_price2TextBox"
    Me.ItemC_price2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_price2TextBox.TabIndex = 29
    '
    'ItemC_price1TextBox
    '
    Me.ItemC_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_price1TextBox.ReadOnly = True
    Me.ItemC_price1TextBox.TabStop = False
    Me.ItemC_price1TextBox.Location = New System.Drawing.Point(184, 338)
    Me.ItemC_price1TextBox.Name = "ItemC_price1TextBox"
    Me.ItemC_price1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_price1TextBox.TabIndex = 30
    '
    'ItemC_discontinuedCheckBox
    '
    Me.ItemC_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_discontinued", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_discontinuedCheckBox.TabStop = False
    Me.ItemC_discontinuedCheckBox.Location = New System.Drawing.Point(195, 338)
    Me.ItemC_discontinuedCheckBox.Name = "ItemC_discontinuedCheckBox"
    Me.ItemC_discontinuedCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.ItemC_discontinuedCheckBox.TabIndex = 31
    Me.ItemC_discontinuedCheckBox.UseVisualStyleBackColor = True
    '
    'ItemC_altqty4TextBox
    '
    Me.ItemC_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altqty4TextBox.ReadOnly = True
    Me.ItemC_altqty4TextBox.TabStop = False
    Me.ItemC_altqty4TextBox.Location = New System.Drawing.Point(206, 338)
    Me.ItemC_altqty4TextBox.Name = "ItemC_altqty4TextBox"
    Me.ItemC_altqty4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altqty4TextBox.TabIndex = 32
    '
    'ItemC_altqty3TextBox
    '
    Me.ItemC_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altqty3TextBox.ReadOnly = True
    Me.ItemC_altqty3TextBox.TabStop = False
    Me.ItemC_altqty3TextBox.Location = New System.Drawing.Point(217, 338)
    Me.ItemC_altqty3TextBox.Name = "ItemC_altqty3TextBox"
    Me.ItemC_altqty3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altqty3TextBox.TabIndex = 33
    '
    'ItemC_altprice4TextBox
    '
    Me.ItemC_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_altprice4TextBox.ReadOnly = True
    Me.ItemC_altprice4TextBox.TabStop = False
    Me.ItemC_altprice4TextBox.Location = New System.Drawing.Point(228, 338)
    Me.ItemC_altprice4TextBox.Name = "ItemC_altprice4TextBox"
    Me.ItemC_altprice4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altprice4TextBox.TabIndex = 34
    '
    'ItemC_altprice3TextBox
    '
    Me.ItemC_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_altprice3TextBox.ReadOnly = True
    Me.ItemC_altprice3TextBox.TabStop = False
    Me.ItemC_altprice3TextBox.Location = New System.Drawing.Point(239, 338)
    Me.ItemC_altprice3TextBox.Name = "ItemC_altprice3TextBox"
    Me.ItemC_altprice3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altprice3TextBox.TabIndex = 35
    '
    'ItemC_altprice2TextBox
    '
    Me.ItemC_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_altprice2TextBox.ReadOnly = True
    Me.ItemC_altprice2TextBox.TabStop = False
    Me.ItemC_altprice2TextBox.Location = New System.Drawing.Point(250, 338)
    Me.ItemC_altprice2TextBox.Name = "ItemC_altprice2TextBox"
    Me.ItemC_altprice2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altprice2TextBox.TabIndex = 36
    '
    'ItemC_altprice1TextBox
    '
    Me.ItemC_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_altprice1TextBox.ReadOnly = True
    Me.ItemC_altprice1TextBox.TabStop = False
    Me.ItemC_altprice1TextBox.Location = New System.Drawing.Point(261, 338)
    Me.ItemC_altprice1TextBox.Name = "ItemC_altprice1TextBox"
    Me.ItemC_altprice1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altprice1TextBox.TabIndex = 37
    '
    'ItemC_price4TextBox
    '
    Me.ItemC_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_price4TextBox.ReadOnly = True
    Me.ItemC_price4TextBox.TabStop = False
    Me.ItemC_price4TextBox.Location = New System.Drawing.Point(272, 338)
    Me.ItemC_price4TextBox.Name = "ItemC_price4TextBox"
    Me.ItemC_price4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_price4TextBox.TabIndex = 38
    '
    'ItemC_qty2TextBox
    '
    Me.ItemC_qty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_qty2TextBox.ReadOnly = True
    Me.ItemC_qty2TextBox.TabStop = False
    Me.ItemC_qty2TextBox.Location = New System.Drawing.Point(283, 338)
    Me.ItemC_qty2TextBox.Name = "ItemC_qty2TextBox"
    Me.ItemC_qty2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_qty2TextBox.TabIndex = 39
    '
    'ItemC_qty4TextBox
    '
    Me.ItemC_qty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_qty4TextBox.ReadOnly = True
    Me.ItemC_qty4TextBox.TabStop = False
    Me.ItemC_qty4TextBox.Location = New System.Drawing.Point(294, 338)
    Me.ItemC_qty4TextBox.Name = "ItemC_qty4TextBox"
    Me.ItemC_qty4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_qty4TextBox.TabIndex = 40
    '
    'ItemC_qty3TextBox
    '
    Me.ItemC_qty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_qty3TextBox.ReadOnly = True
    Me.ItemC_qty3TextBox.TabStop = False
    Me.ItemC_qty3TextBox.Location = New System.Drawing.Point(305, 338)
    Me.ItemC_qty3TextBox.Name = "ItemC_qty3TextBox"
    Me.ItemC_qty3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_qty3TextBox.TabIndex = 41
    '
    'ItemC_qty1TextBox
    '
    Me.ItemC_qty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_qty1TextBox.ReadOnly = True
    Me.ItemC_qty1TextBox.TabStop = False
    Me.ItemC_qty1TextBox.Location = New System.Drawing.Point(316, 338)
    Me.ItemC_qty1TextBox.Name = "ItemC_qty1TextBox"
    Me.ItemC_qty1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_qty1TextBox.TabIndex = 42
    '
    'ItemC_costTextBox
    '
    Me.ItemC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_costTextBox.ReadOnly = True
    Me.ItemC_costTextBox.TabStop = False
    Me.ItemC_costTextBox.Location = New System.Drawing.Point(327, 338)
    Me.ItemC_costTextBox.Name = "ItemC_costTextBox"
    Me.ItemC_costTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_costTextBox.TabIndex = 43
    '
    'ItemC_popcodeTextBox
    '
    Me.ItemC_popcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_popcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_popcodeTextBox.ReadOnly = True
    Me.ItemC_popcodeTextBox.TabStop = False
    Me.ItemC_popcodeTextBox.Location = New System.Drawing.Point(338, 338)
    Me.ItemC_popcodeTextBox.Name = "ItemC_popcodeTextBox"
    Me.ItemC_popcodeTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_popcodeTextBox.TabIndex = 44
    '
    'ItemC_taxableCheckBox
    '
    Me.ItemC_taxableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_taxableCheckBox.TabStop = False
    Me.ItemC_taxableCheckBox.Location = New System.Drawing.Point(349, 338)
    Me.ItemC_taxableCheckBox.Name = "ItemC_taxableCheckBox"
    Me.ItemC_taxableCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.ItemC_taxableCheckBox.TabIndex = 45
    Me.ItemC_taxableCheckBox.UseVisualStyleBackColor = True
    '
    'ItemC_classTextBox
    '
    Me.ItemC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_classTextBox.ReadOnly = True
    Me.ItemC_classTextBox.TabStop = False
    Me.ItemC_classTextBox.Location = New System.Drawing.Point(360, 338)
    Me.ItemC_classTextBox.Name = "ItemC_classTextBox"
    Me.ItemC_classTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_classTextBox.TabIndex = 46
    '
    'ItemC_locationTextBox
    '
    Me.ItemC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_locationTextBox.ReadOnly = True
    Me.ItemC_locationTextBox.TabStop = False
    Me.ItemC_locationTextBox.Location = New System.Drawing.Point(371, 338)
    Me.ItemC_locationTextBox.Name = "ItemC_locationTextBox"
    Me.ItemC_locationTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_locationTextBox.TabIndex = 47
    '
    'ItemC_costshpTextBox
    '
    Me.ItemC_costshpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_costshp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_costshpTextBox.ReadOnly = True
    Me.ItemC_costshpTextBox.TabStop = False
    Me.ItemC_costshpTextBox.Location = New System.Drawing.Point(382, 338)
    Me.ItemC_costshpTextBox.Name = "ItemC_costshpTextBox"
    Me.ItemC_costshpTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_costshpTextBox.TabIndex = 48
    '
    'ItemC_altvnd3TextBox
    '
    Me.ItemC_altvnd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altvnd3TextBox.ReadOnly = True
    Me.ItemC_altvnd3TextBox.TabStop = False
    Me.ItemC_altvnd3TextBox.Location = New System.Drawing.Point(393, 338)
    Me.ItemC_altvnd3TextBox.Name = "ItemC_altvnd3TextBox"
    Me.ItemC_altvnd3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altvnd3TextBox.TabIndex = 49
    '
    'ItemC_altvnd2TextBox
    '
    Me.ItemC_altvnd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altvnd2TextBox.ReadOnly = True
    Me.ItemC_altvnd2TextBox.TabStop = False
    Me.ItemC_altvnd2TextBox.Location = New System.Drawing.Point(404, 338)
    Me.ItemC_altvnd2TextBox.Name = "ItemC_altvnd2TextBox"
    Me.ItemC_altvnd2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altvnd2TextBox.TabIndex = 50
    '
    'ItemC_altvnd1TextBox
    '
    Me.ItemC_altvnd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altvnd1TextBox.ReadOnly = True
    Me.ItemC_altvnd1TextBox.TabStop = False
    Me.ItemC_altvnd1TextBox.Location = New System.Drawing.Point(415, 338)
    Me.ItemC_altvnd1TextBox.Name = "ItemC_altvnd1TextBox"
    Me.ItemC_altvnd1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altvnd1TextBox.TabIndex = 51
    '
    'ItemC_frmtypeTextBox
    '
    Me.ItemC_frmtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_frmtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_frmtypeTextBox.ReadOnly = True
    Me.ItemC_frmtypeTextBox.TabStop = False
    Me.ItemC_frmtypeTextBox.Location = New System.Drawing.Point(426, 338)
    Me.ItemC_frmtypeTextBox.Name = "ItemC_frmtypeTextBox"
    Me.ItemC_frmtypeTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_frmtypeTextBox.TabIndex = 52
    '
    'ItemC_disc5TextBox
    '
    Me.ItemC_disc5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_disc5TextBox.ReadOnly = True
    Me.ItemC_disc5TextBox.TabStop = False
    Me.ItemC_disc5TextBox.Location = New System.Drawing.Point(437, 338)
    Me.ItemC_disc5TextBox.Name = "ItemC_disc5TextBox"
    Me.ItemC_disc5TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_disc5TextBox.TabIndex = 53
    '
    'ItemC_disc4TextBox
    '
    Me.ItemC_disc4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_disc4TextBox.ReadOnly = True
    Me.ItemC_disc4TextBox.TabStop = False
    Me.ItemC_disc4TextBox.Location = New System.Drawing.Point(448, 338)
    Me.ItemC_disc4TextBox.Name = "ItemC_disc4TextBox"
    Me.ItemC_disc4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_disc4TextBox.TabIndex = 54
    '
    'ItemC_disc3TextBox
    '
    Me.ItemC_disc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_disc3TextBox.ReadOnly = True
    Me.ItemC_disc3TextBox.TabStop = False
    Me.ItemC_disc3TextBox.Location = New System.Drawing.Point(459, 338)
    Me.ItemC_disc3TextBox.Name = "ItemC_disc3TextBox"
    Me.ItemC_disc3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_disc3TextBox.TabIndex = 55
    '
    'ItemC_disc2TextBox
    '
    Me.ItemC_disc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_disc2TextBox.ReadOnly = True
    Me.ItemC_disc2TextBox.TabStop = False
    Me.ItemC_disc2TextBox.Location = New System.Drawing.Point(470, 338)
    Me.ItemC_disc2TextBox.Name = "ItemC_disc2TextBox"
    Me.ItemC_disc2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_disc2TextBox.TabIndex = 56
    '
    'ItemC_disc1TextBox
    '
    Me.ItemC_disc1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.ItemC_disc1TextBox.ReadOnly = True
    Me.ItemC_disc1TextBox.TabStop = False
    Me.ItemC_disc1TextBox.Location = New System.Drawing.Point(481, 338)
    Me.ItemC_disc1TextBox.Name = "ItemC_disc1TextBox"
    Me.ItemC_disc1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_disc1TextBox.TabIndex = 57
    '
    'ItemC_qty5TextBox
    '
    Me.ItemC_qty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_qty5TextBox.ReadOnly = True
    Me.ItemC_qty5TextBox.TabStop = False
    Me.ItemC_qty5TextBox.Location = New System.Drawing.Point(492, 338)
    Me.ItemC_qty5TextBox.Name = "ItemC_qty5TextBox"
    Me.ItemC_qty5TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_qty5TextBox.TabIndex = 58
    '
    'ItemC_mcrabbetTextBox
    '
    Me.ItemC_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcrabbet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_mcrabbetTextBox.ReadOnly = True
    Me.ItemC_mcrabbetTextBox.TabStop = False
    Me.ItemC_mcrabbetTextBox.Location = New System.Drawing.Point(503, 338)
    Me.ItemC_mcrabbetTextBox.Name = "ItemC_mcrabbetTextBox"
    Me.ItemC_mcrabbetTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_mcrabbetTextBox.TabIndex = 59
    '
    'ItemC_mcheightTextBox
    '
    Me.ItemC_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcheight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_mcheightTextBox.ReadOnly = True
    Me.ItemC_mcheightTextBox.TabStop = False
    Me.ItemC_mcheightTextBox.Location = New System.Drawing.Point(514, 338)
    Me.ItemC_mcheightTextBox.Name = "ItemC_mcheightTextBox"
    Me.ItemC_mcheightTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_mcheightTextBox.TabIndex = 60
    '
    'ItemC_mcwidthTextBox
    '
    Me.ItemC_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_mcwidthTextBox.ReadOnly = True
    Me.ItemC_mcwidthTextBox.TabStop = False
    Me.ItemC_mcwidthTextBox.Location = New System.Drawing.Point(525, 338)
    Me.ItemC_mcwidthTextBox.Name = "ItemC_mcwidthTextBox"
    Me.ItemC_mcwidthTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_mcwidthTextBox.TabIndex = 61
    '
    'ItemC_colorTextBox
    '
    Me.ItemC_colorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_colorTextBox.ReadOnly = True
    Me.ItemC_colorTextBox.TabStop = False
    Me.ItemC_colorTextBox.Location = New System.Drawing.Point(536, 338)
    Me.ItemC_colorTextBox.Name = "ItemC_colorTextBox"
    Me.ItemC_colorTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_colorTextBox.TabIndex = 62
    '
    'ItemC_typeTextBox
    '
    Me.ItemC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_typeTextBox.ReadOnly = True
    Me.ItemC_typeTextBox.TabStop = False
    Me.ItemC_typeTextBox.Location = New System.Drawing.Point(547, 338)
    Me.ItemC_typeTextBox.Name = "ItemC_typeTextBox"
    Me.ItemC_typeTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_typeTextBox.TabIndex = 63
    '
    'ItemC_iwidthTextBox
    '
    Me.ItemC_iwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_iwidthTextBox.ReadOnly = True
    Me.ItemC_iwidthTextBox.TabStop = False
    Me.ItemC_iwidthTextBox.Location = New System.Drawing.Point(558, 338)
    Me.ItemC_iwidthTextBox.Name = "ItemC_iwidthTextBox"
    Me.ItemC_iwidthTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_iwidthTextBox.TabIndex = 64
    '
    'ItemC_dteprcchgTextBox
    '
    Me.ItemC_dteprcchgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteprcchg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_dteprcchgTextBox.ReadOnly = True
    Me.ItemC_dteprcchgTextBox.TabStop = False
    Me.ItemC_dteprcchgTextBox.Location = New System.Drawing.Point(569, 338)
    Me.ItemC_dteprcchgTextBox.Name = "ItemC_dteprcchgTextBox"
    Me.ItemC_dteprcchgTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_dteprcchgTextBox.TabIndex = 65
    '
    'ItemC_altitemsTextBox
    '
    Me.ItemC_altitemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altitems", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_altitemsTextBox.ReadOnly = True
    Me.ItemC_altitemsTextBox.TabStop = False
    Me.ItemC_altitemsTextBox.Location = New System.Drawing.Point(580, 338)
    Me.ItemC_altitemsTextBox.Name = "ItemC_altitemsTextBox"
    Me.ItemC_altitemsTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_altitemsTextBox.TabIndex = 66
    '
    'ItemC_auxitemnoTextBox
    '
    Me.ItemC_auxitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_auxitemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_auxitemnoTextBox.ReadOnly = True
    Me.ItemC_auxitemnoTextBox.TabStop = False
    Me.ItemC_auxitemnoTextBox.Location = New System.Drawing.Point(591, 338)
    Me.ItemC_auxitemnoTextBox.Name = "ItemC_auxitemnoTextBox"
    Me.ItemC_auxitemnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_auxitemnoTextBox.TabIndex = 67
    '
    'ItemC_vpartnoTextBox
    '
    Me.ItemC_vpartnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vpartno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_vpartnoTextBox.ReadOnly = True
    Me.ItemC_vpartnoTextBox.TabStop = False
    Me.ItemC_vpartnoTextBox.Location = New System.Drawing.Point(602, 338)
    Me.ItemC_vpartnoTextBox.Name = "ItemC_vpartnoTextBox"
    Me.ItemC_vpartnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_vpartnoTextBox.TabIndex = 68
    '
    'ItemC_catalogTextBox
    '
    Me.ItemC_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_catalogTextBox.ReadOnly = True
    Me.ItemC_catalogTextBox.TabStop = False
    Me.ItemC_catalogTextBox.Location = New System.Drawing.Point(613, 338)
    Me.ItemC_catalogTextBox.Name = "ItemC_catalogTextBox"
    Me.ItemC_catalogTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_catalogTextBox.TabIndex = 69
    '
    'ItemC_vendnoTextBox
    '
    Me.ItemC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_vendnoTextBox.ReadOnly = True
    Me.ItemC_vendnoTextBox.TabStop = False
    Me.ItemC_vendnoTextBox.Location = New System.Drawing.Point(624, 338)
    Me.ItemC_vendnoTextBox.Name = "ItemC_vendnoTextBox"
    Me.ItemC_vendnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_vendnoTextBox.TabIndex = 70
    '
    'ItemC_descripTextBox
    '
    Me.ItemC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_descripTextBox.ReadOnly = True
    Me.ItemC_descripTextBox.TabStop = False
    Me.ItemC_descripTextBox.Location = New System.Drawing.Point(635, 338)
    Me.ItemC_descripTextBox.Name = "ItemC_descripTextBox"
    Me.ItemC_descripTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_descripTextBox.TabIndex = 71
    '
    'ItemC_itemnoTextBox
    '
    Me.ItemC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_itemnoTextBox.ReadOnly = True
    Me.ItemC_itemnoTextBox.TabStop = False
    Me.ItemC_itemnoTextBox.Location = New System.Drawing.Point(646, 338)
    Me.ItemC_itemnoTextBox.Name = "ItemC_itemnoTextBox"
    Me.ItemC_itemnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_itemnoTextBox.TabIndex = 72
    '
    'ItemC_dteupdatedTextBox
    '
    Me.ItemC_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_dteupdatedTextBox.ReadOnly = True
    Me.ItemC_dteupdatedTextBox.TabStop = False
    Me.ItemC_dteupdatedTextBox.Location = New System.Drawing.Point(657, 338)
    Me.ItemC_dteupdatedTextBox.Name = "ItemC_dteupdatedTextBox"
    Me.ItemC_dteupdatedTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_dteupdatedTextBox.TabIndex = 73
    '
    'ItemC_dteaddedTextBox
    '
    Me.ItemC_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_dteaddedTextBox.ReadOnly = True
    Me.ItemC_dteaddedTextBox.TabStop = False
    Me.ItemC_dteaddedTextBox.Location = New System.Drawing.Point(668, 338)
    Me.ItemC_dteaddedTextBox.Name = "ItemC_dteaddedTextBox"
    Me.ItemC_dteaddedTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_dteaddedTextBox.TabIndex = 74
    '
    'ItemC_warehouseTextBox
    '
    Me.ItemC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_warehouseTextBox.ReadOnly = True
    Me.ItemC_warehouseTextBox.TabStop = False
    Me.ItemC_warehouseTextBox.Location = New System.Drawing.Point(679, 338)
    Me.ItemC_warehouseTextBox.Name = "ItemC_warehouseTextBox"
    Me.ItemC_warehouseTextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_warehouseTextBox.TabIndex = 75
    '
    'ItemC_nonstockCheckBox
    '
    Me.ItemC_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_nonstock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_nonstockCheckBox.TabStop = False
    Me.ItemC_nonstockCheckBox.Location = New System.Drawing.Point(690, 338)
    Me.ItemC_nonstockCheckBox.Name = "ItemC_nonstockCheckBox"
    Me.ItemC_nonstockCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.ItemC_nonstockCheckBox.TabIndex = 76
    Me.ItemC_nonstockCheckBox.UseVisualStyleBackColor = True
    '
    'ItemC_misc05TextBox
    '
    Me.ItemC_misc05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_misc05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ItemC_misc05TextBox.ReadOnly = True
    Me.ItemC_misc05TextBox.TabStop = False
    Me.ItemC_misc05TextBox.Location = New System.Drawing.Point(701, 338)
    Me.ItemC_misc05TextBox.Name = "ItemC_misc05TextBox"
    Me.ItemC_misc05TextBox.Size = New System.Drawing.Size(10, 21)
    Me.ItemC_misc05TextBox.TabIndex = 77
    '
    'LabelSO4
    '
    LabelSO4.AutoSize = True
    LabelSO4.Location = New System.Drawing.Point(8, 8)
    LabelSO4.Name = "LabelSO4"
    LabelSO4.Size = New System.Drawing.Size(98, 15)
    LabelSO4.TabIndex = 0
    LabelSO4.Text = "ShipTo Account"
    '
    'LabelSO5
    '
    LabelSO5.AutoSize = True
    LabelSO5.Location = New System.Drawing.Point(8, 33)
    LabelSO5.Name = "LabelSO5"
    LabelSO5.Size = New System.Drawing.Size(84, 15)
    LabelSO5.TabIndex = 1
    LabelSO5.Text = "Mobilephone:"
    '
    'ShipToC_mobilephoneTextBox
    '
    Me.ShipToC_mobilephoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mobilephone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_mobilephoneTextBox.Location = New System.Drawing.Point(98, 30)
    Me.ShipToC_mobilephoneTextBox.Name = "ShipToC_mobilephoneTextBox"
    Me.ShipToC_mobilephoneTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_mobilephoneTextBox.TabIndex = 2
    '
    'LabelSO6
    '
    LabelSO6.AutoSize = True
    LabelSO6.Location = New System.Drawing.Point(8, 59)
    LabelSO6.Name = "LabelSO6"
    LabelSO6.Size = New System.Drawing.Size(84, 15)
    LabelSO6.TabIndex = 3
    LabelSO6.Text = "Locfaxphone:"
    '
    'ShipToC_locfaxphoneTextBox
    '
    Me.ShipToC_locfaxphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locfaxphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_locfaxphoneTextBox.Location = New System.Drawing.Point(98, 56)
    Me.ShipToC_locfaxphoneTextBox.Name = "ShipToC_locfaxphoneTextBox"
    Me.ShipToC_locfaxphoneTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_locfaxphoneTextBox.TabIndex = 4
    '
    'LabelSO7
    '
    LabelSO7.AutoSize = True
    LabelSO7.Location = New System.Drawing.Point(8, 85)
    LabelSO7.Name = "LabelSO7"
    LabelSO7.Size = New System.Drawing.Size(63, 15)
    LabelSO7.TabIndex = 5
    LabelSO7.Text = "Tolphone:"
    '
    'ShipToC_tolphoneTextBox
    '
    Me.ShipToC_tolphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_tolphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_tolphoneTextBox.Location = New System.Drawing.Point(98, 82)
    Me.ShipToC_tolphoneTextBox.Name = "ShipToC_tolphoneTextBox"
    Me.ShipToC_tolphoneTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_tolphoneTextBox.TabIndex = 6
    '
    'LabelSO8
    '
    LabelSO8.AutoSize = True
    LabelSO8.Location = New System.Drawing.Point(8, 111)
    LabelSO8.Name = "LabelSO8"
    LabelSO8.Size = New System.Drawing.Size(63, 15)
    LabelSO8.TabIndex = 7
    LabelSO8.Text = "Locphone:"
    '
    'ShipToC_locphoneTextBox
    '
    Me.ShipToC_locphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_locphoneTextBox.Location = New System.Drawing.Point(98, 108)
    Me.ShipToC_locphoneTextBox.Name = "ShipToC_locphoneTextBox"
    Me.ShipToC_locphoneTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_locphoneTextBox.TabIndex = 8
    '
    'LabelSO9
    '
    LabelSO9.AutoSize = True
    LabelSO9.Location = New System.Drawing.Point(8, 137)
    LabelSO9.Name = "LabelSO9"
    LabelSO9.Size = New System.Drawing.Size(28, 15)
    LabelSO9.TabIndex = 9
    LabelSO9.Text = "Zip:"
    '
    'ShipToC_zipTextBox
    '
    Me.ShipToC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_zip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_zipTextBox.Location = New System.Drawing.Point(98, 134)
    Me.ShipToC_zipTextBox.Name = "ShipToC_zipTextBox"
    Me.ShipToC_zipTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_zipTextBox.TabIndex = 10
    '
    'LabelSO10
    '
    LabelSO10.AutoSize = True
    LabelSO10.Location = New System.Drawing.Point(8, 163)
    LabelSO10.Name = "LabelSO10"
    LabelSO10.Size = New System.Drawing.Size(42, 15)
    LabelSO10.TabIndex = 11
    LabelSO10.Text = "State:"
    '
    'ShipToC_stateTextBox
    '
    Me.ShipToC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_state", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_stateTextBox.Location = New System.Drawing.Point(98, 160)
    Me.ShipToC_stateTextBox.Name = "ShipToC_stateTextBox"
    Me.ShipToC_stateTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_stateTextBox.TabIndex = 12
    '
    'LabelSO11
    '
    LabelSO11.AutoSize = True
    LabelSO11.Location = New System.Drawing.Point(8, 189)
    LabelSO11.Name = "LabelSO11"
    LabelSO11.Size = New System.Drawing.Size(35, 15)
    LabelSO11.TabIndex = 13
    LabelSO11.Text = "City:"
    '
    'ShipToC_cityTextBox
    '
    Me.ShipToC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_city", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_cityTextBox.Location = New System.Drawing.Point(98, 186)
    Me.ShipToC_cityTextBox.Name = "ShipToC_cityTextBox"
    Me.ShipToC_cityTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_cityTextBox.TabIndex = 14
    '
    'LabelSO12
    '
    LabelSO12.AutoSize = True
    LabelSO12.Location = New System.Drawing.Point(8, 215)
    LabelSO12.Name = "LabelSO12"
    LabelSO12.Size = New System.Drawing.Size(49, 15)
    LabelSO12.TabIndex = 15
    LabelSO12.Text = "Addr 4:"
    '
    'ShipToC_addr4TextBox
    '
    Me.ShipToC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_addr4TextBox.Location = New System.Drawing.Point(98, 212)
    Me.ShipToC_addr4TextBox.Name = "ShipToC_addr4TextBox"
    Me.ShipToC_addr4TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_addr4TextBox.TabIndex = 16
    '
    'LabelSO13
    '
    LabelSO13.AutoSize = True
    LabelSO13.Location = New System.Drawing.Point(8, 241)
    LabelSO13.Name = "LabelSO13"
    LabelSO13.Size = New System.Drawing.Size(49, 15)
    LabelSO13.TabIndex = 17
    LabelSO13.Text = "Addr 3:"
    '
    'ShipToC_addr3TextBox
    '
    Me.ShipToC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_addr3TextBox.Location = New System.Drawing.Point(98, 238)
    Me.ShipToC_addr3TextBox.Name = "ShipToC_addr3TextBox"
    Me.ShipToC_addr3TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_addr3TextBox.TabIndex = 18
    '
    'LabelSO14
    '
    LabelSO14.AutoSize = True
    LabelSO14.Location = New System.Drawing.Point(8, 267)
    LabelSO14.Name = "LabelSO14"
    LabelSO14.Size = New System.Drawing.Size(49, 15)
    LabelSO14.TabIndex = 19
    LabelSO14.Text = "Addr 2:"
    '
    'ShipToC_addr2TextBox
    '
    Me.ShipToC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_addr2TextBox.Location = New System.Drawing.Point(98, 264)
    Me.ShipToC_addr2TextBox.Name = "ShipToC_addr2TextBox"
    Me.ShipToC_addr2TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_addr2TextBox.TabIndex = 20
    '
    'LabelSO15
    '
    LabelSO15.AutoSize = True
    LabelSO15.Location = New System.Drawing.Point(308, 33)
    LabelSO15.Name = "LabelSO15"
    LabelSO15.Size = New System.Drawing.Size(49, 15)
    LabelSO15.TabIndex = 21
    LabelSO15.Text = "Addr 1:"
    '
    'ShipToC_addr1TextBox
    '
    Me.ShipToC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_addr1TextBox.Location = New System.Drawing.Point(398, 30)
    Me.ShipToC_addr1TextBox.Name = "ShipToC_addr1TextBox"
    Me.ShipToC_addr1TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_addr1TextBox.TabIndex = 22
    '
    'LabelSO16
    '
    LabelSO16.AutoSize = True
    LabelSO16.Location = New System.Drawing.Point(308, 59)
    LabelSO16.Name = "LabelSO16"
    LabelSO16.Size = New System.Drawing.Size(56, 15)
    LabelSO16.TabIndex = 23
    LabelSO16.Text = "Company:"
    '
    'ShipToC_companyTextBox
    '
    Me.ShipToC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_companyTextBox.Location = New System.Drawing.Point(398, 56)
    Me.ShipToC_companyTextBox.Name = "ShipToC_companyTextBox"
    Me.ShipToC_companyTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_companyTextBox.TabIndex = 24
    '
    'LabelSO17
    '
    LabelSO17.AutoSize = True
    LabelSO17.Location = New System.Drawing.Point(308, 85)
    LabelSO17.Name = "LabelSO17"
    LabelSO17.Size = New System.Drawing.Size(56, 15)
    LabelSO17.TabIndex = 25
    LabelSO17.Text = "Shipvia:"
    '
    'ShipToC_shipviaTextBox
    '
    Me.ShipToC_shipviaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipvia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_shipviaTextBox.Location = New System.Drawing.Point(398, 82)
    Me.ShipToC_shipviaTextBox.Name = "ShipToC_shipviaTextBox"
    Me.ShipToC_shipviaTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_shipviaTextBox.TabIndex = 26
    '
    'LabelSO18
    '
    LabelSO18.AutoSize = True
    LabelSO18.Location = New System.Drawing.Point(308, 111)
    LabelSO18.Name = "LabelSO18"
    LabelSO18.Size = New System.Drawing.Size(56, 15)
    LabelSO18.TabIndex = 27
    LabelSO18.Text = "Taxcode:"
    '
    'ShipToC_taxcodeTextBox
    '
    Me.ShipToC_taxcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_taxcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_taxcodeTextBox.Location = New System.Drawing.Point(398, 108)
    Me.ShipToC_taxcodeTextBox.Name = "ShipToC_taxcodeTextBox"
    Me.ShipToC_taxcodeTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_taxcodeTextBox.TabIndex = 28
    '
    'LabelSO19
    '
    LabelSO19.AutoSize = True
    LabelSO19.Location = New System.Drawing.Point(308, 137)
    LabelSO19.Name = "LabelSO19"
    LabelSO19.Size = New System.Drawing.Size(63, 15)
    LabelSO19.TabIndex = 29
    LabelSO19.Text = "Terrcode:"
    '
    'ShipToC_terrcodeTextBox
    '
    Me.ShipToC_terrcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_terrcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_terrcodeTextBox.Location = New System.Drawing.Point(398, 134)
    Me.ShipToC_terrcodeTextBox.Name = "ShipToC_terrcodeTextBox"
    Me.ShipToC_terrcodeTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_terrcodeTextBox.TabIndex = 30
    '
    'LabelSO20
    '
    LabelSO20.AutoSize = True
    LabelSO20.Location = New System.Drawing.Point(308, 163)
    LabelSO20.Name = "LabelSO20"
    LabelSO20.Size = New System.Drawing.Size(49, 15)
    LabelSO20.TabIndex = 31
    LabelSO20.Text = "Route4:"
    '
    'ShipToC_route4TextBox
    '
    Me.ShipToC_route4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_route4TextBox.Location = New System.Drawing.Point(398, 160)
    Me.ShipToC_route4TextBox.Name = "ShipToC_route4TextBox"
    Me.ShipToC_route4TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_route4TextBox.TabIndex = 32
    '
    'LabelSO21
    '
    LabelSO21.AutoSize = True
    LabelSO21.Location = New System.Drawing.Point(308, 189)
    LabelSO21.Name = "LabelSO21"
    LabelSO21.Size = New System.Drawing.Size(49, 15)
    LabelSO21.TabIndex = 33
    LabelSO21.Text = "Route3:"
    '
    'ShipToC_route3TextBox
    '
    Me.ShipToC_route3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_route3TextBox.Location = New System.Drawing.Point(398, 186)
    Me.ShipToC_route3TextBox.Name = "ShipToC_route3TextBox"
    Me.ShipToC_route3TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_route3TextBox.TabIndex = 34
    '
    'LabelSO22
    '
    LabelSO22.AutoSize = True
    LabelSO22.Location = New System.Drawing.Point(308, 215)
    LabelSO22.Name = "LabelSO22"
    LabelSO22.Size = New System.Drawing.Size(49, 15)
    LabelSO22.TabIndex = 35
    LabelSO22.Text = "Route2:"
    '
    'ShipToC_route2TextBox
    '
    Me.ShipToC_route2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_route2TextBox.Location = New System.Drawing.Point(398, 212)
    Me.ShipToC_route2TextBox.Name = "ShipToC_route2TextBox"
    Me.ShipToC_route2TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_route2TextBox.TabIndex = 36
    '
    'LabelSO23
    '
    LabelSO23.AutoSize = True
    LabelSO23.Location = New System.Drawing.Point(308, 241)
    LabelSO23.Name = "LabelSO23"
    LabelSO23.Size = New System.Drawing.Size(49, 15)
    LabelSO23.TabIndex = 37
    LabelSO23.Text = "Route1:"
    '
    'ShipToC_route1TextBox
    '
    Me.ShipToC_route1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_route1TextBox.Location = New System.Drawing.Point(398, 238)
    Me.ShipToC_route1TextBox.Name = "ShipToC_route1TextBox"
    Me.ShipToC_route1TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_route1TextBox.TabIndex = 38
    '
    'LabelSO24
    '
    LabelSO24.AutoSize = True
    LabelSO24.Location = New System.Drawing.Point(308, 267)
    LabelSO24.Name = "LabelSO24"
    LabelSO24.Size = New System.Drawing.Size(49, 15)
    LabelSO24.TabIndex = 39
    LabelSO24.Text = "Route5:"
    '
    'ShipToC_route5TextBox
    '
    Me.ShipToC_route5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_route5TextBox.Location = New System.Drawing.Point(398, 264)
    Me.ShipToC_route5TextBox.Name = "ShipToC_route5TextBox"
    Me.ShipToC_route5TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_route5TextBox.TabIndex = 40
    '
    'LabelSO25
    '
    LabelSO25.AutoSize = True
    LabelSO25.Location = New System.Drawing.Point(608, 33)
    LabelSO25.Name = "LabelSO25"
    LabelSO25.Size = New System.Drawing.Size(56, 15)
    LabelSO25.TabIndex = 41
    LabelSO25.Text = "Mapcode:"
    '
    'ShipToC_mapcodeTextBox
    '
    Me.ShipToC_mapcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mapcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_mapcodeTextBox.Location = New System.Drawing.Point(698, 30)
    Me.ShipToC_mapcodeTextBox.Name = "ShipToC_mapcodeTextBox"
    Me.ShipToC_mapcodeTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_mapcodeTextBox.TabIndex = 42
    '
    'LabelSO26
    '
    LabelSO26.AutoSize = True
    LabelSO26.Location = New System.Drawing.Point(608, 59)
    LabelSO26.Name = "LabelSO26"
    LabelSO26.Size = New System.Drawing.Size(63, 15)
    LabelSO26.TabIndex = 43
    LabelSO26.Text = "Hotnotes:"
    '
    'ShipToC_hotnotesTextBox
    '
    Me.ShipToC_hotnotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_hotnotes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_hotnotesTextBox.Location = New System.Drawing.Point(698, 56)
    Me.ShipToC_hotnotesTextBox.Name = "ShipToC_hotnotesTextBox"
    Me.ShipToC_hotnotesTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_hotnotesTextBox.TabIndex = 44
    '
    'LabelSO27
    '
    LabelSO27.AutoSize = True
    LabelSO27.Location = New System.Drawing.Point(608, 85)
    LabelSO27.Name = "LabelSO27"
    LabelSO27.Size = New System.Drawing.Size(42, 15)
    LabelSO27.TabIndex = 45
    LabelSO27.Text = "Comt3:"
    '
    'ShipToC_comt3TextBox
    '
    Me.ShipToC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_comt3TextBox.Location = New System.Drawing.Point(698, 82)
    Me.ShipToC_comt3TextBox.Name = "ShipToC_comt3TextBox"
    Me.ShipToC_comt3TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_comt3TextBox.TabIndex = 46
    '
    'LabelSO28
    '
    LabelSO28.AutoSize = True
    LabelSO28.Location = New System.Drawing.Point(608, 111)
    LabelSO28.Name = "LabelSO28"
    LabelSO28.Size = New System.Drawing.Size(42, 15)
    LabelSO28.TabIndex = 47
    LabelSO28.Text = "Comt2:"
    '
    'ShipToC_comt2TextBox
    '
    Me.ShipToC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_comt2TextBox.Location = New System.Drawing.Point(698, 108)
    Me.ShipToC_comt2TextBox.Name = "ShipToC_comt2TextBox"
    Me.ShipToC_comt2TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_comt2TextBox.TabIndex = 48
    '
    'LabelSO29
    '
    LabelSO29.AutoSize = True
    LabelSO29.Location = New System.Drawing.Point(608, 137)
    LabelSO29.Name = "LabelSO29"
    LabelSO29.Size = New System.Drawing.Size(42, 15)
    LabelSO29.TabIndex = 49
    LabelSO29.Text = "Comt1:"
    '
    'ShipToC_comt1TextBox
    '
    Me.ShipToC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_comt1TextBox.Location = New System.Drawing.Point(698, 134)
    Me.ShipToC_comt1TextBox.Name = "ShipToC_comt1TextBox"
    Me.ShipToC_comt1TextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_comt1TextBox.TabIndex = 50
    '
    'LabelSO30
    '
    LabelSO30.AutoSize = True
    LabelSO30.Location = New System.Drawing.Point(608, 163)
    LabelSO30.Name = "LabelSO30"
    LabelSO30.Size = New System.Drawing.Size(56, 15)
    LabelSO30.TabIndex = 51
    LabelSO30.Text = "Contact:"
    '
    'ShipToC_contactTextBox
    '
    Me.ShipToC_contactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_contact", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.ShipToC_contactTextBox.Location = New System.Drawing.Point(698, 160)
    Me.ShipToC_contactTextBox.Name = "ShipToC_contactTextBox"
    Me.ShipToC_contactTextBox.Size = New System.Drawing.Size(200, 21)
    Me.ShipToC_contactTextBox.TabIndex = 52
    '
    'm_ShipToDone
    '
    Me.m_ShipToDone.Location = New System.Drawing.Point(520, 300)
    Me.m_ShipToDone.Name = "m_ShipToDone"
    Me.m_ShipToDone.Size = New System.Drawing.Size(76, 27)
    Me.m_ShipToDone.TabIndex = 53
    Me.m_ShipToDone.Text = "Done"
    Me.m_ShipToDone.UseVisualStyleBackColor = True
    '
    'LabelSO31
    '
    LabelSO31.AutoSize = True
    LabelSO31.Location = New System.Drawing.Point(890, 40)
    LabelSO31.Name = "LabelSO31"
    LabelSO31.Size = New System.Drawing.Size(56, 15)
    LabelSO31.TabIndex = 0
    LabelSO31.Text = "Bill To:"
    '
    'BillingC_companyTextBox
    '
    Me.BillingC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_companyTextBox.ReadOnly = True
    Me.BillingC_companyTextBox.TabStop = False
    Me.BillingC_companyTextBox.Location = New System.Drawing.Point(890, 58)
    Me.BillingC_companyTextBox.Name = "BillingC_companyTextBox"
    Me.BillingC_companyTextBox.Size = New System.Drawing.Size(280, 21)
    Me.BillingC_companyTextBox.TabIndex = 1
    '
    'BillingC_addr1TextBox
    '
    Me.BillingC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_addr1TextBox.ReadOnly = True
    Me.BillingC_addr1TextBox.TabStop = False
    Me.BillingC_addr1TextBox.Location = New System.Drawing.Point(890, 81)
    Me.BillingC_addr1TextBox.Name = "BillingC_addr1TextBox"
    Me.BillingC_addr1TextBox.Size = New System.Drawing.Size(280, 21)
    Me.BillingC_addr1TextBox.TabIndex = 2
    '
    'BillingC_addr2TextBox
    '
    Me.BillingC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_addr2TextBox.ReadOnly = True
    Me.BillingC_addr2TextBox.TabStop = False
    Me.BillingC_addr2TextBox.Location = New System.Drawing.Point(890, 104)
    Me.BillingC_addr2TextBox.Name = "BillingC_addr2TextBox"
    Me.BillingC_addr2TextBox.Size = New System.Drawing.Size(280, 21)
    Me.BillingC_addr2TextBox.TabIndex = 3
    '
    'BillingC_addr3TextBox
    '
    Me.BillingC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_addr3TextBox.ReadOnly = True
    Me.BillingC_addr3TextBox.TabStop = False
    Me.BillingC_addr3TextBox.Location = New System.Drawing.Point(890, 127)
    Me.BillingC_addr3TextBox.Name = "BillingC_addr3TextBox"
    Me.BillingC_addr3TextBox.Size = New System.Drawing.Size(280, 21)
    Me.BillingC_addr3TextBox.TabIndex = 4
    '
    'BillingC_addr4TextBox
    '
    Me.BillingC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_addr4TextBox.ReadOnly = True
    Me.BillingC_addr4TextBox.TabStop = False
    Me.BillingC_addr4TextBox.Location = New System.Drawing.Point(890, 150)
    Me.BillingC_addr4TextBox.Name = "BillingC_addr4TextBox"
    Me.BillingC_addr4TextBox.Size = New System.Drawing.Size(280, 21)
    Me.BillingC_addr4TextBox.TabIndex = 5
    '
    'BillingC_cityTextBox
    '
    Me.BillingC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_city", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_cityTextBox.ReadOnly = True
    Me.BillingC_cityTextBox.TabStop = False
    Me.BillingC_cityTextBox.Location = New System.Drawing.Point(890, 173)
    Me.BillingC_cityTextBox.Name = "BillingC_cityTextBox"
    Me.BillingC_cityTextBox.Size = New System.Drawing.Size(150, 21)
    Me.BillingC_cityTextBox.TabIndex = 6
    '
    'BillingC_stateTextBox
    '
    Me.BillingC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_state", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_stateTextBox.ReadOnly = True
    Me.BillingC_stateTextBox.TabStop = False
    Me.BillingC_stateTextBox.Location = New System.Drawing.Point(1044, 173)
    Me.BillingC_stateTextBox.Name = "BillingC_stateTextBox"
    Me.BillingC_stateTextBox.Size = New System.Drawing.Size(36, 21)
    Me.BillingC_stateTextBox.TabIndex = 7
    '
    'BillingC_zipTextBox
    '
    Me.BillingC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_zip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_zipTextBox.ReadOnly = True
    Me.BillingC_zipTextBox.TabStop = False
    Me.BillingC_zipTextBox.Location = New System.Drawing.Point(1084, 173)
    Me.BillingC_zipTextBox.Name = "BillingC_zipTextBox"
    Me.BillingC_zipTextBox.Size = New System.Drawing.Size(86, 21)
    Me.BillingC_zipTextBox.TabIndex = 8
    '
    'LabelSO32
    '
    LabelSO32.AutoSize = True
    LabelSO32.Location = New System.Drawing.Point(890, 202)
    LabelSO32.Name = "LabelSO32"
    LabelSO32.Size = New System.Drawing.Size(42, 15)
    LabelSO32.TabIndex = 9
    LabelSO32.Text = "Terms:"
    '
    'BillingC_termsTextBox
    '
    Me.BillingC_termsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_terms", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_termsTextBox.ReadOnly = True
    Me.BillingC_termsTextBox.TabStop = False
    Me.BillingC_termsTextBox.Location = New System.Drawing.Point(970, 199)
    Me.BillingC_termsTextBox.Name = "BillingC_termsTextBox"
    Me.BillingC_termsTextBox.Size = New System.Drawing.Size(200, 21)
    Me.BillingC_termsTextBox.TabIndex = 10
    '
    'LabelSO33
    '
    LabelSO33.AutoSize = True
    LabelSO33.Location = New System.Drawing.Point(890, 225)
    LabelSO33.Name = "LabelSO33"
    LabelSO33.Size = New System.Drawing.Size(56, 15)
    LabelSO33.TabIndex = 11
    LabelSO33.Text = "Balance:"
    '
    'BillingC_balanceTextBox
    '
    Me.BillingC_balanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_balance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.BillingC_balanceTextBox.ReadOnly = True
    Me.BillingC_balanceTextBox.TabStop = False
    Me.BillingC_balanceTextBox.Location = New System.Drawing.Point(970, 222)
    Me.BillingC_balanceTextBox.Name = "BillingC_balanceTextBox"
    Me.BillingC_balanceTextBox.Size = New System.Drawing.Size(200, 21)
    Me.BillingC_balanceTextBox.TabIndex = 12
    '
    'LabelSO34
    '
    LabelSO34.AutoSize = True
    LabelSO34.Location = New System.Drawing.Point(890, 248)
    LabelSO34.Name = "LabelSO34"
    LabelSO34.Size = New System.Drawing.Size(56, 15)
    LabelSO34.TabIndex = 13
    LabelSO34.Text = "Current:"
    '
    'BillingC_cbalanceTextBox
    '
    Me.BillingC_cbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_cbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.BillingC_cbalanceTextBox.ReadOnly = True
    Me.BillingC_cbalanceTextBox.TabStop = False
    Me.BillingC_cbalanceTextBox.Location = New System.Drawing.Point(970, 245)
    Me.BillingC_cbalanceTextBox.Name = "BillingC_cbalanceTextBox"
    Me.BillingC_cbalanceTextBox.Size = New System.Drawing.Size(200, 21)
    Me.BillingC_cbalanceTextBox.TabIndex = 14
    '
    'LabelSO35
    '
    LabelSO35.AutoSize = True
    LabelSO35.Location = New System.Drawing.Point(890, 271)
    LabelSO35.Name = "LabelSO35"
    LabelSO35.Size = New System.Drawing.Size(63, 15)
    LabelSO35.TabIndex = 15
    LabelSO35.Text = "Past Due:"
    '
    'BillingC_pbalanceTextBox
    '
    Me.BillingC_pbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_pbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.BillingC_pbalanceTextBox.ReadOnly = True
    Me.BillingC_pbalanceTextBox.TabStop = False
    Me.BillingC_pbalanceTextBox.Location = New System.Drawing.Point(970, 268)
    Me.BillingC_pbalanceTextBox.Name = "BillingC_pbalanceTextBox"
    Me.BillingC_pbalanceTextBox.Size = New System.Drawing.Size(200, 21)
    Me.BillingC_pbalanceTextBox.TabIndex = 16
    '
    'LabelSO36
    '
    LabelSO36.AutoSize = True
    LabelSO36.Location = New System.Drawing.Point(890, 294)
    LabelSO36.Name = "LabelSO36"
    LabelSO36.Size = New System.Drawing.Size(77, 15)
    LabelSO36.TabIndex = 17
    LabelSO36.Text = "Collection:"
    '
    'BillingC_colamtTextBox
    '
    Me.BillingC_colamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_colamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
    Me.BillingC_colamtTextBox.ReadOnly = True
    Me.BillingC_colamtTextBox.TabStop = False
    Me.BillingC_colamtTextBox.Location = New System.Drawing.Point(970, 291)
    Me.BillingC_colamtTextBox.Name = "BillingC_colamtTextBox"
    Me.BillingC_colamtTextBox.Size = New System.Drawing.Size(200, 21)
    Me.BillingC_colamtTextBox.TabIndex = 18
    '
    'LabelSO37
    '
    LabelSO37.AutoSize = True
    LabelSO37.Location = New System.Drawing.Point(890, 317)
    LabelSO37.Name = "LabelSO37"
    LabelSO37.Size = New System.Drawing.Size(35, 15)
    LabelSO37.TabIndex = 19
    LabelSO37.Text = "Note:"
    '
    'BillingC_noteTextBox
    '
    Me.BillingC_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_note", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_noteTextBox.ReadOnly = True
    Me.BillingC_noteTextBox.TabStop = False
    Me.BillingC_noteTextBox.Location = New System.Drawing.Point(970, 314)
    Me.BillingC_noteTextBox.Name = "BillingC_noteTextBox"
    Me.BillingC_noteTextBox.Size = New System.Drawing.Size(200, 21)
    Me.BillingC_noteTextBox.TabIndex = 20
    '
    'BillingC_crdalertCheckBox
    '
    Me.BillingC_crdalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BillingBindingSource, "c_crdalert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_crdalertCheckBox.AutoCheck = False
    Me.BillingC_crdalertCheckBox.TabStop = False
    Me.BillingC_crdalertCheckBox.Location = New System.Drawing.Point(890, 337)
    Me.BillingC_crdalertCheckBox.Name = "BillingC_crdalertCheckBox"
    Me.BillingC_crdalertCheckBox.Size = New System.Drawing.Size(135, 19)
    Me.BillingC_crdalertCheckBox.TabIndex = 21
    Me.BillingC_crdalertCheckBox.Text = "Credit Alert"
    Me.BillingC_crdalertCheckBox.UseVisualStyleBackColor = True
    '
    'BillingC_lockalertCheckBox
    '
    Me.BillingC_lockalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BillingBindingSource, "c_lockalert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_lockalertCheckBox.AutoCheck = False
    Me.BillingC_lockalertCheckBox.TabStop = False
    Me.BillingC_lockalertCheckBox.Location = New System.Drawing.Point(1030, 337)
    Me.BillingC_lockalertCheckBox.Name = "BillingC_lockalertCheckBox"
    Me.BillingC_lockalertCheckBox.Size = New System.Drawing.Size(135, 19)
    Me.BillingC_lockalertCheckBox.TabIndex = 22
    Me.BillingC_lockalertCheckBox.Text = "Lock Alert"
    Me.BillingC_lockalertCheckBox.UseVisualStyleBackColor = True
    '
    'BillingC_colnoticeCheckBox
    '
    Me.BillingC_colnoticeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BillingBindingSource, "c_colnotice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_colnoticeCheckBox.AutoCheck = False
    Me.BillingC_colnoticeCheckBox.TabStop = False
    Me.BillingC_colnoticeCheckBox.Location = New System.Drawing.Point(890, 357)
    Me.BillingC_colnoticeCheckBox.Name = "BillingC_colnoticeCheckBox"
    Me.BillingC_colnoticeCheckBox.Size = New System.Drawing.Size(135, 19)
    Me.BillingC_colnoticeCheckBox.TabIndex = 23
    Me.BillingC_colnoticeCheckBox.Text = "Collection Notice"
    Me.BillingC_colnoticeCheckBox.UseVisualStyleBackColor = True
    '
    'BillingC_salestaxCheckBox
    '
    Me.BillingC_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BillingBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.BillingC_salestaxCheckBox.AutoCheck = False
    Me.BillingC_salestaxCheckBox.TabStop = False
    Me.BillingC_salestaxCheckBox.Location = New System.Drawing.Point(1030, 357)
    Me.BillingC_salestaxCheckBox.Name = "BillingC_salestaxCheckBox"
    Me.BillingC_salestaxCheckBox.Size = New System.Drawing.Size(135, 19)
    Me.BillingC_salestaxCheckBox.TabIndex = 24
    Me.BillingC_salestaxCheckBox.Text = "Sales Tax"
    Me.BillingC_salestaxCheckBox.UseVisualStyleBackColor = True
    '
    'BillingStatus
    '
    Me.BillingStatus.ForeColor = System.Drawing.Color.Red
    Me.BillingStatus.Location = New System.Drawing.Point(890, 379)
    Me.BillingStatus.Name = "BillingStatus"
    Me.BillingStatus.Size = New System.Drawing.Size(280, 18)
    Me.BillingStatus.TabIndex = 25
    '
    'CmdViewShipto
    '
    Me.CmdViewShipto.Location = New System.Drawing.Point(890, 401)
    Me.CmdViewShipto.Name = "CmdViewShipto"
    Me.CmdViewShipto.Size = New System.Drawing.Size(90, 15)
    Me.CmdViewShipto.TabIndex = 26
    Me.CmdViewShipto.Text = "View ShipTo"
    '
    'm_SelCC_Link
    '
    Me.m_SelCC_Link.Location = New System.Drawing.Point(990, 401)
    Me.m_SelCC_Link.Name = "m_SelCC_Link"
    Me.m_SelCC_Link.Size = New System.Drawing.Size(80, 15)
    Me.m_SelCC_Link.TabIndex = 27
    Me.m_SelCC_Link.Text = "Credit Card"
    '
    'LinkShipLabels
    '
    Me.LinkShipLabels.Location = New System.Drawing.Point(1075, 401)
    Me.LinkShipLabels.Name = "LinkShipLabels"
    Me.LinkShipLabels.Size = New System.Drawing.Size(100, 15)
    Me.LinkShipLabels.TabIndex = 28
    Me.LinkShipLabels.Text = "Shipping Labels"
    '
    'LabelSO38
    '
    LabelSO38.AutoSize = True
    LabelSO38.Location = New System.Drawing.Point(890, 423)
    LabelSO38.Name = "LabelSO38"
    LabelSO38.Size = New System.Drawing.Size(98, 15)
    LabelSO38.TabIndex = 29
    LabelSO38.Text = "Manual ShipTo:"
    '
    'm_ShipToAddr1
    '
    Me.m_ShipToAddr1.ReadOnly = True
    Me.m_ShipToAddr1.TabStop = False
    Me.m_ShipToAddr1.Location = New System.Drawing.Point(890, 441)
    Me.m_ShipToAddr1.Name = "m_ShipToAddr1"
    Me.m_ShipToAddr1.Size = New System.Drawing.Size(280, 21)
    Me.m_ShipToAddr1.TabIndex = 30
    '
    'm_ShipToAddr2
    '
    Me.m_ShipToAddr2.ReadOnly = True
    Me.m_ShipToAddr2.TabStop = False
    Me.m_ShipToAddr2.Location = New System.Drawing.Point(890, 464)
    Me.m_ShipToAddr2.Name = "m_ShipToAddr2"
    Me.m_ShipToAddr2.Size = New System.Drawing.Size(280, 21)
    Me.m_ShipToAddr2.TabIndex = 31
    '
    'm_ShipToAddr3
    '
    Me.m_ShipToAddr3.ReadOnly = True
    Me.m_ShipToAddr3.TabStop = False
    Me.m_ShipToAddr3.Location = New System.Drawing.Point(890, 487)
    Me.m_ShipToAddr3.Name = "m_ShipToAddr3"
    Me.m_ShipToAddr3.Size = New System.Drawing.Size(280, 21)
    Me.m_ShipToAddr3.TabIndex = 32
    '
    'm_ShipToAddr4
    '
    Me.m_ShipToAddr4.ReadOnly = True
    Me.m_ShipToAddr4.TabStop = False
    Me.m_ShipToAddr4.Location = New System.Drawing.Point(890, 510)
    Me.m_ShipToAddr4.Name = "m_ShipToAddr4"
    Me.m_ShipToAddr4.Size = New System.Drawing.Size(280, 21)
    Me.m_ShipToAddr4.TabIndex = 33
    '
    'm_ChgShipToLink
    '
    Me.m_ChgShipToLink.Location = New System.Drawing.Point(890, 533)
    Me.m_ChgShipToLink.Name = "m_ChgShipToLink"
    Me.m_ChgShipToLink.Size = New System.Drawing.Size(90, 15)
    Me.m_ChgShipToLink.TabIndex = 34
    Me.m_ChgShipToLink.Text = "Change ShipTo"
    '
    'm_ManShipToLink
    '
    Me.m_ManShipToLink.Location = New System.Drawing.Point(985, 533)
    Me.m_ManShipToLink.Name = "m_ManShipToLink"
    Me.m_ManShipToLink.Size = New System.Drawing.Size(140, 15)
    Me.m_ManShipToLink.TabIndex = 35
    Me.m_ManShipToLink.Text = "Manual ShipTo Address"
    '
    'm_DeltShipToLink
    '
    Me.m_DeltShipToLink.Location = New System.Drawing.Point(890, 551)
    Me.m_DeltShipToLink.Name = "m_DeltShipToLink"
    Me.m_DeltShipToLink.Size = New System.Drawing.Size(140, 15)
    Me.m_DeltShipToLink.TabIndex = 36
    Me.m_DeltShipToLink.Text = "Delete Manual ShipTo"
    '
    'm_DefaultRoutes
    '
    Me.m_DefaultRoutes.AutoSize = True
    Me.m_DefaultRoutes.Location = New System.Drawing.Point(890, 579)
    Me.m_DefaultRoutes.Name = "m_DefaultRoutes"
    Me.m_DefaultRoutes.Size = New System.Drawing.Size(50, 15)
    Me.m_DefaultRoutes.TabIndex = 37
    Me.m_DefaultRoutes.Text = "Routes:"
    '
    'm_DefaultRoutesCmd
    '
    Me.m_DefaultRoutesCmd.Location = New System.Drawing.Point(950, 575)
    Me.m_DefaultRoutesCmd.Name = "m_DefaultRoutesCmd"
    Me.m_DefaultRoutesCmd.Size = New System.Drawing.Size(70, 25)
    Me.m_DefaultRoutesCmd.TabIndex = 38
    Me.m_DefaultRoutesCmd.Text = "Routes"
    Me.m_DefaultRoutesCmd.UseVisualStyleBackColor = True
    '
    'LabelSO39
    '
    LabelSO39.AutoSize = True
    LabelSO39.Location = New System.Drawing.Point(890, 608)
    LabelSO39.Name = "LabelSO39"
    LabelSO39.Size = New System.Drawing.Size(77, 15)
    LabelSO39.TabIndex = 39
    LabelSO39.Text = "Order From:"
    '
    'C_orderfromTextBox
    '
    Me.C_orderfromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_orderfrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_orderfromTextBox.Location = New System.Drawing.Point(970, 605)
    Me.C_orderfromTextBox.Name = "C_orderfromTextBox"
    Me.C_orderfromTextBox.Size = New System.Drawing.Size(200, 21)
    Me.C_orderfromTextBox.TabIndex = 40
    '
    'LabelSO40
    '
    LabelSO40.AutoSize = True
    LabelSO40.Location = New System.Drawing.Point(890, 631)
    LabelSO40.Name = "LabelSO40"
    LabelSO40.Size = New System.Drawing.Size(49, 15)
    LabelSO40.TabIndex = 41
    LabelSO40.Text = "Closed:"
    '
    'C_closedTextBox
    '
    Me.C_closedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_closed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.C_closedTextBox.ReadOnly = True
    Me.C_closedTextBox.TabStop = False
    Me.C_closedTextBox.Location = New System.Drawing.Point(970, 628)
    Me.C_closedTextBox.Name = "C_closedTextBox"
    Me.C_closedTextBox.Size = New System.Drawing.Size(60, 21)
    Me.C_closedTextBox.TabIndex = 42
    '
    'm_PrintCheckBox
    '
    Me.m_PrintCheckBox.Location = New System.Drawing.Point(890, 656)
    Me.m_PrintCheckBox.Name = "m_PrintCheckBox"
    Me.m_PrintCheckBox.Size = New System.Drawing.Size(60, 19)
    Me.m_PrintCheckBox.TabIndex = 43
    Me.m_PrintCheckBox.Text = "Print"
    Me.m_PrintCheckBox.UseVisualStyleBackColor = True
    '
    'LabelSO41
    '
    LabelSO41.AutoSize = True
    LabelSO41.Location = New System.Drawing.Point(960, 658)
    LabelSO41.Name = "LabelSO41"
    LabelSO41.Size = New System.Drawing.Size(49, 15)
    LabelSO41.TabIndex = 44
    LabelSO41.Text = "Copies:"
    '
    'm_PrtCopies
    '
    Me.m_PrtCopies.Location = New System.Drawing.Point(1010, 656)
    Me.m_PrtCopies.Name = "m_PrtCopies"
    Me.m_PrtCopies.Size = New System.Drawing.Size(40, 21)
    Me.m_PrtCopies.TabIndex = 45
    '
    'm_LoadOutCheckBox
    '
    Me.m_LoadOutCheckBox.Location = New System.Drawing.Point(890, 680)
    Me.m_LoadOutCheckBox.Name = "m_LoadOutCheckBox"
    Me.m_LoadOutCheckBox.Size = New System.Drawing.Size(90, 19)
    Me.m_LoadOutCheckBox.TabIndex = 46
    Me.m_LoadOutCheckBox.Text = "Load-Out"
    Me.m_LoadOutCheckBox.UseVisualStyleBackColor = True
    '
    'm_PostPaymentCheckBox
    '
    Me.m_PostPaymentCheckBox.Location = New System.Drawing.Point(990, 680)
    Me.m_PostPaymentCheckBox.Name = "m_PostPaymentCheckBox"
    Me.m_PostPaymentCheckBox.Size = New System.Drawing.Size(110, 19)
    Me.m_PostPaymentCheckBox.TabIndex = 47
    Me.m_PostPaymentCheckBox.Text = "Post Payment"
    Me.m_PostPaymentCheckBox.UseVisualStyleBackColor = True
    '
    'CmdEdit
    '
    Me.CmdEdit.Location = New System.Drawing.Point(890, 708)
    Me.CmdEdit.Name = "CmdEdit"
    Me.CmdEdit.Size = New System.Drawing.Size(70, 27)
    Me.CmdEdit.TabIndex = 48
    Me.CmdEdit.Text = "Edit"
    Me.CmdEdit.UseVisualStyleBackColor = True
    '
    'CmdAddItem
    '
    Me.CmdAddItem.Location = New System.Drawing.Point(966, 708)
    Me.CmdAddItem.Name = "CmdAddItem"
    Me.CmdAddItem.Size = New System.Drawing.Size(80, 27)
    Me.CmdAddItem.TabIndex = 49
    Me.CmdAddItem.Text = "Add Item"
    Me.CmdAddItem.UseVisualStyleBackColor = True
    '
    'CmdDeleteItem
    '
    Me.CmdDeleteItem.Location = New System.Drawing.Point(1052, 708)
    Me.CmdDeleteItem.Name = "CmdDeleteItem"
    Me.CmdDeleteItem.Size = New System.Drawing.Size(90, 27)
    Me.CmdDeleteItem.TabIndex = 50
    Me.CmdDeleteItem.Text = "Delete Item"
    Me.CmdDeleteItem.UseVisualStyleBackColor = True
    '
    'DetailC_spare4TextBox
    '
    Me.DetailC_spare4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_spare4TextBox.ReadOnly = True
    Me.DetailC_spare4TextBox.TabStop = False
    Me.DetailC_spare4TextBox.Location = New System.Drawing.Point(890, 756)
    Me.DetailC_spare4TextBox.Name = "DetailC_spare4TextBox"
    Me.DetailC_spare4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_spare4TextBox.TabIndex = 51
    '
    'DetailC_spare3TextBox
    '
    Me.DetailC_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_spare3TextBox.ReadOnly = True
    Me.DetailC_spare3TextBox.TabStop = False
    Me.DetailC_spare3TextBox.Location = New System.Drawing.Point(901, 756)
    Me.DetailC_spare3TextBox.Name = "DetailC_spare3TextBox"
    Me.DetailC_spare3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_spare3TextBox.TabIndex = 52
    '
    'DetailC_spare2CheckBox
    '
    Me.DetailC_spare2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_spare2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_spare2CheckBox.TabStop = False
    Me.DetailC_spare2CheckBox.Location = New System.Drawing.Point(912, 756)
    Me.DetailC_spare2CheckBox.Name = "DetailC_spare2CheckBox"
    Me.DetailC_spare2CheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_spare2CheckBox.TabIndex = 53
    Me.DetailC_spare2CheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_spare1TextBox
    '
    Me.DetailC_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_spare1TextBox.ReadOnly = True
    Me.DetailC_spare1TextBox.TabStop = False
    Me.DetailC_spare1TextBox.Location = New System.Drawing.Point(923, 756)
    Me.DetailC_spare1TextBox.Name = "DetailC_spare1TextBox"
    Me.DetailC_spare1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_spare1TextBox.TabIndex = 54
    '
    'DetailC_done2CheckBox
    '
    Me.DetailC_done2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_done2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_done2CheckBox.TabStop = False
    Me.DetailC_done2CheckBox.Location = New System.Drawing.Point(934, 756)
    Me.DetailC_done2CheckBox.Name = "DetailC_done2CheckBox"
    Me.DetailC_done2CheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_done2CheckBox.TabIndex = 55
    Me.DetailC_done2CheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_discid5CheckBox
    '
    Me.DetailC_discid5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_discid5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discid5CheckBox.TabStop = False
    Me.DetailC_discid5CheckBox.Location = New System.Drawing.Point(945, 756)
    Me.DetailC_discid5CheckBox.Name = "DetailC_discid5CheckBox"
    Me.DetailC_discid5CheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_discid5CheckBox.TabIndex = 56
    Me.DetailC_discid5CheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_altidTextBox
    '
    Me.DetailC_altidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_altidTextBox.ReadOnly = True
    Me.DetailC_altidTextBox.TabStop = False
    Me.DetailC_altidTextBox.Location = New System.Drawing.Point(956, 756)
    Me.DetailC_altidTextBox.Name = "DetailC_altidTextBox"
    Me.DetailC_altidTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_altidTextBox.TabIndex = 57
    '
    'DetailC_addonTextBox
    '
    Me.DetailC_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_addon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_addonTextBox.ReadOnly = True
    Me.DetailC_addonTextBox.TabStop = False
    Me.DetailC_addonTextBox.Location = New System.Drawing.Point(967, 756)
    Me.DetailC_addonTextBox.Name = "DetailC_addonTextBox"
    Me.DetailC_addonTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_addonTextBox.TabIndex = 58
    '
    'DetailC_doneCheckBox
    '
    Me.DetailC_doneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_done", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_doneCheckBox.TabStop = False
    Me.DetailC_doneCheckBox.Location = New System.Drawing.Point(978, 756)
    Me.DetailC_doneCheckBox.Name = "DetailC_doneCheckBox"
    Me.DetailC_doneCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_doneCheckBox.TabIndex = 59
    Me.DetailC_doneCheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_itemkeyTextBox
    '
    Me.DetailC_itemkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_itemkeyTextBox.ReadOnly = True
    Me.DetailC_itemkeyTextBox.TabStop = False
    Me.DetailC_itemkeyTextBox.Location = New System.Drawing.Point(989, 756)
    Me.DetailC_itemkeyTextBox.Name = "DetailC_itemkeyTextBox"
    Me.DetailC_itemkeyTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_itemkeyTextBox.TabIndex = 60
    '
    'DetailC_sortkeyTextBox
    '
    Me.DetailC_sortkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sortkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_sortkeyTextBox.ReadOnly = True
    Me.DetailC_sortkeyTextBox.TabStop = False
    Me.DetailC_sortkeyTextBox.Location = New System.Drawing.Point(1000, 756)
    Me.DetailC_sortkeyTextBox.Name = "DetailC_sortkeyTextBox"
    Me.DetailC_sortkeyTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_sortkeyTextBox.TabIndex = 61
    '
    'DetailC_sortlockCheckBox
    '
    Me.DetailC_sortlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_sortlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_sortlockCheckBox.TabStop = False
    Me.DetailC_sortlockCheckBox.Location = New System.Drawing.Point(1011, 756)
    Me.DetailC_sortlockCheckBox.Name = "DetailC_sortlockCheckBox"
    Me.DetailC_sortlockCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_sortlockCheckBox.TabIndex = 62
    Me.DetailC_sortlockCheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_discid4TextBox
    '
    Me.DetailC_discid4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discid4TextBox.ReadOnly = True
    Me.DetailC_discid4TextBox.TabStop = False
    Me.DetailC_discid4TextBox.Location = New System.Drawing.Point(1022, 756)
    Me.DetailC_discid4TextBox.Name = "DetailC_discid4TextBox"
    Me.DetailC_discid4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discid4TextBox.TabIndex = 63
    '
    'DetailC_discid1TextBox
    '
    Me.DetailC_discid1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discid1TextBox.ReadOnly = True
    Me.DetailC_discid1TextBox.TabStop = False
    Me.DetailC_discid1TextBox.Location = New System.Drawing.Point(1033, 756)
    Me.DetailC_discid1TextBox.Name = "DetailC_discid1TextBox"
    Me.DetailC_discid1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discid1TextBox.TabIndex = 64
    '
    'DetailC_shipCheckBox
    '
    Me.DetailC_shipCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_ship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_shipCheckBox.TabStop = False
    Me.DetailC_shipCheckBox.Location = New System.Drawing.Point(1044, 756)
    Me.DetailC_shipCheckBox.Name = "DetailC_shipCheckBox"
    Me.DetailC_shipCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_shipCheckBox.TabIndex = 65
    Me.DetailC_shipCheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_alocTextBox
    '
    Me.DetailC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_alocTextBox.ReadOnly = True
    Me.DetailC_alocTextBox.TabStop = False
    Me.DetailC_alocTextBox.Location = New System.Drawing.Point(1055, 756)
    Me.DetailC_alocTextBox.Name = "DetailC_alocTextBox"
    Me.DetailC_alocTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_alocTextBox.TabIndex = 66
    '
    'DetailC_shipnoTextBox
    '
    Me.DetailC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_shipnoTextBox.ReadOnly = True
    Me.DetailC_shipnoTextBox.TabStop = False
    Me.DetailC_shipnoTextBox.Location = New System.Drawing.Point(1066, 756)
    Me.DetailC_shipnoTextBox.Name = "DetailC_shipnoTextBox"
    Me.DetailC_shipnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_shipnoTextBox.TabIndex = 67
    '
    'DetailC_custnoTextBox
    '
    Me.DetailC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_custnoTextBox.ReadOnly = True
    Me.DetailC_custnoTextBox.TabStop = False
    Me.DetailC_custnoTextBox.Location = New System.Drawing.Point(1077, 756)
    Me.DetailC_custnoTextBox.Name = "DetailC_custnoTextBox"
    Me.DetailC_custnoTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_custnoTextBox.TabIndex = 68
    '
    'DetailC_dterequireTextBox
    '
    Me.DetailC_dterequireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dterequire", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_dterequireTextBox.ReadOnly = True
    Me.DetailC_dterequireTextBox.TabStop = False
    Me.DetailC_dterequireTextBox.Location = New System.Drawing.Point(1088, 756)
    Me.DetailC_dterequireTextBox.Name = "DetailC_dterequireTextBox"
    Me.DetailC_dterequireTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_dterequireTextBox.TabIndex = 69
    '
    'DetailC_cytaxTextBox
    '
    Me.DetailC_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_cytaxTextBox.ReadOnly = True
    Me.DetailC_cytaxTextBox.TabStop = False
    Me.DetailC_cytaxTextBox.Location = New System.Drawing.Point(1099, 756)
    Me.DetailC_cytaxTextBox.Name = "DetailC_cytaxTextBox"
    Me.DetailC_cytaxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_cytaxTextBox.TabIndex = 70
    '
    'DetailC_cttaxTextBox
    '
    Me.DetailC_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_cttaxTextBox.ReadOnly = True
    Me.DetailC_cttaxTextBox.TabStop = False
    Me.DetailC_cttaxTextBox.Location = New System.Drawing.Point(1110, 756)
    Me.DetailC_cttaxTextBox.Name = "DetailC_cttaxTextBox"
    Me.DetailC_cttaxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_cttaxTextBox.TabIndex = 71
    '
    'DetailC_sttaxTextBox
    '
    Me.DetailC_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_sttaxTextBox.ReadOnly = True
    Me.DetailC_sttaxTextBox.TabStop = False
    Me.DetailC_sttaxTextBox.Location = New System.Drawing.Point(1121, 756)
    Me.DetailC_sttaxTextBox.Name = "DetailC_sttaxTextBox"
    Me.DetailC_sttaxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_sttaxTextBox.TabIndex = 72
    '
    'DetailC_typeorderTextBox
    '
    Me.DetailC_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typeorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_typeorderTextBox.ReadOnly = True
    Me.DetailC_typeorderTextBox.TabStop = False
    Me.DetailC_typeorderTextBox.Location = New System.Drawing.Point(1132, 756)
    Me.DetailC_typeorderTextBox.Name = "DetailC_typeorderTextBox"
    Me.DetailC_typeorderTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_typeorderTextBox.TabIndex = 73
    '
    'DetailC_discamtTextBox
    '
    Me.DetailC_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discamtTextBox.ReadOnly = True
    Me.DetailC_discamtTextBox.TabStop = False
    Me.DetailC_discamtTextBox.Location = New System.Drawing.Point(1143, 756)
    Me.DetailC_discamtTextBox.Name = "DetailC_discamtTextBox"
    Me.DetailC_discamtTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discamtTextBox.TabIndex = 74
    '
    'DetailC_discid2TextBox
    '
    Me.DetailC_discid2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discid2TextBox.ReadOnly = True
    Me.DetailC_discid2TextBox.TabStop = False
    Me.DetailC_discid2TextBox.Location = New System.Drawing.Point(1154, 756)
    Me.DetailC_discid2TextBox.Name = "DetailC_discid2TextBox"
    Me.DetailC_discid2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discid2TextBox.TabIndex = 75
    '
    'DetailC_discid3TextBox
    '
    Me.DetailC_discid3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discid3TextBox.ReadOnly = True
    Me.DetailC_discid3TextBox.TabStop = False
    Me.DetailC_discid3TextBox.Location = New System.Drawing.Point(1165, 756)
    Me.DetailC_discid3TextBox.Name = "DetailC_discid3TextBox"
    Me.DetailC_discid3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discid3TextBox.TabIndex = 76
    '
    'DetailC_altqtyTextBox
    '
    Me.DetailC_altqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altqty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_altqtyTextBox.ReadOnly = True
    Me.DetailC_altqtyTextBox.TabStop = False
    Me.DetailC_altqtyTextBox.Location = New System.Drawing.Point(890, 780)
    Me.DetailC_altqtyTextBox.Name = "DetailC_altqtyTextBox"
    Me.DetailC_altqtyTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_altqtyTextBox.TabIndex = 77
    '
    'DetailC_wholesaleTextBox
    '
    Me.DetailC_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_wholesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_wholesaleTextBox.ReadOnly = True
    Me.DetailC_wholesaleTextBox.TabStop = False
    Me.DetailC_wholesaleTextBox.Location = New System.Drawing.Point(901, 780)
    Me.DetailC_wholesaleTextBox.Name = "DetailC_wholesaleTextBox"
    Me.DetailC_wholesaleTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_wholesaleTextBox.TabIndex = 78
    '
    'DetailC_usageTextBox
    '
    Me.DetailC_usageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_usage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_usageTextBox.ReadOnly = True
    Me.DetailC_usageTextBox.TabStop = False
    Me.DetailC_usageTextBox.Location = New System.Drawing.Point(912, 780)
    Me.DetailC_usageTextBox.Name = "DetailC_usageTextBox"
    Me.DetailC_usageTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_usageTextBox.TabIndex = 79
    '
    'DetailC_totsaleTextBox
    '
    Me.DetailC_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_totsaleTextBox.ReadOnly = True
    Me.DetailC_totsaleTextBox.TabStop = False
    Me.DetailC_totsaleTextBox.Location = New System.Drawing.Point(923, 780)
    Me.DetailC_totsaleTextBox.Name = "DetailC_totsaleTextBox"
    Me.DetailC_totsaleTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_totsaleTextBox.TabIndex = 80
    '
    'DetailC_sltaxTextBox
    '
    Me.DetailC_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_sltaxTextBox.ReadOnly = True
    Me.DetailC_sltaxTextBox.TabStop = False
    Me.DetailC_sltaxTextBox.Location = New System.Drawing.Point(934, 780)
    Me.DetailC_sltaxTextBox.Name = "DetailC_sltaxTextBox"
    Me.DetailC_sltaxTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_sltaxTextBox.TabIndex = 81
    '
    'DetailC_salestaxCheckBox
    '
    Me.DetailC_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_salestaxCheckBox.TabStop = False
    Me.DetailC_salestaxCheckBox.Location = New System.Drawing.Point(945, 780)
    Me.DetailC_salestaxCheckBox.Name = "DetailC_salestaxCheckBox"
    Me.DetailC_salestaxCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_salestaxCheckBox.TabIndex = 82
    Me.DetailC_salestaxCheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_subtotalTextBox
    '
    Me.DetailC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_subtotalTextBox.ReadOnly = True
    Me.DetailC_subtotalTextBox.TabStop = False
    Me.DetailC_subtotalTextBox.Location = New System.Drawing.Point(956, 780)
    Me.DetailC_subtotalTextBox.Name = "DetailC_subtotalTextBox"
    Me.DetailC_subtotalTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_subtotalTextBox.TabIndex = 83
    '
    'DetailC_totpriceTextBox
    '
    Me.DetailC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_totpriceTextBox.ReadOnly = True
    Me.DetailC_totpriceTextBox.TabStop = False
    Me.DetailC_totpriceTextBox.Location = New System.Drawing.Point(967, 780)
    Me.DetailC_totpriceTextBox.Name = "DetailC_totpriceTextBox"
    Me.DetailC_totpriceTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_totpriceTextBox.TabIndex = 84
    '
    'DetailC_discTextBox
    '
    Me.DetailC_discTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_disc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discTextBox.ReadOnly = True
    Me.DetailC_discTextBox.TabStop = False
    Me.DetailC_discTextBox.Location = New System.Drawing.Point(978, 780)
    Me.DetailC_discTextBox.Name = "DetailC_discTextBox"
    Me.DetailC_discTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discTextBox.TabIndex = 85
    '
    'DetailC_funitpriceTextBox
    '
    Me.DetailC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_funitpriceTextBox.ReadOnly = True
    Me.DetailC_funitpriceTextBox.TabStop = False
    Me.DetailC_funitpriceTextBox.Location = New System.Drawing.Point(989, 780)
    Me.DetailC_funitpriceTextBox.Name = "DetailC_funitpriceTextBox"
    Me.DetailC_funitpriceTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_funitpriceTextBox.TabIndex = 86
    '
    'DetailC_runitpriceTextBox
    '
    Me.DetailC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_runitpriceTextBox.ReadOnly = True
    Me.DetailC_runitpriceTextBox.TabStop = False
    Me.DetailC_runitpriceTextBox.Location = New System.Drawing.Point(1000, 780)
    Me.DetailC_runitpriceTextBox.Name = "DetailC_runitpriceTextBox"
    Me.DetailC_runitpriceTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_runitpriceTextBox.TabIndex = 87
    '
    'DetailC_footageTextBox
    '
    Me.DetailC_footageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_footageTextBox.ReadOnly = True
    Me.DetailC_footageTextBox.TabStop = False
    Me.DetailC_footageTextBox.Location = New System.Drawing.Point(1011, 780)
    Me.DetailC_footageTextBox.Name = "DetailC_footageTextBox"
    Me.DetailC_footageTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_footageTextBox.TabIndex = 88
    '
    'DetailC_outsidecutCheckBox
    '
    Me.DetailC_outsidecutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_outsidecut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_outsidecutCheckBox.TabStop = False
    Me.DetailC_outsidecutCheckBox.Location = New System.Drawing.Point(1022, 780)
    Me.DetailC_outsidecutCheckBox.Name = "DetailC_outsidecutCheckBox"
    Me.DetailC_outsidecutCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_outsidecutCheckBox.TabIndex = 89
    Me.DetailC_outsidecutCheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_right3TextBox
    '
    Me.DetailC_right3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_right3TextBox.ReadOnly = True
    Me.DetailC_right3TextBox.TabStop = False
    Me.DetailC_right3TextBox.Location = New System.Drawing.Point(1033, 780)
    Me.DetailC_right3TextBox.Name = "DetailC_right3TextBox"
    Me.DetailC_right3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_right3TextBox.TabIndex = 90
    '
    'DetailC_right2TextBox
    '
    Me.DetailC_right2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_right2TextBox.ReadOnly = True
    Me.DetailC_right2TextBox.TabStop = False
    Me.DetailC_right2TextBox.Location = New System.Drawing.Point(1044, 780)
    Me.DetailC_right2TextBox.Name = "DetailC_right2TextBox"
    Me.DetailC_right2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_right2TextBox.TabIndex = 91
    '
    'DetailC_right1TextBox
    '
    Me.DetailC_right1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_right1TextBox.ReadOnly = True
    Me.DetailC_right1TextBox.TabStop = False
    Me.DetailC_right1TextBox.Location = New System.Drawing.Point(1055, 780)
    Me.DetailC_right1TextBox.Name = "DetailC_right1TextBox"
    Me.DetailC_right1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_right1TextBox.TabIndex = 92
    '
    'DetailC_left3TextBox
    '
    Me.DetailC_left3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_left3TextBox.ReadOnly = True
    Me.DetailC_left3TextBox.TabStop = False
    Me.DetailC_left3TextBox.Location = New System.Drawing.Point(1066, 780)
    Me.DetailC_left3TextBox.Name = "DetailC_left3TextBox"
    Me.DetailC_left3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_left3TextBox.TabIndex = 93
    '
    'DetailC_left2TextBox
    '
    Me.DetailC_left2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_left2TextBox.ReadOnly = True
    Me.DetailC_left2TextBox.TabStop = False
    Me.DetailC_left2TextBox.Location = New System.Drawing.Point(1077, 780)
    Me.DetailC_left2TextBox.Name = "DetailC_left2TextBox"
    Me.DetailC_left2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_left2TextBox.TabIndex = 94
    '
    'DetailC_left1TextBox
    '
    Me.DetailC_left1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_left1TextBox.ReadOnly = True
    Me.DetailC_left1TextBox.TabStop = False
    Me.DetailC_left1TextBox.Location = New System.Drawing.Point(1088, 780)
    Me.DetailC_left1TextBox.Name = "DetailC_left1TextBox"
    Me.DetailC_left1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_left1TextBox.TabIndex = 95
    '
    'DetailC_discdepTextBox
    '
    Me.DetailC_discdepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discdep", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discdepTextBox.ReadOnly = True
    Me.DetailC_discdepTextBox.TabStop = False
    Me.DetailC_discdepTextBox.Location = New System.Drawing.Point(1099, 780)
    Me.DetailC_discdepTextBox.Name = "DetailC_discdepTextBox"
    Me.DetailC_discdepTextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_discdepTextBox.TabIndex = 96
    '
    'DetailC_discountonCheckBox
    '
    Me.DetailC_discountonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailsBindingSource, "c_discounton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_discountonCheckBox.TabStop = False
    Me.DetailC_discountonCheckBox.Location = New System.Drawing.Point(1110, 780)
    Me.DetailC_discountonCheckBox.Name = "DetailC_discountonCheckBox"
    Me.DetailC_discountonCheckBox.Size = New System.Drawing.Size(10, 14)
    Me.DetailC_discountonCheckBox.TabIndex = 97
    Me.DetailC_discountonCheckBox.UseVisualStyleBackColor = True
    '
    'DetailC_aqty5TextBox
    '
    Me.DetailC_aqty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aqty5TextBox.ReadOnly = True
    Me.DetailC_aqty5TextBox.TabStop = False
    Me.DetailC_aqty5TextBox.Location = New System.Drawing.Point(1121, 780)
    Me.DetailC_aqty5TextBox.Name = "DetailC_aqty5TextBox"
    Me.DetailC_aqty5TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aqty5TextBox.TabIndex = 98
    '
    'DetailC_aqty4TextBox
    '
    Me.DetailC_aqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aqty4TextBox.ReadOnly = True
    Me.DetailC_aqty4TextBox.TabStop = False
    Me.DetailC_aqty4TextBox.Location = New System.Drawing.Point(1132, 780)
    Me.DetailC_aqty4TextBox.Name = "DetailC_aqty4TextBox"
    Me.DetailC_aqty4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aqty4TextBox.TabIndex = 99
    '
    'DetailC_aqty3TextBox
    '
    Me.DetailC_aqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aqty3TextBox.ReadOnly = True
    Me.DetailC_aqty3TextBox.TabStop = False
    Me.DetailC_aqty3TextBox.Location = New System.Drawing.Point(1143, 780)
    Me.DetailC_aqty3TextBox.Name = "DetailC_aqty3TextBox"
    Me.DetailC_aqty3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aqty3TextBox.TabIndex = 100
    '
    'DetailC_aqty2TextBox
    '
    Me.DetailC_aqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aqty2TextBox.ReadOnly = True
    Me.DetailC_aqty2TextBox.TabStop = False
    Me.DetailC_aqty2TextBox.Location = New System.Drawing.Point(1154, 780)
    Me.DetailC_aqty2TextBox.Name = "DetailC_aqty2TextBox"
    Me.DetailC_aqty2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aqty2TextBox.TabIndex = 101
    '
    'DetailC_aqty1TextBox
    '
    Me.DetailC_aqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aqty1TextBox.ReadOnly = True
    Me.DetailC_aqty1TextBox.TabStop = False
    Me.DetailC_aqty1TextBox.Location = New System.Drawing.Point(1165, 780)
    Me.DetailC_aqty1TextBox.Name = "DetailC_aqty1TextBox"
    Me.DetailC_aqty1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aqty1TextBox.TabIndex = 102
    '
    'DetailC_aprice5TextBox
    '
    Me.DetailC_aprice5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aprice5TextBox.ReadOnly = True
    Me.DetailC_aprice5TextBox.TabStop = False
    Me.DetailC_aprice5TextBox.Location = New System.Drawing.Point(890, 804)
    Me.DetailC_aprice5TextBox.Name = "DetailC_aprice5TextBox"
    Me.DetailC_aprice5TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aprice5TextBox.TabIndex = 103
    '
    'DetailC_aprice4TextBox
    '
    Me.DetailC_aprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aprice4TextBox.ReadOnly = True
    Me.DetailC_aprice4TextBox.TabStop = False
    Me.DetailC_aprice4TextBox.Location = New System.Drawing.Point(901, 804)
    Me.DetailC_aprice4TextBox.Name = "DetailC_aprice4TextBox"
    Me.DetailC_aprice4TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aprice4TextBox.TabIndex = 104
    '
    'DetailC_aprice3TextBox
    '
    Me.DetailC_aprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aprice3TextBox.ReadOnly = True
    Me.DetailC_aprice3TextBox.TabStop = False
    Me.DetailC_aprice3TextBox.Location = New System.Drawing.Point(912, 804)
    Me.DetailC_aprice3TextBox.Name = "DetailC_aprice3TextBox"
    Me.DetailC_aprice3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aprice3TextBox.TabIndex = 105
    '
    'DetailC_aprice2TextBox
    '
    Me.DetailC_aprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aprice2TextBox.ReadOnly = True
    Me.DetailC_aprice2TextBox.TabStop = False
    Me.DetailC_aprice2TextBox.Location = New System.Drawing.Point(923, 804)
    Me.DetailC_aprice2TextBox.Name = "DetailC_aprice2TextBox"
    Me.DetailC_aprice2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aprice2TextBox.TabIndex = 106
    '
    'DetailC_aprice1TextBox
    '
    Me.DetailC_aprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_aprice1TextBox.ReadOnly = True
    Me.DetailC_aprice1TextBox.TabStop = False
    Me.DetailC_aprice1TextBox.Location = New System.Drawing.Point(934, 804)
    Me.DetailC_aprice1TextBox.Name = "DetailC_aprice1TextBox"
    Me.DetailC_aprice1TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_aprice1TextBox.TabIndex = 107
    '
    'DetailC_comt3TextBox
    '
    Me.DetailC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_comt3TextBox.ReadOnly = True
    Me.DetailC_comt3TextBox.TabStop = False
    Me.DetailC_comt3TextBox.Location = New System.Drawing.Point(945, 804)
    Me.DetailC_comt3TextBox.Name = "DetailC_comt3TextBox"
    Me.DetailC_comt3TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_comt3TextBox.TabIndex = 108
    '
    'DetailC_comt2TextBox
    '
    Me.DetailC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.DetailC_comt2TextBox.ReadOnly = True
    Me.DetailC_comt2TextBox.TabStop = False
    Me.DetailC_comt2TextBox.Location = New System.Drawing.Point(956, 804)
    Me.DetailC_comt2TextBox.Name = "DetailC_comt2TextBox"
    Me.DetailC_comt2TextBox.Size = New System.Drawing.Size(10, 21)
    Me.DetailC_comt2TextBox.TabIndex = 109
    '
    'DataGridViewTextBoxColumn13
    '
    Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_warehouse"
    Me.DataGridViewTextBoxColumn13.HeaderText = "Whse"
    Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
    Me.DataGridViewTextBoxColumn13.ReadOnly = True
    '
    'DataGridViewTextBoxColumn19
    '
    Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_keyid"
    Me.DataGridViewTextBoxColumn19.HeaderText = "Key"
    Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
    Me.DataGridViewTextBoxColumn19.ReadOnly = True
    '
    'DataGridViewTextBoxColumn20
    '
    Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_itemno"
    Me.DataGridViewTextBoxColumn20.HeaderText = "Item No"
    Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
    Me.DataGridViewTextBoxColumn20.ReadOnly = True
    '
    'DataGridViewTextBoxColumn22
    '
    Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_descrip"
    Me.DataGridViewTextBoxColumn22.HeaderText = "Description"
    Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
    Me.DataGridViewTextBoxColumn22.ReadOnly = True
    '
    'DataGridViewTextBoxColumn23
    '
    Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_vpartno"
    Me.DataGridViewTextBoxColumn23.HeaderText = "Vendor Part No"
    Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
    Me.DataGridViewTextBoxColumn23.ReadOnly = True
    '
    'DataGridViewTextBoxColumn33
    '
    Me.DataGridViewTextBoxColumn33.DataPropertyName = "c_auxitemno"
    Me.DataGridViewTextBoxColumn33.HeaderText = "Aux Item No"
    Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
    Me.DataGridViewTextBoxColumn33.ReadOnly = True
    '
    'DataGridViewTextBoxColumn39
    '
    Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_location"
    Me.DataGridViewTextBoxColumn39.HeaderText = "Location"
    Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
    Me.DataGridViewTextBoxColumn39.ReadOnly = True
    '
    'DataGridViewTextBoxColumn40
    '
    Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_iwidth"
    Me.DataGridViewTextBoxColumn40.HeaderText = "Width"
    Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
    Me.DataGridViewTextBoxColumn40.ReadOnly = True
    '
    'DataGridViewTextBoxColumn41
    '
    Me.DataGridViewTextBoxColumn41.DataPropertyName = "c_type"
    Me.DataGridViewTextBoxColumn41.HeaderText = "Type"
    Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
    Me.DataGridViewTextBoxColumn41.ReadOnly = True
    '
    'DataGridViewTextBoxColumn45
    '
    Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_vendno"
    Me.DataGridViewTextBoxColumn45.HeaderText = "Vendor"
    Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
    Me.DataGridViewTextBoxColumn45.ReadOnly = True
    '
    'DataGridViewTextBoxColumn46
    '
    Me.DataGridViewTextBoxColumn46.DataPropertyName = "c_catalog"
    Me.DataGridViewTextBoxColumn46.HeaderText = "Catalog"
    Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
    Me.DataGridViewTextBoxColumn46.ReadOnly = True
    '
    'DataGridViewCheckBoxColumn2
    '
    Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_active"
    Me.DataGridViewCheckBoxColumn2.HeaderText = "Active"
    Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
    Me.DataGridViewCheckBoxColumn2.ReadOnly = True
    '
    'DataGridViewTextBoxColumn47
    '
    Me.DataGridViewTextBoxColumn47.DataPropertyName = "c_spare1"
    Me.DataGridViewTextBoxColumn47.HeaderText = "spare1"
    Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
    Me.DataGridViewTextBoxColumn47.ReadOnly = True
    Me.DataGridViewTextBoxColumn47.Visible = False
    '
    'DataGridViewTextBoxColumn14
    '
    Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_spare2"
    Me.DataGridViewTextBoxColumn14.HeaderText = "spare2"
    Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
    Me.DataGridViewTextBoxColumn14.ReadOnly = True
    Me.DataGridViewTextBoxColumn14.Visible = False
    '
    'DataGridViewCheckBoxColumn3
    '
    Me.DataGridViewCheckBoxColumn3.DataPropertyName = "c_spare3"
    Me.DataGridViewCheckBoxColumn3.HeaderText = "spare3"
    Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
    Me.DataGridViewCheckBoxColumn3.ReadOnly = True
    Me.DataGridViewCheckBoxColumn3.Visible = False
    '
    'DataGridViewTextBoxColumn15
    '
    Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_spare4"
    Me.DataGridViewTextBoxColumn15.HeaderText = "spare4"
    Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
    Me.DataGridViewTextBoxColumn15.ReadOnly = True
    Me.DataGridViewTextBoxColumn15.Visible = False
    '
    'DataGridViewTextBoxColumn24
    '
    Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_warehouse"
    Me.DataGridViewTextBoxColumn24.HeaderText = "Whse"
    Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
    Me.DataGridViewTextBoxColumn24.ReadOnly = True
    '
    'DataGridViewTextBoxColumn25
    '
    Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_itemno"
    Me.DataGridViewTextBoxColumn25.HeaderText = "Item No"
    Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
    Me.DataGridViewTextBoxColumn25.ReadOnly = True
    '
    'DataGridViewTextBoxColumn26
    '
    Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_descrip"
    Me.DataGridViewTextBoxColumn26.HeaderText = "Description"
    Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
    Me.DataGridViewTextBoxColumn26.ReadOnly = True
    '
    'DataGridViewTextBoxColumn27
    '
    Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_uom"
    Me.DataGridViewTextBoxColumn27.HeaderText = "UOM"
    Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
    Me.DataGridViewTextBoxColumn27.ReadOnly = True
    '
    'c_type
    '
    Me.c_type.DataPropertyName = "c_type"
    Me.c_type.HeaderText = "Type"
    Me.c_type.Name = "c_type"
    Me.c_type.ReadOnly = True
    '
    'c_color
    '
    Me.c_color.DataPropertyName = "c_color"
    Me.c_color.HeaderText = "Color"
    Me.c_color.Name = "c_color"
    Me.c_color.ReadOnly = True
    '
    'c_avgbox
    '
    Me.c_avgbox.DataPropertyName = "c_avgbox"
    Me.c_avgbox.HeaderText = "Avg Box"
    Me.c_avgbox.Name = "c_avgbox"
    Me.c_avgbox.ReadOnly = True
    '
    'DataGridViewTextBoxColumn28
    '
    Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_onhand"
    Me.DataGridViewTextBoxColumn28.HeaderText = "OnHand"
    Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
    Me.DataGridViewTextBoxColumn28.ReadOnly = True
    '
    'DataGridViewTextBoxColumn37
    '
    Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_aloc"
    Me.DataGridViewTextBoxColumn37.HeaderText = "Allocated"
    Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
    Me.DataGridViewTextBoxColumn37.ReadOnly = True
    '
    'DataGridViewTextBoxColumn35
    '
    Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_price1"
    Me.DataGridViewTextBoxColumn35.HeaderText = "Price"
    Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
    Me.DataGridViewTextBoxColumn35.ReadOnly = True
    '
    'c_nonstock
    '
    Me.c_nonstock.DataPropertyName = "c_nonstock"
    Me.c_nonstock.HeaderText = "Non-Stock"
    Me.c_nonstock.Name = "c_nonstock"
    Me.c_nonstock.ReadOnly = True
    '
    'DataGridViewTextBoxColumn29
    '
    Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_keyid"
    Me.DataGridViewTextBoxColumn29.HeaderText = "Key"
    Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
    Me.DataGridViewTextBoxColumn29.ReadOnly = True
    Me.DataGridViewTextBoxColumn29.Visible = False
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
    'ShipOrders
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1184, 832)
    Me.Controls.Add(Me.m_ShippingPanel)
    Me.Controls.Add(Me.m_GetNewItemPanel)
    Me.Controls.Add(Me.m_ShipToPanel)
    Me.Controls.Add(LabelSO31)
    Me.Controls.Add(Me.BillingC_companyTextBox)
    Me.Controls.Add(Me.BillingC_addr1TextBox)
    Me.Controls.Add(Me.BillingC_addr2TextBox)
    Me.Controls.Add(Me.BillingC_addr3TextBox)
    Me.Controls.Add(Me.BillingC_addr4TextBox)
    Me.Controls.Add(Me.BillingC_cityTextBox)
    Me.Controls.Add(Me.BillingC_stateTextBox)
    Me.Controls.Add(Me.BillingC_zipTextBox)
    Me.Controls.Add(LabelSO32)
    Me.Controls.Add(Me.BillingC_termsTextBox)
    Me.Controls.Add(LabelSO33)
    Me.Controls.Add(Me.BillingC_balanceTextBox)
    Me.Controls.Add(LabelSO34)
    Me.Controls.Add(Me.BillingC_cbalanceTextBox)
    Me.Controls.Add(LabelSO35)
    Me.Controls.Add(Me.BillingC_pbalanceTextBox)
    Me.Controls.Add(LabelSO36)
    Me.Controls.Add(Me.BillingC_colamtTextBox)
    Me.Controls.Add(LabelSO37)
    Me.Controls.Add(Me.BillingC_noteTextBox)
    Me.Controls.Add(Me.BillingC_crdalertCheckBox)
    Me.Controls.Add(Me.BillingC_lockalertCheckBox)
    Me.Controls.Add(Me.BillingC_colnoticeCheckBox)
    Me.Controls.Add(Me.BillingC_salestaxCheckBox)
    Me.Controls.Add(Me.BillingStatus)
    Me.Controls.Add(Me.CmdViewShipto)
    Me.Controls.Add(Me.m_SelCC_Link)
    Me.Controls.Add(Me.LinkShipLabels)
    Me.Controls.Add(LabelSO38)
    Me.Controls.Add(Me.m_ShipToAddr1)
    Me.Controls.Add(Me.m_ShipToAddr2)
    Me.Controls.Add(Me.m_ShipToAddr3)
    Me.Controls.Add(Me.m_ShipToAddr4)
    Me.Controls.Add(Me.m_ChgShipToLink)
    Me.Controls.Add(Me.m_ManShipToLink)
    Me.Controls.Add(Me.m_DeltShipToLink)
    Me.Controls.Add(Me.m_DefaultRoutes)
    Me.Controls.Add(Me.m_DefaultRoutesCmd)
    Me.Controls.Add(LabelSO39)
    Me.Controls.Add(Me.C_orderfromTextBox)
    Me.Controls.Add(LabelSO40)
    Me.Controls.Add(Me.C_closedTextBox)
    Me.Controls.Add(Me.m_PrintCheckBox)
    Me.Controls.Add(LabelSO41)
    Me.Controls.Add(Me.m_PrtCopies)
    Me.Controls.Add(Me.m_LoadOutCheckBox)
    Me.Controls.Add(Me.m_PostPaymentCheckBox)
    Me.Controls.Add(Me.CmdEdit)
    Me.Controls.Add(Me.CmdAddItem)
    Me.Controls.Add(Me.CmdDeleteItem)
    Me.Controls.Add(Me.DetailC_spare4TextBox)
    Me.Controls.Add(Me.DetailC_spare3TextBox)
    Me.Controls.Add(Me.DetailC_spare2CheckBox)
    Me.Controls.Add(Me.DetailC_spare1TextBox)
    Me.Controls.Add(Me.DetailC_done2CheckBox)
    Me.Controls.Add(Me.DetailC_discid5CheckBox)
    Me.Controls.Add(Me.DetailC_altidTextBox)
    Me.Controls.Add(Me.DetailC_addonTextBox)
    Me.Controls.Add(Me.DetailC_doneCheckBox)
    Me.Controls.Add(Me.DetailC_itemkeyTextBox)
    Me.Controls.Add(Me.DetailC_sortkeyTextBox)
    Me.Controls.Add(Me.DetailC_sortlockCheckBox)
    Me.Controls.Add(Me.DetailC_discid4TextBox)
    Me.Controls.Add(Me.DetailC_discid1TextBox)
    Me.Controls.Add(Me.DetailC_shipCheckBox)
    Me.Controls.Add(Me.DetailC_alocTextBox)
    Me.Controls.Add(Me.DetailC_shipnoTextBox)
    Me.Controls.Add(Me.DetailC_custnoTextBox)
    Me.Controls.Add(Me.DetailC_dterequireTextBox)
    Me.Controls.Add(Me.DetailC_cytaxTextBox)
    Me.Controls.Add(Me.DetailC_cttaxTextBox)
    Me.Controls.Add(Me.DetailC_sttaxTextBox)
    Me.Controls.Add(Me.DetailC_typeorderTextBox)
    Me.Controls.Add(Me.DetailC_discamtTextBox)
    Me.Controls.Add(Me.DetailC_discid2TextBox)
    Me.Controls.Add(Me.DetailC_discid3TextBox)
    Me.Controls.Add(Me.DetailC_altqtyTextBox)
    Me.Controls.Add(Me.DetailC_wholesaleTextBox)
    Me.Controls.Add(Me.DetailC_usageTextBox)
    Me.Controls.Add(Me.DetailC_totsaleTextBox)
    Me.Controls.Add(Me.DetailC_sltaxTextBox)
    Me.Controls.Add(Me.DetailC_salestaxCheckBox)
    Me.Controls.Add(Me.DetailC_subtotalTextBox)
    Me.Controls.Add(Me.DetailC_totpriceTextBox)
    Me.Controls.Add(Me.DetailC_discTextBox)
    Me.Controls.Add(Me.DetailC_funitpriceTextBox)
    Me.Controls.Add(Me.DetailC_runitpriceTextBox)
    Me.Controls.Add(Me.DetailC_footageTextBox)
    Me.Controls.Add(Me.DetailC_outsidecutCheckBox)
    Me.Controls.Add(Me.DetailC_right3TextBox)
    Me.Controls.Add(Me.DetailC_right2TextBox)
    Me.Controls.Add(Me.DetailC_right1TextBox)
    Me.Controls.Add(Me.DetailC_left3TextBox)
    Me.Controls.Add(Me.DetailC_left2TextBox)
    Me.Controls.Add(Me.DetailC_left1TextBox)
    Me.Controls.Add(Me.DetailC_discdepTextBox)
    Me.Controls.Add(Me.DetailC_discountonCheckBox)
    Me.Controls.Add(Me.DetailC_aqty5TextBox)
    Me.Controls.Add(Me.DetailC_aqty4TextBox)
    Me.Controls.Add(Me.DetailC_aqty3TextBox)
    Me.Controls.Add(Me.DetailC_aqty2TextBox)
    Me.Controls.Add(Me.DetailC_aqty1TextBox)
    Me.Controls.Add(Me.DetailC_aprice5TextBox)
    Me.Controls.Add(Me.DetailC_aprice4TextBox)
    Me.Controls.Add(Me.DetailC_aprice3TextBox)
    Me.Controls.Add(Me.DetailC_aprice2TextBox)
    Me.Controls.Add(Me.DetailC_aprice1TextBox)
    Me.Controls.Add(Me.DetailC_comt3TextBox)
    Me.Controls.Add(Me.DetailC_comt2TextBox)
    Me.Controls.Add(Me.ItemC_wasteTextBox)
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
    Me.MaximizeBox = False
    Me.Name = "ShipOrders"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Confirm Orders / Post Shipments"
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
    CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.m_ShippingPanel.ResumeLayout(False)
    Me.m_ShippingPanel.PerformLayout()
    Me.m_GetNewItemPanel.ResumeLayout(False)
    Me.m_GetNewItemPanel.PerformLayout()
    Me.m_ShipToPanel.ResumeLayout(False)
    Me.m_ShipToPanel.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

    End Sub
End Class
