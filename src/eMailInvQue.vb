Option Explicit On
Imports System.Data.SqlClient
''' <summary>
''' Keeps a queue of open invoices, renders each queued one to a PDF and e-mails it, either on a
''' timer or on demand after a password prompt. LoadAllData fills the Invoice table, can merge
''' return orders into it, reads the GLsystem "002" setup row and looks up the sender. ReSetStatus
''' then marks every row, and c_salestax True means the row is queued. StartRun filters to queued
''' rows, snapshots their numbers, prints each to a PDF, and hands it to f_SendEmail. f_SendEmail
''' picks a mail route and records the outcome through f_UpdLogFile. Once any result is logged,
''' SetOnOff keeps sending and setup disabled until Refresh reloads the data.
''' </summary>
Public Class eMailInvQue
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_HasLoaded As Boolean = False
    Dim vp_InputHasChgCell As Boolean = True
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_FileType As String = "A"
    ''' <summary>
    ''' Set by f_SendEmail and read by StartRun right afterwards to decide whether the invoice is
    ''' recorded as e-mailed through OrderUpdates.
    ''' </summary>
    Dim vp_SendFileGood As Boolean = False
    Dim m_Attempts As Int16 = 0
    Dim m_ErrorCode As String = ""
    ''' <summary>
    ''' Becomes True once any result is logged; while True, SetOnOff keeps Start, Stop, eMail, the
    ''' start picker and Setup disabled, and only LoadAllData or StartRun clears it.
    ''' </summary>
    Dim vp_UpdFaxLog As Boolean = False
    ''' <summary>
    ''' Dot count for the waiting animation, cycling 2 through 9 and then back to 1.
    ''' </summary>
    Dim vp_TimerCnt As Int16 = 1
    Dim vp_RecCount As Int16 = 0
    ''' <summary>
    ''' Sender user ID, read from c_password9 of GLsystem row "002" and used to find the sender's
    ''' name and address in Users.
    ''' </summary>
    Dim vp_DefUserID As String = "000"
    ''' <summary>
    ''' Taken from c_addr1 of Warehouse row "001"; it prefixes the e-mail title.
    ''' </summary>
    Dim vp_SenderName As String = ""
    Dim vp_SenderFax As String = ""
    Dim vp_SenderPhone As String = ""
    Dim vp_SenderAddr1 As String = ""
    Dim vp_SenderAddr2 As String = ""
    Dim vp_SenderUserName As String = ""
    ''' <summary>
    ''' Stays empty until a Users row matches the default ID, and while empty the Start and eMail
    ''' buttons refuse to run.
    ''' </summary>
    Dim vp_SenderEmail As String = ""
    ''' <summary>
    ''' One-element array passed as the third argument of OrderUpdates.ReceiveVars.
    ''' </summary>
    Dim NoAry(0) As Object

    ''' <summary>
    ''' Grows by 10000 for every PDF produced. Once it reaches v_WaitMaxCnt times vp_WaitcntTimes, a
    ''' SysTimeOut dialog appears and the count restarts. For example, with v_WaitMaxCnt at 50000
    ''' the dialog appears after every 20 PDFs.
    ''' </summary>
    Dim vp_Waitcnt As Integer = 0
    Dim vp_WaitcntTimes As Int16 = 4

    ''' <summary>
    ''' Switched on when c_keycnt1 of setup row "002" is 9. It is only ever set to True, so it stays
    ''' on until the form closes.
    ''' </summary>
    Dim vp_eMailTestModeOn As Boolean = False


    Private eMailDataSetClone As DataSet   'Form Reference to Dataset for Distribution Totals

    ''' <summary>
    ''' Leaves the timer off, sets both pickers to now, hides the setup panel, and checks for
    ''' Outlook before loading data. The See All box starts checked because no filter is set yet, so
    ''' every row is visible.
    ''' </summary>
    Private Sub HostWIP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = False
        m_WorkingTickets.Text = ""
        p_PassValuesL(9, True)
        
        m_SeeAllCheckBox.CheckState = CheckState.Checked
        m_Current_DateTimePicker.Value = Date.Now.AddDays(0)
        m_Start_DateTimePicker.Value = Date.Now.AddDays(0)

        m_PanelSetup.Enabled = False
        m_PanelSetup.Visible = False
        m_UseOutlookCheckBox.CheckState = CheckState.Unchecked
        Outlook_Check()

        'Fill Memory DataSet
        eMailDataSetClone = Me.OrdersDataSet.Clone
        eMailDataSetClone.Clear()


        LoadAllData()
        eMailDataSetClone.Clear()
        vp_HasLoaded = True
        SetOnOff(True, False)


    End Sub
    ''' <summary>
    ''' Keeps the Outlook checkbox disabled unless character 21 of v_UserDefaults is "Y" and an
    ''' Outlook Application object can be created. If creation throws, the label keeps its designer
    ''' text.
    ''' </summary>
    Private Sub Outlook_Check()
        m_UseOutlookCheckBox.Enabled = False
        If Mid(v_UserDefaults, 21, 1) = "Y" Then
            'Check for Outlook... 
            Try
                Dim app As New Microsoft.Office.Interop.Outlook.Application()
                m_OutlookMsg.Text = "Outlook is installed - Ver " & app.Version
                app = Nothing
                m_UseOutlookCheckBox.Enabled = True
            Catch ex As Exception
                m_UseOutlookCheckBox.Enabled = False
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Runs every 500 ms after Start. It compares full date-times, so if the stored start time has
    ''' already passed today, the first tick starts the run. The timer is stopped before StartRun so
    ''' a long run cannot start a second one.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        m_Current_DateTimePicker.Value = Date.Now
        Dim cString As String = "............."
        m_WorkingTickets.Text = "Timer Started... Waiting..."
        vp_TimerCnt += 1
        If vp_TimerCnt = 10 Then vp_TimerCnt = 1
        m_WorkingTickets.Text = "Timer Started... Waiting..." & Mid(cString, 1, vp_TimerCnt)
        m_WorkingTickets.Refresh()

        If m_Current_DateTimePicker.Value > m_Start_DateTimePicker.Value Then
            Timer1.Enabled = False
            StartRun()
            SetOnOff(True, False)
        End If
    End Sub
    ''' <summary>
    ''' Turns Enter into Tab so focus leaves the user ID box and its Validated handler runs.
    ''' </summary>
    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs) Handles m_SetupUserIDTextBox.KeyPress, _
            m_SetupDateTimePicker.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True    'Prevent the regular 'Enter' action
            'Simulate the TAB key
            Dim keyEntered As String = "{TAB}"
            SendTabKey(keyEntered)
        End If
    End Sub
    ''' <summary>
    ''' Reloads the invoices and setup, then ReSetStatus recomputes every row's queue flags. It
    ''' clears vp_UpdFaxLog, which lets the controls run again.
    ''' </summary>
    Private Sub LoadAllData()
        vp_UpdFaxLog = False
        p_ProGressBar(True, "Retrieving Open Invoices - eMail Queue Data...", 3)
        ' For one license ID, or a matching user name, invoices shipped in the last seven days are
        ' loaded instead of those with status code "P".
        If v_ClientLicenseID = "001248" Or Mid(v_UserSelName, 5, 16) = "ElmeTra Software" Then
            Dim iRec As Integer = 0
            Dim MyBackDateb As DateTime
            MyBackDateb = f_ReturnFilterDateTimes(False, Date.Now.AddDays(-7))
            iRec = InvoiceTableAdapter.FillByShipDate(Me.OrdersDataSet.Invoice, MyBackDateb)

        Else
            InvoiceTableAdapter.FillByStatCode(Me.OrdersDataSet.Invoice, "P")
        End If
        '
        p_ProGressBar(False, "Retrieving Setup Defaults Data...", 3)
        GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        '
        Dim cSetupDefaults As System.Data.DataTable
        cSetupDefaults = Me.GeneralDataSet.GLsystem
        Dim cRow As Object
        Dim iDefVal As Integer = 0
        ' Setup row "002" holds the test-mode switch, the default sender ID and the daily start
        ' time in c_lastpost.
        For Each cRow In cSetupDefaults.Rows
            If cRow.c_keyid = "002" Then
                iDefVal = 0
                ' TryParse leaves iDefVal at 0 for a non-numeric value, so test mode stays off.
                Integer.TryParse(CStr(cRow.c_keycnt1), iDefVal)
                If iDefVal = 9 Then vp_eMailTestModeOn = True
                vp_DefUserID = Trim(cRow.c_password9)

                ' Takes eight characters from position 12 of the formatted stored date as the time
                ' of day and joins them to the start picker's date. This moves the stored time
                ' onto the current day.
                f_ReturnStrDate(True, cRow.c_lastpost)
                Dim vStrTime As String = Mid(v_StrToDayDate, 12, 8)
                f_ReturnStrDate(False, m_Start_DateTimePicker.Value)
                Dim vStrDate As String = v_StrToDayDate & " " & vStrTime
                m_Start_DateTimePicker.Value = CDate(vStrDate)
            End If
        Next

        '
        p_ProGressBar(False, "Setting Up Open eMail Queue Data...", 2)
        Dim _C_typeorder As String = "M"
        Dim _C_statcode As String = "D"
        '
        If Mid(v_UserDefaults, 20, 1) = "Y" Then      'Use Return Invoices 
            MasterTableAdapter.FillByShipReturn(Me.OrdersDataSet.Master, Date.Now.AddDays(-25), "R", "O")
            Me.OrdersDataSet.Invoice.Merge(Me.OrdersDataSet.Master)
        End If
        '

        ReSetStatus()

        p_ProGressBar(False, "Retrieving UserID Data...", 1)
        UsersTableAdapter.Fill(Me.SystemDataSet.Users)
        WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)

        Dim cTable As System.Data.DataTable
        cTable = Me.SystemDataSet.Users
        ' If no user matches, the sender fields keep their earlier values, which start empty.
        For Each cRow In cTable.Rows
            If cRow.c_userid = Trim(vp_DefUserID) Then
                vp_SenderUserName = Trim(cRow.c_fullname)
                vp_SenderEmail = Trim(cRow.c_emailadr)
                Exit For
            End If
        Next

        Dim cTableW As System.Data.DataTable
        cTableW = Me.SystemDataSet.Warehouse
        For Each cRow In cTableW.Rows
            If cRow.c_sysid = "001" Then
                vp_SenderName = Trim(cRow.c_addr1)
                Exit For
            End If
        Next
        '
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
    End Sub
    ''' <summary>
    ''' Recomputes three flags on every row. c_cashdisc is always True, which the See All filter
    ''' relies on. c_salestax True means queued to e-mail, and c_arcode shows the status letter. A
    ''' c_usered value starting with "Y" marks the row as sent or off: c_shipping True, code G, not
    ''' queued. Any other row is queued only if a billing row for its customer has c_emailinv set.
    ''' Because every row is recomputed, results written by f_UpdLogFile in an earlier run are
    ''' replaced.
    ''' </summary>
    Private Sub ReSetStatus()
        Dim cTable As System.Data.DataTable
        cTable = Me.OrdersDataSet.Invoice
        Dim cTableB As System.Data.DataTable
        cTableB = Me.CustomerDataSet.Billing
        Dim cRow As Object
        Dim lFaxAndEmail As Boolean = False
        For Each cRow In cTable.Rows
            cRow.c_cashdisc = True
            cRow.c_shipping = False
            cRow.c_arcode = "W"
            If Mid(CStr(cRow.c_usered), 1, 1) = "Y" Then
                cRow.c_shipping = True
                cRow.c_arcode = "G"
            End If
            cRow.c_salestax = True
            If Mid(CStr(cRow.c_usered), 1, 1) = "Y" Then
                cRow.c_salestax = False
            End If
            '
            If cRow.c_salestax Then
                ' The adapter clears before filling, so the Billing table holds only this
                ' customer's rows. A customer with no billing rows keeps code W but is not queued.
                BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, CStr(cRow.c_custno))
                lFaxAndEmail = False
                Dim cBillRow As Object
                For Each cBillRow In cTableB.Rows
                    cRow.c_arcode = "S"
                    If cBillRow.c_emailinv Then
                        lFaxAndEmail = True
                        cRow.c_arcode = "W"
                    End If
                Next
                If lFaxAndEmail = False Then cRow.c_salestax = False
            End If

        Next
    End Sub
    ''' <summary>
    ''' A load error is shown and the progress bar hidden, but the controls are re-enabled anyway.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        Try
            vp_HasLoaded = False
            LoadAllData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_WorkProGressBar.Hide()
        End Try
        vp_HasLoaded = True
        SetOnOff(True, False)
    End Sub
    ''' <summary>
    ''' "A" shows every row, because ReSetStatus sets c_cashdisc on all of them. Any other value
    ''' shows only queued rows.
    ''' </summary>
    Private Sub SetFilter(cDoWhat As String)
        p_ProGressBar(True, "Setting Up Open Invoices - Queue Data...", 2)

        p_ProGressBar(False, "Setting Up Open Invoices - Queue Data...", 1)
        Dim cFilter As String = "(c_salestax = True)"
        If cDoWhat = "A" Then cFilter = "(c_cashdisc = True)"
        InvoiceBindingSource.Filter = cFilter
        '
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' The bound helper boxes are hidden but stay bound. StartRun reads the current row's invoice
    ''' number and type through them.
    ''' </summary>
    Private Sub Base_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        C_invnoTextBox.Visible = False
        C_custnoTextBox.Visible = False
        vp_Body.Visible = False
        C_typeorderTextBox.Visible = False

    End Sub
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        v_OpenFormsL(21) = False    'Dispose Variable possible NOT USED

    End Sub

    ''' <summary>
    ''' SetOnOff(False, True) leaves only Stop enabled while the timer waits.
    ''' </summary>
    Private Sub CmdStartTimer_Click(sender As Object, e As EventArgs) Handles CmdStartTimer.Click
        If f_IsStringEmpty(vp_SenderEmail) Then
            v_Msg = "No Default UserID eMail Sender Account... Use Setup Link to Set that up..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        SetOnOff(False, True)
        m_WorkingTickets.Text = "Timer Started..."
        Timer1.Interval = 500
        Timer1.Enabled = True
    End Sub

    Private Sub CmdStopTimer_Click(sender As Object, e As EventArgs) Handles CmdStopTimer.Click
        Timer1.Enabled = False
        SetOnOff(True, False)
        m_WorkingTickets.Text = ""

    End Sub
    ''' <summary>
    ''' The first argument enables the main controls and the second enables Stop. After a logged
    ''' result, Refresh is the only way back to sending.
    ''' </summary>
    Private Sub SetOnOff(cOnOff As Boolean, cOnOffStop As Boolean)
        CmdStartTimer.Enabled = cOnOff
        CmdStopTimer.Enabled = cOnOffStop
        CmdRefresh.Enabled = cOnOff
        CmdeMail.Enabled = cOnOff
        InvoiceDataGridView.Enabled = cOnOff
        m_Start_DateTimePicker.Enabled = cOnOff
        m_LinkSetup.Enabled = cOnOff
        m_SeeAllCheckBox.Enabled = cOnOff
        '
        If vp_UpdFaxLog = True Then
            CmdStartTimer.Enabled = False
            CmdStopTimer.Enabled = False
            CmdeMail.Enabled = False
            m_Start_DateTimePicker.Enabled = False
            m_LinkSetup.Enabled = False
        End If
    End Sub
    Private Sub AnyRadio_Click(sender As Object, e As EventArgs)
        If vp_HasLoaded = False Then Exit Sub
        Dim cRadioName As String = CType(sender, RadioButton).Name
        If cRadioName.StartsWith("m_RadioFax") Then
        End If
        If cRadioName.StartsWith("m_Radioemail") Then
        End If

    End Sub

    Private Sub PrintQueueDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        If InvoiceDataGridView.CurrentRow.Cells(0).Selected = True Then
            Dim cAnyNumber As String = Trim(InvoiceDataGridView.CurrentRow.Cells(0).Value)
        End If
    End Sub
    ''' <summary>
    ''' The password the user must type is read from shared string slot 19 straight after the
    ''' GLUpdates dialog runs with GetPassword. A mismatch stops the run.
    ''' </summary>
    Private Sub CmdEmail_Click(sender As Object, e As EventArgs) Handles CmdeMail.Click
        If f_IsStringEmpty(vp_SenderEmail) Then
            v_Msg = "No Default UserID eMail Sender Account... Use Setup Link to Set that up..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        '
        Using openglupd As New GLUpdates
            Dim cActionString As String = "GetPassword"
            openglupd.ReceiveVars(cActionString)
            openglupd.TopLevel = True
            openglupd.ShowDialog()
        End Using
        Dim cMassEmailPW As String = f_ReturnValuesC(19, 1)
        Dim _Message As String = "Please enter the Send Mass eMail Password:"
        Dim _Title As String = "Mass eMail Security"
        Dim _DefaultValue As String = ""
        If InputBox(_Message, _Title, _DefaultValue) <> cMassEmailPW Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        StartRun()

        SetOnOff(True, False)
    End Sub
    ''' <summary>
    ''' Recomputes the queue, processes queued rows in invoice-number order, and creates, sends and
    ''' records one PDF at a time.
    ''' </summary>
    Private Sub StartRun()
        m_WorkingTickets.Text = "Working......."
        m_WorkingTickets.Refresh()

        vp_UpdFaxLog = False
        ReSetStatus()
        ' Any value other than "A" restricts the binding source to queued rows (c_salestax True).
        SetFilter("P")      'Set Filter to Cash Disc for eMail & Fax Queue

        InvoiceBindingSource.Sort = "c_invno"
        Dim vTotalRecCnt As Int16 = 0
        vTotalRecCnt = InvoiceBindingSource.Count

        ' With nothing queued, the message also appears for a timer-started run, and the run ends.
        If vTotalRecCnt = 0 Then
            v_Msg = "No Orders found that has not already been eMailed..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' The bound text boxes only expose the current row, so each row's values are captured
        ' while stepping with MoveNext. Only the first 500 queued rows are taken; unused slots
        ' stay Nothing, which Trim turns into an empty string to end the second loop.
        Dim ARYinvqt(500) As Object
        Dim vp_Counter As Int16 = 0
        InvoiceBindingSource.MoveFirst()
        For vp_Counter = 0 To 499
            ' Each entry is "invoice-type", for example "12345678-R". Positions 1–8 give the
            ' number and position 10 the type, which assumes an eight-character invoice number.
            ARYinvqt(vp_Counter) = Trim(C_invnoTextBox.Text) & "-" & Trim(C_typeorderTextBox.Text)
            ' Exits after the last row so MoveNext never runs past the end.
            If vp_Counter >= vTotalRecCnt - 1 Then Exit For
            InvoiceBindingSource.MoveNext()
        Next

        Dim cInvoiceType As String = "I"
        Dim cFullPath As String = ""
        Dim cInvNo As String = ""

        For vp_Counter = 0 To 499
            If Trim(ARYinvqt(vp_Counter)) = "" Then
                Exit For
            Else
                cInvNo = Mid(ARYinvqt(vp_Counter), 1, 8)

                cInvoiceType = "I"
                If Mid(ARYinvqt(vp_Counter), 10, 1) = "R" Then cInvoiceType = "R"
                '
                cFullPath = Trim(Environment.GetFolderPath(Environment.SpecialFolder.Personal)) & "\Inv_" & cInvNo & ".pdf"
                If My.Computer.FileSystem.FileExists(cFullPath) Then
                    Try
                        My.Computer.FileSystem.DeleteFile(cFullPath)
                    Catch ex As Exception
                        MsgBox(ex.Message & " (D2)", MsgBoxStyle.Critical)
                        Exit Sub
                    End Try
                End If
                ' Logical slot 9 is set to True before every report, and it is read again after
                ' the SysTimeOut dialog.
                p_PassValuesL(9, True)
                ' The order report is shown modally. If no PDF appears at cFullPath afterwards,
                ' the invoice is passed over without logging anything.
                Using openOrders As New CustomReports.PrintOrders()
                    openOrders.ReceiveVars(cInvNo, cInvoiceType, Mid(v_CompNo, 1, 3), True, False,
                                           "NoPrinter", Trim(v_UserIDlicense))
                    openOrders.TopLevel = True
                    openOrders.ShowDialog()
                End Using
                '
                '
                If My.Computer.FileSystem.FileExists(cFullPath) Then
                    vp_Waitcnt = vp_Waitcnt + 10000
                    If vp_Waitcnt >= v_WaitMaxCnt * vp_WaitcntTimes Then
                        Using opensystimeout As New SysTimeOut
                            opensystimeout.TopLevel = True
                            opensystimeout.ShowDialog()
                        End Using
                        vp_Waitcnt = 0
                        ' If slot 9 is still True after the timeout dialog, the run jumps to the
                        ' end, skipping the remaining invoices and the completion message.
                        If f_ReturnValuesL(9, 1) = True Then GoTo GetOutOfHere
                    End If

                    f_SendEmail(cInvNo, cFullPath)

                    ' Only this step records the e-mailing in the database, through OrderUpdates
                    ' "UpdFaxInv" with the invoice, "E" and the invoice type in string slots 8, 7
                    ' and 6. f_UpdLogFile changes only the in-memory row.
                    If vp_SendFileGood = True Then
                        p_PassValuesC(8, cInvNo)
                        p_PassValuesC(7, "E")
                        p_PassValuesC(6, cInvoiceType)
                        Using openOrderUpdates As New OrderUpdates
                            openOrderUpdates.ReceiveVars("UpdFaxInv", Date.Now, NoAry)
                            openOrderUpdates.TopLevel = True
                            openOrderUpdates.ShowDialog()
                        End Using
                        vp_UpdFaxLog = True
                    End If
                End If
            End If

        Next
        '
        m_WorkingTickets.Text = ""
        v_Msg = "Process has Completed..."
        v_MsgIcon = 4
        p_GetOkOnly()
GetOutOfHere:
    End Sub
    ''' <summary>
    ''' Finds the invoice row and its billing address, then sends through either the built-in mailer
    ''' or the SendEmail form, trying up to six times. Every outcome goes to f_UpdLogFile, and
    ''' success sets vp_SendFileGood for StartRun.
    ''' </summary>
    Private Sub f_SendEmail(cInvNo As String, cFaxFileName As String)
        Dim cTitle As String = vp_SenderName & " - Invoice"
        Dim cSenderFax As String = ""
        Dim cSenderEmail As String = ""
        Dim cEmailAddr As String = ""
        vp_SendFileGood = False
        m_Attempts = 0
        m_ErrorCode = "I"

        Dim cTable As System.Data.DataTable
        cTable = Me.OrdersDataSet.Invoice
        Dim cTableB As System.Data.DataTable
        cTableB = Me.CustomerDataSet.Billing
        Dim cRow As Object
        Dim lEmailOK As Boolean = False
        Dim cToUser As String = ""
        Dim cCompany As String = ""
        Dim cMsgType As String = "S"
        For Each cRow In cTable.Rows
            If cRow.c_invno = cInvNo Then
                m_ErrorCode = "C"
                cCompany = Trim(cRow.c_company)
                '
                If Mid(cRow.c_usered, 1, 1) = "I" Then cMsgType = "I"
                If Mid(cRow.c_usered, 1, 1) = "P" Then cMsgType = "P"
                '
                BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, CStr(cRow.c_custno))
                For Each cRowB As Object In cTableB.Rows
                    m_ErrorCode = "E"
                    cEmailAddr = Trim(cRowB.c_email)
                    ' ZNULL marks an absent value, the same marker written below for an empty
                    ' mailbox, sender or attachment.
                    If cEmailAddr <> "ZNULL" And Not f_IsStringEmpty(cEmailAddr) Then
                        lEmailOK = True
                        m_ErrorCode = "G"
                    End If
                Next
                Exit For
            End If
        Next
        Dim cAttachPath As String = cFaxFileName
        ' In test mode nothing is sent. The PDF path is shown, and answering Yes still lets
        ' StartRun record the invoice as e-mailed while the error code is logged.
        If vp_eMailTestModeOn = True Then
            v_WorkProGressBar.Hide()
            MsgBox(cAttachPath)  'Testing
            lEmailOK = False
            v_Msg = "Update As eMailed?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "Yes" Then vp_SendFileGood = True
        End If
        If cAttachPath = "ERR" Then
            m_ErrorCode = "F"
            lEmailOK = False
        End If
        ' A skipped invoice keeps c_shipping False and its code in c_arcode, so it stays queued
        ' for later runs.
        If lEmailOK = False Then
            f_UpdLogFile(cInvNo, m_ErrorCode)
            Exit Sub
        End If
        ' The Skipped or Past Due suffix only reaches the SendEmail form; the built-in mailer uses
        ' a plain subject.
        Dim cInvMsg As String = "Invoice - " & cInvNo
        If cMsgType = "I" Then cInvMsg = cInvMsg & " (Possibly Skipped Invoice)"
        If cMsgType = "P" Then cInvMsg = cInvMsg & " (Past Due Invoice)"

        '
        Dim lSendEmailGood As Boolean = False
        '
        Dim vp_Counter As Int16 = 0
        For vp_Counter = 0 To 5
            m_Attempts = m_Attempts + 1             ' Number of attempts to send.
            p_PassValuesC(5, cEmailAddr)   '  eMail TO Name or Address... (Contact Name) on PO
            p_PassValuesC(6, cTitle)          '  eMail Sender Name own User Setup
            p_PassValuesC(7, "")                    ' eMail CC Data Not Used (Passing Empty String "")
            p_PassValuesC(8, cAttachPath)       ' eMail Attach Full Path and Property File Name
            p_PassValuesC(9, cSenderEmail)       ' eMail Default return Address
            p_PassValuesC(10, cSenderFax)
            '
            Dim vUseOutlook As Boolean = False
            If m_UseOutlookCheckBox.CheckState = CheckState.Checked Then vUseOutlook = True
            ' The built-in mailer is used when p_IsProSendEmail accepts the default user and
            ' Outlook is not ticked. Otherwise the SendEmail form runs, with the Outlook choice
            ' passed in.
            If p_IsProSendEmail(vp_DefUserID) = True And vUseOutlook = False Then
                Dim vUserID As String = vp_DefUserID
                Dim vToName As String = cCompany
                ' Reads back the address, return address and fax just placed in string slots 5, 9
                ' and 10.
                Dim vToAddress As String = Trim(f_ReturnValuesC(5, 1))
                Dim vMailBoxNo As String = Trim(f_ReturnValuesC(9, 1))
                Dim vFromName As String = Trim(f_ReturnValuesC(10, 1))
                Dim vSubject As String = "Invoice - " & cInvNo
                Dim vAttachment As String = Trim(f_ReturnValuesC(8, 1))
                Dim vBodyResP As String = "Yes-Bill"
                Dim vSpare2 As String = cInvNo
                If f_IsStringEmpty(vMailBoxNo) Then vMailBoxNo = "ZNULL"
                If f_IsStringEmpty(vFromName) Then vFromName = "ZNULL"
                If f_IsStringEmpty(vAttachment) Then vAttachment = "ZNULL"
                If f_IsStringEmpty(vSubject) Then vSubject = "Enter Subject"
                p_ExeProSendEmail(vUserID, vToName, vToAddress, vMailBoxNo, vFromName, vSubject, vAttachment, _
                                  vBodyResP, vSpare2)
                ' A call that returns counts as sent, so this route makes exactly one attempt.
                lSendEmailGood = True
                If lSendEmailGood = True Then Exit For
            Else
                Using opensendemail As New SendEmail
                    opensendemail.ReceiveVars(cInvMsg, vp_DefUserID, True, vUseOutlook)
                    opensendemail.TopLevel = True
                    opensendemail.ShowDialog()
                End Using
                ' Logical slot 5 reports success and logical slot 6 ends the retries early.
                lSendEmailGood = f_ReturnValuesL(5, 1)
                If lSendEmailGood = True Then Exit For
                If f_ReturnValuesL(6, 1) = True Then Exit For
            End If

        Next
        If lSendEmailGood = True Then
            f_UpdLogFile(cInvNo, "G")
            vp_SendFileGood = True
        Else
            f_UpdLogFile(cInvNo, "E")
        End If
        '
        If My.Computer.FileSystem.FileExists(cAttachPath) Then
            Try
                If vp_eMailTestModeOn = False Then My.Computer.FileSystem.DeleteFile(cAttachPath)
            Catch ex As Exception

                MsgBox(ex.Message & " (D6)", MsgBoxStyle.Critical)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Changes only the first in-memory row with this invoice number. The ST column shows
    ''' c_shipping, True only for G, and the Err column shows the code. It also locks the send
    ''' controls through vp_UpdFaxLog.
    ''' </summary>
    Private Sub f_UpdLogFile(cInvNo As String, cError As String)
        vp_UpdFaxLog = True
        Dim cTable As System.Data.DataTable
        cTable = Me.OrdersDataSet.Invoice
        Dim cRow As Object
        For Each cRow In cTable.Rows
            If cRow.c_invno = cInvNo Then

                cRow.c_shipping = False
                If cError = "G" Then cRow.c_shipping = True       'Set Sent = SM Queue = OFF
                '
                cRow.c_arcode = cError
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reads a text file and draws each trimmed line in blue 14-point Times New Roman on a 200 by
    ''' 40 yellow bitmap. It saves the bitmap as Inv_&lt;invno&gt;.jpg in the Documents folder and
    ''' returns that path.
    ''' </summary>
    Private Function f_CreateImage(cFileName As String, cInvNo As String) As String
        Dim color1 = Color.Blue
        Dim color2 = Color.Yellow
        Dim FontName As String = "Times New Roman"
        Dim FontSize As Integer = 14
        Dim hight As Integer = 40
        Dim width As Integer = 200
        Dim ImageCreationPath As String = Trim(Environment.GetFolderPath(Environment.SpecialFolder.Personal)) & "\Inv_" & cInvNo & ".jpg"
        Dim image = New Bitmap(width, hight)
        Dim g = Graphics.FromImage(image)
        Dim myFont = New Font(FontName, FontSize)
        Dim x As Single = 0.0
        Dim y As Single = 0.0
        Dim myPoint = New PointF(x, y)
        Dim myBrush = New SolidBrush(color1)
        Dim myBrush2 = New SolidBrush(color2)

        g.FillRectangle(myBrush2, 0, 0, width, hight)
        Dim objReader As IO.TextReader
        objReader = New IO.StreamReader(cFileName)
        vp_Body.Text = objReader.ReadToEnd()

        Dim nLineCnt As Integer = vp_Body.Lines.Count()
        Dim cLineReadin As String = ""
        For Px As Integer = 0 To nLineCnt - 1
            cLineReadin = Trim(vp_Body.Lines(Px))
            g.DrawString(cLineReadin, myFont, myBrush, myPoint)
            x += 1.0
        Next
        objReader.Close()
        objReader.Dispose()
        

        image.Save(ImageCreationPath)
        Return ImageCreationPath
    End Function
    ''' <summary>
    ''' Checks the typed ID against the Users table loaded by LoadAllData. A match updates the
    ''' sender name and address at once, before Apply. An empty or unknown ID returns focus to the
    ''' box and leaves Apply disabled.
    ''' </summary>
    Private Sub AnySetup_Validated(sender As Object, e As EventArgs) Handles m_SetupUserIDTextBox.Validated
        ' Mono validates the hidden setup box when the form closes; only an open setup panel is checked.
        If m_PanelSetup.Visible = False Then Exit Sub
        If CType(sender, TextBox).Name.StartsWith("m_SetupUserIDTextBox") Then
            If f_IsStringEmpty(m_SetupUserIDTextBox.Text) Then
                v_Msg = "You must enter a Valid UserID as the Default eMail Sender..."
                v_MsgIcon = 3
                Call p_GetOkOnly()
                m_SetupUserIDTextBox.Focus()
                Exit Sub
            Else
                Dim cTable As System.Data.DataTable
                cTable = Me.SystemDataSet.Users
                Dim lNoMatch As Boolean = True
                For Each cRow As Object In cTable.Rows
                    If cRow.c_userid = Trim(m_SetupUserIDTextBox.Text) Then
                        lNoMatch = False
                        vp_SenderUserName = Trim(cRow.c_fullname)
                        vp_SenderEmail = Trim(cRow.c_emailadr)
                        Exit For
                    End If
                Next
                If lNoMatch = True Then
                    ' The current user's own ID is the first three characters of v_UserSelName.
                    v_Msg = "UserID is Not a Valid ID, Try again... Your ID is " & Mid(v_UserSelName, 1, 3)
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    m_SetupUserIDTextBox.Focus()
                    Exit Sub
                End If

            End If
        End If
        '
        If f_IsStringEmpty(m_SetupUserIDTextBox.Text) Then
            m_SetupCmdApply.Enabled = False
        Else
            m_SetupCmdApply.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Writes the sender ID and start time into setup row "002" and moves the start picker to today
    ''' at that time. It saves through TableAdapterManagerGL, whose only assigned adapter is
    ''' GLsystem.
    ''' </summary>
    Private Sub m_SetupCmdApply_Click(sender As Object, e As EventArgs) Handles m_SetupCmdApply.Click
        Dim cTable As System.Data.DataTable
        cTable = Me.GeneralDataSet.GLsystem
        For Each cRow As Object In cTable.Rows
            If cRow.c_keyid = "002" Then
                cRow.c_password9 = Trim(m_SetupUserIDTextBox.Text)
                vp_DefUserID = Trim(m_SetupUserIDTextBox.Text)
                cRow.c_lastpost = m_SetupDateTimePicker.Value
                f_ReturnStrDate(True, cRow.c_lastpost)
                Dim vStrTime As String = Mid(v_StrToDayDate, 12, 8)
                f_ReturnStrDate(False, m_Start_DateTimePicker.Value)
                Dim vStrDate As String = v_StrToDayDate & " " & vStrTime
                m_Start_DateTimePicker.Value = CDate(vStrDate)
            End If
        Next
        m_PanelSetup.Enabled = False
        m_PanelSetup.Visible = False
        p_ProGressBar(True, "Updating eMail Setup Data...", 1)
        TableAdapterManagerGL.UpdateAll(Me.GeneralDataSet)
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
        SetOnOff(True, False)
    End Sub

    ''' <summary>
    ''' Disables the main controls while the panel is open. Apply stays off until a valid ID passes
    ''' validation.
    ''' </summary>
    Private Sub m_LinkSetup_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_LinkSetup.LinkClicked
        SetOnOff(False, False)
        m_SetupDateTimePicker.Value = m_Start_DateTimePicker.Value
        m_SetupUserIDTextBox.Text = vp_DefUserID
        m_PanelSetup.Enabled = True
        m_PanelSetup.Visible = True
        m_SetupCmdApply.Enabled = False

        m_SetupDateTimePicker.Focus()
    End Sub


    ''' <summary>
    ''' Column 0 is the invoice number and column 9 the hidden c_usered status. A leading Y is
    ''' flipped to N, which puts the row back on the queue, and N is flipped to Y; the next two
    ''' characters are kept. For example, "Y" becomes "N", and answering Yes to the Skipped prompt
    ''' makes it "I". Only the in-memory cell changes; the queue updates at the next ReSetStatus.
    ''' </summary>
    Private Sub InvoiceDataGridView_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles InvoiceDataGridView.CellMouseDoubleClick
        If InvoiceDataGridView.CurrentRow.Cells(0).Selected = True Then
            Dim cInvNo As String = Trim(InvoiceDataGridView.CurrentRow.Cells(0).Value)
            Dim cArCode As String = Trim(InvoiceDataGridView.CurrentRow.Cells(9).Value)
            If Mid(cArCode, 1, 1) = "Y" Then
                v_Msg = "Invoice - " & cInvNo & " Is Now ReSet To Email (On)"
                cArCode = "N" & Mid(cArCode, 2, 2)
            Else
                v_Msg = "Invoice - " & cInvNo & " Is Now ReSet NOT To Email (Off)"
                cArCode = "Y" & Mid(cArCode, 2, 2)
            End If
            InvoiceDataGridView.CurrentRow.Cells(9).Value = cArCode
            v_MsgIcon = 4
            p_GetOkOnly()
            If Mid(cArCode, 1, 1) = "N" Then
                v_Msg = "For Invoice - " & cInvNo & " Send Skipped Style eMail Body?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "Yes" Then
                    cArCode = "I" & Mid(cArCode, 2, 2)
                    InvoiceDataGridView.CurrentRow.Cells(9).Value = cArCode
                End If
                If v_ans = "No" Then
                    v_Msg = "For Invoice - " & cInvNo & " Send Past Due Style eMail Body?"
                    v_MsgIcon = 2
                    p_GetYesNo()
                    If v_ans = "Yes" Then
                        cArCode = "P" & Mid(cArCode, 2, 2)
                        InvoiceDataGridView.CurrentRow.Cells(9).Value = cArCode
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checked shows every loaded row; unchecked shows only queued rows.
    ''' </summary>
    Private Sub m_SeeAllCheckBox_Click(sender As Object, e As EventArgs) Handles m_SeeAllCheckBox.Click
        If m_SeeAllCheckBox.CheckState = CheckState.Checked Then
            SetFilter("A")
        Else
            SetFilter("P")
        End If

    End Sub

End Class
