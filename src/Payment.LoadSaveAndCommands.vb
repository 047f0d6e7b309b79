Partial Public Class Payment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the customer number the form is opened for. "ZZ" means general mode: the customer
    ''' filters stay usable and a successful save reloads the tables. Any other value locks the
    ''' filters, allows the saved paid-date default in LoadTabValues, and makes the form close after
    ''' a save. The argument is only read, never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cCustNo As String)
        vp_OnlyCustNo = cCustNo
    End Sub

    ''' <summary>
    ''' Loads the lookup tables, works out the end of the next accounting period, prepares empty
    ''' dataset clones, sets tab defaults and then starts the background table load.
    ''' </summary>
    Private Sub Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim xWorkDate As String
        Dim xWorkDate1 As String

        If v_cWareHouseOpt(12) = True Then
            v_Msg = "Single Payment Posting Is NOT Allow when Using GL, Use Payment (Queue) Instead..."
            v_MsgIcon = 1
        End If

        ' A background load already running blocks the form. Exit Sub is needed because Close does
        ' not stop the rest of the Load handler from running the fills below.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        p_ProGressBar(True, "Retrieving System Data........", 2)
        SelOptionsTableAdapter.Fill(SystemDataSet.SelOptions)
        TermsTableAdapter.Fill(SystemDataSet.Terms)
        WarehouseTableAdapter.Fill(SystemDataSet.Warehouse)

        ' Only the Warehouse row with system id "001" supplies the last closing date. If no such
        ' row exists, both period dates keep their prior values.
        For Each xRow In SystemDataSet.Warehouse.Rows
            If xRow.c_sysid = "001" Then
                vp_NextPeriodDate = f_ReturnFilterDateTimes(False, xRow.c_lstcldate)
                vp_LastPeriodDate = f_ReturnFilterDateTimes(False, xRow.c_lstcldate)
                Exit For
            End If
        Next

        ' Starts from the day after the last close and walks forward one day at a time until
        ' f_ReturnPeriodNSD returns something different, then steps back one day. For example, if
        ' days 1 to 28 return the same value and day 29 differs, the result is day 28. The loop
        ' still ends after the step back because xWorkDate1 is not recomputed.
        vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
        xWorkDate = f_ReturnPeriodNSD(vp_NextPeriodDate)
        xWorkDate1 = f_ReturnPeriodNSD(vp_NextPeriodDate)
        Do While xWorkDate = xWorkDate1
            vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
            xWorkDate1 = f_ReturnPeriodNSD(vp_NextPeriodDate)
            If xWorkDate <> xWorkDate1 Then
                vp_NextPeriodDate = vp_NextPeriodDate.AddDays(-1)
            End If
        Loop

        ' Clone copies only the table structure, so both clones start out with the same tables as
        ' their sources but no rows.
        CustomerDataSetClone = CustomerDataSet.Clone
        CustomerDataSetClone.Clear()

        OrdersDataSetClone = OrdersDataSet.Clone
        OrdersDataSetClone.Clear()

        Call LoadTabValues()

        v_WorkProGressBar.Hide()

        ' This table-selection pattern is read by TrdLoadTables. The first load ends in "TL";
        ' refresh and the post-save reload use "FL".
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub

    ''' <summary>
    ''' Makes Enter act like Tab in the listed customer, payment and apply fields, so data entry can
    ''' move forward without the mouse.
    ''' </summary>
    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs) Handles _
    C_holddaysTextBox.KeyPress, C_crdlimitTextBox.KeyPress, C_termsComboBox.KeyPress, C_classTextBox.KeyPress, _
    C_mobilephoneTextBox.KeyPress, C_locfaxphoneTextBox.KeyPress, C_tolphoneTextBox.KeyPress, _
    C_locphoneTextBox.KeyPress, C_contactTextBox.KeyPress, C_zipTextBox.KeyPress, C_addr4TextBox.KeyPress, _
    C_addr3TextBox.KeyPress, C_addr2TextBox.KeyPress, C_addr1TextBox.KeyPress, C_companyTextBox.KeyPress, _
    CashC_noteTextBox.KeyPress, CashC_typeComboBox.KeyPress, CashC_amtpaidTextBox.KeyPress, _
    CashC_refnoTextBox.KeyPress, m_PayAmtApply.KeyPress, m_PayAmtDiscount.KeyPress

        If e.KeyChar = Chr(13) Then
            ' Marking the key as handled keeps the Enter character out of the control before the
            ' Tab is sent.
            e.Handled = True
            Call Main.SendTabKey("{TAB}")
        End If
    End Sub

    Private Sub LoadTabValues()
        ' Make sure we select this tab directly at this page and not in the 
        ' Properties page during Design Time as it will lower resolution to 1024 X 768
        ' take note during run time this is not a problem...
        TabControl1.SelectedTab = PaymentTab
        TabControl1.SelectedTab = BillingTab

        ' The paid date defaults to today. It is replaced by the stored value only when user
        ' default position 2 is "Y" and the form was opened for a single customer.
        CashC_dtepaidDateTimePicker.Value = Date.Now

        If Mid(v_UserDefaults, 2, 1) = "Y" AndAlso vp_OnlyCustNo <> "ZZ" Then
            Dim cX As String = f_ReturnValuesC(45, 1)
            CashC_dtepaidDateTimePicker.Value = cX
        End If

        ' Clearing this flag marks the end of tab setup for the other handlers that check it.
        vp_IsTabLoading = False
    End Sub

    ''' <summary>
    ''' Polls every 500 ms while a save waits for the background work started in CmdSaveAll_Click.
    ''' 600 ticks at 500 ms is 300 seconds, after which the form gives up and closes. Once the
    ''' thread is idle, vp_TimerCall "1" runs the actual save.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1

        If v_cThreadRunning(1) = True Then
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
            End If
        Else
            Select Case vp_TimerCall
                Case "1"
                    Call CmdSaveAll_SubUpdate2()
                Case "2"

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation only when user default position 10 is "Y"; otherwise the answer is
    ''' taken as Yes. Saving itself is deferred to the timer so that TrdLoadSubTables can finish on
    ''' its thread first.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        vp_TimerCallPrint = False

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If

        If v_ans = "Yes" Then
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If
            ' Validate commits any edit still pending in the focused control into its bound row
            ' before the tables are read.
            Me.Validate()
            ' Remembers the current customer so the reload after saving can return to it.
            vp_KeyIDpointer = C_custnoTextBox.Text

            Call TrdLoadSubTables("nothing", "S")

            Timer1.Interval = 500
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs the save in a fixed order: customer, payment deletions, orders, history, the customer
    ''' dataset, customer balances, and finally the journal. Later steps rely on the rows written by
    ''' earlier ones. vp_TimerCallPrint serves as the success flag; the Catch clears it so no reload
    ''' follows a failed save.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate2()
        ' The timer is stopped first so a tick cannot re-enter the save while message boxes are
        ' open.
        vp_TimerOnOff = False

        Timer1.Enabled = False
        vp_TimerCallPrint = True

        Try
            p_ProGressBar(True, "Initializing All Payment Updates...", 6)
            p_ProGressBar(False, "Updating Customer Data...", 1)

            Call UnFilterAll(True)
            Call SubUpdateCust()

            p_ProGressBar(False, "Initializing Payment Updates...", 2)
            Call SubDelPayments()

            p_ProGressBar(False, "Updating Payment/Invoice Data...", 3)
            TableAdapterManagerOrders.UpdateAll(OrdersDataSet)

            p_ProGressBar(False, "Updating History Data...", 4)
            Call SubUpdateHistory()

            TableAdapterManagerCust.UpdateAll(CustomerDataSet)
            p_ProGressBar(False, "Updating Customer Balance Data...", 5)
            Call SubUpdCustBal()

            ' The journal is written only when the shared journal array has an entry at index 200,
            ' 0.
            If Not f_IsStringEmpty(v_GLjournalAry(200, 0)) Then
                v_WorkProGressBar.Hide()

                ' Allows up to six attempts (x from 0 to 5). Slot 9 is reset to "GOOD" before each
                ' try, so a "NOGOOD" read back belongs to that attempt alone. The user can stop
                ' after any failure before the last one. A failure on the last attempt only shows
                ' a warning.
                For x As Short = 0 To 5
                    Call p_PassValuesC(9, "GOOD")
                    Call SubUpdJournal()
                    Dim cResult As String = Trim(f_ReturnValuesC(9, 1))
                    If cResult = "NOGOOD" Then
                        If x < 5 Then
                            v_Msg = "Unable to update General Journal, most likely another user has updated the table " & _
                                    "before you did... The system is designed to try at least 5 times " & _
                                    "before giving up, so you should select YES to try again... " & _
                                    "Would you like to try to update again?"
                            v_MsgIcon = 3
                            p_GetYesNo()
                            If v_ans = "No" Then
                                Exit For
                            End If
                        Else
                            v_Msg = "Unable to update General Journal, you should record this transaction... " & _
                                    "This transaction will have to be manually entered in the General Journal... " & _
                                    "Please contact System Administrator..."
                            v_MsgIcon = 1
                            p_GetOkOnly()
                        End If
                    Else
                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception
            ' Any exception stops the remaining steps. FindUpdErrors then names the first row that
            ' carries an error.
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Call FindUpdErrors()
            vp_TimerCallPrint = False
        End Try

        ' A reload happens only after a successful save in general ("ZZ") mode, and only if no
        ' background load is running.
        If vp_TimerCallPrint = True And vp_OnlyCustNo = "ZZ" Then
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                vp_TimerCallPrint = False
                Exit Sub
            End If
            m_DataTablesUpd = "123456789012FL"
            TrdLoadTables()
        End If

        ' In single-customer mode the form always closes after the save attempt, whether it
        ' succeeded or not. Clearing vp_AllowSaveAll first keeps FormClosing from asking to
        ' discard changes.
        If vp_OnlyCustNo <> "ZZ" Then
            v_WorkProGressBar.Hide()
            vp_AllowSaveAll = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Asks before discarding changes only when there is something to save. It then reloads all
    ''' tables and keeps the current customer as the position to return to.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If

        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        vp_KeyIDpointer = C_custnoTextBox.Text

        m_DataTablesUpd = "123456789012FL"
        TrdLoadTables()
    End Sub

    Private Sub f_LoadData(ByRef cFirstTime As Boolean)

    End Sub

    ''' <summary>
    ''' Asks to discard pending changes; setting e.Cancel keeps the form open. Otherwise it clears
    ''' the open-form flag at index 3, empties the datasets and drops the references to the clones,
    ''' worker thread and form held here and by LoadDataThread1.
    ''' </summary>
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If

        v_OpenFormsL(3) = False

        CustomerDataSet.Clear()
        OrdersDataSet.Clear()
        SystemDataSet.Clear()

        If Not m_DataSetClone1 Is Nothing Then
            m_DataSetClone1 = Nothing
        End If
        If Not m_DataSetClone2 Is Nothing Then
            m_DataSetClone2 = Nothing
        End If
        If Not m_DataSetClone3 Is Nothing Then
            m_DataSetClone3 = Nothing
        End If

        ' Setting these references to Nothing only releases them; it does not stop a thread that
        ' is still running.
        If Not LoadDataThread1.t_DataSetClone1 Is Nothing Then
            LoadDataThread1.t_DataSetClone1 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone2 Is Nothing Then
            LoadDataThread1.t_DataSetClone2 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone3 Is Nothing Then
            LoadDataThread1.t_DataSetClone3 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone4 Is Nothing Then
            LoadDataThread1.t_DataSetClone4 = Nothing
        End If

        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing
    End Sub

    ''' <summary>
    ''' Checks Billing, History, Invoice, Payment and Distribution in that order. It reports just
    ''' the first row whose HasErrors is set, and shows nothing if no row has an error.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim cFound As Boolean = False

        For Each xRows As DataRow In CustomerDataSet.Billing.Rows
            If xRows.HasErrors = True Then
                v_Msg = "Customer Account Number (Billing) " & xRows("c_custno")
                cFound = True
                Exit For
            End If
        Next
        If cFound = False Then
            For Each xRows As DataRow In CustomerDataSet.History.Rows
                If xRows.HasErrors = True Then
                    v_Msg = "Customer Account Number (History) " & xRows("c_custno")
                    cFound = True
                    Exit For
                End If
            Next
        End If

        If cFound = False Then
            For Each xRows As DataRow In OrdersDataSet.Invoice.Rows
                If xRows.HasErrors = True Then
                    v_Msg = "Invoice Number (Invoice) " & xRows("c_invno")
                    cFound = True
                    Exit For
                End If
            Next
        End If

        If cFound = False Then
            For Each xRows As DataRow In OrdersDataSet.Payment.Rows
                If xRows.HasErrors = True Then
                    v_Msg = "Customer Account Number (Payment) " & xRows("c_custno")
                    cFound = True
                    Exit For
                End If
            Next
        End If

        If cFound = False Then
            For Each xRows As DataRow In OrdersDataSet.Distribution.Rows
                If xRows.HasErrors = True Then
                    v_Msg = "Customer Account Number (Distribution) " & xRows("c_custno")
                    cFound = True
                    Exit For
                End If
            Next
        End If

        If cFound = True Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If
    End Sub

    ''' <summary>
    ''' OnOff controls navigation, Save and Refresh. Save stays disabled whenever vp_AllowSaveAll is
    ''' False. OnOffEdit controls Post, the filters and the grid. The filters are always disabled in
    ''' single-customer mode.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If
        BindingNavigatorPositionItem.Enabled = OnOff
        CmdPost.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        m_TypeIDFilter.Enabled = OnOffEdit
        m_TypeIDFilterCustNo.Enabled = OnOffEdit
        m_TypeIDFilterPhone.Enabled = OnOffEdit

        If vp_OnlyCustNo <> "ZZ" Then
            m_TypeIDFilter.Enabled = False
            m_TypeIDFilterCustNo.Enabled = False
            m_TypeIDFilterPhone.Enabled = False
        End If

        BillingDataGridView.Enabled = OnOffEdit

        ' A navigator position of 0 means no current record, so Post is disabled.
        If CDbl(Me.BindingNavigatorPositionItem.Text) = 0 Then
            CmdPost.Enabled = False
        End If
        If OnOffCancel = False Then
            FormHeader.Text = "Make Selection"
        End If
        ' Focus goes to the filter in general mode and to Post when one customer is fixed.
        If OnOffEdit = True Then
            If vp_OnlyCustNo = "ZZ" Then
                m_TypeIDFilter.Focus()
            Else
                CmdPost.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables the customer detail fields together. It also resets vp_ValidateEntry, so
    ''' the entry state starts fresh each time the fields are toggled.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        C_companyTextBox.Enabled = OnOff
        C_addr1TextBox.Enabled = OnOff
        C_addr2TextBox.Enabled = OnOff
        C_addr3TextBox.Enabled = OnOff
        C_addr4TextBox.Enabled = OnOff
        C_zipTextBox.Enabled = OnOff
        C_cityTextBox.Enabled = OnOff
        C_stateTextBox.Enabled = OnOff
        C_locphoneTextBox.Enabled = OnOff
        C_tolphoneTextBox.Enabled = OnOff
        C_locfaxphoneTextBox.Enabled = OnOff
        C_mobilephoneTextBox.Enabled = OnOff
        C_contactTextBox.Enabled = OnOff
        C_classTextBox.Enabled = OnOff
        C_termsComboBox.Enabled = OnOff
        C_noteTextBox.Enabled = OnOff
        C_salestaxCheckBox.Enabled = OnOff
        C_prtstateCheckBox.Enabled = OnOff
        C_taxitemCheckBox.Enabled = OnOff
        C_crdalertCheckBox.Enabled = OnOff
        C_autoalertCheckBox.Enabled = OnOff
        C_lockalertCheckBox.Enabled = OnOff
        C_crdlimitTextBox.Enabled = OnOff
        C_holddaysTextBox.Enabled = OnOff
        vp_ValidateEntry = False
    End Sub

    ''' <summary>
    ''' Discards the current edit: clears both change flags, cancels the billing row edit and
    ''' reloads the payment and invoice working tables with "R" for the shown customer. It then
    ''' returns to the Billing tab with inputs locked, and navigation and editing enabled but Apply
    ''' and Cancel disabled.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        BillingBindingSource.CancelEdit()

        Call SubUpdPayTables("R")

        Call CloneInvoice("R", Me.C_custnoTextBox.Text)

        TabControl1.SelectedTab = BillingTab

        Call InputsOnOff(False)
        Call CmdsOnOff(True, True, False, False)

    End Sub

End Class
