''' <summary>
''' Shows an accounts-payable payment ledger. ReceiveVars stores the caller's report type, filter
''' key, dates, vendor and key. The Load handler then starts a background load of apRegister through
''' LoadDataThreadRpt1 and starts a one-second timer. The loader's events are queued onto the form's
''' thread, where the completion handler merges the loaded rows into GeneralDataSet and clears
''' v_cThreadRunning(1). The timer waits on that flag, then LoadReport checks the row count, finds
''' the warehouse record, picks the rdlc file and sets its parameters before the viewer refreshes.
''' No data, no warehouse, an error, a cancel or a timeout each end with a message and the form
''' closing.
''' </summary>
Public Class PrintApPayments

    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''' CREATED:   Nov/22/03                ''''''''
    '''''''''' LAST MOD:  Feb/06/06                ''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''' Reporting '''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''

    'String to hold Order No
    Dim vp_OrderNo As String = ""
    'String to hold Warehouse
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    'String to hold Company Name
    Dim vp_MainCompName As String = ""
    'String to hold Warehouse
    Dim vp_MainWarehouse As String = ""
    'String to hold style
    Dim vp_Style As String = "Style I"
    'Logical control Variable to skip  LoadReport procedure for Window Close
    Dim vp_SkipLoad As Boolean = False
    'String to hold Main Title
    Dim vp_MainTitle As String = "Title"
    'String to hold Sub Title
    Dim vp_SubTitle As String = "SubTitle"
    'String to Sort Key
    Dim vp_SortKey As String = ""
    'String to Filter Key
    Dim vp_FilterKey As String = ""
    'Date Variable to Filter Key From date
    Dim vp_FromDate As Date = Date.Now
    'Date Variable to Filter Key To date
    Dim vp_ToDate As Date = Date.Now
    'String variable to transfer report Type
    Dim vp_ReportType As String = ""
    'String variable for Customer Number
    Dim vp_CustNo As String = ""
    'String to hold Key field from the calling form
    Dim vp_KeyID As String = ""
    'ID used by the send calling form
    Dim vp_SentItemKeyID As String = ""
    'String to hold an auxiliary report type
    Dim vp_AuxReportType As String = "X"
    Dim OrdersDataSetClone As DataSet

    'Timer control Variables - Start
    'Number of times to call TestTimer_Tick before performing action
    Private vp_Waitcnt As Short = 0
    'Counter to track the number of times the Tick event has been called
    Private vp_TimerCounter As Integer = 0
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    'Timer control Variables - End

    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
    Private m_DataSetClone4 As DataSet
    ''' <summary>
    ''' Flag string read by position: position 1 equal to "y" merges apRegister, position 13 equal
    ''' to "T" picks TrdMergeTables(True), and position 14 equal to "L" lets the completion handler
    ''' merge at all.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Must run before the form loads, because the Load handler reads vp_ReportType to set the
    ''' header. Besides keeping local copies, each value is mirrored into a p_PassValuesC slot, and
    ''' slot 20 is set to "2"; LoadReport later tests slot 20.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSortKey As String, ByRef cFilterKey As String, ByRef cFromDate As DateTime, ByRef cToDate As Date, ByRef cCustNo As String, ByRef cKeyID As String)
        'Receive variables from calling form
        vp_ReportType = cReportType
        vp_SortKey = cSortKey
        vp_FilterKey = cFilterKey
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_CustNo = cCustNo
        vp_KeyID = cKeyID

        p_PassValuesC(10, vp_ReportType)
        p_PassValuesC(11, vp_SortKey)
        p_PassValuesC(12, vp_FilterKey)
        p_PassValuesC(14, vp_FromDate)
        p_PassValuesC(15, vp_ToDate)
        p_PassValuesC(16, vp_CustNo)
        p_PassValuesC(17, vp_KeyID)
        p_PassValuesC(20, "2")

    End Sub

    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles Me.Load
        m_PrtVersion.Text = "Default - v1.0"
        ' Only "A" and "S" set a header; any other type keeps the designer text, which LoadReport
        ' then uses as the main title.
        Select Case vp_ReportType
            Case "A"
                PrintHeader.Text = "AP Payment(s) Ledger"
            Case "S"
                PrintHeader.Text = "Open Credit(s) Ledger"
        End Select
        ' If v_cThreadRunning(1) is already set, another load holds that slot, so the form reports
        ' busy and closes. The timer below depends on this flag staying set until the completion,
        ' error or cancel handler clears it.
        If v_cThreadRunning(1) Then
            'Busy message
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Close()
            Exit Sub
        Else
            ' Resetting the flags here means the position 13 that TrdLoadTables carries forward is
            ' always "T", so the merge is called with True.
            m_DataTablesUpd = "123456789012TL"
            TrdLoadTables()
        End If

        'Initialize Timer control Variables - Start
        Timer1.Interval = 1000
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        ' Ticks run once per second; vp_TimerOnOff must be True or the first tick switches the
        ' timer off.
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' The two bound text boxes stay bound to the register and distribution sources but are hidden
    ''' once the form is shown.
    ''' </summary>
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        C_cashidTextBox.Visible = False
        C_keyidTextBox.Visible = False
    End Sub

    Private Sub SetFilter(ByVal s_WhatFile As String)
        Dim x_StrAllDateTo As String
        Dim x_StrAllDateFm As String
        Dim x_Qualify As String
        Dim x_WorkStr As String
        Dim x_FirstRun As Boolean

        x_FirstRun = True
        x_StrAllDateFm = CStr(f_ReturnFilterDateTimes(x_FirstRun, vp_FromDate))
        x_FirstRun = False
        x_StrAllDateTo = CStr(f_ReturnFilterDateTimes(x_FirstRun, vp_ToDate))

        x_Qualify = "D"
        x_WorkStr = ""
        If s_WhatFile = "M" Then
            'c_trantype q Credit
            'c_battype q Bill and Debit
            x_WorkStr = "(c_trantype NOT LIKE '" & x_Qualify & "'" & " AND c_trandate >= '" & x_StrAllDateFm & "'" & " AND c_trandate <= '" & x_StrAllDateTo & "')"
            If Mid(vp_FilterKey, 1, 1) = "N" Then
                x_WorkStr = "(c_trantype NOT LIKE '" & x_Qualify & "')"
            End If

            ApRegisterBindingSource.Filter = x_WorkStr

        End If

    End Sub

    ''' <summary>
    ''' Polls once per second until the background load clears v_cThreadRunning(1). While the flag
    ''' is set, it only counts. After 7200 ticks, which is about two hours at the 1000 ms interval,
    ''' it gives up with a timeout message and closes.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'Timer Tick event - Counters and repeated calls 
        '***Don't call DoEvents() or the timer grds.start batch counter test DONE
        If Not vp_TimerOnOff Then
            Timer1.Enabled = False
            Exit Sub
        Else
            'Increment the Timer Counter variable
            vp_TimerCounter = vp_TimerCounter + 1
            If v_cThreadRunning(1) Then
                If vp_TimerCounter > 7200 Then
                    Timer1.Enabled = False
                    v_Msg = "TimeOut - " & v_ThreadRunMessage
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Close()
                End If
                Exit Sub
            End If
            ' Only call "1" exists; it builds and shows the report once.
            Select Case vp_TimerCall
                Case "1"
                    CmdReset_SubUpd01()
            End Select

        End If

    End Sub

    ''' <summary>
    ''' The timer is stopped before anything else because p_GetOkOnly can show a message, and
    ''' further ticks during it would run this routine again. vp_TimerOnOff = False also makes any
    ''' tick already queued switch the timer off.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        LoadReport()
        v_WorkProGressBar.Hide()
        If vp_SkipLoad Then
            ' Slot 20 holds "1" when LoadReport failed on no records or no warehouse and left its
            ' text in v_Msg. Other skip reasons close the form without a message.
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                p_GetOkOnly()
            End If
            Close()
            Exit Sub
        End If
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the merge. On any failure it sets vp_SkipLoad and returns early,
    ''' leaving the caller to report and close. Otherwise it sets the report file and parameters;
    ''' the data sources were already wired in the designer.
    ''' </summary>
    Private Sub LoadReport()
        'Populate ReportViewer

        vp_MainTitle = PrintHeader.Text
        'Raise Progress Bar
        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        'Send Key Value - Start

        If f_IsThisCharPresent("12", f_ReturnValuesC(20, 1)) Then
            ' Exits before counting records when slot 20's value passes the f_IsThisCharPresent
            ' test against "12". ReceiveVars writes "2" there, and the failure paths below write
            ' "1".
            vp_SkipLoad = True
            Exit Sub
        Else
            'reset data passing variable
            p_PassValuesC(20, "0")
        End If
        'Send Key Value - End

        'Test For Record Count - Start
        Dim x_Records As Boolean = True
        ' Counts the rows visible through ApRegisterBindingSource, which reads
        ' GeneralDataSet.apRegister, so this reflects the rows TrdMergeTables merged.
        Dim s_Records As Integer = ApRegisterBindingSource.Count
        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & s_Records.ToString("N0"), 0)
        If s_Records > 0 Then
            x_Records = False
        End If
        'Test For Record Count - End
        If x_Records Then
            v_Msg = "(A) No Accounts Payables Payments found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        'Find Warehouse Name
        'Define Title

        vp_OrderNo = "OFF"

        ' vp_OrderNo ends up as the OrderNum parameter. It is "OFF" by default, "OFF - Default 90
        ' Days" for type "A" with filter flag "N", and is replaced by the date range below when
        ' the first filter character is "Y", whatever the report type.
        If vp_ReportType = "A" Then
            If Mid(vp_FilterKey, 1, 1) = "N" Then
                vp_OrderNo = "OFF - Default 90 Days"
            End If
        End If

        'run locate SysID record
        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)
        Dim x_Records2 As Boolean = True
        Dim dtWarehouse As DataTable = Me.SystemDataSet.Warehouse

        ' FillBySysID already queries by vp_Warehouse, yet the loop still compares c_sysid and
        ' takes only the first matching row. Company name comes from c_addr1 and warehouse name
        ' from c_selname, both trimmed.
        For Each row As DataRow In dtWarehouse.Rows
            If (row("c_sysid") = vp_Warehouse) Then
                'SysID found in the table
                x_Records2 = False
                vp_MainCompName = Trim(row("c_addr1"))
                vp_MainWarehouse = Trim(row("c_selname"))
                Exit For
            End If
        Next row
        If x_Records2 Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If


        ' f_ReturnStrDate leaves its result in the shared v_StrToDayDate, so each result is copied
        ' straight after its call, before the next call overwrites it.
        If Mid(vp_FilterKey, 1, 1) = "Y" Then
            f_ReturnStrDate(False, vp_FromDate)
            Dim x_FromStrDate As String = v_StrToDayDate
            f_ReturnStrDate(False, vp_ToDate)
            Dim x_ToStrDate As String = v_StrToDayDate
            vp_OrderNo = x_FromStrDate & " To " & x_ToStrDate
        End If


        Select Case vp_ReportType
            Case "A"
                'LOC: rdlc main report file
                If Mid(vp_FilterKey, 2, 1) = "Y" Then
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ApPayDist.rdlc"
                Else
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ApPayment.rdlc"
                End If

            Case "S"

        End Select

        ' ''' Set the report parameters for the report
        Dim x_parameters As New List(Of Microsoft.Reporting.WinForms.ReportParameter)

        ' Parameters are added only for report types "A" or "S". SubTitle is added only when the
        ' filter key is not empty.
        If f_IsThisCharPresent("AS", vp_ReportType) Then

            x_parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("OrderNum", vp_OrderNo))
            x_parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainCompName", vp_MainCompName))
            x_parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainWarehouse", vp_MainWarehouse))
            x_parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainTitle", vp_MainTitle))

            'Sub Title
            If Not ValidationUtilities.f_IsStringEmpty(vp_FilterKey) Then
                vp_SubTitle = "WH = " & vp_KeyID & "  VendNo = " & vp_CustNo
                x_parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("SubTitle", vp_SubTitle))
            End If
        End If

        Me.ReportViewer1.LocalReport.SetParameters(x_parameters)
        Me.ReportViewer1.LocalReport.DisplayName = vp_MainTitle
    End Sub

    Private Sub TrdLoadTables()
        'Thread to load dataset tables
        Dim s_Counter As Short = 3

        m_DataTablesUpd = "y2y456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        p_ProGressBar(True, "Loading Report Data...", s_Counter + 4)
        LoadDataThreadRpt1.WhatThread("PrintApPayments", "apRegister", "na", "apDistribution", "na", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. Only the first clone is kept. The merge happens
    ''' before v_cThreadRunning(1) is cleared, so the timer's next tick finds the data already in
    ''' GeneralDataSet.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        'Final handle process for thread in dataset
        m_DataSetClone1 = t_CloneName1
        'Merge Tables
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then 'Load Done
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        v_cThreadRunning(1) = False
    End Sub
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' Clearing v_cThreadRunning(1) frees the slot that the Load handler checks before starting a
    ''' load; the form then closes after the message.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        'Display error message, set global variable to false, close if single table load
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Close()
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Progress text from the loader is shown through the same p_ProGressBar call with False and 0
    ''' used for other in-progress updates.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        'Display Progress Bar
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Delegate Sub m_CancelHandler()
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Close()
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete

        ' BeginInvoke queues the handler on the form's thread and returns without waiting, so the
        ' loader is not held and form controls are touched only from the thread that created them.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)

    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)

    End Sub

    Private Sub LoadDataThreadRpt1_UpdProgressBar(t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))

    End Sub

    ''' <summary>
    ''' Merge adds the loaded rows into GeneralDataSet.apRegister, the table behind
    ''' ApRegisterBindingSource and the report's GeneralDataSet_apRegister source. Where the table
    ''' defines a primary key, matching rows are updated rather than added twice. The clone's table
    ''' is then cleared so its copy of the rows is released.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        'Raise Progress Bar and increase control variable
        p_ProGressBar(False, "Finalizing Report Data Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            GeneralDataSet.apRegister.Merge(m_DataSetClone1.Tables("apRegister"))
            m_DataSetClone1.Tables("apRegister").Clear()
        End If

        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub

End Class
