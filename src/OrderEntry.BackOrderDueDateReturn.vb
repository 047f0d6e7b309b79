Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing

Partial Public Class OrderEntry
    Inherits Form

    ''' <summary>
    ''' Builds new detail lines for the current invoice from an earlier invoice's backordered lines,
    ''' sets the due date from credit days, and adds a payment row for a return. AddBckOrdItems
    ''' first stages every qualifying old line as a row of strings, then adds one record per staged
    ''' row through DetailsBindingSource, filling the bound controls and committing each with
    ''' EndEdit. CalTermsDueDate and PostReturnCredit exchange values with modal update dialogs
    ''' through Main's numbered pass and return slots, and read each answer only after ShowDialog
    ''' returns. Dates are formatted by f_ReturnStrDate, which leaves its result in the shared
    ''' v_StrToDayDate, so that field is read right after each call.
    ''' </summary>
    Private Sub AddBckOrdItems(ByVal v_OldInvNo As String)
        ' Staging grid of 501 rows by 101 columns; each matching line fills columns 0 to 82 of the
        ' row at v_Cnt, and cells never written stay Nothing.
        Dim v_TempItemAry(500, 100) As String
        Dim v_TDtable As DataTable = OrdersDataSet.Details
        Dim v_A, v_B As String
        Dim v_CharLen, v_Cnt, v_TempCntr As Int16
        Dim v_InvNo As String = C_invnoTextBox.Text
        v_A = "" : v_B = "" : v_CharLen = 0
        v_Cnt = 0 : v_TempCntr = 0
        ' Deleted rows are skipped first because reading their fields would throw; of the rest,
        ' only lines of the old invoice with a backordered quantity above zero and an order type
        ' other than "D" are staged.
        For Each dr As DataRow In v_TDtable.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("c_invno") = v_OldInvNo And f_IsGreaterThanZeroDec(dr("c_qtyback")) And dr("c_typeorder") <> "D" Then
                ' The new line key is the current invoice number plus a four-digit sequence: for
                ' the first match v_B is "00001", length 5, and Mid from position 2 takes "0001";
                ' for the tenth, "000010" yields "0010".
                v_B = CStr(v_Cnt + 1)
                v_B = "0000" + Trim(v_B)
                v_CharLen = Len(Trim(v_B))
                v_A = v_InvNo + Mid(v_B, v_CharLen - 3, 4)
                v_TempItemAry(v_Cnt, 0) = v_A
                ' Column 1 holds the current invoice number, which the copy loop below uses to
                ' recognise filled rows.
                v_TempItemAry(v_Cnt, 1) = v_InvNo
                v_TempItemAry(v_Cnt, 2) = dr("c_warehouse")
                v_TempItemAry(v_Cnt, 3) = dr("c_custno")
                v_TempItemAry(v_Cnt, 4) = dr("c_shipno")
                v_TempItemAry(v_Cnt, 5) = dr("c_itemno")
                v_TempItemAry(v_Cnt, 6) = dr("c_descrip")
                ' The old backordered quantity becomes the new line's ordered quantity, while
                ' shipped and backordered quantities start at zero.
                v_TempItemAry(v_Cnt, 7) = dr("c_qtyback")
                v_TempItemAry(v_Cnt, 8) = "0.00"
                v_TempItemAry(v_Cnt, 9) = "0.00"
                v_TempItemAry(v_Cnt, 10) = ""
                If Not (IsDBNull(dr("c_chopsize"))) Then
                    v_TempItemAry(v_Cnt, 10) = dr("c_chopsize")
                End If
                v_TempItemAry(v_Cnt, 11) = "0.00"
                v_TempItemAry(v_Cnt, 12) = "0.00"
                v_TempItemAry(v_Cnt, 13) = "0.00"
                v_TempItemAry(v_Cnt, 14) = ""
                If Not (IsDBNull(dr("c_location"))) Then
                    v_TempItemAry(v_Cnt, 14) = dr("c_location")
                End If
                v_TempItemAry(v_Cnt, 15) = "0.00"
                v_TempItemAry(v_Cnt, 16) = "False"
                v_TempItemAry(v_Cnt, 17) = dr("c_footage")
                v_TempItemAry(v_Cnt, 18) = "0.00"
                v_TempItemAry(v_Cnt, 19) = dr("c_discamt")
                v_TempItemAry(v_Cnt, 20) = dr("c_disc")
                v_TempItemAry(v_Cnt, 21) = dr("c_uom")
                v_TempItemAry(v_Cnt, 22) = dr("c_class")
                v_TempItemAry(v_Cnt, 23) = dr("c_type")
                v_TempItemAry(v_Cnt, 24) = dr("c_typesale")
                ' Every copied line gets order type "B" here and status "O" below.
                v_TempItemAry(v_Cnt, 25) = "B"

                v_TempItemAry(v_Cnt, 26) = "O"
                v_TempItemAry(v_Cnt, 27) = dr("c_left1")
                v_TempItemAry(v_Cnt, 28) = dr("c_left2")
                v_TempItemAry(v_Cnt, 29) = dr("c_left3")
                v_TempItemAry(v_Cnt, 30) = dr("c_right1")
                v_TempItemAry(v_Cnt, 31) = dr("c_right2")
                v_TempItemAry(v_Cnt, 32) = dr("c_right3")
                v_TempItemAry(v_Cnt, 33) = dr("c_runitprice")
                v_TempItemAry(v_Cnt, 34) = dr("c_funitprice")
                v_TempItemAry(v_Cnt, 35) = dr("c_totprice")
                v_TempItemAry(v_Cnt, 36) = "0.00"
                v_TempItemAry(v_Cnt, 37) = "0.00"
                v_TempItemAry(v_Cnt, 38) = "0.00"
                v_TempItemAry(v_Cnt, 39) = "False"
                ' Boolean fields are staged as the strings "True" or "False", which the copy loop
                ' compares after trimming to set the check boxes.
                If dr("c_salestax") = True Then
                    v_TempItemAry(v_Cnt, 39) = "True"
                End If
                v_TempItemAry(v_Cnt, 40) = "0.00"
                v_TempItemAry(v_Cnt, 41) = "0.00"
                v_TempItemAry(v_Cnt, 42) = "0.00"
                v_TempItemAry(v_Cnt, 43) = "0.00"
                v_TempItemAry(v_Cnt, 44) = "0.00"
                ' f_ReturnStrDate writes into the shared v_StrToDayDate, so the call must come
                ' before that field is read; every staged line gets the same required date from
                ' the header picker.
                f_ReturnStrDate(True, C_dterequireDateTimePicker.Value)
                v_TempItemAry(v_Cnt, 45) = v_StrToDayDate

                v_TempItemAry(v_Cnt, 46) = dr("c_discdep")
                v_TempItemAry(v_Cnt, 47) = ""
                v_TempItemAry(v_Cnt, 48) = ""
                v_TempItemAry(v_Cnt, 49) = ""
                If Not (IsDBNull(dr("c_comt1"))) Then
                    v_TempItemAry(v_Cnt, 47) = dr("c_comt1")
                End If
                If Not (IsDBNull(dr("c_comt2"))) Then
                    v_TempItemAry(v_Cnt, 48) = dr("c_comt2")
                End If
                If Not (IsDBNull(dr("c_comt3"))) Then
                    v_TempItemAry(v_Cnt, 49) = dr("c_comt3")
                End If
                v_TempItemAry(v_Cnt, 50) = dr("c_shipfrom")
                v_TempItemAry(v_Cnt, 51) = dr("c_cost")
                v_TempItemAry(v_Cnt, 52) = "False"
                If dr("c_discounton") = True Then
                    v_TempItemAry(v_Cnt, 52) = "True"
                End If
                v_TempItemAry(v_Cnt, 53) = dr("c_discid1")
                v_TempItemAry(v_Cnt, 54) = dr("c_discid2")
                v_TempItemAry(v_Cnt, 55) = ""
                If Not (IsDBNull(dr("c_discid3"))) Then
                    v_TempItemAry(v_Cnt, 55) = dr("c_discid3")
                End If
                v_TempItemAry(v_Cnt, 56) = "Y"
                v_TempItemAry(v_Cnt, 57) = "False"
                v_TempItemAry(v_Cnt, 58) = "Y"
                v_TempItemAry(v_Cnt, 59) = dr("c_aprice1")
                v_TempItemAry(v_Cnt, 60) = dr("c_aprice2")
                v_TempItemAry(v_Cnt, 61) = dr("c_aprice3")
                v_TempItemAry(v_Cnt, 62) = dr("c_aprice4")
                v_TempItemAry(v_Cnt, 63) = dr("c_aprice5")
                v_TempItemAry(v_Cnt, 64) = dr("c_aqty1")
                v_TempItemAry(v_Cnt, 65) = dr("c_aqty2")
                v_TempItemAry(v_Cnt, 66) = dr("c_aqty3")
                v_TempItemAry(v_Cnt, 67) = dr("c_aqty4")
                v_TempItemAry(v_Cnt, 68) = dr("c_aqty5")
                v_TempItemAry(v_Cnt, 69) = dr("c_altqty")
                v_TempItemAry(v_Cnt, 70) = dr("c_altid")
                v_TempItemAry(v_Cnt, 71) = "False"
                If dr("c_outsidecut") = True Then
                    v_TempItemAry(v_Cnt, 71) = "True"
                End If
                v_TempItemAry(v_Cnt, 72) = "False"
                If dr("c_sortlock") = True Then
                    v_TempItemAry(v_Cnt, 72) = "True"
                End If
                v_TempItemAry(v_Cnt, 73) = ""
                If Not (IsDBNull(dr("c_sortkey"))) Then
                    v_TempItemAry(v_Cnt, 73) = dr("c_sortkey")
                End If
                v_TempItemAry(v_Cnt, 74) = dr("c_itemkey")
                v_TempItemAry(v_Cnt, 75) = "False"
                v_TempItemAry(v_Cnt, 76) = ""
                v_TempItemAry(v_Cnt, 77) = dr("c_invtkeyid")
                v_TempItemAry(v_Cnt, 78) = "False"
                v_TempItemAry(v_Cnt, 79) = dr("c_spare1")
                v_TempItemAry(v_Cnt, 80) = "False"
                If dr("c_spare2") = True Then
                    v_TempItemAry(v_Cnt, 80) = "True"
                End If
                v_TempItemAry(v_Cnt, 81) = dr("c_spare3")
                v_TempItemAry(v_Cnt, 82) = dr("c_spare4")
                ' v_Cnt counts matched lines and is also the next free row of the grid.
                v_Cnt = v_Cnt + 1
            End If
        Next
        v_TDtable = Nothing
        ' Row 0 column 0 is only set when at least one line matched, so an old invoice with no
        ' qualifying lines adds nothing.
        If v_TempItemAry(0, 0) <> "" Then
            Dim v_BQty As Decimal = 0 : Dim v_QtyBack As Decimal = 0
            Dim v_SPrice As Decimal = 0 : Dim v_TPrice As Decimal = 0
            Dim v_Tot As Decimal = 0 : Dim v_SAPrice As Decimal = 0
            ' Scans staging rows 0 through 500 and copies those whose column 1 carries the current
            ' invoice number; unwritten rows hold Nothing and do not match a non-empty invoice
            ' number.
            For v_Cnt = 0 To 500
                If v_TempItemAry(v_Cnt, 1) = v_InvNo Then
                    ' AddNew makes a fresh detail record current, so the bound controls filled
                    ' below write into it until EndEdit commits it.
                    DetailsBindingSource.AddNew()
                    DetailC_keyidTextBox.Text = v_TempItemAry(v_Cnt, 0)
                    DetailC_invnoTextBox.Text = v_TempItemAry(v_Cnt, 1)
                    DetailC_warehouseTextBox.Text = v_TempItemAry(v_Cnt, 2)
                    DetailC_custnoTextBox.Text = v_TempItemAry(v_Cnt, 3)
                    DetailC_shipnoTextBox.Text = v_TempItemAry(v_Cnt, 4)
                    DetailC_itemnoTextBox.Text = v_TempItemAry(v_Cnt, 5)
                    DetailC_descripTextBox.Text = v_TempItemAry(v_Cnt, 6)
                    DetailC_qtyordTextBox.Text = v_TempItemAry(v_Cnt, 7)
                    DetailC_qtyshipTextBox.Text = v_TempItemAry(v_Cnt, 8)
                    DetailC_qtybackTextBox.Text = v_TempItemAry(v_Cnt, 9)
                    DetailC_chopsizeTextBox.Text = v_TempItemAry(v_Cnt, 10)
                    ' Decimal.TryParse leaves 0 when text does not parse, so a blank alternate
                    ' quantity or footage makes the figure below zero rather than failing;
                    ' v_QtyBack here holds the footage column.
                    Decimal.TryParse(v_TempItemAry(v_Cnt, 69), v_BQty)
                    Decimal.TryParse(v_TempItemAry(v_Cnt, 17), v_QtyBack)
                    Decimal.TryParse(DetailC_qtyordTextBox.Text, v_Tot)
                    ' The figure is ordered quantity times alternate quantity times footage:
                    ' ordered 3, alternate 2, footage 10 gives 60. For a "Square" sale with an
                    ' alternate quantity above zero it is footage divided by alternate quantity
                    ' times ordered quantity, so the same numbers give 15, and the zero check
                    ' keeps the division from running on zero.
                    v_SAPrice = v_Tot * v_BQty * v_QtyBack
                    If Trim(v_TempItemAry(v_Cnt, 24)) = "Square" And v_BQty > 0.0 Then
                        v_SAPrice = (v_QtyBack / v_BQty) * v_Tot
                    End If
                    ' The same figure, formatted with two decimals and group separators, fills the
                    ' aloc, usage and second footage fields.
                    DetailC_alocTextBox.Text = v_SAPrice.ToString("N2")
                    DetailC_aloc2TextBox.Text = v_TempItemAry(v_Cnt, 12)
                    DetailC_aloc3TextBox.Text = v_TempItemAry(v_Cnt, 13)
                    DetailC_locationTextBox.Text = v_TempItemAry(v_Cnt, 14)
                    DetailC_usageTextBox.Text = v_SAPrice.ToString("N2")
                    DetailC_shipCheckBox.CheckState = CheckState.Unchecked
                    DetailC_footageTextBox.Text = v_TempItemAry(v_Cnt, 17)
                    DetailC_footage2TextBox.Text = v_SAPrice.ToString("N2")
                    DetailC_discamtTextBox.Text = v_TempItemAry(v_Cnt, 19)
                    DetailC_discTextBox.Text = v_TempItemAry(v_Cnt, 20)
                    DetailC_uomTextBox.Text = v_TempItemAry(v_Cnt, 21)
                    DetailC_classTextBox.Text = v_TempItemAry(v_Cnt, 22)
                    DetailC_typeTextBox.Text = v_TempItemAry(v_Cnt, 23)
                    DetailC_typesaleComboBox.Text = v_TempItemAry(v_Cnt, 24)
                    ' A "Units" sale type is replaced in the combo box by the text "123,Units".
                    If Trim(DetailC_typesaleComboBox.Text) = "Units" Then
                        DetailC_typesaleComboBox.Text = "123" + "," + "Units"
                    End If

                    DetailC_typeorderTextBox.Text = v_TempItemAry(v_Cnt, 25)
                    DetailC_statcodeTextBox.Text = v_TempItemAry(v_Cnt, 26)
                    DetailC_left1TextBox.Text = v_TempItemAry(v_Cnt, 27)
                    DetailC_left2TextBox.Text = v_TempItemAry(v_Cnt, 28)
                    DetailC_left3TextBox.Text = v_TempItemAry(v_Cnt, 29)
                    DetailC_right1TextBox.Text = v_TempItemAry(v_Cnt, 30)
                    DetailC_right2TextBox.Text = v_TempItemAry(v_Cnt, 31)
                    DetailC_right3TextBox.Text = v_TempItemAry(v_Cnt, 32)
                    DetailC_runitpriceTextBox.Text = v_TempItemAry(v_Cnt, 33)
                    DetailC_funitpriceTextBox.Text = v_TempItemAry(v_Cnt, 34)
                    DetailC_totpriceTextBox.Text = v_TempItemAry(v_Cnt, 35)
                    ' Subtotal is ordered quantity times the copied total price: 3 at 12.50 gives
                    ' 37.50; a price that does not parse gives zero.
                    Decimal.TryParse(DetailC_totpriceTextBox.Text, v_SPrice)
                    v_TPrice = v_Tot * v_SPrice
                    DetailC_subtotalTextBox.Text = v_TPrice.ToString("N2")
                    DetailC_sltaxTextBox.Text = v_TempItemAry(v_Cnt, 37)
                    DetailC_totsaleTextBox.Text = v_TempItemAry(v_Cnt, 38)
                    ' Each check box is cleared first and checked only when its staged string is
                    ' "True", so any other value leaves it unchecked.
                    DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
                    If Trim(v_TempItemAry(v_Cnt, 39)) = "True" Then
                        DetailC_salestaxCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_sttaxTextBox.Text = v_TempItemAry(v_Cnt, 40)
                    DetailC_cttaxTextBox.Text = v_TempItemAry(v_Cnt, 41)
                    DetailC_cytaxTextBox.Text = v_TempItemAry(v_Cnt, 42)
                    DetailC_taxableTextBox.Text = v_TempItemAry(v_Cnt, 43)
                    DetailC_wholesaleTextBox.Text = v_TempItemAry(v_Cnt, 44)
                    DetailC_dterequireTextBox.Text = v_TempItemAry(v_Cnt, 45)
                    DetailC_discdepTextBox.Text = v_TempItemAry(v_Cnt, 46)
                    DetailC_comt1TextBox.Text = v_TempItemAry(v_Cnt, 47)
                    DetailC_comt2TextBox.Text = v_TempItemAry(v_Cnt, 48)
                    DetailC_comt3TextBox.Text = v_TempItemAry(v_Cnt, 49)
                    DetailC_shipfromTextBox.Text = v_TempItemAry(v_Cnt, 50)
                    DetailC_costTextBox.Text = v_TempItemAry(v_Cnt, 51)
                    DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    If Trim(v_TempItemAry(v_Cnt, 52)) = "True" Then
                        DetailC_discountonCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_discid1TextBox.Text = v_TempItemAry(v_Cnt, 53)
                    DetailC_discid2TextBox.Text = v_TempItemAry(v_Cnt, 54)
                    DetailC_discid3TextBox.Text = v_TempItemAry(v_Cnt, 55)
                    DetailC_discid4TextBox.Text = v_TempItemAry(v_Cnt, 56)
                    ' The discid5 and done check boxes are always left unchecked on copied lines.
                    DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
                    DetailC_discid6TextBox.Text = v_TempItemAry(v_Cnt, 58)
                    DetailC_aprice1TextBox.Text = v_TempItemAry(v_Cnt, 59)
                    DetailC_aprice2TextBox.Text = v_TempItemAry(v_Cnt, 60)
                    DetailC_aprice3TextBox.Text = v_TempItemAry(v_Cnt, 61)
                    DetailC_aprice4TextBox.Text = v_TempItemAry(v_Cnt, 62)
                    DetailC_aprice5TextBox.Text = v_TempItemAry(v_Cnt, 63)

                    DetailC_aqty1TextBox.Text = v_TempItemAry(v_Cnt, 64)
                    DetailC_aqty2TextBox.Text = v_TempItemAry(v_Cnt, 65)
                    DetailC_aqty3TextBox.Text = v_TempItemAry(v_Cnt, 66)
                    DetailC_aqty4TextBox.Text = v_TempItemAry(v_Cnt, 67)
                    DetailC_aqty5TextBox.Text = v_TempItemAry(v_Cnt, 68)
                    DetailC_altqtyTextBox.Text = v_TempItemAry(v_Cnt, 69)
                    DetailC_altidTextBox.Text = v_TempItemAry(v_Cnt, 70)
                    DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
                    If Trim(v_TempItemAry(v_Cnt, 71)) = "True" Then
                        DetailC_outsidecutCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
                    If Trim(v_TempItemAry(v_Cnt, 72)) = "True" Then
                        DetailC_sortlockCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_sortkeyTextBox.Text = v_TempItemAry(v_Cnt, 73)
                    DetailC_itemkeyTextBox.Text = v_TempItemAry(v_Cnt, 74)
                    DetailC_doneCheckBox.CheckState = CheckState.Unchecked
                    DetailC_addonTextBox.Text = v_TempItemAry(v_Cnt, 76)
                    DetailC_invtkeyidTextBox.Text = v_TempItemAry(v_Cnt, 77)
                    DetailC_done2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(v_TempItemAry(v_Cnt, 78)) = "True" Then
                        DetailC_done2CheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_spare1TextBox.Text = v_TempItemAry(v_Cnt, 79)
                    DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(v_TempItemAry(v_Cnt, 80)) = "True" Then
                        DetailC_spare2CheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_spare3TextBox.Text = v_TempItemAry(v_Cnt, 81)
                    DetailC_spare4TextBox.Text = v_TempItemAry(v_Cnt, 82)
                    ' EndEdit commits this record before the next AddNew replaces the current
                    ' position.
                    DetailsBindingSource.EndEdit()
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Asks the OrderUpdates dialog for the credit days of the selected terms and sets the due date
    ''' text to a base date plus those days.
    ''' </summary>
    Private Sub CalTermsDueDate()
        Dim v_CrDays As Int16 = 0 : Dim v_NewDate As Date = Date.Now : Dim v_Msg As String
        ' Slot 20 carries the terms text to the dialog; because it is shown modally, its answer in
        ' return slot 23 is ready once ShowDialog returns.
        Main.p_PassValuesC(20, C_termsComboBox.Text)
        Using passvalues As New OrderUpdates
            passvalues.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            passvalues.TopLevel = True
            passvalues.ShowDialog()
        End Using
        v_Msg = Main.f_ReturnValuesC(23, 1)
        ' The text reaches the Int16 through by-reference conversion; text that does not parse
        ' gives zero days, so the due date equals the base date.
        Decimal.TryParse(v_Msg, v_CrDays)
        ' Order type "C" counts from the confirm date and every other type from the ship date, so
        ' 30 days of terms puts the due date 30 days after that base date.
        If C_typeorderTextBox.Text = "C" Then
            v_NewDate = C_dteconfirmDateTimePicker.Value.AddDays(v_CrDays)
        Else
            v_NewDate = C_dteshipDateTimePicker.Value.AddDays(v_CrDays)
        End If
        ' Called with False rather than the True used for the required date in AddBckOrdItems; the
        ' result is then read from the shared v_StrToDayDate.
        f_ReturnStrDate(False, v_NewDate)
        C_dtedueTextBox.Text = v_StrToDayDate
    End Sub
    ''' <summary>
    ''' Adds a payment row for a return on the current invoice, numbered from a batch counter and a
    ''' cash ID counter, with the negated invoice balance as its amount, then records invoice
    ''' history.
    ''' </summary>
    Private Sub PostReturnCredit()
        Dim v_BatchNo As String : Dim v_CashID As String
        Dim v_New As Decimal
        vp_InputHasChg2 = False
        ' Slot 15 is set to "Single" before GLUpdates issues the batch number.
        Main.p_PassValuesC(15, "Single")
        Using passvalues As New GLUpdates
            passvalues.ReceiveVars("BatchNo")
            passvalues.TopLevel = True
            passvalues.ShowDialog()
        End Using
        ' Both counter dialogs answer in return slot (9, 1), so the batch number must be read
        ' before the cash ID dialog overwrites it.
        v_BatchNo = Main.f_ReturnValuesC(9, 1)
        ' A result starting with "NOGOOD" means no number was issued; the shared v_Msg and
        ' v_MsgIcon are set for Main.p_GetOkOnly and the method exits before any payment row
        ' exists.
        If Mid(v_BatchNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Main.p_GetOkOnly()
            Exit Sub
        End If
        Using passvalues As New MiscUpdates
            passvalues.ReceiveVars("CashID")
            passvalues.TopLevel = True
            passvalues.ShowDialog()
        End Using
        v_CashID = Main.f_ReturnValuesC(9, 1)
        ' The cash ID gets the same check, so on failure no payment row is added either.
        If Mid(v_CashID, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Main.p_GetOkOnly()
            Exit Sub
        End If
        ' AddNew makes a new payment record current for the bound Cash controls; EndEdit below
        ' commits it.
        PaymentBindingSource.AddNew()
        CashC_cashidTextBox.Text = v_CashID
        CashC_batchTextBox.Text = v_BatchNo
        CashC_custnoTextBox.Text = C_custnoTextBox.Text
        CashC_warehouseTextBox.Text = C_warehouseTextBox.Text
        CashC_companyTextBox.Text = BillingC_companyTextBox.Text
        CashC_refnoTextBox.Text = C_invnoTextBox.Text
        ' The paid date ends as the header ship date, since the next line replaces the Date.Now
        ' value at once.
        CashC_dtepaidDateTimePicker.Value = Date.Now
        CashC_dtepaidDateTimePicker.Value = C_dteshipDateTimePicker.Value
        v_New = 0
        Decimal.TryParse(C_ibalTextBox.Text, v_New)
        ' The invoice balance is negated, so a balance of 125.00 is recorded as -125.00 in both
        ' the paid amount and the open balance; an unparseable balance gives 0.00.
        v_New = v_New * (-1)
        CashC_amtpaidTextBox.Text = v_New.ToString("N2")
        CashC_openbalTextBox.Text = v_New.ToString("N2")
        ' Index 4 selects the fifth entry of the payment type list.
        CashC_typeComboBox.SelectedIndex = 4
        CashC_noteTextBox.Text = Trim(C_comt1TextBox.Text)
        CashC_arcodeTextBox.Text = "C"
        ' Only the first three characters of v_UserSelName are kept.
        CashC_useridTextBox.Text = Mid(v_UserSelName, 1, 3)
        CashC_cardnameTextBox.Text = ""
        CashC_cardexpdteTextBox.Text = ""
        CashC_cardnumberTextBox.Text = ""
        CashC_cardvcodeTextBox.Text = ""
        PaymentBindingSource.EndEdit()
        ' History is posted with "Return" only after the payment row has been committed.
        Call PostInvHistory("Return")
    End Sub
End Class
