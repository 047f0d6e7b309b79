Public Class AdPrtQueue

    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet

    ''' <summary>
    ''' Positional flag string read with Mid: character 10 set to "y" lets TrdMergeTables merge the
    ''' PrintQueue table, character 13 equal to "T" marks a first run, and character 14 must be "L"
    ''' before m_CompleteHandle merges anything.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    Private Sub AdCustomer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reset on every load so character 13 is "T" again before TrdLoadTables rewrites the
        ' string.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        ' The GLUpdates dialog is shown and closed before the password prompt below runs.
        Using dialog As New GLUpdates
            dialog.ReceiveVars("GetPassword")
            dialog.TopLevel = True
            dialog.ShowDialog()
        End Using

        Dim v_Password As String = f_ReturnValuesC(25, 1)
        Dim v_Msg As String = "Please enter the Admin Editer Password:"
        Dim v_Title As String = "Editer Security"
        Dim v_Default As String = ""
        Dim myValue As String

        myValue = InputBox(v_Msg, v_Title, v_Default)   ' Get user input.

        ' The save goes ahead only when the typed text matches the value from f_ReturnValuesC(25,
        ' 1) exactly, case included; a mismatch only shows the message and changes nothing.
        If myValue = v_Password Then
            DeclareSystemVar.v_Msg = v_SaveMessage
            v_MsgIcon = 3
            p_GetYesNo()
            '
            'User has elected to update Table
            '
            If v_ans = "Yes" Then
                '
                Try
                    ' Validate and EndEdit push any cell still being edited into its row; without
                    ' them that last edit would be missing from UpdateAll.
                    Validate()
                    PrintQueueBindingSource.EndEdit()
                    p_ProGressBar(True, "Updating Order Master Data...", 3)
                    ' Sends every inserted, changed and deleted PrintQueue row to the database in
                    ' one call, including rows removed with the Delete button.
                    TableAdapterManager.UpdateAll(OrdersDataSet)
                    p_ProGressBar(False, "Retrieving Order Master Data........", 2)
                    p_ProGressBar(False, "Retrieving Order Master Data..............", 2)
                    v_WorkProGressBar.Hide()
                Catch ex As Exception
                    v_WorkProGressBar.Hide()
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            Else
                'Else Answer is No.. Exit this process
            End If
        Else
            DeclareSystemVar.v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End If
    End Sub

    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        Dim v_Result As Boolean = True
        'Ask user if he / she really wants to delete this record...
        v_Msg = "Are you sure? " & "Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()

        ' Only an answer of "No" stops here; any other value of v_ans goes on to remove the row.
        If v_ans = "No" Then
            Exit Sub
        End If

        If v_Result = True Then
            Try
                ' Removes the row only from the bound table; the database keeps it until Save All
                ' succeeds.
                PrintQueueBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        Else
            'Exit process ... no need to remove this record...
        End If

    End Sub
    Private Sub TrdLoadTables()
        '
        'Clear Data In Print Queue Table 
        '
        Me.OrdersDataSet.PrintQueue.Clear()
        '
        p_PassValuesC(24, "O")
        ' Example: from "123456789012TL" this gives "123456789y12TL", keeping character 13 and
        ' setting character 10 so the merge will run.
        m_DataTablesUpd = "123456789y12" & Mid(m_DataTablesUpd, 13, 1) & "L"
        '
        p_ProGressBar(True, "Loading Customer Data...", 3)
        ' Starts the background load; its results come back through the LoadDataThreadAD1 event
        ' handlers below.
        LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "na", "na", "na", "PrintQueue", "na", "Load")

    End Sub
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        Dim cFirstRun As Boolean

        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        '
        'Merge Data Into Table
        '
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                cFirstRun = True
                TrdMergeTables(cFirstRun)
            Else
                cFirstRun = False
                TrdMergeTables(cFirstRun)
            End If
        End If

    End Sub
    ''' <summary>
    ''' A failed table load is treated as fatal: the progress bar is hidden and the form closes
    ''' after the message.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine &
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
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

        ' The loader's events may arrive off the UI thread, so each is queued with BeginInvoke to
        ' run on the form's thread, where the bound dataset and grid may be touched; ByRef changes
        ' made by the handler do not flow back to the caller.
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

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        '
        'This Sub Merges data into the system completely
        '
        p_ProGressBar(False, "Finalizing Sales Master Load...", 0)

        If Mid(m_DataTablesUpd, 10, 1) = "y" Then
            ' Merges the loaded rows into the table the grid is bound to, then empties the clone's
            ' table so its rows are not kept or merged twice.
            OrdersDataSet.PrintQueue.Merge(m_DataSetClone2.Tables("PrintQueue"))
            m_DataSetClone2.Tables("PrintQueue").Clear()
            PrintQueueDataGridView.Refresh()
        End If

        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub

    Private Delegate Sub m_ProgressBarHandler(t_Title As String)
    ''' <summary>
    ''' Signatures mirror the LoadDataThreadAD1 events so BeginInvoke can pass their arguments
    ''' straight through.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_CancelHandler()
End Class
