Imports System.Windows.Forms

''' <summary>
''' Loads the Inventory table through LoadDataThreadRpt1, shows it sorted by allocation, and on
''' Reset asks the same loader for a 'SubUpdate' run whose result is merged back and counted. Work
''' starts in TrdLoadTables or TrdLoadSubTables, which stamp m_DataTablesUpd and show the progress
''' bar. The loader's events are passed to the UI thread, where m_CompleteHandle reads character 14
''' of m_DataTablesUpd to choose TrdMergeTables ('L') or TrdMergeSubTables ('S').
''' DeclareSystemVar.v_cThreadRunning(1) is checked before each start and cleared by the complete,
''' error and cancel handlers. vp_AllowSaveAll is set only when a recalculation reports updated
''' rows, and it gates Save All, Reset, Refresh and closing.
''' </summary>
Public Class InventoryAloc
    '
    'Load Data Set to DataGridView =====================================================================================================
    Dim vp_AllowSaveAll As Boolean = False    ' Will control the code execution for all buttons depending on whether a record has been updated or deleted and has not been saved
    Dim vp_TotCnt As Integer = 0           ' Variable used to hold total record count
    Dim vp_TotPro As Integer = 0           ' Variable used to hold total records processed
    Dim vp_TotUpd As Integer = 0           ' Variable used to hold total records updated
    '
    Private m_DataSetClone1 As System.Data.DataSet
    ''' <summary>
    ''' Both clone fields are set in m_CompleteHandle; the merge methods read only the Inventory
    ''' table of m_DataSetClone1.
    ''' </summary>
    Private m_DataSetClone2 As System.Data.DataSet
    '
    Dim m_DataTablesUpd As String = "123456789012TL" ' Hold Field if Master and or Details tables have to be update. el = Loader; TL = First Run Table Loaded

    ''' <summary>
    ''' Refuses to open while DeclareSystemVar.v_cThreadRunning(1) is set; the Close here comes
    ''' before any load, so vp_AllowSaveAll is still False and FormClosing does not prompt.
    ''' </summary>
    Private Sub InventoryAloc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ----------------------------------------------------------------
        ' CODE TO LOAD DATA SET INTO BINDING SOURCE GOES HERE
        ' ----------------------------------------------------------------
        If DeclareSystemVar.v_cThreadRunning(1) = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_ThreadRunMessage
            DeclareSystemVar.v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        FormHeader.Text = "Inventory Allocation"
        ' The loaders keep character 13 ('T') and later pass it to TrdMergeTables as the first-run
        ' flag; character 14 picks which merge m_CompleteHandle runs.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub

    ''' <summary>
    ''' Counts rows by walking Rows, which also holds rows marked Deleted, then sorts the grid by
    ''' c_aloc descending so the largest allocations show first.
    ''' </summary>
    Private Sub LoadData()
        ' ----------------------------------------------------------------
        ' CODE TO LOAD DATA SET INTO BINDING SOURCE GOES HERE
        ' ----------------------------------------------------------------

        Dim dtTable As DataTable = InventoryDataSet.Inventory
        Dim drRow As DataRow
        '
        vp_TotCnt = 0
        For Each drRow In dtTable.Rows
            vp_TotCnt = vp_TotCnt + 1
        Next
        '
        InventoryBindingSource.Sort = "c_aloc desc"
        InventoryDataGridView.Refresh()
    End Sub

    ''' <summary>
    ''' OnOff drives navigation, Refresh, the grid and the starting state of Save All, and
    ''' OnOffReset sets Reset. vp_AllowSaveAll then overrides one of them: with no pending changes
    ''' Save All is forced off, and with pending changes Reset is forced off, so the two are never
    ''' both enabled after this call. For example, (True, False, True, False) with vp_AllowSaveAll
    ''' True leaves Save All on and Reset off.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffReset As Boolean, ByVal OnOffCancel As Boolean)
        ' Put Navigator Buttons under control
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        CmdReset.Enabled = OnOffReset
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        Else
            CmdReset.Enabled = False
        End If
        BindingNavigatorPositionItem.Enabled = OnOff
        InventoryDataGridView.Enabled = OnOff
    End Sub

    ''' <summary>
    ''' After a Yes, pushes InventoryDataSet through TableAdapterManager, whose only adapter that is
    ''' not Nothing is InventoryTableAdapter, so only Inventory rows are written. On an exception
    ''' the message is shown and FindUpdErrors names the first failing row.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        '' SAVE BUTTON USED OUTSIDE THE NAVIGATOR
        ' -----------------------------------------------------------------------------------------------------------------
        DeclareSystemVar.v_Msg = DeclareSystemVar.v_SaveMessage
        DeclareSystemVar.v_MsgIcon = 3
        p_GetYesNo()
        If DeclareSystemVar.v_ans = "Yes" Then
            Try
                p_ProGressBar(True, "Updating Inventory Allocation Data...", 3)
                p_ProGressBar(False, "Updating Inventory Allocation Update...", 0)
                TableAdapterManager.UpdateAll(InventoryDataSet)
                p_ProGressBar(False, "Finalizing Inventory Allocation Update...", 0)
                DeclareSystemVar.v_WorkProGressBar.Hide()
            Catch ex As Exception
                ' Didn't work
                DeclareSystemVar.v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                FindUpdErrors()
            End Try
            '
            vp_AllowSaveAll = False
            ' Reached whether or not UpdateAll threw, so a failed save also clears the pending
            ' flag, turning Save All off and Reset back on.
            CmdsOnOff(True, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' With pending changes the user must confirm discarding them, and any answer other than No
    ''' goes ahead. The running-thread check comes after that prompt, and the flag string is reset
    ''' so the refresh behaves like the initial load.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        '' REFRESH BUTTON USED OUTSIDE THE NAVIGATOR
        ' -----------------------------------------------------------------------------------------------------------------
        If vp_AllowSaveAll = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_RefreshMessage
            DeclareSystemVar.v_MsgIcon = 2
            p_GetYesNo()
            If DeclareSystemVar.v_ans = "No" Then
                Exit Sub
            End If
        End If
        '
        If DeclareSystemVar.v_cThreadRunning(1) = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_ThreadRunMessage
            DeclareSystemVar.v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        '
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub

    ''' <summary>
    ''' Scans Inventory, and scans BomKit only if Inventory had no row errors. It reports just the
    ''' first row whose HasErrors is set; if neither table has one, no message is shown.
    ''' </summary>
    Private Sub FindUpdErrors()
        '---------------------------------------------------------------------------------------------------------------------------------
        'Try and find records that were not updated
        Dim vl_error As Boolean = False
        ' Get row error for Inventory
        Dim dtTable As DataTable = InventoryDataSet.Inventory
        Dim drRow As DataRow
        For Each drRow In dtTable.Rows
            If drRow.HasErrors Then
                DeclareSystemVar.v_Msg = "Item Number (Inventory) " & drRow.Item("c_itemno")
                vl_error = True
                Exit For
            End If
        Next
        If vl_error = False Then
            Dim dtTable2 As DataTable = InventoryDataSet.BomKit
            Dim drRow2 As DataRow
            For Each drRow2 In dtTable2.Rows
                If drRow2.HasErrors Then
                    DeclareSystemVar.v_Msg = "Item Number (BOM and Kit) " & drRow2.Item("c_itemno")
                    vl_error = True
                    Exit For
                End If
            Next
        End If
        If vl_error = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_Msg & vbCrLf & "All session changes will be lost..."
            DeclareSystemVar.v_MsgIcon = 1
            p_GetOkOnly()
        End If
    End Sub

    ''' <summary>
    ''' Me.Close calls from the error and cancel handlers also pass through this check, so unsaved
    ''' recalculated figures can still keep the form open.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Check if there are changes that have not been saved yet
        If vp_AllowSaveAll = True Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_ExitMessage
            DeclareSystemVar.v_MsgIcon = 2
            p_GetYesNo()
            If DeclareSystemVar.v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing while vp_AllowSaveAll is True, so a recalculation cannot start over unsaved
    ''' results; TrdLoadSubTables sizes its progress bar from vp_TotCnt as counted by the last
    ''' LoadData.
    ''' </summary>
    Private Sub CmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdReset.Click
        If vp_AllowSaveAll = False Then
            If DeclareSystemVar.v_cThreadRunning(1) = True Then
                DeclareSystemVar.v_Msg = DeclareSystemVar.v_ThreadRunMessage
                DeclareSystemVar.v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If
            m_Working.Text = "Working...."
            TrdLoadSubTables("keyid", "D")
        End If
    End Sub
    ' Multi Threaded code starts here ::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::
    Private Sub TrdLoadTables()
        ' Load Main Tables
        m_DataTablesUpd = "1234567y9012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        ' Setting character 8 to 'y' just above is what makes TrdMergeTables merge the Inventory
        ' clone. WhatThread receives the form name, 'Inventory' and the 'Load' mode, with 'na' in
        ' the remaining positions.
        p_ProGressBar(True, "Loading Inventory Data...", 3)
        LoadDataThreadRpt1.WhatThread("InventoryAloc", "na", "na", "na", "na", "na", "na", "na", "Inventory", "na", "na", "na", "Load")
    End Sub

    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        ' Load related tables depending on the cFileID
        Dim vl_nbrKeys As Integer = 0
        ' CInt rounds, to even on halves, and the check below turns the result into whole
        ' thousands. With 2,600 rows CInt gives 3, and 3,000 > 2,600 drops it to 2; with 2,500
        ' rows it rounds to 2 and stays. Either way the progress bar gets vl_nbrKeys + 5 = 7
        ' steps.
        vl_nbrKeys = CInt(vp_TotCnt / 1000)
        If vl_nbrKeys < 0 Then
            vl_nbrKeys = 0
        ElseIf (vl_nbrKeys * 1000) > vp_TotCnt Then
            vl_nbrKeys = vl_nbrKeys - 1
        End If
        ' Passes the formatted total under index 12 and 0 under index 11; index 11 is the value
        ' TrdMergeSubTables later reads back into vp_TotUpd.
        p_PassValuesC(12, vp_TotCnt.ToString("N0"))
        p_PassValuesI(11, 0)
        ' Only 'D', after trimming, starts a run; any other cFileID shows no progress bar and
        ' starts nothing.
        If Trim(cFileID) = "D" Then
            ' The trailing 'S' routes completion to TrdMergeSubTables instead of TrdMergeTables.
            m_DataTablesUpd = "1234567y9012" & Mid(m_DataTablesUpd, 13, 1) & "S"
            p_ProGressBar(True, "Loading Inventory for Recalculate - Inventory...", vl_nbrKeys + 5)
            LoadDataThreadRpt1.WhatThread("InventoryAloc", "na", "na", "na", "na", "na", "na", "na", "Inventory", "na", "na", "na", "SubUpdate")
        End If
    End Sub

    ' Multi Threaded Reports code
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. Character 14 holds one letter, so at most one
    ''' merge runs, and v_cThreadRunning(1) is cleared afterwards even if neither matches.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            ' Both callers reset the field to end in 'TL' before loading, so character 13 is 'T'
            ' and the first-run block runs after each full load.
            TrdMergeTables(Mid(m_DataTablesUpd, 13, 1) = "T")
        End If
        '
        If Mid(m_DataTablesUpd, 14, 1) = "S" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            TrdMergeSubTables()
        End If
        DeclareSystemVar.v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' Clears the running flag and hides the progress bar before the message, since no merge will
    ''' run to do it.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        DeclareSystemVar.v_cThreadRunning(1) = False
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub m_CancelHandle()
        DeclareSystemVar.v_cThreadRunning(1) = False
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' BeginInvoke queues m_CompleteHandle on the form's UI thread and returns at once, so the
        ' thread raising the event never touches the grid or its bound DataSets directly.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    ''' <summary>
    ''' Passes False and 0, the same form this file uses for every progress update after the bar is
    ''' first shown with True.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' Merges only when character 8 is 'y', which both loaders set. Merge combines rows into the
    ''' bound table, matching on primary key where the table has one. The clone is cleared
    ''' afterwards, and the Orders and other Inventory tables are emptied so only the Inventory
    ''' table keeps data.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finalizing Inventory Load...", 0)
        ' Clean Master and Details Transaction Data Tables, this code will need to be modified for different projects
        If Mid(m_DataTablesUpd, 8, 1) = "y" Then
            ' Merge data loaded into Dataset
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            m_DataSetClone1.Tables("Inventory").Clear()
            ' Load Master Grid 1
            LoadData()
        End If
        ' Clean Existing Tables - needs to be modified by project
        OrdersDataSet.Clear()
        InventoryDataSet.Master.Clear()
        InventoryDataSet.Details.Clear()
        InventoryDataSet.BomKit.Clear()
        InventoryDataSet.Adjust.Clear()
        '
        p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False
        ' A load discards any pending state: Save All goes off and Reset on, until a recalculation
        ' reports updates.
        CmdsOnOff(True, False, True, False)
        '
        If cFirstRun = True Then
            ' This code will be executed the first time after the data has been loaded
            m_Working.Text = ""
            vp_TotPro = 0
            vp_TotUpd = 0
            ' N0 adds group separators without decimals, so 12345 shows as 12,345 under an en-US
            ' culture.
            m_TotCnt.Text = vp_TotCnt.ToString("N0")
            m_TotPro.Text = vp_TotPro.ToString("N0")
            m_TotUpd.Text = vp_TotUpd.ToString("N0")
        End If
        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub

    ''' <summary>
    ''' Does the same merge and clean-up as TrdMergeTables, then reads the updated count back. When
    ''' that count is above zero it sets vp_AllowSaveAll, so CmdsOnOff enables Save All and disables
    ''' Reset.
    ''' </summary>
    Private Sub TrdMergeSubTables()
        p_ProGressBar(False, "Finalizing Inventory Aloc Recalculate Update...", 0)
        ' Clean Master and Details Transaction Data Tables, this code will need to be modified for different projects
        If Mid(m_DataTablesUpd, 8, 1) = "y" Then
            ' Merge data loaded into Dataset
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            m_DataSetClone1.Tables("Inventory").Clear()
            ' Load Grid
            LoadData()
        End If
        'Clean Main Data Tables =========================================================================================
        OrdersDataSet.Clear()
        InventoryDataSet.Master.Clear()
        InventoryDataSet.Details.Clear()
        InventoryDataSet.BomKit.Clear()
        InventoryDataSet.Adjust.Clear()

        '
        p_ProGressBar(False, "Completed Process......", 0)
        ' A zero result leaves vp_AllowSaveAll unchanged; Reset only starts a run while it is
        ' False, so it stays False.
        vp_TotUpd = f_ReturnValuesI(11, 1)
        If vp_TotUpd > 0 Then
            vp_AllowSaveAll = True
        End If
        m_Working.Text = "Done"
        CmdsOnOff(True, False, True, False)
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        m_TotPro.Text = vp_TotPro.ToString("N0")
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub
End Class
