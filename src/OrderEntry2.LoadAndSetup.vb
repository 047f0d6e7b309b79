Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads and builds its working state in a fixed order: the lookup tables
    ''' are filled first, then the tabs are prepared, then an empty copy of the order data is made,
    ''' and last TrdLoadTables is called. If v_cThreadRunning(1) is True, none of this happens: the
    ''' user sees v_ThreadRunMessage and the form closes.
    ''' </summary>
    Private Sub OrderEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            ' The message has to be acknowledged before the form closes. Exit Sub is needed
            ' because Close only asks the form to close; without it the rest of this handler would
            ' still fill tables and prepare tabs.
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' The progress display stays up only while the four fills below run, and is hidden again
        ' before the tabs are touched.
        p_ProGressBar(True, "Retrieving System Data...", 1)

        '---------------------------------
        '**** Table ****
        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        '**** Table ****
        Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)
        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
        ' Only LookUp2 rows for level "1" are loaded, so lookups against other levels find nothing
        ' in this DataSet.
        Me.LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")

        v_WorkProGressBar.Hide()

        Call SetActiveTabsOff()
        Call LoadTabValues()

        ' Clone copies the tables, columns and constraints of OrdersDataSet but not its rows.
        ' OrdersDataSetClone therefore starts as an empty order set with the same schema, and
        ' Clear ensures it holds no rows before the tables are loaded.
        OrdersDataSetClone = OrdersDataSet.Clone

        OrdersDataSetClone.Clear()
        ' m_DataTablesUpd is set immediately before TrdLoadTables, so it is in place when that
        ' call starts.
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables()
    End Sub
    ''' <summary>
    ''' Fills vp_LockTermsAry with the names of payment terms that are active, at level "2" and
    ''' password-protected, in the order their rows appear in Terms. Each name goes into the first
    ''' slot that f_IsStringEmpty reports as empty. For example, qualifying rows named A, B and C
    ''' land in slots 0, 1 and 2, and slots 3 to 74 stay empty. A 76th qualifying row finds no empty
    ''' slot, so its name is not stored. Duplicate names are stored once per row.
    ''' </summary>
    Private Sub LoadLockTerms()

        Dim LookUpDataTable As DataTable = SystemDataSet.Terms
        Dim IDVar As Integer

        ' All 75 slots, 0 through 74, are emptied first, so names from an earlier call never
        ' survive into this one.
        For IDVar = 0 To 74
            vp_LockTermsAry(IDVar) = ""
        Next

        For Each LookUpRow In LookUpDataTable.Rows
            If LookUpRow.c_active And LookUpRow.c_level = "2" And LookUpRow.c_ispasswordon Then
                For IDVar = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(IDVar)) Then
                        vp_LockTermsAry(IDVar) = LookUpRow.c_selname
                        Exit For
                    End If
                Next
            End If
        Next


    End Sub
    ''' <summary>
    ''' Prepares the tabs. It sets the cut fields to zero and then makes each page the selected tab
    ''' in turn: Details, Payment, ShipTo, Shipment, Items and Shipping. Each change of SelectedTab
    ''' raises the TabControl's selection events for that page. The sequence ends on Header, which
    ''' is left as the page in front. vp_IsTabLoading is cleared only after every switch has
    ''' happened.
    ''' </summary>
    Private Sub LoadTabValues()
        TabControl1.SelectedTab = Details

        ' All twelve cut values (left, top, right and bottom, sets 1 to 3) start as the text "0",
        ' not as an empty string.
        m_CutLeft1.Text = "0"
        m_CutLeft2.Text = "0"
        m_CutLeft3.Text = "0"

        m_CutTop1.Text = "0"
        m_CutTop2.Text = "0"
        m_CutTop3.Text = "0"

        m_CutRight1.Text = "0"
        m_CutRight2.Text = "0"
        m_CutRight3.Text = "0"

        m_CutBot1.Text = "0"
        m_CutBot2.Text = "0"
        m_CutBot3.Text = "0"

        TabControl1.SelectedTab = Payment
        TabControl1.SelectedTab = ShipTo


        TabControl1.SelectedTab = Shipment
        TabControl1.SelectedTab = Items

        TabControl1.SelectedTab = Shipping


        '*********************
        '*** on Select Tab ***
        '*********************
        '*** Header Page ****
        m_WarehouseCheckBox.CheckState = CheckState.Checked
        '*** Items Page ****

        m_ItemNoRadio.Checked = True
        ' Makes item number the only checked search choice, whatever state the other four options
        ' were in.
        m_DescripRadio.Checked = False
        m_VPNRadio.Checked = False
        m_AuxRadio.Checked = False
        m_CatalogRadio.Checked = False

        TabControl1.SelectedTab = Header

        vp_IsTabLoading = False

    End Sub
    ''' <summary>
    ''' Reads up to four shipping charges for this warehouse from the Inventory table into
    ''' vp_ShippingUPS. For slot n (1 to 4), element (n,0,0) holds the description, (n,1,0) holds
    ''' the price as text with two decimals, and (n,0,1) holds the key that matched. Any slot whose
    ''' key has no active row for the warehouse keeps the empty strings set below.
    ''' </summary>
    Private Sub LoadShippingAddOn()

        Dim LookUpDataTable As DataTable = InventoryDataSet.Inventory
        Dim FixVar As Decimal = 0
        Dim KeyID As String = ""

        vp_ShippingUPS(1, 0, 0) = ""
        vp_ShippingUPS(1, 1, 0) = ""
        vp_ShippingUPS(1, 0, 1) = ""
        vp_ShippingUPS(2, 0, 0) = ""
        vp_ShippingUPS(2, 1, 0) = ""
        vp_ShippingUPS(2, 0, 1) = ""
        vp_ShippingUPS(3, 0, 0) = ""
        vp_ShippingUPS(3, 1, 0) = ""
        vp_ShippingUPS(3, 0, 1) = ""
        vp_ShippingUPS(4, 0, 0) = ""
        vp_ShippingUPS(4, 1, 0) = ""
        vp_ShippingUPS(4, 0, 1) = ""
        For Each LookUpRow In LookUpDataTable.Rows

            ' Only active rows whose c_warehouse equals the first three characters of v_CompNo are
            ' considered. If v_CompNo is shorter than three characters, Mid returns what is there.
            If LookUpRow.c_active And LookUpRow.c_warehouse = Mid(v_CompNo, 1, 3) Then

                ' A key is 17 zeros, then the warehouse code, then "SHIPPING01" to "SHIPPING04".
                ' For example, a v_CompNo beginning with "W01" gives
                ' "00000000000000000W01SHIPPING01" for slot 1.
                KeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING01"

                If LookUpRow.c_keyid = KeyID Then
                    ' If c_price4 cannot be parsed, TryParse leaves FixVar at 0, so the slot shows
                    ' "0.00". "N2" formats with the current culture, so in en-US 1234.5 becomes
                    ' "1,234.50". If two rows share the same key, the later row overwrites the
                    ' earlier one.
                    Decimal.TryParse(LookUpRow.c_price4, FixVar)
                    vp_ShippingUPS(1, 0, 0) = LookUpRow.c_descrip
                    vp_ShippingUPS(1, 1, 0) = FixVar.ToString("N2")
                    vp_ShippingUPS(1, 0, 1) = KeyID
                End If

                KeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING02"

                If LookUpRow.c_keyid = KeyID Then
                    Decimal.TryParse(LookUpRow.c_price4, FixVar)
                    vp_ShippingUPS(2, 0, 0) = LookUpRow.c_descrip
                    vp_ShippingUPS(2, 1, 0) = FixVar.ToString("N2")
                    vp_ShippingUPS(2, 0, 1) = KeyID
                End If

                KeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING03"

                If LookUpRow.c_keyid = KeyID Then
                    Decimal.TryParse(LookUpRow.c_price4, FixVar)
                    vp_ShippingUPS(3, 0, 0) = LookUpRow.c_descrip
                    vp_ShippingUPS(3, 1, 0) = FixVar.ToString("N2")
                    vp_ShippingUPS(3, 0, 1) = KeyID
                End If

                KeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING04"
                If LookUpRow.c_keyid = KeyID Then
                    Decimal.TryParse(LookUpRow.c_price4, FixVar)
                    vp_ShippingUPS(4, 0, 0) = LookUpRow.c_descrip
                    vp_ShippingUPS(4, 1, 0) = FixVar.ToString("N2")
                    vp_ShippingUPS(4, 0, 1) = KeyID
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Records which of the seven tabs are enabled, in row 1 of vp_TabsOnOff. Columns 0 to 6 follow
    ''' the order Header, Details, Payment, ShipTo, Shipment, Items, Shipping. Every flag is stored
    ''' exactly as passed, with one exception: Shipping.
    ''' </summary>
    Private Sub SetTabsOnOff(ByVal OnOffHeader As Boolean, _
                             ByVal OnOffDetails As Boolean, _
                             ByVal OnOffPayment As Boolean, _
                             ByVal OnOffShipTo As Boolean, _
                             ByVal OnOffShipment As Boolean, _
                             ByVal OnOffItems As Boolean, _
                             ByVal OnOffShipping As Boolean)

        vp_TabsOnOff(1, 0) = OnOffHeader
        vp_TabsOnOff(1, 1) = OnOffDetails
        vp_TabsOnOff(1, 2) = OnOffPayment
        vp_TabsOnOff(1, 3) = OnOffShipTo
        vp_TabsOnOff(1, 4) = OnOffShipment
        vp_TabsOnOff(1, 5) = OnOffItems
        vp_TabsOnOff(1, 6) = OnOffShipping

        ' Shipping is stored as enabled only if the caller asks for it and C_shippingCheckBox is
        ' not unchecked. A False argument stays False whatever state the checkbox is in.
        If OnOffShipping Then
            If C_shippingCheckBox.CheckState = CheckState.Unchecked Then
                vp_TabsOnOff(1, 6) = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs when the form is first displayed, after Load has finished. It hides bound fields that
    ''' the user does not work with directly. Only Visible changes, so their Text and Checked values
    ''' are still on the form and code can still read and set them.
    ''' </summary>
    Private Sub OrderEntry_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        '**** Hide Disable Fields ****
        ShipToC_comt1TextBox.Visible = False
        ShipToC_comt2TextBox.Visible = False
        ShipToC_comt3TextBox.Visible = False
        ShipToC_hotnotesTextBox.Visible = False
        ShipToC_fbvendorTextBox.Visible = False
        ShipToC_glvendorTextBox.Visible = False
        ShipToC_mbvendorTextBox.Visible = False
        ShipToC_mdvendorTextBox.Visible = False
        ShipToC_route1TextBox.Visible = False
        ShipToC_route2TextBox.Visible = False
        ShipToC_route3TextBox.Visible = False
        ShipToC_route4TextBox.Visible = False
        ShipToC_route5TextBox.Visible = False
        ShipToC_shipviaTextBox.Visible = False
        ShipToC_taxcodeTextBox.Visible = False
        ShipToC_terrcodeTextBox.Visible = False
        ShipToC_mapcodeTextBox.Visible = False
        ShipToC_contactTextBox.Visible = False

        ' Billing flags and terms are hidden here in the same way as the ship-to fields above.
        BillingC_colamtTextBox.Visible = False
        BillingC_colnoticeCheckBox.Visible = False
        BillingC_crdalertCheckBox.Visible = False
        BillingC_discclassTextBox.Visible = False
        BillingC_lockalertCheckBox.Visible = False
        BillingC_salestaxCheckBox.Visible = False
        BillingC_taxitemCheckBox.Visible = False
        BillingC_termsTextBox.Visible = False
        C_ibalTextBox.Visible = False
        ' Key, invoice and warehouse fields of the history and detail rows are hidden so that
        ' users see the item data without the identifiers that tie the rows together.
        InvC_invnoTextBox.Visible = False
        HistoryC_keyidTextBox.Visible = False
        DetailC_keyidTextBox.Visible = False
        DetailC_invnoTextBox.Visible = False
        DetailC_warehouseTextBox.Visible = False
        DetailC_custnoTextBox.Visible = False
        DetailC_shipnoTextBox.Visible = False
        DetailC_qtyshipTextBox.Visible = False
        DetailC_qtybackTextBox.Visible = False
        DetailC_alocTextBox.Visible = False
        DetailC_aloc2TextBox.Visible = False
        DetailC_locationTextBox.Visible = False
        DetailC_shipCheckBox.Visible = False
        DetailC_footage2TextBox.Visible = False
        DetailC_discamtTextBox.Visible = False
        DetailC_classTextBox.Visible = False
        DetailC_typeTextBox.Visible = False
        DetailC_typeorderTextBox.Visible = False
        DetailC_statcodeTextBox.Visible = False
        DetailC_sttaxTextBox.Visible = False
        DetailC_cttaxTextBox.Visible = False
        DetailC_cytaxTextBox.Visible = False
        DetailC_taxableTextBox.Visible = False
        DetailC_wholesaleTextBox.Visible = False
        DetailC_dterequireTextBox.Visible = False

        ' Cost, the six discount fields, sort, done and spare fields of the detail row are hidden
        ' next, in the same way.
        DetailC_costTextBox.Visible = False
        DetailC_discid1TextBox.Visible = False
        DetailC_discid2TextBox.Visible = False
        DetailC_discid3TextBox.Visible = False
        DetailC_discid4TextBox.Visible = False
        DetailC_discid5CheckBox.Visible = False
        DetailC_discid6TextBox.Visible = False
        DetailC_altqtyTextBox.Visible = False
        DetailC_sortlockCheckBox.Visible = False
        DetailC_sortkeyTextBox.Visible = False
        DetailC_itemkeyTextBox.Visible = False
        DetailC_doneCheckBox.Visible = False
        DetailC_addonTextBox.Visible = False
        DetailC_invtkeyidTextBox.Visible = False

        DetailC_aloc3TextBox.Visible = False
        DetailC_altidTextBox.Visible = False
        DetailC_dteshipTextBox.Visible = False
        DetailC_done2CheckBox.Visible = False
        DetailC_spare1TextBox.Visible = False
        DetailC_spare2CheckBox.Visible = False
        DetailC_spare3TextBox.Visible = False
        DetailC_spare4TextBox.Visible = False

        ' Item cost, discount, quantity, vendor and location fields are hidden, followed by the
        ' order's own commission, tax and status fields.
        ItemC_classTextBox.Visible = False
        ItemC_costTextBox.Visible = False

        ItemC_disc1TextBox.Visible = False
        ItemC_disc2TextBox.Visible = False
        ItemC_disc3TextBox.Visible = False
        ItemC_disc4TextBox.Visible = False
        ItemC_disc5TextBox.Visible = False
        ItemC_frmtypeTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
        ItemC_locationTextBox.Visible = False
        ItemC_popcodeTextBox.Visible = False

        ItemC_qty1TextBox.Visible = False
        ItemC_qty2TextBox.Visible = False
        ItemC_qty3TextBox.Visible = False
        ItemC_qty4TextBox.Visible = False
        ItemC_qty5TextBox.Visible = False
        ItemC_taxableCheckBox.Visible = False
        ItemC_wasteTextBox.Visible = False
        ItemC_altvnd1TextBox.Visible = False
        ItemC_altvnd2TextBox.Visible = False
        ItemC_altvnd3TextBox.Visible = False
        ItemC_costshpTextBox.Visible = False
        C_commamtTextBox.Visible = False
        C_commbaseTextBox.Visible = False
        C_costTextBox.Visible = False
        C_cttaxTextBox.Visible = False
        C_cytaxTextBox.Visible = False
        C_sttaxTextBox.Visible = False
        C_discdaysTextBox.Visible = False
        C_typeorderTextBox.Visible = False
        C_closedTextBox.Visible = False
        C_addonTextBox.Visible = False
        C_usercfTextBox.Visible = False
        C_useredTextBox.Visible = False
        C_userspTextBox.Visible = False
        C_statcodeTextBox.Visible = False
        C_dteclosedTextBox.Visible = False
        C_taxableTextBox.Visible = False
        C_wholesaleTextBox.Visible = False
        C_cardidTextBox.Visible = False
        C_dtedueTextBox.Visible = False

        ' Cash receipt and distribution fields are hidden last. Like every field above, they stay
        ' hidden until code sets Visible back to True.
        CashC_cashidTextBox.Visible = False
        CashC_warehouseTextBox.Visible = False
        CashC_arcodeTextBox.Visible = False
        CashC_useridTextBox.Visible = False
        C_DistkeyidTextBox.Visible = False
        C_DistcashidTextBox.Visible = False
        C_DistcustnoTextBox.Visible = False
        C_DistdtepaidTextBox.Visible = False
        C_DistrefnoTextBox.Visible = False
        '**** Hide Disable Fields ****

    End Sub
End Class
