' The inventory jobs: the item file, quick edit, on-hand inquiry, global price change,
' allocation reset, item rename and the pricing charts, each opened as its menu entry opens it.
Imports System.Data.SqlClient
Imports EvmeRel

''' <summary>
''' Drives the program's forms against a database rebuilt by TestDatabase.Fresh at the start of
''' every test, followed in every test by Session.LogOn. Rows are seeded through raw SQL or the
''' typed adapters, and outcomes are read back with Scalar.
''' </summary>
Public Class InventoryTests

    Private Shared Sub Exec(ByVal sql As String, ParamArray values() As Object)
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Same binding as Exec. ExecuteScalar returns the first column of the first row, Nothing when
    ''' no row comes back and DBNull.Value for a NULL, so callers convert with CDec, CInt or Trim.
    ''' </summary>
    Private Shared Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A user leaving a field: raises its Leave event.</summary>
    Private Shared Sub LeaveField(ByVal box As Control)
        ' Calls the protected OnLeave by reflection, so Leave handlers run without focus moving
        ' and without any Validating step.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>A field's edit accepted (as when the user leaves it): raises its Validated event.</summary>
    Private Shared Sub Validated(ByVal box As Control)
        ' Validated handlers run even though Validating never fired and focus stays where it is.
        GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>A user pressing Tab in a field: focus moves on and the field is validated.</summary>
    Private Shared Sub TabOut(ByVal f As Form, ByVal box As Control)
        ' Focus must sit in the box first, since validation on leaving runs only for the control
        ' that held focus. DoEvents then handles the messages the move posts before the test reads
        ' the form.
        If Not box.Focused Then box.Focus()
        f.SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>The pick lists the item screens' combo boxes show: units (LookUp1), widths, matrix and item types (SelOptions).</summary>
    Private Shared Sub AddPickLists()
        ' Typeid 04 rows give the units EA and aBlank, 05 gives Oak and 06 gives None, plus one
        ' SelOptions row each for width, matrix and item type. These are the names AddItem writes,
        ' and Stock and 1 inch are the only type and width offered.
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('U00001', '04', '2', 'EA', 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('U00002', '04', '2', 'aBlank', 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('C00001', '05', '2', 'Oak', 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('B00001', '06', '2', 'None', 1)")
        Exec("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('W00001', '05', '001', '1 inch', '2', 1)")
        Exec("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('M00001', '06', '000', 'None', '2', 1)")
        Exec("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('T00001', '07', '001', 'Stock', '2', 1)")
    End Sub

    ''' <summary>A row as the program keeps it: every column filled (blank, zero, false, today).</summary>
    Private Shared Sub FillDefaults(ByVal r As DataRow)
        ' Strings become "", Booleans False and dates today; every other column gets 0, which the
        ' row converts to its number type. Callers then overwrite the key and the fields they
        ' need.
        For Each c As DataColumn In r.Table.Columns
            If c.DataType Is GetType(String) Then
                r(c) = ""
            ElseIf c.DataType Is GetType(Boolean) Then
                r(c) = False
            ElseIf c.DataType Is GetType(Date) Then
                r(c) = Date.Today
            Else
                r(c) = 0
            End If
        Next
    End Sub

    Private Shared Function ItemKey(ByVal itemNo As String) As String
        ' For FRAME-400, "001FRAME-400" is 12 characters, so 18 zeros lead the 30-character key.
        ' Right keeps the last 30, so an item number over 27 characters would cut into the
        ' warehouse.
        Return Right(New String("0"c, 30) & "001" & itemNo, 30)
    End Function

    ''' <summary>An item of warehouse 001 as the item file keeps it: every column filled (blank, zero, today), then the given values.</summary>
    Private Shared Sub AddItem(ByVal itemNo As String, ByVal onHand As Decimal, ByVal cost As Decimal, Optional ByVal vendNo As String = "V1", Optional ByVal price1 As Decimal = 10D)
        ' Puts an item on file without opening a screen. Vendor V1 and price 10 are defaults later
        ' checks rely on, such as price 10 remaining after a refused edit or rising to 11 at a 10%
        ' change.
        Dim ds As New InventoryDataSet
        Dim r = ds.Inventory.NewInventoryRow()
        FillDefaults(r)
        r.c_keyid = ItemKey(itemNo)
        r.c_warehouse = "001"
        r.c_itemno = itemNo
        r.c_descrip = "Item " & itemNo
        r.c_class = "Standard Unit"
        r.c_type2 = "00"
        r.c_eoq = 1
        r.c_poaltqty = 1
        r.c_popcode = "  0  0"
        r.c_uom = "EA"
        r.c_pouom = "EA"
        r.c_color = "Oak"
        r.c_webtype = "None"
        r.c_type = "Stock"
        r.c_iwidth = "1 inch"
        r.c_frmtype = "000"
        r.c_active = True
        r.c_onhand = onHand
        r.c_cost = cost
        r.c_vendno = vendNo
        r.c_price1 = price1
        ds.Inventory.AddInventoryRow(r)
        ' Update inserts the one Added row, and the dataset is then dropped.
        Call New InventoryDataSetTableAdapters.InventoryTableAdapter().Update(ds.Inventory)
    End Sub

    ''' <summary>Opens the item file as File > Inventory (Single) does and waits for its load.</summary>
    Private Shared Function OpenInventory(ByVal runType As String) As Inventory
        ' Entry 1 of v_OpenFormsL is set before the form is built; the Host-WIP test shows a form
        ' clearing its entry when cancelled.
        v_OpenFormsL(1) = True
        Dim xForm As New Inventory
        xForm.ReceiveVars(runType)
        xForm.TopLevel = True
        xForm.Show()
        ' The load counts as finished once CmdRefresh is enabled, and tests touch the form only
        ' after that.
        Harness.WaitUntil(Function() xForm.CmdRefresh.Enabled)
        Return xForm
    End Function

    <Fact>
    Public Sub NewItemIsSavedAndFoundByTheOnHandInquiry()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        Harness.Run(Sub()
                        Dim f = OpenInventory("S")
                        Harness.Ignore(Of MiscUpdates)()
                        f.CmdAddNewRec.PerformClick()
                        f.C_itemnoTextBox.Text = "FRAME-100"
                        ' Leave is raised on the number before description and price are typed, in
                        ' the order a user moves through the boxes.
                        LeaveField(f.C_itemnoTextBox)
                        f.C_descripTextBox.Text = "Oak frame"
                        f.C_price1TextBox.Text = "12.50"
                        f.CmdApply.PerformClick()
                        Harness.Answer("Yes")
                        Harness.Answer("No")
                        f.CmdSaveAll.PerformClick()
                        f.Close()
                    End Sub)
        ' The row is stored under warehouse 001, and the price text "12.50" reads back as 12.5.
        Assert.Equal("Oak frame", Scalar("SELECT c_descrip FROM Inventory WHERE c_itemno = 'FRAME-100' AND c_warehouse = '001'"))
        Assert.Equal(12.5D, CDec(Scalar("SELECT c_price1 FROM Inventory WHERE c_itemno = 'FRAME-100'")))

        ' Orders > OnHand Inquiry (Home): the item is listed and found by its number
        Dim vl_Found As String = Nothing
        Harness.Run(Sub()
                        v_OpenFormsL(13) = True
                        Dim frm As New InqOnHand
                        frm.ReceiveVars("H")
                        frm.TopLevel = True
                        frm.Show()
                        ' Waits for v_cThreadRunning(1) to clear, then DoEvents lets pending
                        ' updates reach the boxes before they are read.
                        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                        Application.DoEvents()
                        ' The partial number FRAME-1 is enough for the inquiry to land on
                        ' FRAME-100, read from the bound text boxes.
                        frm.m_TypeIDFilter.Text = "FRAME-1"
                        vl_Found = frm.C_itemnoTextBox.Text & " " & frm.C_descripTextBox.Text
                        frm.Close()
                    End Sub)
        Assert.Equal("FRAME-100 Oak frame", vl_Found)
    End Sub

    ''' <summary>
    ''' Add, as a user keys a Standard Unit item: its number (leaving the box fills the defaults),
    ''' description, price 4, 12 at an alternate price, cost and re-order point; then Apply if it
    ''' is offered. Returns the type and width the new item started with.
    ''' </summary>
    Private Shared Function AddStandardUnit(ByVal f As Inventory, ByVal itemNo As String) As String
        f.CmdAddNewRec.PerformClick()
        f.C_itemnoTextBox.Text = itemNo
        LeaveField(f.C_itemnoTextBox)
        ' Read straight after the Leave and before anything else is typed, so it shows only what
        ' the screen chose for the new item.
        Dim vl_Started As String = f.C_typeComboBox.Text & "/" & f.C_iwidthComboBox.Text
        f.C_descripTextBox.Text = "Unit " & itemNo
        f.C_price4TextBox.Text = "9.50"
        f.C_altqty1TextBox.Text = "12"
        f.C_altprice1TextBox.Text = "96.00"
        f.C_costTextBox.Text = "4.2500"
        f.C_reorderTextBox.Text = "6.00"
        If f.CmdApply.Enabled Then f.CmdApply.PerformClick()
        Return vl_Started
    End Function

    ''' <summary>File > Inventory (Single): a new item starts with the first Type and Width, so a Standard Unit item can be applied and saved.</summary>
    <Fact>
    Public Sub NewStandardUnitItemStartsWithTheFirstTypeAndWidthAndIsSaved()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        Dim vl_Started As String = ""
        Harness.Run(Sub()
                        Dim f = OpenInventory("S")
                        Harness.Ignore(Of MiscUpdates)()
                        vl_Started = AddStandardUnit(f, "UNIT-100")
                        Harness.Answer("Yes")
                        Harness.Answer("No")
                        f.CmdSaveAll.PerformClick()
                        f.Close()
                    End Sub)
        ' Stock and 1 inch are the only type and width AddPickLists offers, so they are also the
        ' first.
        Assert.Equal("Stock/1 inch", vl_Started)
        ' The column name is spliced into the SQL; only the fixed names below are ever passed.
        Dim vl_Col = Function(c As String) Trim(CStr(Scalar("SELECT " & c & " FROM Inventory WHERE c_itemno = 'UNIT-100'")))
        Assert.Equal({"Standard Unit", "Stock", "1 inch"}, {vl_Col("c_class"), vl_Col("c_type"), vl_Col("c_iwidth")})
        ' The order is price 4, alternate quantity, alternate price, cost and re-order point,
        ' matching what AddStandardUnit typed: 9.50, 12, 96.00, 4.2500 and 6.00.
        Assert.Equal({9.5D, 12D, 96D, 4.25D, 6D}, {CDec(vl_Col("c_price4")), CDec(vl_Col("c_altqty1")), CDec(vl_Col("c_altprice1")), CDec(vl_Col("c_cost")), CDec(vl_Col("c_reorder"))})
    End Sub

    ''' <summary>
    ''' Two new items added one after the other in one visit (Apply and Save All each, so each is
    ''' the first row of an emptied list) are both saved whole, with the screen's defaults, and listed.
    ''' </summary>
    <Fact>
    Public Sub TwoNewItemsInOneVisitAreBothSavedAndListed()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        Dim vl_Listed As String = ""
        Harness.Run(Sub()
                        Dim f = OpenInventory("S")
                        Harness.Ignore(Of MiscUpdates)()
                        For Each vl_Item In {"UNIT-100", "UNIT-200"}
                            AddStandardUnit(f, vl_Item)
                            Harness.Answer("Yes")
                            f.CmdSaveAll.PerformClick()
                            ' The next add starts only once Refresh is enabled and
                            ' v_cThreadRunning(1) has cleared.
                            Harness.WaitUntil(Function() f.CmdRefresh.Enabled And Not v_cThreadRunning(1))
                        Next
                        Harness.Answer("No")
                        f.Close()
                        ' the item file opened again finds each by its number
                        For Each vl_Item In {"UNIT-100", "UNIT-200"}
                            f = OpenInventory("S")
                            ' Raising Validated on the filter applies the full number; the wait
                            ' requires exactly one listed row.
                            f.m_TypeIDFilter.Text = vl_Item
                            Validated(f.m_TypeIDFilter)
                            Harness.WaitUntil(Function() f.InventoryBindingSource.Count = 1 And Not v_cThreadRunning(1))
                            vl_Listed &= If(vl_Listed = "", "", ",") & String.Join(",", From r As DataRowView In f.InventoryBindingSource Select Trim(r("c_itemno")))
                            f.Close()
                        Next
                    End Sub)
        Assert.Equal("UNIT-100,UNIT-200", vl_Listed)
        ' The count is 2 only if both items carry the screen's defaults: type Stock, Oak, web type
        ' None, matrix None and price 4 of 9.5.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM Inventory WHERE c_warehouse = '001' AND c_active = 1 AND c_type = 'Stock' AND c_price4 = 9.5 AND c_color = 'Oak' AND c_webtype = 'None' AND c_frmtype = 'None'")))
    End Sub

    <Fact>
    Public Sub AdjustmentChangesOnHandIsLoggedAndPostsItsJournalLines()
        TestDatabase.Fresh()
        ' Only this test sets c_holdsys on warehouse 001, and it is the only one that checks
        ' Journal lines.
        Exec("UPDATE Warehouse SET c_holdsys = 1 WHERE c_sysid = '001'")
        Session.LogOn()
        AddPickLists()
        ' On hand 5 at cost 2; the adjustment below takes it to 8.
        AddItem("FRAME-200", 5D, 2D)
        Harness.Ignore(Of GLUpdates)()
        Harness.Run(Sub()
                        Dim f = OpenInventory("H")
                        f.m_TypeIDFilter.Text = "FRAME-200"
                        f.CmdEdit.PerformClick()
                        f.TabControl1.SelectedTab = f.AdjustTab
                        f.C_onhandTextBox.Focus()
                        f.C_onhandTextBox.Text = "8.00"
                        ' The on-hand is validated first; the note is checked when focus leaves
                        ' its box, as the test without a note shows.
                        Validated(f.C_onhandTextBox)
                        f.m_AdjustNoteTextBox.Text = "Recount"
                        Harness.Answer("Yes")
                        TabOut(f, f.m_AdjustNoteTextBox)
                        f.TabControl1.SelectedTab = f.MainTab
                        f.CmdApply.PerformClick()
                        Harness.Answer("Yes")
                        f.CmdSaveAll.PerformClick()
                        Harness.Answer("No")
                        f.Close()
                    End Sub)
        Assert.Equal(8D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_itemno = 'FRAME-200'")))
        ' c_varonhand holds the change, 8 − 5 = 3, not the new amount.
        Assert.Equal(3D, CDec(Scalar("SELECT c_varonhand FROM Adjust WHERE c_itemno = 'FRAME-200'")))
        Assert.Equal("Recount", Scalar("SELECT c_note FROM Adjust WHERE c_itemno = 'FRAME-200'"))
        ' the adjustment's journal lines: 3 more on hand at cost 2.00, debited and credited
        Assert.Equal(6D, CDec(Scalar("SELECT SUM(c_debit) FROM Journal WHERE c_note = '001, ADJUSTMENTS - Recount - FRAME-200'")))
        Assert.Equal(6D, CDec(Scalar("SELECT SUM(c_credit) FROM Journal WHERE c_note = '001, ADJUSTMENTS - Recount - FRAME-200'")))
    End Sub

    <Fact>
    Public Sub AnAdjustmentWithoutANoteIsRefusedAndOnHandRestored()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        AddItem("FRAME-210", 5D, 2D)
        Dim vl_OnHand As String = Nothing
        Harness.Run(Sub()
                        Dim f = OpenInventory("H")
                        f.m_TypeIDFilter.Text = "FRAME-210"
                        f.CmdEdit.PerformClick()
                        f.TabControl1.SelectedTab = f.AdjustTab
                        f.C_onhandTextBox.Focus()
                        f.C_onhandTextBox.Text = "8.00"
                        Validated(f.C_onhandTextBox)
                        Harness.Answer("Yes")
                        Harness.Answer("OK")
                        ' The note box is left empty; tabbing out of it brings the refusal and
                        ' restores on hand, which is read before the edit is cancelled.
                        TabOut(f, f.m_AdjustNoteTextBox)
                        vl_OnHand = f.C_onhandTextBox.Text
                        f.TabControl1.SelectedTab = f.MainTab
                        f.CmdCancelEdit.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Contains("You must enter a Note to complete an Adjustment... Please try again...", Harness.Messages)
        Assert.Equal(5D, CDec(vl_OnHand))
        ' No Adjust row exists, because the adjustment never completed.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Adjust")))
    End Sub

    <Fact>
    Public Sub ChartRowSavedInUnitInchesIsReadBack()
        TestDatabase.Fresh()
        Session.LogOn()
        ' The handler is registered before the form is opened below, and edits the c_wth001 cell
        ' of the grid's first row.
        Harness.OnForm(Of UnitInches)(Sub(f)
                                          Dim col = f.UnitInchesDataGridView.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "c_wth001")
                                          f.UnitInchesDataGridView.CurrentCell = f.UnitInchesDataGridView.Rows(0).Cells(col.Index)
                                          f.UnitInchesDataGridView.CurrentCell.Value = 2.75D
                                          Harness.Answer("Yes")
                                          f.CmdSaveAll.PerformClick()
                                          f.CmdCancelEdit.PerformClick()
                                      End Sub)
        Harness.Run(Sub()
                        Using xForm As New UnitInches
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        ' The edited first grid row is the one read here as c_ui '003'.
        Assert.Equal(2.75D, CDec(Scalar("SELECT c_wth001 FROM UnitInches WHERE c_ui = '003'")))
    End Sub

    <Fact>
    Public Sub NegativePriceIsRefusedWithTheCodesMessage()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        AddItem("FRAME-300", 5D, 2D)
        Harness.Run(Sub()
                        Dim f = OpenInventory("H")
                        f.m_TypeIDFilter.Text = "FRAME-300"
                        f.CmdEdit.PerformClick()
                        f.C_price1TextBox.Focus()
                        f.C_price1TextBox.Text = "-1.00"
                        Harness.Answer("OK")
                        ' Validated runs the price check; Cancel then drops the edit, so the
                        ' stored price stays AddItem's 10.
                        Validated(f.C_price1TextBox)
                        f.CmdCancelEdit.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Contains("Invalid Input - Must be greater than ZERO and Not Blank...", Harness.Messages)
        Assert.Equal(10D, CDec(Scalar("SELECT c_price1 FROM Inventory WHERE c_itemno = 'FRAME-300'")))
    End Sub

    <Fact>
    Public Sub ResetAllocationRebuildsAllocatedAndOnOrderFromOpenOrdersAndPOs()
        TestDatabase.Fresh()
        Session.LogOn()
        AddItem("FRAME-400", 20D, 2D)
        ' Allocated and on order start at 99, so the checks show both were rebuilt rather than
        ' added to.
        Exec("UPDATE Inventory SET c_aloc = 99, c_onorder = 99 WHERE c_itemno = 'FRAME-400'")
        ' an open order line (allocates 4) and an open PO line (6 on order) for the item
        Dim ods As New OrdersDataSet
        Dim ol = ods.Details.NewDetailsRow()
        FillDefaults(ol)
        ol.c_keyid = "L1" : ol.c_invno = "100" : ol.c_warehouse = "001" : ol.c_itemno = "FRAME-400" : ol.c_invtkeyid = ItemKey("FRAME-400")
        ol.c_statcode = "O" : ol.c_typeorder = "W" : ol.c_class = "Standard Unit" : ol.c_qtyord = 4 : ol.c_aloc = 4
        ods.Details.AddDetailsRow(ol)
        Call New OrdersDataSetTableAdapters.DetailsTableAdapter().Update(ods.Details)
        Dim ids As New InventoryDataSet
        Dim pl = ids.Details.NewDetailsRow()
        FillDefaults(pl)
        pl.c_keyid = "P1" : pl.c_invno = "500" : pl.c_warehouse = "001" : pl.c_itemno = "FRAME-400" : pl.c_invtkeyid = ItemKey("FRAME-400")
        pl.c_statcode = "O" : pl.c_typeorder = "O" : pl.c_qtyord = 6 : pl.c_aloc = 6
        ids.Details.AddDetailsRow(pl)
        Call New InventoryDataSetTableAdapters.DetailsTableAdapter().Update(ids.Details)

        Harness.OnForm(Of InventoryAloc)(Sub(f)
                                             ' Reset is pressed only once the form is idle, and
                                             ' Save All only once the reset has finished.
                                             Harness.WaitUntil(Function() f.CmdReset.Enabled And Not v_cThreadRunning(1))
                                             f.CmdReset.PerformClick()
                                             Harness.WaitUntil(Function() f.CmdSaveAll.Enabled And Not v_cThreadRunning(1))
                                             Harness.Answer("Yes")
                                             f.CmdSaveAll.PerformClick()
                                             f.Close()
                                         End Sub)
        Harness.Run(Sub()
                        Using xForm As New InventoryAloc
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        ' The 4 from the open order line and the 6 from the PO line replace the two 99s.
        Assert.Equal(4D, CDec(Scalar("SELECT c_aloc FROM Inventory WHERE c_itemno = 'FRAME-400'")))
        Assert.Equal(6D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_itemno = 'FRAME-400'")))
    End Sub

    <Fact>
    Public Sub CatalogRowIsSaved()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of Catalog)(Sub(f)
                                       f.CmdAddNewRec.PerformClick()
                                       Dim r = CType(f.CatalogBindingSource.Current, DataRowView)
                                       r("c_keyid") = "LJ"
                                       r("c_descrip") = "Larson Juhl"
                                       ' EndEdit commits the values set on the current row before
                                       ' Save All reads the table.
                                       f.CatalogBindingSource.EndEdit()
                                       Harness.Answer("Yes")
                                       f.CmdSaveAll.PerformClick()
                                       f.CmdCancelEdit.PerformClick()
                                   End Sub)
        Harness.Run(Sub()
                        Using xForm As New Catalog
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal("Larson Juhl", Scalar("SELECT c_descrip FROM Catalog WHERE c_keyid = 'LJ'"))
    End Sub

    ''' <summary>Quick Inventory saves a price typed after the box was emptied (no error on the way).</summary>
    <Fact>
    Public Sub QuickEditChangesAPrice()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        AddItem("FRAME-500", 5D, 2D)
        Harness.OnForm(Of QuickInvt)(Sub(f)
                                         Harness.WaitUntil(Function() f.CmdRefresh.Enabled And Not v_cThreadRunning(1))
                                         f.m_TypeIDFilter.Text = "FRAME-500"
                                         ' With m_SaveAtApply checked, the price reaches the
                                         ' database even though only Apply is clicked before
                                         ' Cancel.
                                         f.m_SaveAtApply.Checked = True
                                         f.CmdEdit.PerformClick()
                                         f.C_price1TextBox.Focus()
                                         ' The box passes through an empty value, the case that
                                         ' must raise no error, before 15.00 is typed.
                                         f.C_price1TextBox.Text = ""
                                         f.C_price1TextBox.Text = "15.00"
                                         Validated(f.C_price1TextBox)
                                         f.CmdApply.PerformClick()
                                         f.CmdCancelEdit.PerformClick()
                                         f.Close()
                                     End Sub)
        Harness.Run(Sub()
                        Using frm As New QuickInvt
                            frm.ReceiveVars("S")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal(15D, CDec(Scalar("SELECT c_price1 FROM Inventory WHERE c_itemno = 'FRAME-500'")))
    End Sub

    ''' <summary>
    ''' A user emptying a number box of the item file to type another value (a price, the cost,
    ''' the re-order point, an alternate quantity): no error; the value typed next is kept.
    ''' </summary>
    <Fact>
    Public Sub EmptyingANumberBoxOnTheWayToAnotherValueIsNoError()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        AddItem("FRAME-600", 5D, 2D)
        Dim vl_Typed As String = ""
        Harness.Run(Sub()
                        Dim f = OpenInventory("H")
                        f.m_TypeIDFilter.Text = "FRAME-600"
                        f.CmdEdit.PerformClick()
                        ' Each box is emptied and retyped in turn; the values are then read from
                        ' the bound row rather than the boxes, so this checks that 12 reached the
                        ' data.
                        For Each vl_Box In {f.C_price4TextBox, f.C_costTextBox, f.C_reorderTextBox, f.C_altqty1TextBox}
                            vl_Box.Focus()
                            vl_Box.Text = ""
                            vl_Box.Text = "12"
                        Next
                        ' The "0" format turns a stored 12 with decimals into "12" for the
                        ' comparison.
                        vl_Typed = String.Join(",", From c In {"c_price4", "c_cost", "c_reorder", "c_altqty1"} Select CDec(CType(f.InventoryBindingSource.Current, DataRowView)(c)).ToString("0"))
                        f.CmdCancelEdit.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Equal("12,12,12,12", vl_Typed)
    End Sub

    <Fact>
    Public Sub RenamingAnItemNumberChangesItInEveryTable()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        AddItem("FRAME-800", 5D, 2D)
        Dim ods As New OrdersDataSet
        Dim ol = ods.Details.NewDetailsRow()
        FillDefaults(ol)
        ' An order line for FRAME-800 in Details, so the rename has a second table to change.
        ol.c_keyid = "L8" : ol.c_invno = "108" : ol.c_warehouse = "001" : ol.c_itemno = "FRAME-800" : ol.c_invtkeyid = ItemKey("FRAME-800") : ol.c_statcode = "O"
        ods.Details.AddDetailsRow(ol)
        Call New OrdersDataSetTableAdapters.DetailsTableAdapter().Update(ods.Details)
        Harness.Run(Sub()
                        Dim f = OpenInventory("S")
                        f.m_TypeIDFilter.Text = "FRAME-800"
                        Validated(f.m_TypeIDFilter)
                        ' Waits until FRAME-800 is the current item and the form is idle before
                        ' the rename starts.
                        Harness.WaitUntil(Function() f.C_itemnoTextBox.Text = "FRAME-800" And Not v_cThreadRunning(1))
                        f.InventoryDataGridView.Focus()
                        Application.DoEvents()
                        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                        ' Registered before the link is clicked below: it enters FRAME-801,
                        ' searches, applies and saves.
                        Harness.OnForm(Of ReNameItem)(Sub(r)
                                                          r.m_GetNextPanelOrdNo.Text = "FRAME-801"
                                                          Validated(r.m_GetNextPanelOrdNo)
                                                          r.m_GetNextSearch.PerformClick()
                                                          Harness.Answer("Yes")
                                                          r.CmdApply.PerformClick()
                                                          Harness.Ignore(Of GLUpdates)()
                                                          Harness.Input("na")
                                                          Harness.Answer("OK")
                                                          r.CmdSaveAll.PerformClick()
                                                          r.Close()
                                                      End Sub)
                        ' Raises LinkClicked through the protected OnLinkClicked, passing no Link
                        ' object.
                        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.m_RenameItemLink, {New LinkLabelLinkClickedEventArgs(Nothing)})
                        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                        f.Close()
                    End Sub)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Inventory WHERE c_itemno = 'FRAME-801'")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Inventory WHERE c_itemno = 'FRAME-800'")))
        ' FRAME-800 is gone from Inventory and L8 carries the new number, so the item was changed
        ' in place rather than copied.
        Assert.Equal("FRAME-801", Trim(Scalar("SELECT c_itemno FROM Details WHERE c_keyid = 'L8'")))
    End Sub

    <Fact>
    Public Sub GlobalPriceChangeByVendorRecalculatesTheMatchingItemsOnly()
        TestDatabase.Fresh()
        Session.LogOn()
        AddItem("FRAME-900", 5D, 2D, "V1")
        AddItem("FRAME-901", 5D, 2D, "V2")
        AddItem("FRAME-902", 5D, 2D, "V1")
        ' Only FRAME-900 matches both vendor V1 and catalog ABC; FRAME-901 has the catalog but
        ' vendor V2, and FRAME-902 the vendor but catalog XYZ.
        Exec("UPDATE Inventory SET c_catalog = 'ABC' WHERE c_itemno IN ('FRAME-900', 'FRAME-901')")
        Exec("UPDATE Inventory SET c_catalog = 'XYZ' WHERE c_itemno = 'FRAME-902'")
        Harness.OnForm(Of PriceChg)(Sub(f)
                                        Harness.WaitUntil(Function() f.CmdAddNewRec.Enabled And Not v_cThreadRunning(1))
                                        f.CmdAddNewRec.PerformClick()
                                        f.C_vendnoTextBox.Text = "V1"
                                        f.C_catalog1TextBox.Text = "ABC"
                                        ' Rate 0.10 raises a matching price by 10%: 10 × 1.10 = 11
                                        ' for FRAME-900, while the other two stay at 10.
                                        f.C_rate1TextBox.Text = "0.10000"
                                        f.C_descripTextBox.Text = "Vendor V1 up 10%"
                                        ' Leave follows the last field typed, before Apply stores
                                        ' the rule.
                                        LeaveField(f.C_descripTextBox)
                                        f.CmdApply.PerformClick()
                                        f.TabControl1.SelectedTab = f.TabUpdate
                                        f.UpdCmdUpdate.PerformClick()
                                        f.UpdCmdApply.PerformClick()
                                        Harness.Answer("Yes")
                                        f.CmdSaveAll.PerformClick()
                                        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                                        f.Close()
                                    End Sub)
        Harness.Run(Sub()
                        Using xForm As New PriceChg
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal(11D, CDec(Scalar("SELECT c_price1 FROM Inventory WHERE c_itemno = 'FRAME-900'")))
        Assert.Equal(10D, CDec(Scalar("SELECT c_price1 FROM Inventory WHERE c_itemno = 'FRAME-901'")))
        Assert.Equal(10D, CDec(Scalar("SELECT c_price1 FROM Inventory WHERE c_itemno = 'FRAME-902'")))
        Assert.Equal("Vendor V1 up 10%", Scalar("SELECT c_descrip FROM GlobalPrice WHERE c_vendno = 'V1'"))
    End Sub

    ''' <summary>A stored price change without an update type changes no price and counts nothing.</summary>
    <Fact>
    Public Sub GlobalPriceChangeWithoutAnUpdateTypeLeavesThePrices()
        TestDatabase.Fresh()
        Session.LogOn()
        AddItem("FRAME-900", 5D, 2D, "V1")
        Exec("UPDATE Inventory SET c_catalog = 'ABC' WHERE c_itemno = 'FRAME-900'")
        ' Same vendor, catalog and rate as the rule above, but no update type is stored.
        Exec("INSERT INTO GlobalPrice (c_keyid, c_descrip, c_vendno, c_catalog1, c_rate1, c_base) VALUES ('00001', 'No type', 'V1', 'ABC', 0.1, '1')")
        Dim vl_Count As String = ""
        Dim vl_Price As Decimal = -1
        Harness.OnForm(Of PriceChg)(Sub(f)
                                        Harness.WaitUntil(Function() f.CmdAddNewRec.Enabled And Not v_cThreadRunning(1))
                                        f.TabControl1.SelectedTab = f.TabUpdate
                                        f.UpdCmdUpdate.PerformClick()
                                        vl_Count = f.C_updcountTextBox.Text
                                        ' Read from the form's own loaded Inventory row, its only
                                        ' item, with nothing saved.
                                        vl_Price = f.InventoryDataSet.Inventory(0).c_price1
                                        f.Close()
                                    End Sub)
        Harness.Run(Sub()
                        Using xForm As New PriceChg
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal("0", vl_Count)
        Assert.Equal(10D, vl_Price)
    End Sub

    ''' <summary>An open order line of warehouse 001 for the item (c_done False: still in work), with its order header.</summary>
    Private Shared Sub AddOpenLine(ByVal keyId As String, ByVal invNo As String, ByVal itemNo As String, ByVal qty As Decimal, Optional ByVal done As Boolean = False)
        Dim ods As New OrdersDataSet
        Dim m = ods.Master.NewMasterRow()
        ' The header is saved before its line, each through its own adapter, so the line's c_invno
        ' has a Master row.
        FillDefaults(m)
        m.c_invno = invNo : m.c_warehouse = "001" : m.c_statcode = "O" : m.c_typeorder = "W"
        ods.Master.AddMasterRow(m)
        Call New OrdersDataSetTableAdapters.MasterTableAdapter().Update(ods.Master)
        Dim ol = ods.Details.NewDetailsRow()
        FillDefaults(ol)
        ol.c_keyid = keyId : ol.c_invno = invNo : ol.c_warehouse = "001" : ol.c_itemno = itemNo : ol.c_invtkeyid = ItemKey(itemNo)
        ' c_aloc equals the quantity ordered; done True marks the lines the WIP screens must leave
        ' out.
        ol.c_statcode = "O" : ol.c_typeorder = "W" : ol.c_class = "Standard Unit" : ol.c_qtyord = qty : ol.c_aloc = qty : ol.c_done = done
        ods.Details.AddDetailsRow(ol)
        Call New OrdersDataSetTableAdapters.DetailsTableAdapter().Update(ods.Details)
    End Sub

    Private Shared Function GridInvNos(ByVal grid As DataGridView) As String()
        ' Trimmed c_invno of each row's bound DataRowView, in the grid's display order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Trim(CType(r.DataBoundItem, DataRowView)("c_invno").ToString())).ToArray()
    End Function

    <Fact>
    Public Sub HostWIPListsTheOpenLinesNotDoneAndPrintsTheirRouteManifest()
        TestDatabase.Fresh()
        Session.LogOn()
        AddItem("FRAME-600", 5D, 2D)
        AddOpenLine("W1", "00000601", "FRAME-600", 2D)
        ' W2 is the same kind of line but done, so only 00000601 should appear.
        AddOpenLine("W2", "00000602", "FRAME-600", 3D, True)
        Dim vl_Listed As String() = Nothing
        Dim vl_Printed As String() = Nothing
        Harness.OnForm(Of PrintWIP)(Sub(f)
                                        ' Waits until the report has data, then takes the invoice
                                        ' numbers from its first table.
                                        Harness.WaitUntil(Function() f.ReportViewer1.ReportData IsNot Nothing, 20)
                                        vl_Printed = f.ReportViewer1.ReportData.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) Trim(r("c_invno").ToString())).ToArray()
                                        f.Close()
                                    End Sub)
        Harness.Run(Sub()
                        ' Orders > Host-WIP
                        v_OpenFormsL(5) = True
                        Dim xForm As New HostWIP
                        xForm.TopLevel = True
                        xForm.Show()
                        ' DoEvents lets the form's load finish before the grid is read.
                        Application.DoEvents()
                        vl_Listed = GridInvNos(xForm.DetailsDataGridView)
                        xForm.CmdPrint.PerformClick()
                        xForm.CmdCancelEdit.PerformClick()
                    End Sub)
        Assert.Equal({"00000601"}, vl_Listed)
        Assert.Equal({"00000601"}, vl_Printed)
        ' Cancelling the screen cleared entry 5 of v_OpenFormsL, which was set above.
        Assert.False(v_OpenFormsL(5))
    End Sub

    <Fact>
    Public Sub RemoteWIPListsTheOpenLinesNotDoneAndPrintsTheirLoadSheet()
        TestDatabase.Fresh()
        Session.LogOn()
        AddItem("FRAME-610", 5D, 2D)
        AddOpenLine("W3", "00000611", "FRAME-610", 2D)
        AddOpenLine("W4", "00000612", "FRAME-610", 3D, True)
        ' Only W3 ships from 001, and W4 is done anyway, so 00000611 is the one line listed.
        Exec("UPDATE Details SET c_shipfrom = '001' WHERE c_keyid = 'W3'")
        Dim vl_Listed As String() = Nothing
        Dim vl_Printed As String() = Nothing
        Harness.OnForm(Of PrintWIP)(Sub(f)
                                        Harness.WaitUntil(Function() f.ReportViewer1.ReportData IsNot Nothing, 20)
                                        vl_Printed = f.ReportViewer1.ReportData.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) Trim(r("c_invno").ToString())).ToArray()
                                        f.Close()
                                    End Sub)
        Harness.Run(Sub()
                        ' Orders > Remote-WIP
                        v_OpenFormsL(6) = True
                        Dim xForm As New RemoteWIP
                        xForm.TopLevel = True
                        xForm.Show()
                        Application.DoEvents()
                        vl_Listed = GridInvNos(xForm.DetailsDataGridView)
                        xForm.CmdPrint.PerformClick()
                        xForm.CmdCancelEdit.PerformClick()
                    End Sub)
        Assert.Equal({"00000611"}, vl_Listed)
        Assert.False(v_OpenFormsL(6))
    End Sub

    <Fact>
    Public Sub RemoteWIPManifestPrintsTheLinesOfTheChosenOrderType()
        TestDatabase.Fresh()
        Session.LogOn()
        AddItem("FRAME-630", 5D, 2D)
        AddOpenLine("W6", "00000631", "FRAME-630", 2D)
        AddOpenLine("W7", "00000632", "FRAME-630", 3D)
        ' Both lines ship from 001; W7 and its header 00000632 become type S, while W6 stays W.
        Exec("UPDATE Details SET c_shipfrom = '001'")
        Exec("UPDATE Details SET c_typeorder = 'S' WHERE c_keyid = 'W7'")
        Exec("UPDATE Master SET c_typeorder = 'S' WHERE c_invno = '00000632'")
        Dim vl_Printed As New List(Of String)
        ' One handler per print, consumed in order W then S, each recording the invoice numbers
        ' that run printed.
        For Each vl_Type As String In {"W", "S"}
            Harness.OnForm(Of PrintWIP)(Sub(f)
                                            Harness.WaitUntil(Function() f.ReportViewer1.ReportData IsNot Nothing, 20)
                                            vl_Printed.Add(String.Join(",", f.ReportViewer1.ReportData.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) Trim(r("c_invno").ToString()))))
                                            f.Close()
                                        End Sub)
        Next
        Harness.Run(Sub()
                        ' Orders > Remote-WIP, ShipTo Manifest of type W, then of type S
                        v_OpenFormsL(6) = True
                        Dim xForm As New RemoteWIP
                        xForm.TopLevel = True
                        xForm.Show()
                        Application.DoEvents()
                        xForm.m_ShipToManifestRadio.Checked = True
                        For Each vl_Type As String In {"W", "S"}
                            ' The chosen type limits the manifest: W prints 00000631 and S prints
                            ' 00000632.
                            xForm.m_TypeOrderComboBox.SelectedItem = vl_Type
                            xForm.CmdPrint.PerformClick()
                        Next
                        xForm.CmdCancelEdit.PerformClick()
                    End Sub, 60)
        Assert.Equal({"00000631", "00000632"}, vl_Printed.ToArray())
    End Sub

    <Fact>
    Public Sub InqHostWIPShowsTheItemsOpenLines()
        TestDatabase.Fresh()
        Session.LogOn()
        AddItem("FRAME-620", 5D, 2D)
        AddItem("FRAME-621", 5D, 2D)
        AddOpenLine("W5", "00000621", "FRAME-620", 2D)
        AddOpenLine("W6", "00000622", "FRAME-621", 3D)
        Dim vl_Listed As String() = Nothing
        Harness.OnForm(Of InqHostWIP)(Sub(f)
                                          vl_Listed = GridInvNos(f.DetailsDataGridView)
                                          f.CmdCancelEdit.PerformClick()
                                      End Sub)
        Harness.Run(Sub()
                        ' as the item file's WIP link opens it for the item shown
                        Using ChgV3 As New InqHostWIP : ChgV3.ReceiveVars("I", "FRAME-620", ItemKey("FRAME-620")) : ChgV3.TopLevel = True : ChgV3.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal({"00000621"}, vl_Listed)
    End Sub

    <Fact>
    Public Sub WidthOptionSavedInUserSelOptionsIsReadBack()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        Harness.OnForm(Of UserSelOptions)(Sub(f)
                                              ' Positions the binding on W00001 and renames it
                                              ' from 1 inch to 2 inch; EndEdit commits the change
                                              ' before saving.
                                              f.SelOptionsBindingSource.Position = f.SelOptionsBindingSource.Find("c_keyid", "W00001")
                                              Dim r = CType(f.SelOptionsBindingSource.Current, DataRowView)
                                              r("c_selname") = "2 inch"
                                              f.SelOptionsBindingSource.EndEdit()
                                              Harness.Answer("Yes")
                                              f.CmdSaveAll.PerformClick()
                                              f.CmdCancelEdit.PerformClick()
                                          End Sub)
        Harness.Run(Sub()
                        ' System > LookUp Tables > Widths and Matrix
                        Using xForm As New UserSelOptions
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal("2 inch", Trim(Scalar("SELECT c_selname FROM SelOptions WHERE c_keyid = 'W00001'")))
    End Sub

    <Fact>
    Public Sub RenameAllItemNumbersReplacesThePrefixInEveryTable()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPickLists()
        AddItem("OLD-700", 5D, 2D)
        AddOpenLine("W7", "00000701", "OLD-700", 2D)
        ' the list the export screen hands over: the item file rows to rename
        Dim vl_List As New InventoryDataSet
        ' Every item is copied into SubInvtList by shared column names; SubInvtList columns that
        ' Inventory lacks keep their defaults.
        Call New InventoryDataSetTableAdapters.InventoryTableAdapter().Fill(vl_List.Inventory)
        For Each vl_Item As InventoryDataSet.InventoryRow In vl_List.Inventory.Rows
            Dim r = vl_List.SubInvtList.NewRow()
            For Each c As DataColumn In vl_List.SubInvtList.Columns
                If vl_List.Inventory.Columns.Contains(c.ColumnName) Then r(c) = vl_Item(c.ColumnName)
            Next
            vl_List.SubInvtList.Rows.Add(r)
        Next
        Harness.OnForm(Of ReNameItemGlobal)(Sub(f)
                                                ' Each text is validated as a user leaving its box
                                                ' would; OLD- is swapped for NEW-, so OLD-700
                                                ' becomes NEW-700.
                                                f.m_GetChrRemoved.Text = "OLD-"
                                                Validated(f.m_GetChrRemoved)
                                                f.m_GetChrAdded.Text = "NEW-"
                                                Validated(f.m_GetChrAdded)
                                                Harness.Answer("Yes")
                                                Harness.Ignore(Of GLUpdates)()
                                                Harness.Input("na")
                                                Harness.Answer("OK")
                                                f.CmdApply.PerformClick()
                                            End Sub)
        Harness.Run(Sub()
                        Using t_RenameForm As New ReNameItemGlobal
                            t_RenameForm.ReceiveVars(vl_List)
                            t_RenameForm.TopLevel = True
                            t_RenameForm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Inventory WHERE c_itemno = 'NEW-700'")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Inventory WHERE c_itemno = 'OLD-700'")))
        ' The open order line W7 carries the new number too.
        Assert.Equal("NEW-700", Trim(Scalar("SELECT c_itemno FROM Details WHERE c_keyid = 'W7'")))
    End Sub

End Class
