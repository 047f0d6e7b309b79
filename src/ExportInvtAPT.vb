Imports System.Threading
Imports CustomReports

''' <summary>
''' Form that has LoadDataThreadRpt1 fill Inventory off the UI thread, merges the returned rows into
''' the bound InventoryDataSet on the UI thread, and narrows the grid with a BindingSource filter
''' rebuilt after every filter edit.
''' </summary>
Public Class ExportInvtAPT
    Inherits System.Windows.Forms.Form

#Region "{Global Variables}"

    '*  Declare Module Level(Public) Variables here as Public v_ ********************* 
    '*  Declare Main Common Program Variables in Module MainModule ****************

    'Variables and Objeccts...
    Private vp_AllowSaveAll As Boolean = False

    'These are Counters for the Progress and Completion Bar Controls...
    Private vp_TotCnt As Integer = 0
    Private vp_TotPro As Integer = 0
    Private vp_TotUpd As Integer = 0

    'Needed for LoadDataThreadRpt Objects...
    Private RenameInVentDataSetClone As DataSet
    ''' <summary>
    ''' Holds the first DataSet passed to the completion handler; TrdMergeTables reads its Inventory
    ''' table and then empties it.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Flag string read by position: character 8 "y" makes TrdMergeTables refill Inventory,
    ''' character 13 "T" marks a first run, and character 14 "L" makes the completion handler merge
    ''' at all.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

#End Region

