''' <summary>
''' Journal entries reach the grid by an asynchronous load through LoadDataThreadAD1, are merged
''' into GeneralDataSet.Journal, and are written back only by Save All.
''' </summary>
Public Class AdJournal

#Region "******** ThreadStuff ********"

    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Position 4 set to "y" asks TrdMergeTables to merge the Journal table, position 13 is carried
    ''' into the first-run flag, and position 14 must be "L" for a completed load to be processed.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' These delegates match the LoadDataThreadAD1 event signatures so each event can be re-posted
    ''' to the form's UI thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_CancelHandler()

#End Region

#Region "******** Main Procedures ********"

    Private Sub AdCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' on load stuff

        TrdLoadTables()

        Dim t_DebitTot As Decimal = 0
        Dim t_CreditTot As Decimal = 0

        m_TotDebit.Text = t_DebitTot.ToString("N2")
        m_TotCredit.Text = t_CreditTot.ToString("N2")

    End Sub

#End Region

#Region "******** Toolbar events ********"

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        Dim t_Pwd As String
        Dim t_Tle As String
        Dim t_Def As String
        Dim t_Msg As String
        Dim t_Ans As Object

        Using t_GLUpdates As New GLUpdates
            t_GLUpdates.ReceiveVars("GetPassword")
            If t_GLUpdates.Modal Then
            Else
                t_GLUpdates.TopLevel = True
            End If
            t_GLUpdates.ShowDialog()
        End Using

        ' The expected password is read from f_ReturnValuesC(25, 1) after the GLUpdates dialog has
        ' run with "GetPassword", so this read must stay after that dialog.
        t_Pwd = f_ReturnValuesC(25, 1)
        t_Msg = "Please enter the Admin Editer Password:"
        t_Tle = "Editer Security"
        t_Def = ""
        t_Ans = InputBox(t_Msg, t_Tle, t_Def)

        If Not t_Ans = t_Pwd Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' Saving needs both a matching password and a "Yes" answer; any other answer leaves the
        ' dataset unsaved.
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If Not v_ans = "Yes" Then
            Exit Sub
        End If

        Try
            ' Validate and EndEdit push the cell and row still being edited into the dataset;
            ' without them UpdateAll would miss the latest edit.
            Me.Validate()
            JournalBindingSource.EndEdit()
            p_ProGressBar(True, "Updating Journal Data...", 2)
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
            p_ProGressBar(False, "Retrieving Journal Data........", 2)
            p_ProGressBar(False, "Retrieving Journal Data..............", 2)
            v_WorkProGressBar.Hide()
        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Exit Sub
        End Try

        ' Reloads only when the update succeeded, so the grid shows what the store holds; a
        ' failed update keeps the unsaved changes.
        TrdLoadTables()

    End Sub

    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        ' The grid does not let users add rows, so this button is the only way to add an entry;
        ' the new row is stored only on Save All.
        JournalBindingSource.AddNew()
    End Sub

    Private Sub CmdDeleteRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click

        Dim flgOk As Boolean = True

        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Only an explicit "No" cancels the delete.
        If v_ans = "No" Then
            Exit Sub
        End If

        If flgOk Then
            Try
                ' Marks the current row deleted in the dataset, which is removed from the store on
                ' the next Save All; the error from an empty list is caught and shown.
                JournalBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

#End Region

#Region "******** Filter events ********"

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged

        Dim valueSearch As String
        Dim selection As String
        Dim notSelection As String

        Try

            ' The text is trimmed for the filter only; the box is set to upper case in the
            ' designer.
            Dim t_FilterText As String = Trim(m_TypeIDFilter.Text)
            ' Quotes are doubled for the filter expression and a trailing % makes a prefix match,
            ' so O'BRIEN becomes (c_descrip LIKE 'O''BRIEN%').
            valueSearch = Replace(t_FilterText, "'", "''") + "%"

            selection = "(c_descrip LIKE '" + valueSearch + "')"
            notSelection = "(c_descrip NOT LIKE 'XX')"

            ' An empty box switches to a filter that keeps every description except ones matching
            ' 'XX'. Each filter box replaces the whole Filter, so only the box edited last
            ' applies.
            If t_FilterText = "" Then
                JournalBindingSource.Filter = notSelection
            Else
                JournalBindingSource.Filter = selection
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterCustNo.TextChanged

        Dim valueSearch As String
        Dim selection As String
        Dim notSelection As String

        Try

            m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
            ' Same prefix match on account number: typing 10 filters to (c_acctno LIKE '10%').
            valueSearch = Replace(m_TypeIDFilterCustNo.Text, "'", "''") + "%"

            selection = "(c_acctno LIKE '" + valueSearch + "')"
            notSelection = "(c_acctno NOT LIKE 'XX')"

            If m_TypeIDFilterCustNo.Text = "" Then
                JournalBindingSource.Filter = notSelection
            Else
                JournalBindingSource.Filter = selection
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

