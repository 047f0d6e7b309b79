Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form


    Private Sub pp_CalDiscounts()

        UpdTitle.Text = "Calculating Item Discounts, MarkUp"
        ' Refresh repaints the label now, so the message shows while the work below runs.
        UpdTitle.Refresh()

        vp_cSentCustNo = f_ReturnValuesC(20, 1)
        vp_cSentDiscClass = f_ReturnValuesC(21, 1)
        vp_cSentItemNo = f_ReturnValuesC(22, 1)
        vp_cSentItemType = f_ReturnValuesC(23, 1)
        vp_cSentClass = f_ReturnValuesC(24, 1)
        vp_cSentVendor = f_ReturnValuesC(25, 1)
        vp_cSentCatalog = f_ReturnValuesC(26, 1)

        ' The department starts as the incoming slot 27 value, so if no later step replaces it,
        ' that value goes back out in slot 20.
        vp_cReturnDiscDep = f_ReturnValuesC(27, 1)
        ' These are alternate vendors; an empty one never matches a rule.
        vp_cSentVendor1 = f_ReturnValuesC(28, 1)
        vp_cSentVendor2 = f_ReturnValuesC(29, 1)
        vp_cSentVendor3 = f_ReturnValuesC(30, 1)

        Dim vL_WriteDisc As Boolean = False
        Dim vL_cCounter As Integer = 1

        'MARKUP IS ONLY EXECUTED WHEN MARK UP IS ACTIVE
        Dim vL_FindDiscType As String
        vL_FindDiscType = "003,MarkUp% (Prc + Prc x %)"
        ' Only rows of this markup type are loaded, so the loop below sees markup rules alone.
        DiscountTableAdapter.FillByDiscType(CustomerDataSet.Discount, vL_FindDiscType)
        For Each row As Object In CustomerDataSet.Discount.Rows
            vL_WriteDisc = False

            ' A rule applies to a customer number or to the first six characters of the discount
            ' class.
            If (row.c_custno = vp_cSentCustNo) Or (row.c_custno = Mid(vp_cSentDiscClass, 1, 6)) Then
                ' The rule must be active, and the date must fall within its start and end dates.
                If ((row.c_active) And (row.c_strdate <= vp_cSentDate) And (row.c_enddate >= vp_cSentDate)) Then

                    'CHECK: ITEMTYPE
                    If (Trim(vp_cSentItemType) = Mid(row.c_itemtype, 1, 3)) Then
                        vL_WriteDisc = True

                        'CHECK: ALLVENDORS
                        If (Not row.c_allvendors) AndAlso (Not (Mid(vp_cSentVendor, 1, 6) = row.c_vendno)) Then
                            vL_WriteDisc = False
                            If (Not ValidationUtilities.f_IsStringEmpty(vp_cSentVendor1)) Then
                                If (Mid(vp_cSentVendor1, 1, 6) = row.c_vendno) Then
                                    vL_WriteDisc = True
                                End If
                            End If
                            If (Not ValidationUtilities.f_IsStringEmpty(vp_cSentVendor2)) Then
                                If (Mid(vp_cSentVendor2, 1, 6) = row.c_vendno) Then
                                    vL_WriteDisc = True
                                End If
                            End If
                            If (Not ValidationUtilities.f_IsStringEmpty(vp_cSentVendor3)) Then
                                If (Mid(vp_cSentVendor3, 1, 6) = row.c_vendno) Then
                                    vL_WriteDisc = True
                                End If
                            End If

                        End If

                        'CHECK: CATALOG2
                        If (Not row.c_catalog2 = "ZNU") AndAlso (Not Mid(vp_cSentCatalog, 4, 3) = row.c_catalog2) Then
                            vL_WriteDisc = False
                        End If

                        'CHECK: CATALOG1
                        If (Not row.c_catalog1 = "ZNU") AndAlso (Not Mid(vp_cSentCatalog, 1, 3) = row.c_catalog1) Then
                            vL_WriteDisc = False
                        End If

                        'CHECK: ITEMNO
                        If Not (Mid(row.c_itemno, 1, 5) = "ZNULL") Then
                            If Not (Trim(vp_cSentItemNo) = Trim(row.c_itemno)) Then
                                vL_WriteDisc = False
                            End If
                        End If
                    Else
                        'ITEM TYPES DON'T MATCH, DISCOUNT FAILS...
                        vL_WriteDisc = False
                    End If

                End If

                vL_cCounter = vL_cCounter + 1

                If vL_WriteDisc Then

                    ' TryParse leaves 0 when the text isn't a number, so a bad percentage fails
                    ' the greater-than-zero test at 134.
                    Single.TryParse(row.c_disc1, v_OrderDisc(1))
                    Single.TryParse(row.c_disc2, v_OrderDisc(2))
                    Single.TryParse(row.c_disc3, v_OrderDisc(3))
                    Single.TryParse(row.c_disc4, v_OrderDisc(4))
                    Single.TryParse(row.c_disc5, v_OrderDisc(5))


                    ' The markup quantities go into slots 6 to 10, which leaves the price-break
                    ' quantities in slots 1 to 5 untouched.
                    Int16.TryParse(row.c_qty1, v_OrderQty(6))
                    Int16.TryParse(row.c_qty2, v_OrderQty(7))
                    Int16.TryParse(row.c_qty3, v_OrderQty(8))
                    Int16.TryParse(row.c_qty4, v_OrderQty(9))
                    Int16.TryParse(row.c_qty5, v_OrderQty(10))
                    vp_cDiscType = row.c_disctype


                    If (v_OrderDisc(1) > 0 And v_OrderQty(6) > 0) Then
                        ' For example, a price of 10.00 with a percentage of 0.25 gives 2.50, so
                        ' the new price is 12.50.
                        vp_cReturnPrice = Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(1)
                        vp_cReturnPrice = v_OrderPrice(0) + vp_cReturnPrice

                        ' Only a real increase is kept; the N2 text round-trip rounds the price to
                        ' cents, and the GoTo stops at the first rule that applies.
                        If vp_cReturnPrice > v_OrderPrice(0) Then
                            vp_cTextPrice = vp_cReturnPrice.ToString("N2")
                            Decimal.TryParse(vp_cTextPrice, v_OrderPrice(0))
                            vp_cReturnDiscDep = "MarkUp"
                            vp_cReturnDiscID1 = "N"
                            vp_cReturnDiscID2 = "N"
                            vp_cReturnDiscID3 = "N"

                            GoTo LeaveLoop
                        End If
                    End If

                End If

            End If
        Next
