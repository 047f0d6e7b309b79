''' <summary>
''' Lets staff pick old orders and remove them with their line items and linked records. LoadAllData
''' asks LoadDataThread1 to fill Master; the completion event is marshalled to the UI thread, merged
''' by TrdMergeTables, trimmed by ClearData and filtered by SetFilter. Ticking the RM checkbox
''' writes "D" or "K" into c_addon, and CalTotCF enforces the 45-order cap that gates Save All. Save
''' All copies the ticked rows into OrdersDataSetClone, reloads Master, Details and DetailKit, and
''' polls with Timer1 until v_cThreadRunning(1) clears. SubUpdate then marks and deletes rows and
''' queues tracking, inventory and print-queue entries in shared arrays, which are flushed only
''' after UpdateAll succeeds. m_DataTablesUpd tells the completion handler which tables to merge and
''' which merge routine to run.
''' </summary>
Public Class HostRemove

    ''' <summary>
    ''' True only while at least one order is ticked and the count is within 45; Refresh and closing
    ''' the form both ask before discarding ticks while it is set.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' False during every load and update; the grid dirty-state handler and the filter-type handler
    ''' do nothing until TrdMergeTables sets it back to True.
    ''' </summary>
    Dim vp_HasLoaded As Boolean = False
    ''' <summary>
    ''' Cleared while the dirty-state handler changes and commits cells, so that any nested firing
    ''' of the same event is ignored.
    ''' </summary>
    Dim vp_InputHasChgCell As Boolean = True
    ''' <summary>
    ''' When True, a finished save closes the form instead of reloading the orders.
    ''' </summary>
    Dim vp_ExitAfterSave As Boolean = False
    ''' <summary>
    ''' Schema-only copy of OrdersDataSet, so ImportRow can accept Master rows. Its Master table is
    ''' scratch space: ClearData uses it to rebuild Master, and CloneData uses it to hold the ticked
    ''' orders across the reload that comes before SubUpdate.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Taken from the Warehouse row whose c_sysid equals the first three characters of v_CompNo;
    ''' stays 1 when no row matches.
    ''' </summary>
    Dim vp_DefCopies As Short = 1
    ''' <summary>
    ''' Only slots 50 to 99 are used, each holding a trimmed order number followed by "Yes", "C" and
    ''' the copies text, as written by f_SetUpPrintUpd and read by SubUpdPrtQue.
    ''' </summary>
    Dim vp_DeletedCodes(700) As String
    ''' <summary>
    ''' Set by CalTotCF when more than 45 Master rows carry c_addon "D".
    ''' </summary>
    Dim vp_IsOverLimit As Boolean = False
    ''' <summary>
    ''' One-element array passed as the third argument to OrderUpdates.ReceiveVars.
    ''' </summary>
    Dim NoAry(0) As Object
    ''' <summary>
    ''' Counts Timer1 ticks while it waits for the loader; at the 500 ms interval set by Save All,
    ''' the limit of 600 ticks is about five minutes.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Chooses what a tick does once the loader is idle; "1" runs CmdSaveAll_SubUpdate2.
    ''' </summary>
    Dim vp_TimerCall As String = "1"
    ''' <summary>
    ''' Lets the tick handler switch Timer1 off on its next tick when the timer should no longer
    ''' run.
    ''' </summary>
    Dim vp_TimerOnOff As Boolean = False
    Dim vp_TimerCallPrint As Boolean = False

    Dim vp_KeyIDpointer As String = ""

    Private Sub HostWIP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        p_ContentDoubleClick(MasterDataGridView, AddressOf MasterDataGridView_CellContentDoubleClick)
        p_ContentClickDirty(MasterDataGridView, AddressOf MasterDataGridView_CurrentCellDirtyStateChanged)
        ' Slot 1 of v_cThreadRunning is shared with the loader; if a load is still running, the
        ' form refuses to open and closes itself before touching any data.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        p_ProGressBar(True, "Loading System Data...", 2)

        ' Clone copies only the table structure, giving empty tables with the same columns for
        ' ImportRow.
        OrdersDataSetClone = Me.OrdersDataSet.Clone
        OrdersDataSetClone.Clear()

        vp_AllowSaveAll = False
        CmdSaveAll.Enabled = False

        ' The default range runs from 90 days ago to 30 days ago and is matched against
        ' c_dterequire by SetFilter.
        m_From_DateTimePicker.Value = Date.Now.AddDays(-90)
        m_To_DateTimePicker.Value = Date.Now.AddDays(-30)
        m_ConfirmDateTimePicker.Value = Date.Now
        m_TotConfirmed.Text = "0"
        ' Index 0 maps to type "W" in SetFilter; the change event this raises is ignored because
        ' vp_HasLoaded is still False.
        m_FilterType.SelectedIndex = 0

        p_ProGressBar(False, "Loading System Data...", 1)

        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        With Me.SystemDataSet.Warehouse
            ' Stops at the first Warehouse row whose c_sysid matches the first three characters of
            ' v_CompNo.
            For Each row In .Rows
                If row.c_sysid = Mid(v_CompNo, 1, 3) Then
                    vp_DefCopies = row.c_ivcopy
                    Exit For
                End If
            Next
        End With

        p_ProGressBar(False, "Loading System Data...", 0)

        v_WorkProGressBar.Hide()

        ' Starts an asynchronous load, so Load returns before any orders arrive; the grid fills
        ' when m_CompleteHandle runs.
        LoadAllData()

    End Sub

    Private Sub LoadAllData()

        ' Blocks grid and filter events until the merge finishes.
        vp_HasLoaded = False
        ' Resets the flag string so that, after TrdLoadTables rewrites it, position 13 is "T" and
        ' position 14 is "L", which routes completion to TrdMergeTables(True).
        m_DataTablesUpd = "123456789012" & "TL"

        TrdLoadTables()

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click

        ' A reload clears Master, which drops every tick, so the user is asked first while ticks
        ' exist.
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        Try

            vp_HasLoaded = False
            LoadAllData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            v_WorkProGressBar.Hide()
        End Try

    End Sub

    Private Sub CmdSaveAll_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Lets CmdSaveAll_SubUpdate2 or the error and cancel handlers stop the polling on the next
        ' tick.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter = vp_TimerCounter + 1

        ' Keeps waiting while the reload is still running; after 600 ticks the wait ends with a
        ' timeout message and the form closes without saving.
        If v_cThreadRunning(1) = True Then
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
            End If
            Exit Sub
        End If

        ' Runs only after the loader has cleared v_cThreadRunning(1), which m_CompleteHandle does
        ' after the reloaded tables are merged.
        Select Case vp_TimerCall
            Case "1"
                Call CmdSaveAll_SubUpdate2()
            Case "2"
        End Select

    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        ' GetChar is 1-based, so this reads the 34th character of v_UsersOptions; "N" there blocks
        ' the removal.
        If GetChar(v_UsersOptions, 34) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = "After deleting orders, they cannot be recovered... Are you sure? Delete all of the orders"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        ' Shown before the password prompt; the expected password is read from f_ReturnValuesC(11,
        ' 1) only after this dialog returns.
        Using NextForm As New GLUpdates
            NextForm.ReceiveVars("GetPassword")
            NextForm.TopLevel = True
            NextForm.ShowDialog()
        End Using

        Dim tv_GoodPassword As String = f_ReturnValuesC(11, 1)
        Dim v_Question As String = "Please enter the Delete Password:"
        Dim v_Title As String = "Delete Security"
        Dim v_Default As String = ""
        ' The typed text must equal that value exactly; anything else ends the save with no data
        ' changed.
        If Not InputBox(v_Question, v_Title, v_Default) = tv_GoodPassword Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        vp_TimerCallPrint = False

        ' v_ans is set to "Yes" here, so the block below always runs once the password matches.
        v_ans = "Yes"
        If v_ans = "Yes" Then

            ' A running load would overwrite the tables that are about to be reloaded, so the save
            ' is refused.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If

            CmdSaveAll.Enabled = False
            CmdRefresh.Enabled = False
            ' Removes the date and type filter because SubUpdate uses MasterBindingSource.Find,
            ' which searches only the rows the binding source currently shows.
            Call SetFilter(False)
            ' The ticked rows must be copied before the reload clears Master; CloneData walks the
            ' table rather than the view, so ticked orders hidden by the filter are included.
            CloneData()
            ' Reloads Master, Details and DetailKit; with position 14 set to "C", the merge goes
            ' through TrdMergeSubTables and skips ClearData, so the reloaded rows keep their
            ' stored values.
            TrdLoadSubTables("nothing", "C")

            ' Polls every 500 ms until the reload finishes; the timer, not this click, starts the
            ' update.
            Timer1.Interval = 500
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True

        End If

    End Sub

    Private Sub CmdSaveAll_SubUpdate2()

        ' Stops the timer first, because a Windows Forms timer keeps ticking while the modal
        ' dialogs inside SubUpdate pump messages, and a second tick would re-run the update.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        vp_TimerCallPrint = True

        Try

            vp_HasLoaded = False

            p_ProGressBar(True, "Initializing Work-In-Process Updates...", 2)

            ' Marks and deletes the rows in memory and queues tracking, inventory and print
            ' entries; nothing reaches the database until UpdateAll.
            SubUpdate()

            Me.Validate()

            p_ProGressBar(False, "Updating Work-In-Process Orders Data...", 0)
            ' Sends the deleted Master, Details and DetailKit rows to the database through the
            ' adapters set on TableAdapterManager.
            Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
            v_WorkProGressBar.Hide()

            ' The tracking, inventory and print-queue updates run only after UpdateAll succeeds;
            ' if it throws, control jumps to the Catch, and the queued entries are emptied by the
            ' next TrdMergeTables.
            f_SetTrackOrdersAryUpd("Update", "0")
            f_SetInvtItemAryUpd("Update", "na", "na", "na", "na", "na", "na", "na", "na")
            Call SubUpdPrtQue()

            vp_AllowSaveAll = False

        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            ' Names the first row that carries a row error.
            Call FindUpdErrors()
        End Try

        ' The reload that follows also empties the shared arrays and resets the ticks through
        ' TrdMergeTables.
        If vp_ExitAfterSave = False Then
            Try
                LoadAllData()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                v_WorkProGressBar.Hide()
            End Try
        Else
            Me.Close()
        End If

    End Sub

    Private Sub FindUpdErrors()

        ' Becomes True once a row with errors is found, which stops the search of the remaining
        ' tables.
        Dim tv_NoErrors As Boolean = False

        If tv_NoErrors = False Then
            ' Searches Master, then Details, then DetailKit, and reports only the first errored
            ' row found.
            With Me.OrdersDataSet.Master
                For Each row As DataRow In .Rows
                    If row.HasErrors = True Then
                        v_Msg = "Order Number (Master) " & row.Item("c_invno")
                        tv_NoErrors = True
                        Exit For
                    End If
                Next
            End With
        End If

        If tv_NoErrors = False Then
            With Me.OrdersDataSet.Details
                For Each row As DataRow In .Rows
                    If row.HasErrors = True Then
                        v_Msg = "Order Number (Details) " & row.Item("c_invno")
                        tv_NoErrors = True
                        Exit For
                    End If
                Next
            End With
        End If

        If tv_NoErrors = False Then
            With Me.OrdersDataSet.DetailKit
                For Each row As DataRow In .Rows
                    If row.HasErrors = True Then
                        v_Msg = "Order Number (DetailKit) " & row.Item("c_invno")
                        tv_NoErrors = True
                        Exit For
                    End If
                Next
            End With
        End If

        If tv_NoErrors = True Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub

    Private Sub SetFilter(ByVal cDoWhat As Boolean)

        ' The from and to bounds come from f_ReturnFilterDateTimes, with True for the start of the
        ' range and False for its end.
        Dim tv_From As Date = f_ReturnFilterDateTimes(True, m_From_DateTimePicker.Value)
        Dim tv_To As Date = f_ReturnFilterDateTimes(False, m_To_DateTimePicker.Value)

        ' LIKE with no wildcard compares whole values, so "NOT LIKE 'X'" shows every row whose
        ' c_typeorder is not "X".
        Dim tv_Filter As String = "X"
        Dim tv_Filter_Master As String = "(c_typeorder NOT LIKE '" + tv_Filter + "' AND c_dterequire >= '" & tv_From & "' AND c_dterequire <= '" & tv_To & "')"
        Dim tv_Filter_All As String = "(c_typeorder NOT LIKE '" + tv_Filter + "')"

        If cDoWhat = True Then
            ' Combo indexes 0 to 4 map to W, B, C, Q and R; for example, "Back Orders" gives
            ' (c_typeorder LIKE 'B' AND c_dterequire >= from AND c_dterequire <= to).
            If m_FilterType.SelectedIndex = 0 Then tv_Filter = "W"
            If m_FilterType.SelectedIndex = 1 Then tv_Filter = "B"
            If m_FilterType.SelectedIndex = 2 Then tv_Filter = "C"
            If m_FilterType.SelectedIndex = 3 Then tv_Filter = "Q"
            If m_FilterType.SelectedIndex = 4 Then tv_Filter = "R"
            tv_Filter_Master = "(c_typeorder LIKE '" + tv_Filter + "' AND c_dterequire >= '" & tv_From & "' AND c_dterequire <= '" & tv_To & "')"
            MasterBindingSource.Filter = tv_Filter_Master
        Else
            ' The unfiltered view is used during Save All, so that Find can reach any order.
            MasterBindingSource.Filter = tv_Filter_All
        End If

    End Sub

    Private Sub ClearData()

        Dim tv_CloneMaster As DataTable = OrdersDataSetClone.Tables.Item("Master")
        Dim tv_ReturnMaster As DataTable = Me.OrdersDataSet.Master

        OrdersDataSetClone.Tables.Item("Master").Clear()

        ' Keeps only orders of type W, B, C or R, plus Q orders whose c_inhouse is False; every
        ' other row disappears from Master when it is rebuilt below.
        For Each row In tv_ReturnMaster.Rows
            If row.c_typeorder = "W" Or row.c_typeorder = "B" Or _
               row.c_typeorder = "C" Or row.c_typeorder = "R" Or _
               (row.c_typeorder = "Q" And row.c_inhouse = False) Then
                ' Every kept row starts unticked with c_addon "K", so CalTotCF counts zero right
                ' after a full load; ImportRow keeps each row's state, so these edits travel with
                ' the copy.
                row.c_addon = "K"
                row.c_inhouse = False
                tv_CloneMaster.ImportRow(row)
            End If
        Next

        ' Master is cleared and refilled from the scratch copy, and the scratch copy is emptied
        ' again so CloneData starts from an empty table.
        Me.OrdersDataSet.Master.Clear()
        tv_ReturnMaster.Merge(tv_CloneMaster)
        OrdersDataSetClone.Tables.Item("Master").Clear()

    End Sub

    Private Sub OrderEntry_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' These controls stay bound to the current Master row while hidden; f_SetTrackOrdersAryUpd
        ' reads an order's fields from them after SubUpdate moves MasterBindingSource.Position.
        C_invnoTextBox.Visible = False
        C_companyTextBox.Visible = False
        C_routeTextBox.Visible = False
        C_shipviaTextBox.Visible = False

        C_companyTextBox.Visible = False
        C_custnoTextBox.Visible = False
        C_dteaddedTextBox.Visible = False
        C_dteconfirmTextBox.Visible = False
        C_totsaleTextBox.Visible = False
        C_userctTextBox.Visible = False
        C_typeorderTextBox.Visible = False

    End Sub
    Private Sub CloneData()

        Dim tv_CloneMaster As DataTable = OrdersDataSetClone.Tables.Item("Master")
        Dim tv_ReturnMaster As DataTable = Me.OrdersDataSet.Master

        OrdersDataSetClone.Tables.Item("Master").Clear()

        ' Walks the whole table, not the filtered view; each row with c_addon "D" is copied with
        ' its order number, which is all SubUpdate needs to match it after the reload.
        For Each row In tv_ReturnMaster.Rows
            If row.c_addon = "D" Then
                tv_CloneMaster.ImportRow(row)
            End If
        Next

    End Sub

    Private Sub SubUpdate()

        Dim tv_CloneMaster As DataTable = OrdersDataSetClone.Tables.Item("Master")
        Dim tv_ReturnMaster As DataTable = Me.OrdersDataSet.Master

        Dim tv_LookUpCode As String = ""

        ' Each ticked order is matched by c_invno to its freshly reloaded Master row; an order
        ' that is missing after the reload is skipped silently.
        For Each row2 In tv_CloneMaster.Rows
            For Each row In tv_ReturnMaster.Rows
                If row2.c_invno = row.c_invno Then
                    row.c_statcode = "D"

                    ' f_ReturnStrDate leaves its text in v_StrToDayDate, so the confirm date is
                    ' read from that variable straight after the call; f_GetStrDate likewise
                    ' supplies today's date for c_dteupdated.
                    f_ReturnStrDate(True, m_ConfirmDateTimePicker.Value)
                    row.c_dteconfirm = v_StrToDayDate
                    row.c_usercf = Mid(v_UserSelName, 1, 3)

                    f_GetStrDate(True)
                    row.c_dteupdated = v_StrToDayDate

                    ' Marks the order's Details and DetailKit rows and queues their inventory
                    ' entries before the Master row is deleted below.
                    Call SubUpdOrdType(row.c_invno)

                    ' The copies argument is the cloned c_addon, which is always "D" here, so
                    ' order "12345678" is stored as "12345678YesCD".
                    f_SetUpPrintUpd("AddCode", row.c_invno, row2.c_addon)

                    tv_LookUpCode = row.c_invno
                    ' Must come before the tracking call, which reads the current row through the
                    ' hidden bound text boxes; this relies on the unfiltered view set by
                    ' SetFilter(False).
                    MasterBindingSource.Position = MasterBindingSource.Find("c_invno", tv_LookUpCode)

                    f_SetTrackOrdersAryUpd("AddCode", "D")

                    ' An order number is taken to appear once in Master, so the inner search stops
                    ' at the first match.
                    Exit For

                End If
            Next
        Next

        ' Remove rejected rows..
        Dim tv_Repeat As Boolean = True
        ' Each delete restarts the scan from the top, so enumeration never continues after a
        ' change; rows already Deleted are skipped, and the loop ends on a pass that deletes
        ' nothing.
        Do While tv_Repeat = True
            tv_Repeat = False
            For Each row As DataRow In tv_ReturnMaster.Rows
                If Not row.RowState = DataRowState.Deleted Then
                    ' Any Master row whose c_statcode is "D" is deleted here, including one that
                    ' arrived from the reload with that code.
                    If row.Item("c_statcode") = "D" Then
                        If Trim(row.Item("c_address")) = "***Manual ShipTo Address***" Then
                            ' Orders whose address is the manual ship-to marker open SetShipTo for
                            ' that order number, with False and "S", before the row is deleted.
                            Using NextForm As New SetShipTo
                                NextForm.ReceiveVars(row.Item("c_invno"), False, "S")
                                NextForm.TopLevel = True
                                NextForm.ShowDialog()
                            End Using
                        End If
                        row.Delete()
                        tv_Repeat = True
                        Exit For
                    End If
                End If
            Next
        Loop

        ' Remove any Details that have been rejected...
        Dim tv_ReturnDetails As DataTable = Me.OrdersDataSet.Details
        tv_Repeat = True
        Do While tv_Repeat = True
            tv_Repeat = False
            For Each row As DataRow In tv_ReturnDetails.Rows
                If Not row.RowState = DataRowState.Deleted Then
                    ' Details rows were marked "D" by SubUpdOrdType; the same restart-after-delete
                    ' scan removes them.
                    If row.Item("c_statcode") = "D" Then
                        row.Delete()
                        tv_Repeat = True
                        Exit For
                    End If
                End If
            Next
        Loop

        ' Remove any Details Kit that have been rejected...
        Dim tv_ReturnDetailKit As DataTable = Me.OrdersDataSet.DetailKit
        tv_Repeat = True
        Do While tv_Repeat = True
            tv_Repeat = False
            For Each row As DataRow In tv_ReturnDetailKit.Rows
                If Not row.RowState = DataRowState.Deleted Then
                    ' DetailKit rows are removed the same way as Details rows.
                    If row.Item("c_statcode") = "D" Then
                        row.Delete()
                        tv_Repeat = True
                        Exit For
                    End If
                End If
            Next
        Loop

    End Sub

    Private Sub SubUpdPrtQue()

        Dim v_cntr As Integer

        v_cntr = 0
        ' v_cLostSalesUpdAry serves as the order list for the print-queue update; all 500 rows are
        ' blanked first so that entries from earlier calls are gone.
        Do While v_cntr <= 499
            v_cLostSalesUpdAry(v_cntr, 0) = ""
            v_cLostSalesUpdAry(v_cntr, 1) = ""
            v_cntr = v_cntr + 1
        Loop

        v_cntr = 50
        Do While v_cntr <= 99
            If f_IsStringEmpty(vp_DeletedCodes(v_cntr)) = False Then
                Dim v_cntr2 As Integer = 0
                Do While v_cntr2 <= 499
                    If f_IsStringEmpty(v_cLostSalesUpdAry(v_cntr2, 0)) = True Then
                        ' Only the first eight characters of each entry are kept, so
                        ' "12345678YesCD" becomes "12345678", flagged "U".
                        v_cLostSalesUpdAry(v_cntr2, 0) = Mid(vp_DeletedCodes(v_cntr), 1, 8)
                        v_cLostSalesUpdAry(v_cntr2, 1) = "U" ' Update.... 
                        Exit Do
                    End If
                    v_cntr2 = v_cntr2 + 1
                Loop
            End If
            v_cntr = v_cntr + 1
        Loop

        If f_IsStringEmpty(v_cLostSalesUpdAry(0, 0)) = False Then
            Dim v_cntr3 As Short = 0
            ' v_cntr3 runs from 0 to 5, allowing up to six attempts; slot 8 is reset to "GOOD"
            ' before each one so that the result read afterwards reflects only that attempt.
            Do While v_cntr3 <= 5
                p_PassValuesC(8, "GOOD")
                Using NextForm As New OrderUpdates
                    NextForm.ReceiveVars("UpdPrintQue", Date.Now, NoAry)
                    NextForm.TopLevel = True
                    NextForm.ShowDialog()
                End Using
                ' Any value other than "NOGOOD" ends the retries; after each of the first five
                ' failures the user is asked whether to try again, and No ends the retries.
                If Not Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then Exit Do
                If v_cntr3 < 5 Then
                    v_Msg = "Unable to update PrintQue, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                    v_MsgIcon = 3
                    p_GetYesNo()
                    If v_ans = "No" Then
                        Exit Do
                    End If
                Else
                    v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                End If
                v_cntr3 = v_cntr3 + 1
            Loop
        End If

    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Closing discards unsaved ticks, so the user may cancel the close while ticks exist.
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Slot 2 of v_OpenFormsL is cleared only when the close goes ahead.
        v_OpenFormsL(2) = False

    End Sub

    Private Sub CmdSetFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetFilter.Click
        Call SetFilter(True)
    End Sub

    Private Sub MasterDataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasterDataGridView.CurrentCellDirtyStateChanged

        If vp_HasLoaded = True Then
            If vp_InputHasChgCell = True Then
                ' Only clicks on the RM checkbox, cell 1, are handled; cell 11 holds c_typeorder
                ' and cell 12 holds c_addon, following the designer column order.
                If Me.MasterDataGridView.CurrentRow.Cells(1).Selected = True Then
                    vp_InputHasChgCell = False
                    ' The checkbox value is flipped in code only for rows whose type letter
                    ' f_IsThisCharPresent accepts against "WBCQR".
                    If f_IsThisCharPresent("WBCQR", Me.MasterDataGridView.CurrentRow.Cells(11).Value) Then
                        If Me.MasterDataGridView.CurrentRow.Cells(1).Value = 0 Then
                            Me.MasterDataGridView.CurrentRow.Cells(1).Value = 1
                        Else
                            Me.MasterDataGridView.CurrentRow.Cells(1).Value = 0
                        End If
                    End If
                    Call AnyCellUpdate()
                    ' Commits the edit at once, so CalTotCF and the binding source see the new
                    ' value without the user leaving the cell.
                    If Me.MasterDataGridView.IsCurrentCellDirty = True Then
                        Me.MasterDataGridView.EndEdit()
                        Me.MasterBindingSource.EndEdit()
                    End If
                    vp_InputHasChgCell = True
                End If
            End If
        End If

    End Sub

    Private Sub AnyCellUpdate()

        If Me.MasterDataGridView.CurrentRow.Cells(1).Selected = True Then

            ' Copies the checkbox into c_addon, "D" when ticked and "K" when not; CalTotCF and
            ' CloneData both read c_addon, not the checkbox.
            If Me.MasterDataGridView.CurrentRow.Cells(1).Value Then
                Me.MasterDataGridView.CurrentRow.Cells(12).Value = "D"
            Else
                Me.MasterDataGridView.CurrentRow.Cells(12).Value = "K"
            End If

            Me.MasterBindingSource.EndEdit()
            Me.MasterDataGridView.EndEdit()

            ' Save All is disabled on every change and re-enabled only when the new count passes
            ' both checks below.
            vp_AllowSaveAll = False
            CmdSaveAll.Enabled = False

            ' Check for 45 Limit...
            Call CalTotCF()

            If vp_IsOverLimit = True Then
                v_Msg = "You CANNOT Remove More Than 45 Orders During A Single Session... Uncheck Back to 45 and Save All then Start Another Session"
                v_MsgIcon = 3
                p_GetOkOnly()
            End If

            ' CalTotCF formats zero as "0", so this needs at least one ticked order and no more
            ' than 45. For example, 46 ticks keeps Save All off until one is unticked.
            If vp_IsOverLimit = False And Trim(m_TotConfirmed.Text) <> "0" Then
                vp_AllowSaveAll = True
                If CmdSaveAll.Enabled = False Then
                    CmdSaveAll.Enabled = True
                End If
            End If

        End If

    End Sub

    Private Sub CalTotCF()

        vp_IsOverLimit = False
        Dim tv_CONFIMED As Integer = 0
        With Me.OrdersDataSet.Master
            ' Counts every Master row with c_addon "D", including rows hidden by the current
            ' filter.
            For Each row In .Rows
                If row.c_addon = "D" Then
                    tv_CONFIMED = tv_CONFIMED + 1
                End If
            Next
        End With

        ' Exactly 45 is allowed; 46 or more sets the over-limit flag.
        If tv_CONFIMED > 45 Then
            vp_IsOverLimit = True
        End If

        m_TotConfirmed.Text = tv_CONFIMED.ToString("N0")

    End Sub

    Private Sub AnyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MasterDataGridView.DataError

        ' Handling DataError replaces the grid's default error dialog with the shared message.
        v_Msg = v_DataGridMessage
        v_MsgIcon = 3
        p_GetOkOnly()

    End Sub

    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)

        Select Case Trim(cDoWhat)

            Case "Empty"
                Dim tv_InPos As Integer
                ' v_cTrackOrderUpdAry is shared, 50 rows by 13 columns; Empty blanks all of it.
                For tv_InPos = 0 To 49
                    v_cTrackOrderUpdAry(tv_InPos, 0) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 1) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 2) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 3) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 4) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 5) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 6) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 7) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 8) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 9) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 10) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 11) = ""
                    v_cTrackOrderUpdAry(tv_InPos, 12) = ""
                Next
                Exit Sub

            Case "AddCode"

                Dim tv_InvNo As String = Trim(Me.C_invnoTextBox.Text)

                Dim tv_Position As Integer = 0
                Dim v_cntr As Integer = 0
                ' Reuses the slot that already holds this order, otherwise takes the first blank
                ' slot; with the 45-order cap, at most 45 of the 50 slots are used.
                Do While v_cntr <= 49
                    If Trim(v_cTrackOrderUpdAry(v_cntr, 0)) = tv_InvNo Then
                        tv_Position = v_cntr
                        Exit Do
                    End If
                    If v_cTrackOrderUpdAry(v_cntr, 0) = "" Then
                        tv_Position = v_cntr
                        Exit Do
                    End If
                    v_cntr = v_cntr + 1
                Loop

                ' Every field is read from the hidden text boxes bound to MasterBindingSource, so
                ' the current position must already be on this order; column 6 is always "D", 11
                ' "Good" and 12 "0.00".
                v_cTrackOrderUpdAry(tv_Position, 0) = Me.C_invnoTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 1) = Me.C_custnoTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 2) = Me.C_dteaddedTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 3) = Me.C_dteconfirmTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 4) = Me.C_totsaleTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 5) = Me.C_typeorderTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 6) = "D"
                v_cTrackOrderUpdAry(tv_Position, 7) = Me.C_userctTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 8) = Mid(v_UserSelName, 1, 3)
                v_cTrackOrderUpdAry(tv_Position, 9) = Me.C_companyTextBox.Text
                v_cTrackOrderUpdAry(tv_Position, 10) = Mid(v_CompNo, 1, 3)
                v_cTrackOrderUpdAry(tv_Position, 11) = "Good"
                v_cTrackOrderUpdAry(tv_Position, 12) = "0.00"

                If cUpdCode = "D" Then
                End If

            Case "UnDoCode"

                Dim tv_InvNo As String = Trim(Me.C_invnoTextBox.Text)

                Dim v_cntr As Integer = 0

                ' Marks the matching order "Skip" and stops at the first blank slot, since slots
                ' fill from the top.
                Do While v_cntr <= 49
                    If Trim(v_cTrackOrderUpdAry(v_cntr, 0)) = tv_InvNo Then
                        v_cTrackOrderUpdAry(v_cntr, 11) = "Skip"
                        Exit Sub
                    End If
                    If v_cTrackOrderUpdAry(v_cntr, 0) = "" Then Exit Do
                    v_cntr = v_cntr + 1
                Loop

            Case "Update"

                ' Runs only when slot 0 is used; GLUpdates is opened once with "TrackOrderUpd",
                ' and a result in slot 9 starting with "NOGOOD" is reported.
                If Not f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) Then

                    Dim v_cntr3 As Integer = 0
                    Using NextForm As New GLUpdates
                        NextForm.ReceiveVars("TrackOrderUpd")
                        NextForm.TopLevel = True
                        NextForm.ShowDialog()
                    End Using
                    If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                        v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If

                End If

        End Select

    End Sub

    Private Sub SubUpdOrdType(ByVal c_InvNo As String)

        Dim tv_InvtItemKey As String = ""
        Dim tv_Aloc As Decimal = 0.0
        Dim tv_Aloc2 As Decimal = 0.0

        With Me.OrdersDataSet.Details
            For Each row In .Rows
                ' Skipping rows already marked "D" stops a second call for the same order from
                ' queueing its inventory twice.
                If row.c_invno = c_InvNo And row.c_statcode <> "D" Then
                    row.c_statcode = "D"
                    tv_InvtItemKey = row.c_invtkeyid
                    ' TryParse leaves the value at 0 when the text does not parse, so a bad c_aloc
                    ' is sent as "0.00".
                    Decimal.TryParse(row.c_aloc, tv_Aloc)
                    Decimal.TryParse(row.c_aloc2, tv_Aloc2)
                    ' Inventory is queued only for non-Misc lines that are not quotes or returns
                    ' and whose c_aloc2 is above zero; for example, aloc "3" and aloc2 "2.5" queue
                    ' "1", key, "3.00", "2.50", "", "", "D", "na".
                    If Trim(row.c_class) <> "Misc" And _
                       row.c_typeorder <> "Q" And row.c_typeorder <> "R" And _
                       ValidationUtilities.f_IsGreaterThanZeroDec(row.c_aloc2) Then
                        f_SetInvtItemAryUpd("AddCode", "1", tv_InvtItemKey, tv_Aloc.ToString("N2"), tv_Aloc2.ToString("N2"), "", "", "D", "na")
                    End If
                End If
            Next
        End With

        With Me.OrdersDataSet.DetailKit
            For Each row In .Rows
                ' DetailKit lines follow the same rules as Details lines.
                If row.c_invno = c_InvNo And row.c_statcode <> "D" Then
                    row.c_statcode = "D"
                    tv_InvtItemKey = row.c_invtkeyid
                    Decimal.TryParse(row.c_aloc, tv_Aloc)
                    Decimal.TryParse(row.c_aloc2, tv_Aloc2)
                    If Trim(row.c_class) <> "Misc" And _
                       row.c_typeorder <> "Q" And row.c_typeorder <> "R" And _
                       ValidationUtilities.f_IsGreaterThanZeroDec(row.c_aloc2) Then
                        f_SetInvtItemAryUpd("AddCode", "1", tv_InvtItemKey, tv_Aloc.ToString("N2"), tv_Aloc2.ToString("N2"), "", "", "D", "na")
                    End If
                End If
            Next
        End With

    End Sub

    Private Sub f_SetInvtItemAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String, ByVal cItemKey As String, _
                                    ByVal cValue1 As String, ByVal cValue2 As String, ByVal cValue3 As String, _
                                    ByVal cValue4 As String, ByVal cUpdCode2 As String, ByVal cUpdCode3 As String)

        ' cValue1 = Total Add Open Qty for A/C                     (cValue3)     = $..   .....
        ' cValue2 = Total Reduce Open Qty for A/C                  (cValue4)     = $..   .....
        ' cValue3 = Total Add Aloc Qty for A/C                     (cValue5)     = $..   .....
        '            cUpdCode2 = "D", "K" v_cInventoryUpdAry(v_cntr, 6)
        '            cUpdCode3 = Sub Class  v_cInventoryUpdAry(v_cntr, 7)

        Dim tv_Position As Integer = 0
        ' Finds the first slot whose column 0 is blank in the shared 500-row v_cInventoryUpdAry;
        ' if none is blank, tv_Position stays 0.
        Dim v_cntr As Integer = 0
        Do While v_cntr <= 499
            If v_cInventoryUpdAry(v_cntr, 0) = "" Then
                tv_Position = v_cntr
                Exit Do
            End If
            v_cntr = v_cntr + 1
        Loop

        Select Case Trim(cDoWhat)

            Case "Empty"
                Dim v_cntr2 As Integer = 0
                Do While v_cntr2 <= 499
                    v_cInventoryUpdAry(v_cntr2, 0) = ""
                    v_cInventoryUpdAry(v_cntr2, 1) = ""
                    v_cInventoryUpdAry(v_cntr2, 2) = ""
                    v_cInventoryUpdAry(v_cntr2, 3) = ""
                    v_cInventoryUpdAry(v_cntr2, 4) = ""
                    v_cInventoryUpdAry(v_cntr2, 5) = ""
                    v_cInventoryUpdAry(v_cntr2, 6) = ""
                    v_cInventoryUpdAry(v_cntr2, 7) = ""
                    v_cInventoryUpdAry(v_cntr2, 8) = ""
                    v_cInventoryUpdAry(v_cntr2, 9) = ""
                    v_cntr2 = v_cntr2 + 1
                Loop
                Exit Sub

            Case "AddCode"

                ' Fills columns 0 to 7 and sets column 9 to "U"; column 8 is left as it was, and
                ' lines with the same item key get separate slots.
                v_cInventoryUpdAry(tv_Position, 0) = cUpdCode
                v_cInventoryUpdAry(tv_Position, 1) = cItemKey
                v_cInventoryUpdAry(tv_Position, 2) = cValue1
                v_cInventoryUpdAry(tv_Position, 3) = cValue2
                v_cInventoryUpdAry(tv_Position, 4) = cValue3
                v_cInventoryUpdAry(tv_Position, 5) = cValue4
                v_cInventoryUpdAry(tv_Position, 6) = cUpdCode2
                v_cInventoryUpdAry(tv_Position, 7) = cUpdCode3
                v_cInventoryUpdAry(tv_Position, 9) = "U"

            Case "Update"

                ' Runs only when slot 0 is used, with the same attempt loop as the print queue: up
                ' to six tries, each preceded by resetting slot 8 to "GOOD".
                If Not f_IsStringEmpty(v_cInventoryUpdAry(0, 0)) Then
                    Dim v_cntr3 As Short = 0
                    Do While v_cntr3 <= 5
                        p_PassValuesC(8, "GOOD")
                        Using NextForm As New OrderUpdates
                            NextForm.ReceiveVars("UpdItems", Date.Now, NoAry)
                            NextForm.TopLevel = True
                            NextForm.ShowDialog()
                        End Using
                        ' Anything but "NOGOOD" ends the loop; after each earlier failure the user is
                        ' asked whether to try again, and No ends the loop.
                        If Not Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then Exit Do
                        If v_cntr3 < 5 Then
                            v_Msg = "Unable to update Inventory Items, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                            v_MsgIcon = 3
                            p_GetYesNo()
                            If v_ans = "No" Then
                                Exit Do
                            End If
                        Else
                            v_Msg = "Unable to update one or more Inventory Items, you should record this transaction... Please contact System Administrator..."
                            v_MsgIcon = 1
                            p_GetOkOnly()
                        End If
                        v_cntr3 = v_cntr3 + 1
                    Loop
                End If

        End Select

    End Sub

    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_InvNo As String, ByVal v_Copies As String)

        If v_SetID = "Empty" Then
            ' Only slots 50 to 99 of vp_DeletedCodes are used and cleared.
            Dim v_RowPosition As Integer = 50
            Do While v_RowPosition <= 99
                vp_DeletedCodes(v_RowPosition) = ""
                v_RowPosition = v_RowPosition + 1
            Loop
            Exit Sub
        End If

        If v_SetID = "AddCode" Then
            Dim v_IsDeleted As String = "Yes" ' or No
            Dim v_Copy As String = Trim(v_Copies) ' Copies
            Dim v_IsAdded As Boolean = True
            Dim v_RowPosition As Integer = 50
            ' An existing entry is matched on its first eight characters and rewritten in place,
            ' so adding the same order twice keeps one entry.
            Do While v_RowPosition <= 99
                If f_IsStringEmpty(vp_DeletedCodes(v_RowPosition)) = False Then
                    If Mid(vp_DeletedCodes(v_RowPosition), 1, 8) = v_InvNo Then
                        vp_DeletedCodes(v_RowPosition) = Trim(v_InvNo) & v_IsDeleted & "C" & v_Copy
                        v_IsAdded = False
                        Exit Do
                    End If
                End If
                v_RowPosition = v_RowPosition + 1
            Loop
            If v_IsAdded = True Then
                v_RowPosition = 50
                ' Otherwise the first blank slot in 50 to 99 is used; the 45-order cap keeps the
                ' count within these 50 slots.
                Do While v_RowPosition <= 99
                    If f_IsStringEmpty(vp_DeletedCodes(v_RowPosition)) = True Then
                        vp_DeletedCodes(v_RowPosition) = Trim(v_InvNo) & v_IsDeleted & "C" & v_Copy
                        Exit Sub
                    End If
                    v_RowPosition = v_RowPosition + 1
                Loop
                Exit Sub
            End If
        End If

    End Sub

    Private Sub m_FilterType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_FilterType.SelectedIndexChanged

        ' Reapplies the date and type filter as soon as the type changes, but only once data has
        ' loaded.
        If vp_HasLoaded = True Then
            Call SetFilter(True)
        End If

    End Sub

    Private Sub MasterDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MasterDataGridView.CellContentDoubleClick

        ' Only a double-click on the order-number cell prints; the print list is blanked and slot
        ' 0 gets the order number and type, such as "12345678 - W".
        If MasterDataGridView.CurrentRow.Cells(0).Selected Then
            Dim tv_InvNo As String = Trim(MasterDataGridView.CurrentRow.Cells(0).Value)
            Dim tv_TypeOrder As String = Trim(MasterDataGridView.CurrentRow.Cells(11).Value)
            Dim v_cntr As Integer = 0
            Do While v_cntr <= 49
                v_cPrtOrderNumCodes(v_cntr) = ""
                v_cntr = v_cntr + 1
            Loop
            v_cPrtOrderNumCodes(0) = Trim(tv_InvNo) & " - " & tv_TypeOrder
            If Not f_IsStringEmpty(v_cPrtOrderNumCodes(0)) Then
                Using NextForm As New PrtOrders
                    NextForm.ReceiveVars(False)
                    NextForm.TopLevel = True
                    NextForm.ShowDialog()
                End Using
            End If
        End If

    End Sub

#Region "Loading Tables Data"

    Private Sub TrdLoadTables()

        ' Both buttons stay disabled until TrdMergeTables enables Refresh; Save All waits for a
        ' tick.
        CmdSaveAll.Enabled = False
        CmdRefresh.Enabled = False

        Me.OrdersDataSet.Master.Clear()
        Me.OrdersDataSet.Details.Clear()
        Me.OrdersDataSet.DetailKit.Clear()

        ' Slot 12 is set to "1" before each load request.
        p_PassValuesC(12, "1")
        ' Turns "123456789012TL" into "12y456789012TL": position 3 flags Master for merging, and
        ' position 13 carries over.
        m_DataTablesUpd = "12y456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        p_ProGressBar(True, "Loading Order Entry Data...", 3)
        ' Requests Master only; the fourth argument names the table whose flag sits at position 3,
        ' so string position n pairs with argument n + 1.
        LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "na", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)

        ' This will ReLoad SubTables after Originally Loaded...

        ' cFileID = "C" or "U"        ' cUpdFile,....

        With Me

            CmdSaveAll.Enabled = False
            CmdRefresh.Enabled = False

            ' The key passed by Save All goes to slot 11 before the reload starts.
            p_PassValuesC(11, cKeyID)

            p_PassValuesC(12, "1")

            ' Only "C" starts a reload; any other code just disables the buttons.
            If Trim(cFileID) = "C" Then

                Me.OrdersDataSet.Master.Clear()
                Me.OrdersDataSet.Details.Clear()
                Me.OrdersDataSet.DetailKit.Clear()
                ' Flags positions 3, 4 and 9 for Master, Details and DetailKit, which match the
                ' fourth, fifth and tenth WhatThread arguments; for example, "12y456789012TL"
                ' becomes "12yy5678y012TC".
                m_DataTablesUpd = "12yy5678y012" & Mid(m_DataTablesUpd, 13, 1) & "C"

                p_ProGressBar(True, "Reloading Order Entry Data...", 4)
                .LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", "na", "na", "DetailKit", "na", "na", "Load")

            End If

        End With

    End Sub

    ''' <summary>
    ''' Has the same signature as LoadDataSetComplete, so the event arguments can be passed through
    ''' BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

    ''' <summary>
    ''' Hold the datasets handed back by the loader; the merge routines read only m_DataSetClone2.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet

    ''' <summary>
    ''' TrdLoadTables and TrdLoadSubTables rewrite this before each load; m_CompleteHandle reads
    ''' positions 13 and 14 to choose the merge routine, and that routine reads the "y" flags.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012" & "TL" ' 14 Characters...
    ' = 1234567890 = UpdFileNo...
    '   = 11 = CallingTable, y = Done, T = Trans, L = Load, U = Updates, blank = null,
    '   = 12 = Master....
    '   = 13 = Details...
    '   = 14 = DetailKit.... etc.... runs thru 123456789012 etc....
    '   = TL = Load, T = CalcTot, C = CopyTables, U = UpdateDatabase, blank = no Tot, Copy, UpdateDatabase..

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        ' With "12y456789012TL", position 14 "L" and position 13 "T" run TrdMergeTables(True);
        ' with a final "C", TrdMergeSubTables runs instead.
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If

        If f_IsThisCharPresent("SC", Mid(m_DataTablesUpd, 14, 1)) Then
            TrdMergeSubTables()
        End If

        ' Cleared only after the merge, so Timer1 starts the update only once the reloaded tables
        ' are in place.
        v_cThreadRunning(1) = False

    End Sub

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        ' A load error stops the Save All polling and frees the loader slot before the form
        ' closes.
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

        ' Updates the progress title sent by the loader.
        p_ProGressBar(False, t_Title, 0)

    End Sub

    Private Delegate Sub m_CancelHandler()

    Private Sub m_CancelHandle()

        ' Cancelling works like a load error: polling stops, the slot is freed and the form
        ' closes.
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False

        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' BeginInvoke queues each handler on the form's UI thread without waiting, so the loader's
        ' event returns at once and the merge runs on the thread that owns the grid.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf Me.m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf Me.m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf Me.m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf Me.m_CancelHandle))
    End Sub

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        ' Finishes a full load; only the Master and Details flags lead to a merge here.
        p_ProGressBar(False, "Finalizing Order Entry Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
        End If

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            ' Each source table is cleared after its merge, so the loader's dataset starts empty
            ' on the next load.
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables.Item("Master"))
            m_DataSetClone2.Tables.Item("Master").Clear()
        End If

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables.Item("Details"))
            m_DataSetClone2.Tables.Item("Details").Clear()
        End If

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
        End If

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
        End If

        ' Trims Master to the removable types and resets every tick to "K".
        Call ClearData()

        ' A new session starts with empty tracking, print and inventory queues, including after a
        ' save or a failed save.
        f_SetTrackOrdersAryUpd("Empty", "0")
        f_SetUpPrintUpd("Empty", "Nothing", "1")
        f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")

        If cFirstRun = True Then
            Me.MasterBindingSource.Sort = "c_invno ASC"
        Else
            Me.MasterBindingSource.Sort = "c_invno ASC"
        End If

        Me.MasterDataGridView.Refresh()

        p_ProGressBar(False, "Completed Process......", 0)

        vp_AllowSaveAll = False
        ' Counts zero after ClearData, so m_TotConfirmed shows "0" and Save All stays off.
        CalTotCF()
        SetFilter(True)

        CmdRefresh.Enabled = True
        ' Set last, so grid clicks and filter changes are ignored until the data is fully
        ' prepared.
        vp_HasLoaded = True

        v_WorkProGressBar.Hide()

    End Sub

    Private Sub TrdMergeSubTables()

        ' Finishes the Save All reload; vp_HasLoaded stays False, so the grid ignores clicks until
        ' the next full load.
        p_ProGressBar(False, "Finalizing Sub Table Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
        End If

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables.Item("Master"))
            m_DataSetClone2.Tables.Item("Master").Clear()
            Me.MasterDataGridView.Refresh()
        End If

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables.Item("Details"))
            m_DataSetClone2.Tables.Item("Details").Clear()
            Me.MasterDataGridView.Refresh()
        End If

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
        End If

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
        End If

        If Mid(m_DataTablesUpd, 9, 1) = "y" Then
            Me.OrdersDataSet.DetailKit.Merge(m_DataSetClone2.Tables.Item("DetailKit"))
            ' DataTableCollection ignores case in name lookups when only one table matches, so
            ' "Detailkit" resolves to the DetailKit table.
            m_DataSetClone2.Tables.Item("Detailkit").Clear()
        End If

        p_ProGressBar(False, "Completed Process......", 0)

        If Mid(m_DataTablesUpd, 14, 1) = "C" Then
            Me.MasterBindingSource.Sort = "c_invno ASC"
        End If

        ' Leaves every order visible, so SubUpdate's Find can position on any order number.
        Call SetFilter(False)

        v_WorkProGressBar.Hide()

    End Sub

#End Region

End Class
