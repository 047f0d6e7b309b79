Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    'Dim vp_AddingNewItem, vp_PostShipment, vp_InputHasChgCell, vp_AddingNewOrder, vp_AddingNewOrderSet,
            'vp_InputHasChg, vp_InputHasChg2, vp_FillDetails As Boolean
    'Variable oldTermsIndex
    ''' <summary>
    ''' Collection amount is recalculated on leaving the box only while vp_InputHasChg is True, so
    ''' leaving it after UnFilterAll has cleared that flag changes nothing.
    ''' </summary>
    Private Sub C_colamtTextBox_Leave(sender As Object, e As System.EventArgs) Handles C_colamtTextBox.Leave
        If vp_InputHasChg = True Then
            CalCollectionAmt()
        End If
    End Sub


    ''' <summary>
    ''' Each new terms choice is checked against the user's locked terms before the cash discount
    ''' and link setup are redone; a rejected choice puts the earlier selection back.
    ''' </summary>
    Private Sub C_termsComboBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles C_termsComboBox.SelectedIndexChanged
        If vp_InputHasChg = True Then
            'Security Code Terms 
            Dim l_ReturnCode As Boolean = False
            ' The lock list applies only when position 41 (1-based, as GetChar counts) of
            ' v_UsersOptions is "N"; any other value lets every term through.
            If GetChar(v_UsersOptions, 41) = "N" Then
                Dim i As Integer
                ' At most 75 entries are scanned, and the first empty entry ends the list, so
                ' locked terms placed after a blank slot are never checked.
                For i = 0 To 74
                    'End Of vp_LockTermsAry In memory 
                    If ValidationUtilities.f_IsStringEmpty(vp_LockTermsAry(i)) Then Exit For
                    ' Both sides are trimmed, so a list entry "NET30 " still matches a combo text
                    ' of "NET30".
                    If Trim(vp_LockTermsAry(i)) = Trim(C_termsComboBox.Text) Then
                        l_ReturnCode = True : Exit For
                    End If
                Next
            End If
            If l_ReturnCode Then
                v_Msg = "Security Restriction – This user account does not have permissions to select this Terms.. Please contact Administrator..."
                v_MsgIcon = 3 : Call p_GetOkOnly()
                ' Setting SelectedIndex raises this same event again; clearing vp_InputHasChg
                ' first makes that nested call do nothing, and it is set True again afterwards.
                vp_InputHasChg = False
                C_termsComboBox.SelectedIndex = vp_oldTermsIndex
                vp_InputHasChg = True
                CalCashDiscount()
                SetUp_SelCC_Link()
                Exit Sub
            End If

            ' For Mono: picking the entry the box last matched raises no TextChanged, so its binding is written and Apply set here.
            C_termsComboBox.DataBindings("Text").WriteValue() : AnyTextChanged_Mast(sender, e)
            CalCashDiscount()
            SetUp_SelCC_Link()
        End If
    End Sub

    Private Sub C_termsComboBox_Enter(sender As Object, e As System.EventArgs) Handles C_termsComboBox.Enter
        ' The index is saved on entering the box so the terms handler can restore it when a locked
        ' term is picked.
        vp_oldTermsIndex = CShort(C_termsComboBox.SelectedIndex)
    End Sub

    ' For Mono: picking the entry the box last matched raises no TextChanged, so its binding is written and Apply set here.
    Private Sub C_shipviaComboBox_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles C_shipviaComboBox.SelectedIndexChanged
        If vp_InputHasChg Then C_shipviaComboBox.DataBindings("Text").WriteValue() : AnyTextChanged_Mast(sender, e)
    End Sub

    ''' <summary>
    ''' All four buttons share this handler, which tells them apart by the prefix of the control
    ''' name; the prefixes differ, so only one branch runs per click.
    ''' </summary>
    Private Sub AnySubCmd_Click(sender As Object, e As System.EventArgs) Handles CmdPrint.Click,
          CmdConfirm.Click, CmdAddOn.Click, CmdPost.Click

        Dim sbt As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)
        Dim btnname As String = sbt.Name

        If btnname.StartsWith("CmdAddOn") Then
            vp_AddOn = True
            ' The add-on letter moves one step: blank becomes A, "C" becomes "D", and "O" becomes
            ' "P"; "P" or any other text is left as it is, yet the message still appears and the
            ' button is still disabled.
            Select Case Trim(C_addonTextBox.Text)
                Case ""
                    C_addonTextBox.Text = "A"
                Case "A"
                    C_addonTextBox.Text = "B"
                Case "B"
                    C_addonTextBox.Text = "C"
                Case "C"
                    C_addonTextBox.Text = "D"
                Case "D"
                    C_addonTextBox.Text = "E"
                Case "E"
                    C_addonTextBox.Text = "F"
                Case "F"
                    C_addonTextBox.Text = "G"
                Case "G"
                    C_addonTextBox.Text = "H"
                Case "H"
                    C_addonTextBox.Text = "I"
                Case "I"
                    C_addonTextBox.Text = "J"
                Case "J"
                    C_addonTextBox.Text = "K"
                Case "K"
                    C_addonTextBox.Text = "L"
                Case "L"
                    C_addonTextBox.Text = "M"
                Case "M"
                    C_addonTextBox.Text = "N"
                Case "N"
                    C_addonTextBox.Text = "O"
                Case "O"
                    C_addonTextBox.Text = "P"
            End Select
            v_Msg = "AddOn " & Trim(C_addonTextBox.Text) & " Continue to add new items..." & Chr(13) & _
                  "This Addon Order will be added to the Print Queue..."
            v_MsgIcon = 4 : Call p_GetOkOnly()
            ' Disabling the button after the step keeps a second click from moving the letter on
            ' again.
            CmdAddOn.Enabled = False
        End If

        If btnname.StartsWith("CmdConfirm") Then
            ' vp_PostShipment False marks this as a confirm rather than a post, which the shipment
            ' tab setup depends on.
            vp_PostShipment = False
            SetTabsOnOff(True, False, False, False, True, False, False)
            SetActiveTabsOff() : vp_TabsOnOff(2, 4) = True
            C_dteconfirmDateTimePicker.Value = Date.Now
            ' When the third character of v_UserDefaults is "Y", the confirm date is the last one
            ' used, vp_LastConfirmDte, instead of now.
            If Mid(v_UserDefaults, 3, 1) = "Y" Then
                C_dteconfirmDateTimePicker.Value = vp_LastConfirmDte
            End If
            Call f_ReturnStrDate(False, C_dteconfirmDateTimePicker.Value)
            vp_FillDetails = True
            ' Confirming always ticks print, and turns off and disables post payment and load-out;
            ' load-out can still end up ticked (though disabled) when character 6 of
            ' v_UserDefaults is "Y".
            m_PrintCheckBox.CheckState = CheckState.Checked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.Enabled = False
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.Enabled = False
            If Mid(v_UserDefaults, 6, 1) = "Y" Then m_LoadOutCheckBox.CheckState = CheckState.Checked
            TabControl1.SelectedTab = Shipment
        End If

        If btnname.StartsWith("CmdPost") Then
            vp_PostShipment = True
            SetTabsOnOff(True, False, False, False, True, False, False)
            SetActiveTabsOff() : vp_TabsOnOff(2, 4) = True
            C_dteshipDateTimePicker.Value = Date.Now
            ' The ship date is now, or vp_LastPostDte when the first character of v_UserDefaults
            ' is "Y".
            If Mid(v_UserDefaults, 1, 1) = "Y" Then
                C_dteshipDateTimePicker.Value = vp_LastPostDte
            End If
            Call f_ReturnStrDate(False, C_dteshipDateTimePicker.Value)
            ' For every order type except "C" the confirm date is taken from the ship date; a "C"
            ' order keeps the confirm date it already has.
            If C_typeorderTextBox.Text <> "C" Then
                C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
            Else
                Call f_ReturnStrDate(False, C_dteconfirmDateTimePicker.Value)
            End If
            vp_FillDetails = True
            ' Print, post payment and load-out default from characters 4, 5 and 6 of
            ' v_UserDefaults; the checks below run later, so they override the post-payment
            ' default.
            m_PrintCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.Enabled = True
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.Enabled = True
            If Mid(v_UserDefaults, 4, 1) = "Y" Then m_PrintCheckBox.CheckState = CheckState.Checked
            If Mid(v_UserDefaults, 5, 1) = "Y" Then m_PostPaymentCheckBox.CheckState = CheckState.Checked
            If Mid(v_UserDefaults, 6, 1) = "Y" Then m_LoadOutCheckBox.CheckState = CheckState.Checked
            ' Post payment is forced off and disabled if position 32 of v_UsersOptions is "N", if
            ' the order type is "R", if the in-house box is ticked, or if v_cWareHouseOpt(11) is
            ' False; any one of these is enough.
            If GetChar(v_UsersOptions, 32) = "N" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = False
            End If
            If C_typeorderTextBox.Text = "R" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = False
            End If
            If C_inhouseCheckBox.CheckState = CheckState.Checked Or v_cWareHouseOpt(11) = False Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = False
            End If
            TabControl1.SelectedTab = Shipment
        End If

        If btnname.StartsWith("CmdPrint") Then
            ' Print queues the order through f_SetUpPrintUpd, and vp_IsManualPrt records that this
            ' order was queued by hand.
            Call f_SetUpPrintUpd("AddCode", True)
            v_Msg = "This order has been added to the Print Queue..." & Chr(13) & _
                "Activated at Save All or Print Queue (Data - Server Database)"
            v_MsgIcon = 4 : Call p_GetOkOnly()
            vp_IsManualPrt = True
        End If

    End Sub

    ''' <summary>
    ''' With OnOff False nothing happens; with True the add and change flags are all cleared and
    ''' every binding source gets a filter.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff Then
            vp_AddingNewItem = False
            vp_AddingNewOrder = False
            vp_AddingNewOrderSet = False
            vp_InputHasChg = False
            vp_InputHasChg2 = False
            vp_InputHasChgCell = False
            ' Each filter is a NOT LIKE test against a fixed pattern with no wildcards, so only a
            ' row whose key equals that pattern is hidden and the lists show all other rows.
            Dim strFilter As String = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"
            InventoryBindingSource.Filter = strFilter

            strFilter = "(c_invno NOT LIKE 'XXZXZXZX')"
            MasterBindingSource.Filter = strFilter
            InvoiceBindingSource.Filter = strFilter

            strFilter = "(c_invno NOT LIKE 'XXZXZXZX')"
            DetailsBindingSource.Filter = strFilter

            strFilter = "(c_custno NOT LIKE 'XXZXZX')"
            BillingBindingSource.Filter = strFilter
            PaymentBindingSource.Filter = strFilter
            DistributionBindingSource.Filter = strFilter
        End If
    End Sub

    ''' <summary>
    ''' Every detail line of the invoice in the text box, except lines with status "D", gets the new
    ''' order type and status; a status of "P" also stamps the ship date from the picker.
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal vp_ConVertTo As String, ByVal vp_StatCode As String)
        Dim dt As DataTable = OrdersDataSet.Details
        Dim SInvno As String = "" : SInvno = Trim(C_invnoTextBox.Text)
        ' Row is Object, so the column names are resolved at run time and a misspelt name fails
        ' only when that line runs.
        For Each Row As Object In dt.Rows
            ' The stored invoice number must equal the trimmed text box value exactly.
            If Row.c_invno = SInvno And Row.c_statcode <> "D" Then
                Row.c_typeorder = vp_ConVertTo
                Row.c_statcode = vp_StatCode
                If vp_StatCode = "P" Then Row.c_dteship = C_dteshipDateTimePicker.Value
                ' Converting to "S" while posting calls f_SetUpBackOrd once for each matching line
                ' whose back-ordered quantity is above zero: of three lines with c_qtyback 0, 2
                ' and 0, only one call is made.
                If vp_ConVertTo = "S" And vp_StatCode = "P" Then
                    If ValidationUtilities.f_IsGreaterThanZeroDec(Row.c_qtyback) Then Call f_SetUpBackOrd("AddCode")
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' All detail lines of the current invoice, lines with status "D" included, take the required
    ''' date from the picker.
    ''' </summary>
    Private Sub SubUpdReqDate()
        Dim dt As DataTable = OrdersDataSet.Details
        Dim SInvno As String = "" : SInvno = Trim(C_invnoTextBox.Text)
        For Each Row As Object In dt.Rows
            If Row.c_invno = SInvno Then Row.c_dterequire = C_dterequireDateTimePicker.Value
        Next
    End Sub

End Class
