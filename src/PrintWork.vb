Imports Microsoft.Reporting.WinForms
''' <summary>
''' Shows one order or sales report chosen by a one-letter report type. ReceiveVars must run before
''' the form loads, because Load reads vp_ReportType to set the heading and TrdLoadTables uses it to
''' pick which tables LoadDataThreadRpt1 fetches on its own thread. The loader's events are
''' marshalled back with BeginInvoke; m_CompleteHandle merges the fetched tables into OrdersDataSet
''' and clears v_cThreadRunning(1). Timer1 polls that flag every 500 ms, and once it is clear
''' LoadReport reorders rows for the tax report, looks up the warehouse, picks the embedded rdlc and
''' sets its parameters, then the viewer is refreshed.
''' </summary>
Public Class PrintWork
    Dim vp_OrderNo As String = ""
    ''' <summary>
    ''' Taken from the first three characters of v_CompNo when the form is built; LoadReport uses it
    ''' to find the warehouse heading and TrdMergeTables uses it for inventory lookups.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Set by LoadReport whenever the report cannot be shown; CmdReset_SubUpd01 then closes the
    ''' form instead of only refreshing the viewer.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False
    Dim vp_MainTitle As String = "Title"
    Dim vp_SubTitle As String = "SubTitle"
    Dim vp_Salesman As String = ""
    Dim vp_FilterKey As String = ""
    Dim vp_TerrCode As String = ""
    Dim vp_FromDate As Date = Date.Now
    Dim vp_ToDate As Date = Date.Now
    Dim vp_ReportType As String = ""
    Dim vp_RouteChk As String = ""
    Dim vp_KeyID As String = ""
    Dim vp_TaxCode As String = ""
    Dim vp_KeyCustNo As String = ""
    Dim vp_KeyCatalog As String = ""
    Dim vp_KeyVendNo As String = ""
    Dim vp_PrtCostMargin As Boolean = False
    Dim vp_SentItemKeyID As String = ""
    Dim vp_AuxReportType As String = "X"
    Dim vp_ByVendor As Boolean = False
    Dim vp_BySubTotalOpt As String = "C"
    Dim vp_CustomerName As String = ""

    ''' <summary>
    ''' Holds an empty copy of the OrdersDataSet schema that LoadReport fills in tax-code order for
    ''' the tax report.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Only vp_TimerCounter, vp_TimerCall and vp_TimerOnOff drive the polling in
    ''' CmdReSet_Timer1_Tick.
    ''' </summary>
    Dim vp_Waitcnt As Int16 = 0
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    ''' <summary>
    ''' Only the first clone is kept by m_CompleteHandle; TrdMergeTables reads every table from it.
    ''' </summary>
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    Dim m_DataSetClone3 As DataSet
    Dim m_DataSetClone4 As DataSet
    ''' <summary>
    ''' Per-position flags: in TrdMergeTables a "y" in position 1 merges Master and Calendar and a
    ''' "y" in position 2 merges Details, while m_CompleteHandle reads position 13 ("T") and
    ''' position 14 ("L", merge at all).
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Parameters are ByRef but only read. The values are copied into fields and also written to
    ''' passed-value slots 10 to 18, and slot 20 is set to "2" after its old content is kept as
    ''' vp_SentItemKeyID. Call this before showing the form.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSalesman As String, ByRef cFilterKey As String,
                           ByRef cTypeOrder As String, ByRef cFromDate As Date, ByRef cToDate As Date,
                           ByRef cRouteChk As String, ByRef cKeyID As String)
        vp_ReportType = cReportType
        vp_Salesman = cSalesman
        vp_FilterKey = cFilterKey
        vp_TerrCode = cTypeOrder
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_RouteChk = cRouteChk
        vp_KeyID = cKeyID
        vp_SentItemKeyID = Trim(f_ReturnValuesC(20, 1))
        p_PassValuesC(10, vp_ReportType)
        p_PassValuesC(11, vp_Salesman)
        p_PassValuesC(12, vp_FilterKey)
        p_PassValuesC(13, vp_TerrCode)
        p_PassValuesC(14, vp_FromDate)
        p_PassValuesC(15, vp_ToDate)
        p_PassValuesC(16, vp_RouteChk)
        p_PassValuesC(17, vp_KeyID)
        p_PassValuesC(18, vp_SentItemKeyID)
        p_PassValuesC(20, "2") 'Setting for the Print Sales Screen
        vp_BySubTotalOpt = Trim(f_ReturnValuesC(22, 1))
        vp_TaxCode = Trim(f_ReturnValuesC(23, 1))
        If (Trim(f_ReturnValuesC(24, 1)) = "Y") Then
            vp_PrtCostMargin = True
        End If

        ' These reads follow the tax code and margin reads and take the same slots 23 and 24, so
        ' both pairs of fields get the same text.
        vp_KeyCustNo = Trim(f_ReturnValuesC(23, 1))
        vp_KeyCatalog = Trim(f_ReturnValuesC(24, 1))
        vp_KeyVendNo = Trim(f_ReturnValuesC(25, 1))
        vp_CustomerName = Trim(f_ReturnValuesC(26, 1))
        If (Trim(f_ReturnValuesC(9, 1)) = "Y") Then vp_ByVendor = True
        If (f_IsThisCharPresent("SIT", vp_ReportType)) Then vp_KeyCustNo = Trim(f_ReturnValuesC(29, 1))

    End Sub

    ''' <summary>
    ''' The heading text becomes vp_MainTitle in LoadReport, so it is also the report title and
    ''' display name; an unknown type leaves the designer text "Label1".
    ''' </summary>
    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.m_PrtVersion.Text = "Default - v1.5"
        Select Case vp_ReportType
            Case "M"
                PrintHeader.Text = "Open Orders (Master)"
            Case "D"
                PrintHeader.Text = "Open Orders (Items)"
                If (Trim(f_ReturnValuesC(28, 1)) = "Corner") Then
                    PrintHeader.Text = "Open Corner Samples"
                End If
            Case "S"
                PrintHeader.Text = "Sales Ledger (Master)"
                If (vp_PrtCostMargin) Then
                    PrintHeader.Text = "Sales Ledger (Margin)"
                End If
            Case "I"
                PrintHeader.Text = "Sales Ledger (Items)"
            Case "T"
                PrintHeader.Text = "Sales Tax Ledger"
            Case "C"
                PrintHeader.Text = "Calendar Sales"
            Case "U"
                PrintHeader.Text = "Customer Sales Ledger" '04/09/2020
            Case "R"
                PrintHeader.Text = "Sales Call Monthly Totals" '08/18/2020
            Case "Y"
                PrintHeader.Text = "Sales By Type Sale" '09/15/2020

        End Select

        ' Refuses to start while another load is marked running on slot 1, so two loads never
        ' share v_cThreadRunning(1).
        If (v_cThreadRunning(1) = True) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Return
        End If

        ' Resetting the flags puts "T" at position 13 and "L" at position 14, which TrdLoadTables
        ' keeps when it rewrites the first twelve.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
        ' At 500 ms per tick, the 7200-tick limit in the tick handler gives the load about 3600
        ' seconds, one hour, before it times out.
        Me.Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Me.Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' The bound text boxes stay on the form so their bindings keep working; LoadReport reads
    ''' C_invnoTextBox to learn each Master row's invoice number.
    ''' </summary>
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        C_keyidTextBox.Visible = False
        C_companyTextBox.Visible = False
        C_invnoTextBox.Visible = False
        C_routeTextBox.Visible = False
        C_shipviaTextBox.Visible = False
        C_addressTextBox.Visible = False
    End Sub
    Private Sub SetFilter(ByVal s_WhatFile As String)
        Dim d_FromDate As Date
        Dim d_ToDate As Date
        Dim cUseCode As String
        Dim cFilter As String

        ' The two calls widen the range to filter times for the start and end day before they are
        ' pasted into the filter text.
        d_FromDate = f_ReturnFilterDateTimes(True, vp_FromDate)
        d_ToDate = f_ReturnFilterDateTimes(False, vp_ToDate)
        cUseCode = "X"
        cFilter = "(c_statcode NOT LIKE '" & cUseCode & "' AND c_dteship >= '" & d_FromDate &
                    "' AND c_dteship <= '" & d_ToDate & "')"

        If (s_WhatFile = "M") Then
            cFilter = "(c_statcode NOT LIKE '" & cUseCode & "' AND c_dteadded >= '" & d_FromDate &
                    "' AND c_dteadded <= '" & d_ToDate & "')"
            MasterBindingSource.Filter = cFilter
        End If
        If (s_WhatFile = "D") Then
            cUseCode = "O"
            cFilter = "(c_statcode LIKE '" & cUseCode & "' AND c_dteship >= '" & d_FromDate &
                      "' AND c_dteship <= '" & d_ToDate & "')"
            DetailsBindingSource.Filter = cFilter
        End If
        If (s_WhatFile = "S") Then
            cFilter = "(c_statcode NOT LIKE '" & cUseCode & "' AND c_dteship >= '" & d_FromDate &
                      "' AND c_dteship <= '" & d_ToDate & "')"
            MasterBindingSource.Filter = cFilter
        End If
        If (s_WhatFile = "I") Then
            cUseCode = "O"
            cFilter = "(c_statcode LIKE '" & cUseCode & "' AND c_dteship >= '" & d_FromDate &
                      "' AND c_dteship <= '" & d_ToDate & "')"
            DetailsBindingSource.Filter = cFilter
        End If

    End Sub
    ''' <summary>
    ''' Each tick either waits for the loader, times out, or runs the next step named by
    ''' vp_TimerCall; only step "1" exists.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If (vp_TimerOnOff = False) Then
            Me.Timer1.Enabled = False
            Return
        End If
        vp_TimerCounter = vp_TimerCounter + 1

        ' Waiting only counts ticks; the close path after 7200 ticks turns the timer off first so
        ' no tick fires during the message box.
        If (v_cThreadRunning(1) = True) Then
            If (vp_TimerCounter > 7200) Then
                Me.Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
                Return
            End If
        Else
            Select Case vp_TimerCall
                Case "1"
                    CmdReset_SubUpd01()
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Turning the timer off before LoadReport stops a second tick from starting another report
    ''' load during the message boxes LoadReport may lead to.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()
        vp_TimerOnOff = False
        Me.Timer1.Enabled = False
        LoadReport()
        v_WorkProGressBar.Hide()
        If (vp_SkipLoad) Then
            ' LoadReport writes "1" to slot 20 when there is nothing to show, and only then is the
            ' message left in v_Msg shown before closing.
            If (f_ReturnValuesC(20, 1) = "1") Then
                v_MsgIcon = 3
                p_GetOkOnly()
            End If
            Me.Close()
            Return
        End If
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Returns with vp_SkipLoad set when slot 20 already holds "1" or "2", when the counted rows
    ''' are zero, or when the warehouse is not found; in the last two cases slot 20 becomes "1" so
    ''' the caller shows v_Msg.
    ''' </summary>
    Private Sub LoadReport()
        vp_MainTitle = PrintHeader.Text
        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        Dim cLoadResults As String = "12"
        If (f_IsThisCharPresent(cLoadResults, f_ReturnValuesC(20, 1))) Then
            vp_SkipLoad = True
            Return
        End If

        p_PassValuesC(20, "0")

        Dim bNoItems As Boolean = True
        Dim iTotItemCount As Integer = 0
        ' Item-based types (D, I, U, Y, R) are counted on Details and the rest on Master, matching
        ' the table each layout lists. The count is held as an Integer, the same type as the
        ' binding source count.
        If (f_IsThisCharPresent("DIUYR", vp_ReportType)) Then
            iTotItemCount = DetailsBindingSource.Count
        Else
            iTotItemCount = MasterBindingSource.Count
        End If
        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & iTotItemCount.ToString("N0"), 0)

        If iTotItemCount > 0 Then
            bNoItems = False
        End If

        If (bNoItems) Then
            v_Msg = "(A) No Orders found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Return
        End If

        ' Rebuilds Master in c_taxcode order: sort the binding source, walk it from the first row
        ' and record each invoice number through the bound C_invnoTextBox, then import the
        ' matching rows into the clone in that order.
        If (f_IsThisCharPresent("T", vp_ReportType)) Then
            OrdersDataSetClone = OrdersDataSet.Clone
            OrdersDataSetClone.Clear()
            MasterBindingSource.Sort = "c_taxcode"
            MasterBindingSource.MoveFirst()
            ' The VB bound makes iTotItemCount + 1 slots; the last one is never filled by the loop
            ' below.
            Dim iTotNumb(iTotItemCount) As Object
            For iCnt01 As Integer = 0 To iTotItemCount - 1
                iTotNumb(iCnt01) = C_invnoTextBox.Text
                ' MoveNext is skipped on the last row so the position stays on a valid record.
                If (iCnt01 < iTotItemCount - 1) Then MasterBindingSource.MoveNext()
            Next
            Dim c_OrderNo As String = ""

            OrdersDataSetClone.Tables("Master").Clear()
            For cnt01 As Integer = 0 To iTotItemCount - 1
                ' A blank invoice number ends the rebuild, so rows after it are not copied back.
                If (Trim(iTotNumb(cnt01)) = "") Then Exit For
                c_OrderNo = Trim(iTotNumb(cnt01))

                ' Every Master row whose trimmed c_invno matches is imported, so rows sharing an
                ' invoice number come over together in sorted position. For example invoices
                ' sorted as 105, 101 give Master rows for 105 first, then 101.
                For Each rw_Master In OrdersDataSet.Master.Rows
                    If (Trim(rw_Master.c_invno) = c_OrderNo) Then
                        OrdersDataSetClone.Tables("Master").ImportRow(rw_Master)
                    End If
                Next
            Next
            ' Clearing before the merge makes the final Master order the import order rather than
            ' the original load order.
            OrdersDataSet.Master.Clear()
            OrdersDataSet.Master.Merge(OrdersDataSetClone.Tables("Master"))
        End If

        ' Only the first row whose c_sysid equals vp_Warehouse is used for the company and
        ' warehouse names passed to the report.
        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)
        Dim bNoWarehouse As Boolean = True
        For Each roWarehouse In SystemDataSet.Warehouse.Rows
            If (roWarehouse.c_sysid = vp_Warehouse) Then
                bNoWarehouse = False
                vp_MainCompName = Trim(roWarehouse.c_addr1)
                vp_MainWarehouse = Trim(roWarehouse.c_selname)
                Exit For
            End If
        Next
        If (bNoWarehouse) Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Return
        End If

        Dim bNoFile As Boolean = True
        ' f_ReturnStrDate leaves its result in the shared v_StrToDayDate, so each result must be
        ' read right after its own call.
        f_ReturnStrDate(False, vp_FromDate)
        Dim cFromDate As String = v_StrToDayDate
        f_ReturnStrDate(False, vp_ToDate)
        Dim cToDate As String = v_StrToDayDate
        ' Although named for an order number, the OrderNum parameter carries the date range text,
        ' such as "from To to".
        vp_OrderNo = cFromDate & " To " & cToDate
        Select Case vp_ReportType
            Case "M"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.OpenWork.rdlc"
            Case "D"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.OpenItem.rdlc"
                ' The vendor layout follows TrdMergeTables, which writes each item's vendor into
                ' c_discid3 for this type; the corner check runs last and wins over both.
                If vp_ByVendor Then ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.OpenItemVend.rdlc"
                If (Trim(f_ReturnValuesC(28, 1)) = "Corner") Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.OpenCorSamples.rdlc"
                End If
            Case "S"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesMast.rdlc"
                If (vp_PrtCostMargin) Then ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesMargin.rdlc"
            Case "I"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesItem.rdlc"
            Case "T"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesTax.rdlc"
            Case "C"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesCalendar.rdlc"
            Case "U"
                ' Only subtotal options "I" and "C" set a layout for type U; any other value keeps
                ' the resource left from before, which is empty at first.
                If vp_BySubTotalOpt = "I" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesCust.rdlc"
                End If
                If vp_BySubTotalOpt = "C" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesCustCat.rdlc"
                End If
            Case "Y"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SalesTypeSls.rdlc"
            Case "R"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SlsCallTotals.rdlc"
        End Select
        Dim paramList As New List(Of ReportParameter)()
        paramList.Add(New ReportParameter("OrderNum", vp_OrderNo))
        paramList.Add(New ReportParameter("MainCompName", vp_MainCompName))
        paramList.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
        paramList.Add(New ReportParameter("MainTitle", vp_MainTitle))
        ' SubTitle is only passed when a filter key was sent. Values equal to the all-zero or
        ' "ZZZ" placeholders are left out of the heading.
        If Not (ValidationUtilities.f_IsStringEmpty(vp_FilterKey)) Then
            If (f_IsThisCharPresent("UYR", vp_ReportType)) Then
                ' Example for type U with KeyID "01", customer "000123", catalog "ZZZ", vendor
                ' "000000", salesman "005", territory "000", route "00000": the heading becomes
                ' "WH = 01 CustNo = 000123 SlsMan = 005".
                vp_SubTitle = "WH = " & vp_KeyID
                If (f_IsThisCharPresent("UY", vp_ReportType)) Then
                    If (vp_KeyCustNo <> "000000") Then vp_SubTitle = vp_SubTitle & " CustNo = " & vp_KeyCustNo
                End If
                If (vp_KeyCatalog <> "ZZZ") Then vp_SubTitle = vp_SubTitle & " Catalog = " & vp_KeyCatalog
                If (vp_KeyVendNo <> "000000") Then vp_SubTitle = vp_SubTitle & " VendNo = " & vp_KeyVendNo
                If (vp_Salesman <> "000") Then vp_SubTitle = vp_SubTitle & " SlsMan = " & vp_Salesman
                If (vp_TerrCode <> "000") Then vp_SubTitle = vp_SubTitle & " Terr = " & vp_TerrCode
                If (vp_RouteChk <> "00000") Then vp_SubTitle = vp_SubTitle & " Route = " & vp_RouteChk
                ' Type R replaces everything built above with the shipping number and customer
                ' name, keeping the leading space.
                If (vp_ReportType = "R") Then vp_SubTitle = " ShipNo = " & vp_KeyCustNo & ", " & vp_CustomerName
            Else
                vp_SubTitle = "WH = " & vp_KeyID & " Terr = " & vp_TerrCode & " Type = " & vp_FilterKey
                vp_SubTitle = vp_SubTitle & " Route = " & vp_RouteChk & " TaxCode = " & vp_TaxCode
                vp_SubTitle = vp_SubTitle & " SlsMan = " & vp_Salesman
                If (f_IsThisCharPresent("SIT", vp_ReportType)) Then
                    If (vp_KeyCustNo <> "000000") Then vp_SubTitle = vp_SubTitle & " CustNo = " & vp_KeyCustNo
                End If
            End If
            paramList.Add(New ReportParameter("SubTitle", vp_SubTitle))
        End If
        ReportViewer1.LocalReport.SetParameters(paramList)
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle
    End Sub

    ''' <summary>
    ''' Picks the loader job name and tables for the report type and starts the load;
    ''' m_DataTablesUpd is rewritten so positions 1 and 2 read "y" (four y's when Distribution is
    ''' also loaded) while positions 13 and 14 are kept.
    ''' </summary>
    Private Sub TrdLoadTables()
        Dim iCntr As Short = 4
        Select Case Me.vp_ReportType
            Case "U"
                m_DataTablesUpd = "yy3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
                ' The progress total passed is 4 + 4 = 8, or 9 when the Distribution table is
                ' added below.
                p_ProGressBar(True, "Loading Report Data...", iCntr + 4)
                LoadDataThreadRpt1.WhatThread("PrintSales", "Master", "Details", "na", "na",
                                    "na", "na", "na", "na",
                                    "na", "na", "na", "Load")
            Case "R"
                m_DataTablesUpd = "yy3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
                p_ProGressBar(True, "Loading Report Data...", iCntr + 4)
                LoadDataThreadRpt1.WhatThread("PrintSales", "Master", "Details", "na", "na",
                                    "na", "na", "na", "na",
                                    "na", "na", "na", "Load")
            Case "Y"
                m_DataTablesUpd = "yy3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
                p_ProGressBar(True, "Loading Report Data...", iCntr + 4)
                LoadDataThreadRpt1.WhatThread("PrintTypeSls", "Master", "Details", "na", "na",
                                    "na", "na", "na", "na",
                                    "na", "na", "na", "Load")
            Case Else
                ' When slot 25 is "Y", the Distribution table is requested as the fifth table name
                ' and the first four flag positions become "y".
                If (Trim(f_ReturnValuesC(25, 1)) = "Y") Then
                    m_DataTablesUpd = "yyyy56789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
                    p_ProGressBar(True, "Loading Report Data...", iCntr + 5)
                    LoadDataThreadRpt1.WhatThread("PrintWork", "Master", "Details", "na", "Distribution",
                                        "na", "na", "na", "na",
                                        "na", "na", "na", "Load")
                Else
                    m_DataTablesUpd = "yy3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
                    p_ProGressBar(True, "Loading Report Data...", iCntr + 4)
                    LoadDataThreadRpt1.WhatThread("PrintWork", "Master", "Details", "na", "na",
                                        "na", "na", "na", "na",
                                        "na", "na", "na", "Load")
                End If
        End Select
    End Sub


    ''' <summary>
    ''' Runs on the UI thread. Merging happens before the running flag is cleared, so the timer only
    ''' starts LoadReport once the data is in OrdersDataSet.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet,
                                 ByRef t_CloneName2 As DataSet,
                                 ByRef t_CloneName3 As DataSet,
                                 ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        If Mid$(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid$(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If

        v_cThreadRunning(1) = False
    End Sub

    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        ' The timer is stopped and the flag cleared; the form then closes after the message.
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf _
            & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Same close path as an error, with a cancel message.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf _
            & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The delegates match the handler signatures so BeginInvoke can pass the loader's arguments as
    ''' an object array; changes to ByRef values are not sent back to the loader.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet,
                                           ByRef t_CloneName2 As DataSet,
                                           ByRef t_CloneName3 As DataSet,
                                           ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' Loader events arrive on its own thread, so each handler only queues its work on the UI
    ''' thread with BeginInvoke and returns without waiting.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet,
                                                       ByRef t_CloneName2 As DataSet,
                                                       ByRef t_CloneName3 As DataSet,
                                                       ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1,
                       t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub

    ''' <summary>
    ''' Replaces the form's tables with the loaded copy. Master and Calendar are taken only for
    ''' types outside D, I, U and Y, so item reports run with an empty Master; each source table is
    ''' cleared once merged.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finalizing Report Data Load...", 0)
        OrdersDataSet.Master.Clear()
        OrdersDataSet.Details.Clear()
        OrdersDataSet.DetailKit.Clear()
        OrdersDataSet.Calendar.Clear()
        If (Mid(m_DataTablesUpd, 1, 1) = "y") Then
            If Not f_IsThisCharPresent("DIUY", vp_ReportType) Then
                OrdersDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
                m_DataSetClone1.Tables("Master").Clear()
                OrdersDataSet.Calendar.Merge(m_DataSetClone1.Tables("Calendar"))
                m_DataSetClone1.Tables("Calendar").Clear()

            End If
        End If
        If (Mid(m_DataTablesUpd, 2, 1) = "y") Then
            OrdersDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If
        ' For vendor-grouped open items, each detail row gets its item's vendor number in
        ' c_discid3, or "NONE" when no inventory row matches or the vendor is "ZNULL". This runs
        ' one inventory query per detail row.
        If vp_ReportType = "D" And vp_ByVendor Then
            Dim DetailTable As DataTable = OrdersDataSet.Details
            Dim InventoryTable As DataTable = InventoryDataSet.Inventory
            For Each detrw In DetailTable.Rows
                detrw.c_discid3 = "NONE"
                ' The fill clears and reloads Inventory for each detail row, so the inner loop
                ' only sees rows for that item in this warehouse.
                InventoryTableAdapter.FillByItemNo(InventoryDataSet.Inventory, vp_Warehouse, detrw.c_itemno)
                For Each rwItem In InventoryTable.Rows
                    If detrw.c_itemno = rwItem.c_itemno Then
                        If Trim(rwItem.c_vendno) <> "ZNULL" Then
                            detrw.c_discid3 = rwItem.c_vendno
                        End If
                    End If
                Next
            Next
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
    End Sub



End Class
