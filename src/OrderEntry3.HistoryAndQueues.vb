Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one history row to vp_arHistoryAry and queues the matching journal entries for an
    ''' invoice, payment or return, or resets both with "Empty"; each posting opens with an "M" call
    ''' to f_SetJournalEntry followed by "S" calls, and PostHistoryID must run afterwards to give
    ''' the new rows their keys.
    ''' </summary>
    Private Sub PostInvHistory(ByRef v_DoWhat As String)
        Dim vHistInc As Integer = 0
        ' Finds the first free row; if all 100 rows are taken, vHistInc stays 0 and row 0 is
        ' written over.
        For vLC As Integer = 0 To 99
            If Not (vp_arHistoryAry(vLC, 0) = "") Then
            Else
                vHistInc = vLC
                Exit For
            End If
        Next

        ' Trimmed so padded values still match; a value matching none of these cases adds nothing.
        Select Case Trim(v_DoWhat)
            Case "Empty"
                ' Only columns 0 and 12 are cleared: column 0 empty is enough to mark a row free,
                ' and clearing column 12 drops any "Done" flag left from the previous numbering.
                For vLC = 0 To 99
                    vp_arHistoryAry(vLC, 0) = ""
                    vp_arHistoryAry(vLC, 12) = ""
                Next
                'clear all arrays
                Call Main.f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")

            ' An invoice row carries the total sale in column 5 and zero in columns 6, 7 and 11.
            Case "Invoice"
                vp_arHistoryAry(vHistInc, 0) = C_custnoTextBox.Text
                vp_arHistoryAry(vHistInc, 1) = C_invnoTextBox.Text
                vp_arHistoryAry(vHistInc, 2) = ""

                vp_arHistoryAry(vHistInc, 3) = "SALES, Terms - " & Trim(C_termsComboBox.Text)
                vp_arHistoryAry(vHistInc, 4) = C_dteshipDateTimePicker.Value.ToShortDateString
                vp_arHistoryAry(vHistInc, 5) = C_totsaleTextBox.Text
                vp_arHistoryAry(vHistInc, 6) = "0.00"
                vp_arHistoryAry(vHistInc, 7) = "0.00"
                vp_arHistoryAry(vHistInc, 8) = C_custnoTextBox.Text
                vp_arHistoryAry(vHistInc, 9) = C_userspTextBox.Text
                vp_arHistoryAry(vHistInc, 10) = "NONE"
                vp_arHistoryAry(vHistInc, 11) = "0.00"
                'create history transactions array for invoicing transaction

                Call Main.f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                Dim vStrDate As String = DeclareSystemVar.v_StrToDayDate
                Dim vPrevControlMemo As String = "SALES, Terms - " & Trim(C_termsComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & C_userspTextBox.Text
                Dim vControlMemo As String = C_custnoTextBox.Text & ", SO:" & C_invnoTextBox.Text & " - " & Trim(C_companyTextBox.Text)
                Dim vAmount As String = ""
                Dim vRef As String = C_invnoTextBox.Text

                'GL Entry 1 Accounts Receivable
                If C_inhouseCheckBox.CheckState = CheckState.Unchecked Then
                    vAmount = C_totsaleTextBox.Text
                    ' Debits the full total sale to A/R key "0"; the sales, freight and tax
                    ' credits below together make up the other side.
                    Call Main.f_SetJournalEntry("M", vp_GLprogCode, "A", "0", vRef, vAmount, vStrDate, vControlMemo, "D")
                    'GL Entry 4 Sales
                    vControlMemo = C_custnoTextBox.Text & ", SO:" & C_invnoTextBox.Text & " - " & Trim(C_userspTextBox.Text)
                    vAmount = C_subtotalTextBox.Text
                    ' Credits the merchandise subtotal to sales key "0"; from here on the memo
                    ' ends with the salesperson rather than the company.
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "0", vRef, vAmount, vStrDate, vControlMemo, "C")
                    'GL Entry 4 Sales Freight
                    Dim vFreight As Decimal = 0.0
                    Dim vTemp4thDec As Decimal = 0.0
                    ' Decimal.TryParse leaves 0 on unparsable text, so a blank freight box posts
                    ' no freight line.
                    Decimal.TryParse(C_shipamtTextBox.Text, vFreight)
                    Decimal.TryParse(C_ups4TextBox.Text, vTemp4thDec)
                    ' Splits freight between two credit lines: shipping 25.00 with 3.50 in
                    ' C_ups4TextBox gives 21.50 to key "1" and 3.50 to key "2".
                    vFreight = vFreight - vTemp4thDec
                    ' Skipped when the separate portion equals or exceeds the shipping amount,
                    ' leaving only the key "2" line.
                    If CType(vFreight, Double) > 0 Then
                        vAmount = vFreight.ToString("N2")
                        Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "1", vRef, vAmount, vStrDate, vControlMemo, "C")
                    End If
                    If CType(vTemp4thDec, Double) > 0 Then
                        vAmount = vTemp4thDec.ToString("N2")
                        Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "2", vRef, vAmount, vStrDate, vControlMemo, "C")
                    End If
                    'GL Entry Sales Tax
                    Dim vSalesTaxAmt As Decimal = 0.0
                    Decimal.TryParse(C_sltaxTextBox.Text, vSalesTaxAmt)
                    ' Tax is credited only when positive, so a tax-exempt sale writes no tax line.
                    If vSalesTaxAmt > 0 Then
                        vAmount = vSalesTaxAmt.ToString("N2")
                        Call Main.f_SetJournalEntry("S", vp_GLprogCode, "T", "0", vRef, vAmount, vStrDate, vControlMemo, "C")
                    End If
                End If
                'GL Entry 6 Cost of Goods Sold 
                vAmount = C_costTextBox.Text
                ' Cost of goods is debited to key "4" and the same amount credited to key "6", so
                ' this pair always nets to zero whether or not the invoice is in-house.
                Call Main.f_SetJournalEntry(If(C_inhouseCheckBox.CheckState = CheckState.Unchecked, "S", "M"), vp_GLprogCode, "W", "4", vRef, vAmount, vStrDate, vControlMemo, "D")
                'GL Entry 5 Inventory 
                Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "6", vRef, vAmount, vStrDate, vControlMemo, "C")

            Case "Payment"
                ' Distribution keys are the cash id followed by "0001"; positioning on that row
                ' makes C_DistdiscamtTextBox show the discount taken on this payment.
                Dim vCode As String = Trim(CashC_cashidTextBox.Text) & "0001"
                DistributionBindingSource.Position = DistributionBindingSource.Find("c_keyid", vCode)
                'run distribution for 2nd key find

                Dim vFindUnApplyAmt As Decimal = 0.0
                Dim vPayOnDosc As Decimal = 0.0
                Decimal.TryParse(C_DistdiscamtTextBox.Text, vPayOnDosc)
                'set test for Possible Discount Payment = 0.00

                Decimal.TryParse(CashC_amtpaidTextBox.Text, vFindUnApplyAmt)
                '"CreditAR" is created and depend on it being a Negative Value to be added to the Open Balance, so convert. 
                vFindUnApplyAmt = vFindUnApplyAmt * -(1)

                ' A positive discount of 2.00 is stored as -2.00 in column 7; a zero discount
                ' stays 0.00.
                If CType(vPayOnDosc, Double) > 0 Then
                    vPayOnDosc = vPayOnDosc * -1
                    'convert if Greater than 0 for history purposes
                End If

                'values to write to History file array
                vp_arHistoryAry(vHistInc, 0) = CashC_custnoTextBox.Text
                vp_arHistoryAry(vHistInc, 1) = ""
                vp_arHistoryAry(vHistInc, 2) = CashC_refnoTextBox.Text
                vp_arHistoryAry(vHistInc, 3) = "PAYMENT, Type - " & Trim(CashC_typeComboBox.Text)
                vp_arHistoryAry(vHistInc, 4) = CashC_dtepaidDateTimePicker.Value.ToShortDateString
                vp_arHistoryAry(vHistInc, 5) = "0.00"
                vp_arHistoryAry(vHistInc, 6) = vFindUnApplyAmt.ToString("N2")
                vp_arHistoryAry(vHistInc, 7) = vPayOnDosc.ToString("N2")
                vp_arHistoryAry(vHistInc, 8) = CashC_custnoTextBox.Text
                vp_arHistoryAry(vHistInc, 9) = CashC_useridTextBox.Text
                vp_arHistoryAry(vHistInc, 10) = CashC_cashidTextBox.Text
                vp_arHistoryAry(vHistInc, 11) = "0.00"
                'add record to array


                Dim vLessExcQty5Amt As Decimal = 0.0
                ' Both values are parsed again because the copies above were negated for history;
                ' the journal entries below need them positive.
                Decimal.TryParse(C_DistdiscamtTextBox.Text, vPayOnDosc)
                Decimal.TryParse(CashC_amtpaidTextBox.Text, vFindUnApplyAmt)
                'set values to payment and discount

                Decimal.TryParse(CashC_openbalTextBox.Text, vLessExcQty5Amt)
                'bring in Invoices UnApplied Qty 5 amount, for the Open Balance of the Invoice

                Call Main.f_ReturnStrDate(True, CashC_dtepaidDateTimePicker.Value)
                Dim vStrDate As String = DeclareSystemVar.v_StrToDayDate
                Dim vPrevControlMemo As String = "PAYMENT, Type - " & Trim(CashC_typeComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
                vPrevControlMemo = C_custnoTextBox.Text & ", PAY:" & C_invnoTextBox.Text & " - " & Trim(C_companyTextBox.Text)
                Dim vAmount As String = vFindUnApplyAmt.ToString("N2")
                Dim vRef As String = CashC_refnoTextBox.Text
                ' Cash maps to key "1" and check to key "2"; any other type is treated as a card
                ' and keyed by the first three characters of the card name, with "7" when no
                ' prefix matches.
                Dim vControlAcct As String = Trim(CashC_typeComboBox.Text)
                Dim vKey2 As String = ""
                If vControlAcct = "001,Cash" Then
                    vKey2 = "1"
                End If
                If vControlAcct = "002,Check" Then
                    vKey2 = "2"
                End If
                If vKey2 = "" Then
                    vKey2 = "7"
                    If Mid(CashC_cardnameTextBox.Text, 1, 3) = "001" Then
                        vKey2 = "4" 'Visa
                    End If
                    If Mid(CashC_cardnameTextBox.Text, 1, 3) = "002" Then
                        vKey2 = "3" 'MasterCard
                    End If
                    If Mid(CashC_cardnameTextBox.Text, 1, 3) = "003" Then
                        vKey2 = "6" 'Discover
                    End If
                    If Mid(CashC_cardnameTextBox.Text, 1, 3) = "004" Then
                        vKey2 = "5" 'Amex
                    End If
                End If
                ' Debits the full amount paid to the payment account chosen by vKey2.
                Call Main.f_SetJournalEntry("M", vp_GLprogCode, "P", vKey2, vRef, vAmount, vStrDate, vPrevControlMemo, "D")

                vPrevControlMemo = C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
                
                ' The discount is debited to A/R key "1" only when one was taken.
                If CType(vPayOnDosc, Double) > 0 Then
                    vAmount = vPayOnDosc.ToString("N2")
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "1", vRef, vAmount, vStrDate, vPrevControlMemo, "D")
                End If
                'Step 2 of 3

                vFindUnApplyAmt = vFindUnApplyAmt + vPayOnDosc - vLessExcQty5Amt
                'this is the critical strip out the older Qty5 Amt from this Payment

                vAmount = vFindUnApplyAmt.ToString("N2")
                Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "0", vRef, vAmount, vStrDate, vPrevControlMemo, "C")
                'Step 3 of 3

                If CType(vLessExcQty5Amt, Double) > 0 Then
                    vAmount = vLessExcQty5Amt.ToString("N2")
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "3", vRef, vAmount, vStrDate, vPrevControlMemo, "C")
                    'paying amount applied in Qty 5 (old) amount not in A/R control
                End If

                ' The debit and credit below use the same amount, so they move it from A/R key "0"
                ' to key "6" without unbalancing the entry.
                If CType(vp_6252Amt, Double) > 0 Then
                    vAmount = vp_6252Amt.ToString("N2")
                    vPrevControlMemo = C_custnoTextBox.Text & ", 4250 Over/Under, " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "0", vRef, vAmount, vStrDate, vPrevControlMemo, "D") 'UnApply Exist A/R Control account
                    vPrevControlMemo = C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "6", vRef, vAmount, vStrDate, vPrevControlMemo, "C") '4250 Gain On big discount
                End If

            ' A return row holds the invoice number as the reference in column 2 and the
            ' C_ibalTextBox value in column 6.
            Case "Return"
                'values to write to History file array
                vp_arHistoryAry(vHistInc, 0) = C_custnoTextBox.Text
                vp_arHistoryAry(vHistInc, 1) = ""
                vp_arHistoryAry(vHistInc, 2) = C_invnoTextBox.Text
                Dim vMemo As String = ""
                ' The note is cut to its first 34 characters to fit the history description.
                vMemo = Mid(CashC_noteTextBox.Text, 1, 34)
                vp_arHistoryAry(vHistInc, 3) = "RETURN Credit - " & Trim(vMemo)
                vp_arHistoryAry(vHistInc, 4) = C_dteshipDateTimePicker.Value.ToShortDateString
                vp_arHistoryAry(vHistInc, 5) = "0.00"
                vp_arHistoryAry(vHistInc, 6) = C_ibalTextBox.Text
                vp_arHistoryAry(vHistInc, 7) = "0.00"
                vp_arHistoryAry(vHistInc, 8) = C_custnoTextBox.Text
                vp_arHistoryAry(vHistInc, 9) = CashC_useridTextBox.Text
                vp_arHistoryAry(vHistInc, 10) = CashC_cashidTextBox.Text
                vp_arHistoryAry(vHistInc, 11) = "0.00"
                'add record to array

                Dim vRef As String = ""
                Dim vControlMemo As String = ""

                Call Main.f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                Dim vStrDate As String = DeclareSystemVar.v_StrToDayDate
                vControlMemo = "SALES RETURN - " & Trim(CashC_noteTextBox.Text) & " - " & C_custnoTextBox.Text & ", " & C_userspTextBox.Text
                vControlMemo = C_custnoTextBox.Text & ", RT:" & C_invnoTextBox.Text & " - " & Trim(C_companyTextBox.Text)
                vRef = C_invnoTextBox.Text
                Dim vAmount As Decimal = 0.0
                Decimal.TryParse(C_subtotalTextBox.Text, vAmount)
                ' Return amounts are entered negative; example: subtotal -50.00 becomes 50.00
                ' debited to sales key "3".
                vAmount = vAmount * -1
                'no discount, converted to Positive
                Call Main.f_SetJournalEntry("M", vp_GLprogCode, "W", "3", vRef, vAmount.ToString("N2"), vStrDate, vControlMemo, "D") 'forces credit
                'GL Entry 4 Sales
                vControlMemo = C_custnoTextBox.Text & ", " & C_userspTextBox.Text
                vControlMemo = C_custnoTextBox.Text & ", RT:" & C_invnoTextBox.Text & " - " & Trim(C_userspTextBox.Text)
                'GL Entry 4 Sales Freight
                Dim vTemp4thDec As Decimal = 0.0
                ' vAmount is reused for freight, and both freight figures are made positive so the
                ' split works whatever sign they were entered with: -25.00 and -3.50 post 21.50 to
                ' key "1" and 3.50 to key "2".
                Decimal.TryParse(C_shipamtTextBox.Text, vAmount)
                Decimal.TryParse(C_ups4TextBox.Text, vTemp4thDec)
                If vAmount < 0 Then
                    vAmount = vAmount * -1
                End If
                If vTemp4thDec < 0 Then
                    vTemp4thDec = vTemp4thDec * -1
                End If
                vAmount = vAmount - vTemp4thDec
                If vAmount > 0 Then
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "1", vRef, vAmount.ToString("N2"), vStrDate, vControlMemo, "D") 'forces credit but left over -
                End If
                If vTemp4thDec > 0 Then
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "2", vRef, vTemp4thDec.ToString("N2"), vStrDate, vControlMemo, "D") 'temp4th -/+? return on
                End If
                'GL Entry Sales Tax
                Dim vSalesTaxAmt As Decimal = 0.0
                Decimal.TryParse(C_sltaxTextBox.Text, vSalesTaxAmt)
                ' Tax is likewise made positive and debited back only when non-zero.
                If vSalesTaxAmt < 0 Then
                    vSalesTaxAmt = vSalesTaxAmt * -1
                End If
                If vSalesTaxAmt > 0 Then
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "T", "0", vRef, vSalesTaxAmt.ToString("N2"), vStrDate, vControlMemo, "D") 'forces credit and -
                End If
                'GL Entry 1 Accounts Receivable
                Dim vARAmt As Decimal = 0.0
                ' The receivable credit is the absolute total sale, posted to A/R key "3" where an
                ' invoice debits key "0".
                Decimal.TryParse(C_totsaleTextBox.Text, vARAmt)
                If vARAmt < 0 Then
                    vARAmt = vARAmt * -1
                End If
                Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "3", vRef, vARAmt.ToString("N2"), vStrDate, vControlMemo, "C")
                'GL Entry 6 Cost of Goods Sold 
                Decimal.TryParse(C_costTextBox.Text, vARAmt)
                If vARAmt < 0 Then
                    vARAmt = vARAmt * -1
                End If
                Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "6", vRef, vARAmt.ToString("N2"), vStrDate, vControlMemo, "D") 'forces credit
                'GL Entry 5 Inventory 
                Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vRef, vARAmt.ToString("N2"), vStrDate, vControlMemo, "C") 'forces debit

        End Select
    End Sub
    ''' <summary>
    ''' Gives every unnumbered history row for one customer a six-digit key following the highest
    ''' key already stored for that customer.
    ''' </summary>
    Private Sub PostHistoryID(ByRef v_CustNo As String)
        Dim vInvNo As String = Trim(v_CustNo)
        ' Only the History rows of this customer are loaded, so the last row after sorting holds
        ' the customer's highest key.
        HistoryTableAdapter.FillByCustNo(CustomerDataSet.History, vInvNo)
        HistoryBindingSource.Sort = "c_keyid"
        HistoryBindingSource.MoveLast()
        'get last keyid = value shown

        Dim vOldKeyID As String = Mid(HistoryC_keyidTextBox.Text, 7, 6)
        Dim vNewKeyID As Integer = 0
        ' With no history or a non-numeric key the parse leaves 0, so numbering starts at 000001.
        Integer.TryParse(vOldKeyID, vNewKeyID)
        vNewKeyID = vNewKeyID + 1
        Dim vKeyNum As String = ""
        Dim vKeyLength As Short = 0
        ' Rows already numbered no longer equal the bare customer number, so calling this again
        ' leaves them alone.
        For vLC As Integer = 0 To 99
            If vp_arHistoryAry(vLC, 0) = vInvNo Then
                vKeyNum = vNewKeyID
                ' Zero-padding, then taking the last six characters: 42 becomes "00000042", length
                ' 8, and Mid from position 3 gives "000042".
                vKeyNum = "000000" & Trim(vKeyNum)
                vKeyLength = Len(Trim(vKeyNum))
                vp_arHistoryAry(vLC, 0) = vInvNo & Mid(vKeyNum, vKeyLength - 5, 6)
                vp_arHistoryAry(vLC, 12) = "Done"
                'system will loop thru subreport until 1 line is Equal to "Done" will not print that repeatedly
                vNewKeyID = vNewKeyID + 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes the history lines staged in vp_arHistoryAry as new History rows. Lines not yet keyed
    ''' get their key from PostHistoryID first (customer number plus the next 6-digit sequence,
    ''' column 12 "Done"); PostHistoryID refills History for each customer, so the rows are added
    ''' only once every line is keyed, and only the lines keyed here, so none is added twice. The
    ''' rows are saved with the caller's UpdateAll of CustomerDataSet.
    ''' </summary>
    Private Sub SubUpdateHistory()
        'In vp_arHistoryAry: 0-KeyId (CustNo until keyed) , 1-InvNo , 2-RefNo , 3-Description , 4-TranDate , 5-Debit , 6-Credit
        ' 7-DiscAmt , 8-CustNo , 9-TypeCode , 10-CashId , 11-Balance , 12-Done
        Dim vLastRow As Integer = UBound(vp_arHistoryAry, 1)
        Dim vNewKey(vLastRow) As Boolean
        Dim vLoopCtr As Integer
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            vNewKey(vLoopCtr) = (vp_arHistoryAry(vLoopCtr, 12) <> "Done")
        Next
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            If vp_arHistoryAry(vLoopCtr, 12) <> "Done" Then
                ' Keys every line of this customer at once.
                Dim cCustNo As String = vp_arHistoryAry(vLoopCtr, 0)
                PostHistoryID(cCustNo)
            End If
        Next
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            If vNewKey(vLoopCtr) And vp_arHistoryAry(vLoopCtr, 12) = "Done" Then
                Dim v_DR As DataRow = CustomerDataSet.History.NewRow()
                v_DR("c_keyid") = vp_arHistoryAry(vLoopCtr, 0)
                v_DR("c_invno") = vp_arHistoryAry(vLoopCtr, 1)
                v_DR("c_refno") = vp_arHistoryAry(vLoopCtr, 2)
                v_DR("c_descrip") = vp_arHistoryAry(vLoopCtr, 3)
                v_DR("c_trandte") = CDate(vp_arHistoryAry(vLoopCtr, 4))
                v_DR("c_debit") = vp_arHistoryAry(vLoopCtr, 5)
                v_DR("c_credit") = vp_arHistoryAry(vLoopCtr, 6)
                v_DR("c_discamt") = vp_arHistoryAry(vLoopCtr, 7)
                v_DR("c_custno") = vp_arHistoryAry(vLoopCtr, 8)
                v_DR("c_typecode") = vp_arHistoryAry(vLoopCtr, 9)
                v_DR("c_cashid") = vp_arHistoryAry(vLoopCtr, 10)
                v_DR("c_balance") = vp_arHistoryAry(vLoopCtr, 11)
                CustomerDataSet.History.Rows.Add(v_DR)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the print queue from the deleted codes flagged "Yes" and opens the order printing
    ''' dialog only when at least one order was queued.
    ''' </summary>
    Private Sub SubPrtOrders()

        vp_IsManualPrt = False

        ' The first 50 print slots are cleared so codes from an earlier run are not printed again.
        For vLc As Integer = 0 To 49
            v_cPrtOrderNumCodes(vLc) = ""
        Next

        ' The mode is fixed at "W", so vIsEasyPrint depends only on how f_IsThisCharPresent treats
        ' "WBC" and "W".
        Dim vMode As String = "W"

        ' Fifty source slots feed fifty print slots, so every flagged code finds an empty slot;
        ' each is written as the order number, " - ", then the two trailing characters.
        For vLC1 As Integer = 50 To 99
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vLC1)) Then
                If Mid(vp_DeletedCodes(vLC1), 9, 3) = "Yes" Then
                    For vLC2 As Integer = 0 To 49
                        If ValidationUtilities.f_IsStringEmpty(v_cPrtOrderNumCodes(vLC2)) Then
                            v_cPrtOrderNumCodes(vLC2) = Mid(vp_DeletedCodes(vLC1), 1, 8) & " - " & Mid(vp_DeletedCodes(vLC1), 12, 2)
                            Exit For
                        End If
                    Next
                End If
            End If
        Next

        If Not ValidationUtilities.f_IsStringEmpty(v_cPrtOrderNumCodes(0)) Then

            Dim vIsEasyPrint As Boolean = False
            If Main.f_IsThisCharPresent("WBC", vMode) Then
                vIsEasyPrint = True
            End If
            ' The Using block disposes the dialog once ShowDialog returns.
            Using vForm As New PrtOrders
                vForm.ReceiveVars(vIsEasyPrint)
                vForm.TopLevel = True
                vForm.ShowDialog()
            End Using
        End If

    End Sub
    Private Sub CmdPrtQue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrtQue.Click
        Call SubPrtOrders()
    End Sub
    ''' <summary>
    ''' Having a handler attached keeps the grid from raising its own error dialog; the standard
    ''' grid message is shown with an OK button instead.
    ''' </summary>
    Private Sub AnyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ShipMentDataGridView.DataError
        v_Msg = v_DataGridMessage : v_MsgIcon = 3
        Call p_GetOkOnly()
        Exit Sub
    End Sub
    Private Sub LinkShipLabels_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShipLabels.LinkClicked
        ' Mode "S" is passed with the trimmed invoice number and the first three characters of the
        ' user name and company number.
        Dim vDo As String = "S"

        Dim vInvNum As String = Trim(C_invnoTextBox.Text)

        Dim vUser As String = Mid(DeclareSystemVar.v_UserSelName, 1, 3)
        Dim vComp As String = Mid(DeclareSystemVar.v_CompNo, 1, 3)
        Using vForm As New CustomReports.DotPrtLabels
            vForm.ReceiveVars(vInvNum, vDo, vUser, vComp)
            vForm.TopLevel = True
            vForm.ShowDialog()
        End Using

        Exit Sub

    End Sub
    ''' <summary>
    ''' Works on v_cInventoryUpdAry, 500 rows by 10 columns: "Empty" clears it, "AddCode" appends a
    ''' row, and "Update" hands the queued rows to OrderUpdates, retrying while it reports failure.
    ''' </summary>
    Private Sub f_SetInvtItemAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String, ByVal cItemKey As String, ByVal cValue1 As String, ByVal cValue2 As String, ByVal cValue3 As String, ByVal cValue4 As String, ByVal cUpdCode2 As String, ByVal cUpdCode3 As String)
        Dim cInc As Integer = 0
        ' Finds the first row with an empty column 0; if all 500 are used, cInc stays 0 and row 0
        ' is overwritten.
        For cLC = 0 To 499
            If v_cInventoryUpdAry(cLC, 0) = "" Then
                cInc = cLC
                Exit For
            End If
        Next

        Select Case Trim(cDoWhat)
            Case "Empty"
                For cLC = 0 To 499
                    v_cInventoryUpdAry(cLC, 0) = ""
                    v_cInventoryUpdAry(cLC, 1) = ""
                    v_cInventoryUpdAry(cLC, 2) = ""
                    v_cInventoryUpdAry(cLC, 3) = ""
                    v_cInventoryUpdAry(cLC, 4) = ""
                    v_cInventoryUpdAry(cLC, 5) = ""
                    v_cInventoryUpdAry(cLC, 6) = ""
                    v_cInventoryUpdAry(cLC, 7) = ""
                    v_cInventoryUpdAry(cLC, 8) = ""
                    v_cInventoryUpdAry(cLC, 9) = ""
                Next
            Case "AddCode"
                v_cInventoryUpdAry(cInc, 0) = cUpdCode
                v_cInventoryUpdAry(cInc, 1) = cItemKey
                v_cInventoryUpdAry(cInc, 2) = cValue1
                v_cInventoryUpdAry(cInc, 3) = cValue2
                v_cInventoryUpdAry(cInc, 4) = cValue3
                v_cInventoryUpdAry(cInc, 5) = cValue4
                v_cInventoryUpdAry(cInc, 6) = cUpdCode2
                v_cInventoryUpdAry(cInc, 7) = cUpdCode3
                ' Column 9 is marked "U" for each added row, and column 8 is left as it was.
                v_cInventoryUpdAry(cInc, 9) = "U"
            Case "Update"
                ' Nothing is attempted when no row has been queued.
                If Not ValidationUtilities.f_IsStringEmpty(v_cInventoryUpdAry(0, 0)) Then
                    ' Allows six attempts: slot 8 is reset to "GOOD" before each dialog, and any
                    ' result other than "NOGOOD" ends the loop.
                    For vLC As Short = 0 To 5
                        Call Main.p_PassValuesC(8, "GOOD")
                        Using vForm As New OrderUpdates
                            vForm.ReceiveVars("UpdItems", Date.Now(), NoAry)
                            vForm.TopLevel = True
                            vForm.ShowDialog()
                        End Using
                        If Not Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                            Exit For
                        End If
                        If vLC < 5 Then
                            v_Msg = "Unable to update Inventory Items, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                            v_MsgIcon = 3
                            Call p_GetYesNo()
                            If v_ans = "No" Then
                                Exit For
                            End If
                        Else
                            ' Shown only after the sixth failed attempt.
                            v_Msg = "Unable to update one or more Inventory Items, you should record this transaction... Please contact System Administrator..."
                            v_MsgIcon = 1
                            Call p_GetOkOnly()
                        End If
                    Next
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Walks every detail row and queues a lost-sales entry with code "3" for each row belonging to
    ''' the given invoice.
    ''' </summary>
    Private Sub SubLostSales(ByVal cInvNo As String)
        DetailsBindingSource.MoveFirst()

        ' With no detail rows the upper bound is -1 and the loop does not run.
        Dim vItemsInDetailsRecNum As Integer = DetailsBindingSource.Count - 1
        For vLC1 As Integer = 0 To vItemsInDetailsRecNum
            ' The text box is bound to DetailsBindingSource, so it shows the invoice number of the
            ' row that MoveNext has just made current.
            If Trim(DetailC_invnoTextBox.Text) = Trim(cInvNo) Then
                Call f_SetLostSalesAryUpd("AddCode", "3")
            End If
            DetailsBindingSource.MoveNext()
        Next
        ' Returns to the first row so the screen does not stay on the last detail row after the
        ' scan.
        DetailsBindingSource.MoveFirst()
    End Sub

    ''' <summary>
    ''' The lost-sales queue for this screen's current line (Main.p_SetLostSalesAryUpd).
    ''' </summary>
    Private Sub f_SetLostSalesAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        p_SetLostSalesAryUpd(cDoWhat, cUpdCode, DetailsBindingSource, DetailC_discid6TextBox, OrdersDataSet.LostSales)
    End Sub
End Class
