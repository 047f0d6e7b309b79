Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

#Region "SUB and Function definitions in Class variable range"
    ''' <summary>
    ''' Rebuilds one customer's ledger in four passes over CustomerDataSet.PrdBalFwd: total the open
    ''' rows into the "M" row, copy in this customer's finished entries from vp_arPrdBalFwdAry,
    ''' compare the open total with f_ReturnCurtBal, then save. cCustNo is ByRef, so the Trim below
    ''' also trims the caller's variable.
    ''' </summary>
    Private Sub SubUpdPrdBalFwdCust(ByRef cCustNo As String)
        Dim dBeginDate As Date = m_From_DateTimePicker.Value
        ' The balance-forward row is dated one day before the period start (a period starting on
        ' the 1st gives the last day of the previous month), then passed through
        ' Main.f_ReturnFilterDateTimes.
        Dim dPrevFisYrBeginDate As Date = dBeginDate.AddDays(-1)
        dPrevFisYrBeginDate = Main.f_ReturnFilterDateTimes(True, dPrevFisYrBeginDate)
        ' Clearing first means the table holds only this customer's rows after the fill, although
        ' every loop below still checks c_custno.
        CustomerDataSet.PrdBalFwd.Clear()
        cCustNo = Trim(cCustNo)
        PrdBalFwdTableAdapter.FillByCustNo(CustomerDataSet.PrdBalFwd, cCustNo)
        Dim dt As DataTable = CustomerDataSet.PrdBalFwd
        Dim c_balance, TransBal, CurrCustBal As Decimal
        Dim BalOk As Boolean = True
        Dim UpdData As Boolean = False
        Dim CloseGL_Ok As Boolean = True
        Dim PrdBalFwdBal As Decimal : Dim InvBal As Decimal
        Dim PrdBalFwdBalAby As String = ""
        ' Rows are typed as Object, so columns are resolved by late binding at run time. A
        ' misspelled column name fails only when that line runs.
        For Each r As Object In dt.Rows
            If r.c_custno = cCustNo Then
                ' On a failed parse TryParse sets TransBal to zero, so an unreadable balance adds
                ' nothing.
                Decimal.TryParse(r.c_balance, TransBal)
                ' Only "O" rows count toward the carried balance. Every non-"M" row is then marked
                ' "R", which makes it free for reuse in the copy pass.
                If r.c_statcode = "O" Then c_balance += TransBal
                If Not r.c_typecode = "M" Then
                    r.c_statcode = "R"
                    UpdData = True
                End If
            End If
        Next
        ' Only the first "M" row found gets the new total; its previous balance is kept in
        ' c_spare2. BalOk = False records that such a row exists.
        For Each r As Object In dt.Rows
            If r.c_custno = cCustNo Then
                If r.c_typecode = "M" Then
                    r.c_spare2 = r.c_balance
                    r.c_spare1 = "Good"
                    r.c_balance = c_balance.ToString("N2")
                    BalOk = False
                    UpdData = True
                    r.c_cashid = "NONE"
                    r.c_trandte = dPrevFisYrBeginDate.ToShortDateString
                    Exit For
                End If
            End If
        Next
        ' No "M" row exists, so a new one is added and filled with the carried balance.
        If BalOk Then
            PrdBalFwdBindingSource.AddNew()
            ' The key is the customer number plus a fixed suffix, e.g. "C100" gives "C100000001".
            ' The next loop finds the new row only by this key.
            PrdBalC_keyidTextBox.Text = Trim(cCustNo) & "000001"
            PrdBalFwdBindingSource.EndEdit()
            For Each r As Object In dt.Rows
                If r.c_keyid = Trim(cCustNo) & "000001" Then
                    r.c_invno = ""
                    r.c_refno = ""
                    r.c_descrip = "BALANCE FORWARD"
                    r.c_trandte = dPrevFisYrBeginDate.ToShortDateString
                    r.c_debit = "0.00"
                    r.c_credit = "0.00"
                    r.c_discamt = "0.00"
                    r.c_custno = cCustNo
                    r.c_typecode = "M"
                    r.c_cashid = "NONE"
                    r.c_balance = c_balance.ToString("N2")
                    r.c_company = ""
                    r.c_addr1 = ""
                    r.c_addr2 = ""
                    r.c_addr3 = ""
                    r.c_addr4 = ""
                    r.c_spare1 = "Good"
                    r.c_spare2 = "0.00"
                    r.c_statcode = "O"
                    UpdData = True
                    Exit For
                End If
            Next
        End If

        ' Scans at most 40000 entries and stops at the first entry with an empty key. Entries with
        ' a key but no "Done" in column 12 are skipped without ending the scan.
        For r As Integer = 0 To 39999
            If Not f_IsStringEmpty(vp_arPrdBalFwdAry(r, 0)) And vp_arPrdBalFwdAry(r, 12) = "Done" Then
                ' Column 8 holds the customer number; columns 1 to 11 are copied into the ledger
                ' row in order.
                If CStr(Trim(vp_arPrdBalFwdAry(r, 8))) = CStr(Trim(cCustNo)) Then
                    ' BalOk is reused here and means "no reusable row found yet".
                    BalOk = True
                    ' Reuses the first row still marked "R" and sets it back to "O", so each
                    ' reused row takes one entry. Rows still "R" after this pass stay out of every
                    ' total.
                    For Each row As Object In dt.Rows
                        If row.c_custno = cCustNo Then
                            If (Not row.c_typecode = "M") And row.c_statcode = "R" Then
                                row.c_invno = vp_arPrdBalFwdAry(r, 1)
                                row.c_refno = vp_arPrdBalFwdAry(r, 2)
                                row.c_descrip = vp_arPrdBalFwdAry(r, 3)
                                row.c_trandte = CDate(vp_arPrdBalFwdAry(r, 4))
                                row.c_debit = vp_arPrdBalFwdAry(r, 5)
                                row.c_credit = vp_arPrdBalFwdAry(r, 6)
                                row.c_discamt = vp_arPrdBalFwdAry(r, 7)
                                row.c_custno = vp_arPrdBalFwdAry(r, 8)
                                row.c_typecode = vp_arPrdBalFwdAry(r, 9)
                                row.c_cashid = vp_arPrdBalFwdAry(r, 10)
                                row.c_balance = vp_arPrdBalFwdAry(r, 11)
                                row.c_company = ""
                                row.c_addr1 = ""
                                row.c_addr2 = ""
                                row.c_addr3 = ""
                                row.c_addr4 = ""
                                row.c_spare1 = "N"
                                row.c_spare2 = "0.00"
                                row.c_statcode = "O"
                                UpdData = True
                                BalOk = False
                                ' Any copied entry clears CloseGL_Ok, which later stops the row
                                ' from being marked "NOACT".
                                CloseGL_Ok = False
                                Exit For
                            End If
                        End If
                    Next
                    ' No "R" row was left, so a new row is added under the entry's own key from
                    ' column 0.
                    If BalOk Then
                        PrdBalFwdBindingSource.AddNew()
                        PrdBalC_keyidTextBox.Text = vp_arPrdBalFwdAry(r, 0)
                        PrdBalFwdBindingSource.EndEdit()
                        For Each row As Object In dt.Rows
                            If row.c_keyid = vp_arPrdBalFwdAry(r, 0) Then
                                row.c_invno = vp_arPrdBalFwdAry(r, 1)
                                row.c_refno = vp_arPrdBalFwdAry(r, 2)
                                row.c_descrip = vp_arPrdBalFwdAry(r, 3)
                                row.c_trandte = CDate(vp_arPrdBalFwdAry(r, 4))
                                row.c_debit = vp_arPrdBalFwdAry(r, 5)
                                row.c_credit = vp_arPrdBalFwdAry(r, 6)
                                row.c_discamt = vp_arPrdBalFwdAry(r, 7)
                                row.c_custno = vp_arPrdBalFwdAry(r, 8)
                                row.c_typecode = vp_arPrdBalFwdAry(r, 9)
                                row.c_cashid = vp_arPrdBalFwdAry(r, 10)
                                row.c_balance = vp_arPrdBalFwdAry(r, 11)
                                row.c_company = ""
                                row.c_addr1 = ""
                                row.c_addr2 = ""
                                row.c_addr3 = ""
                                row.c_addr4 = ""
                                row.c_spare1 = "N"
                                row.c_spare2 = "0.00"
                                row.c_statcode = "O"
                                UpdData = True
                                CloseGL_Ok = False
                                Exit For
                            End If
                        Next
                    End If
                End If
            ElseIf f_IsStringEmpty(vp_arPrdBalFwdAry(r, 0)) Then
                Exit For
            End If
        Next

        ' InvBal is the sum of all "O" rows, i.e. the "M" row's carried balance plus the copied
        ' entries' balances.
        For Each r As Object In dt.Rows
            If r.c_custno = cCustNo Then
                Decimal.TryParse(r.c_balance, TransBal)
                If r.c_statcode = "O" Then InvBal += TransBal
            End If
        Next

        Dim vl_dSplBal As Decimal : Dim dCurrCustBal As Decimal : Dim cSplCustBal As String
        ' This compares the rebuilt ledger with open invoices less open payments.
        dCurrCustBal = f_ReturnCurtBal(cCustNo)
        If (dCurrCustBal = InvBal) Then
        Else
            ' The "M" row absorbs the difference, so the open rows then add up to the invoice
            ' figure. Example: current 150.00 and InvBal 120.00 add 30.00 to the carried balance,
            ' and c_spare1 gets "30.00". Current 100.00 and InvBal 125.00 subtract 25.00 and give
            ' "(25.00)".
            If dCurrCustBal > InvBal Then
                vl_dSplBal = dCurrCustBal - InvBal
                c_balance = c_balance + vl_dSplBal
                cSplCustBal = Trim(vl_dSplBal.ToString("N2"))
            Else
                vl_dSplBal = InvBal - dCurrCustBal
                c_balance = c_balance - vl_dSplBal
                cSplCustBal = "(" & Trim(vl_dSplBal.ToString("N2")) & ")"
            End If
            For Each r As Object In dt.Rows
                If r.c_custno = cCustNo Then
                    If r.c_typecode = "M" Then
                        UpdData = True
                        ' "N2" inserts group separators, so large differences are cut to 10
                        ' characters, e.g. "(1,234,567.89)" becomes "(1,234,567".
                        If Len(cSplCustBal) > 10 Then
                            cSplCustBal = Mid(cSplCustBal, 1, 10)
                        End If
                        r.c_spare1 = cSplCustBal
                        r.c_balance = c_balance.ToString("N2")
                        Exit For
                    End If
                End If
            Next
        End If
        ' Applies only when nothing was copied in and the carried balance is zero. Unlike the
        ' passes above, this loop has no Exit For, so every "M" row of the customer is marked.
        If CloseGL_Ok And (CDbl(c_balance) = 0) Then
            For Each r As Object In dt.Rows
                If r.c_custno = cCustNo Then
                    If r.c_typecode = "M" Then
                        UpdData = True
                        r.c_cashid = "NOACT"
                    End If
                End If
            Next
        End If
        ' A failed save shows the message and returns normally, so the caller goes on to the next
        ' step either way.
        If UpdData Then
            Try
                TableAdapterManagerCust.UpdateAll(CustomerDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Returns the sum of c_ibal over the filled invoice rows minus the sum of c_openbal over the
    ''' filled payment rows. Example: invoices 200.00 and 50.00 with 75.00 of open payments give
    ''' 175.00. Unparsable amounts count as zero.
    ''' </summary>
    Private Function f_ReturnCurtBal(ByVal cCustNo As String) As Decimal
        '*** load needed tables with current owner customer info
        Dim cSortIndex As String
        cSortIndex = cCustNo : Dim cSortIndex1 As String = "P"
        InvoiceTableAdapter.FillByCustNoStat(OrdersDataSet.Invoice, cSortIndex, cSortIndex1)
        PaymentTableAdapter.FillByCustNoOpen(OrdersDataSet.Payment, cSortIndex, "0.00")
        Dim dtPay As DataTable = OrdersDataSet.Payment
        Dim dtInv As DataTable = OrdersDataSet.Invoice
        Dim TmpBal, dCurtBal, dInvBal As Decimal
        'begin loop and calculate balance due less payments
        TmpBal = 0.0#
        For Each r As Object In dtInv.Rows
            ' The customer number is compared exactly, untrimmed, so callers pass the value
            ' already trimmed.
            If r.c_custno = cSortIndex Then
                Decimal.TryParse(r.c_ibal, dInvBal)
                TmpBal = TmpBal + dInvBal
            End If
        Next
        For Each r As Object In dtPay.Rows
            If r.c_custno = cSortIndex Then
                Decimal.TryParse(r.c_openbal, dInvBal)
                ' Payment balances are negated so they reduce the total.
                dInvBal = dInvBal * (-1)
                TmpBal = TmpBal + dInvBal
            End If
        Next
        Return TmpBal
    End Function

    ''' <summary>
    ''' Starts a background load. "P" requests invoice, payment and master data; any other key
    ''' requests inventory and vendor data.
    ''' </summary>
    Private Sub TrdLoadTables(ByVal cKeyID As String)
        If Trim(cKeyID) = "P" Then
            ' The first twelve characters become a fixed pattern that differs by branch. Character
            ' 13 is carried over from the previous value, and character 14 is set to "L", the
            ' marker that m_CompleteHandle checks.
            m_DataTablesUpd = "yyy45y789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Close Period Data...", 4)
            LoadDataThread1.WhatThread("CloseGL", "Billing", "Invoice", "Payment", "na", "na", "Master", "na", "na", "na", "na", "na", "Load")
        Else
            m_DataTablesUpd = "y23yy6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Close Period Data...", 4)
            LoadDataThread1.WhatThread("CloseGL", "Billing", "na", "na", "Inventory", "Vendor", "na", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub

    ''' <summary>
    ''' The completed datasets are kept only while the load marker is set; otherwise they are
    ''' ignored.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            '??? FOR THIS ROUTING LOAD DESIGNATION MUST BE LAST AND WHEN LOAD IN PROGRESS
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            m_DataSetClone3 = t_CloneName3
            ' Character 13 of m_DataTablesUpd, kept from before the load started, picks which
            ' TrdMergeTables mode runs.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        ' The running flag is cleared whether or not the marker matched.
        v_cThreadRunning(1) = False
    End Sub


#End Region
End Class
