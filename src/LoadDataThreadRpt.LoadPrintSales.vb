Imports EvmeRel.Main
Imports System.ComponentModel

Partial Public Class LoadDataThreadRpt
    Inherits Component

    ''' <summary>
    ''' Reads the report criteria from the f_ReturnValuesC slots, loads Master, Details and
    ''' DetailKit into t_DataSetClone1, then narrows them in four progress steps. Each run ends by
    ''' raising LoadDataSetCancel, LoadDataSetComplete or LoadDataSetError. Slot 20 of p_PassValuesC
    ''' is set to "1" when nothing matched and to "0" after a full run.
    ''' </summary>
    Private Sub LoadPrintSales()
        Dim LW_CompNo As String = Mid(v_CompNo, 1, 3)
        Dim LW_DataSet As DataSet
        Dim LW_LoadDataType As String = ""
        Dim LW_CustNo As String = ""
        Dim LW_ShipType As String = ""
        Dim LW_OrdrType As String = ""
        Dim LW_InvcType As String = ""
        Dim LW_DateFrom As DateTime = Date.Now
        Dim LW_DateThru As DateTime = Date.Now
        Dim LW_DeptCode As String = ""
        Dim LW_Warehouse As String = ""
        Dim LW_TerrCode As String = ""
        Dim LW_Tax As String = ""
        Dim LW_Route As String = ""
        Dim LW_Sort As String
        Dim LW_Totals As String = ""
        ' Criteria arrive by slot: 10 load type (tested for U and R), 11 department, 12 order
        ' types, 13 territory, 14 and 15 the ship date range, 16 route, 17 warehouse, 22 sort, 23
        ' customer or ship-to number, 24 invoice type and 25 totals code. The all-zero and ZZZ
        ' values tested later mean no filter on that field.
        LW_LoadDataType = Trim(f_ReturnValuesC(10, 1))
        LW_DeptCode = Trim(f_ReturnValuesC(11, 1))
        LW_OrdrType = Trim(f_ReturnValuesC(12, 1))
        LW_TerrCode = Trim(f_ReturnValuesC(13, 1))
        ' CDate throws on a date it cannot parse, and these lines sit before the Try, so a bad
        ' date slot raises no LoadDataSetError.
        LW_DateFrom = CDate(f_ReturnValuesC(14, 1))
        LW_DateThru = CDate(f_ReturnValuesC(15, 1))
        LW_Route = Trim(f_ReturnValuesC(16, 1))
        LW_Warehouse = Trim(f_ReturnValuesC(17, 1))
        LW_Sort = Trim(f_ReturnValuesC(22, 1))
        LW_CustNo = Trim(f_ReturnValuesC(23, 1))
        LW_InvcType = Trim(f_ReturnValuesC(24, 1))
        LW_Totals = Trim(f_ReturnValuesC(25, 1))
        ' LW_PostDate is the day before the adjusted start date, so a start of the 10th gives a
        ' post date of the 9th. It is the post date that limits the fill queries below.
        Dim LW_Date1 As Date = f_ReturnFilterDateTimes(True, LW_DateFrom)
        Dim LW_PostDate As Date = LW_Date1.AddDays(-1)
        Dim LW_DateBkwd1 As Date = LW_Date1.AddDays(-5)
        Dim LW_DateBkwd180 As Date = LW_Date1.AddDays(-180)
        Dim LW_DateBkwd5 As Date = LW_Date1.AddDays(-5)
        Dim LW_DateFore1 As Date
        Dim LW_DateFore2 As Date
        Dim LW_ItemNo As String
        Dim LW_StepNo As String
        Dim LW_TotSteps As String
        Dim LW_DataSetAct As Boolean
        '*******************************************************************************
        'Start of Load Dataset Process
        '*******************************************************************************
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
        Else
            ' LW_ItemNo names the current table or stage and is the only detail passed to
            ' LoadDataSetError, so new stages should set it too.
            LW_ItemNo = "default"
            Try
                '******************************************
                'Get order records to process...these are returned in memory (master tables)
                'use member references...merge in file table by it's definations
                '******************************************
                If t_DataTable1 Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                    LW_ItemNo = "Master"
                    ' U loads masters shipped since the post date and no longer open (not O). R also narrows by the customer
                    ' or ship-to number. If both letters are present, both fills run against the
                    ' same table.
                    If f_IsThisCharPresent("U", LW_LoadDataType) Then t_MasterTableAdapter.FillByPostDate(t_OrdersDataSet.Master, "O", LW_PostDate)
                    If f_IsThisCharPresent("R", LW_LoadDataType) Then t_MasterTableAdapter.FillByPostShipNo(t_OrdersDataSet.Master, LW_CustNo, LW_PostDate, "O")
                    t_DataSetClone1.Tables(LW_ItemNo).Clear()
                    t_DataSetClone1.Tables(LW_ItemNo).Merge(t_OrdersDataSet.Master)
                    t_OrdersDataSet.Master.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
                'Get order detail items
                If t_DataTable2 Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Orders Data....")
                    LW_ItemNo = "Details"
                    ' Detail lines are fetched with status P. DetailKit is filled by status alone,
                    ' with no date or customer limit, for both U and R.
                    If f_IsThisCharPresent("U", LW_LoadDataType) Then
                        t_DetailsTableAdapter.FillByPostDate(t_OrdersDataSet.Details, "P", LW_PostDate)
                        t_DetailKitTableAdapter.FillByStatOnly(t_OrdersDataSet.DetailKit, "P")
                    End If
                    If f_IsThisCharPresent("R", LW_LoadDataType) Then
                        t_DetailsTableAdapter.FillByPostShipNo(t_OrdersDataSet.Details, LW_CustNo, "P", LW_PostDate)
                        t_DetailKitTableAdapter.FillByStatOnly(t_OrdersDataSet.DetailKit, "P")
                    End If
                    t_DataSetClone1.Tables(LW_ItemNo).Clear()
                    t_DataSetClone1.Tables(LW_ItemNo).Merge(t_OrdersDataSet.Details)
                    t_OrdersDataSet.Details.Clear()
                    LW_ItemNo = "DetailKit"
                    t_DataSetClone1.Tables(LW_ItemNo).Clear()
                    t_DataSetClone1.Tables(LW_ItemNo).Merge(t_OrdersDataSet.DetailKit)
                    t_OrdersDataSet.DetailKit.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' The step numbers are strings joined into the progress text. The total stays at 4
                ' even when step 3 or the reprint work is skipped.
                LW_StepNo = "1"
                LW_TotSteps = "4"

                LW_ItemNo = "ProCess " & LW_StepNo
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Master Orders Data (Step " & Trim(LW_StepNo) & " of " & Trim(LW_TotSteps) & " )")
                'clear dataset tables
                LW_DataSetAct = True
                ' Clone copies only the schema, which gives empty tables for staging filtered
                ' rows, and LW_ImportDSMaster lives in this copy. The Details, DetailKit and
                ' Master references point at the loaded tables in t_DataSetClone1, so edits made
                ' through them change what the report receives.
                LW_DataSet = t_DataSetClone1.Clone
                LW_DataSet.Clear()
                Dim LW_ImportDSMaster As DataTable = LW_DataSet.Tables("Master")
                Dim LW_ImportDSDetails As DataTable = t_DataSetClone1.Tables("Details")
                Dim LW_ImportDSDetailKit As DataTable = t_DataSetClone1.Tables("DetailKit")
                Dim LW_DSDMaster As DataTable = t_DataSetClone1.Tables("Master")
                LW_DataSet.Tables("Master").Clear()
                Dim LW_DataLoaded As Integer = 0

                ' These are the from and thru dates passed through f_ReturnFilterDateTimes with
                ' True and False. Every ship-date test below and the reprint months use these
                ' bounds, not the raw slot dates.
                LW_DateFore1 = f_ReturnFilterDateTimes(True, LW_DateFrom)
                LW_DateFore2 = f_ReturnFilterDateTimes(False, LW_DateThru)

                '********************************************************************************************
                'Pre-Process data
                'set terr and dept to UNKNOWN if missing could cause the report to fail
                '********************************************************************************************
                For Each ldr As DataRow In LW_DSDMaster.Rows
                    ' A null or blank territory, department or tax code becomes UKN, and a blank
                    ' route becomes NONE. This runs before filtering, so such rows pass a field's
                    ' filter only when it holds its all-values code.
                    If IsDBNull(ldr("c_terrcode")) Then
                        ldr("c_terrcode") = "UKN"
                    ElseIf f_IsStringEmpty(ldr("c_terrcode")) Then
                        ldr("c_terrcode") = "UKN"
                    End If
                    If IsDBNull(ldr("c_deptcode")) Then
                        ldr("c_deptcode") = "UKN"
                    ElseIf f_IsStringEmpty(ldr("c_deptcode")) Then
                        ldr("c_deptcode") = "UKN"
                    End If
                    If IsDBNull(ldr("c_route")) Then
                        ldr("c_route") = "NONE"
                    ElseIf f_IsStringEmpty(ldr("c_route")) Then
                        ldr("c_route") = "NONE"
                    End If
                    If IsDBNull(ldr("c_taxcode")) Then
                        ldr("c_taxcode") = "UKN"
                    ElseIf f_IsStringEmpty(ldr("c_taxcode")) Then
                        ldr("c_taxcode") = "UKN"
                    End If
                Next
                '********************************************************************************************
                'Filter to that data involved in sales....order type, ship dates
                '********************************************************************************************
                For Each ldr As Object In LW_DSDMaster.Rows
                    If v_CancelLoadDataSet Then Exit For
                    If f_IsThisCharPresent("UR", LW_LoadDataType) Then
                        If ldr.c_dteship >= LW_DateFore1 And ldr.c_dteship <= LW_DateFore2 Then
                            LW_ImportDSMaster.ImportRow(ldr)
                            LW_DataSetAct = False
                            LW_DataLoaded += 1
                        End If
                    End If
                Next
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
                ' LW_DataSetAct stays True when no row was imported. This no-data exit still
                ' raises LoadDataSetComplete with the clone datasets, so the listener must read
                ' slot 20 ("1") and v_Msg to tell it from a full load.
                If LW_DataSetAct Then
                    v_Msg = "(2a) No Master Orders found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If

                LW_DataSetAct = True
                LW_StepNo = "2"
                LW_ItemNo = "ProCess " & LW_StepNo
                ' The count shown is LW_DataLoaded from the date pass, because the criteria pass
                ' below does not update it.
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Filtering Master Data (Step " & Trim(LW_StepNo) & " of " & Trim(LW_TotSteps) & " ) Record Cnt: " & LW_DataLoaded.ToString("N0"))
                '======================================================================================
                '-----------start of global filtering process-------------
                t_DataSetClone1.Tables("Master").Clear()
                ' LW_DSDMaster is the table cleared on the line above, so this merge leaves it
                ' holding only the date-matched rows. The staging table is then emptied for the
                ' next pass to refill.
                LW_DSDMaster.Merge(LW_ImportDSMaster)
                LW_DataSet.Tables("Master").Clear()
                LW_DataSetAct = True
                ' Each criterion has an all-values code: 000 for warehouse, territory and
                ' department, 00000 for route and 000000 for customer. For load type U the
                ' customer test uses c_custno, otherwise it uses c_shipno. For example, warehouse
                ' 000 and territory 020 with every other field at its all-values code keep only
                ' rows whose c_terrcode is 020.
                For Each ldr As Object In LW_DSDMaster.Rows
                    If v_CancelLoadDataSet Then Exit For
                    If f_IsThisCharPresent(LW_OrdrType, ldr.c_typeorder) Then
                        If LW_Warehouse = "000" Or LW_Warehouse = ldr.c_warehouse Then
                            If LW_TerrCode = "000" Or LW_TerrCode = ldr.c_terrcode Then
                                If LW_Route = "00000" Or LW_Route = ldr.c_route Then
                                    If LW_DeptCode = "000" Or LW_DeptCode = ldr.c_deptcode Then
                                        If f_IsThisCharPresent("U", LW_LoadDataType) Then
                                            If LW_CustNo = "000000" Or LW_CustNo = ldr.c_custno Then
                                                LW_ImportDSMaster.ImportRow(ldr)
                                                LW_DataSetAct = False
                                            End If
                                        Else 'Type must be r
                                            If LW_CustNo = "000000" Or LW_CustNo = ldr.c_shipno Then
                                                LW_ImportDSMaster.ImportRow(ldr)
                                                LW_DataSetAct = False
                                            End If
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

                If LW_DataSetAct Then
                    v_Msg = "(2b) No Master Orders found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If

                LW_DataSetAct = True
                LW_StepNo = "3"
                LW_ItemNo = "ProCess " & LW_StepNo
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Detail Orders Data (Step " & Trim(LW_StepNo) & " of " & Trim(LW_TotSteps) & " ) Record Cnt: " & LW_DataLoaded.ToString("N0"))
                ' Master in t_DataSetClone1 now holds only the rows that passed every criterion.
                ' The detail matching below reads them through LW_DSDMaster.
                t_DataSetClone1.Tables("Master").Clear()
                LW_DSDMaster.Merge(LW_ImportDSMaster)

                '========================================================================================
                '========================================================================================
                'inserted 6/11/2021
                If f_IsThisCharPresent("UR", LW_LoadDataType) Then
                    ' Detail processing runs only when the load type has U or R. Otherwise Details
                    ' and DetailKit reach the report exactly as loaded.
                    Dim LW_KitsPreset As Boolean = False
                    '========================================================================================
                    'Remove all kit parents and insert kit components into details
                    '========================================================================================
                    For Each ldr As Object In LW_ImportDSDetailKit.Rows
                        ' Kit component rows are tagged with c_addon "*" and ordinary detail lines
                        ' with an empty c_addon, so the two stay distinguishable after the merge.
                        ' All rows start at status D.
                        ldr.c_addon = "*"
                        ldr.c_statcode = "D"
                        LW_KitsPreset = True
                    Next
                    For Each ldr As Object In LW_ImportDSDetails.Rows
                        ldr.c_addon = ""
                        ldr.c_statcode = "D"
                    Next
                    'merge in kit/components into details
                    Dim LW_InvoiceNumberS As String = ""
                    ' The merge runs only when DetailKit had rows. Where a primary key exists,
                    ' Merge matches on it, so a kit row with the same key as a detail line
                    ' overwrites that line's values.
                    If LW_KitsPreset Then
                        LW_ImportDSDetails.Merge(LW_ImportDSDetailKit)
                    End If
                    '========================================================================================
                    'Validate each invoiced order to ensure it has not been duplicated as unposted
                    '========================================================================================
                    LW_DataSetAct = True
                    ' Each detail line searches the filtered masters for its c_invno. The first
                    ' match sets status O and copies the master's c_company into c_comt1. Lines
                    ' with no match keep status D and are dropped in the next loop. The scan is
                    ' nested, so its cost grows with the number of details times masters.
                    For Each ldr As Object In LW_ImportDSDetails.Rows
                        If v_CancelLoadDataSet Then Exit For
                        LW_InvoiceNumberS = ldr.c_invno
                        For Each orderfind As Object In LW_DSDMaster.Rows
                            If orderfind.c_invno = LW_InvoiceNumberS Then
                                ldr.c_statcode = "O"
                                ldr.c_comt1 = orderfind.c_company
                                LW_DataSetAct = False
                                Exit For
                            End If
                        Next
                    Next
                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If
                    ' Message (2c) means no detail line belongs to any master that survived
                    ' filtering.
                    If LW_DataSetAct Then
                        v_Msg = "(2c) No Detail Order Items found to report for Criteria given..."
                        p_PassValuesC(20, "1")
                        RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                        Exit Sub
                    End If
                    '========================================================================================
                    'Validate each invoiced order has not been duplicated as unposted
                    '========================================================================================
                    LW_ImportDSMaster = LW_DataSet.Tables("Details")
                    LW_DataSet.Tables("Details").Clear()
                    LW_DataLoaded = 0
                    ' LW_Inventory is the table that FillByKeyID fills below, so each lookup's
                    ' rows are read through this reference.
                    Dim LW_Inventory As DataTable = t_InventoryDataSet.Inventory
                    Dim LW_VendorNo As String = ""
                    Dim LW_Catalog As String = ""
                    Dim LW_CatalogN As String = ""

                    For Each ldr As Object In LW_ImportDSDetails.Rows
                        If v_CancelLoadDataSet Then Exit For
                        LW_ItemNo = "ProCess 3a" 'c_invtkeyid 4-2
                        ' These are the per-line defaults. When the lookup is skipped or finds no
                        ' match, c_discid3 becomes NOINFONOINFO, c_comt2 becomes NOINFO and
                        ' c_location becomes NOI.
                        LW_VendorNo = "NOINFO"
                        LW_Catalog = "NOINFO"
                        LW_CatalogN = "NOINFO"
                        '-----------------------------------------------------------------
                        If ldr.c_statcode = "O" Then
                            ' The date window is tested again on the line's own c_dteship, so a
                            ' line can be dropped even though its master was kept.
                            If ldr.c_dteship >= LW_DateFore1 And ldr.c_dteship <= LW_DateFore2 Then
                                LW_ItemNo = "ProCess 3b" 'c_invtkeyid 4-2
                                ' The inventory lookup runs only when a totals code, an invoice
                                ' type or sort C was requested. With 000000, ZZZ and another sort,
                                ' the NOINFO defaults stay, and every dated, matched line passes
                                ' both tests below.
                                If LW_Totals <> "000000" Or LW_InvcType <> "ZZZ" Or LW_Sort = "C" Then
                                    ' During the lookup the stage label becomes the totals and
                                    ' invoice type criteria, for example 123456 - ZZZ, and that is
                                    ' what an error here reports.
                                    LW_ItemNo = LW_Totals & " - " & LW_InvcType
                                    t_InventoryTableAdapter.FillByKeyID(t_InventoryDataSet.Inventory, (ldr.c_invtkeyid))
                                    For Each trow As Object In LW_Inventory.Rows
                                        ' Only rows whose c_keyid equals the line's key are used,
                                        ' and if several match the last one wins. A value of ZNULL
                                        ' in c_vendno leaves the vendor part at NOINFO, and ZNULL
                                        ' in c_catalog leaves both catalog values at NOINFO.
                                        If trow.c_keyid = ldr.c_invtkeyid Then
                                            If Trim(trow.c_vendno) <> "ZNULL" Then LW_VendorNo = Mid(trow.c_vendno, 1, 6)
                                            If Trim(trow.c_catalog) <> "ZNULL" Then
                                                LW_Catalog = Mid(trow.c_catalog, 1, 6)
                                                LW_CatalogN = Trim(trow.c_catalog)
                                            End If
                                        End If
                                    Next
                                End If
                                LW_ItemNo = "ProCess 3c" 'c_invtkeyid 4-2
                                ' c_discid3 joins the first six characters of vendor and catalog,
                                ' and c_location takes the first three of the catalog. For
                                ' example, vendor VND001 and catalog 300ABCDEF give c_discid3
                                ' VND001300ABC, c_comt2 300ABCDEF and c_location 300. Step 4 then
                                ' sums that line as location 300.
                                ldr.c_discid3 = LW_VendorNo + LW_Catalog
                                ldr.c_comt2 = LW_CatalogN
                                ldr.c_location = Mid(LW_Catalog, 1, 3)
                                '==============================================================
                                If LW_Totals = "000000" Or LW_Totals = Mid(ldr.c_discid3, 1, 6) Then
                                    If LW_InvcType = "ZZZ" Or LW_InvcType = Mid(ldr.c_discid3, 7, 6) Or LW_InvcType = Mid(ldr.c_discid3, 7, 3) Then
                                        LW_ImportDSMaster.ImportRow(ldr)
                                        LW_DataSetAct = False
                                        LW_DataLoaded += 1
                                        '    ---------------------------------------
                                    End If
                                End If
                            End If
                        End If
                    Next
                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If
                    ' Message (2d) means some lines matched masters, but none passed the date,
                    ' totals or invoice type tests.
                    If LW_DataSetAct Then
                        v_Msg = "(2d) No Detail Order Items found to report for Criteria given..."
                        p_PassValuesC(20, "1")
                        RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                        Exit Sub
                    End If
                    ' Details in t_DataSetClone1 is the LW_ImportDSDetails table, so clearing it
                    ' and then merging replaces every loaded line with only the kept ones, kit
                    ' components included.
                    t_DataSetClone1.Tables("Details").Clear()
                    LW_ImportDSDetails.Merge(LW_ImportDSMaster)
                End If
                LW_DataSetAct = True
                LW_StepNo = "4"
                LW_ItemNo = "ProCess " & LW_StepNo
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sorting Final Data (Step " & Trim(LW_StepNo) & " of " & Trim(LW_TotSteps) & " ) Record Cnt: " & LW_DataLoaded.ToString("N0"))
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                Else
                    ' Reprints replace the kept lines with a monthly schedule of up to twelve
                    ' rows. A load type without R keeps the line detail.
                    If f_IsThisCharPresent("R", LW_LoadDataType) Then
                        '========================================================================================
                        'generate 1 pg of reprint schedule drop down 12 pds each pd totaltax/totalsale
                        '1. sort all data by date ship
                        LW_ImportDSMaster = LW_DataSet.Tables("Details")
                        Dim LW_RePrintDateA As DateTime = Date.Now
                        Dim LW_RePrintDateB As DateTime = Date.Now
                        Dim LW_RePrintCounter As Int16 = 0
                        Dim LW_Total As New Decimal
                        LW_DataSet.Tables("Details").Clear()
                        'build 12 blank schedules
                        '-----add dates
                        LW_ItemNo = "ProCess 4a" 'c_invtkeyid 4-2
                        ' The first twelve kept lines serve as templates. Each copy gets
                        ' LW_DateFore1 plus the counter in months as its ship date, and all its
                        ' amount columns are zeroed. With fewer lines, the schedule has fewer
                        ' months. For example, with LW_DateFore1 on 15 Jan and three lines, the
                        ' rows are dated 15 Jan, 15 Feb and 15 Mar.
                        For Each Sales As Object In LW_ImportDSDetails.Rows
                            If v_CancelLoadDataSet Then Exit For
                            LW_RePrintDateA = LW_DateFore1.AddMonths(LW_RePrintCounter)
                            ' The template's ship date and subtotal are saved and restored after
                            ' ImportRow, so the source lines keep their values for the totals
                            ' pass. TryParse yields 0 for an unparsable subtotal, so that line's
                            ' subtotal is rewritten as 0.00.
                            LW_RePrintDateB = Sales.c_dteship
                            Decimal.TryParse(Sales.c_subtotal, LW_Total)
                            Sales.c_dteship = LW_RePrintDateA
                            Sales.c_aloc = "0.00"
                            Sales.c_aloc2 = "0.00"
                            Sales.c_aloc3 = "0.00"
                            Sales.c_runitprice = "0.00"
                            Sales.c_funitprice = "0.00"
                            Sales.c_totprice = "0.00"
                            Sales.c_subtotal = "0.00"
                            Sales.c_sltax = "0.00"
                            Sales.c_totsale = "0.00"
                            Sales.c_taxable = "0.00"
                            LW_ImportDSMaster.ImportRow(Sales)
                            Sales.c_dteship = LW_RePrintDateB
                            Sales.c_subtotal = LW_Total.ToString("N2")
                            LW_RePrintCounter += 1
                            If LW_RePrintCounter >= 12 Then Exit For
                        Next
                        '-----add totals
                        Dim LW_StartD As DateTime = Date.Now
                        Dim LW_EndD As DateTime = Date.Now
                        ' These are ten running totals, one per location code from 000 to 900, and
                        ' they are reset for each schedule row.
                        Dim LW_LineTotal, LW_InvTotal000, LW_InvTotal100 As New Decimal
                        Dim LW_InvTotal200, LW_InvTotal300, LW_InvTotal400 As New Decimal
                        Dim LW_InvTotal500, LW_InvTotal600, LW_InvTotal700 As New Decimal
                        Dim LW_InvTotal800, LW_InvTotal900 As New Decimal

                        For Each Sales As Object In LW_ImportDSMaster.Rows
                            LW_ItemNo = "ProCess 4b" 'c_invtkeyid 4-2
                            ' Each schedule row covers one month from its own date. The start
                            ' bound comes from its ship date, and the end bound is one month later
                            ' less a day. Both bounds pass through f_ReturnFilterDateTimes. For
                            ' example, a row dated 15 Feb covers 15 Feb to 14 Mar.
                            LW_StartD = f_ReturnFilterDateTimes(True, Sales.c_dteship)
                            LW_EndD = LW_StartD.AddMonths(1)
                            LW_EndD = LW_EndD.AddDays(-1)
                            LW_EndD = f_ReturnFilterDateTimes(False, LW_EndD)
                            LW_InvTotal000 = 0
                            LW_InvTotal100 = 0
                            LW_InvTotal200 = 0
                            LW_InvTotal300 = 0
                            LW_InvTotal400 = 0
                            LW_InvTotal500 = 0
                            LW_InvTotal600 = 0
                            LW_InvTotal700 = 0
                            LW_InvTotal800 = 0
                            LW_InvTotal900 = 0
                            ' Every kept line is scanned for every schedule row, and c_subtotal is
                            ' summed by trimmed c_location. Lines with any other location, such as
                            ' NOI, are counted in no column.
                            For Each orderfind As Object In LW_ImportDSDetails.Rows
                                If v_CancelLoadDataSet Then Exit For
                                LW_ItemNo = "ProCess 4c" 'c_invtkeyid 4-2
                                If orderfind.c_dteship >= LW_StartD And orderfind.c_dteship <= LW_EndD Then
                                    Decimal.TryParse(orderfind.c_subtotal, LW_LineTotal)
                                    If Trim(orderfind.c_location) = "000" Then
                                        LW_InvTotal000 = LW_InvTotal000 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "100" Then
                                        LW_InvTotal100 = LW_InvTotal100 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "200" Then
                                        LW_InvTotal200 = LW_InvTotal200 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "300" Then
                                        LW_InvTotal300 = LW_InvTotal300 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "400" Then
                                        LW_InvTotal400 = LW_InvTotal400 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "500" Then
                                        LW_InvTotal500 = LW_InvTotal500 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "600" Then
                                        LW_InvTotal600 = LW_InvTotal600 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "700" Then
                                        LW_InvTotal700 = LW_InvTotal700 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "800" Then
                                        LW_InvTotal800 = LW_InvTotal800 + LW_LineTotal
                                    End If
                                    If Trim(orderfind.c_location) = "900" Then
                                        LW_InvTotal900 = LW_InvTotal900 + LW_LineTotal
                                    End If
                                End If
                            Next
                            ' The amount columns are reused as location buckets: c_aloc 000,
                            ' c_aloc2 100, c_aloc3 200, c_runitprice 300, c_funitprice 400,
                            ' c_totprice 500, c_subtotal 600, c_sltax 700, c_totsale 800 and
                            ' c_taxable 900, each formatted N2. The report layout has to read them
                            ' with this mapping.
                            Sales.c_aloc = LW_InvTotal000.ToString("N2")
                            Sales.c_aloc2 = LW_InvTotal100.ToString("N2")
                            Sales.c_aloc3 = LW_InvTotal200.ToString("N2")
                            Sales.c_runitprice = LW_InvTotal300.ToString("N2")
                            Sales.c_funitprice = LW_InvTotal400.ToString("N2")
                            Sales.c_totprice = LW_InvTotal500.ToString("N2")
                            Sales.c_subtotal = LW_InvTotal600.ToString("N2")
                            Sales.c_sltax = LW_InvTotal700.ToString("N2")
                            Sales.c_totsale = LW_InvTotal800.ToString("N2")
                            Sales.c_taxable = LW_InvTotal900.ToString("N2")
                        Next
                        If v_CancelLoadDataSet Then
                            RaiseEvent LoadDataSetCancel()
                            Exit Sub
                        End If
                        ' For reprints, Details ends up holding only the schedule rows, and the
                        ' individual lines are gone from the output.
                        t_DataSetClone1.Tables("Details").Clear()
                        LW_ImportDSDetails.Merge(LW_ImportDSMaster)
                    End If

                End If

                ' Slot 20 is set to 0 only on this path, which also covers load types with neither
                ' U nor R.
                p_PassValuesC(20, "0")
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
            Catch ex As Exception
                ' Any exception inside the Try ends here, including one thrown by a handler of an
                ' event raised within it. Only the stage label is passed on, not the exception
                ' itself.
                RaiseEvent LoadDataSetError(LW_ItemNo)
            End Try
        End If

    End Sub


End Class
