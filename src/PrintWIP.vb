Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Shows a work-in-progress route manifest or load sheet in a Report Viewer. ReceiveVars stores the
''' caller's report type, sort and filter keys and date range. The Load handler sets the heading,
''' asks LoadDataThreadRpt1 to fill the Details table in the background, and starts Timer1 to poll
''' the shared v_cThreadRunning(1) flag. The thread's events are marshalled onto the UI thread: the
''' completion handler merges the loaded Details rows and clears that flag, while the error and
''' cancel handlers close the form. Once the flag is clear, the next tick chooses the report file,
''' looks up the warehouse, sets the report parameters and refreshes the viewer.
''' </summary>
Public Class PrintWIP
    Inherits System.Windows.Forms.Form

    ' Passed Variable Values
    Private vp_OrderNo As String = ""
    ''' <summary>
    ''' Takes the first three characters of v_CompNo, which LoadReport uses as the sysid for the
    ''' warehouse lookup.
    ''' </summary>
    Private vp_Warehouse As String = Mid$(v_CompNo, 1, 3)
    Private vp_MainCompName As String = ""
    Private vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Set by LoadReport when there is nothing to show or the warehouse is missing;
    ''' CmdReset_SubUpd01 then closes the form.
    ''' </summary>
    Private vp_SkipLoad As Boolean = False
    ''' <summary>
    ''' Defaults apply only until LoadReport runs. SubTitle stays "SubTitle" for sort keys other
    ''' than Route and ShipVia.
    ''' </summary>
    Private vp_MainTitle As String = "Title"
    Private vp_SubTitle As String = "SubTitle"

    Private vp_SortKey As String = ""
    Private vp_FilterKey As String = ""
    Private vp_TypeOrder As String = ""
    Private vp_FromDate As Date = Date.Now
    Private vp_ToDate As Date = Date.Now
    Private vp_ReportType As String = ""
    Private vp_RouteChk As String = ""
    Private vp_KeyID As String = ""
    Private vp_SentItemKeyID As String = ""
    ''' <summary>
    ''' Stays "X" unless LoadReport maps report type C to P, in which case it becomes "C" so
    ''' LoadMaster can still tell the two apart.
    ''' </summary>
    Private vp_AuxReportType As String = "X"

    Private OrdersDataSetClone As DataSet
    Private vp_Waitcnt As Int16 = 0
    ' Timer On/Off Variables
    Private vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Selects the work a timer tick does once the background load is finished; "1" is the only
    ''' value handled.
    ''' </summary>
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False

    ''' <summary>
    ''' Copies the caller's arguments into the form fields and also stores them in shared slots 10
    ''' to 18 through p_PassValuesC. Slot 20 is read into vp_SentItemKeyID before it is overwritten
    ''' with "2", so those two steps must stay in this order.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSortKey As String, ByRef cFilterKey As String, ByRef cTypeOrder As String, ByRef cFromDate As Date, ByRef cToDate As Date, ByRef cRouteChk As String, ByRef cKeyID As String)

        vp_ReportType = cReportType
        vp_SortKey = cSortKey
        vp_FilterKey = cFilterKey
        vp_TypeOrder = cTypeOrder
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_RouteChk = cRouteChk
        vp_KeyID = cKeyID

        vp_SentItemKeyID = Trim$(f_ReturnValuesC(20, 1))
        p_PassValuesC(10, vp_ReportType)
        p_PassValuesC(11, vp_SortKey)
        p_PassValuesC(12, vp_FilterKey)
        p_PassValuesC(13, vp_TypeOrder)
        p_PassValuesC(14, vp_FromDate)
        p_PassValuesC(15, vp_ToDate)
        p_PassValuesC(16, vp_RouteChk)
        p_PassValuesC(17, vp_KeyID)
        p_PassValuesC(18, vp_SentItemKeyID)
        p_PassValuesC(20, "2")

    End Sub

    ''' <summary>
    ''' Runs before any data exists. It sets the heading, refuses to start while another background
    ''' load holds v_cThreadRunning(1), and starts the load and the polling timer.
    ''' </summary>
    Private Sub PrintOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        m_PrtVersion.Text = "Default - v1.0"
        Dim cWorkRptType As String = vp_ReportType

        Select Case cWorkRptType
            Case "R" : PrintHeader.Text = "Route Manifest"
            Case "P" : PrintHeader.Text = "Pull Load Sheet"
            Case "F" : PrintHeader.Text = "ShipTo Load Sheet"
            Case "S" : PrintHeader.Text = "ShipTo Manifest"
            Case "I" : PrintHeader.Text = "Inquiry Load Sheet"
            Case "C" : PrintHeader.Text = "Inquiry Load Sheet"
        End Select

        ' When the flag is already set, another load owns it, so the form shows v_ThreadRunMessage
        ' and closes without starting its own load.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        ' Resets the flag string before TrdLoadTables builds on it. TrdLoadTables keeps position
        ' 13 and m_CompleteHandle reads positions 13 and 14.
        m_DataTablesUpd = "123456789012TL"

        Call TrdLoadTables()

        ' Each tick is 500 ms, so the 7200-tick limit in the Tick handler equals 3600 seconds, or
        ' one hour.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Hides the bound text boxes, which stay bound. LoadMaster still reads the current Master row
    ''' through them.
    ''' </summary>
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        C_keyidTextBox.Visible = False
        C_companyTextBox.Visible = False
        C_invnoTextBox.Visible = False
        C_routeTextBox.Visible = False
        C_shipviaTextBox.Visible = False
        C_addressTextBox.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the Details filter. Quotes in the filter key are doubled and "%" is appended, so
    ''' "O'Neil" becomes a LIKE prefix match on "O''Neil%". Rows with c_statcode exactly X are
    ''' excluded, and c_dteship must fall between the two bounds.
    ''' </summary>
    Private Sub SetFilter()
        Dim cFromDate As DateTime
        Dim cToDate As DateTime
        Dim cOrderStatus As String
        Dim cFilterByValue As String
        Dim cDateFilter As String
        Dim cFilterItOn As String

        Dim v_R_Dim As Boolean = True
        ' The first argument is True for the start bound and False for the end bound.
        cFromDate = f_ReturnFilterDateTimes(v_R_Dim, vp_FromDate)
        v_R_Dim = False
        cToDate = f_ReturnFilterDateTimes(v_R_Dim, vp_ToDate)
        cOrderStatus = "X"
        cFilterByValue = Replace(Trim$(vp_FilterKey), "'", "''") & "%"
        cDateFilter = "(c_statcode NOT LIKE '" & cOrderStatus & "' AND c_dteship >= '" & cFromDate & "' AND c_dteship <= '" & cToDate & "')"
        cFilterItOn = ""
        If vp_SortKey = "Route" Then
            cFilterItOn = "(c_statcode NOT LIKE '" & cOrderStatus & "' AND c_discdep LIKE '" & cFilterByValue & "' AND c_dteship >= '" & cFromDate & "' AND c_dteship <= '" & cToDate & "')"
        End If
        If vp_SortKey = "ItemNo" Then
            cFilterItOn = "(c_statcode NOT LIKE '" & cOrderStatus & "' AND c_itemno LIKE '" & cFilterByValue & "' AND c_dteship >= '" & cFromDate & "' AND c_dteship <= '" & cToDate & "')"
        End If
        If vp_SortKey = "ShipVia" Then
            cFilterItOn = "(c_statcode NOT LIKE '" & cOrderStatus & "' AND c_class LIKE '" & cFilterByValue & "' AND c_dteship >= '" & cFromDate & "' AND c_dteship <= '" & cToDate & "')"
        End If
        If vp_SortKey = "CustNo" Then
            cFilterItOn = "(c_statcode NOT LIKE '" & cOrderStatus & "' AND c_custno LIKE '" & cFilterByValue & "' AND c_dteship >= '" & cFromDate & "' AND c_dteship <= '" & cToDate & "')"
        End If
        If vp_SortKey = "Descrip" Then
            cFilterItOn = "(c_statcode NOT LIKE '" & cOrderStatus & "' AND c_descrip LIKE '" & cFilterByValue & "' AND c_dteship >= '" & cFromDate & "' AND c_dteship <= '" & cToDate & "')"
        End If
        If vp_SortKey = "OrderNo" Then
            cFilterItOn = "(c_statcode NOT LIKE '" & cOrderStatus & "' AND c_invno LIKE '" & cFilterByValue & "' AND c_dteship >= '" & cFromDate & "' AND c_dteship <= '" & cToDate & "')"
        End If

        ' A blank filter key uses only the date filter. A non-blank key with a sort key outside
        ' the six handled leaves cFilterItOn empty, so the Details rows are not filtered.
        If Trim$(vp_FilterKey) = "" Then
            DetailsBindingSource.Filter = cDateFilter
        Else
            DetailsBindingSource.Filter = cFilterItOn
        End If

    End Sub

    ''' <summary>
    ''' Collects each distinct c_invno from Details, up to 500 slots; numbers beyond that get no
    ''' slot. For each number it loads the Master row and rewrites that invoice's detail rows from
    ''' the Master fields shown in the hidden text boxes.
    ''' </summary>
    Private Sub LoadMaster()

        Dim this_DetailsTable As DataTable = Me.OrdersDataSet.Details

        Dim v_ftableArray(500) As Object

        ' Load Array of Invoice Numbers
        Dim v_Boolean As Boolean = True
        For Each this_DetailsTableRow In this_DetailsTable.Rows
            v_Boolean = True
            For i = 0 To 499
                If f_IsStringEmpty(v_ftableArray(i)) = False Then
                    ' Compares against the trimmed slot value, so an invoice number already stored
                    ' is skipped and each one is loaded from Master once.
                    If Trim$(v_ftableArray(i)) = this_DetailsTableRow.c_invno Then
                        v_Boolean = False
                        Exit For
                    End If
                End If
            Next
            If v_Boolean = True Then
                For j = 0 To 499
                    If f_IsStringEmpty(v_ftableArray(j)) Then
                        v_ftableArray(j) = this_DetailsTableRow.c_invno
                        Exit For
                    End If
                Next
            End If
        Next

        ' Update Master with all info for display
        Dim vr_CurrentInvNo As String = ""
        For i = 0 To 499
            If f_IsStringEmpty(v_ftableArray(i)) = False Then
                vr_CurrentInvNo = Trim$(v_ftableArray(i))
                Me.MasterTableAdapter.FillByInvNo(Me.OrdersDataSet.Master, vr_CurrentInvNo)
                Me.MasterBindingSource.MoveFirst()
                ' Rows are rewritten only when the first Master row after FillByInvNo carries this
                ' invoice number; otherwise its detail rows keep their loaded values.
                If C_invnoTextBox.Text = vr_CurrentInvNo Then
                    For Each OrderRow As DataRow In this_DetailsTable.Rows
                        If OrderRow("c_invno") = vr_CurrentInvNo Then
                            OrderRow("c_discdep") = C_routeTextBox.Text
                            If f_IsStringEmpty(C_routeTextBox.Text) Then OrderRow("c_discdep") = "NONE"

                            OrderRow("c_class") = C_shipviaTextBox.Text
                            ' Keeps the original three comments before c_comt1 and c_comt2 are
                            ' overwritten below, so the "Window" check at the end still sees them.
                            Dim wk_comt1 As String = ""
                            Dim wk_comt2 As String = ""
                            Dim wk_comt3 As String = ""
                            If IsDBNull(OrderRow("c_comt1")) = False Then wk_comt1 = Trim$(OrderRow("c_comt1"))
                            If IsDBNull(OrderRow("c_comt2")) = False Then wk_comt2 = Trim$(OrderRow("c_comt2"))
                            If IsDBNull(OrderRow("c_comt3")) = False Then wk_comt3 = Trim$(OrderRow("c_comt3"))
                            OrderRow("c_dteship") = OrderRow("c_dterequire")
                            ' PC 1 (2.0.1.0)
                            If vp_ReportType = "R" Or vp_ReportType = "S" Then
                                If vp_SortKey = "Route" Then OrderRow("c_comt2") = Trim$(OrderRow("c_discdep"))
                                If vp_SortKey = "ShipVia" Then OrderRow("c_comt2") = Trim$(C_shipviaTextBox.Text)
                                ' For order types W or B, the shipped quantity is the ordered
                                ' quantity. It becomes c_spare3 when the first three characters of
                                ' c_shipfrom differ from the company prefix and c_done2 is set.
                                If f_IsThisCharPresent("WB", OrderRow("c_typeorder")) = True Then
                                    OrderRow("c_qtyship") = OrderRow("c_qtyord")
                                    If Mid$(OrderRow("c_shipfrom"), 1, 3) <> Mid$(v_CompNo, 1, 3) And OrderRow("c_done2") = True Then
                                        OrderRow("c_qtyship") = OrderRow("c_spare3")
                                    End If
                                End If
                            End If
                            If vp_ReportType = "F" Or vp_ReportType = "S" Then
                                ' Scans the 50 entries of v_cWarehouseCodes for one whose first
                                ' three characters equal c_warehouse, and stops at the first
                                ' match.
                                For k As Int16 = 0 To 49
                                    If Mid$(v_cWarehouseCodes(k), 1, 3) = OrderRow("c_warehouse") Then
                                        OrderRow("c_comt2") = Trim$((v_cWarehouseCodes(k)))
                                        If vp_ReportType = "S" Then
                                            OrderRow("c_comt1") = ""
                                        Else
                                            OrderRow("c_comt1") = OrderRow("c_comt2")
                                        End If
                                        Exit For
                                    End If
                                Next
                            End If
                            ' Reads c_shipfrom before the next step overwrites it, so this must
                            ' stay above that step.
                            If vp_AuxReportType = "C" Then
                                OrderRow("c_comt1") = Trim$(OrderRow("c_shipfrom")) & ", " & OrderRow("c_warehouse")
                            End If
                            If f_IsThisCharPresent("FP", vp_ReportType) Then
                                OrderRow("c_shipfrom") = ""
                            Else
                                ' Joins the Master company and address, for example "Acme" and "12
                                ' Main St" into "Acme, 12 Main St", and keeps at most 65
                                ' characters.
                                Dim wr_store As String = Trim$(C_companyTextBox.Text) & ", " & C_addressTextBox.Text
                                OrderRow("c_shipfrom") = Mid$(wr_store, 1, 65)
                            End If
                            ' c_comt3 gets whichever original comment starts with "Window". Later
                            ' checks win, so comment 3 beats comment 2, which beats comment 1.
                            OrderRow("c_comt3") = ""
                            If Mid$(wk_comt1, 1, 6) = "Window" Then OrderRow("c_comt3") = wk_comt1
                            If Mid$(wk_comt2, 1, 6) = "Window" Then OrderRow("c_comt3") = wk_comt2
                            If Mid$(wk_comt3, 1, 6) = "Window" Then OrderRow("c_comt3") = wk_comt3

                        End If
                    Next
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Polls every 500 ms. While the background flag is set it only counts ticks toward the
    ''' one-hour timeout; once the flag clears it runs the step chosen by vp_TimerCall.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Stops the timer when a tick arrives after CmdReset_SubUpd01 has switched it off.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1
        If v_cThreadRunning(1) Then ' Threaded proces Running
            If vp_TimerCounter > 7200 Then ' timeout = 1 hr
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
                Exit Sub
            End If
        Else
            Select Case vp_TimerCall
                Case "1" : CmdReset_SubUpd01()
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Switches the timer off first so the report is built only once, then builds the report and
    ''' hides the progress bar. When LoadReport set vp_SkipLoad, it shows v_Msg only if slot 20 is
    ''' "1" and then closes the form.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()

        vp_TimerOnOff = False
        Timer1.Enabled = False

        Call LoadReport()

        v_WorkProGressBar.Hide()

        If vp_SkipLoad = True Then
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
    ''' Prepares the viewer: chooses the report file, fills the warehouse name and sets the report
    ''' parameters. It exits early with vp_SkipLoad set when slot 20 holds 1 or 2, when no Details
    ''' rows pass the binding source, or when no warehouse row matches.
    ''' </summary>
    Private Sub LoadReport()

        If f_IsThisCharPresent("IC", vp_ReportType) Then
            If vp_ReportType = "C" Then vp_AuxReportType = "C"
            vp_ReportType = "P"
        End If

        vp_MainTitle = PrintHeader.Text

        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)
        Dim vx_Boolean As Boolean
        If f_IsThisCharPresent("12", f_ReturnValuesC(20, 1)) Then
            vp_SkipLoad = True
            Exit Sub
        End If

        ' Resets slot 20 to "0", so the no-data and warehouse checks below can raise it to "1" for
        ' CmdReset_SubUpd01.
        p_PassValuesC(20, "0")

        ' ---------------------- Detail Records ------------------------
        vx_Boolean = True
        Dim cRecCount As Integer
        ' Counts through DetailsBindingSource, so any filter set on it applies; a count of 0 ends
        ' the report with a message.
        cRecCount = Me.DetailsBindingSource.Count()
        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & cRecCount.ToString("N0"), 0)

        If cRecCount > 0 Then vx_Boolean = False

        If vx_Boolean Then
            v_Msg = "(A) No Transfer Items found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        ' -------------------- Get Warehouse Info
        Call Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)

        vx_Boolean = True

        Dim cWarehouseTable As DataTable = Me.SystemDataSet.Warehouse
        ' Only the row whose c_sysid equals the three-character prefix is used, and the first
        ' match wins.
        For Each WarehouseRow In cWarehouseTable.Rows
            If WarehouseRow.c_sysid = vp_Warehouse Then
                vx_Boolean = False
                vp_MainCompName = Trim$(WarehouseRow.c_addr1)
                vp_MainWarehouse = Trim$(WarehouseRow.c_selname)
                Exit For
            End If
        Next
        If vx_Boolean Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If

        '----------------- Set Report Title
        vx_Boolean = True
        Dim cWorkRptType As String = vp_SortKey
        Select Case cWorkRptType
            Case "Route"
                If vp_ReportType = "R" Then
                    vp_SubTitle = "Route"
                Else
                    vp_SubTitle = "ShipTo"
                End If
            Case "ShipVia" : vp_SubTitle = "ShipVIA"
        End Select

        ' The date text is read from v_StrToDayDate right after each call, so each read must
        ' follow its own call. Dates of 1 May and 3 May give "start To end" for the OrderNum
        ' parameter.
        f_ReturnStrDate(False, vp_FromDate)
        Dim strStartDate As String = v_StrToDayDate
        f_ReturnStrDate(False, vp_ToDate)
        Dim strEndDate As String = v_StrToDayDate

        vp_OrderNo = strStartDate & " To " & strEndDate

        cWorkRptType = vp_ReportType
        Select Case cWorkRptType
            Case "R" : ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.WipRoute.rdlc"
            Case "P" : ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.WipPull.rdlc"
            Case "F" : ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.WipPull.rdlc"
            Case "S" : ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.WipRoute.rdlc"
        End Select

        ' Replaces the warehouse address read above. It stays empty without a filter key; sort key
        ' Route with filter 12 gives "Route - 12".
        vp_MainCompName = ""
        If f_IsStringEmpty(vp_FilterKey) = False Then vp_MainCompName = vp_SortKey & " - " & vp_FilterKey

        Dim ReportViewerParameters As New List(Of ReportParameter)()

        ReportViewerParameters.Add(New ReportParameter("OrderNum", vp_OrderNo))
        ReportViewerParameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
        ReportViewerParameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
        ReportViewerParameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
        ' SubTitle is passed only to the route layout used by R and S.
        If vp_ReportType = "R" Or vp_ReportType = "S" Then ReportViewerParameters.Add(New ReportParameter("SubTitle", vp_SubTitle))

        ReportViewer1.LocalReport.SetParameters(ReportViewerParameters)
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle

    End Sub

    ''' <summary>
    ''' Sets position 1 of the flag string to "y", so TrdMergeTables merges Details, and keeps
    ''' position 13 and the trailing "L". It then passes 7 to the progress bar and asks the
    ''' background loader for the Details table.
    ''' </summary>
    Private Sub TrdLoadTables()

        ' ------------------ Set Tables to be Loaded --------------------
        Dim vx_NumOfTables As Int16 = 4
        m_DataTablesUpd = "y23456789012" & Mid$(m_DataTablesUpd, 13, 1) & "L"

        p_ProGressBar(True, "Loading Report Data...", vx_NumOfTables + 3)

        LoadDataThreadRpt1.WhatThread("PrintWIP", "Details", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    Dim m_DataSetClone3 As DataSet
    Dim m_DataSetClone4 As DataSet
    Private m_DataTablesUpd As String = "123456789012TL"

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        m_DataSetClone1 = t_CloneName1

        ' Merging happens only when position 14 is "L"; position 13 being "T" selects the True
        ' argument.
        If Mid$(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid$(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If

        ' Cleared only after the merge, so when the timer sees the flag down, the Details rows are
        ' already in OrdersDataSet.
        v_cThreadRunning(1) = False  ' Tell Bkground Thread Done

    End Sub
    ''' <summary>
    ''' Runs on the UI thread. It releases the background flag so the timer stops waiting, hides the
    ''' progress bar, reports the table name and closes the form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False  ' Tell Bkground Thread Done

        v_WorkProGressBar.Hide()

        v_Msg = "Error trying to load table - " & Trim$(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
    ''' <summary>
    ''' Same shutdown as the error path, with a cancellation message.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False  ' Tell Bkground Thread Done
        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()

        Me.Close()
    End Sub
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' Loader events may arrive off the UI thread. BeginInvoke queues each handler onto the form's
    ''' thread, where the bound DataSet and controls can be touched.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete

        Me.BeginInvoke(New m_CompleteHandler(AddressOf Me.m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)

    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf Me.m_ErrorHandle), t_TableName)

    End Sub

    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf Me.m_ProgressBarHandle), t_Title)

    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel

        Me.BeginInvoke(New m_CancelHandler(AddressOf Me.m_CancelHandle))

    End Sub

    ''' <summary>
    ''' Copies the loaded Details rows into the form's OrdersDataSet, which feeds
    ''' DetailsBindingSource and the report, then empties the loader's copy.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Report Data Load...", 0)

        '------------------------- Details Table ----------------------------

        If Mid$(m_DataTablesUpd, 1, 1) = "y" Then
            Me.OrdersDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If

        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub


End Class
