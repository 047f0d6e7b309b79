Partial Class QuickInvt

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label_C_frmtypeComboBox As System.Windows.Forms.Label
        Dim Label_C_colorComboBox As System.Windows.Forms.Label
        Dim Label_C_altitemsTextBox As System.Windows.Forms.Label
        Dim Label_C_auxitemnoTextBox As System.Windows.Forms.Label
        Dim Label_C_vpartnoTextBox As System.Windows.Forms.Label
        Dim Label_C_catalogTextBox As System.Windows.Forms.Label
        Dim Label_C_vendnoTextBox As System.Windows.Forms.Label
        Dim Label_C_type2TextBox As System.Windows.Forms.Label
        Dim Label_C_locationTextBox As System.Windows.Forms.Label
        Dim Label_C_typeComboBox As System.Windows.Forms.Label
        Dim Label_C_iwidthComboBox As System.Windows.Forms.Label
        Dim Label_C_classComboBox As System.Windows.Forms.Label
        Dim Label_C_descripTextBox As System.Windows.Forms.Label
        Dim Label_C_itemnoTextBox As System.Windows.Forms.Label
        Dim Label_C_dteupdatedTextbox As System.Windows.Forms.Label
        Dim Label_C_dteaddedTextBox As System.Windows.Forms.Label
        Dim Label_C_avgboxTextBox As System.Windows.Forms.Label
        Dim Label_C_webimageTextBox As System.Windows.Forms.Label
        Dim Label_C_webtypeComboBox As System.Windows.Forms.Label
        Dim Label_C_wasteTextBox As System.Windows.Forms.Label
        Dim Label_C_dteprcchgTextBox As System.Windows.Forms.Label
        Dim Label_m_dtepoetaTextBox As System.Windows.Forms.Label
        Dim Label_m_AvailableTextBox As System.Windows.Forms.Label
        Dim Label_m_alocTextBox As System.Windows.Forms.Label
        Dim Label_m_onhandTextBox As System.Windows.Forms.Label
        Dim Label_m_onorderTextBox As System.Windows.Forms.Label
        Dim Label_m_reorderTextBox As System.Windows.Forms.Label
        Dim Label_C_altqty4TextBox As System.Windows.Forms.Label
        Dim Label_C_altqty3TextBox As System.Windows.Forms.Label
        Dim Label_C_altqty2TextBox As System.Windows.Forms.Label
        Dim Label_C_altqty1TextBox As System.Windows.Forms.Label
        Dim Label_C_altuom3ComboBox As System.Windows.Forms.Label
        Dim Label_C_altuom2ComboBox As System.Windows.Forms.Label
        Dim Label_C_altuom1ComboBox As System.Windows.Forms.Label
        Dim Label_C_uomComboBox As System.Windows.Forms.Label
        Dim Label_C_altprice4TextBox As System.Windows.Forms.Label
        Dim Label_C_altprice3TextBox As System.Windows.Forms.Label
        Dim Label_C_altprice2TextBox As System.Windows.Forms.Label
        Dim Label_C_altprice1TextBox As System.Windows.Forms.Label
        Dim Label_C_price5TextBox As System.Windows.Forms.Label
        Dim Label_C_price4TextBox As System.Windows.Forms.Label
        Dim Label_C_price3TextBox As System.Windows.Forms.Label
        Dim Label_C_price2TextBox As System.Windows.Forms.Label
        Dim Label_C_price1TextBox As System.Windows.Forms.Label
        Dim Label_C_costTextBox As System.Windows.Forms.Label
        Dim Label_C_warehouseTextBox As System.Windows.Forms.Label
        Dim Label_C_keyidTextBox As System.Windows.Forms.Label
        Dim Label_C_lstsyncTextBox As System.Windows.Forms.Label
        Dim Label_m_RightLimitChr As System.Windows.Forms.Label
        Dim Label_m_LeftLimitChr As System.Windows.Forms.Label
        Dim Label_C_popcodeTextBox As System.Windows.Forms.Label
        Me.LookUp1BindingSourceUOMpo = New System.Windows.Forms.BindingSource(Me.components)
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.C_frmtypeComboBox = New System.Windows.Forms.ComboBox()
        Me.CmdPaste = New System.Windows.Forms.Button()
        Me.C_colorComboBox = New System.Windows.Forms.ComboBox()
        Me.C_altitemsTextBox = New System.Windows.Forms.TextBox()
        Me.C_auxitemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_vpartnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_catalogTextBox = New System.Windows.Forms.TextBox()
        Me.C_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_type2TextBox = New System.Windows.Forms.TextBox()
        Me.C_nonstockCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_taxableCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_locationTextBox = New System.Windows.Forms.TextBox()
        Me.C_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.C_iwidthComboBox = New System.Windows.Forms.ComboBox()
        Me.C_classComboBox = New System.Windows.Forms.ComboBox()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.C_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteupdatedTextbox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.C_discontinuedCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_avgboxTextBox = New System.Windows.Forms.TextBox()
        Me.C_webimageTextBox = New System.Windows.Forms.TextBox()
        Me.C_webtypeComboBox = New System.Windows.Forms.ComboBox()
        Me.C_websiteCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_wasteTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteprcchgTextBox = New System.Windows.Forms.TextBox()
        Me.m_dtepoetaTextBox = New System.Windows.Forms.TextBox()
        Me.m_pointlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_AvailableTextBox = New System.Windows.Forms.TextBox()
        Me.m_alocTextBox = New System.Windows.Forms.TextBox()
        Me.m_onhandTextBox = New System.Windows.Forms.TextBox()
        Me.m_onorderTextBox = New System.Windows.Forms.TextBox()
        Me.m_reorderTextBox = New System.Windows.Forms.TextBox()
        Me.C_altdisc4CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altdisc3CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_activeCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altdisc2CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altdisc1CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altqty4TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty1TextBox = New System.Windows.Forms.TextBox()
        Me.C_altuom3ComboBox = New System.Windows.Forms.ComboBox()
        Me.C_altuom2ComboBox = New System.Windows.Forms.ComboBox()
        Me.C_altuom1ComboBox = New System.Windows.Forms.ComboBox()
        Me.C_uomComboBox = New System.Windows.Forms.ComboBox()
        Me.C_altprice4TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice1TextBox = New System.Windows.Forms.TextBox()
        Me.C_price5TextBox = New System.Windows.Forms.TextBox()
        Me.C_price4TextBox = New System.Windows.Forms.TextBox()
        Me.C_price3TextBox = New System.Windows.Forms.TextBox()
        Me.C_price2TextBox = New System.Windows.Forms.TextBox()
        Me.C_price1TextBox = New System.Windows.Forms.TextBox()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_costTextBox = New System.Windows.Forms.TextBox()
        Me.CmdForward = New System.Windows.Forms.Button()
        Me.CmdBack = New System.Windows.Forms.Button()
        Me.CmdResetAloc = New System.Windows.Forms.Button()
        Me.m_AdjustmentOnlyCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_SortKeyIDCatalog = New System.Windows.Forms.CheckBox()
        Me.m_SortKeyIDVendNo = New System.Windows.Forms.CheckBox()
        Me.m_VendNoRadio = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdEdit = New System.Windows.Forms.Button()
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
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.m_ItemNoRadio = New System.Windows.Forms.RadioButton()
        Me.m_DescripRadio = New System.Windows.Forms.RadioButton()
        Me.m_VPNRadio = New System.Windows.Forms.RadioButton()
        Me.m_AuxRadio = New System.Windows.Forms.RadioButton()
        Me.m_CatalogRadio = New System.Windows.Forms.RadioButton()
        Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.SelOptionsBindingSourceWidth = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsBindingSourceType = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1BindingSourceUOM = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter()
        Me.LookUp1BindingSourceColor = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1BindingSourceWebType = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_lstsyncTextBox = New System.Windows.Forms.TextBox()
        Me.LookUp1BindingSourceUOM1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1BindingSourceUOM3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1BindingSourceUOM2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsBindingSourceMatrix = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdjustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BomKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.SelOptionsBindingSourceKit = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryBindingSourceKit = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.m_SaveAtApply = New System.Windows.Forms.CheckBox()
        Me.m_RightLimitChr = New System.Windows.Forms.TextBox()
        Me.m_LeftLimitChr = New System.Windows.Forms.TextBox()
        Me.C_popcodeTextBox = New System.Windows.Forms.TextBox()
        Label_C_frmtypeComboBox = New System.Windows.Forms.Label()
        Label_C_colorComboBox = New System.Windows.Forms.Label()
        Label_C_altitemsTextBox = New System.Windows.Forms.Label()
        Label_C_auxitemnoTextBox = New System.Windows.Forms.Label()
        Label_C_vpartnoTextBox = New System.Windows.Forms.Label()
        Label_C_catalogTextBox = New System.Windows.Forms.Label()
        Label_C_vendnoTextBox = New System.Windows.Forms.Label()
        Label_C_type2TextBox = New System.Windows.Forms.Label()
        Label_C_locationTextBox = New System.Windows.Forms.Label()
        Label_C_typeComboBox = New System.Windows.Forms.Label()
        Label_C_iwidthComboBox = New System.Windows.Forms.Label()
        Label_C_classComboBox = New System.Windows.Forms.Label()
        Label_C_descripTextBox = New System.Windows.Forms.Label()
        Label_C_itemnoTextBox = New System.Windows.Forms.Label()
        Label_C_dteupdatedTextbox = New System.Windows.Forms.Label()
        Label_C_dteaddedTextBox = New System.Windows.Forms.Label()
        Label_C_avgboxTextBox = New System.Windows.Forms.Label()
        Label_C_webimageTextBox = New System.Windows.Forms.Label()
        Label_C_webtypeComboBox = New System.Windows.Forms.Label()
        Label_C_wasteTextBox = New System.Windows.Forms.Label()
        Label_C_dteprcchgTextBox = New System.Windows.Forms.Label()
        Label_m_dtepoetaTextBox = New System.Windows.Forms.Label()
        Label_m_AvailableTextBox = New System.Windows.Forms.Label()
        Label_m_alocTextBox = New System.Windows.Forms.Label()
        Label_m_onhandTextBox = New System.Windows.Forms.Label()
        Label_m_onorderTextBox = New System.Windows.Forms.Label()
        Label_m_reorderTextBox = New System.Windows.Forms.Label()
        Label_C_altqty4TextBox = New System.Windows.Forms.Label()
        Label_C_altqty3TextBox = New System.Windows.Forms.Label()
        Label_C_altqty2TextBox = New System.Windows.Forms.Label()
        Label_C_altqty1TextBox = New System.Windows.Forms.Label()
        Label_C_altuom3ComboBox = New System.Windows.Forms.Label()
        Label_C_altuom2ComboBox = New System.Windows.Forms.Label()
        Label_C_altuom1ComboBox = New System.Windows.Forms.Label()
        Label_C_uomComboBox = New System.Windows.Forms.Label()
        Label_C_altprice4TextBox = New System.Windows.Forms.Label()
        Label_C_altprice3TextBox = New System.Windows.Forms.Label()
        Label_C_altprice2TextBox = New System.Windows.Forms.Label()
        Label_C_altprice1TextBox = New System.Windows.Forms.Label()
        Label_C_price5TextBox = New System.Windows.Forms.Label()
        Label_C_price4TextBox = New System.Windows.Forms.Label()
        Label_C_price3TextBox = New System.Windows.Forms.Label()
        Label_C_price2TextBox = New System.Windows.Forms.Label()
        Label_C_price1TextBox = New System.Windows.Forms.Label()
        Label_C_costTextBox = New System.Windows.Forms.Label()
        Label_C_warehouseTextBox = New System.Windows.Forms.Label()
        Label_C_keyidTextBox = New System.Windows.Forms.Label()
        Label_C_lstsyncTextBox = New System.Windows.Forms.Label()
        Label_m_RightLimitChr = New System.Windows.Forms.Label()
        Label_m_LeftLimitChr = New System.Windows.Forms.Label()
        Label_C_popcodeTextBox = New System.Windows.Forms.Label()
        CType(Me.LookUp1BindingSourceUOMpo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSourceWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSourceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceWebType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceUOM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceUOM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceUOM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSourceMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSourceKit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSourceKit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'LookUp1BindingSourceUOMpo
        '
        Me.LookUp1BindingSourceUOMpo.DataMember = "LookUp1"
        Me.LookUp1BindingSourceUOMpo.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceUOMpo.Filter = "c_active = True and c_typeid = '04' and c_level = '2'"
        '
        'LoadDataThread1
        '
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AdjustTableAdapter = Me.AdjustTableAdapter
        Me.TableAdapterManager.BomKitTableAdapter = Me.BomKitTableAdapter
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.poShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager.VendorTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'SelOptionsBindingSourceWidth
        '
        Me.SelOptionsBindingSourceWidth.DataMember = "SelOptions"
        Me.SelOptionsBindingSourceWidth.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSourceWidth.Filter = "c_active = True and c_typeid = '05' and c_level = '2'"
        '
        'SelOptionsBindingSourceType
        '
        Me.SelOptionsBindingSourceType.DataMember = "SelOptions"
        Me.SelOptionsBindingSourceType.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSourceType.Filter = "c_active = True and c_typeid = '07' and c_level = '2'"
        '
        'LookUp1BindingSourceUOM
        '
        Me.LookUp1BindingSourceUOM.DataMember = "LookUp1"
        Me.LookUp1BindingSourceUOM.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceUOM.Filter = "c_active = True and c_typeid = '04' and c_level = '2'"
        '
        'LookUp1TableAdapter
        '
        Me.LookUp1TableAdapter.ClearBeforeFill = True
        '
        'LookUp1BindingSourceColor
        '
        Me.LookUp1BindingSourceColor.DataMember = "LookUp1"
        Me.LookUp1BindingSourceColor.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceColor.Filter = "c_active = True and c_typeid = '05' and c_level = '2'"
        '
        'LookUp1BindingSourceWebType
        '
        Me.LookUp1BindingSourceWebType.DataMember = "LookUp1"
        Me.LookUp1BindingSourceWebType.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceWebType.Filter = "c_active = True and c_typeid = '06' and c_level = '2'"
        '
        'LookUp1BindingSourceUOM1
        '
        Me.LookUp1BindingSourceUOM1.DataMember = "LookUp1"
        Me.LookUp1BindingSourceUOM1.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceUOM1.Filter = "c_active = True and c_typeid = '04' and c_level = '2'"
        '
        'LookUp1BindingSourceUOM3
        '
        Me.LookUp1BindingSourceUOM3.DataMember = "LookUp1"
        Me.LookUp1BindingSourceUOM3.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceUOM3.Filter = "c_active = True and c_typeid = '04' and c_level = '2'"
        '
        'LookUp1BindingSourceUOM2
        '
        Me.LookUp1BindingSourceUOM2.DataMember = "LookUp1"
        Me.LookUp1BindingSourceUOM2.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceUOM2.Filter = "c_active = True and c_typeid = '04' and c_level = '2'"
        '
        'SelOptionsBindingSourceMatrix
        '
        Me.SelOptionsBindingSourceMatrix.DataMember = "SelOptions"
        Me.SelOptionsBindingSourceMatrix.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSourceMatrix.Filter = "c_active = True and c_typeid = '06' and c_level = '2'"
        '
        'AdjustBindingSource
        '
        Me.AdjustBindingSource.DataMember = "Adjust"
        Me.AdjustBindingSource.DataSource = Me.InventoryDataSet
        '
        'AdjustTableAdapter
        '
        Me.AdjustTableAdapter.ClearBeforeFill = True
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrd
        '
        Me.TableAdapterManagerOrd.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrd.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrd.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrd.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrd.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.InvoiceTableAdapter = Nothing
        Me.TableAdapterManagerOrd.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrd.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.WDOmasterTableAdapter = Nothing
        Me.TableAdapterManagerOrd.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BomKitBindingSource
        '
        Me.BomKitBindingSource.DataMember = "BomKit"
        Me.BomKitBindingSource.DataSource = Me.InventoryDataSet
        '
        'BomKitTableAdapter
        '
        Me.BomKitTableAdapter.ClearBeforeFill = True
        '
        'SelOptionsBindingSourceKit
        '
        Me.SelOptionsBindingSourceKit.DataMember = "SelOptions"
        Me.SelOptionsBindingSourceKit.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSourceKit.Filter = "c_active = True and c_typeid = '03' and c_level = '2'"
        '
        'InventoryBindingSourceKit
        '
        Me.InventoryBindingSourceKit.DataMember = "Inventory"
        Me.InventoryBindingSourceKit.DataSource = Me.InventoryDataSet
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'C_frmtypeComboBox
        '
        Me.C_frmtypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_frmtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_frmtypeComboBox.DataSource = Me.SelOptionsBindingSourceMatrix
        Me.C_frmtypeComboBox.DisplayMember = "c_selname"
        Me.C_frmtypeComboBox.ValueMember = "c_codeid"
        Me.C_frmtypeComboBox.FormattingEnabled = True
        Me.C_frmtypeComboBox.Location = New System.Drawing.Point(415, 30)
        Me.C_frmtypeComboBox.Name = "C_frmtypeComboBox"
        Me.C_frmtypeComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_frmtypeComboBox.TabIndex = 1
        '
        'CmdPaste
        '
        Me.CmdPaste.Location = New System.Drawing.Point(510, 30)
        Me.CmdPaste.Name = "CmdPaste"
        Me.CmdPaste.Size = New System.Drawing.Size(100, 23)
        Me.CmdPaste.TabIndex = 2
        Me.CmdPaste.Text = "Paste"
        Me.CmdPaste.UseVisualStyleBackColor = True
        '
        'C_colorComboBox
        '
        Me.C_colorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_colorComboBox.DataSource = Me.LookUp1BindingSourceColor
        Me.C_colorComboBox.DisplayMember = "c_selname"
        Me.C_colorComboBox.ValueMember = "c_selname"
        Me.C_colorComboBox.FormattingEnabled = True
        Me.C_colorComboBox.Location = New System.Drawing.Point(795, 30)
        Me.C_colorComboBox.Name = "C_colorComboBox"
        Me.C_colorComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_colorComboBox.TabIndex = 3
        '
        'C_altitemsTextBox
        '
        Me.C_altitemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altitems", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altitemsTextBox.MaxLength = 250
        Me.C_altitemsTextBox.Location = New System.Drawing.Point(415, 56)
        Me.C_altitemsTextBox.Name = "C_altitemsTextBox"
        Me.C_altitemsTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altitemsTextBox.TabIndex = 4
        '
        'C_auxitemnoTextBox
        '
        Me.C_auxitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_auxitemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_auxitemnoTextBox.MaxLength = 50
        Me.C_auxitemnoTextBox.Location = New System.Drawing.Point(605, 56)
        Me.C_auxitemnoTextBox.Name = "C_auxitemnoTextBox"
        Me.C_auxitemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_auxitemnoTextBox.TabIndex = 5
        '
        'C_vpartnoTextBox
        '
        Me.C_vpartnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vpartno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_vpartnoTextBox.MaxLength = 50
        Me.C_vpartnoTextBox.Location = New System.Drawing.Point(795, 56)
        Me.C_vpartnoTextBox.Name = "C_vpartnoTextBox"
        Me.C_vpartnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_vpartnoTextBox.TabIndex = 6
        '
        'C_catalogTextBox
        '
        Me.C_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_catalogTextBox.MaxLength = 50
        Me.C_catalogTextBox.Location = New System.Drawing.Point(415, 82)
        Me.C_catalogTextBox.Name = "C_catalogTextBox"
        Me.C_catalogTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_catalogTextBox.TabIndex = 7
        '
        'C_vendnoTextBox
        '
        Me.C_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_vendnoTextBox.MaxLength = 6
        Me.C_vendnoTextBox.Location = New System.Drawing.Point(605, 82)
        Me.C_vendnoTextBox.Name = "C_vendnoTextBox"
        Me.C_vendnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_vendnoTextBox.TabIndex = 8
        '
        'C_type2TextBox
        '
        Me.C_type2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_type2TextBox.MaxLength = 50
        Me.C_type2TextBox.Location = New System.Drawing.Point(795, 82)
        Me.C_type2TextBox.Name = "C_type2TextBox"
        Me.C_type2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_type2TextBox.TabIndex = 9
        '
        'C_nonstockCheckBox
        '
        Me.C_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_nonstock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_nonstockCheckBox.AutoSize = True
        Me.C_nonstockCheckBox.Location = New System.Drawing.Point(320, 110)
        Me.C_nonstockCheckBox.Name = "C_nonstockCheckBox"
        Me.C_nonstockCheckBox.TabIndex = 10
        Me.C_nonstockCheckBox.Text = "Nonstock"
        '
        'C_taxableCheckBox
        '
        Me.C_taxableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_taxableCheckBox.AutoSize = True
        Me.C_taxableCheckBox.Location = New System.Drawing.Point(510, 110)
        Me.C_taxableCheckBox.Name = "C_taxableCheckBox"
        Me.C_taxableCheckBox.TabIndex = 11
        Me.C_taxableCheckBox.Text = "Taxable"
        '
        'C_locationTextBox
        '
        Me.C_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_locationTextBox.MaxLength = 50
        Me.C_locationTextBox.Location = New System.Drawing.Point(795, 108)
        Me.C_locationTextBox.Name = "C_locationTextBox"
        Me.C_locationTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_locationTextBox.TabIndex = 12
        '
        'C_typeComboBox
        '
        Me.C_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_typeComboBox.DataSource = Me.SelOptionsBindingSourceType
        Me.C_typeComboBox.DisplayMember = "c_selname"
        Me.C_typeComboBox.ValueMember = "c_selname"
        Me.C_typeComboBox.FormattingEnabled = True
        Me.C_typeComboBox.Location = New System.Drawing.Point(415, 134)
        Me.C_typeComboBox.Name = "C_typeComboBox"
        Me.C_typeComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_typeComboBox.TabIndex = 13
        '
        'C_iwidthComboBox
        '
        Me.C_iwidthComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_iwidthComboBox.DataSource = Me.SelOptionsBindingSourceWidth
        Me.C_iwidthComboBox.DisplayMember = "c_selname"
        Me.C_iwidthComboBox.ValueMember = "c_selname"
        Me.C_iwidthComboBox.FormattingEnabled = True
        Me.C_iwidthComboBox.Location = New System.Drawing.Point(605, 134)
        Me.C_iwidthComboBox.Name = "C_iwidthComboBox"
        Me.C_iwidthComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_iwidthComboBox.TabIndex = 14
        '
        'C_classComboBox
        '
        Me.C_classComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_classComboBox.Items.AddRange(New Object() {"Standard Unit", "Moulding"})
        Me.C_classComboBox.FormattingEnabled = True
        Me.C_classComboBox.Location = New System.Drawing.Point(795, 134)
        Me.C_classComboBox.Name = "C_classComboBox"
        Me.C_classComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_classComboBox.TabIndex = 15
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_descripTextBox.MaxLength = 100
        Me.C_descripTextBox.Location = New System.Drawing.Point(415, 160)
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_descripTextBox.TabIndex = 16
        '
        'C_itemnoTextBox
        '
        Me.C_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_itemnoTextBox.MaxLength = 15
        Me.C_itemnoTextBox.Location = New System.Drawing.Point(605, 160)
        Me.C_itemnoTextBox.Name = "C_itemnoTextBox"
        Me.C_itemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_itemnoTextBox.TabIndex = 17
        '
        'C_dteupdatedTextbox
        '
        Me.C_dteupdatedTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteupdatedTextbox.Location = New System.Drawing.Point(795, 160)
        Me.C_dteupdatedTextbox.Name = "C_dteupdatedTextbox"
        Me.C_dteupdatedTextbox.Size = New System.Drawing.Size(120, 20)
        Me.C_dteupdatedTextbox.TabIndex = 18
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(415, 186)
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_dteaddedTextBox.TabIndex = 19
        '
        'C_discontinuedCheckBox
        '
        Me.C_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_discontinued", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_discontinuedCheckBox.AutoSize = True
        Me.C_discontinuedCheckBox.Location = New System.Drawing.Point(510, 188)
        Me.C_discontinuedCheckBox.Name = "C_discontinuedCheckBox"
        Me.C_discontinuedCheckBox.TabIndex = 20
        Me.C_discontinuedCheckBox.Text = "Discontinued"
        '
        'C_avgboxTextBox
        '
        Me.C_avgboxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_avgbox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_avgboxTextBox.Location = New System.Drawing.Point(795, 186)
        Me.C_avgboxTextBox.Name = "C_avgboxTextBox"
        Me.C_avgboxTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_avgboxTextBox.TabIndex = 21
        '
        'C_webimageTextBox
        '
        Me.C_webimageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_webimage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_webimageTextBox.MaxLength = 50
        Me.C_webimageTextBox.Location = New System.Drawing.Point(415, 212)
        Me.C_webimageTextBox.Name = "C_webimageTextBox"
        Me.C_webimageTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_webimageTextBox.TabIndex = 22
        '
        'C_webtypeComboBox
        '
        Me.C_webtypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_webtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_webtypeComboBox.DataSource = Me.LookUp1BindingSourceWebType
        Me.C_webtypeComboBox.DisplayMember = "c_selname"
        Me.C_webtypeComboBox.ValueMember = "c_selname"
        Me.C_webtypeComboBox.FormattingEnabled = True
        Me.C_webtypeComboBox.Location = New System.Drawing.Point(605, 212)
        Me.C_webtypeComboBox.Name = "C_webtypeComboBox"
        Me.C_webtypeComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_webtypeComboBox.TabIndex = 23
        '
        'C_websiteCheckBox
        '
        Me.C_websiteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_website", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_websiteCheckBox.AutoSize = True
        Me.C_websiteCheckBox.Location = New System.Drawing.Point(700, 214)
        Me.C_websiteCheckBox.Name = "C_websiteCheckBox"
        Me.C_websiteCheckBox.TabIndex = 24
        Me.C_websiteCheckBox.Text = "Website"
        '
        'C_wasteTextBox
        '
        Me.C_wasteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_waste", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_wasteTextBox.Location = New System.Drawing.Point(415, 238)
        Me.C_wasteTextBox.Name = "C_wasteTextBox"
        Me.C_wasteTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_wasteTextBox.TabIndex = 25
        '
        'C_dteprcchgTextBox
        '
        Me.C_dteprcchgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteprcchg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteprcchgTextBox.Location = New System.Drawing.Point(605, 238)
        Me.C_dteprcchgTextBox.Name = "C_dteprcchgTextBox"
        Me.C_dteprcchgTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_dteprcchgTextBox.TabIndex = 26
        '
        'm_dtepoetaTextBox
        '
        Me.m_dtepoetaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtepoeta", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.m_dtepoetaTextBox.Location = New System.Drawing.Point(795, 238)
        Me.m_dtepoetaTextBox.Name = "m_dtepoetaTextBox"
        Me.m_dtepoetaTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_dtepoetaTextBox.TabIndex = 27
        '
        'm_pointlockCheckBox
        '
        Me.m_pointlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_pointlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.m_pointlockCheckBox.AutoSize = True
        Me.m_pointlockCheckBox.Location = New System.Drawing.Point(320, 266)
        Me.m_pointlockCheckBox.Name = "m_pointlockCheckBox"
        Me.m_pointlockCheckBox.TabIndex = 28
        Me.m_pointlockCheckBox.Text = "Pointlock"
        '
        'm_AvailableTextBox
        '
        Me.m_AvailableTextBox.Location = New System.Drawing.Point(605, 264)
        Me.m_AvailableTextBox.Name = "m_AvailableTextBox"
        Me.m_AvailableTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_AvailableTextBox.TabIndex = 29
        '
        'm_alocTextBox
        '
        Me.m_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.m_alocTextBox.Location = New System.Drawing.Point(795, 264)
        Me.m_alocTextBox.Name = "m_alocTextBox"
        Me.m_alocTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_alocTextBox.TabIndex = 30
        '
        'm_onhandTextBox
        '
        Me.m_onhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.m_onhandTextBox.Location = New System.Drawing.Point(415, 290)
        Me.m_onhandTextBox.Name = "m_onhandTextBox"
        Me.m_onhandTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_onhandTextBox.TabIndex = 31
        '
        'm_onorderTextBox
        '
        Me.m_onorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.m_onorderTextBox.Location = New System.Drawing.Point(605, 290)
        Me.m_onorderTextBox.Name = "m_onorderTextBox"
        Me.m_onorderTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_onorderTextBox.TabIndex = 32
        '
        'm_reorderTextBox
        '
        Me.m_reorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_reorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.m_reorderTextBox.Location = New System.Drawing.Point(795, 290)
        Me.m_reorderTextBox.Name = "m_reorderTextBox"
        Me.m_reorderTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_reorderTextBox.TabIndex = 33
        '
        'C_altdisc4CheckBox
        '
        Me.C_altdisc4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc4CheckBox.AutoSize = True
        Me.C_altdisc4CheckBox.Location = New System.Drawing.Point(320, 318)
        Me.C_altdisc4CheckBox.Name = "C_altdisc4CheckBox"
        Me.C_altdisc4CheckBox.TabIndex = 34
        Me.C_altdisc4CheckBox.Text = "Altdisc4"
        '
        'C_altdisc3CheckBox
        '
        Me.C_altdisc3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc3CheckBox.AutoSize = True
        Me.C_altdisc3CheckBox.Location = New System.Drawing.Point(510, 318)
        Me.C_altdisc3CheckBox.Name = "C_altdisc3CheckBox"
        Me.C_altdisc3CheckBox.TabIndex = 35
        Me.C_altdisc3CheckBox.Text = "Altdisc3"
        '
        'C_activeCheckBox
        '
        Me.C_activeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_active", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_activeCheckBox.AutoSize = True
        Me.C_activeCheckBox.Location = New System.Drawing.Point(700, 318)
        Me.C_activeCheckBox.Name = "C_activeCheckBox"
        Me.C_activeCheckBox.TabIndex = 36
        Me.C_activeCheckBox.Text = "Active"
        '
        'C_altdisc2CheckBox
        '
        Me.C_altdisc2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc2CheckBox.AutoSize = True
        Me.C_altdisc2CheckBox.Location = New System.Drawing.Point(320, 344)
        Me.C_altdisc2CheckBox.Name = "C_altdisc2CheckBox"
        Me.C_altdisc2CheckBox.TabIndex = 37
        Me.C_altdisc2CheckBox.Text = "Altdisc2"
        '
        'C_altdisc1CheckBox
        '
        Me.C_altdisc1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc1CheckBox.AutoSize = True
        Me.C_altdisc1CheckBox.Location = New System.Drawing.Point(510, 344)
        Me.C_altdisc1CheckBox.Name = "C_altdisc1CheckBox"
        Me.C_altdisc1CheckBox.TabIndex = 38
        Me.C_altdisc1CheckBox.Text = "Altdisc1"
        '
        'C_altqty4TextBox
        '
        Me.C_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty4TextBox.Location = New System.Drawing.Point(795, 342)
        Me.C_altqty4TextBox.Name = "C_altqty4TextBox"
        Me.C_altqty4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty4TextBox.TabIndex = 39
        '
        'C_altqty3TextBox
        '
        Me.C_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty3TextBox.Location = New System.Drawing.Point(415, 368)
        Me.C_altqty3TextBox.Name = "C_altqty3TextBox"
        Me.C_altqty3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty3TextBox.TabIndex = 40
        '
        'C_altqty2TextBox
        '
        Me.C_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty2TextBox.Location = New System.Drawing.Point(605, 368)
        Me.C_altqty2TextBox.Name = "C_altqty2TextBox"
        Me.C_altqty2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty2TextBox.TabIndex = 41
        '
        'C_altqty1TextBox
        '
        Me.C_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty1TextBox.Location = New System.Drawing.Point(795, 368)
        Me.C_altqty1TextBox.Name = "C_altqty1TextBox"
        Me.C_altqty1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty1TextBox.TabIndex = 42
        '
        'C_altuom3ComboBox
        '
        Me.C_altuom3ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altuom3ComboBox.DataSource = Me.LookUp1BindingSourceUOM3
        Me.C_altuom3ComboBox.DisplayMember = "c_selname"
        Me.C_altuom3ComboBox.ValueMember = "c_selname"
        Me.C_altuom3ComboBox.FormattingEnabled = True
        Me.C_altuom3ComboBox.Location = New System.Drawing.Point(415, 394)
        Me.C_altuom3ComboBox.Name = "C_altuom3ComboBox"
        Me.C_altuom3ComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altuom3ComboBox.TabIndex = 43
        '
        'C_altuom2ComboBox
        '
        Me.C_altuom2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altuom2ComboBox.DataSource = Me.LookUp1BindingSourceUOM2
        Me.C_altuom2ComboBox.DisplayMember = "c_selname"
        Me.C_altuom2ComboBox.ValueMember = "c_selname"
        Me.C_altuom2ComboBox.FormattingEnabled = True
        Me.C_altuom2ComboBox.Location = New System.Drawing.Point(605, 394)
        Me.C_altuom2ComboBox.Name = "C_altuom2ComboBox"
        Me.C_altuom2ComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altuom2ComboBox.TabIndex = 44
        '
        'C_altuom1ComboBox
        '
        Me.C_altuom1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altuom1ComboBox.DataSource = Me.LookUp1BindingSourceUOM1
        Me.C_altuom1ComboBox.DisplayMember = "c_selname"
        Me.C_altuom1ComboBox.ValueMember = "c_selname"
        Me.C_altuom1ComboBox.FormattingEnabled = True
        Me.C_altuom1ComboBox.Location = New System.Drawing.Point(795, 394)
        Me.C_altuom1ComboBox.Name = "C_altuom1ComboBox"
        Me.C_altuom1ComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altuom1ComboBox.TabIndex = 45
        '
        'C_uomComboBox
        '
        Me.C_uomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_uomComboBox.DataSource = Me.LookUp1BindingSourceUOM
        Me.C_uomComboBox.DisplayMember = "c_selname"
        Me.C_uomComboBox.ValueMember = "c_selname"
        Me.C_uomComboBox.FormattingEnabled = True
        Me.C_uomComboBox.Location = New System.Drawing.Point(415, 420)
        Me.C_uomComboBox.Name = "C_uomComboBox"
        Me.C_uomComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_uomComboBox.TabIndex = 46
        '
        'C_altprice4TextBox
        '
        Me.C_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice4TextBox.Location = New System.Drawing.Point(605, 420)
        Me.C_altprice4TextBox.Name = "C_altprice4TextBox"
        Me.C_altprice4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice4TextBox.TabIndex = 47
        '
        'C_altprice3TextBox
        '
        Me.C_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice3TextBox.Location = New System.Drawing.Point(795, 420)
        Me.C_altprice3TextBox.Name = "C_altprice3TextBox"
        Me.C_altprice3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice3TextBox.TabIndex = 48
        '
        'C_altprice2TextBox
        '
        Me.C_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice2TextBox.Location = New System.Drawing.Point(415, 446)
        Me.C_altprice2TextBox.Name = "C_altprice2TextBox"
        Me.C_altprice2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice2TextBox.TabIndex = 49
        '
        'C_altprice1TextBox
        '
        Me.C_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice1TextBox.Location = New System.Drawing.Point(605, 446)
        Me.C_altprice1TextBox.Name = "C_altprice1TextBox"
        Me.C_altprice1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice1TextBox.TabIndex = 50
        '
        'C_price5TextBox
        '
        Me.C_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price5TextBox.Location = New System.Drawing.Point(795, 446)
        Me.C_price5TextBox.Name = "C_price5TextBox"
        Me.C_price5TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price5TextBox.TabIndex = 51
        '
        'C_price4TextBox
        '
        Me.C_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price4TextBox.Location = New System.Drawing.Point(415, 472)
        Me.C_price4TextBox.Name = "C_price4TextBox"
        Me.C_price4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price4TextBox.TabIndex = 52
        '
        'C_price3TextBox
        '
        Me.C_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price3TextBox.Location = New System.Drawing.Point(605, 472)
        Me.C_price3TextBox.Name = "C_price3TextBox"
        Me.C_price3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price3TextBox.TabIndex = 53
        '
        'C_price2TextBox
        '
        Me.C_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price2TextBox.Location = New System.Drawing.Point(795, 472)
        Me.C_price2TextBox.Name = "C_price2TextBox"
        Me.C_price2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price2TextBox.TabIndex = 54
        '
        'C_price1TextBox
        '
        Me.C_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price1TextBox.Location = New System.Drawing.Point(415, 498)
        Me.C_price1TextBox.Name = "C_price1TextBox"
        Me.C_price1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price1TextBox.TabIndex = 55
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(5, 160)
        Me.InventoryDataGridView.MultiSelect = False
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 20
        Me.InventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InventoryDataGridView.Size = New System.Drawing.Size(300, 450)
        Me.InventoryDataGridView.TabIndex = 56
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn2.HeaderText = "itemno"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn3.HeaderText = "descrip"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn4.HeaderText = "warehouse"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_catalog"
        Me.DataGridViewTextBoxColumn5.HeaderText = "catalog"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "vendno"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_onhand"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn19.HeaderText = "onhand"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 70
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_price1"
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn20.HeaderText = "price1"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 70
        '
        'C_costTextBox
        '
        Me.C_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_costTextBox.Location = New System.Drawing.Point(605, 498)
        Me.C_costTextBox.Name = "C_costTextBox"
        Me.C_costTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_costTextBox.TabIndex = 57
        '
        'CmdForward
        '
        Me.CmdForward.Location = New System.Drawing.Point(700, 498)
        Me.CmdForward.Name = "CmdForward"
        Me.CmdForward.Size = New System.Drawing.Size(100, 23)
        Me.CmdForward.TabIndex = 58
        Me.CmdForward.Text = "Forward"
        Me.CmdForward.UseVisualStyleBackColor = True
        '
        'CmdBack
        '
        Me.CmdBack.Location = New System.Drawing.Point(320, 524)
        Me.CmdBack.Name = "CmdBack"
        Me.CmdBack.Size = New System.Drawing.Size(100, 23)
        Me.CmdBack.TabIndex = 59
        Me.CmdBack.Text = "Back"
        Me.CmdBack.UseVisualStyleBackColor = True
        '
        'CmdResetAloc
        '
        Me.CmdResetAloc.Location = New System.Drawing.Point(510, 524)
        Me.CmdResetAloc.Name = "CmdResetAloc"
        Me.CmdResetAloc.Size = New System.Drawing.Size(100, 23)
        Me.CmdResetAloc.TabIndex = 60
        Me.CmdResetAloc.Text = "Reset Aloc"
        Me.CmdResetAloc.UseVisualStyleBackColor = True
        '
        'm_AdjustmentOnlyCheckBox
        '
        Me.m_AdjustmentOnlyCheckBox.AutoSize = True
        Me.m_AdjustmentOnlyCheckBox.Location = New System.Drawing.Point(700, 526)
        Me.m_AdjustmentOnlyCheckBox.Name = "m_AdjustmentOnlyCheckBox"
        Me.m_AdjustmentOnlyCheckBox.TabIndex = 61
        Me.m_AdjustmentOnlyCheckBox.Text = "Adjustment Only"
        '
        'm_SortKeyIDCatalog
        '
        Me.m_SortKeyIDCatalog.AutoSize = True
        Me.m_SortKeyIDCatalog.Location = New System.Drawing.Point(5, 54)
        Me.m_SortKeyIDCatalog.Name = "m_SortKeyIDCatalog"
        Me.m_SortKeyIDCatalog.TabIndex = 62
        Me.m_SortKeyIDCatalog.Text = "Sort Key IDCatalog"
        '
        'm_SortKeyIDVendNo
        '
        Me.m_SortKeyIDVendNo.AutoSize = True
        Me.m_SortKeyIDVendNo.Location = New System.Drawing.Point(105, 54)
        Me.m_SortKeyIDVendNo.Name = "m_SortKeyIDVendNo"
        Me.m_SortKeyIDVendNo.TabIndex = 63
        Me.m_SortKeyIDVendNo.Text = "Sort Key IDVend No"
        '
        'm_VendNoRadio
        '
        Me.m_VendNoRadio.AutoSize = True
        Me.m_VendNoRadio.Location = New System.Drawing.Point(205, 54)
        Me.m_VendNoRadio.Name = "m_VendNoRadio"
        Me.m_VendNoRadio.TabIndex = 64
        Me.m_VendNoRadio.Text = "Vend No"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(320, 552)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 65
        Me.Label1.Text = ""
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(510, 550)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelEdit.TabIndex = 66
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(700, 550)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(100, 23)
        Me.CmdApply.TabIndex = 67
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(320, 576)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdEdit.TabIndex = 68
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Location = New System.Drawing.Point(10, 5)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 69
        Me.FormHeader.Text = "Quick Inventory"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.InventoryBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 615)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(900, 25)
        Me.BaseBindingNavigator.TabIndex = 70
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(5, 30)
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(300, 20)
        Me.m_TypeIDFilter.TabIndex = 71
        '
        'm_ItemNoRadio
        '
        Me.m_ItemNoRadio.AutoSize = True
        Me.m_ItemNoRadio.Location = New System.Drawing.Point(5, 74)
        Me.m_ItemNoRadio.Name = "m_ItemNoRadio"
        Me.m_ItemNoRadio.TabIndex = 72
        Me.m_ItemNoRadio.Text = "Item No"
        '
        'm_DescripRadio
        '
        Me.m_DescripRadio.AutoSize = True
        Me.m_DescripRadio.Location = New System.Drawing.Point(105, 74)
        Me.m_DescripRadio.Name = "m_DescripRadio"
        Me.m_DescripRadio.TabIndex = 73
        Me.m_DescripRadio.Text = "Descrip"
        '
        'm_VPNRadio
        '
        Me.m_VPNRadio.AutoSize = True
        Me.m_VPNRadio.Location = New System.Drawing.Point(205, 74)
        Me.m_VPNRadio.Name = "m_VPNRadio"
        Me.m_VPNRadio.TabIndex = 74
        Me.m_VPNRadio.Text = "VPN"
        '
        'm_AuxRadio
        '
        Me.m_AuxRadio.AutoSize = True
        Me.m_AuxRadio.Location = New System.Drawing.Point(5, 94)
        Me.m_AuxRadio.Name = "m_AuxRadio"
        Me.m_AuxRadio.TabIndex = 75
        Me.m_AuxRadio.Text = "Aux"
        '
        'm_CatalogRadio
        '
        Me.m_CatalogRadio.AutoSize = True
        Me.m_CatalogRadio.Location = New System.Drawing.Point(105, 94)
        Me.m_CatalogRadio.Name = "m_CatalogRadio"
        Me.m_CatalogRadio.TabIndex = 76
        Me.m_CatalogRadio.Text = "Catalog"
        '
        'm_WarehouseCheckBox
        '
        Me.m_WarehouseCheckBox.AutoSize = True
        Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(205, 94)
        Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
        Me.m_WarehouseCheckBox.TabIndex = 77
        Me.m_WarehouseCheckBox.Text = "Warehouse"
        '
        'C_warehouseTextBox
        '
        Me.C_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_warehouseTextBox.MaxLength = 3
        Me.C_warehouseTextBox.Location = New System.Drawing.Point(605, 576)
        Me.C_warehouseTextBox.Name = "C_warehouseTextBox"
        Me.C_warehouseTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_warehouseTextBox.TabIndex = 78
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(700, 578)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 79
        Me.Label4.Text = ""
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_keyidTextBox.MaxLength = 30
        Me.C_keyidTextBox.Location = New System.Drawing.Point(415, 602)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_keyidTextBox.TabIndex = 80
        '
        'C_lstsyncTextBox
        '
        Me.C_lstsyncTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lstsync", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_lstsyncTextBox.Location = New System.Drawing.Point(605, 602)
        Me.C_lstsyncTextBox.Name = "C_lstsyncTextBox"
        Me.C_lstsyncTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lstsyncTextBox.TabIndex = 81
        '
        'm_SaveAtApply
        '
        Me.m_SaveAtApply.AutoSize = True
        Me.m_SaveAtApply.Location = New System.Drawing.Point(700, 604)
        Me.m_SaveAtApply.Name = "m_SaveAtApply"
        Me.m_SaveAtApply.TabIndex = 82
        Me.m_SaveAtApply.Text = "Save At Apply"
        '
        'm_RightLimitChr
        '
        Me.m_RightLimitChr.Location = New System.Drawing.Point(415, 628)
        Me.m_RightLimitChr.Name = "m_RightLimitChr"
        Me.m_RightLimitChr.Size = New System.Drawing.Size(120, 20)
        Me.m_RightLimitChr.TabIndex = 83
        '
        'm_LeftLimitChr
        '
        Me.m_LeftLimitChr.Location = New System.Drawing.Point(605, 628)
        Me.m_LeftLimitChr.Name = "m_LeftLimitChr"
        Me.m_LeftLimitChr.Size = New System.Drawing.Size(120, 20)
        Me.m_LeftLimitChr.TabIndex = 84
        '
        'C_popcodeTextBox
        '
        Me.C_popcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_popcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_popcodeTextBox.MaxLength = 50
        Me.C_popcodeTextBox.Location = New System.Drawing.Point(795, 628)
        Me.C_popcodeTextBox.Name = "C_popcodeTextBox"
        Me.C_popcodeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_popcodeTextBox.TabIndex = 85
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(25, 22)
        Me.CmdMoveFirstRec.Text = "<<"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(25, 22)
        Me.CmdMovePrvRec.Text = "<"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(25, 22)
        Me.CmdMoveNextRec.Text = ">"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(25, 22)
        Me.CmdMoveLastRec.Text = ">>"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(60, 22)
        Me.CmdSaveAll.Text = "Save All"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdRefresh
        '
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(60, 22)
        Me.CmdRefresh.Text = "Refresh"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'Label_C_frmtypeComboBox
        '
        Label_C_frmtypeComboBox.AutoSize = True
        Label_C_frmtypeComboBox.Location = New System.Drawing.Point(320, 33)
        Label_C_frmtypeComboBox.Name = "Label_C_frmtypeComboBox"
        Label_C_frmtypeComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_frmtypeComboBox.Text = "Frmtype"
        '
        'Label_C_colorComboBox
        '
        Label_C_colorComboBox.AutoSize = True
        Label_C_colorComboBox.Location = New System.Drawing.Point(700, 33)
        Label_C_colorComboBox.Name = "Label_C_colorComboBox"
        Label_C_colorComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_colorComboBox.Text = "Color"
        '
        'Label_C_altitemsTextBox
        '
        Label_C_altitemsTextBox.AutoSize = True
        Label_C_altitemsTextBox.Location = New System.Drawing.Point(320, 59)
        Label_C_altitemsTextBox.Name = "Label_C_altitemsTextBox"
        Label_C_altitemsTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altitemsTextBox.Text = "Altitems"
        '
        'Label_C_auxitemnoTextBox
        '
        Label_C_auxitemnoTextBox.AutoSize = True
        Label_C_auxitemnoTextBox.Location = New System.Drawing.Point(510, 59)
        Label_C_auxitemnoTextBox.Name = "Label_C_auxitemnoTextBox"
        Label_C_auxitemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_auxitemnoTextBox.Text = "Auxitemno"
        '
        'Label_C_vpartnoTextBox
        '
        Label_C_vpartnoTextBox.AutoSize = True
        Label_C_vpartnoTextBox.Location = New System.Drawing.Point(700, 59)
        Label_C_vpartnoTextBox.Name = "Label_C_vpartnoTextBox"
        Label_C_vpartnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_vpartnoTextBox.Text = "Vpartno"
        '
        'Label_C_catalogTextBox
        '
        Label_C_catalogTextBox.AutoSize = True
        Label_C_catalogTextBox.Location = New System.Drawing.Point(320, 85)
        Label_C_catalogTextBox.Name = "Label_C_catalogTextBox"
        Label_C_catalogTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_catalogTextBox.Text = "Catalog"
        '
        'Label_C_vendnoTextBox
        '
        Label_C_vendnoTextBox.AutoSize = True
        Label_C_vendnoTextBox.Location = New System.Drawing.Point(510, 85)
        Label_C_vendnoTextBox.Name = "Label_C_vendnoTextBox"
        Label_C_vendnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_vendnoTextBox.Text = "Vendno"
        '
        'Label_C_type2TextBox
        '
        Label_C_type2TextBox.AutoSize = True
        Label_C_type2TextBox.Location = New System.Drawing.Point(700, 85)
        Label_C_type2TextBox.Name = "Label_C_type2TextBox"
        Label_C_type2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_type2TextBox.Text = "Type2"
        '
        'Label_C_locationTextBox
        '
        Label_C_locationTextBox.AutoSize = True
        Label_C_locationTextBox.Location = New System.Drawing.Point(700, 111)
        Label_C_locationTextBox.Name = "Label_C_locationTextBox"
        Label_C_locationTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_locationTextBox.Text = "Location"
        '
        'Label_C_typeComboBox
        '
        Label_C_typeComboBox.AutoSize = True
        Label_C_typeComboBox.Location = New System.Drawing.Point(320, 137)
        Label_C_typeComboBox.Name = "Label_C_typeComboBox"
        Label_C_typeComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_typeComboBox.Text = "Type"
        '
        'Label_C_iwidthComboBox
        '
        Label_C_iwidthComboBox.AutoSize = True
        Label_C_iwidthComboBox.Location = New System.Drawing.Point(510, 137)
        Label_C_iwidthComboBox.Name = "Label_C_iwidthComboBox"
        Label_C_iwidthComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_iwidthComboBox.Text = "Iwidth"
        '
        'Label_C_classComboBox
        '
        Label_C_classComboBox.AutoSize = True
        Label_C_classComboBox.Location = New System.Drawing.Point(700, 137)
        Label_C_classComboBox.Name = "Label_C_classComboBox"
        Label_C_classComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_classComboBox.Text = "Class"
        '
        'Label_C_descripTextBox
        '
        Label_C_descripTextBox.AutoSize = True
        Label_C_descripTextBox.Location = New System.Drawing.Point(320, 163)
        Label_C_descripTextBox.Name = "Label_C_descripTextBox"
        Label_C_descripTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_descripTextBox.Text = "Descrip"
        '
        'Label_C_itemnoTextBox
        '
        Label_C_itemnoTextBox.AutoSize = True
        Label_C_itemnoTextBox.Location = New System.Drawing.Point(510, 163)
        Label_C_itemnoTextBox.Name = "Label_C_itemnoTextBox"
        Label_C_itemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_itemnoTextBox.Text = "Itemno"
        '
        'Label_C_dteupdatedTextbox
        '
        Label_C_dteupdatedTextbox.AutoSize = True
        Label_C_dteupdatedTextbox.Location = New System.Drawing.Point(700, 163)
        Label_C_dteupdatedTextbox.Name = "Label_C_dteupdatedTextbox"
        Label_C_dteupdatedTextbox.Size = New System.Drawing.Size(90, 13)
        Label_C_dteupdatedTextbox.Text = "Dteupdated"
        '
        'Label_C_dteaddedTextBox
        '
        Label_C_dteaddedTextBox.AutoSize = True
        Label_C_dteaddedTextBox.Location = New System.Drawing.Point(320, 189)
        Label_C_dteaddedTextBox.Name = "Label_C_dteaddedTextBox"
        Label_C_dteaddedTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_dteaddedTextBox.Text = "Dteadded"
        '
        'Label_C_avgboxTextBox
        '
        Label_C_avgboxTextBox.AutoSize = True
        Label_C_avgboxTextBox.Location = New System.Drawing.Point(700, 189)
        Label_C_avgboxTextBox.Name = "Label_C_avgboxTextBox"
        Label_C_avgboxTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_avgboxTextBox.Text = "Avgbox"
        '
        'Label_C_webimageTextBox
        '
        Label_C_webimageTextBox.AutoSize = True
        Label_C_webimageTextBox.Location = New System.Drawing.Point(320, 215)
        Label_C_webimageTextBox.Name = "Label_C_webimageTextBox"
        Label_C_webimageTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_webimageTextBox.Text = "Webimage"
        '
        'Label_C_webtypeComboBox
        '
        Label_C_webtypeComboBox.AutoSize = True
        Label_C_webtypeComboBox.Location = New System.Drawing.Point(510, 215)
        Label_C_webtypeComboBox.Name = "Label_C_webtypeComboBox"
        Label_C_webtypeComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_webtypeComboBox.Text = "Webtype"
        '
        'Label_C_wasteTextBox
        '
        Label_C_wasteTextBox.AutoSize = True
        Label_C_wasteTextBox.Location = New System.Drawing.Point(320, 241)
        Label_C_wasteTextBox.Name = "Label_C_wasteTextBox"
        Label_C_wasteTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_wasteTextBox.Text = "Waste"
        '
        'Label_C_dteprcchgTextBox
        '
        Label_C_dteprcchgTextBox.AutoSize = True
        Label_C_dteprcchgTextBox.Location = New System.Drawing.Point(510, 241)
        Label_C_dteprcchgTextBox.Name = "Label_C_dteprcchgTextBox"
        Label_C_dteprcchgTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_dteprcchgTextBox.Text = "Dteprcchg"
        '
        'Label_m_dtepoetaTextBox
        '
        Label_m_dtepoetaTextBox.AutoSize = True
        Label_m_dtepoetaTextBox.Location = New System.Drawing.Point(700, 241)
        Label_m_dtepoetaTextBox.Name = "Label_m_dtepoetaTextBox"
        Label_m_dtepoetaTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_dtepoetaTextBox.Text = "Dtepoeta"
        '
        'Label_m_AvailableTextBox
        '
        Label_m_AvailableTextBox.AutoSize = True
        Label_m_AvailableTextBox.Location = New System.Drawing.Point(510, 267)
        Label_m_AvailableTextBox.Name = "Label_m_AvailableTextBox"
        Label_m_AvailableTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_AvailableTextBox.Text = "Available"
        '
        'Label_m_alocTextBox
        '
        Label_m_alocTextBox.AutoSize = True
        Label_m_alocTextBox.Location = New System.Drawing.Point(700, 267)
        Label_m_alocTextBox.Name = "Label_m_alocTextBox"
        Label_m_alocTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_alocTextBox.Text = "Aloc"
        '
        'Label_m_onhandTextBox
        '
        Label_m_onhandTextBox.AutoSize = True
        Label_m_onhandTextBox.Location = New System.Drawing.Point(320, 293)
        Label_m_onhandTextBox.Name = "Label_m_onhandTextBox"
        Label_m_onhandTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_onhandTextBox.Text = "Onhand"
        '
        'Label_m_onorderTextBox
        '
        Label_m_onorderTextBox.AutoSize = True
        Label_m_onorderTextBox.Location = New System.Drawing.Point(510, 293)
        Label_m_onorderTextBox.Name = "Label_m_onorderTextBox"
        Label_m_onorderTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_onorderTextBox.Text = "Onorder"
        '
        'Label_m_reorderTextBox
        '
        Label_m_reorderTextBox.AutoSize = True
        Label_m_reorderTextBox.Location = New System.Drawing.Point(700, 293)
        Label_m_reorderTextBox.Name = "Label_m_reorderTextBox"
        Label_m_reorderTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_reorderTextBox.Text = "Reorder"
        '
        'Label_C_altqty4TextBox
        '
        Label_C_altqty4TextBox.AutoSize = True
        Label_C_altqty4TextBox.Location = New System.Drawing.Point(700, 345)
        Label_C_altqty4TextBox.Name = "Label_C_altqty4TextBox"
        Label_C_altqty4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty4TextBox.Text = "Altqty4"
        '
        'Label_C_altqty3TextBox
        '
        Label_C_altqty3TextBox.AutoSize = True
        Label_C_altqty3TextBox.Location = New System.Drawing.Point(320, 371)
        Label_C_altqty3TextBox.Name = "Label_C_altqty3TextBox"
        Label_C_altqty3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty3TextBox.Text = "Altqty3"
        '
        'Label_C_altqty2TextBox
        '
        Label_C_altqty2TextBox.AutoSize = True
        Label_C_altqty2TextBox.Location = New System.Drawing.Point(510, 371)
        Label_C_altqty2TextBox.Name = "Label_C_altqty2TextBox"
        Label_C_altqty2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty2TextBox.Text = "Altqty2"
        '
        'Label_C_altqty1TextBox
        '
        Label_C_altqty1TextBox.AutoSize = True
        Label_C_altqty1TextBox.Location = New System.Drawing.Point(700, 371)
        Label_C_altqty1TextBox.Name = "Label_C_altqty1TextBox"
        Label_C_altqty1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty1TextBox.Text = "Altqty1"
        '
        'Label_C_altuom3ComboBox
        '
        Label_C_altuom3ComboBox.AutoSize = True
        Label_C_altuom3ComboBox.Location = New System.Drawing.Point(320, 397)
        Label_C_altuom3ComboBox.Name = "Label_C_altuom3ComboBox"
        Label_C_altuom3ComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altuom3ComboBox.Text = "Altuom3"
        '
        'Label_C_altuom2ComboBox
        '
        Label_C_altuom2ComboBox.AutoSize = True
        Label_C_altuom2ComboBox.Location = New System.Drawing.Point(510, 397)
        Label_C_altuom2ComboBox.Name = "Label_C_altuom2ComboBox"
        Label_C_altuom2ComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altuom2ComboBox.Text = "Altuom2"
        '
        'Label_C_altuom1ComboBox
        '
        Label_C_altuom1ComboBox.AutoSize = True
        Label_C_altuom1ComboBox.Location = New System.Drawing.Point(700, 397)
        Label_C_altuom1ComboBox.Name = "Label_C_altuom1ComboBox"
        Label_C_altuom1ComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altuom1ComboBox.Text = "Altuom1"
        '
        'Label_C_uomComboBox
        '
        Label_C_uomComboBox.AutoSize = True
        Label_C_uomComboBox.Location = New System.Drawing.Point(320, 423)
        Label_C_uomComboBox.Name = "Label_C_uomComboBox"
        Label_C_uomComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_uomComboBox.Text = "Uom"
        '
        'Label_C_altprice4TextBox
        '
        Label_C_altprice4TextBox.AutoSize = True
        Label_C_altprice4TextBox.Location = New System.Drawing.Point(510, 423)
        Label_C_altprice4TextBox.Name = "Label_C_altprice4TextBox"
        Label_C_altprice4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice4TextBox.Text = "Altprice4"
        '
        'Label_C_altprice3TextBox
        '
        Label_C_altprice3TextBox.AutoSize = True
        Label_C_altprice3TextBox.Location = New System.Drawing.Point(700, 423)
        Label_C_altprice3TextBox.Name = "Label_C_altprice3TextBox"
        Label_C_altprice3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice3TextBox.Text = "Altprice3"
        '
        'Label_C_altprice2TextBox
        '
        Label_C_altprice2TextBox.AutoSize = True
        Label_C_altprice2TextBox.Location = New System.Drawing.Point(320, 449)
        Label_C_altprice2TextBox.Name = "Label_C_altprice2TextBox"
        Label_C_altprice2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice2TextBox.Text = "Altprice2"
        '
        'Label_C_altprice1TextBox
        '
        Label_C_altprice1TextBox.AutoSize = True
        Label_C_altprice1TextBox.Location = New System.Drawing.Point(510, 449)
        Label_C_altprice1TextBox.Name = "Label_C_altprice1TextBox"
        Label_C_altprice1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice1TextBox.Text = "Altprice1"
        '
        'Label_C_price5TextBox
        '
        Label_C_price5TextBox.AutoSize = True
        Label_C_price5TextBox.Location = New System.Drawing.Point(700, 449)
        Label_C_price5TextBox.Name = "Label_C_price5TextBox"
        Label_C_price5TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price5TextBox.Text = "Price5"
        '
        'Label_C_price4TextBox
        '
        Label_C_price4TextBox.AutoSize = True
        Label_C_price4TextBox.Location = New System.Drawing.Point(320, 475)
        Label_C_price4TextBox.Name = "Label_C_price4TextBox"
        Label_C_price4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price4TextBox.Text = "Price4"
        '
        'Label_C_price3TextBox
        '
        Label_C_price3TextBox.AutoSize = True
        Label_C_price3TextBox.Location = New System.Drawing.Point(510, 475)
        Label_C_price3TextBox.Name = "Label_C_price3TextBox"
        Label_C_price3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price3TextBox.Text = "Price3"
        '
        'Label_C_price2TextBox
        '
        Label_C_price2TextBox.AutoSize = True
        Label_C_price2TextBox.Location = New System.Drawing.Point(700, 475)
        Label_C_price2TextBox.Name = "Label_C_price2TextBox"
        Label_C_price2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price2TextBox.Text = "Price2"
        '
        'Label_C_price1TextBox
        '
        Label_C_price1TextBox.AutoSize = True
        Label_C_price1TextBox.Location = New System.Drawing.Point(320, 501)
        Label_C_price1TextBox.Name = "Label_C_price1TextBox"
        Label_C_price1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price1TextBox.Text = "Price1"
        '
        'Label_C_costTextBox
        '
        Label_C_costTextBox.AutoSize = True
        Label_C_costTextBox.Location = New System.Drawing.Point(510, 501)
        Label_C_costTextBox.Name = "Label_C_costTextBox"
        Label_C_costTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_costTextBox.Text = "Cost"
        '
        'Label_C_warehouseTextBox
        '
        Label_C_warehouseTextBox.AutoSize = True
        Label_C_warehouseTextBox.Location = New System.Drawing.Point(510, 579)
        Label_C_warehouseTextBox.Name = "Label_C_warehouseTextBox"
        Label_C_warehouseTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_warehouseTextBox.Text = "Warehouse"
        '
        'Label_C_keyidTextBox
        '
        Label_C_keyidTextBox.AutoSize = True
        Label_C_keyidTextBox.Location = New System.Drawing.Point(320, 605)
        Label_C_keyidTextBox.Name = "Label_C_keyidTextBox"
        Label_C_keyidTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_keyidTextBox.Text = "Keyid"
        '
        'Label_C_lstsyncTextBox
        '
        Label_C_lstsyncTextBox.AutoSize = True
        Label_C_lstsyncTextBox.Location = New System.Drawing.Point(510, 605)
        Label_C_lstsyncTextBox.Name = "Label_C_lstsyncTextBox"
        Label_C_lstsyncTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lstsyncTextBox.Text = "Lstsync"
        '
        'Label_m_RightLimitChr
        '
        Label_m_RightLimitChr.AutoSize = True
        Label_m_RightLimitChr.Location = New System.Drawing.Point(320, 631)
        Label_m_RightLimitChr.Name = "Label_m_RightLimitChr"
        Label_m_RightLimitChr.Size = New System.Drawing.Size(90, 13)
        Label_m_RightLimitChr.Text = "Right Limit Chr"
        '
        'Label_m_LeftLimitChr
        '
        Label_m_LeftLimitChr.AutoSize = True
        Label_m_LeftLimitChr.Location = New System.Drawing.Point(510, 631)
        Label_m_LeftLimitChr.Name = "Label_m_LeftLimitChr"
        Label_m_LeftLimitChr.Size = New System.Drawing.Size(90, 13)
        Label_m_LeftLimitChr.Text = "Left Limit Chr"
        '
        'Label_C_popcodeTextBox
        '
        Label_C_popcodeTextBox.AutoSize = True
        Label_C_popcodeTextBox.Location = New System.Drawing.Point(700, 631)
        Label_C_popcodeTextBox.Name = "Label_C_popcodeTextBox"
        Label_C_popcodeTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_popcodeTextBox.Text = "Popcode"
        '
        'QuickInvt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.C_frmtypeComboBox)
        Me.Controls.Add(Me.CmdPaste)
        Me.Controls.Add(Me.C_colorComboBox)
        Me.Controls.Add(Me.C_altitemsTextBox)
        Me.Controls.Add(Me.C_auxitemnoTextBox)
        Me.Controls.Add(Me.C_vpartnoTextBox)
        Me.Controls.Add(Me.C_catalogTextBox)
        Me.Controls.Add(Me.C_vendnoTextBox)
        Me.Controls.Add(Me.C_type2TextBox)
        Me.Controls.Add(Me.C_nonstockCheckBox)
        Me.Controls.Add(Me.C_taxableCheckBox)
        Me.Controls.Add(Me.C_locationTextBox)
        Me.Controls.Add(Me.C_typeComboBox)
        Me.Controls.Add(Me.C_iwidthComboBox)
        Me.Controls.Add(Me.C_classComboBox)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.C_itemnoTextBox)
        Me.Controls.Add(Me.C_dteupdatedTextbox)
        Me.Controls.Add(Me.C_dteaddedTextBox)
        Me.Controls.Add(Me.C_discontinuedCheckBox)
        Me.Controls.Add(Me.C_avgboxTextBox)
        Me.Controls.Add(Me.C_webimageTextBox)
        Me.Controls.Add(Me.C_webtypeComboBox)
        Me.Controls.Add(Me.C_websiteCheckBox)
        Me.Controls.Add(Me.C_wasteTextBox)
        Me.Controls.Add(Me.C_dteprcchgTextBox)
        Me.Controls.Add(Me.m_dtepoetaTextBox)
        Me.Controls.Add(Me.m_pointlockCheckBox)
        Me.Controls.Add(Me.m_AvailableTextBox)
        Me.Controls.Add(Me.m_alocTextBox)
        Me.Controls.Add(Me.m_onhandTextBox)
        Me.Controls.Add(Me.m_onorderTextBox)
        Me.Controls.Add(Me.m_reorderTextBox)
        Me.Controls.Add(Me.C_altdisc4CheckBox)
        Me.Controls.Add(Me.C_altdisc3CheckBox)
        Me.Controls.Add(Me.C_activeCheckBox)
        Me.Controls.Add(Me.C_altdisc2CheckBox)
        Me.Controls.Add(Me.C_altdisc1CheckBox)
        Me.Controls.Add(Me.C_altqty4TextBox)
        Me.Controls.Add(Me.C_altqty3TextBox)
        Me.Controls.Add(Me.C_altqty2TextBox)
        Me.Controls.Add(Me.C_altqty1TextBox)
        Me.Controls.Add(Me.C_altuom3ComboBox)
        Me.Controls.Add(Me.C_altuom2ComboBox)
        Me.Controls.Add(Me.C_altuom1ComboBox)
        Me.Controls.Add(Me.C_uomComboBox)
        Me.Controls.Add(Me.C_altprice4TextBox)
        Me.Controls.Add(Me.C_altprice3TextBox)
        Me.Controls.Add(Me.C_altprice2TextBox)
        Me.Controls.Add(Me.C_altprice1TextBox)
        Me.Controls.Add(Me.C_price5TextBox)
        Me.Controls.Add(Me.C_price4TextBox)
        Me.Controls.Add(Me.C_price3TextBox)
        Me.Controls.Add(Me.C_price2TextBox)
        Me.Controls.Add(Me.C_price1TextBox)
        Me.Controls.Add(Me.InventoryDataGridView)
        Me.Controls.Add(Me.C_costTextBox)
        Me.Controls.Add(Me.CmdForward)
        Me.Controls.Add(Me.CmdBack)
        Me.Controls.Add(Me.CmdResetAloc)
        Me.Controls.Add(Me.m_AdjustmentOnlyCheckBox)
        Me.Controls.Add(Me.m_SortKeyIDCatalog)
        Me.Controls.Add(Me.m_SortKeyIDVendNo)
        Me.Controls.Add(Me.m_VendNoRadio)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.m_ItemNoRadio)
        Me.Controls.Add(Me.m_DescripRadio)
        Me.Controls.Add(Me.m_VPNRadio)
        Me.Controls.Add(Me.m_AuxRadio)
        Me.Controls.Add(Me.m_CatalogRadio)
        Me.Controls.Add(Me.m_WarehouseCheckBox)
        Me.Controls.Add(Me.C_warehouseTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.C_lstsyncTextBox)
        Me.Controls.Add(Me.m_SaveAtApply)
        Me.Controls.Add(Me.m_RightLimitChr)
        Me.Controls.Add(Me.m_LeftLimitChr)
        Me.Controls.Add(Me.C_popcodeTextBox)
        Me.Controls.Add(Label_C_frmtypeComboBox)
        Me.Controls.Add(Label_C_colorComboBox)
        Me.Controls.Add(Label_C_altitemsTextBox)
        Me.Controls.Add(Label_C_auxitemnoTextBox)
        Me.Controls.Add(Label_C_vpartnoTextBox)
        Me.Controls.Add(Label_C_catalogTextBox)
        Me.Controls.Add(Label_C_vendnoTextBox)
        Me.Controls.Add(Label_C_type2TextBox)
        Me.Controls.Add(Label_C_locationTextBox)
        Me.Controls.Add(Label_C_typeComboBox)
        Me.Controls.Add(Label_C_iwidthComboBox)
        Me.Controls.Add(Label_C_classComboBox)
        Me.Controls.Add(Label_C_descripTextBox)
        Me.Controls.Add(Label_C_itemnoTextBox)
        Me.Controls.Add(Label_C_dteupdatedTextbox)
        Me.Controls.Add(Label_C_dteaddedTextBox)
        Me.Controls.Add(Label_C_avgboxTextBox)
        Me.Controls.Add(Label_C_webimageTextBox)
        Me.Controls.Add(Label_C_webtypeComboBox)
        Me.Controls.Add(Label_C_wasteTextBox)
        Me.Controls.Add(Label_C_dteprcchgTextBox)
        Me.Controls.Add(Label_m_dtepoetaTextBox)
        Me.Controls.Add(Label_m_AvailableTextBox)
        Me.Controls.Add(Label_m_alocTextBox)
        Me.Controls.Add(Label_m_onhandTextBox)
        Me.Controls.Add(Label_m_onorderTextBox)
        Me.Controls.Add(Label_m_reorderTextBox)
        Me.Controls.Add(Label_C_altqty4TextBox)
        Me.Controls.Add(Label_C_altqty3TextBox)
        Me.Controls.Add(Label_C_altqty2TextBox)
        Me.Controls.Add(Label_C_altqty1TextBox)
        Me.Controls.Add(Label_C_altuom3ComboBox)
        Me.Controls.Add(Label_C_altuom2ComboBox)
        Me.Controls.Add(Label_C_altuom1ComboBox)
        Me.Controls.Add(Label_C_uomComboBox)
        Me.Controls.Add(Label_C_altprice4TextBox)
        Me.Controls.Add(Label_C_altprice3TextBox)
        Me.Controls.Add(Label_C_altprice2TextBox)
        Me.Controls.Add(Label_C_altprice1TextBox)
        Me.Controls.Add(Label_C_price5TextBox)
        Me.Controls.Add(Label_C_price4TextBox)
        Me.Controls.Add(Label_C_price3TextBox)
        Me.Controls.Add(Label_C_price2TextBox)
        Me.Controls.Add(Label_C_price1TextBox)
        Me.Controls.Add(Label_C_costTextBox)
        Me.Controls.Add(Label_C_warehouseTextBox)
        Me.Controls.Add(Label_C_keyidTextBox)
        Me.Controls.Add(Label_C_lstsyncTextBox)
        Me.Controls.Add(Label_m_RightLimitChr)
        Me.Controls.Add(Label_m_LeftLimitChr)
        Me.Controls.Add(Label_C_popcodeTextBox)
        Me.MaximizeBox = False
        Me.Name = "QuickInvt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Inventory Maintenance"
        CType(Me.LookUp1BindingSourceUOMpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSourceWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSourceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceWebType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceUOM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceUOM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceUOM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSourceMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSourceKit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSourceKit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
