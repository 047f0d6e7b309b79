''' <summary>
''' Admin grid over the TrackOrder table, filled by a background loader and written back through the
''' table adapter manager. Load and every save call TrdLoadTables, which clears the table, sets the
''' flag string and asks LoadDataThreadAD1 to load TrackOrder. The loader's events are passed to the
''' UI thread with BeginInvoke. When loading completes, the returned dataset is kept in
''' m_DataSetClone1 and TrdMergeTables copies its rows into GeneralDataSet, which the grid shows
''' through TrackOrderBindingSource. Adds, deletes and edits stay in GeneralDataSet until Save All
''' passes the password check and calls UpdateAll.
''' </summary>
Public Class AdTrackOrders

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Dataset handed back by the loader, held only until TrdMergeTables copies its TrackOrder rows
    ''' and clears them.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Flags read by position with Mid. Character 6 must be "y" for the merge to copy rows.
    ''' Character 13 picks the TrdMergeTables argument. Character 14 must be "L" for completion to
    ''' merge at all.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"
#Enable Warning IDE1006 ' Naming Styles

    ''' <summary>
    ''' Delegate types that match the handlers below, so the loader's events can be queued onto the
    ''' form's thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                           ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    Private Sub AdCustomer_Load(ByVal sender As Object,
                ByVal e As System.EventArgs) Handles MyBase.Load

        TrdLoadTables()

    End Sub

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        Using fET1199 As New GLUpdates

            ' The password is read from f_ReturnValuesC(25, 1) after this dialog closes, so the
            ' dialog must run before the comparison below.
            fET1199.ReceiveVars("GetPassword")
            If fET1199.Modal = False Then fET1199.TopLevel = True
            fET1199.ShowDialog()
        End Using

        Dim v_password As String = f_ReturnValuesC(25, 1)

        Dim sPrompt As String = "Please enter the Admin Editer Password:"
        Dim sTitle As String = "Editer Security"
        Dim sDefault As String = ""
        ' Any text that differs from that password ends the save with a message before anything is
        ' written.
        If Not InputBox(sPrompt, sTitle, sDefault) = v_password Then
            v_Msg = _
                    "Invalid Password... " &
                    "This process requires a unique password for security reasons..." &
                    " Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then

            Try
                ' Validate commits the grid's pending cell edit and EndEdit commits the current
                ' row, so UpdateAll sees the last change typed.
                Me.Validate()
                TrackOrderBindingSource.EndEdit()
                p_ProGressBar(True, "Updating Journal Data...", 2)
                ' Writes inserts, then updates, then deletes, as UpdateOrder is set in the
                ' designer.
                Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
                p_ProGressBar(False, "Retrieving Journal Data........", 2)
                p_ProGressBar(False, "Retrieving Journal Data..............", 2)
                v_WorkProGressBar.Hide()
            Catch ex As Exception
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try

            ' Runs only when the update succeeded, clearing TrackOrder and reloading it through
            ' the background loader.
            TrdLoadTables()

        Else
            Exit Sub

        End If


    End Sub

    Private Sub CmdAddNewRec_Click(ByVal sender As Object,
                                   ByVal e As System.EventArgs) Handles _
                                                                    CmdAddNewRec.Click
        ' The new row exists only in GeneralDataSet until Save All writes it.
        TrackOrderBindingSource.AddNew()
    End Sub

    Private Sub CmdDeleteRec_Click(ByVal sender As Object,
                                   ByVal e As System.EventArgs) Handles _
                                                                    CmdDeleteRec.Click

        Dim fDeleteRecord As Boolean = True

        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Any answer other than "No" deletes the row.
        If Not v_ans = "No" Then
            If fDeleteRecord = True Then
                Try
                    ' Removes the current row from the bound view; the database changes only on
                    ' Save All. With no current row, the exception is shown by the catch below.
                    Me.TrackOrderBindingSource.RemoveCurrent()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            Else
                Exit Sub

            End If

        Else
            Exit Sub

        End If

    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object,
                                           ByVal e As EventArgs) _
                                                  Handles m_TypeIDFilter.TextChanged
        Try
            ' Setting Text here raises TextChanged again when trimming changed the text; the
            ' second pass finds nothing to trim.
            m_TypeIDFilter.Text = LTrim(m_TypeIDFilter.Text)
            ' Doubling single quotes keeps a name inside the string literal, and the trailing %
            ' makes a prefix match: "O'NEIL" gives (c_company LIKE 'O''NEIL%').
            Dim tmpSrchStrJ As String = Replace(m_TypeIDFilter.Text, "'", "''") & "%"
            Dim tmpSrchStrK As String = "(c_company LIKE '" +
                                        tmpSrchStrJ + "')"
            Dim tmpSrchStrL As String = "(c_company NOT LIKE '" +
                                        "XX" + "')"
            ' An empty box uses a NOT LIKE 'XX' filter instead of a prefix filter. Each box
            ' replaces the whole Filter, so only the box edited last applies.
            If m_TypeIDFilter.Text = "" Then
                TrackOrderBindingSource.Filter = tmpSrchStrL
            Else
                TrackOrderBindingSource.Filter = tmpSrchStrK
            End If

        Catch ex As Exception
            ' Filter text that the expression parser rejects raises an exception, which is shown
            ' here.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As Object,
                                           ByVal e As EventArgs) _
                                                  Handles _
                                            m_TypeIDFilterCustNo.TextChanged
        Try
            ' Same steps as the company filter but on c_custno; setting Filter here discards any
            ' company filter.
            m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
            Dim tmpSrchStrJ As String = Replace(m_TypeIDFilterCustNo.Text, "'", "''") & "%"
            Dim tmpSrchStrK As String = "(c_custno LIKE '" +
                                        tmpSrchStrJ + "')"
            Dim tmpSrchStrL As String = "(c_custno NOT LIKE '" +
                                        "XX" + "')"
            If m_TypeIDFilterCustNo.Text = "" Then
                TrackOrderBindingSource.Filter = tmpSrchStrL
            Else
                TrackOrderBindingSource.Filter = tmpSrchStrK
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TrdLoadTables()

        Me.GeneralDataSet.TrackOrder.Clear()
        ' Keeps character 13 from the previous value and sets characters 6 and 14. The starting
        ' "123456789012TL" becomes "12345y789012TL", so completion merges and passes True.
        m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        p_ProGressBar(True, "Loading GL TrackOrder Data...", 3)
        ' Returns at once; results come back through the LoadDataThreadAD1 event handlers below.
        LoadDataThreadAD1.WhatThread("Payables",
                                     "na", "na", "na", "na", "na",
                                     "TrackOrder", "na", "na",
                                     "na", "na", "na", "Load")


    End Sub

    Private Sub m_CompleteHandle(
    ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
    ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        ' Only the first dataset is kept; the other three are ignored.
        m_DataSetClone1 = t_CloneName1

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)

            End If

        End If

    End Sub

    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " &
                      Trim(t_TableName) & Chr(13) & Chr(10) &
       "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        ' A failed load closes the form once the user acknowledges the message.
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        Call p_ProGressBar(False, t_Title, 0)

    End Sub

    Private Sub m_CancelHandle()

        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." &
       Chr(13) & Chr(10) &
       "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' BeginInvoke queues m_CompleteHandle onto the form's UI thread and returns without
        ' waiting, so the merge runs on the thread that owns the grid and its bound data.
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
        p_ProGressBar(False, "Finalizing GL TrackOrder Load...", 0)

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            ' TrdLoadTables cleared TrackOrder, so Merge fills it with the loaded rows. Clearing
            ' the clone afterwards leaves no second copy in m_DataSetClone1.
            Me.GeneralDataSet.TrackOrder.Merge(m_DataSetClone1.Tables("TrackOrder"))
            m_DataSetClone1.Tables("TrackOrder").Clear()
            TrackOrderDataGridView.Refresh()
        End If

        p_ProGressBar(False, "Completed Process......", 0)
        ' Hides the progress bar that TrdLoadTables showed, now that the rows are in place.
        v_WorkProGressBar.Hide()
    End Sub


End Class
