Imports CustomReports

Partial Public Class PrtOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the PrintBatch table for every order code in v_cPrtOrderNumCodes. For each code it
    ''' reads the order header, formats the bill-to and ship-to addresses for v_cCountry, loads the
    ''' detail lines and writes one PrintBatch row per detail line for each requested copy. Finally
    ''' it copies the batch into OrdersDataSetClone, clears the working tables and sets up the email
    ''' subject, addresses and buttons. Print and Email stay disabled unless at least one row was
    ''' produced.
    ''' </summary>
    Private Sub LoadData2()

        ' With no order number there is nothing to load, so the method leaves before any field or
        ' button is reset.
        If f_IsStringEmpty(vp_OrderNo) = True Then
            Exit Sub
        End If

        ' Refresh repaints the labels straight away, because the long loop below keeps the form
        ' from painting until the method returns.
        m_Working.Text = "Working......."
        m_Working.Refresh()
        m_EmailInvMsg.Text = ""
        m_EmailInvMsg.Refresh()

        Dim v_ShipEmail As String = ""
        Dim v_BillEmail As String = ""

        ' Clear the recipients and disable Print, Email and the automate box, so a failed or empty
        ' load cannot leave the previous batch's addresses or enabled buttons behind. They are
        ' turned back on only at the end.
        vp_SendTo = ""
        vp_Sendcc = ""
        vp_SendBcc = ""
        vp_Company = ""
        m_BillEmail.Text = vp_SendTo
        m_ShipEmail.Text = vp_Sendcc
        m_Company.Text = vp_Company
        CmdPrint.Enabled = False
        CmdEmail.Enabled = False
        m_PrtAutoMateCheckBox.Enabled = False
        vp_IsChops = False

        p_ProGressBar(True, "Loading Batch Orders Data...", 2)

        ' DataSet.Clone copies the schema and not the data, so OrdersDataSetClone starts with
        ' empty tables shaped like OrdersDataSet. It receives the finished PrintBatch at the end.
        OrdersDataSetClone = OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        ' PrintBatch is emptied so the batch holds only the orders chosen in this run.
        OrdersDataSet.PrintBatch.Clear()

        ' Local aliases for the typed tables. The For Each loops below walk these tables after
        ' each FillBy call.
        Dim TableBilling As DataTable = CustomerDataSet.Billing

        Dim TableShipTo As DataTable = CustomerDataSet.ShipTo
        Dim TablePrintBatch As DataTable = OrdersDataSet.PrintBatch
        Dim TableMaster As DataTable = OrdersDataSet.Master
        Dim TableDetails As DataTable = OrdersDataSet.Details
        Dim TableDetailsClone As DataTable = OrdersDataSetClone.Tables("Details")

        Dim v_Use_PoShipTo As Boolean = False

        Dim TablePoShipTo As DataTable = InventoryDataSet.poShipTo

        ' For the order types matched by f_IsThisCharPresent("IS", ...), headers are read from the
        ' Invoice table instead of Master. The same test picks the adapter at 113 and skips the
        ' tax code at 189, so all three must stay in step.
        If f_IsThisCharPresent("IS", vp_OrdType) = True Then
            TableMaster = OrdersDataSet.Invoice
        End If

        ' A single pending PrintBatch row is filled field by field. After it is added at 761, a
        ' fresh row replaces it at 763, so each added row is a separate object.
        Dim NewRowPrintBatch As DataRow = OrdersDataSet.PrintBatch.NewRow

        p_ProGressBar(False, "Loading Batch Orders Data...", 1)

        ' PageCount runs across the whole batch, not per order. It numbers every PrintBatch row
        ' through c_keyid.
        Dim PageCount As Short = 0
        Dim v_Loaded As Boolean = False
        Dim v_SecRightInv As Boolean = False
        Dim v_InvNo As String = ""
        Dim v_PageCount As Short = 0
        Dim v_field6 As String = ""
        Dim v_Index As Short = 0

        Dim v_BillToCompany As String = ""
        Dim v_BillToAddr1 As String = ""
        Dim v_BillToAddr2 As String = ""
        Dim v_BillToAddr3 As String = ""
        Dim v_BillToAddr4 As String = ""
        Dim v_ShipToCompany As String = ""
        Dim v_ShipToAddr1 As String = ""
        Dim v_ShipToAddr2 As String = ""
        Dim v_ShipToAddr3 As String = ""
        Dim v_ShipToAddr4 As String = ""
        Dim v_ShipToLocPhone As String = ""
        Dim v_ShipToFax As String = ""
        Dim v_IBal As Decimal = 0.0
        Dim v_ColAmt As Decimal = 0.0
        Dim v_AmtDue As Decimal = 0.0
        Dim v_DtePayDue As DateTime = DateTime.Now
        Dim v_DiscDays As Short = 0
        Dim v_CustNo As String = ""
        Dim v_ShipNo As String = ""
        Dim v_Artcode As String = "1"
        Dim v_PoShipToCompany As String = ""
        Dim v_PoShipToAddr1 As String = ""
        Dim v_PoShipToAddr2 As String = ""
        Dim v_PoShipToAddr3 As String = ""
        Dim v_PoShipToAddr4 As String = ""

        Dim v_ShipToIsManual As Boolean = False

        ' At most 50 order codes are read. The list ends at the first empty entry or at an entry
        ' starting with "PrintAll".
        For PrtOrdCodeIdx = 0 To 49

            If f_IsStringEmpty(v_cPrtOrderNumCodes(PrtOrdCodeIdx)) = True Then
                Exit For
            End If

            If Mid(v_cPrtOrderNumCodes(PrtOrdCodeIdx), 1, 8) = "PrintAll" Then
                Exit For
            End If

            ' The first eight characters of a code are the invoice number. Character 13 is the
            ' number of copies. For a code "12345678xxxx3", v_InvNo is "12345678" and v_PageCount
            ' is 3.
            v_InvNo = Mid(v_cPrtOrderNumCodes(PrtOrdCodeIdx), 1, 8)

            ' Short.TryParse sets v_PageCount to 0 when character 13 is not a digit. The copy loop
            ' at 565 then runs zero times, and that order adds no rows.
            Short.TryParse(Mid(v_cPrtOrderNumCodes(PrtOrdCodeIdx), 13, 1), v_PageCount)

            ' Loads the header for this invoice into whichever table TableMaster points at. The
            ' loop below then scans that table for the matching invoice number.
            If f_IsThisCharPresent("IS", vp_OrdType) = True Then
                InvoiceTableAdapter.FillByInvNo(OrdersDataSet.Invoice, v_InvNo)
            Else
                MasterTableAdapter.FillByInvNo(OrdersDataSet.Master, v_InvNo)
            End If

            ' Reset for each order, so a manual ship-to on one order does not carry over to the
            ' next.
            v_ShipToIsManual = False
            v_BillToCompany = "" : v_BillToAddr1 = "" : v_BillToAddr2 = "" : v_BillToAddr3 = "" : v_BillToAddr4 = ""
            v_ShipToCompany = "" : v_ShipToAddr1 = "" : v_ShipToAddr2 = "" : v_ShipToAddr3 = "" : v_ShipToAddr4 = ""
            v_ShipToLocPhone = "" : v_ShipToFax = ""

            For Each row As DataRow In TableMaster.Rows
                If row!c_invno = v_InvNo Then

                    ' This marker text in c_address means the ship-to is kept as a PO ship-to
                    ' record rather than a ShipTo record. It triggers the lookup at 510.
                    If Trim(row!c_address) = "***Manual ShipTo Address***" Then
                        v_ShipToIsManual = True
                    End If

                    ' The customer and ship-to numbers drive the Billing and ShipTo fills further
                    ' down.
                    v_CustNo = row!c_custno
                    v_ShipNo = row!c_shipno

                    ' Builds a four-digit key from the running row count. With PageCount = 6,
                    ' v_field6 becomes "00007", v_Index is 5, and Mid(v_field6, 2, 4) gives
                    ' "0007". Only the last four digits are kept, so 12346 gives "2346".
                    v_field6 = CStr(PageCount + 1)

                    v_field6 = "0000" & Trim(v_field6)

                    v_Index = Len(Trim(v_field6))

                    PageCount = PageCount + 1

                    NewRowPrintBatch!c_keyid = Mid(v_field6, v_Index - 3, 4)
                    NewRowPrintBatch!c_invno = row!c_invno
                    ' "ZNULL" is the placeholder for an empty address field throughout this code.
                    ' These values are overwritten with the real addresses at 552 before any row
                    ' is added.
                    NewRowPrintBatch!c_bcompany = "ZNULL"
                    NewRowPrintBatch!c_baddr1 = "ZNULL"
                    NewRowPrintBatch!c_baddr2 = "ZNULL"
                    NewRowPrintBatch!c_baddr3 = "ZNULL"
                    NewRowPrintBatch!c_baddr4 = "ZNULL"
                    NewRowPrintBatch!c_scompany = "ZNULL"
                    NewRowPrintBatch!c_saddr1 = "ZNULL"
                    NewRowPrintBatch!c_saddr2 = "ZNULL"
                    NewRowPrintBatch!c_saddr3 = "ZNULL"
                    NewRowPrintBatch!c_saddr4 = "ZNULL"
                    NewRowPrintBatch!c_phone1 = ""
                    NewRowPrintBatch!c_phone2 = ""
                    NewRowPrintBatch!c_warehouse = row!c_warehouse
                    NewRowPrintBatch!c_custno = row!c_custno
                    NewRowPrintBatch!c_shipno = row!c_shipno
                    ' Skips the first four characters of c_terms and keeps at most the next 26.
                    NewRowPrintBatch!c_terms = Mid(row!c_terms, 5, 26)

                    'Get (c_amtdue) This is the Account Current Balance Amount Due Column.
                    '-----------------------------------------------------------------------
                    Decimal.TryParse(row!c_ibal, v_IBal)

                    'Get (c_colamt) This is the "Col Amt" column on screens.
                    '-------------------------------------------------------
                    Decimal.TryParse(row!c_colamt, v_ColAmt)

                    'Get (c_balpluscol) This Amount is the sum of both (c_amtdue) and (c_colamt).
                    '----------------------------------------------------------------------------
                    v_AmtDue = v_IBal + v_ColAmt

                    ' The printed balance is the sum of the two parsed amounts. For example, 120.5
                    ' + 30 gives "150.50". The "N2" format uses the current culture's separators,
                    ' so 1234.5 prints as "1,234.50" under a US culture. A value that does not
                    ' parse counts as 0.
                    NewRowPrintBatch!c_ibalpluscol = v_AmtDue.ToString("N2")
                    NewRowPrintBatch!c_colamt = row!c_colamt

                    NewRowPrintBatch!c_discbal = row!c_discbal
                    NewRowPrintBatch!c_discamt = row!c_discamt
                    NewRowPrintBatch!c_subtotal = row!c_subtotal
                    NewRowPrintBatch!c_shipamt = row!c_shipamt
                    NewRowPrintBatch!c_sltax = row!c_sltax
                    NewRowPrintBatch!c_ups1 = row!c_ups1
                    NewRowPrintBatch!c_ups2 = row!c_ups2
                    NewRowPrintBatch!c_ups3 = row!c_ups3
                    NewRowPrintBatch!c_ups4 = row!c_ups4
                    NewRowPrintBatch!c_ups5 = row!c_ups5

                    NewRowPrintBatch!c_terrcode = ""
                    If IsDBNull(row!c_terrcode) = False Then
                        NewRowPrintBatch!c_terrcode = row!c_terrcode
                    End If
                    NewRowPrintBatch!c_taxcode = ""
                    ' The tax code is copied only for order types outside the "IS" test. The
                    ' Invoice-based types always print an empty tax code.
                    If f_IsThisCharPresent("IS", vp_OrdType) = False Then
                        If IsDBNull(row!c_taxcode) = False Then
                            NewRowPrintBatch!c_taxcode = row!c_taxcode
                        End If
                    End If
                    NewRowPrintBatch!c_shipvia = row!c_shipvia


                    NewRowPrintBatch!c_dteadded = row!c_dteadded
                    ' For type "C" orders the confirm date is printed in the ship-date column. All
                    ' other types use c_dteship.
                    If row!c_typeorder = "C" Then
                        NewRowPrintBatch!c_dteship = row!c_dteconfirm
                    Else
                        NewRowPrintBatch!c_dteship = row!c_dteship
                    End If
                    NewRowPrintBatch!c_dtedue = row!c_dtedue

                    ' The discount date is the printed ship date plus c_discdays. For example, a
                    ' ship date of the 1st with 10 discount days gives the 11th. f_ReturnStrDate
                    ' leaves its text form in v_StrToDayDate, which is read on the next line.
                    v_DtePayDue = NewRowPrintBatch!c_dteship

                    Short.TryParse(row!c_discdays, v_DiscDays)
                    v_DtePayDue = v_DtePayDue.AddDays(v_DiscDays)
                    f_ReturnStrDate(False, v_DtePayDue)
                    NewRowPrintBatch!c_dtedisc = v_StrToDayDate

                    NewRowPrintBatch!c_ponum = ""
                    If IsDBNull(row!c_ponum) = False Then
                        NewRowPrintBatch!c_ponum = row!c_ponum
                    End If
                    NewRowPrintBatch!c_typeorder = row!c_typeorder


                    NewRowPrintBatch!c_comt1 = ""
                    If IsDBNull(row!c_comt1) = False Then
                        NewRowPrintBatch!c_comt1 = row!c_comt1
                    End If
                    NewRowPrintBatch!c_comt2 = ""
                    If IsDBNull(row!c_comt2) = False Then
                        NewRowPrintBatch!c_comt2 = row!c_comt2
                    End If
                    NewRowPrintBatch!c_comt3 = ""
                    If IsDBNull(row!c_comt3) = False Then
                        NewRowPrintBatch!c_comt3 = row!c_comt3
                    End If


                    NewRowPrintBatch!c_contact = ""
                    If IsDBNull(row!c_orderfrom) = False Then
                        NewRowPrintBatch!c_contact = Trim(row!c_orderfrom)
                    End If
                    NewRowPrintBatch!c_route = ""
                    If IsDBNull(row!c_route) = False Then
                        NewRowPrintBatch!c_route = row!c_route
                    End If
                    NewRowPrintBatch!c_arcode = "1"
                    NewRowPrintBatch!c_userct = ""
                    If IsDBNull(row!c_userct) = False Then
                        NewRowPrintBatch!c_userct = row!c_userct
                    End If
                    NewRowPrintBatch!c_userct = ""
                    If IsDBNull(row!c_usercf) = False Then
                        NewRowPrintBatch!c_userct = row!c_usercf
                    End If
                    NewRowPrintBatch!c_deptcode = ""
                    If IsDBNull(row!c_deptcode) = False Then
                        NewRowPrintBatch!c_deptcode = row!c_deptcode
                    End If
                    NewRowPrintBatch!c_mapcode = ""
                    If IsDBNull(row!c_mapcode) = False Then
                        NewRowPrintBatch!c_mapcode = row!c_mapcode
                    End If
                    NewRowPrintBatch!c_spare1 = "na"
                    NewRowPrintBatch!c_spare1 = ""
                    If IsDBNull(row!c_userct) = False Then
                        NewRowPrintBatch!c_spare1 = Trim(row!c_userct)
                    End If
                    NewRowPrintBatch!c_spare2 = False
                    NewRowPrintBatch!c_spare3 = "0.00"

                    ' Loads this customer's billing record. Only the first row whose c_custno
                    ' matches is used, because of the Exit For at 381.
                    BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, v_CustNo)

                    For Each customerRow In TableBilling.Rows
                        If customerRow.c_custno = v_CustNo Then
                            v_Loaded = True
                            ' The Do While loop works as a block that can be left early. v_Loaded
                            ' is set False at once, so the body runs one time, and each Exit Do
                            ' jumps to the copy-out at 373.
                            Do While v_Loaded = True
                                v_Loaded = False
                                ' Puts the city, state and zip line into the first address line
                                ' after addr1 that is still "ZNULL". Later lines are set to
                                ' "ZNULL". If addr2 and addr3 are both filled, the city line goes
                                ' into addr4. A zip of "ZNULL" adds no city line. Any country not
                                ' listed leaves the address as stored.
                                Select Case v_cCountry
                                    Case Is = "United States"
                                        If Trim(customerRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If
                                        If Trim(customerRow.c_addr2) = "ZNULL" Then
                                            ' US style uses a comma and a two-letter state. City
                                            ' "Dayton", state "OHIO", zip "45402" gives "Dayton,
                                            ' OH 45402".
                                            customerRow.c_addr2 = Trim(customerRow.c_city) & ", " & Mid(customerRow.c_state, 1, 2) & " " & customerRow.c_zip
                                            customerRow.c_addr3 = "ZNULL"
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        ' This writes into the Billing DataRow itself, so the
                                        ' formatted line is read back from the row at 373.
                                        If Trim(customerRow.c_addr3) = "ZNULL" Then
                                            customerRow.c_addr3 = Trim(customerRow.c_city) & ", " & Mid(customerRow.c_state, 1, 2) & " " & customerRow.c_zip
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        customerRow.c_addr4 = Trim(customerRow.c_city) & ", " & Mid(customerRow.c_state, 1, 2) & " " & customerRow.c_zip
                                        Exit Do

                                    Case Is = "Canada"
                                        If Trim(customerRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If
                                        If Trim(customerRow.c_addr2) = "ZNULL" Then
                                            ' Canada uses the same layout as the US, but with no
                                            ' comma after the city.
                                            customerRow.c_addr2 = Trim(customerRow.c_city) & " " & Mid(customerRow.c_state, 1, 2) & " " & customerRow.c_zip
                                            customerRow.c_addr3 = "ZNULL"
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        If Trim(customerRow.c_addr3) = "ZNULL" Then
                                            customerRow.c_addr3 = Trim(customerRow.c_city) & " " & Mid(customerRow.c_state, 1, 2) & " " & customerRow.c_zip
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        customerRow.c_addr4 = Trim(customerRow.c_city) & " " & Mid(customerRow.c_state, 1, 2) & " " & customerRow.c_zip
                                        Exit Do

                                    Case Is = "Australia"
                                        If Trim(customerRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If

                                        ' Australian states keep their first three letters, for
                                        ' example "NSW" or "VIC". Codes starting with "SA", "NT"
                                        ' or "WA" are cut to those two letters, so "SA " prints as
                                        ' "SA".
                                        Dim v_BillToState As String = Mid(customerRow.c_state, 1, 3)
                                        If Mid(customerRow.c_state, 1, 2) = "SA" Then
                                            v_BillToState = "SA"
                                        Else
                                            If Mid(customerRow.c_state, 1, 2) = "NT" Then
                                                v_BillToState = "NT"
                                            Else
                                                If Mid(customerRow.c_state, 1, 2) = "WA" Then
                                                    v_BillToState = "WA"
                                                End If
                                            End If
                                        End If

                                        If Trim(customerRow.c_addr2) = "ZNULL" Then
                                            customerRow.c_addr2 = Trim(customerRow.c_city) & " " & Trim(v_BillToState) & " " & customerRow.c_zip
                                            customerRow.c_addr3 = "ZNULL"
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        If Trim(customerRow.c_addr3) = "ZNULL" Then
                                            customerRow.c_addr3 = Trim(customerRow.c_city) & " " & Trim(v_BillToState) & " " & customerRow.c_zip
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        customerRow.c_addr4 = Trim(customerRow.c_city) & " " & Trim(v_BillToState) & " " & customerRow.c_zip

                                        Exit Do

                                    Case Is = "United Kingdom"
                                        If Trim(customerRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If

                                        If Trim(customerRow.c_addr2) = "ZNULL" Then
                                            ' UK addresses keep the whole trimmed state text
                                            ' instead of an abbreviation.
                                            customerRow.c_addr2 = Trim(customerRow.c_city) & " " & Trim(customerRow.c_state) & " " & customerRow.c_zip
                                            customerRow.c_addr3 = "ZNULL"
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        If Trim(customerRow.c_addr3) = "ZNULL" Then
                                            customerRow.c_addr3 = Trim(customerRow.c_city) & " " & Trim(customerRow.c_state) & " " & customerRow.c_zip
                                            customerRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        customerRow.c_addr4 = Trim(customerRow.c_city) & " " & Trim(customerRow.c_state) & " " & customerRow.c_zip
                                        Exit Do

                                    Case Else
                                End Select
                            Loop
                            ' The billing phone and fax are the defaults. The ship-to record
                            ' replaces them below only when it has non-"ZNULL" values.
                            v_BillToCompany = customerRow.c_company
                            v_BillToAddr1 = customerRow.c_addr1
                            v_BillToAddr2 = customerRow.c_addr2
                            v_BillToAddr3 = customerRow.c_addr3
                            v_BillToAddr4 = customerRow.c_addr4
                            v_ShipToLocPhone = customerRow.c_locphone
                            v_ShipToFax = customerRow.c_mobilephone
                            v_ShipToFax = customerRow.c_locfaxphone
                            If Not f_IsEnull(customerRow!c_email) Then v_BillEmail = Trim(customerRow!c_email)
                            Exit For
                        End If
                    Next


                    ' Loads the ship-to record for this order. Only the first row whose c_shipno
                    ' matches is used.
                    ShipToTableAdapter.FillByShipNo(CustomerDataSet.ShipTo, v_ShipNo)

                    For Each shipToRow In TableShipTo.Rows
                        If shipToRow.c_shipno = v_ShipNo Then
                            v_Loaded = True
                            Do While v_Loaded = True
                                v_Loaded = False
                                Select Case v_cCountry
                                    Case Is = "United States"
                                        If Trim(shipToRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If
                                        ' Unlike the billing block, when addr2 is empty the US and
                                        ' Canada cases move the stored addr4 down into addr3, and
                                        ' when addr3 is empty they leave addr4 as stored.
                                        ' Australia and the UK clear the later lines the same way
                                        ' billing does.
                                        If Trim(shipToRow.c_addr2) = "ZNULL" Then
                                            shipToRow.c_addr2 = Trim(shipToRow.c_city) & ", " & Mid(shipToRow.c_state, 1, 2) & " " & shipToRow.c_zip
                                            shipToRow.c_addr3 = shipToRow.c_addr4
                                            shipToRow.c_addr4 = "ZNULL"

                                            Exit Do
                                        End If

                                        If Trim(shipToRow.c_addr3) = "ZNULL" Then
                                            shipToRow.c_addr3 = Trim(shipToRow.c_city) & ", " & Mid(shipToRow.c_state, 1, 2) & " " & shipToRow.c_zip
                                            Exit Do
                                        End If

                                        shipToRow.c_addr4 = Trim(shipToRow.c_city) & ", " & Mid(shipToRow.c_state, 1, 2) & " " & shipToRow.c_zip

                                        Exit Do

                                    Case Is = "Canada"
                                        If Trim(shipToRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If

                                        If Trim(shipToRow.c_addr2) = "ZNULL" Then
                                            shipToRow.c_addr2 = Trim(shipToRow.c_city) & " " & Mid(shipToRow.c_state, 1, 2) & " " & shipToRow.c_zip
                                            shipToRow.c_addr3 = shipToRow.c_addr4
                                            shipToRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        If Trim(shipToRow.c_addr3) = "ZNULL" Then
                                            shipToRow.c_addr3 = Trim(shipToRow.c_city) & " " & Mid(shipToRow.c_state, 1, 2) & " " & shipToRow.c_zip
                                            Exit Do
                                        End If

                                        shipToRow.c_addr4 = Trim(shipToRow.c_city) & " " & Mid(shipToRow.c_state, 1, 2) & " " & shipToRow.c_zip

                                        Exit Do

                                    Case Is = "Australia"
                                        If Trim(shipToRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If
                                        Dim v_ShipToState As String = Mid(shipToRow.c_state, 1, 3)
                                        If Mid(shipToRow.c_state, 1, 2) = "SA" Then
                                            v_ShipToState = "SA"
                                        Else
                                            If Mid(shipToRow.c_state, 1, 2) = "NT" Then
                                                v_ShipToState = "NT"
                                            Else
                                                If Mid(shipToRow.c_state, 1, 2) = "WA" Then
                                                    v_ShipToState = "WA"
                                                End If
                                            End If
                                        End If

                                        If Trim(shipToRow.c_addr2) = "ZNULL" Then
                                            shipToRow.c_addr2 = Trim(shipToRow.c_city) & " " & Trim(v_ShipToState) & " " & shipToRow.c_zip
                                            shipToRow.c_addr3 = "ZNULL"
                                            shipToRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        If Trim(shipToRow.c_addr3) = "ZNULL" Then
                                            shipToRow.c_addr3 = Trim(shipToRow.c_city) & " " & Trim(v_ShipToState) & " " & shipToRow.c_zip
                                            shipToRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        shipToRow.c_addr4 = Trim(shipToRow.c_city) & " " & Trim(v_ShipToState) & " " & shipToRow.c_zip
                                        Exit Do

                                    Case Is = "United Kingdom"
                                        If Trim(shipToRow.c_zip) = "ZNULL" Then
                                            Exit Do
                                        End If
                                        If Trim(shipToRow.c_addr2) = "ZNULL" Then
                                            shipToRow.c_addr2 = Trim(shipToRow.c_city) & " " & Trim(shipToRow.c_state) & " " & shipToRow.c_zip
                                            shipToRow.c_addr3 = "ZNULL"
                                            shipToRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        If Trim(shipToRow.c_addr3) = "ZNULL" Then
                                            shipToRow.c_addr3 = Trim(shipToRow.c_city) & " " & Trim(shipToRow.c_state) & " " & shipToRow.c_zip
                                            shipToRow.c_addr4 = "ZNULL"
                                            Exit Do
                                        End If

                                        shipToRow.c_addr4 = Trim(shipToRow.c_city) & " " & Trim(shipToRow.c_state) & " " & shipToRow.c_zip
                                        Exit Do

                                    Case Else
                                End Select
                            Loop
                            v_ShipToCompany = shipToRow.c_company
                            v_ShipToAddr1 = shipToRow.c_addr1
                            v_ShipToAddr2 = shipToRow.c_addr2
                            v_ShipToAddr3 = shipToRow.c_addr3
                            v_ShipToAddr4 = shipToRow.c_addr4
                            If Not f_IsEnull(shipToRow!c_email) Then v_ShipEmail = Trim(shipToRow!c_email)

                            ' A ship-to phone of "ZNULL" keeps the billing phone from 378.
                            If Trim(shipToRow.c_locphone) <> "ZNULL" Then
                                v_ShipToLocPhone = shipToRow.c_locphone
                            End If

                            ' A ship-to fax of "ZNULL" exits without assigning it, so the billing
                            ' fax from 380 stays in v_ShipToFax.
                            If Trim(shipToRow.c_locfaxphone) = "ZNULL" Then
                                Exit For
                            End If
                            v_ShipToFax = shipToRow.c_locfaxphone
                            Exit For
                        End If
                    Next

                    ' For a manual ship-to, the address comes from the PO ship-to table, looked up
                    ' by invoice number with type "S". The placeholders stay "ZNULL" for any
                    ' address column that is DBNull.
                    If v_ShipToIsManual = True Then
                        v_PoShipToCompany = "ZNULL"
                        v_PoShipToAddr1 = "ZNULL"
                        v_PoShipToAddr2 = "ZNULL"
                        v_PoShipToAddr3 = "ZNULL"
                        v_PoShipToAddr4 = "ZNULL"
                        v_Use_PoShipTo = False
                        PoShipToTableAdapter.FillByInvNo(InventoryDataSet.poShipTo, v_InvNo, "S")
                        For Each poRow As DataRow In TablePoShipTo.Rows
                            If poRow!c_ponum = v_InvNo And Not poRow!c_statcode = "D" Then
                                If IsDBNull(poRow!c_addr1) = False Then
                                    v_PoShipToCompany = poRow!c_addr1
                                End If
                                If IsDBNull(poRow!c_addr2) = False Then
                                    v_PoShipToAddr1 = poRow!c_addr2
                                End If
                                If IsDBNull(poRow!c_addr3) = False Then
                                    v_PoShipToAddr2 = poRow!c_addr3
                                End If
                                If IsDBNull(poRow!c_addr4) = False Then
                                    v_PoShipToAddr3 = poRow!c_addr4
                                End If
                                v_Use_PoShipTo = True
                                Exit For
                            End If
                        Next

                        If v_Use_PoShipTo = True Then
                            v_ShipToCompany = Trim(v_PoShipToCompany)
                            v_ShipToAddr1 = Trim(v_PoShipToAddr1)
                            v_ShipToAddr2 = Trim(v_PoShipToAddr2)
                            v_ShipToAddr3 = Trim(v_PoShipToAddr3)
                            v_ShipToAddr4 = v_PoShipToAddr4
                        End If
                    End If

                    ' Loads and sorts the detail lines. The copy loop below reads TableDetails in
                    ' the order SortDetails leaves it.
                    DetailsTableAdapter.FillByInvNo(OrdersDataSet.Details, v_InvNo)

                    SortDetails()

                    ' True here means the pending row already holds this order's header fields, so
                    ' the first detail row skips the header copy at 591.
                    v_Loaded = True

                    ' Replaces the "ZNULL" placeholders set at 141 with the resolved bill-to and
                    ' ship-to values.
                    NewRowPrintBatch!c_bcompany = v_BillToCompany
                    NewRowPrintBatch!c_baddr1 = v_BillToAddr1
                    NewRowPrintBatch!c_baddr2 = v_BillToAddr2
                    NewRowPrintBatch!c_baddr3 = v_BillToAddr3
                    NewRowPrintBatch!c_baddr4 = v_BillToAddr4
                    NewRowPrintBatch!c_scompany = v_ShipToCompany
                    NewRowPrintBatch!c_saddr1 = v_ShipToAddr1
                    NewRowPrintBatch!c_saddr2 = v_ShipToAddr2
                    NewRowPrintBatch!c_saddr3 = v_ShipToAddr3
                    NewRowPrintBatch!c_saddr4 = v_ShipToAddr4
                    NewRowPrintBatch!c_phone1 = v_ShipToLocPhone
                    NewRowPrintBatch!c_phone2 = v_ShipToFax

                    For I As Short = 1 To v_PageCount
                        ' v_Artcode is "1" on the first detail row of each copy and "2" on every
                        ' later row, so each copy's first line can be told apart.
                        v_Artcode = "1"
                        For Each detailRow As DataRow In TableDetails.Rows
                            If detailRow.Item("c_invno") = v_InvNo Then

                                NewRowPrintBatch!c_groupid = v_InvNo & "0" & I
                                ' Copies 1 to 9 get page letters A to I. Because the copy count
                                ' comes from a single digit at 111, that range covers every count
                                ' it can hold.
                                Select Case I
                                    Case Is = 1
                                        NewRowPrintBatch!c_pageid = "A"
                                    Case Is = 2
                                        NewRowPrintBatch!c_pageid = "B"
                                    Case Is = 3
                                        NewRowPrintBatch!c_pageid = "C"
                                    Case Is = 4
                                        NewRowPrintBatch!c_pageid = "D"
                                    Case Is = 5
                                        NewRowPrintBatch!c_pageid = "E"
                                    Case Is = 6
                                        NewRowPrintBatch!c_pageid = "F"
                                    Case Is = 7
                                        NewRowPrintBatch!c_pageid = "G"
                                    Case Is = 8
                                        NewRowPrintBatch!c_pageid = "H"
                                    Case Is = 9
                                        NewRowPrintBatch!c_pageid = "I"
                                End Select
                                ' After a row has been added, a new pending row is blank. Every
                                ' later detail row gets a fresh key from the same counter and a
                                ' full copy of the header and address fields before its item
                                ' fields are set.
                                If v_Loaded = False Then


                                    v_field6 = CStr(PageCount + 1)

                                    v_field6 = "0000" & Trim(v_field6)

                                    v_Index = Len(Trim(v_field6))

                                    PageCount = PageCount + 1

                                    NewRowPrintBatch!c_keyid = Mid(v_field6, v_Index - 3, 4)
                                    ' The header values are re-read from the current header row,
                                    ' so every detail row carries the same order totals, dates and
                                    ' comments.
                                    NewRowPrintBatch!c_invno = row!c_invno

                                    NewRowPrintBatch!c_bcompany = v_BillToCompany
                                    NewRowPrintBatch!c_baddr1 = v_BillToAddr1
                                    NewRowPrintBatch!c_baddr2 = v_BillToAddr2
                                    NewRowPrintBatch!c_baddr3 = v_BillToAddr3
                                    NewRowPrintBatch!c_baddr4 = v_BillToAddr4
                                    NewRowPrintBatch!c_scompany = v_ShipToCompany
                                    NewRowPrintBatch!c_saddr1 = v_ShipToAddr1
                                    NewRowPrintBatch!c_saddr2 = v_ShipToAddr2
                                    NewRowPrintBatch!c_saddr3 = v_ShipToAddr3
                                    NewRowPrintBatch!c_saddr4 = v_ShipToAddr4
                                    NewRowPrintBatch!c_phone1 = v_ShipToLocPhone
                                    NewRowPrintBatch!c_phone2 = v_ShipToFax
                                    NewRowPrintBatch!c_warehouse = row!c_warehouse
                                    NewRowPrintBatch!c_custno = row!c_custno
                                    NewRowPrintBatch!c_shipno = row!c_shipno
                                    NewRowPrintBatch!c_terms = Mid(row!c_terms, 5, 26)
                                    'Get (c_amtdue) This is the Account Current Balance Amount Due Column.
                                    '-----------------------------------------------------------------------
                                    Decimal.TryParse(row!c_ibal, v_IBal)

                                    'Get (c_colamt) This is the "Col Amt" column on screens.
                                    '-------------------------------------------------------
                                    Decimal.TryParse(row!c_colamt, v_ColAmt)

                                    'Get (c_balpluscol) This Amount is the sum of both (c_amtdue) and (c_colamt).
                                    '----------------------------------------------------------------------------
                                    v_AmtDue = v_IBal + v_ColAmt

                                    NewRowPrintBatch!c_ibalpluscol = v_AmtDue.ToString("N2")
                                    NewRowPrintBatch!c_colamt = row!c_colamt

                                    NewRowPrintBatch!c_discbal = row!c_discbal
                                    NewRowPrintBatch!c_discamt = row!c_discamt
                                    NewRowPrintBatch!c_subtotal = row!c_subtotal
                                    NewRowPrintBatch!c_shipamt = row!c_shipamt
                                    NewRowPrintBatch!c_sltax = row!c_sltax
                                    NewRowPrintBatch!c_ups1 = row!c_ups1
                                    NewRowPrintBatch!c_ups2 = row!c_ups2
                                    NewRowPrintBatch!c_ups3 = row!c_ups3
                                    NewRowPrintBatch!c_ups4 = row!c_ups4
                                    NewRowPrintBatch!c_ups5 = row!c_ups5

                                    NewRowPrintBatch!c_terrcode = ""
                                    If IsDBNull(row!c_terrcode) = False Then
                                        NewRowPrintBatch!c_terrcode = row!c_terrcode
                                    End If
                                    NewRowPrintBatch!c_taxcode = ""
                                    If f_IsThisCharPresent("IS", vp_OrdType) = False Then
                                        If IsDBNull(row!c_taxcode) = False Then
                                            NewRowPrintBatch!c_taxcode = row!c_taxcode
                                        End If
                                    End If
                                    NewRowPrintBatch!c_shipvia = row!c_shipvia


                                    NewRowPrintBatch!c_dteadded = row!c_dteadded
                                    If row!c_typeorder = "C" Then
                                        NewRowPrintBatch!c_dteship = row!c_dteconfirm
                                    Else
                                        NewRowPrintBatch!c_dteship = row!c_dteship
                                    End If
                                    NewRowPrintBatch!c_dtedue = row!c_dtedue


                                    ' Reuses the discount date worked out at 208 for this order.
                                    f_ReturnStrDate(False, v_DtePayDue)
                                    NewRowPrintBatch!c_dtedisc = v_StrToDayDate

                                    NewRowPrintBatch!c_ponum = ""
                                    If IsDBNull(row!c_ponum) = False Then
                                        NewRowPrintBatch!c_ponum = row!c_ponum
                                    End If
                                    NewRowPrintBatch!c_typeorder = row!c_typeorder


                                    NewRowPrintBatch!c_comt1 = ""
                                    If IsDBNull(row!c_comt1) = False Then
                                        NewRowPrintBatch!c_comt1 = row!c_comt1
                                    End If
                                    NewRowPrintBatch!c_comt2 = ""
                                    If IsDBNull(row!c_comt2) = False Then
                                        NewRowPrintBatch!c_comt2 = row!c_comt2
                                    End If
                                    NewRowPrintBatch!c_comt3 = ""
                                    If IsDBNull(row!c_comt3) = False Then
                                        NewRowPrintBatch!c_comt3 = row!c_comt3
                                    End If

                                    NewRowPrintBatch!c_contact = ""
                                    If IsDBNull(row!c_orderfrom) = False Then
                                        NewRowPrintBatch!c_contact = Trim(row!c_orderfrom)
                                    End If
                                    NewRowPrintBatch!c_route = ""
                                    If IsDBNull(row!c_route) = False Then
                                        NewRowPrintBatch!c_route = row!c_route
                                    End If
                                    NewRowPrintBatch!c_userct = ""
                                    If IsDBNull(row!c_usercf) = False Then
                                        NewRowPrintBatch!c_userct = row!c_usercf
                                    End If
                                    NewRowPrintBatch!c_deptcode = ""
                                    If IsDBNull(row!c_deptcode) = False Then
                                        NewRowPrintBatch!c_deptcode = row!c_deptcode
                                    End If
                                    NewRowPrintBatch!c_mapcode = ""
                                    If IsDBNull(row!c_mapcode) = False Then
                                        NewRowPrintBatch!c_mapcode = row!c_mapcode
                                    End If
                                    NewRowPrintBatch!c_spare1 = "na"
                                    NewRowPrintBatch!c_spare1 = ""
                                    If IsDBNull(row!c_userct) = False Then
                                        NewRowPrintBatch!c_spare1 = Trim(row!c_userct)
                                    End If
                                    NewRowPrintBatch!c_spare2 = False
                                    NewRowPrintBatch!c_spare3 = "0.00"
                                End If
                                ' From here on, each further detail row, including the first row
                                ' of later copies, takes the header-copy branch above.
                                v_Loaded = False
                                NewRowPrintBatch!c_arcode = v_Artcode
                                v_Artcode = "2"
                                ' Item fields come from the detail row. The optional text fields
                                ' fall back to an empty string when the column is DBNull.
                                NewRowPrintBatch!c_ditemno = detailRow.Item("c_itemno")
                                NewRowPrintBatch!c_ddescrip = ""
                                If IsDBNull(detailRow.Item("c_descrip")) = False Then
                                    NewRowPrintBatch!c_ddescrip = detailRow.Item("c_descrip")
                                End If
                                NewRowPrintBatch!c_dqtyord = detailRow.Item("c_qtyord")
                                NewRowPrintBatch!c_dqtyship = detailRow.Item("c_qtyship")
                                NewRowPrintBatch!c_dqtyback = detailRow.Item("c_qtyback")
                                NewRowPrintBatch!c_dchopsize = ""
                                If IsDBNull(detailRow.Item("c_chopsize")) = False Then
                                    NewRowPrintBatch!c_dchopsize = detailRow.Item("c_chopsize")
                                End If
                                NewRowPrintBatch!c_dfootage = detailRow.Item("c_footage")
                                NewRowPrintBatch!c_dfootage2 = detailRow.Item("c_footage2")
                                NewRowPrintBatch!c_duom = ""
                                If IsDBNull(detailRow.Item("c_uom")) = False Then
                                    NewRowPrintBatch!c_duom = detailRow.Item("c_uom")
                                End If
                                NewRowPrintBatch!c_dclass = detailRow.Item("c_class")
                                NewRowPrintBatch!c_dtype = detailRow.Item("c_type")
                                NewRowPrintBatch!c_dtypesale = detailRow.Item("c_typesale")
                                NewRowPrintBatch!c_drunitprice = detailRow.Item("c_runitprice")
                                NewRowPrintBatch!c_dfunitprice = detailRow.Item("c_funitprice")
                                NewRowPrintBatch!c_dtotprice = detailRow.Item("c_totprice")
                                NewRowPrintBatch!c_dsubtotal = detailRow.Item("c_subtotal")
                                NewRowPrintBatch!c_dcomt1 = ""
                                If IsDBNull(detailRow.Item("c_comt1")) = False Then
                                    NewRowPrintBatch!c_dcomt1 = detailRow.Item("c_comt1")
                                End If
                                NewRowPrintBatch!c_dcomt2 = ""
                                If IsDBNull(detailRow.Item("c_comt2")) = False Then
                                    NewRowPrintBatch!c_dcomt2 = detailRow.Item("c_comt2")
                                End If
                                NewRowPrintBatch!c_dcomt3 = ""
                                If IsDBNull(detailRow.Item("c_comt3")) = False Then
                                    NewRowPrintBatch!c_dcomt3 = detailRow.Item("c_comt3")
                                End If

                                ' Adds the completed row to PrintBatch and starts a new pending
                                ' row. An order with no detail rows for this invoice adds nothing.
                                TablePrintBatch.Rows.Add(NewRowPrintBatch)

                                NewRowPrintBatch = OrdersDataSet.PrintBatch.NewRow
                            End If
                        Next
                    Next
                End If
            Next

        Next

        ' The finished batch is copied into the clone's PrintBatch, which has the same schema
        ' because of the Clone at 39.
        OrdersDataSetClone.Tables("PrintBatch").Clear()
        OrdersDataSetClone.Tables("PrintBatch").Merge(OrdersDataSet.PrintBatch)

        ' The working header and detail tables are emptied once the batch has been built.
        OrdersDataSet.Master.Clear()
        OrdersDataSet.Invoice.Clear()
        OrdersDataSet.Details.Clear()

        v_WorkProGressBar.Hide()

        m_Working.Text = ""
        m_Working.Refresh()

        ' The email subject depends on the order type. Types "W", "R", "B", "A" and any other type
        ' leave vp_Subject as it was.
        Select Case vp_OrdType
            Case Is = "I"
                vp_Subject = "Invoices"
            Case Is = "S"
                vp_Subject = "Invoices"
            Case Is = "C"
                vp_Subject = "Confirm Sales Order"
            Case Is = "W"
            Case Is = "R"
            Case Is = "B"
            Case Is = "A"
        End Select

        ' When no rows were produced, the user is warned. The method returns with Print and Email
        ' still disabled from the reset at 32.
        If PrintBatchBindingSource.Count = 0 Then
            v_Msg = "No Orders Loaded to Print (PrtOrders).." : v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        m_BillEmail.Text = v_BillEmail
        m_ShipEmail.Text = v_ShipEmail
        m_Company.Text = vp_Company

        ' When a ship-to email exists, it becomes the To address and the billing email goes on cc.
        ' Otherwise the billing email is the To address.
        If f_IsStringEmpty(v_ShipEmail) = False Then
            vp_SendTo = v_ShipEmail
            vp_Sendcc = v_BillEmail
        Else
            vp_SendTo = v_BillEmail
        End If


        ' Printing needs only a loaded batch. Email is enabled only when a To address was found.
        CmdPrint.Enabled = True

        If f_IsStringEmpty(vp_SendTo) = False Then
            CmdEmail.Enabled = True
        End If
    End Sub

End Class
