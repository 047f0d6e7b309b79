Partial Public Class PurgeHist
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Before any screen setup, Load refuses to open while v_cThreadRunning(1) is set. Otherwise it
    ''' defaults the date and check boxes, sets the header and calls LoadData to reset counters and
    ''' datasets.
    ''' </summary>
    Private Sub OrphanRec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The shared message variables v_Msg and v_MsgIcon are filled first because p_GetOkOnly
        ' shows whatever they hold.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            ' Close does not stop this handler, so the Exit Sub is what keeps the initialisation
            ' below from running on a form that is closing.
            Me.Close()
            Exit Sub
        End If

        'Initialize Variable
        m_PurgeDateTimePicker.Value = Date.Now.AddDays(-1825)

        m_CheckDel1.CheckState = CheckState.Unchecked
        m_CheckDel2.CheckState = CheckState.Unchecked
        m_CheckDel3.CheckState = CheckState.Unchecked
        m_CheckDel4.CheckState = CheckState.Unchecked
        m_CheckDel5.CheckState = CheckState.Unchecked
        m_CheckDel6.CheckState = CheckState.Unchecked
        m_CheckDel7.CheckState = CheckState.Unchecked
        m_CheckDel8.CheckState = CheckState.Unchecked
        m_CheckDel9.CheckState = CheckState.Unchecked
        m_CheckDel10.CheckState = CheckState.Unchecked
        m_CheckDel11.CheckState = CheckState.Unchecked
        m_CheckDel12.CheckState = CheckState.Unchecked

        m_DataTablesUpd = "123456789012TL"

        FormHeader.Text = "Purge History Tables"

        ' LoadData runs last, after the controls are set, so the counters and datasets start empty
        ' for this session.
        LoadData()

    End Sub
    ''' <summary>
    ''' Resets the screen to a blank state and is shared by Load and Refresh; any unsaved rows in
    ''' the four datasets are discarded here.
    ''' </summary>
    Private Sub LoadData()

        ' Every progress label is blanked, including m_Working7a, which sits between 7 and 8 and
        ' matches m_DelCnt7a below.
        m_Working.Text = ""
        m_Working1.Text = ""
        m_Working2.Text = ""
        m_Working3.Text = ""
        m_Working4.Text = ""
        m_Working5.Text = ""
        m_Working6.Text = ""
        m_Working7.Text = ""
        m_Working7a.Text = ""
        m_Working8.Text = ""
        m_Working9.Text = ""
        m_Working10.Text = ""
        m_Working11.Text = ""
        m_Working12.Text = ""
        m_Working13.Text = ""
        m_Working14.Text = ""
        m_Working15.Text = ""

        ' Clearing this flag marks the session as having nothing to save, so Refresh and
        ' FormClosing skip their confirmation prompts.
        vp_AllowSaveAll = False

        ' With vp_AllowSaveAll just set to False, CmdsOnOff leaves Save All disabled even though
        ' OnOff is True.
        CmdsOnOff(True, False, True, False)

        ' The three totals must be zeroed before they are formatted below, because every label in
        ' this method reads them.
        vp_TotPro = 0
        vp_TotUpd = 0
        vp_TotCnt = 0

        ' "N0" gives a whole number with group separators in the current culture, for example
        ' 12345 becomes "12,345" under en-US; here every value is 0, so each label shows "0".
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        m_TotPro.Text = vp_TotPro.ToString("N0")
        m_TotUpd.Text = vp_TotUpd.ToString("N0")

        ' Each per-table delete count reuses vp_TotUpd, which was just set to 0, so all sixteen
        ' counts read "0".
        m_DelCnt1.Text = vp_TotUpd.ToString("N0")
        m_DelCnt2.Text = vp_TotUpd.ToString("N0")
        m_DelCnt3.Text = vp_TotUpd.ToString("N0")
        m_DelCnt4.Text = vp_TotUpd.ToString("N0")
        m_DelCnt5.Text = vp_TotUpd.ToString("N0")
        m_DelCnt6.Text = vp_TotUpd.ToString("N0")
        m_DelCnt7.Text = vp_TotUpd.ToString("N0")
        m_DelCnt7a.Text = vp_TotUpd.ToString("N0")
        m_DelCnt8.Text = vp_TotUpd.ToString("N0")
        m_DelCnt9.Text = vp_TotUpd.ToString("N0")
        m_DelCnt10.Text = vp_TotUpd.ToString("N0")
        m_DelCnt11.Text = vp_TotUpd.ToString("N0")
        m_DelCnt12.Text = vp_TotUpd.ToString("N0")
        m_DelCnt13.Text = vp_TotUpd.ToString("N0")
        m_DelCnt14.Text = vp_TotUpd.ToString("N0")
        m_DelCnt15.Text = vp_TotUpd.ToString("N0")

        'Clearing Datasets
        Me.InventoryDataSet.Clear()
        ' Clearing all four datasets means a later UpdateAll has no rows from an earlier session
        ' to send.
        Me.OrdersDataSet.Clear()
        Me.CustomerDataSet.Clear()
        Me.GeneralDataSet.Clear()

    End Sub
    ''' <summary>
    ''' OnOff drives the navigation, Save All, Refresh and position controls, and OnOffReset drives
    ''' Reset. vp_AllowSaveAll then overrides both: Save All stays off when it is False, and Reset
    ''' is forced off when it is True.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean,
                                 ByVal OnOffReset As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        ' Set here first, then possibly overridden just below, so the final state of Save All
        ' depends on vp_AllowSaveAll and not only on OnOff.
        CmdSaveAll.Enabled = OnOff
        CmdRefresh.Enabled = OnOff

        CmdReset.Enabled = OnOffReset
        If Not vp_AllowSaveAll Then
            CmdSaveAll.Enabled = False
        Else
            CmdReset.Enabled = False
        End If

        ' The position box follows OnOff directly, with no override from vp_AllowSaveAll.
        BindingNavigatorPositionItem.Enabled = OnOff

    End Sub
    ''' <summary>
    ''' The save runs in order: get the stored password through the GLUpdates dialog, check the
    ''' typed password against it, confirm, then push the four datasets in a fixed sequence. On
    ''' failure, FindUpdErrors reports the first row marked with an error.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        ' The Using block disposes the modal dialog once ShowDialog returns, so the password
        ' lookup below reads its result only after the dialog has closed.
        Using f_GLUpdates As New GLUpdates
            f_GLUpdates.ReceiveVars("GetPassword")
            f_GLUpdates.TopLevel = True
            f_GLUpdates.ShowDialog()
        End Using

        Dim p As String = f_ReturnValuesC(New String() {18, 1})

        Dim MsgBoxTitle As String
        Dim MsgBoxMessage As String
        Dim MsgBoxDefault As String

        MsgBoxMessage = "Please enter the Update Password:"
        MsgBoxTitle = "Delete Security"
        MsgBoxDefault = ""

        ' Any mismatch between the typed text and p ends the handler with a message, before
        ' anything is confirmed or written.
        If InputBox(MsgBoxMessage, MsgBoxTitle, MsgBoxDefault) <> p Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        ' Only an exact "Yes" in v_ans goes on; any other answer leaves the datasets untouched and
        ' the buttons unchanged.
        If v_ans = "Yes" Then

            ' The four UpdateAll calls run one after another. If one throws, control jumps to
            ' Catch and the later managers are never called, while managers that already finished
            ' have sent their changes.
            Try

                p_ProGressBar(True, "Updating Inventory Data...", 4)
                ' Inventory goes first; only this progress call passes True and a count of 4, and
                ' the later calls pass False and 0.
                TableAdapterManagerInvt.UpdateAll(Me.InventoryDataSet)

                p_ProGressBar(False, "Updating Sales Order Data...", 0)
                TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)

                p_ProGressBar(False, "Updating Customer Data...", 0)
                TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)

                p_ProGressBar(False, "Updating Accounts Payable Data...", 0)
                TableAdapterManagerAP.UpdateAll(Me.GeneralDataSet)

                p_ProGressBar(False, "Finalizing Purge History Update...", 0)
                ' This line is reached only when all four UpdateAll calls succeed.
                v_WorkProGressBar.Hide()

            Catch ex As System.Exception
                v_WorkProGressBar.Hide()
                ' The exception text is shown first, then FindUpdErrors adds a second message
                ' naming the first row with an error, if it finds one.
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                FindUpdErrors()
            End Try

            ' This runs after both success and failure, so Save All and Reset end up disabled
            ' either way, because the flag is False and OnOffReset is False.
            vp_AllowSaveAll = False
            CmdsOnOff(True, False, False, False)
        End If

    End Sub
    ''' <summary>
    ''' Reloading discards unsaved rows, so when vp_AllowSaveAll is set the user must confirm first;
    ''' answering "No" keeps the current data.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click

        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If

        LoadData()

    End Sub
    ''' <summary>
    ''' Tables of the inventory, orders and customer datasets are checked in a fixed order, and each
    ''' check runs only while RowInError is still False. The first row whose HasErrors is True sets
    ''' v_Msg and stops the search, so only one row is ever reported.
    ''' </summary>
    Private Sub FindUpdErrors()

        'Can't figure out an automated way to determine which row caused the exception.
        Dim RowInError As Boolean = False

        'Check for Errors.. This will find the first instance of an error
        'Assume if one record, the rest was written too... so only need to find the first error for the batch
        Dim dt As DataTable = InventoryDataSet.Inventory
        ' HasErrors is True when a row has a RowError or a column error set. For example, an
        ' Inventory row with c_itemno "A100" produces "Item Number (Inventory) A100".
        For Each r As DataRow In dt.Rows
            If r.HasErrors Then
                v_Msg = "Item Number (Inventory) " & r.Item("c_itemno")
                RowInError = True
                Exit For
            End If
        Next

        '----------------------------------------------------------------
        'Let's find out which table has the error ....

        'Check the BomKit Table
        If Not RowInError Then
            'Assume if one record, the rest was written too... so only need to find the first error for the batch
            Dim dtBomKit As DataTable = InventoryDataSet.BomKit
            For Each r As DataRow In dtBomKit.Rows
                If r.HasErrors Then
                    v_Msg = "Item Number (BOM and Kit) " & r.Item("c_itemno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the PO Master
        If Not RowInError Then
            'Assume if one record, the rest was written too... so only need to find the first error for the batch
            Dim dtMaster As DataTable = InventoryDataSet.Master
            For Each r As DataRow In dtMaster.Rows
                If r.HasErrors Then
                    ' This message uses c_invno as the key, like the other order-style tables,
                    ' while inventory and BOM use c_itemno, payments use c_cashid and customers
                    ' use c_custno.
                    v_Msg = "PO Numbwer (PO Master) " & r.Item("c_invno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the PO Details
        If Not RowInError Then
            'Assume if one record, the rest was written too... so only need to find the first error for the batch
            Dim dtDetails As DataTable = InventoryDataSet.Details
            For Each r As DataRow In dtDetails.Rows
                If r.HasErrors Then
                    v_Msg = "PO Numbwer (PO Details) " & r.Item("c_invno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the SO Master
        If Not RowInError Then
            'Assume if one record, the rest was written too... so only need to find the first error for the batch
            Dim dtMaster As DataTable = OrdersDataSet.Master
            ' OrdersDataSet.Master is a different table from InventoryDataSet.Master checked
            ' above; only the dataset and the message label tell them apart.
            For Each r As DataRow In dtMaster.Rows
                If r.HasErrors Then
                    v_Msg = "Sales Order Number (SO Master) " & r.Item("c_invno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the SO Detail
        If Not RowInError Then
            'Assume if one record, the rest was written too... so only need to find the first error for the batch
            Dim dtDetail As DataTable = OrdersDataSet.Details
            For Each r As DataRow In dtDetail.Rows
                If r.HasErrors Then
                    v_Msg = "Sales Order Number (SO Detail) " & r.Item("c_invno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the SO Detail Kit
        If Not RowInError Then
            'Assume if one record, the rest was written too... so only need to find the first error for the batch
            Dim dtDetailKit As DataTable = OrdersDataSet.DetailKit
            For Each r As DataRow In dtDetailKit.Rows
                If r.HasErrors Then
                    v_Msg = "Sales Order Number (SO Detail Kit) " & r.Item("c_invno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Payment Table
        If Not RowInError Then
            ' Payment and Distribution rows are identified by c_cashid instead of an order number.
            Dim dt_Pay As DataTable = OrdersDataSet.Payment
            For Each r As DataRow In dt_Pay.Rows
                If r.HasErrors Then
                    v_Msg = "Payment CashID Number (Payment) " & r.Item("c_cashid")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Distribution Table
        If Not RowInError Then
            Dim dt_Dist As DataTable = OrdersDataSet.Distribution
            For Each r As DataRow In dt_Dist.Rows
                If r.HasErrors Then
                    v_Msg = "Payment CashID Number (Distribution) " & r.Item("c_cashid")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Customer Billing table
        If Not RowInError Then
            ' The remaining checks cover CustomerDataSet and all report by c_custno.
            Dim dt_bill As DataTable = CustomerDataSet.Billing
            For Each r As DataRow In dt_bill.Rows
                If r.HasErrors Then
                    v_Msg = "Customer Account Number (Billing) " & r.Item("c_custno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Customer Shipto table
        If Not RowInError Then
            Dim dt_Ship As DataTable = CustomerDataSet.ShipTo
            For Each r As DataRow In dt_Ship.Rows
                If r.HasErrors Then
                    v_Msg = "Customer Account Number (ShipTo) " & r.Item("c_custno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Customer CC table
        If Not RowInError Then
            Dim dt_CreditCard As DataTable = CustomerDataSet.CreditCard
            For Each r As DataRow In dt_CreditCard.Rows
                If r.HasErrors Then
                    v_Msg = "Customer Account Number (Credit Card) " & r.Item("c_custno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Customer Discount table
        If Not RowInError Then
            Dim dt_Dis As DataTable = CustomerDataSet.Discount
            For Each r As DataRow In dt_Dis.Rows
                If r.HasErrors Then
                    v_Msg = "Customer Account Number (Discount) " & r.Item("c_custno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Customer SysDisc table
        If Not RowInError Then
            Dim dt_SysDis As DataTable = CustomerDataSet.SysDisc
            For Each r As DataRow In dt_SysDis.Rows
                If r.HasErrors Then
                    v_Msg = "System Discount Master " & r.Item("c_custno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        'Check the Customer History table
        If Not RowInError Then
            Dim dt_CustHist As DataTable = CustomerDataSet.History
            For Each r As DataRow In dt_CustHist.Rows
                If r.HasErrors Then
                    v_Msg = "Customer Account Number (AR History) " & r.Item("c_custno")
                    RowInError = True
                    Exit For
                End If
            Next
        End If

        ' The warning is appended only when some row was found. If no table has an error, the user
        ' sees only the exception text from the Catch.
        If RowInError Then
            v_Msg += vbNewLine & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub
    ''' <summary>
    ''' When there are unsaved changes (vp_AllowSaveAll is True), closing asks for confirmation
    ''' first, and answering "No" cancels the close. With no unsaved changes, the form closes
    ''' without a prompt.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                ' Setting Cancel keeps the form open with its unsaved data intact.
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub

End Class
