#Region "Imports"

Imports System.ComponentModel
Imports System.Drawing
Imports System.Threading
Imports System.Windows.Forms

#End Region

Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region "Form Timer Subs"

    Private Sub CmdSaveAll_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Tick does nothing once vp_TimerOnOff is cleared and also switches the timer off, so a
        ' tick that was already queued after CmdSaveAll_SubUpdate2 or CmdSaveAll_SubUpdate3
        ' stopped it cannot run either step a second time.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        'Watch for TimeOut - 10 minutes = 600 seconds
        vp_TimerCounter = vp_TimerCounter + 1
        ' The counter goes up by one per tick, so the limit is a count of ticks, not seconds. With
        ' the 500 ms interval that both callers set, 600 ticks come to about 300 seconds of
        ' waiting on the sub-table thread.
        If v_cThreadRunning(1) = True Then
            ' Only on a timeout is the counter checked, and only while thread flag 1 is still set.
            ' Once the thread clears the flag, the next tick runs the pending step whatever the
            ' count has reached.
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
                p_GetOkOnly()
                ' Close raises All_FormClosing, which may ask again about unsaved work. If the
                ' user answers No there, the form stays open with the timer already stopped.
                Me.Close()
            End If
        Else
            ' vp_TimerCall tells which step waits for the thread. "1" is set by CmdSaveAll_Click
            ' to run the database save, and "2" is set at the end of the save to run printing.
            Select Case vp_TimerCall
                Case "1"
                    CmdSaveAll_SubUpdate2()
                Case "2"
                    CmdSaveAll_SubUpdate3()
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Save All is a two-stage sequence driven by Timer1. This click starts the sub-table update
    ''' thread, and the timer waits for it before CmdSaveAll_SubUpdate2 writes the data.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        ' Printing is off until CmdSaveAll_SubUpdate2 reaches its updates, so an answer of No here
        ' leaves nothing to print.
        vp_TimerCallPrint = False

        'save screen status
        v_Msg = v_SaveMessage 'setup message
        v_MsgIcon = 3 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
        p_GetYesNo()

        If v_ans = "Yes" Then

            ' A second save is refused while thread flag 1 is set, because the timer and the
            ' shared timer variables serve one pending step at a time.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
                p_GetOkOnly()
                Exit Sub
            End If

            'UPDATE Sub tables...
            TrdLoadSubTables("nothing", "S")

            'STARTS TIMER
            Timer1.Interval = 500
            ' The step number and the counter are set before the timer is enabled, so the first
            ' tick already sees step "1" and a fresh timeout count.
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' Runs on the timer once the sub-table thread has finished. It writes every dataset in a fixed
    ''' order, then starts a second thread wait that leads to printing.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate2()

        'STOPS TIMER
        vp_TimerOnOff = False
        ' The timer stops first, so no further tick can re-enter this routine while it shows
        ' progress bars and message boxes.
        Timer1.Enabled = False

        'Start printing, after last update...
        vp_TimerCallPrint = True

        ' Any exception anywhere in the block skips the remaining writes and turns printing off.
        ' The journal retry loop is the only failure handled without an exception.
        Try

            Call p_ProGressBar(True, "Initializing All Order Entry Updates...", 5)

            'MAKE SURE ALL DATA IS AVAILABLE FOR UPDATE...  UNFILTERS...
            Call UnFilterAll(True)

            'SETS ALL UPDATE VARIABLES - CHANGED VARIABLES WILL BE CHANGED IN SUB UPDATE FILE
            Call SubUpdateBackOrder()
            Call SubUpdateInvt()
            Call SubUpdateInvoice()
            Call SubUpdateCust()
            Call SubUpdateHistory()

            'Update recipe kit stuff...
            Call SubUpdateKits()

            'Clears Out Lost Sales Reporting Array...
            Call f_SetLostSalesAryUpd("Update", "0")

            'UPDATE Orders Database...
            Call p_ProGressBar(False, "Updating Orders Database...", 1)
            ' The SubUpdate routines above only set values in the in-memory datasets. UpdateAll is
            ' where the order tables are written, which is why it follows all of them.
            Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)

            'UPDATES FILL DATE FOR PRINTED INVOICES...
            Call SubUpdPrtQue()

            'UPDATE Inventory Master Database...
            Call p_ProGressBar(False, "Updating Inventory Database...", 2)
            ' Inventory is written from the item array that the update routines filled, through
            ' the same routine, rather than through a table adapter.
            Call f_SetInvtItemAryUpd("Update", "na", "na", "na", "na", "na", "na", "na", "na")

            'UPDATE Customer Database...
            Call p_ProGressBar(False, "Updating Customer Database...", 3)
            ' Customer rows are written after the order tables. An exception here leaves the
            ' orders and inventory already saved.
            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)

            'UPDATE CUSTOMER BALANCE DATA WITH THEN GET THE OUTSTANDING BALANCE..
            Call p_ProGressBar(False, "Updating Customer Balance Data...", 4)
            ' Balances are worked out after the customer tables have been written.
            Call SubUpdCustBal()

            'Update General Journal...
            If f_IsStringEmpty(v_GLjournalAry(0, 0)) = False Then

                'UPDATES GL DATA AND WORKS ON GL ERRORCODES - LOOPS IF NEEDED...
                v_WorkProGressBar.Hide()
                ' The journal step runs only when the first row of the journal array holds an
                ' entry.
                Dim v_LpCnt As Int16

                v_LpCnt = 0
                ' Counting 0 to 5 allows up to six tries. For example, if every try fails, the
                ' user is asked five times after tries 0 to 4, and after try 5 sees the
                ' manual-entry message instead.
                For v_LpCnt = 0 To 5 Step 1

                    'filters..
                    Call p_PassValuesC(9, "GOOD")
                    ' The result slot is reset to "GOOD" before each try, so a "NOGOOD" read
                    ' afterwards can only come from this call of SubUpdJournal.
                    Call SubUpdJournal()
                    If Trim(f_ReturnValuesC(9, 1)) <> "NOGOOD" Then
                        Exit For
                    Else
                        ' An answer of No ends the loop without the manual-entry warning. In
                        ' either case printing still goes ahead, because only an exception clears
                        ' vp_TimerCallPrint.
                        If v_LpCnt < 5 Then
                            v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                            v_MsgIcon = 3 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
                            p_GetYesNo()
                            If v_ans = "No" Then Exit For
                        Else
                            v_Msg = "Unable to update General Journal, you should record this transaction... This transaction will have to be manually entered in the General Journal... Please contact System Administrator..."
                            v_MsgIcon = 1 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
                            p_GetOkOnly()
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            ' FindUpdErrors looks for the first row marked with an error and adds its key to the
            ' warning shown to the user.
            FindUpdErrors()

            'Cancels Printing...
            vp_TimerCallPrint = False
        End Try

        ' Reaching here with the flag still set means the whole try block finished without an
        ' exception.
        If vp_TimerCallPrint = False Then Exit Sub

        ' If thread flag 1 is set again, the print step is dropped rather than queued. The saved
        ' data stays saved, and only the invoices are not printed.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetOkOnly()
            'reset print variable
            vp_TimerCallPrint = False
            Exit Sub
        End If

        'UPDATE Sub tables...
        TrdLoadSubTables("nothing", "C")

        'STARTS TIMER
        vp_TimerCall = "2"
        ' TrdLoadSubTables runs with "C" before the timer restarts. Step "2" then waits for that
        ' thread under the same timeout before CmdSaveAll_SubUpdate3 runs.
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' Last stage of Save All. It prints only when the save finished without an exception, but it
    ''' always empties the print queue and resets the buttons.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate3()

        'STOPS TIMER
        vp_TimerOnOff = False
        Timer1.Enabled = False

        'print..
        If vp_TimerCallPrint = True Then SubPrtOrders()
        ' The queue is emptied even when printing was skipped, so orders queued in this session
        ' are not printed by a later save.
        Call f_SetUpPrintUpd("Empty", False)
        vp_IsManualPrt = False

        'reset buttons
        Call CmdsOnOff(True, True, False, False)

    End Sub
    ''' <summary>
    ''' Reloads the main tables from the database, dropping unsaved session changes. The current
    ''' order number is kept in vp_KeyIDpointer first.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click

        'Save Key ID just in case we don't update/cancel except before end of form function...
        vp_KeyIDpointer = C_invnoTextBox.Text
        'Save Screen Status
        If vp_AllowSaveAll = True Then
            ' Confirmation is asked only when vp_AllowSaveAll shows there are changes that have
            ' not been saved.
            v_Msg = v_RefreshMessage 'setup message
            v_MsgIcon = 2 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        ' A reload is refused while the sub-table thread is running, because both would work on
        ' the same datasets.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetOkOnly()
            Exit Sub
        End If

        'reload main tables...
        m_DataTablesUpd = "123456789012FL"
        ' The flag string is set just before TrdLoadTables is called.
        TrdLoadTables()

    End Sub
    Private Sub f_LoadData(ByRef cFirstTime As Boolean)

    End Sub

