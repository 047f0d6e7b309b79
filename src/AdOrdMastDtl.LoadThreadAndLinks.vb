Partial Public Class AdOrdMastDtl
    Inherits System.Windows.Forms.Form

    Dim m_DataSetClone1 As DataSet      'Holds the first dataset delivered by the load thread
    Dim m_DataSetClone2 As DataSet      'Clones and holds the dataset after used by DataGridView

    ''' <summary>
    ''' Only the ninth character is read, and a "y" there lets TrdMergeTables merge the Master
    ''' table; for example "nnnnnnnny" merges, while a string shorter than nine characters gives an
    ''' empty Mid result and skips the merge.
    ''' </summary>
    Dim m_DataTablesUpd As String       'Tells which tables to update MDBs   

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' BeginInvoke passes these four values on to m_CompleteHandle in the same order, so the
    ''' signatures must stay matched.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                           ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    ''' <summary>
    ''' Sets v_Msg and v_MsgIcon before calling p_GetOkOnly, and the form is closed only after that
    ''' call returns.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        'Handles an error from the background worker
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        'Handles the progress bar from the background worker
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub m_CancelHandle()
        'Handles a cancel action from the background worker
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The loader raises its events off the UI thread, so each handler here queues its UI work with
    ''' BeginInvoke instead of touching controls directly; the worker does not wait for that work to
    ''' finish.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        'Handles a complete action from the background worker
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        'Handles an error from the background worker
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        'Handles the progress bar from the background worker
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        'Handles a cancel action from the background worker
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))

    End Sub

    ''' <summary>
    ''' The progress bar is hidden at the end whether or not the merge ran.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        'Merges the tables one by one into the collection
        'of changes in the DataGridView and then resets the tables

        p_ProGressBar(False, "Finalizing Sales Master Load...", 0)

        If Mid(m_DataTablesUpd, 9, 1) = "y" Then
            ' DataTable.Merge updates rows whose primary key already exists and adds the rest, and
            ' the grid picks up the changes through its binding.
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            ' Clearing the clone after merging keeps the same rows from being merged again on a
            ' later call.
            m_DataSetClone2.Tables("Master").Clear()
            Me.MasterDataGridView.Refresh()
        End If

        p_ProGressBar(False, "Completed Process......", 0)

        v_WorkProGressBar.Hide()
    End Sub

    Private Sub m_LoadDetCs_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_LoadDetCs.LinkClicked
        ' The two literal arguments are passed straight to the adapter query that selects which
        ' Details rows are loaded.
        DetailsTableAdapter.FillByStatCode(Me.OrdersDataSet.Details, "001", "C")
    End Sub

    Private Sub m_FixDetCs_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_FixDetCs.LinkClicked
        ' Only the in-memory rows are changed and marked modified; nothing in this handler writes
        ' them back to the database.
        For Each dRow In Me.OrdersDataSet.Details.Rows
            dRow.c_statcode = "P"
        Next
    End Sub
End Class
