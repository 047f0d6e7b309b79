Imports System.Data
Imports System.Data.OleDb.OleDbConnection
'Imports System.Collections.IEnumerable

''' <summary>
''' Edits the PrdBalFwd rows of CustomerDataSet in a bound grid and rebuilds them from invoices and
''' payments. Loading runs on LoadDataThreadAD1, whose events are queued back to the UI thread and
''' end with the loaded copy merged into the bound table. Filtering is done by rewriting the
''' BindingSource filter, and Save All writes the rows through TableAdapterManagerCust after a
''' password check. In a rebuild, SubUpdStatement collects invoice and payment lines into
''' vp_arPrdBalFwdAry, PostPrdBalFwdID gives each line a per-customer key and marks it "Done", and
''' SubUpdPrdBalFwdCust writes the marked lines plus a master "M" row holding the open total. The
''' array and the m_DataTablesUpd flag string are the state these steps share, so the order of calls
''' matters.
''' </summary>
Public Class AdPrdBalFwd
    ''' <summary>
    ''' Working table for rebuilt lines, one row per line, with indexes 0 to 40000 and 0 to 20.
    ''' Column 0 holds the customer number and is later replaced by the full key. Columns 1 to 11
    ''' are invno, refno, descrip, trandte, debit, credit, discamt, custno, typecode, cashid and
    ''' balance, and column 12 holds "Done" once a key is assigned. The first empty column 0 marks
    ''' the end of the used rows.
    ''' </summary>
    Private vp_arPrdBalFwdAry(40000, 20) As String
    ''' <summary>
    ''' Distinct customer numbers seen during SubUpdStatement, appended into the first empty slot.
    ''' </summary>
    Private vp_arCustFwdAry(40000) As String
    ''' <summary>
    ''' Counts rows processed since the last pause dialog; as a field it carries over from one run
    ''' to the next.
    ''' </summary>
    Private vp_Waitcnt As Int16 = 0
    ''' <summary>
    ''' Multiplier on v_WaitMaxCnt that sets how many rows are processed between pause dialogs.
    ''' </summary>
    Private vp_WaitcntTimes As Int16 = 1
    Private vp_DaysOldLimit As Int16 = 120
    ''' <summary>
    ''' Marker value meaning no single customer was chosen with Load Only CustNo.
    ''' </summary>
    Private vp_CustNoOnly As String = "None00"

    ''' <summary>
    ''' Resets the three-state filter box to Unchecked, puts the table flags back to their initial
    ''' string, and starts the background load.
    ''' </summary>
    Private Sub AdCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '=======================================================
        '== Security for the Update Options....
        '=======================================================

        m_OnlyMstCheckBox.CheckState = CheckState.Unchecked

        ' TrdLoadTables keeps position 13 of this string, so resetting it here sets up the flags
        ' that m_CompleteHandle tests later.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

    End Sub
    ''' <summary>
    ''' Saving needs three things in order: the GLUpdates password dialog, a typed password that
    ''' matches the stored value, and a Yes to the save prompt.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        '* This routine will save all changes back to Store
        '* though each tables save proessing is different.

        Using n_GLUpdates As GLUpdates = New GLUpdates()
            ' The dialog is shown modally and disposed by the Using block before the input box
            ' appears.
            n_GLUpdates.ReceiveVars("GetPassword")
            n_GLUpdates.TopLevel = True
            n_GLUpdates.ShowDialog()
        End Using

        '== At this point... We have a "v_AnswerinPassword" ==
        Dim vbKeyPress As String = Main.f_ReturnValuesC(25, 1)
        ' The typed text must equal Main.f_ReturnValuesC(25, 1) exactly; an empty or cancelled
        ' entry fails unless the stored value is also empty.
        Dim vInputBox As String = InputBox("Please enter the Admin Editer Password:", "Editer Security", "")
        If Not vInputBox = vbKeyPress Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            Call Main.p_GetOkOnly()
            Return
        Else
            v_Msg = v_SaveMessage
            v_MsgIcon = 3
            Call Main.p_GetYesNo()
            If v_ans = "Yes" Then
                Try
                    ' Validate and EndEdit push any cell still being edited into the DataSet, so
                    ' UpdateAll sees the change; without them, the last edit would be lost.
                    Me.Validate()
                    Me.PrdBalFwdBindingSource.EndEdit()

                    Call Main.p_ProGressBar(True, "Updating History Data...", 2)
                    ' Only PrdBalFwdTableAdapter is attached to this manager, so only PrdBalFwd
                    ' inserts, updates and deletes are written, in that order.
                    Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)

                    Call Main.p_ProGressBar(False, "Retrieving History Data........", 2)
                    Call Main.p_ProGressBar(False, "Retrieving History Data..............", 2)

                    v_WorkProGressBar.Hide()

                Catch ex As Exception
                    ' A failed update is reported here and not retried; rows that were not written
                    ' keep their pending state in the DataSet.
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' The new row exists only in the DataSet until Save All writes it.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        '* This routine will add a new record to this BindingSource.

        Me.PrdBalFwdBindingSource.AddNew()

    End Sub
    ''' <summary>
    ''' Removes the current grid row after a Yes; the database row goes only when Save All runs
    ''' UpdateAll.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        '== First.. ask permission to proceed.

        Dim bResponse As Boolean = True
        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        Call Main.p_GetYesNo()
        If v_ans = "No" Then
            Return
        Else
            ' bResponse is never changed from True, so any answer other than "No" goes on to the
            ' removal.
            If bResponse = True Then
                Try
                    PrdBalFwdBindingSource.RemoveCurrent()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Filters the grid by a prefix of c_descrip. Quotes are doubled and a % is added, so "O'NEIL"
    ''' becomes (c_descrip LIKE 'O''NEIL%'). An empty box falls back to the NOT LIKE 'XX' filter.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilter.TextChanged
        '== This Text boxes Validating Event Control acts as the 
        '== filter for the dataGridview. This textbox only filters
        '== what records will be seen in the dataGridview.

        Try
            '* Sets the filter and find. This will allow 'like'
            '* searches and sorting.
            Dim n_WorkStr As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") + "%"
            Dim filterText As String = "(c_descrip LIKE '" + n_WorkStr + "')"
            Dim filterText1 As String = "(c_descrip NOT LIKE 'XX')"
            '* Set the filter in the BindingSource in response 
            '* to a request from the user.

            If Trim(m_TypeIDFilter.Text) = "" Then
                PrdBalFwdBindingSource.Filter = filterText1
            Else
                ' Setting Filter replaces the whole expression, so this drops any customer-number
                ' or master filter set by SetFilter.
                PrdBalFwdBindingSource.Filter = filterText

            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Both this box and the check box rebuild the same filter through SetFilter.
    ''' </summary>
    Private Sub m_TypeIDFilterCustNo_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilterCustNo.TextChanged

        SetFilter()

    End Sub
    Private Sub m_OnlyMstCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles m_OnlyMstCheckBox.CheckedChanged

        SetFilter()

    End Sub
    ''' <summary>
    ''' Builds the customer filter. Typed text gives a c_custno prefix match and ignores the check
    ''' box. With the box empty, Checked shows only type "M" rows, and Indeterminate shows type "M"
    ''' rows whose c_spare1 is not like 'Good'. Unchecked leaves the plain NOT LIKE 'XX' filter. For
    ''' example, "AB" gives (c_custno LIKE 'AB%') whatever the check state.
    ''' </summary>
    Private Sub SetFilter()
        '== This Text boxes Validating Event Control acts as the 
        '== filter for the datagridview. This textbox only filters
        '== what records will be seen in the dataGridview.

        Try
            m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
            '* Sets the filter and find. This will allow 'like'
            '* searches and sorting.
            Dim n_WorkStr As String = Replace(m_TypeIDFilterCustNo.Text, "'", "''") + "%"
            Dim filterText As String = "(c_custno LIKE '" + n_WorkStr + "')"
            Dim filterText1 As String = "(c_custno NOT LIKE 'XX')"
            '* Set the filter in the BindingSource in response 
            '* to a request from the user.

            If m_OnlyMstCheckBox.CheckState = CheckState.Checked Then
                filterText1 = "(c_custno NOT LIKE 'XX' AND c_typecode = 'M')"
            End If
            If m_OnlyMstCheckBox.CheckState = CheckState.Indeterminate Then
                filterText1 = "(c_custno NOT LIKE 'XX' AND c_typecode = 'M' AND c_spare1 NOT LIKE 'Good')"
            End If
            If m_TypeIDFilterCustNo.Text = "" Then
                PrdBalFwdBindingSource.Filter = filterText1
            Else
                PrdBalFwdBindingSource.Filter = filterText

            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the DataSet and drops this form's and the worker's references to the cloned
    ''' DataSets, the worker thread and this form, so the garbage collector can reclaim them.
    ''' </summary>
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '== this form form closing event is to clean up and remove
        '== the data from the table... program memory clean up...
        CustomerDataSet.Clear()
        If Not m_DataSetClone1 Is Nothing Then m_DataSetClone1 = Nothing
        If Not m_DataSetClone2 Is Nothing Then m_DataSetClone2 = Nothing
        '== Thread Cleanup... make sure all is clean for GC
        Dim n_LoadDataTh As LoadDataThreadAD = LoadDataThreadAD1
        If Not n_LoadDataTh.t_DataSetClone1 Is Nothing Then n_LoadDataTh.t_DataSetClone1 = Nothing
        If Not n_LoadDataTh.t_DataSetClone2 Is Nothing Then n_LoadDataTh.t_DataSetClone2 = Nothing
        If Not n_LoadDataTh.t_DataSetClone3 Is Nothing Then n_LoadDataTh.t_DataSetClone3 = Nothing
        If Not n_LoadDataTh.t_DataSetClone4 Is Nothing Then n_LoadDataTh.t_DataSetClone4 = Nothing
        n_LoadDataTh.t_WorkerThread = Nothing
        n_LoadDataTh.t_ThisForm = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the balance-forward rows after a Yes and then closes the form.
    ''' </summary>
    Private Sub m_BuildBalFwdLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_BuildBalFwdLink.LinkClicked

        v_Msg = "Are you sure? Rebuild Balance Forward for the 1St Time.. This is a LIVE Update!"
        v_MsgIcon = 2
        Call Main.p_GetYesNo()
        If v_ans = "No" Then
            Return
        Else
            '== remove any R's... cuz they will be regenerated 
            '== anyways in the SubUpdStatement.
            Dim workDataTable As DataTable = CustomerDataSet.PrdBalFwd
            ' Every loaded row, master rows included, gets status "R", and UpdateAll saves that at
            ' once, before any rebuilding starts.
            For Each v_DR As Object In workDataTable.Rows
                v_DR.c_statcode = "R"
            Next
            TableAdapterManagerCust.UpdateAll(CustomerDataSet)

            ' Empties the local table so the later steps reload rows per customer from the
            ' database.
            CustomerDataSet.PrdBalFwd.Clear()

            '==========================================================
            '== Reload the Table, Rather than use the present reset;
            '== Reset the BalFwd Statuses, Re-Accrue the Open Balances;
            '== ReLoad the Statement and use it to rebuild the BalFwd;
            '== then Make it into a Balance Forward statement ;
            '==========================================================

            Call SubUpdStatement()

            ' Billing is emptied after SubUpdStatement has finished reading it, so its rows are no
            ' longer held.
            CustomerDataSet.Billing.Clear()

            Call SubUpdatePrdBalFwd()

            v_WorkProGressBar.Hide()

            v_Msg = "Balance Forward Update has Completed..."
            v_MsgIcon = 4
            Call Main.p_GetOkOnly()
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Fills vp_arPrdBalFwdAry from billing customers. For each billing row it scans every loaded
    ''' "P" invoice and payment for that customer, so the cost is rows times invoices plus payments.
    ''' Sales shipped before the cutoff become type "S" debit lines. Payments dated before the
    ''' cutoff whose c_type has a third character of 1 to 8 become type "P" credit lines. Column 0
    ''' is left as the plain customer number for PostPrdBalFwdID to number.
    ''' </summary>
    Private Sub SubUpdStatement()

        '== Setup for a new records.

        v_WorkProGressBar.Hide()
        Dim v_cnt As Int16 = 0
        Dim v_TotalCnt As Int16 = 0
        v_TotalCnt = CustomerDataSet.Billing.Count
        '== Setup Progress bar.
        Dim v_TotalCal As Int32 = (v_TotalCnt / (v_WaitMaxCnt * vp_WaitcntTimes))
        If v_TotalCal <= 0 Then v_TotalCal = 1
        v_TotalCal = v_TotalCal + 4

        Dim [cDate] As Date = m_From_DateTimePicker.Value
        Dim cTime As Boolean = True
        ' The picked date goes through Main.f_ReturnFilterDateTimes, and the result is the cutoff
        ' used in the comparisons below.
        [cDate] = Main.f_ReturnFilterDateTimes(cTime, [cDate])

        '== Progress Bar
        Call Main.p_ProGressBar(True, "Updating Balance Forward Statement Data...", v_TotalCal)

        If vp_CustNoOnly <> "None00" Then
            BillingTableAdapter.Fill(CustomerDataSet.Billing)
        Else
            BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, vp_CustNoOnly)
        End If

        '== Create Workdatatables for performance optimizaiton.
        Dim wkDataStatement As DataTable = CustomerDataSet.Billing
        ' These are references to the DataSet's own tables, so the fills below show up through
        ' them.
        Dim wkDataInvoice As DataTable = OrdersDataSet.Invoice
        Dim wkDataPayments As DataTable = OrdersDataSet.Payment


        InvoiceTableAdapter.FillByStatCode(OrdersDataSet.Invoice, "P")
        PaymentTableAdapter.FillByOpenBal(OrdersDataSet.Payment, "0.00")

        Call Main.p_ProGressBar(False, "(1) Updating Balance Forward Statement Data...", 6)

        '== Clean out the BalFwd Array...
        For v_WkIdx As Int32 = 0 To 39999
            vp_arPrdBalFwdAry(v_WkIdx, 0) = ""
            vp_arPrdBalFwdAry(v_WkIdx, 1) = ""
            vp_arPrdBalFwdAry(v_WkIdx, 12) = "" 'Completed....
        Next
        '== Finished cleaning the array out... using valid Cust prd#..
        Dim v_IDX As Int32 = 0
        Dim vCustNo As String = ""
        Dim vWork As String = ""
        Dim v_CurAmt As Decimal = 0.00
        Dim v_CashID As String = ""

        Call Main.p_ProGressBar(False, "(2) Updating Balance Forward Statement Data...", 6)

        '== At this point, I have filter Statement data with
        '== Cust Prd ... now get ready to accrue Balance Forward
        '== Statement Data... sales + billing (invno or refnos)
        '== (all open and paid credits)...

        '== Adding Sales...

        For Each v_DR As Object In wkDataStatement.Rows
            v_cnt = v_cnt + 1
            vp_Waitcnt = vp_Waitcnt + 1
            ' A pause dialog appears each time the counter reaches v_WaitMaxCnt times
            ' vp_WaitcntTimes rows. If Main.f_ReturnValuesL(9, 1) is True after it, the loop stops
            ' and the array keeps only the lines gathered so far.
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using Timeout As SysTimeOut = New SysTimeOut()
                    Timeout.TopLevel = True
                    Timeout.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If Main.f_ReturnValuesL(9, 1) Then Exit For
                Call Main.p_ProGressBar(False, "(3) Updating Balance Forward - Processed: " + Trim(v_cnt) + " of " + Trim(v_TotalCnt), 1)
            End If

            vCustNo = Trim(v_DR.c_custno)

            ' Adds vCustNo to vp_arCustFwdAry unless it is already there, stopping at the first
            ' match or the first empty slot.
            For w_Ctr As Int32 = 0 To 39999
                If Trim(vp_arCustFwdAry(w_Ctr)) = vCustNo Then Exit For
                If Trim(vp_arCustFwdAry(w_Ctr)) = "" Then
                    vp_arCustFwdAry(w_Ctr) = vCustNo
                    Exit For
                End If
            Next

            '== Sales 
            For Each idx_O As DataRow In wkDataInvoice.Rows
                '== For Each Customer - the company code 
                '== will be different for each customer...
                '== 1, 2, or 3. So this custno will match a
                '== series of different nos....
                If idx_O.Item("c_custno") = vCustNo Then
                    ' Only invoices shipped strictly before the adjusted cutoff are carried
                    ' forward.
                    If idx_O.Item("c_dteship") < [cDate] Then
                        '== We have our match... just add it to the array...
                        '== the second record will add the new credits to the array
                        For w As Int32 = 0 To 39999
                            ' Takes the first slot whose column 0 is empty, so lines fill the
                            ' array in the order they are found.
                            If vp_arPrdBalFwdAry(w, 0) = "" Then
                                v_IDX = w
                                Exit For
                            End If
                        Next
                        vp_arPrdBalFwdAry(v_IDX, 0) = vCustNo
                        vp_arPrdBalFwdAry(v_IDX, 1) = idx_O.Item("c_invno")
                        vp_arPrdBalFwdAry(v_IDX, 2) = ""   '== c_keyid

                        ' The description uses characters 5 to 29 of c_terms; for example, terms
                        ' "ABCDNET 30" give "Sales - NET 30". A PO number is added when present,
                        ' and the text is cut to 65 characters.
                        vWork = "Sales - " & Trim(Mid(idx_O.Item("c_terms"), 5, 25))
                        If CBool(IsDBNull(idx_O.Item("c_ponum"))) = False Then vWork = Trim(vWork) & ", PO - " & Trim(idx_O.Item("c_ponum"))

                        If CShort(Len(vWork)) > 65 Then
                            vWork = Mid(vWork, 1, 65)
                        End If
                        vp_arPrdBalFwdAry(v_IDX, 3) = vWork
                        vp_arPrdBalFwdAry(v_IDX, 4) = idx_O.Item("c_dteship").ToShortDateString
                        ' Decimal.TryParse leaves 0 when the value cannot be parsed, so a bad
                        ' total is stored as 0.00.
                        Decimal.TryParse(idx_O.Item("c_totsale"), v_CurAmt)
                        vp_arPrdBalFwdAry(v_IDX, 5) = v_CurAmt.ToString("N2")
                        vp_arPrdBalFwdAry(v_IDX, 6) = "0.00"
                        vp_arPrdBalFwdAry(v_IDX, 7) = "0.00"  '== c_discamt
                        vp_arPrdBalFwdAry(v_IDX, 8) = vCustNo         '== c_custno
                        vp_arPrdBalFwdAry(v_IDX, 9) = "S"
                        vp_arPrdBalFwdAry(v_IDX, 10) = "NONE"
                        Decimal.TryParse(idx_O.Item("c_ibal"), v_CurAmt)
                        vp_arPrdBalFwdAry(v_IDX, 11) = v_CurAmt.ToString("N2")
                        '== Sales (continued)...
                        If idx_O.Item("c_shipno") = "Z0000Z" And Mid(idx_O.Item("c_terms"), 1, 3) = "00Z" Then
                            vWork = "Sales - " & Trim(idx_O.Item("c_terms"))
                            If CBool(IsDBNull(idx_O.Item("c_ponum"))) = False Then vWork = Trim(vWork) & ", Ref: " & Trim(idx_O.Item("c_ponum"))
                            vp_arPrdBalFwdAry(v_IDX, 3) = vWork
                        End If

                    End If
                End If
            Next

            For Each idx_P As DataRow In wkDataPayments.Rows
                '== For Each Customer - the company code 
                '== will be different for each customer...
                '== 1, 2, or 3. So this custno will match a
                '== series of different nos....
                If idx_P.Item("c_custno") = vCustNo Then
                    If idx_P.Item("c_dtepaid") < [cDate] Then
                        Dim vWorkList As String = "12345678"
                        ' The third character of c_type decides whether the payment is carried:
                        ' "AB3X" qualifies, and "AB9X" or a value shorter than 3 characters does
                        ' not.
                        Dim vWork1 As String = Mid(idx_P.Item("c_type"), 3, 1)
                        If Main.f_IsThisCharPresent(vWorkList, vWork1) Then

                            '== We have our match... just add it to the array...
                            '== the second record will add the new credits to the array
                            For w As Int32 = 0 To 39999
                                If vp_arPrdBalFwdAry(w, 0) = "" Then
                                    v_IDX = w
                                    Exit For
                                End If
                            Next
                            v_CashID = Trim(idx_P.Item("c_cashid"))
                            vp_arPrdBalFwdAry(v_IDX, 0) = vCustNo
                            ' Credit lines have no invoice number; the payment reference goes into
                            ' column 2, which is written to c_refno.
                            vp_arPrdBalFwdAry(v_IDX, 1) = ""  '== This is a credit record... and we
                            vp_arPrdBalFwdAry(v_IDX, 2) = idx_P.Item("c_refno")  '== use the refno as our invno field...

                            vWork = "Credit - " & Trim(idx_P.Item("c_type"))
                            vWork = Trim(vWork) & ", Ref: " & Trim(idx_P.Item("c_refno"))
                            ' The c_arcode letters add a readable kind; any other code adds
                            ' nothing.
                            If idx_P.Item("c_arcode") = "P" Then vWork = Trim(vWork) & ", Payment"
                            If idx_P.Item("c_arcode") = "C" Then vWork = Trim(vWork) & ", Credit Memo"
                            If idx_P.Item("c_arcode") = "V" Then vWork = Trim(vWork) & ", Reverse"
                            If idx_P.Item("c_arcode") = "Y" Then vWork = Trim(vWork) & ", Voided"
                            If idx_P.Item("c_arcode") = "W" Then vWork = Trim(vWork) & ", WriteOff"
                            If idx_P.Item("c_arcode") = "O" Then vWork = Trim(vWork) & ", CashOut"

                            If CShort(Len(vWork)) > 65 Then
                                vWork = Mid(vWork, 1, 65)
                            End If
                            vp_arPrdBalFwdAry(v_IDX, 3) = vWork
                            vp_arPrdBalFwdAry(v_IDX, 4) = idx_P.Item("c_dtepaid").ToShortDateString
                            vp_arPrdBalFwdAry(v_IDX, 5) = "0.00"  '== Debit_Amt
                            Decimal.TryParse(idx_P.Item("c_openbal"), v_CurAmt)
                            ' For example, an open balance of -150.00 is stored as a credit of
                            ' 150.00, and the same figure goes into the balance column.
                            v_CurAmt = v_CurAmt * -1  '(-1 * Makes it a positive)
                            vp_arPrdBalFwdAry(v_IDX, 6) = v_CurAmt.ToString("N2")
                            vp_arPrdBalFwdAry(v_IDX, 7) = "0.00"  '== c_discamt
                            vp_arPrdBalFwdAry(v_IDX, 8) = vCustNo     '== c_custno
                            vp_arPrdBalFwdAry(v_IDX, 9) = "P"
                            vp_arPrdBalFwdAry(v_IDX, 10) = v_CashID
                            vp_arPrdBalFwdAry(v_IDX, 11) = v_CurAmt.ToString("N2")
                        End If
                    End If
                End If
            Next
        Next

        Call Main.p_ProGressBar(False, "(4) Updating Balance Forward Statement Data...", 6)

        '== Return... Everything should be cleaned up already.

    End Sub
    ''' <summary>
    ''' Turns this customer's array lines into keys. The customer's rows are loaded and sorted by
    ''' c_keyid, and the last row shows the highest key in the bound text box. Characters 7 to 12 of
    ''' that key give the last number. For example, "ABC123000041" gives 41, so the lines get
    ''' "ABC123000042", "ABC123000043" and so on, each marked "Done".
    ''' </summary>
    Private Sub PostPrdBalFwdID(ByRef v_CustNo As String)
        '== This routine assumes that the Cust Prd# is marked with *
        '== the next available number.. We save it...

        Dim cCustNo As String = Trim(v_CustNo)
        Me.PrdBalFwdTableAdapter.FillByCustNo(Me.CustomerDataSet.PrdBalFwd, cCustNo)

        '== Set the filter here... again... this is the main Cust Prd, CASH01 NONE.
        PrdBalFwdBindingSource.Sort = "c_keyid"

        ' MoveLast changes the current row, and the read-only key box bound to it then shows the
        ' highest key.
        PrdBalFwdBindingSource.MoveLast()
        Dim v_LastRec As Int16 = 0
        Dim v_NxtRec As Int16 = 0
        ' The key is read as six customer characters followed by six digits; text that does not
        ' parse gives 0.
        Int16.TryParse(Mid(PrdBalC_keyidTextBox.Text, 7, 6), v_LastRec)
        v_NxtRec = v_LastRec + 1
        Dim cWorkAry As String = ""
        Dim v_cLen As Int16 = 0
        '== Find the entries with a %... indicating that
        '== a new Prd# need to be assigned...

        For v_cnt As Int32 = 0 To 39999
            If Trim(vp_arPrdBalFwdAry(v_cnt, 0)) = "" Then Exit For
            If vp_arPrdBalFwdAry(v_cnt, 0) = cCustNo Then
                ' Number 000001 is skipped here because SubUpdPrdBalFwdCust gives that key to a
                ' newly created master row.
                If v_NxtRec = 1 Then v_NxtRec = 2
                cWorkAry = v_NxtRec
                ' The number is padded on the left and its last six digits are kept: 42 becomes
                ' "00000042", which has length 8, and Mid from position 3 gives "000042".
                cWorkAry = "000000" & Trim(cWorkAry)
                v_cLen = Len(Trim(cWorkAry))
                vp_arPrdBalFwdAry(v_cnt, 0) = cCustNo & Mid(cWorkAry, v_cLen - 5, 6)
                vp_arPrdBalFwdAry(v_cnt, 12) = "Done"
                v_NxtRec = v_NxtRec + 1    'Increment to the next prdrec#.
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes the balance-forward lines collected in vp_arPrdBalFwdAry, customer by customer:
    ''' PostPrdBalFwdID keys the customer's lines (column 12 "Done") and SubUpdPrdBalFwdCust writes
    ''' them with the master "M" row and saves them.
    ''' </summary>
    Private Sub SubUpdatePrdBalFwd()
        Dim cCustNo As String
        For v_Lupx As Int32 = 0 To 39999
            If f_IsStringEmpty(vp_arPrdBalFwdAry(v_Lupx, 0)) Then Exit For
            If vp_arPrdBalFwdAry(v_Lupx, 12) <> "Done" Then
                cCustNo = Trim(vp_arPrdBalFwdAry(v_Lupx, 0))
                PostPrdBalFwdID(cCustNo)
                SubUpdPrdBalFwdCust(cCustNo)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rewrites one customer's balance-forward rows. It needs PostPrdBalFwdID to have run first,
    ''' because only array lines marked "Done" are written. The cutoff is the picked date minus one
    ''' day. It totals the open balances into the master "M" row and creates that row with key
    ''' 000001 if none exists. Array lines reuse non-master rows with status "R" first and add new
    ''' rows only when none are left. The result is saved only when something changed.
    ''' </summary>
    Private Sub SubUpdPrdBalFwdCust(ByRef cCustNo As String)

        '=================================================================
        '== This Routine Adds up ALL of the Open Balances.
        '=================================================================

        Dim mCutOffDate As Date = m_From_DateTimePicker.Value
        Dim cCutOffDate As Date = mCutOffDate.AddDays(-1)

        Dim [cBool] As Boolean = True
        cCutOffDate = Main.f_ReturnFilterDateTimes([cBool], cCutOffDate)

        ' Clearing first means the table holds only this customer's rows, so the loops below,
        ' including the key lookups, see nothing else.
        CustomerDataSet.PrdBalFwd.Clear()
        cCustNo = Trim(cCustNo)
        PrdBalFwdTableAdapter.FillByCustNo(CustomerDataSet.PrdBalFwd, cCustNo)

        '== Set the filter here... again... this is the main Cust Prd, CASH01 NONE.
        '== Create Workdatatables for performance optimizaiton.
        Dim workDataTable As DataTable = CustomerDataSet.PrdBalFwd

        Dim v_TotOpenAmt As Decimal = 0.00
        Dim v_Amt As Decimal = 0.00
        Dim bNoRec As Boolean = True
        Dim bAnyChg As Boolean = False
        Dim bNoOpenItems As Boolean = True
        ' The total includes every row at status "O", the master's own balance too. All non-master
        ' rows are then set to "R", which makes them free for reuse below.
        For Each v_DR As Object In workDataTable.Rows
            If v_DR.c_custno = cCustNo Then
                Decimal.TryParse(v_DR.c_balance, v_Amt)
                If v_DR.c_statcode = "O" Then v_TotOpenAmt = v_TotOpenAmt + v_Amt
                If Not v_DR.c_typecode = "M" Then
                    v_DR.c_statcode = "R"
                    bAnyChg = True
                End If
            End If
        Next

        ' Every master row for the customer gets the total, cash id "NONE", the cutoff date and
        ' status "O".
        For Each v_DR As Object In workDataTable.Rows
            If v_DR.c_custno = cCustNo AndAlso v_DR.c_typecode = "M" Then
                v_DR.c_balance = v_TotOpenAmt.ToString("N2")
                bNoRec = False
                bAnyChg = True
                v_DR.c_cashid = "NONE"
                v_DR.c_trandte = cCutOffDate.ToShortDateString
                v_DR.c_statcode = "O"
            End If
        Next

        If bNoRec Then
            Me.PrdBalFwdBindingSource.AddNew()
            '== First Key the Prd Bal and get the count...
            Me.PrdBalC_keyidTextBox.Text = Trim(cCustNo) + "000001"
            Me.PrdBalFwdBindingSource.EndEdit()
            For Each v_DR As Object In workDataTable.Rows
                If v_DR.c_keyid = (Trim(cCustNo) + "000001") Then
                    v_DR.c_invno = ""
                    v_DR.c_refno = ""
                    v_DR.c_descrip = "BALANCE FORWARD"
                    v_DR.c_trandte = cCutOffDate.ToShortDateString
                    v_DR.c_debit = "0.00"
                    v_DR.c_credit = "0.00"
                    v_DR.c_discamt = "0.00"
                    v_DR.c_custno = cCustNo
                    v_DR.c_typecode = "M"
                    v_DR.c_cashid = "NONE"
                    v_DR.c_balance = v_TotOpenAmt.ToString("N2")
                    v_DR.c_company = ""
                    v_DR.c_addr1 = ""
                    v_DR.c_addr2 = ""
                    v_DR.c_addr3 = ""
                    v_DR.c_addr4 = ""
                    v_DR.c_spare1 = "N"
                    v_DR.c_spare2 = "0.00"
                    v_DR.c_statcode = "O"
                    bAnyChg = True
                    Exit For
                End If
            Next
        End If
        '== Now.. add the rest of the open records.
        '== go thru the array and add it to the file..
        For v_Lupx As Int32 = 0 To 39999
            ' Only lines that have a key ("Done") are written; the loop ends at the first empty
            ' slot.
            If Not ValidationUtilities.f_IsStringEmpty(vp_arPrdBalFwdAry(v_Lupx, 0)) And vp_arPrdBalFwdAry(v_Lupx, 12) = "Done" Then
                If Trim(vp_arPrdBalFwdAry(v_Lupx, 8)) = Trim(cCustNo) Then
                    bNoRec = True
                    For Each v_DR As Object In workDataTable.Rows
                        If v_DR.c_custno = cCustNo Then
                            ' Reuses the first non-master row still at "R"; writing "O" takes it
                            ' out of the pool for the next array line.
                            If Not v_DR.c_typecode = "M" And v_DR.c_statcode = "R" Then
                                v_DR.c_invno = vp_arPrdBalFwdAry(v_Lupx, 1)
                                v_DR.c_refno = vp_arPrdBalFwdAry(v_Lupx, 2)
                                v_DR.c_descrip = vp_arPrdBalFwdAry(v_Lupx, 3)
                                v_DR.c_trandte = CDate(vp_arPrdBalFwdAry(v_Lupx, 4))
                                v_DR.c_debit = vp_arPrdBalFwdAry(v_Lupx, 5)
                                v_DR.c_credit = vp_arPrdBalFwdAry(v_Lupx, 6)
                                v_DR.c_discamt = vp_arPrdBalFwdAry(v_Lupx, 7)
                                v_DR.c_custno = vp_arPrdBalFwdAry(v_Lupx, 8)
                                v_DR.c_typecode = vp_arPrdBalFwdAry(v_Lupx, 9)
                                v_DR.c_cashid = vp_arPrdBalFwdAry(v_Lupx, 10)
                                v_DR.c_balance = vp_arPrdBalFwdAry(v_Lupx, 11)
                                v_DR.c_company = ""
                                v_DR.c_addr1 = ""
                                v_DR.c_addr2 = ""
                                v_DR.c_addr3 = ""
                                v_DR.c_addr4 = ""
                                v_DR.c_spare1 = "N"
                                v_DR.c_spare2 = "0.00"
                                v_DR.c_statcode = "O"
                                bAnyChg = True
                                bNoRec = False
                                bNoOpenItems = False
                                Exit For
                            End If
                        End If
                    Next
                    ' When no "R" row is left, a new row is added, keyed with the value
                    ' PostPrdBalFwdID stored in column 0.
                    If bNoRec Then
                        Me.PrdBalFwdBindingSource.AddNew()
                        '== First Key the Prd Bal and get the count...
                        Me.PrdBalC_keyidTextBox.Text = vp_arPrdBalFwdAry(v_Lupx, 0)
                        Me.PrdBalFwdBindingSource.EndEdit()
                        For Each v_DR As Object In workDataTable.Rows
                            If v_DR.c_keyid = vp_arPrdBalFwdAry(v_Lupx, 0) Then
                                v_DR.c_invno = vp_arPrdBalFwdAry(v_Lupx, 1)
                                v_DR.c_refno = vp_arPrdBalFwdAry(v_Lupx, 2)
                                v_DR.c_descrip = vp_arPrdBalFwdAry(v_Lupx, 3)
                                v_DR.c_trandte = CDate(vp_arPrdBalFwdAry(v_Lupx, 4))
                                v_DR.c_debit = vp_arPrdBalFwdAry(v_Lupx, 5)
                                v_DR.c_credit = vp_arPrdBalFwdAry(v_Lupx, 6)
                                v_DR.c_discamt = vp_arPrdBalFwdAry(v_Lupx, 7)
                                v_DR.c_custno = vp_arPrdBalFwdAry(v_Lupx, 8)
                                v_DR.c_typecode = vp_arPrdBalFwdAry(v_Lupx, 9)
                                v_DR.c_cashid = vp_arPrdBalFwdAry(v_Lupx, 10)
                                v_DR.c_balance = vp_arPrdBalFwdAry(v_Lupx, 11)
                                v_DR.c_company = ""
                                v_DR.c_addr1 = ""
                                v_DR.c_addr2 = ""
                                v_DR.c_addr3 = ""
                                v_DR.c_addr4 = ""
                                v_DR.c_spare1 = "N"
                                v_DR.c_spare2 = "0.00"
                                v_DR.c_statcode = "O"
                                bAnyChg = True
                                bNoOpenItems = False
                                Exit For
                            End If
                        Next
                    End If
                End If
            Else
                If ValidationUtilities.f_IsStringEmpty(vp_arPrdBalFwdAry(v_Lupx, 0)) Then Exit For
            End If
        Next

        ' If nothing was written and the open total is zero, master rows are tagged with cash id
        ' "NOACT" and keep their balance.
        If bNoOpenItems And Convert.ToDouble(v_TotOpenAmt) = 0 Then
            For Each v_DR As Object In workDataTable.Rows
                If v_DR.c_custno = cCustNo Then
                    If v_DR.c_typecode = "M" Then
                        bAnyChg = True
                        v_DR.c_cashid = "NOACT"
                    End If
                End If
            Next
        Else
            ' The total is recomputed from rows now at status "O", which includes the lines just
            ' written. Non-master rows are then set back to "R", and the new total is written onto
            ' the master rows.
            v_TotOpenAmt = 0.0
            For Each v_DR As Object In workDataTable.Rows
                If v_DR.c_custno = cCustNo Then
                    Decimal.TryParse(v_DR.c_balance, v_Amt)
                    If v_DR.c_statcode = "O" Then v_TotOpenAmt = v_TotOpenAmt + v_Amt
                    If Not v_DR.c_typecode = "M" Then
                        v_DR.c_statcode = "R"
                        bAnyChg = True
                    End If
                End If
            Next
            For Each v_DR As Object In workDataTable.Rows
                If v_DR.c_custno = cCustNo AndAlso v_DR.c_typecode = "M" Then
                    v_DR.c_balance = v_TotOpenAmt.ToString("N2")
                    bNoRec = False
                    bAnyChg = True
                    v_DR.c_cashid = "NONE"
                    v_DR.c_trandte = cCutOffDate.ToShortDateString
                End If
            Next
        End If


        If bAnyChg Then
            '== Save all changes...
            '== Dont Forget to assign to the 2nd Attribute
            Try
                ' A failed save shows a message box and is not rethrown, so the caller continues
                ' with the next step.
                TableAdapterManagerCust.UpdateAll(CustomerDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Reloads the grid for the customer number in the box, or for all customers when the box is
    ''' empty.
    ''' </summary>
    Private Sub CmdLoad_Click(sender As Object, e As EventArgs) Handles CmdLoad.Click

        '== At this point... Need to reload the table, so it will
        '== be synced up with the database once again...

        vp_CustNoOnly = "None00"
        If Not ValidationUtilities.f_IsStringEmpty(Me.m_TypeIDFilterCustNo.Text) Then vp_CustNoOnly = Trim(m_TypeIDFilterCustNo.Text)

        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

    End Sub
    ''' <summary>
    ''' Clears the bound table and asks LoadDataThreadAD1 to load PrdBalFwd in the background; the
    ''' rows arrive later through LoadDataSetComplete.
    ''' </summary>
    Private Sub TrdLoadTables()

        CustomerDataSet.PrdBalFwd.Clear()

        '=======================================================
        '== Need to check if another task is running.. if so.. 
        '== dont execute this form automatically... give the user
        '== a choice to load when ready. So the update to the tables
        '== dont get interrupted in the loading or what not.
        '=======================================================
        Call Main.p_PassValuesC(16, vp_CustNoOnly)
        ' "C" replaces "B" when a single customer was chosen.
        Call Main.p_PassValuesC(24, "B")

        '== Don't lock.. interlocks...
        If vp_CustNoOnly <> "None00" Then
            Call Main.p_PassValuesC(24, "C")
        End If

        '== update that current table has loaded.
        m_DataTablesUpd = "123556y89012" + Mid(m_DataTablesUpd, 13, 1) + "L"


        Call Main.p_ProGressBar(True, "Loading Customer Data...", 3)
        LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "PrdBalFwd", "na", "na", "na", "na", "Load")

    End Sub
    ''' <summary>
    ''' These delegates match the worker's event signatures, so each event can be queued to the UI
    ''' thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' Flag string read by position: 7 allows the PrdBalFwd merge, 13 set to "T" signals another
    ''' table, and 14 set to "L" lets a completed load be taken.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"  '== Define # of tables...
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    '== End of table load procedures. section TL.

    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' A completed load is ignored unless position 14 is "L". Both branches run the merge; only
        ' the argument differs.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then       '== Store a 'T' --- table is loaded and ready to go..
            m_DataSetClone1 = t_CloneName1
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then   '== There is another table ready...
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' A failed load ends the form after telling the user which table failed.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        '== An Error had occured..
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1
        Call Main.p_GetOkOnly()
        Me.Close()
    End Sub
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        '== Update Progress Bar on form LoadDBStartForm
        Call Main.p_ProGressBar(False, t_Title, 0)
    End Sub
    ''' <summary>
    ''' A cancelled load also closes the form.
    ''' </summary>
    Private Sub m_CancelHandle()
        '* User aborted... stop all..
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1
        Call Main.p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' The worker raises its events off the UI thread. BeginInvoke queues the handler onto the
        ' form's thread, so grid-bound data and controls are touched only there.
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
    '== Multi Threading Events for Loading Tables - Do Not Modify.... E N D
    '== Multiple Table Load Merge Section. - The Merge Moves data from the
    '== form clone of the tables and merges the table to the original table.
    '== This event is done on the UI side of the program. This keeps the 
    '== program tables in sink with the current Store database.
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        Call Main.p_ProGressBar(False, "Finalizing Balance Forward Load...", 0)

        '=========================================
        '== Load the Customer Data tables...=====
        '=========================================
        If Mid(m_DataTablesUpd, 7, 1) = "y" Then
            ' Merges the loaded copy into the bound table and then empties the copy, so the rows
            ' are not held twice. The merge runs only when position 7 of the flag string is "y".
            Me.CustomerDataSet.PrdBalFwd.Merge(Me.m_DataSetClone1.Tables("PrdBalFwd"))
            m_DataSetClone1.Tables("PrdBalFwd").Clear()
            PrdBalFwdDataGridView.Refresh()
        End If

        Call Main.p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub

End Class
