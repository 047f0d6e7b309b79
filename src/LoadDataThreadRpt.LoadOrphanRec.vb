Imports System.ComponentModel

Partial Public Class LoadDataThreadRpt
    Inherits Component

    ''' <summary>
    ''' Fills each enabled group of typed tables from its table adapter and copies each one into the
    ''' matching working dataset (t_DataSetClone1 to 4). It then runs sixteen fixed steps over those
    ''' copies. Each step takes a parent table and a child table, looks for a parent row with the
    ''' same key for every child row, and writes the marker "DELETE" into a column of any child row
    ''' that has none. Progress, cancellation, completion and failure all reach the caller only
    ''' through events, so the caller must handle them to learn the outcome.
    ''' </summary>
    Private Sub LoadOrphanRec()
        ' This call comes before the first cancellation check, so it runs even when a cancel is
        ' already pending.
        Call Main.f_ReturnValuesC(12, 1)

        ' Names the step in progress so the Catch can report it. Because the Try covers every load
        ' and check, this label is the only hint the error handler gets about where a failure
        ' happened.
        Dim t_ErrProcess As String

        ' A cancel raised before the work starts leaves every clone untouched; LoadDataSetCancel
        ' is raised and LoadDataSetComplete never fires.
        If v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        ' Stays "default" only if something throws before the first step assigns a label, for
        ' example a handler of an event raised earlier in the Try.
        t_ErrProcess = "default"

        ' Any exception inside, including one thrown by a handler of UpdProgressBar, ends the
        ' method with LoadDataSetError instead of LoadDataSetComplete. Clones that were already
        ' loaded or marked stay as they are.
        Try
            ' RecKey holds the child's key value for the step in progress; it is assigned from a
            ' row item, so a DBNull key raises an InvalidCastException that lands in the Catch.
            Dim RecKey As String
            Dim MatchFound As Boolean
            ' CurProcess and MaxProcess are strings used only to build the progress text and the
            ' error label. FindRecKey only carries a table name into the sort assignments.
            Dim CurProcess, MaxProcess, FindRecKey, Caller As String
            ' In every step below, dtSource is the parent table that is searched and dtSource2 is
            ' the child table whose rows may be marked.
            Dim dtSource, dtSource2 As DataTable

            ' Each t_DataTableN flag gates loading one clone independently. When a flag is False,
            ' its clone keeps whatever it already held, and the steps below still read and mark
            ' that content.
            If t_DataTable1 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                ' The label doubles as the clone table name in the next lines, so it must match a
                ' table in t_DataSetClone1 exactly. If no table has that name, Tables returns
                ' Nothing and the Clear throws, which reports this label as the failing step.
                t_ErrProcess = "Inventory"
                ' The typed dataset table serves only as a staging buffer for the adapter; the
                ' data that the steps use lives in the clone.
                t_InventoryTableAdapter.Fill(t_InventoryDataSet.Inventory)
                ' Clearing before the merge makes the clone hold exactly this load. Otherwise rows
                ' removed at the source would linger, and without a primary key Merge would append
                ' a second copy of every row.
                t_DataSetClone1.Tables(t_ErrProcess).Clear()
                t_DataSetClone1.Tables(t_ErrProcess).Merge(t_InventoryDataSet.Inventory)
                ' Emptying the staging table leaves only one in-memory copy, in the clone, and
                ' means the next Fill into it starts from no rows.
                t_InventoryDataSet.Inventory.Clear()
                ' A cancel is honoured only between tables. Tables already merged stay in the
                ' clone, and the rest keep their earlier content.
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " BOM/Kit Data....")
                ' BomKit rows are the children checked against Inventory in step 1.
                t_ErrProcess = "BomKit"
                t_BomKitTableAdapter.Fill(t_InventoryDataSet.BomKit)
                t_DataSetClone1.Tables(t_ErrProcess).Clear()
                t_DataSetClone1.Tables(t_ErrProcess).Merge(t_InventoryDataSet.BomKit)
                t_InventoryDataSet.BomKit.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master PO Orders Data....")
                ' The same label "Master" is also used for the orders dataset below, so an error
                ' reporting "Master" does not tell which of the two loads failed.
                t_ErrProcess = "Master"
                t_poMasterTableAdapter.Fill(t_InventoryDataSet.Master)
                t_DataSetClone1.Tables(t_ErrProcess).Clear()
                t_DataSetClone1.Tables(t_ErrProcess).Merge(t_InventoryDataSet.Master)
                t_InventoryDataSet.Master.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail PO Orders Data....")
                ' "Details" is likewise shared with the orders dataset; this table is checked
                ' against this clone's Master in step 14.
                t_ErrProcess = "Details"
                t_poDetailsTableAdapter.Fill(t_InventoryDataSet.Details)
                t_DataSetClone1.Tables(t_ErrProcess).Clear()
                t_DataSetClone1.Tables(t_ErrProcess).Merge(t_InventoryDataSet.Details)
                t_InventoryDataSet.Details.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Adjustments Data....")
                ' Adjust rows are checked against Inventory in step 15 on both item number and
                ' warehouse.
                t_ErrProcess = "Adjust"
                t_AdjustTableAdapter.Fill(t_InventoryDataSet.Adjust)
                t_DataSetClone1.Tables(t_ErrProcess).Clear()
                t_DataSetClone1.Tables(t_ErrProcess).Merge(t_InventoryDataSet.Adjust)
                t_InventoryDataSet.Adjust.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Vendor Data....")
                ' Vendor is the parent for two steps: step 4 in this clone and step 8, which
                ' checks apMaster in t_DataSetClone4.
                t_ErrProcess = "Vendor"
                t_VendorTableAdapter.Fill(t_InventoryDataSet.Vendor)
                t_DataSetClone1.Tables(t_ErrProcess).Clear()
                t_DataSetClone1.Tables(t_ErrProcess).Merge(t_InventoryDataSet.Vendor)
                t_InventoryDataSet.Vendor.Clear()
            End If

            ' The last table in the group above has no check of its own, so this check is what
            ' honours a cancel raised while Vendor loaded.
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Orders tables go into t_DataSetClone2. Their parent for steps 2, 3 and 5 is Billing
            ' in t_DataSetClone3, so the results of those steps depend on the customer group being
            ' loaded now or earlier.
            If t_DataTable2 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                t_ErrProcess = "Master"
                t_MasterTableAdapter.Fill(t_OrdersDataSet.Master)
                t_DataSetClone2.Tables(t_ErrProcess).Clear()
                t_DataSetClone2.Tables(t_ErrProcess).Merge(t_OrdersDataSet.Master)
                t_OrdersDataSet.Master.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Orders Data....")
                t_ErrProcess = "Details"
                t_DetailsTableAdapter.Fill(t_OrdersDataSet.Details)
                t_DataSetClone2.Tables(t_ErrProcess).Clear()
                t_DataSetClone2.Tables(t_ErrProcess).Merge(t_OrdersDataSet.Details)
                t_OrdersDataSet.Details.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " DetailKit Orders Data....")
                ' DetailKit is the child checked in step 13 against Details, which step 12 marks
                ' first.
                t_ErrProcess = "DetailKit"
                t_DetailKitTableAdapter.Fill(t_OrdersDataSet.DetailKit)
                t_DataSetClone2.Tables(t_ErrProcess).Clear()
                t_DataSetClone2.Tables(t_ErrProcess).Merge(t_OrdersDataSet.DetailKit)
                t_OrdersDataSet.DetailKit.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Invoice Orders Data....")
                t_ErrProcess = "Invoice"
                t_InvoiceTableAdapter.Fill(t_OrdersDataSet.Invoice)
                t_DataSetClone2.Tables(t_ErrProcess).Clear()
                t_DataSetClone2.Tables(t_ErrProcess).Merge(t_OrdersDataSet.Invoice)
                t_OrdersDataSet.Invoice.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payments Data....")
                ' Payment is both a child, in step 5, and a parent, in step 7, for Distribution.
                t_ErrProcess = "Payment"
                t_PaymentTableAdapter.Fill(t_OrdersDataSet.Payment)
                t_DataSetClone2.Tables(t_ErrProcess).Clear()
                t_DataSetClone2.Tables(t_ErrProcess).Merge(t_OrdersDataSet.Payment)
                t_OrdersDataSet.Payment.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Distribution Data....")
                t_ErrProcess = "Distribution"
                t_DistributionTableAdapter.Fill(t_OrdersDataSet.Distribution)
                t_DataSetClone2.Tables(t_ErrProcess).Clear()
                t_DataSetClone2.Tables(t_ErrProcess).Merge(t_OrdersDataSet.Distribution)
                t_OrdersDataSet.Distribution.Clear()
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Customer tables go into t_DataSetClone3. Billing here is the parent for most of the
            ' customer-keyed steps.
            If t_DataTable3 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Customer Billing Data....")
                t_ErrProcess = "Billing"
                t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)
                t_DataSetClone3.Tables(t_ErrProcess).Clear()
                t_DataSetClone3.Tables(t_ErrProcess).Merge(t_CustomerDataSet.Billing)
                t_CustomerDataSet.Billing.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Customer ShipTo Data....")
                t_ErrProcess = "ShipTo"
                t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)
                t_DataSetClone3.Tables(t_ErrProcess).Clear()
                t_DataSetClone3.Tables(t_ErrProcess).Merge(t_CustomerDataSet.ShipTo)
                t_CustomerDataSet.ShipTo.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Customer Discounts Data....")
                t_ErrProcess = "Discount"
                t_DiscountTableAdapter.Fill(t_CustomerDataSet.Discount)
                t_DataSetClone3.Tables(t_ErrProcess).Clear()
                t_DataSetClone3.Tables(t_ErrProcess).Merge(t_CustomerDataSet.Discount)
                t_CustomerDataSet.Discount.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Customer Credit Card Data....")
                t_ErrProcess = "CreditCard"
                t_CreditCardTableAdapter.Fill(t_CustomerDataSet.CreditCard)
                t_DataSetClone3.Tables(t_ErrProcess).Clear()
                t_DataSetClone3.Tables(t_ErrProcess).Merge(t_CustomerDataSet.CreditCard)
                t_CustomerDataSet.CreditCard.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Customer AR-History Data....")
                ' History is the child checked against Billing in step 11.
                t_ErrProcess = "History"
                t_HistoryTableAdapter.Fill(t_CustomerDataSet.History)
                t_DataSetClone3.Tables(t_ErrProcess).Clear()
                t_DataSetClone3.Tables(t_ErrProcess).Merge(t_CustomerDataSet.History)
                t_CustomerDataSet.History.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Systen Discounts Data....")
                ' SysDisc is searched in step 10 in place of Billing for the special discount
                ' keys.
                t_ErrProcess = "SysDisc"
                t_SysDiscTableAdapter.Fill(t_CustomerDataSet.SysDisc)
                t_DataSetClone3.Tables(t_ErrProcess).Clear()
                t_DataSetClone3.Tables(t_ErrProcess).Merge(t_CustomerDataSet.SysDisc)
                t_CustomerDataSet.SysDisc.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
            End If

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Payables tables go into t_DataSetClone4. apMaster depends on Vendor from the
            ' inventory group (step 8), and apDistribution depends on apRegister from this group
            ' (step 16).
            If t_DataTable4 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Checking Account Register Data....")
                t_ErrProcess = "apRegister"
                t_apRegisterTableAdapter.Fill(t_GeneralDataSet.apRegister)
                t_DataSetClone4.Tables(t_ErrProcess).Clear()
                t_DataSetClone4.Tables(t_ErrProcess).Merge(t_GeneralDataSet.apRegister)
                t_GeneralDataSet.apRegister.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Accounts Payable Master Data....")
                t_ErrProcess = "apMaster"
                t_apMasterTableAdapter.Fill(t_GeneralDataSet.apMaster)
                t_DataSetClone4.Tables(t_ErrProcess).Clear()
                t_DataSetClone4.Tables(t_ErrProcess).Merge(t_GeneralDataSet.apMaster)
                t_GeneralDataSet.apMaster.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Distribution Data....")
                t_ErrProcess = "apDistribution"
                t_apDistributionTableAdapter.Fill(t_GeneralDataSet.apDistribution)
                t_DataSetClone4.Tables(t_ErrProcess).Clear()
                t_DataSetClone4.Tables(t_ErrProcess).Merge(t_GeneralDataSet.apDistribution)
                t_GeneralDataSet.apDistribution.Clear()
                If v_CancelLoadDataSet = True Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
            End If

            ' Last point where a cancel stops the method with every enabled table loaded and
            ' nothing marked yet.
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' These values reset the shared locals before the steps. Each step reuses RecKey,
            ' MatchFound, dtSource and dtSource2 and overwrites them.
            RecKey = ""
            MatchFound = False
            CurProcess = "1"
            ' Must equal the number of steps below, because it is shown as the total in every
            ' progress message, as in "Step 1 of 16".
            MaxProcess = "16"
            FindRecKey = ""
            Caller = ""

            'Loop thru Child Records

            t_ErrProcess = "ProCess " & CurProcess
            ' Builds text such as "Processing X BOM / Kit Master (Step 1 of 16 )", where X is
            ' t_ThisForm. Trim has no effect on these fixed values.
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " BOM / Kit Master (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 1 uses Inventory as the parent, matched on c_keyid, and BomKit as the child,
            ' keyed by c_invtkeyid.
            dtSource = t_DataSetClone1.Tables("Inventory")
            dtSource2 = t_DataSetClone1.Tables("BomKit")

            'Set sort order for comparison

            FindRecKey = "Inventory"
            ' The sort applies only to each table's DefaultView. The loops below walk Rows in
            ' table order, so the search is a linear scan either way.
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_keyid"
            FindRecKey = "BomKit"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_invtkeyid"

            ' Caller is always "dgd" when the comparison below runs, so the only child rows
            ' skipped there are those whose key equals "dgd". Such rows are never searched and
            ' never marked.
            Caller = "dgd"
            ' The nested scan costs up to child rows times parent rows. For example, 5,000 kits
            ' against 2,000 items means up to 10 million comparisons.
            For Each dgd1 As DataRow In dtSource2.Rows

                ' A cancel inside the loop only leaves it. The check after the loop raises
                ' LoadDataSetCancel, so rows already marked stay marked.
                If v_CancelLoadDataSet = True Then Exit For
                ' MatchFound is reset for every child row, so a match found for one row never
                ' carries over to the next.
                MatchFound = False
                ' Reading Item on a Deleted row throws, so such rows are skipped rather than
                ' checked.
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_invtkeyid")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        ' dgd2 is untyped, so c_keyid is resolved at run time on each parent row.
                        ' A row without that member throws into the Catch with the label "ProCess
                        ' 1".
                        For Each dgd2 In dtSource.Rows
                            ' The first equal key ends the search; any further parent rows with
                            ' the same key are not visited.
                            If dgd2.c_keyid = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            ' The marker goes into c_itemno, not into c_invtkeyid, which is the
                            ' column used for matching, so the link key of the row is kept.
                            dgd1.Item("c_itemno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "2"
            t_ErrProcess = "ProCess " & CurProcess
            ' Step 2 checks sales order Master rows in t_DataSetClone2 against Billing in
            ' t_DataSetClone3, both on c_custno. If Billing holds no rows, every Master row is
            ' marked.
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sales Order Master (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            dtSource = t_DataSetClone3.Tables("Billing")
            dtSource2 = t_DataSetClone2.Tables("Master")

            FindRecKey = "Billing"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "Master"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_custno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            ' The marker overwrites the key that was matched, so the row's
                            ' original customer number is gone from the clone after this step.
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "3"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Invoice Master (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 3 applies the same customer check to Invoice rows, reusing Billing as the
            ' parent.
            dtSource = t_DataSetClone3.Tables("Billing")
            dtSource2 = t_DataSetClone2.Tables("Invoice")

            FindRecKey = "Billing"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "Invoice"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_custno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records  

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "4"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Purchase Order Master (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 4 compares the c_custno value of each PO Master row in t_DataSetClone1 with
            ' Vendor.c_vendno and writes the marker back into c_custno.
            dtSource = t_DataSetClone1.Tables("Vendor")
            dtSource2 = t_DataSetClone1.Tables("Master")

            FindRecKey = "Vendor"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_vendno"
            FindRecKey = "Master"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_vendno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "5"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Payment Master (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 5 checks Payment rows against Billing on c_custno. The marker goes into
            ' c_custno, so the c_cashid that step 7 reads is left as it was.
            dtSource = t_DataSetClone3.Tables("Billing")
            dtSource2 = t_DataSetClone2.Tables("Payment")

            FindRecKey = "Billing"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "Payment"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_custno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "6"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " ShipTo Accounts (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 6 checks ShipTo rows against Billing, both in t_DataSetClone3.
            dtSource = t_DataSetClone3.Tables("Billing")
            dtSource2 = t_DataSetClone3.Tables("ShipTo")

            FindRecKey = "Billing"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "ShipTo"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_custno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "7"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Payment Distributions (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 7 uses Payment as the parent and Distribution as the child, matched on
            ' c_cashid.
            dtSource = t_DataSetClone2.Tables("Payment")
            dtSource2 = t_DataSetClone2.Tables("Distribution")

            FindRecKey = "Payment"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_cashid"
            FindRecKey = "Distribution"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_cashid"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_cashid")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows

                            ' A Payment row whose c_cashid already holds the marker is not
                            ' accepted as a parent, even if the child's key is also "DELETE".
                            If dgd2.c_cashid = RecKey And Trim(dgd2.c_cashid) <> "DELETE" And Trim(dgd2.c_custno) <> "DELETE" Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_cashid") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "8"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Accounts Payable Master (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 8 is the only step whose parent is in t_DataSetClone1 and whose child is in
            ' t_DataSetClone4. If the payables group is loaded while Vendor holds no rows, every
            ' apMaster row is marked.
            dtSource = t_DataSetClone1.Tables("Vendor")
            dtSource2 = t_DataSetClone4.Tables("apMaster")

            FindRecKey = "Vendor"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_vendno"
            FindRecKey = "apMaster"
            t_DataSetClone4.Tables(FindRecKey).DefaultView.Sort = "c_vendno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_vendno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_vendno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_vendno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "9"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Customer Credit Card (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 9 checks CreditCard rows against Billing on c_custno.
            dtSource = t_DataSetClone3.Tables("Billing")
            dtSource2 = t_DataSetClone3.Tables("CreditCard")

            FindRecKey = "Billing"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "CreditCard"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_custno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "10"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Discount Structure (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            dtSource = t_DataSetClone3.Tables("Billing")
            dtSource2 = t_DataSetClone3.Tables("Discount")
            ' dtSource3 is a second parent table for this step only, used for the special discount
            ' keys.
            Dim dtSource3 = t_DataSetClone3.Tables("SysDisc")

            FindRecKey = "Billing"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "Discount"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "SysDisc"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then
                        ' Keys "GLOBAL", "ONSALE" and any key starting with "CLSD" are looked up
                        ' only in SysDisc, and all other keys only in Billing. For example,
                        ' "CLSD07" gives Mid = "CLSD" and goes to SysDisc, while "CLS" gives "CLS"
                        ' and goes to Billing.
                        If RecKey = "GLOBAL" Or RecKey = "ONSALE" Or Mid(RecKey, 1, 4) = "CLSD" Then

                            ' A special key found only in Billing, and not in SysDisc, still
                            ' counts as unmatched and is marked.
                            For Each dgd2 In dtSource3.Rows
                                If dgd2.c_custno = RecKey Then
                                    MatchFound = True
                                    Exit For
                                End If
                            Next
                        Else

                            For Each dgd2 In dtSource.Rows
                                If dgd2.c_custno = RecKey Then
                                    MatchFound = True
                                    Exit For
                                End If
                            Next
                        End If

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            ' Either branch leads here, so a discount row with no parent in the
                            ' table chosen for its key has its c_custno replaced.
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "11"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " AR History (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 11 checks History rows against Billing on c_custno.
            dtSource = t_DataSetClone3.Tables("Billing")
            dtSource2 = t_DataSetClone3.Tables("History")

            FindRecKey = "Billing"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"
            FindRecKey = "History"
            t_DataSetClone3.Tables(FindRecKey).DefaultView.Sort = "c_custno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_custno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_custno = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_custno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "12"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sales Order Detail (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 12 checks sales order Details against sales order Master on c_invno. Master
            ' rows that step 2 marked in c_custno do not count as parents here.
            dtSource = t_DataSetClone2.Tables("Master")
            dtSource2 = t_DataSetClone2.Tables("Details")

            FindRecKey = "Master"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_invno"
            FindRecKey = "Details"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_invno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_invno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows

                            ' A Master row whose c_invno holds the marker is not accepted as a
                            ' parent for any detail.
                            If dgd2.c_invno = RecKey And Trim(dgd2.c_invno) <> "DELETE" And Trim(dgd2.c_custno) <> "DELETE" Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            ' This must happen before step 13, which rejects Details rows marked
                            ' here as parents of kit rows. Swapping the two steps would leave kits
                            ' under removed details unmarked.
                            dgd1.Item("c_invno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "13"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Sales Order Detail Kits (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 13 matches each DetailKit row on two columns: c_invno against the parent's
            ' c_invno, and c_itemkey against the parent's c_itemno.
            dtSource = t_DataSetClone2.Tables("Details")
            dtSource2 = t_DataSetClone2.Tables("DetailKit")

            FindRecKey = "Details"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_invno"
            FindRecKey = "DetailKit"
            t_DataSetClone2.Tables(FindRecKey).DefaultView.Sort = "c_invno"

            Caller = "dgd"
            ' Declared here but reused in step 15 for the warehouse key, so it must stay in scope
            ' for both steps.
            Dim RecKey2 As String = ""
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_invno")
                    ' Example: a kit row with c_invno "1001" and c_itemkey "A5" is kept only if
                    ' some unmarked Details row has c_invno "1001" and c_itemno "A5".
                    RecKey2 = dgd1.Item("c_itemkey")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows

                            ' Parents marked in step 12 are excluded before the key comparison, so
                            ' a kit row whose detail row was removed is itself marked.
                            If Trim(dgd2.Item("c_invno")) <> "DELETE" Then

                                ' Uses Item by column name rather than late-bound members, but
                                ' still compares objects, so a DBNull in either parent column
                                ' raises an error that reaches the Catch.
                                If dgd2.Item("c_invno") = RecKey And dgd2.Item("c_itemno") = RecKey2 Then
                                    MatchFound = True
                                    Exit For
                                End If
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_invno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "14"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Purchase Order Details (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 14 checks PO Details against PO Master in t_DataSetClone1 on c_invno. Step 4
            ' wrote its marker to Master.c_custno, and the test below does not accept those rows
            ' as parents.
            dtSource = t_DataSetClone1.Tables("Master")
            dtSource2 = t_DataSetClone1.Tables("Details")

            FindRecKey = "Master"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_invno"
            FindRecKey = "Details"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_invno"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_invno")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            ' As in step 12, a parent whose c_invno holds the marker does not
                            ' count as a match.
                            If dgd2.c_invno = RecKey And Trim(dgd2.c_invno) <> "DELETE" And Trim(dgd2.c_custno) <> "DELETE" Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_invno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "15"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Inventory Adjustments (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 15 checks Adjust rows against Inventory on the pair of item number and
            ' warehouse.
            dtSource = t_DataSetClone1.Tables("Inventory")
            dtSource2 = t_DataSetClone1.Tables("Adjust")

            FindRecKey = "Inventory"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_itemno"
            FindRecKey = "Adjust"
            t_DataSetClone1.Tables(FindRecKey).DefaultView.Sort = "c_itemno"

            Caller = "dgd"

            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_itemno")
                    ' Reuses RecKey2 from step 13. It is assigned again for every row, so no kit
                    ' value carries over.
                    RecKey2 = dgd1.Item("c_warehouse")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows

                            ' Both columns must match the same Inventory row. An item present only
                            ' in another warehouse leaves the adjustment unmatched.
                            If dgd2.c_itemno = RecKey And dgd2.c_warehouse = RecKey2 Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            ' Here the marker replaces c_itemno, which is part of the key that was
                            ' matched.
                            dgd1.Item("c_itemno") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 
            If v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If
            CurProcess = "16"
            t_ErrProcess = "ProCess " & CurProcess
            RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Accounts Payable Distributions (Step " & Trim(CurProcess) & " of " & Trim(MaxProcess) & " )")
            ' Step 16 checks apDistribution rows against apRegister in t_DataSetClone4 on
            ' c_cashid. Unlike step 7, a register row holding the marker would still count as a
            ' parent.
            dtSource = t_DataSetClone4.Tables("apRegister")
            dtSource2 = t_DataSetClone4.Tables("apDistribution")

            FindRecKey = "apRegister"
            t_DataSetClone4.Tables(FindRecKey).DefaultView.Sort = "c_cashid"
            FindRecKey = "apDistribution"
            t_DataSetClone4.Tables(FindRecKey).DefaultView.Sort = "c_cashid"

            Caller = "dgd"
            For Each dgd1 As DataRow In dtSource2.Rows

                If v_CancelLoadDataSet = True Then Exit For
                MatchFound = False
                If dgd1.RowState <> DataRowState.Deleted Then
                    RecKey = dgd1.Item("c_cashid")

                    'Search Child Record for Matching Parent

                    If Caller <> RecKey Then

                        For Each dgd2 In dtSource.Rows
                            If dgd2.c_cashid = RecKey Then
                                MatchFound = True
                                Exit For
                            End If
                        Next

                        'If No Matching Parent Rec Found then mark Child Record For Delete

                        If MatchFound = False Then
                            dgd1.Item("c_cashid") = "DELETE"
                        End If
                    End If
                End If
            Next

            'Loop thru Child Records 

            If v_CancelLoadDataSet = True Then
                ' Honours a cancel that left the last loop early, so a cancelled run never reaches
                ' LoadDataSetComplete.
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Passes all four clones, including those whose flags were False and which therefore
            ' hold content from earlier calls. Marked rows are left in the clones and not removed.
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' Only the step label reaches the handler. The exception itself is dropped, and the
            ' clones stay partly loaded or partly marked.
            RaiseEvent LoadDataSetError(t_ErrProcess)

            Exit Sub
        End Try
    End Sub

End Class
