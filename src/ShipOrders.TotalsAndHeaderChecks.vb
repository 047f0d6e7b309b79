Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks
Imports EvmeRel.ValidationUtilities
Imports EvmeRel.DBUtilities
Imports EvmeRel.ReportUtilities

Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form


#Region "001_calculation-------------------------------------------------------------------------------------------------"
    ''' <summary>
    ''' Totals are rebuilt from scratch on every call by summing every non-deleted detail row whose
    ''' customer and invoice numbers match the header boxes. Each row's tax is worked out again only
    ''' when its stored sales tax is zero or ReCalTax is True; otherwise the stored tax figures are
    ''' summed as they are. The new totals are written back into both the rows and the header boxes.
    ''' </summary>
    Private Sub ReCalTotal(ReCalTax As Boolean)
        ' Clears the form-level vp_UpdTotals flag at the start of every recalculation.
        vp_UpdTotals = False
        Dim vp_subtotal, vp_totsale, vp_shipamt, vp_sltax, vp_sttax, vp_cttax, vp_cytax As Decimal
        Dim vp_taxable, vp_wholesale, vp_ibal, vp_cost As Decimal
        vp_subtotal = 0
        vp_totsale = 0
        vp_shipamt = 0
        vp_sltax = 0
        vp_sttax = 0
        vp_cttax = 0
        vp_cytax = 0
        vp_taxable = 0
        vp_wholesale = 0
        vp_ibal = 0
        vp_cost = 0

        '---------------shipamt--------------
        Decimal.TryParse(C_shipamtTextBox.Text, vp_shipamt)

        ' These per-row values are reused across iterations without being reset. That is fine
        ' because Decimal.TryParse overwrites its output on every call and sets it to zero when
        ' parsing fails, so each row starts from its own values.
        Dim vp_s_subtotal, vp_s_totsale, vp_s_sltax, vp_s_sttax, vp_s_cttax, vp_s_cytax As Decimal
        Dim vp_s_taxable, vp_s_wholesale, vp_s_cost, vp_s_usage As Decimal
        vp_s_subtotal = 0
        vp_s_totsale = 0
        vp_s_sltax = 0
        vp_s_sttax = 0
        vp_s_cttax = 0
        vp_s_cytax = 0
        vp_s_taxable = 0
        vp_s_wholesale = 0
        vp_s_cost = 0
        vp_s_usage = 0

        '------must include cost for GroupBox Total Cost-----------
        With OrdersDataSet.Details
            For Each row In .Rows
                ' Deleted lines (status "D") are skipped entirely, so they add nothing to any
                ' total, including cost.
                If row.c_custno = C_custnoTextBox.Text And row.c_invno = C_invnoTextBox.Text Then
                    If row.c_statcode <> "D" Then
                        Decimal.TryParse(row.c_subtotal, vp_s_subtotal)
                        Decimal.TryParse(row.c_totsale, vp_s_totsale)

                        Decimal.TryParse(row.c_sltax, vp_s_sltax)
                        Decimal.TryParse(row.c_sttax, vp_s_sttax)
                        Decimal.TryParse(row.c_cttax, vp_s_cttax)
                        Decimal.TryParse(row.c_cytax, vp_s_cytax)
                        Decimal.TryParse(row.c_taxable, vp_s_taxable)
                        Decimal.TryParse(row.c_wholesale, vp_s_wholesale)
                        Decimal.TryParse(row.c_cost, vp_s_cost)
                        Decimal.TryParse(row.c_usage, vp_s_usage)

                        ' Line cost is usage times unit cost. For example, usage 3 at cost 2.50
                        ' gives 7.50 toward the header cost.
                        vp_s_cost = vp_s_usage * vp_s_cost

                        ' A line is taxed only when the header sales-tax box is checked and the
                        ' row's own c_salestax flag is set. If either is off, the line is forced
                        ' to untaxed in the Else branch.
                        If C_salestaxCheckBox.CheckState = CheckState.Checked And row.c_salestax Then
                            ' A zero stored tax means the line has not been taxed yet. ReCalTax
                            ' True forces every taxable line to be taxed again, for instance after
                            ' the tax code changes.
                            If vp_s_sltax = 0 Or ReCalTax = True Then
                                vp_s_wholesale = 0
                                vp_s_taxable = vp_s_subtotal

                                ' The tax code and the line subtotal go into slots 20 and 21.
                                ' OrderUpdates then runs in "Tax Codes" mode with the order's
                                ' added date, and its results are read back from slots 20 to 22. A
                                ' modal dialog is therefore opened once for each line that needs
                                ' tax.
                                p_PassValuesC(20, C_taxcodeTextBox.Text)
                                p_PassValuesC(21, vp_s_subtotal.ToString("N2"))
                                Using vp_OrderUpdates As New OrderUpdates
                                    vp_OrderUpdates.ReceiveVars("Tax Codes", C_dteaddedTextBox.Text, NoAry)
                                    vp_OrderUpdates.TopLevel = True
                                    vp_OrderUpdates.ShowDialog()
                                End Using
                                Decimal.TryParse(f_ReturnValuesC(20, 1), vp_s_sttax)
                                Decimal.TryParse(f_ReturnValuesC(21, 1), vp_s_cttax)
                                Decimal.TryParse(f_ReturnValuesC(22, 1), vp_s_cytax)
                                ' The line tax is the sum of the three parts. For example, 1.20 +
                                ' 0.30 + 0.10 = 1.60, so a 20.00 subtotal gives a line total of
                                ' 21.60.
                                vp_s_sltax = vp_s_sttax + vp_s_cttax + vp_s_cytax

                                vp_s_totsale = vp_s_subtotal + vp_s_sltax

                                row.c_sltax = vp_s_sltax.ToString("N2")
                                row.c_sttax = vp_s_sttax.ToString("N2")
                                row.c_cttax = vp_s_cttax.ToString("N2")
                                row.c_cytax = vp_s_cytax.ToString("N2")
                                row.c_totsale = vp_s_totsale.ToString("N2")
                                row.c_taxable = vp_s_taxable.ToString("N2")
                                row.c_wholesale = vp_s_wholesale.ToString("N2")
                            End If
                        Else
                            ' An untaxed line has its whole subtotal counted as wholesale, zero
                            ' taxable amount, and a total equal to its subtotal.
                            vp_s_sltax = 0
                            vp_s_sttax = 0
                            vp_s_cttax = 0
                            vp_s_cytax = 0
                            vp_s_taxable = 0
                            vp_s_wholesale = vp_s_subtotal
                            vp_s_totsale = vp_s_subtotal

                            row.c_sltax = vp_s_sltax.ToString("N2")
                            row.c_sttax = vp_s_sttax.ToString("N2")
                            row.c_cttax = vp_s_cttax.ToString("N2")
                            row.c_cytax = vp_s_cytax.ToString("N2")
                            row.c_totsale = vp_s_totsale.ToString("N2")
                            row.c_taxable = vp_s_taxable.ToString("N2")
                            row.c_wholesale = vp_s_wholesale.ToString("N2")
                        End If
                        ' Accumulation runs for every non-deleted line, whether its tax was just
                        ' recomputed, kept as stored or zeroed.
                        vp_sltax = vp_sltax + vp_s_sltax
                        vp_sttax = vp_sttax + vp_s_sttax
                        vp_cttax = vp_cttax + vp_s_cttax
                        vp_cytax = vp_cytax + vp_s_cytax

                        vp_subtotal = vp_subtotal + vp_s_subtotal
                        vp_totsale = vp_totsale + vp_s_totsale

                        vp_taxable = vp_taxable + vp_s_taxable
                        vp_wholesale = vp_wholesale + vp_s_wholesale
                        vp_cost = vp_cost + vp_s_cost
                    End If
                End If
            Next
        End With
        ' Shipping is added once to the invoice total, not per line. The invoice balance is set
        ' equal to the total sale.
        vp_totsale = vp_totsale + vp_shipamt
        vp_ibal = vp_totsale   'invoice  balance

        '---------------display------------------------------------------
        C_subtotalTextBox.Text = vp_subtotal.ToString("N2")
        C_totsaleTextBox.Text = vp_totsale.ToString("N2")
        C_shipamtTextBox.Text = vp_shipamt.ToString("N2")
        C_sltaxTextBox.Text = vp_sltax.ToString("N2")
        C_sttaxTextBox.Text = vp_sttax.ToString("N2")
        C_cttaxTextBox.Text = vp_cttax.ToString("N2")
        C_cytaxTextBox.Text = vp_cytax.ToString("N2")
        C_taxableTextBox.Text = vp_taxable.ToString("N2")
        C_wholesaleTextBox.Text = vp_wholesale.ToString("N2")
        C_ibalTextBox.Text = vp_ibal.ToString("N2")
        C_costTextBox.Text = vp_cost.ToString("N2")

        ' This order matters because both routines read the header boxes written just above. The
        ' collection total uses the new total sale, and the cash discount uses the new subtotal
        ' and invoice balance.
        CalCollectionAmt()
        CalCashDiscount()
    End Sub
    ''' <summary>
    ''' The terms text and the current subtotal are passed in slots 20 and 21. OrderUpdates then
    ''' runs in "Terms" mode and returns the discount amount, discount balance and discount days in
    ''' slots 20 to 22. The dialog is always opened, even when the cash-discount box is unchecked.
    ''' </summary>
    Private Sub CalCashDiscount()  '-------------used in c event
        Dim vp_discamt, vp_discbal, vp_totsale As Decimal
        Dim vp_discdays As Short
        vp_discamt = 0
        vp_discbal = 0
        vp_discdays = 0
        p_PassValuesC(20, C_termsComboBox.Text) ' selection table name->terms   terms
        p_PassValuesC(21, C_subtotalTextBox.Text)
        Using vp_OrderUpdates As New OrderUpdates
            vp_OrderUpdates.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            vp_OrderUpdates.TopLevel = True
            vp_OrderUpdates.ShowDialog()
        End Using
        Decimal.TryParse(f_ReturnValuesC(20, 1), vp_discamt)
        Decimal.TryParse(f_ReturnValuesC(21, 1), vp_discbal)
        Dim vp_discdaysStr As String = f_ReturnValuesC(22, 1)
        Decimal.TryParse(vp_discdaysStr, vp_discdays)

        ' When a discount amount comes back, the discount balance is recomputed from the invoice
        ' balance. For example, a balance of 108.00 with a 2.00 discount gives 106.00.
        If vp_discamt <> 0 Then
            Decimal.TryParse(C_ibalTextBox.Text, vp_totsale)
            vp_discbal = vp_totsale - vp_discamt
        End If
        ' Orders of type "R" never get a cash discount, so the box is forced off before the
        ' zeroing check below.
        If C_cashdiscCheckBox.CheckState = CheckState.Checked And C_typeorderTextBox.Text = "R" Then
            C_cashdiscCheckBox.CheckState = CheckState.Unchecked
        End If
        If C_cashdiscCheckBox.CheckState = CheckState.Unchecked Then
            vp_discamt = 0
            vp_discbal = 0
            vp_discdays = 0
        End If

        C_discamtTextBox.Text = vp_discamt.ToString("N2")
        C_discbalTextBox.Text = vp_discbal.ToString("N2")
        C_discdaysTextBox.Text = vp_discdays.ToString("N0")
    End Sub
    ''' <summary>
    ''' Runs only while vp_InputHasChg is True, so loads that clear that flag do not overwrite the
    ''' shipping fields. It reads the subtotal and sales tax that ReCalTotal last wrote to the
    ''' header, so those boxes must already be current.
    ''' </summary>
    Private Sub CalShippingAmt()
        If vp_InputHasChg = True Then
            '-can only be changed if ship not invoice complete
            Dim vp_subtotal, vp_totsale, vp_shipamt, vp_sltax As Decimal
            Dim vp_ups1, vp_ups2, vp_ups3, vp_ups4, vp_ups5, vp_ibal As Decimal
            vp_subtotal = 0
            vp_totsale = 0
            vp_shipamt = 0
            vp_ups1 = 0
            vp_ups2 = 0
            vp_ups3 = 0
            vp_ups4 = 0
            vp_ups5 = 0
            vp_sltax = 0
            vp_ibal = 0
            ' With the shipping box unchecked, all five charges stay zero and are written back as
            ' 0.00, which clears whatever was typed.
            If C_shippingCheckBox.CheckState = CheckState.Checked Then
                Decimal.TryParse(C_ups1TextBox.Text, vp_ups1)
                Decimal.TryParse(C_ups2TextBox.Text, vp_ups2)
                Decimal.TryParse(C_ups3TextBox.Text, vp_ups3)
                Decimal.TryParse(C_ups4TextBox.Text, vp_ups4)
                Decimal.TryParse(C_ups5TextBox.Text, vp_ups5)
                ' For "R" orders positive charges are made negative (5.00 becomes -5.00), and
                ' charges already negative are left alone.
                If C_typeorderTextBox.Text = "R" Then
                    If vp_ups1 > 0 Then vp_ups1 = vp_ups1 * -1
                    If vp_ups2 > 0 Then vp_ups2 = vp_ups2 * -1
                    If vp_ups3 > 0 Then vp_ups3 = vp_ups3 * -1
                    If vp_ups4 > 0 Then vp_ups4 = vp_ups4 * -1
                    If vp_ups5 > 0 Then vp_ups5 = vp_ups5 * -1
                End If
            End If

            Decimal.TryParse(C_subtotalTextBox.Text, vp_subtotal)
            Decimal.TryParse(C_sltaxTextBox.Text, vp_sltax)


            vp_shipamt = vp_ups1 + vp_ups2 + vp_ups3 + vp_ups4 + vp_ups5
            ' For example, subtotal 100.00, tax 8.00 and charges of 5.00 and 3.00 give a total and
            ' invoice balance of 116.00.
            vp_totsale = vp_subtotal + vp_sltax + vp_shipamt
            vp_ibal = vp_totsale

            '---------------display------------------------------------------
            C_totsaleTextBox.Text = vp_totsale.ToString("N2")
            C_shipamtTextBox.Text = vp_shipamt.ToString("N2")
            C_ups1TextBox.Text = vp_ups1.ToString("N2")
            C_ups2TextBox.Text = vp_ups2.ToString("N2")
            C_ups3TextBox.Text = vp_ups3.ToString("N2")
            C_ups4TextBox.Text = vp_ups4.ToString("N2")
            C_ups5TextBox.Text = vp_ups5.ToString("N2")
            C_ibalTextBox.Text = vp_ibal.ToString("N2")

            CalCollectionAmt()
            CalCashDiscount()
        End If
    End Sub
    Private Sub CalCollectionAmt()
        ' For "R" orders the collection box is forced to 0.00 before it is read, so the combined
        ' figure equals the total sale.
        If C_typeorderTextBox.Text = "R" Then
            C_colamtTextBox.Text = "0.00"  ' collection only if sale
        End If
        Dim vp_colamt, vp_totsale, vp_totbalpluscol As Decimal
        vp_colamt = 0
        vp_totsale = 0
        vp_totbalpluscol = 0

        Decimal.TryParse(C_totsaleTextBox.Text, vp_totsale)
        Decimal.TryParse(C_colamtTextBox.Text, vp_colamt)

        ' For example, a total sale of 116.00 plus a collection of 20.00 shows 136.00.
        vp_totbalpluscol = vp_totsale + vp_colamt
        C_totbalpluscolTextBox.Text = vp_totbalpluscol.ToString("N2")
    End Sub

