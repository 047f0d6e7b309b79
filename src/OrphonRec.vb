''' <summary>
''' Clear Orphan Records: LoadDataThreadRpt ("OrphanRec") loads the masters and details of all four
''' data sets on a background thread and writes "DELETE" into the key column of every detail row
''' whose master is missing. Back on this form, those rows are taken into the typed data sets and
''' deleted; Save All writes the deletions after the update password is typed back.
''' </summary>
Public Class OrphonRec

    ''' <summary>
    ''' Set True only when a scan finds at least one orphan, and cleared after a save attempt. While
    ''' it is True, FormClosing asks before exiting, so unsaved deletions are not dropped without a
    ''' prompt.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False

    Private Sub OrphonRec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When slot 1 of v_cThreadRunning is already set, the form shows v_ThreadRunMessage and
        ' closes at once instead of starting a second load.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' Both labels start blank, and Save All stays disabled until a load completes with marked
        ' rows.
        m_Working.Text = ""
        m_DelCnt.Text = ""
        CmdSaveAll.Enabled = False
    End Sub

    Private Sub CmdReset_Click(sender As Object, e As EventArgs) Handles CmdReset.Click
        v_Msg = "This process may take Several Hours to complete... " &
            "Are you sure? Continue to process Clear Orphan Records."
        v_MsgIcon = 2
        p_GetYesNo()
        ' p_GetYesNo leaves the answer in v_ans, and only "No" stops the scan here.
        If v_ans = "No" Then
            Exit Sub
        End If
        ' Checked again after the confirmation, so no second background load starts while slot 1
        ' is set.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' Clearing all four data sets throws away rows from an earlier scan, including deletions
        ' not yet saved. The counts and deletions of each run then come only from the new load.
        InventoryDataSet.Clear()
        OrdersDataSet.Clear()
        CustomerDataSet.Clear()
        GeneralDataSet.Clear()
        vp_AllowSaveAll = False
        ' Both buttons stay disabled until a handler below runs. Completion enables Reset again,
        ' while error and cancel close the form.
        CmdReset.Enabled = False
        CmdSaveAll.Enabled = False
        m_Working.Text = "Working...."
        m_DelCnt.Text = ""

        p_ProGressBar(True, "Loading Data from all Databases...", 42)
        ' "OrphanRec" names the job and unused slots get "na". m_CompleteHandle pairs the first to
        ' fourth clones with Inventory, Orders, Customer and General, the same order as the names
        ' passed here.
        LoadDataThreadRpt1.WhatThread("OrphanRec", "Inventory", "Orders", "Customer", "General",
                                      "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub

#Region "Thread is completed, clone holds tables cloned"
    ''' <summary>
    ''' Each delegate lets a BeginInvoke below move one of the loader's events from the background
    ''' thread onto the form's UI thread.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                          ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Takes each detail table the loader checked into its typed table and deletes the rows it
    ''' marked; the other rows stay unchanged, so Save All writes only the deletions.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                 ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' Passing False only changes the progress caption. The bar itself is hidden after every
        ' table has been processed.
        p_ProGressBar(False, "Finalizing Orphan Records Removal...", 0)
        Dim vl_TotUpd As Integer = 0
        m_DelCnt.Text = ""
        ' Each call returns that table's count and names the column checked for "DELETE". Example:
        ' 3 BOM rows and 2 payments marked give a total of 5, which enables Save All.
        vl_TotUpd += DelMarked(t_CloneName1, InventoryDataSet, "BomKit", "c_itemno", "Inventory BOM/Kits")
        vl_TotUpd += DelMarked(t_CloneName1, InventoryDataSet, "Master", "c_custno", "Purchase Orders")
        vl_TotUpd += DelMarked(t_CloneName1, InventoryDataSet, "Details", "c_invno", "Purchase Order Details")
        vl_TotUpd += DelMarked(t_CloneName1, InventoryDataSet, "Adjust", "c_itemno", "Inventory Adjustments")
        vl_TotUpd += DelMarked(t_CloneName2, OrdersDataSet, "Master", "c_custno", "Sales Orders")
        vl_TotUpd += DelMarked(t_CloneName2, OrdersDataSet, "Invoice", "c_custno", "Invoices")
        vl_TotUpd += DelMarked(t_CloneName2, OrdersDataSet, "Payment", "c_custno", "Payments")
        vl_TotUpd += DelMarked(t_CloneName2, OrdersDataSet, "Distribution", "c_cashid", "Payment Distributions")
        vl_TotUpd += DelMarked(t_CloneName2, OrdersDataSet, "Details", "c_invno", "Sales Order Details")
        vl_TotUpd += DelMarked(t_CloneName2, OrdersDataSet, "DetailKit", "c_invno", "Sales Order Kit Details")
        vl_TotUpd += DelMarked(t_CloneName3, CustomerDataSet, "ShipTo", "c_custno", "Customer Ship To")
        vl_TotUpd += DelMarked(t_CloneName3, CustomerDataSet, "CreditCard", "c_custno", "Customer Credit Cards")
        vl_TotUpd += DelMarked(t_CloneName3, CustomerDataSet, "Discount", "c_custno", "Customer Discounts")
        vl_TotUpd += DelMarked(t_CloneName3, CustomerDataSet, "History", "c_custno", "Customer History")
        vl_TotUpd += DelMarked(t_CloneName4, GeneralDataSet, "apMaster", "c_vendno", "Payables")
        vl_TotUpd += DelMarked(t_CloneName4, GeneralDataSet, "apDistribution", "c_cashid", "Payables Distributions")
        ' Clearing slot 1 lets Reset, or a fresh open of this form, start another scan.
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        m_Working.Text = "Done.... " & vl_TotUpd.ToString("N0") & " orphan records found"
        ' With no orphans found there is nothing to save, so Save All stays off and closing the
        ' form asks nothing.
        vp_AllowSaveAll = vl_TotUpd > 0
        CmdSaveAll.Enabled = vp_AllowSaveAll
        CmdReset.Enabled = True
    End Sub

    Private Function DelMarked(ByRef t_Clone As DataSet, ByRef t_DataSet As DataSet, ByVal t_TableName As String,
                               ByVal t_ColName As String, ByVal t_Title As String) As Integer
        Dim vl_Cnt As Integer = 0
        ' The clone's rows are merged into the typed table, and the clone table is then emptied so
        ' the rows are not held in both places.
        t_DataSet.Tables(t_TableName).Merge(t_Clone.Tables(t_TableName))
        t_Clone.Tables(t_TableName).Clear()
        For Each da_DataRow As DataRow In t_DataSet.Tables(t_TableName).Rows
            ' Reading a column of a deleted row throws, so rows already in the Deleted state are
            ' passed over.
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' Only a key that equals "DELETE" after trimming counts, and any other key value
            ' leaves the row untouched.
            If Trim(da_DataRow.Item(t_ColName)) = "DELETE" Then
                da_DataRow.Delete()
                vl_Cnt += 1
            End If
        Next da_DataRow
        ' Appends one line per table, so m_DelCnt lists the tables in the order of the calls
        ' above.
        m_DelCnt.Text = m_DelCnt.Text & t_Title & ": " & vl_Cnt.ToString("N0") & vbNewLine
        Return vl_Cnt
    End Function
#End Region

#Region "Thread Error or drop to here"
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' A load error clears the running flag, hides the bar and closes the form, so none of the
    ''' loaded data can be saved.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
#End Region

#Region "Thread update the ProgressBar"
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        ' Passing False updates only the caption, on the UI thread that BeginInvoke delivered this
        ' call to.
        p_ProGressBar(False, t_Title, 0)
    End Sub
#End Region

#Region "Thread is cancelled drop to here"
    Private Delegate Sub m_CancelHandler()
    Private Sub m_CancelHandle()
        ' A cancel is handled like an error: the flag is cleared and the form closes without
        ' saving.
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbNewLine &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
#End Region

#Region "Must handle these events in order to run a background thread"
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet,
                                                       ByRef t_CloneName2 As System.Data.DataSet,
                                                       ByRef t_CloneName3 As System.Data.DataSet,
                                                       ByRef t_CloneName4 As System.Data.DataSet) _
                                                       Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' BeginInvoke queues m_CompleteHandle on the UI thread and returns, so the loader thread
        ' does not wait for the deletions to finish.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2,
                       t_CloneName3, t_CloneName4)
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) _
        Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub
    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) _
        Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub
#End Region

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        Using f_GLUpdates As New GLUpdates
            ' The modal GLUpdates dialog runs with "GetPassword", and the expected password is
            ' then read from slot 18 of the shared return values.
            f_GLUpdates.ReceiveVars("GetPassword")
            f_GLUpdates.TopLevel = True
            f_GLUpdates.ShowDialog()
        End Using
        Dim v_Password As String = f_ReturnValuesC(18, 1)
        ' Only an entry that matches the stored password continues. Anything else, including
        ' Cancel, shows the message and saves nothing.
        If InputBox("Please enter the Update Password:", "Delete Security", "") <> v_Password Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        ' The four managers write in this fixed order. If one throws, the later ones are skipped,
        ' while the earlier ones have already written their deletions.
        If v_ans = "Yes" Then
            Try
                p_ProGressBar(True, "Updating Inventory Data...", 4)
                TableAdapterManagerInvt.UpdateAll(Me.InventoryDataSet)
                p_ProGressBar(False, "Updating Sales Order Data...", 0)
                TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)
                p_ProGressBar(False, "Updating Customer Data...", 0)
                TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
                p_ProGressBar(False, "Updating Accounts Payable Data...", 0)
                TableAdapterManagerAP.UpdateAll(Me.GeneralDataSet)
                v_WorkProGressBar.Hide()
                m_Working.Text = "Orphan records removed...."
            Catch ex As System.Exception
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Save All is disabled whether the save succeeded or failed, so another attempt needs
            ' a new scan through Reset.
            vp_AllowSaveAll = False
            CmdSaveAll.Enabled = False
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing asks for confirmation only while a scan has found orphans and no save has been
        ' tried since. Answering "No" cancels the close.
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
End Class
