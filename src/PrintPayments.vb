Imports Microsoft.Reporting.WinForms
Imports CustomReports
Imports System.Threading
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Strings
Imports Microsoft.VisualBasic.FileIO.FileSystem

''' <summary>
''' Report form driven in a fixed order: ReceiveVars stores the criteria, the Load handler starts a
''' background load on LoadDataThreadRpt1 and a one-second poll timer, worker events come back to
''' the UI thread through BeginInvoke, the completion handler merges the loaded rows into
''' OrdersDataSet and clears the shared running flag, and the next timer tick picks the report
''' layout, sets its parameters and refreshes the viewer.
''' </summary>
Public Class PrintPayments

    ''' <summary>
    ''' These signatures mirror the LoadDataThreadRpt1 events so each event can be queued onto the
    ''' UI thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    Private vp_OrderNo As String = ""
    ''' <summary>
    ''' The warehouse code is the first three characters of v_CompNo, so "ABCDE" gives "ABC".
    ''' LoadReport must find a Warehouse row with this c_sysid or the report is skipped.
    ''' </summary>
    Private vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Private vp_MainCompName As String = ""
    Private vp_MainWarehouse As String = ""

    Private vp_Style As String = "Style I"
    ''' <summary>
    ''' LoadReport sets this when there is nothing to show, and CmdReset_SubUpd01 then closes the
    ''' form instead of displaying the report.
    ''' </summary>
    Private vp_SkipLoad As Boolean = False
    Private vp_MainTitle As String = "Title"
    Private vp_SubTitle As String = "SubTitle"

    Private vp_SortKey As String = ""
    ''' <summary>
    ''' This is read by position: character 1 set to "Y" titles the report with the date range, and
    ''' character 2 set to "Y" selects payment distributions. So "YN" gives a dated plain payment
    ''' ledger.
    ''' </summary>
    Private vp_FilterKey As String = ""
    Private vp_BatchCode As String = ""
    Private vp_FromDate As Date = Date.Now
    Private vp_ToDate As Date = Date.Now
    Private vp_PaymentType As String = ""

    Private vp_ReportType As String = ""
    Private vp_CustNo As String = ""
    Private vp_KeyID As String = ""

    Private vp_IsPayDistribution As Boolean = False
    Private vp_SentItemKeyID As String = ""
    Private vp_AuxReportType As String = "X"
    Private OrdersDataSetClone As DataSet
    Private vp_Waitcnt As Short = 0

    Private vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' This selects the step the timer tick runs once the worker has finished; only "1", the report
    ''' build, exists.
    ''' </summary>
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False

    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
    Private m_DataSetClone4 As DataSet
    ''' <summary>
    ''' This is a fourteen-character flag string read by position. Character 1 "y" means the payment
    ''' table is merged, character 13 "T" makes the merge a first run, and character 14 "L" makes
    ''' m_CompleteHandle merge at all.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' This must run before the form loads, because the Load handler reads these fields. Each value
    ''' is also passed to slots 10 to 18 of p_PassValuesC, and slot 20 is set to "2".
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSortKey As String, ByRef cFilterKey As String, _
                           ByRef cBatchCode As String, ByRef cFromDate As Date, ByRef cToDate As Date, _
                           ByRef cCustNo As String, ByRef cKeyID As String, ByRef cPaymentType As String)

        vp_ReportType = cReportType
        vp_SortKey = cSortKey
        vp_FilterKey = cFilterKey
        vp_BatchCode = cBatchCode
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_CustNo = cCustNo
        vp_KeyID = cKeyID
        vp_PaymentType = cPaymentType

        p_PassValuesC(10, vp_ReportType)
        p_PassValuesC(11, vp_SortKey)
        p_PassValuesC(12, vp_FilterKey)
        p_PassValuesC(13, vp_BatchCode)
        p_PassValuesC(14, vp_FromDate)
        p_PassValuesC(15, vp_ToDate)
        p_PassValuesC(16, vp_CustNo)
        p_PassValuesC(17, vp_KeyID)
        p_PassValuesC(18, vp_PaymentType)
        p_PassValuesC(20, "2")

    End Sub

    Private Sub PrintOrders_Load(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                  Handles MyBase.Load

        m_PrtVersion.Text = "Default - v1.1"

        ' Report types other than "A" and "S" leave the header at its designer text.
        Select Case vp_ReportType

            Case "A"
                PrintHeader.Text = "Payment(s) Ledger"

            Case "S"
                PrintHeader.Text = "Open Credit(s) Ledger"

        End Select

        ' Only the payments ledger can switch to the distribution layout; for "S" the second
        ' filter character is ignored.
        If vp_ReportType = "A" Then

            If Mid(vp_FilterKey, 2, 1) = "Y" Then  'Pay/Dist
                vp_IsPayDistribution = True
            End If

        End If

        ' Slot 1 of the shared running flag is already set, so the form closes without starting
        ' its own worker or timer.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            GoTo Exit_Trap
        End If

        ' The flag string is reset to its initial pattern so that TrdLoadTables carries the "T" in
        ' position 13 into the new string.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

        ' The timer ticks every 1000 ms. The tick handler waits for the worker and gives up after
        ' 7200 ticks.
        Timer1.Interval = 1000
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

Exit_Trap:

    End Sub

    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        C_cashidTextBox.Visible = False
    End Sub

    ''' <summary>
    ''' This polls the shared running flag. The report is built only on the first tick after the
    ''' worker's completion, error or cancel handler has cleared the flag.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles Timer1.Tick

        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            GoTo Exit_Trap
        End If

        vp_TimerCounter = vp_TimerCounter + 1

        If v_cThreadRunning(1) Then
            ' At one tick per second, 7200 ticks is two hours of waiting before the form gives up.
            If vp_TimerCounter > 7200 Then
                Timer1.Enabled = False
                v_Msg = String.Concat("TimeOut - ", v_ThreadRunMessage)
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
                GoTo Exit_Trap
            End If
        Else
            Select Case vp_TimerCall
                Case "1" : CmdReset_SubUpd01()
            End Select
        End If

Exit_Trap:

    End Sub

    Private Sub CmdReset_SubUpd01()

        ' The timer is stopped first so that a further tick cannot start a second build while this
        ' one runs.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        LoadReport()

        v_WorkProGressBar.Hide()

        ' LoadReport has already put the reason in v_Msg. The message box is shown only when slot
        ' 20 holds "1", the value LoadReport writes for no data or a missing warehouse.
        If vp_SkipLoad Then
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                p_GetOkOnly()
            End If
            Me.Close()
            Exit Sub
        End If

        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' This chooses the embedded report layout and its parameters from the stored criteria and from
    ''' the rows merged into the bound tables. Any failed check sets vp_SkipLoad and jumps to
    ''' Exit_Trap without touching the viewer.
    ''' </summary>
    Private Sub LoadReport()

        ' Slot 19 supplies the default value for the OrderNum parameter; a date range overrides it
        ' below.
        vp_OrderNo = f_ReturnValuesC(19, 1)
        vp_MainTitle = PrintHeader.Text

        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        Dim XvSkip As String = f_ReturnValuesC(20, 1)
        ' Slot 20 carries a status. ReceiveVars writes "2", and this method writes "0" to go on or
        ' "1" on failure. A "1" or "2" found here skips the build.
        If f_IsThisCharPresent("12", XvSkip) Then
            vp_SkipLoad = True
            GoTo Exit_Trap
        Else
            p_PassValuesC(20, "0")
        End If

        ' vRecordFound is inverted here: it starts True and becomes False when rows exist, so True
        ' means nothing was found.
        Dim vRecordFound As Boolean = True
        Dim vRecordCnt As Short = 0

        ' Queued or distribution payments are merged into TempPayment and all others into Payment,
        ' so the count must come from the matching binding source.
        If vp_KeyID = "TMP" Or vp_IsPayDistribution Then
            vRecordCnt = TempPaymentBindingSource.Count
        Else
            vRecordCnt = PaymentBindingSource.Count
        End If

        p_ProGressBar(False, String.Concat("Finalizing Report for display... Record Cnt: ", vRecordCnt.ToString("N0")), 0)

        If vRecordCnt > 0 Then vRecordFound = False
        If vRecordFound Then

            v_Msg = "(A) No Payments found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            GoTo Exit_Trap

        End If

        ' The loop below still checks c_sysid. It takes the company name from c_addr1 and the
        ' warehouse name from c_selname of the first matching row.
        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)

        vRecordFound = True
        With SystemDataSet.Warehouse
            For Each xRow As DataRow In .Rows
                If xRow("c_sysid") = vp_Warehouse Then
                    vRecordFound = False
                    vp_MainCompName = Trim(xRow("c_addr1"))
                    vp_MainWarehouse = Trim(xRow("c_selname"))
                    Exit For
                End If
            Next
        End With

        If vRecordFound Then

            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")

            GoTo Exit_Trap

        End If

        ' f_ReturnStrDate leaves its result in v_StrToDayDate, so each date is copied out before
        ' the next call overwrites it.
        If Mid(vp_FilterKey, 1, 1) = "Y" Then

            Call f_ReturnStrDate(False, vp_FromDate)
            Dim vFromDate As String = v_StrToDayDate

            Call f_ReturnStrDate(False, vp_ToDate)
            Dim vToDate As String = v_StrToDayDate

            vp_OrderNo = vFromDate & " To " & vToDate
        End If

        ' Type "A" with distribution uses ArPayDistQue for the queue (KeyID "TMP") and ArPayDist
        ' otherwise. Type "A" without distribution uses ArPayment, and type "S" uses ArPayCredit.
        Select Case vp_ReportType

            Case "A"

                If Mid(vp_FilterKey, 2, 1) = "Y" Then

                    If vp_KeyID = "TMP" Then
                        vp_MainTitle = PrintHeader.Text & " (Queue)"
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArPayDistQue.rdlc"
                    Else
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArPayDist.rdlc"
                    End If

                Else
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArPayment.rdlc"
                End If

            Case "S"

                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArPayCredit.rdlc"

        End Select

        Dim params = New List(Of ReportParameter)
        If f_IsThisCharPresent("AS", vp_ReportType) Then

            params.Add(New ReportParameter("OrderNum", vp_OrderNo))
            params.Add(New ReportParameter("MainCompName", vp_MainCompName))
            params.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
            params.Add(New ReportParameter("MainTitle", vp_MainTitle))

            ' SubTitle is added only when a filter key exists.
            If Not f_IsStringEmpty(vp_FilterKey) Then
                vp_SubTitle = "WH = " & vp_KeyID & "  Batch = " & vp_BatchCode & "  CustNo = " & vp_CustNo
                params.Add(New ReportParameter("SubTitle", vp_SubTitle))
            End If

        End If

        ' If the type is neither "A" nor "S", the list is empty and no parameters are set.
        Me.ReportViewer1.LocalReport.SetParameters(params)
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle

