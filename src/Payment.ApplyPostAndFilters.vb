Imports CustomReports.DeclareReportSetting
'
Partial Public Class Payment
    Inherits System.Windows.Forms.Form

#Region " Event Handlers for Code Updates"


    ''' <summary>
    ''' Commits the payment started in p_PostMode. It refuses a write-off against an open balance,
    ''' then takes a new cash id from the counter dialog and recalculates the three balances. It
    ''' posts history and balance codes, copies the billing fields into the cloned Billing table and
    ''' returns the screen to browse mode. Every early exit runs the same rollback: cancel the
    ''' billing edit, SubUpdPayTables("R"), CloneInvoice("R"), back to the Billing tab, then
    ''' InputsOnOff(False) and CmdsOnOff(True, True, False, False). That way the screen is never
    ''' left half in edit mode.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdApply.Click


        ' Reset Flags
        '###################################################################################################################
        vp_InputHasChg2 = False
        ' Clearing vp_InputHasChg first stops AnyBilling_TextChanged, AnyLookUpChange and
        ' c_IsValidInput from reacting to the text this method writes into the billing boxes. It
        ' also means the Payment tab cannot be entered again until p_PostMode runs.
        vp_InputHasChg = False
        ' ###################################################################################################################

        'Get Balance Variables
        Dim a_LsRec1 As DataTable
        Dim tmpBalance As Decimal
        Dim tmppBalance As Decimal
        Dim tmpcBalance As Decimal
        Dim tmpReduceAmount As Decimal

        'If Write Off then catch
        '###################################################################################################################
        If Not f_IsStringEmpty(m_WriteOffNotice.Text) And f_IsGreaterThanZeroDec(CashC_openbalTextBox.Text) Then
            ' A write-off is refused only when m_WriteOffNotice has text and the payment's open
            ' balance is above zero. For example, a notice with an open balance of 12.50 cancels
            ' the transaction, while the same notice with 0.00 carries on.
            v_Msg = "You cannot post a Write-Off with an Open Write-Off Balance... This Transaction will be Cancelled..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.BillingBindingSource.CancelEdit()
            Call SubUpdPayTables("R")
            Call CloneInvoice("R", Me.C_custnoTextBox.Text)
            Me.TabControl1.SelectedTab = Me.BillingTab
            Call InputsOnOff(False)
            Call CmdsOnOff(True, True, False, False)
            Exit Sub
        End If
        '###################################################################################################################

        'Get New CashID
        '###################################################################################################################
        Using Misc_Form As New MiscUpdates
            ' The dialog runs modally inside Using, so it has closed before its result is read
            ' from f_ReturnValuesC(9, 1) below.
            Misc_Form.ReceiveVars("CashID")
            Misc_Form.TopLevel = True
            Misc_Form.ShowDialog()
        End Using

        ' A returned value whose first six characters are "NOGOOD" means no counter was issued.
        ' The payment is then abandoned with the same rollback as the write-off case.
        If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.BillingBindingSource.CancelEdit()
            Call SubUpdPayTables("R")
            Call CloneInvoice("R", Me.C_custnoTextBox.Text)
            Me.TabControl1.SelectedTab = Me.BillingTab
            Call InputsOnOff(False)
            Call CmdsOnOff(True, True, False, False)
            Exit Sub
        End If
        ' The new id is kept in vp_NewCashID for the Find on PaymentBindingSource further down.
        ' SubUpdPayTables("K") is called only after it is stored.
        vp_NewCashID = f_ReturnValuesC(9, 1)
        Call SubUpdPayTables("K")

        ' Make unique identifier for sorting on invaoice id and amount
        ' ###################################################################################################################
        Me.C_selnameTextBox.Text = Me.C_custnoTextBox.Text & "," & Microsoft.VisualBasic.Trim(Me.C_companyTextBox.Text)

        ' set global values
        '###################################################################################################################
        vp_AllowSaveAll = True

        Dim HoldCustNo As String = Me.C_custnoTextBox.Text
        ' Empty address, contact, phone and note boxes are switched to v_eNULL here, before
        ' EndEdit pushes the screen values into the Billing row. p_PostMode undoes this with
        ' p_SetStrToNull(False) when the next payment starts.
        Call p_SetStrToNull(True)

        ' Open new record and Caluclate new balance and store in table
        '###################################################################################################################
        tmpBalance = Nothing
        ' The previous balance starts from vp_OldOpenCredit, captured in p_PostMode before
        ' anything was typed. The arithmetic therefore works from the value shown when posting
        ' began, not from whatever C_pbalanceTextBox holds now.
        tmppBalance = vp_OldOpenCredit
        tmpcBalance = Nothing
        tmpReduceAmount = Nothing

        ' TryParse leaves the target at zero when the text is not a number. A blank or non-numeric
        ' balance or open balance therefore counts as 0 rather than raising an error.
        Decimal.TryParse(C_balanceTextBox.Text, tmpBalance)
        Decimal.TryParse(CashC_openbalTextBox.Text, tmpReduceAmount)
        ' The open balance is negated and added to the previous balance, and the combined balance
        ' is current plus previous. For example, balance 100.00, old open credit -20.00 and open
        ' balance 5.00 give a reduce amount of -5.00, a previous balance of -25.00 and a combined
        ' balance of 75.00. The current balance itself is only reformatted.
        tmpReduceAmount = tmpReduceAmount * -1

        tmppBalance = tmppBalance + tmpReduceAmount
        tmpcBalance = tmpBalance + tmppBalance

        ' "N2" gives two decimals with the current culture's group separator, so 1234.5 shows as
        ' 1,234.50 under an English culture.
        Me.C_balanceTextBox.Text = tmpBalance.ToString("N2")
        Me.C_pbalanceTextBox.Text = tmppBalance.ToString("N2")
        Me.C_cbalanceTextBox.Text = tmpcBalance.ToString("N2")

        ' Update Below with all Changes User Made..
        ' ###################################################################################################################
        Me.BillingBindingSource.EndEdit()

        ' The payment row whose c_cashid matches the new id is made current before PostInvHistory
        ' runs. EndEdit has already committed the billing edit at this point.
        Me.PaymentBindingSource.Position = Me.PaymentBindingSource.Find("c_cashid", vp_NewCashID)
        Call PostInvHistory("Payment")

        'Update invbalance table
        '###################################################################################################################
        Call f_SetUpCalBalance("AddCode", Me.C_custnoTextBox.Text, vp_GLprogCode)


        '#########################################################################################################################
        ' Adjust iDisc Tables after Change so Balance Shows Properly...
        '#########################################################################################################################

        a_LsRec1 = CustomerDataSetClone.Tables("Billing")
        ' The clone gets a Billing row for this customer only when none exists yet. The update
        ' loop below then always has a row to write into.
        Dim IsNewRecord1 As Boolean = True
        For Each a_Row As Object In a_LsRec1.Rows
            ' The c_custno member is reached through late binding on Object, so every row in the
            ' table must expose it at run time.
            If a_Row.c_custno = Me.C_custnoTextBox.Text Then
                IsNewRecord1 = False
            End If
        Next
        If IsNewRecord1 Then
            ' The new row carries only c_custno; the next loop fills in the remaining columns.
            Dim newRow1 As DataRow = Me.CustomerDataSetClone.Tables("Billing").NewRow
            newRow1("c_custno") = Me.C_custnoTextBox.Text
            Me.CustomerDataSetClone.Tables("Billing").Rows.Add(newRow1)
        End If

        ' Reset Starting Values for next Record
        '#########################################################################################################################
        a_LsRec1 = CustomerDataSetClone.Tables("Billing")

        ' Copies every billing field from the screen into this customer's row in the clone. Text
        ' boxes go in as their text and check boxes as their CheckState, and the loop stops after
        ' the first matching row.
        For Each a_Row1 As Object In a_LsRec1.Rows
            If a_Row1.c_custno = Me.C_custnoTextBox.Text Then
                IsNewRecord1 = False
                a_Row1.c_company = Me.C_companyTextBox.Text
                a_Row1.c_addr1 = Me.C_addr1TextBox.Text
                a_Row1.c_addr2 = Me.C_addr2TextBox.Text
                a_Row1.c_addr3 = Me.C_addr3TextBox.Text
                a_Row1.c_addr4 = Me.C_addr4TextBox.Text
                a_Row1.c_city = Me.C_cityTextBox.Text
                a_Row1.c_state = Me.C_stateTextBox.Text
                a_Row1.c_zip = Me.C_zipTextBox.Text
                a_Row1.c_contact = Me.C_contactTextBox.Text
                a_Row1.c_locphone = Me.C_locphoneTextBox.Text
                a_Row1.c_locfaxphone = Me.C_locfaxphoneTextBox.Text
                a_Row1.c_tolphone = Me.C_tolphoneTextBox.Text
                a_Row1.c_mobilephone = Me.C_mobilephoneTextBox.Text
                a_Row1.c_class = Me.C_classTextBox.Text
                ' c_crdlimit and c_holddays take the raw box text, so those boxes must hold values
                ' convertible to the columns' types when this runs.
                a_Row1.c_crdlimit = Me.C_crdlimitTextBox.Text
                a_Row1.c_terms = Me.C_termsComboBox.Text
                a_Row1.c_holddays = Me.C_holddaysTextBox.Text
                a_Row1.c_note = Me.C_noteTextBox.Text
                a_Row1.c_salestax = Me.C_salestaxCheckBox.CheckState
                a_Row1.c_taxitem = Me.C_taxitemCheckBox.CheckState
                a_Row1.c_prtstate = Me.C_prtstateCheckBox.CheckState
                a_Row1.c_crdalert = Me.C_crdalertCheckBox.CheckState
                a_Row1.c_autoalert = Me.C_autoalertCheckBox.CheckState
                a_Row1.c_lockalert = Me.C_lockalertCheckBox.CheckState
                ' c_faxinv ends True only when vp_HasBillChanged was set by a billing edit during
                ' this posting, and False otherwise. Both branches leave the loop at this first
                ' matching row.
                a_Row1.c_faxinv = False
                If vp_HasBillChanged = False Then
                    Exit For
                Else
                    a_Row1.c_faxinv = True
                    Exit For
                End If
            End If
        Next

        ' The buffer check runs last, after the screen is back on the Billing tab in browse mode.
        Me.TabControl1.SelectedTab = Me.BillingTab
        Call InputsOnOff(False)
        Call CmdsOnOff(True, True, False, False)
        'test for record buffer size exceeded
        '###################################################################################################################
        Call TestTranCount()
    End Sub
    ' ************************************************************************************
    Private Sub TestTranCount()
        ' Looks for the first empty column-0 entry in two buffers and warns once if either is too
        ' full. The ranges are vp_arHistoryAry rows 0 to 49 and v_GLjournalAry rows 200 to 249.
        Dim QuitFlg As Boolean = False

        Dim lc1 As Integer = 0

        ' An empty entry ends the scan. Because index 21 is tested for empty before the lc1 > 20
        ' test, the flag is set only when rows 0 through 21 are all filled. So 22 filled rows
        ' trigger the warning and 21 do not.
        For lc1 = 0 To 49
            ' Have we reached the end of the tran table
            '******************************************************************************
            If f_IsStringEmpty(vp_arHistoryAry(lc1, 0)) Then
                Exit For
            End If
            If lc1 > 20 Then
                QuitFlg = True
                Exit For
            End If
        Next
        If QuitFlg = False Then
            ' This range is scanned only when the history buffer passed. Here rows 200 through 241
            ' must all be filled, which is 42 entries, before the flag is set.
            For lc1 = 200 To 249
                ' Have we reached the end of the tran table
                '******************************************************************************
                If f_IsStringEmpty(v_GLjournalAry(lc1, 0)) Then
                    Exit For
                End If
                If lc1 > 240 Then
                    QuitFlg = True
                    Exit For
                End If
            Next
        End If
        ' The warning is shown at most once per call, whichever buffer tripped it. Nothing is
        ' saved or blocked.
        If QuitFlg Then
            v_Msg = "System counters indicates - that you have made a large amount of changes during this session without saving those changes back to the Live Databases... It’s Critical that you SAVE this session at this point  or you may lose all the work you've done so far... "
            v_MsgIcon = 1
            Call p_GetOkOnly()
        End If
    End Sub

    ' ************************************************************************************
    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click
        ' Moving to another billing record ends the posting state. AnyBilling_TextChanged then
        ' stops marking changes while the new record loads, and AnyTabPage_Enter sends any attempt
        ' to open the Payment tab back to Billing.
        vp_InputHasChg = False
    End Sub

    ''' <summary>
    ''' The Post button and a double-click on a billing row header both start a payment through
    ''' p_PostMode.
    ''' </summary>
    Private Sub CmdPost_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdPost.Click
        Call p_PostMode()
    End Sub

    Private Sub BillingDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles BillingDataGridView.RowHeaderMouseDoubleClick
        Call p_PostMode()
    End Sub
    ' *************************************************************************
    Private Sub p_PostMode()

        'Instantiate name control var
        '#####################################################################################
        Me.m_WriteOffNotice.Text = ""
        ' Starts a payment for the current billing record. It first clears the flags and notices
        ' that CmdApply_Click and the change handlers read, and undoes the v_eNULL markers left by
        ' the last save. It then switches on editing and gets a batch number from the GLUpdates
        ' dialog. Next it adds a payment row prefilled with a generated cash id and defaults,
        ' limits invoices to the customer's rows with c_statcode P, and moves to the Payment tab.
        Me.m_WriteOffNotice2.Text = ""
        vp_TotDiscHist = Nothing
        vp_IsThisDist = False
        vp_HasBillChanged = False
        vp_OldCashID = ""
        vp_InputHasChg = False
        vp_InputHasChg2 = False
        Call p_SetStrToNull(False)

        'set screen to edit mode
        '#####################################################################################
        Call InputsOnOff(True)
        Call CmdsOnOff(False, False, False, True)
        Call p_PassValuesC(15, "Single")

        'get Batch no
        '#####################################################################################
        Dim WHCode As String
        Dim CustNo As String
        Dim WHNo As String

        Using Batch_Form As New GLUpdates
            Batch_Form.ReceiveVars("BatchNo")
            Batch_Form.TopLevel = True
            Batch_Form.ShowDialog()
        End Using

        ' The batch number comes back in the same f_ReturnValuesC(9, 1) slot the cash-id dialog
        ' uses, so it is copied into WHCode at once. A "NOGOOD" prefix aborts before any payment
        ' row is added, so only the billing edit needs cancelling here.
        WHCode = f_ReturnValuesC(9, 1)

        If Mid(WHCode, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.BillingBindingSource.CancelEdit()
            Me.TabControl1.SelectedTab = Me.BillingTab
            Call CmdsOnOff(True, True, False, False) : Call InputsOnOff(False) : Exit Sub
        End If

        'Set User Def Key and DistKeyID
        '#######################################################################################################################################
        vp_DistKeyID = 0
 
        'Change Header Array
        '#######################################################################################################################################
        Me.FormHeader.Text = Me.C_custnoTextBox.Text + " - " + Microsoft.VisualBasic.Trim(Me.C_companyTextBox.Text)
        ' vp_OldOpenCredit is captured before AddNew and before any payment is typed, and
        ' CmdApply_Click later subtracts the open balance from it. A previous balance that does
        ' not parse leaves it at 0.
        Decimal.TryParse(Me.C_pbalanceTextBox.Text, vp_OldOpenCredit)
        ' AddNew makes a new payment row current, so the CashC boxes set below fill that row until
        ' EndEdit at the end of this block commits it.
        Me.PaymentBindingSource.AddNew()

        ' The cash id shown here is characters 5 and 6 of the customer number followed by the time
        ' as HHmmss. For example, customer "AB001234" at 14:03:09 gives "12140309". A customer
        ' number shorter than five characters contributes nothing, leaving only the six time
        ' digits.
        CustNo = Mid(Me.C_custnoTextBox.Text, 5, 2)
        WHNo = DateTime.Now.ToString("HHmmss")
        vp_OldCashID = CustNo + WHNo
        Me.CashC_batchTextBox.Text = WHCode
        Me.CashC_cashidTextBox.Text = CustNo + WHNo
        Me.CashC_custnoTextBox.Text = Me.C_custnoTextBox.Text
        Me.CashC_warehouseTextBox.Text = Me.m_WarehouseCode.Text

        Me.CashC_companyTextBox.Text = Me.C_companyTextBox.Text
        Me.CashC_refnoTextBox.Text = "DEFAULTREF"

        'populate new record with defaults
        '########################################################################################################################################
        If Mid(v_UserDefaults, 2, 1) = "N" Then Me.CashC_dtepaidDateTimePicker.Value = Date.Now
        ' The amount paid ends up as the combined balance text, so a combined balance of 75.00
        ' starts the payment at 75.00. Before this, the date picker was set to now only when the
        ' second character of v_UserDefaults is "N"; otherwise it keeps its value.
        Me.CashC_amtpaidTextBox.Text = "0.00"
        Me.CashC_amtpaidTextBox.Text = Me.C_cbalanceTextBox.Text
        ' The open balance starts at 0.00, so the write-off refusal in CmdApply_Click cannot fire
        ' unless it is changed.
        Me.CashC_openbalTextBox.Text = "0.00"
        Me.CashC_arcodeTextBox.Text = "P"
        '(EDI Question?)
        Me.CashC_useridTextBox.Text = Microsoft.VisualBasic.Mid(v_UserSelName, 1, 3)

        Me.CashC_cardnameTextBox.Text = ""
        Me.CashC_cardexpdteTextBox.Text = ""
        Me.CashC_cardnumberTextBox.Text = ""
        Me.CashC_cardvcodeTextBox.Text = ""
        ' SelectedIndex 0 needs the type combo to hold at least one item, otherwise the assignment
        ' throws.
        Me.CashC_typeComboBox.SelectedIndex = 0
        Me.PaymentBindingSource.EndEdit()

        'Populate order table with order
        '################################################################################################################################
        Call CloneInvoice("S", Me.C_custnoTextBox.Text)
        CustNo = Me.C_custnoTextBox.Text
        ' Single quotes in the customer number are doubled before it goes into the LIKE literal,
        ' so 12'A becomes '12''A'. With no % in the pattern, LIKE compares the whole value. The
        ' grid is disabled, so these rows can be seen but not selected.
        WHNo = "(c_custno LIKE '" + CustNo.Replace("'", "''") + "' AND c_statcode LIKE 'P')"
        Me.InvoiceBindingSource.Filter = WHNo
        Me.InvoiceDataGridView.Enabled = False

        ' vp_InputHasChg is set only after the row is prepared, so the defaults written above
        ' never mark the billing as changed. It is also what lets AnyTabPage_Enter accept the
        ' switch on the next line.
        vp_InputHasChg = True
        Me.TabControl1.SelectedTab = Me.PaymentTab
        ' The m_Bill boxes keep the three balances as they stood before payment. CmdApply_Click
        ' rewrites only the C_ balance boxes.
        Me.m_BillBalance.Text = Me.C_balanceTextBox.Text
        Me.m_BillpBalance.Text = Me.C_pbalanceTextBox.Text
        Me.m_BillcBalance.Text = Me.C_cbalanceTextBox.Text
        Me.CashC_dtepaidDateTimePicker.Enabled = True
        Me.CashC_dtepaidDateTimePicker.Focus()
    End Sub
    ' *************************************************************************
    Private Sub SetFilter()

        ' Builds the BillingBindingSource filter from the company, customer-number or local-phone
        ' search box as a starts-with match; for example, typing ab in the company box gives
        ' (c_company LIKE 'ab%'). When all three boxes are empty, ValString keeps its initial
        ' value, which hides only a company of exactly XX. Each non-empty box clears the boxes
        ' tested after it, so company takes precedence over customer number, and customer number
        ' over phone.
        Dim TypeIDstring As String = ""
        Dim StatusString As String = ""
        Dim ValString As String = "(c_company NOT LIKE 'XX')"

        ' Create Filter to Limit Records to Selection....
        '***********************************************************************
        If Not f_IsStringEmpty(Me.m_TypeIDFilter.Text) Then
            ' Place this variable in Like statment using following notation
            Me.m_TypeIDFilterCustNo.Text = ""
            ' Each clear that actually changes a box's text raises that box's TextChanged, which
            ' calls SetFilter again while the billing grid is enabled.
            Me.m_TypeIDFilterPhone.Text = ""
            Me.m_TypeIDFilter.Text = Microsoft.VisualBasic.Trim(Me.m_TypeIDFilter.Text)
            '*********************************
            TypeIDstring = Me.m_TypeIDFilter.Text.Replace("'", "''") & "%"
            StatusString = "(c_company LIKE '" & TypeIDstring & "')"
            ValString = "(c_company NOT LIKE 'XX')"
            '*********************************
        End If

        If Not f_IsStringEmpty(Me.m_TypeIDFilterCustNo.Text) Then
            ' Place this variable in Like statment using following notation
            Me.m_TypeIDFilter.Text = ""
            Me.m_TypeIDFilterPhone.Text = ""
            Me.m_TypeIDFilterCustNo.Text = Microsoft.VisualBasic.Trim(Me.m_TypeIDFilterCustNo.Text)
            '*********************************
            TypeIDstring = Me.m_TypeIDFilterCustNo.Text.Replace("'", "''") & "%"
            StatusString = "(c_custno LIKE '" & TypeIDstring & "')"
            ValString = "(c_custno NOT LIKE 'XX')"
            '*********************************
        End If

        If Not f_IsStringEmpty(Me.m_TypeIDFilterPhone.Text) Then
            ' Place this variable in Like statment using following notation
            Me.m_TypeIDFilter.Text = ""
            Me.m_TypeIDFilterCustNo.Text = ""
            Me.m_TypeIDFilterPhone.Text = Microsoft.VisualBasic.Trim(Me.m_TypeIDFilterPhone.Text)
            '*********************************
            TypeIDstring = Me.m_TypeIDFilterPhone.Text.Replace("'", "''") & "%"
            StatusString = "(c_locphone LIKE '" & TypeIDstring & "')"
            ValString = "(c_locphone NOT LIKE 'XX')"
            '*********************************
        End If

        Try
            If f_IsStringEmpty(StatusString) Then
                ' An expression the binding source rejects throws on assignment here, and the
                ' exception text is shown in a message box instead of escaping the handler.
                Me.BillingBindingSource.Filter = ValString
            Else
                Me.BillingBindingSource.Filter = StatusString
            End If

        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    '' Record Selection Processing Block
    ' ********************************************************************************
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        ' Refiltering happens only while the billing grid is enabled, so changes made during
        ' posting do not move the list. In the company box, a trailing space skips SetFilter;
        ' otherwise its Trim would strip the space just typed and a two-word name could not be
        ' entered.
        If BillingDataGridView.Enabled Then
            If CType(sender, System.Windows.Forms.TextBox).Name.StartsWith("m_TypeIDFilter") Then
                Dim m_Name_StrLen As Short = 0
                m_Name_StrLen = Len(m_TypeIDFilter.Text)
                If m_Name_StrLen > 0 Then
                    If Mid(m_TypeIDFilter.Text, m_Name_StrLen, 1) = " " Then Exit Sub
                End If
            End If
            Call SetFilter()
        End If
    End Sub

    ' Record Selection Processing Block
    ' ********************************************************************************
    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterCustNo.TextChanged
        ' Same enabled-grid rule as the company box, but without the trailing-space skip.
        If BillingDataGridView.Enabled Then
            Call SetFilter()
        End If
    End Sub

    Private Sub m_TypeIDFilterPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterPhone.TextChanged
        If BillingDataGridView.Enabled Then
            Call SetFilter()
        End If
    End Sub
    ' ********************************************************************************
    Private Sub AnyTabPage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentTab.Enter
        ' The Payment tab can be entered only while a payment is being posted (vp_InputHasChg) and
        ' tabs are not loading; otherwise selection is forced back to Billing. A page whose name
        ' starts with Discounts also needs the 17th character of v_UsersOptions to differ from
        ' "N". When it is "N", a security message is shown and the page is refused.
        If Not vp_IsTabLoading Then
            Dim TabName As String = DirectCast(sender, System.Windows.Forms.TabPage).Name
            vp_IsTabActive = vp_InputHasChg

            If vp_IsTabActive Then
                If TabName.StartsWith("Discounts") Then
                    If GetChar(v_UsersOptions, 17) = "N" Then
                        'Function is unavailable to logon... Msg
                        v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..." : v_MsgIcon = 3 : Call p_GetOkOnly() : vp_IsTabActive = False
                    End If
                End If
            End If

            If Not vp_IsTabActive Then
                Me.TabControl1.SelectedTab = Me.BillingTab
            End If
        End If
    End Sub
    ''' <summary>
    ''' Converts the thirteen optional billing boxes in both directions. True puts v_eNULL into each
    ''' empty box; False turns each box holding that marker back into DBNull.Value.ToString, an
    ''' empty string. Company, class, credit limit, terms and hold days are never touched.
    ''' </summary>
    Private Sub p_SetStrToNull(ByVal DoWhat As Boolean)

        If DoWhat Then
            'Set Zero String to NULL for MS Access Issue
            '################################################################################################
            If f_IsStringEmpty(C_addr1TextBox.Text) Then C_addr1TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_addr2TextBox.Text) Then C_addr2TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_addr3TextBox.Text) Then C_addr3TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_addr4TextBox.Text) Then C_addr4TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_cityTextBox.Text) Then C_cityTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_zipTextBox.Text) Then C_zipTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_stateTextBox.Text) Then C_stateTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_contactTextBox.Text) Then C_contactTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_locphoneTextBox.Text) Then C_locphoneTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_tolphoneTextBox.Text) Then C_tolphoneTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_locfaxphoneTextBox.Text) Then C_locfaxphoneTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mobilephoneTextBox.Text) Then C_mobilephoneTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_noteTextBox.Text) Then C_noteTextBox.Text = v_eNULL
            '################################################################################################

        Else
            'Set NULL Str to DBString
            '################################################################################################
            If f_IsEnull(C_addr1TextBox.Text) Then C_addr1TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_addr2TextBox.Text) Then C_addr2TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_addr3TextBox.Text) Then C_addr3TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_addr4TextBox.Text) Then C_addr4TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_cityTextBox.Text) Then C_cityTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_zipTextBox.Text) Then C_zipTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_stateTextBox.Text) Then C_stateTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_contactTextBox.Text) Then C_contactTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_locphoneTextBox.Text) Then C_locphoneTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_tolphoneTextBox.Text) Then C_tolphoneTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_locfaxphoneTextBox.Text) Then C_locfaxphoneTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_mobilephoneTextBox.Text) Then C_mobilephoneTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_noteTextBox.Text) Then C_noteTextBox.Text = DBNull.Value.ToString
            '################################################################################################
        End If

    End Sub
    ' *************************************************************************
    Private Sub Payment_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Hides the cash, history and distribution boxes and the c_selname sort key that
        ' p_PostMode and CmdApply_Click fill in code.
        Me.C_selnameTextBox.Visible = False
        Me.CashC_useridTextBox.Visible = False
        Me.CashC_cashidTextBox.Visible = False
        Me.CashC_warehouseTextBox.Visible = False
        Me.CashC_arcodeTextBox.Visible = False
        Me.CashC_openbalTextBox.Visible = False
        Me.CashC_custnoTextBox.Visible = False
        Me.CashC_companyTextBox.Visible = False
        Me.CashC_dtepaidTextBox.Visible = False
        Me.HistoryC_keyidTextBox.Visible = False
        Me.C_DistcashidTextBox.Visible = False
        Me.C_DistcustnoTextBox.Visible = False
        Me.C_DistdtepaidTextBox.Visible = False
        Me.C_DistinvnoTextBox.Visible = False
        Me.C_DistkeyidTextBox.Visible = False
        Me.C_DistrefnoTextBox.Visible = False
        Me.C_DistamtpaidTextBox.Visible = False
        Me.C_DistdiscamtTextBox.Visible = False
        Me.C_lstsyncTextBox.Visible = False

    End Sub
    ' *******************************************************************
    Private Sub AnyBilling_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_holddaysTextBox.TextChanged, C_crdlimitTextBox.TextChanged, C_lockalertCheckBox.Click, C_autoalertCheckBox.Click, C_crdalertCheckBox.Click, C_prtstateCheckBox.Click, C_taxitemCheckBox.Click, C_salestaxCheckBox.Click, C_termsComboBox.SelectedIndexChanged, C_noteTextBox.TextChanged, C_classTextBox.TextChanged, C_mobilephoneTextBox.TextChanged, C_locfaxphoneTextBox.TextChanged, C_tolphoneTextBox.TextChanged, C_locphoneTextBox.TextChanged, C_contactTextBox.TextChanged, C_addr4TextBox.TextChanged, C_addr3TextBox.TextChanged, C_addr2TextBox.TextChanged, C_addr1TextBox.TextChanged, C_companyTextBox.TextChanged
        ' A billing change counts only while a payment is being posted, so loading or navigating
        ' records never sets vp_HasBillChanged. p_PostMode clears the flag, and CmdApply_Click
        ' uses it to decide c_faxinv.
        If vp_InputHasChg Then
            vp_HasBillChanged = True
        End If
    End Sub
    ' *******************************************************************
    Private Sub c_IsValidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_holddaysTextBox.Validated, C_crdlimitTextBox.Validated, C_classTextBox.Validated, C_mobilephoneTextBox.Validated, C_locfaxphoneTextBox.Validated, C_tolphoneTextBox.Validated, C_locphoneTextBox.Validated, C_addr1TextBox.Validated, C_companyTextBox.Validated

        Dim ThisControl As String

        ' On leaving a field during posting, the value is checked; on failure v_Msg is shown and
        ' focus goes back to the same box. v_Msg is set before each group of checks, so the text
        ' shown is the one for the failing group.
        ThisControl = CType(sender, System.Windows.Forms.TextBox).Name

        If vp_InputHasChg Then
            ' check for empty in controls
            ' ********************************************************************
            v_Msg = "Invalid Input - Must be at least 3 characters long"
            ' As tested here, the message appears when f_IsInputEmpty returns False for the
            ' company, first or second address line.
            If ThisControl.StartsWith("C_company") Then
                If Not f_IsInputEmpty(Me.C_companyTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_companyTextBox.Focus() : Exit Sub
                End If
            End If

            If ThisControl.StartsWith("C_addr1") Then
                If Not f_IsInputEmpty(Me.C_addr1TextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_addr1TextBox.Focus() : Exit Sub
                End If
            End If

            If ThisControl.StartsWith("C_addr2") Then
                If Not f_IsInputEmpty(Me.C_addr2TextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_addr2TextBox.Focus() : Exit Sub
                End If
            End If

            ' check for Valid ID input by user
            ' ****************************************************************
            v_Msg = "Invalid Input - Must be at least 2 characters long"
            If ThisControl.StartsWith("C_classText") Then
                If Not f_IsValidID2ad(Me.C_classTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_classTextBox.Focus() : Exit Sub
                End If
            End If

            ' check for Valid Number Format
            ' *****************************************************************************
            If v_cCountry = "United States" Then
                ' The phone message depends on v_cCountry, and only these four countries set it.
                v_Msg = "Invalid Phone Number Format - (US/CA - 123-123-1234 xxxxxxx)"
            End If
            If v_cCountry = "Canada" Then
                v_Msg = "Invalid Phone Number Format - (US/CA - 123-123-1234 xxxxxxx)"
            End If
            If v_cCountry = "Australia" Then
                v_Msg = "Invalid Phone Number Format - (UK/AU - xx then (anything))"
            End If
            If v_cCountry = "United Kingdom" Then
                v_Msg = "Invalid Phone Number Format - (UK/AU - xx then (anything))"
            End If

            If ThisControl.StartsWith("C_locphoneText") Then
                ' A phone box fails only when it is non-empty and f_IsValidPhone rejects it, so a
                ' blank phone number is always accepted.
                If Not f_IsValidPhone(Me.C_locphoneTextBox.Text) And Not f_IsStringEmpty(Me.C_locphoneTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_locphoneTextBox.Focus()
                    Exit Sub
                End If
            End If

            If ThisControl.StartsWith("C_tolphoneText") Then
                If Not f_IsValidPhone(Me.C_tolphoneTextBox.Text) And Not f_IsStringEmpty(Me.C_tolphoneTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_tolphoneTextBox.Focus()
                    Exit Sub
                End If
            End If

            If ThisControl.StartsWith("C_locfaxphoneText") Then
                If Not f_IsValidPhone(Me.C_locfaxphoneTextBox.Text) And Not f_IsStringEmpty(Me.C_locfaxphoneTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_locfaxphoneTextBox.Focus()
                    Exit Sub
                End If
            End If

            If ThisControl.StartsWith("C_mobilephoneText") Then
                If Not f_IsValidPhone(Me.C_mobilephoneTextBox.Text) And Not f_IsStringEmpty(Me.C_mobilephoneTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_mobilephoneTextBox.Focus()
                    Exit Sub
                End If
            End If

            ' test and validate input
            ' ******************************************************************
            v_Msg = "Invalid Input.. Value must be greater than Zero and not Blank.."

            ' Credit limit and hold days fail when f_IsLessThanZeroInt returns True. The message
            ' is shown and focus returns, and these are the last checks.
            If ThisControl.StartsWith("C_crdlimitText") Then
                If f_IsLessThanZeroInt(Me.C_crdlimitTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_crdlimitTextBox.Focus()
                End If

            End If

            If ThisControl.StartsWith("C_holddaysText") Then
                If f_IsLessThanZeroInt(Me.C_holddaysTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly() : Me.C_holddaysTextBox.Focus()
                End If

            End If
        End If
    End Sub
    ' *******************************************************************
    Private Sub AnyLookUpChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_zipTextBox.TextChanged
        ' A zip edit during posting marks the billing as changed, like the other fields, and also
        ' sets vp_ValidateEntry, which no other billing field sets.
        If vp_InputHasChg Then
            If DirectCast(sender, System.Windows.Forms.TextBox).Name.StartsWith("C_zipTextBox") Then
                vp_HasBillChanged = True
                vp_ValidateEntry = True
            End If
        End If
    End Sub

#End Region ' Event Handlers

End Class
