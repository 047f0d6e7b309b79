Imports EvmeRel.DeclareSystemVar
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Threading
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class OrderEntry
    Inherits Form

    ''' <summary>
    ''' Rebuilds the list of lock terms from scratch. Every slot is cleared first, then the names of
    ''' qualifying terms are packed into the lowest free slots, in the order the Terms rows are
    ''' read.
    ''' </summary>
    Private Sub LoadLockTerms()

        Dim tblTerms As DataTable = SystemDataSet.Terms
        Dim i As Integer = 0

        ' Clears all 75 slots, indices 0 to 74, so that names from an earlier load cannot remain.
        For i = 0 To 74
            vp_LockTermsAry(i) = ""
        Next i

        For Each myrow As Object In tblTerms.Rows
            ' A term qualifies only when it is active, its level is the string "2", and
            ' c_ispasswordon is set. Rows with any other level are skipped.
            If myrow.c_active And myrow.c_level = "2" And myrow.c_ispasswordon Then

                ' Puts the name in the first slot that f_IsStringEmpty reports empty. If all 75
                ' slots are already filled, the loop finds no free slot and this term is not
                ' stored.
                For i = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(i)) Then
                        vp_LockTermsAry(i) = myrow.c_selname
                        Exit For
                    End If
                Next i

            End If
        Next myrow

        Return
    End Sub

    ''' <summary>
    ''' Selects each tab page in turn and resets the cut fields and search options on the way. The
    ''' form is left on Header.
    ''' </summary>
    Private Sub LoadTabValues()
        'This is a kluge... but it works...
        'The problem was that when the values are being loaded, the default is SOLD TO ID on ShipTo
        'And we are now loading SHIP TO id now...

        TabControl1.SelectedTab = Details

        ' These twelve cut fields are set to "0" while Details is the selected page.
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

        ' Each assignment makes that page the displayed one for a moment. The sequence therefore
        ' shows every page once before Header is selected at the end.
        TabControl1.SelectedTab = Payment
        TabControl1.SelectedTab = ShipTo
        TabControl1.SelectedTab = Shipment
        TabControl1.SelectedTab = Items
        TabControl1.SelectedTab = Shipping

        ' Warehouse filtering is turned on, and Item No becomes the only selected search mode. The
        ' other four search radios are cleared explicitly.
        m_WarehouseCheckBox.CheckState = CheckState.Checked
        m_ItemNoRadio.Checked = True
        m_DescripRadio.Checked = False
        m_VPNRadio.Checked = False
        m_AuxRadio.Checked = False
        m_CatalogRadio.Checked = False

        TabControl1.SelectedTab = Header
        ' This flag is cleared only after the final switch to Header. It therefore stays set
        ' through every tab change made above.
        vp_IsTabLoading = False

    End Sub
    ''' <summary>
    ''' Fills up to four shipping add-on slots from active inventory rows of the current company's
    ''' warehouse. It also turns on per-slot auto flags in vp_ShippingAuto.
    ''' </summary>
    Private Sub LoadShippingAddOn()

        Dim tblInventory As DataTable = InventoryDataSet.Inventory

        ' decFreight is reused for every row. Decimal.TryParse sets it to 0 when c_price4 does not
        ' parse, so a bad price is stored as "0.00".
        Dim decFreight As Decimal = 0.0
        Dim strShipKeyId As String = ""

        'Warehouse
        'ItemNO
        'Keyid
        vp_ShippingUPS(1, 0, 0) = ""
        ' The first index is the slot, 1 to 4; index 0 is not used here. (slot,0,0) holds the
        ' description, (slot,1,0) the price text, and (slot,0,1) the key id. All are blanked so
        ' that a slot with no matching row ends up empty.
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

        For Each myrow As Object In tblInventory.Rows

            ' Only active rows whose c_warehouse equals the first three characters of v_CompNo are
            ' considered. Each such row is compared against all four shipping keys.
            If myrow.c_active = True And myrow.c_warehouse = Mid(v_CompNo, 1, 3) Then

                ' The key is seventeen zeros, then the three-character company prefix, then
                ' SHIPPING01 to SHIPPING04. Each key fills the slot with the same number.
                strShipKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING01"
                If myrow.c_keyid = strShipKeyId Then

                    Decimal.TryParse(myrow.c_price4, decFreight)

                    vp_ShippingUPS(1, 0, 0) = myrow.c_descrip
                    ' The price is stored as text in N2 format. For example, a c_price4 of 12.5 is
                    ' stored as "12.50".
                    vp_ShippingUPS(1, 1, 0) = decFreight.ToString("N2")
                    vp_ShippingUPS(1, 0, 1) = strShipKeyId

                    If myrow.c_spare3 = True Then
                        ' vp_ShippingAuto is treated as four characters, one per slot. Here
                        ' position 1 becomes "1" and positions 2 to 4 are kept. For example,
                        ' "0010" becomes "1010". Flags are only ever turned on here; a flag that
                        ' is already set stays set.
                        vp_ShippingAuto = "1" & Mid(vp_ShippingAuto, 2, 3)
                    End If

                End If
                strShipKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING02"
                If myrow.c_keyid = strShipKeyId Then

                    Decimal.TryParse(myrow.c_price4, decFreight)

                    vp_ShippingUPS(2, 0, 0) = myrow.c_descrip
                    vp_ShippingUPS(2, 1, 0) = decFreight.ToString("N2")
                    vp_ShippingUPS(2, 0, 1) = strShipKeyId

                    If myrow.c_spare3 = True Then
                        ' Sets position 2 and keeps position 1 and positions 3 to 4. For example,
                        ' "0000" becomes "0100".
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 1) & "1" & Mid(vp_ShippingAuto, 3, 2)
                    End If

                End If
                strShipKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING03"
                If myrow.c_keyid = strShipKeyId Then

                    Decimal.TryParse(myrow.c_price4, decFreight)

                    vp_ShippingUPS(3, 0, 0) = myrow.c_descrip
                    vp_ShippingUPS(3, 1, 0) = decFreight.ToString("N2")
                    vp_ShippingUPS(3, 0, 1) = strShipKeyId


                    If myrow.c_spare3 = True Then
                        ' Sets position 3 and keeps positions 1 to 2 and position 4.
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 2) & "1" & Mid(vp_ShippingAuto, 4, 1)
                    End If

                End If
                strShipKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING04"
                If myrow.c_keyid = strShipKeyId Then

                    Decimal.TryParse(myrow.c_price4, decFreight)

                    vp_ShippingUPS(4, 0, 0) = myrow.c_descrip
                    vp_ShippingUPS(4, 1, 0) = decFreight.ToString("N2")
                    vp_ShippingUPS(4, 0, 1) = strShipKeyId

                    If myrow.c_spare3 = True Then
                        ' Sets position 4 and keeps positions 1 to 3.
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 3) & "1"
                    End If

                End If

            End If

        Next myrow

    End Sub
    ''' <summary>
    ''' Records the enabled state of the seven tabs in row 1 of vp_TabsOnOff. Columns 0 to 6 follow
    ''' the order Header, Details, Payment, ShipTo, Shipment, Items, Shipping.
    ''' </summary>
    Private Sub SetTabsOnOff(OnOffHeader As Boolean, OnOffDetails As Boolean, OnOffPayment As Boolean,
                             OnOffShipTo As Boolean, OnOffShipment As Boolean,
                             OnOffItems As Boolean, OnOffShipping As Boolean)

        vp_TabsOnOff(1, 0) = OnOffHeader
        vp_TabsOnOff(1, 1) = OnOffDetails
        vp_TabsOnOff(1, 2) = OnOffPayment
        vp_TabsOnOff(1, 3) = OnOffShipTo
        vp_TabsOnOff(1, 4) = OnOffShipment
        vp_TabsOnOff(1, 5) = OnOffItems
        vp_TabsOnOff(1, 6) = OnOffShipping

        ' Shipping is stored as False while C_shippingCheckBox is unchecked, even if the caller
        ' passed True. A caller cannot enable that tab without the check box.
        If OnOffShipping = True And
           C_shippingCheckBox.CheckState = CheckState.Unchecked Then
            vp_TabsOnOff(1, 6) = False
        End If

    End Sub

    ''' <summary>
    ''' Runs when the form is first displayed. It hides bound helper fields and two command buttons.
    ''' The controls stay on the form and keep their values; only their visibility changes.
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
        CmdPrtQue.Visible = False
        CmdConfirm.Visible = False

    End Sub

    ''' <summary>
    ''' Drives the save sequence in stages. Each tick waits for the background load flagged by
    ''' v_cThreadRunning(1) to finish, then runs the stage named by vp_TimerCall.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' A tick that arrives after the sequence was switched off just stops the timer.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        ' The counter is incremented before the thread check, so it counts every tick since the
        ' stage was scheduled.
        vp_TimerCounter += 1

        If v_cThreadRunning(1) = True Then
            ' At the 500 ms interval set by both schedulers, 600 ticks is about five minutes of
            ' waiting. After that the user is told about the timeout and the form closes.
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                Call Main.p_GetOkOnly()
                Me.Close()
                Exit Sub
            End If
            Exit Sub
        End If

        ' "1" runs the save stage and "2" runs the print stage. Each stage switches the timer off
        ' itself before doing its work.
        Select Case vp_TimerCall

            Case "1"
                CmdSaveAll_SubUpdate2()
            Case "2"
                CmdSaveAll_SubUpdate3()
        End Select


    End Sub

    ''' <summary>
    ''' Starts a save. The user is asked to confirm only when character 10 of v_UserDefaults is "Y";
    ''' otherwise the answer is taken as Yes.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        vp_TimerCallPrint = False

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            Call Main.p_GetYesNo()
        Else
            v_ans = "Yes"
        End If

        If v_ans = "Yes" Then

            ' A save is refused while the background thread is still running, so that a second
            ' load is not started.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                Call Main.p_GetOkOnly()
                Exit Sub
            End If

            ' The sub-table load runs in the background. The timer then polls for it instead of
            ' blocking the screen.
            Call TrdLoadSubTables("nothing", "S")

            Timer1.Interval = 500
            vp_TimerCall = "1"
            ' The counter is reset so that the five-minute timeout is measured from this click.
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Applies all pending changes in a fixed order and writes each data set. It posts the general
    ''' journal with retries and, if nothing threw, schedules the print stage.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate2()

        ' The timer is stopped first. The dialogs and long updates below then cannot let a further
        ' tick start this stage again.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        ' Set before the work starts. It stays True unless the Catch block clears it, so it
        ' decides whether printing follows.
        vp_TimerCallPrint = True

        Try

            Call p_ProGressBar(True, "Initializing All Order Entry Updates...", 5)

            Call UnFilterAll(True)

            ' The back-order, inventory, invoice, customer, history and kit steps run before the
            ' UpdateAll calls below, so their changes are included in the database writes.
            Call SubUpdateBackOrder()

            Call SubUpdateInvt()

            Call SubUpdateInvoice()

            Call SubUpdateCust()

            Call SubUpdateHistory()

            Call SubUpdateKits()

            Call f_SetLostSalesAryUpd("Update", "0")

            Call p_ProGressBar(False, "Updating Orders Database...", 1)

            ' The orders data set is written before SubUpdPrtQue runs.
            Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)

            Call SubUpdPrtQue()

            Call p_ProGressBar(False, "Updating Inventory Database...", 2)

            Call f_SetInvtItemAryUpd("Update", "na", "na", "na", "na", "na", "na", "na", "na")

            Call p_ProGressBar(False, "Updating Customer Database...", 3)

            ' Customer data is written after the inventory item updates and before the customer
            ' balance step.
            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)

            Call p_ProGressBar(False, "Updating Customer Balance Data...", 4)

            Call SubUpdCustBal()

            Call f_SetTrackOrdersAryUpd("Update", "O")

            Dim intX As Short

            ' The journal is posted only when the first entry of v_GLjournalAry is not empty.
            If f_IsStringEmpty(v_GLjournalAry(0, 0)) = False Then

                ' The progress bar is hidden before any journal prompts can appear.
                v_WorkProGressBar.Hide()

                ' intX runs from 0 to 5, which allows up to six attempts. The yes/no prompt
                ' follows failed attempts one to five, and the manual-entry notice follows the
                ' sixth.
                For intX = 0 To 5
                    ' Slot 9 is reset to "GOOD" before each attempt. A "NOGOOD" left from the
                    ' previous try therefore cannot be read as the result of this one.
                    Call p_PassValuesC(9, "GOOD")
                    Call SubUpdJournal()

                    ' SubUpdJournal reports failure only through the text in slot 9. A journal
                    ' failure does not throw, so the print stage still follows it.
                    If Trim(f_ReturnValuesC(9, 1)) <> "NOGOOD" Then
                        'everything is fine
                        Exit For
                    Else
                        If intX < 5 Then
                            v_Msg = "Unable to update General Journal, most likely another user " _
                            & "has updated the table before you did... " _
                            & "The system is designed to try at least 5 times before giving up, " _
                            & "so you should select YES to try again... " _
                            & "Would you like to try to update again?"
                            v_MsgIcon = 3
                            Call p_GetYesNo()

                            ' Answering No ends the retries. The rest of the save has already been
                            ' written.
                            If v_ans = "No" Then
                                Exit For
                            End If


                        Else
                            v_Msg = "Unable to update General Journal, you should record this transaction... " _
                            & "This transaction will have to be manually entered in the General Journal... " _
                            & "Please contact System Administrator..."
                            v_MsgIcon = 1
                            Call p_GetOkOnly()

                        End If
                    End If

                Next intX
            End If

        Catch ex As Exception

            v_WorkProGressBar.Hide()

            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)

            ' Any exception skips the remaining steps. The error is shown, FindUpdErrors runs, and
            ' printing is cancelled.
            Call FindUpdErrors()

            vp_TimerCallPrint = False

        End Try

        If vp_TimerCallPrint = True Then
            ' If the background thread is still busy, the print stage is dropped rather than
            ' queued.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                Call Main.p_GetOkOnly()
                vp_TimerCallPrint = False
                Exit Sub
            End If

            ' Starts the second background load, this time with mode "C". Timer call "2" then runs
            ' the print stage once the load has finished.
            Call TrdLoadSubTables("nothing", "C")

            vp_TimerCall = "2"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True

        Else
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Final stage of a save. It prints when printing is still enabled, then always resets the
    ''' print setup, the manual-print flag and the command buttons.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate3()

        ' The timer is stopped first so that printing cannot be entered twice.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        If vp_TimerCallPrint = True Then
            Call SubPrtOrders()
        End If

        Call f_SetUpPrintUpd("Empty", False)
        vp_IsManualPrt = False
        Call CmdsOnOff(True, True, False, False)


    End Sub

    ''' <summary>
    ''' Reloads the screen's tables. The current invoice number is kept in vp_KeyIDpointer before
    ''' the reload starts.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click

        vp_KeyIDpointer = C_invnoTextBox.Text

        ' Confirmation is asked only while vp_AllowSaveAll is True; otherwise the refresh goes
        ' ahead without a prompt.
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call Main.p_GetYesNo()

            If v_ans = "No" Then Exit Sub
        End If

        ' A refresh is refused while the background thread is running, just as Save All is.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call Main.p_GetOkOnly()
            Exit Sub
        End If

        ' m_DataTablesUpd is assigned immediately before TrdLoadTables is called.
        m_DataTablesUpd = "123456789012FL"

        Call TrdLoadTables()

    End Sub

    Private Sub f_LoadData(ByRef cFirstTime As Boolean)

    End Sub

End Class
