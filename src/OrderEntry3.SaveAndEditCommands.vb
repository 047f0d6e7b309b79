Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Polls while the background load started by a save phase is running, then hands control to
    ''' the next phase. vp_TimerCall picks that phase: "1" runs the database updates and "2" runs
    ''' printing and cleanup. The interval is set to 500 ms in CmdSaveAll_Click and is never
    ''' changed. A limit of 600 ticks therefore allows about 300 seconds before the timeout message
    ''' closes the form.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A tick that arrives after a phase has turned the flag off just stops the timer.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1

        If v_cThreadRunning(1) = True Then
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = MsgIconEn.Alert
                p_GetOkOnly()
                Me.Close()
            End If
            ' Keeps waiting. A phase runs only on a tick where the thread flag is clear.
            Exit Sub
        End If

        Select Case vp_TimerCall
            Case "1"
                CmdSaveAll_SubUpdate2()
            Case "2"
                CmdSaveAll_SubUpdate3()
        End Select
    End Sub


    ''' <summary>
    ''' Starts the save in three steps: confirm, start a background sub-table load with mode "S",
    ''' then let Timer1 run CmdSaveAll_SubUpdate2 once that load has finished.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        ' Cleared so that a success flag left by an earlier save cannot trigger printing.
        vp_TimerCallPrint = False
        v_Msg = v_SaveMessage
        v_MsgIcon = MsgIconEn.Info
        ' The tenth character of v_UserDefaults decides whether the user must confirm. Any other
        ' value saves without asking.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If
        If v_ans = "Yes" Then

            ' Only one load on slot 1 may run at a time, so a save is refused while one is still
            ' running.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = MsgIconEn.Alert
                p_GetOkOnly()
                Exit Sub
            End If

            TrdLoadSubTables("nothing", "S")

            ' Counter and phase are reset so the tick handler starts its timeout count from zero
            ' and runs the database phase first.
            Timer1.Interval = 500
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Writes every pending change for the session. The subsidiary updates first adjust the
    ''' in-memory tables. The data sets and arrays are then written in a fixed order: orders, print
    ''' queue, inventory, customers, customer balances, order tracking and finally the general
    ''' journal. vp_TimerCallPrint records success. Only when it stays True is the second background
    ''' load started and the print phase scheduled.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate2()
        ' The timer is stopped first so that no tick can re-enter while modal dialogs inside the
        ' save are pumping messages.
        vp_TimerOnOff = False
        Timer1.Enabled = False
        vp_TimerCallPrint = True

        Dim n As Integer
        Try
            p_ProGressBar(True, "Initializing All Order Entry Updates...", 5)

            UnFilterAll(True)

            SubUpdateBackOrder()
            SubUpdateInvt()
            SubUpdateInvoice()
            SubUpdateCust()
            SubUpdateHistory()
            SubUpdateKits()

            f_SetLostSalesAryUpd("Update", "0")

            p_ProGressBar(False, "Updating Orders Database...", 1)
            ' Orders are written before the print queue, inventory and customer writes. An
            ' exception here jumps to the Catch, so none of the later stores is written.
            Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)

            SubUpdPrtQue()

            p_ProGressBar(False, "Updating Inventory Database...", 2)
            f_SetInvtItemAryUpd("Update", "na", "na", "na", "na", "na", "na", "na", "na")

            p_ProGressBar(False, "Updating Customer Database...", 3)
            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)

            p_ProGressBar(False, "Updating Customer Balance Data...", 4)
            SubUpdCustBal()

            f_SetTrackOrdersAryUpd("Update", "O")

            ' The journal is posted only when its first cell holds an entry.
            If f_IsStringEmpty(v_GLjournalAry(0, 0)) = False Then
                ' Hidden so that the retry prompts are not covered by the progress window.
                v_WorkProGressBar.Hide()
                ' Allows up to six attempts, n = 0 to 5. Each pass marks the journal value "GOOD"
                ' before calling SubUpdJournal, and a "NOGOOD" flag afterwards means the post
                ' failed. After a failed pass 0 to 4 the user may retry or stop with No. A failure
                ' on pass 5 shows the final alert and the loop ends.
                For n = 0 To 5
                    p_PassValuesC(GetCartOrJournalEN.GLjournalValue, "GOOD")
                    SubUpdJournal()
                    If Trim(f_ReturnValuesC(GetCartOrJournalEN.GLjournalValue, GetAryValueEN.GLJournalPosTestFlag)) <> "NOGOOD" Then Exit For
                    If n < 5 Then
                        v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                        v_MsgIcon = MsgIconEn.Info
                        p_GetYesNo()
                        If v_ans = "No" Then Exit For
                    Else
                        v_Msg = "Unable to update General Journal, you should record this transaction... This transaction will have to be manually entered in the General Journal... Please contact System Administrator..."
                        v_MsgIcon = MsgIconEn.Alert
                        p_GetOkOnly()
                    End If
                Next
            End If

        Catch ex As Exception
            ' Any exception in the chain lands here. FindUpdErrors names the first row that holds
            ' errors, and clearing vp_TimerCallPrint means no reload and no print phase are
            ' scheduled.
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            FindUpdErrors()
            vp_TimerCallPrint = False
        End Try

        If vp_TimerCallPrint = True Then
            ' The second load also uses slot 1, so it is refused while a load is still running.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = MsgIconEn.Alert
                p_GetOkOnly()
                vp_TimerCallPrint = False
                Exit Sub
            End If

            ' Starts a mode "C" load. When it finishes, the tick handler runs
            ' CmdSaveAll_SubUpdate3.
            TrdLoadSubTables("nothing", "C")

            vp_TimerCall = "2"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Final phase. It prints the queued orders only if the save phase succeeded, then empties the
    ''' print setup and turns the command buttons back on, whether or not anything was printed.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate3()
        ' Stopped before printing so that a later tick cannot run this phase twice.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        If vp_TimerCallPrint = True Then
            SubPrtOrders()
        End If

        f_SetUpPrintUpd("Empty", False)
        vp_IsManualPrt = False

        CmdsOnOff(True, True, False, False)
    End Sub


    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' The current order number is kept before the reload replaces the bound data.
        vp_KeyIDpointer = C_invnoTextBox.Text

        ' The prompt appears only when changes are pending. With nothing unsaved, the reload
        ' starts at once.
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = MsgIconEn.Question
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = MsgIconEn.Alert
            p_GetOkOnly()
            Exit Sub
        End If

        ' Set before TrdLoadTables starts the reload of all tables.
        m_DataTablesUpd = "123456789012FL"
        TrdLoadTables()
    End Sub


    Private Sub f_LoadData(ByRef cFirstTime As Boolean)
    End Sub

    ''' <summary>
    ''' Runs after a failed save. It checks the customer tables (Billing, ShipTo, History) and then
    ''' the order tables (Master, Details, Payment, Distribution), in that order. It reports only
    ''' the first row whose HasErrors is set, naming that row's account or order number. If no row
    ''' has errors, no message is shown.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim cFoundErr As Boolean = False
        For Each RecRtn As DataRow In CustomerDataSet.Billing.Rows
            If RecRtn.HasErrors Then
                v_Msg = "Customer Account Number (Billing) " & RecRtn.Item("c_custno")
                cFoundErr = True
                Exit For
            End If
        Next
        If cFoundErr = False Then
            For Each RecRtn As DataRow In CustomerDataSet.ShipTo.Rows
                If RecRtn.HasErrors Then
                    v_Msg = "Customer Account Number (ShipTo) " & RecRtn.Item("c_custno")
                    cFoundErr = True
                    Exit For
                End If
            Next
        End If
        If cFoundErr = False Then
            For Each RecRtn As DataRow In CustomerDataSet.History.Rows
                If RecRtn.HasErrors Then
                    v_Msg = "Customer Account Number (History) " & RecRtn.Item("c_custno")
                    cFoundErr = True
                    Exit For
                End If
            Next
        End If
        If cFoundErr = False Then
            For Each RecRtn As DataRow In OrdersDataSet.Master.Rows
                If RecRtn.HasErrors Then
                    v_Msg = "Order Number (Master) " & RecRtn.Item("c_invno")
                    cFoundErr = True
                    Exit For
                End If
            Next
        End If
        If cFoundErr = False Then
            For Each RecRtn As DataRow In OrdersDataSet.Details.Rows
                If RecRtn.HasErrors Then
                    v_Msg = "Order Number (Details) " & RecRtn.Item("c_invno")
                    cFoundErr = True
                    Exit For
                End If
            Next
        End If
        If cFoundErr = False Then
            For Each RecRtn As DataRow In OrdersDataSet.Payment.Rows
                If RecRtn.HasErrors Then
                    v_Msg = "Customer Account Number (Payment) " & RecRtn.Item("c_custno")
                    cFoundErr = True
                    Exit For
                End If
            Next
        End If
        If cFoundErr = False Then
            For Each RecRtn As DataRow In OrdersDataSet.Distribution.Rows
                If RecRtn.HasErrors Then
                    v_Msg = "Customer Account Number (Distribution) " & RecRtn.Item("c_custno")
                    cFoundErr = True
                    Exit For
                End If
            Next
        End If
        If cFoundErr = True Then
            ' The warning about lost changes is shown only when a row with errors was found.
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = MsgIconEn.Alert
            p_GetOkOnly()
        End If
    End Sub

    ''' <summary>
    ''' Asks before closing only when vp_AllowSaveAll shows unsaved changes, and answering No keeps
    ''' the form open. On close, the change flags and this form's entry in v_OpenFormsL are cleared
    ''' and the four data sets are emptied. The clones and thread references held here and in
    ''' LoadDataThread1 are also dropped.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = MsgIconEn.Question
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If

        vp_UpdTotals = False
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        v_OpenFormsL(2) = False
        ' Clears the slot 1 running flag so the slot is no longer seen as busy once this form is
        ' gone.
        v_cThreadRunning(1) = False

        Me.CustomerDataSet.Clear()
        Me.OrdersDataSet.Clear()
        Me.SystemDataSet.Clear()
        Me.InventoryDataSet.Clear()

        m_DataSetClone1 = Nothing
        m_DataSetClone2 = Nothing
        m_DataSetClone3 = Nothing
        LoadDataThread1.t_DataSetClone1 = Nothing
        LoadDataThread1.t_DataSetClone2 = Nothing
        LoadDataThread1.t_DataSetClone3 = Nothing
        LoadDataThread1.t_DataSetClone4 = Nothing
        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing


    End Sub

    ''' <summary>
    ''' Prepares for a new order. Filters are cleared and the add and post modes are reset. The
    ''' billing and ship-to grids and the customer search boxes are enabled and emptied, and the
    ''' first order type is selected. BillingSetFilter then runs with empty search text, and only
    ''' the ShipTo tab is opened, with focus in the name search.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click

        Call ClearFilter()

        vp_AddOn = False
        vp_PostShipment2 = False
        vp_AddingNewOrder = True
        vp_AddingNewOrderSet = False

        BillingDataGridView.Enabled = True
        ShipToDataGridView.Enabled = True

        CmdSetShipTo.Enabled = True
        CmdTypeOrder.Enabled = True
        m_BillFilterCustNo.Enabled = True
        m_BillFilterName.Enabled = True
        m_TypeIDFilterPhone.Enabled = True

        m_BillFilterCustNo.Text = ""
        m_BillFilterName.Text = ""
        m_TypeIDFilterPhone.Text = ""

        CmdTypeOrder.SelectedIndex = 0

        BillingSetFilter()

        vp_UpdTotals = False

        CmdsOnOff(False, False, False, True)
        SetTabsOnOff(True, False, False, True, False, False, False)

        SetActiveTabsOff()
        ' Sets row 2, index 3 of vp_TabsOnOff, matching the fourth flag passed to SetTabsOnOff
        ' above and the ShipTo tab selected next.
        vp_TabsOnOff(2, 3) = True
        TabControl1.SelectedTab = ShipTo
        m_BillFilterName.Focus()

    End Sub


    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Dim WorkTextBox As TextBox

        vp_AddOn = False
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        WorkTextBox = C_invnoTextBox
        Dim zC_invnoTextBox As String
        ' The order number is read before CancelEdit, because cancelling can move or drop the
        ' bound row and change what the text box shows.
        zC_invnoTextBox = WorkTextBox.Text

        MasterBindingSource.CancelEdit()

        ' The "R" call pairs with the "S" call made in SetEditUp when editing starts.
        Call CloneDetails("R", zC_invnoTextBox)

        ' A cancelled new order returns the user to the Header tab.
        If vp_AddingNewOrder Then
            TabControl1.SelectedTab = Header
        End If

        vp_AddingNewOrder = False

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)

        vp_FillDetails = False
        vp_PostShipment2 = False

        ' The filter is restored only when vp_ReSetFilter shows that one was set.
        If vp_ReSetFilter = True Then
            Call SetFilter(True)
        End If

    End Sub


    ''' <summary>
    ''' Commits the order being edited. When a post or confirm action is pending, it also moves the
    ''' order to its next type and status. The balance in C_ibalTextBox steers several branches, and
    ''' text that does not parse leaves zC_ibal at 0.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        Dim WorkTextBox As TextBox

        ' Negative totals are allowed only for returns, type "R". For any other type the Apply
        ' button is disabled and nothing is committed.
        If f_IsLessThanZeroDec(C_totsaleTextBox.Text) And C_typeorderTextBox.Text <> "R" Then
            v_Msg = "You CANNOT Create Orders with a Negative Value... Use Returns or Credit Memo to give Open Credits..."
            v_MsgIcon = MsgIconEn.Alert
            p_GetOkOnly()
            CmdApply.Enabled = False
            Exit Sub
        End If

        vp_HasDetailsChg = False

        ' From here on the session has unsaved work, so closing and refreshing will prompt.
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        Dim AllowPopUp As Boolean = True

        WorkTextBox = C_invnoTextBox
        Dim zC_invnoTextBox As String
        zC_invnoTextBox = WorkTextBox.Text

        Dim zC_ibal As New Decimal(0.0)
        Decimal.TryParse(C_ibalTextBox.Text, zC_ibal)

        ' A checked quote, type "Q", becomes type "W" and is dated today.
        If C_convquoteCheckBox.CheckState = CheckState.Checked And C_typeorderTextBox.Text = "Q" Then
            Call f_GetStrDate(True)
            C_dteaddedTextBox.Text = v_StrToDayDate
            C_typeorderTextBox.Text = "W"
            Call SubUpdOrdType("W", "O")
        End If

        ' The shipping flag is cleared when the amount is neither above nor below zero, for
        ' example "0.00".
        If f_IsGreaterThanZeroDec(C_shipamtTextBox.Text) = False And f_IsLessThanZeroDec(C_shipamtTextBox.Text) = False And C_shippingCheckBox.CheckState = CheckState.Checked Then
            C_shippingCheckBox.CheckState = CheckState.Unchecked
        End If

        ' vp_PostShipment2 marks a pending post or confirm, and vp_PostShipment chooses between
        ' them. Posting a return keeps type "R" and ends with status "C", confirmed on the ship
        ' date. Posting any other order makes it type "S" with status "P". Without
        ' vp_PostShipment, the order is confirmed as type "C".
        If vp_PostShipment2 = True Then
            If vp_PostShipment = True Then
                If C_typeorderTextBox.Text = "R" Then
                    Call SubUpdOrdType("R", "P")
                    C_useredTextBox.Text = "YYN"
                    ' For example, zC_ibal = -25.00 sets "NNN", while 0 or more keeps "YYN".
                    If zC_ibal < 0 Then
                        C_useredTextBox.Text = "NNN"
                    End If
                Else
                    C_typeorderTextBox.Text = "S"
                    Call SubUpdOrdType("S", "P")
                End If
                C_statcodeTextBox.Text = "P"
                ' Only the first three characters of the user name are stored, so "Admin" gives
                ' "Adm".
                C_userspTextBox.Text = Mid(v_UserSelName, 1, 3)
                Call f_SetUpCalBalance("AddCode", C_custnoTextBox.Text, vp_GLprogCode)
                C_dteclosedTextBox.Text = C_dteshipDateTimePicker.Value
                vp_LastPostDte = C_dteshipDateTimePicker.Value
                If C_typeorderTextBox.Text = "R" Then
                    C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
                    C_statcodeTextBox.Text = "C"
                    C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
                End If
            Else
                C_typeorderTextBox.Text = "C"
                Call SubUpdOrdType("C", "O")
                C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
                vp_LastConfirmDte = C_dteconfirmDateTimePicker.Value
            End If

            Call CalTermsDueDate()

            If m_PrintCheckBox.CheckState = CheckState.Checked Then
                Call f_SetUpPrintUpd("AddCode", True)
            End If

            Call SubLostSales(C_invnoTextBox.Text)
        Else
            ' A plain edit only stamps the editing user.
            C_useredTextBox.Text = Mid(v_UserSelName, 1, 3)
        End If

        vp_PostShipment2 = False

        Call AddDefCreditCard()

        ' EndEdit commits the fields set above to the Master row.
        MasterBindingSource.EndEdit()

        If vp_AddingNewOrder Then
            ' A new row is found again by its order number so that the binding points at it after
            ' EndEdit.
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", zC_invnoTextBox)
            ' New orders and add-ons call f_SetUpPrintUpd with True, and plain edits call it with
            ' False.
            Call f_SetUpPrintUpd("AddCode", True)
        Else
            If vp_AddOn Then
                Call f_SetUpPrintUpd("AddCode", True)
            Else
                Call f_SetUpPrintUpd("AddCode", False)
            End If
        End If

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)

        vp_FillDetails = False
        ' A new order goes straight into SetEditUp so its details can be entered, and the filter
        ' pop-up is suppressed.
        If vp_AddingNewOrder Then
            AllowPopUp = False
            Call SetEditUp()
        Else
            vp_AddingNewOrder = False
        End If
        vp_AddOn = False

        Call f_SetTrackOrdersAryUpd("AddCode", "0")

        ' A posted sale is written to invoice history. With a balance of exactly 0 it is closed at
        ' once with status "C" and committed again.
        If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" Then
            Call PostInvHistory("Invoice")
            If zC_ibal = 0 Then
                C_statcodeTextBox.Text = "C"
                MasterBindingSource.EndEdit()
            End If
        End If
        ' With Post Payment checked, a posted sale still at status "P" sends the user to the
        ' Payment tab for its billing account, with the other commands turned off.
        If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" And m_PostPaymentCheckBox.CheckState = CheckState.Checked Then
            vp_PaymentPosted = False
            vp_PaymentLoaded = False
            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
            vp_InputHasChg2 = False

            CmdsOnOff(False, False, False, False)
            SetTabsOnOff(False, False, True, False, False, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 2) = True
            TabControl1.SelectedTab = Payment

            AllowPopUp = False
        End If


        ' A confirmed return with a negative balance, for example -40.00, posts a credit against
        ' the customer's billing account.
        If C_typeorderTextBox.Text = "R" And C_statcodeTextBox.Text = "C" AndAlso zC_ibal < 0 Then
            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
            Call PostReturnCredit()
        End If

        If AllowPopUp And vp_ReSetFilter = True Then
            Call SetFilter(True)
        End If

        ' Checked after every apply so the user is warned before the change buffers fill.
        Call TestTranCount()

    End Sub

    ''' <summary>
    ''' Warns when the session's change buffers are close to full. vp_DeletedCodes is split into
    ''' five bands (0–49, 50–99, 100–499, 500–599, 600–699), each filled from its first index. Each
    ''' scan stops at the first empty slot and flags its band when an entry lies past the band's
    ''' limit. For band 0–49, an entry at index 41 means 42 filled slots and triggers the warning.
    ''' The journal array is checked only if no band triggered, with its limit at row 181.
    ''' </summary>
    Private Sub TestTranCount()
        Dim WorkStringNoGo As Boolean = False

        For n = 0 To 49
            If f_IsStringEmpty(vp_DeletedCodes(n)) Then Exit For
            If n > 40 Then
                WorkStringNoGo = True
                Exit For
            End If
        Next
        For n = 50 To 99
            If f_IsStringEmpty(vp_DeletedCodes(n)) Then Exit For
            If n > 85 Then
                WorkStringNoGo = True
                Exit For
            End If
        Next
        For n = 100 To 499
            If f_IsStringEmpty(vp_DeletedCodes(n)) Then Exit For
            If n > 465 Then
                WorkStringNoGo = True
                Exit For
            End If
        Next
        For n = 500 To 599
            If f_IsStringEmpty(vp_DeletedCodes(n)) Then Exit For
            If n > 585 Then
                WorkStringNoGo = True
                Exit For
            End If
        Next
        For n = 600 To 699
            If f_IsStringEmpty(vp_DeletedCodes(n)) Then Exit For
            If n > 685 Then
                WorkStringNoGo = True
                Exit For
            End If
        Next
        If WorkStringNoGo = False Then
            For n = 0 To 199
                If f_IsStringEmpty(v_GLjournalAry(n, 0)) Then Exit For
                If n > 180 Then
                    WorkStringNoGo = True
                    Exit For
                End If
            Next
        End If

        If WorkStringNoGo Then
            v_Msg = "System counters indicates - that you have made a large amount of changes during this session without saving those changes back to the Live Databases... It’s Critical that you SAVE this session at this point  or you may lose all the work you've done so far... "
            v_MsgIcon = MsgIconEn.Alert
            p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' Navigating clears the changed-input flag, so moving between records does not count as
    ''' editing.
    ''' </summary>
    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click

        vp_InputHasChg = False

    End Sub


    ''' <summary>
    ''' Deletes the current order after a confirmation, a permission check and a password prompt.
    ''' The permission is character 34 of v_UsersOptions, and "N" refuses the delete. The expected
    ''' password is the value read back after GLUpdates runs its "GetPassword" request, and the
    ''' InputBox text must match it exactly.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        Dim DeleteOk As Boolean = True
        Dim WorkString As String
        Dim WorkTitle As String
        Dim WorkDefault As String
        v_Msg = "After deleting this order, it cannot be recovered... Are you sure? Delete this order"
        v_MsgIcon = MsgIconEn.Question
        p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        Dim zWork As Char
        zWork = GetChar(v_UsersOptions, 34)
        If zWork = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = MsgIconEn.Info
            p_GetOkOnly()
            Exit Sub
        End If

        Using GLUpdatesForm = New EvmeRel.GLUpdates
            Call GLUpdatesForm.ReceiveVars("GetPassword")
            GLUpdatesForm.TopLevel = True
            GLUpdatesForm.ShowDialog()
        End Using

        WorkString = f_ReturnValuesC(GetCartOrJournalEN.CartTotalsValue, GetAryValueEN.CartOrJournalTotals)

        Dim WorkPrompt As String = "Please enter the Delete Password:"
        WorkTitle = "Delete Security"
        WorkDefault = ""
        If Not InputBox(WorkPrompt, WorkTitle, WorkDefault) = WorkString Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = MsgIconEn.Info
            p_GetOkOnly()
            Exit Sub
        End If

        ' The delete and tracking codes are queued before the row is removed. The database changes
        ' only on the next Save All.
        If DeleteOk = True Then
            Try
                Call f_SetUpDelete("AddCode")
                Call f_SetTrackOrdersAryUpd("AddCode", "D")
                MasterBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                Call CmdsOnOff(True, True, False, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If


    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        Call SetEditUp()
    End Sub

    Private Sub MasterDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles MasterDataGridView.RowHeaderMouseDoubleClick
        Call SetEditUp()
    End Sub

    ''' <summary>
    ''' Opens the current order for editing, and only open orders with status "O" qualify. The
    ''' order's billing and ship-to accounts must be found in their grids, otherwise the edit stops
    ''' with a message. The billing grid and search controls are then locked so the customer cannot
    ''' be changed.
    ''' </summary>
    Private Sub SetEditUp()
        If Trim(C_statcodeTextBox.Text) <> "O" Then
            v_Msg = "This Order has already been Posted... Consider Refresh without saving changes to data store... "
            v_MsgIcon = MsgIconEn.Info
            p_GetOkOnly()
            Exit Sub
        End If

        Call ClearFilter()

        vp_AddOn = False
        vp_PostShipment2 = False
        vp_UpdTotals = False
        vp_InputHasChg = False

        Call CloneDetails("S", C_invnoTextBox.Text)

        vp_AddingNewOrder = False
        vp_AddingNewOrderSet = False

        ' A NOT LIKE filter on a fixed literal replaces any customer search filter, so Find below
        ' can reach the order's account row.
        Dim zWorkFilter As String = "ZXZXZX"
        m_BillFilterCustNo.Text = ""
        m_BillFilterName.Text = ""
        m_TypeIDFilterPhone.Text = ""

        Dim WorkFilterAry As String
        WorkFilterAry = "(" + "c_custno" + " NOT LIKE '" + zWorkFilter + "')"

        BillingBindingSource.Filter = WorkFilterAry

        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
        ' Compares the order's account number with the one shown for the located row. A difference
        ' means the account was not found.
        If C_custnoTextBox.Text <> BillingC_custnoTextBox.Text Then
            v_Msg = "Billing Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = MsgIconEn.Info
            p_GetOkOnly()
            Exit Sub
        End If

        ShipToBindingSource.Position = ShipToBindingSource.Find("c_shipno", C_shipnoTextBox.Text)
        If C_shipnoTextBox.Text <> ShipToC_shipnoTextBox.Text Then
            v_Msg = "ShipTo Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = MsgIconEn.Info
            p_GetOkOnly()
            Exit Sub
        End If

        BillingDataGridView.Enabled = False
        ShipToDataGridView.Enabled = True

        Call SetUpShipToVars(False)

        CmdSetShipTo.Enabled = False
        CmdTypeOrder.Enabled = False
        m_BillFilterCustNo.Enabled = False
        m_BillFilterName.Enabled = False
        m_TypeIDFilterPhone.Enabled = False

        SetTabsOnOff(True, True, False, True, False, False, True)
        CmdsOnOff(False, False, False, True)
        SetActiveTabsOff()
        vp_TabsOnOff(2, 0) = True
        vp_FillDetails = True
        TabControl1.SelectedTab = Header
        InputsOnOff(True)

        ' Edit mode is flagged only after every check has passed and the inputs are enabled.
        vp_InputHasChg = True


    End Sub


End Class
