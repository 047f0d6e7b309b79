Imports System.Threading

''' <summary>
''' Invoice admin form with two load paths: CmdLoad fills Invoice directly by post date, or hands
''' the load to LoadDataThreadAD, whose events come back through BeginInvoke to m_CompleteHandle and
''' then TrdMergeTables. Grid edits, deletes and the bulk replace in m_CmdUpdate_Click change only
''' the in-memory OrdersDataSet until CmdSaveAll_Click calls UpdateAll. The one exception is the
''' Update SO "P" mode, which saves each invoice as it goes.
''' </summary>
Public Class AdInvMaster
    ''' <summary>
    ''' Rows counted since the last SysTimeOut prompt. It is a field, so the count carries over
    ''' between Update clicks and is reset only when the prompt is shown.
    ''' </summary>
    Dim vp_Waitcnt As Int16 = 0
    ''' <summary>
    ''' Multiplier on v_WaitMaxCnt. Update SO "P" mode sets it to 1 because each row may trigger a
    ''' database fill and save; the other modes set it to 5.
    ''' </summary>
    Dim vp_WaitcntTimes As Int16 = 1
    Private m_DataSetClone1 As System.Data.DataSet
    Private m_DataSetClone2 As System.Data.DataSet
    ''' <summary>
    ''' Position flags read with Mid: char 5 = "y" lets TrdMergeTables merge Invoice, char 13 = "T"
    ''' selects the True argument, and char 14 = "L" lets m_CompleteHandle merge at all.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"
    ''' <summary>
    ''' Signatures match the LoadDataThreadAD events, so the handlers can be queued onto the UI
    ''' thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    Private Sub AdCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub


    ''' <summary>
    ''' A non-empty account box switches to a direct load in which its text is a day count, not an
    ''' account. "30" becomes -30 and loads rows posted since Now minus 30 days. Non-numeric text
    ''' parses to 0, which loads from Now.
    ''' </summary>
    Private Sub CmdLoad_Click(sender As Object, e As EventArgs) Handles CmdLoad.Click
        If ValidationUtilities.f_IsStringEmpty(m_TypeIDFilterCustNo.Text) = False Then
            Dim vp_Balance As Decimal = 0.00
            Dim vp_dPast1 As Int16 = 0
            Dim vp_dPast2 As Decimal = 0.00

            Int16.TryParse(m_TypeIDFilterCustNo.Text, vp_dPast1)
            vp_dPast1 = vp_dPast1 * -1
            ' Typing the day count also ran the c_custno TextChanged filter, so that filter is
            ' removed from InvoiceBindingSource before this fill.
            InvoiceBindingSource.RemoveFilter()
            InvoiceTableAdapter.FillByPostDate(Me.OrdersDataSet.Invoice, Date.Now.AddDays(vp_dPast1))
            InvoiceDataGridView.Refresh()

            ' Late-bound rows; only status "P" rows are summed. Balances of 10.50 and 4.25 total
            ' "14.75". And does not short-circuit, so both comparisons run on every row.
            For Each r As Object In OrdersDataSet.Invoice.Rows
                If r.c_ibal <> "0.00" And r.c_statcode = "P" Then
                    Decimal.TryParse(CStr(r.c_ibal), vp_dPast2)
                    vp_Balance += vp_dPast2
                End If
            Next
            m_TotBalance.Text = vp_Balance.ToString("N2")
        Else
            ' Resets the flags so char 13 is "T" again before TrdLoadTables rebuilds chars 1 to 12
            ' and 14.
            m_DataTablesUpd = "123456789012TL"
            TrdLoadTables()
        End If
    End Sub

    ''' <summary>
    ''' Save needs two steps: GLUpdates puts the expected password in return slot 25, and the
    ''' InputBox entry must equal it exactly (case-sensitive) before the Yes/No prompt appears.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        Dim vp_Valid As String

        Using f_Updates = New GLUpdates
            f_Updates.ReceiveVars("GetPassword")
            f_Updates.TopLevel = True
            f_Updates.ShowDialog()
        End Using

        vp_Valid = f_ReturnValuesC(25, 1)

        Dim message As String = "Please enter the Admin Editer Password:"
        Dim title As String = "Editer Security"
        Dim defaultValue As String = ""

        If InputBox(message, title, defaultValue) <> vp_Valid Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Validate and EndEdit push any pending grid cell edit into the DataTable; without
                ' them UpdateAll would not see the row being edited.
                Me.Validate()
                Me.InvoiceBindingSource.EndEdit()
                p_ProGressBar(True, "Updating Order Invoice Data...", 3)
                ' Writes Invoice and Master changes, including rows marked deleted, in the
                ' InsertUpdateDelete order set in the designer.
                Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
                p_ProGressBar(False, "Retrieving Order Invoice Data........", 2)
                p_ProGressBar(False, "Retrieving Order Invoice Data..............", 2)
                v_WorkProGressBar.Hide()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            End Try
        End If
    End Sub

    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        Dim vp_Next As String
        Using f_Misc = New MiscUpdates
            f_Misc.ReceiveVars("CustNo")
            f_Misc.TopLevel = True
            f_Misc.ShowDialog()
        End Using

        ' MiscUpdates returns the next counter in slot 9, or text starting with "NOGOOD" when the
        ' counter is missing.
        vp_Next = f_ReturnValuesC(9, 1)

        If Mid(vp_Next, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        Else
            ' The counter is only displayed; the row from AddNew is not given it here.
            MsgBox(vp_Next)
            Me.InvoiceBindingSource.AddNew()
        End If
    End Sub

    ''' <summary>
    ''' l_SecGranted is always True, and any answer other than "No" proceeds.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        Dim l_SecGranted As Boolean = True
        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "No" Then
            If l_SecGranted = True Then
                Try
                    ' RemoveCurrent only marks the row deleted in the DataSet; the database row
                    ' goes on Save All.
                    Me.InvoiceBindingSource.RemoveCurrent()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets a prefix filter on c_company, replacing whatever filter the account box set; only the
    ''' last edited box applies.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilter.TextChanged
        Try
            ' The trimmed text is kept in a local, so the box text and its caret stay as typed.
            Dim vp_FilterText As String = Trim(m_TypeIDFilter.Text)
            ' Single quotes are doubled so names like O'NEIL stay valid in the filter expression.
            ' "AB" becomes c_company LIKE 'AB%'.
            Dim m_TypeID As String = Replace(vp_FilterText, "'", "''") & "%"
            Dim strFilterTypeID As String = "(c_company LIKE '" & m_TypeID & "')"
            ' Empty box filter: passes every row whose value is not exactly XX.
            Dim strNoRowsTypeID As String = "(c_company NOT LIKE 'XX')"
            If vp_FilterText = "" Then
                InvoiceBindingSource.Filter = strNoRowsTypeID
            Else
                InvoiceBindingSource.Filter = strFilterTypeID
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same scheme as the name filter, keyed on c_custno; it replaces the name filter.
    ''' </summary>
    Private Sub m_TypeIDFilterCustNo_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilterCustNo.TextChanged
        Try
            m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
            Dim m_TypeID As String = Replace(m_TypeIDFilterCustNo.Text, "'", "''") & "%"
            Dim strFilterTypeID As String = "(c_custno LIKE '" & m_TypeID & "')"
            Dim strNoRowsTypeID As String = "(c_custno NOT LIKE 'XX')"
            If m_TypeIDFilterCustNo.Text = "" Then
                InvoiceBindingSource.Filter = strNoRowsTypeID
            Else
                InvoiceBindingSource.Filter = strFilterTypeID
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Bulk replace over every loaded Invoice row, driven by the checked radio button. A match
    ''' means the trimmed value equals the trimmed Find text exactly. Null values are first set to
    ''' empty text, then compared like any other value.
    ''' </summary>
    Private Sub m_CmdUpdate_Click(sender As Object, e As EventArgs) Handles m_CmdUpdate.Click
        Dim l_CloseMaster As Boolean
        Dim l_invno As String = ""
        Dim l_Cnt As Integer = 0
        Dim l_TotUpd As Integer = 0
        ' Update limit for SO "P" mode. A failed TryParse sets it to 0, so non-numeric Find text
        ' stops the loop after the first update. Because the test is >, a limit of 5 exits once 6
        ' updates are done.
        Dim l_TotFin As Integer = 1000

        m_WorkingText.Text = "Working..."
        m_WorkingText.Refresh()

        Dim InvoiceTable As DataTable = Me.OrdersDataSet.Invoice
        Dim MasterTable As DataTable = Me.OrdersDataSet.Master

        If m_RadioOnlyPs.Checked = True Then
            Integer.TryParse(m_TextFind.Text, l_TotFin)
            vp_WaitcntTimes = 1
        Else
            vp_WaitcntTimes = 5

        End If
        For Each row As DataRow In InvoiceTable.Rows
            If row.RowState = DataRowState.Deleted Then
                Continue For
            End If
            l_Cnt = l_Cnt + 1
            vp_Waitcnt = vp_Waitcnt + 1
            ' With v_WaitMaxCnt 100 and multiplier 5, the prompt appears every 500 rows. A True in
            ' logical slot 9 afterwards ends the loop.
            If vp_Waitcnt >= v_WaitMaxCnt * vp_WaitcntTimes Then
                Using vbObj As New SysTimeOut
                    vbObj.TopLevel = True
                    vbObj.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
                m_TotPro.Text = l_Cnt.ToString("N0")
                m_TotPro.Refresh()
                m_TotUpd.Text = l_TotUpd.ToString("N0")
                m_TotUpd.Refresh()
            End If

            If m_RadioShipVia.Checked = True Then
                If IsDBNull(row("c_shipvia")) = True Then
                    row("c_shipvia") = ""
                End If
                If Trim(CType(row("c_shipvia"), String)) = Trim(m_TextFind.Text) Then
                    row("c_shipvia") = Trim(m_TextReplace.Text)
                    l_TotUpd = l_TotUpd + 1
                End If
            End If

            ' Route changes are added to l_TotUpd like the other fields.
            If m_RadioRoute1.Checked = True Then
                If IsDBNull(row("c_route")) = True Then
                    row("c_route") = ""
                End If
                If Trim(CType(row("c_route"), String)) = Trim(m_TextFind.Text) Then
                    row("c_route") = Trim(m_TextReplace.Text)
                    l_TotUpd = l_TotUpd + 1
                End If
            End If
            If m_RadioTerms.Checked = True Then
                If IsDBNull(row("c_terms")) = True Then
                    row("c_terms") = ""
                End If
                If Trim(CType(row("c_terms"), String)) = Trim(m_TextFind.Text) Then
                    row("c_terms") = Trim(m_TextReplace.Text)
                    l_TotUpd = l_TotUpd + 1
                End If
            End If
            ' For status "P" sales rows, Master is refilled with only this invoice's rows
            ' (ClearBeforeFill). The first "C" row is set to "P" and saved at once. UpdateAll also
            ' writes any other pending Invoice edits made before this point.
            If m_RadioOnlyPs.Checked = True Then
                If row("c_statcode") = "P" And row("c_typeorder") = "S" Then
                    l_CloseMaster = False
                    l_invno = row("c_invno")
                    Me.MasterTableAdapter.FillByInvNo(Me.OrdersDataSet.Master, l_invno)
                    For Each InvOneRow As Object In MasterTable.Rows
                        If InvOneRow.c_invno = l_invno And InvOneRow.c_statcode = "C" Then
                            InvOneRow.c_statcode = "P"
                            l_TotUpd = l_TotUpd + 1
                            l_CloseMaster = True
                            Exit For
                        End If
                    Next
                    If l_CloseMaster = True Then
                        Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
                    End If
                End If

                If l_TotUpd > l_TotFin Then ' Reached end number entered...
                    Exit For
                End If
            End If

            ' The loop runs on the UI thread without yielding, so the counters are repainted
            ' explicitly on every row.
            m_TotPro.Text = l_Cnt.ToString("N0")
            m_TotPro.Refresh()
            m_TotUpd.Text = l_TotUpd.ToString("N0")
            m_TotUpd.Refresh()
        Next

        m_TotPro.Text = l_Cnt.ToString("N0")
        m_TotPro.Refresh()
        m_TotUpd.Text = l_TotUpd.ToString("N0")
        m_TotUpd.Refresh()

        m_WorkingText.Text = "Done..."
        m_WorkingText.Refresh()
    End Sub

    ''' <summary>
    ''' Slot 24 carries the status code for the background load: checked gives "O", unchecked "P",
    ''' indeterminate "A", and Closed Period overrides all three with "Y".
    ''' </summary>
    Private Sub TrdLoadTables()
        p_PassValuesC(24, "O")
        If m_OpenOrPosted.CheckState = CheckState.Unchecked Then
            p_PassValuesC(24, "P")
        End If
        If m_OpenOrPosted.CheckState = CheckState.Indeterminate Then
            p_PassValuesC(24, "A")
        End If
        If m_ClosedPrd.Checked = True Then
            p_PassValuesC(24, "Y")
        End If

        OrdersDataSet.Invoice.Clear()
        ' "123456789012TL" becomes "1234y6789012TL", enabling the Invoice merge while keeping
        ' chars 13 and 14.
        m_DataTablesUpd = "1234y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        p_ProGressBar(True, "Loading Customer Data...", 3)
        ' Returns at once; the rows arrive later through the LoadDataSetComplete event.
        LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "Invoice", "na", "na", "na", "na", "na", "na", "Load")
        Return
    End Sub

