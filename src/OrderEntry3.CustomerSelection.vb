Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the DetailKit rows of one invoice and sends each row's kit item, period, amount and
    ''' quantity to f_SetInvtItemAryUpd, formatted to two decimals.
    ''' </summary>
    Private Sub SubUpdateKitsInvty(ByVal ThisInvNo As String, ByVal ThisPeriod As String)
        Dim tmpTable As DataTable = Me.OrdersDataSet.DetailKit
        Dim tmpReason As String = ThisInvNo
        Dim tmpSubTotal As Decimal = 0
        Dim tmpQty As Decimal = 0
        Dim sPer As String = ThisPeriod
        Dim sInvID As String = ""
        For Each row As DataRow In tmpTable.Rows
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
            If row.RowState <> DataRowState.Deleted Then
                If row("c_invno") = tmpReason Then
                    sInvID = row("c_invtkeyid")
                    ' TryParse sets the value to 0 when it fails, so a bad cell counts as zero
                    ' rather than keeping the previous row's value.
                    Decimal.TryParse(row("c_subtotal"), tmpSubTotal)
                    Decimal.TryParse(row("c_aloc"), tmpQty)
                    ' Misc rows use the shipped quantity instead of the allocated one. For
                    ' example, aloc 5 and qtyship 3 on a Misc row sends 3.00.
                    If Trim(row("c_class")) = "Misc" Then
                        Decimal.TryParse(row("c_qtyship"), tmpQty)
                    End If
                    ' N2 formatting follows the current culture. For example, a subtotal of 1234.5
                    ' is sent as "1,234.50" where commas group thousands.
                    f_SetInvtItemAryUpd("AddCode", "3", sInvID, sPer, tmpSubTotal.ToString("N2"), tmpQty.ToString("N2"), "", "na", "na")
                End If
            End If
        Next
    End Sub

    Private Sub ShipToSetFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BillingC_custnoTextBox.TextChanged
        ShipToSetFilter()
    End Sub
    ''' <summary>
    ''' Runs whenever the billing customer number box changes. It narrows the ship-to grid to active
    ''' rows for that customer and decides whether a new order can be started.
    ''' </summary>
    Private Sub ShipToSetFilter()
        'this routine creates a shipto filter that allows us to find the ship-to 
        'information while creating a new order or even an update to an old order
        Try
            ' There is no wildcard, so this matches the customer number as typed. Single quotes
            ' are doubled so a name like O'Neil stays inside the string literal.
            Dim m_Filter As String = "(c_custno LIKE '" + BillingC_custnoTextBox.Text.Replace("'", "''") + "' AND c_active = True)"
            ' With an empty customer number, every active ship-to row is shown except those whose
            ' number matches this literal.
            Dim AllRows As String = "(c_custno NOT LIKE 'XXZXZ' AND c_active = True)"
            If BillingC_custnoTextBox.Text = "" Then
                ShipToBindingSource.Filter = AllRows
            Else
                ShipToBindingSource.Filter = m_Filter
            End If
            ' Any order-from contact picked for the previously selected account is dropped,
            ' because during a new order it comes from a ship-to double-click.
            If vp_AddingNewOrder = True Then
                C_orderfromTextBox.Text = "" 'this clears the orderfrom address
            End If
            ' The button starts disabled and is enabled only when the filter leaves at least one
            ' ship-to row. With no rows, a new order cannot be started.
            CmdSetShipTo.Enabled = False
            If ShipToBindingSource.Count > 0 Then
                CmdSetShipTo.Enabled = True
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' All three filter boxes share this handler, so typing in any of them reapplies the billing
    ''' filter.
    ''' </summary>
    Private Sub BillingSetFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_BillFilterCustNo.TextChanged, m_BillFilterName.TextChanged, m_TypeIDFilterPhone.TextChanged

        'This routine prevents an error if user types a space at the end
        If CType(sender, TextBox).Name.StartsWith("m_BillFilterName") Then
            ' When the name ends in a space, the filter is left unchanged. For example, "Acme "
            ' keeps the filter from "Acme", and "Acme C" applies the new one.
            Dim tmplen As Int16 = 0
            tmplen = Len(m_BillFilterName.Text)
            If tmplen > 0 Then
                If Mid(m_BillFilterName.Text, tmplen, 1) = " " Then
                    Exit Sub
                End If
            End If
        End If
        BillingSetFilter()
    End Sub
    ''' <summary>
    ''' Filters the billing grid by one box only, in priority order: name, then customer number,
    ''' then phone. It then enables the ship-to button when a billing customer number is shown.
    ''' </summary>
    Private Sub BillingSetFilter()
        ' Sets the Bindingsource filter expression based 
        ' on the text in the TextBox...

        If BillingDataGridView.Enabled = False Then
            Exit Sub 'this will stop the filter routine (to prevent an error)
        Else
            CmdSetShipTo.Enabled = False
            Try

                ' 0 = name, 1 = customer number, 2 = phone, 3 = all boxes empty. A later empty
                ' test changes the choice only if every earlier box was blank.
                Dim m_WhichFilter As Int16 = 0
                Dim m_WhatToFind As String = Trim(m_BillFilterName.Text)
                If Len(m_WhatToFind) = 0 Then
                    m_WhatToFind = Trim(m_BillFilterCustNo.Text)
                    m_WhichFilter = 1
                End If
                If Len(m_WhatToFind) = 0 Then
                    m_WhatToFind = Trim(m_TypeIDFilterPhone.Text)
                    m_WhichFilter = 2
                End If
                If Len(m_WhatToFind) = 0 Then
                    m_WhichFilter = 3
                End If

                ' Quotes are doubled and % is appended, so each filter is a prefix match. For
                ' example, a customer number of AB'1 becomes c_custno LIKE 'AB''1%'.
                m_WhatToFind = m_WhatToFind.Replace("'", "''")
                m_WhatToFind += "%"

                Dim m_Filter As String = ""
                Dim AllRows As String = "(c_custno NOT LIKE 'XXZXZZ' AND c_active = True)"
                If m_WhichFilter = 0 Then
                    m_Filter = "(c_active = True AND c_company LIKE '" + m_WhatToFind + "')"
                End If
                If m_WhichFilter = 1 Then
                    m_Filter = "(c_custno LIKE '" + m_WhatToFind + "' AND c_active = True)"
                End If
                If m_WhichFilter = 2 Then
                    m_Filter = "(c_locphone LIKE '" + m_WhatToFind + "' AND c_active = True)"
                End If
                ' When every box is blank, the filter falls back to all active rows except the
                ' literal customer number.
                If m_WhichFilter = 3 Then
                    BillingBindingSource.Filter = AllRows
                Else
                    BillingBindingSource.Filter = m_Filter
                End If

            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
            ' This check runs even after a filter error, so the button reflects whatever customer
            ' number the box shows afterwards.
            If ValidationUtilities.f_IsStringEmpty(BillingC_custnoTextBox.Text) = False Then
                CmdSetShipTo.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the selection, resolves the warehouse, enforces credit alerts, gets a new invoice
    ''' number, and adds the new Master row. Any refusal exits before AddNew, except a failed number
    ''' check, which cancels the added row.
    ''' </summary>
    Private Sub CmdSetShipTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetShipTo.Click
        Dim DefPassword As String = ""
        Dim WorkNo As String = ""
        Dim sOrderfrom As String = ""

        'This routine gets the Invoice Number for this new order 
        'then moves on to entering header/detail information

        'Is a Type Order Chosen?
        If vp_AddingNewOrder = True And Trim(CmdTypeOrder.Text) = "**Select**" Then
            v_Msg = "You must select a Type Order when creating a new order..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            CmdTypeOrder.Focus()
            Exit Sub
        End If

        'Is there a Default Bill-To setup on CFM?
        If vp_AddingNewOrder = True And ValidationUtilities.f_IsStringEmpty(ShipToC_shipnoTextBox.Text) Then
            v_Msg = "At least one ShipTo Account must be setup in CFM when creating a new order..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            m_BillFilterName.Focus()
            Exit Sub
        End If

        'User Warehouse Test
        Dim ThisWarehouse As String = Mid(ShipToC_misc5WarehouseTextBox.Text, 1, 3)
        Dim NoCode As Boolean = True
        Dim i_Loop As Short = 0
        ' Scans v_cWarehouseCodes from index 0 and stops at the first empty entry, at a match, or
        ' after index 99, so at most 100 entries are checked.
        Do
            If ValidationUtilities.f_IsStringEmpty(v_cWarehouseCodes(i_Loop)) Then
                Exit Do
            End If
            If Mid(v_cWarehouseCodes(i_Loop), 1, 3) = ThisWarehouse Then
                NoCode = False
                Exit Do
            End If
            i_Loop += 1
            If i_Loop > 99 Then
                Exit Do
            End If
        Loop

        ' Answering Yes switches to the logged-in warehouse, the first three characters of
        ' v_CompNo. That makes the next mismatch prompt impossible for this order.
        If vp_AddingNewOrder = True And NoCode = True Then
            v_Msg = "WAREHOUSE ALERT - This account has no default Warehouse setup or the " & _
            "Warehouse is not active... This order will be created for Default Warehouse - " & _
            Mid(v_CompNo, 1, 3) + "... Do you want to continue to create this order?"
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                m_BillFilterName.Focus()
                Exit Sub
            End If
            ThisWarehouse = Mid(v_CompNo, 1, 3)
        End If

        ' Here Yes keeps the account's warehouse and No falls back to the logged-in one. Either
        ' way the order continues.
        If vp_AddingNewOrder = True And ThisWarehouse <> Mid(v_CompNo, 1, 3) Then
            v_Msg = "WAREHOUSE ALERT - This Account's Default Warehouse " & ThisWarehouse & _
            " is not the Warehouse that you're logged into... If you Select NO, this order will be created for your Default Warehouse - " & _
            Mid(v_CompNo, 1, 3) + "... Do you want to continue to create this order for Warehouse " + ThisWarehouse + "?"
            v_MsgIcon = 3
            Call p_GetYesNo()
            If v_ans = "No" Then
                ThisWarehouse = Mid(v_CompNo, 1, 3)
            End If
        End If

        ' The credit checks are not limited to new orders. The lock prompt is only reached when
        ' the credit alert is also checked.
        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then
            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then

                v_Msg = "CREDIT ALERT LOCK - This account has been put on credit hold lockdown... " & _
                         "Please contact Administrator for the Allow Credit Lock Password... Do you want " & _
                         "to continue to create this order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then Exit Sub

                ' GLUpdates is opened modally with the SetPassword12 flag. After it closes, the
                ' password is read back from f_ReturnValuesC(12, 1).
                Using OpenForm = New GLUpdates 'refers to the Form 
                    OpenForm.ReceiveVars("SetPassword12") 'Set the request flag in the child form
                    OpenForm.TopLevel = True
                    OpenForm.ShowDialog() 'show form modally to this user
                End Using 'closes/disposes-of the Form
                DefPassword = f_ReturnValuesC(12, 1)

                Dim strMessage As String = "Please enter the Allow Credit Lock Password:"
                Dim strTitle As String = "On Hold Lockdown Security"
                Dim strDefault As String = ""
                ' The 44th character of v_UsersOptions decides whether the input box is pre-filled
                ' with that password.
                If GetChar(v_UsersOptions, 44) = "Y" Then
                    strDefault = DefPassword
                End If

                ' The entry must match exactly, case included. A mismatch or a cancelled input box
                ' stops the order.
                If Not InputBox(strMessage, strTitle, strDefault) = DefPassword Then
                    v_Msg = "Invalid Password... This process requires a unique password for security reasons... " & _
                            "Please contact Administrator for that password..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Exit Sub
                End If

            Else
                v_Msg = "CREDIT ALERT - This account has been put on credit alert... Do you " & _
                        "want to continue to create this order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then Exit Sub

            End If

        End If

        'define the warehouse
        p_PassValuesC(9, ThisWarehouse)

        'allocate a new invoice number here
        Using OpenForm = New MiscUpdates 'refers to the Form 
            ' The warehouse was just passed in slot 9. After MiscUpdates closes, the allocated
            ' number is read back from the same slot.
            OpenForm.ReceiveVars("WorkNo") 'Set the request flag in the child form
            OpenForm.TopLevel = True
            OpenForm.ShowDialog() 'show form modally to this user
        End Using 'closes/disposes-of the Form
        WorkNo = f_ReturnValuesC(9, 1)
        ' A result starting with NOGOOD means no number was allocated. The screen returns to
        ' browse mode on the Header tab with no row added.
        If Mid(WorkNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            vp_AddingNewOrder = False
            Call CmdsOnOff(True, True, False, False)
            Call InputsOnOff(False)
            Call SetTabsOnOff(True, False, False, False, False, False, False)
            TabControl1.SelectedTab = Header
            Exit Sub
        End If

        'Save Orderfrom address
        sOrderfrom = Trim(C_orderfromTextBox.Text)

        ' AddNew to the bindingsource causes a new row in the underly-ing table
        MasterBindingSource.AddNew()
        ' The contact is captured before AddNew and written back after it, so the order-from value
        ' chosen on the ship-to grid carries into the new order.
        C_orderfromTextBox.Text = sOrderfrom
        C_invnoTextBox.Text = f_ReturnValuesC(9, 1)
        ' Only the first character of the chosen type is stored. For example, "W - Will Call"
        ' stores "W".
        C_typeorderTextBox.Text = Mid(CmdTypeOrder.Text, 1, 1)
        C_statcodeTextBox.Text = "O"
        C_warehouseTextBox.Text = ThisWarehouse

        'Set up shipto variables
        SetUpShipToVars(True)

        'so the user will see the hot notes while creating this new order
        If v_cWareHouseOpt(6) = True And ValidationUtilities.f_IsStringEmpty(ShipToC_hotnotesTextBox.Text) = False Then
            v_Msg = "HotNotes - " & Trim(ShipToC_hotnotesTextBox.Text)
            v_MsgIcon = 4
            Call p_GetOkOnly()
        End If

        'Is everything ok for this new order other than hotnotes?
        If v_TestInvNoID("nothing") = False Then
            ' Cancelling the edit discards the row that AddNew created, so a bad or duplicate
            ' number leaves no new order behind.
            Me.MasterBindingSource.CancelEdit()
            vp_AddingNewOrder = False
            Call CmdsOnOff(True, True, False, False)
            Call InputsOnOff(False)
            Call SetTabsOnOff(True, False, False, False, False, False, False)
            TabControl1.SelectedTab = Header
            Exit Sub
        End If

        'show the ship-to customer number and ship-to info on screen
        vp_AddingNewOrderSet = True
        ' TestShippingAuto is called only when f_IsThisCharPresent reports a match for the type
        ' code against "WQ".
        If f_IsThisCharPresent("WQ", C_typeorderTextBox.Text) = True Then
            TestShippingAuto()
        End If
        vp_InputHasChg = True
        ' Only Save is left enabled, so the user must finish or save the new order before doing
        ' anything else.
        Call CmdsOnOff(False, False, False, True) '"Save" only
        Call InputsOnOff(True)
        C_termsComboBox.Focus()
        Call SetTabsOnOff(True, False, False, False, False, False, False)
        TabControl1.SelectedTab = Header

    End Sub

    ''' <summary>
    ''' Returns False, after one message, when the invoice number has other than letters and digits,
    ''' or when a non-deleted Master row already uses it. The format check runs first, and the
    ''' duplicate scan is skipped if it fails.
    ''' </summary>
    Function v_TestInvNoID(ByVal IsGood As String) As Boolean
        'This routine tests for valid Invoice Numbers (v_NewInvID)

        'check if all is valid
        v_TestInvNoID = True

        'Does it have letters and numbers only
        If ValidationUtilities.f_IsValidID8ad(C_invnoTextBox.Text) = False Then
            v_Msg = "Invalid Order Number - Must be 0-9,A-Z... please contact System Administrator..." & _
            Chr(13) & C_invnoTextBox.Text 'popup msg line 1, line 2
            v_MsgIcon = 3
            Call p_GetOkOnly()
            v_TestInvNoID = False
        End If

        'Does it exist?
        If v_TestInvNoID = True Then
            ' The comparison is exact. For example, an entry of "A100" does not match a stored
            ' "A100 " with a trailing space.
            For Each row As DataRow In OrdersDataSet.Master.Rows
                If row.RowState <> DataRowState.Deleted Then
                    If (row("c_invno") = C_invnoTextBox.Text) Then
                        v_Msg = "Order Number already exist.. " & _
                        "please contact System Administrator..." & _
                                Chr(13) & C_invnoTextBox.Text 'popup msg line 1, line 2
                        v_MsgIcon = 1
                        Call p_GetOkOnly()
                        v_TestInvNoID = False
                        Exit For
                    End If
                End If
            Next
        End If

    End Function

    ''' <summary>
    ''' When adding a new order, only the screen values and the order-from contact are set.
    ''' Otherwise SetUpShipToVars(True) is called for the current order.
    ''' </summary>
    Private Sub ShipToDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ShipToDataGridView.RowHeaderMouseDoubleClick
        'This routine sets the ship-to information on the screen (top of screen)

        If vp_IsTabLoading = False Then
            If ShipToDataGridView.Enabled = True Then
                If vp_AddingNewOrder = True Then
                    'Do not update wsorder table, only text box
                    SetUpShipToVars(False)
                    C_orderfromTextBox.Text = ShipToC_contactTextBox.Text
                Else
                    'Set up shipto variables
                    SetUpShipToVars(True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the status label from the selected account's alert boxes. The lock box only
    ''' matters when the credit alert is also checked, so lock-only shows "Good".
    ''' </summary>
    Private Sub BillingDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles BillingDataGridView.SelectionChanged
        If vp_IsTabLoading = False Then
            If BillingDataGridView.Enabled = True Then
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
                ' Refresh repaints the label at once instead of waiting for the next paint.
                BillingStatus.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The double-click and SetUpShipToVars also change this box. The apply call is skipped while a
    ''' new order is being added, because Save handles it then.
    ''' </summary>
    Private Sub C_orderfromTextBox_TextChanged(sender As Object, e As EventArgs) Handles C_orderfromTextBox.TextChanged
        If vp_InputHasChg = True And vp_AddingNewOrder = False Then
            'applybutton turns on the save function of the master (and kituser)
            p_SetApplyMast()
        End If
    End Sub
End Class
