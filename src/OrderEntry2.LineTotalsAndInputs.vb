Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the open line from its text boxes and writes every amount back. CalWhat picks the
    ''' repricing step: "Qty" re-runs price breaks, footage and usage; "Disc" applies the discount
    ''' rate to the current price. Any other value, such as "Nothing" or "Tax", skips both and only
    ''' recomputes extended price, subtotal and tax.
    ''' </summary>
    Private Sub CalExtItemSale(ByVal CalWhat As String)
        Dim vl_qty, vl_price, vl_disc, vl_alloc, vl_alloc3, vl_usage, vl_discamt, vl_footage, vl_footage2, vl_discprice As Decimal
        Dim vl_extprice, vl_taxamt, vl_extsale, vl_taxable, vl_wholesale, vl_taxrate, vl_taxtotal, vl_citytax, vl_countytax As Decimal
        Dim vl_altqty, vl_waste As Decimal

        vl_qty = 0
        vl_price = 0
        vl_disc = 0
        vl_alloc = 0
        vl_alloc3 = 0
        vl_usage = 0
        vl_discamt = 0
        vl_footage = 0
        vl_footage2 = 0
        vl_discprice = 0
        vl_extprice = 0
        vl_taxamt = 0
        vl_extsale = 0
        vl_taxable = 0
        vl_wholesale = 0
        vl_taxrate = 0
        vl_taxtotal = 0
        vl_citytax = 0
        vl_countytax = 0
        vl_altqty = 0
        vl_waste = 0

        ' TryParse leaves a zero in any box that is blank or not numeric, so bad input is treated
        ' as zero. The unit price box is read twice so that vl_discprice keeps the typed price
        ' after the "Qty" branch replaces vl_price with a break price.
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, vl_discprice)
        Decimal.TryParse(DetailC_qtyordTextBox.Text, vl_qty)
        Decimal.TryParse(DetailC_discTextBox.Text, vl_disc)
        Decimal.TryParse(DetailC_alocTextBox.Text, vl_alloc)
        Decimal.TryParse(DetailC_aloc3TextBox.Text, vl_alloc3)
        Decimal.TryParse(DetailC_usageTextBox.Text, vl_usage)
        Decimal.TryParse(DetailC_discamtTextBox.Text, vl_discamt)
        Decimal.TryParse(DetailC_footageTextBox.Text, vl_footage)
        Decimal.TryParse(DetailC_footage2TextBox.Text, vl_footage2)
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, vl_price)
        Decimal.TryParse(DetailC_altqtyTextBox.Text, vl_altqty)
        Decimal.TryParse(ItemC_wasteTextBox.Text, vl_waste)

        Select Case CalWhat
            Case "Qty"
                ' The breaks are nested, so a higher break is only tested once the one below it is
                ' met, and a break quantity of zero ends the climb. With break quantities 10, 25
                ' and 0 and an order of 30, the price is v_OrderPrice(2).
                vl_price = v_OrderPrice(0)
                If DetailC_discountonCheckBox.CheckState = CheckState.Checked Then
                    If vl_qty >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                        vl_price = v_OrderPrice(1)
                        If vl_qty >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                            vl_price = v_OrderPrice(2)
                            If vl_qty >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                vl_price = v_OrderPrice(3)
                                If vl_qty >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                    vl_price = v_OrderPrice(4)
                                    If vl_qty >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                        vl_price = v_OrderPrice(5)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Missing footage becomes 1 for every sale type, but only Chop, Join and Square
                ' show the warning first.
                If vl_footage = 0 Then
                    If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or
                        Trim(DetailC_typesaleComboBox.Text) = "Join" Or
                        Trim(DetailC_typesaleComboBox.Text) = "Square" Then
                        v_Msg = "InValid United Inches Calculation - No Chop Footage Set, it will be set to 1.00"
                        v_MsgIcon = 3
                        p_GetOkOnly()
                    End If
                    vl_footage = 1
                End If
                ' On a return order ("R") the footage is negated, so footage2, extended price and
                ' subtotal all come out negative.
                If C_typeorderTextBox.Text = "R" And vl_footage > 0 Then
                    vl_footage = vl_footage * -1
                End If
                ' Example: qty 2, alt qty 4 and footage 3 give 24. For Square with alt qty 4, the
                ' formula becomes (3 / 4) * 2 = 1.5.
                vl_footage2 = vl_qty * vl_altqty * vl_footage
                If Trim(DetailC_typesaleComboBox.Text) = "Square" And vl_altqty > 0 Then
                    vl_footage2 = (vl_footage / vl_altqty) * vl_qty
                End If
                vl_alloc = vl_footage2
                vl_usage = vl_footage2
                ' A nonzero discount rate keeps the typed unit price in place of the break price.
                If vl_disc <> 0 Then
                    vl_price = vl_discprice
                Else
                    vl_disc = 0
                End If
                ' Stores how far the chosen price is below the base price v_OrderPrice(0). It is
                ' zero when no break or typed price applies.
                vl_discamt = v_OrderPrice(0) - vl_price
                ' Waste is a fraction added on top of usage, for example usage 24 with waste 0.1
                ' gives 26.4. Return orders never get waste.
                If (Trim(DetailC_typesaleComboBox.Text) = "Chop" Or
                    Trim(DetailC_typesaleComboBox.Text) = "Join") And
                    vl_waste > 0 And Not C_typeorderTextBox.Text = "R" Then
                    vl_usage = vl_usage + (vl_usage * vl_waste)
                End If

            Case "Disc"
                ' With 0.99 the discount amount equals the price, so the next test fails and the
                ' price is left as it was. Otherwise a rate of 0.1 on 50.00 gives a discount of
                ' 5.00 and a price of 45.00.
                If vl_disc = 0.99 Then 'special Flag
                    vl_discamt = vl_price
                Else
                    vl_discamt = vl_disc * vl_price
                End If
                If vl_discamt < vl_price Then
                    vl_price = vl_price - vl_discamt
                Else
                    vl_price = vl_discamt
                End If
                ' Sets the discount flag to Y whenever this step produced any discount amount.
                If vl_discamt <> 0 Then
                    DetailC_discid4TextBox.Text = "Y"
                Else
                    DetailC_discid4TextBox.Text = "N"
                End If
        End Select

        ' Extended price is footage times unit price. Formatting it and parsing it back rounds it
        ' to the two places shown before it is multiplied by the quantity. Example: footage 3 at
        ' 45.00 is 135.00, and qty 2 gives a subtotal of 270.00.
        vl_extprice = vl_footage * vl_price
        DetailC_totpriceTextBox.Text = vl_extprice.ToString("N2")
        Decimal.TryParse(DetailC_totpriceTextBox.Text, vl_extprice)
        vl_taxamt = vl_qty * vl_extprice

        ' Tax applies only when both the order header and this line are marked taxable. The tax
        ' code and the subtotal go out through slots 20 and 21, and the modal OrderUpdates dialog
        ' opens with "Tax Codes". The three amounts read back from slots 20 to 22 are added into
        ' the line's tax total.
        If C_salestaxCheckBox.CheckState = CheckState.Checked And DetailC_salestaxCheckBox.CheckState = CheckState.Checked Then
            vl_taxable = vl_taxamt
            p_PassValuesC(20, C_taxcodeTextBox.Text)
            p_PassValuesC(21, vl_taxamt.ToString("N2"))
            Using OrderUpdates As New OrderUpdates
                OrderUpdates.ReceiveVars("Tax Codes", C_dteaddedTextBox.Text, NoAry)
                OrderUpdates.TopLevel = True
                OrderUpdates.ShowDialog()
            End Using
            Decimal.TryParse(f_ReturnValuesC(20, 1), vl_citytax)
            Decimal.TryParse(f_ReturnValuesC(21, 1), vl_countytax)
            Decimal.TryParse(f_ReturnValuesC(22, 1), vl_taxrate)
            vl_taxtotal = vl_citytax + vl_countytax + vl_taxrate
        Else
            vl_wholesale = vl_taxamt
        End If
        ' Total sale is the subtotal plus the tax amounts as returned; no rate is applied here.
        vl_extsale = vl_taxamt + vl_taxtotal

        ' All values are written back even if they did not change, which re-formats the boxes. The
        ' discount keeps five decimals and everything else keeps two.
        DetailC_qtyordTextBox.Text = vl_qty.ToString("N2")
        DetailC_discTextBox.Text = vl_disc.ToString("N5")
        DetailC_funitpriceTextBox.Text = vl_price.ToString("N2")
        DetailC_alocTextBox.Text = vl_alloc.ToString("N2")
        DetailC_usageTextBox.Text = vl_usage.ToString("N2")
        DetailC_discamtTextBox.Text = vl_discamt.ToString("N2")
        DetailC_footageTextBox.Text = vl_footage.ToString("N2")
        DetailC_footage2TextBox.Text = vl_footage2.ToString("N2")
        DetailC_totpriceTextBox.Text = vl_extprice.ToString("N2")
        DetailC_subtotalTextBox.Text = vl_taxamt.ToString("N2")
        DetailC_sltaxTextBox.Text = vl_taxtotal.ToString("N2")
        DetailC_totsaleTextBox.Text = vl_extsale.ToString("N2")
        DetailC_sttaxTextBox.Text = vl_citytax.ToString("N2")
        DetailC_cttaxTextBox.Text = vl_countytax.ToString("N2")
        DetailC_cytaxTextBox.Text = vl_taxrate.ToString("N2")
        DetailC_taxableTextBox.Text = vl_taxable.ToString("N2")
        DetailC_wholesaleTextBox.Text = vl_wholesale.ToString("N2")
    End Sub
    ''' <summary>
    ''' Runs only while vp_InputHasChg2 is set, and picks the step by the name prefix of the box
    ''' that lost focus. The "DetailC_discText" prefix limits the match to the rate box. Leaving the
    ''' extended price box matches no prefix and does nothing. Leaving the unit price box recomputes
    ''' totals only, and only while that box is enabled.
    ''' </summary>
    Private Sub AnyDollarValueDetail_Leave(sender As System.Object, e As System.EventArgs) Handles DetailC_totpriceTextBox.Leave, DetailC_qtyordTextBox.Leave, DetailC_funitpriceTextBox.Leave, DetailC_discTextBox.Leave
        If vp_InputHasChg2 = True Then
            Dim vl_Field As String
            vl_Field = DirectCast(sender, TextBox).Name
            If vl_Field.StartsWith("DetailC_qtyord") Then CalExtItemSale("Qty")
            If vl_Field.StartsWith("DetailC_discText") Then CalExtItemSale("Disc")
            If vl_Field.StartsWith("DetailC_funitprice") And DetailC_funitpriceTextBox.Enabled = True Then CalExtItemSale("Nothing")
        End If
    End Sub
    ''' <summary>
    ''' Passes "Tax", which matches no repricing branch, so only the totals and the tax lookup run
    ''' again.
    ''' </summary>
    Private Sub DetailC_salestaxCheckBox_Click(sender As Object, e As System.EventArgs) Handles DetailC_salestaxCheckBox.Click
        If vp_InputHasChg2 = True Then CalExtItemSale("Tax")
    End Sub

    ''' <summary>
    ''' Entering the comment box enables Apply, but only when changes are pending.
    ''' </summary>
    Private Sub DetailC_comt1TextBox_Enter(sender As System.Object, e As System.EventArgs) Handles DetailC_comt1TextBox.Enter
        If vp_InputHasChg2 = True Then ItemApplyCmd.Enabled = True
    End Sub

End Class
