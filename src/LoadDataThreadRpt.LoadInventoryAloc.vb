Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component 'The cmponent that the class Inherits from Visual Studio

    ''' <summary>
    ''' The run has three stages: optional bulk loads, then a pass over every Inventory row in
    ''' t_DataSetClone1 that recounts allocated and on-order totals from that item's open lines,
    ''' then the completion event. Cancellation is checked between loads and before every item.
    ''' </summary>
    Private Sub LoadInventoryAloc() 'This gets all the rows of data and recalculates the allocated and on order quantities

        ' The warehouse code is the first three characters of v_CompNo. It filters the bulk sales
        ' Details load, the warehouse Inventory load and the PO lines that count as on order.
        Dim t_ThisWarehouse As String = Microsoft.VisualBasic.Mid(v_CompNo, 1, 3) 'This declares and assigns the variable
        ' This total from f_ReturnValuesC is only shown in the progress text and is never compared
        ' with the number of rows processed.
        Dim t_NumRows As String = f_ReturnValuesC({CStr(12), CStr(1)}) 'Declares and assigns the variable. Checks all the rows
        Dim t_CurProc As String = "0" 'This declares and assigns the variable

        Dim t_ThisTable As String
        Dim t_RowCnt As Integer
        ' Progress is reported once per block of 1000 inventory rows rather than on every row.
        Const t_For1 = 1000

        Dim t_INVTDataTable As DataTable
        Dim t_ordDataTable As DataTable
        Dim t_lorDataTable As DataTable
        Dim t_poDataTable As DataTable

        Dim t_aloc As Decimal
        Dim t_tOrder As Decimal
        Dim t_LineAloc As Decimal
        Dim t_tOrderItem As Decimal
        Dim t_itmAloc As Decimal
        Dim t_itmToOrder As Decimal
        Dim t_keyid As String
        Dim t_StrDate As Date
        Dim t_Acceptable As Boolean
        Dim t_Cnt As Integer
        Dim t_UpdCnt As Integer

        ' The cancel flag is read before any work, so a cancel set before the run starts raises
        ' only LoadDataSetCancel.
        If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        ' t_ThisTable always names the step in progress, so the Catch block can report where a
        ' failure happened. "Master" and "Details" each name a table in both datasets, so the name
        ' alone does not say which dataset failed.
        t_ThisTable = "default" 'Assigns table name
        Try

            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "Inventory" 'Assigns table name
                ' Only active rows are loaded. Clearing the clone table first makes the merge a
                ' replacement rather than a union.
                t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True) 'Loads the table

                t_DataSetClone1.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone1.Tables(t_ThisTable).Merge(t_InventoryDataSet.Inventory) 'Merges the data table with the table within the Data set
                t_InventoryDataSet.Inventory.Clear() 'clears table before retrieving the next block of data
            End If

            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " BOM/Kit Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "BomKit" 'Assigns table name
                t_BomKitTableAdapter.Fill(t_InventoryDataSet.BomKit) 'Loads the table

                t_DataSetClone1.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone1.Tables(t_ThisTable).Merge(t_InventoryDataSet.BomKit) 'Merges the data table with the table within the Data set
                t_InventoryDataSet.BomKit.Clear() 'clears table before retrieving the next block of data
            End If

            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable3 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "Master" 'Assigns table name
                ' This and the later order, kit and PO loads fetch only lines with status "O".
                t_MasterTableAdapter.FillByOnlyStat(t_OrdersDataSet.Master, "O") 'Loads the table

                t_DataSetClone2.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone2.Tables(t_ThisTable).Merge(t_OrdersDataSet.Master) 'Merges the data table with the table within the Data set
                t_OrdersDataSet.Master.Clear() 'clears table before retrieving the next block of data
            End If

            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable4 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Orders Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "Details" 'Assigns table name
                ' Sales lines are narrowed to this warehouse as well as to status "O".
                t_DetailsTableAdapter.FillByStatCode(t_OrdersDataSet.Details, t_ThisWarehouse, "O") 'Loads the table

                t_DataSetClone2.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone2.Tables(t_ThisTable).Merge(t_OrdersDataSet.Details) 'Merges the data table with the table within the Data set
                t_OrdersDataSet.Details.Clear() 'clears table before retrieving the next block of data
            End If

            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable5 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " DetailKit Orders Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "DetailKit" 'Assigns table name
                t_DetailKitTableAdapter.FillByStatOnly(t_OrdersDataSet.DetailKit, "O") 'Loads the table

                t_DataSetClone2.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone2.Tables(t_ThisTable).Merge(t_OrdersDataSet.DetailKit) 'Merges the data table with the table within the Data set
                t_OrdersDataSet.DetailKit.Clear() 'clears table before retrieving the next block of data
            End If

            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable6 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master PO Orders Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "Master" 'Assigns table name
                ' PO headers go into the "Master" table of t_DataSetClone1, which is separate from
                ' the sales "Master" table in t_DataSetClone2.
                t_poMasterTableAdapter.FillByStatOnly(t_InventoryDataSet.Master, "O") 'Loads the table

                t_DataSetClone1.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone1.Tables(t_ThisTable).Merge(t_InventoryDataSet.Master) 'Merges the data table with the table within the Data set
                t_InventoryDataSet.Master.Clear() 'clears table before retrieving the next block of data
            End If

            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable7 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail PO Orders Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "Details" 'Assigns table name
                t_poDetailsTableAdapter.FillByStatOnly(t_InventoryDataSet.Details, "O") 'Loads the table

                t_DataSetClone1.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone1.Tables(t_ThisTable).Merge(t_InventoryDataSet.Details) 'Merges the data table with the table within the Data set
                t_InventoryDataSet.Details.Clear() 'clears table before retrieving the next block of data
            End If

            ' When flag 8 is set it runs after the active-item load and replaces the clone
            ' Inventory table with this warehouse's rows. Those rows are then the ones recounted
            ' below.
            If t_DataTable8 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....") 'The event is called with this text to update the progress bar
                t_ThisTable = "Inventory" 'Assigns table name
                t_InventoryTableAdapter.FillByWarehouse(t_InventoryDataSet.Inventory, t_ThisWarehouse) 'Loads the table

                t_DataSetClone1.Tables(t_ThisTable).Clear() 'Clears the table before merging to avoid data duplication
                t_DataSetClone1.Tables(t_ThisTable).Merge(t_InventoryDataSet.Inventory) 'Merges the data table with the table within the Data set
                t_InventoryDataSet.Inventory.Clear() 'clears table before retrieving the next block of data
            End If

            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' With t_DataTable12 set the run only loads: completion is raised with the filled
            ' clones and no inventory row is changed.
            If t_DataTable12 = True Then
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4) 'This events acts as a call back to the thread namespace once when all data is gathered
                Exit Sub
            End If

            ' The first message shows "0 of" the total before any row is read.
            RaiseEvent UpdProgressBar("Working " & t_ThisForm & " Processed: " & Trim(t_CurProc) & " of " & Trim(t_NumRows)) 'The event is called with this text to update the progress bar

            t_RowCnt = 0 'Resets the row counter before the process begins
            ' These variables refer to the clone tables themselves, not copies. The per-item
            ' refills below clear and refill those same table objects, so each inner loop sees
            ' only the current item's lines.
            t_INVTDataTable = t_DataSetClone1.Tables("Inventory") 'Sets up the table
            t_ordDataTable = t_DataSetClone2.Tables("Details") 'Sets up the table
            t_lorDataTable = t_DataSetClone2.Tables("DetailKit") 'Sets up the table
            t_poDataTable = t_DataSetClone1.Tables("Details") 'Sets up the table
            t_itmAloc = 0.0 'Assigns the value to the variable at 0
            t_itmToOrder = 0.0 'Assigns the value to the variable at 0
            t_aloc = 0.0 'Assigns the value to the variable at 0
            t_tOrder = 0.0 'Assigns the value to the variable at 0
            t_LineAloc = 0.0 'Assigns the value to the variable at 0
            t_tOrderItem = 0.0 'Assigns the value to the variable at 0
            t_keyid = "" 'Assigns an empty string to the variable
            t_StrDate = Date.Now 'Gets the current date
            t_Acceptable = False 'Assigns False to the variable
            t_Cnt = 0 'Resets the row counter before the process begins
            t_UpdCnt = 0 'Resets the row counter before the process begins
            ' The rows are read as Object, so the c_ column names are resolved at run time, and a
            ' misspelt name fails only when that line is reached.
            For Each t_DataRow In t_INVTDataTable.Rows
                ' Exit For is used instead of Exit Sub so the check after the loop can raise
                ' LoadDataSetCancel. Rows already changed stay changed in the clone, but
                ' LoadDataSetComplete is not raised.
                If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                    Exit For
                End If
                t_RowCnt = t_RowCnt + 1 'increases the counter by 1
                t_Cnt = t_Cnt + 1 'increases the counter by 1

                ' The item's key ties every sales, kit and PO line to this inventory row.
                t_keyid = t_DataRow.c_keyid 'Assigns keyid of the Inventory table

                t_itmAloc = 0.0 'Assigns the value to the variable at 0
                t_itmToOrder = 0.0 'Assigns the value to the variable at 0
                ' Decimal.TryParse sets the result to 0 when the text cannot be parsed. Blank or
                ' malformed stored quantities therefore count as zero and get rewritten if the
                ' recount differs.
                Decimal.TryParse(t_DataRow.c_aloc, t_aloc) 'Gets the aloc for all orders with A status
                Decimal.TryParse(t_DataRow.c_onorder, t_tOrder) 'Gets the aloc for all orders with P and O status

                ' Items of class "Misc" are never recounted and are forced to zero. Other items
                ' are recounted unless discontinued.
                If Trim(t_DataRow.c_class) <> "Misc" Then
                    If t_DataRow.c_discontinued = False Then
                        t_ThisTable = "Details"
                        ' For each item, three queries fetch only its status "O" lines: sales
                        ' details, kit lines and PO details. Each result replaces its clone table,
                        ' so the sums below cannot mix lines from different items.
                        t_DetailsTableAdapter.FillByAlocSet(t_OrdersDataSet.Details, t_keyid, "O")

                        t_DataSetClone2.Tables(t_ThisTable).Clear()
                        t_DataSetClone2.Tables(t_ThisTable).Merge(t_OrdersDataSet.Details)

                        t_ThisTable = "DetailKit"
                        t_DetailKitTableAdapter.FillByAlocSet(t_OrdersDataSet.DetailKit, t_keyid, "O")

                        t_DataSetClone2.Tables(t_ThisTable).Clear()
                        t_DataSetClone2.Tables(t_ThisTable).Merge(t_OrdersDataSet.DetailKit)

                        t_ThisTable = "Details"
                        t_poDetailsTableAdapter.FillByAlocSet(t_InventoryDataSet.Details, t_keyid, "O")

                        t_DataSetClone1.Tables(t_ThisTable).Clear()
                        t_DataSetClone1.Tables(t_ThisTable).Merge(t_InventoryDataSet.Details)

                        ' The allocated total sums the sales lines for this item whose order type
                        ' passes f_IsThisCharPresent against "WBC". Example: sales lines of 3 and
                        ' 2 plus a kit line of 4 give 9, so a stored "5.00" is rewritten.
                        For Each t_DataRow8 In t_ordDataTable.Rows 'the loop is done thru the table to get the qty
                            If t_DataRow8.c_invtkeyid = t_keyid _
                            And f_IsThisCharPresent("WBC", t_DataRow8.c_typeorder) = True Then 'Only qualified records add to total aloc
                                Decimal.TryParse(t_DataRow8.c_aloc, t_LineAloc) 'Gets the aloc for all orders for warehouse
                                t_itmAloc = t_itmAloc + t_LineAloc 'Adds existing to current which is reset at the beginning for each item
                            End If
                        Next

                        ' Kit lines add to the same allocated total, but kit lines whose own class
                        ' is "Misc" are left out.
                        For Each t_DataRow7 In t_lorDataTable.Rows 'the loop is done thru the table to get the qty
                            If t_DataRow7.c_invtkeyid = t_keyid _
                            And f_IsThisCharPresent("WBC", t_DataRow7.c_typeorder) = True Then 'checks if the type of order is allowed inclusion in the datatable
                                If Trim(t_DataRow7.c_class) <> "Misc" Then
                                    Decimal.TryParse(t_DataRow7.c_aloc, t_LineAloc) 'Gets the aloc for all orders for warehouse
                                    t_itmAloc = t_itmAloc + t_LineAloc 'Adds existing to current which is reset at the beginning for each item
                                End If
                            End If
                        Next

                        ' The on-order total counts PO lines that pass the "OB" check, and only
                        ' those for this warehouse. Example: 10 here and 6 in another warehouse
                        ' give 10.
                        For Each t_DataRow10 In t_poDataTable.Rows 'the loop is done thru the table to get the qty
                            If t_DataRow10.c_invtkeyid = t_keyid _
                            And f_IsThisCharPresent("OB", t_DataRow10.c_typeorder) Then 'Only qualified records add to total aloc
                                If t_DataRow10.c_warehouse = t_ThisWarehouse Then
                                    Decimal.TryParse(t_DataRow10.c_aloc, t_tOrderItem) 'Gets the aloc for all orders for warehouse
                                    t_itmToOrder = t_itmToOrder + t_tOrderItem 'Adds existing to current which is reset at the beginning for each item
                                End If
                            End If
                        Next

                        ' The row is rewritten when either stored value differs from its recount.
                        ' When both match, the row is left untouched and unstamped.
                        t_Acceptable = False

                        If t_aloc <> t_itmAloc Then
                            t_Acceptable = True
                        End If

                        If t_tOrder <> t_itmToOrder Then
                            t_Acceptable = True
                        End If

                    Else
                        ' Discontinued items are not recounted, so both totals stay at 0 and any
                        ' nonzero stored value is reset. Example: a stored c_aloc of "4.00"
                        ' becomes "0.00".
                        t_Acceptable = False

                        If t_aloc <> t_itmAloc Then
                            t_Acceptable = True
                        End If

                        If t_tOrder <> t_itmToOrder Then
                            t_Acceptable = True
                        End If

                    End If

                    If t_Acceptable = True Then
                        ' N2 gives two decimals with the current culture's group separator, e.g.
                        ' 1234.5 becomes "1,234.50". The TryParse calls above accept that form, so
                        ' the next run reads it back unchanged.
                        t_DataRow.c_aloc = t_itmAloc.ToString("N2") 'Resets the values back to the screen
                        t_DataRow.c_onorder = t_itmToOrder.ToString("N2") 'Resets the values back to the screen

                        ' f_GetStrDate(True) is called before v_StrToDayDate is read, and that
                        ' value becomes c_lstsync, marking the rows changed by this run.
                        f_GetStrDate(True) 'This function gets the string date
                        t_DataRow.c_lstsync = v_StrToDayDate

                        t_UpdCnt = t_UpdCnt + 1 'increases the counter by 1

                    End If
                Else
                    ' For a Misc item, if either stored value is nonzero, both are set to "0.0"
                    ' and the row is stamped; otherwise the row is left as it is.
                    t_Acceptable = False

                    If t_aloc <> 0.0 Then
                        t_DataRow.c_aloc = "0.0" 'Resets the values back to the screen
                        t_DataRow.c_onorder = "0.0" 'Resets the values back to the screen
                        t_Acceptable = True
                    End If

                    If t_tOrder <> 0.0 Then
                        t_DataRow.c_aloc = "0.0" 'Resets the values back to the screen
                        t_Acceptable = True
                        t_DataRow.c_onorder = "0.0" 'Resets the values back to the screen
                    End If

                    If t_Acceptable = True Then

                        f_GetStrDate(True) 'This function gets the string date
                        t_DataRow.c_lstsync = v_StrToDayDate

                        t_UpdCnt = t_UpdCnt + 1 'increases the counter by 1
                    End If
                End If

                ' Example: with 2500 rows, messages show 1,000 and then 2,000. The last 500 rows
                ' produce no further progress message.
                If t_RowCnt = t_For1 Then
                    ' t_Cnt keeps the running total, while t_RowCnt restarts at zero after each
                    ' block of 1000.
                    t_CurProc = t_Cnt.ToString("N0")

                    RaiseEvent UpdProgressBar("Working " & t_ThisForm & " Processed: " & Trim(t_CurProc) & " of " & Trim(t_NumRows)) 'The event is called with this text to update the progress bar

                    t_RowCnt = 0 'Resets the row counter before the process begins
                End If

            Next

            ' A cancel during the item loop ends the run here, so the update count is not passed
            ' on and completion is not raised.
            If v_CancelLoadDataSet = True Then 'Checks the veriable. if true exit the thread process
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' The number of changed rows is handed to p_PassValuesI under 11 before completion is
            ' announced.
            p_PassValuesI(11, t_UpdCnt)

            ' The clones are returned with the recounted rows changed in place. Nothing in this
            ' method writes them back to the database.
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4) 'This events acts as a call back to the thread namespace once when all data is gathered

        Catch ex As Exception
            ' Any exception in a load, query or recount ends the run here. Only the step name is
            ' passed on; the exception itself is not reported.
            RaiseEvent LoadDataSetError(t_ThisTable) 'Raises the error event with the step that failed
        End Try

    End Sub

End Class
