Partial Class ShipOrders
    Inherits System.Windows.Forms.Form


    'UPDATE GL MODULE IF SHIPMENTS

    ''' <summary>
    ''' Runs before the form closes. If unprinted orders may be queued, the user is asked to
    ''' confirm. A "No" cancels the close and skips every cleanup step below. Otherwise it resets
    ''' the change flag, clears the two shared flag slots, empties all three datasets and drops the
    ''' load thread's references to its worker and to this form.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        p_PassValuesC(40, "")
        If vp_HasNotPrintedQue = True Then
            v_Msg = "You may have orders in the Print Queue that has not printed..." +
                     vbCr + "Are you sure? Exit without printing orders..."
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                ' Setting Cancel keeps the form open with its data and flags untouched, so the
                ' user can still print.
                e.Cancel = True
                Exit Sub
            End If
        End If
        vp_InputHasChg = False
        v_OpenFormsL(2) = False
        v_cThreadRunning(1) = False
        Me.OrdersDataSet.Clear()
        Me.SystemDataSet.Clear()
        Me.InventoryDataSet.Clear()
        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing
    End Sub

    ''' <summary>
    ''' Discards pending edits on both binding sources before clearing the Master and Details
    ''' tables, so no half-edited row is left loaded. It then locks the inputs and resets the
    ''' command buttons.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        vp_InputHasChg = False 'CANCEL EDIT
        Me.MasterBindingSource.CancelEdit()
        Me.DetailsBindingSource.CancelEdit()
        Me.OrdersDataSet.Master.Clear()
        Me.OrdersDataSet.Details.Clear()
        InputsOnOff(False)
        CmdsOnOff(True, False, False, False, False)
    End Sub

    ''' <summary>
    ''' Confirms or ships the current order. Date checks come first and can exit early. Order type,
    ''' status and totals are then updated, the row is committed and negative totals are refused.
    ''' Finally the order is tracked, the buttons are reset and the user may be offered open
    ''' credits.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        If vp_PostShipment Then
            ' The date must fall inside the current period: after vp_LastPeriodDate and no later
            ' than vp_NextPeriodDate. A date equal to vp_LastPeriodDate is rejected as previous
            ' period.
            If C_dteshipDateTimePicker.Value > vp_NextPeriodDate Then
                v_Msg = "You CANNOT Post Shipments Into Next Period... Set The Ship Date Into Current Period..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_dteshipDateTimePicker.Focus()
                Exit Sub
            End If
            If C_dteshipDateTimePicker.Value <= vp_LastPeriodDate Then
                v_Msg = "You CANNOT Post Shipments Into Previous Period... Set The Ship Date Into Current Period..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_dteshipDateTimePicker.Focus()
                Exit Sub
            End If
            ' This is a soft check on dates later than now or more than 10 days back. "Yes"
            ' returns to the screen for editing, while "No" accepts the date and continues.
            If C_dteshipDateTimePicker.Value > Date.Now.AddDays(+0) Or C_dteshipDateTimePicker.Value < Date.Now.AddDays(-10) Then
                v_Msg = "The Ship Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
                v_MsgIcon = 3
                p_GetYesNo()
                If v_ans = "Yes" Then Exit Sub
            End If
        Else
            ' The confirm branch applies the same period rules and soft range check to the confirm
            ' date instead of the ship date.
            If C_dteconfirmDateTimePicker.Value > vp_NextPeriodDate Then
                v_Msg = "You CANNOT Confirm Into Next Period... Set The Confirm Date Into Current Period..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_dteconfirmDateTimePicker.Focus()
                Exit Sub
            End If
            If C_dteconfirmDateTimePicker.Value <= vp_LastPeriodDate Then
                v_Msg = "You CANNOT Confirm Into Previous Period... Set The Confirm Date Into Current Period..."
                v_MsgIcon = 1
                p_GetOkOnly()
                C_dteconfirmDateTimePicker.Focus()
                Exit Sub
            End If
            If C_dteconfirmDateTimePicker.Value > Date.Now.AddDays(+0) Or C_dteconfirmDateTimePicker.Value < Date.Now.AddDays(-10) Then
                v_Msg = "The Confirm Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
                v_MsgIcon = 3
                p_GetYesNo()
                If v_ans = "Yes" Then Exit Sub
            End If
            ' Zeroing the balance here means the open-credits prompt at the end can only appear
            ' when posting a shipment.
            vp_OpenCreditBalance = 0
        End If
        ' Both flags are set before the negative-total check, which reverses them if the sale is
        ' refused.
        vp_AllowSaveAll = True
        vp_InputHasChg = False   'DONE CHANGE INPUT...

        Dim v_Invno As String = C_invnoTextBox.Text
        'HAS TO POST BFR UPDATING INV FILE

        If ValidationUtilities.f_IsGreaterThanZeroDec(C_shipamtTextBox.Text) = False And ValidationUtilities.f_IsLessThanZeroDec(C_shipamtTextBox.Text) = False _
               And C_shippingCheckBox.CheckState = CheckState.Checked Then C_shippingCheckBox.CheckState = CheckState.Unchecked

        ' Type, status, user and date fields change only in post mode. Otherwise only totals are
        ' recalculated and the row is committed.
        If vp_PostMode = True Then
            If vp_PostShipment Then    'POST SHIPMENT -----------------------------
                ' A type "R" order keeps its type. Any other type is forced to "S". Both are
                ' passed to SubUpdOrdType with "P", matching the status set just below.
                If C_typeorderTextBox.Text = "R" Then
                    SubUpdOrdType("R", "P")
                Else
                    C_typeorderTextBox.Text = "S"
                    SubUpdOrdType("S", "P")
                End If
                C_statcodeTextBox.Text = "P"
                ' Mid takes up to the first three characters of the selected user name, so a
                ' shorter name is stored whole.
                C_userspTextBox.Text = Mid(v_UserSelName, 1, 3)
                f_SetUpCalBalance("AddCode", C_custnoTextBox.Text, vp_GLprogCode)
                ' The closed date is stored as the text form of the ship date value.
                C_dteclosedTextBox.Text = CStr(C_dteshipDateTimePicker.Value)
                vp_LastPostDte = C_dteshipDateTimePicker.Value
            Else
                ' Confirming always sets type "C", passes "O" to SubUpdOrdType and records the
                ' confirming user's first three characters.
                C_typeorderTextBox.Text = "C"
                SubUpdOrdType("C", "O")
                C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
                vp_LastConfirmDte = C_dteconfirmDateTimePicker.Value
            End If
            CalTermsDueDate()
            Dim v_Printed As CheckState = m_PrintCheckBox.CheckState
            SubLostSales(C_invnoTextBox.Text)
        End If

        'RE-CALCULATE TOTAL SALES IF ANY CHANGE AFTER PRINTOUT -------
        If vp_UpdTotals = True Then
            'WHEN UPDATE SALES MUST UPDATE ALSO TOTAL UNITS SOLD IN PRODUCT FILE
            SetDiscountQtys("Empty")
            ' Quantities are rebuilt in a fixed order: emptied, then shipment quantities in post
            ' mode only, then totals.
            If vp_PostMode = True Then SetDiscountQtys("ShipMent")
            SetDiscountQtys("Total")
            ' The discount or price change flag decides the argument passed to ReCalTotal.
            If vp_DiscPriceChg = True Then
                ReCalTotal(True)
            Else
                ReCalTotal(False)
            End If
        End If
        AddDefCreditCard()
        ' Commits the bound control values to the Master row before the total is checked.
        Me.MasterBindingSource.EndEdit()
        ' A negative total is refused. The flags mark the input as still changed and block saving,
        ' and Apply is disabled. It returns before tracking and the button reset, while the field
        ' changes made above stay in the committed row.
        If ValidationUtilities.f_IsLessThanZeroDec(C_totsaleTextBox.Text) = True Then
            v_Msg = "You CANNOT Confirm or Ship Sales with a Negative Value... Use Returns or Credit Memo to give Open Credits..."
            v_MsgIcon = 1
            p_GetOkOnly()
            vp_AllowSaveAll = False
            vp_InputHasChg = True
            CmdApply.Enabled = False
            Return
        End If
        f_SetTrackOrdersAryUpd("AddCode", "0")
        InputsOnOff(False)
        CmdsOnOff(False, True, False, False, True)
        TestTranCount()
        vp_CallOpenCredits = False
        ' The prompt needs a positive balance and "Y" as the 19th character of v_UserDefaults. A
        ' "Yes" only sets vp_CallOpenCredits, which is cleared on every successful apply.
        If vp_OpenCreditBalance > 0 And Mid(v_UserDefaults, 19, 1) = "Y" Then
            v_Msg = "This Account has Open Credits of - " + vp_OpenCreditBalance.ToString("N2") + " Do you want to Apply Open Credits?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "Yes" Then vp_CallOpenCredits = True
        End If

    End Sub

    ''' <summary>
    ''' Switches the screen into editing by setting the command buttons and unlocking the inputs.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click

        CmdsOnOff(False, False, False, True, False)
        InputsOnOff(True)

    End Sub

End Class
