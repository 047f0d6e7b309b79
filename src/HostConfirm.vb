Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.Threading
'Title:   BatchConfirm.vb
'Form:    HostConfirm (Confirm Orders...)
'Usage:   Using BatchConfirm Allows you to check more than one order at one. UnChecking an Order Removes The Order
'         From The List of Orders to Be Confirmed. If by error you Check the wrong Order, UnCheck to remove The
'         Order.
'         
Partial Public Class HostConfirm
    ''' <summary>
    ''' Upper limit for the confirm date. Load sets it to the last day that f_ReturnPeriodNSD places
    ''' in the same period as the day after the warehouse close date. If no Warehouse row matches
    ''' the branch, it stays at the time the form opened.
    ''' </summary>
    Private vp_NextPeriodDate As Date = Date.Now
    ''' <summary>
    ''' Lower limit taken from the warehouse close date. A confirm date equal to or earlier than
    ''' this is refused by the Leave and double-click checks.
    ''' </summary>
    Private vp_LastPeriodDate As Date = Date.Now

    ''' <summary>
    ''' True only while at least one order is ticked as C and the count is within 45, as set in
    ''' AnyCellUpdate. Refresh and form closing ask before discarding work when it is True.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False      'Global - Tracks any changes

    'vp_HasLoaded Should be equal to FALSE until after the Master Form has been Loaded with Data...
    'This prevents any change code from firing.... For Parent/Child Forms DO NOT USE - Datagrid "IsCurrentCellDirty"
    'Instead use the Current Cell Click in the routine that Loads subTables to Communicate what the current Master Record is...

    Private vp_HasLoaded As Boolean = False         'e.g  (find subtable record into ... IF vp_HasLoaded THEN ...MasterDataGrid_CurrentCellDirtyStateChanged)
    ''' <summary>
    ''' Re-entry guard for CurrentCellDirtyStateChanged. That handler writes cell values and calls
    ''' EndEdit, which can raise the same event again, so it is set False during that work and back
    ''' to True at the end.
    ''' </summary>
    Private vp_InputHasChgCell As Boolean = True    'When On Leave is triggered, this Global is used to prevent a Double Processing when the data grid
    'is "on leave" again but has already been updated...

    Private vp_ExitAfterSave As Boolean = True
    ''' <summary>
    ''' Has the same tables as OrdersDataSet but no rows. ClearData uses its Master table as a
    ''' scratch area to filter rows, and CloneData and SubUpdate use it to carry ticked orders
    ''' across the reload.
    ''' </summary>
    Private OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Default print copies, read from the branch's Warehouse row (c_ivcopy). m_PrtCopies is also
    ''' reset to this value when its text is rejected.
    ''' </summary>
    Private vp_DefCopies As Short = 1
    ''' <summary>
    ''' Only slots 50 to 99 are used, one per confirmed order, each built as order number + "Yes" +
    ''' "C" + copies. For order "00012345" with 2 copies the entry is "00012345YesC2": characters
    ''' 1-8 hold the order, 9-11 "Yes", and 12 onward "C2". SubPrtOrders and SubUpdPrtQue rely on
    ''' these offsets.
    ''' </summary>
    Private vp_DeletedCodes(700) As String
    ''' <summary>
    ''' Set by CalTotCF when more than 45 Master rows are type C. While it is True, Save All stays
    ''' disabled.
    ''' </summary>
    Private vp_IsOverLimit As Boolean = False

    ''' <summary>
    ''' One-element array passed as the third argument of OrderUpdates.ReceiveVars when there is
    ''' nothing else to pass.
    ''' </summary>
    Private NoAry(0) As Object           'Used for Calling OrderUpdates for Calculating terms. Empty Array used...
    ''' <summary>
    ''' Counts ticks since Save All started waiting. At a 500 ms interval, 600 ticks is about 300
    ''' seconds before the wait gives up and closes the form.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Chooses what the timer does once the reload has finished. Only "1", which runs
    ''' CmdSaveAll_SubUpdate2, does anything.
    ''' </summary>
    Dim vp_TimerCall As String = "1"
    ''' <summary>
    ''' Master switch for the save timer. Any tick that finds it False disables the timer, so
    ''' setting it False is enough to stop a late tick from acting.
    ''' </summary>
    Dim vp_TimerOnOff As Boolean = False
    Dim vp_TimerCallPrint As Boolean = False
    Dim vp_KeyIDpointer As String = ""

    ''' <summary>
    ''' Datasets handed over by LoadDataThread1. Only m_DataSetClone2 is read by the merge routines,
    ''' which take Master, Details and DetailKit from it and empty them afterwards.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
    ''' <summary>
    ''' Flag string read by position. Character 3, 4 or 9 set to "y" makes the merge copy Master,
    ''' Details or DetailKit, and character 13 "T" marks a first run. Character 14 is "L" for the
    ''' Master load phase, or "S"/"C" for the sub-table phase. TrdLoadTables and TrdLoadSubTables
    ''' rebuild it before each load.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"                'First Char = Factoring, Last Char = Separation Make code (Master is Num 3 - Thread Sets need to match "Locking_File")


    ''' <summary>
    ''' Stops at once if load thread slot 1 is busy, since this form needs LoadDataThread1 to fill
    ''' its tables. Otherwise it sets defaults, reads the branch's Warehouse row for copies and
    ''' period limits, and starts the asynchronous load. The grid is filled only when the thread
    ''' reports back.
    ''' </summary>
    Private Sub HostWIP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        p_ContentDoubleClick(MasterDataGridView, AddressOf MasterDataGridView_CellContentDoubleClick)
        p_ContentClickDirty(MasterDataGridView, AddressOf MasterDataGridView_CurrentCellDirtyStateChanged)
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close() : Return
        End If

        '
        'Note a ZERO is False on an Int CheckBox and 1 is True...
        '
        Call p_ProGressBar(True, "Loading System Data...", 2)
        ' Clone copies the table structure without rows, so OrdersDataSetClone starts empty but
        ' matches OrdersDataSet column for column. ImportRow and Merge between the two depend on
        ' that match.
        OrdersDataSetClone = OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        vp_AllowSaveAll = False
        CmdSaveAll.Enabled = False

        ' The default filter window on c_dterequire runs from 15 days back to 5 days ahead. The
        ' Date values go to Value (Mono's picker parses Text only in its own display format).
        m_From_DateTimePicker.Value = Date.Now.AddDays(-15)
        m_To_DateTimePicker.Value = Date.Now.AddDays(5)
        m_ConfirmDateTimePicker.Value = Date.Now()
        m_TotConfirmed.Text = "0"
        m_OrderNoRadio.Checked = True

        Dim t_NextPeriod As String
        Dim t_CurrentPeriod As String
        Dim t_TableRowData As DataTable
        Call p_ProGressBar(False, "Loading System Data...", 1)
        WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        t_TableRowData = Me.SystemDataSet.Warehouse
        For Each t_TableRow In t_TableRowData.Rows
            ' The first Warehouse row whose c_sysid equals the first three characters of v_CompNo
            ' supplies the copies and the close date. Later rows are not examined.
            If t_TableRow.c_sysid = Mid(v_CompNo, 1, 3) Then
                vp_DefCopies = t_TableRow.c_ivcopy
                ' Both period limits start from the same close date; only vp_NextPeriodDate is
                ' moved forward below.
                vp_NextPeriodDate = f_ReturnFilterDateTimes(False, t_TableRow.c_lstcldate)
                vp_LastPeriodDate = f_ReturnFilterDateTimes(False, t_TableRow.c_lstcldate)
                Exit For
            End If
        Next

        ' Starting one day after the close date, the loop walks forward a day at a time until
        ' f_ReturnPeriodNSD returns a different code, then steps back one day. For example, if day
        ' 1 after the close belongs to a period ending on day 28, the loop reaches day 29, sees
        ' the new code, steps back to day 28 and stops. The time of day from
        ' f_ReturnFilterDateTimes is kept.
        vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
        t_NextPeriod = f_ReturnPeriodNSD(vp_NextPeriodDate)
        t_CurrentPeriod = f_ReturnPeriodNSD(vp_NextPeriodDate)
        Do While t_NextPeriod = t_CurrentPeriod
            vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
            t_CurrentPeriod = f_ReturnPeriodNSD(vp_NextPeriodDate)
            If t_NextPeriod <> t_CurrentPeriod Then
                vp_NextPeriodDate = vp_NextPeriodDate.AddDays(-1)
            End If
        Loop

        ' "N0" formats the Short without decimals, so 2 gives "2". AnyCellUpdate copies this text
        ' into each order as it is ticked.
        m_PrtCopies.Text = vp_DefCopies.ToString("N0")

        Call p_ProGressBar(False, "Loading System Data...", 0)
        v_WorkProGressBar.Hide()
        ' Returns before the data arrives; TrdMergeTables finishes the load on the UI thread
        ' later.
        LoadAllData()

    End Sub


    '--------------------------------------------
    'Verify Confirm Date & Control Printing...
    '--------------------------------------------
    Private Sub m_ConfirmDateTimePicker_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ConfirmDateTimePicker.Leave

        ' Together with the next check, this keeps the confirm date inside the open period: later
        ' than vp_LastPeriodDate and no later than vp_NextPeriodDate. A rejected date sends focus
        ' back to the picker.
        If m_ConfirmDateTimePicker.Value > vp_NextPeriodDate Then
            v_Msg = "You CANNOT Confirm Into Next Period... Set The Confirm Date Into Current Period..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            m_ConfirmDateTimePicker.Focus()
            Exit Sub
        End If

        If m_ConfirmDateTimePicker.Value <= vp_LastPeriodDate Then
            v_Msg = "You CANNOT Post Shipments Into Previous Period... Set The Ship Date Into Current Period..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            m_ConfirmDateTimePicker.Focus()
            Exit Sub
        End If

        ' Only a warning. A date later than the current moment (even later today, since the time
        ' counts) or more than 10 days back asks whether to edit it; answering No keeps the date.
        If m_ConfirmDateTimePicker.Value > Date.Now.AddDays(0) Or m_ConfirmDateTimePicker.Value < Date.Now.AddDays(-10) Then
            v_Msg = "The Confirm Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
            v_MsgIcon = 3
            Call p_GetYesNo()
            If v_ans = "Yes" Then
                m_ConfirmDateTimePicker.Focus()
            End If
        End If
    End Sub

    '--------------------------------------------
    'System Load Data...
    '--------------------------------------------
    Private Sub LoadAllData()
        ' Clearing vp_HasLoaded makes the grid's cell event ignore changes caused by clearing and
        ' refilling the tables. TrdMergeTables sets it back once the grid is ready.
        vp_HasLoaded = False

        'Call the System Thread to Load The Tables

        'First Char in String is Factoring State...All Forms Set to "y" unless they directly effect Fact & Sep
        'Last Char = Separation Make code (Master is Num 3 - Thread Sets need to match "Locking_File")

        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables()

    End Sub
    '--------------------------------------------
    'REFRESH ALL TABLES WITH CLEARED SCREEN
    '--------------------------------------------
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click

        ' The refresh question is asked only while ticked orders are pending, and answering No
        ' leaves them untouched. A reload discards every tick, because ClearData unticks all rows.
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' Only the start of the load can throw here. Failures on the load thread arrive through
        ' m_ErrorHandle instead.
        Try
            vp_HasLoaded = False

            Call LoadAllData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            v_WorkProGressBar.Hide()
        End Try
    End Sub

    ''' <summary>
    ''' Polls every 500 ms while Save All waits for the reload started in CmdSaveAll_Click. It
    ''' proceeds only after m_CompleteHandle clears v_cThreadRunning(1), which happens once the
    ''' fresh rows are merged.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If Not vp_TimerOnOff Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter = vp_TimerCounter + 1

        ' While the thread is busy, each tick returns early. After more than 600 ticks the form
        ' reports a timeout and closes without saving.
        If v_cThreadRunning(1) Then
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()
                Close()
            End If
            Exit Sub
        End If

        Select Case vp_TimerCall
            Case "1"
                CmdSaveAll_SubUpdate2()

            Case "2"
        End Select
        Exit Sub
    End Sub

    '--------------------------------------------
    'UPDATE ALL TABLES
    '--------------------------------------------
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        vp_TimerCallPrint = False
        v_Msg = v_SaveMessage
        v_MsgIcon = 3

        ' The tenth character of v_UserDefaults decides whether the save asks a Yes/No question
        ' first. Any value other than "Y" saves without asking.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            Call p_GetYesNo()
        Else
            v_ans = "Yes"
        End If

        If v_ans = "Yes" Then

            ' Saving needs a fresh load on the shared thread, so a busy thread cancels the save
            ' and leaves the ticks in place.
            If v_cThreadRunning(1) Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()
                Exit Sub
            End If

            ' Emptying the search text raises TextChanged and applies the keyed filter. The
            ' SetFilter(False) call that follows then leaves only the status filter, so
            ' MasterBindingSource.Find in SubUpdate can reach orders that the key or date range
            ' would hide.
            m_FilterKey.Text = ""
            Call SetFilter(False)
            CmdSaveAll.Enabled = False
            CmdRefresh.Enabled = False
            ' CloneData must run before TrdLoadSubTables, which clears OrdersDataSet.Master. The
            ' clone is the only place where the ticked orders and their copies survive the reload.
            CloneData()
            ' Reloads Master, Details and DetailKit so SubUpdate writes confirmations onto the
            ' current stored rows. The load finishes asynchronously, hence the timer below.
            Call TrdLoadSubTables("nothing", "C")
            ' The timer starts after the reload request. The counter and switch are reset so ticks
            ' from an earlier save do not count.
            Timer1.Interval = 500
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True

        End If
    End Sub




    Private Sub CmdSaveAll_SubUpdate2()

        ' The timer is stopped first because SubUpdate opens modal dialogs. Their message loops
        ' would keep delivering Tick events and re-enter this routine.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        vp_TimerCallPrint = True

        Try
            ' vp_HasLoaded is False while rows are rewritten, so grid cell events are ignored. It is
            ' set True again below when the form stays open after the save.
            vp_HasLoaded = False
            Call p_ProGressBar(True, "Initializing Work-In-Process Updates...", 2)

            ' SubUpdate changes rows in memory only; nothing reaches the database until UpdateAll.
            Call SubUpdate()    ' Code does the updates using OrderUpdates Form...

            ' Validate commits any edit still open in a bound control before the rows are written.
            Me.Validate()
            Call p_ProGressBar(False, "Updating Work-In-Process Orders Data...", 0)
            ' UpdateAll writes Master, Details and DetailKit through the three adapters assigned
            ' to TableAdapterManager. An exception skips tracking, the print queue and printing,
            ' and goes to FindUpdErrors.
            TableAdapterManager.UpdateAll(Me.OrdersDataSet)
            v_WorkProGressBar.Hide()
            ' Runs only after UpdateAll succeeds, using the tracking entries SubUpdate added for
            ' each order.
            Call f_SetTrackOrdersAryUpd("Update", "0")
            Call SubUpdPrtQue()
            Call SubPrtOrders()
            ' Cleared only on success. After a failure it stays True, so the close below asks the
            ' exit question.
            vp_AllowSaveAll = False
        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Call FindUpdErrors()
        End Try

        ' Nothing in this class sets vp_ExitAfterSave to False, so every save attempt ends by
        ' closing the form and the reload branch is not reached.
        If Not vp_ExitAfterSave Then
            Try
                Call LoadAllData()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
                v_WorkProGressBar.Hide()
            End Try
        Else
            Call Close()
            ' When the exit question is answered No the form stays open, so the buttons and
            ' grid ticks are made usable again.
            If Not IsDisposed Then
                vp_HasLoaded = True
                CmdRefresh.Enabled = True
                CmdSaveAll.Enabled = vp_AllowSaveAll
            End If
        End If

    End Sub
    ''' <summary>
    ''' Reports the first row with HasErrors, checking Master, then Details, then DetailKit. Only
    ''' one order number is named even when several rows failed. If no row is flagged, the user sees
    ''' only the exception message already shown.
    ''' </summary>
    Private Sub FindUpdErrors()

        Dim t_TableRowData As DataTable
        Dim t_IsErrorFound As Boolean = False
        If Not t_IsErrorFound Then
            t_TableRowData = Me.OrdersDataSet.Master
            For Each t_TableRow As DataRow In t_TableRowData.Rows
                If t_TableRow.HasErrors Then
                    ' Process row has errors yourself or update.RowError property
                    v_Msg = "Order Number (Master) " & t_TableRow.Item("c_invno")
                    t_IsErrorFound = True
                    Exit For
                End If
            Next
        End If
        If Not t_IsErrorFound Then
            t_TableRowData = Me.OrdersDataSet.Details
            For Each t_TableRow As DataRow In t_TableRowData.Rows
                If t_TableRow.HasErrors Then
                    ' Process row has errors yourself or update.RowError property
                    v_Msg = "Order Number (Details) " & t_TableRow.Item("c_invno")
                    t_IsErrorFound = True
                    Exit For
                End If
            Next
        End If
        If Not t_IsErrorFound Then
            t_TableRowData = Me.OrdersDataSet.DetailKit
            For Each t_TableRow As DataRow In t_TableRowData.Rows
                If t_TableRow.HasErrors Then
                    ' Process row has errors yourself or update.RowError property
                    v_Msg = "Order Number (DetailKit) " & t_TableRow.Item("c_invno")
                    t_IsErrorFound = True
                    Exit For
                End If
            Next
        End If

        If t_IsErrorFound Then
            ' The warning is appended to whichever table's message was found.
            v_Msg += vbCr & vbLf & "All session changes will be lost..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
        End If

    End Sub


    '--------------------------------------------
    'LOAD FILTERED DATA USING SIMPLE TEXTBOX VALUE
    '--------------------------------------------
    Private Sub m_FilterKey_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_FilterKey.TextChanged
        ' Refilters on every keystroke, so the grid narrows as the key is typed.
        Call SetFilter(True)
    End Sub

    '--------------------------------------------
    'LOAD FILTERED DATA USING SIMPLE TEXTBOX VALUE
    '--------------------------------------------
    Private Sub m_CustNoRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_CustNoRadio.Click
        ' Changing the search field reapplies the filter at once with the current key.
        Call SetFilter(True)
    End Sub
    Private Sub m_OrderNoRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_OrderNoRadio.Click
        Call SetFilter(True)
    End Sub
    Private Sub m_CustNameRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_CustNameRadio.Click
        Call SetFilter(True)
    End Sub


    '--------------------------------------------
    ' Auto Create Filter String for Searching the Database...
    '--------------------------------------------
    Private Sub SetFilter(ByVal cDoWhat As Boolean)


        ' The From date goes through f_ReturnFilterDateTimes with True and the To date with False.
        ' Both bound c_dterequire inclusively.
        Dim c_FromShpDate As Date = f_ReturnFilterDateTimes(True, m_From_DateTimePicker.Value)
        Dim c_ToShpDate As Date = f_ReturnFilterDateTimes(False, m_To_DateTimePicker.Value)
        Dim c_StatCode As String = "X"
        ' Single quotes are doubled so the key can sit inside a quoted filter literal, and % is
        ' appended for a starts-with match. For example, O'BR becomes O''BR%.
        Dim c_KeyIdentifier As String = Trim(m_FilterKey.Text).Replace("'", "''") & "%"
        ' Used when no search radio is checked. In that case the key is matched against c_statcode
        ' with NOT LIKE, and c_FilterCleared is built the same way.
        Dim c_FilterString As String = "(c_statcode NOT LIKE '" & c_KeyIdentifier & "' AND c_dterequire >= '" & c_FromShpDate & "' AND c_dterequire <= '" & c_ToShpDate & "')"
        Dim c_FilterCleared As String = "(c_statcode NOT LIKE '" & c_KeyIdentifier & "' AND c_dterequire >= '" & c_FromShpDate & "' AND c_dterequire <= '" & c_ToShpDate & "')"
        ' Hides only rows whose status code is X, with no key or date condition. SetFilter(False)
        ' applies it during Save All.
        Dim c_FilterClosed As String = "(c_statcode NOT LIKE '" & c_StatCode & "')"

        ' The three radios are exclusive, so at most one of these replaces the default. Each
        ' combines the status, key-prefix and date conditions.
        If m_CustNoRadio.Checked Then
            c_FilterString = "(c_statcode NOT LIKE '" & c_StatCode & "' AND c_custno LIKE '" & c_KeyIdentifier & "' AND c_dterequire >= '" & c_FromShpDate & "' AND c_dterequire <= '" & c_ToShpDate & "')"
        End If

        If m_OrderNoRadio.Checked Then
            c_FilterString = "(c_statcode NOT LIKE '" & c_StatCode & "' AND c_invno LIKE '" & c_KeyIdentifier & "' AND c_dterequire >= '" & c_FromShpDate & "' AND c_dterequire <= '" & c_ToShpDate & "')"
        End If

        If m_CustNameRadio.Checked Then
            c_FilterString = "(c_statcode NOT LIKE '" & c_StatCode & "' AND c_company LIKE '" & c_KeyIdentifier & "' AND c_dterequire >= '" & c_FromShpDate & "' AND c_dterequire <= '" & c_ToShpDate & "')"
        End If

        ' The filter changes only the MasterBindingSource view. CalTotCF, CloneData and SubUpdate
        ' loop over the underlying table and see every row.
        If cDoWhat Then
            If c_KeyIdentifier = "&" Then
                MasterBindingSource.Filter = c_FilterCleared
            Else
                MasterBindingSource.Filter = c_FilterString
            End If
        Else
            MasterBindingSource.Filter = c_FilterClosed
        End If

    End Sub
    ''' <summary>
    ''' After a load, Master keeps only type W rows and type B rows whose c_inhouse is False, all
    ''' forced to unticked. Type C rows and ticked B rows are dropped from the table. The kept rows
    ''' pass through the clone's Master table and back.
    ''' </summary>
    Private Sub ClearData()
        'Created a separate Empty Dataset for a CopyToData so that
        '1) Changes in Master records are reflected in the Orders Dataset.
        'This routine removes any TYPE W in Master and merges the
        'remaining Master Records back into the Order DataSets...

        Dim UnConfirmeddTable As DataTable
        Dim ConfirmedDataTable As DataTable

        UnConfirmeddTable = OrdersDataSetClone.Tables("Master")
        ConfirmedDataTable = OrdersDataSet.Master

        ' UnConfirmeddTable refers to this same table, so it starts empty before rows are
        ' imported.
        OrdersDataSetClone.Tables("Master").Clear()

        For Each t_TableRow In ConfirmedDataTable.Rows
            If t_TableRow.c_typeorder = "W" Or (t_TableRow.c_typeorder = "B" And t_TableRow.c_inhouse = False) Then
                ' The tick is cleared on the source row before ImportRow copies it.
                t_TableRow.c_inhouse = False
                UnConfirmeddTable.ImportRow(t_TableRow)
            End If
        Next

        ' Without this Clear, the Merge below would only update matching rows and the dropped rows
        ' would remain.
        Call OrdersDataSet.Master.Clear()                   ' Need to clear back to prevent DUPLICATION...
        ConfirmedDataTable.Merge(UnConfirmeddTable)     ' Merge the MAIN Table now with ONLY Confirmed Dates (FROM WORKDATES)
        ' The scratch table is emptied so CloneData starts from nothing.
        OrdersDataSetClone.Tables("Master").Clear()               ' Clear Out Confirmed Dates...

    End Sub
    ''' <summary>
    ''' The hidden text boxes stay bound to the current MasterBindingSource row.
    ''' f_SetTrackOrdersAryUpd reads its values from them after SubUpdate moves the position.
    ''' </summary>
    Private Sub OrderEntry_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' VERY IMPORTANT YOU USE THIS EVENT AND NOT THE ON_LOAD EVENT FOR SETTING INVISIBLE
        ' FIELDS SINCE VISIBLE OPTIONS CAN BE TRIGGERED IN THE ON_LOAD TO MAKE VISIBEL... FOR EXAMPLE DEFAULTED USER DEPT FIELD...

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
        C_discbalTextBox.Visible = False

    End Sub
    ''' <summary>
    ''' Rows are copied with their current values, including c_addon, which holds the print copies
    ''' AnyCellUpdate set when the order was ticked. This must run before the reload clears
    ''' OrdersDataSet.Master.
    ''' </summary>
    Private Sub CloneData()
        'Copies every Master record marked Confirmed (TYPE C) into the
        'separate clone Dataset so SubUpdate can process them after the reload...

        Dim UnConfirmeddTable As DataTable
        Dim ConfirmedDataTable As DataTable

        UnConfirmeddTable = OrdersDataSetClone.Tables("Master")
        ConfirmedDataTable = OrdersDataSet.Master

        OrdersDataSetClone.Tables("Master").Clear()

        For Each t_TableRow In ConfirmedDataTable.Rows
            If t_TableRow.c_typeorder = "C" Then
                UnConfirmeddTable.ImportRow(t_TableRow)
            End If
        Next

    End Sub
    ''' <summary>
    ''' For each order carried in the clone, finds the reloaded Master row with the same c_invno and
    ''' rewrites it as confirmed. Clone orders missing from the reload are skipped. Each order also
    ''' updates its detail rows and adds a print entry and a tracking entry.
    ''' </summary>
    Private Sub SubUpdate()

        ' ---------------------------------------------
        ' --- Update ONLY - NO DELETES OR INSERTS - CLONE TABLES...
        ' ---------------------------------------------

        Dim UnConfirmeddTable As DataTable
        Dim ConfirmedDataTable As DataTable

        UnConfirmeddTable = OrdersDataSetClone.Tables("Master")
        ConfirmedDataTable = OrdersDataSet.Master
        Dim lp_invno As String = ""

        For Each CloneRow In UnConfirmeddTable.Rows
            For Each t_DataRow In ConfirmedDataTable.Rows
                If CloneRow.c_invno = t_DataRow.c_invno Then
                    t_DataRow.c_typeorder = "C"                   'FIRST & FOREMOST - Set CONFIRM FLAG...
                    ' f_ReturnStrDate leaves its result in v_StrToDayDate, which is read straight
                    ' after. Every ticked order gets the same confirm date from the picker.
                    Call f_ReturnStrDate(True, m_ConfirmDateTimePicker.Value) : t_DataRow.c_dteconfirm = v_StrToDayDate
                    t_DataRow.c_usercf = Mid(v_UserSelName, 1, 3)
                    ' f_GetStrDate also writes v_StrToDayDate, so c_dteupdated must be stored
                    ' before CalTermsDueDate overwrites it with the due date.
                    Call f_GetStrDate(True)     'Type char DTE, TRUE (with Time) term for "Now" i.e. Current Time & Date...
                    t_DataRow.c_dteupdated = v_StrToDayDate
                    Call CalTermsDueDate(t_DataRow.c_terms)                       ' Call any Code to do Math for that Field (i.e Terms Due Date)...
                    t_DataRow.c_dtedue = v_StrToDayDate                           ' Update Due Date
                    Call SubUpdOrdType(t_DataRow.c_invno)                         ' Update All Detail Records so that WIP Totals Accurately Reflect order total...
                    ' Copies come from the clone row, because the reloaded row holds the stored
                    ' c_addon rather than the value set when ticking.
                    Call f_SetUpPrintUpd("AddCode", t_DataRow.c_invno, CloneRow.c_addon)      ' Save Any New "Y" Orders to be Printed...  CloneRow.c_addon = "Y" Copy... OR = "N"
                    lp_invno = t_DataRow.c_invno
                    ' Moving the position makes the hidden bound text boxes show this order,
                    ' including the c_dteconfirm just written. The tracking entry on the next line
                    ' is built from those boxes, so these two steps must stay in this order.
                    MasterBindingSource.Position = MasterBindingSource.Find("c_invno", lp_invno)
                    Call f_SetTrackOrdersAryUpd("AddCode", "0")
                    Exit For
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Passes the terms code in slot 20, lets the OrderUpdates dialog work out the due days, then
    ''' adds them to the confirm date. The result is left in v_StrToDayDate for SubUpdate to store
    ''' as c_dtedue.
    ''' </summary>
    Private Sub CalTermsDueDate(ByVal c_Terms As String)

        Dim a_TermCodeDueDays As Short = 0
        Dim a_openOrderToInvDate As Date = Date.Now
        Call p_PassValuesC(20, c_Terms)
        Using frm_sub_OrderEnt As New OrderUpdates
            frm_sub_OrderEnt.ReceiveVars("Terms", Date.Now, NoAry)
            frm_sub_OrderEnt.TopLevel = True
            frm_sub_OrderEnt.ShowDialog()
        End Using

        ' With Option Strict Off, the numbers become the strings "23" and "1" for f_ReturnValuesC.
        Dim CodeToShipData As String() = New String() {23, 1}                                ' Working Array
        ' If the returned text does not parse, the count stays 0 and the due date equals the
        ' confirm date.
        Decimal.TryParse(f_ReturnValuesC(CodeToShipData), a_TermCodeDueDays)                          ' Return Array
        ' For example, a 30-day terms code with a confirm date on day 10 gives a due date on day
        ' 40. The count starts from the picker value, not from today.
        a_openOrderToInvDate = m_ConfirmDateTimePicker.Value.AddDays(CType(a_TermCodeDueDays, Integer))  ' UPD Value
        Call f_ReturnStrDate(False, a_openOrderToInvDate)             'Type char DTE, False (No Time) term for Adding Days to Current Date...

    End Sub

    Private Sub All_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The exit question appears only while ticks are pending or a save has failed. Answering
        ' No cancels the close, including one started by Save All or a load error.
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True : Exit Sub
            End If
        End If
        ' Reached only when the close goes ahead.
        v_OpenFormsL(2) = False

    End Sub

    Private Sub CmdSetFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetFilter.Click
        Call SetFilter(True)
    End Sub
    '
    '--------------------------------------------------------------
    ' CHECK "on Leave" for Critical DataGridView Entries...
    '--------------------------------------------------------------
    Private Sub MasterDataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasterDataGridView.CurrentCellDirtyStateChanged

        ' Three guards: ignore events before the load finishes, ignore re-entry while this handler
        ' runs, and act only when the CF check-box cell (column 1) is selected.
        If Not vp_HasLoaded Then Exit Sub                       'Indicates a PreLoad
        If Not vp_InputHasChgCell Then Exit Sub                 'Indicates no change
        If Not MasterDataGridView.CurrentRow.Cells(1).Selected Then
            Exit Sub
        End If
        vp_InputHasChgCell = False

        'Required, cell "on Leave' event will be disabled more than once (it cycles) if in an datagrid updating def copies ect)...

        If f_IsThisCharPresent("WBC", MasterDataGridView.CurrentRow.Cells(11).Value) Then
            ' This runs only when f_IsThisCharPresent accepts column 11 (c_typeorder) against
            ' "WBC". The tick is then flipped in code between 0 and 1, the integer values the
            ' check box uses for unticked and ticked.
            If MasterDataGridView.CurrentRow.Cells(1).Value = 0 Then
                MasterDataGridView.CurrentRow.Cells(1).Value = 1
            Else
                MasterDataGridView.CurrentRow.Cells(1).Value = 0
            End If

            ' An order number that f_IsThisCharPresent matches against "X" is refused and its tick
            ' forced back to 0.
            If f_IsThisCharPresent(C_invnoTextBox.Text, "X") Then               'Not A Valid Order Number...
                v_Msg = "Order Number - " & C_invnoTextBox.Text & " is a InValid Order Number... Use Edit to Delete this TEMP order number..."
                v_MsgIcon = 3
                Call p_GetOkOnly()
                MasterDataGridView.CurrentRow.Cells(1).Value = 0
            End If
        End If

        ' AnyCellUpdate sets the type and copies first. The EndEdit calls after it push the value
        ' into the row so the next count sees it.
        Call AnyCellUpdate()
        If MasterDataGridView.IsCurrentCellDirty() Then
            MasterDataGridView.EndEdit()
            MasterBindingSource.EndEdit()
        End If

        vp_InputHasChgCell = True


    End Sub

    ''' <summary>
    ''' Ticking sets c_typeorder (column 11) to C and c_addon (column 12) to the current copies
    ''' text. Unticking sets W, also for rows that were type B, and leaves c_addon unchanged. Save
    ''' All is then enabled only while 1 to 45 orders are ticked.
    ''' </summary>
    Private Sub AnyCellUpdate()                 'When "c_Inhouse" is Checked, Need to Add Default Copies...

        If Not MasterDataGridView.CurrentRow.Cells(1).Selected Then Exit Sub
        If MasterDataGridView.CurrentRow.Cells(1).Value Then
            MasterDataGridView.CurrentRow.Cells(11).Value = "C"
            MasterDataGridView.CurrentRow.Cells(12).Value = Trim(m_PrtCopies.Text)
        Else
            MasterDataGridView.CurrentRow.Cells(11).Value = "W"
        End If

        ' Committing before CalTotCF makes the table, not just the grid cell, hold the new type.
        MasterBindingSource.EndEdit()
        MasterDataGridView.EndEdit()
        vp_AllowSaveAll = False
        CmdSaveAll.Enabled = False

        Call CalTotCF()

        ' The tick that goes past 45 is not undone, and the message repeats on each change until
        ' the count is back at 45 or below. For example, the 46th tick shows the message and
        ' disables Save All; unticking any one order re-enables it.
        If vp_IsOverLimit Then
            v_Msg = "You CANNOT Confirm More Than 45 Orders During A Single Session... Uncheck Back to 45 and Save All then Start Another Session"
            v_MsgIcon = 3
            Call p_GetOkOnly()
        End If

        If Not vp_IsOverLimit And Trim(m_TotConfirmed.Text) <> "0" Then
            vp_AllowSaveAll = True
            If Not CmdSaveAll.Enabled Then
                CmdSaveAll.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts type C rows in the whole Master table, ignoring the filter. After a load ClearData
    ''' has left no C rows, so the count starts at 0 and rises only with ticks made in this session.
    ''' </summary>
    Private Sub CalTotCF()

        vp_IsOverLimit = False
        Dim t_TableRowData As DataTable = Me.OrdersDataSet.Master
        Dim CFCount As Integer = 0
        For Each t_TableRow In t_TableRowData.Rows
            If t_TableRow.c_typeorder = "C" Then
                CFCount = CFCount + 1
            End If
        Next
        If CFCount > 45 Then vp_IsOverLimit = True
        m_TotConfirmed.Text = CFCount.ToString("N0")

    End Sub

    ''' <summary>
    ''' Handling this event replaces the grid's default error dialog with the program's generic
    ''' message.
    ''' </summary>
    Private Sub AnyDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles MasterDataGridView.DataError
        v_Msg = v_DataGridMessage
        v_MsgIcon = 3
        Call p_GetOkOnly()
    End Sub

    Private Sub m_PrtCopies_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_PrtCopies.Validated

        ' The text is rejected when f_IsThisCharPresent does not accept it against the digits 1 to
        ' 9, or f_IsLessThanOneInt reports it below one. The box then reverts to vp_DefCopies and
        ' takes focus again.
        If Not f_IsThisCharPresent("123456789", m_PrtCopies.Text) Or f_IsLessThanOneInt(m_PrtCopies.Text) Then
            v_Msg = "The Number of Copies is invalid... Try again..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            m_PrtCopies.Text = vp_DefCopies.ToString("N0")
            m_PrtCopies.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Maintains v_cTrackOrderUpdAry: 50 slots of 13 fields, one slot per confirmed order. "Empty"
    ''' clears it after each load, "AddCode" fills a slot from the hidden bound text boxes for the
    ''' current row, and "Update" hands the whole array to GLUpdates after the database save.
    ''' </summary>
    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)

        Select Case Trim(cDoWhat)

            Case "Empty"
                For fa_count = 0 To 49                        'Clear any Data Entries or Code...
                    v_cTrackOrderUpdAry(fa_count, 0) = ""
                    v_cTrackOrderUpdAry(fa_count, 1) = ""
                    v_cTrackOrderUpdAry(fa_count, 2) = ""
                    v_cTrackOrderUpdAry(fa_count, 3) = ""
                    v_cTrackOrderUpdAry(fa_count, 4) = ""
                    v_cTrackOrderUpdAry(fa_count, 5) = ""
                    v_cTrackOrderUpdAry(fa_count, 6) = ""
                    v_cTrackOrderUpdAry(fa_count, 7) = ""
                    v_cTrackOrderUpdAry(fa_count, 8) = ""
                    v_cTrackOrderUpdAry(fa_count, 9) = ""
                    v_cTrackOrderUpdAry(fa_count, 10) = ""
                    v_cTrackOrderUpdAry(fa_count, 11) = ""
                    v_cTrackOrderUpdAry(fa_count, 12) = ""
                Next
            Case "AddCode"
                Dim t_invno As String = Trim(C_invnoTextBox.Text)
                Dim t_UpdIndex As Int32 = 0
                ' Uses the slot already holding this order number, otherwise the first empty one.
                ' With at most 45 confirmations the 50 slots do not fill; if they did, t_UpdIndex
                ' would stay 0 and slot 0 would be overwritten.
                For fa_count = 0 To 49                                   ' CHECK IF IT ALREADY HAS BEEN BYPASSED...
                    If Trim(v_cTrackOrderUpdAry(fa_count, 0)) = t_invno Then
                        t_UpdIndex = fa_count
                        Exit For
                    End If
                    If v_cTrackOrderUpdAry(fa_count, 0) = "" Then
                        t_UpdIndex = fa_count
                        Exit For
                    End If
                Next
                ' Values come from MasterBindingSource's current row, so SubUpdate must move the
                ' position to this order first.
                v_cTrackOrderUpdAry(t_UpdIndex, 0) = C_invnoTextBox.Text           'OrderNumber (WORK Type) 
                v_cTrackOrderUpdAry(t_UpdIndex, 1) = C_custnoTextBox.Text          'CustomerNumber          
                v_cTrackOrderUpdAry(t_UpdIndex, 2) = C_dteaddedTextBox.Text        'Date Added - (Current)  
                v_cTrackOrderUpdAry(t_UpdIndex, 3) = C_dteconfirmTextBox.Text      'Date Confirmed
                v_cTrackOrderUpdAry(t_UpdIndex, 4) = C_totsaleTextBox.Text         'Total Sale (WORK Type)  
                v_cTrackOrderUpdAry(t_UpdIndex, 5) = "C"                           'HolderType
                v_cTrackOrderUpdAry(t_UpdIndex, 6) = "O"                           'CheckOutType
                v_cTrackOrderUpdAry(t_UpdIndex, 7) = C_userctTextBox.Text          'Original Creation User Id
                v_cTrackOrderUpdAry(t_UpdIndex, 8) = Mid(v_UserSelName, 1, 3)       'Present Check Out User Id
                v_cTrackOrderUpdAry(t_UpdIndex, 9) = C_companyTextBox.Text         'Company Name
                v_cTrackOrderUpdAry(t_UpdIndex, 10) = Mid(v_CompNo, 1, 3)           'CompanyBranchNumber
                v_cTrackOrderUpdAry(t_UpdIndex, 11) = "Good"                        'Return Message for Validation (not used here)...
                v_cTrackOrderUpdAry(t_UpdIndex, 12) = C_discbalTextBox.Text        'GL Cash Disc Bal account...


            Case "UnDoCode"
                Dim vp_invno As String = Trim(C_invnoTextBox.Text)
                For fa_count = 0 To 49                                   ' CHECK IF IT ALREADY HAS BEEN BYPASSED...
                    If Trim(v_cTrackOrderUpdAry(fa_count, 0)) = vp_invno Then
                        v_cTrackOrderUpdAry(fa_count, 11) = "Skip"                  ' NOW SET CHANGE FROM TYPE C to W...
                        Exit For
                    End If
                    If v_cTrackOrderUpdAry(fa_count, 0) = "" Then                 'IF End of Files then Exit..
                        Exit For
                    End If
                Next fa_count

            Case "Update"
                ' Nothing is sent when slot 0 is empty, meaning no order was added.
                If Not f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) Then
                    Dim LC_Count As Integer = 0
                    Using frm_GetAccountUpd_Codes As New GLUpdates
                        frm_GetAccountUpd_Codes.ReceiveVars("TrackOrderUpd")
                        frm_GetAccountUpd_Codes.TopLevel = True
                        frm_GetAccountUpd_Codes.ShowDialog()
                    End Using
                    ' A result starting with NOGOOD shows a warning, but Exit Sub leaves only this
                    ' method. CmdSaveAll_SubUpdate2 still goes on to the print queue and printing.
                    If Mid(f_ReturnValuesC(New String() {9, 1}), 1, 6) = "NOGOOD" Then
                        v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                        v_MsgIcon = 1
                        Call p_GetOkOnly() : Exit Sub
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' For the given order, every Details and DetailKit row not in status D is set to type C,
    ''' marked done and given c_discid6 "N". Details rows also get shipped quantity set equal to
    ''' ordered quantity. The whole table is scanned on each call.
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal c_InvNo As String)

        ' Update Detail File so that the matching YES records for the same product get set
        ' to WORK which will show in small font in DISPLAY GRID...

        Dim UnConfirmeddTable As DataTable                  'New Update Dates Clone
        Dim ConfirmedDataTable As DataTable                 'Clone of All Data from WorkFile before RESET...

        'WARNING ONLY USE THIS CODE FOR RESETTING CANCEL BACK POINTERS (i.e. Detail File)

        UnConfirmeddTable = OrdersDataSet.Details
        For Each UnConfirmedDataRow In UnConfirmeddTable.Rows
            If UnConfirmedDataRow.c_invno = c_InvNo And UnConfirmedDataRow.c_statcode <> "D" Then
                UnConfirmedDataRow.c_typeorder = "C"
                UnConfirmedDataRow.c_done = True
                UnConfirmedDataRow.c_discid6 = "N"
                UnConfirmedDataRow.c_qtyship = UnConfirmedDataRow.c_qtyord
            End If
        Next

        ConfirmedDataTable = OrdersDataSet.DetailKit
        For Each UnConfirmedDataRow In ConfirmedDataTable.Rows
            If UnConfirmedDataRow.c_invno = c_InvNo And UnConfirmedDataRow.c_statcode <> "D" Then
                UnConfirmedDataRow.c_typeorder = "C"
                UnConfirmedDataRow.c_done = True
                UnConfirmedDataRow.c_discid6 = "N"
            End If
        Next

    End Sub

    ''' <summary>
    ''' Keeps the print list in vp_DeletedCodes slots 50 to 99. "Empty" clears them after each load.
    ''' "AddCode" replaces the entry for an order already listed, keeping its slot, or else uses the
    ''' first empty slot; when all 50 are full, the new order is not added.
    ''' </summary>
    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_InvNo As String, ByVal v_Copies As String)

        'Save Any New "Y" Orders to be Printed...  CloneRow.c_addon = "Y" Copy... OR = "N"

        If v_SetID = "Empty" Then
            For v_count = 50 To 99                                             ' Save Any Deleted Orders from Original Listing to delete from PrintQue...
                vp_DeletedCodes(v_count) = ""                                  ' Clear any Data already created for Order Numbers...
            Next
            Exit Sub
        End If

        If v_SetID = "AddCode" Then

            ' This local v_ans is always "Yes", so every entry is flagged for printing.
            Dim v_ans As String = "Yes"                                         ' Always default save...
            Dim v_cCopies As String = Trim(v_Copies)
            Dim LoopFor As Boolean = True
            For v_count = 50 To 99                                              ' CHECK IF IT ALREADY HAS THE ORDER BEFORE WE ADD IT...
                If f_IsStringEmpty(vp_DeletedCodes(v_count)) Then
                Else
                    If Mid(vp_DeletedCodes(v_count), 1, 8) = v_InvNo Then      ' ADD AGAIN A NEW Y or N but keep the copy code in same spot...
                        vp_DeletedCodes(v_count) = Trim(v_InvNo) & v_ans & "C" & v_cCopies
                        LoopFor = False
                        Exit For
                    End If
                End If
            Next

            If LoopFor Then
                For v_count = 50 To 99                                          ' ADD A NEW ENTRY...
                    If f_IsStringEmpty(vp_DeletedCodes(v_count)) Then
                        vp_DeletedCodes(v_count) = Trim(v_InvNo) & v_ans & "C" & v_cCopies
                        Exit For
                    End If
                Next
            End If

        End If

    End Sub
    ''' <summary>
    ''' Builds the list PrtOrders reads from v_cPrtOrderNumCodes: one "order - C&lt;copies&gt;" line
    ''' per entry flagged Yes, then a final "PrintAll - " line. For example, entries "00012345YesC2"
    ''' and "00012346YesC1" give "00012345 - C2", "00012346 - C1" and "PrintAll - C". The extraction
    ''' assumes 8-character order numbers.
    ''' </summary>
    Private Sub SubPrtOrders()

        Dim x As String = ""
        For v_count = 0 To 49
            v_cPrtOrderNumCodes(v_count) = ""
        Next                                                            ' FIRST CLEAR ANY EXISTING CODES FROM ARRAY SET...
        For idx As Integer = 50 To 99
            If Not f_IsStringEmpty(vp_DeletedCodes(idx)) Then
                If Mid(vp_DeletedCodes(idx), 9, 3) = "Yes" Then
                    For v_count = 0 To 49
                        If f_IsStringEmpty(v_cPrtOrderNumCodes(v_count)) Then
                            v_cPrtOrderNumCodes(v_count) = Mid(vp_DeletedCodes(idx), 1, 8) & " - " & Mid(vp_DeletedCodes(idx), 12, 2)
                            ' x keeps the character at position 12 of the last entry, which is
                            ' then used on the PrintAll line.
                            x = Mid(vp_DeletedCodes(idx), 12, 1)
                            Exit For
                        End If
                    Next
                End If
            End If
        Next
        For v_count = 0 To 49
            If f_IsStringEmpty(v_cPrtOrderNumCodes(v_count)) Then
                v_cPrtOrderNumCodes(v_count) = "PrintAll - " & x
                Exit For
            End If
        Next


        If Not f_IsStringEmpty(v_cPrtOrderNumCodes(0)) Then                     ' IF NO UPDATE CODES THEN DON'T CALL THE FORM...
            Dim v_Code As Boolean = True
            Dim v_Repeat As Boolean = True
            ' PrtOrders opens with True. After it closes, if slot 1 of the list is still filled,
            ' the user is asked about emptying the queue, and No reopens PrtOrders with the same
            ' list. Yes, or an empty slot 1, ends the loop.
            Do While v_Repeat
                v_Repeat = False
                Using frm_SingleUpd_Codes As New PrtOrders
                    frm_SingleUpd_Codes.ReceiveVars(v_Code)
                    frm_SingleUpd_Codes.TopLevel = True
                    frm_SingleUpd_Codes.ShowDialog()
                End Using
                If Not f_IsStringEmpty(v_cPrtOrderNumCodes(1)) Then
                    v_Msg = "Do you want to Empty the Print Queue?"
                    v_MsgIcon = 3
                    Call p_GetYesNo()
                    If v_ans = "No" Then
                        v_Repeat = True
                    End If
                End If
            Loop
        End If
    End Sub
    ''' <summary>
    ''' Copies the first 8 characters of each print entry, with code "U", into v_cLostSalesUpdAry,
    ''' then asks OrderUpdates ("UpdPrintQue") to apply them. Up to six attempts are made, each
    ''' starting with slot 8 set to GOOD. Any result other than NOGOOD ends the loop.
    ''' </summary>
    Private Sub SubUpdPrtQue()

        'vp_DeletedCodes IS BUILT IN FORM LOAD...
        'See SubUpdate for Build-Up Routine...
        'v_cLostSalesUpdAry - IS (as known to all) Docs to be Printed for GLUpdate...

        For v_count = 0 To 499                                          'FIRST CLEAR ANY PRIOR ENTRIES IN LIST...
            v_cLostSalesUpdAry(v_count, 0) = ""
            v_cLostSalesUpdAry(v_count, 1) = ""
        Next
        For v_count = 50 To 99                                           ' NOW GO get Deleted List and Add NEW ONLY Orders... 
            'CALL CODE - Then COPY to global array for GL print process...
            If f_IsStringEmpty(vp_DeletedCodes(v_count)) Then
            Else
                For v_cCount2 = 0 To 499
                    If f_IsStringEmpty(v_cLostSalesUpdAry(v_cCount2, 0)) Then    'NEED A UPDATE TO PrtQue as to what is to be printed on 
                        v_cLostSalesUpdAry(v_cCount2, 0) = Mid(vp_DeletedCodes(v_count), 1, 8)    'Set the PrtQue record to be converted to PrtBatch after this is run...
                        v_cLostSalesUpdAry(v_cCount2, 1) = "U"        'UPD code to switch from type "D" to type "B"
                        Exit For
                    End If
                Next
            End If
        Next

        If Not f_IsStringEmpty(v_cLostSalesUpdAry(0, 0)) Then
            Dim x As Short = 0
            For x = 0 To 5                                                                 ' Now Call GLUpdate - WIP Counter Check - To Move Every Invoice for Confirmed
                Call p_PassValuesC(8, "GOOD")                                               ' Setup Verification that WIP Has Not Changed the Order details is OK... 8 = ReturnMessage
                Using frm_GLUpd_Codes As New OrderUpdates
                    frm_GLUpd_Codes.ReceiveVars("UpdPrintQue", Date.Now, NoAry)
                    frm_GLUpd_Codes.TopLevel = True
                    frm_GLUpd_Codes.ShowDialog()
                End Using
                Dim v_DataString As String = Trim(f_ReturnValuesC(New String() {8, 1}))     ' a_RtnWIPValidation from GL Module...
                If v_DataString <> "NOGOOD" Then
                    Exit For                                                               ' Successful Update IF not equal to "NOGOOD"   
                End If

                ' The first five failures retry at once without showing v_Msg. Only after the
                ' sixth failed attempt, with x = 5, does the OK-only warning appear.
                If x < 5 Then
                    v_Msg = "Unable to update PrintQue, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                    v_MsgIcon = 3
                Else
                    v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                    v_MsgIcon = 1
                    Call p_GetOkOnly()
                End If

            Next
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the order number prints that one order with its current type code, for
    ''' example "00012345 - W". The same period limits as the confirm-date Leave check are applied
    ''' first. This replaces the contents of v_cPrtOrderNumCodes.
    ''' </summary>
    Private Sub MasterDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MasterDataGridView.CellContentDoubleClick


        If Not MasterDataGridView.CurrentRow.Cells(0).Selected Then
            Exit Sub                                'OrderNo not selected so leave...
        End If
        If m_ConfirmDateTimePicker.Value > vp_NextPeriodDate Then
            v_Msg = "You CANNOT Confirm Into Next Period... Set The Confirm Date Into Current Period..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            m_ConfirmDateTimePicker.Focus()
            Exit Sub
        End If

        If m_ConfirmDateTimePicker.Value <= vp_LastPeriodDate Then
            v_Msg = "You CANNOT Post Shipments Into Previous Period... Set The Ship Date Into Current Period..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            m_ConfirmDateTimePicker.Focus()
            Exit Sub
        End If

        Dim v_invno As String = Trim(MasterDataGridView.CurrentRow.Cells(0).Value)
        Dim v_MasterUpdateCode As String = Trim(MasterDataGridView.CurrentRow.Cells(11).Value)

        For v_count = 0 To 49
            v_cPrtOrderNumCodes(v_count) = ""
        Next
        v_cPrtOrderNumCodes(0) = Trim(v_invno) & " - " & v_MasterUpdateCode
        If Not f_IsStringEmpty(v_cPrtOrderNumCodes(0)) Then
            ' PrtOrders opens with False here, versus True for the batch print after saving.
            Dim v_Code As Boolean = False
            Using frm_SingleUpd_Codes As New PrtOrders
                frm_SingleUpd_Codes.ReceiveVars(v_Code)
                frm_SingleUpd_Codes.TopLevel = True
                frm_SingleUpd_Codes.ShowDialog()
            End Using
        End If

    End Sub

#Region "Start of Thread Operations"
    ''' <summary>
    ''' Clears the three order tables, then asks LoadDataThread1 for Master only. Character 3 of
    ''' m_DataTablesUpd becomes y and character 14 becomes L, so m_CompleteHandle sends the result
    ''' to TrdMergeTables; for example, "123456789012TL" becomes "12y456789012TL". Both buttons stay
    ''' disabled until the merge re-enables Refresh.
    ''' </summary>
    Private Sub TrdLoadTables()           'Call Many Time - Format as needed and add data...
        'Properties Documentation
        '   cThreadCallData           = Used as a switch for DataSave through LoadOrderDataThread Class
        '   cThreadCallCode           = Used as a switch for your use (ie, if same thread loads to different forms)
        '   thread.CallDataTables()   = Created in ThreadHandlers.Vb. Passes any data when .Invoke is triggered...
        '                               And - The arguments must match between "New Thread", the Delegate sub, 
        '                                     The "Invoke" and the "Virtual-Form LoadDataSet_Eventhandler.

        CmdSaveAll.Enabled = False : CmdRefresh.Enabled = False
        OrdersDataSet.Master.Clear()
        OrdersDataSet.Details.Clear()
        OrdersDataSet.DetailKit.Clear()

        Call p_PassValuesC(12, "1")                 'Call Data...
        m_DataTablesUpd = "12y456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"                                  ' Factor Flags on Data Sets that are Needed for change processed...
        Call p_ProGressBar(True, "Loading Order Entry Data...", 3)                                       ' Set the Ptr Progress Bar Initialization...
        LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub

    ''' <summary>
    ''' Only file id "C" starts a load: all three tables are cleared and requested together. The
    ''' flag string becomes, for example, "12yy5678y012TC", which selects the Master, Details and
    ''' DetailKit merges and the sub-table path. Any other id only disables the buttons and stores
    ''' cKeyID.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        CmdSaveAll.Enabled = False : CmdRefresh.Enabled = False
        Call p_PassValuesC(11, cKeyID)    ' See detailCost Preloading... Load return values into ARRAY
        Call p_PassValuesC(12, "1")       ' Call Data...
        If Trim(cFileID) = "C" Then
            OrdersDataSet.Master.Clear()
            OrdersDataSet.Details.Clear()
            OrdersDataSet.DetailKit.Clear()
            m_DataTablesUpd = "12yy5678y012" & Mid(m_DataTablesUpd, 13, 1) & "C"                                  ' Factor Flags on Data Sets that are Needed for change processed...
            Call p_ProGressBar(True, "Reloading Order Entry Data...", 4)                                       ' Set the Ptr Progress Bar Initialization...
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", "na", "na", "DetailKit", "na", "na", "Load")
        End If

    End Sub

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        '-------------------------------------------------------
        ' ALL THREADS CALL THIS SUB WHEN THE DATA IS RECEIVED...
        '-------------------------------------------------------
        'Assign Input DataSet to Class/Form level DataSet...
        m_DataSetClone1 = t_CloneName1
        ' Runs on the UI thread through BeginInvoke. Character 14 "L" routes to TrdMergeTables,
        ' while "S" or "C" routes to TrdMergeSubTables.
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then                 'Master Load Phase (L)
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then                     'First Run thru (T)
                Call TrdMergeTables(True)                ' Bind the First Master Table to the DataGridView...
            Else
                Call TrdMergeTables(False)        'No Bind for Master Table...
            End If
        End If

        If f_IsThisCharPresent("SC", Mid(m_DataTablesUpd, 14, 1)) Then 'Sub Phase Load (S) or Sub Phase Backup (C)
            Call TrdMergeSubTables()
        End If

        ' Cleared last, after the merge. By the time the Save All timer sees the thread free, the
        ' reloaded rows are already in OrdersDataSet.
        v_cThreadRunning(1) = False

    End Sub
    ''' <summary>
    ''' A load error stops the save timer, frees the thread flag and closes the form. Closing still
    ''' asks first if ticks are pending.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCr & vbLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Cancellation from the load thread is handled like an error: timer stopped, flag freed, form
    ''' closed.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCr & vbLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Close()
    End Sub
    '------------------------------------------------------------------
    '
    'Handler (CompleteEventHandle) and other Virtual Methods are created in "LoadDataThread1.Designer.vb"
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As System.Data.DataSet, _
                                           ByRef t_CloneName2 As System.Data.DataSet, _
                                           ByRef t_CloneName3 As System.Data.DataSet, _
                                           ByRef t_CloneName4 As System.Data.DataSet)

    ''' <summary>
    ''' These delegate signatures match the handlers, so BeginInvoke can call them with the argument
    ''' arrays below.
    ''' </summary>
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)            'Note: The ByRef means to pass back the "t_TableName" value...
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()
    'Review Module-Level Global Definition - Delegate Sub - for parameters and Argument Passing.
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, _
                                                    ByRef t_CloneName2 As DataSet, _
                                                    ByRef t_CloneName3 As DataSet, _
                                                    ByRef t_CloneName4 As DataSet) _
                        Handles LoadDataThread1.LoadDataSetComplete

        ' BeginInvoke queues m_CompleteHandle on the form's UI thread and returns at once,
        ' whichever thread raised the event. Controls and bound tables are therefore touched only
        ' on the UI thread.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), _
                       New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

