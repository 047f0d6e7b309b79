Imports EvmeRel.DeclareSystemVar
Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

    Private Sub LoadPrintTransfer()

        Dim RecordCount As Integer
        ' Only the first three characters of v_CompNo are used as the company code; the outgoing
        ' and incoming fills take it twice, and step 2 compares it with the first three characters
        ' of c_shipfrom.
        Dim CompNo As String = Mid(v_CompNo, 1, 3)
        Dim zDataSet As DataSet
        '
        ' Performs two sorts. First retrieve everything that was required, then refine the list
        '
        '-----------------------------------------------------------------------------------------
        '   Retrieve Report critieria and save in variables
        '-----------------------------------------------------------------------------------------
        Dim zIO As String = ""
        Dim zFil As String = ""
        Dim zFilTxt As String = ""
        Dim zSta As String = ""
        Dim zFrom As Date = Date.Now
        Dim zTo As Date = Date.Now
        Dim zPayGrp As String = ""
        Dim zPayCod As String = ""
        Dim zCustNo As String = ""
        '
        zIO = Trim(f_ReturnValuesC(10, 1))
        ' The report criteria come from slots 10 to 18 of f_ReturnValuesC. The order mode zIO is
        ' "O", "I", "P" or "E", zSta is "S" or "A", and zFil names the field that the optional
        ' text zFilTxt is matched against.
        zFil = Trim(f_ReturnValuesC(11, 1))
        zFilTxt = Trim(f_ReturnValuesC(12, 1))
        zSta = Trim(f_ReturnValuesC(13, 1))
        zFrom = f_ReturnValuesC(14, 1)
        zTo = f_ReturnValuesC(15, 1)
        zPayGrp = Trim(f_ReturnValuesC(16, 1))
        zPayCod = Trim(f_ReturnValuesC(17, 1))
        zCustNo = f_ReturnValuesC(18, 1)
        '-----------------------------------------------------------------------------------------

        '
        If v_CancelLoadDataSet = True Then
            ' Cancellation is checked before any data is loaded. Every later loop checks
            ' v_CancelLoadDataSet the same way, but leaving a loop early does not raise
            ' LoadDataSetCancel by itself; the check after each loop does that.
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If


        '------------------------------------------------------------------------------------
        '   Refresh Data first
        '------------------------------------------------------------------------------------

        Dim zProCess As String = "default"
        ' zProCess always holds the name of the current stage, so LoadDataSetError reports the
        ' stage that failed. During the refresh it is also the name of the clone table being
        ' replaced.
        Try
            Dim zProCessNo As String
            Dim zProCessMAX As String
            Dim DT1 As DataTable
            Dim DT2 As DataTable
            Dim DT3 As DataTable
            Dim NewRow As Integer
            Dim NewRowA() As Object
            Dim zStayInLoop As Boolean

            '
            '------------------------------------------------------------------------------------
            '   Refresh Data first
            '------------------------------------------------------------------------------------
            If t_DataTable2 = True Then
                ' The refresh runs only when t_DataTable2 is True. When it is False, the steps
                ' below work on whatever rows t_DataSetClone1's Details table already holds.
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Transfers Data....")
                zProCess = "Details"
                '        
                '
                '------------------------------------------------------------------------------------
                '       Get a basic link first
                '------------------------------------------------------------------------------------
                Select Case zIO
                    ' Only "O", "I" and "P" refill the Details table; any other mode, including
                    ' "E", leaves the typed table as it was before the merge below.
                    Case "O"
                        t_poDetailsTableAdapter.FillByTranOUT(t_InventoryDataSet.Details, CompNo, CompNo, False)
                    Case "I"
                        t_poDetailsTableAdapter.FillByTranIN(t_InventoryDataSet.Details, CompNo, CompNo, False)
                    Case "P"
                        t_poDetailsTableAdapter.FillByStatOnly(t_InventoryDataSet.Details, "O")
                End Select

                '
                '------------------------------------------------------------------------------------
                '   Put copy into the original dataset as a Clone...
                '------------------------------------------------------------------------------------
                t_DataSetClone1.Tables(zProCess).Clear()
                ' The loaded lines are copied into the clone's Details table, and the typed table
                ' is then emptied so it can be reused.
                t_DataSetClone1.Tables(zProCess).Merge(t_InventoryDataSet.Details)
                t_InventoryDataSet.Details.Clear()
                '
            End If
            '
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            '


            '
            '------------------------------------------------------------------------------------
            '   This begin the selection process...
            '------------------------------------------------------------------------------------
            zProCessNo = "1" : zProCessMAX = "4"
            ' The steps are numbered 1 to 4. Each step reports its number and the record count
            ' from the step before it.
            zProCess = "ProCess " & zProCessNo
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Transfers Data (Step " & Trim(zProCessNo) & " of " & Trim(zProCessMAX) & " )")


            Dim zEmpty As Boolean = True
            ' DataSet.Clone copies only the structure, so zDataSet gives an empty Details table
            ' with the same columns, used as the working table DT1.
            zDataSet = t_DataSetClone1.Clone()
            zDataSet.Clear()

            ' DT1 receives the rows that pass each step, DT2 is the clone's live Details table
            ' that is read and rewritten, and DT3 is the Master table refilled for each order in
            ' step 2.
            DT1 = zDataSet.Tables("Details") : DT2 = t_DataSetClone1.Tables("Details") : DT3 = t_InventoryDataSet.Master

            zDataSet.Tables("Details").Clear()
            '------------------------------------------------------------------------------------
            '   Transfer Out and Purchase conversion...
            '------------------------------------------------------------------------------------
            If zIO = "E" Then
                ' In mode "E", every line whose c_invtkeyid differs from the customer criterion
                ' gets type "Q". "Q" is not in "POBT", so step 1 drops those lines.
                For Each oRow In DT2.Rows
                    If (Not oRow.c_invtkeyid = zCustNo) Then
                        oRow.c_typeorder = "Q"
                    End If
                Next
            End If
            '
            zEmpty = True
            RecordCount = 0
            ' Step 1 keeps only lines of type P, O, B or T, and then applies the status criterion.
            ' For example, with zIO = "O" and zSta = "S", a type "T" line with c_statcode "P" is
            ' kept and one with "O" is dropped.
            For Each Row In DT2.Rows
                If v_CancelLoadDataSet = True Then
                    Exit For
                End If
                RecordCount = RecordCount + 1
                ' Get Stats Changed....
                If f_IsThisCharPresent("POBT", Row.c_typeorder) Then
                    If f_IsThisCharPresent("IOE", zIO) Then
                        If zIO = "I" Then
                            ' In incoming mode, status "S" keeps only lines whose c_done flag is
                            ' set.
                            If zSta = "S" And Row.c_done = True Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        Else
                            ' In the other modes of this branch, status "S" keeps only lines whose
                            ' c_statcode is "P".
                            If zSta = "S" And Row.c_statcode = "P" Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        End If
                        ' Status "A" keeps every line that passed the type test. Because an "S"
                        ' match and an "A" match cannot both hold, no line is imported twice.
                        If zSta = "A" Then DT1.ImportRow(Row) : zEmpty = False
                    End If
                    ' Pending mode keeps lines only under status "A"; with status "S" nothing is
                    ' imported, and the empty-result exit below is taken.
                    If f_IsThisCharPresent("P", zIO) Then
                        If zSta = "A" Then DT1.ImportRow(Row) : zEmpty = False
                    End If
                End If
            Next
            '
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            '
            If zEmpty = True Then
                ' An empty result is not an error. The message is set, slot 20 gets "1", and
                ' LoadDataSetComplete is raised with the clones as they stand. The prefix "(1)",
                ' "(2a)" or "(2b)" tells which step emptied the list.
                v_Msg = "(1) No Transfer Items found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If
            '
            '------------------------------------------------------------------------------------
            '   Group together rows based on the ShipNo.... except for Shipped dates....
            '------------------------------------------------------------------------------------
            zEmpty = True
            zProCessNo = "2" : zProCess = "ProCess " & zProCessNo
            ' RecordCount here is the number of lines examined in step 1, not the number that were
            ' kept.
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Transfer Data (Step " & Trim(zProCessNo) & " of " & Trim(zProCessMAX) & " ) Record Cnt: " & RecordCount.ToString("N0"))
            '
            t_DataSetClone1.Tables("Details").Clear()
            ' DT2 is the table cleared on the line above, so this merge replaces its contents with
            ' only the step-1 rows. DT1 keeps its own copy until step 3 clears it.
            DT2.Merge(DT1)
            '
            RecordCount = 0
            ' NewRowA collects each distinct order number once, in first-seen order. Only slots 0
            ' to 4999 are searched, so beyond 5000 distinct orders the extra orders are not
            ' recorded, and their lines stay "Skip" and drop out in step 3.
            NewRowA = New Object(5000) {} : NewRow = 0
            zStayInLoop = True
            For Each Row In DT2.Rows
                If v_CancelLoadDataSet = True Then
                    Exit For
                End If
                ' Every line starts as "Skip" and gets a real class only if its order is found in
                ' the master table below. Step 3 filters on this mark.
                Row.c_class = "Skip"
                RecordCount = RecordCount + 1
                '
                ' Get Stats Changed....
                zStayInLoop = True
                ' The order number is first looked up in the filled slots, and a new order goes
                ' into the first empty slot. Each line therefore costs up to 5000 comparisons.
                For N = 0 To 4999
                    If f_IsStringEmpty(NewRowA(N)) = False Then
                        If Trim(NewRowA(N)) = Row.c_invno Then
                            zStayInLoop = False : Exit For
                        End If
                    End If
                Next
                If zStayInLoop = True Then
                    For N = 0 To 4999
                        If f_IsStringEmpty(NewRowA(N)) = True Then
                            NewRowA(N) = Row.c_invno
                            Exit For
                        End If
                    Next
                End If
                '
            Next
            '
            Dim zInvNo As String = ""
            Dim zShipVia As String = ""
            For N = 0 To 4999
                If v_CancelLoadDataSet = True Then
                    Exit For
                End If
                '
                If f_IsStringEmpty(NewRowA(N)) = False Then
                    zInvNo = Trim(NewRowA(N))
                    zShipVia = "*"
                    'get Shipvia....
                    t_poMasterTableAdapter.FillByInvNo(t_InventoryDataSet.Master, zInvNo)
                    ' FillByInvNo loads the order's master rows into DT3, and the first row with
                    ' the same c_invno supplies c_shipvia. "*" stays as the marker when no master
                    ' row is found, and then none of that order's lines are touched.
                    For Each oRow In DT3.Rows
                        If oRow.c_invno = zInvNo Then
                            zShipVia = oRow.c_shipvia
                            Exit For
                        End If
                    Next

                    '
                    If zShipVia <> "*" Then
                        ' Every line of the order is stamped with the ship-via value as its class,
                        ' and zEmpty is cleared, so step 2 counts as non-empty when at least one
                        ' order has a master row.
                        For Each Row In DT2.Rows
                            If Row.c_invno = zInvNo Then
                                zEmpty = False
                                Row.c_class = zShipVia
                                '
                                If f_IsThisCharPresent("PI", zIO) Then
                                    ' In pending and incoming modes the required date is
                                    ' reformatted through f_ReturnStrDate. The result is read back
                                    ' from v_StrToDayDate, so the assignments must follow the call
                                    ' directly.
                                    Dim zBOOLDateOrder As Boolean = False
                                    f_ReturnStrDate(zBOOLDateOrder, Row.c_dterequire)
                                    Row.c_dterequire = v_StrToDayDate
                                    ' A line that is open (c_statcode "O") or done also takes that
                                    ' date as its ship date, so the date filter in step 3 applies
                                    ' to it.
                                    If Row.c_statcode = "O" Or Row.c_done = True Then
                                        Row.c_dteship = v_StrToDayDate
                                    End If
                                    '
                                    If zIO = "I" Then
                                        ' Incoming lines have their three comment fields blanked,
                                        ' so none of them can become a grouping key later.
                                        Row.c_comt1 = "" : Row.c_comt2 = "" : Row.c_comt3 = ""
                                        For i = 0 To 49
                                            If Mid(v_cWarehouseCodes(i), 1, 3) = Row.c_warehouse Then
                                                Exit For
                                            End If
                                        Next
                                    End If
                                End If
                                '
                                Row.c_discdep = "NONE"
                                '
                                If zIO = "O" Then
                                    ' For an outgoing line shipped from the current company, a
                                    ' type "T" line gets the full warehouse code whose first three
                                    ' characters equal c_shipno. The first of the 50 entries in
                                    ' v_cWarehouseCodes that matches is used.
                                    If Mid(Row.c_shipfrom, 1, 3) = Mid(v_CompNo, 1, 3) Then
                                        For i = 0 To 49
                                            If Mid(v_cWarehouseCodes(i), 1, 3) = Row.c_shipno Then
                                                If Row.c_typeorder = "T" Then
                                                    Row.c_shipfrom = v_cWarehouseCodes(i)
                                                    Exit For
                                                End If
                                            End If
                                        Next
                                    End If
                                    '
                                    Row.c_comt1 = "" : Row.c_comt2 = Trim(Row.c_shipfrom) : Row.c_comt3 = ""
                                    ' c_comt2 carries the trimmed ship-from code, and step 4
                                    ' groups outgoing lines by it. A line with c_statcode "P" is
                                    ' classed "Ready"; any other line is "Waiting" and takes its
                                    ' required date as its ship date for filtering.
                                    Row.c_class = "Waiting"
                                    If Row.c_statcode = "P" Then
                                        Row.c_class = "Ready"
                                    Else
                                        Row.c_dteship = Row.c_dterequire
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
            Next
            '
            '------------------------------------------------------------------------------------
            '   Do some Record Edits.with current selection...
            '------------------------------------------------------------------------------------
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            '
            If zEmpty = True Then
                ' This exit covers the case where no collected order had a master row, so every
                ' line is still "Skip".
                v_Msg = "(2a) No Transfer Items found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If
            '
            '------------------------------------------------------------------------------------
            '   This begin the final selection process...
            '------------------------------------------------------------------------------------
            zEmpty = True
            zProCessNo = "3" : zProCess = "ProCess " & zProCessNo
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Filtering Transfers (Step " & Trim(zProCessNo) & " of " & Trim(zProCessMAX) & " ) Record Cnt: " & RecordCount.ToString("N0"))
            '
            t_DataSetClone1.Tables("Master").Clear()
            ' This clears DT1, the working table, so that step 3 starts with no rows. DT2 keeps
            ' the classed lines.
            zDataSet.Tables("Details").Clear()
            '
            Dim zTrimTextFilter As String = Trim(zFilTxt)
            ' Text filters are prefix matches of this length. For example, filter "AB" (length 2)
            ' matches "ABC" because Mid(value, 1, 2) = "AB".
            Dim zTxtLen As Int16 = Len(zTrimTextFilter)
            Dim zStartOr As Boolean = True
            ' The start and end of the date range both come from f_ReturnFilterDateTimes; the
            ' boolean selects the start (True) or the end (False) of the range.
            Dim zFromTime As Date = f_ReturnFilterDateTimes(zStartOr, zFrom)
            '
            zStartOr = False
            Dim zToTime As Date = f_ReturnFilterDateTimes(zStartOr, zTo)

            '
            For Each Row In DT2.Rows
                If v_CancelLoadDataSet = True Then
                    Exit For
                End If
                ' "Skip" lines from step 2 never pass. Both date bounds are inclusive.
                If Trim(Row.c_class) <> "Skip" Then
                    ' With no filter text, only the date range applies. With text, a line passes
                    ' only when zFil is one of the six known field names and that field starts
                    ' with the text, so an unknown zFil leaves the list empty.
                    If f_IsStringEmpty(zFilTxt) Then
                        If Row.c_dteship >= zFromTime And Row.c_dteship <= zToTime Then
                            DT1.ImportRow(Row) : zEmpty = False
                        End If
                    Else
                        ' HomeWH....
                        '
                        If zFil = "HomeWH" AndAlso Mid(Row.c_warehouse, 1, zTxtLen) = zTrimTextFilter And Row.c_dteship >= zFromTime Then
                            ' The lower bound is tested in the outer condition and the upper bound
                            ' here; all six filter branches split the date test the same way.
                            If Row.c_dteship <= zToTime Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        End If
                        If zFil = "ItemNo" AndAlso Mid(Row.c_itemno, 1, zTxtLen) = zTrimTextFilter And Row.c_dteship >= zFromTime Then
                            If Row.c_dteship <= zToTime Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        End If
                        If zFil = "ItemWH" AndAlso Mid(Row.c_shipno, 1, zTxtLen) = zTrimTextFilter And Row.c_dteship >= zFromTime Then
                            If Row.c_dteship <= zToTime Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        End If
                        If zFil = "CustNo" AndAlso Mid(Row.c_custno, 1, zTxtLen) = zTrimTextFilter And Row.c_dteship >= zFromTime Then
                            If Row.c_dteship <= zToTime Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        End If
                        If zFil = "Descrip" AndAlso Mid(Row.c_descrip, 1, zTxtLen) = zTrimTextFilter And Row.c_dteship >= zFromTime Then
                            If Row.c_dteship <= zToTime Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        End If
                        If zFil = "OrderNo" AndAlso Mid(Row.c_invno, 1, zTxtLen) = zTrimTextFilter And Row.c_dteship >= zFromTime Then
                            If Row.c_dteship <= zToTime Then
                                DT1.ImportRow(Row) : zEmpty = False
                            End If
                        End If
                    End If
                End If
            Next
            '
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            '
            If zEmpty = True Then
                v_Msg = "(2b) No Transfer Items found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If
            '
            '------------------------------------------------------------------------------------
            '   remove duplicates.and resort to get report setup...IE ROW # 1 has totals
            '   of all data under it...If not then, blank out totals/and/or misc inserts...
            '------------------------------------------------------------------------------------
            '
            zEmpty = True
            ' Step 4 regroups the filtered lines by a key. Outgoing mode uses c_comt2; other modes
            ' use the field named by zFil.
            zProCessNo = "4" : zProCess = "ProCess " & zProCessNo
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Data (Step " & Trim(zProCessNo) & " of " & Trim(zProCessMAX) & " ) Record Cnt: " & RecordCount.ToString("N0"))
            '
            t_DataSetClone1.Tables("Details").Clear()
            ' DT2 again holds only the rows that passed step 3, and DT1 is cleared right after so
            ' it can receive them regrouped.
            DT2.Merge(DT1)
            '
            zProCess = "Details"
            '
            zDataSet.Tables("Details").Clear()
            ' The key array is sized at one more than the row count. The number of distinct keys
            ' can never exceed the number of rows, so the slot search always ends on a match or an
            ' empty slot.
            Dim NewRows As Integer = 0
            For Each Rowb In DT2.Rows
                NewRows = NewRows + 1
            Next
            '
            NewRows = NewRows + 1
            Dim NewRowB() As Object : ReDim NewRowB(NewRows) : NewRow = 0
            For k = 0 To NewRows - 1
                NewRowB(k) = ""
            Next
            '
            For Each RowC In DT2.Rows
                ' Each row's key goes into the first empty slot unless an earlier slot already
                ' holds it after trimming. For example, keys "A", "B", "A" fill slots 0 and 1
                ' only.
                For k = 0 To NewRows - 1
                    If zIO = "O" Then
                        If f_IsStringEmpty(NewRowB(k)) = True Then
                            NewRowB(k) = RowC.c_comt2 : Exit For
                        Else
                            If Trim(NewRowB(k)) = Trim(RowC.c_comt2) Then
                                Exit For
                            End If
                        End If
                    Else
                        ' In incoming or pending mode, no key is collected when zFil matches none
                        ' of these names, so the regrouping loop below imports nothing.
                        If zFil = "HomeWH" Then
                            If f_IsStringEmpty(NewRowB(k)) = True Then
                                NewRowB(k) = RowC.c_warehouse : Exit For
                            Else
                                If Trim(NewRowB(k)) = Trim(RowC.c_warehouse) Then
                                    Exit For
                                End If
                            End If
                        ElseIf zFil = "ItemWH" Then
                            If f_IsStringEmpty(NewRowB(k)) = True Then
                                NewRowB(k) = RowC.c_shipno : Exit For
                            Else
                                If Trim(NewRowB(k)) = Trim(RowC.c_shipno) Then
                                    Exit For
                                End If
                            End If
                        ElseIf zFil = "ItemNo" Then
                            If f_IsStringEmpty(NewRowB(k)) = True Then
                                NewRowB(k) = RowC.c_itemno : Exit For
                            Else
                                If Trim(NewRowB(k)) = Trim(RowC.c_itemno) Then
                                    Exit For
                                End If
                            End If
                        ElseIf zFil = "Descrip" Then
                            If f_IsStringEmpty(NewRowB(k)) = True Then
                                NewRowB(k) = RowC.c_descrip : Exit For
                            Else
                                If Trim(NewRowB(k)) = Trim(RowC.c_descrip) Then
                                    Exit For
                                End If
                            End If
                        ElseIf zFil = "CustNo" Then
                            If f_IsStringEmpty(NewRowB(k)) = True Then
                                NewRowB(k) = RowC.c_custno : Exit For
                            Else
                                If Trim(NewRowB(k)) = Trim(RowC.c_custno) Then
                                    Exit For
                                End If
                            End If
                        ElseIf zFil = "OrderNo" Then
                            If f_IsStringEmpty(NewRowB(k)) = True Then
                                NewRowB(k) = RowC.c_invno : Exit For
                            Else
                                If Trim(NewRowB(k)) = Trim(RowC.c_invno) Then
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                Next
            Next
            '
            Dim zTrimCodes As String = ""
            ' The keys are walked in first-seen order, and the first empty slot marks the end of
            ' the list.
            For k = 0 To NewRows - 1
                If f_IsStringEmpty(NewRowB(k)) Then
                    Exit For
                End If
                zTrimCodes = Trim(NewRowB(k))
                ' Each pass copies every row with the current key, so the final table lists all
                ' rows of one group before the next group begins.
                For Each RowD In DT2.Rows
                    If zIO = "O" Then
                        If zTrimCodes = Trim(RowD.c_comt2) Then
                            zDataSet.Tables("Details").ImportRow(RowD)
                        End If
                    Else
                        If zFil = "HomeWH" Then
                            If zTrimCodes = Trim(RowD.c_warehouse) Then
                                zDataSet.Tables("Details").ImportRow(RowD)
                            End If
                        ElseIf zFil = "ItemWH" Then
                            If zTrimCodes = Trim(RowD.c_shipno) Then
                                zDataSet.Tables("Details").ImportRow(RowD)
                            End If
                        ElseIf zFil = "ItemNo" Then
                            If zTrimCodes = Trim(RowD.c_itemno) Then
                                zDataSet.Tables("Details").ImportRow(RowD)
                            End If
                        ElseIf zFil = "Descrip" Then
                            If zTrimCodes = Trim(RowD.c_descrip) Then
                                zDataSet.Tables("Details").ImportRow(RowD)
                            End If
                        ElseIf zFil = "CustNo" Then
                            If zTrimCodes = Trim(RowD.c_custno) Then
                                zDataSet.Tables("Details").ImportRow(RowD)
                            End If
                        ElseIf zFil = "OrderNo" Then
                            If zTrimCodes = Trim(RowD.c_invno) Then
                                zDataSet.Tables("Details").ImportRow(RowD)
                            End If
                        End If
                    End If
                Next
            Next
            '
            t_DataSetClone1.Tables("Details").Clear()
            ' The clone's Details table is rebuilt from the regrouped rows in DT1. Rows whose key
            ' was never collected do not come back.
            DT2.Merge(DT1)
            zDataSet.Tables("Details").Clear()
            '
            '------------------------------------------------------------------------------------
            '   End cleanup
            '------------------------------------------------------------------------------------
            If zIO = "I" Then   ' need to load Location....
                ' For incoming transfer lines of type "T", the stock location is looked up in the
                ' inventory table by a 30-character key built from the warehouse and the item.
                Dim zWhsLoc As String = ""
                zTxtLen = Len(Trim("000000000000000000000000000000"))
                t_InventoryDataSet.Inventory.Clear()
                Dim LinkTable As DataTable = t_InventoryDataSet.Inventory
                Dim LinkRow As Object
                For Each Row In DT2.Rows
                    If Row.c_typeorder = "T" Then
                        ' The key is the last 30 characters of a 30-zero prefix followed by the
                        ' warehouse and the trimmed item. For example, warehouse "001" and item
                        ' "ABC" give a 36-character string, and Mid from position 7 leaves 24
                        ' zeros followed by "001ABC".
                        zTrimTextFilter = "000000000000000000000000000000" & Row.c_warehouse & Trim(Row.c_itemno)
                        zTxtLen = Len(Trim(zTrimTextFilter))
                        zWhsLoc = Mid(zTrimTextFilter, (zTxtLen - 29), 30)
                        '
                        t_InventoryTableAdapter.FillByKeyID(t_InventoryDataSet.Inventory, zWhsLoc)
                        ' need to match here...
                        For Each LinkRow In LinkTable.Rows
                            ' Every inventory row with the same key overwrites c_location, so the
                            ' last match wins. With no match, the line keeps its old location.
                            If LinkRow.c_keyid = zWhsLoc Then
                                Row.c_location = LinkRow.c_location
                            End If
                        Next
                        '
                    End If
                Next
            End If

            '
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            '
            p_PassValuesC(20, "0")
            ' Slot 20 gets "0" for a report with data, while the empty-result exits set it to "1".
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
            '
        Catch ex As Exception
            ' Any exception in the steps ends the load here, and only the stage name is passed on;
            ' steps 4 and the location lookup report as "Details".
            RaiseEvent LoadDataSetError(zProCess)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the inventory for the PrintInventory report into t_DataSetClone1's Inventory table.
    ''' As with the other reports, slot 20 gets "0" when rows were found and "1" (with a message in
    ''' v_Msg) when there is nothing to report, and LoadDataSetComplete is raised either way.
    ''' </summary>
    Private Sub LoadPrintInventory()

        If v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        Dim zProCess As String = "Inventory"
        Try
            RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
            t_InventoryTableAdapter.Fill(t_InventoryDataSet.Inventory)
            t_DataSetClone1.Tables("Inventory").Clear()
            t_DataSetClone1.Tables("Inventory").Merge(t_InventoryDataSet.Inventory)
            t_InventoryDataSet.Inventory.Clear()
            '
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            '
            If t_DataSetClone1.Tables("Inventory").Rows.Count = 0 Then
                v_Msg = "No Inventory Items found to report for Criteria given..."
                p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If
            '
            p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
            '
        Catch ex As Exception
            RaiseEvent LoadDataSetError(zProCess)
        End Try
    End Sub
End Class
