Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Loads billing, ship-to and AR history tables into t_DataSetClone1, then filters them in
    ''' place. Each filter step imports the surviving rows into an empty copy of the schema, clears
    ''' the source table and merges the survivors back. Control ends in exactly one event:
    ''' LoadDataSetCancel when cancelled, LoadDataSetComplete on success or when nothing is found,
    ''' or LoadDataSetError with the name of the stage that threw.
    ''' </summary>
    Private Sub LoadPrintCust()
        Dim v_Dest2 As String = Mid(v_CompNo, 1, 3) : Dim v_CustNo As String = "" : Dim v_DataSetClone2 As DataSet ' Store Records

        ' Local output File Params
        Dim v_TransTypes As String = "", v_FromZips As String = "", v_AcctTypes As String = "", v_TerrCodes As String = ""
        Dim v_FromDate As Date = Date.Now, v_UpToDate As Date = Date.Now, v_CustSel As String = "", v_RouteCode As String = ""
        Dim v_ShipVia As String = "", v_FromSites As String = "", v_ToSites As String = "", v_TaxCode As String = ""
        Dim v_LenShipVia As Short = 0 : Dim v_cProc As String

        ' Selection criteria come from numbered slots of f_ReturnValuesC. v_AcctTypes is read
        ' later one character at a time as a set of switches, and v_TransTypes selects which
        ' processing blocks run. Slot 20 is not read here; it is written near the end as the
        ' result status.
        v_TransTypes = Trim(f_ReturnValuesC(10, 1))
        v_FromZips = Trim(f_ReturnValuesC(11, 1))
        v_AcctTypes = Trim(f_ReturnValuesC(12, 1))
        v_TerrCodes = Trim(f_ReturnValuesC(13, 1))
        v_FromDate = f_ReturnValuesC(14, 1)
        v_UpToDate = f_ReturnValuesC(15, 1)
        v_RouteCode = Trim(f_ReturnValuesC(16, 1))
        v_CustSel = Trim(f_ReturnValuesC(17, 1))
        v_ShipVia = Trim(f_ReturnValuesC(18, 1))
        v_FromSites = Trim(f_ReturnValuesC(19, 1))
        v_ToSites = Trim(f_ReturnValuesC(21, 1))
        ' Unlike the other criteria, the customer number is not trimmed before it is passed to the
        ' history fill.
        v_CustNo = f_ReturnValuesC(25, 1)
        v_TaxCode = Trim(f_ReturnValuesC(23, 1))

        ' v_CancelLoadDataSet is checked between every stage so a cancel request stops the work
        ' before the next table is loaded or processed.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If
        ' v_cProc always holds the name of the current stage. The Catch passes it to
        ' LoadDataSetError, so keep it updated when adding stages.
        v_cProc = "default"
        Try

            If t_DataTable1 Then '                                                      Billing (Accounts)
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Accounts Data....")
                v_cProc = "Billing"
                ' The adapter fill runs only when v_CustSel is "000". For any other value, the
                ' Billing table is merged with whatever rows it already holds.
                If v_CustSel = "000" Then
                    t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)
                End If
                ' The clone table is cleared before the merge so rows from an earlier run do not
                ' mix with this load. The typed source table is then cleared because only the
                ' clone is used from here on.
                t_DataSetClone1.Tables(v_cProc).Clear()
                t_DataSetClone1.Tables(v_cProc).Merge(t_CustomerDataSet.Billing)
                t_CustomerDataSet.Billing.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Same pattern as Billing: fill only for selection "000", copy into t_DataSetClone1,
            ' then empty the typed table.
            If t_DataTable2 Then '                                                      ShipTo (Accounts)
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Ship To Accounts Data....")
                v_cProc = "ShipTo"
                If v_CustSel = "000" Then
                    t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)
                End If
                t_DataSetClone1.Tables(v_cProc).Clear()
                t_DataSetClone1.Tables(v_cProc).Merge(t_CustomerDataSet.ShipTo)
                t_CustomerDataSet.ShipTo.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable3 Then '                                                      Main File "History"
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR History Data....")
                v_cProc = "History"
                ' History is always filled, limited to the customer number from slot 25. It does
                ' not depend on v_CustSel.
                t_HistoryTableAdapter.FillByCustNo(t_CustomerDataSet.History, v_CustNo)
                t_DataSetClone1.Tables(v_cProc).Clear()
                t_DataSetClone1.Tables(v_cProc).Merge(t_CustomerDataSet.History)
                t_CustomerDataSet.History.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' The same v_GetAll flag is passed to f_ReturnFilterDateTimes as True for the start
            ' bound and False for the end bound. The helper's result depends on that flag.
            Dim v_GetAll As Boolean = True
            Dim v_FilterFrom As DateTime = f_ReturnFilterDateTimes(v_GetAll, v_FromDate)
            v_GetAll = False
            Dim v_FilterTo As DateTime = f_ReturnFilterDateTimes(v_GetAll, v_UpToDate)
            ' v_Processed counts imported rows across every step, including the history step. It
            ' is never reset, so the progress text shows a running total.
            Dim v_Processed As Integer = 0
            Dim v_Status As String, v_LastStep As String, v_First As Boolean

            ' This whole block runs only when f_IsThisCharPresent reports "ALF" in v_TransTypes.
            ' It has two steps: first defaulting blanks and the date filter, then the
            ' status/label/totals filter.
            If f_IsThisCharPresent("ALF", v_TransTypes) = True Then '  AllFile
                v_Status = "1" : v_LastStep = "2"
                v_cProc = "ProCess " & v_Status
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Account Data (Step " & Trim(v_Status) & " of " & Trim(v_LastStep) & " )")

                ' Clone copies only the schema, so v_DataSetClone2 starts with empty tables of the
                ' same shape as t_DataSetClone1. Filtered rows are collected there. v_First stays
                ' True until at least one row is imported.
                v_First = True : v_DataSetClone2 = t_DataSetClone1.Clone() : v_DataSetClone2.Clear()
                Dim v_DTBillingC As DataTable = v_DataSetClone2.Tables("Billing")
                ' v_DTBillingB points at the live table in t_DataSetClone1, not at a copy.
                ' Clearing that dataset's table later also empties this reference until the merge
                ' refills it.
                Dim v_DTBillingB As DataTable = t_DataSetClone1.Tables("Billing") : v_DataSetClone2.Tables("Billing").Clear() : v_DataSetClone2.Tables("ShipTo").Clear()
                ' Character 4 of v_AcctTypes chooses the working table. "B" processes Billing,
                ' where only class, contact and e-mail get defaults. Any other value processes
                ' ShipTo, which also gets territory, tax and route defaults.
                If Mid(v_AcctTypes, 4, 1) = "B" Then
                    For Each drP As DataRow In v_DTBillingB.Rows
                        '  Check for None Values (Primes)
                        If IsDBNull(drP("c_class")) Then
                            ' DBNull and empty classes both become "UK". Later class filters can
                            ' then match them against a real code instead of failing on null.
                            drP("c_class") = "UK"
                        ElseIf f_IsStringEmpty(drP("c_class")) Then
                            drP("c_class") = "UK"
                        End If
                        ' The marker "ZNULL" in contact or e-mail is shown as "na". A DBNull value
                        ' is left as it is.
                        If Not IsDBNull(drP("c_contact")) Then
                            If Trim(drP("c_contact")) = "ZNULL" Then
                                drP("c_contact") = "na"
                            End If
                        End If
                        If Not IsDBNull(drP("c_email")) Then
                            If Trim(drP("c_email")) = "ZNULL" Then
                                drP("c_email") = "na"
                            End If
                        End If
                    Next
                    ' Jumps past the ShipTo defaulting so the Billing table is the one filtered in
                    ' Select1.
                    GoTo Select1
                End If
                ' Both working references are switched to the ShipTo tables. From here on, the
                ' variables named Billing actually hold ship-to rows.
                v_DTBillingC = v_DataSetClone2.Tables("ShipTo")
                v_DTBillingB = t_DataSetClone1.Tables("ShipTo")
                ' Process Ship To Records for Empties or ZNULLS
                For Each drP As DataRow In v_DTBillingB.Rows
                    '  Check for None Values (Primes)
                    If IsDBNull(drP("c_terrcode")) Then
                        ' Blank territory, tax code and route fields are given "UKN" or "NONE".
                        ' Step 2 compares these fields against the selected codes with "=", so
                        ' they need a non-null value.
                        drP("c_terrcode") = "UKN"
                    ElseIf f_IsStringEmpty(drP("c_terrcode")) Then
                        drP("c_terrcode") = "UKN"
                    End If
                    If IsDBNull(drP("c_taxcode")) Then
                        drP("c_taxcode") = "UKN"
                    ElseIf f_IsStringEmpty(drP("c_taxcode")) Then
                        drP("c_taxcode") = "UKN"
                    End If
                    If IsDBNull(drP("c_class")) Then
                        drP("c_class") = "UK"
                    ElseIf f_IsStringEmpty(drP("c_class")) Then
                        drP("c_class") = "UK"
                    End If
                    If IsDBNull(drP("c_route1")) Then
                        drP("c_route1") = "NONE"
                    ElseIf f_IsStringEmpty(drP("c_route1")) Then
                        drP("c_route1") = "NONE"
                    End If
                    If IsDBNull(drP("c_route2")) Then
                        drP("c_route2") = "NONE"
                    ElseIf f_IsStringEmpty(drP("c_route2")) Then
                        drP("c_route2") = "NONE"
                    End If
                    If IsDBNull(drP("c_route3")) Then
                        drP("c_route3") = "NONE"
                    ElseIf f_IsStringEmpty(drP("c_route3")) Then
                        drP("c_route3") = "NONE"
                    End If
                    If IsDBNull(drP("c_route4")) Then
                        drP("c_route4") = "NONE"
                    ElseIf f_IsStringEmpty(drP("c_route4")) Then
                        drP("c_route4") = "NONE"
                    End If
                    If IsDBNull(drP("c_route5")) Then
                        drP("c_route5") = "NONE"
                    ElseIf f_IsStringEmpty(drP("c_route5")) Then
                        drP("c_route5") = "NONE"
                    End If
                    ' Contact and e-mail get the same "ZNULL" to "na" replacement as in the
                    ' billing branch.
                    If Not IsDBNull(drP("c_contact")) Then
                        If Trim(drP("c_contact")) = "ZNULL" Then
                            drP("c_contact") = "na"
                        End If
                    End If
                    If Not IsDBNull(drP("c_email")) Then
                        If Trim(drP("c_email")) = "ZNULL" Then
                            drP("c_email") = "na"
                        End If
                    End If
                Next
Select1:
                ' Rows are typed As Object, so fields such as c_dteadded are resolved by late
                ' binding at run time, by name.
                For Each drP As Object In v_DTBillingB.Rows
                    If v_CancelLoadDataSet Then Exit For

                    ' Character 3 of v_AcctTypes turns on the date-added filter. When it is "Y", a
                    ' row is kept only when c_dteadded falls within the From/To bounds. The row
                    ' must also be on the Billing path ("B") or the ship-to path ("S") at
                    ' character 4. With any other character 4, nothing is imported.
                    If Mid(v_AcctTypes, 3, 1) = "Y" Then
                        If f_IsThisCharPresent("ALF", v_TransTypes) And Mid(v_AcctTypes, 4, 1) = "B" Then
                            If drP.c_dteadded >= v_FilterFrom And drP.c_dteadded <= v_FilterTo Then
                                v_DTBillingC.ImportRow(drP) : v_First = False : v_Processed += 1
                            End If
                        End If
                        If f_IsThisCharPresent("ALF", v_TransTypes) And Mid(v_AcctTypes, 4, 1) = "S" Then
                            If drP.c_dteadded >= v_FilterFrom And drP.c_dteadded <= v_FilterTo Then
                                v_DTBillingC.ImportRow(drP) : v_First = False : v_Processed += 1
                            End If
                        End If
                    Else
                        ' Without the date filter, every row of the working table passes step 1
                        ' unchanged.
                        v_DTBillingC.ImportRow(drP) : v_First = False : v_Processed += 1
                    End If
                Next
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' When nothing passed step 1, slot 20 is set to "1" and v_Msg explains why. The
                ' Complete event is raised instead of Cancel, so the caller receives the dataset
                ' and checks the status.
                If v_First Then
                    v_Msg = "(1a) No Accounts found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If

                ' Step 2 load because of previous Table
                v_First = True
                v_Status = "2"
                v_cProc = "ProCess " & v_Status
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Filtering Account Data (Step " & Trim(v_Status) & " of " & Trim(v_LastStep) & " ) Record Cnt: " & v_Processed.ToString("N0"))
                ' Clearing t_DataSetClone1's tables empties v_DTBillingB, because it refers to one
                ' of them. The merge then puts back only the rows imported in step 1.
                t_DataSetClone1.Tables("Billing").Clear() : t_DataSetClone1.Tables("ShipTo").Clear()
                v_DTBillingB.Merge(v_DTBillingC)
                ' The collection tables are emptied again so step 2 can reuse v_DTBillingC for its
                ' own survivors.
                v_DataSetClone2.Tables("Billing").Clear() : v_DataSetClone2.Tables("ShipTo").Clear()

                v_First = True : Dim v_TotalBDG As Boolean = True : Dim v_Flush As Boolean = False
                ' v_BillTotals is the typed Billing table itself, not a copy. The per-customer
                ' fill in step 2 writes into it and the totals loop reads from it.
                Dim v_BillTotals As DataTable = t_CustomerDataSet.Billing
                Dim v_AmountWrk2 As Decimal = 0.0, v_TotalAmount As Decimal = 0.0, v_AmountWrk As Decimal = 0.0
                Dim v_TotalAmount2 As Decimal = 0.0, v_TotalAmount3 As Decimal = 0.0 : Dim v_SumAmount As Decimal = 0
                Dim v_SoldValue As String
                ' Step 2 walks the rows that survived step 1. It decides keep or drop through
                ' v_Flush: True means keep, and any failed test sets it to False.
                For Each drP As Object In v_DTBillingB.Rows
                    If v_CancelLoadDataSet Then Exit For

                    ' Each row starts as kept. v_AcctTypes characters 1, 2 and 5 match active,
                    ' mail-list and e-mail-list flags: "N" requires the flag to be False and "Y"
                    ' requires it to be True. Character 6 "Y" requires a credit alert. Any other
                    ' character skips that test.
                    v_Flush = True
                    ' NT = Not
                    If Mid(v_AcctTypes, 1, 1) = "N" Then
                        If drP.c_active = True Then
                            v_Flush = False
                        End If
                    End If
                    If Mid(v_AcctTypes, 1, 1) = "Y" Then
                        If drP.c_active = False Then
                            v_Flush = False
                        End If
                    End If
                    If Mid(v_AcctTypes, 2, 1) = "N" Then
                        If drP.c_maillist = True Then
                            v_Flush = False
                        End If
                    End If
                    If Mid(v_AcctTypes, 2, 1) = "Y" Then
                        If drP.c_maillist = False Then
                            v_Flush = False
                        End If
                    End If
                    If Mid(v_AcctTypes, 5, 1) = "N" Then
                        If drP.c_emaillist = True Then
                            v_Flush = False
                        End If
                    End If
                    If Mid(v_AcctTypes, 5, 1) = "Y" Then
                        If drP.c_emaillist = False Then
                            v_Flush = False
                        End If
                    End If
                    If Mid(v_AcctTypes, 6, 1) = "Y" Then
                        If drP.c_crdalert = False Then
                            v_Flush = False
                        End If
                    End If
                    ' Customer number "Z0000Z" is always dropped, whatever the other switches say.
                    If drP.c_custno = "Z0000Z" Then
                        v_Flush = False
                    End If
                    ' When v_TransTypes contains "LF", the row's address lines are rewritten for
                    ' labels before the keep test. This change is made to every row, kept or not.
                    If f_IsThisCharPresent("LF", v_TransTypes) = True Then '  FindLabel

                        v_TotalBDG = True
                        ' The loop body runs once, since v_TotalBDG is set False at once. Exit
                        ' While serves only as an early exit after the first address line is
                        ' filled.
                        While v_TotalBDG = True
                            v_TotalBDG = False
                            ' The label format depends on v_cCountry. For a country not listed
                            ' here, or a zip of "ZNULL", the address lines are left untouched.
                            Select Case v_cCountry
                                Case "United States"
                                    If Trim(drP.c_zip) <> "ZNULL" Then
                                        If Trim(drP.c_addr2) = "ZNULL" Then
                                            ' The city line goes into the first address line that
                                            ' holds "ZNULL", and the lines after it are marked
                                            ' "ZNULL". For example, with c_addr2 = "Suite 5" and
                                            ' c_addr3 = "ZNULL", c_addr3 becomes city, comma,
                                            ' two-letter state and zip, and c_addr4 becomes
                                            ' "ZNULL".
                                            drP.c_addr2 = Trim(drP.c_city) & ", " & Mid(drP.c_state, 1, 2) & " " & drP.c_zip
                                            drP.c_addr3 = "ZNULL" : drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        If Trim(drP.c_addr3) = "ZNULL" Then
                                            drP.c_addr3 = Trim(drP.c_city) & ", " & Mid(drP.c_state, 1, 2) & " " & drP.c_zip
                                            drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        drP.c_addr4 = Trim(drP.c_city) & ", " & Mid(drP.c_state, 1, 2) & " " & drP.c_zip
                                        Exit While
                                    End If
                                Case "Canada"
                                    ' Canadian lines use the same fill order but have no comma
                                    ' after the city.
                                    If Trim(drP.c_zip) <> "ZNULL" Then
                                        If Trim(drP.c_addr2) = "ZNULL" Then
                                            drP.c_addr2 = Trim(drP.c_city) & " " & Mid(drP.c_state, 1, 2) & " " & drP.c_zip
                                            drP.c_addr3 = "ZNULL" : drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        If Trim(drP.c_addr3) = "ZNULL" Then
                                            drP.c_addr3 = Trim(drP.c_city) & " " & Mid(drP.c_state, 1, 2) & " " & drP.c_zip
                                            drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        drP.c_addr4 = Trim(drP.c_city) & " " & Mid(drP.c_state, 1, 2) & " " & drP.c_zip
                                        Exit While
                                    End If
                                Case "Australia"
                                    If Trim(drP.c_zip) <> "ZNULL" Then
                                        ' Australian state codes keep three characters, but codes
                                        ' starting "SA", "NT" or "WA" are cut to two. So "NTX"
                                        ' gives "NT" and "QLD" stays "QLD".
                                        Dim v_State As String = Mid(drP.c_state, 1, 3)
                                        If Mid(drP.c_state, 1, 2) = "SA" Then v_State = "SA"
                                        If Mid(drP.c_state, 1, 2) = "NT" Then v_State = "NT"
                                        If Mid(drP.c_state, 1, 2) = "WA" Then v_State = "WA"
                                        If Trim(drP.c_addr2) = "ZNULL" Then
                                            drP.c_addr2 = Trim(drP.c_city) & " " & Trim(v_State) & " " & drP.c_zip
                                            drP.c_addr3 = "ZNULL" : drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        If Trim(drP.c_addr3) = "ZNULL" Then
                                            drP.c_addr3 = Trim(drP.c_city) & " " & Trim(v_State) & " " & drP.c_zip
                                            drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        drP.c_addr4 = Trim(drP.c_city) & " " & Trim(v_State) & " " & drP.c_zip
                                        Exit While
                                    End If
                                Case "United Kingdom"
                                    If Trim(drP.c_zip) <> "ZNULL" Then
                                        If Trim(drP.c_addr2) = "ZNULL" Then
                                            ' The United Kingdom keeps the whole trimmed c_state
                                            ' rather than a fixed-length code.
                                            drP.c_addr2 = Trim(drP.c_city) & " " & Trim(drP.c_state) & " " & drP.c_zip
                                            drP.c_addr3 = "ZNULL" : drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        If Trim(drP.c_addr3) = "ZNULL" Then
                                            drP.c_addr3 = Trim(drP.c_city) & " " & Trim(drP.c_state) & " " & drP.c_zip
                                            drP.c_addr4 = "ZNULL"
                                            Exit While
                                        End If
                                        drP.c_addr4 = Trim(drP.c_city) & " " & Trim(drP.c_state) & " " & drP.c_zip
                                        Exit While
                                    End If
                            End Select
                        End While
                    End If

                    ' On the Billing path, the only extra filter is the class test against
                    ' v_ShipVia, where "ZZ" matches any class. AndAlso skips that test for rows
                    ' already dropped.
                    If Mid(v_AcctTypes, 4, 1) = "B" Then
                        If v_Flush AndAlso (v_ShipVia = "ZZ" Or v_ShipVia = drP.c_class) Then
                            ' Checks Amounts totals from selected Timeframes
                            If Mid(v_AcctTypes, 7, 1) = "Y" Then
                                ' Character 7 "Y" reverses the meaning of v_Flush. The row is kept
                                ' only when its current, last and previous twelve-month amounts
                                ' add up to exactly zero.
                                v_Flush = False : v_TotalAmount2 = 0 : v_TotalAmount3 = 0 : v_SumAmount = 0
                                ' Decimal.TryParse sets its output to 0 when parsing fails, so a
                                ' field that cannot be parsed adds nothing to the sum instead of
                                ' repeating the last value.
                                Decimal.TryParse(drP.c_curt01, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt02, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt03, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt04, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt05, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt06, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt07, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt08, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt09, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt10, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt11, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                Decimal.TryParse(drP.c_curt12, v_AmountWrk)
                                v_SumAmount += v_AmountWrk
                                ' Add Last Year
                                Decimal.TryParse(drP.c_last01, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last02, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last03, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last04, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last05, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last06, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last07, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last08, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last09, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last10, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last11, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                Decimal.TryParse(drP.c_last12, v_AmountWrk)
                                v_TotalAmount2 += v_AmountWrk
                                ' Add Previous
                                Decimal.TryParse(drP.c_prev01, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev02, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev03, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev04, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev05, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev06, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev07, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev08, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev09, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev10, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev11, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk
                                Decimal.TryParse(drP.c_prev12, v_AmountWrk)
                                v_TotalAmount3 += v_AmountWrk

                                ' The three sums cover 36 monthly fields. For example, 12 current
                                ' months of 0 with last-year months adding to 150 and
                                ' previous-year months adding to -150 gives a total of 0, so the
                                ' row is kept.
                                If Convert.ToDouble(v_SumAmount + v_TotalAmount2 + v_TotalAmount3) = 0 Then v_Flush = True
                            End If
                            ' A kept billing row is imported as it is; the Billing path gets no
                            ' totals or padded sales value.
                            If v_Flush Then
                                v_DTBillingC.ImportRow(drP) : v_First = False
                            End If
                        End If
                    Else
                        ' On the ship-to path a kept row must also match territory, route, class
                        ' and tax code. The values "000", "00000", "ZZ" and "000" act as
                        ' match-all, and the route may match any of the five route fields.
                        If v_Flush Then
                            v_SoldValue = ""
                            If v_TerrCodes = "000" Or v_TerrCodes = drP.c_terrcode Then
                                If v_RouteCode = "00000" Or v_RouteCode = drP.c_route1 Or v_RouteCode = drP.c_route2 Or v_RouteCode = drP.c_route3 Or v_RouteCode = drP.c_route4 Or v_RouteCode = drP.c_route5 Then
                                    If v_ShipVia = "ZZ" Or v_ShipVia = drP.c_class Then
                                        If v_TaxCode = "000" Or v_TaxCode = drP.c_taxcode Then
                                            ' The billing record for this row's customer is
                                            ' fetched into the typed Billing table, which
                                            ' v_BillTotals refers to. It supplies the current-year
                                            ' sales for the ship-to row.
                                            t_BillingTableAdapter.FillByCustNo(t_CustomerDataSet.Billing, drP.c_custno)
                                            v_AmountWrk2 = 0 : v_TotalAmount = 0
                                            ' Only billing rows with the same customer number are
                                            ' summed. v_TotalAmount is reset once per ship-to row,
                                            ' before this loop, and not per billing row.
                                            For Each dr As Object In v_BillTotals.Rows
                                                If dr.c_custno = drP.c_custno Then
                                                    Decimal.TryParse(dr.c_curt01, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt02, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt03, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt04, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt05, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt06, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt07, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt08, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt09, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt10, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt11, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    Decimal.TryParse(dr.c_curt12, v_AmountWrk2) : v_TotalAmount += v_AmountWrk2
                                                    ' The twelve current months are written to c_other
                                                    ' as text with two decimals and group separators,
                                                    ' for example 1234.5 becomes "1,234.50".
                                                    drP.c_other = v_TotalAmount.ToString("N2")
                                                    v_SoldValue = f_StripDownToNumberInt(v_TotalAmount.ToString("N2"))
                                                    ' The stripped sales value is prefixed with 35
                                                    ' zeros, and Mid takes the rightmost 30 characters
                                                    ' as a fixed-width value in c_shipvia. For a
                                                    ' 6-character value the length is 41, the start is
                                                    ' 41 - 29 = 12, and characters 12 to 41 are kept.
                                                    v_SoldValue = "00000000000000000000000000000000000" & Trim(v_SoldValue) : v_LenShipVia = Len(v_SoldValue)
                                                    drP.c_shipvia = Mid(v_SoldValue, (v_LenShipVia - 29), 30)
                                                End If
                                            Next
                                            ' The row is imported once every filter passes, even
                                            ' when no matching billing row was found. In that case
                                            ' c_other and c_shipvia keep their previous contents.
                                            v_DTBillingC.ImportRow(drP) : v_First = False
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
                ' Same empty-result handling as step 1, with message "(2a)" so the caller can tell
                ' which step removed every row.
                If v_First Then
                    v_Msg = "(2a) No Accounts found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If
                ' As at the end of step 1, the live tables are emptied and refilled with only the
                ' step-2 survivors. The label address changes and the sales values are carried
                ' over with them.
                t_DataSetClone1.Tables("Billing").Clear() : t_DataSetClone1.Tables("ShipTo").Clear()

                v_DTBillingB.Merge(v_DTBillingC)
                v_DataSetClone2.Tables("Billing").Clear() : v_DataSetClone2.Tables("ShipTo").Clear()
            End If

            ' -----------------------------------------------------------------------------------------------------------------------------------
            ' History File
            ' -----------------------------------------------------------------------------------------------------------------------------------

            If f_IsThisCharPresent("H", v_TransTypes) = True Then '  History
                ' History filtering is a single step that keeps transactions whose date falls
                ' within the From/To bounds.
                v_Status = "1" : v_LastStep = "1"
                v_cProc = "ProCess " & v_Status
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " History Data (Step " & Trim(v_Status) & " of " & Trim(v_LastStep) & " )")

                v_First = True
                ' A fresh schema copy is made so history survivors are collected apart from any
                ' earlier clone.
                v_DataSetClone2 = t_DataSetClone1.Clone() : v_DataSetClone2.Clear()
                Dim v_DTHistC As DataTable = v_DataSetClone2.Tables("History")
                Dim v_DTHistB As DataTable = t_DataSetClone1.Tables("History")
                v_DataSetClone2.Tables("History").Clear()
                Dim v_SumDate3 As DateTime = DateTime.Now

                For Each drP As Object In v_DTHistB.Rows
                    If v_CancelLoadDataSet Then Exit For

                    ' ResetFromDate or Set 00:00 for morning
                    v_GetAll = False : v_SumDate3 = f_ReturnMidNightOrDay(v_GetAll, drP.c_trandte)
                    ' The transaction date is replaced in the source row by the result of
                    ' f_ReturnMidNightOrDay before the comparison. Rows that are dropped still
                    ' carry the changed date until the table is cleared.
                    drP.c_trandte = v_SumDate3
                    If (drP.c_trandte >= v_FilterFrom And drP.c_trandte <= v_FilterTo) Then
                        v_DTHistC.ImportRow(drP) : v_First = False : v_Processed += 1
                    End If
                Next
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
                ' When no history row is in range, the status is set to "1" and Complete is
                ' raised, just as when no accounts are found.
                If v_First Then
                    v_Msg = "(1a) No AR History records found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If
                ' The live history table is emptied and refilled with only the in-range rows.
                t_DataSetClone1.Tables("History").Clear()
                v_DTHistB.Merge(v_DTHistC)
                v_DataSetClone2.Tables("History").Clear()

            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Slot 20 set to "0" tells the caller that rows were produced. Every "no records" exit
            ' above sets "1" before raising the same Complete event.
            p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' Any exception in the loading or filtering is reported only through the name of the
            ' last stage reached. The exception itself is not passed on.
            RaiseEvent LoadDataSetError(v_cProc)
        End Try
    End Sub

End Class
