Option Explicit On
Imports System.Data.SqlClient
Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Warns the user when any queue nears its end. Each block of slots is scanned from its start
    ''' until the first empty entry, so a gap inside a block hides the entries after it. For the
    ''' true print queue the flag rises when slots 0 to 48 are all filled: at slot 48 the entry is
    ''' not empty and 48 is over 47.
    ''' </summary>
    Private Sub TestTranCount()
        Dim v_TranCount As Boolean
        Dim v_Ctr As Integer

        v_TranCount = False
        For v_Ctr = 0 To 49

            If f_IsStringEmpty(vp_TruePrintQueAry(v_Ctr)) Then
                Exit For
            End If

            If v_Ctr > 47 Then
                v_TranCount = True
                Exit For
            End If
        Next

        ' Blocks 0-49, 50-99, 100-499, 500-599 and 600-699 of vp_DeletedCodes are checked
        ' separately. With the limits below they flag at 42, 37, 367, 87 and 87 filled slots
        ' respectively.
        For v_Ctr = 0 To 49

            If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                Exit For
            End If

            If v_Ctr > 40 Then
                v_TranCount = True
                Exit For
            End If
        Next

        For v_Ctr = 50 To 99

            If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                Exit For
            End If

            If v_Ctr > 85 Then
                v_TranCount = True
                Exit For
            End If
        Next

        For v_Ctr = 100 To 499

            If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                Exit For
            End If

            If v_Ctr > 465 Then
                v_TranCount = True
                Exit For
            End If
        Next

        For v_Ctr = 500 To 599

            If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                Exit For
            End If

            If v_Ctr > 585 Then
                v_TranCount = True
                Exit For
            End If
        Next

        For v_Ctr = 600 To 699

            If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                Exit For
            End If

            If v_Ctr > 685 Then
                v_TranCount = True
                Exit For
            End If
        Next

        ' The journal array is scanned only when no queue has already raised the flag. Its first
        ' column decides emptiness, and the flag rises once rows 0 to 181 are filled.
        If v_TranCount = False Then
            For v_Ctr = 0 To 199

                If f_IsStringEmpty(v_GLjournalAry(v_Ctr, 0)) Then
                    Exit For
                End If

                If v_Ctr > 180 Then
                    v_TranCount = True
                    Exit For
                End If
            Next
        End If


        ' One warning is shown however many blocks are near full. The method only informs the user
        ' and returns nothing to its caller.
        If v_TranCount = True Then
            v_Msg = "System counters indicates - that you have a large amount of Orders that need to be Printed... Click the PrintQue Button and Print what you have and then Clear the Print Queue... Then you may continue posting work..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If
    End Sub

    Private Sub AllCmdMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click

    End Sub

    ''' <summary>
    ''' Validates the order typed in the panel and, only if every check passes, opens it for editing
    ''' with just the confirm date unlocked. Each check after the first tests v_Err = False, so the
    ''' user sees only the first failure. Any failure returns to the order-number panel through
    ''' CmdsOnOff.
    ''' </summary>
    Private Sub SetEditUp()
        Dim v_Err As Boolean

        vp_CallOpenOrdList = False

        v_Err = False
        ' Success is judged by comparing the bound text box with the requested number, not by
        ' Find's result. When no row matches, the form shows some other record and the two texts
        ' differ.
        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", m_GetNextPanelOrdNo.Text)  'Find RecNo or Position
        If C_invnoTextBox.Text <> m_GetNextPanelOrdNo.Text Then
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " NOT found... Do you want to List Open Orders?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "Yes" Then
                vp_CallOpenOrdList = True
            End If
            v_Err = True
        End If

        ' The billing and ship-to lookups use the same text comparison, keyed on the customer and
        ' ship-to numbers of the order just found.
        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
        If C_custnoTextBox.Text <> BillingC_custnoTextBox.Text And v_Err = False Then
            v_Msg = "Billing Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            p_GetOkOnly()
            v_Err = True
        End If

        ShipToBindingSource.Position = ShipToBindingSource.Find("c_shipno", C_shipnoTextBox.Text)
        If C_shipnoTextBox.Text <> ShipToC_shipnoTextBox.Text And v_Err = False Then
            v_Msg = "ShipTo Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            p_GetOkOnly()
            v_Err = True
        End If

        vp_ReConfirmOrder = False
        ' Confirm path: the order's type, status and addon codes are tested with
        ' f_IsThisCharPresent against the listed characters.
        If vp_DoWhat = "C" And v_Err = False Then
            If f_IsThisCharPresent("C", C_typeorderTextBox.Text) = True And v_Err = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " Has Already Been Confirmed... But! To Return this order to a Work Order Use the Edit Process...Do you want to Continue to Re-Confirmed This Order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then
                    v_Err = True
                End If
                ' Set even when the user answers No; in that case v_Err already stops the edit.
                vp_ReConfirmOrder = True
            End If

            ' Skipped for a re-confirm, so an order already typed C passes without W or B.
            If f_IsThisCharPresent("WB", C_typeorderTextBox.Text) = False And v_Err = False And vp_ReConfirmOrder = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Work or Back Order, it cannot be Confirmed... Please retry..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_Err = True
            End If

            If f_IsThisCharPresent("O", C_statcodeTextBox.Text) = False And v_Err = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Open Order, it cannot be Confirmed... Please retry..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_Err = True
            End If

            If f_IsThisCharPresent("ABCDEFGHI", C_addonTextBox.Text) = True And v_Err = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " Has AddOn's Up To (" & Trim(C_addonTextBox.Text) & ") Do you want to Continue to Confirmed This Order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then
                    v_Err = True
                End If
            End If
        End If

        ' Un-post path: returns, work, back and confirmed types, and orders whose status lacks P
        ' are refused before the invoice balance is read.
        If vp_DoWhat = "P" And v_Err = False Then
            If f_IsThisCharPresent("R", C_typeorderTextBox.Text) = True Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a Return... You CANNOT Un-Do Posted Returns..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_Err = True
            End If

            If f_IsThisCharPresent("WBCQ", C_typeorderTextBox.Text) = True And v_Err = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a Work Order, Back Order or a Confirmed Order, You can only Un-Post Shipments... Please retry..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_Err = True
            End If

            If f_IsThisCharPresent("P", C_statcodeTextBox.Text) = False And v_Err = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " has Payment Activity and CANNOT be Un-Posted ,you may have to VOID Payment 1st then retry..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_Err = True
            End If

            If v_Err = False Then
                ' v_Err starts True and is cleared only by an invoice row for this order whose
                ' balance still equals its total sale, so an empty fill also blocks the un-post.
                ' For example, a total of 150.00 with a balance of 100.00 shows a payment was
                ' applied and is refused.
                InvoiceTableAdapter.FillByInvNo(OrdersDataSet.Invoice, C_invnoTextBox.Text)
                With OrdersDataSet.Invoice
                    v_Err = True
                    For Each ordersRow In .Rows
                        If ordersRow.c_invno = C_invnoTextBox.Text Then
                            If ordersRow.c_ibal = ordersRow.c_totsale Then
                                v_Err = False
                            End If
                        End If
                    Next
                End With
                ' The invoice rows are cleared right after the check, so the table holds nothing
                ' once the test is done.
                Me.OrdersDataSet.Invoice.Clear()

                If v_Err = True Then
                    v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " has Payment Activity and CANNOT be Un-Posted ,you may have to VOID Payment 1st then retry..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    v_Err = True
                End If
            End If
        End If

        ' The in-house, warehouse and detail-line checks apply to both the C and P paths.
        If C_inhouseCheckBox.CheckState = CheckState.Checked And v_Err = False Then
            v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a In-House Work Order... You CANNOT Un-Post this Type of Shipment..."
            v_MsgIcon = 3
            p_GetOkOnly()
            v_Err = True
        End If

        ' Character 98 of v_UsersOptions must exist for GetChar. When it is N, the order's
        ' warehouse must equal the first three characters of v_CompNo.
        If GetChar(v_UsersOptions, 98) = "N" Then
            If C_warehouseTextBox.Text <> Mid(v_CompNo, 1, 3) And v_Err = False Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is NOT a Order Created that matches your Warehouse... Please retry..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_Err = True
            End If
        End If


        ' Only detail rows already loaded in OrdersDataSet.Details are scanned. Type text is
        ' trimmed and compared exactly, and the first Custom Kit, Finish-BOM or Custom Frame line
        ' of this order blocks the edit.
        If v_Err = False Then
            With OrdersDataSet.Details
                For Each ordersRow In .Rows
                    If ordersRow.c_invno = C_invnoTextBox.Text Then
                        If Trim(ordersRow.c_type) = "Custom Kit" Or Trim(ordersRow.c_type) = "Finish-BOM" Or Trim(ordersRow.c_type) = "Custom Frame" Then
                            v_Err = True
                            Exit For
                        End If
                    End If
                Next
            End With

            If v_Err = True Then
                v_Msg = "Order Number - " & m_GetNextPanelOrdNo.Text & " is a Custom Kit, BOM or Custom Frame... You CANNOT Un-Post this Type of Shipment..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_Err = True
            End If
        End If

        ' vp_CallOpenOrdList was cleared at the start and set only when the user asks for the open
        ' order list, so otherwise this call reopens the empty order-number panel.
        If v_Err = True Then
            CmdsOnOff(True, False, False, False, False)
            Exit Sub
        End If

        Call SetUpShipToVars(False)  'SetUp Copy of Current Comt1,2,3,jobno,worktkt,procpt and shipno Data Diplayed On Form

        ' Un-posting defaults the confirm date to the current date and time; the confirm path
        ' keeps the stored date.
        If vp_DoWhat = "P" Then
            C_dteconfirmDateTimePicker.Value = Date.Now
        End If

        ' CmdsOnOff must run before InputsOnOff. CmdsOnOff turns Apply off and arms the change
        ' flags, then InputsOnOff unlocks the confirm date and turns Apply back on.
        CmdsOnOff(False, False, False, True, False)
        InputsOnOff(True)  'Enbles controls
    End Sub

    ''' <summary>
    ''' Works on the print queues according to v_SetID. Empty clears slots 50 to 99 of
    ''' vp_DeletedCodes, CheckPrtQue clears them only when none is tagged Yes, AddCode records the
    ''' current order, and EmptyTrueQue clears vp_TruePrintQueAry. Any other value changes nothing,
    ''' and v_Print matters only for AddCode.
    ''' </summary>
    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_Print As Boolean)
        Dim v_Tag As String
        Dim v_Ctr As Integer
        Dim v_AddCode As Boolean

        If v_SetID = "Empty" Then
            For v_Ctr = 50 To 99
                vp_DeletedCodes(v_Ctr) = ""
            Next
        ElseIf v_SetID = "CheckPrtQue" Then
            vp_HasNotPrintedQue = False
            For v_Ctr = 50 To 99

                ' The tag sits at characters 9 to 11 because every entry starts with the order
                ' number, which the matching here assumes to be eight characters long.
                If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) = False AndAlso Mid(vp_DeletedCodes(v_Ctr), 9, 3) = "Yes" Then
                    vp_HasNotPrintedQue = True
                    Exit For
                End If
            Next

            If vp_HasNotPrintedQue = False Then
                For v_Ctr = 50 To 99
                    vp_DeletedCodes(v_Ctr) = ""
                Next
            End If

        ElseIf v_SetID = "AddCode" Then
            ' Both tags are three characters, so the tag always lands at the same position. For
            ' order 12345678 of type W being printed, the entry is 12345678YesW1.
            v_Tag = "-No"
            If v_Print = True Then
                v_Tag = "Yes"
            End If

            v_AddCode = True

            For v_Ctr = 50 To 99
                ' An existing entry is rewritten only when printing, so a later call with v_Print
                ' False never turns a Yes back into -No.
                If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) = False AndAlso Mid(vp_DeletedCodes(v_Ctr), 1, 8) = Trim(C_invnoTextBox.Text) Then
                    If v_Print = True Then
                        vp_DeletedCodes(v_Ctr) = Trim(C_invnoTextBox.Text) & v_Tag & C_typeorderTextBox.Text & "1"
                    End If
                    v_AddCode = False
                    Exit For
                End If
            Next

            ' A new entry takes the first empty slot. When all 50 slots are filled, the order is
            ' not recorded and no message is given.
            If v_AddCode = True Then
                For v_Ctr = 50 To 99
                    If f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                        vp_DeletedCodes(v_Ctr) = Trim(C_invnoTextBox.Text) & v_Tag & C_typeorderTextBox.Text & "1"
                        Exit For
                    End If
                Next
            End If

            ' Orders tagged Yes are also added to, or refreshed in, the true print queue. That
            ' queue uses the same entry format and the same first-empty-slot rule.
            If v_Tag = "Yes" Then
                vp_HasNotPrintedQue = True
                v_AddCode = True
                For v_Ctr = 0 To 49
                    If f_IsStringEmpty(vp_TruePrintQueAry(v_Ctr)) = False AndAlso Mid(vp_TruePrintQueAry(v_Ctr), 1, 8) = Trim(C_invnoTextBox.Text) Then
                        vp_TruePrintQueAry(v_Ctr) = Trim(C_invnoTextBox.Text) & v_Tag & C_typeorderTextBox.Text & "1"
                        v_AddCode = False
                        Exit For
                    End If
                Next

                If v_AddCode = True Then
                    For v_Ctr = 0 To 49
                        If f_IsStringEmpty(vp_TruePrintQueAry(v_Ctr)) Then
                            vp_TruePrintQueAry(v_Ctr) = Trim(C_invnoTextBox.Text) & v_Tag & C_typeorderTextBox.Text & "1"
                            Exit For
                        End If
                    Next
                End If
            End If

        End If

        ' Tested apart from the chain above; its value matches none of those modes, so only this
        ' block runs for it.
        If v_SetID = "EmptyTrueQue" Then
            For v_Ctr = 0 To 49
                vp_TruePrintQueAry(v_Ctr) = ""
            Next
            vp_HasNotPrintedQue = False
        End If

    End Sub

    'Used to Turn On or Off Certain Cmd Buttons on MASTER record.
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean, ByVal OnOffSaveAll As Boolean)
        ' Holds NOGOOD unless the open order list returns an order number. NOGOOD means the panel
        ' is shown for manual entry.
        Dim v_ValReturn As String

        ' The order-number panel is always hidden first and shown again only by the NOGOOD branch
        ' below.
        m_GetNextPanel.Enabled = False
        m_GetNextPanel.Visible = False
        ' The Cancel state drives the grid, navigator and cancel button together. It also arms the
        ' change flags read by AnyTextChanged_Mast.
        DetailsDataGridView.Enabled = OnOffCancel
        BindingNavigatorPositionItem.Enabled = OnOffCancel
        CmdMoveFirstRec.Enabled = OnOffCancel
        CmdMovePrvRec.Enabled = OnOffCancel
        CmdMoveLastRec.Enabled = OnOffCancel
        CmdMoveNextRec.Enabled = OnOffCancel
        CmdSaveAll.Enabled = OnOffSaveAll
        CmdApply.Enabled = OnOffApply
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        vp_InputHasChg = OnOffCancel 'Resets that Imput has been Changed
        vp_InputHasChgCell = OnOffCancel
        ' OnOff True starts the search for the next order, after the other arguments have already
        ' been applied.
        If OnOff = True Then
            v_ValReturn = "NOGOOD"

            If vp_CallOpenOrdList = True Then
                Using newform As New OpenOrdList
                    newform.ReceiveVars(vp_DoWhat)
                    newform.TopLevel = True
                    newform.ShowDialog()
                End Using
                ' The chosen order number is read back through f_ReturnValuesC after the dialog
                ' closes.
                v_ValReturn = f_ReturnValuesC(10, 1)  'Get Return Value of Specified Arg
            End If

            If Trim(v_ValReturn) = "NOGOOD" Then

                m_GetNextPanel.Enabled = True
                m_GetNextPanel.Visible = True
                m_GetNextPanelOrdNo.Text = ""
                ' Search starts disabled, with an empty order number.
                m_GetNextSearch.Enabled = False
                m_GetNextPanelOrdNo.Focus()
                Exit Sub
            End If

            m_GetNextPanelOrdNo.Text = Trim(v_ValReturn)
            ' The table-load request string is set right before TrdLoadTables, which runs with the
            ' order number now placed in the panel text box.
            m_DataTablesUpd = "123456789012TL"
            Call TrdLoadTables()
        End If
    End Sub

    'Used to Turn On or Off the Input controls on MASTER record, only the Confirm Date follows OnOff.
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        ' Keeps the caller's value, because OnOff itself is overwritten with False and then used
        ' to disable the other inputs.
        Dim v_ConfirmOnOff As Boolean

        v_ConfirmOnOff = OnOff
        OnOff = False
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
        C_dteconfirmDateTimePicker.Enabled = v_ConfirmOnOff
        C_dteshipDateTimePicker.Enabled = OnOff
        vp_ValidateEntry = False
        ' The focus move works because the picker was enabled just above. Apply is enabled here
        ' even if CmdsOnOff has just turned it off.
        If v_ConfirmOnOff = True Then
            If vp_DoWhat = "P" Then
                C_dteconfirmDateTimePicker.Focus()
            End If
            CmdApply.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Switches the navigation and edit buttons together with the master inputs.
    ''' </summary>
    Private Sub CmdsForPanel(ByRef cOnOff As Boolean)

        ' When turning off, inputs are disabled before the buttons; when turning on, they are
        ' enabled after them. Either way, InputsOnOff's enabling of Apply and its focus move come
        ' last.
        If cOnOff = False Then
            Call InputsOnOff(cOnOff)
        End If

        DetailsDataGridView.Enabled = cOnOff
        BindingNavigatorPositionItem.Enabled = cOnOff
        CmdMoveFirstRec.Enabled = cOnOff
        CmdMovePrvRec.Enabled = cOnOff
        CmdMoveLastRec.Enabled = cOnOff
        CmdMoveNextRec.Enabled = cOnOff
        CmdApply.Enabled = cOnOff
        CmdCancelEdit.Enabled = cOnOff

        If cOnOff = True Then
            Call InputsOnOff(cOnOff)  'Enbles controls
        End If
    End Sub

    ''' <summary>
    ''' Several master controls share this handler, including date Validated and check box Click
    ''' events. A change reaches p_SetApplyMast only while vp_InputHasChg is True, which CmdsOnOff
    ''' sets when it enables Cancel.
    ''' </summary>
    Private Sub AnyTextChanged_Mast(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_mapcodeTextBox.TextChanged, C_comt3TextBox.TextChanged, C_comt2TextBox.TextChanged, C_comt1TextBox.TextChanged, C_ponumTextBox.TextChanged, C_shipviaComboBox.TextChanged, C_shipviaComboBox.SelectedIndexChanged, C_termsComboBox.TextChanged, C_dteconfirmDateTimePicker.Validated, C_dteshipDateTimePicker.Validated, C_taxitemCheckBox.Click, C_convquoteCheckBox.Click

        If vp_InputHasChg = True Then
            Call p_SetApplyMast()
        End If
    End Sub
End Class
