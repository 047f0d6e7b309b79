' CustomerDataSet and GeneralDataSet through the SQL Server stand-in: the adapters' queries return the
' rows their filter names and no others, and TableAdapterManager.UpdateAll saves added, changed and
' deleted rows. GLsystem is checked as the start-up forms read it from the install data.
Imports EvmeRel.CustomerDataSetTableAdapters
Imports EvmeRel.GeneralDataSetTableAdapters

Public Class CustomerGeneralDataSetTests

    ''' <summary>
    ''' Builds one comparable string from a column: each value is trimmed of its padding, sorted and
    ''' joined with commas, so an assert checks which rows came back and not their order. For
    ''' example, rows "000002 " and "000001" give "000001,000002", and an empty table gives "". The
    ''' column must hold a value in every row, since CStr of DBNull fails.
    ''' </summary>
    Private Shared Function Keys(table As DataTable, column As String) As String
        Return String.Join(",", table.Rows.Cast(Of DataRow)().Select(Function(r) Trim(CStr(r(column)))).OrderBy(Function(k) k))
    End Function

    ''' <summary>
    ''' Takes alternating column names and values, so ("c_custno", "000001", "c_active", True) sets
    ''' two columns. Columns that are not named keep the table's defaults. The count must be even:
    ''' an odd count reads past the end of the array. Rows.Add applies the table's constraints, so a
    ''' repeated key throws here rather than at save time.
    ''' </summary>
    Private Shared Sub AddRow(table As DataTable, ParamArray values() As Object)
        Dim row = table.NewRow()
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        table.Rows.Add(row)
    End Sub

    <Fact>
    Public Sub GLsystemInstallRowsFitTheStartUpReads()
        TestDatabase.Fresh()
        Dim ds As New GeneralDataSet()
        Dim adapter As New GLsystemTableAdapter()
        adapter.Fill(ds.GLsystem)
        ' The install data holds exactly the two GLsystem rows 001 and 002, and nothing else.
        Assert.Equal("001,002", Keys(ds.GLsystem, "c_keyid"))

        ' SysLogon.LoadUserLicense: seats = c_keycnt1 x c_keycnt2 - SysID 0000.c_pmak05 ("3") = the one seat row.
        Dim cnt1 As Int16 = 0
        Dim cnt2 As Int16 = 0
        For Each row As Object In ds.GLsystem.Rows
            If row.c_keyid = "001" Then
                ' TryParse leaves 0 for a blank or non-numeric count. The product then falls to 0
                ' and the seat assertion below fails.
                Int16.TryParse(row.c_keycnt1, cnt1)
                Int16.TryParse(row.c_keycnt2, cnt2)
                ' GLUpdates.pp_GetPassword reads all 25 password columns of row 001 late-bound.
                For i = 1 To 25
                    ' CallByName goes through the row's property by name, so each of c_password1
                    ' to c_password25 must exist on the row for the late-bound read to succeed.
                    Assert.NotNull(Trim(CallByName(row, "c_password" & i, CallType.Get)))
                Next
            End If
        Next
        ' The two counts are Int16, so their product is Int16 too. For example, 2 x 2 = 4, less
        ' the 3 from the system row, leaves the one seat row.
        Assert.Equal(1, cnt1 * cnt2 - 3)

        ' AssignComp.AllowJournal, CloseGL, DotPrintLabels, eMailInvQue read row 002.
        Dim r2 As Object = ds.GLsystem.FindByc_keyid("002")
        Assert.Equal("YYYYYYYYYY", Trim(r2.c_password1))
        Assert.Equal("na", Trim(r2.c_password12))
        Dim testMode As Integer = 0
        ' A blank c_keycnt1 also parses to 0, so this check passes both for "0" and for an empty
        ' value.
        Integer.TryParse(r2.c_keycnt1, testMode)
        Assert.Equal(0, testMode)
        ' Both dates must hold a Date value, because the forms read them directly as dates.
        Assert.IsType(Of Date)(r2.c_lastpost)
        Assert.IsType(Of Date)(r2.c_lastclose)
    End Sub

    <Fact>
    Public Sub CustomerQueriesReturnOnlyTheirRows()
        TestDatabase.Fresh()
        Dim ds As New CustomerDataSet()
        ' Each table saved by UpdateAll needs its adapter set on the manager. InsertUpdateDelete
        ' runs all inserts first, then updates, then deletes.
        Dim manager As New CustomerDataSetTableAdapters.TableAdapterManager() With {
            .BillingTableAdapter = New BillingTableAdapter(), .ShipToTableAdapter = New ShipToTableAdapter(),
            .HistoryTableAdapter = New HistoryTableAdapter(), .DiscountTableAdapter = New DiscountTableAdapter(),
            .CreditCardTableAdapter = New CreditCardTableAdapter(), .PrdBalFwdTableAdapter = New PrdBalFwdTableAdapter(),
            .SalesCallTranTableAdapter = New SalesCallTranTableAdapter(),
            .UpdateOrder = CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' The three accounts are chosen so each filter splits them differently. 000001 is active
        ' with 12.5 owing, 000002 is active with 0, and 000003 is inactive with 40. The phones
        ' 555-0101, 555-0202 and 555-0103 let the phone prefix match 000001 and 000003 only.
        AddRow(ds.Billing, "c_custno", "000001", "c_company", "SMITH FRAMES", "c_locphone", "555-0101", "c_active", True, "c_pbalance", 12.5D)
        AddRow(ds.Billing, "c_custno", "000002", "c_company", "SMITHSON ART", "c_locphone", "555-0202", "c_active", True, "c_pbalance", 0D)
        AddRow(ds.Billing, "c_custno", "000003", "c_company", "JONES GALLERY", "c_locphone", "555-0103", "c_active", False, "c_pbalance", 40D)
        AddRow(ds.ShipTo, "c_shipno", "100001", "c_custno", "000001", "c_active", True)
        AddRow(ds.ShipTo, "c_shipno", "100002", "c_custno", "000001", "c_active", False)
        AddRow(ds.ShipTo, "c_shipno", "100003", "c_custno", "000002", "c_active", True)
        AddRow(ds.History, "c_keyid", "000001000001", "c_custno", "000001", "c_trandte", #1/10/2025#)
        AddRow(ds.History, "c_keyid", "000001000002", "c_custno", "000001", "c_trandte", #3/10/2025#)
        AddRow(ds.History, "c_keyid", "000002000001", "c_custno", "000002", "c_trandte", #1/20/2025#)
        AddRow(ds.PrdBalFwd, "c_keyid", "000001000001", "c_custno", "000001", "c_statcode", "O")
        AddRow(ds.PrdBalFwd, "c_keyid", "000001000002", "c_custno", "000001", "c_statcode", "R")
        AddRow(ds.PrdBalFwd, "c_keyid", "000002000001", "c_custno", "000002", "c_statcode", "O")
        AddRow(ds.Discount, "c_codeid", "D1", "c_custno", "000001", "c_disctype", "M", "c_itemno", "ITEM-1")
        AddRow(ds.Discount, "c_codeid", "D2", "c_custno", "GLOBAL", "c_disctype", "D", "c_itemno", "ITEM-2")
        AddRow(ds.CreditCard, "c_keyid", "C1", "c_custno", "000001", "c_default", True, "c_active", True)
        AddRow(ds.CreditCard, "c_keyid", "C2", "c_custno", "000001", "c_default", False, "c_active", True)
        AddRow(ds.SalesCallTran, "c_keyid", "S1", "c_custno", "000001", "c_shipno", "100001")
        AddRow(ds.SalesCallTran, "c_keyid", "S2", "c_custno", "000002", "c_shipno", "100003")
        ' This first save inserts every row, so the reads below see only what was added above.
        manager.UpdateAll(ds)

        Dim read As New CustomerDataSet()
        Dim billing = manager.BillingTableAdapter
        ' Each Fill must leave only its own rows in read.Billing. FillByOpenCrd returning just
        ' 000001 after other rows were loaded depends on the adapter clearing the table before it
        ' fills.
        billing.FillByCustNo(read.Billing, "000002")
        Assert.Equal("000002", Keys(read.Billing, "c_custno"))
        billing.FillByActive(read.Billing, True)
        Assert.Equal("000001,000002", Keys(read.Billing, "c_custno"))
        ' FillBySubActive gives the same two active accounts as FillByActive.
        billing.FillBySubActive(read.Billing, True)
        Assert.Equal("000001,000002", Keys(read.Billing, "c_custno"))
        ' LoadDataThread passes the String "0.00" and True: open credit above zero, active accounts.
        billing.FillByOpenCrd(read.Billing, "0.00", True)
        ' 000001 qualifies, being active and owing 12.5 > 0. 000002 owes 0, and 000003 owes 40 but
        ' is inactive.
        Assert.Equal("000001", Keys(read.Billing, "c_custno"))
        ' Name and phone searches arrive padded with % to 50 and 20 characters.
        billing.FillByOrdName(read.Billing, "SMITH" & New String("%"c, 45))
        Assert.Equal("000001,000002", Keys(read.Billing, "c_custno"))
        ' "555-01" plus 14 % signs makes 20 characters. It matches 555-0101 and 555-0103, but not
        ' 555-0202.
        billing.FillByOrdPhone(read.Billing, "555-01" & New String("%"c, 14))
        Assert.Equal("000001,000003", Keys(read.Billing, "c_custno"))
        ' The unfiltered Fill also returns the inactive account 000003.
        billing.Fill(read.Billing)
        Assert.Equal(3, read.Billing.Count)

        Dim shipTo = manager.ShipToTableAdapter
        shipTo.FillByCustNo(read.ShipTo, "000001")
        Assert.Equal("100001,100002", Keys(read.ShipTo, "c_shipno"))
        shipTo.FillByShipNo(read.ShipTo, "100003")
        Assert.Equal("100003", Keys(read.ShipTo, "c_shipno"))
        ' Ship-to 100002 is inactive, so only 100001 and 100003 return, across both customers.
        shipTo.FillByActive(read.ShipTo, True)
        Assert.Equal("100001,100003", Keys(read.ShipTo, "c_shipno"))

        manager.HistoryTableAdapter.FillByCustNo(read.History, "000001")
        Assert.Equal("000001000001,000001000002", Keys(read.History, "c_keyid"))
        ' Purge candidates: the purge date + 1 day is passed, so rows dated before it.
        manager.HistoryTableAdapter.FillByPurgeDate(read.History, #1/21/2025#)
        Assert.Equal("000001000001,000002000001", Keys(read.History, "c_keyid"))

        ' Customer 000001 has one row with status O and one with R; only the O row matches.
        manager.PrdBalFwdTableAdapter.FillByCustNoStat(read.PrdBalFwd, "000001", "O")
        Assert.Equal("000001000001", Keys(read.PrdBalFwd, "c_keyid"))
        manager.PrdBalFwdTableAdapter.FillByStatCode(read.PrdBalFwd, "O")
        Assert.Equal("000001000001,000002000001", Keys(read.PrdBalFwd, "c_keyid"))
        manager.PrdBalFwdTableAdapter.FillByCustNo(read.PrdBalFwd, "000002")
        Assert.Equal("000002000001", Keys(read.PrdBalFwd, "c_keyid"))

        manager.DiscountTableAdapter.FillByDiscType(read.Discount, "M")
        Assert.Equal("D1", Keys(read.Discount, "c_codeid"))
        ' D2 belongs to customer "GLOBAL", so the item lookup does not limit rows by customer. The
        ' FillByCustNo call that follows drops it.
        manager.DiscountTableAdapter.FillBySubItemNo(read.Discount, "ITEM-2")
        Assert.Equal("D2", Keys(read.Discount, "c_codeid"))
        manager.DiscountTableAdapter.FillByCustNo(read.Discount, "000001")
        Assert.Equal("D1", Keys(read.Discount, "c_codeid"))

        ' Both C1 and C2 belong to 000001, but only C1 is marked as the default card.
        manager.CreditCardTableAdapter.FillByDefCard(read.CreditCard, True)
        Assert.Equal("C1", Keys(read.CreditCard, "c_keyid"))
        manager.CreditCardTableAdapter.FillByCustNo(read.CreditCard, "000001")
        Assert.Equal("C1,C2", Keys(read.CreditCard, "c_keyid"))

        manager.SalesCallTranTableAdapter.FillByCustNo(read.SalesCallTran, "000002")
        Assert.Equal("S2", Keys(read.SalesCallTran, "c_keyid"))
    End Sub

    <Fact>
    Public Sub CustomerUpdateAllSavesAddedChangedAndDeletedRows()
        TestDatabase.Fresh()
        Dim ds As New CustomerDataSet()
        Dim manager As New CustomerDataSetTableAdapters.TableAdapterManager() With {
            .BillingTableAdapter = New BillingTableAdapter(), .ShipToTableAdapter = New ShipToTableAdapter(),
            .BackupDataSetBeforeUpdate = False, .Connection = Nothing,
            .UpdateOrder = CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        AddRow(ds.Billing, "c_custno", "000001", "c_company", "FIRST", "c_balance", 1D, "c_active", True)
        AddRow(ds.Billing, "c_custno", "000002", "c_company", "SECOND", "c_balance", 2D, "c_active", True)
        AddRow(ds.ShipTo, "c_shipno", "100001", "c_custno", "000001")
        ' The 3 counted rows are the two inserted billing rows and the one inserted ship-to row.
        Assert.Equal(3, manager.UpdateAll(ds))

        ' Rows are read late-bound, as the forms do; the key is added first and the rest written after.
        For Each row As Object In ds.Billing.Rows
            If row.c_custno = "000001" Then
                ' The String "10.50" is converted at run time to the column's type. It reads back
                ' as 10.5D further down.
                row.c_balance = "10.50"
                row.c_lstsync = Date.Now
            End If
        Next
        ' Delete only marks the row; it leaves the table when UpdateAll sends the delete.
        ds.Billing.FindByc_custno("000002").Delete()
        Dim added As DataRow = ds.Billing.NewRow()
        added("c_custno") = "000003"
        ' The key is set before Add and the company after it. The row stays Added, so both values
        ' go into the one insert. c_balance is never set and reads back as null.
        ds.Billing.Rows.Add(added)
        added.Item("c_company") = "THIRD"
        ds.ShipTo.FindByc_shipno("100001").c_company = "SHIP ONE"
        ' The 4 counted rows are one insert (000003), two updates (billing 000001 and ship-to
        ' 100001) and one delete (000002). After a successful save the dataset holds no pending
        ' changes.
        Assert.Equal(4, manager.UpdateAll(ds))
        Assert.False(ds.HasChanges())

        Dim read As New CustomerDataSet()
        manager.BillingTableAdapter.Fill(read.Billing)
        Assert.Equal("000001,000003", Keys(read.Billing, "c_custno"))
        Assert.Equal(10.5D, read.Billing.FindByc_custno("000001").c_balance)
        Assert.Equal("THIRD", Trim(read.Billing.FindByc_custno("000003").c_company))
        Assert.True(read.Billing.FindByc_custno("000003").Isc_balanceNull())
        manager.ShipToTableAdapter.FillByShipNo(read.ShipTo, "100001")
        Assert.Equal("SHIP ONE", Trim(read.ShipTo(0).c_company))

        ' The key makes DataTable.Merge update rows rather than add copies (clone tables are merged back).
        Dim clone = CType(read.Clone(), CustomerDataSet)
        manager.BillingTableAdapter.FillByCustNo(clone.Billing, "000001")
        clone.Tables("Billing").Rows(0)("c_company") = "MERGED"
        read.Billing.Merge(clone.Tables("Billing"))
        Assert.Equal(2, read.Billing.Count)
        Assert.Equal("MERGED", Trim(read.Billing.FindByc_custno("000001").c_company))
    End Sub

    <Fact>
    Public Sub GeneralQueriesReturnOnlyTheirRows()
        TestDatabase.Fresh()
        Dim ds As New GeneralDataSet()
        Dim manager As New GeneralDataSetTableAdapters.TableAdapterManager() With {
            .JournalTableAdapter = New JournalTableAdapter(), .AccountsTableAdapter = New AccountsTableAdapter(),
            .apMasterTableAdapter = New apMasterTableAdapter(), .apRegisterTableAdapter = New apRegisterTableAdapter(),
            .apDistributionTableAdapter = New apDistributionTableAdapter(), .apDetailsTableAdapter = New apDetailsTableAdapter(),
            .TrackOrderTableAdapter = New TrackOrderTableAdapter(), .BusStatusTableAdapter = New BusStatusTableAdapter(),
            .UpdateOrder = GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' The three journal rows are: 0000000001, code O, posted 2/1; 0000000002, code P, posted
        ' 1/5; and 0000000003, code P, posted 3/5.
        AddRow(ds.Journal, "c_keyid", "0000000001", "c_postcode", "O", "c_dteposted", #2/1/2025#)
        AddRow(ds.Journal, "c_keyid", "0000000002", "c_postcode", "P", "c_dteposted", #1/5/2025#)
        AddRow(ds.Journal, "c_keyid", "0000000003", "c_postcode", "P", "c_dteposted", #3/5/2025#)
        AddRow(ds.Accounts, "c_acctno", "1000", "c_active", True)
        AddRow(ds.Accounts, "c_acctno", "2000", "c_active", False)
        AddRow(ds.apMaster, "c_apnum", "00000001", "c_statcode", "O", "c_approved", True, "c_invno", "INV-A", "c_closed", "N")
        AddRow(ds.apMaster, "c_apnum", "00000002", "c_statcode", "O", "c_approved", False, "c_invno", "INV-B", "c_closed", "Y")
        AddRow(ds.apMaster, "c_apnum", "00000003", "c_statcode", "C", "c_approved", True, "c_invno", "INV-C", "c_dteclosed", #1/2/2025#)
        AddRow(ds.apMaster, "c_apnum", "00000004", "c_statcode", "C", "c_approved", True, "c_invno", "INV-D", "c_dteclosed", #6/2/2025#)
        AddRow(ds.apRegister, "c_cashid", "R1", "c_trantype", "M", "c_cleared", True, "c_trandate", #1/3/2025#)
        AddRow(ds.apRegister, "c_cashid", "R2", "c_trantype", "C", "c_cleared", True, "c_trandate", #5/3/2025#)
        AddRow(ds.apRegister, "c_cashid", "R3", "c_trantype", "M", "c_cleared", False, "c_trandate", #5/4/2025#)
        AddRow(ds.apDistribution, "c_keyid", "D1", "c_cashid", "R1", "c_dtepaid", #1/3/2025#)
        AddRow(ds.apDistribution, "c_keyid", "D2", "c_cashid", "R2", "c_dtepaid", #5/3/2025#)
        AddRow(ds.apDetails, "c_keyid", "000000010001", "c_apnum", "00000001", "c_statcode", "O")
        AddRow(ds.apDetails, "c_keyid", "000000030001", "c_apnum", "00000003", "c_statcode", "C")
        AddRow(ds.TrackOrder, "c_ordno", "A0000001", "c_warehouse", "001", "c_crtdate", #4/1/2025#)
        AddRow(ds.TrackOrder, "c_ordno", "A0000002", "c_warehouse", "002", "c_crtdate", #4/2/2025#)
        AddRow(ds.TrackOrder, "c_ordno", "A0000003", "c_warehouse", "001", "c_crtdate", #1/2/2025#)
        AddRow(ds.BusStatus, "c_keyid", "B1", "c_active", True)
        AddRow(ds.BusStatus, "c_keyid", "B2", "c_active", False)
        manager.UpdateAll(ds)

        Dim read As New GeneralDataSet()
        manager.JournalTableAdapter.FillByPostCode(read.Journal, "O")
        Assert.Equal("0000000001", Keys(read.Journal, "c_keyid"))
        manager.JournalTableAdapter.FillByPostDate(read.Journal, #2/1/2025#)
        ' Passing 2/1 returns the rows posted on or after it, 2/1 and 3/5, whatever their code.
        Assert.Equal("0000000001,0000000003", Keys(read.Journal, "c_keyid"))
        manager.JournalTableAdapter.FillByPurgeDate(read.Journal, "P", #2/2/2025#)
        ' Only 0000000002 is both code P and posted before 2/2. 0000000003 is P but posted 3/5.
        Assert.Equal("0000000002", Keys(read.Journal, "c_keyid"))

        manager.AccountsTableAdapter.FillByActive(read.Accounts, True)
        Assert.Equal("1000", Keys(read.Accounts, "c_acctno"))

        Dim ap = manager.apMasterTableAdapter
        ap.FillByStatCode(read.apMaster, "O")
        ' 00000001 and 00000002 have status O. FillByOpen then also needs c_approved True, which
        ' leaves 00000001.
        Assert.Equal("00000001,00000002", Keys(read.apMaster, "c_apnum"))
        ap.FillByOpen(read.apMaster, "O", True)
        Assert.Equal("00000001", Keys(read.apMaster, "c_apnum"))
        ap.FillByPrdClosed(read.apMaster, "N")
        ' Only 00000001 has c_closed "N". 00000002 has "Y", and the two closed rows never set the
        ' column.
        Assert.Equal("00000001", Keys(read.apMaster, "c_apnum"))
        ap.FillByInvNo(read.apMaster, "INV-B")
        Assert.Equal("00000002", Keys(read.apMaster, "c_apnum"))
        ap.FillByPurgeDate(read.apMaster, "C", #3/1/2025#)
        ' Both 00000003 and 00000004 have status C, but only 00000003 closed before 3/1 (on 1/2).
        Assert.Equal("00000003", Keys(read.apMaster, "c_apnum"))

        manager.apRegisterTableAdapter.FillByDateOnly(read.apRegister, #5/1/2025#)
        ' R2 (5/3) and R3 (5/4) are on or after 5/1; R1 (1/3) is not.
        Assert.Equal("R2,R3", Keys(read.apRegister, "c_cashid"))
        manager.apRegisterTableAdapter.FillByPrdClosed(read.apRegister, "M", #5/1/2025#)
        ' R1 is also type M but is dated before 5/1, so only R3 remains.
        Assert.Equal("R3", Keys(read.apRegister, "c_cashid"))
        manager.apRegisterTableAdapter.FillByPurgeDate(read.apRegister, True, #5/4/2025#)
        ' R1 and R2 are cleared and dated before 5/4. R3 is neither cleared nor earlier.
        Assert.Equal("R1,R2", Keys(read.apRegister, "c_cashid"))

        manager.apDistributionTableAdapter.FillByDateOnly(read.apDistribution, #5/1/2025#)
        ' The same 5/1 date splits the distributions: D2 (5/3) on or after it, D1 (1/3) before it
        ' for the purge.
        Assert.Equal("D2", Keys(read.apDistribution, "c_keyid"))
        manager.apDistributionTableAdapter.FillByPurgeDate(read.apDistribution, #5/1/2025#)
        Assert.Equal("D1", Keys(read.apDistribution, "c_keyid"))
        manager.apDetailsTableAdapter.FillByStatCode(read.apDetails, "C")
        Assert.Equal("000000030001", Keys(read.apDetails, "c_keyid"))

        manager.TrackOrderTableAdapter.FillByWarehouseCrt(read.TrackOrder, #3/1/2025#, "001")
        ' A0000003 is in warehouse 001 but was created 1/2. A0000002 is in warehouse 002. That
        ' leaves A0000001.
        Assert.Equal("A0000001", Keys(read.TrackOrder, "c_ordno"))
        manager.TrackOrderTableAdapter.FillByCrtDate(read.TrackOrder, #3/1/2025#)
        Assert.Equal("A0000001,A0000002", Keys(read.TrackOrder, "c_ordno"))
        manager.TrackOrderTableAdapter.FillByPurgeDate(read.TrackOrder, #3/1/2025#)
        Assert.Equal("A0000003", Keys(read.TrackOrder, "c_ordno"))

        ' CloseGL passes the Integer 1.
        manager.BusStatusTableAdapter.FillByActive(read.BusStatus, 1)
        ' The Integer 1 matches the active row B1 and not B2.
        Assert.Equal("B1", Keys(read.BusStatus, "c_keyid"))
    End Sub

    <Fact>
    Public Sub GeneralUpdateAllSavesAddedChangedAndDeletedRows()
        TestDatabase.Fresh()
        Dim ds As New GeneralDataSet()
        Dim manager As New GeneralDataSetTableAdapters.TableAdapterManager() With {
            .GLsystemTableAdapter = New GLsystemTableAdapter(), .JournalTableAdapter = New JournalTableAdapter(),
            .TrackOrderTableAdapter = New TrackOrderTableAdapter(), .LinkCodesTableAdapter = New LinkCodesTableAdapter(),
            .BackupDataSetBeforeUpdate = False,
            .UpdateOrder = GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        AddRow(ds.TrackOrder, "c_ordno", "A0000001", "c_warehouse", "001", "c_crtdate", #4/1/2025#)
        AddRow(ds.LinkCodes, "c_trantype", "AR", "c_subtype", "01", "c_acctno", "1200", "c_active", True)
        ' This first save inserts the order and the link code. Later changes are then counted as
        ' updates and deletes.
        manager.UpdateAll(ds)

        ' GLUpdates: the journal key comes from GLsystem 001's counter, which is written back + 1.
        manager.GLsystemTableAdapter.Fill(ds.GLsystem)
        Dim key As String = ""
        For Each row As Object In ds.GLsystem.Rows
            ' The key is trimmed before comparing, in case the stored value is padded.
            If Trim(CType(row.c_keyid, String)) = "001" Then
                Dim counter As Integer = 0
                ' The key takes the counter's value from before the increment. For example,
                ' counter "1" gives key "1", and 2 is written back, as asserted below.
                key = Trim(CType(row.c_keycounter, String))
                ' A blank or non-numeric counter parses to 0, so 1 would be written back.
                Integer.TryParse(CType(row.c_keycounter, String), counter)
                row.c_keycounter = counter + 1
            End If
        Next
        ' This left-pads the key to 10 digits. For key "1", the joined string is 11 characters
        ' long, and Mid from position 2 takes 10, giving "0000000001". A longer key keeps its last
        ' 10 characters, and an empty key gives ten zeros.
        key = Mid("0000000000" & key, Len("0000000000" & key) - 9, 10)
        Dim newRow As DataRow = ds.Journal.NewRow()
        Dim journal As Object = newRow
        ' The key is set before the row is added, because the key column identifies the row in the
        ' table.
        journal.c_keyid = key
        ds.Journal.Rows.Add(newRow)
        ' The String "25.00" becomes the Decimal 25 in the column, as checked after reading back.
        journal.c_debit = "25.00"
        journal.c_dteposted = #3/1/2025#
        journal.c_postcode = "O"
        ds.TrackOrder.FindByc_ordno("A0000001").Delete()
        ' The 3 counted rows are the GLsystem counter update, the journal insert and the order
        ' delete. The unchanged LinkCodes row is not counted.
        Assert.Equal(3, manager.UpdateAll(ds))

        Dim read As New GeneralDataSet()
        manager.GLsystemTableAdapter.Fill(read.GLsystem)
        Assert.Equal("2", Trim(read.GLsystem.FindByc_keyid("001").c_keycounter))
        manager.JournalTableAdapter.Fill(read.Journal)
        Assert.Equal("0000000001", Keys(read.Journal, "c_keyid"))
        Assert.Equal(25D, read.Journal(0).c_debit)
        manager.TrackOrderTableAdapter.Fill(read.TrackOrder)
        Assert.Equal(0, read.TrackOrder.Count)
        manager.LinkCodesTableAdapter.Fill(read.LinkCodes)
        ' LinkCodes is keyed on the pair c_trantype and c_subtype, hence the two-argument lookup.
        Assert.Equal("1200", Trim(read.LinkCodes.FindByc_trantypec_subtype("AR", "01").c_acctno))
    End Sub

End Class
