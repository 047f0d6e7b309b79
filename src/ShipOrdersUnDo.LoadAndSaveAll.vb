Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form_Load reads vp_DoWhat, so this must be called before the form is shown. A value of "P"
    ''' turns on vp_PostShipment.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub
    Private Sub Form_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Closes the form before any table is filled if an earlier background load still holds
        ' thread slot 1.
        If v_cThreadRunning(1) Then

            v_Msg = v_ThreadRunMessage

            v_MsgIcon = 1

            p_GetOkOnly()

            Me.Close()

            Exit Sub
        End If

        ' The bar starts with True and is then stepped with False; the trailing count falls 3, 2,
        ' 1, 0 as each load stage completes.
        p_ProGressBar(True, "Retrieving System Data...", 3)

        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        Me.LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")
        Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)

        p_ProGressBar(False, "Retrieving System Invt Data...", 2)

        ' Only "Misc" class rows are loaded, so shipping add-on items outside that class are never
        ' found by LoadShippingAddOn.
        InventoryTableAdapter.FillByClass(InventoryDataSet.Inventory, "Misc")

        p_ProGressBar(False, "Setting Up System Data...", 1)

        ' Must follow the inventory fill above, and LoadLockTerms must follow the Terms fill,
        ' because both only scan tables already in memory.
        LoadShippingAddOn()

        f_SetUpPrintUpd("EmptyTrueQue", False)

        LoadLockTerms()

        p_ProGressBar(False, "Setting Up System Data...", 0)

        v_WorkProGressBar.Hide()

        FormHeader.Text = "Un-Post Shipments"

        m_GetNextPanelHeader.Text = "Un-Post Shipments Process..."

        ' vp_PostShipment is only ever set True here, never reset to False.
        If vp_DoWhat = "P" Then
            vp_PostShipment = True
        End If

        'Load Defaults Values Set-up In Maint/User
        Dim SystemDataSet_Warehouse As DataTable = Me.SystemDataSet.Warehouse

        ' Finds the warehouse whose c_sysid equals the first three characters of v_CompNo. If
        ' there is no match, vp_DefCopies keeps its prior value.
        For Each SystemDataSet_WarehouseRow As Object In SystemDataSet_Warehouse.Rows
            If SystemDataSet_WarehouseRow.c_sysid = Mid(v_CompNo, 1, 3) Then
                vp_DefCopies = SystemDataSet_WarehouseRow.c_ivcopy                    'Default Invoice Copies 
                Exit For
            End If
        Next SystemDataSet_WarehouseRow


        ' Period dates always come from warehouse "001", whatever company is current.
        For Each SystemDataSet_WarehouseRow As Object In SystemDataSet_Warehouse.Rows        'Determine Next Period End Date
            If SystemDataSet_WarehouseRow.c_sysid = "001" Then
                vp_NextPeriodDate = f_ReturnFilterDateTimes(False, SystemDataSet_WarehouseRow.c_lstcldate)
                vp_LastPeriodDate = f_ReturnFilterDateTimes(False, CType(SystemDataSet_WarehouseRow.c_lstcldate, Date))
                Exit For

            End If
        Next SystemDataSet_WarehouseRow

        ' Starts from the day after the last close, then walks forward a day at a time until
        ' f_ReturnPeriodNSD reports a new period, and steps back one day. For example, with
        ' monthly periods and a close of Jan 31, it checks Feb 1, Feb 2 and so on up to Mar 1,
        ' then ends on the last day of February.
        vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
        ' Both strings start equal, so the loop body runs at least once.
        Dim cCurrentPeriod As String = f_ReturnPeriodNSD(vp_NextPeriodDate)
        Dim cWorkPeriod As String = f_ReturnPeriodNSD(vp_NextPeriodDate)
        Do While cCurrentPeriod = cWorkPeriod
            vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
            cWorkPeriod = f_ReturnPeriodNSD(vp_NextPeriodDate)
            If cCurrentPeriod <> cWorkPeriod Then
                vp_NextPeriodDate = vp_NextPeriodDate.AddDays(-1)
            End If
        Loop


        ' The Using block disposes the modal MiscUpdates dialog after the user closes it, before
        ' background loading begins.
        Using UserSub As New MiscUpdates
            UserSub.ReceiveVars("UserSubTest")

            UserSub.TopLevel = True

            UserSub.ShowDialog()

        End Using

        ' Starts the "I" background load; later actions check v_cThreadRunning(1) before using its
        ' tables.
        TrdLoadSubTables("nothing", "I")

    End Sub

    Private Sub AnyText_EnterKey(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles C_colamtTextBox.KeyPress, C_mapcodeTextBox.KeyPress, C_deptcodeTextBox.KeyPress, C_taxcodeTextBox.KeyPress, C_terrcodeTextBox.KeyPress, C_comt3TextBox.KeyPress, C_comt2TextBox.KeyPress, C_comt1TextBox.KeyPress, C_ponumTextBox.KeyPress, C_shipviaComboBox.KeyPress, C_routeTextBox.KeyPress, C_termsComboBox.KeyPress, m_GetNextPanelOrdNo.KeyPress
        ' Enter acts as Tab in these fields; marking it handled keeps the keystroke out of the
        ' control.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            e.Handled = True
            Call SendTabKey("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Clears all 75 slots, then stores each active level "2" term with a password into the first
    ''' empty slot. Once all 75 are full, further matching terms are ignored.
    ''' </summary>
    Private Sub LoadLockTerms()
        Dim SystemDataSet_Terms As DataTable = Me.SystemDataSet.Terms
        Dim I As System.Int32
        For I = 0 To 74
            vp_LockTermsAry(I) = ""
        Next I

        For Each SystemDataSet_TermsRow As Object In SystemDataSet_Terms.Rows
            If SystemDataSet_TermsRow.c_active And SystemDataSet_TermsRow.c_level = "2" And SystemDataSet_TermsRow.c_ispasswordon Then
                For I = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(I)) Then
                        vp_LockTermsAry(I) = SystemDataSet_TermsRow.c_selname
                        Exit For
                    End If
                Next I
            End If
        Next SystemDataSet_TermsRow

    End Sub
    ''' <summary>
    ''' For n = 1 to 4 (SHIPPING01 to 04), slot (n,0,0) holds the description, (n,1,0) the price4
    ''' amount as "N2" text and (n,0,1) the inventory key. All slots are blanked first, so an add-on
    ''' with no matching row stays empty.
    ''' </summary>
    Private Sub LoadShippingAddOn()
        Dim InventoryDataSet_Inventory As DataTable = Me.InventoryDataSet.Inventory
        Dim lcShipCost As Decimal = 0
        Dim lcKeyID As String = ""

        vp_ShippingUPS(1, 0, 0) = ""                                         'set all new shipping add-ons to empty 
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

        For Each InventoryDataSet_InventoryRow As Object In InventoryDataSet_Inventory.Rows
            If InventoryDataSet_InventoryRow.c_active And InventoryDataSet_InventoryRow.c_warehouse = Mid(v_CompNo, 1, 3) Then

                ' The key is seventeen zeros, the three-character warehouse from v_CompNo and the
                ' item code. For warehouse "002" this gives "00000000000000000002SHIPPING01".
                lcKeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING01" 'get UPS Ground Shipping
                If InventoryDataSet_InventoryRow.c_keyid = lcKeyID Then
                    ' Decimal.TryParse sets lcShipCost to 0 when c_price4 cannot be parsed, so the
                    ' cached price becomes "0.00".
                    Decimal.TryParse(InventoryDataSet_InventoryRow.c_price4, lcShipCost)
                    vp_ShippingUPS(1, 0, 0) = InventoryDataSet_InventoryRow.c_descrip
                    vp_ShippingUPS(1, 1, 0) = lcShipCost.ToString("N2")
                    vp_ShippingUPS(1, 0, 1) = lcKeyID
                End If

                lcKeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING02" 'get UPS Two Day  Shipping
                If InventoryDataSet_InventoryRow.c_keyid = lcKeyID Then
                    Decimal.TryParse(InventoryDataSet_InventoryRow.c_price4, lcShipCost)
                    vp_ShippingUPS(2, 0, 0) = InventoryDataSet_InventoryRow.c_descrip
                    vp_ShippingUPS(2, 1, 0) = lcShipCost.ToString("N2")
                    vp_ShippingUPS(2, 0, 1) = lcKeyID
                End If

                lcKeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING03" 'get UPS One Day  Shipping
                If InventoryDataSet_InventoryRow.c_keyid = lcKeyID Then
                    Decimal.TryParse(InventoryDataSet_InventoryRow.c_price4, lcShipCost)
                    vp_ShippingUPS(3, 0, 0) = InventoryDataSet_InventoryRow.c_descrip
                    vp_ShippingUPS(3, 1, 0) = lcShipCost.ToString("N2")
                    vp_ShippingUPS(3, 0, 1) = lcKeyID
                End If

                lcKeyID = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING04" 'get UPS Two Day AM Saturday Shipping
                If InventoryDataSet_InventoryRow.c_keyid = lcKeyID Then
                    Decimal.TryParse(InventoryDataSet_InventoryRow.c_price4, lcShipCost)
                    vp_ShippingUPS(4, 0, 0) = InventoryDataSet_InventoryRow.c_descrip
                    vp_ShippingUPS(4, 1, 0) = lcShipCost.ToString("N2")
                    vp_ShippingUPS(4, 0, 1) = lcKeyID
                End If

            End If

        Next InventoryDataSet_InventoryRow

    End Sub

    ''' <summary>
    ''' These controls are only hidden, not unbound; the save path still reads C_ibalTextBox,
    ''' C_typeorderTextBox and C_statcodeTextBox.
    ''' </summary>
    Private Sub OrderEntry_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        C_ibalTextBox.Visible = False
        C_statcodeTextBox.Visible = False
        C_typeorderTextBox.Visible = False
        C_usercfTextBox.Visible = False
        C_userspTextBox.Visible = False
        C_dteclosedTextBox.Visible = False
        C_cardidTextBox.Visible = False
        C_costTextBox.Visible = False
        C_cttaxTextBox.Visible = False
        C_cytaxTextBox.Visible = False
        C_sttaxTextBox.Visible = False
        C_discdaysTextBox.Visible = False
        C_dteclosedTextBox.Visible = False
        C_dtedueTextBox.Visible = False
        C_dterequireDateTimePicker.Visible = False
        C_ibalTextBox.Visible = False
        C_useredTextBox.Visible = False
        C_taxableTextBox.Visible = False
        C_wholesaleTextBox.Visible = False
        C_inhouseCheckBox.Visible = False
        C_addonTextBox.Visible = False

        InvC_invnoTextBox.Visible = False
        BillingC_custnoTextBox.Visible = False
        BillingC_discclassTextBox.Visible = False
        BillingC_taxitemCheckBox.Visible = False
        ShipToC_shipnoTextBox.Visible = False
        ShipToC_fbvendorTextBox.Visible = False
        ShipToC_glvendorTextBox.Visible = False
        ShipToC_mbvendorTextBox.Visible = False
        ShipToC_mdvendorTextBox.Visible = False
        DetailC_dteshipTextBox.Visible = False
        DetailC_shipfromTextBox.Visible = False
        DetailC_costTextBox.Visible = False
        DetailC_keyidTextBox.Visible = False
        DetailC_invnoTextBox.Visible = False
        DetailC_warehouseTextBox.Visible = False
        DetailC_typesaleTextBox.Visible = False
        DetailC_qtyshipTextBox.Visible = False
        DetailC_qtybackTextBox.Visible = False
        DetailC_qtyordTextBox.Visible = False
        DetailC_chopsizeTextBox.Visible = False
        DetailC_aloc2TextBox.Visible = False
        DetailC_aloc3TextBox.Visible = False
        DetailC_locationTextBox.Visible = False
        DetailC_shipfromTextBox.Visible = False
        DetailC_footage2TextBox.Visible = False
        DetailC_uomTextBox.Visible = False
        DetailC_classTextBox.Visible = False
        DetailC_typeTextBox.Visible = False
        DetailC_descripTextBox.Visible = False
        DetailC_statcodeTextBox.Visible = False
        DetailC_taxableTextBox.Visible = False
        DetailC_costTextBox.Visible = False
        DetailC_itemnoTextBox.Visible = False
        DetailC_invtkeyidTextBox.Visible = False
        DetailC_comt1TextBox.Visible = False
        DetailC_discid6TextBox.Visible = False

        ItemC_alocTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
        ItemC_onhandTextBox.Visible = False
        ItemC_wasteTextBox.Visible = False
        HistC_keyidTextBox.Visible = False

    End Sub

    Private Sub CmdSaveAll_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' CmdSaveAll_SubUpdate2 clears vp_TimerOnOff, so the next tick switches the timer off.
        If vp_TimerOnOff = False Then

            Timer1.Enabled = False

            Exit Sub
        End If

        vp_TimerCounter = vp_TimerCounter + 1

        If v_cThreadRunning(1) Then

            ' At the 500 ms interval set in CmdSaveAll_Click, 600 ticks is about 300 seconds of
            ' waiting before giving up.
            If vp_TimerCounter > 600 Then

                Timer1.Enabled = False

                v_Msg = "TimeOut - " & v_ThreadRunMessage

                v_MsgIcon = 1

                p_GetOkOnly()

                Me.Close()

                Exit Sub
            End If
        Else

            ' Only "1" does work; "2" is accepted and ignored.
            Select Case vp_TimerCall
                Case "1"
                    CmdSaveAll_SubUpdate2()
                Case "2"

            End Select

        End If


    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        Dim l_IBal As Decimal = 0

        vp_TimerCallPrint = False

        v_Msg = v_SaveMessage

        v_MsgIcon = 3

        ' The tenth character of v_UserDefaults decides whether the save is confirmed; anything
        ' but "Y" proceeds as if the user answered Yes.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If

        If v_ans = "Yes" Then
        Else
            Exit Sub
        End If

        If v_cThreadRunning(1) Then

            v_Msg = v_ThreadRunMessage

            v_MsgIcon = 1

            p_GetOkOnly()

            Exit Sub
        End If

        ' Commands stay disabled until CmdSaveAll_SubUpdate2 re-enables them at its end.
        CmdsOnOff(False, False, False, False, False)

        p_ProGressBar(True, "Updating Orders Data...", 3)

        f_SetUpPrintUpd("AddCode", False)

        p_ProGressBar(False, "Updating Orders History Data...", 2)

        l_IBal = 0

        ' When the text is blank or not numeric, TryParse leaves l_IBal at 0, so such an order
        ' counts as zero-balance below.
        Decimal.TryParse(Me.C_ibalTextBox.Text, l_IBal)

        ' Only a type "S" order with status "P" and zero ibal moves to "C". EndEdit pushes the
        ' change into the bound row so the later UpdateAll writes it.
        If C_typeorderTextBox.Text = "S" And
            C_statcodeTextBox.Text = "P" And
            l_IBal = 0 Then

            C_statcodeTextBox.Text = "C"

            Me.MasterBindingSource.EndEdit()

        End If

        ' History is posted before the background reload starts.
        Call PostInvHistory("Invoice")

        v_WorkProGressBar.Hide()

        ' Starts the "S" sub-table load that Timer1 waits on before the main updates run.
        TrdLoadSubTables("nothing", "S")

        ' Polling every 500 ms with vp_TimerCall "1" routes the finished wait into
        ' CmdSaveAll_SubUpdate2; the counter restarts at 0 for the timeout check.
        Timer1.Interval = 500

        vp_TimerCall = "1"

        vp_TimerCounter = 0

        vp_TimerOnOff = True

        Timer1.Enabled = True

    End Sub
    Private Sub CmdSaveAll_SubUpdate2()

        ' Stops the timer first so a further tick cannot start the updates a second time.
        vp_TimerOnOff = False

        Timer1.Enabled = False

        vp_TimerCallPrint = True

        Try

            p_ProGressBar(True, "Initializing All Order Entry Updates...", 5)

            UnFilterAll(True)

            SubUpdateInvt()

            ' vp_UpdTotals is set True just before its test, so the discount and total
            ' recalculation always runs.
            vp_UpdTotals = True

            ' vp_PostMode is False while totals are recalculated and becomes True before the
            ' invoice, customer and history changes are staged.
            vp_PostMode = False

            If vp_UpdTotals Then
                ' Clears the discount quantities with "Empty", then rebuilds them with "Total".
                ' vp_DiscPriceChg decides the argument passed to ReCalTotal.
                SetDiscountQtys("Empty")
                SetDiscountQtys("Total")
                If vp_DiscPriceChg Then
                    Call ReCalTotal(True)
                Else
                    Call ReCalTotal(False)
                End If
                Me.MasterBindingSource.EndEdit()
            End If

            vp_PostMode = True

            SubUpdateInvoice()

            SubUpdateCust()
            SubUpdateHistory()

            p_ProGressBar(False, "Updating Orders Database...", 1)

            ' Orders are written only after the invoice, customer and history changes above are
            ' staged in the datasets.
            Me.TableAdapterManagerOrds.UpdateAll(Me.OrdersDataSet)

            SubUpdPrtQue()

            p_ProGressBar(False, "Updating Inventory Database...", 2)

            ' Inventory writes go through the item array helper, after the order rows are saved
            ' and the print queue is updated.
            f_SetInvtItemAryUpd("Update", "na", "na", "na", "na", "na", "na", "na", "na")

            p_ProGressBar(False, "Updating Customer Database...", 3)

            TableAdapterManagerCust.UpdateAll(CustomerDataSet)

            p_ProGressBar(False, "Updating Customer Balance Data...", 4)

            ' Customer balances are updated after the customer dataset is saved, and order
            ' tracking is updated last.
            SubUpdCustBal()

            f_SetTrackOrdersAryUpd("Update", "O")

            v_WorkProGressBar.Hide()

        Catch dteUpdError As Exception

            v_WorkProGressBar.Hide()

            MsgBox(dteUpdError.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)

            FindUpdErrors()

            vp_TimerCallPrint = False

        End Try

        ' Runs on both success and failure, enabling only the first command.
        Call CmdsOnOff(True, False, False, False, False)

    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs)

        ' Remembers the current invoice number in vp_KeyIDpointer before the tables reload.
        vp_KeyIDpointer = C_invnoTextBox.Text

        ' Asks before discarding edits only when vp_AllowSaveAll is set; a "No" leaves everything
        ' as it is.
        If vp_AllowSaveAll Then

            v_Msg = v_RefreshMessage
            v_MsgIcon = 2

            p_GetYesNo()

            If v_ans = "No" Then

                Exit Sub

            End If

        End If

        If v_cThreadRunning(1) Then

            v_Msg = v_ThreadRunMessage

            v_MsgIcon = 1

            p_GetOkOnly()

            Exit Sub
        End If

        ' TrdLoadTables reads m_DataTablesUpd, so it must be set before the call.
        m_DataTablesUpd = "123456789012FL"

        Call TrdLoadTables()

    End Sub
End Class