#End Region

    'SETS FORM DATABASE ERROR IF ANY...
    Private Sub FindUpdErrors()

        ' Scans the tables in a fixed order (Billing, ShipTo, History, Master, Details, Payment,
        ' Distribution) and reports only the first row whose HasErrors is set. If no row has an
        ' error, no message is shown.
        Dim v_ErrorFound As Boolean = False


        ' Each later table is checked only while nothing has been found yet, so v_Msg holds the
        ' key of exactly one row.
        For Each v_row As DataRow In Me.CustomerDataSet.Billing.Rows
            If v_row.HasErrors Then
                v_Msg = "Customer Account Number (Billing) " & v_row("c_custno")
                v_ErrorFound = True
                Exit For
            End If
        Next

        If v_ErrorFound = False Then
            For Each v_row As DataRow In Me.CustomerDataSet.ShipTo.Rows
                If v_row.HasErrors Then
                    v_Msg = "Customer Account Number (ShipTo) " & v_row("c_custno")
                    v_ErrorFound = True
                    Exit For
                End If
            Next
        End If

        If v_ErrorFound = False Then
            For Each v_row As DataRow In Me.CustomerDataSet.History.Rows
                If v_row.HasErrors Then
                    v_Msg = "Customer Account Number (History) " & v_row("c_custno")
                    v_ErrorFound = True
                    Exit For
                End If
            Next
        End If


        If v_ErrorFound = False Then
            For Each v_row As DataRow In Me.OrdersDataSet.Master.Rows
                If v_row.HasErrors Then
                    v_Msg = "Order Number (Master) " & v_row("c_invno")
                    v_ErrorFound = True
                    Exit For
                End If
            Next
        End If

        If v_ErrorFound = False Then
            For Each v_row As DataRow In Me.OrdersDataSet.Details.Rows
                If v_row.HasErrors Then
                    v_Msg = "Order Number (Details) " & v_row("c_invno")
                    v_ErrorFound = True
                    Exit For
                End If
            Next
        End If


        If v_ErrorFound = False Then
            ' Payment and Distribution rows are reported by customer number. Master and Details
            ' rows are reported by order number.
            For Each v_row As DataRow In Me.OrdersDataSet.Payment.Rows
                If v_row.HasErrors Then
                    v_Msg = "Customer Account Number (Payment) " & v_row("c_custno")
                    v_ErrorFound = True
                    Exit For
                End If
            Next
        End If

        If v_ErrorFound = False Then
            For Each v_row As DataRow In Me.OrdersDataSet.Distribution.Rows
                If v_row.HasErrors Then
                    v_Msg = "Customer Account Number (Distribution) " & v_row("c_custno")
                    v_ErrorFound = True
                    Exit For
                End If
            Next
        End If

        ' The warning says changes will be lost. This routine only reports the row and does not
        ' reject or clear any change itself.
        If v_ErrorFound = True Then
            v_Msg = v_Msg & vbNewLine & "All session changes will be lost..."
            v_MsgIcon = 1 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            Call p_GetOkOnly() 'get response
        End If

    End Sub
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' The user is asked only when there is unsaved work. Any answer other than No lets the
        ' form close and discards that work.
        If vp_AllowSaveAll = True Then
            'save screen status
            v_Msg = v_ExitMessage 'setup message
            v_MsgIcon = 2 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetYesNo()
            If v_ans = "No" Then
                ' Setting Cancel keeps the form open with every dataset and flag left as it was.
                e.Cancel = True
                Exit Sub
            End If
        End If

        'clear form variables...
        vp_UpdTotals = False
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        'Releases Sub form thread locks...
        'Cancels as open form in Open form array in Module Declares
        v_OpenFormsL(2) = False
        ' Clearing open-form slot 2 and thread flag 1 lets the form be opened again and lets other
        ' forms start their own thread work.
        v_cThreadRunning(1) = False

        'clear Datasets...
        CustomerDataSet.Clear()
        ' The datasets are cleared so the next time the form opens they are loaded again, as the
        ' comment above says.
        OrdersDataSet.Clear()
        SystemDataSet.Clear()
        InventoryDataSet.Clear()

        'releases form resources and form class - form functions will reload datasets...
        If m_DataSetClone1 Is Nothing Then
        Else
            ' The clone fields are released only when they hold a value. Clearing the worker
            ' thread reference does not stop a thread that is still running.
            m_DataSetClone1 = Nothing
        End If
        If m_DataSetClone2 Is Nothing Then
        Else
            m_DataSetClone2 = Nothing
        End If
        If m_DataSetClone3 Is Nothing Then
        Else
            m_DataSetClone3 = Nothing
        End If

        If t_DataSetClone1 Is Nothing Then
        Else
            t_DataSetClone1 = Nothing
        End If
        If t_DataSetClone2 Is Nothing Then
        Else
            t_DataSetClone2 = Nothing
        End If
        If t_DataSetClone3 Is Nothing Then
        Else
            t_DataSetClone3 = Nothing
        End If
        If t_DataSetClone4 Is Nothing Then
        Else
            t_DataSetClone4 = Nothing
        End If

        t_WorkerThread = Nothing
        t_ThisForm = Nothing

    End Sub

