Imports EvmeRel.DatabaseAccess
Imports CustomReports


Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans how full the print-queue and deleted-code arrays are and warns the user when any of
    ''' them is nearly full; it only shows a message and never clears or blocks anything itself.
    ''' Each scan walks from the start of its slot range and stops at the first empty slot, so a
    ''' full range means that every slot up to the threshold holds an entry. The checked ranges
    ''' match those that f_SetUpPrintUpd fills: 0-49 of vp_TruePrintQueAry, and 50-99 of
    ''' vp_DeletedCodes.
    ''' </summary>
    Private Sub TestTranCount()
        ' Once any scan sets this flag it is never reset, so the later scans cannot undo an
        ' earlier warning.
        Dim vl_Rtn As Boolean = False
        Dim vl_ix As Integer

        ' The true print queue is flagged when slots 0 through 48 are all filled. With 49 entries,
        ' index 48 is non-empty and 48 > 47 sets the flag.
        vl_ix = 0 '*** TEST TRAN PRINT QUE  
        Do While True
            If ValidationUtilities.f_IsStringEmpty(vp_TruePrintQueAry(vl_ix)) Then Exit Do
            If vl_ix > 47 Then
                vl_Rtn = True
                Exit Do
            End If
            vl_ix = vl_ix + 1
            If vl_ix > 49 Then Exit Do
        Loop

        ' Slots 0-49 are flagged when 0 through 41 are filled, which is 42 entries.
        vl_ix = 0 '*** TEST DELETED CODE FOR NO WORK SHEET
        Do While True
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then Exit Do
            If vl_ix > 40 Then
                vl_Rtn = True
                Exit Do
            End If
            vl_ix = vl_ix + 1
            If vl_ix > 49 Then Exit Do
        Loop

        ' Packing-slip slots 50-99 are flagged when 50 through 86 are filled. This is the same
        ' range that f_SetUpPrintUpd uses as its per-order print queue.
        vl_ix = 50 '*** TEST DELETED CODE FOR PACKING SLIP
        Do While True
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then Exit Do
            If vl_ix > 85 Then
                vl_Rtn = True
                Exit Do
            End If
            vl_ix = vl_ix + 1
            If vl_ix > 99 Then Exit Do
        Loop

        ' This range is much wider: slots 100 through 466 must be filled before the flag is set.
        vl_ix = 100 '*** TEST DELETED CODE FOR PICK TICKET
        Do While True
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then Exit Do
            If vl_ix > 465 Then
                vl_Rtn = True
                Exit Do
            End If
            vl_ix = vl_ix + 1
            If vl_ix > 499 Then Exit Do
        Loop

        ' Slots 500-599 are flagged once 500 through 586 are filled.
        vl_ix = 500 '*** TEST DELETED CODE FOR INVOICE
        Do While True
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then Exit Do
            If vl_ix > 585 Then
                vl_Rtn = True
                Exit Do
            End If
            vl_ix = vl_ix + 1
            If vl_ix > 599 Then Exit Do
        Loop

        ' Slots 600-699 are flagged once 600 through 686 are filled.
        vl_ix = 600 '*** TEST DELETED CODE FOR W/O - OP - MAT NO
        Do While True
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then Exit Do
            If vl_ix > 685 Then
                vl_Rtn = True
                Exit Do
            End If
            vl_ix = vl_ix + 1
            If vl_ix > 699 Then Exit Do
        Loop

        ' The GL journal scan is skipped when an earlier range has already tripped, because the
        ' outcome cannot change.
        If vl_Rtn Then GoTo SkipSearch1
        vl_ix = 0 '*** TEST GLJOURNAL (Not used yet)
        Do While True
            ' Only column 0 of each journal row is tested for emptiness. The flag is set once rows
            ' 0 through 181 are present.
            If ValidationUtilities.f_IsStringEmpty(v_GLjournalAry(vl_ix, 0)) Then Exit Do
            If vl_ix > 180 Then
                vl_Rtn = True
                Exit Do
            End If
            vl_ix = vl_ix + 1
            If vl_ix > 199 Then Exit Do
        Loop
