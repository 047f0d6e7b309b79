''' <summary>
''' Edits the Billing table of CustomerDataSet in a bound grid. The table is loaded by the
''' background loader LoadDataThreadAD1 and saved with TableAdapterManager after a password check
''' and a Yes/No confirmation. TrdLoadTables clears the table, passes "O" in slot 24, shows the
''' progress bar and starts the loader. The loader's events are forwarded with BeginInvoke to
''' m_*Handle methods on the form's thread. A finished load merges the loaded Billing rows into the
''' bound table; an error or a cancel hides the progress bar, tells the user and closes the form. A
''' successful save reloads.
''' </summary>
Public Class AddTestCust

    ''' <summary>
    ''' Holds the dataset from the last completed load; its Billing table is emptied right after the
    ''' merge.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet

    Private Sub AddTestCust_Load(sender As Object, e As EventArgs) Handles Me.Load
        TrdLoadTables()
    End Sub

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        Using dialog As New GLUpdates
            dialog.ReceiveVars("GetPassword")
            dialog.TopLevel = True
            dialog.ShowDialog()
        End Using

        ' The expected password is read from slot 25 once the GLUpdates GetPassword dialog has
        ' closed; the typed text must equal it before anything is saved.
        Dim v_Password As String = f_ReturnValuesC(25, 1)
        Dim myValue As String = InputBox("Please enter the Admin Editer Password:", "Editer Security", "")

        If myValue = v_Password Then
            v_Msg = v_SaveMessage
            v_MsgIcon = 3
            p_GetYesNo()
            If v_ans = "Yes" Then
                Try
                    ' Validate and EndEdit commit a cell edit in progress, otherwise UpdateAll
                    ' would miss the last typed change.
                    Validate()
                    BillingBindingSource.EndEdit()
                    p_ProGressBar(True, "Updating Customer File...", 2)
                    ' UpdateAll writes all added, changed and deleted rows of CustomerDataSet; on
                    ' an exception the method leaves before the reload, so the unsaved edits
                    ' remain.
                    TableAdapterManager.UpdateAll(CustomerDataSet)
                    v_WorkProGressBar.Hide()
                Catch ex As Exception
                    v_WorkProGressBar.Hide()
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    Exit Sub
                End Try
                ' Reload so the grid reflects the database after the save.
                TrdLoadTables()
            End If
        Else
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End If
    End Sub

    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        ' The new row lives only in the bound table until Save All writes it.
        BillingBindingSource.AddNew()
    End Sub

    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        v_Msg = "Are you sure? " & "Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Only an explicit No cancels; any other answer deletes.
        If v_ans = "No" Then
            Exit Sub
        End If
        Try
            ' The row leaves the bound table now and the database on the next Save All;
            ' RemoveCurrent throws on an empty list, and the catch shows why.
            BillingBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub TrdLoadTables()
        ' Cleared so the merge in m_CompleteHandle does not stack onto rows already shown.
        Me.CustomerDataSet.Billing.Clear()
        ' Slot 24 is set to "O" before the loader starts.
        p_PassValuesC(24, "O")
        p_ProGressBar(True, "Loading Customer File...", 3)
        ' Names the Customer dataset and its Billing table, with "na" in the unused slots; the
        ' result arrives through the LoadDataThreadAD1 events below.
        LoadDataThreadAD1.WhatThread("Customer", "Billing", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        ' Merge copies the loaded Billing rows into the bound table; the loader's table is then
        ' cleared so it no longer holds them.
        CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
        m_DataSetClone1.Tables("Billing").Clear()
        BillingDataGridView.Refresh()
        v_WorkProGressBar.Hide()
    End Sub

    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine &
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        ' The form cannot work without its table, so it closes after the message.
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub m_CancelHandle()
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbNewLine &
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' BeginInvoke queues the call on the form's thread, where the bound dataset and grid may
        ' be changed, and returns without waiting.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' Signatures match the m_*Handle methods so each can be wrapped for BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_ProgressBarHandler(t_Title As String)
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_CancelHandler()
End Class
