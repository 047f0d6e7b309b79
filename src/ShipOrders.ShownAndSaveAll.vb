Imports System.ComponentModel      '  Access to Enum AttributeCollection
Imports Microsoft.Win32            '  Access to Registry RegistryKey
Imports System.Security.Permissions
Imports System.Data.SqlClient
Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form
#Region "EvmeRel - User Define SubRoutines"

    ''' <summary>
    ''' Fills four shipping add-on slots from inventory rows, hides internal bound controls once the
    ''' form is shown, and runs the Save All sequence for the order screen. Save All is split across
    ''' a click, a timer and a worker method. The click confirms, posts invoice history and reloads
    ''' sub tables. It then arms Timer1 with vp_TimerCall "1". Each tick waits while
    ''' v_cThreadRunning(1) is set and then hands control to CmdSaveAll_SubUpdate2. That method
    ''' writes every data set and retries the journal update. Only when no exception occurred does
    ''' it open the credit and payment forms, using vp_TimerCallPrint as the success flag.
    ''' </summary>
    Private Sub LoadShippingAddOn()

        ' Rows are scanned from the already loaded Inventory table, so no query is made here.
        Dim tblInvt As DataTable = InventoryDataSet.Inventory
        ' One variable serves all four matches. Decimal.TryParse resets it to 0 on failure, so an
        ' unparsable c_price4 yields "0.00" instead of the previous item's price.
        Dim v_SaveDecimalValue As Decimal = 0.0
        Dim v_str As String = ""
        ' Per slot n, (n,0,0) holds the description, (n,1,0) the price as text and (n,0,1) the
        ' inventory keyid. All twelve cells are cleared first, so a shipping item missing from
        ' inventory leaves empty strings rather than values from an earlier call.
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

        'keyid in inventory table
        For Each row In tblInvt.Rows
            ' Only active rows whose c_warehouse equals the first three characters of v_CompNo are
            ' considered, so add-ons come from the current company's warehouse alone.
            If row.c_active And row.c_warehouse = Mid(v_CompNo, 1, 3) Then
                ' The key is 17 zeros, then the 3-character warehouse, then "SHIPPING01". With
                ' v_CompNo starting "ABC" it becomes "00000000000000000ABCSHIPPING01", 30
                ' characters, and it must equal c_keyid exactly.
                v_str = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING01"
                If row.c_keyid = v_str Then
                    Decimal.TryParse(row.c_price4, v_SaveDecimalValue)
                    vp_ShippingUPS(1, 0, 0) = row.c_descrip
                    ' N2 gives two decimals with the culture's group separator, for example 1234.5
                    ' becomes "1,234.50"; later readers receive text, not a Decimal.
                    vp_ShippingUPS(1, 1, 0) = v_SaveDecimalValue.ToString("N2")
                    vp_ShippingUPS(1, 0, 1) = v_str
                End If
                ' Slots 2 to 4 repeat the same test with suffixes 02 to 04. If two rows carry the
                ' same key, the later row in the table overwrites the slot.
                v_str = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING02"
                If row.c_keyid = v_str Then
                    Decimal.TryParse(row.c_price4, v_SaveDecimalValue)
                    vp_ShippingUPS(2, 0, 0) = row.c_descrip
                    vp_ShippingUPS(2, 1, 0) = v_SaveDecimalValue.ToString("N2")
                    vp_ShippingUPS(2, 0, 1) = v_str
                End If
                v_str = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING03"
                If row.c_keyid = v_str Then
                    Decimal.TryParse(row.c_price4, v_SaveDecimalValue)
                    vp_ShippingUPS(3, 0, 0) = row.c_descrip
                    vp_ShippingUPS(3, 1, 0) = v_SaveDecimalValue.ToString("N2")
                    vp_ShippingUPS(3, 0, 1) = v_str
                End If
                v_str = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING04"
                If row.c_keyid = v_str Then
                    Decimal.TryParse(row.c_price4, v_SaveDecimalValue)
                    vp_ShippingUPS(4, 0, 0) = row.c_descrip
                    vp_ShippingUPS(4, 1, 0) = v_SaveDecimalValue.ToString("N2")
                    vp_ShippingUPS(4, 0, 1) = v_str
                End If
            End If
        Next

    End Sub

#End Region
#Region "EvmeRel - Events"
#Region "Initiation Events"
    ''' <summary>
    ''' Runs once the form is first displayed. Only Visible changes, so the controls stay data-bound
    ''' and keep their values. CmdSaveAll_Click still reads C_ibalTextBox and writes
    ''' C_statcodeTextBox while they are hidden.
    ''' </summary>
    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '   hide useless fields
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
        C_closedTextBox.Visible = False

        ' Each group below hides fields bound to a different source: invoice, billing, ship-to,
        ' item, detail and history.
        InvC_invnoTextBox.Visible = False

        BillingC_custnoTextBox.Visible = False
        BillingC_discclassTextBox.Visible = False
        BillingC_taxitemCheckBox.Visible = False
        BillingC_colamtTextBox.Visible = False
        BillingC_colnoticeCheckBox.Visible = False
        BillingC_crdalertCheckBox.Visible = False
        BillingC_lockalertCheckBox.Visible = False
        BillingC_salestaxCheckBox.Visible = False
        BillingC_termsTextBox.Visible = False

        ShipToC_shipnoTextBox.Visible = False
        ShipToC_fbvendorTextBox.Visible = False
        ShipToC_glvendorTextBox.Visible = False
        ShipToC_mbvendorTextBox.Visible = False
        ShipToC_mdvendorTextBox.Visible = False

        ShipToC_comt1TextBox.Visible = False
        ShipToC_comt2TextBox.Visible = False
        ShipToC_comt3TextBox.Visible = False
        ShipToC_hotnotesTextBox.Visible = False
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
        ShipToC_addr1TextBox.Visible = False
        ShipToC_addr2TextBox.Visible = False
        ShipToC_addr3TextBox.Visible = False
        ShipToC_addr4TextBox.Visible = False
        ShipToC_cityTextBox.Visible = False
        ShipToC_stateTextBox.Visible = False
        ShipToC_zipTextBox.Visible = False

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
        ItemC_misc05TextBox.Visible = False

        ' Detail fields hold per-line pricing, quantity and discount values that stay bound but
        ' are not shown for editing.
        DetailC_left1TextBox.Visible = False
        DetailC_left2TextBox.Visible = False
        DetailC_left3TextBox.Visible = False
        DetailC_right1TextBox.Visible = False
        DetailC_right2TextBox.Visible = False
        DetailC_right3TextBox.Visible = False
        DetailC_runitpriceTextBox.Visible = False
        DetailC_funitpriceTextBox.Visible = False
        DetailC_totpriceTextBox.Visible = False
        DetailC_subtotalTextBox.Visible = False
        DetailC_sltaxTextBox.Visible = False
        DetailC_totsaleTextBox.Visible = False
        DetailC_salestaxCheckBox.Visible = False
        DetailC_dterequireTextBox.Visible = False
        DetailC_dteshipTextBox.Visible = False
        DetailC_discdepTextBox.Visible = False
        DetailC_shipfromTextBox.Visible = False
        DetailC_costTextBox.Visible = False
        DetailC_discountonCheckBox.Visible = False
        DetailC_keyidTextBox.Visible = False
        DetailC_invnoTextBox.Visible = False
        DetailC_warehouseTextBox.Visible = False
        DetailC_custnoTextBox.Visible = False
        DetailC_shipnoTextBox.Visible = False
        DetailC_typesaleTextBox.Visible = False
        DetailC_custnoTextBox.Visible = False
        DetailC_shipnoTextBox.Visible = False
        DetailC_qtyshipTextBox.Visible = False
        DetailC_qtybackTextBox.Visible = False
        DetailC_qtyordTextBox.Visible = False
        DetailC_chopsizeTextBox.Visible = False

        DetailC_alocTextBox.Visible = False
        DetailC_aloc2TextBox.Visible = False
        DetailC_aloc3TextBox.Visible = False
        DetailC_locationTextBox.Visible = False
        DetailC_shipfromTextBox.Visible = False
        DetailC_footageTextBox.Visible = False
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
        DetailC_comt2TextBox.Visible = False
        DetailC_comt3TextBox.Visible = False
        DetailC_shipCheckBox.Visible = False
        DetailC_usageTextBox.Visible = False
        DetailC_discTextBox.Visible = False
        DetailC_discamtTextBox.Visible = False
        DetailC_typeorderTextBox.Visible = False
        DetailC_sttaxTextBox.Visible = False
        DetailC_cttaxTextBox.Visible = False
        DetailC_cytaxTextBox.Visible = False
        DetailC_wholesaleTextBox.Visible = False
        DetailC_discid1TextBox.Visible = False
        DetailC_discid2TextBox.Visible = False
        DetailC_discid3TextBox.Visible = False
        DetailC_discid4TextBox.Visible = False
        DetailC_discid5CheckBox.Visible = False
        DetailC_discid6TextBox.Visible = False
        DetailC_aprice1TextBox.Visible = False
        DetailC_aprice2TextBox.Visible = False
        DetailC_aprice3TextBox.Visible = False
        DetailC_aprice4TextBox.Visible = False
        DetailC_aprice5TextBox.Visible = False
        DetailC_aqty1TextBox.Visible = False
        DetailC_aqty2TextBox.Visible = False
        DetailC_aqty3TextBox.Visible = False
        DetailC_aqty4TextBox.Visible = False
        DetailC_aqty5TextBox.Visible = False
        DetailC_outsidecutCheckBox.Visible = False
        DetailC_altqtyTextBox.Visible = False
        DetailC_sortlockCheckBox.Visible = False
        DetailC_sortkeyTextBox.Visible = False
        DetailC_itemkeyTextBox.Visible = False
        DetailC_doneCheckBox.Visible = False
        DetailC_addonTextBox.Visible = False
        DetailC_altidTextBox.Visible = False
        DetailC_done2CheckBox.Visible = False
        DetailC_spare1TextBox.Visible = False
        DetailC_spare2CheckBox.Visible = False
        DetailC_spare3TextBox.Visible = False
        DetailC_spare4TextBox.Visible = False

        HistC_keyidTextBox.Visible = False


    End Sub