#End Region

#Region "******** Subroutines ********"

    Private Sub TrdLoadTables()

        ' These tables are cleared here, but only Journal is requested from the load thread below.
        Me.GeneralDataSet.apRegister.Clear()
        Me.GeneralDataSet.apDistribution.Clear()
        Me.GeneralDataSet.apMaster.Clear()
        Me.GeneralDataSet.Journal.Clear()

        ' Starting from "123456789012TL" this gives "123y56789012TL": Journal is marked for merge
        ' and the first-run character is kept.
        m_DataTablesUpd = "123y56789012" + Mid(m_DataTablesUpd, 13, 1) + "L"

        p_ProGressBar(True, "Loading GL Journal Data...", 3)
        ' Starts the background load of the Journal table; the results come back through the
        ' LoadDataSetComplete, LoadDataSetError, UpdProgressBar and LoadDataSetCancel handlers
        ' below.
        LoadDataThreadAD1.WhatThread("Payables", "na", "na", "na", "Journal", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        Dim cFirstRun As Boolean

        ' Only the first clone is kept, because the merge reads the Journal table from it alone.
        m_DataSetClone1 = t_CloneName1

        If Not Mid(m_DataTablesUpd, 14, 1) = "L" Then
            Exit Sub
        End If
        ' With position 13 at "T" the merge is called with cFirstRun True, otherwise with False.
        If Mid(m_DataTablesUpd, 13, 1) = "T" Then
            cFirstRun = True
            TrdMergeTables(cFirstRun)
        Else
            cFirstRun = False
            TrdMergeTables(cFirstRun)
        End If

    End Sub

    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        ' A failed load ends the screen: the progress bar is hidden, the message is shown, and the
        ' form closes.
        v_WorkProGressBar.Hide()

        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbNewLine + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        p_ProGressBar(False, t_Title, 0)

    End Sub

    Private Sub m_CancelHandle()

        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbNewLine + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' BeginInvoke queues the handler on the UI thread without blocking the raiser, so the grid
        ' and text boxes are touched only from the form's own thread.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        Dim t_CreditTot As Decimal
        Dim t_DebitTot As Decimal
        Dim t_AmtTot As Decimal

        p_ProGressBar(False, "Finalizing GL Journal Load...", 0)

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            ' The loaded rows are merged into the bound table, and the clone's copy is then
            ' cleared so its memory is not held twice.
            Me.GeneralDataSet.Journal.Merge(m_DataSetClone1.Tables.Item("Journal"))
            m_DataSetClone1.Tables.Item("Journal").Clear()
            JournalDataGridView.Refresh()
        End If

        ' now figure the totals...

        t_CreditTot = 0
        t_DebitTot = 0

        ' TryParse sets t_AmtTot to 0 when a value does not parse, so such a cell adds nothing.
        ' For example, debits of 100 and 25.5 show as 125.50.
        For Each row In Me.GeneralDataSet.Journal.Rows
            Decimal.TryParse(row.c_debit, t_AmtTot)
            t_DebitTot = t_DebitTot + t_AmtTot
            Decimal.TryParse(row.c_credit, t_AmtTot)
            t_CreditTot = t_CreditTot + t_AmtTot
        Next

        m_TotDebit.Text = t_DebitTot.ToString("N2")
        m_TotCredit.Text = t_CreditTot.ToString("N2")

        p_ProGressBar(False, "Completed Process......", 0)
        ' Hiding the progress bar here ends the progress display that TrdLoadTables started.
        v_WorkProGressBar.Hide()

    End Sub

#End Region

End Class
