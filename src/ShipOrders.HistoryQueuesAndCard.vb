Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes the chosen terms text into value slot 20 and opens OrderUpdates modally in "Terms"
    ''' mode. After it closes, it reads a day count from slot 23 and adds it to the confirm date for
    ''' type "C" orders, or to the ship date otherwise. The result goes into the due-date box. For
    ''' example, a ship date of the 10th with "30" in slot 23 gives a due date 30 days later. Text
    ''' that doesn't parse leaves the count at 0, so the due date equals the base date.
    ''' </summary>
    Private Sub CalTermsDueDate()
        Dim i_DueDays As Int16 = 0
        Dim p_NewDate As DateTime = System.DateTime.Now
        Dim v_DtInp As Date 'TEMPORARY USE VARIABLE WHEN TAKING A DATE AND RETURNING A LONG STRING DATE
        Dim v_DoWhat As String
        Dim v_cValue As String

        p_PassValuesC(20, C_termsComboBox.Text)

        Using m_OrderChange As New OrderUpdates

            v_DoWhat = "Terms"
            ' The added-date text is converted implicitly to a Date, so text that is not a valid
            ' date throws here before the dialog opens. Writing it back rewrites the box in the
            ' Date's default string form.
            v_DtInp = C_dteaddedTextBox.Text
            Call m_OrderChange.ReceiveVars(v_DoWhat, v_DtInp, NoAry)
            C_dteaddedTextBox.Text = v_DtInp
            ' The dialog is shown modally inside Using, so the form is disposed before slot 23 is
            ' read below.
            m_OrderChange.TopLevel = True 'SET TO TRUE SO WILL RECEIVE FOCUS
            m_OrderChange.ShowDialog()

        End Using

        v_cValue = f_ReturnValuesC(23, 1)

        ' i_DueDays is Int16 while TryParse fills a Decimal, so a fractional result such as 30.6
        ' is rounded when copied back (to 31).
        Decimal.TryParse(v_cValue, i_DueDays)

        ' Only the exact type "C" uses the confirm date; any other type, including an empty box,
        ' falls back to the ship date.
        If C_typeorderTextBox.Text = "C" Then
            v_DtInp = C_dteconfirmDateTimePicker.Value
            p_NewDate = v_DtInp.AddDays(i_DueDays)
        Else
            v_DtInp = C_dteshipDateTimePicker.Value
            p_NewDate = v_DtInp.AddDays(i_DueDays)
        End If

        ' The formatted date comes back through the shared v_StrToDayDate, so this call must come
        ' before the box is filled from it.
        Call f_ReturnStrDate(False, p_NewDate)

        C_dtedueTextBox.Text = v_StrToDayDate

    End Sub

    ''' <summary>
    ''' Stages one sales invoice in the shared 100-row vp_arHistoryAry and queues its
    ''' general-journal lines through f_SetJournalEntry. "Empty" resets the staging instead, and any
    ''' value other than "Empty" or "Invoice" returns without changes. The customer number written
    ''' to column 0 is later extended with a document number by PostHistoryID.
    ''' </summary>
    Private Sub PostInvHistory(ByRef v_DoWhat As String)

        Dim v_RowSubScript As Integer = 0 'USE FOR THE LAST REC WITH BLANK CUSTNO
        Dim v_SubScript As Integer
        Dim v_GLDoWhat As String
        Dim v_RefDate As String = ""
        Dim v_SalesCode As String = ""
        Dim v_Descrip As String
        Dim v_GLAmount As String

        ' A blank column 0 marks a free row. The search runs before the Select, so it also runs
        ' for "Empty". If all 100 rows are filled, v_RowSubScript stays 0 and the new invoice
        ' overwrites row 0.
        For v_SubScript = 0 To 99
            If vp_arHistoryAry(v_SubScript, 0) = "" Then
                v_RowSubScript = v_SubScript
                Exit For
            End If

        Next

        Select Case Trim(v_DoWhat)
            Case "Empty"
                ' Only columns 0 and 12 are cleared. A blank column 0 is enough to make the row
                ' free for the search above, and column 12 holds the "Done" flag set by
                ' PostHistoryID.
                For v_SubScript = 0 To 99
                    vp_arHistoryAry(v_SubScript, 0) = ""
                    vp_arHistoryAry(v_SubScript, 12) = ""
                Next

                v_GLDoWhat = "E"
                Call f_SetJournalEntry(v_GLDoWhat, vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
                Exit Sub

            Case "Invoice"

            Case Else
                Exit Sub
        End Select

        vp_arHistoryAry(v_RowSubScript, 0) = C_custnoTextBox.Text ' ACCOUNT NUM
        vp_arHistoryAry(v_RowSubScript, 1) = C_invnoTextBox.Text ' INVOICE NUM
        vp_arHistoryAry(v_RowSubScript, 2) = "" ' PURCHASE NUM
        vp_arHistoryAry(v_RowSubScript, 3) = "SALES, Terms - " & Trim(C_termsComboBox.Text) ' INVOICE DESCRIP
        ' ToShortDateString formats with the current culture, so the stored invoice date follows
        ' the machine's regional settings.
        vp_arHistoryAry(v_RowSubScript, 4) = C_dteshipDateTimePicker.Value.ToShortDateString() 'INVOICE DATE
        vp_arHistoryAry(v_RowSubScript, 5) = C_totsaleTextBox.Text ' NET SALE
        vp_arHistoryAry(v_RowSubScript, 6) = "0.00" ' TOTAL DISCOUNT
        vp_arHistoryAry(v_RowSubScript, 7) = "0.00" ' COST OF SALE
        vp_arHistoryAry(v_RowSubScript, 8) = C_custnoTextBox.Text ' VENDOR
        vp_arHistoryAry(v_RowSubScript, 9) = C_userspTextBox.Text ' MANAGER
        vp_arHistoryAry(v_RowSubScript, 10) = "NONE" ' STATUS
        vp_arHistoryAry(v_RowSubScript, 11) = "0.00" ' GOOD/SERVICE TOTAL

        Call f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
        v_RefDate = v_StrToDayDate
        v_Descrip = "SALES, Terms - " & Trim(C_termsComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & C_userspTextBox.Text
        ' Builds the journal description as customer number, ", SO:", invoice number, " - " and
        ' the trimmed company name. Every entry uses it unless it is replaced in the branch below.
        v_Descrip = C_custnoTextBox.Text & ", SO:" & C_invnoTextBox.Text & " - " & Trim(C_companyTextBox.Text)
        v_GLAmount = ""
        ' The invoice number is passed as the sales code on every journal line of this invoice.
        v_SalesCode = C_invnoTextBox.Text 'IF PASSED THEN THE CUSTOMER TO DECR-TO is added

        ' Revenue-side lines are posted only when the in-house box is unchecked, so both checked
        ' and indeterminate skip them. For example, total 110.00, subtotal 90.00, ship amount
        ' 15.00 including 5.00 handling, and tax 5.00 give a debit of 110 and credits of 90 + 10 +
        ' 5 + 5.
        If C_inhouseCheckBox.CheckState = CheckState.Unchecked Then
            v_GLAmount = C_totsaleTextBox.Text
            Call f_SetJournalEntry("M", vp_GLprogCode, "A", "0", v_SalesCode, v_GLAmount, v_RefDate, v_Descrip, "D")
            v_Descrip = C_custnoTextBox.Text & ", " & C_userspTextBox.Text
            ' From here on the description carries the salesperson instead of the company,
            ' including for the cost lines at the end. In-house invoices keep the company-name
            ' description set earlier.
            v_Descrip = C_custnoTextBox.Text & ", SO:" & C_invnoTextBox.Text & " - " & Trim(C_userspTextBox.Text)
            v_GLAmount = C_subtotalTextBox.Text
            Call f_SetJournalEntry("S", vp_GLprogCode, "W", "0", v_SalesCode, v_GLAmount, v_RefDate, v_Descrip, "C") 'WAREHOUSE ACCT

            Dim e_ShipAmount As Decimal = 0 ' THE FREIGHT AMOUNT ONLY - NOT THE HANDLING CHARGE
            Dim e_UPSHndlFreight As Decimal = 0 ' THE UPS HANDLING CHARGE ONLY

            ' Blank or unparseable amounts become 0, so their lines are skipped by the
            ' greater-than-zero tests below.
            Decimal.TryParse(C_shipamtTextBox.Text, e_ShipAmount)
            Decimal.TryParse(C_ups4TextBox.Text, e_UPSHndlFreight)
            ' The ship amount includes handling, so handling is subtracted to post freight on its
            ' own line. For example, 15.00 − 5.00 = 10.00. If handling exceeds the ship amount,
            ' the result is negative and no freight line is posted.
            e_ShipAmount = Decimal.Subtract(e_ShipAmount, e_UPSHndlFreight)

            If e_ShipAmount > 0.0 Then
                ' "N2" uses the culture's group separator, so 1234.5 becomes "1,234.50" in en-US.
                ' The other amounts are passed as raw box text.
                v_GLAmount = e_ShipAmount.ToString("N2")
                Call f_SetJournalEntry("S", vp_GLprogCode, "W", "1", v_SalesCode, v_GLAmount, v_RefDate, v_Descrip, "C") 'ACCOUNT REC
            End If

            If e_UPSHndlFreight > 0.0 Then
                v_GLAmount = e_UPSHndlFreight.ToString("N2")
                Call f_SetJournalEntry("S", vp_GLprogCode, "W", "2", v_SalesCode, v_GLAmount, v_RefDate, v_Descrip, "C") 'ACCOUNT REC
            End If

            Dim e_Tax As Decimal = 0
            Decimal.TryParse(C_sltaxTextBox.Text, e_Tax)

            If e_Tax > 0 Then
                v_GLAmount = e_Tax.ToString("N2")
                Call f_SetJournalEntry("S", vp_GLprogCode, "T", "0", v_SalesCode, v_GLAmount, v_RefDate, v_Descrip, "C") 'ACCOUNT REC
            End If
        End If

        ' Cost lines are posted for every invoice, in-house or not. The same cost text is used for
        ' the debit under "W"/"4" and the credit under "W"/"6", so the two always carry equal
        ' amounts.
        v_GLAmount = C_costTextBox.Text
        Call f_SetJournalEntry(If(C_inhouseCheckBox.CheckState = CheckState.Unchecked, "S", "M"), vp_GLprogCode, "W", "4", v_SalesCode, v_GLAmount, v_RefDate, v_Descrip, "D") 'ACCOUNT REC
        Call f_SetJournalEntry("S", vp_GLprogCode, "W", "6", v_SalesCode, v_GLAmount, v_RefDate, v_Descrip, "C") 'ACCOUNT REC

    End Sub

    ''' <summary>
    ''' Numbers the staged history rows for one customer. It loads that customer's History rows,
    ''' sorts them by c_keyid and takes the last key. It reads characters 7 to 12 of that key as a
    ''' number and adds one. Every array row whose column 0 equals the trimmed customer number then
    ''' gets the next six-digit number appended and is marked "Done" in column 12. Renumbered rows
    ''' no longer equal the bare customer number, so a repeat call skips them.
    ''' </summary>
    Private Sub PostHistoryID(ByRef v_CustNo As String)
        '********RESET 2 SPACES FOR DOCNUM AFTER FILEADD
        Dim x_CustNo As String = Trim(v_CustNo)
        Dim i_SubScript As Integer
        Dim v_StrNum As Integer = 0
        Dim y_DocNum As String = ""
        Dim v_LenNum As Int16 = 0

        Me.HistoryTableAdapter.FillByCustNo(Me.CustomerDataSet.History, x_CustNo)
        ' Sorting before MoveLast makes the last row the highest key in string order, which with
        ' zero-padded digits is also the highest number.
        Me.HistoryBindingSource.Sort = "c_keyid"
        Me.HistoryBindingSource.MoveLast()
        ' The key is read from the bound text box after MoveLast, so the box must follow this
        ' binding source. Digits that don't parse give 0, so numbering starts at 000001.
        Integer.TryParse(Mid(Me.HistC_keyidTextBox.Text, 7, 6), v_StrNum)
        v_StrNum = v_StrNum + 1
        For i_SubScript = 0 To 99
            If vp_arHistoryAry(i_SubScript, 0) = x_CustNo Then
                y_DocNum = v_StrNum
                ' Pads then keeps the last six characters. For example, 42 becomes "00000042",
                ' with length 8, and Mid from position 3 gives "000042".
                y_DocNum = "000000" & Trim(y_DocNum)
                v_LenNum = Len(Trim(y_DocNum))
                vp_arHistoryAry(i_SubScript, 0) = x_CustNo & Mid(y_DocNum, v_LenNum - 5, 6)
                vp_arHistoryAry(i_SubScript, 12) = "Done"
                v_StrNum = v_StrNum + 1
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
    ''' Builds v_cPrtOrderNumCodes from the shared print queue and opens PrtOrders. A queue entry is
    ''' picked when characters 9 to 11 read "Yes". Its code is characters 1 to 8, then " - ", then
    ''' characters 12 and 13. For example, "00001234YesG1" becomes "00001234 - G1". After the codes,
    ''' a "PrintAll - " marker is added using character 12 of the last picked entry.
    ''' </summary>
    Private Sub SubPrtOrders()
        Dim v_GoodOrService As String = ""
        Dim v_AtLeastOne As Boolean
        Dim i_SubScript As Integer
        For i_SubScript = 0 To 49 'CONTAINS SELECTED ORDER NUMBERS
            v_cPrtOrderNumCodes(i_SubScript) = ""
        Next

        For i_SubScript = 0 To 49 'CONTAINS SELECTED ORDER NUMBERS
            If f_IsStringEmpty(vp_TruePrintQueAry(i_SubScript)) = False Then
                If Mid(vp_TruePrintQueAry(i_SubScript), 9, 3) = "Yes" Then
                    'GET INV NO AND PLACE IN CODE ARRAY
                    For Z As Integer = 0 To 49
                        If f_IsStringEmpty(v_cPrtOrderNumCodes(Z)) Then
                            ' Each picked entry takes the next free code slot, so the codes keep
                            ' the queue's order. Only the last entry's character 12 survives in
                            ' v_GoodOrService.
                            v_cPrtOrderNumCodes(Z) = Mid(vp_TruePrintQueAry(i_SubScript), 1, 8) & " - " & Mid(vp_TruePrintQueAry(i_SubScript), 12, 2)
                            v_GoodOrService = Mid(vp_TruePrintQueAry(i_SubScript), 12, 1)
                            Exit For
                        End If
                    Next
                End If
            End If
        Next i_SubScript
        v_AtLeastOne = False
        For i_SubScript = 0 To 49
            ' The test doesn't depend on the index, so v_AtLeastOne is True exactly when the last
            ' picked entry's character 12 is "C".
            If v_GoodOrService = "C" Then
                v_AtLeastOne = True
            End If

            ' The marker goes into the first free slot. If all 50 slots hold codes, no marker is
            ' added.
            If f_IsStringEmpty(v_cPrtOrderNumCodes(i_SubScript)) Then
                v_cPrtOrderNumCodes(i_SubScript) = "PrintAll - " & v_GoodOrService
                Exit For
            End If
        Next

        If f_IsStringEmpty(v_cPrtOrderNumCodes(0)) = False Then
            Using m_PrtOrderChange As New PrtOrders
                Call m_PrtOrderChange.ReceiveVars(v_AtLeastOne)
                m_PrtOrderChange.TopLevel = True 'SET TO TRUE SO WILL RECEIVE FOCUS
                m_PrtOrderChange.ShowDialog()

            End Using
            ' Offers to empty the queue only when slot 1 is filled, which means at least one order
            ' code plus the marker were staged.
            If f_IsStringEmpty(v_cPrtOrderNumCodes(1)) = False Then
                v_Msg = "Do you want to Empty the Print Queue?"
                v_MsgIcon = 3
                Call p_GetYesNo()
                If v_ans = "Yes" Then
                    Call f_SetUpPrintUpd("EmptyTrueQue", False)
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog with the shared message shown
    ''' OK-only. The offending edit is not otherwise dealt with here.
    ''' </summary>
    Private Sub AnyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DetailsDataGridView.DataError
        v_Msg = v_DataGridMessage
        v_MsgIcon = 3
        Call p_GetOkOnly()
    End Sub

    ''' <summary>
    ''' Manages the shared 500-row inventory update array. "Empty" clears all ten columns. "AddCode"
    ''' appends a row at the first blank column 0 and stamps "U" in column 9. Column 8 is left
    ''' untouched. "Update" falls through to the write loop, and any other value returns. A full
    ''' array makes "AddCode" overwrite row 0.
    ''' </summary>
    Private Sub f_SetInvtItemAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String, ByVal cItemKey As String, ByVal cValue1 As String, _
    ByVal cValue2 As String, ByVal cValue3 As String, ByVal cValue4 As String, ByVal cUpdCode2 As String, ByVal cUpdCode3 As String)
        'cUpdCodes:  D=DELETE KEY, A=ADD KEY, U=UPDATE VALUES
        Dim v_SubScript As Integer
        Dim v_RowSubScript As Integer = 0 'USE FOR THE LAST REC WITH BLANK CUSTNO
        For v_SubScript = 0 To 499
            If v_cInventoryUpdAry(v_SubScript, 0) = "" Then
                v_RowSubScript = v_SubScript
                Exit For
            End If
        Next

        Select Case Trim(cDoWhat)
            Case "Empty"
                For v_SubScript = 0 To 499
                    v_cInventoryUpdAry(v_SubScript, 0) = ""
                    v_cInventoryUpdAry(v_SubScript, 1) = ""
                    v_cInventoryUpdAry(v_SubScript, 2) = ""
                    v_cInventoryUpdAry(v_SubScript, 3) = ""
                    v_cInventoryUpdAry(v_SubScript, 4) = ""
                    v_cInventoryUpdAry(v_SubScript, 5) = ""
                    v_cInventoryUpdAry(v_SubScript, 6) = ""
                    v_cInventoryUpdAry(v_SubScript, 7) = ""
                    v_cInventoryUpdAry(v_SubScript, 8) = ""
                    v_cInventoryUpdAry(v_SubScript, 9) = ""
                Next
                Exit Sub

            Case "AddCode"
                v_cInventoryUpdAry(v_RowSubScript, 0) = cUpdCode
                v_cInventoryUpdAry(v_RowSubScript, 1) = cItemKey
                v_cInventoryUpdAry(v_RowSubScript, 2) = cValue1
                v_cInventoryUpdAry(v_RowSubScript, 3) = cValue2
                v_cInventoryUpdAry(v_RowSubScript, 4) = cValue3
                v_cInventoryUpdAry(v_RowSubScript, 5) = cValue4
                v_cInventoryUpdAry(v_RowSubScript, 6) = cUpdCode2
                v_cInventoryUpdAry(v_RowSubScript, 7) = cUpdCode3
                v_cInventoryUpdAry(v_RowSubScript, 9) = "U" 'U=UPDATE CUSTOMER FIELDS IN LOOP 2
                Exit Sub
            Case "Update"
                'NO NEED
            Case Else
                Exit Sub
        End Select

        'LOOP THROUGH AND WRITE ALL NON-BLANK ARRAY RECORDS SO HAVE ACCESS TO FILE VARIABLES
        If f_IsStringEmpty(v_cInventoryUpdAry(0, 0)) = False Then
            Dim i_loop As Int16 = 0
            ' Each pass resets value slot 8 to "GOOD" and opens OrderUpdates in "UpdItems" mode.
            ' Any result other than "NOGOOD" ends the loop. i_loop runs from 0 to 5, so there are
            ' at most six passes. On the sixth failure an OK-only message is shown and the loop
            ' ends.
            Do
                'START IT FROM THE BEGINNING
                Call p_PassValuesC(8, "GOOD")
                Using m_UpdChange As New OrderUpdates

                    Call m_UpdChange.ReceiveVars("UpdItems", Date.Now, NoAry)
                    m_UpdChange.TopLevel = True 'SET TO TRUE SO WILL RECEIVE FOCUS
                    m_UpdChange.ShowDialog()

                End Using
                If Trim(f_ReturnValuesC(8, 1)) <> "NOGOOD" Then
                    Exit Do
                Else
                    If i_loop < 5 Then
                        v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... " & _
                        "The system is designed to try at least 5 times before giving up, so you should select YES to try again... " & _
                        "Would you like to try to update again?"
                        v_MsgIcon = 3
                        Call p_GetYesNo()
                        If v_ans = "No" Then Exit Do
                    Else
                        v_Msg = "Unable to update one or more Inventory Items, you should record this transaction... Please contact System Administrator..."
                        v_MsgIcon = 1
                        Call p_GetOkOnly()
                    End If
                End If
                i_loop = i_loop + 1
            Loop While i_loop <= 5

        End If

    End Sub

    ''' <summary>
    ''' Manages the shared 50-row, 14-column order-tracking array. "AddCode" inserts or refreshes
    ''' the row for the current invoice. "UnDoCode" flags that row "Skip" in column 11. "Update"
    ''' hands the array to GLUpdates in "TrackOrderUpd" mode and reports a "NOGOOD" result from slot
    ''' 9.
    ''' </summary>
    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        'cUpdCodes:  D=DELETE KEY, A=ADD KEY, U=UPDATE VALUES
        Dim v_SubScript As Integer

        Select Case Trim(cDoWhat)
            Case "Empty"
                For v_SubScript = 0 To 49
                    v_cTrackOrderUpdAry(v_SubScript, 0) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 1) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 2) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 3) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 4) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 5) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 6) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 7) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 8) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 9) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 10) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 11) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 12) = ""
                    v_cTrackOrderUpdAry(v_SubScript, 13) = ""
                Next
                Exit Sub

            Case "AddCode"
                Dim v_InvNum As String = Trim(C_invnoTextBox.Text)
                Dim v_AlreadySelected As Integer

                v_AlreadySelected = 0
                For v_SubScript = 0 To 49
                    ' Rows are only added at the first blank, so an existing row for this invoice
                    ' sits before any blank. It is reused rather than duplicated. If neither a
                    ' match nor a blank is found, row 0 is overwritten.
                    If Trim(v_cTrackOrderUpdAry(v_SubScript, 0)) = v_InvNum Then
                        v_AlreadySelected = v_SubScript
                        Exit For
                    Else
                        If Trim(v_cTrackOrderUpdAry(v_SubScript, 0)) = "" Then
                            v_AlreadySelected = v_SubScript
                            Exit For
                        End If
                    End If
                Next

                v_cTrackOrderUpdAry(v_AlreadySelected, 0) = C_invnoTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 1) = C_custnoTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 2) = C_dteaddedTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 3) = C_dteupdatedTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 4) = C_totsaleTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 5) = C_typeorderTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 6) = C_statcodeTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 7) = C_userctTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 8) = Mid(v_UserSelName, 1, 3)
                v_cTrackOrderUpdAry(v_AlreadySelected, 9) = C_companyTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 10) = C_warehouseTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 11) = "Good"
                v_cTrackOrderUpdAry(v_AlreadySelected, 12) = C_discbalTextBox.Text
                v_cTrackOrderUpdAry(v_AlreadySelected, 13) = C_routeTextBox.Text

                'FOR SO FAR ONLY CONFIRM DATE OR SHIP DATE
                If f_IsThisCharPresent("C", C_typeorderTextBox.Text) Then
                    Call f_ReturnStrDate(True, C_dteconfirmDateTimePicker.Value)
                    v_cTrackOrderUpdAry(v_AlreadySelected, 3) = v_StrToDayDate
                End If
                If f_IsThisCharPresent("P", C_statcodeTextBox.Text) Then
                    Call f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                    v_cTrackOrderUpdAry(v_AlreadySelected, 3) = v_StrToDayDate
                End If
                If cUpdCode = "D" Then
                    v_cTrackOrderUpdAry(v_AlreadySelected, 6) = "D"
                    Call f_ReturnStrDate(True, System.DateTime.Now)
                    v_cTrackOrderUpdAry(v_AlreadySelected, 3) = v_StrToDayDate
                End If

                Exit Sub

            Case "UnDoCode"
                'MUST KNOW THIS IS WHERE WE ARE AT TO DO SOMETHING - WRONG - FOR CLOSED ITEMS WE DON'T WANT TO ADD
                'THEN LATER DELETE - WRONG!!!!

                Dim v_InvNum2 As String = Trim(C_invnoTextBox.Text)
                ' The row is kept but marked "Skip", so a later "AddCode" for the same invoice
                ' finds it again and resets it to "Good". The search stops at the first blank row.
                For v_SubScript = 0 To 49
                    If Trim(v_cTrackOrderUpdAry(v_SubScript, 0)) = v_InvNum2 Then
                        v_cTrackOrderUpdAry(v_SubScript, 11) = "Skip"
                        Exit For
                    Else
                        If v_cTrackOrderUpdAry(v_SubScript, 0) = "" Then
                            Exit For
                        End If
                    End If
                Next
                Exit Sub

            Case "Update"

                'LOOP THROUGH AND WRITE ALL NON-BLANK ARRAY RECORDS SO HAVE ACCESS TO FILE VARIABLES
                If f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) = False Then

                    Using m_UpdChange As New GLUpdates
                        Call m_UpdChange.ReceiveVars("TrackOrderUpd")
                        m_UpdChange.TopLevel = True 'SET TO TRUE SO WILL RECEIVE FOCUS
                        m_UpdChange.ShowDialog()

                    End Using
                    ' Only the first six characters of slot 9 are compared, so any result
                    ' beginning with "NOGOOD" counts as a failure.
                    If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                        v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                        v_MsgIcon = 1
                        Call p_GetOkOnly()
                    End If

                End If

        End Select
    End Sub

    ''' <summary>
    ''' Keeps up to 50 invoice numbers in vp_DeletedCodes. "AddCode" puts the current invoice in the
    ''' first blank slot. Duplicates are not checked, and when all slots are filled the number is
    ''' not added.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String)
        If v_SetID = "Empty" Then
            For v_SubScript As Integer = 0 To 49
                vp_DeletedCodes(v_SubScript) = ""
            Next v_SubScript

        Else
            If v_SetID = "AddCode" Then
                For v_SubScript As Integer = 0 To 49
                    If f_IsStringEmpty(vp_DeletedCodes(v_SubScript)) Then
                        vp_DeletedCodes(v_SubScript) = C_invnoTextBox.Text
                        Exit For
                    End If
                Next v_SubScript
            End If
        End If

    End Sub

    ''' <summary>
    ''' Walks the detail rows from the first one and calls f_SetLostSalesAryUpd("AddCode", "3") for
    ''' each row whose bound invoice box matches cInvNo. The loop count is taken once at the start.
    ''' The position is returned to the first row afterward.
    ''' </summary>
    Private Sub SubLostSales(ByVal cInvNo As String)

        DetailsBindingSource.MoveFirst()
        For v_RowSub As Integer = 0 To DetailsBindingSource.Count - 1
            If Trim(DetailC_invnoTextBox.Text) = Trim(cInvNo) Then
                Call f_SetLostSalesAryUpd("AddCode", "3")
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
    ''' Runs only after input has changed. It redoes the total for the box that was clicked,
    ''' identified by its name. Shipping is recalculated when unchecked before the Apply check. The
    ''' shipping panel opens when checked, after the Apply state has been refreshed.
    ''' </summary>
    Private Sub AnyTotalChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        C_cashdiscCheckBox.Click, C_shippingCheckBox.Click, C_salestaxCheckBox.Click

        If vp_InputHasChg = True Then
            Dim strObjName As String = CType(sender, CheckBox).Name
            If strObjName.StartsWith("C_salestaxCheckBox") Then
                Call ReCalTotal(True)
            End If
            If strObjName.StartsWith("C_cashdiscCheckBox") Then
                Call CalCashDiscount()
            End If
            If strObjName.StartsWith("C_shippingCheckBox") Then
                If C_shippingCheckBox.CheckState = CheckState.Unchecked Then
                    Call CalShippingAmt()
                End If
            End If
            Call p_SetApplyMast()
            If strObjName.StartsWith("C_shippingCheckBox") Then
                If C_shippingCheckBox.CheckState = CheckState.Checked Then
                    Call RunShippingPanel()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Turns Apply on only when all five check boxes hold a definite state and both terms and
    ''' ship-via are filled. Enabling also stamps today's date into the updated-date box. Without a
    ''' pending change, nothing here runs and the button keeps its state.
    ''' </summary>
    Private Sub p_SetApplyMast()

        Dim v_Goahead As Boolean

        If vp_InputHasChg = True Then
            v_Goahead = True
            If C_cashdiscCheckBox.CheckState = CheckState.Indeterminate Then v_Goahead = False
            If C_salestaxCheckBox.CheckState = CheckState.Indeterminate Then v_Goahead = False
            If C_taxitemCheckBox.CheckState = CheckState.Indeterminate Then v_Goahead = False
            If C_shippingCheckBox.CheckState = CheckState.Indeterminate Then v_Goahead = False
            If C_inhouseCheckBox.CheckState = CheckState.Indeterminate Then v_Goahead = False
            If f_IsStringEmpty(C_termsComboBox.Text) Then v_Goahead = False
            If f_IsStringEmpty(C_shipviaComboBox.Text) Then v_Goahead = False
            If v_Goahead = True Then
                vp_IsApplyOn = True
                CmdApply.Enabled = True
                Call f_GetStrDate(True)
                C_dteupdatedTextBox.Text = v_StrToDayDate
            Else
                ' The disable branch acts only if Apply is currently on, so vp_IsApplyOn is
                ' cleared only together with the button.
                If CmdApply.Enabled = True Then
                    CmdApply.Enabled = False
                    vp_IsApplyOn = False
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Clears value slot 30, then opens SelectCrdCard with the customer number, invoice and route.
    ''' If slot 30 reads "GOOD" afterward, the card-id box takes v_InvNo as it stands after the
    ''' dialog. The link caption and the Apply state are then refreshed.
    ''' </summary>
    Private Sub m_SelCC_Link_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_SelCC_Link.LinkClicked
        'THIS SELECTS FROM FILE CARDHOLD FOR USE WITH CUST/INVOICE AND PUTS INTO CARDHOLD

        Call p_PassValuesC(30, "")
        Dim v_DoWhat As String = C_custnoTextBox.Text
        Dim v_InvNo As String = C_invnoTextBox.Text
        Dim v_Route As String = C_routeTextBox.Text
        Using m_CardChange As New SelectCrdCard
            'May Send Either Invoice or Old Cardno
            Call m_CardChange.ReceiveVars(v_DoWhat, v_InvNo, v_Route)

            m_CardChange.TopLevel = True 'SET TO TRUE SO WILL RECEIVE FOCUS
            m_CardChange.ShowDialog()

        End Using
        If f_IsStringEmpty(f_ReturnValuesC(30, 1)) = False Then
            If Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
                C_cardidTextBox.Text = v_InvNo
            End If
        End If

        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If
        Call p_SetApplyMast()

    End Sub

    ''' <summary>
    ''' Decides whether the current terms allow a card. It takes the first Terms row that is active,
    ''' has level "2" and has a c_codeid equal to the first three characters of the terms text. That
    ''' row's c_iscardon sets vp_IsTermsCardNo. The rows are accessed late-bound through Object.
    ''' </summary>
    Private Sub SetUp_SelCC_Link()
        'THIS SUB RUNS W/I CV TAB, CUSTINV TAB, ORDERS TAB
        Dim clsMast As DataTable = Me.SystemDataSet.Terms
        Dim rw As Object

        vp_IsTermsCardNo = False
        For Each rw In clsMast.Rows
            If rw.c_active And rw.c_codeid = Mid(C_termsComboBox.Text, 1, 3) And rw.c_level = "2" Then
                If rw.c_iscardon Then
                    vp_IsTermsCardNo = True
                End If
                Exit For
            End If
        Next

        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If
        ' The link's enabled state changes only while the terms box is enabled. Otherwise it keeps
        ' whatever state it already had.
        If C_termsComboBox.Enabled = True Then
            If vp_IsTermsCardNo = True Then
                m_SelCC_Link.Enabled = True
            Else
                m_SelCC_Link.Enabled = False
            End If
        End If

    End Sub

End Class
