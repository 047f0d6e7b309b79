Imports EvmeRel.Main
Imports EvmeRel.DeclareSystemVar

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies every back-ordered line of invoice v_OldInvNo into new detail rows for the invoice
    ''' number now in C_invnoTextBox. It works in two passes: the first reads the Details table into
    ''' a string array, and the second adds one bound row per array slot. The rows are buffered
    ''' because adding rows through DetailsBindingSource while a For Each is still walking
    ''' dt_tableDetl.Rows would change that collection mid-enumeration and throw.
    ''' </summary>
    Private Sub AddBckOrdItems(v_OldInvNo As String)

        ' Each array row is one copied line and each column is one field, kept as text. Rows 0 to
        ' 499 are the only ones the second pass reads, and columns 0 to 82 are the only ones
        ' filled.
        Dim ar_itemdetl(500, 100) As String
        Dim dt_tableDetl As DataTable = Me.OrdersDataSet.Details
        Dim v_InvNo As String = C_invnoTextBox.Text
        Dim v_Key As String = ""
        Dim v_String As String = ""
        ' Counts the copied lines. It sets both the array row and the sequence number in each new
        ' key.
        Dim v_Ctr As Int16 = 0
        Dim v_Len As Int16 = 0

        For Each row As DataRow In dt_tableDetl.Rows
            ' Reading a field of a row marked Deleted throws, so those rows are skipped before any
            ' column is touched.
            If row.RowState = DataRowState.Deleted Then
                Continue For
            End If

            ' A line is copied only when it belongs to the old invoice, still has a back-ordered
            ' quantity above zero, and has an order type other than "D". VB's And evaluates all
            ' three tests.
            If row("c_invno") = v_OldInvNo _
                   And f_IsGreaterThanZeroDec(row("c_qtyback")) = True _
                   And row("c_typeorder") <> "D" Then

                ' Builds a four-digit line sequence from the counter by padding with zeros and
                ' keeping the last four characters. For counter 0, "1" becomes "00001", Len is 5,
                ' and Mid from position 2 gives "0001". For counter 9, "000010" gives "0010". The
                ' key is the new invoice number followed by that sequence.
                v_String = CStr(v_Ctr + 1)
                v_String = "0000" + Trim(v_String)
                v_Len = Len(Trim(v_String))
                v_Key = v_InvNo + Mid(v_String, v_Len - 3, 4)

                ar_itemdetl(v_Ctr, 0) = v_Key
                ' Column 1 holds the new invoice number, and the second pass matches on it to find
                ' the filled rows.
                ar_itemdetl(v_Ctr, 1) = v_InvNo
                ar_itemdetl(v_Ctr, 2) = row("c_warehouse")
                ar_itemdetl(v_Ctr, 3) = row("c_custno")
                ar_itemdetl(v_Ctr, 4) = row("c_shipno")
                ar_itemdetl(v_Ctr, 5) = row("c_itemno")
                ar_itemdetl(v_Ctr, 6) = row("c_descrip")
                ' The old back-ordered quantity becomes the ordered quantity of the new line.
                ' Shipped and back-ordered quantities (columns 8 and 9) start at zero.
                ar_itemdetl(v_Ctr, 7) = row("c_qtyback")
                ar_itemdetl(v_Ctr, 8) = "0.00"
                ar_itemdetl(v_Ctr, 9) = "0.00"
                ar_itemdetl(v_Ctr, 10) = ""
                If Not IsDBNull(row("c_chopsize")) Then _
                    ar_itemdetl(v_Ctr, 10) = row("c_chopsize")
                ar_itemdetl(v_Ctr, 11) = "0.00"
                ar_itemdetl(v_Ctr, 12) = "0.00"
                ar_itemdetl(v_Ctr, 13) = "0.00"
                ar_itemdetl(v_Ctr, 14) = ""
                If Not IsDBNull(row("c_location")) Then _
                    ar_itemdetl(v_Ctr, 14) = row("c_location")
                ar_itemdetl(v_Ctr, 15) = "0.00"
                ar_itemdetl(v_Ctr, 16) = "False"
                ar_itemdetl(v_Ctr, 17) = row("c_footage")
                ar_itemdetl(v_Ctr, 18) = "0.00"
                ar_itemdetl(v_Ctr, 19) = row("c_discamt")
                ar_itemdetl(v_Ctr, 20) = row("c_disc")
                ar_itemdetl(v_Ctr, 21) = row("c_uom")
                ar_itemdetl(v_Ctr, 22) = row("c_class")
                ar_itemdetl(v_Ctr, 23) = row("c_type")
                ar_itemdetl(v_Ctr, 24) = row("c_typesale")
                ' Every copied line gets order type "B" and status "O", whatever the source row
                ' held.
                ar_itemdetl(v_Ctr, 25) = "B"
                ar_itemdetl(v_Ctr, 26) = "O"
                ar_itemdetl(v_Ctr, 27) = row("c_left1")
                ar_itemdetl(v_Ctr, 28) = row("c_left2")
                ar_itemdetl(v_Ctr, 29) = row("c_left3")
                ar_itemdetl(v_Ctr, 30) = row("c_right1")
                ar_itemdetl(v_Ctr, 31) = row("c_right2")
                ar_itemdetl(v_Ctr, 32) = row("c_right3")
                ar_itemdetl(v_Ctr, 33) = row("c_runitprice")
                ar_itemdetl(v_Ctr, 34) = row("c_funitprice")
                ar_itemdetl(v_Ctr, 35) = row("c_totprice")
                ar_itemdetl(v_Ctr, 36) = "0.00"
                ar_itemdetl(v_Ctr, 37) = "0.00"
                ar_itemdetl(v_Ctr, 38) = "0.00"
                ar_itemdetl(v_Ctr, 39) = "False"
                ' Boolean columns are stored as the text "True" or "False". The second pass turns
                ' that text back into check states by comparing against "True".
                If row("c_salestax") = True Then ar_itemdetl(v_Ctr, 39) = "True"
                ar_itemdetl(v_Ctr, 40) = "0.00"
                ar_itemdetl(v_Ctr, 41) = "0.00"
                ar_itemdetl(v_Ctr, 42) = "0.00"
                ar_itemdetl(v_Ctr, 43) = "0.00"
                ar_itemdetl(v_Ctr, 44) = "0.00"
                ' The required date is formatted from the date picker, and the text is then taken
                ' from v_StrToDayDate. The call therefore has to come before the read on the next
                ' line.
                f_ReturnStrDate(True, C_dterequireDateTimePicker.Value)
                ar_itemdetl(v_Ctr, 45) = v_StrToDayDate
                ar_itemdetl(v_Ctr, 46) = row("c_discdep")
                ar_itemdetl(v_Ctr, 47) = ""
                ar_itemdetl(v_Ctr, 48) = ""
                ar_itemdetl(v_Ctr, 49) = ""
                If Not IsDBNull(row("c_comt1")) Then _
                    ar_itemdetl(v_Ctr, 47) = row("c_comt1")
                If Not IsDBNull(row("c_comt2")) Then _
                    ar_itemdetl(v_Ctr, 48) = row("c_comt2")
                If Not IsDBNull(row("c_comt3")) Then _
                    ar_itemdetl(v_Ctr, 49) = row("c_comt3")
                ar_itemdetl(v_Ctr, 50) = row("c_shipfrom")
                ar_itemdetl(v_Ctr, 51) = row("c_cost")
                ar_itemdetl(v_Ctr, 52) = "False"
                If row("c_discounton") = True Then ar_itemdetl(v_Ctr, 52) = "True"
                ar_itemdetl(v_Ctr, 53) = row("c_discid1")
                ar_itemdetl(v_Ctr, 54) = row("c_discid2")
                ar_itemdetl(v_Ctr, 55) = ""
                If Not IsDBNull(row("c_discid3")) Then _
                    ar_itemdetl(v_Ctr, 55) = row("c_discid3")
                ar_itemdetl(v_Ctr, 56) = "Y"
                ar_itemdetl(v_Ctr, 57) = "False"
                ar_itemdetl(v_Ctr, 58) = "Y"
                ar_itemdetl(v_Ctr, 59) = row("c_aprice1")
                ar_itemdetl(v_Ctr, 60) = row("c_aprice2")
                ar_itemdetl(v_Ctr, 61) = row("c_aprice3")
                ar_itemdetl(v_Ctr, 62) = row("c_aprice4")
                ar_itemdetl(v_Ctr, 63) = row("c_aprice5")
                ar_itemdetl(v_Ctr, 64) = row("c_aqty1")
                ar_itemdetl(v_Ctr, 65) = row("c_aqty2")
                ar_itemdetl(v_Ctr, 66) = row("c_aqty3")
                ar_itemdetl(v_Ctr, 67) = row("c_aqty4")
                ar_itemdetl(v_Ctr, 68) = row("c_aqty5")
                ar_itemdetl(v_Ctr, 69) = row("c_altqty")
                ar_itemdetl(v_Ctr, 70) = row("c_altid")
                ar_itemdetl(v_Ctr, 71) = "False"
                If row("c_outsidecut") = True Then ar_itemdetl(v_Ctr, 71) = "True"
                ar_itemdetl(v_Ctr, 72) = "False"
                If row("c_sortlock") = True Then ar_itemdetl(v_Ctr, 72) = "True"
                ar_itemdetl(v_Ctr, 73) = ""
                If Not IsDBNull(row("c_sortkey")) Then _
                    ar_itemdetl(v_Ctr, 73) = row("c_sortkey")
                ar_itemdetl(v_Ctr, 74) = row("c_itemkey")
                ar_itemdetl(v_Ctr, 75) = "False"
                ar_itemdetl(v_Ctr, 76) = ""
                ar_itemdetl(v_Ctr, 77) = row("c_invtkeyid")
                ar_itemdetl(v_Ctr, 78) = "False"
                ar_itemdetl(v_Ctr, 79) = row("c_spare1")
                ar_itemdetl(v_Ctr, 80) = "False"
                If row("c_spare2") = True Then ar_itemdetl(v_Ctr, 80) = "True"
                ar_itemdetl(v_Ctr, 81) = row("c_spare3")
                ar_itemdetl(v_Ctr, 82) = row("c_spare4")
                ' Moves to the next array row only after a line has been stored, so filled rows
                ' stay contiguous from row 0.
                v_Ctr += 1

            End If
        Next


        '==================================================================================================
        If ar_itemdetl(0, 0) <> "" Then

            ' v_TotSales and v_ComputedSales live outside the row loop. TryParse resets v_TotSales
            ' to zero on failure, so no value carries over from the previous line.
            Dim v_TotSales As Decimal = Decimal.Zero
            Dim v_ComputedSales As Decimal = Decimal.Zero

            ' Each matching slot gets its own AddNew, then the detail controls are filled and
            ' EndEdit commits the row. That keeps the order AddNew, fill, EndEdit for every line.
            For ctr As Integer = 0 To 500

                If ar_itemdetl(ctr, 1) = v_InvNo Then

                    DetailsBindingSource.AddNew()
                    DetailC_keyidTextBox.Text = ar_itemdetl(ctr, 0)
                    DetailC_invnoTextBox.Text = ar_itemdetl(ctr, 1)
                    DetailC_warehouseTextBox.Text = ar_itemdetl(ctr, 2)
                    DetailC_custnoTextBox.Text = ar_itemdetl(ctr, 3)
                    DetailC_shipnoTextBox.Text = ar_itemdetl(ctr, 4)
                    DetailC_itemnoTextBox.Text = ar_itemdetl(ctr, 5)
                    DetailC_descripTextBox.Text = ar_itemdetl(ctr, 6)
                    DetailC_qtyordTextBox.Text = ar_itemdetl(ctr, 7)
                    DetailC_qtyshipTextBox.Text = ar_itemdetl(ctr, 8)
                    DetailC_qtybackTextBox.Text = ar_itemdetl(ctr, 9)
                    DetailC_chopsizeTextBox.Text = ar_itemdetl(ctr, 10)
                    Dim v_Alt As Decimal = Decimal.Zero
                    Dim v_Ftg As Decimal = Decimal.Zero
                    Dim v_Ord As Decimal = Decimal.Zero
                    Dim v_Loc As Decimal = Decimal.Zero
                    ' A field that does not parse leaves its value at zero, which makes the
                    ' allocation below zero.
                    Decimal.TryParse(ar_itemdetl(ctr, 69), v_Alt)
                    Decimal.TryParse(ar_itemdetl(ctr, 17), v_Ftg)
                    Decimal.TryParse(DetailC_qtyordTextBox.Text, v_Ord)
                    ' The default allocation is ordered quantity × alternate quantity × footage.
                    ' For example, 10 × 2 × 3 gives 60.00.
                    v_Loc = v_Ord * v_Alt * v_Ftg

                    ' "Square" sales with a positive alternate quantity use (footage ÷ alternate
                    ' quantity) × ordered quantity instead. For example, (3 ÷ 2) × 10 gives 15.00.
                    ' The positive check keeps the division away from zero.
                    If Trim(ar_itemdetl(ctr, 24)) = "Square" And Convert.ToDouble(v_Alt) > 0 Then
                        v_Loc = (v_Ftg / v_Alt) * v_Ord
                    End If

                    ' The same computed figure fills the allocation, usage and second footage
                    ' boxes, each formatted to two decimals with "N2".
                    DetailC_alocTextBox.Text = v_Loc.ToString("N2")
                    DetailC_aloc2TextBox.Text = ar_itemdetl(ctr, 12)
                    DetailC_aloc3TextBox.Text = ar_itemdetl(ctr, 13)
                    DetailC_locationTextBox.Text = ar_itemdetl(ctr, 14)
                    DetailC_usageTextBox.Text = v_Loc.ToString("N2")
                    DetailC_shipCheckBox.CheckState = CheckState.Unchecked
                    DetailC_footageTextBox.Text = ar_itemdetl(ctr, 17)
                    DetailC_footage2TextBox.Text = v_Loc.ToString("N2")
                    DetailC_discamtTextBox.Text = ar_itemdetl(ctr, 19)
                    DetailC_discTextBox.Text = ar_itemdetl(ctr, 20)
                    DetailC_uomTextBox.Text = ar_itemdetl(ctr, 21)
                    DetailC_classTextBox.Text = ar_itemdetl(ctr, 22)
                    DetailC_typeTextBox.Text = ar_itemdetl(ctr, 23)
                    DetailC_typesaleComboBox.Text = ar_itemdetl(ctr, 24)
                    ' The combo text "Units" is replaced with "123,Units". Other sale types are
                    ' shown exactly as copied.
                    If Trim(DetailC_typesaleComboBox.Text) = "Units" Then _
                        DetailC_typesaleComboBox.Text = "123,Units"
                    DetailC_typeorderTextBox.Text = ar_itemdetl(ctr, 25)
                    DetailC_statcodeTextBox.Text = ar_itemdetl(ctr, 26)
                    DetailC_left1TextBox.Text = ar_itemdetl(ctr, 27)
                    DetailC_left2TextBox.Text = ar_itemdetl(ctr, 28)
                    DetailC_left3TextBox.Text = ar_itemdetl(ctr, 29)
                    DetailC_right1TextBox.Text = ar_itemdetl(ctr, 30)
                    DetailC_right2TextBox.Text = ar_itemdetl(ctr, 31)
                    DetailC_right3TextBox.Text = ar_itemdetl(ctr, 32)
                    DetailC_runitpriceTextBox.Text = ar_itemdetl(ctr, 33)
                    DetailC_funitpriceTextBox.Text = ar_itemdetl(ctr, 34)
                    DetailC_totpriceTextBox.Text = ar_itemdetl(ctr, 35)

                    ' The line subtotal is ordered quantity times the copied total price. For
                    ' example, 10 × 4.50 gives 45.00. If the price does not parse, the subtotal is
                    ' zero.
                    Decimal.TryParse(DetailC_totpriceTextBox.Text, v_TotSales)
                    v_ComputedSales = v_Ord * v_TotSales
                    DetailC_subtotalTextBox.Text = v_ComputedSales.ToString("N2")
                    DetailC_sltaxTextBox.Text = ar_itemdetl(ctr, 37)
                    DetailC_totsaleTextBox.Text = ar_itemdetl(ctr, 38)
                    ' Each check box is cleared first and checked only when its stored text trims
                    ' to "True". A blank or other value therefore leaves it unchecked.
                    DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
                    If Trim(ar_itemdetl(ctr, 39)) = "True" Then _
                        DetailC_salestaxCheckBox.CheckState = CheckState.Checked
                    DetailC_sttaxTextBox.Text = ar_itemdetl(ctr, 40)
                    DetailC_cttaxTextBox.Text = ar_itemdetl(ctr, 41)
                    DetailC_cytaxTextBox.Text = ar_itemdetl(ctr, 42)
                    DetailC_taxableTextBox.Text = ar_itemdetl(ctr, 43)
                    DetailC_wholesaleTextBox.Text = ar_itemdetl(ctr, 44)
                    DetailC_dterequireTextBox.Text = ar_itemdetl(ctr, 45)
                    DetailC_discdepTextBox.Text = ar_itemdetl(ctr, 46)
                    DetailC_comt1TextBox.Text = ar_itemdetl(ctr, 47)
                    DetailC_comt2TextBox.Text = ar_itemdetl(ctr, 48)
                    DetailC_comt3TextBox.Text = ar_itemdetl(ctr, 49)
                    DetailC_shipfromTextBox.Text = ar_itemdetl(ctr, 50)
                    DetailC_costTextBox.Text = ar_itemdetl(ctr, 51)
                    DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    If Trim(ar_itemdetl(ctr, 52)) = "True" Then _
                        DetailC_discountonCheckBox.CheckState = CheckState.Checked
                    DetailC_discid1TextBox.Text = ar_itemdetl(ctr, 53)
                    DetailC_discid2TextBox.Text = ar_itemdetl(ctr, 54)
                    DetailC_discid3TextBox.Text = ar_itemdetl(ctr, 55)
                    DetailC_discid4TextBox.Text = ar_itemdetl(ctr, 56)
                    ' This box is always cleared and does not read column 57.
                    DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
                    DetailC_discid6TextBox.Text = ar_itemdetl(ctr, 58)
                    DetailC_aprice1TextBox.Text = ar_itemdetl(ctr, 59)
                    DetailC_aprice2TextBox.Text = ar_itemdetl(ctr, 60)
                    DetailC_aprice3TextBox.Text = ar_itemdetl(ctr, 61)
                    DetailC_aprice4TextBox.Text = ar_itemdetl(ctr, 62)
                    DetailC_aprice5TextBox.Text = ar_itemdetl(ctr, 63)
                    DetailC_aqty1TextBox.Text = ar_itemdetl(ctr, 64)
                    DetailC_aqty2TextBox.Text = ar_itemdetl(ctr, 65)
                    DetailC_aqty3TextBox.Text = ar_itemdetl(ctr, 66)
                    DetailC_aqty4TextBox.Text = ar_itemdetl(ctr, 67)
                    DetailC_aqty5TextBox.Text = ar_itemdetl(ctr, 68)
                    DetailC_altqtyTextBox.Text = ar_itemdetl(ctr, 69)
                    DetailC_altidTextBox.Text = ar_itemdetl(ctr, 70)
                    DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
                    If Trim(ar_itemdetl(ctr, 71)) = "True" Then _
                        DetailC_outsidecutCheckBox.CheckState = CheckState.Checked
                    DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
                    If Trim(ar_itemdetl(ctr, 72)) = "True" Then _
                        DetailC_sortlockCheckBox.CheckState = CheckState.Checked
                    DetailC_sortkeyTextBox.Text = ar_itemdetl(ctr, 73)
                    DetailC_itemkeyTextBox.Text = ar_itemdetl(ctr, 74)
                    ' This box is always cleared and does not read column 75.
                    DetailC_doneCheckBox.CheckState = CheckState.Unchecked
                    DetailC_addonTextBox.Text = ar_itemdetl(ctr, 76)
                    DetailC_invtkeyidTextBox.Text = ar_itemdetl(ctr, 77)
                    DetailC_done2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(ar_itemdetl(ctr, 78)) = "True" Then _
                        DetailC_done2CheckBox.CheckState = CheckState.Checked
                    DetailC_spare1TextBox.Text = ar_itemdetl(ctr, 79)
                    DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(ar_itemdetl(ctr, 80)) = "True" Then _
                        DetailC_spare2CheckBox.CheckState = CheckState.Checked
                    DetailC_spare3TextBox.Text = ar_itemdetl(ctr, 81)
                    DetailC_spare4TextBox.Text = ar_itemdetl(ctr, 82)

                    ' Commits the new row to the Details table before the next AddNew starts
                    ' another one.
                    DetailsBindingSource.EndEdit()
                End If
            Next
        End If

    End Sub
    '================================================================================================
    Private Sub CalTermsDueDate()

        Dim v_Days As Int16 = 0
        ' The Now() value is always overwritten by one of the two branches below.
        Dim v_NewDate As Date = Now()

        ' Slot 20 carries the chosen terms text to the dialog. It has to be set before the dialog
        ' opens.
        p_PassValuesC(20, C_termsComboBox.Text)

        ' ShowDialog blocks until the dialog closes, so the return slot is read only after the
        ' dialog has finished. The Using block disposes the form afterwards.
        Using frm_OrderUpd As New OrderUpdates
            With frm_OrderUpd
                .ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            End With
            frm_OrderUpd.TopLevel = True
            frm_OrderUpd.ShowDialog()
        End Using
        ' The day count is read back from slot {23, 1} as text.
        Dim vRetVal As String = f_ReturnValuesC(23, 1)

        Dim d_Val As Decimal = v_Days
        ' If the text does not parse, d_Val becomes zero and the due date equals the base date.
        ' CShort rounds a fractional count to a whole number of days.
        Decimal.TryParse(vRetVal, d_Val)
        v_Days = CShort(d_Val)
        ' Orders of type "C" count from the confirm date. All other orders count from the ship
        ' date. For example, a ship date plus 30 days gives a due date 30 days after shipping.
        If C_typeorderTextBox.Text = "C" Then
            v_NewDate = C_dteconfirmDateTimePicker.Value.AddDays(v_Days)
        Else
            v_NewDate = C_dteshipDateTimePicker.Value.AddDays(v_Days)
        End If
        ' The date is formatted and then read from v_StrToDayDate, the same pattern used for the
        ' required date above.
        f_ReturnStrDate(False, v_NewDate)
        C_dtedueTextBox.Text = v_StrToDayDate

    End Sub
    '================================================================================================
    Private Sub PostReturnCredit()
        vp_InputHasChg2 = False

        ' Slot 15 is set to "Single" before the batch-number dialog opens.
        p_PassValuesC(15, "Single")
        Using frm_GLUpd As New GLUpdates
            With frm_GLUpd
                .ReceiveVars("BatchNo")
            End With
            frm_GLUpd.TopLevel = True
            frm_GLUpd.ShowDialog()
        End Using
        ' Both dialogs answer in the same slot {9, 1}. The batch number is therefore copied into
        ' its own variable before the second dialog overwrites the slot.
        Dim vRetVal As String = f_ReturnValuesC(9, 1)
        Dim v_NewBatch As String = vRetVal
        ' Only the first six characters are compared, so any answer that begins with "NOGOOD"
        ' counts as a failure.
        If Mid(vRetVal, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        Using frm_MiscUpd As New MiscUpdates
            With frm_MiscUpd
                .ReceiveVars("CashID")
            End With
            frm_MiscUpd.TopLevel = True
            frm_MiscUpd.ShowDialog()
        End Using
        ' Reads the cash ID from the slot the second dialog has just filled.
        vRetVal = f_ReturnValuesC(9, 1)
        Dim v_NewCashID As String = vRetVal
        If Mid(vRetVal, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' Both counters have been obtained by this point, so the new payment row is only started
        ' once they are both valid.
        PaymentBindingSource.AddNew()
        CashC_cashidTextBox.Text = v_NewCashID
        CashC_batchTextBox.Text = v_NewBatch
        CashC_custnoTextBox.Text = C_custnoTextBox.Text
        CashC_warehouseTextBox.Text = C_warehouseTextBox.Text
        CashC_companyTextBox.Text = BillingC_companyTextBox.Text
        ' The invoice number is stored as the payment's reference, which ties the credit to this
        ' invoice.
        CashC_refnoTextBox.Text = C_invnoTextBox.Text
        CashC_dtepaidDateTimePicker.Value = Now()
        ' The second assignment replaces Now(), so the paid date ends up as the invoice ship date.
        CashC_dtepaidDateTimePicker.Value = C_dteshipDateTimePicker.Value
        Dim v_Ibal As Decimal = Decimal.Zero
        ' If the balance does not parse, it is treated as zero and the credit becomes 0.00.
        Decimal.TryParse(C_ibalTextBox.Text, v_Ibal)
        ' The sign of the invoice balance is flipped, so -125.50 becomes 125.50 and 40.00 becomes
        ' -40.00. The same figure is used for both the amount paid and the open balance.
        v_Ibal = Decimal.Multiply(v_Ibal, -1)
        CashC_amtpaidTextBox.Text = v_Ibal.ToString("N2")
        CashC_openbalTextBox.Text = v_Ibal.ToString("N2")
        CashC_typeComboBox.SelectedIndex = 4
        CashC_noteTextBox.Text = Trim(C_comt1TextBox.Text)
        CashC_arcodeTextBox.Text = "C"
        ' Only the first three characters of the user name are stored. Mid returns a shorter
        ' string when the name is shorter than that.
        CashC_useridTextBox.Text = Mid(v_UserSelName, 1, 3)
        ' The card fields are blanked so that no card data goes onto a return credit.
        CashC_cardnameTextBox.Text = ""
        CashC_cardexpdteTextBox.Text = ""
        CashC_cardnumberTextBox.Text = ""
        CashC_cardvcodeTextBox.Text = ""
        ' Commits the payment row before the invoice history is posted with the description
        ' "Return".
        PaymentBindingSource.EndEdit()

        Dim v_Descrip As String = "Return"
        PostInvHistory(v_Descrip)

    End Sub
    '================================================================================================

End Class
