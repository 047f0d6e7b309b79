Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke; it stops the timer and clears the running flag
    ''' before the modal message, so nothing else fires while the user reads it.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = col_Msg.Error
        p_GetOkOnly()
        Close()
    End Sub

    ''' <summary>
    ''' Shows the loader's step title with a zero value on the shared progress bar.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Same shutdown sequence as m_ErrorHandle, with a cancellation message instead of a table
    ''' name.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = col_Msg.Error
        p_GetOkOnly()
        Close()
    End Sub


    ''' <summary>
    ''' The loader raises its events on its own thread, so each handler posts to the form's thread
    ''' with BeginInvoke and returns without waiting.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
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

    ''' <summary>
    ''' These signatures must match the handler methods, or the BeginInvoke calls above cannot bind
    ''' them.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' Each flagged table is merged into the form's typed dataset, and its clone table is then
    ''' cleared. For example, "ynyyny" merges Billing, Payment, Inventory and Master and skips
    ''' Invoice and Vendor.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Close GL Load...", 0)

        'Customer - Process

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            ' Mid returns an empty string when the flag string is shorter than the position, so
            ' that table is skipped.
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If

        'Orders - Proces
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            OrdersDataSet.Invoice.Merge(m_DataSetClone2.Tables("Invoice"))
            m_DataSetClone2.Tables("Invoice").Clear()
        End If

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            OrdersDataSet.Payment.Merge(m_DataSetClone2.Tables("Payment"))
            m_DataSetClone2.Tables("Payment").Clear()
        End If

        'Inventory - process
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
        End If

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            InventoryDataSet.Vendor.Merge(m_DataSetClone3.Tables("Vendor"))
            m_DataSetClone3.Tables("Vendor").Clear()
        End If

        'Master - Process
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
        End If

        p_ProGressBar(False, "Completed Process......", 0)

        ' Hides the progress bar once every flagged table is merged.
        v_WorkProGressBar.Hide()

    End Sub

End Class
