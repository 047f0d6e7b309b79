Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

#Region "Load Sets-Special Rpt Procs"

    ''' <summary>
    ''' Builds the report in four steps and leaves the result in the Master and Details tables of
    ''' t_DataSetClone1. Step 1 keeps masters shipped in range, step 2 applies the selection codes,
    ''' step 3 tags and filters detail lines, and step 4 can group lines by invoice. Every step
    ''' checks v_CancelLoadDataSet and ends with LoadDataSetCancel. An empty step ends early through
    ''' LoadDataSetComplete with "1" written to slot 20.
    ''' </summary>
    Private Sub LoadPrintTypeSale()

        'Load Report

        Dim l_Div As String = Mid(v_CompNo, 1, 3)

        Dim lt_DataSet As DataSet

        Dim lv_Report As String = ""
        Dim lv_Terr As String = ""
        Dim lv_Deptcode As String = ""
        Dim lv_Loccode As String = ""
        Dim lv_Custno As String = ""
        Dim lv_FiltDtStart As Date = Now
        Dim lv_FiltDtEnd As Date = Now
        Dim lv_Whse As String = ""
        Dim lv_StMgr As String = ""
        Dim lv_RepCode As String = ""
        Dim lv_Route As String = ""

        ' lv_Report is a string of flag characters. A "Y" turns on the loading, date and detail
        ' steps, and an "H" turns on invoice grouping.
        lv_Report = Trim(Main.f_ReturnValuesC(10, 1))
        lv_Terr = Trim(Main.f_ReturnValuesC(11, 1))
        lv_Deptcode = Trim(Main.f_ReturnValuesC(12, 1))
        lv_Loccode = Trim(Main.f_ReturnValuesC(13, 1))
        ' These conversions run before the Try block. A value CDate cannot parse therefore raises
        ' out of this method, not through LoadDataSetError.
        lv_FiltDtStart = CDate(Main.f_ReturnValuesC(14, 1))
        lv_FiltDtEnd = CDate(Main.f_ReturnValuesC(15, 1))
        lv_Route = Trim(Main.f_ReturnValuesC(16, 1))
        lv_Whse = Trim(Main.f_ReturnValuesC(17, 1))
        lv_Custno = Trim(Main.f_ReturnValuesC(23, 1))
        lv_RepCode = Trim(Main.f_ReturnValuesC(24, 1))
        lv_StMgr = Trim(Main.f_ReturnValuesC(25, 1))

        'Alternate Dates to search on
        Dim lv_DtWork As Date
        Dim lv_DtSave1 As Date

        lv_DtWork = Main.f_ReturnFilterDateTimes(True, lv_FiltDtStart)
        ' The post-date fills below use one day before the filter start time, so the adapters
        ' return more than the range. The exact ship-date range is applied in steps 1 and 3.
        lv_DtSave1 = lv_DtWork.AddDays(-1)
        Dim ldte_DtMin1 As Date = lv_DtWork.AddDays(-5)
        Dim ldte_DtMin2 As Date = lv_DtWork.AddDays(-180)
        Dim ldte_DtMin3 As Date = lv_DtWork.AddDays(-5)

        Dim l_TableName As String

        ' Checked before any table is touched, so a cancel raised before the load leaves every
        ' clone table as it was.
        If v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        ' l_TableName is reported by LoadDataSetError, so each stage sets it to its own label
        ' first.
        l_TableName = "default"

        Try

            ' Each table is cleared in the clone before the merge, so rows from an earlier run are
            ' not merged together with the new ones. The adapter's table is emptied afterwards so
            ' it holds no second copy.
            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                l_TableName = "Master"
                ' Without "Y" in the report flags, no fill happens here and only what
                ' t_OrdersDataSet.Master already holds is merged.
                If Main.f_IsThisCharPresent("Y", lv_Report) Then
                    Me.t_MasterTableAdapter.FillByPostDate(t_OrdersDataSet.Master, "O", lv_DtSave1)
                End If
                t_DataSetClone1.Tables(l_TableName).Clear()
                t_DataSetClone1.Tables(l_TableName).Merge(t_OrdersDataSet.Master)  'Table Name is Master
                t_OrdersDataSet.Master.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Orders Data....")
                l_TableName = "Details"
                If Main.f_IsThisCharPresent("Y", lv_Report) Then
                    Me.t_DetailsTableAdapter.FillByPostDate(t_OrdersDataSet.Details, "P", lv_DtSave1)
                    ' Kit lines are filled by status alone, with no date. They are narrowed later
                    ' only through their invoice match and the ship-date test in step 3.
                    Me.t_DetailKitTableAdapter.FillByStatOnly(t_OrdersDataSet.DetailKit, "P")
                End If
                t_DataSetClone1.Tables(l_TableName).Clear()
                t_DataSetClone1.Tables(l_TableName).Merge(t_OrdersDataSet.Details)   'Table Name is Details
                t_OrdersDataSet.Details.Clear()

                l_TableName = "DetailKit"
                t_DataSetClone1.Tables(l_TableName).Clear()
                t_DataSetClone1.Tables(l_TableName).Merge(t_OrdersDataSet.DetailKit)   'Table Name is DetailKit
                t_OrdersDataSet.DetailKit.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Kept as strings because they are only used in the progress text.
            Dim l_Process As String = "1"
            Dim l_Steps As String = "4"

            l_TableName = "ProCess " & l_Process

            'Begin Process 1 to pull report data

            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Master Orders Data (Step " & Trim(l_Process) & " of " & Trim(l_Steps) & " )")

            ' True means nothing has been kept yet. Each import sets it to False, and a step that
            ' ends with it still True reports no data.
            Dim lv_KeepingData As Boolean = True
            ' Clone copies only the schema, so lt_DataSet is an empty scratch copy with the same
            ' tables, used as the output of each filter step.
            lt_DataSet = t_DataSetClone1.Clone
            lt_DataSet.Clear()

            Dim l_MasterData As DataTable = lt_DataSet.Tables("Master")
            Dim l_DetailData As DataTable = t_DataSetClone1.Tables("Details")
            Dim l_DetailKit As DataTable = t_DataSetClone1.Tables("DetailKit")
            ' l_WorkData is the live Master table of t_DataSetClone1, not a copy. Clearing that
            ' table later also clears l_WorkData.
            Dim l_WorkData As DataTable = t_DataSetClone1.Tables("Master")

            lt_DataSet.Tables("Master").Clear()

            Dim l_RowsIncl As Integer = 0

            Dim l_DtStart As Date = Main.f_ReturnFilterDateTimes(True, lv_FiltDtStart)
            Dim l_DtEnd As Date = Main.f_ReturnFilterDateTimes(False, lv_FiltDtEnd)

            ' Blank or null territory, department, route and tax codes become "UKN" or "NONE".
            ' Such rows then pass a step 2 filter only through its all-value code or a filter
            ' equal to that placeholder.
            For Each l_DataRow As DataRow In l_WorkData.Rows
                If IsDBNull(l_DataRow.Item("c_terrcode")) Then
                    l_DataRow.Item("c_terrcode") = "UKN"
                ElseIf ValidationUtilities.f_IsStringEmpty(l_DataRow.Item("c_terrcode")) Then
                    l_DataRow.Item("c_terrcode") = "UKN"
                End If
                If IsDBNull(l_DataRow.Item("c_deptcode")) Then
                    l_DataRow.Item("c_deptcode") = "UKN"
                ElseIf ValidationUtilities.f_IsStringEmpty(l_DataRow.Item("c_deptcode")) Then
                    l_DataRow.Item("c_deptcode") = "UKN"
                End If
                If IsDBNull(l_DataRow.Item("c_route")) Then
                    l_DataRow.Item("c_route") = "NONE"
                ElseIf ValidationUtilities.f_IsStringEmpty(l_DataRow.Item("c_route")) Then
                    l_DataRow.Item("c_route") = "NONE"
                End If
                If IsDBNull(l_DataRow.Item("c_taxcode")) Then
                    l_DataRow.Item("c_taxcode") = "UKN"
                ElseIf ValidationUtilities.f_IsStringEmpty(l_DataRow.Item("c_taxcode")) Then
                    l_DataRow.Item("c_taxcode") = "UKN"
                End If
            Next l_DataRow

            For Each l_DataRow In l_WorkData.Rows
                If v_CancelLoadDataSet = True Then Exit For
                If Main.f_IsThisCharPresent("Y", lv_Report) Then
                    ' Both bounds are inclusive and come from f_ReturnFilterDateTimes, with True
                    ' for the start and False for the end.
                    If l_DataRow.c_dteship >= l_DtStart And l_DataRow.c_dteship <= l_DtEnd Then
                        l_MasterData.ImportRow(l_DataRow)
                        lv_KeepingData = False
                        l_RowsIncl = l_RowsIncl + 1
                    End If
                End If
            Next

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' An empty result is reported through the completion event with flag "1", not through
            ' the error event. At this point the clone's Master table still holds every loaded
            ' row.
            If lv_KeepingData = True Then
                v_Msg = "(2a) No Master Orders found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If

            lv_KeepingData = True
            l_Process = "2"

            l_TableName = "ProCess " & l_Process

            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Filtering Master Data (Step " & Trim(l_Process) & " of " & Trim(l_Steps) & " ) Record Cnt: " & l_RowsIncl.ToString("N0"))
            ' Moves the kept rows back into the live Master table and empties the scratch table,
            ' so step 2 can reuse it as its output.
            t_DataSetClone1.Tables("Master").Clear()
            l_WorkData.Merge(l_MasterData)
            lt_DataSet.Tables("Master").Clear()

            lv_KeepingData = True

            For Each l_DataRow In l_WorkData.Rows
                If v_CancelLoadDataSet = True Then Exit For
                ' A row must pass every nested test. Each code passes on its all-value form
                ' ("000", "00000" or "000000") or on an exact match. The pairing is as written:
                ' lv_Loccode is compared with c_terrcode and lv_Terr with c_deptcode.
                If Main.f_IsThisCharPresent(lv_Deptcode, l_DataRow.c_typeorder) = True Then
                    If lv_Whse = "000" Or lv_Whse = l_DataRow.c_warehouse Then
                        If lv_Loccode = "000" Or lv_Loccode = l_DataRow.c_terrcode Then
                            If lv_Route = "00000" Or lv_Route = l_DataRow.c_route Then
                                If lv_Terr = "000" Or lv_Terr = l_DataRow.c_deptcode Then
                                    If lv_Custno = "000000" Or lv_Custno = l_DataRow.c_custno Then
                                        l_MasterData.ImportRow(l_DataRow)
                                        lv_KeepingData = False
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If lv_KeepingData = True Then
                v_Msg = "(2b) No Master Orders found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If

            lv_KeepingData = True
            l_Process = "3"

            l_TableName = "ProCess " & l_Process

            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Detail Orders Data (Step " & Trim(l_Process) & " of " & Trim(l_Steps) & " ) Record Cnt: " & l_RowsIncl.ToString("N0"))
            ' Same move-back as after step 1: only the rows that passed step 2 stay in the live
            ' Master table.
            t_DataSetClone1.Tables("Master").Clear()
            l_WorkData.Merge(l_MasterData)

            'Combine details data into base details data
            If Main.f_IsThisCharPresent("Y", lv_Report) Then
                Dim l_FoundKits As Boolean = False
                ' Every line starts at statcode "D". Kit lines get addon "*" and regular lines get
                ' an empty addon, so the two kinds can still be told apart after the merge.
                For Each l_DtlKitRec In l_DetailKit.Rows
                    l_DtlKitRec.c_addon = "*"
                    l_DtlKitRec.c_statcode = "D"   'Field Not included in the Detail Kit Table
                    l_FoundKits = True
                Next

                For Each l_DtlRec In l_DetailData.Rows
                    l_DtlRec.c_addon = ""
                    l_DtlRec.c_statcode = "D"
                Next

                Dim l_FoundComp As String = ""

                If l_FoundKits = True Then
                    l_DetailData.Merge(l_DetailKit)
                End If


                lv_KeepingData = True
                ' Each detail line is compared with every kept master. The first master with the
                ' same c_invno marks the line "O" and copies c_company into c_comt1. For in-range
                ' lines, c_comt1 is later replaced by the catalog number.
                For Each l_DtlRec In l_DetailData.Rows
                    If v_CancelLoadDataSet = True Then Exit For
                    l_FoundComp = l_DtlRec.c_invno

                    For Each l_MastRec In l_WorkData.Rows
                        If l_MastRec.c_invno = l_FoundComp Then
                            l_DtlRec.c_statcode = "O"
                            l_DtlRec.c_comt1 = l_MastRec.c_company
                            lv_KeepingData = False
                            Exit For
                        End If
                    Next
                Next

                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If lv_KeepingData = True Then
                    v_Msg = "(2c) No Detail Order Items found to report for Criteria given..."
                    Main.p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If


                ' The scratch Details table now becomes the output of step 3. l_MasterData names
                ' it from here on, even though it holds detail lines.
                l_MasterData = lt_DataSet.Tables("Details")
                lt_DataSet.Tables("Details").Clear()

                l_RowsIncl = 0

                ' l_TmpInvtData refers to the same inventory table that FillByKeyID refills for
                ' each line. Every line is therefore matched against that line's fill.
                Dim l_TmpInvtData As DataTable = t_InventoryDataSet.Inventory
                Dim l_InNumVend As String = ""
                Dim l_InNumCat As String = ""
                Dim l_InCatNo As String = ""

                ' Only lines marked "O" with a ship date inside the inclusive range are tagged.
                ' Vendor, catalog and catalog number default to "NOINFO" when no inventory row
                ' supplies them.
                For Each l_DtlRec In l_DetailData.Rows
                    If v_CancelLoadDataSet = True Then Exit For
                    l_TableName = "ProCess 3a"
                    l_InNumVend = "NOINFO"
                    l_InNumCat = "NOINFO"
                    l_InCatNo = "NOINFO"
                    If l_DtlRec.c_statcode = "O" Then
                        If l_DtlRec.c_dteship >= l_DtStart And l_DtlRec.c_dteship <= l_DtEnd Then
                            l_TableName = "ProCess 3b"
                            ' Replaces the "ProCess 3b" label, so an error in the inventory fill
                            ' is reported with the selected vendor and rep codes.
                            l_TableName = lv_StMgr & " - " & lv_RepCode
                            t_InventoryTableAdapter.FillByKeyID(t_InventoryDataSet.Inventory, l_DtlRec.c_invtkeyid)

                            ' Rows are checked against the line's key id. A vendor or catalog of
                            ' "ZNULL" is skipped, and when several rows match, the last one's
                            ' values remain.
                            For Each l_TmpInvtRec In l_TmpInvtData.Rows
                                If l_TmpInvtRec.c_keyid = l_DtlRec.c_invtkeyid Then
                                    If Trim(l_TmpInvtRec.c_vendno) <> "ZNULL" Then
                                        l_InNumVend = Mid(l_TmpInvtRec.c_vendno, 1, 6)
                                    End If
                                    If Trim(l_TmpInvtRec.c_catalog) <> "ZNULL" Then
                                        l_InNumCat = Mid(l_TmpInvtRec.c_catalog, 1, 6)
                                        l_InCatNo = Trim(l_TmpInvtRec.c_catalog)
                                    End If
                                End If
                            Next

                            l_TableName = "ProCess 3c"
                            ' c_discid3 joins six vendor characters with six catalog characters.
                            ' For example, vendor "ABC123" and catalog "XYZ789" give
                            ' "ABC123XYZ789" and c_location "XYZ". With no inventory data it is
                            ' "NOINFONOINFO". A vendor shorter than six characters moves the
                            ' catalog part left.
                            l_DtlRec.c_discid3 = l_InNumVend & l_InNumCat
                            l_DtlRec.c_location = Mid(l_InNumCat, 1, 3)
                            l_DtlRec.c_comt1 = l_InCatNo
                            ' lv_StMgr "000000" passes every line, and any other value must equal
                            ' the vendor part. lv_RepCode "ZZZ" passes every line, and any other
                            ' value must equal catalog characters 1-6 or 1-3. With "ABC123XYZ789",
                            ' both "XYZ" and "XYZ789" pass.
                            If lv_StMgr = "000000" Or lv_StMgr = Mid(l_DtlRec.c_discid3, 1, 6) Then
                                If lv_RepCode = "ZZZ" Or lv_RepCode = Mid(l_DtlRec.c_discid3, 7, 6) _
                                                      Or lv_RepCode = Mid(l_DtlRec.c_discid3, 7, 3) Then
                                    l_MasterData.ImportRow(l_DtlRec)
                                    lv_KeepingData = False
                                    l_RowsIncl = l_RowsIncl + 1
                                End If
                            End If
                        End If
                    End If
                Next

                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If lv_KeepingData = True Then
                    v_Msg = "(2d) No Detail Order Items found to report for Criteria given..."
                    Main.p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If

                ' The live Details table is replaced by the tagged lines that passed both code
                ' filters.
                t_DataSetClone1.Tables("Details").Clear()   'Table Name is Details
                l_DetailData.Merge(l_MasterData)

            End If

            lv_KeepingData = True
            l_Process = "4"

            l_TableName = "ProCess " & l_Process

            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Data (Step " & Trim(l_Process) & " of " & Trim(l_Steps) & " ) Record Cnt: " & l_RowsIncl.ToString("N0"))

            If Main.f_IsThisCharPresent("H", lv_Report) = True Then
                'Group detail items by invoice number, in order of first appearance.
                l_MasterData = lt_DataSet.Tables("Details")   'Details used as output
                lt_DataSet.Tables("Details").Clear()
                l_TableName = "Details"

                ' The invoice slots are sized to one more than the detail row count, so there is
                ' always at least one empty slot. For example, 3 rows give l_ArrayMax 4, and the
                ' loops use slots 0 to 3.
                Dim l_Invno() As Object
                Dim l_ArrayMax As Integer = 0

                'Calc Col Size
                For Each l_DtlRec In l_DetailData.Rows
                    l_ArrayMax = l_ArrayMax + 1
                Next
                l_ArrayMax = l_ArrayMax + 1

                ReDim l_Invno(l_ArrayMax)
                For l_Cnt = 0 To l_ArrayMax - 1
                    l_Invno(l_Cnt) = ""
                Next

                ' Slots fill in order, so reaching an empty slot means the invoice is new and it
                ' is stored there. Reaching a slot with the same invoice stops the scan. Invoices
                ' A, B, A give slots A, B, "", "".
                For Each l_DtlRec In l_DetailData.Rows
                    For l_Cnt = 0 To l_ArrayMax - 1
                        'Load up array from first item to last in order
                        If ValidationUtilities.f_IsStringEmpty(l_Invno(l_Cnt)) Then
                            l_Invno(l_Cnt) = l_DtlRec.c_invno
                            Exit For
                        End If
                        If Trim(l_Invno(l_Cnt)) = l_DtlRec.c_invno Then
                            Exit For
                        End If
                    Next
                Next

                Dim l_Compno As String = ""
                ' The first empty slot ends the list. Each stored invoice then pulls all its lines
                ' in their original order, so rows A1, B1, A2 come out as A1, A2, B1.
                For l_Cnt = 0 To l_ArrayMax - 1
                    If v_CancelLoadDataSet = True Then Exit For
                    If ValidationUtilities.f_IsStringEmpty(l_Invno(l_Cnt)) Then Exit For

                    l_Compno = Trim(l_Invno(l_Cnt))

                    For Each l_DtlRec In l_DetailData.Rows
                        If l_Compno = l_DtlRec.c_invno Then
                            l_MasterData.ImportRow(l_DtlRec)
                        End If
                    Next
                Next

                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' The live Details table is replaced by the grouped lines, and the scratch table
                ' is emptied.
                t_DataSetClone1.Tables("Details").Clear()   'Details also used as output
                l_DetailData.Merge(l_MasterData)
                lt_DataSet.Tables("Details").Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' "0" in slot 20 marks a report with data, as opposed to the "1" written on the early
            ' empty exits.
            Main.p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' Any exception ends the load here, reporting only the last stage label or the vendor
            ' and rep codes set in step 3.
            RaiseEvent LoadDataSetError(l_TableName)
        End Try

    End Sub

#End Region

End Class
