Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies each back-ordered detail line of invoice v_OldInvNo, other than lines with order type
    ''' "D", into the invoice shown in C_invnoTextBox as new rows of OrdersDataSet.Details. The work
    ''' runs in two passes. The first walks Details and copies every matching row into the string
    ''' grid v_Items. The second adds one row per filled slot through DetailsBindingSource, finds
    ''' that row again by its new key and writes the saved values into it. Splitting the work this
    ''' way keeps Details from gaining rows while its Rows collection is still being enumerated.
    ''' </summary>
    Private Sub AddBckOrdItems(ByVal v_OldInvNo As String)
        ' One grid row per copied line; only columns 0 to 82 are filled. Numbers and flags are
        ' held as text, so booleans become "True"/"False" here and are turned back into booleans
        ' by text comparison in the second pass.
        Dim v_Items(500, 100) As String
        Dim v_Details As DataTable = OrdersDataSet.Details
        ' The target invoice number is read once, when the method is called, and becomes both the
        ' new rows' c_invno and the prefix of their keys.
        Dim v_InvNo As String = C_invnoTextBox.Text
        Dim v_KeyID As String = ""
        Dim v_KeyNo As String = ""
        Dim v_ItemsIdx As Int16 = 0
        Dim v_Start As Int16 = 0
        ' Rows added by the second pass are never seen here, because this loop finishes before any
        ' row is added.
        For Each curRow As DataRow In v_Details.Rows
            ' Deleted rows are skipped because reading their current column values would throw
            ' DeletedRowInaccessibleException.
            If curRow.RowState = DataRowState.Deleted Then
            ElseIf curRow.Item("c_invno") = v_OldInvNo And
                    ValidationUtilities.f_IsGreaterThanZeroDec(curRow.Item("c_qtyback")) = True And
                    curRow.Item("c_typeorder") <> "D" Then
                ' The key is the new invoice number plus a four-digit sequence that counts from 1
                ' in the order rows are found. For example, index 0 gives "00001", length 5, and
                ' Mid from position 2 gives "0001". Index 11 gives "000012", length 6, and Mid
                ' from position 3 gives "0012".
                v_KeyNo = v_ItemsIdx + 1
                v_KeyNo = "0000" & Trim(v_KeyNo)
                v_Start = Len(Trim(v_KeyNo))
                v_KeyID = v_InvNo & Mid(v_KeyNo, v_Start - 3, 4)
                v_Items(v_ItemsIdx, 0) = v_KeyID
                v_Items(v_ItemsIdx, 1) = v_InvNo
                v_Items(v_ItemsIdx, 2) = curRow.Item("c_warehouse")
                v_Items(v_ItemsIdx, 3) = curRow.Item("c_custno")
                v_Items(v_ItemsIdx, 4) = curRow.Item("c_shipno")
                v_Items(v_ItemsIdx, 5) = curRow.Item("c_itemno")
                v_Items(v_ItemsIdx, 6) = curRow.Item("c_descrip")
                ' The back-ordered quantity becomes the new line's ordered quantity, while shipped
                ' and back-ordered quantities (columns 8 and 9) start at "0.00".
                v_Items(v_ItemsIdx, 7) = curRow.Item("c_qtyback")
                v_Items(v_ItemsIdx, 8) = "0.00"
                v_Items(v_ItemsIdx, 9) = "0.00"
                v_Items(v_ItemsIdx, 10) = ""
                ' Nullable columns are stored as an empty string when the source value is DBNull,
                ' so the second pass always has text to assign.
                If IsDBNull(curRow.Item("c_chopsize")) = False Then v_Items(v_ItemsIdx, 10) = curRow.Item("c_chopsize")

                v_Items(v_ItemsIdx, 11) = "0.00"
                v_Items(v_ItemsIdx, 12) = "0.00"
                v_Items(v_ItemsIdx, 13) = "0.00"
                v_Items(v_ItemsIdx, 14) = ""
                If IsDBNull(curRow.Item("c_location")) = False Then v_Items(v_ItemsIdx, 14) = curRow.Item("c_location")

                v_Items(v_ItemsIdx, 15) = "0.00"
                v_Items(v_ItemsIdx, 16) = "False"
                v_Items(v_ItemsIdx, 17) = curRow.Item("c_footage")
                v_Items(v_ItemsIdx, 18) = "0.00"
                v_Items(v_ItemsIdx, 19) = curRow.Item("c_discamt")
                v_Items(v_ItemsIdx, 20) = curRow.Item("c_disc")
                v_Items(v_ItemsIdx, 21) = curRow.Item("c_uom")
                v_Items(v_ItemsIdx, 22) = curRow.Item("c_class")
                v_Items(v_ItemsIdx, 23) = curRow.Item("c_type")
                v_Items(v_ItemsIdx, 24) = curRow.Item("c_typesale")
                ' Copied lines are stamped with order type "B" and status "O" whatever the source
                ' line had.
                v_Items(v_ItemsIdx, 25) = "B"
                v_Items(v_ItemsIdx, 26) = "O"
                v_Items(v_ItemsIdx, 27) = curRow.Item("c_left1")
                v_Items(v_ItemsIdx, 28) = curRow.Item("c_left2")
                v_Items(v_ItemsIdx, 29) = curRow.Item("c_left3")
                v_Items(v_ItemsIdx, 30) = curRow.Item("c_right1")
                v_Items(v_ItemsIdx, 31) = curRow.Item("c_right2")
                v_Items(v_ItemsIdx, 32) = curRow.Item("c_right3")
                v_Items(v_ItemsIdx, 33) = curRow.Item("c_runitprice")
                v_Items(v_ItemsIdx, 34) = curRow.Item("c_funitprice")
                v_Items(v_ItemsIdx, 35) = curRow.Item("c_totprice")
                v_Items(v_ItemsIdx, 36) = "0.00"
                v_Items(v_ItemsIdx, 37) = "0.00"
                v_Items(v_ItemsIdx, 38) = "0.00"
                v_Items(v_ItemsIdx, 39) = "False"
                If curRow.Item("c_salestax") = True Then v_Items(v_ItemsIdx, 39) = "True"
                v_Items(v_ItemsIdx, 40) = "0.00"
                v_Items(v_ItemsIdx, 41) = "0.00"
                v_Items(v_ItemsIdx, 42) = "0.00"
                v_Items(v_ItemsIdx, 43) = "0.00"
                v_Items(v_ItemsIdx, 44) = "0.00"
                ' The call's return value is not kept. Column 45 is taken from
                ' DeclareSystemVar.v_StrToDayDate on the next line, so these two lines stay
                ' together in this order, and every copied line gets the same date from the ship
                ' date picker.
                Main.f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                v_Items(v_ItemsIdx, 45) = DeclareSystemVar.v_StrToDayDate

                v_Items(v_ItemsIdx, 46) = curRow.Item("c_discdep")
                v_Items(v_ItemsIdx, 47) = ""
                v_Items(v_ItemsIdx, 48) = ""
                v_Items(v_ItemsIdx, 49) = ""
                If IsDBNull(curRow.Item("c_comt1")) = False Then
                    v_Items(v_ItemsIdx, 47) = curRow.Item("c_comt1")
                End If

                If IsDBNull(curRow.Item("c_comt2")) = False Then
                    v_Items(v_ItemsIdx, 48) = curRow.Item("c_comt2")
                End If

                If IsDBNull(curRow.Item("c_comt3")) = False Then
                    v_Items(v_ItemsIdx, 49) = curRow.Item("c_comt3")
                End If

                v_Items(v_ItemsIdx, 50) = curRow.Item("c_shipfrom")
                v_Items(v_ItemsIdx, 51) = curRow.Item("c_cost")
                v_Items(v_ItemsIdx, 52) = "False"
                ' Flag columns start as "False" and switch to "True" only when the source value is
                ' True.
                If curRow.Item("c_discounton") = True Then v_Items(v_ItemsIdx, 52) = "True"
                v_Items(v_ItemsIdx, 53) = curRow.Item("c_discid1")
                v_Items(v_ItemsIdx, 54) = curRow.Item("c_discid2")
                v_Items(v_ItemsIdx, 55) = ""
                If IsDBNull(curRow.Item("c_discid3")) = False Then v_Items(v_ItemsIdx, 55) = curRow.Item("c_discid3")
                v_Items(v_ItemsIdx, 56) = "Y"
                v_Items(v_ItemsIdx, 57) = "False"
                v_Items(v_ItemsIdx, 58) = "Y"
                v_Items(v_ItemsIdx, 59) = curRow.Item("c_aprice1")
                v_Items(v_ItemsIdx, 60) = curRow.Item("c_aprice2")
                v_Items(v_ItemsIdx, 61) = curRow.Item("c_aprice3")
                v_Items(v_ItemsIdx, 62) = curRow.Item("c_aprice4")
                v_Items(v_ItemsIdx, 63) = curRow.Item("c_aprice5")
                v_Items(v_ItemsIdx, 64) = curRow.Item("c_aqty1")
                v_Items(v_ItemsIdx, 65) = curRow.Item("c_aqty2")
                v_Items(v_ItemsIdx, 66) = curRow.Item("c_aqty3")
                v_Items(v_ItemsIdx, 67) = curRow.Item("c_aqty4")
                v_Items(v_ItemsIdx, 68) = curRow.Item("c_aqty5")
                v_Items(v_ItemsIdx, 69) = curRow.Item("c_altqty")
                v_Items(v_ItemsIdx, 70) = curRow.Item("c_altid")
                v_Items(v_ItemsIdx, 71) = "False"
                If curRow.Item("c_outsidecut") = True Then v_Items(v_ItemsIdx, 71) = "True"
                v_Items(v_ItemsIdx, 72) = "False"
                If curRow.Item("c_sortlock") = True Then v_Items(v_ItemsIdx, 72) = "True"
                v_Items(v_ItemsIdx, 73) = ""
                If IsDBNull(curRow.Item("c_sortkey")) = False Then v_Items(v_ItemsIdx, 73) = curRow.Item("c_sortkey")
                v_Items(v_ItemsIdx, 74) = curRow.Item("c_itemkey")
                v_Items(v_ItemsIdx, 75) = "False"
                v_Items(v_ItemsIdx, 76) = ""
                v_Items(v_ItemsIdx, 77) = curRow.Item("c_invtkeyid")
                v_Items(v_ItemsIdx, 78) = "False"
                v_Items(v_ItemsIdx, 79) = curRow.Item("c_spare1")
                v_Items(v_ItemsIdx, 80) = "False"
                If curRow.Item("c_spare2") = True Then v_Items(v_ItemsIdx, 80) = "True"
                v_Items(v_ItemsIdx, 81) = curRow.Item("c_spare3")
                v_Items(v_ItemsIdx, 82) = curRow.Item("c_spare4")
                ' The index counts only matched rows, so filled slots are contiguous from 0.
                v_ItemsIdx += 1
            End If
        Next

        ' When no row matched, slot 0 was never assigned and the method returns without touching
        ' the binding source.
        If v_Items(0, 0) = "" Then Return

        Dim v_TotSize As Decimal = 0.0
        Dim v_QtyOrd As Decimal = 0.0
        Dim v_RunPrice As Decimal = 0.0
        Dim v_Aloc As Decimal = 0.0
        Dim v_FStockSize As Decimal = 0.0
        Dim v_Footage As Decimal = 0.0
        Dim v_StrKeyID As String = ""
        ' All 501 slots are read. Unfilled slots hold Nothing in column 1, fail the invoice test
        ' and are skipped.
        For v_Cnt = 0 To 500
            If v_Items(v_Cnt, 1) = v_InvNo Then
                ' AddNew starts a pending row, and setting the bound key text box gives it its
                ' key. EndEdit then commits it into Details, so the search below can find it.
                DetailsBindingSource.AddNew()
                DetailC_keyidTextBox.Text = v_Items(v_Cnt, 0)
                v_StrKeyID = Trim(v_Items(v_Cnt, 0))
                DetailsBindingSource.EndEdit()
                ' v_Row is typed only by inference from Rows, so the typed column properties such
                ' as c_keyid are resolved at run time. Every row whose key matches receives the
                ' saved values.
                For Each v_Row In v_Details.Rows
                    If v_Row.RowState <> DataRowState.Deleted AndAlso v_Row.c_keyid = v_StrKeyID Then
                        v_Row.C_invno = v_Items(v_Cnt, 1)
                        v_Row.C_warehouse = v_Items(v_Cnt, 2)
                        v_Row.C_custno = v_Items(v_Cnt, 3)
                        v_Row.C_shipno = v_Items(v_Cnt, 4)
                        v_Row.C_itemno = v_Items(v_Cnt, 5)
                        v_Row.C_descrip = v_Items(v_Cnt, 6)
                        v_Row.C_qtyord = v_Items(v_Cnt, 7)
                        v_Row.C_qtyship = v_Items(v_Cnt, 8)
                        v_Row.C_qtyback = v_Items(v_Cnt, 9)
                        v_Row.C_chopsize = v_Items(v_Cnt, 10)
                        ' The alternate quantity (column 69) serves as the stock size. If a
                        ' TryParse fails, its variable is left at 0, which makes the allocation 0.
                        Decimal.TryParse(v_Items(v_Cnt, 69), v_FStockSize)
                        Decimal.TryParse(v_Items(v_Cnt, 17), v_Footage)
                        Decimal.TryParse(v_Row.C_qtyord, v_QtyOrd)
                        ' The default allocation is quantity × stock size × footage. For example,
                        ' qty 3, stock size 2 and footage 10 give 60.
                        v_Aloc = v_QtyOrd * v_FStockSize * v_Footage
                        ' For "Square" sale types with a positive stock size, the allocation is
                        ' footage divided by stock size, times quantity. The same 3, 2, 10 gives
                        ' (10 / 2) × 3 = 15. A zero stock size keeps the product formula and its
                        ' result of 0.
                        If Trim(v_Items(v_Cnt, 24)) = "Square" And v_FStockSize > 0.0 Then
                            v_Aloc = (v_Footage / v_FStockSize) * v_QtyOrd
                        End If
                        ' Allocation, usage and footage2 all receive the same figure.
                        ' ToString("N2") rounds to two places and adds group separators, so 1234.5
                        ' becomes "1,234.50" in a culture that uses commas.
                        v_Row.C_aloc = v_Aloc.ToString("N2")
                        v_Row.C_aloc2 = v_Items(v_Cnt, 12)
                        v_Row.C_aloc3 = v_Items(v_Cnt, 13)
                        v_Row.C_location = v_Items(v_Cnt, 14)
                        v_Row.C_usage = v_Aloc.ToString("N2")
                        v_Row.C_ship = False
                        v_Row.C_footage = v_Items(v_Cnt, 17)
                        v_Row.C_footage2 = v_Aloc.ToString("N2")
                        v_Row.C_discamt = v_Items(v_Cnt, 19)
                        v_Row.C_disc = v_Items(v_Cnt, 20)
                        v_Row.C_uom = v_Items(v_Cnt, 21)
                        v_Row.C_class = v_Items(v_Cnt, 22)
                        v_Row.C_type = v_Items(v_Cnt, 23)
                        v_Row.C_typesale = v_Items(v_Cnt, 24)
                        v_Row.C_typeorder = v_Items(v_Cnt, 25)
                        v_Row.C_statcode = v_Items(v_Cnt, 26)
                        v_Row.C_left1 = v_Items(v_Cnt, 27)
                        v_Row.C_left2 = v_Items(v_Cnt, 28)
                        v_Row.C_left3 = v_Items(v_Cnt, 29)
                        v_Row.C_right1 = v_Items(v_Cnt, 30)
                        v_Row.C_right2 = v_Items(v_Cnt, 31)
                        v_Row.C_right3 = v_Items(v_Cnt, 32)
                        v_Row.C_runitprice = v_Items(v_Cnt, 33)
                        v_Row.C_funitprice = v_Items(v_Cnt, 34)
                        v_Row.C_totprice = v_Items(v_Cnt, 35)
                        ' c_totprice, copied unchanged from the source line, is used as the
                        ' per-unit price. The subtotal is the new ordered quantity times that
                        ' price, so qty 3 at 12.50 gives 37.50.
                        Decimal.TryParse(v_Row.C_totprice, v_RunPrice)
                        v_TotSize = v_QtyOrd * v_RunPrice
                        v_Row.C_subtotal = v_TotSize.ToString("N2")
                        v_Row.C_sltax = v_Items(v_Cnt, 37)
                        v_Row.C_totsale = v_Items(v_Cnt, 38)
                        ' Boolean columns are reset to False and become True only when the saved
                        ' text is exactly "True" after trimming.
                        v_Row.C_salestax = False
                        If Trim(v_Items(v_Cnt, 39)) = "True" Then v_Row.C_salestax = True
                        v_Row.C_sttax = v_Items(v_Cnt, 40)
                        v_Row.C_cttax = v_Items(v_Cnt, 41)
                        v_Row.C_cytax = v_Items(v_Cnt, 42)
                        v_Row.C_taxable = v_Items(v_Cnt, 43)
                        v_Row.C_wholesale = v_Items(v_Cnt, 44)
                        ' The required date is the ship-date string captured in the first pass.
                        v_Row.C_dterequire = v_Items(v_Cnt, 45)
                        v_Row.C_discdep = v_Items(v_Cnt, 46)
                        v_Row.C_comt1 = v_Items(v_Cnt, 47)
                        v_Row.C_comt2 = v_Items(v_Cnt, 48)
                        v_Row.C_comt3 = v_Items(v_Cnt, 49)
                        v_Row.C_shipfrom = v_Items(v_Cnt, 50)
                        v_Row.C_cost = v_Items(v_Cnt, 51)
                        v_Row.C_discounton = False
                        If Trim(v_Items(v_Cnt, 52)) = "True" Then v_Row.C_discounton = True
                        v_Row.C_discid1 = v_Items(v_Cnt, 53)
                        v_Row.C_discid2 = v_Items(v_Cnt, 54)
                        v_Row.C_discid3 = v_Items(v_Cnt, 55)
                        v_Row.C_discid4 = v_Items(v_Cnt, 56)
                        ' discid5, done and done2 always end up False on copied lines, and discid4
                        ' and discid6 always end up "Y".
                        v_Row.C_discid5 = False
                        v_Row.C_discid6 = v_Items(v_Cnt, 58)
                        v_Row.C_aprice1 = v_Items(v_Cnt, 59)
                        v_Row.C_aprice2 = v_Items(v_Cnt, 60)
                        v_Row.C_aprice3 = v_Items(v_Cnt, 61)
                        v_Row.C_aprice4 = v_Items(v_Cnt, 62)
                        v_Row.C_aprice5 = v_Items(v_Cnt, 63)
                        v_Row.C_aqty1 = v_Items(v_Cnt, 64)
                        v_Row.C_aqty2 = v_Items(v_Cnt, 65)
                        v_Row.C_aqty3 = v_Items(v_Cnt, 66)
                        v_Row.C_aqty4 = v_Items(v_Cnt, 67)
                        v_Row.C_aqty5 = v_Items(v_Cnt, 68)
                        v_Row.C_altqty = v_Items(v_Cnt, 69)
                        v_Row.C_altid = v_Items(v_Cnt, 70)
                        v_Row.C_outsidecut = False
                        If Trim(v_Items(v_Cnt, 71)) = "True" Then v_Row.C_outsidecut = True
                        v_Row.C_sortlock = False
                        If Trim(v_Items(v_Cnt, 72)) = "True" Then v_Row.C_sortlock = True
                        v_Row.C_sortkey = v_Items(v_Cnt, 73)
                        v_Row.C_itemkey = v_Items(v_Cnt, 74)
                        v_Row.C_done = False
                        v_Row.C_addon = v_Items(v_Cnt, 76)
                        v_Row.C_invtkeyid = v_Items(v_Cnt, 77)
                        v_Row.C_done2 = False
                        If Trim(v_Items(v_Cnt, 78)) = "True" Then v_Row.C_done2 = True
                        v_Row.C_spare1 = v_Items(v_Cnt, 79)
                        v_Row.C_spare2 = False
                        If Trim(v_Items(v_Cnt, 80)) = "True" Then v_Row.C_spare2 = True
                        v_Row.C_spare3 = v_Items(v_Cnt, 81)
                        v_Row.C_spare4 = v_Items(v_Cnt, 82)
                        ' A second EndEdit pushes the field changes through DetailsBindingSource,
                        ' so the bound controls show the filled row before the next slot is added.
                        DetailsBindingSource.EndEdit()
                    End If
                Next
            End If
        Next
    End Sub
End Class
