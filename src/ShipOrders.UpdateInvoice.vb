Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For every selected order that passes the status test, moves the master and billing sources
    ''' onto that order, adds an invoice row, and fills it from the form's bound controls. Values
    ''' travel through the controls, not straight from the DataRows, so the position moves must come
    ''' before any field is read.
    ''' </summary>
    Private Sub SubUpdateInvoice()
        ' Typed tables used as plain DataTables; rows are scanned in table order.
        Dim iDataTable As DataTable = OrdersDataSet.Invoice
        Dim masterDataTable As DataTable = OrdersDataSet.Master
        Dim invoiceno As String = ""
        Dim v_addresstext As String = ""
        ' The parsed totals are shared across iterations, but TryParse overwrites each one before
        ' it is read, setting it to 0 on bad text, so no value carries over from an earlier order.
        Dim t_ibal As Decimal = 0.0
        Dim t_totsale As Decimal = 0.0
        Dim t_colamt As Decimal = 0.0
        For I = 50 To 99
            ' Blank slots are skipped; a slot longer than eight characters still matches on its
            ' first eight, e.g. "AB123456X" looks up "AB123456".
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(I)) Then
                invoiceno = Mid(vp_DeletedCodes(I), 1, 8)
                For Each _row As DataRow In masterDataTable.Rows
                    ' Reading a field of a Deleted row throws DeletedRowInaccessibleException, so
                    ' such rows are passed over.
                    If _row.RowState <> DataRowState.Deleted Then
                        If _row!c_invno = invoiceno Then
                            ' Work goes on only when status is not "O", type is "S", the in-house
                            ' flag is False and warehouse option 11 is set. VB's And evaluates
                            ' every operand. If any test fails, the scan of this slot ends with no
                            ' invoice added.
                            If Not (_row!c_statcode <> "O" And _row!c_typeorder = "S" And _row!c_inhouse = False _
                                       And DeclareSystemVar.v_cWareHouseOpt(11)) Then      'inhouse
                                Exit For
                            End If
                            ' Find returns the index of the first row whose c_invno equals the
                            ' number. If the bound text box still does not show that number, the
                            ' same Find is run a second time.
                            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", invoiceno)
                            If Not C_invnoTextBox.Text = invoiceno Then
                                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", invoiceno)
                            End If
                            ' The text box, not the Find result, decides whether the right order
                            ' is current; on a mismatch this slot is dropped.
                            If Not (C_invnoTextBox.Text = invoiceno) Then   'if couldn't find invoice
                                Exit For
                            End If
                            ' The customer number is read from the master row just made current,
                            ' so this must follow the master positioning.
                            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
                            ' Each empty billing field is set to DBNull.Value.ToString, which is
                            ' String.Empty, so the Trim and Len calls below work on text.
                            If ValidationUtilities.f_IsEnull(BillingC_companyTextBox.Text) Then BillingC_companyTextBox.Text = DBNull.Value.ToString
                            If ValidationUtilities.f_IsEnull(BillingC_addr1TextBox.Text) Then BillingC_addr1TextBox.Text = DBNull.Value.ToString
                            If ValidationUtilities.f_IsEnull(BillingC_addr2TextBox.Text) Then BillingC_addr2TextBox.Text = DBNull.Value.ToString
                            If ValidationUtilities.f_IsEnull(BillingC_addr3TextBox.Text) Then BillingC_addr3TextBox.Text = DBNull.Value.ToString
                            If ValidationUtilities.f_IsEnull(BillingC_addr4TextBox.Text) Then BillingC_addr4TextBox.Text = DBNull.Value.ToString
                            If ValidationUtilities.f_IsEnull(BillingC_cityTextBox.Text) Then BillingC_cityTextBox.Text = DBNull.Value.ToString
                            If ValidationUtilities.f_IsEnull(BillingC_stateTextBox.Text) Then BillingC_stateTextBox.Text = DBNull.Value.ToString
                            If ValidationUtilities.f_IsEnull(BillingC_zipTextBox.Text) Then BillingC_zipTextBox.Text = DBNull.Value.ToString
                            v_addresstext = Trim(BillingC_addr1TextBox.Text)
                            If Len(Trim(BillingC_addr2TextBox.Text)) <> 0 Then
                                v_addresstext = v_addresstext + " - " + Trim(BillingC_addr2TextBox.Text)
                            End If
                            If Len(Trim(BillingC_addr3TextBox.Text)) <> 0 Then
                                v_addresstext = v_addresstext + " - " + Trim(BillingC_addr3TextBox.Text)
                            End If
                            If Len(Trim(BillingC_addr4TextBox.Text)) <> 0 Then
                                v_addresstext = v_addresstext + " - " + Trim(BillingC_addr4TextBox.Text)
                            End If
                            v_addresstext = v_addresstext + " - " + Trim(BillingC_cityTextBox.Text)
                            v_addresstext = v_addresstext + "," + Trim(BillingC_stateTextBox.Text)
                            v_addresstext = v_addresstext + " " + Trim(BillingC_zipTextBox.Text)
                            'next try to invoice directly to avoid pointer over order
                            InvoiceBindingSource.AddNew()
                            InvC_invnoTextBox.Text = invoiceno
                            InvoiceBindingSource.EndEdit()
                            ' Rows are late-bound typed rows, and text is converted to each
                            ' column's type on assignment. CDate throws InvalidCastException on
                            ' text that is not a date. Only the first row with this number is
                            ' filled, so an older invoice row with the same number would take the
                            ' values in place of the new one.
                            For Each rowd In iDataTable.Rows
                                If rowd.c_invno = invoiceno Then
                                    rowd.c_company = BillingC_companyTextBox.Text
                                    rowd.c_address = C_addressTextBox.Text
                                    rowd.c_warehouse = C_warehouseTextBox.Text
                                    rowd.c_custno = C_custnoTextBox.Text
                                    rowd.c_shipno = C_shipnoTextBox.Text
                                    rowd.c_terms = C_termsComboBox.Text
                                    rowd.c_totsale = C_totsaleTextBox.Text
                                    rowd.c_ibal = C_ibalTextBox.Text
                                    rowd.c_colamt = C_colamtTextBox.Text
                                    rowd.c_discbal = C_discbalTextBox.Text
                                    rowd.c_discamt = C_discamtTextBox.Text
                                    rowd.c_sttax = C_sttaxTextBox.Text
                                    rowd.c_cttax = C_cttaxTextBox.Text
                                    rowd.c_cytax = C_cytaxTextBox.Text
                                    rowd.c_subtotal = C_subtotalTextBox.Text
                                    rowd.c_shipamt = C_shipamtTextBox.Text
                                    rowd.c_sltax = C_sltaxTextBox.Text
                                    rowd.c_ups1 = C_ups1TextBox.Text
                                    rowd.c_ups2 = C_ups2TextBox.Text
                                    rowd.c_ups3 = C_ups3TextBox.Text
                                    rowd.c_ups4 = C_ups4TextBox.Text
                                    rowd.c_ups5 = C_ups5TextBox.Text
                                    rowd.c_terrcode = C_terrcodeTextBox.Text
                                    rowd.c_shipvia = C_shipviaComboBox.Text
                                    rowd.c_dteadded = CDate(C_dteaddedTextBox.Text)
                                    rowd.c_dteupdated = CDate(C_dteupdatedTextBox.Text)
                                    ' Balance and total sale are parsed as Decimal; unparseable
                                    ' text counts as 0.
                                    Decimal.TryParse(C_ibalTextBox.Text, t_ibal)
                                    Decimal.TryParse(C_totsaleTextBox.Text, t_totsale)
                                    ' Closed-date rules apply in order, each overriding the last.
                                    ' With total 100 and balance 100 nothing is set here. A
                                    ' balance of 40 sets the date twenty years after now. Status
                                    ' "C" then replaces it with the master's closed date. A
                                    ' balance of 0 replaces it again at the status step below.
                                    If t_ibal <> t_totsale Then
                                        rowd.c_dteclosed = Date.Now.AddYears(20)
                                    End If
                                    If C_statcodeTextBox.Text = "C" Then
                                        rowd.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                                    End If
                                    rowd.c_dteconfirm = C_dteconfirmDateTimePicker.Value
                                    rowd.c_dteship = C_dteshipDateTimePicker.Value
                                    rowd.c_dterequire = C_dterequireDateTimePicker.Value
                                    rowd.c_dtedue = CDate(C_dtedueTextBox.Text)
                                    rowd.c_ponum = C_ponumTextBox.Text
                                    rowd.c_cashdisc = C_cashdiscCheckBox.CheckState
                                    rowd.c_shipping = C_shippingCheckBox.CheckState
                                    rowd.c_salestax = C_salestaxCheckBox.CheckState
                                    rowd.c_typeorder = C_typeorderTextBox.Text
                                    rowd.c_statcode = C_statcodeTextBox.Text
                                    ' A zero balance forces status "C" and the master's closed
                                    ' date, whatever status was copied just before, so this must
                                    ' follow the c_statcode assignment.
                                    If CDbl(t_ibal) = 0 Then rowd.c_statcode = "C" : rowd.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                                    rowd.c_cardid = C_cardidTextBox.Text
                                    rowd.c_comt1 = C_comt1TextBox.Text
                                    rowd.c_comt2 = C_comt2TextBox.Text
                                    rowd.c_comt3 = C_comt3TextBox.Text
                                    rowd.c_orderfrom = C_orderfromTextBox.Text
                                    rowd.c_route = C_routeTextBox.Text
                                    ' Fixed codes for every invoice made here: AR code "I" and
                                    ' closed flag "N", even when the status was set to "C" above.
                                    rowd.c_arcode = "I"
                                    rowd.c_discdays = C_discdaysTextBox.Text
                                    rowd.c_closed = "N"
                                    rowd.c_userct = C_userctTextBox.Text
                                    rowd.c_usered = C_useredTextBox.Text
                                    ' The stored value ends as "NNY", or "NNN" when the collected
                                    ' amount parses to anything but zero (unparseable text counts
                                    ' as zero).
                                    rowd.c_usered = "NNY"
                                    Decimal.TryParse(C_colamtTextBox.Text, t_colamt)
                                    If CDbl(t_colamt) <> 0 Then rowd.c_usered = "NNN"
                                    rowd.c_usersp = C_userspTextBox.Text
                                    rowd.c_usercf = C_usercfTextBox.Text
                                    rowd.c_deptcode = C_deptcodeTextBox.Text
                                    rowd.c_mapcode = C_mapcodeTextBox.Text
                                    ' Only one invoice row is filled per order.
                                    Exit For
                                End If
                            Next
                            ' Discards any pending edit on the current billing row that the
                            ' text-box assignments above may have started.
                            BillingBindingSource.CancelEdit()
                            ' Once the matching order is processed, the master scan stops and the
                            ' next slot is taken.
                            Exit For
                        End If
                    End If
                Next
            End If
        Next
    End Sub
End Class
