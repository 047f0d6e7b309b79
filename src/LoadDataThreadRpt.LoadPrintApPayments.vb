Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO


Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

#Region "Methods"

    ''' <summary>
    ''' Builds the report's data in stages. It loads the register, master and distribution tables
    ''' into t_DataSetClone1, then keeps only the payment rows that match the criteria. It can add
    ''' one detail row per paid invoice, and it reorders the register so rows sharing a grouping key
    ''' sit together. It finishes by raising exactly one of LoadDataSetComplete, LoadDataSetCancel
    ''' or LoadDataSetError.
    ''' </summary>
    Private Sub LoadPrintApPayments()

        Dim tmpComp1 As String = Mid(v_CompNo, 1, 3)

        Dim tmpWorkDataSet As DataSet
        Dim tmpReportType As String = ""
        Dim tmpSummOrDet As String = ""
        Dim tmpSupressColheads As String

        Dim tmpBeginDate As Date = Date.Now
        Dim tmpEndDate As Date = Date.Now
        Dim tmpVendorNo As String = ""
        Dim tmpDepartment As String = ""

        ' Report options are read from f_ReturnValuesC by slot. The first character of
        ' tmpReportType controls the date filtering, and its second character selects detail rows
        ' and grouping by c_addr4 instead of c_vendno.
        tmpSummOrDet = Trim(f_ReturnValuesC(10, 1))
        tmpSupressColheads = Trim(f_ReturnValuesC(11, 1))
        tmpReportType = Trim(f_ReturnValuesC(12, 1))

        tmpBeginDate = f_ReturnValuesC(14, 1)
        tmpEndDate = f_ReturnValuesC(15, 1)
        tmpVendorNo = Trim(f_ReturnValuesC(16, 1))
        tmpDepartment = Trim(f_ReturnValuesC(17, 1))


        Dim tmpReportName As String
        Dim tmpFilterDate As Date
        Dim tmpStatusMessage As String
        Dim tmpStatusMessage2 As String
        Dim tmpNoRecords As Boolean
        Dim tmpArDataSet As DataTable
        Dim tmpApDataSet As DataTable
        Dim tmpDistDataSet As DataTable
        Dim tmpBeginDateReport As Date
        Dim tmpEndDateReport As Date
        Dim tmpTranCount As Integer
        Dim ArrayAccount() As Object
        Dim ArrayCash() As Object
        Dim tmpFillCode As Int16
        Dim tmpIdToTest As String
        Dim tmpCheckBal As Decimal
        Dim tmpNewRowAdded As Boolean
        Dim tmpFirstCashOut As Int32
        Dim tmpFirstVendor As String
        Dim tmpLastRefNo As String
        Dim tmpNumVendors As Int32
        Dim ArrayVendor() As Object
        Dim tmpFirstAccount As String
        Dim tmpUpdateTable As Boolean
        Dim tmpDocDate As Date
        Dim xx As Integer
        Dim xxx As Int32
        Dim tmpHoldSaveAcct As String
        Dim tmpHoldSaveRefNo As String
        Dim tmpHoldSaveCo As String
        Dim tmpHoldSaveVendor As String

        ' Cancellation is checked before any work and again between every stage; loops that see
        ' the flag exit early so the next check can raise LoadDataSetCancel.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        ' tmpReportName is what LoadDataSetError reports, so it is updated at each stage: a table
        ' name while loading, and "ProCess n" while processing.
        tmpReportName = "default"

        Try
            tmpUpdateTable = True
            tmpFilterDate = f_ReturnFilterDateTimes(tmpUpdateTable, tmpBeginDate)

            'Load the table AP_REGISTER - if it hasn't been loaded by another report 
            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Checking Account Register Data....")
                tmpReportName = "apRegister"
                ' The load starts one day before the filter date, so rows on the boundary day are
                ' included; the exact report range is applied later.
                tmpFilterDate = tmpFilterDate.AddDays(-1)
                ' A report type starting with "N" ignores the filter date and loads a fixed window
                ' instead: 90 days back from now for the register, and 365 days for distributions.
                If Mid(tmpReportType, 1, 1) = "N" Then
                    tmpFilterDate = Date.Now.AddDays(-90)
                End If
                t_apRegisterTableAdapter.FillByDateOnly(t_GeneralDataSet.apRegister, tmpFilterDate)
                t_DataSetClone1.Tables(tmpReportName).Clear()
                ' The rows go through t_GeneralDataSet and are merged into the clone's table. The
                ' typed table is then cleared so the adapter starts empty on the next run.
                t_DataSetClone1.Tables(tmpReportName).Merge(t_GeneralDataSet.apRegister)
                t_GeneralDataSet.apRegister.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            'Load the table AP_MASTER - if it hasn't been loaded by another report 
            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Accounts Payable Master Data....")
                tmpReportName = "apMaster"
                t_apMasterTableAdapter.Fill(t_GeneralDataSet.apMaster)
                t_DataSetClone1.Tables(tmpReportName).Clear()
                t_DataSetClone1.Tables(tmpReportName).Merge(t_GeneralDataSet.apMaster)
                t_GeneralDataSet.apMaster.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            'Load the table AP_DIST - if it hasn't been loaded by another report 
            If t_DataTable3 = True Then
                tmpUpdateTable = True
                tmpFilterDate = f_ReturnFilterDateTimes(tmpUpdateTable, tmpBeginDate)
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Distribution Data....")
                tmpReportName = "apDistribution"
                tmpFilterDate = tmpFilterDate.AddDays(-1)
                If Mid(tmpReportType, 1, 1) = "N" Then
                    tmpFilterDate = Date.Now.AddDays(-365)
                End If
                t_apDistributionTableAdapter.FillByDateOnly(t_GeneralDataSet.apDistribution, tmpFilterDate)
                t_DataSetClone1.Tables(tmpReportName).Clear()
                t_DataSetClone1.Tables(tmpReportName).Merge(t_GeneralDataSet.apDistribution)
                t_GeneralDataSet.apDistribution.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            tmpStatusMessage = "1"
            tmpStatusMessage2 = "3"
            tmpReportName = "ProCess " & tmpStatusMessage
            ' Produces "Step 1 of 3"; tmpStatusMessage2 stays "3" for all three stages.
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " AP Payment Data (Step " & Trim(tmpStatusMessage) & " of " & Trim(tmpStatusMessage2) & " )")

            tmpNoRecords = True

            ' DataSet.Clone copies only the schema, so tmpArDataSet is an empty apRegister table
            ' used to collect chosen rows. tmpApDataSet and tmpDistDataSet point at the shared
            ' tables themselves, so edits to their rows change t_DataSetClone1 directly.
            tmpWorkDataSet = t_DataSetClone1.Clone()
            tmpWorkDataSet.Clear()
            tmpArDataSet = tmpWorkDataSet.Tables("apRegister")
            tmpApDataSet = t_DataSetClone1.Tables("apRegister")
            tmpDistDataSet = t_DataSetClone1.Tables("apDistribution")

            tmpNoRecords = True
            tmpUpdateTable = True
            ' f_ReturnFilterDateTimes is called with True for the begin date and False for the end
            ' date; the two results are the inclusive bounds compared with c_trandate.
            tmpBeginDateReport = f_ReturnFilterDateTimes(tmpUpdateTable, tmpBeginDate)
            tmpUpdateTable = False
            tmpEndDateReport = f_ReturnFilterDateTimes(tmpUpdateTable, tmpEndDate)

            tmpTranCount = 0

            'get the total number of ap register entries
            For Each ApRegisterDRV As Object In tmpApDataSet.Rows
                If v_CancelLoadDataSet Then
                    Exit For
                End If
                tmpTranCount += 1
                ' "D" marks a row as excluded. "M" rows are always excluded, because the later
                ' selection only takes rows that pass the f_IsThisCharPresent test against "WC".
                If ApRegisterDRV.c_trantype = "M" Then
                    ApRegisterDRV.c_trantype = "D"
                End If
                ' With "Y" as the first character, rows that fail the "CW" test or fall outside
                ' the begin/end bounds are also marked "D".
                If Mid(tmpReportType, 1, 1) = "Y" Then
                    If f_IsThisCharPresent("CW", ApRegisterDRV.c_trantype) And ApRegisterDRV.c_trandate >= tmpBeginDateReport And ApRegisterDRV.c_trandate <= tmpEndDateReport Then
                    Else
                        ApRegisterDRV.c_trantype = "D"
                    End If
                End If
            Next

            ReDim ArrayAccount(tmpTranCount)
            ReDim ArrayCash(tmpTranCount)


            ' Copies the c_cashid of every row not marked "D" into ArrayAccount, one slot per row,
            ' filling the first empty slot each time.
            For Each ApRegisterDRV As Object In tmpApDataSet.Rows
                'save all the account numbers
                If ApRegisterDRV.c_trantype <> "D" Then
                    For xx = 0 To tmpTranCount - 1
                        If f_IsStringEmpty(ArrayAccount(xx)) Then
                            ArrayAccount(xx) = ApRegisterDRV.c_cashid
                            Exit For
                        End If
                    Next
                End If
            Next

            tmpFillCode = 0
            tmpIdToTest = "WC"
            tmpDocDate = Date.Now
            tmpCheckBal = 0
            ' Clears the work table so it collects only this stage's selections.
            tmpWorkDataSet.Tables("apRegister").Clear()
            For Each ApRegisterDRV As Object In tmpApDataSet.Rows
                If v_CancelLoadDataSet Then
                    Exit For
                End If
                'all checks written, discounts taken and manual checks written so get ready for the cash out report
                If f_IsThisCharPresent(tmpIdToTest, ApRegisterDRV.c_trantype) Then
                    ' "000000" for the vendor and "000" for the department act as wildcards
                    ' meaning all vendors or all departments.
                    If tmpVendorNo = "000000" Or tmpVendorNo = ApRegisterDRV.c_vendno Then
                        If tmpDepartment = "000" Or tmpDepartment = ApRegisterDRV.c_warehouse Then
                            If f_IsThisCharPresent(tmpIdToTest, ApRegisterDRV.c_trantype) Then
                                For xx = 0 To tmpTranCount - 1
                                    If f_IsStringEmpty(ArrayCash(xx)) Then
                                        ArrayCash(xx) = ApRegisterDRV.c_cashid
                                        Exit For
                                    End If
                                    If Trim(ArrayCash(xx)) = ApRegisterDRV.c_cashid Then
                                        Exit For
                                    End If
                                Next
                                'Make the check reflect the total amount of checks paid to the vendor
                                Decimal.TryParse(ApRegisterDRV.c_credit, tmpCheckBal)
                                tmpCheckBal = tmpCheckBal * -1
                                ApRegisterDRV.c_balance = tmpCheckBal.ToString("N2")

                                ' c_addr4 receives the check's cash id; it becomes the grouping
                                ' key when the second report-type character is "Y".
                                ApRegisterDRV.c_addr4 = ApRegisterDRV.c_cashid
                                ApRegisterDRV.c_debit = "0.00"
                                ApRegisterDRV.c_credit = "0.00"

                                ' ImportRow copies the row with the values just changed, so the
                                ' selection holds the adjusted amounts.
                                tmpArDataSet.ImportRow(ApRegisterDRV)
                                tmpNoRecords = False
                            End If
                        End If
                    End If
                End If
            Next
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            ' An empty selection still ends through LoadDataSetComplete, not the cancel or error
            ' event, after setting v_Msg and passing "1" in slot 20 where a normal run passes "0".
            If tmpNoRecords Then
                v_Msg = "(1) No Accounts Payable Payments found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If

            ' Clearing the clone's apRegister also empties tmpApDataSet, since they are the same
            ' table; the merge then leaves only the selected check rows.
            t_DataSetClone1.Tables("apRegister").Clear()
            tmpApDataSet.Merge(tmpArDataSet)

            'open up and run through the ap_dist file looking for an account in ap_register 
            tmpStatusMessage = "2"
            tmpReportName = "ProCess " & tmpStatusMessage
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " AP Distribution Data (Step " & Trim(tmpStatusMessage) & " of " & Trim(tmpStatusMessage2) & " )")

            tmpNewRowAdded = False
            tmpFirstCashOut = 1
            ' tmpFirstCashOut is the running counter for generated detail ids; it starts at 1 on
            ' every call.
            tmpFirstVendor = CStr(tmpFirstCashOut + 1)

            tmpLastRefNo = ""

            Dim newRow As DataRow = tmpArDataSet.NewRow()


            ' Detail rows are built only when the second report-type character is "Y" and
            ' tmpSummOrDet is "A"; otherwise the register keeps only check rows.
            If Mid(tmpReportType, 2, 1) = "Y" And tmpSummOrDet = "A" Then
                'clear out the register table
                tmpWorkDataSet.Tables("apRegister").Clear()
                tmpHoldSaveAcct = ""
                tmpHoldSaveCo = ""
                tmpHoldSaveRefNo = ""
                tmpHoldSaveVendor = ""
                For Each ApRegisterDRV As Object In tmpApDataSet.Rows
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    'reformat the vendor to place in the new column for CashOut
                    ApRegisterDRV.c_addr4 = ApRegisterDRV.c_cashid
                    tmpHoldSaveCo = ApRegisterDRV.c_company
                    tmpHoldSaveAcct = ApRegisterDRV.c_warehouse
                    tmpHoldSaveRefNo = ApRegisterDRV.c_cashid
                    tmpHoldSaveVendor = ApRegisterDRV.c_vendno

                    ' Every distribution row is scanned for each register row, so the work grows
                    ' with the product of the two row counts. Each distribution row whose c_cashid
                    ' matches the check yields one detail row.
                    For Each DistRow As Object In tmpDistDataSet.Rows
                        If tmpHoldSaveRefNo = DistRow.c_cashid Then

                            tmpFirstVendor = CStr(tmpFirstCashOut)

                            tmpFirstCashOut = tmpFirstCashOut + 1

                            'start the append
                            tmpFirstVendor = "00000000SS" & Trim(tmpFirstVendor)

                            tmpFillCode = Len(Trim(tmpFirstVendor))

                            tmpLastRefNo = Mid(tmpFirstVendor, tmpFillCode - 9, 10)

                            newRow = tmpArDataSet.NewRow()
                            newRow("c_cashid") = tmpLastRefNo
                            ' The row is added with only c_cashid set; the loop below finds it
                            ' again by that id and fills in the rest. Because ids are unique
                            ' within a call, the first match is this new row.
                            tmpArDataSet.Rows.Add(newRow)

                            For Each ArDistDRV As Object In tmpArDataSet.Rows
                                If Trim(ArDistDRV.c_cashid) = tmpLastRefNo Then
                                    tmpNewRowAdded = True
                                    'update this row with the vendor information
                                    ArDistDRV.c_company = tmpHoldSaveCo
                                    ArDistDRV.c_warehouse = tmpHoldSaveAcct
                                    ArDistDRV.c_vendno = tmpHoldSaveVendor
                                    ArDistDRV.c_addr3 = DistRow.c_invno

                                    ArDistDRV.c_refno = DistRow.c_apnum
                                    ' CDate throws if c_dtepaid does not convert; the Catch then
                                    ' reports "ProCess 2".
                                    ArDistDRV.c_trandate = CDate(DistRow.c_dtepaid)
                                    ArDistDRV.c_credit = DistRow.c_amtpaid
                                    ArDistDRV.c_debit = DistRow.c_discamt
                                    ArDistDRV.c_balance = "0.00"
                                    ArDistDRV.c_trantype = "Z"
                                    ' c_addr4 holds the parent check's cash id, so grouping on
                                    ' c_addr4 places each invoice row with its check.
                                    ArDistDRV.c_addr4 = tmpHoldSaveRefNo
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                Next

                'if a trans was found merge the new rows into the register
                If tmpNewRowAdded Then
                    ' Appends the detail rows to the register alongside the check rows, which are
                    ' kept.
                    tmpApDataSet.Merge(tmpArDataSet)
                End If

            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            tmpStatusMessage = "3"
            tmpReportName = "ProCess " & tmpStatusMessage
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Report Data (Step " & Trim(tmpStatusMessage) & " of " & Trim(tmpStatusMessage2) & " )")

            tmpNewRowAdded = False
            tmpReportName = "apDistribution"
            'clear out the distribution table - we don't need it any more 
            t_DataSetClone1.Tables(tmpReportName).Clear()
            t_GeneralDataSet.apDistribution.Clear()

            'now we need to clear the ap register and start loading valid entries to use 
            tmpReportName = "apRegister"

            If tmpSummOrDet = "A" Then
                If Mid(tmpReportType, 2, 1) = "Y" Then
                End If
            End If

            tmpWorkDataSet.Tables("apRegister").Clear()
            tmpNumVendors = 0
            For Each ApRegisterDRV As Object In tmpApDataSet.Rows
                tmpNumVendors = tmpNumVendors + 1
            Next
            ' One slot more than the row count, so the key array can never run out of empty slots.
            ' ReDim(n) allocates indexes 0 to n.
            tmpNumVendors = tmpNumVendors + 1

            ReDim ArrayVendor(tmpNumVendors)

            For xxx = 0 To tmpNumVendors - 1
                ArrayVendor(xxx) = ""
            Next

            ' Collects the distinct grouping keys in order of first appearance: c_addr4 when the
            ' second report-type character is "Y", otherwise c_vendno. Example: rows with vendors
            ' B, A, B give ["B","A",""...].
            For Each ApRegisterDRV As Object In tmpApDataSet.Rows
                For xxx = 0 To tmpNumVendors - 1
                    If f_IsStringEmpty(ArrayVendor(xxx)) Then
                        If Mid(tmpReportType, 2, 1) = "Y" Then
                            ArrayVendor(xxx) = ApRegisterDRV.c_addr4
                        Else
                            ArrayVendor(xxx) = ApRegisterDRV.c_vendno
                        End If
                        ' An empty slot means the key was not seen before, so it is stored there.
                        ' A matching slot means it is a duplicate and the row is skipped.
                        Exit For
                    Else
                        If Mid(tmpReportType, 2, 1) = "Y" Then
                            'test for consolidation of project numbers (addr4)
                            If Trim(ArrayVendor(xxx)) = Trim(ApRegisterDRV.c_addr4) Then
                                Exit For
                            End If
                        Else
                            If Trim(ArrayVendor(xxx)) = ApRegisterDRV.c_vendno Then
                                Exit For
                            End If
                        End If
                    End If
                Next
            Next

            tmpFirstAccount = ""
            'save the array into the register table
            For xxx = 0 To tmpNumVendors - 1
                If f_IsStringEmpty(ArrayVendor(xxx)) Then
                    Exit For
                End If
                tmpFirstAccount = Trim(ArrayVendor(xxx))
                For Each ApRegisterDRV As Object In tmpApDataSet.Rows
                    If Mid(tmpReportType, 2, 1) = "Y" Then
                        If tmpFirstAccount = Trim(ApRegisterDRV.c_addr4) Then
                            tmpArDataSet.ImportRow(ApRegisterDRV)
                        End If
                    Else
                        If tmpFirstAccount = ApRegisterDRV.c_vendno Then
                            tmpArDataSet.ImportRow(ApRegisterDRV)
                        End If
                    End If
                Next
            Next

            ' Replaces the shared register's contents with the regrouped rows, which is the order
            ' the report receives.
            t_DataSetClone1.Tables("apRegister").Clear()
            tmpApDataSet.Merge(tmpArDataSet)

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Slot 20 is set to "0" when rows were found, in contrast to "1" on the empty path.
            p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' Any exception inside the Try, including a failed CDate or column access, is reported
            ' only by this event, which carries the current stage name.
            RaiseEvent LoadDataSetError(tmpReportName)
        End Try

    End Sub

#End Region

End Class
