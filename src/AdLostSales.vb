Public Class AdLostSales

    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Each character position works as a flag: position 11 set to "y" means the LostSales table
    ''' gets merged, position 13 ("T" or not) decides the first-run argument, and position 14 must
    ''' be "L" before any merge happens.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' The flag string is reset here, before the background load starts, so that TrdLoadTables
    ''' builds its flags from a known position 13.
    ''' </summary>
    Private Sub AdCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        m_DataTablesUpd = "123456789012TL"

        TrdLoadTables()

    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        Dim im_Pswd As String
        Dim vbMsg As String
        Dim vbTitle As String
        Dim vbDefault As String
        Dim vbResponse As Object

        ' The dialog must finish before f_ReturnValuesC is read below, because the password to
        ' compare against is taken from there.
        Using frm As New GLUpdates
            frm.ReceiveVars("GetPassword")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        im_Pswd = f_ReturnValuesC(25, 1)
        ' Set prompt.
        vbMsg = "Please enter the Admin Editer Password:"
        ' Set title.
        vbTitle = "Editer Security"
        vbDefault = ""   ' Set default. 
        ' Display message, title, and default value.
        vbResponse = InputBox(vbMsg, vbTitle, vbDefault)
        ' A wrong or cancelled entry stops the save here, before the Yes/No confirmation, and no
        ' data is written.
        If Not vbResponse = im_Pswd Then
            v_Msg = "Invalid Password... This process requires a unique password for " &
                     "security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Return
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Validate and EndEdit push any cell or row edit still open in the grid into
                ' OrdersDataSet; without them, the edit in progress would be left out of
                ' UpdateAll.
                Me.Validate()
                Me.LostSalesBindingSource.EndEdit()

                p_ProGressBar(True, "Updating Order Master Data...", 3)
                ' Only LostSalesTableAdapter is assigned to the manager, so UpdateAll writes
                ' inserts, then updates, then deletes for that table.
                Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
                p_ProGressBar(False, "Retrieving Order Master Data........", 2)
                p_ProGressBar(False, "Retrieving Order Master Data..............", 2)
                v_WorkProGressBar.Hide()

            Catch ex As System.Exception
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Deletion only changes the bound dataset; the database row goes only when Save All runs
    ''' UpdateAll.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click

        ' Trying to overrite default procedures that autogeneate some how
        Dim ib_ReturnCode As Boolean
        ib_ReturnCode = True

        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then GoTo UpdateEnd
        If ib_ReturnCode = True Then
            Try
                Me.LostSalesBindingSource.RemoveCurrent()
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
UpdateEnd:
    End Sub

    Private Sub TrdLoadTables()

        '++ Clear the table
        Me.OrdersDataSet.PrintQueue.Clear()
        ' Passing Values to the Progress Bar
        p_PassValuesC(24, "O")
        ' With the flags from Load, Mid(...,13,1) is "T", so the string becomes "1234567890y2TL":
        ' position 11 is "y" and position 14 is "L", so the completion handler will merge
        ' LostSales with cFirstRun True.
        m_DataTablesUpd = "1234567890" & "y2" & Mid(m_DataTablesUpd, 13, 1) & "L"
        p_ProGressBar(True, "Loading Customer Data...", 3)
        ' Call the thread to load the LostSales datatable
        LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "LostSales", "Load")

    End Sub


    ''' <summary>
    ''' These delegates match the worker's event signatures, so each event's arguments can be passed
    ''' on to the UI thread through BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()


    ''' <summary>
    ''' This runs on the UI thread; the clones are kept in fields because TrdMergeTables reads
    ''' m_DataSetClone2 later.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any load error is fatal to the form: the progress bar is hidden, the user is told, and the
    ''' form closes.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_WorkProGressBar.Hide()

        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        p_ProGressBar(False, t_Title, 0)

    End Sub

    Private Sub m_CancelHandle()

        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Close()

    End Sub

    ''' <summary>
    ''' The worker raises these events on its own thread; BeginInvoke queues the handler on the
    ''' form's thread without blocking the worker, so controls and OrdersDataSet are touched only
    ''' from the UI thread.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Sales Master Load...", 0)
        '++++ LostSales  
        If Mid(m_DataTablesUpd, 11, 1) = "y" Then
            ' Merging into the bound LostSales table makes the rows appear in the grid through
            ' LostSalesBindingSource; the clone's table is then cleared so its rows are not kept
            ' twice.
            Me.OrdersDataSet.LostSales.Merge(m_DataSetClone2.Tables("LostSales"))
            m_DataSetClone2.Tables("LostSales").Clear()
            Me.LostSalesDataGridView.Refresh()
        End If
Process_Complete:

        p_ProGressBar(False, "Completed Process......", 0)

        ' The progress bar started in TrdLoadTables is hidden only here, or in the error and
        ' cancel handlers.
        v_WorkProGressBar.Hide()

    End Sub

End Class
