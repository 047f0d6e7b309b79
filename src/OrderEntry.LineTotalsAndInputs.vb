Imports ProCustomComponents

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region "Controls"
#End Region

#Region "Global Data"
#End Region

#Region "Methods"

#Region "Utility"
    ''' <summary>
    ''' Reads every line input from its text box and adjusts price, footage and discount by the
    ''' branch that CalWhat picks. It then always recomputes item total, subtotal and optional tax
    ''' and writes every field back. Only "Qty" and "Disc" have branches; any other value, such as
    ''' "Tax" or "Nothing", goes straight to the shared totals using the parsed values.
    ''' </summary>
    Private Sub CalExtItemSale(ByVal CalWhat As String)
        'calculate Item Payment
        Dim vl_QtyOrd As Decimal = 0.00
        Dim vl_Disc As Decimal = 0.00
        Dim vl_TotalSize As Decimal = 0.00
        Dim vl_TotQty As Decimal = 0.00
        Dim vl_SqrFt As Decimal = 0.00
        Dim vl_LinFt As Decimal = 0
        Dim vl_Price As Decimal = 0.00
        Dim vl_DiscA As Decimal = 0.00
        Dim vl_Cuft As Decimal = 0.00
        Dim vl_DiscAmt As Decimal = 0.00
        Dim vl_Subtotal As Decimal = 0.00
        Dim vl_SlsTx As Decimal = 0.00
        Dim vl_AltQt As Decimal = 0.00
        Dim vl_WastePct As Decimal = 0.00
        Dim vl_ItmTotal As Decimal = 0
        Dim vl_sltax As Decimal = 0.00
        Dim vl_ctytx As Decimal = 0.00
        Dim vl_stttx As Decimal = 0.00
        Dim vl_ctttx As Decimal = 0.00
        Dim vl_taxable As Decimal = 0.00
        Dim vl_Wholesale As Decimal = 0.00
        Dim vl_OldPrice As Decimal = 0.00

        ' The unit price is parsed twice. vl_OldPrice keeps the price shown before the call, so it
        ' can be restored after the tier lookup overwrites vl_Price. A text that fails to parse
        ' leaves the value at zero.
        Decimal.TryParse(Me.DetailC_funitpriceTextBox.Text, vl_OldPrice)             'hold old price
        Decimal.TryParse(Me.DetailC_qtyordTextBox.Text, vl_QtyOrd)  'qty total
        Decimal.TryParse(Me.DetailC_discTextBox.Text, vl_Disc)
        Decimal.TryParse(Me.DetailC_alocTextBox.Text, vl_TotalSize)
        Decimal.TryParse(Me.DetailC_aloc3TextBox.Text, vl_TotQty)
        Decimal.TryParse(Me.DetailC_usageTextBox.Text, vl_Cuft)
        Decimal.TryParse(Me.DetailC_discamtTextBox.Text, vl_DiscAmt)

        Decimal.TryParse(Me.DetailC_footageTextBox.Text, vl_LinFt)
        Decimal.TryParse(Me.DetailC_footage2TextBox.Text, vl_SqrFt)
        Decimal.TryParse(Me.DetailC_funitpriceTextBox.Text, vl_Price)
        Decimal.TryParse(Me.DetailC_altqtyTextBox.Text, vl_AltQt)
        Decimal.TryParse(Me.ItemC_wasteTextBox.Text, vl_WastePct)

        Select Case CalWhat
            Case Is = "Qty"
                ' Starts from the tier-0 price. Each nested tier applies only while its threshold
                ' is met and positive, so a zero threshold stops the walk. Example: thresholds 10,
                ' 25, 0 with qty 30 give the tier-2 price; qty 20 gives tier 1.
                vl_Price = DeclareSystemVar.v_OrderPrice(0)  'current price

                If Me.DetailC_discountonCheckBox.CheckState = CheckState.Checked Then 'customer discount for volume
                    If vl_QtyOrd >= DeclareSystemVar.v_OrderQty(1) And DeclareSystemVar.v_OrderQty(1) > 0 Then    'get sale price       
                        vl_Price = DeclareSystemVar.v_OrderPrice(1)  'current price

                        If vl_QtyOrd >= DeclareSystemVar.v_OrderQty(2) And DeclareSystemVar.v_OrderQty(2) > 0 Then    'get vl_Price
                            vl_Price = DeclareSystemVar.v_OrderPrice(2)  'current price

                            If vl_QtyOrd >= DeclareSystemVar.v_OrderQty(3) And DeclareSystemVar.v_OrderQty(3) > 0 Then    'get sale price
                                vl_Price = DeclareSystemVar.v_OrderPrice(3)  'current price

                                If vl_QtyOrd >= DeclareSystemVar.v_OrderQty(4) And DeclareSystemVar.v_OrderQty(4) > 0 Then    'get sale price  
                                    vl_Price = DeclareSystemVar.v_OrderPrice(4)  'current price

                                    If vl_QtyOrd >= DeclareSystemVar.v_OrderQty(5) And DeclareSystemVar.v_OrderQty(5) > 0 Then    'get sale price
                                        vl_Price = DeclareSystemVar.v_OrderPrice(5)  'current price
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Zero footage always becomes 1.00. The message is shown only for Chop, Join and
                ' Square; other sale types are defaulted without a message.
                If vl_LinFt = 0.0 Then 'linear footage parameters
                    If Trim(Me.DetailC_typesaleComboBox.Text) = "Chop" Or Trim(Me.DetailC_typesaleComboBox.Text) = "Join" Or Trim(Me.DetailC_typesaleComboBox.Text) = "Square" Then
                        DeclareSystemVar.v_Msg = "InValid United Inches Calculation - No Chop Footage Set, it will be set to 1.00"
                        DeclareSystemVar.v_MsgIcon = 3 'information icon
                        Main.p_GetOkOnly()
                    End If
                    vl_LinFt = 1.0
                End If

                ' Return orders make the footage negative. That sign carries into square footage,
                ' item total and subtotal, so all of a return's totals come out negative.
                If Me.C_typeorderTextBox.Text = "R" And vl_LinFt > 0.0 Then
                    vl_LinFt = vl_LinFt * -1 'make negative for sales return
                End If

                ' Example: qty 2, alt qty 3 and footage 4 give 24. For Square with a positive alt
                ' qty, the next step uses footage / alt qty * qty instead: 4 / 3 * 2 ≈ 2.67.
                vl_SqrFt = vl_QtyOrd * vl_AltQt * vl_LinFt 'sqr footage = qty order*united size order*chop length

                If Trim(Me.DetailC_typesaleComboBox.Text) = "Square" And vl_AltQt > 0.0 Then 'total if square footage
                    vl_SqrFt = vl_LinFt / vl_AltQt * vl_QtyOrd 'qty square foot
                End If

                ' Both the allocation and usage fields take the square footage before any waste is
                ' added.
                vl_TotalSize = vl_SqrFt   'price unit is each total size
                vl_Cuft = vl_SqrFt   'qty   

                ' A discount already on the line replaces the tier price with the price shown
                ' before this call, which keeps a manually entered price.
                If vl_Disc <> 0.0 Then
                    vl_Price = vl_OldPrice
                Else
                    vl_Disc = 0
                End If

                ' Discount amount is the tier-0 price minus the chosen price. Example: 5.00 − 4.25
                ' gives 0.75. It goes negative if the chosen price is above tier 0.
                vl_DiscAmt = DeclareSystemVar.v_OrderPrice(0) - vl_Price

                ' Waste is added for Chop and Join sales but not for returns. Example: usage 24
                ' with waste 0.10 becomes 26.4. Footage and item total are left alone, so waste
                ' changes usage only.
                If Trim(Me.DetailC_typesaleComboBox.Text) = "Chop" Or Trim(Me.DetailC_typesaleComboBox.Text) = "Join" Then
                    If vl_WastePct > 0.0 And Not Me.C_typeorderTextBox.Text = "R" Then 'sales waste increase
                        Dim vl_qty As Decimal = vl_Cuft * vl_WastePct
                        vl_Cuft = vl_Cuft + vl_qty 'add waste
                    End If
                End If

            Case Is = "Disc"
                ' The discount is a fraction of the price before any earlier discount: 0.20 × 10.00
                ' = 2.00, so the price becomes 8.00. For exactly 0.99, the amount equals the
                ' restored old price. Since it is not below the price, the price then stays the old price.
                If Me.DetailC_discid4TextBox.Text = "Y" Then
                    vl_Price = vl_Price + vl_DiscAmt 'undo the discount already in the shown price
                End If

                If vl_Disc = 0.99 Then
                    vl_Price = vl_OldPrice
                    vl_DiscA = vl_Price
                Else
                    vl_DiscA = vl_Disc * vl_Price
                End If

                ' When the computed amount is not below the price, the price is set to that amount
                ' rather than reduced by it.
                If vl_DiscA < vl_Price Then
                    vl_Price = vl_Price - vl_DiscA
                Else
                    vl_Price = vl_DiscA
                End If

                ' The flag records whether any discount amount was applied in this pass.
                If vl_DiscA = 0.0 Then
                    Me.DetailC_discid4TextBox.Text = "N"
                Else
                    Me.DetailC_discid4TextBox.Text = "Y"
                End If

                vl_DiscAmt = vl_DiscA

        End Select

        ' Item total is footage times unit price. Formatting to N2 and parsing back rounds it, so
        ' the subtotal uses the shown value. Example: 4 × 2.333 = 9.332, shown as 9.33; with qty 2
        ' the subtotal is 18.66.
        vl_ItmTotal = vl_LinFt * vl_Price 'price total
        Me.DetailC_totpriceTextBox.Text = vl_ItmTotal.ToString("N2") 'show order total
        Decimal.TryParse(Me.DetailC_totpriceTextBox.Text, vl_ItmTotal)
        vl_Subtotal = vl_QtyOrd * vl_ItmTotal 'extend total


        ' Tax applies only when both the order and the line boxes are checked. The tax code and
        ' subtotal go into Main slots 20 and 21 before the modal tax-code dialog opens. The three
        ' amounts are read from slots 20–22 after it closes and are added as amounts, not rates.
        If Me.C_salestaxCheckBox.CheckState = CheckState.Checked And
            Me.DetailC_salestaxCheckBox.CheckState = CheckState.Checked Then
            vl_taxable = vl_Subtotal

            Main.p_PassValuesC(20, Me.C_taxcodeTextBox.Text)
            Main.p_PassValuesC(21, vl_Subtotal.ToString("N2"))

            Using vpform As New OrderUpdates
                vpform.ReceiveVars("Tax Codes", Me.C_dteaddedTextBox.Text, NoAry)
                vpform.TopLevel = True
                vpform.ShowDialog()
            End Using

            Decimal.TryParse(Main.f_ReturnValuesC(New String() {20, 1}), vl_stttx) 'get state tax
            Decimal.TryParse(Main.f_ReturnValuesC(New String() {21, 1}), vl_ctytx) 'get city tax 
            Decimal.TryParse(Main.f_ReturnValuesC(New String() {22, 1}), vl_ctttx) 'get county tax
            vl_sltax = vl_stttx + vl_ctytx + vl_ctttx 'get total tax
        Else
            ' Without tax, the subtotal is reported as wholesale, and the taxable amount and all
            ' tax fields stay zero.
            vl_Wholesale = vl_Subtotal
        End If

        ' The total sale is the subtotal plus summed tax. Every field is then rewritten in its
        ' formatted form, and the discount fraction is shown to five places.
        vl_SlsTx = vl_Subtotal + vl_sltax 'total sale
        Me.DetailC_qtyordTextBox.Text = vl_QtyOrd.ToString("N2")
        Me.DetailC_discTextBox.Text = vl_Disc.ToString("N5") 'show percenrage disc
        Me.DetailC_funitpriceTextBox.Text = vl_Price.ToString("N2")
        Me.DetailC_alocTextBox.Text = vl_TotalSize.ToString("N2") 'itm total
        Me.DetailC_usageTextBox.Text = vl_Cuft.ToString("N2") 'qty
        Me.DetailC_discamtTextBox.Text = vl_DiscAmt.ToString("N2")
        Me.DetailC_footageTextBox.Text = vl_LinFt.ToString("N2") 'linear footage
        Me.DetailC_footage2TextBox.Text = vl_SqrFt.ToString("N2") 'square footage
        Me.DetailC_totpriceTextBox.Text = vl_ItmTotal.ToString("N2") 'grocer order
        Me.DetailC_subtotalTextBox.Text = vl_Subtotal.ToString("N2")
        Me.DetailC_sltaxTextBox.Text = vl_sltax.ToString("N2")
        Me.DetailC_totsaleTextBox.Text = vl_SlsTx.ToString("N2")
        Me.DetailC_sttaxTextBox.Text = vl_stttx.ToString("N2") 'state tax
        Me.DetailC_cttaxTextBox.Text = vl_ctytx.ToString("N2") 'city tax
        Me.DetailC_cytaxTextBox.Text = vl_ctttx.ToString("N2") 'county tax
        Me.DetailC_taxableTextBox.Text = vl_taxable.ToString("N2")
        Me.DetailC_wholesaleTextBox.Text = vl_Wholesale.ToString("N2")
    End Sub
