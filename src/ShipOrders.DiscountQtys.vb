Imports System.Data.SqlClient
Imports EvmeRel.DeclareSystemVar
Imports EvmeRel.SharedFunctions
Imports EvmeRel.clsStandardFormFunctions
Imports EvmeRel.ValidationUtilities

Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps quantity-break pricing in step across the detail lines of the invoice shown in
    ''' C_invnoTextBox, with the work chosen by the vp_SetWhat string; any string other than the
    ''' three cases does nothing. "Empty" clears the two-row, 100-slot vp_DiscQtyTotals table and
    ''' lists each discid3 group code found on qualifying lines, with a total of "0.00". "Total"
    ''' fills in each group's summed quantity, then reprices every line of a listed group from that
    ''' group total. "ShipMent" reprices each line from its own shipped quantity instead. "Empty"
    ''' must run before "Total", because "Total" only sums codes already listed, and vp_DiscPriceChg
    ''' records whether any line was rewritten since the last "Empty".
    ''' </summary>
    Private Sub SetDiscountQtys(ByVal vp_SetWhat As String)
        Select Case vp_SetWhat
            Case "Empty"
                ' Only "Total" and "ShipMent" set this flag back to True, and only when they write
                ' a row.
                vp_DiscPriceChg = False
                ' Row 0 of each slot holds a group code and row 1 its quantity as text. Slots fill
                ' from 0 without gaps, so every scan below treats the first empty code as the end
                ' of the list.
                For i As Integer = 0 To 99
                    vp_DiscQtyTotals(0, i) = ""
                    vp_DiscQtyTotals(1, i) = ""
                Next
                'code to get invqtyrcvd discount stuff and initiate everything
                Dim tempDtable As DataTable = Me.OrdersDataSet.Details
                Dim TranNo As String = ""
                Dim tempDiscId As String = ""
                Dim DoTotal As Boolean = False

                ' The box text is trimmed, but row.c_invno is compared exactly as stored.
                TranNo = Trim(Me.C_invnoTextBox.Text)
                For Each row In tempDtable.Rows
                    ' A line joins a group only if it is not status "D", has discounting on, has a
                    ' non-empty discid3 and its trimmed class is not "Misc". "Total" repeats these
                    ' tests so the same lines are counted.
                    If row.c_invno = TranNo And
                       row.c_statcode <> "D" And
                       row.c_discounton And
                       Not f_IsStringEmpty(row.c_discid3) And
                       Trim(row.c_class) <> "Misc" Then
                        ' The discid1 = "Y", discid2 = "Y", discid4 = "N" combination marks lines
                        ' that share a group quantity. Other discounted lines are left to
                        ' "ShipMent".
                        If row.c_discid1 = "Y" And
                            row.c_discid2 = "Y" And
                            row.c_discid4 = "N" Then
                            tempDiscId = Trim(row.c_discid3)
                            DoTotal = True
                            ' Finding the code before an empty slot means the group is already
                            ' listed, so no duplicate is added.
                            For i As Integer = 0 To 99
                                If f_IsStringEmpty(vp_DiscQtyTotals(0, i)) Then
                                    Exit For
                                End If
                                If vp_DiscQtyTotals(0, i) = tempDiscId Then
                                    DoTotal = False
                                    Exit For
                                End If
                            Next
                            ' The code is appended at the first free slot. If all 100 slots are
                            ' used, it is not stored, and "Total" will then skip that group's
                            ' lines.
                            If DoTotal Then
                                For i As Integer = 0 To 99
                                    If f_IsStringEmpty(vp_DiscQtyTotals(0, i)) Then
                                        vp_DiscQtyTotals(0, i) = tempDiscId
                                        vp_DiscQtyTotals(1, i) = "0.00"
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                Next
            Case "Total"
                'code to set totals for matching discids based on discount total
                Dim tempDtable As DataTable = Me.OrdersDataSet.Details
                Dim TranNo As String = ""
                Dim DiscountCode As String = ""
                Dim DoTotal As Boolean = False
                Dim tempqty As Decimal = 0
                Dim qtyship As Decimal = 0
                Dim qtyback As Decimal = 0
                Dim QtyTotal As Decimal = 0
                Dim DiscQty As Decimal = 0
                Dim UdiscPrice As Decimal = 0
                Dim DiscPrice As Decimal = 0
                Dim computedDiscAmt As Decimal = 0
                Dim NewDiscAmt As Decimal = 0
                Dim NewUdiscPrice As Decimal = 0
                Dim Footage As Decimal = 0
                Dim NewSubTotal As Decimal = 0

                TranNo = Trim(Me.C_invnoTextBox.Text)
                ' First pass: for each listed group, add up the quantities of its matching lines.
                For c As Integer = 0 To 99
                    If f_IsStringEmpty(vp_DiscQtyTotals(0, c)) Then
                        Exit For
                    End If
                    DiscountCode = Trim(vp_DiscQtyTotals(0, c))
                    DiscQty = 0
                    For Each row2 In tempDtable.Rows
                        If row2.c_invno = TranNo And
                            row2.c_statcode <> "D" And
                            row2.c_discounton And
                            Trim(row2.c_discid3) = DiscountCode And
                            Trim(row2.c_class) <> "Misc" Then
                            If row2.c_discid1 = "Y" And
                                row2.c_discid2 = "Y" And
                                row2.c_discid4 = "N" Then
                                ' A failed parse leaves tempqty at 0. In post mode, lines whose
                                ' discid5 is False count shipped plus backordered instead of
                                ' ordered, e.g. shipped 6 and back 4 count as 10.
                                Decimal.TryParse(row2.c_qtyord, tempqty)
                                If vp_PostMode And Not row2.c_discid5 Then
                                    Decimal.TryParse(row2.c_qtyship, qtyship)
                                    Decimal.TryParse(row2.c_qtyback, qtyback)
                                    tempqty = qtyship + qtyback
                                End If
                                DiscQty += tempqty
                            End If
                        End If
                    Next
                    ' The total is stored as N2 text, e.g. 1234.5 becomes "1,234.50".
                    ' Decimal.TryParse reads it back later with group separators allowed.
                    vp_DiscQtyTotals(1, c) = DiscQty.ToString("N2")
                Next

                ' Second pass: each qualifying line is priced by its group's total, not by its own
                ' quantity.
                For Each row2 In tempDtable.Rows
                    If row2.c_statcode <> "D" And
                    Trim(row2.c_class) <> "Misc" And
                    row2.c_invno = TranNo And
                    row2.c_discounton Then
                        If row2.c_discid1 = "Y" And
                            row2.c_discid2 = "Y" And
                            row2.c_discid4 = "N" Then
                            DiscountCode = Trim(row2.c_discid3)
                            ' DiscPrice keeps the line's current unit price so a change can be
                            ' detected. UdiscPrice starts at the same value and is replaced by the
                            ' chosen tier.
                            Decimal.TryParse(CStr(row2.c_funitprice), DiscPrice)
                            Decimal.TryParse(CStr(row2.c_funitprice), UdiscPrice)
                            Decimal.TryParse(CStr(row2.c_discamt), computedDiscAmt)
                            Decimal.TryParse(CStr(row2.c_footage), Footage)
                            Decimal.TryParse(CStr(row2.c_qtyord), QtyTotal)
                            ' The line's own quantity for the subtotal is ordered, or shipped in
                            ' post mode. Unlike the group total, backorders are not added here.
                            If vp_PostMode Then Decimal.TryParse(CStr(row2.c_qtyship), QtyTotal)
                            'get prices
                            Decimal.TryParse(CStr(row2.c_runitprice), v_OrderPrice(0))
                            Decimal.TryParse(CStr(row2.c_aprice1), v_OrderPrice(1))
                            Decimal.TryParse(CStr(row2.c_aprice2), v_OrderPrice(2))
                            Decimal.TryParse(CStr(row2.c_aprice3), v_OrderPrice(3))
                            Decimal.TryParse(CStr(row2.c_aprice4), v_OrderPrice(4))
                            Decimal.TryParse(CStr(row2.c_aprice5), v_OrderPrice(5))
                            'get qtys
                            Short.TryParse(CStr(row2.c_aqty1), v_OrderQty(1))
                            Short.TryParse(CStr(row2.c_aqty2), v_OrderQty(2))
                            Short.TryParse(CStr(row2.c_aqty3), v_OrderQty(3))
                            Short.TryParse(CStr(row2.c_aqty4), v_OrderQty(4))
                            Short.TryParse(CStr(row2.c_aqty5), v_OrderQty(5))
                            DoTotal = False
                            ' If the line's code is not in the table, DoTotal stays False and the
                            ' row is left untouched.
                            For c As Integer = 0 To 99
                                If Not f_IsStringEmpty(vp_DiscQtyTotals(0, c)) Then
                                    If vp_DiscQtyTotals(0, c) = DiscountCode Then
                                        Decimal.TryParse(vp_DiscQtyTotals(1, c), DiscQty)
                                        DoTotal = True
                                        Exit For
                                    End If
                                End If
                            Next
                            If DoTotal Then
                                ' A total below the first threshold gets the base price. Each
                                ' later tier applies only if its threshold is positive and
                                ' reached, and the ladder stops at the first unmet tier. With
                                ' thresholds 10, 25, 0 and prices 5.00, 4.50, 4.00, a total of 30
                                ' gets 4.00, and 8 gets 5.00. If the first threshold is 0, neither
                                ' branch runs and the current price stays.
                                If DiscQty < v_OrderQty(1) Then
                                    UdiscPrice = v_OrderPrice(0)
                                End If
                                If ((DiscQty >= v_OrderQty(1)) And (v_OrderQty(1) > 0)) Then
                                    UdiscPrice = v_OrderPrice(1)
                                    If ((DiscQty >= v_OrderQty(2)) And (v_OrderQty(2) > 0)) Then
                                        UdiscPrice = v_OrderPrice(2)
                                        If ((DiscQty >= v_OrderQty(3)) And (v_OrderQty(3) > 0)) Then
                                            UdiscPrice = v_OrderPrice(3)
                                            If ((DiscQty >= v_OrderQty(4)) And (v_OrderQty(4) > 0)) Then
                                                UdiscPrice = v_OrderPrice(4)
                                                If ((DiscQty >= v_OrderQty(5)) And (v_OrderQty(5) > 0)) Then
                                                    UdiscPrice = v_OrderPrice(5)
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                                ' Rows already at the right tier are not rewritten. The discount
                                ' is per unit (base minus tier), the total price is footage times
                                ' tier, and the subtotal is quantity times total price.
                                If DiscPrice <> UdiscPrice Then
                                    NewDiscAmt = v_OrderPrice(0) - UdiscPrice
                                    NewUdiscPrice = (Footage * UdiscPrice)
                                    NewSubTotal = QtyTotal * NewUdiscPrice

                                    ' Values are rounded only when formatted, so the subtotal uses
                                    ' the unrounded total price. For example, footage 12.345 at
                                    ' 4.00 stores 49.38, and 3 units give 148.14.
                                    row2.c_discamt = NewDiscAmt.ToString("N2")
                                    row2.c_funitprice = UdiscPrice.ToString("N2")
                                    row2.c_totprice = NewUdiscPrice.ToString("N2")
                                    row2.c_subtotal = NewSubTotal.ToString("N2")
                                    vp_DiscPriceChg = True
                                End If
                            End If
                        End If
                    End If
                Next

            Case "ShipMent"
                'code to fix prices for all lines

                Dim tempDtable As DataTable = Me.OrdersDataSet.Details
                Dim TranNo As String = ""
                Dim UdiscPrice As Decimal = 0
                Dim ComputedDiscPrice As Decimal = 0
                Dim qtyord As Decimal = 0
                Dim computedDiscAmt As Decimal = 0
                Dim footage As Decimal = 0
                Dim SubTotal As Decimal = 0
                Dim qty As Decimal = 0

                ' Every non-deleted line of the invoice is rewritten here, including "Misc" and
                ' non-discount lines.
                TranNo = Trim(Me.C_invnoTextBox.Text)

                For Each row In tempDtable.Rows
                    If row.c_statcode <> "D" And
                row.c_invno = TranNo Then
                        Decimal.TryParse(CStr(row.c_funitprice), ComputedDiscPrice)
                        Decimal.TryParse(CStr(row.c_funitprice), UdiscPrice)
                        Decimal.TryParse(CStr(row.c_discamt), computedDiscAmt)
                        Decimal.TryParse(CStr(row.c_footage), footage)
                        ' Both qty and qtyord take the shipped quantity, so the tier comes from
                        ' this line's shipment alone and ignores the group table.
                        Decimal.TryParse(CStr(row.c_qtyship), qty)
                        Decimal.TryParse(CStr(row.c_qtyship), qtyord)

                        'get prices
                        Decimal.TryParse(CStr(row.c_runitprice), v_OrderPrice(0))
                        Decimal.TryParse(CStr(row.c_aprice1), v_OrderPrice(1))
                        Decimal.TryParse(CStr(row.c_aprice2), v_OrderPrice(2))
                        Decimal.TryParse(CStr(row.c_aprice3), v_OrderPrice(3))
                        Decimal.TryParse(CStr(row.c_aprice4), v_OrderPrice(4))
                        Decimal.TryParse(CStr(row.c_aprice5), v_OrderPrice(5))
                        'get qtys
                        Short.TryParse(CStr(row.c_aqty1), v_OrderQty(1))
                        Short.TryParse(CStr(row.c_aqty2), v_OrderQty(2))
                        Short.TryParse(CStr(row.c_aqty3), v_OrderQty(3))
                        Short.TryParse(CStr(row.c_aqty4), v_OrderQty(4))
                        Short.TryParse(CStr(row.c_aqty5), v_OrderQty(5))

                        ' Only discounted, non-"Misc" lines with discid4 = "N" are repriced. Other
                        ' lines keep their stored unit price and discount, but still get the total
                        ' price and subtotal recomputed below.
                        If row.c_discid4 = "N" And row.c_discounton And Trim(row.c_class) <> "Misc" Then
                            ' This uses the same tier ladder as "Total", so a threshold of 0 in
                            ' slot 1 again keeps the existing price.
                            If qtyord < v_OrderQty(1) Then
                                UdiscPrice = v_OrderPrice(0)
                            End If
                            If ((qtyord >= v_OrderQty(1)) And (v_OrderQty(1) > 0)) Then
                                UdiscPrice = v_OrderPrice(1)
                                If ((qtyord >= v_OrderQty(2)) And (v_OrderQty(2) > 0)) Then
                                    UdiscPrice = v_OrderPrice(2)
                                    If ((qtyord >= v_OrderQty(3)) And (v_OrderQty(3) > 0)) Then
                                        UdiscPrice = v_OrderPrice(3)
                                        If ((qtyord >= v_OrderQty(4)) And (v_OrderQty(4) > 0)) Then
                                            UdiscPrice = v_OrderPrice(4)
                                            If ((qtyord >= v_OrderQty(5)) And (v_OrderQty(5) > 0)) Then
                                                UdiscPrice = v_OrderPrice(5)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            ' The discount amount is only recomputed for repriced lines. The
                            ' others write back their parsed amount, reformatted to N2.
                            computedDiscAmt = v_OrderPrice(0) - UdiscPrice
                        End If

                        ComputedDiscPrice = (footage * UdiscPrice)
                        SubTotal = qty * ComputedDiscPrice

                        row.c_discamt = computedDiscAmt.ToString("N2")
                        row.c_funitprice = UdiscPrice.ToString("N2")
                        row.c_totprice = ComputedDiscPrice.ToString("N2")
                        row.c_subtotal = SubTotal.ToString("N2")
                        ' The flag is set for every matched row, even when the values did not
                        ' change.
                        vp_DiscPriceChg = True

                    End If
                Next
        End Select
    End Sub

End Class
