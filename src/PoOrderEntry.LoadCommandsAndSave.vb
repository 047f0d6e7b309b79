Imports Microsoft.ReportingServices.Diagnostics
Imports Microsoft.Reporting.WinForms

Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the run and load types into the form's fields; the arguments are only read, so ByRef
    ''' changes nothing for the caller. Call it before the form is shown, because the Shown handler
    ''' reads vp_LoadType to decide whether the load-type header stays visible.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cRunType As String, ByRef cLoadType As String)
        vp_RunType = cRunType
        vp_LoadType = cLoadType
    End Sub

    ''' <summary>
    ''' Refuses to open while background thread 1 is busy, then fills the lookup tables that the
    ''' header combos bind to before any tab is touched.
    ''' </summary>
    Private Sub PoOrderEntry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The message text and icon go into the shared v_Msg and v_MsgIcon variables before
        ' p_GetOkOnly runs; the form closes at once, so nothing below runs.
        If v_cThreadRunning(1) Then ' Thread 1 is Running
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        p_ProGressBar(True, "Retrieving System Data...", 1)

        ' Only warehouses flagged active are loaded, so inactive ones never appear in the
        ' warehouse choices.
        Me.WarehouseTableAdapter.FillByActive(Me.SystemDataSet.Warehouse, True)
        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)

        ' clone InventoryDataSet table...
        InventoryDataSetClone = Me.InventoryDataSet.Clone

        ' The progress bar is hidden before the tab cycling, so it never sits over the tabs while
        ' their controls are being created.
        v_WorkProGressBar.Hide()
        LoadTabValues()

        ' Assigned immediately before TrdLoadTables so the value is in place when the background
        ' load starts; the load then runs on thread 1, which the save path and the Load check both
        ' test.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Shared KeyPress handler that makes Enter move focus forward like Tab across the header,
    ''' detail, vendor, shipping and auto-load inputs listed here.
    ''' </summary>
    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs) _
    Handles C_shipviaComboBox.KeyPress, C_termsComboBox.KeyPress, C_comt3TextBox.KeyPress, _
    C_comt2TextBox.KeyPress, C_comt1TextBox.KeyPress, C_routeTextBox.KeyPress, C_colamtTextBox.KeyPress, _
    C_deptcodeTextBox.KeyPress, C_taxcodeTextBox.KeyPress, C_terrcodeTextBox.KeyPress, C_ponumTextBox.KeyPress, _
    DetailC_comt3TextBox.KeyPress, DetailC_comt2TextBox.KeyPress, DetailC_comt1TextBox.KeyPress, DetailC_discTextBox.KeyPress, _
    DetailC_funitpriceTextBox.KeyPress, DetailC_runitpriceTextBox.KeyPress, _
    DetailC_right3TextBox.KeyPress, DetailC_right2TextBox.KeyPress, DetailC_right1TextBox.KeyPress, DetailC_left3TextBox.KeyPress, _
    DetailC_left2TextBox.KeyPress, DetailC_left1TextBox.KeyPress, DetailC_qtyordTextBox.KeyPress, _
    DetailC_descripTextBox.KeyPress, DetailC_itemkeyTextBox.KeyPress, DetailC_aprice1TextBox.KeyPress, DetailC_altqtyTextBox.KeyPress, _
    DetailC_uomComboBox.KeyPress, DetailC_aloc3TextBox.KeyPress, DetailC_costTextBox.KeyPress, C_ups5TextBox.KeyPress, _
    C_ups4TextBox.KeyPress, C_ups3TextBox.KeyPress, C_ups2TextBox.KeyPress, C_ups1TextBox.KeyPress, _
    m_ALcatalog1TextBox.KeyPress, m_ALvendorNumber.KeyPress, _
    m_CkLastXmonthsTextBox.KeyPress, m_CkStockLevelTextBox.KeyPress, _
    C_shipamtTextBox.KeyPress, C_subtotalTextBox.KeyPress, apC_InvNoTextBox.KeyPress

        If e.KeyChar = Chr(13) Then ' replaces tab - shift-tab not covered...
            ' Marking the key handled stops the control from acting on the Enter itself, so only
            ' the sent Tab takes effect.
            e.Handled = True
            SendTabKey("{TAB}")
        End If

    End Sub
    ''' <summary>
    ''' Selecting each tab page in turn makes WinForms show every page once and create its controls,
    ''' so bound fields on tabs the user has not opened yet still exist.
    ''' </summary>
    Private Sub LoadTabValues()
        TabControl1.SelectedTab = Details
        TabControl1.SelectedTab = Items
        TabControl1.SelectedTab = Vendor
        TabControl1.SelectedTab = Shipment
        ' AutoLoad is the last page cycled before its defaults are set: item-number search, stock
        ' below re-order point, allocations considered, and a three-month history window.
        TabControl1.SelectedTab = AutoLoad

        ' autoload po (stock && bellow re-order point && order to points && consider allocations && zero re-order point)    
        m_WarehouseCheckBox.CheckState = CheckState.Checked
        m_ItemNoRadio.Checked = True
        m_DescripRadio.Checked = False
        m_VPNRadio.Checked = False
        m_AuxRadio.Checked = False
        m_CatalogRadio.Checked = False
        m_ALallvendorsCheckBox.CheckState = CheckState.Unchecked
        m_CkAltVendorsCheckbox.CheckState = CheckState.Checked
        m_CkBelowReOrder.CheckState = CheckState.Checked
        m_CkClearLineItems.CheckState = CheckState.Unchecked
        m_CkConsiderAloc.CheckState = CheckState.Checked
        ' Default history span and stock level used by the auto-load options; both are plain text,
        ' so they stay editable from these text boxes.
        m_CkLastXmonthsTextBox.Text = "3"
        m_CkStockLevelTextBox.Text = "1"
        m_CkLoadOrdQty.CheckState = CheckState.Checked
        m_CkNonStock.CheckState = CheckState.Unchecked
        m_CkOnlyHome.CheckState = CheckState.Unchecked
        m_CkResetReOrderPoint.CheckState = CheckState.Checked
        m_CkZeroReOrderPoint.CheckState = CheckState.Checked
        ' The three auto-load counters start at zero, so no counts are carried over when the
        ' screen opens.
        m_alRecCnt.Text = "0"
        m_alProCnt.Text = "0"
        m_alLoadCnt.Text = "0"

        ' Header is selected last, so the screen opens on it whatever the cycling above left
        ' selected.
        TabControl1.SelectedTab = Header
        ' Cleared only after the tab cycling and the auto-load defaults are in place.
        vp_IsTabLoading = False
    End Sub

    ''' <summary>
    ''' Runs after Load, once the form is on screen, and hides bound fields that stay in the
    ''' datasets but that the user does not edit here.
    ''' </summary>
    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' make controls hidden from frmScrOrderVars.vb visible = false
        DetailC_keyidTextBox.Visible = False
        DetailC_invnoTextBox.Visible = False
        DetailC_warehouseTextBox.Visible = False
        DetailC_custnoTextBox.Visible = False
        DetailC_shipnoTextBox.Visible = False
        DetailC_qtyshipTextBox.Visible = False
        DetailC_qtybackTextBox.Visible = False

        ' 4 line detail texts are not visible...
        DetailC_alocTextBox.Visible = False
        DetailC_aloc2TextBox.Visible = False
        DetailC_aprice4TextBox.Visible = False
        DetailC_aprice5TextBox.Visible = False
        DetailC_aqty1TextBox.Visible = False
        DetailC_aqty2TextBox.Visible = False
        DetailC_aqty3TextBox.Visible = False
        DetailC_aqty4TextBox.Visible = False
        DetailC_aqty5TextBox.Visible = False
        DetailC_locationTextBox.Visible = False

        ' Detail-line fields for pricing, tax, discounts, dates and spares are hidden; they stay
        ' bound, so their values still travel with each line.
        DetailC_shipCheckBox.Visible = False
        DetailC_footageTextBox.Visible = False
        DetailC_footage2TextBox.Visible = False
        DetailC_discamtTextBox.Visible = False
        DetailC_classTextBox.Visible = False
        DetailC_typesaleTextBox.Visible = False
        DetailC_typeTextBox.Visible = False
        DetailC_typeorderTextBox.Visible = False
        DetailC_statcodeTextBox.Visible = False
        DetailC_sttaxTextBox.Visible = False
        DetailC_cttaxTextBox.Visible = False
        DetailC_cytaxTextBox.Visible = False
        DetailC_taxableTextBox.Visible = False
        DetailC_sltaxTextBox.Visible = False
        DetailC_wholesaleTextBox.Visible = False
        DetailC_subtotalTextBox.Visible = False
        DetailC_totpriceTextBox.Visible = False
        DetailC_funitpriceTextBox.Visible = False
        DetailC_discTextBox.Visible = False
        DetailC_dterequireTextBox.Visible = False
        DetailC_chopsizeTextBox.Visible = False
        DetailC_left1TextBox.Visible = False
        DetailC_left2TextBox.Visible = False
        DetailC_left3TextBox.Visible = False
        DetailC_right1TextBox.Visible = False
        DetailC_right2TextBox.Visible = False
        DetailC_right3TextBox.Visible = False
        DetailC_outsidecutCheckBox.Visible = False
        DetailC_discid1TextBox.Visible = False
        DetailC_discid2TextBox.Visible = False
        DetailC_discid3TextBox.Visible = False
        DetailC_discid4TextBox.Visible = False
        DetailC_discid5CheckBox.Visible = False
        DetailC_discid6TextBox.Visible = False
        DetailC_discdepTextBox.Visible = False
        DetailC_sortlockCheckBox.Visible = False
        DetailC_sortkeyTextBox.Visible = False
        DetailC_doneCheckBox.Visible = False
        DetailC_addonTextBox.Visible = False
        DetailC_invtkeyidTextBox.Visible = False
        DetailC_altidTextBox.Visible = False
        DetailC_dteshipTextBox.Visible = False
        DetailC_done2CheckBox.Visible = False
        DetailC_spare1TextBox.Visible = False
        DetailC_spare2CheckBox.Visible = False
        DetailC_spare3TextBox.Visible = False
        DetailC_spare4TextBox.Visible = False

        ' Item history fields for the current-period and last-period quantities, plus item keys
        ' and units, are hidden on the item panel.
        ItemC_classTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
        ItemC_locationTextBox.Visible = False
        ItemC_uomTextBox.Visible = False
        ItemC_curtq01TextBox.Visible = False
        ItemC_curtq02TextBox.Visible = False
        ItemC_curtq03TextBox.Visible = False
        ItemC_curtq04TextBox.Visible = False
        ItemC_curtq05TextBox.Visible = False
        ItemC_curtq06TextBox.Visible = False
        ItemC_curtq07TextBox.Visible = False
        ItemC_curtq08TextBox.Visible = False
        ItemC_curtq09TextBox.Visible = False
        ItemC_curtq10TextBox.Visible = False
        ItemC_curtq11TextBox.Visible = False
        ItemC_curtq12TextBox.Visible = False
        ItemC_lastq01TextBox.Visible = False
        ItemC_lastq02TextBox.Visible = False
        ItemC_lastq03TextBox.Visible = False
        ItemC_lastq04TextBox.Visible = False
        ItemC_lastq05TextBox.Visible = False
        ItemC_lastq06TextBox.Visible = False
        ItemC_lastq07TextBox.Visible = False
        ItemC_lastq08TextBox.Visible = False
        ItemC_lastq09TextBox.Visible = False
        ItemC_lastq10TextBox.Visible = False
        ItemC_lastq11TextBox.Visible = False
        ItemC_lastq12TextBox.Visible = False
        ItemC_poaltqtyTextBox.Visible = False
        ItemC_pouomTextBox.Visible = False
        ItemC_costshpTextBox.Visible = False

        ' Header and payables fields for tax, commission, balances, routing and shipping values
        ' are hidden; several of these text boxes still take Enter-as-Tab handling above.
        apC_apnumTextBox.Visible = False
        apDetailC_keyidTextBox.Visible = False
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
        C_statcodeTextBox.Visible = False
        C_cardidTextBox.Visible = False
        C_ponumTextBox.Visible = False
        C_routeTextBox.Visible = False
        C_salestaxCheckBox.Visible = False
        C_shippingCheckBox.Visible = False
        C_sltaxTextBox.Visible = False
        C_taxableTextBox.Visible = False
        C_taxcodeTextBox.Visible = False
        C_taxitemCheckBox.Visible = False
        C_terrcodeTextBox.Visible = False

        C_colamtTextBox.Visible = False
        C_ibalTextBox.Visible = False
        C_totbalpluscolTextBox.Visible = False
        C_ups1TextBox.Visible = False
        C_ups2TextBox.Visible = False
        C_ups3TextBox.Visible = False
        C_ups4TextBox.Visible = False
        C_ups5TextBox.Visible = False
        C_cashdiscCheckBox.Visible = False
        C_discbalTextBox.Visible = False
        C_shipnoTextBox.Visible = False
        C_deptcodeTextBox.Visible = False
        C_discamtTextBox.Visible = False

        ' Vendor terms and account numbers and the warehouse address block are hidden as well.
        VendorC_termsTextBox.Visible = False
        VendorC_acctnumberTextBox.Visible = False
        VendorC_defacctnoTextBox.Visible = False

        WhC_addr1TextBox.Visible = False
        WhC_addr2TextBox.Visible = False
        WhC_addr3TextBox.Visible = False
        WhC_addr4TextBox.Visible = False
        WhC_selnameTextBox.Visible = False
        WhC_companyTextBox.Visible = False

        m_Available2TextBox.Visible = False

        ' change the label... 
        If vp_LoadType = "C" Then m_LoadTypeHeader.Visible = False

    End Sub
    ''' <summary>
    ''' One handler serves five buttons and picks the action by the start of the button's name.
    ''' Recalculate and Print exit early. AddOn, Confirm and Post fall through to the end, which
    ''' disables those three buttons, so each of them works once per click.
    ''' </summary>
    Private Sub AnySubCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CmdReCalTot.Click, _
            CmdAddOn.Click, _
            CmdConfirm.Click, _
            CmdPost.Click, _
            CmdPrint.Click

        Dim cButtonName As String = CType(sender, Button).Name

        If cButtonName.StartsWith("CmdReCalTot") Then ' Button

            ' Totals are recalculated before p_SetApplyMast runs, so that step follows the new
            ' totals.
            ReCalTotal(True)
            p_SetApplyMast()
            Exit Sub

        End If

        If cButtonName.StartsWith("CmdAddOn") Then 'Button
            ' Each click moves the add-on letter one step along the alphabet. For example, a blank
            ' order becomes "A" and an order at "C" becomes "D". At "P", or any value not listed,
            ' no case matches and the letter stays as it is.
            vp_AddOn = True
            Select Case Trim(C_addonTextBox.Text)
                Case Is = ""
                    C_addonTextBox.Text = "A"
                Case Is = "A"
                    C_addonTextBox.Text = "B"
                Case Is = "B"
                    C_addonTextBox.Text = "C"
                Case Is = "C"
                    C_addonTextBox.Text = "D"
                Case Is = "D"
                    C_addonTextBox.Text = "E"
                Case Is = "E"
                    C_addonTextBox.Text = "F"
                Case Is = "F"
                    C_addonTextBox.Text = "G"
                Case Is = "G"
                    C_addonTextBox.Text = "H"
                Case Is = "H"
                    C_addonTextBox.Text = "I"
                Case Is = "I"
                    C_addonTextBox.Text = "J"
                Case Is = "J"
                    C_addonTextBox.Text = "K"
                Case Is = "K"
                    C_addonTextBox.Text = "L"
                Case Is = "L"
                    C_addonTextBox.Text = "M"
                Case Is = "M"
                    C_addonTextBox.Text = "N"
                Case Is = "N"
                    C_addonTextBox.Text = "O"
                Case Is = "O"
                    C_addonTextBox.Text = "P"
            End Select
            ' The message shows whatever letter the order now carries, including an unchanged one.
            v_Msg = "AddOn " _
                    & Trim(C_addonTextBox.Text) _
                    & " Continue to add new items..." & vbCr _
                    & "This Addon Order will be added to the Print Queue..."
            v_MsgIcon = 4
            p_GetOkOnly()
        End If

        If cButtonName.StartsWith("CmdConfirm") Then ' Button

            ' Confirm clears the post-shipment flag and sets the second one, leaving only the
            ' first tab switched on before the active tabs are turned off.
            vp_PostShipment = False
            vp_PostShipment2 = True

            SetTabsOnOff(True, False, False, False, False, False, False)
            SetActiveTabsOff()

            ' move the ship date & - set Post & Alter On...
            Call f_GetStrDate(True)
            C_dteconfirmDispyTextBox.Text = v_StrToDayDate
            p_SetApplyMast()
        End If

        If cButtonName.StartsWith("CmdPost") Then 'Button

            ' Post sets the post-shipment flag and keeps the first and fifth tabs switched on.
            vp_PostShipment = True
            SetTabsOnOff(True, False, False, False, True, False, False)
            SetActiveTabsOff()
            ' This entry is written after SetTabsOnOff and SetActiveTabsOff have run, so it is the
            ' last change to it before the Shipment tab is selected.
            vp_TabsOnOff(2, 4) = True

            ' Both the ship date and the due date reset to now, so a received shipment posts as of
            ' today.
            C_dteshipDateTimePicker.Value = Date.Now
            C_dtedueDateTimePicker.Value = Date.Now
            ' set value if adjustments = "True" then reset to current...
            Call f_GetStrDate(False)
            vp_FillDetails = True

            ' override ap apply checkbox & take apply out of the equation...
            m_PostToAPCheckBox.CheckState = CheckState.Unchecked
            apC_InvNoTextBox.Enabled = True
            C_dtedueDateTimePicker.Enabled = True

            ' Mid is one-based, so this reads the eleventh character of the user defaults.
            If Microsoft.VisualBasic.Mid(v_UserDefaults, 11, 1) = "N" Then
                m_PostToAPCheckBox.CheckState = CheckState.Unchecked
                apC_InvNoTextBox.Enabled = False
                C_dtedueDateTimePicker.Enabled = False
            End If
            If v_cWareHouseOpt(12) = False Then
                m_PostToAPCheckBox.CheckState = CheckState.Unchecked
                apC_InvNoTextBox.Enabled = False
                C_dtedueDateTimePicker.Enabled = False
            End If

            ' set the selected tab ship & disable unwanted ones...
            TabControl1.SelectedTab = Shipment
        End If

        ' Print queues the order and exits early, so unlike AddOn, Confirm and Post it leaves
        ' those buttons enabled. vp_IsManualPrt records the manual queue until the save path
        ' clears it.
        If cButtonName.StartsWith("CmdPrint") Then 'Button

            'get the print file locations...
            f_SetUpPrintUpd("AddCode", True)
            v_Msg = "This order has been added to the Print Queue..." & vbCr _
                    & "Activated at Save All or Print Queue (Data - Server Database)"
            v_MsgIcon = 4
            p_GetOkOnly()
            vp_IsManualPrt = True
            Exit Sub
        End If

        CmdAddOn.Enabled = False
        CmdConfirm.Enabled = False
        CmdPost.Enabled = False

    End Sub

    ''' <summary>
    ''' Polls every 500 ms while a save stage waits for background thread 1 to finish. With
    ''' vp_TimerCounter past 600 ticks, which is about 300 seconds, it gives up and closes the form.
    ''' Once the thread is free, the first tick runs the stage named in vp_TimerCall.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' A tick that arrives after a stage has switched polling off only stops the timer.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If
        vp_TimerCounter = vp_TimerCounter + 1

        If v_cThreadRunning(1) Then ' Thread 1 is Running
            ' The timeout is counted only while the thread is busy; the counter is reset to zero
            ' each time a stage is scheduled.
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
            End If
            Exit Sub
        End If
        Select Case vp_TimerCall
            Case Is = "1" ' SUB INNER - Update All Databases... and print grid queue
                CmdSaveAll_SubUpdate2() ' sub update allupdate2...
            Case Is = "2" ' SUB INNER - Print Grid queue or close form
                CmdSaveAll_SubUpdate3() ' print orders & close form...
        End Select

    End Sub
    ''' <summary>
    ''' Starts a save in two timed stages rather than waiting on the background load in place, so
    ''' the form keeps responding while thread 1 works.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        'transfer the po invoice key layout to a variable...
        vp_KeyIDpointer = C_invnoTextBox.Text
        vp_TimerCallPrint = False

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' The tenth character of the user defaults decides whether to ask first; any value but "Y"
        ' saves without asking.
        If Microsoft.VisualBasic.Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If
        If v_ans <> "Yes" Then Exit Sub

        If v_cThreadRunning(1) Then ' Thread 1 is Running
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' The sub-table load runs on thread 1; the timer below waits for it and then calls stage
        ' 1.
        TrdLoadSubTables("nothing", "S") ' Run Trd - Load Sub Tables...
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' Stage 1 of the save writes back orders, inventory, the order dataset, then payables and the
    ''' general journal in that order. vp_TimerCallPrint starts True and is cleared on any
    ''' exception, and that flag decides whether stage 2 is scheduled.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate2()
        ' Turn Timer Off
        vp_TimerOnOff = False
        Timer1.Enabled = False
        vp_TimerCallPrint = True

        ' start update sub tables....
        Try

            p_ProGressBar(True, "Initializing All Purchase Order Entry Updates...", 4)
            UnFilterAll(True)

            p_ProGressBar(False, "Updating Purchase Orders Sub-Database...(1)", 3)

            ' Back orders and inventory are adjusted in the datasets before the single UpdateAll
            ' that saves the order dataset.
            Call SubUpdateBackOrder()
            p_ProGressBar(False, "Updating Purchase Orders Sub-Database...(2)", 2)

            Call SubUpdateInvt()

            p_ProGressBar(False, "Updating Purchase Orders Database...(3)", 1)

            Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)

            ' Payables and journal posting run only when this journal entry is not empty;
            ' otherwise the save skips straight to stage 2.
            If f_IsStringEmpty(v_GLjournalAry(350, 0)) = False Then
                p_ProGressBar(False, "Updating Accounts Payable Database...", 0)
                Me.TableAdapterManagerAP.UpdateAll(Me.GeneralDataSet)

                v_WorkProGressBar.Hide()

                ' Up to six attempts, with nLoop01 running 0 to 5. Each attempt presets slot 9 to
                ' "GOOD", and only a returned "NOGOOD" repeats the loop. After failures 0 to 4 the
                ' user may stop with No. The sixth failure only shows the manual-entry message. A
                ' journal failure throws nothing, so stage 2 still runs.
                For nLoop01 As Short = 0 To 5
                    p_PassValuesC(9, "GOOD")
                    Call SubUpdJournal()
                    If Trim(f_ReturnValuesC(9, 1)) <> "NOGOOD" Then Exit For

                    If nLoop01 < 5 Then
                        v_Msg = "Unable to update General Journal, most likely another " _
                              & "user has updated the table before you did... The system " _
                              & "is designed to try at least 5 times before giving up, " _
                              & "so you should select YES to try again... Would you like " _
                              & "to try to update again?"
                        v_MsgIcon = 3
                        p_GetYesNo()
                        If v_ans = "No" Then Exit For
                    Else
                        v_Msg = "Unable to update General Journal, you should record " _
                              & "this transaction... This transaction will have to be " _
                              & "manually entered in the General Journal... " _
                              & "Please contact System Administrator..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                Next
            End If

            v_WorkProGressBar.Hide()

        Catch ex As Exception
            ' Any exception from the updates above lands here; clearing vp_TimerCallPrint keeps
            ' stage 2 and the order printing from running.
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            'rollback the po or invt table...
            FindUpdErrors()
            vp_TimerCallPrint = False
        End Try

        ' update additional tables 
        If vp_TimerCallPrint = True Then
            ' If thread 1 is busy again, stage 2 is never scheduled and the print flag is dropped.
            If v_cThreadRunning(1) Then ' Thread 1 is Running
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                vp_TimerCallPrint = False
                Exit Sub
            End If

            ' Stage 2 is scheduled behind another thread-1 job, reusing the 500 ms interval set
            ' when the save began.
            TrdLoadSubTables("nothing", "C") ' Run Trd - Clear Pending Orders... 
            vp_TimerCall = "2"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Stage 2 stops polling and prints the saved orders only if stage 1 left vp_TimerCallPrint
    ''' set. The print-queue setup, the manual-print reset and the button reset run either way.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate3()
        vp_TimerOnOff = False
        Timer1.Enabled = False

        ' print the orders...
        If vp_TimerCallPrint Then SubPrtOrders()

        ' Print out Pending Orders
        f_SetUpPrintUpd("Empty", False)
        ' Clears the manual-print mark set by the Print button, so the next order starts without
        ' it.
        vp_IsManualPrt = False
        CmdsOnOff(True, True, False, False) ' turns print queue button on and off...

    End Sub

End Class
