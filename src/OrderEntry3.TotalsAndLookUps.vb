Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    '====================================================================================================
    '====================================================================================================
    '====================================================================================================

    Private Sub ReCalTotal(ByVal ReCalTax As Boolean)
        ' The flag is reset at the start of every full recalculation.
        vp_UpdTotals = False
        Dim v_SubTotal As Decimal = 0
        Dim v_TotSale As Decimal = 0
        Dim v_ShipAmt As Decimal = 0
        Dim v_Tax1 As Decimal = 0
        Dim v_Tax2 As Decimal = 0
        Dim v_Tax3 As Decimal = 0
        Dim v_Tax4 As Decimal = 0
        Dim v_Taxable As Decimal = 0
        Dim v_WholeSale As Decimal = 0
        Dim v_iBal As Decimal = 0
        Dim v_Cost As Decimal = 0

        ' Shipping is taken from the box as already entered and is not recomputed here. A box that
        ' will not parse counts as zero.
        Decimal.TryParse(C_shipamtTextBox.Text, v_ShipAmt)

        Dim v_LineItemSubtotal As Decimal = 0
        Dim v_LineItemTotSale As Decimal = 0
        Dim v_LineItemTax1 As Decimal = 0
        Dim v_LineItemTax2 As Decimal = 0
        Dim v_LineItemTax3 As Decimal = 0
        Dim v_LineItemTax4 As Decimal = 0
        Dim v_LineItemTaxable As Decimal = 0
        Dim v_LineItemWholeSale As Decimal = 0
        Dim v_AvgCost As Decimal = 0
        Dim v_Usage As Decimal = 0

        '==========================
        With Me.OrdersDataSet.Details
            ' Only rows of the current customer and invoice count toward the totals, and rows with
            ' status "D" are skipped. Each counted row has its tax, taxable and wholesale columns
            ' rewritten, and is then added into the order-level sums.
            For Each D_OrderItemsDataRow In .Rows
                If D_OrderItemsDataRow.c_custno = C_custnoTextBox.Text _
                   And D_OrderItemsDataRow.c_invno = C_invnoTextBox.Text _
                   AndAlso D_OrderItemsDataRow.c_statcode <> "D" Then
                    Decimal.TryParse(D_OrderItemsDataRow.c_subtotal, v_LineItemSubtotal)
                    Decimal.TryParse(D_OrderItemsDataRow.c_totsale, v_LineItemTotSale)
                    Decimal.TryParse(D_OrderItemsDataRow.c_sltax, v_LineItemTax1)
                    Decimal.TryParse(D_OrderItemsDataRow.c_sttax, v_LineItemTax2)
                    Decimal.TryParse(D_OrderItemsDataRow.c_cttax, v_LineItemTax3)
                    Decimal.TryParse(D_OrderItemsDataRow.c_cytax, v_LineItemTax4)
                    Decimal.TryParse(D_OrderItemsDataRow.c_taxable, v_LineItemTaxable)
                    Decimal.TryParse(D_OrderItemsDataRow.c_wholesale, v_LineItemWholeSale)
                    ' Each row's cost is its stored cost multiplied by its usage. For example, a
                    ' cost of 2.50 with usage 3 adds 7.50 to the order cost.
                    Decimal.TryParse(D_OrderItemsDataRow.c_cost, v_AvgCost)
                    Decimal.TryParse(D_OrderItemsDataRow.c_usage, v_Usage)
                    v_AvgCost = v_Usage * v_AvgCost
                    ' A line is taxed only when both the order's sales-tax box is checked and the
                    ' row's own c_salestax flag is set. In every other case the line is treated as
                    ' fully non-taxable.
                    If C_salestaxCheckBox.CheckState = CheckState.Checked _
                    And D_OrderItemsDataRow.c_salestax Then
                        ' A taxed line whose stored total tax is already nonzero keeps its stored
                        ' figures unless ReCalTax is True. Otherwise a modal dialog is shown for
                        ' each such line, so a tax-code change can open one dialog per line.
                        If (v_LineItemTax1 = 0) Or (ReCalTax = True) Then
                            v_LineItemWholeSale = 0D
                            v_LineItemTaxable = v_LineItemSubtotal
                            ' The tax code goes into slot 20 and the line subtotal into slot 21
                            ' before the dialog opens. Slots 20 to 22 are then read back as the
                            ' three component taxes.
                            Call p_PassValuesC(20, C_taxcodeTextBox.Text)
                            Call p_PassValuesC(21, v_LineItemSubtotal.ToString("N2"))
                            Using OrderUpdates As New OrderUpdates
                                OrderUpdates.ReceiveVars("Tax Codes", C_dteaddedTextBox.Text, NoAry)
                                OrderUpdates.TopLevel = True
                                OrderUpdates.ShowDialog()
                            End Using
                            Decimal.TryParse(f_ReturnValuesC(20, 1), v_LineItemTax2)
                            Decimal.TryParse(f_ReturnValuesC(21, 1), v_LineItemTax3)
                            Decimal.TryParse(f_ReturnValuesC(22, 1), v_LineItemTax4)
                            ' The total tax is the sum of the three components. For example, 1.00
                            ' + 0.50 + 0.25 gives 1.75, and on a 25.00 subtotal the line total
                            ' becomes 26.75.
                            v_LineItemTax1 = v_LineItemTax2 + v_LineItemTax3 + v_LineItemTax4
                            v_LineItemTotSale = v_LineItemSubtotal + v_LineItemTax1
                            D_OrderItemsDataRow.c_sltax = v_LineItemTax1.ToString("N2")
                            D_OrderItemsDataRow.c_sttax = v_LineItemTax2.ToString("N2")
                            D_OrderItemsDataRow.c_cttax = v_LineItemTax3.ToString("N2")
                            D_OrderItemsDataRow.c_cytax = v_LineItemTax4.ToString("N2")
                            D_OrderItemsDataRow.c_totsale = v_LineItemTotSale.ToString("N2")
                            D_OrderItemsDataRow.c_taxable = v_LineItemTaxable.ToString("N2")
                            D_OrderItemsDataRow.c_wholesale = v_LineItemWholeSale.ToString("N2")
                        End If
                    Else
                        ' On a non-taxed line all taxes become zero, the whole subtotal counts as
                        ' wholesale, and the line total equals the subtotal. A 40.00 line
                        ' therefore gives wholesale 40.00, taxable 0.00 and total 40.00.
                        v_LineItemTax1 = 0D
                        v_LineItemTax2 = 0D
                        v_LineItemTax3 = 0D
                        v_LineItemTax4 = 0D
                        v_LineItemTaxable = 0D
                        v_LineItemWholeSale = v_LineItemSubtotal
                        v_LineItemTotSale = v_LineItemSubtotal
                        D_OrderItemsDataRow.c_sltax = v_LineItemTax1.ToString("N2")
                        D_OrderItemsDataRow.c_sttax = v_LineItemTax2.ToString("N2")
                        D_OrderItemsDataRow.c_cttax = v_LineItemTax3.ToString("N2")
                        D_OrderItemsDataRow.c_cytax = v_LineItemTax4.ToString("N2")
                        D_OrderItemsDataRow.c_totsale = v_LineItemTotSale.ToString("N2")
                        D_OrderItemsDataRow.c_taxable = v_LineItemTaxable.ToString("N2")
                        D_OrderItemsDataRow.c_wholesale = v_LineItemWholeSale.ToString("N2")
                    End If
                    v_Tax1 = v_Tax1 + v_LineItemTax1
                    v_Tax2 = v_Tax2 + v_LineItemTax2
                    v_Tax3 = v_Tax3 + v_LineItemTax3
                    v_Tax4 = v_Tax4 + v_LineItemTax4
                    v_SubTotal = v_SubTotal + v_LineItemSubtotal
                    v_TotSale = v_TotSale + v_LineItemTotSale
                    v_Taxable = v_Taxable + v_LineItemTaxable
                    v_WholeSale = v_WholeSale + v_LineItemWholeSale
                    v_Cost = v_Cost + v_AvgCost
                End If
            Next D_OrderItemsDataRow

            ' Shipping is added once, to the order total and not to any line, and the invoice
            ' balance starts equal to that total.
            v_TotSale = v_TotSale + v_ShipAmt
            v_iBal = v_TotSale

            C_subtotalTextBox.Text = v_SubTotal.ToString("N2")
            C_totsaleTextBox.Text = v_TotSale.ToString("N2")
            C_shipamtTextBox.Text = v_ShipAmt.ToString("N2")

            C_sltaxTextBox.Text = v_Tax1.ToString("N2")
            C_sttaxTextBox.Text = v_Tax2.ToString("N2")
            C_cttaxTextBox.Text = v_Tax3.ToString("N2")
            C_cytaxTextBox.Text = v_Tax4.ToString("N2")
            C_taxableTextBox.Text = v_Taxable.ToString("N2")
            C_wholesaleTextBox.Text = v_WholeSale.ToString("N2")
            C_ibalTextBox.Text = v_iBal.ToString("N2")
            C_costTextBox.Text = v_Cost.ToString("N2")
        End With
        ' Both follow-up steps read the boxes just written here. The collection step reads the
        ' total sale, and the discount step reads the subtotal and the balance.
        Call CalCollectionAmt()
        Call CalCashDiscount()
    End Sub

    ''' <summary>
    ''' Works out the cash discount amount, balance and days for the chosen terms. It hands the
    ''' terms text and subtotal to an OrderUpdates dialog and reads the results back from slots 20
    ''' to 22.
    ''' </summary>
    Private Sub CalCashDiscount()
        Dim v_DiscAmt As Decimal = 0
        Dim v_DiscBal As Decimal = 0
        Dim v_iBal As Decimal = 0
        Dim v_DiscDays As Int16 = 0

        Call p_PassValuesC(20, C_termsComboBox.Text)
        Call p_PassValuesC(21, C_subtotalTextBox.Text)
        Using OrderUpdates As New OrderUpdates
            OrderUpdates.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            OrderUpdates.TopLevel = True
            OrderUpdates.ShowDialog()
        End Using
        Decimal.TryParse(f_ReturnValuesC(20, 1), v_DiscAmt)
        Decimal.TryParse(f_ReturnValuesC(21, 1), v_DiscBal)
        With v_DiscDays
            Decimal.TryParse(f_ReturnValuesC(22, 1), v_DiscDays)
        End With
        ' When there is a discount, the returned balance is replaced by the invoice balance minus
        ' the discount. For example, a balance of 100.00 with a 2.00 discount gives 98.00. With no
        ' discount, the returned balance is kept.
        If v_DiscAmt <> 0 Then
            Decimal.TryParse(C_ibalTextBox.Text, v_iBal)
            v_DiscBal = v_iBal - v_DiscAmt
        End If
        ' Orders of type "R" never keep a cash discount. The box is unchecked here so that the
        ' next test zeroes all three discount fields.
        If C_cashdiscCheckBox.CheckState = CheckState.Checked And C_typeorderTextBox.Text = "R" Then
            C_cashdiscCheckBox.CheckState = CheckState.Unchecked
        End If
        If C_cashdiscCheckBox.CheckState = CheckState.Unchecked Then
            v_DiscAmt = 0D
            v_DiscBal = 0D
            v_DiscDays = 0
        End If
        C_discamtTextBox.Text = v_DiscAmt.ToString("N2")
        C_discbalTextBox.Text = v_DiscBal.ToString("N2")
        C_discdaysTextBox.Text = v_DiscDays.ToString("N0")
    End Sub

    ''' <summary>
    ''' Rebuilds the shipping charge from the five charge boxes and then the order total from the
    ''' displayed subtotal and sales tax. It relies on ReCalTotal having filled those two boxes
    ''' already.
    ''' </summary>
    Private Sub CalShippingAmt()
        If vp_InputHasChg = False Then Exit Sub
        Dim v_ShipAmt As Decimal = 0
        Dim v_TotSale As Decimal = 0
        Dim v_iBal As Decimal = 0
        Dim v_SubTotal As Decimal = 0
        Dim v_SlTax As Decimal = 0
        Dim v_Ups1 As Decimal = 0
        Dim v_Ups2 As Decimal = 0
        Dim v_Ups3 As Decimal = 0
        Dim v_Ups4 As Decimal = 0
        Dim v_Ups5 As Decimal = 0
        ' When shipping is unchecked, all five charges stay zero and are written back as 0.00, so
        ' unchecking clears every charge box.
        If C_shippingCheckBox.CheckState = CheckState.Checked Then
            Decimal.TryParse(C_ups1TextBox.Text, v_Ups1)
            Decimal.TryParse(C_ups2TextBox.Text, v_Ups2)
            Decimal.TryParse(C_ups3TextBox.Text, v_Ups3)
            Decimal.TryParse(C_ups4TextBox.Text, v_Ups4)
            Decimal.TryParse(C_ups5TextBox.Text, v_Ups5)
            ' On type "R" orders each positive charge is made negative, so that it reduces the
            ' total along with the negative line amounts. For example, 12.00 becomes -12.00, and
            ' with a subtotal of -100.00 and tax of -8.00 the total is -120.00.
            If C_typeorderTextBox.Text = "R" Then
                If v_Ups1 > 0 Then v_Ups1 = v_Ups1 * -1
                If v_Ups2 > 0 Then v_Ups2 = v_Ups2 * -1
                If v_Ups3 > 0 Then v_Ups3 = v_Ups3 * -1
                If v_Ups4 > 0 Then v_Ups4 = v_Ups4 * -1
                If v_Ups5 > 0 Then v_Ups5 = v_Ups5 * -1
            End If
        End If
        Decimal.TryParse(C_subtotalTextBox.Text, v_SubTotal)
        Decimal.TryParse(C_sltaxTextBox.Text, v_SlTax)
        v_ShipAmt = v_Ups1 + v_Ups2 + v_Ups3 + v_Ups4 + v_Ups5
        v_TotSale = v_SubTotal + v_SlTax + v_ShipAmt
        v_iBal = v_TotSale

        C_totsaleTextBox.Text = v_TotSale.ToString("N2")
        C_shipamtTextBox.Text = v_ShipAmt.ToString("N2")
        C_ups1TextBox.Text = v_Ups1.ToString("N2")
        C_ups2TextBox.Text = v_Ups2.ToString("N2")
        C_ups3TextBox.Text = v_Ups3.ToString("N2")
        C_ups4TextBox.Text = v_Ups4.ToString("N2")
        C_ups5TextBox.Text = v_Ups5.ToString("N2")
        C_ibalTextBox.Text = v_iBal.ToString("N2")

        Call CalCollectionAmt()
        Call CalCashDiscount()
    End Sub

    ''' <summary>
    ''' Shows the order total plus the collection amount. For example, 120.00 + 15.00 gives 135.00.
    ''' The total is read from the total-sale box, not the balance box.
    ''' </summary>
    Private Sub CalCollectionAmt()
        ' Type "R" orders always have their collection amount forced to zero before the sum is
        ' taken.
        If C_typeorderTextBox.Text = "R" Then C_colamtTextBox.Text = "0.00"
        Dim v_ColAmt As Decimal = 0
        Dim v_iBal As Decimal = 0
        Dim v_totbalpluscol As Decimal = 0
        Decimal.TryParse(C_totsaleTextBox.Text, v_iBal)
        Decimal.TryParse(C_colamtTextBox.Text, v_ColAmt)
        v_totbalpluscol = v_iBal + v_ColAmt
        C_totbalpluscolTextBox.Text = v_totbalpluscol.ToString("N2")
    End Sub

    ''' <summary>
    ''' Marks that one of the four lookup boxes was edited, so that the matching Validated handler
    ''' runs its lookup when focus leaves. Because the flag is shared, it is cleared by whichever of
    ''' those handlers runs next.
    ''' </summary>
    Private Sub AnyLookUpChange(sender As Object, e As EventArgs) Handles C_routeTextBox.TextChanged, C_deptcodeTextBox.TextChanged, C_taxcodeTextBox.TextChanged, C_terrcodeTextBox.TextChanged
        If vp_InputHasChg = False Then Exit Sub
        Dim v_ObjName As String = CType(sender, TextBox).Name
        If v_ObjName.StartsWith("C_terrcodeTextBox") Then vp_ValidateEntry = True
        If v_ObjName.StartsWith("C_taxcodeTextBox") Then vp_ValidateEntry = True
        If v_ObjName.StartsWith("C_routeTextBox") Then vp_ValidateEntry = True
        If v_ObjName.StartsWith("C_deptcodeTextBox") Then vp_ValidateEntry = True
    End Sub

    ''' <summary>
    ''' Each lookup handler has the same shape. The typed code goes into slot 5, a modal lookup
    ''' opens, and slot 5 read back replaces the box text. If the box is empty, the lookup is
    ''' skipped, but the flag is still cleared and p_SetApplyMast still runs.
    ''' </summary>
    Private Sub C_terrcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_terrcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not f_IsStringEmpty(C_terrcodeTextBox.Text) Then
                Dim v_ValidateEntry As String = C_terrcodeTextBox.Text
                Call p_PassValuesC(5, v_ValidateEntry)
                Using lookupSel As New LookUp2Sel
                    lookupSel.ReceiveVars("Territory")
                    lookupSel.TopLevel = True
                    lookupSel.ShowDialog()
                End Using
                C_terrcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            Call p_SetApplyMast()
        End If
    End Sub

    Private Sub C_deptcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_deptcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not f_IsStringEmpty(C_deptcodeTextBox.Text) Then
                Dim v_ValidateEntry As String = C_deptcodeTextBox.Text
                Call p_PassValuesC(5, v_ValidateEntry)
                Using lookupSel As New LookUp2Sel
                    lookupSel.ReceiveVars("Salesman")
                    lookupSel.TopLevel = True
                    lookupSel.ShowDialog()
                End Using
                C_deptcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            Call p_SetApplyMast()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other lookups, a tax code change also recalculates every line with ReCalTax True,
    ''' so all taxed lines are taxed again under the new code. This happens even when the box was
    ''' emptied.
    ''' </summary>
    Private Sub C_taxcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_taxcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not f_IsStringEmpty(C_taxcodeTextBox.Text) Then
                Dim v_ValidateEntry As String = C_taxcodeTextBox.Text
                Call p_PassValuesC(5, v_ValidateEntry)
                Using lookupSel As New LookUpTaxCode
                    lookupSel.ReceiveVars("Tax Code")
                    lookupSel.TopLevel = True
                    lookupSel.ShowDialog()
                End Using
                C_taxcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            Call ReCalTotal(True)
            Call p_SetApplyMast()
        End If
    End Sub

    ''' <summary>
    ''' The route box is checked for emptiness through a copy of its text taken before the lookup,
    ''' and then the box is overwritten with the lookup's result.
    ''' </summary>
    Private Sub AnyRouteLookUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_routeTextBox.Validated
        If vp_ValidateEntry Then
            Dim v_ValidateEntry As String = C_routeTextBox.Text
            If Not f_IsStringEmpty(v_ValidateEntry) Then
                Call p_PassValuesC(5, v_ValidateEntry)
                Using lookupSel As New LookUp2Sel
                    lookupSel.ReceiveVars("Route")
                    lookupSel.TopLevel = True
                    lookupSel.ShowDialog()
                End Using
                C_routeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            Call p_SetApplyMast()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all six comment buttons. Slot 5 is cleared before the comment lookup, and
    ''' the result goes to the box whose button-name prefix matches the sender.
    ''' </summary>
    Private Sub AnyCommentCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Comt1ShipToCmd.Click, Comt3ShipToCmd.Click, Comt2ShipToCmd.Click, CmdComt3Detail.Click, CmdComt2Detail.Click, CmdComt1Detail.Click
        Dim v_ObjName As String = CType(sender, Button).Name
        Dim v_ValidateEntry As String = ""
        Call p_PassValuesC(5, v_ValidateEntry)
        Using lookupSel As New LookUpComment
            lookupSel.ReceiveVars("Comment")
            lookupSel.TopLevel = True
            lookupSel.ShowDialog()
        End Using
        ' StartsWith is matched against the button names, so renaming a button without updating
        ' these prefixes leaves its comment unset.
        If v_ObjName.StartsWith("Comt1ShipTo") Then
            C_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_ObjName.StartsWith("Comt2ShipTo") Then
            C_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_ObjName.StartsWith("Comt3ShipTo") Then
            C_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        'Detail
        If v_ObjName.StartsWith("CmdComt1Detail") Then
            DetailC_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_ObjName.StartsWith("CmdComt2Detail") Then
            DetailC_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_ObjName.StartsWith("CmdComt3Detail") Then
            DetailC_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If

    End Sub

    Private Sub m_DefaultRoutesCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_DefaultRoutesCmd.Click
        ' "NoGood" is placed in slot 5 before the dialog. If slot 5 still holds it afterwards,
        ' after trimming, the route box is left as it was.
        Call p_PassValuesC(5, "NoGood")
        Using RouteMenuBar As New RouteMenuBar
            ' The menu is seeded with the default-routes label's text.
            RouteMenuBar.ReceiveVars(m_DefaultRoutes.Text)
            RouteMenuBar.TopLevel = True
            RouteMenuBar.ShowDialog()
        End Using
        If Trim(f_ReturnValuesC(5, 1)) <> "NoGood" Then
            C_routeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        ' Setting the text raises TextChanged, which marks the route for validation while input
        ' tracking is on. Returning focus to the box means the route lookup runs when the user
        ' leaves it.
        C_routeTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Recomputes the combined total whenever the collection amount box loses focus while input
    ''' tracking is on.
    ''' </summary>
    Private Sub C_colamtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_colamtTextBox.Leave
        If vp_InputHasChg = False Then Exit Sub
        Call CalCollectionAmt()
    End Sub

    Private Sub C_termsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_termsComboBox.SelectedIndexChanged
        If vp_InputHasChg = False Then Exit Sub

        Dim v_TermsLock As Boolean = False
        ' GetChar is 1-based, so this tests the 41st character of v_UsersOptions. Only when it is
        ' "N" are the terms checked against the blocked list, and both sides are trimmed before
        ' comparing. At most indexes 0 to 74 are examined.
        If GetChar(v_UsersOptions, 41) = "N" Then
            For i As Integer = 0 To 74
                If f_IsStringEmpty(vp_LockTermsAry(i)) Then Exit For
                If Trim(vp_LockTermsAry(i)) = Trim(C_termsComboBox.Text) Then
                    v_TermsLock = True
                    Exit For
                End If
            Next i
        End If

        If v_TermsLock Then
            v_Msg = "Security Restriction – This user account does not have permissions to select this Terms.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()

            ' Tracking is switched off so that putting back the earlier index does not re-run this
            ' handler's checks. It is switched on again afterwards.
            vp_InputHasChg = False
            C_termsComboBox.SelectedIndex = vp_oldTermsIndex
            vp_InputHasChg = True
            Call CalCashDiscount()
            Call SetUp_SelCC_Link()
            Exit Sub
        End If

        ' For Mono: picking the entry the box last matched raises no TextChanged, so its binding is written and Apply set here.
        C_termsComboBox.DataBindings("Text").WriteValue() : AnyTextChanged_Mast(sender, e)
        ' An allowed terms choice recomputes the cash discount and then calls SetUp_SelCC_Link.
        Call CalCashDiscount()
        Call SetUp_SelCC_Link()
    End Sub

    ''' <summary>
    ''' Stores the index in effect when the user enters the box, so it is the value restored if the
    ''' new choice is blocked.
    ''' </summary>
    Private Sub C_termsComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_termsComboBox.Enter
        vp_oldTermsIndex = C_termsComboBox.SelectedIndex
    End Sub

    ' For Mono: picking the entry the box last matched raises no TextChanged, so its binding is written and Apply set here.
    Private Sub C_shipviaComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_shipviaComboBox.SelectedIndexChanged
        If vp_InputHasChg Then C_shipviaComboBox.DataBindings("Text").WriteValue() : AnyTextChanged_Mast(sender, e)
    End Sub

End Class