#End Region


    ''' <summary>
    ''' Merges the freshly loaded rows into OrdersDataSet, runs ClearData to keep only unticked W
    ''' and B orders, and empties the tracking and print lists. It then sorts, counts and filters
    ''' the grid. vp_HasLoaded is set last so the grid events raised by this work are ignored.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)                                'Note: Assign Each DataSet to a "RealTable" in this Dataset...

        Call p_ProGressBar(False, "Finalizing Order Entry Load...", 0)

        ' The temporary table is cleared after each merge so a later merge does not bring the same
        ' rows in again.
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()           ' Clear Temp DataSet after merge to MAIN
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()           ' Clear Temp DataSet after merge to MAIN
        End If

        Call ClearData()

        f_SetTrackOrdersAryUpd("Empty", "0")
        Call f_SetUpPrintUpd("Empty", "Nothing", "1")

        ' Both branches set the same sort by order number.
        If cFirstRun Then
            MasterBindingSource.Sort = "c_invno ASC"
        Else
            MasterBindingSource.Sort = "c_invno ASC"
        End If

        MasterDataGridView.Refresh()
        Call p_ProGressBar(False, "Completed Process......", 0)
        vp_AllowSaveAll = False
        ' Resets the count box to the number of C rows left, which is 0 after ClearData.
        Call CalTotCF()
        Call SetFilter(True)
        CmdRefresh.Enabled = True
        vp_HasLoaded = True
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Used by Save All's reload. It merges Master, Details and DetailKit by flag without running
    ''' ClearData, so the tables hold the rows as stored and SubUpdate can reapply the ticks. The
    ''' tracking and print lists are not cleared here, and vp_HasLoaded stays False, so grid ticks
    ''' are ignored until CmdSaveAll_SubUpdate2 sets it again when the form stays open.
    ''' </summary>
    Private Sub TrdMergeSubTables()                'Note: Assign Each DataSet to a "RealTable" in this Dataset...

        ' ----------------------------------------------------------------------------------------------------------
        ' - UPDATE ONLY AFFECTING FIELDS on THE MASTER FILE (NOTE: C_FIELD UPDATES NOT ALLOWED ON GIVE/SS TABLES... 
        ' -  ONLY Update,Delete, and Insert Rows on Detail Record Sets (Note: data clone let's you keep original set 
        ' -  of data for processing without worrying about current updates - "Original" not needed for this module...
        ' ----------------------------------------------------------------------------------------------------------

        Call p_ProGressBar(False, "Finalizing Sub Table Load...", 0)

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then             'c_field Update Only on Master file...
            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
            MasterDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()           ' Clear Temp DataSet after merge to MAIN
            MasterDataGridView.Refresh()                         ' Refesh to Show Possible Updated Record
        End If

        ' NOTE: No "MainDataTable" - It's already Loaded from Dataset...
        ' We just added or deleted RELATED DATA TABLES that is linked to "MAIN"

        If Mid(m_DataTablesUpd, 9, 1) = "y" Then             'DataSet = m_DataSetClone2
            OrdersDataSet.DetailKit.Merge(m_DataSetClone2.Tables("DetailKit"))     'Clear Out the SP - Add New Records...
            m_DataSetClone2.Tables("Detailkit").Clear()
        End If
        Call p_ProGressBar(False, "Completed Process......", 0)

        If Mid(m_DataTablesUpd, 14, 1) = "C" Then                'Backup (Saveall)  - *** CANCEL LOAD *** 
            MasterBindingSource.Sort = "c_invno ASC"
        End If

        ' Applies only the status filter, the same one Save All set before the reload.
        Call SetFilter(False)
        v_WorkProGressBar.Hide()

    End Sub

End Class