#End Region

#Region "002_header_validation-------------------------------------------------------------------------------------------------"
    ''' <summary>
    ''' Arms vp_ValidateEntry only for user edits made while vp_InputHasChg is True. The Validated
    ''' handlers below open their lookup dialogs only when this flag is set, so text loaded with the
    ''' flag off never triggers a lookup.
    ''' </summary>
    Private Sub AnyLookUpChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_terrcodeTextBox.TextChanged, C_taxcodeTextBox.TextChanged, C_routeTextBox.TextChanged, C_deptcodeTextBox.TextChanged
        If vp_InputHasChg = True Then
            Dim vp_name As String = CType(sender, System.Windows.Forms.TextBox).Name
            If vp_name.StartsWith("C_terrcodeTextBox") Then vp_ValidateEntry = True
            If vp_name.StartsWith("C_taxcodeTextBox") Then vp_ValidateEntry = True
            If vp_name.StartsWith("C_routeTextBox") Then vp_ValidateEntry = True
            If vp_name.StartsWith("C_deptcodeTextBox") Then vp_ValidateEntry = True
        End If
    End Sub
    ''' <summary>
    ''' The typed code goes into slot 5, the "Territory" lookup runs, and the box is replaced with
    ''' what the dialog leaves in slot 5. An empty box skips the dialog but still clears the flag
    ''' and enables the apply button.
    ''' </summary>
    Private Sub C_terrcodeTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles C_terrcodeTextBox.Validated
        If vp_ValidateEntry = True Then
            If Not f_IsStringEmpty(C_terrcodeTextBox.Text) Then
                Dim vp_Str As String = C_terrcodeTextBox.Text
                p_PassValuesC(5, vp_Str)
                Using vp_LookUp2Sel As New LookUp2Sel
                    vp_LookUp2Sel.ReceiveVars("Territory")
                    vp_LookUp2Sel.TopLevel = True
                    vp_LookUp2Sel.ShowDialog()
                End Using
                C_terrcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            ' This reset must come after the box text is assigned. That assignment fires
            ' TextChanged, which arms the flag again.
            vp_ValidateEntry = False '---so that click apply button will not return to here
            p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' This follows the same pattern as the territory lookup, using the "Salesman" lookup on the
    ''' department code box.
    ''' </summary>
    Private Sub C_deptcodeTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles C_deptcodeTextBox.Validated
        If vp_ValidateEntry = True Then
            If Not f_IsStringEmpty(C_deptcodeTextBox.Text) Then
                Dim vp_Str As String = C_deptcodeTextBox.Text
                p_PassValuesC(5, vp_Str)
                Using vp_LookUp2Sel As New LookUp2Sel
                    vp_LookUp2Sel.ReceiveVars("Salesman")
                    vp_LookUp2Sel.TopLevel = True
                    vp_LookUp2Sel.ShowDialog()
                End Using
                C_deptcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False '---so that click apply button will not return to here
            p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' This follows the same lookup pattern with LookUpTaxCode. It also recalculates with ReCalTax
    ''' True, so every taxable line is taxed again under the new code, and one tax dialog opens for
    ''' each such line.
    ''' </summary>
    Private Sub C_taxcodeTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles C_taxcodeTextBox.Validated
        If vp_ValidateEntry = True Then
            If Not f_IsStringEmpty(C_taxcodeTextBox.Text) Then
                Dim vp_Str As String = C_taxcodeTextBox.Text
                p_PassValuesC(5, vp_Str)
                Using vp_LookUpTaxCode As New LookUpTaxCode
                    vp_LookUpTaxCode.ReceiveVars("Tax Code")
                    vp_LookUpTaxCode.TopLevel = True
                    vp_LookUpTaxCode.ShowDialog()
                End Using
                C_taxcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False '--set true when look up or validation
            ReCalTotal(True)
            p_SetApplyMast() '--Activate ApplyMast button
        End If
    End Sub
    ''' <summary>
    ''' The copies entry must contain at least one digit from 1 to 9 and must not be less than one.
    ''' For example, "0" fails the first test. On failure the default count is restored and focus
    ''' returns to the box. Apply is enabled in either case.
    ''' </summary>
    Private Sub m_PrtCopies_Validated(sender As Object, e As EventArgs) Handles m_PrtCopies.Validated
        If vp_InputHasChg = True Then
            If f_IsThisCharPresent("123456789", m_PrtCopies.Text) = False Or f_IsLessThanOneInt(m_PrtCopies.Text) = True Then
                v_Msg = "The Number of Copies is invalid... Try again..."
                v_MsgIcon = 3
                p_GetOkOnly()
                m_PrtCopies.Text = vp_DefCopies.ToString("N0")
                m_PrtCopies.Focus()
            End If
            p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' This applies the territory lookup pattern to the route box in "Route" mode.
    ''' </summary>
    Private Sub AnyRouteLookUp(ByVal sender As Object, ByVal e As EventArgs) Handles C_routeTextBox.Validated
        If vp_ValidateEntry = True Then
            Dim vp_Slct As String = C_routeTextBox.Text
            If Not f_IsStringEmpty(vp_Slct) Then
                p_PassValuesC(5, vp_Slct)
                Using vp_LookUp2Sel As New LookUp2Sel
                    vp_LookUp2Sel.ReceiveVars("Route")
                    vp_LookUp2Sel.TopLevel = True
                    vp_LookUp2Sel.ShowDialog()
                End Using
                C_routeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' The clicked button's name decides which of the three comment boxes receives the selection.
    ''' Slot 5 is seeded with an empty string before the comment lookup opens.
    ''' </summary>
    Private Sub AnyCommentCmd_Click(sender As Object, e As EventArgs) Handles Comt1ShipToCmd.Click, Comt2ShipToCmd.Click, Comt3ShipToCmd.Click
        Dim vp_name As String = CType(sender, System.Windows.Forms.Button).Name

        Dim vp_slct As String = ""
        p_PassValuesC(5, vp_slct)
        Using vp_LookUpComment As New LookUpComment
            vp_LookUpComment.ReceiveVars("Comment")
            vp_LookUpComment.TopLevel = True
            vp_LookUpComment.ShowDialog()
        End Using

        If vp_name.StartsWith("Comt1ShipTo") Then
            C_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If vp_name.StartsWith("Comt2ShipTo") Then
            C_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If vp_name.StartsWith("Comt3ShipTo") Then
            C_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If

    End Sub
    ''' <summary>
    ''' Slot 5 is seeded with "NoGood", so the route changes only if the dialog put something else
    ''' there. Setting the route text fires TextChanged, and refocusing the box means its route
    ''' lookup runs when the user leaves it.
    ''' </summary>
    Private Sub m_DefaultRoutesCmd_Click(sender As Object, e As EventArgs) Handles m_DefaultRoutesCmd.Click
        p_PassValuesC(5, "NoGood")
        Using vp_RouteMenuBar As New RouteMenuBar
            vp_RouteMenuBar.ReceiveVars(m_DefaultRoutes.Text)
            vp_RouteMenuBar.TopLevel = True
            vp_RouteMenuBar.ShowDialog()
        End Using
        If Trim(f_ReturnValuesC(5, 1)) <> "NoGood" Then
            C_routeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        C_routeTextBox.Focus()
    End Sub
