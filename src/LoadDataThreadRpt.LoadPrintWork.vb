Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

#Region "LoadPrintWork"
    ''' <summary>
    ''' Reads the report criteria and fills the Master, Calendar, Details, DetailKit, Invoice and
    ''' Distribution tables through their adapters. It copies each table into t_DataSetClone1, then
    ''' narrows those copies in four numbered steps. Each step imports passing rows into an empty
    ''' staging table from v_FilteredDataSet, clears the matching live table and merges the staged
    ''' rows back. Step 4 groups rows by invoice and, on the Master path, can fill calendar day
    ''' totals, calendar percentages and gross margin. v_CancelLoadDataSet is polled between stages,
    ''' and the run ends by raising a cancel, complete or error event.
    ''' </summary>
    Private Sub LoadPrintWork()
        Dim v_DivNo As String = Mid(v_CompNo, 1, 3)

        Dim v_FilteredDataSet As DataSet
        Dim v_SelStatus As String = ""
        Dim v_SelDeptCode As String = ""
        Dim v_SelTypeOrder As String = ""
        Dim v_SelTerritory As String = ""
        Dim v_FromDate As Date = Date.Now
        Dim v_ToDate As Date = Date.Now
        Dim v_SelWarehouse As String = ""
        Dim v_SelRoute As String = ""
        Dim v_SelTaxCode As String = ""
        Dim v_SelGrossProfit As Boolean = False
        Dim v_SelTermsType As Boolean = False
        Dim v_DetailInc As String = ""
        ' Criteria come from f_ReturnValuesC by fixed slot number. Slot 10 is a string of status
        ' letters that later tests check with f_IsThisCharPresent against groups such as "MD",
        ' "SITC" and "DI".
        v_SelStatus = Trim(f_ReturnValuesC(10, 1))
        v_SelDeptCode = Trim(f_ReturnValuesC(11, 1))
        v_SelTypeOrder = Trim(f_ReturnValuesC(12, 1))
        v_SelTerritory = Trim(f_ReturnValuesC(13, 1))
        ' The from and to dates are assigned straight from their slots. A slot value that cannot
        ' convert to Date throws here, outside the Try block below, so it reaches the caller
        ' instead of raising LoadDataSetError.
        v_FromDate = f_ReturnValuesC(14, 1)
        v_ToDate = f_ReturnValuesC(15, 1)
        v_SelRoute = Trim(f_ReturnValuesC(16, 1))
        v_SelWarehouse = Trim(f_ReturnValuesC(17, 1))
        v_DetailInc = f_ReturnValuesC(18, 1)
        v_SelTaxCode = Trim(f_ReturnValuesC(23, 1))
        ' Gross margin is computed only when slot 24 trims to exactly "Y"; any other value leaves
        ' it off.
        If Trim(f_ReturnValuesC(24, 1)) = "Y" Then
            v_SelGrossProfit = True
        End If
        Dim v_SelPosted As String = Trim(f_ReturnValuesC(25, 1))
        ' Slot 28 must equal "Corner" to turn on the terms filter, which step 2 uses to keep only
        ' Master rows whose terms start with "008".
        If Trim(f_ReturnValuesC(28, 1)) = "Corner" Then
            v_SelTermsType = True
        End If
        ' "000000" is the match-all customer value. It stays in force unless the status letters
        ' pass the "SIT" test, in which case slot 29 supplies the one customer number that the
        ' shipped-date filter accepts.
        Dim v_SelCustNo As String = "000000"
        If f_IsThisCharPresent("SIT", v_SelStatus) Then
            v_SelCustNo = Trim(f_ReturnValuesC(29, 1))
        End If

        Dim v_Date1, v_Date2, v_Date3, v_Date4 As Date
        Dim v_Date5 As Date
        Dim v_CurrTotal, v_XferTot, v_DiscTot As Decimal
        Dim v_ProcessStep As String
        ' All look-back dates hang off the start of the from date. For a from date on the 10th,
        ' v_Date2 is the 9th, v_Date3 and v_Date5 are the 5th, and v_Date4 is 180 days earlier.
        ' v_Date2 and v_Date4 are passed to the FillBy queries, while v_Date3 and v_Date5 serve as
        ' default ship dates for posted orders.
        v_Date1 = f_ReturnFilterDateTimes(True, v_FromDate)
        v_Date2 = v_Date1.AddDays(-1)
        v_Date3 = v_Date1.AddDays(-5)
        v_Date4 = v_Date1.AddDays(-180)
        v_Date5 = v_Date1.AddDays(-5)
        v_CurrTotal = 0
        v_XferTot = 0
        v_DiscTot = 0

        ' A cancel requested before the work starts raises LoadDataSetCancel and skips every load.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
        Else
            ' v_ProcessStep names the stage in progress and is what LoadDataSetError receives, so
            ' it is updated before each load and processing step.
            v_ProcessStep = "default"
            Try
                ' Each t_DataTableN flag enables one load group. Both Master fills can run in the
                ' same pass and add to the same typed table, whose combined rows are then merged
                ' into the clone.
                If t_DataTable1 Then                            'Master Table
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                    v_ProcessStep = "Master"
                    If f_IsThisCharPresent("MD", v_SelStatus) Then
                        t_MasterTableAdapter.FillByOnlyStat(t_OrdersDataSet.Master, "O")
                    End If
                    If f_IsThisCharPresent("SITC", v_SelStatus) Then
                        ' In posted mode the closed-status fill is passed v_Date4, 180 days before
                        ' the from date; otherwise the fill of orders no longer open (status other
                        ' than "O") is passed v_Date2.
                        If v_SelPosted = "Y" Then
                            t_MasterTableAdapter.FillByStatClosed(t_OrdersDataSet.Master, "C", v_Date4)
                        Else
                            t_MasterTableAdapter.FillByPostDate(t_OrdersDataSet.Master, "O", v_Date2)
                        End If
                    End If
                    ' The clone table is cleared before the merge and the typed table after it, so
                    ' each run starts empty and rows from an earlier run do not carry over.
                    t_DataSetClone1.Tables(v_ProcessStep).Clear()
                    t_DataSetClone1.Tables(v_ProcessStep).Merge(t_OrdersDataSet.Master)
                    t_OrdersDataSet.Master.Clear()
                    v_ProcessStep = "Calendar"
                    ' Calendar rows are loaded whole; they form the grid that the closed-sales
                    ' step fills with dates, amounts and percentages.
                    t_CalendarTableAdapter.Fill(t_OrdersDataSet.Calendar)
                    t_DataSetClone1.Tables(v_ProcessStep).Clear()
                    t_DataSetClone1.Tables(v_ProcessStep).Merge(t_OrdersDataSet.Calendar)
                    t_OrdersDataSet.Calendar.Clear()
                End If
                ' Cancellation is checked after every load group, so a late request still stops
                ' before the next adapter call.
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Details and kit rows are loaded only when the status letters pass the "DI" test.
                ' Open rows are filled with status "O" and posted rows with "P", and only the
                ' posted detail fill is given the v_Date2 bound.
                If t_DataTable2 Then          'Details/Kit Tables
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Orders Data....")
                    v_ProcessStep = "Details"
                    If f_IsThisCharPresent("DI", v_SelStatus) Then
                        If f_IsThisCharPresent("MD", v_SelStatus) Then
                            t_DetailsTableAdapter.FillByStatOnly(t_OrdersDataSet.Details, "O")
                            t_DetailKitTableAdapter.FillByStatOnly(t_OrdersDataSet.DetailKit, "O")
                        End If
                        If f_IsThisCharPresent("SI", v_SelStatus) Then
                            t_DetailsTableAdapter.FillByPostDate(t_OrdersDataSet.Details, "P", v_Date2)
                            t_DetailKitTableAdapter.FillByStatOnly(t_OrdersDataSet.DetailKit, "P")
                        End If
                        t_DataSetClone1.Tables(v_ProcessStep).Clear()
                        t_DataSetClone1.Tables(v_ProcessStep).Merge(t_OrdersDataSet.Details)
                        t_OrdersDataSet.Details.Clear()
                        ' The DetailKit copy is kept separate here; step 3 flags its rows and
                        ' merges them into Details.
                        v_ProcessStep = "DetailKit"
                        t_DataSetClone1.Tables(v_ProcessStep).Clear()
                        t_DataSetClone1.Tables(v_ProcessStep).Merge(t_OrdersDataSet.DetailKit)
                        t_OrdersDataSet.DetailKit.Clear()
                    End If
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 Then         'Invoice Table
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Invoice Data....")
                    v_ProcessStep = "Invoice"
                    ' Invoice and Distribution fills are both given v_Date2. The Distribution rows
                    ' supply the paid and discount amounts that step 1 adds to type "R" orders.
                    t_InvoiceTableAdapter.FillByPostDate(t_OrdersDataSet.Invoice, v_Date2)
                    t_DataSetClone1.Tables(v_ProcessStep).Clear()
                    t_DataSetClone1.Tables(v_ProcessStep).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable4 Then                     'Distribution
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Distribution Data....")
                    v_ProcessStep = "Distribution"
                    t_DistributionTableAdapter.FillByPostDate(t_OrdersDataSet.Distribution, v_Date2)
                    t_DataSetClone1.Tables(v_ProcessStep).Clear()
                    t_DataSetClone1.Tables(v_ProcessStep).Merge(t_OrdersDataSet.Distribution)
                    t_OrdersDataSet.Distribution.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                'Set Processing Count Variable Here
                Dim v_ProcStepNo As String = "1"
                ' The step count is fixed at four and only feeds the progress text.
                Dim v_ProcStepCnt As String = "4"

                v_ProcessStep = "ProCess " & v_ProcStepNo
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Master Orders Data (Step " & Trim(v_ProcStepNo) & " of " & Trim(v_ProcStepCnt) & " )")
                Dim v_NoRowSw As Boolean = True
                ' Clone copies the table layout without rows, so v_FilteredDataSet supplies empty
                ' staging tables with the same columns. ImportRow into them carries over the
                ' source row values.
                v_FilteredDataSet = t_DataSetClone1.Clone
                v_FilteredDataSet.Clear()

                Dim v_MTable As DataTable = v_FilteredDataSet.Tables("Master")
                ' Apart from v_MTable, these variables point at the live t_DataSetClone1 tables.
                ' Edits made through them change the data that the complete event hands back.
                Dim v_DTable As DataTable = t_DataSetClone1.Tables("Details")
                Dim v_KTable As DataTable = t_DataSetClone1.Tables("DetailKit")
                Dim v_SMTable As DataTable = t_DataSetClone1.Tables("Master")
                Dim v_ITable As DataTable = t_DataSetClone1.Tables("Invoice")
                Dim v_DActTable As DataTable = t_DataSetClone1.Tables("Distribution")
                Dim v_CATable As DataTable = t_DataSetClone1.Tables("Calendar")
                Dim v_HistRowCnt As Integer
                v_FilteredDataSet.Tables("Master").Clear()
                v_HistRowCnt = 0
                ' Every date range test compares against these two bounds, inclusive at both ends.
                Dim v_FromStDate As Date = f_ReturnFilterDateTimes(True, v_FromDate)
                Dim v_EndStDate As Date = f_ReturnFilterDateTimes(False, v_ToDate)
                Dim xSMRow As DataRow
                ' Step 1 first normalises codes. A null or empty territory, department or tax code
                ' becomes "UKN", and an empty route becomes "NONE". The equality filters in step 2
                ' therefore always compare strings, and such rows pass only when that filter is at
                ' its match-all value or asks for the default.
                For Each xSMRow In v_SMTable.Rows
                    If IsDBNull(xSMRow("c_terrcode")) Then
                        xSMRow("c_terrcode") = "UKN"
                    ElseIf f_IsStringEmpty(xSMRow("c_terrcode")) Then
                        xSMRow("c_terrcode") = "UKN"
                    End If
                    If IsDBNull(xSMRow("c_deptcode")) Then
                        xSMRow("c_deptcode") = "UKN"
                    ElseIf f_IsStringEmpty(xSMRow("c_deptcode")) Then
                        xSMRow("c_deptcode") = "UKN"
                    End If
                    If IsDBNull(xSMRow("c_route")) Then
                        xSMRow("c_route") = "NONE"
                    ElseIf f_IsStringEmpty(xSMRow("c_route")) Then
                        xSMRow("c_route") = "NONE"
                    End If
                    If IsDBNull(xSMRow("c_taxcode")) Then
                        xSMRow("c_taxcode") = "UKN"
                    ElseIf f_IsStringEmpty(xSMRow("c_taxcode")) Then
                        xSMRow("c_taxcode") = "UKN"
                    End If
                    ' In posted mode the ship date is rewritten before the range test. Type "S"
                    ' orders take v_Date3, or their close date if their status is "C".
                    If v_SelPosted = "Y" Then                  'If Posted Sales and Transfers
                        If xSMRow("c_typeorder") = "S" Then
                            xSMRow("c_dteship") = v_Date3
                            If xSMRow("c_statcode") = "C" Then
                                xSMRow("c_dteship") = xSMRow("c_dteclosed")
                            End If
                            v_ProcessStep = "ProCess 1a"
                        End If
                        ' Type "R" orders start from v_Date3 and add each matching Distribution
                        ' row's paid and discount amounts to the order total. A row matches when
                        ' its trimmed c_refno equals the invoice number and the customer numbers
                        ' agree. If the result is zero or more, the ship date becomes v_Date5,
                        ' which a match sets to that row's paid date. For example, a total of
                        ' -100.00 with 80.00 paid and 20.00 discount sums to 0, so the paid date
                        ' is used; with only 50.00 paid the date stays at v_Date3.
                        If xSMRow("c_typeorder") = "R" Then
                            xSMRow("c_dteship") = v_Date3
                            v_Date5 = v_Date3
                            ' TryParse sets v_CurrTotal to 0 when c_totsale does not parse, so
                            ' each type "R" order starts its sum fresh.
                            Decimal.TryParse(xSMRow("c_totsale"), v_CurrTotal)
                            v_ProcessStep = "ProCess 1b"
                            ' xARRow is untyped, so members such as c_refno and c_dtepaid are
                            ' resolved at run time through late binding, which needs Option Strict
                            ' Off. The same holds for the other Object row variables below.
                            Dim xARRow
                            For Each xARRow In v_DActTable.Rows
                                If xSMRow("c_invno") = Trim(xARRow.c_refno) Then
                                    If xSMRow("c_custno") = xARRow.c_custno Then
                                        Decimal.TryParse(xARRow.c_amtpaid, v_XferTot)
                                        Decimal.TryParse(xARRow.c_discamt, v_DiscTot)
                                        v_CurrTotal = v_CurrTotal + (v_XferTot + v_DiscTot)
                                        v_Date5 = xARRow.c_dtepaid
                                    End If
                                End If
                            Next
                            If v_CurrTotal >= 0 Then
                                xSMRow("c_dteship") = v_Date5
                            End If
                        End If
                    End If
                    ' This applies to type "C" orders when the selected types include "C" and the
                    ' status passes the "MD" test. The confirm date replaces the added date, so
                    ' the added-date range test below works on confirmation.
                    If f_IsThisCharPresent("MD", v_SelStatus) Then            'Added in Date Range, Only check for Master
                        If f_IsThisCharPresent(v_SelTypeOrder, "C") And xSMRow("c_typeorder") = "C" Then
                            xSMRow("c_dteadded") = xSMRow("c_dteconfirm")
                        End If
                    End If
                Next

                ' The second pass of step 1 stages rows whose added date (for "MD" status) or ship
                ' date (for "SITC" status) lies in the range. The "SIT" group also requires the
                ' chosen customer unless it is "000000". v_HistRowCnt counts staged rows for the
                ' progress text.
                Dim xOrdRow As Object
                For Each xOrdRow In v_SMTable.Rows
                    ' Exit For ends the pass early, and the cancel check after the loop then
                    ' raises the event.
                    If v_CancelLoadDataSet Then Exit For 'If a close form event was triggered, then exit process
                    If f_IsThisCharPresent("MD", v_SelStatus) Then                  'Added in Date Range
                        If xOrdRow.c_dteadded >= v_FromStDate And xOrdRow.c_dteadded <= v_EndStDate Then
                            v_MTable.ImportRow(xOrdRow)
                            v_NoRowSw = False
                            v_HistRowCnt = v_HistRowCnt + 1
                        End If
                    End If
                    If f_IsThisCharPresent("SITC", v_SelStatus) Then             'Shipped in Date Range 
                        If xOrdRow.c_dteship >= v_FromStDate And xOrdRow.c_dteship <= v_EndStDate Then
                            If f_IsThisCharPresent("SIT", v_SelStatus) Then      'add On Transfer Qualifier for only Specific Customer
                                If v_SelCustNo = xOrdRow.c_custno Or v_SelCustNo = "000000" Then
                                    v_MTable.ImportRow(xOrdRow)
                                    v_NoRowSw = False
                                    v_HistRowCnt = v_HistRowCnt + 1
                                End If
                            Else
                                v_MTable.ImportRow(xOrdRow)
                                v_NoRowSw = False
                                v_HistRowCnt = v_HistRowCnt + 1
                            End If
                        End If
                    End If
                Next

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' When nothing was staged, the run ends as complete rather than cancelled. v_Msg
                ' names the empty stage, slot 20 of the pass-back values is set to "1", and the
                ' clones are returned as they stand.
                If v_NoRowSw Then
                    v_Msg = "(2a) No Master Orders found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                Else
                    v_NoRowSw = True
                End If

                'Second Filter Test is based on Type, Warehouse, Territory, Route, Department, Tax and Terms on the Master Orders
                v_ProcStepNo = "2"
                v_ProcessStep = "ProCess " & v_ProcStepNo
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Filtering Master Data (Step " & Trim(v_ProcStepNo) & " of " & Trim(v_ProcStepCnt) & " ) Record Cnt: " & v_HistRowCnt.ToString("N0"))

                ' Clearing the live Master table and merging the staged rows replaces its contents
                ' with the step 1 survivors. The staging table is cleared next so step 2 can reuse
                ' it.
                t_DataSetClone1.Tables("Master").Clear()
                v_SMTable.Merge(v_MTable)

                v_FilteredDataSet.Tables("Master").Clear()
                ' "000" means no terms filter. When the terms option is on, only rows whose
                ' c_terms begins with "008" pass.
                Dim v_ChkTermsType As String = "000"               'No Filter
                If v_SelTermsType Then
                    v_ChkTermsType = "008"
                End If

                v_NoRowSw = True
                Dim xTMRow As Object
                For Each xTMRow In v_SMTable.Rows
                    If v_CancelLoadDataSet Then Exit For 'If a close form event was triggered, then exit process
                    ' A row passes when its type is among the selected types and each of
                    ' warehouse, territory, route, department and tax either has its match-all
                    ' selection ("000", or "00000" for route) or equals the row value. For
                    ' example, territory "000" with department "D12" keeps every territory but
                    ' only department "D12".
                    If f_IsThisCharPresent(v_SelTypeOrder, xTMRow.c_typeorder) AndAlso (v_SelWarehouse = "000" Or v_SelWarehouse = xTMRow.c_warehouse) AndAlso (v_SelTerritory = "000" Or v_SelTerritory = xTMRow.c_terrcode) AndAlso (v_SelRoute = "00000" Or v_SelRoute = xTMRow.c_route) AndAlso (v_SelDeptCode = "000" Or v_SelDeptCode = xTMRow.c_deptcode) AndAlso (v_SelTaxCode = "000" Or v_SelTaxCode = xTMRow.c_taxcode) AndAlso (v_ChkTermsType = "000" Or v_ChkTermsType = Mid(xTMRow.c_terms, 1, 3)) Then
                        v_MTable.ImportRow(xTMRow)
                        v_NoRowSw = False
                    End If
                Next

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' This is the same early completion as in step 1; "(2b)" marks that the attribute
                ' filter removed every row.
                If v_NoRowSw Then
                    v_Msg = "(2b) No Master Orders found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                Else
                    v_NoRowSw = True
                End If

                v_ProcStepNo = "3"
                v_ProcessStep = "ProCess " & v_ProcStepNo
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Detail Orders Data (Step " & Trim(v_ProcStepNo) & " of " & Trim(v_ProcStepCnt) & " ) Record Cnt: " & v_HistRowCnt.ToString("N0"))

                ' After this merge the live Master table holds only rows that passed both steps.
                ' v_MTable still holds the same rows until it is reassigned below.
                t_DataSetClone1.Tables("Master").Clear()
                v_SMTable.Merge(v_MTable)

                ' Step 3 runs only for the "DI" statuses. After the merge, kit lines carry "*" in
                ' c_addon and plain detail lines carry an empty value, since both end up sharing
                ' the Details table.
                If f_IsThisCharPresent("DI", v_SelStatus) Then
                    Dim xKRow As Object
                    Dim v_KitToDetailSw As Boolean = False 'Move Kit Items to Details
                    For Each xKRow In v_KTable.Rows
                        xKRow.c_addon = "*"
                        ' Every detail and kit line starts at status "D". The matching pass below
                        ' flips a line to "O" only if its invoice is still in Master, so lines for
                        ' filtered-out orders stay "D" and are dropped.
                        xKRow.c_statcode = "D"
                        v_KitToDetailSw = True
                    Next

                    Dim xDRow As Object
                    For Each xDRow In v_DTable.Rows
                        xDRow.c_addon = ""                   'Reset for Pulling below
                        xDRow.c_statcode = "D"
                    Next

                    Dim v_InvNo As String = ""
                    If v_KitToDetailSw Then
                        v_DTable.Merge(v_KTable)
                    End If

                    v_NoRowSw = True
                    Dim xMRow As Object
                    ' For each line, the Master rows are scanned up to the first invoice match, so
                    ' the cost grows with lines times orders. When the status selection is exactly
                    ' "D", the line's ship date is replaced with the order's added date, so the
                    ' range test below works on order dates.
                    For Each xDRow In v_DTable.Rows
                        If v_CancelLoadDataSet Then Exit For  'If a close form event was triggered, then exit process
                        v_InvNo = xDRow.c_invno
                        For Each xMRow In v_SMTable.Rows
                            If xMRow.c_invno = v_InvNo Then
                                xDRow.c_statcode = "O"
                                If v_SelStatus = "D" Then
                                    xDRow.c_dteship = xMRow.c_dteadded
                                End If
                                v_NoRowSw = False
                                Exit For
                            End If
                        Next
                    Next

                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If

                    ' "(2c)" means no line belonged to a remaining order.
                    If v_NoRowSw Then
                        v_Msg = "(2c) No Detail Order Items found to report for Criteria given..."
                        p_PassValuesC(20, "1")
                        RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                        Exit Sub
                    End If

                    ' Staging now switches to the Details table of v_FilteredDataSet. A line is
                    ' kept only if it matched an order and its ship date lies in the range, and
                    ' v_HistRowCnt restarts to count the kept lines.
                    v_MTable = v_FilteredDataSet.Tables("Details")
                    v_FilteredDataSet.Tables("Details").Clear()
                    v_HistRowCnt = 0
                    v_NoRowSw = True
                    For Each xDRow In v_DTable.Rows
                        If v_CancelLoadDataSet Then Exit For  'If a close form event was triggered, then exit process
                        If xDRow.c_statcode = "O" Then
                            If xDRow.c_dteship >= v_FromStDate And xDRow.c_dteship <= v_EndStDate Then
                                If v_ChkTermsType Then
                                    xDRow.c_discid3 = xDRow.c_itemno   'Update Field to show Terms Defined Percent Discount
                                End If
                                v_MTable.ImportRow(xDRow)
                                v_NoRowSw = False
                                v_HistRowCnt = v_HistRowCnt + 1
                            End If
                        End If
                    Next

                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If

                    If v_NoRowSw Then
                        v_Msg = "(2d) No Detail Order Items found to report for Criteria given..."
                        p_PassValuesC(20, "1")
                        RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                        Exit Sub
                    End If

                    ' The live Details table is replaced with the kept lines, as was done for
                    ' Master.
                    t_DataSetClone1.Tables("Details").Clear()
                    v_DTable.Merge(v_MTable)
                End If

                v_NoRowSw = True
                v_ProcStepNo = "4"
                v_ProcessStep = "ProCess " & v_ProcStepNo
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Data (Step " & Trim(v_ProcStepNo) & " of " & Trim(v_ProcStepCnt) & " ) Record Cnt: " & v_HistRowCnt.ToString("N0"))

                ' Step 4 reorders the live table. An array collects each distinct invoice number
                ' in the order first seen, then rows are imported invoice by invoice, so all rows
                ' of one invoice end up together. For invoices A, B, A, C the array is A, B, C and
                ' the output order is A, A, B, C.
                Dim v_Count2, v_Count20 As Integer
                Dim v_CkInvNo() As Object, xKInvNo As String
                Dim xBRow As Object
                Dim xRow As Object
                ' The "DI" path reorders Details and stops there; the calendar and gross margin
                ' work is done only in the other branch, on Master.
                If f_IsThisCharPresent("DI", v_SelStatus) Then
                    v_MTable = v_FilteredDataSet.Tables("Details")
                    v_FilteredDataSet.Tables("Details").Clear()
                    v_ProcessStep = "Details"

                    'Sort out Unique Invoice into Array, only once
                    v_Count20 = 0
                    ' The scans below use one more slot than there are rows. Even if every row has
                    ' a different invoice, an empty slot is left, and the first empty slot marks
                    ' the end of the list.
                    For Each xRow In v_DTable.Rows
                        v_Count20 = v_Count20 + 1
                    Next
                    v_Count20 = v_Count20 + 1
                    ReDim v_CkInvNo(v_Count20)
                    For v_Count2 = 0 To v_Count20 - 1
                        v_CkInvNo(v_Count2) = ""
                    Next
                    ' Each row scans from slot 0. It stops at its own invoice if that is already
                    ' stored, or else writes itself into the first empty slot.
                    For Each xBRow In v_DTable.Rows
                        For v_Count2 = 0 To v_Count20 - 1
                            If f_IsStringEmpty(v_CkInvNo(v_Count2)) Then
                                v_CkInvNo(v_Count2) = xBRow.c_invno
                                Exit For
                            ElseIf Trim(v_CkInvNo(v_Count2)) = xBRow.c_invno Then
                                Exit For
                            End If
                        Next
                    Next
                    xKInvNo = ""
                    For v_Count2 = 0 To v_Count20 - 1
                        If v_CancelLoadDataSet Then Exit For  'If a close form event was triggered, then exit process
                        If f_IsStringEmpty(v_CkInvNo(v_Count2)) Then Exit For 'Exit Invoice Loop
                        xKInvNo = Trim(v_CkInvNo(v_Count2))
                        ' Rows are imported in the outer loop's invoice order, so the staged table
                        ' ends up grouped. The live table is then cleared and refilled from it.
                        For Each xBRow In v_DTable.Rows
                            If xKInvNo = xBRow.c_invno Then
                                v_MTable.ImportRow(xBRow)          'Place data into proper order with the existing DataSet order 
                            End If
                        Next
                    Next
                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If
                    t_DataSetClone1.Tables("Details").Clear()
                    v_DTable.Merge(v_MTable)
                    v_FilteredDataSet.Tables("Details").Clear()
                Else
                    ' This applies the same distinct-invoice grouping as the Details branch, to
                    ' Master rows.
                    v_MTable = v_FilteredDataSet.Tables("Master")
                    v_FilteredDataSet.Tables("Master").Clear()
                    v_ProcessStep = "Master"

                    'Sort out Unique Invoice into Array, only once
                    v_Count20 = 0
                    For Each xRow In v_SMTable.Rows
                        v_Count20 = v_Count20 + 1
                    Next
                    v_Count20 = v_Count20 + 1
                    ReDim v_CkInvNo(v_Count20)
                    For v_Count2 = 0 To v_Count20 - 1
                        v_CkInvNo(v_Count2) = ""
                    Next
                    For Each xBRow In v_SMTable.Rows
                        For v_Count2 = 0 To v_Count20 - 1
                            If f_IsStringEmpty(v_CkInvNo(v_Count2)) Then
                                v_CkInvNo(v_Count2) = xBRow.c_invno
                                Exit For
                            ElseIf Trim(v_CkInvNo(v_Count2)) = xBRow.c_invno Then
                                Exit For
                            End If
                        Next
                    Next
                    xKInvNo = ""
                    For v_Count2 = 0 To v_Count20 - 1
                        If f_IsStringEmpty(v_CkInvNo(v_Count2)) Then Exit For 'Exit Invoice Loop
                        If v_CancelLoadDataSet Then Exit For  'If a close form event was triggered, then exit process
                        xKInvNo = Trim(v_CkInvNo(v_Count2))
                        For Each xBRow In v_SMTable.Rows
                            If xKInvNo = xBRow.c_invno Then
                                v_MTable.ImportRow(xBRow)          'Place data into proper order with the existing DataSet order 
                            End If
                        Next
                    Next
                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If
                    t_DataSetClone1.Tables("Master").Clear()
                    v_SMTable.Merge(v_MTable)
                    v_FilteredDataSet.Tables("Master").Clear()

                    Dim v_DayTot, v_DayAmt, v_DayPct As Decimal
                    v_DayTot = 0
                    v_DayAmt = 0
                    v_DayPct = 0

                    ' For closed sales, up to 42 days (six weeks of seven) are written into the
                    ' calendar rows, starting at the from date. Each day goes to the row whose
                    ' c_keyweek matches the current week number, in the slot chosen by weekday.
                    If f_IsThisCharPresent("C", v_SelStatus) Then          'Closed in Date Range
                        'Pre-Load Current Week to Work off of Daily below
                        Dim v_CurrCalDate As Date = v_FromStDate
                        ' DayOfWeek gives 0 for Sunday through 6 for Saturday, so slot 01 is
                        ' Sunday and slot 07 is Saturday. For a from date on a Wednesday, the
                        ' first week fills slots 04 to 07, and the next Sunday goes into week
                        ' "002".
                        Dim v_CurrCalDy As String = CStr(v_CurrCalDate.DayOfWeek)
                        Dim v_CurrCalCntr, v_CalItem As Short
                        v_CurrCalCntr = 1
                        Dim v_CurrWeekNo As String = "001"
                        Dim v_CurrDayOfMonth As String = f_ReturnDayOfMonth(v_CurrCalDate)
                        Dim v_CurrPrdNSD As String = f_ReturnPeriodNSD(v_CurrCalDate)
                        v_CalItem = 1
                        Dim xCARow As Object
                        Do
                            ' After Saturday the weekday counter reaches 7. Resetting it to 0 and
                            ' raising the week counter moves the next day into slot 01 of the
                            ' following week row.
                            If v_CurrCalDy = 7 Then
                                v_CurrCalCntr = v_CurrCalCntr + 1
                                v_CurrCalDy = 0
                                If v_CurrCalCntr > 6 Then Exit Do
                            End If
                            Select Case v_CurrCalCntr
                                Case 1
                                    v_CurrWeekNo = "001"
                                Case 2
                                    v_CurrWeekNo = "002"
                                Case 3
                                    v_CurrWeekNo = "003"
                                Case 4
                                    v_CurrWeekNo = "004"
                                Case 5
                                    v_CurrWeekNo = "005"
                                Case 6
                                    v_CurrWeekNo = "006"
                            End Select
                            ' Each day writes its day of month and period into the day and period
                            ' columns of its slot. These pairs are the keys that sales are matched
                            ' against below.
                            For Each xCARow In v_CATable.Rows
                                If xCARow.c_keyweek = v_CurrWeekNo Then
                                    v_CurrDayOfMonth = f_ReturnDayOfMonth(v_CurrCalDate)
                                    v_CurrPrdNSD = f_ReturnPeriodNSD(v_CurrCalDate)

                                    Select Case v_CurrCalDy
                                            'Continue Loading Calendar Day Defintions from above
                                        Case "0"
                                            xCARow.c_day01 = v_CurrDayOfMonth
                                            xCARow.c_prd01 = v_CurrPrdNSD
                                        Case "1"
                                            xCARow.c_day02 = v_CurrDayOfMonth
                                            xCARow.c_prd02 = v_CurrPrdNSD
                                        Case "2"
                                            xCARow.c_day03 = v_CurrDayOfMonth
                                            xCARow.c_prd03 = v_CurrPrdNSD
                                        Case "3"
                                            xCARow.c_day04 = v_CurrDayOfMonth
                                            xCARow.c_prd04 = v_CurrPrdNSD
                                        Case "4"
                                            xCARow.c_day05 = v_CurrDayOfMonth
                                            xCARow.c_prd05 = v_CurrPrdNSD
                                        Case "5"
                                            xCARow.c_day06 = v_CurrDayOfMonth
                                            xCARow.c_prd06 = v_CurrPrdNSD
                                        Case "6"
                                            xCARow.c_day07 = v_CurrDayOfMonth
                                            xCARow.c_prd07 = v_CurrPrdNSD
                                    End Select
                                End If
                            Next
                            ' After the loop, v_CurrCalDate is the first day not written, either
                            ' the day after the range end or the day after the last day of the
                            ' sixth week row. That is why the sales test below uses a strict
                            ' less-than.
                            v_CurrCalDate = v_CurrCalDate.AddDays(1)
                            v_CurrCalDy = v_CurrCalDy + 1
                            If v_CurrCalDate > v_EndStDate Then Exit Do
                            v_CalItem = v_CalItem + 1
                        Loop While v_CalItem <= 42

                        ' Each Master row shipped within the written days adds its c_totsale to
                        ' the calendar cell whose day and period both match its ship date. Only
                        ' the first matching cell in the first matching row is updated. Amounts
                        ' are stored as "N2" text and read back with Decimal.TryParse, which
                        ' accepts the group separators that "N2" adds. For example, "1,250.00"
                        ' plus an order of 100.00 becomes "1,350.00".
                        For Each xRow In v_SMTable.Rows
                            If xRow.c_dteship >= v_FromStDate And xRow.c_dteship < v_CurrCalDate Then
                                'Changing Invoices into closest period date in 1 of the 4 week cycle days... Sales Summary/Weekly Sales By Type Div/Dept by Day
                                Decimal.TryParse(xRow.c_totsale, v_DayTot)
                                v_CurrDayOfMonth = f_ReturnDayOfMonth(xRow.c_dteship)
                                v_CurrPrdNSD = f_ReturnPeriodNSD(xRow.c_dteship)
                                For Each xCARow In v_CATable.Rows
                                    If xCARow.c_day01 = v_CurrDayOfMonth And xCARow.c_prd01 = v_CurrPrdNSD Then
                                        ' A blank or null cell parses to 0, so the first sale
                                        ' written there starts from zero.
                                        Decimal.TryParse(xCARow.c_amt01, v_DayAmt)
                                        v_DayAmt = v_DayTot + v_DayAmt
                                        xCARow.c_amt01 = v_DayAmt.ToString("N2")
                                        Exit For
                                    ElseIf xCARow.c_day02 = v_CurrDayOfMonth And xCARow.c_prd02 = v_CurrPrdNSD Then
                                        Decimal.TryParse(xCARow.c_amt02, v_DayAmt)
                                        v_DayAmt = v_DayTot + v_DayAmt
                                        xCARow.c_amt02 = v_DayAmt.ToString("N2")
                                        Exit For
                                    ElseIf xCARow.c_day03 = v_CurrDayOfMonth And xCARow.c_prd03 = v_CurrPrdNSD Then
                                        Decimal.TryParse(xCARow.c_amt03, v_DayAmt)
                                        v_DayAmt = v_DayTot + v_DayAmt
                                        xCARow.c_amt03 = v_DayAmt.ToString("N2")
                                        Exit For
                                    ElseIf xCARow.c_day04 = v_CurrDayOfMonth And xCARow.c_prd04 = v_CurrPrdNSD Then
                                        Decimal.TryParse(xCARow.c_amt04, v_DayAmt)
                                        v_DayAmt = v_DayTot + v_DayAmt
                                        xCARow.c_amt04 = v_DayAmt.ToString("N2")
                                        Exit For
                                    ElseIf xCARow.c_day05 = v_CurrDayOfMonth And xCARow.c_prd05 = v_CurrPrdNSD Then
                                        Decimal.TryParse(xCARow.c_amt05, v_DayAmt)
                                        v_DayAmt = v_DayTot + v_DayAmt
                                        xCARow.c_amt05 = v_DayAmt.ToString("N2")
                                        Exit For
                                    ElseIf xCARow.c_day06 = v_CurrDayOfMonth And xCARow.c_prd06 = v_CurrPrdNSD Then
                                        Decimal.TryParse(xCARow.c_amt06, v_DayAmt)
                                        v_DayAmt = v_DayTot + v_DayAmt
                                        xCARow.c_amt06 = v_DayAmt.ToString("N2")
                                        Exit For
                                    ElseIf xCARow.c_day07 = v_CurrDayOfMonth And xCARow.c_prd07 = v_CurrPrdNSD Then
                                        Decimal.TryParse(xCARow.c_amt07, v_DayAmt)
                                        v_DayAmt = v_DayTot + v_DayAmt
                                        xCARow.c_amt07 = v_DayAmt.ToString("N2")
                                        Exit For
                                    End If
                                Next
                            End If
                        Next

                        ' v_Cat1 to v_Cat7 collect each weekday's total across all week rows,
                        ' while c_amt08 on each row receives that week's seven-day total.
                        Dim v_Cat1, v_Cat2, v_Cat3, v_Cat4, v_Cat5, v_Cat6, v_Cat7 As Decimal
                        v_Cat1 = 0.0
                        v_Cat2 = 0.0
                        v_Cat3 = 0.0
                        v_Cat4 = 0.0
                        v_Cat5 = 0.0
                        v_Cat6 = 0.0
                        v_Cat7 = 0.0

                        Dim xCBRow As Object
                        For Each xCBRow In v_CATable.Rows
                            v_DayTot = 0
                            Decimal.TryParse(xCBRow.c_amt01, v_DayAmt)
                            v_DayTot = v_DayTot + v_DayAmt
                            v_Cat1 = v_Cat1 + v_DayAmt
                            Decimal.TryParse(xCBRow.c_amt02, v_DayAmt)
                            v_DayTot = v_DayTot + v_DayAmt
                            v_Cat2 = v_Cat2 + v_DayAmt
                            Decimal.TryParse(xCBRow.c_amt03, v_DayAmt)
                            v_DayTot = v_DayTot + v_DayAmt
                            v_Cat3 = v_Cat3 + v_DayAmt
                            Decimal.TryParse(xCBRow.c_amt04, v_DayAmt)
                            v_DayTot = v_DayTot + v_DayAmt
                            v_Cat4 = v_Cat4 + v_DayAmt
                            Decimal.TryParse(xCBRow.c_amt05, v_DayAmt)
                            v_DayTot = v_DayTot + v_DayAmt
                            v_Cat5 = v_Cat5 + v_DayAmt
                            Decimal.TryParse(xCBRow.c_amt06, v_DayAmt)
                            v_DayTot = v_DayTot + v_DayAmt
                            v_Cat6 = v_Cat6 + v_DayAmt
                            Decimal.TryParse(xCBRow.c_amt07, v_DayAmt)
                            v_DayTot = v_DayTot + v_DayAmt
                            v_Cat7 = v_Cat7 + v_DayAmt
                            xCBRow.c_amt08 = v_DayTot.ToString("N2")
                        Next

                        Dim xCCRow As Object
                        ' Each cell gets two percentages, rounded to whole numbers. c_pweekNN is
                        ' the cell's share of its week total, and c_pdayNN is its share of that
                        ' weekday's total over all weeks. Both need positive values, so zero or
                        ' negative totals never reach a division and leave the fields unchanged.
                        ' For example, 200.00 in a week totalling 1,000.00 gives "20", and in a
                        ' weekday column of 800.00 gives "25".
                        For Each xCCRow In v_CATable.Rows
                            'Check Values for Percentages
                            Decimal.TryParse(xCCRow.c_amt08, v_DayAmt)             'Grand Total
                            Decimal.TryParse(xCCRow.c_amt01, v_DayTot)
                            If v_DayTot > 0 And v_DayAmt > 0 Then
                                v_DayPct = v_DayTot / v_DayAmt
                                v_DayPct = v_DayPct * 100
                                xCCRow.c_pweek01 = v_DayPct.ToString("N0")
                                If v_Cat1 > 0 Then
                                    v_DayPct = v_DayTot / v_Cat1
                                    v_DayPct = v_DayPct * 100
                                    xCCRow.c_pday01 = v_DayPct.ToString("N0")
                                End If
                            End If

                            Decimal.TryParse(xCCRow.c_amt02, v_DayTot)
                            If v_DayTot > 0 And v_DayAmt > 0 Then
                                v_DayPct = v_DayTot / v_DayAmt
                                v_DayPct = v_DayPct * 100
                                xCCRow.c_pweek02 = v_DayPct.ToString("N0")
                                If v_Cat2 > 0 Then
                                    v_DayPct = v_DayTot / v_Cat2
                                    v_DayPct = v_DayPct * 100
                                    xCCRow.c_pday02 = v_DayPct.ToString("N0")
                                End If
                            End If

                            Decimal.TryParse(xCCRow.c_amt03, v_DayTot)
                            If v_DayTot > 0 And v_DayAmt > 0 Then
                                v_DayPct = v_DayTot / v_DayAmt
                                v_DayPct = v_DayPct * 100
                                xCCRow.c_pweek03 = v_DayPct.ToString("N0")
                                If v_Cat3 > 0 Then
                                    v_DayPct = v_DayTot / v_Cat3
                                    v_DayPct = v_DayPct * 100
                                    xCCRow.c_pday03 = v_DayPct.ToString("N0")
                                End If
                            End If

                            Decimal.TryParse(xCCRow.c_amt04, v_DayTot)
                            If v_DayTot > 0 And v_DayAmt > 0 Then
                                v_DayPct = v_DayTot / v_DayAmt
                                v_DayPct = v_DayPct * 100
                                xCCRow.c_pweek04 = v_DayPct.ToString("N0")
                                If v_Cat4 > 0 Then
                                    v_DayPct = v_DayTot / v_Cat4
                                    v_DayPct = v_DayPct * 100
                                    xCCRow.c_pday04 = v_DayPct.ToString("N0")
                                End If
                            End If

                            Decimal.TryParse(xCCRow.c_amt05, v_DayTot)
                            If v_DayTot > 0 And v_DayAmt > 0 Then
                                v_DayPct = v_DayTot / v_DayAmt
                                v_DayPct = v_DayPct * 100
                                xCCRow.c_pweek05 = v_DayPct.ToString("N0")
                                If v_Cat5 > 0 Then
                                    v_DayPct = v_DayTot / v_Cat5
                                    v_DayPct = v_DayPct * 100
                                    xCCRow.c_pday05 = v_DayPct.ToString("N0")
                                End If
                            End If

                            Decimal.TryParse(xCCRow.c_amt06, v_DayTot)
                            If v_DayTot > 0 And v_DayAmt > 0 Then
                                v_DayPct = v_DayTot / v_DayAmt
                                v_DayPct = v_DayPct * 100
                                xCCRow.c_pweek06 = v_DayPct.ToString("N0")
                                If v_Cat6 > 0 Then
                                    v_DayPct = v_DayTot / v_Cat6
                                    v_DayPct = v_DayPct * 100
                                    xCCRow.c_pday06 = v_DayPct.ToString("N0")
                                End If
                            End If

                            Decimal.TryParse(xCCRow.c_amt07, v_DayTot)
                            If v_DayTot > 0 And v_DayAmt > 0 Then
                                v_DayPct = v_DayTot / v_DayAmt
                                v_DayPct = v_DayPct * 100
                                xCCRow.c_pweek07 = v_DayPct.ToString("N0")
                                If v_Cat7 > 0 Then
                                    v_DayPct = v_DayTot / v_Cat7
                                    v_DayPct = v_DayPct * 100
                                    xCCRow.c_pday07 = v_DayPct.ToString("N0")
                                End If
                            End If
                        Next
                    End If

                    ' Gross margin is c_subtotal minus c_cost, stored as "N2" text in c_ibal on
                    ' every remaining Master row. Values that do not parse count as 0. For
                    ' example, 500.00 and 320.00 give "180.00".
                    If v_SelGrossProfit Then
                        Dim xARRow As Object
                        For Each xARRow In v_SMTable.Rows
                            Decimal.TryParse(xARRow.c_subtotal, v_DayTot)
                            Decimal.TryParse(xARRow.c_cost, v_DayAmt)
                            v_DayPct = v_DayTot - v_DayAmt
                            xARRow.c_ibal = v_DayPct.ToString("N2")
                        Next
                    End If
                End If

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Setting slot 20 to "0" marks that rows were found, unlike the "1" set on the
                ' empty-result exits.
                p_PassValuesC(20, "0")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
            Catch ex As Exception
                ' Any exception in the loads or steps ends the run with LoadDataSetError carrying
                ' the last stage name, such as "Details" or "ProCess 3". The clone tables may then
                ' be only partly filtered.
                RaiseEvent LoadDataSetError(v_ProcessStep)
            End Try
        End If
    End Sub

#End Region ''End "LoadPrintWork"
End Class
