Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True if at least one tier was written. The tiers are independent, so a skipped tier
    ''' does not stop the later ones.
    ''' </summary>
    Public Function LoadDiscountsGood(IsGood As String) As Boolean
        LoadDiscountsGood = False
        Dim j As Integer = 0
        If j = 0 Then
            Dim ByPassNoDrillDown As Boolean
            ' When the bypass is on, each eligible tier is overwritten even if its current price
            ' is lower.
            ByPassNoDrillDown = vp_cItemNoDrillDown
            If vp_cItemNoDrillDownLock = True Then
                ByPassNoDrillDown = False
            End If
            ' A tier needs both a positive rate and a positive break quantity; otherwise its slots
            ' are left unchanged.
            If v_OrderDisc(1) > 0 And v_OrderQty(6) > 0 Then
                ' Markdown example: base 10.00 at rate 0.15 gives 10.00 - 1.50 = 8.50.
                vp_cReturnPrice = (v_OrderPrice(0) * v_OrderDisc(1))
                vp_cReturnPrice = v_OrderPrice(0) - vp_cReturnPrice
                ' Markup example: v_OrderPrice(6) = 8.00 at rate 0.25 gives 8.00 + 2.00 = 10.00.
                ' This replaces the markdown computed just above.
                If Mid(vp_cDiscType, 1, 3) = "002" Then
                    vp_cReturnPrice = (v_OrderPrice(6) * v_OrderDisc(1))
                    vp_cReturnPrice = v_OrderPrice(6) + vp_cReturnPrice
                End If
                vp_cReturnQty = v_OrderQty(6)
                ' Example: 8.50 replaces an existing 9.00 or 0. It does not replace 8.00 unless
                ' the bypass is on.
                If vp_cReturnPrice < v_OrderPrice(1) Or v_OrderPrice(1) = 0 Or ByPassNoDrillDown = True Then
                    ' Formatting with N2 and parsing back rounds the stored price to two decimal
                    ' places.
                    vp_cTextPrice = vp_cReturnPrice.ToString("N2")
                    vp_cTextQty = vp_cReturnQty.ToString("D0")
                    Decimal.TryParse(vp_cTextPrice, v_OrderPrice(1))
                    Short.TryParse(vp_cTextQty, v_OrderQty(1))
                    ' Set only when a tier is written, so a later tier that fails its test cannot
                    ' clear it.
                    LoadDiscountsGood = True
                End If
            End If

            ' Same steps for tier 2, using rate v_OrderDisc(2) and break quantity v_OrderQty(7).
            If v_OrderDisc(2) > 0 And v_OrderQty(7) > 0 Then
                vp_cReturnPrice = (v_OrderPrice(0) * v_OrderDisc(2))
                vp_cReturnPrice = v_OrderPrice(0) - vp_cReturnPrice
                If Mid(vp_cDiscType, 1, 3) = "002" Then
                    vp_cReturnPrice = (v_OrderPrice(6) * v_OrderDisc(2))
                    vp_cReturnPrice = v_OrderPrice(6) + vp_cReturnPrice
                End If
                vp_cReturnQty = v_OrderQty(7)
                If vp_cReturnPrice < v_OrderPrice(2) Or v_OrderPrice(2) = 0 Or ByPassNoDrillDown = True Then
                    vp_cTextPrice = vp_cReturnPrice.ToString("N2")
                    vp_cTextQty = vp_cReturnQty.ToString("D0")
                    Decimal.TryParse(vp_cTextPrice, v_OrderPrice(2))
                    Short.TryParse(vp_cTextQty, v_OrderQty(2))
                    LoadDiscountsGood = True
                End If
            End If


            ' Tier 3 pairs v_OrderDisc(3) with break quantity v_OrderQty(8).
            If v_OrderDisc(3) > 0 And v_OrderQty(8) > 0 Then
                vp_cReturnPrice = (v_OrderPrice(0) * v_OrderDisc(3))
                vp_cReturnPrice = v_OrderPrice(0) - vp_cReturnPrice
                If Mid(vp_cDiscType, 1, 3) = "002" Then
                    vp_cReturnPrice = (v_OrderPrice(6) * v_OrderDisc(3))
                    vp_cReturnPrice = v_OrderPrice(6) + vp_cReturnPrice
                End If
                vp_cReturnQty = v_OrderQty(8)
                If vp_cReturnPrice < v_OrderPrice(3) Or v_OrderPrice(3) = 0 Or ByPassNoDrillDown = True Then
                    vp_cTextPrice = vp_cReturnPrice.ToString("N2")
                    vp_cTextQty = vp_cReturnQty.ToString("D0")
                    Decimal.TryParse(vp_cTextPrice, v_OrderPrice(3))
                    Short.TryParse(vp_cTextQty, v_OrderQty(3))
                    LoadDiscountsGood = True
                End If
            End If

            ' Tier 4 pairs v_OrderDisc(4) with break quantity v_OrderQty(9).
            If v_OrderDisc(4) > 0 And v_OrderQty(9) > 0 Then
                vp_cReturnPrice = (v_OrderPrice(0) * v_OrderDisc(4))
                vp_cReturnPrice = v_OrderPrice(0) - vp_cReturnPrice
                If Mid(vp_cDiscType, 1, 3) = "002" Then
                    vp_cReturnPrice = (v_OrderPrice(6) * v_OrderDisc(4))
                    vp_cReturnPrice = v_OrderPrice(6) + vp_cReturnPrice
                End If
                vp_cReturnQty = v_OrderQty(9)
                If vp_cReturnPrice < v_OrderPrice(4) Or v_OrderPrice(4) = 0 Or ByPassNoDrillDown = True Then
                    vp_cTextPrice = vp_cReturnPrice.ToString("N2")
                    vp_cTextQty = vp_cReturnQty.ToString("D0")
                    Decimal.TryParse(vp_cTextPrice, v_OrderPrice(4))
                    Short.TryParse(vp_cTextQty, v_OrderQty(4))
                    LoadDiscountsGood = True
                End If
            End If

            ' Tier 5 pairs v_OrderDisc(5) with v_OrderQty(10), the last slot read.
            If v_OrderDisc(5) > 0 And v_OrderQty(10) > 0 Then
                vp_cReturnPrice = (v_OrderPrice(0) * v_OrderDisc(5))
                vp_cReturnPrice = v_OrderPrice(0) - vp_cReturnPrice
                If Mid(vp_cDiscType, 1, 3) = "002" Then
                    vp_cReturnPrice = (v_OrderPrice(6) * v_OrderDisc(5))
                    vp_cReturnPrice = v_OrderPrice(6) + vp_cReturnPrice
                End If
                vp_cReturnQty = v_OrderQty(10)
                ' A current price of zero is always treated as empty and gets filled.
                If vp_cReturnPrice < v_OrderPrice(5) Or v_OrderPrice(5) = 0 Or ByPassNoDrillDown = True Then
                    vp_cTextPrice = vp_cReturnPrice.ToString("N2")
                    vp_cTextQty = vp_cReturnQty.ToString("D0")
                    Decimal.TryParse(vp_cTextPrice, v_OrderPrice(5))
                    Short.TryParse(vp_cTextQty, v_OrderQty(5))
                    LoadDiscountsGood = True
                End If
            End If
        End If
    End Function

End Class
