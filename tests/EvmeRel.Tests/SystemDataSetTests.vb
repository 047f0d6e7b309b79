' Tests of the typed SystemDataSet, akSystemDataSet and GenLedgerDataSet through the SQL Server stand-in:
' the install rows a first start reads, the filtered Fill queries, and TableAdapterManager.UpdateAll.
Imports EvmeRel.SystemDataSetTableAdapters

Public Class SystemDataSetTests

    ''' <summary>
    ''' Trims each value of the column, sorts them and joins them with commas, so a comparison
    ''' ignores row order and blank padding; for example, rows "001 " and "000" give "000,001".
    ''' </summary>
    Private Shared Function Keys(table As DataTable, column As String) As String
        Return String.Join(",", table.Rows.Cast(Of DataRow)().Select(Function(r) Trim(CStr(r(column)))).OrderBy(Function(k) k))
    End Function

    ' The row whose key column, trimmed, is key (the stand-in may hand back string columns blank-padded).
    Private Shared Function Row(table As DataTable, column As String, key As String) As Object
        ' First throws when no row matches, so a missing key fails the test at the lookup; because
        ' the result is an Object, a caller's .c_sysid05 or .Delete() binds late, and one helper
        ' serves every typed table.
        Return table.Rows.Cast(Of DataRow)().First(Function(r) Trim(CStr(r(column))) = key)
    End Function

    <Fact>
    Public Sub FirstStartReadsTheInstallRows()
        TestDatabase.Fresh()
        Dim ds As New SystemDataSet()
        Dim ak As New akSystemDataSet()

        Dim licence As New UserLicenseTableAdapter()
        ' A fresh install holds two licence rows, master 000 and seat 001; Fill returns the number
        ' of rows it loaded.
        Assert.Equal(2, licence.Fill(ds.UserLicense))
        Assert.Equal("000,001", Keys(ds.UserLicense, "c_keyid"))
        ' The generated Fill clears the table first by default, so the one row left is at index 0.
        Assert.Equal(1, licence.FillByKeyID(ds.UserLicense, "000"))
        Dim master = ds.UserLicense(0)
        Assert.Equal("000", Trim(master.c_keyid))
        Assert.Equal("1", Trim(master.c_licensecnt))
        Assert.Equal("3", Trim(master.c_sysid01))
        Assert.Equal("", Trim(master.c_sysid02))
        Assert.Equal("0000", Trim(master.c_sysid03))

        ' The akSystemDataSet's SysID table holds the single install row 0000.
        Assert.Equal(1, New akSystemDataSetTableAdapters.SysIDTableAdapter().Fill(ak.SysID))
        Assert.Equal("0000", Trim(ak.SysID(0).c_keyid))
        Assert.Equal("3", Trim(ak.SysID(0).c_pmak01))
        Assert.Equal("", Trim(ak.SysID(0).c_pmak03))
        Assert.Equal("3", Trim(ak.SysID(0).c_pmak05))

        Assert.Equal(1, New UsersTableAdapter().FillByUserID(ds.Users, "001"))
        Assert.True(ds.Users(0).c_active)
        ' The user's warehouse string still has 250 characters after trimming, so its last
        ' position is not a blank.
        Assert.Equal(250, Trim(ds.Users(0).c_warehouse).Length)
        ' No user 002 exists at install, and FillByUserID then returns 0.
        Assert.Equal(0, New UsersTableAdapter().FillByUserID(ds.Users, "002"))
        Call New UserGroupsTableAdapter().Fill(ds.UserGroups)
        Assert.Equal("001", Trim(ds.UserGroups(0).c_usergroupid))
        ' The group's options string holds at least 102 characters once trimmed.
        Assert.True(Trim(ds.UserGroups(0).c_options).Length >= 102)

        Assert.Equal(1, New WarehouseTableAdapter().FillBySysID(ds.Warehouse, "001"))
        Dim wh = ds.Warehouse(0)
        Assert.True(wh.c_active)
        Assert.Equal("United States", Trim(wh.c_country))
        Assert.Equal("01", Trim(wh.c_curtprd))
        ' The installed warehouse already has a last-close date.
        Assert.False(wh.Isc_lstcldateNull())

        ' The install holds four sales-call codes, 001 to 004.
        Assert.Equal(4, New SalesCallTableAdapter().Fill(ds.SalesCall))
        Assert.Equal("001,002,003,004", Keys(ds.SalesCall, "c_codeid"))
    End Sub

    <Fact>
    Public Sub SystemFillQueriesReturnTheirRowsOnly()
        TestDatabase.Fresh()
        Dim ds As New SystemDataSet()
        ' Only the four adapters whose tables get rows are set; InsertUpdateDelete sends the added
        ' rows in the insert pass.
        Dim manager As New TableAdapterManager() With {
            .WarehouseTableAdapter = New WarehouseTableAdapter(),
            .LookUp2TableAdapter = New LookUp2TableAdapter(),
            .SelOptionsTableAdapter = New SelOptionsTableAdapter(),
            .SysMiscTableAdapter = New SysMiscTableAdapter(),
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}

        Dim wh = ds.Warehouse.NewWarehouseRow()
        wh.c_sysid = "002" : wh.c_selname = "002 Second" : wh.c_active = False
        ds.Warehouse.AddWarehouseRow(wh)
        ' Each spec holds key, levelid, typeid, level and active; L4 is the only row at levelid 3,
        ' L5 is inactive and L6 is at level 1, so each filter below leaves out a different row.
        For Each spec In {"L1,1,02,2,True", "L2,1,03,2,True", "L3,2,04,2,True", "L4,3,02,2,True", "L5,2,02,2,False", "L6,2,02,1,True"}
            Dim p = spec.Split(","c)
            Dim r = ds.LookUp2.NewLookUp2Row()
            r.c_keyid = p(0) : r.c_levelid = p(1) : r.c_typeid = p(2) : r.c_level = p(3) : r.c_active = CBool(p(4))
            ds.LookUp2.AddLookUp2Row(r)
        Next
        For Each spec In {"S1,03", "S2,05", "S3,05", "S4,11"}
            Dim p = spec.Split(","c)
            Dim r = ds.SelOptions.NewSelOptionsRow()
            r.c_keyid = p(0) : r.c_typeid = p(1)
            ds.SelOptions.AddSelOptionsRow(r)
        Next
        For Each spec In {"001,00", "002,01", "003,00"}
            Dim p = spec.Split(","c)
            Dim r = ds.SysMisc.NewSysMiscRow()
            r.c_keyid = p(0) : r.c_typecode = p(1)
            ds.SysMisc.AddSysMiscRow(r)
        Next
        ' 1 warehouse + 6 LookUp2 + 4 SelOptions + 3 SysMisc = 14 inserted rows, the count
        ' UpdateAll returns.
        Assert.Equal(14, manager.UpdateAll(ds))

        Dim check As New SystemDataSet()
        Dim warehouses As New WarehouseTableAdapter()
        warehouses.Fill(check.Warehouse)
        Assert.Equal("001,002", Keys(check.Warehouse, "c_sysid"))
        ' Each Fill clears the table first, so Keys sees only the rows of that query.
        warehouses.FillBySysID(check.Warehouse, "002")
        Assert.Equal("002", Keys(check.Warehouse, "c_sysid"))
        warehouses.FillByActive(check.Warehouse, True)
        ' 002 was saved with c_active False, so only 001 passes FillByActive(True).
        Assert.Equal("001", Keys(check.Warehouse, "c_sysid"))
        warehouses.FillByActive(check.Warehouse, False)
        Assert.Equal("002", Keys(check.Warehouse, "c_sysid"))

        Dim lookups As New LookUp2TableAdapter()
        lookups.FillByLevelID(check.LookUp2, "1")
        Assert.Equal("L1,L2", Keys(check.LookUp2, "c_keyid"))
        lookups.FillByNotStates(check.LookUp2, "3")
        ' FillByNotStates drops levelid "3", which only L4 has.
        Assert.Equal("L1,L2,L3,L5,L6", Keys(check.LookUp2, "c_keyid"))
        lookups.FillByTypeID(check.LookUp2, "02", "2", True)
        ' Type 02, level 2 and active gives L1 and L4; L5 fails on active and L6 on level.
        Assert.Equal("L1,L4", Keys(check.LookUp2, "c_keyid"))

        Call New SelOptionsTableAdapter().FillByTypeID(check.SelOptions, "05")
        Assert.Equal("S2,S3", Keys(check.SelOptions, "c_keyid"))
        Call New SysMiscTableAdapter().FillByTypeSet(check.SysMisc, "00")
        ' Only 001 and 003 come back under type code 00, so no install row of SysMisc carries that
        ' code.
        Assert.Equal("001,003", Keys(check.SysMisc, "c_keyid"))
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRows()
        TestDatabase.Fresh()

        ' SystemDataSet, as the trial start-up saves UserLicense and the logon saves Users.
        Dim ds As New SystemDataSet()
        Dim licence As New UserLicenseTableAdapter()
        Dim users As New UsersTableAdapter()
        licence.Fill(ds.UserLicense)
        users.Fill(ds.Users)
        ' One change, one delete and one insert on UserLicense, plus one change on Users, make the
        ' 4 rows UpdateAll returns.
        Row(ds.UserLicense, "c_keyid", "000").c_sysid05 = "1"
        Row(ds.UserLicense, "c_keyid", "001").Delete()
        Dim seat = ds.UserLicense.NewUserLicenseRow()
        seat.c_keyid = "002" : seat.c_custno = "000000" : seat.c_shipno = "000000" : seat.c_licensecnt = "0"
        ds.UserLicense.AddUserLicenseRow(seat)
        Row(ds.Users, "c_userid", "001").c_logon = "Y"
        Dim manager As New TableAdapterManager() With {
            .UserLicenseTableAdapter = licence, .UsersTableAdapter = users, .Connection = Nothing,
            .BackupDataSetBeforeUpdate = False, .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        Assert.Equal(4, manager.UpdateAll(ds))
        ' UpdateAll accepts the changes after the save, so nothing is left pending.
        Assert.False(ds.HasChanges())

        Dim back As New SystemDataSet()
        Call New UserLicenseTableAdapter().Fill(back.UserLicense)
        Call New UsersTableAdapter().Fill(back.Users)
        ' Seat 001 is gone and seat 002 was added; master 000 keeps its changed c_sysid05.
        Assert.Equal("000,002", Keys(back.UserLicense, "c_keyid"))
        Assert.Equal("1", Trim(Row(back.UserLicense, "c_keyid", "000").c_sysid05))
        Assert.Equal("Y", Trim(Row(back.Users, "c_userid", "001").c_logon))

        ' akSystemDataSet, as the first trial run saves SysID.
        Dim ak As New akSystemDataSet()
        Dim sysid As New akSystemDataSetTableAdapters.SysIDTableAdapter()
        sysid.Fill(ak.SysID)
        Row(ak.SysID, "c_keyid", "0000").c_pmak01 = "9"
        ' AddSysIDRow takes the key and then five more column values, in column order.
        ak.SysID.AddSysIDRow("0001", "a", "b", "c", "d", "e")
        Dim akManager As New akSystemDataSetTableAdapters.TableAdapterManager() With {
            .SysIDTableAdapter = sysid, .UpdateOrder = akSystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' The change to 0000 and the insert of 0001 make 2 rows; the delete of 0001 alone then
        ' makes 1.
        Assert.Equal(2, akManager.UpdateAll(ak))
        Row(ak.SysID, "c_keyid", "0001").Delete()
        Assert.Equal(1, akManager.UpdateAll(ak))
        Dim akBack As New akSystemDataSet()
        Call New akSystemDataSetTableAdapters.SysIDTableAdapter().Fill(akBack.SysID)
        Assert.Equal("0000", Keys(akBack.SysID, "c_keyid"))
        Assert.Equal("9", Trim(akBack.SysID(0).c_pmak01))

        ' GenLedgerDataSet, as AddWebOrders marks web order lines consumed.
        Dim gl As New GenLedgerDataSet()
        Dim web As New GenLedgerDataSetTableAdapters.WebOrdersTableAdapter()
        Dim glManager As New GenLedgerDataSetTableAdapters.TableAdapterManager() With {
            .WebOrdersTableAdapter = web, .UpdateOrder = GenLedgerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' The fields are key, customer, ship-to and status; W2 is closed, W3 has another ship-to
        ' and W4 another customer, so only W1 and W5 match the open filter.
        For Each spec In {"W1,004902,004370,O", "W2,004902,004370,C", "W3,004902,000001,O", "W4,000001,004370,O", "W5,004902,004370,O"}
            Dim p = spec.Split(","c)
            Dim r = gl.WebOrders.NewWebOrdersRow()
            r.c_keyid = p(0) : r.c_custno = p(1) : r.c_shipno = p(2) : r.c_statcode = p(3) : r.c_qtyord = 2D
            gl.WebOrders.AddWebOrdersRow(r)
        Next
        Assert.Equal(5, glManager.UpdateAll(gl))
        web.FillByCustNoShip(gl.WebOrders, "004902", "004370", "O")
        Assert.Equal("W1,W5", Keys(gl.WebOrders, "c_keyid"))
        Row(gl.WebOrders, "c_keyid", "W1").c_statcode = "C"
        Row(gl.WebOrders, "c_keyid", "W5").Delete()
        ' W1 closed and W5 deleted make 2 rows.
        Assert.Equal(2, glManager.UpdateAll(gl))
        web.FillByCustNoShip(gl.WebOrders, "004902", "004370", "C")
        ' The closed filter now finds W1 and the original W2, and no open row is left for that
        ' customer and ship-to.
        Assert.Equal("W1,W2", Keys(gl.WebOrders, "c_keyid"))
        web.FillByCustNoShip(gl.WebOrders, "004902", "004370", "O")
        Assert.Equal(0, gl.WebOrders.Count)
    End Sub

    ''' <summary>A SystemDataSet passed through serialization arrives with its rows, with or without its schema.</summary>
    <Fact>
    Public Sub SerializedDataSetArrivesWithItsRows()
        ' The loop runs both schema modes; with ExcludeSchema the typed class has to rebuild its
        ' tables itself for the SysMisc row to arrive.
        For Each vl_Mode In {SchemaSerializationMode.IncludeSchema, SchemaSerializationMode.ExcludeSchema}
            Dim ds As New SystemDataSet() With {.SchemaSerializationMode = vl_Mode}
            Dim r = ds.SysMisc.NewSysMiscRow()
            r.c_keyid = "001" : r.c_typecode = "00"
            ds.SysMisc.AddSysMiscRow(r)
            Dim vl_Copy As SystemDataSet
            Using vl_Stream As New IO.MemoryStream()
                Dim vl_Formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                vl_Formatter.Serialize(vl_Stream, ds)
                ' The stream is rewound because Deserialize reads from the current position, which
                ' is at the end after Serialize.
                vl_Stream.Position = 0
                vl_Copy = CType(vl_Formatter.Deserialize(vl_Stream), SystemDataSet)
            End Using
            Assert.Equal("001", Keys(vl_Copy.SysMisc, "c_keyid"))
        Next
    End Sub

End Class
