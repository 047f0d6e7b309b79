Public Class PrintPayables
    Dim vp_OrderNo As String = ""
    ''' <summary>
    ''' Holds the first three characters of v_CompNo; LoadReport uses it as the warehouse system ID
    ''' for FillBySysID and for the match on c_sysid.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Set by LoadReport when no report should be shown; CmdReset_SubUpd01 then closes the form
    ''' instead of leaving it open.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False
    Dim vp_MainTitle As String = "Title"
    Dim vp_SubTitle As String = "SubTitle"
    Dim vp_SortKey As String = ""
    Dim vp_FilterKey As String = ""
    Dim vp_TerrCode As String = ""
    Dim vp_FromDate As Date = Date.Now()
    Dim vp_ToDate As Date = Date.Now()
    Dim vp_ReportType As String = ""
    Dim vp_VendNo As String = ""
    Dim vp_KeyID As String = ""
    Dim vp_SentItemKeyID As String = ""
    Dim vp_AuxReportType As String = "X"
    Dim OrdersDataSetClone As DataSet

    ''' <summary>
    ''' Copies the caller's criteria into the form fields and into p_PassValuesC slots 10 to 19. It
    ''' must run before the form loads, since PrintOrders_Load and LoadReport read vp_ReportType and
    ''' the dates. The arguments are ByRef but are only read here.
    ''' </summary>
    Sub ReceiveVars(ByRef cReportType As String, ByRef cSortKey As String,
                    ByRef cFilterKey As String, ByRef cTypeOrder As String,
                    ByRef cFromDate As Date, ByRef cToDate As Date,
                    ByRef cVendNo As String, ByRef cKeyID As String, ByRef cSkipCC As String)

        vp_ReportType = cReportType
        vp_SortKey = cSortKey
        vp_FilterKey = cFilterKey
        vp_TerrCode = cTypeOrder
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_VendNo = cVendNo
        vp_KeyID = cKeyID
        ' Slot 20 is read here before it is overwritten with "2" below, so this keeps the value a
        ' caller left there.
        vp_SentItemKeyID = Trim(f_ReturnValuesC(20, 1))

        p_PassValuesC(10, vp_ReportType)
        p_PassValuesC(11, vp_SortKey)
        p_PassValuesC(12, vp_FilterKey)
        p_PassValuesC(13, vp_TerrCode)
        p_PassValuesC(14, vp_FromDate)
        p_PassValuesC(15, vp_ToDate)
        p_PassValuesC(16, vp_VendNo)
        p_PassValuesC(17, vp_KeyID)
        p_PassValuesC(18, vp_SentItemKeyID)
        p_PassValuesC(19, cSkipCC)
        ' Slot 20 acts as a status flag. LoadReport skips the report while it holds 1 or 2, sets
        ' it to 0 when it goes ahead, and sets it to 1 when it finds no data or no warehouse.
        p_PassValuesC(20, "2")
    End Sub

    Private Sub PrintOrders_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        m_PrtVersion.Text = "Default - v1.0"

        ' Any other report type leaves the header as designed ("Label1"), and LoadReport then uses
        ' that text as the report title.
        Select Case vp_ReportType
            Case "H"
                PrintHeader.Text = "Accounts Payable"

            Case "C"
                PrintHeader.Text = "Cash Requirements"

            Case "A"
                PrintHeader.Text = "Approved To Pay"
        End Select

        ' If loader slot 1 is already marked running, this form does not start a second load; it
        ' shows v_ThreadRunMessage and closes.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        ' Resets the flag string so TrdLoadTables starts from the initial pattern each time the
        ' form loads.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

        ' Polls once a second; the tick handler waits for v_cThreadRunning(1) to clear before
        ' building the report.
        Timer1.Interval = 1000
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

    Private Sub PrintOrder_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        C_apnumTextBox.Visible = False
    End Sub

    Dim vp_Waitcnt As Short = 0
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False

    ''' <summary>
    ''' Each tick counts one second. While the loader is still running, the handler returns early.
    ''' It gives up after 7200 ticks (7200 × 1000 ms, about two hours) with a timeout message. Once
    ''' the flag clears, vp_TimerCall selects the follow-up step.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1

        If v_cThreadRunning(1) Then
            If vp_TimerCounter > 7200 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " + v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
            End If
            Exit Sub
        End If

        Select Case vp_TimerCall
            Case "1"
                CmdReset_SubUpd01()
        End Select


    End Sub

    ''' <summary>
    ''' Turns the timer off first so no later tick re-enters, then builds the report. If LoadReport
    ''' set vp_SkipLoad, the form closes. An OK message is shown only when slot 20 is 1, which means
    ''' no data or no warehouse, with v_Msg already set.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        LoadReport()

        v_WorkProGressBar.Hide()
        If vp_SkipLoad Then
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                p_GetOkOnly()
            End If

            Me.Close()
            Exit Sub
        End If

        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Prepares the viewer after the merge. It checks the status slot, counts the merged apMaster
    ''' rows through ApMasterBindingSource, looks up the warehouse names, picks the .rdlc layout and
    ''' sets the report parameters.
    ''' </summary>
    Private Sub LoadReport()

        vp_MainTitle = PrintHeader.Text

        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        ' A 1 or 2 still in slot 20 means the report must not be built; 0 marks it as going ahead.
        If f_IsThisCharPresent("12", f_ReturnValuesC(20, 1)) Then
            vp_SkipLoad = True
            Exit Sub
        Else
            p_PassValuesC(20, "0")
        End If

        Dim t_Flag As Boolean = True
        Dim t_cnt As Integer = ApMasterBindingSource.Count

        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " + t_cnt.ToString("N0"), 0)
        ' Zero bound rows means nothing matched the criteria, so the form reports that and stops.
        If t_cnt > 0 Then
            t_Flag = False
        End If

        If t_Flag Then
            v_Msg = "(A) No Accounts Payables found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)

        t_Flag = True
        ' Takes the first row whose c_sysid equals vp_Warehouse. The company name comes from
        ' c_addr1 and the warehouse name from c_selname, both trimmed.
        For Each rowp In SystemDataSet.Warehouse.Rows
            If rowp.c_sysid = vp_Warehouse Then
                t_Flag = False
                vp_MainCompName = Trim(rowp.c_addr1)
                vp_MainWarehouse = Trim(rowp.c_selname)
                Exit For
            End If
        Next

        If t_Flag Then
            v_Msg = "Warehouse Code - " + vp_Warehouse + " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If

        Dim t_FromDate As String
        Dim t_ToDate As String

        ' f_ReturnStrDate leaves its result in v_StrToDayDate, so each result is copied right
        ' after its call, before the next call overwrites it. The range then reads as from-date, "
        ' To ", to-date.
        f_ReturnStrDate(0, vp_FromDate)
        t_FromDate = v_StrToDayDate
        f_ReturnStrDate(0, vp_ToDate)
        t_ToDate = v_StrToDayDate
        vp_OrderNo = t_FromDate + " To " + t_ToDate

        ' Cash requirements uses the same layout as history; only approved-to-pay has its own. Any
        ' other type leaves ReportEmbeddedResource empty, as set in the designer.
        Select Case vp_ReportType
            Case "H"
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ApHistory.rdlc"

            Case "A"
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ApAprToPay.rdlc"

            Case "C"
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ApHistory.rdlc"

        End Select


        Dim p1 As New List(Of Microsoft.Reporting.WinForms.ReportParameter)

        p1.Add(New Microsoft.Reporting.WinForms.ReportParameter("OrderNum", vp_OrderNo))
        p1.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainCompName", vp_MainCompName))
        p1.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainWarehouse", vp_MainWarehouse))
        p1.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainTitle", vp_MainTitle))

        ' SubTitle is passed only when a filter key was given; it shows vp_KeyID as the warehouse,
        ' plus vp_VendNo.
        If Not ValidationUtilities.f_IsStringEmpty(vp_FilterKey) Then
            vp_SubTitle = "WH = " + vp_KeyID + "  VendNo = " + vp_VendNo
            p1.Add(New Microsoft.Reporting.WinForms.ReportParameter("SubTitle", vp_SubTitle))
        End If
        Me.ReportViewer1.LocalReport.SetParameters(p1)
        Me.ReportViewer1.LocalReport.DisplayName = vp_MainTitle

    End Sub

    'Table load thread

    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Starts the background load of apMaster. For the initial value, the flag string becomes
    ''' "y23456789012TL". Position 1 "y" tells TrdMergeTables to merge apMaster, position 13 is
    ''' kept, and position 14 is "L".
    ''' </summary>
    Private Sub TrdLoadTables()

        Dim t_Step As Short = 2

        m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        p_ProGressBar(True, "Loading Report Data...", t_Step + 3)

        LoadDataThreadRpt1.WhatThread("PrintPayables", "apMaster", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")

        Return

    End Sub

    ''' <summary>
    ''' Holds the loader's result; m_CompleteHandle keeps only the first clone.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
    Private m_DataSetClone4 As DataSet

    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Runs on the UI thread. When position 14 of the flag string is "L", it merges the loaded
    ''' data, passing True when position 13 is "T". Clearing v_cThreadRunning(1) last is what lets
    ''' the next timer tick call CmdReset_SubUpd01, so the merge is finished before the report reads
    ''' the data.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If

        End If

        v_cThreadRunning(1) = False

        Return
    End Sub

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' Runs on the UI thread after a load error. It clears the running flag so the timer stops
    ''' waiting, hides the progress bar, names the failed table and closes the form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbCrLf +
                        "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
        Exit Sub
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Shows the loader's status text on the shared progress bar.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        p_ProGressBar(False, t_Title, 0)

        Return
    End Sub

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' Follows the same closing path as m_ErrorHandle, but with a cancel message.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbCrLf +
                        "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Raised by LoadDataThreadRpt1. It returns at once after queuing m_CompleteHandle, so the data
    ''' is handled only when the UI thread processes that message.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        Debug.Print("Enter LoadDataThreadRpt1_LoadDataSetComplete from : " + LoadDataThreadRpt1.t_ThisForm)

        'Notice the use of BeginInvoke. BeginInvoke takes a 
        'delegate that points at a method you want to run, and a list of parameters,
        'and schedules it to run on the thread that created the control using a Windows message.
        Debug.Print("      Invoke m_CompleteHandle from LoadDataThreadRpt1_LoadDataSetComplete...")

        BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)

        Debug.Print("      Leaving LoadDataThreadRpt1_LoadDataSetComplete.")

        Return

    End Sub

    'error handling delegate

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Debug.Print("Enter LoadDataThreadRpt1_LoadDataSetError from : " + LoadDataThreadRpt1.t_ThisForm)

        'Notice the use of BeginInvoke. BeginInvoke takes a 
        'delegate that points at a method you want to run, and a list of parameters,
        'and schedules it to run on the thread that created the control using a Windows message.
        BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)

        Debug.Print("      Leaving LoadDataThreadRpt1_LoadDataSetError.")

        Return

    End Sub


    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Debug.Print("Enter LoadDataThreadRpt1_UpdProgressBar...")
        Debug.Print("      Invoke m_ProgressBarHandle from LoadDataThreadRpt1_UpdProgressBar...")

        'Notice the use of BeginInvoke. BeginInvoke takes a 
        'delegate that points at a method you want to run, and a list of parameters,
        'and schedules it to run on the thread that created the control using a Windows message.
        BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)

        Debug.Print("Leaving LoadDataThreadRpt1_UpdProgressBar.")

        Return

    End Sub

    'Cancel Option

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Debug.Print("Enter LoadDataThreadRpt1_LoadDataSetCancel from : " + LoadDataThreadRpt1.t_ThisForm)

        Debug.Print("      Invoke m_CancelHandle from LoadDataThreadRpt1_LoadDataSetCancel...")

        'Notice the use of BeginInvoke. BeginInvoke takes a 
        'delegate that points at a method you want to run, and a list of parameters,
        'and schedules it to run on the thread that created the control using a Windows message.
        BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))

        Debug.Print("      Leaving LoadDataThreadRpt1_LoadDataSetCancel.")

        Return

    End Sub

    ''' <summary>
    ''' Merges the loaded apMaster rows into GeneralDataSet.apMaster, which ApMasterBindingSource
    ''' and the report's GeneralDataSet_apMaster source read. The clone's table is emptied after
    ''' merging.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Report Data Load...", 0)


        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.GeneralDataSet.apMaster.Merge(m_DataSetClone1.Tables("apMaster"))
            m_DataSetClone1.Tables("apMaster").Clear()

        End If

        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
        Return

    End Sub

End Class
