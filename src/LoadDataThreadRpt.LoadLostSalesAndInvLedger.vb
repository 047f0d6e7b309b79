Imports System.ComponentModel
Imports System.Data

Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

''' <summary>
''' Loads report data in the background and returns it to the caller through events. LoadLostSales
''' fills the LostSales table by customer, by item or with all rows. LoadPrtInvLedger fetches
''' Invoice rows by ship date, marks unwanted rows with status D, filters by customer, warehouse and
''' territory, then regroups the rows by user code. Both methods read their parameters from numbered
''' slots through F_ReturnValuesC. Both stage their rows in t_OrdersDataSet, copy them into the
''' public clone datasets, and check v_CancelLoadDataSet between stages. Each method ends by writing
''' slot 20 with p_PassValuesC or by raising LoadDataSetCancel, LoadDataSetComplete or
''' LoadDataSetError.
''' </summary>
Public Delegate Sub LoadDataSetCancelEventHandler()
''' <summary>
''' Parameters are ByRef, so a handler can replace the clone references. Both loaders pass all four
''' clones, although each fills only one.
''' </summary>
Public Delegate Sub LoadDataSetCompleteEventHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
''' <summary>
''' Receives the step name held in t_CurrentTable when the exception was caught.
''' </summary>
Public Delegate Sub LoadDataSetErrorEventHandler(ByRef t_TableName As String)
Public Delegate Sub UpdProgressBarEventHandler(t_Title As String)

    Private Sub LoadLostSales()
        Dim t_ThisProgram As String = "LoadLostSales"
        Dim lbl_Sp As String = Mid(v_CompNo, 1, 3)

        Dim t_LostSalesSort As String = ""
        Dim t_LostSalesItem As String = ""
        Dim t_LostSalesCust As String = ""

        t_LostSalesSort = Trim(F_ReturnValuesC(10, 1))
        t_LostSalesCust = Trim(F_ReturnValuesC(11, 1))
        t_LostSalesItem = Trim(F_ReturnValuesC(12, 1))

        Dim t_CurrentTable As String
        Dim t_CurrentMsg As String

        ' Cancellation is honoured before any database work starts.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If
        Try
            t_CurrentTable = "default"

            If t_DataTable1 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Lost Sales Data....")
                t_CurrentTable = "LostSales"
                ' Any other sort code fills nothing, so the clone receives whatever the staging
                ' table currently holds.
                If t_LostSalesSort = "C" Then
                    t_LostSalesTableAdapter.FillByCustNo(t_OrdersDataSet.LostSales, t_LostSalesCust)
                Else
                    If t_LostSalesSort = "I" Then
                        t_LostSalesTableAdapter.FillByItemNo(t_OrdersDataSet.LostSales, t_LostSalesItem)
                    Else
                        If t_LostSalesSort = "A" Then
                            t_LostSalesTableAdapter.Fill(t_OrdersDataSet.LostSales)
                        End If
                    End If
                End If

                ' Clearing first means the clone holds only this load's rows and does not
                ' accumulate rows across calls.
                t_DataSetClone1.Tables(t_CurrentTable).Clear()
                t_DataSetClone1.Tables(t_CurrentTable).Merge(t_OrdersDataSet.LostSales)

                t_OrdersDataSet.LostSales.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            ' Slot 20 set to 0 marks a load that produced data; LoadPrtInvLedger writes 1 when no
            ' rows pass its filters.
            p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)


        Catch ex As Exception

            ' t_CurrentTable is "default" if the failure came before the fetch, and "LostSales"
            ' once the fetch has started.
            RaiseEvent LoadDataSetError(t_CurrentTable)

        End Try

    End Sub
    Private Sub LoadPrtInvLedger()
        Dim t_ThisProgram As String = "LoadPrtInvLedger"
        Dim lbl_Sp As String = Mid(v_CompNo, 1, 3)

        Dim t_InvElig As String = ""
        Dim t_LSSort As String = ""
        Dim t_LSItem As String = ""
        Dim t_LSCust As String = ""
        Dim t_LSTerr As String = ""
        Dim t_LedgerOption As String = ""
        Dim t_StartDate As Date = Date.Now
        Dim t_EndDate As Date = Date.Now
        Dim t_StartCust As String = ""
        Dim t_StartWarehouse As String = ""
        Dim t_StopDate As Date = Date.Now

        ' Slot 12 is a flag string read by character position, slot 13 is the territory, slots 14
        ' and 15 are the ship date range, slot 16 is the customer and slot 17 is the warehouse.
        ' These reads run before the Try, so an exception here reaches the caller instead of
        ' raising LoadDataSetError.
        t_InvElig = Trim(F_ReturnValuesC(10, 1))
        t_LSSort = Trim(F_ReturnValuesC(11, 1))
        t_LedgerOption = Trim(F_ReturnValuesC(12, 1))
        t_LSTerr = Trim(F_ReturnValuesC(13, 1))
        t_StartDate = F_ReturnValuesC(14, 1)
        t_EndDate = F_ReturnValuesC(15, 1)
        t_StartCust = Trim(F_ReturnValuesC(16, 1))
        t_StartWarehouse = Trim(F_ReturnValuesC(17, 1))
        t_StopDate = F_ReturnValuesC(18, 1)

        Dim t_CurrentTable As String
        Dim t_CurrentMsg As String
        Dim t_Filter_BeginDate As Date
        Dim t_Filter_EndDate As Date

        Dim TmpStart As Date
        Dim TmpEnd As Date

        TmpStart = F_ReturnFilterDateTimes(True, t_StartDate)

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If
        Try
            t_CurrentTable = "default"

            If t_DataTable2 Then
                ' Filter - Invoice Header Data

                TmpStart = TmpStart.AddDays(-1)
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
                t_CurrentTable = "Invoice"
                ' The fetch starts one day before the filter start. When option position 1 is Y,
                ' step 1 compares against the unshifted TmpStart and marks rows shipped before it
                ' with D. Otherwise those rows stay in the result.
                t_InvoiceTableAdapter.FillByShipDate(t_OrdersDataSet.Invoice, TmpStart)
                t_DataSetClone2.Tables(t_CurrentTable).Clear()
                t_DataSetClone2.Tables(t_CurrentTable).Merge(t_OrdersDataSet.Invoice)
                t_OrdersDataSet.Invoice.Clear()
            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            Dim t_Step As String = "1"
            Dim t_MaxStep As String = "6"

            t_CurrentTable = "ProCess " & t_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Invoice Data (Step " & Trim(t_Step) & " of " & Trim(t_MaxStep) & " )")


            Dim t_Skip As Boolean
            Dim t_NoRecordsFoundToReport As Boolean

            Dim t_TempLedgerTbl As DataSet
            Dim t_InvoiceTbl As DataTable
            Dim t_StopDateUsed As Boolean
            t_NoRecordsFoundToReport = True

            ' Clone copies the structure without rows, so the temp Invoice table starts empty and
            ' has the same columns.
            t_TempLedgerTbl = t_DataSetClone2.Clone     ' have a dataset that contains only the dataTable being used.
            t_TempLedgerTbl.Clear()


            Dim t_InvoiceTempTbl As DataTable
            Dim t_InvoiceLedgerTbl As DataTable


            ' Filter - Invoice Header Data

            t_InvoiceTempTbl = t_TempLedgerTbl.Tables("Invoice")
            t_InvoiceTbl = t_DataSetClone2.Tables("Invoice")
            t_NoRecordsFoundToReport = True
            TmpStart = F_ReturnFilterDateTimes(True, t_StartDate)  ' Invoice beginning filter date is passed as the beginning filter date.
            TmpEnd = F_ReturnFilterDateTimes(False, t_EndDate)  ' Invoice edning filter date is passed as the ending filter date.

            Dim t_CntRecs As Integer = 0
            ' The first pass counts every fetched row; t_CntRecs sizes the arrays and feeds the
            ' progress text. If option position 1 is Y, rows shipped outside TmpStart to TmpEnd
            ' are marked D rather than removed, and later loops skip them.
            For Each tinvr In t_InvoiceTbl.Rows

                t_CntRecs = t_CntRecs + 1
                If Mid(t_LedgerOption, 1, 1) = "Y" Then
                    If Not (tinvr.c_dteship >= TmpStart And tinvr.c_dteship <= TmpEnd) Then
                        tinvr.c_statcode = "D"
                    End If
                End If
            Next

            Dim t_ArraySize As Integer = t_CntRecs
            Dim t_InvNoArray(t_ArraySize)
            Dim t_TermsArray(t_ArraySize)
            Dim i As Integer

            ' Blank keys are normalized to UKN so they can be matched and grouped. This covers a
            ' null or empty territory or user code, and a PO number that is empty or trims to
            ' AUTO. For example, c_ponum "AUTO " becomes UKN.
            For Each tinvr As DataRow In t_InvoiceTbl.Rows
                If IsDBNull(tinvr("c_terrcode")) Then
                    tinvr("c_terrcode") = "UKN"
                ElseIf F_IsStringEmpty(tinvr("c_terrcode")) Then
                    tinvr("c_terrcode") = "UKN"
                End If
                If IsDBNull(tinvr("c_ponum")) Then
                    tinvr("c_ponum") = "UKN"
                ElseIf F_IsStringEmpty(tinvr("c_ponum")) Then
                    tinvr("c_ponum") = "UKN"
                ElseIf Trim(tinvr("c_ponum")) = "AUTO" Then
                    tinvr("c_ponum") = "UKN"
                End If

                If IsDBNull(tinvr("c_usersp")) Then
                    tinvr("c_usersp") = "UKN"
                ElseIf F_IsStringEmpty(tinvr("c_usersp")) Then
                    tinvr("c_usersp") = "UKN"
                End If
                ' Position 9 set to N puts every row under user code 000, so step 6 yields a
                ' single group. Position 12 set to Y keeps only lost orders of type L.
                If Mid(t_LedgerOption, 9, 1) = "N" Then 'remove user spec from pivot table
                    tinvr("c_usersp") = "000"              ' set usersp to 000 
                End If
                If Mid(t_LedgerOption, 12, 1) = "Y" Then ' Remove Lost Orders
                    If tinvr("c_typeorder") <> "L" Then ' if not a Lost Order
                        tinvr("c_statcode") = "D"  ' then delete
                    End If
                Else
                End If
                If tinvr("c_statcode") = "D" Then
                Else
                    For i = 0 To t_CntRecs - 1
                        If F_IsStringEmpty(t_InvNoArray(i)) Then
                            t_InvNoArray(i) = tinvr("c_invno")
                            Exit For
                        End If
                    Next i
                End If
            Next

            t_InvoiceTempTbl.Clear()
            ' Only unmarked rows that pass all three filters are copied. Customer 000000 and
            ' warehouse or territory 000 act as wildcards. Territory is compared after
            ' normalization, so a blank territory matches only the 000 or UKN filter values.
            For Each tinvr In t_InvoiceTbl.Rows
                ' Cancelling stops the copy early, and the check after the loop then raises
                ' LoadDataSetCancel.
                If v_CancelLoadDataSet Then
                    Exit For
                End If

                If tinvr.c_statcode <> "D" Then

                    If (t_StartCust = "000000" Or t_StartCust = tinvr.c_custno) AndAlso (t_StartWarehouse = "000" Or t_StartWarehouse = tinvr.c_warehouse) AndAlso (t_LSTerr = "000" Or t_LSTerr = tinvr.c_terrcode) Then

                        t_InvoiceTempTbl.ImportRow(tinvr)
                        t_NoRecordsFoundToReport = False
                    End If
                Else
                End If
            Next

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' An empty result still raises LoadDataSetComplete, with slot 20 set to 1 and v_Msg
            ' explaining why. At that point the second clone still holds every fetched row,
            ' including those marked D.
            If t_NoRecordsFoundToReport Then
                v_Msg = "(1) No Invoice Records found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)


                Exit Sub
            End If


            t_Step = "2"


            t_CurrentTable = "ProCess " & t_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Invoice Data (Step " & Trim(t_Step) & " of " & Trim(t_MaxStep) & " ) Record Cnt: " & t_CntRecs.ToString("N0"))

            ' t_InvoiceTbl is the same object as the second clone's Invoice table, so clearing it
            ' and merging replaces its contents with the filtered rows.
            t_DataSetClone2.Tables("Invoice").Clear()
            t_InvoiceTbl.Merge(t_InvoiceTempTbl)


            t_Step = "3"

            t_CurrentTable = "ProCess " & t_Step
            ' Steps 3 to 5 only report progress. Step 5 shows the count of fetched rows, not the
            ' count of filtered rows.
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Open Credits Data (Step " & Trim(t_Step) & " of " & Trim(t_MaxStep) & " )")

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            '----------------------------------------------------------------------------------------------------------------

            t_Step = "4"
            t_CurrentTable = "ProCess " & t_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Payment History Data (Step " & Trim(t_Step) & " of " & Trim(t_MaxStep) & " )")

            '----------------------------------------------------------------------------------------------------------------

            t_Step = "5"
            t_CurrentTable = "ProCess " & t_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Customer Billing Data (Step " & Trim(t_Step) & " of " & Trim(t_MaxStep) & " ) Record Cnt: " & t_CntRecs.ToString("N0"))

            t_Step = "6"
            t_CurrentTable = "ProCess " & t_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Report Data (Step " & Trim(t_Step) & " of " & Trim(t_MaxStep) & " )")

            t_CurrentTable = "Invoice"

            'sort on demand on the screen so no need to do once here..
            If t_LSSort = "CustNo" Then
            Else
                If t_LSSort = "CustName" Then
                Else

                End If
            End If
            ' Empty the temp table so it can collect the regrouped rows.
            t_TempLedgerTbl.Tables("Invoice").Clear()

            t_CntRecs = 0
            For Each tinvr In t_InvoiceTbl.Rows

                t_CntRecs = t_CntRecs + 1
            Next

            ' Indexes 0 through the row count are set to empty. Even if every row has a distinct
            ' user code, one empty slot remains to end the scans below.
            t_CntRecs = t_CntRecs + 1
            Dim t_UserSP(t_CntRecs)
            For i = 0 To t_CntRecs - 1
                t_UserSP(i) = ""
            Next


            ' Builds the list of distinct user codes in first-seen order. Each row takes the first
            ' empty slot unless an earlier slot already holds its code.
            For Each tinvr In t_InvoiceTbl.Rows

                For i = 0 To t_CntRecs - 1
                    If F_IsStringEmpty(t_UserSP(i)) Then
                        t_UserSP(i) = tinvr.c_usersp
                        Exit For
                    Else
                        If Trim(t_UserSP(i)) = Trim(tinvr.c_usersp) Then
                            Exit For
                        End If
                    End If
                Next
            Next
            Dim t_ThisUsersp As String = ""
            ' Imports rows grouped by user code in list order, again skipping rows marked D. For
            ' example, rows coded 200, 100, 200 give the list 200, 100 and the table order 200,
            ' 200, 100.
            For i = 0 To t_CntRecs - 1
                If F_IsStringEmpty(t_UserSP(i)) Then
                    Exit For
                Else
                    t_ThisUsersp = Trim(t_UserSP(i))
                    For Each tinvr In t_InvoiceTbl.Rows
                        If t_ThisUsersp = Trim(tinvr.c_usersp) Then
                            If tinvr.c_statcode = "D" Then
                            Else

                                t_InvoiceTempTbl.ImportRow(tinvr)
                            End If
                        Else

                        End If
                    Next
                End If
            Next

            ' Replaces the invoice table with the grouped rows, and clearing first means no
            ' earlier rows remain.
            t_DataSetClone2.Tables("Invoice").Clear()
            t_InvoiceTbl.Merge(t_InvoiceTempTbl)

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            p_PassValuesC(20, "0")

            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception

            ' Reports the last step reached: "default", "Invoice" during the fetch or the final
            ' regrouping, or ProCess 1 to 6.
            RaiseEvent LoadDataSetError(t_CurrentTable)

        End Try

    End Sub


End Class
