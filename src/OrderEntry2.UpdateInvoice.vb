Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    '================================================================================
    'this is a sub to insert a invoice row in invoice table based on item deleted from grid 
    Private Sub SubUpdateInvoice()
        ' Typed as Object, so members such as c_invno and c_company are resolved at run time on
        ' the Invoice rows. Each assigned text is converted to its column's type then, and a value
        ' that cannot be converted throws.
        Dim l_rowDataview As Object
        Dim l_Order As DataTable = OrdersDataSet.Invoice
        Dim l_MDT As DataTable = OrdersDataSet.Master
        Dim l_record As DataRow
        '=========================================================================================================================================================
        Dim l_Inv As String = ""
        Dim l_address As String = ""
        Dim l_OpenBal As Decimal = 0.0
        ' Both balances are reset by TryParse for every matched invoice row. TryParse leaves 0
        ' when the text is not a number, so values never carry over from an earlier order.
        Dim l_TotalSales As Decimal = 0.0
        '=========================================================================================================================================================
        For l_Ctr = 50 To 99
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(l_Ctr)) = True Then
                ' Mid returns the whole entry when it is shorter than 8 characters, so "A1" gives
                ' "A1".
                l_Inv = Mid(vp_DeletedCodes(l_Ctr), 1, 8)
                For Each l_record In l_MDT.Rows
                    ' Deleted rows are skipped because reading their fields through Item throws.
                    If l_record.RowState <> DataRowState.Deleted Then
                        If l_record.Item("c_invno") = l_Inv Then
                            ' Example: an order with status "X", type "S", c_inhouse False and the
                            ' option flag at index 11 set passes. The same order with status "O"
                            ' is skipped. And does not short-circuit, so every field here is read
                            ' even when an earlier test already fails.
                            If l_record.Item("c_statcode") <> "O" And l_record.Item("c_typeorder") = "S" And l_record.Item("c_inhouse") = False And DeclareSystemVar.v_cWareHouseOpt(11) Then
                                'this will ensure that we inserting the correct record
                                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", l_Inv)
                                ' If the bound invoice number does not match, the form is showing
                                ' some other order. Exit For then leaves the Master scan and moves
                                ' on to the next slot instead of invoicing from the wrong
                                ' controls.
                                If C_invnoTextBox.Text <> l_Inv Then Exit For

                                ' The customer number comes from the order now shown in
                                ' C_custnoTextBox. That is why the Master position has to be set
                                ' before this line.
                                BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
                                ' DBNull.Value.ToString is an empty string, so each address field
                                ' that f_IsEnull reports is replaced by "" before it is trimmed
                                ' and joined below.
                                If ValidationUtilities.f_IsEnull(BillingC_companyTextBox.Text) = True Then
                                    BillingC_companyTextBox.Text = DBNull.Value.ToString
                                End If
                                If ValidationUtilities.f_IsEnull(BillingC_addr1TextBox.Text) = True Then
                                    BillingC_addr1TextBox.Text = DBNull.Value.ToString
                                End If
                                If ValidationUtilities.f_IsEnull(BillingC_addr2TextBox.Text) = True Then
                                    BillingC_addr2TextBox.Text = DBNull.Value.ToString
                                End If
                                If ValidationUtilities.f_IsEnull(BillingC_addr3TextBox.Text) = True Then
                                    BillingC_addr3TextBox.Text = DBNull.Value.ToString
                                End If
                                If ValidationUtilities.f_IsEnull(BillingC_addr4TextBox.Text) = True Then
                                    BillingC_addr4TextBox.Text = DBNull.Value.ToString
                                End If
                                If ValidationUtilities.f_IsEnull(BillingC_cityTextBox.Text) = True Then
                                    BillingC_cityTextBox.Text = DBNull.Value.ToString
                                End If
                                If ValidationUtilities.f_IsEnull(BillingC_stateTextBox.Text) = True Then
                                    BillingC_stateTextBox.Text = DBNull.Value.ToString
                                End If
                                If ValidationUtilities.f_IsEnull(BillingC_zipTextBox.Text) = True Then
                                    BillingC_zipTextBox.Text = DBNull.Value.ToString
                                End If
                                ' Example: addr1 "12 Main St", addr2 "", addr3 "Suite 4", addr4
                                ' "", city "Springfield", state "IL" and zip "62701" give "12 Main
                                ' St - Suite 4 - Springfield,IL 62701". Empty addr2 to addr4 are
                                ' left out. An empty addr1 still leads, so the text would then
                                ' begin with " - ".
                                l_address = Trim(BillingC_addr1TextBox.Text)
                                If Len(Trim(BillingC_addr2TextBox.Text)) <> 0 Then
                                    l_address = l_address & " - " & Trim(BillingC_addr2TextBox.Text)
                                End If
                                If Len(Trim(BillingC_addr3TextBox.Text)) <> 0 Then
                                    l_address = l_address & " - " & Trim(BillingC_addr3TextBox.Text)
                                End If
                                If Len(Trim(BillingC_addr4TextBox.Text)) <> 0 Then
                                    l_address = l_address & " - " & Trim(BillingC_addr4TextBox.Text)
                                End If
                                ' City, state and zip are always appended, even when empty. A
                                ' blank city therefore still adds " - ".
                                l_address = l_address & " - " & Trim(BillingC_cityTextBox.Text)
                                l_address = l_address & "," & Trim(BillingC_stateTextBox.Text)
                                l_address = l_address & " " & Trim(BillingC_zipTextBox.Text)
                                ' AddNew opens a new Invoice row, and EndEdit commits it into
                                ' OrdersDataSet.Invoice so the loop below can find it by number.
                                InvoiceBindingSource.AddNew()
                                InvC_invnoTextBox.Text = l_Inv
                                InvoiceBindingSource.EndEdit()

                                ' The first Invoice row carrying this number, in table order, is
                                ' the one filled. If an earlier row already has the same number,
                                ' it receives these values instead of the row just added.
                                For Each l_rowDataview In l_Order.Rows
                                    If l_rowDataview.c_invno = l_Inv Then
                                        l_rowDataview.c_company = BillingC_companyTextBox.Text
                                        l_rowDataview.c_address = l_address
                                        l_rowDataview.c_warehouse = C_warehouseTextBox.Text
                                        l_rowDataview.c_custno = C_custnoTextBox.Text
                                        l_rowDataview.c_shipno = C_shipnoTextBox.Text
                                        l_rowDataview.c_terms = C_termsComboBox.Text
                                        l_rowDataview.c_totsale = C_totsaleTextBox.Text
                                        l_rowDataview.c_ibal = C_ibalTextBox.Text
                                        l_rowDataview.c_colamt = C_colamtTextBox.Text
                                        l_rowDataview.c_discbal = C_discbalTextBox.Text
                                        l_rowDataview.c_discamt = C_discamtTextBox.Text
                                        l_rowDataview.c_sttax = C_sttaxTextBox.Text
                                        l_rowDataview.c_cttax = C_cttaxTextBox.Text
                                        l_rowDataview.c_cytax = C_cytaxTextBox.Text
                                        l_rowDataview.c_subtotal = C_subtotalTextBox.Text
                                        l_rowDataview.c_shipamt = C_shipamtTextBox.Text
                                        l_rowDataview.c_sltax = C_sltaxTextBox.Text
                                        l_rowDataview.c_ups1 = C_ups1TextBox.Text
                                        l_rowDataview.c_ups2 = C_ups2TextBox.Text
                                        l_rowDataview.c_ups3 = C_ups3TextBox.Text
                                        l_rowDataview.c_ups4 = C_ups4TextBox.Text
                                        l_rowDataview.c_ups5 = C_ups5TextBox.Text
                                        l_rowDataview.c_terrcode = C_terrcodeTextBox.Text
                                        l_rowDataview.c_shipvia = C_shipviaComboBox.Text
                                        ' CDate throws if the text box holds text that is not a
                                        ' date, including empty text. The same holds for the other
                                        ' CDate calls below.
                                        l_rowDataview.c_dteadded = CDate(C_dteaddedTextBox.Text)
                                        l_rowDataview.c_dteupdated = CDate(C_dteupdatedTextBox.Text)
                                        Decimal.TryParse(C_ibalTextBox.Text, l_OpenBal)
                                        Decimal.TryParse(C_totsaleTextBox.Text, l_TotalSales)
                                        ' Example: an open balance of 40.00 against total sales of
                                        ' 150.00 sets the closed date 20 years from now. An open
                                        ' balance of 150.00 against 150.00 leaves the closed date
                                        ' as the row had it.
                                        If l_OpenBal <> l_TotalSales Then
                                            l_rowDataview.c_dteclosed = DateTime.Now.AddYears(20)
                                        End If
                                        ' Runs after the 20-year assignment, so an order already
                                        ' coded "C" gets its closed date from the text box
                                        ' whatever the balances are.
                                        If C_statcodeTextBox.Text = "C" Then
                                            l_rowDataview.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                                        End If
                                        ' The date pickers supply their Value directly, so these
                                        ' three dates need no parsing.
                                        l_rowDataview.c_dteconfirm = C_dteconfirmDateTimePicker.Value
                                        l_rowDataview.c_dteship = C_dteshipDateTimePicker.Value
                                        l_rowDataview.c_dterequire = C_dterequireDateTimePicker.Value
                                        l_rowDataview.c_dtedue = CDate(C_dtedueTextBox.Text)
                                        l_rowDataview.c_ponum = C_ponumTextBox.Text
                                        ' CheckState stores 0 for unchecked, 1 for checked and 2
                                        ' for indeterminate in the three flag columns.
                                        l_rowDataview.c_cashdisc = C_cashdiscCheckBox.CheckState
                                        l_rowDataview.c_shipping = C_shippingCheckBox.CheckState
                                        l_rowDataview.c_salestax = C_salestaxCheckBox.CheckState
                                        l_rowDataview.c_typeorder = C_typeorderTextBox.Text
                                        l_rowDataview.c_statcode = C_statcodeTextBox.Text
                                        ' The zero-balance test comes after the status copy, so it
                                        ' overrides both the copied status and any closed date set
                                        ' above. Example: an open balance of "0.00" gives status
                                        ' "C" and the closed date from C_dteclosedTextBox.
                                        ' Open-balance text that is not a number also parses to 0
                                        ' and takes this branch.
                                        If l_OpenBal = 0.0 Then
                                            l_rowDataview.c_statcode = "C"
                                            l_rowDataview.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                                        End If
                                        l_rowDataview.c_cardid = C_cardidTextBox.Text
                                        l_rowDataview.c_comt1 = C_comt1TextBox.Text
                                        l_rowDataview.c_comt2 = C_comt2TextBox.Text
                                        l_rowDataview.c_comt3 = C_comt3TextBox.Text
                                        l_rowDataview.c_orderfrom = C_orderfromTextBox.Text
                                        l_rowDataview.c_route = C_routeTextBox.Text
                                        ' Every invoice row written here gets c_arcode "I" and
                                        ' c_closed "N", whatever the order's status.
                                        l_rowDataview.c_arcode = "I"
                                        l_rowDataview.c_discdays = C_discdaysTextBox.Text
                                        l_rowDataview.c_closed = "N"
                                        l_rowDataview.c_userct = C_userctTextBox.Text
                                        l_rowDataview.c_usered = C_useredTextBox.Text
                                        ' This later assignment replaces the text box value, so
                                        ' c_usered is stored as "NNN".
                                        l_rowDataview.c_usered = "NNN"
                                        l_rowDataview.c_usersp = C_userspTextBox.Text
                                        l_rowDataview.c_usercf = C_usercfTextBox.Text
                                        l_rowDataview.c_deptcode = C_deptcodeTextBox.Text
                                        l_rowDataview.c_mapcode = C_mapcodeTextBox.Text
                                        ' Only one invoice row is filled per invoice number.
                                        Exit For
                                    End If
                                Next
                                ' Cancels any pending edit on the current billing item, so the
                                ' blanking of null address fields done above is not committed to
                                ' the Billing row.
                                BillingBindingSource.CancelEdit()
                            End If
                            ' Reached for the first live Master row with this invoice number,
                            ' whether or not the order met the invoicing test. Any later Master
                            ' rows with the same number are not examined.
                            Exit For
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    '================================================================================
End Class
