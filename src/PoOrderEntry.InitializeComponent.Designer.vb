Partial Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.m_TypeIDFilterName = New System.Windows.Forms.TextBox()
        Me.C_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.CmdPost = New System.Windows.Forms.Button()
        Me.CmdPrint = New System.Windows.Forms.Button()
        Me.C_dteupdatedTextBox = New System.Windows.Forms.TextBox()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_addressTextBox = New System.Windows.Forms.TextBox()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.C_userctTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteconfirmDispyTextBox = New System.Windows.Forms.TextBox()
        Me.CmdConfirm = New System.Windows.Forms.Button()
        Me.C_convquoteCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_shipviaComboBox = New System.Windows.Forms.ComboBox()
        Me.C_dterequireDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_termsComboBox = New System.Windows.Forms.ComboBox()
        Me.Comt3ShipToCmd = New System.Windows.Forms.Button()
        Me.VendorC_noteTextBox = New System.Windows.Forms.TextBox()
        Me.Comt2ShipToCmd = New System.Windows.Forms.Button()
        Me.Comt1ShipToCmd = New System.Windows.Forms.Button()
        Me.C_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.C_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.C_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.CmdReCalTot = New System.Windows.Forms.Button()
        Me.C_totsaleTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_mobilephoneTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_locfaxphoneTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_tolphoneTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_locphoneTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_contactTextBox = New System.Windows.Forms.TextBox()
        Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_CatalogRadio = New System.Windows.Forms.RadioButton()
        Me.m_AuxRadio = New System.Windows.Forms.RadioButton()
        Me.m_VPNRadio = New System.Windows.Forms.RadioButton()
        Me.m_DescripRadio = New System.Windows.Forms.RadioButton()
        Me.m_ItemNoRadio = New System.Windows.Forms.RadioButton()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.VendorDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_VendorFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_VendorFilterName = New System.Windows.Forms.TextBox()
        Me.VendorC_zipTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_stateTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_cityTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_termsTextBox = New System.Windows.Forms.TextBox()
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
        Me.C_cytaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_cttaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_sttaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_routeTextBox = New System.Windows.Forms.TextBox()
        Me.C_totbalpluscolTextBox = New System.Windows.Forms.TextBox()
        Me.C_ibalTextBox = New System.Windows.Forms.TextBox()
        Me.C_cashdiscCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_discbalTextBox = New System.Windows.Forms.TextBox()
        Me.C_discamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_colamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_shippingCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_taxitemCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_salestaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_sltaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_deptcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_taxcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_terrcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_ponumTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_costTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_classTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dtepoetaTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_alocTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_onhandTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_onorderTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_discontinuedCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_catalogTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcwidthTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_colorTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dteprcchgTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_descripTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dteupdatedTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.m_AvailableTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcrabbetTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcheightTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_nonstockCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_auxitemnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vpartnoTextBox = New System.Windows.Forms.TextBox()
        Me.CmdSetItem = New System.Windows.Forms.Button()
        Me.m_LastQtyTot = New System.Windows.Forms.TextBox()
        Me.m_CurtQtyTot = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_lastq12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ItemC_altcost3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altcost2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altcost1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd1TextBox = New System.Windows.Forms.TextBox()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ItemC_eoqTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_reorderTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dtelstpoTextBox = New System.Windows.Forms.TextBox()
        Me.m_Available2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemDeleteCmd = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ItemCancelCmd = New System.Windows.Forms.Button()
        Me.ItemApplyCmd = New System.Windows.Forms.Button()
        Me.ItemAddCmd = New System.Windows.Forms.Button()
        Me.DetailC_usageTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipfromTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discountonCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_outsidecutCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_totsaleTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sltaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_salestaxCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_totpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_funitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_runitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_chopsizeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtyordTextBox = New System.Windows.Forms.TextBox()
        Me.CmdComt3Detail = New System.Windows.Forms.Button()
        Me.CmdComt2Detail = New System.Windows.Forms.Button()
        Me.DetailC_footageTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discdepTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty5TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_spare2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_spare1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_done2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_aprice4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid6TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid5CheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_altidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discamtTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_addonTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_doneCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_descripTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_itemkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aqty1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice5TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aprice1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_altqtyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid4TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discid2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typeorderTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_uomComboBox = New System.Windows.Forms.ComboBox()
        Me.LookUp1BindingSourceUOM = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailC_dteshipTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aloc3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_costTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_dterequireTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_wholesaleTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_taxableTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sttaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_cytaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_cttaxTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_statcodeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_alocTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_classTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_aloc2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtybackTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtyshipTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invtkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_footage2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_uomTextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DetailC_typesaleTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WhC_selnameTextBox = New System.Windows.Forms.TextBox()
        Me.WhC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.WhC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.WhC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.WhC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.CmdSetVendor = New System.Windows.Forms.Button()
        Me.C_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_ups5TextBox = New System.Windows.Forms.TextBox()
        Me.C_ups4TextBox = New System.Windows.Forms.TextBox()
        Me.C_ups3TextBox = New System.Windows.Forms.TextBox()
        Me.C_ups2TextBox = New System.Windows.Forms.TextBox()
        Me.C_ups1TextBox = New System.Windows.Forms.TextBox()
        Me.ShipMentDataGridView = New System.Windows.Forms.DataGridView()
        Me.ShipHeader = New System.Windows.Forms.Label()
        Me.C_dteshipDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_itemkey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_aloc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_footage2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_footage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_runitprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ItemC_pointlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.WhC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.VendorC_acctnumberTextBox = New System.Windows.Forms.TextBox()
        Me.CmdAddOn = New System.Windows.Forms.Button()
        Me.AutoLoad = New System.Windows.Forms.TabPage()
        Me.m_ALcatname1TextBox = New System.Windows.Forms.TextBox()
        Me.m_ALcatalog2TextBox = New System.Windows.Forms.TextBox()
        Me.m_ALcatalog1TextBox = New System.Windows.Forms.TextBox()
        Me.m_ALallvendorsCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_ALvendnameTextBox = New System.Windows.Forms.TextBox()
        Me.m_ALvendorNumber = New System.Windows.Forms.TextBox()
        Me.m_ALcatname2TextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.m_CkAltVendorsCheckbox = New System.Windows.Forms.CheckBox()
        Me.m_CkLoadOrdQty = New System.Windows.Forms.CheckBox()
        Me.m_CkBelowReOrder = New System.Windows.Forms.CheckBox()
        Me.m_CkClearLineItems = New System.Windows.Forms.CheckBox()
        Me.m_CkZeroReOrderPoint = New System.Windows.Forms.CheckBox()
        Me.m_CkConsiderAloc = New System.Windows.Forms.CheckBox()
        Me.m_CkOnlyHome = New System.Windows.Forms.CheckBox()
        Me.m_CkNonStock = New System.Windows.Forms.CheckBox()
        Me.m_CkResetReOrderPoint = New System.Windows.Forms.CheckBox()
        Me.m_CkLastXmonthsTextBox = New System.Windows.Forms.TextBox()
        Me.m_ALloadCmd = New System.Windows.Forms.Button()
        Me.m_alRecCnt = New System.Windows.Forms.TextBox()
        Me.m_alLoadCnt = New System.Windows.Forms.TextBox()
        Me.m_alProCnt = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq05TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq04TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq03TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq02TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq01TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq12TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq11TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq10TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq09TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq08TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq07TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_curtq06TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq12TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq11TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq10TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq09TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq08TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq07TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq06TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq05TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq04TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq03TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq02TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_lastq01TextBox = New System.Windows.Forms.TextBox()
        Me.m_CkConsiderOnOrder = New System.Windows.Forms.CheckBox()
        Me.ItemC_poaltqtyTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_pouomTextBox = New System.Windows.Forms.TextBox()
        Me.m_CkStockLevelTextBox = New System.Windows.Forms.TextBox()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_dteconfirm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_CurtQtyAvg = New System.Windows.Forms.TextBox()
        Me.C_shipamtTextBox = New System.Windows.Forms.TextBox()
        Me.C_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.ApMasterBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.ApMasterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter()
        Me.TableAdapterManagerAP = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.apC_apnumTextBox = New System.Windows.Forms.TextBox()
        Me.apC_InvNoTextBox = New System.Windows.Forms.TextBox()
        Me.C_dtedueDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ItemC_costshpTextBox = New System.Windows.Forms.TextBox()
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.m_PostToAPCheckBox = New System.Windows.Forms.CheckBox()
        Me.VendorC_defacctnoTextBox = New System.Windows.Forms.TextBox()
        Me.ApDetailsBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.ApDetailsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter()
        Me.apDetailC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToWH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_uom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_usage = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdPrtQue = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Header = New System.Windows.Forms.TabPage()
        Me.Details = New System.Windows.Forms.TabPage()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.MasterBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.MasterTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.MasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DetailsTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter()
        Me.DetailsBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Items = New System.Windows.Forms.TabPage()
        Me.Vendor = New System.Windows.Forms.TabPage()
        Me.Shipment = New System.Windows.Forms.TabPage()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TermsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.LookUp1TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter()
        Me.LookUp1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_TypeIDFilterOrderNo = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CmdCancelItem = New System.Windows.Forms.Button()
        Me.m_LoadTypeHeader = New System.Windows.Forms.Label()
        Me.C_inhouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_EditShipToLink = New System.Windows.Forms.LinkLabel()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipMentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Header.SuspendLayout()
        Me.Details.SuspendLayout()
        Me.Items.SuspendLayout()
        Me.Vendor.SuspendLayout()
        Me.Shipment.SuspendLayout()
        Me.AutoLoad.SuspendLayout()
        Me.SuspendLayout()
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.InventoryDataSet
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me.InventoryDataSet
        '
        'TermsBindingSource
        '
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.SystemDataSet
        Me.TermsBindingSource.Filter = "c_active = True and c_typeid = '01' and c_level = '2'"
        '
        'LookUp1BindingSource
        '
        Me.LookUp1BindingSource.DataMember = "LookUp1"
        Me.LookUp1BindingSource.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSource.Filter = "c_active = True and c_typeid = '03' and c_level = '2'"
        '
        'LookUp1BindingSourceUOM
        '
        Me.LookUp1BindingSourceUOM.DataMember = "LookUp1"
        Me.LookUp1BindingSourceUOM.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceUOM.Filter = "c_active = True and c_typeid = '01' and c_level = '2'"
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Warehouse"
        Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
        '
        'ApMasterBindingSource
        '
        Me.ApMasterBindingSource.DataMember = "apMaster"
        Me.ApMasterBindingSource.DataSource = Me.GeneralDataSet
        '
        'ApDetailsBindingSource
        '
        Me.ApDetailsBindingSource.DataMember = "apDetails"
        Me.ApDetailsBindingSource.DataSource = Me.GeneralDataSet
        '
        'ApMasterTableAdapter
        '
        Me.ApMasterTableAdapter.ClearBeforeFill = True
        '
        'ApDetailsTableAdapter
        '
        Me.ApDetailsTableAdapter.ClearBeforeFill = True
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
        '
        'LookUp1TableAdapter
        '
        Me.LookUp1TableAdapter.ClearBeforeFill = True
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AdjustTableAdapter = Nothing
        Me.TableAdapterManager.BomKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManager.poShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager.VendorTableAdapter = Me.VendorTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManagerAP
        '
        Me.TableAdapterManagerAP.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerAP.AccountsTableAdapter = Nothing
        Me.TableAdapterManagerAP.apDetailsTableAdapter = Me.ApDetailsTableAdapter
        Me.TableAdapterManagerAP.apDistributionTableAdapter = Nothing
        Me.TableAdapterManagerAP.apMasterTableAdapter = Me.ApMasterTableAdapter
        Me.TableAdapterManagerAP.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManagerAP.apRegisterTableAdapter = Nothing
        Me.TableAdapterManagerAP.BusStatusTableAdapter = Nothing
        Me.TableAdapterManagerAP.GLsystemTableAdapter = Nothing
        Me.TableAdapterManagerAP.JournalTableAdapter = Nothing
        Me.TableAdapterManagerAP.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManagerAP.RegisterTempTableAdapter = Nothing
        Me.TableAdapterManagerAP.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManagerAP.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
        Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp1TableAdapter = Me.LookUp1TableAdapter
        Me.TableAdapterManagerSys.LookUp2TableAdapter = Nothing
        Me.TableAdapterManagerSys.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SalesCallTableAdapter = Nothing
        Me.TableAdapterManagerSys.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SysMiscTableAdapter = Nothing
        Me.TableAdapterManagerSys.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManagerSys.TermsTableAdapter = Me.TermsTableAdapter
        Me.TableAdapterManagerSys.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManagerSys.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManagerSys.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManagerSys.UsersTableAdapter = Nothing
        Me.TableAdapterManagerSys.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManagerSys.ZipcodeTableAdapter = Nothing
        Me.TableAdapterManagerSys.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.MasterBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4, Me.CmdPrtQue, Me.ToolStripSeparator5})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        Me.BaseBindingNavigator.TabIndex = 0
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
        'CmdPrtQue
        '
        Me.CmdPrtQue.Name = "CmdPrtQue"
        Me.CmdPrtQue.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdPrtQue.Text = "Print Queue"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Header, Me.Details, Me.Items, Me.Vendor, Me.Shipment, Me.AutoLoad})
        Me.TabControl1.Location = New System.Drawing.Point(4, 76)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(992, 620)
        Me.TabControl1.TabIndex = 10
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Text = "Make Order Selection"
        Me.FormHeader.Location = New System.Drawing.Point(8, 30)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(400, 16)
        Me.FormHeader.TabIndex = 101
        '
        'm_LoadTypeHeader
        '
        Me.m_LoadTypeHeader.AutoSize = True
        Me.m_LoadTypeHeader.Text = "History - Closed Purchase Orders"
        Me.m_LoadTypeHeader.Location = New System.Drawing.Point(420, 30)
        Me.m_LoadTypeHeader.Name = "m_LoadTypeHeader"
        Me.m_LoadTypeHeader.Size = New System.Drawing.Size(300, 16)
        Me.m_LoadTypeHeader.TabIndex = 102
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Purchase Order Entry"
        Me.Label1.Location = New System.Drawing.Point(740, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 103
        '
        'CmdEdit
        '
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        Me.CmdEdit.Location = New System.Drawing.Point(8, 50)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 104
        '
        'CmdApply
        '
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        Me.CmdApply.Location = New System.Drawing.Point(88, 50)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 105
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        Me.CmdCancelEdit.Location = New System.Drawing.Point(168, 50)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 106
        '
        'Header
        '
        Me.Header.Controls.AddRange(New System.Windows.Forms.Control() {Me.m_TypeIDFilterName, Me.C_warehouseTextBox, Me.CmdPost, Me.CmdPrint, Me.C_dteupdatedTextBox, Me.C_custnoTextBox, Me.C_addressTextBox, Me.C_companyTextBox, Me.C_invnoTextBox, Me.C_dteaddedTextBox, Me.C_userctTextBox, Me.C_dteconfirmDispyTextBox, Me.CmdConfirm, Me.C_convquoteCheckBox, Me.C_shipviaComboBox, Me.C_dterequireDateTimePicker, Me.C_termsComboBox, Me.Comt3ShipToCmd, Me.Comt2ShipToCmd, Me.Comt1ShipToCmd, Me.C_comt3TextBox, Me.C_comt2TextBox, Me.C_comt1TextBox, Me.CmdReCalTot, Me.C_totsaleTextBox, Me.C_commamtTextBox, Me.C_commbaseTextBox, Me.C_costTextBox, Me.C_useredTextBox, Me.C_userspTextBox, Me.C_usercfTextBox, Me.C_closedTextBox, Me.C_discdaysTextBox, Me.C_statcodeTextBox, Me.C_typeorderTextBox, Me.C_cardidTextBox, Me.C_addonTextBox, Me.C_dteclosedTextBox, Me.C_wholesaleTextBox, Me.C_taxableTextBox, Me.C_cytaxTextBox, Me.C_cttaxTextBox, Me.C_sttaxTextBox, Me.C_routeTextBox, Me.C_totbalpluscolTextBox, Me.C_ibalTextBox, Me.C_cashdiscCheckBox, Me.C_discbalTextBox, Me.C_discamtTextBox, Me.C_colamtTextBox, Me.C_shippingCheckBox, Me.C_taxitemCheckBox, Me.C_salestaxCheckBox, Me.C_sltaxTextBox, Me.C_deptcodeTextBox, Me.C_taxcodeTextBox, Me.C_terrcodeTextBox, Me.C_ponumTextBox, Me.C_shipnoTextBox, Me.C_ups5TextBox, Me.C_ups4TextBox, Me.C_ups3TextBox, Me.C_ups2TextBox, Me.C_ups1TextBox, Me.CmdAddOn, Me.C_shipamtTextBox, Me.C_subtotalTextBox, Me.MasterDataGridView, Me.m_TypeIDFilterOrderNo, Me.m_TypeIDFilterCustNo, Me.C_inhouseCheckBox, Me.m_EditShipToLink})
        Me.Header.Location = New System.Drawing.Point(4, 22)
        Me.Header.Name = "Header"
        Me.Header.Size = New System.Drawing.Size(984, 594)
        Me.Header.TabIndex = 0
        Me.Header.Text = "Header"
        Me.Header.UseVisualStyleBackColor = True
        '
        'MasterDataGridView
        '
        Me.MasterDataGridView.AllowUserToAddRows = False
        Me.MasterDataGridView.AllowUserToDeleteRows = False
        Me.MasterDataGridView.AutoGenerateColumns = False
        Me.MasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn29, Me.c_dteconfirm, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn38, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn39})
        Me.MasterDataGridView.DataSource = Me.MasterBindingSource
        Me.MasterDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.MasterDataGridView.Name = "MasterDataGridView"
        Me.MasterDataGridView.Size = New System.Drawing.Size(970, 300)
        Me.MasterDataGridView.TabIndex = 107
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "PO No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn2.HeaderText = "WH"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn29.HeaderText = "TP"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'c_dteconfirm
        '
        Me.c_dteconfirm.DataPropertyName = "c_dteconfirm"
        Me.c_dteconfirm.HeaderText = "Confirmed"
        Me.c_dteconfirm.Name = "c_dteconfirm"
        Me.c_dteconfirm.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "c_dterequire"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Required"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "c_totsale"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "c_inhouse"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "ShipTo"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn39.HeaderText = "ST"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'm_TypeIDFilterName
        '
        Me.m_TypeIDFilterName.Location = New System.Drawing.Point(6, 312)
        Me.m_TypeIDFilterName.Name = "m_TypeIDFilterName"
        Me.m_TypeIDFilterName.Size = New System.Drawing.Size(150, 20)
        Me.m_TypeIDFilterName.TabIndex = 108
        '
        'C_warehouseTextBox
        '
        Me.C_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_warehouseTextBox.Location = New System.Drawing.Point(164, 312)
        Me.C_warehouseTextBox.Name = "C_warehouseTextBox"
        Me.C_warehouseTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_warehouseTextBox.TabIndex = 109
        '
        'CmdPost
        '
        Me.CmdPost.Text = "Post"
        Me.CmdPost.UseVisualStyleBackColor = True
        Me.CmdPost.Location = New System.Drawing.Point(322, 312)
        Me.CmdPost.Name = "CmdPost"
        Me.CmdPost.Size = New System.Drawing.Size(100, 23)
        Me.CmdPost.TabIndex = 110
        '
        'CmdPrint
        '
        Me.CmdPrint.Text = "Print"
        Me.CmdPrint.UseVisualStyleBackColor = True
        Me.CmdPrint.Location = New System.Drawing.Point(430, 312)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(100, 23)
        Me.CmdPrint.TabIndex = 111
        '
        'C_dteupdatedTextBox
        '
        Me.C_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_dteupdatedTextBox.Location = New System.Drawing.Point(538, 312)
        Me.C_dteupdatedTextBox.Name = "C_dteupdatedTextBox"
        Me.C_dteupdatedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_dteupdatedTextBox.TabIndex = 112
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(696, 312)
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_custnoTextBox.TabIndex = 113
        '
        'C_addressTextBox
        '
        Me.C_addressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_address", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_addressTextBox.Location = New System.Drawing.Point(6, 338)
        Me.C_addressTextBox.Name = "C_addressTextBox"
        Me.C_addressTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_addressTextBox.TabIndex = 114
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_companyTextBox.Location = New System.Drawing.Point(164, 338)
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_companyTextBox.TabIndex = 115
        '
        'C_invnoTextBox
        '
        Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_invnoTextBox.Location = New System.Drawing.Point(322, 338)
        Me.C_invnoTextBox.Name = "C_invnoTextBox"
        Me.C_invnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_invnoTextBox.TabIndex = 116
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(480, 338)
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_dteaddedTextBox.TabIndex = 117
        '
        'C_userctTextBox
        '
        Me.C_userctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_userct", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_userctTextBox.Location = New System.Drawing.Point(638, 338)
        Me.C_userctTextBox.Name = "C_userctTextBox"
        Me.C_userctTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_userctTextBox.TabIndex = 118
        '
        'C_dteconfirmDispyTextBox
        '
        Me.C_dteconfirmDispyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteconfirm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_dteconfirmDispyTextBox.Location = New System.Drawing.Point(796, 338)
        Me.C_dteconfirmDispyTextBox.Name = "C_dteconfirmDispyTextBox"
        Me.C_dteconfirmDispyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_dteconfirmDispyTextBox.TabIndex = 119
        '
        'CmdConfirm
        '
        Me.CmdConfirm.Text = "Confirm"
        Me.CmdConfirm.UseVisualStyleBackColor = True
        Me.CmdConfirm.Location = New System.Drawing.Point(6, 364)
        Me.CmdConfirm.Name = "CmdConfirm"
        Me.CmdConfirm.Size = New System.Drawing.Size(100, 23)
        Me.CmdConfirm.TabIndex = 120
        '
        'C_convquoteCheckBox
        '
        Me.C_convquoteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_convquote", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_convquoteCheckBox.Text = "Convert"
        Me.C_convquoteCheckBox.UseVisualStyleBackColor = True
        Me.C_convquoteCheckBox.Location = New System.Drawing.Point(114, 364)
        Me.C_convquoteCheckBox.Name = "C_convquoteCheckBox"
        Me.C_convquoteCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.C_convquoteCheckBox.TabIndex = 121
        '
        'C_shipviaComboBox
        '
        Me.C_shipviaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipvia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_shipviaComboBox.DataSource = Me.LookUp1BindingSource
        Me.C_shipviaComboBox.DisplayMember = "c_selname"
        Me.C_shipviaComboBox.FormattingEnabled = True
        Me.C_shipviaComboBox.ValueMember = "c_selname"
        Me.C_shipviaComboBox.Location = New System.Drawing.Point(272, 364)
        Me.C_shipviaComboBox.Name = "C_shipviaComboBox"
        Me.C_shipviaComboBox.Size = New System.Drawing.Size(150, 21)
        Me.C_shipviaComboBox.TabIndex = 122
        '
        'C_dterequireDateTimePicker
        '
        Me.C_dterequireDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dterequire", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today))
        Me.C_dterequireDateTimePicker.Location = New System.Drawing.Point(430, 364)
        Me.C_dterequireDateTimePicker.Name = "C_dterequireDateTimePicker"
        Me.C_dterequireDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.C_dterequireDateTimePicker.TabIndex = 123
        '
        'C_termsComboBox
        '
        Me.C_termsComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_terms", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_termsComboBox.DataSource = Me.TermsBindingSource
        Me.C_termsComboBox.DisplayMember = "c_selname"
        Me.C_termsComboBox.FormattingEnabled = True
        Me.C_termsComboBox.ValueMember = "c_selname"
        Me.C_termsComboBox.Location = New System.Drawing.Point(588, 364)
        Me.C_termsComboBox.Name = "C_termsComboBox"
        Me.C_termsComboBox.Size = New System.Drawing.Size(150, 21)
        Me.C_termsComboBox.TabIndex = 124
        '
        'Comt3ShipToCmd
        '
        Me.Comt3ShipToCmd.Text = "..."
        Me.Comt3ShipToCmd.UseVisualStyleBackColor = True
        Me.Comt3ShipToCmd.Location = New System.Drawing.Point(746, 364)
        Me.Comt3ShipToCmd.Name = "Comt3ShipToCmd"
        Me.Comt3ShipToCmd.Size = New System.Drawing.Size(100, 23)
        Me.Comt3ShipToCmd.TabIndex = 125
        '
        'Comt2ShipToCmd
        '
        Me.Comt2ShipToCmd.Text = "..."
        Me.Comt2ShipToCmd.UseVisualStyleBackColor = True
        Me.Comt2ShipToCmd.Location = New System.Drawing.Point(854, 364)
        Me.Comt2ShipToCmd.Name = "Comt2ShipToCmd"
        Me.Comt2ShipToCmd.Size = New System.Drawing.Size(100, 23)
        Me.Comt2ShipToCmd.TabIndex = 126
        '
        'Comt1ShipToCmd
        '
        Me.Comt1ShipToCmd.Text = "..."
        Me.Comt1ShipToCmd.UseVisualStyleBackColor = True
        Me.Comt1ShipToCmd.Location = New System.Drawing.Point(6, 390)
        Me.Comt1ShipToCmd.Name = "Comt1ShipToCmd"
        Me.Comt1ShipToCmd.Size = New System.Drawing.Size(100, 23)
        Me.Comt1ShipToCmd.TabIndex = 127
        '
        'C_comt3TextBox
        '
        Me.C_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_comt3TextBox.Location = New System.Drawing.Point(114, 390)
        Me.C_comt3TextBox.Name = "C_comt3TextBox"
        Me.C_comt3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_comt3TextBox.TabIndex = 128
        '
        'C_comt2TextBox
        '
        Me.C_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_comt2TextBox.Location = New System.Drawing.Point(272, 390)
        Me.C_comt2TextBox.Name = "C_comt2TextBox"
        Me.C_comt2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_comt2TextBox.TabIndex = 129
        '
        'C_comt1TextBox
        '
        Me.C_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_comt1TextBox.Location = New System.Drawing.Point(430, 390)
        Me.C_comt1TextBox.Name = "C_comt1TextBox"
        Me.C_comt1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_comt1TextBox.TabIndex = 130
        '
        'CmdReCalTot
        '
        Me.CmdReCalTot.Text = "Recalculate"
        Me.CmdReCalTot.UseVisualStyleBackColor = True
        Me.CmdReCalTot.Location = New System.Drawing.Point(588, 390)
        Me.CmdReCalTot.Name = "CmdReCalTot"
        Me.CmdReCalTot.Size = New System.Drawing.Size(100, 23)
        Me.CmdReCalTot.TabIndex = 131
        '
        'C_totsaleTextBox
        '
        Me.C_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_totsaleTextBox.Location = New System.Drawing.Point(696, 390)
        Me.C_totsaleTextBox.Name = "C_totsaleTextBox"
        Me.C_totsaleTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_totsaleTextBox.TabIndex = 132
        '
        'C_commamtTextBox
        '
        Me.C_commamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_commamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_commamtTextBox.Location = New System.Drawing.Point(6, 416)
        Me.C_commamtTextBox.Name = "C_commamtTextBox"
        Me.C_commamtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_commamtTextBox.TabIndex = 133
        '
        'C_commbaseTextBox
        '
        Me.C_commbaseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_commbase", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_commbaseTextBox.Location = New System.Drawing.Point(164, 416)
        Me.C_commbaseTextBox.Name = "C_commbaseTextBox"
        Me.C_commbaseTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_commbaseTextBox.TabIndex = 134
        '
        'C_costTextBox
        '
        Me.C_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_costTextBox.Location = New System.Drawing.Point(322, 416)
        Me.C_costTextBox.Name = "C_costTextBox"
        Me.C_costTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_costTextBox.TabIndex = 135
        '
        'C_useredTextBox
        '
        Me.C_useredTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usered", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_useredTextBox.Location = New System.Drawing.Point(480, 416)
        Me.C_useredTextBox.Name = "C_useredTextBox"
        Me.C_useredTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_useredTextBox.TabIndex = 136
        '
        'C_userspTextBox
        '
        Me.C_userspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usersp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_userspTextBox.Location = New System.Drawing.Point(638, 416)
        Me.C_userspTextBox.Name = "C_userspTextBox"
        Me.C_userspTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_userspTextBox.TabIndex = 137
        '
        'C_usercfTextBox
        '
        Me.C_usercfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_usercf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_usercfTextBox.Location = New System.Drawing.Point(796, 416)
        Me.C_usercfTextBox.Name = "C_usercfTextBox"
        Me.C_usercfTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_usercfTextBox.TabIndex = 138
        '
        'C_closedTextBox
        '
        Me.C_closedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_closed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_closedTextBox.Location = New System.Drawing.Point(6, 442)
        Me.C_closedTextBox.Name = "C_closedTextBox"
        Me.C_closedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_closedTextBox.TabIndex = 139
        '
        'C_discdaysTextBox
        '
        Me.C_discdaysTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discdays", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_discdaysTextBox.Location = New System.Drawing.Point(164, 442)
        Me.C_discdaysTextBox.Name = "C_discdaysTextBox"
        Me.C_discdaysTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_discdaysTextBox.TabIndex = 140
        '
        'C_statcodeTextBox
        '
        Me.C_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_statcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_statcodeTextBox.Location = New System.Drawing.Point(322, 442)
        Me.C_statcodeTextBox.Name = "C_statcodeTextBox"
        Me.C_statcodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_statcodeTextBox.TabIndex = 141
        '
        'C_typeorderTextBox
        '
        Me.C_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_typeorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_typeorderTextBox.Location = New System.Drawing.Point(480, 442)
        Me.C_typeorderTextBox.Name = "C_typeorderTextBox"
        Me.C_typeorderTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_typeorderTextBox.TabIndex = 142
        '
        'C_cardidTextBox
        '
        Me.C_cardidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cardid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_cardidTextBox.Location = New System.Drawing.Point(638, 442)
        Me.C_cardidTextBox.Name = "C_cardidTextBox"
        Me.C_cardidTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_cardidTextBox.TabIndex = 143
        '
        'C_addonTextBox
        '
        Me.C_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_addon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_addonTextBox.Location = New System.Drawing.Point(796, 442)
        Me.C_addonTextBox.Name = "C_addonTextBox"
        Me.C_addonTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_addonTextBox.TabIndex = 144
        '
        'C_dteclosedTextBox
        '
        Me.C_dteclosedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteclosed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_dteclosedTextBox.Location = New System.Drawing.Point(6, 468)
        Me.C_dteclosedTextBox.Name = "C_dteclosedTextBox"
        Me.C_dteclosedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_dteclosedTextBox.TabIndex = 145
        '
        'C_wholesaleTextBox
        '
        Me.C_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_wholesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_wholesaleTextBox.Location = New System.Drawing.Point(164, 468)
        Me.C_wholesaleTextBox.Name = "C_wholesaleTextBox"
        Me.C_wholesaleTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_wholesaleTextBox.TabIndex = 146
        '
        'C_taxableTextBox
        '
        Me.C_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_taxableTextBox.Location = New System.Drawing.Point(322, 468)
        Me.C_taxableTextBox.Name = "C_taxableTextBox"
        Me.C_taxableTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_taxableTextBox.TabIndex = 147
        '
        'C_cytaxTextBox
        '
        Me.C_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_cytaxTextBox.Location = New System.Drawing.Point(480, 468)
        Me.C_cytaxTextBox.Name = "C_cytaxTextBox"
        Me.C_cytaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_cytaxTextBox.TabIndex = 148
        '
        'C_cttaxTextBox
        '
        Me.C_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_cttaxTextBox.Location = New System.Drawing.Point(638, 468)
        Me.C_cttaxTextBox.Name = "C_cttaxTextBox"
        Me.C_cttaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_cttaxTextBox.TabIndex = 149
        '
        'C_sttaxTextBox
        '
        Me.C_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_sttaxTextBox.Location = New System.Drawing.Point(796, 468)
        Me.C_sttaxTextBox.Name = "C_sttaxTextBox"
        Me.C_sttaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_sttaxTextBox.TabIndex = 150
        '
        'C_routeTextBox
        '
        Me.C_routeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_route", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_routeTextBox.Location = New System.Drawing.Point(6, 494)
        Me.C_routeTextBox.Name = "C_routeTextBox"
        Me.C_routeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_routeTextBox.TabIndex = 151
        '
        'C_totbalpluscolTextBox
        '
        Me.C_totbalpluscolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totbalpluscol", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_totbalpluscolTextBox.Location = New System.Drawing.Point(164, 494)
        Me.C_totbalpluscolTextBox.Name = "C_totbalpluscolTextBox"
        Me.C_totbalpluscolTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_totbalpluscolTextBox.TabIndex = 152
        '
        'C_ibalTextBox
        '
        Me.C_ibalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ibal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_ibalTextBox.Location = New System.Drawing.Point(322, 494)
        Me.C_ibalTextBox.Name = "C_ibalTextBox"
        Me.C_ibalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_ibalTextBox.TabIndex = 153
        '
        'C_cashdiscCheckBox
        '
        Me.C_cashdiscCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_cashdisc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_cashdiscCheckBox.Text = "cashdisc"
        Me.C_cashdiscCheckBox.UseVisualStyleBackColor = True
        Me.C_cashdiscCheckBox.Location = New System.Drawing.Point(480, 494)
        Me.C_cashdiscCheckBox.Name = "C_cashdiscCheckBox"
        Me.C_cashdiscCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.C_cashdiscCheckBox.TabIndex = 154
        '
        'C_discbalTextBox
        '
        Me.C_discbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discbal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_discbalTextBox.Location = New System.Drawing.Point(638, 494)
        Me.C_discbalTextBox.Name = "C_discbalTextBox"
        Me.C_discbalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_discbalTextBox.TabIndex = 155
        '
        'C_discamtTextBox
        '
        Me.C_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_discamtTextBox.Location = New System.Drawing.Point(796, 494)
        Me.C_discamtTextBox.Name = "C_discamtTextBox"
        Me.C_discamtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_discamtTextBox.TabIndex = 156
        '
        'C_colamtTextBox
        '
        Me.C_colamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_colamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_colamtTextBox.Location = New System.Drawing.Point(6, 520)
        Me.C_colamtTextBox.Name = "C_colamtTextBox"
        Me.C_colamtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_colamtTextBox.TabIndex = 157
        '
        'C_shippingCheckBox
        '
        Me.C_shippingCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_shipping", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_shippingCheckBox.Text = "shipping"
        Me.C_shippingCheckBox.UseVisualStyleBackColor = True
        Me.C_shippingCheckBox.Location = New System.Drawing.Point(164, 520)
        Me.C_shippingCheckBox.Name = "C_shippingCheckBox"
        Me.C_shippingCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.C_shippingCheckBox.TabIndex = 158
        '
        'C_taxitemCheckBox
        '
        Me.C_taxitemCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_taxitem", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_taxitemCheckBox.Text = "taxitem"
        Me.C_taxitemCheckBox.UseVisualStyleBackColor = True
        Me.C_taxitemCheckBox.Location = New System.Drawing.Point(322, 520)
        Me.C_taxitemCheckBox.Name = "C_taxitemCheckBox"
        Me.C_taxitemCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.C_taxitemCheckBox.TabIndex = 159
        '
        'C_salestaxCheckBox
        '
        Me.C_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_salestaxCheckBox.Text = "salestax"
        Me.C_salestaxCheckBox.UseVisualStyleBackColor = True
        Me.C_salestaxCheckBox.Location = New System.Drawing.Point(480, 520)
        Me.C_salestaxCheckBox.Name = "C_salestaxCheckBox"
        Me.C_salestaxCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.C_salestaxCheckBox.TabIndex = 160
        '
        'C_sltaxTextBox
        '
        Me.C_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_sltaxTextBox.Location = New System.Drawing.Point(638, 520)
        Me.C_sltaxTextBox.Name = "C_sltaxTextBox"
        Me.C_sltaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_sltaxTextBox.TabIndex = 161
        '
        'C_deptcodeTextBox
        '
        Me.C_deptcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_deptcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_deptcodeTextBox.Location = New System.Drawing.Point(796, 520)
        Me.C_deptcodeTextBox.Name = "C_deptcodeTextBox"
        Me.C_deptcodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_deptcodeTextBox.TabIndex = 162
        '
        'C_taxcodeTextBox
        '
        Me.C_taxcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_taxcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_taxcodeTextBox.Location = New System.Drawing.Point(6, 546)
        Me.C_taxcodeTextBox.Name = "C_taxcodeTextBox"
        Me.C_taxcodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_taxcodeTextBox.TabIndex = 163
        '
        'C_terrcodeTextBox
        '
        Me.C_terrcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_terrcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_terrcodeTextBox.Location = New System.Drawing.Point(164, 546)
        Me.C_terrcodeTextBox.Name = "C_terrcodeTextBox"
        Me.C_terrcodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_terrcodeTextBox.TabIndex = 164
        '
        'C_ponumTextBox
        '
        Me.C_ponumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ponum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_ponumTextBox.Location = New System.Drawing.Point(322, 546)
        Me.C_ponumTextBox.Name = "C_ponumTextBox"
        Me.C_ponumTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_ponumTextBox.TabIndex = 165
        '
        'C_shipnoTextBox
        '
        Me.C_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_shipnoTextBox.Location = New System.Drawing.Point(480, 546)
        Me.C_shipnoTextBox.Name = "C_shipnoTextBox"
        Me.C_shipnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_shipnoTextBox.TabIndex = 166
        '
        'C_ups5TextBox
        '
        Me.C_ups5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_ups5TextBox.Location = New System.Drawing.Point(638, 546)
        Me.C_ups5TextBox.Name = "C_ups5TextBox"
        Me.C_ups5TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_ups5TextBox.TabIndex = 167
        '
        'C_ups4TextBox
        '
        Me.C_ups4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_ups4TextBox.Location = New System.Drawing.Point(796, 546)
        Me.C_ups4TextBox.Name = "C_ups4TextBox"
        Me.C_ups4TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_ups4TextBox.TabIndex = 168
        '
        'C_ups3TextBox
        '
        Me.C_ups3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_ups3TextBox.Location = New System.Drawing.Point(6, 572)
        Me.C_ups3TextBox.Name = "C_ups3TextBox"
        Me.C_ups3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_ups3TextBox.TabIndex = 169
        '
        'C_ups2TextBox
        '
        Me.C_ups2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_ups2TextBox.Location = New System.Drawing.Point(164, 572)
        Me.C_ups2TextBox.Name = "C_ups2TextBox"
        Me.C_ups2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_ups2TextBox.TabIndex = 170
        '
        'C_ups1TextBox
        '
        Me.C_ups1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_ups1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_ups1TextBox.Location = New System.Drawing.Point(322, 572)
        Me.C_ups1TextBox.Name = "C_ups1TextBox"
        Me.C_ups1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_ups1TextBox.TabIndex = 171
        '
        'CmdAddOn
        '
        Me.CmdAddOn.Text = "AddOn"
        Me.CmdAddOn.UseVisualStyleBackColor = True
        Me.CmdAddOn.Location = New System.Drawing.Point(480, 572)
        Me.CmdAddOn.Name = "CmdAddOn"
        Me.CmdAddOn.Size = New System.Drawing.Size(100, 23)
        Me.CmdAddOn.TabIndex = 172
        '
        'C_shipamtTextBox
        '
        Me.C_shipamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_shipamtTextBox.Location = New System.Drawing.Point(588, 572)
        Me.C_shipamtTextBox.Name = "C_shipamtTextBox"
        Me.C_shipamtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_shipamtTextBox.TabIndex = 173
        '
        'C_subtotalTextBox
        '
        Me.C_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.C_subtotalTextBox.Location = New System.Drawing.Point(746, 572)
        Me.C_subtotalTextBox.Name = "C_subtotalTextBox"
        Me.C_subtotalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.C_subtotalTextBox.TabIndex = 174
        '
        'm_TypeIDFilterOrderNo
        '
        Me.m_TypeIDFilterOrderNo.Location = New System.Drawing.Point(6, 598)
        Me.m_TypeIDFilterOrderNo.Name = "m_TypeIDFilterOrderNo"
        Me.m_TypeIDFilterOrderNo.Size = New System.Drawing.Size(150, 20)
        Me.m_TypeIDFilterOrderNo.TabIndex = 175
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(164, 598)
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(150, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 176
        '
        'C_inhouseCheckBox
        '
        Me.C_inhouseCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MasterBindingSource, "c_inhouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_inhouseCheckBox.Text = "ShipTo"
        Me.C_inhouseCheckBox.UseVisualStyleBackColor = True
        Me.C_inhouseCheckBox.Location = New System.Drawing.Point(322, 598)
        Me.C_inhouseCheckBox.Name = "C_inhouseCheckBox"
        Me.C_inhouseCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.C_inhouseCheckBox.TabIndex = 177
        '
        'm_EditShipToLink
        '
        Me.m_EditShipToLink.AutoSize = True
        Me.m_EditShipToLink.Text = "Edit ShipTo"
        Me.m_EditShipToLink.Location = New System.Drawing.Point(480, 598)
        Me.m_EditShipToLink.Name = "m_EditShipToLink"
        Me.m_EditShipToLink.Size = New System.Drawing.Size(100, 13)
        Me.m_EditShipToLink.TabIndex = 178
        '
        'Details
        '
        Me.Details.Controls.AddRange(New System.Windows.Forms.Control() {Me.m_AvailableTextBox, Me.m_Available2TextBox, Me.ItemDeleteCmd, Me.Label66, Me.ItemCancelCmd, Me.ItemApplyCmd, Me.ItemAddCmd, Me.DetailC_usageTextBox, Me.DetailC_shipfromTextBox, Me.DetailC_discountonCheckBox, Me.DetailC_comt3TextBox, Me.DetailC_comt2TextBox, Me.DetailC_comt1TextBox, Me.DetailC_outsidecutCheckBox, Me.DetailC_totsaleTextBox, Me.DetailC_sltaxTextBox, Me.DetailC_salestaxCheckBox, Me.DetailC_subtotalTextBox, Me.DetailC_totpriceTextBox, Me.DetailC_discTextBox, Me.DetailC_funitpriceTextBox, Me.DetailC_runitpriceTextBox, Me.DetailC_chopsizeTextBox, Me.DetailC_right3TextBox, Me.DetailC_right2TextBox, Me.DetailC_right1TextBox, Me.DetailC_left3TextBox, Me.DetailC_left2TextBox, Me.DetailC_left1TextBox, Me.DetailC_qtyordTextBox, Me.CmdComt3Detail, Me.CmdComt2Detail, Me.DetailC_footageTextBox, Me.DetailC_discdepTextBox, Me.DetailC_aqty5TextBox, Me.DetailC_aqty4TextBox, Me.DetailC_aqty3TextBox, Me.DetailC_aqty2TextBox, Me.DetailC_spare4TextBox, Me.DetailC_spare3TextBox, Me.DetailC_spare2CheckBox, Me.DetailC_spare1TextBox, Me.DetailC_done2CheckBox, Me.DetailC_aprice4TextBox, Me.DetailC_discid6TextBox, Me.DetailC_discid5CheckBox, Me.DetailC_altidTextBox, Me.DetailC_discamtTextBox, Me.DetailC_addonTextBox, Me.DetailC_doneCheckBox, Me.DetailC_descripTextBox, Me.DetailC_itemkeyTextBox, Me.DetailC_sortkeyTextBox, Me.DetailC_sortlockCheckBox, Me.DetailC_itemnoTextBox, Me.DetailC_aqty1TextBox, Me.DetailC_aprice5TextBox, Me.DetailC_aprice3TextBox, Me.DetailC_aprice2TextBox, Me.DetailC_aprice1TextBox, Me.DetailC_discid1TextBox, Me.DetailC_altqtyTextBox, Me.DetailC_discid4TextBox, Me.DetailC_discid3TextBox, Me.DetailC_discid2TextBox, Me.DetailC_typeorderTextBox, Me.DetailC_uomComboBox, Me.DetailC_dteshipTextBox, Me.DetailC_aloc3TextBox, Me.DetailC_locationTextBox, Me.DetailC_costTextBox, Me.DetailC_dterequireTextBox, Me.DetailC_wholesaleTextBox, Me.DetailC_taxableTextBox, Me.DetailC_sttaxTextBox, Me.DetailC_shipCheckBox, Me.DetailC_cytaxTextBox, Me.DetailC_cttaxTextBox, Me.DetailC_statcodeTextBox, Me.DetailC_alocTextBox, Me.DetailC_classTextBox, Me.DetailC_aloc2TextBox, Me.DetailC_qtybackTextBox, Me.DetailC_typeTextBox, Me.DetailC_qtyshipTextBox, Me.DetailC_invtkeyidTextBox, Me.DetailC_shipnoTextBox, Me.DetailC_custnoTextBox, Me.DetailC_footage2TextBox, Me.DetailC_warehouseTextBox, Me.DetailC_invnoTextBox, Me.DetailC_keyidTextBox, Me.ShapeContainer4, Me.DetailC_typesaleTextBox, Me.DetailsDataGridView})
        Me.Details.Location = New System.Drawing.Point(4, 22)
        Me.Details.Name = "Details"
        Me.Details.Size = New System.Drawing.Size(984, 594)
        Me.Details.TabIndex = 1
        Me.Details.Text = "Details"
        Me.Details.UseVisualStyleBackColor = True
        '
        'DetailsDataGridView
        '
        Me.DetailsDataGridView.AllowUserToAddRows = False
        Me.DetailsDataGridView.AllowUserToDeleteRows = False
        Me.DetailsDataGridView.AutoGenerateColumns = False
        Me.DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShipToWH, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn109, Me.c_uom, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.c_usage, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.DetailsDataGridView.Name = "DetailsDataGridView"
        Me.DetailsDataGridView.Size = New System.Drawing.Size(970, 300)
        Me.DetailsDataGridView.TabIndex = 179
        '
        'ShipToWH
        '
        Me.ShipToWH.DataPropertyName = "c_shipno"
        Me.ShipToWH.HeaderText = "ShipTo"
        Me.ShipToWH.Name = "ShipToWH"
        Me.ShipToWH.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn64.HeaderText = "TP"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn128.HeaderText = "ST"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "c_totsale"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Ext Cost"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "c_cost"
        Me.DataGridViewTextBoxColumn109.HeaderText = "Unit Cost"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'c_uom
        '
        Me.c_uom.DataPropertyName = "c_uom"
        Me.c_uom.HeaderText = "UOM"
        Me.c_uom.Name = "c_uom"
        Me.c_uom.ReadOnly = True
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn96.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        Me.DataGridViewTextBoxColumn96.Width = 180
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "c_itemkey"
        Me.DataGridViewTextBoxColumn108.HeaderText = "Vendor Part"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "c_comt2"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "c_comt3"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "c_aloc3"
        Me.DataGridViewTextBoxColumn69.HeaderText = "ReOrder"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'c_usage
        '
        Me.c_usage.DataPropertyName = "c_usage"
        Me.c_usage.HeaderText = "Usage"
        Me.c_usage.Name = "c_usage"
        Me.c_usage.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_aloc"
        Me.DataGridViewTextBoxColumn19.HeaderText = "OnOrder"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_footage2"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_altqty"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Ratio"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_footage"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Footage"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_runitprice"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Unit Price"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'm_AvailableTextBox
        '
        Me.m_AvailableTextBox.Location = New System.Drawing.Point(6, 312)
        Me.m_AvailableTextBox.Name = "m_AvailableTextBox"
        Me.m_AvailableTextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_AvailableTextBox.TabIndex = 180
        '
        'm_Available2TextBox
        '
        Me.m_Available2TextBox.Location = New System.Drawing.Point(164, 312)
        Me.m_Available2TextBox.Name = "m_Available2TextBox"
        Me.m_Available2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_Available2TextBox.TabIndex = 181
        '
        'ItemDeleteCmd
        '
        Me.ItemDeleteCmd.Text = "Delete Item"
        Me.ItemDeleteCmd.UseVisualStyleBackColor = True
        Me.ItemDeleteCmd.Location = New System.Drawing.Point(322, 312)
        Me.ItemDeleteCmd.Name = "ItemDeleteCmd"
        Me.ItemDeleteCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemDeleteCmd.TabIndex = 182
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Text = "Line Item"
        Me.Label66.Location = New System.Drawing.Point(430, 312)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(150, 13)
        Me.Label66.TabIndex = 183
        '
        'ItemCancelCmd
        '
        Me.ItemCancelCmd.Text = "Cancel Item"
        Me.ItemCancelCmd.UseVisualStyleBackColor = True
        Me.ItemCancelCmd.Location = New System.Drawing.Point(588, 312)
        Me.ItemCancelCmd.Name = "ItemCancelCmd"
        Me.ItemCancelCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemCancelCmd.TabIndex = 184
        '
        'ItemApplyCmd
        '
        Me.ItemApplyCmd.Text = "Apply Item"
        Me.ItemApplyCmd.UseVisualStyleBackColor = True
        Me.ItemApplyCmd.Location = New System.Drawing.Point(696, 312)
        Me.ItemApplyCmd.Name = "ItemApplyCmd"
        Me.ItemApplyCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemApplyCmd.TabIndex = 185
        '
        'ItemAddCmd
        '
        Me.ItemAddCmd.Text = "Add Item"
        Me.ItemAddCmd.UseVisualStyleBackColor = True
        Me.ItemAddCmd.Location = New System.Drawing.Point(804, 312)
        Me.ItemAddCmd.Name = "ItemAddCmd"
        Me.ItemAddCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemAddCmd.TabIndex = 186
        '
        'DetailC_usageTextBox
        '
        Me.DetailC_usageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_usage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_usageTextBox.Location = New System.Drawing.Point(6, 338)
        Me.DetailC_usageTextBox.Name = "DetailC_usageTextBox"
        Me.DetailC_usageTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_usageTextBox.TabIndex = 187
        '
        'DetailC_shipfromTextBox
        '
        Me.DetailC_shipfromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipfrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_shipfromTextBox.Location = New System.Drawing.Point(164, 338)
        Me.DetailC_shipfromTextBox.Name = "DetailC_shipfromTextBox"
        Me.DetailC_shipfromTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_shipfromTextBox.TabIndex = 188
        '
        'DetailC_discountonCheckBox
        '
        Me.DetailC_discountonCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_discounton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discountonCheckBox.Text = "discounton"
        Me.DetailC_discountonCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_discountonCheckBox.Location = New System.Drawing.Point(322, 338)
        Me.DetailC_discountonCheckBox.Name = "DetailC_discountonCheckBox"
        Me.DetailC_discountonCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_discountonCheckBox.TabIndex = 189
        '
        'DetailC_comt3TextBox
        '
        Me.DetailC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_comt3TextBox.Location = New System.Drawing.Point(480, 338)
        Me.DetailC_comt3TextBox.Name = "DetailC_comt3TextBox"
        Me.DetailC_comt3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_comt3TextBox.TabIndex = 190
        '
        'DetailC_comt2TextBox
        '
        Me.DetailC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_comt2TextBox.Location = New System.Drawing.Point(638, 338)
        Me.DetailC_comt2TextBox.Name = "DetailC_comt2TextBox"
        Me.DetailC_comt2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_comt2TextBox.TabIndex = 191
        '
        'DetailC_comt1TextBox
        '
        Me.DetailC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_comt1TextBox.Location = New System.Drawing.Point(796, 338)
        Me.DetailC_comt1TextBox.Name = "DetailC_comt1TextBox"
        Me.DetailC_comt1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_comt1TextBox.TabIndex = 192
        '
        'DetailC_outsidecutCheckBox
        '
        Me.DetailC_outsidecutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_outsidecut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_outsidecutCheckBox.Text = "outsidecut"
        Me.DetailC_outsidecutCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_outsidecutCheckBox.Location = New System.Drawing.Point(6, 364)
        Me.DetailC_outsidecutCheckBox.Name = "DetailC_outsidecutCheckBox"
        Me.DetailC_outsidecutCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_outsidecutCheckBox.TabIndex = 193
        '
        'DetailC_totsaleTextBox
        '
        Me.DetailC_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totsale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_totsaleTextBox.Location = New System.Drawing.Point(164, 364)
        Me.DetailC_totsaleTextBox.Name = "DetailC_totsaleTextBox"
        Me.DetailC_totsaleTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_totsaleTextBox.TabIndex = 194
        '
        'DetailC_sltaxTextBox
        '
        Me.DetailC_sltaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sltax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_sltaxTextBox.Location = New System.Drawing.Point(322, 364)
        Me.DetailC_sltaxTextBox.Name = "DetailC_sltaxTextBox"
        Me.DetailC_sltaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_sltaxTextBox.TabIndex = 195
        '
        'DetailC_salestaxCheckBox
        '
        Me.DetailC_salestaxCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_salestax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_salestaxCheckBox.Text = "salestax"
        Me.DetailC_salestaxCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_salestaxCheckBox.Location = New System.Drawing.Point(480, 364)
        Me.DetailC_salestaxCheckBox.Name = "DetailC_salestaxCheckBox"
        Me.DetailC_salestaxCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_salestaxCheckBox.TabIndex = 196
        '
        'DetailC_subtotalTextBox
        '
        Me.DetailC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_subtotalTextBox.Location = New System.Drawing.Point(638, 364)
        Me.DetailC_subtotalTextBox.Name = "DetailC_subtotalTextBox"
        Me.DetailC_subtotalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_subtotalTextBox.TabIndex = 197
        '
        'DetailC_totpriceTextBox
        '
        Me.DetailC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_totpriceTextBox.Location = New System.Drawing.Point(796, 364)
        Me.DetailC_totpriceTextBox.Name = "DetailC_totpriceTextBox"
        Me.DetailC_totpriceTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_totpriceTextBox.TabIndex = 198
        '
        'DetailC_discTextBox
        '
        Me.DetailC_discTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_disc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discTextBox.Location = New System.Drawing.Point(6, 390)
        Me.DetailC_discTextBox.Name = "DetailC_discTextBox"
        Me.DetailC_discTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discTextBox.TabIndex = 199
        '
        'DetailC_funitpriceTextBox
        '
        Me.DetailC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_funitpriceTextBox.Location = New System.Drawing.Point(164, 390)
        Me.DetailC_funitpriceTextBox.Name = "DetailC_funitpriceTextBox"
        Me.DetailC_funitpriceTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_funitpriceTextBox.TabIndex = 200
        '
        'DetailC_runitpriceTextBox
        '
        Me.DetailC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_runitpriceTextBox.Location = New System.Drawing.Point(322, 390)
        Me.DetailC_runitpriceTextBox.Name = "DetailC_runitpriceTextBox"
        Me.DetailC_runitpriceTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_runitpriceTextBox.TabIndex = 201
        '
        'DetailC_chopsizeTextBox
        '
        Me.DetailC_chopsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_chopsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_chopsizeTextBox.Location = New System.Drawing.Point(480, 390)
        Me.DetailC_chopsizeTextBox.Name = "DetailC_chopsizeTextBox"
        Me.DetailC_chopsizeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_chopsizeTextBox.TabIndex = 202
        '
        'DetailC_right3TextBox
        '
        Me.DetailC_right3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_right3TextBox.Location = New System.Drawing.Point(638, 390)
        Me.DetailC_right3TextBox.Name = "DetailC_right3TextBox"
        Me.DetailC_right3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_right3TextBox.TabIndex = 203
        '
        'DetailC_right2TextBox
        '
        Me.DetailC_right2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_right2TextBox.Location = New System.Drawing.Point(796, 390)
        Me.DetailC_right2TextBox.Name = "DetailC_right2TextBox"
        Me.DetailC_right2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_right2TextBox.TabIndex = 204
        '
        'DetailC_right1TextBox
        '
        Me.DetailC_right1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_right1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_right1TextBox.Location = New System.Drawing.Point(6, 416)
        Me.DetailC_right1TextBox.Name = "DetailC_right1TextBox"
        Me.DetailC_right1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_right1TextBox.TabIndex = 205
        '
        'DetailC_left3TextBox
        '
        Me.DetailC_left3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_left3TextBox.Location = New System.Drawing.Point(164, 416)
        Me.DetailC_left3TextBox.Name = "DetailC_left3TextBox"
        Me.DetailC_left3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_left3TextBox.TabIndex = 206
        '
        'DetailC_left2TextBox
        '
        Me.DetailC_left2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_left2TextBox.Location = New System.Drawing.Point(322, 416)
        Me.DetailC_left2TextBox.Name = "DetailC_left2TextBox"
        Me.DetailC_left2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_left2TextBox.TabIndex = 207
        '
        'DetailC_left1TextBox
        '
        Me.DetailC_left1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_left1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_left1TextBox.Location = New System.Drawing.Point(480, 416)
        Me.DetailC_left1TextBox.Name = "DetailC_left1TextBox"
        Me.DetailC_left1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_left1TextBox.TabIndex = 208
        '
        'DetailC_qtyordTextBox
        '
        Me.DetailC_qtyordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyord", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_qtyordTextBox.Location = New System.Drawing.Point(638, 416)
        Me.DetailC_qtyordTextBox.Name = "DetailC_qtyordTextBox"
        Me.DetailC_qtyordTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_qtyordTextBox.TabIndex = 209
        '
        'CmdComt3Detail
        '
        Me.CmdComt3Detail.Text = "..."
        Me.CmdComt3Detail.UseVisualStyleBackColor = True
        Me.CmdComt3Detail.Location = New System.Drawing.Point(796, 416)
        Me.CmdComt3Detail.Name = "CmdComt3Detail"
        Me.CmdComt3Detail.Size = New System.Drawing.Size(100, 23)
        Me.CmdComt3Detail.TabIndex = 210
        '
        'CmdComt2Detail
        '
        Me.CmdComt2Detail.Text = "..."
        Me.CmdComt2Detail.UseVisualStyleBackColor = True
        Me.CmdComt2Detail.Location = New System.Drawing.Point(6, 442)
        Me.CmdComt2Detail.Name = "CmdComt2Detail"
        Me.CmdComt2Detail.Size = New System.Drawing.Size(100, 23)
        Me.CmdComt2Detail.TabIndex = 211
        '
        'DetailC_footageTextBox
        '
        Me.DetailC_footageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_footageTextBox.Location = New System.Drawing.Point(114, 442)
        Me.DetailC_footageTextBox.Name = "DetailC_footageTextBox"
        Me.DetailC_footageTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_footageTextBox.TabIndex = 212
        '
        'DetailC_discdepTextBox
        '
        Me.DetailC_discdepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discdep", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discdepTextBox.Location = New System.Drawing.Point(272, 442)
        Me.DetailC_discdepTextBox.Name = "DetailC_discdepTextBox"
        Me.DetailC_discdepTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discdepTextBox.TabIndex = 213
        '
        'DetailC_aqty5TextBox
        '
        Me.DetailC_aqty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aqty5TextBox.Location = New System.Drawing.Point(430, 442)
        Me.DetailC_aqty5TextBox.Name = "DetailC_aqty5TextBox"
        Me.DetailC_aqty5TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aqty5TextBox.TabIndex = 214
        '
        'DetailC_aqty4TextBox
        '
        Me.DetailC_aqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aqty4TextBox.Location = New System.Drawing.Point(588, 442)
        Me.DetailC_aqty4TextBox.Name = "DetailC_aqty4TextBox"
        Me.DetailC_aqty4TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aqty4TextBox.TabIndex = 215
        '
        'DetailC_aqty3TextBox
        '
        Me.DetailC_aqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aqty3TextBox.Location = New System.Drawing.Point(746, 442)
        Me.DetailC_aqty3TextBox.Name = "DetailC_aqty3TextBox"
        Me.DetailC_aqty3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aqty3TextBox.TabIndex = 216
        '
        'DetailC_aqty2TextBox
        '
        Me.DetailC_aqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aqty2TextBox.Location = New System.Drawing.Point(6, 468)
        Me.DetailC_aqty2TextBox.Name = "DetailC_aqty2TextBox"
        Me.DetailC_aqty2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aqty2TextBox.TabIndex = 217
        '
        'DetailC_spare4TextBox
        '
        Me.DetailC_spare4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_spare4TextBox.Location = New System.Drawing.Point(164, 468)
        Me.DetailC_spare4TextBox.Name = "DetailC_spare4TextBox"
        Me.DetailC_spare4TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_spare4TextBox.TabIndex = 218
        '
        'DetailC_spare3TextBox
        '
        Me.DetailC_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_spare3TextBox.Location = New System.Drawing.Point(322, 468)
        Me.DetailC_spare3TextBox.Name = "DetailC_spare3TextBox"
        Me.DetailC_spare3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_spare3TextBox.TabIndex = 219
        '
        'DetailC_spare2CheckBox
        '
        Me.DetailC_spare2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_spare2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_spare2CheckBox.Text = "spare2"
        Me.DetailC_spare2CheckBox.UseVisualStyleBackColor = True
        Me.DetailC_spare2CheckBox.Location = New System.Drawing.Point(480, 468)
        Me.DetailC_spare2CheckBox.Name = "DetailC_spare2CheckBox"
        Me.DetailC_spare2CheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_spare2CheckBox.TabIndex = 220
        '
        'DetailC_spare1TextBox
        '
        Me.DetailC_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_spare1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_spare1TextBox.Location = New System.Drawing.Point(638, 468)
        Me.DetailC_spare1TextBox.Name = "DetailC_spare1TextBox"
        Me.DetailC_spare1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_spare1TextBox.TabIndex = 221
        '
        'DetailC_done2CheckBox
        '
        Me.DetailC_done2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_done2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_done2CheckBox.Text = "done2"
        Me.DetailC_done2CheckBox.UseVisualStyleBackColor = True
        Me.DetailC_done2CheckBox.Location = New System.Drawing.Point(796, 468)
        Me.DetailC_done2CheckBox.Name = "DetailC_done2CheckBox"
        Me.DetailC_done2CheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_done2CheckBox.TabIndex = 222
        '
        'DetailC_aprice4TextBox
        '
        Me.DetailC_aprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aprice4TextBox.Location = New System.Drawing.Point(6, 494)
        Me.DetailC_aprice4TextBox.Name = "DetailC_aprice4TextBox"
        Me.DetailC_aprice4TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aprice4TextBox.TabIndex = 223
        '
        'DetailC_discid6TextBox
        '
        Me.DetailC_discid6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discid6TextBox.Location = New System.Drawing.Point(164, 494)
        Me.DetailC_discid6TextBox.Name = "DetailC_discid6TextBox"
        Me.DetailC_discid6TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discid6TextBox.TabIndex = 224
        '
        'DetailC_discid5CheckBox
        '
        Me.DetailC_discid5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_discid5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_discid5CheckBox.Text = "discid5"
        Me.DetailC_discid5CheckBox.UseVisualStyleBackColor = True
        Me.DetailC_discid5CheckBox.Location = New System.Drawing.Point(322, 494)
        Me.DetailC_discid5CheckBox.Name = "DetailC_discid5CheckBox"
        Me.DetailC_discid5CheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_discid5CheckBox.TabIndex = 225
        '
        'DetailC_altidTextBox
        '
        Me.DetailC_altidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_altidTextBox.Location = New System.Drawing.Point(480, 494)
        Me.DetailC_altidTextBox.Name = "DetailC_altidTextBox"
        Me.DetailC_altidTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_altidTextBox.TabIndex = 226
        '
        'DetailC_discamtTextBox
        '
        Me.DetailC_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discamtTextBox.Location = New System.Drawing.Point(638, 494)
        Me.DetailC_discamtTextBox.Name = "DetailC_discamtTextBox"
        Me.DetailC_discamtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discamtTextBox.TabIndex = 227
        '
        'DetailC_addonTextBox
        '
        Me.DetailC_addonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_addon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_addonTextBox.Location = New System.Drawing.Point(796, 494)
        Me.DetailC_addonTextBox.Name = "DetailC_addonTextBox"
        Me.DetailC_addonTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_addonTextBox.TabIndex = 228
        '
        'DetailC_doneCheckBox
        '
        Me.DetailC_doneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_done", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_doneCheckBox.Text = "done"
        Me.DetailC_doneCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_doneCheckBox.Location = New System.Drawing.Point(6, 520)
        Me.DetailC_doneCheckBox.Name = "DetailC_doneCheckBox"
        Me.DetailC_doneCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_doneCheckBox.TabIndex = 229
        '
        'DetailC_descripTextBox
        '
        Me.DetailC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_descripTextBox.Location = New System.Drawing.Point(164, 520)
        Me.DetailC_descripTextBox.Name = "DetailC_descripTextBox"
        Me.DetailC_descripTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_descripTextBox.TabIndex = 230
        '
        'DetailC_itemkeyTextBox
        '
        Me.DetailC_itemkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_itemkeyTextBox.Location = New System.Drawing.Point(322, 520)
        Me.DetailC_itemkeyTextBox.Name = "DetailC_itemkeyTextBox"
        Me.DetailC_itemkeyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_itemkeyTextBox.TabIndex = 231
        '
        'DetailC_sortkeyTextBox
        '
        Me.DetailC_sortkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sortkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_sortkeyTextBox.Location = New System.Drawing.Point(480, 520)
        Me.DetailC_sortkeyTextBox.Name = "DetailC_sortkeyTextBox"
        Me.DetailC_sortkeyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_sortkeyTextBox.TabIndex = 232
        '
        'DetailC_sortlockCheckBox
        '
        Me.DetailC_sortlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_sortlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sortlockCheckBox.Text = "sortlock"
        Me.DetailC_sortlockCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_sortlockCheckBox.Location = New System.Drawing.Point(638, 520)
        Me.DetailC_sortlockCheckBox.Name = "DetailC_sortlockCheckBox"
        Me.DetailC_sortlockCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_sortlockCheckBox.TabIndex = 233
        '
        'DetailC_itemnoTextBox
        '
        Me.DetailC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_itemnoTextBox.Location = New System.Drawing.Point(796, 520)
        Me.DetailC_itemnoTextBox.Name = "DetailC_itemnoTextBox"
        Me.DetailC_itemnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_itemnoTextBox.TabIndex = 234
        '
        'DetailC_aqty1TextBox
        '
        Me.DetailC_aqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aqty1TextBox.Location = New System.Drawing.Point(6, 546)
        Me.DetailC_aqty1TextBox.Name = "DetailC_aqty1TextBox"
        Me.DetailC_aqty1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aqty1TextBox.TabIndex = 235
        '
        'DetailC_aprice5TextBox
        '
        Me.DetailC_aprice5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aprice5TextBox.Location = New System.Drawing.Point(164, 546)
        Me.DetailC_aprice5TextBox.Name = "DetailC_aprice5TextBox"
        Me.DetailC_aprice5TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aprice5TextBox.TabIndex = 236
        '
        'DetailC_aprice3TextBox
        '
        Me.DetailC_aprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aprice3TextBox.Location = New System.Drawing.Point(322, 546)
        Me.DetailC_aprice3TextBox.Name = "DetailC_aprice3TextBox"
        Me.DetailC_aprice3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aprice3TextBox.TabIndex = 237
        '
        'DetailC_aprice2TextBox
        '
        Me.DetailC_aprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aprice2TextBox.Location = New System.Drawing.Point(480, 546)
        Me.DetailC_aprice2TextBox.Name = "DetailC_aprice2TextBox"
        Me.DetailC_aprice2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aprice2TextBox.TabIndex = 238
        '
        'DetailC_aprice1TextBox
        '
        Me.DetailC_aprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aprice1TextBox.Location = New System.Drawing.Point(638, 546)
        Me.DetailC_aprice1TextBox.Name = "DetailC_aprice1TextBox"
        Me.DetailC_aprice1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aprice1TextBox.TabIndex = 239
        '
        'DetailC_discid1TextBox
        '
        Me.DetailC_discid1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discid1TextBox.Location = New System.Drawing.Point(796, 546)
        Me.DetailC_discid1TextBox.Name = "DetailC_discid1TextBox"
        Me.DetailC_discid1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discid1TextBox.TabIndex = 240
        '
        'DetailC_altqtyTextBox
        '
        Me.DetailC_altqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_altqty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_altqtyTextBox.Location = New System.Drawing.Point(6, 572)
        Me.DetailC_altqtyTextBox.Name = "DetailC_altqtyTextBox"
        Me.DetailC_altqtyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_altqtyTextBox.TabIndex = 241
        '
        'DetailC_discid4TextBox
        '
        Me.DetailC_discid4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discid4TextBox.Location = New System.Drawing.Point(164, 572)
        Me.DetailC_discid4TextBox.Name = "DetailC_discid4TextBox"
        Me.DetailC_discid4TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discid4TextBox.TabIndex = 242
        '
        'DetailC_discid3TextBox
        '
        Me.DetailC_discid3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discid3TextBox.Location = New System.Drawing.Point(322, 572)
        Me.DetailC_discid3TextBox.Name = "DetailC_discid3TextBox"
        Me.DetailC_discid3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discid3TextBox.TabIndex = 243
        '
        'DetailC_discid2TextBox
        '
        Me.DetailC_discid2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_discid2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_discid2TextBox.Location = New System.Drawing.Point(480, 572)
        Me.DetailC_discid2TextBox.Name = "DetailC_discid2TextBox"
        Me.DetailC_discid2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_discid2TextBox.TabIndex = 244
        '
        'DetailC_typeorderTextBox
        '
        Me.DetailC_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typeorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_typeorderTextBox.Location = New System.Drawing.Point(638, 572)
        Me.DetailC_typeorderTextBox.Name = "DetailC_typeorderTextBox"
        Me.DetailC_typeorderTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_typeorderTextBox.TabIndex = 245
        '
        'DetailC_uomComboBox
        '
        Me.DetailC_uomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_uomComboBox.DataSource = Me.LookUp1BindingSourceUOM
        Me.DetailC_uomComboBox.DisplayMember = "c_selname"
        Me.DetailC_uomComboBox.FormattingEnabled = True
        Me.DetailC_uomComboBox.ValueMember = "c_selname"
        Me.DetailC_uomComboBox.Location = New System.Drawing.Point(796, 572)
        Me.DetailC_uomComboBox.Name = "DetailC_uomComboBox"
        Me.DetailC_uomComboBox.Size = New System.Drawing.Size(150, 21)
        Me.DetailC_uomComboBox.TabIndex = 246
        '
        'DetailC_dteshipTextBox
        '
        Me.DetailC_dteshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dteship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_dteshipTextBox.Location = New System.Drawing.Point(6, 598)
        Me.DetailC_dteshipTextBox.Name = "DetailC_dteshipTextBox"
        Me.DetailC_dteshipTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_dteshipTextBox.TabIndex = 247
        '
        'DetailC_aloc3TextBox
        '
        Me.DetailC_aloc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aloc3TextBox.Location = New System.Drawing.Point(164, 598)
        Me.DetailC_aloc3TextBox.Name = "DetailC_aloc3TextBox"
        Me.DetailC_aloc3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aloc3TextBox.TabIndex = 248
        '
        'DetailC_locationTextBox
        '
        Me.DetailC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_locationTextBox.Location = New System.Drawing.Point(322, 598)
        Me.DetailC_locationTextBox.Name = "DetailC_locationTextBox"
        Me.DetailC_locationTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_locationTextBox.TabIndex = 249
        '
        'DetailC_costTextBox
        '
        Me.DetailC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_costTextBox.Location = New System.Drawing.Point(480, 598)
        Me.DetailC_costTextBox.Name = "DetailC_costTextBox"
        Me.DetailC_costTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_costTextBox.TabIndex = 250
        '
        'DetailC_dterequireTextBox
        '
        Me.DetailC_dterequireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_dterequire", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_dterequireTextBox.Location = New System.Drawing.Point(638, 598)
        Me.DetailC_dterequireTextBox.Name = "DetailC_dterequireTextBox"
        Me.DetailC_dterequireTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_dterequireTextBox.TabIndex = 251
        '
        'DetailC_wholesaleTextBox
        '
        Me.DetailC_wholesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_wholesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_wholesaleTextBox.Location = New System.Drawing.Point(796, 598)
        Me.DetailC_wholesaleTextBox.Name = "DetailC_wholesaleTextBox"
        Me.DetailC_wholesaleTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_wholesaleTextBox.TabIndex = 252
        '
        'DetailC_taxableTextBox
        '
        Me.DetailC_taxableTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_taxableTextBox.Location = New System.Drawing.Point(6, 624)
        Me.DetailC_taxableTextBox.Name = "DetailC_taxableTextBox"
        Me.DetailC_taxableTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_taxableTextBox.TabIndex = 253
        '
        'DetailC_sttaxTextBox
        '
        Me.DetailC_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_sttaxTextBox.Location = New System.Drawing.Point(164, 624)
        Me.DetailC_sttaxTextBox.Name = "DetailC_sttaxTextBox"
        Me.DetailC_sttaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_sttaxTextBox.TabIndex = 254
        '
        'DetailC_shipCheckBox
        '
        Me.DetailC_shipCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DetailsBindingSource, "c_ship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_shipCheckBox.Text = "ship"
        Me.DetailC_shipCheckBox.UseVisualStyleBackColor = True
        Me.DetailC_shipCheckBox.Location = New System.Drawing.Point(322, 624)
        Me.DetailC_shipCheckBox.Name = "DetailC_shipCheckBox"
        Me.DetailC_shipCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.DetailC_shipCheckBox.TabIndex = 255
        '
        'DetailC_cytaxTextBox
        '
        Me.DetailC_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_cytaxTextBox.Location = New System.Drawing.Point(480, 624)
        Me.DetailC_cytaxTextBox.Name = "DetailC_cytaxTextBox"
        Me.DetailC_cytaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_cytaxTextBox.TabIndex = 256
        '
        'DetailC_cttaxTextBox
        '
        Me.DetailC_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_cttaxTextBox.Location = New System.Drawing.Point(638, 624)
        Me.DetailC_cttaxTextBox.Name = "DetailC_cttaxTextBox"
        Me.DetailC_cttaxTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_cttaxTextBox.TabIndex = 257
        '
        'DetailC_statcodeTextBox
        '
        Me.DetailC_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_statcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_statcodeTextBox.Location = New System.Drawing.Point(796, 624)
        Me.DetailC_statcodeTextBox.Name = "DetailC_statcodeTextBox"
        Me.DetailC_statcodeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_statcodeTextBox.TabIndex = 258
        '
        'DetailC_alocTextBox
        '
        Me.DetailC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_alocTextBox.Location = New System.Drawing.Point(6, 650)
        Me.DetailC_alocTextBox.Name = "DetailC_alocTextBox"
        Me.DetailC_alocTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_alocTextBox.TabIndex = 259
        '
        'DetailC_classTextBox
        '
        Me.DetailC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_classTextBox.Location = New System.Drawing.Point(164, 650)
        Me.DetailC_classTextBox.Name = "DetailC_classTextBox"
        Me.DetailC_classTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_classTextBox.TabIndex = 260
        '
        'DetailC_aloc2TextBox
        '
        Me.DetailC_aloc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_aloc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_aloc2TextBox.Location = New System.Drawing.Point(322, 650)
        Me.DetailC_aloc2TextBox.Name = "DetailC_aloc2TextBox"
        Me.DetailC_aloc2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_aloc2TextBox.TabIndex = 261
        '
        'DetailC_qtybackTextBox
        '
        Me.DetailC_qtybackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyback", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_qtybackTextBox.Location = New System.Drawing.Point(480, 650)
        Me.DetailC_qtybackTextBox.Name = "DetailC_qtybackTextBox"
        Me.DetailC_qtybackTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_qtybackTextBox.TabIndex = 262
        '
        'DetailC_typeTextBox
        '
        Me.DetailC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_typeTextBox.Location = New System.Drawing.Point(638, 650)
        Me.DetailC_typeTextBox.Name = "DetailC_typeTextBox"
        Me.DetailC_typeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_typeTextBox.TabIndex = 263
        '
        'DetailC_qtyshipTextBox
        '
        Me.DetailC_qtyshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_qtyship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_qtyshipTextBox.Location = New System.Drawing.Point(796, 650)
        Me.DetailC_qtyshipTextBox.Name = "DetailC_qtyshipTextBox"
        Me.DetailC_qtyshipTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_qtyshipTextBox.TabIndex = 264
        '
        'DetailC_invtkeyidTextBox
        '
        Me.DetailC_invtkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invtkeyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_invtkeyidTextBox.Location = New System.Drawing.Point(6, 676)
        Me.DetailC_invtkeyidTextBox.Name = "DetailC_invtkeyidTextBox"
        Me.DetailC_invtkeyidTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_invtkeyidTextBox.TabIndex = 265
        '
        'DetailC_shipnoTextBox
        '
        Me.DetailC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_shipno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_shipnoTextBox.Location = New System.Drawing.Point(164, 676)
        Me.DetailC_shipnoTextBox.Name = "DetailC_shipnoTextBox"
        Me.DetailC_shipnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_shipnoTextBox.TabIndex = 266
        '
        'DetailC_custnoTextBox
        '
        Me.DetailC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_custno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_custnoTextBox.Location = New System.Drawing.Point(322, 676)
        Me.DetailC_custnoTextBox.Name = "DetailC_custnoTextBox"
        Me.DetailC_custnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_custnoTextBox.TabIndex = 267
        '
        'DetailC_footage2TextBox
        '
        Me.DetailC_footage2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_footage2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_footage2TextBox.Location = New System.Drawing.Point(480, 676)
        Me.DetailC_footage2TextBox.Name = "DetailC_footage2TextBox"
        Me.DetailC_footage2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_footage2TextBox.TabIndex = 268
        '
        'DetailC_warehouseTextBox
        '
        Me.DetailC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_warehouseTextBox.Location = New System.Drawing.Point(638, 676)
        Me.DetailC_warehouseTextBox.Name = "DetailC_warehouseTextBox"
        Me.DetailC_warehouseTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_warehouseTextBox.TabIndex = 269
        '
        'DetailC_invnoTextBox
        '
        Me.DetailC_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_invno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_invnoTextBox.Location = New System.Drawing.Point(796, 676)
        Me.DetailC_invnoTextBox.Name = "DetailC_invnoTextBox"
        Me.DetailC_invnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_invnoTextBox.TabIndex = 270
        '
        'DetailC_keyidTextBox
        '
        Me.DetailC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_keyidTextBox.Location = New System.Drawing.Point(6, 702)
        Me.DetailC_keyidTextBox.Name = "DetailC_keyidTextBox"
        Me.DetailC_keyidTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_keyidTextBox.TabIndex = 271
        '
        'DetailC_typesaleTextBox
        '
        Me.DetailC_typesaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_typesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.DetailC_typesaleTextBox.Location = New System.Drawing.Point(164, 702)
        Me.DetailC_typesaleTextBox.Name = "DetailC_typesaleTextBox"
        Me.DetailC_typesaleTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetailC_typesaleTextBox.TabIndex = 272
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(984, 594)
        Me.ShapeContainer4.TabIndex = 273
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(2, 732)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(970, 2)
        '
        'Items
        '
        Me.Items.Controls.AddRange(New System.Windows.Forms.Control() {Me.m_WarehouseCheckBox, Me.m_CatalogRadio, Me.m_AuxRadio, Me.m_VPNRadio, Me.m_DescripRadio, Me.m_ItemNoRadio, Me.m_TypeIDFilter, Me.InventoryDataGridView, Me.ItemC_warehouseTextBox, Me.ItemC_costTextBox, Me.ItemC_classTextBox, Me.ItemC_dtepoetaTextBox, Me.ItemC_alocTextBox, Me.ItemC_onhandTextBox, Me.ItemC_onorderTextBox, Me.ItemC_discontinuedCheckBox, Me.ItemC_catalogTextBox, Me.ItemC_locationTextBox, Me.ItemC_mcwidthTextBox, Me.ItemC_colorTextBox, Me.ItemC_typeTextBox, Me.ItemC_dteprcchgTextBox, Me.ItemC_vendnoTextBox, Me.ItemC_descripTextBox, Me.ItemC_itemnoTextBox, Me.ItemC_dteupdatedTextBox, Me.ItemC_dteaddedTextBox, Me.ItemC_keyidTextBox, Me.ItemC_mcrabbetTextBox, Me.ItemC_mcheightTextBox, Me.ItemC_nonstockCheckBox, Me.ItemC_auxitemnoTextBox, Me.ItemC_vpartnoTextBox, Me.CmdSetItem, Me.m_LastQtyTot, Me.m_CurtQtyTot, Me.ShapeContainer3, Me.ItemC_altcost3TextBox, Me.ItemC_altcost2TextBox, Me.ItemC_altcost1TextBox, Me.ItemC_altvnd3TextBox, Me.ItemC_altvnd2TextBox, Me.ItemC_altvnd1TextBox, Me.ItemC_eoqTextBox, Me.ItemC_reorderTextBox, Me.ItemC_dtelstpoTextBox, Me.ItemC_uomTextBox, Me.ItemC_pointlockCheckBox, Me.ItemC_curtq05TextBox, Me.ItemC_curtq04TextBox, Me.ItemC_curtq03TextBox, Me.ItemC_curtq02TextBox, Me.ItemC_curtq01TextBox, Me.ItemC_curtq12TextBox, Me.ItemC_curtq11TextBox, Me.ItemC_curtq10TextBox, Me.ItemC_curtq09TextBox, Me.ItemC_curtq08TextBox, Me.ItemC_curtq07TextBox, Me.ItemC_curtq06TextBox, Me.ItemC_lastq12TextBox, Me.ItemC_lastq11TextBox, Me.ItemC_lastq10TextBox, Me.ItemC_lastq09TextBox, Me.ItemC_lastq08TextBox, Me.ItemC_lastq07TextBox, Me.ItemC_lastq06TextBox, Me.ItemC_lastq05TextBox, Me.ItemC_lastq04TextBox, Me.ItemC_lastq03TextBox, Me.ItemC_lastq02TextBox, Me.ItemC_lastq01TextBox, Me.ItemC_poaltqtyTextBox, Me.ItemC_pouomTextBox, Me.m_CurtQtyAvg, Me.ItemC_costshpTextBox, Me.CmdCancelItem})
        Me.Items.Location = New System.Drawing.Point(4, 22)
        Me.Items.Name = "Items"
        Me.Items.Size = New System.Drawing.Size(984, 594)
        Me.Items.TabIndex = 2
        Me.Items.Text = "Items"
        Me.Items.UseVisualStyleBackColor = True
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn24, Me.c_curtq01, Me.c_curtq02, Me.c_curtq03, Me.c_curtq04, Me.c_curtq05, Me.c_curtq06, Me.c_curtq07, Me.c_curtq08, Me.c_curtq09, Me.c_curtq10, Me.c_curtq11, Me.c_curtq12, Me.c_lastq01, Me.c_lastq02, Me.c_lastq03, Me.c_lastq04, Me.c_lastq05, Me.c_lastq06, Me.c_lastq07, Me.c_lastq08, Me.c_lastq09, Me.c_lastq10, Me.c_lastq11, Me.c_lastq12})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.Size = New System.Drawing.Size(970, 300)
        Me.InventoryDataGridView.TabIndex = 274
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn9.HeaderText = "WH"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 180
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_vpartno"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Vendor Part"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_onhand"
        Me.DataGridViewTextBoxColumn18.HeaderText = "OnHand"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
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
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_onorder"
        Me.DataGridViewTextBoxColumn35.HeaderText = "OnOrder"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_reorder"
        Me.DataGridViewTextBoxColumn24.HeaderText = "ReOrder"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'c_curtq01
        '
        Me.c_curtq01.DataPropertyName = "c_curtq01"
        Me.c_curtq01.HeaderText = "C01"
        Me.c_curtq01.Name = "c_curtq01"
        Me.c_curtq01.ReadOnly = True
        '
        'c_curtq02
        '
        Me.c_curtq02.DataPropertyName = "c_curtq02"
        Me.c_curtq02.HeaderText = "C02"
        Me.c_curtq02.Name = "c_curtq02"
        Me.c_curtq02.ReadOnly = True
        '
        'c_curtq03
        '
        Me.c_curtq03.DataPropertyName = "c_curtq03"
        Me.c_curtq03.HeaderText = "C03"
        Me.c_curtq03.Name = "c_curtq03"
        Me.c_curtq03.ReadOnly = True
        '
        'c_curtq04
        '
        Me.c_curtq04.DataPropertyName = "c_curtq04"
        Me.c_curtq04.HeaderText = "C04"
        Me.c_curtq04.Name = "c_curtq04"
        Me.c_curtq04.ReadOnly = True
        '
        'c_curtq05
        '
        Me.c_curtq05.DataPropertyName = "c_curtq05"
        Me.c_curtq05.HeaderText = "C05"
        Me.c_curtq05.Name = "c_curtq05"
        Me.c_curtq05.ReadOnly = True
        '
        'c_curtq06
        '
        Me.c_curtq06.DataPropertyName = "c_curtq06"
        Me.c_curtq06.HeaderText = "C06"
        Me.c_curtq06.Name = "c_curtq06"
        Me.c_curtq06.ReadOnly = True
        '
        'c_curtq07
        '
        Me.c_curtq07.DataPropertyName = "c_curtq07"
        Me.c_curtq07.HeaderText = "C07"
        Me.c_curtq07.Name = "c_curtq07"
        Me.c_curtq07.ReadOnly = True
        '
        'c_curtq08
        '
        Me.c_curtq08.DataPropertyName = "c_curtq08"
        Me.c_curtq08.HeaderText = "C08"
        Me.c_curtq08.Name = "c_curtq08"
        Me.c_curtq08.ReadOnly = True
        '
        'c_curtq09
        '
        Me.c_curtq09.DataPropertyName = "c_curtq09"
        Me.c_curtq09.HeaderText = "C09"
        Me.c_curtq09.Name = "c_curtq09"
        Me.c_curtq09.ReadOnly = True
        '
        'c_curtq10
        '
        Me.c_curtq10.DataPropertyName = "c_curtq10"
        Me.c_curtq10.HeaderText = "C10"
        Me.c_curtq10.Name = "c_curtq10"
        Me.c_curtq10.ReadOnly = True
        '
        'c_curtq11
        '
        Me.c_curtq11.DataPropertyName = "c_curtq11"
        Me.c_curtq11.HeaderText = "C11"
        Me.c_curtq11.Name = "c_curtq11"
        Me.c_curtq11.ReadOnly = True
        '
        'c_curtq12
        '
        Me.c_curtq12.DataPropertyName = "c_curtq12"
        Me.c_curtq12.HeaderText = "C12"
        Me.c_curtq12.Name = "c_curtq12"
        Me.c_curtq12.ReadOnly = True
        '
        'c_lastq01
        '
        Me.c_lastq01.DataPropertyName = "c_lastq01"
        Me.c_lastq01.HeaderText = "L01"
        Me.c_lastq01.Name = "c_lastq01"
        Me.c_lastq01.ReadOnly = True
        '
        'c_lastq02
        '
        Me.c_lastq02.DataPropertyName = "c_lastq02"
        Me.c_lastq02.HeaderText = "L02"
        Me.c_lastq02.Name = "c_lastq02"
        Me.c_lastq02.ReadOnly = True
        '
        'c_lastq03
        '
        Me.c_lastq03.DataPropertyName = "c_lastq03"
        Me.c_lastq03.HeaderText = "L03"
        Me.c_lastq03.Name = "c_lastq03"
        Me.c_lastq03.ReadOnly = True
        '
        'c_lastq04
        '
        Me.c_lastq04.DataPropertyName = "c_lastq04"
        Me.c_lastq04.HeaderText = "L04"
        Me.c_lastq04.Name = "c_lastq04"
        Me.c_lastq04.ReadOnly = True
        '
        'c_lastq05
        '
        Me.c_lastq05.DataPropertyName = "c_lastq05"
        Me.c_lastq05.HeaderText = "L05"
        Me.c_lastq05.Name = "c_lastq05"
        Me.c_lastq05.ReadOnly = True
        '
        'c_lastq06
        '
        Me.c_lastq06.DataPropertyName = "c_lastq06"
        Me.c_lastq06.HeaderText = "L06"
        Me.c_lastq06.Name = "c_lastq06"
        Me.c_lastq06.ReadOnly = True
        '
        'c_lastq07
        '
        Me.c_lastq07.DataPropertyName = "c_lastq07"
        Me.c_lastq07.HeaderText = "L07"
        Me.c_lastq07.Name = "c_lastq07"
        Me.c_lastq07.ReadOnly = True
        '
        'c_lastq08
        '
        Me.c_lastq08.DataPropertyName = "c_lastq08"
        Me.c_lastq08.HeaderText = "L08"
        Me.c_lastq08.Name = "c_lastq08"
        Me.c_lastq08.ReadOnly = True
        '
        'c_lastq09
        '
        Me.c_lastq09.DataPropertyName = "c_lastq09"
        Me.c_lastq09.HeaderText = "L09"
        Me.c_lastq09.Name = "c_lastq09"
        Me.c_lastq09.ReadOnly = True
        '
        'c_lastq10
        '
        Me.c_lastq10.DataPropertyName = "c_lastq10"
        Me.c_lastq10.HeaderText = "L10"
        Me.c_lastq10.Name = "c_lastq10"
        Me.c_lastq10.ReadOnly = True
        '
        'c_lastq11
        '
        Me.c_lastq11.DataPropertyName = "c_lastq11"
        Me.c_lastq11.HeaderText = "L11"
        Me.c_lastq11.Name = "c_lastq11"
        Me.c_lastq11.ReadOnly = True
        '
        'c_lastq12
        '
        Me.c_lastq12.DataPropertyName = "c_lastq12"
        Me.c_lastq12.HeaderText = "L12"
        Me.c_lastq12.Name = "c_lastq12"
        Me.c_lastq12.ReadOnly = True
        '
        'm_WarehouseCheckBox
        '
        Me.m_WarehouseCheckBox.Text = "This Warehouse"
        Me.m_WarehouseCheckBox.UseVisualStyleBackColor = True
        Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(6, 312)
        Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
        Me.m_WarehouseCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.m_WarehouseCheckBox.TabIndex = 275
        '
        'm_CatalogRadio
        '
        Me.m_CatalogRadio.Text = "Catalog"
        Me.m_CatalogRadio.UseVisualStyleBackColor = True
        Me.m_CatalogRadio.Location = New System.Drawing.Point(164, 312)
        Me.m_CatalogRadio.Name = "m_CatalogRadio"
        Me.m_CatalogRadio.Size = New System.Drawing.Size(110, 17)
        Me.m_CatalogRadio.TabIndex = 276
        '
        'm_AuxRadio
        '
        Me.m_AuxRadio.Text = "Aux Item"
        Me.m_AuxRadio.UseVisualStyleBackColor = True
        Me.m_AuxRadio.Location = New System.Drawing.Point(282, 312)
        Me.m_AuxRadio.Name = "m_AuxRadio"
        Me.m_AuxRadio.Size = New System.Drawing.Size(110, 17)
        Me.m_AuxRadio.TabIndex = 277
        '
        'm_VPNRadio
        '
        Me.m_VPNRadio.Text = "Vendor Part"
        Me.m_VPNRadio.UseVisualStyleBackColor = True
        Me.m_VPNRadio.Location = New System.Drawing.Point(400, 312)
        Me.m_VPNRadio.Name = "m_VPNRadio"
        Me.m_VPNRadio.Size = New System.Drawing.Size(110, 17)
        Me.m_VPNRadio.TabIndex = 278
        '
        'm_DescripRadio
        '
        Me.m_DescripRadio.Text = "Description"
        Me.m_DescripRadio.UseVisualStyleBackColor = True
        Me.m_DescripRadio.Location = New System.Drawing.Point(518, 312)
        Me.m_DescripRadio.Name = "m_DescripRadio"
        Me.m_DescripRadio.Size = New System.Drawing.Size(110, 17)
        Me.m_DescripRadio.TabIndex = 279
        '
        'm_ItemNoRadio
        '
        Me.m_ItemNoRadio.Text = "Item No"
        Me.m_ItemNoRadio.UseVisualStyleBackColor = True
        Me.m_ItemNoRadio.Location = New System.Drawing.Point(636, 312)
        Me.m_ItemNoRadio.Name = "m_ItemNoRadio"
        Me.m_ItemNoRadio.Size = New System.Drawing.Size(110, 17)
        Me.m_ItemNoRadio.TabIndex = 280
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(754, 312)
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(150, 20)
        Me.m_TypeIDFilter.TabIndex = 281
        '
        'ItemC_warehouseTextBox
        '
        Me.ItemC_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_warehouseTextBox.Location = New System.Drawing.Point(6, 338)
        Me.ItemC_warehouseTextBox.Name = "ItemC_warehouseTextBox"
        Me.ItemC_warehouseTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_warehouseTextBox.TabIndex = 282
        '
        'ItemC_costTextBox
        '
        Me.ItemC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_costTextBox.Location = New System.Drawing.Point(164, 338)
        Me.ItemC_costTextBox.Name = "ItemC_costTextBox"
        Me.ItemC_costTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_costTextBox.TabIndex = 283
        '
        'ItemC_classTextBox
        '
        Me.ItemC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_classTextBox.Location = New System.Drawing.Point(322, 338)
        Me.ItemC_classTextBox.Name = "ItemC_classTextBox"
        Me.ItemC_classTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_classTextBox.TabIndex = 284
        '
        'ItemC_dtepoetaTextBox
        '
        Me.ItemC_dtepoetaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtepoeta", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_dtepoetaTextBox.Location = New System.Drawing.Point(480, 338)
        Me.ItemC_dtepoetaTextBox.Name = "ItemC_dtepoetaTextBox"
        Me.ItemC_dtepoetaTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_dtepoetaTextBox.TabIndex = 285
        '
        'ItemC_alocTextBox
        '
        Me.ItemC_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_alocTextBox.Location = New System.Drawing.Point(638, 338)
        Me.ItemC_alocTextBox.Name = "ItemC_alocTextBox"
        Me.ItemC_alocTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_alocTextBox.TabIndex = 286
        '
        'ItemC_onhandTextBox
        '
        Me.ItemC_onhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_onhandTextBox.Location = New System.Drawing.Point(796, 338)
        Me.ItemC_onhandTextBox.Name = "ItemC_onhandTextBox"
        Me.ItemC_onhandTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_onhandTextBox.TabIndex = 287
        '
        'ItemC_onorderTextBox
        '
        Me.ItemC_onorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_onorderTextBox.Location = New System.Drawing.Point(6, 364)
        Me.ItemC_onorderTextBox.Name = "ItemC_onorderTextBox"
        Me.ItemC_onorderTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_onorderTextBox.TabIndex = 288
        '
        'ItemC_discontinuedCheckBox
        '
        Me.ItemC_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_discontinued", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_discontinuedCheckBox.Text = "discontinued"
        Me.ItemC_discontinuedCheckBox.UseVisualStyleBackColor = True
        Me.ItemC_discontinuedCheckBox.Location = New System.Drawing.Point(164, 364)
        Me.ItemC_discontinuedCheckBox.Name = "ItemC_discontinuedCheckBox"
        Me.ItemC_discontinuedCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.ItemC_discontinuedCheckBox.TabIndex = 289
        '
        'ItemC_catalogTextBox
        '
        Me.ItemC_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_catalogTextBox.Location = New System.Drawing.Point(322, 364)
        Me.ItemC_catalogTextBox.Name = "ItemC_catalogTextBox"
        Me.ItemC_catalogTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_catalogTextBox.TabIndex = 290
        '
        'ItemC_locationTextBox
        '
        Me.ItemC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_locationTextBox.Location = New System.Drawing.Point(480, 364)
        Me.ItemC_locationTextBox.Name = "ItemC_locationTextBox"
        Me.ItemC_locationTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_locationTextBox.TabIndex = 291
        '
        'ItemC_mcwidthTextBox
        '
        Me.ItemC_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_mcwidthTextBox.Location = New System.Drawing.Point(638, 364)
        Me.ItemC_mcwidthTextBox.Name = "ItemC_mcwidthTextBox"
        Me.ItemC_mcwidthTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_mcwidthTextBox.TabIndex = 292
        '
        'ItemC_colorTextBox
        '
        Me.ItemC_colorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_colorTextBox.Location = New System.Drawing.Point(796, 364)
        Me.ItemC_colorTextBox.Name = "ItemC_colorTextBox"
        Me.ItemC_colorTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_colorTextBox.TabIndex = 293
        '
        'ItemC_typeTextBox
        '
        Me.ItemC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_typeTextBox.Location = New System.Drawing.Point(6, 390)
        Me.ItemC_typeTextBox.Name = "ItemC_typeTextBox"
        Me.ItemC_typeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_typeTextBox.TabIndex = 294
        '
        'ItemC_dteprcchgTextBox
        '
        Me.ItemC_dteprcchgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteprcchg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_dteprcchgTextBox.Location = New System.Drawing.Point(164, 390)
        Me.ItemC_dteprcchgTextBox.Name = "ItemC_dteprcchgTextBox"
        Me.ItemC_dteprcchgTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_dteprcchgTextBox.TabIndex = 295
        '
        'ItemC_vendnoTextBox
        '
        Me.ItemC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_vendnoTextBox.Location = New System.Drawing.Point(322, 390)
        Me.ItemC_vendnoTextBox.Name = "ItemC_vendnoTextBox"
        Me.ItemC_vendnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_vendnoTextBox.TabIndex = 296
        '
        'ItemC_descripTextBox
        '
        Me.ItemC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_descripTextBox.Location = New System.Drawing.Point(480, 390)
        Me.ItemC_descripTextBox.Name = "ItemC_descripTextBox"
        Me.ItemC_descripTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_descripTextBox.TabIndex = 297
        '
        'ItemC_itemnoTextBox
        '
        Me.ItemC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_itemnoTextBox.Location = New System.Drawing.Point(638, 390)
        Me.ItemC_itemnoTextBox.Name = "ItemC_itemnoTextBox"
        Me.ItemC_itemnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_itemnoTextBox.TabIndex = 298
        '
        'ItemC_dteupdatedTextBox
        '
        Me.ItemC_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_dteupdatedTextBox.Location = New System.Drawing.Point(796, 390)
        Me.ItemC_dteupdatedTextBox.Name = "ItemC_dteupdatedTextBox"
        Me.ItemC_dteupdatedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_dteupdatedTextBox.TabIndex = 299
        '
        'ItemC_dteaddedTextBox
        '
        Me.ItemC_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_dteaddedTextBox.Location = New System.Drawing.Point(6, 416)
        Me.ItemC_dteaddedTextBox.Name = "ItemC_dteaddedTextBox"
        Me.ItemC_dteaddedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_dteaddedTextBox.TabIndex = 300
        '
        'ItemC_keyidTextBox
        '
        Me.ItemC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_keyidTextBox.Location = New System.Drawing.Point(164, 416)
        Me.ItemC_keyidTextBox.Name = "ItemC_keyidTextBox"
        Me.ItemC_keyidTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_keyidTextBox.TabIndex = 301
        '
        'ItemC_mcrabbetTextBox
        '
        Me.ItemC_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcrabbet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_mcrabbetTextBox.Location = New System.Drawing.Point(322, 416)
        Me.ItemC_mcrabbetTextBox.Name = "ItemC_mcrabbetTextBox"
        Me.ItemC_mcrabbetTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_mcrabbetTextBox.TabIndex = 302
        '
        'ItemC_mcheightTextBox
        '
        Me.ItemC_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcheight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_mcheightTextBox.Location = New System.Drawing.Point(480, 416)
        Me.ItemC_mcheightTextBox.Name = "ItemC_mcheightTextBox"
        Me.ItemC_mcheightTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_mcheightTextBox.TabIndex = 303
        '
        'ItemC_nonstockCheckBox
        '
        Me.ItemC_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_nonstock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_nonstockCheckBox.Text = "nonstock"
        Me.ItemC_nonstockCheckBox.UseVisualStyleBackColor = True
        Me.ItemC_nonstockCheckBox.Location = New System.Drawing.Point(638, 416)
        Me.ItemC_nonstockCheckBox.Name = "ItemC_nonstockCheckBox"
        Me.ItemC_nonstockCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.ItemC_nonstockCheckBox.TabIndex = 304
        '
        'ItemC_auxitemnoTextBox
        '
        Me.ItemC_auxitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_auxitemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_auxitemnoTextBox.Location = New System.Drawing.Point(796, 416)
        Me.ItemC_auxitemnoTextBox.Name = "ItemC_auxitemnoTextBox"
        Me.ItemC_auxitemnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_auxitemnoTextBox.TabIndex = 305
        '
        'ItemC_vpartnoTextBox
        '
        Me.ItemC_vpartnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vpartno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_vpartnoTextBox.Location = New System.Drawing.Point(6, 442)
        Me.ItemC_vpartnoTextBox.Name = "ItemC_vpartnoTextBox"
        Me.ItemC_vpartnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_vpartnoTextBox.TabIndex = 306
        '
        'CmdSetItem
        '
        Me.CmdSetItem.Text = "Select Item"
        Me.CmdSetItem.UseVisualStyleBackColor = True
        Me.CmdSetItem.Location = New System.Drawing.Point(164, 442)
        Me.CmdSetItem.Name = "CmdSetItem"
        Me.CmdSetItem.Size = New System.Drawing.Size(100, 23)
        Me.CmdSetItem.TabIndex = 307
        '
        'm_LastQtyTot
        '
        Me.m_LastQtyTot.Location = New System.Drawing.Point(272, 442)
        Me.m_LastQtyTot.Name = "m_LastQtyTot"
        Me.m_LastQtyTot.Size = New System.Drawing.Size(150, 20)
        Me.m_LastQtyTot.TabIndex = 308
        '
        'm_CurtQtyTot
        '
        Me.m_CurtQtyTot.Location = New System.Drawing.Point(430, 442)
        Me.m_CurtQtyTot.Name = "m_CurtQtyTot"
        Me.m_CurtQtyTot.Size = New System.Drawing.Size(150, 20)
        Me.m_CurtQtyTot.TabIndex = 309
        '
        'ItemC_altcost3TextBox
        '
        Me.ItemC_altcost3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altcost3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_altcost3TextBox.Location = New System.Drawing.Point(588, 442)
        Me.ItemC_altcost3TextBox.Name = "ItemC_altcost3TextBox"
        Me.ItemC_altcost3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_altcost3TextBox.TabIndex = 310
        '
        'ItemC_altcost2TextBox
        '
        Me.ItemC_altcost2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altcost2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_altcost2TextBox.Location = New System.Drawing.Point(746, 442)
        Me.ItemC_altcost2TextBox.Name = "ItemC_altcost2TextBox"
        Me.ItemC_altcost2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_altcost2TextBox.TabIndex = 311
        '
        'ItemC_altcost1TextBox
        '
        Me.ItemC_altcost1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altcost1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_altcost1TextBox.Location = New System.Drawing.Point(6, 468)
        Me.ItemC_altcost1TextBox.Name = "ItemC_altcost1TextBox"
        Me.ItemC_altcost1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_altcost1TextBox.TabIndex = 312
        '
        'ItemC_altvnd3TextBox
        '
        Me.ItemC_altvnd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_altvnd3TextBox.Location = New System.Drawing.Point(164, 468)
        Me.ItemC_altvnd3TextBox.Name = "ItemC_altvnd3TextBox"
        Me.ItemC_altvnd3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_altvnd3TextBox.TabIndex = 313
        '
        'ItemC_altvnd2TextBox
        '
        Me.ItemC_altvnd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_altvnd2TextBox.Location = New System.Drawing.Point(322, 468)
        Me.ItemC_altvnd2TextBox.Name = "ItemC_altvnd2TextBox"
        Me.ItemC_altvnd2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_altvnd2TextBox.TabIndex = 314
        '
        'ItemC_altvnd1TextBox
        '
        Me.ItemC_altvnd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_altvnd1TextBox.Location = New System.Drawing.Point(480, 468)
        Me.ItemC_altvnd1TextBox.Name = "ItemC_altvnd1TextBox"
        Me.ItemC_altvnd1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_altvnd1TextBox.TabIndex = 315
        '
        'ItemC_eoqTextBox
        '
        Me.ItemC_eoqTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_eoq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_eoqTextBox.Location = New System.Drawing.Point(638, 468)
        Me.ItemC_eoqTextBox.Name = "ItemC_eoqTextBox"
        Me.ItemC_eoqTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_eoqTextBox.TabIndex = 316
        '
        'ItemC_reorderTextBox
        '
        Me.ItemC_reorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_reorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_reorderTextBox.Location = New System.Drawing.Point(796, 468)
        Me.ItemC_reorderTextBox.Name = "ItemC_reorderTextBox"
        Me.ItemC_reorderTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_reorderTextBox.TabIndex = 317
        '
        'ItemC_dtelstpoTextBox
        '
        Me.ItemC_dtelstpoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtelstpo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_dtelstpoTextBox.Location = New System.Drawing.Point(6, 494)
        Me.ItemC_dtelstpoTextBox.Name = "ItemC_dtelstpoTextBox"
        Me.ItemC_dtelstpoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_dtelstpoTextBox.TabIndex = 318
        '
        'ItemC_uomTextBox
        '
        Me.ItemC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_uomTextBox.Location = New System.Drawing.Point(164, 494)
        Me.ItemC_uomTextBox.Name = "ItemC_uomTextBox"
        Me.ItemC_uomTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_uomTextBox.TabIndex = 319
        '
        'ItemC_pointlockCheckBox
        '
        Me.ItemC_pointlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_pointlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_pointlockCheckBox.Text = "pointlock"
        Me.ItemC_pointlockCheckBox.UseVisualStyleBackColor = True
        Me.ItemC_pointlockCheckBox.Location = New System.Drawing.Point(322, 494)
        Me.ItemC_pointlockCheckBox.Name = "ItemC_pointlockCheckBox"
        Me.ItemC_pointlockCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.ItemC_pointlockCheckBox.TabIndex = 320
        '
        'ItemC_curtq05TextBox
        '
        Me.ItemC_curtq05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq05TextBox.Location = New System.Drawing.Point(480, 494)
        Me.ItemC_curtq05TextBox.Name = "ItemC_curtq05TextBox"
        Me.ItemC_curtq05TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq05TextBox.TabIndex = 321
        '
        'ItemC_curtq04TextBox
        '
        Me.ItemC_curtq04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq04TextBox.Location = New System.Drawing.Point(638, 494)
        Me.ItemC_curtq04TextBox.Name = "ItemC_curtq04TextBox"
        Me.ItemC_curtq04TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq04TextBox.TabIndex = 322
        '
        'ItemC_curtq03TextBox
        '
        Me.ItemC_curtq03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq03TextBox.Location = New System.Drawing.Point(796, 494)
        Me.ItemC_curtq03TextBox.Name = "ItemC_curtq03TextBox"
        Me.ItemC_curtq03TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq03TextBox.TabIndex = 323
        '
        'ItemC_curtq02TextBox
        '
        Me.ItemC_curtq02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq02TextBox.Location = New System.Drawing.Point(6, 520)
        Me.ItemC_curtq02TextBox.Name = "ItemC_curtq02TextBox"
        Me.ItemC_curtq02TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq02TextBox.TabIndex = 324
        '
        'ItemC_curtq01TextBox
        '
        Me.ItemC_curtq01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq01TextBox.Location = New System.Drawing.Point(164, 520)
        Me.ItemC_curtq01TextBox.Name = "ItemC_curtq01TextBox"
        Me.ItemC_curtq01TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq01TextBox.TabIndex = 325
        '
        'ItemC_curtq12TextBox
        '
        Me.ItemC_curtq12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq12TextBox.Location = New System.Drawing.Point(322, 520)
        Me.ItemC_curtq12TextBox.Name = "ItemC_curtq12TextBox"
        Me.ItemC_curtq12TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq12TextBox.TabIndex = 326
        '
        'ItemC_curtq11TextBox
        '
        Me.ItemC_curtq11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq11TextBox.Location = New System.Drawing.Point(480, 520)
        Me.ItemC_curtq11TextBox.Name = "ItemC_curtq11TextBox"
        Me.ItemC_curtq11TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq11TextBox.TabIndex = 327
        '
        'ItemC_curtq10TextBox
        '
        Me.ItemC_curtq10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq10TextBox.Location = New System.Drawing.Point(638, 520)
        Me.ItemC_curtq10TextBox.Name = "ItemC_curtq10TextBox"
        Me.ItemC_curtq10TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq10TextBox.TabIndex = 328
        '
        'ItemC_curtq09TextBox
        '
        Me.ItemC_curtq09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq09TextBox.Location = New System.Drawing.Point(796, 520)
        Me.ItemC_curtq09TextBox.Name = "ItemC_curtq09TextBox"
        Me.ItemC_curtq09TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq09TextBox.TabIndex = 329
        '
        'ItemC_curtq08TextBox
        '
        Me.ItemC_curtq08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq08TextBox.Location = New System.Drawing.Point(6, 546)
        Me.ItemC_curtq08TextBox.Name = "ItemC_curtq08TextBox"
        Me.ItemC_curtq08TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq08TextBox.TabIndex = 330
        '
        'ItemC_curtq07TextBox
        '
        Me.ItemC_curtq07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq07TextBox.Location = New System.Drawing.Point(164, 546)
        Me.ItemC_curtq07TextBox.Name = "ItemC_curtq07TextBox"
        Me.ItemC_curtq07TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq07TextBox.TabIndex = 331
        '
        'ItemC_curtq06TextBox
        '
        Me.ItemC_curtq06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_curtq06TextBox.Location = New System.Drawing.Point(322, 546)
        Me.ItemC_curtq06TextBox.Name = "ItemC_curtq06TextBox"
        Me.ItemC_curtq06TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_curtq06TextBox.TabIndex = 332
        '
        'ItemC_lastq12TextBox
        '
        Me.ItemC_lastq12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq12TextBox.Location = New System.Drawing.Point(480, 546)
        Me.ItemC_lastq12TextBox.Name = "ItemC_lastq12TextBox"
        Me.ItemC_lastq12TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq12TextBox.TabIndex = 333
        '
        'ItemC_lastq11TextBox
        '
        Me.ItemC_lastq11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq11TextBox.Location = New System.Drawing.Point(638, 546)
        Me.ItemC_lastq11TextBox.Name = "ItemC_lastq11TextBox"
        Me.ItemC_lastq11TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq11TextBox.TabIndex = 334
        '
        'ItemC_lastq10TextBox
        '
        Me.ItemC_lastq10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq10TextBox.Location = New System.Drawing.Point(796, 546)
        Me.ItemC_lastq10TextBox.Name = "ItemC_lastq10TextBox"
        Me.ItemC_lastq10TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq10TextBox.TabIndex = 335
        '
        'ItemC_lastq09TextBox
        '
        Me.ItemC_lastq09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq09TextBox.Location = New System.Drawing.Point(6, 572)
        Me.ItemC_lastq09TextBox.Name = "ItemC_lastq09TextBox"
        Me.ItemC_lastq09TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq09TextBox.TabIndex = 336
        '
        'ItemC_lastq08TextBox
        '
        Me.ItemC_lastq08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq08TextBox.Location = New System.Drawing.Point(164, 572)
        Me.ItemC_lastq08TextBox.Name = "ItemC_lastq08TextBox"
        Me.ItemC_lastq08TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq08TextBox.TabIndex = 337
        '
        'ItemC_lastq07TextBox
        '
        Me.ItemC_lastq07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq07TextBox.Location = New System.Drawing.Point(322, 572)
        Me.ItemC_lastq07TextBox.Name = "ItemC_lastq07TextBox"
        Me.ItemC_lastq07TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq07TextBox.TabIndex = 338
        '
        'ItemC_lastq06TextBox
        '
        Me.ItemC_lastq06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq06TextBox.Location = New System.Drawing.Point(480, 572)
        Me.ItemC_lastq06TextBox.Name = "ItemC_lastq06TextBox"
        Me.ItemC_lastq06TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq06TextBox.TabIndex = 339
        '
        'ItemC_lastq05TextBox
        '
        Me.ItemC_lastq05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq05TextBox.Location = New System.Drawing.Point(638, 572)
        Me.ItemC_lastq05TextBox.Name = "ItemC_lastq05TextBox"
        Me.ItemC_lastq05TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq05TextBox.TabIndex = 340
        '
        'ItemC_lastq04TextBox
        '
        Me.ItemC_lastq04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq04TextBox.Location = New System.Drawing.Point(796, 572)
        Me.ItemC_lastq04TextBox.Name = "ItemC_lastq04TextBox"
        Me.ItemC_lastq04TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq04TextBox.TabIndex = 341
        '
        'ItemC_lastq03TextBox
        '
        Me.ItemC_lastq03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq03TextBox.Location = New System.Drawing.Point(6, 598)
        Me.ItemC_lastq03TextBox.Name = "ItemC_lastq03TextBox"
        Me.ItemC_lastq03TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq03TextBox.TabIndex = 342
        '
        'ItemC_lastq02TextBox
        '
        Me.ItemC_lastq02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq02TextBox.Location = New System.Drawing.Point(164, 598)
        Me.ItemC_lastq02TextBox.Name = "ItemC_lastq02TextBox"
        Me.ItemC_lastq02TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq02TextBox.TabIndex = 343
        '
        'ItemC_lastq01TextBox
        '
        Me.ItemC_lastq01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_lastq01TextBox.Location = New System.Drawing.Point(322, 598)
        Me.ItemC_lastq01TextBox.Name = "ItemC_lastq01TextBox"
        Me.ItemC_lastq01TextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_lastq01TextBox.TabIndex = 344
        '
        'ItemC_poaltqtyTextBox
        '
        Me.ItemC_poaltqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_poaltqty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_poaltqtyTextBox.Location = New System.Drawing.Point(480, 598)
        Me.ItemC_poaltqtyTextBox.Name = "ItemC_poaltqtyTextBox"
        Me.ItemC_poaltqtyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_poaltqtyTextBox.TabIndex = 345
        '
        'ItemC_pouomTextBox
        '
        Me.ItemC_pouomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_pouom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_pouomTextBox.Location = New System.Drawing.Point(638, 598)
        Me.ItemC_pouomTextBox.Name = "ItemC_pouomTextBox"
        Me.ItemC_pouomTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_pouomTextBox.TabIndex = 346
        '
        'm_CurtQtyAvg
        '
        Me.m_CurtQtyAvg.Location = New System.Drawing.Point(796, 598)
        Me.m_CurtQtyAvg.Name = "m_CurtQtyAvg"
        Me.m_CurtQtyAvg.Size = New System.Drawing.Size(150, 20)
        Me.m_CurtQtyAvg.TabIndex = 347
        '
        'ItemC_costshpTextBox
        '
        Me.ItemC_costshpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_costshp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.ItemC_costshpTextBox.Location = New System.Drawing.Point(6, 624)
        Me.ItemC_costshpTextBox.Name = "ItemC_costshpTextBox"
        Me.ItemC_costshpTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ItemC_costshpTextBox.TabIndex = 348
        '
        'CmdCancelItem
        '
        Me.CmdCancelItem.Text = "Cancel Item"
        Me.CmdCancelItem.UseVisualStyleBackColor = True
        Me.CmdCancelItem.Location = New System.Drawing.Point(164, 624)
        Me.CmdCancelItem.Name = "CmdCancelItem"
        Me.CmdCancelItem.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelItem.TabIndex = 349
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape2, Me.RectangleShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(984, 594)
        Me.ShapeContainer3.TabIndex = 350
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 654)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(970, 2)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 654)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(970, 2)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(2, 654)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(970, 2)
        '
        'Vendor
        '
        Me.Vendor.Controls.AddRange(New System.Windows.Forms.Control() {Me.VendorC_noteTextBox, Me.VendorC_mobilephoneTextBox, Me.VendorC_locfaxphoneTextBox, Me.VendorC_tolphoneTextBox, Me.VendorC_locphoneTextBox, Me.VendorC_contactTextBox, Me.VendorDataGridView, Me.m_VendorFilterCustNo, Me.m_VendorFilterName, Me.VendorC_zipTextBox, Me.VendorC_stateTextBox, Me.VendorC_cityTextBox, Me.VendorC_addr4TextBox, Me.VendorC_addr3TextBox, Me.VendorC_addr2TextBox, Me.VendorC_addr1TextBox, Me.VendorC_companyTextBox, Me.VendorC_vendnoTextBox, Me.VendorC_termsTextBox, Me.WarehouseDataGridView, Me.WhC_selnameTextBox, Me.WhC_addr4TextBox, Me.WhC_addr3TextBox, Me.WhC_addr2TextBox, Me.WhC_addr1TextBox, Me.CmdSetVendor, Me.WhC_companyTextBox, Me.VendorC_acctnumberTextBox, Me.VendorC_defacctnoTextBox, Me.Label67})
        Me.Vendor.Location = New System.Drawing.Point(4, 22)
        Me.Vendor.Name = "Vendor"
        Me.Vendor.Size = New System.Drawing.Size(984, 594)
        Me.Vendor.TabIndex = 3
        Me.Vendor.Text = "Vendor"
        Me.Vendor.UseVisualStyleBackColor = True
        '
        'VendorDataGridView
        '
        Me.VendorDataGridView.AllowUserToAddRows = False
        Me.VendorDataGridView.AllowUserToDeleteRows = False
        Me.VendorDataGridView.AutoGenerateColumns = False
        Me.VendorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VendorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.VendorDataGridView.DataSource = Me.VendorBindingSource
        Me.VendorDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.VendorDataGridView.Name = "VendorDataGridView"
        Me.VendorDataGridView.Size = New System.Drawing.Size(970, 220)
        Me.VendorDataGridView.TabIndex = 351
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 180
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn7.HeaderText = "City"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_state"
        Me.DataGridViewTextBoxColumn11.HeaderText = "State"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_contact"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Contact"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_locphone"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_terms"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Terms"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'WarehouseDataGridView
        '
        Me.WarehouseDataGridView.AllowUserToAddRows = False
        Me.WarehouseDataGridView.AllowUserToDeleteRows = False
        Me.WarehouseDataGridView.AutoGenerateColumns = False
        Me.WarehouseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WarehouseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.WarehouseDataGridView.DataSource = Me.WarehouseBindingSource
        Me.WarehouseDataGridView.Location = New System.Drawing.Point(6, 232)
        Me.WarehouseDataGridView.Name = "WarehouseDataGridView"
        Me.WarehouseDataGridView.Size = New System.Drawing.Size(970, 90)
        Me.WarehouseDataGridView.TabIndex = 352
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_sysid"
        Me.DataGridViewTextBoxColumn12.HeaderText = "WH"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_selname"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Warehouse"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'VendorC_noteTextBox
        '
        Me.VendorC_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_note", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_noteTextBox.Location = New System.Drawing.Point(6, 328)
        Me.VendorC_noteTextBox.Name = "VendorC_noteTextBox"
        Me.VendorC_noteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_noteTextBox.TabIndex = 353
        '
        'VendorC_mobilephoneTextBox
        '
        Me.VendorC_mobilephoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_mobilephone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_mobilephoneTextBox.Location = New System.Drawing.Point(164, 328)
        Me.VendorC_mobilephoneTextBox.Name = "VendorC_mobilephoneTextBox"
        Me.VendorC_mobilephoneTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_mobilephoneTextBox.TabIndex = 354
        '
        'VendorC_locfaxphoneTextBox
        '
        Me.VendorC_locfaxphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_locfaxphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_locfaxphoneTextBox.Location = New System.Drawing.Point(322, 328)
        Me.VendorC_locfaxphoneTextBox.Name = "VendorC_locfaxphoneTextBox"
        Me.VendorC_locfaxphoneTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_locfaxphoneTextBox.TabIndex = 355
        '
        'VendorC_tolphoneTextBox
        '
        Me.VendorC_tolphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_tolphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_tolphoneTextBox.Location = New System.Drawing.Point(480, 328)
        Me.VendorC_tolphoneTextBox.Name = "VendorC_tolphoneTextBox"
        Me.VendorC_tolphoneTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_tolphoneTextBox.TabIndex = 356
        '
        'VendorC_locphoneTextBox
        '
        Me.VendorC_locphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_locphone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_locphoneTextBox.Location = New System.Drawing.Point(638, 328)
        Me.VendorC_locphoneTextBox.Name = "VendorC_locphoneTextBox"
        Me.VendorC_locphoneTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_locphoneTextBox.TabIndex = 357
        '
        'VendorC_contactTextBox
        '
        Me.VendorC_contactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_contact", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_contactTextBox.Location = New System.Drawing.Point(796, 328)
        Me.VendorC_contactTextBox.Name = "VendorC_contactTextBox"
        Me.VendorC_contactTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_contactTextBox.TabIndex = 358
        '
        'm_VendorFilterCustNo
        '
        Me.m_VendorFilterCustNo.Location = New System.Drawing.Point(6, 354)
        Me.m_VendorFilterCustNo.Name = "m_VendorFilterCustNo"
        Me.m_VendorFilterCustNo.Size = New System.Drawing.Size(150, 20)
        Me.m_VendorFilterCustNo.TabIndex = 359
        '
        'm_VendorFilterName
        '
        Me.m_VendorFilterName.Location = New System.Drawing.Point(164, 354)
        Me.m_VendorFilterName.Name = "m_VendorFilterName"
        Me.m_VendorFilterName.Size = New System.Drawing.Size(150, 20)
        Me.m_VendorFilterName.TabIndex = 360
        '
        'VendorC_zipTextBox
        '
        Me.VendorC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_zip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_zipTextBox.Location = New System.Drawing.Point(322, 354)
        Me.VendorC_zipTextBox.Name = "VendorC_zipTextBox"
        Me.VendorC_zipTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_zipTextBox.TabIndex = 361
        '
        'VendorC_stateTextBox
        '
        Me.VendorC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_state", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_stateTextBox.Location = New System.Drawing.Point(480, 354)
        Me.VendorC_stateTextBox.Name = "VendorC_stateTextBox"
        Me.VendorC_stateTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_stateTextBox.TabIndex = 362
        '
        'VendorC_cityTextBox
        '
        Me.VendorC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_city", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_cityTextBox.Location = New System.Drawing.Point(638, 354)
        Me.VendorC_cityTextBox.Name = "VendorC_cityTextBox"
        Me.VendorC_cityTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_cityTextBox.TabIndex = 363
        '
        'VendorC_addr4TextBox
        '
        Me.VendorC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_addr4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_addr4TextBox.Location = New System.Drawing.Point(796, 354)
        Me.VendorC_addr4TextBox.Name = "VendorC_addr4TextBox"
        Me.VendorC_addr4TextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_addr4TextBox.TabIndex = 364
        '
        'VendorC_addr3TextBox
        '
        Me.VendorC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_addr3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_addr3TextBox.Location = New System.Drawing.Point(6, 380)
        Me.VendorC_addr3TextBox.Name = "VendorC_addr3TextBox"
        Me.VendorC_addr3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_addr3TextBox.TabIndex = 365
        '
        'VendorC_addr2TextBox
        '
        Me.VendorC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_addr2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_addr2TextBox.Location = New System.Drawing.Point(164, 380)
        Me.VendorC_addr2TextBox.Name = "VendorC_addr2TextBox"
        Me.VendorC_addr2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_addr2TextBox.TabIndex = 366
        '
        'VendorC_addr1TextBox
        '
        Me.VendorC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_addr1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_addr1TextBox.Location = New System.Drawing.Point(322, 380)
        Me.VendorC_addr1TextBox.Name = "VendorC_addr1TextBox"
        Me.VendorC_addr1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_addr1TextBox.TabIndex = 367
        '
        'VendorC_companyTextBox
        '
        Me.VendorC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_companyTextBox.Location = New System.Drawing.Point(480, 380)
        Me.VendorC_companyTextBox.Name = "VendorC_companyTextBox"
        Me.VendorC_companyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_companyTextBox.TabIndex = 368
        '
        'VendorC_vendnoTextBox
        '
        Me.VendorC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_vendnoTextBox.Location = New System.Drawing.Point(638, 380)
        Me.VendorC_vendnoTextBox.Name = "VendorC_vendnoTextBox"
        Me.VendorC_vendnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_vendnoTextBox.TabIndex = 369
        '
        'VendorC_termsTextBox
        '
        Me.VendorC_termsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_terms", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_termsTextBox.Location = New System.Drawing.Point(796, 380)
        Me.VendorC_termsTextBox.Name = "VendorC_termsTextBox"
        Me.VendorC_termsTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_termsTextBox.TabIndex = 370
        '
        'WhC_selnameTextBox
        '
        Me.WhC_selnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_selname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.WhC_selnameTextBox.Location = New System.Drawing.Point(6, 406)
        Me.WhC_selnameTextBox.Name = "WhC_selnameTextBox"
        Me.WhC_selnameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.WhC_selnameTextBox.TabIndex = 371
        '
        'WhC_addr4TextBox
        '
        Me.WhC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.WhC_addr4TextBox.Location = New System.Drawing.Point(164, 406)
        Me.WhC_addr4TextBox.Name = "WhC_addr4TextBox"
        Me.WhC_addr4TextBox.Size = New System.Drawing.Size(150, 20)
        Me.WhC_addr4TextBox.TabIndex = 372
        '
        'WhC_addr3TextBox
        '
        Me.WhC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.WhC_addr3TextBox.Location = New System.Drawing.Point(322, 406)
        Me.WhC_addr3TextBox.Name = "WhC_addr3TextBox"
        Me.WhC_addr3TextBox.Size = New System.Drawing.Size(150, 20)
        Me.WhC_addr3TextBox.TabIndex = 373
        '
        'WhC_addr2TextBox
        '
        Me.WhC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.WhC_addr2TextBox.Location = New System.Drawing.Point(480, 406)
        Me.WhC_addr2TextBox.Name = "WhC_addr2TextBox"
        Me.WhC_addr2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.WhC_addr2TextBox.TabIndex = 374
        '
        'WhC_addr1TextBox
        '
        Me.WhC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.WhC_addr1TextBox.Location = New System.Drawing.Point(638, 406)
        Me.WhC_addr1TextBox.Name = "WhC_addr1TextBox"
        Me.WhC_addr1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.WhC_addr1TextBox.TabIndex = 375
        '
        'CmdSetVendor
        '
        Me.CmdSetVendor.Text = "Set Vendor"
        Me.CmdSetVendor.UseVisualStyleBackColor = True
        Me.CmdSetVendor.Location = New System.Drawing.Point(796, 406)
        Me.CmdSetVendor.Name = "CmdSetVendor"
        Me.CmdSetVendor.Size = New System.Drawing.Size(100, 23)
        Me.CmdSetVendor.TabIndex = 376
        '
        'WhC_companyTextBox
        '
        Me.WhC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_company", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.WhC_companyTextBox.Location = New System.Drawing.Point(6, 432)
        Me.WhC_companyTextBox.Name = "WhC_companyTextBox"
        Me.WhC_companyTextBox.Size = New System.Drawing.Size(150, 20)
        Me.WhC_companyTextBox.TabIndex = 377
        '
        'VendorC_acctnumberTextBox
        '
        Me.VendorC_acctnumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_acctnumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_acctnumberTextBox.Location = New System.Drawing.Point(164, 432)
        Me.VendorC_acctnumberTextBox.Name = "VendorC_acctnumberTextBox"
        Me.VendorC_acctnumberTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_acctnumberTextBox.TabIndex = 378
        '
        'VendorC_defacctnoTextBox
        '
        Me.VendorC_defacctnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_acctnumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.VendorC_defacctnoTextBox.Location = New System.Drawing.Point(322, 432)
        Me.VendorC_defacctnoTextBox.Name = "VendorC_defacctnoTextBox"
        Me.VendorC_defacctnoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VendorC_defacctnoTextBox.TabIndex = 379
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Text = "Warehouse"
        Me.Label67.Location = New System.Drawing.Point(480, 432)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(150, 13)
        Me.Label67.TabIndex = 380
        '
        'Shipment
        '
        Me.Shipment.Controls.AddRange(New System.Windows.Forms.Control() {Me.ShipMentDataGridView, Me.ShipHeader, Me.C_dteshipDateTimePicker, Me.apC_apnumTextBox, Me.apC_InvNoTextBox, Me.C_dtedueDateTimePicker, Me.Label49, Me.ShapeContainer6, Me.m_PostToAPCheckBox, Me.apDetailC_keyidTextBox, Me.Label68})
        Me.Shipment.Location = New System.Drawing.Point(4, 22)
        Me.Shipment.Name = "Shipment"
        Me.Shipment.Size = New System.Drawing.Size(984, 594)
        Me.Shipment.TabIndex = 4
        Me.Shipment.Text = "Shipment"
        Me.Shipment.UseVisualStyleBackColor = True
        '
        'ShipMentDataGridView
        '
        Me.ShipMentDataGridView.AllowUserToAddRows = False
        Me.ShipMentDataGridView.AllowUserToDeleteRows = False
        Me.ShipMentDataGridView.AutoGenerateColumns = False
        Me.ShipMentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipMentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn26, Me.c_itemkey, Me.DataGridViewTextBoxColumn27, Me.c_cost, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn78, Me.c_aloc, Me.c_footage2, Me.c_altqty, Me.c_footage, Me.c_runitprice, Me.DataGridViewCheckBoxColumn1})
        Me.ShipMentDataGridView.DataSource = Me.DetailsBindingSource
        Me.ShipMentDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.ShipMentDataGridView.Name = "ShipMentDataGridView"
        Me.ShipMentDataGridView.Size = New System.Drawing.Size(970, 330)
        Me.ShipMentDataGridView.TabIndex = 381
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Ordered"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "c_qtyship"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Received"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "c_qtyback"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Back Order"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 180
        '
        'c_itemkey
        '
        Me.c_itemkey.DataPropertyName = "c_itemkey"
        Me.c_itemkey.HeaderText = "Vendor Part"
        Me.c_itemkey.Name = "c_itemkey"
        Me.c_itemkey.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn27.HeaderText = "UOM"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'c_cost
        '
        Me.c_cost.DataPropertyName = "c_cost"
        Me.c_cost.HeaderText = "Unit Cost"
        Me.c_cost.Name = "c_cost"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_usage"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Usage"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "c_totsale"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Ext Cost"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        '
        'c_aloc
        '
        Me.c_aloc.DataPropertyName = "c_aloc"
        Me.c_aloc.HeaderText = "OnOrder"
        Me.c_aloc.Name = "c_aloc"
        Me.c_aloc.ReadOnly = True
        '
        'c_footage2
        '
        Me.c_footage2.DataPropertyName = "c_footage2"
        Me.c_footage2.HeaderText = "Units"
        Me.c_footage2.Name = "c_footage2"
        Me.c_footage2.ReadOnly = True
        '
        'c_altqty
        '
        Me.c_altqty.DataPropertyName = "c_altqty"
        Me.c_altqty.HeaderText = "Ratio"
        Me.c_altqty.Name = "c_altqty"
        Me.c_altqty.ReadOnly = True
        '
        'c_footage
        '
        Me.c_footage.DataPropertyName = "c_footage"
        Me.c_footage.HeaderText = "Footage"
        Me.c_footage.Name = "c_footage"
        Me.c_footage.ReadOnly = True
        '
        'c_runitprice
        '
        Me.c_runitprice.DataPropertyName = "c_runitprice"
        Me.c_runitprice.HeaderText = "Unit Price"
        Me.c_runitprice.Name = "c_runitprice"
        Me.c_runitprice.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_done"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Done"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'ShipHeader
        '
        Me.ShipHeader.AutoSize = True
        Me.ShipHeader.Text = "Post Receipts"
        Me.ShipHeader.Location = New System.Drawing.Point(6, 342)
        Me.ShipHeader.Name = "ShipHeader"
        Me.ShipHeader.Size = New System.Drawing.Size(150, 13)
        Me.ShipHeader.TabIndex = 382
        '
        'C_dteshipDateTimePicker
        '
        Me.C_dteshipDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dteship", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today))
        Me.C_dteshipDateTimePicker.Location = New System.Drawing.Point(164, 342)
        Me.C_dteshipDateTimePicker.Name = "C_dteshipDateTimePicker"
        Me.C_dteshipDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.C_dteshipDateTimePicker.TabIndex = 383
        '
        'apC_apnumTextBox
        '
        Me.apC_apnumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApMasterBindingSource, "c_apnum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.apC_apnumTextBox.Location = New System.Drawing.Point(322, 342)
        Me.apC_apnumTextBox.Name = "apC_apnumTextBox"
        Me.apC_apnumTextBox.Size = New System.Drawing.Size(150, 20)
        Me.apC_apnumTextBox.TabIndex = 384
        '
        'apC_InvNoTextBox
        '
        Me.apC_InvNoTextBox.Location = New System.Drawing.Point(480, 342)
        Me.apC_InvNoTextBox.Name = "apC_InvNoTextBox"
        Me.apC_InvNoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.apC_InvNoTextBox.TabIndex = 385
        '
        'C_dtedueDateTimePicker
        '
        Me.C_dtedueDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MasterBindingSource, "c_dtedue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Date.Today))
        Me.C_dtedueDateTimePicker.Location = New System.Drawing.Point(638, 342)
        Me.C_dtedueDateTimePicker.Name = "C_dtedueDateTimePicker"
        Me.C_dtedueDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.C_dtedueDateTimePicker.TabIndex = 386
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Text = "Vendor Invoice No / Due Date"
        Me.Label49.Location = New System.Drawing.Point(796, 342)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(150, 13)
        Me.Label49.TabIndex = 387
        '
        'm_PostToAPCheckBox
        '
        Me.m_PostToAPCheckBox.Text = "Post To AP"
        Me.m_PostToAPCheckBox.UseVisualStyleBackColor = True
        Me.m_PostToAPCheckBox.Location = New System.Drawing.Point(6, 368)
        Me.m_PostToAPCheckBox.Name = "m_PostToAPCheckBox"
        Me.m_PostToAPCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.m_PostToAPCheckBox.TabIndex = 388
        '
        'apDetailC_keyidTextBox
        '
        Me.apDetailC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ApDetailsBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, ""))
        Me.apDetailC_keyidTextBox.Location = New System.Drawing.Point(164, 368)
        Me.apDetailC_keyidTextBox.Name = "apDetailC_keyidTextBox"
        Me.apDetailC_keyidTextBox.Size = New System.Drawing.Size(150, 20)
        Me.apDetailC_keyidTextBox.TabIndex = 389
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Text = "Ship Date"
        Me.Label68.Location = New System.Drawing.Point(322, 368)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(150, 13)
        Me.Label68.TabIndex = 390
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6})
        Me.ShapeContainer6.Size = New System.Drawing.Size(984, 594)
        Me.ShapeContainer6.TabIndex = 391
        Me.ShapeContainer6.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(2, 398)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(970, 2)
        '
        'AutoLoad
        '
        Me.AutoLoad.Controls.AddRange(New System.Windows.Forms.Control() {Me.m_ALcatname1TextBox, Me.m_ALcatalog2TextBox, Me.m_ALcatalog1TextBox, Me.m_ALallvendorsCheckBox, Me.m_ALvendnameTextBox, Me.m_ALvendorNumber, Me.m_ALcatname2TextBox, Me.ShapeContainer5, Me.Label64, Me.m_CkAltVendorsCheckbox, Me.m_CkLoadOrdQty, Me.m_CkBelowReOrder, Me.m_CkClearLineItems, Me.m_CkZeroReOrderPoint, Me.m_CkConsiderAloc, Me.m_CkOnlyHome, Me.m_CkNonStock, Me.m_CkResetReOrderPoint, Me.m_CkLastXmonthsTextBox, Me.m_ALloadCmd, Me.m_alRecCnt, Me.m_alLoadCnt, Me.m_alProCnt, Me.m_CkConsiderOnOrder, Me.m_CkStockLevelTextBox})
        Me.AutoLoad.Location = New System.Drawing.Point(4, 22)
        Me.AutoLoad.Name = "AutoLoad"
        Me.AutoLoad.Size = New System.Drawing.Size(984, 594)
        Me.AutoLoad.TabIndex = 5
        Me.AutoLoad.Text = "Auto Load"
        Me.AutoLoad.UseVisualStyleBackColor = True
        '
        'm_ALcatname1TextBox
        '
        Me.m_ALcatname1TextBox.Location = New System.Drawing.Point(6, 6)
        Me.m_ALcatname1TextBox.Name = "m_ALcatname1TextBox"
        Me.m_ALcatname1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_ALcatname1TextBox.TabIndex = 392
        '
        'm_ALcatalog2TextBox
        '
        Me.m_ALcatalog2TextBox.Location = New System.Drawing.Point(164, 6)
        Me.m_ALcatalog2TextBox.Name = "m_ALcatalog2TextBox"
        Me.m_ALcatalog2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_ALcatalog2TextBox.TabIndex = 393
        '
        'm_ALcatalog1TextBox
        '
        Me.m_ALcatalog1TextBox.Location = New System.Drawing.Point(322, 6)
        Me.m_ALcatalog1TextBox.Name = "m_ALcatalog1TextBox"
        Me.m_ALcatalog1TextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_ALcatalog1TextBox.TabIndex = 394
        '
        'm_ALallvendorsCheckBox
        '
        Me.m_ALallvendorsCheckBox.Text = "All Vendors"
        Me.m_ALallvendorsCheckBox.UseVisualStyleBackColor = True
        Me.m_ALallvendorsCheckBox.Location = New System.Drawing.Point(480, 6)
        Me.m_ALallvendorsCheckBox.Name = "m_ALallvendorsCheckBox"
        Me.m_ALallvendorsCheckBox.Size = New System.Drawing.Size(150, 17)
        Me.m_ALallvendorsCheckBox.TabIndex = 395
        '
        'm_ALvendnameTextBox
        '
        Me.m_ALvendnameTextBox.Location = New System.Drawing.Point(638, 6)
        Me.m_ALvendnameTextBox.Name = "m_ALvendnameTextBox"
        Me.m_ALvendnameTextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_ALvendnameTextBox.TabIndex = 396
        '
        'm_ALvendorNumber
        '
        Me.m_ALvendorNumber.Location = New System.Drawing.Point(796, 6)
        Me.m_ALvendorNumber.Name = "m_ALvendorNumber"
        Me.m_ALvendorNumber.Size = New System.Drawing.Size(150, 20)
        Me.m_ALvendorNumber.TabIndex = 397
        '
        'm_ALcatname2TextBox
        '
        Me.m_ALcatname2TextBox.Location = New System.Drawing.Point(6, 32)
        Me.m_ALcatname2TextBox.Name = "m_ALcatname2TextBox"
        Me.m_ALcatname2TextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_ALcatname2TextBox.TabIndex = 398
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Text = "Auto Load Options"
        Me.Label64.Location = New System.Drawing.Point(164, 32)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(150, 13)
        Me.Label64.TabIndex = 399
        '
        'm_CkAltVendorsCheckbox
        '
        Me.m_CkAltVendorsCheckbox.Text = "Alternate Vendors"
        Me.m_CkAltVendorsCheckbox.UseVisualStyleBackColor = True
        Me.m_CkAltVendorsCheckbox.Location = New System.Drawing.Point(322, 32)
        Me.m_CkAltVendorsCheckbox.Name = "m_CkAltVendorsCheckbox"
        Me.m_CkAltVendorsCheckbox.Size = New System.Drawing.Size(150, 17)
        Me.m_CkAltVendorsCheckbox.TabIndex = 400
        '
        'm_CkLoadOrdQty
        '
        Me.m_CkLoadOrdQty.Text = "Load Order Qty"
        Me.m_CkLoadOrdQty.UseVisualStyleBackColor = True
        Me.m_CkLoadOrdQty.Location = New System.Drawing.Point(480, 32)
        Me.m_CkLoadOrdQty.Name = "m_CkLoadOrdQty"
        Me.m_CkLoadOrdQty.Size = New System.Drawing.Size(150, 17)
        Me.m_CkLoadOrdQty.TabIndex = 401
        '
        'm_CkBelowReOrder
        '
        Me.m_CkBelowReOrder.Text = "Below ReOrder Point"
        Me.m_CkBelowReOrder.UseVisualStyleBackColor = True
        Me.m_CkBelowReOrder.Location = New System.Drawing.Point(638, 32)
        Me.m_CkBelowReOrder.Name = "m_CkBelowReOrder"
        Me.m_CkBelowReOrder.Size = New System.Drawing.Size(150, 17)
        Me.m_CkBelowReOrder.TabIndex = 402
        '
        'm_CkClearLineItems
        '
        Me.m_CkClearLineItems.Text = "Clear Line Items"
        Me.m_CkClearLineItems.UseVisualStyleBackColor = True
        Me.m_CkClearLineItems.Location = New System.Drawing.Point(796, 32)
        Me.m_CkClearLineItems.Name = "m_CkClearLineItems"
        Me.m_CkClearLineItems.Size = New System.Drawing.Size(150, 17)
        Me.m_CkClearLineItems.TabIndex = 403
        '
        'm_CkZeroReOrderPoint
        '
        Me.m_CkZeroReOrderPoint.Text = "Zero ReOrder Point"
        Me.m_CkZeroReOrderPoint.UseVisualStyleBackColor = True
        Me.m_CkZeroReOrderPoint.Location = New System.Drawing.Point(6, 58)
        Me.m_CkZeroReOrderPoint.Name = "m_CkZeroReOrderPoint"
        Me.m_CkZeroReOrderPoint.Size = New System.Drawing.Size(150, 17)
        Me.m_CkZeroReOrderPoint.TabIndex = 404
        '
        'm_CkConsiderAloc
        '
        Me.m_CkConsiderAloc.Text = "Consider Allocated"
        Me.m_CkConsiderAloc.UseVisualStyleBackColor = True
        Me.m_CkConsiderAloc.Location = New System.Drawing.Point(164, 58)
        Me.m_CkConsiderAloc.Name = "m_CkConsiderAloc"
        Me.m_CkConsiderAloc.Size = New System.Drawing.Size(150, 17)
        Me.m_CkConsiderAloc.TabIndex = 405
        '
        'm_CkOnlyHome
        '
        Me.m_CkOnlyHome.Text = "Only Home Items"
        Me.m_CkOnlyHome.UseVisualStyleBackColor = True
        Me.m_CkOnlyHome.Location = New System.Drawing.Point(322, 58)
        Me.m_CkOnlyHome.Name = "m_CkOnlyHome"
        Me.m_CkOnlyHome.Size = New System.Drawing.Size(150, 17)
        Me.m_CkOnlyHome.TabIndex = 406
        '
        'm_CkNonStock
        '
        Me.m_CkNonStock.Text = "Non Stock"
        Me.m_CkNonStock.UseVisualStyleBackColor = True
        Me.m_CkNonStock.Location = New System.Drawing.Point(480, 58)
        Me.m_CkNonStock.Name = "m_CkNonStock"
        Me.m_CkNonStock.Size = New System.Drawing.Size(150, 17)
        Me.m_CkNonStock.TabIndex = 407
        '
        'm_CkResetReOrderPoint
        '
        Me.m_CkResetReOrderPoint.Text = "Reset ReOrder Point"
        Me.m_CkResetReOrderPoint.UseVisualStyleBackColor = True
        Me.m_CkResetReOrderPoint.Location = New System.Drawing.Point(638, 58)
        Me.m_CkResetReOrderPoint.Name = "m_CkResetReOrderPoint"
        Me.m_CkResetReOrderPoint.Size = New System.Drawing.Size(150, 17)
        Me.m_CkResetReOrderPoint.TabIndex = 408
        '
        'm_CkLastXmonthsTextBox
        '
        Me.m_CkLastXmonthsTextBox.Location = New System.Drawing.Point(796, 58)
        Me.m_CkLastXmonthsTextBox.Name = "m_CkLastXmonthsTextBox"
        Me.m_CkLastXmonthsTextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_CkLastXmonthsTextBox.TabIndex = 409
        '
        'm_ALloadCmd
        '
        Me.m_ALloadCmd.Text = "Load"
        Me.m_ALloadCmd.UseVisualStyleBackColor = True
        Me.m_ALloadCmd.Location = New System.Drawing.Point(6, 84)
        Me.m_ALloadCmd.Name = "m_ALloadCmd"
        Me.m_ALloadCmd.Size = New System.Drawing.Size(100, 23)
        Me.m_ALloadCmd.TabIndex = 410
        '
        'm_alRecCnt
        '
        Me.m_alRecCnt.Location = New System.Drawing.Point(114, 84)
        Me.m_alRecCnt.Name = "m_alRecCnt"
        Me.m_alRecCnt.Size = New System.Drawing.Size(150, 20)
        Me.m_alRecCnt.TabIndex = 411
        '
        'm_alLoadCnt
        '
        Me.m_alLoadCnt.Location = New System.Drawing.Point(272, 84)
        Me.m_alLoadCnt.Name = "m_alLoadCnt"
        Me.m_alLoadCnt.Size = New System.Drawing.Size(150, 20)
        Me.m_alLoadCnt.TabIndex = 412
        '
        'm_alProCnt
        '
        Me.m_alProCnt.Location = New System.Drawing.Point(430, 84)
        Me.m_alProCnt.Name = "m_alProCnt"
        Me.m_alProCnt.Size = New System.Drawing.Size(150, 20)
        Me.m_alProCnt.TabIndex = 413
        '
        'm_CkConsiderOnOrder
        '
        Me.m_CkConsiderOnOrder.Text = "Consider On Order"
        Me.m_CkConsiderOnOrder.UseVisualStyleBackColor = True
        Me.m_CkConsiderOnOrder.Location = New System.Drawing.Point(588, 84)
        Me.m_CkConsiderOnOrder.Name = "m_CkConsiderOnOrder"
        Me.m_CkConsiderOnOrder.Size = New System.Drawing.Size(150, 17)
        Me.m_CkConsiderOnOrder.TabIndex = 414
        '
        'm_CkStockLevelTextBox
        '
        Me.m_CkStockLevelTextBox.Location = New System.Drawing.Point(746, 84)
        Me.m_CkStockLevelTextBox.Name = "m_CkStockLevelTextBox"
        Me.m_CkStockLevelTextBox.Size = New System.Drawing.Size(150, 20)
        Me.m_CkStockLevelTextBox.TabIndex = 415
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape5})
        Me.ShapeContainer5.Size = New System.Drawing.Size(984, 594)
        Me.ShapeContainer5.TabIndex = 416
        Me.ShapeContainer5.TabStop = False
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(2, 114)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(970, 2)
        '
        'PoOrderEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_LoadTypeHeader)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Name = "PoOrderEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PO-Order Entry"
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipMentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Header.ResumeLayout(False)
        Me.Header.PerformLayout()
        Me.Details.ResumeLayout(False)
        Me.Details.PerformLayout()
        Me.Items.ResumeLayout(False)
        Me.Items.PerformLayout()
        Me.Vendor.ResumeLayout(False)
        Me.Vendor.PerformLayout()
        Me.Shipment.ResumeLayout(False)
        Me.Shipment.PerformLayout()
        Me.AutoLoad.ResumeLayout(False)
        Me.AutoLoad.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
