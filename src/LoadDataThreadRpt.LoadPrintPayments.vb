' Loads payment records and their distribution lines into the shared `t_DataSetClone1`, filters
' them by the report criteria, then raises `LoadDataSetComplete`. The criteria come from slots 10
' to 18 of `f_ReturnValuesC`, and the result is reported back through slots 19 and 20 of
' `p_PassValuesC`. The work runs in three steps. Step 1 marks and filters payment rows. Step 2 can
' add one synthetic row per matching distribution line. Step 3 regroups the rows by customer
' number or by type. `v_CancelLoadDataSet` is checked between stages, and any exception is
' reported through `LoadDataSetError` with the current stage name.
Imports CustomReports
Imports System
Imports System.ComponentModel
Imports System.Math
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Partial Public Class LoadDataThreadRpt
    Inherits Component

    'Load OF Payments
    Private Sub LoadPrintPayments()
        Dim ls_InvoiceSetBaseCriteria As String
        Dim ls_CompNo As String
        Dim ls_AUTOBALANCE As String
        Dim ls_SortFields As String
        Dim ls_TempFlag As String
        Dim ls_AtomicProcess As String
        Dim ls_BTchID As String
        Dim ldte_mindate As DateTime
        Dim ldte_maxdate As DateTime
        Dim ls_CustNo As String
        Dim ls_CUSTWHSGRP As String
        Dim ls_Type As String
        Dim ls_ProcessTable As String


        Dim lt_ReportDataSet As DataSet
        Dim lb_AddFilterCriteria As Boolean
        Dim ls_Process As String
        Dim ls_RecType As String
        Dim li_Counter As Integer
        Dim lb_Condition As Boolean
        Dim ldt_TempDateTime As DateTime
        Dim lb_DontLoadPymts As Boolean

        ' Passed back through slot 19 as the criteria description. It only changes when the 90-day
        ' default date load is used.
        ls_InvoiceSetBaseCriteria = "OFF"

        ls_CompNo = Mid(v_CompNo, 1, 3)

        ls_Process = ""
        ls_RecType = ""
        ls_AUTOBALANCE = ""
        ls_SortFields = ""
        ls_TempFlag = ""
        ls_AtomicProcess = ""
        ls_BTchID = ""
        ldte_mindate = Date.Now
        ldte_maxdate = Date.Now
        ls_CustNo = ""
        ls_CUSTWHSGRP = ""

        ls_Type = ""

        ' Each character of `ls_AUTOBALANCE` is tested on its own further down. Character 1
        ' controls date-based loading and filtering, 2 controls distribution expansion and the
        ' grouping key, 3 controls write-off and type filtering, and 4 controls the credit ("C")
        ' rows.
        ls_Process = Trim(f_ReturnValuesC(10, 1))
        ls_RecType = Trim(f_ReturnValuesC(11, 1))
        ls_AUTOBALANCE = Trim(f_ReturnValuesC(12, 1))
        ls_BTchID = Trim(f_ReturnValuesC(13, 1))
        ' The two dates are assigned without `Trim`, so the returned values must convert
        ' implicitly to `DateTime`. A failed conversion throws here, before the `Try`, so no error
        ' event is raised.
        ldte_mindate = f_ReturnValuesC(14, 1)
        ldte_maxdate = f_ReturnValuesC(15, 1)
        ls_CustNo = Trim(f_ReturnValuesC(16, 1))
        ls_CUSTWHSGRP = Trim(f_ReturnValuesC(17, 1))
        ls_Type = f_ReturnValuesC(18, 1)

        If v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        ' Holds the name of the current stage. The `Catch` passes it to `LoadDataSetError`, so it
        ' must be updated before each stage starts.
        ls_ProcessTable = "default"

        Try

            lb_AddFilterCriteria = True
            ' The load starts one day before the filter start date. The exact start and end bounds
            ' are applied later, in the step 1 loop, when character 1 of `AUTOBALANCE` is "Y".
            ldt_TempDateTime = f_ReturnFilterDateTimes(lb_AddFilterCriteria, ldte_mindate)
            ldt_TempDateTime = ldt_TempDateTime.AddDays(-1)

            'Load Return Data Set =====================================================================================================================
            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Master Data....")

                ls_ProcessTable = "Payment"

                'GBAL + DATE PROCESS EFFICIENCY PROCESS .. will still have to filter to get global balances...
                If ls_Process = "S" Then
                    ' With process "S", payments are loaded by open balance and no date. Any other
                    ' process value except "A" loads nothing into the Payment table.
                    Me.t_PaymentTableAdapter.FillByOpenBal(Me.t_OrdersDataSet.Payment, "0.00")
                End If

                If ls_Process = "A" Then

                    If Mid(ls_AUTOBALANCE, 1, 1) = "Y" Then
                        Me.t_PaymentTableAdapter.FillByDateOnly(Me.t_OrdersDataSet.Payment, ldt_TempDateTime)
                    Else
                        ' With the date flag not "Y", the start point is 90 days before today and
                        ' the criteria date is ignored. For example, if today is 10 March the load
                        ' starts at 10 December.
                        ldt_TempDateTime = Date.Now
                        ldt_TempDateTime = ldt_TempDateTime.AddDays(-90)
                        If ls_BTchID = "0000" Then
                            ls_InvoiceSetBaseCriteria = "OFF - Default 90 Days"
                            Me.t_PaymentTableAdapter.FillByDateOnly(Me.t_OrdersDataSet.Payment, ldt_TempDateTime)
                        Else
                            ' A specific batch id replaces the date load completely, so the 90-day
                            ' window does not apply.
                            Me.t_PaymentTableAdapter.FillByBatch(Me.t_OrdersDataSet.Payment, ls_BTchID)
                        End If
                    End If

                End If

                ' The rows are moved into the shared clone and the typed table is then emptied.
                ' Every later step reads only `t_DataSetClone1`.
                Me.t_DataSetClone1.Tables(ls_ProcessTable).Clear()
                Me.t_DataSetClone1.Tables(ls_ProcessTable).Merge(Me.t_OrdersDataSet.Payment)
                Me.t_OrdersDataSet.Payment.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            'Load Return Data Set =====================================================================================================================
            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Distribution Data....")

                ls_ProcessTable = "Distribution"

                lb_AddFilterCriteria = True
                ldt_TempDateTime = f_ReturnFilterDateTimes(lb_AddFilterCriteria, ldte_mindate)
                ldt_TempDateTime = ldt_TempDateTime.AddDays(-1)

                ' Only an explicit "N" widens the window to 365 days back from today. Any other
                ' value keeps the criteria start date minus one day.
                If Mid(ls_AUTOBALANCE, 1, 1) = "N" Then
                    ldt_TempDateTime = Date.Now
                    ldt_TempDateTime = ldt_TempDateTime.AddDays(-365)
                End If

                Me.t_DistributionTableAdapter.FillByPostDate(Me.t_OrdersDataSet.Distribution, ldt_TempDateTime)
                Me.t_DataSetClone1.Tables(ls_ProcessTable).Clear()
                Me.t_DataSetClone1.Tables(ls_ProcessTable).Merge(Me.t_OrdersDataSet.Distribution)
                Me.t_OrdersDataSet.Distribution.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Reports the load basis ("OFF" or "OFF - Default 90 Days") before any filtering
            ' happens.
            Call p_PassValuesC(19, ls_InvoiceSetBaseCriteria)

            ls_AtomicProcess = "1"
            ' Total step count, used only in the progress messages.
            ls_TempFlag = "3"
            ls_ProcessTable = "ProCess " & ls_AtomicProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Payment Data (Step " & Trim(ls_AtomicProcess) & " of " & Trim(ls_TempFlag) & " )")

            lb_Condition = True
            ' `Clone` copies the schema only, so `lt_ReportDataSet` starts as empty tables with
            ' the same structure. It is used as a scratch area for filtered rows.
            lt_ReportDataSet = t_DataSetClone1.Clone()
            lt_ReportDataSet.Clear()

            'Clear (Empty) Data Set =====================================================================================================================
            Dim lt_ReportDataTable1 As DataTable = lt_ReportDataSet.Tables("Payment")
            ' `lt_ReportDataTableL` is the very table object inside `t_DataSetClone1`. Clearing
            ' that clone table later and merging into `L` therefore replace the shared data.
            Dim lt_ReportDataTableL As DataTable = t_DataSetClone1.Tables("Payment")
            Dim lt_ReportDataTableC As DataTable = t_DataSetClone1.Tables("Distribution")
            Dim ldte_mindateT As DateTime
            Dim ldte_maxdateT As DateTime
            Dim li_RowCtr As Integer

            lb_Condition = True
            lb_AddFilterCriteria = True
            ' The True and False flags select start-bound and end-bound handling of the criteria
            ' dates. These bounds are used only in the date test below.
            ldte_mindateT = f_ReturnFilterDateTimes(lb_AddFilterCriteria, ldte_mindate)
            lb_AddFilterCriteria = False
            ldte_maxdateT = f_ReturnFilterDateTimes(lb_AddFilterCriteria, ldte_maxdate)

            li_RowCtr = 0
            ' First pass. It counts the rows to size the arrays and rewrites `c_arcode`. Rows set
            ' to "D" are dropped by the type-code test in the third pass.
            For Each oRowL As Object In lt_ReportDataTableL.Rows

                If v_CancelLoadDataSet = True Then
                    Exit For
                End If

                li_RowCtr = li_RowCtr + 1

                ' A write-off row "W" survives only when character 3 is not "N" and the requested
                ' type is exactly "007,Write-Off". Either failing condition turns it into "D".
                If oRowL.c_arcode = "W" Then
                    If Mid(ls_AUTOBALANCE, 3, 1) = "N" Then
                        oRowL.c_arcode = "D"
                    End If
                    If Trim(ls_Type) <> "007,Write-Off" Then
                        oRowL.c_arcode = "D"
                    End If
                End If

                ' A credit row "C" is dropped when characters 3 and 4 are both "N". Otherwise it
                ' is kept only if its type equals the requested type or character 4 is "Y".
                If oRowL.c_arcode = "C" Then
                    If Mid(ls_AUTOBALANCE, 3, 1) = "N" And Mid(ls_AUTOBALANCE, 4, 1) = "N" Then
                        oRowL.c_arcode = "D"
                    End If

                    If oRowL.c_arcode = "C" Then
                        oRowL.c_arcode = "D"

                        If Trim(ls_Type) = Trim(oRowL.c_type) Or Mid(ls_AUTOBALANCE, 4, 1) = "Y" Then
                            oRowL.c_arcode = "C"
                        End If
                    End If
                End If

                ' With date filtering on, a row must have a code in "PCVOYW" and a paid date
                ' within the inclusive bounds. Everything else becomes "D".
                If Mid(ls_AUTOBALANCE, 1, 1) = "Y" Then

                    ls_SortFields = "PCVOYW"
                    lb_AddFilterCriteria = f_IsThisCharPresent(ls_SortFields, oRowL.c_arcode)

                    If lb_AddFilterCriteria = True And oRowL.c_dtepaid >= ldte_mindateT And oRowL.c_dtepaid <= ldte_maxdateT Then
                    Else
                        oRowL.c_arcode = "D"
                    End If

                End If

            Next

            ' Both arrays get `li_RowCtr + 1` slots, and the loops use indexes 0 to `li_RowCtr -
            ' 1`. That leaves at least one slot for each row, so no index can go past the end.
            Dim lsa_InvoiceValuesLoad(0 To li_RowCtr) As Object
            Dim lsa_InvoiceValuesNoLoad(0 To li_RowCtr) As Object

            For Each oRowL As Object In lt_ReportDataTableL.Rows

                If v_CancelLoadDataSet = True Then
                    Exit For
                End If

                ' Puts the cash id of each row not marked "D" into the first empty slot, so the
                ' array holds those ids in table order.
                If oRowL.c_arcode <> "D" Then
                    For li_Counter = 0 To (li_RowCtr - 1)

                        If ValidationUtilities.f_IsStringEmpty(lsa_InvoiceValuesLoad(li_Counter)) = True Then
                            lsa_InvoiceValuesLoad(li_Counter) = oRowL.c_cashid
                            Exit For
                        End If

                    Next
                End If
            Next

            li_Counter = 0

            ldte_mindateT = Date.Now
            lb_AddFilterCriteria = True
            Dim ls_TypeCode_Sort As String
            ls_TypeCode_Sort = Trim(ls_Type)

            ' "0000" acts as a wildcard. When character 3 is "N", the type filter in the next pass
            ' is turned off.
            If Mid(ls_AUTOBALANCE, 3, 1) = "N" Then
                ls_TypeCode_Sort = "0000"
            End If

            lt_ReportDataSet.Tables("Payment").Clear()
            ' Second filter pass. Rows with a code in "PCVOYW" that match customer, warehouse,
            ' batch and type are copied into the scratch table. "000000", "000" and "0000" each
            ' mean "any".
            For Each oRowL As Object In lt_ReportDataTableL.Rows

                If v_CancelLoadDataSet = True Then
                    Exit For
                End If

                ls_SortFields = "PCVOYW"
                lb_AddFilterCriteria = f_IsThisCharPresent(ls_SortFields, oRowL.c_arcode)

                If lb_AddFilterCriteria = True Then

                    If (ls_CustNo = "000000" Or ls_CustNo = oRowL.c_custno) AndAlso (ls_CUSTWHSGRP = "000" Or ls_CUSTWHSGRP = oRowL.c_warehouse) AndAlso (ls_BTchID = "0000" Or ls_BTchID = oRowL.c_batch) Then
                        If ls_TypeCode_Sort = "0000" Or ls_TypeCode_Sort = Trim(oRowL.c_type) Then

                            ' Records each distinct cash id once. The scan stops at the first
                            ' empty slot, which it fills, or at a slot already holding this id.
                            For li_Counter = 0 To (li_RowCtr - 1)

                                If ValidationUtilities.f_IsStringEmpty(lsa_InvoiceValuesNoLoad(li_Counter)) = True Then
                                    lsa_InvoiceValuesNoLoad(li_Counter) = oRowL.c_cashid
                                    Exit For
                                End If

                                If Trim(lsa_InvoiceValuesNoLoad(li_Counter)) = oRowL.c_cashid Then
                                    Exit For
                                End If

                            Next

                            lt_ReportDataTable1.ImportRow(oRowL)
                            ' A single matching row is enough to skip the "no payments" exit
                            ' below.
                            lb_Condition = False

                        End If
                    End If
                End If

            Next

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Nothing matched. Slot 20 is set to "1" and the completion event is still raised,
            ' with the unfiltered payment rows left in the clone.
            If lb_Condition = True Then
                v_Msg = "(1) No Payments found to report for Criteria given..."
                Call p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(Me.t_DataSetClone1, Me.t_DataSetClone2, Me.t_DataSetClone3, Me.t_DataSetClone4)
                Exit Sub
            End If

            ' Replaces the shared Payment table with only the filtered rows. From here on,
            ' `lt_ReportDataTableL` holds the filtered set.
            Me.t_DataSetClone1.Tables("Payment").Clear()
            lt_ReportDataTableL.Merge(lt_ReportDataTable1)

            ls_AtomicProcess = "2"
            ls_ProcessTable = "ProCess " & ls_AtomicProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Distribution Data (Step " & Trim(ls_AtomicProcess) & " of " & Trim(ls_TempFlag) & " )")

            lb_AddFilterCriteria = False

            lb_DontLoadPymts = False
            Dim li_InvoiceCtr As Integer
            Dim li_InvoiceLen As Short
            li_InvoiceCtr = 1
            Dim ls_InvoiceNext As String
            Dim ls_CashID As String
            Dim oRow1 As DataRow

            ls_InvoiceNext = CStr(li_InvoiceCtr + 1)
            ls_CashID = ""
            oRow1 = lt_ReportDataTable1.NewRow

            ' Step 2 runs only for process "A" with character 2 set to "Y". It emits one row of
            ' type "Dist" and code "Z" for every distribution line whose cash id matches a
            ' payment.
            If Mid(ls_AUTOBALANCE, 2, 1) = "Y" And ls_Process = "A" Then
                lt_ReportDataSet.Tables("Payment").Clear()

                Dim ls_PymtCompany As String
                Dim ls_PymtWarehouse As String
                Dim ls_PymtCashID As String
                Dim ls_PymtCustNo As String
                Dim ls_PymtBatch As String

                ls_PymtCompany = ""
                ls_PymtWarehouse = ""
                ls_PymtCashID = ""
                ls_PymtCustNo = ""
                ls_PymtBatch = ""

                For Each oRowL As Object In lt_ReportDataTableL.Rows

                    If v_CancelLoadDataSet = True Then
                        Exit For
                    End If

                    ' Copies the payment's own cash id into `c_note`. Payments and their generated
                    ' distribution rows then share the same `c_note` value.
                    oRowL.c_note = oRowL.c_cashid

                    ls_PymtCompany = oRowL.c_company
                    ls_PymtWarehouse = oRowL.c_warehouse
                    ls_PymtCashID = oRowL.c_cashid
                    ls_PymtCustNo = oRowL.c_custno
                    ls_PymtBatch = oRowL.c_batch

                    For Each oRowC As Object In lt_ReportDataTableC.Rows

                        If ls_PymtCashID = oRowC.c_cashid Then

                            ' `li_InvoiceCtr` rises across all payments, so each generated id is
                            ' unique within this run.
                            ls_InvoiceNext = li_InvoiceCtr
                            li_InvoiceCtr = li_InvoiceCtr + 1


                            ' Keeps the last 8 characters. For example, counter 1 gives
                            ' "000000SS1", length 9, and `Mid` from position 2 yields "00000SS1".
                            ' Counter 123456 yields "SS123456".
                            ls_InvoiceNext = "000000SS" + Trim(ls_InvoiceNext)
                            li_InvoiceLen = Len(Trim(ls_InvoiceNext))
                            ls_CashID = Mid(ls_InvoiceNext, li_InvoiceLen - 7, 8)

                            oRow1 = lt_ReportDataTable1.NewRow
                            oRow1.Item("c_cashid") = ls_CashID
                            lt_ReportDataTable1.Rows.Add(oRow1)

                            ' Finds the row just added by its new cash id and fills it with the
                            ' parent payment's company, warehouse, customer and batch, plus the
                            ' distribution's invoice, date and amounts.
                            For Each oRow As Object In lt_ReportDataTable1.Rows
                                If Trim(oRow.c_cashid) = ls_CashID Then
                                    lb_DontLoadPymts = True

                                    oRow.c_company = ls_PymtCompany
                                    oRow.c_warehouse = ls_PymtWarehouse
                                    oRow.c_custno = ls_PymtCustNo

                                    oRow.c_refno = oRowC.c_invno
                                    oRow.c_dtepaid = CDate(oRowC.c_dtepaid)
                                    oRow.c_amtpaid = oRowC.c_amtpaid
                                    ' `c_openbal` holds the distribution discount amount here. The
                                    ' final `TempPayment` pass moves it back into `c_discamt`.
                                    oRow.c_openbal = oRowC.c_discamt

                                    oRow.c_type = "Dist"
                                    oRow.c_note = ls_PymtCashID
                                    oRow.c_arcode = "Z"
                                    oRow.c_userid = "n"

                                    ' Fixed placeholder values are written into the card fields,
                                    ' and the card expiry field is set to the distribution date.
                                    oRow.c_cardname = "n"
                                    oRow.c_cardnumber = "n"
                                    oRow.c_cardexpdte = CDate(oRowC.c_dtepaid)
                                    oRow.c_cardvcode = "n"

                                    oRow.c_batch = ls_PymtBatch

                                    Exit For
                                End If
                            Next

                        End If
                    Next

                Next

                ' Only generated rows are in the scratch table at this point, because it was
                ' cleared at the start of this step. Merging adds them to the filtered payments.
                If lb_DontLoadPymts = True Then
                    lt_ReportDataTableL.Merge(lt_ReportDataTable1)
                End If
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ls_AtomicProcess = "3"
            ls_ProcessTable = "ProCess " & ls_AtomicProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Report Data (Step " & Trim(ls_AtomicProcess) & " of " & Trim(ls_TempFlag) & " )")

            lb_AddFilterCriteria = False
            lb_DontLoadPymts = False

            ' The distribution data has now been turned into rows where needed, so both
            ' distribution tables are emptied.
            ls_ProcessTable = "Distribution"
            Me.t_DataSetClone1.Tables(ls_ProcessTable).Clear()
            Me.t_OrdersDataSet.Distribution.Clear()

            ls_ProcessTable = "Payment"

            lt_ReportDataSet.Tables("Payment").Clear()

            li_Counter = 0

            For Each oRowL As Object In lt_ReportDataTableL.Rows
                li_Counter = li_Counter + 1
            Next

            ' The array size is the row count plus one, with one slot to spare. Every slot is set
            ' to "" so the empty-slot tests work.
            li_Counter = li_Counter + 1
            Dim lsa_SortValuesLoad(0 To li_Counter) As Object

            For li_RowCtr = 0 To (li_Counter - 1)
                lsa_SortValuesLoad(li_RowCtr) = ""
            Next

            ' Builds a list of distinct grouping keys in the order they first appear. The key is
            ' the type for process "A" with character 2 set to "N", and the customer number
            ' otherwise.
            For Each oRowL As Object In lt_ReportDataTableL.Rows

                For li_RowCtr = 0 To (li_Counter - 1)

                    If ValidationUtilities.f_IsStringEmpty(lsa_SortValuesLoad(li_RowCtr)) = True Then

                        lsa_SortValuesLoad(li_RowCtr) = oRowL.c_custno

                        ' For any process other than "A", the customer number stored just above is
                        ' kept as the key.
                        If ls_Process <> "A" Then
                            Exit For

                        ElseIf Mid(ls_AUTOBALANCE, 2, 1) = "N" Then

                            lsa_SortValuesLoad(li_RowCtr) = oRowL.c_type
                        End If

                        Exit For

                    Else

                        ' In type mode a non-matching slot moves the scan on to the next slot. A
                        ' matching slot ends the scan, so each key is stored only once.
                        If Mid(ls_AUTOBALANCE, 2, 1) = "N" And ls_Process = "A" Then

                            If Trim(lsa_SortValuesLoad(li_RowCtr)) <> Trim(oRowL.c_type) Then
                                Continue For
                            End If

                            Exit For
                        Else
                            If Trim(lsa_SortValuesLoad(li_RowCtr)) = oRowL.c_custno Then
                                Exit For
                            End If
                        End If
                    End If

                Next

            Next

            ls_CustNo = ""

            ' Imports rows key by key, which groups them in first-seen key order. The scan stops
            ' at the first empty slot.
            For li_RowCtr = 0 To (li_Counter - 1)

                If ValidationUtilities.f_IsStringEmpty(lsa_SortValuesLoad(li_RowCtr)) = True Then
                    Exit For
                Else
                    ls_CustNo = Trim(lsa_SortValuesLoad(li_RowCtr))
                End If

                For Each oRowL As Object In lt_ReportDataTableL.Rows
                    If Mid(ls_AUTOBALANCE, 2, 1) = "N" And ls_Process = "A" Then
                        If ls_CustNo = Trim(oRowL.c_type) Then
                            lt_ReportDataTable1.ImportRow(oRowL)
                        End If
                    Else
                        If ls_CustNo = oRowL.c_custno Then
                            lt_ReportDataTable1.ImportRow(oRowL)
                        End If
                    End If
                Next

            Next

            ' Replaces the shared Payment table with the regrouped rows.
            Me.t_DataSetClone1.Tables("Payment").Clear()
            lt_ReportDataTableL.Merge(lt_ReportDataTable1)


            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            If ls_Process = "A" Then

                If Mid(ls_AUTOBALANCE, 2, 1) = "Y" Then

                    ' For process "A" with character 2 set to "Y", the final rows are copied into
                    ' `TempPayment` and turned into posting records with zeroed amounts.
                    Me.t_DataSetClone1.Tables("TempPayment").Clear()
                    Me.t_DataSetClone1.Tables("TempPayment").Merge(Me.t_DataSetClone1.Tables("Payment"))

                    Dim T1RW As DataTable = Me.t_DataSetClone1.Tables("TempPayment")

                    For Each row As Object In T1RW.Rows
                        row.c_posttype = "S"
                        row.c_active = True
                        row.c_aplyamt = "0.00"
                        row.c_discamt = "0.00"
                        row.c_netamt = "0.00"
                        row.c_userid = "000"

                        ' For generated distribution rows, each amount is copied into its new
                        ' field before the source is zeroed. The paid amount becomes the applied
                        ' amount and the held discount returns to `c_discamt`. Reversing this
                        ' order would copy zeros.
                        If row.c_arcode = "Z" Then
                            row.c_aplyamt = row.c_amtpaid
                            row.c_discamt = row.c_openbal
                            row.c_openbal = "0.00"
                            row.c_amtpaid = "0.00"
                        End If

                    Next
                End If
            End If


            ' Slot 20 set to "0" signals that payments were found, as opposed to "1" on the
            ' no-data exit.
            Call p_PassValuesC(20, "0")

            RaiseEvent LoadDataSetComplete(Me.t_DataSetClone1, Me.t_DataSetClone2, Me.t_DataSetClone3, Me.t_DataSetClone4)

            Exit Sub

        Catch Error2 As Exception
            ' Reports the name of the stage that failed. From the final sorting onward this name
            ' is "Payment".
            RaiseEvent LoadDataSetError(ls_ProcessTable)
            Exit Sub
        End Try

    End Sub

End Class