#End Region

#Region "Input Routines"
    ''' <summary>
    ''' Picks a pass by the name of the control being left: quantity runs the tier pass, discount
    ''' runs the discount pass, and a manually enabled unit price reruns the totals only. Leaving
    ''' the total-price box matches no prefix and does nothing.
    ''' </summary>
    Private Sub AnyDollarValueDetail_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_qtyordTextBox.Leave,
        DetailC_funitpriceTextBox.Leave,
        DetailC_discTextBox.Leave,
        DetailC_totpriceTextBox.Leave
        'dollar values, dropdown updates
        If vp_InputHasChg2 Then
            Dim ctlname As String = CType(sender, Windows.Forms.TextBox).Name

            If ctlname.StartsWith("DetailC_qtyord") Then
                CalExtItemSale("Qty")
            End If

            If ctlname.StartsWith("DetailC_discText") Then
                CalExtItemSale("Disc")
            End If

            'set prices, totals, sale amounts etc.if price was manually entered
            If ctlname.StartsWith("DetailC_funitprice") And Me.DetailC_funitpriceTextBox.Enabled = True Then
                CalExtItemSale("Nothing")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the line's tax box reruns the shared totals. "Tax" has no branch of its own, so
    ''' only the tax and totals change.
    ''' </summary>
    Private Sub DetailC_salestaxCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_salestaxCheckBox.Click
        If vp_InputHasChg2 Then
            CalExtItemSale("Tax")
        End If
    End Sub

    ''' <summary>
    ''' Entering the comment box enables the apply button and the back link, but only after an input
    ''' has changed.
    ''' </summary>
    Private Sub DetailC_comt1TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_comt1TextBox.Enter

        If vp_InputHasChg2 Then
            Me.ItemApplyCmd.Enabled = True 'item apply
            Me.m_BackToTopLink.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clearing the flag makes every recalculation handler above do nothing until it is set again.
    ''' The command and input states are then switched through ItemCmdsOnOff and ItemInputOnOff.
    ''' </summary>
    Private Sub m_BackToTopLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_BackToTopLink.LinkClicked
        vp_InputHasChg2 = False
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(True, False, False, False)
    End Sub
#End Region

#End Region

End Class
