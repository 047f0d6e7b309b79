Imports System.Math
Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans the customer tables (Billing, ShipTo, History) and then the order tables (Master,
    ''' Details, Payment, Distribution) for rows whose HasErrors flag is set. Only the first bad row
    ''' found is reported, with its key value in v_Msg.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim bDataError As Boolean = False
        Dim cCustomertable As DataTable = CustomerDataSet.Billing
        For Each cCustomerrow As DataRow In cCustomertable.Rows
            If cCustomerrow.HasErrors = True Then
                v_Msg = "Customer Account Number (Billing) " & cCustomerrow("c_custno")
                bDataError = True
                Exit For
            End If
        Next cCustomerrow
        ' Each later table is scanned only if no earlier table had an error, so the order of these
        ' blocks decides which failure gets reported.
        If bDataError = False Then
            Dim cCustomershiptotable As DataTable = CustomerDataSet.ShipTo
            For Each cCustomershiptorow As DataRow In cCustomershiptotable.Rows
                If cCustomershiptorow.HasErrors = True Then
                    v_Msg = "Customer Account Number (ShipTo) " & cCustomershiptorow("c_custno")
                    bDataError = True
                    Exit For
                End If
            Next cCustomershiptorow
        End If
        If bDataError = False Then
            cCustomertable = CustomerDataSet.History
            For Each cCustomerrow As DataRow In cCustomertable.Rows
                If cCustomerrow.HasErrors = True Then
                    v_Msg = "Customer Account Number (History) " & cCustomerrow("c_custno")
                    bDataError = True
                    Exit For
                End If
            Next cCustomerrow
        End If
        If bDataError = False Then
            Dim cOrderstable As DataTable = OrdersDataSet.Master
            For Each cOrdersrow As DataRow In cOrderstable.Rows
                If cOrdersrow.HasErrors = True Then
                    v_Msg = "Order Number (Master) " & cOrdersrow("c_invno")
                    bDataError = True
                    Exit For
                End If
            Next cOrdersrow
        End If
        If bDataError = False Then
            Dim cOrdersDetailstable As DataTable = OrdersDataSet.Details
            For Each cOrdersDetailsrow As DataRow In cOrdersDetailstable.Rows
                If cOrdersDetailsrow.HasErrors = True Then
                    v_Msg = "Order Number (Details) " & cOrdersDetailsrow("c_invno")
                    bDataError = True
                    Exit For
                End If
            Next cOrdersDetailsrow
        End If
        ' Payment and Distribution rows are reported by customer number rather than by order
        ' number.
        If bDataError = False Then
            Dim cOrderstable As DataTable = OrdersDataSet.Payment
            For Each cOrdersrow As DataRow In cOrderstable.Rows
                If cOrdersrow.HasErrors = True Then
                    v_Msg = "Customer Account Number (Payment) " & cOrdersrow("c_custno")
                    bDataError = True
                    Exit For
                End If
            Next cOrdersrow
        End If
        If bDataError = False Then
            Dim cOrderstable As DataTable = OrdersDataSet.Distribution
            For Each cOrdersrow As DataRow In cOrderstable.Rows
                If cOrdersrow.HasErrors = True Then
                    v_Msg = "Customer Account Number (Distribution) " & cOrdersrow("c_custno")
                    bDataError = True
                    Exit For
                End If
            Next cOrdersrow
        End If
        ' One OK-only message covers every failure type and warns that the session's changes will
        ' be lost.
        If bDataError = True Then
            v_Msg &= vbCr & vbLf & _
                    "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If
    End Sub 'FindUpdErrors
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        p_PassValuesC(40, "")
        ' The prompt appears only when the queue flag is set. Answering No cancels the close
        ' before any state is reset or data set is cleared.
        If vp_HasNotPrintedQue = True Then
            Dim sReminder As String = "You may have orders in the Print Queue that has not printed..."
            Dim sAsk As String = "Are you sure? Exit without printing orders..."
            v_Msg = sReminder & vbCr & sAsk
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' The change flag and shared open and thread markers are reset before the data sets are
        ' emptied and the worker thread's references are released.
        vp_InputHasChg = False
        v_OpenFormsL(2) = False
        v_cThreadRunning(1) = False
        OrdersDataSet.Clear()
        SystemDataSet.Clear()
        InventoryDataSet.Clear()
        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing
    End Sub 'All_FormClosing
    ''' <summary>
    ''' Pending binding edits are discarded first. The Master and Details rows are then cleared, so
    ''' no half-edited order stays loaded before the inputs are locked.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        vp_InputHasChg = False
        MasterBindingSource.CancelEdit()
        DetailsBindingSource.CancelEdit()
        OrdersDataSet.Master.Clear()
        OrdersDataSet.Details.Clear()
        InputsOnOff(False)
        CmdsOnOff(True, False, False, False, False)
    End Sub 'CmdCancelEdit_Click
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        ' Both checks run before anything is written. Failing either one returns early, so the
        ' order, its type and status, and the balance stay unchanged.
        If vp_PostShipment = True Then
            If C_dteshipDateTimePicker.Value > vp_NextPeriodDate Then
                v_Msg = "You CANNOT Un-Post Shipments From the Next Period... You should CANCEL this Un-Post Process..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_dteconfirmDateTimePicker.Focus()
                Exit Sub
            End If
            If C_dteshipDateTimePicker.Value <= vp_LastPeriodDate Then
                v_Msg = "You CANNOT Un-Post Shipments From Previous Periods... You should CANCEL this Un-Post Process..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_dteconfirmDateTimePicker.Focus()
                Exit Sub
            End If
        End If
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        Dim iRecNum As String = C_invnoTextBox.Text
        ' A ship amount that is neither greater than nor less than zero turns off the shipping
        ' flag, so no shipping charge is kept for a zero amount.
        If f_IsGreaterThanZeroDec(C_shipamtTextBox.Text) = False And f_IsLessThanZeroDec(C_shipamtTextBox.Text) = False And C_shippingCheckBox.CheckState = CheckState.Checked Then
            C_shippingCheckBox.CheckState = CheckState.Unchecked
        End If
        ' The reversal runs only when both flags are set. The type text becomes "W", SubUpdOrdType
        ' is given "W" and "O", the status becomes "O", and the customer's balance is recalculated
        ' under vp_GLprogCode.
        If vp_PostMode = True AndAlso vp_PostShipment = True Then
            C_typeorderTextBox.Text = "W"
            SubUpdOrdType("W", "O")
            C_statcodeTextBox.Text = "O"
            Call f_SetUpCalBalance("AddCode", C_custnoTextBox.Text, vp_GLprogCode)
        End If
        ' EndEdit comes after the type and status text is written, so those values are part of the
        ' committed edit on the bound Master row.
        MasterBindingSource.EndEdit()
        ' After the edit is committed, the order is recorded for tracking. The inputs are then
        ' locked and TestTranCount runs.
        Call f_SetTrackOrdersAryUpd("AddCode", "0")
        InputsOnOff(False)
        CmdsOnOff(False, True, False, False, True)
        TestTranCount()
    End Sub 'CmdApply_Click
    ''' <summary>
    ''' Unlocks the inputs for editing, and sets the command buttons to match edit mode.
    ''' </summary>
    Private Sub CmdEdit_Click(sender As Object, e As EventArgs)
        CmdsOnOff(False, False, False, True, False)
        InputsOnOff(True)
    End Sub 'CmdEdit_Click
End Class