#End Region


    ''' <summary>
    ''' Refreshes the total-plus-collection figure after the collection amount is edited.
    ''' </summary>
    Private Sub C_colamtTextBox_Leave(sender As Object, e As EventArgs) Handles C_colamtTextBox.Leave
        If vp_InputHasChg = True Then
            CalCollectionAmt()
        End If
    End Sub

    ''' <summary>
    ''' Remembers the index held on entry, so a blocked selection can be rolled back.
    ''' </summary>
    Private Sub C_termsComboBox_Enter(sender As Object, e As EventArgs) Handles C_termsComboBox.Enter
        vp_oldTermsIndex = C_termsComboBox.SelectedIndex
    End Sub

    Private Sub C_termsComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles C_termsComboBox.SelectedIndexChanged
        If vp_InputHasChg = True Then
            '-if terms have changed, that invoice date will change -- calculate the cashdisc date and due day
            Dim vp_NoExcuse As Boolean = False
            '--Security
            If GetChar(v_UsersOptions, 41) = "N" Then '-- N - unable to select parked terms
                ' Character 41 of the user options string (GetChar counts from 1) set to "N" turns
                ' on the check. Up to 75 locked terms are scanned, stopping at the first empty
                ' entry, and compared after trimming.
                For iCtr = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(iCtr)) Then Exit For
                    If Trim(vp_LockTermsAry(iCtr)) = Trim(C_termsComboBox.Text) Then
                        vp_NoExcuse = True
                        Exit For
                    End If
                Next
            End If
            If vp_NoExcuse = True Then
                v_Msg = "Security Restriction – This user account does not have permissions to select this Terms.. Please contact Administrator..."
                v_MsgIcon = 3
                p_GetOkOnly()
                ' The flag is dropped around the rollback because setting SelectedIndex raises
                ' this event again. With the flag down, the nested call skips both the check and
                ' the discount recalculation.
                vp_InputHasChg = False
                C_termsComboBox.SelectedIndex = vp_oldTermsIndex
                vp_InputHasChg = True
                CalCashDiscount()
                SetUp_SelCC_Link()
            Else
                ' Allowed terms recompute the cash discount from the new terms before the link
                ' setup runs.
                CalCashDiscount()
                SetUp_SelCC_Link()
            End If
        End If
    End Sub

