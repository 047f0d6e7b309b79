Partial Public Class PrtOrders
    Inherits Form

    ''' <summary>
    ''' Builds the PrintBatch table for every order code in v_cPrtOrderNumCodes. For each order it
    ''' reads the header, the bill-to and ship-to addresses and the detail lines, then writes one
    ''' PrintBatch row per detail line per warehouse copy. Each row carries the full header, so any
    ''' single row holds everything the report needs. It leaves the batch in
    ''' OrdersDataSet.PrintBatch and a copy in OrdersDataSetClone, sets vp_Subject and the
    ''' recipients, and enables Print only when rows were loaded. It exits at once when vp_OrderNo
    ''' is empty.
    ''' </summary>
    Private Sub LoadData3()

        'To Avoid Load Reading on Search When SearchFlag = false

        If f_IsStringEmpty(vp_OrderNo) Then Exit Sub

        ' Refresh repaints the label at once, because the rest of the method runs on the UI thread
        ' and the form would not redraw until the method returns.
        m_Working.Text = "Working......."
        m_Working.Refresh()

        m_EmailInvMsg.Text = ""
        m_EmailInvMsg.Refresh()

        'Initialize values if Conditions fails

        Dim wcSendBill As String = ""
        Dim wcSendShip As String = ""

        ' Recipients and company are cleared first, so a load that stops early never leaves the
        ' previous batch's addresses on screen or in vp_SendTo.
        vp_SendTo = ""
        vp_Sendcc = ""
        vp_SendBcc = ""

        vp_Company = ""

        m_BillEmail.Text = vp_SendTo
        m_ShipEmail.Text = vp_Sendcc
        m_Company.Text = vp_Company

        ' Print, Email and the automation box stay disabled until a batch with rows is built; the
        ' early exit for an empty batch leaves them off. vp_IsChops starts every load as False.
        CmdPrint.Enabled = False
        CmdEmail.Enabled = False
        m_PrtAutoMateCheckBox.Enabled = False
        vp_IsChops = False

        Main.p_ProGressBar(True, "Loading Batch Orders Data...", 2)

        'Capture last Report flag for Orders Printed for WareHouse

        Dim pWareHouseRepFlag As Int16 = 1



        'Correct repflag after Office form Completed (no items)

        WarehouseTableAdapter.Fill(SystemDataSet.Warehouse)

        ' pWareHouseRepFlag becomes the copy count for every order in the batch. It is taken from
        ' c_wocopy of the first Warehouse row whose c_sysid equals the first three characters of
        ' v_CompNo. With no match it stays 1, so each order prints once. A value of 0 or less
        ' makes the copy loop run zero times, and the order adds no rows.
        With SystemDataSet.Warehouse
            For Each trow In .Rows
                If trow.c_sysid = Mid(v_CompNo, 1, 3) Then pWareHouseRepFlag = trow.c_wocopy : Exit For
            Next
        End With

        ' Clone copies the schema only, giving empty tables with the same columns. The clone's
        ' Details table is then used as scratch space for kit lines, and its PrintBatch table
        ' receives the finished batch.
        OrdersDataSetClone = OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        ' Clearing PrintBatch first means each load replaces the previous batch instead of
        ' appending to it.
        OrdersDataSet.PrintBatch.Clear()

        With OrdersDataSet
            Dim pbillrows = CustomerDataSet.Billing
            Dim pshiprows = CustomerDataSet.ShipTo
            Dim pprintbatchrows = OrdersDataSet.PrintBatch
            ' pmasterrows defaults to Master. When f_IsThisCharPresent reports vp_OrdType among
            ' "I" and "S", it is switched to Invoice, and the order loop fills and reads headers
            ' from that table.
            Dim pmasterrows As DataTable = OrdersDataSet.Master
            Dim pItems = OrdersDataSet.Details
            Dim pItemskit = OrdersDataSet.DetailKit
            Dim titems = OrdersDataSetClone.Tables("Details")
            ' pfoundaddress tells whether a usable poShipTo row was found for the current manual
            ' ship-to order; it is reset before each lookup.
            Dim pfoundaddress As Boolean = False


            Dim pshiptorows = InventoryDataSet.poShipTo

            'Use Invoice Table if A/R-etc


            If f_IsThisCharPresent("IS", vp_OrdType) Then pmasterrows = OrdersDataSet.Invoice

            'Insert Column Header Record 1/22

            Dim prow As DataRow
            ' Only one detached row exists at a time. It is filled, added to PrintBatch, and at
            ' once replaced by a fresh NewRow, so every header field must be written again for
            ' each row that is added.
            prow = OrdersDataSet.PrintBatch.NewRow

            Main.p_ProGressBar(False, "Loading Batch Orders Data...", 1)

            Dim pWareHouseCopies As Int16 = 0
            Dim pIsNamePrinted As Boolean = False
            Dim pfoundbilling As Boolean = False
            Dim OrderNo As String = ""


            ' pPrintpage counts the rows written across the whole batch and feeds c_keyid. It is
            ' never reset between orders, so the keys keep rising through the batch.
            Dim pPrintpage As Int16 = 0
            Dim pKeyIDTemp As String = ""
            Dim pKeyIDLen As Int16 = 0

            ' The address, phone and fax variables live outside the order loop. When an order's
            ' customer or ship-to lookup finds no row, they still hold the previous order's
            ' values, or "" for the first order.
            Dim pAR_BilledTemp As String = ""
            Dim pBillAddr2 As String = ""
            Dim pBillAddr3 As String = ""
            Dim pBillAddr4 As String = ""
            Dim pShipAddr2 As String = ""
            Dim pShipAddr3 As String = ""
            Dim pShipAddr4 As String = ""
            Dim pBillCompany As String = ""
            Dim pBillAddr1 As String = ""
            Dim pShipCompany As String = ""
            Dim pShipAddr1 As String = ""
            Dim pPhoneLoc As String = ""
            Dim pFaxLoc As String = ""


            Dim pibalPlusColAmt As Decimal = 0D
            Dim pcolamt As Decimal = 0D
            Dim pTotIBalPlusColAmt As Decimal = 0D

            ' pCurrdate starts as today and is replaced only for orders of type C, S, L or M. VB
            ' names ignore case, so pcurrdate below is this same variable.
            Dim pCurrdate As Date = Date.Now
            Dim pDiscCalc As Int16 = 0
            Dim pshipno As String = ""

            ' pNewAddOnLine gives "1" to the first line of each copy and "2" to every later line;
            ' the value is stored in c_arcode.
            Dim pNewAddOnLine As String = ""

            Dim pCurOrderShipToAddr1 As String = ""
            Dim pCurOrderShipToAddr2 As String = ""
            Dim pCurOrderShipToAddr3 As String = ""
            Dim pCurOrderShipToAddr4 As String = ""

            ' pFoundPoShipToRec is reset for each order. It is set when the header's c_address
            ' holds the manual ship-to marker, and that switches the ship-to source to the
            ' poShipTo table.
            Dim pFoundPoShipToRec As Boolean = False
            Dim pPoShipToStatenot As String = ""


            'Outer Do Loop on Printing Copies Required and All Line Itmes MAX 50 invs

            For i As Integer = 0 To 49

                ' At most 50 entries are read. The loop stops at the first empty entry or at the
                ' first entry beginning "PtCopies", so nothing after either one is processed. Only
                ' the first eight characters form the order number.
                If f_IsStringEmpty(v_cPrtOrderNumCodes(i)) OrElse Mid(v_cPrtOrderNumCodes(i), 1, 8) = "PtCopies" Then Exit For

                OrderNo = Mid(v_cPrtOrderNumCodes(i), 1, 8)

                'Following Code Procedus On OrderNo (PrtOrderNumCodes(i)(|||)PtCopies2 (Column1)
                'with each one Print Copies Value (After | Char)as (picture box identifier)

                pWareHouseCopies = pWareHouseRepFlag

                ' Loads this order's header into the table pmasterrows points at. The loop below
                ' then takes each row of pmasterrows whose c_invno equals OrderNo, and each
                ' matching header produces its own set of print rows.
                If f_IsThisCharPresent("IS", vp_OrdType) Then
                    InvoiceTableAdapter.FillByInvNo(OrdersDataSet.Invoice, OrderNo)
                Else
                    MasterTableAdapter.FillByInvNo(OrdersDataSet.Master, OrderNo)
                End If



                pFoundPoShipToRec = False
                pBillCompany = "" : pBillAddr1 = "" : pBillAddr2 = "" : pBillAddr3 = "" : pBillAddr4 = ""
                pShipCompany = "" : pShipAddr1 = "" : pShipAddr2 = "" : pShipAddr3 = "" : pShipAddr4 = ""
                pPhoneLoc = "" : pFaxLoc = ""
                For Each mrow As DataRow In pmasterrows.Rows
                    If mrow!c_invno = OrderNo Then
                        If Trim(mrow!c_address) = "***Manual ShipTo Address***" Then pFoundPoShipToRec = True
                        pAR_BilledTemp = mrow!c_custno
                        pshipno = mrow!c_shipno
                        ' Builds the four-digit c_keyid from the running counter. With pPrintpage
                        ' 0 the counter gives "1", padded to "00001" (length 5), and Mid from
                        ' position 2 for four characters yields "0001". At 12345 the padded
                        ' "000012345" keeps its last four digits, "2345", so the keys wrap after
                        ' 9999.
                        pKeyIDTemp = pPrintpage + 1
                        pKeyIDTemp = "0000" & Trim(pKeyIDTemp)
                        pKeyIDLen = Len(Trim(pKeyIDTemp))
                        pPrintpage = pPrintpage + 1
                        prow!c_keyid = Mid(pKeyIDTemp, pKeyIDLen - 3, 4)

                        prow!c_invno = mrow!c_invno
                        ' Every address slot starts as "ZNULL", the marker the address code treats
                        ' as an empty line. The real values are copied in just before the copy
                        ' loop.
                        prow!c_bcompany = "ZNULL"
                        prow!c_baddr1 = "ZNULL"
                        prow!c_baddr2 = "ZNULL"
                        prow!c_baddr3 = "ZNULL"
                        prow!c_baddr4 = "ZNULL"
                        prow!c_scompany = "ZNULL"
                        prow!c_saddr1 = "ZNULL"
                        prow!c_saddr2 = "ZNULL"
                        prow!c_saddr3 = "ZNULL"
                        prow!c_saddr4 = "ZNULL"
                        prow!c_phone1 = ""
                        prow!c_phone2 = ""

                        prow!c_warehouse = mrow!c_warehouse
                        prow!c_custno = mrow!c_custno
                        prow!c_shipno = mrow!c_shipno
                        ' c_terms keeps characters 5 through 30 of the master terms and drops the
                        ' first four.
                        prow!c_terms = Mid(mrow!c_terms, 5, 26)



                        ' TryParse leaves 0 for text that is not a number, so a bad balance or
                        ' collection amount counts as zero. For example, c_ibal "100.00" and
                        ' c_colamt "25.5" give 125.50, stored as "125.50". The N2 format also adds
                        ' group separators under the current culture, as in "1,234.50".
                        Decimal.TryParse(mrow!c_ibal, pibalPlusColAmt)
                        Decimal.TryParse(mrow!c_colamt, pcolamt)
                        pTotIBalPlusColAmt = pibalPlusColAmt + pcolamt

                        prow!c_ibalpluscol = pTotIBalPlusColAmt.ToString("N2")
                        prow!c_colamt = mrow!c_colamt
                        prow!c_discbal = mrow!c_discbal
                        prow!c_discamt = mrow!c_discamt
                        prow!c_subtotal = mrow!c_subtotal

                        prow!c_shipamt = mrow!c_shipamt
                        prow!c_sltax = mrow!c_sltax
                        prow!c_ups1 = mrow!c_ups1
                        prow!c_ups2 = mrow!c_ups2
                        prow!c_ups3 = mrow!c_ups3
                        prow!c_ups4 = mrow!c_ups4
                        prow!c_ups5 = mrow!c_ups5

                        prow!c_terrcode = ""
                        If Not IsDBNull(mrow!c_terrcode) Then prow!c_terrcode = mrow!c_terrcode

                        ' On this first row the tax code stays "UKN" for order types among "I" and
                        ' "S" and when the master value is DBNull. Add-on orders ("A") always take
                        ' vp_AddOn instead.
                        prow!c_taxcode = "UKN"
                        If Not f_IsThisCharPresent("IS", vp_OrdType) Then
                            If Not IsDBNull(mrow!c_taxcode) Then
                                prow!c_taxcode = mrow!c_taxcode
                            End If
                        End If

                        If vp_OrdType = "A" Then
                            prow!c_taxcode = vp_AddOn
                        End If


                        prow!c_shipvia = mrow!c_shipvia
                        prow!c_dteadded = mrow!c_dteadded
                        prow!c_dteship = mrow!c_dterequire
                        ' For order types C, S, L and M, the ship date comes from c_dteconfirm for
                        ' C and from c_dteship for the others; for all other types it stays the
                        ' required date. The discount date is the ship date plus c_discdays: 1
                        ' March with 10 days gives 11 March, read back from v_StrToDayDate after
                        ' f_ReturnStrDate. A c_discdays that is not a number parses as 0, which
                        ' gives the ship date itself.
                        If f_IsThisCharPresent("CSLM", mrow!c_typeorder) Then
                            If mrow!c_typeorder = "C" Then
                                prow!c_dteship = mrow!c_dteconfirm
                            Else
                                prow!c_dteship = mrow!c_dteship
                            End If
                            prow!c_dtedue = mrow!c_dtedue
                            pcurrdate = prow!c_dteship
                            Int16.TryParse(mrow!c_discdays, pDiscCalc)
                            pcurrdate = pcurrdate.AddDays(pDiscCalc)
                            f_ReturnStrDate(False, pcurrdate)
                            prow!c_dtedisc = v_StrToDayDate
                        End If
                        prow!c_ponum = ""
                        If Not IsDBNull(mrow!c_ponum) Then prow!c_ponum = mrow!c_ponum
                        prow!c_typeorder = mrow!c_typeorder

                        prow!c_comt1 = ""
                        If Not IsDBNull(mrow!c_comt1) Then
                            prow!c_comt1 = mrow!c_comt1
                        End If
                        prow!c_comt2 = ""
                        If Not IsDBNull(mrow!c_comt2) Then
                            prow!c_comt2 = mrow!c_comt2
                        End If
                        prow!c_comt3 = ""
                        If Not IsDBNull(mrow!c_comt3) Then
                            prow!c_comt3 = mrow!c_comt3
                        End If
                        prow!c_contact = ""
                        If Not IsDBNull(mrow!c_orderfrom) Then
                            prow!c_contact = Trim(mrow!c_orderfrom)
                        End If

                        prow!c_route = ""
                        If Not IsDBNull(mrow!c_route) Then
                            prow!c_route = mrow!c_route
                        End If
                        ' This "1" is written again from pNewAddOnLine before the row is added, so
                        ' c_arcode always ends up following the first-line-of-copy rule.
                        prow!c_arcode = "1"

                        prow!c_userct = ""
                        If Not IsDBNull(mrow!c_userct) Then
                            prow!c_userct = mrow!c_userct
                        End If
                        prow!c_deptcode = ""
                        If Not IsDBNull(mrow!c_deptcode) Then
                            prow!c_deptcode = mrow!c_deptcode
                        End If
                        prow!c_mapcode = ""
                        If Not IsDBNull(mrow!c_mapcode) Then
                            prow!c_mapcode = mrow!c_mapcode
                        End If
                        ' c_spare1 is replaced by the line's location, or "", before the row is
                        ' added; c_spare2 and c_spare3 keep these values.
                        prow!c_spare1 = "na"
                        prow!c_spare2 = False
                        prow!c_spare3 = "0.00"

                        'On Each Invoice Get Billto and ShipTo Selected and Place on Print

                        'Gets BillTo and ShipTo Record For Printed Address Data on Report
                        BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, pAR_BilledTemp)

                        ' Only the first billing row whose c_custno matches the order's customer
                        ' is used. The While body runs once, because pfoundbilling is cleared on
                        ' entry and nothing sets it again. The country block puts "City ST Zip"
                        ' into the first empty slot among c_addr2, c_addr3 and c_addr4 and clears
                        ' the slots after it; when all three are in use, c_addr4 is overwritten.
                        ' These edits change the in-memory Billing row itself.
                        For Each brow In pbillrows.Rows
                            If brow.c_custno = pAR_BilledTemp Then
                                pfoundbilling = True

                                While (pfoundbilling = True)
                                    pfoundbilling = False
                                    Select Case v_cCountry
                                        Case "United States"
                                            ' Example: city "Springfield ", state "ILLINOIS", zip
                                            ' "62701" and c_addr2 "ZNULL" give c_addr2
                                            ' "Springfield, IL 62701"; only the first two state
                                            ' characters are kept. A zip of "ZNULL" skips the city
                                            ' line entirely.
                                            If Trim(brow.c_zip) <> "ZNULL" Then
                                                If Trim(brow.c_addr2) = "ZNULL" Then
                                                    brow.c_addr2 = CStr(Trim(brow.c_city) & ", " & Mid(brow.c_state, 1, 2) & " ") & brow.c_zip
                                                    brow.c_addr3 = "ZNULL"
                                                    brow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(brow.c_addr3) = "ZNULL" Then
                                                        brow.c_addr3 = CStr(Trim(brow.c_city) & ", " & Mid(brow.c_state, 1, 2) & " ") & brow.c_zip
                                                        brow.c_addr4 = "ZNULL"
                                                    Else
                                                        brow.c_addr4 = CStr(Trim(brow.c_city) & ", " & Mid(brow.c_state, 1, 2) & " ") & brow.c_zip
                                                    End If
                                                End If

                                            End If
                                        ' Canada uses the same slot rule without the comma after
                                        ' the city, for example "Toronto ON A1A 1A1".
                                        Case "Canada"
                                            If Trim(brow.c_zip) <> "ZNULL" Then
                                                If Trim(brow.c_addr2) = "ZNULL" Then
                                                    brow.c_addr2 = CStr(Trim(brow.c_city) & " " & Mid(brow.c_state, 1, 2) & " ") & brow.c_zip
                                                    brow.c_addr3 = "ZNULL"
                                                    brow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(brow.c_addr3) = "ZNULL" Then
                                                        brow.c_addr3 = CStr(Trim(brow.c_city) & " " & Mid(brow.c_state, 1, 2) & " ") & brow.c_zip
                                                        brow.c_addr4 = "ZNULL"
                                                    Else
                                                        brow.c_addr4 = CStr(Trim(brow.c_city) & " " & Mid(brow.c_state, 1, 2) & " ") & brow.c_zip
                                                    End If
                                                End If

                                            End If
                                        Case "Australia"
                                            If Trim(brow.c_zip) <> "ZNULL" Then
                                                ' The state is cut to three characters, so codes
                                                ' such as "NSW" or "VIC" stay whole. Codes beginning
                                                ' "SA", "NT" or "WA" are cut to two, which drops any
                                                ' third character.
                                                Dim lState As String = Mid(brow.c_state, 1, 3)

                                                If Mid(brow.c_state, 1, 2) = "SA" Then lState = "SA"
                                                If Mid(brow.c_state, 1, 2) = "NT" Then lState = "NT"
                                                If Mid(brow.c_state, 1, 2) = "WA" Then lState = "WA"
                                                If Trim(brow.c_addr2) = "ZNULL" Then
                                                    brow.c_addr2 = CStr(Trim(brow.c_city) & " " & Trim(lState) & " ") & brow.c_zip
                                                    brow.c_addr3 = "ZNULL"
                                                    brow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(brow.c_addr3) = "ZNULL" Then
                                                        brow.c_addr3 = CStr(Trim(brow.c_city) & " " & Trim(lState) & " ") & brow.c_zip
                                                        brow.c_addr4 = "ZNULL"
                                                    Else
                                                        brow.c_addr4 = CStr(Trim(brow.c_city) & " " & Trim(lState) & " ") & brow.c_zip
                                                    End If
                                                End If
                                            End If

                                        ' The United Kingdom keeps the whole trimmed state field.
                                        ' For any country not listed, the stored address is used
                                        ' unchanged.
                                        Case "United Kingdom"
                                            If Trim(brow.c_zip) <> "ZNULL" Then
                                                If Trim(brow.c_addr2) = "ZNULL" Then
                                                    brow.c_addr2 = CStr(Trim(brow.c_city) & " " & Trim(brow.c_state) & " ") & brow.c_zip
                                                    brow.c_addr3 = "ZNULL"
                                                    brow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(brow.c_addr3) = "ZNULL" Then
                                                        brow.c_addr3 = CStr(Trim(brow.c_city) & " " & Trim(brow.c_state) & " ") & brow.c_zip
                                                        brow.c_addr4 = "ZNULL"
                                                    Else
                                                        brow.c_addr4 = CStr(Trim(brow.c_city) & " " & Trim(brow.c_state) & " ") & brow.c_zip
                                                    End If
                                                End If
                                            End If
                                    End Select
                                End While
                                ' Phone and fax start from the billing record; the ship-to block
                                ' below may replace them.
                                pBillCompany = brow.c_company
                                pBillAddr1 = brow.c_addr1
                                pBillAddr2 = brow.c_addr2
                                pBillAddr3 = brow.c_addr3
                                pBillAddr4 = brow.c_addr4
                                pPhoneLoc = brow.c_locphone
                                pFaxLoc = brow.c_locfaxphone
                                If Not f_IsEnull(brow!c_email) Then wcSendBill = Trim(brow!c_email)

                                Exit For

                            End If
                        Next

                        'Gets BillTo and ShipTo Record For Printed Address Data on Report

                        ShipToTableAdapter.FillByShipNo(CustomerDataSet.ShipTo, pshipno)
                        ' Ship-to uses the same one-pass loop and country formats, with two
                        ' differences for the United States and Canada. When c_addr2 is empty, the
                        ' city line goes there and the old c_addr4 moves up into c_addr3. When
                        ' only c_addr3 is empty, the city line fills it and Exit While leaves
                        ' c_addr4 as stored. Australia and the United Kingdom follow the billing
                        ' rules.
                        For Each srow In pshiprows.Rows
                            If srow.c_shipno = pshipno Then
                                pfoundbilling = True

                                While (pfoundbilling = True)
                                    pfoundbilling = False

                                    Select Case v_cCountry
                                        Case "United States"
                                            If Trim(srow.c_zip) <> "ZNULL" Then
                                                If Trim(srow.c_addr2) = "ZNULL" Then
                                                    srow.c_addr2 = CStr(Trim(srow.c_city) & ", " & Mid(srow.c_state, 1, 2) & " ") & srow.c_zip
                                                    ' Example: c_addr2 "ZNULL", c_addr4 "Attn Receiving"
                                                    ' and city Springfield, IL 62701 give c_addr2
                                                    ' "Springfield, IL 62701", c_addr3 "Attn Receiving"
                                                    ' and c_addr4 "ZNULL".
                                                    srow.c_addr3 = srow.c_addr4
                                                    srow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(srow.c_addr3) = "ZNULL" Then
                                                        srow.c_addr3 = CStr(Trim(srow.c_city) & ", " & Mid(srow.c_state, 1, 2) & " ") & srow.c_zip
                                                        Exit While
                                                    End If
                                                    srow.c_addr4 = CStr(Trim(srow.c_city) & ", " & Mid(srow.c_state, 1, 2) & " ") & srow.c_zip

                                                End If
                                            End If
                                        Case "Canada"
                                            If Trim(srow.c_zip) <> "ZNULL" Then
                                                If Trim(srow.c_addr2) = "ZNULL" Then
                                                    srow.c_addr2 = CStr(Trim(srow.c_city) & " " & Mid(srow.c_state, 1, 2) & " ") & srow.c_zip
                                                    srow.c_addr3 = srow.c_addr4
                                                    srow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(srow.c_addr3) = "ZNULL" Then
                                                        srow.c_addr3 = CStr(Trim(srow.c_city) & " " & Mid(srow.c_state, 1, 2) & " ") & srow.c_zip
                                                        Exit While
                                                    End If
                                                    srow.c_addr4 = CStr(Trim(srow.c_city) & " " & Mid(srow.c_state, 1, 2) & " ") & srow.c_zip
                                                End If
                                            End If
                                        Case "Australia"
                                            If Trim(srow.c_zip) <> "ZNULL" Then
                                                Dim lState As String = Mid(srow.c_state, 1, 3)

                                                If Mid(srow.c_state, 1, 2) = "SA" Then lState = "SA"
                                                If Mid(srow.c_state, 1, 2) = "NT" Then lState = "NT"
                                                If Mid(srow.c_state, 1, 2) = "WA" Then lState = "WA"

                                                If Trim(srow.c_addr2) = "ZNULL" Then
                                                    srow.c_addr2 = CStr(Trim(srow.c_city) & " " & Trim(lState) & " ") & srow.c_zip
                                                    srow.c_addr3 = "ZNULL"
                                                    srow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(srow.c_addr3) = "ZNULL" Then
                                                        srow.c_addr3 = CStr(Trim(srow.c_city) & " " & Trim(lState) & " ") & srow.c_zip
                                                        srow.c_addr4 = "ZNULL"
                                                    Else
                                                        srow.c_addr4 = CStr(Trim(srow.c_city) & " " & Trim(lState) & " ") & srow.c_zip
                                                    End If
                                                End If

                                            End If
                                        Case "United Kingdom"
                                            If Trim(srow.c_zip) <> "ZNULL" Then
                                                If Trim(srow.c_addr2) = "ZNULL" Then
                                                    srow.c_addr2 = CStr(Trim(srow.c_city) & " " & Trim(srow.c_state) & " ") & srow.c_zip
                                                    srow.c_addr3 = "ZNULL"
                                                    srow.c_addr4 = "ZNULL"
                                                Else
                                                    If Trim(srow.c_addr3) = "ZNULL" Then
                                                        srow.c_addr3 = CStr(Trim(srow.c_city) & " " & Trim(srow.c_state) & " ") & srow.c_zip
                                                        srow.c_addr4 = "ZNULL"
                                                    Else
                                                        srow.c_addr4 = CStr(Trim(srow.c_city) & " " & Trim(srow.c_state) & " ") & srow.c_zip
                                                    End If
                                                End If
                                            End If
                                    End Select
                                End While
                                pShipCompany = srow.c_company
                                pShipAddr1 = srow.c_addr1
                                pShipAddr2 = srow.c_addr2
                                pShipAddr3 = srow.c_addr3
                                pShipAddr4 = srow.c_addr4
                                If Not f_IsEnull(srow!c_email) Then wcSendShip = Trim(srow!c_email)

                                ' A ship-to phone replaces the billing phone unless it is "ZNULL".
                                ' A "ZNULL" fax leaves through Exit For before the assignment, so
                                ' the billing fax stays. Both paths leave the loop after the first
                                ' matching row.
                                If Trim(srow.c_locphone) <> "ZNULL" Then
                                    pPhoneLoc = srow.c_locphone
                                End If
                                If Trim(srow.c_locfaxphone) = "ZNULL" Then Exit For

                                pFaxLoc = srow.c_locfaxphone

                                Exit For

                            End If
                        Next

                        'Reset Address on Print If PO Address Infor

                        If pFoundPoShipToRec Then
                            pCurOrderShipToAddr1 = "ZNULL"
                            pCurOrderShipToAddr2 = "ZNULL"
                            pCurOrderShipToAddr3 = "ZNULL"
                            pCurOrderShipToAddr4 = "ZNULL"
                            pPoShipToStatenot = "ZNULL"
                            pfoundaddress = False

                            PoShipToTableAdapter.FillByInvNo(InventoryDataSet.poShipTo, OrderNo, "S")

                            For Each srow As DataRow In pshiptorows.Rows
                                If srow!c_ponum = OrderNo And Not srow!c_statcode = "D" Then
                                    If Not IsDBNull(srow!c_addr1) Then pCurOrderShipToAddr1 = srow!c_addr1
                                    If Not IsDBNull(srow!c_addr2) Then pCurOrderShipToAddr2 = srow!c_addr2
                                    If Not IsDBNull(srow!c_addr3) Then pCurOrderShipToAddr3 = srow!c_addr3
                                    If Not IsDBNull(srow!c_addr4) Then pCurOrderShipToAddr4 = srow!c_addr4
                                    pfoundaddress = True
                                    Exit For
                                End If
                            Next

                            If pfoundaddress Then
                                pShipCompany = Trim(pCurOrderShipToAddr1)
                                pShipAddr1 = Trim(pCurOrderShipToAddr2)
                                pShipAddr2 = Trim(pCurOrderShipToAddr3)
                                pShipAddr3 = Trim(pCurOrderShipToAddr4)
                                pShipAddr4 = pPoShipToStatenot
                            End If


                        End If
                        ' Add-on orders load only the detail lines tied to vp_AddOn; other types
                        ' load every line of the order.
                        If vp_OrdType = "A" Then
                            DetailsTableAdapter.FillByAddOn(OrdersDataSet.Details, OrderNo, vp_AddOn)
                        Else
                            DetailsTableAdapter.FillByInvNo(OrdersDataSet.Details, OrderNo)
                        End If

                        Dim pItemNo As String = ""
                        Dim pFoundItem As Boolean = False

                        DetailKitTableAdapter.FillByInvNo(OrdersDataSet.DetailKit, OrderNo)

                        ' Each kit row whose c_itemkey matches a detail row's c_itemno in the same
                        ' order takes that detail row's c_addon and is imported into titems, the
                        ' cloned Details table. A kit row that matches two detail rows is imported
                        ' twice. OrderNo is reassigned from each kit row, so the copy loop filters
                        ' on the last kit row's c_invno.
                        OrdersDataSetClone.Tables("Details").Clear()
                        For Each drowkit In pItemskit.Rows
                            OrderNo = drowkit.c_invno
                            pItemNo = drowkit.c_itemkey
                            For Each drow In pItems.Rows
                                If drow.c_invno = OrderNo And drow.c_itemno = pItemNo Then
                                    pFoundItem = True
                                    drowkit.c_addon = drow.c_addon
                                    titems.ImportRow(drowkit)
                                End If
                            Next
                        Next
                        ' The imported kit rows join Details for every type except "R", so kits
                        ' print as ordinary lines. The scratch table is cleared before and after,
                        ' so its rows never carry over to the next order.
                        If pFoundItem Then
                            If vp_OrdType <> "R" Then
                                pItems.Merge(titems) 'AddON Items
                            End If
                        End If
                        OrdersDataSetClone.Tables("Details").Clear()

                        'For Chops (Moulding)
                        If f_IsThisCharPresent("WBA", vp_OrdType) Then
                            ' vp_OrdType does not change during the batch, so this test gives the
                            ' same answer for every order. For types among W, B and A with
                            ' v_cWareHouseOpt(3) set, vp_IsChops is switched on and then narrowed
                            ' below.
                            If v_cWareHouseOpt(3) = True Then vp_IsChops = True
                        End If

                        ' vp_IsChops stays True only if some line is Moulding/Moulding sold as
                        ' Chop or Join, or Standard Unit/Plexiglass sold as Square. The value left
                        ' at the end reflects the last order that ran this check.
                        If vp_IsChops = True Then
                            vp_IsChops = False
                            For Each drow In pItems.Rows
                                If Trim(drow.c_class) = "Moulding" And
                                   Trim(drow.c_type) = "Moulding" And
                                   (Trim(drow.c_typesale) = "Chop" Or Trim(drow.c_typesale) = "Join") Then
                                    vp_IsChops = True
                                    Exit For
                                End If
                                If Trim(drow.c_class) = "Standard Unit" And
                                    Trim(drow.c_type) = "Plexiglass" And
                                    Trim(drow.c_typesale) = "Square" Then
                                    vp_IsChops = True
                                    Exit For
                                End If
                            Next
                        End If

                        ' SortDetails runs after the kit lines are merged and before the copy loop
                        ' reads pItems, so the order it leaves is the order in which rows enter
                        ' the batch.
                        SortDetails()

                        ' True makes the first detail row reuse the header already written onto
                        ' prow instead of rebuilding it. After that row the flag is cleared, so
                        ' every later row rebuilds the header.
                        pIsNamePrinted = True


                        'Inner Do Loop For Number Copies For Each Invoice On PtCopies (PrtOrderNumCodes)

                        prow!c_bcompany = pBillCompany
                        ' The address values are copied in only now, after the bill-to, ship-to
                        ' and manual PO lookups have all settled, and they replace the "ZNULL"
                        ' placeholders.
                        prow!c_baddr1 = pBillAddr1
                        prow!c_baddr2 = pBillAddr2
                        prow!c_baddr3 = pBillAddr3
                        prow!c_baddr4 = pBillAddr4
                        prow!c_scompany = pShipCompany
                        prow!c_saddr1 = pShipAddr1
                        prow!c_saddr2 = pShipAddr2
                        prow!c_saddr3 = pShipAddr3
                        prow!c_saddr4 = pShipAddr4
                        prow!c_phone1 = pPhoneLoc
                        prow!c_phone2 = pFaxLoc

                        ' Each copy writes every detail row of the order. Example: two copies and
                        ' three lines give six rows. Rows 1 to 3 get c_groupid "1234567801" and
                        ' page "A", rows 4 to 6 get "1234567802" and page "B", and c_arcode runs
                        ' "1","2","2" in each copy. Copies above 9 get no page letter.
                        For icopy As Int16 = 1 To pWareHouseCopies
                            pNewAddOnLine = "1"

                            For Each drow As DataRow In pItems.Rows
                                If drow!c_invno = OrderNo Then
                                    prow!c_groupid = OrderNo & "0" & icopy
                                    Select Case icopy
                                        Case 1 : prow!c_pageid = "A"
                                        Case 2 : prow!c_pageid = "B"
                                        Case 3 : prow!c_pageid = "C"
                                        Case 4 : prow!c_pageid = "D"
                                        Case 5 : prow!c_pageid = "E"
                                        Case 6 : prow!c_pageid = "F"
                                        Case 7 : prow!c_pageid = "G"
                                        Case 8 : prow!c_pageid = "H"
                                        Case 9 : prow!c_pageid = "I"
                                    End Select

                                    If Not pIsNamePrinted Then


                                        'Write headers after Invs written out From Master Via DetailTable (PtCopies)

                                        pKeyIDTemp = pPrintpage + 1
                                        ' For every row after the first, this block repeats the
                                        ' first row's header fields so each row stands alone, and
                                        ' it advances pPrintpage so each row gets its own key. The
                                        ' six-row example above, as the batch's first order, gets
                                        ' keys 0001 to 0006.
                                        pKeyIDTemp = "0000" & Trim(pKeyIDTemp)
                                        pKeyIDLen = Len(Trim(pKeyIDTemp))
                                        pPrintpage = pPrintpage + 1
                                        prow!c_keyid = Mid(pKeyIDTemp, pKeyIDLen - 3, 4)


                                        prow!c_invno = mrow!c_invno
                                        prow!c_bcompany = pBillCompany
                                        prow!c_baddr1 = pBillAddr1
                                        prow!c_baddr2 = pBillAddr2
                                        prow!c_baddr3 = pBillAddr3
                                        prow!c_baddr4 = pBillAddr4
                                        prow!c_scompany = pShipCompany
                                        prow!c_saddr1 = pShipAddr1
                                        prow!c_saddr2 = pShipAddr2
                                        prow!c_saddr3 = pShipAddr3
                                        prow!c_saddr4 = pShipAddr4
                                        prow!c_phone1 = pPhoneLoc
                                        prow!c_phone2 = pFaxLoc

                                        prow!c_warehouse = mrow!c_warehouse
                                        prow!c_custno = mrow!c_custno
                                        prow!c_shipno = mrow!c_shipno
                                        prow!c_terms = Mid(mrow!c_terms, 5, 26)

                                        Decimal.TryParse(mrow!c_ibal, pibalPlusColAmt)
                                        Decimal.TryParse(mrow!c_colamt, pcolamt)
                                        pTotIBalPlusColAmt = pibalPlusColAmt + pcolamt

                                        prow!c_ibalpluscol = pTotIBalPlusColAmt.ToString("N2")
                                        prow!c_colamt = mrow!c_colamt
                                        prow!c_discbal = mrow!c_discbal
                                        prow!c_discamt = mrow!c_discamt
                                        prow!c_subtotal = mrow!c_subtotal

                                        prow!c_shipamt = mrow!c_shipamt
                                        prow!c_sltax = mrow!c_sltax
                                        prow!c_ups1 = mrow!c_ups1
                                        prow!c_ups2 = mrow!c_ups2
                                        prow!c_ups3 = mrow!c_ups3
                                        prow!c_ups4 = mrow!c_ups4
                                        prow!c_ups5 = mrow!c_ups5

                                        prow!c_terrcode = ""
                                        If Not IsDBNull(mrow!c_terrcode) Then prow!c_terrcode = mrow!c_terrcode

                                        ' Rebuilt rows take the master tax code only outside types
                                        ' "I" and "S", and "UKN" otherwise. Add-on orders take
                                        ' vp_AddOn, as on the first row.
                                        prow!c_taxcode = "UKN"

                                        If Not f_IsThisCharPresent("IS", vp_OrdType) Then
                                            If Not IsDBNull(mrow!c_taxcode) Then
                                                prow!c_taxcode = mrow!c_taxcode
                                            End If
                                        End If

                                        If vp_OrdType = "A" Then
                                            prow!c_taxcode = vp_AddOn
                                        End If

                                        prow!c_shipvia = mrow!c_shipvia
                                        prow!c_dteadded = mrow!c_dteadded
                                        prow!c_dteship = mrow!c_dterequire
                                        If f_IsThisCharPresent("CSLM", mrow!c_typeorder) Then
                                            If mrow!c_typeorder = "C" Then
                                                prow!c_dteship = mrow!c_dteconfirm
                                            Else
                                                prow!c_dteship = mrow!c_dteship
                                            End If
                                            prow!c_dtedue = mrow!c_dtedue
                                            ' The discount date reuses pcurrdate as computed for
                                            ' the first row; the ship date plus discount days is
                                            ' not worked out again here.
                                            f_ReturnStrDate(False, pcurrdate)
                                            prow!c_dtedisc = v_StrToDayDate
                                        End If

                                        prow!c_ponum = ""
                                        If Not IsDBNull(mrow!c_ponum) Then prow!c_ponum = mrow!c_ponum
                                        prow!c_typeorder = mrow!c_typeorder

                                        prow!c_comt1 = ""
                                        If Not IsDBNull(mrow!c_comt1) Then
                                            prow!c_comt1 = mrow!c_comt1
                                        End If
                                        prow!c_comt2 = ""
                                        If Not IsDBNull(mrow!c_comt2) Then
                                            prow!c_comt2 = mrow!c_comt2
                                        End If
                                        prow!c_comt3 = ""
                                        If Not IsDBNull(mrow!c_comt3) Then
                                            prow!c_comt3 = mrow!c_comt3
                                        End If

                                        prow!c_contact = ""
                                        If Not IsDBNull(mrow!c_orderfrom) Then
                                            prow!c_contact = Trim(mrow!c_orderfrom)
                                        End If

                                        prow!c_route = ""
                                        If Not IsDBNull(mrow!c_route) Then prow!c_route = mrow!c_route

                                        prow!c_userct = ""
                                        If Not IsDBNull(mrow!c_userct) Then prow!c_userct = mrow!c_userct
                                        prow!c_deptcode = ""
                                        If Not IsDBNull(mrow!c_deptcode) Then prow!c_deptcode = mrow!c_deptcode
                                        prow!c_mapcode = ""
                                        If Not IsDBNull(mrow!c_mapcode) Then prow!c_mapcode = mrow!c_mapcode

                                        prow!c_spare1 = "na"
                                        prow!c_spare2 = False
                                        prow!c_spare3 = "0.00"
                                    End If

                                    'Now fill all Detail Line Items

                                    pIsNamePrinted = False


                                    ' The first row of each copy carries "1" and the rest carry
                                    ' "2", marking where each copy's lines begin.
                                    prow!c_arcode = pNewAddOnLine
                                    pNewAddOnLine = "2"

                                    prow!c_ditemno = drow!c_itemno

                                    prow!c_ddescrip = ""
                                    If Not IsDBNull(drow!c_descrip) Then
                                        prow!c_ddescrip = drow!c_descrip
                                    End If

                                    prow!c_dqtyord = drow!c_qtyord
                                    prow!c_dqtyship = drow!c_qtyship
                                    prow!c_dqtyback = drow!c_qtyback
                                    prow!c_dchopsize = ""
                                    If Not IsDBNull(drow!c_chopsize) Then
                                        prow!c_dchopsize = drow!c_chopsize
                                    End If
                                    prow!c_dfootage = drow!c_footage
                                    prow!c_dfootage2 = drow!c_footage2
                                    prow!c_duom = ""
                                    If Not IsDBNull(drow!c_uom) Then prow!c_duom = drow!c_uom
                                    prow!c_dclass = drow!c_class
                                    prow!c_dtype = drow!c_type
                                    prow!c_dtypesale = drow!c_typesale
                                    prow!c_drunitprice = drow!c_runitprice
                                    prow!c_dfunitprice = drow!c_funitprice
                                    prow!c_dtotprice = drow!c_totprice
                                    prow!c_dsubtotal = drow!c_subtotal

                                    prow!c_dcomt1 = ""
                                    If Not IsDBNull(drow!c_comt1) Then
                                        prow!c_dcomt1 = drow!c_comt1
                                    End If
                                    prow!c_dcomt2 = ""
                                    If Not IsDBNull(drow!c_comt2) Then
                                        prow!c_dcomt2 = drow!c_comt2
                                    End If
                                    prow!c_dcomt3 = ""
                                    If Not IsDBNull(drow!c_comt3) Then
                                        prow!c_dcomt3 = drow!c_comt3
                                    End If

                                    ' c_spare1 holds the line's stock location, replacing the
                                    ' header's "na".
                                    prow!c_spare1 = ""
                                    If Not IsDBNull(drow!c_location) Then
                                        prow!c_spare1 = drow!c_location
                                    End If

                                    ' Adding the row and then calling NewRow keeps every added row
                                    ' a distinct DataRow. An order with no detail rows adds
                                    ' nothing, and its unadded row is simply filled again by the
                                    ' next order.
                                    pprintbatchrows.Rows.Add(prow)
                                    prow = OrdersDataSet.PrintBatch.NewRow()
                                End If
                            Next
                        Next

                    End If
                Next

            Next

            ' Merge copies the finished batch into the clone's PrintBatch, so the clone keeps it
            ' even if OrdersDataSet.PrintBatch is cleared later.
            OrdersDataSetClone.Tables("PrintBatch").Clear()
            OrdersDataSetClone.Tables("PrintBatch").Merge(OrdersDataSet.PrintBatch)

            ' The source tables are emptied once the batch is built. DetailKit and the customer
            ' tables keep the last order's rows.
            .Master.Clear()
            .Invoice.Clear()
            .Details.Clear()

            v_WorkProGressBar.Hide()
            m_Working.Text = ""
            m_Working.Refresh()

        End With

        ' The subject defaults to "Work Order". Types I, S, C and W keep it, R, B and A get their
        ' own text, and any other type keeps the default.
        vp_Subject = "Work Order"

        Select Case vp_OrdType
            Case "I", "S", "C"
            Case "W"
                vp_Subject = "Work Order"
            Case "R"
                vp_Subject = "Return Auth"
            Case "B"
                vp_Subject = "Back Order"
            Case "A"
                vp_Subject = "Add On Order"
        End Select


        ' With nothing to print, the user is told and the method returns with Print and Email
        ' still disabled from the start.
        If PrintBatchBindingSource.Count = 0 Then
            v_Msg = "No Orders Loaded to Print (PrtOrders).."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        m_BillEmail.Text = wcSendBill
        m_ShipEmail.Text = wcSendShip
        m_Company.Text = vp_Company

        ' A ship-to address, when set, becomes the To recipient with the billing address as cc;
        ' otherwise the billing address alone is the To. Email is enabled only when the To is not
        ' empty.
        If Not f_IsStringEmpty(wcSendShip) Then
            vp_SendTo = wcSendShip
            vp_Sendcc = wcSendBill
        Else
            vp_SendTo = wcSendBill
        End If

        CmdPrint.Enabled = True
        If Not f_IsStringEmpty(vp_SendTo) Then CmdEmail.Enabled = True

    End Sub

End Class
