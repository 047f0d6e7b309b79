Partial Public Class AdReBldPrd
    Inherits System.Windows.Forms.Form

#Region " MENU ITEM HANDLERS "

    ''' <summary>
    ''' Only level 2 rows of type 05 are touched. A null c_codeid5 is filled with the replacement
    ''' text outright, whatever the find text is. Other rows change only when their trimmed code
    ''' equals the trimmed find text. The edits stay in the in-memory LookUp2 rows, because no
    ''' adapter update is called here.
    ''' </summary>
    Private Sub m_CmdUpdLoc_Click(sender As System.Object, e As System.EventArgs) Handles m_CmdUpdLoc.Click

        Dim k_DataTable As DataTable
        k_DataTable = SystemDataSet.LookUp2
        For Each k_DataRow As DataRow In k_DataTable.Rows
            If k_DataRow.Item("c_typeid") = "05" And k_DataRow.Item("c_level") = "2" Then
                If IsDBNull(k_DataRow.Item("c_codeid5")) Then k_DataRow.Item("c_codeid5") = Trim(m_TextReplace.Text)
                If Trim(CType(k_DataRow.Item("c_codeid5"), String)) = Trim(m_TextFind.Text) Then
                    k_DataRow.Item("c_codeid5") = Trim(m_TextReplace.Text)
                End If
            End If
        Next
        Return
    End Sub

    Private Sub m_CmdLoad_Click(sender As System.Object, e As System.EventArgs) Handles m_CmdLoad.Click

        ' m_DataTablesUpd is a 14-character flag string read by position. Here position 13 is "T"
        ' and position 14 is "L". TrdLoadTables rewrites positions 1 to 12 and keeps 13, and
        ' m_CompleteHandle later checks 13 and 14.
        m_DataTablesUpd = "123456789012TL"

        Call TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Each of the twelve c_last buckets is halved only when it parses above 10, so 30 becomes
    ''' "15.00" while 10 or 8 stay as they were. When TryParse fails it sets k_Work to 0, so text
    ''' that will not parse is left alone. Rows are reached late-bound through Object.
    ''' </summary>
    Private Sub m_LinkCmiLastYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim k_DataRow As Object
        Dim k_Work As Decimal

        For Each k_DataRow In CustomerDataSet.Billing.Rows
            k_Work = 0
            Decimal.TryParse(k_DataRow.c_last01, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last01 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last02, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last02 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last03, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last03 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last04, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last04 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last05, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last05 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last06, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last06 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last07, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last07 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last08, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last08 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last09, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last09 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last10, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last10 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last11, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last11 = k_Work.ToString("N2")
            End If
            Decimal.TryParse(k_DataRow.c_last12, k_Work)
            If k_Work > 10 Then
                k_Work = k_Work / 2
                k_DataRow.c_last12 = k_Work.ToString("N2")
            End If
        Next

        Return

    End Sub

    ''' <summary>
    ''' LookUp2 is filled again from its adapter before the loop, so the zeroing runs over freshly
    ''' read rows rather than whatever the form already held.
    ''' </summary>
    Private Sub m_LinkBldPrevZero_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_LinkBldPrevZero.LinkClicked

        Me.LookUp2TableAdapter.Fill(SystemDataSet.LookUp2)

        Dim k_DataRow As Object
        ' k_Work is never changed, so every c_prev01 to c_prev12 column gets the same N2 text,
        ' 0.00 in the current culture.
        Dim k_Work As Decimal = 0
        For Each k_DataRow In SystemDataSet.LookUp2.Rows
            k_DataRow.c_prev01 = k_Work.ToString("N2")
            k_DataRow.c_prev02 = k_Work.ToString("N2")
            k_DataRow.c_prev03 = k_Work.ToString("N2")
            k_DataRow.c_prev04 = k_Work.ToString("N2")
            k_DataRow.c_prev05 = k_Work.ToString("N2")
            k_DataRow.c_prev06 = k_Work.ToString("N2")
            k_DataRow.c_prev07 = k_Work.ToString("N2")
            k_DataRow.c_prev08 = k_Work.ToString("N2")
            k_DataRow.c_prev09 = k_Work.ToString("N2")
            k_DataRow.c_prev10 = k_Work.ToString("N2")
            k_DataRow.c_prev11 = k_Work.ToString("N2")
            k_DataRow.c_prev12 = k_Work.ToString("N2")
        Next

        Return

    End Sub

#End Region

#Region " PROCESS OF LOADING AND UPDATING TABLES "

    ''' <summary>
    ''' The Master table is emptied first, so the merge after the background load is the only source
    ''' of its rows.
    ''' </summary>
    Private Sub TrdLoadTables()

        OrdersDataSet.Master.Clear()

        ' f_ReturnStrDate is called with the picker date before v_StrToDayDate is passed on as
        ' value 23, so that order must be kept.
        Call f_ReturnStrDate(False, m_To_DateTimePicker.Value)

        Call p_PassValuesC(23, v_StrToDayDate)
        Call p_PassValuesC(24, "R")

        If m_CheckBoxIncludeCust.CheckState = CheckState.Unchecked Then
            ' Unchecked: only position 9 becomes "y", so TrdMergeTables merges Master alone. The
            ' progress bar gets a count of 3, and only Customer and Master are named to the
            ' loader. Position 13 is carried forward unchanged and position 14 is forced to "L".
            m_DataTablesUpd = "12345678y012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            Call p_ProGressBar(True, "Loading Customer Data...", 3)
            LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "na", "na", "Master", "na", "na", "Load")
        End If

        If m_CheckBoxIncludeCust.CheckState = CheckState.Checked Then
            ' Checked: positions 1 and 9 both become "y", so Billing is merged as well as Master.
            ' The progress count rises to 4 because Billing is added to the load request.
            m_DataTablesUpd = "y2345678y012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            Call p_ProGressBar(True, "Loading Customer Data...", 4)
            LoadDataThreadAD1.WhatThread("Customer", "Billing", "na", "na", "na", "na", "na", "na", "na", "Master", "na", "na", "Load")
        End If

    End Sub

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. Only the first two clones are kept: clone 1
    ''' supplies Billing and clone 2 supplies Master to TrdMergeTables. Merging happens only when
    ''' position 14 is "L", and position 13 being "T" picks the argument passed.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, _
                                 ByRef t_CloneName2 As DataSet, _
                                 ByRef t_CloneName3 As DataSet, _
                                 ByRef t_CloneName4 As DataSet)

        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The progress bar is hidden before the modal message so it does not remain over the dialog,
    ''' and the form then closes, because a failed table load cannot be continued from here.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        Call p_ProGressBar(False, t_Title, 0)

    End Sub

    ''' <summary>
    ''' The cancel path mirrors the error path: hide the progress bar, tell the operator, then close
    ''' the form.
    ''' </summary>
    Private Sub m_CancelHandle()

        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()

    End Sub

    ''' <summary>
    ''' The loader raises this event off the UI thread. BeginInvoke queues m_CompleteHandle on the
    ''' form's thread and returns at once, so the worker is not held while the merge runs. The ByRef
    ''' arguments travel as plain values in the argument array.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, _
                                                        ByRef t_CloneName2 As DataSet, _
                                                        ByRef t_CloneName3 As DataSet, _
                                                        ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete

        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)

        Return

    End Sub

    ''' <summary>
    ''' Marshalled to the UI thread the same way, because m_ErrorHandle touches the progress bar and
    ''' closes the form.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)

        Return

    End Sub

    ''' <summary>
    ''' Each progress title from the worker is sent to the UI thread; p_ProGressBar is called with a
    ''' zero count so it only shows the new title.
    ''' </summary>
    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)

        Return

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel

        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))

        Return

    End Sub

    ''' <summary>
    ''' Merging happens on the UI thread because the datasets are bound to controls. Each clone
    ''' table is cleared after its merge so the same rows cannot be merged a second time from a
    ''' stale clone.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)


        Call p_ProGressBar(False, "Finilizing Sales Master Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then    'Customer Billing table updated.

            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()

        End If

        If Mid(m_DataTablesUpd, 9, 1) = "y" Then    ' sales master table updated.

            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
            ' The grid is refreshed after the merge so it shows the reloaded Master rows.
            MasterDataGridView.Refresh()

        End If

        ' The shipping inventory rows are filled here, after every load, because
        ' LinkShippingPeriods_Click rewrites these rows and finds nothing to rebuild until this
        ' fill has run.
        Me.InventoryTableAdapter.FillByShipping(Me.InventoryDataSet.Inventory, "SHIPPING%%", "Misc")

        Call p_ProGressBar(False, "Completed Process......", 0)

        v_WorkProGressBar.Hide()

        Return

    End Sub

    ''' <summary>
    ''' The period and year both come from the To date picker. The active SHIPPING inventory rows
    ''' get that period's value and quantity buckets set to 0.00 first. Then every qualifying Master
    ''' order shipped in the same period and year passes its four c_ups amounts to UpdShipping.
    ''' </summary>
    Private Sub LinkShippingPeriods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkShippingPeriods.Click

        v_Msg = "This will Rebuild the Period Buckets for Inventory SHIPPING Items, One Period At a Time Based on Date. Continue?"
        v_MsgIcon = 3

        Call p_GetYesNo()

        If v_ans = "No" Then
            Return
        End If

        vp_RebuildShipping = True

        Dim nPeriodIn As String = f_ReturnPeriodNSD(m_To_DateTimePicker.Value)

        Dim k_DataTable As DataTable = OrdersDataSet.Master
        Dim k_DataRow As DataRow
        Dim k_Work As Decimal = 0
        Dim k_NewDecimal As Decimal = 0
        Dim nPeriod As String = ""
        Dim nYear As String = f_ReturnYearOfDate(m_To_DateTimePicker.Value)
        Dim nYearOrd As String = f_ReturnYearOfDate(m_To_DateTimePicker.Value)

        ' CURRENT PERIOD
        k_NewDecimal = 0
        For Each k_DataRowInv As Object In Me.InventoryDataSet.Inventory.Rows
            ' AndAlso keeps c_itemno from being read on inactive rows. Only item numbers whose
            ' first eight characters are SHIPPING qualify.
            If k_DataRowInv.c_active AndAlso Mid(CType(k_DataRowInv.c_itemno, String), 1, 8) = "SHIPPING" Then
                ' Periods 01 to 13 are handled. Any other value from f_ReturnPeriodNSD leaves
                ' every bucket as it was.
                Select Case nPeriodIn
                    Case "01"
                        k_DataRowInv.c_curt01 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq01 = k_NewDecimal.ToString("N2")
                    Case "02"
                        k_DataRowInv.c_curt02 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq02 = k_NewDecimal.ToString("N2")
                    Case "03"
                        k_DataRowInv.c_curt03 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq03 = k_NewDecimal.ToString("N2")
                    Case "04"
                        k_DataRowInv.c_curt04 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq04 = k_NewDecimal.ToString("N2")
                    Case "05"
                        k_DataRowInv.c_curt05 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq05 = k_NewDecimal.ToString("N2")
                    Case "06"
                        k_DataRowInv.c_curt06 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq06 = k_NewDecimal.ToString("N2")
                    Case "07"
                        k_DataRowInv.c_curt07 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq07 = k_NewDecimal.ToString("N2")
                    Case "08"
                        k_DataRowInv.c_curt08 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq08 = k_NewDecimal.ToString("N2")
                    Case "09"
                        k_DataRowInv.c_curt09 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq09 = k_NewDecimal.ToString("N2")
                    Case "10"
                        k_DataRowInv.c_curt10 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq10 = k_NewDecimal.ToString("N2")
                    Case "11"
                        k_DataRowInv.c_curt11 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq11 = k_NewDecimal.ToString("N2")
                    Case "12"
                        k_DataRowInv.c_curt12 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq12 = k_NewDecimal.ToString("N2")
                    Case "13"
                        k_DataRowInv.c_curt13 = k_NewDecimal.ToString("N2")
                        k_DataRowInv.c_curtq13 = k_NewDecimal.ToString("N2")
                End Select
            End If

        Next

        Dim nItemNo As String = ""

        For Each k_DataRow In k_DataTable.Rows
            nPeriod = f_ReturnPeriodNSD(k_DataRow.Item("c_dteship"))
            nYearOrd = f_ReturnYearOfDate(k_DataRow.Item("c_dteship"))
            ' Three tests must all pass: the ship date must fall in the picker's period, the order
            ' type must pass the f_IsThisCharPresent test against "RS", and the year must match.
            ' The year test keeps out the same period of an earlier year.
            If nPeriodIn = nPeriod And f_IsThisCharPresent("RS", k_DataRow.Item("c_typeorder")) And nYear = nYearOrd Then
                ' A failed parse leaves k_Work at 0, and the zero test below then skips that
                ' amount.
                Decimal.TryParse(k_DataRow.Item("c_ups1"), k_Work)
                ' The item number is 17 zeros, then the trimmed warehouse, then SHIPPING, then the
                ' ups slot. For example, warehouse "W1" with c_ups2 gives
                ' "00000000000000000W1SHIPPING02".
                nItemNo = "00000000000000000" & Trim(CType(k_DataRow.Item("c_warehouse"), String)) & "SHIPPING" & "01"
                If Convert.ToDouble(k_Work) <> 0 Then Call UpdShipping(nItemNo, nPeriod, k_Work.ToString("N2"))
                Decimal.TryParse(k_DataRow.Item("c_ups2"), k_Work)
                nItemNo = "00000000000000000" & Trim(CType(k_DataRow.Item("c_warehouse"), String)) & "SHIPPING" & "02"
                If Convert.ToDouble(k_Work) <> 0 Then Call UpdShipping(nItemNo, nPeriod, k_Work.ToString("N2"))
                Decimal.TryParse(k_DataRow.Item("c_ups3"), k_Work)
                nItemNo = "00000000000000000" & Trim(CType(k_DataRow.Item("c_warehouse"), String)) & "SHIPPING" & "03"
                If Convert.ToDouble(k_Work) <> 0 Then Call UpdShipping(nItemNo, nPeriod, k_Work.ToString("N2"))
                Decimal.TryParse(k_DataRow.Item("c_ups4"), k_Work)
                nItemNo = "00000000000000000" & Trim(CType(k_DataRow.Item("c_warehouse"), String)) & "SHIPPING" & "04"
                If Convert.ToDouble(k_Work) <> 0 Then Call UpdShipping(nItemNo, nPeriod, k_Work.ToString("N2"))
            End If
        Next

    End Sub

#End Region

End Class
