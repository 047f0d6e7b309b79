Imports Microsoft.VisualBasic.ApplicationServices

Imports System.ComponentModel
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common

Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Builds the pending-payment report data for the company in the first three characters of
    ''' v_CompNo and hands it to the form through events. It reads its criteria from value slots 10
    ''' to 18 and, when the source is TMP, loads active TempPayment and TempDistribution rows into
    ''' t_DataSetClone1. It then filters the payments in a scratch copy and can add one row per
    ''' matching distribution under each payment. Finally it reorders the rows so each group prints
    ''' together. v_CancelLoadDataSet is polled between phases, and any exception raises
    ''' LoadDataSetError instead of completion.
    ''' </summary>
    Private Sub LoadPrintPaymentsQue()
        Dim va_ReportArea As String
        va_ReportArea = "OFF"
        Dim vc_Company As String
        ' Only these first three characters of v_CompNo select the company passed to both
        ' FillByActive calls.
        vc_Company = Mid(v_CompNo, 1, 3)

        Dim vl_RtnDataSet As DataSet
        Dim vx_RptCode As String
        Dim vx_DistType As String
        Dim vx_FromDeposit As String
        Dim vx_FromDatePost As Date
        Dim vx_ToDatePost As Date
        Dim vx_FromCustomer As String
        Dim vx_SourceRpt As String
        Dim vx_MemCode As String
        Dim vx_Item As String

        vx_RptCode = ""
        vx_DistType = ""
        vx_FromDeposit = ""
        vx_FromDatePost = Date.Now
        vx_ToDatePost = Date.Now
        vx_FromCustomer = ""
        vx_SourceRpt = ""
        vx_MemCode = ""

        ' Slots 10 to 18 supply the criteria. The second and third characters of vx_RptCode,
        ' together with vx_DistType, later choose the distribution and grouping modes, and
        ' vx_MemCode is the branch to keep.
        vx_DistType = Trim(f_ReturnValuesC(10, 1))
        vx_Item = Trim(f_ReturnValuesC(11, 1))
        vx_RptCode = Trim(f_ReturnValuesC(12, 1))
        vx_FromDeposit = Trim(f_ReturnValuesC(13, 1))
        vx_FromDatePost = f_ReturnValuesC(14, 1)
        vx_ToDatePost = f_ReturnValuesC(15, 1)
        vx_FromCustomer = Trim(f_ReturnValuesC(16, 1))
        vx_SourceRpt = Trim(f_ReturnValuesC(17, 1))
        vx_MemCode = f_ReturnValuesC(18, 1)

        Dim vl_TableName As String

        ' A cancel requested before any loading ends the method with only the cancel event,
        ' leaving every dataset untouched.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        ' vl_TableName is updated at each stage so the error event can report where an exception
        ' happened.
        vl_TableName = "default"
        Try

            Dim vl_FilterDateTime As Boolean
            Dim vl_TempDate As Date

            vl_FilterDateTime = True
            vl_TempDate = f_ReturnFilterDateTimes(vl_FilterDateTime, vx_FromDatePost)
            vl_TempDate = vl_TempDate.AddDays(-1)


            ' Tables are refreshed only when this flag is set and the source is TMP. Otherwise the
            ' later steps work on whatever t_DataSetClone1 already holds.
            If t_DataTable1 Then
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Payment Master Data....")
                'Do this only if paymaster is viewing
                If vx_SourceRpt = "TMP" Then
                    vl_TableName = "TempPayment"
                    Me.t_TempPaymentTableAdapter.FillByActive(Me.t_OrdersDataSet.TempPayment, True, vc_Company)
                    '*** Copy to clone
                    t_DataSetClone1.Tables(vl_TableName).Clear()
                    t_DataSetClone1.Tables(vl_TableName).Merge(Me.t_OrdersDataSet.TempPayment)
                    ' Rows are merged into the clone and then cleared from t_OrdersDataSet, so
                    ' later steps read only the clone's copy.
                    Me.t_OrdersDataSet.TempPayment.Clear()
                End If
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable2 Then
                'What program is calling report, payment or aging, based on Type will be what dates to use
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Payment Distribution Data....")
                If vx_SourceRpt = "TMP" Then
                    vl_TableName = "TempDistribution"
                    Me.t_TempDistributionTableAdapter.FillByActive(Me.t_OrdersDataSet.TempDistribution, True, vc_Company)
                    '*** Copy to clone
                    t_DataSetClone1.Tables(vl_TableName).Clear()
                    t_DataSetClone1.Tables(vl_TableName).Merge(Me.t_OrdersDataSet.TempDistribution)
                    Me.t_OrdersDataSet.TempDistribution.Clear()
                End If
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            p_PassValuesC(19, va_ReportArea)


            Dim vl_TotalSteps As String
            Dim vl_CurrentStep As String

            vl_CurrentStep = "1"
            vl_TotalSteps = "3"
            vl_TableName = "ProCess " + vl_CurrentStep
            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Payment Data (Step " + Trim(vl_CurrentStep) + " of " + Trim(vl_TotalSteps) + " )")


            Dim vl_NoRecs As Boolean

            vl_NoRecs = True

            '*** Copy to clone
            vl_RtnDataSet = t_DataSetClone1.Clone
            ' Clone copies the table structure without rows, so vl_RtnDataSet is an empty scratch
            ' set. Its TempPayment table collects rows before they replace the clone's.
            vl_RtnDataSet.Clear()

            Dim vl_TempPaymentTable As DataTable
            Dim vl_CloneTempPaymentTable As DataTable
            Dim vl_CloneTempDistTable As DataTable

            vl_TempPaymentTable = vl_RtnDataSet.Tables("TempPayment")
            vl_CloneTempPaymentTable = t_DataSetClone1.Tables("TempPayment")
            vl_CloneTempDistTable = t_DataSetClone1.Tables("TempDistribution")

            Dim vl_Row As Object
            Dim vl_NewRow As DataRow

            vl_NoRecs = True

            Dim vl_Rec As Short

            vl_Rec = 0
            Dim vl_Date1 As Date
            vl_Date1 = Date.Now

            Dim vl_BranchNo As String
            vl_BranchNo = Trim(vx_MemCode)
            ' A third report-code character of N turns off the branch filter the same way the 0000
            ' value does. Otherwise vx_MemCode is compared with each payment's trimmed c_type.
            If Mid(vx_RptCode, 3, 1) = "N" Then vl_BranchNo = "0000"
            vl_RtnDataSet.Tables("TempPayment").Clear()
            For Each vl_Row In vl_CloneTempPaymentTable.Rows
                If v_CancelLoadDataSet Then Exit For
                ' A payment is kept only if f_IsThisCharPresent accepts its c_arcode against PCVOY
                ' and it passes every filter. A customer of 000000 or a deposit of 0000 means no
                ' restriction, and customer and batch are compared untrimmed.
                If f_IsThisCharPresent("PCVOY", vl_Row.c_arcode) Then
                    If vx_FromCustomer = "000000" Or vx_FromCustomer = vl_Row.c_custno Then
                        If vx_FromDeposit = "0000" Or vx_FromDeposit = vl_Row.c_batch Then
                            If vl_BranchNo = "0000" Or vl_BranchNo = Trim(vl_Row.c_type) Then
                                vl_TempPaymentTable.ImportRow(vl_Row)
                                vl_NoRecs = False
                            End If
                        End If
                    End If
                End If
            Next

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            ' With nothing selected, slot 20 is set to 1 and the complete event still fires with
            ' the unchanged clones. Receivers therefore tell an empty report apart by slot 20 and
            ' v_Msg.
            If vl_NoRecs Then
                v_Msg = "(1) No Payments found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If
            ' Clearing the clone's TempPayment also empties vl_CloneTempPaymentTable, since both
            ' name the same table, so the merge leaves only the filtered payments.
            t_DataSetClone1.Tables("TempPayment").Clear()
            vl_CloneTempPaymentTable.Merge(vl_TempPaymentTable)

            vl_CurrentStep = "2"
            vl_TableName = "ProCess " + vl_CurrentStep
            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Distribution Data (Step " + Trim(vl_CurrentStep) + " of " + Trim(vl_TotalSteps) + " )")

            Dim vl_AddRec As Boolean
            Dim vl_Counter As Integer
            Dim vl_Counter2 As String
            Dim vl_ArcCashID As String

            vl_AddRec = False
            vl_Counter = 1
            vl_Counter2 = vl_Counter + 1
            vl_ArcCashID = ""
            vl_NewRow = vl_TempPaymentTable.NewRow

            ' Distribution rows are added only when the second report-code character is Y and
            ' vx_DistType is A. vl_TempPaymentTable is emptied first so it ends up holding just
            ' the new rows.
            If Mid(vx_RptCode, 2, 1) = "Y" And vx_DistType = "A" Then
                vl_RtnDataSet.Tables("TempPayment").Clear()

                Dim vl_SaveCompany As String
                Dim vl_PrevCashID As String
                Dim vl_BranchNo2 As String
                Dim vl_WhareHouse As String
                Dim vl_PostType As String

                vl_SaveCompany = ""
                vl_PrevCashID = ""
                vl_BranchNo2 = ""
                vl_WhareHouse = ""
                vl_PostType = ""

                Dim vl_DrillRow2 As Object
                For Each vl_Row In vl_CloneTempPaymentTable.Rows
                    If v_CancelLoadDataSet Then Exit For
                    'FNote to be the same as cashid
                    vl_Row.c_note = vl_Row.c_cashid
                    vl_WhareHouse = vl_Row.c_company
                    vl_PostType = "S"
                    If vx_SourceRpt = "TMP" Then vl_PostType = vl_Row.c_posttype

                    vl_WhareHouse = vl_Row.c_warehouse
                    vl_PrevCashID = vl_Row.c_cashid
                    vl_SaveCompany = vl_Row.c_batch
                    vl_BranchNo2 = vl_Row.c_custno
                    ' The payment's open balance moves to c_netamt and its applied, discount and
                    ' open amounts are zeroed, leaving those amounts to the rows added below.
                    vl_Row.c_netamt = vl_Row.c_openbal
                    vl_Row.c_aplyamt = "0.00"
                    vl_Row.c_discamt = "0.00"
                    vl_Row.c_openbal = "0.00"
                    'Add new payment dist row for Z customer
                    vl_TableName = "ProCess 2.1"
                    Dim vl_DrillRow As Object
                    For Each vl_DrillRow In vl_CloneTempDistTable.Rows
                        ' Every distribution row whose cashid matches the current payment produces
                        ' one new payment-table row.
                        If vl_PrevCashID = vl_DrillRow.c_cashid Then
                            vl_Counter2 = vl_Counter
                            vl_Counter = vl_Counter + 1
                            ' The new ID is the last eight characters of 000000SS plus the
                            ' counter. Counter 1 gives 000000SS1, length 9, and Mid from position
                            ' 2 yields 00000SS1; counter 12 yields 0000SS12. The counter runs
                            ' across all payments, so IDs differ within a run.
                            vl_Counter2 = "000000SS" + Trim(vl_Counter2)
                            vl_Rec = Len(Trim(vl_Counter2))
                            vl_ArcCashID = Mid(vl_Counter2, vl_Rec - 7, 8)
                            vl_NewRow = vl_TempPaymentTable.NewRow
                            vl_NewRow("c_cashid") = vl_ArcCashID
                            vl_TempPaymentTable.Rows.Add(vl_NewRow)
                            'find the row created and update its values
                            For Each vl_DrillRow2 In vl_TempPaymentTable.Rows
                                If Trim(vl_DrillRow2.c_cashid) = vl_ArcCashID Then
                                    vl_AddRec = True
                                    vl_DrillRow2.c_company = vl_Row.c_company
                                    vl_DrillRow2.c_srvcode = Trim(vl_DrillRow.c_company)
                                    vl_DrillRow2.c_warehouse = vl_WhareHouse
                                    vl_DrillRow2.c_custno = vl_DrillRow.c_custno
                                    vl_DrillRow2.c_refno = vl_DrillRow.c_refno
                                    vl_DrillRow2.c_dtepaid = CDate(vl_DrillRow.c_dtepaid)
                                    vl_DrillRow2.c_amtpaid = "0.00"
                                    vl_DrillRow2.c_openbal = vl_DrillRow.c_netamt
                                    vl_DrillRow2.c_type = "Dist"
                                    vl_DrillRow2.c_note = vl_PrevCashID
                                    vl_DrillRow2.c_arcode = "Z"
                                    vl_DrillRow2.c_userid = "YES"
                                    vl_DrillRow2.c_cardname = vl_DrillRow.c_invno
                                    vl_DrillRow2.c_cardnumber = "na"
                                    vl_DrillRow2.c_cardexpdte = CDate(vl_DrillRow.c_dtepaid)
                                    vl_DrillRow2.c_cardvcode = "na"
                                    vl_DrillRow2.c_batch = vl_SaveCompany
                                    vl_DrillRow2.c_posttype = vl_PostType
                                    vl_DrillRow2.c_active = True
                                    vl_DrillRow2.c_aplyamt = vl_DrillRow.c_amtpaid
                                    vl_DrillRow2.c_discamt = vl_DrillRow.c_discamt
                                    vl_DrillRow2.c_netamt = vl_DrillRow.c_amtpaid
                                    vl_DrillRow2.c_userid = "000"
                                    ' c_userid ends as ZNO when this distribution's customer
                                    ' equals the previous one for the same payment, starting with
                                    ' the payment's own customer, and 000 otherwise. vl_BranchNo2
                                    ' then moves on to this row's customer.
                                    If vl_BranchNo2 = vl_DrillRow.c_custno Then
                                        vl_DrillRow2.c_userid = "ZNO"
                                    End If
                                    vl_BranchNo2 = vl_DrillRow.c_custno
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                Next
                ' The new rows are merged into the clone table, which still holds the updated
                ' payments, only when at least one was added.
                If vl_AddRec Then
                    vl_CloneTempPaymentTable.Merge(vl_TempPaymentTable)
                End If
            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            vl_CurrentStep = "3"
            vl_TableName = "ProCess " + vl_CurrentStep
            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Sorting Final Report Data (Step " + Trim(vl_CurrentStep) + " of " + Trim(vl_TotalSteps) + " )")


            vl_AddRec = False
            vl_TableName = "Distribution"
            ' Distribution and TempDistribution are cleared in both the clone and t_OrdersDataSet,
            ' since nothing after this point reads them.
            t_DataSetClone1.Tables(vl_TableName).Clear()
            Me.t_OrdersDataSet.Distribution.Clear()
            vl_TableName = "TempDistribution"
            t_DataSetClone1.Tables(vl_TableName).Clear()
            Me.t_OrdersDataSet.TempDistribution.Clear()
            vl_TableName = "TempPayment"
            vl_RtnDataSet.Tables("TempPayment").Clear()

            Dim vl_NoRows As Integer

            vl_NoRows = 0
            Dim vl_DrillRow4 As Object
            ' The array is sized from the row count plus one, and ReDim adds one more slot, while
            ' the loops stop at vl_NoRows - 1. At least one slot therefore stays empty, which ends
            ' the later import loop.
            For Each vl_DrillRow4 In vl_CloneTempPaymentTable.Rows
                vl_NoRows = vl_NoRows + 1
            Next
            vl_NoRows = vl_NoRows + 1

            Dim vl_Primarys() As Object
            ReDim vl_Primarys(vl_NoRows)

            Dim vl_Count2 As Integer
            For vl_Count2 = 0 To vl_NoRows - 1
                vl_Primarys(vl_Count2) = ""
            Next
            ' Distinct group keys are collected in first-seen order. The key is c_custno by
            ' default, c_type when the second report-code character is N with type A, and c_note
            ' when it is Y with type A. Each row walks the slots until it matches an existing key
            ' or fills the first empty one.
            For Each vl_DrillRow4 In vl_CloneTempPaymentTable.Rows
                For vl_Count2 = 0 To vl_NoRows - 1
                    If f_IsStringEmpty(vl_Primarys(vl_Count2)) Then
                        vl_Primarys(vl_Count2) = vl_DrillRow4.c_custno
                        If vx_DistType = "A" Then
                            If Mid(vx_RptCode, 2, 1) = "N" Then vl_Primarys(vl_Count2) = vl_DrillRow4.c_type
                            If Mid(vx_RptCode, 2, 1) = "Y" Then vl_Primarys(vl_Count2) = vl_DrillRow4.c_note
                        End If
                        Exit For
                    Else
                        If (Mid(vx_RptCode, 2, 1) = "N" And vx_DistType = "A") AndAlso Trim(vl_Primarys(vl_Count2)) = Trim(vl_DrillRow4.c_type) Then
                            Exit For
                        ElseIf (Mid(vx_RptCode, 2, 1) = "Y" And vx_DistType = "A") AndAlso Trim(vl_Primarys(vl_Count2)) = Trim(vl_DrillRow4.c_note) Then
                            Exit For
                        ElseIf (vx_DistType = "S") AndAlso Trim(vl_Primarys(vl_Count2)) = vl_DrillRow4.c_custno Then
                            Exit For
                        End If
                    End If
                Next
            Next

            'sort selected records
            Dim vl_FirstOne As String
            vl_FirstOne = ""
            Dim vl_Count4 As Integer

            ' Rows are imported key by key. Keys B, A, B in table order come out as B, B, A, and
            ' rows sharing a key keep their original order.
            For vl_Count4 = 0 To vl_NoRows - 1
                If f_IsStringEmpty(vl_Primarys(vl_Count4)) Then Exit For
                vl_FirstOne = Trim(vl_Primarys(vl_Count4))
                For Each vl_DrillRow4 In vl_CloneTempPaymentTable.Rows
                    If Mid(vx_RptCode, 2, 1) = "N" And vx_DistType = "A" AndAlso vl_FirstOne = Trim(vl_DrillRow4.c_type) Then vl_TempPaymentTable.ImportRow(vl_DrillRow4)
                    If Mid(vx_RptCode, 2, 1) = "Y" And vx_DistType = "A" AndAlso vl_FirstOne = Trim(vl_DrillRow4.c_note) Then vl_TempPaymentTable.ImportRow(vl_DrillRow4)
                    If vx_DistType = "S" AndAlso vl_FirstOne = vl_DrillRow4.c_custno Then vl_TempPaymentTable.ImportRow(vl_DrillRow4)
                Next
            Next
            ' As in step 1, clearing the clone table and merging replaces its contents with the
            ' regrouped rows.
            t_DataSetClone1.Tables("TempPayment").Clear()
            vl_CloneTempPaymentTable.Merge(vl_TempPaymentTable)
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Slot 20 set to 0 marks a non-empty result before completion is raised.
            p_PassValuesC(20, "0")

            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As System.Exception
            ' Any exception ends the load with this event alone, including a Short overflow or a
            ' failed CDate on a distribution date. Neither completion nor cancel is raised, and
            ' vl_TableName names the last stage reached.
            RaiseEvent LoadDataSetError(vl_TableName)
        End Try

    End Sub

End Class
