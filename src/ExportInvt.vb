Imports System.Data
Imports System.Data.SqlClient
Imports EvmeRel.DeclareSystemVar
''' <summary>
''' Shows inventory in a read-only grid that staff narrow with filters and copy from, and lets some
''' users pass the listed items to a global item-number rename form. Loading starts in
''' TrdLoadTables, which asks LoadDataThreadRpt1 to fill the Inventory table on a worker thread. The
''' component's completion, error, progress and cancel events are marshalled back to the UI thread
''' through BeginInvoke and a delegate. On success, TrdMergeTables merges the loaded table into
''' InventoryDataSet and reapplies the filter built by SetFilter. The global slot
''' v_cThreadRunning(1) marks a load in progress; it is cleared by the completion, error and cancel
''' handlers.
''' </summary>
Public Class ExportInvt
    Private vp_AllowSaveAll As Boolean = False
    Private vp_TotCnt As Integer = 0
    Private vp_TotPro As Integer = 0
    Private vp_TotUpd As Integer = 0
    Private RenameInVentDataSetClone As DataSet
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Position flags for the load cycle: character 8 'y' asks TrdMergeTables to merge Inventory,
    ''' character 13 'T' marks a first run, and character 14 'L' tells m_CompleteHandle the result
    ''' is a load.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    Private Sub InventoryAloc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        p_GridCopyKeys(InventoryDataGridView)
        ' Another load already holds the shared thread slot, so the form tells the user and closes
        ' instead of starting a second load.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call Main.p_GetOkOnly()
            Me.Close()
            Return
        End If

        m_RenameItemNoLink.Enabled = False
        ' The rename link stays disabled unless the client license or the selected user name
        ' matches these fixed values.
        If v_ClientLicenseID = "001248" Or Mid(v_UserSelName, 5, 16) = "ElmeTra Software" Then
            m_RenameItemNoLink.Enabled = True
        End If
        m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked
        m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked

        FormHeader.Text = "Export Inventory"

        ' Clone copies only the schema, so the rename form gets a dataset of the same shape with
        ' no rows.
        RenameInVentDataSetClone = InventoryDataSet.Clone
        RenameInVentDataSetClone.Clear()

        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables()
    End Sub

    Private Sub ExportInvt_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        C_keyidTextBox.Visible = False
    End Sub

    ''' <summary>
    ''' Sets the navigator buttons, the position box and the grid from OnOff alone, so the user
    ''' can't browse while a load is running.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffReset As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        BindingNavigatorPositionItem.Enabled = OnOff
        InventoryDataGridView.Enabled = OnOff
    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        ' Refresh is refused while the shared slot shows a load in progress, for the same reason
        ' as on form load.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call Main.p_GetOkOnly()
            Return
        End If
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables()
    End Sub

    ''' <summary>
    ''' Reports the first row with errors, checking Inventory before BomKit, then warns that session
    ''' changes will be lost.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim t_FoundError As Boolean = False
        Dim t_InvTable As DataTable = InventoryDataSet.Inventory
        For Each t_Row As DataRow In t_InvTable.Rows
            If t_Row.HasErrors Then
                v_Msg = "Item Number (Inventory) " & t_Row("c_itemno")
                t_FoundError = True
                Exit For
            End If
        Next
        If Not t_FoundError Then
            Dim t_BomTable As DataTable = InventoryDataSet.BomKit
            For Each t_Row As DataRow In t_BomTable.Rows
                If t_Row.HasErrors Then
                    v_Msg = "Item Number (BOM and Kit) " & t_Row("c_itemno")
                    t_FoundError = True
                    Exit For
                End If
            Next
        End If
        If t_FoundError Then
            v_Msg += vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            Call Main.p_GetOkOnly()
        End If
    End Sub

    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' vp_AllowSaveAll is set to False by TrdMergeTables, so after a load this yes/no prompt is
        ' skipped and the form closes directly.
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call Main.p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in a filter box and on every checkbox click, so the grid is
    ''' refiltered as the user types.
    ''' </summary>
    Private Sub Any_Filter_TextChanged(sender As Object, e As EventArgs) Handles m_FilterVendNo.TextChanged, m_FilterCatalog.TextChanged, m_FilterType2.TextChanged, m_FilterType.TextChanged, m_FilterClass.TextChanged, m_FilterCheckBoxDisc.Click, m_FilterCheckBoxNonStock.Click
        Call SetFilter()
    End Sub

    Private Sub SetFilter()
        Try
            ' Single quotes are doubled so typed text can't end the quoted LIKE literal, and a
            ' trailing % makes each box a prefix match.
            Dim t_Class As String = Replace(Trim(m_FilterClass.Text), "'", "''") & "%"
            Dim t_VendNo As String = Replace(Trim(m_FilterVendNo.Text), "'", "''") & "%"
            Dim t_Catalog As String = Replace(Trim(m_FilterCatalog.Text), "'", "''") & "%"
            Dim t_Type As String = Replace(Trim(m_FilterType.Text), "'", "''") & "%"
            Dim t_Type2 As String = Replace(Trim(m_FilterType2.Text), "'", "''") & "%"
            Dim t_AnyFilter As Boolean = False
            ' A length above 1 means the box held text, because an empty box leaves only the "%".
            If Len(t_Class) > 1 Or Len(t_VendNo) > 1 Or Len(t_Catalog) > 1 Or Len(t_Type) > 1 Or Len(t_Type2) > 1 Then
                t_AnyFilter = True
            End If
            Dim t_Where As String = ""
            If t_AnyFilter Then
                If Len(t_Class) > 1 Then
                    t_Where = t_Where & " AND c_class LIKE '" & t_Class & "'"
                End If
                If Len(t_VendNo) > 1 Then
                    t_Where = t_Where & " AND c_vendno LIKE '" & t_VendNo & "'"
                End If
                If Len(t_Catalog) > 1 Then
                    t_Where = t_Where & " AND c_catalog LIKE '" & t_Catalog & "'"
                End If
                If Len(t_Type) > 1 Then
                    t_Where = t_Where & " AND c_type LIKE '" & t_Type & "'"
                End If
                If Len(t_Type2) > 1 Then
                    t_Where = t_Where & " AND c_type2 LIKE '" & t_Type2 & "'"
                End If
                ' Example: Class "MO" with the other boxes empty gives "AND c_class LIKE 'MO%')".
                ' Its closing parenthesis ends the group that the checkbox branch below opens.
                t_Where = Trim(t_Where) & ")"
            Else
                ' With no text filter only the parenthesis is added, so only the two stock flags
                ' restrict the rows.
                t_Where = ")"
            End If
            t_AnyFilter = True
            Dim t_Filter As String = ""
            Dim t_NoFilter As String = ""
            t_Filter = "(c_class LIKE '" & t_Class & "' AND c_vendno LIKE '" & t_VendNo & "' AND c_catalog LIKE '" & t_Catalog & "' AND c_type LIKE '" & t_Type & "' AND c_type2 LIKE '" & t_Type2 & "')"
            t_NoFilter = "(c_itemno NOT LIKE 'XXZXZXZX')"
            ' Each of the four checkbox combinations selects one exact discontinued/non-stock
            ' pair. Unchecked shows False, so discontinued and non-stock items are hidden by
            ' default.
            If m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked And m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked Then
                t_Filter = "(c_discontinued = False AND c_nonstock = False " & t_Where
            End If
            If m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked And m_FilterCheckBoxNonStock.CheckState = CheckState.Checked Then
                t_Filter = "(c_discontinued = False AND c_nonstock = True " & t_Where
            End If
            If m_FilterCheckBoxDisc.CheckState = CheckState.Checked And m_FilterCheckBoxNonStock.CheckState = CheckState.Checked Then
                t_Filter = "(c_discontinued = True AND c_nonstock = True " & t_Where
            End If
            If m_FilterCheckBoxDisc.CheckState = CheckState.Checked And m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked Then
                t_Filter = "(c_discontinued = True AND c_nonstock = False " & t_Where
            End If
            If t_AnyFilter Then
                ' BindingSource.Filter uses DataView expression syntax. It hides rows in the grid
                ' and leaves the DataTable unchanged.
                InventoryBindingSource.Filter = t_Filter
            Else
                InventoryBindingSource.Filter = t_NoFilter
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub m_RenameItemNoLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_RenameItemNoLink.LinkClicked
        v_Msg = "This will Rename ALL Item Numbers listed within current datagrid! Are you sure? Call the Rename ALL Item Numbers"
        v_MsgIcon = 2
        Call Main.p_GetYesNo()
        If v_ans <> "No" Then
            m_Working.Text = "Working... please wait..."
            ' Clears any rows from an earlier rename so that only the currently listed items are
            ' passed on.
            RenameInVentDataSetClone.Clear()
            Dim t_RecCnt As Integer = InventoryBindingSource.Count
            If t_RecCnt = 0 Then
                m_Working.Text = ""
                v_Msg = "No Inventory records found to rename..."
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Return
            End If
            ' The array has t_RecCnt + 1 slots and is used from index 1. For 3 listed rows, slots
            ' 1 to 3 hold the key ids.
            Dim t_KeyIds(t_RecCnt) As Object
            InventoryBindingSource.MoveFirst()
            Dim t_SubTable As DataTable
            Dim t_InvTable As DataTable
            Dim t_KeyId As String
            Dim t_NoneFound As Boolean
            For i As Integer = 1 To t_RecCnt
                ' The key id is read through the hidden text box bound to c_keyid, which follows
                ' the binding source's current row as it moves.
                t_KeyIds(i) = Trim(C_keyidTextBox.Text)
                ' Leaves the loop before MoveNext on the last row, since there is no row after it.
                If i >= t_RecCnt Then
                    Exit For
                End If
                InventoryBindingSource.MoveNext()
            Next
            t_SubTable = RenameInVentDataSetClone.Tables("SubInvtList")
            t_InvTable = InventoryDataSet.Inventory
            t_KeyId = ""
            t_NoneFound = True
            For j As Integer = 1 To t_RecCnt
                ' A blank key ends the scan, so any rows listed after it are not passed on.
                If Trim(CStr(t_KeyIds(j))) = "" Then
                    Exit For
                End If
                t_KeyId = Trim(CStr(t_KeyIds(j)))
                For Each t_Row As Object In t_InvTable.Rows
                    ' Late-bound lookup: each filtered key is matched against the rows of the
                    ' unfiltered Inventory table, and the first match is copied into the clone's
                    ' SubInvtList.
                    If t_Row.c_keyid = t_KeyId Then
                        t_SubTable.ImportRow(t_Row)
                        t_NoneFound = False
                        Exit For
                    End If
                Next
            Next
            m_Working.Text = ""
            If t_NoneFound Then
                v_Msg = "No Inventory records was loaded to be rename..."
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Return
            End If
            ' The rename form is modal and is disposed by Using once it closes.
            Using t_RenameForm As New ReNameItemGlobal
                t_RenameForm.ReceiveVars(RenameInVentDataSetClone)
                t_RenameForm.TopLevel = True
                t_RenameForm.ShowDialog()
            End Using
            RenameInVentDataSetClone.Clear()
            ' A "Good" return value is treated as a completed rename. The grid is not reloaded
            ' here; the user is asked to press Refresh.
            If Main.f_ReturnValuesC(New String() {CStr(0), CStr(20)}) = "Good" Then
                v_Msg = "System indicates that you Updated the Rename ALL Item Numbers, you should Refresh here to load the changes..."
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
            End If
        End If
    End Sub

    Private Sub TrdLoadTables()
        ' Example: "123456789012TL" becomes "1234567y9012TL". Character 8 becomes 'y' to request
        ' the merge, the previous character 13 is kept, and 'L' marks a load.
        m_DataTablesUpd = "1234567y9012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Call Main.p_ProGressBar(True, "Loading Inventory Data...", 3)
        ' Only the Inventory slot names a table and the last argument requests a load. The result
        ' comes back through the LoadDataSetComplete event.
        LoadDataThreadRpt1.WhatThread("InventoryAloc", "na", "na", "na", "na", "na", "na", "na", "Inventory", "na", "na", "na", "Load")
    End Sub

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' Runs on the UI thread through BeginInvoke. Only the first clone carries the table that
        ' TrdMergeTables reads.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            Dim t_FirstRun As Boolean
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                t_FirstRun = True
                Call TrdMergeTables(t_FirstRun)
            Else
                t_FirstRun = False
                Call TrdMergeTables(t_FirstRun)
            End If
        End If
        ' The shared slot is freed after merging, so a new Refresh or form load can proceed.
        v_cThreadRunning(1) = False
    End Sub

    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        ' Frees the shared slot before showing the message, so closing the form doesn't leave
        ' other forms blocked.
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call Main.p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call Main.p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call Main.p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' These events are raised on the loader's thread. BeginInvoke posts the work to the form's
        ' thread, because controls and bound data may only be touched there.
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

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Call Main.p_ProGressBar(False, "Finalizing Inventory Load...", 0)
        If Mid(m_DataTablesUpd, 8, 1) = "y" Then
            ' Clearing before Merge replaces the rows instead of merging into the old ones. The
            ' clone's table is then emptied to release its copy of the rows.
            InventoryDataSet.Inventory.Clear()
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            m_DataSetClone1.Tables("Inventory").Clear()
            ' The merge resets the view, so the current filter boxes are applied again to the new
            ' rows.
            Call SetFilter()
        End If
        Call Main.p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False
        Call CmdsOnOff(True, False, True, False)
        If cFirstRun Then
            m_Working.Text = ""
        End If
        v_WorkProGressBar.Hide()
    End Sub

End Class
