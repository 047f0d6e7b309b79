Partial Public Class EditOrders
    Inherits Form

#Region "Start of Methods"
    ''' <summary>
    ''' Passes the terms text in shared slot 20 and runs OrderUpdates modally in "Terms" mode, then
    ''' reads the day count back from slot 23. It adds that count to the confirm date for type "C"
    ''' orders and to the required date for all others. For example, a confirm date plus 30 days
    ''' gives a due date 30 days later, written to C_dtedueTextBox.
    ''' </summary>
    Private Sub CalTermsDueDate()
        Dim vLocalIncr As Short = 0
        Dim vDueDate As Date = Date.Now

        ' Slot 20 has to be set before ShowDialog, because the dialog reads it while open.
        p_PassValuesC(20, C_termsComboBox.Text)
        Using Sub32 As New OrderUpdates  'Determine the Terms due date in # of days...
            Sub32.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            Sub32.TopLevel = True
            Sub32.ShowDialog()
        End Using

        ' ShowDialog is modal, so slot 23 already holds the dialog's answer here.
        Dim cNumOfDays As String = f_ReturnValuesC(23, 1)
        Decimal.TryParse(cNumOfDays, vLocalIncr)

        If C_typeorderTextBox.Text = "C" Then
            vDueDate = C_dteconfirmDateTimePicker.Value.AddDays(vLocalIncr)
        Else
            vDueDate = C_dterequireDateTimePicker.Value.AddDays(vLocalIncr)
        End If
        ' f_ReturnStrDate leaves its result in v_StrToDayDate, so that shared field must be read
        ' right after this call and before any other date call overwrites it.
        f_ReturnStrDate(False, vDueDate)
        'MM/DD/YYYY
        C_dtedueTextBox.Text = v_StrToDayDate
    End Sub

    ''' <summary>
    ''' With "Empty", columns 0 and 12 of all 100 history rows are cleared and the journal is reset
    ''' through f_SetJournalEntry("E", ...). With "Invoice", the next free history row is filled
    ''' from the form and the general-ledger lines for the invoice are queued. v_DoWhat is passed
    ''' ByRef but is only read here.
    ''' </summary>
    Private Sub PostInvHistory(ByRef v_DoWhat As String)
        Dim vAvailRow As Integer = 0
        Dim vLoopCtr As Integer

        ' The free row is the first one whose column 0 is empty. If all 100 rows are used,
        ' vAvailRow stays 0 and an invoice overwrites row 0.
        For vLoopCtr = 0 To 99
            If vp_arHistoryAry(vLoopCtr, 0) = "" Then
                vAvailRow = vLoopCtr
                Exit For
            End If
        Next

        ' Trim lets padded action strings still match "Empty" or "Invoice".
        Select Case Trim(v_DoWhat)
            Case "Empty"
                For vLoopCtr = 0 To 99
                    vp_arHistoryAry(vLoopCtr, 0) = "" 'vp_arHistoryAry(0,0) is being used for CustNo, because this CustNo is Maxed out... 
                    ' Column 12 holds the "Done" mark set by PostHistoryID, so clearing it resets
                    ' that state as well.
                    vp_arHistoryAry(vLoopCtr, 12) = ""
                Next
                f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
            Case "Invoice"
                'In vFieldAry: 0-CustNo , 1-InvNo , 2-DatePosted , 3-Description , 4-InvDate , 5-ActAmt , 6-DiscAmt , 7-CrDays , 8-OrigCust 
                ' 9-UserId , 10-OrderType , 11-DiscDueDate ...
                vp_arHistoryAry(vAvailRow, 0) = C_custnoTextBox.Text
                vp_arHistoryAry(vAvailRow, 1) = C_invnoTextBox.Text
                ' Date posted is left blank. Discount amount (6), credit days (7) and column 11
                ' are set to "0.00", and the order type is set to "NONE".
                vp_arHistoryAry(vAvailRow, 2) = ""
                vp_arHistoryAry(vAvailRow, 3) = "SALES, Terms - " & Trim(C_termsComboBox.Text)
                vp_arHistoryAry(vAvailRow, 4) = C_dterequireDateTimePicker.Value.ToShortDateString
                vp_arHistoryAry(vAvailRow, 5) = C_totsaleTextBox.Text
                vp_arHistoryAry(vAvailRow, 6) = "0.00"
                vp_arHistoryAry(vAvailRow, 7) = "0.00"
                vp_arHistoryAry(vAvailRow, 8) = C_custnoTextBox.Text
                vp_arHistoryAry(vAvailRow, 9) = C_userspTextBox.Text
                vp_arHistoryAry(vAvailRow, 10) = "NONE"
                vp_arHistoryAry(vAvailRow, 11) = "0.00"
                ' The required date is formatted into v_StrToDayDate and copied to
                ' cDateForPosting, so every journal line below carries the same posting date.
                f_ReturnStrDate(True, C_dterequireDateTimePicker.Value)

                Dim cDateForPosting As String = v_StrToDayDate
                Dim cDateForPostingStringDesc As String = "SALES, Terms - " & Trim(C_termsComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & C_userspTextBox.Text
                Dim cDateForPostingStringAmt As String = ""
                Dim cInvNo As String = C_invnoTextBox.Text

                ' When in-house is unchecked, the receivable debit and the sales, shipping and tax
                ' credits are posted. When it is checked, only the two cost lines after this block
                ' are posted.
                If C_inhouseCheckBox.CheckState = CheckState.Unchecked Then
                    'Capture merchandize on Receivable...
                    cDateForPostingStringAmt = C_totsaleTextBox.Text
                    ' Debits the full sale total. The last argument marks debit ("D") or credit
                    ' ("C"), and the fourth picks the sub-line.
                    f_SetJournalEntry("M", vp_GLprogCode, "A", "0", cInvNo, cDateForPostingStringAmt, cDateForPosting, cDateForPostingStringDesc, "D")

                    ' The credit lines use a shorter description without the terms text. If
                    ' in-house is checked, the cost lines keep the longer description instead.
                    cDateForPostingStringDesc = C_custnoTextBox.Text & ", " & C_userspTextBox.Text
                    'Capture Merchandize on Sales...
                    cDateForPostingStringAmt = C_subtotalTextBox.Text
                    f_SetJournalEntry("S", vp_GLprogCode, "W", "0", cInvNo, cDateForPostingStringAmt, cDateForPosting, cDateForPostingStringDesc, "C")
                    'Capture Actual Shipping on Sales...
                    Dim cShipAmount As Decimal = 0
                    Dim cUpsAmount As Decimal = 0
                    Dim vTry As Boolean

                    ' TryParse leaves the value at 0 on failure, so a blank or non-numeric box
                    ' counts as no amount.
                    vTry = Decimal.TryParse(C_shipamtTextBox.Text, cShipAmount)
                    vTry = Decimal.TryParse(C_ups4TextBox.Text, cUpsAmount)
                    ' Shipping is posted net of the UPS part. For example, ship 25.00 and UPS
                    ' 10.00 post 15.00 on line "1" and 10.00 on line "2". If UPS exceeds shipping,
                    ' the negative net is not posted.
                    cShipAmount = cShipAmount - cUpsAmount
                    If cShipAmount > 0 Then
                        ' "N2" gives two decimals with group separators, so 1234.5 becomes
                        ' "1,234.50".
                        cDateForPostingStringAmt = cShipAmount.ToString("N2")
                        f_SetJournalEntry("S", vp_GLprogCode, "W", "1", cInvNo, cDateForPostingStringAmt, cDateForPosting, cDateForPostingStringDesc, "C")
                    End If
                    'Capture Actual Ups Expense through Shipment...
                    If cUpsAmount > 0 Then
                        cDateForPostingStringAmt = cUpsAmount.ToString("N2")
                        f_SetJournalEntry("S", vp_GLprogCode, "W", "2", cInvNo, cDateForPostingStringAmt, cDateForPosting, cDateForPostingStringDesc, "C")
                    End If
                    'Capture Sales Tax on Sales...
                    Dim cTaxAmount As Decimal = 0
                    ' Tax is posted only when it parses to a positive amount.
                    vTry = Decimal.TryParse(C_sltaxTextBox.Text, cTaxAmount)
                    If cTaxAmount > 0 Then
                        cDateForPostingStringAmt = cTaxAmount.ToString("N2")
                        f_SetJournalEntry("S", vp_GLprogCode, "T", "0", cInvNo, cDateForPostingStringAmt, cDateForPosting, cDateForPostingStringDesc, "C")
                    End If
                End If
                ' The same cost amount is debited on line "4" and credited on line "6", so the two
                ' lines balance each other. They are posted whether or not the order is in-house.
                cDateForPostingStringAmt = C_costTextBox.Text
                f_SetJournalEntry(If(C_inhouseCheckBox.CheckState = CheckState.Unchecked, "S", "M"), vp_GLprogCode, "W", "4", cInvNo, cDateForPostingStringAmt, cDateForPosting, cDateForPostingStringDesc, "D")
                'Capture Cost of Sales...
                f_SetJournalEntry("S", vp_GLprogCode, "W", "6", cInvNo, cDateForPostingStringAmt, cDateForPosting, cDateForPostingStringDesc, "C")
        End Select
    End Sub

    ''' <summary>
    ''' Loads this customer's history rows sorted by c_keyid and moves to the last row to read the
    ''' highest key. Characters 7-12 of that key hold the sequence number. Every array row whose
    ''' column 0 still equals the bare customer number gets the customer number plus the next
    ''' 6-digit sequence, and column 12 is set to "Done".
    ''' </summary>
    Private Sub PostHistoryID(ByRef v_CustNo As String)
        Dim cSearchCustNo As String = Trim(v_CustNo)
        HistoryTableAdapter.FillByCustNo(Me.CustomerDataSet.History, cSearchCustNo)
        HistoryBindingSource.Sort = "c_keyid"
        HistoryBindingSource.MoveLast()
        Dim vKeyId As Integer = 0
        ' If no history row exists or the text is not numeric, the value stays 0, so numbering
        ' starts at 1.
        Integer.TryParse(Mid(HistC_keyidTextBox.Text, 7, 6), vKeyId)
        vKeyId = vKeyId + 1  'Keeps the last 6-positions which is the seq#
        Dim vNewID As String = ""
        Dim vLen As Short = 0
        For vLoopCtr As Integer = 0 To 99
            ' Rows already renumbered no longer equal the bare customer number, so a second call
            ' skips them.
            If vp_arHistoryAry(vLoopCtr, 0) = cSearchCustNo Then
                vNewID = vKeyId
                ' Worked example: a last key ending in 000041 gives 42. "000000" & "42" is
                ' "00000042", length 8, and Mid from position 3 for 6 characters gives "000042".
                vNewID = "000000" & Trim(vNewID)
                vLen = Len(Trim(vNewID))
                vp_arHistoryAry(vLoopCtr, 0) = cSearchCustNo & Mid(vNewID, vLen - 5, 6)
                vp_arHistoryAry(vLoopCtr, 12) = "Done"
                vKeyId = vKeyId + 1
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
    ''' Builds up to 50 print entries in v_cPrtOrderNumCodes from slots 50-99 of vp_DeletedCodes
    ''' that are flagged "Yes". Depending on the user defaults and the order type, it may add a
    ''' PrintAll or PtCopies marker, then opens PrtOrders modally. cLocalType and cLocalCopies keep
    ''' the values of the last matching entry.
    ''' </summary>
    Private Sub SubPrtOrders()
        Dim cLocalType As String = ""
        Dim cLocalCopies As String
        Dim bRunPrtOrdersFrm As Boolean
        ' The list is cleared first, so entries from a previous print run never carry over.
        For vLoopCtr As Integer = 0 To 49
            'Initialized...
            v_cPrtOrderNumCodes(vLoopCtr) = ""
        Next
        cLocalCopies = ""
        For vLoopCtr As Integer = 50 To 99
            ' Characters 1-8 are the order number, 9-11 the flag, 12 the type and 13 the copies.
            ' For example, "00012345YesC2" becomes "00012345 - C2", with type "C" and copies "2".
            If Not f_IsStringEmpty(vp_DeletedCodes(vLoopCtr)) AndAlso Mid(vp_DeletedCodes(vLoopCtr), 9, 3) = "Yes" Then
                ' Each entry takes the first empty print slot. Once all 50 are used, further
                ' entries are dropped.
                For vLoop2Ctr As Integer = 0 To 49
                    If f_IsStringEmpty(v_cPrtOrderNumCodes(vLoop2Ctr)) Then
                        v_cPrtOrderNumCodes(vLoop2Ctr) = Mid(vp_DeletedCodes(vLoopCtr), 1, 8) & " - " & Mid(vp_DeletedCodes(vLoopCtr), 12, 2)
                        cLocalType = Mid(vp_DeletedCodes(vLoopCtr), 12, 1)
                        cLocalCopies = Mid(vp_DeletedCodes(vLoopCtr), 13, 1)
                        Exit For
                    End If
                Next
            End If
        Next

        ' Nothing prints when character 13 of v_UserDefaults is "N", unless the last entry's type
        ' is "Q".
        If Mid(v_UserDefaults, 13, 1) = "N" And Not cLocalType = "Q" Then
        Else
            'From UserDefaults table, What type of Ordering do we deal with? Full (F) or Quote (Q) System?
            bRunPrtOrdersFrm = False
            ' For type "C", a "PrintAll - C" marker is appended after the order entries.
            If cLocalType = "C" Then
                For vLoop2Ctr As Integer = 0 To 49
                    If f_IsStringEmpty(v_cPrtOrderNumCodes(vLoop2Ctr)) Then
                        v_cPrtOrderNumCodes(vLoop2Ctr) = "PrintAll - " & cLocalType
                        Exit For
                    End If
                Next
                bRunPrtOrdersFrm = True
            End If

            If Not f_IsStringEmpty(v_cPrtOrderNumCodes(0)) Then
                ' For types W, B, A or R, a copies marker such as "PtCopies - W3" is appended.
                If f_IsThisCharPresent("WBAR", cLocalType) Then
                    For vLoop2Ctr As Integer = 0 To 49
                        If f_IsStringEmpty(v_cPrtOrderNumCodes(vLoop2Ctr)) Then
                            v_cPrtOrderNumCodes(vLoop2Ctr) = "PtCopies - " & cLocalType & cLocalCopies
                            Exit For
                        End If
                    Next
                    bRunPrtOrdersFrm = True
                End If
                Using Sub36 As New PrtOrders
                    ' The flag tells PrtOrders whether a marker was appended to the list.
                    Sub36.ReceiveVars(bRunPrtOrdersFrm)
                    Sub36.TopLevel = True
                    Sub36.ShowDialog()
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the shared grid error text with icon 3 in an OK box. It has no Handles clause, so it
    ''' runs only for grids whose DataError is attached to it with AddHandler.
    ''' </summary>
    Private Sub AnyDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
        v_Msg = v_DataGridMessage
        v_MsgIcon = 3
        p_GetOkOnly()
    End Sub

    ''' <summary>
    ''' Manages a 500-row inventory update queue in v_cInventoryUpdAry. "Empty" clears all ten
    ''' columns, "AddCode" fills the first free row and marks it "U", and "Update" runs OrderUpdates
    ''' in "UpdItems" mode up to six times until it stops reporting NOGOOD. AddCode stores its
    ''' arguments in columns 0-7 in call order and leaves column 8 untouched.
    ''' </summary>
    Private Sub f_SetInvtItemAryUpd(ByVal cDoWhat As String,
                                    ByVal cUpdCode As String, ByVal cItemKey As String,
                                    ByVal cValue1 As String, ByVal cValue2 As String, ByVal cValue3 As String, ByVal cValue4 As String,
                                    ByVal cUpdCode2 As String, ByVal cUpdCode3 As String)
        'This procedure populates OnHand and OnOrder fields for UPDATE of Inventory file...
        '  U = 1st 'UP'date Field; 2nd = I for Increment or D for Decrement; 3rd = Always Use '0' Text Field Therefore Amount should
        '  support the 0.00... For more than yearly sales, then we should use Dollar and then this sub as well....
        'Fields that we "don't use are: DollarSales, SalesTax, ShipFromWhse, SupplierNum, SupplierItemNum, Last/Prev Costs/UnitPrices. We
        '   could use these fields in the future for additional Updating...
        'As of 2/01/2017 (v_cInventoryUpdAry)
        ' 0-ItemKey ; 1-ItemCodeId ; 2-Desc Expanded ; 3-PreviousOHUnits ; 4-CurrentOHUnits ; 5-DiffBetPrevAndCurOH ; 6-PreviousOOUnits
        ' 7-CurrentOOUnits ; 8-DiffBetPrevAndCurOO ; 9-QStatus (U for Update; D for Delete; X for Lock)
        Dim vAvailRow As Integer = 0
        Dim vLoopCtr As Integer

        ' Finds the first free row. If the queue is full, vAvailRow stays 0 and row 0 is
        ' overwritten.
        For vLoopCtr = 0 To 499
            If v_cInventoryUpdAry(vLoopCtr, 0) = "" Then
                vAvailRow = vLoopCtr
                Exit For
            End If
        Next

        Select Case Trim(cDoWhat)
            Case "Empty"
                For vLoopCtr = 0 To 499
                    v_cInventoryUpdAry(vLoopCtr, 0) = ""
                    v_cInventoryUpdAry(vLoopCtr, 1) = ""
                    v_cInventoryUpdAry(vLoopCtr, 2) = ""
                    v_cInventoryUpdAry(vLoopCtr, 3) = ""
                    v_cInventoryUpdAry(vLoopCtr, 4) = ""
                    v_cInventoryUpdAry(vLoopCtr, 5) = ""
                    v_cInventoryUpdAry(vLoopCtr, 6) = ""
                    v_cInventoryUpdAry(vLoopCtr, 7) = ""
                    v_cInventoryUpdAry(vLoopCtr, 8) = ""
                    v_cInventoryUpdAry(vLoopCtr, 9) = ""
                Next

            Case "AddCode"
                v_cInventoryUpdAry(vAvailRow, 0) = cUpdCode
                v_cInventoryUpdAry(vAvailRow, 1) = cItemKey
                v_cInventoryUpdAry(vAvailRow, 2) = cValue1
                v_cInventoryUpdAry(vAvailRow, 3) = cValue2
                v_cInventoryUpdAry(vAvailRow, 4) = cValue3
                v_cInventoryUpdAry(vAvailRow, 5) = cValue4
                v_cInventoryUpdAry(vAvailRow, 6) = cUpdCode2
                v_cInventoryUpdAry(vAvailRow, 7) = cUpdCode3
                v_cInventoryUpdAry(vAvailRow, 9) = "U"

            Case "Update"
                ' An empty first row means nothing was queued, so no update dialog is opened.
                If f_IsStringEmpty(v_cInventoryUpdAry(0, 0)) Then Exit Sub
                Dim iCounter As Short
                ' Counter values 0 to 5 allow six attempts in all.
                For iCounter = 0 To 5
                    ' Slot 8 is reset to "GOOD" before each attempt, so a NOGOOD from an earlier
                    ' attempt is not read again.
                    p_PassValuesC(8, "GOOD")
                    Using Sub8 As New OrderUpdates
                        Sub8.ReceiveVars("UpdItems", Date.Now, NoAry)
                        Sub8.TopLevel = True
                        Sub8.ShowDialog()
                    End Using
                    ' On attempts 0-4 a NOGOOD asks whether to try again; No ends the retries.
                    ' The sixth failure shows an OK box with icon 1.
                    If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                        If iCounter < 5 Then
                            v_Msg = "Unable to update Inventory Items, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                            v_MsgIcon = 3
                            p_GetYesNo()
                            If v_ans = "No" Then
                                Exit For
                            End If
                        Else
                            v_Msg = "Unable to update one or more Inventory Items, you should record this transaction... Please contact System Administrator..."
                            v_MsgIcon = 1
                            p_GetOkOnly()
                        End If
                    Else
                        ' The first attempt that does not return NOGOOD ends the retries.
                        Exit For
                    End If
                Next iCounter
        End Select
    End Sub

    ''' <summary>
    ''' Keeps a 50-row order-tracking queue in v_cTrackOrderUpdAry. "Empty" clears it, "AddCode"
    ''' inserts or replaces the row for the current invoice, "UnDoCode" marks that row "Skip", and
    ''' "Update" sends the queue through GLUpdates. Any other value does nothing.
    ''' </summary>
    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        'Update TrackOrders field...
        'TrackOrder Array Based On_____________________________________: OrdFile
        '  0-InvNo ; 1-CusTNo ; 2-DteAdded ; 3-DteUpdated ; 4-SalesTotal ; 5-Type ; 6-Status ; 7-UserCt...
        '  ; 8-'First3LettersFromUserSelName' ; 9-Company ; 10-Warehouse ; 11-'Good' ; 12-'DiscountForLostSales' 13-Route
        'Type C =Order; "P"=Pack; "B"=BackOrder; "A"=Allocated; "S"=Ship; "I"=Invoice; "X"=Hold; "D"=Delete; "T"=Terms; "L"=Last; "Q"=Quote; "F"=For
        If Trim(cDoWhat) = "Empty" Then
            For vLoopCtr As Integer = 0 To 49
                v_cTrackOrderUpdAry(vLoopCtr, 0) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 1) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 2) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 3) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 4) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 5) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 6) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 7) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 8) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 9) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 10) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 11) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 12) = ""
                v_cTrackOrderUpdAry(vLoopCtr, 13) = ""
            Next
            Exit Sub
        End If

        If Trim(cDoWhat) = "AddCode" Then
            Dim iAvail As Short = 0
            Dim cInvNo As String = Trim(C_invnoTextBox.Text)
            ' Reuses the invoice's existing row, so adding the same invoice again replaces its row
            ' instead of adding a second one. The search stops at the first empty row, so rows
            ' must stay packed from 0. If there is no match and no free row, iAvail stays 0.
            For vLoopCtr As Integer = 0 To 49
                If Trim(v_cTrackOrderUpdAry(vLoopCtr, 0)) = cInvNo Then
                    iAvail = vLoopCtr
                    Exit For
                ElseIf v_cTrackOrderUpdAry(vLoopCtr, 0) = "" Then
                    iAvail = vLoopCtr
                    Exit For
                End If
            Next
            v_cTrackOrderUpdAry(iAvail, 0) = C_invnoTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 1) = C_custnoTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 2) = C_dteaddedTextBox.Text
            ' Column 3 starts as the date-updated text and is then overwritten by each later rule
            ' that applies, in order: confirm date, ship date, then today for "D". For example,
            ' type "C" with status "P" ends up with the ship date.
            v_cTrackOrderUpdAry(iAvail, 3) = C_dteupdatedTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 4) = C_totsaleTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 5) = C_typeorderTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 6) = C_statcodeTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 7) = C_userctTextBox.Text
            ' Only the first three characters of the user name are kept.
            v_cTrackOrderUpdAry(iAvail, 8) = Mid(v_UserSelName, 1, 3)
            v_cTrackOrderUpdAry(iAvail, 9) = C_companyTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 10) = C_warehouseTextBox.Text
            ' "Good" marks the row as active, and UnDoCode replaces it with "Skip".
            v_cTrackOrderUpdAry(iAvail, 11) = "Good"
            v_cTrackOrderUpdAry(iAvail, 12) = C_discbalTextBox.Text
            v_cTrackOrderUpdAry(iAvail, 13) = C_routeTextBox.Text
            If f_IsThisCharPresent("C", C_typeorderTextBox.Text) Then
                f_ReturnStrDate(True, C_dteconfirmDateTimePicker.Value)
                'MM/DD/YYYY
                v_cTrackOrderUpdAry(iAvail, 3) = v_StrToDayDate
            End If
            If f_IsThisCharPresent("P", C_statcodeTextBox.Text) Then
                f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                'MM/DD/YYYY
                v_cTrackOrderUpdAry(iAvail, 3) = v_StrToDayDate
            End If
            ' Update code "D" forces status "D" and stamps today's date.
            If cUpdCode = "D" Then
                v_cTrackOrderUpdAry(iAvail, 6) = "D"
                f_ReturnStrDate(True, System.DateTime.Now)
                'MM/DD/YYYY
                v_cTrackOrderUpdAry(iAvail, 3) = v_StrToDayDate
            End If
            Exit Sub
        End If

        If Trim(cDoWhat) = "UnDoCode" Then
            Dim cInvNo As String = Trim(C_invnoTextBox.Text)
            For vLoopCtr As Integer = 0 To 49
                ' Only the first row matching the invoice is marked. Reaching an empty row ends
                ' the search, because rows are packed.
                If Trim(v_cTrackOrderUpdAry(vLoopCtr, 0)) = cInvNo Then
                    v_cTrackOrderUpdAry(vLoopCtr, 11) = "Skip"
                    Exit Sub
                ElseIf v_cTrackOrderUpdAry(vLoopCtr, 0) = "" Then
                    Exit Sub
                End If
            Next
            Exit Sub
        End If

        Dim cNum_NOGOOD As String
        If Trim(cDoWhat) = "Update" Then
            ' An empty first row means there is nothing to send.
            If f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) Then Exit Sub
            ' This loop runs exactly once.
            For vLoopCtr As Integer = 0 To 0  'Sometimes a table update is first test of multi-users
                Using Sub9 As New GLUpdates
                    Sub9.ReceiveVars("TrackOrderUpd")
                    Sub9.TopLevel = True
                    Sub9.ShowDialog()
                End Using
                ' Only the first six characters are compared, so any result beginning with
                ' "NOGOOD" counts as a failure.
                cNum_NOGOOD = Mid(f_ReturnValuesC(9, 1), 1, 6)
                If cNum_NOGOOD = "NOGOOD" Then
                    v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                End If
            Next vLoopCtr
        End If
    End Sub

    ''' <summary>
    ''' "Empty" clears slots 0-49 of vp_DeletedCodes. "AddCode" stores the invoice number in the
    ''' first empty slot among them and does nothing when all are full. Any other value does
    ''' nothing.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String)
        'If vp_DeletedCodes(0)="" then program is dumb...
        'Code,Qty,SaleNo,CusCode,Ship CusCode,DteProcessed,Action Deleted/ReEnabled/Repair Code,Order finally deleted set to No or Yes, Reversed: Y or N
        If v_SetID = "Empty" Then
            For vLoopCtr As Integer = 0 To 49
                vp_DeletedCodes(vLoopCtr) = ""
            Next
            Exit Sub
        End If

        If v_SetID = "AddCode" Then
            For vLoopCtr As Integer = 0 To 49
                If f_IsStringEmpty(vp_DeletedCodes(vLoopCtr)) Then
                    vp_DeletedCodes(vLoopCtr) = C_invnoTextBox.Text
                    Exit Sub
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Steps through every Details row with the binding source. DetailC_invnoTextBox shows the
    ''' current row, so each MoveNext changes what is compared. Each row for cInvNo adds a
    ''' lost-sales entry with code "2", and the position is reset to the first row afterwards.
    ''' </summary>
    Private Sub SubLostSales(ByVal cInvNo As String)
        Dim iRows As Integer = 0
        'Set old value kept before the change for detail level... If last process is the same for this custno-itemcodeid than leave the original value
        '  close to current date otherwise change the oldvalue for the newly created vp_LostSalesAry subscript.
        'Old values kept in Details = D-(CustNo;InvKey;InvItKey;PrevLastTransQty;PrevLastXDatePosted;PrevLastXField2;PrevLastXField5) 11/23/2017
        'vp_LostSalesAry(0,14) = Code : "1" for previouscontains actual onhand and "2" for current contains actual onhand
        'vp_LostSalesAry(0,15) = ActPrice
        DetailsBindingSource.MoveFirst()
        ' Count is read once, so the loop visits each row exactly once starting from the first.
        iRows = DetailsBindingSource.Count
        For vLoopCtr As Integer = 0 To iRows - 1
            If Trim(DetailC_invnoTextBox.Text) = Trim(cInvNo) Then
                f_SetLostSalesAryUpd("AddCode", "2")
            End If
            DetailsBindingSource.MoveNext()
        Next vLoopCtr
        DetailsBindingSource.MoveFirst()
    End Sub

    ''' <summary>
    ''' The lost-sales queue for this screen's current line (Main.p_SetLostSalesAryUpd).
    ''' </summary>
    Private Sub f_SetLostSalesAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        p_SetLostSalesAryUpd(cDoWhat, cUpdCode, DetailsBindingSource, DetailC_discid6TextBox, OrdersDataSet.LostSales)
    End Sub

    ''' <summary>
    ''' Acts only when vp_InputHasChg is set. Sales tax recalculates the total, cash discount
    ''' recalculates the discount, and an unchecked shipping box recalculates shipping. After the
    ''' Apply state is refreshed, a checked shipping box opens the shipping panel. An indeterminate
    ''' shipping box triggers neither shipping action.
    ''' </summary>
    Private Sub AnyTotalChange(sender As Object, e As EventArgs) _
        Handles C_salestaxCheckBox.Click, C_cashdiscCheckBox.Click, C_shippingCheckBox.Click
        If vp_InputHasChg = True Then
            ' CType throws if the sender is not a CheckBox. All three handled controls are
            ' checkboxes.
            Dim cSender As CheckBox = CType(sender, CheckBox)
            If cSender.Name.StartsWith("C_salestaxCheckBox") Then ReCalTotal(True)
            If cSender.Name.StartsWith("C_cashdiscCheckBox") Then CalCashDiscount()
            If cSender.Name.StartsWith("C_shippingCheckBox") AndAlso C_shippingCheckBox.CheckState = 0 Then CalShippingAmt()
            p_SetApplyMast()
            If cSender.Name.StartsWith("C_shippingCheckBox") AndAlso C_shippingCheckBox.CheckState = CheckState.Checked Then RunShippingPanel()
        End If
    End Sub

    ''' <summary>
    ''' Apply is enabled only when none of the five checkboxes is indeterminate and both terms and
    ''' ship-via have text. Enabling it also stamps today's date into the date-updated box.
    ''' vp_IsApplyOn is cleared only when the button was enabled.
    ''' </summary>
    Private Sub p_SetApplyMast()
        If vp_InputHasChg Then
            Dim bEnable As Boolean = True
            If C_cashdiscCheckBox.CheckState = CheckState.Indeterminate Then bEnable = False
            If C_salestaxCheckBox.CheckState = CheckState.Indeterminate Then bEnable = False
            If C_taxitemCheckBox.CheckState = CheckState.Indeterminate Then bEnable = False
            If C_shippingCheckBox.CheckState = CheckState.Indeterminate Then bEnable = False
            If C_inhouseCheckBox.CheckState = CheckState.Indeterminate Then bEnable = False
            If f_IsStringEmpty(C_termsComboBox.Text) Then bEnable = False
            If f_IsStringEmpty(C_shipviaComboBox.Text) Then bEnable = False
            If bEnable Then
                vp_IsApplyOn = True
                CmdApply.Enabled = True
                'DteUpdated Field...
                f_GetStrDate(True)
                C_dteupdatedTextBox.Text = v_StrToDayDate
            Else
                If CmdApply.Enabled Then
                    CmdApply.Enabled = False
                    vp_IsApplyOn = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens SelectCrdCard modally with the customer, invoice and route. When slot 30 comes back
    ''' "GOOD", the card id is set to the invoice number. The link text then follows whether the
    ''' card id is "NOTUSED", and the Apply state is rechecked.
    ''' </summary>
    Private Sub m_SelCC_Link_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) _
        Handles m_SelCC_Link.LinkClicked
        ' Slot 30 is cleared first, so a "GOOD" from an earlier selection is not taken as this
        ' one's result.
        p_PassValuesC(30, "") 'Clears out the Message Display Screen from prior activities and values...
        Dim cCustNo As String = C_custnoTextBox.Text
        Dim cInvNo As String = C_invnoTextBox.Text
        Dim cRoute As String = C_routeTextBox.Text
        Using Sub30 As New SelectCrdCard
            Sub30.ReceiveVars(cCustNo, cInvNo, cRoute)
            Sub30.TopLevel = True
            Sub30.ShowDialog()
        End Using
        If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) AndAlso Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
            'Reload cardid string...
            C_cardidTextBox.Text = cInvNo
        End If
        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If
        p_SetApplyMast()
    End Sub

    Private Sub SetUp_SelCC_Link()
        'Active Term Yes (Line) c_codeid=cccccc cc-Type cc-CustOnly Terms-Desc-For- vfyCardsAro- 
        '.    Nxt-Seq Days6, DayMonth7, DaySent8, DayMonth9, DayCharges10, CalSurch11, AmtOverCal12, IsSpecialD C-Active14, NumOfPayments15, 
        '.    TermFirstPayment16, TermsYear-ChangeDate-Others

        'Is Terms one that uses the cardno.
        Dim dtTerms As DataTable = Me.SystemDataSet.Terms
        ' The flag starts false, so terms with no matching row never enable the card link.
        vp_IsTermsCardNo = False
        ' oTermsRow is not typed, so its columns are resolved by late binding at run time.
        For Each oTermsRow In dtTerms.Rows
            ' A row matches when it is active, at level "2", and its c_codeid equals the first
            ' three characters of the terms text.
            If oTermsRow.c_active And oTermsRow.c_codeid = Mid(C_termsComboBox.Text, 1, 3) And oTermsRow.c_level = "2" Then
                If oTermsRow.c_iscardon Then
                    vp_IsTermsCardNo = True
                End If
                ' The loop stops at the first matching row, even when its card flag is off.
                Exit For
            End If
        Next

        'Alter Link-Label if there is a cc#
        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If

        'If Modify is not chosen from running program...
        If C_termsComboBox.Enabled = True Then
            If vp_IsTermsCardNo Then
                m_SelCC_Link.Enabled = True
            Else
                m_SelCC_Link.Enabled = False
            End If
        End If
    End Sub

#End Region

End Class
