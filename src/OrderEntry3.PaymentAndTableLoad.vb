Imports CustomReports
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Partial Public Class OrderEntry3
    Inherits Form

    ''' <summary>
    ''' Posts one customer payment against the current invoice as a fixed sequence of guarded field
    ''' edits, with each step unlocking the next. Leaving the date picker opens the reference and
    ''' amount fields. Leaving the amount opens the payment type, and leaving the type proposes an
    ''' applied/discount split. The discount check then enables Apply, which gets a cash ID, commits
    ''' the payment, distribution and invoice rows, can add a second row for leftover money, and
    ''' records history. The handlers share the vp_InputHasChg2 flag and exchange values with
    ''' dialogs through numbered p_PassValuesC/f_ReturnValuesC slots. Background loading starts on
    ''' LoadDataThread1, and its events are marshalled back to the UI thread, where m_DataTablesUpd
    ''' decides which merge runs.
    ''' </summary>
    Private Sub CmdSchCrdCard_Click(sender As Object, e As EventArgs) Handles CmdSchCrdCard.Click
        ' vp_InputHasChg2 is set true only after the payment date is accepted, so the card lookup
        ' does nothing outside an active payment entry.
        If Not vp_InputHasChg2 Then Exit Sub

        ' Slot 30 is cleared before the dialog, so if it is still empty afterwards no card was
        ' chosen and the card fields keep their values.
        p_PassValuesC(30, "")
        Using _LookUpCrdCard As New LookUpCrdCard
            _LookUpCrdCard.ReceiveVars(C_custnoTextBox.Text)
            _LookUpCrdCard.TopLevel = True
            _LookUpCrdCard.ShowDialog()
        End Using

        ' The dialog returns the card in slots 30 to 33, but only slot 30 is tested, so a
        ' non-empty name brings all four fields over together.
        If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) Then
            CashC_cardnameTextBox.Text = f_ReturnValuesC(30, 1)
            CashC_cardnumberTextBox.Text = f_ReturnValuesC(31, 1)
            CashC_cardexpdteTextBox.Text = f_ReturnValuesC(32, 1)
            CashC_cardvcodeTextBox.Text = f_ReturnValuesC(33, 1)
        End If

        ' A new card invalidates the earlier checks, so Apply stays off until the discount field
        ' is validated again.
        If CashCmdApply.Enabled = True Then
            CashCmdApply.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Checks the chosen type by its leading code, clears or unlocks the card details, then
    ''' proposes how the payment splits between the invoice and a discount.
    ''' </summary>
    Private Sub CashC_typeComboBox_Leave(sender As Object, e As EventArgs) Handles CashC_typeComboBox.Leave

        If Not vp_InputHasChg2 Then Exit Sub

        ' Codes are compared on the first three characters of the displayed text only, so every
        ' item's text must begin with its code.
        If Mid(CashC_typeComboBox.Text, 1, 3) = "005" Or Mid(CashC_typeComboBox.Text, 1, 3) = "006" Or
            Mid(CashC_typeComboBox.Text, 1, 3) = "007" Or Mid(CashC_typeComboBox.Text, 1, 3) = "008" Then
            v_Msg = "Payment Type is not allowed for this type of transaction..."
            v_MsgIcon = 1
            p_GetOkOnly()
            ' Resetting to the first item and refocusing keeps the user on the type until an
            ' allowed one is picked.
            CashC_typeComboBox.SelectedIndex = 0
            CashC_typeComboBox.Focus()
            Exit Sub
        End If

        ' These types carry no card, so card details left from an earlier choice are wiped.
        If Mid(CashC_typeComboBox.Text, 1, 3) = "001" Or Mid(CashC_typeComboBox.Text, 1, 3) = "002" Or Mid(CashC_typeComboBox.Text, 1, 3) = "009" Then
            CashC_cardnameTextBox.Text = ""
            CashC_cardexpdteTextBox.Text = ""
            CashC_cardnumberTextBox.Text = ""
            CashC_cardvcodeTextBox.Text = ""
        End If

        If Mid(CashC_typeComboBox.Text, 1, 3) = "003" Or Mid(CashC_typeComboBox.Text, 1, 3) = "004" Then
            CmdSchCrdCard.Enabled = True
        End If

        ' The type is locked once chosen and is re-enabled only when the payment amount field is
        ' left again.
        CashC_typeComboBox.Enabled = False

        ' Character 40 of the user option string decides whether this user may start a new batch.
        If GetChar(v_UsersOptions, 40) = "Y" Then
            CmdNewBatch.Enabled = True
        End If

        ' The date and reference are copied into the distribution row being edited so that it
        ' matches the payment header.
        C_DistdtepaidTextBox.Text = CashC_dtepaidDateTimePicker.Value
        C_DistrefnoTextBox.Text = CashC_refnoTextBox.Text

        Dim _DistAmtPaid As Decimal = 0.0
        Dim _InvBal As Decimal = 0.0
        Dim _DiscAmt As Decimal = 0.0

        ' TryParse leaves zero on non-numeric text, so a blank invoice balance makes any payment
        ' look larger than the invoice.
        Decimal.TryParse(CashC_amtpaidTextBox.Text, _DistAmtPaid)
        Decimal.TryParse(m_Payibal.Text, _InvBal)

        C_DistamtpaidTextBox.Text = _DistAmtPaid.ToString("N2")

        ' With an invoice balance of 100.00, a payment of 120.00 applies 100.00 with no discount,
        ' while 90.00 applies 90.00 and proposes a 10.00 discount; either way the invoice shows as
        ' settled.
        If _DistAmtPaid > _InvBal Then
            C_DistamtpaidTextBox.Text = _InvBal.ToString("N2")
            C_DistdiscamtTextBox.Text = "0.00"
            m_PayInvBalance.Text = "0.00"
        Else
            _DiscAmt = _InvBal - _DistAmtPaid
            C_DistdiscamtTextBox.Text = _DiscAmt.ToString("N2")
            m_PayInvBalance.Text = "0.00"
        End If

        ' Both split fields open for editing, and their own checks must pass before Apply is
        ' enabled.
        C_DistamtpaidTextBox.Enabled = True
        C_DistdiscamtTextBox.Enabled = True

        CashC_noteTextBox.Focus()

    End Sub

    ''' <summary>
    ''' Gets a cash ID from the counter dialog, then commits the payment, distribution and invoice
    ''' edits in that order before optionally adding a leftover row and recording history.
    ''' </summary>
    Private Sub CashCmdApply_Click(sender As Object, e As EventArgs) Handles CashCmdApply.Click

        Using _MiscUpdates As New MiscUpdates
            _MiscUpdates.ReceiveVars("CashID")
            _MiscUpdates.TopLevel = True
            _MiscUpdates.ShowDialog()
        End Using

        ' A result in slot 9 starting with NOGOOD means no ID was issued, so the pending payment
        ' and distribution rows are removed and the screen returns to the header without posting.
        If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()

            PaymentBindingSource.RemoveCurrent()
            DistributionBindingSource.RemoveCurrent()
            vp_InputHasChg2 = False
            CmdsOnOff(True, True, False, False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 0) = True
            TabControl1.SelectedTab = Header
            If vp_ReSetFilter Then
                SetFilter(True)
            End If
            Exit Sub
        End If

        ' Clearing the flag before the field updates below stops the Leave handlers from running
        ' their checks while values change.
        vp_InputHasChg2 = False
        vp_PaymentPosted = True
        CashC_cashidTextBox.Text = f_ReturnValuesC(9, 1)

        Dim _DistAmtPaid As Decimal = 0.0
        Dim _InvBal As Decimal = 0.0
        Dim _Amt06250 As Decimal = 0.0
        Dim _IBalAmt As Decimal = 0.0
        Dim _DiscBalAmt As Decimal = 0.0
        Dim _DiscAmt As Decimal = 0.0
        Dim _PayAmtPaid As Decimal = 0.0

        Decimal.TryParse(CashC_amtpaidTextBox.Text, _DistAmtPaid)
        Decimal.TryParse(C_DistamtpaidTextBox.Text, _Amt06250)

        ' This is the unapplied remainder: a payment of 120.00 with 100.00 applied leaves 20.00 as
        ' the payment's open balance.
        _InvBal = _DistAmtPaid - _Amt06250
        CashC_openbalTextBox.Text = _InvBal.ToString("N2")

        '**************** Update the Payment File  *******************

        PaymentBindingSource.EndEdit()

        '*************** Update the Distribution Files  *****************

        C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
        ' The first distribution line is keyed as the cash ID plus 0001, and the leftover line
        ' below uses 0002, so both stay distinct under one cash ID.
        C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) & "0001"

        ' The distribution row is committed only after its cash and key IDs are set.
        DistributionBindingSource.EndEdit()

        '********************* Update the Customer Invoice File  ***********************

        _PayAmtPaid = 0.0

        Decimal.TryParse(C_DistdiscamtTextBox.Text, _DiscAmt)
        Decimal.TryParse(C_DistamtpaidTextBox.Text, _Amt06250)
        Decimal.TryParse(C_ibalTextBox.Text, _IBalAmt)
        Decimal.TryParse(C_discbalTextBox.Text, _DiscBalAmt)
        Decimal.TryParse(CashC_amtpaidTextBox.Text, _PayAmtPaid)

        ' The invoice balance drops by the applied amount plus the discount; 100.00 with 90.00
        ' applied and a 10.00 discount reaches 0 and closes the invoice below.
        _IBalAmt = _IBalAmt - (_Amt06250 + _DiscAmt)

        ' The discount balance is reduced by the applied amount rather than the discount, and is
        ' floored at zero.
        _DiscBalAmt = _DiscBalAmt - _Amt06250
        If _DiscBalAmt < 0 Then
            _DiscBalAmt = 0.0
        End If

        C_ibalTextBox.Text = _IBalAmt.ToString("N2")
        C_discbalTextBox.Text = _DiscBalAmt.ToString("N2")

        ' Only an exact zero closes the invoice, which stamps status C and uses the payment date
        ' as the closed date.
        If _IBalAmt = 0 Then
            C_statcodeTextBox.Text = "C"
            C_dteclosedTextBox.Text = CashC_dtepaidDateTimePicker.Value
        End If

        ' _IBalAmt is reused for the total-plus-collection balance, which is reduced by the full
        ' payment amount plus the discount and floored at zero.
        Decimal.TryParse(C_totbalpluscolTextBox.Text, _IBalAmt)

        _IBalAmt = _IBalAmt - (_PayAmtPaid + _DiscAmt)
        If _IBalAmt < 0 Then
            _IBalAmt = 0.0
        End If
        C_totbalpluscolTextBox.Text = _IBalAmt.ToString("N2")

        ' The invoice row is committed only after all of its balance fields are updated.
        MasterBindingSource.EndEdit()

        '*******************   Post the remaining balance to 4250 ? **********************

        vp_6252Amt = 0.0
        ' A second row is added only when the option is ticked and unapplied money remains;
        ' otherwise the remainder stays as the payment's open balance.
        If m_Pay6250CheckBox.CheckState = CheckState.Checked And f_IsGreaterThanZeroDec(CashC_openbalTextBox.Text) = True Then

            DistributionBindingSource.AddNew()

            C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
            C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) & "0002"
            C_DistcustnoTextBox.Text = C_custnoTextBox.Text
            C_DistdtepaidTextBox.Text = CashC_dtepaidDateTimePicker.Value
            C_DistrefnoTextBox.Text = CashC_refnoTextBox.Text
            C_DistamtpaidTextBox.Text = CashC_openbalTextBox.Text
            ' vp_6252Amt holds the amount moved to this row; it was reset to zero above, so it is
            ' zero whenever no row is added.
            Decimal.TryParse(CashC_openbalTextBox.Text, vp_6252Amt)
            C_DistdiscamtTextBox.Text = "0.00"
            ' The leftover row carries a fixed invoice number instead of the customer's invoice,
            ' and the payment's open balance is zeroed because nothing remains unapplied.
            m_PayInvNo.Text = "001-4250"
            CashC_openbalTextBox.Text = "0.00"

            DistributionBindingSource.EndEdit()
            ' The payment row is committed again because its open balance changed after its first
            ' EndEdit.
            PaymentBindingSource.EndEdit()

        End If

        ' History is written only after every row is committed, so it sees the final values.
        PostInvHistory("Payment")

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        SetActiveTabsOff()
        vp_TabsOnOff(2, 0) = True
        TabControl1.SelectedTab = Header
        If vp_ReSetFilter Then
            SetFilter(True)
        End If

    End Sub

    ''' <summary>
    ''' One handler covers the reference, amount and apply-amount Leave events and the discount
    ''' Validated event; the sender's name picks the branch, and any failed check shows a message
    ''' and refocuses the field.
    ''' </summary>
    Private Sub CashAnyText_Leave(sender As Object, e As EventArgs) Handles CashC_refnoTextBox.Leave,
        CashC_amtpaidTextBox.Leave, C_DistamtpaidTextBox.Leave, C_DistdiscamtTextBox.Validated

        If Not vp_InputHasChg2 Then Exit Sub

        ' The cast assumes that every wired sender is a TextBox.
        Dim myname As String = CType(sender, TextBox).Name

        ' An empty reference stops progress: focus returns to it, and the amount is not checked on
        ' this pass.
        If myname.StartsWith("CashC_refnoTextBox") Then
            If f_IsStringEmpty(CashC_refnoTextBox.Text) Then
                v_Msg = "You should enter something as a Reference to this payment transaction..."
                v_MsgIcon = 1
                p_GetOkOnly()
                CashC_refnoTextBox.Focus()
                Exit Sub
            End If
        End If

        If myname.StartsWith("CashC_amtpaidTextBox") Then
            If Not f_IsGreaterThanZeroDec(CashC_amtpaidTextBox.Text) Then
                v_Msg = "Payment Amount must be a positive value..."
                v_MsgIcon = 1
                p_GetOkOnly()
                CashC_amtpaidTextBox.Focus()
                Exit Sub
            End If

            ' Until the amounts are split, the whole payment counts as unapplied, so the open
            ' balance starts equal to it.
            CashC_openbalTextBox.Text = CashC_amtpaidTextBox.Text
            ' The reference and amount are locked once accepted; they are re-enabled only when the
            ' date picker is left again.
            CashC_refnoTextBox.Enabled = False
            CashC_amtpaidTextBox.Enabled = False
            CashC_typeComboBox.Enabled = True
            CashC_noteTextBox.Enabled = True
            CashC_typeComboBox.Focus()
        End If

        If myname.StartsWith("C_DistamtpaidTextBox") Then

            ' Any change to the applied amount unticks and disables the leftover option; the
            ' discount check re-enables it only when the invoice ends at zero with money left
            ' over.
            m_Pay6250CheckBox.CheckState = CheckState.Unchecked
            m_Pay6250CheckBox.Enabled = False

            If Not f_IsGreaterThanZeroDec(C_DistamtpaidTextBox.Text) Then
                v_Msg = "Apply Amount must be a positive value..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_DistamtpaidTextBox.Focus()
                Exit Sub
            End If

            Dim _PayAmt As Decimal = 0.0
            Dim _InvBal As Decimal = 0.0
            Dim _DiscAmt As Decimal = 0.0
            Dim _InvOpenBal As Decimal = 0.0
            Dim _Distamtpaid As Decimal = 0.0

            Decimal.TryParse(CashC_amtpaidTextBox.Text, _PayAmt)
            Decimal.TryParse(m_Payibal.Text, _InvBal)
            Decimal.TryParse(C_DistamtpaidTextBox.Text, _Distamtpaid)

            ' The applied amount is capped by both the invoice balance and the payment; with an
            ' invoice of 100.00 and a payment of 80.00, applying 90.00 fails the second test.
            If _Distamtpaid > _InvBal Then
                v_Msg = "Apply Amount cannot be greater then Invoice Balance..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_DistamtpaidTextBox.Focus()
                Exit Sub
            End If

            If _Distamtpaid > _PayAmt Then
                v_Msg = "Apply Amount cannot be greater then the Payment Amount..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_DistamtpaidTextBox.Focus()
                Exit Sub
            End If

            ' A payment of 120.00 applied as 100.00 against an invoice of 100.00 gives an open
            ' balance of 20.00 and a discount of 0.00; applying all of a 70.00 payment instead
            ' proposes a 30.00 discount.
            _InvOpenBal = _PayAmt - _Distamtpaid
            _DiscAmt = _InvBal - _Distamtpaid

            C_DistdiscamtTextBox.Text = _DiscAmt.ToString("N2")
            CashC_openbalTextBox.Text = _InvOpenBal.ToString("N2")
            ' This shows zero because the applied amount plus the proposed discount equals the
            ' invoice balance; the discount check recomputes it.
            m_PayInvBalance.Text = "0.00"
            If CashCmdApply.Enabled = True Then
                CashCmdApply.Enabled = False
            End If
        End If

        ' Unlike the other branches, this one runs on Validated; zero passes, and only a negative
        ' discount is rejected.
        If myname.StartsWith("C_DistdiscamtTextBox") Then
            If f_IsLessThanZeroDec(C_DistdiscamtTextBox.Text) Then
                v_Msg = "Discount Amount must be a positive value..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_DistdiscamtTextBox.Focus()
                Exit Sub
            End If

            Dim _PayAmt As Decimal = 0.0
            Dim _InvBal As Decimal = 0.0
            Dim _Distamtpaid As Decimal = 0.0
            Dim _DistDiscamt As Decimal = 0.0
            Dim _InvBalAmt As Decimal = 0.0

            Decimal.TryParse(CashC_amtpaidTextBox.Text, _PayAmt)
            Decimal.TryParse(m_Payibal.Text, _InvBal)
            Decimal.TryParse(C_DistamtpaidTextBox.Text, _Distamtpaid)
            Decimal.TryParse(C_DistdiscamtTextBox.Text, _DistDiscamt)

            If _DistDiscamt > _InvBal Then
                v_Msg = "Discount Amount cannot be greater then Invoice Balance..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_DistdiscamtTextBox.Focus()
                Exit Sub
            End If

            ' With an invoice of 100.00 and 90.00 applied, a discount of 15.00 fails here, while
            ' 10.00 passes and leaves 0.00 remaining.
            If _DistDiscamt + _Distamtpaid > _InvBal Then
                v_Msg = "Discount and Apply Amounts cannot be greater then the Invoice Balance..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_DistdiscamtTextBox.Focus()
                Exit Sub
            End If

            ' Only a positive discount needs confirmation; answering No returns to the field and
            ' leaves Apply disabled.
            If _DistDiscamt > 0 Then
                v_Msg = "Are you sure, Apply $" & Trim(C_DistdiscamtTextBox.Text) & " Discount to this Invoice?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then
                    C_DistdiscamtTextBox.Focus()
                    Exit Sub
                End If
            End If

            ' This is the balance left after posting; it stays above zero when the discount was
            ' lowered, and the invoice then remains open after Apply.
            _InvBalAmt = _InvBal - (_Distamtpaid + _DistDiscamt)
            m_PayInvBalance.Text = _InvBalAmt.ToString("N2")

            Dim _EnableApply As Boolean = True

            If f_IsLessThanZeroDec(CashC_amtpaidTextBox.Text) Then
                _EnableApply = False
            End If

            ' Card types require a card name, filled in by the lookup, before Apply is enabled.
            If Mid(CashC_typeComboBox.Text, 1, 3) = "003" Or Mid(CashC_typeComboBox.Text, 1, 3) = "004" Then
                If f_IsStringEmpty(CashC_cardnameTextBox.Text) Then
                    _EnableApply = False
                End If
            End If

            If _EnableApply = True Then
                ' The leftover option is offered only when the invoice is fully settled and money
                ' remains unapplied, such as a payment of 120.00 against an invoice of 100.00.
                If f_IsGreaterThanZeroDec(CashC_openbalTextBox.Text) = True And _InvBalAmt = 0 Then
                    m_Pay6250CheckBox.Enabled = True
                End If
                CashCmdApply.Enabled = True
                CashCmdApply.Focus()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Entering the picker restarts entry: the flag is cleared so the other handlers do nothing,
    ''' later fields and buttons are disabled, the leftover option is reset, and only Cancel stays
    ''' enabled.
    ''' </summary>
    Private Sub CashC_dtepaidDateTimePicker_Enter(sender As Object, e As EventArgs) Handles CashC_dtepaidDateTimePicker.Enter

        If vp_IsTabLoading Then Exit Sub

        vp_InputHasChg2 = False
        CashC_refnoTextBox.Enabled = False
        CashC_amtpaidTextBox.Enabled = False
        CashC_typeComboBox.Enabled = False
        CashC_noteTextBox.Enabled = False
        CmdSchCrdCard.Enabled = False
        CashCmdApply.Enabled = False
        CmdNewBatch.Enabled = False
        C_DistamtpaidTextBox.Enabled = False
        C_DistdiscamtTextBox.Enabled = False
        m_Pay6250CheckBox.CheckState = CheckState.Unchecked
        m_Pay6250CheckBox.Enabled = False
        CashCmdCancel.Enabled = True

    End Sub

    Private Sub CashC_dtepaidDateTimePicker_Leave(sender As Object, e As EventArgs) Handles CashC_dtepaidDateTimePicker.Leave
        If vp_IsTabLoading Then Exit Sub

        ' Dates beyond vp_NextPeriodDate are refused outright, and focus stays on the picker so
        ' entry cannot continue.
        If CashC_dtepaidDateTimePicker.Value > vp_NextPeriodDate Then
            vp_IsApplyOn = False
            v_Msg = "You CANNOT Post Payments Into Next Period... Set The Payment Date Into Current Period..."
            v_MsgIcon = 1
            p_GetOkOnly()
            CashC_dtepaidDateTimePicker.Focus()
            Exit Sub
        End If

        ' A future date or one more than ten days old only triggers a warning: Yes returns to the
        ' picker, and No accepts the date.
        If CashC_dtepaidDateTimePicker.Value > Date.Now.AddDays(0) Or CashC_dtepaidDateTimePicker.Value < Date.Now.AddDays(-10) Then
            v_Msg = "The Payment Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
            v_MsgIcon = 3
            p_GetYesNo()
            If v_ans = "Yes" Then
                CashC_dtepaidDateTimePicker.Focus()
                Exit Sub
            End If
        End If

        CashC_refnoTextBox.Enabled = True
        CashC_amtpaidTextBox.Enabled = True
        CashC_refnoTextBox.Focus()

        ' The flag is set last so the later handlers open only after the date is accepted.
        vp_InputHasChg2 = True

    End Sub

    ''' <summary>
    ''' Removes the current payment and distribution rows and returns the screen to the header tab.
    ''' </summary>
    Private Sub CashCmdCancel_Click(sender As Object, e As EventArgs) Handles CashCmdCancel.Click
        PaymentBindingSource.RemoveCurrent()
        DistributionBindingSource.RemoveCurrent()
        vp_InputHasChg2 = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        TabControl1.SelectedTab = Header
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then gets a new batch number from the GL counter dialog; the message
    ''' warns that the increment cannot be undone.
    ''' </summary>
    Private Sub CmdNewBatch_Click(sender As Object, e As EventArgs) Handles CmdNewBatch.Click

        v_Msg = "This will Increment the Payment Batch Counter, it cannot be recovered... Are you sure? Increment Batch Counter"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If

        ' Slot 15 is set to "Single" before the dialog, and the result is read back from slot 9 in
        ' the same way as the cash ID.
        p_PassValuesC(15, "Single")

        Using _GLUpdates As New GLUpdates
            _GLUpdates.ReceiveVars("BatchNew")
            _GLUpdates.TopLevel = True
            _GLUpdates.ShowDialog()
        End Using

        Dim _Value As String

        _Value = f_ReturnValuesC(9, 1)
        ' On failure, the flag is cleared and the screen returns to the header tab.
        If Mid(_Value, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            vp_InputHasChg2 = False
            CmdsOnOff(True, True, False, False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 0) = True
            TabControl1.SelectedTab = Header
            Exit Sub
        End If

        ' The batch is written into the payment row, which is committed when Apply calls EndEdit.
        CashC_batchTextBox.Text = _Value

    End Sub

    ''' <summary>
    ''' Entering any later field or the card button disables Apply, so Apply can be pressed only
    ''' right after the discount check enables it.
    ''' </summary>
    Private Sub CashAnyText_Enter(sender As Object, e As EventArgs) Handles CashC_noteTextBox.Enter,
        CmdSchCrdCard.Enter, C_DistamtpaidTextBox.Enter, C_DistdiscamtTextBox.Enter
        If vp_InputHasChg2 Then
            If CashCmdApply.Enabled = True Then
                CashCmdApply.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking the option asks for confirmation, and answering No unticks it so that the remainder
    ''' stays as an open balance.
    ''' </summary>
    Private Sub m_Pay6250CheckBox_Click(sender As Object, e As EventArgs) Handles m_Pay6250CheckBox.Click

        If m_Pay6250CheckBox.CheckState = CheckState.Checked Then
            v_Msg = "You have selected to post the remaining payment balance to the 4250 Over/Under Income Account... Rather than posting an Open Credit (Liability) to this Customers Account... Are you sure? Post to the 4250 Account."
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                m_Pay6250CheckBox.CheckState = CheckState.Unchecked
            End If
            CashCmdApply.Focus()
        End If

    End Sub

    '********************** THREAD Loading SETUP ***************************

    Private Sub TrdLoadTables()

        ' Commands are switched off while the background load runs.
        CmdsOnOff(False, False, False, False)

        ' The tables about to be refilled are cleared first.
        CustomerDataSet.Billing.Clear()
        CustomerDataSet.ShipTo.Clear()
        OrdersDataSet.Master.Clear()
        OrdersDataSet.Details.Clear()
        InventoryDataSet.Inventory.Clear()
        InventoryDataSet.BomKit.Clear()
        OrdersDataSet.LostSales.Clear()

        p_PassValuesC(12, "2")
        ' This screen never merges the shared cached item list, so the loader must fill SubInvtList
        ' itself, whatever another screen (Ship Orders, Edit Orders) left in this slot.
        p_PassValuesL(1, False)

        ' The flag string is rebuilt keeping character 13 and setting character 14 to L;
        ' m_CompleteHandle reads both characters to choose a merge.
        m_DataTablesUpd = "yyyyyyy89012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        p_ProGressBar(True, "Loading Order Entry Data...", 9)

        ' The worker receives the list of tables to fill, with "na" marking unused slots.
        LoadDataThread1.WhatThread("OrderEntry", "Billing", "ShipTo", "Master", "Details", "Inventory", "BomKit", "SubInvtList",
                                   "na", "na", "na", "na",
                                   "Load")
    End Sub

    ''' <summary>
    ''' Reloads part of the data: cKeyID is passed in slot 11, and cFileID chooses which tables are
    ''' cleared and requested.
    ''' </summary>
    Private Sub TrdLoadSubTables(cKeyID As String, cFileID As String)

        CmdsOnOff(False, False, False, False)
        p_PassValuesC(11, cKeyID)

        p_PassValuesC(12, "2")

        If Trim(cFileID) = "S" Then
            CustomerDataSet.Billing.Clear()
            InventoryDataSet.BomKit.Clear()
            m_DataTablesUpd = "y2345y789012" & Mid(m_DataTablesUpd, 13, 1) & "S"

            p_ProGressBar(True, "Reloading Order Entry Data...", 4)

            LoadDataThread1.WhatThread("OrderEntry", "Billing", "na", "na", "na", "na", "BomKit", "na", "na", "na", "na", "na", "Load")

        End If

        ' Branch C also clears the invoice, payment, distribution and history tables, but asks the
        ' worker only for Master and Details.
        If Trim(cFileID) = "C" Then
            OrdersDataSet.Invoice.Clear()
            OrdersDataSet.Payment.Clear()
            OrdersDataSet.Distribution.Clear()
            OrdersDataSet.DetailKit.Clear()
            CustomerDataSet.History.Clear()
            OrdersDataSet.Master.Clear()
            OrdersDataSet.Details.Clear()
            OrdersDataSet.LostSales.Clear()
            m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "C"

            p_ProGressBar(True, "Reloading Order Entry Data...", 4)

            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master",
                                       "Details", "na", "na", "na", "na", "na", "na", "na", "Load")

        End If

    End Sub

    ''' <summary>
    ''' Runs on the UI thread, keeps the first three clones, and uses character 14 to pick the
    ''' merge: L does a full merge with character 13 as its flag, and S or C merges the sub tables.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet,
                                 ByRef t_CloneName4 As DataSet)

        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If

        If f_IsThisCharPresent("SC", Mid(m_DataTablesUpd, 14, 1)) Then
            TrdMergeSubTables()
        End If

        ' The running flag is cleared only after the merges, which marks the loader as free.
        v_cThreadRunning(1) = False

    End Sub

    ''' <summary>
    ''' Stops the timer, clears the running flag, hides the progress bar, names the failed table,
    ''' and closes the form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Handles cancellation the same way as an error, with a different message.
    ''' </summary>
    Private Sub m_CancelHandle()

        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    ''' <summary>
    ''' The worker raises these events on its own thread, so BeginInvoke queues each handler onto
    ''' the form's UI thread without blocking the worker, because controls and bound data may only
    ''' be touched there.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(t_Title As String) Handles LoadDataThread1.UpdProgressBar
        BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

End Class
