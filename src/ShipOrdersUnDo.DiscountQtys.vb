Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Partial Public Class ShipOrdersUnDo
    Inherits Form
#Region " Methods "

    '*------------------------------------------------------------------------------
    '*  Task PURPOSE:  Set discount totals for quantity discounting.
    '*------------------------------------------------------------------------------
    Private Sub SetDiscountQtys(ByVal vp_SetWhat As String)

        ' Reprices the current invoice's line items in the Details table by quantity breaks,
        ' chosen by the mode string. "Empty" clears the shared code table vp_DiscQtyTotals and
        ' fills row 0 with each distinct group code from eligible lines. "Total" then sums
        ' quantities per code into row 1 and reprices each eligible line from its group's total,
        ' so it relies on a prior "Empty" for the same invoice. "ShipMent" reprices every live
        ' line from its own shipped quantity, and vp_DiscPriceChg reports whether any line was
        ' rewritten.
        Select Case vp_SetWhat
            Case "Empty"
                ' The flag starts false here and is set only by "Total" or "ShipMent" when they
                ' write a line, so callers should read it after those modes run.
                vp_DiscPriceChg = False
                ' Clears all 100 slots because the later scans treat the first empty code slot as
                ' the end of the table; leftover codes from an earlier invoice would otherwise be
                ' counted.
                For ix = 0 To 99
                    vp_DiscQtyTotals(0, ix) = ""
                    vp_DiscQtyTotals(1, ix) = ""
                Next

                Dim v_DataTable1 As DataTable = Me.OrdersDataSet.Details
                Dim v_invno As String = ""
                Dim l_DiscCode As String = ""
                Dim v_IsItCode As Boolean = False
                Dim v_Pointer As Integer

                v_invno = Trim(C_invnoTextBox.Text)
                For Each row As Object In v_DataTable1.Rows
                    ' A line qualifies only if it is on this invoice, is not status "D", has
                    ' discounting on, has a non-empty group code and is not class "Misc"; "Total"
                    ' repeats the same test.
                    If (row.c_invno = v_invno And row.c_statcode <> "D" And row.c_discounton And (Not f_IsStringEmpty(row.c_discid3)) And (Not Trim(row.c_class) = "Misc")) Then
                        If (row.c_discid1 = "Y" And row.c_discid2 = "Y" And row.c_discid4 = "N") Then
                            l_DiscCode = Trim(row.c_discid3)

                            v_IsItCode = True
                            ' Looks for the code among the filled slots, stopping at the first
                            ' empty one because codes are packed from slot 0 with no gaps.
                            For v_Pointer = 0 To 99
                                If f_IsStringEmpty(vp_DiscQtyTotals(0, v_Pointer)) = True Then Exit For
                                If vp_DiscQtyTotals(0, v_Pointer) = l_DiscCode Then
                                    v_IsItCode = False
                                    Exit For
                                End If
                            Next v_Pointer

                            If v_IsItCode = True Then
                                ' Appends the new code at the first free slot with a starting
                                ' total of "0.00"; if all 100 slots are full, the code is not
                                ' recorded and its lines are never repriced by "Total".
                                For v_Pointer = 0 To 99
                                    If f_IsStringEmpty(vp_DiscQtyTotals(0, v_Pointer)) Then
                                        vp_DiscQtyTotals(0, v_Pointer) = l_DiscCode
                                        vp_DiscQtyTotals(1, v_Pointer) = "0.00"
                                        Exit For
                                    End If
                                Next v_Pointer
                            End If
                        End If
                    End If
                Next row
            Case "Total"
                Dim v_DataTable1 As DataTable = Me.OrdersDataSet.Details
                Dim v_invno As String = ""
                Dim l_DiscCode As String = ""
                Dim v_QtyOrdered As Decimal = 0
                Dim v_QtyShipped As Decimal = 0
                Dim v_QtyBack As Decimal = 0
                Dim v_QtyRunning As Decimal = 0
                Dim v_Pointer As Integer
                Dim v_UnitPrice As Decimal = 0
                Dim v_OrderDiscAmt As Decimal = 0
                Dim v_OrderUnitPrice As Decimal = 0
                Dim v_SubTotal As Decimal = 0
                Dim v_FoundDiscQty As Boolean = False
                Dim v_DiscQtyToDate As Decimal = 0
                Dim v_Price As Decimal = 0
                Dim v_TotFootage As Decimal = 0
                Dim v_TotQty As Decimal = 0

                v_invno = Trim(C_invnoTextBox.Text)
                ' Walks the codes in the order "Empty" stored them, ending at the first empty
                ' slot.
                For v_Pointer = 0 To 99
                    If f_IsStringEmpty(vp_DiscQtyTotals(0, v_Pointer)) Then Exit For
                    l_DiscCode = Trim(vp_DiscQtyTotals(0, v_Pointer))

                    v_QtyRunning = 0
                    For Each row As Object In v_DataTable1.Rows
                        If (row.c_invno = v_invno And row.c_statcode <> "D" And row.c_discounton And (Trim(row.c_discid3) = l_DiscCode) And (Not Trim(row.c_class) = "Misc")) Then
                            If (row.c_discid1 = "Y" And row.c_discid2 = "Y" And row.c_discid4 = "N") Then
                                ' A quantity that fails to parse counts as 0, since TryParse sets
                                ' its output to zero on failure.
                                Decimal.TryParse(row.c_qtyord, v_QtyOrdered)
                                ' In post mode, lines without c_discid5 count shipped plus
                                ' backordered instead of ordered; for example, 6 shipped and 4
                                ' back add 10 to the group whatever was ordered.
                                If (vp_PostMode = True And Not row.c_discid5) Then
                                    Decimal.TryParse(row.c_qtyship, v_QtyShipped)
                                    Decimal.TryParse(row.c_qtyback, v_QtyBack)
                                    v_QtyOrdered = v_QtyShipped + v_QtyBack
                                End If
                                v_QtyRunning = v_QtyRunning + v_QtyOrdered
                            End If
                        End If
                    Next row
                    ' Stores the group total as an "N2" string; the repricing loop below parses it
                    ' back, so every line in a group is priced against the same combined quantity.
                    vp_DiscQtyTotals(1, v_Pointer) = v_QtyRunning.ToString("N2")
                Next v_Pointer

                ' Second pass: each qualifying line is priced by its group's combined quantity,
                ' not its own, so small lines share a larger group's break.
                For Each row As Object In v_DataTable1.Rows
                    If (row.c_statcode <> "D" And (Not Trim(row.c_class) = "Misc") And
                      (row.c_invno = v_invno) And row.c_discounton) Then
                        If (row.c_discid1 = "Y" And row.c_discid2 = "Y" And row.c_discid4 = "N") Then
                            l_DiscCode = Trim(row.c_discid3)
                            ' The current unit price is read twice: once as the baseline to detect
                            ' a change, and once as the default kept when no tier rule applies.
                            Decimal.TryParse(row.c_funitprice, v_OrderUnitPrice)
                            Decimal.TryParse(row.c_funitprice, v_UnitPrice)
                            Decimal.TryParse(row.c_discamt, v_OrderDiscAmt)
                            Decimal.TryParse(row.c_footage, v_TotFootage)
                            Decimal.TryParse(row.c_qtyord, v_TotQty)
                            ' In post mode the line is billed on its shipped quantity even though
                            ' its group total may include backorders.
                            If vp_PostMode = True Then Decimal.TryParse(row.c_qtyship, v_TotQty)
                            Decimal.TryParse(row.c_runitprice, v_OrderPrice(0))
                            Decimal.TryParse(row.c_aprice1, v_OrderPrice(1))
                            Decimal.TryParse(row.c_aprice2, v_OrderPrice(2))
                            Decimal.TryParse(row.c_aprice3, v_OrderPrice(3))
                            Decimal.TryParse(row.c_aprice4, v_OrderPrice(4))
                            Decimal.TryParse(row.c_aprice5, v_OrderPrice(5))
                            ' A break quantity that fails to parse becomes 0, which makes that
                            ' tier and every higher one unreachable.
                            Short.TryParse(row.c_aqty1, v_OrderQty(1))
                            Short.TryParse(row.c_aqty2, v_OrderQty(2))
                            Short.TryParse(row.c_aqty3, v_OrderQty(3))
                            Short.TryParse(row.c_aqty4, v_OrderQty(4))
                            Short.TryParse(row.c_aqty5, v_OrderQty(5))

                            v_FoundDiscQty = False
                            ' Finds this line's code; if it is missing, because the table was full
                            ' or "Empty" was not run, the line is left untouched.
                            For v_Pointer = 0 To 99
                                If Not f_IsStringEmpty(vp_DiscQtyTotals(0, v_Pointer)) Then
                                    If vp_DiscQtyTotals(0, v_Pointer) = l_DiscCode Then
                                        Decimal.TryParse(vp_DiscQtyTotals(1, v_Pointer), v_DiscQtyToDate)
                                        v_FoundDiscQty = True
                                        Exit For
                                    End If
                                End If
                            Next v_Pointer

                            If v_FoundDiscQty = True Then
                                ' Below the first break the base price in c_runitprice applies. If
                                ' the first break is 0 neither this nor the next test holds, so
                                ' the line keeps its current unit price.
                                If v_DiscQtyToDate < v_OrderQty(1) Then
                                    v_UnitPrice = v_OrderPrice(0)
                                End If
                                ' Tiers are nested, so a higher break counts only once every lower
                                ' break is met and non-zero. Example: breaks 10, 25, 50 with a
                                ' group total of 30 pick c_aprice2, because 30 is not at least 50.
                                If v_DiscQtyToDate >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                                    v_UnitPrice = v_OrderPrice(1)
                                    If v_DiscQtyToDate >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                                        v_UnitPrice = v_OrderPrice(2)
                                        If v_DiscQtyToDate >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                            v_UnitPrice = v_OrderPrice(3)
                                            If v_DiscQtyToDate >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                                v_UnitPrice = v_OrderPrice(4)
                                                If v_DiscQtyToDate >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                                    v_UnitPrice = v_OrderPrice(5)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                                ' Writes back only when the chosen price differs from the stored
                                ' one, so vp_DiscPriceChg marks a real price change.
                                If v_OrderUnitPrice <> v_UnitPrice Then
                                    ' The discount is the base price minus the tier price, and the
                                    ' line price scales by footage. Example: base 5.00, tier 4.00,
                                    ' footage 2.5 and quantity 30 give discount 1.00, line price
                                    ' 10.00 and subtotal 300.00.
                                    v_OrderDiscAmt = v_OrderPrice(0) - v_UnitPrice
                                    v_Price = v_TotFootage * v_UnitPrice
                                    v_SubTotal = v_TotQty * v_Price
                                    row.c_discamt = v_OrderDiscAmt.ToString("N2")
                                    row.c_funitprice = v_UnitPrice.ToString("N2")
                                    row.c_totprice = v_Price.ToString("N2")
                                    row.c_subtotal = v_SubTotal.ToString("N2")
                                    vp_DiscPriceChg = True
                                End If
                            End If
                        End If
                    End If
                Next row
        ' Unlike "Total", this mode needs no code table and ignores the group flags; each line is
        ' priced from its own shipped quantity.
        Case "ShipMent"
            Dim v_DataTable1 As DataTable = Me.OrdersDataSet.Details
            Dim v_invno As String = ""
            Dim v_UnitPrice As Decimal = 0
            Dim v_OrderDiscAmt As Decimal = 0
            Dim v_OrderUnitPrice As Decimal = 0
            Dim v_SubTotal As Decimal = 0
            Dim v_Price As Decimal = 0
            Dim v_TotFootage As Decimal = 0
            Dim v_TotQty As Decimal = 0
            Dim v_QtyShipped As Decimal = 0

            v_invno = Trim(C_invnoTextBox.Text)
            For Each row As Object In v_DataTable1.Rows
                ' Every non-deleted line on the invoice is rewritten here, including "Misc" and
                ' non-discounted lines.
                If row.c_statcode <> "D" And (row.c_invno = v_invno) Then
                    Decimal.TryParse(row.c_funitprice, v_OrderUnitPrice)
                    Decimal.TryParse(row.c_funitprice, v_UnitPrice)
                    Decimal.TryParse(row.c_discamt, v_OrderDiscAmt)
                    Decimal.TryParse(row.c_footage, v_TotFootage)
                    ' Shipped quantity both selects the tier and multiplies the line price, so a
                    ' partial shipment can drop the line to a lower break.
                    Decimal.TryParse(row.c_qtyship, v_TotQty)
                    Decimal.TryParse(row.c_qtyship, v_QtyShipped)

                    Decimal.TryParse(row.c_runitprice, v_OrderPrice(0))
                    Decimal.TryParse(row.c_aprice1, v_OrderPrice(1))
                    Decimal.TryParse(row.c_aprice2, v_OrderPrice(2))
                    Decimal.TryParse(row.c_aprice3, v_OrderPrice(3))
                    Decimal.TryParse(row.c_aprice4, v_OrderPrice(4))
                    Decimal.TryParse(row.c_aprice5, v_OrderPrice(5))
                    Short.TryParse(row.c_aqty1, v_OrderQty(1))
                    Short.TryParse(row.c_aqty2, v_OrderQty(2))
                    Short.TryParse(row.c_aqty3, v_OrderQty(3))
                    Short.TryParse(row.c_aqty4, v_OrderQty(4))
                    Short.TryParse(row.c_aqty5, v_OrderQty(5))

                    ' Only lines with c_discid4 "N", discounting on and a class other than "Misc"
                    ' are re-tiered; other lines keep their stored unit price and discount but
                    ' still get a new price and subtotal from the shipped quantity.
                    If (row.c_discid4 = "N" And row.c_discounton And Not (Trim(row.c_class) = "Misc")) Then
                        ' The same nested tier walk as in "Total", driven by this line's shipped
                        ' quantity; a first break of 0 with shipped quantity 0 or more keeps the
                        ' stored unit price.
                        If v_QtyShipped < v_OrderQty(1) Then
                            v_UnitPrice = v_OrderPrice(0)
                        End If
                        If v_QtyShipped >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                            v_UnitPrice = v_OrderPrice(1)
                            If v_QtyShipped >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                                v_UnitPrice = v_OrderPrice(2)
                                If v_QtyShipped >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                    v_UnitPrice = v_OrderPrice(3)
                                    If v_QtyShipped >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                        v_UnitPrice = v_OrderPrice(4)
                                        If v_QtyShipped >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                            v_UnitPrice = v_OrderPrice(5)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ' The discount is recomputed only for re-tiered lines; other lines write
                        ' back their parsed discount reformatted as "N2".
                        v_OrderDiscAmt = v_OrderPrice(0) - v_UnitPrice
                    End If
                    ' Price and subtotal are always recomputed. Example: footage 3, unit price
                    ' 2.00 and 4 shipped give 6.00 and 24.00.
                    v_Price = v_TotFootage * v_UnitPrice
                    v_SubTotal = v_TotQty * v_Price
                    row.c_discamt = v_OrderDiscAmt.ToString("N2")
                    row.c_funitprice = v_UnitPrice.ToString("N2")
                    row.c_totprice = v_Price.ToString("N2")
                    row.c_subtotal = v_SubTotal.ToString("N2")
                    ' Set for every line processed, whether or not any value changed, so in this
                    ' mode the flag means some invoice line was rewritten.
                    vp_DiscPriceChg = True
                End If
            Next row
        End Select
    End Sub

#End Region
End Class
