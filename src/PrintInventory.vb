Imports Microsoft.Reporting.WinForms
''' <summary>
''' Report form for RptInventory: loads the Inventory table in the background through
''' LoadDataThreadRpt ("PrintInventory"), narrows it with the criteria given to ReceiveVars and
''' hands the rows and the warehouse heading to the viewer.
''' </summary>
Public Class PrintInventory
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    Dim vp_SkipLoad As Boolean = False

    '* Variables used in Report
    Dim vp_MainTitle As String = "Title", vp_SubTitle As String = "SubTitle"
    Dim vp_ReportType As String = ""
    Dim vp_SortOrder As String = ""
    Dim vp_Filter As String = ""
    Dim vp_VendNo As String = ""
    Dim vp_StartDate As Date = Date.Now, vp_EndDate As Date = Date.Now
    Dim vp_sCatalog As String = ""
    Dim vp_eCatalog As String = ""
    Dim vp_ItemWarehouse As String = ""
    Dim vp_cType As String = ""
    Dim vp_LastXmonths As String = "", vp_Location As String = "", vp_Type2 As String = "", vp_Year As String = ""

    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    ''' <summary>
    ''' Takes RptInventory's criteria: report type (U, V, S, R, P, C or L), sort order (Catalog or
    ''' Vendor), the filter flags string, vendor ("000000" for all), the time frame, the catalog
    ''' range ("ZZZ" for an open end), the warehouse ("000" for all) and the item type. Slots 10, 11,
    ''' 12 and 21 hold the last X months, the location, the type II (blank for all) and the year (C,
    ''' L or P). Slot 20 gets "2" as the other print forms do.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSortOrder As String, ByRef cFilter As String,
        ByRef cVendNo As String, ByRef cStartDate As Date, ByRef cEndDate As Date, ByRef cSCatalog As String,
        ByRef cWarehouse As String, ByRef cItemType As String, ByRef cECatalog As String)
        vp_ReportType = cReportType
        vp_SortOrder = cSortOrder
        vp_Filter = cFilter
        vp_VendNo = cVendNo
        vp_StartDate = cStartDate
        vp_EndDate = cEndDate
        vp_sCatalog = cSCatalog
        vp_ItemWarehouse = cWarehouse
        vp_cType = cItemType
        vp_eCatalog = cECatalog
        vp_LastXmonths = Trim(f_ReturnValuesC(10, 1))
        vp_Location = Trim(f_ReturnValuesC(11, 1))
        vp_Type2 = Trim(f_ReturnValuesC(12, 1))
        vp_Year = Trim(f_ReturnValuesC(21, 1))
        p_PassValuesC(20, "2")
    End Sub

    Private Sub PrintInventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_PrtVersion.Text = "Default - v1.0"
        Select Case vp_ReportType
            Case "U" : PrintHeader.Text = "Inventory Usage Report"
            Case "V" : PrintHeader.Text = "Inventory Value Report"
            Case "S" : PrintHeader.Text = "Inventory Sales Report"
            Case "R" : PrintHeader.Text = "Inventory ReOrder Point Report"
            Case "P" : PrintHeader.Text = "Inventory Price List Report"
            Case "C" : PrintHeader.Text = "Inventory Count Sheets"
            Case "L" : PrintHeader.Text = "Inventory Item Labels"
        End Select
        If v_cThreadRunning(1) = True Then      ' Load Table Thread Running
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        p_ProGressBar(True, "Loading Report Data...", 4)
        LoadDataThreadRpt1.WhatThread("PrintInventory", "Inventory", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        Timer1.Interval = 500              ' Start Timer1 to LoadReport....
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Row filter from the criteria: warehouse, vendor, catalog range, location and type II (when
    ''' given), the Y/N/B flags at positions 2 to 5 of vp_Filter (active, website, stock,
    ''' discontinued), the item type when position 6 is "Y", and zero on-hand items left out when
    ''' position 7 is "N" on the usage, value, sales and reorder reports.
    ''' </summary>
    Private Sub SetFilter()
        Dim cFilter As String = "(c_itemno IS NOT NULL)"
        If vp_ItemWarehouse <> "000" Then cFilter = cFilter & " AND c_warehouse = '" & vp_ItemWarehouse & "'"
        If vp_VendNo <> "000000" Then cFilter = cFilter & " AND c_vendno = '" & vp_VendNo & "'"
        If vp_sCatalog <> "ZZZ" Then cFilter = cFilter & " AND c_catalog >= '" & vp_sCatalog & "'"
        If vp_eCatalog <> "ZZZ" Then cFilter = cFilter & " AND c_catalog <= '" & vp_eCatalog & "'"
        If vp_Location <> "" Then cFilter = cFilter & " AND c_location = '" & vp_Location & "'"
        If vp_Type2 <> "" Then cFilter = cFilter & " AND c_type2 = '" & vp_Type2 & "'"
        cFilter = cFilter & f_FlagFilter(Mid(vp_Filter, 2, 1), "c_active", "True")
        cFilter = cFilter & f_FlagFilter(Mid(vp_Filter, 3, 1), "c_website", "True")
        cFilter = cFilter & f_FlagFilter(Mid(vp_Filter, 4, 1), "c_nonstock", "False")
        cFilter = cFilter & f_FlagFilter(Mid(vp_Filter, 5, 1), "c_discontinued", "False")
        If Mid(vp_Filter, 6, 1) = "Y" Then cFilter = cFilter & " AND c_type = '" & vp_cType & "'"
        If Mid(vp_Filter, 7, 1) = "N" And f_IsThisCharPresent("UVSR", vp_ReportType) = True Then
            cFilter = cFilter & " AND c_onhand <> 0"
        End If
        InventoryBindingSource.Filter = cFilter
        If vp_SortOrder = "Vendor" Then
            InventoryBindingSource.Sort = "c_vendno, c_itemno"
        Else
            InventoryBindingSource.Sort = "c_catalog, c_itemno"
        End If
    End Sub
    ''' <summary>
    ''' "Y" keeps the rows that meet the test, "N" those that do not (or have no value), "B" both.
    ''' </summary>
    Private Function f_FlagFilter(cFlag As String, cColumn As String, cYesValue As String) As String
        If cFlag = "Y" Then Return " AND ISNULL(" & cColumn & ", False) = " & cYesValue
        If cFlag = "N" Then Return " AND ISNULL(" & cColumn & ", False) <> " & cYesValue
        Return ""
    End Function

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

    Private Sub LoadReport()
        '** MAIN REPORT FUNCTION....
        vp_MainTitle = PrintHeader.Text
        Call p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)
        If f_IsThisCharPresent("12", f_ReturnValuesC(20, 1)) = True Then
            vp_SkipLoad = True
            Exit Sub
        End If
        SetFilter()
        Dim vp_RcdCount As Integer = InventoryBindingSource.Count
        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & vp_RcdCount.ToString("N0"), 0)
        If vp_RcdCount = 0 Then
            v_Msg = "No Inventory Items found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)
        Dim xNoRecord As Boolean = True
        For Each row As Object In SystemDataSet.Warehouse.Rows
            If row.c_sysid = vp_Warehouse Then
                xNoRecord = False
                vp_MainCompName = Trim(row.c_addr1)
                vp_MainWarehouse = Trim(row.c_selname)
                Exit For
            End If
        Next
        If xNoRecord = True Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If
        vp_SubTitle = "By " & vp_SortOrder
        ' The other criteria are handed on in the subtitle: location, type II, the months of the
        ' time frame and, on the usage and sales reports, the year.
        If vp_Location <> "" Then vp_SubTitle = vp_SubTitle & "  Location = " & vp_Location
        If vp_Type2 <> "" Then vp_SubTitle = vp_SubTitle & "  Type II = " & vp_Type2
        If Mid(vp_Filter, 1, 1) = "Y" Then vp_SubTitle = vp_SubTitle & "  Last " & vp_LastXmonths & " Months"
        If f_IsThisCharPresent("US", vp_ReportType) = True Then
            Select Case vp_Year
                Case "L" : vp_SubTitle = vp_SubTitle & "  Last Year"
                Case "P" : vp_SubTitle = vp_SubTitle & "  Previous Year"
                Case Else : vp_SubTitle = vp_SubTitle & "  Current Year"
            End Select
        End If
        Dim xOrderNum As String = "OFF"
        If Mid(vp_Filter, 1, 1) = "Y" Then
            f_ReturnStrDate(False, vp_StartDate)
            Dim xFromDate As String = v_StrToDayDate
            f_ReturnStrDate(False, vp_EndDate)
            xOrderNum = xFromDate & " To " & v_StrToDayDate
        End If
        If vp_ReportType = "L" Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ItemLabels.rdlc"
        Else
            ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.InvtReport.rdlc"
        End If
        Dim reportParameters As New List(Of ReportParameter)
        reportParameters.Add(New ReportParameter("OrderNum", xOrderNum))
        reportParameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
        reportParameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
        reportParameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
        reportParameters.Add(New ReportParameter("SubTitle", vp_SubTitle))
        ReportViewer1.LocalReport.SetParameters(reportParameters)
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle
    End Sub
#Region "BackGround Loading"
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Merges the loaded Inventory rows into the form's data set on the UI thread; the running flag
    ''' is cleared after the merge so the next tick finds the rows.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        p_ProGressBar(False, "Finalizing Report Data Load...", 0)
        InventoryDataSet.Inventory.Merge(t_CloneName1.Tables("Inventory"))
        t_CloneName1.Tables("Inventory").Clear()
        v_WorkProGressBar.Hide()
        v_cThreadRunning(1) = False
    End Sub
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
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
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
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
#End Region
End Class
