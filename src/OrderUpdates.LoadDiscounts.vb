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

    ''' <summary>
    ''' Global discounts: the rules kept under the key "GLOBAL" apply to every customer.
    ''' </summary>
    Private Sub LoadGlobal()
        DiscountTableAdapter.FillByCustNo(CustomerDataSet.Discount, "GLOBAL")
        LoadDiscRules("Global")
    End Sub

    ''' <summary>
    ''' Discount-class rules: the rules kept under the customer's discount class (first six
    ''' characters, e.g. "CLSD07").
    ''' </summary>
    Private Sub LoadDiscClass()
        If ValidationUtilities.f_IsStringEmpty(vp_cSentDiscClass) Then Exit Sub
        DiscountTableAdapter.FillByCustNo(CustomerDataSet.Discount, Mid(vp_cSentDiscClass, 1, 6))
        LoadDiscRules("Class")
    End Sub

    ''' <summary>
    ''' Customer rules: the rules kept under the customer number itself.
    ''' </summary>
    Private Sub LoadDiscCust()
        If ValidationUtilities.f_IsStringEmpty(vp_cSentCustNo) Then Exit Sub
        DiscountTableAdapter.FillByCustNo(CustomerDataSet.Discount, vp_cSentCustNo)
        LoadDiscRules("Customer")
    End Sub

    ''' <summary>
    ''' Sale prices: the rules kept under the key "ONSALE" apply to every customer.
    ''' </summary>
    Private Sub LoadOnSale()
        DiscountTableAdapter.FillByCustNo(CustomerDataSet.Discount, "ONSALE")
        LoadDiscRules("OnSale")
    End Sub

    ''' <summary>
    ''' Applies each active, dated rule of the loaded Discount rows that fits the item (the same
    ''' item type, vendor, catalog and item number checks as the markup) through LoadDiscountsGood.
    ''' A rule naming the item itself may replace a lower price. When a tier is written the line
    ''' takes the source (cDiscDep) and the rule's ids: 1 "Y", 2 "Y" when the rule accumulates the
    ''' quantities of the order's lines, 3 the rule's code id. Markup rules ("003") were applied
    ''' before and are skipped here.
    ''' </summary>
    Private Sub LoadDiscRules(ByVal cDiscDep As String)
        Dim vL_WriteDisc As Boolean
        For Each row As Object In CustomerDataSet.Discount.Rows
            If Mid(row.c_disctype, 1, 3) = "003" Then Continue For
            If Not ((row.c_active) And (row.c_strdate <= vp_cSentDate) And (row.c_enddate >= vp_cSentDate)) Then Continue For

            'CHECK: ITEMTYPE
            vL_WriteDisc = (Trim(vp_cSentItemType) = Mid(row.c_itemtype, 1, 3))

            'CHECK: ALLVENDORS
            If vL_WriteDisc AndAlso (Not row.c_allvendors) AndAlso (Not (Mid(vp_cSentVendor, 1, 6) = row.c_vendno)) Then
                vL_WriteDisc = False
                If (Not ValidationUtilities.f_IsStringEmpty(vp_cSentVendor1)) AndAlso (Mid(vp_cSentVendor1, 1, 6) = row.c_vendno) Then vL_WriteDisc = True
                If (Not ValidationUtilities.f_IsStringEmpty(vp_cSentVendor2)) AndAlso (Mid(vp_cSentVendor2, 1, 6) = row.c_vendno) Then vL_WriteDisc = True
                If (Not ValidationUtilities.f_IsStringEmpty(vp_cSentVendor3)) AndAlso (Mid(vp_cSentVendor3, 1, 6) = row.c_vendno) Then vL_WriteDisc = True
            End If

            'CHECK: CATALOG2
            If (Not row.c_catalog2 = "ZNU") AndAlso (Not Mid(vp_cSentCatalog, 4, 3) = row.c_catalog2) Then vL_WriteDisc = False
            'CHECK: CATALOG1
            If (Not row.c_catalog1 = "ZNU") AndAlso (Not Mid(vp_cSentCatalog, 1, 3) = row.c_catalog1) Then vL_WriteDisc = False

            'CHECK: ITEMNO
            vp_cItemNoDrillDown = False
            If Not (Mid(row.c_itemno, 1, 5) = "ZNULL") Then
                If Not (Trim(vp_cSentItemNo) = Trim(row.c_itemno)) Then
                    vL_WriteDisc = False
                Else
                    vp_cItemNoDrillDown = True
                End If
            End If

            If vL_WriteDisc Then
                Single.TryParse(row.c_disc1, v_OrderDisc(1))
                Single.TryParse(row.c_disc2, v_OrderDisc(2))
                Single.TryParse(row.c_disc3, v_OrderDisc(3))
                Single.TryParse(row.c_disc4, v_OrderDisc(4))
                Single.TryParse(row.c_disc5, v_OrderDisc(5))
                Int16.TryParse(row.c_qty1, v_OrderQty(6))
                Int16.TryParse(row.c_qty2, v_OrderQty(7))
                Int16.TryParse(row.c_qty3, v_OrderQty(8))
                Int16.TryParse(row.c_qty4, v_OrderQty(9))
                Int16.TryParse(row.c_qty5, v_OrderQty(10))
                vp_cDiscType = row.c_disctype

                If LoadDiscountsGood("Y") Then
                    vp_cReturnDiscDep = cDiscDep
                    vp_cReturnDiscID1 = "Y"
                    vp_cReturnDiscID2 = "N"
                    If row.c_accumulate Then vp_cReturnDiscID2 = "Y"
                    vp_cReturnDiscID3 = Trim(row.c_codeid)
                End If
            End If
        Next
        vp_cItemNoDrillDown = False
    End Sub

End Class
