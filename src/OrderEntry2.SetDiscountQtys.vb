Imports EvmeRel.ValidationUtilities

Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes quantity-break prices for the detail rows of the invoice shown in C_invnoTextBox,
    ''' using the shared vp_DiscQtyTotals table of discid3 keys and their quantity totals. "Empty"
    ''' must run before "Total": it rebuilds the key list, and "Total" only totals and reprices
    ''' groups whose keys are already listed. Only "Empty" clears vp_DiscPriceChg, and the other two
    ''' cases set it when they rewrite a row, so a caller can check it after the pair of calls. The
    ''' argument must match a case label exactly, or nothing changes.
    ''' </summary>
    Private Sub SetDiscountQtys(ByVal vp_SetWhat As String)
        Dim ll_Query As String = ""
        Select Case vp_SetWhat
            '
            '   Empty- Set Discount qty totals to Empty and specs
            '   Total- Set Discount qty totals totals by invno/discountid3
            '   Shipment- Set shipment qty totals for adding invoice
            '
            Case "Empty"
                ' Cleared here so that after the next "Total" call the flag reports only price
                ' changes made by that run.
                vp_DiscPriceChg = False
                ' Row 0 of the table holds a discid3 key and row 1 its quantity total as text,
                ' across 100 slots. Every slot is blanked so that the first empty slot marks the
                ' end of the list.
                For ll_ind = 0 To 99
                    vp_DiscQtyTotals(0, ll_ind) = ""
                    vp_DiscQtyTotals(1, ll_ind) = ""
                Next ll_ind
                Dim l_DetailsDataTable As DataTable = OrdersDataSet.Details
                Dim l_SearchInvno As String = ""
                Dim l_SearchDiscid3 As String = ""
                Dim l_SetQtyTotals As Boolean = False
                'Get this order invoice
                l_SearchInvno = Trim(C_invnoTextBox.Text)
                ' Collects each distinct discid3 among this invoice's rows that meet all of these:
                ' not status "D", discounts on, a discid3 present, class not "Misc", and discid1,
                ' discid2 and discid4 set to "Y", "Y" and "N".
                For Each l_DetailsDataRow In l_DetailsDataTable.Rows
                    If l_DetailsDataRow.c_invno = l_SearchInvno And
                        l_DetailsDataRow.c_statcode <> "D" And
                        l_DetailsDataRow.c_discounton And
                        Not f_IsStringEmpty(l_DetailsDataRow.c_discid3) And
                         Trim(l_DetailsDataRow.c_class) <> "Misc" Then
                        'Check for disc1 and disc2/disc4 Yes, No
                        If l_DetailsDataRow.c_discid1 = "Y" And
                            l_DetailsDataRow.c_discid2 = "Y" And
                            l_DetailsDataRow.c_discid4 = "N" Then
                            l_SearchDiscid3 = Trim(l_DetailsDataRow.c_discid3)
                            l_SetQtyTotals = True
                            'Check for this discid3 already on table
                            For ll_ind = 0 To 99
                                ' Keys fill slots from 0 without gaps, so the first empty slot
                                ' ends the search for a duplicate.
                                If f_IsStringEmpty(vp_DiscQtyTotals(0, ll_ind)) Then Exit For
                                If vp_DiscQtyTotals(0, ll_ind) = l_SearchDiscid3 Then
                                    l_SetQtyTotals = False
                                    Exit For
                                End If
                            Next ll_ind
                            'Add it if not already on table
                            If l_SetQtyTotals Then
                                ' Appends a new key in the first empty slot with a starting total
                                ' of "0.00". Once all 100 slots are full, a further key is not
                                ' recorded and its rows are never repriced by "Total".
                                For ll_ind = 0 To 99
                                    If f_IsStringEmpty(vp_DiscQtyTotals(0, ll_ind)) Then
                                        vp_DiscQtyTotals(0, ll_ind) = l_SearchDiscid3
                                        vp_DiscQtyTotals(1, ll_ind) = "0.00"
                                        Exit For
                                    End If
                                Next ll_ind
                            End If
                        End If
                    End If
                Next
            ' Sums each listed group's quantity and stores it back as text. It then prices every
            ' qualifying row from its group's total rather than from the row's own quantity, so
            ' lines sharing a discid3 reach breaks together.
            Case "Total"
                Dim l_DetailsDataTable As DataTable = OrdersDataSet.Details
                Dim l_SearchInvno As String = ""
                Dim l_SearchDiscid3 As String = ""
                Dim l_DiscQty As Decimal = 0.00
                Dim l_QtyOrd As Decimal = 0.00
                Dim l_QtyShip As Decimal = 0.00
                Dim l_QtyBack As Decimal = 0.00
                Dim l_QtyDisc As Decimal = 0.00
                Dim l_UnitPrice As Decimal = 0.00
                Dim l_Prc2 As Decimal = 0.00
                Dim l_FoundDisc3 As Boolean = False
                Dim l_Discprc1 As Decimal = 0.00
                Dim l_DiscAmt As Decimal = 0.00
                Dim l_TotPrice As Decimal = 0.00
                Dim l_Footage As Decimal = 0.00
                Dim l_SubTotal As Decimal = 0.00
                'Get this order invoice
                l_SearchInvno = Trim(C_invnoTextBox.Text)
                'Get the discountid3 qty totals
                For ll_ind = 0 To 99
                    ' Stops at the first empty slot, so only keys written by "Empty" are totalled
                    ' and any other group stays unpriced.
                    If f_IsStringEmpty(vp_DiscQtyTotals(0, ll_ind)) Then Exit For
                    l_SearchDiscid3 = Trim(vp_DiscQtyTotals(0, ll_ind))
                    l_DiscQty = 0.00
                    'Get qty for this invno and discountid3
                    For Each l_DetailsDataRow In l_DetailsDataTable.Rows
                        ' Uses the same row filter as in "Empty", matched against one key at a
                        ' time; the key was trimmed when stored and is compared with the trimmed
                        ' row value.
                        If l_DetailsDataRow.c_invno = l_SearchInvno And
                            l_DetailsDataRow.c_statcode <> "D" And
                            l_DetailsDataRow.c_discounton And
                            Trim(l_DetailsDataRow.c_discid3) = l_SearchDiscid3 And
                           Trim(l_DetailsDataRow.c_class) <> "Misc" Then
                            'Check for disc1 and disc2/disc4 Yes, No
                            If l_DetailsDataRow.c_discid1 = "Y" And
                                l_DetailsDataRow.c_discid2 = "Y" And
                                l_DetailsDataRow.c_discid4 = "N" Then
                                'Get items from details
                                'Check if posting shipments
                                Decimal.TryParse(l_DetailsDataRow.c_qtyord, l_QtyOrd)
                                ' When posting a shipment, a row whose c_discid5 is false counts
                                ' shipped plus backordered quantity instead of ordered quantity.
                                ' For example, 12 shipped and 5 backordered add 17 to the group
                                ' even if 20 were ordered.
                                If vp_PostShipment2 And Not l_DetailsDataRow.c_discid5 Then
                                    Decimal.TryParse(l_DetailsDataRow.c_qtyship, l_QtyShip)
                                    Decimal.TryParse(l_DetailsDataRow.c_qtyback, l_QtyBack)
                                    l_QtyOrd = l_QtyShip + l_QtyBack
                                End If
                                'Get Discount Qty
                                l_DiscQty += l_QtyOrd
                            End If
                        End If
                    Next
                    ' Stored as "N2" text, such as "1,250.00", and parsed back to a decimal when
                    ' each row is priced below.
                    vp_DiscQtyTotals(1, ll_ind) = l_DiscQty.ToString("N2")
                Next ll_ind
                'Now set the prices
                For Each l_DetailsDataRow In l_DetailsDataTable.Rows
                    ' Applies the same filter as the totalling pass, so exactly the rows that fed
                    ' a group total are candidates for repricing.
                    If l_DetailsDataRow.c_statcode <> "D" And
                        Trim(l_DetailsDataRow.c_class) <> "Misc" And
                        l_DetailsDataRow.c_invno = l_SearchInvno And
                        l_DetailsDataRow.c_discounton Then
                        'Check for disc1 and disc2/disc4 Yes, No
                        If l_DetailsDataRow.c_discid1 = "Y" And
                            l_DetailsDataRow.c_discid2 = "Y" And
                            l_DetailsDataRow.c_discid4 = "N" Then
                            'Get items from details
                            l_SearchDiscid3 = Trim(l_DetailsDataRow.c_discid3)
                            ' l_Prc2 keeps the row's current price, so a row is rewritten only
                            ' when its tier price differs from it.
                            Decimal.TryParse(l_DetailsDataRow.c_funitprice, l_Prc2)
                            Decimal.TryParse(l_DetailsDataRow.c_funitprice, l_UnitPrice)
                            Decimal.TryParse(l_DetailsDataRow.c_discamt, l_DiscAmt)
                            Decimal.TryParse(l_DetailsDataRow.c_footage, l_Footage)
                            ' The quantity multiplied into the subtotal is the row's own ordered
                            ' quantity, or its shipped quantity while posting a shipment. The
                            ' group total only selects the tier.
                            Decimal.TryParse(l_DetailsDataRow.c_qtyord, l_QtyDisc)
                            If vp_PostShipment2 Then
                                Decimal.TryParse(l_DetailsDataRow.c_qtyship, l_QtyDisc)
                            End If
                            'Runitprice into 0, aprice1-5 into 1-5, aqty1-5 into 1-5
                            Decimal.TryParse(l_DetailsDataRow.c_runitprice, v_OrderPrice(0))
                            ' v_OrderPrice and v_OrderQty are shared arrays overwritten for each
                            ' row. A field that fails to parse leaves 0 in its element, because
                            ' TryParse sets its result to zero on failure.
                            Decimal.TryParse(l_DetailsDataRow.c_aprice1, v_OrderPrice(1))
                            Decimal.TryParse(l_DetailsDataRow.c_aprice2, v_OrderPrice(2))
                            Decimal.TryParse(l_DetailsDataRow.c_aprice3, v_OrderPrice(3))
                            Decimal.TryParse(l_DetailsDataRow.c_aprice4, v_OrderPrice(4))
                            Decimal.TryParse(l_DetailsDataRow.c_aprice5, v_OrderPrice(5))
                            ' Tier quantities parse as Short, so a value with decimals or outside
                            ' the Short range becomes 0, which ends the tier chain at that step.
                            Short.TryParse(l_DetailsDataRow.c_aqty1, v_OrderQty(1))
                            Short.TryParse(l_DetailsDataRow.c_aqty2, v_OrderQty(2))
                            Short.TryParse(l_DetailsDataRow.c_aqty3, v_OrderQty(3))
                            Short.TryParse(l_DetailsDataRow.c_aqty4, v_OrderQty(4))
                            Short.TryParse(l_DetailsDataRow.c_aqty5, v_OrderQty(5))
                            'Get the qty for this discid3
                            l_FoundDisc3 = False
                            ' Looks up this row's trimmed discid3 among the keys. A row whose key
                            ' is not listed is left untouched.
                            For ll_ind = 0 To 99
                                If Not f_IsStringEmpty(vp_DiscQtyTotals(0, ll_ind)) Then
                                    If vp_DiscQtyTotals(0, ll_ind) = l_SearchDiscid3 Then
                                        Decimal.TryParse(vp_DiscQtyTotals(1, ll_ind), l_DiscQty)
                                        l_FoundDisc3 = True
                                        Exit For
                                    End If
                                End If
                            Next ll_ind
                            ' Walks the tiers in order, and each tier needs its quantity reached
                            ' and nonzero. With tier quantities 10, 25, 50, 0, 0, a total of 30
                            ' passes tiers 1 and 2, fails tier 3 and gets aprice2, while a total
                            ' of 6 gets runitprice. If tier 1's quantity is 0, a non-negative
                            ' total keeps the current price.
                            If l_FoundDisc3 Then
                                If l_DiscQty < v_OrderQty(1) Then l_UnitPrice = v_OrderPrice(0)
                                If l_DiscQty >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                                    l_UnitPrice = v_OrderPrice(1)
                                    If l_DiscQty >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                                        l_UnitPrice = v_OrderPrice(2)
                                        If l_DiscQty >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                            l_UnitPrice = v_OrderPrice(3)
                                            If l_DiscQty >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                                l_UnitPrice = v_OrderPrice(4)
                                                If l_DiscQty >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                                    l_UnitPrice = v_OrderPrice(5)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                                ' Rewrites the row only on a real change. discamt is runitprice
                                ' less the tier price, totprice is footage times unit price, and
                                ' subtotal is quantity times totprice: footage 2 at 3.50 gives
                                ' 7.00, and ten units give 70.00.
                                If l_Prc2 <> l_UnitPrice Then
                                    l_Discprc1 = v_OrderPrice(0) - l_UnitPrice
                                    l_TotPrice = l_Footage * l_UnitPrice
                                    l_SubTotal = l_QtyDisc * l_TotPrice
                                    l_DetailsDataRow.c_discamt = l_Discprc1.ToString("N2")
                                    l_DetailsDataRow.c_funitprice = l_UnitPrice.ToString("N2")
                                    l_DetailsDataRow.c_totprice = l_TotPrice.ToString("N2")
                                    l_DetailsDataRow.c_subtotal = l_SubTotal.ToString("N2")
                                    vp_DiscPriceChg = True
                                End If
                            End If
                        End If
                    End If
                Next
            ' Reprices every non-"D" row of this invoice for a shipment. Unlike "Total", it
            ' ignores the group table and discid1 and discid2, and it rewrites each such row and
            ' sets vp_DiscPriceChg whether or not a price changed.
            Case "ShipMent"
                Dim l_DetailsDataTable As DataTable = OrdersDataSet.Details
                Dim l_SearchInvno As String = ""
                Dim l_QtyOrd As Decimal = 0.00
                Dim l_UnitPrice As Decimal = 0.00
                Dim l_Prc2 As Decimal = 0.00
                Dim l_DiscAmt As Decimal = 0.00
                Dim l_TotPrice As Decimal = 0.00
                Dim l_Footage As Decimal = 0.00
                Dim l_SubTotal As Decimal = 0.00
                Dim l_QtyDisc As Decimal = 0.00
                l_SearchInvno = Trim(C_invnoTextBox.Text)
                For Each l_DetailsDataRow In l_DetailsDataTable.Rows
                    If l_DetailsDataRow.c_statcode <> "D" And
                             l_DetailsDataRow.c_invno = l_SearchInvno Then
                        ' Defaults come from the row itself. A row that skips the tier check below
                        ' keeps its stored unit price and discount, but still gets its totals
                        ' recomputed.
                        Decimal.TryParse(l_DetailsDataRow.c_funitprice, l_Prc2)
                        Decimal.TryParse(l_DetailsDataRow.c_funitprice, l_UnitPrice)
                        Decimal.TryParse(l_DetailsDataRow.c_discamt, l_DiscAmt)
                        Decimal.TryParse(l_DetailsDataRow.c_footage, l_Footage)
                        ' The shipped quantity drives the subtotal for every row in this case,
                        ' including rows outside the tier check.
                        Decimal.TryParse(l_DetailsDataRow.c_qtyship, l_QtyDisc)
                        Decimal.TryParse(l_DetailsDataRow.c_qtyship, l_QtyOrd)
                        'Runitprice into 0, aprice1-5 into 1-5, aqty1-5 into 1-5
                        Decimal.TryParse(l_DetailsDataRow.c_runitprice, v_OrderPrice(0))
                        Decimal.TryParse(l_DetailsDataRow.c_aprice1, v_OrderPrice(1))
                        Decimal.TryParse(l_DetailsDataRow.c_aprice2, v_OrderPrice(2))
                        Decimal.TryParse(l_DetailsDataRow.c_aprice3, v_OrderPrice(3))
                        Decimal.TryParse(l_DetailsDataRow.c_aprice4, v_OrderPrice(4))
                        Decimal.TryParse(l_DetailsDataRow.c_aprice5, v_OrderPrice(5))
                        Short.TryParse(l_DetailsDataRow.c_aqty1, v_OrderQty(1))
                        Short.TryParse(l_DetailsDataRow.c_aqty2, v_OrderQty(2))
                        Short.TryParse(l_DetailsDataRow.c_aqty3, v_OrderQty(3))
                        Short.TryParse(l_DetailsDataRow.c_aqty4, v_OrderQty(4))
                        Short.TryParse(l_DetailsDataRow.c_aqty5, v_OrderQty(5))
                        ' Only rows with discid4 "N", discounts on and a class other than "Misc"
                        ' go through the tier chain; discid1, discid2 and discid5 play no part
                        ' here.
                        If l_DetailsDataRow.c_discid4 = "N" And
                            l_DetailsDataRow.c_discounton And
                            Trim(l_DetailsDataRow.c_class) <> "Misc" Then
                            ' Uses the same ordered tier chain as in "Total", tested against
                            ' l_QtyOrd rather than a group total.
                            If l_QtyOrd < v_OrderQty(1) Then l_UnitPrice = v_OrderPrice(0)
                            If l_QtyOrd >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                                l_UnitPrice = v_OrderPrice(1)
                                If l_QtyOrd >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                                    l_UnitPrice = v_OrderPrice(2)
                                    If l_QtyOrd >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                        l_UnitPrice = v_OrderPrice(3)
                                        If l_QtyOrd >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                            l_UnitPrice = v_OrderPrice(4)
                                            If l_QtyOrd >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                                l_UnitPrice = v_OrderPrice(5)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            ' The discount is the drop from runitprice to the chosen tier price,
                            ' so it is 0 when the base price applies.
                            l_DiscAmt = v_OrderPrice(0) - l_UnitPrice
                        End If
                        ' Uses the same arithmetic as in "Total": footage times unit price, then
                        ' shipped quantity times that, each stored as "N2" text.
                        l_TotPrice = l_Footage * l_UnitPrice
                        l_SubTotal = l_QtyDisc * l_TotPrice
                        l_DetailsDataRow.c_discamt = l_DiscAmt.ToString("N2")
                        l_DetailsDataRow.c_funitprice = l_UnitPrice.ToString("N2")
                        l_DetailsDataRow.c_totprice = l_TotPrice.ToString("N2")
                        l_DetailsDataRow.c_subtotal = l_SubTotal.ToString("N2")
                        ' Set for every matching row, so after this case the flag is True whenever
                        ' the invoice has any row that is not status "D".
                        vp_DiscPriceChg = True
                    End If
                Next
        End Select

    End Sub

End Class
