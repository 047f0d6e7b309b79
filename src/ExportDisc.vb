''' <summary>
''' Loads the Discount table in the background through LoadDataThread1, then lets the user narrow it
''' with a BindingSource filter before copying rows from the read-only grid. TrdLoadTables clears
''' the table, records the request in m_DataTablesUpd and starts the load. The component's events
''' are queued onto the UI thread with BeginInvoke, where m_CompleteHandle stores the returned
''' clones and TrdMergeTables merges them into CustomerDataSet and reapplies the filter. The shared
''' flag v_cThreadRunning(1) blocks a new load while one is active, and it is cleared on completion,
''' error or cancel. Any filter textbox change or checkbox click rebuilds the whole filter in
''' SetFilter.
''' </summary>
Public Class ExportDisc
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_TotCnt As Integer = 0
    Dim vp_TotPro As Integer = 0
    Dim vp_TotUpd As Integer = 0
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    ''' <summary>
    ''' The code reads this flag string by position. Character 3 "y" requests the Discount merge,
    ''' character 13 "T" picks the first-run path in TrdMergeTables, and character 14 "L" tells
    ''' m_CompleteHandle the results come from a load.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"
    ''' <summary>
    ''' These signatures mirror the LoadDataThread1 events, so each event handler can pass its
    ''' arguments to BeginInvoke unchanged.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()
    Private Sub InventoryAloc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        p_GridCopyKeys(DiscountDataGridView)
        ' The form refuses to open while v_cThreadRunning(1) shows another load in progress, since
        ' a second load would share the same flag.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' Both boxes start checked, so the first filter shows active rows whose end date is now or
        ' later.
        m_FilterCheckBoxActive.CheckState = CheckState.Checked
        m_FilterCheckBoxWithInDate.CheckState = CheckState.Checked
        FormHeader.Text = "Export Discount Table"
        ' Resetting the string puts "T" in character 13, which TrdLoadTables carries forward so
        ' the completed load takes the first-run path.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub
    ''' <summary>
    ''' Navigation, refresh and the grid are switched together; TrdMergeTables turns them back on
    ''' once a load has been merged.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffReset As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        BindingNavigatorPositionItem.Enabled = OnOff
        DiscountDataGridView.Enabled = OnOff
    End Sub
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        ' This is the same guard as on load, so Refresh cannot start a load on top of a running
        ' one.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub
    ''' <summary>
    ''' Only the first row with errors is reported, identified by its c_codeid, and the message goes
    ''' out through v_Msg and p_GetOkOnly.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim HasErr As Boolean = False
        With CustomerDataSet.Discount
            For Each vl_row As DataRow In .Rows
                If vl_row.HasErrors Then
                    v_Msg = "CodeID (Discount) " & vl_row.Item("c_codeid")
                    HasErr = True
                    Exit For
                End If
            Next
        End With
        If HasErr = True Then
            v_Msg &= vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing asks for confirmation only while vp_AllowSaveAll is set; answering "No" cancels
        ' the close. TrdMergeTables clears the flag after each load.
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Every textbox and checkbox shares this handler, and SetFilter keeps no state between calls,
    ''' so the filter is always rebuilt from the current control values.
    ''' </summary>
    Private Sub Any_Filter_TextChanged(sender As Object, e As EventArgs) Handles m_FilterVendNo.TextChanged, m_FilterCatalog.TextChanged, m_FilterSubCatalog.TextChanged, m_FilterItemType.TextChanged, m_FilterCustNo.TextChanged, m_FilterCheckBoxActive.Click, m_FilterCheckBoxWithInDate.Click
        SetFilter()
    End Sub
    Private Sub SetFilter()
        Dim CurEnabled As Boolean = DiscountDataGridView.Enabled
        Try
            Dim vl_todayDate As Date = Date.Now
            ' Each value is trimmed and its single quotes are doubled so an apostrophe stays
            ' inside the quoted literal, then "%" is appended so the box acts as a prefix match.
            Dim vl_CustNo As String = Replace(Trim(m_FilterCustNo.Text), "'", "''") & "%"
            Dim vl_VendNo As String = Replace(Trim(m_FilterVendNo.Text), "'", "''") & "%"
            Dim vl_Catalog As String = Replace(Trim(m_FilterCatalog.Text), "'", "''") & "%"
            Dim vl_SubCatalog As String = Replace(Trim(m_FilterSubCatalog.Text), "'", "''") & "%"
            Dim vl_ItemType As String = Replace(Trim(m_FilterItemType.Text), "'", "''") & "%"
            Dim vl_UsedFilter As Boolean = False
            ' A length above 1 means the user typed something, because an empty box still yields
            ' the bare "%" of length 1.
            If Len(vl_CustNo) > 1 Or Len(vl_VendNo) > 1 Or Len(vl_Catalog) > 1 Or Len(vl_SubCatalog) > 1 Or Len(vl_ItemType) > 1 Then
                vl_UsedFilter = True
            End If
            Dim vl_OrFilter As String = ""
            If vl_UsedFilter = True Then
                If Len(vl_CustNo) > 1 Then vl_OrFilter &= " AND " & "c_custno LIKE '" & vl_CustNo & "'"
                If Len(vl_VendNo) > 1 Then vl_OrFilter &= " AND " & "c_vendno LIKE '" & vl_VendNo & "'"
                If Len(vl_Catalog) > 1 Then vl_OrFilter &= " AND " & "c_catalog1 LIKE '" & vl_Catalog & "'"
                If Len(vl_SubCatalog) > 1 Then vl_OrFilter &= " AND " & "c_catalog2 LIKE '" & vl_SubCatalog & "'"
                If Len(vl_ItemType) > 1 Then vl_OrFilter &= " AND " & "c_itemtype LIKE '" & vl_ItemType & "'"
                ' Each piece starts with " AND ", so Trim leaves "AND ..." ready to follow the
                ' date clause, and the ")" closes the parenthesis that clause opens.
                vl_OrFilter = Trim(vl_OrFilter) & ")"
            Else
                vl_OrFilter = ")"
            End If
            vl_UsedFilter = True '**** Always On *****
            Dim vl_strFilter As String = ""  ' Primary filter
            Dim vl_strFilter1 As String = "" '   Backup filter
            vl_strFilter = "(c_custno LIKE '" & vl_CustNo & "' AND c_vendno LIKE '" & vl_VendNo & "' AND c_catalog1 LIKE '" & vl_Catalog & "' AND c_catalog2 LIKE '" & vl_SubCatalog & "' AND c_itemtype LIKE '" & vl_ItemType & "')"
            vl_strFilter1 = "(c_itemno NOT LIKE 'XXZXZXZX')"
            ' The Active box selects c_active True or False, and the Within Date box selects
            ' c_enddate >= now when checked or <= now when unchecked. The date is concatenated
            ' into the expression as text. Example: both boxes checked with Cust No "AB" gives
            ' "(c_active = True AND c_enddate >= '<now>' AND c_custno LIKE 'AB%')".
            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And m_FilterCheckBoxWithInDate.CheckState = CheckState.Checked Then
                vl_strFilter = "(c_active = True AND c_enddate >= '" & vl_todayDate & "' " & vl_OrFilter
            End If
            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And m_FilterCheckBoxWithInDate.CheckState = CheckState.Unchecked Then
                vl_strFilter = "(c_active = True AND c_enddate <= '" & vl_todayDate & "' " & vl_OrFilter
            End If
            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And m_FilterCheckBoxWithInDate.CheckState = CheckState.Checked Then
                vl_strFilter = "(c_active = False AND c_enddate >= '" & vl_todayDate & "' " & vl_OrFilter
            End If
            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And m_FilterCheckBoxWithInDate.CheckState = CheckState.Unchecked Then
                vl_strFilter = "(c_active = False AND c_enddate <= '" & vl_todayDate & "' " & vl_OrFilter
            End If
            If vl_UsedFilter = True Then
                DiscountBindingSource.Filter = vl_strFilter
            Else
                DiscountBindingSource.Filter = vl_strFilter1
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub TrdLoadTables()
        ' The table is cleared first so the merge replaces the old rows rather than adding to
        ' them.
        CustomerDataSet.Discount.Clear()
        ' Character 3 becomes "y" to request the Discount merge, character 13 is kept from the
        ' previous value, and character 14 becomes "L" to mark a load.
        m_DataTablesUpd = "12y456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        p_ProGressBar(True, "Loading Customer Data...", 7)
        ' The Customer dataset is requested with "Discount" in the fourth table slot, "na" in the
        ' other slots, and the operation "Load".
        LoadDataThread1.WhatThread("Customer", "na", "na", "Discount", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' This runs on the UI thread. Only a load result is stored and merged, but the running
        ' flag is cleared either way so Load and Refresh can start again.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        v_cThreadRunning(1) = False
    End Sub
    ''' <summary>
    ''' On a load error the flag is cleared, the progress bar is hidden, the failing table is named,
    ''' and the form closes.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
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
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' BeginInvoke returns at once, so the thread that raised the event is not held while the
        ' form handles it.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finalizing Customer Load...", 0)
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            ' The rows are merged into the bound table, and then the clone is emptied so its copy
            ' is not kept alongside.
            CustomerDataSet.Discount.Merge(m_DataSetClone1.Tables("Discount"))
            m_DataSetClone1.Tables("Discount").Clear()
            DiscountDataGridView.Refresh()
            ' SetFilter is called again so the date cutoff is recomputed against the time of this
            ' load.
            SetFilter()
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False
        CmdsOnOff(True, False, True, False)
        If cFirstRun = True Then
            ' On the first run the "Working...." label is blanked.
            m_Working.Text = ""
        End If
        v_WorkProGressBar.Hide()
    End Sub
End Class