#Region "Routine Set Switch Subs"

    ''' <summary>
    ''' Starts a new order. It clears the filters, resets the edit flags, and opens the Bill-To and
    ''' Ship-To selection so the user can pick a customer first.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click

        Call ClearFilter()

        'Sets all Add/Edit command buttons to true - so they are properly reset...
        vp_AddOn = False
        vp_PostShipment2 = False

        vp_AddingNewOrder = True
        vp_AddingNewOrderSet = False

        ' The grids, filter boxes and order-type list are turned back on here because SetEditUp
        ' turns them off to lock the customer during an edit.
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

        ' Index 0 selects the first order type, so every new order starts from the same type.
        CmdTypeOrder.SelectedIndex = 0

        ' BillingSetFilter runs with all three filter boxes empty.
        Call BillingSetFilter()

        'SETS ALL INPUT COLORS...
        vp_UpdTotals = False
        Call CmdsOnOff(False, False, False, True)

        Call SetTabsOnOff(True, False, False, True, False, False, False)
        Call SetActiveTabsOff()
        ' The ShipTo tab is marked as the active tab before it is selected.
        vp_TabsOnOff(2, 3) = True
        TabControl1.SelectedTab = ShipTo

        'setup for user to start input after adding
        m_BillFilterName.Focus()

    End Sub
    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click

        'Sets all Add/Edit command buttons to true - so they are properly reset...
        vp_AddOn = False
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        'use to reFind Position old the record for update purposes
        Dim v_Find As String = C_invnoTextBox.Text

        'CANCEL UPDATES...
        MasterBindingSource.CancelEdit()

        'restore details to last cloned version...
        Call CloneDetails("R", v_Find)

        ' The order number was read before CancelEdit, because cancelling can move or remove the
        ' current row. CloneDetails then restores the detail lines saved by SetEditUp under that
        ' number. vp_AddingNewOrder is checked before it is cleared so a cancelled new order
        ' returns to the Header tab.
        If vp_AddingNewOrder = True Then
            TabControl1.SelectedTab = Header
        End If
        vp_AddingNewOrder = False

        'SETS ALL INPUT COLORS...
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)

        Call SetTabsOnOff(True, False, False, False, False, False, False)

        vp_FillDetails = False
        vp_PostShipment2 = False

        If vp_ReSetFilter = True Then Call SetFilter()

    End Sub
    ''' <summary>
    ''' Commits the current order edit. If the order was opened for posting or confirming, it first
    ''' changes the type and status codes, then sends shipped orders to history and payment, and
    ''' returns to credit posting.
    ''' </summary>
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click

        'Sets all Add/Edit command buttons to true - so they are properly reset...
        vp_HasDetailsChg = False

        ' need this, so save all button can be toggled ON...
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        ' v_OrderUpd stays True only when no later branch moves the user to another screen. Only
        ' in that case is the filter put back at the end.
        Dim v_OrderUpd As Boolean = True

        'fills numeric feilds for a proper save...
        '================================================================================================
        '     This Checks if customer still only wants a printed quote, or are we going to Ship it.
        '================================================================================================
        Dim v_CurRecNo As String = C_invnoTextBox.Text

        'this is to put correct number if confirmed...
        If C_convquoteCheckBox.CheckState = CheckState.Checked And C_typeorderTextBox.Text = "Q" Then

            ' A quote with the convert box ticked becomes type "W" before any posting logic runs.
            ' A quote posted in the same pass is then changed again to "S" or "C" below.
            C_typeorderTextBox.Text = "W"
            SubUpdOrdType("W", "O")
        End If

        ' The shipping box is cleared only when the amount is exactly zero. For example, "0.00"
        ' unchecks it, while "-5" or "12.50" leaves it ticked.
        If f_IsGreaterThanZeroDec(C_shipamtTextBox.Text) = False And f_IsLessThanZeroDec(C_shipamtTextBox.Text) = False And C_shippingCheckBox.CheckState = CheckState.Checked Then
            C_shippingCheckBox.CheckState = CheckState.Unchecked
        End If

        ' vp_PostShipment2 marks an edit opened to post or confirm. It is always cleared before
        ' EndEdit, so later edits are plain edits unless something sets it again.
        If vp_PostShipment2 = True Then

            ' A live post sets status "P". A confirm keeps the order open as type "C" with status
            ' "O".
            If vp_PostShipment = True Then
                '----- LIVE UPDATE -----

                ' set active type
                If C_typeorderTextBox.Text = "R" Then
                    ' Returns keep type "R". Every other type is posted as a sale, "S".
                    Call SubUpdOrdType("R", "P")
                Else
                    C_typeorderTextBox.Text = "S"
                    Call SubUpdOrdType("S", "P")
                End If
                C_statcodeTextBox.Text = "P"
                ' User initials are the first three characters of the selected user name. For
                ' example, "ABCDEF" is stored as "ABC".
                C_userspTextBox.Text = Mid(v_UserSelName, 1, 3)

                Call f_SetUpCalBalance("AddCode", C_custnoTextBox.Text, vp_GLprogCode)

                ' The close date comes from the ship date picker. The same date is kept in
                ' vp_LastPostDte for later postings.
                C_dteclosedTextBox.Text = C_dteshipDateTimePicker.Value
                vp_LastPostDte = C_dteshipDateTimePicker.Value 'for proper dates for shipping automation...
            Else
                '----- Confirm UPDATE -----
                C_typeorderTextBox.Text = "C"
                Call SubUpdOrdType("C", "O")

                C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
                vp_LastConfirmDte = C_dteconfirmDateTimePicker.Value
            End If

            'to recalc due dates, for new terms on postings...
            Call CalTermsDueDate()

            ' When the print box is ticked, the order is added to the print queue here, before the
            ' add at the EndEdit below.
            If m_PrintCheckBox.CheckState = CheckState.Checked Then Call f_SetUpPrintUpd("AddCode", True)

            'Sub - get lost sales amounts by item number in an array...
            Call SubLostSales(C_invnoTextBox.Text)
        Else
            '----- Edit Update -----
            C_useredTextBox.Text = Mid(v_UserSelName, 1, 3)
        End If

        vp_PostShipment2 = False
        'reset

        MasterBindingSource.EndEdit()

        ' A new order is found again by the number read before EndEdit, because committing the row
        ' can change its position in the list.
        If vp_AddingNewOrder = True Then
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_CurRecNo)
            ' New orders and add-ons go into the print queue with True. Plain edits go in with
            ' False.
            Call f_SetUpPrintUpd("AddCode", True)
        ElseIf vp_AddOn = True Then
            Call f_SetUpPrintUpd("AddCode", True)
        Else
            Call f_SetUpPrintUpd("AddCode", False)
        End If

        'SETS ALL INPUT COLORS...
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)
        Call SetTabsOnOff(True, False, False, False, False, False, False)

        vp_FillDetails = False

        ' A new order is opened again at once through SetEditUp. That also clears
        ' vp_AddingNewOrder, and v_OrderUpd is turned off so the filter is not reset over it.
        If vp_AddingNewOrder = True Then

            'to avoid re-setup of filter - see below statement..
            v_OrderUpd = False

            ' SetEditUp refuses orders whose status is not "O", so a new order posted in this same
            ' pass is not reopened.
            Call SetEditUp()
        Else
            vp_AddingNewOrder = False
        End If

        vp_AddOn = False

        ' POST TO INVOICE HISTORY, BUT CHECK ORDER NO IF CHANGED by USER 
        '----------------------------------------------------------------------------------
        If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" Then
            Call PostInvHistory("Invoice") 'post only
        End If

        '--------------------------------------------------------------
        '       SETUP CUSTOMER PAYMENT AT THIS TIME ...
        '--------------------------------------------------------------
        If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" Then
            ' Payment entry starts only for a posted sale with the payment box ticked. All
            ' commands are turned off, and only the Payment tab is left on.
            If m_PostPaymentCheckBox.CheckState = CheckState.Checked Then

                vp_PaymentPosted = False
                vp_PaymentLoaded = False
                ' The billing row is moved to the order's customer so the payment is entered
                ' against that account.
                BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
                vp_InputHasChg2 = False
                Call CmdsOnOff(False, False, False, False)
                Call SetTabsOnOff(False, False, True, False, False, False, False)
                Call SetActiveTabsOff()
                vp_TabsOnOff(2, 2) = True
                TabControl1.SelectedTab = Payment

                v_OrderUpd = False
            End If
        End If
        '--------------------------------------------------------------
        'place posting logic here for Credits...
        '---------------------------------------
        If C_typeorderTextBox.Text = "R" And C_statcodeTextBox.Text = "P" Then
            ' Return credits are posted against the order's customer, selected in the billing list
            ' first. Unlike payments, this does not turn v_OrderUpd off.
            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
            Call PostReturnCredit()
        End If

        If v_OrderUpd = True Then
            If vp_ReSetFilter = True Then Call SetFilter()
        End If

    End Sub
    ''' <summary>
    ''' Warns when the session's pending changes come close to the sizes of the tracking arrays.
    ''' Each band of vp_DeletedCodes and the journal array are scanned until the first empty slot,
    ''' and an occupied slot past the band's threshold raises the flag.
    ''' </summary>
    Private Sub TestTranCount()

        Dim v_LpCnt As Integer
        Dim v_Flag As Boolean = False

        'TESTS FOR NUMBER OF TRANS...
        '--------------------------
        For v_LpCnt = 0 To 49
            ' In band 0 to 49, the flag is raised when slot 41 is filled, which means 42 entries
            ' are in use. Stopping at the first empty slot assumes each band is filled from its
            ' start with no gaps.
            If f_IsStringEmpty(vp_DeletedCodes(v_LpCnt)) = True Then
                Exit For 'get out...
            Else
                'TEST for to many values
                If v_LpCnt > 40 Then
                    v_Flag = True
                    Exit For
                End If
            End If
        Next

        ' The later bands follow the same rule with their own thresholds. For example, in band 100
        ' to 499, slots 100 through 466 must all be filled before slot 466 passes 465.
        For v_LpCnt = 50 To 99
            If f_IsStringEmpty(vp_DeletedCodes(v_LpCnt)) = True Then
                Exit For 'get out...
            Else
                'TEST for to many values
                If v_LpCnt > 85 Then
                    v_Flag = True
                    Exit For
                End If
            End If
        Next

        For v_LpCnt = 100 To 499
            If f_IsStringEmpty(vp_DeletedCodes(v_LpCnt)) = True Then
                Exit For 'get out...
            Else
                'TEST for to many values
                If v_LpCnt > 465 Then
                    v_Flag = True
                    Exit For
                End If
            End If
        Next
        For v_LpCnt = 500 To 599
            If f_IsStringEmpty(vp_DeletedCodes(v_LpCnt)) = True Then
                Exit For 'get out...
            Else
                'TEST for to many values
                If v_LpCnt > 585 Then
                    v_Flag = True
                    Exit For
                End If
            End If
        Next
        For v_LpCnt = 600 To 699
            If f_IsStringEmpty(vp_DeletedCodes(v_LpCnt)) = True Then
                Exit For 'get out...
            Else
                'TEST for to many values
                If v_LpCnt > 685 Then
                    v_Flag = True
                    Exit For
                End If
            End If
        Next

        'Tests for to many Transactions in GL Update...
        If v_Flag = False Then
            ' Journal rows are counted only if no band has raised the flag. The flag is raised
            ' when row 181 is filled, which means 182 entries.
            For v_LpCnt = 0 To 199
                If f_IsStringEmpty(v_GLjournalAry(v_LpCnt, 0)) = True Then
                    Exit For 'get out...
                Else
                    'TEST for to many values
                    If v_LpCnt > 180 Then
                        v_Flag = True
                        Exit For
                    End If
                End If
            Next
        End If

        ' This only warns the user. Nothing is saved, and the session goes on unchanged.
        If v_Flag = True Then
            v_Msg = "System counters indicates - that you have made a large amount of changes during this session without saving those changes back to the Live Databases... It’s Critical that you SAVE this session at this point  or you may lose all the work you've done so far... "
            v_MsgIcon = 1 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetOkOnly()
        End If

    End Sub
    ''' <summary>
    ''' Moving to another record clears the input-changed flag, so the next record is not treated as
    ''' edited.
    ''' </summary>
    Private Sub AllCmdMove_Click(sender As Object, e As EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click

        vp_InputHasChg = False

    End Sub
    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click

        Dim v_HasPermission As Boolean = True

        v_Msg = "After deleting this order, it cannot be recovered... Are you sure? Delete this order"
        v_MsgIcon = 2 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
        p_GetYesNo()

        ' Any answer other than No goes on to the permission and password checks.
        If v_ans <> "No" Then

            ' Character 34 of v_UsersOptions controls deletion. A value of "N" stops the delete
            ' before the password is asked for.
            If GetChar(v_UsersOptions, 34) = "N" Then
                v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
                v_MsgIcon = 3 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
                p_GetOkOnly()
                Exit Sub
            End If

            Dim v_Psswrd As String


            'GET SECURITY CODE...
            Using frm As New GLUpdates
                ' The GLUpdates dialog is opened with "GetPassword". The password is then read
                ' from return slot 11 once the dialog has closed.
                frm.ReceiveVars("GetPassword")
                frm.TopLevel = True
                frm.ShowDialog()
            End Using

            v_Psswrd = f_ReturnValuesC(11, 1)

            ' define variables 
            Dim message, title, defaultvalue As String
            Dim pXpos, pYpos As Integer

            ' prompt user 
            message = "Please enter the Delete Password:"
            title = "Delete Security"
            defaultvalue = ""           ' display dialog box and set return value to ans variable
            ' Setting both positions to -1 leaves the input box at its default placement.
            pXpos = -1
            pYpos = -1
            ' prompt user 
            If InputBox(message, title, defaultvalue, pXpos, pYpos) = v_Psswrd Then

            Else
                ' Any input that does not match, including cancelling the box, ends the delete
                ' without removing anything.
                v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
                v_MsgIcon = 3 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
                p_GetOkOnly()

                Exit Sub
            End If

            If v_HasPermission = True Then

                Try
                    ' The order number is recorded in the deleted list before RemoveCurrent,
                    ' because the bound text box shows a different order once the row is removed.
                    Call f_SetUpDelete("AddCode")

                    ' The row is only removed from the dataset here. It is deleted in the database
                    ' at the next Save All.
                    MasterBindingSource.RemoveCurrent()
                    vp_AllowSaveAll = True ' need this, so save all button can be toggled ON...
                    Call CmdsOnOff(True, True, False, False)

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                End Try
            End If
        End If

    End Sub
    Private Sub CmdEdit_Click(sender As Object, e As EventArgs) Handles CmdEdit.Click

        Call SetEditUp()

    End Sub
    Private Sub MasterDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles MasterDataGridView.RowHeaderMouseDoubleClick

        Call SetEditUp()

    End Sub
    ''' <summary>
    ''' Opens the current order for editing. It allows only open orders, saves a copy of the detail
    ''' lines for Cancel, and checks that the order's Bill-To and Ship-To accounts can still be
    ''' found.
    ''' </summary>
    Private Sub SetEditUp()

        Dim v_Shadow As String

        ' Trimmed status "O" is the only status that can be edited. Posted orders are stopped here
        ' before any filter or flag changes.
        If Trim(C_statcodeTextBox.Text) <> "O" Then
            v_Msg = "This Order has already been Posted... Consider Refresh without saving changes to data store... "
            v_MsgIcon = 3 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetOkOnly()
            Exit Sub
        End If

        ' The copy of the detail lines is taken under the current order number. CmdCancelEdit
        ' restores it with "R" and the same number.
        Call ClearFilter()

        'Save Datasetclone
        vp_AddOn = False
        vp_PostShipment2 = False
        vp_UpdTotals = False
        vp_InputHasChg = False

        'Clones Data to Paste on Cancel Command
        Call CloneDetails("S", C_invnoTextBox.Text)

        vp_AddingNewOrder = False
        vp_AddingNewOrderSet = False

        'makes billing sensitive to match prime data...
        'clear Filters in case records not found.,,

        'Place a dummy value other titan zero, to avoid sorting out empty record...
        v_Shadow = "ZXZXZX"
        ' This filter keeps every customer whose number differs from the dummy value, so it takes
        ' the place of any name or phone filter and shows the whole list.
        Dim v_NewFilter As String = "(c_custno NOT LIKE '" & v_Shadow & "')"

        m_BillFilterCustNo.Text = ""
        m_BillFilterName.Text = ""
        m_TypeIDFilterPhone.Text = ""

        'take it away...
        BillingBindingSource.Filter = v_NewFilter

        'First check that the record is in order...
        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)

        ' If Find fails, the bound billing text box will not show the order's customer number, so
        ' this comparison is what detects a missing account.
        If C_custnoTextBox.Text <> BillingC_custnoTextBox.Text Then
            v_Msg = "Billing Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetOkOnly()

            Exit Sub
        End If

        'SHIPTO...
        ShipToBindingSource.Position = ShipToBindingSource.Find("c_shipno", C_shipnoTextBox.Text)

        If C_shipnoTextBox.Text <> ShipToC_shipnoTextBox.Text Then
            v_Msg = "ShipTo Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3 'Msgbox icon to display: OkOnly = 0 , Critical = 16, Question = 32, Exclamation = 48, Information = 64
            p_GetOkOnly()
            Exit Sub
        End If

        ' Billing is locked to keep the order's customer, while Ship-To stays open so the user can
        ' still change the delivery address.
        BillingDataGridView.Enabled = False
        ShipToDataGridView.Enabled = True
        'click shipto to made shipto display conform - data grid disorder...
        Call SetUpShipToVars(False)
        CmdSetShipTo.Enabled = False
        CmdTypeOrder.Enabled = False
        m_BillFilterCustNo.Enabled = False
        m_BillFilterName.Enabled = False
        m_TypeIDFilterPhone.Enabled = False

        'SETS ALL APROPRIATE SWITCHES...
        Call SetTabsOnOff(True, True, False, True, False, False, True)
        Call CmdsOnOff(False, False, False, True)
        Call SetActiveTabsOff()
        ' The Header tab is marked active. vp_FillDetails is set so the detail lines can be filled
        ' while the edit is open.
        vp_TabsOnOff(2, 0) = True
        vp_FillDetails = True
        TabControl1.SelectedTab = Header
        Call InputsOnOff(True)
        ' The input-changed flag is set last, after InputsOnOff, which marks the order as having
        ' changes.
        vp_InputHasChg = True

    End Sub
    ''' <summary>
    ''' Keeps the session's list of deleted order numbers in slots 0 to 49 of vp_DeletedCodes.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String)

        Dim v_LpCnt As Int16

        ' "Empty" clears only slots 0 to 49. The other bands that TestTranCount scans are left as
        ' they are.
        If v_SetID = "Empty" Then
            For v_LpCnt = 0 To 49
                vp_DeletedCodes(v_LpCnt) = ""
            Next
            Exit Sub
        End If

        If v_SetID = "AddCode" Then
            ' "AddCode" writes the current order number into the first empty slot. When all 50
            ' slots are filled, the number is not recorded.
            For v_LpCnt = 0 To 49
                If f_IsStringEmpty(vp_DeletedCodes(v_LpCnt)) = True Then
                    vp_DeletedCodes(v_LpCnt) = C_invnoTextBox.Text
                    Exit Sub
                End If
            Next
        End If


    End Sub

#End Region

End Class
