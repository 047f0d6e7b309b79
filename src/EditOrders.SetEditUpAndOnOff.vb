Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Warns the user to save once any scratch queue is nearly full. vp_DeletedCodes is read as
    ''' five slices (0-49, 50-99, 100-499, 500-599, 600-699), and the first column of v_GLjournalAry
    ''' is read as a sixth list. Each slice is assumed to be packed from its start, because every
    ''' scan stops at the first empty slot and never looks past a gap.
    ''' </summary>
    Private Sub TestTranCount()
        Dim v_Test As Boolean = False
        Dim i As Integer

        '[SO SINGLE}-DeletedCodes-XX
        '[SO SINGLE}-DeletedCodes-50-8bytes-Codes

        For i = 0 To 49
            ' A slice trips only when the slot at the threshold index is itself filled. If slots 0
            ' through 41 are all in use, i reaches 41, passes the empty test, and 41 > 40 sets the
            ' flag. An empty slot at 20 ends the scan with no flag.
            If f_IsStringEmpty(vp_DeletedCodes(i)) Then Exit For
            If i > 40 Then
                v_Test = True
                Exit For
            End If
        Next
        '[SO ANY]-DeletedCodes-50
        '[SO ANY}-DeletedCodes-5(Ordnum)-8bytes
        '[SO BULK]-DeletedCodes-50
        '[SO BULK}-DeletedCodes-8bytes
        For i = 50 To 99
            ' Same test for the print queue that f_SetUpPrintUpd writes. Slot 86 must be filled,
            ' which means 37 queued codes counted from slot 50, before the warning fires.
            If f_IsStringEmpty(vp_DeletedCodes(i)) Then Exit For
            If i > 85 Then
                v_Test = True
                Exit For
            End If
        Next
        '[CRETAXJ]
        For i = 100 To 499
            If f_IsStringEmpty(vp_DeletedCodes(i)) Then Exit For
            ' Here the limit is slot 466, so 367 codes counted from slot 100 are needed.
            If i > 465 Then
                v_Test = True
                Exit For
            End If
        Next
        '[CREPAYJ]
        For i = 500 To 599
            If f_IsStringEmpty(vp_DeletedCodes(i)) Then Exit For
            ' Trips when slot 586 is filled, which means 87 codes counted from slot 500.
            If i > 585 Then
                v_Test = True
                Exit For
            End If
        Next
        '[CREPAY2J]
        For i = 600 To 699
            If f_IsStringEmpty(vp_DeletedCodes(i)) Then Exit For
            ' Trips when slot 686 is filled, which means 87 codes counted from slot 600.
            If i > 685 Then
                v_Test = True
                Exit For
            End If
        Next
        '[POCREREC]
        '[CREGLJOURNAL]-AllVars-200
        If v_Test = False Then
            ' The journal scan is skipped once any slice has already tripped. Otherwise it trips
            ' when row 181 has a non-empty first column, which means 182 rows are in use.
            For i = 0 To 199
                If f_IsStringEmpty(v_GLjournalAry(i, 0)) Then Exit For
                If i > 180 Then
                    v_Test = True
                    Exit For
                End If
            Next
        End If

        ' The message routines take their text and icon from the shared v_Msg and v_MsgIcon
        ' fields, so both must be set before p_GetOkOnly is called. The same pattern runs through
        ' this class, and p_GetYesNo leaves its answer in v_ans.
        If v_Test Then
            v_Msg = "System counters indicates - that you have made a large amount of changes during this session without saving those changes back to the Live Databases... It’s Critical that you SAVE this session at this point  or you may lose all the work you've done so far... "
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub


    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click
    End Sub

    ''' <summary>
    ''' Prepares the order typed into the get-next panel for edit, confirm or post, chosen by
    ''' vp_DoWhat ("E", "C" or "P"). A chain of checks runs first, and each later check is guarded
    ''' by v_DoNotPost, so only the first failure is shown. Any failure hands control to CmdsOnOff
    ''' with OnOff True. On success it presets dates and the print, payment and load-out boxes and
    ''' resets the detail rows. It may also turn a confirmed order back into a work order, and it
    ''' unlocks the inputs.
    ''' </summary>
    Private Sub SetEditUp()
        ' Both flags are cleared on every call, because CmdsOnOff and the header conversion below
        ' read whatever this run leaves in them.
        vp_CallOpenOrdList = False
        vp_ReConfirmOrder = False

        Dim v_DoNotPost As Boolean = False

        ' Find locates the row by c_invno, but the match is proven afterwards by comparing the
        ' bound invoice text box with the requested number. A failed search therefore shows up as
        ' a text mismatch.
        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", m_GetNextPanelOrdNo.Text)
        If C_invnoTextBox.Text <> m_GetNextPanelOrdNo.Text Then
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " NOT found... Do you want to List Open Orders?"
            v_MsgIcon = 2
            p_GetYesNo()
            ' A Yes only sets vp_CallOpenOrdList. CmdsOnOff opens the list itself later, through
            ' the exit path at the v_DoNotPost check.
            If v_ans = "Yes" Then
                vp_CallOpenOrdList = True
            End If
            v_DoNotPost = True
        End If

        ' Customer and ship-to are located the same way: the binding source is moved, then the
        ' bound key text is compared with the key on the order.
        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
        If C_custnoTextBox.Text <> BillingC_custnoTextBox.Text And v_DoNotPost = False Then
            v_Msg = "Billing Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            p_GetOkOnly()
            v_DoNotPost = True
        End If

        ShipToBindingSource.Position = ShipToBindingSource.Find("c_shipno", C_shipnoTextBox.Text)
        If C_shipnoTextBox.Text <> ShipToC_shipnoTextBox.Text And v_DoNotPost = False Then
            v_Msg = "ShipTo Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            p_GetOkOnly()
            v_DoNotPost = True
        End If

        ' Edit mode accepts only order types W, B, C, R or Q, and only orders whose status code
        ' holds O, as tested by f_IsThisCharPresent.
        If vp_DoWhat = "E" And v_DoNotPost = False Then
            If f_IsThisCharPresent("WBCRQ", C_typeorderTextBox.Text) = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " cannot be Edited Here... Please retry or Try the OrderEntry program..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_DoNotPost = True
            End If
            If f_IsThisCharPresent("O", C_statcodeTextBox.Text) = False And v_DoNotPost = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Open Order, it cannot be Edited Here... Please retry or Try the OrderEntry program..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_DoNotPost = True
            End If
            ' A confirmed order edited outside the confirm process needs the user's consent.
            ' vp_ReConfirmOrder is set whatever the answer. On No, v_DoNotPost makes the method
            ' exit before the conversion further down reads the flag.
            If f_IsThisCharPresent("C", C_typeorderTextBox.Text) And v_DoNotPost = False And vp_CreateConfirmOrder = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " Can be Edited Here... But! It will Return to a Work Order that must be Re-Confirmed using the Confirm Process... OR! You could Just Re-Confirm this Order using the Confirm Process Instead...Do you want to Continue to Edit this Confirmed Order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then
                    v_DoNotPost = True
                End If

                vp_ReConfirmOrder = True

            End If
        End If

        ' In-house work orders are refused in every mode.
        If C_inhouseCheckBox.CheckState = CheckState.Checked And v_DoNotPost = False Then
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a In-House Work Order... Use OrderEntry to Post this type work order..."
            v_MsgIcon = 3
            p_GetOkOnly()
            v_DoNotPost = True
        End If

        ' When position 98 of v_UsersOptions is "N", the order's warehouse must equal the first
        ' three characters of v_CompNo.
        If GetChar(v_UsersOptions, 98) = "N" Then
            If C_warehouseTextBox.Text <> Mid(v_CompNo, 1, 3) And v_DoNotPost = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Order Created that matches your Warehouse... Please retry..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_DoNotPost = True
            End If
        End If

        ' A typed temporary number is refused; the order that Add New is creating carries one until it is saved.
        If f_IsThisCharPresent(C_invnoTextBox.Text, "X") And v_DoNotPost = False And vp_AddingNewOrderAddOn = False Then
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a InValid Order Number... It is used as a TEMP order number during Creation..."
            v_MsgIcon = 3
            p_GetOkOnly()
            v_DoNotPost = True
        End If

        ' Exit path. CmdsOnOff(True, ...) disables the grid, navigation and every command, and
        ' clears vp_InputHasChg so AnyTextChanged_Mast stops flagging changes. It then either
        ' shows the open-order list or returns to the get-next panel.
        If v_DoNotPost = True Then
            CmdsOnOff(True, False, False, False, False)
            Exit Sub
        End If


        SetUpShipToVars(False)

        '[Dates Reset]---------------------------------------------------------
        If vp_DoWhat = "C" Or f_IsThisCharPresent("C", C_typeorderTextBox.Text) Then
            ' Confirm mode, or any order whose type holds C, stamps the confirm date with now and
            ' defaults to printing without payment or load-out. Post mode runs afterwards and
            ' replaces these defaults.
            C_dteconfirmDateTimePicker.Value = Date.Now
            m_PrintCheckBox.CheckState = CheckState.Checked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked
        End If

        If vp_DoWhat = "P" Then
            ' Post mode takes today as the required date, unless the first character of
            ' v_UserDefaults is "Y", in which case vp_LastPostDte is used instead.
            C_dterequireDateTimePicker.Value = Date.Now

            If Mid(v_UserDefaults, 1, 1) = "Y" Then
                C_dterequireDateTimePicker.Value = vp_LastPostDte
            End If

            If C_typeorderTextBox.Text <> "C" Then
                ' For orders that are not confirmed, the confirm date is set equal to the required
                ' date.
                C_dteconfirmDateTimePicker.Value = C_dterequireDateTimePicker.Value
            Else
                f_ReturnStrDate(False, C_dteconfirmDateTimePicker.Value)
            End If

            ' The boxes are cleared first, then set from characters 4, 5 and 6 of v_UserDefaults
            ' (print, post payment, load-out).
            m_PrintCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked

            If Mid(v_UserDefaults, 4, 1) = "Y" Then
                m_PrintCheckBox.CheckState = CheckState.Checked
            End If

            If Mid(v_UserDefaults, 5, 1) = "Y" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Checked
            End If

            If Mid(v_UserDefaults, 6, 1) = "Y" Then
                m_LoadOutCheckBox.CheckState = CheckState.Checked
            End If

            ' These overrides come after the user defaults, so they always win. Payment posting is
            ' turned off when option 32 is "N", for return orders, for in-house orders, or when
            ' warehouse option 11 is off.
            If GetChar(v_UsersOptions, 32) = "N" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            End If

            If C_typeorderTextBox.Text = "R" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            End If

            If C_inhouseCheckBox.CheckState = CheckState.Checked Or v_cWareHouseOpt(11) = False Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            End If

        End If
        '[Dates Reset]---------------------------------------------------------

        If vp_DoWhat = "E" Then
            ' Edit mode always ends with print on and payment and load-out off, even when the
            ' confirm block above ran for a C type.
            m_PrintCheckBox.CheckState = CheckState.Checked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked

        End If

        ' vX_DataRow is typed Object, so the column access below is late bound and relies on
        ' Option Strict being off.
        Dim vX_DataTable As DataTable
        Dim vX_DataRow As Object

        '[Has to be Here]-----------------------------------------------------------
        vX_DataTable = OrdersDataSet.Details
        For Each vX_DataRow In vX_DataTable.Rows
            ' Every detail line of this order is reset before editing. Shipped and back-ordered
            ' quantities become "0.00", c_discid6 becomes "Y", and the done and ship flags are
            ' cleared. The row value is compared with the trimmed order number.
            If vX_DataRow.c_invno = Trim(C_invnoTextBox.Text) Then
                vX_DataRow.c_qtyship = "0.00"
                vX_DataRow.c_qtyback = "0.00"
                vX_DataRow.c_discid6 = "Y"
                vX_DataRow.c_done = False
                vX_DataRow.c_ship = False
            End If
        Next

        ' These tests are separate Ifs, not ElseIf, so when the type holds several letters the
        ' last matching header wins.
        If f_IsThisCharPresent("W", C_typeorderTextBox.Text) Then
            FormHeader.Text = "Edit Work Order " & Trim(C_invnoTextBox.Text)
        End If

        If f_IsThisCharPresent("B", C_typeorderTextBox.Text) Then
            FormHeader.Text = "Edit Back Order " & Trim(C_invnoTextBox.Text)
        End If

        If f_IsThisCharPresent("Q", C_typeorderTextBox.Text) Then
            FormHeader.Text = "Edit Quote Order " & Trim(C_invnoTextBox.Text)
        End If

        If f_IsThisCharPresent("R", C_typeorderTextBox.Text) Then
            FormHeader.Text = "Edit Return Order " & Trim(C_invnoTextBox.Text)
        End If

        ' Runs only after the user agreed above. The header type and every detail row of this
        ' order are switched to "W". Item quantities and totals are then recalculated once all
        ' rows carry the new type. Because the type is now "W", the copies default further down
        ' uses the work-order count.
        If f_IsThisCharPresent("C", C_typeorderTextBox.Text) And vp_ReConfirmOrder = True Then
            C_typeorderTextBox.Text = "W"
            FormHeader.Text = "Edit Confirmed Order " & Trim(C_invnoTextBox.Text)

            '[Change Confirmed Order into a Work Order]-----------------------------------
            For Each vX_DataRow In vX_DataTable.Rows
                If vX_DataRow.c_invno = Trim(C_invnoTextBox.Text) Then
                    vX_DataRow.c_typeorder = "W"
                End If
            Next
            '[Change Confirmed Order into a Work Order]-----------------------------------
            ReCalItemQtys()
            ReCalTotal(True)
        End If
        '[Has to be Here]-----------------------------------------------------------

        '[Show End User Hot Notes on First Load]--------------------
        If v_cWareHouseOpt(6) = True And f_IsStringEmpty(ShipToC_hotnotesTextBox.Text) = False Then
            ' Hot notes are shown only when warehouse option 6 is on and the ship-to record has a
            ' note.
            v_Msg = "HotNotes - " & Trim(ShipToC_hotnotesTextBox.Text)
            v_MsgIcon = 4
            p_GetOkOnly()
        End If
        '[Show End User Hot Notes on First Load]----------------------

        m_PrtCopies.Text = vp_DefCopiesWO.ToString("N0")
        ' The invoice copy count replaces the work-order count only when the type still holds C,
        ' which means a confirmed order that was not converted. "N0" gives a whole number with
        ' group separators.
        If f_IsThisCharPresent("C", C_typeorderTextBox.Text) Then m_PrtCopies.Text = vp_DefCopiesIV.ToString("N0")

        ' OnOff False keeps the current order. OnOffCancel True enables the grid, navigation,
        ' cancel, add and delete, and turns on vp_InputHasChg so later edits call p_SetApplyMast.
        CmdsOnOff(False, False, False, True, False)
        InputsOnOff(True)

    End Sub

    ''' <summary>
    ''' Maintains the not-printed queue in slots 50-99 of vp_DeletedCodes, one entry per order.
    ''' "Empty" clears the slice, and "AddCode" adds or updates the current order's entry. Any other
    ''' v_SetID does nothing.
    ''' </summary>
    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_Print As Boolean)

        '[SO SINGLE}-DeletedCodes-XX-21 bytes total per code, 5 DeletedCodes per Row]
        'Ex. 0-20]-Ordnum(8),No or Yes(3),W-B-C-I-Q-R-D-P(1),Blnk-C-c-D-S-s-i-I-o-n-R-r(1),Ctr Left(8)
        '[SO SINGLE}-DeletedCodes-50
        'Ex. 0-49]-FOR QUE: SO's not PRINTED

        '[SO MULTI}-DeletedCodes-99-8bytes total-0 byte termination per code]
        'Ex. 50-99]-Ordnum(8) 0 byte termination, CHR(0) Trimed??
        'Ex. 50-85]-FOR QUE: SO's not PRINTED
        Dim i As Integer

        ' Only the 50-99 slice is cleared; the other slices that TestTranCount watches are left
        ' alone.
        If v_SetID = "Empty" Then
            For i = 50 To 99
                vp_DeletedCodes(i) = ""
            Next
            Exit Sub
        End If

        '[SO ANY]-DeletedCodes-50
        '[SO ANY}-DeletedCodes-5(Ordnum)-8bytes
        If v_SetID = "AddCode" Then
            ' Raised whenever AddCode runs, even when the order already had an entry and nothing
            ' is rewritten.
            vp_HasNotPrintedQue = True

            ' Both markers are three characters long, so the type letter always sits right after
            ' them.
            Dim v_PrintStr As String = "-No"
            If v_Print = True Then v_PrintStr = "Yes"
            Dim v_MultiUse As String = Trim(m_PrtCopies.Text)

            '[SO BULK]-DeletedCodes-50]-50 to 99---------------------------------------------------->
            Dim v_Add As Boolean = True
            v_MultiUse = ""
            ' Tail field: the add-on text when vp_AddOn is set, replaced by the copy count for an
            ' order whose type is exactly "C". Otherwise the tail is empty.
            If vp_AddOn = True Then v_MultiUse = Trim(C_addonTextBox.Text)

            If C_typeorderTextBox.Text = "C" Then
                v_MultiUse = Trim(m_PrtCopies.Text) 'InvSys}-Ctr-Left(8)}-Max 99,999,999 No SrvChgs]
            End If

            ' An existing entry is matched on its first eight characters. It is rewritten only
            ' when v_Print is True; either way no second entry is added.
            For i = 50 To 99
                If f_IsStringEmpty(vp_DeletedCodes(i)) = False Then
                    If Mid(vp_DeletedCodes(i), 1, 8) = C_invnoTextBox.Text Then
                        If v_Print = True Then vp_DeletedCodes(i) = Trim(C_invnoTextBox.Text) + v_PrintStr + C_typeorderTextBox.Text + v_MultiUse
                        v_Add = False
                        Exit For
                    End If
                End If
            Next
            If v_Add = True Then
                For i = 50 To 99
                    If f_IsStringEmpty(vp_DeletedCodes(i)) Then
                        ' Entry layout is order number, print marker, type, then tail. Order
                        ' "10001234", printing, type "W", no add-on gives "10001234YesW". Type "C"
                        ' with copies "2" gives "10001234YesC2". When all 50 slots are full, the
                        ' code is not stored; TestTranCount warns before that, at slot 86.
                        vp_DeletedCodes(i) = Trim(C_invnoTextBox.Text) + v_PrintStr + C_typeorderTextBox.Text + v_MultiUse
                        Exit For
                    End If
                Next
            End If
            '<------------------------------------------------------------------------50 to 99]--------]
        End If

    End Sub

    ''' <summary>
    ''' Sets the command buttons and panels for the form's state, and when OnOff is True it also
    ''' picks the next order to work on. All pop-up panels and the web-orders link are hidden first,
    ''' so callers only switch on what they need. OnOffCancel drives the grid, navigation, cancel,
    ''' add, delete and add-on buttons, and also the change-tracking flags that AnyTextChanged_Mast
    ''' reads.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean, ByVal OnOffSaveAll As Boolean)
        '[ONOFF:CMDS:DETAILS:[PANELS(GETNXT,SHIPPING,GETNEWITEM]]] supported here.

        m_LinkWebOrders.Enabled = False

        m_GetNextPanel.Enabled = False
        m_GetNextPanel.Visible = False

        m_ShippingPanel.Enabled = False
        m_ShippingPanel.Visible = False

        m_GetNewItemPanel.Enabled = False
        m_GetNewItemPanel.Visible = False

        m_ShipToPanel.Enabled = False
        m_ShipToPanel.Visible = False

        '[ONOFF:DETAILSALL:Read-UpdateOnly]-----------------------------

        DetailsDataGridView.Enabled = OnOffCancel

        BindingNavigatorPositionItem.Enabled = OnOffCancel

        CmdMoveFirstRec.Enabled = OnOffCancel
        CmdMovePrvRec.Enabled = OnOffCancel
        CmdMoveLastRec.Enabled = OnOffCancel
        CmdMoveNextRec.Enabled = OnOffCancel

        '[ONOFF:CMDS:SAVEALL:CMDS:ONLY]---------------

        CmdSaveAll.Enabled = OnOffSaveAll

        'Enables only Edit Orders form
        If vp_AllowSaveAll = False Then CmdSaveAll.Enabled = False

        '[ONOFF:CMDS:EDITAPPLYCANCEL:CMDS:ONLY]-----------

        CmdEdit.Enabled = OnOffEdit
        ' vp_IsApplyOn is kept equal to the Apply button's enabled state.
        CmdApply.Enabled = OnOffApply
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        CmdAddItem.Enabled = OnOffCancel
        CmdDeleteItem.Enabled = OnOffCancel

        ' Add-on is allowed only when cancel is on, the order is not already an add-on, its type
        ' holds W, and no new-order add-on is in progress. Each test can only turn it off.
        CmdAddOn.Enabled = OnOffCancel
        If vp_AddOn = True Then CmdAddOn.Enabled = False
        If CmdAddOn.Enabled = True Then
            If f_IsThisCharPresent("W", C_typeorderTextBox.Text) = False Then
                CmdAddOn.Enabled = False
            End If
        End If

        If CmdAddOn.Enabled = True AndAlso vp_AddingNewOrderAddOn = True Then
            CmdAddOn.Enabled = False
        End If

        ' A position of 0 means the details grid has no current row, so delete is disabled. The
        ' web-orders link is offered only in that state, with cancel on, web orders present, and a
        ' match on one client licence or user name.
        If CDbl(BindingNavigatorPositionItem.Text) = 0 Then
            CmdDeleteItem.Enabled = False

            If v_ClientLicenseID = "001248" Or Mid(v_UserSelName, 5, 16) = "ElmeTra Software" Then
                If OnOffCancel = True Then
                    If m_WebOrdersExist = True Then
                        m_LinkWebOrders.Enabled = True
                    End If
                End If
            End If
        End If

        ' Both change flags follow OnOffCancel, so turning the edit commands off also stops
        ' AnyTextChanged_Mast from flagging changes.
        vp_InputHasChg = OnOffCancel
        vp_InputHasChgCell = OnOffCancel

        If OnOff = True Then
            ' "NOGOOD" marks that no order was chosen. It is replaced by the open-order list's
            ' pick, read through f_ReturnValuesC. A pending new order number is checked after that
            ' and takes precedence.
            Dim v_Invno As String = "NOGOOD"
            If vp_CallOpenOrdList = True Then
                Using OpenForm As New OpenOrdList
                    OpenForm.ReceiveVars(vp_DoWhat)
                    OpenForm.TopLevel = True
                    OpenForm.ShowDialog()
                End Using
                v_Invno = f_ReturnValuesC(10, 1)
            End If

            If vp_AddingNewOrder = True And f_IsStringEmpty(vp_NewOrderNumber) = False Then v_Invno = vp_NewOrderNumber

            ' Cleared on every pass, so a new order number is used only once.
            vp_AddingNewOrder = False

            ' With no order, both tables are emptied and the get-next panel is shown with a blank
            ' number and search disabled. Otherwise the number goes into the panel, where
            ' SetEditUp reads it, m_DataTablesUpd is set, and TrdLoadTables is called.
            If Trim(v_Invno) = "NOGOOD" Then
                FormHeader.Text = "Create/Edit Orders"

                OrdersDataSet.Master.Clear()
                OrdersDataSet.Details.Clear()

                m_GetNextPanel.Enabled = True
                m_GetNextPanel.Visible = True
                m_GetNextPanelOrdNo.Text = ""
                m_GetNextSearch.Enabled = False

                If v_ClientLicenseID = "001248" Then
                    m_GetNextAddNew.Focus()
                Else
                    m_GetNextPanelOrdNo.Focus()
                End If

            Else
                m_GetNextPanelOrdNo.Text = Trim(v_Invno)
                m_DataTablesUpd = "123456789012TL"
                TrdLoadTables()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables the order header inputs together, then applies per-mode rules when
    ''' enabling. The print, payment, load-out and copies controls are left disabled here whatever
    ''' OnOff is, so the defaults SetEditUp sets are not opened for change by this path.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)

        CmdViewShipto.Enabled = OnOff

        C_termsComboBox.Enabled = OnOff

        C_shipviaComboBox.Enabled = OnOff
        C_routeTextBox.Enabled = OnOff
        C_ponumTextBox.Enabled = OnOff
        C_dterequireDateTimePicker.Enabled = OnOff
        C_terrcodeTextBox.Enabled = OnOff

        C_taxcodeTextBox.Enabled = OnOff
        C_deptcodeTextBox.Enabled = OnOff
        C_mapcodeTextBox.Enabled = OnOff

        C_convquoteCheckBox.Enabled = OnOff
        C_taxitemCheckBox.Enabled = OnOff

        m_PostPaymentCheckBox.Enabled = False
        m_PrintCheckBox.Enabled = False
        m_LoadOutCheckBox.Enabled = False
        m_PrtCopies.Enabled = False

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

        'vp_ValidateEntry = False starts edit cycle at top of page
        vp_ValidateEntry = False

        ' Convert-quote can only be used on quote orders.
        If C_typeorderTextBox.Text <> "Q" Then
            C_convquoteCheckBox.Enabled = False
        End If

        m_SelCC_Link.Enabled = False
        If OnOff = True Then SetUp_SelCC_Link()

        m_DefaultRoutesCmd.Enabled = OnOff
        ' The default-routes button also needs a non-blank route list.
        If OnOff = True And Trim(m_DefaultRoutes.Text) = "" Then m_DefaultRoutesCmd.Enabled = False

        If OnOff = True Then
            Dim v_TermLock As Boolean = False
            ' When option 41 is "N", the terms box is locked if its value matches an entry of
            ' vp_LockTermsAry, scanned up to the first empty slot out of 75. Terms "NET30" listed
            ' in slot 3 disables the combo. A blank slot 2 ends the scan before slot 3 is reached.
            If GetChar(v_UsersOptions, 41) = "N" Then
                Dim i As Integer
                For i = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(i)) Then
                        Exit For
                    Else
                        If Trim(vp_LockTermsAry(i)) = Trim(C_termsComboBox.Text) Then
                            v_TermLock = True
                            Exit For
                        End If
                    End If
                Next
            End If

            If v_TermLock = True Then C_termsComboBox.Enabled = False
        End If

        If OnOff = True Then
            If vp_DoWhat = "P" Then
                If GetChar(v_UsersOptions, 32) = "N" Then
                    m_PostPaymentCheckBox.Enabled = False
                End If

                If C_typeorderTextBox.Text = "R" Then
                    m_PostPaymentCheckBox.Enabled = False
                End If

                If C_inhouseCheckBox.CheckState = CheckState.Checked Or v_cWareHouseOpt(11) = False Then
                    m_PostPaymentCheckBox.Enabled = False
                End If

                ' Post mode opens the ship date and closes the confirm date; confirm mode below
                ' does the reverse. Focus goes to the date the mode works on.
                C_dteconfirmDateTimePicker.Enabled = False
                C_dteshipDateTimePicker.Enabled = True

                C_dteshipDateTimePicker.Focus()

            End If

            If vp_DoWhat = "C" Then
                'Prevents Auto Close on 2nd Screen
                m_PostPaymentCheckBox.Enabled = False
                C_dteshipDateTimePicker.Enabled = False
                C_dteconfirmDateTimePicker.Enabled = True

                C_dteconfirmDateTimePicker.Focus()
            End If

            If vp_DoWhat = "E" Then
                'Prevents Error on Redo SO command
                C_dterequireDateTimePicker.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Toggles the detail grid, navigation and edit commands around the item and shipping panels.
    ''' With True, the panels are hidden and the commands re-enabled, ending with InputsOnOff(True).
    ''' With False, InputsOnOff(False) runs first and the panels are left as they are. Unlike
    ''' CmdsOnOff, it does not touch vp_InputHasChg or vp_IsApplyOn.
    ''' </summary>
    Private Sub CmdsForPanel(ByRef cOnOff As Boolean)

        If cOnOff = True Then
            '------------------------------------------------------------
            m_GetNewItemPanel.Enabled = False
            m_GetNewItemPanel.Visible = False

            '------------------------------------------------------------
            m_ShippingPanel.Enabled = False
            m_ShippingPanel.Visible = False

            m_ShipToPanel.Enabled = False
            m_ShipToPanel.Visible = False
        End If

        If cOnOff = False Then
            'ALWAYS be Calling [InputsOnOff]
            InputsOnOff(cOnOff)
        End If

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

        CmdAddOn.Enabled = cOnOff

        If cOnOff = True Then

            If vp_AddOn = True Then CmdAddOn.Enabled = False
            If CmdAddOn.Enabled = True Then
                ' Here add-on accepts type W or B, while CmdsOnOff accepts only W.
                If f_IsThisCharPresent("WB", C_typeorderTextBox.Text) = False Then
                    CmdAddOn.Enabled = False
                End If
            End If

            If CmdAddOn.Enabled = True AndAlso vp_AddingNewOrderAddOn = True Then
                CmdAddOn.Enabled = False
            End If

            InputsOnOff(cOnOff)

        End If

    End Sub

    ''' <summary>
    ''' Marks the header as changed through p_SetApplyMast, but only while vp_InputHasChg is on.
    ''' Check boxes are hooked on Click and the required date on Validated, so values that SetEditUp
    ''' assigns in code do not count as edits.
    ''' </summary>
    Private Sub AnyTextChanged_Mast(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_mapcodeTextBox.TextChanged, C_comt3TextBox.TextChanged, C_comt2TextBox.TextChanged, C_comt1TextBox.TextChanged, C_ponumTextBox.TextChanged, C_shipviaComboBox.SelectedIndexChanged, C_termsComboBox.TextChanged, C_dterequireDateTimePicker.Validated, m_PostPaymentCheckBox.Click, m_PrintCheckBox.Click, C_taxitemCheckBox.Click, C_convquoteCheckBox.Click
        If vp_InputHasChg Then p_SetApplyMast()
    End Sub

End Class
