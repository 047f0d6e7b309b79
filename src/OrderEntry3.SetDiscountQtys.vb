Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates quantity-break prices for the current invoice's rows in OrdersDataSet.Details,
    ''' with vp_SetWhat choosing the phase. "Empty" resets the change flag and rebuilds
    ''' vp_DiscQtyTotals as a list of distinct discount groups taken from eligible lines, each
    ''' starting at "0.00". "Total" sums each group's quantity and reprices every eligible line from
    ''' that group sum, so "Empty" must run first to register the groups. "ShipMent" reprices lines
    ''' one by one from their own quantity. All cases share vp_DiscQtyTotals, v_OrderPrice,
    ''' v_OrderQty and vp_DiscPriceChg with the form; any other vp_SetWhat value does nothing.
    ''' </summary>
    Private Sub SetDiscountQtys(ByVal vp_SetWhat As String)
        Select Case vp_SetWhat
            Case "Empty"
                ' Cleared here and set True by the other cases whenever a row's prices are
                ' rewritten, so it reports whether anything was rewritten since the last reset.
                vp_DiscPriceChg = False



                ' Row 0 of vp_DiscQtyTotals holds a discount group id and row 1 its quantity total
                ' as text; the first empty id ends the list, so every slot is blanked before the
                ' list is rebuilt.
                For l_discQtyLoop As Integer = 0 To 99 Step 1
                    vp_DiscQtyTotals(0, l_discQtyLoop) = ""
                    vp_DiscQtyTotals(1, l_discQtyLoop) = ""
                Next

                Dim l_ODV_OrderDetailRows As DataTable = Me.OrdersDataSet.Details
                Dim l_invno = ""
                Dim l_chkdisc = ""
                Dim l_ChkDiscountBool As Boolean = False
                ' Only rows whose c_invno equals the trimmed invoice number on screen are
                ' considered; the row's own c_invno is compared untrimmed.
                l_invno = Trim(C_invnoTextBox.Text)

                ' A line is eligible when it is not status "D", has c_discounton set, names a
                ' group in c_discid3, is not class "Misc", and has c_discid1 and c_discid2 "Y"
                ' with c_discid4 "N"; the "Total" case repeats this test and the two must stay in
                ' step.
                For Each l_ODV_OrderDetailRows_row In l_ODV_OrderDetailRows.Rows
                    If l_ODV_OrderDetailRows_row.c_invno = l_invno And
                       l_ODV_OrderDetailRows_row.c_statcode <> "D" And
                       l_ODV_OrderDetailRows_row.c_discounton And
                       f_IsStringEmpty(l_ODV_OrderDetailRows_row.c_discid3) = False And
                       Trim(l_ODV_OrderDetailRows_row.c_class) <> "Misc" Then
                        ' The empty Then branch with Continue For in the Else skips every line
                        ' that fails this flag combination.
                        If l_ODV_OrderDetailRows_row.c_discid1 = "Y" And
                           l_ODV_OrderDetailRows_row.c_discid2 = "Y" And
                           l_ODV_OrderDetailRows_row.c_discid4 = "N" Then
                        Else
                            Continue For
                        End If
                        ' Group ids are stored trimmed, so every later lookup compares against
                        ' trimmed c_discid3 values.
                        l_chkdisc = Trim(l_ODV_OrderDetailRows_row.c_discid3)
                        l_ChkDiscountBool = True

                        ' Scans the used slots for this group; reaching an empty slot first means
                        ' the group is new, so several lines of one group register it only once.
                        For l_discqtyloop2 As Integer = 0 To 99 Step 1
                            If f_IsStringEmpty(vp_DiscQtyTotals(0, l_discqtyloop2)) Then
                                Exit For
                            Else
                                If vp_DiscQtyTotals(0, l_discqtyloop2) = l_chkdisc Then
                                    l_ChkDiscountBool = False
                                    Exit For
                                End If
                            End If
                        Next

                        If l_ChkDiscountBool Then
                            ' Claims the first empty slot with a zero total. If all 100 slots are
                            ' taken, nothing is added and lines of that group are never repriced
                            ' by "Total".
                            For l_discqtyloop2 As Integer = 0 To 99 Step 1
                                If f_IsStringEmpty(vp_DiscQtyTotals(0, l_discqtyloop2)) Then
                                    vp_DiscQtyTotals(0, l_discqtyloop2) = l_chkdisc
                                    vp_DiscQtyTotals(1, l_discqtyloop2) = "0.00"
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Next

            ' Works in two passes: first each registered group gets its summed quantity, then each
            ' eligible line is priced from its group's sum.
            Case "Total"
                Dim l_ODV_OrderDetailRows As DataTable = Me.OrdersDataSet.Details
                Dim l_invno = ""
                Dim l_chkdisc = ""
                Dim l_qtyord As Decimal = 0.00
                Dim l_qtyship As Decimal = 0.00
                Dim l_qtyback As Decimal = 0.00
                Dim l_totqty As Decimal = 0.00
                Dim l_ChkDiscountBool As Boolean = False
                Dim l_DiscQtyTotal As Decimal = 0.00
                Dim l_totdiscamt As Decimal = 0.00
                Dim l_newprice As Decimal = 0.00
                Dim l_funitprice As Decimal = 0.00
                Dim l_footages As Decimal = 0.00
                Dim l_newtotprice As Decimal = 0.00
                Dim l_qtyordext As Decimal = 0.00
                Dim l_newsubtotal As Decimal = 0.00


                l_invno = Trim(C_invnoTextBox.Text)

                ' Walks the registered groups in slot order and stops at the first empty id.
                For l_discQtyLoop As Integer = 0 To 99 Step 1

                    If f_IsStringEmpty(vp_DiscQtyTotals(0, l_discQtyLoop)) Then Exit For
                    l_chkdisc = Trim(vp_DiscQtyTotals(0, l_discQtyLoop))
                    l_totqty = 0.00

                    For Each l_ODV_OrderDetailRows_row In l_ODV_OrderDetailRows.Rows


                        If l_ODV_OrderDetailRows_row.c_invno = l_invno And
                           l_ODV_OrderDetailRows_row.c_statcode <> "D" And
                           l_ODV_OrderDetailRows_row.c_discounton And
                           Trim(l_ODV_OrderDetailRows_row.c_discid3) = l_chkdisc And
                           Trim(l_ODV_OrderDetailRows_row.c_class) <> "Misc" Then
                            If l_ODV_OrderDetailRows_row.c_discid1 = "Y" And
                               l_ODV_OrderDetailRows_row.c_discid2 = "Y" And
                               l_ODV_OrderDetailRows_row.c_discid4 = "N" Then
                            Else
                                Continue For
                            End If
                            ' A failed parse leaves 0, so an unreadable quantity adds nothing to
                            ' the group.
                            Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyord, l_qtyord)
                            ' After shipment, a line without c_discid5 counts shipped plus
                            ' backordered instead of ordered; for example c_qtyord 10, c_qtyship 6
                            ' and c_qtyback 3 contributes 9.
                            If vp_PostShipment2 And
                               Not l_ODV_OrderDetailRows_row.c_discid5 Then
                                Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyship, l_qtyship)
                                Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyback, l_qtyback)
                                l_qtyord = l_qtyship + l_qtyback
                            End If
                            l_totqty = l_totqty + l_qtyord
                        End If
                    Next
                    ' Stored as N2 text such as "1,250.00"; Decimal.TryParse reads it back in the
                    ' second pass because its default style accepts group separators under the
                    ' same culture.
                    vp_DiscQtyTotals(1, l_discQtyLoop) = l_totqty.ToString("N2")
                Next

                ' Re-applies the eligibility test per line; c_discid3 emptiness is not checked
                ' here, but an empty id matches no registered group, so such a line is left alone.
                For Each l_ODV_OrderDetailRows_row In l_ODV_OrderDetailRows.Rows
                    If l_ODV_OrderDetailRows_row.c_statcode <> "D" And
                       Trim(l_ODV_OrderDetailRows_row.c_class) <> "Misc" And
                       l_ODV_OrderDetailRows_row.c_invno = l_invno And
                       l_ODV_OrderDetailRows_row.c_discounton Then
                    Else
                        Continue For
                    End If
                    If l_ODV_OrderDetailRows_row.c_discid1 = "Y" And
                       l_ODV_OrderDetailRows_row.c_discid2 = "Y" And
                       l_ODV_OrderDetailRows_row.c_discid4 = "N" Then
                    Else
                        Continue For
                    End If
                    l_chkdisc = Trim(l_ODV_OrderDetailRows_row.c_discid3)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_funitprice, l_funitprice)
                    ' l_newprice starts at the current unit price, so if no tier rule below
                    ' assigns a price, the comparison at the end finds no change and the row is
                    ' not rewritten.
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_funitprice, l_newprice)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_discamt, l_totdiscamt)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_footage, l_footages)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyord, l_qtyordext)
                    ' The extended quantity used for the subtotal is c_qtyord, or c_qtyship once
                    ' vp_PostShipment2 is set, regardless of c_discid5.
                    If vp_PostShipment2 Then
                        Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyship, l_qtyordext)
                    End If

                    ' v_OrderPrice(0) is the regular unit price and slots 1 to 5 the tier prices;
                    ' these form-level arrays are overwritten for every line.
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_runitprice, v_OrderPrice(0))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice1, v_OrderPrice(1))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice2, v_OrderPrice(2))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice3, v_OrderPrice(3))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice4, v_OrderPrice(4))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice5, v_OrderPrice(5))

                    ' Tier breaks parse as Short, so a blank value, one with decimals such as
                    ' "10.00", or one above 32767 becomes 0, which disables that tier and every
                    ' tier above it.
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty1, v_OrderQty(1))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty2, v_OrderQty(2))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty3, v_OrderQty(3))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty4, v_OrderQty(4))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty5, v_OrderQty(5))

                    l_ChkDiscountBool = False
                    ' Looks up this line's group total; a line whose group is not registered keeps
                    ' its current prices.
                    For l_discQtyLoop As Integer = 0 To 99 Step 1
                        If f_IsStringEmpty(vp_DiscQtyTotals(0, l_discQtyLoop)) = False Then
                            If vp_DiscQtyTotals(0, l_discQtyLoop) = l_chkdisc Then
                                Decimal.TryParse(vp_DiscQtyTotals(1, l_discQtyLoop), l_DiscQtyTotal)
                                l_ChkDiscountBool = True
                                Exit For
                            End If
                        End If
                    Next
                    If l_ChkDiscountBool Then
                        ' Below the first break the regular price applies. Each further tier is
                        ' checked only inside the one before, so the price climbs break by break
                        ' and stops at the first unmet or zero break: with breaks 10, 25, 0 and a
                        ' group total of 30 the result is v_OrderPrice(2). If the first break is
                        ' 0, neither branch fires for a non-negative total and the current price
                        ' stays.
                        If l_DiscQtyTotal < v_OrderQty(1) Then
                            l_newprice = v_OrderPrice(0)
                        End If
                        If l_DiscQtyTotal >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                            l_newprice = v_OrderPrice(1)
                            If l_DiscQtyTotal >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                                l_newprice = v_OrderPrice(2)
                                If l_DiscQtyTotal >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                    l_newprice = v_OrderPrice(3)
                                    If l_DiscQtyTotal >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                        l_newprice = v_OrderPrice(4)
                                        If l_DiscQtyTotal >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                            l_newprice = v_OrderPrice(5)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ' Rows are rewritten only when the tier price differs from the stored unit
                        ' price.
                        If l_funitprice <> l_newprice Then
                            ' c_discamt is the per-unit reduction from the regular price and
                            ' c_totprice is footage times price; for regular 12.00, tier 10.50,
                            ' footage 2 and quantity 4 this writes 1.50, 21.00 and 84.00.
                            l_totdiscamt = v_OrderPrice(0) - l_newprice
                            l_newtotprice = l_footages * l_newprice
                            l_newsubtotal = l_qtyordext * l_newtotprice
                            l_ODV_OrderDetailRows_row.c_discamt = l_totdiscamt.ToString("N2")
                            l_ODV_OrderDetailRows_row.c_funitprice = l_newprice.ToString("N2")
                            l_ODV_OrderDetailRows_row.c_totprice = l_newtotprice.ToString("N2")
                            l_ODV_OrderDetailRows_row.c_subtotal = l_newsubtotal.ToString("N2")
                            vp_DiscPriceChg = True
                        End If
                    End If
                Next

            ' Unlike "Total", every non-deleted line of the invoice is rewritten, and tiers use
            ' each line's own quantity rather than a group sum, without the c_discid1, c_discid2
            ' or c_discid3 conditions.
            Case "ShipMent"
                Dim l_ODV_OrderDetailRows As DataTable = Me.OrdersDataSet.Details
                Dim l_invno = ""
                Dim l_newprice As Decimal = 0.00
                Dim l_funitprice As Decimal = 0.00
                Dim l_qtyord As Decimal = 0.00
                Dim l_totdiscamt As Decimal = 0.00
                Dim l_newtotprice As Decimal = 0.00
                Dim l_footages As Decimal = 0.00
                Dim l_newsubtotal As Decimal = 0.00
                Dim l_qtyordext As Decimal = 0.00

                l_invno = Trim(C_invnoTextBox.Text)

                For Each l_ODV_OrderDetailRows_row In l_ODV_OrderDetailRows.Rows
                    If l_ODV_OrderDetailRows_row.c_statcode <> "D" And
                       l_ODV_OrderDetailRows_row.c_invno = l_invno Then
                    Else
                        Continue For
                    End If
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_funitprice, l_funitprice)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_funitprice, l_newprice)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_discamt, l_totdiscamt)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_footage, l_footages)
                    ' Net effect of these parses: l_qtyord and l_qtyordext both end as c_qtyord,
                    ' or both as c_qtyship when vp_PostShipment2 is set.
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyship, l_qtyordext)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyord, l_qtyordext)
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyord, l_qtyord)
                    If vp_PostShipment2 Then
                        Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyship, l_qtyord)
                        Decimal.TryParse(l_ODV_OrderDetailRows_row.c_qtyship, l_qtyordext)
                    End If
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_runitprice, v_OrderPrice(0))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice1, v_OrderPrice(1))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice2, v_OrderPrice(2))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice3, v_OrderPrice(3))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice4, v_OrderPrice(4))
                    Decimal.TryParse(l_ODV_OrderDetailRows_row.c_aprice5, v_OrderPrice(5))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty1, v_OrderQty(1))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty2, v_OrderQty(2))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty3, v_OrderQty(3))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty4, v_OrderQty(4))
                    Short.TryParse(l_ODV_OrderDetailRows_row.c_aqty5, v_OrderQty(5))

                    ' Lines outside this test keep their stored unit price and discount amount,
                    ' but still get c_totprice and c_subtotal recomputed below from footage and
                    ' quantity.
                    If l_ODV_OrderDetailRows_row.c_discid4 = "N" And
                       l_ODV_OrderDetailRows_row.c_discounton And
                       Trim(l_ODV_OrderDetailRows_row.c_class) <> "Misc" Then
                        If l_qtyord < v_OrderQty(1) Then
                            l_newprice = v_OrderPrice(0)
                        End If
                        If l_qtyord >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                            l_newprice = v_OrderPrice(1)
                            If l_qtyord >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                                l_newprice = v_OrderPrice(2)
                                If l_qtyord >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                    l_newprice = v_OrderPrice(3)
                                    If l_qtyord >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                        l_newprice = v_OrderPrice(4)
                                        If l_qtyord >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                            l_newprice = v_OrderPrice(5)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        ' Same per-unit discount as in "Total"; for example a line with 30 shipped
                        ' against breaks 10 and 25 gets the v_OrderPrice(2) tier.
                        l_totdiscamt = v_OrderPrice(0) - l_newprice
                    End If
                    ' Computed for every processed line, so stored totals follow the current
                    ' quantity even when the price is unchanged.
                    l_newtotprice = l_footages * l_newprice
                    l_newsubtotal = l_qtyordext * l_newtotprice
                    l_ODV_OrderDetailRows_row.c_discamt = l_totdiscamt.ToString("N2")
                    l_ODV_OrderDetailRows_row.c_funitprice = l_newprice.ToString("N2")
                    l_ODV_OrderDetailRows_row.c_totprice = l_newtotprice.ToString("N2")
                    l_ODV_OrderDetailRows_row.c_subtotal = l_newsubtotal.ToString("N2")
                    ' Set for every line processed, changed or not, so after this case the flag
                    ' only shows that at least one non-deleted line of the invoice was found.
                    vp_DiscPriceChg = True
                Next

        End Select

    End Sub

End Class
