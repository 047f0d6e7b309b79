Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Public Class PrintTransFer
    Dim vp_OrderNo As String = ""
    ''' <summary>
    ''' Set once when the form is created, from the first three characters of v_CompNo; LoadReport
    ''' uses it to fetch and check the Warehouse row that heads the report.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Set by LoadReport when the report must not be shown: slot 20 is already flagged, there are
    ''' no Details rows, or no warehouse matches. CmdReset_SubUpd01 then closes the form.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False

    '* Variables used in Report
    Dim vp_MainTitle As String = "Title", vp_SubTitle As String = "SubTitle"
    '* For Options Selected for Filtering the Report
    Dim vp_SortKey As String = "", vp_FilterKey As String = ""
    Dim vp_TypeOrder As String = ""
    Dim vp_FromDate As Date = Date.Now, vp_ToDate As Date = Date.Now
    Dim vp_ReportType As String = ""
    Dim vp_RouteChk As String = ""
    Dim vp_KeyID As String = ""
    Dim vp_SentItemKeyID As String = ""

    Dim vp_AuxReportType As String = "X"
    Dim InventoryDataSetClone As DataSet
    Dim vp_Waitcnt As Int16 = 0
    ''' <summary>
    ''' Counts Timer1 ticks while the background load runs; at 500 ms per tick, the limit of 7200
    ''' ticks in the tick handler is one hour.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Selects which step the tick handler runs once loading is done; only "1", which builds the
    ''' report, is handled.
    ''' </summary>
    Dim vp_TimerCall As String = "1"
    ''' <summary>
    ''' Cleared before the report is built, so any tick still queued just disables the timer and
    ''' does nothing.
    ''' </summary>
    Dim vp_TimerOnOff As Boolean = False
    ''' <summary>
    ''' Copies the caller's choices into the form's fields and also hands each one to p_PassValuesC
    ''' under slots 10 to 18. Slot 20 is read into vp_SentItemKeyID before it is overwritten with
    ''' "2", so that order must stay. This must be called before the form loads, because
    ''' PrintOrders_Load picks the header from vp_ReportType.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSortKey As String, ByRef cFilterKey As String,
        ByRef cTypeOrder As String, ByRef cFromDate As Date, ByRef cToDate As Date, ByRef cRouteChk As String, ByRef cKeyID As String)
        vp_ReportType = cReportType
        vp_SortKey = cSortKey
        vp_FilterKey = cFilterKey
        vp_TypeOrder = cTypeOrder
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_RouteChk = cRouteChk
        vp_KeyID = cKeyID
        vp_SentItemKeyID = Trim(f_ReturnValuesC(20, 1))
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
    ''' Picks the header from the report type; any other type leaves the designer's label text. If a
    ''' table load is already running, the form closes with that message, since v_cThreadRunning(1)
    ''' is shared. Otherwise it starts the background load of Details and polls every 500 ms with
    ''' Timer1 until a load handler clears the running flag.
    ''' </summary>
    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_PrtVersion.Text = "Default - v1.0"
        Select Case vp_ReportType
            Case "O" : PrintHeader.Text = "TF-Load (OUT) Manifest"
            Case "I" : PrintHeader.Text = "TF-Load (IN) Sheet"
            Case "P" : PrintHeader.Text = "PO-Load (IN) Sheet"
            Case "S" : PrintHeader.Text = "ShipTo Manifest"
            Case "C" : PrintHeader.Text = "Inquiry Load Sheet"
        End Select
        If v_cThreadRunning(1) = True Then      ' Load Table Thread Running
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' Characters 13 ("T") and 14 ("L") are kept by TrdLoadTables and read by m_CompleteHandle
        ' to decide whether and how to merge.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
        Timer1.Interval = 500              ' Start Timer1 to LoadReport....
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' The bound boxes are hidden only after the form is first shown. LoadMaster reads
    ''' C_invnoTextBox and C_shipviaTextBox as the values of the current Master row, so they must
    ''' stay on the form with their bindings even though the user never sees them.
    ''' </summary>
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        C_keyidTextBox.Visible = False              '** Just to Refresh C_KeyID
        C_companyTextBox.Visible = False            '** Just to Refresh C_Company
        C_invnoTextBox.Visible = False              '** Just to Refresh C_InvNo
        C_routeTextBox.Visible = False             '** Just to Refresh c_Route
        C_shipviaTextBox.Visible = False           '** Just to Refresh c_Shipvia
        C_addressTextBox.Visible = False            '** Just to Refresh c_mStreet1
    End Sub
    ''' <summary>
    ''' Builds a row filter for DetailsBindingSource: status not "X" and c_dteship inside the range
    ''' bounded by f_ReturnFilterDateTimes (True for the start, False for the end). A non-blank
    ''' filter key also restricts the column chosen by vp_SortKey to values starting with it, so a
    ''' key of " 12 " becomes "12%" and matches "120" or "12A".
    ''' </summary>
    Private Sub SetFilter()
        Dim FromDate As Date = f_ReturnFilterDateTimes(True, vp_FromDate)
        Dim ToDate As Date = f_ReturnFilterDateTimes(False, vp_ToDate)
        Dim cStatus As String = "X"
        Dim FilterLine As String = Trim(vp_FilterKey) & "%"
        Dim cFilter As String = "(c_statcode NOT LIKE '" & cStatus & "' AND c_dteship >= '" & FromDate & "' AND c_dteship <= '" & ToDate & "')"
        Dim xFilter As String = ""
        If vp_SortKey = "HomeWH" Then xFilter = "(c_statcode NOT LIKE '" & cStatus & "' AND c_warehouse LIKE '" & FilterLine & "' AND c_dteship >= '" & FromDate & "' AND c_dteship <= '" & ToDate & "')"
        If vp_SortKey = "ItemNo" Then xFilter = "(c_statcode NOT LIKE '" & cStatus & "' AND c_itemno LIKE '" & FilterLine & "' AND c_dteship >= '" & FromDate & "' AND c_dteship <= '" & ToDate & "')"
        If vp_SortKey = "ItemWH" Then xFilter = "(c_statcode NOT LIKE '" & cStatus & "' AND c_shipno LIKE '" & FilterLine & "' AND c_dteship >= '" & FromDate & "' AND c_dteship <= '" & ToDate & "')"
        If vp_SortKey = "CustNo" Then xFilter = "(c_statcode NOT LIKE '" & cStatus & "' AND c_custno LIKE '" & FilterLine & "' AND c_dteship >= '" & FromDate & "' AND c_dteship <= '" & ToDate & "')"
        If vp_SortKey = "Descrip" Then xFilter = "(c_statcode NOT LIKE '" & cStatus & "' AND c_descrip LIKE '" & FilterLine & "' AND c_dteship >= '" & FromDate & "' AND c_dteship <= '" & ToDate & "')"
        If vp_SortKey = "OrderNo" Then xFilter = "(c_statcode NOT LIKE '" & cStatus & "' AND c_invno LIKE '" & FilterLine & "' AND c_dteship >= '" & FromDate & "' AND c_dteship <= '" & ToDate & "')"
        ' With a non-blank key and a sort key other than the six named above, xFilter is still
        ' empty and the binding source ends up unfiltered.
        If Trim(vp_FilterKey) = "" Then
            DetailsBindingSource.Filter = cFilter
        Else
            DetailsBindingSource.Filter = xFilter
        End If
    End Sub
    ''' <summary>
    ''' Collects the distinct c_invno values of the Details rows, then loads each one's Master row
    ''' and rewrites the matching Details rows so the report shows the fields it needs. Rows are
    ''' late-bound Objects, so column names are resolved only at run time.
    ''' </summary>
    Private Sub LoadMaster()
        Dim ctblSource As DataTable = InventoryDataSet.Details
        ' Only slots 0 to 499 are searched and filled, so at most 500 distinct invoice numbers are
        ' handled and any later ones are dropped. Slots that f_IsStringEmpty reports as empty
        ' count as free.
        Dim RepInvNo(500) As Object
        Dim xSkipLine As Boolean = True
        For Each row As Object In ctblSource.Rows
            xSkipLine = True
            For x = 0 To 499
                If ValidationUtilities.f_IsStringEmpty(RepInvNo(x)) = False Then
                    If (Trim(RepInvNo(x))) = (row.c_invno) Then
                        xSkipLine = False
                        Exit For
                    End If
                End If
            Next
            ' A number not yet seen goes into the first free slot, so the array keeps the order in
            ' which numbers were first seen.
            If xSkipLine = True Then
                For x = 0 To 499
                    If ValidationUtilities.f_IsStringEmpty(RepInvNo(x)) = True Then
                        RepInvNo(x) = (row.c_invno)
                        Exit For
                    End If
                Next
            End If
        Next

        Dim cInvNo As String = ""
        For x = 0 To 499
            If ValidationUtilities.f_IsStringEmpty(RepInvNo(x)) = False Then
                cInvNo = Trim(RepInvNo(x))
                ' MasterTableAdapter clears before it fills, so Master holds only this invoice's
                ' rows. The bound C_invnoTextBox then matches cInvNo only if a Master row was
                ' found, and Details rows of invoices without one are left unchanged.
                MasterTableAdapter.FillByInvNo(InventoryDataSet.Master, cInvNo)
                MasterBindingSource.MoveFirst()
                If C_invnoTextBox.Text = cInvNo Then
                    For Each row As Object In ctblSource.Rows
                        If row.c_invno = cInvNo Then
                            ' c_class first takes the Master ship-via value; for type O it is
                            ' replaced below by Waiting or Ready.
                            row.c_class = C_shipviaTextBox.Text
                            ' For types P and I, as tested by f_IsThisCharPresent, c_dterequire
                            ' becomes the text that f_ReturnStrDate leaves in v_StrToDayDate. Rows
                            ' in status O or marked done take the same text as their ship date.
                            If f_IsThisCharPresent("PI", vp_ReportType) = True Then
                                Dim xChar As Boolean = False
                                f_ReturnStrDate(xChar, row.c_dterequire)
                                row.c_dterequire = v_StrToDayDate
                                If row.c_statcode = "O" Or row.c_done = True Then
                                    row.c_dteship = v_StrToDayDate
                                End If
                                If vp_ReportType = "I" Then
                                    row.c_comt1 = ""        '** Removing Load number
                                    row.c_comt2 = ""        '** Removing Carrier No
                                    row.c_comt3 = ""        '** Removing BOL
                                    For y As Int16 = 0 To 49
                                        If Mid(v_cWarehouseCodes(y), 1, 3) = row.c_warehouse Then
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                            row.c_discdep = "NONE"
                            ' For an outgoing transfer from this company's warehouse, the first
                            ' entry of v_cWarehouseCodes whose first three characters equal
                            ' c_shipno replaces c_shipfrom, but only for type T orders. For
                            ' example, with c_shipno "W02" and an entry "W02 North", c_shipfrom
                            ' becomes "W02 North" and c_comt2 then shows it.
                            If vp_ReportType = "O" Then
                                If Mid(row.c_shipfrom, 1, 3) = Mid(v_CompNo, 1, 3) Then
                                    For y As Int16 = 0 To 49
                                        If Mid(v_cWarehouseCodes(y), 1, 3) = row.c_shipno Then
                                            If row.c_typeorder = "T" Then
                                                '** Saving MainWarehouse Destination for a Transfer
                                                row.c_shipfrom = v_cWarehouseCodes(y)
                                                Exit For
                                            End If
                                        End If
                                    Next
                                End If
                                row.c_comt1 = ""        '** Removing SalesCode (N/A for Transfers)
                                row.c_comt2 = Trim(row.c_shipfrom)  ' No Sales Code applies for a Transfer (Show ShipFrom instead)
                                row.c_comt3 = ""        '** Removing CustNo (N/A for Transfers)
                                row.c_class = "Waiting"     '** Default - Not Printed
                                ' Rows not in status P also have their ship date replaced by the
                                ' required date.
                                If row.c_statcode = "P" Then
                                    row.c_class = "Ready"   '** Ready for Printing
                                Else
                                    row.c_dteship = row.c_dterequire
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Polls every 500 ms until one of the load handlers clears v_cThreadRunning(1), then builds
    ''' the report once. While the load is still running, reaching 7200 ticks (one hour) ends the
    ''' wait with a timeout message and closes the form.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If
        vp_TimerCounter = vp_TimerCounter + 1
        If v_cThreadRunning(1) = True Then      ' Load Table Thread Running
            If vp_TimerCounter > 7200 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
            End If
            Exit Sub
        End If
        Select Case vp_TimerCall
            Case "1" : CmdReset_SubUpd01()
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Stops the timer before building, so the report is built only once. A skipped load closes the
    ''' form and shows v_Msg only when slot 20 is "1", which LoadReport sets together with its own
    ''' message for no rows or a missing warehouse.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        LoadReport()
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
    ''' Runs on the UI thread after the Details merge. It checks that there is something to print,
    ''' reads the heading warehouse, chooses the report definition and passes the heading
    ''' parameters.
    ''' </summary>
    Private Sub LoadReport()
        '** MAIN REPORT FUNCTION....
        vp_MainTitle = PrintHeader.Text
        Call p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        Dim vp_RcdCount As Int16

        Dim StatusMissingChars As String = "12"
        ' If slot 20 already holds "1" or "2", as tested by f_IsThisCharPresent, the report is
        ' skipped at once and no new message is set.
        If f_IsThisCharPresent(StatusMissingChars, f_ReturnValuesC(20, 1)) = True Then
            vp_SkipLoad = True
            Exit Sub
        End If
        p_PassValuesC(20, "0")      '* Resetting not to exit automatically

        Dim xNoRecord As Boolean = True                ' If FALSE then No Record to be Printed
        ' The count goes through the binding source, so any filter set on it limits the rows
        ' counted.
        vp_RcdCount = DetailsBindingSource.Count       ' Records in File Now....
        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & vp_RcdCount.ToString("N0"), 0)
        If vp_RcdCount > 0 Then xNoRecord = False

        If xNoRecord = True Then
            v_Msg = "(A) No Transfer Items found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If
        ' Only a row whose c_sysid equals vp_Warehouse counts; its c_addr1 and c_selname become
        ' the company name and warehouse in the heading.
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)
        xNoRecord = True ' Read Warehouse File and Set flag
        Dim ctblWarehouse As DataTable = SystemDataSet.Warehouse
        For Each row As Object In ctblWarehouse.Rows
            If row.c_sysid = vp_Warehouse Then
                xNoRecord = False
                vp_MainCompName = Trim(row.c_addr1)
                vp_MainWarehouse = Trim(row.c_selname)
                Exit For                                       ' Read Warehouse File and Set flag
            End If
        Next
        If xNoRecord = True Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If

        If vp_ReportType = "O" Then vp_SubTitle = "ShipTo"

        ' f_ReturnStrDate leaves its result in the shared v_StrToDayDate, so each date is copied
        ' out before the next call. The range then reads as the from text, " To ", and the to
        ' text.
        f_ReturnStrDate(False, vp_FromDate)
        Dim xFromDate As String = v_StrToDayDate
        f_ReturnStrDate(False, vp_ToDate)
        Dim xToDate As String = v_StrToDayDate

        vp_OrderNo = xFromDate & " To " & xToDate

        Select Case vp_ReportType
            Case "P" : ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.TransLoadIN.rdlc"
            Case "I" : ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.TransLoadIN.rdlc"
            Case "O" : ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.TransLoadOUT.rdlc"
            Case Else
                '**** ERROR TYPE ORDER TO PRINT or PREVIEW.... SELECT REPORT TYPE...
        End Select
        Dim reportParameters As New List(Of ReportParameter)
        reportParameters.Add(New ReportParameter("OrderNum", vp_OrderNo))
        reportParameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
        reportParameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
        reportParameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
        ' SubTitle is passed only for type O; SetParameters rejects a name that the chosen report
        ' definition does not declare.
        If vp_ReportType = "O" Then
            reportParameters.Add(New ReportParameter("SubTitle", vp_SubTitle))
        End If
        ReportViewer1.LocalReport.SetParameters(reportParameters)
        ' The display name also becomes the default file name when the viewer exports the report.
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle
    End Sub
#Region "BackGround Loading"
    ''' <summary>
    ''' Read by position: character 2 "y" requests the Details merge, character 13 "T" selects
    ''' TrdMergeTables(True), and character 14 "L" allows merging at all.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"                  ' Tables To Be Updated
    Private Sub TrdLoadTables()
        Dim cnCnt As Int16 = 4                          ' Number of Tables to be Loaded
        ' Keeps character 13 and marks Details for loading, turning "123456789012TL" into
        ' "1y3456789012TL".
        m_DataTablesUpd = "1y3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        ' cnCnt + 3 passes 7 to the progress bar call.
        p_ProGressBar(True, "Loading Report Data...", cnCnt + 3)
        ' Asks LoadDataThreadRpt1 to load the Details table for this form; results come back
        ' through the four events handled below.
        LoadDataThreadRpt1.WhatThread("PrintTransfer", "na", "Details", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub
    ''' <summary>
    ''' Handlers matching these delegates are run through BeginInvoke so that the bound dataset, the
    ''' progress bar and the form are touched only on the UI thread, whichever thread raises the
    ''' load events.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
    Private m_DataSetClone4 As DataSet
    ''' <summary>
    ''' Only the first clone is kept, because TrdMergeTables reads its Details table. The running
    ''' flag is cleared only after the merge, so the next timer tick finds the rows already in
    ''' InventoryDataSet.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        '*** MUST BE LAST: The order in which the data is added is EXTREMELY important.
        '*** Since this is Parent/Child relationship
        m_DataSetClone1 = t_CloneName1
        '*** Merging ALL Loaded Tables (Runs in Parallel, but load NOT necessarily in preferred order)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                '** Used when Updating File Table
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If
        v_cThreadRunning(1) = False
    End Sub
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' Clearing the shared running flag means a later opening of this form is not refused by the
    ''' check in PrintOrders_Load.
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
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' Same shutdown as the error path, with a cancel message instead.
    ''' </summary>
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
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' BeginInvoke returns at once, so the loader is not held up while the merge runs on the UI
        ' thread.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})       ' Do Complete Function....
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})       ' Do Error Function....
    End Sub
    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})       ' Do UpdProgressBar Function....
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})       ' Do Cancel Function....
    End Sub
    ''' <summary>
    ''' Merges the loaded Details rows into the form's InventoryDataSet, which DetailsBindingSource
    ''' feeds to the report as InventoryDataSet_Details. It then clears the clone's table so the
    ''' rows are not held twice.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        '*** Merge all Loaded Tables into Main Dataset tables
        '*** MUST be done by Main Process.....
        p_ProGressBar(False, "Finalizing Report Data Load...", 0)
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then ' Load Details Table (Cloned)....
            InventoryDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If
        '***
        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
    End Sub
#End Region
End Class
