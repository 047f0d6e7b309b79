Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A line is never removed from the table here. It is flagged "D" in two columns, and the
    ''' c_statcode NOT LIKE 'D' filter then hides it from this kit.
    ''' </summary>
    Private Sub CmdDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteItem.Click
        Dim cAnswer As Boolean = True
        v_Msg = "This will Remove this line item from THIS Kit... Are you sure? Delete this line item"                  'MODULE_KEY=1
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then cAnswer = False
        ' Declining skips the marking, but the grid is still refreshed and focused below.
        If cAnswer = True Then
            Try
                f_SetNewItemKeyID("AddCode")
                Me.DetailC_discid6TextBox.Text = "D"
                Me.DetailC_statcodeTextBox.Text = "D"
                ' Commits the "D" values typed into the bound text boxes to the current DetailKit
                ' row, so the filter and ReCalTotal see the line as deleted.
                Me.DetailKitBindingSource.EndEdit()
                vp_AllowSaveAll = True
                ReCalTotal(False)                       'only pass back False when saving .. when loading set to Optional
                CmdsOnOff(False, False, False, True, True)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Runs whether or not the delete went ahead, so the grid redraws after any filter change.
        Me.DetailKitDataGridView.Refresh()
        Me.DetailKitDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' Opens the new-item panel in its starting state. Only Cancel and the type filter can be used
    ''' until later steps enable Apply and Set Item.
    ''' </summary>
    Private Sub CmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddItem.Click          'MODULE_KEY=29.1
        Dim cVerifyPanelExit As Boolean = False
        CmdsForPanel(cVerifyPanelExit)           '** do not allow to add item when BITS are changed, check before CLEAR ***
        ' The warehouse option is forced on and locked for kit components.
        Me.m_WarehouseCheckBox.CheckState = CheckState.Checked
        Me.m_GetNewItemPanel.Visible = True
        Me.m_GetNewItemPanel.Enabled = True
        Me.m_WarehouseCheckBox.Enabled = False
        Me.m_GetNewItemPanelCmdApply.Enabled = False
        Me.m_GetNewItemPanelCmdSetItem.Enabled = False
        Me.m_GetNewItemPanelCmdCancel.Enabled = True
        Me.m_TypeIDFilter.Text = ""
        Me.m_TypeIDFilter.Focus()
    End Sub

    ''' <summary>
    ''' Starts the first background load of this order's kit lines. Commands stay disabled until the
    ''' merge and later steps turn them back on.
    ''' </summary>
    Private Sub TrdLoadTables()
        CmdsOnOff(False, False, False, False, False)
        ' Both tables are emptied first so the merge that follows the load does not mix in rows
        ' from an earlier load.
        Me.OrdersDataSet.DetailKit.Clear()
        Me.InventoryDataSet.Inventory.Clear()
        p_PassValuesC(12, "S" & vp_CallInvNo)
        ' Example: the string becomes "12345678y012" plus the old 13th character plus "L". Only
        ' position 9 is "y", so TrdMergeTables merges only DetailKit, and the "L" routes
        ' completion to TrdMergeTables.
        m_DataTablesUpd = "12345678y012" & Mid(m_DataTablesUpd, 13, 1) & "L"  'MODULE_KEY=9,9.1
        p_ProGressBar(True, "Loading Order Entry Data...", 3)
        LoadDataThread1.WhatThread("OrderEntry", "na", "na", "na", "na", "na", "na", "na", "na", "DetailKit", "na", "na", "Load")
    End Sub

    ''' <summary>
    ''' Reloads supporting tables for one key. A cFileID of "S" reloads BomKit; "I" reloads
    ''' Inventory and the sub-inventory list. Any other value does nothing beyond setting the two
    ''' pass values.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        p_PassValuesC(11, cKeyID)
        ' Slot 12 is "1" for the BomKit load. The "I" branch below overwrites it with "2".
        p_PassValuesC(12, "1")

        If Trim(cFileID) = "S" Then
            Me.InventoryDataSet.BomKit.Clear()
            ' Position 6 is "y", so BomKit is merged. Position 14 "S" sends completion to
            ' TrdMergeSubTables, not TrdMergeTables.
            m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "S"  'MODULE_KEY=9,9.1
            p_ProGressBar(True, "Reloading Order Entry Data...", 3)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "na", "na", "na", "BomKit", "na", "na", "na", "na", "na", "Load")
        End If

        If Trim(cFileID) = "I" Then
            ' Inputs and commands are locked while the inventory list loads.
            InputsOnOff(False)
            CmdsOnOff(False, False, False, False, False)
            Me.InventoryDataSet.SubInvtList.Clear()
            p_PassValuesL(1, False)
            p_PassValuesL(2, False)

            ' Flag 1 is set only when warehouse option 14 is on and the shared SubInvtList clone
            ' has at least one row. The loop stops after the first row, so it only tests that the
            ' list is not empty.
            If v_cWareHouseOpt(14) Then
                Dim cMyDataTable As DataTable = v_DataSetCloneInvtList.Tables("SubInvtList")
                For Each cRow As DataRow In cMyDataTable.Rows()
                    p_PassValuesL(1, True)                  'we have items in Warehouse-List
                    Exit For
                Next
            End If
            p_PassValuesC(12, "2")
            ' Positions 5 and 7 are "y" and position 14 is "I". TrdMergeTables never reads
            ' position 7.
            m_DataTablesUpd = "1234y6y89012" & Mid(m_DataTablesUpd, 13, 1) & "I"  'MODULE_KEY=9,9.2
            p_ProGressBar(True, "Loading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "na", "na", "Inventory", "na", "SubInvtList", "na", "na", "na", "na", "Load")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the load thread finishes. It stores the clones, then picks the
    ''' merge by the load kind in position 14 of m_DataTablesUpd.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            Dim cFirstRun As Boolean
            ' A 13th character of "T" is passed on as a first run. Any other value passes False to
            ' the same merge.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                cFirstRun = True
                TrdMergeTables(cFirstRun)
            Else
                cFirstRun = False
                TrdMergeTables(cFirstRun)
            End If
        End If

        ' An "L" load does not match "SCI", so at most one of the two merge routines runs for a
        ' given completion.
        Dim cFileID As String = Mid(m_DataTablesUpd, 14, 1)
        If f_IsThisCharPresent("SCI", cFileID) Then                                        'MODULE_KEY=12,12.1,12.2
            TrdMergeSubTables()
        End If
        ' The running flag is cleared only after merging, so new loads are not treated as free
        ' while clones are still being read.
        v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' The timer is stopped and the running flag cleared before the modal message. Otherwise the
    ''' timer could tick while the box is open. The form then closes.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."          'MODULE_KEY=14
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Same shutdown order as m_ErrorHandle, but reached when the load thread reports a cancel.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."                  'MODULE_KEY=15
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The load thread's events are handed to the form's thread with BeginInvoke, which queues the
    ''' handler and returns at once. The ByRef arguments are boxed into an object array, so the
    ''' handlers never write back to the raiser.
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
    ''' Copies each flagged table from its clone into the form's DataSets, resets edit state,
    ''' reloads billing and ship-to, then works out the kit's sub-key letter and last line count.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finalizing Order Entry Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then                                            'MODULE_KEY=6.1
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            ' Each clone table is cleared after its merge, so a later load that reuses the clone
            ' cannot merge the same rows again.
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then                                            'MODULE_KEY=6.2
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then                                            'MODULE_KEY=10, 10.1
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then                                            'MODULE_KEY=10, 10.1
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then                                            'MODULE_KEY=1.1
            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then                                            'MODULE_KEY=3.1
            Me.InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If

        ' Positions 7 and 8 are not read here. Position 9 merges DetailKit and redraws the grid.
        If Mid(m_DataTablesUpd, 9, 1) = "y" Then                                            'MODULE_KEY=9,9.1
            Me.OrdersDataSet.DetailKit.Merge(m_DataSetClone2.Tables("DetailKit"))
            m_DataSetClone2.Tables("DetailKit").Clear()
            Me.DetailKitDataGridView.Refresh()
        End If

        ' Tables this screen does not use are emptied, and the changed-cell flag is reset because
        ' the freshly merged rows count as unedited.
        vp_InputHasChgCell = False
        Me.OrdersDataSet.Invoice.Clear()
        Me.OrdersDataSet.Payment.Clear()
        Me.OrdersDataSet.Distribution.Clear()
        Me.CustomerDataSet.History.Clear()

        f_SetNewItemKeyID("Empty")                           'will force this proc to fill vp_KeyIDLast for first use    'MODULE_KEY=16.1
        f_SetUpDelete("Empty")

        ' The count is reset so a failed or empty lookup below leaves 0, not a count from an
        ' earlier load.
        vp_KeyIDCount = 0
        Dim cTmpMasterInvNo As String = Trim(vp_CallInvNo)

        If Trim(cTmpMasterInvNo) = Trim(vp_CallInvNo) Then    'MODULE_KEY=7.1
            BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, vp_CallCustNo)         'flipping CustNO for specific Billing
            ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, vp_CallShipToNo)
            ' Single quotes are doubled so invoice or item numbers that contain quotes do not
            ' break the filter expression. Lines already flagged deleted are left out.
            Dim cTmpFilter As String = "(c_invno LIKE '" & Replace(cTmpMasterInvNo, "'", "''") & "' AND c_itemkey LIKE '" & Replace(vp_CallItemNo, "'", "''") & "' AND c_statcode NOT LIKE 'D')"
            Me.DetailKitBindingSource.Sort = "c_keyid"               'assume people don't enter more than 27 line items
            Me.DetailKitBindingSource.MoveFirst()
            Dim cPos As Integer                                     'nothing is prepopulated in c_keyid
            Dim cTmpA As Integer = Me.DetailKitBindingSource.Count
            Dim cTmpLetter As String = "A"
            ' Walks every row in c_keyid order, reading each through the bound text boxes as the
            ' position moves. A row of this kit supplies its letter and stops the walk. Any other
            ' row sets the letter to the one after its own.
            For cPos = 0 To cTmpA - 1
                If Trim(Me.DetailC_itemkeyTextBox.Text) = Trim(vp_CallItemNo) Then
                    vp_SubKeyLetter = Mid(Me.DetailC_keyidTextBox.Text, 9, 1)
                    Exit For
                Else
                    If Trim(Me.DetailC_itemkeyTextBox.Text) <> Trim(vp_CallItemNo) Then
                        ' Example: rows whose letters are A and B, all from other kits, end with
                        ' vp_SubKeyLetter = "C". A character not listed leaves cTmpLetter as it
                        ' was, starting from "A".
                        Select Case Mid(Me.DetailC_keyidTextBox.Text, 9, 1)
                            Case "A" : cTmpLetter = "B"
                            Case "B" : cTmpLetter = "C"
                            Case "C" : cTmpLetter = "D"
                            Case "D" : cTmpLetter = "E"
                            Case "E" : cTmpLetter = "F"
                            Case "F" : cTmpLetter = "G"
                            Case "G" : cTmpLetter = "H"
                            Case "H" : cTmpLetter = "I"
                            Case "I" : cTmpLetter = "J"
                            Case "J" : cTmpLetter = "K"
                            Case "K" : cTmpLetter = "L"
                            Case "L" : cTmpLetter = "M"
                            Case "M" : cTmpLetter = "N"
                            Case "N" : cTmpLetter = "O"
                            Case "O" : cTmpLetter = "P"
                            Case "P" : cTmpLetter = "Q"
                            Case "Q" : cTmpLetter = "R"
                            Case "R" : cTmpLetter = "S"
                            Case "S" : cTmpLetter = "T"
                            Case "T" : cTmpLetter = "U"
                            Case "U" : cTmpLetter = "V"
                            Case "V" : cTmpLetter = "W"
                            Case "W" : cTmpLetter = "Y"
                            Case "Y" : cTmpLetter = "Z"
                            Case "Z" : cTmpLetter = "0"
                            Case "0" : cTmpLetter = "1"
                            Case "1" : cTmpLetter = "2"
                            Case "2" : cTmpLetter = "3"
                            Case "3" : cTmpLetter = "4"
                            Case "4" : cTmpLetter = "5"
                            Case "5" : cTmpLetter = "6"
                            Case "6" : cTmpLetter = "7"
                            Case "7" : cTmpLetter = "8"
                            Case "8" : cTmpLetter = "9"
                            ' Reaching "9" shows the error and leaves the loop, so vp_SubKeyLetter
                            ' keeps whatever value it had before this row.
                            Case "9"
                                v_Msg = "ERROR trying to set Assembly KeyID - Aborting Kit " & vp_CallItemNo & vbCr & "Kit Assembly will not be correct when printing work order..." 'MODULE_KEY=19 try/catch
                                v_MsgIcon = 1
                                p_GetOkOnly()
                                Exit For
                        End Select
                        vp_SubKeyLetter = cTmpLetter
                    End If
                End If
                Me.DetailKitBindingSource.MoveNext()
            Next
            vp_KeyIDCount = 0
            ' The filter is applied only after the walk, so the walk saw rows from other kits as
            ' well. After it, only this invoice's non-deleted lines for this kit remain.
            Me.DetailKitBindingSource.Filter = cTmpFilter
            Me.DetailKitBindingSource.MoveLast()          'check for last unassigned item keyID for kit item
            ' The invoice-number check guards against an empty filtered view, where no line of
            ' this kit exists and the count stays 0.
            If Trim(Me.DetailC_invnoTextBox.Text) = Trim(vp_CallInvNo) Then
                Dim tmpCount As Int16
                ' Example: a last line whose c_keyid ends in "B012" gives tmpCount = 12. A failed
                ' parse gives 0.
                Int16.TryParse(Mid(Me.DetailC_keyidTextBox.Text, 10, 3), tmpCount)    '+1 will be done in form_activated
                vp_KeyIDCount = tmpCount
            End If
            Me.DetailKitBindingSource.MoveFirst()
        End If

        ' The progress bar gets its final message and is hidden before totals are recalculated
        ' from the merged lines.
        p_ProGressBar(False, "Completed Process......", 0)       'generic required to complete all logic                    'MODULE_KEY=TBD.1
        v_WorkProGressBar.Hide()
        ReCalTotal(False)                       'only pass back False when saving .. when loading set to Optional
    End Sub

End Class
