Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic

''' <summary>
''' Builds a print preview of either journal entries or ledger account balances with group
''' subtotals. The caller passes its options through ReceiveVars before the form loads. Load then
''' calls LoadReport, which fills the typed DataSet and hands off to LoadJournal or LoadLedger. Each
''' loader confirms the warehouse, filters and sorts a BindingSource, and rebuilds the live table so
''' it holds only the selected rows in view order. A loader that finds nothing sets vp_SkipLoad and
''' leaves text in v_Msg, and Load then reports it and closes. Otherwise LoadReport picks the RDLC
''' resource and passes the title, date range and filter description as report parameters.
''' </summary>
Public Class PrintGL
    Dim vp_OrderNo As String = ""
    ''' <summary>
    ''' The warehouse id is the first three characters of v_CompNo, taken when the form is
    ''' constructed; both loaders require it to exist in Warehouse.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Raised by a loader that cannot produce rows; LoadReport then skips the report setup and Load
    ''' closes the form after the message.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False
    Dim vp_MainTitle As String = "Title"
    Dim vp_SubTitle As String = "SubTitle"
    Dim vp_SortKey As String = ""
    ''' <summary>
    ''' ReceiveVars does not assign this. While it stays empty, SetFilter uses its filter without a
    ''' tran-id clause, SetFilterGL uses its match-all form, and LoadReport keeps the MainCompName
    ''' it built.
    ''' </summary>
    Dim vp_FilterKey As String = ""
    ''' <summary>
    ''' ReceiveVars stores the caller's filter key here; LoadReport reads it as the journal layout
    ''' choice, "L" or "D".
    ''' </summary>
    Dim vp_Printer As String = "L"
    Dim vp_TypeOrder As String = ""
    Dim vp_FromDate As DateTime = DateTime.Now
    Dim vp_ToDate As DateTime = DateTime.Now
    Dim vp_ReportType As String = ""
    Dim j_BatchNo As String = "0"
    ''' <summary>
    ''' Account and period narrow the journal filter only when they contain a % wildcard, so these
    ''' defaults add no clause.
    ''' </summary>
    Dim j_AcctNo As String = "AZAZAZAZ"
    Dim j_Period As String = "ZZ-ZZZZ"
    Dim vp_NotGood As Boolean = False
    Dim vp_FilterJcode As String = ""
    Dim vp_KeyID As String = ""
    Dim vp_SentItemKeyID As String = ""
    Dim vp_AuxReportType As String = "X"
    ''' <summary>
    ''' A schema-only copy of GeneralDataSet used as staging: loaders import the selected rows into
    ''' it and merge them back after clearing the live table.
    ''' </summary>
    Dim GeneralDataSetClone As DataSet
    ''' <summary>
    ''' Ledger subtotal slots: column 0 holds the account number of a group's last counted row, and
    ''' column 1 holds the group total as N2 text. Rows 0 to 299 are used, and the first empty
    ''' column-0 entry ends the list.
    ''' </summary>
    Dim vp_SubTotARY(300, 2) As String
    ''' <summary>
    ''' Must run before the form is shown, because Load reads these values at once. The ByRef
    ''' arguments are only read, never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSortKey As String, ByRef cFilterKey As String, ByRef cTypeOrder As String, ByRef cFromDate As DateTime, ByRef cToDate As DateTime, ByRef cJcodeID As String, ByRef cAcctNo As String, ByRef cBatchNo As String, ByRef cPeriod As String)
        vp_ReportType = cReportType
        vp_SortKey = cSortKey
        vp_Printer = cFilterKey
        vp_TypeOrder = cTypeOrder
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_FilterJcode = cJcodeID
        j_AcctNo = cAcctNo
        j_BatchNo = cBatchNo
        j_Period = cPeriod
        vp_SentItemKeyID = Trim(f_ReturnValuesC(20, 1))
    End Sub
    ''' <summary>
    ''' Active accounts are filled here, and ledger runs fill them again in LoadReport;
    ''' ClearBeforeFill makes the second fill replace the rows.
    ''' </summary>
    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AccountsTableAdapter.FillByActive(Me.GeneralDataSet.Accounts, True)
        m_PrtVersion.Text = "Default - v1.0"
        Select Case vp_ReportType
            Case "J"
                PrintHeader.Text = "Journal History"
                If vp_TypeOrder = "O" Then
                    PrintHeader.Text = "Open Journal"
                End If
            Case "I"
                PrintHeader.Text = "Income Statement"
            Case "L"
                PrintHeader.Text = "General Ledger"
        End Select
        LoadReport()
        v_WorkProGressBar.Hide()

        ' A loader left its explanation in v_Msg; icon 3 is set before p_GetOkOnly is called, and
        ' the form closes instead of rendering.
        If vp_SkipLoad = True Then
            v_MsgIcon = 3
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' The loaders read each row's key from these bound textboxes while Load steps the binding
    ''' sources, so they are hidden only once the form is on screen.
    ''' </summary>
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        C_keyidTextBox.Visible = False
        C_acctnoTextBox.Visible = False
    End Sub
    ''' <summary>
    ''' Builds a Journal filter from post status, date range, journal code and either tran id or
    ''' batch, account and period, and applies it to JournalBindingSource.
    ''' </summary>
    Private Sub SetFilter()
        Dim cFromDateS As DateTime
        Dim cToDateS As DateTime
        Dim cPostCode As String
        Dim cPostCodeE As String
        Dim cFilter As String
        Dim cFilterJ As String
        Dim cJcode As String
        Dim cFilterB As String
        cFromDateS = f_ReturnFilterDateTimes(True, vp_FromDate)
        cToDateS = f_ReturnFilterDateTimes(False, vp_ToDate)
        ' The post code is excluded with NOT LIKE. The default excludes "X"; open ("O") reports
        ' drop "P" rows and "P" reports drop "O" rows.
        cPostCode = "X"         'Trans that are  posted
        If vp_TypeOrder = "O" Then cPostCode = "P"
        If vp_TypeOrder = "P" Then cPostCode = "O"
        ' "T" builds a tran-id clause from vp_FilterKey. "A", chosen when the sort key is NONE,
        ' builds batch, account and period clauses instead.
        cPostCodeE = "T"
        If vp_SortKey = "NONE" Then cPostCodeE = "A"

        cFilter = ""
        cFilterJ = ""
        cJcode = ""
        cFilterB = j_BatchNo
        Try
            If vp_FilterJcode = "All" Then
                cFilterJ = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                If cPostCodeE = "T" Then
                    cFilterB = vp_FilterKey
                    cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_tranid LIKE '" + cFilterB + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                End If
                If cPostCodeE = "A" Then
                    cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    ' Example: j_AcctNo "001-%" with j_Period "ZZ-ZZZZ" gives postcode, acctno,
                    ' batch and date clauses. When neither value holds a %, the batch-only filter
                    ' set just above stands.
                    If f_IsThisCharPresent(j_AcctNo, "%") = True And f_IsThisCharPresent(j_Period, "%") = False Then
                        cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_acctno LIKE '" + j_AcctNo + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    End If
                    If f_IsThisCharPresent(j_AcctNo, "%") = True And f_IsThisCharPresent(j_Period, "%") = True Then
                        cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_period LIKE '" + j_Period + "' AND c_acctno LIKE '" + j_AcctNo + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    End If
                    If f_IsThisCharPresent(j_AcctNo, "%") = False And f_IsThisCharPresent(j_Period, "%") = True Then
                        cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_period LIKE '" + j_Period + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    End If
                End If
            Else
                ' This branch repeats the one above with a c_jcode LIKE clause added to every
                ' filter.
                cJcode = vp_FilterJcode
                cFilterJ = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_jcode LIKE '" + cJcode + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                If cPostCodeE = "T" Then
                    cFilterB = vp_FilterKey
                    cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_jcode LIKE '" + cJcode + "' AND c_tranid LIKE '" + cFilterB + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    cFilterJ = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_jcode LIKE '" + cJcode + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                End If
                If cPostCodeE = "A" Then
                    cFilterB = j_BatchNo
                    cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_jcode LIKE '" + cJcode + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    If f_IsThisCharPresent(j_AcctNo, "%") = True And f_IsThisCharPresent(j_Period, "%") = False Then
                        cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_jcode LIKE '" + cJcode + "' AND c_acctno LIKE '" + j_AcctNo + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    End If
                    If f_IsThisCharPresent(j_AcctNo, "%") = True And f_IsThisCharPresent(j_Period, "%") = True Then
                        cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_jcode LIKE '" + cJcode + "' AND c_period LIKE '" + j_Period + "' AND c_acctno LIKE '" + j_AcctNo + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    End If
                    If f_IsThisCharPresent(j_AcctNo, "%") = False And f_IsThisCharPresent(j_Period, "%") = True Then
                        cFilter = "(c_postcode NOT LIKE '" + cPostCode + "' AND c_jcode LIKE '" + cJcode + "' AND c_period LIKE '" + j_Period + "' AND c_batch LIKE '" + j_BatchNo + "' AND c_dteposted >= '" + cFromDateS + "' AND c_dteposted <= '" + cToDateS + "')"
                    End If
                End If
            End If
            ' cFilterB decides which string wins. An empty batch or tran-id value means the filter
            ' without that clause, cFilterJ, is used.
            If cFilterB = "" Then
                JournalBindingSource.Filter = cFilterJ
            Else
                JournalBindingSource.Filter = cFilter
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prefix match on account type (sort key starting "T") or account number ("A"); for example,
    ''' key "001" with "AcctNo" gives c_acctno LIKE '001%'. An empty key uses the NOT LIKE 'zxzxzx'
    ''' form. Any other first letter leaves both strings empty, which clears the filter.
    ''' </summary>
    Private Sub SetFilterGL()
        Dim cFromDateS As DateTime
        Dim cToDateS As DateTime
        Dim cFilter As String
        Dim cFilterE As String
        Dim cFToken As String
        cFromDateS = f_ReturnFilterDateTimes(True, vp_FromDate)
        cToDateS = f_ReturnFilterDateTimes(False, vp_ToDate)
        cFilter = ""
        cFilterE = ""
        cFToken = Trim(vp_FilterKey)
        Select Case Mid(vp_SortKey, 1, 1)
            Case "T"
                cFilter = "(c_accttype LIKE '" + cFToken + "%')"
                cFilterE = "(c_accttype NOT LIKE 'zxzxzx')"
            Case "A"
                cFilter = "(c_acctno LIKE '" + cFToken + "%')"
                cFilterE = "(c_acctno NOT LIKE 'zxzxzx')"
            Case "B"
        End Select
        If cFToken = "" Then
            AccountsBindingSource.Filter = cFilterE
        Else
            AccountsBindingSource.Filter = cFilter
        End If
    End Sub
    ''' <summary>
    ''' Reduces Journal to the rows passing SetFilter, ordered by the chosen sort, then rewrites
    ''' their posted dates as display strings.
    ''' </summary>
    Private Sub LoadJournal()
        GeneralDataSetClone = Me.GeneralDataSet.Clone
        GeneralDataSetClone.Clear()
        Dim vl_GenDataSet As DataTable = Me.GeneralDataSet.Journal
        Dim vl_GenDataSetCln As DataTable = GeneralDataSetClone.Tables("Journal")

        'Check that the warehouse exist on file.
        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)
        vp_NotGood = True
        ' Only an exact c_sysid match counts; without one the run is abandoned with a message
        ' before any filtering.
        For Each vl_Row In Me.SystemDataSet.Warehouse.Rows
            If vl_Row.c_sysid = vp_Warehouse Then
                vp_NotGood = False
                ' c_addr1 overwrites c_selname, so MainWarehouse ends up carrying the address
                ' line.
                vp_MainWarehouse = Trim(vl_Row.c_selname)
                vp_MainWarehouse = Trim(vl_Row.c_addr1)
                Exit For
            End If
        Next
        If vp_NotGood = True Then
            v_Msg = "Warehouse Code - " + vp_Warehouse + " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            Exit Sub
        End If

        'Set the filter for the items to be reported on.
        SetFilter()
        'Set the sequence we want the data to be loaded.
        Select Case vp_SortKey
            ' TranID leaves the view's sort unchanged.
            Case "TranID"
            Case "AcctNo"
                JournalBindingSource.Sort = "c_acctno"
            Case "BatchNo"
                JournalBindingSource.Sort = "c_batch,c_acctno"
            Case "NONE"
                JournalBindingSource.Sort = "c_jcode,c_batch,c_acctno"
            Case "Period"
                JournalBindingSource.Sort = "c_jcode,c_acctno"
        End Select
        vp_NotGood = True
        ' This counts the filtered, sorted view.
        Dim vl_RowCnt As Integer = JournalBindingSource.Count
        JournalBindingSource.MoveFirst()
        ' Stepping the view with MoveNext makes the bound C_keyidTextBox show each row's c_keyid
        ' in turn, which collects the keys in sorted order. The array has one spare slot.
        Dim vl_KeyId(vl_RowCnt) As Object
        For Ix = 0 To vl_RowCnt - 1
            vl_KeyId(Ix) = C_keyidTextBox.Text
            If Ix < (vl_RowCnt - 1) Then
                JournalBindingSource.MoveNext()
            End If
        Next
        Dim vl_SearchKey As String = ""
        GeneralDataSetClone.Tables("Journal").Clear()
        ' For each key in view order, every Journal row with that trimmed key is imported into the
        ' clone, and a blank key ends the scan. With zero rows nothing is imported, and vp_NotGood
        ' stays True.
        For Ix = 0 To (vl_RowCnt - 1)
            If Trim(vl_KeyId(Ix)) = "" Then Exit For
            vl_SearchKey = Trim(vl_KeyId(Ix))
            For Each vl_Row In vl_GenDataSet.Rows
                If Trim(vl_Row.c_keyid) = vl_SearchKey Then
                    vp_NotGood = False
                    vl_GenDataSetCln.ImportRow(vl_Row)
                End If
            Next
        Next
        If vp_NotGood = True Then
            v_Msg = "No Detail Journal Items found to load for report..."
            vp_SkipLoad = True
            Exit Sub
        End If

        ' The live table is emptied and refilled from the clone, so it holds only the selected
        ' rows. The earlier filter is then replaced by one dropping post code "Z", while the sort
        ' stays.
        Me.GeneralDataSet.Journal.Clear()
        vl_GenDataSet.Merge(vl_GenDataSetCln)
        Dim srvFilter As String
        srvFilter = "(c_postcode NOT LIKE 'Z')"
        JournalBindingSource.Filter = srvFilter
        'Set old date to screen date
        For Each vl_Row In vl_GenDataSet.Rows
            f_ReturnStrDate(False, vl_Row.c_dteposted)
            vl_Row.c_dteposted = v_StrToDayDate
        Next
    End Sub
    ''' <summary>
    ''' Reduces Accounts to the filtered accounts with a non-zero balance, flips the sign of their
    ''' credit or debit, and records group subtotals for SetSubtotal.
    ''' </summary>
    Private Sub LoadLedger()
        GeneralDataSetClone = Me.GeneralDataSet.Clone
        GeneralDataSetClone.Clear()
        Dim vl_GenDataSet As DataTable = Me.GeneralDataSet.Accounts
        Dim vl_GenDataSetCln As DataTable = GeneralDataSetClone.Tables("Accounts")

        'Check that the warehouse exist on file.
        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)
        vp_NotGood = True
        For Each vl_Row In Me.SystemDataSet.Warehouse.Rows
            If vl_Row.c_sysid = vp_Warehouse Then
                vp_NotGood = False
                vp_MainWarehouse = Trim(vl_Row.c_selname)
                vp_MainWarehouse = Trim(vl_Row.c_addr1)
                Exit For
            End If
        Next
        If vp_NotGood = True Then
            v_Msg = "Warehouse Code - " + vp_Warehouse + " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            Exit Sub
        End If

        'Set the filter for the items to be reported on.
        SetFilterGL()
        'Set the sequence we want the data to be loaded.
        AccountsBindingSource.Sort = "c_sortseq"

        vp_NotGood = True
        Dim vl_RowCnt As Int16 = AccountsBindingSource.Count
        AccountsBindingSource.MoveFirst()
        ' Same key walk as the journal, through C_acctnoTextBox, in c_sortseq order.
        Dim vl_KeyId(vl_RowCnt) As Object
        For Ix = 0 To vl_RowCnt - 1
            vl_KeyId(Ix) = C_acctnoTextBox.Text
            If Ix < (vl_RowCnt - 1) Then
                AccountsBindingSource.MoveNext()
            End If
        Next
        Dim vl_SearchKey As String = ""
        Dim vl_AmountEntered As Decimal = 0.00
        GeneralDataSetClone.Tables("Accounts").Clear()
        For Ix = 0 To (vl_RowCnt - 1)
            If Trim(vl_KeyId(Ix)) = "" Then Exit For
            vl_SearchKey = Trim(vl_KeyId(Ix))
            For Each vl_Row In vl_GenDataSet.Rows
                If Trim(vl_Row.c_acctno) = vl_SearchKey Then
                    ' An unparseable balance leaves TryParse at 0, so that account is dropped like
                    ' a zero balance.
                    Decimal.TryParse(vl_Row.c_balance, vl_AmountEntered)
                    If Convert.ToDouble(vl_AmountEntered) <> 0 Then
                        vp_NotGood = False
                        vl_GenDataSetCln.ImportRow(vl_Row)
                    End If
                End If
            Next
        Next
        If vp_NotGood = True Then
            v_Msg = "No Active (Non-Zero) General Ledger Accounts found to load for report..."
            vp_SkipLoad = True
            Exit Sub
        End If

        Me.GeneralDataSet.Accounts.Clear()
        vl_GenDataSet.Merge(vl_GenDataSetCln)

        Dim vl_AmountTotal As Decimal = 0.00
        Dim vl_PrevSort As String = "11"
        Dim vl_LastAcctNo As String = "001-1100"
        Dim vl_SubTotA As Int16 = 0
        ' For each kept account, the credit (when c_crdnegative) or the debit has its sign flipped
        ' and is written back as N2 text; for example, 1234.5 becomes "-1,234.50", and zero is
        ' left as is. c_last12 is reset, so only subtotal rows carry a value later.
        For Each vl_Row In vl_GenDataSet.Rows
            vl_Row.c_last12 = "0.00"
            If vl_Row.c_crdnegative = True Then
                Decimal.TryParse(vl_Row.c_credit, vl_AmountEntered)
            Else
                Decimal.TryParse(vl_Row.c_debit, vl_AmountEntered)
            End If
            If Convert.ToDouble(vl_AmountEntered) <> 0 Then vl_AmountEntered = vl_AmountEntered * -1
            If vl_Row.c_crdnegative = True Then
                vl_Row.c_credit = vl_AmountEntered.ToString("N2")
            Else
                vl_Row.c_debit = vl_AmountEntered.ToString("N2")
            End If
            Decimal.TryParse(vl_Row.c_balance, vl_AmountEntered)
            ' Characters 5 and 6 of the account number form the group; "001-1100" gives "11",
            ' matching the starting vl_PrevSort.
            If Mid(vl_Row.c_acctno, 5, 2) = vl_PrevSort Then
                vl_AmountTotal = vl_AmountTotal + vl_AmountEntered
                vl_LastAcctNo = vl_Row.c_acctno
                vl_SubTotA = vl_SubTotA + 1
            Else
                ' A group's total is stored when a row from a different group arrives, and only if
                ' more than one row was counted. The first row of a new group resets the count to
                ' 0. Example: 001-1200 (10), 001-1210 (5), 001-1220 (2), then 001-1300 stores
                ' ("001-1220", "17.00").
                If vl_SubTotA > 1 Then
                    StoreSubtotal(vl_LastAcctNo, vl_AmountTotal)
                End If
                vl_AmountTotal = vl_AmountEntered
                vl_SubTotA = 0
                vl_PrevSort = Mid(vl_Row.c_acctno, 5, 2)
            End If
        Next
        ' The last group has no following row to store it, so it is stored here.
        If vl_SubTotA > 1 Then
            StoreSubtotal(vl_LastAcctNo, vl_AmountTotal)
        End If
        SetSubtotal()

    End Sub
    ''' <summary>
    ''' Stores a group's total against its last account in the first empty slot of vp_SubTotARY.
    ''' </summary>
    Private Sub StoreSubtotal(ByVal vl_AcctNo As String, ByVal vl_Amount As Decimal)
        For Sx = 0 To 299
            If f_IsStringEmpty(vp_SubTotARY(Sx, 0)) Then
                vp_SubTotARY(Sx, 0) = vl_AcctNo
                vp_SubTotARY(Sx, 1) = vl_Amount.ToString("N2")
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes each stored group total into c_last12 of the account whose c_acctno equals the stored
    ''' number exactly. It stops at the first empty slot.
    ''' </summary>
    Private Sub SetSubtotal()
        Dim vl_SearchKey As String = ""
        Dim vl_AmountEntered As Decimal = 0.00
        Dim vl_GenDataSetCln As DataTable = Me.GeneralDataSet.Accounts
        For Sx = 0 To 299
            If f_IsStringEmpty(vp_SubTotARY(Sx, 0)) Then Exit For
            vl_SearchKey = Trim(vp_SubTotARY(Sx, 0))
            Decimal.TryParse(vp_SubTotARY(Sx, 1), vl_AmountEntered)
            For Each vl_Row In vl_GenDataSetCln.Rows
                If vl_Row.c_acctno = vl_SearchKey Then
                    vl_Row.c_last12 = vl_AmountEntered.ToString("N2")
                    Exit For
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Fills the data for the report type, runs its loader, then sets the layout and parameters
    ''' unless a loader raised vp_SkipLoad.
    ''' </summary>
    Private Sub LoadReport()
        p_ProGressBar(True, "Building Report - General Ledger Data (Stage 1 of 3)", 2)
        Dim vl_FiltDate As Date = f_ReturnFilterDateTimes(True, vp_FromDate)
        Select Case vp_ReportType
            Case "J"
                vp_MainTitle = "Journal History"
                If vp_TypeOrder = "O" Then
                    ' Open journals load by post code "O". Other journals load by the from-date
                    ' returned by f_ReturnFilterDateTimes, and SetFilter narrows them further.
                    Me.JournalTableAdapter.FillByPostCode(Me.GeneralDataSet.Journal, "O")
                    vp_MainTitle = "Open Journal"
                Else
                    Me.JournalTableAdapter.FillByPostDate(Me.GeneralDataSet.Journal, vl_FiltDate)
                End If
                p_ProGressBar(False, "Building Report - General Journal Data (Stage 2 of 3)", 1)
                LoadJournal()
            Case "I"
                vp_MainTitle = "Income Statement"
                Me.AccountsTableAdapter.FillByActive(Me.GeneralDataSet.Accounts, True)
                p_ProGressBar(False, "Building Report - General Ledger Data (Stage 2 of 3)", 1)
            Case "L"
                vp_MainTitle = "General Ledger"
                Me.AccountsTableAdapter.FillByActive(Me.GeneralDataSet.Accounts, True)
                p_ProGressBar(False, "Building Report - General Ledger Data (Stage 2 of 3)", 1)
                LoadLedger()
        End Select
        If vp_SkipLoad = False Then
            p_ProGressBar(False, "Building Report - Finalizing report for display (Stage 3 of 3)", 0)
            Dim cFVar As String
            Dim cTVar As String
            f_ReturnStrDate(False, vp_FromDate)
            cFVar = v_StrToDayDate
            f_ReturnStrDate(False, vp_ToDate)
            cTVar = v_StrToDayDate
            ' The date range text, "<from> To <to>", goes to the report as OrderNum.
            vp_OrderNo = cFVar + " To " + cTVar
            vp_MainCompName = ""
            Select Case vp_ReportType
                Case "J"
                    If vp_Printer = "L" Then
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.RptJournal.rdlc"
                    End If
                    If vp_Printer = "D" Then
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.RptJournalD.rdlc"
                    End If
                    ' With sort key NONE, the subtitle names the journal code, plus the account,
                    ' batch and period only when they hold a % wildcard.
                    If vp_SortKey = "NONE" Then
                        vp_MainCompName = "JC - " + vp_FilterJcode + " "
                        If f_IsThisCharPresent(j_AcctNo, "%") = True Then
                            vp_MainCompName = vp_MainCompName + "AcctNo - " + j_AcctNo + " "
                        End If
                        If f_IsThisCharPresent(j_BatchNo, "%") = True Then
                            vp_MainCompName = vp_MainCompName + "Batch - " + j_BatchNo + " "
                        End If
                        If f_IsThisCharPresent(j_Period, "%") = True Then
                            vp_MainCompName = vp_MainCompName + "Period - " + j_Period + " "
                        End If
                    End If
                Case "L"
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.RptLedger.rdlc"
            End Select
            ' A non-empty filter key replaces the subtitle built above with "<sort key> - <filter
            ' key>".
            If f_IsStringEmpty(vp_FilterKey) = False Then
                vp_MainCompName = vp_SortKey + " - " + vp_FilterKey
            End If
            ' These parameter names must match those declared in the RDLC, or SetParameters
            ' throws.
            Dim reportParameters As New List(Of ReportParameter)
            reportParameters.Add(New ReportParameter("OrderNum", vp_OrderNo))
            reportParameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
            reportParameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
            reportParameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
            Me.ReportViewer1.LocalReport.SetParameters(reportParameters)
            ' The viewer's DisplayName follows the title, so it becomes the default name when the
            ' report is exported.
            Me.ReportViewer1.LocalReport.DisplayName = vp_MainTitle
        End If
    End Sub
End Class
