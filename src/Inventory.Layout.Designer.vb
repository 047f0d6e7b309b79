Partial Class Inventory

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label_C_itemnoTextBox As System.Windows.Forms.Label
        Dim Label_C_warehouseTextBox As System.Windows.Forms.Label
        Dim Label_C_descripTextBox As System.Windows.Forms.Label
        Dim Label_C_keyidTextBox As System.Windows.Forms.Label
        Dim Label_m_LeftLimitChr As System.Windows.Forms.Label
        Dim Label_m_RightLimitChr As System.Windows.Forms.Label
        Dim Label_C_iwidthComboBox As System.Windows.Forms.Label
        Dim Label_C_typeComboBox As System.Windows.Forms.Label
        Dim Label_C_locationTextBox As System.Windows.Forms.Label
        Dim Label_C_type2TextBox As System.Windows.Forms.Label
        Dim Label_C_catalogTextBox As System.Windows.Forms.Label
        Dim Label_C_vendnoTextBox As System.Windows.Forms.Label
        Dim Label_C_vpartnoTextBox As System.Windows.Forms.Label
        Dim Label_C_auxitemnoTextBox As System.Windows.Forms.Label
        Dim Label_C_price2TextBox As System.Windows.Forms.Label
        Dim Label_C_price1TextBox As System.Windows.Forms.Label
        Dim Label_C_price4TextBox As System.Windows.Forms.Label
        Dim Label_C_price3TextBox As System.Windows.Forms.Label
        Dim Label_C_price5TextBox As System.Windows.Forms.Label
        Dim Label_C_altprice1TextBox As System.Windows.Forms.Label
        Dim Label_C_altprice3TextBox As System.Windows.Forms.Label
        Dim Label_C_altprice2TextBox As System.Windows.Forms.Label
        Dim Label_C_altprice4TextBox As System.Windows.Forms.Label
        Dim Label_C_uomComboBox As System.Windows.Forms.Label
        Dim Label_C_altuom1ComboBox As System.Windows.Forms.Label
        Dim Label_C_altuom2ComboBox As System.Windows.Forms.Label
        Dim Label_C_altuom3ComboBox As System.Windows.Forms.Label
        Dim Label_C_altqty1TextBox As System.Windows.Forms.Label
        Dim Label_C_altqty4TextBox As System.Windows.Forms.Label
        Dim Label_C_altqty3TextBox As System.Windows.Forms.Label
        Dim Label_C_altqty2TextBox As System.Windows.Forms.Label
        Dim Label_m_reorderTextBox As System.Windows.Forms.Label
        Dim Label_m_AvailableTextBox As System.Windows.Forms.Label
        Dim Label_m_alocTextBox As System.Windows.Forms.Label
        Dim Label_m_onhandTextBox As System.Windows.Forms.Label
        Dim Label_m_onorderTextBox As System.Windows.Forms.Label
        Dim Label_m_dtepoetaTextBox As System.Windows.Forms.Label
        Dim Label_C_dteprcchgTextBox As System.Windows.Forms.Label
        Dim Label_C_dtepoetaTextBox As System.Windows.Forms.Label
        Dim Label_C_alocTextBox As System.Windows.Forms.Label
        Dim Label_C_onorderTextBox As System.Windows.Forms.Label
        Dim Label_C_reorderTextBox As System.Windows.Forms.Label
        Dim Label_C_dtelstpoTextBox As System.Windows.Forms.Label
        Dim Label_C_costTextBox As System.Windows.Forms.Label
        Dim Label_C_eoqTextBox As System.Windows.Forms.Label
        Dim Label_C_pouomComboBox As System.Windows.Forms.Label
        Dim Label_C_poaltqtyTextBox As System.Windows.Forms.Label
        Dim Label_C_dteupdatedTextbox As System.Windows.Forms.Label
        Dim Label_C_dteaddedTextBox As System.Windows.Forms.Label
        Dim Label_C_classComboBox As System.Windows.Forms.Label
        Dim Label_C_costshpTextBox As System.Windows.Forms.Label
        Dim Label_C_prev12TextBox As System.Windows.Forms.Label
        Dim Label_C_prev11TextBox As System.Windows.Forms.Label
        Dim Label_C_prev10TextBox As System.Windows.Forms.Label
        Dim Label_C_prev09TextBox As System.Windows.Forms.Label
        Dim Label_C_prev08TextBox As System.Windows.Forms.Label
        Dim Label_C_prev07TextBox As System.Windows.Forms.Label
        Dim Label_C_prev06TextBox As System.Windows.Forms.Label
        Dim Label_C_prev05TextBox As System.Windows.Forms.Label
        Dim Label_C_prev04TextBox As System.Windows.Forms.Label
        Dim Label_C_prev03TextBox As System.Windows.Forms.Label
        Dim Label_C_prev02TextBox As System.Windows.Forms.Label
        Dim Label_C_prev01TextBox As System.Windows.Forms.Label
        Dim Label_vp_PrevTotalTextBox As System.Windows.Forms.Label
        Dim Label_C_last12TextBox As System.Windows.Forms.Label
        Dim Label_C_last11TextBox As System.Windows.Forms.Label
        Dim Label_C_last10TextBox As System.Windows.Forms.Label
        Dim Label_C_last09TextBox As System.Windows.Forms.Label
        Dim Label_C_last08TextBox As System.Windows.Forms.Label
        Dim Label_C_last07TextBox As System.Windows.Forms.Label
        Dim Label_C_last06TextBox As System.Windows.Forms.Label
        Dim Label_C_last05TextBox As System.Windows.Forms.Label
        Dim Label_C_last04TextBox As System.Windows.Forms.Label
        Dim Label_C_last03TextBox As System.Windows.Forms.Label
        Dim Label_C_last02TextBox As System.Windows.Forms.Label
        Dim Label_C_last01TextBox As System.Windows.Forms.Label
        Dim Label_vp_LastTotalTextBox As System.Windows.Forms.Label
        Dim Label_vp_CurtTotalTextBox As System.Windows.Forms.Label
        Dim Label_C_curt12TextBox As System.Windows.Forms.Label
        Dim Label_C_curt11TextBox As System.Windows.Forms.Label
        Dim Label_C_curt10TextBox As System.Windows.Forms.Label
        Dim Label_C_curt08TextBox As System.Windows.Forms.Label
        Dim Label_C_curt07TextBox As System.Windows.Forms.Label
        Dim Label_C_curt06TextBox As System.Windows.Forms.Label
        Dim Label_C_curt05TextBox As System.Windows.Forms.Label
        Dim Label_C_curt04TextBox As System.Windows.Forms.Label
        Dim Label_C_curt03TextBox As System.Windows.Forms.Label
        Dim Label_C_curt02TextBox As System.Windows.Forms.Label
        Dim Label_C_curt09TextBox As System.Windows.Forms.Label
        Dim Label_C_curt01TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq12TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq11TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq10TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq09TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq08TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq07TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq06TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq05TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq04TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq03TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq02TextBox As System.Windows.Forms.Label
        Dim Label_C_lastq01TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq12TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq11TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq10TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq08TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq07TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq06TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq05TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq04TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq03TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq02TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq09TextBox As System.Windows.Forms.Label
        Dim Label_C_curtq01TextBox As System.Windows.Forms.Label
        Dim Label_vp_LastQTotalTextBox As System.Windows.Forms.Label
        Dim Label_vp_CurtQTotalTextBox As System.Windows.Forms.Label
        Dim Label_m_MtlyAverageTextBox As System.Windows.Forms.Label
        Dim Label_C_curtq13TextBox As System.Windows.Forms.Label
        Dim Label_C_curt13TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq04TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq02TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq03TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq01TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq06TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq05TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq11TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq10TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq09TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq08TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq07TextBox As System.Windows.Forms.Label
        Dim Label_C_prevq12TextBox As System.Windows.Forms.Label
        Dim Label_C_onhandTextBox As System.Windows.Forms.Label
        Dim Label_m_AdjustNoteTextBox As System.Windows.Forms.Label
        Dim Label_m_AvailableTextBox2 As System.Windows.Forms.Label
        Dim Label_C_AdjustvaronhandTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustnewonhandTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustoldonhandTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustpostdteTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustwarehouseTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustitemnoTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustkeyidTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustuseridTextBox As System.Windows.Forms.Label
        Dim Label_C_AdjustnoteTextBox As System.Windows.Forms.Label
        Dim Label_m_AdjustOldOnHandTextBox As System.Windows.Forms.Label
        Dim Label_C_altitemsTextBox As System.Windows.Forms.Label
        Dim Label_C_wasteTextBox As System.Windows.Forms.Label
        Dim Label_C_colorComboBox As System.Windows.Forms.Label
        Dim Label_C_webtypeComboBox As System.Windows.Forms.Label
        Dim Label_C_webimageTextBox As System.Windows.Forms.Label
        Dim Label_C_lstsyncTextBox As System.Windows.Forms.Label
        Dim Label_C_avgboxTextBox As System.Windows.Forms.Label
        Dim Label_C_qty5TextBox As System.Windows.Forms.Label
        Dim Label_C_qty4TextBox As System.Windows.Forms.Label
        Dim Label_C_qty3TextBox As System.Windows.Forms.Label
        Dim Label_C_qty2TextBox As System.Windows.Forms.Label
        Dim Label_C_qty1TextBox As System.Windows.Forms.Label
        Dim Label_C_disc5TextBox As System.Windows.Forms.Label
        Dim Label_C_disc4TextBox As System.Windows.Forms.Label
        Dim Label_C_disc3TextBox As System.Windows.Forms.Label
        Dim Label_C_disc2TextBox As System.Windows.Forms.Label
        Dim Label_C_disc1TextBox As System.Windows.Forms.Label
        Dim Label_C_frmtypeComboBox As System.Windows.Forms.Label
        Dim Label_C_mcrabbetTextBox As System.Windows.Forms.Label
        Dim Label_C_mcheightTextBox As System.Windows.Forms.Label
        Dim Label_C_mcwidthTextBox As System.Windows.Forms.Label
        Dim Label_C_misc05TextBox As System.Windows.Forms.Label
        Dim Label_C_misc04TextBox As System.Windows.Forms.Label
        Dim Label_C_misc03TextBox As System.Windows.Forms.Label
        Dim Label_C_misc02TextBox As System.Windows.Forms.Label
        Dim Label_C_misc01TextBox As System.Windows.Forms.Label
        Dim Label_C_ml3TextBox As System.Windows.Forms.Label
        Dim Label_C_ml2TextBox As System.Windows.Forms.Label
        Dim Label_C_ml1TextBox As System.Windows.Forms.Label
        Dim Label_C_popcodeTextBox As System.Windows.Forms.Label
        Dim Label_C_spare4TextBox As System.Windows.Forms.Label
        Dim Label_C_spare2TextBox As System.Windows.Forms.Label
        Dim Label_C_spare1TextBox As System.Windows.Forms.Label
        Dim Label_C_altvnd2TextBox As System.Windows.Forms.Label
        Dim Label_C_altvnd1TextBox As System.Windows.Forms.Label
        Dim Label_C_altvnd3TextBox As System.Windows.Forms.Label
        Dim Label_C_altvpn2TextBox As System.Windows.Forms.Label
        Dim Label_C_altvpn3TextBox As System.Windows.Forms.Label
        Dim Label_C_altvpn1TextBox As System.Windows.Forms.Label
        Dim Label_C_notesTextBox As System.Windows.Forms.Label
        Dim Label_C_altcost3TextBox As System.Windows.Forms.Label
        Dim Label_C_altcost2TextBox As System.Windows.Forms.Label
        Dim Label_C_altcost1TextBox As System.Windows.Forms.Label
        Dim Label_m_DefaultCost As System.Windows.Forms.Label
        Dim Label_m_DefaultVPN As System.Windows.Forms.Label
        Dim Label_m_DefultVendno As System.Windows.Forms.Label
        Dim Label_SalesItemNoFilter As System.Windows.Forms.Label
        Dim Label_SalesTo_DateTimePicker As System.Windows.Forms.Label
        Dim Label_SalesFrom_DateTimePicker As System.Windows.Forms.Label
        Dim Label_m_TotSalesAmt As System.Windows.Forms.Label
        Dim Label_m_TotSalesQty As System.Windows.Forms.Label
        Dim Label_DetailC_footage2TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_footageTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_comt3TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_comt2TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_comt1TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_subtotalTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_totpriceTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_discTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_funitpriceTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_runitpriceTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_qtyordTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_uomTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_keyidTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_chopsizeTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_discamtTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_invtkeyidTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_itemkeyTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_sortkeyTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_altidTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_altqtyTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_right3TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_costTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_typeTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_right2TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_right1TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_left3TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_left2TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_left1TextBox As System.Windows.Forms.Label
        Dim Label_DetailC_classTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_typesaleComboBox As System.Windows.Forms.Label
        Dim Label_DetailC_descripTextBox As System.Windows.Forms.Label
        Dim Label_DetailC_itemnoTextBox As System.Windows.Forms.Label
        Dim Label_m_TotCost As System.Windows.Forms.Label
        Dim Label_m_TotSale As System.Windows.Forms.Label
        Dim Label_ItemC_mcrabbetTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_mcheightTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_mcwidthTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_costTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_frmtypeTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_colorTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_classTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_typeTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_iwidthTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_dteprcchgTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altitemsTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_auxitemnoTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_keyidTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_vpartnoTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_catalogTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_vendnoTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_descripTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_itemnoTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altuom3TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altuom2TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altuom1TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_uomTextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altqty2TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altqty1TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_price5TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_price3TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_price2TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_price1TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altqty4TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altqty3TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altprice4TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altprice3TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altprice2TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_altprice1TextBox As System.Windows.Forms.Label
        Dim Label_ItemC_price4TextBox As System.Windows.Forms.Label
        Dim Label_m_KitFilterID As System.Windows.Forms.Label
        Dim Panel_DetailSalesTab As System.Windows.Forms.Panel
        Dim Panel_KitTab As System.Windows.Forms.Panel
        Dim Panel_KitSubKitTab As System.Windows.Forms.Panel
        Dim Panel_KitSubItemsTab As System.Windows.Forms.Panel
        Dim Panel_MainTab As System.Windows.Forms.Panel
        Dim Panel_HistoryTab As System.Windows.Forms.Panel
        Dim Panel_AdjustTab As System.Windows.Forms.Panel
        Dim Panel_PopUpsTab As System.Windows.Forms.Panel
        Dim Panel_AltVendorTab As System.Windows.Forms.Panel
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.C_iwidthComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsBindingSourceWidth = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsBindingSourceType = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_locationTextBox = New System.Windows.Forms.TextBox()
        Me.C_taxableCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_nonstockCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type2TextBox = New System.Windows.Forms.TextBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_catalogTextBox = New System.Windows.Forms.TextBox()
        Me.C_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_vpartnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_auxitemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_price2TextBox = New System.Windows.Forms.TextBox()
        Me.C_price1TextBox = New System.Windows.Forms.TextBox()
        Me.C_price4TextBox = New System.Windows.Forms.TextBox()
        Me.C_price3TextBox = New System.Windows.Forms.TextBox()
        Me.C_price5TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice1TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice4TextBox = New System.Windows.Forms.TextBox()
        Me.C_uomComboBox = New System.Windows.Forms.ComboBox()
        Me.LookUp1BindingSourceUOM = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter()
        Me.C_altuom1ComboBox = New System.Windows.Forms.ComboBox()
        Me.C_altuom2ComboBox = New System.Windows.Forms.ComboBox()
        Me.C_altuom3ComboBox = New System.Windows.Forms.ComboBox()
        Me.C_altqty1TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty4TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altdisc2CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altdisc1CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altdisc4CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altdisc3CheckBox = New System.Windows.Forms.CheckBox()
        Me.m_reorderTextBox = New System.Windows.Forms.TextBox()
        Me.m_AvailableTextBox = New System.Windows.Forms.TextBox()
        Me.m_alocTextBox = New System.Windows.Forms.TextBox()
        Me.m_onhandTextBox = New System.Windows.Forms.TextBox()
        Me.m_onorderTextBox = New System.Windows.Forms.TextBox()
        Me.m_pointlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_dtepoetaTextBox = New System.Windows.Forms.TextBox()
        Me.C_activeCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_dteprcchgTextBox = New System.Windows.Forms.TextBox()
        Me.C_altitemsTextBox = New System.Windows.Forms.TextBox()
        Me.C_wasteTextBox = New System.Windows.Forms.TextBox()
        Me.C_colorComboBox = New System.Windows.Forms.ComboBox()
        Me.C_websiteCheckBox = New System.Windows.Forms.CheckBox()
        Me.LookUp1BindingSourceColor = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_webtypeComboBox = New System.Windows.Forms.ComboBox()
        Me.LookUp1BindingSourceWebType = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_webimageTextBox = New System.Windows.Forms.TextBox()
        Me.C_lstsyncTextBox = New System.Windows.Forms.TextBox()
        Me.C_avgboxTextBox = New System.Windows.Forms.TextBox()
        Me.C_prev12TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev11TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev10TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev09TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev08TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev07TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev06TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev05TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev04TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev03TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev02TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev01TextBox = New System.Windows.Forms.TextBox()
        Me.vp_PrevTotalTextBox = New System.Windows.Forms.TextBox()
        Me.C_last12TextBox = New System.Windows.Forms.TextBox()
        Me.C_last11TextBox = New System.Windows.Forms.TextBox()
        Me.C_last10TextBox = New System.Windows.Forms.TextBox()
        Me.C_last09TextBox = New System.Windows.Forms.TextBox()
        Me.C_last08TextBox = New System.Windows.Forms.TextBox()
        Me.C_last07TextBox = New System.Windows.Forms.TextBox()
        Me.C_last06TextBox = New System.Windows.Forms.TextBox()
        Me.C_last05TextBox = New System.Windows.Forms.TextBox()
        Me.C_last04TextBox = New System.Windows.Forms.TextBox()
        Me.C_last03TextBox = New System.Windows.Forms.TextBox()
        Me.C_last02TextBox = New System.Windows.Forms.TextBox()
        Me.C_last01TextBox = New System.Windows.Forms.TextBox()
        Me.vp_LastTotalTextBox = New System.Windows.Forms.TextBox()
        Me.vp_CurtTotalTextBox = New System.Windows.Forms.TextBox()
        Me.C_curt12TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt11TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt10TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt08TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt07TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt06TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt05TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt04TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt03TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt02TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt09TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt01TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq12TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq11TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq10TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq09TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq08TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq07TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq06TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq05TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq04TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq03TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq02TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq01TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq12TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq11TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq10TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq08TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq07TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq06TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq05TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq04TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq03TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq02TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq09TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq01TextBox = New System.Windows.Forms.TextBox()
        Me.vp_LastQTotalTextBox = New System.Windows.Forms.TextBox()
        Me.vp_CurtQTotalTextBox = New System.Windows.Forms.TextBox()
        Me.C_qty5TextBox = New System.Windows.Forms.TextBox()
        Me.C_qty4TextBox = New System.Windows.Forms.TextBox()
        Me.C_qty3TextBox = New System.Windows.Forms.TextBox()
        Me.C_qty2TextBox = New System.Windows.Forms.TextBox()
        Me.C_qty1TextBox = New System.Windows.Forms.TextBox()
        Me.C_disc5TextBox = New System.Windows.Forms.TextBox()
        Me.C_disc4TextBox = New System.Windows.Forms.TextBox()
        Me.C_disc3TextBox = New System.Windows.Forms.TextBox()
        Me.C_disc2TextBox = New System.Windows.Forms.TextBox()
        Me.C_disc1TextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_dtepoetaTextBox = New System.Windows.Forms.TextBox()
        Me.C_pointlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_alocTextBox = New System.Windows.Forms.TextBox()
        Me.C_onhandTextBox = New System.Windows.Forms.TextBox()
        Me.C_onorderTextBox = New System.Windows.Forms.TextBox()
        Me.C_reorderTextBox = New System.Windows.Forms.TextBox()
        Me.C_dtelstpoTextBox = New System.Windows.Forms.TextBox()
        Me.C_costTextBox = New System.Windows.Forms.TextBox()
        Me.C_eoqTextBox = New System.Windows.Forms.TextBox()
        Me.m_MtlyAverageTextBox = New System.Windows.Forms.TextBox()
        Me.m_AdjustNoteTextBox = New System.Windows.Forms.TextBox()
        Me.CmdReset = New System.Windows.Forms.Button()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.m_AvailableTextBox2 = New System.Windows.Forms.TextBox()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LookUp1BindingSourceUOM1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1BindingSourceUOM3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1BindingSourceUOM2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_altvnd2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altvnd1TextBox = New System.Windows.Forms.TextBox()
        Me.C_altvnd3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altvpn2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altvpn3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altvpn1TextBox = New System.Windows.Forms.TextBox()
        Me.C_notesTextBox = New System.Windows.Forms.TextBox()
        Me.C_altcost3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altcost2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altcost1TextBox = New System.Windows.Forms.TextBox()
        Me.m_DefaultCost = New System.Windows.Forms.TextBox()
        Me.m_DefaultVPN = New System.Windows.Forms.TextBox()
        Me.m_DefultVendno = New System.Windows.Forms.TextBox()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_frmtypeComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsBindingSourceMatrix = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailSalesTab = New System.Windows.Forms.TabPage()
        Me.C_mcrabbetTextBox = New System.Windows.Forms.TextBox()
        Me.C_mcheightTextBox = New System.Windows.Forms.TextBox()
        Me.C_mcwidthTextBox = New System.Windows.Forms.TextBox()
        Me.C_misc05TextBox = New System.Windows.Forms.TextBox()
        Me.C_misc04TextBox = New System.Windows.Forms.TextBox()
        Me.C_misc03TextBox = New System.Windows.Forms.TextBox()
        Me.C_misc02TextBox = New System.Windows.Forms.TextBox()
        Me.C_misc01TextBox = New System.Windows.Forms.TextBox()
        Me.C_ml3TextBox = New System.Windows.Forms.TextBox()
        Me.C_ml2TextBox = New System.Windows.Forms.TextBox()
        Me.C_ml1TextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ComtCmdWidth = New System.Windows.Forms.Button()
        Me.ComtCmdRabbet = New System.Windows.Forms.Button()
        Me.ComtCmdHeight = New System.Windows.Forms.Button()
        Me.ComtCmdMisc2 = New System.Windows.Forms.Button()
        Me.ComtCmdMisc1 = New System.Windows.Forms.Button()
        Me.ComtCmdMisc5 = New System.Windows.Forms.Button()
        Me.ComtCmdMisc4 = New System.Windows.Forms.Button()
        Me.ComtCmdMisc3 = New System.Windows.Forms.Button()
        Me.AdjustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.AdjustDataGridView = New System.Windows.Forms.DataGridView()
        Me.C_AdjustvaronhandTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustnewonhandTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustoldonhandTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustpostdteTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustwarehouseTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustitemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustuseridTextBox = New System.Windows.Forms.TextBox()
        Me.C_AdjustnoteTextBox = New System.Windows.Forms.TextBox()
        Me.m_AdjustOldOnHandTextBox = New System.Windows.Forms.TextBox()
        Me.C_discontinuedCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_popcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq13TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt13TextBox = New System.Windows.Forms.TextBox()
        Me.CmdPaste = New System.Windows.Forms.Button()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.SalesItemNoFilter = New System.Windows.Forms.TextBox()
        Me.SalesCmdSetFilter = New System.Windows.Forms.Button()
        Me.SalesTo_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SalesFrom_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_TotSalesAmt = New System.Windows.Forms.TextBox()
        Me.m_TotSalesQty = New System.Windows.Forms.TextBox()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BomKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.SelOptionsBindingSourceKit = New System.Windows.Forms.BindingSource(Me.components)
        Me.KitTab = New System.Windows.Forms.TabPage()
        Me.KitTabControl = New System.Windows.Forms.TabControl()
        Me.KitSubKitTab = New System.Windows.Forms.TabPage()
        Me.KitSubItemsTab = New System.Windows.Forms.TabPage()
        Me.m_KitHeader = New System.Windows.Forms.Label()
        Me.DetailC_footage2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_footageTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.CmdComt3Detail = New System.Windows.Forms.Button()
        Me.CmdComt2Detail = New System.Windows.Forms.Button()
        Me.CmdComt1Detail = New System.Windows.Forms.Button()
        Me.DetailC_subtotalTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_totpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_funitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_runitpriceTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_qtyordTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_uomTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_outsidecutCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_chopsizeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_discamtTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_invtkeyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_itemkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortkeyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_sortlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.DetailC_altidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_altqtyTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_costTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_right1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left3TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left2TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_left1TextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_classTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_typesaleComboBox = New System.Windows.Forms.ComboBox()
        Me.DetailC_descripTextBox = New System.Windows.Forms.TextBox()
        Me.DetailC_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.m_TotCost = New System.Windows.Forms.TextBox()
        Me.m_TotSale = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ItemDeleteCmd = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ItemCancelCmd = New System.Windows.Forms.Button()
        Me.ItemApplyCmd = New System.Windows.Forms.Button()
        Me.ItemAddCmd = New System.Windows.Forms.Button()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.BomKitDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemC_nonstockCheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_mcrabbetTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcheightTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_mcwidthTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_costTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_frmtypeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_colorTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_classTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_typeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_iwidthTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_dteprcchgTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altitemsTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_auxitemnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vpartnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_catalogTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_descripTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryBindingSourceKit = New System.Windows.Forms.BindingSource(Me.components)
        Me.CmdItemUnit5 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit4 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit3 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit2 = New System.Windows.Forms.CheckBox()
        Me.CmdItemUnit1 = New System.Windows.Forms.CheckBox()
        Me.CmdSetItem = New System.Windows.Forms.Button()
        Me.ItemC_altuom3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altuom2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altuom1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_uomTextBox = New System.Windows.Forms.TextBox()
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
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.m_KitCatalogRadio = New System.Windows.Forms.RadioButton()
        Me.m_KitAuxRadio = New System.Windows.Forms.RadioButton()
        Me.m_KitvpnRadio = New System.Windows.Forms.RadioButton()
        Me.m_KitDescripRadio = New System.Windows.Forms.RadioButton()
        Me.m_KitItemNoRadio = New System.Windows.Forms.RadioButton()
        Me.m_KitFilterID = New System.Windows.Forms.TextBox()
        Me.KitInvtDataGridView = New System.Windows.Forms.DataGridView()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.CmdWIPButton = New System.Windows.Forms.Button()
        Me.C_pouomComboBox = New System.Windows.Forms.ComboBox()
        Me.LookUp1BindingSourceUOMpo = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_poaltqtyTextBox = New System.Windows.Forms.TextBox()
        Me.C_spare4TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare3CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_spare2TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare1TextBox = New System.Windows.Forms.TextBox()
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.MainTab = New System.Windows.Forms.TabPage()
        Me.HistoryTab = New System.Windows.Forms.TabPage()
        Me.AdjustTab = New System.Windows.Forms.TabPage()
        Me.PopUpsTab = New System.Windows.Forms.TabPage()
        Me.AltVendorTab = New System.Windows.Forms.TabPage()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.m_ItemNoRadio = New System.Windows.Forms.RadioButton()
        Me.m_DescripRadio = New System.Windows.Forms.RadioButton()
        Me.m_VPNRadio = New System.Windows.Forms.RadioButton()
        Me.m_AuxRadio = New System.Windows.Forms.RadioButton()
        Me.m_CatalogRadio = New System.Windows.Forms.RadioButton()
        Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_dteupdatedTextbox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.C_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.C_classComboBox = New System.Windows.Forms.ComboBox()
        Me.C_prevq04TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq02TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq03TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq01TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq06TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq05TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq11TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq10TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq09TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq08TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq07TextBox = New System.Windows.Forms.TextBox()
        Me.C_prevq12TextBox = New System.Windows.Forms.TextBox()
        Me.C_costshpTextBox = New System.Windows.Forms.TextBox()
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.CmdLostSales = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_chopsize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_aloc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_RenameItemLink = New System.Windows.Forms.LinkLabel()
        Me.m_LeftLimitChr = New System.Windows.Forms.TextBox()
        Me.m_RightLimitChr = New System.Windows.Forms.TextBox()
        Me.CmdpoRecButton = New System.Windows.Forms.Button()
        Label_C_itemnoTextBox = New System.Windows.Forms.Label()
        Label_C_warehouseTextBox = New System.Windows.Forms.Label()
        Label_C_descripTextBox = New System.Windows.Forms.Label()
        Label_C_keyidTextBox = New System.Windows.Forms.Label()
        Label_m_LeftLimitChr = New System.Windows.Forms.Label()
        Label_m_RightLimitChr = New System.Windows.Forms.Label()
        Label_C_iwidthComboBox = New System.Windows.Forms.Label()
        Label_C_typeComboBox = New System.Windows.Forms.Label()
        Label_C_locationTextBox = New System.Windows.Forms.Label()
        Label_C_type2TextBox = New System.Windows.Forms.Label()
        Label_C_catalogTextBox = New System.Windows.Forms.Label()
        Label_C_vendnoTextBox = New System.Windows.Forms.Label()
        Label_C_vpartnoTextBox = New System.Windows.Forms.Label()
        Label_C_auxitemnoTextBox = New System.Windows.Forms.Label()
        Label_C_price2TextBox = New System.Windows.Forms.Label()
        Label_C_price1TextBox = New System.Windows.Forms.Label()
        Label_C_price4TextBox = New System.Windows.Forms.Label()
        Label_C_price3TextBox = New System.Windows.Forms.Label()
        Label_C_price5TextBox = New System.Windows.Forms.Label()
        Label_C_altprice1TextBox = New System.Windows.Forms.Label()
        Label_C_altprice3TextBox = New System.Windows.Forms.Label()
        Label_C_altprice2TextBox = New System.Windows.Forms.Label()
        Label_C_altprice4TextBox = New System.Windows.Forms.Label()
        Label_C_uomComboBox = New System.Windows.Forms.Label()
        Label_C_altuom1ComboBox = New System.Windows.Forms.Label()
        Label_C_altuom2ComboBox = New System.Windows.Forms.Label()
        Label_C_altuom3ComboBox = New System.Windows.Forms.Label()
        Label_C_altqty1TextBox = New System.Windows.Forms.Label()
        Label_C_altqty4TextBox = New System.Windows.Forms.Label()
        Label_C_altqty3TextBox = New System.Windows.Forms.Label()
        Label_C_altqty2TextBox = New System.Windows.Forms.Label()
        Label_m_reorderTextBox = New System.Windows.Forms.Label()
        Label_m_AvailableTextBox = New System.Windows.Forms.Label()
        Label_m_alocTextBox = New System.Windows.Forms.Label()
        Label_m_onhandTextBox = New System.Windows.Forms.Label()
        Label_m_onorderTextBox = New System.Windows.Forms.Label()
        Label_m_dtepoetaTextBox = New System.Windows.Forms.Label()
        Label_C_dteprcchgTextBox = New System.Windows.Forms.Label()
        Label_C_dtepoetaTextBox = New System.Windows.Forms.Label()
        Label_C_alocTextBox = New System.Windows.Forms.Label()
        Label_C_onorderTextBox = New System.Windows.Forms.Label()
        Label_C_reorderTextBox = New System.Windows.Forms.Label()
        Label_C_dtelstpoTextBox = New System.Windows.Forms.Label()
        Label_C_costTextBox = New System.Windows.Forms.Label()
        Label_C_eoqTextBox = New System.Windows.Forms.Label()
        Label_C_pouomComboBox = New System.Windows.Forms.Label()
        Label_C_poaltqtyTextBox = New System.Windows.Forms.Label()
        Label_C_dteupdatedTextbox = New System.Windows.Forms.Label()
        Label_C_dteaddedTextBox = New System.Windows.Forms.Label()
        Label_C_classComboBox = New System.Windows.Forms.Label()
        Label_C_costshpTextBox = New System.Windows.Forms.Label()
        Label_C_prev12TextBox = New System.Windows.Forms.Label()
        Label_C_prev11TextBox = New System.Windows.Forms.Label()
        Label_C_prev10TextBox = New System.Windows.Forms.Label()
        Label_C_prev09TextBox = New System.Windows.Forms.Label()
        Label_C_prev08TextBox = New System.Windows.Forms.Label()
        Label_C_prev07TextBox = New System.Windows.Forms.Label()
        Label_C_prev06TextBox = New System.Windows.Forms.Label()
        Label_C_prev05TextBox = New System.Windows.Forms.Label()
        Label_C_prev04TextBox = New System.Windows.Forms.Label()
        Label_C_prev03TextBox = New System.Windows.Forms.Label()
        Label_C_prev02TextBox = New System.Windows.Forms.Label()
        Label_C_prev01TextBox = New System.Windows.Forms.Label()
        Label_vp_PrevTotalTextBox = New System.Windows.Forms.Label()
        Label_C_last12TextBox = New System.Windows.Forms.Label()
        Label_C_last11TextBox = New System.Windows.Forms.Label()
        Label_C_last10TextBox = New System.Windows.Forms.Label()
        Label_C_last09TextBox = New System.Windows.Forms.Label()
        Label_C_last08TextBox = New System.Windows.Forms.Label()
        Label_C_last07TextBox = New System.Windows.Forms.Label()
        Label_C_last06TextBox = New System.Windows.Forms.Label()
        Label_C_last05TextBox = New System.Windows.Forms.Label()
        Label_C_last04TextBox = New System.Windows.Forms.Label()
        Label_C_last03TextBox = New System.Windows.Forms.Label()
        Label_C_last02TextBox = New System.Windows.Forms.Label()
        Label_C_last01TextBox = New System.Windows.Forms.Label()
        Label_vp_LastTotalTextBox = New System.Windows.Forms.Label()
        Label_vp_CurtTotalTextBox = New System.Windows.Forms.Label()
        Label_C_curt12TextBox = New System.Windows.Forms.Label()
        Label_C_curt11TextBox = New System.Windows.Forms.Label()
        Label_C_curt10TextBox = New System.Windows.Forms.Label()
        Label_C_curt08TextBox = New System.Windows.Forms.Label()
        Label_C_curt07TextBox = New System.Windows.Forms.Label()
        Label_C_curt06TextBox = New System.Windows.Forms.Label()
        Label_C_curt05TextBox = New System.Windows.Forms.Label()
        Label_C_curt04TextBox = New System.Windows.Forms.Label()
        Label_C_curt03TextBox = New System.Windows.Forms.Label()
        Label_C_curt02TextBox = New System.Windows.Forms.Label()
        Label_C_curt09TextBox = New System.Windows.Forms.Label()
        Label_C_curt01TextBox = New System.Windows.Forms.Label()
        Label_C_lastq12TextBox = New System.Windows.Forms.Label()
        Label_C_lastq11TextBox = New System.Windows.Forms.Label()
        Label_C_lastq10TextBox = New System.Windows.Forms.Label()
        Label_C_lastq09TextBox = New System.Windows.Forms.Label()
        Label_C_lastq08TextBox = New System.Windows.Forms.Label()
        Label_C_lastq07TextBox = New System.Windows.Forms.Label()
        Label_C_lastq06TextBox = New System.Windows.Forms.Label()
        Label_C_lastq05TextBox = New System.Windows.Forms.Label()
        Label_C_lastq04TextBox = New System.Windows.Forms.Label()
        Label_C_lastq03TextBox = New System.Windows.Forms.Label()
        Label_C_lastq02TextBox = New System.Windows.Forms.Label()
        Label_C_lastq01TextBox = New System.Windows.Forms.Label()
        Label_C_curtq12TextBox = New System.Windows.Forms.Label()
        Label_C_curtq11TextBox = New System.Windows.Forms.Label()
        Label_C_curtq10TextBox = New System.Windows.Forms.Label()
        Label_C_curtq08TextBox = New System.Windows.Forms.Label()
        Label_C_curtq07TextBox = New System.Windows.Forms.Label()
        Label_C_curtq06TextBox = New System.Windows.Forms.Label()
        Label_C_curtq05TextBox = New System.Windows.Forms.Label()
        Label_C_curtq04TextBox = New System.Windows.Forms.Label()
        Label_C_curtq03TextBox = New System.Windows.Forms.Label()
        Label_C_curtq02TextBox = New System.Windows.Forms.Label()
        Label_C_curtq09TextBox = New System.Windows.Forms.Label()
        Label_C_curtq01TextBox = New System.Windows.Forms.Label()
        Label_vp_LastQTotalTextBox = New System.Windows.Forms.Label()
        Label_vp_CurtQTotalTextBox = New System.Windows.Forms.Label()
        Label_m_MtlyAverageTextBox = New System.Windows.Forms.Label()
        Label_C_curtq13TextBox = New System.Windows.Forms.Label()
        Label_C_curt13TextBox = New System.Windows.Forms.Label()
        Label_C_prevq04TextBox = New System.Windows.Forms.Label()
        Label_C_prevq02TextBox = New System.Windows.Forms.Label()
        Label_C_prevq03TextBox = New System.Windows.Forms.Label()
        Label_C_prevq01TextBox = New System.Windows.Forms.Label()
        Label_C_prevq06TextBox = New System.Windows.Forms.Label()
        Label_C_prevq05TextBox = New System.Windows.Forms.Label()
        Label_C_prevq11TextBox = New System.Windows.Forms.Label()
        Label_C_prevq10TextBox = New System.Windows.Forms.Label()
        Label_C_prevq09TextBox = New System.Windows.Forms.Label()
        Label_C_prevq08TextBox = New System.Windows.Forms.Label()
        Label_C_prevq07TextBox = New System.Windows.Forms.Label()
        Label_C_prevq12TextBox = New System.Windows.Forms.Label()
        Label_C_onhandTextBox = New System.Windows.Forms.Label()
        Label_m_AdjustNoteTextBox = New System.Windows.Forms.Label()
        Label_m_AvailableTextBox2 = New System.Windows.Forms.Label()
        Label_C_AdjustvaronhandTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustnewonhandTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustoldonhandTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustpostdteTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustwarehouseTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustitemnoTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustkeyidTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustuseridTextBox = New System.Windows.Forms.Label()
        Label_C_AdjustnoteTextBox = New System.Windows.Forms.Label()
        Label_m_AdjustOldOnHandTextBox = New System.Windows.Forms.Label()
        Label_C_altitemsTextBox = New System.Windows.Forms.Label()
        Label_C_wasteTextBox = New System.Windows.Forms.Label()
        Label_C_colorComboBox = New System.Windows.Forms.Label()
        Label_C_webtypeComboBox = New System.Windows.Forms.Label()
        Label_C_webimageTextBox = New System.Windows.Forms.Label()
        Label_C_lstsyncTextBox = New System.Windows.Forms.Label()
        Label_C_avgboxTextBox = New System.Windows.Forms.Label()
        Label_C_qty5TextBox = New System.Windows.Forms.Label()
        Label_C_qty4TextBox = New System.Windows.Forms.Label()
        Label_C_qty3TextBox = New System.Windows.Forms.Label()
        Label_C_qty2TextBox = New System.Windows.Forms.Label()
        Label_C_qty1TextBox = New System.Windows.Forms.Label()
        Label_C_disc5TextBox = New System.Windows.Forms.Label()
        Label_C_disc4TextBox = New System.Windows.Forms.Label()
        Label_C_disc3TextBox = New System.Windows.Forms.Label()
        Label_C_disc2TextBox = New System.Windows.Forms.Label()
        Label_C_disc1TextBox = New System.Windows.Forms.Label()
        Label_C_frmtypeComboBox = New System.Windows.Forms.Label()
        Label_C_mcrabbetTextBox = New System.Windows.Forms.Label()
        Label_C_mcheightTextBox = New System.Windows.Forms.Label()
        Label_C_mcwidthTextBox = New System.Windows.Forms.Label()
        Label_C_misc05TextBox = New System.Windows.Forms.Label()
        Label_C_misc04TextBox = New System.Windows.Forms.Label()
        Label_C_misc03TextBox = New System.Windows.Forms.Label()
        Label_C_misc02TextBox = New System.Windows.Forms.Label()
        Label_C_misc01TextBox = New System.Windows.Forms.Label()
        Label_C_ml3TextBox = New System.Windows.Forms.Label()
        Label_C_ml2TextBox = New System.Windows.Forms.Label()
        Label_C_ml1TextBox = New System.Windows.Forms.Label()
        Label_C_popcodeTextBox = New System.Windows.Forms.Label()
        Label_C_spare4TextBox = New System.Windows.Forms.Label()
        Label_C_spare2TextBox = New System.Windows.Forms.Label()
        Label_C_spare1TextBox = New System.Windows.Forms.Label()
        Label_C_altvnd2TextBox = New System.Windows.Forms.Label()
        Label_C_altvnd1TextBox = New System.Windows.Forms.Label()
        Label_C_altvnd3TextBox = New System.Windows.Forms.Label()
        Label_C_altvpn2TextBox = New System.Windows.Forms.Label()
        Label_C_altvpn3TextBox = New System.Windows.Forms.Label()
        Label_C_altvpn1TextBox = New System.Windows.Forms.Label()
        Label_C_notesTextBox = New System.Windows.Forms.Label()
        Label_C_altcost3TextBox = New System.Windows.Forms.Label()
        Label_C_altcost2TextBox = New System.Windows.Forms.Label()
        Label_C_altcost1TextBox = New System.Windows.Forms.Label()
        Label_m_DefaultCost = New System.Windows.Forms.Label()
        Label_m_DefaultVPN = New System.Windows.Forms.Label()
        Label_m_DefultVendno = New System.Windows.Forms.Label()
        Label_SalesItemNoFilter = New System.Windows.Forms.Label()
        Label_SalesTo_DateTimePicker = New System.Windows.Forms.Label()
        Label_SalesFrom_DateTimePicker = New System.Windows.Forms.Label()
        Label_m_TotSalesAmt = New System.Windows.Forms.Label()
        Label_m_TotSalesQty = New System.Windows.Forms.Label()
        Label_DetailC_footage2TextBox = New System.Windows.Forms.Label()
        Label_DetailC_footageTextBox = New System.Windows.Forms.Label()
        Label_DetailC_comt3TextBox = New System.Windows.Forms.Label()
        Label_DetailC_comt2TextBox = New System.Windows.Forms.Label()
        Label_DetailC_comt1TextBox = New System.Windows.Forms.Label()
        Label_DetailC_subtotalTextBox = New System.Windows.Forms.Label()
        Label_DetailC_totpriceTextBox = New System.Windows.Forms.Label()
        Label_DetailC_discTextBox = New System.Windows.Forms.Label()
        Label_DetailC_funitpriceTextBox = New System.Windows.Forms.Label()
        Label_DetailC_runitpriceTextBox = New System.Windows.Forms.Label()
        Label_DetailC_qtyordTextBox = New System.Windows.Forms.Label()
        Label_DetailC_uomTextBox = New System.Windows.Forms.Label()
        Label_DetailC_keyidTextBox = New System.Windows.Forms.Label()
        Label_DetailC_chopsizeTextBox = New System.Windows.Forms.Label()
        Label_DetailC_discamtTextBox = New System.Windows.Forms.Label()
        Label_DetailC_invtkeyidTextBox = New System.Windows.Forms.Label()
        Label_DetailC_itemkeyTextBox = New System.Windows.Forms.Label()
        Label_DetailC_sortkeyTextBox = New System.Windows.Forms.Label()
        Label_DetailC_altidTextBox = New System.Windows.Forms.Label()
        Label_DetailC_altqtyTextBox = New System.Windows.Forms.Label()
        Label_DetailC_right3TextBox = New System.Windows.Forms.Label()
        Label_DetailC_costTextBox = New System.Windows.Forms.Label()
        Label_DetailC_typeTextBox = New System.Windows.Forms.Label()
        Label_DetailC_right2TextBox = New System.Windows.Forms.Label()
        Label_DetailC_right1TextBox = New System.Windows.Forms.Label()
        Label_DetailC_left3TextBox = New System.Windows.Forms.Label()
        Label_DetailC_left2TextBox = New System.Windows.Forms.Label()
        Label_DetailC_left1TextBox = New System.Windows.Forms.Label()
        Label_DetailC_classTextBox = New System.Windows.Forms.Label()
        Label_DetailC_typesaleComboBox = New System.Windows.Forms.Label()
        Label_DetailC_descripTextBox = New System.Windows.Forms.Label()
        Label_DetailC_itemnoTextBox = New System.Windows.Forms.Label()
        Label_m_TotCost = New System.Windows.Forms.Label()
        Label_m_TotSale = New System.Windows.Forms.Label()
        Label_ItemC_mcrabbetTextBox = New System.Windows.Forms.Label()
        Label_ItemC_mcheightTextBox = New System.Windows.Forms.Label()
        Label_ItemC_mcwidthTextBox = New System.Windows.Forms.Label()
        Label_ItemC_costTextBox = New System.Windows.Forms.Label()
        Label_ItemC_frmtypeTextBox = New System.Windows.Forms.Label()
        Label_ItemC_colorTextBox = New System.Windows.Forms.Label()
        Label_ItemC_classTextBox = New System.Windows.Forms.Label()
        Label_ItemC_typeTextBox = New System.Windows.Forms.Label()
        Label_ItemC_iwidthTextBox = New System.Windows.Forms.Label()
        Label_ItemC_dteprcchgTextBox = New System.Windows.Forms.Label()
        Label_ItemC_altitemsTextBox = New System.Windows.Forms.Label()
        Label_ItemC_auxitemnoTextBox = New System.Windows.Forms.Label()
        Label_ItemC_keyidTextBox = New System.Windows.Forms.Label()
        Label_ItemC_vpartnoTextBox = New System.Windows.Forms.Label()
        Label_ItemC_catalogTextBox = New System.Windows.Forms.Label()
        Label_ItemC_vendnoTextBox = New System.Windows.Forms.Label()
        Label_ItemC_descripTextBox = New System.Windows.Forms.Label()
        Label_ItemC_itemnoTextBox = New System.Windows.Forms.Label()
        Label_ItemC_altuom3TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altuom2TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altuom1TextBox = New System.Windows.Forms.Label()
        Label_ItemC_uomTextBox = New System.Windows.Forms.Label()
        Label_ItemC_altqty2TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altqty1TextBox = New System.Windows.Forms.Label()
        Label_ItemC_price5TextBox = New System.Windows.Forms.Label()
        Label_ItemC_price3TextBox = New System.Windows.Forms.Label()
        Label_ItemC_price2TextBox = New System.Windows.Forms.Label()
        Label_ItemC_price1TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altqty4TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altqty3TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altprice4TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altprice3TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altprice2TextBox = New System.Windows.Forms.Label()
        Label_ItemC_altprice1TextBox = New System.Windows.Forms.Label()
        Label_ItemC_price4TextBox = New System.Windows.Forms.Label()
        Label_m_KitFilterID = New System.Windows.Forms.Label()
        Panel_DetailSalesTab = New System.Windows.Forms.Panel()
        Panel_KitTab = New System.Windows.Forms.Panel()
        Panel_KitSubKitTab = New System.Windows.Forms.Panel()
        Panel_KitSubItemsTab = New System.Windows.Forms.Panel()
        Panel_MainTab = New System.Windows.Forms.Panel()
        Panel_HistoryTab = New System.Windows.Forms.Panel()
        Panel_AdjustTab = New System.Windows.Forms.Panel()
        Panel_PopUpsTab = New System.Windows.Forms.Panel()
        Panel_AltVendorTab = New System.Windows.Forms.Panel()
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
        CType(Me.AdjustDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSourceKit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSourceKit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KitInvtDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSourceUOMpo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailSalesTab.SuspendLayout()
        Me.KitTab.SuspendLayout()
        Me.KitTabControl.SuspendLayout()
        Me.KitSubKitTab.SuspendLayout()
        Me.KitSubItemsTab.SuspendLayout()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.MainTab.SuspendLayout()
        Me.HistoryTab.SuspendLayout()
        Me.AdjustTab.SuspendLayout()
        Me.PopUpsTab.SuspendLayout()
        Me.AltVendorTab.SuspendLayout()
        Me.SuspendLayout()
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
        'LookUp1BindingSourceUOMpo
        '
        Me.LookUp1BindingSourceUOMpo.DataMember = "LookUp1"
        Me.LookUp1BindingSourceUOMpo.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSourceUOMpo.Filter = "c_active = True and c_typeid = '04' and c_level = '2'"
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
        'LoadDataThread1
        '
        '
        'C_iwidthComboBox
        '
        Me.C_iwidthComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_iwidthComboBox.DataSource = Me.SelOptionsBindingSourceWidth
        Me.C_iwidthComboBox.DisplayMember = "c_selname"
        Me.C_iwidthComboBox.ValueMember = "c_selname"
        Me.C_iwidthComboBox.FormattingEnabled = True
        Me.C_iwidthComboBox.Location = New System.Drawing.Point(100, 8)
        Me.C_iwidthComboBox.Name = "C_iwidthComboBox"
        Me.C_iwidthComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_iwidthComboBox.TabIndex = 1
        '
        'C_typeComboBox
        '
        Me.C_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_typeComboBox.DataSource = Me.SelOptionsBindingSourceType
        Me.C_typeComboBox.DisplayMember = "c_selname"
        Me.C_typeComboBox.ValueMember = "c_selname"
        Me.C_typeComboBox.FormattingEnabled = True
        Me.C_typeComboBox.Location = New System.Drawing.Point(350, 8)
        Me.C_typeComboBox.Name = "C_typeComboBox"
        Me.C_typeComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_typeComboBox.TabIndex = 2
        '
        'C_locationTextBox
        '
        Me.C_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_locationTextBox.MaxLength = 50
        Me.C_locationTextBox.Location = New System.Drawing.Point(600, 8)
        Me.C_locationTextBox.Name = "C_locationTextBox"
        Me.C_locationTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_locationTextBox.TabIndex = 3
        '
        'C_taxableCheckBox
        '
        Me.C_taxableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_taxable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_taxableCheckBox.AutoSize = True
        Me.C_taxableCheckBox.Location = New System.Drawing.Point(5, 36)
        Me.C_taxableCheckBox.Name = "C_taxableCheckBox"
        Me.C_taxableCheckBox.TabIndex = 4
        Me.C_taxableCheckBox.Text = "Taxable"
        '
        'C_nonstockCheckBox
        '
        Me.C_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_nonstock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_nonstockCheckBox.AutoSize = True
        Me.C_nonstockCheckBox.Location = New System.Drawing.Point(255, 36)
        Me.C_nonstockCheckBox.Name = "C_nonstockCheckBox"
        Me.C_nonstockCheckBox.TabIndex = 5
        Me.C_nonstockCheckBox.Text = "Nonstock"
        '
        'C_type2TextBox
        '
        Me.C_type2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_type2TextBox.MaxLength = 50
        Me.C_type2TextBox.Location = New System.Drawing.Point(600, 34)
        Me.C_type2TextBox.Name = "C_type2TextBox"
        Me.C_type2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_type2TextBox.TabIndex = 6
        '
        'C_catalogTextBox
        '
        Me.C_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_catalogTextBox.MaxLength = 50
        Me.C_catalogTextBox.Location = New System.Drawing.Point(100, 60)
        Me.C_catalogTextBox.Name = "C_catalogTextBox"
        Me.C_catalogTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_catalogTextBox.TabIndex = 7
        '
        'C_vendnoTextBox
        '
        Me.C_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_vendnoTextBox.MaxLength = 6
        Me.C_vendnoTextBox.Location = New System.Drawing.Point(350, 60)
        Me.C_vendnoTextBox.Name = "C_vendnoTextBox"
        Me.C_vendnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_vendnoTextBox.TabIndex = 8
        '
        'C_vpartnoTextBox
        '
        Me.C_vpartnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vpartno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_vpartnoTextBox.MaxLength = 50
        Me.C_vpartnoTextBox.Location = New System.Drawing.Point(600, 60)
        Me.C_vpartnoTextBox.Name = "C_vpartnoTextBox"
        Me.C_vpartnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_vpartnoTextBox.TabIndex = 9
        '
        'C_auxitemnoTextBox
        '
        Me.C_auxitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_auxitemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_auxitemnoTextBox.MaxLength = 50
        Me.C_auxitemnoTextBox.Location = New System.Drawing.Point(100, 86)
        Me.C_auxitemnoTextBox.Name = "C_auxitemnoTextBox"
        Me.C_auxitemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_auxitemnoTextBox.TabIndex = 10
        '
        'C_price2TextBox
        '
        Me.C_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price2TextBox.Location = New System.Drawing.Point(350, 86)
        Me.C_price2TextBox.Name = "C_price2TextBox"
        Me.C_price2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price2TextBox.TabIndex = 11
        '
        'C_price1TextBox
        '
        Me.C_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price1TextBox.Location = New System.Drawing.Point(600, 86)
        Me.C_price1TextBox.Name = "C_price1TextBox"
        Me.C_price1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price1TextBox.TabIndex = 12
        '
        'C_price4TextBox
        '
        Me.C_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price4TextBox.Location = New System.Drawing.Point(100, 112)
        Me.C_price4TextBox.Name = "C_price4TextBox"
        Me.C_price4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price4TextBox.TabIndex = 13
        '
        'C_price3TextBox
        '
        Me.C_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price3TextBox.Location = New System.Drawing.Point(350, 112)
        Me.C_price3TextBox.Name = "C_price3TextBox"
        Me.C_price3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price3TextBox.TabIndex = 14
        '
        'C_price5TextBox
        '
        Me.C_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_price5TextBox.Location = New System.Drawing.Point(600, 112)
        Me.C_price5TextBox.Name = "C_price5TextBox"
        Me.C_price5TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_price5TextBox.TabIndex = 15
        '
        'C_altprice1TextBox
        '
        Me.C_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice1TextBox.Location = New System.Drawing.Point(100, 138)
        Me.C_altprice1TextBox.Name = "C_altprice1TextBox"
        Me.C_altprice1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice1TextBox.TabIndex = 16
        '
        'C_altprice3TextBox
        '
        Me.C_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice3TextBox.Location = New System.Drawing.Point(350, 138)
        Me.C_altprice3TextBox.Name = "C_altprice3TextBox"
        Me.C_altprice3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice3TextBox.TabIndex = 17
        '
        'C_altprice2TextBox
        '
        Me.C_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice2TextBox.Location = New System.Drawing.Point(600, 138)
        Me.C_altprice2TextBox.Name = "C_altprice2TextBox"
        Me.C_altprice2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice2TextBox.TabIndex = 18
        '
        'C_altprice4TextBox
        '
        Me.C_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altprice4TextBox.Location = New System.Drawing.Point(100, 164)
        Me.C_altprice4TextBox.Name = "C_altprice4TextBox"
        Me.C_altprice4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altprice4TextBox.TabIndex = 19
        '
        'C_uomComboBox
        '
        Me.C_uomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_uomComboBox.DataSource = Me.LookUp1BindingSourceUOM
        Me.C_uomComboBox.DisplayMember = "c_selname"
        Me.C_uomComboBox.ValueMember = "c_selname"
        Me.C_uomComboBox.FormattingEnabled = True
        Me.C_uomComboBox.Location = New System.Drawing.Point(350, 164)
        Me.C_uomComboBox.Name = "C_uomComboBox"
        Me.C_uomComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_uomComboBox.TabIndex = 20
        '
        'C_altuom1ComboBox
        '
        Me.C_altuom1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altuom1ComboBox.DataSource = Me.LookUp1BindingSourceUOM1
        Me.C_altuom1ComboBox.DisplayMember = "c_selname"
        Me.C_altuom1ComboBox.ValueMember = "c_selname"
        Me.C_altuom1ComboBox.FormattingEnabled = True
        Me.C_altuom1ComboBox.Location = New System.Drawing.Point(600, 164)
        Me.C_altuom1ComboBox.Name = "C_altuom1ComboBox"
        Me.C_altuom1ComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altuom1ComboBox.TabIndex = 21
        '
        'C_altuom2ComboBox
        '
        Me.C_altuom2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altuom2ComboBox.DataSource = Me.LookUp1BindingSourceUOM2
        Me.C_altuom2ComboBox.DisplayMember = "c_selname"
        Me.C_altuom2ComboBox.ValueMember = "c_selname"
        Me.C_altuom2ComboBox.FormattingEnabled = True
        Me.C_altuom2ComboBox.Location = New System.Drawing.Point(100, 190)
        Me.C_altuom2ComboBox.Name = "C_altuom2ComboBox"
        Me.C_altuom2ComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altuom2ComboBox.TabIndex = 22
        '
        'C_altuom3ComboBox
        '
        Me.C_altuom3ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altuom3ComboBox.DataSource = Me.LookUp1BindingSourceUOM3
        Me.C_altuom3ComboBox.DisplayMember = "c_selname"
        Me.C_altuom3ComboBox.ValueMember = "c_selname"
        Me.C_altuom3ComboBox.FormattingEnabled = True
        Me.C_altuom3ComboBox.Location = New System.Drawing.Point(350, 190)
        Me.C_altuom3ComboBox.Name = "C_altuom3ComboBox"
        Me.C_altuom3ComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altuom3ComboBox.TabIndex = 23
        '
        'C_altqty1TextBox
        '
        Me.C_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty1TextBox.Location = New System.Drawing.Point(600, 190)
        Me.C_altqty1TextBox.Name = "C_altqty1TextBox"
        Me.C_altqty1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty1TextBox.TabIndex = 24
        '
        'C_altqty4TextBox
        '
        Me.C_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty4TextBox.Location = New System.Drawing.Point(100, 216)
        Me.C_altqty4TextBox.Name = "C_altqty4TextBox"
        Me.C_altqty4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty4TextBox.TabIndex = 25
        '
        'C_altqty3TextBox
        '
        Me.C_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty3TextBox.Location = New System.Drawing.Point(350, 216)
        Me.C_altqty3TextBox.Name = "C_altqty3TextBox"
        Me.C_altqty3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty3TextBox.TabIndex = 26
        '
        'C_altqty2TextBox
        '
        Me.C_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altqty2TextBox.Location = New System.Drawing.Point(600, 216)
        Me.C_altqty2TextBox.Name = "C_altqty2TextBox"
        Me.C_altqty2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altqty2TextBox.TabIndex = 27
        '
        'C_altdisc2CheckBox
        '
        Me.C_altdisc2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc2CheckBox.AutoSize = True
        Me.C_altdisc2CheckBox.Location = New System.Drawing.Point(5, 244)
        Me.C_altdisc2CheckBox.Name = "C_altdisc2CheckBox"
        Me.C_altdisc2CheckBox.TabIndex = 28
        Me.C_altdisc2CheckBox.Text = "Altdisc2"
        '
        'C_altdisc1CheckBox
        '
        Me.C_altdisc1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc1CheckBox.AutoSize = True
        Me.C_altdisc1CheckBox.Location = New System.Drawing.Point(255, 244)
        Me.C_altdisc1CheckBox.Name = "C_altdisc1CheckBox"
        Me.C_altdisc1CheckBox.TabIndex = 29
        Me.C_altdisc1CheckBox.Text = "Altdisc1"
        '
        'C_altdisc4CheckBox
        '
        Me.C_altdisc4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc4CheckBox.AutoSize = True
        Me.C_altdisc4CheckBox.Location = New System.Drawing.Point(505, 244)
        Me.C_altdisc4CheckBox.Name = "C_altdisc4CheckBox"
        Me.C_altdisc4CheckBox.TabIndex = 30
        Me.C_altdisc4CheckBox.Text = "Altdisc4"
        '
        'C_altdisc3CheckBox
        '
        Me.C_altdisc3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_altdisc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altdisc3CheckBox.AutoSize = True
        Me.C_altdisc3CheckBox.Location = New System.Drawing.Point(5, 270)
        Me.C_altdisc3CheckBox.Name = "C_altdisc3CheckBox"
        Me.C_altdisc3CheckBox.TabIndex = 31
        Me.C_altdisc3CheckBox.Text = "Altdisc3"
        '
        'm_reorderTextBox
        '
        Me.m_reorderTextBox.Location = New System.Drawing.Point(350, 268)
        Me.m_reorderTextBox.Name = "m_reorderTextBox"
        Me.m_reorderTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_reorderTextBox.TabIndex = 32
        '
        'm_AvailableTextBox
        '
        Me.m_AvailableTextBox.Location = New System.Drawing.Point(600, 268)
        Me.m_AvailableTextBox.Name = "m_AvailableTextBox"
        Me.m_AvailableTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_AvailableTextBox.TabIndex = 33
        '
        'm_alocTextBox
        '
        Me.m_alocTextBox.Location = New System.Drawing.Point(100, 294)
        Me.m_alocTextBox.Name = "m_alocTextBox"
        Me.m_alocTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_alocTextBox.TabIndex = 34
        '
        'm_onhandTextBox
        '
        Me.m_onhandTextBox.Location = New System.Drawing.Point(350, 294)
        Me.m_onhandTextBox.Name = "m_onhandTextBox"
        Me.m_onhandTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_onhandTextBox.TabIndex = 35
        '
        'm_onorderTextBox
        '
        Me.m_onorderTextBox.Location = New System.Drawing.Point(600, 294)
        Me.m_onorderTextBox.Name = "m_onorderTextBox"
        Me.m_onorderTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_onorderTextBox.TabIndex = 36
        '
        'm_pointlockCheckBox
        '
        Me.m_pointlockCheckBox.AutoSize = True
        Me.m_pointlockCheckBox.Location = New System.Drawing.Point(5, 322)
        Me.m_pointlockCheckBox.Name = "m_pointlockCheckBox"
        Me.m_pointlockCheckBox.TabIndex = 37
        Me.m_pointlockCheckBox.Text = "Pointlock"
        '
        'm_dtepoetaTextBox
        '
        Me.m_dtepoetaTextBox.Location = New System.Drawing.Point(350, 320)
        Me.m_dtepoetaTextBox.Name = "m_dtepoetaTextBox"
        Me.m_dtepoetaTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_dtepoetaTextBox.TabIndex = 38
        '
        'C_activeCheckBox
        '
        Me.C_activeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_active", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_activeCheckBox.AutoSize = True
        Me.C_activeCheckBox.Location = New System.Drawing.Point(505, 322)
        Me.C_activeCheckBox.Name = "C_activeCheckBox"
        Me.C_activeCheckBox.TabIndex = 39
        Me.C_activeCheckBox.Text = "Active"
        '
        'C_dteprcchgTextBox
        '
        Me.C_dteprcchgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteprcchg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteprcchgTextBox.Location = New System.Drawing.Point(100, 346)
        Me.C_dteprcchgTextBox.Name = "C_dteprcchgTextBox"
        Me.C_dteprcchgTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_dteprcchgTextBox.TabIndex = 40
        '
        'C_altitemsTextBox
        '
        Me.C_altitemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altitems", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altitemsTextBox.MaxLength = 250
        Me.C_altitemsTextBox.Location = New System.Drawing.Point(100, 8)
        Me.C_altitemsTextBox.Name = "C_altitemsTextBox"
        Me.C_altitemsTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altitemsTextBox.TabIndex = 41
        '
        'C_wasteTextBox
        '
        Me.C_wasteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_waste", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_wasteTextBox.Location = New System.Drawing.Point(350, 8)
        Me.C_wasteTextBox.Name = "C_wasteTextBox"
        Me.C_wasteTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_wasteTextBox.TabIndex = 42
        '
        'C_colorComboBox
        '
        Me.C_colorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_colorComboBox.DataSource = Me.LookUp1BindingSourceColor
        Me.C_colorComboBox.DisplayMember = "c_selname"
        Me.C_colorComboBox.ValueMember = "c_selname"
        Me.C_colorComboBox.FormattingEnabled = True
        Me.C_colorComboBox.Location = New System.Drawing.Point(600, 8)
        Me.C_colorComboBox.Name = "C_colorComboBox"
        Me.C_colorComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_colorComboBox.TabIndex = 43
        '
        'C_websiteCheckBox
        '
        Me.C_websiteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_website", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_websiteCheckBox.AutoSize = True
        Me.C_websiteCheckBox.Location = New System.Drawing.Point(5, 36)
        Me.C_websiteCheckBox.Name = "C_websiteCheckBox"
        Me.C_websiteCheckBox.TabIndex = 44
        Me.C_websiteCheckBox.Text = "Website"
        '
        'C_webtypeComboBox
        '
        Me.C_webtypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_webtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_webtypeComboBox.DataSource = Me.LookUp1BindingSourceWebType
        Me.C_webtypeComboBox.DisplayMember = "c_selname"
        Me.C_webtypeComboBox.ValueMember = "c_selname"
        Me.C_webtypeComboBox.FormattingEnabled = True
        Me.C_webtypeComboBox.Location = New System.Drawing.Point(350, 34)
        Me.C_webtypeComboBox.Name = "C_webtypeComboBox"
        Me.C_webtypeComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_webtypeComboBox.TabIndex = 45
        '
        'C_webimageTextBox
        '
        Me.C_webimageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_webimage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_webimageTextBox.MaxLength = 50
        Me.C_webimageTextBox.Location = New System.Drawing.Point(600, 34)
        Me.C_webimageTextBox.Name = "C_webimageTextBox"
        Me.C_webimageTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_webimageTextBox.TabIndex = 46
        '
        'C_lstsyncTextBox
        '
        Me.C_lstsyncTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lstsync", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_lstsyncTextBox.Location = New System.Drawing.Point(100, 60)
        Me.C_lstsyncTextBox.Name = "C_lstsyncTextBox"
        Me.C_lstsyncTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lstsyncTextBox.TabIndex = 47
        '
        'C_avgboxTextBox
        '
        Me.C_avgboxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_avgbox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_avgboxTextBox.Location = New System.Drawing.Point(350, 60)
        Me.C_avgboxTextBox.Name = "C_avgboxTextBox"
        Me.C_avgboxTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_avgboxTextBox.TabIndex = 48
        '
        'C_prev12TextBox
        '
        Me.C_prev12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev12TextBox.Location = New System.Drawing.Point(100, 8)
        Me.C_prev12TextBox.Name = "C_prev12TextBox"
        Me.C_prev12TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev12TextBox.TabIndex = 49
        '
        'C_prev11TextBox
        '
        Me.C_prev11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev11TextBox.Location = New System.Drawing.Point(350, 8)
        Me.C_prev11TextBox.Name = "C_prev11TextBox"
        Me.C_prev11TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev11TextBox.TabIndex = 50
        '
        'C_prev10TextBox
        '
        Me.C_prev10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev10TextBox.Location = New System.Drawing.Point(600, 8)
        Me.C_prev10TextBox.Name = "C_prev10TextBox"
        Me.C_prev10TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev10TextBox.TabIndex = 51
        '
        'C_prev09TextBox
        '
        Me.C_prev09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev09TextBox.Location = New System.Drawing.Point(100, 34)
        Me.C_prev09TextBox.Name = "C_prev09TextBox"
        Me.C_prev09TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev09TextBox.TabIndex = 52
        '
        'C_prev08TextBox
        '
        Me.C_prev08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev08TextBox.Location = New System.Drawing.Point(350, 34)
        Me.C_prev08TextBox.Name = "C_prev08TextBox"
        Me.C_prev08TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev08TextBox.TabIndex = 53
        '
        'C_prev07TextBox
        '
        Me.C_prev07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev07TextBox.Location = New System.Drawing.Point(600, 34)
        Me.C_prev07TextBox.Name = "C_prev07TextBox"
        Me.C_prev07TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev07TextBox.TabIndex = 54
        '
        'C_prev06TextBox
        '
        Me.C_prev06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev06TextBox.Location = New System.Drawing.Point(100, 60)
        Me.C_prev06TextBox.Name = "C_prev06TextBox"
        Me.C_prev06TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev06TextBox.TabIndex = 55
        '
        'C_prev05TextBox
        '
        Me.C_prev05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev05TextBox.Location = New System.Drawing.Point(350, 60)
        Me.C_prev05TextBox.Name = "C_prev05TextBox"
        Me.C_prev05TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev05TextBox.TabIndex = 56
        '
        'C_prev04TextBox
        '
        Me.C_prev04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev04TextBox.Location = New System.Drawing.Point(600, 60)
        Me.C_prev04TextBox.Name = "C_prev04TextBox"
        Me.C_prev04TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev04TextBox.TabIndex = 57
        '
        'C_prev03TextBox
        '
        Me.C_prev03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev03TextBox.Location = New System.Drawing.Point(100, 86)
        Me.C_prev03TextBox.Name = "C_prev03TextBox"
        Me.C_prev03TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev03TextBox.TabIndex = 58
        '
        'C_prev02TextBox
        '
        Me.C_prev02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev02TextBox.Location = New System.Drawing.Point(350, 86)
        Me.C_prev02TextBox.Name = "C_prev02TextBox"
        Me.C_prev02TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev02TextBox.TabIndex = 59
        '
        'C_prev01TextBox
        '
        Me.C_prev01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prev01TextBox.Location = New System.Drawing.Point(600, 86)
        Me.C_prev01TextBox.Name = "C_prev01TextBox"
        Me.C_prev01TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prev01TextBox.TabIndex = 60
        '
        'vp_PrevTotalTextBox
        '
        Me.vp_PrevTotalTextBox.Location = New System.Drawing.Point(100, 112)
        Me.vp_PrevTotalTextBox.Name = "vp_PrevTotalTextBox"
        Me.vp_PrevTotalTextBox.Size = New System.Drawing.Size(120, 20)
        Me.vp_PrevTotalTextBox.TabIndex = 61
        '
        'C_last12TextBox
        '
        Me.C_last12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last12TextBox.Location = New System.Drawing.Point(350, 112)
        Me.C_last12TextBox.Name = "C_last12TextBox"
        Me.C_last12TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last12TextBox.TabIndex = 62
        '
        'C_last11TextBox
        '
        Me.C_last11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last11TextBox.Location = New System.Drawing.Point(600, 112)
        Me.C_last11TextBox.Name = "C_last11TextBox"
        Me.C_last11TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last11TextBox.TabIndex = 63
        '
        'C_last10TextBox
        '
        Me.C_last10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last10TextBox.Location = New System.Drawing.Point(100, 138)
        Me.C_last10TextBox.Name = "C_last10TextBox"
        Me.C_last10TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last10TextBox.TabIndex = 64
        '
        'C_last09TextBox
        '
        Me.C_last09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last09TextBox.Location = New System.Drawing.Point(350, 138)
        Me.C_last09TextBox.Name = "C_last09TextBox"
        Me.C_last09TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last09TextBox.TabIndex = 65
        '
        'C_last08TextBox
        '
        Me.C_last08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last08TextBox.Location = New System.Drawing.Point(600, 138)
        Me.C_last08TextBox.Name = "C_last08TextBox"
        Me.C_last08TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last08TextBox.TabIndex = 66
        '
        'C_last07TextBox
        '
        Me.C_last07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last07TextBox.Location = New System.Drawing.Point(100, 164)
        Me.C_last07TextBox.Name = "C_last07TextBox"
        Me.C_last07TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last07TextBox.TabIndex = 67
        '
        'C_last06TextBox
        '
        Me.C_last06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last06TextBox.Location = New System.Drawing.Point(350, 164)
        Me.C_last06TextBox.Name = "C_last06TextBox"
        Me.C_last06TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last06TextBox.TabIndex = 68
        '
        'C_last05TextBox
        '
        Me.C_last05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last05TextBox.Location = New System.Drawing.Point(600, 164)
        Me.C_last05TextBox.Name = "C_last05TextBox"
        Me.C_last05TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last05TextBox.TabIndex = 69
        '
        'C_last04TextBox
        '
        Me.C_last04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last04TextBox.Location = New System.Drawing.Point(100, 190)
        Me.C_last04TextBox.Name = "C_last04TextBox"
        Me.C_last04TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last04TextBox.TabIndex = 70
        '
        'C_last03TextBox
        '
        Me.C_last03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last03TextBox.Location = New System.Drawing.Point(350, 190)
        Me.C_last03TextBox.Name = "C_last03TextBox"
        Me.C_last03TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last03TextBox.TabIndex = 71
        '
        'C_last02TextBox
        '
        Me.C_last02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last02TextBox.Location = New System.Drawing.Point(600, 190)
        Me.C_last02TextBox.Name = "C_last02TextBox"
        Me.C_last02TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last02TextBox.TabIndex = 72
        '
        'C_last01TextBox
        '
        Me.C_last01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_last01TextBox.Location = New System.Drawing.Point(100, 216)
        Me.C_last01TextBox.Name = "C_last01TextBox"
        Me.C_last01TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_last01TextBox.TabIndex = 73
        '
        'vp_LastTotalTextBox
        '
        Me.vp_LastTotalTextBox.Location = New System.Drawing.Point(350, 216)
        Me.vp_LastTotalTextBox.Name = "vp_LastTotalTextBox"
        Me.vp_LastTotalTextBox.Size = New System.Drawing.Size(120, 20)
        Me.vp_LastTotalTextBox.TabIndex = 74
        '
        'vp_CurtTotalTextBox
        '
        Me.vp_CurtTotalTextBox.Location = New System.Drawing.Point(600, 216)
        Me.vp_CurtTotalTextBox.Name = "vp_CurtTotalTextBox"
        Me.vp_CurtTotalTextBox.Size = New System.Drawing.Size(120, 20)
        Me.vp_CurtTotalTextBox.TabIndex = 75
        '
        'C_curt12TextBox
        '
        Me.C_curt12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt12TextBox.Location = New System.Drawing.Point(100, 242)
        Me.C_curt12TextBox.Name = "C_curt12TextBox"
        Me.C_curt12TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt12TextBox.TabIndex = 76
        '
        'C_curt11TextBox
        '
        Me.C_curt11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt11TextBox.Location = New System.Drawing.Point(350, 242)
        Me.C_curt11TextBox.Name = "C_curt11TextBox"
        Me.C_curt11TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt11TextBox.TabIndex = 77
        '
        'C_curt10TextBox
        '
        Me.C_curt10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt10TextBox.Location = New System.Drawing.Point(600, 242)
        Me.C_curt10TextBox.Name = "C_curt10TextBox"
        Me.C_curt10TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt10TextBox.TabIndex = 78
        '
        'C_curt08TextBox
        '
        Me.C_curt08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt08TextBox.Location = New System.Drawing.Point(100, 268)
        Me.C_curt08TextBox.Name = "C_curt08TextBox"
        Me.C_curt08TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt08TextBox.TabIndex = 79
        '
        'C_curt07TextBox
        '
        Me.C_curt07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt07TextBox.Location = New System.Drawing.Point(350, 268)
        Me.C_curt07TextBox.Name = "C_curt07TextBox"
        Me.C_curt07TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt07TextBox.TabIndex = 80
        '
        'C_curt06TextBox
        '
        Me.C_curt06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt06TextBox.Location = New System.Drawing.Point(600, 268)
        Me.C_curt06TextBox.Name = "C_curt06TextBox"
        Me.C_curt06TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt06TextBox.TabIndex = 81
        '
        'C_curt05TextBox
        '
        Me.C_curt05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt05TextBox.Location = New System.Drawing.Point(100, 294)
        Me.C_curt05TextBox.Name = "C_curt05TextBox"
        Me.C_curt05TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt05TextBox.TabIndex = 82
        '
        'C_curt04TextBox
        '
        Me.C_curt04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt04TextBox.Location = New System.Drawing.Point(350, 294)
        Me.C_curt04TextBox.Name = "C_curt04TextBox"
        Me.C_curt04TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt04TextBox.TabIndex = 83
        '
        'C_curt03TextBox
        '
        Me.C_curt03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt03TextBox.Location = New System.Drawing.Point(600, 294)
        Me.C_curt03TextBox.Name = "C_curt03TextBox"
        Me.C_curt03TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt03TextBox.TabIndex = 84
        '
        'C_curt02TextBox
        '
        Me.C_curt02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt02TextBox.Location = New System.Drawing.Point(100, 320)
        Me.C_curt02TextBox.Name = "C_curt02TextBox"
        Me.C_curt02TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt02TextBox.TabIndex = 85
        '
        'C_curt09TextBox
        '
        Me.C_curt09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt09TextBox.Location = New System.Drawing.Point(350, 320)
        Me.C_curt09TextBox.Name = "C_curt09TextBox"
        Me.C_curt09TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt09TextBox.TabIndex = 86
        '
        'C_curt01TextBox
        '
        Me.C_curt01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt01TextBox.Location = New System.Drawing.Point(600, 320)
        Me.C_curt01TextBox.Name = "C_curt01TextBox"
        Me.C_curt01TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt01TextBox.TabIndex = 87
        '
        'C_lastq12TextBox
        '
        Me.C_lastq12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq12TextBox.Location = New System.Drawing.Point(100, 346)
        Me.C_lastq12TextBox.Name = "C_lastq12TextBox"
        Me.C_lastq12TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq12TextBox.TabIndex = 88
        '
        'C_lastq11TextBox
        '
        Me.C_lastq11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq11TextBox.Location = New System.Drawing.Point(350, 346)
        Me.C_lastq11TextBox.Name = "C_lastq11TextBox"
        Me.C_lastq11TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq11TextBox.TabIndex = 89
        '
        'C_lastq10TextBox
        '
        Me.C_lastq10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq10TextBox.Location = New System.Drawing.Point(600, 346)
        Me.C_lastq10TextBox.Name = "C_lastq10TextBox"
        Me.C_lastq10TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq10TextBox.TabIndex = 90
        '
        'C_lastq09TextBox
        '
        Me.C_lastq09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq09TextBox.Location = New System.Drawing.Point(100, 372)
        Me.C_lastq09TextBox.Name = "C_lastq09TextBox"
        Me.C_lastq09TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq09TextBox.TabIndex = 91
        '
        'C_lastq08TextBox
        '
        Me.C_lastq08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq08TextBox.Location = New System.Drawing.Point(350, 372)
        Me.C_lastq08TextBox.Name = "C_lastq08TextBox"
        Me.C_lastq08TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq08TextBox.TabIndex = 92
        '
        'C_lastq07TextBox
        '
        Me.C_lastq07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq07TextBox.Location = New System.Drawing.Point(600, 372)
        Me.C_lastq07TextBox.Name = "C_lastq07TextBox"
        Me.C_lastq07TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq07TextBox.TabIndex = 93
        '
        'C_lastq06TextBox
        '
        Me.C_lastq06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq06TextBox.Location = New System.Drawing.Point(100, 398)
        Me.C_lastq06TextBox.Name = "C_lastq06TextBox"
        Me.C_lastq06TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq06TextBox.TabIndex = 94
        '
        'C_lastq05TextBox
        '
        Me.C_lastq05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq05TextBox.Location = New System.Drawing.Point(350, 398)
        Me.C_lastq05TextBox.Name = "C_lastq05TextBox"
        Me.C_lastq05TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq05TextBox.TabIndex = 95
        '
        'C_lastq04TextBox
        '
        Me.C_lastq04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq04TextBox.Location = New System.Drawing.Point(600, 398)
        Me.C_lastq04TextBox.Name = "C_lastq04TextBox"
        Me.C_lastq04TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq04TextBox.TabIndex = 96
        '
        'C_lastq03TextBox
        '
        Me.C_lastq03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq03TextBox.Location = New System.Drawing.Point(100, 424)
        Me.C_lastq03TextBox.Name = "C_lastq03TextBox"
        Me.C_lastq03TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq03TextBox.TabIndex = 97
        '
        'C_lastq02TextBox
        '
        Me.C_lastq02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq02TextBox.Location = New System.Drawing.Point(350, 424)
        Me.C_lastq02TextBox.Name = "C_lastq02TextBox"
        Me.C_lastq02TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq02TextBox.TabIndex = 98
        '
        'C_lastq01TextBox
        '
        Me.C_lastq01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_lastq01TextBox.Location = New System.Drawing.Point(600, 424)
        Me.C_lastq01TextBox.Name = "C_lastq01TextBox"
        Me.C_lastq01TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_lastq01TextBox.TabIndex = 99
        '
        'C_curtq12TextBox
        '
        Me.C_curtq12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq12TextBox.Location = New System.Drawing.Point(100, 450)
        Me.C_curtq12TextBox.Name = "C_curtq12TextBox"
        Me.C_curtq12TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq12TextBox.TabIndex = 100
        '
        'C_curtq11TextBox
        '
        Me.C_curtq11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq11TextBox.Location = New System.Drawing.Point(350, 450)
        Me.C_curtq11TextBox.Name = "C_curtq11TextBox"
        Me.C_curtq11TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq11TextBox.TabIndex = 101
        '
        'C_curtq10TextBox
        '
        Me.C_curtq10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq10TextBox.Location = New System.Drawing.Point(600, 450)
        Me.C_curtq10TextBox.Name = "C_curtq10TextBox"
        Me.C_curtq10TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq10TextBox.TabIndex = 102
        '
        'C_curtq08TextBox
        '
        Me.C_curtq08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq08TextBox.Location = New System.Drawing.Point(100, 476)
        Me.C_curtq08TextBox.Name = "C_curtq08TextBox"
        Me.C_curtq08TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq08TextBox.TabIndex = 103
        '
        'C_curtq07TextBox
        '
        Me.C_curtq07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq07TextBox.Location = New System.Drawing.Point(350, 476)
        Me.C_curtq07TextBox.Name = "C_curtq07TextBox"
        Me.C_curtq07TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq07TextBox.TabIndex = 104
        '
        'C_curtq06TextBox
        '
        Me.C_curtq06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq06TextBox.Location = New System.Drawing.Point(600, 476)
        Me.C_curtq06TextBox.Name = "C_curtq06TextBox"
        Me.C_curtq06TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq06TextBox.TabIndex = 105
        '
        'C_curtq05TextBox
        '
        Me.C_curtq05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq05TextBox.Location = New System.Drawing.Point(100, 502)
        Me.C_curtq05TextBox.Name = "C_curtq05TextBox"
        Me.C_curtq05TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq05TextBox.TabIndex = 106
        '
        'C_curtq04TextBox
        '
        Me.C_curtq04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq04TextBox.Location = New System.Drawing.Point(350, 502)
        Me.C_curtq04TextBox.Name = "C_curtq04TextBox"
        Me.C_curtq04TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq04TextBox.TabIndex = 107
        '
        'C_curtq03TextBox
        '
        Me.C_curtq03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq03TextBox.Location = New System.Drawing.Point(600, 502)
        Me.C_curtq03TextBox.Name = "C_curtq03TextBox"
        Me.C_curtq03TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq03TextBox.TabIndex = 108
        '
        'C_curtq02TextBox
        '
        Me.C_curtq02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq02TextBox.Location = New System.Drawing.Point(100, 528)
        Me.C_curtq02TextBox.Name = "C_curtq02TextBox"
        Me.C_curtq02TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq02TextBox.TabIndex = 109
        '
        'C_curtq09TextBox
        '
        Me.C_curtq09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq09TextBox.Location = New System.Drawing.Point(350, 528)
        Me.C_curtq09TextBox.Name = "C_curtq09TextBox"
        Me.C_curtq09TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq09TextBox.TabIndex = 110
        '
        'C_curtq01TextBox
        '
        Me.C_curtq01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq01TextBox.Location = New System.Drawing.Point(600, 528)
        Me.C_curtq01TextBox.Name = "C_curtq01TextBox"
        Me.C_curtq01TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq01TextBox.TabIndex = 111
        '
        'vp_LastQTotalTextBox
        '
        Me.vp_LastQTotalTextBox.Location = New System.Drawing.Point(100, 554)
        Me.vp_LastQTotalTextBox.Name = "vp_LastQTotalTextBox"
        Me.vp_LastQTotalTextBox.Size = New System.Drawing.Size(120, 20)
        Me.vp_LastQTotalTextBox.TabIndex = 112
        '
        'vp_CurtQTotalTextBox
        '
        Me.vp_CurtQTotalTextBox.Location = New System.Drawing.Point(350, 554)
        Me.vp_CurtQTotalTextBox.Name = "vp_CurtQTotalTextBox"
        Me.vp_CurtQTotalTextBox.Size = New System.Drawing.Size(120, 20)
        Me.vp_CurtQTotalTextBox.TabIndex = 113
        '
        'C_qty5TextBox
        '
        Me.C_qty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_qty5TextBox.Location = New System.Drawing.Point(600, 60)
        Me.C_qty5TextBox.Name = "C_qty5TextBox"
        Me.C_qty5TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_qty5TextBox.TabIndex = 114
        '
        'C_qty4TextBox
        '
        Me.C_qty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_qty4TextBox.Location = New System.Drawing.Point(100, 86)
        Me.C_qty4TextBox.Name = "C_qty4TextBox"
        Me.C_qty4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_qty4TextBox.TabIndex = 115
        '
        'C_qty3TextBox
        '
        Me.C_qty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_qty3TextBox.Location = New System.Drawing.Point(350, 86)
        Me.C_qty3TextBox.Name = "C_qty3TextBox"
        Me.C_qty3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_qty3TextBox.TabIndex = 116
        '
        'C_qty2TextBox
        '
        Me.C_qty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_qty2TextBox.Location = New System.Drawing.Point(600, 86)
        Me.C_qty2TextBox.Name = "C_qty2TextBox"
        Me.C_qty2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_qty2TextBox.TabIndex = 117
        '
        'C_qty1TextBox
        '
        Me.C_qty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_qty1TextBox.Location = New System.Drawing.Point(100, 112)
        Me.C_qty1TextBox.Name = "C_qty1TextBox"
        Me.C_qty1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_qty1TextBox.TabIndex = 118
        '
        'C_disc5TextBox
        '
        Me.C_disc5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_disc5TextBox.Location = New System.Drawing.Point(350, 112)
        Me.C_disc5TextBox.Name = "C_disc5TextBox"
        Me.C_disc5TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_disc5TextBox.TabIndex = 119
        '
        'C_disc4TextBox
        '
        Me.C_disc4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_disc4TextBox.Location = New System.Drawing.Point(600, 112)
        Me.C_disc4TextBox.Name = "C_disc4TextBox"
        Me.C_disc4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_disc4TextBox.TabIndex = 120
        '
        'C_disc3TextBox
        '
        Me.C_disc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_disc3TextBox.Location = New System.Drawing.Point(100, 138)
        Me.C_disc3TextBox.Name = "C_disc3TextBox"
        Me.C_disc3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_disc3TextBox.TabIndex = 121
        '
        'C_disc2TextBox
        '
        Me.C_disc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_disc2TextBox.Location = New System.Drawing.Point(350, 138)
        Me.C_disc2TextBox.Name = "C_disc2TextBox"
        Me.C_disc2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_disc2TextBox.TabIndex = 122
        '
        'C_disc1TextBox
        '
        Me.C_disc1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_disc1TextBox.Location = New System.Drawing.Point(600, 138)
        Me.C_disc1TextBox.Name = "C_disc1TextBox"
        Me.C_disc1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_disc1TextBox.TabIndex = 123
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Size = New System.Drawing.Size(10, 10)
        Me.ShapeContainer4.TabIndex = 124
        Me.ShapeContainer4.TabStop = False
        '
        'C_dtepoetaTextBox
        '
        Me.C_dtepoetaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtepoeta", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dtepoetaTextBox.Location = New System.Drawing.Point(350, 346)
        Me.C_dtepoetaTextBox.Name = "C_dtepoetaTextBox"
        Me.C_dtepoetaTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_dtepoetaTextBox.TabIndex = 125
        '
        'C_pointlockCheckBox
        '
        Me.C_pointlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_pointlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_pointlockCheckBox.AutoSize = True
        Me.C_pointlockCheckBox.Location = New System.Drawing.Point(505, 348)
        Me.C_pointlockCheckBox.Name = "C_pointlockCheckBox"
        Me.C_pointlockCheckBox.TabIndex = 126
        Me.C_pointlockCheckBox.Text = "Pointlock"
        '
        'C_alocTextBox
        '
        Me.C_alocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_aloc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_alocTextBox.Location = New System.Drawing.Point(100, 372)
        Me.C_alocTextBox.Name = "C_alocTextBox"
        Me.C_alocTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_alocTextBox.TabIndex = 127
        '
        'C_onhandTextBox
        '
        Me.C_onhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_onhandTextBox.Location = New System.Drawing.Point(100, 210)
        Me.C_onhandTextBox.Name = "C_onhandTextBox"
        Me.C_onhandTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_onhandTextBox.TabIndex = 128
        '
        'm_AdjustNoteTextBox
        '
        Me.m_AdjustNoteTextBox.Location = New System.Drawing.Point(350, 210)
        Me.m_AdjustNoteTextBox.Name = "m_AdjustNoteTextBox"
        Me.m_AdjustNoteTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_AdjustNoteTextBox.TabIndex = 129
        '
        'AdjustDataGridView
        '
        Me.AdjustDataGridView.AllowUserToAddRows = False
        Me.AdjustDataGridView.AllowUserToDeleteRows = False
        Me.AdjustDataGridView.AutoGenerateColumns = False
        Me.AdjustDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdjustDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.AdjustDataGridView.DataSource = Me.AdjustBindingSource
        Me.AdjustDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.AdjustDataGridView.MultiSelect = False
        Me.AdjustDataGridView.Name = "AdjustDataGridView"
        Me.AdjustDataGridView.ReadOnly = True
        Me.AdjustDataGridView.RowHeadersWidth = 20
        Me.AdjustDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AdjustDataGridView.Size = New System.Drawing.Size(765, 200)
        Me.AdjustDataGridView.TabIndex = 130
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_postdte"
        Me.DataGridViewTextBoxColumn42.HeaderText = "postdte"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 70
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "c_oldonhand"
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn43.HeaderText = "oldonhand"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 70
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "c_newonhand"
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn44.HeaderText = "newonhand"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 70
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_varonhand"
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn45.HeaderText = "varonhand"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 70
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "c_note"
        Me.DataGridViewTextBoxColumn46.HeaderText = "note"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 120
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "c_userid"
        Me.DataGridViewTextBoxColumn47.HeaderText = "userid"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 70
        '
        'C_onorderTextBox
        '
        Me.C_onorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_onorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_onorderTextBox.Location = New System.Drawing.Point(350, 372)
        Me.C_onorderTextBox.Name = "C_onorderTextBox"
        Me.C_onorderTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_onorderTextBox.TabIndex = 131
        '
        'C_reorderTextBox
        '
        Me.C_reorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_reorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_reorderTextBox.Location = New System.Drawing.Point(600, 372)
        Me.C_reorderTextBox.Name = "C_reorderTextBox"
        Me.C_reorderTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_reorderTextBox.TabIndex = 132
        '
        'C_dtelstpoTextBox
        '
        Me.C_dtelstpoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dtelstpo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dtelstpoTextBox.Location = New System.Drawing.Point(100, 398)
        Me.C_dtelstpoTextBox.Name = "C_dtelstpoTextBox"
        Me.C_dtelstpoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_dtelstpoTextBox.TabIndex = 133
        '
        'C_costTextBox
        '
        Me.C_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_costTextBox.Location = New System.Drawing.Point(350, 398)
        Me.C_costTextBox.Name = "C_costTextBox"
        Me.C_costTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_costTextBox.TabIndex = 134
        '
        'C_eoqTextBox
        '
        Me.C_eoqTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_eoq", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_eoqTextBox.Location = New System.Drawing.Point(600, 398)
        Me.C_eoqTextBox.Name = "C_eoqTextBox"
        Me.C_eoqTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_eoqTextBox.TabIndex = 135
        '
        'm_MtlyAverageTextBox
        '
        Me.m_MtlyAverageTextBox.Location = New System.Drawing.Point(600, 554)
        Me.m_MtlyAverageTextBox.Name = "m_MtlyAverageTextBox"
        Me.m_MtlyAverageTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_MtlyAverageTextBox.TabIndex = 136
        '
        'CmdReset
        '
        Me.CmdReset.Location = New System.Drawing.Point(5, 424)
        Me.CmdReset.Name = "CmdReset"
        Me.CmdReset.Size = New System.Drawing.Size(100, 23)
        Me.CmdReset.TabIndex = 137
        Me.CmdReset.Text = "Reset"
        Me.CmdReset.UseVisualStyleBackColor = True
        '
        'm_AvailableTextBox2
        '
        Me.m_AvailableTextBox2.Location = New System.Drawing.Point(600, 210)
        Me.m_AvailableTextBox2.Name = "m_AvailableTextBox2"
        Me.m_AvailableTextBox2.Size = New System.Drawing.Size(120, 20)
        Me.m_AvailableTextBox2.TabIndex = 138
        '
        'C_altvnd2TextBox
        '
        Me.C_altvnd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altvnd2TextBox.MaxLength = 50
        Me.C_altvnd2TextBox.Location = New System.Drawing.Point(100, 8)
        Me.C_altvnd2TextBox.Name = "C_altvnd2TextBox"
        Me.C_altvnd2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altvnd2TextBox.TabIndex = 139
        '
        'C_altvnd1TextBox
        '
        Me.C_altvnd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altvnd1TextBox.MaxLength = 50
        Me.C_altvnd1TextBox.Location = New System.Drawing.Point(350, 8)
        Me.C_altvnd1TextBox.Name = "C_altvnd1TextBox"
        Me.C_altvnd1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altvnd1TextBox.TabIndex = 140
        '
        'C_altvnd3TextBox
        '
        Me.C_altvnd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altvnd3TextBox.MaxLength = 50
        Me.C_altvnd3TextBox.Location = New System.Drawing.Point(600, 8)
        Me.C_altvnd3TextBox.Name = "C_altvnd3TextBox"
        Me.C_altvnd3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altvnd3TextBox.TabIndex = 141
        '
        'C_altvpn2TextBox
        '
        Me.C_altvpn2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvpn2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altvpn2TextBox.MaxLength = 50
        Me.C_altvpn2TextBox.Location = New System.Drawing.Point(100, 34)
        Me.C_altvpn2TextBox.Name = "C_altvpn2TextBox"
        Me.C_altvpn2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altvpn2TextBox.TabIndex = 142
        '
        'C_altvpn3TextBox
        '
        Me.C_altvpn3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvpn3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altvpn3TextBox.MaxLength = 50
        Me.C_altvpn3TextBox.Location = New System.Drawing.Point(350, 34)
        Me.C_altvpn3TextBox.Name = "C_altvpn3TextBox"
        Me.C_altvpn3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altvpn3TextBox.TabIndex = 143
        '
        'C_altvpn1TextBox
        '
        Me.C_altvpn1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvpn1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_altvpn1TextBox.MaxLength = 50
        Me.C_altvpn1TextBox.Location = New System.Drawing.Point(600, 34)
        Me.C_altvpn1TextBox.Name = "C_altvpn1TextBox"
        Me.C_altvpn1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altvpn1TextBox.TabIndex = 144
        '
        'C_notesTextBox
        '
        Me.C_notesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_notes", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_notesTextBox.Location = New System.Drawing.Point(100, 60)
        Me.C_notesTextBox.Name = "C_notesTextBox"
        Me.C_notesTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_notesTextBox.TabIndex = 145
        '
        'C_altcost3TextBox
        '
        Me.C_altcost3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altcost3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altcost3TextBox.Location = New System.Drawing.Point(350, 60)
        Me.C_altcost3TextBox.Name = "C_altcost3TextBox"
        Me.C_altcost3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altcost3TextBox.TabIndex = 146
        '
        'C_altcost2TextBox
        '
        Me.C_altcost2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altcost2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altcost2TextBox.Location = New System.Drawing.Point(600, 60)
        Me.C_altcost2TextBox.Name = "C_altcost2TextBox"
        Me.C_altcost2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altcost2TextBox.TabIndex = 147
        '
        'C_altcost1TextBox
        '
        Me.C_altcost1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altcost1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_altcost1TextBox.Location = New System.Drawing.Point(100, 86)
        Me.C_altcost1TextBox.Name = "C_altcost1TextBox"
        Me.C_altcost1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_altcost1TextBox.TabIndex = 148
        '
        'm_DefaultCost
        '
        Me.m_DefaultCost.Location = New System.Drawing.Point(350, 86)
        Me.m_DefaultCost.Name = "m_DefaultCost"
        Me.m_DefaultCost.Size = New System.Drawing.Size(120, 20)
        Me.m_DefaultCost.TabIndex = 149
        '
        'm_DefaultVPN
        '
        Me.m_DefaultVPN.Location = New System.Drawing.Point(600, 86)
        Me.m_DefaultVPN.Name = "m_DefaultVPN"
        Me.m_DefaultVPN.Size = New System.Drawing.Size(120, 20)
        Me.m_DefaultVPN.TabIndex = 150
        '
        'm_DefultVendno
        '
        Me.m_DefultVendno.Location = New System.Drawing.Point(100, 112)
        Me.m_DefultVendno.Name = "m_DefultVendno"
        Me.m_DefultVendno.Size = New System.Drawing.Size(120, 20)
        Me.m_DefultVendno.TabIndex = 151
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Size = New System.Drawing.Size(10, 10)
        Me.ShapeContainer5.TabIndex = 152
        Me.ShapeContainer5.TabStop = False
        '
        'C_frmtypeComboBox
        '
        Me.C_frmtypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_frmtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_frmtypeComboBox.DataSource = Me.SelOptionsBindingSourceMatrix
        Me.C_frmtypeComboBox.DisplayMember = "c_selname"
        Me.C_frmtypeComboBox.ValueMember = "c_codeid"
        Me.C_frmtypeComboBox.FormattingEnabled = True
        Me.C_frmtypeComboBox.Location = New System.Drawing.Point(100, 164)
        Me.C_frmtypeComboBox.Name = "C_frmtypeComboBox"
        Me.C_frmtypeComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_frmtypeComboBox.TabIndex = 153
        '
        'DetailSalesTab
        '
        Panel_DetailSalesTab.Controls.Add(Me.SalesItemNoFilter)
        Panel_DetailSalesTab.Controls.Add(Me.SalesCmdSetFilter)
        Panel_DetailSalesTab.Controls.Add(Me.SalesTo_DateTimePicker)
        Panel_DetailSalesTab.Controls.Add(Me.SalesFrom_DateTimePicker)
        Panel_DetailSalesTab.Controls.Add(Me.m_TotSalesAmt)
        Panel_DetailSalesTab.Controls.Add(Me.m_TotSalesQty)
        Panel_DetailSalesTab.Controls.Add(Me.DetailsDataGridView)
        Panel_DetailSalesTab.Controls.Add(Label_SalesItemNoFilter)
        Panel_DetailSalesTab.Controls.Add(Label_SalesTo_DateTimePicker)
        Panel_DetailSalesTab.Controls.Add(Label_SalesFrom_DateTimePicker)
        Panel_DetailSalesTab.Controls.Add(Label_m_TotSalesAmt)
        Panel_DetailSalesTab.Controls.Add(Label_m_TotSalesQty)
        Panel_DetailSalesTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_DetailSalesTab.Name = "Panel_DetailSalesTab"
        Panel_DetailSalesTab.TabIndex = 0
        Me.DetailSalesTab.Controls.Add(Panel_DetailSalesTab)
        Me.DetailSalesTab.Location = New System.Drawing.Point(4, 22)
        Me.DetailSalesTab.Name = "DetailSalesTab"
        Me.DetailSalesTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DetailSalesTab.Size = New System.Drawing.Size(775, 517)
        Me.DetailSalesTab.TabIndex = 154
        Me.DetailSalesTab.Text = "Detail Sales"
        Me.DetailSalesTab.UseVisualStyleBackColor = True
        '
        'C_mcrabbetTextBox
        '
        Me.C_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcrabbet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_mcrabbetTextBox.MaxLength = 50
        Me.C_mcrabbetTextBox.Location = New System.Drawing.Point(350, 164)
        Me.C_mcrabbetTextBox.Name = "C_mcrabbetTextBox"
        Me.C_mcrabbetTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_mcrabbetTextBox.TabIndex = 155
        '
        'C_mcheightTextBox
        '
        Me.C_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcheight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_mcheightTextBox.MaxLength = 50
        Me.C_mcheightTextBox.Location = New System.Drawing.Point(600, 164)
        Me.C_mcheightTextBox.Name = "C_mcheightTextBox"
        Me.C_mcheightTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_mcheightTextBox.TabIndex = 156
        '
        'C_mcwidthTextBox
        '
        Me.C_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_mcwidthTextBox.MaxLength = 50
        Me.C_mcwidthTextBox.Location = New System.Drawing.Point(100, 190)
        Me.C_mcwidthTextBox.Name = "C_mcwidthTextBox"
        Me.C_mcwidthTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_mcwidthTextBox.TabIndex = 157
        '
        'C_misc05TextBox
        '
        Me.C_misc05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_misc05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_misc05TextBox.MaxLength = 50
        Me.C_misc05TextBox.Location = New System.Drawing.Point(350, 190)
        Me.C_misc05TextBox.Name = "C_misc05TextBox"
        Me.C_misc05TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_misc05TextBox.TabIndex = 158
        '
        'C_misc04TextBox
        '
        Me.C_misc04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_misc04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_misc04TextBox.MaxLength = 50
        Me.C_misc04TextBox.Location = New System.Drawing.Point(600, 190)
        Me.C_misc04TextBox.Name = "C_misc04TextBox"
        Me.C_misc04TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_misc04TextBox.TabIndex = 159
        '
        'C_misc03TextBox
        '
        Me.C_misc03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_misc03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_misc03TextBox.MaxLength = 50
        Me.C_misc03TextBox.Location = New System.Drawing.Point(100, 216)
        Me.C_misc03TextBox.Name = "C_misc03TextBox"
        Me.C_misc03TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_misc03TextBox.TabIndex = 160
        '
        'C_misc02TextBox
        '
        Me.C_misc02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_misc02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_misc02TextBox.MaxLength = 50
        Me.C_misc02TextBox.Location = New System.Drawing.Point(350, 216)
        Me.C_misc02TextBox.Name = "C_misc02TextBox"
        Me.C_misc02TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_misc02TextBox.TabIndex = 161
        '
        'C_misc01TextBox
        '
        Me.C_misc01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_misc01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_misc01TextBox.MaxLength = 50
        Me.C_misc01TextBox.Location = New System.Drawing.Point(600, 216)
        Me.C_misc01TextBox.Name = "C_misc01TextBox"
        Me.C_misc01TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_misc01TextBox.TabIndex = 162
        '
        'C_ml3TextBox
        '
        Me.C_ml3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_ml3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ml3TextBox.Location = New System.Drawing.Point(100, 242)
        Me.C_ml3TextBox.Name = "C_ml3TextBox"
        Me.C_ml3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_ml3TextBox.TabIndex = 163
        '
        'C_ml2TextBox
        '
        Me.C_ml2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_ml2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ml2TextBox.Location = New System.Drawing.Point(350, 242)
        Me.C_ml2TextBox.Name = "C_ml2TextBox"
        Me.C_ml2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_ml2TextBox.TabIndex = 164
        '
        'C_ml1TextBox
        '
        Me.C_ml1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_ml1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_ml1TextBox.Location = New System.Drawing.Point(600, 242)
        Me.C_ml1TextBox.Name = "C_ml1TextBox"
        Me.C_ml1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_ml1TextBox.TabIndex = 165
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Size = New System.Drawing.Size(10, 10)
        Me.ShapeContainer6.TabIndex = 166
        Me.ShapeContainer6.TabStop = False
        '
        'ComtCmdWidth
        '
        Me.ComtCmdWidth.Location = New System.Drawing.Point(5, 268)
        Me.ComtCmdWidth.Name = "ComtCmdWidth"
        Me.ComtCmdWidth.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdWidth.TabIndex = 167
        Me.ComtCmdWidth.Text = "Comt Cmd Width"
        Me.ComtCmdWidth.UseVisualStyleBackColor = True
        '
        'ComtCmdRabbet
        '
        Me.ComtCmdRabbet.Location = New System.Drawing.Point(255, 268)
        Me.ComtCmdRabbet.Name = "ComtCmdRabbet"
        Me.ComtCmdRabbet.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdRabbet.TabIndex = 168
        Me.ComtCmdRabbet.Text = "Comt Cmd Rabbet"
        Me.ComtCmdRabbet.UseVisualStyleBackColor = True
        '
        'ComtCmdHeight
        '
        Me.ComtCmdHeight.Location = New System.Drawing.Point(505, 268)
        Me.ComtCmdHeight.Name = "ComtCmdHeight"
        Me.ComtCmdHeight.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdHeight.TabIndex = 169
        Me.ComtCmdHeight.Text = "Comt Cmd Height"
        Me.ComtCmdHeight.UseVisualStyleBackColor = True
        '
        'ComtCmdMisc2
        '
        Me.ComtCmdMisc2.Location = New System.Drawing.Point(5, 294)
        Me.ComtCmdMisc2.Name = "ComtCmdMisc2"
        Me.ComtCmdMisc2.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdMisc2.TabIndex = 170
        Me.ComtCmdMisc2.Text = "Comt Cmd Misc2"
        Me.ComtCmdMisc2.UseVisualStyleBackColor = True
        '
        'ComtCmdMisc1
        '
        Me.ComtCmdMisc1.Location = New System.Drawing.Point(255, 294)
        Me.ComtCmdMisc1.Name = "ComtCmdMisc1"
        Me.ComtCmdMisc1.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdMisc1.TabIndex = 171
        Me.ComtCmdMisc1.Text = "Comt Cmd Misc1"
        Me.ComtCmdMisc1.UseVisualStyleBackColor = True
        '
        'ComtCmdMisc5
        '
        Me.ComtCmdMisc5.Location = New System.Drawing.Point(505, 294)
        Me.ComtCmdMisc5.Name = "ComtCmdMisc5"
        Me.ComtCmdMisc5.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdMisc5.TabIndex = 172
        Me.ComtCmdMisc5.Text = "Comt Cmd Misc5"
        Me.ComtCmdMisc5.UseVisualStyleBackColor = True
        '
        'ComtCmdMisc4
        '
        Me.ComtCmdMisc4.Location = New System.Drawing.Point(5, 320)
        Me.ComtCmdMisc4.Name = "ComtCmdMisc4"
        Me.ComtCmdMisc4.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdMisc4.TabIndex = 173
        Me.ComtCmdMisc4.Text = "Comt Cmd Misc4"
        Me.ComtCmdMisc4.UseVisualStyleBackColor = True
        '
        'ComtCmdMisc3
        '
        Me.ComtCmdMisc3.Location = New System.Drawing.Point(255, 320)
        Me.ComtCmdMisc3.Name = "ComtCmdMisc3"
        Me.ComtCmdMisc3.Size = New System.Drawing.Size(100, 23)
        Me.ComtCmdMisc3.TabIndex = 174
        Me.ComtCmdMisc3.Text = "Comt Cmd Misc3"
        Me.ComtCmdMisc3.UseVisualStyleBackColor = True
        '
        'C_AdjustvaronhandTextBox
        '
        Me.C_AdjustvaronhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_varonhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_AdjustvaronhandTextBox.Location = New System.Drawing.Point(100, 236)
        Me.C_AdjustvaronhandTextBox.Name = "C_AdjustvaronhandTextBox"
        Me.C_AdjustvaronhandTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustvaronhandTextBox.TabIndex = 175
        '
        'C_AdjustnewonhandTextBox
        '
        Me.C_AdjustnewonhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_newonhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_AdjustnewonhandTextBox.Location = New System.Drawing.Point(350, 236)
        Me.C_AdjustnewonhandTextBox.Name = "C_AdjustnewonhandTextBox"
        Me.C_AdjustnewonhandTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustnewonhandTextBox.TabIndex = 176
        '
        'C_AdjustoldonhandTextBox
        '
        Me.C_AdjustoldonhandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_oldonhand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_AdjustoldonhandTextBox.Location = New System.Drawing.Point(600, 236)
        Me.C_AdjustoldonhandTextBox.Name = "C_AdjustoldonhandTextBox"
        Me.C_AdjustoldonhandTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustoldonhandTextBox.TabIndex = 177
        '
        'C_AdjustpostdteTextBox
        '
        Me.C_AdjustpostdteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_postdte", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_AdjustpostdteTextBox.Location = New System.Drawing.Point(100, 262)
        Me.C_AdjustpostdteTextBox.Name = "C_AdjustpostdteTextBox"
        Me.C_AdjustpostdteTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustpostdteTextBox.TabIndex = 178
        '
        'C_AdjustwarehouseTextBox
        '
        Me.C_AdjustwarehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_AdjustwarehouseTextBox.MaxLength = 3
        Me.C_AdjustwarehouseTextBox.Location = New System.Drawing.Point(350, 262)
        Me.C_AdjustwarehouseTextBox.Name = "C_AdjustwarehouseTextBox"
        Me.C_AdjustwarehouseTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustwarehouseTextBox.TabIndex = 179
        '
        'C_AdjustitemnoTextBox
        '
        Me.C_AdjustitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_AdjustitemnoTextBox.MaxLength = 15
        Me.C_AdjustitemnoTextBox.Location = New System.Drawing.Point(600, 262)
        Me.C_AdjustitemnoTextBox.Name = "C_AdjustitemnoTextBox"
        Me.C_AdjustitemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustitemnoTextBox.TabIndex = 180
        '
        'C_AdjustkeyidTextBox
        '
        Me.C_AdjustkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_AdjustkeyidTextBox.MaxLength = 30
        Me.C_AdjustkeyidTextBox.Location = New System.Drawing.Point(100, 288)
        Me.C_AdjustkeyidTextBox.Name = "C_AdjustkeyidTextBox"
        Me.C_AdjustkeyidTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustkeyidTextBox.TabIndex = 181
        '
        'C_AdjustuseridTextBox
        '
        Me.C_AdjustuseridTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_userid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_AdjustuseridTextBox.MaxLength = 3
        Me.C_AdjustuseridTextBox.Location = New System.Drawing.Point(350, 288)
        Me.C_AdjustuseridTextBox.Name = "C_AdjustuseridTextBox"
        Me.C_AdjustuseridTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustuseridTextBox.TabIndex = 182
        '
        'C_AdjustnoteTextBox
        '
        Me.C_AdjustnoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustBindingSource, "c_note", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_AdjustnoteTextBox.Location = New System.Drawing.Point(600, 288)
        Me.C_AdjustnoteTextBox.Name = "C_AdjustnoteTextBox"
        Me.C_AdjustnoteTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_AdjustnoteTextBox.TabIndex = 183
        '
        'm_AdjustOldOnHandTextBox
        '
        Me.m_AdjustOldOnHandTextBox.Location = New System.Drawing.Point(100, 314)
        Me.m_AdjustOldOnHandTextBox.Name = "m_AdjustOldOnHandTextBox"
        Me.m_AdjustOldOnHandTextBox.Size = New System.Drawing.Size(120, 20)
        Me.m_AdjustOldOnHandTextBox.TabIndex = 184
        '
        'C_discontinuedCheckBox
        '
        Me.C_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_discontinued", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_discontinuedCheckBox.AutoSize = True
        Me.C_discontinuedCheckBox.Location = New System.Drawing.Point(255, 426)
        Me.C_discontinuedCheckBox.Name = "C_discontinuedCheckBox"
        Me.C_discontinuedCheckBox.TabIndex = 185
        Me.C_discontinuedCheckBox.Text = "Discontinued"
        '
        'C_popcodeTextBox
        '
        Me.C_popcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_popcode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_popcodeTextBox.MaxLength = 50
        Me.C_popcodeTextBox.Location = New System.Drawing.Point(600, 320)
        Me.C_popcodeTextBox.Name = "C_popcodeTextBox"
        Me.C_popcodeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_popcodeTextBox.TabIndex = 186
        '
        'C_curtq13TextBox
        '
        Me.C_curtq13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curtq13TextBox.Location = New System.Drawing.Point(100, 580)
        Me.C_curtq13TextBox.Name = "C_curtq13TextBox"
        Me.C_curtq13TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curtq13TextBox.TabIndex = 187
        '
        'C_curt13TextBox
        '
        Me.C_curt13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_curt13TextBox.Location = New System.Drawing.Point(350, 580)
        Me.C_curt13TextBox.Name = "C_curt13TextBox"
        Me.C_curt13TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_curt13TextBox.TabIndex = 188
        '
        'CmdPaste
        '
        Me.CmdPaste.Location = New System.Drawing.Point(222, 5)
        Me.CmdPaste.Name = "CmdPaste"
        Me.CmdPaste.Size = New System.Drawing.Size(100, 23)
        Me.CmdPaste.TabIndex = 189
        Me.CmdPaste.Text = "Paste"
        Me.CmdPaste.UseVisualStyleBackColor = True
        '
        'SalesItemNoFilter
        '
        Me.SalesItemNoFilter.Location = New System.Drawing.Point(100, 210)
        Me.SalesItemNoFilter.Name = "SalesItemNoFilter"
        Me.SalesItemNoFilter.Size = New System.Drawing.Size(120, 20)
        Me.SalesItemNoFilter.TabIndex = 190
        '
        'SalesCmdSetFilter
        '
        Me.SalesCmdSetFilter.Location = New System.Drawing.Point(255, 210)
        Me.SalesCmdSetFilter.Name = "SalesCmdSetFilter"
        Me.SalesCmdSetFilter.Size = New System.Drawing.Size(100, 23)
        Me.SalesCmdSetFilter.TabIndex = 191
        Me.SalesCmdSetFilter.Text = "Sales Cmd Set Filter"
        Me.SalesCmdSetFilter.UseVisualStyleBackColor = True
        '
        'SalesTo_DateTimePicker
        '
        Me.SalesTo_DateTimePicker.CustomFormat = "MM/dd/yyyy HH:mm:ss"
        Me.SalesTo_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SalesTo_DateTimePicker.Location = New System.Drawing.Point(600, 210)
        Me.SalesTo_DateTimePicker.Name = "SalesTo_DateTimePicker"
        Me.SalesTo_DateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.SalesTo_DateTimePicker.TabIndex = 192
        '
        'SalesFrom_DateTimePicker
        '
        Me.SalesFrom_DateTimePicker.CustomFormat = "MM/dd/yyyy HH:mm:ss"
        Me.SalesFrom_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SalesFrom_DateTimePicker.Location = New System.Drawing.Point(100, 236)
        Me.SalesFrom_DateTimePicker.Name = "SalesFrom_DateTimePicker"
        Me.SalesFrom_DateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.SalesFrom_DateTimePicker.TabIndex = 193
        '
        'm_TotSalesAmt
        '
        Me.m_TotSalesAmt.Location = New System.Drawing.Point(350, 236)
        Me.m_TotSalesAmt.Name = "m_TotSalesAmt"
        Me.m_TotSalesAmt.Size = New System.Drawing.Size(120, 20)
        Me.m_TotSalesAmt.TabIndex = 194
        '
        'm_TotSalesQty
        '
        Me.m_TotSalesQty.Location = New System.Drawing.Point(600, 236)
        Me.m_TotSalesQty.Name = "m_TotSalesQty"
        Me.m_TotSalesQty.Size = New System.Drawing.Size(120, 20)
        Me.m_TotSalesQty.TabIndex = 195
        '
        'DetailsDataGridView
        '
        Me.DetailsDataGridView.AllowUserToAddRows = False
        Me.DetailsDataGridView.AllowUserToDeleteRows = False
        Me.DetailsDataGridView.AutoGenerateColumns = False
        Me.DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41})
        Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.DetailsDataGridView.MultiSelect = False
        Me.DetailsDataGridView.Name = "DetailsDataGridView"
        Me.DetailsDataGridView.ReadOnly = True
        Me.DetailsDataGridView.RowHeadersWidth = 20
        Me.DetailsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DetailsDataGridView.Size = New System.Drawing.Size(765, 200)
        Me.DetailsDataGridView.TabIndex = 196
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn29.HeaderText = "invno"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 70
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "c_dteship"
        Me.DataGridViewTextBoxColumn30.HeaderText = "dteship"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 70
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn31.HeaderText = "custno"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 70
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn32.HeaderText = "shipno"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 70
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "c_typesale"
        Me.DataGridViewTextBoxColumn33.HeaderText = "typesale"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 70
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn34.HeaderText = "qtyord"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 70
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn35.HeaderText = "uom"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 70
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "c_runitprice"
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn36.HeaderText = "runitprice"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 70
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_totprice"
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn37.HeaderText = "totprice"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 70
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn38.HeaderText = "warehouse"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Width = 70
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn39.HeaderText = "statcode"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 70
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn40.HeaderText = "itemno"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 70
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn41.HeaderText = "descrip"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 120
        '
        'KitTab
        '
        Panel_KitTab.Controls.Add(Me.KitTabControl)
        Panel_KitTab.Controls.Add(Me.m_KitHeader)
        Panel_KitTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_KitTab.Name = "Panel_KitTab"
        Panel_KitTab.TabIndex = 0
        Me.KitTab.Controls.Add(Panel_KitTab)
        Me.KitTab.Location = New System.Drawing.Point(4, 22)
        Me.KitTab.Name = "KitTab"
        Me.KitTab.Padding = New System.Windows.Forms.Padding(3)
        Me.KitTab.Size = New System.Drawing.Size(775, 517)
        Me.KitTab.TabIndex = 197
        Me.KitTab.Text = "Kit"
        Me.KitTab.UseVisualStyleBackColor = True
        '
        'KitTabControl
        '
        Me.KitTabControl.Controls.Add(Me.KitSubKitTab)
        Me.KitTabControl.Controls.Add(Me.KitSubItemsTab)
        Me.KitTabControl.Location = New System.Drawing.Point(3, 24)
        Me.KitTabControl.Name = "KitTabControl"
        Me.KitTabControl.SelectedIndex = 0
        Me.KitTabControl.Size = New System.Drawing.Size(765, 490)
        Me.KitTabControl.TabIndex = 198
        '
        'KitSubKitTab
        '
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_footage2TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_footageTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_comt3TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_comt2TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_comt1TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.CmdComt3Detail)
        Panel_KitSubKitTab.Controls.Add(Me.CmdComt2Detail)
        Panel_KitSubKitTab.Controls.Add(Me.CmdComt1Detail)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_subtotalTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_totpriceTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_discTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_funitpriceTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_runitpriceTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_qtyordTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_uomTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_keyidTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_outsidecutCheckBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_chopsizeTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_discamtTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_invtkeyidTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_itemkeyTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_sortkeyTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_sortlockCheckBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_altidTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_altqtyTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_right3TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_costTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_typeTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_right2TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_right1TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_left3TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_left2TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_left1TextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_classTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_typesaleComboBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_descripTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.DetailC_itemnoTextBox)
        Panel_KitSubKitTab.Controls.Add(Me.m_TotCost)
        Panel_KitSubKitTab.Controls.Add(Me.m_TotSale)
        Panel_KitSubKitTab.Controls.Add(Me.Label67)
        Panel_KitSubKitTab.Controls.Add(Me.ItemDeleteCmd)
        Panel_KitSubKitTab.Controls.Add(Me.Label66)
        Panel_KitSubKitTab.Controls.Add(Me.ItemCancelCmd)
        Panel_KitSubKitTab.Controls.Add(Me.ItemApplyCmd)
        Panel_KitSubKitTab.Controls.Add(Me.ItemAddCmd)
        Panel_KitSubKitTab.Controls.Add(Me.ShapeContainer8)
        Panel_KitSubKitTab.Controls.Add(Me.BomKitDataGridView)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_footage2TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_footageTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_comt3TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_comt2TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_comt1TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_subtotalTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_totpriceTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_discTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_funitpriceTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_runitpriceTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_qtyordTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_uomTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_keyidTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_chopsizeTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_discamtTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_invtkeyidTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_itemkeyTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_sortkeyTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_altidTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_altqtyTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_right3TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_costTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_typeTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_right2TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_right1TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_left3TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_left2TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_left1TextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_classTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_typesaleComboBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_descripTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_DetailC_itemnoTextBox)
        Panel_KitSubKitTab.Controls.Add(Label_m_TotCost)
        Panel_KitSubKitTab.Controls.Add(Label_m_TotSale)
        Panel_KitSubKitTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_KitSubKitTab.Name = "Panel_KitSubKitTab"
        Panel_KitSubKitTab.TabIndex = 0
        Me.KitSubKitTab.Controls.Add(Panel_KitSubKitTab)
        Me.KitSubKitTab.Location = New System.Drawing.Point(4, 22)
        Me.KitSubKitTab.Name = "KitSubKitTab"
        Me.KitSubKitTab.Padding = New System.Windows.Forms.Padding(3)
        Me.KitSubKitTab.Size = New System.Drawing.Size(775, 517)
        Me.KitSubKitTab.TabIndex = 199
        Me.KitSubKitTab.Text = "Kit Kit"
        Me.KitSubKitTab.UseVisualStyleBackColor = True
        '
        'KitSubItemsTab
        '
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_nonstockCheckBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_mcrabbetTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_mcheightTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_mcwidthTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_costTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_frmtypeTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_colorTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_classTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_typeTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_iwidthTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_dteprcchgTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altitemsTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_auxitemnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_keyidTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_vpartnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_catalogTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_vendnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_descripTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_itemnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.CmdItemUnit5)
        Panel_KitSubItemsTab.Controls.Add(Me.CmdItemUnit4)
        Panel_KitSubItemsTab.Controls.Add(Me.CmdItemUnit3)
        Panel_KitSubItemsTab.Controls.Add(Me.CmdItemUnit2)
        Panel_KitSubItemsTab.Controls.Add(Me.CmdItemUnit1)
        Panel_KitSubItemsTab.Controls.Add(Me.CmdSetItem)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altuom3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altuom2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altuom1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_uomTextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altqty2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altqty1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_price5TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_price3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_price2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_price1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_discontinuedCheckBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altqty4TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altqty3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altprice4TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altprice3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altprice2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_altprice1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ItemC_price4TextBox)
        Panel_KitSubItemsTab.Controls.Add(Me.ShapeContainer7)
        Panel_KitSubItemsTab.Controls.Add(Me.m_KitCatalogRadio)
        Panel_KitSubItemsTab.Controls.Add(Me.m_KitAuxRadio)
        Panel_KitSubItemsTab.Controls.Add(Me.m_KitvpnRadio)
        Panel_KitSubItemsTab.Controls.Add(Me.m_KitDescripRadio)
        Panel_KitSubItemsTab.Controls.Add(Me.m_KitItemNoRadio)
        Panel_KitSubItemsTab.Controls.Add(Me.m_KitFilterID)
        Panel_KitSubItemsTab.Controls.Add(Me.KitInvtDataGridView)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_mcrabbetTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_mcheightTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_mcwidthTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_costTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_frmtypeTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_colorTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_classTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_typeTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_iwidthTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_dteprcchgTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altitemsTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_auxitemnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_keyidTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_vpartnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_catalogTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_vendnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_descripTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_itemnoTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altuom3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altuom2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altuom1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_uomTextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altqty2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altqty1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_price5TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_price3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_price2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_price1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altqty4TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altqty3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altprice4TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altprice3TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altprice2TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_altprice1TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_ItemC_price4TextBox)
        Panel_KitSubItemsTab.Controls.Add(Label_m_KitFilterID)
        Panel_KitSubItemsTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_KitSubItemsTab.Name = "Panel_KitSubItemsTab"
        Panel_KitSubItemsTab.TabIndex = 0
        Me.KitSubItemsTab.Controls.Add(Panel_KitSubItemsTab)
        Me.KitSubItemsTab.Location = New System.Drawing.Point(4, 22)
        Me.KitSubItemsTab.Name = "KitSubItemsTab"
        Me.KitSubItemsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.KitSubItemsTab.Size = New System.Drawing.Size(775, 517)
        Me.KitSubItemsTab.TabIndex = 200
        Me.KitSubItemsTab.Text = "Kit Items"
        Me.KitSubItemsTab.UseVisualStyleBackColor = True
        '
        'm_KitHeader
        '
        Me.m_KitHeader.AutoSize = True
        Me.m_KitHeader.Location = New System.Drawing.Point(5, 5)
        Me.m_KitHeader.Name = "m_KitHeader"
        Me.m_KitHeader.TabIndex = 201
        Me.m_KitHeader.Text = "Setup Kit"
        '
        'DetailC_footage2TextBox
        '
        Me.DetailC_footage2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_footage2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_footage2TextBox.Location = New System.Drawing.Point(100, 210)
        Me.DetailC_footage2TextBox.Name = "DetailC_footage2TextBox"
        Me.DetailC_footage2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_footage2TextBox.TabIndex = 202
        '
        'DetailC_footageTextBox
        '
        Me.DetailC_footageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_footage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_footageTextBox.Location = New System.Drawing.Point(350, 210)
        Me.DetailC_footageTextBox.Name = "DetailC_footageTextBox"
        Me.DetailC_footageTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_footageTextBox.TabIndex = 203
        '
        'DetailC_comt3TextBox
        '
        Me.DetailC_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_comt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt3TextBox.MaxLength = 65
        Me.DetailC_comt3TextBox.Location = New System.Drawing.Point(600, 210)
        Me.DetailC_comt3TextBox.Name = "DetailC_comt3TextBox"
        Me.DetailC_comt3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_comt3TextBox.TabIndex = 204
        '
        'DetailC_comt2TextBox
        '
        Me.DetailC_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_comt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt2TextBox.MaxLength = 65
        Me.DetailC_comt2TextBox.Location = New System.Drawing.Point(100, 236)
        Me.DetailC_comt2TextBox.Name = "DetailC_comt2TextBox"
        Me.DetailC_comt2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_comt2TextBox.TabIndex = 205
        '
        'DetailC_comt1TextBox
        '
        Me.DetailC_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_comt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_comt1TextBox.MaxLength = 65
        Me.DetailC_comt1TextBox.Location = New System.Drawing.Point(350, 236)
        Me.DetailC_comt1TextBox.Name = "DetailC_comt1TextBox"
        Me.DetailC_comt1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_comt1TextBox.TabIndex = 206
        '
        'CmdComt3Detail
        '
        Me.CmdComt3Detail.Location = New System.Drawing.Point(505, 236)
        Me.CmdComt3Detail.Name = "CmdComt3Detail"
        Me.CmdComt3Detail.Size = New System.Drawing.Size(100, 23)
        Me.CmdComt3Detail.TabIndex = 207
        Me.CmdComt3Detail.Text = "Comt3Detail"
        Me.CmdComt3Detail.UseVisualStyleBackColor = True
        '
        'CmdComt2Detail
        '
        Me.CmdComt2Detail.Location = New System.Drawing.Point(5, 262)
        Me.CmdComt2Detail.Name = "CmdComt2Detail"
        Me.CmdComt2Detail.Size = New System.Drawing.Size(100, 23)
        Me.CmdComt2Detail.TabIndex = 208
        Me.CmdComt2Detail.Text = "Comt2Detail"
        Me.CmdComt2Detail.UseVisualStyleBackColor = True
        '
        'CmdComt1Detail
        '
        Me.CmdComt1Detail.Location = New System.Drawing.Point(255, 262)
        Me.CmdComt1Detail.Name = "CmdComt1Detail"
        Me.CmdComt1Detail.Size = New System.Drawing.Size(100, 23)
        Me.CmdComt1Detail.TabIndex = 209
        Me.CmdComt1Detail.Text = "Comt1Detail"
        Me.CmdComt1Detail.UseVisualStyleBackColor = True
        '
        'DetailC_subtotalTextBox
        '
        Me.DetailC_subtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_subtotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_subtotalTextBox.Location = New System.Drawing.Point(600, 262)
        Me.DetailC_subtotalTextBox.Name = "DetailC_subtotalTextBox"
        Me.DetailC_subtotalTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_subtotalTextBox.TabIndex = 210
        '
        'DetailC_totpriceTextBox
        '
        Me.DetailC_totpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_totprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_totpriceTextBox.Location = New System.Drawing.Point(100, 288)
        Me.DetailC_totpriceTextBox.Name = "DetailC_totpriceTextBox"
        Me.DetailC_totpriceTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_totpriceTextBox.TabIndex = 211
        '
        'DetailC_discTextBox
        '
        Me.DetailC_discTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_disc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_discTextBox.Location = New System.Drawing.Point(350, 288)
        Me.DetailC_discTextBox.Name = "DetailC_discTextBox"
        Me.DetailC_discTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_discTextBox.TabIndex = 212
        '
        'DetailC_funitpriceTextBox
        '
        Me.DetailC_funitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_funitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_funitpriceTextBox.Location = New System.Drawing.Point(600, 288)
        Me.DetailC_funitpriceTextBox.Name = "DetailC_funitpriceTextBox"
        Me.DetailC_funitpriceTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_funitpriceTextBox.TabIndex = 213
        '
        'DetailC_runitpriceTextBox
        '
        Me.DetailC_runitpriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_runitprice", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_runitpriceTextBox.Location = New System.Drawing.Point(100, 314)
        Me.DetailC_runitpriceTextBox.Name = "DetailC_runitpriceTextBox"
        Me.DetailC_runitpriceTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_runitpriceTextBox.TabIndex = 214
        '
        'DetailC_qtyordTextBox
        '
        Me.DetailC_qtyordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_qtyord", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_qtyordTextBox.Location = New System.Drawing.Point(350, 314)
        Me.DetailC_qtyordTextBox.Name = "DetailC_qtyordTextBox"
        Me.DetailC_qtyordTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_qtyordTextBox.TabIndex = 215
        '
        'DetailC_uomTextBox
        '
        Me.DetailC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_uomTextBox.MaxLength = 30
        Me.DetailC_uomTextBox.Location = New System.Drawing.Point(600, 314)
        Me.DetailC_uomTextBox.Name = "DetailC_uomTextBox"
        Me.DetailC_uomTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_uomTextBox.TabIndex = 216
        '
        'DetailC_keyidTextBox
        '
        Me.DetailC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_keyidTextBox.MaxLength = 12
        Me.DetailC_keyidTextBox.Location = New System.Drawing.Point(100, 340)
        Me.DetailC_keyidTextBox.Name = "DetailC_keyidTextBox"
        Me.DetailC_keyidTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_keyidTextBox.TabIndex = 217
        '
        'DetailC_outsidecutCheckBox
        '
        Me.DetailC_outsidecutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BomKitBindingSource, "c_outsidecut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_outsidecutCheckBox.AutoSize = True
        Me.DetailC_outsidecutCheckBox.Location = New System.Drawing.Point(255, 342)
        Me.DetailC_outsidecutCheckBox.Name = "DetailC_outsidecutCheckBox"
        Me.DetailC_outsidecutCheckBox.TabIndex = 218
        Me.DetailC_outsidecutCheckBox.Text = "Outsidecut"
        '
        'DetailC_chopsizeTextBox
        '
        Me.DetailC_chopsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_chopsize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_chopsizeTextBox.MaxLength = 25
        Me.DetailC_chopsizeTextBox.Location = New System.Drawing.Point(600, 340)
        Me.DetailC_chopsizeTextBox.Name = "DetailC_chopsizeTextBox"
        Me.DetailC_chopsizeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_chopsizeTextBox.TabIndex = 219
        '
        'DetailC_discamtTextBox
        '
        Me.DetailC_discamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_discamt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_discamtTextBox.Location = New System.Drawing.Point(100, 366)
        Me.DetailC_discamtTextBox.Name = "DetailC_discamtTextBox"
        Me.DetailC_discamtTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_discamtTextBox.TabIndex = 220
        '
        'DetailC_invtkeyidTextBox
        '
        Me.DetailC_invtkeyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_invtkeyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_invtkeyidTextBox.MaxLength = 30
        Me.DetailC_invtkeyidTextBox.Location = New System.Drawing.Point(350, 366)
        Me.DetailC_invtkeyidTextBox.Name = "DetailC_invtkeyidTextBox"
        Me.DetailC_invtkeyidTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_invtkeyidTextBox.TabIndex = 221
        '
        'DetailC_itemkeyTextBox
        '
        Me.DetailC_itemkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_itemkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_itemkeyTextBox.MaxLength = 15
        Me.DetailC_itemkeyTextBox.Location = New System.Drawing.Point(600, 366)
        Me.DetailC_itemkeyTextBox.Name = "DetailC_itemkeyTextBox"
        Me.DetailC_itemkeyTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_itemkeyTextBox.TabIndex = 222
        '
        'DetailC_sortkeyTextBox
        '
        Me.DetailC_sortkeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_sortkey", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sortkeyTextBox.MaxLength = 35
        Me.DetailC_sortkeyTextBox.Location = New System.Drawing.Point(100, 392)
        Me.DetailC_sortkeyTextBox.Name = "DetailC_sortkeyTextBox"
        Me.DetailC_sortkeyTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_sortkeyTextBox.TabIndex = 223
        '
        'DetailC_sortlockCheckBox
        '
        Me.DetailC_sortlockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BomKitBindingSource, "c_sortlock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_sortlockCheckBox.AutoSize = True
        Me.DetailC_sortlockCheckBox.Location = New System.Drawing.Point(255, 394)
        Me.DetailC_sortlockCheckBox.Name = "DetailC_sortlockCheckBox"
        Me.DetailC_sortlockCheckBox.TabIndex = 224
        Me.DetailC_sortlockCheckBox.Text = "Sortlock"
        '
        'DetailC_altidTextBox
        '
        Me.DetailC_altidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_altid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_altidTextBox.MaxLength = 1
        Me.DetailC_altidTextBox.Location = New System.Drawing.Point(600, 392)
        Me.DetailC_altidTextBox.Name = "DetailC_altidTextBox"
        Me.DetailC_altidTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_altidTextBox.TabIndex = 225
        '
        'DetailC_altqtyTextBox
        '
        Me.DetailC_altqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_altqty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_altqtyTextBox.Location = New System.Drawing.Point(100, 418)
        Me.DetailC_altqtyTextBox.Name = "DetailC_altqtyTextBox"
        Me.DetailC_altqtyTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_altqtyTextBox.TabIndex = 226
        '
        'DetailC_right3TextBox
        '
        Me.DetailC_right3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_right3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_right3TextBox.Location = New System.Drawing.Point(350, 418)
        Me.DetailC_right3TextBox.Name = "DetailC_right3TextBox"
        Me.DetailC_right3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_right3TextBox.TabIndex = 227
        '
        'DetailC_costTextBox
        '
        Me.DetailC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.DetailC_costTextBox.Location = New System.Drawing.Point(600, 418)
        Me.DetailC_costTextBox.Name = "DetailC_costTextBox"
        Me.DetailC_costTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_costTextBox.TabIndex = 228
        '
        'DetailC_typeTextBox
        '
        Me.DetailC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typeTextBox.MaxLength = 30
        Me.DetailC_typeTextBox.Location = New System.Drawing.Point(100, 444)
        Me.DetailC_typeTextBox.Name = "DetailC_typeTextBox"
        Me.DetailC_typeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_typeTextBox.TabIndex = 229
        '
        'DetailC_right2TextBox
        '
        Me.DetailC_right2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_right2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_right2TextBox.Location = New System.Drawing.Point(350, 444)
        Me.DetailC_right2TextBox.Name = "DetailC_right2TextBox"
        Me.DetailC_right2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_right2TextBox.TabIndex = 230
        '
        'DetailC_right1TextBox
        '
        Me.DetailC_right1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_right1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_right1TextBox.Location = New System.Drawing.Point(600, 444)
        Me.DetailC_right1TextBox.Name = "DetailC_right1TextBox"
        Me.DetailC_right1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_right1TextBox.TabIndex = 231
        '
        'DetailC_left3TextBox
        '
        Me.DetailC_left3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_left3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_left3TextBox.Location = New System.Drawing.Point(100, 470)
        Me.DetailC_left3TextBox.Name = "DetailC_left3TextBox"
        Me.DetailC_left3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_left3TextBox.TabIndex = 232
        '
        'DetailC_left2TextBox
        '
        Me.DetailC_left2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_left2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_left2TextBox.Location = New System.Drawing.Point(350, 470)
        Me.DetailC_left2TextBox.Name = "DetailC_left2TextBox"
        Me.DetailC_left2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_left2TextBox.TabIndex = 233
        '
        'DetailC_left1TextBox
        '
        Me.DetailC_left1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_left1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_left1TextBox.Location = New System.Drawing.Point(600, 470)
        Me.DetailC_left1TextBox.Name = "DetailC_left1TextBox"
        Me.DetailC_left1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_left1TextBox.TabIndex = 234
        '
        'DetailC_classTextBox
        '
        Me.DetailC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_classTextBox.MaxLength = 30
        Me.DetailC_classTextBox.Location = New System.Drawing.Point(100, 496)
        Me.DetailC_classTextBox.Name = "DetailC_classTextBox"
        Me.DetailC_classTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_classTextBox.TabIndex = 235
        '
        'DetailC_typesaleComboBox
        '
        Me.DetailC_typesaleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_typesale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_typesaleComboBox.DataSource = Me.SelOptionsBindingSourceKit
        Me.DetailC_typesaleComboBox.DisplayMember = "c_selname"
        Me.DetailC_typesaleComboBox.ValueMember = "c_selname"
        Me.DetailC_typesaleComboBox.FormattingEnabled = True
        Me.DetailC_typesaleComboBox.Location = New System.Drawing.Point(350, 496)
        Me.DetailC_typesaleComboBox.Name = "DetailC_typesaleComboBox"
        Me.DetailC_typesaleComboBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_typesaleComboBox.TabIndex = 236
        '
        'DetailC_descripTextBox
        '
        Me.DetailC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_descripTextBox.MaxLength = 50
        Me.DetailC_descripTextBox.Location = New System.Drawing.Point(600, 496)
        Me.DetailC_descripTextBox.Name = "DetailC_descripTextBox"
        Me.DetailC_descripTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_descripTextBox.TabIndex = 237
        '
        'DetailC_itemnoTextBox
        '
        Me.DetailC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BomKitBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DetailC_itemnoTextBox.MaxLength = 15
        Me.DetailC_itemnoTextBox.Location = New System.Drawing.Point(100, 522)
        Me.DetailC_itemnoTextBox.Name = "DetailC_itemnoTextBox"
        Me.DetailC_itemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.DetailC_itemnoTextBox.TabIndex = 238
        '
        'm_TotCost
        '
        Me.m_TotCost.Location = New System.Drawing.Point(350, 522)
        Me.m_TotCost.Name = "m_TotCost"
        Me.m_TotCost.Size = New System.Drawing.Size(120, 20)
        Me.m_TotCost.TabIndex = 239
        '
        'm_TotSale
        '
        Me.m_TotSale.Location = New System.Drawing.Point(600, 522)
        Me.m_TotSale.Name = "m_TotSale"
        Me.m_TotSale.Size = New System.Drawing.Size(120, 20)
        Me.m_TotSale.TabIndex = 240
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(5, 550)
        Me.Label67.Name = "Label67"
        Me.Label67.TabIndex = 241
        Me.Label67.Text = "Total Cost"
        '
        'ItemDeleteCmd
        '
        Me.ItemDeleteCmd.Location = New System.Drawing.Point(255, 548)
        Me.ItemDeleteCmd.Name = "ItemDeleteCmd"
        Me.ItemDeleteCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemDeleteCmd.TabIndex = 242
        Me.ItemDeleteCmd.Text = "Item Delete"
        Me.ItemDeleteCmd.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(505, 550)
        Me.Label66.Name = "Label66"
        Me.Label66.TabIndex = 243
        Me.Label66.Text = "Total Sale"
        '
        'ItemCancelCmd
        '
        Me.ItemCancelCmd.Location = New System.Drawing.Point(5, 574)
        Me.ItemCancelCmd.Name = "ItemCancelCmd"
        Me.ItemCancelCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemCancelCmd.TabIndex = 244
        Me.ItemCancelCmd.Text = "Item Cancel"
        Me.ItemCancelCmd.UseVisualStyleBackColor = True
        '
        'ItemApplyCmd
        '
        Me.ItemApplyCmd.Location = New System.Drawing.Point(255, 574)
        Me.ItemApplyCmd.Name = "ItemApplyCmd"
        Me.ItemApplyCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemApplyCmd.TabIndex = 245
        Me.ItemApplyCmd.Text = "Item Apply"
        Me.ItemApplyCmd.UseVisualStyleBackColor = True
        '
        'ItemAddCmd
        '
        Me.ItemAddCmd.Location = New System.Drawing.Point(505, 574)
        Me.ItemAddCmd.Name = "ItemAddCmd"
        Me.ItemAddCmd.Size = New System.Drawing.Size(100, 23)
        Me.ItemAddCmd.TabIndex = 246
        Me.ItemAddCmd.Text = "Item Add"
        Me.ItemAddCmd.UseVisualStyleBackColor = True
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Size = New System.Drawing.Size(10, 10)
        Me.ShapeContainer8.TabIndex = 247
        Me.ShapeContainer8.TabStop = False
        '
        'BomKitDataGridView
        '
        Me.BomKitDataGridView.AllowUserToAddRows = False
        Me.BomKitDataGridView.AllowUserToDeleteRows = False
        Me.BomKitDataGridView.AutoGenerateColumns = False
        Me.BomKitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BomKitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.c_chopsize, Me.DataGridViewTextBoxColumn57})
        Me.BomKitDataGridView.DataSource = Me.BomKitBindingSource
        Me.BomKitDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.BomKitDataGridView.MultiSelect = False
        Me.BomKitDataGridView.Name = "BomKitDataGridView"
        Me.BomKitDataGridView.ReadOnly = True
        Me.BomKitDataGridView.RowHeadersWidth = 20
        Me.BomKitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BomKitDataGridView.Size = New System.Drawing.Size(765, 200)
        Me.BomKitDataGridView.TabIndex = 248
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn48.HeaderText = "itemno"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 70
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn49.HeaderText = "descrip"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 120
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_typesale"
        Me.DataGridViewTextBoxColumn50.HeaderText = "typesale"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 70
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn51.HeaderText = "qtyord"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Width = 70
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn52.HeaderText = "uom"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Width = 70
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "c_runitprice"
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn53.HeaderText = "runitprice"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Width = 70
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "c_totprice"
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn54.HeaderText = "totprice"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Width = 70
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_cost"
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn55.HeaderText = "cost"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Width = 70
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "c_itemkey"
        Me.DataGridViewTextBoxColumn56.HeaderText = "itemkey"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 70
        '
        'c_chopsize
        '
        Me.c_chopsize.DataPropertyName = "c_chopsize"
        Me.c_chopsize.HeaderText = "chopsize"
        Me.c_chopsize.Name = "c_chopsize"
        Me.c_chopsize.ReadOnly = True
        Me.c_chopsize.Width = 70
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "c_sortkey"
        Me.DataGridViewTextBoxColumn57.HeaderText = "sortkey"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Width = 70
        '
        'ItemC_nonstockCheckBox
        '
        Me.ItemC_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSourceKit, "c_nonstock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_nonstockCheckBox.AutoSize = True
        Me.ItemC_nonstockCheckBox.Location = New System.Drawing.Point(5, 212)
        Me.ItemC_nonstockCheckBox.Name = "ItemC_nonstockCheckBox"
        Me.ItemC_nonstockCheckBox.TabIndex = 249
        Me.ItemC_nonstockCheckBox.Text = "Nonstock"
        '
        'ItemC_mcrabbetTextBox
        '
        Me.ItemC_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_mcrabbet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcrabbetTextBox.MaxLength = 50
        Me.ItemC_mcrabbetTextBox.Location = New System.Drawing.Point(350, 210)
        Me.ItemC_mcrabbetTextBox.Name = "ItemC_mcrabbetTextBox"
        Me.ItemC_mcrabbetTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_mcrabbetTextBox.TabIndex = 250
        '
        'ItemC_mcheightTextBox
        '
        Me.ItemC_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_mcheight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcheightTextBox.MaxLength = 50
        Me.ItemC_mcheightTextBox.Location = New System.Drawing.Point(600, 210)
        Me.ItemC_mcheightTextBox.Name = "ItemC_mcheightTextBox"
        Me.ItemC_mcheightTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_mcheightTextBox.TabIndex = 251
        '
        'ItemC_mcwidthTextBox
        '
        Me.ItemC_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_mcwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_mcwidthTextBox.MaxLength = 50
        Me.ItemC_mcwidthTextBox.Location = New System.Drawing.Point(100, 236)
        Me.ItemC_mcwidthTextBox.Name = "ItemC_mcwidthTextBox"
        Me.ItemC_mcwidthTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_mcwidthTextBox.TabIndex = 252
        '
        'ItemC_costTextBox
        '
        Me.ItemC_costTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_cost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_costTextBox.Location = New System.Drawing.Point(350, 236)
        Me.ItemC_costTextBox.Name = "ItemC_costTextBox"
        Me.ItemC_costTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_costTextBox.TabIndex = 253
        '
        'ItemC_frmtypeTextBox
        '
        Me.ItemC_frmtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_frmtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_frmtypeTextBox.MaxLength = 50
        Me.ItemC_frmtypeTextBox.Location = New System.Drawing.Point(600, 236)
        Me.ItemC_frmtypeTextBox.Name = "ItemC_frmtypeTextBox"
        Me.ItemC_frmtypeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_frmtypeTextBox.TabIndex = 254
        '
        'ItemC_colorTextBox
        '
        Me.ItemC_colorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_colorTextBox.MaxLength = 50
        Me.ItemC_colorTextBox.Location = New System.Drawing.Point(100, 262)
        Me.ItemC_colorTextBox.Name = "ItemC_colorTextBox"
        Me.ItemC_colorTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_colorTextBox.TabIndex = 255
        '
        'ItemC_classTextBox
        '
        Me.ItemC_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_classTextBox.MaxLength = 50
        Me.ItemC_classTextBox.Location = New System.Drawing.Point(350, 262)
        Me.ItemC_classTextBox.Name = "ItemC_classTextBox"
        Me.ItemC_classTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_classTextBox.TabIndex = 256
        '
        'ItemC_typeTextBox
        '
        Me.ItemC_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_typeTextBox.MaxLength = 50
        Me.ItemC_typeTextBox.Location = New System.Drawing.Point(600, 262)
        Me.ItemC_typeTextBox.Name = "ItemC_typeTextBox"
        Me.ItemC_typeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_typeTextBox.TabIndex = 257
        '
        'ItemC_iwidthTextBox
        '
        Me.ItemC_iwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_iwidth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_iwidthTextBox.MaxLength = 50
        Me.ItemC_iwidthTextBox.Location = New System.Drawing.Point(100, 288)
        Me.ItemC_iwidthTextBox.Name = "ItemC_iwidthTextBox"
        Me.ItemC_iwidthTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_iwidthTextBox.TabIndex = 258
        '
        'ItemC_dteprcchgTextBox
        '
        Me.ItemC_dteprcchgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_dteprcchg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_dteprcchgTextBox.Location = New System.Drawing.Point(350, 288)
        Me.ItemC_dteprcchgTextBox.Name = "ItemC_dteprcchgTextBox"
        Me.ItemC_dteprcchgTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_dteprcchgTextBox.TabIndex = 259
        '
        'ItemC_altitemsTextBox
        '
        Me.ItemC_altitemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altitems", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altitemsTextBox.MaxLength = 250
        Me.ItemC_altitemsTextBox.Location = New System.Drawing.Point(600, 288)
        Me.ItemC_altitemsTextBox.Name = "ItemC_altitemsTextBox"
        Me.ItemC_altitemsTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altitemsTextBox.TabIndex = 260
        '
        'ItemC_auxitemnoTextBox
        '
        Me.ItemC_auxitemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_auxitemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_auxitemnoTextBox.MaxLength = 50
        Me.ItemC_auxitemnoTextBox.Location = New System.Drawing.Point(100, 314)
        Me.ItemC_auxitemnoTextBox.Name = "ItemC_auxitemnoTextBox"
        Me.ItemC_auxitemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_auxitemnoTextBox.TabIndex = 261
        '
        'ItemC_keyidTextBox
        '
        Me.ItemC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_keyidTextBox.MaxLength = 30
        Me.ItemC_keyidTextBox.Location = New System.Drawing.Point(350, 314)
        Me.ItemC_keyidTextBox.Name = "ItemC_keyidTextBox"
        Me.ItemC_keyidTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_keyidTextBox.TabIndex = 262
        '
        'ItemC_vpartnoTextBox
        '
        Me.ItemC_vpartnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_vpartno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_vpartnoTextBox.MaxLength = 50
        Me.ItemC_vpartnoTextBox.Location = New System.Drawing.Point(600, 314)
        Me.ItemC_vpartnoTextBox.Name = "ItemC_vpartnoTextBox"
        Me.ItemC_vpartnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_vpartnoTextBox.TabIndex = 263
        '
        'ItemC_catalogTextBox
        '
        Me.ItemC_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_catalog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_catalogTextBox.MaxLength = 50
        Me.ItemC_catalogTextBox.Location = New System.Drawing.Point(100, 340)
        Me.ItemC_catalogTextBox.Name = "ItemC_catalogTextBox"
        Me.ItemC_catalogTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_catalogTextBox.TabIndex = 264
        '
        'ItemC_vendnoTextBox
        '
        Me.ItemC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_vendno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_vendnoTextBox.MaxLength = 6
        Me.ItemC_vendnoTextBox.Location = New System.Drawing.Point(350, 340)
        Me.ItemC_vendnoTextBox.Name = "ItemC_vendnoTextBox"
        Me.ItemC_vendnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_vendnoTextBox.TabIndex = 265
        '
        'ItemC_descripTextBox
        '
        Me.ItemC_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_descripTextBox.MaxLength = 100
        Me.ItemC_descripTextBox.Location = New System.Drawing.Point(600, 340)
        Me.ItemC_descripTextBox.Name = "ItemC_descripTextBox"
        Me.ItemC_descripTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_descripTextBox.TabIndex = 266
        '
        'ItemC_itemnoTextBox
        '
        Me.ItemC_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_itemnoTextBox.MaxLength = 15
        Me.ItemC_itemnoTextBox.Location = New System.Drawing.Point(100, 366)
        Me.ItemC_itemnoTextBox.Name = "ItemC_itemnoTextBox"
        Me.ItemC_itemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_itemnoTextBox.TabIndex = 267
        '
        'CmdItemUnit5
        '
        Me.CmdItemUnit5.AutoSize = True
        Me.CmdItemUnit5.Location = New System.Drawing.Point(255, 368)
        Me.CmdItemUnit5.Name = "CmdItemUnit5"
        Me.CmdItemUnit5.TabIndex = 268
        Me.CmdItemUnit5.Text = "Item Unit5"
        '
        'CmdItemUnit4
        '
        Me.CmdItemUnit4.AutoSize = True
        Me.CmdItemUnit4.Location = New System.Drawing.Point(505, 368)
        Me.CmdItemUnit4.Name = "CmdItemUnit4"
        Me.CmdItemUnit4.TabIndex = 269
        Me.CmdItemUnit4.Text = "Item Unit4"
        '
        'CmdItemUnit3
        '
        Me.CmdItemUnit3.AutoSize = True
        Me.CmdItemUnit3.Location = New System.Drawing.Point(5, 394)
        Me.CmdItemUnit3.Name = "CmdItemUnit3"
        Me.CmdItemUnit3.TabIndex = 270
        Me.CmdItemUnit3.Text = "Item Unit3"
        '
        'CmdItemUnit2
        '
        Me.CmdItemUnit2.AutoSize = True
        Me.CmdItemUnit2.Location = New System.Drawing.Point(255, 394)
        Me.CmdItemUnit2.Name = "CmdItemUnit2"
        Me.CmdItemUnit2.TabIndex = 271
        Me.CmdItemUnit2.Text = "Item Unit2"
        '
        'CmdItemUnit1
        '
        Me.CmdItemUnit1.AutoSize = True
        Me.CmdItemUnit1.Location = New System.Drawing.Point(505, 394)
        Me.CmdItemUnit1.Name = "CmdItemUnit1"
        Me.CmdItemUnit1.TabIndex = 272
        Me.CmdItemUnit1.Text = "Item Unit1"
        '
        'CmdSetItem
        '
        Me.CmdSetItem.Location = New System.Drawing.Point(5, 418)
        Me.CmdSetItem.Name = "CmdSetItem"
        Me.CmdSetItem.Size = New System.Drawing.Size(100, 23)
        Me.CmdSetItem.TabIndex = 273
        Me.CmdSetItem.Text = "Set Item"
        Me.CmdSetItem.UseVisualStyleBackColor = True
        '
        'ItemC_altuom3TextBox
        '
        Me.ItemC_altuom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altuom3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom3TextBox.MaxLength = 50
        Me.ItemC_altuom3TextBox.Location = New System.Drawing.Point(350, 418)
        Me.ItemC_altuom3TextBox.Name = "ItemC_altuom3TextBox"
        Me.ItemC_altuom3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altuom3TextBox.TabIndex = 274
        '
        'ItemC_altuom2TextBox
        '
        Me.ItemC_altuom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altuom2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom2TextBox.MaxLength = 50
        Me.ItemC_altuom2TextBox.Location = New System.Drawing.Point(600, 418)
        Me.ItemC_altuom2TextBox.Name = "ItemC_altuom2TextBox"
        Me.ItemC_altuom2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altuom2TextBox.TabIndex = 275
        '
        'ItemC_altuom1TextBox
        '
        Me.ItemC_altuom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altuom1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altuom1TextBox.MaxLength = 50
        Me.ItemC_altuom1TextBox.Location = New System.Drawing.Point(100, 444)
        Me.ItemC_altuom1TextBox.Name = "ItemC_altuom1TextBox"
        Me.ItemC_altuom1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altuom1TextBox.TabIndex = 276
        '
        'ItemC_uomTextBox
        '
        Me.ItemC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_uom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_uomTextBox.MaxLength = 50
        Me.ItemC_uomTextBox.Location = New System.Drawing.Point(350, 444)
        Me.ItemC_uomTextBox.Name = "ItemC_uomTextBox"
        Me.ItemC_uomTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_uomTextBox.TabIndex = 277
        '
        'ItemC_altqty2TextBox
        '
        Me.ItemC_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty2TextBox.Location = New System.Drawing.Point(600, 444)
        Me.ItemC_altqty2TextBox.Name = "ItemC_altqty2TextBox"
        Me.ItemC_altqty2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altqty2TextBox.TabIndex = 278
        '
        'ItemC_altqty1TextBox
        '
        Me.ItemC_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty1TextBox.Location = New System.Drawing.Point(100, 470)
        Me.ItemC_altqty1TextBox.Name = "ItemC_altqty1TextBox"
        Me.ItemC_altqty1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altqty1TextBox.TabIndex = 279
        '
        'ItemC_price5TextBox
        '
        Me.ItemC_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_price5TextBox.Location = New System.Drawing.Point(350, 470)
        Me.ItemC_price5TextBox.Name = "ItemC_price5TextBox"
        Me.ItemC_price5TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_price5TextBox.TabIndex = 280
        '
        'ItemC_price3TextBox
        '
        Me.ItemC_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_price3TextBox.Location = New System.Drawing.Point(600, 470)
        Me.ItemC_price3TextBox.Name = "ItemC_price3TextBox"
        Me.ItemC_price3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_price3TextBox.TabIndex = 281
        '
        'ItemC_price2TextBox
        '
        Me.ItemC_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_price2TextBox.Location = New System.Drawing.Point(100, 496)
        Me.ItemC_price2TextBox.Name = "ItemC_price2TextBox"
        Me.ItemC_price2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_price2TextBox.TabIndex = 282
        '
        'ItemC_price1TextBox
        '
        Me.ItemC_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_price1TextBox.Location = New System.Drawing.Point(350, 496)
        Me.ItemC_price1TextBox.Name = "ItemC_price1TextBox"
        Me.ItemC_price1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_price1TextBox.TabIndex = 283
        '
        'ItemC_discontinuedCheckBox
        '
        Me.ItemC_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSourceKit, "c_discontinued", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_discontinuedCheckBox.AutoSize = True
        Me.ItemC_discontinuedCheckBox.Location = New System.Drawing.Point(505, 498)
        Me.ItemC_discontinuedCheckBox.Name = "ItemC_discontinuedCheckBox"
        Me.ItemC_discontinuedCheckBox.TabIndex = 284
        Me.ItemC_discontinuedCheckBox.Text = "Discontinued"
        '
        'ItemC_altqty4TextBox
        '
        Me.ItemC_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty4TextBox.Location = New System.Drawing.Point(100, 522)
        Me.ItemC_altqty4TextBox.Name = "ItemC_altqty4TextBox"
        Me.ItemC_altqty4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altqty4TextBox.TabIndex = 285
        '
        'ItemC_altqty3TextBox
        '
        Me.ItemC_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ItemC_altqty3TextBox.Location = New System.Drawing.Point(350, 522)
        Me.ItemC_altqty3TextBox.Name = "ItemC_altqty3TextBox"
        Me.ItemC_altqty3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altqty3TextBox.TabIndex = 286
        '
        'ItemC_altprice4TextBox
        '
        Me.ItemC_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_altprice4TextBox.Location = New System.Drawing.Point(600, 522)
        Me.ItemC_altprice4TextBox.Name = "ItemC_altprice4TextBox"
        Me.ItemC_altprice4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altprice4TextBox.TabIndex = 287
        '
        'ItemC_altprice3TextBox
        '
        Me.ItemC_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_altprice3TextBox.Location = New System.Drawing.Point(100, 548)
        Me.ItemC_altprice3TextBox.Name = "ItemC_altprice3TextBox"
        Me.ItemC_altprice3TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altprice3TextBox.TabIndex = 288
        '
        'ItemC_altprice2TextBox
        '
        Me.ItemC_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_altprice2TextBox.Location = New System.Drawing.Point(350, 548)
        Me.ItemC_altprice2TextBox.Name = "ItemC_altprice2TextBox"
        Me.ItemC_altprice2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altprice2TextBox.TabIndex = 289
        '
        'ItemC_altprice1TextBox
        '
        Me.ItemC_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_altprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_altprice1TextBox.Location = New System.Drawing.Point(600, 548)
        Me.ItemC_altprice1TextBox.Name = "ItemC_altprice1TextBox"
        Me.ItemC_altprice1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_altprice1TextBox.TabIndex = 290
        '
        'ItemC_price4TextBox
        '
        Me.ItemC_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSourceKit, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.ItemC_price4TextBox.Location = New System.Drawing.Point(100, 574)
        Me.ItemC_price4TextBox.Name = "ItemC_price4TextBox"
        Me.ItemC_price4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.ItemC_price4TextBox.TabIndex = 291
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Size = New System.Drawing.Size(10, 10)
        Me.ShapeContainer7.TabIndex = 292
        Me.ShapeContainer7.TabStop = False
        '
        'm_KitCatalogRadio
        '
        Me.m_KitCatalogRadio.AutoSize = True
        Me.m_KitCatalogRadio.Location = New System.Drawing.Point(255, 576)
        Me.m_KitCatalogRadio.Name = "m_KitCatalogRadio"
        Me.m_KitCatalogRadio.TabIndex = 293
        Me.m_KitCatalogRadio.Text = "Kit Catalog"
        '
        'm_KitAuxRadio
        '
        Me.m_KitAuxRadio.AutoSize = True
        Me.m_KitAuxRadio.Location = New System.Drawing.Point(505, 576)
        Me.m_KitAuxRadio.Name = "m_KitAuxRadio"
        Me.m_KitAuxRadio.TabIndex = 294
        Me.m_KitAuxRadio.Text = "Kit Aux"
        '
        'm_KitvpnRadio
        '
        Me.m_KitvpnRadio.AutoSize = True
        Me.m_KitvpnRadio.Location = New System.Drawing.Point(5, 602)
        Me.m_KitvpnRadio.Name = "m_KitvpnRadio"
        Me.m_KitvpnRadio.TabIndex = 295
        Me.m_KitvpnRadio.Text = "Kitvpn"
        '
        'm_KitDescripRadio
        '
        Me.m_KitDescripRadio.AutoSize = True
        Me.m_KitDescripRadio.Location = New System.Drawing.Point(255, 602)
        Me.m_KitDescripRadio.Name = "m_KitDescripRadio"
        Me.m_KitDescripRadio.TabIndex = 296
        Me.m_KitDescripRadio.Text = "Kit Descrip"
        '
        'm_KitItemNoRadio
        '
        Me.m_KitItemNoRadio.AutoSize = True
        Me.m_KitItemNoRadio.Location = New System.Drawing.Point(505, 602)
        Me.m_KitItemNoRadio.Name = "m_KitItemNoRadio"
        Me.m_KitItemNoRadio.TabIndex = 297
        Me.m_KitItemNoRadio.Text = "Kit Item No"
        '
        'm_KitFilterID
        '
        Me.m_KitFilterID.Location = New System.Drawing.Point(100, 626)
        Me.m_KitFilterID.Name = "m_KitFilterID"
        Me.m_KitFilterID.Size = New System.Drawing.Size(120, 20)
        Me.m_KitFilterID.TabIndex = 298
        '
        'KitInvtDataGridView
        '
        Me.KitInvtDataGridView.AllowUserToAddRows = False
        Me.KitInvtDataGridView.AllowUserToDeleteRows = False
        Me.KitInvtDataGridView.AutoGenerateColumns = False
        Me.KitInvtDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KitInvtDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn85})
        Me.KitInvtDataGridView.DataSource = Me.InventoryBindingSourceKit
        Me.KitInvtDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.KitInvtDataGridView.MultiSelect = False
        Me.KitInvtDataGridView.Name = "KitInvtDataGridView"
        Me.KitInvtDataGridView.ReadOnly = True
        Me.KitInvtDataGridView.RowHeadersWidth = 20
        Me.KitInvtDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KitInvtDataGridView.Size = New System.Drawing.Size(765, 200)
        Me.KitInvtDataGridView.TabIndex = 299
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn58.HeaderText = "itemno"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Width = 70
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn59.HeaderText = "descrip"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Width = 120
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "c_class"
        Me.DataGridViewTextBoxColumn60.HeaderText = "class"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Width = 70
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "c_type"
        Me.DataGridViewTextBoxColumn61.HeaderText = "type"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Width = 70
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn63.HeaderText = "uom"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        Me.DataGridViewTextBoxColumn63.Width = 70
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "c_price1"
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn64.HeaderText = "price1"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        Me.DataGridViewTextBoxColumn64.Width = 70
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "c_price2"
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn65.HeaderText = "price2"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        Me.DataGridViewTextBoxColumn65.Width = 70
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "c_price3"
        Me.DataGridViewTextBoxColumn66.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn66.HeaderText = "price3"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        Me.DataGridViewTextBoxColumn66.Width = 70
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "c_price4"
        Me.DataGridViewTextBoxColumn71.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn71.HeaderText = "price4"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Width = 70
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "c_price5"
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn80.HeaderText = "price5"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Width = 70
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "c_cost"
        Me.DataGridViewTextBoxColumn85.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn85.HeaderText = "cost"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Width = 70
        '
        'CmdWIPButton
        '
        Me.CmdWIPButton.Location = New System.Drawing.Point(417, 5)
        Me.CmdWIPButton.Name = "CmdWIPButton"
        Me.CmdWIPButton.Size = New System.Drawing.Size(100, 23)
        Me.CmdWIPButton.TabIndex = 300
        Me.CmdWIPButton.Text = "WIP"
        Me.CmdWIPButton.UseVisualStyleBackColor = True
        '
        'C_pouomComboBox
        '
        Me.C_pouomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_pouom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_pouomComboBox.DataSource = Me.LookUp1BindingSourceUOMpo
        Me.C_pouomComboBox.DisplayMember = "c_selname"
        Me.C_pouomComboBox.ValueMember = "c_selname"
        Me.C_pouomComboBox.FormattingEnabled = True
        Me.C_pouomComboBox.Location = New System.Drawing.Point(600, 424)
        Me.C_pouomComboBox.Name = "C_pouomComboBox"
        Me.C_pouomComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_pouomComboBox.TabIndex = 301
        '
        'C_poaltqtyTextBox
        '
        Me.C_poaltqtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_poaltqty", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_poaltqtyTextBox.Location = New System.Drawing.Point(100, 450)
        Me.C_poaltqtyTextBox.Name = "C_poaltqtyTextBox"
        Me.C_poaltqtyTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_poaltqtyTextBox.TabIndex = 302
        '
        'C_spare4TextBox
        '
        Me.C_spare4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_spare4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_spare4TextBox.Location = New System.Drawing.Point(100, 346)
        Me.C_spare4TextBox.Name = "C_spare4TextBox"
        Me.C_spare4TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_spare4TextBox.TabIndex = 303
        '
        'C_spare3CheckBox
        '
        Me.C_spare3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_spare3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_spare3CheckBox.AutoSize = True
        Me.C_spare3CheckBox.Location = New System.Drawing.Point(255, 348)
        Me.C_spare3CheckBox.Name = "C_spare3CheckBox"
        Me.C_spare3CheckBox.TabIndex = 304
        Me.C_spare3CheckBox.Text = "Spare3"
        '
        'C_spare2TextBox
        '
        Me.C_spare2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_spare2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_spare2TextBox.MaxLength = 50
        Me.C_spare2TextBox.Location = New System.Drawing.Point(600, 346)
        Me.C_spare2TextBox.Name = "C_spare2TextBox"
        Me.C_spare2TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_spare2TextBox.TabIndex = 305
        '
        'C_spare1TextBox
        '
        Me.C_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_spare1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_spare1TextBox.Location = New System.Drawing.Point(100, 372)
        Me.C_spare1TextBox.Name = "C_spare1TextBox"
        Me.C_spare1TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_spare1TextBox.TabIndex = 306
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(612, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 307
        Me.Label1.Text = ""
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(807, 5)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelEdit.TabIndex = 308
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(222, 31)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(100, 23)
        Me.CmdApply.TabIndex = 309
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(417, 31)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdEdit.TabIndex = 310
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Location = New System.Drawing.Point(10, 5)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 311
        Me.FormHeader.Text = "Inventory File"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.InventoryBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 665)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(1010, 25)
        Me.BaseBindingNavigator.TabIndex = 312
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.MainTab)
        Me.TabControl1.Controls.Add(Me.HistoryTab)
        Me.TabControl1.Controls.Add(Me.AdjustTab)
        Me.TabControl1.Controls.Add(Me.PopUpsTab)
        Me.TabControl1.Controls.Add(Me.AltVendorTab)
        Me.TabControl1.Controls.Add(Me.DetailSalesTab)
        Me.TabControl1.Controls.Add(Me.KitTab)
        Me.TabControl1.Location = New System.Drawing.Point(222, 115)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(783, 543)
        Me.TabControl1.TabIndex = 313
        '
        'MainTab
        '
        Panel_MainTab.Controls.Add(Me.C_iwidthComboBox)
        Panel_MainTab.Controls.Add(Me.C_typeComboBox)
        Panel_MainTab.Controls.Add(Me.C_locationTextBox)
        Panel_MainTab.Controls.Add(Me.C_taxableCheckBox)
        Panel_MainTab.Controls.Add(Me.C_nonstockCheckBox)
        Panel_MainTab.Controls.Add(Me.C_type2TextBox)
        Panel_MainTab.Controls.Add(Me.C_catalogTextBox)
        Panel_MainTab.Controls.Add(Me.C_vendnoTextBox)
        Panel_MainTab.Controls.Add(Me.C_vpartnoTextBox)
        Panel_MainTab.Controls.Add(Me.C_auxitemnoTextBox)
        Panel_MainTab.Controls.Add(Me.C_price2TextBox)
        Panel_MainTab.Controls.Add(Me.C_price1TextBox)
        Panel_MainTab.Controls.Add(Me.C_price4TextBox)
        Panel_MainTab.Controls.Add(Me.C_price3TextBox)
        Panel_MainTab.Controls.Add(Me.C_price5TextBox)
        Panel_MainTab.Controls.Add(Me.C_altprice1TextBox)
        Panel_MainTab.Controls.Add(Me.C_altprice3TextBox)
        Panel_MainTab.Controls.Add(Me.C_altprice2TextBox)
        Panel_MainTab.Controls.Add(Me.C_altprice4TextBox)
        Panel_MainTab.Controls.Add(Me.C_uomComboBox)
        Panel_MainTab.Controls.Add(Me.C_altuom1ComboBox)
        Panel_MainTab.Controls.Add(Me.C_altuom2ComboBox)
        Panel_MainTab.Controls.Add(Me.C_altuom3ComboBox)
        Panel_MainTab.Controls.Add(Me.C_altqty1TextBox)
        Panel_MainTab.Controls.Add(Me.C_altqty4TextBox)
        Panel_MainTab.Controls.Add(Me.C_altqty3TextBox)
        Panel_MainTab.Controls.Add(Me.C_altqty2TextBox)
        Panel_MainTab.Controls.Add(Me.C_altdisc2CheckBox)
        Panel_MainTab.Controls.Add(Me.C_altdisc1CheckBox)
        Panel_MainTab.Controls.Add(Me.C_altdisc4CheckBox)
        Panel_MainTab.Controls.Add(Me.C_altdisc3CheckBox)
        Panel_MainTab.Controls.Add(Me.m_reorderTextBox)
        Panel_MainTab.Controls.Add(Me.m_AvailableTextBox)
        Panel_MainTab.Controls.Add(Me.m_alocTextBox)
        Panel_MainTab.Controls.Add(Me.m_onhandTextBox)
        Panel_MainTab.Controls.Add(Me.m_onorderTextBox)
        Panel_MainTab.Controls.Add(Me.m_pointlockCheckBox)
        Panel_MainTab.Controls.Add(Me.m_dtepoetaTextBox)
        Panel_MainTab.Controls.Add(Me.C_activeCheckBox)
        Panel_MainTab.Controls.Add(Me.C_dteprcchgTextBox)
        Panel_MainTab.Controls.Add(Me.C_dtepoetaTextBox)
        Panel_MainTab.Controls.Add(Me.C_pointlockCheckBox)
        Panel_MainTab.Controls.Add(Me.C_alocTextBox)
        Panel_MainTab.Controls.Add(Me.C_onorderTextBox)
        Panel_MainTab.Controls.Add(Me.C_reorderTextBox)
        Panel_MainTab.Controls.Add(Me.C_dtelstpoTextBox)
        Panel_MainTab.Controls.Add(Me.C_costTextBox)
        Panel_MainTab.Controls.Add(Me.C_eoqTextBox)
        Panel_MainTab.Controls.Add(Me.CmdReset)
        Panel_MainTab.Controls.Add(Me.C_discontinuedCheckBox)
        Panel_MainTab.Controls.Add(Me.C_pouomComboBox)
        Panel_MainTab.Controls.Add(Me.C_poaltqtyTextBox)
        Panel_MainTab.Controls.Add(Me.C_dteupdatedTextbox)
        Panel_MainTab.Controls.Add(Me.C_dteaddedTextBox)
        Panel_MainTab.Controls.Add(Me.ShapeContainer2)
        Panel_MainTab.Controls.Add(Me.C_classComboBox)
        Panel_MainTab.Controls.Add(Me.C_costshpTextBox)
        Panel_MainTab.Controls.Add(Label_C_iwidthComboBox)
        Panel_MainTab.Controls.Add(Label_C_typeComboBox)
        Panel_MainTab.Controls.Add(Label_C_locationTextBox)
        Panel_MainTab.Controls.Add(Label_C_type2TextBox)
        Panel_MainTab.Controls.Add(Label_C_catalogTextBox)
        Panel_MainTab.Controls.Add(Label_C_vendnoTextBox)
        Panel_MainTab.Controls.Add(Label_C_vpartnoTextBox)
        Panel_MainTab.Controls.Add(Label_C_auxitemnoTextBox)
        Panel_MainTab.Controls.Add(Label_C_price2TextBox)
        Panel_MainTab.Controls.Add(Label_C_price1TextBox)
        Panel_MainTab.Controls.Add(Label_C_price4TextBox)
        Panel_MainTab.Controls.Add(Label_C_price3TextBox)
        Panel_MainTab.Controls.Add(Label_C_price5TextBox)
        Panel_MainTab.Controls.Add(Label_C_altprice1TextBox)
        Panel_MainTab.Controls.Add(Label_C_altprice3TextBox)
        Panel_MainTab.Controls.Add(Label_C_altprice2TextBox)
        Panel_MainTab.Controls.Add(Label_C_altprice4TextBox)
        Panel_MainTab.Controls.Add(Label_C_uomComboBox)
        Panel_MainTab.Controls.Add(Label_C_altuom1ComboBox)
        Panel_MainTab.Controls.Add(Label_C_altuom2ComboBox)
        Panel_MainTab.Controls.Add(Label_C_altuom3ComboBox)
        Panel_MainTab.Controls.Add(Label_C_altqty1TextBox)
        Panel_MainTab.Controls.Add(Label_C_altqty4TextBox)
        Panel_MainTab.Controls.Add(Label_C_altqty3TextBox)
        Panel_MainTab.Controls.Add(Label_C_altqty2TextBox)
        Panel_MainTab.Controls.Add(Label_m_reorderTextBox)
        Panel_MainTab.Controls.Add(Label_m_AvailableTextBox)
        Panel_MainTab.Controls.Add(Label_m_alocTextBox)
        Panel_MainTab.Controls.Add(Label_m_onhandTextBox)
        Panel_MainTab.Controls.Add(Label_m_onorderTextBox)
        Panel_MainTab.Controls.Add(Label_m_dtepoetaTextBox)
        Panel_MainTab.Controls.Add(Label_C_dteprcchgTextBox)
        Panel_MainTab.Controls.Add(Label_C_dtepoetaTextBox)
        Panel_MainTab.Controls.Add(Label_C_alocTextBox)
        Panel_MainTab.Controls.Add(Label_C_onorderTextBox)
        Panel_MainTab.Controls.Add(Label_C_reorderTextBox)
        Panel_MainTab.Controls.Add(Label_C_dtelstpoTextBox)
        Panel_MainTab.Controls.Add(Label_C_costTextBox)
        Panel_MainTab.Controls.Add(Label_C_eoqTextBox)
        Panel_MainTab.Controls.Add(Label_C_pouomComboBox)
        Panel_MainTab.Controls.Add(Label_C_poaltqtyTextBox)
        Panel_MainTab.Controls.Add(Label_C_dteupdatedTextbox)
        Panel_MainTab.Controls.Add(Label_C_dteaddedTextBox)
        Panel_MainTab.Controls.Add(Label_C_classComboBox)
        Panel_MainTab.Controls.Add(Label_C_costshpTextBox)
        Panel_MainTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_MainTab.Name = "Panel_MainTab"
        Panel_MainTab.TabIndex = 0
        Me.MainTab.Controls.Add(Panel_MainTab)
        Me.MainTab.Location = New System.Drawing.Point(4, 22)
        Me.MainTab.Name = "MainTab"
        Me.MainTab.Padding = New System.Windows.Forms.Padding(3)
        Me.MainTab.Size = New System.Drawing.Size(775, 517)
        Me.MainTab.TabIndex = 314
        Me.MainTab.Text = "Main"
        Me.MainTab.UseVisualStyleBackColor = True
        '
        'HistoryTab
        '
        Panel_HistoryTab.Controls.Add(Me.C_prev12TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev11TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev10TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev09TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev08TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev07TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev06TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev05TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev04TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev03TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev02TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prev01TextBox)
        Panel_HistoryTab.Controls.Add(Me.vp_PrevTotalTextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last12TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last11TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last10TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last09TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last08TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last07TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last06TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last05TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last04TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last03TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last02TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_last01TextBox)
        Panel_HistoryTab.Controls.Add(Me.vp_LastTotalTextBox)
        Panel_HistoryTab.Controls.Add(Me.vp_CurtTotalTextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt12TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt11TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt10TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt08TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt07TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt06TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt05TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt04TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt03TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt02TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt09TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt01TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq12TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq11TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq10TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq09TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq08TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq07TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq06TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq05TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq04TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq03TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq02TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_lastq01TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq12TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq11TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq10TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq08TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq07TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq06TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq05TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq04TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq03TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq02TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq09TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq01TextBox)
        Panel_HistoryTab.Controls.Add(Me.vp_LastQTotalTextBox)
        Panel_HistoryTab.Controls.Add(Me.vp_CurtQTotalTextBox)
        Panel_HistoryTab.Controls.Add(Me.ShapeContainer4)
        Panel_HistoryTab.Controls.Add(Me.m_MtlyAverageTextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curtq13TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_curt13TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq04TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq02TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq03TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq01TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq06TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq05TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq11TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq10TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq09TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq08TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq07TextBox)
        Panel_HistoryTab.Controls.Add(Me.C_prevq12TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev12TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev11TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev10TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev09TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev08TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev07TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev06TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev05TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev04TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev03TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev02TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prev01TextBox)
        Panel_HistoryTab.Controls.Add(Label_vp_PrevTotalTextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last12TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last11TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last10TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last09TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last08TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last07TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last06TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last05TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last04TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last03TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last02TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_last01TextBox)
        Panel_HistoryTab.Controls.Add(Label_vp_LastTotalTextBox)
        Panel_HistoryTab.Controls.Add(Label_vp_CurtTotalTextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt12TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt11TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt10TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt08TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt07TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt06TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt05TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt04TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt03TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt02TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt09TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt01TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq12TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq11TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq10TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq09TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq08TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq07TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq06TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq05TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq04TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq03TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq02TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_lastq01TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq12TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq11TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq10TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq08TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq07TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq06TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq05TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq04TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq03TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq02TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq09TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq01TextBox)
        Panel_HistoryTab.Controls.Add(Label_vp_LastQTotalTextBox)
        Panel_HistoryTab.Controls.Add(Label_vp_CurtQTotalTextBox)
        Panel_HistoryTab.Controls.Add(Label_m_MtlyAverageTextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curtq13TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_curt13TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq04TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq02TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq03TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq01TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq06TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq05TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq11TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq10TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq09TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq08TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq07TextBox)
        Panel_HistoryTab.Controls.Add(Label_C_prevq12TextBox)
        Panel_HistoryTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_HistoryTab.Name = "Panel_HistoryTab"
        Panel_HistoryTab.TabIndex = 0
        Me.HistoryTab.Controls.Add(Panel_HistoryTab)
        Me.HistoryTab.Location = New System.Drawing.Point(4, 22)
        Me.HistoryTab.Name = "HistoryTab"
        Me.HistoryTab.Padding = New System.Windows.Forms.Padding(3)
        Me.HistoryTab.Size = New System.Drawing.Size(775, 517)
        Me.HistoryTab.TabIndex = 315
        Me.HistoryTab.Text = "History"
        Me.HistoryTab.UseVisualStyleBackColor = True
        '
        'AdjustTab
        '
        Panel_AdjustTab.Controls.Add(Me.C_onhandTextBox)
        Panel_AdjustTab.Controls.Add(Me.m_AdjustNoteTextBox)
        Panel_AdjustTab.Controls.Add(Me.AdjustDataGridView)
        Panel_AdjustTab.Controls.Add(Me.m_AvailableTextBox2)
        Panel_AdjustTab.Controls.Add(Me.ShapeContainer6)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustvaronhandTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustnewonhandTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustoldonhandTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustpostdteTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustwarehouseTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustitemnoTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustkeyidTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustuseridTextBox)
        Panel_AdjustTab.Controls.Add(Me.C_AdjustnoteTextBox)
        Panel_AdjustTab.Controls.Add(Me.m_AdjustOldOnHandTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_onhandTextBox)
        Panel_AdjustTab.Controls.Add(Label_m_AdjustNoteTextBox)
        Panel_AdjustTab.Controls.Add(Label_m_AvailableTextBox2)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustvaronhandTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustnewonhandTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustoldonhandTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustpostdteTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustwarehouseTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustitemnoTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustkeyidTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustuseridTextBox)
        Panel_AdjustTab.Controls.Add(Label_C_AdjustnoteTextBox)
        Panel_AdjustTab.Controls.Add(Label_m_AdjustOldOnHandTextBox)
        Panel_AdjustTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_AdjustTab.Name = "Panel_AdjustTab"
        Panel_AdjustTab.TabIndex = 0
        Me.AdjustTab.Controls.Add(Panel_AdjustTab)
        Me.AdjustTab.Location = New System.Drawing.Point(4, 22)
        Me.AdjustTab.Name = "AdjustTab"
        Me.AdjustTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AdjustTab.Size = New System.Drawing.Size(775, 517)
        Me.AdjustTab.TabIndex = 316
        Me.AdjustTab.Text = "Adjust"
        Me.AdjustTab.UseVisualStyleBackColor = True
        '
        'PopUpsTab
        '
        Panel_PopUpsTab.Controls.Add(Me.C_altitemsTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_wasteTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_colorComboBox)
        Panel_PopUpsTab.Controls.Add(Me.C_websiteCheckBox)
        Panel_PopUpsTab.Controls.Add(Me.C_webtypeComboBox)
        Panel_PopUpsTab.Controls.Add(Me.C_webimageTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_lstsyncTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_avgboxTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_qty5TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_qty4TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_qty3TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_qty2TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_qty1TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_disc5TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_disc4TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_disc3TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_disc2TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_disc1TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_frmtypeComboBox)
        Panel_PopUpsTab.Controls.Add(Me.C_mcrabbetTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_mcheightTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_mcwidthTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_misc05TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_misc04TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_misc03TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_misc02TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_misc01TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_ml3TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_ml2TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_ml1TextBox)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdWidth)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdRabbet)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdHeight)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdMisc2)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdMisc1)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdMisc5)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdMisc4)
        Panel_PopUpsTab.Controls.Add(Me.ComtCmdMisc3)
        Panel_PopUpsTab.Controls.Add(Me.C_popcodeTextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_spare4TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_spare3CheckBox)
        Panel_PopUpsTab.Controls.Add(Me.C_spare2TextBox)
        Panel_PopUpsTab.Controls.Add(Me.C_spare1TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_altitemsTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_wasteTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_colorComboBox)
        Panel_PopUpsTab.Controls.Add(Label_C_webtypeComboBox)
        Panel_PopUpsTab.Controls.Add(Label_C_webimageTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_lstsyncTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_avgboxTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_qty5TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_qty4TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_qty3TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_qty2TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_qty1TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_disc5TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_disc4TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_disc3TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_disc2TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_disc1TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_frmtypeComboBox)
        Panel_PopUpsTab.Controls.Add(Label_C_mcrabbetTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_mcheightTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_mcwidthTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_misc05TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_misc04TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_misc03TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_misc02TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_misc01TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_ml3TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_ml2TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_ml1TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_popcodeTextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_spare4TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_spare2TextBox)
        Panel_PopUpsTab.Controls.Add(Label_C_spare1TextBox)
        Panel_PopUpsTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_PopUpsTab.Name = "Panel_PopUpsTab"
        Panel_PopUpsTab.TabIndex = 0
        Me.PopUpsTab.Controls.Add(Panel_PopUpsTab)
        Me.PopUpsTab.Location = New System.Drawing.Point(4, 22)
        Me.PopUpsTab.Name = "PopUpsTab"
        Me.PopUpsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PopUpsTab.Size = New System.Drawing.Size(775, 517)
        Me.PopUpsTab.TabIndex = 317
        Me.PopUpsTab.Text = "Pop Ups"
        Me.PopUpsTab.UseVisualStyleBackColor = True
        '
        'AltVendorTab
        '
        Panel_AltVendorTab.Controls.Add(Me.C_altvnd2TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altvnd1TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altvnd3TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altvpn2TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altvpn3TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altvpn1TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_notesTextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altcost3TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altcost2TextBox)
        Panel_AltVendorTab.Controls.Add(Me.C_altcost1TextBox)
        Panel_AltVendorTab.Controls.Add(Me.m_DefaultCost)
        Panel_AltVendorTab.Controls.Add(Me.m_DefaultVPN)
        Panel_AltVendorTab.Controls.Add(Me.m_DefultVendno)
        Panel_AltVendorTab.Controls.Add(Me.ShapeContainer5)
        Panel_AltVendorTab.Controls.Add(Label_C_altvnd2TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altvnd1TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altvnd3TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altvpn2TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altvpn3TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altvpn1TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_notesTextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altcost3TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altcost2TextBox)
        Panel_AltVendorTab.Controls.Add(Label_C_altcost1TextBox)
        Panel_AltVendorTab.Controls.Add(Label_m_DefaultCost)
        Panel_AltVendorTab.Controls.Add(Label_m_DefaultVPN)
        Panel_AltVendorTab.Controls.Add(Label_m_DefultVendno)
        Panel_AltVendorTab.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_AltVendorTab.Name = "Panel_AltVendorTab"
        Panel_AltVendorTab.TabIndex = 0
        Me.AltVendorTab.Controls.Add(Panel_AltVendorTab)
        Me.AltVendorTab.Location = New System.Drawing.Point(4, 22)
        Me.AltVendorTab.Name = "AltVendorTab"
        Me.AltVendorTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AltVendorTab.Size = New System.Drawing.Size(775, 517)
        Me.AltVendorTab.TabIndex = 318
        Me.AltVendorTab.Text = "Alt Vendors"
        Me.AltVendorTab.UseVisualStyleBackColor = True
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.c_aloc, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(5, 115)
        Me.InventoryDataGridView.MultiSelect = False
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 20
        Me.InventoryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InventoryDataGridView.Size = New System.Drawing.Size(212, 543)
        Me.InventoryDataGridView.TabIndex = 319
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "itemno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn2.HeaderText = "descrip"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn3.HeaderText = "warehouse"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_onhand"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn4.HeaderText = "onhand"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'c_aloc
        '
        Me.c_aloc.DataPropertyName = "c_aloc"
        Me.c_aloc.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.c_aloc.HeaderText = "aloc"
        Me.c_aloc.Name = "c_aloc"
        Me.c_aloc.ReadOnly = True
        Me.c_aloc.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_onorder"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn5.HeaderText = "onorder"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_vpartno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "vpartno"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_auxitemno"
        Me.DataGridViewTextBoxColumn7.HeaderText = "auxitemno"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_catalog"
        Me.DataGridViewTextBoxColumn8.HeaderText = "catalog"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn9.HeaderText = "vendno"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_class"
        Me.DataGridViewTextBoxColumn10.HeaderText = "class"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 70
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_type"
        Me.DataGridViewTextBoxColumn11.HeaderText = "type"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn12.HeaderText = "uom"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 70
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_location"
        Me.DataGridViewTextBoxColumn13.HeaderText = "location"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 70
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_price1"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn14.HeaderText = "price1"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_price2"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn15.HeaderText = "price2"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_price3"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn16.HeaderText = "price3"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 70
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_price4"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn17.HeaderText = "price4"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 70
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_price5"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn19.HeaderText = "price5"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 70
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_cost"
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn20.HeaderText = "cost"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 70
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_reorder"
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewTextBoxColumn21.HeaderText = "reorder"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 70
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_eoq"
        Me.DataGridViewTextBoxColumn22.HeaderText = "eoq"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 70
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_iwidth"
        Me.DataGridViewTextBoxColumn23.HeaderText = "iwidth"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 70
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_frmtype"
        Me.DataGridViewTextBoxColumn24.HeaderText = "frmtype"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 70
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_color"
        Me.DataGridViewTextBoxColumn25.HeaderText = "color"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 70
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_dteadded"
        Me.DataGridViewTextBoxColumn26.HeaderText = "dteadded"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 70
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_dteupdated"
        Me.DataGridViewTextBoxColumn27.HeaderText = "dteupdated"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 70
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_dteprcchg"
        Me.DataGridViewTextBoxColumn28.HeaderText = "dteprcchg"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 70
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_discontinued"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "discontinued"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 70
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_nonstock"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "nonstock"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 70
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(5, 28)
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(210, 20)
        Me.m_TypeIDFilter.TabIndex = 320
        '
        'm_ItemNoRadio
        '
        Me.m_ItemNoRadio.AutoSize = True
        Me.m_ItemNoRadio.Location = New System.Drawing.Point(5, 52)
        Me.m_ItemNoRadio.Name = "m_ItemNoRadio"
        Me.m_ItemNoRadio.TabIndex = 321
        Me.m_ItemNoRadio.Text = "Item No"
        '
        'm_DescripRadio
        '
        Me.m_DescripRadio.AutoSize = True
        Me.m_DescripRadio.Location = New System.Drawing.Point(75, 52)
        Me.m_DescripRadio.Name = "m_DescripRadio"
        Me.m_DescripRadio.TabIndex = 322
        Me.m_DescripRadio.Text = "Descrip"
        '
        'm_VPNRadio
        '
        Me.m_VPNRadio.AutoSize = True
        Me.m_VPNRadio.Location = New System.Drawing.Point(145, 52)
        Me.m_VPNRadio.Name = "m_VPNRadio"
        Me.m_VPNRadio.TabIndex = 323
        Me.m_VPNRadio.Text = "VPN"
        '
        'm_AuxRadio
        '
        Me.m_AuxRadio.AutoSize = True
        Me.m_AuxRadio.Location = New System.Drawing.Point(5, 72)
        Me.m_AuxRadio.Name = "m_AuxRadio"
        Me.m_AuxRadio.TabIndex = 324
        Me.m_AuxRadio.Text = "Aux"
        '
        'm_CatalogRadio
        '
        Me.m_CatalogRadio.AutoSize = True
        Me.m_CatalogRadio.Location = New System.Drawing.Point(75, 72)
        Me.m_CatalogRadio.Name = "m_CatalogRadio"
        Me.m_CatalogRadio.TabIndex = 325
        Me.m_CatalogRadio.Text = "Catalog"
        '
        'm_WarehouseCheckBox
        '
        Me.m_WarehouseCheckBox.AutoSize = True
        Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(145, 72)
        Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
        Me.m_WarehouseCheckBox.TabIndex = 326
        Me.m_WarehouseCheckBox.Text = "Warehouse"
        '
        'C_dteupdatedTextbox
        '
        Me.C_dteupdatedTextbox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteupdatedTextbox.Location = New System.Drawing.Point(350, 450)
        Me.C_dteupdatedTextbox.Name = "C_dteupdatedTextbox"
        Me.C_dteupdatedTextbox.Size = New System.Drawing.Size(120, 20)
        Me.C_dteupdatedTextbox.TabIndex = 327
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(600, 450)
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_dteaddedTextBox.TabIndex = 328
        '
        'C_itemnoTextBox
        '
        Me.C_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_itemnoTextBox.MaxLength = 15
        Me.C_itemnoTextBox.Location = New System.Drawing.Point(707, 31)
        Me.C_itemnoTextBox.Name = "C_itemnoTextBox"
        Me.C_itemnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_itemnoTextBox.TabIndex = 329
        '
        'C_warehouseTextBox
        '
        Me.C_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_warehouseTextBox.MaxLength = 3
        Me.C_warehouseTextBox.Location = New System.Drawing.Point(902, 31)
        Me.C_warehouseTextBox.Name = "C_warehouseTextBox"
        Me.C_warehouseTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_warehouseTextBox.TabIndex = 330
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(222, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 331
        Me.Label4.Text = ""
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Size = New System.Drawing.Size(10, 10)
        Me.ShapeContainer2.TabIndex = 332
        Me.ShapeContainer2.TabStop = False
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_descripTextBox.MaxLength = 100
        Me.C_descripTextBox.Location = New System.Drawing.Point(512, 57)
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_descripTextBox.TabIndex = 333
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_keyidTextBox.MaxLength = 30
        Me.C_keyidTextBox.Location = New System.Drawing.Point(707, 57)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_keyidTextBox.TabIndex = 334
        '
        'C_classComboBox
        '
        Me.C_classComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C_classComboBox.Items.AddRange(New Object() {"Standard Unit", "Moulding"})
        Me.C_classComboBox.FormattingEnabled = True
        Me.C_classComboBox.Location = New System.Drawing.Point(100, 476)
        Me.C_classComboBox.Name = "C_classComboBox"
        Me.C_classComboBox.Size = New System.Drawing.Size(120, 20)
        Me.C_classComboBox.TabIndex = 335
        '
        'C_prevq04TextBox
        '
        Me.C_prevq04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq04", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq04TextBox.Location = New System.Drawing.Point(600, 580)
        Me.C_prevq04TextBox.Name = "C_prevq04TextBox"
        Me.C_prevq04TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq04TextBox.TabIndex = 336
        '
        'C_prevq02TextBox
        '
        Me.C_prevq02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq02", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq02TextBox.Location = New System.Drawing.Point(100, 606)
        Me.C_prevq02TextBox.Name = "C_prevq02TextBox"
        Me.C_prevq02TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq02TextBox.TabIndex = 337
        '
        'C_prevq03TextBox
        '
        Me.C_prevq03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq03", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq03TextBox.Location = New System.Drawing.Point(350, 606)
        Me.C_prevq03TextBox.Name = "C_prevq03TextBox"
        Me.C_prevq03TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq03TextBox.TabIndex = 338
        '
        'C_prevq01TextBox
        '
        Me.C_prevq01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq01", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq01TextBox.Location = New System.Drawing.Point(600, 606)
        Me.C_prevq01TextBox.Name = "C_prevq01TextBox"
        Me.C_prevq01TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq01TextBox.TabIndex = 339
        '
        'C_prevq06TextBox
        '
        Me.C_prevq06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq06", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq06TextBox.Location = New System.Drawing.Point(100, 632)
        Me.C_prevq06TextBox.Name = "C_prevq06TextBox"
        Me.C_prevq06TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq06TextBox.TabIndex = 340
        '
        'C_prevq05TextBox
        '
        Me.C_prevq05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq05", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq05TextBox.Location = New System.Drawing.Point(350, 632)
        Me.C_prevq05TextBox.Name = "C_prevq05TextBox"
        Me.C_prevq05TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq05TextBox.TabIndex = 341
        '
        'C_prevq11TextBox
        '
        Me.C_prevq11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq11TextBox.Location = New System.Drawing.Point(600, 632)
        Me.C_prevq11TextBox.Name = "C_prevq11TextBox"
        Me.C_prevq11TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq11TextBox.TabIndex = 342
        '
        'C_prevq10TextBox
        '
        Me.C_prevq10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq10TextBox.Location = New System.Drawing.Point(100, 658)
        Me.C_prevq10TextBox.Name = "C_prevq10TextBox"
        Me.C_prevq10TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq10TextBox.TabIndex = 343
        '
        'C_prevq09TextBox
        '
        Me.C_prevq09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq09", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq09TextBox.Location = New System.Drawing.Point(350, 658)
        Me.C_prevq09TextBox.Name = "C_prevq09TextBox"
        Me.C_prevq09TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq09TextBox.TabIndex = 344
        '
        'C_prevq08TextBox
        '
        Me.C_prevq08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq08", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq08TextBox.Location = New System.Drawing.Point(600, 658)
        Me.C_prevq08TextBox.Name = "C_prevq08TextBox"
        Me.C_prevq08TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq08TextBox.TabIndex = 345
        '
        'C_prevq07TextBox
        '
        Me.C_prevq07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq07", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq07TextBox.Location = New System.Drawing.Point(100, 684)
        Me.C_prevq07TextBox.Name = "C_prevq07TextBox"
        Me.C_prevq07TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq07TextBox.TabIndex = 346
        '
        'C_prevq12TextBox
        '
        Me.C_prevq12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prevq12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_prevq12TextBox.Location = New System.Drawing.Point(350, 684)
        Me.C_prevq12TextBox.Name = "C_prevq12TextBox"
        Me.C_prevq12TextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_prevq12TextBox.TabIndex = 347
        '
        'C_costshpTextBox
        '
        Me.C_costshpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_costshp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, Nothing, "N5"))
        Me.C_costshpTextBox.Location = New System.Drawing.Point(350, 476)
        Me.C_costshpTextBox.Name = "C_costshpTextBox"
        Me.C_costshpTextBox.Size = New System.Drawing.Size(120, 20)
        Me.C_costshpTextBox.TabIndex = 348
        '
        'CmdLostSales
        '
        Me.CmdLostSales.Location = New System.Drawing.Point(807, 57)
        Me.CmdLostSales.Name = "CmdLostSales"
        Me.CmdLostSales.Size = New System.Drawing.Size(100, 23)
        Me.CmdLostSales.TabIndex = 349
        Me.CmdLostSales.Text = "Lost Sales"
        Me.CmdLostSales.UseVisualStyleBackColor = True
        '
        'm_RenameItemLink
        '
        Me.m_RenameItemLink.AutoSize = True
        Me.m_RenameItemLink.Location = New System.Drawing.Point(222, 85)
        Me.m_RenameItemLink.Name = "m_RenameItemLink"
        Me.m_RenameItemLink.TabIndex = 350
        Me.m_RenameItemLink.Text = "Rename Item Number"
        '
        'm_LeftLimitChr
        '
        Me.m_LeftLimitChr.Location = New System.Drawing.Point(512, 83)
        Me.m_LeftLimitChr.Name = "m_LeftLimitChr"
        Me.m_LeftLimitChr.Size = New System.Drawing.Size(120, 20)
        Me.m_LeftLimitChr.TabIndex = 351
        '
        'm_RightLimitChr
        '
        Me.m_RightLimitChr.Location = New System.Drawing.Point(707, 83)
        Me.m_RightLimitChr.Name = "m_RightLimitChr"
        Me.m_RightLimitChr.Size = New System.Drawing.Size(120, 20)
        Me.m_RightLimitChr.TabIndex = 352
        '
        'CmdpoRecButton
        '
        Me.CmdpoRecButton.Location = New System.Drawing.Point(807, 83)
        Me.CmdpoRecButton.Name = "CmdpoRecButton"
        Me.CmdpoRecButton.Size = New System.Drawing.Size(100, 23)
        Me.CmdpoRecButton.TabIndex = 353
        Me.CmdpoRecButton.Text = "PO Receipts"
        Me.CmdpoRecButton.UseVisualStyleBackColor = True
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
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(25, 22)
        Me.CmdAddNewRec.Text = "Add"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.Size = New System.Drawing.Size(60, 22)
        Me.CmdDeleteRec.Text = "Delete"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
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
        'Label_C_itemnoTextBox
        '
        Label_C_itemnoTextBox.AutoSize = True
        Label_C_itemnoTextBox.Location = New System.Drawing.Point(612, 34)
        Label_C_itemnoTextBox.Name = "Label_C_itemnoTextBox"
        Label_C_itemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_itemnoTextBox.Text = "Itemno"
        '
        'Label_C_warehouseTextBox
        '
        Label_C_warehouseTextBox.AutoSize = True
        Label_C_warehouseTextBox.Location = New System.Drawing.Point(807, 34)
        Label_C_warehouseTextBox.Name = "Label_C_warehouseTextBox"
        Label_C_warehouseTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_warehouseTextBox.Text = "Warehouse"
        '
        'Label_C_descripTextBox
        '
        Label_C_descripTextBox.AutoSize = True
        Label_C_descripTextBox.Location = New System.Drawing.Point(417, 60)
        Label_C_descripTextBox.Name = "Label_C_descripTextBox"
        Label_C_descripTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_descripTextBox.Text = "Descrip"
        '
        'Label_C_keyidTextBox
        '
        Label_C_keyidTextBox.AutoSize = True
        Label_C_keyidTextBox.Location = New System.Drawing.Point(612, 60)
        Label_C_keyidTextBox.Name = "Label_C_keyidTextBox"
        Label_C_keyidTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_keyidTextBox.Text = "Keyid"
        '
        'Label_m_LeftLimitChr
        '
        Label_m_LeftLimitChr.AutoSize = True
        Label_m_LeftLimitChr.Location = New System.Drawing.Point(417, 86)
        Label_m_LeftLimitChr.Name = "Label_m_LeftLimitChr"
        Label_m_LeftLimitChr.Size = New System.Drawing.Size(90, 13)
        Label_m_LeftLimitChr.Text = "Left Limit Chr"
        '
        'Label_m_RightLimitChr
        '
        Label_m_RightLimitChr.AutoSize = True
        Label_m_RightLimitChr.Location = New System.Drawing.Point(612, 86)
        Label_m_RightLimitChr.Name = "Label_m_RightLimitChr"
        Label_m_RightLimitChr.Size = New System.Drawing.Size(90, 13)
        Label_m_RightLimitChr.Text = "Right Limit Chr"
        '
        'Label_C_iwidthComboBox
        '
        Label_C_iwidthComboBox.AutoSize = True
        Label_C_iwidthComboBox.Location = New System.Drawing.Point(5, 11)
        Label_C_iwidthComboBox.Name = "Label_C_iwidthComboBox"
        Label_C_iwidthComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_iwidthComboBox.Text = "Iwidth"
        '
        'Label_C_typeComboBox
        '
        Label_C_typeComboBox.AutoSize = True
        Label_C_typeComboBox.Location = New System.Drawing.Point(255, 11)
        Label_C_typeComboBox.Name = "Label_C_typeComboBox"
        Label_C_typeComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_typeComboBox.Text = "Type"
        '
        'Label_C_locationTextBox
        '
        Label_C_locationTextBox.AutoSize = True
        Label_C_locationTextBox.Location = New System.Drawing.Point(505, 11)
        Label_C_locationTextBox.Name = "Label_C_locationTextBox"
        Label_C_locationTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_locationTextBox.Text = "Location"
        '
        'Label_C_type2TextBox
        '
        Label_C_type2TextBox.AutoSize = True
        Label_C_type2TextBox.Location = New System.Drawing.Point(505, 37)
        Label_C_type2TextBox.Name = "Label_C_type2TextBox"
        Label_C_type2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_type2TextBox.Text = "Type2"
        '
        'Label_C_catalogTextBox
        '
        Label_C_catalogTextBox.AutoSize = True
        Label_C_catalogTextBox.Location = New System.Drawing.Point(5, 63)
        Label_C_catalogTextBox.Name = "Label_C_catalogTextBox"
        Label_C_catalogTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_catalogTextBox.Text = "Catalog"
        '
        'Label_C_vendnoTextBox
        '
        Label_C_vendnoTextBox.AutoSize = True
        Label_C_vendnoTextBox.Location = New System.Drawing.Point(255, 63)
        Label_C_vendnoTextBox.Name = "Label_C_vendnoTextBox"
        Label_C_vendnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_vendnoTextBox.Text = "Vendno"
        '
        'Label_C_vpartnoTextBox
        '
        Label_C_vpartnoTextBox.AutoSize = True
        Label_C_vpartnoTextBox.Location = New System.Drawing.Point(505, 63)
        Label_C_vpartnoTextBox.Name = "Label_C_vpartnoTextBox"
        Label_C_vpartnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_vpartnoTextBox.Text = "Vpartno"
        '
        'Label_C_auxitemnoTextBox
        '
        Label_C_auxitemnoTextBox.AutoSize = True
        Label_C_auxitemnoTextBox.Location = New System.Drawing.Point(5, 89)
        Label_C_auxitemnoTextBox.Name = "Label_C_auxitemnoTextBox"
        Label_C_auxitemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_auxitemnoTextBox.Text = "Auxitemno"
        '
        'Label_C_price2TextBox
        '
        Label_C_price2TextBox.AutoSize = True
        Label_C_price2TextBox.Location = New System.Drawing.Point(255, 89)
        Label_C_price2TextBox.Name = "Label_C_price2TextBox"
        Label_C_price2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price2TextBox.Text = "Price2"
        '
        'Label_C_price1TextBox
        '
        Label_C_price1TextBox.AutoSize = True
        Label_C_price1TextBox.Location = New System.Drawing.Point(505, 89)
        Label_C_price1TextBox.Name = "Label_C_price1TextBox"
        Label_C_price1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price1TextBox.Text = "Price1"
        '
        'Label_C_price4TextBox
        '
        Label_C_price4TextBox.AutoSize = True
        Label_C_price4TextBox.Location = New System.Drawing.Point(5, 115)
        Label_C_price4TextBox.Name = "Label_C_price4TextBox"
        Label_C_price4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price4TextBox.Text = "Price4"
        '
        'Label_C_price3TextBox
        '
        Label_C_price3TextBox.AutoSize = True
        Label_C_price3TextBox.Location = New System.Drawing.Point(255, 115)
        Label_C_price3TextBox.Name = "Label_C_price3TextBox"
        Label_C_price3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price3TextBox.Text = "Price3"
        '
        'Label_C_price5TextBox
        '
        Label_C_price5TextBox.AutoSize = True
        Label_C_price5TextBox.Location = New System.Drawing.Point(505, 115)
        Label_C_price5TextBox.Name = "Label_C_price5TextBox"
        Label_C_price5TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_price5TextBox.Text = "Price5"
        '
        'Label_C_altprice1TextBox
        '
        Label_C_altprice1TextBox.AutoSize = True
        Label_C_altprice1TextBox.Location = New System.Drawing.Point(5, 141)
        Label_C_altprice1TextBox.Name = "Label_C_altprice1TextBox"
        Label_C_altprice1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice1TextBox.Text = "Altprice1"
        '
        'Label_C_altprice3TextBox
        '
        Label_C_altprice3TextBox.AutoSize = True
        Label_C_altprice3TextBox.Location = New System.Drawing.Point(255, 141)
        Label_C_altprice3TextBox.Name = "Label_C_altprice3TextBox"
        Label_C_altprice3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice3TextBox.Text = "Altprice3"
        '
        'Label_C_altprice2TextBox
        '
        Label_C_altprice2TextBox.AutoSize = True
        Label_C_altprice2TextBox.Location = New System.Drawing.Point(505, 141)
        Label_C_altprice2TextBox.Name = "Label_C_altprice2TextBox"
        Label_C_altprice2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice2TextBox.Text = "Altprice2"
        '
        'Label_C_altprice4TextBox
        '
        Label_C_altprice4TextBox.AutoSize = True
        Label_C_altprice4TextBox.Location = New System.Drawing.Point(5, 167)
        Label_C_altprice4TextBox.Name = "Label_C_altprice4TextBox"
        Label_C_altprice4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altprice4TextBox.Text = "Altprice4"
        '
        'Label_C_uomComboBox
        '
        Label_C_uomComboBox.AutoSize = True
        Label_C_uomComboBox.Location = New System.Drawing.Point(255, 167)
        Label_C_uomComboBox.Name = "Label_C_uomComboBox"
        Label_C_uomComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_uomComboBox.Text = "Uom"
        '
        'Label_C_altuom1ComboBox
        '
        Label_C_altuom1ComboBox.AutoSize = True
        Label_C_altuom1ComboBox.Location = New System.Drawing.Point(505, 167)
        Label_C_altuom1ComboBox.Name = "Label_C_altuom1ComboBox"
        Label_C_altuom1ComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altuom1ComboBox.Text = "Altuom1"
        '
        'Label_C_altuom2ComboBox
        '
        Label_C_altuom2ComboBox.AutoSize = True
        Label_C_altuom2ComboBox.Location = New System.Drawing.Point(5, 193)
        Label_C_altuom2ComboBox.Name = "Label_C_altuom2ComboBox"
        Label_C_altuom2ComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altuom2ComboBox.Text = "Altuom2"
        '
        'Label_C_altuom3ComboBox
        '
        Label_C_altuom3ComboBox.AutoSize = True
        Label_C_altuom3ComboBox.Location = New System.Drawing.Point(255, 193)
        Label_C_altuom3ComboBox.Name = "Label_C_altuom3ComboBox"
        Label_C_altuom3ComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altuom3ComboBox.Text = "Altuom3"
        '
        'Label_C_altqty1TextBox
        '
        Label_C_altqty1TextBox.AutoSize = True
        Label_C_altqty1TextBox.Location = New System.Drawing.Point(505, 193)
        Label_C_altqty1TextBox.Name = "Label_C_altqty1TextBox"
        Label_C_altqty1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty1TextBox.Text = "Altqty1"
        '
        'Label_C_altqty4TextBox
        '
        Label_C_altqty4TextBox.AutoSize = True
        Label_C_altqty4TextBox.Location = New System.Drawing.Point(5, 219)
        Label_C_altqty4TextBox.Name = "Label_C_altqty4TextBox"
        Label_C_altqty4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty4TextBox.Text = "Altqty4"
        '
        'Label_C_altqty3TextBox
        '
        Label_C_altqty3TextBox.AutoSize = True
        Label_C_altqty3TextBox.Location = New System.Drawing.Point(255, 219)
        Label_C_altqty3TextBox.Name = "Label_C_altqty3TextBox"
        Label_C_altqty3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty3TextBox.Text = "Altqty3"
        '
        'Label_C_altqty2TextBox
        '
        Label_C_altqty2TextBox.AutoSize = True
        Label_C_altqty2TextBox.Location = New System.Drawing.Point(505, 219)
        Label_C_altqty2TextBox.Name = "Label_C_altqty2TextBox"
        Label_C_altqty2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altqty2TextBox.Text = "Altqty2"
        '
        'Label_m_reorderTextBox
        '
        Label_m_reorderTextBox.AutoSize = True
        Label_m_reorderTextBox.Location = New System.Drawing.Point(255, 271)
        Label_m_reorderTextBox.Name = "Label_m_reorderTextBox"
        Label_m_reorderTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_reorderTextBox.Text = "Reorder"
        '
        'Label_m_AvailableTextBox
        '
        Label_m_AvailableTextBox.AutoSize = True
        Label_m_AvailableTextBox.Location = New System.Drawing.Point(505, 271)
        Label_m_AvailableTextBox.Name = "Label_m_AvailableTextBox"
        Label_m_AvailableTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_AvailableTextBox.Text = "Available"
        '
        'Label_m_alocTextBox
        '
        Label_m_alocTextBox.AutoSize = True
        Label_m_alocTextBox.Location = New System.Drawing.Point(5, 297)
        Label_m_alocTextBox.Name = "Label_m_alocTextBox"
        Label_m_alocTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_alocTextBox.Text = "Aloc"
        '
        'Label_m_onhandTextBox
        '
        Label_m_onhandTextBox.AutoSize = True
        Label_m_onhandTextBox.Location = New System.Drawing.Point(255, 297)
        Label_m_onhandTextBox.Name = "Label_m_onhandTextBox"
        Label_m_onhandTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_onhandTextBox.Text = "Onhand"
        '
        'Label_m_onorderTextBox
        '
        Label_m_onorderTextBox.AutoSize = True
        Label_m_onorderTextBox.Location = New System.Drawing.Point(505, 297)
        Label_m_onorderTextBox.Name = "Label_m_onorderTextBox"
        Label_m_onorderTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_onorderTextBox.Text = "Onorder"
        '
        'Label_m_dtepoetaTextBox
        '
        Label_m_dtepoetaTextBox.AutoSize = True
        Label_m_dtepoetaTextBox.Location = New System.Drawing.Point(255, 323)
        Label_m_dtepoetaTextBox.Name = "Label_m_dtepoetaTextBox"
        Label_m_dtepoetaTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_dtepoetaTextBox.Text = "Dtepoeta"
        '
        'Label_C_dteprcchgTextBox
        '
        Label_C_dteprcchgTextBox.AutoSize = True
        Label_C_dteprcchgTextBox.Location = New System.Drawing.Point(5, 349)
        Label_C_dteprcchgTextBox.Name = "Label_C_dteprcchgTextBox"
        Label_C_dteprcchgTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_dteprcchgTextBox.Text = "Dteprcchg"
        '
        'Label_C_dtepoetaTextBox
        '
        Label_C_dtepoetaTextBox.AutoSize = True
        Label_C_dtepoetaTextBox.Location = New System.Drawing.Point(255, 349)
        Label_C_dtepoetaTextBox.Name = "Label_C_dtepoetaTextBox"
        Label_C_dtepoetaTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_dtepoetaTextBox.Text = "Dtepoeta"
        '
        'Label_C_alocTextBox
        '
        Label_C_alocTextBox.AutoSize = True
        Label_C_alocTextBox.Location = New System.Drawing.Point(5, 375)
        Label_C_alocTextBox.Name = "Label_C_alocTextBox"
        Label_C_alocTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_alocTextBox.Text = "Aloc"
        '
        'Label_C_onorderTextBox
        '
        Label_C_onorderTextBox.AutoSize = True
        Label_C_onorderTextBox.Location = New System.Drawing.Point(255, 375)
        Label_C_onorderTextBox.Name = "Label_C_onorderTextBox"
        Label_C_onorderTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_onorderTextBox.Text = "Onorder"
        '
        'Label_C_reorderTextBox
        '
        Label_C_reorderTextBox.AutoSize = True
        Label_C_reorderTextBox.Location = New System.Drawing.Point(505, 375)
        Label_C_reorderTextBox.Name = "Label_C_reorderTextBox"
        Label_C_reorderTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_reorderTextBox.Text = "Reorder"
        '
        'Label_C_dtelstpoTextBox
        '
        Label_C_dtelstpoTextBox.AutoSize = True
        Label_C_dtelstpoTextBox.Location = New System.Drawing.Point(5, 401)
        Label_C_dtelstpoTextBox.Name = "Label_C_dtelstpoTextBox"
        Label_C_dtelstpoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_dtelstpoTextBox.Text = "Dtelstpo"
        '
        'Label_C_costTextBox
        '
        Label_C_costTextBox.AutoSize = True
        Label_C_costTextBox.Location = New System.Drawing.Point(255, 401)
        Label_C_costTextBox.Name = "Label_C_costTextBox"
        Label_C_costTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_costTextBox.Text = "Cost"
        '
        'Label_C_eoqTextBox
        '
        Label_C_eoqTextBox.AutoSize = True
        Label_C_eoqTextBox.Location = New System.Drawing.Point(505, 401)
        Label_C_eoqTextBox.Name = "Label_C_eoqTextBox"
        Label_C_eoqTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_eoqTextBox.Text = "Eoq"
        '
        'Label_C_pouomComboBox
        '
        Label_C_pouomComboBox.AutoSize = True
        Label_C_pouomComboBox.Location = New System.Drawing.Point(505, 427)
        Label_C_pouomComboBox.Name = "Label_C_pouomComboBox"
        Label_C_pouomComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_pouomComboBox.Text = "Pouom"
        '
        'Label_C_poaltqtyTextBox
        '
        Label_C_poaltqtyTextBox.AutoSize = True
        Label_C_poaltqtyTextBox.Location = New System.Drawing.Point(5, 453)
        Label_C_poaltqtyTextBox.Name = "Label_C_poaltqtyTextBox"
        Label_C_poaltqtyTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_poaltqtyTextBox.Text = "Poaltqty"
        '
        'Label_C_dteupdatedTextbox
        '
        Label_C_dteupdatedTextbox.AutoSize = True
        Label_C_dteupdatedTextbox.Location = New System.Drawing.Point(255, 453)
        Label_C_dteupdatedTextbox.Name = "Label_C_dteupdatedTextbox"
        Label_C_dteupdatedTextbox.Size = New System.Drawing.Size(90, 13)
        Label_C_dteupdatedTextbox.Text = "Dteupdated"
        '
        'Label_C_dteaddedTextBox
        '
        Label_C_dteaddedTextBox.AutoSize = True
        Label_C_dteaddedTextBox.Location = New System.Drawing.Point(505, 453)
        Label_C_dteaddedTextBox.Name = "Label_C_dteaddedTextBox"
        Label_C_dteaddedTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_dteaddedTextBox.Text = "Dteadded"
        '
        'Label_C_classComboBox
        '
        Label_C_classComboBox.AutoSize = True
        Label_C_classComboBox.Location = New System.Drawing.Point(5, 479)
        Label_C_classComboBox.Name = "Label_C_classComboBox"
        Label_C_classComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_classComboBox.Text = "Class"
        '
        'Label_C_costshpTextBox
        '
        Label_C_costshpTextBox.AutoSize = True
        Label_C_costshpTextBox.Location = New System.Drawing.Point(255, 479)
        Label_C_costshpTextBox.Name = "Label_C_costshpTextBox"
        Label_C_costshpTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_costshpTextBox.Text = "Costshp"
        '
        'Label_C_prev12TextBox
        '
        Label_C_prev12TextBox.AutoSize = True
        Label_C_prev12TextBox.Location = New System.Drawing.Point(5, 11)
        Label_C_prev12TextBox.Name = "Label_C_prev12TextBox"
        Label_C_prev12TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev12TextBox.Text = "Prev12"
        '
        'Label_C_prev11TextBox
        '
        Label_C_prev11TextBox.AutoSize = True
        Label_C_prev11TextBox.Location = New System.Drawing.Point(255, 11)
        Label_C_prev11TextBox.Name = "Label_C_prev11TextBox"
        Label_C_prev11TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev11TextBox.Text = "Prev11"
        '
        'Label_C_prev10TextBox
        '
        Label_C_prev10TextBox.AutoSize = True
        Label_C_prev10TextBox.Location = New System.Drawing.Point(505, 11)
        Label_C_prev10TextBox.Name = "Label_C_prev10TextBox"
        Label_C_prev10TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev10TextBox.Text = "Prev10"
        '
        'Label_C_prev09TextBox
        '
        Label_C_prev09TextBox.AutoSize = True
        Label_C_prev09TextBox.Location = New System.Drawing.Point(5, 37)
        Label_C_prev09TextBox.Name = "Label_C_prev09TextBox"
        Label_C_prev09TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev09TextBox.Text = "Prev09"
        '
        'Label_C_prev08TextBox
        '
        Label_C_prev08TextBox.AutoSize = True
        Label_C_prev08TextBox.Location = New System.Drawing.Point(255, 37)
        Label_C_prev08TextBox.Name = "Label_C_prev08TextBox"
        Label_C_prev08TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev08TextBox.Text = "Prev08"
        '
        'Label_C_prev07TextBox
        '
        Label_C_prev07TextBox.AutoSize = True
        Label_C_prev07TextBox.Location = New System.Drawing.Point(505, 37)
        Label_C_prev07TextBox.Name = "Label_C_prev07TextBox"
        Label_C_prev07TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev07TextBox.Text = "Prev07"
        '
        'Label_C_prev06TextBox
        '
        Label_C_prev06TextBox.AutoSize = True
        Label_C_prev06TextBox.Location = New System.Drawing.Point(5, 63)
        Label_C_prev06TextBox.Name = "Label_C_prev06TextBox"
        Label_C_prev06TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev06TextBox.Text = "Prev06"
        '
        'Label_C_prev05TextBox
        '
        Label_C_prev05TextBox.AutoSize = True
        Label_C_prev05TextBox.Location = New System.Drawing.Point(255, 63)
        Label_C_prev05TextBox.Name = "Label_C_prev05TextBox"
        Label_C_prev05TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev05TextBox.Text = "Prev05"
        '
        'Label_C_prev04TextBox
        '
        Label_C_prev04TextBox.AutoSize = True
        Label_C_prev04TextBox.Location = New System.Drawing.Point(505, 63)
        Label_C_prev04TextBox.Name = "Label_C_prev04TextBox"
        Label_C_prev04TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev04TextBox.Text = "Prev04"
        '
        'Label_C_prev03TextBox
        '
        Label_C_prev03TextBox.AutoSize = True
        Label_C_prev03TextBox.Location = New System.Drawing.Point(5, 89)
        Label_C_prev03TextBox.Name = "Label_C_prev03TextBox"
        Label_C_prev03TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev03TextBox.Text = "Prev03"
        '
        'Label_C_prev02TextBox
        '
        Label_C_prev02TextBox.AutoSize = True
        Label_C_prev02TextBox.Location = New System.Drawing.Point(255, 89)
        Label_C_prev02TextBox.Name = "Label_C_prev02TextBox"
        Label_C_prev02TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev02TextBox.Text = "Prev02"
        '
        'Label_C_prev01TextBox
        '
        Label_C_prev01TextBox.AutoSize = True
        Label_C_prev01TextBox.Location = New System.Drawing.Point(505, 89)
        Label_C_prev01TextBox.Name = "Label_C_prev01TextBox"
        Label_C_prev01TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prev01TextBox.Text = "Prev01"
        '
        'Label_vp_PrevTotalTextBox
        '
        Label_vp_PrevTotalTextBox.AutoSize = True
        Label_vp_PrevTotalTextBox.Location = New System.Drawing.Point(5, 115)
        Label_vp_PrevTotalTextBox.Name = "Label_vp_PrevTotalTextBox"
        Label_vp_PrevTotalTextBox.Size = New System.Drawing.Size(90, 13)
        Label_vp_PrevTotalTextBox.Text = "Prev Total"
        '
        'Label_C_last12TextBox
        '
        Label_C_last12TextBox.AutoSize = True
        Label_C_last12TextBox.Location = New System.Drawing.Point(255, 115)
        Label_C_last12TextBox.Name = "Label_C_last12TextBox"
        Label_C_last12TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last12TextBox.Text = "Last12"
        '
        'Label_C_last11TextBox
        '
        Label_C_last11TextBox.AutoSize = True
        Label_C_last11TextBox.Location = New System.Drawing.Point(505, 115)
        Label_C_last11TextBox.Name = "Label_C_last11TextBox"
        Label_C_last11TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last11TextBox.Text = "Last11"
        '
        'Label_C_last10TextBox
        '
        Label_C_last10TextBox.AutoSize = True
        Label_C_last10TextBox.Location = New System.Drawing.Point(5, 141)
        Label_C_last10TextBox.Name = "Label_C_last10TextBox"
        Label_C_last10TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last10TextBox.Text = "Last10"
        '
        'Label_C_last09TextBox
        '
        Label_C_last09TextBox.AutoSize = True
        Label_C_last09TextBox.Location = New System.Drawing.Point(255, 141)
        Label_C_last09TextBox.Name = "Label_C_last09TextBox"
        Label_C_last09TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last09TextBox.Text = "Last09"
        '
        'Label_C_last08TextBox
        '
        Label_C_last08TextBox.AutoSize = True
        Label_C_last08TextBox.Location = New System.Drawing.Point(505, 141)
        Label_C_last08TextBox.Name = "Label_C_last08TextBox"
        Label_C_last08TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last08TextBox.Text = "Last08"
        '
        'Label_C_last07TextBox
        '
        Label_C_last07TextBox.AutoSize = True
        Label_C_last07TextBox.Location = New System.Drawing.Point(5, 167)
        Label_C_last07TextBox.Name = "Label_C_last07TextBox"
        Label_C_last07TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last07TextBox.Text = "Last07"
        '
        'Label_C_last06TextBox
        '
        Label_C_last06TextBox.AutoSize = True
        Label_C_last06TextBox.Location = New System.Drawing.Point(255, 167)
        Label_C_last06TextBox.Name = "Label_C_last06TextBox"
        Label_C_last06TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last06TextBox.Text = "Last06"
        '
        'Label_C_last05TextBox
        '
        Label_C_last05TextBox.AutoSize = True
        Label_C_last05TextBox.Location = New System.Drawing.Point(505, 167)
        Label_C_last05TextBox.Name = "Label_C_last05TextBox"
        Label_C_last05TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last05TextBox.Text = "Last05"
        '
        'Label_C_last04TextBox
        '
        Label_C_last04TextBox.AutoSize = True
        Label_C_last04TextBox.Location = New System.Drawing.Point(5, 193)
        Label_C_last04TextBox.Name = "Label_C_last04TextBox"
        Label_C_last04TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last04TextBox.Text = "Last04"
        '
        'Label_C_last03TextBox
        '
        Label_C_last03TextBox.AutoSize = True
        Label_C_last03TextBox.Location = New System.Drawing.Point(255, 193)
        Label_C_last03TextBox.Name = "Label_C_last03TextBox"
        Label_C_last03TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last03TextBox.Text = "Last03"
        '
        'Label_C_last02TextBox
        '
        Label_C_last02TextBox.AutoSize = True
        Label_C_last02TextBox.Location = New System.Drawing.Point(505, 193)
        Label_C_last02TextBox.Name = "Label_C_last02TextBox"
        Label_C_last02TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last02TextBox.Text = "Last02"
        '
        'Label_C_last01TextBox
        '
        Label_C_last01TextBox.AutoSize = True
        Label_C_last01TextBox.Location = New System.Drawing.Point(5, 219)
        Label_C_last01TextBox.Name = "Label_C_last01TextBox"
        Label_C_last01TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_last01TextBox.Text = "Last01"
        '
        'Label_vp_LastTotalTextBox
        '
        Label_vp_LastTotalTextBox.AutoSize = True
        Label_vp_LastTotalTextBox.Location = New System.Drawing.Point(255, 219)
        Label_vp_LastTotalTextBox.Name = "Label_vp_LastTotalTextBox"
        Label_vp_LastTotalTextBox.Size = New System.Drawing.Size(90, 13)
        Label_vp_LastTotalTextBox.Text = "Last Total"
        '
        'Label_vp_CurtTotalTextBox
        '
        Label_vp_CurtTotalTextBox.AutoSize = True
        Label_vp_CurtTotalTextBox.Location = New System.Drawing.Point(505, 219)
        Label_vp_CurtTotalTextBox.Name = "Label_vp_CurtTotalTextBox"
        Label_vp_CurtTotalTextBox.Size = New System.Drawing.Size(90, 13)
        Label_vp_CurtTotalTextBox.Text = "Curt Total"
        '
        'Label_C_curt12TextBox
        '
        Label_C_curt12TextBox.AutoSize = True
        Label_C_curt12TextBox.Location = New System.Drawing.Point(5, 245)
        Label_C_curt12TextBox.Name = "Label_C_curt12TextBox"
        Label_C_curt12TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt12TextBox.Text = "Curt12"
        '
        'Label_C_curt11TextBox
        '
        Label_C_curt11TextBox.AutoSize = True
        Label_C_curt11TextBox.Location = New System.Drawing.Point(255, 245)
        Label_C_curt11TextBox.Name = "Label_C_curt11TextBox"
        Label_C_curt11TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt11TextBox.Text = "Curt11"
        '
        'Label_C_curt10TextBox
        '
        Label_C_curt10TextBox.AutoSize = True
        Label_C_curt10TextBox.Location = New System.Drawing.Point(505, 245)
        Label_C_curt10TextBox.Name = "Label_C_curt10TextBox"
        Label_C_curt10TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt10TextBox.Text = "Curt10"
        '
        'Label_C_curt08TextBox
        '
        Label_C_curt08TextBox.AutoSize = True
        Label_C_curt08TextBox.Location = New System.Drawing.Point(5, 271)
        Label_C_curt08TextBox.Name = "Label_C_curt08TextBox"
        Label_C_curt08TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt08TextBox.Text = "Curt08"
        '
        'Label_C_curt07TextBox
        '
        Label_C_curt07TextBox.AutoSize = True
        Label_C_curt07TextBox.Location = New System.Drawing.Point(255, 271)
        Label_C_curt07TextBox.Name = "Label_C_curt07TextBox"
        Label_C_curt07TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt07TextBox.Text = "Curt07"
        '
        'Label_C_curt06TextBox
        '
        Label_C_curt06TextBox.AutoSize = True
        Label_C_curt06TextBox.Location = New System.Drawing.Point(505, 271)
        Label_C_curt06TextBox.Name = "Label_C_curt06TextBox"
        Label_C_curt06TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt06TextBox.Text = "Curt06"
        '
        'Label_C_curt05TextBox
        '
        Label_C_curt05TextBox.AutoSize = True
        Label_C_curt05TextBox.Location = New System.Drawing.Point(5, 297)
        Label_C_curt05TextBox.Name = "Label_C_curt05TextBox"
        Label_C_curt05TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt05TextBox.Text = "Curt05"
        '
        'Label_C_curt04TextBox
        '
        Label_C_curt04TextBox.AutoSize = True
        Label_C_curt04TextBox.Location = New System.Drawing.Point(255, 297)
        Label_C_curt04TextBox.Name = "Label_C_curt04TextBox"
        Label_C_curt04TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt04TextBox.Text = "Curt04"
        '
        'Label_C_curt03TextBox
        '
        Label_C_curt03TextBox.AutoSize = True
        Label_C_curt03TextBox.Location = New System.Drawing.Point(505, 297)
        Label_C_curt03TextBox.Name = "Label_C_curt03TextBox"
        Label_C_curt03TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt03TextBox.Text = "Curt03"
        '
        'Label_C_curt02TextBox
        '
        Label_C_curt02TextBox.AutoSize = True
        Label_C_curt02TextBox.Location = New System.Drawing.Point(5, 323)
        Label_C_curt02TextBox.Name = "Label_C_curt02TextBox"
        Label_C_curt02TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt02TextBox.Text = "Curt02"
        '
        'Label_C_curt09TextBox
        '
        Label_C_curt09TextBox.AutoSize = True
        Label_C_curt09TextBox.Location = New System.Drawing.Point(255, 323)
        Label_C_curt09TextBox.Name = "Label_C_curt09TextBox"
        Label_C_curt09TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt09TextBox.Text = "Curt09"
        '
        'Label_C_curt01TextBox
        '
        Label_C_curt01TextBox.AutoSize = True
        Label_C_curt01TextBox.Location = New System.Drawing.Point(505, 323)
        Label_C_curt01TextBox.Name = "Label_C_curt01TextBox"
        Label_C_curt01TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt01TextBox.Text = "Curt01"
        '
        'Label_C_lastq12TextBox
        '
        Label_C_lastq12TextBox.AutoSize = True
        Label_C_lastq12TextBox.Location = New System.Drawing.Point(5, 349)
        Label_C_lastq12TextBox.Name = "Label_C_lastq12TextBox"
        Label_C_lastq12TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq12TextBox.Text = "Lastq12"
        '
        'Label_C_lastq11TextBox
        '
        Label_C_lastq11TextBox.AutoSize = True
        Label_C_lastq11TextBox.Location = New System.Drawing.Point(255, 349)
        Label_C_lastq11TextBox.Name = "Label_C_lastq11TextBox"
        Label_C_lastq11TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq11TextBox.Text = "Lastq11"
        '
        'Label_C_lastq10TextBox
        '
        Label_C_lastq10TextBox.AutoSize = True
        Label_C_lastq10TextBox.Location = New System.Drawing.Point(505, 349)
        Label_C_lastq10TextBox.Name = "Label_C_lastq10TextBox"
        Label_C_lastq10TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq10TextBox.Text = "Lastq10"
        '
        'Label_C_lastq09TextBox
        '
        Label_C_lastq09TextBox.AutoSize = True
        Label_C_lastq09TextBox.Location = New System.Drawing.Point(5, 375)
        Label_C_lastq09TextBox.Name = "Label_C_lastq09TextBox"
        Label_C_lastq09TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq09TextBox.Text = "Lastq09"
        '
        'Label_C_lastq08TextBox
        '
        Label_C_lastq08TextBox.AutoSize = True
        Label_C_lastq08TextBox.Location = New System.Drawing.Point(255, 375)
        Label_C_lastq08TextBox.Name = "Label_C_lastq08TextBox"
        Label_C_lastq08TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq08TextBox.Text = "Lastq08"
        '
        'Label_C_lastq07TextBox
        '
        Label_C_lastq07TextBox.AutoSize = True
        Label_C_lastq07TextBox.Location = New System.Drawing.Point(505, 375)
        Label_C_lastq07TextBox.Name = "Label_C_lastq07TextBox"
        Label_C_lastq07TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq07TextBox.Text = "Lastq07"
        '
        'Label_C_lastq06TextBox
        '
        Label_C_lastq06TextBox.AutoSize = True
        Label_C_lastq06TextBox.Location = New System.Drawing.Point(5, 401)
        Label_C_lastq06TextBox.Name = "Label_C_lastq06TextBox"
        Label_C_lastq06TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq06TextBox.Text = "Lastq06"
        '
        'Label_C_lastq05TextBox
        '
        Label_C_lastq05TextBox.AutoSize = True
        Label_C_lastq05TextBox.Location = New System.Drawing.Point(255, 401)
        Label_C_lastq05TextBox.Name = "Label_C_lastq05TextBox"
        Label_C_lastq05TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq05TextBox.Text = "Lastq05"
        '
        'Label_C_lastq04TextBox
        '
        Label_C_lastq04TextBox.AutoSize = True
        Label_C_lastq04TextBox.Location = New System.Drawing.Point(505, 401)
        Label_C_lastq04TextBox.Name = "Label_C_lastq04TextBox"
        Label_C_lastq04TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq04TextBox.Text = "Lastq04"
        '
        'Label_C_lastq03TextBox
        '
        Label_C_lastq03TextBox.AutoSize = True
        Label_C_lastq03TextBox.Location = New System.Drawing.Point(5, 427)
        Label_C_lastq03TextBox.Name = "Label_C_lastq03TextBox"
        Label_C_lastq03TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq03TextBox.Text = "Lastq03"
        '
        'Label_C_lastq02TextBox
        '
        Label_C_lastq02TextBox.AutoSize = True
        Label_C_lastq02TextBox.Location = New System.Drawing.Point(255, 427)
        Label_C_lastq02TextBox.Name = "Label_C_lastq02TextBox"
        Label_C_lastq02TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq02TextBox.Text = "Lastq02"
        '
        'Label_C_lastq01TextBox
        '
        Label_C_lastq01TextBox.AutoSize = True
        Label_C_lastq01TextBox.Location = New System.Drawing.Point(505, 427)
        Label_C_lastq01TextBox.Name = "Label_C_lastq01TextBox"
        Label_C_lastq01TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lastq01TextBox.Text = "Lastq01"
        '
        'Label_C_curtq12TextBox
        '
        Label_C_curtq12TextBox.AutoSize = True
        Label_C_curtq12TextBox.Location = New System.Drawing.Point(5, 453)
        Label_C_curtq12TextBox.Name = "Label_C_curtq12TextBox"
        Label_C_curtq12TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq12TextBox.Text = "Curtq12"
        '
        'Label_C_curtq11TextBox
        '
        Label_C_curtq11TextBox.AutoSize = True
        Label_C_curtq11TextBox.Location = New System.Drawing.Point(255, 453)
        Label_C_curtq11TextBox.Name = "Label_C_curtq11TextBox"
        Label_C_curtq11TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq11TextBox.Text = "Curtq11"
        '
        'Label_C_curtq10TextBox
        '
        Label_C_curtq10TextBox.AutoSize = True
        Label_C_curtq10TextBox.Location = New System.Drawing.Point(505, 453)
        Label_C_curtq10TextBox.Name = "Label_C_curtq10TextBox"
        Label_C_curtq10TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq10TextBox.Text = "Curtq10"
        '
        'Label_C_curtq08TextBox
        '
        Label_C_curtq08TextBox.AutoSize = True
        Label_C_curtq08TextBox.Location = New System.Drawing.Point(5, 479)
        Label_C_curtq08TextBox.Name = "Label_C_curtq08TextBox"
        Label_C_curtq08TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq08TextBox.Text = "Curtq08"
        '
        'Label_C_curtq07TextBox
        '
        Label_C_curtq07TextBox.AutoSize = True
        Label_C_curtq07TextBox.Location = New System.Drawing.Point(255, 479)
        Label_C_curtq07TextBox.Name = "Label_C_curtq07TextBox"
        Label_C_curtq07TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq07TextBox.Text = "Curtq07"
        '
        'Label_C_curtq06TextBox
        '
        Label_C_curtq06TextBox.AutoSize = True
        Label_C_curtq06TextBox.Location = New System.Drawing.Point(505, 479)
        Label_C_curtq06TextBox.Name = "Label_C_curtq06TextBox"
        Label_C_curtq06TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq06TextBox.Text = "Curtq06"
        '
        'Label_C_curtq05TextBox
        '
        Label_C_curtq05TextBox.AutoSize = True
        Label_C_curtq05TextBox.Location = New System.Drawing.Point(5, 505)
        Label_C_curtq05TextBox.Name = "Label_C_curtq05TextBox"
        Label_C_curtq05TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq05TextBox.Text = "Curtq05"
        '
        'Label_C_curtq04TextBox
        '
        Label_C_curtq04TextBox.AutoSize = True
        Label_C_curtq04TextBox.Location = New System.Drawing.Point(255, 505)
        Label_C_curtq04TextBox.Name = "Label_C_curtq04TextBox"
        Label_C_curtq04TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq04TextBox.Text = "Curtq04"
        '
        'Label_C_curtq03TextBox
        '
        Label_C_curtq03TextBox.AutoSize = True
        Label_C_curtq03TextBox.Location = New System.Drawing.Point(505, 505)
        Label_C_curtq03TextBox.Name = "Label_C_curtq03TextBox"
        Label_C_curtq03TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq03TextBox.Text = "Curtq03"
        '
        'Label_C_curtq02TextBox
        '
        Label_C_curtq02TextBox.AutoSize = True
        Label_C_curtq02TextBox.Location = New System.Drawing.Point(5, 531)
        Label_C_curtq02TextBox.Name = "Label_C_curtq02TextBox"
        Label_C_curtq02TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq02TextBox.Text = "Curtq02"
        '
        'Label_C_curtq09TextBox
        '
        Label_C_curtq09TextBox.AutoSize = True
        Label_C_curtq09TextBox.Location = New System.Drawing.Point(255, 531)
        Label_C_curtq09TextBox.Name = "Label_C_curtq09TextBox"
        Label_C_curtq09TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq09TextBox.Text = "Curtq09"
        '
        'Label_C_curtq01TextBox
        '
        Label_C_curtq01TextBox.AutoSize = True
        Label_C_curtq01TextBox.Location = New System.Drawing.Point(505, 531)
        Label_C_curtq01TextBox.Name = "Label_C_curtq01TextBox"
        Label_C_curtq01TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq01TextBox.Text = "Curtq01"
        '
        'Label_vp_LastQTotalTextBox
        '
        Label_vp_LastQTotalTextBox.AutoSize = True
        Label_vp_LastQTotalTextBox.Location = New System.Drawing.Point(5, 557)
        Label_vp_LastQTotalTextBox.Name = "Label_vp_LastQTotalTextBox"
        Label_vp_LastQTotalTextBox.Size = New System.Drawing.Size(90, 13)
        Label_vp_LastQTotalTextBox.Text = "Last QTotal"
        '
        'Label_vp_CurtQTotalTextBox
        '
        Label_vp_CurtQTotalTextBox.AutoSize = True
        Label_vp_CurtQTotalTextBox.Location = New System.Drawing.Point(255, 557)
        Label_vp_CurtQTotalTextBox.Name = "Label_vp_CurtQTotalTextBox"
        Label_vp_CurtQTotalTextBox.Size = New System.Drawing.Size(90, 13)
        Label_vp_CurtQTotalTextBox.Text = "Curt QTotal"
        '
        'Label_m_MtlyAverageTextBox
        '
        Label_m_MtlyAverageTextBox.AutoSize = True
        Label_m_MtlyAverageTextBox.Location = New System.Drawing.Point(505, 557)
        Label_m_MtlyAverageTextBox.Name = "Label_m_MtlyAverageTextBox"
        Label_m_MtlyAverageTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_MtlyAverageTextBox.Text = "Mtly Average"
        '
        'Label_C_curtq13TextBox
        '
        Label_C_curtq13TextBox.AutoSize = True
        Label_C_curtq13TextBox.Location = New System.Drawing.Point(5, 583)
        Label_C_curtq13TextBox.Name = "Label_C_curtq13TextBox"
        Label_C_curtq13TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curtq13TextBox.Text = "Curtq13"
        '
        'Label_C_curt13TextBox
        '
        Label_C_curt13TextBox.AutoSize = True
        Label_C_curt13TextBox.Location = New System.Drawing.Point(255, 583)
        Label_C_curt13TextBox.Name = "Label_C_curt13TextBox"
        Label_C_curt13TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_curt13TextBox.Text = "Curt13"
        '
        'Label_C_prevq04TextBox
        '
        Label_C_prevq04TextBox.AutoSize = True
        Label_C_prevq04TextBox.Location = New System.Drawing.Point(505, 583)
        Label_C_prevq04TextBox.Name = "Label_C_prevq04TextBox"
        Label_C_prevq04TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq04TextBox.Text = "Prevq04"
        '
        'Label_C_prevq02TextBox
        '
        Label_C_prevq02TextBox.AutoSize = True
        Label_C_prevq02TextBox.Location = New System.Drawing.Point(5, 609)
        Label_C_prevq02TextBox.Name = "Label_C_prevq02TextBox"
        Label_C_prevq02TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq02TextBox.Text = "Prevq02"
        '
        'Label_C_prevq03TextBox
        '
        Label_C_prevq03TextBox.AutoSize = True
        Label_C_prevq03TextBox.Location = New System.Drawing.Point(255, 609)
        Label_C_prevq03TextBox.Name = "Label_C_prevq03TextBox"
        Label_C_prevq03TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq03TextBox.Text = "Prevq03"
        '
        'Label_C_prevq01TextBox
        '
        Label_C_prevq01TextBox.AutoSize = True
        Label_C_prevq01TextBox.Location = New System.Drawing.Point(505, 609)
        Label_C_prevq01TextBox.Name = "Label_C_prevq01TextBox"
        Label_C_prevq01TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq01TextBox.Text = "Prevq01"
        '
        'Label_C_prevq06TextBox
        '
        Label_C_prevq06TextBox.AutoSize = True
        Label_C_prevq06TextBox.Location = New System.Drawing.Point(5, 635)
        Label_C_prevq06TextBox.Name = "Label_C_prevq06TextBox"
        Label_C_prevq06TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq06TextBox.Text = "Prevq06"
        '
        'Label_C_prevq05TextBox
        '
        Label_C_prevq05TextBox.AutoSize = True
        Label_C_prevq05TextBox.Location = New System.Drawing.Point(255, 635)
        Label_C_prevq05TextBox.Name = "Label_C_prevq05TextBox"
        Label_C_prevq05TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq05TextBox.Text = "Prevq05"
        '
        'Label_C_prevq11TextBox
        '
        Label_C_prevq11TextBox.AutoSize = True
        Label_C_prevq11TextBox.Location = New System.Drawing.Point(505, 635)
        Label_C_prevq11TextBox.Name = "Label_C_prevq11TextBox"
        Label_C_prevq11TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq11TextBox.Text = "Prevq11"
        '
        'Label_C_prevq10TextBox
        '
        Label_C_prevq10TextBox.AutoSize = True
        Label_C_prevq10TextBox.Location = New System.Drawing.Point(5, 661)
        Label_C_prevq10TextBox.Name = "Label_C_prevq10TextBox"
        Label_C_prevq10TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq10TextBox.Text = "Prevq10"
        '
        'Label_C_prevq09TextBox
        '
        Label_C_prevq09TextBox.AutoSize = True
        Label_C_prevq09TextBox.Location = New System.Drawing.Point(255, 661)
        Label_C_prevq09TextBox.Name = "Label_C_prevq09TextBox"
        Label_C_prevq09TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq09TextBox.Text = "Prevq09"
        '
        'Label_C_prevq08TextBox
        '
        Label_C_prevq08TextBox.AutoSize = True
        Label_C_prevq08TextBox.Location = New System.Drawing.Point(505, 661)
        Label_C_prevq08TextBox.Name = "Label_C_prevq08TextBox"
        Label_C_prevq08TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq08TextBox.Text = "Prevq08"
        '
        'Label_C_prevq07TextBox
        '
        Label_C_prevq07TextBox.AutoSize = True
        Label_C_prevq07TextBox.Location = New System.Drawing.Point(5, 687)
        Label_C_prevq07TextBox.Name = "Label_C_prevq07TextBox"
        Label_C_prevq07TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq07TextBox.Text = "Prevq07"
        '
        'Label_C_prevq12TextBox
        '
        Label_C_prevq12TextBox.AutoSize = True
        Label_C_prevq12TextBox.Location = New System.Drawing.Point(255, 687)
        Label_C_prevq12TextBox.Name = "Label_C_prevq12TextBox"
        Label_C_prevq12TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_prevq12TextBox.Text = "Prevq12"
        '
        'Label_C_onhandTextBox
        '
        Label_C_onhandTextBox.AutoSize = True
        Label_C_onhandTextBox.Location = New System.Drawing.Point(5, 213)
        Label_C_onhandTextBox.Name = "Label_C_onhandTextBox"
        Label_C_onhandTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_onhandTextBox.Text = "Onhand"
        '
        'Label_m_AdjustNoteTextBox
        '
        Label_m_AdjustNoteTextBox.AutoSize = True
        Label_m_AdjustNoteTextBox.Location = New System.Drawing.Point(255, 213)
        Label_m_AdjustNoteTextBox.Name = "Label_m_AdjustNoteTextBox"
        Label_m_AdjustNoteTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_AdjustNoteTextBox.Text = "Adjust Note"
        '
        'Label_m_AvailableTextBox2
        '
        Label_m_AvailableTextBox2.AutoSize = True
        Label_m_AvailableTextBox2.Location = New System.Drawing.Point(505, 213)
        Label_m_AvailableTextBox2.Name = "Label_m_AvailableTextBox2"
        Label_m_AvailableTextBox2.Size = New System.Drawing.Size(90, 13)
        Label_m_AvailableTextBox2.Text = "Available Text Box2"
        '
        'Label_C_AdjustvaronhandTextBox
        '
        Label_C_AdjustvaronhandTextBox.AutoSize = True
        Label_C_AdjustvaronhandTextBox.Location = New System.Drawing.Point(5, 239)
        Label_C_AdjustvaronhandTextBox.Name = "Label_C_AdjustvaronhandTextBox"
        Label_C_AdjustvaronhandTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustvaronhandTextBox.Text = "Varonhand"
        '
        'Label_C_AdjustnewonhandTextBox
        '
        Label_C_AdjustnewonhandTextBox.AutoSize = True
        Label_C_AdjustnewonhandTextBox.Location = New System.Drawing.Point(255, 239)
        Label_C_AdjustnewonhandTextBox.Name = "Label_C_AdjustnewonhandTextBox"
        Label_C_AdjustnewonhandTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustnewonhandTextBox.Text = "Newonhand"
        '
        'Label_C_AdjustoldonhandTextBox
        '
        Label_C_AdjustoldonhandTextBox.AutoSize = True
        Label_C_AdjustoldonhandTextBox.Location = New System.Drawing.Point(505, 239)
        Label_C_AdjustoldonhandTextBox.Name = "Label_C_AdjustoldonhandTextBox"
        Label_C_AdjustoldonhandTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustoldonhandTextBox.Text = "Oldonhand"
        '
        'Label_C_AdjustpostdteTextBox
        '
        Label_C_AdjustpostdteTextBox.AutoSize = True
        Label_C_AdjustpostdteTextBox.Location = New System.Drawing.Point(5, 265)
        Label_C_AdjustpostdteTextBox.Name = "Label_C_AdjustpostdteTextBox"
        Label_C_AdjustpostdteTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustpostdteTextBox.Text = "Postdte"
        '
        'Label_C_AdjustwarehouseTextBox
        '
        Label_C_AdjustwarehouseTextBox.AutoSize = True
        Label_C_AdjustwarehouseTextBox.Location = New System.Drawing.Point(255, 265)
        Label_C_AdjustwarehouseTextBox.Name = "Label_C_AdjustwarehouseTextBox"
        Label_C_AdjustwarehouseTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustwarehouseTextBox.Text = "Warehouse"
        '
        'Label_C_AdjustitemnoTextBox
        '
        Label_C_AdjustitemnoTextBox.AutoSize = True
        Label_C_AdjustitemnoTextBox.Location = New System.Drawing.Point(505, 265)
        Label_C_AdjustitemnoTextBox.Name = "Label_C_AdjustitemnoTextBox"
        Label_C_AdjustitemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustitemnoTextBox.Text = "Itemno"
        '
        'Label_C_AdjustkeyidTextBox
        '
        Label_C_AdjustkeyidTextBox.AutoSize = True
        Label_C_AdjustkeyidTextBox.Location = New System.Drawing.Point(5, 291)
        Label_C_AdjustkeyidTextBox.Name = "Label_C_AdjustkeyidTextBox"
        Label_C_AdjustkeyidTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustkeyidTextBox.Text = "Keyid"
        '
        'Label_C_AdjustuseridTextBox
        '
        Label_C_AdjustuseridTextBox.AutoSize = True
        Label_C_AdjustuseridTextBox.Location = New System.Drawing.Point(255, 291)
        Label_C_AdjustuseridTextBox.Name = "Label_C_AdjustuseridTextBox"
        Label_C_AdjustuseridTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustuseridTextBox.Text = "Userid"
        '
        'Label_C_AdjustnoteTextBox
        '
        Label_C_AdjustnoteTextBox.AutoSize = True
        Label_C_AdjustnoteTextBox.Location = New System.Drawing.Point(505, 291)
        Label_C_AdjustnoteTextBox.Name = "Label_C_AdjustnoteTextBox"
        Label_C_AdjustnoteTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_AdjustnoteTextBox.Text = "Note"
        '
        'Label_m_AdjustOldOnHandTextBox
        '
        Label_m_AdjustOldOnHandTextBox.AutoSize = True
        Label_m_AdjustOldOnHandTextBox.Location = New System.Drawing.Point(5, 317)
        Label_m_AdjustOldOnHandTextBox.Name = "Label_m_AdjustOldOnHandTextBox"
        Label_m_AdjustOldOnHandTextBox.Size = New System.Drawing.Size(90, 13)
        Label_m_AdjustOldOnHandTextBox.Text = "Adjust Old On Hand"
        '
        'Label_C_altitemsTextBox
        '
        Label_C_altitemsTextBox.AutoSize = True
        Label_C_altitemsTextBox.Location = New System.Drawing.Point(5, 11)
        Label_C_altitemsTextBox.Name = "Label_C_altitemsTextBox"
        Label_C_altitemsTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altitemsTextBox.Text = "Altitems"
        '
        'Label_C_wasteTextBox
        '
        Label_C_wasteTextBox.AutoSize = True
        Label_C_wasteTextBox.Location = New System.Drawing.Point(255, 11)
        Label_C_wasteTextBox.Name = "Label_C_wasteTextBox"
        Label_C_wasteTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_wasteTextBox.Text = "Waste"
        '
        'Label_C_colorComboBox
        '
        Label_C_colorComboBox.AutoSize = True
        Label_C_colorComboBox.Location = New System.Drawing.Point(505, 11)
        Label_C_colorComboBox.Name = "Label_C_colorComboBox"
        Label_C_colorComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_colorComboBox.Text = "Color"
        '
        'Label_C_webtypeComboBox
        '
        Label_C_webtypeComboBox.AutoSize = True
        Label_C_webtypeComboBox.Location = New System.Drawing.Point(255, 37)
        Label_C_webtypeComboBox.Name = "Label_C_webtypeComboBox"
        Label_C_webtypeComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_webtypeComboBox.Text = "Webtype"
        '
        'Label_C_webimageTextBox
        '
        Label_C_webimageTextBox.AutoSize = True
        Label_C_webimageTextBox.Location = New System.Drawing.Point(505, 37)
        Label_C_webimageTextBox.Name = "Label_C_webimageTextBox"
        Label_C_webimageTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_webimageTextBox.Text = "Webimage"
        '
        'Label_C_lstsyncTextBox
        '
        Label_C_lstsyncTextBox.AutoSize = True
        Label_C_lstsyncTextBox.Location = New System.Drawing.Point(5, 63)
        Label_C_lstsyncTextBox.Name = "Label_C_lstsyncTextBox"
        Label_C_lstsyncTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_lstsyncTextBox.Text = "Lstsync"
        '
        'Label_C_avgboxTextBox
        '
        Label_C_avgboxTextBox.AutoSize = True
        Label_C_avgboxTextBox.Location = New System.Drawing.Point(255, 63)
        Label_C_avgboxTextBox.Name = "Label_C_avgboxTextBox"
        Label_C_avgboxTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_avgboxTextBox.Text = "Avgbox"
        '
        'Label_C_qty5TextBox
        '
        Label_C_qty5TextBox.AutoSize = True
        Label_C_qty5TextBox.Location = New System.Drawing.Point(505, 63)
        Label_C_qty5TextBox.Name = "Label_C_qty5TextBox"
        Label_C_qty5TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_qty5TextBox.Text = "Qty5"
        '
        'Label_C_qty4TextBox
        '
        Label_C_qty4TextBox.AutoSize = True
        Label_C_qty4TextBox.Location = New System.Drawing.Point(5, 89)
        Label_C_qty4TextBox.Name = "Label_C_qty4TextBox"
        Label_C_qty4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_qty4TextBox.Text = "Qty4"
        '
        'Label_C_qty3TextBox
        '
        Label_C_qty3TextBox.AutoSize = True
        Label_C_qty3TextBox.Location = New System.Drawing.Point(255, 89)
        Label_C_qty3TextBox.Name = "Label_C_qty3TextBox"
        Label_C_qty3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_qty3TextBox.Text = "Qty3"
        '
        'Label_C_qty2TextBox
        '
        Label_C_qty2TextBox.AutoSize = True
        Label_C_qty2TextBox.Location = New System.Drawing.Point(505, 89)
        Label_C_qty2TextBox.Name = "Label_C_qty2TextBox"
        Label_C_qty2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_qty2TextBox.Text = "Qty2"
        '
        'Label_C_qty1TextBox
        '
        Label_C_qty1TextBox.AutoSize = True
        Label_C_qty1TextBox.Location = New System.Drawing.Point(5, 115)
        Label_C_qty1TextBox.Name = "Label_C_qty1TextBox"
        Label_C_qty1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_qty1TextBox.Text = "Qty1"
        '
        'Label_C_disc5TextBox
        '
        Label_C_disc5TextBox.AutoSize = True
        Label_C_disc5TextBox.Location = New System.Drawing.Point(255, 115)
        Label_C_disc5TextBox.Name = "Label_C_disc5TextBox"
        Label_C_disc5TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_disc5TextBox.Text = "Disc5"
        '
        'Label_C_disc4TextBox
        '
        Label_C_disc4TextBox.AutoSize = True
        Label_C_disc4TextBox.Location = New System.Drawing.Point(505, 115)
        Label_C_disc4TextBox.Name = "Label_C_disc4TextBox"
        Label_C_disc4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_disc4TextBox.Text = "Disc4"
        '
        'Label_C_disc3TextBox
        '
        Label_C_disc3TextBox.AutoSize = True
        Label_C_disc3TextBox.Location = New System.Drawing.Point(5, 141)
        Label_C_disc3TextBox.Name = "Label_C_disc3TextBox"
        Label_C_disc3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_disc3TextBox.Text = "Disc3"
        '
        'Label_C_disc2TextBox
        '
        Label_C_disc2TextBox.AutoSize = True
        Label_C_disc2TextBox.Location = New System.Drawing.Point(255, 141)
        Label_C_disc2TextBox.Name = "Label_C_disc2TextBox"
        Label_C_disc2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_disc2TextBox.Text = "Disc2"
        '
        'Label_C_disc1TextBox
        '
        Label_C_disc1TextBox.AutoSize = True
        Label_C_disc1TextBox.Location = New System.Drawing.Point(505, 141)
        Label_C_disc1TextBox.Name = "Label_C_disc1TextBox"
        Label_C_disc1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_disc1TextBox.Text = "Disc1"
        '
        'Label_C_frmtypeComboBox
        '
        Label_C_frmtypeComboBox.AutoSize = True
        Label_C_frmtypeComboBox.Location = New System.Drawing.Point(5, 167)
        Label_C_frmtypeComboBox.Name = "Label_C_frmtypeComboBox"
        Label_C_frmtypeComboBox.Size = New System.Drawing.Size(90, 13)
        Label_C_frmtypeComboBox.Text = "Frmtype"
        '
        'Label_C_mcrabbetTextBox
        '
        Label_C_mcrabbetTextBox.AutoSize = True
        Label_C_mcrabbetTextBox.Location = New System.Drawing.Point(255, 167)
        Label_C_mcrabbetTextBox.Name = "Label_C_mcrabbetTextBox"
        Label_C_mcrabbetTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_mcrabbetTextBox.Text = "Mcrabbet"
        '
        'Label_C_mcheightTextBox
        '
        Label_C_mcheightTextBox.AutoSize = True
        Label_C_mcheightTextBox.Location = New System.Drawing.Point(505, 167)
        Label_C_mcheightTextBox.Name = "Label_C_mcheightTextBox"
        Label_C_mcheightTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_mcheightTextBox.Text = "Mcheight"
        '
        'Label_C_mcwidthTextBox
        '
        Label_C_mcwidthTextBox.AutoSize = True
        Label_C_mcwidthTextBox.Location = New System.Drawing.Point(5, 193)
        Label_C_mcwidthTextBox.Name = "Label_C_mcwidthTextBox"
        Label_C_mcwidthTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_mcwidthTextBox.Text = "Mcwidth"
        '
        'Label_C_misc05TextBox
        '
        Label_C_misc05TextBox.AutoSize = True
        Label_C_misc05TextBox.Location = New System.Drawing.Point(255, 193)
        Label_C_misc05TextBox.Name = "Label_C_misc05TextBox"
        Label_C_misc05TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_misc05TextBox.Text = "Misc05"
        '
        'Label_C_misc04TextBox
        '
        Label_C_misc04TextBox.AutoSize = True
        Label_C_misc04TextBox.Location = New System.Drawing.Point(505, 193)
        Label_C_misc04TextBox.Name = "Label_C_misc04TextBox"
        Label_C_misc04TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_misc04TextBox.Text = "Misc04"
        '
        'Label_C_misc03TextBox
        '
        Label_C_misc03TextBox.AutoSize = True
        Label_C_misc03TextBox.Location = New System.Drawing.Point(5, 219)
        Label_C_misc03TextBox.Name = "Label_C_misc03TextBox"
        Label_C_misc03TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_misc03TextBox.Text = "Misc03"
        '
        'Label_C_misc02TextBox
        '
        Label_C_misc02TextBox.AutoSize = True
        Label_C_misc02TextBox.Location = New System.Drawing.Point(255, 219)
        Label_C_misc02TextBox.Name = "Label_C_misc02TextBox"
        Label_C_misc02TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_misc02TextBox.Text = "Misc02"
        '
        'Label_C_misc01TextBox
        '
        Label_C_misc01TextBox.AutoSize = True
        Label_C_misc01TextBox.Location = New System.Drawing.Point(505, 219)
        Label_C_misc01TextBox.Name = "Label_C_misc01TextBox"
        Label_C_misc01TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_misc01TextBox.Text = "Misc01"
        '
        'Label_C_ml3TextBox
        '
        Label_C_ml3TextBox.AutoSize = True
        Label_C_ml3TextBox.Location = New System.Drawing.Point(5, 245)
        Label_C_ml3TextBox.Name = "Label_C_ml3TextBox"
        Label_C_ml3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_ml3TextBox.Text = "Ml3"
        '
        'Label_C_ml2TextBox
        '
        Label_C_ml2TextBox.AutoSize = True
        Label_C_ml2TextBox.Location = New System.Drawing.Point(255, 245)
        Label_C_ml2TextBox.Name = "Label_C_ml2TextBox"
        Label_C_ml2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_ml2TextBox.Text = "Ml2"
        '
        'Label_C_ml1TextBox
        '
        Label_C_ml1TextBox.AutoSize = True
        Label_C_ml1TextBox.Location = New System.Drawing.Point(505, 245)
        Label_C_ml1TextBox.Name = "Label_C_ml1TextBox"
        Label_C_ml1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_ml1TextBox.Text = "Ml1"
        '
        'Label_C_popcodeTextBox
        '
        Label_C_popcodeTextBox.AutoSize = True
        Label_C_popcodeTextBox.Location = New System.Drawing.Point(505, 323)
        Label_C_popcodeTextBox.Name = "Label_C_popcodeTextBox"
        Label_C_popcodeTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_popcodeTextBox.Text = "Popcode"
        '
        'Label_C_spare4TextBox
        '
        Label_C_spare4TextBox.AutoSize = True
        Label_C_spare4TextBox.Location = New System.Drawing.Point(5, 349)
        Label_C_spare4TextBox.Name = "Label_C_spare4TextBox"
        Label_C_spare4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_spare4TextBox.Text = "Spare4"
        '
        'Label_C_spare2TextBox
        '
        Label_C_spare2TextBox.AutoSize = True
        Label_C_spare2TextBox.Location = New System.Drawing.Point(505, 349)
        Label_C_spare2TextBox.Name = "Label_C_spare2TextBox"
        Label_C_spare2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_spare2TextBox.Text = "Spare2"
        '
        'Label_C_spare1TextBox
        '
        Label_C_spare1TextBox.AutoSize = True
        Label_C_spare1TextBox.Location = New System.Drawing.Point(5, 375)
        Label_C_spare1TextBox.Name = "Label_C_spare1TextBox"
        Label_C_spare1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_spare1TextBox.Text = "Spare1"
        '
        'Label_C_altvnd2TextBox
        '
        Label_C_altvnd2TextBox.AutoSize = True
        Label_C_altvnd2TextBox.Location = New System.Drawing.Point(5, 11)
        Label_C_altvnd2TextBox.Name = "Label_C_altvnd2TextBox"
        Label_C_altvnd2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altvnd2TextBox.Text = "Altvnd2"
        '
        'Label_C_altvnd1TextBox
        '
        Label_C_altvnd1TextBox.AutoSize = True
        Label_C_altvnd1TextBox.Location = New System.Drawing.Point(255, 11)
        Label_C_altvnd1TextBox.Name = "Label_C_altvnd1TextBox"
        Label_C_altvnd1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altvnd1TextBox.Text = "Altvnd1"
        '
        'Label_C_altvnd3TextBox
        '
        Label_C_altvnd3TextBox.AutoSize = True
        Label_C_altvnd3TextBox.Location = New System.Drawing.Point(505, 11)
        Label_C_altvnd3TextBox.Name = "Label_C_altvnd3TextBox"
        Label_C_altvnd3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altvnd3TextBox.Text = "Altvnd3"
        '
        'Label_C_altvpn2TextBox
        '
        Label_C_altvpn2TextBox.AutoSize = True
        Label_C_altvpn2TextBox.Location = New System.Drawing.Point(5, 37)
        Label_C_altvpn2TextBox.Name = "Label_C_altvpn2TextBox"
        Label_C_altvpn2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altvpn2TextBox.Text = "Altvpn2"
        '
        'Label_C_altvpn3TextBox
        '
        Label_C_altvpn3TextBox.AutoSize = True
        Label_C_altvpn3TextBox.Location = New System.Drawing.Point(255, 37)
        Label_C_altvpn3TextBox.Name = "Label_C_altvpn3TextBox"
        Label_C_altvpn3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altvpn3TextBox.Text = "Altvpn3"
        '
        'Label_C_altvpn1TextBox
        '
        Label_C_altvpn1TextBox.AutoSize = True
        Label_C_altvpn1TextBox.Location = New System.Drawing.Point(505, 37)
        Label_C_altvpn1TextBox.Name = "Label_C_altvpn1TextBox"
        Label_C_altvpn1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altvpn1TextBox.Text = "Altvpn1"
        '
        'Label_C_notesTextBox
        '
        Label_C_notesTextBox.AutoSize = True
        Label_C_notesTextBox.Location = New System.Drawing.Point(5, 63)
        Label_C_notesTextBox.Name = "Label_C_notesTextBox"
        Label_C_notesTextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_notesTextBox.Text = "Notes"
        '
        'Label_C_altcost3TextBox
        '
        Label_C_altcost3TextBox.AutoSize = True
        Label_C_altcost3TextBox.Location = New System.Drawing.Point(255, 63)
        Label_C_altcost3TextBox.Name = "Label_C_altcost3TextBox"
        Label_C_altcost3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altcost3TextBox.Text = "Altcost3"
        '
        'Label_C_altcost2TextBox
        '
        Label_C_altcost2TextBox.AutoSize = True
        Label_C_altcost2TextBox.Location = New System.Drawing.Point(505, 63)
        Label_C_altcost2TextBox.Name = "Label_C_altcost2TextBox"
        Label_C_altcost2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altcost2TextBox.Text = "Altcost2"
        '
        'Label_C_altcost1TextBox
        '
        Label_C_altcost1TextBox.AutoSize = True
        Label_C_altcost1TextBox.Location = New System.Drawing.Point(5, 89)
        Label_C_altcost1TextBox.Name = "Label_C_altcost1TextBox"
        Label_C_altcost1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_C_altcost1TextBox.Text = "Altcost1"
        '
        'Label_m_DefaultCost
        '
        Label_m_DefaultCost.AutoSize = True
        Label_m_DefaultCost.Location = New System.Drawing.Point(255, 89)
        Label_m_DefaultCost.Name = "Label_m_DefaultCost"
        Label_m_DefaultCost.Size = New System.Drawing.Size(90, 13)
        Label_m_DefaultCost.Text = "Default Cost"
        '
        'Label_m_DefaultVPN
        '
        Label_m_DefaultVPN.AutoSize = True
        Label_m_DefaultVPN.Location = New System.Drawing.Point(505, 89)
        Label_m_DefaultVPN.Name = "Label_m_DefaultVPN"
        Label_m_DefaultVPN.Size = New System.Drawing.Size(90, 13)
        Label_m_DefaultVPN.Text = "Default VPN"
        '
        'Label_m_DefultVendno
        '
        Label_m_DefultVendno.AutoSize = True
        Label_m_DefultVendno.Location = New System.Drawing.Point(5, 115)
        Label_m_DefultVendno.Name = "Label_m_DefultVendno"
        Label_m_DefultVendno.Size = New System.Drawing.Size(90, 13)
        Label_m_DefultVendno.Text = "Defult Vendno"
        '
        'Label_SalesItemNoFilter
        '
        Label_SalesItemNoFilter.AutoSize = True
        Label_SalesItemNoFilter.Location = New System.Drawing.Point(5, 213)
        Label_SalesItemNoFilter.Name = "Label_SalesItemNoFilter"
        Label_SalesItemNoFilter.Size = New System.Drawing.Size(90, 13)
        Label_SalesItemNoFilter.Text = "Sales Item No Filter"
        '
        'Label_SalesTo_DateTimePicker
        '
        Label_SalesTo_DateTimePicker.AutoSize = True
        Label_SalesTo_DateTimePicker.Location = New System.Drawing.Point(505, 213)
        Label_SalesTo_DateTimePicker.Name = "Label_SalesTo_DateTimePicker"
        Label_SalesTo_DateTimePicker.Size = New System.Drawing.Size(90, 13)
        Label_SalesTo_DateTimePicker.Text = "Sales To_Date Time Picker"
        '
        'Label_SalesFrom_DateTimePicker
        '
        Label_SalesFrom_DateTimePicker.AutoSize = True
        Label_SalesFrom_DateTimePicker.Location = New System.Drawing.Point(5, 239)
        Label_SalesFrom_DateTimePicker.Name = "Label_SalesFrom_DateTimePicker"
        Label_SalesFrom_DateTimePicker.Size = New System.Drawing.Size(90, 13)
        Label_SalesFrom_DateTimePicker.Text = "Sales From_Date Time Picker"
        '
        'Label_m_TotSalesAmt
        '
        Label_m_TotSalesAmt.AutoSize = True
        Label_m_TotSalesAmt.Location = New System.Drawing.Point(255, 239)
        Label_m_TotSalesAmt.Name = "Label_m_TotSalesAmt"
        Label_m_TotSalesAmt.Size = New System.Drawing.Size(90, 13)
        Label_m_TotSalesAmt.Text = "Tot Sales Amt"
        '
        'Label_m_TotSalesQty
        '
        Label_m_TotSalesQty.AutoSize = True
        Label_m_TotSalesQty.Location = New System.Drawing.Point(505, 239)
        Label_m_TotSalesQty.Name = "Label_m_TotSalesQty"
        Label_m_TotSalesQty.Size = New System.Drawing.Size(90, 13)
        Label_m_TotSalesQty.Text = "Tot Sales Qty"
        '
        'Label_DetailC_footage2TextBox
        '
        Label_DetailC_footage2TextBox.AutoSize = True
        Label_DetailC_footage2TextBox.Location = New System.Drawing.Point(5, 213)
        Label_DetailC_footage2TextBox.Name = "Label_DetailC_footage2TextBox"
        Label_DetailC_footage2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_footage2TextBox.Text = "Footage2"
        '
        'Label_DetailC_footageTextBox
        '
        Label_DetailC_footageTextBox.AutoSize = True
        Label_DetailC_footageTextBox.Location = New System.Drawing.Point(255, 213)
        Label_DetailC_footageTextBox.Name = "Label_DetailC_footageTextBox"
        Label_DetailC_footageTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_footageTextBox.Text = "Footage"
        '
        'Label_DetailC_comt3TextBox
        '
        Label_DetailC_comt3TextBox.AutoSize = True
        Label_DetailC_comt3TextBox.Location = New System.Drawing.Point(505, 213)
        Label_DetailC_comt3TextBox.Name = "Label_DetailC_comt3TextBox"
        Label_DetailC_comt3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_comt3TextBox.Text = "Comt3"
        '
        'Label_DetailC_comt2TextBox
        '
        Label_DetailC_comt2TextBox.AutoSize = True
        Label_DetailC_comt2TextBox.Location = New System.Drawing.Point(5, 239)
        Label_DetailC_comt2TextBox.Name = "Label_DetailC_comt2TextBox"
        Label_DetailC_comt2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_comt2TextBox.Text = "Comt2"
        '
        'Label_DetailC_comt1TextBox
        '
        Label_DetailC_comt1TextBox.AutoSize = True
        Label_DetailC_comt1TextBox.Location = New System.Drawing.Point(255, 239)
        Label_DetailC_comt1TextBox.Name = "Label_DetailC_comt1TextBox"
        Label_DetailC_comt1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_comt1TextBox.Text = "Comt1"
        '
        'Label_DetailC_subtotalTextBox
        '
        Label_DetailC_subtotalTextBox.AutoSize = True
        Label_DetailC_subtotalTextBox.Location = New System.Drawing.Point(505, 265)
        Label_DetailC_subtotalTextBox.Name = "Label_DetailC_subtotalTextBox"
        Label_DetailC_subtotalTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_subtotalTextBox.Text = "Subtotal"
        '
        'Label_DetailC_totpriceTextBox
        '
        Label_DetailC_totpriceTextBox.AutoSize = True
        Label_DetailC_totpriceTextBox.Location = New System.Drawing.Point(5, 291)
        Label_DetailC_totpriceTextBox.Name = "Label_DetailC_totpriceTextBox"
        Label_DetailC_totpriceTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_totpriceTextBox.Text = "Totprice"
        '
        'Label_DetailC_discTextBox
        '
        Label_DetailC_discTextBox.AutoSize = True
        Label_DetailC_discTextBox.Location = New System.Drawing.Point(255, 291)
        Label_DetailC_discTextBox.Name = "Label_DetailC_discTextBox"
        Label_DetailC_discTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_discTextBox.Text = "Disc"
        '
        'Label_DetailC_funitpriceTextBox
        '
        Label_DetailC_funitpriceTextBox.AutoSize = True
        Label_DetailC_funitpriceTextBox.Location = New System.Drawing.Point(505, 291)
        Label_DetailC_funitpriceTextBox.Name = "Label_DetailC_funitpriceTextBox"
        Label_DetailC_funitpriceTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_funitpriceTextBox.Text = "Funitprice"
        '
        'Label_DetailC_runitpriceTextBox
        '
        Label_DetailC_runitpriceTextBox.AutoSize = True
        Label_DetailC_runitpriceTextBox.Location = New System.Drawing.Point(5, 317)
        Label_DetailC_runitpriceTextBox.Name = "Label_DetailC_runitpriceTextBox"
        Label_DetailC_runitpriceTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_runitpriceTextBox.Text = "Runitprice"
        '
        'Label_DetailC_qtyordTextBox
        '
        Label_DetailC_qtyordTextBox.AutoSize = True
        Label_DetailC_qtyordTextBox.Location = New System.Drawing.Point(255, 317)
        Label_DetailC_qtyordTextBox.Name = "Label_DetailC_qtyordTextBox"
        Label_DetailC_qtyordTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_qtyordTextBox.Text = "Qtyord"
        '
        'Label_DetailC_uomTextBox
        '
        Label_DetailC_uomTextBox.AutoSize = True
        Label_DetailC_uomTextBox.Location = New System.Drawing.Point(505, 317)
        Label_DetailC_uomTextBox.Name = "Label_DetailC_uomTextBox"
        Label_DetailC_uomTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_uomTextBox.Text = "Uom"
        '
        'Label_DetailC_keyidTextBox
        '
        Label_DetailC_keyidTextBox.AutoSize = True
        Label_DetailC_keyidTextBox.Location = New System.Drawing.Point(5, 343)
        Label_DetailC_keyidTextBox.Name = "Label_DetailC_keyidTextBox"
        Label_DetailC_keyidTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_keyidTextBox.Text = "Keyid"
        '
        'Label_DetailC_chopsizeTextBox
        '
        Label_DetailC_chopsizeTextBox.AutoSize = True
        Label_DetailC_chopsizeTextBox.Location = New System.Drawing.Point(505, 343)
        Label_DetailC_chopsizeTextBox.Name = "Label_DetailC_chopsizeTextBox"
        Label_DetailC_chopsizeTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_chopsizeTextBox.Text = "Chopsize"
        '
        'Label_DetailC_discamtTextBox
        '
        Label_DetailC_discamtTextBox.AutoSize = True
        Label_DetailC_discamtTextBox.Location = New System.Drawing.Point(5, 369)
        Label_DetailC_discamtTextBox.Name = "Label_DetailC_discamtTextBox"
        Label_DetailC_discamtTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_discamtTextBox.Text = "Discamt"
        '
        'Label_DetailC_invtkeyidTextBox
        '
        Label_DetailC_invtkeyidTextBox.AutoSize = True
        Label_DetailC_invtkeyidTextBox.Location = New System.Drawing.Point(255, 369)
        Label_DetailC_invtkeyidTextBox.Name = "Label_DetailC_invtkeyidTextBox"
        Label_DetailC_invtkeyidTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_invtkeyidTextBox.Text = "Invtkeyid"
        '
        'Label_DetailC_itemkeyTextBox
        '
        Label_DetailC_itemkeyTextBox.AutoSize = True
        Label_DetailC_itemkeyTextBox.Location = New System.Drawing.Point(505, 369)
        Label_DetailC_itemkeyTextBox.Name = "Label_DetailC_itemkeyTextBox"
        Label_DetailC_itemkeyTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_itemkeyTextBox.Text = "Itemkey"
        '
        'Label_DetailC_sortkeyTextBox
        '
        Label_DetailC_sortkeyTextBox.AutoSize = True
        Label_DetailC_sortkeyTextBox.Location = New System.Drawing.Point(5, 395)
        Label_DetailC_sortkeyTextBox.Name = "Label_DetailC_sortkeyTextBox"
        Label_DetailC_sortkeyTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_sortkeyTextBox.Text = "Sortkey"
        '
        'Label_DetailC_altidTextBox
        '
        Label_DetailC_altidTextBox.AutoSize = True
        Label_DetailC_altidTextBox.Location = New System.Drawing.Point(505, 395)
        Label_DetailC_altidTextBox.Name = "Label_DetailC_altidTextBox"
        Label_DetailC_altidTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_altidTextBox.Text = "Altid"
        '
        'Label_DetailC_altqtyTextBox
        '
        Label_DetailC_altqtyTextBox.AutoSize = True
        Label_DetailC_altqtyTextBox.Location = New System.Drawing.Point(5, 421)
        Label_DetailC_altqtyTextBox.Name = "Label_DetailC_altqtyTextBox"
        Label_DetailC_altqtyTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_altqtyTextBox.Text = "Altqty"
        '
        'Label_DetailC_right3TextBox
        '
        Label_DetailC_right3TextBox.AutoSize = True
        Label_DetailC_right3TextBox.Location = New System.Drawing.Point(255, 421)
        Label_DetailC_right3TextBox.Name = "Label_DetailC_right3TextBox"
        Label_DetailC_right3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_right3TextBox.Text = "Right3"
        '
        'Label_DetailC_costTextBox
        '
        Label_DetailC_costTextBox.AutoSize = True
        Label_DetailC_costTextBox.Location = New System.Drawing.Point(505, 421)
        Label_DetailC_costTextBox.Name = "Label_DetailC_costTextBox"
        Label_DetailC_costTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_costTextBox.Text = "Cost"
        '
        'Label_DetailC_typeTextBox
        '
        Label_DetailC_typeTextBox.AutoSize = True
        Label_DetailC_typeTextBox.Location = New System.Drawing.Point(5, 447)
        Label_DetailC_typeTextBox.Name = "Label_DetailC_typeTextBox"
        Label_DetailC_typeTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_typeTextBox.Text = "Type"
        '
        'Label_DetailC_right2TextBox
        '
        Label_DetailC_right2TextBox.AutoSize = True
        Label_DetailC_right2TextBox.Location = New System.Drawing.Point(255, 447)
        Label_DetailC_right2TextBox.Name = "Label_DetailC_right2TextBox"
        Label_DetailC_right2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_right2TextBox.Text = "Right2"
        '
        'Label_DetailC_right1TextBox
        '
        Label_DetailC_right1TextBox.AutoSize = True
        Label_DetailC_right1TextBox.Location = New System.Drawing.Point(505, 447)
        Label_DetailC_right1TextBox.Name = "Label_DetailC_right1TextBox"
        Label_DetailC_right1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_right1TextBox.Text = "Right1"
        '
        'Label_DetailC_left3TextBox
        '
        Label_DetailC_left3TextBox.AutoSize = True
        Label_DetailC_left3TextBox.Location = New System.Drawing.Point(5, 473)
        Label_DetailC_left3TextBox.Name = "Label_DetailC_left3TextBox"
        Label_DetailC_left3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_left3TextBox.Text = "Left3"
        '
        'Label_DetailC_left2TextBox
        '
        Label_DetailC_left2TextBox.AutoSize = True
        Label_DetailC_left2TextBox.Location = New System.Drawing.Point(255, 473)
        Label_DetailC_left2TextBox.Name = "Label_DetailC_left2TextBox"
        Label_DetailC_left2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_left2TextBox.Text = "Left2"
        '
        'Label_DetailC_left1TextBox
        '
        Label_DetailC_left1TextBox.AutoSize = True
        Label_DetailC_left1TextBox.Location = New System.Drawing.Point(505, 473)
        Label_DetailC_left1TextBox.Name = "Label_DetailC_left1TextBox"
        Label_DetailC_left1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_left1TextBox.Text = "Left1"
        '
        'Label_DetailC_classTextBox
        '
        Label_DetailC_classTextBox.AutoSize = True
        Label_DetailC_classTextBox.Location = New System.Drawing.Point(5, 499)
        Label_DetailC_classTextBox.Name = "Label_DetailC_classTextBox"
        Label_DetailC_classTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_classTextBox.Text = "Class"
        '
        'Label_DetailC_typesaleComboBox
        '
        Label_DetailC_typesaleComboBox.AutoSize = True
        Label_DetailC_typesaleComboBox.Location = New System.Drawing.Point(255, 499)
        Label_DetailC_typesaleComboBox.Name = "Label_DetailC_typesaleComboBox"
        Label_DetailC_typesaleComboBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_typesaleComboBox.Text = "Typesale"
        '
        'Label_DetailC_descripTextBox
        '
        Label_DetailC_descripTextBox.AutoSize = True
        Label_DetailC_descripTextBox.Location = New System.Drawing.Point(505, 499)
        Label_DetailC_descripTextBox.Name = "Label_DetailC_descripTextBox"
        Label_DetailC_descripTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_descripTextBox.Text = "Descrip"
        '
        'Label_DetailC_itemnoTextBox
        '
        Label_DetailC_itemnoTextBox.AutoSize = True
        Label_DetailC_itemnoTextBox.Location = New System.Drawing.Point(5, 525)
        Label_DetailC_itemnoTextBox.Name = "Label_DetailC_itemnoTextBox"
        Label_DetailC_itemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_DetailC_itemnoTextBox.Text = "Itemno"
        '
        'Label_m_TotCost
        '
        Label_m_TotCost.AutoSize = True
        Label_m_TotCost.Location = New System.Drawing.Point(255, 525)
        Label_m_TotCost.Name = "Label_m_TotCost"
        Label_m_TotCost.Size = New System.Drawing.Size(90, 13)
        Label_m_TotCost.Text = "Tot Cost"
        '
        'Label_m_TotSale
        '
        Label_m_TotSale.AutoSize = True
        Label_m_TotSale.Location = New System.Drawing.Point(505, 525)
        Label_m_TotSale.Name = "Label_m_TotSale"
        Label_m_TotSale.Size = New System.Drawing.Size(90, 13)
        Label_m_TotSale.Text = "Tot Sale"
        '
        'Label_ItemC_mcrabbetTextBox
        '
        Label_ItemC_mcrabbetTextBox.AutoSize = True
        Label_ItemC_mcrabbetTextBox.Location = New System.Drawing.Point(255, 213)
        Label_ItemC_mcrabbetTextBox.Name = "Label_ItemC_mcrabbetTextBox"
        Label_ItemC_mcrabbetTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_mcrabbetTextBox.Text = "Mcrabbet"
        '
        'Label_ItemC_mcheightTextBox
        '
        Label_ItemC_mcheightTextBox.AutoSize = True
        Label_ItemC_mcheightTextBox.Location = New System.Drawing.Point(505, 213)
        Label_ItemC_mcheightTextBox.Name = "Label_ItemC_mcheightTextBox"
        Label_ItemC_mcheightTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_mcheightTextBox.Text = "Mcheight"
        '
        'Label_ItemC_mcwidthTextBox
        '
        Label_ItemC_mcwidthTextBox.AutoSize = True
        Label_ItemC_mcwidthTextBox.Location = New System.Drawing.Point(5, 239)
        Label_ItemC_mcwidthTextBox.Name = "Label_ItemC_mcwidthTextBox"
        Label_ItemC_mcwidthTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_mcwidthTextBox.Text = "Mcwidth"
        '
        'Label_ItemC_costTextBox
        '
        Label_ItemC_costTextBox.AutoSize = True
        Label_ItemC_costTextBox.Location = New System.Drawing.Point(255, 239)
        Label_ItemC_costTextBox.Name = "Label_ItemC_costTextBox"
        Label_ItemC_costTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_costTextBox.Text = "Cost"
        '
        'Label_ItemC_frmtypeTextBox
        '
        Label_ItemC_frmtypeTextBox.AutoSize = True
        Label_ItemC_frmtypeTextBox.Location = New System.Drawing.Point(505, 239)
        Label_ItemC_frmtypeTextBox.Name = "Label_ItemC_frmtypeTextBox"
        Label_ItemC_frmtypeTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_frmtypeTextBox.Text = "Frmtype"
        '
        'Label_ItemC_colorTextBox
        '
        Label_ItemC_colorTextBox.AutoSize = True
        Label_ItemC_colorTextBox.Location = New System.Drawing.Point(5, 265)
        Label_ItemC_colorTextBox.Name = "Label_ItemC_colorTextBox"
        Label_ItemC_colorTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_colorTextBox.Text = "Color"
        '
        'Label_ItemC_classTextBox
        '
        Label_ItemC_classTextBox.AutoSize = True
        Label_ItemC_classTextBox.Location = New System.Drawing.Point(255, 265)
        Label_ItemC_classTextBox.Name = "Label_ItemC_classTextBox"
        Label_ItemC_classTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_classTextBox.Text = "Class"
        '
        'Label_ItemC_typeTextBox
        '
        Label_ItemC_typeTextBox.AutoSize = True
        Label_ItemC_typeTextBox.Location = New System.Drawing.Point(505, 265)
        Label_ItemC_typeTextBox.Name = "Label_ItemC_typeTextBox"
        Label_ItemC_typeTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_typeTextBox.Text = "Type"
        '
        'Label_ItemC_iwidthTextBox
        '
        Label_ItemC_iwidthTextBox.AutoSize = True
        Label_ItemC_iwidthTextBox.Location = New System.Drawing.Point(5, 291)
        Label_ItemC_iwidthTextBox.Name = "Label_ItemC_iwidthTextBox"
        Label_ItemC_iwidthTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_iwidthTextBox.Text = "Iwidth"
        '
        'Label_ItemC_dteprcchgTextBox
        '
        Label_ItemC_dteprcchgTextBox.AutoSize = True
        Label_ItemC_dteprcchgTextBox.Location = New System.Drawing.Point(255, 291)
        Label_ItemC_dteprcchgTextBox.Name = "Label_ItemC_dteprcchgTextBox"
        Label_ItemC_dteprcchgTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_dteprcchgTextBox.Text = "Dteprcchg"
        '
        'Label_ItemC_altitemsTextBox
        '
        Label_ItemC_altitemsTextBox.AutoSize = True
        Label_ItemC_altitemsTextBox.Location = New System.Drawing.Point(505, 291)
        Label_ItemC_altitemsTextBox.Name = "Label_ItemC_altitemsTextBox"
        Label_ItemC_altitemsTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altitemsTextBox.Text = "Altitems"
        '
        'Label_ItemC_auxitemnoTextBox
        '
        Label_ItemC_auxitemnoTextBox.AutoSize = True
        Label_ItemC_auxitemnoTextBox.Location = New System.Drawing.Point(5, 317)
        Label_ItemC_auxitemnoTextBox.Name = "Label_ItemC_auxitemnoTextBox"
        Label_ItemC_auxitemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_auxitemnoTextBox.Text = "Auxitemno"
        '
        'Label_ItemC_keyidTextBox
        '
        Label_ItemC_keyidTextBox.AutoSize = True
        Label_ItemC_keyidTextBox.Location = New System.Drawing.Point(255, 317)
        Label_ItemC_keyidTextBox.Name = "Label_ItemC_keyidTextBox"
        Label_ItemC_keyidTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_keyidTextBox.Text = "Keyid"
        '
        'Label_ItemC_vpartnoTextBox
        '
        Label_ItemC_vpartnoTextBox.AutoSize = True
        Label_ItemC_vpartnoTextBox.Location = New System.Drawing.Point(505, 317)
        Label_ItemC_vpartnoTextBox.Name = "Label_ItemC_vpartnoTextBox"
        Label_ItemC_vpartnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_vpartnoTextBox.Text = "Vpartno"
        '
        'Label_ItemC_catalogTextBox
        '
        Label_ItemC_catalogTextBox.AutoSize = True
        Label_ItemC_catalogTextBox.Location = New System.Drawing.Point(5, 343)
        Label_ItemC_catalogTextBox.Name = "Label_ItemC_catalogTextBox"
        Label_ItemC_catalogTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_catalogTextBox.Text = "Catalog"
        '
        'Label_ItemC_vendnoTextBox
        '
        Label_ItemC_vendnoTextBox.AutoSize = True
        Label_ItemC_vendnoTextBox.Location = New System.Drawing.Point(255, 343)
        Label_ItemC_vendnoTextBox.Name = "Label_ItemC_vendnoTextBox"
        Label_ItemC_vendnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_vendnoTextBox.Text = "Vendno"
        '
        'Label_ItemC_descripTextBox
        '
        Label_ItemC_descripTextBox.AutoSize = True
        Label_ItemC_descripTextBox.Location = New System.Drawing.Point(505, 343)
        Label_ItemC_descripTextBox.Name = "Label_ItemC_descripTextBox"
        Label_ItemC_descripTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_descripTextBox.Text = "Descrip"
        '
        'Label_ItemC_itemnoTextBox
        '
        Label_ItemC_itemnoTextBox.AutoSize = True
        Label_ItemC_itemnoTextBox.Location = New System.Drawing.Point(5, 369)
        Label_ItemC_itemnoTextBox.Name = "Label_ItemC_itemnoTextBox"
        Label_ItemC_itemnoTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_itemnoTextBox.Text = "Itemno"
        '
        'Label_ItemC_altuom3TextBox
        '
        Label_ItemC_altuom3TextBox.AutoSize = True
        Label_ItemC_altuom3TextBox.Location = New System.Drawing.Point(255, 421)
        Label_ItemC_altuom3TextBox.Name = "Label_ItemC_altuom3TextBox"
        Label_ItemC_altuom3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altuom3TextBox.Text = "Altuom3"
        '
        'Label_ItemC_altuom2TextBox
        '
        Label_ItemC_altuom2TextBox.AutoSize = True
        Label_ItemC_altuom2TextBox.Location = New System.Drawing.Point(505, 421)
        Label_ItemC_altuom2TextBox.Name = "Label_ItemC_altuom2TextBox"
        Label_ItemC_altuom2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altuom2TextBox.Text = "Altuom2"
        '
        'Label_ItemC_altuom1TextBox
        '
        Label_ItemC_altuom1TextBox.AutoSize = True
        Label_ItemC_altuom1TextBox.Location = New System.Drawing.Point(5, 447)
        Label_ItemC_altuom1TextBox.Name = "Label_ItemC_altuom1TextBox"
        Label_ItemC_altuom1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altuom1TextBox.Text = "Altuom1"
        '
        'Label_ItemC_uomTextBox
        '
        Label_ItemC_uomTextBox.AutoSize = True
        Label_ItemC_uomTextBox.Location = New System.Drawing.Point(255, 447)
        Label_ItemC_uomTextBox.Name = "Label_ItemC_uomTextBox"
        Label_ItemC_uomTextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_uomTextBox.Text = "Uom"
        '
        'Label_ItemC_altqty2TextBox
        '
        Label_ItemC_altqty2TextBox.AutoSize = True
        Label_ItemC_altqty2TextBox.Location = New System.Drawing.Point(505, 447)
        Label_ItemC_altqty2TextBox.Name = "Label_ItemC_altqty2TextBox"
        Label_ItemC_altqty2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altqty2TextBox.Text = "Altqty2"
        '
        'Label_ItemC_altqty1TextBox
        '
        Label_ItemC_altqty1TextBox.AutoSize = True
        Label_ItemC_altqty1TextBox.Location = New System.Drawing.Point(5, 473)
        Label_ItemC_altqty1TextBox.Name = "Label_ItemC_altqty1TextBox"
        Label_ItemC_altqty1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altqty1TextBox.Text = "Altqty1"
        '
        'Label_ItemC_price5TextBox
        '
        Label_ItemC_price5TextBox.AutoSize = True
        Label_ItemC_price5TextBox.Location = New System.Drawing.Point(255, 473)
        Label_ItemC_price5TextBox.Name = "Label_ItemC_price5TextBox"
        Label_ItemC_price5TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_price5TextBox.Text = "Price5"
        '
        'Label_ItemC_price3TextBox
        '
        Label_ItemC_price3TextBox.AutoSize = True
        Label_ItemC_price3TextBox.Location = New System.Drawing.Point(505, 473)
        Label_ItemC_price3TextBox.Name = "Label_ItemC_price3TextBox"
        Label_ItemC_price3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_price3TextBox.Text = "Price3"
        '
        'Label_ItemC_price2TextBox
        '
        Label_ItemC_price2TextBox.AutoSize = True
        Label_ItemC_price2TextBox.Location = New System.Drawing.Point(5, 499)
        Label_ItemC_price2TextBox.Name = "Label_ItemC_price2TextBox"
        Label_ItemC_price2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_price2TextBox.Text = "Price2"
        '
        'Label_ItemC_price1TextBox
        '
        Label_ItemC_price1TextBox.AutoSize = True
        Label_ItemC_price1TextBox.Location = New System.Drawing.Point(255, 499)
        Label_ItemC_price1TextBox.Name = "Label_ItemC_price1TextBox"
        Label_ItemC_price1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_price1TextBox.Text = "Price1"
        '
        'Label_ItemC_altqty4TextBox
        '
        Label_ItemC_altqty4TextBox.AutoSize = True
        Label_ItemC_altqty4TextBox.Location = New System.Drawing.Point(5, 525)
        Label_ItemC_altqty4TextBox.Name = "Label_ItemC_altqty4TextBox"
        Label_ItemC_altqty4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altqty4TextBox.Text = "Altqty4"
        '
        'Label_ItemC_altqty3TextBox
        '
        Label_ItemC_altqty3TextBox.AutoSize = True
        Label_ItemC_altqty3TextBox.Location = New System.Drawing.Point(255, 525)
        Label_ItemC_altqty3TextBox.Name = "Label_ItemC_altqty3TextBox"
        Label_ItemC_altqty3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altqty3TextBox.Text = "Altqty3"
        '
        'Label_ItemC_altprice4TextBox
        '
        Label_ItemC_altprice4TextBox.AutoSize = True
        Label_ItemC_altprice4TextBox.Location = New System.Drawing.Point(505, 525)
        Label_ItemC_altprice4TextBox.Name = "Label_ItemC_altprice4TextBox"
        Label_ItemC_altprice4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altprice4TextBox.Text = "Altprice4"
        '
        'Label_ItemC_altprice3TextBox
        '
        Label_ItemC_altprice3TextBox.AutoSize = True
        Label_ItemC_altprice3TextBox.Location = New System.Drawing.Point(5, 551)
        Label_ItemC_altprice3TextBox.Name = "Label_ItemC_altprice3TextBox"
        Label_ItemC_altprice3TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altprice3TextBox.Text = "Altprice3"
        '
        'Label_ItemC_altprice2TextBox
        '
        Label_ItemC_altprice2TextBox.AutoSize = True
        Label_ItemC_altprice2TextBox.Location = New System.Drawing.Point(255, 551)
        Label_ItemC_altprice2TextBox.Name = "Label_ItemC_altprice2TextBox"
        Label_ItemC_altprice2TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altprice2TextBox.Text = "Altprice2"
        '
        'Label_ItemC_altprice1TextBox
        '
        Label_ItemC_altprice1TextBox.AutoSize = True
        Label_ItemC_altprice1TextBox.Location = New System.Drawing.Point(505, 551)
        Label_ItemC_altprice1TextBox.Name = "Label_ItemC_altprice1TextBox"
        Label_ItemC_altprice1TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_altprice1TextBox.Text = "Altprice1"
        '
        'Label_ItemC_price4TextBox
        '
        Label_ItemC_price4TextBox.AutoSize = True
        Label_ItemC_price4TextBox.Location = New System.Drawing.Point(5, 577)
        Label_ItemC_price4TextBox.Name = "Label_ItemC_price4TextBox"
        Label_ItemC_price4TextBox.Size = New System.Drawing.Size(90, 13)
        Label_ItemC_price4TextBox.Text = "Price4"
        '
        'Label_m_KitFilterID
        '
        Label_m_KitFilterID.AutoSize = True
        Label_m_KitFilterID.Location = New System.Drawing.Point(5, 629)
        Label_m_KitFilterID.Name = "Label_m_KitFilterID"
        Label_m_KitFilterID.Size = New System.Drawing.Size(90, 13)
        Label_m_KitFilterID.Text = "Kit Filter ID"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape4, Me.RectangleShape5, Me.RectangleShape3})
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6})
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape8, Me.RectangleShape7})
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape10})
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape9})
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(5, 5)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(1, 1)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(5, 5)
        '
        'Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 690)
        Me.Controls.Add(Me.CmdPaste)
        Me.Controls.Add(Me.CmdWIPButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.InventoryDataGridView)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.m_ItemNoRadio)
        Me.Controls.Add(Me.m_DescripRadio)
        Me.Controls.Add(Me.m_VPNRadio)
        Me.Controls.Add(Me.m_AuxRadio)
        Me.Controls.Add(Me.m_CatalogRadio)
        Me.Controls.Add(Me.m_WarehouseCheckBox)
        Me.Controls.Add(Me.C_itemnoTextBox)
        Me.Controls.Add(Me.C_warehouseTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.CmdLostSales)
        Me.Controls.Add(Me.m_RenameItemLink)
        Me.Controls.Add(Me.m_LeftLimitChr)
        Me.Controls.Add(Me.m_RightLimitChr)
        Me.Controls.Add(Me.CmdpoRecButton)
        Me.Controls.Add(Label_C_itemnoTextBox)
        Me.Controls.Add(Label_C_warehouseTextBox)
        Me.Controls.Add(Label_C_descripTextBox)
        Me.Controls.Add(Label_C_keyidTextBox)
        Me.Controls.Add(Label_m_LeftLimitChr)
        Me.Controls.Add(Label_m_RightLimitChr)
        Me.MaximizeBox = False
        Me.Name = "Inventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory File Maintenance"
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
        CType(Me.AdjustDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSourceKit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSourceKit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KitInvtDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSourceUOMpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AltVendorTab.ResumeLayout(False)
        Me.AltVendorTab.PerformLayout()
        Me.PopUpsTab.ResumeLayout(False)
        Me.PopUpsTab.PerformLayout()
        Me.AdjustTab.ResumeLayout(False)
        Me.AdjustTab.PerformLayout()
        Me.HistoryTab.ResumeLayout(False)
        Me.HistoryTab.PerformLayout()
        Me.MainTab.ResumeLayout(False)
        Me.MainTab.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.KitSubItemsTab.ResumeLayout(False)
        Me.KitSubItemsTab.PerformLayout()
        Me.KitSubKitTab.ResumeLayout(False)
        Me.KitSubKitTab.PerformLayout()
        Me.KitTabControl.ResumeLayout(False)
        Me.KitTab.ResumeLayout(False)
        Me.KitTab.PerformLayout()
        Me.DetailSalesTab.ResumeLayout(False)
        Me.DetailSalesTab.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
