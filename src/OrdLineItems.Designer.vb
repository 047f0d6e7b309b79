Partial Class OrdLineItems
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label126 As System.Windows.Forms.Label
        Dim Label125 As System.Windows.Forms.Label
        Dim Label118 As System.Windows.Forms.Label
        Dim Label117 As System.Windows.Forms.Label
        Dim Label116 As System.Windows.Forms.Label
        Dim Label115 As System.Windows.Forms.Label
        Dim Label114 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label87 As System.Windows.Forms.Label
        Dim Label83 As System.Windows.Forms.Label
        Dim Label80 As System.Windows.Forms.Label
        Dim Label81 As System.Windows.Forms.Label
        Dim Label79 As System.Windows.Forms.Label
        Dim Label78 As System.Windows.Forms.Label
        Dim Label68 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim C_itemnoLabel As System.Windows.Forms.Label
        Dim Label124 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label127 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim C_shipfromLabel As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim C_footage2Label As System.Windows.Forms.Label
        Dim C_footageLabel As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label73 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim C_avgboxLabel As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label
        Dim C_price5Label As System.Windows.Forms.Label
        Dim C_price4Label As System.Windows.Forms.Label
        Dim C_price3Label As System.Windows.Forms.Label
        Dim C_price2Label As System.Windows.Forms.Label
        Dim C_altqty4Label As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim C_price1Label As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label132 As System.Windows.Forms.Label
        Dim Label133 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim C_catalogLabel As System.Windows.Forms.Label
        Dim C_vendnoLabel As System.Windows.Forms.Label
        Dim C_colorLabel As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim C_warehouseLabel As System.Windows.Forms.Label
        Dim C_mcrabbetLabel As System.Windows.Forms.Label
        Dim C_mcheightLabel As System.Windows.Forms.Label
        Dim C_mcwidthLabel As System.Windows.Forms.Label
        Dim Label119 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdLineItems))
        Me.m_TypeSaleLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.m_CutBot3 = New System.Windows.Forms.TextBox()
        Me.m_CutBot2 = New System.Windows.Forms.TextBox()
        Me.m_CutBot1 = New System.Windows.Forms.TextBox()
        Me.m_CutTop3 = New System.Windows.Forms.TextBox()
        Me.m_CutTop2 = New System.Windows.Forms.TextBox()
        Me.m_CutTop1 = New System.Windows.Forms.TextBox()
        Me.m_CutRight3 = New System.Windows.Forms.TextBox()
        Me.m_CutRight2 = New System.Windows.Forms.TextBox()
        Me.m_CutRight1 = New System.Windows.Forms.TextBox()
        Me.m_CutLeft3 = New System.Windows.Forms.TextBox()
        Me.m_CutLeft2 = New System.Windows.Forms.TextBox()
        Me.m_CutLeft1 = New System.Windows.Forms.TextBox()
        Me.DetailC_discountonCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_outsidecutCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_chopsizeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discdepTextBox = New System.Windows.Forms.TextBox()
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
        Me.DetailC_typesaleComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.DetailC_descripTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_Available2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_usageTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipfromTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_totsaleTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sltaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_salestaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_totpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_funitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_runitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtyordTextBox = New System.Windows.Forms.TextBox()
        Me.CmdComt3Detail = New System.Windows.Forms.Button()
        Me.CmdComt2Detail = New System.Windows.Forms.Button()
        Me.CmdComt1Detail = New System.Windows.Forms.Button()
        Me.DetailC_uomTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_footageTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_spare1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_done2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_discid6TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid5CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_altidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discamtTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_addonTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_doneCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_itemkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_discid4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_aloc2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_alocTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtybackTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtyshipTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invtkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_dteshipTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aloc3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_costTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_dterequireTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_wholesaleTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_taxableTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_cytaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_cttaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sttaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_statcodeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typeorderTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_classTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_footage2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_altqtyTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.m_InvtItemPanel = New System.Windows.Forms.Panel()
        Me.ItemC_iwidthTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcrabbetTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcheightTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcwidthTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_nonstockCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_colorTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_catalogTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.m_SelAltPricingLabel = New System.Windows.Forms.Label()
        Me.CmdItemUnit5 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit4 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit3 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit2 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit1 = New System.Windows.Forms.CheckBox()
        Me.CmdSetItem = New System.Windows.Forms.Button()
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
        Me.ItemC_frmtypeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc5TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty5TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_wasteTextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.m_SubChargeLink = New System.Windows.Forms.LinkLabel()
        Me.ItemC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.m_BackToTopLink = New System.Windows.Forms.LinkLabel()
        Me.ItemC_popcodeTextBox = New System.Windows.Forms.TextBox()
        Label126 = New System.Windows.Forms.Label()
        Label125 = New System.Windows.Forms.Label()
        Label118 = New System.Windows.Forms.Label()
        Label117 = New System.Windows.Forms.Label()
        Label116 = New System.Windows.Forms.Label()
        Label115 = New System.Windows.Forms.Label()
        Label114 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label87 = New System.Windows.Forms.Label()
        Label83 = New System.Windows.Forms.Label()
        Label80 = New System.Windows.Forms.Label()
        Label81 = New System.Windows.Forms.Label()
        Label79 = New System.Windows.Forms.Label()
        Label78 = New System.Windows.Forms.Label()
        Label68 = New System.Windows.Forms.Label()
        Label69 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        C_itemnoLabel = New System.Windows.Forms.Label()
        Label124 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label127 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label72 = New System.Windows.Forms.Label()
        C_shipfromLabel = New System.Windows.Forms.Label()
        Label50 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        C_footage2Label = New System.Windows.Forms.Label()
        C_footageLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label73 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        C_avgboxLabel = New System.Windows.Forms.Label()
        Label56 = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label65 = New System.Windows.Forms.Label()
        C_price5Label = New System.Windows.Forms.Label()
        C_price4Label = New System.Windows.Forms.Label()
        C_price3Label = New System.Windows.Forms.Label()
        C_price2Label = New System.Windows.Forms.Label()
        C_altqty4Label = New System.Windows.Forms.Label()
        Label67 = New System.Windows.Forms.Label()
        C_price1Label = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label132 = New System.Windows.Forms.Label()
        Label133 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        C_catalogLabel = New System.Windows.Forms.Label()
        C_vendnoLabel = New System.Windows.Forms.Label()
        C_colorLabel = New System.Windows.Forms.Label()
        Label52 = New System.Windows.Forms.Label()
        C_warehouseLabel = New System.Windows.Forms.Label()
        C_mcrabbetLabel = New System.Windows.Forms.Label()
        C_mcheightLabel = New System.Windows.Forms.Label()
        C_mcwidthLabel = New System.Windows.Forms.Label()
        Label119 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.m_InvtItemPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label126
        '
        Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label126.Location = New System.Drawing.Point(657, 80)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(2, 115)
        Label126.TabIndex = 291
        '
        'Label125
        '
        Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label125.Location = New System.Drawing.Point(602, 80)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(2, 115)
        Label125.TabIndex = 290
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.ForeColor = System.Drawing.Color.Blue
        Label118.Location = New System.Drawing.Point(611, 120)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(15, 15)
        Label118.TabIndex = 289
        Label118.Text = "T"
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.ForeColor = System.Drawing.Color.Blue
        Label117.Location = New System.Drawing.Point(610, 182)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(16, 15)
        Label117.TabIndex = 288
        Label117.Text = "B"
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label116.ForeColor = System.Drawing.Color.Maroon
        Label116.Location = New System.Drawing.Point(663, 163)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(17, 15)
        Label116.TabIndex = 287
        Label116.Text = "R"
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.ForeColor = System.Drawing.Color.Maroon
        Label115.Location = New System.Drawing.Point(556, 162)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(15, 15)
        Label115.TabIndex = 286
        Label115.Text = "L"
        '
        'Label114
        '
        Label114.AutoSize = True
        Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label114.Location = New System.Drawing.Point(502, 99)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(59, 30)
        Label114.TabIndex = 285
        Label114.Text = "Cut Mat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Margins"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.Location = New System.Drawing.Point(790, 121)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(21, 20)
        Label42.TabIndex = 284
        Label42.Text = "X"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.Location = New System.Drawing.Point(730, 47)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(120, 15)
        Label41.TabIndex = 283
        Label41.Text = "Chop Dimensions"
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(16, 105)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(256, 15)
        Label87.TabIndex = 282
        Label87.Text = "Quantity Breaks and Discount Pricing..."
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(430, 125)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(46, 15)
        Label83.TabIndex = 281
        Label83.Text = "Level 5"
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(351, 125)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(46, 15)
        Label80.TabIndex = 280
        Label80.Text = "Level 4"
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(272, 125)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(46, 15)
        Label81.TabIndex = 279
        Label81.Text = "Level 3"
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(192, 125)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(46, 15)
        Label79.TabIndex = 278
        Label79.Text = "Level 2"
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(14, 172)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(60, 15)
        Label78.TabIndex = 277
        Label78.Text = "Quantitiy.."
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label68.Location = New System.Drawing.Point(14, 149)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(68, 15)
        Label68.TabIndex = 276
        Label68.Text = "Disc Price.."
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.Location = New System.Drawing.Point(114, 125)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(46, 15)
        Label69.TabIndex = 275
        Label69.Text = "Level 1"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.Location = New System.Drawing.Point(146, 50)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(92, 15)
        Label36.TabIndex = 273
        Label36.Text = "Description..."
        '
        'C_itemnoLabel
        '
        C_itemnoLabel.AutoSize = True
        C_itemnoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_itemnoLabel.Location = New System.Drawing.Point(19, 50)
        C_itemnoLabel.Name = "C_itemnoLabel"
        C_itemnoLabel.Size = New System.Drawing.Size(69, 15)
        C_itemnoLabel.TabIndex = 272
        C_itemnoLabel.Text = "Item No..."
        '
        'Label124
        '
        Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label124.Location = New System.Drawing.Point(604, 141)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(53, 2)
        Label124.TabIndex = 292
        '
        'Label2
        '
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label2.Location = New System.Drawing.Point(715, 68)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(163, 2)
        Label2.TabIndex = 293
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label3.Location = New System.Drawing.Point(715, 194)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(163, 2)
        Label3.TabIndex = 294
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label4.Location = New System.Drawing.Point(714, 69)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(2, 127)
        Label4.TabIndex = 295
        '
        'Label5
        '
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label5.Location = New System.Drawing.Point(878, 69)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(2, 127)
        Label5.TabIndex = 296
        '
        'Label127
        '
        Label127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label127.Location = New System.Drawing.Point(6, 211)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(885, 2)
        Label127.TabIndex = 297
        '
        'Label6
        '
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label6.Location = New System.Drawing.Point(497, 98)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(2, 106)
        Label6.TabIndex = 301
        '
        'Label7
        '
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label7.Location = New System.Drawing.Point(6, 98)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(2, 106)
        Label7.TabIndex = 300
        '
        'Label8
        '
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label8.Location = New System.Drawing.Point(7, 202)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(490, 2)
        Label8.TabIndex = 299
        '
        'Label9
        '
        Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label9.Location = New System.Drawing.Point(7, 98)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(490, 2)
        Label9.TabIndex = 298
        '
        'Label10
        '
        Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label10.Location = New System.Drawing.Point(9, 37)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(885, 2)
        Label10.TabIndex = 302
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.ForeColor = System.Drawing.Color.DarkRed
        Label72.Location = New System.Drawing.Point(834, 298)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(50, 13)
        Label72.TabIndex = 336
        Label72.Text = "Available"
        '
        'C_shipfromLabel
        '
        C_shipfromLabel.AutoSize = True
        C_shipfromLabel.Location = New System.Drawing.Point(573, 323)
        C_shipfromLabel.Name = "C_shipfromLabel"
        C_shipfromLabel.Size = New System.Drawing.Size(70, 15)
        C_shipfromLabel.TabIndex = 312
        C_shipfromLabel.Text = "ShipFrom..."
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.Location = New System.Drawing.Point(670, 223)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(30, 15)
        Label50.TabIndex = 331
        Label50.Text = "Tax"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.Location = New System.Drawing.Point(711, 240)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(70, 15)
        Label49.TabIndex = 330
        Label49.Text = "Sales Tax"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.Location = New System.Drawing.Point(807, 224)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(72, 30)
        Label48.TabIndex = 329
        Label48.Text = "Extended" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total Sale"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.Location = New System.Drawing.Point(592, 223)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(72, 30)
        Label47.TabIndex = 328
        Label47.Text = "Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total Sale"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.Location = New System.Drawing.Point(499, 223)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(70, 30)
        Label46.TabIndex = 327
        Label46.Text = "Final" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(328, 224)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(63, 30)
        Label45.TabIndex = 326
        Label45.Text = "Manual" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Discount"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.Location = New System.Drawing.Point(404, 223)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(70, 30)
        Label44.TabIndex = 325
        Label44.Text = "Discount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(245, 223)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(70, 30)
        Label43.TabIndex = 324
        Label43.Text = "Regular" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(16, 240)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(67, 15)
        Label40.TabIndex = 323
        Label40.Text = "Order Qty"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(96, 240)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(39, 15)
        Label39.TabIndex = 322
        Label39.Text = "UOM"
        '
        'C_footage2Label
        '
        C_footage2Label.AutoSize = True
        C_footage2Label.Location = New System.Drawing.Point(763, 295)
        C_footage2Label.Name = "C_footage2Label"
        C_footage2Label.Size = New System.Drawing.Size(43, 15)
        C_footage2Label.TabIndex = 313
        C_footage2Label.Text = "Usage"
        '
        'C_footageLabel
        '
        C_footageLabel.AutoSize = True
        C_footageLabel.Location = New System.Drawing.Point(644, 293)
        C_footageLabel.Name = "C_footageLabel"
        C_footageLabel.Size = New System.Drawing.Size(84, 15)
        C_footageLabel.TabIndex = 310
        C_footageLabel.Text = "Chop Footage"
        '
        'Label11
        '
        Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label11.Location = New System.Drawing.Point(7, 369)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(885, 2)
        Label11.TabIndex = 379
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New System.Drawing.Point(536, 41)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(58, 28)
        Label73.TabIndex = 276
        Label73.Text = "Alternate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selection"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(440, 75)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(55, 14)
        Label71.TabIndex = 275
        Label71.Text = "Qty Ratio"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.Location = New System.Drawing.Point(493, 75)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(30, 14)
        Label51.TabIndex = 274
        Label51.Text = "Disc"
        '
        'C_avgboxLabel
        '
        C_avgboxLabel.AutoSize = True
        C_avgboxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_avgboxLabel.Location = New System.Drawing.Point(31, 96)
        C_avgboxLabel.Name = "C_avgboxLabel"
        C_avgboxLabel.Size = New System.Drawing.Size(53, 30)
        C_avgboxLabel.TabIndex = 245
        C_avgboxLabel.Text = "Average" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per Box:"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.Location = New System.Drawing.Point(643, 84)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(61, 15)
        Label56.TabIndex = 235
        Label56.Text = "ETA Date:"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.Location = New System.Drawing.Point(643, 62)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(57, 15)
        Label57.TabIndex = 234
        Label57.Text = "OnOrder:"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.Color.DarkRed
        Label59.Location = New System.Drawing.Point(643, 153)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(59, 15)
        Label59.TabIndex = 265
        Label59.Text = "Available:"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.Location = New System.Drawing.Point(643, 131)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(60, 15)
        Label60.TabIndex = 264
        Label60.Text = "Allocated:"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.Location = New System.Drawing.Point(643, 107)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(56, 15)
        Label61.TabIndex = 263
        Label61.Text = "OnHand:"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(102, 162)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(150, 15)
        Label62.TabIndex = 262
        Label62.Text = "Square Footage Price:"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.Location = New System.Drawing.Point(103, 95)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(135, 15)
        Label63.TabIndex = 261
        Label63.Text = "Alternate Price One:"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.Location = New System.Drawing.Point(103, 118)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(135, 15)
        Label64.TabIndex = 260
        Label64.Text = "Alternate Price Two:"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(103, 140)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(146, 15)
        Label65.TabIndex = 259
        Label65.Text = "Alternate Price Three:"
        '
        'C_price5Label
        '
        C_price5Label.AutoSize = True
        C_price5Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price5Label.Location = New System.Drawing.Point(194, 55)
        C_price5Label.Name = "C_price5Label"
        C_price5Label.Size = New System.Drawing.Size(54, 14)
        C_price5Label.TabIndex = 242
        C_price5Label.Text = "Split Box"
        '
        'C_price4Label
        '
        C_price4Label.AutoSize = True
        C_price4Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price4Label.Location = New System.Drawing.Point(258, 55)
        C_price4Label.Name = "C_price4Label"
        C_price4Label.Size = New System.Drawing.Size(51, 14)
        C_price4Label.TabIndex = 239
        C_price4Label.Text = "Unit/Box"
        '
        'C_price3Label
        '
        C_price3Label.AutoSize = True
        C_price3Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price3Label.Location = New System.Drawing.Point(133, 55)
        C_price3Label.Name = "C_price3Label"
        C_price3Label.Size = New System.Drawing.Size(53, 14)
        C_price3Label.TabIndex = 238
        C_price3Label.Text = "Join/C-A"
        '
        'C_price2Label
        '
        C_price2Label.AutoSize = True
        C_price2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price2Label.Location = New System.Drawing.Point(74, 55)
        C_price2Label.Name = "C_price2Label"
        C_price2Label.Size = New System.Drawing.Size(46, 14)
        C_price2Label.TabIndex = 237
        C_price2Label.Text = "Length"
        '
        'C_altqty4Label
        '
        C_altqty4Label.AutoSize = True
        C_altqty4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_altqty4Label.Location = New System.Drawing.Point(344, 161)
        C_altqty4Label.Name = "C_altqty4Label"
        C_altqty4Label.Size = New System.Drawing.Size(98, 15)
        C_altqty4Label.TabIndex = 254
        C_altqty4Label.Text = "Footage per Unit"
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.Location = New System.Drawing.Point(328, 55)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(97, 14)
        Label67.TabIndex = 250
        Label67.Text = "Unit-Of-Measure"
        '
        'C_price1Label
        '
        C_price1Label.AutoSize = True
        C_price1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price1Label.Location = New System.Drawing.Point(18, 55)
        C_price1Label.Name = "C_price1Label"
        C_price1Label.Size = New System.Drawing.Size(36, 14)
        C_price1Label.TabIndex = 236
        C_price1Label.Text = "Chop"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New System.Drawing.Point(6, 37)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(91, 15)
        Label70.TabIndex = 258
        Label70.Text = "List Pricing..."
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(3, 5)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(149, 17)
        Label12.TabIndex = 282
        Label12.Text = "Inventory Section..."
        '
        'Label132
        '
        Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label132.Location = New System.Drawing.Point(638, 34)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(2, 150)
        Label132.TabIndex = 284
        '
        'Label133
        '
        Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label133.Location = New System.Drawing.Point(530, 34)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(2, 150)
        Label133.TabIndex = 283
        '
        'Label13
        '
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label13.Location = New System.Drawing.Point(150, 34)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(625, 2)
        Label13.TabIndex = 300
        '
        'Label14
        '
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label14.Location = New System.Drawing.Point(5, 183)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(770, 2)
        Label14.TabIndex = 301
        '
        'Label15
        '
        Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label15.Location = New System.Drawing.Point(341, 415)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(490, 2)
        Label15.TabIndex = 384
        '
        'C_catalogLabel
        '
        C_catalogLabel.AutoSize = True
        C_catalogLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_catalogLabel.Location = New System.Drawing.Point(469, 217)
        C_catalogLabel.Name = "C_catalogLabel"
        C_catalogLabel.Size = New System.Drawing.Size(52, 15)
        C_catalogLabel.TabIndex = 303
        C_catalogLabel.Text = "Catalog:"
        '
        'C_vendnoLabel
        '
        C_vendnoLabel.AutoSize = True
        C_vendnoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_vendnoLabel.Location = New System.Drawing.Point(468, 194)
        C_vendnoLabel.Name = "C_vendnoLabel"
        C_vendnoLabel.Size = New System.Drawing.Size(49, 15)
        C_vendnoLabel.TabIndex = 302
        C_vendnoLabel.Text = "Vendor:"
        '
        'C_colorLabel
        '
        C_colorLabel.AutoSize = True
        C_colorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_colorLabel.Location = New System.Drawing.Point(4, 215)
        C_colorLabel.Name = "C_colorLabel"
        C_colorLabel.Size = New System.Drawing.Size(39, 15)
        C_colorLabel.TabIndex = 309
        C_colorLabel.Text = "Color:"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New System.Drawing.Point(6, 192)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(36, 15)
        Label52.TabIndex = 310
        Label52.Text = "Type:"
        '
        'C_warehouseLabel
        '
        C_warehouseLabel.AutoSize = True
        C_warehouseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_warehouseLabel.Location = New System.Drawing.Point(5, 239)
        C_warehouseLabel.Name = "C_warehouseLabel"
        C_warehouseLabel.Size = New System.Drawing.Size(75, 15)
        C_warehouseLabel.TabIndex = 307
        C_warehouseLabel.Text = "WareHouse:"
        '
        'C_mcrabbetLabel
        '
        C_mcrabbetLabel.AutoSize = True
        C_mcrabbetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_mcrabbetLabel.Location = New System.Drawing.Point(184, 239)
        C_mcrabbetLabel.Name = "C_mcrabbetLabel"
        C_mcrabbetLabel.Size = New System.Drawing.Size(50, 15)
        C_mcrabbetLabel.TabIndex = 318
        C_mcrabbetLabel.Text = "Rabbet:"
        '
        'C_mcheightLabel
        '
        C_mcheightLabel.AutoSize = True
        C_mcheightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_mcheightLabel.Location = New System.Drawing.Point(185, 217)
        C_mcheightLabel.Name = "C_mcheightLabel"
        C_mcheightLabel.Size = New System.Drawing.Size(46, 15)
        C_mcheightLabel.TabIndex = 316
        C_mcheightLabel.Text = "Height:"
        '
        'C_mcwidthLabel
        '
        C_mcwidthLabel.AutoSize = True
        C_mcwidthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_mcwidthLabel.Location = New System.Drawing.Point(185, 195)
        C_mcwidthLabel.Name = "C_mcwidthLabel"
        C_mcwidthLabel.Size = New System.Drawing.Size(41, 15)
        C_mcwidthLabel.TabIndex = 313
        C_mcwidthLabel.Text = "Width:"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.Location = New System.Drawing.Point(346, 195)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(56, 15)
        Label119.TabIndex = 320
        Label119.Text = "UI Width:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(373, 218)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(30, 15)
        Label17.TabIndex = 357
        Label17.Text = "Loc:"
        '
        'm_TypeSaleLabel
        '
        Me.m_TypeSaleLabel.AutoSize = True
        Me.m_TypeSaleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TypeSaleLabel.Location = New System.Drawing.Point(448, 50)
        Me.m_TypeSaleLabel.Name = "m_TypeSaleLabel"
        Me.m_TypeSaleLabel.Size = New System.Drawing.Size(82, 15)
        Me.m_TypeSaleLabel.TabIndex = 274
        Me.m_TypeSaleLabel.Text = "Type Sale..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(390, 388)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Record...."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(742, 381)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(87, 27)
        Me.CmdCancelEdit.TabIndex = 326
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(651, 381)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(87, 27)
        Me.CmdApply.TabIndex = 322
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(6, 10)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CalendarTableAdapter = Nothing
        Me.TableAdapterManager.CardTranTableAdapter = Nothing
        Me.TableAdapterManager.DetailKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager.DistributionTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.LostSalesTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.PaymentTableAdapter = Nothing
        Me.TableAdapterManager.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManager.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManager.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManager.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WDOmasterTableAdapter = Nothing
        '
        'm_CutBot3
        '
        Me.m_CutBot3.Location = New System.Drawing.Point(631, 168)
        Me.m_CutBot3.MaxLength = 2
        Me.m_CutBot3.Name = "m_CutBot3"
        Me.m_CutBot3.Size = New System.Drawing.Size(23, 21)
        Me.m_CutBot3.TabIndex = 265
        Me.m_CutBot3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutBot2
        '
        Me.m_CutBot2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutBot2.Location = New System.Drawing.Point(631, 145)
        Me.m_CutBot2.MaxLength = 2
        Me.m_CutBot2.Name = "m_CutBot2"
        Me.m_CutBot2.Size = New System.Drawing.Size(23, 21)
        Me.m_CutBot2.TabIndex = 264
        Me.m_CutBot2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutBot1
        '
        Me.m_CutBot1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutBot1.Location = New System.Drawing.Point(608, 158)
        Me.m_CutBot1.MaxLength = 2
        Me.m_CutBot1.Name = "m_CutBot1"
        Me.m_CutBot1.Size = New System.Drawing.Size(23, 21)
        Me.m_CutBot1.TabIndex = 263
        Me.m_CutBot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutTop3
        '
        Me.m_CutTop3.Location = New System.Drawing.Point(631, 105)
        Me.m_CutTop3.MaxLength = 2
        Me.m_CutTop3.Name = "m_CutTop3"
        Me.m_CutTop3.Size = New System.Drawing.Size(23, 21)
        Me.m_CutTop3.TabIndex = 259
        Me.m_CutTop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutTop2
        '
        Me.m_CutTop2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutTop2.Location = New System.Drawing.Point(631, 82)
        Me.m_CutTop2.MaxLength = 2
        Me.m_CutTop2.Name = "m_CutTop2"
        Me.m_CutTop2.Size = New System.Drawing.Size(23, 21)
        Me.m_CutTop2.TabIndex = 258
        Me.m_CutTop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutTop1
        '
        Me.m_CutTop1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutTop1.Location = New System.Drawing.Point(608, 95)
        Me.m_CutTop1.MaxLength = 2
        Me.m_CutTop1.Name = "m_CutTop1"
        Me.m_CutTop1.Size = New System.Drawing.Size(23, 21)
        Me.m_CutTop1.TabIndex = 257
        Me.m_CutTop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutRight3
        '
        Me.m_CutRight3.Location = New System.Drawing.Point(684, 148)
        Me.m_CutRight3.MaxLength = 2
        Me.m_CutRight3.Name = "m_CutRight3"
        Me.m_CutRight3.Size = New System.Drawing.Size(23, 21)
        Me.m_CutRight3.TabIndex = 262
        Me.m_CutRight3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutRight2
        '
        Me.m_CutRight2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutRight2.Location = New System.Drawing.Point(684, 125)
        Me.m_CutRight2.MaxLength = 2
        Me.m_CutRight2.Name = "m_CutRight2"
        Me.m_CutRight2.Size = New System.Drawing.Size(23, 21)
        Me.m_CutRight2.TabIndex = 261
        Me.m_CutRight2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutRight1
        '
        Me.m_CutRight1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutRight1.Location = New System.Drawing.Point(660, 137)
        Me.m_CutRight1.MaxLength = 2
        Me.m_CutRight1.Name = "m_CutRight1"
        Me.m_CutRight1.Size = New System.Drawing.Size(23, 21)
        Me.m_CutRight1.TabIndex = 260
        Me.m_CutRight1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutLeft3
        '
        Me.m_CutLeft3.Location = New System.Drawing.Point(576, 149)
        Me.m_CutLeft3.MaxLength = 2
        Me.m_CutLeft3.Name = "m_CutLeft3"
        Me.m_CutLeft3.Size = New System.Drawing.Size(23, 21)
        Me.m_CutLeft3.TabIndex = 256
        Me.m_CutLeft3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutLeft2
        '
        Me.m_CutLeft2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutLeft2.Location = New System.Drawing.Point(576, 126)
        Me.m_CutLeft2.MaxLength = 2
        Me.m_CutLeft2.Name = "m_CutLeft2"
        Me.m_CutLeft2.Size = New System.Drawing.Size(23, 21)
        Me.m_CutLeft2.TabIndex = 255
        Me.m_CutLeft2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_CutLeft1
        '
        Me.m_CutLeft1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutLeft1.Location = New System.Drawing.Point(553, 137)
        Me.m_CutLeft1.MaxLength = 2
        Me.m_CutLeft1.Name = "m_CutLeft1"
        Me.m_CutLeft1.Size = New System.Drawing.Size(23, 21)
        Me.m_CutLeft1.TabIndex = 254
        Me.m_CutLeft1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_discountonCheckBox
        '
        Me.DetailC_discountonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_discounton", True))
        Me.DetailC_discountonCheckBox.Location = New System.Drawing.Point(336, 103)
        Me.DetailC_discountonCheckBox.Name = "DetailC_discountonCheckBox"
        Me.DetailC_discountonCheckBox.Size = New System.Drawing.Size(146, 23)
        Me.DetailC_discountonCheckBox.TabIndex = 253
        Me.DetailC_discountonCheckBox.TabStop = False
        Me.DetailC_discountonCheckBox.Text = "Discount Pricing On"
        Me.DetailC_discountonCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_outsidecutCheckBox
        '
        Me.DetailC_outsidecutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_outsidecut", True))
        Me.DetailC_outsidecutCheckBox.Location = New System.Drawing.Point(722, 74)
        Me.DetailC_outsidecutCheckBox.Name = "DetailC_outsidecutCheckBox"
        Me.DetailC_outsidecutCheckBox.Size = New System.Drawing.Size(105, 23)
        Me.DetailC_outsidecutCheckBox.TabIndex = 240
        Me.DetailC_outsidecutCheckBox.TabStop = False
        Me.DetailC_outsidecutCheckBox.Text = "OutSide Cut?"
        Me.DetailC_outsidecutCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_chopsizeTextBox
        '
        Me.DetailC_chopsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_chopsize", True))
        Me.DetailC_chopsizeTextBox.Location = New System.Drawing.Point(723, 165)
        Me.DetailC_chopsizeTextBox.MaxLength = 25
        Me.DetailC_chopsizeTextBox.Name = "DetailC_chopsizeTextBox"
        Me.DetailC_chopsizeTextBox.ReadOnly = True
        Me.DetailC_chopsizeTextBox.Size = New System.Drawing.Size(151, 21)
        Me.DetailC_chopsizeTextBox.TabIndex = 237
        Me.DetailC_chopsizeTextBox.TabStop = False
        Me.DetailC_chopsizeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DetailC_right3TextBox
        '
        Me.DetailC_right3TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_right3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_right3TextBox.Location = New System.Drawing.Point(847, 133)
        Me.DetailC_right3TextBox.MaxLength = 2
        Me.DetailC_right3TextBox.Name = "DetailC_right3TextBox"
        Me.DetailC_right3TextBox.Size = New System.Drawing.Size(25, 21)
        Me.DetailC_right3TextBox.TabIndex = 271
        Me.DetailC_right3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_right2TextBox
        '
        Me.DetailC_right2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_right2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_right2TextBox.Location = New System.Drawing.Point(847, 107)
        Me.DetailC_right2TextBox.MaxLength = 2
        Me.DetailC_right2TextBox.Name = "DetailC_right2TextBox"
        Me.DetailC_right2TextBox.Size = New System.Drawing.Size(25, 21)
        Me.DetailC_right2TextBox.TabIndex = 270
        Me.DetailC_right2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_right1TextBox
        '
        Me.DetailC_right1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_right1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_right1TextBox.Location = New System.Drawing.Point(815, 120)
        Me.DetailC_right1TextBox.MaxLength = 3
        Me.DetailC_right1TextBox.Name = "DetailC_right1TextBox"
        Me.DetailC_right1TextBox.Size = New System.Drawing.Size(28, 21)
        Me.DetailC_right1TextBox.TabIndex = 269
        Me.DetailC_right1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_left3TextBox
        '
        Me.DetailC_left3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_left3TextBox.Location = New System.Drawing.Point(758, 133)
        Me.DetailC_left3TextBox.MaxLength = 2
        Me.DetailC_left3TextBox.Name = "DetailC_left3TextBox"
        Me.DetailC_left3TextBox.Size = New System.Drawing.Size(25, 21)
        Me.DetailC_left3TextBox.TabIndex = 268
        Me.DetailC_left3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_left2TextBox
        '
        Me.DetailC_left2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_left2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_left2TextBox.Location = New System.Drawing.Point(758, 107)
        Me.DetailC_left2TextBox.MaxLength = 2
        Me.DetailC_left2TextBox.Name = "DetailC_left2TextBox"
        Me.DetailC_left2TextBox.Size = New System.Drawing.Size(25, 21)
        Me.DetailC_left2TextBox.TabIndex = 267
        Me.DetailC_left2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_left1TextBox
        '
        Me.DetailC_left1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_left1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_left1TextBox.Location = New System.Drawing.Point(727, 120)
        Me.DetailC_left1TextBox.MaxLength = 3
        Me.DetailC_left1TextBox.Name = "DetailC_left1TextBox"
        Me.DetailC_left1TextBox.Size = New System.Drawing.Size(28, 21)
        Me.DetailC_left1TextBox.TabIndex = 266
        Me.DetailC_left1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_discdepTextBox
        '
        Me.DetailC_discdepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discdep", True))
        Me.DetailC_discdepTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailC_discdepTextBox.Location = New System.Drawing.Point(15, 121)
        Me.DetailC_discdepTextBox.MaxLength = 10
        Me.DetailC_discdepTextBox.Name = "DetailC_discdepTextBox"
        Me.DetailC_discdepTextBox.ReadOnly = True
        Me.DetailC_discdepTextBox.Size = New System.Drawing.Size(87, 20)
        Me.DetailC_discdepTextBox.TabIndex = 239
        Me.DetailC_discdepTextBox.TabStop = False
        Me.DetailC_discdepTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DetailC_aqty5TextBox
        '
        Me.DetailC_aqty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_aqty5TextBox.Location = New System.Drawing.Point(422, 170)
        Me.DetailC_aqty5TextBox.MaxLength = 5
        Me.DetailC_aqty5TextBox.Name = "DetailC_aqty5TextBox"
        Me.DetailC_aqty5TextBox.ReadOnly = True
        Me.DetailC_aqty5TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aqty5TextBox.TabIndex = 243
        Me.DetailC_aqty5TextBox.TabStop = False
        Me.DetailC_aqty5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aqty4TextBox
        '
        Me.DetailC_aqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_aqty4TextBox.Location = New System.Drawing.Point(343, 170)
        Me.DetailC_aqty4TextBox.MaxLength = 5
        Me.DetailC_aqty4TextBox.Name = "DetailC_aqty4TextBox"
        Me.DetailC_aqty4TextBox.ReadOnly = True
        Me.DetailC_aqty4TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aqty4TextBox.TabIndex = 242
        Me.DetailC_aqty4TextBox.TabStop = False
        Me.DetailC_aqty4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aqty3TextBox
        '
        Me.DetailC_aqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_aqty3TextBox.Location = New System.Drawing.Point(264, 170)
        Me.DetailC_aqty3TextBox.MaxLength = 5
        Me.DetailC_aqty3TextBox.Name = "DetailC_aqty3TextBox"
        Me.DetailC_aqty3TextBox.ReadOnly = True
        Me.DetailC_aqty3TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aqty3TextBox.TabIndex = 245
        Me.DetailC_aqty3TextBox.TabStop = False
        Me.DetailC_aqty3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aqty2TextBox
        '
        Me.DetailC_aqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_aqty2TextBox.Location = New System.Drawing.Point(184, 170)
        Me.DetailC_aqty2TextBox.MaxLength = 5
        Me.DetailC_aqty2TextBox.Name = "DetailC_aqty2TextBox"
        Me.DetailC_aqty2TextBox.ReadOnly = True
        Me.DetailC_aqty2TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aqty2TextBox.TabIndex = 244
        Me.DetailC_aqty2TextBox.TabStop = False
        Me.DetailC_aqty2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aqty1TextBox
        '
        Me.DetailC_aqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.DetailC_aqty1TextBox.Location = New System.Drawing.Point(105, 170)
        Me.DetailC_aqty1TextBox.MaxLength = 5
        Me.DetailC_aqty1TextBox.Name = "DetailC_aqty1TextBox"
        Me.DetailC_aqty1TextBox.ReadOnly = True
        Me.DetailC_aqty1TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aqty1TextBox.TabIndex = 241
        Me.DetailC_aqty1TextBox.TabStop = False
        Me.DetailC_aqty1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aprice5TextBox
        '
        Me.DetailC_aprice5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_aprice5TextBox.Location = New System.Drawing.Point(422, 145)
        Me.DetailC_aprice5TextBox.MaxLength = 10
        Me.DetailC_aprice5TextBox.Name = "DetailC_aprice5TextBox"
        Me.DetailC_aprice5TextBox.ReadOnly = True
        Me.DetailC_aprice5TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aprice5TextBox.TabIndex = 238
        Me.DetailC_aprice5TextBox.TabStop = False
        Me.DetailC_aprice5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aprice4TextBox
        '
        Me.DetailC_aprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_aprice4TextBox.Location = New System.Drawing.Point(343, 145)
        Me.DetailC_aprice4TextBox.MaxLength = 10
        Me.DetailC_aprice4TextBox.Name = "DetailC_aprice4TextBox"
        Me.DetailC_aprice4TextBox.ReadOnly = True
        Me.DetailC_aprice4TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aprice4TextBox.TabIndex = 248
        Me.DetailC_aprice4TextBox.TabStop = False
        Me.DetailC_aprice4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aprice3TextBox
        '
        Me.DetailC_aprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_aprice3TextBox.Location = New System.Drawing.Point(264, 145)
        Me.DetailC_aprice3TextBox.MaxLength = 10
        Me.DetailC_aprice3TextBox.Name = "DetailC_aprice3TextBox"
        Me.DetailC_aprice3TextBox.ReadOnly = True
        Me.DetailC_aprice3TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aprice3TextBox.TabIndex = 250
        Me.DetailC_aprice3TextBox.TabStop = False
        Me.DetailC_aprice3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aprice2TextBox
        '
        Me.DetailC_aprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_aprice2TextBox.Location = New System.Drawing.Point(184, 145)
        Me.DetailC_aprice2TextBox.MaxLength = 10
        Me.DetailC_aprice2TextBox.Name = "DetailC_aprice2TextBox"
        Me.DetailC_aprice2TextBox.ReadOnly = True
        Me.DetailC_aprice2TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aprice2TextBox.TabIndex = 249
        Me.DetailC_aprice2TextBox.TabStop = False
        Me.DetailC_aprice2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_aprice1TextBox
        '
        Me.DetailC_aprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_aprice1TextBox.Location = New System.Drawing.Point(105, 145)
        Me.DetailC_aprice1TextBox.MaxLength = 10
        Me.DetailC_aprice1TextBox.Name = "DetailC_aprice1TextBox"
        Me.DetailC_aprice1TextBox.ReadOnly = True
        Me.DetailC_aprice1TextBox.Size = New System.Drawing.Size(69, 21)
        Me.DetailC_aprice1TextBox.TabIndex = 246
        Me.DetailC_aprice1TextBox.TabStop = False
        Me.DetailC_aprice1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_typesaleComboBox
        '
        Me.DetailC_typesaleComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DetailC_typesaleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typesale", True))
        Me.DetailC_typesaleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DetailsBindingSource, "c_typesale", True))
        Me.DetailC_typesaleComboBox.DataSource = Me.SelOptionsBindingSource
        Me.DetailC_typesaleComboBox.DisplayMember = "c_selname"
        Me.DetailC_typesaleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DetailC_typesaleComboBox.FormattingEnabled = True
        Me.DetailC_typesaleComboBox.Location = New System.Drawing.Point(450, 70)
        Me.DetailC_typesaleComboBox.Name = "DetailC_typesaleComboBox"
        Me.DetailC_typesaleComboBox.Size = New System.Drawing.Size(140, 23)
        Me.DetailC_typesaleComboBox.TabIndex = 252
        Me.DetailC_typesaleComboBox.ValueMember = "c_selname"
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSource.Filter = "c_active = True and c_typeid = '03' and c_level = '2'"
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailC_descripTextBox
        '
        Me.DetailC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_descrip", True))
        Me.DetailC_descripTextBox.Location = New System.Drawing.Point(148, 70)
        Me.DetailC_descripTextBox.MaxLength = 50
        Me.DetailC_descripTextBox.Name = "DetailC_descripTextBox"
        Me.DetailC_descripTextBox.Size = New System.Drawing.Size(291, 21)
        Me.DetailC_descripTextBox.TabIndex = 251
        '
        'DetailC_itemnoTextBox
        '
        Me.DetailC_itemnoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemno", True))
        Me.DetailC_itemnoTextBox.Location = New System.Drawing.Point(21, 70)
        Me.DetailC_itemnoTextBox.MaxLength = 15
        Me.DetailC_itemnoTextBox.Name = "DetailC_itemnoTextBox"
        Me.DetailC_itemnoTextBox.ReadOnly = True
        Me.DetailC_itemnoTextBox.Size = New System.Drawing.Size(116, 21)
        Me.DetailC_itemnoTextBox.TabIndex = 247
        Me.DetailC_itemnoTextBox.TabStop = False
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
        Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp1TableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp2TableAdapter = Nothing
        Me.TableAdapterManagerSys.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SalesCallTableAdapter = Nothing
        Me.TableAdapterManagerSys.SelOptionsTableAdapter = Me.SelOptionsTableAdapter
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
        'm_Available2TextBox
        '
        Me.m_Available2TextBox.ForeColor = System.Drawing.Color.DarkRed
        Me.m_Available2TextBox.Location = New System.Drawing.Point(814, 316)
        Me.m_Available2TextBox.MaxLength = 12
        Me.m_Available2TextBox.Name = "m_Available2TextBox"
        Me.m_Available2TextBox.ReadOnly = True
        Me.m_Available2TextBox.Size = New System.Drawing.Size(75, 21)
        Me.m_Available2TextBox.TabIndex = 335
        Me.m_Available2TextBox.TabStop = False
        Me.m_Available2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_usageTextBox
        '
        Me.DetailC_usageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_usage", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_usageTextBox.Location = New System.Drawing.Point(733, 316)
        Me.DetailC_usageTextBox.MaxLength = 12
        Me.DetailC_usageTextBox.Name = "DetailC_usageTextBox"
        Me.DetailC_usageTextBox.ReadOnly = True
        Me.DetailC_usageTextBox.Size = New System.Drawing.Size(75, 21)
        Me.DetailC_usageTextBox.TabIndex = 309
        Me.DetailC_usageTextBox.TabStop = False
        Me.DetailC_usageTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_shipfromTextBox
        '
        Me.DetailC_shipfromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipfrom", True))
        Me.DetailC_shipfromTextBox.Location = New System.Drawing.Point(577, 342)
        Me.DetailC_shipfromTextBox.MaxLength = 65
        Me.DetailC_shipfromTextBox.Name = "DetailC_shipfromTextBox"
        Me.DetailC_shipfromTextBox.ReadOnly = True
        Me.DetailC_shipfromTextBox.Size = New System.Drawing.Size(312, 21)
        Me.DetailC_shipfromTextBox.TabIndex = 314
        Me.DetailC_shipfromTextBox.TabStop = False
        '
        'DetailC_comt3TextBox
        '
        Me.DetailC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt3", True))
        Me.DetailC_comt3TextBox.Location = New System.Drawing.Point(45, 342)
        Me.DetailC_comt3TextBox.MaxLength = 65
        Me.DetailC_comt3TextBox.Name = "DetailC_comt3TextBox"
        Me.DetailC_comt3TextBox.Size = New System.Drawing.Size(524, 21)
        Me.DetailC_comt3TextBox.TabIndex = 321
        '
        'DetailC_comt2TextBox
        '
        Me.DetailC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt2", True))
        Me.DetailC_comt2TextBox.Location = New System.Drawing.Point(45, 317)
        Me.DetailC_comt2TextBox.MaxLength = 65
        Me.DetailC_comt2TextBox.Name = "DetailC_comt2TextBox"
        Me.DetailC_comt2TextBox.Size = New System.Drawing.Size(524, 21)
        Me.DetailC_comt2TextBox.TabIndex = 320
        '
        'DetailC_comt1TextBox
        '
        Me.DetailC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt1", True))
        Me.DetailC_comt1TextBox.Location = New System.Drawing.Point(45, 293)
        Me.DetailC_comt1TextBox.MaxLength = 65
        Me.DetailC_comt1TextBox.Name = "DetailC_comt1TextBox"
        Me.DetailC_comt1TextBox.Size = New System.Drawing.Size(524, 21)
        Me.DetailC_comt1TextBox.TabIndex = 319
        '
        'DetailC_totsaleTextBox
        '
        Me.DetailC_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_totsaleTextBox.Location = New System.Drawing.Point(793, 261)
        Me.DetailC_totsaleTextBox.MaxLength = 12
        Me.DetailC_totsaleTextBox.Name = "DetailC_totsaleTextBox"
        Me.DetailC_totsaleTextBox.ReadOnly = True
        Me.DetailC_totsaleTextBox.Size = New System.Drawing.Size(93, 21)
        Me.DetailC_totsaleTextBox.TabIndex = 304
        Me.DetailC_totsaleTextBox.TabStop = False
        Me.DetailC_totsaleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_sltaxTextBox
        '
        Me.DetailC_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_sltaxTextBox.Location = New System.Drawing.Point(710, 261)
        Me.DetailC_sltaxTextBox.MaxLength = 12
        Me.DetailC_sltaxTextBox.Name = "DetailC_sltaxTextBox"
        Me.DetailC_sltaxTextBox.ReadOnly = True
        Me.DetailC_sltaxTextBox.Size = New System.Drawing.Size(75, 21)
        Me.DetailC_sltaxTextBox.TabIndex = 303
        Me.DetailC_sltaxTextBox.TabStop = False
        Me.DetailC_sltaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_salestaxCheckBox
        '
        Me.DetailC_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_salestax", True))
        Me.DetailC_salestaxCheckBox.Location = New System.Drawing.Point(681, 258)
        Me.DetailC_salestaxCheckBox.Name = "DetailC_salestaxCheckBox"
        Me.DetailC_salestaxCheckBox.Size = New System.Drawing.Size(18, 20)
        Me.DetailC_salestaxCheckBox.TabIndex = 318
        Me.DetailC_salestaxCheckBox.TabStop = False
        Me.DetailC_salestaxCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_subtotalTextBox
        '
        Me.DetailC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_subtotalTextBox.Location = New System.Drawing.Point(588, 261)
        Me.DetailC_subtotalTextBox.MaxLength = 12
        Me.DetailC_subtotalTextBox.Name = "DetailC_subtotalTextBox"
        Me.DetailC_subtotalTextBox.ReadOnly = True
        Me.DetailC_subtotalTextBox.Size = New System.Drawing.Size(81, 21)
        Me.DetailC_subtotalTextBox.TabIndex = 307
        Me.DetailC_subtotalTextBox.TabStop = False
        Me.DetailC_subtotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_totpriceTextBox
        '
        Me.DetailC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_totpriceTextBox.Location = New System.Drawing.Point(495, 261)
        Me.DetailC_totpriceTextBox.MaxLength = 12
        Me.DetailC_totpriceTextBox.Name = "DetailC_totpriceTextBox"
        Me.DetailC_totpriceTextBox.ReadOnly = True
        Me.DetailC_totpriceTextBox.Size = New System.Drawing.Size(75, 21)
        Me.DetailC_totpriceTextBox.TabIndex = 306
        Me.DetailC_totpriceTextBox.TabStop = False
        Me.DetailC_totpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_discTextBox
        '
        Me.DetailC_discTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_disc", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.DetailC_discTextBox.Location = New System.Drawing.Point(329, 261)
        Me.DetailC_discTextBox.MaxLength = 8
        Me.DetailC_discTextBox.Name = "DetailC_discTextBox"
        Me.DetailC_discTextBox.Size = New System.Drawing.Size(63, 21)
        Me.DetailC_discTextBox.TabIndex = 316
        Me.DetailC_discTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_funitpriceTextBox
        '
        Me.DetailC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_funitpriceTextBox.Location = New System.Drawing.Point(402, 261)
        Me.DetailC_funitpriceTextBox.MaxLength = 12
        Me.DetailC_funitpriceTextBox.Name = "DetailC_funitpriceTextBox"
        Me.DetailC_funitpriceTextBox.Size = New System.Drawing.Size(75, 21)
        Me.DetailC_funitpriceTextBox.TabIndex = 317
        Me.DetailC_funitpriceTextBox.TabStop = False
        Me.DetailC_funitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_runitpriceTextBox
        '
        Me.DetailC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_runitpriceTextBox.Location = New System.Drawing.Point(240, 261)
        Me.DetailC_runitpriceTextBox.MaxLength = 12
        Me.DetailC_runitpriceTextBox.Name = "DetailC_runitpriceTextBox"
        Me.DetailC_runitpriceTextBox.ReadOnly = True
        Me.DetailC_runitpriceTextBox.Size = New System.Drawing.Size(75, 21)
        Me.DetailC_runitpriceTextBox.TabIndex = 308
        Me.DetailC_runitpriceTextBox.TabStop = False
        Me.DetailC_runitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_qtyordTextBox
        '
        Me.DetailC_qtyordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyord", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_qtyordTextBox.Location = New System.Drawing.Point(16, 261)
        Me.DetailC_qtyordTextBox.MaxLength = 10
        Me.DetailC_qtyordTextBox.Name = "DetailC_qtyordTextBox"
        Me.DetailC_qtyordTextBox.Size = New System.Drawing.Size(75, 21)
        Me.DetailC_qtyordTextBox.TabIndex = 315
        Me.DetailC_qtyordTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdComt3Detail
        '
        Me.CmdComt3Detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdComt3Detail.Location = New System.Drawing.Point(15, 342)
        Me.CmdComt3Detail.Name = "CmdComt3Detail"
        Me.CmdComt3Detail.Size = New System.Drawing.Size(29, 23)
        Me.CmdComt3Detail.TabIndex = 334
        Me.CmdComt3Detail.TabStop = False
        Me.CmdComt3Detail.Text = "....."
        Me.CmdComt3Detail.UseVisualStyleBackColor = True
        '
        'CmdComt2Detail
        '
        Me.CmdComt2Detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdComt2Detail.Location = New System.Drawing.Point(15, 317)
        Me.CmdComt2Detail.Name = "CmdComt2Detail"
        Me.CmdComt2Detail.Size = New System.Drawing.Size(29, 23)
        Me.CmdComt2Detail.TabIndex = 333
        Me.CmdComt2Detail.TabStop = False
        Me.CmdComt2Detail.Text = "....."
        Me.CmdComt2Detail.UseVisualStyleBackColor = True
        '
        'CmdComt1Detail
        '
        Me.CmdComt1Detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdComt1Detail.Location = New System.Drawing.Point(15, 293)
        Me.CmdComt1Detail.Name = "CmdComt1Detail"
        Me.CmdComt1Detail.Size = New System.Drawing.Size(29, 23)
        Me.CmdComt1Detail.TabIndex = 332
        Me.CmdComt1Detail.TabStop = False
        Me.CmdComt1Detail.Text = "....."
        Me.CmdComt1Detail.UseVisualStyleBackColor = True
        '
        'DetailC_uomTextBox
        '
        Me.DetailC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_uom", True))
        Me.DetailC_uomTextBox.Location = New System.Drawing.Point(96, 261)
        Me.DetailC_uomTextBox.MaxLength = 20
        Me.DetailC_uomTextBox.Name = "DetailC_uomTextBox"
        Me.DetailC_uomTextBox.ReadOnly = True
        Me.DetailC_uomTextBox.Size = New System.Drawing.Size(139, 21)
        Me.DetailC_uomTextBox.TabIndex = 305
        Me.DetailC_uomTextBox.TabStop = False
        '
        'DetailC_footageTextBox
        '
        Me.DetailC_footageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.DetailC_footageTextBox.Location = New System.Drawing.Point(649, 313)
        Me.DetailC_footageTextBox.MaxLength = 10
        Me.DetailC_footageTextBox.Name = "DetailC_footageTextBox"
        Me.DetailC_footageTextBox.ReadOnly = True
        Me.DetailC_footageTextBox.Size = New System.Drawing.Size(75, 21)
        Me.DetailC_footageTextBox.TabIndex = 311
        Me.DetailC_footageTextBox.TabStop = False
        Me.DetailC_footageTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_spare4TextBox
        '
        Me.DetailC_spare4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare4", True))
        Me.DetailC_spare4TextBox.Location = New System.Drawing.Point(848, 553)
        Me.DetailC_spare4TextBox.MaxLength = 10
        Me.DetailC_spare4TextBox.Name = "DetailC_spare4TextBox"
        Me.DetailC_spare4TextBox.ReadOnly = True
        Me.DetailC_spare4TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_spare4TextBox.TabIndex = 352
        Me.DetailC_spare4TextBox.TabStop = False
        '
        'DetailC_spare3TextBox
        '
        Me.DetailC_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare3", True))
        Me.DetailC_spare3TextBox.Location = New System.Drawing.Point(869, 552)
        Me.DetailC_spare3TextBox.MaxLength = 12
        Me.DetailC_spare3TextBox.Name = "DetailC_spare3TextBox"
        Me.DetailC_spare3TextBox.ReadOnly = True
        Me.DetailC_spare3TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_spare3TextBox.TabIndex = 351
        Me.DetailC_spare3TextBox.TabStop = False
        '
        'DetailC_spare2CheckBox
        '
        Me.DetailC_spare2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_spare2", True))
        Me.DetailC_spare2CheckBox.Location = New System.Drawing.Point(217, 401)
        Me.DetailC_spare2CheckBox.Name = "DetailC_spare2CheckBox"
        Me.DetailC_spare2CheckBox.Size = New System.Drawing.Size(12, 12)
        Me.DetailC_spare2CheckBox.TabIndex = 350
        Me.DetailC_spare2CheckBox.TabStop = False
        Me.DetailC_spare2CheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_spare1TextBox
        '
        Me.DetailC_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare1", True))
        Me.DetailC_spare1TextBox.Location = New System.Drawing.Point(858, 552)
        Me.DetailC_spare1TextBox.MaxLength = 10
        Me.DetailC_spare1TextBox.Name = "DetailC_spare1TextBox"
        Me.DetailC_spare1TextBox.ReadOnly = True
        Me.DetailC_spare1TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_spare1TextBox.TabIndex = 349
        Me.DetailC_spare1TextBox.TabStop = False
        '
        'DetailC_done2CheckBox
        '
        Me.DetailC_done2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_done2", True))
        Me.DetailC_done2CheckBox.Location = New System.Drawing.Point(202, 400)
        Me.DetailC_done2CheckBox.Name = "DetailC_done2CheckBox"
        Me.DetailC_done2CheckBox.Size = New System.Drawing.Size(12, 12)
        Me.DetailC_done2CheckBox.TabIndex = 348
        Me.DetailC_done2CheckBox.TabStop = False
        Me.DetailC_done2CheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_discid6TextBox
        '
        Me.DetailC_discid6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid6", True))
        Me.DetailC_discid6TextBox.Location = New System.Drawing.Point(837, 579)
        Me.DetailC_discid6TextBox.MaxLength = 1
        Me.DetailC_discid6TextBox.Name = "DetailC_discid6TextBox"
        Me.DetailC_discid6TextBox.ReadOnly = True
        Me.DetailC_discid6TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_discid6TextBox.TabIndex = 346
        Me.DetailC_discid6TextBox.TabStop = False
        '
        'DetailC_discid5CheckBox
        '
        Me.DetailC_discid5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_discid5", True))
        Me.DetailC_discid5CheckBox.Location = New System.Drawing.Point(171, 402)
        Me.DetailC_discid5CheckBox.Name = "DetailC_discid5CheckBox"
        Me.DetailC_discid5CheckBox.Size = New System.Drawing.Size(12, 15)
        Me.DetailC_discid5CheckBox.TabIndex = 347
        Me.DetailC_discid5CheckBox.TabStop = False
        Me.DetailC_discid5CheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_altidTextBox
        '
        Me.DetailC_altidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altid", True))
        Me.DetailC_altidTextBox.Location = New System.Drawing.Point(847, 523)
        Me.DetailC_altidTextBox.MaxLength = 1
        Me.DetailC_altidTextBox.Name = "DetailC_altidTextBox"
        Me.DetailC_altidTextBox.ReadOnly = True
        Me.DetailC_altidTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_altidTextBox.TabIndex = 345
        Me.DetailC_altidTextBox.TabStop = False
        '
        'DetailC_discamtTextBox
        '
        Me.DetailC_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discamt", True))
        Me.DetailC_discamtTextBox.Location = New System.Drawing.Point(859, 522)
        Me.DetailC_discamtTextBox.MaxLength = 12
        Me.DetailC_discamtTextBox.Name = "DetailC_discamtTextBox"
        Me.DetailC_discamtTextBox.ReadOnly = True
        Me.DetailC_discamtTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_discamtTextBox.TabIndex = 339
        Me.DetailC_discamtTextBox.TabStop = False
        '
        'DetailC_addonTextBox
        '
        Me.DetailC_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_addon", True))
        Me.DetailC_addonTextBox.Location = New System.Drawing.Point(837, 523)
        Me.DetailC_addonTextBox.MaxLength = 1
        Me.DetailC_addonTextBox.Name = "DetailC_addonTextBox"
        Me.DetailC_addonTextBox.ReadOnly = True
        Me.DetailC_addonTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_addonTextBox.TabIndex = 338
        Me.DetailC_addonTextBox.TabStop = False
        '
        'DetailC_doneCheckBox
        '
        Me.DetailC_doneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_done", True))
        Me.DetailC_doneCheckBox.Enabled = False
        Me.DetailC_doneCheckBox.Location = New System.Drawing.Point(157, 402)
        Me.DetailC_doneCheckBox.Name = "DetailC_doneCheckBox"
        Me.DetailC_doneCheckBox.Size = New System.Drawing.Size(12, 12)
        Me.DetailC_doneCheckBox.TabIndex = 337
        Me.DetailC_doneCheckBox.TabStop = False
        Me.DetailC_doneCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_itemkeyTextBox
        '
        Me.DetailC_itemkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemkey", True))
        Me.DetailC_itemkeyTextBox.Location = New System.Drawing.Point(869, 523)
        Me.DetailC_itemkeyTextBox.MaxLength = 15
        Me.DetailC_itemkeyTextBox.Name = "DetailC_itemkeyTextBox"
        Me.DetailC_itemkeyTextBox.ReadOnly = True
        Me.DetailC_itemkeyTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_itemkeyTextBox.TabIndex = 340
        Me.DetailC_itemkeyTextBox.TabStop = False
        '
        'DetailC_sortkeyTextBox
        '
        Me.DetailC_sortkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sortkey", True))
        Me.DetailC_sortkeyTextBox.Location = New System.Drawing.Point(837, 552)
        Me.DetailC_sortkeyTextBox.MaxLength = 3
        Me.DetailC_sortkeyTextBox.Name = "DetailC_sortkeyTextBox"
        Me.DetailC_sortkeyTextBox.ReadOnly = True
        Me.DetailC_sortkeyTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_sortkeyTextBox.TabIndex = 343
        Me.DetailC_sortkeyTextBox.TabStop = False
        '
        'DetailC_sortlockCheckBox
        '
        Me.DetailC_sortlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_sortlock", True))
        Me.DetailC_sortlockCheckBox.Enabled = False
        Me.DetailC_sortlockCheckBox.Location = New System.Drawing.Point(143, 402)
        Me.DetailC_sortlockCheckBox.Name = "DetailC_sortlockCheckBox"
        Me.DetailC_sortlockCheckBox.Size = New System.Drawing.Size(12, 12)
        Me.DetailC_sortlockCheckBox.TabIndex = 342
        Me.DetailC_sortlockCheckBox.TabStop = False
        Me.DetailC_sortlockCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_discid4TextBox
        '
        Me.DetailC_discid4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid4", True))
        Me.DetailC_discid4TextBox.Location = New System.Drawing.Point(880, 553)
        Me.DetailC_discid4TextBox.MaxLength = 1
        Me.DetailC_discid4TextBox.Name = "DetailC_discid4TextBox"
        Me.DetailC_discid4TextBox.ReadOnly = True
        Me.DetailC_discid4TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_discid4TextBox.TabIndex = 341
        Me.DetailC_discid4TextBox.TabStop = False
        '
        'DetailC_discid1TextBox
        '
        Me.DetailC_discid1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid1", True))
        Me.DetailC_discid1TextBox.Location = New System.Drawing.Point(878, 523)
        Me.DetailC_discid1TextBox.MaxLength = 1
        Me.DetailC_discid1TextBox.Name = "DetailC_discid1TextBox"
        Me.DetailC_discid1TextBox.ReadOnly = True
        Me.DetailC_discid1TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_discid1TextBox.TabIndex = 344
        Me.DetailC_discid1TextBox.TabStop = False
        '
        'DetailC_shipCheckBox
        '
        Me.DetailC_shipCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_ship", True))
        Me.DetailC_shipCheckBox.Enabled = False
        Me.DetailC_shipCheckBox.Location = New System.Drawing.Point(189, 402)
        Me.DetailC_shipCheckBox.Name = "DetailC_shipCheckBox"
        Me.DetailC_shipCheckBox.Size = New System.Drawing.Size(12, 12)
        Me.DetailC_shipCheckBox.TabIndex = 369
        Me.DetailC_shipCheckBox.TabStop = False
        Me.DetailC_shipCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_aloc2TextBox
        '
        Me.DetailC_aloc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc2", True))
        Me.DetailC_aloc2TextBox.Location = New System.Drawing.Point(847, 604)
        Me.DetailC_aloc2TextBox.MaxLength = 12
        Me.DetailC_aloc2TextBox.Name = "DetailC_aloc2TextBox"
        Me.DetailC_aloc2TextBox.ReadOnly = True
        Me.DetailC_aloc2TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_aloc2TextBox.TabIndex = 370
        Me.DetailC_aloc2TextBox.TabStop = False
        '
        'DetailC_alocTextBox
        '
        Me.DetailC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc", True))
        Me.DetailC_alocTextBox.Location = New System.Drawing.Point(836, 604)
        Me.DetailC_alocTextBox.MaxLength = 12
        Me.DetailC_alocTextBox.Name = "DetailC_alocTextBox"
        Me.DetailC_alocTextBox.ReadOnly = True
        Me.DetailC_alocTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_alocTextBox.TabIndex = 368
        Me.DetailC_alocTextBox.TabStop = False
        '
        'DetailC_qtybackTextBox
        '
        Me.DetailC_qtybackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyback", True))
        Me.DetailC_qtybackTextBox.Location = New System.Drawing.Point(858, 604)
        Me.DetailC_qtybackTextBox.MaxLength = 12
        Me.DetailC_qtybackTextBox.Name = "DetailC_qtybackTextBox"
        Me.DetailC_qtybackTextBox.ReadOnly = True
        Me.DetailC_qtybackTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_qtybackTextBox.TabIndex = 366
        Me.DetailC_qtybackTextBox.TabStop = False
        '
        'DetailC_qtyshipTextBox
        '
        Me.DetailC_qtyshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyship", True))
        Me.DetailC_qtyshipTextBox.Location = New System.Drawing.Point(869, 603)
        Me.DetailC_qtyshipTextBox.MaxLength = 12
        Me.DetailC_qtyshipTextBox.Name = "DetailC_qtyshipTextBox"
        Me.DetailC_qtyshipTextBox.ReadOnly = True
        Me.DetailC_qtyshipTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_qtyshipTextBox.TabIndex = 376
        Me.DetailC_qtyshipTextBox.TabStop = False
        '
        'DetailC_invtkeyidTextBox
        '
        Me.DetailC_invtkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invtkeyid", True))
        Me.DetailC_invtkeyidTextBox.Location = New System.Drawing.Point(880, 603)
        Me.DetailC_invtkeyidTextBox.MaxLength = 30
        Me.DetailC_invtkeyidTextBox.Name = "DetailC_invtkeyidTextBox"
        Me.DetailC_invtkeyidTextBox.ReadOnly = True
        Me.DetailC_invtkeyidTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_invtkeyidTextBox.TabIndex = 378
        Me.DetailC_invtkeyidTextBox.TabStop = False
        '
        'DetailC_shipnoTextBox
        '
        Me.DetailC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipno", True))
        Me.DetailC_shipnoTextBox.Location = New System.Drawing.Point(879, 434)
        Me.DetailC_shipnoTextBox.Name = "DetailC_shipnoTextBox"
        Me.DetailC_shipnoTextBox.ReadOnly = True
        Me.DetailC_shipnoTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_shipnoTextBox.TabIndex = 367
        Me.DetailC_shipnoTextBox.TabStop = False
        '
        'DetailC_custnoTextBox
        '
        Me.DetailC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_custno", True))
        Me.DetailC_custnoTextBox.Location = New System.Drawing.Point(869, 434)
        Me.DetailC_custnoTextBox.Name = "DetailC_custnoTextBox"
        Me.DetailC_custnoTextBox.ReadOnly = True
        Me.DetailC_custnoTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_custnoTextBox.TabIndex = 371
        Me.DetailC_custnoTextBox.TabStop = False
        '
        'DetailC_warehouseTextBox
        '
        Me.DetailC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_warehouse", True))
        Me.DetailC_warehouseTextBox.Location = New System.Drawing.Point(839, 500)
        Me.DetailC_warehouseTextBox.Name = "DetailC_warehouseTextBox"
        Me.DetailC_warehouseTextBox.ReadOnly = True
        Me.DetailC_warehouseTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_warehouseTextBox.TabIndex = 375
        Me.DetailC_warehouseTextBox.TabStop = False
        '
        'DetailC_invnoTextBox
        '
        Me.DetailC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invno", True))
        Me.DetailC_invnoTextBox.Location = New System.Drawing.Point(851, 500)
        Me.DetailC_invnoTextBox.Name = "DetailC_invnoTextBox"
        Me.DetailC_invnoTextBox.ReadOnly = True
        Me.DetailC_invnoTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_invnoTextBox.TabIndex = 373
        Me.DetailC_invnoTextBox.TabStop = False
        '
        'DetailC_keyidTextBox
        '
        Me.DetailC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True))
        Me.DetailC_keyidTextBox.Location = New System.Drawing.Point(862, 500)
        Me.DetailC_keyidTextBox.Name = "DetailC_keyidTextBox"
        Me.DetailC_keyidTextBox.ReadOnly = True
        Me.DetailC_keyidTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_keyidTextBox.TabIndex = 374
        Me.DetailC_keyidTextBox.TabStop = False
        '
        'DetailC_dteshipTextBox
        '
        Me.DetailC_dteshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dteship", True))
        Me.DetailC_dteshipTextBox.Location = New System.Drawing.Point(880, 475)
        Me.DetailC_dteshipTextBox.MaxLength = 50
        Me.DetailC_dteshipTextBox.Name = "DetailC_dteshipTextBox"
        Me.DetailC_dteshipTextBox.ReadOnly = True
        Me.DetailC_dteshipTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_dteshipTextBox.TabIndex = 372
        Me.DetailC_dteshipTextBox.TabStop = False
        '
        'DetailC_aloc3TextBox
        '
        Me.DetailC_aloc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc3", True))
        Me.DetailC_aloc3TextBox.Location = New System.Drawing.Point(848, 435)
        Me.DetailC_aloc3TextBox.MaxLength = 12
        Me.DetailC_aloc3TextBox.Name = "DetailC_aloc3TextBox"
        Me.DetailC_aloc3TextBox.ReadOnly = True
        Me.DetailC_aloc3TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_aloc3TextBox.TabIndex = 365
        Me.DetailC_aloc3TextBox.TabStop = False
        '
        'DetailC_locationTextBox
        '
        Me.DetailC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_location", True))
        Me.DetailC_locationTextBox.Location = New System.Drawing.Point(405, 215)
        Me.DetailC_locationTextBox.MaxLength = 5
        Me.DetailC_locationTextBox.Name = "DetailC_locationTextBox"
        Me.DetailC_locationTextBox.ReadOnly = True
        Me.DetailC_locationTextBox.Size = New System.Drawing.Size(50, 21)
        Me.DetailC_locationTextBox.TabIndex = 356
        Me.DetailC_locationTextBox.TabStop = False
        Me.DetailC_locationTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DetailC_costTextBox
        '
        Me.DetailC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cost", True))
        Me.DetailC_costTextBox.Location = New System.Drawing.Point(836, 435)
        Me.DetailC_costTextBox.MaxLength = 12
        Me.DetailC_costTextBox.Name = "DetailC_costTextBox"
        Me.DetailC_costTextBox.ReadOnly = True
        Me.DetailC_costTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_costTextBox.TabIndex = 357
        Me.DetailC_costTextBox.TabStop = False
        '
        'DetailC_dterequireTextBox
        '
        Me.DetailC_dterequireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dterequire", True))
        Me.DetailC_dterequireTextBox.Location = New System.Drawing.Point(859, 474)
        Me.DetailC_dterequireTextBox.MaxLength = 20
        Me.DetailC_dterequireTextBox.Name = "DetailC_dterequireTextBox"
        Me.DetailC_dterequireTextBox.ReadOnly = True
        Me.DetailC_dterequireTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_dterequireTextBox.TabIndex = 358
        Me.DetailC_dterequireTextBox.TabStop = False
        '
        'DetailC_wholesaleTextBox
        '
        Me.DetailC_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_wholesale", True))
        Me.DetailC_wholesaleTextBox.Location = New System.Drawing.Point(878, 402)
        Me.DetailC_wholesaleTextBox.MaxLength = 12
        Me.DetailC_wholesaleTextBox.Name = "DetailC_wholesaleTextBox"
        Me.DetailC_wholesaleTextBox.ReadOnly = True
        Me.DetailC_wholesaleTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_wholesaleTextBox.TabIndex = 377
        Me.DetailC_wholesaleTextBox.TabStop = False
        '
        'DetailC_taxableTextBox
        '
        Me.DetailC_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_taxable", True))
        Me.DetailC_taxableTextBox.Location = New System.Drawing.Point(849, 474)
        Me.DetailC_taxableTextBox.MaxLength = 12
        Me.DetailC_taxableTextBox.Name = "DetailC_taxableTextBox"
        Me.DetailC_taxableTextBox.ReadOnly = True
        Me.DetailC_taxableTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_taxableTextBox.TabIndex = 353
        Me.DetailC_taxableTextBox.TabStop = False
        '
        'DetailC_cytaxTextBox
        '
        Me.DetailC_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cytax", True))
        Me.DetailC_cytaxTextBox.Location = New System.Drawing.Point(866, 402)
        Me.DetailC_cytaxTextBox.MaxLength = 12
        Me.DetailC_cytaxTextBox.Name = "DetailC_cytaxTextBox"
        Me.DetailC_cytaxTextBox.ReadOnly = True
        Me.DetailC_cytaxTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_cytaxTextBox.TabIndex = 354
        Me.DetailC_cytaxTextBox.TabStop = False
        '
        'DetailC_cttaxTextBox
        '
        Me.DetailC_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cttax", True))
        Me.DetailC_cttaxTextBox.Location = New System.Drawing.Point(838, 474)
        Me.DetailC_cttaxTextBox.MaxLength = 12
        Me.DetailC_cttaxTextBox.Name = "DetailC_cttaxTextBox"
        Me.DetailC_cttaxTextBox.ReadOnly = True
        Me.DetailC_cttaxTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_cttaxTextBox.TabIndex = 355
        Me.DetailC_cttaxTextBox.TabStop = False
        '
        'DetailC_sttaxTextBox
        '
        Me.DetailC_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sttax", True))
        Me.DetailC_sttaxTextBox.Location = New System.Drawing.Point(854, 402)
        Me.DetailC_sttaxTextBox.MaxLength = 12
        Me.DetailC_sttaxTextBox.Name = "DetailC_sttaxTextBox"
        Me.DetailC_sttaxTextBox.ReadOnly = True
        Me.DetailC_sttaxTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_sttaxTextBox.TabIndex = 362
        Me.DetailC_sttaxTextBox.TabStop = False
        '
        'DetailC_statcodeTextBox
        '
        Me.DetailC_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_statcode", True))
        Me.DetailC_statcodeTextBox.Location = New System.Drawing.Point(882, 499)
        Me.DetailC_statcodeTextBox.MaxLength = 1
        Me.DetailC_statcodeTextBox.Name = "DetailC_statcodeTextBox"
        Me.DetailC_statcodeTextBox.ReadOnly = True
        Me.DetailC_statcodeTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_statcodeTextBox.TabIndex = 363
        Me.DetailC_statcodeTextBox.TabStop = False
        '
        'DetailC_typeorderTextBox
        '
        Me.DetailC_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typeorder", True))
        Me.DetailC_typeorderTextBox.Location = New System.Drawing.Point(872, 499)
        Me.DetailC_typeorderTextBox.MaxLength = 1
        Me.DetailC_typeorderTextBox.Name = "DetailC_typeorderTextBox"
        Me.DetailC_typeorderTextBox.ReadOnly = True
        Me.DetailC_typeorderTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_typeorderTextBox.TabIndex = 364
        Me.DetailC_typeorderTextBox.TabStop = False
        '
        'DetailC_typeTextBox
        '
        Me.DetailC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_type", True))
        Me.DetailC_typeTextBox.Location = New System.Drawing.Point(842, 402)
        Me.DetailC_typeTextBox.MaxLength = 30
        Me.DetailC_typeTextBox.Name = "DetailC_typeTextBox"
        Me.DetailC_typeTextBox.ReadOnly = True
        Me.DetailC_typeTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_typeTextBox.TabIndex = 359
        Me.DetailC_typeTextBox.TabStop = False
        '
        'DetailC_classTextBox
        '
        Me.DetailC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_class", True))
        Me.DetailC_classTextBox.Location = New System.Drawing.Point(882, 579)
        Me.DetailC_classTextBox.MaxLength = 30
        Me.DetailC_classTextBox.Name = "DetailC_classTextBox"
        Me.DetailC_classTextBox.ReadOnly = True
        Me.DetailC_classTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_classTextBox.TabIndex = 360
        Me.DetailC_classTextBox.TabStop = False
        '
        'DetailC_footage2TextBox
        '
        Me.DetailC_footage2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage2", True))
        Me.DetailC_footage2TextBox.Location = New System.Drawing.Point(858, 436)
        Me.DetailC_footage2TextBox.MaxLength = 10
        Me.DetailC_footage2TextBox.Name = "DetailC_footage2TextBox"
        Me.DetailC_footage2TextBox.ReadOnly = True
        Me.DetailC_footage2TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_footage2TextBox.TabIndex = 361
        Me.DetailC_footage2TextBox.TabStop = False
        Me.DetailC_footage2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_discid2TextBox
        '
        Me.DetailC_discid2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid2", True))
        Me.DetailC_discid2TextBox.Location = New System.Drawing.Point(870, 579)
        Me.DetailC_discid2TextBox.MaxLength = 1
        Me.DetailC_discid2TextBox.Name = "DetailC_discid2TextBox"
        Me.DetailC_discid2TextBox.ReadOnly = True
        Me.DetailC_discid2TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_discid2TextBox.TabIndex = 380
        Me.DetailC_discid2TextBox.TabStop = False
        '
        'DetailC_discid3TextBox
        '
        Me.DetailC_discid3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid3", True))
        Me.DetailC_discid3TextBox.Location = New System.Drawing.Point(850, 580)
        Me.DetailC_discid3TextBox.MaxLength = 72
        Me.DetailC_discid3TextBox.Name = "DetailC_discid3TextBox"
        Me.DetailC_discid3TextBox.ReadOnly = True
        Me.DetailC_discid3TextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_discid3TextBox.TabIndex = 381
        Me.DetailC_discid3TextBox.TabStop = False
        '
        'DetailC_altqtyTextBox
        '
        Me.DetailC_altqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altqty", True))
        Me.DetailC_altqtyTextBox.Location = New System.Drawing.Point(861, 580)
        Me.DetailC_altqtyTextBox.MaxLength = 8
        Me.DetailC_altqtyTextBox.Name = "DetailC_altqtyTextBox"
        Me.DetailC_altqtyTextBox.ReadOnly = True
        Me.DetailC_altqtyTextBox.Size = New System.Drawing.Size(10, 21)
        Me.DetailC_altqtyTextBox.TabIndex = 382
        Me.DetailC_altqtyTextBox.TabStop = False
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
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'm_InvtItemPanel
        '
        Me.m_InvtItemPanel.BackColor = System.Drawing.Color.AntiqueWhite
        Me.m_InvtItemPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.m_InvtItemPanel.Controls.Add(Label17)
        Me.m_InvtItemPanel.Controls.Add(Label119)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_iwidthTextBox)
        Me.m_InvtItemPanel.Controls.Add(C_mcrabbetLabel)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_mcrabbetTextBox)
        Me.m_InvtItemPanel.Controls.Add(C_mcheightLabel)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_mcheightTextBox)
        Me.m_InvtItemPanel.Controls.Add(C_mcwidthLabel)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_mcwidthTextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_nonstockCheckBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_colorTextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_typeTextBox)
        Me.m_InvtItemPanel.Controls.Add(C_colorLabel)
        Me.m_InvtItemPanel.Controls.Add(Label52)
        Me.m_InvtItemPanel.Controls.Add(C_warehouseLabel)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_warehouseTextBox)
        Me.m_InvtItemPanel.Controls.Add(C_catalogLabel)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_catalogTextBox)
        Me.m_InvtItemPanel.Controls.Add(C_vendnoLabel)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_vendnoTextBox)
        Me.m_InvtItemPanel.Controls.Add(Label14)
        Me.m_InvtItemPanel.Controls.Add(Label13)
        Me.m_InvtItemPanel.Controls.Add(Me.m_SelAltPricingLabel)
        Me.m_InvtItemPanel.Controls.Add(Label132)
        Me.m_InvtItemPanel.Controls.Add(Label133)
        Me.m_InvtItemPanel.Controls.Add(Label12)
        Me.m_InvtItemPanel.Controls.Add(Me.CmdItemUnit5)
        Me.m_InvtItemPanel.Controls.Add(Me.CmdItemUnit4)
        Me.m_InvtItemPanel.Controls.Add(Me.CmdItemUnit3)
        Me.m_InvtItemPanel.Controls.Add(Me.CmdItemUnit2)
        Me.m_InvtItemPanel.Controls.Add(Me.CmdItemUnit1)
        Me.m_InvtItemPanel.Controls.Add(Label73)
        Me.m_InvtItemPanel.Controls.Add(Me.CmdSetItem)
        Me.m_InvtItemPanel.Controls.Add(Label71)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altdisc4CheckBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altdisc3CheckBox)
        Me.m_InvtItemPanel.Controls.Add(Label51)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altdisc2CheckBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altdisc1CheckBox)
        Me.m_InvtItemPanel.Controls.Add(Me.DetailC_locationTextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altuom3TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altuom2TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altuom1TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_uomTextBox)
        Me.m_InvtItemPanel.Controls.Add(C_avgboxLabel)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_avgboxTextBox)
        Me.m_InvtItemPanel.Controls.Add(Label56)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_dtepoetaTextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.m_AvailableTextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_alocTextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_onhandTextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_onorderTextBox)
        Me.m_InvtItemPanel.Controls.Add(Label57)
        Me.m_InvtItemPanel.Controls.Add(Label59)
        Me.m_InvtItemPanel.Controls.Add(Label60)
        Me.m_InvtItemPanel.Controls.Add(Label61)
        Me.m_InvtItemPanel.Controls.Add(Label62)
        Me.m_InvtItemPanel.Controls.Add(Label63)
        Me.m_InvtItemPanel.Controls.Add(Label64)
        Me.m_InvtItemPanel.Controls.Add(Label65)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altqty2TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altqty1TextBox)
        Me.m_InvtItemPanel.Controls.Add(C_price5Label)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_price5TextBox)
        Me.m_InvtItemPanel.Controls.Add(C_price4Label)
        Me.m_InvtItemPanel.Controls.Add(C_price3Label)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_price3TextBox)
        Me.m_InvtItemPanel.Controls.Add(C_price2Label)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_price2TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_price1TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_discontinuedCheckBox)
        Me.m_InvtItemPanel.Controls.Add(C_altqty4Label)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altqty4TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altqty3TextBox)
        Me.m_InvtItemPanel.Controls.Add(Label67)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altprice4TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altprice3TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altprice2TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_altprice1TextBox)
        Me.m_InvtItemPanel.Controls.Add(Me.ItemC_price4TextBox)
        Me.m_InvtItemPanel.Controls.Add(C_price1Label)
        Me.m_InvtItemPanel.Controls.Add(Label70)
        Me.m_InvtItemPanel.Location = New System.Drawing.Point(51, 447)
        Me.m_InvtItemPanel.Name = "m_InvtItemPanel"
        Me.m_InvtItemPanel.Size = New System.Drawing.Size(782, 262)
        Me.m_InvtItemPanel.TabIndex = 323
        Me.m_InvtItemPanel.TabStop = True
        '
        'ItemC_iwidthTextBox
        '
        Me.ItemC_iwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True))
        Me.ItemC_iwidthTextBox.Location = New System.Drawing.Point(405, 193)
        Me.ItemC_iwidthTextBox.Name = "ItemC_iwidthTextBox"
        Me.ItemC_iwidthTextBox.ReadOnly = True
        Me.ItemC_iwidthTextBox.Size = New System.Drawing.Size(45, 21)
        Me.ItemC_iwidthTextBox.TabIndex = 319
        Me.ItemC_iwidthTextBox.TabStop = False
        Me.ItemC_iwidthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemC_mcrabbetTextBox
        '
        Me.ItemC_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcrabbet", True))
        Me.ItemC_mcrabbetTextBox.Location = New System.Drawing.Point(242, 236)
        Me.ItemC_mcrabbetTextBox.MaxLength = 10
        Me.ItemC_mcrabbetTextBox.Name = "ItemC_mcrabbetTextBox"
        Me.ItemC_mcrabbetTextBox.ReadOnly = True
        Me.ItemC_mcrabbetTextBox.Size = New System.Drawing.Size(100, 21)
        Me.ItemC_mcrabbetTextBox.TabIndex = 317
        Me.ItemC_mcrabbetTextBox.TabStop = False
        '
        'ItemC_mcheightTextBox
        '
        Me.ItemC_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcheight", True))
        Me.ItemC_mcheightTextBox.Location = New System.Drawing.Point(242, 214)
        Me.ItemC_mcheightTextBox.MaxLength = 10
        Me.ItemC_mcheightTextBox.Name = "ItemC_mcheightTextBox"
        Me.ItemC_mcheightTextBox.ReadOnly = True
        Me.ItemC_mcheightTextBox.Size = New System.Drawing.Size(100, 21)
        Me.ItemC_mcheightTextBox.TabIndex = 315
        Me.ItemC_mcheightTextBox.TabStop = False
        '
        'ItemC_mcwidthTextBox
        '
        Me.ItemC_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcwidth", True))
        Me.ItemC_mcwidthTextBox.Location = New System.Drawing.Point(242, 192)
        Me.ItemC_mcwidthTextBox.MaxLength = 10
        Me.ItemC_mcwidthTextBox.Name = "ItemC_mcwidthTextBox"
        Me.ItemC_mcwidthTextBox.ReadOnly = True
        Me.ItemC_mcwidthTextBox.Size = New System.Drawing.Size(100, 21)
        Me.ItemC_mcwidthTextBox.TabIndex = 314
        Me.ItemC_mcwidthTextBox.TabStop = False
        '
        'ItemC_nonstockCheckBox
        '
        Me.ItemC_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_nonstock", True))
        Me.ItemC_nonstockCheckBox.Enabled = False
        Me.ItemC_nonstockCheckBox.Location = New System.Drawing.Point(348, 237)
        Me.ItemC_nonstockCheckBox.Name = "ItemC_nonstockCheckBox"
        Me.ItemC_nonstockCheckBox.Size = New System.Drawing.Size(84, 20)
        Me.ItemC_nonstockCheckBox.TabIndex = 312
        Me.ItemC_nonstockCheckBox.TabStop = False
        Me.ItemC_nonstockCheckBox.Text = "Non-Stock"
        Me.ItemC_nonstockCheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_colorTextBox
        '
        Me.ItemC_colorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True))
        Me.ItemC_colorTextBox.Location = New System.Drawing.Point(45, 212)
        Me.ItemC_colorTextBox.Name = "ItemC_colorTextBox"
        Me.ItemC_colorTextBox.ReadOnly = True
        Me.ItemC_colorTextBox.Size = New System.Drawing.Size(135, 21)
        Me.ItemC_colorTextBox.TabIndex = 311
        Me.ItemC_colorTextBox.TabStop = False
        '
        'ItemC_typeTextBox
        '
        Me.ItemC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True))
        Me.ItemC_typeTextBox.Location = New System.Drawing.Point(45, 189)
        Me.ItemC_typeTextBox.Name = "ItemC_typeTextBox"
        Me.ItemC_typeTextBox.ReadOnly = True
        Me.ItemC_typeTextBox.Size = New System.Drawing.Size(135, 21)
        Me.ItemC_typeTextBox.TabIndex = 306
        Me.ItemC_typeTextBox.TabStop = False
        '
        'ItemC_warehouseTextBox
        '
        Me.ItemC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True))
        Me.ItemC_warehouseTextBox.Location = New System.Drawing.Point(83, 236)
        Me.ItemC_warehouseTextBox.MaxLength = 3
        Me.ItemC_warehouseTextBox.Name = "ItemC_warehouseTextBox"
        Me.ItemC_warehouseTextBox.ReadOnly = True
        Me.ItemC_warehouseTextBox.Size = New System.Drawing.Size(30, 21)
        Me.ItemC_warehouseTextBox.TabIndex = 308
        Me.ItemC_warehouseTextBox.TabStop = False
        '
        'ItemC_catalogTextBox
        '
        Me.ItemC_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True))
        Me.ItemC_catalogTextBox.Location = New System.Drawing.Point(523, 214)
        Me.ItemC_catalogTextBox.MaxLength = 50
        Me.ItemC_catalogTextBox.Name = "ItemC_catalogTextBox"
        Me.ItemC_catalogTextBox.ReadOnly = True
        Me.ItemC_catalogTextBox.Size = New System.Drawing.Size(250, 21)
        Me.ItemC_catalogTextBox.TabIndex = 305
        Me.ItemC_catalogTextBox.TabStop = False
        '
        'ItemC_vendnoTextBox
        '
        Me.ItemC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True))
        Me.ItemC_vendnoTextBox.Location = New System.Drawing.Point(523, 191)
        Me.ItemC_vendnoTextBox.MaxLength = 57
        Me.ItemC_vendnoTextBox.Name = "ItemC_vendnoTextBox"
        Me.ItemC_vendnoTextBox.ReadOnly = True
        Me.ItemC_vendnoTextBox.Size = New System.Drawing.Size(250, 21)
        Me.ItemC_vendnoTextBox.TabIndex = 304
        Me.ItemC_vendnoTextBox.TabStop = False
        '
        'm_SelAltPricingLabel
        '
        Me.m_SelAltPricingLabel.AutoSize = True
        Me.m_SelAltPricingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_SelAltPricingLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.m_SelAltPricingLabel.Location = New System.Drawing.Point(189, 12)
        Me.m_SelAltPricingLabel.Name = "m_SelAltPricingLabel"
        Me.m_SelAltPricingLabel.Size = New System.Drawing.Size(472, 18)
        Me.m_SelAltPricingLabel.TabIndex = 285
        Me.m_SelAltPricingLabel.Text = "*** Select Alternate Pricing and Click Set ... To Continue... ***"
        '
        'CmdItemUnit5
        '
        Me.CmdItemUnit5.AutoSize = True
        Me.CmdItemUnit5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmdItemUnit5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CmdItemUnit5.Location = New System.Drawing.Point(543, 161)
        Me.CmdItemUnit5.Name = "CmdItemUnit5"
        Me.CmdItemUnit5.Size = New System.Drawing.Size(66, 19)
        Me.CmdItemUnit5.TabIndex = 281
        Me.CmdItemUnit5.TabStop = False
        Me.CmdItemUnit5.Text = "Square"
        Me.CmdItemUnit5.UseVisualStyleBackColor = False
        '
        'CmdItemUnit4
        '
        Me.CmdItemUnit4.AutoSize = True
        Me.CmdItemUnit4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmdItemUnit4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CmdItemUnit4.Location = New System.Drawing.Point(543, 139)
        Me.CmdItemUnit4.Name = "CmdItemUnit4"
        Me.CmdItemUnit4.Size = New System.Drawing.Size(74, 19)
        Me.CmdItemUnit4.TabIndex = 280
        Me.CmdItemUnit4.TabStop = False
        Me.CmdItemUnit4.Text = "Alt Three"
        Me.CmdItemUnit4.UseVisualStyleBackColor = False
        '
        'CmdItemUnit3
        '
        Me.CmdItemUnit3.AutoSize = True
        Me.CmdItemUnit3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmdItemUnit3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CmdItemUnit3.Location = New System.Drawing.Point(543, 117)
        Me.CmdItemUnit3.Name = "CmdItemUnit3"
        Me.CmdItemUnit3.Size = New System.Drawing.Size(65, 19)
        Me.CmdItemUnit3.TabIndex = 279
        Me.CmdItemUnit3.TabStop = False
        Me.CmdItemUnit3.Text = "Alt Two"
        Me.CmdItemUnit3.UseVisualStyleBackColor = False
        '
        'CmdItemUnit2
        '
        Me.CmdItemUnit2.AutoSize = True
        Me.CmdItemUnit2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmdItemUnit2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CmdItemUnit2.Location = New System.Drawing.Point(543, 95)
        Me.CmdItemUnit2.Name = "CmdItemUnit2"
        Me.CmdItemUnit2.Size = New System.Drawing.Size(65, 19)
        Me.CmdItemUnit2.TabIndex = 278
        Me.CmdItemUnit2.TabStop = False
        Me.CmdItemUnit2.Text = "Alt One"
        Me.CmdItemUnit2.UseVisualStyleBackColor = False
        '
        'CmdItemUnit1
        '
        Me.CmdItemUnit1.AutoSize = True
        Me.CmdItemUnit1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CmdItemUnit1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CmdItemUnit1.Location = New System.Drawing.Point(543, 72)
        Me.CmdItemUnit1.Name = "CmdItemUnit1"
        Me.CmdItemUnit1.Size = New System.Drawing.Size(76, 19)
        Me.CmdItemUnit1.TabIndex = 277
        Me.CmdItemUnit1.TabStop = False
        Me.CmdItemUnit1.Text = "Standard"
        Me.CmdItemUnit1.UseVisualStyleBackColor = False
        '
        'CmdSetItem
        '
        Me.CmdSetItem.Location = New System.Drawing.Point(597, 38)
        Me.CmdSetItem.Name = "CmdSetItem"
        Me.CmdSetItem.Size = New System.Drawing.Size(40, 23)
        Me.CmdSetItem.TabIndex = 324
        Me.CmdSetItem.Text = "Set"
        Me.CmdSetItem.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc4CheckBox
        '
        Me.ItemC_altdisc4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc4", True))
        Me.ItemC_altdisc4CheckBox.Enabled = False
        Me.ItemC_altdisc4CheckBox.Location = New System.Drawing.Point(503, 162)
        Me.ItemC_altdisc4CheckBox.Name = "ItemC_altdisc4CheckBox"
        Me.ItemC_altdisc4CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc4CheckBox.TabIndex = 271
        Me.ItemC_altdisc4CheckBox.TabStop = False
        Me.ItemC_altdisc4CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc3CheckBox
        '
        Me.ItemC_altdisc3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc3", True))
        Me.ItemC_altdisc3CheckBox.Enabled = False
        Me.ItemC_altdisc3CheckBox.Location = New System.Drawing.Point(503, 138)
        Me.ItemC_altdisc3CheckBox.Name = "ItemC_altdisc3CheckBox"
        Me.ItemC_altdisc3CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc3CheckBox.TabIndex = 270
        Me.ItemC_altdisc3CheckBox.TabStop = False
        Me.ItemC_altdisc3CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc2CheckBox
        '
        Me.ItemC_altdisc2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc2", True))
        Me.ItemC_altdisc2CheckBox.Enabled = False
        Me.ItemC_altdisc2CheckBox.Location = New System.Drawing.Point(503, 116)
        Me.ItemC_altdisc2CheckBox.Name = "ItemC_altdisc2CheckBox"
        Me.ItemC_altdisc2CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc2CheckBox.TabIndex = 273
        Me.ItemC_altdisc2CheckBox.TabStop = False
        Me.ItemC_altdisc2CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc1CheckBox
        '
        Me.ItemC_altdisc1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc1", True))
        Me.ItemC_altdisc1CheckBox.Enabled = False
        Me.ItemC_altdisc1CheckBox.Location = New System.Drawing.Point(503, 92)
        Me.ItemC_altdisc1CheckBox.Name = "ItemC_altdisc1CheckBox"
        Me.ItemC_altdisc1CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc1CheckBox.TabIndex = 272
        Me.ItemC_altdisc1CheckBox.TabStop = False
        Me.ItemC_altdisc1CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altuom3TextBox
        '
        Me.ItemC_altuom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True))
        Me.ItemC_altuom3TextBox.Location = New System.Drawing.Point(329, 137)
        Me.ItemC_altuom3TextBox.MaxLength = 30
        Me.ItemC_altuom3TextBox.Name = "ItemC_altuom3TextBox"
        Me.ItemC_altuom3TextBox.ReadOnly = True
        Me.ItemC_altuom3TextBox.Size = New System.Drawing.Size(100, 21)
        Me.ItemC_altuom3TextBox.TabIndex = 269
        Me.ItemC_altuom3TextBox.TabStop = False
        '
        'ItemC_altuom2TextBox
        '
        Me.ItemC_altuom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True))
        Me.ItemC_altuom2TextBox.Location = New System.Drawing.Point(329, 114)
        Me.ItemC_altuom2TextBox.MaxLength = 30
        Me.ItemC_altuom2TextBox.Name = "ItemC_altuom2TextBox"
        Me.ItemC_altuom2TextBox.ReadOnly = True
        Me.ItemC_altuom2TextBox.Size = New System.Drawing.Size(100, 21)
        Me.ItemC_altuom2TextBox.TabIndex = 268
        Me.ItemC_altuom2TextBox.TabStop = False
        '
        'ItemC_altuom1TextBox
        '
        Me.ItemC_altuom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True))
        Me.ItemC_altuom1TextBox.Location = New System.Drawing.Point(329, 93)
        Me.ItemC_altuom1TextBox.MaxLength = 30
        Me.ItemC_altuom1TextBox.Name = "ItemC_altuom1TextBox"
        Me.ItemC_altuom1TextBox.ReadOnly = True
        Me.ItemC_altuom1TextBox.Size = New System.Drawing.Size(100, 21)
        Me.ItemC_altuom1TextBox.TabIndex = 267
        Me.ItemC_altuom1TextBox.TabStop = False
        '
        'ItemC_uomTextBox
        '
        Me.ItemC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True))
        Me.ItemC_uomTextBox.Location = New System.Drawing.Point(329, 71)
        Me.ItemC_uomTextBox.Name = "ItemC_uomTextBox"
        Me.ItemC_uomTextBox.ReadOnly = True
        Me.ItemC_uomTextBox.Size = New System.Drawing.Size(100, 21)
        Me.ItemC_uomTextBox.TabIndex = 266
        Me.ItemC_uomTextBox.TabStop = False
        '
        'ItemC_avgboxTextBox
        '
        Me.ItemC_avgboxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_avgbox", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_avgboxTextBox.Location = New System.Drawing.Point(13, 128)
        Me.ItemC_avgboxTextBox.MaxLength = 12
        Me.ItemC_avgboxTextBox.Name = "ItemC_avgboxTextBox"
        Me.ItemC_avgboxTextBox.ReadOnly = True
        Me.ItemC_avgboxTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_avgboxTextBox.TabIndex = 257
        Me.ItemC_avgboxTextBox.TabStop = False
        Me.ItemC_avgboxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_dtepoetaTextBox
        '
        Me.ItemC_dtepoetaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtepoeta", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy"))
        Me.ItemC_dtepoetaTextBox.Location = New System.Drawing.Point(707, 80)
        Me.ItemC_dtepoetaTextBox.MaxLength = 10
        Me.ItemC_dtepoetaTextBox.Name = "ItemC_dtepoetaTextBox"
        Me.ItemC_dtepoetaTextBox.ReadOnly = True
        Me.ItemC_dtepoetaTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_dtepoetaTextBox.TabIndex = 232
        Me.ItemC_dtepoetaTextBox.TabStop = False
        Me.ItemC_dtepoetaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_AvailableTextBox
        '
        Me.m_AvailableTextBox.ForeColor = System.Drawing.Color.DarkRed
        Me.m_AvailableTextBox.Location = New System.Drawing.Point(707, 149)
        Me.m_AvailableTextBox.MaxLength = 12
        Me.m_AvailableTextBox.Name = "m_AvailableTextBox"
        Me.m_AvailableTextBox.ReadOnly = True
        Me.m_AvailableTextBox.Size = New System.Drawing.Size(70, 21)
        Me.m_AvailableTextBox.TabIndex = 233
        Me.m_AvailableTextBox.TabStop = False
        Me.m_AvailableTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_alocTextBox
        '
        Me.ItemC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_alocTextBox.Location = New System.Drawing.Point(707, 126)
        Me.ItemC_alocTextBox.MaxLength = 12
        Me.ItemC_alocTextBox.Name = "ItemC_alocTextBox"
        Me.ItemC_alocTextBox.ReadOnly = True
        Me.ItemC_alocTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_alocTextBox.TabIndex = 228
        Me.ItemC_alocTextBox.TabStop = False
        Me.ItemC_alocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_onhandTextBox
        '
        Me.ItemC_onhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onhand", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_onhandTextBox.Location = New System.Drawing.Point(707, 103)
        Me.ItemC_onhandTextBox.MaxLength = 12
        Me.ItemC_onhandTextBox.Name = "ItemC_onhandTextBox"
        Me.ItemC_onhandTextBox.ReadOnly = True
        Me.ItemC_onhandTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_onhandTextBox.TabIndex = 231
        Me.ItemC_onhandTextBox.TabStop = False
        Me.ItemC_onhandTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_onorderTextBox
        '
        Me.ItemC_onorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onorder", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_onorderTextBox.Location = New System.Drawing.Point(707, 58)
        Me.ItemC_onorderTextBox.MaxLength = 12
        Me.ItemC_onorderTextBox.Name = "ItemC_onorderTextBox"
        Me.ItemC_onorderTextBox.ReadOnly = True
        Me.ItemC_onorderTextBox.Size = New System.Drawing.Size(70, 21)
        Me.ItemC_onorderTextBox.TabIndex = 230
        Me.ItemC_onorderTextBox.TabStop = False
        Me.ItemC_onorderTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altqty2TextBox
        '
        Me.ItemC_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty2TextBox.Location = New System.Drawing.Point(445, 116)
        Me.ItemC_altqty2TextBox.Name = "ItemC_altqty2TextBox"
        Me.ItemC_altqty2TextBox.ReadOnly = True
        Me.ItemC_altqty2TextBox.Size = New System.Drawing.Size(45, 21)
        Me.ItemC_altqty2TextBox.TabIndex = 251
        Me.ItemC_altqty2TextBox.TabStop = False
        Me.ItemC_altqty2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altqty1TextBox
        '
        Me.ItemC_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty1TextBox.Location = New System.Drawing.Point(445, 94)
        Me.ItemC_altqty1TextBox.MaxLength = 8
        Me.ItemC_altqty1TextBox.Name = "ItemC_altqty1TextBox"
        Me.ItemC_altqty1TextBox.ReadOnly = True
        Me.ItemC_altqty1TextBox.Size = New System.Drawing.Size(45, 21)
        Me.ItemC_altqty1TextBox.TabIndex = 248
        Me.ItemC_altqty1TextBox.TabStop = False
        Me.ItemC_altqty1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price5TextBox
        '
        Me.ItemC_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price5TextBox.Location = New System.Drawing.Point(191, 72)
        Me.ItemC_price5TextBox.MaxLength = 10
        Me.ItemC_price5TextBox.Name = "ItemC_price5TextBox"
        Me.ItemC_price5TextBox.ReadOnly = True
        Me.ItemC_price5TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_price5TextBox.TabIndex = 244
        Me.ItemC_price5TextBox.TabStop = False
        Me.ItemC_price5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price3TextBox
        '
        Me.ItemC_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price3TextBox.Location = New System.Drawing.Point(129, 72)
        Me.ItemC_price3TextBox.MaxLength = 10
        Me.ItemC_price3TextBox.Name = "ItemC_price3TextBox"
        Me.ItemC_price3TextBox.ReadOnly = True
        Me.ItemC_price3TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_price3TextBox.TabIndex = 243
        Me.ItemC_price3TextBox.TabStop = False
        Me.ItemC_price3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price2TextBox
        '
        Me.ItemC_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price2TextBox.Location = New System.Drawing.Point(67, 72)
        Me.ItemC_price2TextBox.MaxLength = 10
        Me.ItemC_price2TextBox.Name = "ItemC_price2TextBox"
        Me.ItemC_price2TextBox.ReadOnly = True
        Me.ItemC_price2TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_price2TextBox.TabIndex = 241
        Me.ItemC_price2TextBox.TabStop = False
        Me.ItemC_price2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price1TextBox
        '
        Me.ItemC_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price1TextBox.Location = New System.Drawing.Point(5, 72)
        Me.ItemC_price1TextBox.MaxLength = 10
        Me.ItemC_price1TextBox.Name = "ItemC_price1TextBox"
        Me.ItemC_price1TextBox.ReadOnly = True
        Me.ItemC_price1TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_price1TextBox.TabIndex = 240
        Me.ItemC_price1TextBox.TabStop = False
        Me.ItemC_price1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_discontinuedCheckBox
        '
        Me.ItemC_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_discontinued", True))
        Me.ItemC_discontinuedCheckBox.Enabled = False
        Me.ItemC_discontinuedCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.ItemC_discontinuedCheckBox.Location = New System.Drawing.Point(428, 39)
        Me.ItemC_discontinuedCheckBox.Name = "ItemC_discontinuedCheckBox"
        Me.ItemC_discontinuedCheckBox.Size = New System.Drawing.Size(101, 24)
        Me.ItemC_discontinuedCheckBox.TabIndex = 229
        Me.ItemC_discontinuedCheckBox.TabStop = False
        Me.ItemC_discontinuedCheckBox.Text = "Discontinued"
        Me.ItemC_discontinuedCheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altqty4TextBox
        '
        Me.ItemC_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty4TextBox.Location = New System.Drawing.Point(445, 160)
        Me.ItemC_altqty4TextBox.Name = "ItemC_altqty4TextBox"
        Me.ItemC_altqty4TextBox.ReadOnly = True
        Me.ItemC_altqty4TextBox.Size = New System.Drawing.Size(45, 21)
        Me.ItemC_altqty4TextBox.TabIndex = 256
        Me.ItemC_altqty4TextBox.TabStop = False
        Me.ItemC_altqty4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altqty3TextBox
        '
        Me.ItemC_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty3TextBox.Location = New System.Drawing.Point(445, 138)
        Me.ItemC_altqty3TextBox.Name = "ItemC_altqty3TextBox"
        Me.ItemC_altqty3TextBox.ReadOnly = True
        Me.ItemC_altqty3TextBox.Size = New System.Drawing.Size(45, 21)
        Me.ItemC_altqty3TextBox.TabIndex = 253
        Me.ItemC_altqty3TextBox.TabStop = False
        Me.ItemC_altqty3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altprice4TextBox
        '
        Me.ItemC_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_altprice4TextBox.Location = New System.Drawing.Point(254, 160)
        Me.ItemC_altprice4TextBox.MaxLength = 10
        Me.ItemC_altprice4TextBox.Name = "ItemC_altprice4TextBox"
        Me.ItemC_altprice4TextBox.ReadOnly = True
        Me.ItemC_altprice4TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_altprice4TextBox.TabIndex = 255
        Me.ItemC_altprice4TextBox.TabStop = False
        Me.ItemC_altprice4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altprice3TextBox
        '
        Me.ItemC_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_altprice3TextBox.Location = New System.Drawing.Point(254, 138)
        Me.ItemC_altprice3TextBox.MaxLength = 10
        Me.ItemC_altprice3TextBox.Name = "ItemC_altprice3TextBox"
        Me.ItemC_altprice3TextBox.ReadOnly = True
        Me.ItemC_altprice3TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_altprice3TextBox.TabIndex = 252
        Me.ItemC_altprice3TextBox.TabStop = False
        Me.ItemC_altprice3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altprice2TextBox
        '
        Me.ItemC_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_altprice2TextBox.Location = New System.Drawing.Point(254, 116)
        Me.ItemC_altprice2TextBox.MaxLength = 10
        Me.ItemC_altprice2TextBox.Name = "ItemC_altprice2TextBox"
        Me.ItemC_altprice2TextBox.ReadOnly = True
        Me.ItemC_altprice2TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_altprice2TextBox.TabIndex = 249
        Me.ItemC_altprice2TextBox.TabStop = False
        Me.ItemC_altprice2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altprice1TextBox
        '
        Me.ItemC_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True))
        Me.ItemC_altprice1TextBox.Location = New System.Drawing.Point(254, 94)
        Me.ItemC_altprice1TextBox.MaxLength = 10
        Me.ItemC_altprice1TextBox.Name = "ItemC_altprice1TextBox"
        Me.ItemC_altprice1TextBox.ReadOnly = True
        Me.ItemC_altprice1TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_altprice1TextBox.TabIndex = 247
        Me.ItemC_altprice1TextBox.TabStop = False
        Me.ItemC_altprice1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price4TextBox
        '
        Me.ItemC_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price4TextBox.Location = New System.Drawing.Point(254, 72)
        Me.ItemC_price4TextBox.MaxLength = 10
        Me.ItemC_price4TextBox.Name = "ItemC_price4TextBox"
        Me.ItemC_price4TextBox.ReadOnly = True
        Me.ItemC_price4TextBox.Size = New System.Drawing.Size(60, 21)
        Me.ItemC_price4TextBox.TabIndex = 246
        Me.ItemC_price4TextBox.TabStop = False
        Me.ItemC_price4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_frmtypeTextBox
        '
        Me.ItemC_frmtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_frmtype", True))
        Me.ItemC_frmtypeTextBox.Location = New System.Drawing.Point(231, 375)
        Me.ItemC_frmtypeTextBox.MaxLength = 3
        Me.ItemC_frmtypeTextBox.Name = "ItemC_frmtypeTextBox"
        Me.ItemC_frmtypeTextBox.ReadOnly = True
        Me.ItemC_frmtypeTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_frmtypeTextBox.TabIndex = 386
        Me.ItemC_frmtypeTextBox.TabStop = False
        '
        'ItemC_altvnd3TextBox
        '
        Me.ItemC_altvnd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd3", True))
        Me.ItemC_altvnd3TextBox.Location = New System.Drawing.Point(221, 374)
        Me.ItemC_altvnd3TextBox.Name = "ItemC_altvnd3TextBox"
        Me.ItemC_altvnd3TextBox.ReadOnly = True
        Me.ItemC_altvnd3TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_altvnd3TextBox.TabIndex = 394
        Me.ItemC_altvnd3TextBox.TabStop = False
        '
        'ItemC_altvnd2TextBox
        '
        Me.ItemC_altvnd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd2", True))
        Me.ItemC_altvnd2TextBox.Location = New System.Drawing.Point(209, 374)
        Me.ItemC_altvnd2TextBox.Name = "ItemC_altvnd2TextBox"
        Me.ItemC_altvnd2TextBox.ReadOnly = True
        Me.ItemC_altvnd2TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_altvnd2TextBox.TabIndex = 393
        Me.ItemC_altvnd2TextBox.TabStop = False
        '
        'ItemC_altvnd1TextBox
        '
        Me.ItemC_altvnd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd1", True))
        Me.ItemC_altvnd1TextBox.Location = New System.Drawing.Point(198, 374)
        Me.ItemC_altvnd1TextBox.Name = "ItemC_altvnd1TextBox"
        Me.ItemC_altvnd1TextBox.ReadOnly = True
        Me.ItemC_altvnd1TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_altvnd1TextBox.TabIndex = 392
        Me.ItemC_altvnd1TextBox.TabStop = False
        '
        'ItemC_disc5TextBox
        '
        Me.ItemC_disc5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc5", True))
        Me.ItemC_disc5TextBox.Location = New System.Drawing.Point(186, 374)
        Me.ItemC_disc5TextBox.Name = "ItemC_disc5TextBox"
        Me.ItemC_disc5TextBox.ReadOnly = True
        Me.ItemC_disc5TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_disc5TextBox.TabIndex = 391
        Me.ItemC_disc5TextBox.TabStop = False
        '
        'ItemC_disc4TextBox
        '
        Me.ItemC_disc4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc4", True))
        Me.ItemC_disc4TextBox.Location = New System.Drawing.Point(175, 374)
        Me.ItemC_disc4TextBox.Name = "ItemC_disc4TextBox"
        Me.ItemC_disc4TextBox.ReadOnly = True
        Me.ItemC_disc4TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_disc4TextBox.TabIndex = 390
        Me.ItemC_disc4TextBox.TabStop = False
        '
        'ItemC_disc3TextBox
        '
        Me.ItemC_disc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc3", True))
        Me.ItemC_disc3TextBox.Location = New System.Drawing.Point(164, 374)
        Me.ItemC_disc3TextBox.Name = "ItemC_disc3TextBox"
        Me.ItemC_disc3TextBox.ReadOnly = True
        Me.ItemC_disc3TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_disc3TextBox.TabIndex = 389
        Me.ItemC_disc3TextBox.TabStop = False
        '
        'ItemC_disc2TextBox
        '
        Me.ItemC_disc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc2", True))
        Me.ItemC_disc2TextBox.Location = New System.Drawing.Point(152, 375)
        Me.ItemC_disc2TextBox.Name = "ItemC_disc2TextBox"
        Me.ItemC_disc2TextBox.ReadOnly = True
        Me.ItemC_disc2TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_disc2TextBox.TabIndex = 388
        Me.ItemC_disc2TextBox.TabStop = False
        '
        'ItemC_disc1TextBox
        '
        Me.ItemC_disc1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc1", True))
        Me.ItemC_disc1TextBox.Location = New System.Drawing.Point(142, 374)
        Me.ItemC_disc1TextBox.Name = "ItemC_disc1TextBox"
        Me.ItemC_disc1TextBox.ReadOnly = True
        Me.ItemC_disc1TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_disc1TextBox.TabIndex = 387
        Me.ItemC_disc1TextBox.TabStop = False
        '
        'ItemC_qty2TextBox
        '
        Me.ItemC_qty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty2", True))
        Me.ItemC_qty2TextBox.Location = New System.Drawing.Point(106, 374)
        Me.ItemC_qty2TextBox.MaxLength = 5
        Me.ItemC_qty2TextBox.Name = "ItemC_qty2TextBox"
        Me.ItemC_qty2TextBox.ReadOnly = True
        Me.ItemC_qty2TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_qty2TextBox.TabIndex = 397
        Me.ItemC_qty2TextBox.TabStop = False
        '
        'ItemC_qty3TextBox
        '
        Me.ItemC_qty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty3", True))
        Me.ItemC_qty3TextBox.Location = New System.Drawing.Point(117, 374)
        Me.ItemC_qty3TextBox.MaxLength = 5
        Me.ItemC_qty3TextBox.Name = "ItemC_qty3TextBox"
        Me.ItemC_qty3TextBox.ReadOnly = True
        Me.ItemC_qty3TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_qty3TextBox.TabIndex = 396
        Me.ItemC_qty3TextBox.TabStop = False
        '
        'ItemC_qty1TextBox
        '
        Me.ItemC_qty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty1", True))
        Me.ItemC_qty1TextBox.Location = New System.Drawing.Point(130, 374)
        Me.ItemC_qty1TextBox.MaxLength = 5
        Me.ItemC_qty1TextBox.Name = "ItemC_qty1TextBox"
        Me.ItemC_qty1TextBox.ReadOnly = True
        Me.ItemC_qty1TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_qty1TextBox.TabIndex = 395
        Me.ItemC_qty1TextBox.TabStop = False
        '
        'ItemC_qty4TextBox
        '
        Me.ItemC_qty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty4", True))
        Me.ItemC_qty4TextBox.Location = New System.Drawing.Point(96, 373)
        Me.ItemC_qty4TextBox.MaxLength = 5
        Me.ItemC_qty4TextBox.Name = "ItemC_qty4TextBox"
        Me.ItemC_qty4TextBox.ReadOnly = True
        Me.ItemC_qty4TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_qty4TextBox.TabIndex = 399
        Me.ItemC_qty4TextBox.TabStop = False
        '
        'ItemC_qty5TextBox
        '
        Me.ItemC_qty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty5", True))
        Me.ItemC_qty5TextBox.Location = New System.Drawing.Point(85, 373)
        Me.ItemC_qty5TextBox.MaxLength = 5
        Me.ItemC_qty5TextBox.Name = "ItemC_qty5TextBox"
        Me.ItemC_qty5TextBox.ReadOnly = True
        Me.ItemC_qty5TextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_qty5TextBox.TabIndex = 398
        Me.ItemC_qty5TextBox.TabStop = False
        '
        'ItemC_wasteTextBox
        '
        Me.ItemC_wasteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_waste", True))
        Me.ItemC_wasteTextBox.Location = New System.Drawing.Point(74, 374)
        Me.ItemC_wasteTextBox.Name = "ItemC_wasteTextBox"
        Me.ItemC_wasteTextBox.ReadOnly = True
        Me.ItemC_wasteTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_wasteTextBox.TabIndex = 400
        Me.ItemC_wasteTextBox.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'm_SubChargeLink
        '
        Me.m_SubChargeLink.AutoSize = True
        Me.m_SubChargeLink.Location = New System.Drawing.Point(571, 289)
        Me.m_SubChargeLink.Name = "m_SubChargeLink"
        Me.m_SubChargeLink.Size = New System.Drawing.Size(73, 15)
        Me.m_SubChargeLink.TabIndex = 401
        Me.m_SubChargeLink.TabStop = True
        Me.m_SubChargeLink.Text = "Sub-Charge"
        '
        'ItemC_locationTextBox
        '
        Me.ItemC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True))
        Me.ItemC_locationTextBox.Location = New System.Drawing.Point(242, 374)
        Me.ItemC_locationTextBox.Name = "ItemC_locationTextBox"
        Me.ItemC_locationTextBox.ReadOnly = True
        Me.ItemC_locationTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_locationTextBox.TabIndex = 402
        Me.ItemC_locationTextBox.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(340, 423)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(438, 13)
        Me.Label16.TabIndex = 403
        Me.Label16.Text = "Manual Discount: Enter .99 To Zero Out Final Unit Price, Enter .98 To Reset To Lis" & _
    "t Price..."
        '
        'm_BackToTopLink
        '
        Me.m_BackToTopLink.AutoSize = True
        Me.m_BackToTopLink.Location = New System.Drawing.Point(565, 389)
        Me.m_BackToTopLink.Name = "m_BackToTopLink"
        Me.m_BackToTopLink.Size = New System.Drawing.Size(77, 15)
        Me.m_BackToTopLink.TabIndex = 404
        Me.m_BackToTopLink.TabStop = True
        Me.m_BackToTopLink.Text = "Back-To-Top"
        '
        'ItemC_popcodeTextBox
        '
        Me.ItemC_popcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_popcode", True))
        Me.ItemC_popcodeTextBox.Location = New System.Drawing.Point(256, 375)
        Me.ItemC_popcodeTextBox.Name = "ItemC_popcodeTextBox"
        Me.ItemC_popcodeTextBox.ReadOnly = True
        Me.ItemC_popcodeTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ItemC_popcodeTextBox.TabIndex = 405
        Me.ItemC_popcodeTextBox.TabStop = False
        '
        'OrdLineItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 711)
        Me.Controls.Add(Me.ItemC_popcodeTextBox)
        Me.Controls.Add(Me.m_BackToTopLink)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ItemC_locationTextBox)
        Me.Controls.Add(Me.m_SubChargeLink)
        Me.Controls.Add(Me.ItemC_wasteTextBox)
        Me.Controls.Add(Me.ItemC_qty4TextBox)
        Me.Controls.Add(Me.ItemC_qty5TextBox)
        Me.Controls.Add(Me.ItemC_qty2TextBox)
        Me.Controls.Add(Me.ItemC_qty3TextBox)
        Me.Controls.Add(Me.ItemC_qty1TextBox)
        Me.Controls.Add(Me.ItemC_altvnd3TextBox)
        Me.Controls.Add(Me.ItemC_altvnd2TextBox)
        Me.Controls.Add(Me.ItemC_altvnd1TextBox)
        Me.Controls.Add(Me.ItemC_disc5TextBox)
        Me.Controls.Add(Me.ItemC_disc4TextBox)
        Me.Controls.Add(Me.ItemC_disc3TextBox)
        Me.Controls.Add(Me.ItemC_disc2TextBox)
        Me.Controls.Add(Me.ItemC_disc1TextBox)
        Me.Controls.Add(Me.ItemC_frmtypeTextBox)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Me.m_InvtItemPanel)
        Me.Controls.Add(Me.DetailC_altqtyTextBox)
        Me.Controls.Add(Me.DetailC_discid3TextBox)
        Me.Controls.Add(Me.DetailC_discid2TextBox)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.DetailC_shipCheckBox)
        Me.Controls.Add(Me.DetailC_aloc2TextBox)
        Me.Controls.Add(Me.DetailC_alocTextBox)
        Me.Controls.Add(Me.DetailC_qtybackTextBox)
        Me.Controls.Add(Me.DetailC_qtyshipTextBox)
        Me.Controls.Add(Me.DetailC_invtkeyidTextBox)
        Me.Controls.Add(Me.DetailC_shipnoTextBox)
        Me.Controls.Add(Me.DetailC_custnoTextBox)
        Me.Controls.Add(Me.DetailC_warehouseTextBox)
        Me.Controls.Add(Me.DetailC_invnoTextBox)
        Me.Controls.Add(Me.DetailC_keyidTextBox)
        Me.Controls.Add(Me.DetailC_dteshipTextBox)
        Me.Controls.Add(Me.DetailC_aloc3TextBox)
        Me.Controls.Add(Me.DetailC_costTextBox)
        Me.Controls.Add(Me.DetailC_dterequireTextBox)
        Me.Controls.Add(Me.DetailC_wholesaleTextBox)
        Me.Controls.Add(Me.DetailC_taxableTextBox)
        Me.Controls.Add(Me.DetailC_cytaxTextBox)
        Me.Controls.Add(Me.DetailC_cttaxTextBox)
        Me.Controls.Add(Me.DetailC_sttaxTextBox)
        Me.Controls.Add(Me.DetailC_statcodeTextBox)
        Me.Controls.Add(Me.DetailC_typeorderTextBox)
        Me.Controls.Add(Me.DetailC_typeTextBox)
        Me.Controls.Add(Me.DetailC_classTextBox)
        Me.Controls.Add(Me.DetailC_footage2TextBox)
        Me.Controls.Add(Me.DetailC_spare4TextBox)
        Me.Controls.Add(Me.DetailC_spare3TextBox)
        Me.Controls.Add(Me.DetailC_spare2CheckBox)
        Me.Controls.Add(Me.DetailC_spare1TextBox)
        Me.Controls.Add(Me.DetailC_done2CheckBox)
        Me.Controls.Add(Me.DetailC_discid6TextBox)
        Me.Controls.Add(Me.DetailC_discid5CheckBox)
        Me.Controls.Add(Me.DetailC_altidTextBox)
        Me.Controls.Add(Me.DetailC_discamtTextBox)
        Me.Controls.Add(Me.DetailC_addonTextBox)
        Me.Controls.Add(Me.DetailC_doneCheckBox)
        Me.Controls.Add(Me.DetailC_itemkeyTextBox)
        Me.Controls.Add(Me.DetailC_sortkeyTextBox)
        Me.Controls.Add(Me.DetailC_sortlockCheckBox)
        Me.Controls.Add(Me.DetailC_discid4TextBox)
        Me.Controls.Add(Me.DetailC_discid1TextBox)
        Me.Controls.Add(Me.m_Available2TextBox)
        Me.Controls.Add(Label72)
        Me.Controls.Add(Me.DetailC_usageTextBox)
        Me.Controls.Add(C_shipfromLabel)
        Me.Controls.Add(Me.DetailC_shipfromTextBox)
        Me.Controls.Add(Me.DetailC_comt3TextBox)
        Me.Controls.Add(Me.DetailC_comt2TextBox)
        Me.Controls.Add(Me.DetailC_comt1TextBox)
        Me.Controls.Add(Me.DetailC_totsaleTextBox)
        Me.Controls.Add(Me.DetailC_sltaxTextBox)
        Me.Controls.Add(Me.DetailC_salestaxCheckBox)
        Me.Controls.Add(Me.DetailC_subtotalTextBox)
        Me.Controls.Add(Me.DetailC_totpriceTextBox)
        Me.Controls.Add(Me.DetailC_discTextBox)
        Me.Controls.Add(Me.DetailC_funitpriceTextBox)
        Me.Controls.Add(Me.DetailC_runitpriceTextBox)
        Me.Controls.Add(Me.DetailC_qtyordTextBox)
        Me.Controls.Add(Me.CmdComt3Detail)
        Me.Controls.Add(Me.CmdComt2Detail)
        Me.Controls.Add(Me.CmdComt1Detail)
        Me.Controls.Add(Label50)
        Me.Controls.Add(Label49)
        Me.Controls.Add(Label48)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Label46)
        Me.Controls.Add(Label45)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Label43)
        Me.Controls.Add(Label40)
        Me.Controls.Add(Label39)
        Me.Controls.Add(Me.DetailC_uomTextBox)
        Me.Controls.Add(C_footage2Label)
        Me.Controls.Add(C_footageLabel)
        Me.Controls.Add(Me.DetailC_footageTextBox)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label127)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label124)
        Me.Controls.Add(Label126)
        Me.Controls.Add(Label125)
        Me.Controls.Add(Label118)
        Me.Controls.Add(Label117)
        Me.Controls.Add(Label116)
        Me.Controls.Add(Label115)
        Me.Controls.Add(Label114)
        Me.Controls.Add(Me.m_CutBot3)
        Me.Controls.Add(Me.m_CutBot2)
        Me.Controls.Add(Me.m_CutBot1)
        Me.Controls.Add(Me.m_CutTop3)
        Me.Controls.Add(Me.m_CutTop2)
        Me.Controls.Add(Me.m_CutTop1)
        Me.Controls.Add(Me.m_CutRight3)
        Me.Controls.Add(Me.m_CutRight2)
        Me.Controls.Add(Me.m_CutRight1)
        Me.Controls.Add(Me.m_CutLeft3)
        Me.Controls.Add(Me.m_CutLeft2)
        Me.Controls.Add(Me.m_CutLeft1)
        Me.Controls.Add(Me.DetailC_discountonCheckBox)
        Me.Controls.Add(Me.DetailC_outsidecutCheckBox)
        Me.Controls.Add(Me.DetailC_chopsizeTextBox)
        Me.Controls.Add(Me.DetailC_right3TextBox)
        Me.Controls.Add(Me.DetailC_right2TextBox)
        Me.Controls.Add(Me.DetailC_right1TextBox)
        Me.Controls.Add(Me.DetailC_left3TextBox)
        Me.Controls.Add(Me.DetailC_left2TextBox)
        Me.Controls.Add(Me.DetailC_left1TextBox)
        Me.Controls.Add(Label42)
        Me.Controls.Add(Label41)
        Me.Controls.Add(Me.DetailC_discdepTextBox)
        Me.Controls.Add(Me.DetailC_aqty5TextBox)
        Me.Controls.Add(Me.DetailC_aqty4TextBox)
        Me.Controls.Add(Me.DetailC_aqty3TextBox)
        Me.Controls.Add(Me.DetailC_aqty2TextBox)
        Me.Controls.Add(Me.DetailC_aqty1TextBox)
        Me.Controls.Add(Label87)
        Me.Controls.Add(Label83)
        Me.Controls.Add(Label80)
        Me.Controls.Add(Label81)
        Me.Controls.Add(Label79)
        Me.Controls.Add(Label78)
        Me.Controls.Add(Label68)
        Me.Controls.Add(Label69)
        Me.Controls.Add(Me.DetailC_aprice5TextBox)
        Me.Controls.Add(Me.DetailC_aprice4TextBox)
        Me.Controls.Add(Me.DetailC_aprice3TextBox)
        Me.Controls.Add(Me.DetailC_aprice2TextBox)
        Me.Controls.Add(Me.DetailC_aprice1TextBox)
        Me.Controls.Add(Me.m_TypeSaleLabel)
        Me.Controls.Add(Me.DetailC_typesaleComboBox)
        Me.Controls.Add(Label36)
        Me.Controls.Add(Me.DetailC_descripTextBox)
        Me.Controls.Add(C_itemnoLabel)
        Me.Controls.Add(Me.DetailC_itemnoTextBox)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(915, 750)
        Me.MinimumSize = New System.Drawing.Size(915, 750)
        Me.Name = "OrdLineItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Line Item Entry"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.m_InvtItemPanel.ResumeLayout(False)
        Me.m_InvtItemPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
