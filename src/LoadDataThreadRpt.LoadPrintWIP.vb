Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms

Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

#Region "Functions Associated to WIP Report"
    ''' <summary>
    ''' Builds the work-in-process report rows in t_DataSetClone1 from open order lines and kit
    ''' lines, in four passes. Report parameters come from Main.f_ReturnValuesC, and the lines are
    ''' loaded according to the process code. Kit lines are merged into the details, and each pass
    ''' imports its surviving rows into a scratch table (dt_tbl_Print), which then replaces the
    ''' Details table. Pass 2 stamps route, ship-via, comments and ship-from from each order header,
    ''' pass 3 filters by date and search prefix, and pass 4 groups rows by the sort key. The caller
    ''' learns the outcome through LoadDataSetCancel, LoadDataSetComplete (with
    ''' Main.p_PassValuesC(20, ...) and v_Msg) or LoadDataSetError.
    ''' </summary>
    Private Sub LoadPrintWIP()
        Dim l_CompNo As String = Mid(v_CompNo, 1, 3)
        Dim l_ds, l_cloneDs As DataSet
        Dim l_ProcCode As String = ""
        Dim l_SortBy As String = ""
        Dim l_ItmCust As String = ""
        Dim l_Skip As String = ""
        Dim l_FromDate As DateTime = System.DateTime.Now
        Dim l_ToDate As DateTime = System.DateTime.Now
        Dim l_InvNo As String = ""
        Dim l_Descrip As String = ""
        Dim l_WIPType As String = ""
        Dim l_PrintCom As String = "X"

        l_ProcCode = Trim(Main.f_ReturnValuesC(10, 1))
        l_SortBy = Trim(Main.f_ReturnValuesC(11, 1))
        l_ItmCust = Trim(Main.f_ReturnValuesC(12, 1))
        l_Skip = Trim(Main.f_ReturnValuesC(13, 1))
        l_FromDate = Main.f_ReturnValuesC(14, 1)
        l_ToDate = Main.f_ReturnValuesC(15, 1)
        l_Descrip = Trim(Main.f_ReturnValuesC(16, 1))
        l_InvNo = Trim(Main.f_ReturnValuesC(17, 1))
        l_WIPType = Main.f_ReturnValuesC(18, 1)

        ' Cancelling before any load raises only LoadDataSetCancel, never the completion event.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        ' lc_Option names the stage currently running, and the catch block passes it to
        ' LoadDataSetError, so a failure before the first load reports "default".
        Dim lc_Option As String = "default"
        Dim lc_Rpqt As String = ",%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%"
        ' The kit pattern is the three-character company prefix followed by lc_Rpqt, and it is the
        ' last argument of both FillByWIP2 calls.
        Dim lc_KitPattern As String = Mid(v_CompNo, 1, 3) & lc_Rpqt

        Try

            If t_DataTable1 Then

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Orders Data....")
                lc_Option = "Details"

                Select Case l_ProcCode
                    Case "R"
                        Me.t_DetailsTableAdapter.FillByWIP1(t_OrdersDataSet.Details, Mid(v_CompNo, 1, 3), False)
                        Me.t_DetailKitTableAdapter.FillByWIP1(t_OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), False)
                    Case "P"
                        Me.t_DetailsTableAdapter.FillByWIP1(t_OrdersDataSet.Details, Mid(v_CompNo, 1, 3), False)
                        Me.t_DetailKitTableAdapter.FillByWIP1(t_OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), False)
                    Case "F"
                        Me.t_DetailsTableAdapter.FillByWIP2(t_OrdersDataSet.Details, Mid(v_CompNo, 1, 3), False, False, lc_KitPattern)
                        Me.t_DetailKitTableAdapter.FillByWIP2(t_OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), False, False, lc_KitPattern)
                    Case "S"
                        Me.t_DetailsTableAdapter.FillByWIP2(t_OrdersDataSet.Details, Mid(v_CompNo, 1, 3), False, False, lc_KitPattern)
                        Me.t_DetailKitTableAdapter.FillByWIP2(t_OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), False, False, lc_KitPattern)
                    Case "I"
                        Me.t_DetailsTableAdapter.FillByItemNo(t_OrdersDataSet.Details, l_InvNo, "O")
                        Me.t_DetailKitTableAdapter.FillByItemNo(t_OrdersDataSet.DetailKit, l_InvNo, "O")
                    Case "C"
                        Me.t_DetailsTableAdapter.FillByWIP4(t_OrdersDataSet.Details, l_InvNo, "O")
                        Me.t_DetailKitTableAdapter.FillByWIP4(t_OrdersDataSet.DetailKit, l_InvNo, "O")
                        ' l_PrintCom survives the later remapping of C to P, and it is what makes
                        ' pass 2 write ship-from and warehouse into c_comt1.
                        l_PrintCom = "C"
                End Select

                ' The loaded rows are copied into t_DataSetClone1 and the typed tables are
                ' emptied, so all later passes work on the clone tables. A failure in the fills or
                ' the Details copy reports "Details", and one in the kit copy reports "DetailKit".
                t_DataSetClone1.Tables(lc_Option).Clear()
                t_DataSetClone1.Tables(lc_Option).Merge(t_OrdersDataSet.Details)
                t_OrdersDataSet.Details.Clear()

                lc_Option = "DetailKit"
                t_DataSetClone1.Tables(lc_Option).Clear()
                t_DataSetClone1.Tables(lc_Option).Merge(t_OrdersDataSet.DetailKit)
                t_OrdersDataSet.DetailKit.Clear()

            End If

            ' Cancellation is checked between passes, and a cancel raises only LoadDataSetCancel,
            ' leaving whatever earlier passes wrote in t_DataSetClone1.
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            Dim l_Step As String = "1"
            ' l_Step and l_Steps are strings used only in the progress text.
            Dim l_Steps As String = "4"     'Change for Multiple Steps
            lc_Option = "ProCess " & l_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Work-In-Process Data (Step " & Trim(l_Step) & " of " & Trim(l_Steps) & " )")

            ' l_DataExists is inverted: it starts True and is set False as soon as a row is
            ' imported, so True after a pass means nothing qualified.
            Dim l_DataExists As Boolean = True
            ' l_ds has the schema of t_DataSetClone1 but no rows, and its Details table collects
            ' each pass's survivors. dt_tbl_Details and dt_tbl_DetailKit point at the clone's own
            ' tables, so changing them changes t_DataSetClone1.
            l_ds = t_DataSetClone1.Clone
            l_ds.Clear()
            Dim dt_tbl_Print As DataTable = l_ds.Tables("Details")
            Dim dt_tbl_Details As DataTable = t_DataSetClone1.Tables("Details")
            Dim dt_tbl_DetailKit As DataTable = t_DataSetClone1.Tables("DetailKit")
            Dim dt_tbl_Master As DataTable = t_OrdersDataSet.Master
            l_ds.Tables("Details").Clear()

            Dim l_ItemNoExists As String = ""
            Dim l_InvNoExists As String = ""
            Dim l_ExitLoop As Boolean = False

            ' Rows are held as Object, so c_addon, c_typeorder and the other fields are reached by
            ' late binding. Kit lines get c_addon "*" and detail lines "", which keeps the two
            ' kinds distinguishable after the merge.
            If Main.f_IsThisCharPresent("RPFSIC", l_ProcCode) Then
                For Each row_Kit As Object In dt_tbl_DetailKit.Rows
                    row_Kit.c_addon = "*"
                    ' For every code except R, kit lines of type W or B get a zero shipped
                    ' quantity, while R keeps the loaded value.
                    If Main.f_IsThisCharPresent("PFCI", l_ProcCode) Then
                        If row_Kit.c_typeorder = "W" Or row_Kit.c_typeorder = "B" Then
                            row_Kit.c_qtyship = "0.00"
                        End If
                    End If
                Next
                For Each row_Detl As Object In dt_tbl_Details.Rows
                    row_Detl.c_addon = ""
                Next
                ' Except for I, a kit line is marked "Q" when no detail line has the same c_invno
                ' and a c_itemno equal to the kit's c_itemkey, and "Q" lines are dropped in the
                ' next pass. Each kit line scans every detail line, so the cost grows with kits
                ' times details.
                If Main.f_IsThisCharPresent("RPFSC", l_ProcCode) Then
                    For Each row_Kit As Object In dt_tbl_DetailKit.Rows
                        l_InvNoExists = row_Kit.c_invno
                        l_ItemNoExists = row_Kit.c_itemkey
                        l_ExitLoop = True
                        For Each row_Detl As Object In dt_tbl_Details.Rows
                            If row_Detl.c_invno = l_InvNoExists And
                                      row_Detl.c_itemno = l_ItemNoExists Then
                                l_ExitLoop = False
                                Exit For
                            End If
                        Next
                        If l_ExitLoop Then
                            row_Kit.c_typeorder = "Q"
                        End If
                    Next
                End If

                ' After the merge, kit lines sit in the Details table, and all later passes treat
                ' them like ordinary lines.
                dt_tbl_Details.Merge(dt_tbl_DetailKit)
            End If

            ' For I, any line whose c_invtkeyid differs from l_WIPType becomes "Q" and is excluded
            ' below.
            If l_ProcCode = "I" Then
                For Each row_Detl As Object In dt_tbl_Details.Rows
                    If Not row_Detl.c_invtkeyid = l_WIPType Then
                        row_Detl.c_typeorder = "Q"
                    End If
                Next
            End If

            If Main.f_IsThisCharPresent("IC", l_ProcCode) Then
                l_ProcCode = "P"
            End If

            l_DataExists = True
            ' l_Cnt counts every scanned line, not just imported ones, and it is the figure shown
            ' in the pass 2 and pass 3 progress messages.
            Dim l_Cnt As Integer = 0
            For Each row_Detl As Object In dt_tbl_Details.Rows
                l_Cnt += 1
                ' R and P drop lines typed "Q" or "R". With l_Skip "S" they keep types S and C,
                ' with "A" they keep everything and with "W" they keep W and B. Any other l_Skip
                ' imports nothing and ends in the "(1)" message.
                If l_ProcCode = "R" Or l_ProcCode = "P" Then
                    If Not row_Detl.c_typeorder = "Q" And
                        Not row_Detl.c_typeorder = "R" Then
                        If l_Skip = "S" And (row_Detl.c_typeorder = "S" Or
                                row_Detl.c_typeorder = "C") Then
                            dt_tbl_Print.ImportRow(row_Detl)
                            l_DataExists = False
                        End If
                        If l_Skip = "A" Then
                            dt_tbl_Print.ImportRow(row_Detl)
                            l_DataExists = False
                        End If
                        If l_Skip = "W" And (row_Detl.c_typeorder = "W" Or
                            row_Detl.c_typeorder = "B") Then
                            dt_tbl_Print.ImportRow(row_Detl)
                            l_DataExists = False
                        End If
                    End If
                Else
                    ' F, S and any other code also require the first three characters of
                    ' c_shipfrom to equal the company prefix; l_Skip keeps the same types as above.
                    If Not row_Detl.c_typeorder = "Q" And
                        Not row_Detl.c_typeorder = "R" And
                        Mid(row_Detl.c_shipfrom, 1, 3) = Mid(v_CompNo, 1, 3) Then
                        If l_Skip = "S" And (row_Detl.c_typeorder = "S" Or
                                row_Detl.c_typeorder = "C") Then
                            dt_tbl_Print.ImportRow(row_Detl)
                            l_DataExists = False
                        End If
                        If l_Skip = "A" Then
                            dt_tbl_Print.ImportRow(row_Detl)
                            l_DataExists = False
                        End If
                        If l_Skip = "W" And (row_Detl.c_typeorder = "W" Or
                            row_Detl.c_typeorder = "B") Then
                            dt_tbl_Print.ImportRow(row_Detl)
                            l_DataExists = False
                        End If
                    End If
                End If
            Next

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Each empty exit sets Main.p_PassValuesC(20, "1") and still raises
            ' LoadDataSetComplete, so the caller tells an empty result apart by that value and
            ' v_Msg. The prefixes (1), (2a), (2b) and (2c) name the pass that came up empty.
            If l_DataExists Then
                v_Msg = "(1) No Open WIP Items found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If

            l_DataExists = True
            l_Step = "2"
            lc_Option = "ProCess " & l_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Open WIP Data (Step " & Trim(l_Step) &
                        " of " & Trim(l_Steps) & " ) Record Cnt: " & l_Cnt.ToString("N0"))

            ' Replacing the Details rows with the print rows leaves only the pass 1 survivors,
            ' while dt_tbl_Print keeps its rows until pass 3 clears it.
            t_DataSetClone1.Tables("Details").Clear()
            dt_tbl_Details.Merge(dt_tbl_Print)
            l_Cnt = 0
            ' arr_InvNo collects each distinct order number once. It has 5001 elements, but only
            ' indexes 0 to 4999 are scanned or filled.
            Dim arr_InvNo(5000) As Object
            For Each row_Detl As Object In dt_tbl_Details.Rows
                ' Every line starts as "Skip" with route "NONE". Only lines whose order header is
                ' found below get c_class replaced by the ship-via value, so lines left at "Skip"
                ' are dropped in pass 3.
                row_Detl.c_class = "Skip"
                row_Detl.c_discdep = "NONE"
                l_Cnt += 1
                l_ExitLoop = True
                ' The scan checks all 5000 slots instead of stopping at the first empty one, and a
                ' new order number goes into the first empty slot. Once all 5000 slots are used,
                ' further order numbers are not recorded and their lines stay "Skip".
                For l_IdxScan As Integer = 0 To 4999
                    If Not ValidationUtilities.f_IsStringEmpty(arr_InvNo(l_IdxScan)) Then
                        If Trim(arr_InvNo(l_IdxScan)) = row_Detl.c_invno Then
                            l_ExitLoop = False
                            Exit For
                        End If
                    End If
                Next
                If l_ExitLoop Then
                    For l_IdxAssign As Integer = 0 To 4999
                        If ValidationUtilities.f_IsStringEmpty(arr_InvNo(l_IdxAssign)) Then
                            arr_InvNo(l_IdxAssign) = row_Detl.c_invno
                            Exit For
                        End If
                    Next
                End If
            Next

            Dim l_case_typeMast, l_sort_typeMast, l_ask_typeMast, l_ItemNoExists_typeMast As String
            l_case_typeMast = ""
            l_sort_typeMast = ""
            l_ask_typeMast = ""
            l_ItemNoExists_typeMast = ""
            ' One header fetch is made per distinct order number into t_OrdersDataSet.Master. Only
            ' header rows with that c_invno are matched against detail lines of the same order.
            For idx As Integer = 0 To 4999
                If Not ValidationUtilities.f_IsStringEmpty(arr_InvNo(idx)) Then
                    l_InvNoExists = Trim(arr_InvNo(idx))
                    Me.t_MasterTableAdapter.FillByInvNo(t_OrdersDataSet.Master, l_InvNoExists)
                    For Each row_Master As DataRow In dt_tbl_Master.Rows
                        If Not row_Master.Item("c_invno") = l_InvNoExists Then
                            Continue For
                        End If
                        For Each row_Detl As DataRow In dt_tbl_Details.Rows
                            If Not row_Detl.Item("c_invno") = l_InvNoExists Then
                                Continue For
                            End If
                            ' Any detail line that meets its header counts as data for the "(2a)"
                            ' test, even if a later filter drops it.
                            l_DataExists = False
                            ' c_discdep takes the trimmed route only when the header has a
                            ' non-null, non-empty one. Otherwise it stays "NONE", which the pass 4
                            ' T and F choices test for.
                            If Not IsDBNull(row_Master.Item("c_route")) Then
                                If Not ValidationUtilities.f_IsStringEmpty(row_Master.Item("c_route")) Then
                                    row_Detl.Item("c_discdep") = Trim(row_Master.Item("c_route"))
                                End If
                            End If
                            row_Detl.Item("c_class") = row_Master.Item("c_shipvia")

                            ' The three original comments are saved before c_comt1 and c_comt2 may
                            ' be overwritten below, because c_comt3 is rebuilt from these saved
                            ' values at the end.
                            l_case_typeMast = ""
                            l_sort_typeMast = ""
                            l_ask_typeMast = ""
                            If Not IsDBNull(row_Detl.Item("c_comt1")) Then l_case_typeMast = Trim(row_Detl.Item("c_comt1"))
                            If Not IsDBNull(row_Detl.Item("c_comt2")) Then l_sort_typeMast = Trim(row_Detl.Item("c_comt2"))
                            If Not IsDBNull(row_Detl.Item("c_comt3")) Then l_ask_typeMast = Trim(row_Detl.Item("c_comt3"))

                            ' The required date is copied into c_dteship, so the pass 3 date range
                            ' actually filters on the required date.
                            row_Detl.Item("c_dteship") = row_Detl.Item("c_dterequire")

                            ' R and S put the sort key into c_comt2 for Route or ShipVia. W and B
                            ' lines show the ordered quantity as shipped, except lines shipped
                            ' from another company with c_done2 True, which show c_spare3.
                            If l_ProcCode = "R" Or l_ProcCode = "S" Then
                                If l_SortBy = "Route" Then row_Detl.Item("c_comt2") = Trim(row_Detl.Item("c_discdep"))
                                If l_SortBy = "ShipVia" Then row_Detl.Item("c_comt2") = Trim(row_Master.Item("c_shipvia"))
                                If Main.f_IsThisCharPresent("WB", row_Detl.Item("c_typeorder")) Then
                                    row_Detl.Item("c_qtyship") = row_Detl.Item("c_qtyord")
                                    If Mid(row_Detl.Item("c_shipfrom"), 1, 3) <> Mid(v_CompNo, 1, 3) And row_Detl.Item("c_done2") = True Then
                                        row_Detl.Item("c_qtyship") = row_Detl.Item("c_spare3")
                                    End If
                                End If
                            End If

                            If l_ProcCode = "P" Then
                                If l_SortBy = "Route" Then row_Detl.Item("c_comt2") = Trim(row_Detl.Item("c_discdep"))
                                If l_SortBy = "ShipVia" Then row_Detl.Item("c_comt2") = Trim(row_Master.Item("c_shipvia"))
                            End If

                            ' F and S replace c_comt2 with the first of 50 v_cWarehouseCodes
                            ' entries whose first three characters equal c_warehouse. For S this
                            ' runs after the route or ship-via key above and overrides it on a
                            ' match, and with no match both comments keep their earlier values.
                            If l_ProcCode = "F" Or l_ProcCode = "S" Then
                                For l_Idx As Int16 = 0 To 49
                                    If Mid(v_cWarehouseCodes(l_Idx), 1, 3) = row_Detl.Item("c_warehouse") Then
                                        row_Detl.Item("c_comt2") = Trim(v_cWarehouseCodes(l_Idx))
                                        If l_ProcCode = "S" Then row_Detl.Item("c_comt1") = ""                 'reset Original case#
                                        If l_ProcCode = "F" Then row_Detl.Item("c_comt1") = row_Detl.Item("c_comt2")     'set original case# to mimic warehouse location
                                        Exit For
                                    End If
                                Next
                            End If
                            ' This must run before c_shipfrom is overwritten below, because it
                            ' reads the loaded value. For example, ship-from "001 " and warehouse
                            ' "002" give "001, 002".
                            If l_PrintCom = "C" Then row_Detl.Item("c_comt1") = Trim(row_Detl.Item("c_shipfrom")) & ", " & row_Detl.Item("c_warehouse")
                            If Main.f_IsThisCharPresent("FP", l_ProcCode) Then
                                row_Detl.Item("c_shipfrom") = ""
                            Else
                                l_ItemNoExists_typeMast = Trim(row_Master.Item("c_company")) & ", " & row_Master.Item("c_address")
                                row_Detl.Item("c_shipfrom") = Mid(l_ItemNoExists_typeMast, 1, 65)
                            End If

                            ' c_comt3 ends up holding whichever saved comment starts with
                            ' "Window". Because later assignments overwrite earlier ones, the
                            ' original c_comt3 wins over c_comt2, and c_comt2 over c_comt1. With
                            ' no match it stays empty.
                            row_Detl.Item("c_comt3") = ""
                            If Mid(l_case_typeMast, 1, 6) = "Window" Then row_Detl.Item("c_comt3") = l_case_typeMast
                            If Mid(l_sort_typeMast, 1, 6) = "Window" Then row_Detl.Item("c_comt3") = l_sort_typeMast
                            If Mid(l_ask_typeMast, 1, 6) = "Window" Then row_Detl.Item("c_comt3") = l_ask_typeMast

                        Next
                    Next
                End If
            Next

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If l_DataExists Then
                v_Msg = "(2a) No Open WIP Items found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If


            l_DataExists = True
            l_Step = "3"
            lc_Option = "ProCess " & l_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Filtering Open WIP (Step " & Trim(l_Step) &
                    " of " & Trim(l_Steps) & " ) Record Cnt: " & l_Cnt.ToString("N0"))

            ' The print table is emptied so pass 3 can refill it, and the Master table of
            ' t_DataSetClone1 is cleared as well.
            t_DataSetClone1.Tables("Master").Clear()
            l_ds.Tables("Details").Clear()
            Dim l_sOption As String = Trim(l_ItmCust)
            ' The search text works as a prefix, comparing only as many leading characters as it
            ' has. For example, "AB" gives lc_iCount 2, so item "AB123" matches and "A1234" does
            ' not.
            Dim lc_iCount As Int16 = Len(l_sOption)
            Dim l_FDtTm, l_TDtTm As DateTime
            ' The bounds come from Main.f_ReturnFilterDateTimes, called with True for the start
            ' and False for the end, and both comparisons below are inclusive.
            l_FDtTm = Main.f_ReturnFilterDateTimes(True, l_FromDate)
            l_TDtTm = Main.f_ReturnFilterDateTimes(False, l_ToDate)
            For Each row_se As Object In dt_tbl_Details.Rows
                ' Lines still marked "Skip" found no order header in pass 2 and are never
                ' imported.
                If Not Trim(row_se.c_class) = "Skip" Then
                    ' With no search text only the date range applies. Otherwise the compared
                    ' field depends on l_SortBy, and a sort key not listed below imports nothing.
                    If ValidationUtilities.f_IsStringEmpty(l_ItmCust) Then
                        If row_se.c_dteship >= l_FDtTm And
                                    row_se.c_dteship <= l_TDtTm Then
                            dt_tbl_Print.ImportRow(row_se)
                            l_DataExists = False
                        End If
                    Else
                        If l_SortBy = "Route" Then
                            If Mid(row_se.c_discdep, 1, lc_iCount) = l_sOption And
                                row_se.c_dteship >= l_FDtTm And
                                row_se.c_dteship <= l_TDtTm Then
                                dt_tbl_Print.ImportRow(row_se)
                                l_DataExists = False
                            End If
                        End If
                        If l_SortBy = "ItemNo" Then
                            If Mid(row_se.c_itemno, 1, lc_iCount) = l_sOption And
                                row_se.c_dteship >= l_FDtTm And
                                row_se.c_dteship <= l_TDtTm Then
                                dt_tbl_Print.ImportRow(row_se)
                                l_DataExists = False
                            End If
                        End If
                        ' ShipVia compares c_class, which pass 2 set to the header's c_shipvia,
                        ' not c_comt2, which F and S may have overwritten with a warehouse.
                        If l_SortBy = "ShipVia" Then
                            If Mid(row_se.c_class, 1, lc_iCount) = l_sOption And
                                row_se.c_dteship >= l_FDtTm And
                                row_se.c_dteship <= l_TDtTm Then
                                dt_tbl_Print.ImportRow(row_se)
                                l_DataExists = False
                            End If
                        End If
                        If l_SortBy = "CustNo" Then
                            If Mid(row_se.c_custno, 1, lc_iCount) = l_sOption And
                                row_se.c_dteship >= l_FDtTm And
                                row_se.c_dteship <= l_TDtTm Then
                                dt_tbl_Print.ImportRow(row_se)
                                l_DataExists = False
                            End If
                        End If
                        If l_SortBy = "Descrip" Then
                            If Mid(row_se.c_descrip, 1, lc_iCount) = l_sOption And
                                row_se.c_dteship >= l_FDtTm And
                                row_se.c_dteship <= l_TDtTm Then
                                dt_tbl_Print.ImportRow(row_se)
                                l_DataExists = False
                            End If
                        End If
                        If l_SortBy = "OrderNo" Then
                            If Mid(row_se.c_invno, 1, lc_iCount) = l_sOption And
                                row_se.c_dteship >= l_FDtTm And
                                row_se.c_dteship <= l_TDtTm Then
                                dt_tbl_Print.ImportRow(row_se)
                                l_DataExists = False
                            End If
                        End If
                    End If
                End If
            Next

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If l_DataExists Then
                v_Msg = "(2b) No Open WIP Items found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If

            l_DataExists = True
            l_Step = "4"
            lc_Option = "ProCess " & l_Step
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Data (Step " & Trim(l_Step) &
                    " of " & Trim(l_Steps) & " ) Record Cnt: " & l_Cnt.ToString("N0"))

            ' Details now holds only the pass 3 survivors, and the print table is emptied to
            ' receive the rows in grouped order.
            t_DataSetClone1.Tables("Details").Clear()
            dt_tbl_Details.Merge(dt_tbl_Print)
            l_ds.Tables("Details").Clear()
            ' l_Cntr ends as the row count plus one, so arr_SortItems always keeps an empty slot
            ' after the last distinct key, and the grouping loop takes the blank-key rows there
            ' and then stops.
            Dim l_Cntr As Integer = 0
            For Each row_Details As Object In dt_tbl_Details.Rows
                l_Cntr += 1
            Next
            l_Cntr += 1
            Dim arr_SortItems(l_Cntr) As Object
            For idx As Integer = 0 To l_Cntr - 1
                arr_SortItems(idx) = ""
            Next
            ' Distinct keys are recorded in first-seen order: each row walks the list until it
            ' finds its trimmed key or the first empty slot, where the key is stored. Route and
            ' ShipVia both read c_comt2, where pass 2 put the key.
            For Each row_Details As Object In dt_tbl_Details.Rows
                For l_Idx As Integer = 0 To l_Cntr - 1
                    If l_SortBy = "Route" Then
                        If ValidationUtilities.f_IsStringEmpty(arr_SortItems(l_Idx)) Then
                            arr_SortItems(l_Idx) = row_Details.c_comt2
                            Exit For
                        Else
                            If Trim(arr_SortItems(l_Idx)) = Trim(row_Details.c_comt2) Then
                                Exit For
                            Else
                                Continue For
                            End If
                        End If
                    End If
                    If l_SortBy = "ShipVia" Then
                        If ValidationUtilities.f_IsStringEmpty(arr_SortItems(l_Idx)) Then
                            arr_SortItems(l_Idx) = row_Details.c_comt2
                            Exit For
                        Else
                            If Trim(arr_SortItems(l_Idx)) = Trim(row_Details.c_comt2) Then
                                Exit For
                            Else
                                Continue For
                            End If
                        End If
                    End If
                    If l_SortBy = "ItemNo" Then
                        If ValidationUtilities.f_IsStringEmpty(arr_SortItems(l_Idx)) Then
                            arr_SortItems(l_Idx) = row_Details.c_itemno
                            Exit For
                        Else
                            If Trim(arr_SortItems(l_Idx)) = Trim(row_Details.c_itemno) Then
                                Exit For
                            Else
                                Continue For
                            End If
                        End If
                    End If
                    If l_SortBy = "Descrip" Then
                        If ValidationUtilities.f_IsStringEmpty(arr_SortItems(l_Idx)) Then
                            arr_SortItems(l_Idx) = row_Details.c_descrip
                            Exit For
                        Else
                            If Trim(arr_SortItems(l_Idx)) = Trim(row_Details.c_descrip) Then
                                Exit For
                            Else
                                Continue For
                            End If
                        End If
                    End If
                    If l_SortBy = "CustNo" Then
                        If ValidationUtilities.f_IsStringEmpty(arr_SortItems(l_Idx)) Then
                            arr_SortItems(l_Idx) = row_Details.c_custno
                            Exit For
                        Else
                            If Trim(arr_SortItems(l_Idx)) = Trim(row_Details.c_custno) Then
                                Exit For
                            Else
                                Continue For
                            End If
                        End If
                    End If
                    If l_SortBy = "OrderNo" Then
                        If ValidationUtilities.f_IsStringEmpty(arr_SortItems(l_Idx)) Then
                            arr_SortItems(l_Idx) = row_Details.c_invno
                            Exit For
                        Else
                            If Trim(arr_SortItems(l_Idx)) = Trim(row_Details.c_invno) Then
                                Exit For
                            Else
                                Continue For
                            End If
                        End If
                    End If
                Next
            Next
            Dim l_TempValue As String = ""
            Dim l_ExitLoop_Case As Boolean = False
            Dim l_BlankDone As Boolean = False
            ' Rows are imported one key at a time, so the output is grouped in order of first
            ' appearance, not sorted. For example, keys B, A, B give rows B, B, A.
            For l_Idx As Integer = 0 To l_Cntr - 1
                l_TempValue = Trim(arr_SortItems(l_Idx))
                If l_TempValue = "" Then
                    If l_BlankDone Then Exit For
                    l_BlankDone = True
                End If
                For Each row_Detl As Object In dt_tbl_Details.Rows
                    l_ExitLoop_Case = False
                    If l_SortBy = "Route" Then
                        If l_TempValue = Trim(row_Detl.c_comt2) Then l_ExitLoop_Case = True
                    End If
                    If l_SortBy = "ShipVia" Then
                        If l_TempValue = Trim(row_Detl.c_comt2) Then l_ExitLoop_Case = True
                    End If
                    If l_SortBy = "ItemNo" Then
                        If l_TempValue = Trim(row_Detl.c_itemno) Then l_ExitLoop_Case = True
                    End If
                    If l_SortBy = "Descrip" Then
                        If l_TempValue = Trim(row_Detl.c_descrip) Then l_ExitLoop_Case = True
                    End If
                    If l_SortBy = "CustNo" Then
                        If l_TempValue = Trim(row_Detl.c_custno) Then l_ExitLoop_Case = True
                    End If
                    If l_SortBy = "OrderNo" Then
                        If l_TempValue = Trim(row_Detl.c_invno) Then l_ExitLoop_Case = True
                    End If
                    ' l_Descrip selects by route. "B" keeps every row, "T" keeps only rows whose
                    ' c_discdep is still "NONE", and "F" keeps only rows with a route. Any other
                    ' value imports nothing and ends in the "(2c)" message.
                    If l_ExitLoop_Case Then
                        If l_Descrip = "B" Then
                            l_DataExists = False
                            dt_tbl_Print.ImportRow(row_Detl)
                        End If
                        If l_Descrip = "T" Then
                            If Trim(row_Detl.c_discdep) = "NONE" Then
                                l_DataExists = False
                                dt_tbl_Print.ImportRow(row_Detl)
                            End If
                        End If
                        If l_Descrip = "F" Then
                            If Not Trim(row_Detl.c_discdep) = "NONE" Then
                                l_DataExists = False
                                dt_tbl_Print.ImportRow(row_Detl)
                            End If
                        End If
                    End If
                Next
            Next
            If l_DataExists Then
                v_Msg = "(2c) No Open WIP Items found to report for Criteria given..."
                Main.p_PassValuesC(20, "1")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                Exit Sub
            End If

            ' The grouped rows replace Details, and this table is what LoadDataSetComplete hands
            ' back inside t_DataSetClone1.
            t_DataSetClone1.Tables("Details").Clear()
            dt_tbl_Details.Merge(dt_tbl_Print)
            l_ds.Tables("Details").Clear()

            ' A cancel here still discards the finished result, because only LoadDataSetCancel is
            ' raised.
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' "0" marks a filled result, as opposed to the "1" set on each empty exit.
            Main.p_PassValuesC(20, "0")
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' Only the stage name in lc_Option reaches the handler ("default", "Details",
            ' "DetailKit" or "ProCess" with the pass number), not the exception itself.
            RaiseEvent LoadDataSetError(lc_Option)
        End Try

    End Sub

#End Region

End Class