LeaveLoop:

        vp_cItemNoDrillDownLock = False

        ' These steps run after the markup, so they see the marked-up base price.
        LoadGlobal()
        LoadDiscClass()
        LoadDiscCust()
        LoadOnSale()

        'LOOP THROUGH PRICES AND QTYS... SET TO LOWEST QTYS

        'SORTING ORDER QUANTITIES AND PRICES
        'LOWEST QTY FIRST
        If (v_OrderPrice(1) + v_OrderPrice(2) + v_OrderPrice(3) + _
            v_OrderPrice(4) + v_OrderPrice(5) > 0 And _
            v_OrderQty(1) + v_OrderQty(2) + v_OrderQty(3) + _
            v_OrderQty(4) + v_OrderQty(5) > 0) Then

            ' Slots 6 to 10 of these work arrays receive the sorted breaks. For example,
            ' quantities 50, 10, 0, 25, 0 with prices 8, 10, 0, 9, 0 become 10/10, 25/9, 50/8,
            ' 0/0, 0/0.
            Dim w_OrderQty(12) As Short
            Dim w_OrderPrice(12) As Decimal

            Dim w_cZCounter As Short

            Dim w_cZDive(6) As Boolean
            Dim w_cZControl As Short
            Dim t_OrderPrice As Decimal

            w_cZCounter = 0

            Dim w_cZControlCounter As Short
            ' This copies breaks 1 to 5 into the work arrays, clears the output slots and marks
            ' every break as not yet taken.
            For w_cZControlCounter = 1 To 5
                w_OrderQty(w_cZControlCounter + 5) = 0
                w_OrderPrice(w_cZControlCounter + 5) = 0
                w_OrderQty(w_cZControlCounter) = v_OrderQty(w_cZControlCounter)
                w_OrderPrice(w_cZControlCounter) = v_OrderPrice(w_cZControlCounter)
                w_cZDive(w_cZControlCounter) = False
            Next

            w_cZControl = 5
            Dim w_cZControlCounter2 As Short
            For w_cZControlCounter2 = 1 To 5
                w_cZControl = w_cZControl + 1
                w_cZCounter = 0
                ' This is a selection pass that finds the smallest positive quantity not yet
                ' taken. Because the comparison is strict, the lower slot wins a tie, and the
                ' equal slot is taken on the next pass.
                For z_cZControlCounter3 As Short = 1 To 5
                    If Not w_cZDive(z_cZControlCounter3) Then
                        If (v_OrderQty(z_cZControlCounter3) > 0 And _
                        (v_OrderQty(z_cZControlCounter3) < w_OrderQty(w_cZControl) Or _
                        w_OrderQty(w_cZControl) = 0)) Then

                            w_OrderQty(w_cZControl) = v_OrderQty(z_cZControlCounter3)
                            w_OrderPrice(w_cZControl) = v_OrderPrice(z_cZControlCounter3)
                            w_cZCounter = z_cZControlCounter3
                        End If
                    End If
                Next
                ' When no break is left, w_cZCounter stays 0, so only the unused element 0 is
                ' marked, and the output slot keeps quantity and price 0.
                w_cZDive(w_cZCounter) = True
            Next

            ' The sorted breaks in slots 6 to 10 are copied back to slots 1 to 5.
            For w_cZControlCounter4 As Short = 1 To 5
                v_OrderQty(w_cZControlCounter4) = w_OrderQty(w_cZControlCounter4 + 5)
                v_OrderPrice(w_cZControlCounter4) = w_OrderPrice(w_cZControlCounter4 + 5)
            Next

            'PRICES SHOULD DESCEND NOW...
            t_OrderPrice = 0

            ' Each positive price above the one before it is cut down to that one, so 10, 11, 8
            ' becomes 10, 10, 8.
            t_OrderPrice = v_OrderPrice(1)
            For w_cZControlCounter5 As Short = 2 To 5
                If (v_OrderPrice(w_cZControlCounter5) > 0 And v_OrderPrice(w_cZControlCounter5) > t_OrderPrice) Then
                    v_OrderPrice(w_cZControlCounter5) = t_OrderPrice
                End If
                t_OrderPrice = v_OrderPrice(w_cZControlCounter5)
            Next
        End If

        ' The results go out through slots 20 to 23, matching the order of the input slots.
        p_PassValuesC(20, vp_cReturnDiscDep)
        p_PassValuesC(21, vp_cReturnDiscID1)
        p_PassValuesC(22, vp_cReturnDiscID2)
        p_PassValuesC(23, vp_cReturnDiscID3)
    End Sub


End Class
