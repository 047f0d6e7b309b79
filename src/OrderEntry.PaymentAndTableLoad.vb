Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    '**************************************************
    'Code for the new Threading Appearance
    '**************************************************

    Private Sub CashC_typeComboBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashC_typeComboBox.Leave
        If vp_InputHasChg2 = True Then
            ' Only the first three characters of the combo text are compared, so the choice is
            ' judged by its code prefix whatever text follows.
            If Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "005" Or _
               Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "006" Or _
               Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "007" Or _
               Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "008" Then
                v_Msg = "Payment Type is not allowed for this type of transaction..."
                v_MsgIcon = 1
                p_GetOkOnly()
                ' Resetting to the first entry leaves vp_InputHasChg2 True, so the next Leave of
                ' the combo runs this check again.
                CashC_typeComboBox.SelectedIndex = 0
                CashC_typeComboBox.Focus()
            Else
                ' These types clear any card details typed earlier, so no card data is saved with
                ' them.
                If Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "001" Or _
                   Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "002" Or _
                   Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "009" Then
                    CashC_cardnameTextBox.Text = ""
                    CashC_cardexpdteTextBox.Text = ""
                    CashC_cardnumberTextBox.Text = ""
                    CashC_cardvcodeTextBox.Text = ""
                End If
                If Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "003" Or _
                   Microsoft.VisualBasic.Mid(CashC_typeComboBox.Text, 1, 3) = "004" Then
                    ' Only these two types unlock the card search; the discount rule also requires
                    ' a card name for them before Apply is enabled.
                    CmdSchCrdCard.Enabled = True
                End If
                ' Disable Payment Type ComboBox
                CashC_typeComboBox.Enabled = False
                ' Enable/Disable New Batch
                If (Microsoft.VisualBasic.GetChar(v_UsersOptions, 40)) = "Y" Then
                    CmdNewBatch.Enabled = True
                End If
                ' Update the Distributions Screen Fields as given by the Payment Screen
                C_DistdtepaidTextBox.Text = Me.CashC_dtepaidDateTimePicker.Value
                C_DistrefnoTextBox.Text = Me.CashC_refnoTextBox.Text
                '
                ' This is the intelligent part, that acts on the operations we 
                ' should perform depending on what data elements already exist
                '
                Dim vl_PayAmount As Decimal = 0.00
                Dim vl_PayIBal As Decimal = 0.00
                Dim vl_PayDak As Decimal = 0.00
                ' A failed parse leaves the zero set above, so unreadable text counts as 0.00.
                Decimal.TryParse(CashC_amtpaidTextBox.Text, vl_PayAmount)
                Decimal.TryParse(m_Payibal.Text, vl_PayIBal)
                C_DistamtpaidTextBox.Text = vl_PayAmount.ToString("N2")
                ' Proposes a first split: example, payment 150 against balance 100 applies 100
                ' with no discount; payment 80 against balance 100 applies 80 and proposes 20 as
                ' discount.
                If vl_PayAmount > vl_PayIBal Then ' Payment exceeds Invoice Balance
                    C_DistamtpaidTextBox.Text = vl_PayIBal.ToString("N2")
                    C_DistdiscamtTextBox.Text = "0.00"
                    m_PayInvBalance.Text = "0.00"
                Else
                    vl_PayDak = vl_PayIBal - vl_PayAmount
                    C_DistdiscamtTextBox.Text = vl_PayDak.ToString("N2")
                    m_PayInvBalance.Text = "0.00"
                End If
                ' Enable the amount & discount text boxes
                C_DistamtpaidTextBox.Enabled = True
                C_DistdiscamtTextBox.Enabled = True
                CashC_noteTextBox.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Posts the entry: it gets a CashID from the counter dialog, stamps it on the payment and
    ''' distribution rows, reduces the invoice and total balances, optionally adds a second
    ''' distribution for the leftover, writes history and then locks the tab. Apply is only enabled
    ''' once the discount rule has passed.
    ''' </summary>
    Private Sub CashCmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashCmdApply.Click
        Dim vl_PayAmount, vl_PayOBa, vl_Apply, vl_PayIBa, vl_PayDA, vl_DiscBal As Decimal
        '
        ' Get the next Book Counter for the CashID
        '
        Dim vl_Step As String
        ' ShowDialog blocks until the dialog closes, so the counter is already in
        ' f_ReturnValuesC(9, 1) when it is read below.
        Using vl_FormTemp1 As New MiscUpdates
            vl_Step = "CashID"
            vl_FormTemp1.ReceiveVars(vl_Step)
            vl_FormTemp1.TopLevel = True
            vl_FormTemp1.ShowDialog()
        End Using
        ' A result starting with NOGOOD means no CashID was issued; the pending payment and
        ' distribution rows are then dropped, so nothing is posted without an ID.
        If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then	' Counter was not found
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            PaymentBindingSource.RemoveCurrent()
            DistributionBindingSource.RemoveCurrent()
            vp_InputHasChg2 = False
            CmdsOnOff(True, True, False, False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 0) = True	' Active-On BATCH=2(Header) Tab
            TabControl1.SelectedTab = Header
            If vp_ReSetFilter Then
                SetFilter(True)
            End If
            Exit Sub
        End If
        '
        ' Insert the CashID as a Reference in both Payment and Distribution records
        '
        vp_InputHasChg2 = False
        vp_PaymentPosted = True
        Me.CashC_cashidTextBox.Text = f_ReturnValuesC(9, 1)		' CashID
        vl_PayAmount = 0.0
        vl_PayOBa = 0.0
        vl_Apply = 0.0
        vl_PayDA = 0.0
        vl_DiscBal = 0.0
        Decimal.TryParse(Me.CashC_amtpaidTextBox.Text, vl_PayAmount)
        Decimal.TryParse(Me.C_DistamtpaidTextBox.Text, vl_Apply)
        ' Open balance is the part of the payment not applied to the invoice: example, paid 150,
        ' applied 100 gives 50.00 open.
        vl_PayOBa = vl_PayAmount - vl_Apply
        Me.CashC_openbalTextBox.Text = vl_PayOBa.ToString("N2")
        ' The payment row must be committed before the distribution row takes its CashID, because
        ' the same ID keys both.
        Me.PaymentBindingSource.EndEdit()					' POST to DataSet
        Me.C_DistcashidTextBox.Text = Me.CashC_cashidTextBox.Text
        ' The first distribution key is the trimmed CashID plus "0001"; the over/under line below
        ' uses "0002".
        Me.C_DistkeyidTextBox.Text = Trim(Me.CashC_cashidTextBox.Text) + "0001"
        Me.DistributionBindingSource.EndEdit()				' POST to DataSet
        '
        ' Perform the Processing of the APPLY AMOUNT field
        '
        vl_PayAmount = 0.0
        Decimal.TryParse(Me.C_DistdiscamtTextBox.Text, vl_PayDA)
        Decimal.TryParse(Me.C_DistamtpaidTextBox.Text, vl_Apply)
        Decimal.TryParse(Me.C_ibalTextBox.Text, vl_PayIBa)
        Decimal.TryParse(Me.C_discbalTextBox.Text, vl_DiscBal)
        Decimal.TryParse(Me.CashC_amtpaidTextBox.Text, vl_PayAmount)

        ' The invoice balance drops by apply plus discount: example, balance 120, apply 100,
        ' discount 20 gives 0.00, which closes the invoice below.
        vl_PayIBa = vl_PayIBa - (vl_Apply + vl_PayDA)
        ' The discount balance drops by the applied amount only and is floored at zero.
        vl_DiscBal = vl_DiscBal - vl_Apply
        If vl_DiscBal < 0.00 Then
            vl_DiscBal = 0.0
        End If
        Me.C_ibalTextBox.Text = vl_PayIBa.ToString("N2")
        Me.C_discbalTextBox.Text = vl_DiscBal.ToString("N2")
        ' An exact zero sets status "C" and uses the payment date as the closing date; any balance
        ' left over leaves the status untouched.
        If vl_PayIBa = 0.0 Then
            Me.C_statcodeTextBox.Text = "C"
            Me.C_dteclosedTextBox.Text = Me.CashC_dtepaidDateTimePicker.Value
        End If
        '
        ' Perform the Processing of the TOTAL BALANCE PLUS COL FIELD
        '
        Decimal.TryParse(Me.C_totbalpluscolTextBox.Text, vl_PayIBa)
        ' Unlike the invoice balance, this uses the full payment amount plus discount: example,
        ' 300 less (150 + 0) gives 150.00; a negative result is floored at zero.
        vl_PayIBa = vl_PayIBa - (vl_PayAmount + vl_PayDA)
        If vl_PayIBa < 0.00 Then
            vl_PayIBa = 0.0
        End If
        Me.C_totbalpluscolTextBox.Text = vl_PayIBa.ToString("N2")
        Me.MasterBindingSource.EndEdit()					' POST to DataSet
        '
        ' Perform the Processing Checkbox WRITEOFF set on or off
        '
        vp_6252Amt = 0.0
        ' Runs only when the box was checked and confirmed and open money remains; the leftover
        ' then becomes a second distribution line instead of staying as open balance on the
        ' payment.
        If Me.m_Pay6250CheckBox.CheckState = CheckState.Checked And _
           f_IsGreaterThanZeroDec(Me.CashC_openbalTextBox.Text) Then
            Me.DistributionBindingSource.AddNew()						' ADD distribution record
            Me.C_DistcashidTextBox.Text = Me.CashC_cashidTextBox.Text
            Me.C_DistkeyidTextBox.Text = Trim(Me.CashC_cashidTextBox.Text) + "0002"
            Me.C_DistcustnoTextBox.Text = Me.C_custnoTextBox.Text
            Me.C_DistdtepaidTextBox.Text = Me.CashC_dtepaidDateTimePicker.Value
            Me.C_DistrefnoTextBox.Text = Me.CashC_refnoTextBox.Text
            Me.C_DistamtpaidTextBox.Text = Me.CashC_openbalTextBox.Text
            ' Records the leftover in vp_6252Amt before the open balance is zeroed on the next
            ' lines.
            Decimal.TryParse(Me.CashC_openbalTextBox.Text, vp_6252Amt)
            Me.C_DistdiscamtTextBox.Text = "0.00"
            Me.m_PayInvNo.Text = "001-4250"
            Me.CashC_openbalTextBox.Text = "0.00"
            Me.DistributionBindingSource.EndEdit()								' POST to DataSet
            ' Commits the payment row again so its open balance is stored as zero.
            Me.PaymentBindingSource.EndEdit()				' POST to DataSet
        End If
        '
        ' Add this transaction to the ORDERS History file
        '
        Dim vl_InvHistUpd As String = "Payment"
        ' History is written after all balances are posted to the DataSets, so it sees the updated
        ' values.
        PostInvHistory(vl_InvHistUpd)
        '
        ' Unlock the rest of the buttons and lock the input fields
        '
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        SetActiveTabsOff()
        vp_TabsOnOff(2, 0) = True	' Active-On BATCH=2(Header) Tab
        TabControl1.SelectedTab = Header
        If vp_ReSetFilter Then
            SetFilter(True)
        End If
    End Sub
    ''' <summary>
    ''' Runs the field rules in order: reference, then amount, then apply, then discount. Each
    ''' failure shows a message, returns focus to the field and exits, so the user cannot move on.
    ''' The discount field uses Validated rather than Leave.
    ''' </summary>
    Private Sub CashAnyText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                             CashC_refnoTextBox.Leave, _
                             CashC_amtpaidTextBox.Leave, _
                             C_DistamtpaidTextBox.Leave, _
                             C_DistdiscamtTextBox.Validated
        If vp_InputHasChg2 = True Then
            ' Every handled control is a TextBox, so the cast holds; the name picks which rule
            ' runs.
            Dim vl_TxtBxName As String = DirectCast(sender, TextBox).Name
            If vl_TxtBxName.StartsWith("CashC_refnoTextBox") Then	' REFERENCE rule
                If f_IsStringEmpty(Me.CashC_refnoTextBox.Text) Then
                    v_Msg = "You should enter something as a Reference to this payment transaction..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.CashC_refnoTextBox.Focus()
                    Exit Sub
                End If
            ElseIf vl_TxtBxName.StartsWith("CashC_amtpaidTextBox") Then		' Customer AMOUNT rules
                If f_IsGreaterThanZeroDec(Me.CashC_amtpaidTextBox.Text) = False Then
                    v_Msg = "Payment Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.CashC_amtpaidTextBox.Focus()
                    Exit Sub
                Else		' CASH amount validated
                    ' At first the whole payment is open; the apply rule later reduces this.
                    Me.CashC_openbalTextBox.Text = Me.CashC_amtpaidTextBox.Text
                    ' Reference and amount are locked once accepted, so later figures are always
                    ' based on this amount.
                    Me.CashC_refnoTextBox.Enabled = False
                    Me.CashC_amtpaidTextBox.Enabled = False
                    Me.CashC_typeComboBox.Enabled = True
                    Me.CashC_noteTextBox.Enabled = True
                    Me.CashC_typeComboBox.Focus()
                End If
            ElseIf vl_TxtBxName.StartsWith("C_DistamtpaidTextBox") Then		' DISTRIBUTION AMOUNT rules
                ' Erase the 4250 Over/Under Payment checkbox
                Me.m_Pay6250CheckBox.CheckState = CheckState.Unchecked
                Me.m_Pay6250CheckBox.Enabled = False
                If f_IsGreaterThanZeroDec(Me.C_DistamtpaidTextBox.Text) = False Then
                    v_Msg = "Apply Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.C_DistamtpaidTextBox.Focus()
                    Exit Sub
                End If
                Dim vl_PayAmount, vl_PayIBal, vl_Apply, vl_PayDak, vl_PayNak As Decimal
                vl_PayAmount = 0.0
                vl_PayIBal = 0.0
                vl_Apply = 0.0
                vl_PayDak = 0.0
                vl_PayNak = 0.0
                Decimal.TryParse(Me.CashC_amtpaidTextBox.Text, vl_PayAmount)
                Decimal.TryParse(Me.m_Payibal.Text, vl_PayIBal)
                Decimal.TryParse(Me.C_DistamtpaidTextBox.Text, vl_Apply)
                ' The invoice balance is checked before the payment amount; example, balance 80,
                ' payment 50, apply 60 fails on the second check.
                If vl_Apply > vl_PayIBal Then
                    v_Msg = "Apply Amount cannot be greater then Invoice Balance..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.C_DistamtpaidTextBox.Focus()
                    Exit Sub
                ElseIf vl_Apply > vl_PayAmount Then
                    v_Msg = "Apply Amount cannot be greater then the Payment Amount..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.C_DistamtpaidTextBox.Focus()
                    Exit Sub
                Else
                    ' Example: payment 50, balance 80, apply 50 gives open 0.00 and a proposed
                    ' discount of 30.00.
                    vl_PayNak = vl_PayAmount - vl_Apply
                    vl_PayDak = vl_PayIBal - vl_Apply
                    Me.C_DistdiscamtTextBox.Text = vl_PayDak.ToString("N2")
                    Me.CashC_openbalTextBox.Text = vl_PayNak.ToString("N2")
                    Me.m_PayInvBalance.Text = "0.00"
                    ' Apply is enabled again only by the discount rule, so a changed apply amount
                    ' forces the discount to be confirmed.
                    If Me.CashCmdApply.Enabled = True Then
                        Me.CashCmdApply.Enabled = False
                    End If
                End If
            ElseIf vl_TxtBxName.StartsWith("C_DistdiscamtTextBox") Then		' DISCOUNT AMOUNT rules
                ' Zero is accepted; only negatives are refused.
                If f_IsLessThanZeroDec(Me.C_DistdiscamtTextBox.Text) Then
                    v_Msg = "Discount Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.C_DistdiscamtTextBox.Focus()
                    Exit Sub
                End If
                Dim vl_PayAmount, vl_PayIBal, vl_Apply, vl_PayDak, vl_PayNak As Decimal
                vl_PayAmount = 0.0
                vl_PayIBal = 0.0
                vl_Apply = 0.0
                vl_PayDak = 0.0
                vl_PayNak = 0.0
                Decimal.TryParse(Me.CashC_amtpaidTextBox.Text, vl_PayAmount)
                Decimal.TryParse(Me.m_Payibal.Text, vl_PayIBal)
                Decimal.TryParse(Me.C_DistamtpaidTextBox.Text, vl_Apply)
                Decimal.TryParse(Me.C_DistdiscamtTextBox.Text, vl_PayDak)
                ' The second check catches combined overruns: example, balance 100, apply 80,
                ' discount 30 passes the first check but fails here.
                If vl_PayDak > vl_PayIBal Then
                    v_Msg = "Discount Amount cannot be greater then Invoice Balance..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.C_DistdiscamtTextBox.Focus()
                    Exit Sub
                ElseIf vl_PayDak + vl_Apply > vl_PayIBal Then
                    v_Msg = "Discount and Apply Amounts cannot be greater then the Invoice Balance..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Me.C_DistdiscamtTextBox.Focus()
                    Exit Sub
                Else
                    ' A zero discount skips the confirmation; answering No keeps focus here and
                    ' Apply stays disabled.
                    If vl_PayDak > 0.0 Then		' Second Verification for Discount 
                        v_Msg = "Are you sure, Apply $" + Trim(Me.C_DistdiscamtTextBox.Text) + " Discount to this Invoice?"
                        v_MsgIcon = 2
                        p_GetYesNo()
                        If v_ans = "No" Then
                            Me.C_DistdiscamtTextBox.Focus()
                            Exit Sub
                        End If
                    End If
                    ' Example: balance 100, apply 80, discount 20 leaves 0.00 on the invoice.
                    vl_PayNak = vl_PayIBal - (vl_Apply + vl_PayDak)
                    Me.m_PayInvBalance.Text = vl_PayNak.ToString("N2")
                    ' vl_KeyDown decides whether Apply can be reached; a negative payment or a
                    ' missing card name for the two card-search types blocks it.
                    Dim vl_KeyDown As Boolean = True
                    If f_IsLessThanZeroDec(Me.CashC_amtpaidTextBox.Text) Then
                        vl_KeyDown = False
                    End If
                    If Microsoft.VisualBasic.Mid(Me.CashC_typeComboBox.Text, 1, 3) = "003" Or _
                       Microsoft.VisualBasic.Mid(Me.CashC_typeComboBox.Text, 1, 3) = "004" Then
                        If f_IsStringEmpty(Me.CashC_cardnameTextBox.Text) Then
                            vl_KeyDown = False
                        End If
                    End If
                    If vl_KeyDown Then
                        ' Example: payment 150, balance 100, apply 100, discount 0 leaves 50 open
                        ' and 0 on the invoice, so the over/under box is offered.
                        If f_IsGreaterThanZeroDec(Me.CashC_openbalTextBox.Text) And vl_PayNak = 0 Then
                            Me.m_Pay6250CheckBox.Enabled = True
                        End If
                        Me.CashCmdApply.Enabled = True
                        Me.CashCmdApply.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Entering the date restarts the entry: every later input and button is disabled and the Leave
    ''' rules are turned off until the date is left again. Only Cancel stays available.
    ''' </summary>
    Private Sub CashC_dtepaidDateTimePicker_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_dtepaidDateTimePicker.Enter
        If vp_IsTabLoading = False Then
            vp_InputHasChg2 = False
            Me.CashC_refnoTextBox.Enabled = False
            Me.CashC_amtpaidTextBox.Enabled = False
            Me.CashC_typeComboBox.Enabled = False
            Me.CashC_noteTextBox.Enabled = False
            Me.CmdSchCrdCard.Enabled = False
            Me.CashCmdApply.Enabled = False
            Me.CmdNewBatch.Enabled = False
            Me.C_DistamtpaidTextBox.Enabled = False
            Me.C_DistdiscamtTextBox.Enabled = False
            Me.m_Pay6250CheckBox.CheckState = CheckState.Unchecked
            Me.m_Pay6250CheckBox.Enabled = False
            Me.CashCmdCancel.Enabled = True
        End If
    End Sub
    Private Sub CashC_dtepaidDateTimePicker_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_dtepaidDateTimePicker.Leave
        If vp_IsTabLoading = False Then
            ' don't allow a date out of PERIOD
            If Me.CashC_dtepaidDateTimePicker.Value > vp_NextPeriodDate Then
                vp_IsApplyOn = False
                v_Msg = "You CANNOT Post Payments Into Next Period... Set The Payment Date Into Current Period..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.CashC_dtepaidDateTimePicker.Focus()
            Else
                ' The soft check asks about dates later than now or more than 10 days old;
                ' answering No keeps the date.
                If Me.CashC_dtepaidDateTimePicker.Value > Date.Now.AddDays(0.0) Or _
                   Me.CashC_dtepaidDateTimePicker.Value < Date.Now.AddDays(-10.0) Then
                    v_Msg = "The Payment Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
                    v_MsgIcon = 3
                    p_GetYesNo()
                    If v_ans = "Yes" Then
                        Me.CashC_dtepaidDateTimePicker.Focus()
                        Exit Sub
                    End If
                End If
                Me.CashC_refnoTextBox.Enabled = True
                Me.CashC_amtpaidTextBox.Enabled = True
                Me.CashC_refnoTextBox.Focus()
                ' Turning this on makes the field rules run from here on.
                vp_InputHasChg2 = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Drops the new payment and distribution rows and returns to Header; balances are untouched
    ''' because nothing was posted yet.
    ''' </summary>
    Private Sub CashCmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashCmdCancel.Click
        Me.PaymentBindingSource.RemoveCurrent()
        Me.DistributionBindingSource.RemoveCurrent()
        vp_InputHasChg2 = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        TabControl1.SelectedTab = Header
    End Sub
    ''' <summary>
    ''' Only reachable when the user option enables it once a payment type is chosen; the new batch
    ''' number goes into the batch field of the current payment.
    ''' </summary>
    Private Sub CmdNewBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdNewBatch.Click
        v_Msg = "This will Increment the Payment Batch Counter, it cannot be recovered... Are you sure? Increment Batch Counter"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Any answer other than "No" goes ahead with the increment.
        If v_ans <> "No" Then
            ' Sets the value in slot 15 that GLUpdates receives before it issues the batch number.
            p_PassValuesC(15, "Single")
            Dim vl_Step As String
            Using vl_FormTemp1 As New GLUpdates
                vl_Step = "BatchNew"
                vl_FormTemp1.ReceiveVars(vl_Step)
                vl_FormTemp1.TopLevel = True
                vl_FormTemp1.ShowDialog()
            End Using
            Dim vl_GetBatchCtr As String = f_ReturnValuesC(9, 1)
            ' On failure the screen goes back to Header, but the unsaved payment rows stay in
            ' place.
            If Mid(vl_GetBatchCtr, 1, 6) = "NOGOOD" Then	' Counter was not found
                v_Msg = "Counter not found... Check with administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
                vp_InputHasChg2 = False
                CmdsOnOff(True, True, False, False)
                SetTabsOnOff(True, False, False, False, False, False, False)
                SetActiveTabsOff()
                vp_TabsOnOff(2, 0) = True	' Active-On BATCH=2(Header) Tab
                TabControl1.SelectedTab = Header
                Exit Sub
            End If
            Me.CashC_batchTextBox.Text = vl_GetBatchCtr
        End If
    End Sub
    Private Sub CashAnyText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                                  C_DistamtpaidTextBox.Enter, _
                                  C_DistdiscamtTextBox.Enter, _
                                  CmdSchCrdCard.Enter, _
                                  CashC_noteTextBox.Enter
        ' if something is changes and the tab is forcefully changed without a LEAVE event
        ' we may come back with the APPLY enabled... if so, disable it, to avoid it being
        ' punched by mistake
        If vp_InputHasChg2 = True Then
            ' Apply is enabled again only when the discount rule passes, so entering any of these
            ' controls forces that check to run again.
            If Me.CashCmdApply.Enabled = True Then
                Me.CashCmdApply.Enabled = False
            End If
        End If
    End Sub
    Private Sub m_Pay6250CheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Pay6250CheckBox.Click
        ' Click fires after the box toggles, so Checked here means the user just ticked it;
        ' answering No unticks it, and Apply then skips the over/under line.
        If m_Pay6250CheckBox.CheckState = CheckState.Checked Then
            v_Msg = "You have selected to post the remaining payment balance to the 4250 Over/Under Income Account... Rather than posting an Open Credit (Liability) to this Customers Account... Are you sure? Post to the 4250 Account."
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Me.m_Pay6250CheckBox.CheckState = CheckState.Unchecked
            End If
            Me.CashCmdApply.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Starts a full background load: the command buttons are disabled, the target tables are
    ''' emptied on the UI thread before the worker starts, and m_DataTablesUpd is set to mode L so
    ''' m_CompleteHandle merges the main tables.
    ''' </summary>
    Private Sub TrdLoadTables()
        CmdsOnOff(False, False, False, False)

        Me.CustomerDataSet.Billing.Clear()
        Me.CustomerDataSet.ShipTo.Clear()

        Me.OrdersDataSet.Master.Clear()
        Me.OrdersDataSet.Details.Clear()

        Me.InventoryDataSet.Inventory.Clear()
        Me.InventoryDataSet.BomKit.Clear()
        Me.OrdersDataSet.LostSales.Clear()

        ' Sets slot 12 to "1" for the loader before it starts; TrdLoadSubTables sets the same
        ' value.
        p_PassValuesC(12, "1")
        ' Character 13 is carried over from the previous value, and character 14 becomes "L".
        m_DataTablesUpd = "yyyyyy789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
        p_ProGressBar(True, "Loading Order Entry Data...", 8)
        ' Asks for Billing, ShipTo, Master, Details, Inventory and BomKit; the progress bar is
        ' already showing for the load.
        LoadDataThread1.WhatThread("OrderEntry", "Billing", "ShipTo", "Master", "Details", "Inventory", "BomKit", _
                                   "na", "na", "na", "na", "na", "Load")
    End Sub
    ''' <summary>
    ''' Reloads a subset for the key passed in slot 11: "S" reloads Billing and BomKit, and "C"
    ''' clears the order tables and requests Master and Details; both set character 14 so
    ''' m_CompleteHandle runs TrdMergeSubTables.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        CmdsOnOff(False, False, False, False)
        p_PassValuesC(11, cKeyID)
        p_PassValuesC(12, "1")
        ' cFileID is trimmed, so padded codes still match; any other code starts no load.
        If Trim(cFileID) = "S" Then
            Me.CustomerDataSet.Billing.Clear()
            Me.InventoryDataSet.BomKit.Clear()
            m_DataTablesUpd = "y2345y789012" + Mid(m_DataTablesUpd, 13, 1) + "S"
            p_ProGressBar(True, "Reloading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "Billing", "na", "na", "na", "na", "BomKit", _
                                       "na", "na", "na", "na", "na", "Load")
        End If
        If Trim(cFileID) = "C" Then
            Me.OrdersDataSet.Invoice.Clear()
            Me.OrdersDataSet.Payment.Clear()
            Me.OrdersDataSet.Distribution.Clear()
            Me.OrdersDataSet.DetailKit.Clear()
            Me.CustomerDataSet.History.Clear()
            Me.OrdersDataSet.Master.Clear()
            Me.OrdersDataSet.Details.Clear()
            Me.OrdersDataSet.LostSales.Clear()
            m_DataTablesUpd = "12yy56789012" + Mid(m_DataTablesUpd, 13, 1) + "C"
            p_ProGressBar(True, "Reloading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", _
                                       "na", "na", "na", "na", "na", "Load")
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after a load finishes. It keeps the first three loaded DataSets in
    ''' fields, merges according to character 14 of m_DataTablesUpd, and only then clears the busy
    ''' flag, so a new load cannot start during a merge.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As System.Data.DataSet, _
                                 ByRef t_CloneName2 As System.Data.DataSet, _
                                 ByRef t_CloneName3 As System.Data.DataSet, _
                                 ByRef t_CloneName4 As System.Data.DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3
        ' Loading or re-Loading Main Tables
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            Dim vp_MjnTblOnly As Boolean
            ' Character 13 being "T" limits TrdMergeTables to the main tables; any other value
            ' merges everything it handles.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                vp_MjnTblOnly = True
                TrdMergeTables(vp_MjnTblOnly)
            Else
                vp_MjnTblOnly = False
                TrdMergeTables(vp_MjnTblOnly)
            End If
        End If
        '
        ' Re-Loading or Updating Sub Tables
        '
        If f_IsThisCharPresent("SC", Mid(m_DataTablesUpd, 14, 1)) Then
            TrdMergeSubTables()
        End If
        v_cThreadRunning(1) = False		' Set the threading flag to NOT-BUSY
    End Sub
    ''' <summary>
    ''' A failed table load stops the timer, clears the busy flag and hides the progress bar before
    ''' the modal message, then closes the form, so the screen is never left half loaded.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Me.Timer1.Enabled = False
        v_cThreadRunning(1) = False		' Set the threading flag to NOT-BUSY
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbNewLine + _
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        ' Refresh the ProgressBar with the latest info
        p_ProGressBar(False, t_Title, 0)
    End Sub
    ''' <summary>
    ''' Handles a cancelled load the same way as a failure: timer off, busy flag cleared, progress
    ''' bar hidden, then the form is closed after the message.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Me.Timer1.Enabled = False
        v_cThreadRunning(1) = False		' Set the threading flag to NOT-BUSY
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbNewLine + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The loader raises its events outside the UI thread, so each handler queues its work with
    ''' BeginInvoke and returns at once; the ByRef values are passed on by value, so nothing
    ''' assigned in the m_ handlers flows back to the loader.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, _
                                                    ByRef t_CloneName2 As System.Data.DataSet, _
                                                    ByRef t_CloneName3 As System.Data.DataSet, _
                                                    ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThread1.LoadDataSetComplete
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub
    ''' <summary>
    ''' Progress updates are queued the same way, so the bar is only touched on the UI thread.
    ''' </summary>
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

End Class
