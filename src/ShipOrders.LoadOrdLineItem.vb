Partial Public Class ShipOrders
  Inherits System.Windows.Forms.Form

#Region "Load/Fill Line Item Subroutines"

  ''' <summary>
  ''' Copies one order detail row, found by its trimmed key, into row 0 of the shared
  ''' v_cOrdLineItemAry buffer, adds measurements carried over from the previous edit and values
  ''' from this form's header, and then opens OrdLineItems as a modal dialog over that buffer. If
  ''' slot 99 still holds "C" when the dialog closes, the edit counts as cancelled. In that case
  ''' nothing is written back, and a line being added (cDoWhat "A") has its status set to "D".
  ''' Otherwise the buffer is copied back onto the same row, vp_UpdTotals is raised, and the
  ''' measurement values are kept for the next call. For a "Custom Frame" line it then opens
  ''' OrdItemSubKit and, if a nonzero kit price comes back, rewrites the price and total boxes of
  ''' the bound detail record from that price and the ordered quantity.
  ''' </summary>
  Private Sub LoadOrdLineItem(cItemKeyID As String, cDoWhat As String)

    Dim cSpot As Short, cStr40 As String
    Dim y As Short
    Dim dtOrdLineItems As DataTable
    Dim dr As DataRow

    'Clear the Array:
    y = 0
    ' Only column 0 of rows 0 and 1 is blanked. That is enough because the not-found check below
    ' tests only slot (0,0), and every slot read back is overwritten when a row matches.
    Do While y <= 1
      v_cOrdLineItemAry(y, 0) = ""
      y = y + 1
    Loop

    'Add proper Line Item to the Array
    dtOrdLineItems = OrdersDataSet.Details
    ' The search key is trimmed but the stored c_keyid is compared as it stands, so a stored key
    ' with trailing spaces will not match.
    cStr40 = Trim(cItemKeyID)
    ' cSpot never changes from 0, so only row 0 of the buffer is filled here and read back after
    ' the editor closes.
    cSpot = 0

    ' The loop stops at the first row whose key matches, so a later row with the same key is never
    ' loaded or updated.
    For Each dr In dtOrdLineItems.Rows

      If dr("c_keyid") = cStr40 Then
        ' Key ID 
        v_cOrdLineItemAry(cSpot, 0) = dr("c_keyid")
        v_cOrdLineItemAry(cSpot, 1) = dr("c_invno")
        v_cOrdLineItemAry(cSpot, 2) = dr("c_warehouse")
        v_cOrdLineItemAry(cSpot, 3) = dr("c_custno")
        v_cOrdLineItemAry(cSpot, 4) = dr("c_shipno")

        v_cOrdLineItemAry(cSpot, 5) = dr("c_itemno")
        v_cOrdLineItemAry(cSpot, 6) = dr("c_descrip")
        v_cOrdLineItemAry(cSpot, 7) = dr("c_qtyord")
        v_cOrdLineItemAry(cSpot, 8) = dr("c_qtyship")
        v_cOrdLineItemAry(cSpot, 9) = dr("c_qtyback")
        v_cOrdLineItemAry(cSpot, 10) = ""
        ' Nullable columns get a default instead of DBNull so every slot holds text for the
        ' editor. Chop size, location, comments and add-on default to "", c_discid3 to "N", the
        ' sort key and c_spare1 to "None", c_spare3 to "0.00" and c_spare4 to "0".
        If Not IsDBNull(dr("c_chopsize")) Then v_cOrdLineItemAry(cSpot, 10) = dr("c_chopsize")
        v_cOrdLineItemAry(cSpot, 11) = dr("c_aloc")
        v_cOrdLineItemAry(cSpot, 12) = dr("c_aloc2")
        v_cOrdLineItemAry(cSpot, 13) = dr("c_aloc3")
        v_cOrdLineItemAry(cSpot, 14) = ""
        If Not IsDBNull(dr("c_location")) Then v_cOrdLineItemAry(cSpot, 14) = dr("c_location")
        v_cOrdLineItemAry(cSpot, 15) = dr("c_usage")
        v_cOrdLineItemAry(cSpot, 16) = "False"
        ' Boolean columns are stored as the strings "True" or "False"; only a value equal to True
        ' gives "True".
        If dr("c_ship") = True Then v_cOrdLineItemAry(cSpot, 16) = "True"

        v_cOrdLineItemAry(cSpot, 17) = dr("c_footage")
        v_cOrdLineItemAry(cSpot, 18) = dr("c_footage2")
        v_cOrdLineItemAry(cSpot, 19) = dr("c_discamt")
        v_cOrdLineItemAry(cSpot, 20) = dr("c_disc")
        v_cOrdLineItemAry(cSpot, 21) = dr("c_uom")
        v_cOrdLineItemAry(cSpot, 22) = dr("c_class")
        v_cOrdLineItemAry(cSpot, 23) = dr("c_type")
        v_cOrdLineItemAry(cSpot, 24) = dr("c_typesale")
        v_cOrdLineItemAry(cSpot, 25) = dr("c_typeorder")

        v_cOrdLineItemAry(cSpot, 26) = dr("c_statcode")
        'Changes to item No
        v_cOrdLineItemAry(cSpot, 27) = dr("c_left1")
        v_cOrdLineItemAry(cSpot, 28) = dr("c_left2")
        v_cOrdLineItemAry(cSpot, 29) = dr("c_left3")
        v_cOrdLineItemAry(cSpot, 30) = dr("c_right1")
        v_cOrdLineItemAry(cSpot, 31) = dr("c_right2")
        v_cOrdLineItemAry(cSpot, 32) = dr("c_right3")
        v_cOrdLineItemAry(cSpot, 33) = dr("c_runitprice")
        v_cOrdLineItemAry(cSpot, 34) = dr("c_funitprice")
        v_cOrdLineItemAry(cSpot, 35) = dr("c_totprice")
        v_cOrdLineItemAry(cSpot, 36) = dr("c_subtotal")
        v_cOrdLineItemAry(cSpot, 37) = dr("c_sltax")
        v_cOrdLineItemAry(cSpot, 38) = dr("c_totsale")
        v_cOrdLineItemAry(cSpot, 39) = "False"
        If dr("c_salestax") = True Then v_cOrdLineItemAry(cSpot, 39) = "True"

        v_cOrdLineItemAry(cSpot, 40) = dr("c_sttax")
        v_cOrdLineItemAry(cSpot, 41) = dr("c_cttax")
        v_cOrdLineItemAry(cSpot, 42) = dr("c_cytax")
        v_cOrdLineItemAry(cSpot, 43) = dr("c_taxable")
        v_cOrdLineItemAry(cSpot, 44) = dr("c_wholesale")
        v_cOrdLineItemAry(cSpot, 45) = dr("c_dterequire")
        ' Slot 46 starts as the required date and is replaced only when a ship date is present, so
        ' it is never left empty by a null ship date.
        v_cOrdLineItemAry(cSpot, 46) = dr("c_dterequire")
        If Not IsDBNull(dr("c_dteship")) Then v_cOrdLineItemAry(cSpot, 46) = dr("c_dteship")

        v_cOrdLineItemAry(cSpot, 47) = dr("c_discdep")
        v_cOrdLineItemAry(cSpot, 48) = ""
        v_cOrdLineItemAry(cSpot, 49) = ""
        v_cOrdLineItemAry(cSpot, 50) = ""
        If Not IsDBNull(dr("c_comt1")) Then v_cOrdLineItemAry(cSpot, 48) = dr("c_comt1")
        If Not IsDBNull(dr("c_comt2")) Then v_cOrdLineItemAry(cSpot, 49) = dr("c_comt2")
        If Not IsDBNull(dr("c_comt3")) Then v_cOrdLineItemAry(cSpot, 50) = dr("c_comt3")

        v_cOrdLineItemAry(cSpot, 51) = dr("c_shipfrom")
        v_cOrdLineItemAry(cSpot, 52) = dr("c_cost")
        v_cOrdLineItemAry(cSpot, 53) = "False"
        If dr("c_discounton") = True Then v_cOrdLineItemAry(cSpot, 53) = "True"

        v_cOrdLineItemAry(cSpot, 54) = dr("c_discid1")
        v_cOrdLineItemAry(cSpot, 55) = dr("c_discid2")
        v_cOrdLineItemAry(cSpot, 56) = "N"
        If Not IsDBNull(dr("c_discid3")) Then v_cOrdLineItemAry(cSpot, 56) = dr("c_discid3")

        v_cOrdLineItemAry(cSpot, 57) = dr("c_discid4")
        v_cOrdLineItemAry(cSpot, 58) = "False"
        If dr("c_discid5") = True Then v_cOrdLineItemAry(cSpot, 58) = "True"

        v_cOrdLineItemAry(cSpot, 59) = dr("c_discid6")
        v_cOrdLineItemAry(cSpot, 60) = dr("c_aprice1")
        v_cOrdLineItemAry(cSpot, 61) = dr("c_aprice2")
        v_cOrdLineItemAry(cSpot, 62) = dr("c_aprice3")
        v_cOrdLineItemAry(cSpot, 63) = dr("c_aprice4")
        v_cOrdLineItemAry(cSpot, 64) = dr("c_aprice5")
        v_cOrdLineItemAry(cSpot, 65) = dr("c_aqty1")
        v_cOrdLineItemAry(cSpot, 66) = dr("c_aqty2")
        v_cOrdLineItemAry(cSpot, 67) = dr("c_aqty3")
        v_cOrdLineItemAry(cSpot, 68) = dr("c_aqty4")
        v_cOrdLineItemAry(cSpot, 69) = dr("c_aqty5")
        v_cOrdLineItemAry(cSpot, 70) = dr("c_altqty")
        v_cOrdLineItemAry(cSpot, 71) = dr("c_altid")
        v_cOrdLineItemAry(cSpot, 72) = "False"
        If dr("c_outsidecut") = True Then v_cOrdLineItemAry(cSpot, 72) = "True"

        v_cOrdLineItemAry(cSpot, 73) = "False"
        If dr("c_sortlock") = True Then v_cOrdLineItemAry(cSpot, 73) = "True"

        v_cOrdLineItemAry(cSpot, 74) = "None"
        If Not IsDBNull(dr("c_sortkey")) Then v_cOrdLineItemAry(cSpot, 74) = dr("c_sortkey")

        v_cOrdLineItemAry(cSpot, 75) = dr("c_itemkey")
        v_cOrdLineItemAry(cSpot, 76) = "False"
        If dr("c_done") = True Then v_cOrdLineItemAry(cSpot, 76) = "True"
        v_cOrdLineItemAry(cSpot, 77) = "False"
        If dr("c_done2") = True Then v_cOrdLineItemAry(cSpot, 77) = "True"
        v_cOrdLineItemAry(cSpot, 78) = ""
        If Not IsDBNull(dr("c_addon")) Then v_cOrdLineItemAry(cSpot, 78) = dr("c_addon")
        v_cOrdLineItemAry(cSpot, 79) = dr("c_invtkeyid")

        ' c_spare1
        v_cOrdLineItemAry(cSpot, 80) = "None"
        If Not IsDBNull(dr("c_spare1")) Then v_cOrdLineItemAry(cSpot, 80) = dr("c_spare1")
        ' c_spare2
        v_cOrdLineItemAry(cSpot, 81) = "False"
        If dr("c_spare2") = True Then v_cOrdLineItemAry(cSpot, 81) = "True"
        ' c_spare3
        v_cOrdLineItemAry(cSpot, 82) = "0.00"
        If Not IsDBNull(dr("c_spare3")) Then v_cOrdLineItemAry(cSpot, 82) = dr("c_spare3")
        ' c_spare4
        v_cOrdLineItemAry(cSpot, 83) = "0"
        If Not IsDBNull(dr("c_spare4")) Then v_cOrdLineItemAry(cSpot, 83) = dr("c_spare4")

        'Set Last Values:
        v_cOrdLineItemAry(cSpot, 85) = vp_LastUSuInches
        ' Slots 85 to 89 carry measurements and sale type from the previous edit. Slots 85 and 86
        ' are nonblank only when the previous line was a Chop or Join, as set at the end of this
        ' method.
        v_cOrdLineItemAry(cSpot, 86) = vp_LastMTuInches
        v_cOrdLineItemAry(cSpot, 87) = vp_LastUSuInches2
        v_cOrdLineItemAry(cSpot, 88) = vp_LastMTuInches2
        v_cOrdLineItemAry(cSpot, 89) = vp_LastTypeSale
        ' Slots 90 to 93 come from this form's order header controls, not from the detail row.
        v_cOrdLineItemAry(cSpot, 90) = BillingC_discclassTextBox.Text
        ' This call must stay before the next line, which takes slot 91 from v_StrToDayDate right
        ' after it runs with the date-added text.
        f_ReturnStrDate(True, C_dteaddedTextBox.Text)
        v_cOrdLineItemAry(cSpot, 91) = v_StrToDayDate
        v_cOrdLineItemAry(cSpot, 92) = "False"
        If C_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then v_cOrdLineItemAry(cSpot, 92) = "True"
        ' Tax Code
        v_cOrdLineItemAry(cSpot, 93) = C_taxcodeTextBox.Text

        ' Slot 99 starts as "C" and is tested after the editor closes to choose between the cancel
        ' path and the save path.
        v_cOrdLineItemAry(cSpot, 99) = "C"
        Exit For
      End If

    Next dr

    ' Slot (0,0) is still blank only when no detail row matched the key, so the editor is never
    ' opened on stale buffer contents.
    If ValidationUtilities.f_IsStringEmpty(v_cOrdLineItemAry(0, 0)) Then
      v_Msg = "Unable to locate Detail Record... Please try again..."
      v_MsgIcon = 1
      p_GetOkOnly()
      Exit Sub
    End If

    'Call our Child Line Item Form
    Using frmOrdLineItems As New OrdLineItems()
      ' The editor is modal, and the Using block disposes it before the buffer is read back below.
      frmOrdLineItems.ReceiveVars(cDoWhat, C_invnoTextBox.Text, C_companyTextBox.Text)
      frmOrdLineItems.TopLevel = True
      frmOrdLineItems.ShowDialog()
    End Using

    If v_cOrdLineItemAry(0, 99) = "C" Then
      ' A new line ("A") abandoned in the editor is marked "D" rather than removed from the table;
      ' a cancelled edit of an existing line is simply dropped. vp_UpdTotals is not set on this
      ' path.
      If (cDoWhat = "A") Then
        For Each dr In dtOrdLineItems.Rows
          If dr("c_keyid") = cStr40 Then
            dr("c_statcode") = "D"
            Exit For
          End If
        Next dr

      End If

      Exit Sub
    End If

    'Update This Line Item
    vp_UpdTotals = True
    ' vp_UpdTotals is raised only on the save path. Key, invoice, warehouse, customer, ship
    ' number, item number, order type, status code and the two date slots are not copied back, so
    ' edits to them in the buffer never reach the row.
    For Each dr In dtOrdLineItems.Rows
      If dr("c_keyid") = cStr40 Then
        dr("c_descrip") = v_cOrdLineItemAry(cSpot, 6)
        dr("c_qtyord") = v_cOrdLineItemAry(cSpot, 7)
        dr("c_qtyship") = v_cOrdLineItemAry(cSpot, 8)
        dr("c_qtyship") = v_cOrdLineItemAry(cSpot, 7)
        dr("c_qtyback") = v_cOrdLineItemAry(cSpot, 9)
        dr("c_chopsize") = v_cOrdLineItemAry(cSpot, 10)
        dr("c_aloc") = v_cOrdLineItemAry(cSpot, 11)
        dr("c_aloc2") = v_cOrdLineItemAry(cSpot, 12)
        dr("c_aloc3") = v_cOrdLineItemAry(cSpot, 13)
        dr("c_location") = v_cOrdLineItemAry(cSpot, 14)
        dr("c_usage") = v_cOrdLineItemAry(cSpot, 15)
        dr("c_ship") = v_cOrdLineItemAry(cSpot, 16)
        dr("c_footage") = v_cOrdLineItemAry(cSpot, 17)
        dr("c_footage2") = v_cOrdLineItemAry(cSpot, 18)
        dr("c_discamt") = v_cOrdLineItemAry(cSpot, 19)
        dr("c_disc") = v_cOrdLineItemAry(cSpot, 20)
        dr("c_uom") = v_cOrdLineItemAry(cSpot, 21)
        dr("c_class") = v_cOrdLineItemAry(cSpot, 22)
        dr("c_type") = v_cOrdLineItemAry(cSpot, 23)
        dr("c_typesale") = v_cOrdLineItemAry(cSpot, 24)
        'Changes to item No
        dr("c_left1") = v_cOrdLineItemAry(cSpot, 27)
        dr("c_left2") = v_cOrdLineItemAry(cSpot, 28)
        dr("c_left3") = v_cOrdLineItemAry(cSpot, 29)
        dr("c_right1") = v_cOrdLineItemAry(cSpot, 30)
        dr("c_right2") = v_cOrdLineItemAry(cSpot, 31)
        dr("c_right3") = v_cOrdLineItemAry(cSpot, 32)
        dr("c_runitprice") = v_cOrdLineItemAry(cSpot, 33)
        dr("c_funitprice") = v_cOrdLineItemAry(cSpot, 34)
        dr("c_totprice") = v_cOrdLineItemAry(cSpot, 35)
        dr("c_subtotal") = v_cOrdLineItemAry(cSpot, 36)
        dr("c_sltax") = v_cOrdLineItemAry(cSpot, 37)
        dr("c_totsale") = v_cOrdLineItemAry(cSpot, 38)
        dr("c_salestax") = v_cOrdLineItemAry(cSpot, 39)
        dr("c_sttax") = v_cOrdLineItemAry(cSpot, 40)
        dr("c_cttax") = v_cOrdLineItemAry(cSpot, 41)
        dr("c_cytax") = v_cOrdLineItemAry(cSpot, 42)
        dr("c_taxable") = v_cOrdLineItemAry(cSpot, 43)
        dr("c_wholesale") = v_cOrdLineItemAry(cSpot, 44)
        dr("c_discdep") = v_cOrdLineItemAry(cSpot, 47)
        dr("c_comt1") = v_cOrdLineItemAry(cSpot, 48)
        dr("c_comt2") = v_cOrdLineItemAry(cSpot, 49)
        dr("c_comt3") = v_cOrdLineItemAry(cSpot, 50)
        dr("c_shipfrom") = v_cOrdLineItemAry(cSpot, 51)
        dr("c_cost") = v_cOrdLineItemAry(cSpot, 52)
        dr("c_discounton") = v_cOrdLineItemAry(cSpot, 53)
        dr("c_discid1") = v_cOrdLineItemAry(cSpot, 54)
        dr("c_discid2") = v_cOrdLineItemAry(cSpot, 55)
        dr("c_discid3") = v_cOrdLineItemAry(cSpot, 56)
        dr("c_discid4") = v_cOrdLineItemAry(cSpot, 57)
        dr("c_discid5") = v_cOrdLineItemAry(cSpot, 58)
        dr("c_discid6") = v_cOrdLineItemAry(cSpot, 59)
        dr("c_aprice1") = v_cOrdLineItemAry(cSpot, 60)
        dr("c_aprice2") = v_cOrdLineItemAry(cSpot, 61)
        dr("c_aprice3") = v_cOrdLineItemAry(cSpot, 62)
        dr("c_aprice4") = v_cOrdLineItemAry(cSpot, 63)
        dr("c_aprice5") = v_cOrdLineItemAry(cSpot, 64)
        dr("c_aqty1") = v_cOrdLineItemAry(cSpot, 65)
        dr("c_aqty2") = v_cOrdLineItemAry(cSpot, 66)
        dr("c_aqty3") = v_cOrdLineItemAry(cSpot, 67)
        dr("c_aqty4") = v_cOrdLineItemAry(cSpot, 68)
        dr("c_aqty5") = v_cOrdLineItemAry(cSpot, 69)
        dr("c_altqty") = v_cOrdLineItemAry(cSpot, 70)
        dr("c_altid") = v_cOrdLineItemAry(cSpot, 71)
        dr("c_outsidecut") = v_cOrdLineItemAry(cSpot, 72)
        dr("c_sortlock") = v_cOrdLineItemAry(cSpot, 73)
        dr("c_sortkey") = v_cOrdLineItemAry(cSpot, 74)
        dr("c_itemkey") = v_cOrdLineItemAry(cSpot, 75)
        dr("c_done") = v_cOrdLineItemAry(cSpot, 76)
        dr("c_done2") = v_cOrdLineItemAry(cSpot, 77)
        dr("c_addon") = v_cOrdLineItemAry(cSpot, 78)
        dr("c_invtkeyid") = v_cOrdLineItemAry(cSpot, 79)
        ' c_spare1
        dr("c_spare1") = v_cOrdLineItemAry(cSpot, 80)
        ' c_spare2
        dr("c_spare2") = v_cOrdLineItemAry(cSpot, 81)
        ' c_spare3
        dr("c_spare3") = v_cOrdLineItemAry(cSpot, 82)
        ' c_spare4
        dr("c_spare4") = v_cOrdLineItemAry(cSpot, 83)
        Exit For
      End If
    Next dr

    ' Slots 87 to 89, as the editor left them, become the carried values for the next call; slots
    ' 85 and 86 are rebuilt below from the sale type.
    vp_LastUSuInches2 = v_cOrdLineItemAry(0, 87)
    vp_LastMTuInches2 = v_cOrdLineItemAry(0, 88)
    vp_LastTypeSale = v_cOrdLineItemAry(0, 89)

    ' Moves the binding source to the edited row so the Detail text boxes read below show this
    ' line's values.
    DetailsBindingSource.Position = DetailsBindingSource.Find("c_keyid", cStr40)

    ' Example: after a "Chop" line, the next call loads slots 85 and 86 with this line's
    ' measurements; after any other sale type they load blank.
    vp_LastUSuInches = ""
    vp_LastMTuInches = ""
    If Trim(DetailC_typesaleTextBox.Text) = "Chop" Or Trim(DetailC_typesaleTextBox.Text) = "Join" Then
      vp_LastUSuInches = vp_LastUSuInches2
      vp_LastMTuInches = vp_LastMTuInches2
    End If
    ' The type box is bound to the row just selected, so this tests the edited line's own type.
    If Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
      Using frmOrdItemSubKit As New OrdItemSubKit()
        frmOrdItemSubKit.ReceiveVars(DetailC_itemnoTextBox.Text, DetailC_descripTextBox.Text, C_invnoTextBox.Text, C_custnoTextBox.Text, C_shipnoTextBox.Text, C_warehouseTextBox.Text)

        frmOrdItemSubKit.TopLevel = True
        frmOrdItemSubKit.ShowDialog()
      End Using

      Dim decFrameFootage, decTemp, decTotPrice, decUnitPrice As Decimal, decTotSale As Decimal
      decTemp = 0
      ' TryParse leaves decTemp at 0 when the text is not a number, so a missing or unreadable kit
      ' price skips the whole recalculation.
      Decimal.TryParse(f_ReturnValuesC(20, 1), decTemp)
      If decTemp <> 0 Then
        decFrameFootage = 0
        decTotSale = 0
        decTotPrice = 0
        decUnitPrice = decTemp
        decTotPrice = decTemp

        ' Total sale is the ordered quantity times the kit price. For example, a price of 12.50
        ' and a quantity of 4 give a subtotal and total sale of 50.00, while the unit, frame-unit,
        ' total-price and aprice1 boxes all show 12.50. A non-numeric quantity gives totals of
        ' 0.00, and the tax boxes are not recalculated here.
        Decimal.TryParse(DetailC_qtyordTextBox.Text, decFrameFootage)
        decTemp = decTotPrice
        decTotSale = decFrameFootage * decTemp

        ' "N2" formats with two decimals in the current culture, so values of 1000 or more get
        ' group separators, such as 1,250.00.
        DetailC_runitpriceTextBox.Text = decUnitPrice.ToString("N2")
        DetailC_funitpriceTextBox.Text = decTotPrice.ToString("N2")
        DetailC_totpriceTextBox.Text = decTemp.ToString("N2")
        DetailC_subtotalTextBox.Text = decTotSale.ToString("N2")
        DetailC_totsaleTextBox.Text = decTotSale.ToString("N2")
        DetailC_aprice1TextBox.Text = decTotPrice.ToString("N2")

        ' Commits the text box changes to the bound detail row; without it the recalculated prices
        ' stay pending in the binding source.
        DetailsBindingSource.EndEdit()
      End If
    End If
    ' After adding a line, focus returns to the add button so the next line can be started at
    ' once.
    If cDoWhat = "A" Then
      If CmdAddItem.Enabled Then CmdAddItem.Focus()
    End If

  End Sub

#End Region

End Class
