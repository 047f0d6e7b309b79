' Seeds an InventoryDataSet in memory, saves it through a TableAdapterManager, then runs each Fill
' query of the typed adapters and compares the keys left in the table with the rows the seed data
' should match. AddRow builds rows from column-name/value pairs, Keys reduces a table to a sorted
' comma list of trimmed primary keys, and Manager wires one adapter per saved table. Each test
' calls TestDatabase.Fresh before seeding. Every Fill replaces the table's rows, so each assertion
' sees only what the query just returned.
Imports EvmeRel.InventoryDataSetTableAdapters

' InventoryDataSet through the SQL Server stand-in: each query the jobs rest on returns the rows its
' filter names and no others, and TableAdapterManager.UpdateAll saves added, changed and deleted rows.
Public Class InventoryDataSetTests

    ' Adds a row to the table from name/value pairs.
    Private Shared Sub AddRow(ByVal table As DataTable, ByVal ParamArray values() As Object)
        ' Columns not named in values keep their defaults, DBNull unless the column sets one,
        ' which is how the seed rows leave c_descrip, c_spare1 and the like unset.
        Dim row As DataRow = table.NewRow()
        ' values alternates name and value: ("c_keyid", "K1", "c_active", True) runs i = 0 and 2.
        ' An odd count makes values(i + 1) index past the end and throw, and an unknown column
        ' name throws from the row indexer.
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        ' The row is attached in Added state, so the next UpdateAll inserts it.
        table.Rows.Add(row)
    End Sub

    ' The key values of the table's rows, sorted and joined with commas.
    Private Shared Function Keys(ByVal table As DataTable) As String
        Dim list As New List(Of String)
        For Each row As DataRow In table.Rows
            ' Only the first primary-key column is read, which suits these single-column keys; a
            ' table with no primary key throws here. Trim drops any padding the value comes back
            ' with from the database.
            list.Add(Trim(CStr(row(table.PrimaryKey(0)))))
        Next
        ' Ordinal sorting makes the result independent of fill order and culture.
        list.Sort(StringComparer.Ordinal)
        Return String.Join(",", list)
    End Function

    ''' <summary>
    ''' One adapter for each table the tests here save; SubInvtList gets none, since the tests only
    ''' fill it or merge into it.
    ''' </summary>
    Private Shared Function Manager() As TableAdapterManager
        Dim tam As New TableAdapterManager
        tam.InventoryTableAdapter = New InventoryTableAdapter
        tam.BomKitTableAdapter = New BomKitTableAdapter
        tam.MasterTableAdapter = New MasterTableAdapter
        tam.DetailsTableAdapter = New DetailsTableAdapter
        tam.VendorTableAdapter = New VendorTableAdapter
        tam.AdjustTableAdapter = New AdjustTableAdapter
        tam.poShipToTableAdapter = New poShipToTableAdapter
        tam.GlobalPriceTableAdapter = New GlobalPriceTableAdapter
        tam.SubInvtListTableAdapter = Nothing
        tam.BackupDataSetBeforeUpdate = False
        ' InsertUpdateDelete sends all inserts, then updates, then deletes across the tables;
        ' BackupDataSetBeforeUpdate False skips the copy the manager would otherwise keep for
        ' restoring after a failed save.
        tam.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Return tam
    End Function

    ''' <summary>
    ''' Two warehouses, active and inactive, classes Misc and Frame, ITEM1 in both warehouses, two
    ''' SHIPPING numbers and two vendors, so each filter below picks a different subset; K5 also
    ''' carries c_spare1 and c_spare4 for the SubInvtList copy check.
    ''' </summary>
    Private Shared Sub SeedInventory(ByVal ds As InventoryDataSet)
        Dim t As DataTable = ds.Inventory
        AddRow(t, "c_keyid", "K1", "c_warehouse", "001", "c_itemno", "ITEM1", "c_active", True, "c_class", "Misc", "c_vendno", "V00001", "c_descrip", "First")
        AddRow(t, "c_keyid", "K2", "c_warehouse", "001", "c_itemno", "ITEM2", "c_active", False, "c_class", "Frame", "c_vendno", "V00002")
        AddRow(t, "c_keyid", "K3", "c_warehouse", "002", "c_itemno", "ITEM1", "c_active", True, "c_class", "Frame", "c_vendno", "V00002")
        AddRow(t, "c_keyid", "K4", "c_warehouse", "002", "c_itemno", "SHIPPING01", "c_active", True, "c_class", "Misc")
        AddRow(t, "c_keyid", "K5", "c_warehouse", "001", "c_itemno", "SHIPPING02", "c_active", True, "c_class", "Frame", "c_spare1", 1.5D, "c_spare4", CShort(2))
    End Sub

    <Fact>
    Public Sub InventoryQueries_ReturnTheRowsTheirFilterNames()
        TestDatabase.Fresh()
        Dim ds As New InventoryDataSet
        SeedInventory(ds)
        ' The seed is saved and then read back, so every assertion checks rows that went through
        ' the insert and the query rather than the in-memory seed.
        Manager().UpdateAll(ds)

        Dim ta As New InventoryTableAdapter
        Dim t As DataTable = ds.Inventory
        ta.Fill(ds.Inventory)
        Assert.Equal("K1,K2,K3,K4,K5", Keys(t))
        ta.FillByKeyID(ds.Inventory, "K3")
        Assert.Equal("K3", Keys(t))
        ta.FillByWarehouse(ds.Inventory, "001")
        Assert.Equal("K1,K2,K5", Keys(t))
        ' Warehouse 001 holds K1, K2 and K5; K2 is inactive, leaving K1,K5.
        ta.FillByWareActive(ds.Inventory, "001", True)
        Assert.Equal("K1,K5", Keys(t))
        ta.FillByActive(ds.Inventory, True)
        Assert.Equal("K1,K3,K4,K5", Keys(t))
        ta.FillByClass(ds.Inventory, "Misc")
        Assert.Equal("K1,K4", Keys(t))
        ' ITEM1 is in 001 (K1) and 002 (K3), so the warehouse picks K3; FillBySubItemNo below
        ' takes no warehouse and returns both.
        ta.FillByItemNo(ds.Inventory, "002", "ITEM1")
        Assert.Equal("K3", Keys(t))
        ta.FillBySubItemNo(ds.Inventory, "ITEM1")
        Assert.Equal("K1,K3", Keys(t))
        ' Both SHIPPING items fit the number pattern; the class Misc leaves K4, since K5 is Frame.
        ta.FillByShipping(ds.Inventory, "SHIPPING%%", "Misc")
        Assert.Equal("K4", Keys(t))
        ' K1 is the only row with vendor V00001; K2 and K3 carry V00002, and K4 and K5 none.
        ta.FillByVendNo(ds.Inventory, "V00001%%%%")
        Assert.Equal("K1", Keys(t))

        ' The sub-inventory list: active items of the warehouse, moved into SubInvtList as
        ' LoadDataThread does.
        ta.FillBySubInvt(ds.Inventory, "001", True)
        Assert.Equal("K1,K5", Keys(t))
        ' Merge brings the filled rows into SubInvtList by column name, keyed on c_keyid; the
        ' c_spare1 check shows non-key values come across too.
        ds.SubInvtList.Merge(ds.Inventory)
        Assert.Equal("K1,K5", Keys(ds.SubInvtList))
        Assert.Equal(1.5D, CDec(ds.SubInvtList.FindByc_keyid("K5")("c_spare1")))

        Dim sub1 As New SubInvtListTableAdapter
        ' From the database SubInvtList returns all five seeded items, not just the merged K1 and
        ' K5.
        sub1.Fill(ds.SubInvtList)
        Assert.Equal("K1,K2,K3,K4,K5", Keys(ds.SubInvtList))
    End Sub

    <Fact>
    Public Sub PurchaseOrderQueries_ReturnTheRowsTheirFilterNames()
        TestDatabase.Fresh()
        Dim ds As New InventoryDataSet
        Dim m As DataTable = ds.Master
        ' P1 and P2 are open in different warehouses, P1 and P4 are not closed, and P3 and P4 have
        ' close dates either side of 2/1/2020.
        AddRow(m, "c_invno", "P1", "c_warehouse", "001", "c_statcode", "O", "c_closed", "N", "c_typeorder", "P")
        AddRow(m, "c_invno", "P2", "c_warehouse", "002", "c_statcode", "O", "c_closed", "Y", "c_typeorder", "P")
        AddRow(m, "c_invno", "P3", "c_warehouse", "001", "c_statcode", "P", "c_closed", "Y", "c_dteclosed", #1/10/2020#)
        AddRow(m, "c_invno", "P4", "c_warehouse", "001", "c_statcode", "T", "c_closed", "N", "c_dteclosed", #3/1/2020#)
        Dim d As DataTable = ds.Details
        ' D1, D3 and D4 are type T and D2 type P; D1, D2 and D4 reference K1; only D4 has c_done2
        ' True; ship dates are 1/5, 2/5, 1/20 and 3/10.
        AddRow(d, "c_keyid", "D1", "c_invno", "P1", "c_warehouse", "001", "c_shipno", "002", "c_statcode", "O", "c_invtkeyid", "K1", "c_itemno", "ITEM1", "c_typeorder", "T", "c_done2", False, "c_dteship", #1/5/2020#)
        AddRow(d, "c_keyid", "D2", "c_invno", "P1", "c_warehouse", "001", "c_shipno", "001", "c_statcode", "O", "c_invtkeyid", "K1", "c_itemno", "ITEM2", "c_typeorder", "P", "c_done2", False, "c_dteship", #2/5/2020#)
        AddRow(d, "c_keyid", "D3", "c_invno", "P3", "c_warehouse", "002", "c_shipno", "001", "c_statcode", "P", "c_invtkeyid", "K3", "c_itemno", "ITEM1", "c_typeorder", "T", "c_done2", False, "c_dteship", #1/20/2020#)
        AddRow(d, "c_keyid", "D4", "c_invno", "P4", "c_warehouse", "001", "c_shipno", "002", "c_statcode", "P", "c_invtkeyid", "K1", "c_itemno", "ITEM1", "c_typeorder", "T", "c_done2", True, "c_dteship", #3/10/2020#)
        Manager().UpdateAll(ds)

        Dim mta As New MasterTableAdapter
        mta.Fill(ds.Master)
        Assert.Equal("P1,P2,P3,P4", Keys(m))
        mta.FillByStatOnly(ds.Master, "O")
        Assert.Equal("P1,P2", Keys(m))
        mta.FillByStatCode(ds.Master, "001", "O")
        Assert.Equal("P1", Keys(m))
        mta.FillByInvNo(ds.Master, "P3")
        Assert.Equal("P3", Keys(m))
        mta.FillByPrdClosed(ds.Master, "N")
        Assert.Equal("P1,P4", Keys(m))
        ' P3 is the only header closed before 2/1/2020; P4 closed later and P1, P2 have no close
        ' date.
        mta.FillByPurgeDate(ds.Master, "O", #2/1/2020#)
        Assert.Equal("P3", Keys(m))

        Dim dta As New DetailsTableAdapter
        dta.Fill(ds.Details)
        Assert.Equal("D1,D2,D3,D4", Keys(d))
        ' D4 also references K1 but has status P.
        dta.FillByAlocSet(ds.Details, "K1", "O")
        Assert.Equal("D1,D2", Keys(d))
        dta.FillByStatOnly(ds.Details, "P")
        Assert.Equal("D3,D4", Keys(d))
        dta.FillByStatCode(ds.Details, "002", "P")
        Assert.Equal("D3", Keys(d))
        dta.FillBySubItemNo(ds.Details, "ITEM1")
        Assert.Equal("D1,D3,D4", Keys(d))
        ' Only D2 (2/5) and D4 (3/10) ship after 2/1/2020.
        dta.FillByPostDate(ds.Details, #2/1/2020#)
        Assert.Equal("D2,D4", Keys(d))
        ' Status P and before the date: D3 (1/20); D4 is P but ships 3/10.
        dta.FillByPurgeDate(ds.Details, "P", #2/1/2020#)
        Assert.Equal("D3", Keys(d))
        ' D4 matches D1 on warehouse, ship number and type but has c_done2 True, so the False flag
        ' leaves D1 alone.
        dta.FillByTranOUT(ds.Details, "001", "001", False)
        Assert.Equal("D1", Keys(d))
        ' D3 is the only type-T, not-done line with ship number 001; D2 has that ship number but
        ' is type P.
        dta.FillByTranIN(ds.Details, "001", "001", False)
        Assert.Equal("D3", Keys(d))
        ' Among the type-T lines that are not done, D3 has status P and D1 status O; only D1 comes
        ' back.
        dta.FillBytypeOrder(ds.Details, "T", "P", False)
        Assert.Equal("D1", Keys(d))
    End Sub

    <Fact>
    Public Sub KitAdjustVendorShipToAndPriceQueries_ReturnTheRowsTheirFilterNames()
        TestDatabase.Fresh()
        Dim ds As New InventoryDataSet
        AddRow(ds.BomKit, "c_keyid", "B1", "c_itemkey", "KIT1", "c_itemno", "ITEM1", "c_sortlock", True)
        AddRow(ds.BomKit, "c_keyid", "B2", "c_itemkey", "KIT1", "c_itemno", "ITEM2")
        AddRow(ds.BomKit, "c_keyid", "B3", "c_itemkey", "KIT2", "c_itemno", "ITEM1")
        AddRow(ds.Adjust, "c_keyid", "A1", "c_itemno", "ITEM1", "c_warehouse", "001", "c_postdte", #1/1/2020#, "c_newonhand", 4D)
        AddRow(ds.Adjust, "c_keyid", "A2", "c_itemno", "ITEM2", "c_warehouse", "001", "c_postdte", #3/1/2020#)
        AddRow(ds.Adjust, "c_keyid", "A3", "c_itemno", "ITEM1", "c_warehouse", "002", "c_postdte", #2/15/2020#)
        AddRow(ds.Vendor, "c_vendno", "V00001", "c_active", True, "c_class", "TF", "c_vendor", "Vendor one")
        AddRow(ds.Vendor, "c_vendno", "V00002", "c_active", False, "c_class", "TF")
        AddRow(ds.Vendor, "c_vendno", "V00003", "c_active", True, "c_class", "AA")
        AddRow(ds.poShipTo, "c_keyid", "00000000S1", "c_ponum", "00000001", "c_typeorder", "S", "c_statcode", "O")
        AddRow(ds.poShipTo, "c_keyid", "00000000P1", "c_ponum", "00000001", "c_typeorder", "P", "c_statcode", "O")
        AddRow(ds.poShipTo, "c_keyid", "00000000S2", "c_ponum", "00000002", "c_typeorder", "S", "c_statcode", "O")
        AddRow(ds.GlobalPrice, "c_keyid", "00001", "c_vendno", "V00001", "c_rate1", 1.12345D, "c_updcount", 3)
        AddRow(ds.GlobalPrice, "c_keyid", "00002", "c_vendno", "V00002")
        Manager().UpdateAll(ds)

        Dim bta As New BomKitTableAdapter
        bta.Fill(ds.BomKit)
        Assert.Equal("B1,B2,B3", Keys(ds.BomKit))
        bta.FillByItemKey(ds.BomKit, "KIT1")
        Assert.Equal("B1,B2", Keys(ds.BomKit))
        bta.FillBySubItemNo(ds.BomKit, "ITEM1")
        Assert.Equal("B1,B3", Keys(ds.BomKit))
        ' Only B1 was given c_sortlock, so this checks the Boolean survives the save and the fill.
        Assert.Equal(True, ds.BomKit.FindByc_keyid("B1")("c_sortlock"))

        Dim ata As New AdjustTableAdapter
        ata.FillByWarehouse(ds.Adjust, "001")
        Assert.Equal("A1,A2", Keys(ds.Adjust))
        ata.FillBySubItemNo(ds.Adjust, "ITEM1")
        Assert.Equal("A1,A3", Keys(ds.Adjust))
        ' A1 (1/1) is the only adjustment posted before 2/1/2020; A3 is 2/15 and A2 3/1.
        ata.FillByPurgeDate(ds.Adjust, #2/1/2020#)
        Assert.Equal("A1", Keys(ds.Adjust))
        Assert.Equal(4D, CDec(ds.Adjust.FindByc_keyid("A1")("c_newonhand")))

        Dim vta As New VendorTableAdapter
        vta.FillByActive(ds.Vendor, True)
        Assert.Equal("V00001,V00003", Keys(ds.Vendor))
        ' Class TF holds V00001 and V00002, and with active False only V00002 remains.
        vta.FillByClassActive(ds.Vendor, "TF", False)
        Assert.Equal("V00002", Keys(ds.Vendor))
        vta.FillByVendNo(ds.Vendor, "V00001")
        Assert.Equal("V00001", Keys(ds.Vendor))
        Assert.Equal("Vendor one", ds.Vendor.FindByc_vendno("V00001")("c_vendor"))

        Dim sta As New poShipToTableAdapter
        ' 00000000P1 shares PO number 00000001 but is type P.
        sta.FillByInvNo(ds.poShipTo, "00000001", "S")
        Assert.Equal("00000000S1", Keys(ds.poShipTo))
        sta.FillByOrderType(ds.poShipTo, "S")
        Assert.Equal("00000000S1,00000000S2", Keys(ds.poShipTo))

        Dim gta As New GlobalPriceTableAdapter
        gta.Fill(ds.GlobalPrice)
        Assert.Equal("00001,00002", Keys(ds.GlobalPrice))
        ' 1.12345 keeps all five decimal places through the save and the fill.
        Assert.Equal(1.12345D, CDec(ds.GlobalPrice.FindByc_keyid("00001")("c_rate1")))
        Assert.Equal(3, ds.GlobalPrice.FindByc_keyid("00001")("c_updcount"))
    End Sub

    <Fact>
    Public Sub UpdateAll_SavesAddedChangedAndDeletedRows_AndMergeUpdatesByKey()
        TestDatabase.Fresh()
        Dim ds As New InventoryDataSet
        SeedInventory(ds)
        AddRow(ds.Master, "c_invno", "P1", "c_statcode", "O", "c_custno", "V00001")
        AddRow(ds.Details, "c_keyid", "D1", "c_invno", "P1", "c_qtyord", 2D)
        Assert.True(Manager().UpdateAll(ds) > 0)

        ' A form's manager with only some adapters set, as the designers wire them.
        Dim tam As New TableAdapterManager
        tam.InventoryTableAdapter = New InventoryTableAdapter
        tam.MasterTableAdapter = New MasterTableAdapter
        tam.DetailsTableAdapter = New DetailsTableAdapter
        tam.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete

        Dim work As New InventoryDataSet
        tam.InventoryTableAdapter.Fill(work.Inventory)
        tam.MasterTableAdapter.Fill(work.Master)
        tam.DetailsTableAdapter.Fill(work.Details)
        work.Inventory.FindByc_keyid("K1")("c_descrip") = "Changed"
        ' A string is assigned to c_onhand; reading 12.5 back below shows the row converts it to
        ' the column's number type.
        work.Inventory.FindByc_keyid("K1")("c_onhand") = "12.50"
        work.Inventory.FindByc_keyid("K2").Delete()
        ' The time of day, to the second, is part of the value checked after the save.
        AddRow(work.Inventory, "c_keyid", "K6", "c_warehouse", "003", "c_itemno", "ITEM6", "c_lstsync", #5/6/2021 7:08:09 AM#)
        ' "DELETE" is only a value: the header must still exist after the save.
        work.Master.FindByc_invno("P1")("c_custno") = "DELETE"
        work.Details.FindByc_keyid("D1").Delete()
        AddRow(work.Details, "c_keyid", "D2", "c_invno", "P1", "c_qtyord", 3D)
        ' With InsertUpdateDelete, D2 is inserted before D1 is deleted; afterwards HasChanges
        ' False shows no row is left pending.
        tam.UpdateAll(work)
        Assert.False(work.HasChanges())

        ' A fresh dataset, so the checks read what the database holds rather than the edited copy.
        Dim check As New InventoryDataSet
        Dim ita As New InventoryTableAdapter
        ita.Fill(check.Inventory)
        Assert.Equal("K1,K3,K4,K5,K6", Keys(check.Inventory))
        Assert.Equal("Changed", check.Inventory.FindByc_keyid("K1")("c_descrip"))
        Assert.Equal(12.5D, CDec(check.Inventory.FindByc_keyid("K1")("c_onhand")))
        Assert.Equal(#5/6/2021 7:08:09 AM#, check.Inventory.FindByc_keyid("K6")("c_lstsync"))
        Dim mta As New MasterTableAdapter
        mta.Fill(check.Master)
        Assert.Equal("DELETE", Trim(check.Master.FindByc_invno("P1")("c_custno")))
        Dim dta As New DetailsTableAdapter
        dta.Fill(check.Details)
        Assert.Equal("D2", Keys(check.Details))

        ' Merging a clone's rows back, as the screens do, updates rows by key instead of adding.
        Dim clone As DataSet = check.Clone()
        ita.FillByKeyID(CType(clone, InventoryDataSet).Inventory, "K3")
        clone.Tables("Inventory").Rows(0)("c_descrip") = "From clone"
        ' Merge matches K3 on the primary key and overwrites its values, so the count stays 5
        ' while c_descrip changes.
        check.Inventory.Merge(clone.Tables("Inventory"))
        Assert.Equal(5, check.Inventory.Rows.Count)
        Assert.Equal("From clone", check.Inventory.FindByc_keyid("K3")("c_descrip"))
    End Sub

End Class