#End Region

#Region "Save All Events"
    ''' <summary>
    ''' Polls every Timer1.Interval while the background reload started by CmdSaveAll_Click
    ''' finishes, then dispatches on vp_TimerCall.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Clearing vp_TimerOnOff is how other code stops polling; the next tick disables the timer
        ' itself.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If
        vp_TimerCounter = vp_TimerCounter + 1
        ' Nothing proceeds while thread slot 1 runs. With the 500 ms interval, 600 ticks is about
        ' 300 seconds before the timeout message is shown and the form closes.
        If v_cThreadRunning(1) = True Then
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()
                Me.Close()
            End If
            Exit Sub
        End If
        ' Only "1" triggers work; "2" is accepted and does nothing.
        Select Case vp_TimerCall
            Case "1"
                Call CmdSaveAll_SubUpdate2()
            Case "2"
        End Select
    End Sub
    ''' <summary>
    ''' First half of Save All. It prepares the print setup and invoice history, then defers the
    ''' database writes to the timer so the table reload can finish first.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        ' Reset so a stale success flag from an earlier save cannot open the credit or payment
        ' forms.
        vp_TimerCallPrint = False
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' A "Y" in position 10 of v_UserDefaults asks for confirmation; any other value proceeds
        ' as if Yes were chosen.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then Call p_GetYesNo() Else v_ans = "Yes"
        If v_ans = "Yes" Then
            ' A save is refused outright while thread slot 1 runs, since the later steps depend on
            ' its tables.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()
                Exit Sub
            End If
            ' Commands stay disabled until CmdSaveAll_SubUpdate2 ends, so a second save cannot be
            ' started meanwhile.
            Call CmdsOnOff(False, False, False, False, False)
            Call p_ProGressBar(True, "Updating Orders Data...", 3)
            If m_PrintCheckBox.CheckState = CheckState.Checked Then
                Call f_SetUpPrintUpd("AddCode", True)
            Else
                Call f_SetUpPrintUpd("AddCode", False)
            End If
            Call p_ProGressBar(False, "Updating Orders History Data...", 2)
            Dim v_InvoiceBalance As Decimal = 0.0
            ' Empty or unparsable balance text leaves 0. Such an order then takes the closing
            ' branch below just like a fully paid one.
            Decimal.TryParse(C_ibalTextBox.Text, v_InvoiceBalance)
            ' History is posted only for type "S" with status "P". Status becomes "C" only when
            ' the balance is zero, for example ibal "0.00".
            If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" Then
                Call PostInvHistory("Invoice")
                If v_InvoiceBalance = 0.0 Then
                    C_statcodeTextBox.Text = "C"
                    ' EndEdit pushes the new status from the text box into the bound row so the
                    ' later UpdateAll writes it.
                    Me.MasterBindingSource.EndEdit()
                End If
            End If
            v_WorkProGressBar.Hide()
            '       Reload tables for synchronization         
            Call TrdLoadSubTables("nothing", "S")
            ' The counter is reset here so the 600-tick timeout counts from this save, not from an
            ' earlier one.
            Timer1.Interval = 500
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Second half of Save All, reached only from the timer tick. It writes all data sets in a
    ''' fixed order and then opens follow-up forms on success.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate2()
        ' Stopping the timer first means this body runs once per save even though it may show
        ' modal dialogs.
        vp_TimerOnOff = False
        Timer1.Enabled = False
        '       Anything that calls the printing screen must be called by the last subroutine so that the execution is not aborted.
        vp_TimerCallPrint = True
        ' The Sub* steps adjust rows in memory before any UpdateAll. Reordering them so an
        ' UpdateAll runs earlier would send those changes only on the next save.
        Try
            Call p_ProGressBar(True, "Initializing All Order Entry Updates...", 5)
            Call UnFilterAll(True)
            Call SubUpdateBackOrder()
            Call SubUpdateInvt()
            Call SubUpdateInvoice()
            Call SubUpdateCust()
            Call SubUpdateHistory()
            Call SubUpdateKits()
            Call f_SetLostSalesAryUpd("Update", "0")

            Call p_ProGressBar(False, "Updating Orders Database...", 1)
            TableAdapterManagerOrds.UpdateAll(OrdersDataSet)
            ' The print queue is updated only after the orders data set has been written.
            Call SubUpdPrtQue()
            Call p_ProGressBar(False, "Updating Inventory Database...", 2)
            ' Inventory is written through the item array routine rather than a table adapter
            ' manager here.
            Call f_SetInvtItemAryUpd("Update", "na", "na", "na", "na", "na", "na", "na", "na")
            Call p_ProGressBar(False, "Updating Customer Database...", 3)
            TableAdapterManagerCust.UpdateAll(CustomerDataSet)
            Call p_ProGressBar(False, "Updating Customer Balance Data...", 4)
            Call SubUpdCustBal()
            Call f_SetTrackOrdersAryUpd("Update", "O")
            '       Update General Ledger
            If f_IsStringEmpty(v_GLjournalAry(0, 0)) Then
            Else
                v_WorkProGressBar.Hide()
                ' Trace: v_Cycle1 starts at 0. Each failure while it is below 5 asks the user, and
                ' Yes adds 1 and retries. A sixth failure, with v_Cycle1 at 5, shows the
                ' manual-entry message instead, so SubUpdJournal runs at most six times with five
                ' prompts.
                Dim v_Cycle1 As Int16 = 0
CycleThru:
                ' Slot 9 is reset to "GOOD" before each attempt, so only a failure in this attempt
                ' makes the check below see "NOGOOD".
                Call p_PassValuesC(9, "GOOD")
                Call SubUpdJournal()
                If Trim(f_ReturnValuesC(9, 1)) = "NOGOOD" Then
                    If v_Cycle1 < 5 Then
                        v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                        v_MsgIcon = 3
                        Call p_GetYesNo()
                        If v_ans = "No" Then
                            GoTo EndCycleThru
                        End If
                    Else
                        v_Msg = "Unable to update General Journal, you should record this transaction... This transaction will have to be manually entered in the General Journal... Please contact System Administrator..."
                        v_MsgIcon = 1
                        Call p_GetOkOnly()
                        GoTo EndCycleThru
                    End If
                Else
                    ' Success leaves the loop at once without incrementing.
                    GoTo EndCycleThru
                End If
                v_Cycle1 = v_Cycle1 + 1
                If v_Cycle1 <= 5 Then
                    GoTo CycleThru
                End If
            End If
EndCycleThru:
            v_WorkProGressBar.Hide()
        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Call FindUpdErrors()
            vp_TimerCallPrint = False
        End Try

        ' Still True only when every step above completed without an exception; a declined or
        ' exhausted journal retry does not clear it.
        If vp_TimerCallPrint Then
            Dim v_CurrentConnection As String = v_cWareHouseOpt(12)
            ' Follow-up forms apply only to type "S" orders still at status "P" when vp_DoWhat is
            ' "P". An order closed earlier in the click handler has status "C" and skips them.
            If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" And vp_DoWhat = "P" Then
                If vp_CallOpenCredits Then
                    ' Slot 4 of v_OpenFormsL marks the credit form as open; if it is already set,
                    ' a message is shown and no second instance is created.
                    If v_OpenFormsL(4) Then
                        Call p_FormIsOpenMsg(4)
                    Else
                        ' The call's return value is discarded; v_StrToDayDate is what reaches
                        ' slot 45, and the ship date is used rather than the current date.
                        Call f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                        Call p_PassValuesC(45, v_StrToDayDate)
                        v_OpenFormsL(4) = True
                        ' ShowDialog is modal and Using disposes the form after it closes, so the
                        ' credit form finishes before the payment check runs.
                        Using MyChildInstance As New OpenCredit()
                            Call MyChildInstance.ReceiveVars(C_custnoTextBox.Text)
                            MyChildInstance.TopLevel = True
                            MyChildInstance.ShowDialog()
                        End Using
                    End If
                End If
                ' Payment entry opens only when the screen's post-payment box is checked, guarded
                ' by slot 3 the same way.
                If m_PostPaymentCheckBox.CheckState = CheckState.Checked Then
                    If v_OpenFormsL(3) Then
                        Call p_FormIsOpenMsg(3)
                    Else
                        Call f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                        Call p_PassValuesC(45, v_StrToDayDate)
                        v_OpenFormsL(3) = True
                        Using MyChildInstance As New Payment()
                            Call MyChildInstance.ReceiveVars(C_custnoTextBox.Text)
                            MyChildInstance.TopLevel = True
                            MyChildInstance.ShowDialog()
                        End Using
                    End If
                End If
            End If
        End If
        ' Runs on success and failure alike, re-enabling only the first command.
        Call CmdsOnOff(True, False, False, False, False)
    End Sub

    ''' <summary>
    ''' Reloads every table after an optional confirmation, keeping the current invoice number in
    ''' vp_KeyIDpointer.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs)
        vp_KeyIDpointer = C_invnoTextBox.Text
        ' Confirmation is asked only when vp_AllowSaveAll is True; otherwise the reload proceeds
        ' without a prompt.
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If
        ' A reload is refused while thread slot 1 runs, as in Save All.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If
        ' This selection string tells TrdLoadTables which tables to load.
        m_DataTablesUpd = "123456789012FL"
        Call TrdLoadTables()
    End Sub
    ''' <summary>
    ''' Scans tables in a fixed order, billing, ship-to, history, master, details, payment and
    ''' distribution. It reports only the first row whose HasErrors is set and stays silent if none
    ''' is found.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim v_Error As Boolean = False
        '       Customer Table
        Dim tblCust As DataTable = CustomerDataSet.Billing
        For Each row As DataRow In tblCust.Rows
            If row.HasErrors Then
                ' The key value is appended to the message so the user can identify the failing
                ' record.
                v_Msg = "Customer Account Number (Billing) " & row("c_custno")
                v_Error = True
                Exit For
            End If
        Next
        If v_Error = False Then
            Dim tblCustB As DataTable = CustomerDataSet.ShipTo
            For Each row As DataRow In tblCustB.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (ShipTo) " & row("c_custno")
                    v_Error = True
                    Exit For
                End If
            Next
        End If
        If v_Error = False Then
            Dim tblCustC As DataTable = CustomerDataSet.History
            For Each row As DataRow In tblCustC.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (History) " & row("c_custno")
                    v_Error = True
                    Exit For
                End If
            Next
        End If
        '       Order Table
        If v_Error = False Then
            Dim tblM As DataTable = OrdersDataSet.Master
            For Each row As DataRow In tblM.Rows
                If row.HasErrors Then
                    v_Msg = "Order Number (Master) " & row("c_invno")
                    v_Error = True
                    Exit For
                End If
            Next
        End If
        If v_Error = False Then
            Dim tblD As DataTable = OrdersDataSet.Details
            For Each row As DataRow In tblD.Rows
                If row.HasErrors Then
                    v_Msg = "Order Number (Details) " & row("c_invno")
                    v_Error = True
                    Exit For
                End If
            Next
        End If
        If v_Error = False Then
            Dim tblP As DataTable = OrdersDataSet.Payment
            For Each row As DataRow In tblP.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (Payment) " & row("c_custno")
                    v_Error = True
                    Exit For
                End If
            Next
        End If
        If v_Error = False Then
            Dim tblDist As DataTable = OrdersDataSet.Distribution
            For Each row As DataRow In tblDist.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (Distribution) " & row("c_custno")
                    v_Error = True
                    Exit For
                End If
            Next
        End If
        If v_Error = True Then
            ' The notice is added only when a flagged row was found, after the table and key text.
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
        End If
    End Sub
#End Region

#End Region

#Region "EvmeRel Actions"

#End Region

End Class
