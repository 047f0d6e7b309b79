Partial Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_typesale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.TableAdapterManagerOrds = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.m_CompanyTextBox = New System.Windows.Forms.TextBox()
        Me.m_InvNoTextBox = New System.Windows.Forms.TextBox()
        Me.m_TotSaleTextBox = New System.Windows.Forms.TextBox()
        Me.DetailKitDataGridView = New System.Windows.Forms.DataGridView()
        Me.ShipC_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.ShipC_totpriceTextBox = New System.Windows.Forms.TextBox()
        Me.ShipC_funitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.ShipC_runitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invtkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_dteshipTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aloc3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_costTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_taxableTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_statcodeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailKitBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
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
        Me.m_GetNewItemPanel = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.m_AuxRadio = New System.Windows.Forms.RadioButton()
        Me.SubInvtListDataGridView = New System.Windows.Forms.DataGridView()
        Me.m_VPNRadio = New System.Windows.Forms.RadioButton()
        Me.m_DescripRadio = New System.Windows.Forms.RadioButton()
        Me.m_ItemNoRadio = New System.Windows.Forms.RadioButton()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.ItemC_alocTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_onhandTextBox = New System.Windows.Forms.TextBox()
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
        Me.ItemC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_wasteTextBox = New System.Windows.Forms.TextBox()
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
        Me.DetailC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.m_GetNewItemPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'SubInvtListBindingSource
        '
        Me.SubInvtListBindingSource.DataMember = "SubInvtList"
        Me.SubInvtListBindingSource.DataSource = Me.InventoryDataSet
        '
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'SubInvtListTableAdapter
        '
        Me.SubInvtListTableAdapter.ClearBeforeFill = True
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrds
        '
        Me.TableAdapterManagerOrds.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrds.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrds.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManagerCust.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.DetailKitBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 700)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        Me.BaseBindingNavigator.TabIndex = 32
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
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(61, 22)
        Me.CmdMoveFirstRec.Text = "First"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(76, 22)
        Me.CmdMovePrvRec.Text = "Previous"
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(56, 22)
        Me.CmdMoveNextRec.Text = "Next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(56, 22)
        Me.CmdMoveLastRec.Text = "Last"
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(56, 22)
        Me.CmdSaveAll.Text = "Save"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'Timer1
        '
        '
        'LoadDataThread1
        '
        '
        'FormHeader
        '
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Location = New System.Drawing.Point(7, 8)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(380, 16)
        Me.FormHeader.TabIndex = 0
        Me.FormHeader.Text = "Kit For -"
        '
        'm_InvNoTextBox
        '
        Me.m_InvNoTextBox.ReadOnly = True
        Me.m_InvNoTextBox.TabStop = False
        Me.m_InvNoTextBox.Location = New System.Drawing.Point(420, 5)
        Me.m_InvNoTextBox.Name = "m_InvNoTextBox"
        Me.m_InvNoTextBox.Size = New System.Drawing.Size(90, 21)
        Me.m_InvNoTextBox.TabIndex = 1
        '
        'm_CompanyTextBox
        '
        Me.m_CompanyTextBox.ReadOnly = True
        Me.m_CompanyTextBox.TabStop = False
        Me.m_CompanyTextBox.Location = New System.Drawing.Point(515, 5)
        Me.m_CompanyTextBox.Name = "m_CompanyTextBox"
        Me.m_CompanyTextBox.Size = New System.Drawing.Size(250, 21)
        Me.m_CompanyTextBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(790, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Kit Total:"
        '
        'm_TotSaleTextBox
        '
        Me.m_TotSaleTextBox.ReadOnly = True
        Me.m_TotSaleTextBox.TabStop = False
        Me.m_TotSaleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_TotSaleTextBox.Location = New System.Drawing.Point(865, 5)
        Me.m_TotSaleTextBox.Name = "m_TotSaleTextBox"
        Me.m_TotSaleTextBox.Size = New System.Drawing.Size(120, 21)
        Me.m_TotSaleTextBox.TabIndex = 4
        '
        'DetailKitDataGridView
        '
        Me.DetailKitDataGridView.AllowUserToAddRows = False
        Me.DetailKitDataGridView.AllowUserToDeleteRows = False
        Me.DetailKitDataGridView.AllowUserToResizeRows = False
        Me.DetailKitDataGridView.AutoGenerateColumns = False
        Me.DetailKitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailKitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.c_typesale, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.c_altqty, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.c_subtotal, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn55})
        Me.DetailKitDataGridView.DataSource = Me.DetailKitBindingSource
        Me.DetailKitDataGridView.Location = New System.Drawing.Point(4, 32)
        Me.DetailKitDataGridView.MultiSelect = False
        Me.DetailKitDataGridView.Name = "DetailKitDataGridView"
        Me.DetailKitDataGridView.ReadOnly = True
        Me.DetailKitDataGridView.RowHeadersWidth = 20
        Me.DetailKitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DetailKitDataGridView.Size = New System.Drawing.Size(990, 300)
        Me.DetailKitDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 90
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 55
        '
        'c_typesale
        '
        Me.c_typesale.DataPropertyName = "c_typesale"
        Me.c_typesale.HeaderText = "Sale"
        Me.c_typesale.Name = "c_typesale"
        Me.c_typesale.ReadOnly = True
        Me.c_typesale.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_chopsize"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Chop Size"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn5.HeaderText = "UOM"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 45
        '
        'c_altqty
        '
        Me.c_altqty.DataPropertyName = "c_altqty"
        Me.c_altqty.HeaderText = "Alt Qty"
        Me.c_altqty.Name = "c_altqty"
        Me.c_altqty.ReadOnly = True
        Me.c_altqty.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_runitprice"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Unit Price"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_funitprice"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Final Price"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_totprice"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Tot Price"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'c_subtotal
        '
        Me.c_subtotal.DataPropertyName = "c_subtotal"
        Me.c_subtotal.HeaderText = "SubTotal"
        Me.c_subtotal.Name = "c_subtotal"
        Me.c_subtotal.ReadOnly = True
        Me.c_subtotal.Width = 75
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "c_salestax"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Tax"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.Width = 35
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_location"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Loc"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_shipfrom"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ship From"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 70
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "c_ship"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Ship"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        Me.DataGridViewCheckBoxColumn7.Width = 35
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_done"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Done"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_comt1"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn17.HeaderText = "St"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 30
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Line Key"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 95
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Order No"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "c_itemkey"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Kit"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 80
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn50.HeaderText = "WH"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 35
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_invtkeyid"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Invt Key"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Width = 80
        '
        'CmdAddItem
        '
        Me.CmdAddItem.UseVisualStyleBackColor = True
        Me.CmdAddItem.Location = New System.Drawing.Point(4, 338)
        Me.CmdAddItem.Name = "CmdAddItem"
        Me.CmdAddItem.Size = New System.Drawing.Size(100, 27)
        Me.CmdAddItem.TabIndex = 6
        Me.CmdAddItem.Text = "Add Item"
        '
        'CmdDeleteItem
        '
        Me.CmdDeleteItem.UseVisualStyleBackColor = True
        Me.CmdDeleteItem.Location = New System.Drawing.Point(110, 338)
        Me.CmdDeleteItem.Name = "CmdDeleteItem"
        Me.CmdDeleteItem.Size = New System.Drawing.Size(100, 27)
        Me.CmdDeleteItem.TabIndex = 7
        Me.CmdDeleteItem.Text = "Delete Item"
        '
        'm_GetNewItemPanel
        '
        Me.m_GetNewItemPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.m_GetNewItemPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.m_TypeIDFilter, Me.m_ItemNoRadio, Me.m_DescripRadio, Me.m_VPNRadio, Me.m_AuxRadio, Me.m_WarehouseCheckBox, Me.SubInvtListDataGridView, Me.InventoryDataGridView, Me.m_AvailableTextBox, Me.m_GetNewItemPanelCmdSetItem, Me.m_GetNewItemPanelCmdApply, Me.m_GetNewItemPanelCmdCancel, Me.ItemC_altdisc4CheckBox, Me.ItemC_altdisc3CheckBox, Me.ItemC_altdisc2CheckBox, Me.ItemC_altdisc1CheckBox, Me.ItemC_altuom3TextBox, Me.ItemC_altuom2TextBox, Me.ItemC_altuom1TextBox, Me.ItemC_uomTextBox, Me.ItemC_avgboxTextBox, Me.ItemC_dtepoetaTextBox, Me.ItemC_alocTextBox, Me.ItemC_onhandTextBox, Me.ItemC_onorderTextBox, Me.ItemC_altqty2TextBox, Me.ItemC_altqty1TextBox, Me.ItemC_price5TextBox, Me.ItemC_price3TextBox, Me.ItemC_price2TextBox, Me.ItemC_price1TextBox, Me.ItemC_discontinuedCheckBox, Me.ItemC_altqty4TextBox, Me.ItemC_altqty3TextBox, Me.ItemC_altprice4TextBox, Me.ItemC_altprice3TextBox, Me.ItemC_altprice2TextBox, Me.ItemC_altprice1TextBox, Me.ItemC_price4TextBox, Me.ItemC_qty2TextBox, Me.ItemC_qty4TextBox, Me.ItemC_qty3TextBox, Me.ItemC_qty1TextBox, Me.ItemC_costTextBox, Me.ItemC_popcodeTextBox, Me.ItemC_taxableCheckBox, Me.ItemC_classTextBox, Me.ItemC_locationTextBox, Me.ItemC_costshpTextBox, Me.ItemC_altvnd3TextBox, Me.ItemC_altvnd2TextBox, Me.ItemC_altvnd1TextBox, Me.ItemC_keyidTextBox, Me.ItemC_wasteTextBox, Me.ItemC_frmtypeTextBox, Me.ItemC_disc5TextBox, Me.ItemC_disc4TextBox, Me.ItemC_disc3TextBox, Me.ItemC_disc2TextBox, Me.ItemC_disc1TextBox, Me.ItemC_qty5TextBox, Me.ItemC_mcrabbetTextBox, Me.ItemC_mcheightTextBox, Me.ItemC_mcwidthTextBox, Me.ItemC_colorTextBox, Me.ItemC_typeTextBox, Me.ItemC_iwidthTextBox, Me.ItemC_dteprcchgTextBox, Me.ItemC_altitemsTextBox, Me.ItemC_auxitemnoTextBox, Me.ItemC_vpartnoTextBox, Me.ItemC_catalogTextBox, Me.ItemC_vendnoTextBox, Me.ItemC_descripTextBox, Me.ItemC_itemnoTextBox, Me.ItemC_dteupdatedTextBox, Me.ItemC_dteaddedTextBox, Me.ItemC_warehouseTextBox, Me.ItemC_nonstockCheckBox})
        Me.m_GetNewItemPanel.Enabled = False
        Me.m_GetNewItemPanel.Location = New System.Drawing.Point(4, 370)
        Me.m_GetNewItemPanel.Name = "m_GetNewItemPanel"
        Me.m_GetNewItemPanel.Size = New System.Drawing.Size(990, 325)
        Me.m_GetNewItemPanel.TabIndex = 8
        Me.m_GetNewItemPanel.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Search:"
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(60, 5)
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(200, 21)
        Me.m_TypeIDFilter.TabIndex = 10
        '
        'm_ItemNoRadio
        '
        Me.m_ItemNoRadio.AutoSize = True
        Me.m_ItemNoRadio.UseVisualStyleBackColor = True
        Me.m_ItemNoRadio.Location = New System.Drawing.Point(270, 6)
        Me.m_ItemNoRadio.Name = "m_ItemNoRadio"
        Me.m_ItemNoRadio.Size = New System.Drawing.Size(95, 19)
        Me.m_ItemNoRadio.TabIndex = 11
        Me.m_ItemNoRadio.Text = "Item No"
        '
        'm_DescripRadio
        '
        Me.m_DescripRadio.AutoSize = True
        Me.m_DescripRadio.UseVisualStyleBackColor = True
        Me.m_DescripRadio.Location = New System.Drawing.Point(370, 6)
        Me.m_DescripRadio.Name = "m_DescripRadio"
        Me.m_DescripRadio.Size = New System.Drawing.Size(95, 19)
        Me.m_DescripRadio.TabIndex = 12
        Me.m_DescripRadio.Text = "Description"
        '
        'm_VPNRadio
        '
        Me.m_VPNRadio.AutoSize = True
        Me.m_VPNRadio.UseVisualStyleBackColor = True
        Me.m_VPNRadio.Location = New System.Drawing.Point(470, 6)
        Me.m_VPNRadio.Name = "m_VPNRadio"
        Me.m_VPNRadio.Size = New System.Drawing.Size(95, 19)
        Me.m_VPNRadio.TabIndex = 13
        Me.m_VPNRadio.Text = "Vendor Part"
        '
        'm_AuxRadio
        '
        Me.m_AuxRadio.AutoSize = True
        Me.m_AuxRadio.UseVisualStyleBackColor = True
        Me.m_AuxRadio.Location = New System.Drawing.Point(570, 6)
        Me.m_AuxRadio.Name = "m_AuxRadio"
        Me.m_AuxRadio.Size = New System.Drawing.Size(95, 19)
        Me.m_AuxRadio.TabIndex = 14
        Me.m_AuxRadio.Text = "Aux Item"
        '
        'm_WarehouseCheckBox
        '
        Me.m_WarehouseCheckBox.AutoSize = True
        Me.m_WarehouseCheckBox.UseVisualStyleBackColor = True
        Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(670, 6)
        Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
        Me.m_WarehouseCheckBox.Size = New System.Drawing.Size(110, 19)
        Me.m_WarehouseCheckBox.TabIndex = 15
        Me.m_WarehouseCheckBox.Text = "This Warehouse"
        '
        'SubInvtListDataGridView
        '
        Me.SubInvtListDataGridView.AllowUserToAddRows = False
        Me.SubInvtListDataGridView.AllowUserToDeleteRows = False
        Me.SubInvtListDataGridView.AllowUserToResizeRows = False
        Me.SubInvtListDataGridView.AutoGenerateColumns = False
        Me.SubInvtListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SubInvtListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewCheckBoxColumn2})
        Me.SubInvtListDataGridView.DataSource = Me.SubInvtListBindingSource
        Me.SubInvtListDataGridView.Location = New System.Drawing.Point(5, 32)
        Me.SubInvtListDataGridView.MultiSelect = False
        Me.SubInvtListDataGridView.Name = "SubInvtListDataGridView"
        Me.SubInvtListDataGridView.ReadOnly = True
        Me.SubInvtListDataGridView.RowHeadersWidth = 20
        Me.SubInvtListDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SubInvtListDataGridView.Size = New System.Drawing.Size(600, 160)
        Me.SubInvtListDataGridView.TabIndex = 16
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn13.HeaderText = "WH"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 35
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Key"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 60
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 90
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 180
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_vpartno"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Vendor Part"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "c_auxitemno"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Aux Item"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_location"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Loc"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 45
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_type"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 70
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 55
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_catalog"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Catalog"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 60
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "c_iwidth"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Width"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 45
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Active"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 40
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AllowUserToResizeRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn14, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.c_type, Me.c_color, Me.c_avgbox, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn35, Me.c_nonstock, Me.DataGridViewTextBoxColumn29})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(5, 198)
        Me.InventoryDataGridView.MultiSelect = False
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 20
        Me.InventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InventoryDataGridView.Size = New System.Drawing.Size(600, 120)
        Me.InventoryDataGridView.TabIndex = 17
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn47.HeaderText = "WH"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 35
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 90
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "c_taxable"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Tax"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Width = 35
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 180
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_onhand"
        Me.DataGridViewTextBoxColumn24.HeaderText = "OnHand"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 60
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_aloc"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Allocated"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 60
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_onorder"
        Me.DataGridViewTextBoxColumn26.HeaderText = "OnOrder"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 60
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_price1"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 60
        '
        'c_type
        '
        Me.c_type.DataPropertyName = "c_type"
        Me.c_type.HeaderText = "Type"
        Me.c_type.Name = "c_type"
        Me.c_type.ReadOnly = True
        Me.c_type.Width = 70
        '
        'c_color
        '
        Me.c_color.DataPropertyName = "c_color"
        Me.c_color.HeaderText = "Color"
        Me.c_color.Name = "c_color"
        Me.c_color.ReadOnly = True
        Me.c_color.Width = 60
        '
        'c_avgbox
        '
        Me.c_avgbox.DataPropertyName = "c_avgbox"
        Me.c_avgbox.HeaderText = "Avg Box"
        Me.c_avgbox.Name = "c_avgbox"
        Me.c_avgbox.ReadOnly = True
        Me.c_avgbox.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn28.HeaderText = "UOM"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 45
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_location"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Loc"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 45
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_cost"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 60
        '
        'c_nonstock
        '
        Me.c_nonstock.DataPropertyName = "c_nonstock"
        Me.c_nonstock.HeaderText = "NonStock"
        Me.c_nonstock.Name = "c_nonstock"
        Me.c_nonstock.ReadOnly = True
        Me.c_nonstock.Width = 45
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Key"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 60
        '
        'm_AvailableTextBox
        '
        Me.m_AvailableTextBox.ReadOnly = True
        Me.m_AvailableTextBox.TabStop = False
        Me.m_AvailableTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_AvailableTextBox.Location = New System.Drawing.Point(615, 5)
        Me.m_AvailableTextBox.Name = "m_AvailableTextBox"
        Me.m_AvailableTextBox.Size = New System.Drawing.Size(90, 21)
        Me.m_AvailableTextBox.TabIndex = 18
        '
        'm_GetNewItemPanelCmdSetItem
        '
        Me.m_GetNewItemPanelCmdSetItem.UseVisualStyleBackColor = True
        Me.m_GetNewItemPanelCmdSetItem.Location = New System.Drawing.Point(710, 3)
        Me.m_GetNewItemPanelCmdSetItem.Name = "m_GetNewItemPanelCmdSetItem"
        Me.m_GetNewItemPanelCmdSetItem.Size = New System.Drawing.Size(85, 25)
        Me.m_GetNewItemPanelCmdSetItem.TabIndex = 19
        Me.m_GetNewItemPanelCmdSetItem.Text = "Set Item"
        '
        'm_GetNewItemPanelCmdApply
        '
        Me.m_GetNewItemPanelCmdApply.UseVisualStyleBackColor = True
        Me.m_GetNewItemPanelCmdApply.Location = New System.Drawing.Point(800, 3)
        Me.m_GetNewItemPanelCmdApply.Name = "m_GetNewItemPanelCmdApply"
        Me.m_GetNewItemPanelCmdApply.Size = New System.Drawing.Size(85, 25)
        Me.m_GetNewItemPanelCmdApply.TabIndex = 20
        Me.m_GetNewItemPanelCmdApply.Text = "Apply"
        '
        'm_GetNewItemPanelCmdCancel
        '
        Me.m_GetNewItemPanelCmdCancel.UseVisualStyleBackColor = True
        Me.m_GetNewItemPanelCmdCancel.Location = New System.Drawing.Point(890, 3)
        Me.m_GetNewItemPanelCmdCancel.Name = "m_GetNewItemPanelCmdCancel"
        Me.m_GetNewItemPanelCmdCancel.Size = New System.Drawing.Size(85, 25)
        Me.m_GetNewItemPanelCmdCancel.TabIndex = 21
        Me.m_GetNewItemPanelCmdCancel.Text = "Cancel"
        '
        'ItemC_altdisc4CheckBox
        '
        Me.ItemC_altdisc4CheckBox.AutoSize = True
        Me.ItemC_altdisc4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc4CheckBox.UseVisualStyleBackColor = True
        Me.ItemC_altdisc4CheckBox.Location = New System.Drawing.Point(615, 34)
        Me.ItemC_altdisc4CheckBox.Name = "ItemC_altdisc4CheckBox"
        Me.ItemC_altdisc4CheckBox.Size = New System.Drawing.Size(70, 19)
        Me.ItemC_altdisc4CheckBox.TabIndex = 22
        Me.ItemC_altdisc4CheckBox.Text = "altdisc4"
        '
        'ItemC_altdisc3CheckBox
        '
        Me.ItemC_altdisc3CheckBox.AutoSize = True
        Me.ItemC_altdisc3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc3CheckBox.UseVisualStyleBackColor = True
        Me.ItemC_altdisc3CheckBox.Location = New System.Drawing.Point(689, 34)
        Me.ItemC_altdisc3CheckBox.Name = "ItemC_altdisc3CheckBox"
        Me.ItemC_altdisc3CheckBox.Size = New System.Drawing.Size(70, 19)
        Me.ItemC_altdisc3CheckBox.TabIndex = 23
        Me.ItemC_altdisc3CheckBox.Text = "altdisc3"
        '
        'ItemC_altdisc2CheckBox
        '
        Me.ItemC_altdisc2CheckBox.AutoSize = True
        Me.ItemC_altdisc2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc2CheckBox.UseVisualStyleBackColor = True
        Me.ItemC_altdisc2CheckBox.Location = New System.Drawing.Point(763, 34)
        Me.ItemC_altdisc2CheckBox.Name = "ItemC_altdisc2CheckBox"
        Me.ItemC_altdisc2CheckBox.Size = New System.Drawing.Size(70, 19)
        Me.ItemC_altdisc2CheckBox.TabIndex = 24
        Me.ItemC_altdisc2CheckBox.Text = "altdisc2"
        '
        'ItemC_altdisc1CheckBox
        '
        Me.ItemC_altdisc1CheckBox.AutoSize = True
        Me.ItemC_altdisc1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc1CheckBox.UseVisualStyleBackColor = True
        Me.ItemC_altdisc1CheckBox.Location = New System.Drawing.Point(837, 34)
        Me.ItemC_altdisc1CheckBox.Name = "ItemC_altdisc1CheckBox"
        Me.ItemC_altdisc1CheckBox.Size = New System.Drawing.Size(70, 19)
        Me.ItemC_altdisc1CheckBox.TabIndex = 25
        Me.ItemC_altdisc1CheckBox.Text = "altdisc1"
        '
        'ItemC_altuom3TextBox
        '
        Me.ItemC_altuom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom3TextBox.Location = New System.Drawing.Point(911, 34)
        Me.ItemC_altuom3TextBox.Name = "ItemC_altuom3TextBox"
        Me.ItemC_altuom3TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altuom3TextBox.TabIndex = 26
        '
        'ItemC_altuom2TextBox
        '
        Me.ItemC_altuom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom2TextBox.Location = New System.Drawing.Point(615, 56)
        Me.ItemC_altuom2TextBox.Name = "ItemC_altuom2TextBox"
        Me.ItemC_altuom2TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altuom2TextBox.TabIndex = 27
        '
        'ItemC_altuom1TextBox
        '
        Me.ItemC_altuom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom1TextBox.Location = New System.Drawing.Point(689, 56)
        Me.ItemC_altuom1TextBox.Name = "ItemC_altuom1TextBox"
        Me.ItemC_altuom1TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altuom1TextBox.TabIndex = 28
        '
        'ItemC_uomTextBox
        '
        Me.ItemC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_uomTextBox.Location = New System.Drawing.Point(763, 56)
        Me.ItemC_uomTextBox.Name = "ItemC_uomTextBox"
        Me.ItemC_uomTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_uomTextBox.TabIndex = 29
        '
        'ItemC_avgboxTextBox
        '
        Me.ItemC_avgboxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_avgbox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_avgboxTextBox.Location = New System.Drawing.Point(837, 56)
        Me.ItemC_avgboxTextBox.Name = "ItemC_avgboxTextBox"
        Me.ItemC_avgboxTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_avgboxTextBox.TabIndex = 30
        '
        'ItemC_dtepoetaTextBox
        '
        Me.ItemC_dtepoetaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtepoeta", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dtepoetaTextBox.Location = New System.Drawing.Point(911, 56)
        Me.ItemC_dtepoetaTextBox.Name = "ItemC_dtepoetaTextBox"
        Me.ItemC_dtepoetaTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_dtepoetaTextBox.TabIndex = 31
        '
        'ItemC_alocTextBox
        '
        Me.ItemC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_alocTextBox.Location = New System.Drawing.Point(615, 78)
        Me.ItemC_alocTextBox.Name = "ItemC_alocTextBox"
        Me.ItemC_alocTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_alocTextBox.TabIndex = 32
        '
        'ItemC_onhandTextBox
        '
        Me.ItemC_onhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_onhandTextBox.Location = New System.Drawing.Point(689, 78)
        Me.ItemC_onhandTextBox.Name = "ItemC_onhandTextBox"
        Me.ItemC_onhandTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_onhandTextBox.TabIndex = 33
        '
        'ItemC_onorderTextBox
        '
        Me.ItemC_onorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_onorderTextBox.Location = New System.Drawing.Point(763, 78)
        Me.ItemC_onorderTextBox.Name = "ItemC_onorderTextBox"
        Me.ItemC_onorderTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_onorderTextBox.TabIndex = 34
        '
        'ItemC_altqty2TextBox
        '
        Me.ItemC_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty2TextBox.Location = New System.Drawing.Point(837, 78)
        Me.ItemC_altqty2TextBox.Name = "ItemC_altqty2TextBox"
        Me.ItemC_altqty2TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altqty2TextBox.TabIndex = 35
        '
        'ItemC_altqty1TextBox
        '
        Me.ItemC_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty1TextBox.Location = New System.Drawing.Point(911, 78)
        Me.ItemC_altqty1TextBox.Name = "ItemC_altqty1TextBox"
        Me.ItemC_altqty1TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altqty1TextBox.TabIndex = 36
        '
        'ItemC_price5TextBox
        '
        Me.ItemC_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_price5TextBox.Location = New System.Drawing.Point(615, 100)
        Me.ItemC_price5TextBox.Name = "ItemC_price5TextBox"
        Me.ItemC_price5TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_price5TextBox.TabIndex = 37
        '
        'ItemC_price3TextBox
        '
        Me.ItemC_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_price3TextBox.Location = New System.Drawing.Point(689, 100)
        Me.ItemC_price3TextBox.Name = "ItemC_price3TextBox"
        Me.ItemC_price3TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_price3TextBox.TabIndex = 38
        '
        'ItemC_price2TextBox
        '
        Me.ItemC_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_price2TextBox.Location = New System.Drawing.Point(763, 100)
        Me.ItemC_price2TextBox.Name = "ItemC_price2TextBox"
        Me.ItemC_price2TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_price2TextBox.TabIndex = 39
        '
        'ItemC_price1TextBox
        '
        Me.ItemC_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_price1TextBox.Location = New System.Drawing.Point(837, 100)
        Me.ItemC_price1TextBox.Name = "ItemC_price1TextBox"
        Me.ItemC_price1TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_price1TextBox.TabIndex = 40
        '
        'ItemC_discontinuedCheckBox
        '
        Me.ItemC_discontinuedCheckBox.AutoSize = True
        Me.ItemC_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_discontinued", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_discontinuedCheckBox.UseVisualStyleBackColor = True
        Me.ItemC_discontinuedCheckBox.Location = New System.Drawing.Point(911, 100)
        Me.ItemC_discontinuedCheckBox.Name = "ItemC_discontinuedCheckBox"
        Me.ItemC_discontinuedCheckBox.Size = New System.Drawing.Size(70, 19)
        Me.ItemC_discontinuedCheckBox.TabIndex = 41
        Me.ItemC_discontinuedCheckBox.Text = "discontinued"
        '
        'ItemC_altqty4TextBox
        '
        Me.ItemC_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty4TextBox.Location = New System.Drawing.Point(615, 122)
        Me.ItemC_altqty4TextBox.Name = "ItemC_altqty4TextBox"
        Me.ItemC_altqty4TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altqty4TextBox.TabIndex = 42
        '
        'ItemC_altqty3TextBox
        '
        Me.ItemC_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty3TextBox.Location = New System.Drawing.Point(689, 122)
        Me.ItemC_altqty3TextBox.Name = "ItemC_altqty3TextBox"
        Me.ItemC_altqty3TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altqty3TextBox.TabIndex = 43
        '
        'ItemC_altprice4TextBox
        '
        Me.ItemC_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altprice4TextBox.Location = New System.Drawing.Point(763, 122)
        Me.ItemC_altprice4TextBox.Name = "ItemC_altprice4TextBox"
        Me.ItemC_altprice4TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altprice4TextBox.TabIndex = 44
        '
        'ItemC_altprice3TextBox
        '
        Me.ItemC_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altprice3TextBox.Location = New System.Drawing.Point(837, 122)
        Me.ItemC_altprice3TextBox.Name = "ItemC_altprice3TextBox"
        Me.ItemC_altprice3TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altprice3TextBox.TabIndex = 45
        '
        'ItemC_altprice2TextBox
        '
        Me.ItemC_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altprice2TextBox.Location = New System.Drawing.Point(911, 122)
        Me.ItemC_altprice2TextBox.Name = "ItemC_altprice2TextBox"
        Me.ItemC_altprice2TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altprice2TextBox.TabIndex = 46
        '
        'ItemC_altprice1TextBox
        '
        Me.ItemC_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altprice1TextBox.Location = New System.Drawing.Point(615, 144)
        Me.ItemC_altprice1TextBox.Name = "ItemC_altprice1TextBox"
        Me.ItemC_altprice1TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altprice1TextBox.TabIndex = 47
        '
        'ItemC_price4TextBox
        '
        Me.ItemC_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_price4TextBox.Location = New System.Drawing.Point(689, 144)
        Me.ItemC_price4TextBox.Name = "ItemC_price4TextBox"
        Me.ItemC_price4TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_price4TextBox.TabIndex = 48
        '
        'ItemC_qty2TextBox
        '
        Me.ItemC_qty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty2TextBox.Location = New System.Drawing.Point(763, 144)
        Me.ItemC_qty2TextBox.Name = "ItemC_qty2TextBox"
        Me.ItemC_qty2TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_qty2TextBox.TabIndex = 49
        '
        'ItemC_qty4TextBox
        '
        Me.ItemC_qty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty4TextBox.Location = New System.Drawing.Point(837, 144)
        Me.ItemC_qty4TextBox.Name = "ItemC_qty4TextBox"
        Me.ItemC_qty4TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_qty4TextBox.TabIndex = 50
        '
        'ItemC_qty3TextBox
        '
        Me.ItemC_qty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty3TextBox.Location = New System.Drawing.Point(911, 144)
        Me.ItemC_qty3TextBox.Name = "ItemC_qty3TextBox"
        Me.ItemC_qty3TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_qty3TextBox.TabIndex = 51
        '
        'ItemC_qty1TextBox
        '
        Me.ItemC_qty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty1TextBox.Location = New System.Drawing.Point(615, 166)
        Me.ItemC_qty1TextBox.Name = "ItemC_qty1TextBox"
        Me.ItemC_qty1TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_qty1TextBox.TabIndex = 52
        '
        'ItemC_costTextBox
        '
        Me.ItemC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_costTextBox.Location = New System.Drawing.Point(689, 166)
        Me.ItemC_costTextBox.Name = "ItemC_costTextBox"
        Me.ItemC_costTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_costTextBox.TabIndex = 53
        '
        'ItemC_popcodeTextBox
        '
        Me.ItemC_popcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_popcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_popcodeTextBox.Location = New System.Drawing.Point(763, 166)
        Me.ItemC_popcodeTextBox.Name = "ItemC_popcodeTextBox"
        Me.ItemC_popcodeTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_popcodeTextBox.TabIndex = 54
        '
        'ItemC_taxableCheckBox
        '
        Me.ItemC_taxableCheckBox.AutoSize = True
        Me.ItemC_taxableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_taxableCheckBox.UseVisualStyleBackColor = True
        Me.ItemC_taxableCheckBox.Location = New System.Drawing.Point(837, 166)
        Me.ItemC_taxableCheckBox.Name = "ItemC_taxableCheckBox"
        Me.ItemC_taxableCheckBox.Size = New System.Drawing.Size(70, 19)
        Me.ItemC_taxableCheckBox.TabIndex = 55
        Me.ItemC_taxableCheckBox.Text = "taxable"
        '
        'ItemC_classTextBox
        '
        Me.ItemC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_classTextBox.Location = New System.Drawing.Point(911, 166)
        Me.ItemC_classTextBox.Name = "ItemC_classTextBox"
        Me.ItemC_classTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_classTextBox.TabIndex = 56
        '
        'ItemC_locationTextBox
        '
        Me.ItemC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_locationTextBox.Location = New System.Drawing.Point(615, 188)
        Me.ItemC_locationTextBox.Name = "ItemC_locationTextBox"
        Me.ItemC_locationTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_locationTextBox.TabIndex = 57
        '
        'ItemC_costshpTextBox
        '
        Me.ItemC_costshpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_costshp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_costshpTextBox.Location = New System.Drawing.Point(689, 188)
        Me.ItemC_costshpTextBox.Name = "ItemC_costshpTextBox"
        Me.ItemC_costshpTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_costshpTextBox.TabIndex = 58
        '
        'ItemC_altvnd3TextBox
        '
        Me.ItemC_altvnd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altvnd3TextBox.Location = New System.Drawing.Point(763, 188)
        Me.ItemC_altvnd3TextBox.Name = "ItemC_altvnd3TextBox"
        Me.ItemC_altvnd3TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altvnd3TextBox.TabIndex = 59
        '
        'ItemC_altvnd2TextBox
        '
        Me.ItemC_altvnd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altvnd2TextBox.Location = New System.Drawing.Point(837, 188)
        Me.ItemC_altvnd2TextBox.Name = "ItemC_altvnd2TextBox"
        Me.ItemC_altvnd2TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altvnd2TextBox.TabIndex = 60
        '
        'ItemC_altvnd1TextBox
        '
        Me.ItemC_altvnd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altvnd1TextBox.Location = New System.Drawing.Point(911, 188)
        Me.ItemC_altvnd1TextBox.Name = "ItemC_altvnd1TextBox"
        Me.ItemC_altvnd1TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altvnd1TextBox.TabIndex = 61
        '
        'ItemC_keyidTextBox
        '
        Me.ItemC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_keyidTextBox.Location = New System.Drawing.Point(615, 210)
        Me.ItemC_keyidTextBox.Name = "ItemC_keyidTextBox"
        Me.ItemC_keyidTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_keyidTextBox.TabIndex = 62
        '
        'ItemC_wasteTextBox
        '
        Me.ItemC_wasteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_waste", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_wasteTextBox.Location = New System.Drawing.Point(689, 210)
        Me.ItemC_wasteTextBox.Name = "ItemC_wasteTextBox"
        Me.ItemC_wasteTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_wasteTextBox.TabIndex = 63
        '
        'ItemC_frmtypeTextBox
        '
        Me.ItemC_frmtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_frmtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_frmtypeTextBox.Location = New System.Drawing.Point(763, 210)
        Me.ItemC_frmtypeTextBox.Name = "ItemC_frmtypeTextBox"
        Me.ItemC_frmtypeTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_frmtypeTextBox.TabIndex = 64
        '
        'ItemC_disc5TextBox
        '
        Me.ItemC_disc5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc5TextBox.Location = New System.Drawing.Point(837, 210)
        Me.ItemC_disc5TextBox.Name = "ItemC_disc5TextBox"
        Me.ItemC_disc5TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_disc5TextBox.TabIndex = 65
        '
        'ItemC_disc4TextBox
        '
        Me.ItemC_disc4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc4TextBox.Location = New System.Drawing.Point(911, 210)
        Me.ItemC_disc4TextBox.Name = "ItemC_disc4TextBox"
        Me.ItemC_disc4TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_disc4TextBox.TabIndex = 66
        '
        'ItemC_disc3TextBox
        '
        Me.ItemC_disc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc3TextBox.Location = New System.Drawing.Point(615, 232)
        Me.ItemC_disc3TextBox.Name = "ItemC_disc3TextBox"
        Me.ItemC_disc3TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_disc3TextBox.TabIndex = 67
        '
        'ItemC_disc2TextBox
        '
        Me.ItemC_disc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc2TextBox.Location = New System.Drawing.Point(689, 232)
        Me.ItemC_disc2TextBox.Name = "ItemC_disc2TextBox"
        Me.ItemC_disc2TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_disc2TextBox.TabIndex = 68
        '
        'ItemC_disc1TextBox
        '
        Me.ItemC_disc1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc1TextBox.Location = New System.Drawing.Point(763, 232)
        Me.ItemC_disc1TextBox.Name = "ItemC_disc1TextBox"
        Me.ItemC_disc1TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_disc1TextBox.TabIndex = 69
        '
        'ItemC_qty5TextBox
        '
        Me.ItemC_qty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty5TextBox.Location = New System.Drawing.Point(837, 232)
        Me.ItemC_qty5TextBox.Name = "ItemC_qty5TextBox"
        Me.ItemC_qty5TextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_qty5TextBox.TabIndex = 70
        '
        'ItemC_mcrabbetTextBox
        '
        Me.ItemC_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcrabbet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcrabbetTextBox.Location = New System.Drawing.Point(911, 232)
        Me.ItemC_mcrabbetTextBox.Name = "ItemC_mcrabbetTextBox"
        Me.ItemC_mcrabbetTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_mcrabbetTextBox.TabIndex = 71
        '
        'ItemC_mcheightTextBox
        '
        Me.ItemC_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcheight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcheightTextBox.Location = New System.Drawing.Point(615, 254)
        Me.ItemC_mcheightTextBox.Name = "ItemC_mcheightTextBox"
        Me.ItemC_mcheightTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_mcheightTextBox.TabIndex = 72
        '
        'ItemC_mcwidthTextBox
        '
        Me.ItemC_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcwidthTextBox.Location = New System.Drawing.Point(689, 254)
        Me.ItemC_mcwidthTextBox.Name = "ItemC_mcwidthTextBox"
        Me.ItemC_mcwidthTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_mcwidthTextBox.TabIndex = 73
        '
        'ItemC_colorTextBox
        '
        Me.ItemC_colorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_colorTextBox.Location = New System.Drawing.Point(763, 254)
        Me.ItemC_colorTextBox.Name = "ItemC_colorTextBox"
        Me.ItemC_colorTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_colorTextBox.TabIndex = 74
        '
        'ItemC_typeTextBox
        '
        Me.ItemC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_typeTextBox.Location = New System.Drawing.Point(837, 254)
        Me.ItemC_typeTextBox.Name = "ItemC_typeTextBox"
        Me.ItemC_typeTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_typeTextBox.TabIndex = 75
        '
        'ItemC_iwidthTextBox
        '
        Me.ItemC_iwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_iwidthTextBox.Location = New System.Drawing.Point(911, 254)
        Me.ItemC_iwidthTextBox.Name = "ItemC_iwidthTextBox"
        Me.ItemC_iwidthTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_iwidthTextBox.TabIndex = 76
        '
        'ItemC_dteprcchgTextBox
        '
        Me.ItemC_dteprcchgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteprcchg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dteprcchgTextBox.Location = New System.Drawing.Point(615, 276)
        Me.ItemC_dteprcchgTextBox.Name = "ItemC_dteprcchgTextBox"
        Me.ItemC_dteprcchgTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_dteprcchgTextBox.TabIndex = 77
        '
        'ItemC_altitemsTextBox
        '
        Me.ItemC_altitemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altitems", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altitemsTextBox.Location = New System.Drawing.Point(689, 276)
        Me.ItemC_altitemsTextBox.Name = "ItemC_altitemsTextBox"
        Me.ItemC_altitemsTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_altitemsTextBox.TabIndex = 78
        '
        'ItemC_auxitemnoTextBox
        '
        Me.ItemC_auxitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_auxitemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_auxitemnoTextBox.Location = New System.Drawing.Point(763, 276)
        Me.ItemC_auxitemnoTextBox.Name = "ItemC_auxitemnoTextBox"
        Me.ItemC_auxitemnoTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_auxitemnoTextBox.TabIndex = 79
        '
        'ItemC_vpartnoTextBox
        '
        Me.ItemC_vpartnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vpartno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_vpartnoTextBox.Location = New System.Drawing.Point(837, 276)
        Me.ItemC_vpartnoTextBox.Name = "ItemC_vpartnoTextBox"
        Me.ItemC_vpartnoTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_vpartnoTextBox.TabIndex = 80
        '
        'ItemC_catalogTextBox
        '
        Me.ItemC_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_catalogTextBox.Location = New System.Drawing.Point(911, 276)
        Me.ItemC_catalogTextBox.Name = "ItemC_catalogTextBox"
        Me.ItemC_catalogTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_catalogTextBox.TabIndex = 81
        '
        'ItemC_vendnoTextBox
        '
        Me.ItemC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_vendnoTextBox.Location = New System.Drawing.Point(615, 298)
        Me.ItemC_vendnoTextBox.Name = "ItemC_vendnoTextBox"
        Me.ItemC_vendnoTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_vendnoTextBox.TabIndex = 82
        '
        'ItemC_descripTextBox
        '
        Me.ItemC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_descripTextBox.Location = New System.Drawing.Point(689, 298)
        Me.ItemC_descripTextBox.Name = "ItemC_descripTextBox"
        Me.ItemC_descripTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_descripTextBox.TabIndex = 83
        '
        'ItemC_itemnoTextBox
        '
        Me.ItemC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_itemnoTextBox.Location = New System.Drawing.Point(763, 298)
        Me.ItemC_itemnoTextBox.Name = "ItemC_itemnoTextBox"
        Me.ItemC_itemnoTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_itemnoTextBox.TabIndex = 84
        '
        'ItemC_dteupdatedTextBox
        '
        Me.ItemC_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dteupdatedTextBox.Location = New System.Drawing.Point(837, 298)
        Me.ItemC_dteupdatedTextBox.Name = "ItemC_dteupdatedTextBox"
        Me.ItemC_dteupdatedTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_dteupdatedTextBox.TabIndex = 85
        '
        'ItemC_dteaddedTextBox
        '
        Me.ItemC_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dteaddedTextBox.Location = New System.Drawing.Point(911, 298)
        Me.ItemC_dteaddedTextBox.Name = "ItemC_dteaddedTextBox"
        Me.ItemC_dteaddedTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_dteaddedTextBox.TabIndex = 86
        '
        'ItemC_warehouseTextBox
        '
        Me.ItemC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_warehouseTextBox.Location = New System.Drawing.Point(615, 320)
        Me.ItemC_warehouseTextBox.Name = "ItemC_warehouseTextBox"
        Me.ItemC_warehouseTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_warehouseTextBox.TabIndex = 87
        '
        'ItemC_nonstockCheckBox
        '
        Me.ItemC_nonstockCheckBox.AutoSize = True
        Me.ItemC_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_nonstock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_nonstockCheckBox.UseVisualStyleBackColor = True
        Me.ItemC_nonstockCheckBox.Location = New System.Drawing.Point(689, 320)
        Me.ItemC_nonstockCheckBox.Name = "ItemC_nonstockCheckBox"
        Me.ItemC_nonstockCheckBox.Size = New System.Drawing.Size(70, 19)
        Me.ItemC_nonstockCheckBox.TabIndex = 88
        Me.ItemC_nonstockCheckBox.Text = "nonstock"
        '
        'DetailC_keyidTextBox
        '
        Me.DetailC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_keyidTextBox.Location = New System.Drawing.Point(4, 372)
        Me.DetailC_keyidTextBox.Name = "DetailC_keyidTextBox"
        Me.DetailC_keyidTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_keyidTextBox.TabIndex = 89
        '
        'DetailC_invtkeyidTextBox
        '
        Me.DetailC_invtkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_invtkeyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_invtkeyidTextBox.Location = New System.Drawing.Point(80, 372)
        Me.DetailC_invtkeyidTextBox.Name = "DetailC_invtkeyidTextBox"
        Me.DetailC_invtkeyidTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_invtkeyidTextBox.TabIndex = 90
        '
        'DetailC_invnoTextBox
        '
        Me.DetailC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_invnoTextBox.Location = New System.Drawing.Point(156, 372)
        Me.DetailC_invnoTextBox.Name = "DetailC_invnoTextBox"
        Me.DetailC_invnoTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_invnoTextBox.TabIndex = 91
        '
        'DetailC_dteshipTextBox
        '
        Me.DetailC_dteshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_dteship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_dteshipTextBox.Location = New System.Drawing.Point(232, 372)
        Me.DetailC_dteshipTextBox.Name = "DetailC_dteshipTextBox"
        Me.DetailC_dteshipTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_dteshipTextBox.TabIndex = 92
        '
        'DetailC_aloc3TextBox
        '
        Me.DetailC_aloc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aloc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aloc3TextBox.Location = New System.Drawing.Point(308, 372)
        Me.DetailC_aloc3TextBox.Name = "DetailC_aloc3TextBox"
        Me.DetailC_aloc3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aloc3TextBox.TabIndex = 93
        '
        'DetailC_costTextBox
        '
        Me.DetailC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_costTextBox.Location = New System.Drawing.Point(384, 372)
        Me.DetailC_costTextBox.Name = "DetailC_costTextBox"
        Me.DetailC_costTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_costTextBox.TabIndex = 94
        '
        'DetailC_taxableTextBox
        '
        Me.DetailC_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_taxableTextBox.Location = New System.Drawing.Point(460, 372)
        Me.DetailC_taxableTextBox.Name = "DetailC_taxableTextBox"
        Me.DetailC_taxableTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_taxableTextBox.TabIndex = 95
        '
        'DetailC_statcodeTextBox
        '
        Me.DetailC_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_statcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_statcodeTextBox.Location = New System.Drawing.Point(536, 372)
        Me.DetailC_statcodeTextBox.Name = "DetailC_statcodeTextBox"
        Me.DetailC_statcodeTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_statcodeTextBox.TabIndex = 96
        '
        'DetailC_warehouseTextBox
        '
        Me.DetailC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_warehouseTextBox.Location = New System.Drawing.Point(612, 372)
        Me.DetailC_warehouseTextBox.Name = "DetailC_warehouseTextBox"
        Me.DetailC_warehouseTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_warehouseTextBox.TabIndex = 97
        '
        'DetailC_itemnoTextBox
        '
        Me.DetailC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_itemnoTextBox.Location = New System.Drawing.Point(688, 372)
        Me.DetailC_itemnoTextBox.Name = "DetailC_itemnoTextBox"
        Me.DetailC_itemnoTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_itemnoTextBox.TabIndex = 98
        '
        'DetailC_descripTextBox
        '
        Me.DetailC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_descripTextBox.Location = New System.Drawing.Point(764, 372)
        Me.DetailC_descripTextBox.Name = "DetailC_descripTextBox"
        Me.DetailC_descripTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_descripTextBox.TabIndex = 99
        '
        'DetailC_qtyordTextBox
        '
        Me.DetailC_qtyordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_qtyord", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_qtyordTextBox.Location = New System.Drawing.Point(840, 372)
        Me.DetailC_qtyordTextBox.Name = "DetailC_qtyordTextBox"
        Me.DetailC_qtyordTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_qtyordTextBox.TabIndex = 100
        '
        'DetailC_chopsizeTextBox
        '
        Me.DetailC_chopsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_chopsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_chopsizeTextBox.Location = New System.Drawing.Point(916, 372)
        Me.DetailC_chopsizeTextBox.Name = "DetailC_chopsizeTextBox"
        Me.DetailC_chopsizeTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_chopsizeTextBox.TabIndex = 101
        '
        'DetailC_footage2TextBox
        '
        Me.DetailC_footage2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_footage2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_footage2TextBox.Location = New System.Drawing.Point(4, 396)
        Me.DetailC_footage2TextBox.Name = "DetailC_footage2TextBox"
        Me.DetailC_footage2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_footage2TextBox.TabIndex = 102
        '
        'DetailC_uomTextBox
        '
        Me.DetailC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_uomTextBox.Location = New System.Drawing.Point(80, 396)
        Me.DetailC_uomTextBox.Name = "DetailC_uomTextBox"
        Me.DetailC_uomTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_uomTextBox.TabIndex = 103
        '
        'DetailC_classTextBox
        '
        Me.DetailC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_classTextBox.Location = New System.Drawing.Point(156, 396)
        Me.DetailC_classTextBox.Name = "DetailC_classTextBox"
        Me.DetailC_classTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_classTextBox.TabIndex = 104
        '
        'DetailC_typeTextBox
        '
        Me.DetailC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typeTextBox.Location = New System.Drawing.Point(232, 396)
        Me.DetailC_typeTextBox.Name = "DetailC_typeTextBox"
        Me.DetailC_typeTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_typeTextBox.TabIndex = 105
        '
        'DetailC_typesaleTextBox
        '
        Me.DetailC_typesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_typesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typesaleTextBox.Location = New System.Drawing.Point(308, 396)
        Me.DetailC_typesaleTextBox.Name = "DetailC_typesaleTextBox"
        Me.DetailC_typesaleTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_typesaleTextBox.TabIndex = 106
        '
        'DetailC_comt1TextBox
        '
        Me.DetailC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt1TextBox.Location = New System.Drawing.Point(384, 396)
        Me.DetailC_comt1TextBox.Name = "DetailC_comt1TextBox"
        Me.DetailC_comt1TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_comt1TextBox.TabIndex = 107
        '
        'DetailC_shipfromTextBox
        '
        Me.DetailC_shipfromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_shipfrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_shipfromTextBox.Location = New System.Drawing.Point(460, 396)
        Me.DetailC_shipfromTextBox.Name = "DetailC_shipfromTextBox"
        Me.DetailC_shipfromTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_shipfromTextBox.TabIndex = 108
        '
        'DetailC_qtyshipTextBox
        '
        Me.DetailC_qtyshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_qtyship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_qtyshipTextBox.Location = New System.Drawing.Point(536, 396)
        Me.DetailC_qtyshipTextBox.Name = "DetailC_qtyshipTextBox"
        Me.DetailC_qtyshipTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_qtyshipTextBox.TabIndex = 109
        '
        'DetailC_qtybackTextBox
        '
        Me.DetailC_qtybackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_qtyback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_qtybackTextBox.Location = New System.Drawing.Point(612, 396)
        Me.DetailC_qtybackTextBox.Name = "DetailC_qtybackTextBox"
        Me.DetailC_qtybackTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_qtybackTextBox.TabIndex = 110
        '
        'DetailC_discid6TextBox
        '
        Me.DetailC_discid6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_discid6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid6TextBox.Location = New System.Drawing.Point(688, 396)
        Me.DetailC_discid6TextBox.Name = "DetailC_discid6TextBox"
        Me.DetailC_discid6TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discid6TextBox.TabIndex = 111
        '
        'DetailC_aloc2TextBox
        '
        Me.DetailC_aloc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aloc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aloc2TextBox.Location = New System.Drawing.Point(764, 396)
        Me.DetailC_aloc2TextBox.Name = "DetailC_aloc2TextBox"
        Me.DetailC_aloc2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aloc2TextBox.TabIndex = 112
        '
        'DetailC_spare4TextBox
        '
        Me.DetailC_spare4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_spare4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare4TextBox.Location = New System.Drawing.Point(840, 396)
        Me.DetailC_spare4TextBox.Name = "DetailC_spare4TextBox"
        Me.DetailC_spare4TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_spare4TextBox.TabIndex = 113
        '
        'DetailC_spare3TextBox
        '
        Me.DetailC_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_spare3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare3TextBox.Location = New System.Drawing.Point(916, 396)
        Me.DetailC_spare3TextBox.Name = "DetailC_spare3TextBox"
        Me.DetailC_spare3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_spare3TextBox.TabIndex = 114
        '
        'DetailC_spare2CheckBox
        '
        Me.DetailC_spare2CheckBox.AutoSize = True
        Me.DetailC_spare2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_spare2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_spare2CheckBox.UseVisualStyleBackColor = True
        Me.DetailC_spare2CheckBox.Location = New System.Drawing.Point(4, 420)
        Me.DetailC_spare2CheckBox.Name = "DetailC_spare2CheckBox"
        Me.DetailC_spare2CheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_spare2CheckBox.TabIndex = 115
        Me.DetailC_spare2CheckBox.Text = "spare2"
        '
        'DetailC_spare1TextBox
        '
        Me.DetailC_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_spare1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare1TextBox.Location = New System.Drawing.Point(80, 420)
        Me.DetailC_spare1TextBox.Name = "DetailC_spare1TextBox"
        Me.DetailC_spare1TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_spare1TextBox.TabIndex = 116
        '
        'DetailC_done2CheckBox
        '
        Me.DetailC_done2CheckBox.AutoSize = True
        Me.DetailC_done2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_done2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_done2CheckBox.UseVisualStyleBackColor = True
        Me.DetailC_done2CheckBox.Location = New System.Drawing.Point(156, 420)
        Me.DetailC_done2CheckBox.Name = "DetailC_done2CheckBox"
        Me.DetailC_done2CheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_done2CheckBox.TabIndex = 117
        Me.DetailC_done2CheckBox.Text = "done2"
        '
        'DetailC_discid5CheckBox
        '
        Me.DetailC_discid5CheckBox.AutoSize = True
        Me.DetailC_discid5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_discid5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_discid5CheckBox.UseVisualStyleBackColor = True
        Me.DetailC_discid5CheckBox.Location = New System.Drawing.Point(232, 420)
        Me.DetailC_discid5CheckBox.Name = "DetailC_discid5CheckBox"
        Me.DetailC_discid5CheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_discid5CheckBox.TabIndex = 118
        Me.DetailC_discid5CheckBox.Text = "discid5"
        '
        'DetailC_altidTextBox
        '
        Me.DetailC_altidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_altid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_altidTextBox.Location = New System.Drawing.Point(308, 420)
        Me.DetailC_altidTextBox.Name = "DetailC_altidTextBox"
        Me.DetailC_altidTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_altidTextBox.TabIndex = 119
        '
        'DetailC_addonTextBox
        '
        Me.DetailC_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_addon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_addonTextBox.Location = New System.Drawing.Point(384, 420)
        Me.DetailC_addonTextBox.Name = "DetailC_addonTextBox"
        Me.DetailC_addonTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_addonTextBox.TabIndex = 120
        '
        'DetailC_doneCheckBox
        '
        Me.DetailC_doneCheckBox.AutoSize = True
        Me.DetailC_doneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_done", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_doneCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_doneCheckBox.Location = New System.Drawing.Point(460, 420)
        Me.DetailC_doneCheckBox.Name = "DetailC_doneCheckBox"
        Me.DetailC_doneCheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_doneCheckBox.TabIndex = 121
        Me.DetailC_doneCheckBox.Text = "done"
        '
        'DetailC_itemkeyTextBox
        '
        Me.DetailC_itemkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_itemkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_itemkeyTextBox.Location = New System.Drawing.Point(536, 420)
        Me.DetailC_itemkeyTextBox.Name = "DetailC_itemkeyTextBox"
        Me.DetailC_itemkeyTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_itemkeyTextBox.TabIndex = 122
        '
        'DetailC_sortkeyTextBox
        '
        Me.DetailC_sortkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_sortkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sortkeyTextBox.Location = New System.Drawing.Point(612, 420)
        Me.DetailC_sortkeyTextBox.Name = "DetailC_sortkeyTextBox"
        Me.DetailC_sortkeyTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_sortkeyTextBox.TabIndex = 123
        '
        'DetailC_sortlockCheckBox
        '
        Me.DetailC_sortlockCheckBox.AutoSize = True
        Me.DetailC_sortlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_sortlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_sortlockCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_sortlockCheckBox.Location = New System.Drawing.Point(688, 420)
        Me.DetailC_sortlockCheckBox.Name = "DetailC_sortlockCheckBox"
        Me.DetailC_sortlockCheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_sortlockCheckBox.TabIndex = 124
        Me.DetailC_sortlockCheckBox.Text = "sortlock"
        '
        'DetailC_discid4TextBox
        '
        Me.DetailC_discid4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_discid4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid4TextBox.Location = New System.Drawing.Point(764, 420)
        Me.DetailC_discid4TextBox.Name = "DetailC_discid4TextBox"
        Me.DetailC_discid4TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discid4TextBox.TabIndex = 125
        '
        'DetailC_discid1TextBox
        '
        Me.DetailC_discid1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_discid1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid1TextBox.Location = New System.Drawing.Point(840, 420)
        Me.DetailC_discid1TextBox.Name = "DetailC_discid1TextBox"
        Me.DetailC_discid1TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discid1TextBox.TabIndex = 126
        '
        'DetailC_shipCheckBox
        '
        Me.DetailC_shipCheckBox.AutoSize = True
        Me.DetailC_shipCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_ship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_shipCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_shipCheckBox.Location = New System.Drawing.Point(916, 420)
        Me.DetailC_shipCheckBox.Name = "DetailC_shipCheckBox"
        Me.DetailC_shipCheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_shipCheckBox.TabIndex = 127
        Me.DetailC_shipCheckBox.Text = "ship"
        '
        'DetailC_alocTextBox
        '
        Me.DetailC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_alocTextBox.Location = New System.Drawing.Point(4, 444)
        Me.DetailC_alocTextBox.Name = "DetailC_alocTextBox"
        Me.DetailC_alocTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_alocTextBox.TabIndex = 128
        '
        'DetailC_shipnoTextBox
        '
        Me.DetailC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_shipnoTextBox.Location = New System.Drawing.Point(80, 444)
        Me.DetailC_shipnoTextBox.Name = "DetailC_shipnoTextBox"
        Me.DetailC_shipnoTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_shipnoTextBox.TabIndex = 129
        '
        'DetailC_custnoTextBox
        '
        Me.DetailC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_custnoTextBox.Location = New System.Drawing.Point(156, 444)
        Me.DetailC_custnoTextBox.Name = "DetailC_custnoTextBox"
        Me.DetailC_custnoTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_custnoTextBox.TabIndex = 130
        '
        'DetailC_dterequireTextBox
        '
        Me.DetailC_dterequireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_dterequire", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_dterequireTextBox.Location = New System.Drawing.Point(232, 444)
        Me.DetailC_dterequireTextBox.Name = "DetailC_dterequireTextBox"
        Me.DetailC_dterequireTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_dterequireTextBox.TabIndex = 131
        '
        'DetailC_cytaxTextBox
        '
        Me.DetailC_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_cytaxTextBox.Location = New System.Drawing.Point(308, 444)
        Me.DetailC_cytaxTextBox.Name = "DetailC_cytaxTextBox"
        Me.DetailC_cytaxTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_cytaxTextBox.TabIndex = 132
        '
        'DetailC_cttaxTextBox
        '
        Me.DetailC_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_cttaxTextBox.Location = New System.Drawing.Point(384, 444)
        Me.DetailC_cttaxTextBox.Name = "DetailC_cttaxTextBox"
        Me.DetailC_cttaxTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_cttaxTextBox.TabIndex = 133
        '
        'DetailC_sttaxTextBox
        '
        Me.DetailC_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sttaxTextBox.Location = New System.Drawing.Point(460, 444)
        Me.DetailC_sttaxTextBox.Name = "DetailC_sttaxTextBox"
        Me.DetailC_sttaxTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_sttaxTextBox.TabIndex = 134
        '
        'DetailC_typeorderTextBox
        '
        Me.DetailC_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_typeorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typeorderTextBox.Location = New System.Drawing.Point(536, 444)
        Me.DetailC_typeorderTextBox.Name = "DetailC_typeorderTextBox"
        Me.DetailC_typeorderTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_typeorderTextBox.TabIndex = 135
        '
        'DetailC_discamtTextBox
        '
        Me.DetailC_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discamtTextBox.Location = New System.Drawing.Point(612, 444)
        Me.DetailC_discamtTextBox.Name = "DetailC_discamtTextBox"
        Me.DetailC_discamtTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discamtTextBox.TabIndex = 136
        '
        'DetailC_discid2TextBox
        '
        Me.DetailC_discid2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_discid2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid2TextBox.Location = New System.Drawing.Point(688, 444)
        Me.DetailC_discid2TextBox.Name = "DetailC_discid2TextBox"
        Me.DetailC_discid2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discid2TextBox.TabIndex = 137
        '
        'DetailC_discid3TextBox
        '
        Me.DetailC_discid3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_discid3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid3TextBox.Location = New System.Drawing.Point(764, 444)
        Me.DetailC_discid3TextBox.Name = "DetailC_discid3TextBox"
        Me.DetailC_discid3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discid3TextBox.TabIndex = 138
        '
        'DetailC_altqtyTextBox
        '
        Me.DetailC_altqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_altqty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_altqtyTextBox.Location = New System.Drawing.Point(840, 444)
        Me.DetailC_altqtyTextBox.Name = "DetailC_altqtyTextBox"
        Me.DetailC_altqtyTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_altqtyTextBox.TabIndex = 139
        '
        'DetailC_wholesaleTextBox
        '
        Me.DetailC_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_wholesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_wholesaleTextBox.Location = New System.Drawing.Point(916, 444)
        Me.DetailC_wholesaleTextBox.Name = "DetailC_wholesaleTextBox"
        Me.DetailC_wholesaleTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_wholesaleTextBox.TabIndex = 140
        '
        'DetailC_usageTextBox
        '
        Me.DetailC_usageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_usage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_usageTextBox.Location = New System.Drawing.Point(4, 468)
        Me.DetailC_usageTextBox.Name = "DetailC_usageTextBox"
        Me.DetailC_usageTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_usageTextBox.TabIndex = 141
        '
        'DetailC_totsaleTextBox
        '
        Me.DetailC_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_totsaleTextBox.Location = New System.Drawing.Point(80, 468)
        Me.DetailC_totsaleTextBox.Name = "DetailC_totsaleTextBox"
        Me.DetailC_totsaleTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_totsaleTextBox.TabIndex = 142
        '
        'DetailC_sltaxTextBox
        '
        Me.DetailC_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sltaxTextBox.Location = New System.Drawing.Point(156, 468)
        Me.DetailC_sltaxTextBox.Name = "DetailC_sltaxTextBox"
        Me.DetailC_sltaxTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_sltaxTextBox.TabIndex = 143
        '
        'DetailC_salestaxCheckBox
        '
        Me.DetailC_salestaxCheckBox.AutoSize = True
        Me.DetailC_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_salestaxCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_salestaxCheckBox.Location = New System.Drawing.Point(232, 468)
        Me.DetailC_salestaxCheckBox.Name = "DetailC_salestaxCheckBox"
        Me.DetailC_salestaxCheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_salestaxCheckBox.TabIndex = 144
        Me.DetailC_salestaxCheckBox.Text = "salestax"
        '
        'DetailC_subtotalTextBox
        '
        Me.DetailC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_subtotalTextBox.Location = New System.Drawing.Point(308, 468)
        Me.DetailC_subtotalTextBox.Name = "DetailC_subtotalTextBox"
        Me.DetailC_subtotalTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_subtotalTextBox.TabIndex = 145
        '
        'DetailC_totpriceTextBox
        '
        Me.DetailC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_totpriceTextBox.Location = New System.Drawing.Point(384, 468)
        Me.DetailC_totpriceTextBox.Name = "DetailC_totpriceTextBox"
        Me.DetailC_totpriceTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_totpriceTextBox.TabIndex = 146
        '
        'DetailC_discTextBox
        '
        Me.DetailC_discTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_disc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discTextBox.Location = New System.Drawing.Point(460, 468)
        Me.DetailC_discTextBox.Name = "DetailC_discTextBox"
        Me.DetailC_discTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discTextBox.TabIndex = 147
        '
        'DetailC_funitpriceTextBox
        '
        Me.DetailC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_funitpriceTextBox.Location = New System.Drawing.Point(536, 468)
        Me.DetailC_funitpriceTextBox.Name = "DetailC_funitpriceTextBox"
        Me.DetailC_funitpriceTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_funitpriceTextBox.TabIndex = 148
        '
        'DetailC_runitpriceTextBox
        '
        Me.DetailC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_runitpriceTextBox.Location = New System.Drawing.Point(612, 468)
        Me.DetailC_runitpriceTextBox.Name = "DetailC_runitpriceTextBox"
        Me.DetailC_runitpriceTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_runitpriceTextBox.TabIndex = 149
        '
        'DetailC_footageTextBox
        '
        Me.DetailC_footageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_footage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_footageTextBox.Location = New System.Drawing.Point(688, 468)
        Me.DetailC_footageTextBox.Name = "DetailC_footageTextBox"
        Me.DetailC_footageTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_footageTextBox.TabIndex = 150
        '
        'DetailC_outsidecutCheckBox
        '
        Me.DetailC_outsidecutCheckBox.AutoSize = True
        Me.DetailC_outsidecutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_outsidecut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_outsidecutCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_outsidecutCheckBox.Location = New System.Drawing.Point(764, 468)
        Me.DetailC_outsidecutCheckBox.Name = "DetailC_outsidecutCheckBox"
        Me.DetailC_outsidecutCheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_outsidecutCheckBox.TabIndex = 151
        Me.DetailC_outsidecutCheckBox.Text = "outsidecut"
        '
        'DetailC_right3TextBox
        '
        Me.DetailC_right3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_right3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_right3TextBox.Location = New System.Drawing.Point(840, 468)
        Me.DetailC_right3TextBox.Name = "DetailC_right3TextBox"
        Me.DetailC_right3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_right3TextBox.TabIndex = 152
        '
        'DetailC_right2TextBox
        '
        Me.DetailC_right2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_right2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_right2TextBox.Location = New System.Drawing.Point(916, 468)
        Me.DetailC_right2TextBox.Name = "DetailC_right2TextBox"
        Me.DetailC_right2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_right2TextBox.TabIndex = 153
        '
        'DetailC_right1TextBox
        '
        Me.DetailC_right1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_right1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_right1TextBox.Location = New System.Drawing.Point(4, 492)
        Me.DetailC_right1TextBox.Name = "DetailC_right1TextBox"
        Me.DetailC_right1TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_right1TextBox.TabIndex = 154
        '
        'DetailC_left3TextBox
        '
        Me.DetailC_left3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_left3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_left3TextBox.Location = New System.Drawing.Point(80, 492)
        Me.DetailC_left3TextBox.Name = "DetailC_left3TextBox"
        Me.DetailC_left3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_left3TextBox.TabIndex = 155
        '
        'DetailC_left2TextBox
        '
        Me.DetailC_left2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_left2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_left2TextBox.Location = New System.Drawing.Point(156, 492)
        Me.DetailC_left2TextBox.Name = "DetailC_left2TextBox"
        Me.DetailC_left2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_left2TextBox.TabIndex = 156
        '
        'DetailC_left1TextBox
        '
        Me.DetailC_left1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_left1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_left1TextBox.Location = New System.Drawing.Point(232, 492)
        Me.DetailC_left1TextBox.Name = "DetailC_left1TextBox"
        Me.DetailC_left1TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_left1TextBox.TabIndex = 157
        '
        'DetailC_discdepTextBox
        '
        Me.DetailC_discdepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_discdep", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discdepTextBox.Location = New System.Drawing.Point(308, 492)
        Me.DetailC_discdepTextBox.Name = "DetailC_discdepTextBox"
        Me.DetailC_discdepTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_discdepTextBox.TabIndex = 158
        '
        'DetailC_discountonCheckBox
        '
        Me.DetailC_discountonCheckBox.AutoSize = True
        Me.DetailC_discountonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DetailKitBindingSource, "c_discounton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, True))
        Me.DetailC_discountonCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_discountonCheckBox.Location = New System.Drawing.Point(384, 492)
        Me.DetailC_discountonCheckBox.Name = "DetailC_discountonCheckBox"
        Me.DetailC_discountonCheckBox.Size = New System.Drawing.Size(72, 19)
        Me.DetailC_discountonCheckBox.TabIndex = 159
        Me.DetailC_discountonCheckBox.Text = "discounton"
        '
        'DetailC_aqty5TextBox
        '
        Me.DetailC_aqty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aqty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aqty5TextBox.Location = New System.Drawing.Point(460, 492)
        Me.DetailC_aqty5TextBox.Name = "DetailC_aqty5TextBox"
        Me.DetailC_aqty5TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aqty5TextBox.TabIndex = 160
        '
        'DetailC_aqty4TextBox
        '
        Me.DetailC_aqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aqty4TextBox.Location = New System.Drawing.Point(536, 492)
        Me.DetailC_aqty4TextBox.Name = "DetailC_aqty4TextBox"
        Me.DetailC_aqty4TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aqty4TextBox.TabIndex = 161
        '
        'DetailC_aqty3TextBox
        '
        Me.DetailC_aqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aqty3TextBox.Location = New System.Drawing.Point(612, 492)
        Me.DetailC_aqty3TextBox.Name = "DetailC_aqty3TextBox"
        Me.DetailC_aqty3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aqty3TextBox.TabIndex = 162
        '
        'DetailC_aqty2TextBox
        '
        Me.DetailC_aqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aqty2TextBox.Location = New System.Drawing.Point(688, 492)
        Me.DetailC_aqty2TextBox.Name = "DetailC_aqty2TextBox"
        Me.DetailC_aqty2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aqty2TextBox.TabIndex = 163
        '
        'DetailC_aqty1TextBox
        '
        Me.DetailC_aqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aqty1TextBox.Location = New System.Drawing.Point(764, 492)
        Me.DetailC_aqty1TextBox.Name = "DetailC_aqty1TextBox"
        Me.DetailC_aqty1TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aqty1TextBox.TabIndex = 164
        '
        'DetailC_aprice5TextBox
        '
        Me.DetailC_aprice5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aprice5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aprice5TextBox.Location = New System.Drawing.Point(840, 492)
        Me.DetailC_aprice5TextBox.Name = "DetailC_aprice5TextBox"
        Me.DetailC_aprice5TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aprice5TextBox.TabIndex = 165
        '
        'DetailC_aprice4TextBox
        '
        Me.DetailC_aprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aprice4TextBox.Location = New System.Drawing.Point(916, 492)
        Me.DetailC_aprice4TextBox.Name = "DetailC_aprice4TextBox"
        Me.DetailC_aprice4TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aprice4TextBox.TabIndex = 166
        '
        'DetailC_aprice3TextBox
        '
        Me.DetailC_aprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aprice3TextBox.Location = New System.Drawing.Point(4, 516)
        Me.DetailC_aprice3TextBox.Name = "DetailC_aprice3TextBox"
        Me.DetailC_aprice3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aprice3TextBox.TabIndex = 167
        '
        'DetailC_aprice2TextBox
        '
        Me.DetailC_aprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aprice2TextBox.Location = New System.Drawing.Point(80, 516)
        Me.DetailC_aprice2TextBox.Name = "DetailC_aprice2TextBox"
        Me.DetailC_aprice2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aprice2TextBox.TabIndex = 168
        '
        'DetailC_aprice1TextBox
        '
        Me.DetailC_aprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_aprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aprice1TextBox.Location = New System.Drawing.Point(156, 516)
        Me.DetailC_aprice1TextBox.Name = "DetailC_aprice1TextBox"
        Me.DetailC_aprice1TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_aprice1TextBox.TabIndex = 169
        '
        'DetailC_comt3TextBox
        '
        Me.DetailC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt3TextBox.Location = New System.Drawing.Point(232, 516)
        Me.DetailC_comt3TextBox.Name = "DetailC_comt3TextBox"
        Me.DetailC_comt3TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_comt3TextBox.TabIndex = 170
        '
        'DetailC_comt2TextBox
        '
        Me.DetailC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt2TextBox.Location = New System.Drawing.Point(308, 516)
        Me.DetailC_comt2TextBox.Name = "DetailC_comt2TextBox"
        Me.DetailC_comt2TextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_comt2TextBox.TabIndex = 171
        '
        'DetailC_locationTextBox
        '
        Me.DetailC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailKitBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_locationTextBox.Location = New System.Drawing.Point(384, 516)
        Me.DetailC_locationTextBox.Name = "DetailC_locationTextBox"
        Me.DetailC_locationTextBox.Size = New System.Drawing.Size(72, 21)
        Me.DetailC_locationTextBox.TabIndex = 172
        '
        'ShipC_subtotalTextBox
        '
        Me.ShipC_subtotalTextBox.Location = New System.Drawing.Point(460, 516)
        Me.ShipC_subtotalTextBox.Name = "ShipC_subtotalTextBox"
        Me.ShipC_subtotalTextBox.Size = New System.Drawing.Size(72, 21)
        Me.ShipC_subtotalTextBox.TabIndex = 173
        '
        'ShipC_totpriceTextBox
        '
        Me.ShipC_totpriceTextBox.Location = New System.Drawing.Point(536, 516)
        Me.ShipC_totpriceTextBox.Name = "ShipC_totpriceTextBox"
        Me.ShipC_totpriceTextBox.Size = New System.Drawing.Size(72, 21)
        Me.ShipC_totpriceTextBox.TabIndex = 174
        '
        'ShipC_funitpriceTextBox
        '
        Me.ShipC_funitpriceTextBox.Location = New System.Drawing.Point(612, 516)
        Me.ShipC_funitpriceTextBox.Name = "ShipC_funitpriceTextBox"
        Me.ShipC_funitpriceTextBox.Size = New System.Drawing.Size(72, 21)
        Me.ShipC_funitpriceTextBox.TabIndex = 175
        '
        'ShipC_runitpriceTextBox
        '
        Me.ShipC_runitpriceTextBox.Location = New System.Drawing.Point(688, 516)
        Me.ShipC_runitpriceTextBox.Name = "ShipC_runitpriceTextBox"
        Me.ShipC_runitpriceTextBox.Size = New System.Drawing.Size(72, 21)
        Me.ShipC_runitpriceTextBox.TabIndex = 176
        '
        'OrdItemSubKit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 725)
        Me.Controls.Add(Me.m_GetNewItemPanel)
        Me.Controls.Add(Me.DetailC_keyidTextBox)
        Me.Controls.Add(Me.DetailC_invtkeyidTextBox)
        Me.Controls.Add(Me.DetailC_invnoTextBox)
        Me.Controls.Add(Me.DetailC_dteshipTextBox)
        Me.Controls.Add(Me.DetailC_aloc3TextBox)
        Me.Controls.Add(Me.DetailC_costTextBox)
        Me.Controls.Add(Me.DetailC_taxableTextBox)
        Me.Controls.Add(Me.DetailC_statcodeTextBox)
        Me.Controls.Add(Me.DetailC_warehouseTextBox)
        Me.Controls.Add(Me.DetailC_itemnoTextBox)
        Me.Controls.Add(Me.DetailC_descripTextBox)
        Me.Controls.Add(Me.DetailC_qtyordTextBox)
        Me.Controls.Add(Me.DetailC_chopsizeTextBox)
        Me.Controls.Add(Me.DetailC_footage2TextBox)
        Me.Controls.Add(Me.DetailC_uomTextBox)
        Me.Controls.Add(Me.DetailC_classTextBox)
        Me.Controls.Add(Me.DetailC_typeTextBox)
        Me.Controls.Add(Me.DetailC_typesaleTextBox)
        Me.Controls.Add(Me.DetailC_comt1TextBox)
        Me.Controls.Add(Me.DetailC_shipfromTextBox)
        Me.Controls.Add(Me.DetailC_qtyshipTextBox)
        Me.Controls.Add(Me.DetailC_qtybackTextBox)
        Me.Controls.Add(Me.DetailC_discid6TextBox)
        Me.Controls.Add(Me.DetailC_aloc2TextBox)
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
        Me.Controls.Add(Me.DetailC_locationTextBox)
        Me.Controls.Add(Me.ShipC_subtotalTextBox)
        Me.Controls.Add(Me.ShipC_totpriceTextBox)
        Me.Controls.Add(Me.ShipC_funitpriceTextBox)
        Me.Controls.Add(Me.ShipC_runitpriceTextBox)
        Me.Controls.Add(Me.CmdDeleteItem)
        Me.Controls.Add(Me.CmdAddItem)
        Me.Controls.Add(Me.DetailKitDataGridView)
        Me.Controls.Add(Me.m_TotSaleTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_CompanyTextBox)
        Me.Controls.Add(Me.m_InvNoTextBox)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OrdItemSubKit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order Kit Items..."
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.m_GetNewItemPanel.ResumeLayout(False)
        Me.m_GetNewItemPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