#Region "009-Filter UnFilter ---------------------------------------------------------------------------------------"
    ''' <summary>
    ''' Each binding source's filter is replaced with a fixed NOT LIKE condition on its key column.
    ''' Both change flags are cleared first, so handlers gated on them ignore events raised by the
    ''' rebinding. They are not set back here, so the caller must restore them. Passing False does
    ''' nothing.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff = True Then
            vp_InputHasChg = False
            vp_InputHasChgCell = False
            Dim strSqlFilter As String = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"
            InventoryBindingSource.Filter = strSqlFilter
            strSqlFilter = "(c_invno NOT LIKE 'XXZXZXZX')"
            MasterBindingSource.Filter = strSqlFilter
            InvoiceBindingSource.Filter = strSqlFilter

            strSqlFilter = "(c_invno NOT LIKE 'XXZXZXZX')"
            DetailsBindingSource.Filter = strSqlFilter
            strSqlFilter = "(c_custno NOT LIKE 'XXZXZX')"
            BillingBindingSource.Filter = strSqlFilter
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Every non-deleted detail row whose invoice number equals the trimmed header invoice number
    ''' gets the new type and status. Rows are matched on invoice number only, not on customer
    ''' number.
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal vp_ConVertTo As String, ByVal vp_StatCode As String)
        '--change type and status code because of the newly added items
        With OrdersDataSet.Details
            Dim vp_invno As String = ""
            vp_invno = Trim(C_invnoTextBox.Text)
            For Each row In .Rows
                If row.c_invno = vp_invno And row.c_statcode <> "D" Then
                    row.c_typeorder = vp_ConVertTo
                    row.c_statcode = vp_StatCode
                    ' Status "P" also copies the header ship date into each row.
                    If vp_StatCode = "P" Then
                        row.c_dteship = C_dteshipDateTimePicker.Value '--2 January 2015;  if changing the shipdatepick.value then need to recal cashdisc & dute date 
                    End If

                    ' When converting to "S" with status "P", each row with a back-ordered
                    ' quantity above zero calls f_SetUpBackOrd once.
                    If vp_ConVertTo = "S" And vp_StatCode = "P" Then
                        '-qtyback goes with type="B", statcode="O"
                        If f_IsGreaterThanZeroDec(row.c_qtyback) Then f_SetUpBackOrd("AddCode")
                    End If
                End If
            Next
        End With

    End Sub

End Class
