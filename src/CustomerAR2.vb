''' <summary>
''' Utility > Reset Account Balance: the report loader's "CustomerAR2" job reworks each open
''' invoice's balance from its distributions and each account's balances and credit alert from its
''' open invoices and open credits; the rows it changed are saved here.
''' </summary>
Public Class CustomerAR2

    ''' <summary>
    ''' These hold the DataSets the loader hands back. Only the first two are used here: the first
    ''' holds Billing and the second holds Invoice.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        ' Flag 1 stays True from the start of a job until it completes, fails or is cancelled, so
        ' a second job cannot start meanwhile.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        v_Msg = "ReSet all Account Balances from the open invoices and open credits?"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub
        CmdApply.Enabled = False
        CmdCancelEdit.Enabled = False
        ' Integer slot 11 is zeroed here and read back in TrdMergeTables as the count of updated
        ' records.
        Call p_PassValuesC(12, "All")
        Call p_PassValuesI(11, 0)
        Call p_ProGressBar(True, "Loading Account Data...", 4)
        ' The job runs on the loader's thread over Billing, Invoice and Payment. Its outcome comes
        ' back only through the four events handled below.
        Call LoadDataThreadRpt1.WhatThread("CustomerAR2", "Billing", "Invoice", "Payment", "na", "na", "na", "na",
                                            "na", "na", "na", "na", "SubUpdate")
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the changed Billing and Invoice rows the loader handed back and reports how many.
    ''' </summary>
    Private Sub TrdMergeTables()
        Call p_ProGressBar(False, "Updating Account Balances...", 0)
        Try
            ' Merge brings the loader's rows, with their row states, into the local tables, and
            ' UpdateAll then writes the changed ones. The clone tables are cleared afterwards.
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            OrdersDataSet.Invoice.Merge(m_DataSetClone2.Tables("Invoice"))
            m_DataSetClone1.Tables("Billing").Clear()
            m_DataSetClone2.Tables("Invoice").Clear()
            ' Orders are saved before customers; if the customer save fails, the invoice changes
            ' are already written.
            Me.TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)
            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
            v_WorkProGressBar.Hide()
            v_Msg = "Account Balances ReSet - " & f_ReturnValuesI(11, 1).ToString & " Record(s) Updated..."
            v_MsgIcon = 4
            p_GetOkOnly()
        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' The form is reset and the buttons re-enabled after success or failure alike, so the job
        ' can be run again.
        CustomerDataSet.Clear()
        OrdersDataSet.Clear()
        CmdApply.Enabled = True
        CmdCancelEdit.Enabled = True
    End Sub

    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                           ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                 ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' The running flag is cleared only after the save, so closing stays blocked for its whole
        ' length.
        m_DataSetClone1 = t_CloneName1 : m_DataSetClone2 = t_CloneName2
        Call TrdMergeTables()
        v_cThreadRunning(1) = False
    End Sub

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Delegate Sub m_CancelHandler()
    Private Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                                       ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' The loader raises its events on its own thread. BeginInvoke queues each handler onto the
        ' form's UI thread without waiting for it.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2,
                       t_CloneName3, t_CloneName4)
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

    Private Sub CustomerAR2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused only while a job is running and Apply is disabled.
        If v_cThreadRunning(1) = True And CmdApply.Enabled = False Then
            e.Cancel = True
        End If
    End Sub
End Class
