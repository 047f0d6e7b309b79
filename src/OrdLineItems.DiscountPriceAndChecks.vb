Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the regular unit price and unit of measure from the sale type, then fills five
    ''' quantity/price tiers. Tier 1 gets the regular price at quantity 1; for plain Units sales,
    ''' tiers come from the item's discount rates. It passes the context to the OrderUpdates
    ''' "Discounts" dialog and redisplays the shared v_OrderPrice/v_OrderQty arrays and the returned
    ''' discount ids. If discid4 is "Y" or the line is Misc and not Custom, only the price, unit and
    ''' parsing steps run.
    ''' </summary>
    Private Sub SetDiscountPrice()
        ' Starts True and is only ever set to False below. So when it is still True at the
        ' best-price block, the tier reset just under the discount-id lines has always run too.
        Dim v_FoundDisc As Boolean = True
        ' Stays empty when the sale type matches no case or Square has no alternate id 4. In that
        ' case slot 23 gets an empty class unless the type is Custom Frame or Custom Kit.
        Dim v_PriceClass As String = ""

        ' Defaults for a normal sale: one unit per line in the item's own unit. Only the
        ' alternate-unit branches below replace them.
        Me.DetailC_altqtyTextBox.Text = "1"
        Me.DetailC_uomTextBox.Text = ItemC_uomTextBox.Text

        ' Compares the trimmed combo text exactly. Any other text leaves DetailC_runitpriceTextBox
        ' as it was.
        Select Case Trim(DetailC_typesaleComboBox.Text)
            Case "Chop"
                ' For Chop and Join, the price is only taken from the item when the frame type is
                ' "000". Otherwise the existing unit price is kept, but the price class is still
                ' set.
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then Me.DetailC_runitpriceTextBox.Text = Me.ItemC_price1TextBox.Text
                v_PriceClass = "002"
            Case "Length"
                Me.DetailC_runitpriceTextBox.Text = Me.ItemC_price2TextBox.Text
                v_PriceClass = "004"
            Case "Join"
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then Me.DetailC_runitpriceTextBox.Text = Me.ItemC_price3TextBox.Text
                v_PriceClass = "003"
            Case "Box"
                Me.DetailC_runitpriceTextBox.Text = Me.ItemC_price4TextBox.Text
                v_PriceClass = "005"
            Case "Units"
                ' Units and Box both use price4. A "Custom Frame" line keeps whatever unit price
                ' it already has.
                If Trim(Me.DetailC_typeTextBox.Text) <> "Custom Frame" Then Me.DetailC_runitpriceTextBox.Text = Me.ItemC_price4TextBox.Text
                v_PriceClass = "001"
                ' The three alternate ids are tested one after another, and the text can equal
                ' only one of them. Each match swaps in that alternate's pack quantity, unit and
                ' price and its own price class.
                If Me.DetailC_altidTextBox.Text = "1" Then
                    v_PriceClass = "007"
                    Me.DetailC_altqtyTextBox.Text = Me.ItemC_altqty1TextBox.Text
                    Me.DetailC_uomTextBox.Text = Me.ItemC_altuom1TextBox.Text
                    Me.DetailC_runitpriceTextBox.Text = Me.ItemC_altprice1TextBox.Text
                    ' A checked alternate-discount flag can only turn the line's discount checkbox
                    ' off; nothing here turns it back on.
                    If Me.ItemC_altdisc1CheckBox.CheckState = CheckState.Checked Then
                        Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
                If Me.DetailC_altidTextBox.Text = "2" Then
                    v_PriceClass = "008"
                    Me.DetailC_altqtyTextBox.Text = Me.ItemC_altqty2TextBox.Text
                    Me.DetailC_uomTextBox.Text = Me.ItemC_altuom2TextBox.Text
                    Me.DetailC_runitpriceTextBox.Text = Me.ItemC_altprice2TextBox.Text
                    If Me.ItemC_altdisc2CheckBox.CheckState = CheckState.Checked Then
                        Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
                If Me.DetailC_altidTextBox.Text = "3" Then
                    v_PriceClass = "009"
                    Me.DetailC_altqtyTextBox.Text = Me.ItemC_altqty3TextBox.Text
                    Me.DetailC_uomTextBox.Text = Me.ItemC_altuom3TextBox.Text
                    Me.DetailC_runitpriceTextBox.Text = Me.ItemC_altprice3TextBox.Text
                    If Me.ItemC_altdisc3CheckBox.CheckState = CheckState.Checked Then
                        Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
            ' Split Box is the only sale type that reads price5.
            Case "Split Box"
                Me.DetailC_runitpriceTextBox.Text = Me.ItemC_price5TextBox.Text
                v_PriceClass = "006"
            Case "Square"
                ' Square changes nothing unless alternate id 4 is set. The unit text is the
                ' literal "Square", not an item value.
                If Me.DetailC_altidTextBox.Text = "4" Then
                    v_PriceClass = "010"
                    Me.DetailC_altqtyTextBox.Text = Me.ItemC_altqty4TextBox.Text
                    Me.DetailC_uomTextBox.Text = "Square"
                    Me.DetailC_runitpriceTextBox.Text = Me.ItemC_altprice4TextBox.Text
                    If Me.ItemC_altdisc4CheckBox.CheckState = CheckState.Checked Then
                        Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
        End Select
        ' Discount ids 1 to 3 are reset on every pass. They get values again only from the
        ' dialog's return slots at the end of the best-price block.
        Me.DetailC_discid1TextBox.Text = "N"
        Me.DetailC_discid2TextBox.Text = "N"
        Me.DetailC_discid3TextBox.Text = "N"
        ' With discid4 "Y", both the tier reset and the whole dialog step are skipped. The tier
        ' boxes then keep their current contents, which are still parsed below.
        If Me.DetailC_discid4TextBox.Text = "Y" Then v_FoundDisc = False

        'I know there is a discount, force price entry in price 1
        If v_FoundDisc = True Then
            ' Tier 1 starts at the regular price for quantity 1. Tiers 2 to 5 are zeroed, so the
            ' best-price checks below always replace a zeroed tier.
            Me.DetailC_aprice1TextBox.Text = DetailC_runitpriceTextBox.Text()
            Me.DetailC_aqty1TextBox.Text = "1"
            Me.DetailC_aprice2TextBox.Text = "0.00"
            Me.DetailC_aprice3TextBox.Text = "0.00"
            Me.DetailC_aprice4TextBox.Text = "0.00"
            Me.DetailC_aprice5TextBox.Text = "0.00"
            Me.DetailC_aqty2TextBox.Text = "0"
            Me.DetailC_aqty3TextBox.Text = "0"
            Me.DetailC_aqty4TextBox.Text = "0"
            Me.DetailC_aqty5TextBox.Text = "0"
        End If

        ' Fills the shared arrays from the boxes: index 0 is the regular price, 1 to 5 the tier
        ' prices and 6 the cost. TryParse leaves 0 when the text does not parse.
        Decimal.TryParse(Me.DetailC_runitpriceTextBox.Text(), v_OrderPrice(0))
        Decimal.TryParse(Me.DetailC_aprice1TextBox.Text(), v_OrderPrice(1))
        Decimal.TryParse(Me.DetailC_aprice2TextBox.Text(), v_OrderPrice(2))
        Decimal.TryParse(Me.DetailC_aprice3TextBox.Text(), v_OrderPrice(3))
        Decimal.TryParse(Me.DetailC_aprice4TextBox.Text(), v_OrderPrice(4))
        Decimal.TryParse(Me.DetailC_aprice5TextBox.Text(), v_OrderPrice(5))
        Decimal.TryParse(Me.DetailC_costTextBox.Text(), v_OrderPrice(6))

        ' Tier quantities use indexes 1 to 5. Int16 parsing gives 0 for blank text or anything
        ' outside −32768 to 32767.
        Int16.TryParse(Me.DetailC_aqty1TextBox.Text(), v_OrderQty(1))
        Int16.TryParse(Me.DetailC_aqty2TextBox.Text(), v_OrderQty(2))
        Int16.TryParse(Me.DetailC_aqty3TextBox.Text(), v_OrderQty(3))
        Int16.TryParse(Me.DetailC_aqty4TextBox.Text(), v_OrderQty(4))
        Int16.TryParse(Me.DetailC_aqty5TextBox.Text(), v_OrderQty(5))

        'If the class is Misc and the type is not Custom the discount is off
        If Trim(Me.DetailC_classTextBox.Text) = "Misc" And Mid(Me.DetailC_typeTextBox.Text, 1, 6) <> "Custom" Then
            ' Mid takes the first six characters, so "Custom Frame" and "Custom Kit" are not
            ' caught here and keep their discount path.
            Me.DetailC_discdepTextBox.Text = "None"
            v_FoundDisc = False
        End If

        ' Unchecking the discount box writes "None" here and turns v_FoundDisc off, so the block
        ' below does not run.
        If Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked Then
            Me.DetailC_discdepTextBox.Text = "None"
            v_FoundDisc = False
        End If

        'routine to find the best price 11/08/96 - may 30, 1997
        If v_FoundDisc Then
            Me.DetailC_discdepTextBox.Text = "Item"
            Dim v_Price As Decimal : v_Price = 0
            Dim v_Qty As Int16 : v_Qty = 0

            ' Item discount tiers are only computed for a Units sale with alternate id "0". Every
            ' other case goes straight to the dialog with tier 1 at the regular price.
            If Trim(DetailC_typesaleComboBox.Text) = "Units" And Me.DetailC_altidTextBox.Text = "0" Then
                Single.TryParse(Me.ItemC_disc1TextBox.Text(), v_OrderDisc(1))
                Single.TryParse(Me.ItemC_disc2TextBox.Text(), v_OrderDisc(2))
                Single.TryParse(Me.ItemC_disc3TextBox.Text(), v_OrderDisc(3))
                Single.TryParse(Me.ItemC_disc4TextBox.Text(), v_OrderDisc(4))
                Single.TryParse(Me.ItemC_disc5TextBox.Text(), v_OrderDisc(5))

                ' Break quantities go into indexes 6 to 10, so they never overwrite the tier
                ' quantities at 1 to 5.
                Int16.TryParse(Me.ItemC_qty1TextBox.Text(), v_OrderQty(6))
                Int16.TryParse(Me.ItemC_qty2TextBox.Text(), v_OrderQty(7))
                Int16.TryParse(Me.ItemC_qty3TextBox.Text(), v_OrderQty(8))
                Int16.TryParse(Me.ItemC_qty4TextBox.Text(), v_OrderQty(9))
                Int16.TryParse(Me.ItemC_qty5TextBox.Text(), v_OrderQty(10))

                ' A tier is built only when both its rate and its break quantity are positive.
                If v_OrderDisc(1) > 0.0 And v_OrderQty(6) > 0 Then
                    ' The rate is used as a fraction: price = base − base × rate. With base 10.00
                    ' and rate 0.10 this gives 10.00 − 1.00 = 9.00, sold at the quantity from
                    ' ItemC_qty1.
                    v_Price = Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(1)
                    v_Price = v_OrderPrice(0) - v_Price
                    v_Qty = v_OrderQty(6)
                    ' Tier 1 still holds the regular price at this point, so any rate between 0
                    ' and 1 wins and replaces it.
                    If v_Price < v_OrderPrice(1) Or v_OrderPrice(1) = 0.0 Then
                        Me.DetailC_aprice1TextBox.Text() = v_Price.ToString("N2")
                        Me.DetailC_aqty1TextBox.Text() = v_Qty.ToString("D0")
                        ' Reparsing the "N2" text puts the rounded two-place value back into the
                        ' array, so the array matches what the box shows. For example, 8.997
                        ' becomes 9.00.
                        Decimal.TryParse(Me.DetailC_aprice1TextBox.Text(), v_OrderPrice(1))
                        Int16.TryParse(Me.DetailC_aqty1TextBox.Text(), v_OrderQty(1))
                    End If
                    'Add Prices to the Next Price
                    If v_OrderDisc(2) > 0.0 And v_OrderQty(7) > 0 Then
                        v_Price = Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(2)
                        v_Price = v_OrderPrice(0) - v_Price
                        v_Qty = v_OrderQty(7)
                        If v_Price < v_OrderPrice(2) Or v_OrderPrice(2) = 0.0 Then
                            Me.DetailC_aprice2TextBox.Text() = v_Price.ToString("N2")
                            Me.DetailC_aqty2TextBox.Text() = v_Qty.ToString("D0")
                            Decimal.TryParse(Me.DetailC_aprice2TextBox.Text(), v_OrderPrice(2))
                            Int16.TryParse(Me.DetailC_aqty2TextBox.Text(), v_OrderQty(2))
                        End If
                        'Add Prices to the Next Price
                        If v_OrderDisc(3) > 0.0 And v_OrderQty(8) > 0 Then
                            v_Price = Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(3)
                            v_Price = v_OrderPrice(0) - v_Price
                            v_Qty = v_OrderQty(8)
                            If v_Price < v_OrderPrice(3) Or v_OrderPrice(3) = 0.0 Then
                                Me.DetailC_aprice3TextBox.Text() = v_Price.ToString("N2")
                                Me.DetailC_aqty3TextBox.Text() = v_Qty.ToString("D0")
                                Decimal.TryParse(Me.DetailC_aprice3TextBox.Text(), v_OrderPrice(3))
                                Int16.TryParse(Me.DetailC_aqty3TextBox.Text(), v_OrderQty(3))
                            End If
                            'Add Prices to the Next Price
                            If v_OrderDisc(4) > 0.0 And v_OrderQty(9) > 0 Then
                                v_Price = Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(4)
                                v_Price = v_OrderPrice(0) - v_Price
                                v_Qty = v_OrderQty(9)
                                If v_Price < v_OrderPrice(4) Or v_OrderPrice(4) = 0.0 Then
                                    Me.DetailC_aprice4TextBox.Text() = v_Price.ToString("N2")
                                    Me.DetailC_aqty4TextBox.Text() = v_Qty.ToString("D0")
                                    Decimal.TryParse(Me.DetailC_aprice4TextBox.Text(), v_OrderPrice(4))
                                    Int16.TryParse(Me.DetailC_aqty4TextBox.Text(), v_OrderQty(4))
                                End If
                                'Add Prices to the Next Price
                                If v_OrderDisc(5) > 0.0 And v_OrderQty(10) > 0 Then
                                    v_Price = Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(5)
                                    v_Price = v_OrderPrice(0) - v_Price
                                    v_Qty = v_OrderQty(10)
                                    If v_Price < v_OrderPrice(5) Or v_OrderPrice(5) = 0.0 Then
                                        Me.DetailC_aprice5TextBox.Text() = v_Price.ToString("N2")
                                        Me.DetailC_aqty5TextBox.Text() = v_Qty.ToString("D0")
                                        Decimal.TryParse(Me.DetailC_aprice5TextBox.Text(), v_OrderPrice(5))
                                        Int16.TryParse(Me.DetailC_aqty5TextBox.Text(), v_OrderQty(5))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' Slots 20 to 30 carry the pricing context to the dialog, and they must be set before
            ' it opens.
            p_PassValuesC(20, Me.DetailC_custnoTextBox.Text)
            p_PassValuesC(21, vp_BillingDisClass)
            p_PassValuesC(22, Me.DetailC_itemnoTextBox.Text)
            p_PassValuesC(23, v_PriceClass)
            ' The custom types override the sale-type price class. Unlike the Mid check above,
            ' these trimmed comparisons match exactly.
            If Trim(Me.DetailC_typeTextBox.Text) = "Custom Frame" Then p_PassValuesC(23, "011")
            If Trim(Me.DetailC_typeTextBox.Text) = "Custom Kit" Then p_PassValuesC(23, "012")
            p_PassValuesC(24, Me.DetailC_classTextBox.Text)
            p_PassValuesC(25, Me.ItemC_vendnoTextBox.Text)
            p_PassValuesC(26, Me.ItemC_catalogTextBox.Text)
            p_PassValuesC(27, Me.DetailC_discdepTextBox.Text)
            p_PassValuesC(28, Me.ItemC_altvnd1TextBox.Text)
            p_PassValuesC(29, Me.ItemC_altvnd2TextBox.Text)
            p_PassValuesC(30, Me.ItemC_altvnd3TextBox.Text)
            ' Cleared before the dialog opens, so the next pass through this method runs the
            ' discount step unless something sets the id to "Y" again.
            Me.DetailC_discid4TextBox.Text = "N"

            ' ShowDialog is modal, so the lines after it run only once the dialog is closed. Using
            ' then disposes it.
            Using Ordupd As New OrderUpdates()
                Ordupd.ReceiveVars("Discounts", vp_DteAdded, NoAry)
                Ordupd.TopLevel = True
                Ordupd.ShowDialog()
            End Using

            ' The boxes are rewritten from the shared arrays after the dialog closes. The values
            ' the arrays hold at that point are what the line shows, formatted to two places for
            ' prices and as whole numbers for quantities.
            Me.DetailC_runitpriceTextBox.Text() = v_OrderPrice(0).ToString("N2")
            Me.DetailC_aprice1TextBox.Text() = v_OrderPrice(1).ToString("N2")
            Me.DetailC_aqty1TextBox.Text() = v_OrderQty(1).ToString("D0")
            Me.DetailC_aprice2TextBox.Text() = v_OrderPrice(2).ToString("N2")
            Me.DetailC_aqty2TextBox.Text() = v_OrderQty(2).ToString("D0")
            Me.DetailC_aprice3TextBox.Text() = v_OrderPrice(3).ToString("N2")
            Me.DetailC_aqty3TextBox.Text() = v_OrderQty(3).ToString("D0")
            Me.DetailC_aprice4TextBox.Text() = v_OrderPrice(4).ToString("N2")
            Me.DetailC_aqty4TextBox.Text() = v_OrderQty(4).ToString("D0")
            Me.DetailC_aprice5TextBox.Text() = v_OrderPrice(5).ToString("N2")
            Me.DetailC_aqty5TextBox.Text() = v_OrderQty(5).ToString("D0")
            ' The discount department and ids 1 to 3 come back through return slots 20 to 23.
            Me.DetailC_discdepTextBox.Text() = f_ReturnValuesC(20, 1)
            Me.DetailC_discid1TextBox.Text() = f_ReturnValuesC(21, 1)
            Me.DetailC_discid2TextBox.Text() = f_ReturnValuesC(22, 1)
            Me.DetailC_discid3TextBox.Text() = f_ReturnValuesC(23, 1)
        End If

    End Sub

    ''' <summary>
    ''' One handler serves four boxes, and the sender's control name picks the check. The
    ''' total-price box matches no prefix, so it is never checked.
    ''' </summary>
    Private Sub AnyDollarValueDetail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailC_totpriceTextBox.TextChanged, DetailC_qtyordTextBox.TextChanged, DetailC_funitpriceTextBox.TextChanged, DetailC_discTextBox.TextChanged
        If vp_InputHasChg2 = False Then Exit Sub

        ' The cast assumes the sender is a TextBox, which holds for every control in the Handles
        ' list.
        Dim v_FieldName As String = CType(sender, TextBox).Name()
        If v_FieldName.StartsWith("DetailC_qtyord") Then
            ' For a Misc line whose trimmed type is not exactly "Custom", the quantity is not
            ' checked at all. Unlike SetDiscountPrice's six-character test, a "Custom Frame" Misc
            ' line is also skipped here.
            If Trim(Me.DetailC_classTextBox.Text) = "Misc" And Trim(Me.DetailC_typeTextBox.Text) <> "Custom" Then GoTo ErrorTrap
            ' A negative quantity shows an OK-only warning and returns focus to the box. The text
            ' itself is left as typed.
            If f_IsLessThanZeroDec(Me.DetailC_qtyordTextBox.Text) Then
                v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!" : v_MsgIcon = ygMessageBox.enumIcon.exclamation : p_GetOkOnly()
                Me.DetailC_qtyordTextBox.Focus() : Return
            End If
        End If
        ' The prefix here is the full control name, so only the discount box matches.
        If v_FieldName.StartsWith("DetailC_discTextBox") Then
            If f_IsLessThanZeroDec(Me.DetailC_discTextBox.Text) Then
                v_Msg = "InValid Value - You must enter a positive Value..." : v_MsgIcon = ygMessageBox.enumIcon.exclamation : p_GetOkOnly()
                Me.DetailC_discTextBox.Focus()
                Return
            End If
        End If
        ' Same rule for the final unit price: a negative value is reported and focus is returned,
        ' but the value is not cleared.
        If v_FieldName.StartsWith("DetailC_funitprice") Then
            If f_IsLessThanZeroDec(Me.DetailC_funitpriceTextBox.Text) Then
                v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!" : v_MsgIcon = ygMessageBox.enumIcon.exclamation : p_GetOkOnly()
                Me.DetailC_funitpriceTextBox.Focus()
                Return
            End If
        End If
' Jump target for the Misc quantity case; the handler simply ends here.
ErrorTrap:
    End Sub

End Class