Exit_Trap:

    End Sub

    ''' <summary>
    ''' This picks the worker request from the key ID and the filter. Distribution loads ask for
    ''' Payment and Distribution, while plain ledgers ask for Payment only. With KeyID "TMP", a
    ''' worker starts only for a type "A" distribution report.
    ''' </summary>
    Private Sub TrdLoadTables()

        Dim XvCtrTable As Short = 3

        If vp_KeyID = "TMP" Then

            If Mid(vp_FilterKey, 2, 1) = "Y" And vp_ReportType = "A" Then
                ' Starting from the initial "123456789012TL", this gives "yy3456789012TL": the T
                ' in position 13 is kept and L is put last.
                m_DataTablesUpd = "yy3456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
                ' XvCtrTable plus 4 passes 7 here; the Payment-only load passes 3 plus 3, which is
                ' 6.
                p_ProGressBar(True, "Loading Report Data...", XvCtrTable + 4)
                LoadDataThreadRpt1.WhatThread("PrintPaymentsQue", "Payment", "Distribution", "na", _
                                               "na", "na", "na", "na", "na", "na", _
                                               "na", "na", "Load")
            End If

        Else

            If Mid(vp_FilterKey, 2, 1) = "Y" And vp_ReportType = "A" Then
                m_DataTablesUpd = "yy3456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
                p_ProGressBar(True, "Loading Report Data...", XvCtrTable + 4)
                LoadDataThreadRpt1.WhatThread("PrintPayments", "Payment", "Distribution", "na", _
                                               "na", "na", "na", "na", "na", "na", _
                                               "na", "na", "Load")

            Else
                m_DataTablesUpd = "y23456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
                p_ProGressBar(True, "Loading Report Data...", XvCtrTable + 3)
                LoadDataThreadRpt1.WhatThread("PrintPayments", "Payment", "na", "na", _
                                               "na", "na", "na", "na", "na", "na", _
                                               "na", "na", "Load")
            End If

        End If

    End Sub

    ''' <summary>
    ''' This runs on the UI thread and keeps only the first clone. The merge must finish before the
    ''' running flag is cleared, because the timer builds the report as soon as it sees the flag
    ''' off.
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

    End Sub

    ''' <summary>
    ''' The shared flag is cleared so that a later opening of this form is not refused by the check
    ''' in PrintOrders_Load. The failing table name is then shown before the form closes.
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

    Private Sub m_CancelHandle()

        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    ''' <summary>
    ''' This is raised by the worker. BeginInvoke queues the handler onto the UI thread, so the
    ''' merge into the bound DataSet and the flag change happen there.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, _
                                                       ByRef t_CloneName2 As System.Data.DataSet, _
                                                       ByRef t_CloneName3 As System.Data.DataSet, _
                                                       ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete

        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)

    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)

    End Sub

    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)

    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel

        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))

    End Sub

    ''' <summary>
    ''' This copies the worker's rows into the bound table and then clears the clone table, so the
    ''' same rows cannot be merged twice.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Report Data Load...", 0)

        ' Every load that TrdLoadTables starts puts "y" in position 1, so the payment table is
        ' merged on all of those paths.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then

            If vp_KeyID = "TMP" Or vp_IsPayDistribution Then
                ' TempPayment and Payment feed the OrdersDataSet_TempPayment and
                ' OrdersDataSet_Payment report data sources that are bound in the designer.
                OrdersDataSet.TempPayment.Merge(m_DataSetClone1.Tables("TempPayment"))
                m_DataSetClone1.Tables("TempPayment").Clear()
            Else
                OrdersDataSet.Payment.Merge(m_DataSetClone1.Tables("Payment"))
                m_DataSetClone1.Tables("Payment").Clear()
            End If

        End If

        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub

End Class
