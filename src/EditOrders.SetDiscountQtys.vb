Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reprices the detail rows of the invoice shown in C_invnoTextBox by quantity breaks, and
    ''' vp_SetWhat chooses the pass. "Empty" clears the shared vp_DiscQtyTotals table and registers
    ''' each distinct c_discid3 found on qualifying rows. "Total" then sums quantities per
    ''' registered code and prices each qualifying row from its code's pooled total, so "Empty" must
    ''' run first or no row is matched. "ShipMent" instead prices every row from its own shipped
    ''' quantity. Each repricing writes discount, unit price, line total and subtotal back as "N2"
    ''' strings and raises vp_DiscPriceChg, which only "Empty" clears.
    ''' </summary>
    Private Sub SetDiscountQtys(ByVal vp_SetWhat As String)

        Dim v_TotQtyShp As Decimal
        Dim v_shippedQty As Decimal, v_backQty As Decimal, v_FUnitPrice As Decimal, v_qtyOrder As Decimal
        Dim v_DiscountAmt As Decimal, v_discQty As Decimal, v_DiscPrice As Decimal
        Dim v_disc1Chg As Boolean
        Dim v_totLineFtgQty As Decimal, v_totItemFtg As Decimal, v_totPriceIxQty As Decimal

        Dim v_discID As String
        Dim v_TmpInvno As String
        Dim v_doInsert As Boolean
        Dim v_Details As DataTable

        Select Case vp_SetWhat


            'set and total all by the same distcount id
            Case Is = "Total"

                v_Details = Me.OrdersDataSet.Details

                ' Only rows whose c_invno equals this trimmed text take part; the row's own value
                ' is compared untrimmed.
                v_TmpInvno = Trim(C_invnoTextBox.Text)

                v_totPriceIxQty = Decimal.Zero

                'now total these in the vp_DiscQtyTotals array
                For x = 0 To 99

                    ' The "Empty" pass fills slots contiguously from 0, so the first blank code
                    ' ends the list; at most 100 codes are tracked.
                    If ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, x)) Then Exit For

                    v_discID = Trim(vp_DiscQtyTotals(0, x))
                    v_discQty = Decimal.Zero

                    'form array
                    For Each dr As Object In v_Details.Rows

                        ' Rows are late-bound, and the plain And operators evaluate every
                        ' condition, so each listed column is read on every row. A row counts
                        ' toward a code only if c_statcode is not D, discounting is on, the class
                        ' is not Misc, c_discid1, c_discid2 and c_discid4 are Y, Y and N, and its
                        ' trimmed c_discid3 matches.
                        If (dr.c_invno = v_TmpInvno _
                        And dr.c_statcode <> "D" _
                        And dr.c_discounton _
                        And Trim(dr.c_discid3) = v_discID _
                        And Trim(dr.c_class) <> "Misc") _
                        AndAlso (dr.c_discid1 = "Y" _
                        And dr.c_discid2 = "Y" _
                        And dr.c_discid4 = "N") Then

                            ' A value that fails to parse becomes zero, so a blank quantity adds
                            ' nothing to the pool.
                            Decimal.TryParse(dr.c_qtyord, v_qtyOrder)

                            ' In post mode, rows without c_discid5 set count shipped plus
                            ' back-ordered quantity instead of ordered, e.g. 6 shipped and 4 back
                            ' count as 10.
                            If vp_PostMode And Not dr.c_discid5 Then

                                Decimal.TryParse(dr.c_qtyship, v_shippedQty)

                                Decimal.TryParse(dr.c_qtyback, v_backQty)

                                v_qtyOrder = v_shippedQty + v_backQty
                            End If
                            v_discQty = v_discQty + v_qtyOrder

                        End If

                    Next
                    ' Stored as text rounded to two places; "N2" can add group separators, which
                    ' the default style of Decimal.TryParse accepts when the total is read back
                    ' below.
                    vp_DiscQtyTotals(1, x) = v_discQty.ToString("N2")

                Next

                'Now set price
                For Each dr As Object In v_Details.Rows

                    ' This is the same filter as the totalling loop except for the code match,
                    ' which the lookup below supplies; a row whose code was never registered finds
                    ' no total and is left unchanged.
                    If (dr.c_statcode <> "D" _
                    And Trim(dr.c_class) <> "Misc" _
                    And dr.c_invno = v_TmpInvno _
                    And dr.c_discounton) _
                    AndAlso (dr.c_discid1 = "Y" _
                    And dr.c_discid2 = "Y" _
                    And dr.c_discid4 = "N") Then

                        'Set counted_qty, unit_disc and disc_amt 
                        v_discID = Trim(dr.c_discid3)

                        ' Starting the candidate price at the current unit price means a row that
                        ' reaches no break keeps its price and is not rewritten.
                        Decimal.TryParse(dr.c_funitprice, v_FUnitPrice)
                        Decimal.TryParse(dr.c_funitprice, v_DiscPrice)
                        Decimal.TryParse(dr.c_discamt, v_DiscountAmt)

                        Decimal.TryParse(dr.c_footage, v_totItemFtg)

                        ' This quantity feeds only the subtotal: ordered normally, shipped in post
                        ' mode, independent of the pooled total that picks the price.
                        Decimal.TryParse(dr.c_qtyord, v_TotQtyShp)

                        If vp_PostMode Then
                            Decimal.TryParse(dr.c_qtyship, v_TotQtyShp)
                        End If

                        ' Index 0 holds the regular price and 1 to 5 the break prices;
                        ' v_OrderQty(1..5) hold the break thresholds. These shared arrays are
                        ' overwritten for each row, and a field that fails to parse becomes zero.
                        Decimal.TryParse(dr.c_runitprice, v_OrderPrice(0))
                        Decimal.TryParse(dr.c_aprice1, v_OrderPrice(1))
                        Decimal.TryParse(dr.c_aprice2, v_OrderPrice(2))
                        Decimal.TryParse(dr.c_aprice3, v_OrderPrice(3))
                        Decimal.TryParse(dr.c_aprice4, v_OrderPrice(4))
                        Decimal.TryParse(dr.c_aprice5, v_OrderPrice(5))

                        Short.TryParse(dr.c_aqty1, v_OrderQty(1))
                        Short.TryParse(dr.c_aqty2, v_OrderQty(2))
                        Short.TryParse(dr.c_aqty3, v_OrderQty(3))
                        Short.TryParse(dr.c_aqty4, v_OrderQty(4))
                        Short.TryParse(dr.c_aqty5, v_OrderQty(5))


                        'Find total qty to set prices with in the vp_DiscQtyTotals array
                        v_disc1Chg = False
                        ' Linear search of the registered codes for this row's pooled quantity.
                        For x = 0 To 99
                            If Not ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, x)) AndAlso vp_DiscQtyTotals(0, x) = v_discID Then
                                Decimal.TryParse(vp_DiscQtyTotals(1, x), v_discQty)
                                v_disc1Chg = True
                                Exit For
                            End If
                        Next

                        If v_disc1Chg Then

                            ' Below the first break the regular price applies. If the first break
                            ' is zero, both this test and the next fail and the current price
                            ' stays.
                            If Decimal.Compare(v_discQty, v_OrderQty(1)) < 0 Then
                                v_DiscPrice = v_OrderPrice(0)
                            End If

                            ' Each deeper tier is tried only after the one above it matched, and a
                            ' zero threshold stops the climb. Example: breaks 10, 25, 0 at 4.50
                            ' and 4.00 with a regular price of 5.00; a pooled total of 30 gives
                            ' 4.00, 12 gives 4.50 and 7 gives 5.00.
                            If Decimal.Compare(v_discQty, v_OrderQty(1)) >= 0 And v_OrderQty(1) > 0 Then
                                v_DiscPrice = v_OrderPrice(1)

                                If Decimal.Compare(v_discQty, v_OrderQty(2)) >= 0 And v_OrderQty(2) > 0 Then
                                    v_DiscPrice = v_OrderPrice(2)

                                    If Decimal.Compare(v_discQty, v_OrderQty(3)) >= 0 And v_OrderQty(3) > 0 Then
                                        v_DiscPrice = v_OrderPrice(3)

                                        If Decimal.Compare(v_discQty, v_OrderQty(4)) >= 0 And v_OrderQty(4) > 0 Then
                                            v_DiscPrice = v_OrderPrice(4)

                                            If Decimal.Compare(v_discQty, v_OrderQty(5)) >= 0 And v_OrderQty(5) > 0 Then
                                                v_DiscPrice = v_OrderPrice(5)
                                            End If

                                        End If

                                    End If

                                End If

                            End If

                            ' Only a changed price rewrites the row, so rerunning the pass over
                            ' already-priced rows leaves them and vp_DiscPriceChg untouched.
                            If Decimal.Compare(v_FUnitPrice, v_DiscPrice) <> 0 Then

                                ' The discount is per unit against the regular price, e.g. 5.00 -
                                ' 4.00 = 1.00.
                                v_DiscountAmt = v_OrderPrice(0) - v_DiscPrice

                                ' The line total is the row's c_footage times the unit price, e.g.
                                ' 8 x 4.00 = 32.00; the subtotal multiplies that by the quantity,
                                ' e.g. 3 x 32.00 = 96.00.
                                v_totLineFtgQty = v_totItemFtg * v_DiscPrice

                                v_totPriceIxQty = v_TotQtyShp * v_totLineFtgQty

                                'update dataset
                                dr.c_discamt = v_DiscountAmt.ToString("N2")
                                dr.c_funitprice = v_DiscPrice.ToString("N2")
                                dr.c_totprice = v_totLineFtgQty.ToString("N2")
                                dr.c_subtotal = v_totPriceIxQty.ToString("N2")

                                ' Never reset in this pass; only the "Empty" pass sets it back to
                                ' False.
                                vp_DiscPriceChg = True

                            End If

                        End If ' doesn't have a discount given

                    End If

                Next


            ' Prices each row from its own shipped quantity rather than a pooled code total, and
            ' without the c_discid1/c_discid2 checks.
            Case Is = "ShipMent"

                v_Details = Me.OrdersDataSet.Details

                v_TmpInvno = Trim(C_invnoTextBox.Text)

                'Now set price
                For Each dr As Object In v_Details.Rows

                    ' Every non-D row of the invoice is rewritten below, whether or not it gets a
                    ' break price.
                    If dr.c_statcode <> "D" And dr.c_invno = v_TmpInvno Then

                        'Set counted_qty, unit_disc and disc_amt 
                        Decimal.TryParse(dr.c_funitprice, v_FUnitPrice)
                        Decimal.TryParse(dr.c_funitprice, v_DiscPrice)
                        Decimal.TryParse(dr.c_discamt, v_DiscountAmt)
                        Decimal.TryParse(dr.c_footage, v_totItemFtg)

                        Decimal.TryParse(dr.c_qtyord, v_qtyOrder)
                        Decimal.TryParse(dr.c_qtyship, v_qtyOrder)
                        ' Both the tier choice and the subtotal below use c_qtyship.
                        Decimal.TryParse(dr.c_qtyship, v_TotQtyShp)

                        Decimal.TryParse(dr.c_runitprice, v_OrderPrice(0))
                        Decimal.TryParse(dr.c_aprice1, v_OrderPrice(1))
                        Decimal.TryParse(dr.c_aprice2, v_OrderPrice(2))
                        Decimal.TryParse(dr.c_aprice3, v_OrderPrice(3))
                        Decimal.TryParse(dr.c_aprice4, v_OrderPrice(4))
                        Decimal.TryParse(dr.c_aprice5, v_OrderPrice(5))

                        Short.TryParse(dr.c_aqty1, v_OrderQty(1))
                        Short.TryParse(dr.c_aqty2, v_OrderQty(2))
                        Short.TryParse(dr.c_aqty3, v_OrderQty(3))
                        Short.TryParse(dr.c_aqty4, v_OrderQty(4))
                        Short.TryParse(dr.c_aqty5, v_OrderQty(5))

                        ' Outside this test the row keeps its current unit price and discount
                        ' amount, yet its line total and subtotal are still recomputed.
                        If dr.c_discid4 = "N" And dr.c_discounton And Trim(dr.c_class) <> "Misc" Then

                            ' Same tier ladder as the "Total" pass, driven by this row's shipped
                            ' quantity; a zero first break leaves the current price.
                            If Decimal.Compare(v_TotQtyShp, v_OrderQty(1)) < 0 Then

                                v_DiscPrice = v_OrderPrice(0)

                            End If

                            If Decimal.Compare(v_TotQtyShp, v_OrderQty(1)) >= 0 And v_OrderQty(1) > 0 Then

                                v_DiscPrice = v_OrderPrice(1)

                                If Decimal.Compare(v_TotQtyShp, v_OrderQty(2)) >= 0 And v_OrderQty(2) > 0 Then

                                    v_DiscPrice = v_OrderPrice(2)

                                    If Decimal.Compare(v_TotQtyShp, v_OrderQty(3)) >= 0 And v_OrderQty(3) > 0 Then

                                        v_DiscPrice = v_OrderPrice(3)

                                        If Decimal.Compare(v_TotQtyShp, v_OrderQty(4)) >= 0 And v_OrderQty(4) > 0 Then

                                            v_DiscPrice = v_OrderPrice(4)

                                            If Decimal.Compare(v_TotQtyShp, v_OrderQty(5)) >= 0 And v_OrderQty(5) > 0 Then

                                                v_DiscPrice = v_OrderPrice(5)

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                            ' Recomputed on every eligible row, so it becomes zero when the
                            ' regular price applies.
                            v_DiscountAmt = v_OrderPrice(0) - v_DiscPrice

                        End If

                        v_totLineFtgQty = v_totItemFtg * v_DiscPrice

                        ' A row with nothing shipped gets a zero subtotal.
                        v_totPriceIxQty = v_qtyOrder * v_totLineFtgQty

                        'update dataset
                        dr.c_discamt = v_DiscountAmt.ToString("N2")
                        dr.c_funitprice = v_DiscPrice.ToString("N2")
                        dr.c_totprice = v_totLineFtgQty.ToString("N2")
                        dr.c_subtotal = v_totPriceIxQty.ToString("N2")

                        ' Raised for every row this pass touches, even when no value changed.
                        vp_DiscPriceChg = True

                    End If

                Next

            ' Rebuilds the code table from scratch, so it must run before "Total".
            Case Is = "Empty"

                'set vp_DiscQty for this order
                vp_DiscPriceChg = False

                'reset before each total
                For x = 0 To 99
                    ' Blank entries mark free slots, and both the lookup loops and the insert loop
                    ' rely on them.
                    vp_DiscQtyTotals(0, x) = ""
                    vp_DiscQtyTotals(1, x) = ""
                Next

                v_Details = Me.OrdersDataSet.Details

                v_TmpInvno = ""
                v_discID = ""
                v_doInsert = False

                v_TmpInvno = Trim(C_invnoTextBox.Text)

                For Each dr As Object In v_Details.Rows

                    ' This is the same eligibility as the "Total" pass, plus a non-blank
                    ' c_discid3, because a blank entry would read as the end of the table.
                    If (dr.c_invno = v_TmpInvno _
                    And dr.c_statcode <> "D" _
                    And dr.c_discounton _
                    And Not ValidationUtilities.f_IsStringEmpty(dr.c_discid3) _
                    And Trim(dr.c_class) <> "Misc") _
                    AndAlso (dr.c_discid1 = "Y" _
                    And dr.c_discid2 = "Y" _
                    And dr.c_discid4 = "N") Then

                        'instert this in the discounted array
                        v_discID = Trim(dr.c_discid3)
                        v_doInsert = True

                        ' The scan stops at the first blank slot because filled slots are
                        ' contiguous, so it checks only codes already registered.
                        For x = 0 To 99
                            If Not ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, x)) Then
                                If vp_DiscQtyTotals(0, x) = v_discID Then
                                    v_doInsert = False
                                    Exit For
                                End If
                            Else
                                Exit For
                            End If
                        Next

                        If v_doInsert Then

                            ' Places the new code in the first blank slot with a zero total. Once
                            ' all 100 slots are full, further codes are not registered and "Total"
                            ' never reprices their rows.
                            For x = 0 To 99
                                If Not ValidationUtilities.f_IsStringEmpty(vp_DiscQtyTotals(0, x)) Then
                                Else
                                    vp_DiscQtyTotals(0, x) = v_discID
                                    vp_DiscQtyTotals(1, x) = "0.00"
                                    Exit For
                                End If

                            Next

                        End If

                    End If


                Next

        End Select

    End Sub


End Class