#Region "{Form Load and Initilization}"

    ''' <summary>
    ''' Only one load may run at a time: the shared v_cThreadRunning(1) flag is cleared by the
    ''' completion, error and cancel handlers, so a busy flag closes the form before any data is
    ''' requested.
    ''' </summary>
    Private Sub InventoryAloc_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        p_GridCopyKeys(InventoryDataGridView)

        'Check to see if ANY other Threads are running before proceeding with form load...
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        ' Setting CheckState does not raise Click, so these lines do not call SetFilter; the
        ' filter is first applied after the merge.
        m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked
        m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked

        'Setup the Label Header Title
        FormHeader.Text = "Export Inventory - AppendTools Integration"

        ' Clone copies the DataSet schema without its rows.
        RenameInVentDataSetClone = Me.InventoryDataSet.Clone
        RenameInVentDataSetClone.Clear()

        ' TrdLoadTables keeps the "T" at position 13 of this value, so the load that follows
        ' counts as a first run.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

    End Sub

    Private Sub ExportInvtAPT_Shown(ByVal sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The key field is bound to c_keyid and follows the current row; it is hidden once the
        ' form is on screen.
        C_keyidTextBox.Visible = False
    End Sub

#End Region

#Region "{Enable/Disable CmdsOnOff}"

    'Disabling CmdsOnOff in this Form will Disable all Binding Navigator Buttons... 
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffReset As Boolean, ByVal OnOffCancel As Boolean)
        ' OnOff switches every navigator control and the grid together, so they are enabled or
        ' disabled as one.
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdRefresh.Enabled = OnOff

        BindingNavigatorPositionItem.Enabled = OnOff

        InventoryDataGridView.Enabled = OnOff

    End Sub

#End Region

#Region "{Refresh}"

    'Using the CmdRefresh Event Handler to call--
    Private Sub CmdRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdRefresh.Click

        'Check to see if ANY other Threads are running before proceeding with form load...
        If v_cThreadRunning(1) Then
            ' Unlike the guard in the Load handler, a busy flag here only warns and leaves the
            ' form open.
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' Resetting the flags makes a refresh follow the same path as the first load, including
        ' the "T" at position 13.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub

#End Region

#Region "{FindUpdErrors}"

    Private Sub FindUpdErrors()

        'This Subroutine will Check for Changes Errors in the Local DataSet, 
        'Before we attempt to Save Changes back to the Table!...

        Dim r As Boolean = False

        Dim InventorTable As DataTable = Me.InventoryDataSet.Inventory
        ' Stops at the first Inventory row with errors; BomKit rows are checked only when none is
        ' found, so at most one item number is reported.
        For Each InventorRow As DataRow In InventorTable.Rows
            If InventorRow.HasErrors Then
                v_Msg = "Item Number (Inventory) " & InventorRow("c_itemno")
                r = True
                Exit For
            End If
        Next

        If Not (r) Then
            Dim BomKitTable As DataTable = Me.InventoryDataSet.BomKit
            For Each BomKitRow As DataRow In BomKitTable.Rows
                If BomKitRow.HasErrors Then
                    v_Msg = "Item Number (BOM and Kit) " & BomKitRow("c_itemno")
                    r = True
                    Exit For
                End If
            Next
        End If

        If r Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

    End Sub

#End Region

#Region "{All FormClosing}"

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The shown code sets vp_AllowSaveAll only to False, after each merge; when it is True,
        ' answering No cancels the close and keeps the form open.
        If vp_AllowSaveAll Then

            '#########################################################################################
            ' FYI for QA Developers...
            ' This message appears when you close this Print Form when you have inputed changes 
            ' to the Form/Tables, Adjustments, Work Orders, Assemblies or BomKits and have not been 
            ' saved or you have not deleted the selected record(s) and exit the Form or any other 
            ' changes that are available.
            ' If Yes, 
            ' no Changes and no Deletes will be Saved or effected...
            '#########################################################################################
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If

        End If

    End Sub

#End Region

#Region "{Filters}"

    ''' <summary>
    ''' Text boxes fire on every keystroke and the check boxes on Click, so the filter is rebuilt
    ''' after each single change.
    ''' </summary>
    Private Sub Any_Filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_FilterClass.TextChanged, m_FilterVendNo.TextChanged, m_FilterCatalog.TextChanged, m_FilterCheckBoxNonStock.Click, m_FilterCheckBoxDisc.Click, m_FilterType.TextChanged, m_FilterType2.TextChanged
        SetFilter()
    End Sub

    Private Sub SetFilter()

        Dim r As Boolean = InventoryDataGridView.Enabled

        Try

            ' Each value is trimmed, single quotes are doubled so they stay inside the quoted
            ' literal, and "%" is appended for a prefix match; a blank box yields just "%", length
            ' 1.
            Dim sTmp As String = Replace(Trim(m_FilterClass.Text), "'", "''") & "%"
            Dim fTmp As String = Replace(Trim(m_FilterVendNo.Text), "'", "''") & "%"
            Dim eTmp As String = Replace(Trim(m_FilterCatalog.Text), "'", "''") & "%"
            Dim dTmp As String = Replace(Trim(m_FilterType.Text), "'", "''") & "%"
            Dim jTmp As String = Replace(Trim(m_FilterType2.Text), "'", "''") & "%"
            Dim k As Boolean = False

            ' A length greater than 1 means the box had at least one character before the "%" was
            ' added.
            If Len(sTmp) > 1 Or Len(fTmp) > 1 Or Len(eTmp) > 1 Or Len(dTmp) > 1 Or Len(jTmp) > 1 Then
                k = True
            End If

            Dim FilterXstring As String = ""
            ' Each typed field adds " AND column LIKE 'value%'"; the Trim drops the leading space
            ' and ")" closes the group opened in sFilter. Example: class "MO" alone gives "AND
            ' c_class LIKE 'MO%')".
            If k Then
                If Len(sTmp) > 1 Then
                    FilterXstring = FilterXstring & " AND c_class LIKE '" & sTmp & "'"
                End If
                If Len(fTmp) > 1 Then
                    FilterXstring = FilterXstring & " AND c_vendno LIKE '" & fTmp & "'"
                End If
                If Len(eTmp) > 1 Then
                    FilterXstring = FilterXstring & " AND c_catalog LIKE '" & eTmp & "'"
                End If
                If Len(dTmp) > 1 Then
                    FilterXstring = FilterXstring & " AND c_type LIKE '" & dTmp & "'"
                End If
                If Len(jTmp) > 1 Then
                    FilterXstring = FilterXstring & " AND c_type2 LIKE '" & jTmp & "'"
                End If
                FilterXstring = Trim(FilterXstring) & ")"
            Else
                ' With no text typed, only the flag tests remain, as in "(c_discontinued = False
                ' AND c_nonstock = False )".
                FilterXstring = ")"
            End If

            k = True

            Dim sFilter As String = ""
            Dim s0Filter As String = ""
            sFilter = "(c_class LIKE '" & sTmp & "' AND c_vendno LIKE '" & fTmp & "' AND c_catalog LIKE '" & eTmp & "' AND c_type LIKE '" & dTmp & "' AND c_type2 LIKE '" & jTmp & "')"
            s0Filter = "(c_itemno NOT LIKE 'XXZXZXZX')"

            ' The check boxes are two-state, so exactly one of these four branches builds sFilter.
            ' A checked box shows only rows with that flag True and an unchecked one only rows
            ' with it False; they select rather than add. Example: Disc checked, NonStock
            ' unchecked, class "MO" gives "(c_discontinued = True AND c_nonstock = False AND
            ' c_class LIKE 'MO%')".
            If m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked And m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked Then
                sFilter = "(c_discontinued = False AND c_nonstock = False " & FilterXstring
            End If

            If m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked And m_FilterCheckBoxNonStock.CheckState = CheckState.Checked Then
                sFilter = "(c_discontinued = False AND c_nonstock = True " & FilterXstring
            End If

            If m_FilterCheckBoxDisc.CheckState = CheckState.Checked And m_FilterCheckBoxNonStock.CheckState = CheckState.Checked Then
                sFilter = "(c_discontinued = True AND c_nonstock = True " & FilterXstring
            End If

            If m_FilterCheckBoxDisc.CheckState = CheckState.Checked And m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked Then
                sFilter = "(c_discontinued = True AND c_nonstock = False " & FilterXstring
            End If

            If k Then
                ' Assigning Filter makes the BindingSource re-evaluate its rows, which updates the
                ' grid and the navigator count.
                InventoryBindingSource.Filter = sFilter
                Exit Sub
            End If

            InventoryBindingSource.Filter = s0Filter

        Catch ex As Exception
            ' An expression the filter cannot parse is reported in a message box instead of
            ' propagating out of the event handler.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

#End Region

#Region "{Load Tables}"

    ''' <summary>
    ''' The flag rewrite sets position 8 to "y", keeps position 13 and forces position 14 to "L":
    ''' "123456789012TL" becomes "1234567y9012TL". The call returns at once and the result arrives
    ''' later through the LoadDataThreadRpt1 events.
    ''' </summary>
    Private Sub TrdLoadTables()

        'This Subroutine will Thread out the Loading of Data from Each table into Local variables...

        m_DataTablesUpd = "1234567y9012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        'Initialize the Progress Bar... 
        'Label (Message) Index Offset is 2...
        p_ProGressBar(True, "Loading Inventory Data...", 3)

        ' "Inventory" is the only table named in the request; every other slot is passed as "na".
        LoadDataThreadRpt1.WhatThread("InventoryAloc", "na", "na", "na", "na", "na", "na", "na", "Inventory", "na", "na", "na", "Load")

    End Sub

