Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

#Region "Order Entry Header Section Processing"

    Private Sub OrderEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When the first running-thread flag is set, the user gets an OK-only message and the form
        ' closes. The Return is needed because Close does not stop the rest of this handler, which
        ' would otherwise go on to fill tables on a closing form.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Return
        End If
        p_ProGressBar(True, "Retrieving System Data...", 1)
        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)
        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
        ' Only LookUp2 rows for level "1" are loaded, unlike the other lookup tables, which are
        ' filled in full.
        Me.LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")

        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)

        ' The rows are read late-bound through their column names. Only the row whose c_sysid is
        ' "001" supplies the last close date. If no such row exists, both period dates keep
        ' whatever values they had before.
        Dim lp_DataTable As DataTable = Me.SystemDataSet.Warehouse
        For Each DataRow In lp_DataTable.Rows
            If DataRow.c_sysid = "001" Then
                vp_NextPeriodDate = f_ReturnFilterDateTimes(False, DataRow.c_lstcldate)
                ' vp_LastPeriodDate keeps the close date itself. Only vp_NextPeriodDate is moved
                ' forward below.
                vp_LastPeriodDate = f_ReturnFilterDateTimes(False, DataRow.c_lstcldate)
                Exit For
            End If
        Next
        ' The search starts on the day after the last close. lp_Per1 keeps that day's period, and
        ' lp_Per2 follows the date forward one day at a time.
        vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
        Dim lp_Per1 As String = f_ReturnPeriodNSD(vp_NextPeriodDate)
        Dim lp_Per2 As String = f_ReturnPeriodNSD(vp_NextPeriodDate)
        Do While lp_Per1 = lp_Per2
            vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
            lp_Per2 = f_ReturnPeriodNSD(vp_NextPeriodDate)
            If lp_Per1 <> lp_Per2 Then
                vp_NextPeriodDate = vp_NextPeriodDate.AddDays(-1)
            End If
        Loop

        v_WorkProGressBar.Hide()
        SetActiveTabsOff()
        LoadTabValues()
        ' DataSet.Clone copies only the tables and schema, not the rows. Clear keeps the copy
        ' empty, so it can be filled later without holding any order data taken from the bound
        ' dataset.
        OrdersDataSetClone = Me.OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        ' This string is set just before TrdLoadTables runs, so it must stay ahead of that call.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub

    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs) Handles _
                                 C_termsComboBox.KeyPress, _
                                 DetailC_descripTextBox.KeyPress, _
                                 DetailC_typesaleComboBox.KeyPress, _
                                 DetailC_qtyordTextBox.KeyPress, _
                                 DetailC_right1TextBox.KeyPress, _
                                 DetailC_left3TextBox.KeyPress, _
                                 DetailC_left2TextBox.KeyPress, _
                                 DetailC_left1TextBox.KeyPress, _
                                 DetailC_right3TextBox.KeyPress, _
                                 DetailC_right2TextBox.KeyPress, _
                                 DetailC_funitpriceTextBox.KeyPress, _
                                 DetailC_discTextBox.KeyPress, _
                                 DetailC_comt3TextBox.KeyPress, _
                                 DetailC_comt2TextBox.KeyPress, _
                                 DetailC_comt1TextBox.KeyPress, _
                                    m_CutLeft3.KeyPress, _
                                    m_CutLeft2.KeyPress, _
                                    m_CutLeft1.KeyPress, _
                                    m_CutTop3.KeyPress, _
                                    m_CutTop2.KeyPress, _
                                    m_CutTop1.KeyPress, _
                                    m_CutRight3.KeyPress, _
                                    m_CutRight2.KeyPress, _
                                    m_CutRight1.KeyPress, _
                                    m_CutBot3.KeyPress, _
                                    m_CutBot2.KeyPress, _
                                    m_CutBot1.KeyPress, _
                                 CashC_refnoTextBox.KeyPress, _
                                 CashC_amtpaidTextBox.KeyPress, _
                                 CashC_typeComboBox.KeyPress, _
                                 CashC_noteTextBox.KeyPress, _
                                 C_DistamtpaidTextBox.KeyPress, _
                                 C_DistdiscamtTextBox.KeyPress, _
                                 C_routeTextBox.KeyPress, _
                                 C_shipviaComboBox.KeyPress, _
                                 C_ponumTextBox.KeyPress, _
                                 C_comt3TextBox.KeyPress, _
                                 C_comt2TextBox.KeyPress, _
                                 C_orderfromTextBox.KeyPress, _
                                 C_comt1TextBox.KeyPress, _
                                 C_mapcodeTextBox.KeyPress, _
                                 C_deptcodeTextBox.KeyPress, _
                                 C_taxcodeTextBox.KeyPress, _
                                 C_terrcodeTextBox.KeyPress, _
                                 C_colamtTextBox.KeyPress, _
                                 m_TypeIDFilter.KeyPress, _
                                 C_ups1TextBox.KeyPress, _
                                 C_ups3TextBox.KeyPress, _
                                 C_ups2TextBox.KeyPress, _
                                 C_ups5TextBox.KeyPress, _
                                 C_ups4TextBox.KeyPress
        ' Chr(13) is the carriage return that Enter produces. Marking the event handled stops the
        ' control from taking the character, and SendTabKey then receives the Tab key code. Combo
        ' boxes in the list get the same treatment as text boxes.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendTabKey("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds vp_LockTermsAry from the Terms rows already loaded in SystemDataSet. Each active
    ''' level-2 term with its password flag set fills the next empty slot with its name, so later
    ''' code can find which terms are locked.
    ''' </summary>
    Private Sub LoadLockTerms()
        Dim lp_DataTable As DataTable = Me.SystemDataSet.Terms
        ' All 75 slots, 0 to 74, are blanked first, so names left from an earlier call cannot
        ' survive.
        For lp_ctr As Integer = 0 To 74
            vp_LockTermsAry(lp_ctr) = ""
        Next
        For Each DataRow In lp_DataTable.Rows
            If DataRow.c_active And DataRow.c_level = "2" And DataRow.c_ispasswordon Then
                ' Each name goes into the first slot that tests empty. Duplicate names each take
                ' their own slot. Once all 75 slots are full, any further qualifying term is
                ' dropped without notice, because the inner loop finds no free slot.
                For lp_pos As Integer = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(lp_pos)) Then
                        vp_LockTermsAry(lp_pos) = DataRow.c_selname
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resets the cut fields and the search options on the item tabs, then leaves the Header tab
    ''' selected and clears vp_IsTabLoading.
    ''' </summary>
    Private Sub LoadTabValues()
        ' The Details tab is selected before the twelve cut boxes are set to "0", and every other
        ' tab page is then visited in turn. WinForms creates a tab page's child controls only when
        ' that page is first shown, so this order ensures the controls exist before later code
        ' sets them.
        TabControl1.SelectedTab = Details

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

        ' The warehouse filter starts checked, and item-number search is the only search radio
        ' button left on. The other four radio buttons are cleared explicitly.
        m_WarehouseCheckBox.CheckState = CheckState.Checked
        m_ItemNoRadio.Checked = True

        m_DescripRadio.Checked = False
        m_VPNRadio.Checked = False
        m_AuxRadio.Checked = False
        m_CatalogRadio.Checked = False

        ' Header is selected last, so the form opens on it. vp_IsTabLoading is then cleared to
        ' mark the end of the tab setup.
        TabControl1.SelectedTab = Header
        vp_IsTabLoading = False

    End Sub

    ''' <summary>
    ''' Loads the Misc inventory class and copies up to four shipping add-on items into
    ''' vp_ShippingUPS. The first index is the slot, 1 to 4. Index (n,0,0) holds the description,
    ''' (n,1,0) holds c_price4 formatted with N2, and (n,0,1) holds the key. Slots with no matching
    ''' item keep empty strings.
    ''' </summary>
    Private Sub LoadShippingAddOn()
        Me.InventoryTableAdapter.FillByClass(Me.InventoryDataSet.Inventory, "Misc")
        Dim lp_price As Decimal = 0
        Dim lp_KeyId As String = ""
        ' All four slots are blanked first. vp_ShippingAuto is not reset here, so this routine can
        ' only set its flags, never clear them.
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
        Dim lp_DataTable As DataTable = Me.InventoryDataSet.Inventory
        For Each DataRow In lp_DataTable.Rows
            ' Only active rows whose warehouse equals the first three characters of v_CompNo are
            ' checked. Each row is compared with all four keys, so one pass over the table fills
            ' all slots.
            If DataRow.c_active And DataRow.c_warehouse = Mid(v_CompNo, 1, 3) Then
                'Shipping1
                lp_KeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING01"
                If DataRow.c_keyid = lp_KeyId Then
                    ' If c_price4 does not parse, TryParse sets lp_price to 0, so the slot shows
                    ' "0.00" rather than the previous item's price. N2 uses the current culture,
                    ' so a price of 1234.5 reads "1,234.50" under en-US.
                    Decimal.TryParse(DataRow.c_price4, lp_price)
                    vp_ShippingUPS(1, 0, 0) = DataRow.c_descrip
                    vp_ShippingUPS(1, 1, 0) = lp_price.ToString("N2")
                    vp_ShippingUPS(1, 0, 1) = lp_KeyId
                    ' When c_spare3 is set, the character at this slot's position in
                    ' vp_ShippingAuto becomes "1" and the other characters are kept. For example,
                    ' "0000" becomes "1000" for slot 1, and "0000" becomes "0100" for slot 2.
                    If DataRow.c_spare3 = True Then
                        vp_ShippingAuto = "1" & Mid(vp_ShippingAuto, 2, 3)
                    End If
                End If
                'Shipping2
                lp_KeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING02"
                If DataRow.c_keyid = lp_KeyId Then
                    Decimal.TryParse(DataRow.c_price4, lp_price)
                    vp_ShippingUPS(2, 0, 0) = DataRow.c_descrip
                    vp_ShippingUPS(2, 1, 0) = lp_price.ToString("N2")
                    vp_ShippingUPS(2, 0, 1) = lp_KeyId
                    If DataRow.c_spare3 = True Then
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 1) & "1" & Mid(vp_ShippingAuto, 3, 2)
                    End If
                End If
                'Shipping3
                lp_KeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING03"
                If DataRow.c_keyid = lp_KeyId Then
                    Decimal.TryParse(DataRow.c_price4, lp_price)
                    vp_ShippingUPS(3, 0, 0) = DataRow.c_descrip
                    vp_ShippingUPS(3, 1, 0) = lp_price.ToString("N2")
                    vp_ShippingUPS(3, 0, 1) = lp_KeyId
                    If DataRow.c_spare3 = True Then
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 2) & "1" & Mid(vp_ShippingAuto, 4, 1)
                    End If
                End If
                'Shipping4
                lp_KeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING04"
                If DataRow.c_keyid = lp_KeyId Then
                    Decimal.TryParse(DataRow.c_price4, lp_price)
                    vp_ShippingUPS(4, 0, 0) = DataRow.c_descrip
                    vp_ShippingUPS(4, 1, 0) = lp_price.ToString("N2")
                    vp_ShippingUPS(4, 0, 1) = lp_KeyId
                    If DataRow.c_spare3 = True Then
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 3) & "1"
                    End If
                End If
            End If
        Next
        ' The Misc rows are cleared after use, so InventoryDataSet.Inventory does not keep them
        ' for other screens that share that table.
        Me.InventoryDataSet.Inventory.Clear()
    End Sub

    ''' <summary>
    ''' Stores one enabled flag per tab in row 1 of vp_TabsOnOff. The columns run 0 to 6 in the
    ''' order Header, Details, Payment, ShipTo, Shipment, Items, Shipping.
    ''' </summary>
    Private Sub SetTabsOnOff(OnOffHeader As Boolean, OnOffDetails As Boolean, OnOffPayment As Boolean, OnOffShipTo As Boolean, OnOffShipment As Boolean, OnOffItems As Boolean, OnOffShipping As Boolean)
        vp_TabsOnOff(1, 0) = OnOffHeader
        vp_TabsOnOff(1, 1) = OnOffDetails
        vp_TabsOnOff(1, 2) = OnOffPayment
        vp_TabsOnOff(1, 3) = OnOffShipTo
        vp_TabsOnOff(1, 4) = OnOffShipment
        vp_TabsOnOff(1, 5) = OnOffItems
        vp_TabsOnOff(1, 6) = OnOffShipping
        ' Shipping is forced off whenever C_shippingCheckBox is Unchecked (state 0), even if the
        ' caller asked for it to be on. The other six flags are stored exactly as passed.
        If OnOffShipping = True AndAlso C_shippingCheckBox.CheckState = 0 Then
            vp_TabsOnOff(1, 6) = False
        End If
    End Sub

    ''' <summary>
    ''' Hides the ship-to, billing, item, detail, totals, cash and distribution fields that are
    ''' bound to data but not meant for the user. The controls stay on the form, so code can still
    ''' read and write their values.
    ''' </summary>
    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown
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
        BillingC_colamtTextBox.Visible = False
        BillingC_colnoticeCheckBox.Visible = False
        BillingC_crdalertCheckBox.Visible = False
        BillingC_discclassTextBox.Visible = False
        BillingC_lockalertCheckBox.Visible = False
        BillingC_salestaxCheckBox.Visible = False
        BillingC_taxitemCheckBox.Visible = False
        BillingC_termsTextBox.Visible = False
        C_ibalTextBox.Visible = False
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

        ItemC_classTextBox.Visible = False
        ItemC_costTextBox.Visible = False
        ItemC_disc1TextBox.Visible = False
        ItemC_disc2TextBox.Visible = False
        ItemC_disc3TextBox.Visible = False
        ItemC_disc4TextBox.Visible = False
        ItemC_disc5TextBox.Visible = False
        ItemC_frmtypeTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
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
        CashC_cashidTextBox.Visible = False
        CashC_warehouseTextBox.Visible = False
        CashC_arcodeTextBox.Visible = False
        CashC_useridTextBox.Visible = False

        C_DistkeyidTextBox.Visible = False
        C_DistcashidTextBox.Visible = False
        C_DistcustnoTextBox.Visible = False
        C_DistdtepaidTextBox.Visible = False
        C_DistrefnoTextBox.Visible = False

        ' The print-queue and confirm buttons also start hidden. Other code has to make them
        ' visible again when they apply.
        CmdPrtQue.Visible = False
        CmdConfirm.Visible = False

    End Sub
#End Region


End Class
