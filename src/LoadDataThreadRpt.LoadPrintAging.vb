Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

#Region "   Properties  "


#End Region 'Properties

#Region "   Procedures  "

#Region "   ACCOUNTS RECEIVABLES  "


    ''' <summary>
    ''' Builds the aging report data in six steps: it loads base tables into the clone datasets,
    ''' picks the customers with qualifying open invoices, copies their invoices grouped by
    ''' customer, adds open credit and payment history rows, stamps billing address and card text
    ''' and sorts balances into age columns, then keeps only status "P" rows. It ends by raising
    ''' exactly one of LoadDataSetComplete, LoadDataSetCancel or LoadDataSetError, after
    ''' UpdProgressBar events along the way.
    ''' </summary>
    Private Sub LoadPrintAging()
        Dim v_CompNo As String
        v_CompNo = Mid(DeclareSystemVar.v_CompNo, 1, 3)
        Dim t_AllDataSet As DataSet
        'Set Variables
        Dim v_DateOption As String = ""
        Dim v_CustNoSortBy As String = ""
        Dim v_ARPrintOpt As String = ""
        Dim v_FromCode As String = ""
        Dim v_FrDate As DateTime = Date.Now
        Dim v_ToDate As Date = Date.Now
        Dim v_CustNo As String = ""
        Dim v_WarehouseNo As String = ""
        Dim v_OpenBalDate As Date = Date.Now

        ' Report criteria come from value slots 10 to 18 of Main and must be stored there before
        ' this runs. v_ARPrintOpt is read one character at a time further down: positions 1 to 8,
        ' 10 and 11 each switch a rule.
        v_DateOption = Trim(Main.f_ReturnValuesC(10, 1))
        v_CustNoSortBy = Trim(Main.f_ReturnValuesC(11, 1))
        v_ARPrintOpt = Trim(Main.f_ReturnValuesC(12, 1))
        v_FromCode = Trim(Main.f_ReturnValuesC(13, 1))
        v_FrDate = Main.f_ReturnValuesC(14, 1)
        v_ToDate = Main.f_ReturnValuesC(15, 1)
        v_CustNo = Trim(Main.f_ReturnValuesC(16, 1))
        v_WarehouseNo = Trim(Main.f_ReturnValuesC(17, 1))
        v_OpenBalDate = Main.f_ReturnValuesC(18, 1)

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If
        Dim v_ProCessStep As String = "default"
        ' v_ProCessStep is updated at each stage, so the catch block can report the last stage
        ' reached, such as "Terms" or "ProCess 4", through LoadDataSetError.
        Try
            '=================================================================
            '   Set First Tables Here
            '=================================================================
            Dim v_CurrroCessStep As String
            Dim v_LastProcessStep As String

            ' The t_DataTable flags choose which base tables are reloaded. A table whose flag is
            ' off keeps whatever its clone already held from an earlier run.
            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                v_ProCessStep = "Billing"
                ' A customer number of "000000" means all customers throughout this method, just
                ' as "000" means all warehouses or all territories further down.
                If v_CustNo = "000000" Then
                    Me.t_BillingTableAdapter.Fill(Me.t_CustomerDataSet.Billing)
                Else
                    Me.t_BillingTableAdapter.FillByCustNo(Me.t_CustomerDataSet.Billing, v_CustNo)
                End If
                ' The clone's table is emptied and then refilled by Merge from the typed table,
                ' and the typed table is cleared afterwards. The data then lives only in the
                ' clone, and the typed dataset can be filled again later without leftover rows.
                t_DataSetClone1.Tables(v_ProCessStep).Clear()
                t_DataSetClone1.Tables(v_ProCessStep).Merge(t_CustomerDataSet.Billing)
                t_CustomerDataSet.Billing.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
                v_ProCessStep = "Invoice"
                ' Only invoices with status "P" are loaded. From here on, "P" marks a row that may
                ' still reach the report, and rows re-marked "D" or "Z" are dropped in the last
                ' step.
                Me.t_InvoiceTableAdapter.FillByStatCode(Me.t_OrdersDataSet.Invoice, "P")
                t_DataSetClone2.Tables(v_ProCessStep).Clear()
                t_DataSetClone2.Tables(v_ProCessStep).Merge(t_OrdersDataSet.Invoice)
                t_OrdersDataSet.Invoice.Clear()
                ' Default credit cards are loaded only when option position 8 or 10 is "Y". Those
                ' are the same two switches that later put card text on the report rows.
                If Mid(v_ARPrintOpt, 8, 1) = "Y" Or Mid(v_ARPrintOpt, 10, 1) = "Y" Then
                    'Using credit cards
                    v_ProCessStep = "CreditCard"
                    Me.t_CreditCardTableAdapter.FillByDefCard(Me.t_CustomerDataSet.CreditCard, True)
                    t_DataSetClone1.Tables(v_ProCessStep).Clear()
                    t_DataSetClone1.Tables(v_ProCessStep).Merge(t_CustomerDataSet.CreditCard)
                    t_CustomerDataSet.CreditCard.Clear()
                End If
                'Terms codes Load Section
                v_ProCessStep = "Terms"
                Me.t_TermsTableAdapter.Fill(Me.t_SystemDataSet.Terms)
                t_DataSetClone3.Tables(v_ProCessStep).Clear()
                t_DataSetClone3.Tables(v_ProCessStep).Merge(t_SystemDataSet.Terms)
                t_SystemDataSet.Terms.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable3 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Credit Data....")
                v_ProCessStep = "Payment"
                ' These payment rows are the source for the open credit rows built in step 3. Step
                ' 4 may replace this table with payments chosen by post date.
                Me.t_PaymentTableAdapter.FillByOpenBal(Me.t_OrdersDataSet.Payment, "0.00")
                t_DataSetClone2.Tables(v_ProCessStep).Clear()
                t_DataSetClone2.Tables(v_ProCessStep).Merge(t_OrdersDataSet.Payment)
                t_OrdersDataSet.Payment.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            '=================================================================
            '   Set Work AllDataSet Here
            '=================================================================

            v_CurrroCessStep = "1" : v_LastProcessStep = "6"
            v_ProCessStep = "ProCess " & v_CurrroCessStep
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Open Invoice Data (Step " & Trim(v_CurrroCessStep) & " of " & Trim(v_LastProcessStep) & " )")
            Dim v_NorecordMessage As Boolean = True
            ' DataSet.Clone copies only the schema, so t_AllDataSet gets empty tables with the
            ' same layout as t_DataSetClone2. Its Invoice table is the work target that rows are
            ' copied into and later merged back from.
            t_AllDataSet = t_DataSetClone2.Clone
            t_AllDataSet.Clear()
            Dim tarDSTableInvoice, srcDSTableInvoice, tabDSTableTerms, tabDSTablePayment, tabDSTableBilling, tabDSTableCreditCard As DataTable
            Dim v_StartDayDate, v_EndDayDate As Date
            tarDSTableInvoice = t_AllDataSet.Tables("Invoice")
            srcDSTableInvoice = t_DataSetClone2.Tables("Invoice")
            tabDSTableTerms = t_DataSetClone3.Tables("Terms")
            tabDSTablePayment = t_DataSetClone2.Tables("Payment")
            ' tabDSTableBilling is the typed Billing table itself, not a clone. It holds rows only
            ' after the per-customer FillByCustNo calls further down.
            tabDSTableBilling = t_CustomerDataSet.Billing
            tabDSTableCreditCard = t_DataSetClone1.Tables("CreditCard")

            v_NorecordMessage = True
            v_StartDayDate = Main.f_ReturnFilterDateTimes(True, v_FrDate)
            v_EndDayDate = Main.f_ReturnFilterDateTimes(False, v_ToDate)
            Dim v_ReckCount As Integer = 0
            ' This loop counts the invoice rows, which sizes the customer arrays. When option
            ' position 1 is "Y", it also re-marks "D" every row shipped outside the from/to range,
            ' so every later "P" test skips it. The bounds come from f_ReturnFilterDateTimes,
            ' called with True for the start and False for the end.
            For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                v_ReckCount += 1
                If Mid(v_ARPrintOpt, 1, 1) = "Y" Then
                    If Not (tmpDRCopyRow.c_statcode = "P" And tmpDRCopyRow.c_dteship >= v_StartDayDate _
                       And tmpDRCopyRow.c_dteship <= v_EndDayDate) Then
                        tmpDRCopyRow.c_statcode = "D"
                    End If
                End If
            Next
            ' VB array bounds are upper indexes, so each array has v_ReckCount + 1 slots while the
            ' loops use only 0 to v_ReckCount - 1. That is still enough, because there is at most
            ' one distinct customer per invoice row. An empty slot marks the end of the list.
            Dim v_MatchCustNo(v_ReckCount), v_NewMatchCustNo(v_ReckCount) As Object
            For Each tmpDRCopyRow As DataRow In srcDSTableInvoice.Rows
                ' Null or blank territories become "UKN", so the territory filter always compares
                ' a string. Such invoices then pass only when v_FromCode is "000" or "UKN".
                If IsDBNull(tmpDRCopyRow!c_terrcode) Then
                    tmpDRCopyRow!c_terrcode = "UKN"
                Else
                    If ValidationUtilities.f_IsStringEmpty(tmpDRCopyRow!c_terrcode) Then
                        tmpDRCopyRow!c_terrcode = "UKN"
                    End If
                End If
                ' Each "P" row's invoice number is put in the first empty slot of v_MatchCustNo.
                If tmpDRCopyRow!c_statcode = "P" Then
                    For j = 0 To v_ReckCount - 1
                        If ValidationUtilities.f_IsStringEmpty(v_MatchCustNo(j)) Then
                            v_MatchCustNo(j) = tmpDRCopyRow!c_invno
                            Exit For
                        End If
                    Next
                End If
            Next

            Dim v_DaysOld As Short = 0
            Dim v_Days As Short = 0
            Dim v_ProCessDateTime As DateTime = Date.Now
            Dim v_DiscDays As Short = -1
            ' Position 6 of the options sets the minimum age in days that an invoice must exceed.
            ' With no match it stays -1, so any age of 0 or more passes. With "6", a 45-day-old
            ' invoice fails because 45 is not greater than 60.
            If Mid(v_ARPrintOpt, 6, 1) = "3" Then v_DiscDays = 30
            If Mid(v_ARPrintOpt, 6, 1) = "6" Then v_DiscDays = 60
            If Mid(v_ARPrintOpt, 6, 1) = "9" Then v_DiscDays = 90

            Dim v_PrintRec As Boolean = False

            Dim v_TempCustNo As String = ""
            t_AllDataSet.Tables("Invoice").Clear()
            ' Step 1 only decides which customers have at least one reportable invoice. It applies
            ' the customer, warehouse, territory, age and terms rules, and collects the customer
            ' numbers into v_NewMatchCustNo in order of first appearance.
            For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                ' On cancellation the loop just exits. The check after the loop raises
                ' LoadDataSetCancel, so the event is raised once.
                If DeclareSystemVar.v_CancelLoadDataSet Then
                    Exit For
                End If
                If tmpDRCopyRow.c_statcode = "P" Then
                    'Find the Open Credit Match Customer
                    v_PrintRec = False
                    If v_CustNo = "000000" Or v_CustNo = tmpDRCopyRow.c_custno Then
                        If v_WarehouseNo = "000" Or v_WarehouseNo = tmpDRCopyRow.c_warehouse Then
                            If v_FromCode = "000" Or v_FromCode = tmpDRCopyRow.c_terrcode Then
                                Dim v_DaysOld1 As String = Main.f_ReturnDaysOld(v_ProCessDateTime, tmpDRCopyRow.c_dteship)
                                ' Short.TryParse sets v_DaysOld to 0 when the text does not parse.
                                ' An unparsable age therefore counts as 0 days, which still passes
                                ' the default threshold of -1.
                                Short.TryParse(v_DaysOld1, v_DaysOld)
                                If v_DaysOld > v_DiscDays Then
                                    v_PrintRec = True
                                End If
                                '-------------CHECK TERMS FLAGS HERE-----------------
                                For Each tmpDRterms In tabDSTableTerms.Rows
                                    If tmpDRterms.c_active And (tmpDRterms.c_codeid = Mid(tmpDRCopyRow.c_terms, 1, 3)) _
                                     And tmpDRterms.c_level = "2" Then

                                        If tmpDRterms.c_iscardon And Mid(v_ARPrintOpt, 2, 1) = "N" Then
                                            If v_CustNo = "000000" Then
                                                v_PrintRec = False
                                            End If
                                        End If

                                        If Not tmpDRterms.c_isbillon And Mid(v_ARPrintOpt, 7, 1) = "Y" Then
                                            If v_CustNo = "000000" Then
                                                v_PrintRec = False
                                            End If
                                        End If
                                        Exit For
                                    End If
                                Next
                                '=================================
                                If (v_PrintRec = True) Then
                                    v_NorecordMessage = False
                                    ' This scan adds a customer number at most once. It stops on
                                    ' the first empty slot, where it stores the number, or on an
                                    ' existing match. For rows of customers X, Y, X the slots end
                                    ' up as X, Y and then empty.
                                    For j = 0 To v_ReckCount - 1
                                        If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo(j)) Then
                                            v_NewMatchCustNo(j) = tmpDRCopyRow.c_custno
                                            Exit For

                                        Else
                                            If Trim(v_NewMatchCustNo(j)) = tmpDRCopyRow.c_custno Then
                                                Exit For
                                            End If

                                        End If

                                    Next
                                End If
                            End If
                        End If
                    End If
                End If

            Next
            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            ' When nothing qualified, slot 20 is set to "1" and v_Msg holds the reason, but
            ' LoadDataSetComplete is still raised with the clones. Listeners must check slot 20 to
            ' tell an empty result from real data.
            If v_NorecordMessage Then
                v_Msg = "(1) No Open Accounts Receivables found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(Me.t_DataSetClone1, Me.t_DataSetClone2, Me.t_DataSetClone3, Me.t_DataSetClone4)
                Exit Sub
            End If

            '====================================================

            v_CurrroCessStep = "2"
            v_ProCessStep = "ProCess " & v_CurrroCessStep
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Open Invoice Data (Step " & Trim(v_CurrroCessStep) & " of " & Trim(v_LastProcessStep) & " ) Record Cnt: " & v_ReckCount.ToString("N0"))

            ' Step 2 walks the collected customers in order. For each one it rescans all invoices,
            ' so the rows imported into the target come out grouped by customer. The loop ends at
            ' the first empty slot.
            For j = 0 To v_ReckCount - 1
                If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo(j)) Then Exit For
                If DeclareSystemVar.v_CancelLoadDataSet Then Exit For
                v_TempCustNo = Trim(v_NewMatchCustNo(j))

                For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                    If tmpDRCopyRow.c_statcode = "P" Then
                        'Find the Open Credit Match Customer
                        v_PrintRec = False

                        If v_TempCustNo = tmpDRCopyRow.c_custno Then
                            If v_WarehouseNo = "000" Or v_WarehouseNo = tmpDRCopyRow.c_warehouse Then
                                If v_FromCode = "000" Or v_FromCode = tmpDRCopyRow.c_terrcode Then
                                    Dim v_DaysOld1 As String = Main.f_ReturnDaysOld(v_ProCessDateTime, tmpDRCopyRow.c_dteship)
                                    Short.TryParse(v_DaysOld1, v_DaysOld)
                                    If v_DaysOld > v_DiscDays Then
                                        v_PrintRec = True
                                    End If
                                    ' Option position 3 set to "N" prints regardless of age.
                                    ' Positions 8 or 10 set to "Y" then clear the flag again, so
                                    ' in those modes only the card-terms rule or the billing lock
                                    ' rule below can set it back.
                                    If Mid(v_ARPrintOpt, 3, 1) = "N" Then
                                        v_PrintRec = True
                                    End If
                                    If Mid(v_ARPrintOpt, 8, 1) = "Y" Or Mid(v_ARPrintOpt, 10, 1) = "Y" Then
                                        v_PrintRec = False
                                    End If

                                    '-------------CHECK TERMS FLAGS HERE-----------------

                                    For Each tmpDRterms In tabDSTableTerms.Rows
                                        If tmpDRterms.c_active And (tmpDRterms.c_codeid = Mid(tmpDRCopyRow.c_terms, 1, 3)) _
                                         And tmpDRterms.c_level = "2" Then

                                            If tmpDRterms.c_iscardon And Mid(v_ARPrintOpt, 2, 1) = "N" Then
                                                If v_CustNo = "000000" Then
                                                    v_PrintRec = False
                                                End If
                                            End If

                                            If Not tmpDRterms.c_isbillon And Mid(v_ARPrintOpt, 7, 1) = "Y" Then
                                                If v_CustNo = "000000" Then
                                                    v_PrintRec = False
                                                End If
                                            End If

                                            ' With position 8 "Y", the first matching terms row
                                            ' alone decides: the invoice prints only if that terms
                                            ' code has c_iscardon set. Both branches exit the loop
                                            ' after that first match.
                                            If Mid(v_ARPrintOpt, 8, 1) <> "Y" Then
                                            Else
                                                v_PrintRec = False
                                                If tmpDRterms.c_iscardon Then v_PrintRec = True
                                                Exit For
                                            End If
                                            Exit For
                                        End If
                                    Next
                                    '=================================

                                    If Mid(v_ARPrintOpt, 10, 1) = "Y" Then
                                        v_PrintRec = False
                                        t_BillingTableAdapter.FillByCustNo(Me.t_CustomerDataSet.Billing, v_TempCustNo)
                                        For Each tmpDRBilling In tabDSTableBilling.Rows
                                            If tmpDRBilling.c_ctlock = "Y" Then
                                                v_PrintRec = True
                                            End If
                                        Next
                                    End If

                                    If v_PrintRec Then
                                        ' Arcode "A" marks a real invoice row. Later, "B" marks an
                                        ' open credit and "C" a payment history row, and only "A"
                                        ' and "B" get age columns. The source row is changed
                                        ' before ImportRow, so the copy carries the new values.
                                        tmpDRCopyRow.c_arcode = "A"
                                        ' Terms keep only the text from character 5 onward,
                                        ' dropping the three-character code and its separator. For
                                        ' a hypothetical "N30 Net 30", that leaves "Net 30".
                                        tmpDRCopyRow.c_terms = Mid(tmpDRCopyRow.c_terms, 5, 25)
                                        tarDSTableInvoice.ImportRow(tmpDRCopyRow)
                                        v_NorecordMessage = False
                                    End If

                                End If
                            End If
                        End If

                    End If
                Next

            Next
            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            If v_NorecordMessage Then
                v_Msg = "(2) No Open Accounts Receivables found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(Me.t_DataSetClone1, Me.t_DataSetClone2, Me.t_DataSetClone3, Me.t_DataSetClone4)
                Exit Sub
            End If
            ' Clearing the source and merging the target back leaves the source Invoice table
            ' holding only the selected "A" rows, grouped by customer. All later steps read and
            ' extend that table.
            t_DataSetClone2.Tables("Invoice").Clear()

            srcDSTableInvoice.Merge(tarDSTableInvoice)
            '========================================================
            '   Part : Open Credits
            '========================================================
            'update progress bar below

            'Merge CreditsRows with InvoiceRows
            v_CurrroCessStep = "3"
            v_ProCessStep = "ProCess " & v_CurrroCessStep
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Open Credits Data (Step " & Trim(v_CurrroCessStep) & " of " & Trim(v_LastProcessStep) & " )")

            ' The customer list is rebuilt from the filtered invoices, so credits, payments and
            ' billing are added only for customers that really have printed invoices.
            For j = 0 To v_ReckCount - 1
                v_NewMatchCustNo(j) = ""
            Next
            For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                For j = 0 To v_ReckCount - 1
                    If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo(j)) Then
                        v_NewMatchCustNo(j) = tmpDRCopyRow.c_custno
                        Exit For
                    Else
                        If Trim(v_NewMatchCustNo(j)) = tmpDRCopyRow.c_custno Then
                            Exit For
                        End If
                    End If
                Next
            Next
            '=========find Open Credits Amount===========


            Dim t_CreditAmt As Decimal = 0
            Dim v_Terms As String = ""
            Dim v_NewCreditRec As Boolean = False
            Dim trC_NewCreditTrecvRow As DataRow
            trC_NewCreditTrecvRow = tarDSTableInvoice.NewRow


            If Mid(v_ARPrintOpt, 4, 1) = "Y" Then
                '================================== set open credit No Cash Disc ===================
                t_AllDataSet.Tables("Invoice").Clear()
                For j = 0 To v_ReckCount - 1
                    If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo(j)) Then Exit For

                    If DeclareSystemVar.v_CancelLoadDataSet Then
                        Exit For
                    End If
                    v_TempCustNo = Trim(v_NewMatchCustNo(j))

                    For Each tmpDRCopyRow In tabDSTablePayment.Rows
                        ' Credits are matched on customer and warehouse but not territory, so a
                        ' customer's credit appears even when its territory differs from the
                        ' filter.
                        If (v_TempCustNo = tmpDRCopyRow.c_custno) And (v_WarehouseNo = "000" Or v_WarehouseNo = tmpDRCopyRow.c_warehouse) Then
                            ' The credit's invoice number is "C" followed by characters 2 to 8 of
                            ' the cash id. A hypothetical cash id "R0001234" gives "C0001234". The
                            ' loop below finds the row just added by that number and fills all of
                            ' its columns.
                            v_Terms = "C" & Mid(tmpDRCopyRow.c_cashid, 2, 7)
                            trC_NewCreditTrecvRow = tarDSTableInvoice.NewRow
                            trC_NewCreditTrecvRow!c_invno = v_Terms
                            tarDSTableInvoice.Rows.Add(trC_NewCreditTrecvRow)

                            'setup new column
                            For Each c_NewCreditRow In tarDSTableInvoice.Rows
                                If Trim(c_NewCreditRow.c_invno) = v_Terms Then
                                    v_NewCreditRec = True
                                    c_NewCreditRow.c_invno = v_Terms
                                    c_NewCreditRow.c_company = tmpDRCopyRow.c_company
                                    c_NewCreditRow.c_address = ""
                                    c_NewCreditRow.c_warehouse = tmpDRCopyRow.c_warehouse
                                    c_NewCreditRow.c_custno = v_TempCustNo
                                    c_NewCreditRow.c_shipno = ""
                                    c_NewCreditRow.c_terms = Trim(Mid(tmpDRCopyRow.c_type, 5, 25)) & " - Open Credit"
                                    ' Amounts are negated so the credit reduces the customer's
                                    ' totals. A paid amount of 150 becomes "-150.00" in c_totsale,
                                    ' and N2 adds group separators, so 1500 gives "-1,500.00". If
                                    ' TryParse fails, the amount is 0.
                                    Decimal.TryParse(tmpDRCopyRow.c_amtpaid, t_CreditAmt)
                                    t_CreditAmt = t_CreditAmt * -1
                                    c_NewCreditRow.c_totsale = t_CreditAmt.ToString("N2")
                                    Decimal.TryParse(tmpDRCopyRow.c_openbal, t_CreditAmt)
                                    t_CreditAmt = t_CreditAmt * -1
                                    c_NewCreditRow.c_ibal = t_CreditAmt.ToString("N2")
                                    c_NewCreditRow.c_colamt = "0.00"
                                    c_NewCreditRow.c_discbal = "0.00"
                                    ' c_discbal ends up as the negated open balance, the same
                                    ' value as c_ibal.
                                    c_NewCreditRow.c_discbal = t_CreditAmt.ToString("N2")
                                    c_NewCreditRow.c_discamt = "0.00"
                                    c_NewCreditRow.c_sttax = "0.00"
                                    c_NewCreditRow.c_cttax = "0.00"
                                    c_NewCreditRow.c_cytax = "0.00"
                                    c_NewCreditRow.c_subtotal = "0.00"
                                    c_NewCreditRow.c_shipamt = "0.00"
                                    c_NewCreditRow.c_sltax = "0.00"
                                    c_NewCreditRow.c_ups1 = "0.00"
                                    c_NewCreditRow.c_ups2 = "0.00"
                                    c_NewCreditRow.c_ups3 = "0.00"
                                    c_NewCreditRow.c_ups4 = "0.00"
                                    c_NewCreditRow.c_ups5 = "0.00"
                                    c_NewCreditRow.c_terrcode = ""
                                    c_NewCreditRow.c_shipvia = ""
                                    c_NewCreditRow.c_dteadded = CDate(tmpDRCopyRow.c_dtepaid)
                                    c_NewCreditRow.c_dteupdated = CDate(tmpDRCopyRow.c_dtepaid)
                                    c_NewCreditRow.c_dteclosed = CDate(tmpDRCopyRow.c_dtepaid)
                                    c_NewCreditRow.c_dteconfirm = CDate(tmpDRCopyRow.c_dtepaid)
                                    c_NewCreditRow.c_dteship = CDate(tmpDRCopyRow.c_dtepaid)
                                    c_NewCreditRow.c_dterequire = CDate(tmpDRCopyRow.c_dtepaid)
                                    c_NewCreditRow.c_dtedue = CDate(tmpDRCopyRow.c_dtepaid)
                                    c_NewCreditRow.c_ponum = tmpDRCopyRow.c_refno
                                    c_NewCreditRow.c_cashdisc = False
                                    c_NewCreditRow.c_shipping = False
                                    c_NewCreditRow.c_salestax = False
                                    c_NewCreditRow.c_typeorder = "C"
                                    ' Status "P" keeps the credit through the final filter of step
                                    ' 6. Arcode "B" makes it take part in the age buckets like an
                                    ' invoice.
                                    c_NewCreditRow.c_statcode = "P"
                                    c_NewCreditRow.c_cardid = ""
                                    c_NewCreditRow.c_comt1 = ""
                                    c_NewCreditRow.c_comt2 = ""
                                    c_NewCreditRow.c_comt3 = ""
                                    c_NewCreditRow.c_route = ""
                                    c_NewCreditRow.c_arcode = "B"
                                    c_NewCreditRow.c_discdays = "0"
                                    c_NewCreditRow.c_closed = "N"
                                    c_NewCreditRow.c_userct = ""
                                    c_NewCreditRow.c_usered = ""
                                    c_NewCreditRow.c_usersp = ""
                                    c_NewCreditRow.c_usercf = ""
                                    c_NewCreditRow.c_deptcode = ""
                                    c_NewCreditRow.c_mapcode = ""
                                    Exit For
                                End If
                            Next
                        End If
                    Next

                Next

                If v_NewCreditRec Then
                    srcDSTableInvoice.Merge(tarDSTableInvoice)
                End If

            End If

            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            '=================================================================
            '   Part : OpenBalance is Inserted in MayBeOld Invoice
            '=================================================================


            v_CurrroCessStep = "4"
            v_ProCessStep = "ProCess " & v_CurrroCessStep
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Payment History Data (Step " & Trim(v_CurrroCessStep) & " of " & Trim(v_LastProcessStep) & " )")

            v_NewCreditRec = False
            ' Payment history is added only when option position 5 is "Y" and the date option is
            ' "S". The payment table is refilled by post date from v_OpenBalDate, which replaces
            ' the open credit rows loaded earlier.
            If Mid(v_ARPrintOpt, 5, 1) = "Y" And v_DateOption = "S" Then
                t_AllDataSet.Tables("Invoice").Clear()
                v_ProCessStep = "Payment"
                Dim tmpFilterDate As Date
                tmpFilterDate = Main.f_ReturnFilterDateTimes(True, v_OpenBalDate)
                Me.t_PaymentTableAdapter.FillByPostDate(Me.t_OrdersDataSet.Payment, tmpFilterDate, "P")
                t_DataSetClone2.Tables(v_ProCessStep).Clear()
                t_DataSetClone2.Tables(v_ProCessStep).Merge(t_OrdersDataSet.Payment)
                t_OrdersDataSet.Payment.Clear()

                v_ProCessStep = "ProCess " & v_CurrroCessStep

                For j = 0 To v_ReckCount - 1
                    If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo(j)) Then Exit For

                    If DeclareSystemVar.v_CancelLoadDataSet Then
                        Exit For
                    End If
                    v_TempCustNo = Trim(v_NewMatchCustNo(j))
                    For Each tmpDRCopyRow In tabDSTablePayment.Rows

                        If (v_TempCustNo = tmpDRCopyRow.c_custno) And (v_WarehouseNo = "000" Or v_WarehouseNo = tmpDRCopyRow.c_warehouse) Then
                            ' History rows are numbered "P" followed by characters 2 to 8 of the
                            ' cash id, the same scheme as the "C" credit rows.
                            v_Terms = "P" & Mid(tmpDRCopyRow.c_cashid, 2, 7)
                            Decimal.TryParse(tmpDRCopyRow.c_openbal, t_CreditAmt)
                            ' When open credits are also listed (position 4 "Y"), payments that
                            ' still carry a positive open balance are skipped here. The empty Then
                            ' branch is that skip, and every other payment becomes a history row.
                            If (Mid(v_ARPrintOpt, 4, 1) = "Y") And (t_CreditAmt > 0) Then

                            Else
                                trC_NewCreditTrecvRow = tarDSTableInvoice.NewRow
                                trC_NewCreditTrecvRow!c_invno = v_Terms
                                tarDSTableInvoice.Rows.Add(trC_NewCreditTrecvRow)
                                'setup new column
                                For Each c_NewCreditRow In tarDSTableInvoice.Rows
                                    If Trim(c_NewCreditRow.c_invno) = v_Terms Then
                                        v_NewCreditRec = True
                                        c_NewCreditRow.c_invno = v_Terms
                                        c_NewCreditRow.c_company = tmpDRCopyRow.c_company
                                        c_NewCreditRow.c_address = ""
                                        c_NewCreditRow.c_warehouse = tmpDRCopyRow.c_warehouse
                                        c_NewCreditRow.c_custno = v_TempCustNo
                                        c_NewCreditRow.c_shipno = ""
                                        c_NewCreditRow.c_terms = "Payment Received" & " - " & Trim(Mid(tmpDRCopyRow.c_type, 5, 25))
                                        Decimal.TryParse(tmpDRCopyRow.c_amtpaid, t_CreditAmt)
                                        t_CreditAmt = t_CreditAmt * -1
                                        c_NewCreditRow.c_totsale = t_CreditAmt.ToString("N2")
                                        ' History rows show the paid amount negated in c_totsale
                                        ' but carry a zero balance, so they never change the
                                        ' balance or age columns. Arcode "C" also keeps them out
                                        ' of bucketing.
                                        c_NewCreditRow.c_ibal = "0.00"
                                        c_NewCreditRow.c_colamt = "0.00"
                                        c_NewCreditRow.c_discbal = "0.00"
                                        c_NewCreditRow.c_discamt = "0.00"
                                        c_NewCreditRow.c_sttax = "0.00"
                                        c_NewCreditRow.c_cttax = "0.00"
                                        c_NewCreditRow.c_cytax = "0.00"
                                        c_NewCreditRow.c_subtotal = "0.00"
                                        c_NewCreditRow.c_shipamt = "0.00"
                                        c_NewCreditRow.c_sltax = "0.00"
                                        c_NewCreditRow.c_ups1 = "0.00"
                                        c_NewCreditRow.c_ups2 = "0.00"
                                        c_NewCreditRow.c_ups3 = "0.00"
                                        c_NewCreditRow.c_ups4 = "0.00"
                                        c_NewCreditRow.c_ups5 = "0.00"
                                        c_NewCreditRow.c_terrcode = ""
                                        c_NewCreditRow.c_shipvia = ""
                                        c_NewCreditRow.c_dteadded = CDate(tmpDRCopyRow.c_dtepaid)
                                        c_NewCreditRow.c_dteupdated = CDate(tmpDRCopyRow.c_dtepaid)
                                        c_NewCreditRow.c_dteclosed = CDate(tmpDRCopyRow.c_dtepaid)
                                        c_NewCreditRow.c_dteconfirm = CDate(tmpDRCopyRow.c_dtepaid)
                                        c_NewCreditRow.c_dteship = CDate(tmpDRCopyRow.c_dtepaid)
                                        c_NewCreditRow.c_dterequire = CDate(tmpDRCopyRow.c_dtepaid)
                                        c_NewCreditRow.c_dtedue = CDate(tmpDRCopyRow.c_dtepaid)
                                        c_NewCreditRow.c_ponum = tmpDRCopyRow.c_refno
                                        c_NewCreditRow.c_cashdisc = False
                                        c_NewCreditRow.c_shipping = False
                                        c_NewCreditRow.c_salestax = False
                                        c_NewCreditRow.c_typeorder = "P"
                                        c_NewCreditRow.c_statcode = "P"
                                        c_NewCreditRow.c_cardid = ""
                                        c_NewCreditRow.c_comt1 = ""
                                        c_NewCreditRow.c_comt2 = ""
                                        c_NewCreditRow.c_comt3 = ""
                                        c_NewCreditRow.c_route = ""
                                        c_NewCreditRow.c_arcode = "C"
                                        c_NewCreditRow.c_discdays = "0"
                                        c_NewCreditRow.c_closed = "N"
                                        c_NewCreditRow.c_userct = ""
                                        c_NewCreditRow.c_usered = ""
                                        c_NewCreditRow.c_usersp = ""
                                        c_NewCreditRow.c_usercf = ""
                                        c_NewCreditRow.c_deptcode = ""
                                        c_NewCreditRow.c_mapcode = ""
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    Next

                Next

                If v_NewCreditRec Then
                    srcDSTableInvoice.Merge(tarDSTableInvoice)
                End If

            End If

            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            '========================================================
            '   Part : Billing
            '========================================================
            'update progress bar below


            v_CurrroCessStep = "5"
            v_ProCessStep = "ProCess " & v_CurrroCessStep
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Customer Billing Data (Step " & Trim(v_CurrroCessStep) & " of " & Trim(v_LastProcessStep) & " ) Record Cnt: " & v_ReckCount.ToString("N0"))

            Dim v_StateAbbr As String = ""
            t_CreditAmt = 0
            Dim v_Company As String = ""
            Dim v_Caddr1 As String = ""
            Dim v_Caddr2 As String = ""
            Dim v_Caddr3 As String = ""
            Dim v_Caddr4 As String = ""
            Dim v_Ccity As String = ""
            Dim v_Cstate As String = ""
            Dim v_Czip As String = ""
            Dim v_Contact As String = ""
            Dim v_LocPhone As String = ""
            Dim v_TolPhone As String = ""
            Dim v_prtstate As Boolean = False
            Dim v_CardNo As String = ""
            Dim v_CardNo2 As String = ""

            For j = 0 To v_ReckCount - 1

                If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo(j)) Then
                    Exit For
                End If

                If DeclareSystemVar.v_CancelLoadDataSet Then
                    Exit For
                End If
                v_TempCustNo = Trim(v_NewMatchCustNo(j))

                ' Billing is fetched again for each customer, so tabDSTableBilling holds only that
                ' customer's rows while their invoices are updated. If several rows match, the
                ' last one's values are what the invoice rows keep.
                Me.t_BillingTableAdapter.FillByCustNo(Me.t_CustomerDataSet.Billing, v_TempCustNo)

                For Each tmpDRBill In tabDSTableBilling.Rows
                    If tmpDRBill.c_custno = v_TempCustNo Then
                        v_Company = tmpDRBill.c_company
                        v_Caddr1 = tmpDRBill.c_addr1
                        v_Caddr2 = tmpDRBill.c_addr2
                        v_Caddr3 = tmpDRBill.c_addr3
                        v_Caddr4 = tmpDRBill.c_addr4
                        v_Ccity = tmpDRBill.c_city
                        v_Cstate = tmpDRBill.c_state
                        v_Czip = tmpDRBill.c_zip
                        v_Contact = tmpDRBill.c_contact
                        v_TolPhone = tmpDRBill.c_tolphone
                        v_LocPhone = tmpDRBill.c_locphone
                        v_prtstate = False

                        v_prtstate = False
                        If tmpDRBill.c_prtstate = False Then v_prtstate = True
                        If Mid(v_ARPrintOpt, 11, 1) = "Y" Then
                            If tmpDRBill.c_emailstm = True Then v_prtstate = True
                        End If

                        ' DBNull.Value.ToString returns an empty string, so null billing fields
                        ' become empty text. The emptiness tests below then treat them as blank
                        ' lines.
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_company) Then v_Company = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_addr1) Then v_Caddr1 = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_addr2) Then v_Caddr2 = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_addr3) Then v_Caddr3 = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_addr4) Then v_Caddr4 = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_city) Then v_Ccity = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_state) Then v_Cstate = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_zip) Then v_Czip = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_contact) Then v_Contact = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_tolphone) Then v_TolPhone = System.DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(tmpDRBill.c_locphone) Then v_LocPhone = System.DBNull.Value.ToString

                        ' v_cCountry is one value for the whole run, not the customer's own
                        ' country. Countries other than the four listed leave the address lines
                        ' exactly as stored.
                        Select Case v_cCountry
                            Case "United States"
                                ' The city line goes into the first empty line among addr2, addr3
                                ' and addr4, and any lines after it become "ZNULL". Order matters:
                                ' once addr2 is filled and addr3 is set to "ZNULL", the addr3 and
                                ' addr4 tests no longer see empty strings. US format is city,
                                ' comma, first two state characters, then zip.
                                If (Not ValidationUtilities.f_IsStringEmpty(v_Czip)) Then
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        v_Caddr2 = Trim(v_Ccity) & ", " & Mid(v_Cstate, 1, 2) & " " & v_Czip
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = Trim(v_Ccity) & ", " & Mid(v_Cstate, 1, 2) & " " & v_Czip
                                        v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = Trim(v_Ccity) & ", " & Mid(v_Cstate, 1, 2) & " " & v_Czip
                                Else
                                    ' Without a zip, no city line is built. Every empty line from
                                    ' the first empty one onward becomes "ZNULL", by the same
                                    ' cascade as above.
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        v_Caddr2 = "ZNULL" : v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = "ZNULL"
                                End If

                            Case "Canada"
                                If (Not ValidationUtilities.f_IsStringEmpty(v_Czip)) Then
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        ' The Canadian city line uses spaces only, with no comma,
                                        ' and is otherwise placed like the US one.
                                        v_Caddr2 = Trim(v_Ccity) & " " & Mid(v_Cstate, 1, 2) & " " & v_Czip
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = Trim(v_Ccity) & " " & Mid(v_Cstate, 1, 2) & " " & v_Czip
                                        v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = Trim(v_Ccity) & " " & Mid(v_Cstate, 1, 2) & " " & v_Czip
                                Else
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        v_Caddr2 = "ZNULL" : v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = "ZNULL"
                                End If

                            Case "Australia"
                                If (Not ValidationUtilities.f_IsStringEmpty(v_Czip)) Then
                                    ' The Australian state is cut to three characters, but values
                                    ' beginning "SA", "NT" or "WA" use just those two letters. A
                                    ' state starting "WA " therefore yields "WA", not "WA" with a
                                    ' trailing space.
                                    v_StateAbbr = Mid(v_Cstate, 1, 3)
                                    If (Mid(v_Cstate, 1, 2) = "SA") Then v_StateAbbr = "SA"
                                    If (Mid(v_Cstate, 1, 2) = "NT") Then v_StateAbbr = "NT"
                                    If (Mid(v_Cstate, 1, 2) = "WA") Then v_StateAbbr = "WA"
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        v_Caddr2 = Trim(v_Ccity) & " " & v_StateAbbr & " " & v_Czip
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = Trim(v_Ccity) & " " & v_StateAbbr & " " & v_Czip
                                        v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = Trim(v_Ccity) & " " & v_StateAbbr & " " & v_Czip
                                Else
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        v_Caddr2 = "ZNULL" : v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = "ZNULL"
                                End If

                            Case "United Kingdom"
                                If (Not ValidationUtilities.f_IsStringEmpty(v_Czip)) Then
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        ' The UK city line uses the whole trimmed state value
                                        ' rather than an abbreviation.
                                        v_Caddr2 = Trim(v_Ccity) & " " & Trim(v_Cstate) & " " & v_Czip
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = Trim(v_Ccity) & " " & Trim(v_Cstate) & " " & v_Czip
                                        v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = Trim(v_Ccity) & " " & Trim(v_Cstate) & " " & v_Czip
                                Else
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr2)) Then
                                        v_Caddr2 = "ZNULL" : v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr3)) Then
                                        v_Caddr3 = "ZNULL" : v_Caddr4 = "ZNULL"
                                    End If
                                    If (ValidationUtilities.f_IsStringEmpty(v_Caddr4)) Then v_Caddr4 = "ZNULL"
                                End If
                        End Select

                        '====================Customer credit Card on File=============
                        If (Mid(v_ARPrintOpt, 8, 1) = "Y") Or (Mid(v_ARPrintOpt, 10, 1) = "Y") Then
                            ' "NO CARD" stays when the customer has no default card. When several
                            ' of the customer's cards are loaded, the last match wins.
                            v_CardNo = "NO CARD"
                            v_CardNo2 = ""
                            For Each tmpDRCreditCard In tabDSTableCreditCard.Rows
                                If v_TempCustNo = tmpDRCreditCard.c_custno Then
                                    v_CardNo = Trim(Mid(tmpDRCreditCard.c_cardname, 5, 25))
                                    ' The card number goes through Main.p_Encryption with False,
                                    ' and the result is read back from slot 21. The two calls must
                                    ' stay in this order.
                                    Main.p_Encryption(False, tmpDRCreditCard.c_cardnumber)
                                    v_CardNo2 = Main.f_ReturnValuesC(21, 1)
                                    v_CardNo2 = Trim(v_CardNo2) & " - " & Trim(tmpDRCreditCard.c_cardvcode)
                                    ' The text appended next is v_StrToDayDate, so the
                                    ' f_ReturnStrDate call is kept immediately before it.
                                    Main.f_ReturnStrDate(False, tmpDRCreditCard.c_cardexpdte)
                                    v_CardNo2 = Trim(v_CardNo2) & " - " & Trim(v_StrToDayDate)
                                End If
                            Next
                        End If

                        '================================================================
                        For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                            If v_TempCustNo = tmpDRCopyRow.c_custno Then
                                tmpDRCopyRow.c_address = Trim(v_Contact) & " - " & Trim(v_LocPhone) & " - " & Trim(v_TolPhone)
                                tmpDRCopyRow.c_company = v_Company
                                tmpDRCopyRow.c_comt1 = v_Caddr1
                                tmpDRCopyRow.c_comt2 = v_Caddr2
                                tmpDRCopyRow.c_comt3 = v_Caddr3
                                tmpDRCopyRow.c_orderfrom = v_Caddr4
                                If Mid(v_ARPrintOpt, 7, 1) = "Y" Then
                                    If v_prtstate = True And v_CustNo = "000000" Then tmpDRCopyRow.c_statcode = "Z"

                                End If
                                ' All five bucket columns are zeroed first, so each row ends up
                                ' with its balance in at most one of c_ups1 to c_ups4. c_ups5
                                ' stays "0.00".
                                tmpDRCopyRow.c_ups1 = "0.00"
                                tmpDRCopyRow.c_ups2 = "0.00"
                                tmpDRCopyRow.c_ups3 = "0.00"
                                tmpDRCopyRow.c_ups4 = "0.00"
                                tmpDRCopyRow.c_ups5 = "0.00"
                                If Mid(v_ARPrintOpt, 8, 1) = "Y" Or Mid(v_ARPrintOpt, 10, 1) = "Y" Then
                                    tmpDRCopyRow.c_address = Trim(v_CardNo) & " - " & Trim(v_CardNo2)
                                End If
                                If tmpDRCopyRow.c_arcode = "A" Or tmpDRCopyRow.c_arcode = "B" Then
                                    Decimal.TryParse(tmpDRCopyRow.c_ibal, t_CreditAmt)
                                    Dim v_DaysOld1 As String = Main.f_ReturnDaysOld(v_ProCessDateTime, tmpDRCopyRow.c_dteship)
                                    Short.TryParse(v_DaysOld1, v_DaysOld)
                                    ' Buckets by age: up to 30 days goes to c_ups1, 31 to 60 to
                                    ' c_ups2, 61 to 90 to c_ups3, and over 90 to c_ups4. A balance
                                    ' of 200.00 at 75 days is put in c_ups3 as "200.00". A
                                    ' negative age, from a future date, falls in c_ups1.
                                    If (v_DaysOld < 31) Then tmpDRCopyRow.c_ups1 = t_CreditAmt.ToString("N2")
                                    If (v_DaysOld > 30 And v_DaysOld < 61) Then tmpDRCopyRow.c_ups2 = t_CreditAmt.ToString("N2")
                                    If (v_DaysOld > 60 And v_DaysOld < 91) Then tmpDRCopyRow.c_ups3 = t_CreditAmt.ToString("N2")
                                    If (v_DaysOld > 90) Then tmpDRCopyRow.c_ups4 = t_CreditAmt.ToString("N2")
                                End If
                                ' For invoices on "S" runs, a row with a cash discount has
                                ' c_discbal replaced by the full c_ibal once its age passes
                                ' c_discdays. With 10 discount days at 15 days old, the discount
                                ' balance becomes the full balance. A row without a cash discount
                                ' always shows the full balance.
                                If tmpDRCopyRow.c_arcode = "A" And v_DateOption = "S" Then
                                    If tmpDRCopyRow.c_cashdisc = True Then
                                        Dim v_DaysOld1 As String = Main.f_ReturnDaysOld(v_ProCessDateTime, tmpDRCopyRow.c_dteship)
                                        Short.TryParse(v_DaysOld1, v_DaysOld)

                                        Short.TryParse(tmpDRCopyRow.c_discdays, v_Days)
                                        If v_DaysOld > v_Days Then tmpDRCopyRow.c_discbal = tmpDRCopyRow.c_ibal
                                    Else
                                        tmpDRCopyRow.c_discbal = tmpDRCopyRow.c_ibal
                                    End If

                                End If

                            End If
                        Next


                    End If
                Next

            Next
            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            v_CurrroCessStep = "6"
            v_ProCessStep = "ProCess " & v_CurrroCessStep
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Report Data (Step " & Trim(v_CurrroCessStep) & " of " & Trim(v_LastProcessStep) & " )")
            v_NewCreditRec = False

            ' Both Billing tables are emptied, so the Billing table handed out on completion is
            ' empty.
            v_ProCessStep = "Billing"
            t_DataSetClone1.Tables(v_ProCessStep).Clear()
            t_CustomerDataSet.Billing.Clear()
            '===================================================================================
            v_ProCessStep = "Invoice"

            t_AllDataSet.Tables("Invoice").Clear()
            Dim v_ReckCount1 As Integer = 0
            ' The distinct customer list is rebuilt over the whole source table, credit and
            ' history rows included. One spare slot keeps the empty end marker.
            For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                v_ReckCount1 += 1
            Next
            v_ReckCount1 = v_ReckCount1 + 1
            Dim v_NewMatchCustNo1(v_ReckCount1) As Object
            For j = 0 To v_ReckCount1 - 1
                v_NewMatchCustNo1(j) = ""
            Next
            For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                For j = 0 To v_ReckCount1 - 1
                    If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo1(j)) Then
                        v_NewMatchCustNo1(j) = tmpDRCopyRow.c_custno
                        Exit For
                    Else
                        If Trim(v_NewMatchCustNo1(j)) = tmpDRCopyRow.c_custno Then
                            Exit For
                        End If
                    End If
                Next
            Next

            Dim v_TempCustNo1 As String = ""
            'copy from source table to target table
            For j = 0 To v_ReckCount1 - 1
                If ValidationUtilities.f_IsStringEmpty(v_NewMatchCustNo1(j)) Then Exit For

                v_TempCustNo1 = Trim(v_NewMatchCustNo1(j))
                For Each tmpDRCopyRow In srcDSTableInvoice.Rows
                    ' Only "P" rows are copied, which drops the "D" rows outside the date range
                    ' and the "Z" statement rows. Walking customer by customer keeps each
                    ' customer's invoices, credits and history together.
                    If v_TempCustNo1 = tmpDRCopyRow.c_custno AndAlso tmpDRCopyRow.c_statcode = "P" Then
                        tarDSTableInvoice.ImportRow(tmpDRCopyRow)
                    End If
                Next
            Next

            ' The source Invoice table is replaced with the filtered, grouped rows. That is the
            ' table delivered in t_DataSetClone2 on completion.
            t_DataSetClone2.Tables("Invoice").Clear()
            srcDSTableInvoice.Merge(tarDSTableInvoice)

            If DeclareSystemVar.v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Slot 20 set to "0" tells listeners that data was found, as opposed to the "1" set on
            ' the empty-result paths.
            Main.p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(Me.t_DataSetClone1, Me.t_DataSetClone2, Me.t_DataSetClone3, Me.t_DataSetClone4)

        Catch ex As Exception
            'show error
            RaiseEvent LoadDataSetError(v_ProCessStep)
            ' Any exception ends the run after LoadDataSetError. The exception itself is not
            ' passed on, only the last stage name.
            Exit Sub
        End Try

    End Sub


#End Region 'Tables

#End Region 'Procedures

End Class