#End Region

#Region "{Manage Thread Events}"

    'Check for any Events and Handlers...
    'For any issues that are raised when trying to load data from Tables...
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        ' Runs on the UI thread through BeginInvoke, so the bound DataSet is changed on the thread
        ' that owns the grid.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then

            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2

            Dim xFirstRun As Boolean
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                xFirstRun = True
                TrdMergeTables(xFirstRun)
            Else
                xFirstRun = False
                TrdMergeTables(xFirstRun)
            End If
        End If

        ' Cleared whether or not a merge ran, so a later load or refresh passes the busy check.
        v_cThreadRunning(1) = False

    End Sub
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        ' Cleared first so the form does not close with the shared flag still set.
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

        v_cThreadRunning(1) = False

        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()

        Me.Close()

    End Sub

#End Region

#Region "{LoadDataThreadRpt Event Handlers}"

    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' These events come from the loading thread; BeginInvoke queues the handler on the form's
        ' thread and returns without waiting, so the loader is not blocked.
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

#End Region

#Region "{Post Handlers}"

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Inventory Load...", 0)

        If Mid(m_DataTablesUpd, 8, 1) = "y" Then
            ' Clearing first makes the loaded rows replace the previous set instead of being
            ' merged into it.
            Me.InventoryDataSet.Inventory.Clear()
            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            ' Empties the clone's table once its rows have been copied into the bound DataSet.
            m_DataSetClone1.Tables("Inventory").Clear()
            ' The rows were replaced, so the current filter is applied again to the new data.
            SetFilter()
        End If

        p_ProGressBar(False, "Completed Process......", 0)

        vp_AllowSaveAll = False
        ' Re-enables navigation, refresh and the grid now that the data is in place.
        CmdsOnOff(True, False, True, False)

        If cFirstRun Then
            ' The "Working...." label is blanked only on a first run; since every load and refresh
            ' resets position 13 to "T", each of them counts as one.
            m_Working.Text = ""
        End If

        v_WorkProGressBar.Hide()

    End Sub

#End Region

End Class
