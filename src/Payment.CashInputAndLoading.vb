Imports Microsoft.VisualBasic.PowerPacks

Imports System.Threading.Thread


Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports Microsoft.Reporting.WinForms

Imports CustomReports

Partial Public Class Payment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared handler for the payment header boxes and the per-invoice apply and discount boxes. It
    ''' branches on the sender's Name and does nothing unless vp_InputHasChg2 is True. The date
    ''' picker's Leave sets that flag only after the date is accepted, and its Enter clears it.
    ''' Every rejection shows a message, returns focus to the same box and exits, so the user cannot
    ''' move past a bad value.
    ''' </summary>
    Private Sub CashAnyText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_refnoTextBox.Leave, CashC_amtpaidTextBox.Leave, m_PayAmtApply.Leave, m_PayAmtDiscount.Validated

        If vp_InputHasChg2 = True Then

            Dim cWhatInput As String = CType(sender, TextBox).Name


            ' A blank reference is rejected here. The reference box stays editable until the
            ' amount paid is accepted, and only then are both boxes locked.
            If cWhatInput.StartsWith("CashC_refnoTextBox") = True Then
                If ValidationUtilities.f_IsStringEmpty(CashC_refnoTextBox.Text) = True Then
                    v_Msg = "You should enter something as a Reference to this payment transaction..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    CashC_refnoTextBox.Focus()
                    Exit Sub
                End If
            End If

            If cWhatInput.StartsWith("CashC_amtpaidTextBox") = True Then
                If ValidationUtilities.f_IsGreaterThanZeroDec(CashC_amtpaidTextBox.Text) = False Then
                    v_Msg = "Payment Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    CashC_amtpaidTextBox.Focus()
                    Exit Sub
                End If
                ' Formatting with N2 adds group separators, so 1234.5 becomes 1,234.50.
                ' Decimal.TryParse's default number style accepts those separators, so later
                ' parses of these boxes still read the value correctly.
                Dim cAmount As Decimal = 0
                Decimal.TryParse(CashC_amtpaidTextBox.Text, cAmount)
                CashC_amtpaidTextBox.Text = cAmount.ToString("N2")
                ' The whole payment starts as its open balance, and each applied invoice lowers
                ' m_PayOpenBal from this figure. Locking the reference and amount once they are
                ' accepted keeps the open balance tied to the amount paid.
                CashC_openbalTextBox.Text = CashC_amtpaidTextBox.Text
                m_PayOpenBal.Text = CashC_openbalTextBox.Text
                CashC_refnoTextBox.Enabled = False
                CashC_amtpaidTextBox.Enabled = False
                CashC_typeComboBox.Enabled = True
                CashC_noteTextBox.Enabled = True
                CashC_typeComboBox.Focus()
            End If

            If cWhatInput.StartsWith("m_PayAmtApply") = True Then

                ' This branch runs when the apply box loses focus, after p_InvoiceSelected has
                ' filled the invoice fields it compares against.
                If ValidationUtilities.f_IsGreaterThanZeroDec(m_PayAmtApply.Text) = False Then
                    v_Msg = "Apply Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    m_PayAmtApply.Focus()
                    Exit Sub
                End If

                Dim cOpenBal As Decimal = 0
                Dim cInvBal As Decimal = 0
                Dim cAmountApp As Decimal = 0
                Dim cDiscount As Decimal = 0
                Dim cPayOpenBal As Decimal = 0
                Decimal.TryParse(CashC_openbalTextBox.Text, cOpenBal)  ' Paym
                Decimal.TryParse(m_Payibal.Text, cInvBal)  ' Invoice
                Decimal.TryParse(m_PayAmtApply.Text, cAmountApp)  ' Amt2Apply
                ' The apply amount is bounded twice: by the selected invoice's balance and by the
                ' part of the payment not yet applied.
                If cAmountApp > cInvBal Then
                    v_Msg = "Apply Amount cannot be greater then Invoice Balance..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    m_PayAmtApply.Focus()
                    Exit Sub
                End If
                If cAmountApp > cOpenBal Then
                    v_Msg = "Apply Amount cannot be greater then the Payment Open Balance Amount..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    m_PayAmtApply.Focus()
                    Exit Sub
                End If
                cPayOpenBal = cOpenBal - cAmountApp
                ' With no write-off notice, the unpaid rest of the invoice becomes the discount,
                ' so the invoice balance lands on zero. For example, invoice 300, open balance 500
                ' and apply 200 give discount 100, open balance 300 and invoice balance 0. With a
                ' notice, the discount stays 0 and the invoice balance stays 100.
                If ValidationUtilities.f_IsStringEmpty(m_WriteOffNotice.Text) = True Then
                    cDiscount = cInvBal - (cAmountApp)
                Else
                    cDiscount = 0
                End If
                m_PayAmtDiscount.Text = cDiscount.ToString("N2")
                m_PayOpenBal.Text = cPayOpenBal.ToString("N2")

                cInvBal = cInvBal - (cAmountApp + cDiscount)
                m_PayInvBalance.Text = cInvBal.ToString("N2")

                m_PayAmtApply.Text = cAmountApp.ToString("N2")

                m_PayAmtApply.Refresh()
                m_PayAmtDiscount.Refresh()
                m_PayOpenBal.Refresh()
                ' With a write-off notice the apply can be posted at once. Otherwise the button
                ' stays off until the discount box is validated, which re-checks the totals and
                ' then turns it on.
                If ValidationUtilities.f_IsStringEmpty(m_WriteOffNotice.Text) = False Then
                    CashCmdApply.Enabled = True
                    CashCmdApply.Focus()
                Else
                    If CashCmdApply.Enabled = True Then
                        CashCmdApply.Enabled = False
                    End If
                End If

            End If

            ' The discount branch is wired to Validated rather than Leave. A negative discount is
            ' rejected, but zero passes.
            If cWhatInput.StartsWith("m_PayAmtDiscount") = True Then

                If ValidationUtilities.f_IsLessThanZeroDec(m_PayAmtDiscount.Text) = True Then
                    v_Msg = "Discount Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    m_PayAmtDiscount.Focus()
                    Exit Sub
                End If

                Dim cOpenBal As Decimal = 0
                Dim cInvBal As Decimal = 0
                Dim cAmountApp As Decimal = 0
                Dim cDiscount As Decimal = 0
                Dim cTotalBal As Decimal = 0
                Decimal.TryParse(CashC_openbalTextBox.Text, cOpenBal)  ' Paym
                Decimal.TryParse(m_Payibal.Text, cInvBal)  ' Invoice
                Decimal.TryParse(m_PayAmtApply.Text, cAmountApp)  ' Amt2Apply
                Decimal.TryParse(m_PayAmtDiscount.Text, cDiscount)  ' Amt2Discount
                If cDiscount > cInvBal Then
                    v_Msg = "Discount Amount cannot be greater then Invoice Balance..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    m_PayAmtDiscount.Focus()
                    Exit Sub
                End If
                ' The checks use the combined total. Invoice 300, apply 200 and discount 150 give
                ' 350, so the entry is rejected even though each amount alone fits.
                If cDiscount + cAmountApp > cInvBal Then
                    v_Msg = "Discount and Apply Amounts cannot be greater then the Invoice Balance..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    m_PayAmtDiscount.Focus()
                    Exit Sub
                End If

                ' Any non-zero discount needs confirmation. On No, the discount resets to 0.00
                ' only when an apply amount exists. In both cases focus stays here and the apply
                ' button is not enabled.
                If Convert.ToDouble(cDiscount) > 0 Then
                    v_Msg = "Are you sure, Apply $" + Trim(m_PayAmtDiscount.Text) + " Discount to this Invoice?"
                    v_MsgIcon = 2
                    p_GetYesNo()
                    If v_ans = "No" Then
                        If Convert.ToDouble(cAmountApp) > 0 Then
                            m_PayAmtDiscount.Text = "0.00"
                        End If
                        m_PayAmtDiscount.Focus()
                        Exit Sub
                    End If
                End If
                cTotalBal = cInvBal - (cAmountApp + cDiscount)
                m_PayInvBalance.Text = cTotalBal.ToString("N2")

                m_PayAmtDiscount.Text = cDiscount.ToString("N2")

                ' The apply button opens only if the amount paid is not negative and, for type
                ' codes 003 and 004, a card name has been entered.
                Dim cEnabled As Boolean = True
                If ValidationUtilities.f_IsLessThanZeroDec(CashC_amtpaidTextBox.Text) = True Then
                    cEnabled = False
                End If
                If Mid(CashC_typeComboBox.Text, 1, 3) = "003" Or Mid(CashC_typeComboBox.Text, 1, 3) = "004" Then
                    If ValidationUtilities.f_IsStringEmpty(CashC_cardnameTextBox.Text) = True Then
                        cEnabled = False
                    End If
                End If
                If cEnabled = True Then
                    ' The over/under checkbox is offered only when this invoice ends fully
                    ' settled, payment money is still left over and there is no write-off notice.
                    ' For example, open balance 500 and apply 300 with no discount leave an open
                    ' balance of 200 and an invoice balance of 0.
                    If ValidationUtilities.f_IsGreaterThanZeroDec(m_PayOpenBal.Text) = True And Convert.ToDouble(cTotalBal) = 0 And ValidationUtilities.f_IsStringEmpty(m_WriteOffNotice.Text) = True Then
                        m_Pay6250CheckBox.Enabled = True
                    End If
                    CashCmdApply.Enabled = True
                    CashCmdApply.Focus()
                End If

                m_PayAmtDiscount.Refresh()
                m_PayInvBalance.Refresh()


            End If

        End If

    End Sub

    ''' <summary>
    ''' Re-entering the date during an edit locks the header fields, disables the batch and done
    ''' commands and clears the distribution panel. Clearing vp_InputHasChg2 makes the shared Leave
    ''' handler ignore the boxes until the date is accepted again.
    ''' </summary>
    Private Sub CashC_dtepaidDateTimePicker_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_dtepaidDateTimePicker.Enter
        If vp_IsTabLoading = False Then
            If vp_InputHasChg = True Then
                vp_InputHasChg2 = False
                CashC_refnoTextBox.Enabled = False
                CashC_amtpaidTextBox.Enabled = False
                CashC_typeComboBox.Enabled = False
                CashC_noteTextBox.Enabled = False
                CmdSchCrdCard.Enabled = False
                CmdNewBatch.Enabled = False
                CashCmdDone.Enabled = False
                ClearDistFields()
            End If
        End If
    End Sub

    Private Sub CashC_dtepaidDateTimePicker_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_dtepaidDateTimePicker.Leave
        If vp_IsTabLoading = False Then
            If vp_InputHasChg = True Then
                ' Hard limits: the date must be later than vp_LastPeriodDate and no later than
                ' vp_NextPeriodDate. A date equal to vp_LastPeriodDate counts as the previous
                ' period.
                If CashC_dtepaidDateTimePicker.Value > vp_NextPeriodDate Then
                    v_Msg = "You CANNOT Post Payments Into Next Period... Set The Payment Date Into Current Period..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    CashC_dtepaidDateTimePicker.Focus()
                    Exit Sub
                ElseIf CashC_dtepaidDateTimePicker.Value <= vp_LastPeriodDate Then
                    v_Msg = "You CANNOT Post Payments Into Previous Period... Set The Payment Date Into Current Period..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    CashC_dtepaidDateTimePicker.Focus()
                    Exit Sub
                End If
                ' Soft check: a date later than now, or more than ten days before now, only
                ' prompts the user. Answering No keeps the date and carries on.
                If CashC_dtepaidDateTimePicker.Value > Date.Now.AddDays(0) Or CashC_dtepaidDateTimePicker.Value < Date.Now.AddDays(-10) Then
                    v_Msg = "The Payment Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
                    v_MsgIcon = 3
                    p_GetYesNo()
                    If v_ans = "Yes" Then
                        CashC_dtepaidDateTimePicker.Focus()
                        Exit Sub
                    End If
                End If
                ' The reference and amount boxes open only after the date passes, and setting the
                ' flag last re-arms the shared Leave handler.
                CashC_refnoTextBox.Enabled = True
                CashC_amtpaidTextBox.Enabled = True
                CashC_refnoTextBox.Focus()
                vp_InputHasChg2 = True
            End If
        End If
    End Sub

    Private Sub CashCmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashCmdCancel.Click

        ' Writes the same marker text that CmdNewBatch uses for an abandoned payment into the
        ' current distribution's reference, then commits it. The panel is then cleared and invoice
        ' selection reopened.
        C_DistrefnoTextBox.Text = "REMOVEzxzd"
        DistributionBindingSource.EndEdit()

        ClearDistFields()

        CmdApply.Enabled = True
        If InvoiceDataGridView.RowCount > 0 Then
            InvoiceDataGridView.Enabled = True
        End If

    End Sub

    Private Sub CmdNewBatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdNewBatch.Click

        ' The user must confirm first, because the counter increment cannot be undone.
        v_Msg = "This will Increment the Payment Batch Counter, it cannot be recovered... Are you sure? Increment Batch Counter"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        p_PassValuesC(15, "Single")
        Dim cNewBatchID As String
        ' The GLUpdates dialog runs modally with "BatchNew", and the new batch ID is read through
        ' f_ReturnValuesC only after it closes.
        Using cGLUpdates As New GLUpdates
            cGLUpdates.ReceiveVars("BatchNew")
            cGLUpdates.TopLevel = True
            cGLUpdates.ShowDialog()
        End Using
        cNewBatchID = f_ReturnValuesC(9, 1)
        ' A result starting with NOGOOD abandons the whole payment. The reference is set to the
        ' marker and committed, the billing edit is cancelled, the customer's invoices are cloned
        ' with "R", and the screen returns to the Billing tab with inputs off.
        If Mid(cNewBatchID, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            vp_InputHasChg2 = False
            CashC_refnoTextBox.Text = "REMOVEzxzd"
            PaymentBindingSource.EndEdit()
            BillingBindingSource.CancelEdit()
            CloneInvoice("R", C_custnoTextBox.Text)
            TabControl1.SelectedTab = BillingTab
            InputsOnOff(False)
            CmdsOnOff(True, True, False, False)
            Exit Sub
        End If
        CashC_batchTextBox.Text = cNewBatchID

    End Sub

    Private Sub InvoiceDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InvoiceDataGridView.RowHeaderMouseDoubleClick

        p_InvoiceSelected()

    End Sub

    Private Sub InvoiceDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InvoiceDataGridView.KeyPress

        ' Chr(83) and Chr(115) are "S" and "s". Marking the key handled stops the grid from also
        ' treating it as typed input.
        If e.KeyChar = Chr(83) Or e.KeyChar = Chr(115) Then
            e.Handled = True
            p_InvoiceSelected()
        End If

    End Sub

    ''' <summary>
    ''' Opens a distribution row for the grid's current invoice and prefills the apply panel. It
    ''' refuses when no payment balance remains, which also disables the grid, or when the invoice
    ''' balance in column 5 is zero.
    ''' </summary>
    Private Sub p_InvoiceSelected()

        If ValidationUtilities.f_IsGreaterThanZeroDec(CashC_openbalTextBox.Text) = False Then
            v_Msg = "The entire payment amount has already been applied..."
            v_MsgIcon = 1
            p_GetOkOnly()
            InvoiceDataGridView.Enabled = False
            Exit Sub
        End If

        Dim cInvBal As Decimal = 0
        Decimal.TryParse(InvoiceDataGridView.CurrentRow.Cells(5).Value, cInvBal)  ' Invoice
        If cInvBal = 0 Then
            v_Msg = "This invoice has already been applied... Select another..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        vp_IsThisDist = True
        DistributionBindingSource.AddNew()
        C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
        ' The counter is left-padded and its last four digits are kept. For example, 7 gives
        ' "00007", of length 5, so Mid from position 2 yields "0007", and the key becomes the cash
        ' id followed by 0007. Past 9999 only the last four digits remain, so 12345 gives "2345".
        vp_DistKeyID = vp_DistKeyID + 1
        Dim cDistKeyID As String
        cDistKeyID = CType(vp_DistKeyID, String)
        cDistKeyID = "0000" + Trim(cDistKeyID)
        Dim cDistLength As Int16 = Len(Trim(cDistKeyID))
        C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) + Mid(cDistKeyID, cDistLength - 3, 4)
        C_DistcustnoTextBox.Text = C_custnoTextBox.Text
        C_DistdtepaidTextBox.Text = CashC_dtepaidTextBox.Text
        C_DistrefnoTextBox.Text = CashC_refnoTextBox.Text
        C_DistamtpaidTextBox.Text = "0.00"
        C_DistdiscamtTextBox.Text = "0.00"
        ' Grid columns read here: 0 invoice number, 1 terms, 2 invoice date, 5 balance, 7 into
        ' m_PayColAmt, 8 discount balance and 9 discount days.
        m_PayInvNo.Text = InvoiceDataGridView.CurrentRow.Cells(0).Value
        C_DistinvnoTextBox.Text = m_PayInvNo.Text
        m_Payibal.Text = InvoiceDataGridView.CurrentRow.Cells(5).Value
        m_PayTerms.Text = InvoiceDataGridView.CurrentRow.Cells(1).Value
        m_PayDiscBal.Text = InvoiceDataGridView.CurrentRow.Cells(8).Value
        m_PayInvBalance.Text = InvoiceDataGridView.CurrentRow.Cells(5).Value
        m_PayColAmt.Text = InvoiceDataGridView.CurrentRow.Cells(7).Value

        Dim cOpenBal As Decimal = 0
        Dim cInvBal2 As Decimal = 0
        Dim cDiscBal As Decimal = 0
        Dim DiscDays As Int16 = 0
        Dim DaysOld As Int16 = 0
        Dim InvDate As Date = InvoiceDataGridView.CurrentRow.Cells(2).Value
        Int16.TryParse(InvoiceDataGridView.CurrentRow.Cells(9).Value, DiscDays)
        Int16.TryParse(Main.f_ReturnDaysOld(CashC_dtepaidTextBox.Text, InvDate), DaysOld)
        ' The discount status is Off unless column 8 is positive. It is then Good, or Expired when
        ' the invoice is older than the discount days. With 10 discount days, an invoice 12 days
        ' old at the payment date is Expired.
        m_CashDiscStatus.Text = "Off"
        If ValidationUtilities.f_IsGreaterThanZeroDec(m_PayDiscBal.Text) = True Then
            m_CashDiscStatus.Text = "On - Good"
            If DaysOld > DiscDays Then
                m_CashDiscStatus.Text = "On - Expired"
            End If
        End If
        Decimal.TryParse(CashC_openbalTextBox.Text, cOpenBal)
        Decimal.TryParse(m_Payibal.Text, cInvBal2)
        ' The default apply amount is the smaller of the open payment balance and the invoice
        ' balance. Open 500 against invoice 300 applies 300, and open 200 against invoice 300
        ' applies 200.
        m_PayAmtApply.Text = cOpenBal.ToString("N2")
        If cOpenBal >= cInvBal2 Then
            m_PayAmtApply.Text = cInvBal2.ToString("N2")
            m_PayAmtDiscount.Text = "0.00"
            m_PayInvBalance.Text = "0.00"
        Else
            cDiscBal = CType((cInvBal2 - cOpenBal), Decimal)
            m_PayAmtDiscount.Text = cDiscBal.ToString("N2")
            m_PayAmtDiscount.Text = "0.00"
            m_PayInvBalance.Text = "0.00"
        End If

        ' A Good discount replaces the apply amount with the column 8 value. This happens only
        ' when the payment covers it, the type is not 003, and IsThisCC does not flag the invoice
        ' terms.
        If Trim(m_CashDiscStatus.Text) = "On - Good" Then
            Decimal.TryParse(m_PayDiscBal.Text, cDiscBal)
            If Convert.ToDouble(cDiscBal) > 0 And cOpenBal >= cDiscBal Then
                If Mid(CashC_typeComboBox.Text, 1, 3) <> "003" Then
                    If IsThisCC(Mid(m_PayTerms.Text, 1, 3)) = False Then
                        m_PayAmtApply.Text = cDiscBal.ToString("N2")
                    End If
                End If
            End If
        End If

        ' EndEdit commits the new distribution row with its amounts still at 0.00. The panel
        ' figures are not written into it here.
        DistributionBindingSource.EndEdit()

        m_PayAmtApply.Enabled = True
        ' A write-off notice locks the discount at zero and marks its status as Not Allowed.
        If ValidationUtilities.f_IsStringEmpty(m_WriteOffNotice.Text) = True Then
            m_PayAmtDiscount.Enabled = True
        Else
            m_PayAmtDiscount.Text = "0.00"
            m_CashDiscStatus.Text = "Not Allowed"
        End If
        InvoiceDataGridView.Enabled = False
        CashCmdCancel.Enabled = True
        m_PayAmtApply.Focus()

    End Sub

    ''' <summary>
    ''' Scans the Terms rows with late-bound member access. It returns True only for a row whose
    ''' c_codeid equals cTerms and whose c_iscardon is true, and returns False when no row matches.
    ''' cTerms is passed ByRef but never changed.
    ''' </summary>
    Private Function IsThisCC(ByRef cTerms As String) As Boolean

        For Each TermRow As Object In Me.SystemDataSet.Terms.Rows
            If TermRow.c_codeid = cTerms Then
                If TermRow.c_iscardon Then
                    Return True
                End If
            End If
        Next
        Return False

    End Function

    Private Sub CashCmdDone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashCmdDone.Click

        ProCessDone()

    End Sub

    Private Sub CashCmdDone_KeyDown(sender As Object, e As KeyEventArgs) Handles CashCmdDone.KeyDown

        ' The S key triggers the same Done logic, but only for one client license ID. For any
        ' other client the keystroke is swallowed and nothing happens.
        If e.KeyCode = Keys.S Then
            e.Handled = True
            If v_ClientLicenseID <> "001248" Then
                Exit Sub
            End If
            ProCessDone()
        End If

    End Sub

    ''' <summary>
    ''' Commits the payment header and moves the screen from header entry to invoice distribution.
    ''' It does nothing unless the header was accepted, as shown by vp_InputHasChg2.
    ''' </summary>
    Private Sub ProCessDone()

        If vp_InputHasChg2 = True Then
            ' The picker's date is copied into the bound text box. Type codes 007 and 008 set the
            ' AR code to W and C, and any other type leaves it unchanged.
            CashC_dtepaidTextBox.Text = CashC_dtepaidDateTimePicker.Value
            If Mid(CashC_typeComboBox.Text, 1, 3) = "007" Then
                CashC_arcodeTextBox.Text = "W"
            End If
            If Mid(CashC_typeComboBox.Text, 1, 3) = "008" Then
                CashC_arcodeTextBox.Text = "C"
            End If
            ' EndEdit must follow these field copies so they are included in the committed payment
            ' row.
            PaymentBindingSource.EndEdit()
            CashC_dtepaidDateTimePicker.Enabled = False
            CashC_refnoTextBox.Enabled = False
            CashC_amtpaidTextBox.Enabled = False
            CashC_typeComboBox.Enabled = False
            CashC_noteTextBox.Enabled = False
            CmdSchCrdCard.Enabled = False
            CmdNewBatch.Enabled = False
            CashCmdDone.Enabled = False
            CmdApply.Enabled = True
            ClearDistFields()
            If InvoiceDataGridView.RowCount > 0 Then
                InvoiceDataGridView.Enabled = True
                InvoiceDataGridView.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resets the apply panel. m_PayOpenBal is restored from the payment's open balance so figures
    ''' from an abandoned invoice do not carry over.
    ''' </summary>
    Private Sub ClearDistFields()

        m_CashDiscStatus.Text = ""
        m_PayAmtApply.Text = "0.00"
        m_PayAmtDiscount.Text = "0.00"
        m_PayInvNo.Text = ""
        m_Payibal.Text = "0.00"
        m_PayTerms.Text = ""
        m_PayDiscBal.Text = "0.00"
        m_PayInvBalance.Text = "0.00"
        m_PayColAmt.Text = "0.00"
        m_PayOpenBal.Text = CashC_openbalTextBox.Text
        m_Pay6250CheckBox.CheckState = CheckState.Unchecked
        m_Pay6250CheckBox.Enabled = False
        m_PayAmtApply.Enabled = False
        m_PayAmtDiscount.Enabled = False
        CashCmdApply.Enabled = False
        CashCmdCancel.Enabled = False

    End Sub

    Private Sub m_Pay6250CheckBox_Click(sender As Object, e As EventArgs) Handles m_Pay6250CheckBox.Click

        ' Click fires after the check state toggles, so Checked here is the new state. Declining
        ' the prompt reverts it.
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

    ''' <summary>
    ''' Clears every bound table before the background load starts and turns commands off while it
    ''' runs. The first 12 characters of m_DataTablesUpd are replaced, character 13 is kept, and
    ''' character 14 is set to "L", which m_CompleteHandle reads to choose the merge.
    ''' </summary>
    Private Sub TrdLoadTables()
        CmdsOnOff(False, False, False, False)
        Me.CustomerDataSet.Billing.Clear()
        Me.OrdersDataSet.Distribution.Clear()
        Me.OrdersDataSet.Payment.Clear()
        Me.CustomerDataSet.History.Clear()
        Me.OrdersDataSet.Invoice.Clear()
        ' A customer number other than "ZZ" is passed through p_PassValuesC(12), and Billing is
        ' then requested in a different argument position of WhatThread.
        If Trim(vp_OnlyCustNo) = "ZZ" Then
            m_DataTablesUpd = "yy3456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
            p_ProGressBar(True, "Loading Open Invoice/Payment Data...", 4)
            LoadDataThread1.WhatThread("Payment", "Billing", "Invoice", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        Else
            p_PassValuesC(12, vp_OnlyCustNo)
            m_DataTablesUpd = "1y3456789y12" + Mid(m_DataTablesUpd, 13, 1) + "L"
            p_ProGressBar(True, "Loading Open Invoice/Payment Data...", 4)
            LoadDataThread1.WhatThread("Payment", "na", "Invoice", "na", "na", "na", "na", "na", "na", "na", "Billing", "na", "Load")
        End If

    End Sub

    ''' <summary>
    ''' Only file ID "S" starts a reload, with the key passed through p_PassValuesC(11). With any
    ''' other ID, the commands are turned off and the Invoice table is cleared, but nothing is
    ''' loaded.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        CmdsOnOff(False, False, False, False)
        Me.OrdersDataSet.Invoice.Clear()
        p_PassValuesC(11, cKeyID)
        If Trim(cFileID) = "S" Then
            Me.OrdersDataSet.Invoice.Clear()
            m_DataTablesUpd = "1y3456789012" + Mid(m_DataTablesUpd, 13, 1) + "S"
            p_ProGressBar(True, "Reloading Open Invoice/Payment Data...", 3)
            LoadDataThread1.WhatThread("Payment", "na", "Invoice", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. It keeps the cloned data sets, then merges
    ''' according to character 14, passing whether character 13 is "T" to TrdMergeTables.
    ''' v_cThreadRunning(1) is cleared only after merging.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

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
        If f_IsThisCharPresent("S", Mid(m_DataTablesUpd, 14, 1)) = True Then
            TrdMergeSubTables()
        End If
        v_cThreadRunning(1) = False

    End Sub

    ''' <summary>
    ''' A load failure stops the timer, clears the running flag, hides the progress bar, tells the
    ''' user and closes the form, so no partly loaded data stays on screen.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbNewLine + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        ' Progress updates pass False and a zero count, whereas the load start passes True with a
        ' step count.
        p_ProGressBar(False, t_Title, 0)

    End Sub

    ''' <summary>
    ''' A cancelled load uses the same shutdown path as an error and also closes the form.
    ''' </summary>
    Private Sub m_CancelHandle()

        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbNewLine + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete

        ' BeginInvoke queues the handler on the form's UI thread and returns without waiting. The
        ' arguments are boxed into an array, so ByRef changes made by the handler never flow back
        ' to the caller.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf Me.m_CompleteHandle), _
                       New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})

    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError

        ' Marshals the failed table name to the UI thread, where m_ErrorHandle shows it and closes
        ' the form.
        Me.BeginInvoke(New m_ErrorHandler(AddressOf Me.m_ErrorHandle), _
                       New Object() {t_TableName})

    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        ' Each progress title is marshalled the same way, because the progress display is a UI
        ' control.
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf Me.m_ProgressBarHandle), _
                       New Object() {t_Title})

    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel

        ' The cancel event carries no data, so an empty argument array is passed.
        Me.BeginInvoke(New m_CancelHandler(AddressOf Me.m_CancelHandle), New Object() {})

    End Sub

End Class
