Imports System.ComponentModel

Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

    Private Sub Old_LoadPrintPayables()

        Dim Comp As String = Mid(v_CompNo, 1, 3)
        Dim d As DataSet
        Dim IncludeData As String = ""
        Dim CreateDateFrom As DateTime = System.DateTime.Now
        Dim CreateDateThru As DateTime = System.DateTime.Now

        Dim Ccode As String
        Dim Scode As String
        Dim v_Printedby As String
        Dim CheckNumTitle As String
        Dim CheckNumFirst As String
        Dim CheckNumLast As String
        Dim BankAcct As String
        Dim SelVendor As String = ""
        Dim Warehouse As String = ""
        Dim SortFinal As String

        ' Criteria come from fixed slots 10 to 18; IncludeData is a string of Y flags by position:
        ' 1 apply the date range, 2 open, 3 closed, 4 let unapproved rows through.
        Ccode = Trim(f_ReturnValuesC(10, 1))
        Scode = Trim(f_ReturnValuesC(11, 1))

        IncludeData = Trim(f_ReturnValuesC(12, 1))
        v_Printedby = Trim(f_ReturnValuesC(13, 1))
        CreateDateFrom = f_ReturnValuesC(14, 1)
        CreateDateThru = f_ReturnValuesC(15, 1)
        SelVendor = Trim(f_ReturnValuesC(16, 1))
        Warehouse = Trim(f_ReturnValuesC(17, 1))
        CheckNumTitle = f_ReturnValuesC(18, 1)

        Dim dsName As String

        ' Cancel is honoured before any database work starts.
        If v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If


        ' dsName names the current stage and is the only detail sent with LoadDataSetError, so it
        ' is updated before each step that may throw.
        dsName = "default"

        Try
            f_ReturnFilterDateTimes(True, CreateDateFrom)

            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Accounts Payable Master Data....")

                dsName = "apMaster"
                t_apMasterTableAdapter.Fill(t_GeneralDataSet.apMaster)
                ' Clearing before Merge leaves the clone holding just this fetch; clearing the
                ' general table afterwards drops the staging copy.
                t_DataSetClone1.Tables(dsName).Clear()
                t_DataSetClone1.Tables(dsName).Merge(t_GeneralDataSet.apMaster)
                t_GeneralDataSet.apMaster.Clear()

            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            Dim Step_ As String = "1"
            Dim Step_of As String = "2"

            dsName = "ProCess " & Step_

            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Accounts Payable Data (Step " & Trim(Step_) & " of " & Trim(Step_of) & " )")

            Dim RepFields As Boolean = True
            ' Clone copies the schema only, so FromTbl starts as an empty apMaster table that
            ' collects the rows to keep.
            d = t_DataSetClone1.Clone
            d.Clear()

            Dim FromTbl As DataTable
            Dim ToTbl As DataTable
            FromTbl = d.Tables("apMaster")
            ToTbl = t_DataSetClone1.Tables("apMaster")

            Dim No_Records_ As Boolean = True

            Dim FromDate As DateTime = f_ReturnFilterDateTimes(True, CreateDateFrom)
            Dim ThruDate As DateTime = f_ReturnFilterDateTimes(False, CreateDateThru)

            Dim RecNo As Integer = 0

            ' This pass edits rows in place. dteadded becomes the date tested against the range:
            ' the due date for approved open items and the close date for closed ones. Rows
            ' outside the range are marked "D" so the next pass drops them. Example: with a range
            ' of 1 to 31 Jan, a row closed on 5 Feb becomes "D".
            For Each DataRowView As Object In ToTbl.Rows

                If v_CancelLoadDataSet = True Then Exit For

                RecNo += 1

                If DataRowView.c_statcode = "O" And DataRowView.c_approved = True Then DataRowView.c_dteadded = DataRowView.c_dtedue

                If DataRowView.c_statcode = "C" Then DataRowView.c_dteadded = DataRowView.c_dteclosed


                If (Mid(IncludeData, 1, 1) = "Y") AndAlso (Not CBool(DataRowView.c_dteadded >= FromDate And DataRowView.c_dteadded <= ThruDate)) Then DataRowView.c_statcode = "D"

            Next


            Dim TempArray As System.DateTime = System.DateTime.Now

            ' "A" is always the first character, so adding flags gives "AO", "AC" or "AOC". When
            ' it stays "A", every status passes the first test and only unapproved rows are
            ' imported.
            Dim v_StatusFilter As String = "A"
            If Mid(IncludeData, 2, 1) = "Y" Then v_StatusFilter += "O"
            If Mid(IncludeData, 3, 1) = "Y" Then v_StatusFilter += "C"

            v_StatusFilter = Trim(v_StatusFilter)

            d.Tables("apMaster").Clear()

            For Each DataRowView As Object In ToTbl.Rows

                If v_CancelLoadDataSet = True Then Exit For


                With DataRowView

                    If f_IsThisCharPresent(v_StatusFilter, .c_statcode) Or (Trim(v_StatusFilter) = "A") Then

                        ' Warehouse "000" and vendor "000000" act as match-all values.
                        If .c_statcode <> "D" AndAlso ((Warehouse = "000") Or (Warehouse = .c_warehouse)) AndAlso (SelVendor = "000000" Or SelVendor = .c_vendno) AndAlso ((Mid(IncludeData, 4, 1) = "Y") Or (.c_approved = True)) Then

                            If Not Trim(v_StatusFilter) = "A" Then
                                FromTbl.ImportRow(DataRowView)
                                No_Records_ = False
                            Else
                                If .c_approved = False Then
                                    FromTbl.ImportRow(DataRowView)
                                    No_Records_ = False
                                End If
                            End If

                        End If

                    End If

                End With

            Next

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Slot 20 set to "1" signals that nothing matched; the caller gets the completion
            ' event, not an error.
            If No_Records_ = True Then
                v_Msg = "(1) No Accounts Payables found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If

            ' ToTbl is the table being cleared here, so after the merge clone1 holds only the
            ' filtered rows.
            t_DataSetClone1.Tables("apMaster").Clear()
            ToTbl.Merge(FromTbl)

            Step_ = "2"

            dsName = "ProCess " & Step_

            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Report Data (Step " & Trim(Step_) & " of " & Trim(Step_of) & " )")
            dsName = "apMaster"
            ' FromTbl is this same table, so clearing it empties the staging table before
            ' regrouping.
            d.Tables("apMaster").Clear()

            ' Counter ends one above the row count. Distinct vendors can never exceed the rows, so
            ' at least one empty slot always remains, and the scans below stop at it.
            Dim Counter As Integer = 0
            For Each DataRowView As Object In ToTbl.Rows
                Counter += 1
            Next

            Counter += 1
            Dim VendArr(Counter) As Object
            Dim MyCounter As Integer
            For MyCounter = 0 To Counter - 1
                VendArr(MyCounter) = ""
            Next

            ' Builds the distinct vendor numbers in order of first appearance. Each row scans from
            ' the start and either finds its vendor or claims the first empty slot.
            For Each DataRowView As Object In ToTbl.Rows

                For MyCounter = 0 To Counter - 1
                    If (ValidationUtilities.f_IsStringEmpty(VendArr(MyCounter))) Then
                        VendArr(MyCounter) = DataRowView.c_vendno
                        Exit For
                    End If
                    If Trim(VendArr(MyCounter)) = DataRowView.c_vendno Then Exit For
                Next

            Next
            Dim Vendr_ As String = ""
            ' Rows are re-imported vendor by vendor, so the table ends grouped by vendor in
            ' first-seen order, with row order kept within each vendor. Example: vendors B, A, B
            ' give VendArr B, A and output B, B, A.
            For MyCounter = 0 To Counter - 1
                If ValidationUtilities.f_IsStringEmpty(VendArr(MyCounter)) = True Then Exit For
                Vendr_ = Trim(VendArr(MyCounter))
                For Each DataRowView As Object In ToTbl.Rows
                    If Vendr_ = DataRowView.c_vendno Then
                        FromTbl.ImportRow(DataRowView)
                    End If
                Next
            Next

            t_DataSetClone1.Tables("apMaster").Clear()
            ToTbl.Merge(FromTbl)

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' "0" in slot 20 marks that rows were found.
            p_PassValuesC(20, "0")


            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' Only the stage name reaches the handler; the exception itself is not passed on.
            RaiseEvent LoadDataSetError(dsName)
        End Try
    End Sub
End Class
