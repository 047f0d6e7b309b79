Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class EditOrders
    Inherits Form

    '======================================================================================================== 
    Private Sub LoadOrdLineItem(ByVal cItemKeyID As String, ByVal cDoWhat As String)
        '======================================================================================================== 
        'The purpose of this procedure is to load a detail record from datatable into array.
        ' If cDoWhat is "A", then Add a detail record; otherwise Change
        '(or Show) the detail record...
        '======================================================================================================== 
        Dim x As Short
        Dim MyRow As DataRow
        Dim MyDetailsDataTable As DataTable
        Dim cItemKeyIDTrim As String

        ' Each line load starts with the web-orders link disabled and its flag cleared, whatever
        ' the line turns out to be.
        m_LinkWebOrders.Enabled = False : m_WebOrdersExist = False

        ' Only column 0 of array rows 0 and 1 is blanked; that is enough for the emptiness test
        ' after the search to tell whether a matching detail row was found.
        For x = 0 To 1
            v_cOrdLineItemAry(x, 0) = ""
        Next x

        ' The Details table is both the source for the array and the target of the write-back.
        ' Rows are always matched by comparing c_keyid with the trimmed key.
        MyDetailsDataTable = OrdersDataSet.Details

        cItemKeyIDTrim = Trim(cItemKeyID)
        x = 0
        ' Only the first row whose c_keyid equals the trimmed key is copied, and the loop stops
        ' there. x stays at 0, so the line always lands in array row 0, the row the write-back
        ' reads from later.
        For Each MyRow In MyDetailsDataTable.Rows
            If MyRow("c_keyid") = cItemKeyIDTrim Then
                ' Please Note: Be careful when entering records into array, make sure m_Max is not exceeded 
                v_cOrdLineItemAry(x, 0) = MyRow("c_keyid") : v_cOrdLineItemAry(x, 1) = MyRow("c_invno")
                v_cOrdLineItemAry(x, 2) = MyRow("c_warehouse") : v_cOrdLineItemAry(x, 3) = MyRow("c_custno")
                v_cOrdLineItemAry(x, 4) = MyRow("c_shipno") : v_cOrdLineItemAry(x, 5) = MyRow("c_itemno")
                v_cOrdLineItemAry(x, 6) = MyRow("c_descrip") : v_cOrdLineItemAry(x, 7) = MyRow("c_qtyord")
                v_cOrdLineItemAry(x, 8) = MyRow("c_qtyship") : v_cOrdLineItemAry(x, 9) = MyRow("c_qtyback")
                ' Columns that may be null are first given a default ("" here, "None", "0.00", "0"
                ' or "N" below) and are then overwritten only when the row holds a value. The slot
                ' therefore never receives DBNull.
                v_cOrdLineItemAry(x, 10) = "" : If Not IsDBNull(MyRow("c_chopsize")) Then v_cOrdLineItemAry(x, 10) = MyRow("c_chopsize")
                v_cOrdLineItemAry(x, 11) = MyRow("c_aloc") : v_cOrdLineItemAry(x, 12) = MyRow("c_aloc2")
                v_cOrdLineItemAry(x, 13) = MyRow("c_aloc3") : v_cOrdLineItemAry(x, 14) = ""
                If Not IsDBNull(MyRow("c_location")) Then v_cOrdLineItemAry(x, 14) = MyRow("c_location")
                v_cOrdLineItemAry(x, 15) = MyRow("c_usage") : v_cOrdLineItemAry(x, 16) = "False"
                ' Boolean columns are stored in the array as the strings "True" or "False"; the
                ' line editor and the write-back both work from this string form.
                If MyRow("c_ship") = True Then v_cOrdLineItemAry(x, 16) = "True"
                v_cOrdLineItemAry(x, 17) = MyRow("c_footage") : v_cOrdLineItemAry(x, 18) = MyRow("c_footage2")
                v_cOrdLineItemAry(x, 19) = MyRow("c_discamt") : v_cOrdLineItemAry(x, 20) = MyRow("c_disc")
                v_cOrdLineItemAry(x, 21) = MyRow("c_uom") : v_cOrdLineItemAry(x, 22) = MyRow("c_class")
                v_cOrdLineItemAry(x, 23) = MyRow("c_type") : v_cOrdLineItemAry(x, 24) = MyRow("c_typesale")
                v_cOrdLineItemAry(x, 25) = MyRow("c_typeorder") : v_cOrdLineItemAry(x, 26) = MyRow("c_statcode")
                v_cOrdLineItemAry(x, 27) = MyRow("c_left1") : v_cOrdLineItemAry(x, 28) = MyRow("c_left2")
                v_cOrdLineItemAry(x, 29) = MyRow("c_left3") : v_cOrdLineItemAry(x, 30) = MyRow("c_right1")
                v_cOrdLineItemAry(x, 31) = MyRow("c_right2") : v_cOrdLineItemAry(x, 32) = MyRow("c_right3")
                v_cOrdLineItemAry(x, 33) = MyRow("c_runitprice") : v_cOrdLineItemAry(x, 34) = MyRow("c_funitprice")
                v_cOrdLineItemAry(x, 35) = MyRow("c_totprice") : v_cOrdLineItemAry(x, 36) = MyRow("c_subtotal")
                v_cOrdLineItemAry(x, 37) = MyRow("c_sltax") : v_cOrdLineItemAry(x, 38) = MyRow("c_totsale")
                v_cOrdLineItemAry(x, 39) = "False" : If MyRow("c_salestax") = True Then v_cOrdLineItemAry(x, 39) = "True"
                v_cOrdLineItemAry(x, 40) = MyRow("c_sttax") : v_cOrdLineItemAry(x, 41) = MyRow("c_cttax")
                v_cOrdLineItemAry(x, 42) = MyRow("c_cytax") : v_cOrdLineItemAry(x, 43) = MyRow("c_taxable")
                v_cOrdLineItemAry(x, 44) = MyRow("c_wholesale") : v_cOrdLineItemAry(x, 45) = MyRow("c_dterequire")
                ' Column 46 falls back to the required date when c_dteship is null, so the slot is
                ' never empty. Neither 45 nor 46 is copied back to the row afterwards.
                v_cOrdLineItemAry(x, 46) = MyRow("c_dterequire")
                If Not IsDBNull(MyRow("c_dteship")) Then v_cOrdLineItemAry(x, 46) = MyRow("c_dteship")
                v_cOrdLineItemAry(x, 47) = MyRow("c_discdep") : v_cOrdLineItemAry(x, 48) = ""
                v_cOrdLineItemAry(x, 49) = "" : v_cOrdLineItemAry(x, 50) = ""
                If Not IsDBNull(MyRow("c_comt1")) Then v_cOrdLineItemAry(x, 48) = MyRow("c_comt1")
                If Not IsDBNull(MyRow("c_comt2")) Then v_cOrdLineItemAry(x, 49) = MyRow("c_comt2")
                If Not IsDBNull(MyRow("c_comt3")) Then v_cOrdLineItemAry(x, 50) = MyRow("c_comt3")
                v_cOrdLineItemAry(x, 51) = MyRow("c_shipfrom") : v_cOrdLineItemAry(x, 52) = MyRow("c_cost")
                v_cOrdLineItemAry(x, 53) = "False" : If MyRow("c_discounton") = True Then v_cOrdLineItemAry(x, 53) = "True"
                v_cOrdLineItemAry(x, 54) = MyRow("c_discid1") : v_cOrdLineItemAry(x, 55) = MyRow("c_discid2")
                v_cOrdLineItemAry(x, 56) = "N" : If Not IsDBNull(MyRow("c_discid3")) Then v_cOrdLineItemAry(x, 56) = MyRow("c_discid3")
                v_cOrdLineItemAry(x, 57) = MyRow("c_discid4")
                v_cOrdLineItemAry(x, 58) = "False" : If MyRow("c_discid5") = True Then v_cOrdLineItemAry(x, 58) = "True"
                v_cOrdLineItemAry(x, 59) = MyRow("c_discid6") : v_cOrdLineItemAry(x, 60) = MyRow("c_aprice1")
                v_cOrdLineItemAry(x, 61) = MyRow("c_aprice2") : v_cOrdLineItemAry(x, 62) = MyRow("c_aprice3")
                v_cOrdLineItemAry(x, 63) = MyRow("c_aprice4") : v_cOrdLineItemAry(x, 64) = MyRow("c_aprice5")
                v_cOrdLineItemAry(x, 65) = MyRow("c_aqty1") : v_cOrdLineItemAry(x, 66) = MyRow("c_aqty2")
                v_cOrdLineItemAry(x, 67) = MyRow("c_aqty3") : v_cOrdLineItemAry(x, 68) = MyRow("c_aqty4")
                v_cOrdLineItemAry(x, 69) = MyRow("c_aqty5") : v_cOrdLineItemAry(x, 70) = MyRow("c_altqty")
                v_cOrdLineItemAry(x, 71) = MyRow("c_altid")
                v_cOrdLineItemAry(x, 72) = "False" : If MyRow("c_outsidecut") = True Then v_cOrdLineItemAry(x, 72) = "True"
                v_cOrdLineItemAry(x, 73) = "False" : If MyRow("c_sortlock") = True Then v_cOrdLineItemAry(x, 73) = "True"
                v_cOrdLineItemAry(x, 74) = "None" : If Not IsDBNull(MyRow("c_sortkey")) Then v_cOrdLineItemAry(x, 74) = MyRow("c_sortkey")
                v_cOrdLineItemAry(x, 75) = MyRow("c_itemkey")
                v_cOrdLineItemAry(x, 76) = "False" : If MyRow("c_done") = True Then v_cOrdLineItemAry(x, 76) = "True"
                v_cOrdLineItemAry(x, 77) = "False" : If MyRow("c_done2") = True Then v_cOrdLineItemAry(x, 77) = "True"
                v_cOrdLineItemAry(x, 78) = ""
                If Not IsDBNull(MyRow("c_addon")) Then v_cOrdLineItemAry(x, 78) = MyRow("c_addon")
                v_cOrdLineItemAry(x, 79) = MyRow("c_invtkeyid")
                v_cOrdLineItemAry(x, 80) = "None" : If Not IsDBNull(MyRow("c_spare1")) Then v_cOrdLineItemAry(x, 80) = MyRow("c_spare1")
                v_cOrdLineItemAry(x, 81) = "False" : If MyRow("c_spare2") = True Then v_cOrdLineItemAry(x, 81) = "True"
                v_cOrdLineItemAry(x, 82) = "0.00" : If Not IsDBNull(MyRow("c_spare3")) Then v_cOrdLineItemAry(x, 82) = MyRow("c_spare3")
                v_cOrdLineItemAry(x, 83) = "0" : If Not IsDBNull(MyRow("c_spare4")) Then v_cOrdLineItemAry(x, 83) = MyRow("c_spare4")
                ' Columns 85–93 are not taken from the row. They carry context for the line
                ' editor: the last-used inch values and sale type kept from the previous line,
                ' plus the discount class, date added, sales-tax flag and tax code from the order
                ' header.
                v_cOrdLineItemAry(x, 85) = vp_LastUSuInches
                v_cOrdLineItemAry(x, 86) = vp_LastMTuInches
                v_cOrdLineItemAry(x, 87) = vp_LastUSuInches2
                v_cOrdLineItemAry(x, 88) = vp_LastMTuInches2
                v_cOrdLineItemAry(x, 89) = vp_LastTypeSale
                v_cOrdLineItemAry(x, 90) = BillingC_discclassTextBox.Text
                ' The header's date-added text is handed to f_ReturnStrDate, and column 91 reads
                ' v_StrToDayDate immediately afterwards.
                Call f_ReturnStrDate(True, C_dteaddedTextBox.Text)
                v_cOrdLineItemAry(x, 91) = v_StrToDayDate
                v_cOrdLineItemAry(x, 92) = "False"
                ' The header's sales-tax check box is passed as a string flag, separate from the
                ' line's own c_salestax in column 39.
                If C_salestaxCheckBox.CheckState = CheckState.Checked Then v_cOrdLineItemAry(x, 92) = "True"
                v_cOrdLineItemAry(x, 93) = C_taxcodeTextBox.Text
                ' Column 99 is preset to "C". If it still holds "C" when the editor closes, the
                ' line is treated as cancelled, so a save depends on the editor overwriting this
                ' slot.
                v_cOrdLineItemAry(x, 99) = "C"
                Exit For
            End If
        Next MyRow

        ' When no row matched, column 0 of row 0 is still "" from the clearing loop. A message is
        ' shown and the editor is never opened.
        If f_IsStringEmpty(v_cOrdLineItemAry(0, 0)) Then
            v_Msg = "Unable to locate Detail Record... Please try again..." : v_MsgIcon = 1
            p_GetOkOnly() : Exit Sub
        Else
            '-------------------------------------------------------------------------------
            Using frm As New OrdLineItems()
                ' The editor receives the add/change flag plus the invoice number and company. The
                ' line's fields travel through the shared v_cOrdLineItemAry, not as parameters.
                frm.ReceiveVars(cDoWhat, C_invnoTextBox.Text, C_companyTextBox.Text)
                frm.TopLevel = True
                ' ShowDialog blocks until the editor closes, so every array read below sees the
                ' values the editor left behind.
                frm.ShowDialog()
            End Using
            '-------------------------------------------------------------------------------

            If v_cOrdLineItemAry(0, 99) = "C" Then '---- When user cancels...
                ' A new line already exists as a row in Details, since it was found above.
                ' Cancelling an add therefore marks it with c_statcode "D" instead of removing it.
                ' Cancelling a change leaves the row exactly as it was.
                If cDoWhat = "A" Then
                    For Each MyRow In MyDetailsDataTable.Rows
                        If MyRow("c_keyid") = cItemKeyIDTrim Then
                            MyRow("c_statcode") = "D" : Exit For
                        End If
                    Next MyRow
                End If
                ' A cancel returns before vp_UpdTotals is set, before the last-used inch values
                ' are updated and before any sub-kit handling.
                Exit Sub
            End If

            '---- Update Totals if user Adds or Changes detail record from all fields... 
            vp_UpdTotals = True
            ' Note: MyRow was created above and it is same row after from update fields from ItemLine array screen
            For Each MyRow In MyDetailsDataTable.Rows
                ' Only editable fields are written back. The key, invoice, warehouse, customer,
                ' ship-to and item number (columns 0–5), type order and status code (25, 26) and
                ' the two date slots (45, 46) are left as the row had them.
                If MyRow("c_keyid") = cItemKeyIDTrim Then
                    MyRow("c_descrip") = v_cOrdLineItemAry(x, 6)
                    MyRow("c_qtyord") = v_cOrdLineItemAry(x, 7)
                    MyRow("c_qtyship") = v_cOrdLineItemAry(x, 8)
                    MyRow("c_qtyback") = v_cOrdLineItemAry(x, 9)
                    MyRow("c_chopsize") = v_cOrdLineItemAry(x, 10)
                    MyRow("c_aloc") = v_cOrdLineItemAry(x, 11)
                    MyRow("c_aloc2") = v_cOrdLineItemAry(x, 12)
                    MyRow("c_aloc3") = v_cOrdLineItemAry(x, 13)
                    MyRow("c_location") = v_cOrdLineItemAry(x, 14)
                    MyRow("c_usage") = v_cOrdLineItemAry(x, 15)
                    MyRow("c_ship") = v_cOrdLineItemAry(x, 16)
                    MyRow("c_footage") = v_cOrdLineItemAry(x, 17)
                    MyRow("c_footage2") = v_cOrdLineItemAry(x, 18)
                    MyRow("c_discamt") = v_cOrdLineItemAry(x, 19)
                    MyRow("c_disc") = v_cOrdLineItemAry(x, 20)
                    MyRow("c_uom") = v_cOrdLineItemAry(x, 21)
                    MyRow("c_class") = v_cOrdLineItemAry(x, 22)
                    MyRow("c_type") = v_cOrdLineItemAry(x, 23)
                    MyRow("c_typesale") = v_cOrdLineItemAry(x, 24)
                    MyRow("c_left1") = v_cOrdLineItemAry(x, 27)
                    MyRow("c_left2") = v_cOrdLineItemAry(x, 28)
                    MyRow("c_left3") = v_cOrdLineItemAry(x, 29)
                    MyRow("c_right1") = v_cOrdLineItemAry(x, 30)
                    MyRow("c_right2") = v_cOrdLineItemAry(x, 31)
                    MyRow("c_right3") = v_cOrdLineItemAry(x, 32)
                    MyRow("c_runitprice") = v_cOrdLineItemAry(x, 33)
                    MyRow("c_funitprice") = v_cOrdLineItemAry(x, 34)
                    MyRow("c_totprice") = v_cOrdLineItemAry(x, 35)
                    MyRow("c_subtotal") = v_cOrdLineItemAry(x, 36)
                    MyRow("c_sltax") = v_cOrdLineItemAry(x, 37)
                    MyRow("c_totsale") = v_cOrdLineItemAry(x, 38)
                    MyRow("c_salestax") = v_cOrdLineItemAry(x, 39)
                    MyRow("c_sttax") = v_cOrdLineItemAry(x, 40)
                    MyRow("c_cttax") = v_cOrdLineItemAry(x, 41)
                    MyRow("c_cytax") = v_cOrdLineItemAry(x, 42)
                    MyRow("c_taxable") = v_cOrdLineItemAry(x, 43)
                    MyRow("c_wholesale") = v_cOrdLineItemAry(x, 44)
                    ' The required date is taken from the header's date picker rather than from
                    ' the array, so every edited line takes the order's current required date.
                    MyRow("c_dterequire") = C_dterequireDateTimePicker.Value
                    MyRow("c_discdep") = v_cOrdLineItemAry(x, 47)
                    MyRow("c_comt1") = v_cOrdLineItemAry(x, 48)
                    MyRow("c_comt2") = v_cOrdLineItemAry(x, 49)
                    MyRow("c_comt3") = v_cOrdLineItemAry(x, 50)
                    MyRow("c_shipfrom") = v_cOrdLineItemAry(x, 51)
                    MyRow("c_cost") = v_cOrdLineItemAry(x, 52)
                    MyRow("c_discounton") = v_cOrdLineItemAry(x, 53)
                    MyRow("c_discid1") = v_cOrdLineItemAry(x, 54)
                    MyRow("c_discid2") = v_cOrdLineItemAry(x, 55)
                    MyRow("c_discid3") = v_cOrdLineItemAry(x, 56)
                    MyRow("c_discid4") = v_cOrdLineItemAry(x, 57)
                    MyRow("c_discid5") = v_cOrdLineItemAry(x, 58)
                    MyRow("c_discid6") = v_cOrdLineItemAry(x, 59)
                    MyRow("c_aprice1") = v_cOrdLineItemAry(x, 60)
                    MyRow("c_aprice2") = v_cOrdLineItemAry(x, 61)
                    MyRow("c_aprice3") = v_cOrdLineItemAry(x, 62)
                    MyRow("c_aprice4") = v_cOrdLineItemAry(x, 63)
                    MyRow("c_aprice5") = v_cOrdLineItemAry(x, 64)
                    MyRow("c_aqty1") = v_cOrdLineItemAry(x, 65)
                    MyRow("c_aqty2") = v_cOrdLineItemAry(x, 66)
                    MyRow("c_aqty3") = v_cOrdLineItemAry(x, 67)
                    MyRow("c_aqty4") = v_cOrdLineItemAry(x, 68)
                    MyRow("c_aqty5") = v_cOrdLineItemAry(x, 69)
                    MyRow("c_altqty") = v_cOrdLineItemAry(x, 70)
                    MyRow("c_altid") = v_cOrdLineItemAry(x, 71)
                    MyRow("c_outsidecut") = v_cOrdLineItemAry(x, 72)
                    MyRow("c_sortlock") = v_cOrdLineItemAry(x, 73)
                    MyRow("c_sortkey") = v_cOrdLineItemAry(x, 74)
                    MyRow("c_itemkey") = v_cOrdLineItemAry(x, 75)
                    MyRow("c_done") = v_cOrdLineItemAry(x, 76)
                    MyRow("c_done2") = v_cOrdLineItemAry(x, 77)
                    MyRow("c_addon") = v_cOrdLineItemAry(x, 78)
                    MyRow("c_invtkeyid") = v_cOrdLineItemAry(x, 79)
                    MyRow("c_spare1") = v_cOrdLineItemAry(x, 80)
                    MyRow("c_spare2") = v_cOrdLineItemAry(x, 81)
                    MyRow("c_spare3") = v_cOrdLineItemAry(x, 82)
                    MyRow("c_spare4") = v_cOrdLineItemAry(x, 83)
                    Exit For
                End If
            Next MyRow

            ' The editor's inch values and sale type in row 0 are kept so they can be offered as
            ' columns 85–89 the next time a line is loaded.
            vp_LastUSuInches2 = v_cOrdLineItemAry(0, 87) : vp_LastMTuInches2 = v_cOrdLineItemAry(0, 88)
            vp_LastTypeSale = v_cOrdLineItemAry(0, 89)

            '------ Need to reposition in order to adjust screen correctly (Reset "changed" positions occur) 
            DetailsBindingSource.Position = DetailsBindingSource.Find("c_keyid", cItemKeyIDTrim)

            ' The first pair of last-used inch values is cleared and then refilled only for Chop
            ' or Join lines. For any other sale type, the next line load gets blank values in
            ' columns 85 and 86.
            vp_LastUSuInches = "" : vp_LastMTuInches = ""
            ' The sale type is read from the bound detail text box, which reflects the row only
            ' after the binding source was repositioned above.
            If Trim(DetailC_typesaleTextBox.Text) = "Chop" Or
               Trim(DetailC_typesaleTextBox.Text) = "Join" Then
                vp_LastUSuInches = vp_LastUSuInches2 : vp_LastMTuInches = vp_LastMTuInches2
            End If

            ' Custom-frame lines open the sub-kit screen after the row has been written back and
            ' the binding repositioned, so the detail text boxes below belong to this line.
            If Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                '------ Pop open Sub Kit Screen....
                Using frm3 As New OrdItemSubKit()
                    With Me
                        ' The sub-kit screen gets the line's item number and description together
                        ' with the order's invoice, customer, ship-to and warehouse.
                        frm3.ReceiveVars(.DetailC_itemnoTextBox.Text, .DetailC_descripTextBox.Text, _
                                         .C_invnoTextBox.Text, .C_custnoTextBox.Text, .C_shipnoTextBox.Text, .C_warehouseTextBox.Text)
                    End With

                    frm3.TopLevel = True : frm3.ShowDialog()
                End Using
                '------ Pop close Sub Kit Screen....

                Dim SubKitTotalValue As Decimal = 0
                ' The sub-kit total is read back through f_ReturnValuesC(20, 1). Text that fails
                ' to parse leaves SubKitTotalValue at 0, which skips the repricing.
                Decimal.TryParse(f_ReturnValuesC(20, 1), SubKitTotalValue)

                ' Only a zero total leaves the line's prices unchanged; any other value, negative
                ' included, reprices it.
                If SubKitTotalValue <> 0.0 Then
                    Dim qtyord As Decimal = 0, funitprice As Decimal = 0, runitprice As Decimal = 0, totprice As Decimal = 0, subtotal As Decimal = 0
                    ' The sub-kit total becomes both unit prices. The line total is quantity times
                    ' that price: a total of 45.50 with quantity 3 gives 45.50 for each unit price
                    ' and for c_totprice, and 136.50 for the subtotal and the total sale. A
                    ' quantity that does not parse counts as 0.
                    runitprice = SubKitTotalValue : funitprice = SubKitTotalValue
                    Decimal.TryParse(DetailC_qtyordTextBox.Text, qtyord)
                    totprice = funitprice
                    subtotal = qtyord * totprice

                    ' "N2" formats with two decimals and the current culture's group separators,
                    ' so 1234.5 is shown as "1,234.50" under a US culture.
                    DetailC_runitpriceTextBox.Text = runitprice.ToString("N2")
                    DetailC_funitpriceTextBox.Text = funitprice.ToString("N2")
                    DetailC_totpriceTextBox.Text = totprice.ToString("N2")
                    DetailC_subtotalTextBox.Text = subtotal.ToString("N2")
                    DetailC_totsaleTextBox.Text = subtotal.ToString("N2")
                    DetailC_aprice1TextBox.Text = funitprice.ToString("N2")

                    ' EndEdit commits the repriced text-box values into the bound Details row.
                    ' Without it they would stay pending edits on the screen.
                    DetailsBindingSource.EndEdit()
                End If
            End If

            '---- Set Focus to Add Items button... 
            If cDoWhat = "A" Then
                ' Focus moves to the add button only after an add, and only when that button is
                ' enabled, so that another line can be entered straight away.
                If CmdAddItem.Enabled Then CmdAddItem.Focus()
            End If

        End If

    End Sub

End Class
