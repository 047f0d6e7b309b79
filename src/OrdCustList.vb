''' <summary>
''' Customer picker dialog. The caller hands over a customer list, and the user filters it and loads
''' one account's billing and ship-to rows. Select then runs warehouse, credit and open-work-order
''' checks before it reports the choice through p_PassValuesC.
''' </summary>
Public Class OrdCustList

    ''' <summary>
    ''' Mode string stored by ReceiveVars; Form_Load compares it with "P" and "E".
    ''' </summary>
    Dim vp_DoWhat As String = ""
    ''' <summary>
    ''' Holds the caller's DataSet reference, not a copy. Form_Load merges its "SubCustList" table,
    ''' so ReceiveVars must run before the form loads; otherwise the Tables lookup is made on
    ''' Nothing and throws.
    ''' </summary>
    Dim CustDataSetClone As DataSet
    ''' <summary>
    ''' Starts True and nothing in this class assigns it again, so every new-order check in
    ''' p_ProcessSelection applies.
    ''' </summary>
    Dim vp_AddingNewOrder As Boolean = True

    Public Sub ReceiveVars(ByRef cDoWhat As String, ByRef cDataSet As DataSet)
        vp_DoWhat = cDoWhat
        CustDataSetClone = cDataSet
    End Sub

    ''' <summary>
    ''' Copies the caller's list, applies the initial filter and sets key 10 to "NOGOOD". A close
    ''' that never reaches SetSelection leaves that marker in place.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = "Customer (Billing) File..."

        If vp_DoWhat = "P" Then
        End If

        If vp_DoWhat = "E" Then

        End If

        Call p_ProGressBar(True, "Retrieving Customer List Data...", 2)

        ' Clearing first means the table holds only the rows merged from the caller's table.
        CustomerDataSet.SubCustList.Clear()
        CustomerDataSet.SubCustList.Merge(CustDataSetClone.Tables("SubCustList"))
        Call p_ProGressBar(False, "Retrieving Customer List Data...", 1)

        ' All filter boxes are empty at load, so this takes the no-text branch and shows every
        ' active account.
        Call SetFilter()

        Call p_ProGressBar(False, "Retrieving Customer List Data...", 0)
        Call p_PassValuesC(10, "NOGOOD")
        v_WorkProGressBar.Hide()

        ' Index 0 is "Work Order" in the designer's item list, so the open-work-order lookup runs
        ' unless the user picks another type.
        CmdTypeOrder.SelectedIndex = 0

        m_BillFilterName.Focus()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid filter from the first filter box that has text, checked in the order name,
    ''' account number, phone. Billing and ShipTo are cleared and Select is disabled first, because
    ''' the account they showed may no longer be in the filtered list; the user must load an account
    ''' again.
    ''' </summary>
    Private Sub SetFilter()

        CmdApply.Enabled = False
        CustomerDataSet.ShipTo.Clear()
        CustomerDataSet.Billing.Clear()

        Try

            ' 0 = name filter, 1 = account number, 2 = phone, 3 = no text in any box.
            Dim nUseNameNoPhoneTypeID As Int16 = 0

            Dim cTrimBillFilterName As String = Trim(m_BillFilterName.Text)

            ' Example: name empty and account box "A12" gives code 1 and the filter "(c_custno
            ' LIKE 'A12%' AND c_active = True)".
            If Len(cTrimBillFilterName) = 0 Then
                cTrimBillFilterName = Trim(m_BillFilterCustNo.Text)
                nUseNameNoPhoneTypeID = 1
            End If
            If Len(cTrimBillFilterName) = 0 Then
                cTrimBillFilterName = Trim(m_TypeIDFilterPhone.Text)
                nUseNameNoPhoneTypeID = 2
            End If
            If Len(cTrimBillFilterName) = 0 Then
                nUseNameNoPhoneTypeID = 3
            End If

            ' Doubling single quotes keeps the text inside the quoted literal of the filter
            ' expression, and the trailing % makes it a prefix match. Example: O'BRIEN becomes
            ' O''BRIEN%.
            Dim cUseText As String = Replace(cTrimBillFilterName, "'", "''") & "%"

            Dim AllFilter As String = ""

            ' Used only when no box has text: it shows active rows and leaves out the c_custno
            ' value XXZXZZ.
            Dim cNotActiveFilter As String = "(c_custno NOT LIKE 'XXZXZZ' AND c_active = True)"

            If nUseNameNoPhoneTypeID = 0 Then
                AllFilter = "(c_active = True AND c_company LIKE '" & cUseText & "')"
            End If

            If nUseNameNoPhoneTypeID = 1 Then
                AllFilter = "(c_custno LIKE '" & cUseText & "' AND c_active = True)"
            End If

            If nUseNameNoPhoneTypeID = 2 Then
                AllFilter = "(c_locphone LIKE '" & cUseText & "' AND c_active = True)"
            End If

            If nUseNameNoPhoneTypeID = 3 Then
                SubCustListBindingSource.Filter = cNotActiveFilter
            Else
                SubCustListBindingSource.Filter = AllFilter
            End If

        Catch EX As Exception
            ' A malformed filter expression raises here, and the message is shown instead of the
            ' error propagating.
            MessageBox.Show(EX.Message)
        End Try

        Call f_IsStringEmpty(ShipToC_shipnoTextBox.Text)

    End Sub


    ''' <summary>
    ''' Hands the billing account number, ship-to number and order type text to keys 10, 11 and 12,
    ''' then closes. These are read from the bound text boxes, so they come from the current Billing
    ''' and ShipTo rows.
    ''' </summary>
    Private Sub SetSelection()

        Call p_PassValuesC(10, BillingC_custnoTextBox.Text)
        Call p_PassValuesC(11, ShipToC_shipnoTextBox.Text)
        Call p_PassValuesC(12, CmdTypeOrder.Text)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without writing any key, so key 10 keeps the "NOGOOD" set in Form_Load.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click

        Me.Close()

    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        p_ProcessSelection()

    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order: order type, ship-to present, warehouse default, user
    ''' warehouse option, credit alert. Only then does it look up open work orders. Each refusal
    ''' exits early with CmdApply still disabled; SetUpShipTo is what enables it again.
    ''' </summary>
    Private Sub p_ProcessSelection()

        CmdApply.Enabled = False

        If vp_AddingNewOrder And Trim(CmdTypeOrder.Text) = "**Select**" Then
            v_Msg = "You must select a Type Order when creating a new order..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            CmdTypeOrder.Focus()
            Exit Sub
        End If

        ' The ship-to number box is bound to the current ShipTo row, so it has no number when the
        ' loaded account has no ship-to rows.
        If vp_AddingNewOrder And f_IsStringEmpty(ShipToC_shipnoTextBox.Text) = True Then
            v_Msg = "At least one ShipTo Account must be setup in CFM when creating a new order..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            m_BillFilterName.Focus()
            Exit Sub
        End If


        ' Only the first three characters of the ship-to c_misc5 value are compared with the first
        ' three of each warehouse entry.
        Dim cUserWarehouseCode As String = Mid(ShipToC_misc5WarehouseTextBox.Text, 1, 3)

        Dim lNoWarehouseDefault As Boolean = True

        Dim n1Col As Int16

        ' Scans at most 100 entries and stops at the first empty one. Example: c_misc5 "E01 East"
        ' gives "E01", which matches an entry starting "E01" and clears lNoWarehouseDefault.
        For n1Col = 0 To 99

            If f_IsStringEmpty(v_cWarehouseCodes(n1Col)) = True Then
                Exit For
            ElseIf Mid(v_cWarehouseCodes(n1Col), 1, 3) = cUserWarehouseCode Then
                lNoWarehouseDefault = False
                Exit For
            End If

        Next

        ' Answering Yes falls back to the first three characters of v_CompNo; answering No cancels
        ' the selection.
        If vp_AddingNewOrder And lNoWarehouseDefault = True Then
            v_Msg = "WAREHOUSE ALERT - This account has no default Warehouse setup or the Warehouse is not active... This order will be created for Default Warehouse - " & Mid(v_CompNo, 1, 3) & "... Do you want to continue to create this order?"
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                m_BillFilterName.Focus()
                Exit Sub
            Else
                cUserWarehouseCode = Mid(v_CompNo, 1, 3)
            End If

        End If


        ' Character 98 of v_UsersOptions is read with the 1-based GetChar, which throws if the
        ' string is shorter. "N" forces the logged-in warehouse, and declining cancels. Any other
        ' character skips this block.
        If GetChar(v_UsersOptions, 98) = "N" Then
            If vp_AddingNewOrder And cUserWarehouseCode <> Mid(v_CompNo, 1, 3) Then
                v_Msg = "WAREHOUSE ALERT - your user account will only create orders for the Warehouse that you're logged into... This order will be created for your Default Warehouse - " & Mid(v_CompNo, 1, 3) & "... Do you want to continue to create this order?"
                v_MsgIcon = 2
                Call p_GetYesNo()
                If v_ans = "No" Then
                    m_BillFilterName.Focus()
                    Exit Sub
                Else
                    cUserWarehouseCode = Mid(v_CompNo, 1, 3)
                End If
            End If
        End If

        ' With "Y" the user may keep the account's warehouse, and No falls back to v_CompNo
        ' instead of cancelling.
        If GetChar(v_UsersOptions, 98) = "Y" Then
            If vp_AddingNewOrder And cUserWarehouseCode <> Mid(v_CompNo, 1, 3) Then
                v_Msg = "WAREHOUSE ALERT - This Account's Default Warehouse " & (cUserWarehouseCode) & " is not the Warehouse that you're logged into... If you Select NO, this order will be created for your Default Warehouse - " & Mid(v_CompNo, 1, 3) & "... Do you want to continue to create this order for Warehouse " & cUserWarehouseCode & "?"
                v_MsgIcon = 3
                Call p_GetYesNo()
                If v_ans = "No" Then
                    cUserWarehouseCode = Mid(v_CompNo, 1, 3)
                End If
            End If
        End If

        ' These hidden check boxes are bound to c_crdalert and c_lockalert of the current Billing
        ' row. The lock only matters when the alert is also set, the same as in the status label.
        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then
            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then

                v_Msg = "CREDIT ALERT LOCK - This account has been put on credit hold lockdown... Please contact Administrator for the Allow Credit Lock Password... Do you want to continue to create this order?"
                v_MsgIcon = 2
                Call p_GetYesNo()

                If v_ans = "No" Then
                    Exit Sub
                Else

                    ' The password compared below is read from f_ReturnValuesC(12, 1) only after
                    ' this dialog has closed, so this call must come first.
                    Using v_AdminPassword = New EvmeRel.GLUpdates()
                        v_AdminPassword.ReceiveVars("SetPassword12")
                        v_AdminPassword.TopLevel = True
                        v_AdminPassword.ShowDialog()
                    End Using

                    Dim CreditUnlockPassword As String = f_ReturnValuesC(12, 1)

                    Dim InputMsg As String = "Please enter the Allow Credit Lock Password:"
                    Dim InputTitle As String = "On Hold Lockdown Security"
                    Dim InputDefault As String = ""
                    ' Character 44 set to "Y" pre-fills the input box with the expected password.
                    If GetChar(v_UsersOptions, 44) = "Y" Then  'Show Allow_Credit_Lock_Password Code
                        InputDefault = CreditUnlockPassword
                    End If

                    ' The typed text must equal the retrieved password exactly, or the selection
                    ' is cancelled.
                    If Not (InputBox(InputMsg, InputTitle, InputDefault) = CreditUnlockPassword) Then
                        v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
                        v_MsgIcon = 3
                        Call p_GetOkOnly()
                        Exit Sub
                    End If
                End If

            Else
                v_Msg = "CREDIT ALERT - This account has been put on credit alert... Do you want to continue to create this order?"
                v_MsgIcon = 2
                Call p_GetYesNo()
                If v_ans = "No" Then
                    Exit Sub
                End If
            End If
        End If


        ' Becomes True only when a Master row for this ship-to is found, and only for Work Order.
        Dim lFoundOpenOrder As Boolean = False

        If Trim(CmdTypeOrder.Text) = "Work Order" Then

            ' Loads Master rows for the chosen warehouse and ship-to number with the arguments "W"
            ' and "O". ClearBeforeFill means the table holds only this result.
            MasterTableAdapter.FillByTestAddNo(OrdersDataSet.Master, cUserWarehouseCode, ShipToC_shipnoTextBox.Text, "W", "O")

            ' See if the any ShipToNo code matches an order code --

            With OrdersDataSet.Master

                ' Stops at the first row whose c_shipno equals the selected ship-to number.
                For Each cField In .Rows
                    If cField.c_shipno = ShipToC_shipnoTextBox.Text Then
                        lFoundOpenOrder = True
                        Exit For
                    End If
                Next
            End With

        End If


        ' On Yes, keys 15–17 carry the account, ship-to and warehouse to OpenOrdList. After it
        ' closes, key 10 is read back. A value other than "NOGOOD" goes to key 11, key 10 is reset
        ' to "NOGOOD" and key 12 is blanked. The form then closes without SetSelection, so key 13
        ' is not written.
        If lFoundOpenOrder = True And Trim(CmdTypeOrder.Text) = "Work Order" Then

            v_Msg = "Open Work Orders Exist for this Account for Possible Add-On's... Would you like to List Them?"
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "Yes" Then

                Dim cMoreInfo As String = "NOGOOD"

                Call p_PassValuesC(15, BillingC_custnoTextBox.Text)
                Call p_PassValuesC(16, ShipToC_shipnoTextBox.Text)
                Call p_PassValuesC(17, cUserWarehouseCode)

                Using v_OrdList = New EvmeRel.OpenOrdList()
                    v_OrdList.ReceiveVars("A")
                    v_OrdList.TopLevel = True
                    v_OrdList.ShowDialog()
                End Using

                cMoreInfo = f_ReturnValuesC(10, 1)

                If Not (cMoreInfo = "NOGOOD") Then
                    Call p_PassValuesC(10, "NOGOOD")
                    Call p_PassValuesC(11, cMoreInfo)
                    Call p_PassValuesC(12, "")
                End If

            Else
                ' Declining the list makes the normal new-order path below run.
                lFoundOpenOrder = False

            End If

        End If

        ' Key 13 gets the warehouse code as it stands after every prompt, including any fallback
        ' to v_CompNo.
        If lFoundOpenOrder = False Then
            Call p_PassValuesC(13, cUserWarehouseCode)
            Call SetSelection()
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Cells(0) is the c_custno column, the first column added to this grid.
    ''' </summary>
    Private Sub SubCustListDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SubCustListDataGridView.RowHeaderMouseDoubleClick

        Dim cUseCustNo As String = SubCustListDataGridView.CurrentRow.Cells(0).Value

        SetUpShipTo(cUseCustNo)

    End Sub

    ''' <summary>
    ''' Shared TextChanged handler for the three filter boxes.
    ''' </summary>
    Private Sub Any_Filter_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_BillFilterName.TextChanged, m_BillFilterCustNo.TextChanged, m_TypeIDFilterPhone.TextChanged

        ' A trailing space in the name box skips refiltering. Example: typing "ACME " waits for
        ' the next letter, which avoids clearing the loaded account and disabling Select for a
        ' filter that trimming would leave unchanged.
        If CType(sender, TextBox).Name.StartsWith("m_BillFilterName") Then
            Dim nCounter As Int16 = 0
            nCounter = Len(m_BillFilterName.Text)
            If nCounter > 0 Then
                If Mid(m_BillFilterName.Text, nCounter, 1) = " " Then
                    Exit Sub
                End If
            End If
        End If

        Call SetFilter()

    End Sub


    ''' <summary>
    ''' Up arrow moves focus from any filter box into the customer grid, but only when the filtered
    ''' list has rows; Handled stops the text box from also acting on the key.
    ''' </summary>
    Private Sub Any_TypeIDFilter_KeyDown(sender As Object, e As KeyEventArgs) Handles m_BillFilterName.KeyDown, m_BillFilterCustNo.KeyDown, m_TypeIDFilterPhone.KeyDown

        If e.KeyCode = Keys.Up Then
            e.Handled = True
            If SubCustListBindingSource.Count >= 1 Then
                SubCustListDataGridView.CurrentRow.Cells(0).Selected = True
                SubCustListDataGridView.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The End key in the customer grid loads the current row's account, the same as a row-header
    ''' double-click. It is guarded for a grid with no current row.
    ''' </summary>
    Private Sub SubCustListDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles SubCustListDataGridView.KeyDown

        If e.KeyCode = Keys.End Then
            e.Handled = True
            If SubCustListDataGridView.CurrentRow IsNot Nothing Then
                Dim cUseCustNo As String = SubCustListDataGridView.CurrentRow.Cells(0).Value
                SetUpShipTo(cUseCustNo)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills Billing and ShipTo for one account number. The bound boxes then show the first row of
    ''' each, which is what p_ProcessSelection and SetSelection later read.
    ''' </summary>
    Private Sub SetUpShipTo(ByRef cCustNo As String)

        Call p_ProGressBar(True, "Retrieving Customer Data...", 2)
        BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, cCustNo)
        ShipToTableAdapter.FillByCustNo(CustomerDataSet.ShipTo, cCustNo)

        ' Each box that f_IsEnull flags is rewritten with the text of DBNull.Value.
        If f_IsEnull(BillingC_companyTextBox.Text) Then
            BillingC_companyTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(BillingC_addr1TextBox.Text) Then
            BillingC_addr1TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(BillingC_addr2TextBox.Text) Then
            BillingC_addr2TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(BillingC_addr3TextBox.Text) Then
            BillingC_addr3TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(BillingC_addr4TextBox.Text) Then
            BillingC_addr4TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(BillingC_cityTextBox.Text) Then
            BillingC_cityTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(BillingC_stateTextBox.Text) Then
            BillingC_stateTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(BillingC_zipTextBox.Text) Then
            BillingC_zipTextBox.Text = System.DBNull.Value.ToString
        End If

        Call p_ProGressBar(False, "Retrieving Customer Data...", 1)


        ' Calculate  the Total Credit Balance Field.

        Dim nObalance As Decimal = 0
        Dim nPObalance As Decimal = 0
        Dim nCObalance As Decimal = 0

        ' TryParse leaves zero when a box's text does not parse. The "N2" format's group
        ' separators still parse under the default number style.
        Decimal.TryParse(BillingC_balanceTextBox.Text, nObalance)
        Decimal.TryParse(BillingC_pbalanceTextBox.Text, nPObalance)
        Decimal.TryParse(BillingC_cbalanceTextBox.Text, nCObalance)

        ' Example: Open AR 1,200.00 and Open Credit 300.50 give a shown balance of 1,500.50. The
        ' parsed old value of the balance box is discarded.
        nCObalance = nObalance + nPObalance
        BillingC_cbalanceTextBox.Text = nCObalance.ToString("N2")

        If f_IsEnull(ShipToC_companyTextBox.Text) Then
            ShipToC_companyTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_addr1TextBox.Text) Then
            ShipToC_addr1TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_addr2TextBox.Text) Then
            ShipToC_addr2TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_addr3TextBox.Text) Then
            ShipToC_addr3TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_addr4TextBox.Text) Then
            ShipToC_addr4TextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_cityTextBox.Text) Then
            ShipToC_cityTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_stateTextBox.Text) Then
            ShipToC_stateTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_zipTextBox.Text) Then
            ShipToC_zipTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_contactTextBox.Text) Then
            ShipToC_contactTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_locphoneTextBox.Text) Then
            ShipToC_locphoneTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_tolphoneTextBox.Text) Then
            ShipToC_tolphoneTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_locfaxphoneTextBox.Text) Then
            ShipToC_locfaxphoneTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ShipToC_mobilephoneTextBox.Text) Then
            ShipToC_mobilephoneTextBox.Text = System.DBNull.Value.ToString
        End If

        ' Good in black, Credit Alert in dark blue, and Credit Alert - LOCKED in dark red only
        ' when both flags are checked.
        BillingStatus.ForeColor = Color.Black
        BillingStatus.Text = "Good"

        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then

            BillingStatus.ForeColor = Color.DarkBlue
            BillingStatus.Text = "Credit Alert"

            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then
                BillingStatus.ForeColor = Color.DarkRed
                BillingStatus.Text = "Credit Alert - LOCKED"
            End If

        End If

        Call p_ProGressBar(False, "Retrieving Customer Data...", 0)
        v_WorkProGressBar.Hide()

        ' Select becomes available only when the account has a ship-to number, matching the
        ' ship-to check in p_ProcessSelection.
        If Not f_IsStringEmpty(ShipToC_shipnoTextBox.Text) Then
            CmdApply.Enabled = True

            CmdApply.Focus()
        End If

    End Sub
    ''' <summary>
    ''' These controls are hidden but stay bound. They still feed the credit checks, and the
    ''' account-number box still raises the TextChanged handler below.
    ''' </summary>
    Private Sub OrdCustList_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        BillingC_crdalertCheckBox.Visible = False
        BillingC_lockalertCheckBox.Visible = False
        C_custnoTextBox.Visible = False

    End Sub

    ''' <summary>
    ''' Runs the same checks as Select, whether or not CmdApply is enabled.
    ''' </summary>
    Private Sub ShipToDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ShipToDataGridView.RowHeaderMouseDoubleClick

        p_ProcessSelection()

    End Sub

    ''' <summary>
    ''' The box follows c_custno of the customer grid's current row. When the row changes, the
    ''' ship-to rows of the previous account are cleared and Select is disabled until an account is
    ''' loaded again.
    ''' </summary>
    Private Sub C_custnoTextBox_TextChanged(sender As Object, e As EventArgs) Handles C_custnoTextBox.TextChanged

        If ShipToBindingSource.Count > 0 Then
            CustomerDataSet.ShipTo.Clear()
            CmdApply.Enabled = False
        End If

    End Sub
End Class