#Region "Thread Data Load"

    ''' <summary>
    ''' Runs on the UI thread. Clone 2 holds the loaded Invoice table that TrdMergeTables reads. The
    ''' Boolean passed is not read by TrdMergeTables.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then ' One Start Switch 
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then ' Two Start Switch
                Call TrdMergeTables(True)
            Else ' Two Start Switch
                Call TrdMergeTables(False)
            End If '  Two End Switch
        End If '  One End Switch
    End Sub

    ''' <summary>
    ''' Any failed table load closes the whole form after the message.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub m_CancelHandle()
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' The event is raised from the loader's thread, so the work is posted to the UI thread
        ' before any bound table or control is touched.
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

#End Region

    ''' <summary>
    ''' Merges the loaded rows into the bound Invoice table, clears the clone's table, and totals
    ''' "P" balances the same way CmdLoad does. If char 5 is not "y", nothing merges and the total
    ''' shows 0.00.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Dim vp_Balance As Decimal = 0.00
        Dim vp_DbDummy As Decimal = 0.00
        p_ProGressBar(False, "Finalizing Invoice Master Load...", 0)

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            Me.OrdersDataSet.Invoice.Merge(m_DataSetClone2.Tables("Invoice"))
            m_DataSetClone2.Tables("Invoice").Clear()
            InvoiceDataGridView.Refresh()


            For Each r As Object In OrdersDataSet.Invoice.Rows
                If r.c_ibal <> "0.00" And r.c_statcode = "P" Then
                    Decimal.TryParse(CStr(r.c_ibal), vp_DbDummy)
                    vp_Balance += vp_DbDummy
                End If
            Next

        End If


        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
        m_TotBalance.Text = vp_Balance.ToString("N2")
    End Sub


End Class
