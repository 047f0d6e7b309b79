Imports Microsoft.Reporting.WinForms
Imports EvmeRel.Main
Imports ValidationUtilities
Imports CustomReports.prClass

Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' v_DoWhat picks the action: "Empty" resets the history rows and the journal, "Invoice",
    ''' "Payment" and "Return" each append one history row and post their ledger lines, and any
    ''' other value does nothing.
    ''' </summary>
    Private Sub PostInvHistory(ByRef v_DoWhat As String)
        Dim ix As Integer, SubIndex As Integer
        Dim cMemo As String
        Dim cTotSale As String, cCustNo As String, cCustNm As String, [cDate] As String
        Dim cNetSale As Decimal, cItemCost As Decimal
        Dim cShipC As Decimal, cUPSamt As Decimal, cTaxAmt As Decimal
        Dim cInvNo As String, cCRKey As String, cTemp As String

        ' Finds the first free row. If all 100 rows are in use, SubIndex stays 0 and the new
        ' record overwrites row 0.
        SubIndex = 0
        For ix = 0 To 99
            If vp_arHistoryAry(ix, 0) = "" Then
                SubIndex = ix
                Exit For
            End If
        Next

        Select Case Trim(v_DoWhat)
            ' Only columns 0 and 12 are cleared, because column 0 alone decides whether a row is
            ' free and every append rewrites columns 0 to 11. The "E" call with every flag "N" is
            ' the journal's reset path.
            Case "Empty"
                For ix = 0 To 99
                    vp_arHistoryAry(ix, 0) = ""
                    vp_arHistoryAry(ix, 12) = ""
                Next
                f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
                Exit Sub
            ' An empty Case lets "Invoice" continue to the code after End Select, while the other
            ' cases jump to their labels or exit.
            Case "Invoice"
            Case "Payment"
                GoTo PostPayment
            Case "Return"
                GoTo PostReturn
            Case Else
                Exit Sub
        End Select

        vp_arHistoryAry(SubIndex, 0) = C_custnoTextBox.Text
        vp_arHistoryAry(SubIndex, 1) = C_invnoTextBox.Text
        vp_arHistoryAry(SubIndex, 2) = ""
        vp_arHistoryAry(SubIndex, 3) = "SALES, Terms - " & Trim(C_termsComboBox.Text)
        vp_arHistoryAry(SubIndex, 4) = C_dteshipDateTimePicker.Value.ToShortDateString
        vp_arHistoryAry(SubIndex, 5) = C_totsaleTextBox.Text
        vp_arHistoryAry(SubIndex, 6) = "0.00"
        vp_arHistoryAry(SubIndex, 7) = "0.00"
        vp_arHistoryAry(SubIndex, 8) = C_custnoTextBox.Text
        vp_arHistoryAry(SubIndex, 9) = C_userspTextBox.Text
        vp_arHistoryAry(SubIndex, 10) = "NONE"
        vp_arHistoryAry(SubIndex, 11) = "0.00"

        ' f_ReturnStrDate returns its text through v_StrToDayDate, so that variable must be read
        ' right after this call, before anything else changes it.
        f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
        [cDate] = v_StrToDayDate

        cMemo = "SALES, Terms - " & Trim(C_termsComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & C_userspTextBox.Text
        cTemp = ""
        cInvNo = C_invnoTextBox.Text
        ' In-house orders skip the receivable debit and the sales, freight and tax credits, and
        ' post only the cost pair below. For other orders the lines balance only when total sale
        ' equals subtotal plus shipping plus tax. Example: subtotal 100.00, shipping 12.00, tax
        ' 6.00 and total 118.00 give a 118.00 debit against 100.00 + 12.00 + 6.00 in credits.
        If C_inhouseCheckBox.CheckState = CheckState.Unchecked Then
            'Invoice details
            cTemp = C_totsaleTextBox.Text
            f_SetJournalEntry("M", vp_GLprogCode, "A", "0", cInvNo, cTemp, [cDate], cMemo, "D")

            cMemo = C_custnoTextBox.Text & ", " & C_userspTextBox.Text
            cTemp = C_subtotalTextBox.Text
            f_SetJournalEntry("S", vp_GLprogCode, "W", "0", cInvNo, cTemp, [cDate], cMemo, "C")

            cShipC = 0
            cUPSamt = 0
            ' Decimal.TryParse yields 0 for blank or unreadable text, so a missing amount counts
            ' as zero and its line is skipped.
            Decimal.TryParse(C_shipamtTextBox.Text, cShipC)
            Decimal.TryParse(C_ups4TextBox.Text, cUPSamt)
            ' The UPS part is split out of shipping. Example: shipping 12.00 and UPS 4.00 post
            ' 8.00 on line "1" and 4.00 on line "2". If UPS is larger than shipping, only the UPS
            ' line is posted.
            cShipC = cShipC - cUPSamt
            If cShipC > 0 Then
                ' "N2" follows the current culture and adds group separators, so 1234.5 is passed
                ' as "1,234.50".
                cTemp = cShipC.ToString("N2")
                f_SetJournalEntry("S", vp_GLprogCode, "W", "1", cInvNo, cTemp, [cDate], cMemo, "C")
            End If

            If cUPSamt > 0 Then
                cTemp = cUPSamt.ToString("N2")
                f_SetJournalEntry("S", vp_GLprogCode, "W", "2", cInvNo, cTemp, [cDate], cMemo, "C")
            End If

            cTaxAmt = 0
            Decimal.TryParse(C_sltaxTextBox.Text, cTaxAmt)
            If cTaxAmt > 0 Then
                cTemp = cTaxAmt.ToString("N2")
                f_SetJournalEntry("S", vp_GLprogCode, "T", "0", cInvNo, cTemp, [cDate], cMemo, "C")
            End If
        End If

        cTemp = C_costTextBox.Text
        f_SetJournalEntry(If(C_inhouseCheckBox.CheckState = CheckState.Unchecked, "S", "M"), vp_GLprogCode, "W", "4", cInvNo, cTemp, [cDate], cMemo, "D")

        f_SetJournalEntry("S", vp_GLprogCode, "W", "6", cInvNo, cTemp, [cDate], cMemo, "C")

        Exit Sub
        '-------------------------------------------------------------------------
PostPayment:
        ' The distribution row key is the cash id followed by "0001". Positioning the binding
        ' source there makes C_DistdiscamtTextBox show that row's discount.
        cCRKey = Trim(CashC_cashidTextBox.Text) & "0001"
        DistributionBindingSource.Position = DistributionBindingSource.Find("c_keyid", cCRKey)

        Dim cOpenBal As Decimal, cCashAmt As Decimal, cDiscAmt As Decimal
        cCashAmt = 0
        cDiscAmt = 0
        Decimal.TryParse(C_DistdiscamtTextBox.Text, cDiscAmt)
        Decimal.TryParse(CashC_amtpaidTextBox.Text, cCashAmt)
        ' The history row stores money received as a negative amount. For example, a 100.00
        ' payment with a 2.00 discount is recorded as "-100.00" and "-2.00".
        cCashAmt = cCashAmt * -1

        If cDiscAmt > 0 Then
            cDiscAmt = cDiscAmt * -1
        End If

        vp_arHistoryAry(SubIndex, 0) = CashC_custnoTextBox.Text
        vp_arHistoryAry(SubIndex, 1) = ""
        vp_arHistoryAry(SubIndex, 2) = CashC_refnoTextBox.Text
        vp_arHistoryAry(SubIndex, 3) = "PAYMENT, Type - " & Trim(CashC_typeComboBox.Text)
        vp_arHistoryAry(SubIndex, 4) = CashC_dtepaidDateTimePicker.Value.ToShortDateString
        vp_arHistoryAry(SubIndex, 5) = "0.00"
        vp_arHistoryAry(SubIndex, 6) = cCashAmt.ToString("N2")
        vp_arHistoryAry(SubIndex, 7) = cDiscAmt.ToString("N2")
        vp_arHistoryAry(SubIndex, 8) = CashC_custnoTextBox.Text
        vp_arHistoryAry(SubIndex, 9) = CashC_useridTextBox.Text
        vp_arHistoryAry(SubIndex, 10) = CashC_cashidTextBox.Text
        vp_arHistoryAry(SubIndex, 11) = "0.00"

        cOpenBal = 0
        ' Parsing again restores the positive cash and discount values for the journal, because
        ' the history copies above were negated.
        Decimal.TryParse(C_DistdiscamtTextBox.Text, cDiscAmt)
        Decimal.TryParse(CashC_amtpaidTextBox.Text, cCashAmt)
        Decimal.TryParse(CashC_openbalTextBox.Text, cOpenBal)

        f_ReturnStrDate(True, CashC_dtepaidDateTimePicker.Value)
        [cDate] = v_StrToDayDate
        cMemo = "PAYMENT, Type - " & Trim(CashC_typeComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
        cTemp = cCashAmt.ToString("N2")

        cInvNo = CashC_refnoTextBox.Text
        cCRKey = ""
        ' Cash maps to key "1" and check to "2". Any other type is treated as a card, where the
        ' first three characters of the card name choose keys "3" to "6", and "7" is used when no
        ' prefix matches.
        Select Case Trim(CashC_typeComboBox.Text)
            Case "001,Cash"
                cCRKey = "1"
            Case "002,Check"
                cCRKey = "2"
        End Select
        If cCRKey = "" Then
            cCRKey = "7"
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "001" Then cCRKey = "4"
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "002" Then cCRKey = "3"
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "003" Then cCRKey = "6"
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "004" Then cCRKey = "5"
        End If
        f_SetJournalEntry("M", vp_GLprogCode, "P", cCRKey, cInvNo, cTemp, [cDate], cMemo, "D")

        cMemo = C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
        If cDiscAmt > 0 Then
            cTemp = cDiscAmt.ToString("N2")
            f_SetJournalEntry("S", vp_GLprogCode, "A", "1", cInvNo, cTemp, [cDate], cMemo, "D")
        End If

        ' The receivable credit is cash plus discount minus the open balance, and the open balance
        ' is credited separately on line "3". Example: paid 100.00, discount 2.00 and open balance
        ' 30.00 give credits of 72.00 and 30.00, which balance the 100.00 and 2.00 debits.
        cCashAmt = (cCashAmt + cDiscAmt) - cOpenBal
        cTemp = cCashAmt.ToString("N2")
        f_SetJournalEntry("S", vp_GLprogCode, "A", "0", cInvNo, cTemp, [cDate], cMemo, "C")

        If cOpenBal > 0 Then
            cTemp = cOpenBal.ToString("N2")
            f_SetJournalEntry("S", vp_GLprogCode, "A", "3", cInvNo, cTemp, [cDate], cMemo, "C")
        End If

        ' The extra debit on "A" "0" and credit on "A" "6" are always equal, so this pair never
        ' changes the entry's balance.
        If vp_6252Amt > 0 Then
            cTemp = vp_6252Amt.ToString("N2")
            cMemo = "4250 Over/Under - " & C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
            f_SetJournalEntry("S", vp_GLprogCode, "A", "0", cInvNo, cTemp, [cDate], cMemo, "D")

            cMemo = C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
            f_SetJournalEntry("S", vp_GLprogCode, "A", "6", cInvNo, cTemp, [cDate], cMemo, "C")
        End If

        Exit Sub
        '-------------------------------------------------------------------------
PostReturn:
        vp_arHistoryAry(SubIndex, 0) = C_custnoTextBox.Text
        vp_arHistoryAry(SubIndex, 1) = ""
        vp_arHistoryAry(SubIndex, 2) = C_invnoTextBox.Text
        ' Only the first 34 characters of the note go into the history description. The journal
        ' memo below uses the full note.
        cMemo = Mid(CashC_noteTextBox.Text, 1, 34)
        vp_arHistoryAry(SubIndex, 3) = "RETURN Credit - " & Trim(cMemo)
        vp_arHistoryAry(SubIndex, 4) = C_dteshipDateTimePicker.Value.ToShortDateString
        vp_arHistoryAry(SubIndex, 5) = "0.00"
        vp_arHistoryAry(SubIndex, 6) = C_ibalTextBox.Text
        vp_arHistoryAry(SubIndex, 7) = "0.00"
        vp_arHistoryAry(SubIndex, 8) = C_custnoTextBox.Text
        vp_arHistoryAry(SubIndex, 9) = CashC_useridTextBox.Text
        vp_arHistoryAry(SubIndex, 10) = CashC_cashidTextBox.Text
        vp_arHistoryAry(SubIndex, 11) = "0.00"

        Dim cCrMemoAmt As Decimal

        cTemp = ""
        f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
        [cDate] = v_StrToDayDate
        cMemo = "SALES RETURN - " & Trim(CashC_noteTextBox.Text) & " - " & C_custnoTextBox.Text & ", " & C_userspTextBox.Text
        cInvNo = C_invnoTextBox.Text
        cCrMemoAmt = 0
        ' Unlike the amounts after it, which are forced positive, the subtotal is simply negated.
        ' A return subtotal of -50.00 posts a 50.00 debit, and 50.00 would post -50.00.
        Decimal.TryParse(C_subtotalTextBox.Text, cCrMemoAmt)
        cCrMemoAmt = cCrMemoAmt * -1
        cTemp = cCrMemoAmt.ToString("N2")
        f_SetJournalEntry("M", vp_GLprogCode, "W", "3", cInvNo, cTemp, [cDate], cMemo, "D")

        cMemo = C_custnoTextBox.Text & ", " & C_userspTextBox.Text
        ' cCrMemoAmt is reused for shipping. A failed parse resets it to 0, so no earlier value
        ' carries over.
        Decimal.TryParse(C_shipamtTextBox.Text, cCrMemoAmt)
        Dim cShipAmt As Decimal
        cShipAmt = 0
        Decimal.TryParse(C_ups4TextBox.Text, cShipAmt)
        If cCrMemoAmt < 0 Then cCrMemoAmt = cCrMemoAmt * -1
        If cShipAmt < 0 Then cShipAmt = cShipAmt * -1
        ' The split works on absolute values. Example: shipping -12.00 and UPS -4.00 post 8.00 on
        ' line "1" and 4.00 on line "2", the reverse of the invoice credits.
        cCrMemoAmt = cCrMemoAmt - cShipAmt

        If cCrMemoAmt > 0 Then
            cTemp = cCrMemoAmt.ToString("N2")
            f_SetJournalEntry("S", vp_GLprogCode, "W", "1", cInvNo, cTemp, [cDate], cMemo, "D")
        End If

        If cShipAmt > 0 Then
            cTemp = cShipAmt.ToString("N2")
            f_SetJournalEntry("S", vp_GLprogCode, "W", "2", cInvNo, cTemp, [cDate], cMemo, "D")
        End If

        cTaxAmt = 0
        Decimal.TryParse(C_sltaxTextBox.Text, cTaxAmt)
        If cTaxAmt < 0 Then cTaxAmt = cTaxAmt * -1
        If cTaxAmt > 0 Then
            cTemp = cTaxAmt.ToString("N2")
            f_SetJournalEntry("S", vp_GLprogCode, "T", "0", cInvNo, cTemp, [cDate], cMemo, "D")
        End If

        cCrMemoAmt = 0
        Decimal.TryParse(C_totsaleTextBox.Text, cCrMemoAmt)
        If cCrMemoAmt < 0 Then cCrMemoAmt = cCrMemoAmt * -1
        cTemp = cCrMemoAmt.ToString("N2")
        f_SetJournalEntry("S", vp_GLprogCode, "A", "3", cInvNo, cTemp, [cDate], cMemo, "C")

        ' The cost pair is the reverse of the invoice: debit line "6" and credit line "4", both
        ' the absolute cost.
        Decimal.TryParse(C_costTextBox.Text, cCrMemoAmt)
        If cCrMemoAmt < 0 Then cCrMemoAmt = cCrMemoAmt * -1
        cTemp = cCrMemoAmt.ToString("N2")
        f_SetJournalEntry("S", vp_GLprogCode, "W", "6", cInvNo, cTemp, [cDate], cMemo, "D")

        f_SetJournalEntry("S", vp_GLprogCode, "W", "4", cInvNo, cTemp, [cDate], cMemo, "C")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Gives every unnumbered history row for this customer a key made of the customer number and a
    ''' six-digit sequence that continues from the highest key already in History.
    ''' </summary>
    Private Sub PostHistoryID(ByRef v_CustNo As String)
        Dim ix As Integer
        Dim cCustNo As String
        Dim iHistoryID As Integer
        Dim cTemp As String
        Dim iWork As Short

        cCustNo = Trim(v_CustNo)
        ' Loading only this customer's history and sorting by key puts the highest key on the last
        ' row. MoveLast makes that the current row read through HistoryC_keyidTextBox.
        HistoryTableAdapter.FillByCustNo(CustomerDataSet.History, cCustNo)
        HistoryBindingSource.Sort = "c_keyid"
        HistoryBindingSource.MoveLast()
        iHistoryID = 0
        ' Characters 7 to 12 of the key are read as the sequence, which matches only a
        ' six-character customer prefix. With no rows or unreadable text the sequence starts at 0,
        ' so the first new key ends in 000001.
        Integer.TryParse(Mid(HistoryC_keyidTextBox.Text, 7, 6), iHistoryID)
        iHistoryID = iHistoryID + 1

        cTemp = ""
        iWork = 0
        For ix = 0 To 99
            ' Rows that are already numbered no longer equal the bare customer number, so a second
            ' call does not renumber them.
            If vp_arHistoryAry(ix, 0) = cCustNo Then
                cTemp = iHistoryID
                ' Pads with six zeros and keeps the last six characters. Example: 42 becomes
                ' "00000042", its length is 8, and Mid from position 3 gives "000042".
                cTemp = "000000" & Trim(cTemp)
                iWork = Len(Trim(cTemp))
                vp_arHistoryAry(ix, 0) = cCustNo & Mid(cTemp, iWork - 5, 6)
                vp_arHistoryAry(ix, 12) = "Done"
                iHistoryID = iHistoryID + 1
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
    ''' Builds the back-order print list from vp_DeletedCodes slots 50 to 99 and shows the PrtOrders
    ''' dialog only when at least one order was found.
    ''' </summary>
    Private Sub SubPrtOrders()

        vp_IsManualPrt = False

        For ix = 0 To 49
            v_cPrtOrderNumCodes(ix) = ""
        Next

        For ix = 50 To 99
            If Not f_IsStringEmpty(vp_DeletedCodes(ix)) Then
                ' Codes hold the order number in characters 1 to 8, "Yes" in 9 to 11 for a back
                ' order, and a two-character code in 12 to 13. For example, "12345678Yes01" is
                ' listed as "12345678 - 01".
                If Mid(vp_DeletedCodes(ix), 9, 3) = "Yes" Then
                    'order# plus CO is b/o
                    For iy = 0 To 49
                        ' Each flagged code takes the next empty print slot. Once all 50 slots are
                        ' full, further codes are not listed.
                        If f_IsStringEmpty(v_cPrtOrderNumCodes(iy)) Then
                            v_cPrtOrderNumCodes(iy) = Mid(vp_DeletedCodes(ix), 1, 8) & " - " & Mid(vp_DeletedCodes(ix), 12, 2)
                            Exit For
                        End If
                    Next
                End If
            End If
        Next

        If Not f_IsStringEmpty(v_cPrtOrderNumCodes(0)) Then
            Dim cIsManualPrt As Boolean = False
            Using PromptManualPrt = New PrtOrders
                PromptManualPrt.ReceiveVars(cIsManualPrt)
                PromptManualPrt.TopLevel = True
                PromptManualPrt.ShowDialog()
            End Using
        End If

    End Sub

    Private Sub CmdPrtQue_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdPrtQue.Click
        SubPrtOrders()

    End Sub

    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog with the program's OK-only
    ''' message, using icon 3.
    ''' </summary>
    Private Sub AnyDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles ShipMentDataGridView.DataError
        '================================================================
        v_Msg = v_DataGridMessage
        v_MsgIcon = 3
        Call p_GetOkOnly()
        '================================================================
    End Sub

    Private Sub LinkShipLabels_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkShipLabels.LinkClicked
        ' The trimmed invoice number and "S" are passed to PrintLabels, which is shown modally and
        ' disposed when closed.
        Dim cInvNo = Trim(C_invnoTextBox.Text)

        Using DetailLabelPrintForm As New CustomReports.PrintLabels
            DetailLabelPrintForm.ReceiveVars(cInvNo, "S")
            DetailLabelPrintForm.TopLevel = True
            DetailLabelPrintForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Keeps the pending inventory updates in v_cInventoryUpdAry, which has 500 rows by 10 columns.
    ''' "Empty" clears it, "AddCode" appends a row, and "Update" hands the whole list to
    ''' OrderUpdates.
    ''' </summary>
    Private Sub f_SetInvtItemAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String, ByVal cItemKey As String, ByVal cValue1 As String, ByVal cValue2 As String, ByVal cValue3 As String, ByVal cValue4 As String, ByVal cUpdCode2 As String, ByVal cUpdCode3 As String)
        Dim ix As Integer, SubIndex As Integer

        ' Same free-row search as the history rows: when all 500 rows are used, row 0 is
        ' overwritten.
        SubIndex = 0
        For ix = 0 To 499
            If v_cInventoryUpdAry(ix, 0) = "" Then
                SubIndex = ix
                Exit For
            End If
        Next

        Select Case Trim(cDoWhat)
            Case "Empty"
                For ix = 0 To 499
                    v_cInventoryUpdAry(ix, 0) = ""
                    v_cInventoryUpdAry(ix, 1) = ""
                    v_cInventoryUpdAry(ix, 2) = ""
                    v_cInventoryUpdAry(ix, 3) = ""
                    v_cInventoryUpdAry(ix, 4) = ""
                    v_cInventoryUpdAry(ix, 5) = ""
                    v_cInventoryUpdAry(ix, 6) = ""
                    v_cInventoryUpdAry(ix, 7) = ""
                    v_cInventoryUpdAry(ix, 8) = ""
                    v_cInventoryUpdAry(ix, 9) = ""
                Next
                Exit Sub
            Case "AddCode"
            Case "Update"
                GoTo UpdateItems
            Case Else
                Exit Sub
        End Select

        ' Column 8 is not written here, and column 9 is always set to "U".
        v_cInventoryUpdAry(SubIndex, 0) = cUpdCode
        v_cInventoryUpdAry(SubIndex, 1) = cItemKey
        v_cInventoryUpdAry(SubIndex, 2) = cValue1
        v_cInventoryUpdAry(SubIndex, 3) = cValue2
        v_cInventoryUpdAry(SubIndex, 4) = cValue3
        v_cInventoryUpdAry(SubIndex, 5) = cValue4
        v_cInventoryUpdAry(SubIndex, 6) = cUpdCode2
        v_cInventoryUpdAry(SubIndex, 7) = cUpdCode3
        v_cInventoryUpdAry(SubIndex, 9) = "U"
        Exit Sub
        '-------------------------------------------------------------------------
UpdateItems:
        ' AddCode fills rows from 0 upward, so an empty row 0 means there is nothing to update.
        If Not f_IsStringEmpty(v_cInventoryUpdAry(0, 0)) Then
            Dim iTries As Short
            ' Up to six attempts are made. Before each one, value slot 8 is reset to "GOOD", and
            ' the form reports a failure by leaving "NOGOOD" there. Any other result ends the
            ' loop, and after the sixth failure an OK-only message is shown.
            For iTries = 0 To 5
                p_PassValuesC(8, "GOOD")
                Using UpdateItemsForm As New OrderUpdates
                    UpdateItemsForm.ReceiveVars("UpdItems", Date.Now, NoAry)
                    UpdateItemsForm.TopLevel = True
                    UpdateItemsForm.ShowDialog()
                End Using
                If Trim(f_ReturnValuesC(8, 1)) <> "NOGOOD" Then
                    Exit For
                End If
                If iTries < 5 Then
                    v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                    v_MsgIcon = 3
                    Call p_GetYesNo()
                    If v_ans = "No" Then Exit For
                Else
                    v_Msg = "Unable to update one or more Inventory Items, you should record this transaction... Please contact System Administrator..."
                    v_MsgIcon = 1
                    Call p_GetOkOnly()
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Moves through every detail row and reads DetailC_invnoTextBox for the current row. Each row
    ''' whose invoice matches adds one lost-sales entry with code "3". The list is left on its first
    ''' row afterward.
    ''' </summary>
    Private Sub SubLostSales(ByVal cInvNo As String)
        DetailsBindingSource.MoveFirst()
        For ix As Integer = 0 To DetailsBindingSource.Count - 1
            If Trim(DetailC_invnoTextBox.Text) = Trim(cInvNo) Then
                f_SetLostSalesAryUpd("AddCode", "3")
            End If
            DetailsBindingSource.MoveNext()
        Next
        DetailsBindingSource.MoveFirst()
    End Sub

    ''' <summary>
    ''' The lost-sales queue for this screen's current line (Main.p_SetLostSalesAryUpd).
    ''' </summary>
    Private Sub f_SetLostSalesAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        p_SetLostSalesAryUpd(cDoWhat, cUpdCode, DetailsBindingSource, DetailC_discid6TextBox, OrdersDataSet.LostSales)
    End Sub

    ''' <summary>
    ''' Keeps kit keys in vp_DeletedCodes slots 600 to 699. "Empty" clears those slots, and
    ''' "AddCode" stores the trimmed invoice number joined to the trimmed item number, for example
    ''' "1001" and "AB12" become "1001AB12". Any other v_SetID changes nothing.
    ''' </summary>
    Private Sub f_SetUpKits(ByVal v_SetID As String, ByVal v_InvNo As String, ByVal v_ItemNo As String)
        Dim cKitKey As String

        If v_SetID = "Empty" Then
            For ix As Integer = 600 To 699
                vp_DeletedCodes(ix) = ""
            Next
            Exit Sub
        End If

        cKitKey = Trim(v_InvNo) & Trim(v_ItemNo)
        If v_SetID = "AddCode" Then
            Dim IsNewKit As Boolean = True
            For ix As Integer = 600 To 699
                ' A key already present is not added again. If all 100 slots are full, a new key
                ' is not stored.
                If Not f_IsStringEmpty(vp_DeletedCodes(ix)) AndAlso Trim(vp_DeletedCodes(ix)) = cKitKey Then
                    IsNewKit = False
                    Exit For
                End If
            Next
            If IsNewKit Then
                For ix As Integer = 600 To 699
                    If f_IsStringEmpty(vp_DeletedCodes(ix)) Then
                        vp_DeletedCodes(ix) = cKitKey
                        Exit Sub
                    End If
                Next
            End If
        End If
    End Sub

End Class
