Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every back-ordered line of invoice v_OldInvNo onto the current invoice as new detail
    ''' rows. It works in two passes. The first pass copies the qualifying rows into a_Data as
    ''' strings, giving each a new key and resetting the shipping fields. The second pass adds one
    ''' bound detail record per collected row, fills its controls, and derives usage and subtotal.
    ''' Rows that are not back orders, or whose type order is "D", are never copied.
    ''' </summary>
    Private Sub AddBckOrdItems(ByVal v_OldInvNo As String)
        ' Array bounds in VB are upper limits, so a_Data has 501 rows and 101 columns. Only
        ' columns 0 to 82 are written, and each column index lines up with the detail control it
        ' fills in the second pass.
        Const c_MaxB = 500 'Note that zero array starts as 0 
        Dim a_Data(c_MaxB, 100) As String
        Dim vt_Table As DataTable
        vt_Table = OrdersDataSet.Details
        Dim v_Invno As String
        Dim v_Lookupid As String
        Dim vTotQtyBck As Decimal
        ' Every copied row is stamped with this current invoice number, both in its key and in
        ' column 1.
        v_Invno = C_invnoTextBox.Text
        v_Lookupid = ""
        Dim v_Lookupid2 As String
        v_Lookupid2 = ""
        Dim v_Inx1 As Int16
        Dim v_InxLen As Int16
        v_Inx1 = 0
        v_InxLen = 0

        For Each vt_Row As DataRow In vt_Table.Rows
            ' The current values of a deleted DataRow cannot be read, so deleted rows must be
            ' filtered out before any field access.
            If vt_Row.RowState <> DataRowState.Deleted Then
                ' A row qualifies only when it belongs to the old invoice, has a back-ordered
                ' quantity above zero and is not type "D".
                If vt_Row("c_invno") = v_OldInvNo And ValidationUtilities.f_IsGreaterThanZeroDec(vt_Row("c_qtyback")) _
                    And vt_Row("c_typeorder") <> "D" Then
                    ' The key is the current invoice number plus a four-digit sequence taken from
                    ' the right of "0000" and the 1-based count. For example, count 1 gives
                    ' "00001" and Mid from position 2 yields "0001". Count 12 gives "000012" and
                    ' yields "0012".
                    v_Lookupid2 = v_Inx1 + 1
                    v_Lookupid2 = "0000" & (Trim(v_Lookupid2))
                    v_InxLen = Len(Trim(v_Lookupid2))
                    v_Lookupid = v_Invno & Mid(v_Lookupid2, v_InxLen - 3, 4)
                    a_Data(v_Inx1, 0) = v_Lookupid
                    a_Data(v_Inx1, 1) = v_Invno
                    a_Data(v_Inx1, 2) = vt_Row("c_warehouse")
                    a_Data(v_Inx1, 3) = vt_Row("c_custno")
                    a_Data(v_Inx1, 4) = vt_Row("c_shipno")
                    a_Data(v_Inx1, 5) = vt_Row("c_itemno")
                    a_Data(v_Inx1, 6) = vt_Row("c_descrip")
                    ' The old back-ordered quantity goes into column 7, which becomes the new
                    ' line's ordered quantity. The shipped and back-ordered columns 8 and 9 start
                    ' again at zero.
                    a_Data(v_Inx1, 7) = vt_Row("c_qtyback")
                    a_Data(v_Inx1, 8) = "0.00"
                    a_Data(v_Inx1, 9) = "0.00"
                    a_Data(v_Inx1, 10) = ""
                    ' Nullable columns default to "" so that the text boxes never receive DBNull.
                    If Not IsDBNull(vt_Row("c_chopsize")) Then
                        a_Data(v_Inx1, 10) = vt_Row("c_chopsize")
                    End If
                    a_Data(v_Inx1, 11) = "0.00"
                    a_Data(v_Inx1, 12) = "0.00"
                    a_Data(v_Inx1, 13) = "0.00"
                    a_Data(v_Inx1, 14) = ""
                    If Not IsDBNull(vt_Row("c_location")) Then
                        a_Data(v_Inx1, 14) = vt_Row("c_location")
                    End If
                    a_Data(v_Inx1, 15) = "0.00"
                    a_Data(v_Inx1, 16) = "False"
                    a_Data(v_Inx1, 17) = vt_Row("c_footage")
                    a_Data(v_Inx1, 18) = "0.00"
                    a_Data(v_Inx1, 19) = vt_Row("c_discamt")
                    a_Data(v_Inx1, 20) = vt_Row("c_disc")
                    a_Data(v_Inx1, 21) = vt_Row("c_uom")
                    a_Data(v_Inx1, 22) = vt_Row("c_class")
                    a_Data(v_Inx1, 23) = vt_Row("c_type")
                    a_Data(v_Inx1, 24) = vt_Row("c_typesale")
                    ' Copied lines are marked with type order "B" and status code "O", which
                    ' separates them from the old invoice's own lines.
                    a_Data(v_Inx1, 25) = "B"
                    a_Data(v_Inx1, 26) = "O"
                    a_Data(v_Inx1, 27) = vt_Row("c_left1")
                    a_Data(v_Inx1, 28) = vt_Row("c_left2")
                    a_Data(v_Inx1, 29) = vt_Row("c_left3")
                    a_Data(v_Inx1, 30) = vt_Row("c_right1")
                    a_Data(v_Inx1, 31) = vt_Row("c_right2")
                    a_Data(v_Inx1, 32) = vt_Row("c_right3")
                    a_Data(v_Inx1, 33) = vt_Row("c_runitprice")
                    a_Data(v_Inx1, 34) = vt_Row("c_funitprice")
                    a_Data(v_Inx1, 35) = vt_Row("c_totprice")
                    a_Data(v_Inx1, 36) = "0.00"
                    a_Data(v_Inx1, 37) = "0.00"
                    a_Data(v_Inx1, 38) = "0.00"
                    a_Data(v_Inx1, 39) = "False"
                    If vt_Row("c_salestax") = True Then
                        a_Data(v_Inx1, 39) = "True"
                    End If
                    a_Data(v_Inx1, 40) = "0.00"
                    a_Data(v_Inx1, 41) = "0.00"
                    a_Data(v_Inx1, 42) = "0.00"
                    a_Data(v_Inx1, 43) = "0.00"
                    a_Data(v_Inx1, 44) = "0.00"
                    ' f_ReturnStrDate writes its result into the shared v_StrToDayDate, so it must
                    ' be called right before that value is read. Every copied line gets the form's
                    ' required date, not the old line's date.
                    Call Main.f_ReturnStrDate(True, C_dterequireDateTimePicker.Value)
                    a_Data(v_Inx1, 45) = v_StrToDayDate
                    a_Data(v_Inx1, 46) = vt_Row("c_discdep")
                    a_Data(v_Inx1, 47) = ""
                    a_Data(v_Inx1, 48) = ""
                    a_Data(v_Inx1, 49) = ""
                    If Not IsDBNull(vt_Row("c_comt1")) Then
                        a_Data(v_Inx1, 47) = vt_Row("c_comt1")
                    End If
                    If Not IsDBNull(vt_Row("c_comt2")) Then
                        a_Data(v_Inx1, 48) = vt_Row("c_comt2")
                    End If
                    If Not IsDBNull(vt_Row("c_comt3")) Then
                        a_Data(v_Inx1, 49) = vt_Row("c_comt3")
                    End If
                    a_Data(v_Inx1, 50) = vt_Row("c_shipfrom")
                    a_Data(v_Inx1, 51) = vt_Row("c_cost") 'A1
                    a_Data(v_Inx1, 52) = "False"
                    If vt_Row("c_discounton") = True Then
                        a_Data(v_Inx1, 52) = "True"
                    End If
                    a_Data(v_Inx1, 53) = vt_Row("c_discid1") 'A2
                    a_Data(v_Inx1, 54) = vt_Row("c_discid2") 'A3
                    a_Data(v_Inx1, 55) = ""
                    If Not IsDBNull(vt_Row("c_discid3")) Then
                        a_Data(v_Inx1, 55) = vt_Row("c_discid3")
                    End If
                    a_Data(v_Inx1, 56) = "Y" 'A4
                    a_Data(v_Inx1, 57) = "False"
                    a_Data(v_Inx1, 58) = "Y"
                    a_Data(v_Inx1, 59) = vt_Row("c_aprice1")
                    a_Data(v_Inx1, 60) = vt_Row("c_aprice2")
                    a_Data(v_Inx1, 61) = vt_Row("c_aprice3")
                    a_Data(v_Inx1, 62) = vt_Row("c_aprice4")
                    a_Data(v_Inx1, 63) = vt_Row("c_aprice5")
                    a_Data(v_Inx1, 64) = vt_Row("c_aqty1")
                    a_Data(v_Inx1, 65) = vt_Row("c_aqty2")
                    a_Data(v_Inx1, 66) = vt_Row("c_aqty3")
                    a_Data(v_Inx1, 67) = vt_Row("c_aqty4")
                    a_Data(v_Inx1, 68) = vt_Row("c_aqty5")
                    a_Data(v_Inx1, 69) = vt_Row("c_altqty") 'A5
                    a_Data(v_Inx1, 70) = vt_Row("c_altid") 'A6
                    a_Data(v_Inx1, 71) = "False"
                    ' Boolean columns are stored as the strings "True" or "False", and the second
                    ' pass turns them back into check states by comparing trimmed text.
                    If vt_Row("c_outsidecut") = True Then
                        a_Data(v_Inx1, 71) = "True"
                    End If
                    a_Data(v_Inx1, 72) = "False"
                    If vt_Row("c_sortlock") = True Then
                        a_Data(v_Inx1, 72) = "True"
                    End If
                    a_Data(v_Inx1, 73) = ""
                    If Not IsDBNull(vt_Row("c_sortkey")) Then
                        a_Data(v_Inx1, 73) = vt_Row("c_sortkey")
                    End If
                    a_Data(v_Inx1, 74) = vt_Row("c_itemkey")
                    a_Data(v_Inx1, 75) = "False"
                    a_Data(v_Inx1, 76) = ""
                    a_Data(v_Inx1, 77) = vt_Row("c_invtkeyid")
                    a_Data(v_Inx1, 78) = "False"
                    a_Data(v_Inx1, 79) = vt_Row("c_spare1")
                    a_Data(v_Inx1, 80) = "False"
                    If vt_Row("c_spare2") = True Then
                        a_Data(v_Inx1, 80) = "True"
                    End If
                    a_Data(v_Inx1, 81) = vt_Row("c_spare3")
                    a_Data(v_Inx1, 82) = vt_Row("c_spare4")
                    ' v_Inx1 counts the collected rows. It serves as both the next free array slot
                    ' and the source of the key sequence.
                    v_Inx1 = v_Inx1 + 1
                End If
            End If
        Next vt_Row

        ' If the first slot is still unset, no qualifying rows were found, and no detail records
        ' are added.
        If a_Data(0, 0) <> "" Then
            Dim v_QtyBck, v_Chop, v_TotPrice As Decimal
            v_QtyBck = 0.00
            v_Chop = 0.00
            v_TotPrice = 0.00
            Dim v_UsageB, v_SubTotal As Decimal
            v_UsageB = 0.00
            v_SubTotal = 0.00
            Dim v_Inx As Integer
            For v_Inx = 0 To c_MaxB
                ' Filled slots carry the current invoice number in column 1, and this test picks
                ' them out of the fixed-size array.
                If a_Data(v_Inx, 1) = v_Invno Then
                    ' AddNew opens a new detail record that the bound controls below edit. The
                    ' EndEdit at the end of the block commits it before the next record is opened.
                    DetailsBindingSource.AddNew()
                    DetailC_keyidTextBox.Text = a_Data(v_Inx, 0)
                    DetailC_invnoTextBox.Text = a_Data(v_Inx, 1)
                    DetailC_warehouseTextBox.Text = a_Data(v_Inx, 2)
                    DetailC_custnoTextBox.Text = a_Data(v_Inx, 3)
                    DetailC_shipnoTextBox.Text = a_Data(v_Inx, 4)
                    DetailC_itemnoTextBox.Text = a_Data(v_Inx, 5)
                    DetailC_descripTextBox.Text = a_Data(v_Inx, 6)
                    DetailC_qtyordTextBox.Text = a_Data(v_Inx, 7)
                    DetailC_qtyshipTextBox.Text = a_Data(v_Inx, 8)
                    DetailC_qtybackTextBox.Text = a_Data(v_Inx, 9)
                    DetailC_chopsizeTextBox.Text = a_Data(v_Inx, 10)
                    ' TryParse sets its target to zero on bad input, so a missing alternate
                    ' quantity, footage or quantity makes the usage zero rather than failing.
                    ' Because each variable is overwritten on every pass, no value carries over
                    ' from the previous line.
                    Decimal.TryParse(a_Data(v_Inx, 69), vTotQtyBck)
                    Decimal.TryParse(a_Data(v_Inx, 17), v_Chop)
                    Decimal.TryParse(DetailC_qtyordTextBox.Text, v_QtyBck)
                    ' Usage is quantity times alternate quantity times footage. For example,
                    ' quantity 3, alternate quantity 2 and footage 8.5 give 51.00.
                    v_UsageB = v_QtyBck * vTotQtyBck * v_Chop
                    'Differ calc for S.F.
                    If Trim(a_Data(v_Inx, 24)) = "Square" And Convert.ToDouble(vTotQtyBck) > 0 Then
                        v_UsageB = (v_Chop / vTotQtyBck) * v_QtyBck
                    End If
                    ' The allocation, usage and second footage fields all receive the same
                    ' computed usage, formatted to two decimals.
                    DetailC_alocTextBox.Text = v_UsageB.ToString("N2")
                    DetailC_aloc2TextBox.Text = a_Data(v_Inx, 12)
                    DetailC_aloc3TextBox.Text = a_Data(v_Inx, 13)
                    DetailC_locationTextBox.Text = a_Data(v_Inx, 14)
                    DetailC_usageTextBox.Text = v_UsageB.ToString("N2")
                    DetailC_shipCheckBox.CheckState = CheckState.Unchecked
                    DetailC_footageTextBox.Text = a_Data(v_Inx, 17)
                    DetailC_footage2TextBox.Text = v_UsageB.ToString("N2")
                    DetailC_discamtTextBox.Text = a_Data(v_Inx, 19)
                    DetailC_discTextBox.Text = a_Data(v_Inx, 20)
                    DetailC_uomTextBox.Text = a_Data(v_Inx, 21)
                    DetailC_classTextBox.Text = a_Data(v_Inx, 22)
                    DetailC_typeTextBox.Text = a_Data(v_Inx, 23)
                    DetailC_typesaleComboBox.Text = a_Data(v_Inx, 24)
                    ' A plain "Units" sale type is rewritten to "123,Units" to match the text the
                    ' combo box uses.
                    If Trim(DetailC_typesaleComboBox.Text) = "Units" Then
                        DetailC_typesaleComboBox.Text = "123,Units"
                    End If
                    DetailC_typeorderTextBox.Text = a_Data(v_Inx, 25)
                    DetailC_statcodeTextBox.Text = a_Data(v_Inx, 26)
                    DetailC_left1TextBox.Text = a_Data(v_Inx, 27)
                    DetailC_left2TextBox.Text = a_Data(v_Inx, 28)
                    DetailC_left3TextBox.Text = a_Data(v_Inx, 29)
                    DetailC_right1TextBox.Text = a_Data(v_Inx, 30)
                    DetailC_right2TextBox.Text = a_Data(v_Inx, 31)
                    DetailC_right3TextBox.Text = a_Data(v_Inx, 32)
                    DetailC_runitpriceTextBox.Text = a_Data(v_Inx, 33)
                    DetailC_funitpriceTextBox.Text = a_Data(v_Inx, 34)
                    DetailC_totpriceTextBox.Text = a_Data(v_Inx, 35)
                    Decimal.TryParse(DetailC_totpriceTextBox.Text, v_TotPrice)
                    ' The subtotal is recomputed from the new quantity times the unit total price
                    ' and is not copied from the old line. For example, 3 at 12.50 gives 37.50.
                    v_SubTotal = v_QtyBck * v_TotPrice
                    DetailC_subtotalTextBox.Text = v_SubTotal.ToString("N2")
                    DetailC_sltaxTextBox.Text = a_Data(v_Inx, 37)
                    DetailC_totsaleTextBox.Text = a_Data(v_Inx, 38)
                    DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
                    ' Sales tax carries over from the old line, but the tax amount columns copied
                    ' here are all zero.
                    If Trim(a_Data(v_Inx, 39)) = "True" Then
                        DetailC_salestaxCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_sttaxTextBox.Text = a_Data(v_Inx, 40)
                    DetailC_cttaxTextBox.Text = a_Data(v_Inx, 41)
                    DetailC_cytaxTextBox.Text = a_Data(v_Inx, 42)
                    DetailC_taxableTextBox.Text = a_Data(v_Inx, 43)
                    DetailC_wholesaleTextBox.Text = a_Data(v_Inx, 44)
                    DetailC_dterequireTextBox.Text = a_Data(v_Inx, 45)
                    DetailC_discdepTextBox.Text = a_Data(v_Inx, 46)
                    DetailC_comt1TextBox.Text = a_Data(v_Inx, 47)
                    DetailC_comt2TextBox.Text = a_Data(v_Inx, 48)
                    DetailC_comt3TextBox.Text = a_Data(v_Inx, 49)
                    DetailC_shipfromTextBox.Text = a_Data(v_Inx, 50)
                    DetailC_costTextBox.Text = a_Data(v_Inx, 51)
                    DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    If Trim(a_Data(v_Inx, 52)) = "True" Then
                        DetailC_discountonCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_discid1TextBox.Text = a_Data(v_Inx, 53)
                    DetailC_discid2TextBox.Text = a_Data(v_Inx, 54)
                    DetailC_discid3TextBox.Text = a_Data(v_Inx, 55)
                    DetailC_discid4TextBox.Text = a_Data(v_Inx, 56)
                    DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
                    DetailC_discid6TextBox.Text = a_Data(v_Inx, 58)
                    DetailC_aprice1TextBox.Text = a_Data(v_Inx, 59)
                    DetailC_aprice2TextBox.Text = a_Data(v_Inx, 60)
                    DetailC_aprice3TextBox.Text = a_Data(v_Inx, 61)
                    DetailC_aprice4TextBox.Text = a_Data(v_Inx, 62)
                    DetailC_aprice5TextBox.Text = a_Data(v_Inx, 63)
                    DetailC_aqty1TextBox.Text = a_Data(v_Inx, 64)
                    DetailC_aqty2TextBox.Text = a_Data(v_Inx, 65)
                    DetailC_aqty3TextBox.Text = a_Data(v_Inx, 66)
                    DetailC_aqty4TextBox.Text = a_Data(v_Inx, 67)
                    DetailC_aqty5TextBox.Text = a_Data(v_Inx, 68)
                    DetailC_altqtyTextBox.Text = a_Data(v_Inx, 69)
                    DetailC_altidTextBox.Text = a_Data(v_Inx, 70)
                    DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
                    If Trim(a_Data(v_Inx, 71)) = "True" Then
                        DetailC_outsidecutCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
                    If Trim(a_Data(v_Inx, 72)) = "True" Then
                        DetailC_sortlockCheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_sortkeyTextBox.Text = a_Data(v_Inx, 73)
                    DetailC_itemkeyTextBox.Text = a_Data(v_Inx, 74)
                    DetailC_doneCheckBox.CheckState = CheckState.Unchecked
                    DetailC_addonTextBox.Text = a_Data(v_Inx, 76)
                    DetailC_invtkeyidTextBox.Text = a_Data(v_Inx, 77)
                    DetailC_done2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(a_Data(v_Inx, 78)) = "True" Then
                        DetailC_done2CheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_spare1TextBox.Text = a_Data(v_Inx, 79)
                    DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(a_Data(v_Inx, 80)) = "True" Then
                        DetailC_spare2CheckBox.CheckState = CheckState.Checked
                    End If
                    DetailC_spare3TextBox.Text = a_Data(v_Inx, 81)
                    DetailC_spare4TextBox.Text = a_Data(v_Inx, 82)
                    ' Commits the filled record to the binding source so that the next AddNew
                    ' starts a fresh row.
                    DetailsBindingSource.EndEdit()
                End If
            Next

        End If
    End Sub


    ''' <summary>
    ''' Sets the invoice due date to a base date plus the number of days returned for the selected
    ''' payment terms.
    ''' </summary>
    Private Sub CalTermsDueDate()
        Dim v_DueVal As Int16 = 0
        Dim v_DateTemp As Date = Date.Now
        ' The terms text is handed over through Main's value slot 20, and the OrderUpdates dialog
        ' reads it while running modally.
        Call Main.p_PassValuesC(20, C_termsComboBox.Text)
        Using f_frmGetData As New OrderUpdates
            f_frmGetData.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            f_frmGetData.TopLevel = True
            f_frmGetData.ShowDialog()
        End Using

        Dim v_TermVal As String = ""
        ' The dialog leaves the day count in Main's slot 23. It must be read only after ShowDialog
        ' returns.
        v_TermVal = Main.f_ReturnValuesC(23, 1)

        ' A non-numeric result leaves zero days, so the due date then equals the base date.
        Decimal.TryParse(v_TermVal, v_DueVal)
        ' Orders of type "C" count from the confirm date, and all others count from the ship date.
        ' For example, terms of 30 make the due date 30 days after the ship date.
        If C_typeorderTextBox.Text = "C" Then
            v_DateTemp = C_dteconfirmDateTimePicker.Value
            v_DateTemp = v_DateTemp.AddDays(v_DueVal)
        Else
            v_DateTemp = C_dteshipDateTimePicker.Value
            v_DateTemp = v_DateTemp.AddDays(v_DueVal)
        End If
        ' Formats the date into v_StrToDayDate, which is copied straight into the due date field.
        Call Main.f_ReturnStrDate(False, v_DateTemp)
        C_dtedueTextBox.Text = v_StrToDayDate
    End Sub

    ''' <summary>
    ''' Records the invoice balance as a negative payment entry so that it stands as the customer's
    ''' return credit, then posts a "Return" history entry. A batch number and a cash id must both
    ''' be obtained first, or nothing is posted.
    ''' </summary>
    Private Sub PostReturnCredit()
        ' The changed-input flag is cleared first, even if one of the counter checks below aborts
        ' the method.
        vp_InputHasChg2 = False
        Dim v_PrevBat, v_PrevID As String
        Using f_frmGetData As New GLUpdates
            f_frmGetData.ReceiveVars("BatchNo")
            f_frmGetData.TopLevel = True
            f_frmGetData.ShowDialog()
        End Using
        ' Both counter dialogs return their result in Main's slot 9. The batch number must
        ' therefore be captured before the second dialog overwrites that slot.
        v_PrevBat = Main.f_ReturnValuesC(9, 1)
        ' A result starting with "NOGOOD" means the counter could not be obtained. The method
        ' stops before any payment record is opened.
        If Mid(v_PrevBat, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Call Main.p_GetOkOnly()
            Exit Sub
        End If

        Using f_frmGetData As New MiscUpdates
            f_frmGetData.ReceiveVars("CashID")
            f_frmGetData.TopLevel = True
            f_frmGetData.ShowDialog()
        End Using
        v_PrevID = Main.f_ReturnValuesC(9, 1)
        If Mid(v_PrevID, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Call Main.p_GetOkOnly()
            Exit Sub
        End If

        ' Opens a new payment record, which the bound Cash controls below fill in and EndEdit
        ' commits.
        PaymentBindingSource.AddNew()
        CashC_cashidTextBox.Text = v_PrevID
        CashC_batchTextBox.Text = v_PrevBat
        CashC_custnoTextBox.Text = C_custnoTextBox.Text
        CashC_warehouseTextBox.Text = C_warehouseTextBox.Text
        CashC_companyTextBox.Text = BillingC_companyTextBox.Text
        CashC_refnoTextBox.Text = C_invnoTextBox.Text
        CashC_dtepaidDateTimePicker.Value = Date.Now() 'Date Paid
        ' The paid date is set to now and then immediately replaced with the ship date, so the
        ' ship date is the value that remains.
        CashC_dtepaidDateTimePicker.Value = C_dteshipDateTimePicker.Value
        Dim v_CredAmtPaid As Decimal = 0
        Decimal.TryParse(C_ibalTextBox.Text, v_CredAmtPaid)
        ' The balance is negated so that the credit records as a negative payment. For example, a
        ' balance of 125.00 becomes -125.00 in both the amount paid and the open balance.
        v_CredAmtPaid = v_CredAmtPaid * (-1)
        CashC_amtpaidTextBox.Text = v_CredAmtPaid.ToString("N2")
        CashC_openbalTextBox.Text = v_CredAmtPaid.ToString("N2")

        CashC_typeComboBox.SelectedIndex = 4
        CashC_noteTextBox.Text = Trim(C_comt1TextBox.Text)
        CashC_arcodeTextBox.Text = "C"
        ' Only the first three characters of the signed-in user name are stored as the user id.
        CashC_useridTextBox.Text = Mid(v_UserSelName, 1, 3)
        CashC_cardnameTextBox.Text = ""
        CashC_cardexpdteTextBox.Text = ""
        CashC_cardnumberTextBox.Text = ""
        CashC_cardvcodeTextBox.Text = ""
        PaymentBindingSource.EndEdit()
        ' The history entry is written only after the payment record has been committed.
        Call PostInvHistory("Return")
    End Sub

End Class
