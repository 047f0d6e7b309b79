Imports System.ComponentModel
Imports EvmeRel.ValidationUtilities
Partial Public Class LoadDataThreadRpt
    Inherits Component
    ''' <summary>
    ''' Reads the criteria from value slots 10 to 19, loads payables and terms, then makes two
    ''' passes over the rows: one rewrites dates and marks rejects, and one copies the survivors. It
    ''' then groups them by vendor and adds balances or discount flags. Slot 20 ends as "1" when
    ''' nothing matched or "0" otherwise. Any exception raises LoadDataSetError instead.
    ''' </summary>
    Private Sub LoadPrintPayables()
        Dim lCoNo As String = Mid(v_CompNo, 1, 3)
        Dim lDataSet As DataSet
        Dim lStatCode As String = ""
        Dim lSelection As String = ""
        Dim lDateStart As Date = Date.Now
        Dim lDateEndThru As Date = Date.Now
        Dim lVendNo As String = ""
        Dim lWhse As String = ""
        Dim lApprove As String = "N"
        ' lStatCode selects the report mode; the code branches on "A", "C" and "H".
        lStatCode = Trim(f_ReturnValuesC(10, 1))
        Trim(f_ReturnValuesC(11, 1))
        ' lSelection is read by position: character 1 turns on the date filter, 2 and 3 add open
        ' and closed statuses, and 4 lets unapproved invoices through.
        lSelection = Trim(f_ReturnValuesC(12, 1))
        Trim(f_ReturnValuesC(13, 1))
        lDateStart = CDate(f_ReturnValuesC(14, 1))
        lDateEndThru = CDate(f_ReturnValuesC(15, 1))
        ' The later checks treat vendor "000000" and warehouse "000" as meaning every vendor or
        ' warehouse.
        lVendNo = Trim(f_ReturnValuesC(16, 1))
        lWhse = Trim(f_ReturnValuesC(17, 1))
        f_ReturnValuesC(18, 1)
        ' lApprove only acts in mode "A", and only when it is "Y" or "O".
        lApprove = f_ReturnValuesC(19, 1)
        ' Each cancellation check raises LoadDataSetCancel and returns without raising
        ' LoadDataSetComplete.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If
        ' lTable names the table or step in progress so the error event can report where a failure
        ' happened.
        Dim lTable As String = "default"
        Try
            f_ReturnFilterDateTimes(True, lDateStart)
            If t_DataTable1 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Accounts Payable Master Data....")
                lTable = "apMaster"
                ' Modes "A" and "C" fetch only status "O" rows; every other mode fetches all
                ' payables.
                If f_IsThisCharPresent("AC", lStatCode) Then
                    t_apMasterTableAdapter.FillByStatCode(t_GeneralDataSet.apMaster, "O")
                Else
                    t_apMasterTableAdapter.Fill(t_GeneralDataSet.apMaster)
                End If
                ' Clearing before the merge keeps rows from an earlier load from staying alongside
                ' the new ones.
                t_DataSetClone1.Tables(lTable).Clear()
                t_DataSetClone1.Tables(lTable).Merge(t_GeneralDataSet.apMaster)
                t_GeneralDataSet.apMaster.Clear()
                lTable = "Terms"
                t_TermsTableAdapter.Fill(t_SystemDataSet.Terms)
                t_DataSetClone3.Tables(lTable).Clear()
                t_DataSetClone3.Tables(lTable).Merge(t_SystemDataSet.Terms)
                t_SystemDataSet.Terms.Clear()
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            'Begin Processing Data
            Dim lStepS As String = "1"
            Dim lStepsTotal As String = "2"
            lTable = "ProCess " & lStepS
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Accounts Payable Data (Step " & Trim(lStepS) & " of " & Trim(lStepsTotal) & " )")
            Dim lFound As Boolean = True
            ' Clone copies the schema only, so rTable starts empty and collects the selected rows.
            lDataSet = t_DataSetClone1.Clone()
            lDataSet.Clear()
            Dim rTable As DataTable = lDataSet.Tables("apMaster")
            Dim myTable As DataTable = t_DataSetClone1.Tables("apMaster")
            ' lFound stays True until a row is imported, so True here means nothing matched.
            lFound = True
            Dim lFilterDateS As Date
            lFilterDateS = f_ReturnFilterDateTimes(True, lDateStart)
            Dim lFilterDateE As Date
            lFilterDateE = f_ReturnFilterDateTimes(False, lDateEndThru)
            'Continue Selection On Date if Applicable
            Dim lStatus As Integer = 0
            ' This pass removes nothing: it rewrites c_dteadded to the date the filter should test
            ' and marks rejected rows with status "D", which the next pass skips.
            For Each irow In myTable.Rows
                If v_CancelLoadDataSet Then
                    Exit For
                End If
                lStatus += 1
                'If Global Changes Occur This is Where To Put Them
                'The Following Section Was Added For The Reporting of Posted Docs
                If irow.c_statcode = "O" And irow.c_approved = True Then
                    irow.c_dteadded = irow.c_dtedue
                End If
                If irow.c_statcode = "C" Then irow.c_dteadded = irow.c_dteclosed
                'This Code Becomes Into Play When You Are Reporting On Open Docs
                'And Therefore Should Recalculate Discount Dates Because Now You Could Be Past 
                'Discount Date and Can No Longer Take Discount
                If irow.c_statcode = "O" And lStatCode = "C" Then irow.c_dteadded = irow.c_dtedue
                'Everything Needs To Be Calculated On The Base Due Date Because Any Flat Dates
                'Entered Per Invoice Needs To Be Treated As The Billing DateAnd The Terms As The 
                'Net Paid Date....Therefore Dates MustBe Calculated Off The DueDate
                '..................................................................................
                If Mid(lSelection, 1, 1) = "Y" Then
                    If lStatCode = "C" Then
                        ' Mode "C" checks only the end date, and any row whose discount amount is
                        ' not "0.00" is kept. For example, a row dated after lFilterDateE with
                        ' "0.00" is marked "D", but with "5.00" it is kept.
                        If Not (irow.c_dteadded <= lFilterDateE Or Not irow.c_discamt = "0.00") Then
                            irow.c_statcode = "D"
                        End If
                    Else
                        ' Other modes keep rows whose date is between lFilterDateS and
                        ' lFilterDateE, inclusive at both ends.
                        If Not (irow.c_dteadded >= lFilterDateS And irow.c_dteadded <= lFilterDateE) Then
                            irow.c_statcode = "D"
                        End If
                    End If
                End If
                ' LoadTerms leaves "True" or "False" in slot 5. "Y" drops rows whose terms give
                ' "True", and "O" drops rows whose terms give "False".
                If lStatCode = "A" Then
                    If lApprove = "Y" Then
                        LoadTerms(irow.c_terms)
                        If Trim(f_ReturnValuesC(5, 1)) = "True" Then
                            irow.c_statcode = "D"
                        End If
                    End If
                    If lApprove = "O" Then
                        LoadTerms(irow.c_terms)
                        If Trim(f_ReturnValuesC(5, 1)) = "False" Then
                            irow.c_statcode = "D"
                        End If
                    End If
                End If
            Next
            lDateStart = Date.Now
            ' lStatusCode grows from "A" by adding "O" and/or "C"; selection "YYNN" gives "AO". If
            ' it stays plain "A", the status test passes for every row.
            Dim lStatusCode As String = "A"
            If Mid(lSelection, 2, 1) = "Y" Then lStatusCode = lStatusCode & "O"
            If Mid(lSelection, 3, 1) = "Y" Then lStatusCode = lStatusCode & "C"
            lStatusCode = Trim(lStatusCode)
            'Clear Off Dataset
            lDataSet.Tables("apMaster").Clear()
            'Get Them Orders
            For Each irow In myTable.Rows
                If v_CancelLoadDataSet Then
                    Exit For
                End If
                'Get Open or Closed Orders
                If f_IsThisCharPresent(lStatusCode, irow.c_statcode) Or
                    Trim(lStatusCode) = "A" Then
                    'If Orders Not Deleted
                    If irow.c_statcode <> "D" Then
                        'If Requested Whse And Vendor
                        If (lWhse = "000" Or lWhse = irow.c_warehouse) And
                           (lVendNo = "000000" Or lVendNo = irow.c_vendno) Then
                            'Exclude If Not Posted
                            If (Mid(lSelection, 4, 1) = "Y" Or
                                irow.c_approved = True) Then
                                ' With plain "A", only unapproved rows are taken, so selection
                                ' character 4 must be "Y" for any row to be reported.
                                If Trim(lStatusCode) <> "A" Then
                                    rTable.ImportRow(irow)
                                    lFound = False
                                Else
                                    If irow.c_approved = False Then
                                        rTable.ImportRow(irow)
                                        lFound = False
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
            ' With no match, clone 1 still holds every loaded row as modified by the first pass.
            If lFound = True Then
                v_Msg = "(1) No Accounts Payables found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If
            'NoW GET BACK THE REPORT DATASET TO NOT KEEP DELETING EVERYTIME
            t_DataSetClone1.Tables("apMaster").Clear()
            myTable.Merge(rTable)
            'Now Start Grouping The Proper Sequence
            lStepS = "2"
            lTable = "ProCess " & lStepS
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Report Data (Step " & Trim(lStepS) & " of " & Trim(lStepsTotal) & " )")
            lTable = "apMaster"
            'Find Total Vendors Selected
            'Get Them In Sequence
            lDataSet.Tables("apMaster").Clear()
            Dim lCounter As Integer = 0
            ' This counts the rows and blanks c_arcode, which later carries the "*" discount flag.
            For Each irow In myTable.Rows
                irow.c_arcode = ""
                lCounter += 1
            Next
            ' Because of the extra count and VB's inclusive array bound, at least one slot always
            ' stays empty, and that empty slot ends the vendor scan.
            lCounter += 1
            Dim lVendSelected(lCounter)
            Dim n As Integer
            For n = 0 To lCounter - 1
                lVendSelected(n) = ""
            Next n
            ' This collects distinct vendor numbers in first-seen order. Each row either fills the
            ' first empty slot or stops at a matching one, so vendors B, A, B give "B", "A", "".
            For Each irow In myTable.Rows
                For i As Integer = 0 To lCounter - 1
                    If f_IsStringEmpty(lVendSelected(i)) Then
                        lVendSelected(i) = irow.c_vendno
                        Exit For
                    End If
                    If Trim(lVendSelected(i)) = irow.c_vendno Then
                        Exit For
                    End If
                Next i
            Next
            Dim lGetVendNo As String = ""
            ' Rows are re-imported vendor by vendor, so the output is grouped by vendor in
            ' first-seen order and keeps the original row order within each vendor.
            For i As Integer = 0 To lCounter - 1
                If f_IsStringEmpty(lVendSelected(i)) Then Exit For
                lGetVendNo = Trim(lVendSelected(i))
                For Each rrow In myTable.Rows
                    If lGetVendNo = rrow.c_vendno Then
                        rTable.ImportRow(rrow)
                    End If
                Next
            Next
            t_DataSetClone1.Tables("apMaster").Clear()
            myTable.Merge(rTable)
            'Get Classification and if Disc Date Is Greater Than Toay Disc = ""
            If f_IsThisCharPresent("HC", lStatCode) Then
                Dim lOpenTotal As Decimal = 0
                Dim lClosedDiscountedTotal As Decimal = 0
                Dim lBalance As Decimal = 0
                Dim lLastOpenForDisc As Decimal = 0
                For Each irow In myTable.Rows
                    If irow.c_typeorder = "M" Then
                        If lStatCode = "H" Then
                            If irow.c_statcode = "O" Then
                                ' A failed TryParse yields 0. For example, amount "500" and paid
                                ' "120.5" give a balance of "379.50".
                                Decimal.TryParse(irow.c_amount, lOpenTotal)
                                Decimal.TryParse(irow.c_paidamt, lClosedDiscountedTotal)
                                lBalance = lOpenTotal - lClosedDiscountedTotal
                                irow.c_balance = lBalance.ToString("N2")
                            End If
                        End If
                        If lStatCode = "C" Then
                            ' A row is flagged "*" when its discount is positive and today is on
                            ' or before C_dtedisc.
                            Decimal.TryParse(irow.c_discamt, lLastOpenForDisc)
                            If lLastOpenForDisc > 0.0 Then
                                If Date.Today <= irow.C_dtedisc Then
                                    irow.c_arcode = "*"
                                End If
                            End If
                        End If
                    End If
                Next
            End If
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            ' Slot 20 set to "0" tells the receiver that rows were found.
            p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
        Catch ex As Exception
            RaiseEvent LoadDataSetError(lTable)
        End Try
    End Sub
    ''' <summary>
    ''' Finds the first active, level "2" Terms row whose c_codeid equals the first three characters
    ''' of the terms. It writes "True" to slot 5 when that row's c_iscardon is set. Empty terms, no
    ''' match or an unset flag all give "False".
    ''' </summary>
    Private Sub LoadTerms(ByRef cTerms As String)
        Dim cCode As String = Trim(cTerms)
        Dim lReplValue As String = "False"
        Dim lCashDiscount As Decimal = 0.0
        If Not f_IsStringEmpty(cCode) Then
            Dim myTable As DataTable = t_DataSetClone3.Tables("Terms")
            For Each irow In myTable.Rows
                If irow.c_active And
                irow.c_codeid = Mid(cCode, 1, 3) And irow.c_level = "2" Then
                    If irow.c_iscashdisc Then
                        Decimal.TryParse(irow.c_cashdisc, lCashDiscount)
                    End If
                    If irow.c_iscardon = True Then
                        lReplValue = "True"
                    End If
                    Exit For
                End If
            Next
        End If
        ' The result goes back through slot 5 instead of a return value, and the filtering loop
        ' reads it straight after the call.
        p_PassValuesC(5, lReplValue)
    End Sub
End Class
