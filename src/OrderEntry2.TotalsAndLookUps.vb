Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the header from Details rows with this customer and invoice number, leaving out
    ''' rows with status "D". When ReCalTax is True, every taxed line gets its taxes recomputed;
    ''' when False, only taxed lines whose stored sltax is zero are recomputed.
    ''' </summary>
    Private Sub ReCalTotal(ByVal ReCalTax As Boolean)
        vp_UpdTotals = False
        Dim l_totsubtotal As Decimal = 0
        Dim l_totsale As Decimal = 0
        Dim l_delcharges As Decimal = 0
        Dim l_totsaletax As Decimal = 0
        Dim l_totsttax As Decimal = 0
        Dim l_totcttax As Decimal = 0
        Dim l_totcytax As Decimal = 0
        Dim l_tottaxable As Decimal = 0
        Dim l_totwholesale As Decimal = 0
        Dim l_totcost As Decimal = 0
        Dim l_ibal As Decimal = 0

        ' If the text does not parse, TryParse leaves 0 here, and the field is rewritten as 0.00
        ' at the end.
        Decimal.TryParse(C_shipamtTextBox.Text, l_delcharges)


        ' These are reused for each row, but every TryParse overwrites its target (with 0 on
        ' failure), so no value carries over from the previous row.
        Dim l_DetSubTot As Decimal = 0
        Dim l_DetTotSale As Decimal = 0
        Dim l_detsaletax As Decimal = 0
        Dim l_detsttax As Decimal = 0
        Dim l_detcttax As Decimal = 0
        Dim l_detcytax As Decimal = 0
        Dim l_dettaxable As Decimal = 0
        Dim l_detwholesale As Decimal = 0
        Dim l_detcost As Decimal = 0
        Dim l_detusage As Decimal = 0

        Dim dw_detail As DataTable = OrdersDataSet.Details
        ' DetailRow has no declared type, so its c_ members are resolved late-bound on each row.
        For Each DetailRow In dw_detail.Rows
            ' Rows of other invoices and "D" rows are neither summed nor rewritten.
            If (DetailRow.c_custno = C_custnoTextBox.Text) And (DetailRow.c_invno = C_invnoTextBox.Text) AndAlso DetailRow.c_statcode <> "D" Then

                Decimal.TryParse(DetailRow.c_subtotal, l_DetSubTot)

                Decimal.TryParse(DetailRow.c_totsale, l_DetTotSale)
                Decimal.TryParse(DetailRow.c_sltax, l_detsaletax)
                Decimal.TryParse(DetailRow.c_sttax, l_detsttax)
                Decimal.TryParse(DetailRow.c_cttax, l_detcttax)
                Decimal.TryParse(DetailRow.c_cytax, l_detcytax)
                Decimal.TryParse(DetailRow.c_taxable, l_dettaxable)
                Decimal.TryParse(DetailRow.c_wholesale, l_detwholesale)
                Decimal.TryParse(DetailRow.c_cost, l_detcost)
                Decimal.TryParse(DetailRow.c_usage, l_detusage)
                ' Line cost is usage times unit cost: a usage of 3 at 2.50 gives 7.50.
                l_detcost = l_detusage * l_detcost

                ' A line is taxed only when the header box is checked and the row's own c_salestax
                ' is true. Otherwise the Else branch zeroes its taxes.
                If C_salestaxCheckBox.CheckState = CheckState.Checked And DetailRow.c_salestax Then
                    ' A line that already has nonzero tax keeps its stored amounts unless ReCalTax
                    ' is True. Those stored amounts are still added to the totals below.
                    If l_detsaletax = 0.0 Or ReCalTax Then
                        l_detwholesale = 0
                        l_dettaxable = l_DetSubTot
                        ' Slots 20 and 21 carry the tax code and the line subtotal into the
                        ' dialog, which opens once for each line recomputed. Slots 20, 21 and 22
                        ' come back as sttax, cttax and cytax.
                        Main.p_PassValuesC(20, C_taxcodeTextBox.Text) 'Cur Com
                        Main.p_PassValuesC(21, l_DetSubTot.ToString("N2")) 'Cur Com
                        Using OrderUpdates As New OrderUpdates
                            OrderUpdates.ReceiveVars("Tax Codes", C_dteaddedTextBox.Text, NoAry)
                            OrderUpdates.TopLevel = True
                            OrderUpdates.ShowDialog()
                        End Using
                        Decimal.TryParse(Main.f_ReturnValuesC(20, 1), l_detsttax)
                        Decimal.TryParse(Main.f_ReturnValuesC(21, 1), l_detcttax)
                        Decimal.TryParse(Main.f_ReturnValuesC(22, 1), l_detcytax)
                        ' Example: a subtotal of 100.00 with 6.00, 1.00 and 0.50 returned gives
                        ' sltax 7.50 and totsale 107.50.
                        l_detsaletax = l_detsttax + l_detcttax + l_detcytax
                        l_DetTotSale = l_DetSubTot + l_detsaletax
                        ' Stored as "N2" strings, rounded to two places and possibly with group
                        ' separators such as 1,234.50. The TryParse calls above read that form
                        ' back.
                        DetailRow.c_sltax = l_detsaletax.ToString("N2")
                        DetailRow.c_sttax = l_detsttax.ToString("N2")
                        DetailRow.c_cttax = l_detcttax.ToString("N2")
                        DetailRow.c_cytax = l_detcytax.ToString("N2")
                        DetailRow.c_totsale = l_DetTotSale.ToString("N2")
                        DetailRow.c_taxable = l_dettaxable.ToString("N2")
                        DetailRow.c_wholesale = l_detwholesale.ToString("N2")
                    End If
                Else
                    l_detsaletax = 0
                    l_detsttax = 0
                    l_detcttax = 0
                    l_detcytax = 0
                    l_dettaxable = 0
                    ' For an untaxed line the whole subtotal counts as wholesale, and its total
                    ' equals its subtotal.
                    l_detwholesale = l_DetSubTot
                    l_DetTotSale = l_DetSubTot
                    DetailRow.c_sltax = l_detsaletax.ToString("N2")
                    DetailRow.c_sttax = l_detsttax.ToString("N2")
                    DetailRow.c_cttax = l_detcttax.ToString("N2")
                    DetailRow.c_cytax = l_detcytax.ToString("N2")
                    DetailRow.c_totsale = l_DetTotSale.ToString("N2")
                    DetailRow.c_taxable = l_dettaxable.ToString("N2")
                    DetailRow.c_wholesale = l_detwholesale.ToString("N2")
                End If

                l_totsaletax = l_totsaletax + l_detsaletax
                l_totsttax = l_totsttax + l_detsttax
                l_totcttax = l_totcttax + l_detcttax
                l_totcytax = l_totcytax + l_detcytax
                l_totsubtotal = l_totsubtotal + l_DetSubTot
                l_totsale = l_totsale + l_DetTotSale
                l_tottaxable = l_tottaxable + l_dettaxable
                l_totwholesale = l_totwholesale + l_detwholesale
                l_totcost = l_totcost + l_detcost
            End If
        Next

        ' Shipping is added once, to the header total, not to any line. The invoice balance starts
        ' equal to that total.
        l_totsale = l_totsale + l_delcharges
        l_ibal = l_totsale

        C_subtotalTextBox.Text = l_totsubtotal.ToString("N2")
        C_totsaleTextBox.Text = l_totsale.ToString("N2")
        C_shipamtTextBox.Text = l_delcharges.ToString("N2")
        C_sltaxTextBox.Text = l_totsaletax.ToString("N2")
        C_sttaxTextBox.Text = l_totsttax.ToString("N2")
        C_cttaxTextBox.Text = l_totcttax.ToString("N2")
        C_cytaxTextBox.Text = l_totcytax.ToString("N2")
        C_taxableTextBox.Text = l_tottaxable.ToString("N2")
        C_wholesaleTextBox.Text = l_totwholesale.ToString("N2")
        C_ibalTextBox.Text = l_ibal.ToString("N2")
        C_costTextBox.Text = l_totcost.ToString("N2")

        ' Both of these read the textboxes just written, so they must run after the assignments
        ' above.
        CalCollectionAmt()
        CalCashDiscount()
    End Sub

    ''' <summary>
    ''' Sends the terms text and the header subtotal to the OrderUpdates "Terms" dialog, which
    ''' returns the discount amount, discount balance and discount days in slots 20 to 22. The
    ''' checkbox and the order type can then zero all three.
    ''' </summary>
    Private Sub CalCashDiscount()
        Dim l_dicamt As Decimal = 0
        Dim l_discbal As Decimal = 0
        Dim l_Ibal As Decimal = 0
        Dim l_Cashdays As Short = 0

        Main.p_PassValuesC(20, C_termsComboBox.Text) 'Cur Com
        Main.p_PassValuesC(21, C_subtotalTextBox.Text) 'Cur Com
        Using OrderUpdates As New OrderUpdates
            OrderUpdates.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            OrderUpdates.TopLevel = True
            OrderUpdates.ShowDialog()
        End Using
        Decimal.TryParse(Main.f_ReturnValuesC(20, 1), l_dicamt)
        Decimal.TryParse(Main.f_ReturnValuesC(21, 1), l_discbal)
        ' The parsed Decimal is converted to Short when it is copied back into l_Cashdays.
        Decimal.TryParse(Main.f_ReturnValuesC(22, 1), l_Cashdays)
        ' If a discount came back, the balance is taken from the invoice balance rather than from
        ' the dialog: an ibal of 107.50 with a discount of 2.00 gives 105.50.
        If l_dicamt <> 0.0 Then
            Decimal.TryParse(C_ibalTextBox.Text, l_Ibal)
            l_discbal = l_Ibal - l_dicamt
        End If

        ' Orders of type "R" cannot keep a cash discount. Unchecking the box here makes the next
        ' test zero all three values.
        If C_cashdiscCheckBox.CheckState = CheckState.Checked And C_typeorderTextBox.Text = "R" Then
            C_cashdiscCheckBox.CheckState = CheckState.Unchecked
        End If
        If C_cashdiscCheckBox.CheckState = CheckState.Unchecked Then
            l_dicamt = 0
            l_discbal = 0
            l_Cashdays = 0
        End If

        C_discamtTextBox.Text = l_dicamt.ToString("N2")
        C_discbalTextBox.Text = l_discbal.ToString("N2")
        C_discdaysTextBox.Text = l_Cashdays.ToString("N0")
    End Sub

    ''' <summary>
    ''' Runs only while vp_InputHasChg is set. The shipping amount is rebuilt as the sum of the five
    ''' ups fields; if the shipping box is unchecked, all five count as zero and are rewritten as
    ''' 0.00.
    ''' </summary>
    Private Sub CalShippingAmt()
        If vp_InputHasChg = False Then Exit Sub
        Dim l_subtotal As Decimal = 0
        Dim l_totsale As Decimal = 0
        Dim l_delcharges As Decimal = 0
        Dim l_salestaxtot As Decimal = 0
        Dim l_ups1 As Decimal = 0
        Dim l_ups2 As Decimal = 0
        Dim l_ups3 As Decimal = 0
        Dim l_ups4 As Decimal = 0
        Dim l_ups5 As Decimal = 0
        Dim l_ibal As Decimal = 0


        If C_shippingCheckBox.CheckState = CheckState.Checked Then
            Decimal.TryParse(C_ups1TextBox.Text, l_ups1)
            Decimal.TryParse(C_ups2TextBox.Text, l_ups2)
            Decimal.TryParse(C_ups3TextBox.Text, l_ups3)
            Decimal.TryParse(C_ups4TextBox.Text, l_ups4)
            Decimal.TryParse(C_ups5TextBox.Text, l_ups5)
            ' On "R" orders, positive charges are negated so shipping lowers the total (12.00
            ' becomes -12.00). Values already negative are left as they are.
            If C_typeorderTextBox.Text = "R" Then
                If l_ups1 > 0.0 Then
                    l_ups1 = l_ups1 * -1
                End If
                If l_ups2 > 0.0 Then
                    l_ups2 = l_ups2 * -1
                End If
                If l_ups3 > 0.0 Then
                    l_ups3 = l_ups3 * -1
                End If
                If l_ups4 > 0.0 Then
                    l_ups4 = l_ups4 * -1
                End If
                If l_ups5 > 0.0 Then
                    l_ups5 = l_ups5 * -1
                End If
            End If
        End If

        ' Uses the displayed header subtotal and sales tax, so these reflect the last ReCalTotal
        ' rather than the detail rows directly.
        Decimal.TryParse(C_subtotalTextBox.Text, l_subtotal)
        Decimal.TryParse(C_sltaxTextBox.Text, l_salestaxtot)
        l_delcharges = l_ups1 + l_ups2 + l_ups3 + l_ups4 + l_ups5
        ' Example: a subtotal of 100.00, tax of 7.50 and ups amounts of 5.00 and 3.00 give a total
        ' and balance of 115.50.
        l_totsale = l_subtotal + l_salestaxtot + l_delcharges
        l_ibal = l_totsale

        C_totsaleTextBox.Text = l_totsale.ToString("N2")
        C_shipamtTextBox.Text = l_delcharges.ToString("N2")
        C_ups1TextBox.Text = l_ups1.ToString("N2")
        C_ups2TextBox.Text = l_ups2.ToString("N2")
        C_ups3TextBox.Text = l_ups3.ToString("N2")
        C_ups4TextBox.Text = l_ups4.ToString("N2")
        C_ups5TextBox.Text = l_ups5.ToString("N2")
        C_ibalTextBox.Text = l_ibal.ToString("N2")


        ' Only the collection total is refreshed here; the discount fields keep the values from
        ' the last CalCashDiscount.
        CalCollectionAmt()
    End Sub

    ''' <summary>
    ''' Adds the collection amount to the total sale: a total of 107.50 and a collection amount of
    ''' -20.00 give 87.50.
    ''' </summary>
    Private Sub CalCollectionAmt()
        Dim l_colamt As Decimal = 0
        Dim l_totsale As Decimal = 0
        Dim l_bal As Decimal = 0

        Decimal.TryParse(C_totsaleTextBox.Text, l_totsale)
        Decimal.TryParse(C_colamtTextBox.Text, l_colamt)
        l_bal = l_totsale + l_colamt
        C_totbalpluscolTextBox.Text = l_bal.ToString("N2")
    End Sub

#Region "LookUp Git routines"

    ''' <summary>
    ''' Each branch sets the same shared flag, so an edit to any of the four fields arms the next
    ''' Validated lookup.
    ''' </summary>
    Private Sub AnyLookUpChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_routeTextBox.TextChanged, C_deptcodeTextBox.TextChanged, C_taxcodeTextBox.TextChanged, C_terrcodeTextBox.TextChanged
        If Not vp_InputHasChg Then Exit Sub
        Dim TxtBox As TextBox = CType(sender, TextBox)
        Dim ControlName As String = TxtBox.Name
        If ControlName.StartsWith("C_terrcodeTextBox") Then vp_ValidateEntry = True
        If ControlName.StartsWith("C_taxcodeTextBox") Then
            vp_ValidateEntry = True
        End If
        If ControlName.StartsWith("C_routeTextBox") Then
            vp_ValidateEntry = True

        End If
        If ControlName.StartsWith("C_deptcodeTextBox") Then vp_ValidateEntry = True
    End Sub

    ''' <summary>
    ''' Runs only after an edit. Empty text skips the dialog, but the flag is still cleared and
    ''' p_SetApplyMast is still called.
    ''' </summary>
    Private Sub C_terrcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_terrcodeTextBox.Validated
        If vp_ValidateEntry = False Then Exit Sub
        If Not ValidationUtilities.f_IsStringEmpty(C_terrcodeTextBox.Text) Then
            Dim sl_Char As String = C_terrcodeTextBox.Text
            ' Slot 5 carries the typed text into the dialog. The field is then set to whatever
            ' slot 5 holds after the dialog closes.
            Main.p_PassValuesC(5, sl_Char)
            Using LookUp2Sel As New LookUp2Sel
                LookUp2Sel.ReceiveVars("Territory")
                LookUp2Sel.TopLevel = True
                LookUp2Sel.ShowDialog()
            End Using
            C_terrcodeTextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        ' Writing the returned text fires TextChanged, which sets the flag again, so it must be
        ' cleared after that assignment.
        vp_ValidateEntry = False

        p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' Same pattern as territory, using the "Salesman" lookup for the department code field.
    ''' </summary>
    Private Sub C_deptcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_deptcodeTextBox.Validated
        If vp_ValidateEntry = False Then Exit Sub
        If Not ValidationUtilities.f_IsStringEmpty(C_deptcodeTextBox.Text) Then
            Dim sl_Char As String = C_deptcodeTextBox.Text
            Main.p_PassValuesC(5, sl_Char)
            Using LookUp2Sel As New LookUp2Sel
                LookUp2Sel.ReceiveVars("Salesman")
                LookUp2Sel.TopLevel = True
                LookUp2Sel.ShowDialog()
            End Using
            C_deptcodeTextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        vp_ValidateEntry = False
        p_SetApplyMast()
    End Sub


    ''' <summary>
    ''' Same lookup pattern, followed by ReCalTotal(True). That recomputes every taxed line with the
    ''' new code, opening the tax dialog once per line.
    ''' </summary>
    Private Sub C_taxcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_taxcodeTextBox.Validated
        If vp_ValidateEntry = False Then Exit Sub
        If Not ValidationUtilities.f_IsStringEmpty(C_taxcodeTextBox.Text) Then
            Dim sl_Char As String = C_taxcodeTextBox.Text
            Main.p_PassValuesC(5, sl_Char)
            Using LookUpTaxCode As New LookUpTaxCode
                LookUpTaxCode.ReceiveVars("Tax Code")
                LookUpTaxCode.TopLevel = True
                LookUpTaxCode.ShowDialog()
            End Using
            C_taxcodeTextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        vp_ValidateEntry = False
        ReCalTotal(True)

        p_SetApplyMast()
    End Sub


    ''' <summary>
    ''' Same lookup pattern for the route field. Its text is read before the empty check.
    ''' </summary>
    Private Sub AnyRouteLookUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_routeTextBox.Validated
        If vp_ValidateEntry = False Then Exit Sub
        Dim LookUpChar As String = C_routeTextBox.Text
        If Not ValidationUtilities.f_IsStringEmpty(LookUpChar) Then
            Main.p_PassValuesC(5, LookUpChar)
            Using LookUp2Sel As New LookUp2Sel
                LookUp2Sel.ReceiveVars("Route")
                LookUp2Sel.TopLevel = True
                LookUp2Sel.ShowDialog()
            End Using
            C_routeTextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        vp_ValidateEntry = False
        p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' One handler serves the three header comment buttons and the three detail comment buttons.
    ''' Slot 5 is emptied first so the comment dialog gets no search text. The result goes to the
    ''' textbox matching the clicked button's name prefix.
    ''' </summary>
    Private Sub AnyCommentCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Comt1ShipToCmd.Click, Comt3ShipToCmd.Click, Comt2ShipToCmd.Click, CmdComt3Detail.Click, CmdComt2Detail.Click, CmdComt1Detail.Click
        Dim CmdBtn As Button = CType(sender, Button)
        Dim ComtName As String = CmdBtn.Name
        Dim DummyVar As String = ""
        Main.p_PassValuesC(5, DummyVar)

        Using LookUpComment As New LookUpComment
            LookUpComment.ReceiveVars("Comment")
            LookUpComment.TopLevel = True
            LookUpComment.ShowDialog()
        End Using
        If ComtName.StartsWith("Comt1ShipTo") Then
            C_comt1TextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        If ComtName.StartsWith("Comt2ShipTo") Then
            C_comt2TextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        If ComtName.StartsWith("Comt3ShipTo") Then
            C_comt3TextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If

        If ComtName.StartsWith("CmdComt1Detail") Then
            DetailC_comt1TextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        If ComtName.StartsWith("CmdComt2Detail") Then
            DetailC_comt2TextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
        If ComtName.StartsWith("CmdComt3Detail") Then
            DetailC_comt3TextBox.Text = Main.f_ReturnValuesC(5, 1)
        End If
    End Sub


    ''' <summary>
    ''' Recomputes only the collection total when focus leaves the field; no other total changes.
    ''' </summary>
    Private Sub C_colamtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_colamtTextBox.Leave
        If vp_InputHasChg Then CalCollectionAmt()

    End Sub


    ''' <summary>
    ''' When character 41 of the user's options (GetChar counts from 1) is "N", the chosen terms
    ''' text is compared trimmed against the lock list. A locked choice shows a message and is
    ''' undone; any other choice recalculates the cash discount.
    ''' </summary>
    Private Sub C_termsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_termsComboBox.SelectedIndexChanged
        If Not vp_InputHasChg Then Exit Sub
        ' Despite the wording, True means the terms are locked for this user.
        Dim l_use_it As Boolean = False 'False - Can Use it, True - Lock
        Dim l_TestInx As Integer
        If GetChar(DeclareSystemVar.v_UsersOptions, 41) = "N" Then
            l_TestInx = 0
            Do
                ' An empty entry ends the list, so terms stored after an empty entry are never
                ' checked.
                If ValidationUtilities.f_IsStringEmpty(vp_LockTermsAry(l_TestInx)) Then
                    Exit Do
                Else
                    If Trim$(vp_LockTermsAry(l_TestInx)) = Trim$(C_termsComboBox.Text) Then
                        l_use_it = True
                        Exit Do
                    End If
                End If
                l_TestInx = l_TestInx + 1
            Loop While l_TestInx <= 74

        End If
        If l_use_it = True Then
            DeclareSystemVar.v_Msg = "Security Restriction – This user account does not have permissions to select this Terms.. Please contact Administrator..."
            DeclareSystemVar.v_MsgIcon = 3
            Main.p_GetOkOnly()
            ' Setting SelectedIndex raises this handler again. Clearing the flag makes that nested
            ' call exit at once, and it is set back to True afterwards, since the guard above
            ' already required it to be True.
            vp_InputHasChg = False
            C_termsComboBox.SelectedIndex = vp_oldTermsIndex
            vp_InputHasChg = True
            CalCashDiscount()
        Else
            CalCashDiscount()
        End If
    End Sub

    ''' <summary>
    ''' Saved each time the combo box gains focus, so a revert goes back to the terms shown before
    ''' this visit.
    ''' </summary>
    Private Sub C_termsComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_termsComboBox.Enter
        vp_oldTermsIndex = C_termsComboBox.SelectedIndex
    End Sub


#End Region

End Class
