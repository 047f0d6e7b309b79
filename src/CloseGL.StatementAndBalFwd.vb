Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills vp_arPrdBalFwdAry in two passes. The first takes flagged sales from the Invoice rows
    ''' already loaded. The second goes customer by customer through Billing, adding sales, returns,
    ''' payments with their discounts, and one line for discounts from earlier periods. New lines
    ''' always go into the first row whose column 0 is empty, so the lines stay contiguous from row
    ''' 0, which PostPrdBalFwdID relies on. At the end the original Invoice rows are restored.
    ''' </summary>
    Private Sub SubUpdStatement()
        DeclareSystemVar.v_WorkProGressBar.Hide()
        Dim l_Cnt As Int16 = 0
        Dim l_TotCount As Int16 = 0
        l_TotCount = CustomerDataSet.Billing.Rows.Count
        ' Example: 500 billing rows with a wait product of 100 gives 5, which becomes 9 after the
        ' +4 below. A result that rounds to 0 is raised to 1 first.
        Dim l_ProGBarJump As Integer = (l_TotCount / (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes))
        If l_ProGBarJump <= 0 Then l_ProGBarJump = 1
        l_ProGBarJump = l_ProGBarJump + 4
        Dim vl_From_Date As DateTime = m_From_DateTimePicker.Value
        vl_From_Date = f_ReturnFilterDateTimes(True, vl_From_Date)
        Dim vl_To_Date As DateTime = m_To_DateTimePicker.Value
        vl_To_Date = f_ReturnFilterDateTimes(False, vl_To_Date)
        Call p_ProGressBar(True, "Updating Balance Forward Statement Data...", l_ProGBarJump)
        Dim vl_Billing As DataTable = CustomerDataSet.Billing
        Dim vl_Invoice As DataTable = OrdersDataSet.Invoice
        Dim vl_Master As DataTable = OrdersDataSet.Master
        Dim vl_Payment As DataTable = OrdersDataSet.Payment
        Dim vl_Distribution As DataTable = OrdersDataSet.Distribution
        ' Clone copies only the schema. The caller's Invoice rows are merged in so they survive
        ' the FillByShipDate refill further down.
        OrdersDataSetClone = OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        OrdersDataSetClone.Tables("Invoice").Merge(OrdersDataSet.Invoice)
        ' Master and Payment are loaded from the day before the start date. The loops below still
        ' check each row against the exact From/To range.
        MasterTableAdapter.FillByPostDate(OrdersDataSet.Master, "O", vl_From_Date.AddDays(-1))
        PaymentTableAdapter.FillByDateOnly(OrdersDataSet.Payment, vl_From_Date.AddDays(-1))
        Call p_ProGressBar(False, "(1) Updating Balance Forward Statement Data...", 6)
        Dim i As Int32
        Dim l_Index As Int32
        ' Only columns 0, 1 and 12 are reset. An empty column 0 frees the row, and the other
        ' columns are overwritten whenever the row is reused.
        For i = 0 To 39999
            vp_arPrdBalFwdAry(i, 0) = ""
            vp_arPrdBalFwdAry(i, 1) = ""
            vp_arPrdBalFwdAry(i, 12) = ""
        Next i
        Dim l_InNo As String = ""
        Dim l_Desc As String = ""
        Dim l_Amount As Decimal = 0
        Dim l_AmtPaid As Decimal = 0
        Dim l_DiscAmt As Decimal = 0
        Dim l_CashID As String = ""
        Dim f_DisFromPrevYr As Boolean = False
        '==============get CUSTOMER NO from TABLE
        For Each row As System.Data.DataRow In vl_Invoice.Rows
            If row("c_shipno") = "Z0000Z" And Mid(row("c_terms"), 1, 3) = "00Z" Then
                If row("c_dteship") >= vl_From_Date And row("c_dteship") <= vl_To_Date Then
                    l_InNo = Trim(row("c_custno"))
                    For i = 0 To 39999
                        If vp_arPrdBalFwdAry(i, 0) = "" Then
                            l_Index = i
                            Exit For
                        End If
                    Next i
                    vp_arPrdBalFwdAry(l_Index, 0) = l_InNo
                    vp_arPrdBalFwdAry(l_Index, 1) = row("c_invno")
                    vp_arPrdBalFwdAry(l_Index, 2) = ""
                    l_Desc = "Sales - " & Trim(row("c_terms"))
                    If Not IsDBNull(row("c_ponum")) Then
                        l_Desc = Trim(l_Desc) & ", Ref: " & Trim(row("c_ponum"))
                    End If
                    ' Descriptions are cut to 65 characters.
                    If Len(l_Desc) > 65 Then l_Desc = Mid(l_Desc, 1, 65)
                    vp_arPrdBalFwdAry(l_Index, 3) = l_Desc
                    vp_arPrdBalFwdAry(l_Index, 4) = row("c_dteship").ToShortDateString
                    ' If c_totsale cannot be parsed, TryParse sets l_Amount to 0, so the line
                    ' shows "0.00".
                    Decimal.TryParse(row("c_totsale"), l_Amount)
                    ' N2 keeps two decimals and adds group separators, so 1234.5 is stored as
                    ' "1,234.50".
                    vp_arPrdBalFwdAry(l_Index, 5) = Format(l_Amount, "N2")
                    vp_arPrdBalFwdAry(l_Index, 6) = "0.00"
                    vp_arPrdBalFwdAry(l_Index, 7) = "0.00"
                    vp_arPrdBalFwdAry(l_Index, 8) = l_InNo
                    vp_arPrdBalFwdAry(l_Index, 9) = "S"
                    vp_arPrdBalFwdAry(l_Index, 10) = "NONE" 'CashID
                    vp_arPrdBalFwdAry(l_Index, 11) = Format(l_Amount, "N2")
                End If
            End If
        Next
        '==============get CUSTOMER NO from INVOICE
        Call InvoiceTableAdapter.FillByShipDate(OrdersDataSet.Invoice, vl_From_Date.AddDays(-1))
        Call p_ProGressBar(False, "(2) Updating Balance Forward Statement Data...", 6)

        '===============================================================
        For Each billingRow As Object In vl_Billing.Rows
            l_Cnt = l_Cnt + 1
            vp_Waitcnt += 1
            ' Each time the counter reaches the wait product, a modal SysTimeOut dialog is shown
            ' and the counter resets. If f_ReturnValuesL(9, 1) is then true, the loop stops, and
            ' the lines already added stay in the array.
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using MessageForm As SysTimeOut = New SysTimeOut
                    MessageForm.TopLevel = True
                    MessageForm.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then Exit For
                Call Main.p_ProGressBar(False, "(3) Updating Balance Forward - Processed: " & Trim(l_Cnt) & " of " & Trim(l_TotCount), 1)
            End If
            l_InNo = Trim(billingRow.c_custno)
            For Each row As System.Data.DataRow In vl_Invoice.Rows
                If row("c_custno") = l_InNo Then
                    If row("c_dteship") >= vl_From_Date And row("c_dteship") <= vl_To_Date Then
                        For i = 0 To 39999
                            If vp_arPrdBalFwdAry(i, 0) = "" Then
                                l_Index = i
                                Exit For
                            End If
                        Next i
                        vp_arPrdBalFwdAry(l_Index, 0) = l_InNo
                        vp_arPrdBalFwdAry(l_Index, 1) = row("c_invno")
                        vp_arPrdBalFwdAry(l_Index, 2) = ""
                        ' For these sales, the description uses characters 5 to 29 of the terms
                        ' and a "PO -" suffix.
                        l_Desc = "Sales - " & Trim(Mid(row("c_terms"), 5, 25))
                        If Not IsDBNull(row("c_ponum")) Then
                            l_Desc = Trim(l_Desc) & ", PO - " & Trim(row("c_ponum"))
                        End If
                        If Len(l_Desc) > 65 Then l_Desc = Mid(l_Desc, 1, 65)
                        vp_arPrdBalFwdAry(l_Index, 3) = l_Desc
                        vp_arPrdBalFwdAry(l_Index, 4) = row("c_dteship").ToShortDateString
                        Decimal.TryParse(row("c_totsale"), l_Amount)
                        vp_arPrdBalFwdAry(l_Index, 5) = Format(l_Amount, "N2")
                        vp_arPrdBalFwdAry(l_Index, 6) = "0.00"
                        vp_arPrdBalFwdAry(l_Index, 7) = "0.00"
                        vp_arPrdBalFwdAry(l_Index, 8) = l_InNo
                        vp_arPrdBalFwdAry(l_Index, 9) = "S"
                        vp_arPrdBalFwdAry(l_Index, 10) = "NONE" 'CashID
                        vp_arPrdBalFwdAry(l_Index, 11) = Format(l_Amount, "N2")
                    End If
                End If
            Next
            '==============get CUSTOMER NO from MASTER RETURN
            For Each row As System.Data.DataRow In vl_Master.Rows
                If row("c_custno") = l_InNo Then
                    If row("c_dteship") >= vl_From_Date And row("c_dteship") <= vl_To_Date Then
                        If row("c_typeorder") = "R" Then
                            For i = 0 To 39999
                                If vp_arPrdBalFwdAry(i, 0) = "" Then
                                    l_Index = i
                                    Exit For
                                End If
                            Next i
                            vp_arPrdBalFwdAry(l_Index, 0) = l_InNo
                            vp_arPrdBalFwdAry(l_Index, 1) = row("c_invno")
                            vp_arPrdBalFwdAry(l_Index, 2) = ""
                            l_Desc = "Return - " & Trim(Mid(row("c_terms"), 5, 25))
                            If Not IsDBNull(row("c_ponum")) Then
                                l_Desc = Trim(l_Desc) & ", PO - " & Trim(row("c_ponum"))
                            End If
                            If Len(l_Desc) > 65 Then l_Desc = Mid(l_Desc, 1, 65)
                            vp_arPrdBalFwdAry(l_Index, 3) = l_Desc
                            vp_arPrdBalFwdAry(l_Index, 4) = row("c_dteship").ToShortDateString
                            vp_arPrdBalFwdAry(l_Index, 5) = "0.00"
                            Decimal.TryParse(row("c_totsale"), l_Amount)
                            vp_arPrdBalFwdAry(l_Index, 6) = Format(l_Amount, "N2")
                            vp_arPrdBalFwdAry(l_Index, 7) = "0.00"
                            vp_arPrdBalFwdAry(l_Index, 8) = l_InNo
                            vp_arPrdBalFwdAry(l_Index, 9) = "R"
                            vp_arPrdBalFwdAry(l_Index, 10) = "NONE" 'CashID
                            vp_arPrdBalFwdAry(l_Index, 11) = Format(l_Amount, "N2")
                        End If
                    End If
                End If
            Next
            '==============get CUSTOMER NO from PAYMENT
            For Each row As System.Data.DataRow In vl_Payment.Rows
                If row("c_custno") = l_InNo Then
                    If row("c_dtepaid") >= vl_From_Date And row("c_dtepaid") <= vl_To_Date Then
                        Dim l_ChkType As String = "1234678"
                        Dim l_SInfoTwo As String = Mid(row("c_type"), 3, 1)
                        If f_IsThisCharPresent(l_ChkType, l_SInfoTwo) Then
                            For i = 0 To 39999
                                If vp_arPrdBalFwdAry(i, 0) = "" Then
                                    l_Index = i
                                    Exit For
                                End If
                            Next i
                            l_CashID = Trim(row("c_cashid"))
                            vp_arPrdBalFwdAry(l_Index, 0) = l_InNo
                            vp_arPrdBalFwdAry(l_Index, 1) = ""
                            vp_arPrdBalFwdAry(l_Index, 2) = row("c_refno")
                            l_Desc = "Credit - " & Trim(row("c_type"))
                            l_Desc = Trim(l_Desc) & ", Ref: " & Trim(row("c_refno"))
                            ' Each c_arcode adds its own suffix. Any other code leaves the
                            ' description without one.
                            If row("c_arcode") = "P" Then
                                l_Desc = Trim(l_Desc) & ", Payment"
                            End If
                            If row("c_arcode") = "C" Then
                                l_Desc = Trim(l_Desc) & ", Credit Memo"
                            End If
                            If row("c_arcode") = "V" Then
                                l_Desc = Trim(l_Desc) & ", Reverse"
                            End If
                            If row("c_arcode") = "Y" Then
                                l_Desc = Trim(l_Desc) & ", Voided"
                            End If
                            If row("c_arcode") = "W" Then
                                l_Desc = Trim(l_Desc) & ", WriteOff"
                            End If
                            If row("c_arcode") = "O" Then
                                l_Desc = Trim(l_Desc) & ", CashOut"
                            End If
                            If Len(l_Desc) > 65 Then l_Desc = Mid(l_Desc, 1, 65)
                            vp_arPrdBalFwdAry(l_Index, 3) = l_Desc
                            vp_arPrdBalFwdAry(l_Index, 4) = row("c_dtepaid").ToShortDateString
                            vp_arPrdBalFwdAry(l_Index, 5) = "0.00"
                            Decimal.TryParse(row("c_amtpaid"), l_AmtPaid)
                            ' Payments are stored as negative values, so 100 paid appears as
                            ' "-100.00" in columns 6 and 11.
                            l_AmtPaid = l_AmtPaid * -1
                            vp_arPrdBalFwdAry(l_Index, 6) = Format(l_AmtPaid, "N2")
                            vp_arPrdBalFwdAry(l_Index, 7) = "0.00"
                            vp_arPrdBalFwdAry(l_Index, 8) = l_InNo
                            vp_arPrdBalFwdAry(l_Index, 9) = "P"
                            vp_arPrdBalFwdAry(l_Index, 10) = l_CashID 'CashID
                            vp_arPrdBalFwdAry(l_Index, 11) = Format(l_AmtPaid, "N2")
                            '==============get DISCOUNTS from DISTRIBUTION
                            Call DistributionTableAdapter.FillByCashID(OrdersDataSet.Distribution, l_CashID, l_InNo)
                            l_DiscAmt = 0
                            For Each distRow As Object In vl_Distribution.Rows
                                If Trim(distRow.c_cashid) = l_CashID And Trim(distRow.c_custno) = l_InNo Then
                                    Decimal.TryParse(distRow.c_discamt, l_AmtPaid)
                                    l_DiscAmt = l_DiscAmt + l_AmtPaid
                                End If
                            Next
                            ' l_AmtPaid was reused as a scratch value in the sum above, so
                            ' c_amtpaid is parsed again. Example: 98 paid with 2 discount gives
                            ' column 6 "-98.00", column 7 "-2.00" and column 11 "-100.00".
                            If l_DiscAmt <> 0 Then
                                l_DiscAmt = l_DiscAmt * -1
                                vp_arPrdBalFwdAry(l_Index, 7) = Format(l_DiscAmt, "N2")
                                Decimal.TryParse(row("c_amtpaid"), l_AmtPaid)
                                l_AmtPaid = l_AmtPaid * -1
                                l_DiscAmt = l_DiscAmt + l_AmtPaid
                                vp_arPrdBalFwdAry(l_Index, 11) = Format(l_DiscAmt, "N2")
                            End If
                        End If
                    End If
                End If
            Next
            '==============get DISCOUNTS from DISTRIBUTION RECORD FROM INVOICE
            Call DistributionTableAdapter.FillByCustNoDisc(OrdersDataSet.Distribution, "0.00", l_InNo, vl_From_Date.AddDays(-1))
            f_DisFromPrevYr = False
            l_DiscAmt = 0
            For Each row As System.Data.DataRow In vl_Distribution.Rows
                If row("c_custno") = l_InNo Then
                    If row("c_dtepaid") >= vl_From_Date And row("c_dtepaid") <= vl_To_Date Then

                        Call f_ReturnStrDate(False, row("c_dtepaid"))
                        Decimal.TryParse(row("c_discamt"), l_AmtPaid)

                        ' A discount counts as coming from an earlier period unless a Payment row
                        ' with the same customer and cash ID is dated on or after the start date.
                        f_DisFromPrevYr = True
                        If l_AmtPaid <> 0 Then
                            l_CashID = Trim(row("c_cashid"))
                            'If it records found, then this is not from previous year
                            For Each row2 As Object In vl_Payment.Rows
                                If row2.c_custno = l_InNo AndAlso row2.c_cashid = l_CashID AndAlso row2.c_dtepaid >= vl_From_Date Then
                                    f_DisFromPrevYr = False
                                    Exit For
                                End If
                            Next
                            If f_DisFromPrevYr = True Then
                                l_DiscAmt = l_DiscAmt + l_AmtPaid
                            End If
                        End If
                    End If
                End If
            Next
            ' All such earlier-period discounts for the customer are summed into one line.
            ' Example: discounts of 3 and 2 give "-5.00" in columns 7 and 11. The line has type
            ' "P", cash ID "NONE" and the date v_StrToDayDate.
            If l_DiscAmt <> 0 Then
                For i = 0 To 39999
                    If vp_arPrdBalFwdAry(i, 0) = "" Then
                        l_Index = i
                        Exit For
                    End If
                Next i

                l_CashID = "NONE"
                vp_arPrdBalFwdAry(l_Index, 0) = l_InNo
                vp_arPrdBalFwdAry(l_Index, 1) = ""
                vp_arPrdBalFwdAry(l_Index, 2) = "Discounts"
                l_Desc = "Discounts Applied From Previous Periods"
                vp_arPrdBalFwdAry(l_Index, 3) = l_Desc
                vp_arPrdBalFwdAry(l_Index, 4) = v_StrToDayDate
                vp_arPrdBalFwdAry(l_Index, 5) = "0.00"
                l_DiscAmt = l_DiscAmt * -1
                vp_arPrdBalFwdAry(l_Index, 6) = "0.00"
                vp_arPrdBalFwdAry(l_Index, 7) = Format(l_DiscAmt, "N2")
                vp_arPrdBalFwdAry(l_Index, 8) = l_InNo
                vp_arPrdBalFwdAry(l_Index, 9) = "P"
                vp_arPrdBalFwdAry(l_Index, 10) = l_CashID 'CashID
                vp_arPrdBalFwdAry(l_Index, 11) = Format(l_DiscAmt, "N2")
            End If
        Next
        Call p_ProGressBar(False, "(4) Updating Balance Forward Statement Data...", 6)
        ' Invoice is cleared and refilled from the clone, so after this method it holds the same
        ' rows as before.
        OrdersDataSet.Invoice.Clear()
        OrdersDataSet.Invoice.Merge(OrdersDataSetClone.Tables("Invoice"))

    End Sub

    ''' <summary>
    ''' Numbers every array line for one customer, continuing after the highest stored key. It reads
    ''' the key from PrdBalC_keyidTextBox after the binding source is sorted by c_keyid and moved to
    ''' its last row. Characters 7 to 12 of that text give the last number. If it cannot be parsed,
    ''' the number becomes 0 and numbering starts at 2.
    ''' </summary>
    Private Sub PostPrdBalFwdID(ByRef v_CustNo As String)
        Dim vl_CustNo As String = Trim(v_CustNo)
        PrdBalFwdTableAdapter.FillByCustNo(CustomerDataSet.PrdBalFwd, vl_CustNo)
        PrdBalFwdBindingSource.Sort = "c_keyid"
        PrdBalFwdBindingSource.MoveLast()
        Dim vl_Next_Item_No As Int16 = Nothing
        Int16.TryParse(Mid(PrdBalC_keyidTextBox.Text, 7, 6), vl_Next_Item_No)
        vl_Next_Item_No = vl_Next_Item_No + 1
        Dim vl_TempNo As String = ""
        Dim vl_StrLen As Int16 = 0
        Dim k As Int32
        For k = 0 To 39999
            ' The scan stops at the first empty row, which works because SubUpdStatement fills
            ' rows contiguously from 0.
            If Trim(vp_arPrdBalFwdAry(k, 0)) = "" Then Exit For
            If vp_arPrdBalFwdAry(k, 0) = vl_CustNo Then
                ' A sequence never starts below 2.
                If vl_Next_Item_No = 1 Then vl_Next_Item_No = 2
                vl_TempNo = vl_Next_Item_No
                ' Example: 15 becomes "00000015" with length 8, and Mid from position 3 gives
                ' "000015", which is appended to the customer number. The changed column 0 no
                ' longer equals the bare customer number, so a row is never numbered twice. Column
                ' 12 marks the row as "Done".
                vl_TempNo = "000000" & Trim(vl_TempNo)
                vl_StrLen = Len(Trim(vl_TempNo))
                vp_arPrdBalFwdAry(k, 0) = vl_CustNo & Mid(vl_TempNo, vl_StrLen - 5, 6)
                vp_arPrdBalFwdAry(k, 12) = "Done"
                vl_Next_Item_No = vl_Next_Item_No + 1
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

End Class