SkipSearch1:

        ' The warning goes through the shared v_Msg and v_MsgIcon globals, which Main.p_GetOkOnly
        ' reads to show the dialog.
        If vl_Rtn Then
            v_Msg = "System counters indicates - that you have a large amount of" &
             " Orders that need to be Printed... Click the PrintQue Button and" &
             " Print what you have and then Clear the Print Queue... Then you" &
             " may continue posting work..."
            v_MsgIcon = 1
            Main.p_GetOkOnly()
        End If

    End Sub

    Private Sub AllCmdMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click

    End Sub

    ''' <summary>
    ''' Validates the order number typed in the get-next panel against the loaded tables, then
    ''' prepares the form for either confirming (vp_DoWhat "C") or posting (vp_DoWhat "P"). Every
    ''' check runs only while vl_Rtn is still False, so the user sees at most one error. Any failure
    ''' sends control back to the order-number panel through CmdsOnOff(True, ...).
    ''' </summary>
    Private Sub SetEditUp()
        '********************************************************************************
        '* ORDER NUMBER INPUT IS THE CONTROLLING AREA FROM THIS TRANSACTION
        '********************************************************************************
        Dim vl_Rtn As Boolean = False

        ' Cleared on every attempt, so the open order list opens only when this attempt's lookup
        ' fails and the user answers Yes.
        vp_CallOpenOrdList = False '*** USED BY METHOD TRDLOADTABLE TO CALL OPEN ORDER LIST
        '********************************************************************************

        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", m_GetNextPanelOrdNo.Text)
        ' A miss is detected by comparing the bound C_invno box with the typed number, not by
        ' inspecting the value that Find returned.
        If C_invnoTextBox.Text <> m_GetNextPanelOrdNo.Text Then
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " NOT found... Do you want to List Open Orders?"
            v_MsgIcon = 2
            ' The answer comes back in the shared v_ans as "Yes" or "No".
            Main.p_GetYesNo()
            If v_ans = "Yes" Then
                vp_CallOpenOrdList = True
            End If
            vl_Rtn = True
        End If
        '*** THIS CHECK THAT THE BILLING ACCOUNT IS NOT DELETED OR IN-ACTIVE
        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
        ' The billing and ship-to lookups still move their binding sources even after an earlier
        ' failure; only the message is suppressed.
        If C_custnoTextBox.Text <> BillingC_custnoTextBox.Text And vl_Rtn = False Then
            v_Msg = "Billing Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
            vl_Rtn = True
        End If
        '*** THIS CHECK THAT THE SHIPTO ACCOUNT IS NOT DELETED OR IN-ACTIVE
        ShipToBindingSource.Position = ShipToBindingSource.Find("c_shipno", C_shipnoTextBox.Text)
        If C_shipnoTextBox.Text <> ShipToC_shipnoTextBox.Text And vl_Rtn = False Then
            v_Msg = "ShipTo Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
            vl_Rtn = True
        End If
        '*** THIS SETS UP RECONFIRMED ORDER
        vp_ReConfirmOrder = False '*** USED VERY CAREFULLY FROM THIS METHOD
        If vp_DoWhat = "C" And vl_Rtn = False Then '*** CONFIRM ORDERS
            ' This handles an order that was already confirmed. Answering No stops the process.
            ' Answering Yes marks it as a reconfirm so that the work/back-order type test below is
            ' bypassed.
            If Main.f_IsThisCharPresent("C", C_typeorderTextBox.Text) And vl_Rtn = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text &
                    " Has Already Been Confirmed... But! To Return this order to a Work Order Use the Edit Process..." &
                    "Do you want to Continue to Re-Confirmed This Order?"
                v_MsgIcon = 2
                Main.p_GetYesNo()
                If v_ans = "No" Then
                    vl_Rtn = True
                End If
                vp_ReConfirmOrder = True
            End If
            ' A first-time confirm requires the type code to contain W or B. A reconfirm skips
            ' this test because its type holds C instead.
            If Main.f_IsThisCharPresent("WB", C_typeorderTextBox.Text) = False And vl_Rtn = False And vp_ReConfirmOrder = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Work or Back Order, it cannot be Confirmed... Please retry..."
                v_MsgIcon = 3
                Main.p_GetOkOnly()
                vl_Rtn = True
            End If

            If Main.f_IsThisCharPresent("O", C_statcodeTextBox.Text) = False And vl_Rtn = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Open Order, it cannot be Confirmed... Please retry..."
                v_MsgIcon = 3
                Main.p_GetOkOnly()
                vl_Rtn = True
            End If

            If Main.f_IsThisCharPresent("ABCDEFGHI", C_addonTextBox.Text) And vl_Rtn = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text &
                    " Has AddOn's Up To (" & Trim(C_addonTextBox.Text) & ")" &
                    " Do you want to Continue to Confirmed This Order?"
                v_MsgIcon = 2
                Main.p_GetYesNo()
                If v_ans = "No" Then vl_Rtn = True
            End If
        End If

        If vp_DoWhat = "P" And vl_Rtn = False Then '*** POST ORDERS
            ' When posting, returns are turned away first. After that the type must contain W, B
            ' or C, and the status must contain O.
            If Main.f_IsThisCharPresent("R", C_typeorderTextBox.Text) And vl_Rtn = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a Return... Use Order Entry (Home-Warehouse) to Post Returns..."
                v_MsgIcon = 3
                Main.p_GetOkOnly()
                vl_Rtn = True
            End If
            If Main.f_IsThisCharPresent("WBC", C_typeorderTextBox.Text) = False And vl_Rtn = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text &
                    " is NOT a Work Order, Back Order or a Confirmed Order, it may have already been Shipped... Please retry..."
                v_MsgIcon = 3
                Main.p_GetOkOnly()
                vl_Rtn = True
            End If
            If Main.f_IsThisCharPresent("O", C_statcodeTextBox.Text) = False And vl_Rtn = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text &
                    " is NOT a Open Work Order, Back Order or Confirmed Order, it may have already been Shipped... Please retry..."
                v_MsgIcon = 3
                Main.p_GetOkOnly()
                vl_Rtn = True
            End If
        End If

        ' In-house orders are rejected in both confirm and post modes.
        If C_inhouseCheckBox.CheckState = 1 And vl_Rtn = False Then  '*** IN-HOUSE Orders
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a In-House Work Order... Use OrderEntry to Post this type work order..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
            vl_Rtn = True
        End If

        ' GetChar is 1-based. When user option 98 is "N", the order's warehouse must equal the
        ' first three characters of v_CompNo.
        If GetChar(v_UsersOptions, 98) = "N" Then
            If C_warehouseTextBox.Text <> Mid(v_CompNo, 1, 3) And vl_Rtn = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Order Created that matches your Warehouse... Please retry..."
                v_MsgIcon = 3
                Main.p_GetOkOnly()
                vl_Rtn = True
            End If
        End If

        ' Unlike the other calls, this one passes the order number as the first argument and "X"
        ' as the second.
        If Main.f_IsThisCharPresent(C_invnoTextBox.Text, "X") And vl_Rtn = False Then
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a InValid Order Number... Use Edit to Delete this TEMP order number..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
            vl_Rtn = True
        End If

        If vl_Rtn = True Then
            ' On failure only the first argument is True, so CmdsOnOff either opens the
            ' order-number panel or the open order list.
            CmdsOnOff(True, False, False, False, False)
            Exit Sub
        End If

        '*************************************************************************
        '*** All Set-Ups for the Ship To Orders are being done here

        SetUpShipToVars(False)
        '*************************************************************************

        '*******************************************************
        '** SET DATE AND CHECKBOXS CONTROL FIELDS INTO EDIT, CONFIRM OR POST MODES
        If vp_DoWhat = "C" Then
            ' The confirm date defaults to now, or to vp_LastConfirmDte when character 3 of
            ' v_UserDefaults is "Y". Confirming always starts with Print on and both Post Payment
            ' and Load Out off.
            C_dteconfirmDateTimePicker.Value = Date.Now
            '*** This reads User Default data Gridvalue(1,5) to determine InVoice Date
            If Mid(v_UserDefaults, 3, 1) = "Y" Then
                C_dteconfirmDateTimePicker.Value = vp_LastConfirmDte    '*** Date
            End If
            m_PrintCheckBox.CheckState = 1
            m_PostPaymentCheckBox.CheckState = 0
            m_LoadOutCheckBox.CheckState = 0
        End If

        If vp_DoWhat = "P" Then
            ' The ship date is now, or vp_LastPostDte when character 1 of v_UserDefaults is "Y".
            ' Any type other than exactly "C" also copies that date into the confirm date.
            C_dteshipDateTimePicker.Value = Date.Now
            If Mid(v_UserDefaults, 1, 1) = "Y" Then
                C_dteshipDateTimePicker.Value = vp_LastPostDte  '*** Date
            End If
            If C_typeorderTextBox.Text <> "C" Then
                C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
            Else
                ' An order that is already confirmed does not take the ship date as its confirm
                ' date. Its existing value is passed to Main.f_ReturnStrDate instead.
                Main.f_ReturnStrDate(False, C_dteconfirmDateTimePicker.Value)
            End If
            m_PrintCheckBox.CheckState = 0
            m_PostPaymentCheckBox.CheckState = 0
            m_LoadOutCheckBox.CheckState = 0
            ' Characters 4, 5 and 6 of v_UserDefaults switch on Print, Post Payment and Load Out.
            ' For example, "Y--YNY" gives the last post date, Print on, Payment off and Load Out
            ' on.
            If Mid(v_UserDefaults, 4, 1) = "Y" Then
                m_PrintCheckBox.CheckState = 1
            End If
            If Mid(v_UserDefaults, 5, 1) = "Y" Then
                m_PostPaymentCheckBox.CheckState = 1
            End If
            If Mid(v_UserDefaults, 6, 1) = "Y" Then
                m_LoadOutCheckBox.CheckState = 1
            End If
            ' These overrides run after the defaults, so they win. Post Payment is forced off by
            ' user option 32 "N", a return, an in-house order, or a False value in
            ' v_cWareHouseOpt(11). InputsOnOff locks the box under the same conditions.
            If GetChar(v_UsersOptions, 32) = "N" Then m_PostPaymentCheckBox.CheckState = 0
            If C_typeorderTextBox.Text = "R" Then m_PostPaymentCheckBox.CheckState = 0
            If C_inhouseCheckBox.CheckState = 1 Or v_cWareHouseOpt(11) = False Then
                m_PostPaymentCheckBox.CheckState = 0
            End If
        End If
        '*******************************************************
        Dim dttempdetail As DataTable = Me.OrdersDataSet.Details
        ' Declared as Object, so the column names are resolved late-bound at run time.
        Dim drdr As Object
        For Each drdr In dttempdetail.Rows
            ' Only detail rows whose order number equals the trimmed order number are changed;
            ' rows for other orders are left untouched.
            If drdr.c_invno = Trim(C_invnoTextBox.Text) Then
                ' A "Y" in c_discid6 fills the shipped quantity from the ordered quantity. The
                ' flag is then reset to "N", so a second pass does not repeat the fill.
                If drdr.c_discid6 = "Y" Then drdr.c_qtyship = drdr.c_qtyord 'use for each detail
                drdr.c_discid6 = "N"
                drdr.c_done = True
                ' c_ship follows the Load Out box as it stands now. In confirm mode that box was
                ' just cleared, so every row gets False.
                If m_LoadOutCheckBox.CheckState = 1 Then
                    drdr.c_ship = True
                Else
                    drdr.c_ship = False
                End If
            End If
        Next

        ' The "N0" format gives a whole number with culture grouping, for example 2 becomes "2"
        ' and 1000 becomes "1,000".
        m_PrtCopies.Text = vp_DefCopies.ToString("N0")

        ' Only the Cancel group is enabled: the grid, navigator, Cancel, Add and Delete. Edit,
        ' Apply and Save All stay off.
        CmdsOnOff(False, False, False, True, False)
        InputsOnOff(True)
    End Sub

    ''' <summary>
    ''' Maintains two string queues that share one entry layout. That layout is the order number in
    ''' positions 1-8, then "Yes" or "-No" in 9-11, then the order type, then the copy count. For
    ''' example, order 12345678, printed, type C, 2 copies gives "12345678YesC2". Slots 50-99 of
    ''' vp_DeletedCodes hold every order handled, and slots 0-49 of vp_TruePrintQueAry hold only
    ''' those to be printed. The positions assume an eight-character order number.
    ''' </summary>
    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_Print As Boolean)
        '********************************************************************
        'v_SetID = Empty Then Sets all DeletedCodes to empty 
        'v_SetID = "AddCode" Then Adds ???
        'v_SetID = "EmptyTrueQue" Then Sets TrueQue Empty
        'v_SetID = "CheckPrtQue" Then vp_DeletedCodes locks cells for print
        '********************************************************************
        If v_SetID = "Empty" Then
            ' This clears only the per-order queue slots; vp_TruePrintQueAry and
            ' vp_HasNotPrintedQue are left alone.
            For vl_ix As Integer = 50 To 99
                vp_DeletedCodes(vl_ix) = ""
            Next
            Exit Sub
        End If

        If v_SetID = "CheckPrtQue" Then
            ' The flag becomes True when any slot from 50 to 99 carries "Yes" in positions 9-11.
            vp_HasNotPrintedQue = False
            For vl_ix As Integer = 50 To 99
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then Continue For
                If Mid(vp_DeletedCodes(vl_ix), 9, 3) = "Yes" Then
                    vp_HasNotPrintedQue = True
                    Exit For
                End If
            Next
        End If
        If v_SetID = "CheckPrtQue" Then
            ' When nothing in the range is waiting to print, the whole range is cleared. When
            ' anything is waiting, every entry is kept.
            If vp_HasNotPrintedQue = False Then
                For vl_ix As Integer = 50 To 99
                    vp_DeletedCodes(vl_ix) = ""
                Next
                Exit Sub
            End If
        End If

        If v_SetID = "AddCode" Then
            Dim vl_YesOrNo, vl_PrtCopies As String
            Dim vl_IsNew As Boolean
            vl_YesOrNo = "-No"
            ' Note that "-No" is padded with a dash to three characters, so the type always starts
            ' at position 12.
            If v_Print Then vl_YesOrNo = "Yes"
            vl_PrtCopies = Trim(m_PrtCopies.Text)
            vl_IsNew = True '*** test to see if this code is on the print que
            For vl_ix As Integer = 50 To 99
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then Continue For
                If Mid(vp_DeletedCodes(vl_ix), 1, 8) = Trim(C_invnoTextBox.Text) Then
                    ' An existing entry is rewritten only when printing. This means a later
                    ' non-print pass never turns an earlier "Yes" back into "-No".
                    If v_Print Then
                        vp_DeletedCodes(vl_ix) = Trim(C_invnoTextBox.Text) & vl_YesOrNo & C_typeorderTextBox.Text & vl_PrtCopies
                    End If
                    vl_IsNew = False
                    Exit For
                End If
            Next
            If vl_IsNew Then
                ' A new entry goes into the first empty slot. If all fifty slots are taken,
                ' nothing is added and no message is shown.
                For vl_ix As Integer = 50 To 99
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_ix)) Then
                        vp_DeletedCodes(vl_ix) = Trim(C_invnoTextBox.Text) & vl_YesOrNo & C_typeorderTextBox.Text & vl_PrtCopies
                        Exit For
                    End If
                Next
            End If
            If vl_YesOrNo = "Yes" Then
                vp_HasNotPrintedQue = True '*** has order on que
                vl_IsNew = True '*** test to see if this code is on the print que
                ' Entries to be printed are also added to or replaced in the true print queue,
                ' using the same first-empty-slot rule for new entries.
                For vl_ix As Integer = 0 To 49
                    If ValidationUtilities.f_IsStringEmpty(vp_TruePrintQueAry(vl_ix)) Then Continue For
                    If Mid(vp_TruePrintQueAry(vl_ix), 1, 8) = Trim(C_invnoTextBox.Text) Then
                        vp_TruePrintQueAry(vl_ix) = Trim(C_invnoTextBox.Text) & vl_YesOrNo & C_typeorderTextBox.Text & vl_PrtCopies
                        vl_IsNew = False
                        Exit For
                    End If
                Next
                If vl_IsNew Then
                    For vl_ix As Integer = 0 To 49
                        If ValidationUtilities.f_IsStringEmpty(vp_TruePrintQueAry(vl_ix)) Then
                            vp_TruePrintQueAry(vl_ix) = Trim(C_invnoTextBox.Text) & vl_YesOrNo & C_typeorderTextBox.Text & vl_PrtCopies
                            Exit For
                        End If
                    Next
                End If
            End If
        End If

        If v_SetID = "EmptyTrueQue" Then
            ' Clears the true print queue and its flag, but leaves slots 50-99 of vp_DeletedCodes
            ' untouched.
            For vl_ix As Integer = 0 To 49
                vp_TruePrintQueAry(vl_ix) = ""
            Next
            vp_HasNotPrintedQue = False
        End If

    End Sub

    ''' <summary>
    ''' Hides all four input panels and then sets the command buttons. OnOffCancel also governs the
    ''' grid, navigator, Add and Delete, along with the vp_InputHasChg flags that
    ''' AnyTextChanged_Mast relies on. When OnOff is True, the user is returned to entering an order
    ''' number.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean, ByVal OnOffSaveAll As Boolean)
        '********************************************
        '** THESE INPUT AREAS 
        m_GetNextPanel.Enabled = False
        m_GetNextPanel.Visible = False
        m_ShippingPanel.Enabled = False
        m_ShippingPanel.Visible = False
        m_GetNewItemPanel.Enabled = False
        m_GetNewItemPanel.Visible = False
        m_ShipToPanel.Enabled = False
        m_ShipToPanel.Visible = False
        '********************************************
        '*** THIS SECTION IS FOR THE DETAIL GRID AND NAVAGATION STRIP TO SCAN THROUGH RECORDS
        DetailsDataGridView.Enabled = OnOffCancel
        BindingNavigatorPositionItem.Enabled = OnOffCancel
        CmdMoveFirstRec.Enabled = OnOffCancel
        CmdMovePrvRec.Enabled = OnOffCancel
        CmdMoveLastRec.Enabled = OnOffCancel
        CmdMoveNextRec.Enabled = OnOffCancel
        CmdSaveAll.Enabled = OnOffSaveAll
        CmdEdit.Enabled = OnOffEdit 'turns on or off the Apply and cancel buttons
        CmdApply.Enabled = OnOffApply
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        CmdAddItem.Enabled = OnOffCancel
        CmdDeleteItem.Enabled = OnOffCancel
        ' BindingNavigatorPositionItem shows 0 when there are no detail rows, so Delete stays off
        ' in that case.
        If BindingNavigatorPositionItem.Text = 0 Then CmdDeleteItem.Enabled = False
        ' While this flag is False, edits to the master fields do not call p_SetApplyMast.
        vp_InputHasChg = OnOffCancel
        vp_InputHasChgCell = OnOffCancel
        '*****************************************************
        '* THIS TURN ON'S THE FIRST INPUT NEEDED FOR PICKING OR CONFIRMING AN ORDER
        If OnOff Then
            Dim vp_Rtn As String = "NOGOOD"
            ' vp_CallOpenOrdList is set by SetEditUp when the user asks for the list. The chosen
            ' order number is read back through Main.f_ReturnValuesC(10, 1).
            If vp_CallOpenOrdList Then
                Using myOpenOrdList As New OpenOrdList
                    myOpenOrdList.ReceiveVars(vp_DoWhat)
                    myOpenOrdList.TopLevel = True
                    myOpenOrdList.ShowDialog()
                End Using
                vp_Rtn = Main.f_ReturnValuesC(10, 1)
            End If

            ' "NOGOOD" means no order was picked. The empty order-number panel is shown, with
            ' Search off and Print Queue on only when vp_AllowSaveAll is set.
            If Trim(vp_Rtn) = "NOGOOD" Then
                m_GetNextPanel.Enabled = True
                m_GetNextPanel.Visible = True
                m_GetNextPanelOrdNo.Text = ""
                m_GetNextSearch.Enabled = False
                m_GetNextPrtQueue.Enabled = False
                If vp_AllowSaveAll Then m_GetNextPrtQueue.Enabled = True
                m_GetNextPanelOrdNo.Focus()
            Else
                m_GetNextPanelOrdNo.Text = Trim(vp_Rtn)
                ' A picked order is loaded straight away. This string asks TrdLoadTables to reload
                ' all tables.
                m_DataTablesUpd = "123456789012TL" '*** Main Load of all tables
                TrdLoadTables()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables the order header inputs together, then applies per-order and per-user
    ''' locks. It also moves focus to the date that the current mode edits.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        CmdViewShipto.Enabled = OnOff
        C_termsComboBox.Enabled = OnOff
        C_shipviaComboBox.Enabled = OnOff
        C_routeTextBox.Enabled = OnOff
        C_ponumTextBox.Enabled = OnOff
        C_terrcodeTextBox.Enabled = OnOff
        C_taxcodeTextBox.Enabled = OnOff
        C_deptcodeTextBox.Enabled = OnOff
        C_mapcodeTextBox.Enabled = OnOff
        C_convquoteCheckBox.Enabled = OnOff
        C_taxitemCheckBox.Enabled = OnOff
        m_PostPaymentCheckBox.Enabled = OnOff
        m_PrintCheckBox.Enabled = OnOff
        m_LoadOutCheckBox.Enabled = OnOff
        C_salestaxCheckBox.Enabled = OnOff
        C_shippingCheckBox.Enabled = OnOff
        C_cashdiscCheckBox.Enabled = OnOff
        C_colamtTextBox.Enabled = OnOff
        C_comt1TextBox.Enabled = OnOff
        C_comt2TextBox.Enabled = OnOff
        C_comt3TextBox.Enabled = OnOff
        Comt1ShipToCmd.Enabled = OnOff
        Comt2ShipToCmd.Enabled = OnOff
        Comt3ShipToCmd.Enabled = OnOff

        C_dteconfirmDateTimePicker.Enabled = OnOff
        C_dteshipDateTimePicker.Enabled = OnOff
        m_PrtCopies.Enabled = OnOff

        ' This is reset on every call, whether inputs are being turned on or off.
        vp_ValidateEntry = False
        '***** THIS LOCKS IN THE AUTO-CONFIRM ORDER FROM A QUOTE
        If C_typeorderTextBox.Text <> "Q" Then C_convquoteCheckBox.Enabled = False
        '*********************************************************
        '**** THIS SECTION TURNS ON OR OFF THE CREDIT CARD TO HELP ENTER AND UPDATE INFO 
        m_SelCC_Link.Enabled = False
        ' The credit card link always starts disabled, and SetUp_SelCC_Link decides again only
        ' when inputs are on.
        If OnOff Then SetUp_SelCC_Link()
        '*********************************************************
        '** THIS SECTION TURNS ON OR OFF THE DEFAULT ROUTE CODE EDITOR CONTROL CODE
        m_DefaultRoutesCmd.Enabled = OnOff
        ' The default-routes button stays off when there are no default routes to edit.
        If OnOff And Trim(m_DefaultRoutes.Text) = "" Then m_DefaultRoutesCmd.Enabled = False '*** BLANK OUT
        '*********************************************************
        '*** IF THE USER IS NOT ALLOWED TO CHANGE ACCOUNT SET UP .. LOCK UP TERMS CODE
        If OnOff Then
            Dim vl_IsInArray As Boolean = False
            Dim vl_ix As Integer
            ' When user option 41 is "N", the scan stops at the first empty slot or after index
            ' 74. If the current terms code appears in that list, the terms box is locked.
            If GetChar(v_UsersOptions, 41) = "N" Then
                vl_ix = 0
                Do While True
                    If ValidationUtilities.f_IsStringEmpty(vp_LockTermsAry(vl_ix)) Then Exit Do
                    If Trim(vp_LockTermsAry(vl_ix)) = Trim(C_termsComboBox.Text) Then
                        vl_IsInArray = True
                        Exit Do
                    End If
                    vl_ix = vl_ix + 1
                    If vl_ix > 74 Then Exit Do
                Loop
            End If
            If vl_IsInArray Then C_termsComboBox.Enabled = False
        End If
        '*********************************************************
        If OnOff Then
            '** ALWAYS BUMP CURSOR TO SHIP DATE
            If vp_DoWhat = "P" Then
                ' These are the same conditions under which SetEditUp clears Post Payment, so the
                ' user cannot check the box again.
                If GetChar(v_UsersOptions, 32) = "N" Then
                    m_PostPaymentCheckBox.Enabled = False
                End If
                If C_typeorderTextBox.Text = "R" Then m_PostPaymentCheckBox.Enabled = False
                If C_inhouseCheckBox.CheckState = 1 Or v_cWareHouseOpt(11) = False Then
                    m_PostPaymentCheckBox.Enabled = False
                End If
                ' Posting edits only the ship date. Confirming, below, edits only the confirm date
                ' and never allows Post Payment.
                C_dteconfirmDateTimePicker.Enabled = False
                C_dteshipDateTimePicker.Enabled = True
                C_dteshipDateTimePicker.Focus()
            End If
            '** ALWAYS BUMP CURSOR TO CONFIRM DATE
            If vp_DoWhat = "C" Then
                m_PostPaymentCheckBox.Enabled = False
                C_dteshipDateTimePicker.Enabled = False
                C_dteconfirmDateTimePicker.Enabled = True
                C_dteconfirmDateTimePicker.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Switches the grid, navigation and edit buttons as a group, while the side panels are opened
    ''' or closed elsewhere. The parameter is declared ByRef but is only read.
    ''' </summary>
    Private Sub CmdsForPanel(ByRef cOnOff As Boolean)
        If cOnOff Then '*** THESE ARE SET ON AND OFF FROM OTHER METHODS
            m_GetNewItemPanel.Enabled = False
            m_GetNewItemPanel.Visible = False
            m_ShippingPanel.Enabled = False
            m_ShippingPanel.Visible = False
            m_ShipToPanel.Enabled = False
            m_ShipToPanel.Visible = False
        End If
        '****
        If Not cOnOff Then InputsOnOff(cOnOff)
        '********************************************
        DetailsDataGridView.Enabled = cOnOff
        BindingNavigatorPositionItem.Enabled = cOnOff
        CmdMoveFirstRec.Enabled = cOnOff
        CmdMovePrvRec.Enabled = cOnOff
        CmdMoveLastRec.Enabled = cOnOff
        CmdMoveNextRec.Enabled = cOnOff
        CmdApply.Enabled = cOnOff
        CmdCancelEdit.Enabled = cOnOff
        CmdDeleteItem.Enabled = cOnOff
        CmdAddItem.Enabled = cOnOff
        If cOnOff Then InputsOnOff(cOnOff)
    End Sub

    ''' <summary>
    ''' Shared handler for changes to the master fields. The date pickers report through Validated,
    ''' and the check boxes through Click.
    ''' </summary>
    Private Sub AnyTextChanged_Mast(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_mapcodeTextBox.TextChanged, C_comt3TextBox.TextChanged, C_comt2TextBox.TextChanged, C_comt1TextBox.TextChanged, C_ponumTextBox.TextChanged, C_shipviaComboBox.TextChanged, C_shipviaComboBox.SelectedIndexChanged, C_termsComboBox.TextChanged, C_dteconfirmDateTimePicker.Validated, C_dteshipDateTimePicker.Validated, m_PostPaymentCheckBox.Click, m_PrintCheckBox.Click, C_taxitemCheckBox.Click, C_convquoteCheckBox.Click
        ' A change reaches p_SetApplyMast only while vp_InputHasChg is True, which CmdsOnOff ties
        ' to its Cancel argument.
        If vp_InputHasChg Then p_SetApplyMast()
    End Sub

End Class
