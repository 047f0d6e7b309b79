Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every back-ordered line of invoice v_OldInvNo, except lines whose c_typeorder is "D",
    ''' into the Details table as new open lines of the invoice shown in C_invnoTextBox. It works in
    ''' two passes. The first scans the Details rows and stages each qualifying line as text in a
    ''' two-dimensional string array. The second adds one row per staged slot through
    ''' DetailsBindingSource, finds that row again by its new key, and writes the staged values into
    ''' it, recomputing allocation, usage, second footage and subtotal from the back-ordered
    ''' quantity.
    ''' </summary>
    Private Sub AddBckOrdItems(ByVal v_OldInvNo As String)
        '-------------------------------
        'Created - 10/06/2016
        'Purpose - Add Back ordered items to new invoice
        '-------------------------------
        Dim v_c As Integer
        ' Row cursor for the first pass only; the second pass uses its own late-bound v_DataRow.
        Dim v_OldDataRow As DataRow

        Dim v_InvTable As DataTable
        ' The same table is both read and written. All reads finish in the first loop before any
        ' row is added, so the table is never changed while that For Each enumerates its rows.
        v_InvTable = Me.OrdersDataSet.Details
        Dim v_inv As String
        ' The invoice number currently on the form. It is both the prefix of every new key and the
        ' marker that tells the second pass which staged slots are filled.
        v_inv = C_invnoTextBox.Text
        Dim v_keyid As String
        v_keyid = ""
        Dim v_NumKeyId As String
        v_NumKeyId = ""
        ' Count of lines staged so far. It is also the array row where the next line goes and the
        ' base of its key sequence number.
        Dim v_len As Int16
        v_len = 0
        Dim v_len1 As Int16
        v_len1 = 0

        ' Staging buffer with one row per table row (plus one) and columns 0 to 100. Each row holds one line as text,
        ' and columns 0 to 82 are filled in the fixed order listed by the numbered comments below.
        Dim v_LoadInvTable(v_InvTable.Rows.Count, 100) As String

        '-------------------------------
        For Each v_OldDataRow In v_InvTable.Rows
            ' Fields of a deleted DataRow cannot be read without an exception, so deleted rows are
            ' passed over.
            If v_OldDataRow.RowState = DataRowState.Deleted Then Continue For
            ' These uses of And are not short-circuited, so all three tests run on every row. A
            ' line qualifies only when it belongs to the old invoice, has a back-ordered quantity
            ' above zero and is not of order type D.
            If v_OldDataRow("c_invno") = v_OldInvNo _
                    And ValidationUtilities.f_IsGreaterThanZeroDec(v_OldDataRow("c_qtyback")) _
                    And v_OldDataRow("c_typeorder") <> "D" Then

                ' The key is the invoice number plus a four-digit sequence. For v_len 0, "1"
                ' becomes "00001" with length 5, and Mid from position 2 gives "0001". For v_len
                ' 12, "000013" has length 6 and Mid from position 3 gives "0013".
                v_NumKeyId = CStr(v_len + 1)
                v_NumKeyId = "0000" & Trim(v_NumKeyId)
                v_len1 = CInt(Len(Trim(v_NumKeyId)))
                ' v_len1 - 3 always lands on the last four characters because four zeros were
                ' prepended, so sequence numbers below 10000 keep their leading zeros.
                v_keyid = v_inv & Mid(v_NumKeyId, v_len1 - 3, 4)

                '0
                v_LoadInvTable(v_len, 0) = v_keyid
                '1
                v_LoadInvTable(v_len, 1) = v_inv
                '2
                v_LoadInvTable(v_len, 2) = v_OldDataRow("c_warehouse")
                '3
                v_LoadInvTable(v_len, 3) = v_OldDataRow("c_custno")
                '4
                v_LoadInvTable(v_len, 4) = v_OldDataRow("c_shipno")
                '5
                v_LoadInvTable(v_len, 5) = v_OldDataRow("c_itemno")
                '6
                v_LoadInvTable(v_len, 6) = v_OldDataRow("c_descrip")
                '7
                v_LoadInvTable(v_len, 7) = v_OldDataRow("c_qtyback")
                '8
                v_LoadInvTable(v_len, 8) = "0.00"
                '9
                v_LoadInvTable(v_len, 9) = "0.00"
                '10
                v_LoadInvTable(v_len, 10) = ""
                ' A DBNull cannot be stored in a String element, so nullable text columns default
                ' to an empty string and are copied only when a value is present.
                If Not IsDBNull(v_OldDataRow("c_chopsize")) Then
                    v_LoadInvTable(v_len, 10) = v_OldDataRow("c_chopsize")
                End If
                '11
                v_LoadInvTable(v_len, 11) = "0.00"
                '12
                v_LoadInvTable(v_len, 12) = "0.00"
                '13
                v_LoadInvTable(v_len, 13) = "0.00"
                '14    
                v_LoadInvTable(v_len, 14) = ""
                ' Same null handling as the chop size: location stays empty when the old line has
                ' none.
                If Not IsDBNull(v_OldDataRow("c_location")) Then
                    v_LoadInvTable(v_len, 14) = v_OldDataRow("c_location")
                End If
                '15
                v_LoadInvTable(v_len, 15) = "0.00"
                '16
                v_LoadInvTable(v_len, 16) = "False"
                '17
                v_LoadInvTable(v_len, 17) = v_OldDataRow("c_footage")
                '18
                v_LoadInvTable(v_len, 18) = "0.00"
                '19
                v_LoadInvTable(v_len, 19) = v_OldDataRow("c_discamt")
                '20
                v_LoadInvTable(v_len, 20) = v_OldDataRow("c_disc")
                '21
                v_LoadInvTable(v_len, 21) = v_OldDataRow("c_uom")
                '22
                v_LoadInvTable(v_len, 22) = v_OldDataRow("c_class")
                '23
                v_LoadInvTable(v_len, 23) = v_OldDataRow("c_type")
                '24
                v_LoadInvTable(v_len, 24) = v_OldDataRow("c_typesale")
                '25
                v_LoadInvTable(v_len, 25) = "B"
                '26
                v_LoadInvTable(v_len, 26) = "O"
                '27
                v_LoadInvTable(v_len, 27) = v_OldDataRow("c_left1")
                '28
                v_LoadInvTable(v_len, 28) = v_OldDataRow("c_left2")
                '29
                v_LoadInvTable(v_len, 29) = v_OldDataRow("c_left3")
                '30
                v_LoadInvTable(v_len, 30) = v_OldDataRow("c_right1")
                '31
                v_LoadInvTable(v_len, 31) = v_OldDataRow("c_right2")
                '32
                v_LoadInvTable(v_len, 32) = v_OldDataRow("c_right3")
                '33
                v_LoadInvTable(v_len, 33) = v_OldDataRow("c_runitprice")
                '34
                v_LoadInvTable(v_len, 34) = v_OldDataRow("c_funitprice")
                '35
                v_LoadInvTable(v_len, 35) = v_OldDataRow("c_totprice")
                '36
                v_LoadInvTable(v_len, 36) = "0.00" 'Not shipping anything on this line
                '37
                v_LoadInvTable(v_len, 37) = "0.00" 'Not shipping anything on this line
                '38
                v_LoadInvTable(v_len, 38) = "0.00" 'Not shipping anything on this line
                '39
                v_LoadInvTable(v_len, 39) = "False"
                ' Boolean columns are staged as the text "True" or "False". The second pass turns
                ' them back into Booleans by comparing the trimmed text with "True".
                If v_OldDataRow("c_salestax") = True Then _
                    v_LoadInvTable(v_len, 39) = "True"
                '40
                v_LoadInvTable(v_len, 40) = "0.00"
                '41
                v_LoadInvTable(v_len, 41) = "0.00"
                '42
                v_LoadInvTable(v_len, 42) = "0.00"
                '43
                v_LoadInvTable(v_len, 43) = "0.00"
                '44
                v_LoadInvTable(v_len, 44) = "0.00"
                '45
                Main.f_ReturnStrDate(True, C_dterequireDateTimePicker.Value)
                ' The shared DeclareSystemVar.v_StrToDayDate is read just after f_ReturnStrDate is
                ' called with the required-date picker's value, so that call must stay directly
                ' before this line. Every new line gets this same date.
                v_LoadInvTable(v_len, 45) = DeclareSystemVar.v_StrToDayDate
                '46
                v_LoadInvTable(v_len, 46) = v_OldDataRow("c_discdep")
                '47
                v_LoadInvTable(v_len, 47) = ""
                ' Slots 47 to 49 are cleared first so that a null comment leaves an empty string
                ' rather than Nothing.
                v_LoadInvTable(v_len, 48) = ""
                v_LoadInvTable(v_len, 49) = ""
                ' Each comment column is checked for null on its own, so one null comment does not
                ' block the other two.
                If Not IsDBNull(v_OldDataRow("c_comt1")) Then _
                    v_LoadInvTable(v_len, 47) = v_OldDataRow("c_comt1")
                If Not IsDBNull(v_OldDataRow("c_comt2")) Then _
                    v_LoadInvTable(v_len, 48) = v_OldDataRow("c_comt2")
                If Not IsDBNull(v_OldDataRow("c_comt3")) Then _
                    v_LoadInvTable(v_len, 49) = v_OldDataRow("c_comt3")
                '50
                v_LoadInvTable(v_len, 50) = v_OldDataRow("c_shipfrom")
                '51
                v_LoadInvTable(v_len, 51) = v_OldDataRow("c_cost")
                '52
                v_LoadInvTable(v_len, 52) = "False"
                ' Discount on/off flag staged as text, converted back to a Boolean at the matching
                ' step of the second pass.
                If v_OldDataRow("c_discounton") = True Then _
                    v_LoadInvTable(v_len, 52) = "True"
                '53
                v_LoadInvTable(v_len, 53) = v_OldDataRow("c_discid1")
                '54
                v_LoadInvTable(v_len, 54) = v_OldDataRow("c_discid2")
                '55
                v_LoadInvTable(v_len, 55) = ""
                ' Only the third discount id is checked for null. The first two are copied
                ' straight from the old row.
                If Not IsDBNull(v_OldDataRow("c_discid3")) Then _
                    v_LoadInvTable(v_len, 55) = v_OldDataRow("c_discid3")
                '56
                v_LoadInvTable(v_len, 56) = "Y"
                '57
                v_LoadInvTable(v_len, 57) = "False"
                '58
                v_LoadInvTable(v_len, 58) = "Y"
                '59
                v_LoadInvTable(v_len, 59) = v_OldDataRow("c_aprice1")
                '60
                v_LoadInvTable(v_len, 60) = v_OldDataRow("c_aprice2")
                '61
                v_LoadInvTable(v_len, 61) = v_OldDataRow("c_aprice3")
                '62
                v_LoadInvTable(v_len, 62) = v_OldDataRow("c_aprice4")
                '63
                v_LoadInvTable(v_len, 63) = v_OldDataRow("c_aprice5")
                '64                              '
                v_LoadInvTable(v_len, 64) = v_OldDataRow("c_aqty1")
                '65
                v_LoadInvTable(v_len, 65) = v_OldDataRow("c_aqty2")
                '66
                v_LoadInvTable(v_len, 66) = v_OldDataRow("c_aqty3")
                '67
                v_LoadInvTable(v_len, 67) = v_OldDataRow("c_aqty4")
                '68
                v_LoadInvTable(v_len, 68) = v_OldDataRow("c_aqty5")
                '69
                v_LoadInvTable(v_len, 69) = v_OldDataRow("c_altqty")
                '70
                v_LoadInvTable(v_len, 70) = v_OldDataRow("c_altid")
                '71
                v_LoadInvTable(v_len, 71) = "False"
                ' Outside-cut flag staged as text for the second pass.
                If v_OldDataRow("c_outsidecut") = True Then _
                    v_LoadInvTable(v_len, 71) = "True"
                '72
                v_LoadInvTable(v_len, 72) = "False"
                ' Sort-lock flag staged as text for the second pass.
                If v_OldDataRow("c_sortlock") = True Then _
                    v_LoadInvTable(v_len, 72) = "True"
                '73
                v_LoadInvTable(v_len, 73) = ""
                ' Sort key defaults to empty when the old line has none.
                If Not IsDBNull(v_OldDataRow("c_sortkey")) Then _
                    v_LoadInvTable(v_len, 73) = v_OldDataRow("c_sortkey")
                '74
                v_LoadInvTable(v_len, 74) = v_OldDataRow("c_itemkey")
                '75
                v_LoadInvTable(v_len, 75) = "False"
                '76
                v_LoadInvTable(v_len, 76) = ""
                '77                                                
                v_LoadInvTable(v_len, 77) = v_OldDataRow("c_invtkeyid")
                '78
                v_LoadInvTable(v_len, 78) = "False"
                '79
                v_LoadInvTable(v_len, 79) = v_OldDataRow("c_spare1")
                '80
                v_LoadInvTable(v_len, 80) = "False"
                ' c_spare2 is a flag, unlike the other spare columns, so it is staged as
                ' "True"/"False" text.
                If v_OldDataRow("c_spare2") = True Then _
                    v_LoadInvTable(v_len, 80) = "True"
                '81
                v_LoadInvTable(v_len, 81) = v_OldDataRow("c_spare3")
                '82
                v_LoadInvTable(v_len, 82) = v_OldDataRow("c_spare4")
                '-------------------------------
                v_len = CInt(v_len) + 1
            End If
        Next v_OldDataRow


        ' Slot 0 is filled whenever at least one line qualified, because every key starts with the
        ' invoice number followed by four digits. An empty slot 0 therefore means nothing was
        ' staged and no rows are added.
        If v_LoadInvTable(0, 0) <> "" Then
            'Add new items to invoice
            Dim v_Qty As Decimal
            Dim v_Qty1 As Decimal
            Dim v_tPrice As Decimal
            Dim v_tPrice1 As Decimal
            Dim v_Total As Decimal
            Dim v_pNum As Decimal
            Dim v_NewKeyId As String
            v_NewKeyId = ""

            '-------------------------------
            v_c = 0
            ' Only the staged slots are read back. A slot is acted on only when its column 1 holds
            ' the current invoice number, which every staged slot has.
            Do While v_c < v_len

                If v_LoadInvTable(v_c, 1) = v_inv Then

                    ' AddNew creates the new row through the binding source. The key is put into
                    ' the form's key text box and EndEdit commits it. The row is then found by
                    ' searching the table for that key rather than through a held reference.
                    Me.DetailsBindingSource.AddNew()
                    DetailC_keyidTextBox.Text = v_LoadInvTable(v_c, 0)
                    ' Trimmed copy of the key, used to locate the committed row in the loop below.
                    v_NewKeyId = Trim(v_LoadInvTable(v_c, 0))
                    Me.DetailsBindingSource.EndEdit()

                    ' v_DataRow is declared As Object, so the typed column properties below are
                    ' resolved at run time. A misspelled property name fails only when that line
                    ' runs.
                    For Each v_DataRow As Object In v_InvTable.Rows
                        If v_DataRow.RowState = DataRowState.Deleted Then Continue For

                        ' Every non-deleted row carrying this key is filled, so the key alone ties
                        ' the staged slot to the row just added.
                        If v_DataRow.c_keyid = v_NewKeyId Then
                            v_DataRow.C_invno = v_LoadInvTable(v_c, 1)
                            v_DataRow.C_warehouse = v_LoadInvTable(v_c, 2)
                            v_DataRow.C_custno = v_LoadInvTable(v_c, 3)
                            v_DataRow.C_shipno = v_LoadInvTable(v_c, 4)
                            v_DataRow.C_itemno = v_LoadInvTable(v_c, 5)
                            v_DataRow.C_descrip = v_LoadInvTable(v_c, 6)
                            ' The back-ordered quantity becomes the ordered quantity, while the
                            ' shipped and back-ordered quantities start at "0.00".
                            v_DataRow.C_qtyord = v_LoadInvTable(v_c, 7)
                            v_DataRow.C_qtyship = v_LoadInvTable(v_c, 8)
                            v_DataRow.C_qtyback = v_LoadInvTable(v_c, 9)
                            v_DataRow.C_chopsize = v_LoadInvTable(v_c, 10)
                            ' TryParse sets its output to 0 when the text does not parse, so a
                            ' blank or bad value yields 0 rather than a value left over from the
                            ' previous slot.
                            Decimal.TryParse(v_LoadInvTable(v_c, 69), v_pNum)
                            Decimal.TryParse(v_LoadInvTable(v_c, 17), v_Qty)
                            Decimal.TryParse(v_DataRow.C_qtyord, v_Qty1)
                            ' Allocation is ordered quantity times alternate quantity times
                            ' footage. For example, qtyord 3, altqty 2 and footage 10 give 60.
                            v_Total = (v_Qty1 * v_pNum) * v_Qty
                            'Sheets
                            If Trim(v_LoadInvTable(v_c, 24)) = "Square" _
                                And v_pNum > 0 Then
                                ' For Square sales the allocation is footage divided by alternate
                                ' quantity, times ordered quantity. With the same numbers, 10 / 2
                                ' * 3 gives 15. The v_pNum > 0 test keeps the division from
                                ' running on zero.
                                v_Total = (v_Qty / v_pNum) * v_Qty1
                            End If
                            ' "N2" gives two decimals with the current culture's group separators.
                            ' For example, 1234.5 becomes "1,234.50" under en-US. The same text is
                            ' written to allocation, usage and the second footage column.
                            v_DataRow.C_aloc = v_Total.ToString("N2")
                            v_DataRow.C_aloc2 = v_LoadInvTable(v_c, 12)
                            v_DataRow.C_aloc3 = v_LoadInvTable(v_c, 13)
                            v_DataRow.C_location = v_LoadInvTable(v_c, 14)
                            v_DataRow.C_usage = v_Total.ToString("N2")
                            ' The new line starts unshipped.
                            v_DataRow.C_ship = False

                            v_DataRow.C_footage = v_LoadInvTable(v_c, 17)
                            v_DataRow.C_footage2 = v_Total.ToString("N2")
                            v_DataRow.C_discamt = v_LoadInvTable(v_c, 19)
                            v_DataRow.C_disc = v_LoadInvTable(v_c, 20)
                            v_DataRow.C_uom = v_LoadInvTable(v_c, 21)
                            v_DataRow.C_class = v_LoadInvTable(v_c, 22)
                            v_DataRow.C_type = v_LoadInvTable(v_c, 23)
                            v_DataRow.C_typesale = v_LoadInvTable(v_c, 24)
                            v_DataRow.C_typeorder = v_LoadInvTable(v_c, 25)
                            v_DataRow.C_statcode = v_LoadInvTable(v_c, 26)
                            v_DataRow.C_left1 = v_LoadInvTable(v_c, 27)
                            v_DataRow.C_left2 = v_LoadInvTable(v_c, 28)
                            v_DataRow.C_left3 = v_LoadInvTable(v_c, 29)
                            v_DataRow.C_right1 = v_LoadInvTable(v_c, 30)
                            v_DataRow.C_right2 = v_LoadInvTable(v_c, 31)
                            v_DataRow.C_right3 = v_LoadInvTable(v_c, 32)
                            v_DataRow.C_runitprice = v_LoadInvTable(v_c, 33)
                            v_DataRow.C_funitprice = v_LoadInvTable(v_c, 34)
                            v_DataRow.C_totprice = v_LoadInvTable(v_c, 35)
                            'Total
                            Decimal.TryParse(v_DataRow.C_totprice, v_tPrice)
                            v_tPrice1 = v_Qty1 * v_tPrice
                            ' Subtotal is ordered quantity times total price. For example, 3 at
                            ' 12.50 gives 37.50. Sales tax and total sale come from staged slots
                            ' that always hold "0.00".
                            v_DataRow.C_subtotal = v_tPrice1.ToString("N2")
                            v_DataRow.C_sltax = v_LoadInvTable(v_c, 37)
                            v_DataRow.C_totsale = v_LoadInvTable(v_c, 38)
                            v_DataRow.C_salestax = False
                            If Trim(v_LoadInvTable(v_c, 39)) = "True" Then _
                                v_DataRow.C_salestax = True
                            v_DataRow.C_sttax = v_LoadInvTable(v_c, 40)
                            v_DataRow.C_cttax = v_LoadInvTable(v_c, 41)
                            v_DataRow.C_cytax = v_LoadInvTable(v_c, 42)
                            v_DataRow.C_taxable = v_LoadInvTable(v_c, 43)
                            v_DataRow.C_wholesale = v_LoadInvTable(v_c, 44)
                            ' The required date and the ship date both take the single date staged
                            ' in slot 45.
                            v_DataRow.C_dterequire = v_LoadInvTable(v_c, 45)
                            v_DataRow.C_dteship = v_LoadInvTable(v_c, 45)
                            v_DataRow.C_discdep = v_LoadInvTable(v_c, 46)
                            v_DataRow.C_comt1 = v_LoadInvTable(v_c, 47)
                            v_DataRow.C_comt2 = v_LoadInvTable(v_c, 48)
                            v_DataRow.C_comt3 = v_LoadInvTable(v_c, 49)
                            v_DataRow.C_shipfrom = v_LoadInvTable(v_c, 50)
                            v_DataRow.C_cost = v_LoadInvTable(v_c, 51)
                            v_DataRow.C_discounton = False
                            If Trim(v_LoadInvTable(v_c, 52)) = "True" Then _
                                v_DataRow.C_discounton = True
                            v_DataRow.C_discid1 = v_LoadInvTable(v_c, 53)
                            v_DataRow.C_discid2 = v_LoadInvTable(v_c, 54)
                            v_DataRow.C_discid3 = v_LoadInvTable(v_c, 55)
                            ' Discount ids 4 and 6 are always "Y" and discount id 5 is always
                            ' False on these new lines, whatever the old line held.
                            v_DataRow.C_discid4 = v_LoadInvTable(v_c, 56)
                            v_DataRow.C_discid5 = False
                            v_DataRow.C_discid6 = v_LoadInvTable(v_c, 58)

                            v_DataRow.C_aprice1 = v_LoadInvTable(v_c, 59)
                            v_DataRow.C_aprice2 = v_LoadInvTable(v_c, 60)
                            v_DataRow.C_aprice3 = v_LoadInvTable(v_c, 61)
                            v_DataRow.C_aprice4 = v_LoadInvTable(v_c, 62)
                            v_DataRow.C_aprice5 = v_LoadInvTable(v_c, 63)
                            v_DataRow.C_aqty1 = v_LoadInvTable(v_c, 64)
                            v_DataRow.C_aqty2 = v_LoadInvTable(v_c, 65)
                            v_DataRow.C_aqty3 = v_LoadInvTable(v_c, 66)
                            v_DataRow.C_aqty4 = v_LoadInvTable(v_c, 67)
                            v_DataRow.C_aqty5 = v_LoadInvTable(v_c, 68)
                            v_DataRow.C_altqty = v_LoadInvTable(v_c, 69)
                            v_DataRow.C_altid = v_LoadInvTable(v_c, 70)
                            v_DataRow.C_outsidecut = False
                            If Trim(v_LoadInvTable(v_c, 71)) = "True" Then _
                                v_DataRow.C_outsidecut = True
                            v_DataRow.C_sortlock = False
                            If Trim(v_LoadInvTable(v_c, 72)) = "True" Then _
                                v_DataRow.C_sortlock = True
                            v_DataRow.C_sortkey = v_LoadInvTable(v_c, 73)
                            v_DataRow.C_itemkey = v_LoadInvTable(v_c, 74)
                            ' The new line is marked not done. c_done2 follows slot 78, which is
                            ' always staged as "False", so it also ends False.
                            v_DataRow.C_done = False
                            v_DataRow.C_addon = v_LoadInvTable(v_c, 76)
                            v_DataRow.C_invtkeyid = v_LoadInvTable(v_c, 77)
                            v_DataRow.C_done2 = False
                            If Trim(v_LoadInvTable(v_c, 78)) = "True" Then _
                                v_DataRow.C_done2 = True
                            v_DataRow.C_spare1 = v_LoadInvTable(v_c, 79)
                            v_DataRow.C_spare2 = False
                            If Trim(v_LoadInvTable(v_c, 80)) = "True" Then _
                                v_DataRow.C_spare2 = True
                            v_DataRow.C_spare3 = v_LoadInvTable(v_c, 81)
                            v_DataRow.C_spare4 = v_LoadInvTable(v_c, 82)
                            ' Commits the pending edit on the binding source after all columns of
                            ' the located row are written.
                            Me.DetailsBindingSource.EndEdit()

                        End If
                    Next v_DataRow

                End If
                ' Every staged slot is visited, so the loop runs once per staged line.
                v_c += 1
            Loop
        End If

    End Sub


End Class
