''' <summary>
''' Shared state: vp_HasLoaded blocks checkbox handling while rows are being filled,
''' vp_InputHasChgCell stops the grid handler from re-entering itself, and vp_AllowSaveAll must be
''' True before CmdsOnOff will enable Update.
''' </summary>
Public Class RptCrdCards
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_HasLoaded As Boolean = False
    Dim vp_InputHasChgCell As Boolean = True
    ''' <summary>
    ''' Takes the first three characters of v_CompNo when the form is created.
    ''' </summary>
    Private vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    ''' <summary>
    ''' Built in LoadAllData as an empty copy of the dataset's schema, then used by printing to hold
    ''' only the rows that are switched on.
    ''' </summary>
    Private OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Rows of the current load that have been sent to the report window.
    ''' </summary>
    Private vp_PrintedRows As New List(Of Object)

    Private Sub HostWIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        m_ProcessingMessage.Text = ""
        m_ProcessingMessage.Refresh()
        ' Everything is disabled while loading; afterwards the Update button stays off until a
        ' checkbox change or a print run sets vp_AllowSaveAll.
        CmdsOnOff(False, False, False, False)

        'setup radio buttons
        m_RadioConfirmed.Checked = True
        m_RadioWorkOrder.Checked = False

        ' Loads the Confirmed list first, because the radio buttons were just set.
        LoadAllData()

        CmdsOnOff(True, True, False, False)

        vp_HasLoaded = True

    End Sub

    Private Sub LoadAllData()

        ' The radio button chooses the first filter argument. CardTranTableAdapter has
        ' ClearBeforeFill set, so each fill replaces the rows already in the grid.
        p_ProGressBar(True, "Retrieving Open Credit Cards Print Queue Data...", 2)

        If m_RadioConfirmed.Checked = True Then

            CardTranTableAdapter.FillByOpenPrint(Me.OrdersDataSet.CardTran, "C", "O")
            m_OnlyOrderTypeLabel.Text = "Only Confirmed Orders with Credit Card Terms are listed..."
            m_OnlyOrderTypeLabel.Refresh()

        End If

        If m_RadioWorkOrder.Checked = True Then

            CardTranTableAdapter.FillByOpenPrint(Me.OrdersDataSet.CardTran, "W", "O")
            m_OnlyOrderTypeLabel.Text = "Only Open Work Orders with Credit Card Terms are listed..."
            m_OnlyOrderTypeLabel.Refresh()

        End If

        p_ProGressBar(False, "Retrieving Open Credit Cards Print Queue Data...", 1)

        ' Sets the starting state of the On/Off column, so rows not yet printed start switched on
        ' and printed rows start off.
        For Each Row As Object In Me.OrdersDataSet.CardTran.Rows

            If Row.c_prtcode = "N" Then 'reset NO is Print = True and does nothing in UPDATE when saved back
                Row.c_printnow = True
            ElseIf Row.c_prtcode = "Y" And Row.c_printnow = True Then 'Reset YES is Print = False for page initial load
                Row.c_printnow = False
            End If

        Next

        ' DataSet.Clone copies tables and columns but no rows.
        OrdersDataSetClone = Me.OrdersDataSet.Clone
        vp_PrintedRows.Clear()

        p_ProGressBar(False, "Finalizing Load...", 0)

        ' After a reload, Update stays unavailable until the user makes a new change.
        vp_AllowSaveAll = False

        v_WorkProGressBar.Hide()

    End Sub

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage

        v_MsgIcon = 3
        ' The tenth character of v_UserDefaults decides whether to ask for confirmation; any other
        ' value saves without asking.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If

        If v_ans = "Yes" Then

            CmdsOnOff(False, False, False, False)

            Try

            vp_HasLoaded = False

            p_ProGressBar(True, "Initializing Open Credit Cards Updates...", 2)

            ' Every row still switched on that was sent to the report window is marked printed.
            For Each Row As Object In Me.OrdersDataSet.CardTran.Rows

                If Row.c_printnow AndAlso vp_PrintedRows.Contains(Row) Then

                    Row.c_prtcode = "Y"

                End If

            Next

            p_ProGressBar(False, "Updating Open Credit Cards Data...", 0)

            Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)

            v_WorkProGressBar.Hide()

            Catch ex As Exception

                v_WorkProGressBar.Hide()

                MsgBox(ex.Message, MsgBoxStyle.Critical)

            End Try

            ' Runs whether or not UpdateAll threw, so the form closes after an error message too.
            Close()

        End If

    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click

        Try

            vp_HasLoaded = False

            LoadAllData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_WorkProGressBar.Hide()
        End Try

        ' Runs even if loading failed, so the commands come back on.
        CmdsOnOff(True, True, False, False)

        vp_HasLoaded = True

    End Sub

    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffPrt As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffSaveAll As Boolean)

        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        ' Update is enabled only when the caller asks for it and vp_AllowSaveAll is also True.
        CmdSaveAll.Enabled = OnOffSaveAll
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If
        BindingNavigatorPositionItem.Enabled = OnOff
        CmdPrtQue.Enabled = OnOffPrt
        CardTranDataGridView.Enabled = OnOff
        ' A position of 0 means the list is empty, so Print and Update are turned off whatever was
        ' passed in.
        If BindingNavigatorPositionItem.Text = 0 Then
            CmdPrtQue.Enabled = False
            CmdSaveAll.Enabled = False
        End If

    End Sub

    Private Sub SetFilter(ByVal cDoWhat As String)
        Dim p1, p2 As String
        p1 = "X"
        p2 = "(c_statcode NOT LIKE '" & p1 & "')"
        Dim p3 As String = "(c_printnow = True)"
        ' "P" shows only rows switched on. Any other value hides rows whose c_statcode equals "X",
        ' because LIKE with no wildcard matches exact text.
        If cDoWhat = "P" Then
            CardTranBindingSource.Filter = p3
        Else
            CardTranBindingSource.Filter = p2
        End If
    End Sub

    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        C_printnowCheckBox.Visible = False

    End Sub

    Private Sub All_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub


    ''' <summary>
    ''' Cells(2) is the On/Off column bound to c_printnow. Writing to the cell raises this event
    ''' again, so vp_InputHasChgCell is cleared first to stop the nested call from doing anything.
    ''' </summary>
    Private Sub CardTranDataGridView_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CardTranDataGridView.CurrentCellDirtyStateChanged

        If vp_HasLoaded = True Then

            If vp_InputHasChgCell = True Then

                If CardTranDataGridView.CurrentRow.Cells(2).Selected = True Then

                    vp_InputHasChgCell = False

                    ' The cell value is set to the opposite of its current value, 0 or 1.
                    If CardTranDataGridView.CurrentRow.Cells(2).Value = 0 Then

                        CardTranDataGridView.CurrentRow.Cells(2).Value = 1

                    Else

                        CardTranDataGridView.CurrentRow.Cells(2).Value = 0

                    End If

                    AnyCellUpdate()

                    ' Ending the edit on both the grid and the binding source commits the change
                    ' into the c_printnow row at once, so Print sees it without the user leaving
                    ' the cell.
                    If CardTranDataGridView.IsCurrentCellDirty Then

                        CardTranDataGridView.EndEdit()

                        CardTranBindingSource.EndEdit()

                    End If

                    vp_InputHasChgCell = True

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Only an edit in the On/Off column unlocks Update.
    ''' </summary>
    Private Sub AnyCellUpdate()

        If CardTranDataGridView.CurrentRow.Cells(2).Selected = True Then

            vp_AllowSaveAll = True

            If CmdSaveAll.Enabled = False Then CmdSaveAll.Enabled = True

        End If

    End Sub

    Private Sub CmdPrtQue_Click(sender As Object, e As EventArgs) Handles CmdPrtQue.Click

        m_ProcessingMessage.Text = "Working... Please wait..."
        m_ProcessingMessage.Refresh()

        Dim vp_FoundPrt As Boolean = False
        CmdsOnOff(False, False, False, False)

        Dim CardTran As System.Data.DataTable = Me.OrdersDataSet.CardTran

        ' Leftover rows are cleared before rows are copied in, so the report gets only this run's
        ' selection.
        OrdersDataSetClone.Tables("CardTran").Clear()

        Dim TheCardTranClone As DataTable = OrdersDataSetClone.Tables("CardTran")
        Dim CardTranClone As DataRow = TheCardTranClone.NewRow
        Dim NumberColumns As Int16 = OrdersDataSetClone.Tables("CardTran").Columns.Count

        For Each Row As Object In CardTran.Rows

            If Row.c_printnow Then

                vp_FoundPrt = True
                vp_PrintedRows.Add(Row)

                ' Copying column by column by index depends on the clone having the same column
                ' order as CardTran, which Clone ensures.
                For Counter As Int16 = 0 To NumberColumns - 1

                    CardTranClone(Counter) = Row(Counter)

                Next

                TheCardTranClone.Rows.Add(CardTranClone)
                ' A DataRow can be added to a table only once, so a fresh row is made for the next
                ' match.
                CardTranClone = TheCardTranClone.NewRow

            End If

        Next

        m_ProcessingMessage.Text = "(1a) Not Loaded... Working..."

        If vp_FoundPrt = True Then

            m_ProcessingMessage.Text = "(1b) Loaded... Please wait..."

            Using HoldPrtCrd As New PrintCrdCards

                ' The report window receives only the switched-on rows; ShowDialog blocks until it
                ' closes, and Using disposes it afterwards.
                HoldPrtCrd.ReceiveVars("C", OrdersDataSetClone)
                HoldPrtCrd.TopLevel = True
                HoldPrtCrd.ShowDialog()

            End Using

            vp_AllowSaveAll = True

        End If

        OrdersDataSetClone.Tables("CardTran").Clear()

        m_ProcessingMessage.Text = ""
        m_ProcessingMessage.Refresh()
        ' Unlike after a load, Update is allowed here once something has been printed.
        CmdsOnOff(True, True, False, True)

    End Sub


End Class
