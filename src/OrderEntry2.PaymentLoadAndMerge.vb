Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The payment-entry state machine. The reference and amount boxes validate on Leave, then lock
    ''' and open the type and note fields. The apply amount fills in a suggested discount and the
    ''' new open balance. The discount box runs on Validated rather than Leave, and it is the only
    ''' place here that enables CashCmdApply. Every check does nothing unless vp_InputHasChg2 is
    ''' True.
    ''' </summary>
    Private Sub CashAnyText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_refnoTextBox.Leave, CashC_amtpaidTextBox.Leave, C_DistamtpaidTextBox.Leave, C_DistdiscamtTextBox.Validated
        If vp_InputHasChg2 = True Then
            ' The cast assumes every sender is a TextBox; each branch below is chosen by the
            ' prefix of the control's name.
            Dim t_NameOfBox As String = CType(sender, TextBox).Name
            If t_NameOfBox.StartsWith("CashC_refnoTextBox") Then
                If f_IsStringEmpty(CashC_refnoTextBox.Text) Then
                    v_Msg = "You should enter something as a Reference to this payment transaction..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    CashC_refnoTextBox.Focus()
                End If
            End If
            If t_NameOfBox.StartsWith("CashC_amtpaidTextBox") Then
                If f_IsGreaterThanZeroDec(CashC_amtpaidTextBox.Text) = False Then
                    v_Msg = "Payment Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    CashC_amtpaidTextBox.Focus()
                Else
                    ' With nothing applied yet, the whole payment is still open. Locking the
                    ' reference and amount here means they can only be reopened by leaving the
                    ' date picker again.
                    CashC_openbalTextBox.Text = CashC_amtpaidTextBox.Text
                    CashC_refnoTextBox.Enabled = False
                    CashC_amtpaidTextBox.Enabled = False
                    CashC_typeComboBox.Enabled = True
                    CashC_noteTextBox.Enabled = True
                    CashC_typeComboBox.Focus()
                End If
            End If
            If t_NameOfBox.StartsWith("C_DistamtpaidTextBox") Then
                ' Any change to the apply amount resets the post-remainder option; only a valid
                ' discount pass can enable it again.
                m_Pay6250CheckBox.CheckState = CheckState.Unchecked
                m_Pay6250CheckBox.Enabled = False
                If f_IsGreaterThanZeroDec(C_DistamtpaidTextBox.Text) = False Then
                    v_Msg = "Apply Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    C_DistamtpaidTextBox.Focus()
                Else
                    ' ************************** Local Variables Being Defined **************************************
                    Dim c_Payment As Decimal = 0.0
                    Dim c_InvBal As Decimal = 0.0
                    Dim c_Disbursement As Decimal = 0.0
                    Dim c_Discount As Decimal = 0.0
                    Dim c_NewOpenAmt As Decimal = 0.0
                    ' *********************************************************************************************
                    Decimal.TryParse(CashC_amtpaidTextBox.Text, c_Payment)
                    ' TryParse leaves a value at 0 when its text does not parse, so an unreadable
                    ' invoice balance makes any positive apply amount fail the first check below.
                    Decimal.TryParse(m_Payibal.Text, c_InvBal)
                    Decimal.TryParse(C_DistamtpaidTextBox.Text, c_Disbursement)
                    ' The apply amount is checked against the invoice balance first, so when both
                    ' limits are exceeded the user sees the invoice-balance message.
                    If c_Disbursement > c_InvBal Then
                        v_Msg = "Apply Amount cannot be greater then Invoice Balance..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                        C_DistamtpaidTextBox.Focus()
                    ElseIf c_Disbursement > c_Payment Then
                        v_Msg = "Apply Amount cannot be greater then the Payment Amount..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                        C_DistamtpaidTextBox.Focus()
                    Else
                        ' For example, a payment of 500.00 and an invoice balance of 300.00 with
                        ' 250.00 applied gives an open amount of 250.00 and a suggested discount
                        ' of 50.00.
                        c_NewOpenAmt = c_Payment - c_Disbursement
                        ' The suggested discount is whatever part of the invoice balance the
                        ' applied amount leaves unpaid, so by default the invoice is closed in
                        ' full. The balance box is set to 0.00 to match.
                        c_Discount = c_InvBal - c_Disbursement
                        C_DistdiscamtTextBox.Text = c_Discount.ToString("N2")
                        CashC_openbalTextBox.Text = c_NewOpenAmt.ToString("N2")
                        m_PayInvBalance.Text = "0.00"
                        ' Apply stays off until the discount box is validated, and that step
                        ' recomputes the real remaining invoice balance.
                        If CashCmdApply.Enabled Then
                            CashCmdApply.Enabled = False
                        End If
                    End If
                End If
            End If
            ' Runs on Validated. A discount of zero passes the first check here, but the
            ' apply-amount branch above rejects an apply amount of zero.
            If t_NameOfBox.StartsWith("C_DistdiscamtTextBox") Then
                If f_IsLessThanZeroDec(C_DistdiscamtTextBox.Text) Then
                    v_Msg = "Discount Amount must be a positive value..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    C_DistdiscamtTextBox.Focus()
                Else
                    ' ************************** Local Variables Being Defined **************************************
                    Dim c_Payment As Decimal = 0.0
                    Dim c_InvBal As Decimal = 0.0
                    Dim c_Disbursement As Decimal = 0.0
                    Dim c_Discount As Decimal = 0.0
                    Dim c_NewInvBal As Decimal = 0.0
                    ' *********************************************************************************************
                    Decimal.TryParse(CashC_amtpaidTextBox.Text, c_Payment)
                    Decimal.TryParse(m_Payibal.Text, c_InvBal)
                    Decimal.TryParse(C_DistamtpaidTextBox.Text, c_Disbursement)
                    Decimal.TryParse(C_DistdiscamtTextBox.Text, c_Discount)
                    ' Continuing the example, a discount of 50.00 passes both checks because 50.00
                    ' + 250.00 is not greater than 300.00; a discount of 60.00 would fail the
                    ' second check.
                    If c_Discount > c_InvBal Then
                        v_Msg = "Discount Amount cannot be greater then Invoice Balance..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                        C_DistdiscamtTextBox.Focus()
                    ElseIf c_Discount + c_Disbursement > c_InvBal Then
                        v_Msg = "Discount and Apply Amounts cannot be greater then the Invoice " & _
                                "Balance..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                        C_DistdiscamtTextBox.Focus()
                    Else
                        ' Confirmation is asked only for a positive discount. Answering No returns
                        ' before the balance is updated or Apply is enabled.
                        If c_Discount > 0 Then
                            v_Msg = "Are you sure, Apply $" & Trim(C_DistdiscamtTextBox.Text) & " " & "Discount to this Invoice?"
                            v_MsgIcon = 2
                            p_GetYesNo()
                            If v_ans = "No" Then
                                C_DistdiscamtTextBox.Focus()
                                Return
                            End If
                        End If
                        ' From the example, 300.00 - (250.00 + 50.00) = 0.00.
                        c_NewInvBal = c_InvBal - (c_Disbursement + c_Discount)
                        m_PayInvBalance.Text = c_NewInvBal.ToString("N2")
                        Dim c_ReadyApply As Boolean = True
                        If f_IsLessThanZeroDec(CashC_amtpaidTextBox.Text) Then c_ReadyApply = False
                        ' When the first three characters of the payment type are "003" or "004",
                        ' the card name must be filled in before Apply can be enabled.
                        If (Mid(CashC_typeComboBox.Text, 1, 3) = "003" Or Mid(CashC_typeComboBox.Text, 1, 3) = "004") AndAlso f_IsStringEmpty(CashC_cardnameTextBox.Text) Then c_ReadyApply = False
                        If c_ReadyApply Then
                            ' The post-remainder option is offered only when payment money is left
                            ' over and the invoice is fully settled; with the example values (open
                            ' 250.00, invoice 0.00) it is enabled.
                            If f_IsGreaterThanZeroDec(CashC_openbalTextBox.Text) And c_NewInvBal = 0 Then
                                m_Pay6250CheckBox.Enabled = True
                            End If
                            CashCmdApply.Enabled = True
                            CashCmdApply.Focus()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Entering the payment date locks every payment input and command except Cancel, and clears
    ''' the validation gate, so a new entry always restarts from the date.
    ''' </summary>
    Private Sub CashC_dtepaidDateTimePicker_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_dtepaidDateTimePicker.Enter
        If vp_IsTabLoading = False Then
            ' While this is False, the Leave checks do not fire as the user moves around the
            ' locked fields.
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
        End If
    End Sub

    ''' <summary>
    ''' Leaving the date opens only the reference and amount boxes. The rest unlock step by step as
    ''' CashAnyText_Leave accepts each value.
    ''' </summary>
    Private Sub CashC_dtepaidDateTimePicker_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_dtepaidDateTimePicker.Leave
        If vp_IsTabLoading = False Then
            CashC_refnoTextBox.Enabled = True
            CashC_amtpaidTextBox.Enabled = True
            CashC_refnoTextBox.Focus()
            ' Set last, after the focus has already moved to the reference box.
            vp_InputHasChg2 = True
        End If
    End Sub

    ''' <summary>
    ''' Throws away the payment being entered along with its distribution row, then returns the form
    ''' to the state it has before an order is selected.
    ''' </summary>
    Private Sub CashCmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashCmdCancel.Click
        ' BindingSource.RemoveCurrent throws when there is no current item, so each binding source
        ' must hold a current row here.
        PaymentBindingSource.RemoveCurrent()
        DistributionBindingSource.RemoveCurrent()
        vp_InputHasChg2 = False
        ' The same command, input and tab reset is used after a merge and after a failed batch
        ' increment.
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        TabControl1.SelectedTab = Header
    End Sub

    ''' <summary>
    ''' Asks for confirmation, runs the GLUpdates dialog with "BatchNew", then reads the counter it
    ''' produced and puts it in the batch box.
    ''' </summary>
    Private Sub CmdNewBatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdNewBatch.Click
        v_Msg = "This will Increment the Payment Batch Counter, it cannot be " & _
                "recovered... Are you sure? Increment Batch Counter"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Return
        End If
        Dim t_Counter As String
        ' Using disposes the modal dialog once ShowDialog returns; the result is read afterwards
        ' through f_ReturnValuesC.
        Using v_MForm As New GLUpdates
            v_MForm.ReceiveVars("BatchNew")
            v_MForm.TopLevel = True
            v_MForm.ShowDialog()
        End Using
        t_Counter = f_ReturnValuesC(9, 1)
        ' A value starting with "NOGOOD" signals failure. In that case the form is reset as on
        ' Cancel and the batch box keeps its old text.
        If (Mid(t_Counter, 1, 6) = "NOGOOD") Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            vp_InputHasChg2 = False
            CmdsOnOff(True, True, False, False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            ' All active tabs are switched off here before the single tab flag below is set back
            ' on.
            SetActiveTabsOff()
            vp_TabsOnOff(2, 0) = True
            TabControl1.SelectedTab = Header
            Return
        End If
        CashC_batchTextBox.Text = t_Counter
    End Sub

    ''' <summary>
    ''' Moving into the note, card search, apply or discount fields disables Apply, so any edit has
    ''' to pass the discount check again before a payment can be applied.
    ''' </summary>
    Private Sub CashAnyText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_noteTextBox.Enter, CmdSchCrdCard.Enter, C_DistamtpaidTextBox.Enter, C_DistdiscamtTextBox.Enter
        If vp_InputHasChg2 = True AndAlso CashCmdApply.Enabled = True Then
            CashCmdApply.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Click runs after the box has toggled, so only a change to checked asks for confirmation.
    ''' Answering No unticks it, and unticking needs no confirmation.
    ''' </summary>
    Private Sub m_Pay6250CheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Pay6250CheckBox.Click
        If m_Pay6250CheckBox.CheckState = CheckState.Checked Then
            v_Msg = "You have selected to post the remaining payment balance to the 4250 " & _
                    "Over/Under Income Account... Rather than posting an Open Credit " & _
                    "(Liability) to this Customers Account... Are you sure? Post to the " & _
                    "4250 Account."
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                m_Pay6250CheckBox.CheckState = CheckState.Unchecked
            End If
            CashCmdApply.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Starts a full reload in the background. Commands stay off until the completion or failure
    ''' handler runs, and the form's tables are emptied first so that the merge fills them from
    ''' scratch.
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
        p_PassValuesC(12, "2")
        ' Positions 1 to 6 are "y", so all six tables merge; the digits in 7 to 12 can never match
        ' "y". Position 13 keeps its old value, and position 14 "L" sends completion to
        ' TrdMergeTables.
        m_DataTablesUpd = "yyyyyy789012" & Mid(m_DataTablesUpd, 13, 1) & "L" 'Last Char "L" = Full Load, out of the threaded async load...
        p_ProGressBar(True, "Loading Order Entry Data...", 8)
        ' Table names are passed to the loader by slot; "na" marks an unused slot.
        LoadDataThread1.WhatThread("OrderEntry", "Billing", "ShipTo", "Master", "Details", "Inventory", "BomKit", "na", "na", "na", "na", "na", "Load")
    End Sub
    ''' <summary>
    ''' Reloads part of the data for the key passed in. "S" refreshes Billing and BomKit, and "C"
    ''' refreshes Master and Details and clears the invoice, payment and history tables. Any other
    ''' code starts no load but still leaves the commands turned off.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        CmdsOnOff(False, False, False, False)
        p_PassValuesC(11, cKeyID)
        p_PassValuesC(12, "2")
        ' The "y" flags in positions 1 and 6 match the Billing and BomKit slots passed to the
        ' loader below.
        If Trim(cFileID) = "S" Then
            Me.CustomerDataSet.Billing.Clear()
            Me.InventoryDataSet.BomKit.Clear()
            m_DataTablesUpd = "y2345y789012" & Mid(m_DataTablesUpd, 13, 1) & "S" 'Last Char "S" = Sub Table Load, out of the threaded async load...
            p_ProGressBar(True, "Reloading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "Billing", "na", "na", "na", "na", "BomKit", "na", "na", "na", "na", "na", "Load")
        End If
        ' The "y" flags in positions 3 and 4 select Master and Details, and position 14 "C" makes
        ' TrdMergeSubTables repeat the reset that a full load performs.
        If Trim(cFileID) = "C" Then
            Me.OrdersDataSet.Invoice.Clear()
            Me.OrdersDataSet.Payment.Clear()
            Me.OrdersDataSet.Distribution.Clear()
            Me.OrdersDataSet.DetailKit.Clear()
            Me.CustomerDataSet.History.Clear()
            Me.OrdersDataSet.Master.Clear()
            Me.OrdersDataSet.Details.Clear()
            Me.OrdersDataSet.LostSales.Clear()
            m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "C" 'Last Char "C" = Sub Table Load, out of the threaded async load...
            p_ProGressBar(True, "Reloading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. It stores the returned data sets and then picks a merge by position
    ''' 14 of the load plan: "L" goes to TrdMergeTables, and "S" or "C" go to TrdMergeSubTables.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then 'Last Char "L" = Full Load, out of the threaded async load...
            ' The value passed as cFirstRun selects whether the first-run setup or the
            ' reposition-and-filter path runs.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then 'TabChange = yes...
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        If f_IsThisCharPresent("SC", Mid(m_DataTablesUpd, 14, 1)) Then TrdMergeSubTables()
        ' Cleared only after the merge has finished, so commands are not allowed back while tables
        ' are half merged.
        v_cThreadRunning(1) = False 'Allow Commands after the thread is completed...
    End Sub
    ''' <summary>
    ''' Any table failure stops the timer, releases the thread flag, hides the progress display and
    ''' closes the form. No partial data is kept.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
    ''' <summary>
    ''' Follows the same shutdown path as the error handler, but with a cancellation message.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False 'Allow Commands after the thread is cancelled...
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' These delegates match the handler signatures so each loader event can be re-posted to the
    ''' form with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' BeginInvoke queues the handler on the form's UI thread and returns immediately. The
        ' ByRef arguments travel as plain values inside the object array.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub

    ''' <summary>
    ''' Merges the loaded tables into the bound data sets, empties the invoice, payment and history
    ''' tables, and runs the "Empty" setups. The first run then sets defaults and lock terms; later
    ''' runs re-apply the filter and return to the remembered invoice.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finalizing Order Entry Load...", 0)
        ' Each table merges only when its position in the load plan holds "y". Its clone table is
        ' then emptied so the loaded rows are not held twice.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            Me.InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If
        ' These tables are not part of the full load, so they start empty after every full load.
        Me.OrdersDataSet.Invoice.Clear()
        Me.OrdersDataSet.Payment.Clear()
        Me.OrdersDataSet.Distribution.Clear()
        Me.OrdersDataSet.DetailKit.Clear()
        Me.CustomerDataSet.History.Clear()
        ' The same eight calls appear in the "C" branch of TrdMergeSubTables; a change to one list
        ' must be made in the other too.
        Call f_SetNewItemKeyID("Empty")
        Call f_SetUpDelete("Empty")
        Call f_SetUpBackOrd("Empty")
        Call PostInvHistory("Empty")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        Call f_SetUpKits("Empty", "", "")
        Call f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
        Call f_SetLostSalesAryUpd("Empty", "0")
        ' The first run resets the warehouse checkbox and the filter choice to their defaults and
        ' sets both sort orders. Later runs keep the user's filter state.
        If cFirstRun = True Then
            Call LoadShippingAddOn()
            m_SeeOnlyMyWarehouse.CheckState = CheckState.Unchecked
            m_FilterType.SelectedIndex = 0
            Call f_SetUpPrintUpd("Empty", False)
            vp_IsManualPrt = False
            Call LoadLockTerms()
            MasterBindingSource.Sort = "c_invno ASC"
            InventoryBindingSource.Sort = "c_itemno"
        Else
            Call f_SetUpPrintUpd("Empty", False)
            vp_IsManualPrt = False
            MasterBindingSource.Sort = "c_invno ASC"
            Call SetFilter()
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
        End If
        MasterDataGridView.Refresh()
        Call p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False
        FormHeader.Text = "Make Order Selection"
        InputsOnOff(False)
        CmdsOnOff(True, True, False, False)
        v_WorkProGressBar.Hide()
    End Sub
    ''' <summary>
    ''' Merges only the tables flagged "y", refreshing each grid as it goes. For a "C" reload it
    ''' also repeats the reset and reposition that a full load does after merging.
    ''' </summary>
    Private Sub TrdMergeSubTables()
        p_ProGressBar(False, "Finalizing Sub Table Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
            BillingDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
            ShipToDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
            MasterDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
            DetailsDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
            InventoryDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            Me.InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If
        Call p_ProGressBar(False, "Completed Process......", 0)
        ' An "S" reload skips this block, so the filter, sort, position and header are left as
        ' they were.
        If Mid(m_DataTablesUpd, 14, 1) = "C" Then
            Call f_SetNewItemKeyID("Empty")
            Call f_SetUpDelete("Empty")
            Call f_SetUpBackOrd("Empty")
            Call PostInvHistory("Empty")
            Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
            Call f_SetUpKits("Empty", "", "")
            Call f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
            Call f_SetLostSalesAryUpd("Empty", "0")
            MasterBindingSource.Sort = "c_invno ASC"
            Call SetFilter()
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
            vp_AllowSaveAll = False
            FormHeader.Text = "Make Order Selection"
        End If
        ' The progress display is hidden on both paths, but CmdsOnOff is not called here.
        v_WorkProGressBar.Hide()
    End Sub

End Class
