Imports Microsoft.VisualBasic

Imports System.Threading
Imports System.ComponentModel
Imports System.IO.StringReader
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class AdInventory
    Inherits System.Windows.Forms.Form

    Friend WithEvents InventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BomKitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents AdjustDataGridView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Walks every live Inventory row and offers to replace its description with a shortened,
    ''' trimmed version, asking for each row until the user turns per-row prompts off. Changes are
    ''' made only to the in-memory rows.
    ''' </summary>
    Private Sub m_RemoveReturnKey_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RemoveReturnKey.Click
        DeclareSystemVar.v_Msg = "This will remove Return Key from Description, Are you sure?"
        DeclareSystemVar.v_MsgIcon = 2
        MAIN.p_GetYesNo()
        If DeclareSystemVar.v_ans = "No" Then
            Exit Sub
        End If

        Dim [cStr] As String = ""
        Dim cStrRev As String = ""
        Dim cStrVal As String = ""
        Dim cHasDatagtThree As Boolean = True
        Dim cCounter As Int16 = 50
        Dim cStart As Int16 = 1
        Dim cUpdCounter As Int32 = 0
        Dim cMsg As String = ""
        Dim cMsg1 As String = ""
        Dim cMsg2 As String = ""
        Dim cLoop As Int32 = 0
        Dim cLoopLimit As Int32 = 50
        Dim cUpdQuery As Boolean = True

        ' Modifying a field value does not change the Rows collection, so For Each can keep
        ' iterating while descriptions are rewritten.
        For Each cRow As DataRow In InventoryDataSet.Inventory.Rows
            If cRow.RowState <> DataRowState.Deleted Then                 ' && Skip rows that were deleted
                ' The column must not hold DBNull, because assigning DBNull to a String raises
                ' InvalidCastException.
                [cStr] = cRow("c_descrip")
                ' The trimmed original is kept for the comparison below, so a row whose only
                ' difference is surrounding spaces counts as unchanged.
                cStrVal = Trim(cRow("c_descrip"))

                ' Both loop controls are reset for each row because the inner loop leaves them at
                ' their final values.
                cHasDatagtThree = True
                cCounter = 50

                ' The loop checks the current text before cutting it, so text that f_IsInputEmptyQ
                ' already accepts is left whole. Otherwise the text is cut to its first cCounter
                ' characters while cCounter counts down from 50 to 1. For example, a 60-character
                ' description is cut to 50, then to 49, and so on until the check returns True. At
                ' most 50 passes run, and the shortest possible result is one character.
                Do While cHasDatagtThree
                    If ValidationUtilities.f_IsInputEmptyQ([cStr]) = True Then
                        cHasDatagtThree = False
                    Else
                        [cStr] = (Mid([cStr], cStart, cCounter))
                    End If
                    cCounter = cCounter - 1
                    If cCounter = 0 Then
                        cHasDatagtThree = False
                        ' Just in case data still found in last characters - not likely but...
                    End If
                Loop

                cStrRev = Trim([cStr])

                ' Rows with no difference produce no prompt and no count, and they do not advance
                ' cLoop.
                If cStrRev = cStrVal Then

                Else
                    ' This count includes rows the user later declines, so the total shown is
                    ' proposed changes, not applied ones.
                    cUpdCounter = cUpdCounter + 1                                   ' update counter
                    cLoop = cLoop + 1                                           ' Update Loop Counter
                    cMsg = cRow("c_itemno") & " - " & cStrVal
                    cMsg1 = "Changed To:     - " & cStrRev
                    cMsg2 = "Update This Item? (Yes or No)"

                    DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1 & Chr(13) & cMsg2
                    DeclareSystemVar.v_MsgIcon = 3
                    ' The answer is preset to "Yes" so that, once prompting is switched off, the
                    ' change is applied without asking.
                    DeclareSystemVar.v_ans = "Yes"
                    If cUpdQuery Then
                        MAIN.p_GetYesNo()
                    End If

                    If DeclareSystemVar.v_ans = "Yes" Then
                        cRow("c_descrip") = cStrRev
                    End If
                End If
            End If
            ' The checkpoint first fires on the 51st proposed change since the last reset, because
            ' the test is greater-than. It is evaluated after every row, including unchanged and
            ' deleted rows.
            If cLoop > cLoopLimit Then
                m_TotUpdTextBox.Text = cUpdCounter.ToString("N0")
                m_TotUpdTextBox.Refresh()
                ' Routine will allow User to get out of Loop if the numbers look good
                cMsg = "Would you like to Exit Loop to Save All NOW?"
                cMsg1 = "Total Loop Count:  - " & cLoop.ToString("N0")
                cMsg2 = "(Yes or No)"
                DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1 & Chr(13) & cMsg2
                DeclareSystemVar.v_MsgIcon = 2
                DeclareSystemVar.v_ans = "No"
                MAIN.p_GetYesNo()
                ' cLoop is reset before the answer is read, so choosing "No" starts a fresh batch
                ' of 51.
                cLoop = 0
                If DeclareSystemVar.v_ans = "Yes" Then
                    ' Leaving the loop keeps every change already written to earlier rows. Later
                    ' rows are simply not visited.
                    Exit For
                End If

                cMsg = "Would you like to STOP Displaying Each Update?"
                cMsg1 = "This will Update All Until Update Limit is Matched: " & cLoopLimit.ToString("N0")
                cMsg2 = "(Yes or No)"
                DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1 & Chr(13) & cMsg2
                DeclareSystemVar.v_MsgIcon = 2
                DeclareSystemVar.v_ans = "No"
                MAIN.p_GetYesNo()
                If DeclareSystemVar.v_ans = "Yes" Then
                    ' This setting lasts for the rest of this click only. The checkpoint questions
                    ' still appear every 51 changes.
                    cUpdQuery = False
                End If
            End If
        Next

        ' The total is shown once more here because the loop updates the box only at checkpoints.
        m_TotUpdTextBox.Text = cUpdCounter.ToString("N0")
        m_TotUpdTextBox.Refresh()

    End Sub

    ''' <summary>
    ''' Same procedure as m_RemoveReturnKey_Click, but applied to c_vendno. It uses a 57-character
    ''' starting length and f_IsInputEmptyV as the stop test.
    ''' </summary>
    Private Sub m_RemoveReturnKeyVend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RemoveReturnKeyVend.Click
        DeclareSystemVar.v_Msg = "This will remove Return Key from VendNo, Are you sure?"
        DeclareSystemVar.v_MsgIcon = 2
        MAIN.p_GetYesNo()
        If DeclareSystemVar.v_ans = "No" Then
            Exit Sub
        End If

        Dim [cStr] As String = ""
        Dim cStrRev As String = ""
        Dim cStrVal As String = ""
        Dim cHasDatagtThree As Boolean = True
        Dim cCounter As Int16 = 57
        Dim cStart As Int16 = 1
        Dim cUpdCounter As Int32 = 0
        Dim cMsg As String = ""
        Dim cMsg1 As String = ""
        Dim cMsg2 As String = ""
        Dim cLoop As Int32 = 0
        Dim cLoopLimit As Int32 = 50
        Dim cUpdQuery As Boolean = True

        For Each cRow As DataRow In InventoryDataSet.Inventory.Rows
            If cRow.RowState <> DataRowState.Deleted Then                 ' && Skip rows that were deleted
                [cStr] = cRow("c_vendno")
                cStrVal = Trim(cRow("c_vendno"))

                cHasDatagtThree = True
                cCounter = 57

                ' The countdown starts at 57, so a vendor number is cut to at most 57 characters.
                ' It can shrink one character per pass, down to one character.
                Do While cHasDatagtThree
                    If ValidationUtilities.f_IsInputEmptyV([cStr]) = True Then
                        cHasDatagtThree = False
                    Else
                        [cStr] = (Mid([cStr], cStart, cCounter))
                    End If
                    cCounter = cCounter - 1
                    If cCounter = 0 Then
                        cHasDatagtThree = False
                        ' Just in case data still found in last characters - not likely but...
                    End If
                Loop

                cStrRev = Trim([cStr])

                If cStrRev = cStrVal Then

                Else
                    cUpdCounter = cUpdCounter + 1                                   ' update counter
                    cLoop = cLoop + 1                                           ' Update Loop Counter
                    ' The prompt identifies the row by c_itemno even though the field being
                    ' changed is c_vendno.
                    cMsg = cRow("c_itemno") & " - " & cStrVal
                    cMsg1 = "Changed To:     - " & cStrRev
                    cMsg2 = "Update This Item? (Yes or No)"

                    DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1 & Chr(13) & cMsg2
                    DeclareSystemVar.v_MsgIcon = 3
                    DeclareSystemVar.v_ans = "Yes"
                    If cUpdQuery Then
                        MAIN.p_GetYesNo()
                    End If

                    If DeclareSystemVar.v_ans = "Yes" Then
                        cRow("c_vendno") = cStrRev
                    End If
                End If
            End If
            If cLoop > cLoopLimit Then
                m_TotUpdTextBox.Text = cUpdCounter.ToString("N0")
                m_TotUpdTextBox.Refresh()
                ' Routine will allow User to get out of Loop if the numbers look good
                cMsg = "Would you like to Exit Loop to Save All NOW?"
                cMsg1 = "Total Loop Count:  - " & cLoop.ToString("N0")
                cMsg2 = "(Yes or No)"
                DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1 & Chr(13) & cMsg2
                DeclareSystemVar.v_MsgIcon = 2
                DeclareSystemVar.v_ans = "No"
                MAIN.p_GetYesNo()
                cLoop = 0
                If DeclareSystemVar.v_ans = "Yes" Then
                    Exit For
                End If

                cMsg = "Would you like to STOP Displaying Each Update?"
                cMsg1 = "This will Update All Until Update Limit is Matched: " & cLoopLimit.ToString("N0")
                cMsg2 = "(Yes or No)"
                DeclareSystemVar.v_Msg = cMsg & Chr(13) & cMsg1 & Chr(13) & cMsg2
                DeclareSystemVar.v_MsgIcon = 2
                DeclareSystemVar.v_ans = "No"
                MAIN.p_GetYesNo()
                If DeclareSystemVar.v_ans = "Yes" Then
                    cUpdQuery = False
                End If
            End If
        Next

        m_TotUpdTextBox.Text = cUpdCounter.ToString("N0")
        m_TotUpdTextBox.Refresh()

    End Sub

    ''' <summary>
    ''' Starts a background load for the requested mode and records in m_DataTablesUpd which tables
    ''' the completion handler must merge. Any value other than "Full" or "New" only empties the
    ''' three tables.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cDoWhat As String)
        '*************************************************************************
        '* Load Inventory, BomKit and Adjust tables here
        '*************************************************************************
        '
        ' Always Clear Tables for either LOAD Type "FULL" or "NEW"
        '=========================================================================
        InventoryDataSet.Inventory.Clear()
        ' The tables are emptied before loading, so the merge in TrdMergeTables adds freshly
        ' loaded rows instead of mixing them with rows already shown.
        InventoryDataSet.BomKit.Clear()
        InventoryDataSet.Adjust.Clear()

        ' Work Starts HERE
        '===================================================================================================
        If cDoWhat = "Full" Then
            ' Position 13 is carried over from the previous flag value. For example, a previous
            ' "...TL" becomes "yyy456789012TL". The previous value must already hold at least 13
            ' characters, or "L" lands at position 13 and m_CompleteHandle skips the merge.
            m_DataTablesUpd = "yyy456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            MAIN.p_ProGressBar(True, "Loading Inventory Data...", 4)
            ' The second to thirteenth arguments line up with flag positions 1 to 12. Here slots 1
            ' to 3 name Inventory, BomKit and Adjust, matching the "yyy" flags.
            LoadDataThreadAD1.WhatThread("Inventory", "Inventory", "BomKit", "Adjust", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If 'cDoWhat = "Full"
        '===================================================================================================
        If cDoWhat = "New" Then
            ' What threads to run
            m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            MAIN.p_ProGressBar(True, "Loading Inventory Data...", 4)
            ' Only the seventh argument, flag position 6, names a table. This matches the "y" at
            ' position 6, which TrdMergeTables handles as a second Inventory merge.
            LoadDataThreadAD1.WhatThread("Inventory", "na", "na", "na", "na", "na", "Inventory", "na", "na", "na", "na", "na", "Load")
        End If 'cDoWhat = "New"
        '===================================================================================================

    End Sub  'Private Sub TrdLoadTables(ByVal cDoWhat As String)

    'These delegates enable asynchronous calls from the load thread onto the form's thread.
    Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Each delegate matches one load-thread event, so BeginInvoke can run the matching handler on
    ''' the form's UI thread.
    ''' </summary>
    Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' Runs on the UI thread. It keeps the delivered DataSet and merges only when flag position 14
    ''' is "L". The second to fourth datasets are not used here.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then 'Update Method
            m_DataSetClone1 = t_CloneName1    'Set reference to new dataset
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A failure in any table ends the whole form instead of leaving a partly loaded screen open.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        ' The progress bar is hidden before the message so the OK dialog is not covered.
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "Error trying to load table - " & Trim(t_TableName) & Chr(13) & Chr(10) & "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        MAIN.p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        MAIN.p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' A cancelled load closes the form the same way a load error does.
    ''' </summary>
    Private Sub m_CancelHandle()
        DeclareSystemVar.v_WorkProGressBar.Hide()
        DeclareSystemVar.v_Msg = "This operation has been cancelled..." & Chr(13) & Chr(10) & "This program will be closed..."
        DeclareSystemVar.v_MsgIcon = 1
        MAIN.p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' Events raised by the load thread arrive on that thread. BeginInvoke queues the handler
        ' on the form's thread without blocking the loader, which is required before touching
        ' controls.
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

    ''' <summary>
    ''' Copies each table flagged in m_DataTablesUpd from the loaded DataSet into the bound
    ''' InventoryDataSet and refreshes its grid. It then reports completion and hides the progress
    ''' bar.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        MAIN.p_ProGressBar(False, "Finalizing Inventory Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            ' Merge adds the loaded rows to the bound table. Clearing the source afterwards
            ' ensures that a later completion cannot merge the same rows twice.
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            m_DataSetClone1.Tables("Inventory").Clear()
            InventoryDataGridView.Refresh()
        End If

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            InventoryDataSet.BomKit.Merge(m_DataSetClone1.Tables("BomKit"))
            m_DataSetClone1.Tables("BomKit").Clear()
            BomKitDataGridView.Refresh()
        End If

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            InventoryDataSet.Adjust.Merge(m_DataSetClone1.Tables("Adjust"))
            m_DataSetClone1.Tables("Adjust").Clear()
            AdjustDataGridView.Refresh()
        End If

        ' Position 6 belongs to the "New" load mode. It merges into the same Inventory table as
        ' position 1, so setting both would merge the loaded rows once and then merge an
        ' already-cleared table.
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            m_DataSetClone1.Tables("Inventory").Clear()
            InventoryDataGridView.Refresh()
        End If

        MAIN.p_ProGressBar(False, "Completed Process......", 0)

        ' This is the normal place where the progress bar opened in TrdLoadTables gets hidden.
        DeclareSystemVar.v_WorkProGressBar.Hide()
    End Sub

    ''' <summary>
    ''' Applies the description shortening to the text box bound to the current row, showing message
    ''' boxes before, during and after. EndEdit then commits the new text to the underlying
    ''' Inventory row.
    ''' </summary>
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick
        MsgBox("1st time " & C_descripTextBox.Text & "  -  " & Len(Trim(C_descripTextBox.Text)))
        DeclareSystemVar.v_Msg = "First Time - Must be at least 3 characters long using proper keys"

        ValidationUtilities.f_IsInputEmptyQ(C_descripTextBox.Text)

        Dim [cStr] As String = C_descripTextBox.Text
        Dim cHasDatagtThree As Boolean = True
        Dim cCounter As Int16 = 50
        Dim cStart As Int16 = 1
        ' This is the same 50-to-1 cutting loop as m_RemoveReturnKey_Click, except that a message
        ' box appears after every cut.
        Do While cHasDatagtThree
            If ValidationUtilities.f_IsInputEmptyQ([cStr]) = True Then
                cHasDatagtThree = False
            Else
                [cStr] = (Mid([cStr], cStart, cCounter))
                MsgBox("Inside Loop " & [cStr] & "  -  " & Len(Trim([cStr])))
            End If

            cCounter = cCounter - 1
            If cCounter = 0 Then
                cHasDatagtThree = False
                ' Just in case data still found in last characters - not likely but...
            End If
        Loop
        ' The shortened text is written back without the trim and comparison the batch version
        ' performs.
        C_descripTextBox.Text = [cStr]

        ' Without EndEdit, the edited text would stay pending in the binding source and not reach
        ' the Inventory row.
        InventoryBindingSource.EndEdit()

        MsgBox("2nd time " & C_descripTextBox.Text & "  -  " & Len(Trim(C_descripTextBox.Text)))

    End Sub

End Class
