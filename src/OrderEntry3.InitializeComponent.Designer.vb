Partial Class OrderEntry3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim C_dteaddedTextBoxLabel As System.Windows.Forms.Label
        Dim m_TypeIDFilterCustNoLabel As System.Windows.Forms.Label
        Dim m_TypeIDFilterNameLabel As System.Windows.Forms.Label
        Dim m_TypeIDFilterOrderNoLabel As System.Windows.Forms.Label
        Dim m_FilterTypeLabel As System.Windows.Forms.Label
        Dim C_custnoTextBoxLabel As System.Windows.Forms.Label
        Dim C_warehouseTextBoxLabel As System.Windows.Forms.Label
        Dim C_addressTextBoxLabel As System.Windows.Forms.Label
        Dim C_companyTextBoxLabel As System.Windows.Forms.Label
        Dim C_invnoTextBoxLabel As System.Windows.Forms.Label
        Dim C_shipnoTextBoxLabel As System.Windows.Forms.Label
        Dim C_termsComboBoxLabel As System.Windows.Forms.Label
        Dim C_dterequireDateTimePickerLabel As System.Windows.Forms.Label
        Dim C_dteconfirmDispyTextBoxLabel As System.Windows.Forms.Label
        Dim C_dteupdatedTextBoxLabel As System.Windows.Forms.Label
        Dim C_routeTextBoxLabel As System.Windows.Forms.Label
        Dim C_shipviaComboBoxLabel As System.Windows.Forms.Label
        Dim C_ponumTextBoxLabel As System.Windows.Forms.Label
        Dim C_comt3TextBoxLabel As System.Windows.Forms.Label
        Dim C_comt2TextBoxLabel As System.Windows.Forms.Label
        Dim C_comt1TextBoxLabel As System.Windows.Forms.Label
        Dim C_mapcodeTextBoxLabel As System.Windows.Forms.Label
        Dim C_deptcodeTextBoxLabel As System.Windows.Forms.Label
        Dim C_taxcodeTextBoxLabel As System.Windows.Forms.Label
        Dim C_terrcodeTextBoxLabel As System.Windows.Forms.Label
        Dim C_subtotalTextBoxLabel As System.Windows.Forms.Label
        Dim C_sltaxTextBoxLabel As System.Windows.Forms.Label
        Dim C_shipamtTextBoxLabel As System.Windows.Forms.Label
        Dim C_totsaleTextBoxLabel As System.Windows.Forms.Label
        Dim C_colamtTextBoxLabel As System.Windows.Forms.Label
        Dim C_discbalTextBoxLabel As System.Windows.Forms.Label
        Dim C_discamtTextBoxLabel As System.Windows.Forms.Label
        Dim C_ibalTextBoxLabel As System.Windows.Forms.Label
        Dim C_totbalpluscolTextBoxLabel As System.Windows.Forms.Label
        Dim C_cytaxTextBoxLabel As System.Windows.Forms.Label
        Dim C_cttaxTextBoxLabel As System.Windows.Forms.Label
        Dim C_sttaxTextBoxLabel As System.Windows.Forms.Label
        Dim C_commamtTextBoxLabel As System.Windows.Forms.Label
        Dim C_commbaseTextBoxLabel As System.Windows.Forms.Label
        Dim C_costTextBoxLabel As System.Windows.Forms.Label
        Dim C_useredTextBoxLabel As System.Windows.Forms.Label
        Dim C_userspTextBoxLabel As System.Windows.Forms.Label
        Dim C_usercfTextBoxLabel As System.Windows.Forms.Label
        Dim C_closedTextBoxLabel As System.Windows.Forms.Label
        Dim C_discdaysTextBoxLabel As System.Windows.Forms.Label
        Dim C_statcodeTextBoxLabel As System.Windows.Forms.Label
        Dim C_typeorderTextBoxLabel As System.Windows.Forms.Label
        Dim C_cardidTextBoxLabel As System.Windows.Forms.Label
        Dim C_addonTextBoxLabel As System.Windows.Forms.Label
        Dim C_dteclosedTextBoxLabel As System.Windows.Forms.Label
        Dim C_wholesaleTextBoxLabel As System.Windows.Forms.Label
        Dim C_taxableTextBoxLabel As System.Windows.Forms.Label
        Dim C_dtedueTextBoxLabel As System.Windows.Forms.Label
        Dim C_userctTextBoxLabel As System.Windows.Forms.Label
        Dim C_orderfromTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_itemnoTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_descripTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_typesaleComboBoxLabel As System.Windows.Forms.Label
        Dim DetailC_uomTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_qtyordTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_comt1TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_comt2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_comt3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_warehouseTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_invnoTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_keyidTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_shipnoTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_custnoTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aprice3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aprice2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aprice1TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aprice5TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aprice4TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aqty4TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aqty3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aqty2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aqty1TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aqty5TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discdepTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_chopsizeTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_runitpriceTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_funitpriceTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_totpriceTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_subtotalTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_sltaxTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_totsaleTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_invtkeyidTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_shipfromTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_qtyshipTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_qtybackTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aloc2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_alocTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_usageTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_footage2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_footageTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_statcodeTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_typeorderTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_typeTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_classTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_sttaxTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_cttaxTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_cytaxTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_taxableTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_wholesaleTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_dterequireTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_costTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discid4TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discid3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discid2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discid1TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_altqtyTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_itemkeyTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_sortkeyTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_addonTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_locationTextBoxLabel As System.Windows.Forms.Label
        Dim m_Available2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discamtTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_altidTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_aloc3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_discid6TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_dteshipTextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_spare1TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_spare4TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_spare3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_right1TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_left3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_left2TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_left1TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_right3TextBoxLabel As System.Windows.Forms.Label
        Dim DetailC_right2TextBoxLabel As System.Windows.Forms.Label
        Dim m_CutLeft3Label As System.Windows.Forms.Label
        Dim m_CutLeft2Label As System.Windows.Forms.Label
        Dim m_CutLeft1Label As System.Windows.Forms.Label
        Dim m_CutTop3Label As System.Windows.Forms.Label
        Dim m_CutTop2Label As System.Windows.Forms.Label
        Dim m_CutTop1Label As System.Windows.Forms.Label
        Dim m_CutRight3Label As System.Windows.Forms.Label
        Dim m_CutRight2Label As System.Windows.Forms.Label
        Dim m_CutRight1Label As System.Windows.Forms.Label
        Dim m_CutBot3Label As System.Windows.Forms.Label
        Dim m_CutBot2Label As System.Windows.Forms.Label
        Dim m_CutBot1Label As System.Windows.Forms.Label
        Dim CashC_cashidTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_warehouseTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_refnoTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_companyTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_custnoTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_dtepaidDateTimePickerLabel As System.Windows.Forms.Label
        Dim CashC_amtpaidTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_openbalTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_typeComboBoxLabel As System.Windows.Forms.Label
        Dim CashC_noteTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_useridTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_arcodeTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_batchTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_cardvcodeTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_cardnumberTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_cardnameTextBoxLabel As System.Windows.Forms.Label
        Dim CashC_cardexpdteTextBoxLabel As System.Windows.Forms.Label
        Dim m_PayInvNoLabel As System.Windows.Forms.Label
        Dim m_PayTermsLabel As System.Windows.Forms.Label
        Dim m_PayibalLabel As System.Windows.Forms.Label
        Dim m_PayDiscBalLabel As System.Windows.Forms.Label
        Dim C_DistcashidTextBoxLabel As System.Windows.Forms.Label
        Dim C_DistkeyidTextBoxLabel As System.Windows.Forms.Label
        Dim C_DistrefnoTextBoxLabel As System.Windows.Forms.Label
        Dim C_DistcustnoTextBoxLabel As System.Windows.Forms.Label
        Dim C_DistamtpaidTextBoxLabel As System.Windows.Forms.Label
        Dim C_DistdtepaidTextBoxLabel As System.Windows.Forms.Label
        Dim C_DistdiscamtTextBoxLabel As System.Windows.Forms.Label
        Dim m_PayInvBalanceLabel As System.Windows.Forms.Label
        Dim m_PayColAmtLabel As System.Windows.Forms.Label
        Dim m_PayTopDiscBalLabel As System.Windows.Forms.Label
        Dim BillingC_custnoTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_zipTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_stateTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_cityTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_addr4TextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_addr3TextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_addr2TextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_addr1TextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_companyTextBoxLabel As System.Windows.Forms.Label
        Dim m_BillFilterCustNoLabel As System.Windows.Forms.Label
        Dim m_BillFilterNameLabel As System.Windows.Forms.Label
        Dim ShipToC_addr3TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_addr2TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_addr1TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_companyTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_shipnoTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_addr4TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_cityTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_stateTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_zipTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_mobilephoneTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_locfaxphoneTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_tolphoneTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_locphoneTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_contactTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_discclassTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_termsTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_colamtTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_route3TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_route2TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_route1TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_route5TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_route4TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_shipviaTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_taxcodeTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_terrcodeTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_fbvendorTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_mbvendorTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_glvendorTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_mdvendorTextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_comt3TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_comt2TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_comt1TextBoxLabel As System.Windows.Forms.Label
        Dim ShipToC_hotnotesTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_noteTextBoxLabel As System.Windows.Forms.Label
        Dim CmdTypeOrderLabel As System.Windows.Forms.Label
        Dim ShipToC_mapcodeTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_balanceTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_pbalanceTextBoxLabel As System.Windows.Forms.Label
        Dim BillingC_cbalanceTextBoxLabel As System.Windows.Forms.Label
        Dim HistoryC_keyidTextBoxLabel As System.Windows.Forms.Label
        Dim m_BillcBalanceLabel As System.Windows.Forms.Label
        Dim m_BillpBalanceLabel As System.Windows.Forms.Label
        Dim m_BillBalanceLabel As System.Windows.Forms.Label
        Dim m_TypeIDFilterPhoneLabel As System.Windows.Forms.Label
        Dim ShipToC_misc5WarehouseTextBoxLabel As System.Windows.Forms.Label
        Dim C_dteshipDateTimePickerLabel As System.Windows.Forms.Label
        Dim C_dteconfirmDateTimePickerLabel As System.Windows.Forms.Label
        Dim ShipC_runitpriceTextBoxLabel As System.Windows.Forms.Label
        Dim ShipC_funitpriceTextBoxLabel As System.Windows.Forms.Label
        Dim ShipC_subtotalTextBoxLabel As System.Windows.Forms.Label
        Dim ShipC_totpriceTextBoxLabel As System.Windows.Forms.Label
        Dim InvC_invnoTextBoxLabel As System.Windows.Forms.Label
        Dim m_TypeIDFilterLabel As System.Windows.Forms.Label
        Dim ItemC_altitemsTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_auxitemnoTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_vpartnoTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_catalogTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_vendnoTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_locationTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_descripTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_itemnoTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_dteupdatedTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_dteaddedTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_avgboxTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_dteprcchgTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_dtepoetaTextBoxLabel As System.Windows.Forms.Label
        Dim m_AvailableTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_alocTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_onhandTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_onorderTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altqty2TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altqty1TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_price5TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_price3TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_price2TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_price1TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altqty4TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altqty3TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altprice4TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altprice3TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altprice2TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altprice1TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_price4TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_popcodeTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_colorTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_classTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_typeTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_iwidthTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altuom3TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altuom2TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altuom1TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_costTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_uomTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_mcrabbetTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_mcheightTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_mcwidthTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_qty1TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_qty3TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_qty2TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_qty4TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_qty5TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_disc5TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_disc4TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_disc3TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_disc2TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_disc1TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_frmtypeTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_wasteTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_keyidTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_warehouseTextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altvnd2TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altvnd1TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_altvnd3TextBoxLabel As System.Windows.Forms.Label
        Dim ItemC_costshpTextBoxLabel As System.Windows.Forms.Label
        Dim m_DefUPS4Label As System.Windows.Forms.Label
        Dim m_DefUPS3Label As System.Windows.Forms.Label
        Dim m_DefUPS2Label As System.Windows.Forms.Label
        Dim m_DefUPS1Label As System.Windows.Forms.Label
        Dim m_TotalShipAmtLabel As System.Windows.Forms.Label
        Dim C_ups1TextBoxLabel As System.Windows.Forms.Label
        Dim C_ups3TextBoxLabel As System.Windows.Forms.Label
        Dim C_ups2TextBoxLabel As System.Windows.Forms.Label
        Dim C_ups5TextBoxLabel As System.Windows.Forms.Label
        Dim C_ups4TextBoxLabel As System.Windows.Forms.Label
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
        Me.CmdAddNewRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Header = New System.Windows.Forms.TabPage()
        Me.Details = New System.Windows.Forms.TabPage()
        Me.Payment = New System.Windows.Forms.TabPage()
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilterName = New System.Windows.Forms.TextBox()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.MasterBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.MasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.m_TypeIDFilterOrderNo = New System.Windows.Forms.TextBox()
        Me.m_FilterType = New System.Windows.Forms.ComboBox()
        Me.ShipTo = New System.Windows.Forms.TabPage()
        Me.Shipment = New System.Windows.Forms.TabPage()
        Me.DetailsBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.BillingDataGridView = New System.Windows.Forms.DataGridView()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_zipTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_stateTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_cityTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.m_BillFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_BillFilterName = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_cityTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_stateTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_zipTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_mobilephoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_locfaxphoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_tolphoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_locphoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_contactTextBox = New System.Windows.Forms.TextBox()
        Me.CmdSetShipTo = New System.Windows.Forms.Button()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.C_addressTextBox = New System.Windows.Forms.TextBox()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_termsComboBox = New System.Windows.Forms.ComboBox()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TermsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter()
        Me.C_dterequireDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_dteconfirmDispyTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteupdatedTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_discclassTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_termsTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_taxitemCheckBox = New System.Windows.Forms.CheckBox()
        Me.BillingC_salestaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.BillingC_colamtTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_colnoticeCheckBox = New System.Windows.Forms.CheckBox()
        Me.BillingC_lockalertCheckBox = New System.Windows.Forms.CheckBox()
        Me.BillingC_crdalertCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_routeTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_route3TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_route2TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_route1TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_route5TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_route4TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_shipviaTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_taxcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_terrcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_fbvendorTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_mbvendorTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_glvendorTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_mdvendorTextBox = New System.Windows.Forms.TextBox()
        Me.C_shipviaComboBox = New System.Windows.Forms.ComboBox()
        Me.LookUp1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter()
        Me.C_ponumTextBox = New System.Windows.Forms.TextBox()
        Me.C_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.C_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.C_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.C_mapcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_deptcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_taxcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_terrcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_inhouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.C_shippingCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_taxitemCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_salestaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_sltaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_shipamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_totsaleTextBox = New System.Windows.Forms.TextBox()
        Me.C_colamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_cashdiscCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_discbalTextBox = New System.Windows.Forms.TextBox()
        Me.C_discamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_ibalTextBox = New System.Windows.Forms.TextBox()
        Me.C_totbalpluscolTextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_convquoteCheckBox = New System.Windows.Forms.CheckBox()
        Me.Comt1ShipToCmd = New System.Windows.Forms.Button()
        Me.Comt3ShipToCmd = New System.Windows.Forms.Button()
        Me.Comt2ShipToCmd = New System.Windows.Forms.Button()
        Me.ShipToC_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_hotnotesTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_noteTextBox = New System.Windows.Forms.TextBox()
        Me.C_cytaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_cttaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_sttaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_commamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_commbaseTextBox = New System.Windows.Forms.TextBox()
        Me.C_costTextBox = New System.Windows.Forms.TextBox()
        Me.C_useredTextBox = New System.Windows.Forms.TextBox()
        Me.C_userspTextBox = New System.Windows.Forms.TextBox()
        Me.C_usercfTextBox = New System.Windows.Forms.TextBox()
        Me.C_closedTextBox = New System.Windows.Forms.TextBox()
        Me.C_discdaysTextBox = New System.Windows.Forms.TextBox()
        Me.C_statcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_typeorderTextBox = New System.Windows.Forms.TextBox()
        Me.C_cardidTextBox = New System.Windows.Forms.TextBox()
        Me.C_addonTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteclosedTextBox = New System.Windows.Forms.TextBox()
        Me.C_wholesaleTextBox = New System.Windows.Forms.TextBox()
        Me.C_taxableTextBox = New System.Windows.Forms.TextBox()
        Me.CmdTypeOrder = New System.Windows.Forms.ComboBox()
        Me.ShipToC_mapcodeTextBox = New System.Windows.Forms.TextBox()
        Me.m_DefaultRoutes = New System.Windows.Forms.Label()
        Me.DetailC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemDeleteCmd = New System.Windows.Forms.Button()
        Me.ItemCancelCmd = New System.Windows.Forms.Button()
        Me.ItemApplyCmd = New System.Windows.Forms.Button()
        Me.ItemAddCmd = New System.Windows.Forms.Button()
        Me.CmdPrint = New System.Windows.Forms.Button()
        Me.CmdPost = New System.Windows.Forms.Button()
        Me.CmdConfirm = New System.Windows.Forms.Button()
        Me.CmdAddOn = New System.Windows.Forms.Button()
        Me.DetailC_descripTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typesaleComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.DetailC_aprice3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice5TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty5TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discdepTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_uomTextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DetailC_qtyordTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_chopsizeTextBox = New System.Windows.Forms.TextBox()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DetailC_runitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_funitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_totpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sltaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_salestaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_totsaleTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_outsidecutCheckBox = New System.Windows.Forms.CheckBox()
        Me.CmdComt3Detail = New System.Windows.Forms.Button()
        Me.CmdComt2Detail = New System.Windows.Forms.Button()
        Me.CmdComt1Detail = New System.Windows.Forms.Button()
        Me.DetailC_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discountonCheckBox = New System.Windows.Forms.CheckBox()
        Me.Items = New System.Windows.Forms.TabPage()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_CatalogRadio = New System.Windows.Forms.RadioButton()
        Me.m_AuxRadio = New System.Windows.Forms.RadioButton()
        Me.m_VPNRadio = New System.Windows.Forms.RadioButton()
        Me.m_DescripRadio = New System.Windows.Forms.RadioButton()
        Me.m_ItemNoRadio = New System.Windows.Forms.RadioButton()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.ItemC_altitemsTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_auxitemnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vpartnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_catalogTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_descripTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dteupdatedTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_avgboxTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dteprcchgTextBox = New System.Windows.Forms.TextBox()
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
        Me.ItemC_popcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_colorTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_taxableCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_classTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_iwidthTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altuom3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altuom2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altuom1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_costTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_uomTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altdisc4CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_altdisc3CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_altdisc2CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_altdisc1CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_mcrabbetTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcheightTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcwidthTextBox = New System.Windows.Forms.TextBox()
        Me.CmdSetItem = New System.Windows.Forms.Button()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ItemC_qty1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty5TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc5TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_nonstockCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_frmtypeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_wasteTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invtkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipfromTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtyshipTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtybackTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aloc2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_alocTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_usageTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_footage2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_footageTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_statcodeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typeorderTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_classTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sttaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_cttaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_cytaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_taxableTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_wholesaleTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_dterequireTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_costTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_altqtyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_doneCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_itemkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_addonTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.m_Available2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discamtTextBox = New System.Windows.Forms.TextBox()
        Me.CmdItemUnit5 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit4 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit3 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit2 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit1 = New System.Windows.Forms.CheckBox()
        Me.DetailC_altidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aloc3TextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Shipping = New System.Windows.Forms.TabPage()
        Me.BillingC_balanceTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_pbalanceTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_cbalanceTextBox = New System.Windows.Forms.TextBox()
        Me.BillingStatus = New System.Windows.Forms.Label()
        Me.C_dteshipDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_dteconfirmDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ShipHeader = New System.Windows.Forms.Label()
        Me.ShipMentDataGridView = New System.Windows.Forms.DataGridView()
        Me.DetailC_discid6TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid5CheckBox = New System.Windows.Forms.CheckBox()
        Me.ShipC_runitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.ShipC_funitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.ShipC_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.ShipC_totpriceTextBox = New System.Windows.Forms.TextBox()
        Me.InvoiceBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.InvC_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_dtedueTextBox = New System.Windows.Forms.TextBox()
        Me.C_userctTextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.m_PostPaymentCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_PrintCheckBox = New System.Windows.Forms.CheckBox()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.CashC_cashidTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_refnoTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_dtepaidDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CashC_amtpaidTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_openbalTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.PaymentTypeOptions = New System.Windows.Forms.BindingSource(Me.components)
        Me.CashC_noteTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_useridTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_arcodeTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_batchTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cardvcodeTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cardnumberTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cardnameTextBox = New System.Windows.Forms.TextBox()
        Me.CashC_cardexpdteTextBox = New System.Windows.Forms.TextBox()
        Me.CmdSchCrdCard = New System.Windows.Forms.Button()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.CashCmdCancel = New System.Windows.Forms.Button()
        Me.CashCmdApply = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.CmdNewBatch = New System.Windows.Forms.Button()
        Me.m_PayInvNo = New System.Windows.Forms.TextBox()
        Me.m_PayTerms = New System.Windows.Forms.TextBox()
        Me.m_Payibal = New System.Windows.Forms.TextBox()
        Me.m_PayDiscBal = New System.Windows.Forms.TextBox()
        Me.DistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.C_DistcashidTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistrefnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistcustnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistamtpaidTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistdtepaidTextBox = New System.Windows.Forms.TextBox()
        Me.C_DistdiscamtTextBox = New System.Windows.Forms.TextBox()
        Me.m_PayInvBalance = New System.Windows.Forms.TextBox()
        Me.m_PayColAmt = New System.Windows.Forms.TextBox()
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
        Me.HistoryC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.CmdPrtQue = New System.Windows.Forms.ToolStripButton()
        Me.DetailC_dteshipTextBox = New System.Windows.Forms.TextBox()
        Me.m_BillcBalance = New System.Windows.Forms.TextBox()
        Me.m_BillpBalance = New System.Windows.Forms.TextBox()
        Me.m_BillBalance = New System.Windows.Forms.TextBox()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.m_Pay6250CheckBox = New System.Windows.Forms.CheckBox()
        Me.m_LoadOutCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_PayTopDiscBal = New System.Windows.Forms.TextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BomKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.ItemC_altvnd2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_spare1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_done2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_spare4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare3TextBox = New System.Windows.Forms.TextBox()
        Me.m_CutLeft3 = New System.Windows.Forms.TextBox()
        Me.m_CutLeft2 = New System.Windows.Forms.TextBox()
        Me.m_CutLeft1 = New System.Windows.Forms.TextBox()
        Me.m_CutTop3 = New System.Windows.Forms.TextBox()
        Me.m_CutTop2 = New System.Windows.Forms.TextBox()
        Me.m_CutTop1 = New System.Windows.Forms.TextBox()
        Me.m_CutRight3 = New System.Windows.Forms.TextBox()
        Me.m_CutRight2 = New System.Windows.Forms.TextBox()
        Me.m_CutRight1 = New System.Windows.Forms.TextBox()
        Me.m_CutBot3 = New System.Windows.Forms.TextBox()
        Me.m_CutBot2 = New System.Windows.Forms.TextBox()
        Me.m_CutBot1 = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_discid5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_aloc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_footage2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_discid4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_footage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_keyid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_typesale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemC_costshpTextBox = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilterPhone = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_locphone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_orderfromTextBox = New System.Windows.Forms.TextBox()
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LinkShipLabels = New System.Windows.Forms.LinkLabel()
        Me.ShipToC_misc5WarehouseTextBox = New System.Windows.Forms.TextBox()
        Me.LostSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LostSalesTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter()
        Me.LookUp2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp2TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp2TableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_SeeOnlyMyWarehouse = New System.Windows.Forms.CheckBox()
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
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.SubInvtListDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_avgbox = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_nonstock = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_SelCC_Link = New System.Windows.Forms.LinkLabel()
        Me.m_DefaultRoutesCmd = New System.Windows.Forms.Button()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.m_BackToTopLink = New System.Windows.Forms.LinkLabel()
        C_dteaddedTextBoxLabel = New System.Windows.Forms.Label()
        m_TypeIDFilterCustNoLabel = New System.Windows.Forms.Label()
        m_TypeIDFilterNameLabel = New System.Windows.Forms.Label()
        m_TypeIDFilterOrderNoLabel = New System.Windows.Forms.Label()
        m_FilterTypeLabel = New System.Windows.Forms.Label()
        C_custnoTextBoxLabel = New System.Windows.Forms.Label()
        C_warehouseTextBoxLabel = New System.Windows.Forms.Label()
        C_addressTextBoxLabel = New System.Windows.Forms.Label()
        C_companyTextBoxLabel = New System.Windows.Forms.Label()
        C_invnoTextBoxLabel = New System.Windows.Forms.Label()
        C_shipnoTextBoxLabel = New System.Windows.Forms.Label()
        C_termsComboBoxLabel = New System.Windows.Forms.Label()
        C_dterequireDateTimePickerLabel = New System.Windows.Forms.Label()
        C_dteconfirmDispyTextBoxLabel = New System.Windows.Forms.Label()
        C_dteupdatedTextBoxLabel = New System.Windows.Forms.Label()
        C_routeTextBoxLabel = New System.Windows.Forms.Label()
        C_shipviaComboBoxLabel = New System.Windows.Forms.Label()
        C_ponumTextBoxLabel = New System.Windows.Forms.Label()
        C_comt3TextBoxLabel = New System.Windows.Forms.Label()
        C_comt2TextBoxLabel = New System.Windows.Forms.Label()
        C_comt1TextBoxLabel = New System.Windows.Forms.Label()
        C_mapcodeTextBoxLabel = New System.Windows.Forms.Label()
        C_deptcodeTextBoxLabel = New System.Windows.Forms.Label()
        C_taxcodeTextBoxLabel = New System.Windows.Forms.Label()
        C_terrcodeTextBoxLabel = New System.Windows.Forms.Label()
        C_subtotalTextBoxLabel = New System.Windows.Forms.Label()
        C_sltaxTextBoxLabel = New System.Windows.Forms.Label()
        C_shipamtTextBoxLabel = New System.Windows.Forms.Label()
        C_totsaleTextBoxLabel = New System.Windows.Forms.Label()
        C_colamtTextBoxLabel = New System.Windows.Forms.Label()
        C_discbalTextBoxLabel = New System.Windows.Forms.Label()
        C_discamtTextBoxLabel = New System.Windows.Forms.Label()
        C_ibalTextBoxLabel = New System.Windows.Forms.Label()
        C_totbalpluscolTextBoxLabel = New System.Windows.Forms.Label()
        C_cytaxTextBoxLabel = New System.Windows.Forms.Label()
        C_cttaxTextBoxLabel = New System.Windows.Forms.Label()
        C_sttaxTextBoxLabel = New System.Windows.Forms.Label()
        C_commamtTextBoxLabel = New System.Windows.Forms.Label()
        C_commbaseTextBoxLabel = New System.Windows.Forms.Label()
        C_costTextBoxLabel = New System.Windows.Forms.Label()
        C_useredTextBoxLabel = New System.Windows.Forms.Label()
        C_userspTextBoxLabel = New System.Windows.Forms.Label()
        C_usercfTextBoxLabel = New System.Windows.Forms.Label()
        C_closedTextBoxLabel = New System.Windows.Forms.Label()
        C_discdaysTextBoxLabel = New System.Windows.Forms.Label()
        C_statcodeTextBoxLabel = New System.Windows.Forms.Label()
        C_typeorderTextBoxLabel = New System.Windows.Forms.Label()
        C_cardidTextBoxLabel = New System.Windows.Forms.Label()
        C_addonTextBoxLabel = New System.Windows.Forms.Label()
        C_dteclosedTextBoxLabel = New System.Windows.Forms.Label()
        C_wholesaleTextBoxLabel = New System.Windows.Forms.Label()
        C_taxableTextBoxLabel = New System.Windows.Forms.Label()
        C_dtedueTextBoxLabel = New System.Windows.Forms.Label()
        C_userctTextBoxLabel = New System.Windows.Forms.Label()
        C_orderfromTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_itemnoTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_descripTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_typesaleComboBoxLabel = New System.Windows.Forms.Label()
        DetailC_uomTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_qtyordTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_comt1TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_comt2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_comt3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_warehouseTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_invnoTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_keyidTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_shipnoTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_custnoTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aprice3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aprice2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aprice1TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aprice5TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aprice4TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aqty4TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aqty3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aqty2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aqty1TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aqty5TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discdepTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_chopsizeTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_runitpriceTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_funitpriceTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_totpriceTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_subtotalTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_sltaxTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_totsaleTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_invtkeyidTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_shipfromTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_qtyshipTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_qtybackTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aloc2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_alocTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_usageTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_footage2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_footageTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_statcodeTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_typeorderTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_typeTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_classTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_sttaxTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_cttaxTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_cytaxTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_taxableTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_wholesaleTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_dterequireTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_costTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discid4TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discid3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discid2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discid1TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_altqtyTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_itemkeyTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_sortkeyTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_addonTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_locationTextBoxLabel = New System.Windows.Forms.Label()
        m_Available2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discamtTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_altidTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_aloc3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_discid6TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_dteshipTextBoxLabel = New System.Windows.Forms.Label()
        DetailC_spare1TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_spare4TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_spare3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_right1TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_left3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_left2TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_left1TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_right3TextBoxLabel = New System.Windows.Forms.Label()
        DetailC_right2TextBoxLabel = New System.Windows.Forms.Label()
        m_CutLeft3Label = New System.Windows.Forms.Label()
        m_CutLeft2Label = New System.Windows.Forms.Label()
        m_CutLeft1Label = New System.Windows.Forms.Label()
        m_CutTop3Label = New System.Windows.Forms.Label()
        m_CutTop2Label = New System.Windows.Forms.Label()
        m_CutTop1Label = New System.Windows.Forms.Label()
        m_CutRight3Label = New System.Windows.Forms.Label()
        m_CutRight2Label = New System.Windows.Forms.Label()
        m_CutRight1Label = New System.Windows.Forms.Label()
        m_CutBot3Label = New System.Windows.Forms.Label()
        m_CutBot2Label = New System.Windows.Forms.Label()
        m_CutBot1Label = New System.Windows.Forms.Label()
        CashC_cashidTextBoxLabel = New System.Windows.Forms.Label()
        CashC_warehouseTextBoxLabel = New System.Windows.Forms.Label()
        CashC_refnoTextBoxLabel = New System.Windows.Forms.Label()
        CashC_companyTextBoxLabel = New System.Windows.Forms.Label()
        CashC_custnoTextBoxLabel = New System.Windows.Forms.Label()
        CashC_dtepaidDateTimePickerLabel = New System.Windows.Forms.Label()
        CashC_amtpaidTextBoxLabel = New System.Windows.Forms.Label()
        CashC_openbalTextBoxLabel = New System.Windows.Forms.Label()
        CashC_typeComboBoxLabel = New System.Windows.Forms.Label()
        CashC_noteTextBoxLabel = New System.Windows.Forms.Label()
        CashC_useridTextBoxLabel = New System.Windows.Forms.Label()
        CashC_arcodeTextBoxLabel = New System.Windows.Forms.Label()
        CashC_batchTextBoxLabel = New System.Windows.Forms.Label()
        CashC_cardvcodeTextBoxLabel = New System.Windows.Forms.Label()
        CashC_cardnumberTextBoxLabel = New System.Windows.Forms.Label()
        CashC_cardnameTextBoxLabel = New System.Windows.Forms.Label()
        CashC_cardexpdteTextBoxLabel = New System.Windows.Forms.Label()
        m_PayInvNoLabel = New System.Windows.Forms.Label()
        m_PayTermsLabel = New System.Windows.Forms.Label()
        m_PayibalLabel = New System.Windows.Forms.Label()
        m_PayDiscBalLabel = New System.Windows.Forms.Label()
        C_DistcashidTextBoxLabel = New System.Windows.Forms.Label()
        C_DistkeyidTextBoxLabel = New System.Windows.Forms.Label()
        C_DistrefnoTextBoxLabel = New System.Windows.Forms.Label()
        C_DistcustnoTextBoxLabel = New System.Windows.Forms.Label()
        C_DistamtpaidTextBoxLabel = New System.Windows.Forms.Label()
        C_DistdtepaidTextBoxLabel = New System.Windows.Forms.Label()
        C_DistdiscamtTextBoxLabel = New System.Windows.Forms.Label()
        m_PayInvBalanceLabel = New System.Windows.Forms.Label()
        m_PayColAmtLabel = New System.Windows.Forms.Label()
        m_PayTopDiscBalLabel = New System.Windows.Forms.Label()
        BillingC_custnoTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_zipTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_stateTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_cityTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_addr4TextBoxLabel = New System.Windows.Forms.Label()
        BillingC_addr3TextBoxLabel = New System.Windows.Forms.Label()
        BillingC_addr2TextBoxLabel = New System.Windows.Forms.Label()
        BillingC_addr1TextBoxLabel = New System.Windows.Forms.Label()
        BillingC_companyTextBoxLabel = New System.Windows.Forms.Label()
        m_BillFilterCustNoLabel = New System.Windows.Forms.Label()
        m_BillFilterNameLabel = New System.Windows.Forms.Label()
        ShipToC_addr3TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_addr2TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_addr1TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_companyTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_shipnoTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_addr4TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_cityTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_stateTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_zipTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_mobilephoneTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_locfaxphoneTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_tolphoneTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_locphoneTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_contactTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_discclassTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_termsTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_colamtTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_route3TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_route2TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_route1TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_route5TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_route4TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_shipviaTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_taxcodeTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_terrcodeTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_fbvendorTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_mbvendorTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_glvendorTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_mdvendorTextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_comt3TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_comt2TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_comt1TextBoxLabel = New System.Windows.Forms.Label()
        ShipToC_hotnotesTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_noteTextBoxLabel = New System.Windows.Forms.Label()
        CmdTypeOrderLabel = New System.Windows.Forms.Label()
        ShipToC_mapcodeTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_balanceTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_pbalanceTextBoxLabel = New System.Windows.Forms.Label()
        BillingC_cbalanceTextBoxLabel = New System.Windows.Forms.Label()
        HistoryC_keyidTextBoxLabel = New System.Windows.Forms.Label()
        m_BillcBalanceLabel = New System.Windows.Forms.Label()
        m_BillpBalanceLabel = New System.Windows.Forms.Label()
        m_BillBalanceLabel = New System.Windows.Forms.Label()
        m_TypeIDFilterPhoneLabel = New System.Windows.Forms.Label()
        ShipToC_misc5WarehouseTextBoxLabel = New System.Windows.Forms.Label()
        C_dteshipDateTimePickerLabel = New System.Windows.Forms.Label()
        C_dteconfirmDateTimePickerLabel = New System.Windows.Forms.Label()
        ShipC_runitpriceTextBoxLabel = New System.Windows.Forms.Label()
        ShipC_funitpriceTextBoxLabel = New System.Windows.Forms.Label()
        ShipC_subtotalTextBoxLabel = New System.Windows.Forms.Label()
        ShipC_totpriceTextBoxLabel = New System.Windows.Forms.Label()
        InvC_invnoTextBoxLabel = New System.Windows.Forms.Label()
        m_TypeIDFilterLabel = New System.Windows.Forms.Label()
        ItemC_altitemsTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_auxitemnoTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_vpartnoTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_catalogTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_vendnoTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_locationTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_descripTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_itemnoTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_dteupdatedTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_dteaddedTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_avgboxTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_dteprcchgTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_dtepoetaTextBoxLabel = New System.Windows.Forms.Label()
        m_AvailableTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_alocTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_onhandTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_onorderTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altqty2TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altqty1TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_price5TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_price3TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_price2TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_price1TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altqty4TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altqty3TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altprice4TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altprice3TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altprice2TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altprice1TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_price4TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_popcodeTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_colorTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_classTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_typeTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_iwidthTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altuom3TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altuom2TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altuom1TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_costTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_uomTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_mcrabbetTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_mcheightTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_mcwidthTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_qty1TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_qty3TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_qty2TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_qty4TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_qty5TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_disc5TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_disc4TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_disc3TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_disc2TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_disc1TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_frmtypeTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_wasteTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_keyidTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_warehouseTextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altvnd2TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altvnd1TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_altvnd3TextBoxLabel = New System.Windows.Forms.Label()
        ItemC_costshpTextBoxLabel = New System.Windows.Forms.Label()
        m_DefUPS4Label = New System.Windows.Forms.Label()
        m_DefUPS3Label = New System.Windows.Forms.Label()
        m_DefUPS2Label = New System.Windows.Forms.Label()
        m_DefUPS1Label = New System.Windows.Forms.Label()
        m_TotalShipAmtLabel = New System.Windows.Forms.Label()
        C_ups1TextBoxLabel = New System.Windows.Forms.Label()
        C_ups3TextBoxLabel = New System.Windows.Forms.Label()
        C_ups2TextBoxLabel = New System.Windows.Forms.Label()
        C_ups5TextBoxLabel = New System.Windows.Forms.Label()
        C_ups4TextBoxLabel = New System.Windows.Forms.Label()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipMentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentTypeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Header.SuspendLayout()
        Me.Details.SuspendLayout()
        Me.Payment.SuspendLayout()
        Me.ShipTo.SuspendLayout()
        Me.Shipment.SuspendLayout()
        Me.Items.SuspendLayout()
        Me.Shipping.SuspendLayout()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManager.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManager.PaymentTableAdapter = Me.PaymentTableAdapter
        Me.TableAdapterManager.DistributionTableAdapter = Me.DistributionTableAdapter
        Me.TableAdapterManager.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManager.LostSalesTableAdapter = Me.LostSalesTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        Me.TableAdapterManagerCust.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerCust.HistoryTableAdapter = Me.HistoryTableAdapter
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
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
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
        '
        'LookUp1BindingSource
        '
        Me.LookUp1BindingSource.DataMember = "LookUp1"
        Me.LookUp1BindingSource.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSource.Filter = "c_active = True and c_typeid = '03' and c_level = '2'"
        '
        'LookUp1TableAdapter
        '
        Me.LookUp1TableAdapter.ClearBeforeFill = True
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSource.Filter = "c_active = True and c_typeid = '03' and c_level = '2'"
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Me.BomKitTableAdapter
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Me.SubInvtListTableAdapter
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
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
        'PaymentTypeOptions
        '
        Me.PaymentTypeOptions.DataMember = "SelOptions"
        Me.PaymentTypeOptions.DataSource = Me.SystemDataSet
        Me.PaymentTypeOptions.Filter = "c_active = True and c_typeid = '10' and c_level = '2'"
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
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = "History"
        Me.HistoryBindingSource.DataSource = Me.CustomerDataSet
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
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
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'LostSalesBindingSource
        '
        Me.LostSalesBindingSource.DataMember = "LostSales"
        Me.LostSalesBindingSource.DataSource = Me.OrdersDataSet
        '
        'LostSalesTableAdapter
        '
        Me.LostSalesTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.TermsTableAdapter = Me.TermsTableAdapter
        Me.TableAdapterManagerSys.LookUp1TableAdapter = Me.LookUp1TableAdapter
        Me.TableAdapterManagerSys.SelOptionsTableAdapter = Me.SelOptionsTableAdapter
        Me.TableAdapterManagerSys.LookUp2TableAdapter = Me.LookUp2TableAdapter
        Me.TableAdapterManagerSys.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManagerSys.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Warehouse"
        Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.MasterBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4, Me.ToolStripSeparator5, Me.CmdPrtQue})
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        Me.BaseBindingNavigator.TabIndex = 0
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveFirstRec.Text = "First"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMovePrvRec.Text = "Previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveNextRec.Text = "Next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveLastRec.Text = "Last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdAddNewRec.Text = "Add New"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdDeleteRec.Text = "Delete"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdSaveAll.Text = "Save All"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdRefresh.Text = "Refresh"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'CmdPrtQue
        '
        Me.CmdPrtQue.Name = "CmdPrtQue"
        Me.CmdPrtQue.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdPrtQue.Text = "Prt Que"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn98.HeaderText = "Order No"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Width = 80
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn100.HeaderText = "Cust No"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 80
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn101.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 80
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn102.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.Width = 80
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn105.HeaderText = "Ship No"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.Width = 80
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn106.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.Width = 80
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn107.HeaderText = "City"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cust No"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'c_locphone
        '
        Me.c_locphone.DataPropertyName = "c_locphone"
        Me.c_locphone.HeaderText = "Phone"
        Me.c_locphone.Name = "c_locphone"
        Me.c_locphone.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn15.HeaderText = "City"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Qty Ord"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn2.HeaderText = "U/M"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_chopsize"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Chop Size"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "c_typesale"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Type Sale"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 80
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_runitprice"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Unit Price"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 80
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "c_disc"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Disc %"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 80
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "c_funitprice"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Final Price"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_totprice"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Price"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_subtotal"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Sub Total"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_sltax"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Sales Tax"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_totsale"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_qtyship"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Qty Ship"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_qtyback"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Qty Back"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "c_shipfrom"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Ship From"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 80
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "c_comt1"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Comment 1"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 80
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Key"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn14.HeaderText = "U/M"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_price1"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Price 1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 80
        '
        'c_type
        '
        Me.c_type.DataPropertyName = "c_type"
        Me.c_type.HeaderText = "Type"
        Me.c_type.Name = "c_type"
        Me.c_type.Width = 80
        '
        'c_color
        '
        Me.c_color.DataPropertyName = "c_color"
        Me.c_color.HeaderText = "Color"
        Me.c_color.Name = "c_color"
        Me.c_color.Width = 80
        '
        'c_avgbox
        '
        Me.c_avgbox.DataPropertyName = "c_avgbox"
        Me.c_avgbox.HeaderText = "Avg Box"
        Me.c_avgbox.Name = "c_avgbox"
        Me.c_avgbox.Width = 80
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_onhand"
        Me.DataGridViewTextBoxColumn18.HeaderText = "On Hand"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 80
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_aloc"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Allocated"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 80
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Whse"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 80
        '
        'c_nonstock
        '
        Me.c_nonstock.DataPropertyName = "c_nonstock"
        Me.c_nonstock.HeaderText = "Non-Stock"
        Me.c_nonstock.Name = "c_nonstock"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_location"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 80
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Qty Ord"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 80
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "c_qtyship"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Qty Ship"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 80
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "c_qtyback"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Qty Back"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 80
        '
        'c_discid5
        '
        Me.c_discid5.DataPropertyName = "c_discid5"
        Me.c_discid5.HeaderText = "Posted"
        Me.c_discid5.Name = "c_discid5"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn49.HeaderText = "U/M"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 80
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "c_chopsize"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Chop Size"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 80
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 80
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_usage"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 80
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "c_shipfrom"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Ship From"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Width = 80
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "c_done"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Done"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_ship"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Load Out"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'c_aloc
        '
        Me.c_aloc.DataPropertyName = "c_aloc"
        Me.c_aloc.HeaderText = "Allocated"
        Me.c_aloc.Name = "c_aloc"
        Me.c_aloc.Width = 80
        '
        'c_footage2
        '
        Me.c_footage2.DataPropertyName = "c_footage2"
        Me.c_footage2.HeaderText = "Extension"
        Me.c_footage2.Name = "c_footage2"
        Me.c_footage2.Width = 80
        '
        'c_altqty
        '
        Me.c_altqty.DataPropertyName = "c_altqty"
        Me.c_altqty.HeaderText = "Area"
        Me.c_altqty.Name = "c_altqty"
        Me.c_altqty.Width = 80
        '
        'c_discid4
        '
        Me.c_discid4.DataPropertyName = "c_discid4"
        Me.c_discid4.HeaderText = "Disc 4"
        Me.c_discid4.Name = "c_discid4"
        Me.c_discid4.Width = 80
        '
        'c_footage
        '
        Me.c_footage.DataPropertyName = "c_footage"
        Me.c_footage.HeaderText = "Unit Price"
        Me.c_footage.Name = "c_footage"
        Me.c_footage.Width = 80
        '
        'c_keyid
        '
        Me.c_keyid.DataPropertyName = "c_keyid"
        Me.c_keyid.HeaderText = "Key"
        Me.c_keyid.Name = "c_keyid"
        Me.c_keyid.Width = 80
        '
        'c_typesale
        '
        Me.c_typesale.DataPropertyName = "c_typesale"
        Me.c_typesale.HeaderText = "Type Sale"
        Me.c_typesale.Name = "c_typesale"
        Me.c_typesale.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Whse"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Key"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 80
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_onhand"
        Me.DataGridViewTextBoxColumn23.HeaderText = "On Hand"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "c_aloc"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Allocated"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn39.HeaderText = "U/M"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 80
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_price1"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Price 1"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 80
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "c_onorder"
        Me.DataGridViewTextBoxColumn41.HeaderText = "On Order"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 80
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_class"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Class"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 80
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "c_type"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 80
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Active"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 80
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "c_catalog"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Catalog"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 80
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "c_taxable"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Taxable"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_location"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 80
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(4, 4)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(4, 4)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Location = New System.Drawing.Point(12, 12)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Location = New System.Drawing.Point(4, 4)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.CornerRadius = 5
        Me.RectangleShape7.Location = New System.Drawing.Point(4, 4)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.CornerRadius = 5
        Me.RectangleShape6.Location = New System.Drawing.Point(12, 12)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.CornerRadius = 5
        Me.RectangleShape8.Location = New System.Drawing.Point(20, 20)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.CornerRadius = 5
        Me.RectangleShape9.Location = New System.Drawing.Point(4, 4)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.CornerRadius = 5
        Me.RectangleShape10.Location = New System.Drawing.Point(12, 12)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(40, 20)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(4, 4)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(40, 20)
        '
        'MasterDataGridView
        '
        Me.MasterDataGridView.DataSource = Me.MasterBindingSource
        Me.MasterDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.MasterDataGridView.Name = "MasterDataGridView"
        Me.MasterDataGridView.Size = New System.Drawing.Size(962, 150)
        Me.MasterDataGridView.TabIndex = 1
        '
        'C_dteaddedTextBoxLabel
        '
        C_dteaddedTextBoxLabel.AutoSize = True
        C_dteaddedTextBoxLabel.Location = New System.Drawing.Point(6, 165)
        C_dteaddedTextBoxLabel.Name = "C_dteaddedTextBoxLabel"
        C_dteaddedTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_dteaddedTextBoxLabel.Text = "Added"
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(98, 162)
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_dteaddedTextBox.TabIndex = 2
        '
        'm_TypeIDFilterCustNoLabel
        '
        m_TypeIDFilterCustNoLabel.AutoSize = True
        m_TypeIDFilterCustNoLabel.Location = New System.Drawing.Point(238, 165)
        m_TypeIDFilterCustNoLabel.Name = "m_TypeIDFilterCustNoLabel"
        m_TypeIDFilterCustNoLabel.Size = New System.Drawing.Size(88, 13)
        m_TypeIDFilterCustNoLabel.Text = "Type IDFilter Cust No"
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(330, 162)
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(132, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 3
        '
        'm_TypeIDFilterNameLabel
        '
        m_TypeIDFilterNameLabel.AutoSize = True
        m_TypeIDFilterNameLabel.Location = New System.Drawing.Point(470, 165)
        m_TypeIDFilterNameLabel.Name = "m_TypeIDFilterNameLabel"
        m_TypeIDFilterNameLabel.Size = New System.Drawing.Size(88, 13)
        m_TypeIDFilterNameLabel.Text = "Type IDFilter Name"
        '
        'm_TypeIDFilterName
        '
        Me.m_TypeIDFilterName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterName.Location = New System.Drawing.Point(562, 162)
        Me.m_TypeIDFilterName.Name = "m_TypeIDFilterName"
        Me.m_TypeIDFilterName.Size = New System.Drawing.Size(132, 20)
        Me.m_TypeIDFilterName.TabIndex = 4
        '
        'm_TypeIDFilterOrderNoLabel
        '
        m_TypeIDFilterOrderNoLabel.AutoSize = True
        m_TypeIDFilterOrderNoLabel.Location = New System.Drawing.Point(702, 165)
        m_TypeIDFilterOrderNoLabel.Name = "m_TypeIDFilterOrderNoLabel"
        m_TypeIDFilterOrderNoLabel.Size = New System.Drawing.Size(88, 13)
        m_TypeIDFilterOrderNoLabel.Text = "Type IDFilter Order No"
        '
        'm_TypeIDFilterOrderNo
        '
        Me.m_TypeIDFilterOrderNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterOrderNo.Location = New System.Drawing.Point(794, 162)
        Me.m_TypeIDFilterOrderNo.Name = "m_TypeIDFilterOrderNo"
        Me.m_TypeIDFilterOrderNo.Size = New System.Drawing.Size(132, 20)
        Me.m_TypeIDFilterOrderNo.TabIndex = 5
        '
        'm_FilterTypeLabel
        '
        m_FilterTypeLabel.AutoSize = True
        m_FilterTypeLabel.Location = New System.Drawing.Point(6, 191)
        m_FilterTypeLabel.Name = "m_FilterTypeLabel"
        m_FilterTypeLabel.Size = New System.Drawing.Size(88, 13)
        m_FilterTypeLabel.Text = "Filter Type"
        '
        'm_FilterType
        '
        Me.m_FilterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_FilterType.Items.AddRange(New Object() {"All Types", "Work Orders", "Confirmed", "Back Orders", "Returns", "Quotes"})
        Me.m_FilterType.Location = New System.Drawing.Point(98, 188)
        Me.m_FilterType.Name = "m_FilterType"
        Me.m_FilterType.Size = New System.Drawing.Size(132, 20)
        Me.m_FilterType.TabIndex = 6
        '
        'C_custnoTextBoxLabel
        '
        C_custnoTextBoxLabel.AutoSize = True
        C_custnoTextBoxLabel.Location = New System.Drawing.Point(238, 191)
        C_custnoTextBoxLabel.Name = "C_custnoTextBoxLabel"
        C_custnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_custnoTextBoxLabel.Text = "Cust No"
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(330, 188)
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_custnoTextBox.TabIndex = 7
        '
        'C_warehouseTextBoxLabel
        '
        C_warehouseTextBoxLabel.AutoSize = True
        C_warehouseTextBoxLabel.Location = New System.Drawing.Point(470, 191)
        C_warehouseTextBoxLabel.Name = "C_warehouseTextBoxLabel"
        C_warehouseTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_warehouseTextBoxLabel.Text = "Whse"
        '
        'C_warehouseTextBox
        '
        Me.C_warehouseTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_warehouseTextBox.Location = New System.Drawing.Point(562, 188)
        Me.C_warehouseTextBox.Name = "C_warehouseTextBox"
        Me.C_warehouseTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_warehouseTextBox.TabIndex = 8
        '
        'C_addressTextBoxLabel
        '
        C_addressTextBoxLabel.AutoSize = True
        C_addressTextBoxLabel.Location = New System.Drawing.Point(702, 191)
        C_addressTextBoxLabel.Name = "C_addressTextBoxLabel"
        C_addressTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_addressTextBoxLabel.Text = "Address"
        '
        'C_addressTextBox
        '
        Me.C_addressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_address", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_addressTextBox.Location = New System.Drawing.Point(794, 188)
        Me.C_addressTextBox.Name = "C_addressTextBox"
        Me.C_addressTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_addressTextBox.TabIndex = 9
        '
        'C_companyTextBoxLabel
        '
        C_companyTextBoxLabel.AutoSize = True
        C_companyTextBoxLabel.Location = New System.Drawing.Point(6, 217)
        C_companyTextBoxLabel.Name = "C_companyTextBoxLabel"
        C_companyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_companyTextBoxLabel.Text = "Company"
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_companyTextBox.Location = New System.Drawing.Point(98, 214)
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_companyTextBox.TabIndex = 10
        '
        'C_invnoTextBoxLabel
        '
        C_invnoTextBoxLabel.AutoSize = True
        C_invnoTextBoxLabel.Location = New System.Drawing.Point(238, 217)
        C_invnoTextBoxLabel.Name = "C_invnoTextBoxLabel"
        C_invnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_invnoTextBoxLabel.Text = "Order No"
        '
        'C_invnoTextBox
        '
        Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_invnoTextBox.Location = New System.Drawing.Point(330, 214)
        Me.C_invnoTextBox.Name = "C_invnoTextBox"
        Me.C_invnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_invnoTextBox.TabIndex = 11
        '
        'C_shipnoTextBoxLabel
        '
        C_shipnoTextBoxLabel.AutoSize = True
        C_shipnoTextBoxLabel.Location = New System.Drawing.Point(470, 217)
        C_shipnoTextBoxLabel.Name = "C_shipnoTextBoxLabel"
        C_shipnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_shipnoTextBoxLabel.Text = "Ship No"
        '
        'C_shipnoTextBox
        '
        Me.C_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_shipnoTextBox.Location = New System.Drawing.Point(562, 214)
        Me.C_shipnoTextBox.Name = "C_shipnoTextBox"
        Me.C_shipnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_shipnoTextBox.TabIndex = 12
        '
        'C_termsComboBoxLabel
        '
        C_termsComboBoxLabel.AutoSize = True
        C_termsComboBoxLabel.Location = New System.Drawing.Point(702, 217)
        C_termsComboBoxLabel.Name = "C_termsComboBoxLabel"
        C_termsComboBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_termsComboBoxLabel.Text = "Terms"
        '
        'C_termsComboBox
        '
        Me.C_termsComboBox.DataSource = Me.TermsBindingSource
        Me.C_termsComboBox.DisplayMember = "c_selname"
        Me.C_termsComboBox.ValueMember = "c_selname"
        Me.C_termsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_terms", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_termsComboBox.Location = New System.Drawing.Point(794, 214)
        Me.C_termsComboBox.Name = "C_termsComboBox"
        Me.C_termsComboBox.Size = New System.Drawing.Size(132, 20)
        Me.C_termsComboBox.TabIndex = 13
        '
        'C_dterequireDateTimePickerLabel
        '
        C_dterequireDateTimePickerLabel.AutoSize = True
        C_dterequireDateTimePickerLabel.Location = New System.Drawing.Point(6, 243)
        C_dterequireDateTimePickerLabel.Name = "C_dterequireDateTimePickerLabel"
        C_dterequireDateTimePickerLabel.Size = New System.Drawing.Size(88, 13)
        C_dterequireDateTimePickerLabel.Text = "Required"
        '
        'C_dterequireDateTimePicker
        '
        Me.C_dterequireDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dterequire", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dterequireDateTimePicker.Location = New System.Drawing.Point(98, 240)
        Me.C_dterequireDateTimePicker.Name = "C_dterequireDateTimePicker"
        Me.C_dterequireDateTimePicker.Size = New System.Drawing.Size(132, 20)
        Me.C_dterequireDateTimePicker.TabIndex = 14
        '
        'C_dteconfirmDispyTextBoxLabel
        '
        C_dteconfirmDispyTextBoxLabel.AutoSize = True
        C_dteconfirmDispyTextBoxLabel.Location = New System.Drawing.Point(238, 243)
        C_dteconfirmDispyTextBoxLabel.Name = "C_dteconfirmDispyTextBoxLabel"
        C_dteconfirmDispyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_dteconfirmDispyTextBoxLabel.Text = "Confirmed"
        '
        'C_dteconfirmDispyTextBox
        '
        Me.C_dteconfirmDispyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_dteconfirmDispyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteconfirm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteconfirmDispyTextBox.Location = New System.Drawing.Point(330, 240)
        Me.C_dteconfirmDispyTextBox.Name = "C_dteconfirmDispyTextBox"
        Me.C_dteconfirmDispyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_dteconfirmDispyTextBox.TabIndex = 15
        '
        'C_dteupdatedTextBoxLabel
        '
        C_dteupdatedTextBoxLabel.AutoSize = True
        C_dteupdatedTextBoxLabel.Location = New System.Drawing.Point(470, 243)
        C_dteupdatedTextBoxLabel.Name = "C_dteupdatedTextBoxLabel"
        C_dteupdatedTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_dteupdatedTextBoxLabel.Text = "Updated"
        '
        'C_dteupdatedTextBox
        '
        Me.C_dteupdatedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteupdatedTextBox.Location = New System.Drawing.Point(562, 240)
        Me.C_dteupdatedTextBox.Name = "C_dteupdatedTextBox"
        Me.C_dteupdatedTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_dteupdatedTextBox.TabIndex = 16
        '
        'C_routeTextBoxLabel
        '
        C_routeTextBoxLabel.AutoSize = True
        C_routeTextBoxLabel.Location = New System.Drawing.Point(702, 243)
        C_routeTextBoxLabel.Name = "C_routeTextBoxLabel"
        C_routeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_routeTextBoxLabel.Text = "Route"
        '
        'C_routeTextBox
        '
        Me.C_routeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_routeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_route", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_routeTextBox.Location = New System.Drawing.Point(794, 240)
        Me.C_routeTextBox.Name = "C_routeTextBox"
        Me.C_routeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_routeTextBox.TabIndex = 17
        '
        'C_shipviaComboBoxLabel
        '
        C_shipviaComboBoxLabel.AutoSize = True
        C_shipviaComboBoxLabel.Location = New System.Drawing.Point(6, 269)
        C_shipviaComboBoxLabel.Name = "C_shipviaComboBoxLabel"
        C_shipviaComboBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_shipviaComboBoxLabel.Text = "Ship Via"
        '
        'C_shipviaComboBox
        '
        Me.C_shipviaComboBox.DataSource = Me.LookUp1BindingSource
        Me.C_shipviaComboBox.DisplayMember = "c_selname"
        Me.C_shipviaComboBox.ValueMember = "c_selname"
        Me.C_shipviaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipvia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_shipviaComboBox.Location = New System.Drawing.Point(98, 266)
        Me.C_shipviaComboBox.Name = "C_shipviaComboBox"
        Me.C_shipviaComboBox.Size = New System.Drawing.Size(132, 20)
        Me.C_shipviaComboBox.TabIndex = 18
        '
        'C_ponumTextBoxLabel
        '
        C_ponumTextBoxLabel.AutoSize = True
        C_ponumTextBoxLabel.Location = New System.Drawing.Point(238, 269)
        C_ponumTextBoxLabel.Name = "C_ponumTextBoxLabel"
        C_ponumTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_ponumTextBoxLabel.Text = "PO No"
        '
        'C_ponumTextBox
        '
        Me.C_ponumTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_ponumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ponum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ponumTextBox.Location = New System.Drawing.Point(330, 266)
        Me.C_ponumTextBox.Name = "C_ponumTextBox"
        Me.C_ponumTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_ponumTextBox.TabIndex = 19
        '
        'C_comt3TextBoxLabel
        '
        C_comt3TextBoxLabel.AutoSize = True
        C_comt3TextBoxLabel.Location = New System.Drawing.Point(470, 269)
        C_comt3TextBoxLabel.Name = "C_comt3TextBoxLabel"
        C_comt3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_comt3TextBoxLabel.Text = "Comment 3"
        '
        'C_comt3TextBox
        '
        Me.C_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_comt3TextBox.Location = New System.Drawing.Point(562, 266)
        Me.C_comt3TextBox.Name = "C_comt3TextBox"
        Me.C_comt3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_comt3TextBox.TabIndex = 20
        '
        'C_comt2TextBoxLabel
        '
        C_comt2TextBoxLabel.AutoSize = True
        C_comt2TextBoxLabel.Location = New System.Drawing.Point(702, 269)
        C_comt2TextBoxLabel.Name = "C_comt2TextBoxLabel"
        C_comt2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_comt2TextBoxLabel.Text = "Comment 2"
        '
        'C_comt2TextBox
        '
        Me.C_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_comt2TextBox.Location = New System.Drawing.Point(794, 266)
        Me.C_comt2TextBox.Name = "C_comt2TextBox"
        Me.C_comt2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_comt2TextBox.TabIndex = 21
        '
        'C_comt1TextBoxLabel
        '
        C_comt1TextBoxLabel.AutoSize = True
        C_comt1TextBoxLabel.Location = New System.Drawing.Point(6, 295)
        C_comt1TextBoxLabel.Name = "C_comt1TextBoxLabel"
        C_comt1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_comt1TextBoxLabel.Text = "Comment 1"
        '
        'C_comt1TextBox
        '
        Me.C_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_comt1TextBox.Location = New System.Drawing.Point(98, 292)
        Me.C_comt1TextBox.Name = "C_comt1TextBox"
        Me.C_comt1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_comt1TextBox.TabIndex = 22
        '
        'C_mapcodeTextBoxLabel
        '
        C_mapcodeTextBoxLabel.AutoSize = True
        C_mapcodeTextBoxLabel.Location = New System.Drawing.Point(238, 295)
        C_mapcodeTextBoxLabel.Name = "C_mapcodeTextBoxLabel"
        C_mapcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_mapcodeTextBoxLabel.Text = "Map"
        '
        'C_mapcodeTextBox
        '
        Me.C_mapcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_mapcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_mapcodeTextBox.Location = New System.Drawing.Point(330, 292)
        Me.C_mapcodeTextBox.Name = "C_mapcodeTextBox"
        Me.C_mapcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_mapcodeTextBox.TabIndex = 23
        '
        'C_deptcodeTextBoxLabel
        '
        C_deptcodeTextBoxLabel.AutoSize = True
        C_deptcodeTextBoxLabel.Location = New System.Drawing.Point(470, 295)
        C_deptcodeTextBoxLabel.Name = "C_deptcodeTextBoxLabel"
        C_deptcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_deptcodeTextBoxLabel.Text = "Dept"
        '
        'C_deptcodeTextBox
        '
        Me.C_deptcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_deptcodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_deptcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_deptcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_deptcodeTextBox.Location = New System.Drawing.Point(562, 292)
        Me.C_deptcodeTextBox.Name = "C_deptcodeTextBox"
        Me.C_deptcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_deptcodeTextBox.TabIndex = 24
        '
        'C_taxcodeTextBoxLabel
        '
        C_taxcodeTextBoxLabel.AutoSize = True
        C_taxcodeTextBoxLabel.Location = New System.Drawing.Point(702, 295)
        C_taxcodeTextBoxLabel.Name = "C_taxcodeTextBoxLabel"
        C_taxcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_taxcodeTextBoxLabel.Text = "Tax Code"
        '
        'C_taxcodeTextBox
        '
        Me.C_taxcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_taxcodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_taxcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_taxcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_taxcodeTextBox.Location = New System.Drawing.Point(794, 292)
        Me.C_taxcodeTextBox.Name = "C_taxcodeTextBox"
        Me.C_taxcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_taxcodeTextBox.TabIndex = 25
        '
        'C_terrcodeTextBoxLabel
        '
        C_terrcodeTextBoxLabel.AutoSize = True
        C_terrcodeTextBoxLabel.Location = New System.Drawing.Point(6, 321)
        C_terrcodeTextBoxLabel.Name = "C_terrcodeTextBoxLabel"
        C_terrcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_terrcodeTextBoxLabel.Text = "Territory"
        '
        'C_terrcodeTextBox
        '
        Me.C_terrcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_terrcodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_terrcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_terrcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_terrcodeTextBox.Location = New System.Drawing.Point(98, 318)
        Me.C_terrcodeTextBox.Name = "C_terrcodeTextBox"
        Me.C_terrcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_terrcodeTextBox.TabIndex = 26
        '
        'C_inhouseCheckBox
        '
        Me.C_inhouseCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_inhouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_inhouseCheckBox.Location = New System.Drawing.Point(238, 318)
        Me.C_inhouseCheckBox.Name = "C_inhouseCheckBox"
        Me.C_inhouseCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.C_inhouseCheckBox.TabIndex = 27
        Me.C_inhouseCheckBox.Text = "Inhouse"
        Me.C_inhouseCheckBox.UseVisualStyleBackColor = True
        '
        'C_subtotalTextBoxLabel
        '
        C_subtotalTextBoxLabel.AutoSize = True
        C_subtotalTextBoxLabel.Location = New System.Drawing.Point(470, 321)
        C_subtotalTextBoxLabel.Name = "C_subtotalTextBoxLabel"
        C_subtotalTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_subtotalTextBoxLabel.Text = "Sub Total"
        '
        'C_subtotalTextBox
        '
        Me.C_subtotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_subtotalTextBox.Location = New System.Drawing.Point(562, 318)
        Me.C_subtotalTextBox.Name = "C_subtotalTextBox"
        Me.C_subtotalTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_subtotalTextBox.TabIndex = 28
        '
        'C_shippingCheckBox
        '
        Me.C_shippingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_shipping", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_shippingCheckBox.Location = New System.Drawing.Point(702, 318)
        Me.C_shippingCheckBox.Name = "C_shippingCheckBox"
        Me.C_shippingCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.C_shippingCheckBox.TabIndex = 29
        Me.C_shippingCheckBox.Text = "Shipping"
        Me.C_shippingCheckBox.UseVisualStyleBackColor = True
        '
        'C_taxitemCheckBox
        '
        Me.C_taxitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_taxitem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_taxitemCheckBox.Location = New System.Drawing.Point(6, 344)
        Me.C_taxitemCheckBox.Name = "C_taxitemCheckBox"
        Me.C_taxitemCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.C_taxitemCheckBox.TabIndex = 30
        Me.C_taxitemCheckBox.Text = "Taxitem"
        Me.C_taxitemCheckBox.UseVisualStyleBackColor = True
        '
        'C_salestaxCheckBox
        '
        Me.C_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_salestaxCheckBox.Location = New System.Drawing.Point(238, 344)
        Me.C_salestaxCheckBox.Name = "C_salestaxCheckBox"
        Me.C_salestaxCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.C_salestaxCheckBox.TabIndex = 31
        Me.C_salestaxCheckBox.Text = "Salestax"
        Me.C_salestaxCheckBox.UseVisualStyleBackColor = True
        '
        'C_sltaxTextBoxLabel
        '
        C_sltaxTextBoxLabel.AutoSize = True
        C_sltaxTextBoxLabel.Location = New System.Drawing.Point(470, 347)
        C_sltaxTextBoxLabel.Name = "C_sltaxTextBoxLabel"
        C_sltaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_sltaxTextBoxLabel.Text = "Sales Tax"
        '
        'C_sltaxTextBox
        '
        Me.C_sltaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_sltaxTextBox.Location = New System.Drawing.Point(562, 344)
        Me.C_sltaxTextBox.Name = "C_sltaxTextBox"
        Me.C_sltaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_sltaxTextBox.TabIndex = 32
        '
        'C_shipamtTextBoxLabel
        '
        C_shipamtTextBoxLabel.AutoSize = True
        C_shipamtTextBoxLabel.Location = New System.Drawing.Point(702, 347)
        C_shipamtTextBoxLabel.Name = "C_shipamtTextBoxLabel"
        C_shipamtTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_shipamtTextBoxLabel.Text = "Shipping"
        '
        'C_shipamtTextBox
        '
        Me.C_shipamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_shipamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_shipamtTextBox.Location = New System.Drawing.Point(794, 344)
        Me.C_shipamtTextBox.Name = "C_shipamtTextBox"
        Me.C_shipamtTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_shipamtTextBox.TabIndex = 33
        '
        'C_totsaleTextBoxLabel
        '
        C_totsaleTextBoxLabel.AutoSize = True
        C_totsaleTextBoxLabel.Location = New System.Drawing.Point(6, 373)
        C_totsaleTextBoxLabel.Name = "C_totsaleTextBoxLabel"
        C_totsaleTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_totsaleTextBoxLabel.Text = "Total"
        '
        'C_totsaleTextBox
        '
        Me.C_totsaleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_totsaleTextBox.Location = New System.Drawing.Point(98, 370)
        Me.C_totsaleTextBox.Name = "C_totsaleTextBox"
        Me.C_totsaleTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_totsaleTextBox.TabIndex = 34
        '
        'C_colamtTextBoxLabel
        '
        C_colamtTextBoxLabel.AutoSize = True
        C_colamtTextBoxLabel.Location = New System.Drawing.Point(238, 373)
        C_colamtTextBoxLabel.Name = "C_colamtTextBoxLabel"
        C_colamtTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_colamtTextBoxLabel.Text = "Collect"
        '
        'C_colamtTextBox
        '
        Me.C_colamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_colamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_colamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_colamtTextBox.Location = New System.Drawing.Point(330, 370)
        Me.C_colamtTextBox.Name = "C_colamtTextBox"
        Me.C_colamtTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_colamtTextBox.TabIndex = 35
        '
        'C_cashdiscCheckBox
        '
        Me.C_cashdiscCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_cashdisc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_cashdiscCheckBox.Location = New System.Drawing.Point(470, 370)
        Me.C_cashdiscCheckBox.Name = "C_cashdiscCheckBox"
        Me.C_cashdiscCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.C_cashdiscCheckBox.TabIndex = 36
        Me.C_cashdiscCheckBox.Text = "Cashdisc"
        Me.C_cashdiscCheckBox.UseVisualStyleBackColor = True
        '
        'C_discbalTextBoxLabel
        '
        C_discbalTextBoxLabel.AutoSize = True
        C_discbalTextBoxLabel.Location = New System.Drawing.Point(702, 373)
        C_discbalTextBoxLabel.Name = "C_discbalTextBoxLabel"
        C_discbalTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_discbalTextBoxLabel.Text = "Disc Bal"
        '
        'C_discbalTextBox
        '
        Me.C_discbalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_discbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discbal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_discbalTextBox.Location = New System.Drawing.Point(794, 370)
        Me.C_discbalTextBox.Name = "C_discbalTextBox"
        Me.C_discbalTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_discbalTextBox.TabIndex = 37
        '
        'C_discamtTextBoxLabel
        '
        C_discamtTextBoxLabel.AutoSize = True
        C_discamtTextBoxLabel.Location = New System.Drawing.Point(6, 399)
        C_discamtTextBoxLabel.Name = "C_discamtTextBoxLabel"
        C_discamtTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_discamtTextBoxLabel.Text = "Discount"
        '
        'C_discamtTextBox
        '
        Me.C_discamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_discamtTextBox.Location = New System.Drawing.Point(98, 396)
        Me.C_discamtTextBox.Name = "C_discamtTextBox"
        Me.C_discamtTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_discamtTextBox.TabIndex = 38
        '
        'C_ibalTextBoxLabel
        '
        C_ibalTextBoxLabel.AutoSize = True
        C_ibalTextBoxLabel.Location = New System.Drawing.Point(238, 399)
        C_ibalTextBoxLabel.Name = "C_ibalTextBoxLabel"
        C_ibalTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_ibalTextBoxLabel.Text = "Balance"
        '
        'C_ibalTextBox
        '
        Me.C_ibalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ibal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_ibalTextBox.Location = New System.Drawing.Point(330, 396)
        Me.C_ibalTextBox.Name = "C_ibalTextBox"
        Me.C_ibalTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_ibalTextBox.TabIndex = 39
        '
        'C_totbalpluscolTextBoxLabel
        '
        C_totbalpluscolTextBoxLabel.AutoSize = True
        C_totbalpluscolTextBoxLabel.Location = New System.Drawing.Point(470, 399)
        C_totbalpluscolTextBoxLabel.Name = "C_totbalpluscolTextBoxLabel"
        C_totbalpluscolTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_totbalpluscolTextBoxLabel.Text = "Bal + Collect"
        '
        'C_totbalpluscolTextBox
        '
        Me.C_totbalpluscolTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_totbalpluscolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totbalpluscol", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_totbalpluscolTextBox.Location = New System.Drawing.Point(562, 396)
        Me.C_totbalpluscolTextBox.Name = "C_totbalpluscolTextBox"
        Me.C_totbalpluscolTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_totbalpluscolTextBox.TabIndex = 40
        '
        'C_convquoteCheckBox
        '
        Me.C_convquoteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_convquote", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_convquoteCheckBox.Location = New System.Drawing.Point(702, 396)
        Me.C_convquoteCheckBox.Name = "C_convquoteCheckBox"
        Me.C_convquoteCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.C_convquoteCheckBox.TabIndex = 41
        Me.C_convquoteCheckBox.Text = "Convquote"
        Me.C_convquoteCheckBox.UseVisualStyleBackColor = True
        '
        'C_cytaxTextBoxLabel
        '
        C_cytaxTextBoxLabel.AutoSize = True
        C_cytaxTextBoxLabel.Location = New System.Drawing.Point(6, 425)
        C_cytaxTextBoxLabel.Name = "C_cytaxTextBoxLabel"
        C_cytaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_cytaxTextBoxLabel.Text = "Cytax"
        '
        'C_cytaxTextBox
        '
        Me.C_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_cytaxTextBox.Location = New System.Drawing.Point(98, 422)
        Me.C_cytaxTextBox.Name = "C_cytaxTextBox"
        Me.C_cytaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_cytaxTextBox.TabIndex = 42
        '
        'C_cttaxTextBoxLabel
        '
        C_cttaxTextBoxLabel.AutoSize = True
        C_cttaxTextBoxLabel.Location = New System.Drawing.Point(238, 425)
        C_cttaxTextBoxLabel.Name = "C_cttaxTextBoxLabel"
        C_cttaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_cttaxTextBoxLabel.Text = "Cttax"
        '
        'C_cttaxTextBox
        '
        Me.C_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_cttaxTextBox.Location = New System.Drawing.Point(330, 422)
        Me.C_cttaxTextBox.Name = "C_cttaxTextBox"
        Me.C_cttaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_cttaxTextBox.TabIndex = 43
        '
        'C_sttaxTextBoxLabel
        '
        C_sttaxTextBoxLabel.AutoSize = True
        C_sttaxTextBoxLabel.Location = New System.Drawing.Point(470, 425)
        C_sttaxTextBoxLabel.Name = "C_sttaxTextBoxLabel"
        C_sttaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_sttaxTextBoxLabel.Text = "Sttax"
        '
        'C_sttaxTextBox
        '
        Me.C_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_sttaxTextBox.Location = New System.Drawing.Point(562, 422)
        Me.C_sttaxTextBox.Name = "C_sttaxTextBox"
        Me.C_sttaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_sttaxTextBox.TabIndex = 44
        '
        'C_commamtTextBoxLabel
        '
        C_commamtTextBoxLabel.AutoSize = True
        C_commamtTextBoxLabel.Location = New System.Drawing.Point(702, 425)
        C_commamtTextBoxLabel.Name = "C_commamtTextBoxLabel"
        C_commamtTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_commamtTextBoxLabel.Text = "Commamt"
        '
        'C_commamtTextBox
        '
        Me.C_commamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_commamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_commamtTextBox.Location = New System.Drawing.Point(794, 422)
        Me.C_commamtTextBox.Name = "C_commamtTextBox"
        Me.C_commamtTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_commamtTextBox.TabIndex = 45
        '
        'C_commbaseTextBoxLabel
        '
        C_commbaseTextBoxLabel.AutoSize = True
        C_commbaseTextBoxLabel.Location = New System.Drawing.Point(6, 451)
        C_commbaseTextBoxLabel.Name = "C_commbaseTextBoxLabel"
        C_commbaseTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_commbaseTextBoxLabel.Text = "Commbase"
        '
        'C_commbaseTextBox
        '
        Me.C_commbaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_commbase", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_commbaseTextBox.Location = New System.Drawing.Point(98, 448)
        Me.C_commbaseTextBox.Name = "C_commbaseTextBox"
        Me.C_commbaseTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_commbaseTextBox.TabIndex = 46
        '
        'C_costTextBoxLabel
        '
        C_costTextBoxLabel.AutoSize = True
        C_costTextBoxLabel.Location = New System.Drawing.Point(238, 451)
        C_costTextBoxLabel.Name = "C_costTextBoxLabel"
        C_costTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_costTextBoxLabel.Text = "Cost"
        '
        'C_costTextBox
        '
        Me.C_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_costTextBox.Location = New System.Drawing.Point(330, 448)
        Me.C_costTextBox.Name = "C_costTextBox"
        Me.C_costTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_costTextBox.TabIndex = 47
        '
        'C_useredTextBoxLabel
        '
        C_useredTextBoxLabel.AutoSize = True
        C_useredTextBoxLabel.Location = New System.Drawing.Point(470, 451)
        C_useredTextBoxLabel.Name = "C_useredTextBoxLabel"
        C_useredTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_useredTextBoxLabel.Text = "Usered"
        '
        'C_useredTextBox
        '
        Me.C_useredTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usered", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_useredTextBox.Location = New System.Drawing.Point(562, 448)
        Me.C_useredTextBox.Name = "C_useredTextBox"
        Me.C_useredTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_useredTextBox.TabIndex = 48
        '
        'C_userspTextBoxLabel
        '
        C_userspTextBoxLabel.AutoSize = True
        C_userspTextBoxLabel.Location = New System.Drawing.Point(702, 451)
        C_userspTextBoxLabel.Name = "C_userspTextBoxLabel"
        C_userspTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_userspTextBoxLabel.Text = "Usersp"
        '
        'C_userspTextBox
        '
        Me.C_userspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usersp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_userspTextBox.Location = New System.Drawing.Point(794, 448)
        Me.C_userspTextBox.Name = "C_userspTextBox"
        Me.C_userspTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_userspTextBox.TabIndex = 49
        '
        'C_usercfTextBoxLabel
        '
        C_usercfTextBoxLabel.AutoSize = True
        C_usercfTextBoxLabel.Location = New System.Drawing.Point(6, 477)
        C_usercfTextBoxLabel.Name = "C_usercfTextBoxLabel"
        C_usercfTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_usercfTextBoxLabel.Text = "Usercf"
        '
        'C_usercfTextBox
        '
        Me.C_usercfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usercf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_usercfTextBox.Location = New System.Drawing.Point(98, 474)
        Me.C_usercfTextBox.Name = "C_usercfTextBox"
        Me.C_usercfTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_usercfTextBox.TabIndex = 50
        '
        'C_closedTextBoxLabel
        '
        C_closedTextBoxLabel.AutoSize = True
        C_closedTextBoxLabel.Location = New System.Drawing.Point(238, 477)
        C_closedTextBoxLabel.Name = "C_closedTextBoxLabel"
        C_closedTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_closedTextBoxLabel.Text = "Closed"
        '
        'C_closedTextBox
        '
        Me.C_closedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_closed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_closedTextBox.Location = New System.Drawing.Point(330, 474)
        Me.C_closedTextBox.Name = "C_closedTextBox"
        Me.C_closedTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_closedTextBox.TabIndex = 51
        '
        'C_discdaysTextBoxLabel
        '
        C_discdaysTextBoxLabel.AutoSize = True
        C_discdaysTextBoxLabel.Location = New System.Drawing.Point(470, 477)
        C_discdaysTextBoxLabel.Name = "C_discdaysTextBoxLabel"
        C_discdaysTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_discdaysTextBoxLabel.Text = "Discdays"
        '
        'C_discdaysTextBox
        '
        Me.C_discdaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discdays", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_discdaysTextBox.Location = New System.Drawing.Point(562, 474)
        Me.C_discdaysTextBox.Name = "C_discdaysTextBox"
        Me.C_discdaysTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_discdaysTextBox.TabIndex = 52
        '
        'C_statcodeTextBoxLabel
        '
        C_statcodeTextBoxLabel.AutoSize = True
        C_statcodeTextBoxLabel.Location = New System.Drawing.Point(702, 477)
        C_statcodeTextBoxLabel.Name = "C_statcodeTextBoxLabel"
        C_statcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_statcodeTextBoxLabel.Text = "Status"
        '
        'C_statcodeTextBox
        '
        Me.C_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_statcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_statcodeTextBox.Location = New System.Drawing.Point(794, 474)
        Me.C_statcodeTextBox.Name = "C_statcodeTextBox"
        Me.C_statcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_statcodeTextBox.TabIndex = 53
        '
        'C_typeorderTextBoxLabel
        '
        C_typeorderTextBoxLabel.AutoSize = True
        C_typeorderTextBoxLabel.Location = New System.Drawing.Point(6, 503)
        C_typeorderTextBoxLabel.Name = "C_typeorderTextBoxLabel"
        C_typeorderTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_typeorderTextBoxLabel.Text = "Type"
        '
        'C_typeorderTextBox
        '
        Me.C_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_typeorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_typeorderTextBox.Location = New System.Drawing.Point(98, 500)
        Me.C_typeorderTextBox.Name = "C_typeorderTextBox"
        Me.C_typeorderTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_typeorderTextBox.TabIndex = 54
        '
        'C_cardidTextBoxLabel
        '
        C_cardidTextBoxLabel.AutoSize = True
        C_cardidTextBoxLabel.Location = New System.Drawing.Point(238, 503)
        C_cardidTextBoxLabel.Name = "C_cardidTextBoxLabel"
        C_cardidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_cardidTextBoxLabel.Text = "Cardid"
        '
        'C_cardidTextBox
        '
        Me.C_cardidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cardid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_cardidTextBox.Location = New System.Drawing.Point(330, 500)
        Me.C_cardidTextBox.Name = "C_cardidTextBox"
        Me.C_cardidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_cardidTextBox.TabIndex = 55
        '
        'C_addonTextBoxLabel
        '
        C_addonTextBoxLabel.AutoSize = True
        C_addonTextBoxLabel.Location = New System.Drawing.Point(470, 503)
        C_addonTextBoxLabel.Name = "C_addonTextBoxLabel"
        C_addonTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_addonTextBoxLabel.Text = "Addon"
        '
        'C_addonTextBox
        '
        Me.C_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_addon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_addonTextBox.Location = New System.Drawing.Point(562, 500)
        Me.C_addonTextBox.Name = "C_addonTextBox"
        Me.C_addonTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_addonTextBox.TabIndex = 56
        '
        'C_dteclosedTextBoxLabel
        '
        C_dteclosedTextBoxLabel.AutoSize = True
        C_dteclosedTextBoxLabel.Location = New System.Drawing.Point(702, 503)
        C_dteclosedTextBoxLabel.Name = "C_dteclosedTextBoxLabel"
        C_dteclosedTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_dteclosedTextBoxLabel.Text = "Dteclosed"
        '
        'C_dteclosedTextBox
        '
        Me.C_dteclosedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteclosed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteclosedTextBox.Location = New System.Drawing.Point(794, 500)
        Me.C_dteclosedTextBox.Name = "C_dteclosedTextBox"
        Me.C_dteclosedTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_dteclosedTextBox.TabIndex = 57
        '
        'C_wholesaleTextBoxLabel
        '
        C_wholesaleTextBoxLabel.AutoSize = True
        C_wholesaleTextBoxLabel.Location = New System.Drawing.Point(6, 529)
        C_wholesaleTextBoxLabel.Name = "C_wholesaleTextBoxLabel"
        C_wholesaleTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_wholesaleTextBoxLabel.Text = "Wholesale"
        '
        'C_wholesaleTextBox
        '
        Me.C_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_wholesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_wholesaleTextBox.Location = New System.Drawing.Point(98, 526)
        Me.C_wholesaleTextBox.Name = "C_wholesaleTextBox"
        Me.C_wholesaleTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_wholesaleTextBox.TabIndex = 58
        '
        'C_taxableTextBoxLabel
        '
        C_taxableTextBoxLabel.AutoSize = True
        C_taxableTextBoxLabel.Location = New System.Drawing.Point(238, 529)
        C_taxableTextBoxLabel.Name = "C_taxableTextBoxLabel"
        C_taxableTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_taxableTextBoxLabel.Text = "Taxable"
        '
        'C_taxableTextBox
        '
        Me.C_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_taxableTextBox.Location = New System.Drawing.Point(330, 526)
        Me.C_taxableTextBox.Name = "C_taxableTextBox"
        Me.C_taxableTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_taxableTextBox.TabIndex = 59
        '
        'C_dtedueTextBoxLabel
        '
        C_dtedueTextBoxLabel.AutoSize = True
        C_dtedueTextBoxLabel.Location = New System.Drawing.Point(470, 529)
        C_dtedueTextBoxLabel.Name = "C_dtedueTextBoxLabel"
        C_dtedueTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_dtedueTextBoxLabel.Text = "Dtedue"
        '
        'C_dtedueTextBox
        '
        Me.C_dtedueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dtedue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dtedueTextBox.Location = New System.Drawing.Point(562, 526)
        Me.C_dtedueTextBox.Name = "C_dtedueTextBox"
        Me.C_dtedueTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_dtedueTextBox.TabIndex = 60
        '
        'C_userctTextBoxLabel
        '
        C_userctTextBoxLabel.AutoSize = True
        C_userctTextBoxLabel.Location = New System.Drawing.Point(702, 529)
        C_userctTextBoxLabel.Name = "C_userctTextBoxLabel"
        C_userctTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_userctTextBoxLabel.Text = "Userct"
        '
        'C_userctTextBox
        '
        Me.C_userctTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C_userctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_userct", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_userctTextBox.Location = New System.Drawing.Point(794, 526)
        Me.C_userctTextBox.Name = "C_userctTextBox"
        Me.C_userctTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_userctTextBox.TabIndex = 61
        '
        'C_orderfromTextBoxLabel
        '
        C_orderfromTextBoxLabel.AutoSize = True
        C_orderfromTextBoxLabel.Location = New System.Drawing.Point(6, 555)
        C_orderfromTextBoxLabel.Name = "C_orderfromTextBoxLabel"
        C_orderfromTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_orderfromTextBoxLabel.Text = "Orderfrom"
        '
        'C_orderfromTextBox
        '
        Me.C_orderfromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_orderfrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_orderfromTextBox.Location = New System.Drawing.Point(98, 552)
        Me.C_orderfromTextBox.Name = "C_orderfromTextBox"
        Me.C_orderfromTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_orderfromTextBox.TabIndex = 62
        '
        'm_SeeOnlyMyWarehouse
        '
        Me.m_SeeOnlyMyWarehouse.Location = New System.Drawing.Point(238, 552)
        Me.m_SeeOnlyMyWarehouse.Name = "m_SeeOnlyMyWarehouse"
        Me.m_SeeOnlyMyWarehouse.Size = New System.Drawing.Size(224, 22)
        Me.m_SeeOnlyMyWarehouse.TabIndex = 63
        Me.m_SeeOnlyMyWarehouse.Text = "See Only My Warehouse"
        Me.m_SeeOnlyMyWarehouse.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(6, 584)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Size = New System.Drawing.Size(60, 40)
        Me.ShapeContainer1.TabIndex = 64
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5})
        Me.ShapeContainer1.TabStop = False
        '
        'DetailsDataGridView
        '
        Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.DetailsDataGridView.Name = "DetailsDataGridView"
        Me.DetailsDataGridView.Size = New System.Drawing.Size(962, 150)
        Me.DetailsDataGridView.TabIndex = 65
        '
        'DetailC_itemnoTextBoxLabel
        '
        DetailC_itemnoTextBoxLabel.AutoSize = True
        DetailC_itemnoTextBoxLabel.Location = New System.Drawing.Point(6, 165)
        DetailC_itemnoTextBoxLabel.Name = "DetailC_itemnoTextBoxLabel"
        DetailC_itemnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_itemnoTextBoxLabel.Text = "Item No"
        '
        'DetailC_itemnoTextBox
        '
        Me.DetailC_itemnoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_itemnoTextBox.Location = New System.Drawing.Point(98, 162)
        Me.DetailC_itemnoTextBox.Name = "DetailC_itemnoTextBox"
        Me.DetailC_itemnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_itemnoTextBox.TabIndex = 66
        '
        'DetailC_descripTextBoxLabel
        '
        DetailC_descripTextBoxLabel.AutoSize = True
        DetailC_descripTextBoxLabel.Location = New System.Drawing.Point(238, 165)
        DetailC_descripTextBoxLabel.Name = "DetailC_descripTextBoxLabel"
        DetailC_descripTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_descripTextBoxLabel.Text = "Description"
        '
        'DetailC_descripTextBox
        '
        Me.DetailC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_descripTextBox.Location = New System.Drawing.Point(330, 162)
        Me.DetailC_descripTextBox.Name = "DetailC_descripTextBox"
        Me.DetailC_descripTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_descripTextBox.TabIndex = 67
        '
        'DetailC_typesaleComboBoxLabel
        '
        DetailC_typesaleComboBoxLabel.AutoSize = True
        DetailC_typesaleComboBoxLabel.Location = New System.Drawing.Point(470, 165)
        DetailC_typesaleComboBoxLabel.Name = "DetailC_typesaleComboBoxLabel"
        DetailC_typesaleComboBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_typesaleComboBoxLabel.Text = "Type Sale"
        '
        'DetailC_typesaleComboBox
        '
        Me.DetailC_typesaleComboBox.DataSource = Me.SelOptionsBindingSource
        Me.DetailC_typesaleComboBox.DisplayMember = "c_selname"
        Me.DetailC_typesaleComboBox.ValueMember = "c_selname"
        Me.DetailC_typesaleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typesaleComboBox.Location = New System.Drawing.Point(562, 162)
        Me.DetailC_typesaleComboBox.Name = "DetailC_typesaleComboBox"
        Me.DetailC_typesaleComboBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_typesaleComboBox.TabIndex = 68
        '
        'DetailC_uomTextBoxLabel
        '
        DetailC_uomTextBoxLabel.AutoSize = True
        DetailC_uomTextBoxLabel.Location = New System.Drawing.Point(702, 165)
        DetailC_uomTextBoxLabel.Name = "DetailC_uomTextBoxLabel"
        DetailC_uomTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_uomTextBoxLabel.Text = "U/M"
        '
        'DetailC_uomTextBox
        '
        Me.DetailC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_uomTextBox.Location = New System.Drawing.Point(794, 162)
        Me.DetailC_uomTextBox.Name = "DetailC_uomTextBox"
        Me.DetailC_uomTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_uomTextBox.TabIndex = 69
        '
        'DetailC_qtyordTextBoxLabel
        '
        DetailC_qtyordTextBoxLabel.AutoSize = True
        DetailC_qtyordTextBoxLabel.Location = New System.Drawing.Point(6, 191)
        DetailC_qtyordTextBoxLabel.Name = "DetailC_qtyordTextBoxLabel"
        DetailC_qtyordTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_qtyordTextBoxLabel.Text = "Qty Ord"
        '
        'DetailC_qtyordTextBox
        '
        Me.DetailC_qtyordTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_qtyordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyord", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_qtyordTextBox.Location = New System.Drawing.Point(98, 188)
        Me.DetailC_qtyordTextBox.Name = "DetailC_qtyordTextBox"
        Me.DetailC_qtyordTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_qtyordTextBox.TabIndex = 70
        '
        'DetailC_comt1TextBoxLabel
        '
        DetailC_comt1TextBoxLabel.AutoSize = True
        DetailC_comt1TextBoxLabel.Location = New System.Drawing.Point(238, 191)
        DetailC_comt1TextBoxLabel.Name = "DetailC_comt1TextBoxLabel"
        DetailC_comt1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_comt1TextBoxLabel.Text = "Comment 1"
        '
        'DetailC_comt1TextBox
        '
        Me.DetailC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt1TextBox.Location = New System.Drawing.Point(330, 188)
        Me.DetailC_comt1TextBox.Name = "DetailC_comt1TextBox"
        Me.DetailC_comt1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_comt1TextBox.TabIndex = 71
        '
        'DetailC_comt2TextBoxLabel
        '
        DetailC_comt2TextBoxLabel.AutoSize = True
        DetailC_comt2TextBoxLabel.Location = New System.Drawing.Point(470, 191)
        DetailC_comt2TextBoxLabel.Name = "DetailC_comt2TextBoxLabel"
        DetailC_comt2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_comt2TextBoxLabel.Text = "Comment 2"
        '
        'DetailC_comt2TextBox
        '
        Me.DetailC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt2TextBox.Location = New System.Drawing.Point(562, 188)
        Me.DetailC_comt2TextBox.Name = "DetailC_comt2TextBox"
        Me.DetailC_comt2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_comt2TextBox.TabIndex = 72
        '
        'DetailC_comt3TextBoxLabel
        '
        DetailC_comt3TextBoxLabel.AutoSize = True
        DetailC_comt3TextBoxLabel.Location = New System.Drawing.Point(702, 191)
        DetailC_comt3TextBoxLabel.Name = "DetailC_comt3TextBoxLabel"
        DetailC_comt3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_comt3TextBoxLabel.Text = "Comment 3"
        '
        'DetailC_comt3TextBox
        '
        Me.DetailC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt3TextBox.Location = New System.Drawing.Point(794, 188)
        Me.DetailC_comt3TextBox.Name = "DetailC_comt3TextBox"
        Me.DetailC_comt3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_comt3TextBox.TabIndex = 73
        '
        'ItemAddCmd
        '
        Me.ItemAddCmd.Location = New System.Drawing.Point(6, 214)
        Me.ItemAddCmd.Name = "ItemAddCmd"
        Me.ItemAddCmd.Size = New System.Drawing.Size(224, 22)
        Me.ItemAddCmd.TabIndex = 74
        Me.ItemAddCmd.Text = "Add Item"
        Me.ItemAddCmd.UseVisualStyleBackColor = True
        '
        'ItemApplyCmd
        '
        Me.ItemApplyCmd.Location = New System.Drawing.Point(238, 214)
        Me.ItemApplyCmd.Name = "ItemApplyCmd"
        Me.ItemApplyCmd.Size = New System.Drawing.Size(224, 22)
        Me.ItemApplyCmd.TabIndex = 75
        Me.ItemApplyCmd.Text = "Apply Item"
        Me.ItemApplyCmd.UseVisualStyleBackColor = True
        '
        'ItemCancelCmd
        '
        Me.ItemCancelCmd.Location = New System.Drawing.Point(470, 214)
        Me.ItemCancelCmd.Name = "ItemCancelCmd"
        Me.ItemCancelCmd.Size = New System.Drawing.Size(224, 22)
        Me.ItemCancelCmd.TabIndex = 76
        Me.ItemCancelCmd.Text = "Cancel Item"
        Me.ItemCancelCmd.UseVisualStyleBackColor = True
        '
        'ItemDeleteCmd
        '
        Me.ItemDeleteCmd.Location = New System.Drawing.Point(702, 214)
        Me.ItemDeleteCmd.Name = "ItemDeleteCmd"
        Me.ItemDeleteCmd.Size = New System.Drawing.Size(224, 22)
        Me.ItemDeleteCmd.TabIndex = 77
        Me.ItemDeleteCmd.Text = "Delete Item"
        Me.ItemDeleteCmd.UseVisualStyleBackColor = True
        '
        'DetailC_warehouseTextBoxLabel
        '
        DetailC_warehouseTextBoxLabel.AutoSize = True
        DetailC_warehouseTextBoxLabel.Location = New System.Drawing.Point(6, 243)
        DetailC_warehouseTextBoxLabel.Name = "DetailC_warehouseTextBoxLabel"
        DetailC_warehouseTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_warehouseTextBoxLabel.Text = "Whse"
        '
        'DetailC_warehouseTextBox
        '
        Me.DetailC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_warehouseTextBox.Location = New System.Drawing.Point(98, 240)
        Me.DetailC_warehouseTextBox.Name = "DetailC_warehouseTextBox"
        Me.DetailC_warehouseTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_warehouseTextBox.TabIndex = 78
        '
        'DetailC_invnoTextBoxLabel
        '
        DetailC_invnoTextBoxLabel.AutoSize = True
        DetailC_invnoTextBoxLabel.Location = New System.Drawing.Point(238, 243)
        DetailC_invnoTextBoxLabel.Name = "DetailC_invnoTextBoxLabel"
        DetailC_invnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_invnoTextBoxLabel.Text = "Order No"
        '
        'DetailC_invnoTextBox
        '
        Me.DetailC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_invnoTextBox.Location = New System.Drawing.Point(330, 240)
        Me.DetailC_invnoTextBox.Name = "DetailC_invnoTextBox"
        Me.DetailC_invnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_invnoTextBox.TabIndex = 79
        '
        'DetailC_keyidTextBoxLabel
        '
        DetailC_keyidTextBoxLabel.AutoSize = True
        DetailC_keyidTextBoxLabel.Location = New System.Drawing.Point(470, 243)
        DetailC_keyidTextBoxLabel.Name = "DetailC_keyidTextBoxLabel"
        DetailC_keyidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_keyidTextBoxLabel.Text = "Key"
        '
        'DetailC_keyidTextBox
        '
        Me.DetailC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_keyidTextBox.Location = New System.Drawing.Point(562, 240)
        Me.DetailC_keyidTextBox.Name = "DetailC_keyidTextBox"
        Me.DetailC_keyidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_keyidTextBox.TabIndex = 80
        '
        'DetailC_shipnoTextBoxLabel
        '
        DetailC_shipnoTextBoxLabel.AutoSize = True
        DetailC_shipnoTextBoxLabel.Location = New System.Drawing.Point(702, 243)
        DetailC_shipnoTextBoxLabel.Name = "DetailC_shipnoTextBoxLabel"
        DetailC_shipnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_shipnoTextBoxLabel.Text = "Ship No"
        '
        'DetailC_shipnoTextBox
        '
        Me.DetailC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_shipnoTextBox.Location = New System.Drawing.Point(794, 240)
        Me.DetailC_shipnoTextBox.Name = "DetailC_shipnoTextBox"
        Me.DetailC_shipnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_shipnoTextBox.TabIndex = 81
        '
        'DetailC_custnoTextBoxLabel
        '
        DetailC_custnoTextBoxLabel.AutoSize = True
        DetailC_custnoTextBoxLabel.Location = New System.Drawing.Point(6, 269)
        DetailC_custnoTextBoxLabel.Name = "DetailC_custnoTextBoxLabel"
        DetailC_custnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_custnoTextBoxLabel.Text = "Cust No"
        '
        'DetailC_custnoTextBox
        '
        Me.DetailC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_custnoTextBox.Location = New System.Drawing.Point(98, 266)
        Me.DetailC_custnoTextBox.Name = "DetailC_custnoTextBox"
        Me.DetailC_custnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_custnoTextBox.TabIndex = 82
        '
        'DetailC_aprice3TextBoxLabel
        '
        DetailC_aprice3TextBoxLabel.AutoSize = True
        DetailC_aprice3TextBoxLabel.Location = New System.Drawing.Point(238, 269)
        DetailC_aprice3TextBoxLabel.Name = "DetailC_aprice3TextBoxLabel"
        DetailC_aprice3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aprice3TextBoxLabel.Text = "Aprice3"
        '
        'DetailC_aprice3TextBox
        '
        Me.DetailC_aprice3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_aprice3TextBox.Location = New System.Drawing.Point(330, 266)
        Me.DetailC_aprice3TextBox.Name = "DetailC_aprice3TextBox"
        Me.DetailC_aprice3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aprice3TextBox.TabIndex = 83
        '
        'DetailC_aprice2TextBoxLabel
        '
        DetailC_aprice2TextBoxLabel.AutoSize = True
        DetailC_aprice2TextBoxLabel.Location = New System.Drawing.Point(470, 269)
        DetailC_aprice2TextBoxLabel.Name = "DetailC_aprice2TextBoxLabel"
        DetailC_aprice2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aprice2TextBoxLabel.Text = "Aprice2"
        '
        'DetailC_aprice2TextBox
        '
        Me.DetailC_aprice2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_aprice2TextBox.Location = New System.Drawing.Point(562, 266)
        Me.DetailC_aprice2TextBox.Name = "DetailC_aprice2TextBox"
        Me.DetailC_aprice2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aprice2TextBox.TabIndex = 84
        '
        'DetailC_aprice1TextBoxLabel
        '
        DetailC_aprice1TextBoxLabel.AutoSize = True
        DetailC_aprice1TextBoxLabel.Location = New System.Drawing.Point(702, 269)
        DetailC_aprice1TextBoxLabel.Name = "DetailC_aprice1TextBoxLabel"
        DetailC_aprice1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aprice1TextBoxLabel.Text = "Aprice1"
        '
        'DetailC_aprice1TextBox
        '
        Me.DetailC_aprice1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_aprice1TextBox.Location = New System.Drawing.Point(794, 266)
        Me.DetailC_aprice1TextBox.Name = "DetailC_aprice1TextBox"
        Me.DetailC_aprice1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aprice1TextBox.TabIndex = 85
        '
        'DetailC_aprice5TextBoxLabel
        '
        DetailC_aprice5TextBoxLabel.AutoSize = True
        DetailC_aprice5TextBoxLabel.Location = New System.Drawing.Point(6, 295)
        DetailC_aprice5TextBoxLabel.Name = "DetailC_aprice5TextBoxLabel"
        DetailC_aprice5TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aprice5TextBoxLabel.Text = "Aprice5"
        '
        'DetailC_aprice5TextBox
        '
        Me.DetailC_aprice5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aprice5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_aprice5TextBox.Location = New System.Drawing.Point(98, 292)
        Me.DetailC_aprice5TextBox.Name = "DetailC_aprice5TextBox"
        Me.DetailC_aprice5TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aprice5TextBox.TabIndex = 86
        '
        'DetailC_aprice4TextBoxLabel
        '
        DetailC_aprice4TextBoxLabel.AutoSize = True
        DetailC_aprice4TextBoxLabel.Location = New System.Drawing.Point(238, 295)
        DetailC_aprice4TextBoxLabel.Name = "DetailC_aprice4TextBoxLabel"
        DetailC_aprice4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aprice4TextBoxLabel.Text = "Aprice4"
        '
        'DetailC_aprice4TextBox
        '
        Me.DetailC_aprice4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_aprice4TextBox.Location = New System.Drawing.Point(330, 292)
        Me.DetailC_aprice4TextBox.Name = "DetailC_aprice4TextBox"
        Me.DetailC_aprice4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aprice4TextBox.TabIndex = 87
        '
        'DetailC_aqty4TextBoxLabel
        '
        DetailC_aqty4TextBoxLabel.AutoSize = True
        DetailC_aqty4TextBoxLabel.Location = New System.Drawing.Point(470, 295)
        DetailC_aqty4TextBoxLabel.Name = "DetailC_aqty4TextBoxLabel"
        DetailC_aqty4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aqty4TextBoxLabel.Text = "Aqty4"
        '
        'DetailC_aqty4TextBox
        '
        Me.DetailC_aqty4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_aqty4TextBox.Location = New System.Drawing.Point(562, 292)
        Me.DetailC_aqty4TextBox.Name = "DetailC_aqty4TextBox"
        Me.DetailC_aqty4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aqty4TextBox.TabIndex = 88
        '
        'DetailC_aqty3TextBoxLabel
        '
        DetailC_aqty3TextBoxLabel.AutoSize = True
        DetailC_aqty3TextBoxLabel.Location = New System.Drawing.Point(702, 295)
        DetailC_aqty3TextBoxLabel.Name = "DetailC_aqty3TextBoxLabel"
        DetailC_aqty3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aqty3TextBoxLabel.Text = "Aqty3"
        '
        'DetailC_aqty3TextBox
        '
        Me.DetailC_aqty3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_aqty3TextBox.Location = New System.Drawing.Point(794, 292)
        Me.DetailC_aqty3TextBox.Name = "DetailC_aqty3TextBox"
        Me.DetailC_aqty3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aqty3TextBox.TabIndex = 89
        '
        'DetailC_aqty2TextBoxLabel
        '
        DetailC_aqty2TextBoxLabel.AutoSize = True
        DetailC_aqty2TextBoxLabel.Location = New System.Drawing.Point(6, 321)
        DetailC_aqty2TextBoxLabel.Name = "DetailC_aqty2TextBoxLabel"
        DetailC_aqty2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aqty2TextBoxLabel.Text = "Aqty2"
        '
        'DetailC_aqty2TextBox
        '
        Me.DetailC_aqty2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_aqty2TextBox.Location = New System.Drawing.Point(98, 318)
        Me.DetailC_aqty2TextBox.Name = "DetailC_aqty2TextBox"
        Me.DetailC_aqty2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aqty2TextBox.TabIndex = 90
        '
        'DetailC_aqty1TextBoxLabel
        '
        DetailC_aqty1TextBoxLabel.AutoSize = True
        DetailC_aqty1TextBoxLabel.Location = New System.Drawing.Point(238, 321)
        DetailC_aqty1TextBoxLabel.Name = "DetailC_aqty1TextBoxLabel"
        DetailC_aqty1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aqty1TextBoxLabel.Text = "Aqty1"
        '
        'DetailC_aqty1TextBox
        '
        Me.DetailC_aqty1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_aqty1TextBox.Location = New System.Drawing.Point(330, 318)
        Me.DetailC_aqty1TextBox.Name = "DetailC_aqty1TextBox"
        Me.DetailC_aqty1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aqty1TextBox.TabIndex = 91
        '
        'DetailC_aqty5TextBoxLabel
        '
        DetailC_aqty5TextBoxLabel.AutoSize = True
        DetailC_aqty5TextBoxLabel.Location = New System.Drawing.Point(470, 321)
        DetailC_aqty5TextBoxLabel.Name = "DetailC_aqty5TextBoxLabel"
        DetailC_aqty5TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aqty5TextBoxLabel.Text = "Aqty5"
        '
        'DetailC_aqty5TextBox
        '
        Me.DetailC_aqty5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_aqty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_aqty5TextBox.Location = New System.Drawing.Point(562, 318)
        Me.DetailC_aqty5TextBox.Name = "DetailC_aqty5TextBox"
        Me.DetailC_aqty5TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aqty5TextBox.TabIndex = 92
        '
        'DetailC_discdepTextBoxLabel
        '
        DetailC_discdepTextBoxLabel.AutoSize = True
        DetailC_discdepTextBoxLabel.Location = New System.Drawing.Point(702, 321)
        DetailC_discdepTextBoxLabel.Name = "DetailC_discdepTextBoxLabel"
        DetailC_discdepTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discdepTextBoxLabel.Text = "Discdep"
        '
        'DetailC_discdepTextBox
        '
        Me.DetailC_discdepTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DetailC_discdepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discdep", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discdepTextBox.Location = New System.Drawing.Point(794, 318)
        Me.DetailC_discdepTextBox.Name = "DetailC_discdepTextBox"
        Me.DetailC_discdepTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discdepTextBox.TabIndex = 93
        '
        'DetailC_chopsizeTextBoxLabel
        '
        DetailC_chopsizeTextBoxLabel.AutoSize = True
        DetailC_chopsizeTextBoxLabel.Location = New System.Drawing.Point(6, 347)
        DetailC_chopsizeTextBoxLabel.Name = "DetailC_chopsizeTextBoxLabel"
        DetailC_chopsizeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_chopsizeTextBoxLabel.Text = "Chop Size"
        '
        'DetailC_chopsizeTextBox
        '
        Me.DetailC_chopsizeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DetailC_chopsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_chopsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_chopsizeTextBox.Location = New System.Drawing.Point(98, 344)
        Me.DetailC_chopsizeTextBox.Name = "DetailC_chopsizeTextBox"
        Me.DetailC_chopsizeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_chopsizeTextBox.TabIndex = 94
        '
        'DetailC_runitpriceTextBoxLabel
        '
        DetailC_runitpriceTextBoxLabel.AutoSize = True
        DetailC_runitpriceTextBoxLabel.Location = New System.Drawing.Point(238, 347)
        DetailC_runitpriceTextBoxLabel.Name = "DetailC_runitpriceTextBoxLabel"
        DetailC_runitpriceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_runitpriceTextBoxLabel.Text = "Unit Price"
        '
        'DetailC_runitpriceTextBox
        '
        Me.DetailC_runitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_runitpriceTextBox.Location = New System.Drawing.Point(330, 344)
        Me.DetailC_runitpriceTextBox.Name = "DetailC_runitpriceTextBox"
        Me.DetailC_runitpriceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_runitpriceTextBox.TabIndex = 95
        '
        'DetailC_funitpriceTextBoxLabel
        '
        DetailC_funitpriceTextBoxLabel.AutoSize = True
        DetailC_funitpriceTextBoxLabel.Location = New System.Drawing.Point(470, 347)
        DetailC_funitpriceTextBoxLabel.Name = "DetailC_funitpriceTextBoxLabel"
        DetailC_funitpriceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_funitpriceTextBoxLabel.Text = "Final Price"
        '
        'DetailC_funitpriceTextBox
        '
        Me.DetailC_funitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_funitpriceTextBox.Location = New System.Drawing.Point(562, 344)
        Me.DetailC_funitpriceTextBox.Name = "DetailC_funitpriceTextBox"
        Me.DetailC_funitpriceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_funitpriceTextBox.TabIndex = 96
        '
        'DetailC_discTextBoxLabel
        '
        DetailC_discTextBoxLabel.AutoSize = True
        DetailC_discTextBoxLabel.Location = New System.Drawing.Point(702, 347)
        DetailC_discTextBoxLabel.Name = "DetailC_discTextBoxLabel"
        DetailC_discTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discTextBoxLabel.Text = "Disc %"
        '
        'DetailC_discTextBox
        '
        Me.DetailC_discTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_discTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_disc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_discTextBox.Location = New System.Drawing.Point(794, 344)
        Me.DetailC_discTextBox.Name = "DetailC_discTextBox"
        Me.DetailC_discTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discTextBox.TabIndex = 97
        '
        'DetailC_totpriceTextBoxLabel
        '
        DetailC_totpriceTextBoxLabel.AutoSize = True
        DetailC_totpriceTextBoxLabel.Location = New System.Drawing.Point(6, 373)
        DetailC_totpriceTextBoxLabel.Name = "DetailC_totpriceTextBoxLabel"
        DetailC_totpriceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_totpriceTextBoxLabel.Text = "Price"
        '
        'DetailC_totpriceTextBox
        '
        Me.DetailC_totpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_totpriceTextBox.Location = New System.Drawing.Point(98, 370)
        Me.DetailC_totpriceTextBox.Name = "DetailC_totpriceTextBox"
        Me.DetailC_totpriceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_totpriceTextBox.TabIndex = 98
        '
        'DetailC_subtotalTextBoxLabel
        '
        DetailC_subtotalTextBoxLabel.AutoSize = True
        DetailC_subtotalTextBoxLabel.Location = New System.Drawing.Point(238, 373)
        DetailC_subtotalTextBoxLabel.Name = "DetailC_subtotalTextBoxLabel"
        DetailC_subtotalTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_subtotalTextBoxLabel.Text = "Sub Total"
        '
        'DetailC_subtotalTextBox
        '
        Me.DetailC_subtotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_subtotalTextBox.Location = New System.Drawing.Point(330, 370)
        Me.DetailC_subtotalTextBox.Name = "DetailC_subtotalTextBox"
        Me.DetailC_subtotalTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_subtotalTextBox.TabIndex = 99
        '
        'DetailC_sltaxTextBoxLabel
        '
        DetailC_sltaxTextBoxLabel.AutoSize = True
        DetailC_sltaxTextBoxLabel.Location = New System.Drawing.Point(470, 373)
        DetailC_sltaxTextBoxLabel.Name = "DetailC_sltaxTextBoxLabel"
        DetailC_sltaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_sltaxTextBoxLabel.Text = "Sales Tax"
        '
        'DetailC_sltaxTextBox
        '
        Me.DetailC_sltaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_sltaxTextBox.Location = New System.Drawing.Point(562, 370)
        Me.DetailC_sltaxTextBox.Name = "DetailC_sltaxTextBox"
        Me.DetailC_sltaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_sltaxTextBox.TabIndex = 100
        '
        'DetailC_salestaxCheckBox
        '
        Me.DetailC_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_salestaxCheckBox.Location = New System.Drawing.Point(702, 370)
        Me.DetailC_salestaxCheckBox.Name = "DetailC_salestaxCheckBox"
        Me.DetailC_salestaxCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_salestaxCheckBox.TabIndex = 101
        Me.DetailC_salestaxCheckBox.Text = "Salestax"
        Me.DetailC_salestaxCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_totsaleTextBoxLabel
        '
        DetailC_totsaleTextBoxLabel.AutoSize = True
        DetailC_totsaleTextBoxLabel.Location = New System.Drawing.Point(6, 399)
        DetailC_totsaleTextBoxLabel.Name = "DetailC_totsaleTextBoxLabel"
        DetailC_totsaleTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_totsaleTextBoxLabel.Text = "Total"
        '
        'DetailC_totsaleTextBox
        '
        Me.DetailC_totsaleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_totsaleTextBox.Location = New System.Drawing.Point(98, 396)
        Me.DetailC_totsaleTextBox.Name = "DetailC_totsaleTextBox"
        Me.DetailC_totsaleTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_totsaleTextBox.TabIndex = 102
        '
        'DetailC_outsidecutCheckBox
        '
        Me.DetailC_outsidecutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_outsidecut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_outsidecutCheckBox.Location = New System.Drawing.Point(238, 396)
        Me.DetailC_outsidecutCheckBox.Name = "DetailC_outsidecutCheckBox"
        Me.DetailC_outsidecutCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_outsidecutCheckBox.TabIndex = 103
        Me.DetailC_outsidecutCheckBox.Text = "Outsidecut"
        Me.DetailC_outsidecutCheckBox.UseVisualStyleBackColor = True
        '
        'CmdComt3Detail
        '
        Me.CmdComt3Detail.Location = New System.Drawing.Point(470, 396)
        Me.CmdComt3Detail.Name = "CmdComt3Detail"
        Me.CmdComt3Detail.Size = New System.Drawing.Size(224, 22)
        Me.CmdComt3Detail.TabIndex = 104
        Me.CmdComt3Detail.Text = "Comt3 Detail"
        Me.CmdComt3Detail.UseVisualStyleBackColor = True
        '
        'CmdComt2Detail
        '
        Me.CmdComt2Detail.Location = New System.Drawing.Point(702, 396)
        Me.CmdComt2Detail.Name = "CmdComt2Detail"
        Me.CmdComt2Detail.Size = New System.Drawing.Size(224, 22)
        Me.CmdComt2Detail.TabIndex = 105
        Me.CmdComt2Detail.Text = "Comt2 Detail"
        Me.CmdComt2Detail.UseVisualStyleBackColor = True
        '
        'CmdComt1Detail
        '
        Me.CmdComt1Detail.Location = New System.Drawing.Point(6, 422)
        Me.CmdComt1Detail.Name = "CmdComt1Detail"
        Me.CmdComt1Detail.Size = New System.Drawing.Size(224, 22)
        Me.CmdComt1Detail.TabIndex = 106
        Me.CmdComt1Detail.Text = "Comt1 Detail"
        Me.CmdComt1Detail.UseVisualStyleBackColor = True
        '
        'DetailC_discountonCheckBox
        '
        Me.DetailC_discountonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_discounton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discountonCheckBox.Location = New System.Drawing.Point(238, 422)
        Me.DetailC_discountonCheckBox.Name = "DetailC_discountonCheckBox"
        Me.DetailC_discountonCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_discountonCheckBox.TabIndex = 107
        Me.DetailC_discountonCheckBox.Text = "Discounton"
        Me.DetailC_discountonCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_invtkeyidTextBoxLabel
        '
        DetailC_invtkeyidTextBoxLabel.AutoSize = True
        DetailC_invtkeyidTextBoxLabel.Location = New System.Drawing.Point(470, 425)
        DetailC_invtkeyidTextBoxLabel.Name = "DetailC_invtkeyidTextBoxLabel"
        DetailC_invtkeyidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_invtkeyidTextBoxLabel.Text = "Item Key"
        '
        'DetailC_invtkeyidTextBox
        '
        Me.DetailC_invtkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invtkeyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_invtkeyidTextBox.Location = New System.Drawing.Point(562, 422)
        Me.DetailC_invtkeyidTextBox.Name = "DetailC_invtkeyidTextBox"
        Me.DetailC_invtkeyidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_invtkeyidTextBox.TabIndex = 108
        '
        'DetailC_shipfromTextBoxLabel
        '
        DetailC_shipfromTextBoxLabel.AutoSize = True
        DetailC_shipfromTextBoxLabel.Location = New System.Drawing.Point(702, 425)
        DetailC_shipfromTextBoxLabel.Name = "DetailC_shipfromTextBoxLabel"
        DetailC_shipfromTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_shipfromTextBoxLabel.Text = "Ship From"
        '
        'DetailC_shipfromTextBox
        '
        Me.DetailC_shipfromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipfrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_shipfromTextBox.Location = New System.Drawing.Point(794, 422)
        Me.DetailC_shipfromTextBox.Name = "DetailC_shipfromTextBox"
        Me.DetailC_shipfromTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_shipfromTextBox.TabIndex = 109
        '
        'DetailC_qtyshipTextBoxLabel
        '
        DetailC_qtyshipTextBoxLabel.AutoSize = True
        DetailC_qtyshipTextBoxLabel.Location = New System.Drawing.Point(6, 451)
        DetailC_qtyshipTextBoxLabel.Name = "DetailC_qtyshipTextBoxLabel"
        DetailC_qtyshipTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_qtyshipTextBoxLabel.Text = "Qty Ship"
        '
        'DetailC_qtyshipTextBox
        '
        Me.DetailC_qtyshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_qtyshipTextBox.Location = New System.Drawing.Point(98, 448)
        Me.DetailC_qtyshipTextBox.Name = "DetailC_qtyshipTextBox"
        Me.DetailC_qtyshipTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_qtyshipTextBox.TabIndex = 110
        '
        'DetailC_qtybackTextBoxLabel
        '
        DetailC_qtybackTextBoxLabel.AutoSize = True
        DetailC_qtybackTextBoxLabel.Location = New System.Drawing.Point(238, 451)
        DetailC_qtybackTextBoxLabel.Name = "DetailC_qtybackTextBoxLabel"
        DetailC_qtybackTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_qtybackTextBoxLabel.Text = "Qty Back"
        '
        'DetailC_qtybackTextBox
        '
        Me.DetailC_qtybackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_qtybackTextBox.Location = New System.Drawing.Point(330, 448)
        Me.DetailC_qtybackTextBox.Name = "DetailC_qtybackTextBox"
        Me.DetailC_qtybackTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_qtybackTextBox.TabIndex = 111
        '
        'DetailC_aloc2TextBoxLabel
        '
        DetailC_aloc2TextBoxLabel.AutoSize = True
        DetailC_aloc2TextBoxLabel.Location = New System.Drawing.Point(470, 451)
        DetailC_aloc2TextBoxLabel.Name = "DetailC_aloc2TextBoxLabel"
        DetailC_aloc2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aloc2TextBoxLabel.Text = "Aloc2"
        '
        'DetailC_aloc2TextBox
        '
        Me.DetailC_aloc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aloc2TextBox.Location = New System.Drawing.Point(562, 448)
        Me.DetailC_aloc2TextBox.Name = "DetailC_aloc2TextBox"
        Me.DetailC_aloc2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aloc2TextBox.TabIndex = 112
        '
        'DetailC_alocTextBoxLabel
        '
        DetailC_alocTextBoxLabel.AutoSize = True
        DetailC_alocTextBoxLabel.Location = New System.Drawing.Point(702, 451)
        DetailC_alocTextBoxLabel.Name = "DetailC_alocTextBoxLabel"
        DetailC_alocTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_alocTextBoxLabel.Text = "Allocated"
        '
        'DetailC_alocTextBox
        '
        Me.DetailC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_alocTextBox.Location = New System.Drawing.Point(794, 448)
        Me.DetailC_alocTextBox.Name = "DetailC_alocTextBox"
        Me.DetailC_alocTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_alocTextBox.TabIndex = 113
        '
        'DetailC_usageTextBoxLabel
        '
        DetailC_usageTextBoxLabel.AutoSize = True
        DetailC_usageTextBoxLabel.Location = New System.Drawing.Point(6, 477)
        DetailC_usageTextBoxLabel.Name = "DetailC_usageTextBoxLabel"
        DetailC_usageTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_usageTextBoxLabel.Text = "Credit"
        '
        'DetailC_usageTextBox
        '
        Me.DetailC_usageTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_usageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_usage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_usageTextBox.Location = New System.Drawing.Point(98, 474)
        Me.DetailC_usageTextBox.Name = "DetailC_usageTextBox"
        Me.DetailC_usageTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_usageTextBox.TabIndex = 114
        '
        'DetailC_shipCheckBox
        '
        Me.DetailC_shipCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_ship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_shipCheckBox.Location = New System.Drawing.Point(238, 474)
        Me.DetailC_shipCheckBox.Name = "DetailC_shipCheckBox"
        Me.DetailC_shipCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_shipCheckBox.TabIndex = 115
        Me.DetailC_shipCheckBox.Text = "Load Out"
        Me.DetailC_shipCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_footage2TextBoxLabel
        '
        DetailC_footage2TextBoxLabel.AutoSize = True
        DetailC_footage2TextBoxLabel.Location = New System.Drawing.Point(470, 477)
        DetailC_footage2TextBoxLabel.Name = "DetailC_footage2TextBoxLabel"
        DetailC_footage2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_footage2TextBoxLabel.Text = "Extension"
        '
        'DetailC_footage2TextBox
        '
        Me.DetailC_footage2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_footage2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_footage2TextBox.Location = New System.Drawing.Point(562, 474)
        Me.DetailC_footage2TextBox.Name = "DetailC_footage2TextBox"
        Me.DetailC_footage2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_footage2TextBox.TabIndex = 116
        '
        'DetailC_footageTextBoxLabel
        '
        DetailC_footageTextBoxLabel.AutoSize = True
        DetailC_footageTextBoxLabel.Location = New System.Drawing.Point(702, 477)
        DetailC_footageTextBoxLabel.Name = "DetailC_footageTextBoxLabel"
        DetailC_footageTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_footageTextBoxLabel.Text = "Unit Price"
        '
        'DetailC_footageTextBox
        '
        Me.DetailC_footageTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_footageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.DetailC_footageTextBox.Location = New System.Drawing.Point(794, 474)
        Me.DetailC_footageTextBox.Name = "DetailC_footageTextBox"
        Me.DetailC_footageTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_footageTextBox.TabIndex = 117
        '
        'DetailC_statcodeTextBoxLabel
        '
        DetailC_statcodeTextBoxLabel.AutoSize = True
        DetailC_statcodeTextBoxLabel.Location = New System.Drawing.Point(6, 503)
        DetailC_statcodeTextBoxLabel.Name = "DetailC_statcodeTextBoxLabel"
        DetailC_statcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_statcodeTextBoxLabel.Text = "Status"
        '
        'DetailC_statcodeTextBox
        '
        Me.DetailC_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_statcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_statcodeTextBox.Location = New System.Drawing.Point(98, 500)
        Me.DetailC_statcodeTextBox.Name = "DetailC_statcodeTextBox"
        Me.DetailC_statcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_statcodeTextBox.TabIndex = 118
        '
        'DetailC_typeorderTextBoxLabel
        '
        DetailC_typeorderTextBoxLabel.AutoSize = True
        DetailC_typeorderTextBoxLabel.Location = New System.Drawing.Point(238, 503)
        DetailC_typeorderTextBoxLabel.Name = "DetailC_typeorderTextBoxLabel"
        DetailC_typeorderTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_typeorderTextBoxLabel.Text = "Type"
        '
        'DetailC_typeorderTextBox
        '
        Me.DetailC_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typeorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typeorderTextBox.Location = New System.Drawing.Point(330, 500)
        Me.DetailC_typeorderTextBox.Name = "DetailC_typeorderTextBox"
        Me.DetailC_typeorderTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_typeorderTextBox.TabIndex = 119
        '
        'DetailC_typeTextBoxLabel
        '
        DetailC_typeTextBoxLabel.AutoSize = True
        DetailC_typeTextBoxLabel.Location = New System.Drawing.Point(470, 503)
        DetailC_typeTextBoxLabel.Name = "DetailC_typeTextBoxLabel"
        DetailC_typeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_typeTextBoxLabel.Text = "Type"
        '
        'DetailC_typeTextBox
        '
        Me.DetailC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typeTextBox.Location = New System.Drawing.Point(562, 500)
        Me.DetailC_typeTextBox.Name = "DetailC_typeTextBox"
        Me.DetailC_typeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_typeTextBox.TabIndex = 120
        '
        'DetailC_classTextBoxLabel
        '
        DetailC_classTextBoxLabel.AutoSize = True
        DetailC_classTextBoxLabel.Location = New System.Drawing.Point(702, 503)
        DetailC_classTextBoxLabel.Name = "DetailC_classTextBoxLabel"
        DetailC_classTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_classTextBoxLabel.Text = "Class"
        '
        'DetailC_classTextBox
        '
        Me.DetailC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_classTextBox.Location = New System.Drawing.Point(794, 500)
        Me.DetailC_classTextBox.Name = "DetailC_classTextBox"
        Me.DetailC_classTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_classTextBox.TabIndex = 121
        '
        'DetailC_sttaxTextBoxLabel
        '
        DetailC_sttaxTextBoxLabel.AutoSize = True
        DetailC_sttaxTextBoxLabel.Location = New System.Drawing.Point(6, 529)
        DetailC_sttaxTextBoxLabel.Name = "DetailC_sttaxTextBoxLabel"
        DetailC_sttaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_sttaxTextBoxLabel.Text = "Sttax"
        '
        'DetailC_sttaxTextBox
        '
        Me.DetailC_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sttaxTextBox.Location = New System.Drawing.Point(98, 526)
        Me.DetailC_sttaxTextBox.Name = "DetailC_sttaxTextBox"
        Me.DetailC_sttaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_sttaxTextBox.TabIndex = 122
        '
        'DetailC_cttaxTextBoxLabel
        '
        DetailC_cttaxTextBoxLabel.AutoSize = True
        DetailC_cttaxTextBoxLabel.Location = New System.Drawing.Point(238, 529)
        DetailC_cttaxTextBoxLabel.Name = "DetailC_cttaxTextBoxLabel"
        DetailC_cttaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_cttaxTextBoxLabel.Text = "Cttax"
        '
        'DetailC_cttaxTextBox
        '
        Me.DetailC_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_cttaxTextBox.Location = New System.Drawing.Point(330, 526)
        Me.DetailC_cttaxTextBox.Name = "DetailC_cttaxTextBox"
        Me.DetailC_cttaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_cttaxTextBox.TabIndex = 123
        '
        'DetailC_cytaxTextBoxLabel
        '
        DetailC_cytaxTextBoxLabel.AutoSize = True
        DetailC_cytaxTextBoxLabel.Location = New System.Drawing.Point(470, 529)
        DetailC_cytaxTextBoxLabel.Name = "DetailC_cytaxTextBoxLabel"
        DetailC_cytaxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_cytaxTextBoxLabel.Text = "Cytax"
        '
        'DetailC_cytaxTextBox
        '
        Me.DetailC_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_cytaxTextBox.Location = New System.Drawing.Point(562, 526)
        Me.DetailC_cytaxTextBox.Name = "DetailC_cytaxTextBox"
        Me.DetailC_cytaxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_cytaxTextBox.TabIndex = 124
        '
        'DetailC_taxableTextBoxLabel
        '
        DetailC_taxableTextBoxLabel.AutoSize = True
        DetailC_taxableTextBoxLabel.Location = New System.Drawing.Point(702, 529)
        DetailC_taxableTextBoxLabel.Name = "DetailC_taxableTextBoxLabel"
        DetailC_taxableTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_taxableTextBoxLabel.Text = "Taxable"
        '
        'DetailC_taxableTextBox
        '
        Me.DetailC_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_taxableTextBox.Location = New System.Drawing.Point(794, 526)
        Me.DetailC_taxableTextBox.Name = "DetailC_taxableTextBox"
        Me.DetailC_taxableTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_taxableTextBox.TabIndex = 125
        '
        'DetailC_wholesaleTextBoxLabel
        '
        DetailC_wholesaleTextBoxLabel.AutoSize = True
        DetailC_wholesaleTextBoxLabel.Location = New System.Drawing.Point(6, 555)
        DetailC_wholesaleTextBoxLabel.Name = "DetailC_wholesaleTextBoxLabel"
        DetailC_wholesaleTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_wholesaleTextBoxLabel.Text = "Wholesale"
        '
        'DetailC_wholesaleTextBox
        '
        Me.DetailC_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_wholesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_wholesaleTextBox.Location = New System.Drawing.Point(98, 552)
        Me.DetailC_wholesaleTextBox.Name = "DetailC_wholesaleTextBox"
        Me.DetailC_wholesaleTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_wholesaleTextBox.TabIndex = 126
        '
        'DetailC_dterequireTextBoxLabel
        '
        DetailC_dterequireTextBoxLabel.AutoSize = True
        DetailC_dterequireTextBoxLabel.Location = New System.Drawing.Point(238, 555)
        DetailC_dterequireTextBoxLabel.Name = "DetailC_dterequireTextBoxLabel"
        DetailC_dterequireTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_dterequireTextBoxLabel.Text = "Required"
        '
        'DetailC_dterequireTextBox
        '
        Me.DetailC_dterequireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dterequire", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_dterequireTextBox.Location = New System.Drawing.Point(330, 552)
        Me.DetailC_dterequireTextBox.Name = "DetailC_dterequireTextBox"
        Me.DetailC_dterequireTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_dterequireTextBox.TabIndex = 127
        '
        'DetailC_costTextBoxLabel
        '
        DetailC_costTextBoxLabel.AutoSize = True
        DetailC_costTextBoxLabel.Location = New System.Drawing.Point(470, 555)
        DetailC_costTextBoxLabel.Name = "DetailC_costTextBoxLabel"
        DetailC_costTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_costTextBoxLabel.Text = "Cost"
        '
        'DetailC_costTextBox
        '
        Me.DetailC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_costTextBox.Location = New System.Drawing.Point(562, 552)
        Me.DetailC_costTextBox.Name = "DetailC_costTextBox"
        Me.DetailC_costTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_costTextBox.TabIndex = 128
        '
        'DetailC_discid4TextBoxLabel
        '
        DetailC_discid4TextBoxLabel.AutoSize = True
        DetailC_discid4TextBoxLabel.Location = New System.Drawing.Point(702, 555)
        DetailC_discid4TextBoxLabel.Name = "DetailC_discid4TextBoxLabel"
        DetailC_discid4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discid4TextBoxLabel.Text = "Disc 4"
        '
        'DetailC_discid4TextBox
        '
        Me.DetailC_discid4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid4TextBox.Location = New System.Drawing.Point(794, 552)
        Me.DetailC_discid4TextBox.Name = "DetailC_discid4TextBox"
        Me.DetailC_discid4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discid4TextBox.TabIndex = 129
        '
        'DetailC_discid3TextBoxLabel
        '
        DetailC_discid3TextBoxLabel.AutoSize = True
        DetailC_discid3TextBoxLabel.Location = New System.Drawing.Point(6, 581)
        DetailC_discid3TextBoxLabel.Name = "DetailC_discid3TextBoxLabel"
        DetailC_discid3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discid3TextBoxLabel.Text = "Discid3"
        '
        'DetailC_discid3TextBox
        '
        Me.DetailC_discid3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid3TextBox.Location = New System.Drawing.Point(98, 578)
        Me.DetailC_discid3TextBox.Name = "DetailC_discid3TextBox"
        Me.DetailC_discid3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discid3TextBox.TabIndex = 130
        '
        'DetailC_discid2TextBoxLabel
        '
        DetailC_discid2TextBoxLabel.AutoSize = True
        DetailC_discid2TextBoxLabel.Location = New System.Drawing.Point(238, 581)
        DetailC_discid2TextBoxLabel.Name = "DetailC_discid2TextBoxLabel"
        DetailC_discid2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discid2TextBoxLabel.Text = "Discid2"
        '
        'DetailC_discid2TextBox
        '
        Me.DetailC_discid2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid2TextBox.Location = New System.Drawing.Point(330, 578)
        Me.DetailC_discid2TextBox.Name = "DetailC_discid2TextBox"
        Me.DetailC_discid2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discid2TextBox.TabIndex = 131
        '
        'DetailC_discid1TextBoxLabel
        '
        DetailC_discid1TextBoxLabel.AutoSize = True
        DetailC_discid1TextBoxLabel.Location = New System.Drawing.Point(470, 581)
        DetailC_discid1TextBoxLabel.Name = "DetailC_discid1TextBoxLabel"
        DetailC_discid1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discid1TextBoxLabel.Text = "Discid1"
        '
        'DetailC_discid1TextBox
        '
        Me.DetailC_discid1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid1TextBox.Location = New System.Drawing.Point(562, 578)
        Me.DetailC_discid1TextBox.Name = "DetailC_discid1TextBox"
        Me.DetailC_discid1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discid1TextBox.TabIndex = 132
        '
        'DetailC_sortlockCheckBox
        '
        Me.DetailC_sortlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_sortlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sortlockCheckBox.Location = New System.Drawing.Point(702, 578)
        Me.DetailC_sortlockCheckBox.Name = "DetailC_sortlockCheckBox"
        Me.DetailC_sortlockCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_sortlockCheckBox.TabIndex = 133
        Me.DetailC_sortlockCheckBox.Text = "Sortlock"
        Me.DetailC_sortlockCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_altqtyTextBoxLabel
        '
        DetailC_altqtyTextBoxLabel.AutoSize = True
        DetailC_altqtyTextBoxLabel.Location = New System.Drawing.Point(6, 607)
        DetailC_altqtyTextBoxLabel.Name = "DetailC_altqtyTextBoxLabel"
        DetailC_altqtyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_altqtyTextBoxLabel.Text = "Area"
        '
        'DetailC_altqtyTextBox
        '
        Me.DetailC_altqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altqty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_altqtyTextBox.Location = New System.Drawing.Point(98, 604)
        Me.DetailC_altqtyTextBox.Name = "DetailC_altqtyTextBox"
        Me.DetailC_altqtyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_altqtyTextBox.TabIndex = 134
        '
        'DetailC_doneCheckBox
        '
        Me.DetailC_doneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_done", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_doneCheckBox.Location = New System.Drawing.Point(238, 604)
        Me.DetailC_doneCheckBox.Name = "DetailC_doneCheckBox"
        Me.DetailC_doneCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_doneCheckBox.TabIndex = 135
        Me.DetailC_doneCheckBox.Text = "Done"
        Me.DetailC_doneCheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_itemkeyTextBoxLabel
        '
        DetailC_itemkeyTextBoxLabel.AutoSize = True
        DetailC_itemkeyTextBoxLabel.Location = New System.Drawing.Point(470, 607)
        DetailC_itemkeyTextBoxLabel.Name = "DetailC_itemkeyTextBoxLabel"
        DetailC_itemkeyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_itemkeyTextBoxLabel.Text = "Itemkey"
        '
        'DetailC_itemkeyTextBox
        '
        Me.DetailC_itemkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_itemkeyTextBox.Location = New System.Drawing.Point(562, 604)
        Me.DetailC_itemkeyTextBox.Name = "DetailC_itemkeyTextBox"
        Me.DetailC_itemkeyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_itemkeyTextBox.TabIndex = 136
        '
        'DetailC_sortkeyTextBoxLabel
        '
        DetailC_sortkeyTextBoxLabel.AutoSize = True
        DetailC_sortkeyTextBoxLabel.Location = New System.Drawing.Point(702, 607)
        DetailC_sortkeyTextBoxLabel.Name = "DetailC_sortkeyTextBoxLabel"
        DetailC_sortkeyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_sortkeyTextBoxLabel.Text = "Sortkey"
        '
        'DetailC_sortkeyTextBox
        '
        Me.DetailC_sortkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sortkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sortkeyTextBox.Location = New System.Drawing.Point(794, 604)
        Me.DetailC_sortkeyTextBox.Name = "DetailC_sortkeyTextBox"
        Me.DetailC_sortkeyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_sortkeyTextBox.TabIndex = 137
        '
        'DetailC_addonTextBoxLabel
        '
        DetailC_addonTextBoxLabel.AutoSize = True
        DetailC_addonTextBoxLabel.Location = New System.Drawing.Point(6, 633)
        DetailC_addonTextBoxLabel.Name = "DetailC_addonTextBoxLabel"
        DetailC_addonTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_addonTextBoxLabel.Text = "Addon"
        '
        'DetailC_addonTextBox
        '
        Me.DetailC_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_addon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_addonTextBox.Location = New System.Drawing.Point(98, 630)
        Me.DetailC_addonTextBox.Name = "DetailC_addonTextBox"
        Me.DetailC_addonTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_addonTextBox.TabIndex = 138
        '
        'DetailC_locationTextBoxLabel
        '
        DetailC_locationTextBoxLabel.AutoSize = True
        DetailC_locationTextBoxLabel.Location = New System.Drawing.Point(238, 633)
        DetailC_locationTextBoxLabel.Name = "DetailC_locationTextBoxLabel"
        DetailC_locationTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_locationTextBoxLabel.Text = "Location"
        '
        'DetailC_locationTextBox
        '
        Me.DetailC_locationTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DetailC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_locationTextBox.Location = New System.Drawing.Point(330, 630)
        Me.DetailC_locationTextBox.Name = "DetailC_locationTextBox"
        Me.DetailC_locationTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_locationTextBox.TabIndex = 139
        '
        'm_Available2TextBoxLabel
        '
        m_Available2TextBoxLabel.AutoSize = True
        m_Available2TextBoxLabel.Location = New System.Drawing.Point(470, 633)
        m_Available2TextBoxLabel.Name = "m_Available2TextBoxLabel"
        m_Available2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        m_Available2TextBoxLabel.Text = "Available2"
        '
        'm_Available2TextBox
        '
        Me.m_Available2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_Available2TextBox.Location = New System.Drawing.Point(562, 630)
        Me.m_Available2TextBox.Name = "m_Available2TextBox"
        Me.m_Available2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.m_Available2TextBox.TabIndex = 140
        '
        'DetailC_discamtTextBoxLabel
        '
        DetailC_discamtTextBoxLabel.AutoSize = True
        DetailC_discamtTextBoxLabel.Location = New System.Drawing.Point(702, 633)
        DetailC_discamtTextBoxLabel.Name = "DetailC_discamtTextBoxLabel"
        DetailC_discamtTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discamtTextBoxLabel.Text = "Discount"
        '
        'DetailC_discamtTextBox
        '
        Me.DetailC_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discamtTextBox.Location = New System.Drawing.Point(794, 630)
        Me.DetailC_discamtTextBox.Name = "DetailC_discamtTextBox"
        Me.DetailC_discamtTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discamtTextBox.TabIndex = 141
        '
        'CmdItemUnit5
        '
        Me.CmdItemUnit5.Location = New System.Drawing.Point(6, 656)
        Me.CmdItemUnit5.Name = "CmdItemUnit5"
        Me.CmdItemUnit5.Size = New System.Drawing.Size(224, 22)
        Me.CmdItemUnit5.TabIndex = 142
        Me.CmdItemUnit5.Text = "Item Unit5"
        Me.CmdItemUnit5.UseVisualStyleBackColor = True
        '
        'CmdItemUnit4
        '
        Me.CmdItemUnit4.Location = New System.Drawing.Point(238, 656)
        Me.CmdItemUnit4.Name = "CmdItemUnit4"
        Me.CmdItemUnit4.Size = New System.Drawing.Size(224, 22)
        Me.CmdItemUnit4.TabIndex = 143
        Me.CmdItemUnit4.Text = "Item Unit4"
        Me.CmdItemUnit4.UseVisualStyleBackColor = True
        '
        'CmdItemUnit3
        '
        Me.CmdItemUnit3.Location = New System.Drawing.Point(470, 656)
        Me.CmdItemUnit3.Name = "CmdItemUnit3"
        Me.CmdItemUnit3.Size = New System.Drawing.Size(224, 22)
        Me.CmdItemUnit3.TabIndex = 144
        Me.CmdItemUnit3.Text = "Item Unit3"
        Me.CmdItemUnit3.UseVisualStyleBackColor = True
        '
        'CmdItemUnit2
        '
        Me.CmdItemUnit2.Location = New System.Drawing.Point(702, 656)
        Me.CmdItemUnit2.Name = "CmdItemUnit2"
        Me.CmdItemUnit2.Size = New System.Drawing.Size(224, 22)
        Me.CmdItemUnit2.TabIndex = 145
        Me.CmdItemUnit2.Text = "Item Unit2"
        Me.CmdItemUnit2.UseVisualStyleBackColor = True
        '
        'CmdItemUnit1
        '
        Me.CmdItemUnit1.Location = New System.Drawing.Point(6, 682)
        Me.CmdItemUnit1.Name = "CmdItemUnit1"
        Me.CmdItemUnit1.Size = New System.Drawing.Size(224, 22)
        Me.CmdItemUnit1.TabIndex = 146
        Me.CmdItemUnit1.Text = "Item Unit1"
        Me.CmdItemUnit1.UseVisualStyleBackColor = True
        '
        'DetailC_altidTextBoxLabel
        '
        DetailC_altidTextBoxLabel.AutoSize = True
        DetailC_altidTextBoxLabel.Location = New System.Drawing.Point(238, 685)
        DetailC_altidTextBoxLabel.Name = "DetailC_altidTextBoxLabel"
        DetailC_altidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_altidTextBoxLabel.Text = "Altid"
        '
        'DetailC_altidTextBox
        '
        Me.DetailC_altidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_altidTextBox.Location = New System.Drawing.Point(330, 682)
        Me.DetailC_altidTextBox.Name = "DetailC_altidTextBox"
        Me.DetailC_altidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_altidTextBox.TabIndex = 147
        '
        'DetailC_aloc3TextBoxLabel
        '
        DetailC_aloc3TextBoxLabel.AutoSize = True
        DetailC_aloc3TextBoxLabel.Location = New System.Drawing.Point(470, 685)
        DetailC_aloc3TextBoxLabel.Name = "DetailC_aloc3TextBoxLabel"
        DetailC_aloc3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_aloc3TextBoxLabel.Text = "Aloc3"
        '
        'DetailC_aloc3TextBox
        '
        Me.DetailC_aloc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_aloc3TextBox.Location = New System.Drawing.Point(562, 682)
        Me.DetailC_aloc3TextBox.Name = "DetailC_aloc3TextBox"
        Me.DetailC_aloc3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_aloc3TextBox.TabIndex = 148
        '
        'DetailC_discid6TextBoxLabel
        '
        DetailC_discid6TextBoxLabel.AutoSize = True
        DetailC_discid6TextBoxLabel.Location = New System.Drawing.Point(702, 685)
        DetailC_discid6TextBoxLabel.Name = "DetailC_discid6TextBoxLabel"
        DetailC_discid6TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_discid6TextBoxLabel.Text = "Discid6"
        '
        'DetailC_discid6TextBox
        '
        Me.DetailC_discid6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid6TextBox.Location = New System.Drawing.Point(794, 682)
        Me.DetailC_discid6TextBox.Name = "DetailC_discid6TextBox"
        Me.DetailC_discid6TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_discid6TextBox.TabIndex = 149
        '
        'DetailC_discid5CheckBox
        '
        Me.DetailC_discid5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_discid5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid5CheckBox.Location = New System.Drawing.Point(6, 708)
        Me.DetailC_discid5CheckBox.Name = "DetailC_discid5CheckBox"
        Me.DetailC_discid5CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_discid5CheckBox.TabIndex = 150
        Me.DetailC_discid5CheckBox.Text = "Posted"
        Me.DetailC_discid5CheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_dteshipTextBoxLabel
        '
        DetailC_dteshipTextBoxLabel.AutoSize = True
        DetailC_dteshipTextBoxLabel.Location = New System.Drawing.Point(238, 711)
        DetailC_dteshipTextBoxLabel.Name = "DetailC_dteshipTextBoxLabel"
        DetailC_dteshipTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_dteshipTextBoxLabel.Text = "Ship Date"
        '
        'DetailC_dteshipTextBox
        '
        Me.DetailC_dteshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dteship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_dteshipTextBox.Location = New System.Drawing.Point(330, 708)
        Me.DetailC_dteshipTextBox.Name = "DetailC_dteshipTextBox"
        Me.DetailC_dteshipTextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_dteshipTextBox.TabIndex = 151
        '
        'DetailC_spare2CheckBox
        '
        Me.DetailC_spare2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_spare2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare2CheckBox.Location = New System.Drawing.Point(470, 708)
        Me.DetailC_spare2CheckBox.Name = "DetailC_spare2CheckBox"
        Me.DetailC_spare2CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_spare2CheckBox.TabIndex = 152
        Me.DetailC_spare2CheckBox.Text = "Spare2"
        Me.DetailC_spare2CheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_spare1TextBoxLabel
        '
        DetailC_spare1TextBoxLabel.AutoSize = True
        DetailC_spare1TextBoxLabel.Location = New System.Drawing.Point(702, 711)
        DetailC_spare1TextBoxLabel.Name = "DetailC_spare1TextBoxLabel"
        DetailC_spare1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_spare1TextBoxLabel.Text = "Spare1"
        '
        'DetailC_spare1TextBox
        '
        Me.DetailC_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare1TextBox.Location = New System.Drawing.Point(794, 708)
        Me.DetailC_spare1TextBox.Name = "DetailC_spare1TextBox"
        Me.DetailC_spare1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_spare1TextBox.TabIndex = 153
        '
        'DetailC_done2CheckBox
        '
        Me.DetailC_done2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_done2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_done2CheckBox.Location = New System.Drawing.Point(6, 734)
        Me.DetailC_done2CheckBox.Name = "DetailC_done2CheckBox"
        Me.DetailC_done2CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.DetailC_done2CheckBox.TabIndex = 154
        Me.DetailC_done2CheckBox.Text = "Done2"
        Me.DetailC_done2CheckBox.UseVisualStyleBackColor = True
        '
        'DetailC_spare4TextBoxLabel
        '
        DetailC_spare4TextBoxLabel.AutoSize = True
        DetailC_spare4TextBoxLabel.Location = New System.Drawing.Point(238, 737)
        DetailC_spare4TextBoxLabel.Name = "DetailC_spare4TextBoxLabel"
        DetailC_spare4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_spare4TextBoxLabel.Text = "Spare4"
        '
        'DetailC_spare4TextBox
        '
        Me.DetailC_spare4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare4TextBox.Location = New System.Drawing.Point(330, 734)
        Me.DetailC_spare4TextBox.Name = "DetailC_spare4TextBox"
        Me.DetailC_spare4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_spare4TextBox.TabIndex = 155
        '
        'DetailC_spare3TextBoxLabel
        '
        DetailC_spare3TextBoxLabel.AutoSize = True
        DetailC_spare3TextBoxLabel.Location = New System.Drawing.Point(470, 737)
        DetailC_spare3TextBoxLabel.Name = "DetailC_spare3TextBoxLabel"
        DetailC_spare3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_spare3TextBoxLabel.Text = "Spare3"
        '
        'DetailC_spare3TextBox
        '
        Me.DetailC_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare3TextBox.Location = New System.Drawing.Point(562, 734)
        Me.DetailC_spare3TextBox.Name = "DetailC_spare3TextBox"
        Me.DetailC_spare3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_spare3TextBox.TabIndex = 156
        '
        'DetailC_right1TextBoxLabel
        '
        DetailC_right1TextBoxLabel.AutoSize = True
        DetailC_right1TextBoxLabel.Location = New System.Drawing.Point(702, 737)
        DetailC_right1TextBoxLabel.Name = "DetailC_right1TextBoxLabel"
        DetailC_right1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_right1TextBoxLabel.Text = "Right1"
        '
        'DetailC_right1TextBox
        '
        Me.DetailC_right1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_right1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_right1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_right1TextBox.Location = New System.Drawing.Point(794, 734)
        Me.DetailC_right1TextBox.Name = "DetailC_right1TextBox"
        Me.DetailC_right1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_right1TextBox.TabIndex = 157
        '
        'DetailC_left3TextBoxLabel
        '
        DetailC_left3TextBoxLabel.AutoSize = True
        DetailC_left3TextBoxLabel.Location = New System.Drawing.Point(6, 763)
        DetailC_left3TextBoxLabel.Name = "DetailC_left3TextBoxLabel"
        DetailC_left3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_left3TextBoxLabel.Text = "Left3"
        '
        'DetailC_left3TextBox
        '
        Me.DetailC_left3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_left3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_left3TextBox.Location = New System.Drawing.Point(98, 760)
        Me.DetailC_left3TextBox.Name = "DetailC_left3TextBox"
        Me.DetailC_left3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_left3TextBox.TabIndex = 158
        '
        'DetailC_left2TextBoxLabel
        '
        DetailC_left2TextBoxLabel.AutoSize = True
        DetailC_left2TextBoxLabel.Location = New System.Drawing.Point(238, 763)
        DetailC_left2TextBoxLabel.Name = "DetailC_left2TextBoxLabel"
        DetailC_left2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_left2TextBoxLabel.Text = "Left2"
        '
        'DetailC_left2TextBox
        '
        Me.DetailC_left2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_left2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_left2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_left2TextBox.Location = New System.Drawing.Point(330, 760)
        Me.DetailC_left2TextBox.Name = "DetailC_left2TextBox"
        Me.DetailC_left2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_left2TextBox.TabIndex = 159
        '
        'DetailC_left1TextBoxLabel
        '
        DetailC_left1TextBoxLabel.AutoSize = True
        DetailC_left1TextBoxLabel.Location = New System.Drawing.Point(470, 763)
        DetailC_left1TextBoxLabel.Name = "DetailC_left1TextBoxLabel"
        DetailC_left1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_left1TextBoxLabel.Text = "Left1"
        '
        'DetailC_left1TextBox
        '
        Me.DetailC_left1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_left1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_left1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_left1TextBox.Location = New System.Drawing.Point(562, 760)
        Me.DetailC_left1TextBox.Name = "DetailC_left1TextBox"
        Me.DetailC_left1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_left1TextBox.TabIndex = 160
        '
        'DetailC_right3TextBoxLabel
        '
        DetailC_right3TextBoxLabel.AutoSize = True
        DetailC_right3TextBoxLabel.Location = New System.Drawing.Point(702, 763)
        DetailC_right3TextBoxLabel.Name = "DetailC_right3TextBoxLabel"
        DetailC_right3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_right3TextBoxLabel.Text = "Right3"
        '
        'DetailC_right3TextBox
        '
        Me.DetailC_right3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_right3TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_right3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_right3TextBox.Location = New System.Drawing.Point(794, 760)
        Me.DetailC_right3TextBox.Name = "DetailC_right3TextBox"
        Me.DetailC_right3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_right3TextBox.TabIndex = 161
        '
        'DetailC_right2TextBoxLabel
        '
        DetailC_right2TextBoxLabel.AutoSize = True
        DetailC_right2TextBoxLabel.Location = New System.Drawing.Point(6, 789)
        DetailC_right2TextBoxLabel.Name = "DetailC_right2TextBoxLabel"
        DetailC_right2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        DetailC_right2TextBoxLabel.Text = "Right2"
        '
        'DetailC_right2TextBox
        '
        Me.DetailC_right2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DetailC_right2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DetailC_right2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.DetailC_right2TextBox.Location = New System.Drawing.Point(98, 786)
        Me.DetailC_right2TextBox.Name = "DetailC_right2TextBox"
        Me.DetailC_right2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.DetailC_right2TextBox.TabIndex = 162
        '
        'm_CutLeft3Label
        '
        m_CutLeft3Label.AutoSize = True
        m_CutLeft3Label.Location = New System.Drawing.Point(238, 789)
        m_CutLeft3Label.Name = "m_CutLeft3Label"
        m_CutLeft3Label.Size = New System.Drawing.Size(88, 13)
        m_CutLeft3Label.Text = "Cut Left3"
        '
        'm_CutLeft3
        '
        Me.m_CutLeft3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutLeft3.Location = New System.Drawing.Point(330, 786)
        Me.m_CutLeft3.Name = "m_CutLeft3"
        Me.m_CutLeft3.Size = New System.Drawing.Size(132, 20)
        Me.m_CutLeft3.TabIndex = 163
        '
        'm_CutLeft2Label
        '
        m_CutLeft2Label.AutoSize = True
        m_CutLeft2Label.Location = New System.Drawing.Point(470, 789)
        m_CutLeft2Label.Name = "m_CutLeft2Label"
        m_CutLeft2Label.Size = New System.Drawing.Size(88, 13)
        m_CutLeft2Label.Text = "Cut Left2"
        '
        'm_CutLeft2
        '
        Me.m_CutLeft2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutLeft2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutLeft2.Location = New System.Drawing.Point(562, 786)
        Me.m_CutLeft2.Name = "m_CutLeft2"
        Me.m_CutLeft2.Size = New System.Drawing.Size(132, 20)
        Me.m_CutLeft2.TabIndex = 164
        '
        'm_CutLeft1Label
        '
        m_CutLeft1Label.AutoSize = True
        m_CutLeft1Label.Location = New System.Drawing.Point(702, 789)
        m_CutLeft1Label.Name = "m_CutLeft1Label"
        m_CutLeft1Label.Size = New System.Drawing.Size(88, 13)
        m_CutLeft1Label.Text = "Cut Left1"
        '
        'm_CutLeft1
        '
        Me.m_CutLeft1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutLeft1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutLeft1.Location = New System.Drawing.Point(794, 786)
        Me.m_CutLeft1.Name = "m_CutLeft1"
        Me.m_CutLeft1.Size = New System.Drawing.Size(132, 20)
        Me.m_CutLeft1.TabIndex = 165
        '
        'm_CutTop3Label
        '
        m_CutTop3Label.AutoSize = True
        m_CutTop3Label.Location = New System.Drawing.Point(6, 815)
        m_CutTop3Label.Name = "m_CutTop3Label"
        m_CutTop3Label.Size = New System.Drawing.Size(88, 13)
        m_CutTop3Label.Text = "Cut Top3"
        '
        'm_CutTop3
        '
        Me.m_CutTop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutTop3.Location = New System.Drawing.Point(98, 812)
        Me.m_CutTop3.Name = "m_CutTop3"
        Me.m_CutTop3.Size = New System.Drawing.Size(132, 20)
        Me.m_CutTop3.TabIndex = 166
        '
        'm_CutTop2Label
        '
        m_CutTop2Label.AutoSize = True
        m_CutTop2Label.Location = New System.Drawing.Point(238, 815)
        m_CutTop2Label.Name = "m_CutTop2Label"
        m_CutTop2Label.Size = New System.Drawing.Size(88, 13)
        m_CutTop2Label.Text = "Cut Top2"
        '
        'm_CutTop2
        '
        Me.m_CutTop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutTop2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutTop2.Location = New System.Drawing.Point(330, 812)
        Me.m_CutTop2.Name = "m_CutTop2"
        Me.m_CutTop2.Size = New System.Drawing.Size(132, 20)
        Me.m_CutTop2.TabIndex = 167
        '
        'm_CutTop1Label
        '
        m_CutTop1Label.AutoSize = True
        m_CutTop1Label.Location = New System.Drawing.Point(470, 815)
        m_CutTop1Label.Name = "m_CutTop1Label"
        m_CutTop1Label.Size = New System.Drawing.Size(88, 13)
        m_CutTop1Label.Text = "Cut Top1"
        '
        'm_CutTop1
        '
        Me.m_CutTop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutTop1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutTop1.Location = New System.Drawing.Point(562, 812)
        Me.m_CutTop1.Name = "m_CutTop1"
        Me.m_CutTop1.Size = New System.Drawing.Size(132, 20)
        Me.m_CutTop1.TabIndex = 168
        '
        'm_CutRight3Label
        '
        m_CutRight3Label.AutoSize = True
        m_CutRight3Label.Location = New System.Drawing.Point(702, 815)
        m_CutRight3Label.Name = "m_CutRight3Label"
        m_CutRight3Label.Size = New System.Drawing.Size(88, 13)
        m_CutRight3Label.Text = "Cut Right3"
        '
        'm_CutRight3
        '
        Me.m_CutRight3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutRight3.Location = New System.Drawing.Point(794, 812)
        Me.m_CutRight3.Name = "m_CutRight3"
        Me.m_CutRight3.Size = New System.Drawing.Size(132, 20)
        Me.m_CutRight3.TabIndex = 169
        '
        'm_CutRight2Label
        '
        m_CutRight2Label.AutoSize = True
        m_CutRight2Label.Location = New System.Drawing.Point(6, 841)
        m_CutRight2Label.Name = "m_CutRight2Label"
        m_CutRight2Label.Size = New System.Drawing.Size(88, 13)
        m_CutRight2Label.Text = "Cut Right2"
        '
        'm_CutRight2
        '
        Me.m_CutRight2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutRight2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutRight2.Location = New System.Drawing.Point(98, 838)
        Me.m_CutRight2.Name = "m_CutRight2"
        Me.m_CutRight2.Size = New System.Drawing.Size(132, 20)
        Me.m_CutRight2.TabIndex = 170
        '
        'm_CutRight1Label
        '
        m_CutRight1Label.AutoSize = True
        m_CutRight1Label.Location = New System.Drawing.Point(238, 841)
        m_CutRight1Label.Name = "m_CutRight1Label"
        m_CutRight1Label.Size = New System.Drawing.Size(88, 13)
        m_CutRight1Label.Text = "Cut Right1"
        '
        'm_CutRight1
        '
        Me.m_CutRight1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutRight1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutRight1.Location = New System.Drawing.Point(330, 838)
        Me.m_CutRight1.Name = "m_CutRight1"
        Me.m_CutRight1.Size = New System.Drawing.Size(132, 20)
        Me.m_CutRight1.TabIndex = 171
        '
        'm_CutBot3Label
        '
        m_CutBot3Label.AutoSize = True
        m_CutBot3Label.Location = New System.Drawing.Point(470, 841)
        m_CutBot3Label.Name = "m_CutBot3Label"
        m_CutBot3Label.Size = New System.Drawing.Size(88, 13)
        m_CutBot3Label.Text = "Cut Bot3"
        '
        'm_CutBot3
        '
        Me.m_CutBot3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutBot3.Location = New System.Drawing.Point(562, 838)
        Me.m_CutBot3.Name = "m_CutBot3"
        Me.m_CutBot3.Size = New System.Drawing.Size(132, 20)
        Me.m_CutBot3.TabIndex = 172
        '
        'm_CutBot2Label
        '
        m_CutBot2Label.AutoSize = True
        m_CutBot2Label.Location = New System.Drawing.Point(702, 841)
        m_CutBot2Label.Name = "m_CutBot2Label"
        m_CutBot2Label.Size = New System.Drawing.Size(88, 13)
        m_CutBot2Label.Text = "Cut Bot2"
        '
        'm_CutBot2
        '
        Me.m_CutBot2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutBot2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutBot2.Location = New System.Drawing.Point(794, 838)
        Me.m_CutBot2.Name = "m_CutBot2"
        Me.m_CutBot2.Size = New System.Drawing.Size(132, 20)
        Me.m_CutBot2.TabIndex = 173
        '
        'm_CutBot1Label
        '
        m_CutBot1Label.AutoSize = True
        m_CutBot1Label.Location = New System.Drawing.Point(6, 867)
        m_CutBot1Label.Name = "m_CutBot1Label"
        m_CutBot1Label.Size = New System.Drawing.Size(88, 13)
        m_CutBot1Label.Text = "Cut Bot1"
        '
        'm_CutBot1
        '
        Me.m_CutBot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_CutBot1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CutBot1.Location = New System.Drawing.Point(98, 864)
        Me.m_CutBot1.Name = "m_CutBot1"
        Me.m_CutBot1.Size = New System.Drawing.Size(132, 20)
        Me.m_CutBot1.TabIndex = 174
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(6, 896)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Size = New System.Drawing.Size(60, 40)
        Me.ShapeContainer4.TabIndex = 175
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape3})
        Me.ShapeContainer4.TabStop = False
        '
        'CashC_cashidTextBoxLabel
        '
        CashC_cashidTextBoxLabel.AutoSize = True
        CashC_cashidTextBoxLabel.Location = New System.Drawing.Point(6, 9)
        CashC_cashidTextBoxLabel.Name = "CashC_cashidTextBoxLabel"
        CashC_cashidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_cashidTextBoxLabel.Text = "Cash ID"
        '
        'CashC_cashidTextBox
        '
        Me.CashC_cashidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cashid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_cashidTextBox.Location = New System.Drawing.Point(98, 6)
        Me.CashC_cashidTextBox.Name = "CashC_cashidTextBox"
        Me.CashC_cashidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_cashidTextBox.TabIndex = 176
        '
        'CashC_warehouseTextBoxLabel
        '
        CashC_warehouseTextBoxLabel.AutoSize = True
        CashC_warehouseTextBoxLabel.Location = New System.Drawing.Point(238, 9)
        CashC_warehouseTextBoxLabel.Name = "CashC_warehouseTextBoxLabel"
        CashC_warehouseTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_warehouseTextBoxLabel.Text = "Whse"
        '
        'CashC_warehouseTextBox
        '
        Me.CashC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_warehouseTextBox.Location = New System.Drawing.Point(330, 6)
        Me.CashC_warehouseTextBox.Name = "CashC_warehouseTextBox"
        Me.CashC_warehouseTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_warehouseTextBox.TabIndex = 177
        '
        'CashC_refnoTextBoxLabel
        '
        CashC_refnoTextBoxLabel.AutoSize = True
        CashC_refnoTextBoxLabel.Location = New System.Drawing.Point(470, 9)
        CashC_refnoTextBoxLabel.Name = "CashC_refnoTextBoxLabel"
        CashC_refnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_refnoTextBoxLabel.Text = "Ref No"
        '
        'CashC_refnoTextBox
        '
        Me.CashC_refnoTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CashC_refnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_refno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_refnoTextBox.Location = New System.Drawing.Point(562, 6)
        Me.CashC_refnoTextBox.Name = "CashC_refnoTextBox"
        Me.CashC_refnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_refnoTextBox.TabIndex = 178
        '
        'CashC_companyTextBoxLabel
        '
        CashC_companyTextBoxLabel.AutoSize = True
        CashC_companyTextBoxLabel.Location = New System.Drawing.Point(702, 9)
        CashC_companyTextBoxLabel.Name = "CashC_companyTextBoxLabel"
        CashC_companyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_companyTextBoxLabel.Text = "Company"
        '
        'CashC_companyTextBox
        '
        Me.CashC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_companyTextBox.Location = New System.Drawing.Point(794, 6)
        Me.CashC_companyTextBox.Name = "CashC_companyTextBox"
        Me.CashC_companyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_companyTextBox.TabIndex = 179
        '
        'CashC_custnoTextBoxLabel
        '
        CashC_custnoTextBoxLabel.AutoSize = True
        CashC_custnoTextBoxLabel.Location = New System.Drawing.Point(6, 35)
        CashC_custnoTextBoxLabel.Name = "CashC_custnoTextBoxLabel"
        CashC_custnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_custnoTextBoxLabel.Text = "Cust No"
        '
        'CashC_custnoTextBox
        '
        Me.CashC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_custnoTextBox.Location = New System.Drawing.Point(98, 32)
        Me.CashC_custnoTextBox.Name = "CashC_custnoTextBox"
        Me.CashC_custnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_custnoTextBox.TabIndex = 180
        '
        'CashC_dtepaidDateTimePickerLabel
        '
        CashC_dtepaidDateTimePickerLabel.AutoSize = True
        CashC_dtepaidDateTimePickerLabel.Location = New System.Drawing.Point(238, 35)
        CashC_dtepaidDateTimePickerLabel.Name = "CashC_dtepaidDateTimePickerLabel"
        CashC_dtepaidDateTimePickerLabel.Size = New System.Drawing.Size(88, 13)
        CashC_dtepaidDateTimePickerLabel.Text = "Date Paid"
        '
        'CashC_dtepaidDateTimePicker
        '
        Me.CashC_dtepaidDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CashC_dtepaidDateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
        Me.CashC_dtepaidDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PaymentBindingSource, "c_dtepaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_dtepaidDateTimePicker.Location = New System.Drawing.Point(330, 32)
        Me.CashC_dtepaidDateTimePicker.Name = "CashC_dtepaidDateTimePicker"
        Me.CashC_dtepaidDateTimePicker.Size = New System.Drawing.Size(132, 20)
        Me.CashC_dtepaidDateTimePicker.TabIndex = 181
        '
        'CashC_amtpaidTextBoxLabel
        '
        CashC_amtpaidTextBoxLabel.AutoSize = True
        CashC_amtpaidTextBoxLabel.Location = New System.Drawing.Point(470, 35)
        CashC_amtpaidTextBoxLabel.Name = "CashC_amtpaidTextBoxLabel"
        CashC_amtpaidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_amtpaidTextBoxLabel.Text = "Amount Paid"
        '
        'CashC_amtpaidTextBox
        '
        Me.CashC_amtpaidTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CashC_amtpaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_amtpaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.CashC_amtpaidTextBox.Location = New System.Drawing.Point(562, 32)
        Me.CashC_amtpaidTextBox.Name = "CashC_amtpaidTextBox"
        Me.CashC_amtpaidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_amtpaidTextBox.TabIndex = 182
        '
        'CashC_openbalTextBoxLabel
        '
        CashC_openbalTextBoxLabel.AutoSize = True
        CashC_openbalTextBoxLabel.Location = New System.Drawing.Point(702, 35)
        CashC_openbalTextBoxLabel.Name = "CashC_openbalTextBoxLabel"
        CashC_openbalTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_openbalTextBoxLabel.Text = "Openbal"
        '
        'CashC_openbalTextBox
        '
        Me.CashC_openbalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CashC_openbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_openbal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.CashC_openbalTextBox.Location = New System.Drawing.Point(794, 32)
        Me.CashC_openbalTextBox.Name = "CashC_openbalTextBox"
        Me.CashC_openbalTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_openbalTextBox.TabIndex = 183
        '
        'CashC_typeComboBoxLabel
        '
        CashC_typeComboBoxLabel.AutoSize = True
        CashC_typeComboBoxLabel.Location = New System.Drawing.Point(6, 61)
        CashC_typeComboBoxLabel.Name = "CashC_typeComboBoxLabel"
        CashC_typeComboBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_typeComboBoxLabel.Text = "Type"
        '
        'CashC_typeComboBox
        '
        Me.CashC_typeComboBox.DataSource = Me.PaymentTypeOptions
        Me.CashC_typeComboBox.DisplayMember = "c_selname"
        Me.CashC_typeComboBox.ValueMember = "c_selname"
        Me.CashC_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_typeComboBox.Location = New System.Drawing.Point(98, 58)
        Me.CashC_typeComboBox.Name = "CashC_typeComboBox"
        Me.CashC_typeComboBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_typeComboBox.TabIndex = 184
        '
        'CashC_noteTextBoxLabel
        '
        CashC_noteTextBoxLabel.AutoSize = True
        CashC_noteTextBoxLabel.Location = New System.Drawing.Point(238, 61)
        CashC_noteTextBoxLabel.Name = "CashC_noteTextBoxLabel"
        CashC_noteTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_noteTextBoxLabel.Text = "Note"
        '
        'CashC_noteTextBox
        '
        Me.CashC_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_note", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_noteTextBox.Location = New System.Drawing.Point(330, 58)
        Me.CashC_noteTextBox.Name = "CashC_noteTextBox"
        Me.CashC_noteTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_noteTextBox.TabIndex = 185
        '
        'CashC_useridTextBoxLabel
        '
        CashC_useridTextBoxLabel.AutoSize = True
        CashC_useridTextBoxLabel.Location = New System.Drawing.Point(470, 61)
        CashC_useridTextBoxLabel.Name = "CashC_useridTextBoxLabel"
        CashC_useridTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_useridTextBoxLabel.Text = "Userid"
        '
        'CashC_useridTextBox
        '
        Me.CashC_useridTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_userid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_useridTextBox.Location = New System.Drawing.Point(562, 58)
        Me.CashC_useridTextBox.Name = "CashC_useridTextBox"
        Me.CashC_useridTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_useridTextBox.TabIndex = 186
        '
        'CashC_arcodeTextBoxLabel
        '
        CashC_arcodeTextBoxLabel.AutoSize = True
        CashC_arcodeTextBoxLabel.Location = New System.Drawing.Point(702, 61)
        CashC_arcodeTextBoxLabel.Name = "CashC_arcodeTextBoxLabel"
        CashC_arcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_arcodeTextBoxLabel.Text = "Arcode"
        '
        'CashC_arcodeTextBox
        '
        Me.CashC_arcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_arcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_arcodeTextBox.Location = New System.Drawing.Point(794, 58)
        Me.CashC_arcodeTextBox.Name = "CashC_arcodeTextBox"
        Me.CashC_arcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_arcodeTextBox.TabIndex = 187
        '
        'CashC_batchTextBoxLabel
        '
        CashC_batchTextBoxLabel.AutoSize = True
        CashC_batchTextBoxLabel.Location = New System.Drawing.Point(6, 87)
        CashC_batchTextBoxLabel.Name = "CashC_batchTextBoxLabel"
        CashC_batchTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_batchTextBoxLabel.Text = "Batch"
        '
        'CashC_batchTextBox
        '
        Me.CashC_batchTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CashC_batchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_batch", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_batchTextBox.Location = New System.Drawing.Point(98, 84)
        Me.CashC_batchTextBox.Name = "CashC_batchTextBox"
        Me.CashC_batchTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_batchTextBox.TabIndex = 188
        '
        'CashC_cardvcodeTextBoxLabel
        '
        CashC_cardvcodeTextBoxLabel.AutoSize = True
        CashC_cardvcodeTextBoxLabel.Location = New System.Drawing.Point(238, 87)
        CashC_cardvcodeTextBoxLabel.Name = "CashC_cardvcodeTextBoxLabel"
        CashC_cardvcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_cardvcodeTextBoxLabel.Text = "Cardvcode"
        '
        'CashC_cardvcodeTextBox
        '
        Me.CashC_cardvcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardvcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_cardvcodeTextBox.Location = New System.Drawing.Point(330, 84)
        Me.CashC_cardvcodeTextBox.Name = "CashC_cardvcodeTextBox"
        Me.CashC_cardvcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_cardvcodeTextBox.TabIndex = 189
        '
        'CashC_cardnumberTextBoxLabel
        '
        CashC_cardnumberTextBoxLabel.AutoSize = True
        CashC_cardnumberTextBoxLabel.Location = New System.Drawing.Point(470, 87)
        CashC_cardnumberTextBoxLabel.Name = "CashC_cardnumberTextBoxLabel"
        CashC_cardnumberTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_cardnumberTextBoxLabel.Text = "Cardnumber"
        '
        'CashC_cardnumberTextBox
        '
        Me.CashC_cardnumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardnumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_cardnumberTextBox.Location = New System.Drawing.Point(562, 84)
        Me.CashC_cardnumberTextBox.Name = "CashC_cardnumberTextBox"
        Me.CashC_cardnumberTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_cardnumberTextBox.TabIndex = 190
        '
        'CashC_cardnameTextBoxLabel
        '
        CashC_cardnameTextBoxLabel.AutoSize = True
        CashC_cardnameTextBoxLabel.Location = New System.Drawing.Point(702, 87)
        CashC_cardnameTextBoxLabel.Name = "CashC_cardnameTextBoxLabel"
        CashC_cardnameTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_cardnameTextBoxLabel.Text = "Cardname"
        '
        'CashC_cardnameTextBox
        '
        Me.CashC_cardnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_cardnameTextBox.Location = New System.Drawing.Point(794, 84)
        Me.CashC_cardnameTextBox.Name = "CashC_cardnameTextBox"
        Me.CashC_cardnameTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_cardnameTextBox.TabIndex = 191
        '
        'CashC_cardexpdteTextBoxLabel
        '
        CashC_cardexpdteTextBoxLabel.AutoSize = True
        CashC_cardexpdteTextBoxLabel.Location = New System.Drawing.Point(6, 113)
        CashC_cardexpdteTextBoxLabel.Name = "CashC_cardexpdteTextBoxLabel"
        CashC_cardexpdteTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        CashC_cardexpdteTextBoxLabel.Text = "Cardexpdte"
        '
        'CashC_cardexpdteTextBox
        '
        Me.CashC_cardexpdteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PaymentBindingSource, "c_cardexpdte", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CashC_cardexpdteTextBox.Location = New System.Drawing.Point(98, 110)
        Me.CashC_cardexpdteTextBox.Name = "CashC_cardexpdteTextBox"
        Me.CashC_cardexpdteTextBox.Size = New System.Drawing.Size(132, 20)
        Me.CashC_cardexpdteTextBox.TabIndex = 192
        '
        'CmdSchCrdCard
        '
        Me.CmdSchCrdCard.Location = New System.Drawing.Point(238, 110)
        Me.CmdSchCrdCard.Name = "CmdSchCrdCard"
        Me.CmdSchCrdCard.Size = New System.Drawing.Size(224, 22)
        Me.CmdSchCrdCard.TabIndex = 193
        Me.CmdSchCrdCard.Text = "Sch Crd Card"
        Me.CmdSchCrdCard.UseVisualStyleBackColor = True
        '
        'CashCmdCancel
        '
        Me.CashCmdCancel.Location = New System.Drawing.Point(470, 110)
        Me.CashCmdCancel.Name = "CashCmdCancel"
        Me.CashCmdCancel.Size = New System.Drawing.Size(224, 22)
        Me.CashCmdCancel.TabIndex = 194
        Me.CashCmdCancel.Text = "Cancel Payment"
        Me.CashCmdCancel.UseVisualStyleBackColor = True
        '
        'CashCmdApply
        '
        Me.CashCmdApply.Location = New System.Drawing.Point(702, 110)
        Me.CashCmdApply.Name = "CashCmdApply"
        Me.CashCmdApply.Size = New System.Drawing.Size(224, 22)
        Me.CashCmdApply.TabIndex = 195
        Me.CashCmdApply.Text = "Apply Payment"
        Me.CashCmdApply.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(6, 136)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(224, 22)
        Me.Label99.TabIndex = 196
        Me.Label99.Text = "Batch"
        '
        'CmdNewBatch
        '
        Me.CmdNewBatch.Location = New System.Drawing.Point(238, 136)
        Me.CmdNewBatch.Name = "CmdNewBatch"
        Me.CmdNewBatch.Size = New System.Drawing.Size(224, 22)
        Me.CmdNewBatch.TabIndex = 197
        Me.CmdNewBatch.Text = "New Batch"
        Me.CmdNewBatch.UseVisualStyleBackColor = True
        '
        'm_PayInvNoLabel
        '
        m_PayInvNoLabel.AutoSize = True
        m_PayInvNoLabel.Location = New System.Drawing.Point(470, 139)
        m_PayInvNoLabel.Name = "m_PayInvNoLabel"
        m_PayInvNoLabel.Size = New System.Drawing.Size(88, 13)
        m_PayInvNoLabel.Text = "Pay Inv No"
        '
        'm_PayInvNo
        '
        Me.m_PayInvNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.m_PayInvNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.m_PayInvNo.Location = New System.Drawing.Point(562, 136)
        Me.m_PayInvNo.Name = "m_PayInvNo"
        Me.m_PayInvNo.Size = New System.Drawing.Size(132, 20)
        Me.m_PayInvNo.TabIndex = 198
        '
        'm_PayTermsLabel
        '
        m_PayTermsLabel.AutoSize = True
        m_PayTermsLabel.Location = New System.Drawing.Point(702, 139)
        m_PayTermsLabel.Name = "m_PayTermsLabel"
        m_PayTermsLabel.Size = New System.Drawing.Size(88, 13)
        m_PayTermsLabel.Text = "Pay Terms"
        '
        'm_PayTerms
        '
        Me.m_PayTerms.Location = New System.Drawing.Point(794, 136)
        Me.m_PayTerms.Name = "m_PayTerms"
        Me.m_PayTerms.Size = New System.Drawing.Size(132, 20)
        Me.m_PayTerms.TabIndex = 199
        '
        'm_PayibalLabel
        '
        m_PayibalLabel.AutoSize = True
        m_PayibalLabel.Location = New System.Drawing.Point(6, 165)
        m_PayibalLabel.Name = "m_PayibalLabel"
        m_PayibalLabel.Size = New System.Drawing.Size(88, 13)
        m_PayibalLabel.Text = "Payibal"
        '
        'm_Payibal
        '
        Me.m_Payibal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_Payibal.Location = New System.Drawing.Point(98, 162)
        Me.m_Payibal.Name = "m_Payibal"
        Me.m_Payibal.Size = New System.Drawing.Size(132, 20)
        Me.m_Payibal.TabIndex = 200
        '
        'm_PayDiscBalLabel
        '
        m_PayDiscBalLabel.AutoSize = True
        m_PayDiscBalLabel.Location = New System.Drawing.Point(238, 165)
        m_PayDiscBalLabel.Name = "m_PayDiscBalLabel"
        m_PayDiscBalLabel.Size = New System.Drawing.Size(88, 13)
        m_PayDiscBalLabel.Text = "Pay Disc Bal"
        '
        'm_PayDiscBal
        '
        Me.m_PayDiscBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_PayDiscBal.Location = New System.Drawing.Point(330, 162)
        Me.m_PayDiscBal.Name = "m_PayDiscBal"
        Me.m_PayDiscBal.Size = New System.Drawing.Size(132, 20)
        Me.m_PayDiscBal.TabIndex = 201
        '
        'C_DistcashidTextBoxLabel
        '
        C_DistcashidTextBoxLabel.AutoSize = True
        C_DistcashidTextBoxLabel.Location = New System.Drawing.Point(470, 165)
        C_DistcashidTextBoxLabel.Name = "C_DistcashidTextBoxLabel"
        C_DistcashidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_DistcashidTextBoxLabel.Text = "Dist Cash ID"
        '
        'C_DistcashidTextBox
        '
        Me.C_DistcashidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_cashid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_DistcashidTextBox.Location = New System.Drawing.Point(562, 162)
        Me.C_DistcashidTextBox.Name = "C_DistcashidTextBox"
        Me.C_DistcashidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_DistcashidTextBox.TabIndex = 202
        '
        'C_DistkeyidTextBoxLabel
        '
        C_DistkeyidTextBoxLabel.AutoSize = True
        C_DistkeyidTextBoxLabel.Location = New System.Drawing.Point(702, 165)
        C_DistkeyidTextBoxLabel.Name = "C_DistkeyidTextBoxLabel"
        C_DistkeyidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_DistkeyidTextBoxLabel.Text = "Dist Key"
        '
        'C_DistkeyidTextBox
        '
        Me.C_DistkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_DistkeyidTextBox.Location = New System.Drawing.Point(794, 162)
        Me.C_DistkeyidTextBox.Name = "C_DistkeyidTextBox"
        Me.C_DistkeyidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_DistkeyidTextBox.TabIndex = 203
        '
        'C_DistrefnoTextBoxLabel
        '
        C_DistrefnoTextBoxLabel.AutoSize = True
        C_DistrefnoTextBoxLabel.Location = New System.Drawing.Point(6, 191)
        C_DistrefnoTextBoxLabel.Name = "C_DistrefnoTextBoxLabel"
        C_DistrefnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_DistrefnoTextBoxLabel.Text = "Dist Ref No"
        '
        'C_DistrefnoTextBox
        '
        Me.C_DistrefnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_refno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_DistrefnoTextBox.Location = New System.Drawing.Point(98, 188)
        Me.C_DistrefnoTextBox.Name = "C_DistrefnoTextBox"
        Me.C_DistrefnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_DistrefnoTextBox.TabIndex = 204
        '
        'C_DistcustnoTextBoxLabel
        '
        C_DistcustnoTextBoxLabel.AutoSize = True
        C_DistcustnoTextBoxLabel.Location = New System.Drawing.Point(238, 191)
        C_DistcustnoTextBoxLabel.Name = "C_DistcustnoTextBoxLabel"
        C_DistcustnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_DistcustnoTextBoxLabel.Text = "Dist Cust No"
        '
        'C_DistcustnoTextBox
        '
        Me.C_DistcustnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_DistcustnoTextBox.Location = New System.Drawing.Point(330, 188)
        Me.C_DistcustnoTextBox.Name = "C_DistcustnoTextBox"
        Me.C_DistcustnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_DistcustnoTextBox.TabIndex = 205
        '
        'C_DistamtpaidTextBoxLabel
        '
        C_DistamtpaidTextBoxLabel.AutoSize = True
        C_DistamtpaidTextBoxLabel.Location = New System.Drawing.Point(470, 191)
        C_DistamtpaidTextBoxLabel.Name = "C_DistamtpaidTextBoxLabel"
        C_DistamtpaidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_DistamtpaidTextBoxLabel.Text = "Dist Amount Paid"
        '
        'C_DistamtpaidTextBox
        '
        Me.C_DistamtpaidTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_DistamtpaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_amtpaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_DistamtpaidTextBox.Location = New System.Drawing.Point(562, 188)
        Me.C_DistamtpaidTextBox.Name = "C_DistamtpaidTextBox"
        Me.C_DistamtpaidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_DistamtpaidTextBox.TabIndex = 206
        '
        'C_DistdtepaidTextBoxLabel
        '
        C_DistdtepaidTextBoxLabel.AutoSize = True
        C_DistdtepaidTextBoxLabel.Location = New System.Drawing.Point(702, 191)
        C_DistdtepaidTextBoxLabel.Name = "C_DistdtepaidTextBoxLabel"
        C_DistdtepaidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_DistdtepaidTextBoxLabel.Text = "Dist Date Paid"
        '
        'C_DistdtepaidTextBox
        '
        Me.C_DistdtepaidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_dtepaid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_DistdtepaidTextBox.Location = New System.Drawing.Point(794, 188)
        Me.C_DistdtepaidTextBox.Name = "C_DistdtepaidTextBox"
        Me.C_DistdtepaidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_DistdtepaidTextBox.TabIndex = 207
        '
        'C_DistdiscamtTextBoxLabel
        '
        C_DistdiscamtTextBoxLabel.AutoSize = True
        C_DistdiscamtTextBoxLabel.Location = New System.Drawing.Point(6, 217)
        C_DistdiscamtTextBoxLabel.Name = "C_DistdiscamtTextBoxLabel"
        C_DistdiscamtTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_DistdiscamtTextBoxLabel.Text = "Dist Discount"
        '
        'C_DistdiscamtTextBox
        '
        Me.C_DistdiscamtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C_DistdiscamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DistributionBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.C_DistdiscamtTextBox.Location = New System.Drawing.Point(98, 214)
        Me.C_DistdiscamtTextBox.Name = "C_DistdiscamtTextBox"
        Me.C_DistdiscamtTextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_DistdiscamtTextBox.TabIndex = 208
        '
        'm_PayInvBalanceLabel
        '
        m_PayInvBalanceLabel.AutoSize = True
        m_PayInvBalanceLabel.Location = New System.Drawing.Point(238, 217)
        m_PayInvBalanceLabel.Name = "m_PayInvBalanceLabel"
        m_PayInvBalanceLabel.Size = New System.Drawing.Size(88, 13)
        m_PayInvBalanceLabel.Text = "Pay Inv Balance"
        '
        'm_PayInvBalance
        '
        Me.m_PayInvBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_PayInvBalance.Location = New System.Drawing.Point(330, 214)
        Me.m_PayInvBalance.Name = "m_PayInvBalance"
        Me.m_PayInvBalance.Size = New System.Drawing.Size(132, 20)
        Me.m_PayInvBalance.TabIndex = 209
        '
        'm_PayColAmtLabel
        '
        m_PayColAmtLabel.AutoSize = True
        m_PayColAmtLabel.Location = New System.Drawing.Point(470, 217)
        m_PayColAmtLabel.Name = "m_PayColAmtLabel"
        m_PayColAmtLabel.Size = New System.Drawing.Size(88, 13)
        m_PayColAmtLabel.Text = "Pay Col Amt"
        '
        'm_PayColAmt
        '
        Me.m_PayColAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_PayColAmt.Location = New System.Drawing.Point(562, 214)
        Me.m_PayColAmt.Name = "m_PayColAmt"
        Me.m_PayColAmt.Size = New System.Drawing.Size(132, 20)
        Me.m_PayColAmt.TabIndex = 210
        '
        'm_Pay6250CheckBox
        '
        Me.m_Pay6250CheckBox.Location = New System.Drawing.Point(702, 214)
        Me.m_Pay6250CheckBox.Name = "m_Pay6250CheckBox"
        Me.m_Pay6250CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.m_Pay6250CheckBox.TabIndex = 211
        Me.m_Pay6250CheckBox.Text = "Pay6250"
        Me.m_Pay6250CheckBox.UseVisualStyleBackColor = True
        '
        'm_PayTopDiscBalLabel
        '
        m_PayTopDiscBalLabel.AutoSize = True
        m_PayTopDiscBalLabel.Location = New System.Drawing.Point(6, 243)
        m_PayTopDiscBalLabel.Name = "m_PayTopDiscBalLabel"
        m_PayTopDiscBalLabel.Size = New System.Drawing.Size(88, 13)
        m_PayTopDiscBalLabel.Text = "Pay Top Disc Bal"
        '
        'm_PayTopDiscBal
        '
        Me.m_PayTopDiscBal.Location = New System.Drawing.Point(98, 240)
        Me.m_PayTopDiscBal.Name = "m_PayTopDiscBal"
        Me.m_PayTopDiscBal.Size = New System.Drawing.Size(132, 20)
        Me.m_PayTopDiscBal.TabIndex = 212
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(6, 272)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Size = New System.Drawing.Size(60, 40)
        Me.ShapeContainer8.TabIndex = 213
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape9, Me.RectangleShape10})
        Me.ShapeContainer8.TabStop = False
        '
        'BillingDataGridView
        '
        Me.BillingDataGridView.DataSource = Me.BillingBindingSource
        Me.BillingDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.BillingDataGridView.Name = "BillingDataGridView"
        Me.BillingDataGridView.Size = New System.Drawing.Size(962, 150)
        Me.BillingDataGridView.TabIndex = 214
        '
        'ShipToDataGridView
        '
        Me.ShipToDataGridView.DataSource = Me.ShipToBindingSource
        Me.ShipToDataGridView.Location = New System.Drawing.Point(6, 162)
        Me.ShipToDataGridView.Name = "ShipToDataGridView"
        Me.ShipToDataGridView.Size = New System.Drawing.Size(962, 150)
        Me.ShipToDataGridView.TabIndex = 215
        '
        'BillingC_custnoTextBoxLabel
        '
        BillingC_custnoTextBoxLabel.AutoSize = True
        BillingC_custnoTextBoxLabel.Location = New System.Drawing.Point(6, 321)
        BillingC_custnoTextBoxLabel.Name = "BillingC_custnoTextBoxLabel"
        BillingC_custnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_custnoTextBoxLabel.Text = "Bill Cust No"
        '
        'BillingC_custnoTextBox
        '
        Me.BillingC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_custnoTextBox.Location = New System.Drawing.Point(98, 318)
        Me.BillingC_custnoTextBox.Name = "BillingC_custnoTextBox"
        Me.BillingC_custnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_custnoTextBox.TabIndex = 216
        '
        'BillingC_zipTextBoxLabel
        '
        BillingC_zipTextBoxLabel.AutoSize = True
        BillingC_zipTextBoxLabel.Location = New System.Drawing.Point(238, 321)
        BillingC_zipTextBoxLabel.Name = "BillingC_zipTextBoxLabel"
        BillingC_zipTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_zipTextBoxLabel.Text = "Bill Zip"
        '
        'BillingC_zipTextBox
        '
        Me.BillingC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_zip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_zipTextBox.Location = New System.Drawing.Point(330, 318)
        Me.BillingC_zipTextBox.Name = "BillingC_zipTextBox"
        Me.BillingC_zipTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_zipTextBox.TabIndex = 217
        '
        'BillingC_stateTextBoxLabel
        '
        BillingC_stateTextBoxLabel.AutoSize = True
        BillingC_stateTextBoxLabel.Location = New System.Drawing.Point(470, 321)
        BillingC_stateTextBoxLabel.Name = "BillingC_stateTextBoxLabel"
        BillingC_stateTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_stateTextBoxLabel.Text = "Bill State"
        '
        'BillingC_stateTextBox
        '
        Me.BillingC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_state", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_stateTextBox.Location = New System.Drawing.Point(562, 318)
        Me.BillingC_stateTextBox.Name = "BillingC_stateTextBox"
        Me.BillingC_stateTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_stateTextBox.TabIndex = 218
        '
        'BillingC_cityTextBoxLabel
        '
        BillingC_cityTextBoxLabel.AutoSize = True
        BillingC_cityTextBoxLabel.Location = New System.Drawing.Point(702, 321)
        BillingC_cityTextBoxLabel.Name = "BillingC_cityTextBoxLabel"
        BillingC_cityTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_cityTextBoxLabel.Text = "Bill City"
        '
        'BillingC_cityTextBox
        '
        Me.BillingC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_city", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_cityTextBox.Location = New System.Drawing.Point(794, 318)
        Me.BillingC_cityTextBox.Name = "BillingC_cityTextBox"
        Me.BillingC_cityTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_cityTextBox.TabIndex = 219
        '
        'BillingC_addr4TextBoxLabel
        '
        BillingC_addr4TextBoxLabel.AutoSize = True
        BillingC_addr4TextBoxLabel.Location = New System.Drawing.Point(6, 347)
        BillingC_addr4TextBoxLabel.Name = "BillingC_addr4TextBoxLabel"
        BillingC_addr4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_addr4TextBoxLabel.Text = "Bill Address 4"
        '
        'BillingC_addr4TextBox
        '
        Me.BillingC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_addr4TextBox.Location = New System.Drawing.Point(98, 344)
        Me.BillingC_addr4TextBox.Name = "BillingC_addr4TextBox"
        Me.BillingC_addr4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_addr4TextBox.TabIndex = 220
        '
        'BillingC_addr3TextBoxLabel
        '
        BillingC_addr3TextBoxLabel.AutoSize = True
        BillingC_addr3TextBoxLabel.Location = New System.Drawing.Point(238, 347)
        BillingC_addr3TextBoxLabel.Name = "BillingC_addr3TextBoxLabel"
        BillingC_addr3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_addr3TextBoxLabel.Text = "Bill Address 3"
        '
        'BillingC_addr3TextBox
        '
        Me.BillingC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_addr3TextBox.Location = New System.Drawing.Point(330, 344)
        Me.BillingC_addr3TextBox.Name = "BillingC_addr3TextBox"
        Me.BillingC_addr3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_addr3TextBox.TabIndex = 221
        '
        'BillingC_addr2TextBoxLabel
        '
        BillingC_addr2TextBoxLabel.AutoSize = True
        BillingC_addr2TextBoxLabel.Location = New System.Drawing.Point(470, 347)
        BillingC_addr2TextBoxLabel.Name = "BillingC_addr2TextBoxLabel"
        BillingC_addr2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_addr2TextBoxLabel.Text = "Bill Address 2"
        '
        'BillingC_addr2TextBox
        '
        Me.BillingC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_addr2TextBox.Location = New System.Drawing.Point(562, 344)
        Me.BillingC_addr2TextBox.Name = "BillingC_addr2TextBox"
        Me.BillingC_addr2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_addr2TextBox.TabIndex = 222
        '
        'BillingC_addr1TextBoxLabel
        '
        BillingC_addr1TextBoxLabel.AutoSize = True
        BillingC_addr1TextBoxLabel.Location = New System.Drawing.Point(702, 347)
        BillingC_addr1TextBoxLabel.Name = "BillingC_addr1TextBoxLabel"
        BillingC_addr1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_addr1TextBoxLabel.Text = "Bill Address 1"
        '
        'BillingC_addr1TextBox
        '
        Me.BillingC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_addr1TextBox.Location = New System.Drawing.Point(794, 344)
        Me.BillingC_addr1TextBox.Name = "BillingC_addr1TextBox"
        Me.BillingC_addr1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_addr1TextBox.TabIndex = 223
        '
        'BillingC_companyTextBoxLabel
        '
        BillingC_companyTextBoxLabel.AutoSize = True
        BillingC_companyTextBoxLabel.Location = New System.Drawing.Point(6, 373)
        BillingC_companyTextBoxLabel.Name = "BillingC_companyTextBoxLabel"
        BillingC_companyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_companyTextBoxLabel.Text = "Bill Company"
        '
        'BillingC_companyTextBox
        '
        Me.BillingC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_companyTextBox.Location = New System.Drawing.Point(98, 370)
        Me.BillingC_companyTextBox.Name = "BillingC_companyTextBox"
        Me.BillingC_companyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_companyTextBox.TabIndex = 224
        '
        'm_BillFilterCustNoLabel
        '
        m_BillFilterCustNoLabel.AutoSize = True
        m_BillFilterCustNoLabel.Location = New System.Drawing.Point(238, 373)
        m_BillFilterCustNoLabel.Name = "m_BillFilterCustNoLabel"
        m_BillFilterCustNoLabel.Size = New System.Drawing.Size(88, 13)
        m_BillFilterCustNoLabel.Text = "Bill Filter Cust No"
        '
        'm_BillFilterCustNo
        '
        Me.m_BillFilterCustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_BillFilterCustNo.Location = New System.Drawing.Point(330, 370)
        Me.m_BillFilterCustNo.Name = "m_BillFilterCustNo"
        Me.m_BillFilterCustNo.Size = New System.Drawing.Size(132, 20)
        Me.m_BillFilterCustNo.TabIndex = 225
        '
        'm_BillFilterNameLabel
        '
        m_BillFilterNameLabel.AutoSize = True
        m_BillFilterNameLabel.Location = New System.Drawing.Point(470, 373)
        m_BillFilterNameLabel.Name = "m_BillFilterNameLabel"
        m_BillFilterNameLabel.Size = New System.Drawing.Size(88, 13)
        m_BillFilterNameLabel.Text = "Bill Filter Name"
        '
        'm_BillFilterName
        '
        Me.m_BillFilterName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_BillFilterName.Location = New System.Drawing.Point(562, 370)
        Me.m_BillFilterName.Name = "m_BillFilterName"
        Me.m_BillFilterName.Size = New System.Drawing.Size(132, 20)
        Me.m_BillFilterName.TabIndex = 226
        '
        'ShipToC_addr3TextBoxLabel
        '
        ShipToC_addr3TextBoxLabel.AutoSize = True
        ShipToC_addr3TextBoxLabel.Location = New System.Drawing.Point(702, 373)
        ShipToC_addr3TextBoxLabel.Name = "ShipToC_addr3TextBoxLabel"
        ShipToC_addr3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_addr3TextBoxLabel.Text = "Ship Address 3"
        '
        'ShipToC_addr3TextBox
        '
        Me.ShipToC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_addr3TextBox.Location = New System.Drawing.Point(794, 370)
        Me.ShipToC_addr3TextBox.Name = "ShipToC_addr3TextBox"
        Me.ShipToC_addr3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_addr3TextBox.TabIndex = 227
        '
        'ShipToC_addr2TextBoxLabel
        '
        ShipToC_addr2TextBoxLabel.AutoSize = True
        ShipToC_addr2TextBoxLabel.Location = New System.Drawing.Point(6, 399)
        ShipToC_addr2TextBoxLabel.Name = "ShipToC_addr2TextBoxLabel"
        ShipToC_addr2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_addr2TextBoxLabel.Text = "Ship Address 2"
        '
        'ShipToC_addr2TextBox
        '
        Me.ShipToC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_addr2TextBox.Location = New System.Drawing.Point(98, 396)
        Me.ShipToC_addr2TextBox.Name = "ShipToC_addr2TextBox"
        Me.ShipToC_addr2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_addr2TextBox.TabIndex = 228
        '
        'ShipToC_addr1TextBoxLabel
        '
        ShipToC_addr1TextBoxLabel.AutoSize = True
        ShipToC_addr1TextBoxLabel.Location = New System.Drawing.Point(238, 399)
        ShipToC_addr1TextBoxLabel.Name = "ShipToC_addr1TextBoxLabel"
        ShipToC_addr1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_addr1TextBoxLabel.Text = "Ship Address 1"
        '
        'ShipToC_addr1TextBox
        '
        Me.ShipToC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_addr1TextBox.Location = New System.Drawing.Point(330, 396)
        Me.ShipToC_addr1TextBox.Name = "ShipToC_addr1TextBox"
        Me.ShipToC_addr1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_addr1TextBox.TabIndex = 229
        '
        'ShipToC_companyTextBoxLabel
        '
        ShipToC_companyTextBoxLabel.AutoSize = True
        ShipToC_companyTextBoxLabel.Location = New System.Drawing.Point(470, 399)
        ShipToC_companyTextBoxLabel.Name = "ShipToC_companyTextBoxLabel"
        ShipToC_companyTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_companyTextBoxLabel.Text = "Ship Company"
        '
        'ShipToC_companyTextBox
        '
        Me.ShipToC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_companyTextBox.Location = New System.Drawing.Point(562, 396)
        Me.ShipToC_companyTextBox.Name = "ShipToC_companyTextBox"
        Me.ShipToC_companyTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_companyTextBox.TabIndex = 230
        '
        'ShipToC_shipnoTextBoxLabel
        '
        ShipToC_shipnoTextBoxLabel.AutoSize = True
        ShipToC_shipnoTextBoxLabel.Location = New System.Drawing.Point(702, 399)
        ShipToC_shipnoTextBoxLabel.Name = "ShipToC_shipnoTextBoxLabel"
        ShipToC_shipnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_shipnoTextBoxLabel.Text = "Ship Ship No"
        '
        'ShipToC_shipnoTextBox
        '
        Me.ShipToC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_shipnoTextBox.Location = New System.Drawing.Point(794, 396)
        Me.ShipToC_shipnoTextBox.Name = "ShipToC_shipnoTextBox"
        Me.ShipToC_shipnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_shipnoTextBox.TabIndex = 231
        '
        'ShipToC_addr4TextBoxLabel
        '
        ShipToC_addr4TextBoxLabel.AutoSize = True
        ShipToC_addr4TextBoxLabel.Location = New System.Drawing.Point(6, 425)
        ShipToC_addr4TextBoxLabel.Name = "ShipToC_addr4TextBoxLabel"
        ShipToC_addr4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_addr4TextBoxLabel.Text = "Ship Address 4"
        '
        'ShipToC_addr4TextBox
        '
        Me.ShipToC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_addr4TextBox.Location = New System.Drawing.Point(98, 422)
        Me.ShipToC_addr4TextBox.Name = "ShipToC_addr4TextBox"
        Me.ShipToC_addr4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_addr4TextBox.TabIndex = 232
        '
        'ShipToC_cityTextBoxLabel
        '
        ShipToC_cityTextBoxLabel.AutoSize = True
        ShipToC_cityTextBoxLabel.Location = New System.Drawing.Point(238, 425)
        ShipToC_cityTextBoxLabel.Name = "ShipToC_cityTextBoxLabel"
        ShipToC_cityTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_cityTextBoxLabel.Text = "Ship City"
        '
        'ShipToC_cityTextBox
        '
        Me.ShipToC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_city", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_cityTextBox.Location = New System.Drawing.Point(330, 422)
        Me.ShipToC_cityTextBox.Name = "ShipToC_cityTextBox"
        Me.ShipToC_cityTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_cityTextBox.TabIndex = 233
        '
        'ShipToC_stateTextBoxLabel
        '
        ShipToC_stateTextBoxLabel.AutoSize = True
        ShipToC_stateTextBoxLabel.Location = New System.Drawing.Point(470, 425)
        ShipToC_stateTextBoxLabel.Name = "ShipToC_stateTextBoxLabel"
        ShipToC_stateTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_stateTextBoxLabel.Text = "Ship State"
        '
        'ShipToC_stateTextBox
        '
        Me.ShipToC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_state", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_stateTextBox.Location = New System.Drawing.Point(562, 422)
        Me.ShipToC_stateTextBox.Name = "ShipToC_stateTextBox"
        Me.ShipToC_stateTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_stateTextBox.TabIndex = 234
        '
        'ShipToC_zipTextBoxLabel
        '
        ShipToC_zipTextBoxLabel.AutoSize = True
        ShipToC_zipTextBoxLabel.Location = New System.Drawing.Point(702, 425)
        ShipToC_zipTextBoxLabel.Name = "ShipToC_zipTextBoxLabel"
        ShipToC_zipTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_zipTextBoxLabel.Text = "Ship Zip"
        '
        'ShipToC_zipTextBox
        '
        Me.ShipToC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_zip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_zipTextBox.Location = New System.Drawing.Point(794, 422)
        Me.ShipToC_zipTextBox.Name = "ShipToC_zipTextBox"
        Me.ShipToC_zipTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_zipTextBox.TabIndex = 235
        '
        'ShipToC_mobilephoneTextBoxLabel
        '
        ShipToC_mobilephoneTextBoxLabel.AutoSize = True
        ShipToC_mobilephoneTextBoxLabel.Location = New System.Drawing.Point(6, 451)
        ShipToC_mobilephoneTextBoxLabel.Name = "ShipToC_mobilephoneTextBoxLabel"
        ShipToC_mobilephoneTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_mobilephoneTextBoxLabel.Text = "Ship Mobilephone"
        '
        'ShipToC_mobilephoneTextBox
        '
        Me.ShipToC_mobilephoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mobilephone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_mobilephoneTextBox.Location = New System.Drawing.Point(98, 448)
        Me.ShipToC_mobilephoneTextBox.Name = "ShipToC_mobilephoneTextBox"
        Me.ShipToC_mobilephoneTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_mobilephoneTextBox.TabIndex = 236
        '
        'ShipToC_locfaxphoneTextBoxLabel
        '
        ShipToC_locfaxphoneTextBoxLabel.AutoSize = True
        ShipToC_locfaxphoneTextBoxLabel.Location = New System.Drawing.Point(238, 451)
        ShipToC_locfaxphoneTextBoxLabel.Name = "ShipToC_locfaxphoneTextBoxLabel"
        ShipToC_locfaxphoneTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_locfaxphoneTextBoxLabel.Text = "Ship Locfaxphone"
        '
        'ShipToC_locfaxphoneTextBox
        '
        Me.ShipToC_locfaxphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locfaxphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_locfaxphoneTextBox.Location = New System.Drawing.Point(330, 448)
        Me.ShipToC_locfaxphoneTextBox.Name = "ShipToC_locfaxphoneTextBox"
        Me.ShipToC_locfaxphoneTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_locfaxphoneTextBox.TabIndex = 237
        '
        'ShipToC_tolphoneTextBoxLabel
        '
        ShipToC_tolphoneTextBoxLabel.AutoSize = True
        ShipToC_tolphoneTextBoxLabel.Location = New System.Drawing.Point(470, 451)
        ShipToC_tolphoneTextBoxLabel.Name = "ShipToC_tolphoneTextBoxLabel"
        ShipToC_tolphoneTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_tolphoneTextBoxLabel.Text = "Ship Tolphone"
        '
        'ShipToC_tolphoneTextBox
        '
        Me.ShipToC_tolphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_tolphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_tolphoneTextBox.Location = New System.Drawing.Point(562, 448)
        Me.ShipToC_tolphoneTextBox.Name = "ShipToC_tolphoneTextBox"
        Me.ShipToC_tolphoneTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_tolphoneTextBox.TabIndex = 238
        '
        'ShipToC_locphoneTextBoxLabel
        '
        ShipToC_locphoneTextBoxLabel.AutoSize = True
        ShipToC_locphoneTextBoxLabel.Location = New System.Drawing.Point(702, 451)
        ShipToC_locphoneTextBoxLabel.Name = "ShipToC_locphoneTextBoxLabel"
        ShipToC_locphoneTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_locphoneTextBoxLabel.Text = "Ship Phone"
        '
        'ShipToC_locphoneTextBox
        '
        Me.ShipToC_locphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_locphoneTextBox.Location = New System.Drawing.Point(794, 448)
        Me.ShipToC_locphoneTextBox.Name = "ShipToC_locphoneTextBox"
        Me.ShipToC_locphoneTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_locphoneTextBox.TabIndex = 239
        '
        'ShipToC_contactTextBoxLabel
        '
        ShipToC_contactTextBoxLabel.AutoSize = True
        ShipToC_contactTextBoxLabel.Location = New System.Drawing.Point(6, 477)
        ShipToC_contactTextBoxLabel.Name = "ShipToC_contactTextBoxLabel"
        ShipToC_contactTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_contactTextBoxLabel.Text = "Ship Contact"
        '
        'ShipToC_contactTextBox
        '
        Me.ShipToC_contactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_contact", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_contactTextBox.Location = New System.Drawing.Point(98, 474)
        Me.ShipToC_contactTextBox.Name = "ShipToC_contactTextBox"
        Me.ShipToC_contactTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_contactTextBox.TabIndex = 240
        '
        'CmdSetShipTo
        '
        Me.CmdSetShipTo.Location = New System.Drawing.Point(238, 474)
        Me.CmdSetShipTo.Name = "CmdSetShipTo"
        Me.CmdSetShipTo.Size = New System.Drawing.Size(224, 22)
        Me.CmdSetShipTo.TabIndex = 241
        Me.CmdSetShipTo.Text = "Select Ship To"
        Me.CmdSetShipTo.UseVisualStyleBackColor = True
        '
        'BillingC_discclassTextBoxLabel
        '
        BillingC_discclassTextBoxLabel.AutoSize = True
        BillingC_discclassTextBoxLabel.Location = New System.Drawing.Point(470, 477)
        BillingC_discclassTextBoxLabel.Name = "BillingC_discclassTextBoxLabel"
        BillingC_discclassTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_discclassTextBoxLabel.Text = "Bill Discclass"
        '
        'BillingC_discclassTextBox
        '
        Me.BillingC_discclassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_discclass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_discclassTextBox.Location = New System.Drawing.Point(562, 474)
        Me.BillingC_discclassTextBox.Name = "BillingC_discclassTextBox"
        Me.BillingC_discclassTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_discclassTextBox.TabIndex = 242
        '
        'BillingC_termsTextBoxLabel
        '
        BillingC_termsTextBoxLabel.AutoSize = True
        BillingC_termsTextBoxLabel.Location = New System.Drawing.Point(702, 477)
        BillingC_termsTextBoxLabel.Name = "BillingC_termsTextBoxLabel"
        BillingC_termsTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_termsTextBoxLabel.Text = "Bill Terms"
        '
        'BillingC_termsTextBox
        '
        Me.BillingC_termsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_terms", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_termsTextBox.Location = New System.Drawing.Point(794, 474)
        Me.BillingC_termsTextBox.Name = "BillingC_termsTextBox"
        Me.BillingC_termsTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_termsTextBox.TabIndex = 243
        '
        'BillingC_taxitemCheckBox
        '
        Me.BillingC_taxitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_taxitem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_taxitemCheckBox.Location = New System.Drawing.Point(6, 500)
        Me.BillingC_taxitemCheckBox.Name = "BillingC_taxitemCheckBox"
        Me.BillingC_taxitemCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.BillingC_taxitemCheckBox.TabIndex = 244
        Me.BillingC_taxitemCheckBox.Text = "Taxitem"
        Me.BillingC_taxitemCheckBox.UseVisualStyleBackColor = True
        '
        'BillingC_salestaxCheckBox
        '
        Me.BillingC_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_salestaxCheckBox.Location = New System.Drawing.Point(238, 500)
        Me.BillingC_salestaxCheckBox.Name = "BillingC_salestaxCheckBox"
        Me.BillingC_salestaxCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.BillingC_salestaxCheckBox.TabIndex = 245
        Me.BillingC_salestaxCheckBox.Text = "Salestax"
        Me.BillingC_salestaxCheckBox.UseVisualStyleBackColor = True
        '
        'BillingC_colamtTextBoxLabel
        '
        BillingC_colamtTextBoxLabel.AutoSize = True
        BillingC_colamtTextBoxLabel.Location = New System.Drawing.Point(470, 503)
        BillingC_colamtTextBoxLabel.Name = "BillingC_colamtTextBoxLabel"
        BillingC_colamtTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_colamtTextBoxLabel.Text = "Bill Collect"
        '
        'BillingC_colamtTextBox
        '
        Me.BillingC_colamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_colamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_colamtTextBox.Location = New System.Drawing.Point(562, 500)
        Me.BillingC_colamtTextBox.Name = "BillingC_colamtTextBox"
        Me.BillingC_colamtTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_colamtTextBox.TabIndex = 246
        '
        'BillingC_colnoticeCheckBox
        '
        Me.BillingC_colnoticeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_colnotice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_colnoticeCheckBox.Location = New System.Drawing.Point(702, 500)
        Me.BillingC_colnoticeCheckBox.Name = "BillingC_colnoticeCheckBox"
        Me.BillingC_colnoticeCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.BillingC_colnoticeCheckBox.TabIndex = 247
        Me.BillingC_colnoticeCheckBox.Text = "Colnotice"
        Me.BillingC_colnoticeCheckBox.UseVisualStyleBackColor = True
        '
        'BillingC_lockalertCheckBox
        '
        Me.BillingC_lockalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_lockalert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_lockalertCheckBox.Location = New System.Drawing.Point(6, 526)
        Me.BillingC_lockalertCheckBox.Name = "BillingC_lockalertCheckBox"
        Me.BillingC_lockalertCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.BillingC_lockalertCheckBox.TabIndex = 248
        Me.BillingC_lockalertCheckBox.Text = "Lockalert"
        Me.BillingC_lockalertCheckBox.UseVisualStyleBackColor = True
        '
        'BillingC_crdalertCheckBox
        '
        Me.BillingC_crdalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_crdalert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_crdalertCheckBox.Location = New System.Drawing.Point(238, 526)
        Me.BillingC_crdalertCheckBox.Name = "BillingC_crdalertCheckBox"
        Me.BillingC_crdalertCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.BillingC_crdalertCheckBox.TabIndex = 249
        Me.BillingC_crdalertCheckBox.Text = "Crdalert"
        Me.BillingC_crdalertCheckBox.UseVisualStyleBackColor = True
        '
        'ShipToC_route3TextBoxLabel
        '
        ShipToC_route3TextBoxLabel.AutoSize = True
        ShipToC_route3TextBoxLabel.Location = New System.Drawing.Point(470, 529)
        ShipToC_route3TextBoxLabel.Name = "ShipToC_route3TextBoxLabel"
        ShipToC_route3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_route3TextBoxLabel.Text = "Ship Route3"
        '
        'ShipToC_route3TextBox
        '
        Me.ShipToC_route3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_route3TextBox.Location = New System.Drawing.Point(562, 526)
        Me.ShipToC_route3TextBox.Name = "ShipToC_route3TextBox"
        Me.ShipToC_route3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_route3TextBox.TabIndex = 250
        '
        'ShipToC_route2TextBoxLabel
        '
        ShipToC_route2TextBoxLabel.AutoSize = True
        ShipToC_route2TextBoxLabel.Location = New System.Drawing.Point(702, 529)
        ShipToC_route2TextBoxLabel.Name = "ShipToC_route2TextBoxLabel"
        ShipToC_route2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_route2TextBoxLabel.Text = "Ship Route2"
        '
        'ShipToC_route2TextBox
        '
        Me.ShipToC_route2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_route2TextBox.Location = New System.Drawing.Point(794, 526)
        Me.ShipToC_route2TextBox.Name = "ShipToC_route2TextBox"
        Me.ShipToC_route2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_route2TextBox.TabIndex = 251
        '
        'ShipToC_route1TextBoxLabel
        '
        ShipToC_route1TextBoxLabel.AutoSize = True
        ShipToC_route1TextBoxLabel.Location = New System.Drawing.Point(6, 555)
        ShipToC_route1TextBoxLabel.Name = "ShipToC_route1TextBoxLabel"
        ShipToC_route1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_route1TextBoxLabel.Text = "Ship Route1"
        '
        'ShipToC_route1TextBox
        '
        Me.ShipToC_route1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_route1TextBox.Location = New System.Drawing.Point(98, 552)
        Me.ShipToC_route1TextBox.Name = "ShipToC_route1TextBox"
        Me.ShipToC_route1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_route1TextBox.TabIndex = 252
        '
        'ShipToC_route5TextBoxLabel
        '
        ShipToC_route5TextBoxLabel.AutoSize = True
        ShipToC_route5TextBoxLabel.Location = New System.Drawing.Point(238, 555)
        ShipToC_route5TextBoxLabel.Name = "ShipToC_route5TextBoxLabel"
        ShipToC_route5TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_route5TextBoxLabel.Text = "Ship Route5"
        '
        'ShipToC_route5TextBox
        '
        Me.ShipToC_route5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_route5TextBox.Location = New System.Drawing.Point(330, 552)
        Me.ShipToC_route5TextBox.Name = "ShipToC_route5TextBox"
        Me.ShipToC_route5TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_route5TextBox.TabIndex = 253
        '
        'ShipToC_route4TextBoxLabel
        '
        ShipToC_route4TextBoxLabel.AutoSize = True
        ShipToC_route4TextBoxLabel.Location = New System.Drawing.Point(470, 555)
        ShipToC_route4TextBoxLabel.Name = "ShipToC_route4TextBoxLabel"
        ShipToC_route4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_route4TextBoxLabel.Text = "Ship Route4"
        '
        'ShipToC_route4TextBox
        '
        Me.ShipToC_route4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_route4TextBox.Location = New System.Drawing.Point(562, 552)
        Me.ShipToC_route4TextBox.Name = "ShipToC_route4TextBox"
        Me.ShipToC_route4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_route4TextBox.TabIndex = 254
        '
        'ShipToC_shipviaTextBoxLabel
        '
        ShipToC_shipviaTextBoxLabel.AutoSize = True
        ShipToC_shipviaTextBoxLabel.Location = New System.Drawing.Point(702, 555)
        ShipToC_shipviaTextBoxLabel.Name = "ShipToC_shipviaTextBoxLabel"
        ShipToC_shipviaTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_shipviaTextBoxLabel.Text = "Ship Ship Via"
        '
        'ShipToC_shipviaTextBox
        '
        Me.ShipToC_shipviaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipvia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_shipviaTextBox.Location = New System.Drawing.Point(794, 552)
        Me.ShipToC_shipviaTextBox.Name = "ShipToC_shipviaTextBox"
        Me.ShipToC_shipviaTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_shipviaTextBox.TabIndex = 255
        '
        'ShipToC_taxcodeTextBoxLabel
        '
        ShipToC_taxcodeTextBoxLabel.AutoSize = True
        ShipToC_taxcodeTextBoxLabel.Location = New System.Drawing.Point(6, 581)
        ShipToC_taxcodeTextBoxLabel.Name = "ShipToC_taxcodeTextBoxLabel"
        ShipToC_taxcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_taxcodeTextBoxLabel.Text = "Ship Tax Code"
        '
        'ShipToC_taxcodeTextBox
        '
        Me.ShipToC_taxcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_taxcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_taxcodeTextBox.Location = New System.Drawing.Point(98, 578)
        Me.ShipToC_taxcodeTextBox.Name = "ShipToC_taxcodeTextBox"
        Me.ShipToC_taxcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_taxcodeTextBox.TabIndex = 256
        '
        'ShipToC_terrcodeTextBoxLabel
        '
        ShipToC_terrcodeTextBoxLabel.AutoSize = True
        ShipToC_terrcodeTextBoxLabel.Location = New System.Drawing.Point(238, 581)
        ShipToC_terrcodeTextBoxLabel.Name = "ShipToC_terrcodeTextBoxLabel"
        ShipToC_terrcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_terrcodeTextBoxLabel.Text = "Ship Territory"
        '
        'ShipToC_terrcodeTextBox
        '
        Me.ShipToC_terrcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_terrcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_terrcodeTextBox.Location = New System.Drawing.Point(330, 578)
        Me.ShipToC_terrcodeTextBox.Name = "ShipToC_terrcodeTextBox"
        Me.ShipToC_terrcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_terrcodeTextBox.TabIndex = 257
        '
        'ShipToC_fbvendorTextBoxLabel
        '
        ShipToC_fbvendorTextBoxLabel.AutoSize = True
        ShipToC_fbvendorTextBoxLabel.Location = New System.Drawing.Point(470, 581)
        ShipToC_fbvendorTextBoxLabel.Name = "ShipToC_fbvendorTextBoxLabel"
        ShipToC_fbvendorTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_fbvendorTextBoxLabel.Text = "Ship Fbvendor"
        '
        'ShipToC_fbvendorTextBox
        '
        Me.ShipToC_fbvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_fbvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_fbvendorTextBox.Location = New System.Drawing.Point(562, 578)
        Me.ShipToC_fbvendorTextBox.Name = "ShipToC_fbvendorTextBox"
        Me.ShipToC_fbvendorTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_fbvendorTextBox.TabIndex = 258
        '
        'ShipToC_mbvendorTextBoxLabel
        '
        ShipToC_mbvendorTextBoxLabel.AutoSize = True
        ShipToC_mbvendorTextBoxLabel.Location = New System.Drawing.Point(702, 581)
        ShipToC_mbvendorTextBoxLabel.Name = "ShipToC_mbvendorTextBoxLabel"
        ShipToC_mbvendorTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_mbvendorTextBoxLabel.Text = "Ship Mbvendor"
        '
        'ShipToC_mbvendorTextBox
        '
        Me.ShipToC_mbvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mbvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_mbvendorTextBox.Location = New System.Drawing.Point(794, 578)
        Me.ShipToC_mbvendorTextBox.Name = "ShipToC_mbvendorTextBox"
        Me.ShipToC_mbvendorTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_mbvendorTextBox.TabIndex = 259
        '
        'ShipToC_glvendorTextBoxLabel
        '
        ShipToC_glvendorTextBoxLabel.AutoSize = True
        ShipToC_glvendorTextBoxLabel.Location = New System.Drawing.Point(6, 607)
        ShipToC_glvendorTextBoxLabel.Name = "ShipToC_glvendorTextBoxLabel"
        ShipToC_glvendorTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_glvendorTextBoxLabel.Text = "Ship Glvendor"
        '
        'ShipToC_glvendorTextBox
        '
        Me.ShipToC_glvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_glvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_glvendorTextBox.Location = New System.Drawing.Point(98, 604)
        Me.ShipToC_glvendorTextBox.Name = "ShipToC_glvendorTextBox"
        Me.ShipToC_glvendorTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_glvendorTextBox.TabIndex = 260
        '
        'ShipToC_mdvendorTextBoxLabel
        '
        ShipToC_mdvendorTextBoxLabel.AutoSize = True
        ShipToC_mdvendorTextBoxLabel.Location = New System.Drawing.Point(238, 607)
        ShipToC_mdvendorTextBoxLabel.Name = "ShipToC_mdvendorTextBoxLabel"
        ShipToC_mdvendorTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_mdvendorTextBoxLabel.Text = "Ship Mdvendor"
        '
        'ShipToC_mdvendorTextBox
        '
        Me.ShipToC_mdvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mdvendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_mdvendorTextBox.Location = New System.Drawing.Point(330, 604)
        Me.ShipToC_mdvendorTextBox.Name = "ShipToC_mdvendorTextBox"
        Me.ShipToC_mdvendorTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_mdvendorTextBox.TabIndex = 261
        '
        'Comt1ShipToCmd
        '
        Me.Comt1ShipToCmd.Location = New System.Drawing.Point(470, 604)
        Me.Comt1ShipToCmd.Name = "Comt1ShipToCmd"
        Me.Comt1ShipToCmd.Size = New System.Drawing.Size(224, 22)
        Me.Comt1ShipToCmd.TabIndex = 262
        Me.Comt1ShipToCmd.Text = "Comt1 Ship To"
        Me.Comt1ShipToCmd.UseVisualStyleBackColor = True
        '
        'Comt3ShipToCmd
        '
        Me.Comt3ShipToCmd.Location = New System.Drawing.Point(702, 604)
        Me.Comt3ShipToCmd.Name = "Comt3ShipToCmd"
        Me.Comt3ShipToCmd.Size = New System.Drawing.Size(224, 22)
        Me.Comt3ShipToCmd.TabIndex = 263
        Me.Comt3ShipToCmd.Text = "Comt3 Ship To"
        Me.Comt3ShipToCmd.UseVisualStyleBackColor = True
        '
        'Comt2ShipToCmd
        '
        Me.Comt2ShipToCmd.Location = New System.Drawing.Point(6, 630)
        Me.Comt2ShipToCmd.Name = "Comt2ShipToCmd"
        Me.Comt2ShipToCmd.Size = New System.Drawing.Size(224, 22)
        Me.Comt2ShipToCmd.TabIndex = 264
        Me.Comt2ShipToCmd.Text = "Comt2 Ship To"
        Me.Comt2ShipToCmd.UseVisualStyleBackColor = True
        '
        'ShipToC_comt3TextBoxLabel
        '
        ShipToC_comt3TextBoxLabel.AutoSize = True
        ShipToC_comt3TextBoxLabel.Location = New System.Drawing.Point(238, 633)
        ShipToC_comt3TextBoxLabel.Name = "ShipToC_comt3TextBoxLabel"
        ShipToC_comt3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_comt3TextBoxLabel.Text = "Ship Comment 3"
        '
        'ShipToC_comt3TextBox
        '
        Me.ShipToC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_comt3TextBox.Location = New System.Drawing.Point(330, 630)
        Me.ShipToC_comt3TextBox.Name = "ShipToC_comt3TextBox"
        Me.ShipToC_comt3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_comt3TextBox.TabIndex = 265
        '
        'ShipToC_comt2TextBoxLabel
        '
        ShipToC_comt2TextBoxLabel.AutoSize = True
        ShipToC_comt2TextBoxLabel.Location = New System.Drawing.Point(470, 633)
        ShipToC_comt2TextBoxLabel.Name = "ShipToC_comt2TextBoxLabel"
        ShipToC_comt2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_comt2TextBoxLabel.Text = "Ship Comment 2"
        '
        'ShipToC_comt2TextBox
        '
        Me.ShipToC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_comt2TextBox.Location = New System.Drawing.Point(562, 630)
        Me.ShipToC_comt2TextBox.Name = "ShipToC_comt2TextBox"
        Me.ShipToC_comt2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_comt2TextBox.TabIndex = 266
        '
        'ShipToC_comt1TextBoxLabel
        '
        ShipToC_comt1TextBoxLabel.AutoSize = True
        ShipToC_comt1TextBoxLabel.Location = New System.Drawing.Point(702, 633)
        ShipToC_comt1TextBoxLabel.Name = "ShipToC_comt1TextBoxLabel"
        ShipToC_comt1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_comt1TextBoxLabel.Text = "Ship Comment 1"
        '
        'ShipToC_comt1TextBox
        '
        Me.ShipToC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_comt1TextBox.Location = New System.Drawing.Point(794, 630)
        Me.ShipToC_comt1TextBox.Name = "ShipToC_comt1TextBox"
        Me.ShipToC_comt1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_comt1TextBox.TabIndex = 267
        '
        'ShipToC_hotnotesTextBoxLabel
        '
        ShipToC_hotnotesTextBoxLabel.AutoSize = True
        ShipToC_hotnotesTextBoxLabel.Location = New System.Drawing.Point(6, 659)
        ShipToC_hotnotesTextBoxLabel.Name = "ShipToC_hotnotesTextBoxLabel"
        ShipToC_hotnotesTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_hotnotesTextBoxLabel.Text = "Ship Hotnotes"
        '
        'ShipToC_hotnotesTextBox
        '
        Me.ShipToC_hotnotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_hotnotes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_hotnotesTextBox.Location = New System.Drawing.Point(98, 656)
        Me.ShipToC_hotnotesTextBox.Name = "ShipToC_hotnotesTextBox"
        Me.ShipToC_hotnotesTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_hotnotesTextBox.TabIndex = 268
        '
        'BillingC_noteTextBoxLabel
        '
        BillingC_noteTextBoxLabel.AutoSize = True
        BillingC_noteTextBoxLabel.Location = New System.Drawing.Point(238, 659)
        BillingC_noteTextBoxLabel.Name = "BillingC_noteTextBoxLabel"
        BillingC_noteTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_noteTextBoxLabel.Text = "Bill Note"
        '
        'BillingC_noteTextBox
        '
        Me.BillingC_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_note", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BillingC_noteTextBox.Location = New System.Drawing.Point(330, 656)
        Me.BillingC_noteTextBox.Name = "BillingC_noteTextBox"
        Me.BillingC_noteTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_noteTextBox.TabIndex = 269
        '
        'CmdTypeOrderLabel
        '
        CmdTypeOrderLabel.AutoSize = True
        CmdTypeOrderLabel.Location = New System.Drawing.Point(470, 659)
        CmdTypeOrderLabel.Name = "CmdTypeOrderLabel"
        CmdTypeOrderLabel.Size = New System.Drawing.Size(88, 13)
        CmdTypeOrderLabel.Text = "Type Order"
        '
        'CmdTypeOrder
        '
        Me.CmdTypeOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmdTypeOrder.Items.AddRange(New Object() {"**Select**", "Work Order", "Quote", "Return", "Confirmed", "Back Order"})
        Me.CmdTypeOrder.Location = New System.Drawing.Point(562, 656)
        Me.CmdTypeOrder.Name = "CmdTypeOrder"
        Me.CmdTypeOrder.Size = New System.Drawing.Size(132, 20)
        Me.CmdTypeOrder.TabIndex = 270
        '
        'ShipToC_mapcodeTextBoxLabel
        '
        ShipToC_mapcodeTextBoxLabel.AutoSize = True
        ShipToC_mapcodeTextBoxLabel.Location = New System.Drawing.Point(702, 659)
        ShipToC_mapcodeTextBoxLabel.Name = "ShipToC_mapcodeTextBoxLabel"
        ShipToC_mapcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_mapcodeTextBoxLabel.Text = "Ship Map"
        '
        'ShipToC_mapcodeTextBox
        '
        Me.ShipToC_mapcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mapcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_mapcodeTextBox.Location = New System.Drawing.Point(794, 656)
        Me.ShipToC_mapcodeTextBox.Name = "ShipToC_mapcodeTextBox"
        Me.ShipToC_mapcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_mapcodeTextBox.TabIndex = 271
        '
        'BillingC_balanceTextBoxLabel
        '
        BillingC_balanceTextBoxLabel.AutoSize = True
        BillingC_balanceTextBoxLabel.Location = New System.Drawing.Point(6, 685)
        BillingC_balanceTextBoxLabel.Name = "BillingC_balanceTextBoxLabel"
        BillingC_balanceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_balanceTextBoxLabel.Text = "Bill Balance"
        '
        'BillingC_balanceTextBox
        '
        Me.BillingC_balanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BillingC_balanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_balance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.BillingC_balanceTextBox.Location = New System.Drawing.Point(98, 682)
        Me.BillingC_balanceTextBox.Name = "BillingC_balanceTextBox"
        Me.BillingC_balanceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_balanceTextBox.TabIndex = 272
        '
        'BillingC_pbalanceTextBoxLabel
        '
        BillingC_pbalanceTextBoxLabel.AutoSize = True
        BillingC_pbalanceTextBoxLabel.Location = New System.Drawing.Point(238, 685)
        BillingC_pbalanceTextBoxLabel.Name = "BillingC_pbalanceTextBoxLabel"
        BillingC_pbalanceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_pbalanceTextBoxLabel.Text = "Bill Past Due"
        '
        'BillingC_pbalanceTextBox
        '
        Me.BillingC_pbalanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BillingC_pbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_pbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.BillingC_pbalanceTextBox.Location = New System.Drawing.Point(330, 682)
        Me.BillingC_pbalanceTextBox.Name = "BillingC_pbalanceTextBox"
        Me.BillingC_pbalanceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_pbalanceTextBox.TabIndex = 273
        '
        'BillingC_cbalanceTextBoxLabel
        '
        BillingC_cbalanceTextBoxLabel.AutoSize = True
        BillingC_cbalanceTextBoxLabel.Location = New System.Drawing.Point(470, 685)
        BillingC_cbalanceTextBoxLabel.Name = "BillingC_cbalanceTextBoxLabel"
        BillingC_cbalanceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        BillingC_cbalanceTextBoxLabel.Text = "Bill Current"
        '
        'BillingC_cbalanceTextBox
        '
        Me.BillingC_cbalanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BillingC_cbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_cbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.BillingC_cbalanceTextBox.Location = New System.Drawing.Point(562, 682)
        Me.BillingC_cbalanceTextBox.Name = "BillingC_cbalanceTextBox"
        Me.BillingC_cbalanceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.BillingC_cbalanceTextBox.TabIndex = 274
        '
        'BillingStatus
        '
        Me.BillingStatus.Location = New System.Drawing.Point(702, 682)
        Me.BillingStatus.Name = "BillingStatus"
        Me.BillingStatus.Size = New System.Drawing.Size(224, 22)
        Me.BillingStatus.TabIndex = 275
        Me.BillingStatus.Text = ""
        '
        'HistoryC_keyidTextBoxLabel
        '
        HistoryC_keyidTextBoxLabel.AutoSize = True
        HistoryC_keyidTextBoxLabel.Location = New System.Drawing.Point(6, 711)
        HistoryC_keyidTextBoxLabel.Name = "HistoryC_keyidTextBoxLabel"
        HistoryC_keyidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        HistoryC_keyidTextBoxLabel.Text = "Hist Key"
        '
        'HistoryC_keyidTextBox
        '
        Me.HistoryC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HistoryC_keyidTextBox.Location = New System.Drawing.Point(98, 708)
        Me.HistoryC_keyidTextBox.Name = "HistoryC_keyidTextBox"
        Me.HistoryC_keyidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.HistoryC_keyidTextBox.TabIndex = 276
        '
        'm_BillcBalanceLabel
        '
        m_BillcBalanceLabel.AutoSize = True
        m_BillcBalanceLabel.Location = New System.Drawing.Point(238, 711)
        m_BillcBalanceLabel.Name = "m_BillcBalanceLabel"
        m_BillcBalanceLabel.Size = New System.Drawing.Size(88, 13)
        m_BillcBalanceLabel.Text = "Billc Balance"
        '
        'm_BillcBalance
        '
        Me.m_BillcBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_BillcBalance.Location = New System.Drawing.Point(330, 708)
        Me.m_BillcBalance.Name = "m_BillcBalance"
        Me.m_BillcBalance.Size = New System.Drawing.Size(132, 20)
        Me.m_BillcBalance.TabIndex = 277
        '
        'm_BillpBalanceLabel
        '
        m_BillpBalanceLabel.AutoSize = True
        m_BillpBalanceLabel.Location = New System.Drawing.Point(470, 711)
        m_BillpBalanceLabel.Name = "m_BillpBalanceLabel"
        m_BillpBalanceLabel.Size = New System.Drawing.Size(88, 13)
        m_BillpBalanceLabel.Text = "Billp Balance"
        '
        'm_BillpBalance
        '
        Me.m_BillpBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_BillpBalance.Location = New System.Drawing.Point(562, 708)
        Me.m_BillpBalance.Name = "m_BillpBalance"
        Me.m_BillpBalance.Size = New System.Drawing.Size(132, 20)
        Me.m_BillpBalance.TabIndex = 278
        '
        'm_BillBalanceLabel
        '
        m_BillBalanceLabel.AutoSize = True
        m_BillBalanceLabel.Location = New System.Drawing.Point(702, 711)
        m_BillBalanceLabel.Name = "m_BillBalanceLabel"
        m_BillBalanceLabel.Size = New System.Drawing.Size(88, 13)
        m_BillBalanceLabel.Text = "Bill Balance"
        '
        'm_BillBalance
        '
        Me.m_BillBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_BillBalance.Location = New System.Drawing.Point(794, 708)
        Me.m_BillBalance.Name = "m_BillBalance"
        Me.m_BillBalance.Size = New System.Drawing.Size(132, 20)
        Me.m_BillBalance.TabIndex = 279
        '
        'm_TypeIDFilterPhoneLabel
        '
        m_TypeIDFilterPhoneLabel.AutoSize = True
        m_TypeIDFilterPhoneLabel.Location = New System.Drawing.Point(6, 737)
        m_TypeIDFilterPhoneLabel.Name = "m_TypeIDFilterPhoneLabel"
        m_TypeIDFilterPhoneLabel.Size = New System.Drawing.Size(88, 13)
        m_TypeIDFilterPhoneLabel.Text = "Type IDFilter Phone"
        '
        'm_TypeIDFilterPhone
        '
        Me.m_TypeIDFilterPhone.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterPhone.Location = New System.Drawing.Point(98, 734)
        Me.m_TypeIDFilterPhone.Name = "m_TypeIDFilterPhone"
        Me.m_TypeIDFilterPhone.Size = New System.Drawing.Size(132, 20)
        Me.m_TypeIDFilterPhone.TabIndex = 280
        '
        'ShipToC_misc5WarehouseTextBoxLabel
        '
        ShipToC_misc5WarehouseTextBoxLabel.AutoSize = True
        ShipToC_misc5WarehouseTextBoxLabel.Location = New System.Drawing.Point(238, 737)
        ShipToC_misc5WarehouseTextBoxLabel.Name = "ShipToC_misc5WarehouseTextBoxLabel"
        ShipToC_misc5WarehouseTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipToC_misc5WarehouseTextBoxLabel.Text = "Ship Misc5"
        '
        'ShipToC_misc5WarehouseTextBox
        '
        Me.ShipToC_misc5WarehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_misc5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ShipToC_misc5WarehouseTextBox.Location = New System.Drawing.Point(330, 734)
        Me.ShipToC_misc5WarehouseTextBox.Name = "ShipToC_misc5WarehouseTextBox"
        Me.ShipToC_misc5WarehouseTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipToC_misc5WarehouseTextBox.TabIndex = 281
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(6, 766)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Size = New System.Drawing.Size(60, 40)
        Me.ShapeContainer3.TabIndex = 282
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer3.TabStop = False
        '
        'ShipMentDataGridView
        '
        Me.ShipMentDataGridView.DataSource = Me.DetailsBindingSource
        Me.ShipMentDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.ShipMentDataGridView.Name = "ShipMentDataGridView"
        Me.ShipMentDataGridView.Size = New System.Drawing.Size(962, 150)
        Me.ShipMentDataGridView.TabIndex = 283
        '
        'C_dteshipDateTimePickerLabel
        '
        C_dteshipDateTimePickerLabel.AutoSize = True
        C_dteshipDateTimePickerLabel.Location = New System.Drawing.Point(6, 165)
        C_dteshipDateTimePickerLabel.Name = "C_dteshipDateTimePickerLabel"
        C_dteshipDateTimePickerLabel.Size = New System.Drawing.Size(88, 13)
        C_dteshipDateTimePickerLabel.Text = "Ship Date"
        '
        'C_dteshipDateTimePicker
        '
        Me.C_dteshipDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.C_dteshipDateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
        Me.C_dteshipDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dteship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteshipDateTimePicker.Location = New System.Drawing.Point(98, 162)
        Me.C_dteshipDateTimePicker.Name = "C_dteshipDateTimePicker"
        Me.C_dteshipDateTimePicker.Size = New System.Drawing.Size(132, 20)
        Me.C_dteshipDateTimePicker.TabIndex = 284
        '
        'C_dteconfirmDateTimePickerLabel
        '
        C_dteconfirmDateTimePickerLabel.AutoSize = True
        C_dteconfirmDateTimePickerLabel.Location = New System.Drawing.Point(238, 165)
        C_dteconfirmDateTimePickerLabel.Name = "C_dteconfirmDateTimePickerLabel"
        C_dteconfirmDateTimePickerLabel.Size = New System.Drawing.Size(88, 13)
        C_dteconfirmDateTimePickerLabel.Text = "Confirmed"
        '
        'C_dteconfirmDateTimePicker
        '
        Me.C_dteconfirmDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.C_dteconfirmDateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
        Me.C_dteconfirmDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dteconfirm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteconfirmDateTimePicker.Location = New System.Drawing.Point(330, 162)
        Me.C_dteconfirmDateTimePicker.Name = "C_dteconfirmDateTimePicker"
        Me.C_dteconfirmDateTimePicker.Size = New System.Drawing.Size(132, 20)
        Me.C_dteconfirmDateTimePicker.TabIndex = 285
        '
        'ShipHeader
        '
        Me.ShipHeader.Location = New System.Drawing.Point(470, 162)
        Me.ShipHeader.Name = "ShipHeader"
        Me.ShipHeader.Size = New System.Drawing.Size(224, 22)
        Me.ShipHeader.TabIndex = 286
        Me.ShipHeader.Text = "Shipment"
        '
        'ShipC_runitpriceTextBoxLabel
        '
        ShipC_runitpriceTextBoxLabel.AutoSize = True
        ShipC_runitpriceTextBoxLabel.Location = New System.Drawing.Point(702, 165)
        ShipC_runitpriceTextBoxLabel.Name = "ShipC_runitpriceTextBoxLabel"
        ShipC_runitpriceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipC_runitpriceTextBoxLabel.Text = "Ship Unit Price"
        '
        'ShipC_runitpriceTextBox
        '
        Me.ShipC_runitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ShipC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ShipC_runitpriceTextBox.Location = New System.Drawing.Point(794, 162)
        Me.ShipC_runitpriceTextBox.Name = "ShipC_runitpriceTextBox"
        Me.ShipC_runitpriceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipC_runitpriceTextBox.TabIndex = 287
        '
        'ShipC_funitpriceTextBoxLabel
        '
        ShipC_funitpriceTextBoxLabel.AutoSize = True
        ShipC_funitpriceTextBoxLabel.Location = New System.Drawing.Point(6, 191)
        ShipC_funitpriceTextBoxLabel.Name = "ShipC_funitpriceTextBoxLabel"
        ShipC_funitpriceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipC_funitpriceTextBoxLabel.Text = "Ship Final Price"
        '
        'ShipC_funitpriceTextBox
        '
        Me.ShipC_funitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ShipC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ShipC_funitpriceTextBox.Location = New System.Drawing.Point(98, 188)
        Me.ShipC_funitpriceTextBox.Name = "ShipC_funitpriceTextBox"
        Me.ShipC_funitpriceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipC_funitpriceTextBox.TabIndex = 288
        '
        'ShipC_subtotalTextBoxLabel
        '
        ShipC_subtotalTextBoxLabel.AutoSize = True
        ShipC_subtotalTextBoxLabel.Location = New System.Drawing.Point(238, 191)
        ShipC_subtotalTextBoxLabel.Name = "ShipC_subtotalTextBoxLabel"
        ShipC_subtotalTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipC_subtotalTextBoxLabel.Text = "Ship Sub Total"
        '
        'ShipC_subtotalTextBox
        '
        Me.ShipC_subtotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ShipC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ShipC_subtotalTextBox.Location = New System.Drawing.Point(330, 188)
        Me.ShipC_subtotalTextBox.Name = "ShipC_subtotalTextBox"
        Me.ShipC_subtotalTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipC_subtotalTextBox.TabIndex = 289
        '
        'ShipC_totpriceTextBoxLabel
        '
        ShipC_totpriceTextBoxLabel.AutoSize = True
        ShipC_totpriceTextBoxLabel.Location = New System.Drawing.Point(470, 191)
        ShipC_totpriceTextBoxLabel.Name = "ShipC_totpriceTextBoxLabel"
        ShipC_totpriceTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ShipC_totpriceTextBoxLabel.Text = "Ship Price"
        '
        'ShipC_totpriceTextBox
        '
        Me.ShipC_totpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ShipC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ShipC_totpriceTextBox.Location = New System.Drawing.Point(562, 188)
        Me.ShipC_totpriceTextBox.Name = "ShipC_totpriceTextBox"
        Me.ShipC_totpriceTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ShipC_totpriceTextBox.TabIndex = 290
        '
        'InvC_invnoTextBoxLabel
        '
        InvC_invnoTextBoxLabel.AutoSize = True
        InvC_invnoTextBoxLabel.Location = New System.Drawing.Point(702, 191)
        InvC_invnoTextBoxLabel.Name = "InvC_invnoTextBoxLabel"
        InvC_invnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        InvC_invnoTextBoxLabel.Text = "Inv Order No"
        '
        'InvC_invnoTextBox
        '
        Me.InvC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.InvC_invnoTextBox.Location = New System.Drawing.Point(794, 188)
        Me.InvC_invnoTextBox.Name = "InvC_invnoTextBox"
        Me.InvC_invnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.InvC_invnoTextBox.TabIndex = 291
        '
        'm_PostPaymentCheckBox
        '
        Me.m_PostPaymentCheckBox.Location = New System.Drawing.Point(6, 214)
        Me.m_PostPaymentCheckBox.Name = "m_PostPaymentCheckBox"
        Me.m_PostPaymentCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.m_PostPaymentCheckBox.TabIndex = 292
        Me.m_PostPaymentCheckBox.Text = "Post Payment"
        Me.m_PostPaymentCheckBox.UseVisualStyleBackColor = True
        '
        'm_PrintCheckBox
        '
        Me.m_PrintCheckBox.Location = New System.Drawing.Point(238, 214)
        Me.m_PrintCheckBox.Name = "m_PrintCheckBox"
        Me.m_PrintCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.m_PrintCheckBox.TabIndex = 293
        Me.m_PrintCheckBox.Text = "Print"
        Me.m_PrintCheckBox.UseVisualStyleBackColor = True
        '
        'm_LoadOutCheckBox
        '
        Me.m_LoadOutCheckBox.Location = New System.Drawing.Point(470, 214)
        Me.m_LoadOutCheckBox.Name = "m_LoadOutCheckBox"
        Me.m_LoadOutCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.m_LoadOutCheckBox.TabIndex = 294
        Me.m_LoadOutCheckBox.Text = "Load Out"
        Me.m_LoadOutCheckBox.UseVisualStyleBackColor = True
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(6, 246)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Size = New System.Drawing.Size(60, 40)
        Me.ShapeContainer7.TabIndex = 295
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape7, Me.RectangleShape6, Me.RectangleShape8})
        Me.ShapeContainer7.TabStop = False
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.Size = New System.Drawing.Size(962, 130)
        Me.InventoryDataGridView.TabIndex = 296
        '
        'SubInvtListDataGridView
        '
        Me.SubInvtListDataGridView.DataSource = Me.SubInvtListBindingSource
        Me.SubInvtListDataGridView.Location = New System.Drawing.Point(6, 142)
        Me.SubInvtListDataGridView.Name = "SubInvtListDataGridView"
        Me.SubInvtListDataGridView.Size = New System.Drawing.Size(962, 110)
        Me.SubInvtListDataGridView.TabIndex = 297
        '
        'm_WarehouseCheckBox
        '
        Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(6, 258)
        Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
        Me.m_WarehouseCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.m_WarehouseCheckBox.TabIndex = 298
        Me.m_WarehouseCheckBox.Text = "Warehouse"
        Me.m_WarehouseCheckBox.UseVisualStyleBackColor = True
        '
        'm_CatalogRadio
        '
        Me.m_CatalogRadio.Location = New System.Drawing.Point(238, 258)
        Me.m_CatalogRadio.Name = "m_CatalogRadio"
        Me.m_CatalogRadio.Size = New System.Drawing.Size(224, 22)
        Me.m_CatalogRadio.TabIndex = 299
        Me.m_CatalogRadio.Text = "Catalog"
        Me.m_CatalogRadio.UseVisualStyleBackColor = True
        '
        'm_AuxRadio
        '
        Me.m_AuxRadio.Location = New System.Drawing.Point(470, 258)
        Me.m_AuxRadio.Name = "m_AuxRadio"
        Me.m_AuxRadio.Size = New System.Drawing.Size(224, 22)
        Me.m_AuxRadio.TabIndex = 300
        Me.m_AuxRadio.Text = "Aux"
        Me.m_AuxRadio.UseVisualStyleBackColor = True
        '
        'm_VPNRadio
        '
        Me.m_VPNRadio.Location = New System.Drawing.Point(702, 258)
        Me.m_VPNRadio.Name = "m_VPNRadio"
        Me.m_VPNRadio.Size = New System.Drawing.Size(224, 22)
        Me.m_VPNRadio.TabIndex = 301
        Me.m_VPNRadio.Text = "VPN"
        Me.m_VPNRadio.UseVisualStyleBackColor = True
        '
        'm_DescripRadio
        '
        Me.m_DescripRadio.Location = New System.Drawing.Point(6, 284)
        Me.m_DescripRadio.Name = "m_DescripRadio"
        Me.m_DescripRadio.Size = New System.Drawing.Size(224, 22)
        Me.m_DescripRadio.TabIndex = 302
        Me.m_DescripRadio.Text = "Descrip"
        Me.m_DescripRadio.UseVisualStyleBackColor = True
        '
        'm_ItemNoRadio
        '
        Me.m_ItemNoRadio.Location = New System.Drawing.Point(238, 284)
        Me.m_ItemNoRadio.Name = "m_ItemNoRadio"
        Me.m_ItemNoRadio.Size = New System.Drawing.Size(224, 22)
        Me.m_ItemNoRadio.TabIndex = 303
        Me.m_ItemNoRadio.Text = "Item No"
        Me.m_ItemNoRadio.UseVisualStyleBackColor = True
        '
        'm_TypeIDFilterLabel
        '
        m_TypeIDFilterLabel.AutoSize = True
        m_TypeIDFilterLabel.Location = New System.Drawing.Point(470, 287)
        m_TypeIDFilterLabel.Name = "m_TypeIDFilterLabel"
        m_TypeIDFilterLabel.Size = New System.Drawing.Size(88, 13)
        m_TypeIDFilterLabel.Text = "Type IDFilter"
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(562, 284)
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(132, 20)
        Me.m_TypeIDFilter.TabIndex = 304
        '
        'ItemC_altitemsTextBoxLabel
        '
        ItemC_altitemsTextBoxLabel.AutoSize = True
        ItemC_altitemsTextBoxLabel.Location = New System.Drawing.Point(702, 287)
        ItemC_altitemsTextBoxLabel.Name = "ItemC_altitemsTextBoxLabel"
        ItemC_altitemsTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altitemsTextBoxLabel.Text = "Item Altitems"
        '
        'ItemC_altitemsTextBox
        '
        Me.ItemC_altitemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altitems", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altitemsTextBox.Location = New System.Drawing.Point(794, 284)
        Me.ItemC_altitemsTextBox.Name = "ItemC_altitemsTextBox"
        Me.ItemC_altitemsTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altitemsTextBox.TabIndex = 305
        '
        'ItemC_auxitemnoTextBoxLabel
        '
        ItemC_auxitemnoTextBoxLabel.AutoSize = True
        ItemC_auxitemnoTextBoxLabel.Location = New System.Drawing.Point(6, 313)
        ItemC_auxitemnoTextBoxLabel.Name = "ItemC_auxitemnoTextBoxLabel"
        ItemC_auxitemnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_auxitemnoTextBoxLabel.Text = "Item Aux Item"
        '
        'ItemC_auxitemnoTextBox
        '
        Me.ItemC_auxitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_auxitemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_auxitemnoTextBox.Location = New System.Drawing.Point(98, 310)
        Me.ItemC_auxitemnoTextBox.Name = "ItemC_auxitemnoTextBox"
        Me.ItemC_auxitemnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_auxitemnoTextBox.TabIndex = 306
        '
        'ItemC_vpartnoTextBoxLabel
        '
        ItemC_vpartnoTextBoxLabel.AutoSize = True
        ItemC_vpartnoTextBoxLabel.Location = New System.Drawing.Point(238, 313)
        ItemC_vpartnoTextBoxLabel.Name = "ItemC_vpartnoTextBoxLabel"
        ItemC_vpartnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_vpartnoTextBoxLabel.Text = "Item Vendor Part"
        '
        'ItemC_vpartnoTextBox
        '
        Me.ItemC_vpartnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vpartno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_vpartnoTextBox.Location = New System.Drawing.Point(330, 310)
        Me.ItemC_vpartnoTextBox.Name = "ItemC_vpartnoTextBox"
        Me.ItemC_vpartnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_vpartnoTextBox.TabIndex = 307
        '
        'ItemC_catalogTextBoxLabel
        '
        ItemC_catalogTextBoxLabel.AutoSize = True
        ItemC_catalogTextBoxLabel.Location = New System.Drawing.Point(470, 313)
        ItemC_catalogTextBoxLabel.Name = "ItemC_catalogTextBoxLabel"
        ItemC_catalogTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_catalogTextBoxLabel.Text = "Item Catalog"
        '
        'ItemC_catalogTextBox
        '
        Me.ItemC_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_catalogTextBox.Location = New System.Drawing.Point(562, 310)
        Me.ItemC_catalogTextBox.Name = "ItemC_catalogTextBox"
        Me.ItemC_catalogTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_catalogTextBox.TabIndex = 308
        '
        'ItemC_vendnoTextBoxLabel
        '
        ItemC_vendnoTextBoxLabel.AutoSize = True
        ItemC_vendnoTextBoxLabel.Location = New System.Drawing.Point(702, 313)
        ItemC_vendnoTextBoxLabel.Name = "ItemC_vendnoTextBoxLabel"
        ItemC_vendnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_vendnoTextBoxLabel.Text = "Item Vendor"
        '
        'ItemC_vendnoTextBox
        '
        Me.ItemC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_vendnoTextBox.Location = New System.Drawing.Point(794, 310)
        Me.ItemC_vendnoTextBox.Name = "ItemC_vendnoTextBox"
        Me.ItemC_vendnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_vendnoTextBox.TabIndex = 309
        '
        'ItemC_locationTextBoxLabel
        '
        ItemC_locationTextBoxLabel.AutoSize = True
        ItemC_locationTextBoxLabel.Location = New System.Drawing.Point(6, 339)
        ItemC_locationTextBoxLabel.Name = "ItemC_locationTextBoxLabel"
        ItemC_locationTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_locationTextBoxLabel.Text = "Item Location"
        '
        'ItemC_locationTextBox
        '
        Me.ItemC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_locationTextBox.Location = New System.Drawing.Point(98, 336)
        Me.ItemC_locationTextBox.Name = "ItemC_locationTextBox"
        Me.ItemC_locationTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_locationTextBox.TabIndex = 310
        '
        'ItemC_descripTextBoxLabel
        '
        ItemC_descripTextBoxLabel.AutoSize = True
        ItemC_descripTextBoxLabel.Location = New System.Drawing.Point(238, 339)
        ItemC_descripTextBoxLabel.Name = "ItemC_descripTextBoxLabel"
        ItemC_descripTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_descripTextBoxLabel.Text = "Item Description"
        '
        'ItemC_descripTextBox
        '
        Me.ItemC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_descripTextBox.Location = New System.Drawing.Point(330, 336)
        Me.ItemC_descripTextBox.Name = "ItemC_descripTextBox"
        Me.ItemC_descripTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_descripTextBox.TabIndex = 311
        '
        'ItemC_itemnoTextBoxLabel
        '
        ItemC_itemnoTextBoxLabel.AutoSize = True
        ItemC_itemnoTextBoxLabel.Location = New System.Drawing.Point(470, 339)
        ItemC_itemnoTextBoxLabel.Name = "ItemC_itemnoTextBoxLabel"
        ItemC_itemnoTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_itemnoTextBoxLabel.Text = "Item Item No"
        '
        'ItemC_itemnoTextBox
        '
        Me.ItemC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_itemnoTextBox.Location = New System.Drawing.Point(562, 336)
        Me.ItemC_itemnoTextBox.Name = "ItemC_itemnoTextBox"
        Me.ItemC_itemnoTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_itemnoTextBox.TabIndex = 312
        '
        'ItemC_dteupdatedTextBoxLabel
        '
        ItemC_dteupdatedTextBoxLabel.AutoSize = True
        ItemC_dteupdatedTextBoxLabel.Location = New System.Drawing.Point(702, 339)
        ItemC_dteupdatedTextBoxLabel.Name = "ItemC_dteupdatedTextBoxLabel"
        ItemC_dteupdatedTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_dteupdatedTextBoxLabel.Text = "Item Updated"
        '
        'ItemC_dteupdatedTextBox
        '
        Me.ItemC_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dteupdatedTextBox.Location = New System.Drawing.Point(794, 336)
        Me.ItemC_dteupdatedTextBox.Name = "ItemC_dteupdatedTextBox"
        Me.ItemC_dteupdatedTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_dteupdatedTextBox.TabIndex = 313
        '
        'ItemC_dteaddedTextBoxLabel
        '
        ItemC_dteaddedTextBoxLabel.AutoSize = True
        ItemC_dteaddedTextBoxLabel.Location = New System.Drawing.Point(6, 365)
        ItemC_dteaddedTextBoxLabel.Name = "ItemC_dteaddedTextBoxLabel"
        ItemC_dteaddedTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_dteaddedTextBoxLabel.Text = "Item Added"
        '
        'ItemC_dteaddedTextBox
        '
        Me.ItemC_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dteaddedTextBox.Location = New System.Drawing.Point(98, 362)
        Me.ItemC_dteaddedTextBox.Name = "ItemC_dteaddedTextBox"
        Me.ItemC_dteaddedTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_dteaddedTextBox.TabIndex = 314
        '
        'ItemC_avgboxTextBoxLabel
        '
        ItemC_avgboxTextBoxLabel.AutoSize = True
        ItemC_avgboxTextBoxLabel.Location = New System.Drawing.Point(238, 365)
        ItemC_avgboxTextBoxLabel.Name = "ItemC_avgboxTextBoxLabel"
        ItemC_avgboxTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_avgboxTextBoxLabel.Text = "Item Avg Box"
        '
        'ItemC_avgboxTextBox
        '
        Me.ItemC_avgboxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_avgboxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_avgbox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_avgboxTextBox.Location = New System.Drawing.Point(330, 362)
        Me.ItemC_avgboxTextBox.Name = "ItemC_avgboxTextBox"
        Me.ItemC_avgboxTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_avgboxTextBox.TabIndex = 315
        '
        'ItemC_dteprcchgTextBoxLabel
        '
        ItemC_dteprcchgTextBoxLabel.AutoSize = True
        ItemC_dteprcchgTextBoxLabel.Location = New System.Drawing.Point(470, 365)
        ItemC_dteprcchgTextBoxLabel.Name = "ItemC_dteprcchgTextBoxLabel"
        ItemC_dteprcchgTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_dteprcchgTextBoxLabel.Text = "Item Dteprcchg"
        '
        'ItemC_dteprcchgTextBox
        '
        Me.ItemC_dteprcchgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteprcchg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dteprcchgTextBox.Location = New System.Drawing.Point(562, 362)
        Me.ItemC_dteprcchgTextBox.Name = "ItemC_dteprcchgTextBox"
        Me.ItemC_dteprcchgTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_dteprcchgTextBox.TabIndex = 316
        '
        'ItemC_dtepoetaTextBoxLabel
        '
        ItemC_dtepoetaTextBoxLabel.AutoSize = True
        ItemC_dtepoetaTextBoxLabel.Location = New System.Drawing.Point(702, 365)
        ItemC_dtepoetaTextBoxLabel.Name = "ItemC_dtepoetaTextBoxLabel"
        ItemC_dtepoetaTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_dtepoetaTextBoxLabel.Text = "Item Dtepoeta"
        '
        'ItemC_dtepoetaTextBox
        '
        Me.ItemC_dtepoetaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemC_dtepoetaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtepoeta", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "MM/dd/yyyy"))
        Me.ItemC_dtepoetaTextBox.Location = New System.Drawing.Point(794, 362)
        Me.ItemC_dtepoetaTextBox.Name = "ItemC_dtepoetaTextBox"
        Me.ItemC_dtepoetaTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_dtepoetaTextBox.TabIndex = 317
        '
        'm_AvailableTextBoxLabel
        '
        m_AvailableTextBoxLabel.AutoSize = True
        m_AvailableTextBoxLabel.Location = New System.Drawing.Point(6, 391)
        m_AvailableTextBoxLabel.Name = "m_AvailableTextBoxLabel"
        m_AvailableTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        m_AvailableTextBoxLabel.Text = "Available"
        '
        'm_AvailableTextBox
        '
        Me.m_AvailableTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.m_AvailableTextBox.Location = New System.Drawing.Point(98, 388)
        Me.m_AvailableTextBox.Name = "m_AvailableTextBox"
        Me.m_AvailableTextBox.Size = New System.Drawing.Size(132, 20)
        Me.m_AvailableTextBox.TabIndex = 318
        '
        'ItemC_alocTextBoxLabel
        '
        ItemC_alocTextBoxLabel.AutoSize = True
        ItemC_alocTextBoxLabel.Location = New System.Drawing.Point(238, 391)
        ItemC_alocTextBoxLabel.Name = "ItemC_alocTextBoxLabel"
        ItemC_alocTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_alocTextBoxLabel.Text = "Item Allocated"
        '
        'ItemC_alocTextBox
        '
        Me.ItemC_alocTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_alocTextBox.Location = New System.Drawing.Point(330, 388)
        Me.ItemC_alocTextBox.Name = "ItemC_alocTextBox"
        Me.ItemC_alocTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_alocTextBox.TabIndex = 319
        '
        'ItemC_onhandTextBoxLabel
        '
        ItemC_onhandTextBoxLabel.AutoSize = True
        ItemC_onhandTextBoxLabel.Location = New System.Drawing.Point(470, 391)
        ItemC_onhandTextBoxLabel.Name = "ItemC_onhandTextBoxLabel"
        ItemC_onhandTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_onhandTextBoxLabel.Text = "Item On Hand"
        '
        'ItemC_onhandTextBox
        '
        Me.ItemC_onhandTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_onhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_onhandTextBox.Location = New System.Drawing.Point(562, 388)
        Me.ItemC_onhandTextBox.Name = "ItemC_onhandTextBox"
        Me.ItemC_onhandTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_onhandTextBox.TabIndex = 320
        '
        'ItemC_onorderTextBoxLabel
        '
        ItemC_onorderTextBoxLabel.AutoSize = True
        ItemC_onorderTextBoxLabel.Location = New System.Drawing.Point(702, 391)
        ItemC_onorderTextBoxLabel.Name = "ItemC_onorderTextBoxLabel"
        ItemC_onorderTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_onorderTextBoxLabel.Text = "Item On Order"
        '
        'ItemC_onorderTextBox
        '
        Me.ItemC_onorderTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_onorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_onorderTextBox.Location = New System.Drawing.Point(794, 388)
        Me.ItemC_onorderTextBox.Name = "ItemC_onorderTextBox"
        Me.ItemC_onorderTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_onorderTextBox.TabIndex = 321
        '
        'ItemC_altqty2TextBoxLabel
        '
        ItemC_altqty2TextBoxLabel.AutoSize = True
        ItemC_altqty2TextBoxLabel.Location = New System.Drawing.Point(6, 417)
        ItemC_altqty2TextBoxLabel.Name = "ItemC_altqty2TextBoxLabel"
        ItemC_altqty2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altqty2TextBoxLabel.Text = "Item Altqty2"
        '
        'ItemC_altqty2TextBox
        '
        Me.ItemC_altqty2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.ItemC_altqty2TextBox.Location = New System.Drawing.Point(98, 414)
        Me.ItemC_altqty2TextBox.Name = "ItemC_altqty2TextBox"
        Me.ItemC_altqty2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altqty2TextBox.TabIndex = 322
        '
        'ItemC_altqty1TextBoxLabel
        '
        ItemC_altqty1TextBoxLabel.AutoSize = True
        ItemC_altqty1TextBoxLabel.Location = New System.Drawing.Point(238, 417)
        ItemC_altqty1TextBoxLabel.Name = "ItemC_altqty1TextBoxLabel"
        ItemC_altqty1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altqty1TextBoxLabel.Text = "Item Altqty1"
        '
        'ItemC_altqty1TextBox
        '
        Me.ItemC_altqty1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.ItemC_altqty1TextBox.Location = New System.Drawing.Point(330, 414)
        Me.ItemC_altqty1TextBox.Name = "ItemC_altqty1TextBox"
        Me.ItemC_altqty1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altqty1TextBox.TabIndex = 323
        '
        'ItemC_price5TextBoxLabel
        '
        ItemC_price5TextBoxLabel.AutoSize = True
        ItemC_price5TextBoxLabel.Location = New System.Drawing.Point(470, 417)
        ItemC_price5TextBoxLabel.Name = "ItemC_price5TextBoxLabel"
        ItemC_price5TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_price5TextBoxLabel.Text = "Item Price5"
        '
        'ItemC_price5TextBox
        '
        Me.ItemC_price5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_price5TextBox.Location = New System.Drawing.Point(562, 414)
        Me.ItemC_price5TextBox.Name = "ItemC_price5TextBox"
        Me.ItemC_price5TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_price5TextBox.TabIndex = 324
        '
        'ItemC_price3TextBoxLabel
        '
        ItemC_price3TextBoxLabel.AutoSize = True
        ItemC_price3TextBoxLabel.Location = New System.Drawing.Point(702, 417)
        ItemC_price3TextBoxLabel.Name = "ItemC_price3TextBoxLabel"
        ItemC_price3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_price3TextBoxLabel.Text = "Item Price3"
        '
        'ItemC_price3TextBox
        '
        Me.ItemC_price3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_price3TextBox.Location = New System.Drawing.Point(794, 414)
        Me.ItemC_price3TextBox.Name = "ItemC_price3TextBox"
        Me.ItemC_price3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_price3TextBox.TabIndex = 325
        '
        'ItemC_price2TextBoxLabel
        '
        ItemC_price2TextBoxLabel.AutoSize = True
        ItemC_price2TextBoxLabel.Location = New System.Drawing.Point(6, 443)
        ItemC_price2TextBoxLabel.Name = "ItemC_price2TextBoxLabel"
        ItemC_price2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_price2TextBoxLabel.Text = "Item Price2"
        '
        'ItemC_price2TextBox
        '
        Me.ItemC_price2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_price2TextBox.Location = New System.Drawing.Point(98, 440)
        Me.ItemC_price2TextBox.Name = "ItemC_price2TextBox"
        Me.ItemC_price2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_price2TextBox.TabIndex = 326
        '
        'ItemC_price1TextBoxLabel
        '
        ItemC_price1TextBoxLabel.AutoSize = True
        ItemC_price1TextBoxLabel.Location = New System.Drawing.Point(238, 443)
        ItemC_price1TextBoxLabel.Name = "ItemC_price1TextBoxLabel"
        ItemC_price1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_price1TextBoxLabel.Text = "Item Price 1"
        '
        'ItemC_price1TextBox
        '
        Me.ItemC_price1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_price1TextBox.Location = New System.Drawing.Point(330, 440)
        Me.ItemC_price1TextBox.Name = "ItemC_price1TextBox"
        Me.ItemC_price1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_price1TextBox.TabIndex = 327
        '
        'ItemC_discontinuedCheckBox
        '
        Me.ItemC_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_discontinued", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_discontinuedCheckBox.Location = New System.Drawing.Point(470, 440)
        Me.ItemC_discontinuedCheckBox.Name = "ItemC_discontinuedCheckBox"
        Me.ItemC_discontinuedCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.ItemC_discontinuedCheckBox.TabIndex = 328
        Me.ItemC_discontinuedCheckBox.Text = "Discontinued"
        Me.ItemC_discontinuedCheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altqty4TextBoxLabel
        '
        ItemC_altqty4TextBoxLabel.AutoSize = True
        ItemC_altqty4TextBoxLabel.Location = New System.Drawing.Point(702, 443)
        ItemC_altqty4TextBoxLabel.Name = "ItemC_altqty4TextBoxLabel"
        ItemC_altqty4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altqty4TextBoxLabel.Text = "Item Altqty4"
        '
        'ItemC_altqty4TextBox
        '
        Me.ItemC_altqty4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.ItemC_altqty4TextBox.Location = New System.Drawing.Point(794, 440)
        Me.ItemC_altqty4TextBox.Name = "ItemC_altqty4TextBox"
        Me.ItemC_altqty4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altqty4TextBox.TabIndex = 329
        '
        'ItemC_altqty3TextBoxLabel
        '
        ItemC_altqty3TextBoxLabel.AutoSize = True
        ItemC_altqty3TextBoxLabel.Location = New System.Drawing.Point(6, 469)
        ItemC_altqty3TextBoxLabel.Name = "ItemC_altqty3TextBoxLabel"
        ItemC_altqty3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altqty3TextBoxLabel.Text = "Item Altqty3"
        '
        'ItemC_altqty3TextBox
        '
        Me.ItemC_altqty3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N0"))
        Me.ItemC_altqty3TextBox.Location = New System.Drawing.Point(98, 466)
        Me.ItemC_altqty3TextBox.Name = "ItemC_altqty3TextBox"
        Me.ItemC_altqty3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altqty3TextBox.TabIndex = 330
        '
        'ItemC_altprice4TextBoxLabel
        '
        ItemC_altprice4TextBoxLabel.AutoSize = True
        ItemC_altprice4TextBoxLabel.Location = New System.Drawing.Point(238, 469)
        ItemC_altprice4TextBoxLabel.Name = "ItemC_altprice4TextBoxLabel"
        ItemC_altprice4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altprice4TextBoxLabel.Text = "Item Altprice4"
        '
        'ItemC_altprice4TextBox
        '
        Me.ItemC_altprice4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_altprice4TextBox.Location = New System.Drawing.Point(330, 466)
        Me.ItemC_altprice4TextBox.Name = "ItemC_altprice4TextBox"
        Me.ItemC_altprice4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altprice4TextBox.TabIndex = 331
        '
        'ItemC_altprice3TextBoxLabel
        '
        ItemC_altprice3TextBoxLabel.AutoSize = True
        ItemC_altprice3TextBoxLabel.Location = New System.Drawing.Point(470, 469)
        ItemC_altprice3TextBoxLabel.Name = "ItemC_altprice3TextBoxLabel"
        ItemC_altprice3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altprice3TextBoxLabel.Text = "Item Altprice3"
        '
        'ItemC_altprice3TextBox
        '
        Me.ItemC_altprice3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_altprice3TextBox.Location = New System.Drawing.Point(562, 466)
        Me.ItemC_altprice3TextBox.Name = "ItemC_altprice3TextBox"
        Me.ItemC_altprice3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altprice3TextBox.TabIndex = 332
        '
        'ItemC_altprice2TextBoxLabel
        '
        ItemC_altprice2TextBoxLabel.AutoSize = True
        ItemC_altprice2TextBoxLabel.Location = New System.Drawing.Point(702, 469)
        ItemC_altprice2TextBoxLabel.Name = "ItemC_altprice2TextBoxLabel"
        ItemC_altprice2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altprice2TextBoxLabel.Text = "Item Altprice2"
        '
        'ItemC_altprice2TextBox
        '
        Me.ItemC_altprice2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_altprice2TextBox.Location = New System.Drawing.Point(794, 466)
        Me.ItemC_altprice2TextBox.Name = "ItemC_altprice2TextBox"
        Me.ItemC_altprice2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altprice2TextBox.TabIndex = 333
        '
        'ItemC_altprice1TextBoxLabel
        '
        ItemC_altprice1TextBoxLabel.AutoSize = True
        ItemC_altprice1TextBoxLabel.Location = New System.Drawing.Point(6, 495)
        ItemC_altprice1TextBoxLabel.Name = "ItemC_altprice1TextBoxLabel"
        ItemC_altprice1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altprice1TextBoxLabel.Text = "Item Altprice1"
        '
        'ItemC_altprice1TextBox
        '
        Me.ItemC_altprice1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altprice1TextBox.Location = New System.Drawing.Point(98, 492)
        Me.ItemC_altprice1TextBox.Name = "ItemC_altprice1TextBox"
        Me.ItemC_altprice1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altprice1TextBox.TabIndex = 334
        '
        'ItemC_price4TextBoxLabel
        '
        ItemC_price4TextBoxLabel.AutoSize = True
        ItemC_price4TextBoxLabel.Location = New System.Drawing.Point(238, 495)
        ItemC_price4TextBoxLabel.Name = "ItemC_price4TextBoxLabel"
        ItemC_price4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_price4TextBoxLabel.Text = "Item Price4"
        '
        'ItemC_price4TextBox
        '
        Me.ItemC_price4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ItemC_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N2"))
        Me.ItemC_price4TextBox.Location = New System.Drawing.Point(330, 492)
        Me.ItemC_price4TextBox.Name = "ItemC_price4TextBox"
        Me.ItemC_price4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_price4TextBox.TabIndex = 335
        '
        'ItemC_popcodeTextBoxLabel
        '
        ItemC_popcodeTextBoxLabel.AutoSize = True
        ItemC_popcodeTextBoxLabel.Location = New System.Drawing.Point(470, 495)
        ItemC_popcodeTextBoxLabel.Name = "ItemC_popcodeTextBoxLabel"
        ItemC_popcodeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_popcodeTextBoxLabel.Text = "Item Popcode"
        '
        'ItemC_popcodeTextBox
        '
        Me.ItemC_popcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_popcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_popcodeTextBox.Location = New System.Drawing.Point(562, 492)
        Me.ItemC_popcodeTextBox.Name = "ItemC_popcodeTextBox"
        Me.ItemC_popcodeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_popcodeTextBox.TabIndex = 336
        '
        'ItemC_colorTextBoxLabel
        '
        ItemC_colorTextBoxLabel.AutoSize = True
        ItemC_colorTextBoxLabel.Location = New System.Drawing.Point(702, 495)
        ItemC_colorTextBoxLabel.Name = "ItemC_colorTextBoxLabel"
        ItemC_colorTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_colorTextBoxLabel.Text = "Item Color"
        '
        'ItemC_colorTextBox
        '
        Me.ItemC_colorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_colorTextBox.Location = New System.Drawing.Point(794, 492)
        Me.ItemC_colorTextBox.Name = "ItemC_colorTextBox"
        Me.ItemC_colorTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_colorTextBox.TabIndex = 337
        '
        'ItemC_taxableCheckBox
        '
        Me.ItemC_taxableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_taxableCheckBox.Location = New System.Drawing.Point(6, 518)
        Me.ItemC_taxableCheckBox.Name = "ItemC_taxableCheckBox"
        Me.ItemC_taxableCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.ItemC_taxableCheckBox.TabIndex = 338
        Me.ItemC_taxableCheckBox.Text = "Taxable"
        Me.ItemC_taxableCheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_classTextBoxLabel
        '
        ItemC_classTextBoxLabel.AutoSize = True
        ItemC_classTextBoxLabel.Location = New System.Drawing.Point(238, 521)
        ItemC_classTextBoxLabel.Name = "ItemC_classTextBoxLabel"
        ItemC_classTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_classTextBoxLabel.Text = "Item Class"
        '
        'ItemC_classTextBox
        '
        Me.ItemC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_classTextBox.Location = New System.Drawing.Point(330, 518)
        Me.ItemC_classTextBox.Name = "ItemC_classTextBox"
        Me.ItemC_classTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_classTextBox.TabIndex = 339
        '
        'ItemC_typeTextBoxLabel
        '
        ItemC_typeTextBoxLabel.AutoSize = True
        ItemC_typeTextBoxLabel.Location = New System.Drawing.Point(470, 521)
        ItemC_typeTextBoxLabel.Name = "ItemC_typeTextBoxLabel"
        ItemC_typeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_typeTextBoxLabel.Text = "Item Type"
        '
        'ItemC_typeTextBox
        '
        Me.ItemC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_typeTextBox.Location = New System.Drawing.Point(562, 518)
        Me.ItemC_typeTextBox.Name = "ItemC_typeTextBox"
        Me.ItemC_typeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_typeTextBox.TabIndex = 340
        '
        'ItemC_iwidthTextBoxLabel
        '
        ItemC_iwidthTextBoxLabel.AutoSize = True
        ItemC_iwidthTextBoxLabel.Location = New System.Drawing.Point(702, 521)
        ItemC_iwidthTextBoxLabel.Name = "ItemC_iwidthTextBoxLabel"
        ItemC_iwidthTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_iwidthTextBoxLabel.Text = "Item Iwidth"
        '
        'ItemC_iwidthTextBox
        '
        Me.ItemC_iwidthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ItemC_iwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_iwidthTextBox.Location = New System.Drawing.Point(794, 518)
        Me.ItemC_iwidthTextBox.Name = "ItemC_iwidthTextBox"
        Me.ItemC_iwidthTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_iwidthTextBox.TabIndex = 341
        '
        'ItemC_altuom3TextBoxLabel
        '
        ItemC_altuom3TextBoxLabel.AutoSize = True
        ItemC_altuom3TextBoxLabel.Location = New System.Drawing.Point(6, 547)
        ItemC_altuom3TextBoxLabel.Name = "ItemC_altuom3TextBoxLabel"
        ItemC_altuom3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altuom3TextBoxLabel.Text = "Item Altuom3"
        '
        'ItemC_altuom3TextBox
        '
        Me.ItemC_altuom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom3TextBox.Location = New System.Drawing.Point(98, 544)
        Me.ItemC_altuom3TextBox.Name = "ItemC_altuom3TextBox"
        Me.ItemC_altuom3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altuom3TextBox.TabIndex = 342
        '
        'ItemC_altuom2TextBoxLabel
        '
        ItemC_altuom2TextBoxLabel.AutoSize = True
        ItemC_altuom2TextBoxLabel.Location = New System.Drawing.Point(238, 547)
        ItemC_altuom2TextBoxLabel.Name = "ItemC_altuom2TextBoxLabel"
        ItemC_altuom2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altuom2TextBoxLabel.Text = "Item Altuom2"
        '
        'ItemC_altuom2TextBox
        '
        Me.ItemC_altuom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom2TextBox.Location = New System.Drawing.Point(330, 544)
        Me.ItemC_altuom2TextBox.Name = "ItemC_altuom2TextBox"
        Me.ItemC_altuom2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altuom2TextBox.TabIndex = 343
        '
        'ItemC_altuom1TextBoxLabel
        '
        ItemC_altuom1TextBoxLabel.AutoSize = True
        ItemC_altuom1TextBoxLabel.Location = New System.Drawing.Point(470, 547)
        ItemC_altuom1TextBoxLabel.Name = "ItemC_altuom1TextBoxLabel"
        ItemC_altuom1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altuom1TextBoxLabel.Text = "Item Altuom1"
        '
        'ItemC_altuom1TextBox
        '
        Me.ItemC_altuom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom1TextBox.Location = New System.Drawing.Point(562, 544)
        Me.ItemC_altuom1TextBox.Name = "ItemC_altuom1TextBox"
        Me.ItemC_altuom1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altuom1TextBox.TabIndex = 344
        '
        'ItemC_costTextBoxLabel
        '
        ItemC_costTextBoxLabel.AutoSize = True
        ItemC_costTextBoxLabel.Location = New System.Drawing.Point(702, 547)
        ItemC_costTextBoxLabel.Name = "ItemC_costTextBoxLabel"
        ItemC_costTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_costTextBoxLabel.Text = "Item Cost"
        '
        'ItemC_costTextBox
        '
        Me.ItemC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_costTextBox.Location = New System.Drawing.Point(794, 544)
        Me.ItemC_costTextBox.Name = "ItemC_costTextBox"
        Me.ItemC_costTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_costTextBox.TabIndex = 345
        '
        'ItemC_uomTextBoxLabel
        '
        ItemC_uomTextBoxLabel.AutoSize = True
        ItemC_uomTextBoxLabel.Location = New System.Drawing.Point(6, 573)
        ItemC_uomTextBoxLabel.Name = "ItemC_uomTextBoxLabel"
        ItemC_uomTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_uomTextBoxLabel.Text = "Item U/M"
        '
        'ItemC_uomTextBox
        '
        Me.ItemC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_uomTextBox.Location = New System.Drawing.Point(98, 570)
        Me.ItemC_uomTextBox.Name = "ItemC_uomTextBox"
        Me.ItemC_uomTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_uomTextBox.TabIndex = 346
        '
        'ItemC_altdisc4CheckBox
        '
        Me.ItemC_altdisc4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc4CheckBox.Location = New System.Drawing.Point(238, 570)
        Me.ItemC_altdisc4CheckBox.Name = "ItemC_altdisc4CheckBox"
        Me.ItemC_altdisc4CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.ItemC_altdisc4CheckBox.TabIndex = 347
        Me.ItemC_altdisc4CheckBox.Text = "Altdisc4"
        Me.ItemC_altdisc4CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc3CheckBox
        '
        Me.ItemC_altdisc3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc3CheckBox.Location = New System.Drawing.Point(470, 570)
        Me.ItemC_altdisc3CheckBox.Name = "ItemC_altdisc3CheckBox"
        Me.ItemC_altdisc3CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.ItemC_altdisc3CheckBox.TabIndex = 348
        Me.ItemC_altdisc3CheckBox.Text = "Altdisc3"
        Me.ItemC_altdisc3CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc2CheckBox
        '
        Me.ItemC_altdisc2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc2CheckBox.Location = New System.Drawing.Point(702, 570)
        Me.ItemC_altdisc2CheckBox.Name = "ItemC_altdisc2CheckBox"
        Me.ItemC_altdisc2CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.ItemC_altdisc2CheckBox.TabIndex = 349
        Me.ItemC_altdisc2CheckBox.Text = "Altdisc2"
        Me.ItemC_altdisc2CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc1CheckBox
        '
        Me.ItemC_altdisc1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altdisc1CheckBox.Location = New System.Drawing.Point(6, 596)
        Me.ItemC_altdisc1CheckBox.Name = "ItemC_altdisc1CheckBox"
        Me.ItemC_altdisc1CheckBox.Size = New System.Drawing.Size(224, 22)
        Me.ItemC_altdisc1CheckBox.TabIndex = 350
        Me.ItemC_altdisc1CheckBox.Text = "Altdisc1"
        Me.ItemC_altdisc1CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_mcrabbetTextBoxLabel
        '
        ItemC_mcrabbetTextBoxLabel.AutoSize = True
        ItemC_mcrabbetTextBoxLabel.Location = New System.Drawing.Point(238, 599)
        ItemC_mcrabbetTextBoxLabel.Name = "ItemC_mcrabbetTextBoxLabel"
        ItemC_mcrabbetTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_mcrabbetTextBoxLabel.Text = "Item Mcrabbet"
        '
        'ItemC_mcrabbetTextBox
        '
        Me.ItemC_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcrabbet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcrabbetTextBox.Location = New System.Drawing.Point(330, 596)
        Me.ItemC_mcrabbetTextBox.Name = "ItemC_mcrabbetTextBox"
        Me.ItemC_mcrabbetTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_mcrabbetTextBox.TabIndex = 351
        '
        'ItemC_mcheightTextBoxLabel
        '
        ItemC_mcheightTextBoxLabel.AutoSize = True
        ItemC_mcheightTextBoxLabel.Location = New System.Drawing.Point(470, 599)
        ItemC_mcheightTextBoxLabel.Name = "ItemC_mcheightTextBoxLabel"
        ItemC_mcheightTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_mcheightTextBoxLabel.Text = "Item Mcheight"
        '
        'ItemC_mcheightTextBox
        '
        Me.ItemC_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcheight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcheightTextBox.Location = New System.Drawing.Point(562, 596)
        Me.ItemC_mcheightTextBox.Name = "ItemC_mcheightTextBox"
        Me.ItemC_mcheightTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_mcheightTextBox.TabIndex = 352
        '
        'ItemC_mcwidthTextBoxLabel
        '
        ItemC_mcwidthTextBoxLabel.AutoSize = True
        ItemC_mcwidthTextBoxLabel.Location = New System.Drawing.Point(702, 599)
        ItemC_mcwidthTextBoxLabel.Name = "ItemC_mcwidthTextBoxLabel"
        ItemC_mcwidthTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_mcwidthTextBoxLabel.Text = "Item Mcwidth"
        '
        'ItemC_mcwidthTextBox
        '
        Me.ItemC_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcwidthTextBox.Location = New System.Drawing.Point(794, 596)
        Me.ItemC_mcwidthTextBox.Name = "ItemC_mcwidthTextBox"
        Me.ItemC_mcwidthTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_mcwidthTextBox.TabIndex = 353
        '
        'CmdSetItem
        '
        Me.CmdSetItem.Location = New System.Drawing.Point(6, 622)
        Me.CmdSetItem.Name = "CmdSetItem"
        Me.CmdSetItem.Size = New System.Drawing.Size(224, 22)
        Me.CmdSetItem.TabIndex = 354
        Me.CmdSetItem.Text = "Select Item"
        Me.CmdSetItem.UseVisualStyleBackColor = True
        '
        'ItemC_qty1TextBoxLabel
        '
        ItemC_qty1TextBoxLabel.AutoSize = True
        ItemC_qty1TextBoxLabel.Location = New System.Drawing.Point(238, 625)
        ItemC_qty1TextBoxLabel.Name = "ItemC_qty1TextBoxLabel"
        ItemC_qty1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_qty1TextBoxLabel.Text = "Item Qty1"
        '
        'ItemC_qty1TextBox
        '
        Me.ItemC_qty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty1TextBox.Location = New System.Drawing.Point(330, 622)
        Me.ItemC_qty1TextBox.Name = "ItemC_qty1TextBox"
        Me.ItemC_qty1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_qty1TextBox.TabIndex = 355
        '
        'ItemC_qty3TextBoxLabel
        '
        ItemC_qty3TextBoxLabel.AutoSize = True
        ItemC_qty3TextBoxLabel.Location = New System.Drawing.Point(470, 625)
        ItemC_qty3TextBoxLabel.Name = "ItemC_qty3TextBoxLabel"
        ItemC_qty3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_qty3TextBoxLabel.Text = "Item Qty3"
        '
        'ItemC_qty3TextBox
        '
        Me.ItemC_qty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty3TextBox.Location = New System.Drawing.Point(562, 622)
        Me.ItemC_qty3TextBox.Name = "ItemC_qty3TextBox"
        Me.ItemC_qty3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_qty3TextBox.TabIndex = 356
        '
        'ItemC_qty2TextBoxLabel
        '
        ItemC_qty2TextBoxLabel.AutoSize = True
        ItemC_qty2TextBoxLabel.Location = New System.Drawing.Point(702, 625)
        ItemC_qty2TextBoxLabel.Name = "ItemC_qty2TextBoxLabel"
        ItemC_qty2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_qty2TextBoxLabel.Text = "Item Qty2"
        '
        'ItemC_qty2TextBox
        '
        Me.ItemC_qty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty2TextBox.Location = New System.Drawing.Point(794, 622)
        Me.ItemC_qty2TextBox.Name = "ItemC_qty2TextBox"
        Me.ItemC_qty2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_qty2TextBox.TabIndex = 357
        '
        'ItemC_qty4TextBoxLabel
        '
        ItemC_qty4TextBoxLabel.AutoSize = True
        ItemC_qty4TextBoxLabel.Location = New System.Drawing.Point(6, 651)
        ItemC_qty4TextBoxLabel.Name = "ItemC_qty4TextBoxLabel"
        ItemC_qty4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_qty4TextBoxLabel.Text = "Item Qty4"
        '
        'ItemC_qty4TextBox
        '
        Me.ItemC_qty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty4TextBox.Location = New System.Drawing.Point(98, 648)
        Me.ItemC_qty4TextBox.Name = "ItemC_qty4TextBox"
        Me.ItemC_qty4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_qty4TextBox.TabIndex = 358
        '
        'ItemC_qty5TextBoxLabel
        '
        ItemC_qty5TextBoxLabel.AutoSize = True
        ItemC_qty5TextBoxLabel.Location = New System.Drawing.Point(238, 651)
        ItemC_qty5TextBoxLabel.Name = "ItemC_qty5TextBoxLabel"
        ItemC_qty5TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_qty5TextBoxLabel.Text = "Item Qty5"
        '
        'ItemC_qty5TextBox
        '
        Me.ItemC_qty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_qty5TextBox.Location = New System.Drawing.Point(330, 648)
        Me.ItemC_qty5TextBox.Name = "ItemC_qty5TextBox"
        Me.ItemC_qty5TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_qty5TextBox.TabIndex = 359
        '
        'ItemC_disc5TextBoxLabel
        '
        ItemC_disc5TextBoxLabel.AutoSize = True
        ItemC_disc5TextBoxLabel.Location = New System.Drawing.Point(470, 651)
        ItemC_disc5TextBoxLabel.Name = "ItemC_disc5TextBoxLabel"
        ItemC_disc5TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_disc5TextBoxLabel.Text = "Item Disc5"
        '
        'ItemC_disc5TextBox
        '
        Me.ItemC_disc5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc5TextBox.Location = New System.Drawing.Point(562, 648)
        Me.ItemC_disc5TextBox.Name = "ItemC_disc5TextBox"
        Me.ItemC_disc5TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_disc5TextBox.TabIndex = 360
        '
        'ItemC_disc4TextBoxLabel
        '
        ItemC_disc4TextBoxLabel.AutoSize = True
        ItemC_disc4TextBoxLabel.Location = New System.Drawing.Point(702, 651)
        ItemC_disc4TextBoxLabel.Name = "ItemC_disc4TextBoxLabel"
        ItemC_disc4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_disc4TextBoxLabel.Text = "Item Disc4"
        '
        'ItemC_disc4TextBox
        '
        Me.ItemC_disc4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc4TextBox.Location = New System.Drawing.Point(794, 648)
        Me.ItemC_disc4TextBox.Name = "ItemC_disc4TextBox"
        Me.ItemC_disc4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_disc4TextBox.TabIndex = 361
        '
        'ItemC_disc3TextBoxLabel
        '
        ItemC_disc3TextBoxLabel.AutoSize = True
        ItemC_disc3TextBoxLabel.Location = New System.Drawing.Point(6, 677)
        ItemC_disc3TextBoxLabel.Name = "ItemC_disc3TextBoxLabel"
        ItemC_disc3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_disc3TextBoxLabel.Text = "Item Disc3"
        '
        'ItemC_disc3TextBox
        '
        Me.ItemC_disc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc3TextBox.Location = New System.Drawing.Point(98, 674)
        Me.ItemC_disc3TextBox.Name = "ItemC_disc3TextBox"
        Me.ItemC_disc3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_disc3TextBox.TabIndex = 362
        '
        'ItemC_disc2TextBoxLabel
        '
        ItemC_disc2TextBoxLabel.AutoSize = True
        ItemC_disc2TextBoxLabel.Location = New System.Drawing.Point(238, 677)
        ItemC_disc2TextBoxLabel.Name = "ItemC_disc2TextBoxLabel"
        ItemC_disc2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_disc2TextBoxLabel.Text = "Item Disc2"
        '
        'ItemC_disc2TextBox
        '
        Me.ItemC_disc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc2TextBox.Location = New System.Drawing.Point(330, 674)
        Me.ItemC_disc2TextBox.Name = "ItemC_disc2TextBox"
        Me.ItemC_disc2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_disc2TextBox.TabIndex = 363
        '
        'ItemC_disc1TextBoxLabel
        '
        ItemC_disc1TextBoxLabel.AutoSize = True
        ItemC_disc1TextBoxLabel.Location = New System.Drawing.Point(470, 677)
        ItemC_disc1TextBoxLabel.Name = "ItemC_disc1TextBoxLabel"
        ItemC_disc1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_disc1TextBoxLabel.Text = "Item Disc1"
        '
        'ItemC_disc1TextBox
        '
        Me.ItemC_disc1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_disc1TextBox.Location = New System.Drawing.Point(562, 674)
        Me.ItemC_disc1TextBox.Name = "ItemC_disc1TextBox"
        Me.ItemC_disc1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_disc1TextBox.TabIndex = 364
        '
        'ItemC_nonstockCheckBox
        '
        Me.ItemC_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_nonstock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_nonstockCheckBox.Location = New System.Drawing.Point(702, 674)
        Me.ItemC_nonstockCheckBox.Name = "ItemC_nonstockCheckBox"
        Me.ItemC_nonstockCheckBox.Size = New System.Drawing.Size(224, 22)
        Me.ItemC_nonstockCheckBox.TabIndex = 365
        Me.ItemC_nonstockCheckBox.Text = "Non-Stock"
        Me.ItemC_nonstockCheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_frmtypeTextBoxLabel
        '
        ItemC_frmtypeTextBoxLabel.AutoSize = True
        ItemC_frmtypeTextBoxLabel.Location = New System.Drawing.Point(6, 703)
        ItemC_frmtypeTextBoxLabel.Name = "ItemC_frmtypeTextBoxLabel"
        ItemC_frmtypeTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_frmtypeTextBoxLabel.Text = "Item Frmtype"
        '
        'ItemC_frmtypeTextBox
        '
        Me.ItemC_frmtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_frmtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_frmtypeTextBox.Location = New System.Drawing.Point(98, 700)
        Me.ItemC_frmtypeTextBox.Name = "ItemC_frmtypeTextBox"
        Me.ItemC_frmtypeTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_frmtypeTextBox.TabIndex = 366
        '
        'ItemC_wasteTextBoxLabel
        '
        ItemC_wasteTextBoxLabel.AutoSize = True
        ItemC_wasteTextBoxLabel.Location = New System.Drawing.Point(238, 703)
        ItemC_wasteTextBoxLabel.Name = "ItemC_wasteTextBoxLabel"
        ItemC_wasteTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_wasteTextBoxLabel.Text = "Item Waste"
        '
        'ItemC_wasteTextBox
        '
        Me.ItemC_wasteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_waste", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_wasteTextBox.Location = New System.Drawing.Point(330, 700)
        Me.ItemC_wasteTextBox.Name = "ItemC_wasteTextBox"
        Me.ItemC_wasteTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_wasteTextBox.TabIndex = 367
        '
        'ItemC_keyidTextBoxLabel
        '
        ItemC_keyidTextBoxLabel.AutoSize = True
        ItemC_keyidTextBoxLabel.Location = New System.Drawing.Point(470, 703)
        ItemC_keyidTextBoxLabel.Name = "ItemC_keyidTextBoxLabel"
        ItemC_keyidTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_keyidTextBoxLabel.Text = "Item Key"
        '
        'ItemC_keyidTextBox
        '
        Me.ItemC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_keyidTextBox.Location = New System.Drawing.Point(562, 700)
        Me.ItemC_keyidTextBox.Name = "ItemC_keyidTextBox"
        Me.ItemC_keyidTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_keyidTextBox.TabIndex = 368
        '
        'ItemC_warehouseTextBoxLabel
        '
        ItemC_warehouseTextBoxLabel.AutoSize = True
        ItemC_warehouseTextBoxLabel.Location = New System.Drawing.Point(702, 703)
        ItemC_warehouseTextBoxLabel.Name = "ItemC_warehouseTextBoxLabel"
        ItemC_warehouseTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_warehouseTextBoxLabel.Text = "Item Whse"
        '
        'ItemC_warehouseTextBox
        '
        Me.ItemC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_warehouseTextBox.Location = New System.Drawing.Point(794, 700)
        Me.ItemC_warehouseTextBox.Name = "ItemC_warehouseTextBox"
        Me.ItemC_warehouseTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_warehouseTextBox.TabIndex = 369
        '
        'ItemC_altvnd2TextBoxLabel
        '
        ItemC_altvnd2TextBoxLabel.AutoSize = True
        ItemC_altvnd2TextBoxLabel.Location = New System.Drawing.Point(6, 729)
        ItemC_altvnd2TextBoxLabel.Name = "ItemC_altvnd2TextBoxLabel"
        ItemC_altvnd2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altvnd2TextBoxLabel.Text = "Item Altvnd2"
        '
        'ItemC_altvnd2TextBox
        '
        Me.ItemC_altvnd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altvnd2TextBox.Location = New System.Drawing.Point(98, 726)
        Me.ItemC_altvnd2TextBox.Name = "ItemC_altvnd2TextBox"
        Me.ItemC_altvnd2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altvnd2TextBox.TabIndex = 370
        '
        'ItemC_altvnd1TextBoxLabel
        '
        ItemC_altvnd1TextBoxLabel.AutoSize = True
        ItemC_altvnd1TextBoxLabel.Location = New System.Drawing.Point(238, 729)
        ItemC_altvnd1TextBoxLabel.Name = "ItemC_altvnd1TextBoxLabel"
        ItemC_altvnd1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altvnd1TextBoxLabel.Text = "Item Altvnd1"
        '
        'ItemC_altvnd1TextBox
        '
        Me.ItemC_altvnd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altvnd1TextBox.Location = New System.Drawing.Point(330, 726)
        Me.ItemC_altvnd1TextBox.Name = "ItemC_altvnd1TextBox"
        Me.ItemC_altvnd1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altvnd1TextBox.TabIndex = 371
        '
        'ItemC_altvnd3TextBoxLabel
        '
        ItemC_altvnd3TextBoxLabel.AutoSize = True
        ItemC_altvnd3TextBoxLabel.Location = New System.Drawing.Point(470, 729)
        ItemC_altvnd3TextBoxLabel.Name = "ItemC_altvnd3TextBoxLabel"
        ItemC_altvnd3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_altvnd3TextBoxLabel.Text = "Item Altvnd3"
        '
        'ItemC_altvnd3TextBox
        '
        Me.ItemC_altvnd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altvnd3TextBox.Location = New System.Drawing.Point(562, 726)
        Me.ItemC_altvnd3TextBox.Name = "ItemC_altvnd3TextBox"
        Me.ItemC_altvnd3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_altvnd3TextBox.TabIndex = 372
        '
        'ItemC_costshpTextBoxLabel
        '
        ItemC_costshpTextBoxLabel.AutoSize = True
        ItemC_costshpTextBoxLabel.Location = New System.Drawing.Point(702, 729)
        ItemC_costshpTextBoxLabel.Name = "ItemC_costshpTextBoxLabel"
        ItemC_costshpTextBoxLabel.Size = New System.Drawing.Size(88, 13)
        ItemC_costshpTextBoxLabel.Text = "Item Costshp"
        '
        'ItemC_costshpTextBox
        '
        Me.ItemC_costshpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_costshp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_costshpTextBox.Location = New System.Drawing.Point(794, 726)
        Me.ItemC_costshpTextBox.Name = "ItemC_costshpTextBox"
        Me.ItemC_costshpTextBox.Size = New System.Drawing.Size(132, 20)
        Me.ItemC_costshpTextBox.TabIndex = 373
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(6, 758)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Size = New System.Drawing.Size(60, 40)
        Me.ShapeContainer5.TabIndex = 374
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer5.TabStop = False
        '
        'CmdAdd5
        '
        Me.CmdAdd5.Location = New System.Drawing.Point(6, 6)
        Me.CmdAdd5.Name = "CmdAdd5"
        Me.CmdAdd5.Size = New System.Drawing.Size(224, 22)
        Me.CmdAdd5.TabIndex = 375
        Me.CmdAdd5.Text = "Add5"
        Me.CmdAdd5.UseVisualStyleBackColor = True
        '
        'CmdSubstract5
        '
        Me.CmdSubstract5.Location = New System.Drawing.Point(238, 6)
        Me.CmdSubstract5.Name = "CmdSubstract5"
        Me.CmdSubstract5.Size = New System.Drawing.Size(224, 22)
        Me.CmdSubstract5.TabIndex = 376
        Me.CmdSubstract5.Text = "Substract5"
        Me.CmdSubstract5.UseVisualStyleBackColor = True
        '
        'CmdAdd4
        '
        Me.CmdAdd4.Location = New System.Drawing.Point(470, 6)
        Me.CmdAdd4.Name = "CmdAdd4"
        Me.CmdAdd4.Size = New System.Drawing.Size(224, 22)
        Me.CmdAdd4.TabIndex = 377
        Me.CmdAdd4.Text = "Add4"
        Me.CmdAdd4.UseVisualStyleBackColor = True
        '
        'CmdAdd3
        '
        Me.CmdAdd3.Location = New System.Drawing.Point(702, 6)
        Me.CmdAdd3.Name = "CmdAdd3"
        Me.CmdAdd3.Size = New System.Drawing.Size(224, 22)
        Me.CmdAdd3.TabIndex = 378
        Me.CmdAdd3.Text = "Add3"
        Me.CmdAdd3.UseVisualStyleBackColor = True
        '
        'CmdAdd2
        '
        Me.CmdAdd2.Location = New System.Drawing.Point(6, 32)
        Me.CmdAdd2.Name = "CmdAdd2"
        Me.CmdAdd2.Size = New System.Drawing.Size(224, 22)
        Me.CmdAdd2.TabIndex = 379
        Me.CmdAdd2.Text = "Add2"
        Me.CmdAdd2.UseVisualStyleBackColor = True
        '
        'CmdAdd1
        '
        Me.CmdAdd1.Location = New System.Drawing.Point(238, 32)
        Me.CmdAdd1.Name = "CmdAdd1"
        Me.CmdAdd1.Size = New System.Drawing.Size(224, 22)
        Me.CmdAdd1.TabIndex = 380
        Me.CmdAdd1.Text = "Add1"
        Me.CmdAdd1.UseVisualStyleBackColor = True
        '
        'CmdSubstract4
        '
        Me.CmdSubstract4.Location = New System.Drawing.Point(470, 32)
        Me.CmdSubstract4.Name = "CmdSubstract4"
        Me.CmdSubstract4.Size = New System.Drawing.Size(224, 22)
        Me.CmdSubstract4.TabIndex = 381
        Me.CmdSubstract4.Text = "Substract4"
        Me.CmdSubstract4.UseVisualStyleBackColor = True
        '
        'CmdSubstract3
        '
        Me.CmdSubstract3.Location = New System.Drawing.Point(702, 32)
        Me.CmdSubstract3.Name = "CmdSubstract3"
        Me.CmdSubstract3.Size = New System.Drawing.Size(224, 22)
        Me.CmdSubstract3.TabIndex = 382
        Me.CmdSubstract3.Text = "Substract3"
        Me.CmdSubstract3.UseVisualStyleBackColor = True
        '
        'CmdSubstract2
        '
        Me.CmdSubstract2.Location = New System.Drawing.Point(6, 58)
        Me.CmdSubstract2.Name = "CmdSubstract2"
        Me.CmdSubstract2.Size = New System.Drawing.Size(224, 22)
        Me.CmdSubstract2.TabIndex = 383
        Me.CmdSubstract2.Text = "Substract2"
        Me.CmdSubstract2.UseVisualStyleBackColor = True
        '
        'CmdSubstract1
        '
        Me.CmdSubstract1.Location = New System.Drawing.Point(238, 58)
        Me.CmdSubstract1.Name = "CmdSubstract1"
        Me.CmdSubstract1.Size = New System.Drawing.Size(224, 22)
        Me.CmdSubstract1.TabIndex = 384
        Me.CmdSubstract1.Text = "Substract1"
        Me.CmdSubstract1.UseVisualStyleBackColor = True
        '
        'm_DefUPS4Label
        '
        m_DefUPS4Label.AutoSize = True
        m_DefUPS4Label.Location = New System.Drawing.Point(470, 61)
        m_DefUPS4Label.Name = "m_DefUPS4Label"
        m_DefUPS4Label.Size = New System.Drawing.Size(88, 13)
        m_DefUPS4Label.Text = "Def UPS4"
        '
        'm_DefUPS4
        '
        Me.m_DefUPS4.Location = New System.Drawing.Point(562, 58)
        Me.m_DefUPS4.Name = "m_DefUPS4"
        Me.m_DefUPS4.Size = New System.Drawing.Size(132, 20)
        Me.m_DefUPS4.TabIndex = 385
        '
        'm_DefUPS3Label
        '
        m_DefUPS3Label.AutoSize = True
        m_DefUPS3Label.Location = New System.Drawing.Point(702, 61)
        m_DefUPS3Label.Name = "m_DefUPS3Label"
        m_DefUPS3Label.Size = New System.Drawing.Size(88, 13)
        m_DefUPS3Label.Text = "Def UPS3"
        '
        'm_DefUPS3
        '
        Me.m_DefUPS3.Location = New System.Drawing.Point(794, 58)
        Me.m_DefUPS3.Name = "m_DefUPS3"
        Me.m_DefUPS3.Size = New System.Drawing.Size(132, 20)
        Me.m_DefUPS3.TabIndex = 386
        '
        'm_DefUPS2Label
        '
        m_DefUPS2Label.AutoSize = True
        m_DefUPS2Label.Location = New System.Drawing.Point(6, 87)
        m_DefUPS2Label.Name = "m_DefUPS2Label"
        m_DefUPS2Label.Size = New System.Drawing.Size(88, 13)
        m_DefUPS2Label.Text = "Def UPS2"
        '
        'm_DefUPS2
        '
        Me.m_DefUPS2.Location = New System.Drawing.Point(98, 84)
        Me.m_DefUPS2.Name = "m_DefUPS2"
        Me.m_DefUPS2.Size = New System.Drawing.Size(132, 20)
        Me.m_DefUPS2.TabIndex = 387
        '
        'm_DefUPS1Label
        '
        m_DefUPS1Label.AutoSize = True
        m_DefUPS1Label.Location = New System.Drawing.Point(238, 87)
        m_DefUPS1Label.Name = "m_DefUPS1Label"
        m_DefUPS1Label.Size = New System.Drawing.Size(88, 13)
        m_DefUPS1Label.Text = "Def UPS1"
        '
        'm_DefUPS1
        '
        Me.m_DefUPS1.Location = New System.Drawing.Point(330, 84)
        Me.m_DefUPS1.Name = "m_DefUPS1"
        Me.m_DefUPS1.Size = New System.Drawing.Size(132, 20)
        Me.m_DefUPS1.TabIndex = 388
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(470, 84)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(224, 22)
        Me.Label76.TabIndex = 389
        Me.Label76.Text = "Total"
        '
        'm_TotalShipAmtLabel
        '
        m_TotalShipAmtLabel.AutoSize = True
        m_TotalShipAmtLabel.Location = New System.Drawing.Point(702, 87)
        m_TotalShipAmtLabel.Name = "m_TotalShipAmtLabel"
        m_TotalShipAmtLabel.Size = New System.Drawing.Size(88, 13)
        m_TotalShipAmtLabel.Text = "Total Ship Amt"
        '
        'm_TotalShipAmt
        '
        Me.m_TotalShipAmt.Location = New System.Drawing.Point(794, 84)
        Me.m_TotalShipAmt.Name = "m_TotalShipAmt"
        Me.m_TotalShipAmt.Size = New System.Drawing.Size(132, 20)
        Me.m_TotalShipAmt.TabIndex = 390
        '
        'm_UPS4Header
        '
        Me.m_UPS4Header.Location = New System.Drawing.Point(6, 110)
        Me.m_UPS4Header.Name = "m_UPS4Header"
        Me.m_UPS4Header.Size = New System.Drawing.Size(224, 22)
        Me.m_UPS4Header.TabIndex = 391
        Me.m_UPS4Header.Text = "UPS4 Header"
        '
        'm_UPS3Header
        '
        Me.m_UPS3Header.Location = New System.Drawing.Point(238, 110)
        Me.m_UPS3Header.Name = "m_UPS3Header"
        Me.m_UPS3Header.Size = New System.Drawing.Size(224, 22)
        Me.m_UPS3Header.TabIndex = 392
        Me.m_UPS3Header.Text = "UPS3 Header"
        '
        'm_UPS2Header
        '
        Me.m_UPS2Header.Location = New System.Drawing.Point(470, 110)
        Me.m_UPS2Header.Name = "m_UPS2Header"
        Me.m_UPS2Header.Size = New System.Drawing.Size(224, 22)
        Me.m_UPS2Header.TabIndex = 393
        Me.m_UPS2Header.Text = "UPS2 Header"
        '
        'm_UPS1Header
        '
        Me.m_UPS1Header.Location = New System.Drawing.Point(702, 110)
        Me.m_UPS1Header.Name = "m_UPS1Header"
        Me.m_UPS1Header.Size = New System.Drawing.Size(224, 22)
        Me.m_UPS1Header.TabIndex = 394
        Me.m_UPS1Header.Text = "UPS1 Header"
        '
        'C_ups1TextBoxLabel
        '
        C_ups1TextBoxLabel.AutoSize = True
        C_ups1TextBoxLabel.Location = New System.Drawing.Point(6, 139)
        C_ups1TextBoxLabel.Name = "C_ups1TextBoxLabel"
        C_ups1TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_ups1TextBoxLabel.Text = "Ups1"
        '
        'C_ups1TextBox
        '
        Me.C_ups1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ups1TextBox.Location = New System.Drawing.Point(98, 136)
        Me.C_ups1TextBox.Name = "C_ups1TextBox"
        Me.C_ups1TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_ups1TextBox.TabIndex = 395
        '
        'C_ups3TextBoxLabel
        '
        C_ups3TextBoxLabel.AutoSize = True
        C_ups3TextBoxLabel.Location = New System.Drawing.Point(238, 139)
        C_ups3TextBoxLabel.Name = "C_ups3TextBoxLabel"
        C_ups3TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_ups3TextBoxLabel.Text = "Ups3"
        '
        'C_ups3TextBox
        '
        Me.C_ups3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ups3TextBox.Location = New System.Drawing.Point(330, 136)
        Me.C_ups3TextBox.Name = "C_ups3TextBox"
        Me.C_ups3TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_ups3TextBox.TabIndex = 396
        '
        'C_ups2TextBoxLabel
        '
        C_ups2TextBoxLabel.AutoSize = True
        C_ups2TextBoxLabel.Location = New System.Drawing.Point(470, 139)
        C_ups2TextBoxLabel.Name = "C_ups2TextBoxLabel"
        C_ups2TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_ups2TextBoxLabel.Text = "Ups2"
        '
        'C_ups2TextBox
        '
        Me.C_ups2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ups2TextBox.Location = New System.Drawing.Point(562, 136)
        Me.C_ups2TextBox.Name = "C_ups2TextBox"
        Me.C_ups2TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_ups2TextBox.TabIndex = 397
        '
        'C_ups5TextBoxLabel
        '
        C_ups5TextBoxLabel.AutoSize = True
        C_ups5TextBoxLabel.Location = New System.Drawing.Point(702, 139)
        C_ups5TextBoxLabel.Name = "C_ups5TextBoxLabel"
        C_ups5TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_ups5TextBoxLabel.Text = "Ups5"
        '
        'C_ups5TextBox
        '
        Me.C_ups5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ups5TextBox.Location = New System.Drawing.Point(794, 136)
        Me.C_ups5TextBox.Name = "C_ups5TextBox"
        Me.C_ups5TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_ups5TextBox.TabIndex = 398
        '
        'C_ups4TextBoxLabel
        '
        C_ups4TextBoxLabel.AutoSize = True
        C_ups4TextBoxLabel.Location = New System.Drawing.Point(6, 165)
        C_ups4TextBoxLabel.Name = "C_ups4TextBoxLabel"
        C_ups4TextBoxLabel.Size = New System.Drawing.Size(88, 13)
        C_ups4TextBoxLabel.Text = "Ups4"
        '
        'C_ups4TextBox
        '
        Me.C_ups4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ups4TextBox.Location = New System.Drawing.Point(98, 162)
        Me.C_ups4TextBox.Name = "C_ups4TextBox"
        Me.C_ups4TextBox.Size = New System.Drawing.Size(132, 20)
        Me.C_ups4TextBox.TabIndex = 399
        '
        'Label1
        '
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 22)
        Me.Label1.TabIndex = 400
        Me.Label1.Text = ""
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(238, 6)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(224, 22)
        Me.CmdCancelEdit.TabIndex = 401
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(470, 6)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(224, 22)
        Me.CmdApply.TabIndex = 402
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(702, 6)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(224, 22)
        Me.CmdEdit.TabIndex = 403
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.Location = New System.Drawing.Point(6, 32)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(224, 22)
        Me.FormHeader.TabIndex = 404
        Me.FormHeader.Text = "Order Entry (Multi-Warehouse)"
        '
        'm_DefaultRoutes
        '
        Me.m_DefaultRoutes.Location = New System.Drawing.Point(238, 32)
        Me.m_DefaultRoutes.Name = "m_DefaultRoutes"
        Me.m_DefaultRoutes.Size = New System.Drawing.Size(224, 22)
        Me.m_DefaultRoutes.TabIndex = 405
        Me.m_DefaultRoutes.Text = ""
        '
        'CmdPrint
        '
        Me.CmdPrint.Location = New System.Drawing.Point(470, 32)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(224, 22)
        Me.CmdPrint.TabIndex = 406
        Me.CmdPrint.Text = "Print"
        Me.CmdPrint.UseVisualStyleBackColor = True
        '
        'CmdPost
        '
        Me.CmdPost.Location = New System.Drawing.Point(702, 32)
        Me.CmdPost.Name = "CmdPost"
        Me.CmdPost.Size = New System.Drawing.Size(224, 22)
        Me.CmdPost.TabIndex = 407
        Me.CmdPost.Text = "Post"
        Me.CmdPost.UseVisualStyleBackColor = True
        '
        'CmdConfirm
        '
        Me.CmdConfirm.Location = New System.Drawing.Point(6, 58)
        Me.CmdConfirm.Name = "CmdConfirm"
        Me.CmdConfirm.Size = New System.Drawing.Size(224, 22)
        Me.CmdConfirm.TabIndex = 408
        Me.CmdConfirm.Text = "Confirm"
        Me.CmdConfirm.UseVisualStyleBackColor = True
        '
        'CmdAddOn
        '
        Me.CmdAddOn.Location = New System.Drawing.Point(238, 58)
        Me.CmdAddOn.Name = "CmdAddOn"
        Me.CmdAddOn.Size = New System.Drawing.Size(224, 22)
        Me.CmdAddOn.TabIndex = 409
        Me.CmdAddOn.Text = "Add On"
        Me.CmdAddOn.UseVisualStyleBackColor = True
        '
        'LinkShipLabels
        '
        Me.LinkShipLabels.Location = New System.Drawing.Point(470, 58)
        Me.LinkShipLabels.Name = "LinkShipLabels"
        Me.LinkShipLabels.Size = New System.Drawing.Size(224, 22)
        Me.LinkShipLabels.TabIndex = 410
        Me.LinkShipLabels.Text = "Ship Labels"
        '
        'm_SelCC_Link
        '
        Me.m_SelCC_Link.Location = New System.Drawing.Point(702, 58)
        Me.m_SelCC_Link.Name = "m_SelCC_Link"
        Me.m_SelCC_Link.Size = New System.Drawing.Size(224, 22)
        Me.m_SelCC_Link.TabIndex = 411
        Me.m_SelCC_Link.Text = "Credit Card"
        '
        'm_DefaultRoutesCmd
        '
        Me.m_DefaultRoutesCmd.Location = New System.Drawing.Point(6, 84)
        Me.m_DefaultRoutesCmd.Name = "m_DefaultRoutesCmd"
        Me.m_DefaultRoutesCmd.Size = New System.Drawing.Size(224, 22)
        Me.m_DefaultRoutesCmd.TabIndex = 412
        Me.m_DefaultRoutesCmd.Text = "Default Routes"
        Me.m_DefaultRoutesCmd.UseVisualStyleBackColor = True
        '
        'm_BackToTopLink
        '
        Me.m_BackToTopLink.Location = New System.Drawing.Point(238, 84)
        Me.m_BackToTopLink.Name = "m_BackToTopLink"
        Me.m_BackToTopLink.Size = New System.Drawing.Size(224, 22)
        Me.m_BackToTopLink.TabIndex = 413
        Me.m_BackToTopLink.Text = "Back To Top"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Header, Me.Details, Me.Payment, Me.ShipTo, Me.Shipment, Me.Items, Me.Shipping})
        Me.TabControl1.Location = New System.Drawing.Point(0, 112)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1000, 600)
        Me.TabControl1.TabIndex = 414
        '
        'Header
        '
        Me.Header.Controls.Add(Me.MasterDataGridView)
        Me.Header.Controls.Add(C_dteaddedTextBoxLabel)
        Me.Header.Controls.Add(Me.C_dteaddedTextBox)
        Me.Header.Controls.Add(m_TypeIDFilterCustNoLabel)
        Me.Header.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Header.Controls.Add(m_TypeIDFilterNameLabel)
        Me.Header.Controls.Add(Me.m_TypeIDFilterName)
        Me.Header.Controls.Add(m_TypeIDFilterOrderNoLabel)
        Me.Header.Controls.Add(Me.m_TypeIDFilterOrderNo)
        Me.Header.Controls.Add(m_FilterTypeLabel)
        Me.Header.Controls.Add(Me.m_FilterType)
        Me.Header.Controls.Add(C_custnoTextBoxLabel)
        Me.Header.Controls.Add(Me.C_custnoTextBox)
        Me.Header.Controls.Add(C_warehouseTextBoxLabel)
        Me.Header.Controls.Add(Me.C_warehouseTextBox)
        Me.Header.Controls.Add(C_addressTextBoxLabel)
        Me.Header.Controls.Add(Me.C_addressTextBox)
        Me.Header.Controls.Add(C_companyTextBoxLabel)
        Me.Header.Controls.Add(Me.C_companyTextBox)
        Me.Header.Controls.Add(C_invnoTextBoxLabel)
        Me.Header.Controls.Add(Me.C_invnoTextBox)
        Me.Header.Controls.Add(C_shipnoTextBoxLabel)
        Me.Header.Controls.Add(Me.C_shipnoTextBox)
        Me.Header.Controls.Add(C_termsComboBoxLabel)
        Me.Header.Controls.Add(Me.C_termsComboBox)
        Me.Header.Controls.Add(C_dterequireDateTimePickerLabel)
        Me.Header.Controls.Add(Me.C_dterequireDateTimePicker)
        Me.Header.Controls.Add(C_dteconfirmDispyTextBoxLabel)
        Me.Header.Controls.Add(Me.C_dteconfirmDispyTextBox)
        Me.Header.Controls.Add(C_dteupdatedTextBoxLabel)
        Me.Header.Controls.Add(Me.C_dteupdatedTextBox)
        Me.Header.Controls.Add(C_routeTextBoxLabel)
        Me.Header.Controls.Add(Me.C_routeTextBox)
        Me.Header.Controls.Add(C_shipviaComboBoxLabel)
        Me.Header.Controls.Add(Me.C_shipviaComboBox)
        Me.Header.Controls.Add(C_ponumTextBoxLabel)
        Me.Header.Controls.Add(Me.C_ponumTextBox)
        Me.Header.Controls.Add(C_comt3TextBoxLabel)
        Me.Header.Controls.Add(Me.C_comt3TextBox)
        Me.Header.Controls.Add(C_comt2TextBoxLabel)
        Me.Header.Controls.Add(Me.C_comt2TextBox)
        Me.Header.Controls.Add(C_comt1TextBoxLabel)
        Me.Header.Controls.Add(Me.C_comt1TextBox)
        Me.Header.Controls.Add(C_mapcodeTextBoxLabel)
        Me.Header.Controls.Add(Me.C_mapcodeTextBox)
        Me.Header.Controls.Add(C_deptcodeTextBoxLabel)
        Me.Header.Controls.Add(Me.C_deptcodeTextBox)
        Me.Header.Controls.Add(C_taxcodeTextBoxLabel)
        Me.Header.Controls.Add(Me.C_taxcodeTextBox)
        Me.Header.Controls.Add(C_terrcodeTextBoxLabel)
        Me.Header.Controls.Add(Me.C_terrcodeTextBox)
        Me.Header.Controls.Add(Me.C_inhouseCheckBox)
        Me.Header.Controls.Add(C_subtotalTextBoxLabel)
        Me.Header.Controls.Add(Me.C_subtotalTextBox)
        Me.Header.Controls.Add(Me.C_shippingCheckBox)
        Me.Header.Controls.Add(Me.C_taxitemCheckBox)
        Me.Header.Controls.Add(Me.C_salestaxCheckBox)
        Me.Header.Controls.Add(C_sltaxTextBoxLabel)
        Me.Header.Controls.Add(Me.C_sltaxTextBox)
        Me.Header.Controls.Add(C_shipamtTextBoxLabel)
        Me.Header.Controls.Add(Me.C_shipamtTextBox)
        Me.Header.Controls.Add(C_totsaleTextBoxLabel)
        Me.Header.Controls.Add(Me.C_totsaleTextBox)
        Me.Header.Controls.Add(C_colamtTextBoxLabel)
        Me.Header.Controls.Add(Me.C_colamtTextBox)
        Me.Header.Controls.Add(Me.C_cashdiscCheckBox)
        Me.Header.Controls.Add(C_discbalTextBoxLabel)
        Me.Header.Controls.Add(Me.C_discbalTextBox)
        Me.Header.Controls.Add(C_discamtTextBoxLabel)
        Me.Header.Controls.Add(Me.C_discamtTextBox)
        Me.Header.Controls.Add(C_ibalTextBoxLabel)
        Me.Header.Controls.Add(Me.C_ibalTextBox)
        Me.Header.Controls.Add(C_totbalpluscolTextBoxLabel)
        Me.Header.Controls.Add(Me.C_totbalpluscolTextBox)
        Me.Header.Controls.Add(Me.C_convquoteCheckBox)
        Me.Header.Controls.Add(C_cytaxTextBoxLabel)
        Me.Header.Controls.Add(Me.C_cytaxTextBox)
        Me.Header.Controls.Add(C_cttaxTextBoxLabel)
        Me.Header.Controls.Add(Me.C_cttaxTextBox)
        Me.Header.Controls.Add(C_sttaxTextBoxLabel)
        Me.Header.Controls.Add(Me.C_sttaxTextBox)
        Me.Header.Controls.Add(C_commamtTextBoxLabel)
        Me.Header.Controls.Add(Me.C_commamtTextBox)
        Me.Header.Controls.Add(C_commbaseTextBoxLabel)
        Me.Header.Controls.Add(Me.C_commbaseTextBox)
        Me.Header.Controls.Add(C_costTextBoxLabel)
        Me.Header.Controls.Add(Me.C_costTextBox)
        Me.Header.Controls.Add(C_useredTextBoxLabel)
        Me.Header.Controls.Add(Me.C_useredTextBox)
        Me.Header.Controls.Add(C_userspTextBoxLabel)
        Me.Header.Controls.Add(Me.C_userspTextBox)
        Me.Header.Controls.Add(C_usercfTextBoxLabel)
        Me.Header.Controls.Add(Me.C_usercfTextBox)
        Me.Header.Controls.Add(C_closedTextBoxLabel)
        Me.Header.Controls.Add(Me.C_closedTextBox)
        Me.Header.Controls.Add(C_discdaysTextBoxLabel)
        Me.Header.Controls.Add(Me.C_discdaysTextBox)
        Me.Header.Controls.Add(C_statcodeTextBoxLabel)
        Me.Header.Controls.Add(Me.C_statcodeTextBox)
        Me.Header.Controls.Add(C_typeorderTextBoxLabel)
        Me.Header.Controls.Add(Me.C_typeorderTextBox)
        Me.Header.Controls.Add(C_cardidTextBoxLabel)
        Me.Header.Controls.Add(Me.C_cardidTextBox)
        Me.Header.Controls.Add(C_addonTextBoxLabel)
        Me.Header.Controls.Add(Me.C_addonTextBox)
        Me.Header.Controls.Add(C_dteclosedTextBoxLabel)
        Me.Header.Controls.Add(Me.C_dteclosedTextBox)
        Me.Header.Controls.Add(C_wholesaleTextBoxLabel)
        Me.Header.Controls.Add(Me.C_wholesaleTextBox)
        Me.Header.Controls.Add(C_taxableTextBoxLabel)
        Me.Header.Controls.Add(Me.C_taxableTextBox)
        Me.Header.Controls.Add(C_dtedueTextBoxLabel)
        Me.Header.Controls.Add(Me.C_dtedueTextBox)
        Me.Header.Controls.Add(C_userctTextBoxLabel)
        Me.Header.Controls.Add(Me.C_userctTextBox)
        Me.Header.Controls.Add(C_orderfromTextBoxLabel)
        Me.Header.Controls.Add(Me.C_orderfromTextBox)
        Me.Header.Controls.Add(Me.m_SeeOnlyMyWarehouse)
        Me.Header.Controls.Add(Me.ShapeContainer1)
        Me.Header.AutoScroll = True
        Me.Header.Location = New System.Drawing.Point(4, 22)
        Me.Header.Name = "Header"
        Me.Header.Padding = New System.Windows.Forms.Padding(3)
        Me.Header.Size = New System.Drawing.Size(992, 574)
        Me.Header.TabIndex = 415
        Me.Header.Text = "Header"
        Me.Header.UseVisualStyleBackColor = True
        '
        'Details
        '
        Me.Details.Controls.Add(Me.DetailsDataGridView)
        Me.Details.Controls.Add(DetailC_itemnoTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_itemnoTextBox)
        Me.Details.Controls.Add(DetailC_descripTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_descripTextBox)
        Me.Details.Controls.Add(DetailC_typesaleComboBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_typesaleComboBox)
        Me.Details.Controls.Add(DetailC_uomTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_uomTextBox)
        Me.Details.Controls.Add(DetailC_qtyordTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_qtyordTextBox)
        Me.Details.Controls.Add(DetailC_comt1TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_comt1TextBox)
        Me.Details.Controls.Add(DetailC_comt2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_comt2TextBox)
        Me.Details.Controls.Add(DetailC_comt3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_comt3TextBox)
        Me.Details.Controls.Add(Me.ItemAddCmd)
        Me.Details.Controls.Add(Me.ItemApplyCmd)
        Me.Details.Controls.Add(Me.ItemCancelCmd)
        Me.Details.Controls.Add(Me.ItemDeleteCmd)
        Me.Details.Controls.Add(DetailC_warehouseTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_warehouseTextBox)
        Me.Details.Controls.Add(DetailC_invnoTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_invnoTextBox)
        Me.Details.Controls.Add(DetailC_keyidTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_keyidTextBox)
        Me.Details.Controls.Add(DetailC_shipnoTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_shipnoTextBox)
        Me.Details.Controls.Add(DetailC_custnoTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_custnoTextBox)
        Me.Details.Controls.Add(DetailC_aprice3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aprice3TextBox)
        Me.Details.Controls.Add(DetailC_aprice2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aprice2TextBox)
        Me.Details.Controls.Add(DetailC_aprice1TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aprice1TextBox)
        Me.Details.Controls.Add(DetailC_aprice5TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aprice5TextBox)
        Me.Details.Controls.Add(DetailC_aprice4TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aprice4TextBox)
        Me.Details.Controls.Add(DetailC_aqty4TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aqty4TextBox)
        Me.Details.Controls.Add(DetailC_aqty3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aqty3TextBox)
        Me.Details.Controls.Add(DetailC_aqty2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aqty2TextBox)
        Me.Details.Controls.Add(DetailC_aqty1TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aqty1TextBox)
        Me.Details.Controls.Add(DetailC_aqty5TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aqty5TextBox)
        Me.Details.Controls.Add(DetailC_discdepTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discdepTextBox)
        Me.Details.Controls.Add(DetailC_chopsizeTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_chopsizeTextBox)
        Me.Details.Controls.Add(DetailC_runitpriceTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_runitpriceTextBox)
        Me.Details.Controls.Add(DetailC_funitpriceTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_funitpriceTextBox)
        Me.Details.Controls.Add(DetailC_discTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discTextBox)
        Me.Details.Controls.Add(DetailC_totpriceTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_totpriceTextBox)
        Me.Details.Controls.Add(DetailC_subtotalTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_subtotalTextBox)
        Me.Details.Controls.Add(DetailC_sltaxTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_sltaxTextBox)
        Me.Details.Controls.Add(Me.DetailC_salestaxCheckBox)
        Me.Details.Controls.Add(DetailC_totsaleTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_totsaleTextBox)
        Me.Details.Controls.Add(Me.DetailC_outsidecutCheckBox)
        Me.Details.Controls.Add(Me.CmdComt3Detail)
        Me.Details.Controls.Add(Me.CmdComt2Detail)
        Me.Details.Controls.Add(Me.CmdComt1Detail)
        Me.Details.Controls.Add(Me.DetailC_discountonCheckBox)
        Me.Details.Controls.Add(DetailC_invtkeyidTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_invtkeyidTextBox)
        Me.Details.Controls.Add(DetailC_shipfromTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_shipfromTextBox)
        Me.Details.Controls.Add(DetailC_qtyshipTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_qtyshipTextBox)
        Me.Details.Controls.Add(DetailC_qtybackTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_qtybackTextBox)
        Me.Details.Controls.Add(DetailC_aloc2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aloc2TextBox)
        Me.Details.Controls.Add(DetailC_alocTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_alocTextBox)
        Me.Details.Controls.Add(DetailC_usageTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_usageTextBox)
        Me.Details.Controls.Add(Me.DetailC_shipCheckBox)
        Me.Details.Controls.Add(DetailC_footage2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_footage2TextBox)
        Me.Details.Controls.Add(DetailC_footageTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_footageTextBox)
        Me.Details.Controls.Add(DetailC_statcodeTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_statcodeTextBox)
        Me.Details.Controls.Add(DetailC_typeorderTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_typeorderTextBox)
        Me.Details.Controls.Add(DetailC_typeTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_typeTextBox)
        Me.Details.Controls.Add(DetailC_classTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_classTextBox)
        Me.Details.Controls.Add(DetailC_sttaxTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_sttaxTextBox)
        Me.Details.Controls.Add(DetailC_cttaxTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_cttaxTextBox)
        Me.Details.Controls.Add(DetailC_cytaxTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_cytaxTextBox)
        Me.Details.Controls.Add(DetailC_taxableTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_taxableTextBox)
        Me.Details.Controls.Add(DetailC_wholesaleTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_wholesaleTextBox)
        Me.Details.Controls.Add(DetailC_dterequireTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_dterequireTextBox)
        Me.Details.Controls.Add(DetailC_costTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_costTextBox)
        Me.Details.Controls.Add(DetailC_discid4TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discid4TextBox)
        Me.Details.Controls.Add(DetailC_discid3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discid3TextBox)
        Me.Details.Controls.Add(DetailC_discid2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discid2TextBox)
        Me.Details.Controls.Add(DetailC_discid1TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discid1TextBox)
        Me.Details.Controls.Add(Me.DetailC_sortlockCheckBox)
        Me.Details.Controls.Add(DetailC_altqtyTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_altqtyTextBox)
        Me.Details.Controls.Add(Me.DetailC_doneCheckBox)
        Me.Details.Controls.Add(DetailC_itemkeyTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_itemkeyTextBox)
        Me.Details.Controls.Add(DetailC_sortkeyTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_sortkeyTextBox)
        Me.Details.Controls.Add(DetailC_addonTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_addonTextBox)
        Me.Details.Controls.Add(DetailC_locationTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_locationTextBox)
        Me.Details.Controls.Add(m_Available2TextBoxLabel)
        Me.Details.Controls.Add(Me.m_Available2TextBox)
        Me.Details.Controls.Add(DetailC_discamtTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discamtTextBox)
        Me.Details.Controls.Add(Me.CmdItemUnit5)
        Me.Details.Controls.Add(Me.CmdItemUnit4)
        Me.Details.Controls.Add(Me.CmdItemUnit3)
        Me.Details.Controls.Add(Me.CmdItemUnit2)
        Me.Details.Controls.Add(Me.CmdItemUnit1)
        Me.Details.Controls.Add(DetailC_altidTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_altidTextBox)
        Me.Details.Controls.Add(DetailC_aloc3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_aloc3TextBox)
        Me.Details.Controls.Add(DetailC_discid6TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_discid6TextBox)
        Me.Details.Controls.Add(Me.DetailC_discid5CheckBox)
        Me.Details.Controls.Add(DetailC_dteshipTextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_dteshipTextBox)
        Me.Details.Controls.Add(Me.DetailC_spare2CheckBox)
        Me.Details.Controls.Add(DetailC_spare1TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_spare1TextBox)
        Me.Details.Controls.Add(Me.DetailC_done2CheckBox)
        Me.Details.Controls.Add(DetailC_spare4TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_spare4TextBox)
        Me.Details.Controls.Add(DetailC_spare3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_spare3TextBox)
        Me.Details.Controls.Add(DetailC_right1TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_right1TextBox)
        Me.Details.Controls.Add(DetailC_left3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_left3TextBox)
        Me.Details.Controls.Add(DetailC_left2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_left2TextBox)
        Me.Details.Controls.Add(DetailC_left1TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_left1TextBox)
        Me.Details.Controls.Add(DetailC_right3TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_right3TextBox)
        Me.Details.Controls.Add(DetailC_right2TextBoxLabel)
        Me.Details.Controls.Add(Me.DetailC_right2TextBox)
        Me.Details.Controls.Add(m_CutLeft3Label)
        Me.Details.Controls.Add(Me.m_CutLeft3)
        Me.Details.Controls.Add(m_CutLeft2Label)
        Me.Details.Controls.Add(Me.m_CutLeft2)
        Me.Details.Controls.Add(m_CutLeft1Label)
        Me.Details.Controls.Add(Me.m_CutLeft1)
        Me.Details.Controls.Add(m_CutTop3Label)
        Me.Details.Controls.Add(Me.m_CutTop3)
        Me.Details.Controls.Add(m_CutTop2Label)
        Me.Details.Controls.Add(Me.m_CutTop2)
        Me.Details.Controls.Add(m_CutTop1Label)
        Me.Details.Controls.Add(Me.m_CutTop1)
        Me.Details.Controls.Add(m_CutRight3Label)
        Me.Details.Controls.Add(Me.m_CutRight3)
        Me.Details.Controls.Add(m_CutRight2Label)
        Me.Details.Controls.Add(Me.m_CutRight2)
        Me.Details.Controls.Add(m_CutRight1Label)
        Me.Details.Controls.Add(Me.m_CutRight1)
        Me.Details.Controls.Add(m_CutBot3Label)
        Me.Details.Controls.Add(Me.m_CutBot3)
        Me.Details.Controls.Add(m_CutBot2Label)
        Me.Details.Controls.Add(Me.m_CutBot2)
        Me.Details.Controls.Add(m_CutBot1Label)
        Me.Details.Controls.Add(Me.m_CutBot1)
        Me.Details.Controls.Add(Me.ShapeContainer4)
        Me.Details.AutoScroll = True
        Me.Details.Location = New System.Drawing.Point(4, 22)
        Me.Details.Name = "Details"
        Me.Details.Padding = New System.Windows.Forms.Padding(3)
        Me.Details.Size = New System.Drawing.Size(992, 574)
        Me.Details.TabIndex = 416
        Me.Details.Text = "Details"
        Me.Details.UseVisualStyleBackColor = True
        '
        'Payment
        '
        Me.Payment.Controls.Add(CashC_cashidTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_cashidTextBox)
        Me.Payment.Controls.Add(CashC_warehouseTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_warehouseTextBox)
        Me.Payment.Controls.Add(CashC_refnoTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_refnoTextBox)
        Me.Payment.Controls.Add(CashC_companyTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_companyTextBox)
        Me.Payment.Controls.Add(CashC_custnoTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_custnoTextBox)
        Me.Payment.Controls.Add(CashC_dtepaidDateTimePickerLabel)
        Me.Payment.Controls.Add(Me.CashC_dtepaidDateTimePicker)
        Me.Payment.Controls.Add(CashC_amtpaidTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_amtpaidTextBox)
        Me.Payment.Controls.Add(CashC_openbalTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_openbalTextBox)
        Me.Payment.Controls.Add(CashC_typeComboBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_typeComboBox)
        Me.Payment.Controls.Add(CashC_noteTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_noteTextBox)
        Me.Payment.Controls.Add(CashC_useridTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_useridTextBox)
        Me.Payment.Controls.Add(CashC_arcodeTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_arcodeTextBox)
        Me.Payment.Controls.Add(CashC_batchTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_batchTextBox)
        Me.Payment.Controls.Add(CashC_cardvcodeTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_cardvcodeTextBox)
        Me.Payment.Controls.Add(CashC_cardnumberTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_cardnumberTextBox)
        Me.Payment.Controls.Add(CashC_cardnameTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_cardnameTextBox)
        Me.Payment.Controls.Add(CashC_cardexpdteTextBoxLabel)
        Me.Payment.Controls.Add(Me.CashC_cardexpdteTextBox)
        Me.Payment.Controls.Add(Me.CmdSchCrdCard)
        Me.Payment.Controls.Add(Me.CashCmdCancel)
        Me.Payment.Controls.Add(Me.CashCmdApply)
        Me.Payment.Controls.Add(Me.Label99)
        Me.Payment.Controls.Add(Me.CmdNewBatch)
        Me.Payment.Controls.Add(m_PayInvNoLabel)
        Me.Payment.Controls.Add(Me.m_PayInvNo)
        Me.Payment.Controls.Add(m_PayTermsLabel)
        Me.Payment.Controls.Add(Me.m_PayTerms)
        Me.Payment.Controls.Add(m_PayibalLabel)
        Me.Payment.Controls.Add(Me.m_Payibal)
        Me.Payment.Controls.Add(m_PayDiscBalLabel)
        Me.Payment.Controls.Add(Me.m_PayDiscBal)
        Me.Payment.Controls.Add(C_DistcashidTextBoxLabel)
        Me.Payment.Controls.Add(Me.C_DistcashidTextBox)
        Me.Payment.Controls.Add(C_DistkeyidTextBoxLabel)
        Me.Payment.Controls.Add(Me.C_DistkeyidTextBox)
        Me.Payment.Controls.Add(C_DistrefnoTextBoxLabel)
        Me.Payment.Controls.Add(Me.C_DistrefnoTextBox)
        Me.Payment.Controls.Add(C_DistcustnoTextBoxLabel)
        Me.Payment.Controls.Add(Me.C_DistcustnoTextBox)
        Me.Payment.Controls.Add(C_DistamtpaidTextBoxLabel)
        Me.Payment.Controls.Add(Me.C_DistamtpaidTextBox)
        Me.Payment.Controls.Add(C_DistdtepaidTextBoxLabel)
        Me.Payment.Controls.Add(Me.C_DistdtepaidTextBox)
        Me.Payment.Controls.Add(C_DistdiscamtTextBoxLabel)
        Me.Payment.Controls.Add(Me.C_DistdiscamtTextBox)
        Me.Payment.Controls.Add(m_PayInvBalanceLabel)
        Me.Payment.Controls.Add(Me.m_PayInvBalance)
        Me.Payment.Controls.Add(m_PayColAmtLabel)
        Me.Payment.Controls.Add(Me.m_PayColAmt)
        Me.Payment.Controls.Add(Me.m_Pay6250CheckBox)
        Me.Payment.Controls.Add(m_PayTopDiscBalLabel)
        Me.Payment.Controls.Add(Me.m_PayTopDiscBal)
        Me.Payment.Controls.Add(Me.ShapeContainer8)
        Me.Payment.AutoScroll = True
        Me.Payment.Location = New System.Drawing.Point(4, 22)
        Me.Payment.Name = "Payment"
        Me.Payment.Padding = New System.Windows.Forms.Padding(3)
        Me.Payment.Size = New System.Drawing.Size(992, 574)
        Me.Payment.TabIndex = 417
        Me.Payment.Text = "Payment"
        Me.Payment.UseVisualStyleBackColor = True
        '
        'ShipTo
        '
        Me.ShipTo.Controls.Add(Me.BillingDataGridView)
        Me.ShipTo.Controls.Add(Me.ShipToDataGridView)
        Me.ShipTo.Controls.Add(BillingC_custnoTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_custnoTextBox)
        Me.ShipTo.Controls.Add(BillingC_zipTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_zipTextBox)
        Me.ShipTo.Controls.Add(BillingC_stateTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_stateTextBox)
        Me.ShipTo.Controls.Add(BillingC_cityTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_cityTextBox)
        Me.ShipTo.Controls.Add(BillingC_addr4TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_addr4TextBox)
        Me.ShipTo.Controls.Add(BillingC_addr3TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_addr3TextBox)
        Me.ShipTo.Controls.Add(BillingC_addr2TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_addr2TextBox)
        Me.ShipTo.Controls.Add(BillingC_addr1TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_addr1TextBox)
        Me.ShipTo.Controls.Add(BillingC_companyTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_companyTextBox)
        Me.ShipTo.Controls.Add(m_BillFilterCustNoLabel)
        Me.ShipTo.Controls.Add(Me.m_BillFilterCustNo)
        Me.ShipTo.Controls.Add(m_BillFilterNameLabel)
        Me.ShipTo.Controls.Add(Me.m_BillFilterName)
        Me.ShipTo.Controls.Add(ShipToC_addr3TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_addr3TextBox)
        Me.ShipTo.Controls.Add(ShipToC_addr2TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_addr2TextBox)
        Me.ShipTo.Controls.Add(ShipToC_addr1TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_addr1TextBox)
        Me.ShipTo.Controls.Add(ShipToC_companyTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_companyTextBox)
        Me.ShipTo.Controls.Add(ShipToC_shipnoTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_shipnoTextBox)
        Me.ShipTo.Controls.Add(ShipToC_addr4TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_addr4TextBox)
        Me.ShipTo.Controls.Add(ShipToC_cityTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_cityTextBox)
        Me.ShipTo.Controls.Add(ShipToC_stateTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_stateTextBox)
        Me.ShipTo.Controls.Add(ShipToC_zipTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_zipTextBox)
        Me.ShipTo.Controls.Add(ShipToC_mobilephoneTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_mobilephoneTextBox)
        Me.ShipTo.Controls.Add(ShipToC_locfaxphoneTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_locfaxphoneTextBox)
        Me.ShipTo.Controls.Add(ShipToC_tolphoneTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_tolphoneTextBox)
        Me.ShipTo.Controls.Add(ShipToC_locphoneTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_locphoneTextBox)
        Me.ShipTo.Controls.Add(ShipToC_contactTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_contactTextBox)
        Me.ShipTo.Controls.Add(Me.CmdSetShipTo)
        Me.ShipTo.Controls.Add(BillingC_discclassTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_discclassTextBox)
        Me.ShipTo.Controls.Add(BillingC_termsTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_termsTextBox)
        Me.ShipTo.Controls.Add(Me.BillingC_taxitemCheckBox)
        Me.ShipTo.Controls.Add(Me.BillingC_salestaxCheckBox)
        Me.ShipTo.Controls.Add(BillingC_colamtTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_colamtTextBox)
        Me.ShipTo.Controls.Add(Me.BillingC_colnoticeCheckBox)
        Me.ShipTo.Controls.Add(Me.BillingC_lockalertCheckBox)
        Me.ShipTo.Controls.Add(Me.BillingC_crdalertCheckBox)
        Me.ShipTo.Controls.Add(ShipToC_route3TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_route3TextBox)
        Me.ShipTo.Controls.Add(ShipToC_route2TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_route2TextBox)
        Me.ShipTo.Controls.Add(ShipToC_route1TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_route1TextBox)
        Me.ShipTo.Controls.Add(ShipToC_route5TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_route5TextBox)
        Me.ShipTo.Controls.Add(ShipToC_route4TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_route4TextBox)
        Me.ShipTo.Controls.Add(ShipToC_shipviaTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_shipviaTextBox)
        Me.ShipTo.Controls.Add(ShipToC_taxcodeTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_taxcodeTextBox)
        Me.ShipTo.Controls.Add(ShipToC_terrcodeTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_terrcodeTextBox)
        Me.ShipTo.Controls.Add(ShipToC_fbvendorTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_fbvendorTextBox)
        Me.ShipTo.Controls.Add(ShipToC_mbvendorTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_mbvendorTextBox)
        Me.ShipTo.Controls.Add(ShipToC_glvendorTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_glvendorTextBox)
        Me.ShipTo.Controls.Add(ShipToC_mdvendorTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_mdvendorTextBox)
        Me.ShipTo.Controls.Add(Me.Comt1ShipToCmd)
        Me.ShipTo.Controls.Add(Me.Comt3ShipToCmd)
        Me.ShipTo.Controls.Add(Me.Comt2ShipToCmd)
        Me.ShipTo.Controls.Add(ShipToC_comt3TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_comt3TextBox)
        Me.ShipTo.Controls.Add(ShipToC_comt2TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_comt2TextBox)
        Me.ShipTo.Controls.Add(ShipToC_comt1TextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_comt1TextBox)
        Me.ShipTo.Controls.Add(ShipToC_hotnotesTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_hotnotesTextBox)
        Me.ShipTo.Controls.Add(BillingC_noteTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_noteTextBox)
        Me.ShipTo.Controls.Add(CmdTypeOrderLabel)
        Me.ShipTo.Controls.Add(Me.CmdTypeOrder)
        Me.ShipTo.Controls.Add(ShipToC_mapcodeTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_mapcodeTextBox)
        Me.ShipTo.Controls.Add(BillingC_balanceTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_balanceTextBox)
        Me.ShipTo.Controls.Add(BillingC_pbalanceTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_pbalanceTextBox)
        Me.ShipTo.Controls.Add(BillingC_cbalanceTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.BillingC_cbalanceTextBox)
        Me.ShipTo.Controls.Add(Me.BillingStatus)
        Me.ShipTo.Controls.Add(HistoryC_keyidTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.HistoryC_keyidTextBox)
        Me.ShipTo.Controls.Add(m_BillcBalanceLabel)
        Me.ShipTo.Controls.Add(Me.m_BillcBalance)
        Me.ShipTo.Controls.Add(m_BillpBalanceLabel)
        Me.ShipTo.Controls.Add(Me.m_BillpBalance)
        Me.ShipTo.Controls.Add(m_BillBalanceLabel)
        Me.ShipTo.Controls.Add(Me.m_BillBalance)
        Me.ShipTo.Controls.Add(m_TypeIDFilterPhoneLabel)
        Me.ShipTo.Controls.Add(Me.m_TypeIDFilterPhone)
        Me.ShipTo.Controls.Add(ShipToC_misc5WarehouseTextBoxLabel)
        Me.ShipTo.Controls.Add(Me.ShipToC_misc5WarehouseTextBox)
        Me.ShipTo.Controls.Add(Me.ShapeContainer3)
        Me.ShipTo.AutoScroll = True
        Me.ShipTo.Location = New System.Drawing.Point(4, 22)
        Me.ShipTo.Name = "ShipTo"
        Me.ShipTo.Padding = New System.Windows.Forms.Padding(3)
        Me.ShipTo.Size = New System.Drawing.Size(992, 574)
        Me.ShipTo.TabIndex = 418
        Me.ShipTo.Text = "Customer / Ship To"
        Me.ShipTo.UseVisualStyleBackColor = True
        '
        'Shipment
        '
        Me.Shipment.Controls.Add(Me.ShipMentDataGridView)
        Me.Shipment.Controls.Add(C_dteshipDateTimePickerLabel)
        Me.Shipment.Controls.Add(Me.C_dteshipDateTimePicker)
        Me.Shipment.Controls.Add(C_dteconfirmDateTimePickerLabel)
        Me.Shipment.Controls.Add(Me.C_dteconfirmDateTimePicker)
        Me.Shipment.Controls.Add(Me.ShipHeader)
        Me.Shipment.Controls.Add(ShipC_runitpriceTextBoxLabel)
        Me.Shipment.Controls.Add(Me.ShipC_runitpriceTextBox)
        Me.Shipment.Controls.Add(ShipC_funitpriceTextBoxLabel)
        Me.Shipment.Controls.Add(Me.ShipC_funitpriceTextBox)
        Me.Shipment.Controls.Add(ShipC_subtotalTextBoxLabel)
        Me.Shipment.Controls.Add(Me.ShipC_subtotalTextBox)
        Me.Shipment.Controls.Add(ShipC_totpriceTextBoxLabel)
        Me.Shipment.Controls.Add(Me.ShipC_totpriceTextBox)
        Me.Shipment.Controls.Add(InvC_invnoTextBoxLabel)
        Me.Shipment.Controls.Add(Me.InvC_invnoTextBox)
        Me.Shipment.Controls.Add(Me.m_PostPaymentCheckBox)
        Me.Shipment.Controls.Add(Me.m_PrintCheckBox)
        Me.Shipment.Controls.Add(Me.m_LoadOutCheckBox)
        Me.Shipment.Controls.Add(Me.ShapeContainer7)
        Me.Shipment.AutoScroll = True
        Me.Shipment.Location = New System.Drawing.Point(4, 22)
        Me.Shipment.Name = "Shipment"
        Me.Shipment.Padding = New System.Windows.Forms.Padding(3)
        Me.Shipment.Size = New System.Drawing.Size(992, 574)
        Me.Shipment.TabIndex = 419
        Me.Shipment.Text = "Shipment"
        Me.Shipment.UseVisualStyleBackColor = True
        '
        'Items
        '
        Me.Items.Controls.Add(Me.InventoryDataGridView)
        Me.Items.Controls.Add(Me.SubInvtListDataGridView)
        Me.Items.Controls.Add(Me.m_WarehouseCheckBox)
        Me.Items.Controls.Add(Me.m_CatalogRadio)
        Me.Items.Controls.Add(Me.m_AuxRadio)
        Me.Items.Controls.Add(Me.m_VPNRadio)
        Me.Items.Controls.Add(Me.m_DescripRadio)
        Me.Items.Controls.Add(Me.m_ItemNoRadio)
        Me.Items.Controls.Add(m_TypeIDFilterLabel)
        Me.Items.Controls.Add(Me.m_TypeIDFilter)
        Me.Items.Controls.Add(ItemC_altitemsTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altitemsTextBox)
        Me.Items.Controls.Add(ItemC_auxitemnoTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_auxitemnoTextBox)
        Me.Items.Controls.Add(ItemC_vpartnoTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_vpartnoTextBox)
        Me.Items.Controls.Add(ItemC_catalogTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_catalogTextBox)
        Me.Items.Controls.Add(ItemC_vendnoTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_vendnoTextBox)
        Me.Items.Controls.Add(ItemC_locationTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_locationTextBox)
        Me.Items.Controls.Add(ItemC_descripTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_descripTextBox)
        Me.Items.Controls.Add(ItemC_itemnoTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_itemnoTextBox)
        Me.Items.Controls.Add(ItemC_dteupdatedTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_dteupdatedTextBox)
        Me.Items.Controls.Add(ItemC_dteaddedTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_dteaddedTextBox)
        Me.Items.Controls.Add(ItemC_avgboxTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_avgboxTextBox)
        Me.Items.Controls.Add(ItemC_dteprcchgTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_dteprcchgTextBox)
        Me.Items.Controls.Add(ItemC_dtepoetaTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_dtepoetaTextBox)
        Me.Items.Controls.Add(m_AvailableTextBoxLabel)
        Me.Items.Controls.Add(Me.m_AvailableTextBox)
        Me.Items.Controls.Add(ItemC_alocTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_alocTextBox)
        Me.Items.Controls.Add(ItemC_onhandTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_onhandTextBox)
        Me.Items.Controls.Add(ItemC_onorderTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_onorderTextBox)
        Me.Items.Controls.Add(ItemC_altqty2TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altqty2TextBox)
        Me.Items.Controls.Add(ItemC_altqty1TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altqty1TextBox)
        Me.Items.Controls.Add(ItemC_price5TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_price5TextBox)
        Me.Items.Controls.Add(ItemC_price3TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_price3TextBox)
        Me.Items.Controls.Add(ItemC_price2TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_price2TextBox)
        Me.Items.Controls.Add(ItemC_price1TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_price1TextBox)
        Me.Items.Controls.Add(Me.ItemC_discontinuedCheckBox)
        Me.Items.Controls.Add(ItemC_altqty4TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altqty4TextBox)
        Me.Items.Controls.Add(ItemC_altqty3TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altqty3TextBox)
        Me.Items.Controls.Add(ItemC_altprice4TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altprice4TextBox)
        Me.Items.Controls.Add(ItemC_altprice3TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altprice3TextBox)
        Me.Items.Controls.Add(ItemC_altprice2TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altprice2TextBox)
        Me.Items.Controls.Add(ItemC_altprice1TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altprice1TextBox)
        Me.Items.Controls.Add(ItemC_price4TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_price4TextBox)
        Me.Items.Controls.Add(ItemC_popcodeTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_popcodeTextBox)
        Me.Items.Controls.Add(ItemC_colorTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_colorTextBox)
        Me.Items.Controls.Add(Me.ItemC_taxableCheckBox)
        Me.Items.Controls.Add(ItemC_classTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_classTextBox)
        Me.Items.Controls.Add(ItemC_typeTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_typeTextBox)
        Me.Items.Controls.Add(ItemC_iwidthTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_iwidthTextBox)
        Me.Items.Controls.Add(ItemC_altuom3TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altuom3TextBox)
        Me.Items.Controls.Add(ItemC_altuom2TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altuom2TextBox)
        Me.Items.Controls.Add(ItemC_altuom1TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altuom1TextBox)
        Me.Items.Controls.Add(ItemC_costTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_costTextBox)
        Me.Items.Controls.Add(ItemC_uomTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_uomTextBox)
        Me.Items.Controls.Add(Me.ItemC_altdisc4CheckBox)
        Me.Items.Controls.Add(Me.ItemC_altdisc3CheckBox)
        Me.Items.Controls.Add(Me.ItemC_altdisc2CheckBox)
        Me.Items.Controls.Add(Me.ItemC_altdisc1CheckBox)
        Me.Items.Controls.Add(ItemC_mcrabbetTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_mcrabbetTextBox)
        Me.Items.Controls.Add(ItemC_mcheightTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_mcheightTextBox)
        Me.Items.Controls.Add(ItemC_mcwidthTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_mcwidthTextBox)
        Me.Items.Controls.Add(Me.CmdSetItem)
        Me.Items.Controls.Add(ItemC_qty1TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_qty1TextBox)
        Me.Items.Controls.Add(ItemC_qty3TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_qty3TextBox)
        Me.Items.Controls.Add(ItemC_qty2TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_qty2TextBox)
        Me.Items.Controls.Add(ItemC_qty4TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_qty4TextBox)
        Me.Items.Controls.Add(ItemC_qty5TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_qty5TextBox)
        Me.Items.Controls.Add(ItemC_disc5TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_disc5TextBox)
        Me.Items.Controls.Add(ItemC_disc4TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_disc4TextBox)
        Me.Items.Controls.Add(ItemC_disc3TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_disc3TextBox)
        Me.Items.Controls.Add(ItemC_disc2TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_disc2TextBox)
        Me.Items.Controls.Add(ItemC_disc1TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_disc1TextBox)
        Me.Items.Controls.Add(Me.ItemC_nonstockCheckBox)
        Me.Items.Controls.Add(ItemC_frmtypeTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_frmtypeTextBox)
        Me.Items.Controls.Add(ItemC_wasteTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_wasteTextBox)
        Me.Items.Controls.Add(ItemC_keyidTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_keyidTextBox)
        Me.Items.Controls.Add(ItemC_warehouseTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_warehouseTextBox)
        Me.Items.Controls.Add(ItemC_altvnd2TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altvnd2TextBox)
        Me.Items.Controls.Add(ItemC_altvnd1TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altvnd1TextBox)
        Me.Items.Controls.Add(ItemC_altvnd3TextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_altvnd3TextBox)
        Me.Items.Controls.Add(ItemC_costshpTextBoxLabel)
        Me.Items.Controls.Add(Me.ItemC_costshpTextBox)
        Me.Items.Controls.Add(Me.ShapeContainer5)
        Me.Items.AutoScroll = True
        Me.Items.Location = New System.Drawing.Point(4, 22)
        Me.Items.Name = "Items"
        Me.Items.Padding = New System.Windows.Forms.Padding(3)
        Me.Items.Size = New System.Drawing.Size(992, 574)
        Me.Items.TabIndex = 420
        Me.Items.Text = "Inventory"
        Me.Items.UseVisualStyleBackColor = True
        '
        'Shipping
        '
        Me.Shipping.Controls.Add(Me.CmdAdd5)
        Me.Shipping.Controls.Add(Me.CmdSubstract5)
        Me.Shipping.Controls.Add(Me.CmdAdd4)
        Me.Shipping.Controls.Add(Me.CmdAdd3)
        Me.Shipping.Controls.Add(Me.CmdAdd2)
        Me.Shipping.Controls.Add(Me.CmdAdd1)
        Me.Shipping.Controls.Add(Me.CmdSubstract4)
        Me.Shipping.Controls.Add(Me.CmdSubstract3)
        Me.Shipping.Controls.Add(Me.CmdSubstract2)
        Me.Shipping.Controls.Add(Me.CmdSubstract1)
        Me.Shipping.Controls.Add(m_DefUPS4Label)
        Me.Shipping.Controls.Add(Me.m_DefUPS4)
        Me.Shipping.Controls.Add(m_DefUPS3Label)
        Me.Shipping.Controls.Add(Me.m_DefUPS3)
        Me.Shipping.Controls.Add(m_DefUPS2Label)
        Me.Shipping.Controls.Add(Me.m_DefUPS2)
        Me.Shipping.Controls.Add(m_DefUPS1Label)
        Me.Shipping.Controls.Add(Me.m_DefUPS1)
        Me.Shipping.Controls.Add(Me.Label76)
        Me.Shipping.Controls.Add(m_TotalShipAmtLabel)
        Me.Shipping.Controls.Add(Me.m_TotalShipAmt)
        Me.Shipping.Controls.Add(Me.m_UPS4Header)
        Me.Shipping.Controls.Add(Me.m_UPS3Header)
        Me.Shipping.Controls.Add(Me.m_UPS2Header)
        Me.Shipping.Controls.Add(Me.m_UPS1Header)
        Me.Shipping.Controls.Add(C_ups1TextBoxLabel)
        Me.Shipping.Controls.Add(Me.C_ups1TextBox)
        Me.Shipping.Controls.Add(C_ups3TextBoxLabel)
        Me.Shipping.Controls.Add(Me.C_ups3TextBox)
        Me.Shipping.Controls.Add(C_ups2TextBoxLabel)
        Me.Shipping.Controls.Add(Me.C_ups2TextBox)
        Me.Shipping.Controls.Add(C_ups5TextBoxLabel)
        Me.Shipping.Controls.Add(Me.C_ups5TextBox)
        Me.Shipping.Controls.Add(C_ups4TextBoxLabel)
        Me.Shipping.Controls.Add(Me.C_ups4TextBox)
        Me.Shipping.AutoScroll = True
        Me.Shipping.Location = New System.Drawing.Point(4, 22)
        Me.Shipping.Name = "Shipping"
        Me.Shipping.Padding = New System.Windows.Forms.Padding(3)
        Me.Shipping.Size = New System.Drawing.Size(992, 574)
        Me.Shipping.TabIndex = 421
        Me.Shipping.Text = "Shipping"
        Me.Shipping.UseVisualStyleBackColor = True
        '
        'MasterDataGridView columns
        '
        Me.MasterDataGridView.AllowUserToAddRows = False
        Me.MasterDataGridView.AllowUserToDeleteRows = False
        Me.MasterDataGridView.AutoGenerateColumns = False
        Me.MasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102})
        Me.MasterDataGridView.DataSource = Me.MasterBindingSource
        Me.MasterDataGridView.ReadOnly = True
        Me.MasterDataGridView.RowHeadersWidth = 24
        '
        'ShipToDataGridView columns
        '
        Me.ShipToDataGridView.AllowUserToAddRows = False
        Me.ShipToDataGridView.AllowUserToDeleteRows = False
        Me.ShipToDataGridView.AutoGenerateColumns = False
        Me.ShipToDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipToDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107})
        Me.ShipToDataGridView.DataSource = Me.ShipToBindingSource
        Me.ShipToDataGridView.ReadOnly = True
        Me.ShipToDataGridView.RowHeadersWidth = 24
        '
        'BillingDataGridView columns
        '
        Me.BillingDataGridView.AllowUserToAddRows = False
        Me.BillingDataGridView.AllowUserToDeleteRows = False
        Me.BillingDataGridView.AutoGenerateColumns = False
        Me.BillingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.c_locphone, Me.DataGridViewTextBoxColumn15})
        Me.BillingDataGridView.DataSource = Me.BillingBindingSource
        Me.BillingDataGridView.ReadOnly = True
        Me.BillingDataGridView.RowHeadersWidth = 24
        '
        'DetailsDataGridView columns
        '
        Me.DetailsDataGridView.AllowUserToAddRows = False
        Me.DetailsDataGridView.AllowUserToDeleteRows = False
        Me.DetailsDataGridView.AutoGenerateColumns = False
        Me.DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn57})
        Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGridView.ReadOnly = True
        Me.DetailsDataGridView.RowHeadersWidth = 24
        '
        'InventoryDataGridView columns
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17, Me.c_type, Me.c_color, Me.c_avgbox, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn35, Me.c_nonstock, Me.DataGridViewTextBoxColumn24})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 24
        '
        'ShipMentDataGridView columns
        '
        Me.ShipMentDataGridView.AllowUserToAddRows = False
        Me.ShipMentDataGridView.AllowUserToDeleteRows = False
        Me.ShipMentDataGridView.AutoGenerateColumns = False
        Me.ShipMentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipMentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.c_discid5, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn78, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn1, Me.c_aloc, Me.c_footage2, Me.c_altqty, Me.c_discid4, Me.c_footage, Me.c_keyid, Me.c_typesale})
        Me.ShipMentDataGridView.DataSource = Me.DetailsBindingSource
        Me.ShipMentDataGridView.ReadOnly = False
        Me.ShipMentDataGridView.RowHeadersWidth = 24
        '
        'SubInvtListDataGridView columns
        '
        Me.SubInvtListDataGridView.AllowUserToAddRows = False
        Me.SubInvtListDataGridView.AllowUserToDeleteRows = False
        Me.SubInvtListDataGridView.AutoGenerateColumns = False
        Me.SubInvtListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SubInvtListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn50})
        Me.SubInvtListDataGridView.DataSource = Me.SubInvtListBindingSource
        Me.SubInvtListDataGridView.ReadOnly = True
        Me.SubInvtListDataGridView.RowHeadersWidth = 24
        '
        'OrderEntry3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 740)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_DefaultRoutes)
        Me.Controls.Add(Me.CmdPrint)
        Me.Controls.Add(Me.CmdPost)
        Me.Controls.Add(Me.CmdConfirm)
        Me.Controls.Add(Me.CmdAddOn)
        Me.Controls.Add(Me.LinkShipLabels)
        Me.Controls.Add(Me.m_SelCC_Link)
        Me.Controls.Add(Me.m_DefaultRoutesCmd)
        Me.Controls.Add(Me.m_BackToTopLink)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Name = "OrderEntry3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order Entry (Multi-Warehouse)"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentTypeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipMentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Header.ResumeLayout(False)
        Me.Header.PerformLayout()
        Me.Details.ResumeLayout(False)
        Me.Details.PerformLayout()
        Me.Payment.ResumeLayout(False)
        Me.Payment.PerformLayout()
        Me.ShipTo.ResumeLayout(False)
        Me.ShipTo.PerformLayout()
        Me.Shipment.ResumeLayout(False)
        Me.Shipment.PerformLayout()
        Me.Items.ResumeLayout(False)
        Me.Items.PerformLayout()
        Me.Shipping.ResumeLayout(False)
        Me.Shipping.PerformLayout()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
