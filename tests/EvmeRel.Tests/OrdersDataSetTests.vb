' Tests of OrdersDataSet and OrdersDataSetTableAdapters through the SQL Server stand-in:
' the FillByXxx queries the jobs rest on return the rows their filter names and no others, and
' TableAdapterManager.UpdateAll saves added, changed and deleted rows.
Imports EvmeRel.OrdersDataSetTableAdapters

''' <summary>
''' Checks the typed orders data set against a real database. Each test starts from Seed, which
''' empties the database and saves a known set of rows through UpdateAll. The test then reads the
''' rows back into a new OrdersDataSet, so every assertion sees what the database returned rather
''' than rows still held in memory. Add builds the seed rows, and Keys turns a table into a sorted
''' key list that each query result is compared against. Manager supplies the TableAdapterManager
''' used to save both the seed rows and the edits.
''' </summary>
Public Class OrdersDataSetTests

    ' Adds a row to table with the given column/value pairs; the other columns stay DBNull.
    Private Shared Function Add(table As DataTable, ParamArray values() As Object) As DataRow
        Dim row = table.NewRow()
        ' Values come in name/value pairs, and the loop stops at Length - 2. With five values, i
        ' takes 0 and 2, so the unpaired fifth value is ignored.
        For i = 0 To values.Length - 2 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        table.Rows.Add(row)
        Return row
    End Function

    ' The table's key values, blank padding trimmed, sorted and comma separated.
    Private Shared Function Keys(table As DataTable) As String
        ' Only the first primary-key column is used. Every table here has a single-column key.
        Dim key = table.PrimaryKey(0).ColumnName
        ' The keys are trimmed because fixed-width key columns come back padded with blanks.
        ' Ordinal ordering puts "00000001" before "00000002" and "D1" before "D5". An empty table
        ' gives an empty string.
        Return String.Join(",", table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(key)).Trim()).OrderBy(Function(k) k, StringComparer.Ordinal))
    End Function

    Private Shared Function Manager() As TableAdapterManager
        Dim tam As New TableAdapterManager()
        ' No backup copy is made, and inserts run before updates and deletes. An UpdateAll that
        ' fails part way is not rolled back in memory.
        tam.BackupDataSetBeforeUpdate = False
        tam.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        ' Every table that Seed fills has an adapter here, so UpdateAll can save rows in any of
        ' them.
        tam.MasterTableAdapter = New MasterTableAdapter()
        tam.DetailsTableAdapter = New DetailsTableAdapter()
        tam.DetailKitTableAdapter = New DetailKitTableAdapter()
        tam.InvoiceTableAdapter = New InvoiceTableAdapter()
        tam.PaymentTableAdapter = New PaymentTableAdapter()
        tam.DistributionTableAdapter = New DistributionTableAdapter()
        tam.LostSalesTableAdapter = New LostSalesTableAdapter()
        tam.CardTranTableAdapter = New CardTranTableAdapter()
        tam.PrintQueueTableAdapter = New PrintQueueTableAdapter()
        tam.WDOmasterTableAdapter = New WDOmasterTableAdapter()
        tam.TempPaymentTableAdapter = New TempPaymentTableAdapter()
        tam.TempDistributionTableAdapter = New TempDistributionTableAdapter()
        Return tam
    End Function

    ' A fresh database holding a few rows of every table, saved with UpdateAll.
    Private Shared Function Seed() As OrdersDataSet
        ' Each test calls Seed first, so no test depends on rows another test wrote.
        TestDatabase.Fresh()
        Dim ds As New OrdersDataSet()
        Add(ds.Master, "c_invno", "M1", "c_custno", "C1", "c_shipno", "S1", "c_warehouse", "001", "c_statcode", "O", "c_typeorder", "W", "c_dteship", #1/10/2026#, "c_totsale", 12.5D, "c_inhouse", True)
        Add(ds.Master, "c_invno", "M2", "c_custno", "C1", "c_shipno", "S2", "c_warehouse", "001", "c_statcode", "P", "c_typeorder", "W", "c_dteship", #2/10/2026#, "c_closed", "Y")
        Add(ds.Master, "c_invno", "M3", "c_custno", "C2", "c_shipno", "S1", "c_warehouse", "002", "c_statcode", "O", "c_typeorder", "R", "c_dteship", #3/10/2026#, "c_closed", "N")
        Add(ds.Master, "c_invno", "M4", "c_custno", "C3", "c_shipno", "S3", "c_warehouse", "001", "c_statcode", "C", "c_typeorder", "W", "c_dteship", #11/1/2025#, "c_dteclosed", #12/1/2025#)
        Add(ds.Details, "c_keyid", "D1", "c_invno", "M1", "c_itemno", "IT1", "c_warehouse", "001", "c_statcode", "O", "c_done", False, "c_done2", False, "c_shipfrom", "001,Main", "c_qtyord", 2D)
        Add(ds.Details, "c_keyid", "D2", "c_invno", "M1", "c_itemno", "IT2", "c_warehouse", "001", "c_statcode", "O", "c_done", True, "c_done2", False)
        Add(ds.Details, "c_keyid", "D3", "c_invno", "M2", "c_itemno", "IT1", "c_warehouse", "002", "c_statcode", "P", "c_done", False, "c_done2", False, "c_shipfrom", "001,Main")
        Add(ds.Details, "c_keyid", "D4", "c_invno", "M3", "c_itemno", "IT1", "c_warehouse", "002", "c_statcode", "O", "c_done", False, "c_done2", True, "c_shipfrom", "003,Side")
        Add(ds.DetailKit, "c_keyid", "K1", "c_invno", "M1", "c_itemkey", "KIT1", "c_itemno", "IT3", "c_warehouse", "001", "c_statcode", "O")
        Add(ds.DetailKit, "c_keyid", "K2", "c_invno", "M2", "c_itemkey", "KIT2", "c_itemno", "IT3", "c_warehouse", "002", "c_statcode", "P")
        Add(ds.Invoice, "c_invno", "I1", "c_custno", "C1", "c_shipno", "S1", "c_statcode", "P", "c_dteship", #1/5/2026#, "c_closed", "N", "c_ibal", 40D)
        Add(ds.Invoice, "c_invno", "I2", "c_custno", "C1", "c_shipno", "S2", "c_statcode", "C", "c_dteship", #2/5/2026#, "c_closed", "Y")
        Add(ds.Invoice, "c_invno", "I3", "c_custno", "C2", "c_shipno", "S1", "c_statcode", "P", "c_dteship", #3/5/2026#, "c_closed", "N")
        Add(ds.Payment, "c_cashid", "P1", "c_custno", "C1", "c_openbal", 10D, "c_dtepaid", #1/3/2026#, "c_batch", "B1", "c_arcode", "P")
        Add(ds.Payment, "c_cashid", "P2", "c_custno", "C1", "c_openbal", 0D, "c_dtepaid", #2/3/2026#, "c_batch", "B2", "c_arcode", "P")
        Add(ds.Payment, "c_cashid", "P3", "c_custno", "C2", "c_openbal", 5D, "c_dtepaid", #3/3/2026#, "c_batch", "B1", "c_arcode", "Z")
        Add(ds.Distribution, "c_keyid", "P10001", "c_cashid", "P1", "c_custno", "C1", "c_invno", "I1", "c_dtepaid", #1/3/2026#, "c_amtpaid", 7D)
        Add(ds.Distribution, "c_keyid", "P10002", "c_cashid", "P1", "c_custno", "C2", "c_invno", "I3", "c_dtepaid", #1/3/2026#)
        Add(ds.Distribution, "c_keyid", "P30001", "c_cashid", "P3", "c_custno", "C2", "c_invno", "I3", "c_dtepaid", #3/3/2026#)
        Add(ds.LostSales, "c_keyid", "L1", "c_custno", "C1", "c_itemno", "IT1", "c_dtelost", #1/2/2026#, "c_qtylost", 3D)
        Add(ds.LostSales, "c_keyid", "L2", "c_custno", "C2", "c_itemno", "IT1")
        Add(ds.LostSales, "c_keyid", "L3", "c_custno", "C1", "c_itemno", "IT2")
        Add(ds.CardTran, "c_codeid", "M1C", "c_invno", "M1", "c_typeorder", "C", "c_statcode", "O", "c_dteadded", #1/1/2026#, "c_printnow", True)
        Add(ds.CardTran, "c_codeid", "M2C", "c_invno", "M2", "c_typeorder", "W", "c_statcode", "O", "c_dteadded", #1/1/2026#)
        Add(ds.CardTran, "c_codeid", "M3C", "c_invno", "M3", "c_typeorder", "C", "c_statcode", "P", "c_dteadded", #3/1/2026#)
        Add(ds.PrintQueue, "c_keyid", "00000001", "c_invno", "M1", "c_warehouse", "001", "c_statcode", "O", "c_printed", False)
        Add(ds.PrintQueue, "c_keyid", "00000002", "c_invno", "M3", "c_warehouse", "002", "c_statcode", "O")
        Add(ds.PrintQueue, "c_keyid", "00000003", "c_invno", "M2", "c_warehouse", "001", "c_statcode", "P")
        Add(ds.WDOmaster, "c_keyid", "C1", "c_company", "Acme", "c_note", "Dear customer")
        Add(ds.TempPayment, "c_cashid", "T1", "c_warehouse", "001", "c_active", True, "c_netamt", 4D)
        Add(ds.TempPayment, "c_cashid", "T2", "c_warehouse", "001", "c_active", False)
        Add(ds.TempPayment, "c_cashid", "T3", "c_warehouse", "002", "c_active", True)
        Add(ds.TempDistribution, "c_keyid", "T10001", "c_cashid", "T1", "c_warehouse", "001", "c_active", True)
        Add(ds.TempDistribution, "c_keyid", "T20001", "c_cashid", "T2", "c_warehouse", "001", "c_active", False)
        Add(ds.TempDistribution, "c_keyid", "T30001", "c_cashid", "T3", "c_warehouse", "002", "c_active", True)
        ' There are 4 Master, 4 Details, 2 DetailKit, 1 WDOmaster, and 3 each in the other eight
        ' tables: 4+4+2+1+24 = 35 inserted rows. Afterwards HasChanges is false because UpdateAll
        ' accepted the saved rows.
        Assert.Equal(35, Manager().UpdateAll(ds))
        Assert.False(ds.HasChanges())
        Return ds
    End Function

    <Fact>
    Public Sub OrderQueriesReturnTheirRowsOnly()
        Seed()
        Dim ds As New OrdersDataSet()
        Dim master As New MasterTableAdapter()
        master.FillByInvNo(ds.Master, "M2")
        Assert.Equal("M2", Keys(ds.Master))
        ' c_custno is also stored padded, hence the Trim.
        Assert.Equal("C1", ds.Master(0).c_custno.Trim())
        master.FillByOnlyStat(ds.Master, "O")
        ' Each FillBy empties the table before filling it, so after FillByInvNo only this filter's
        ' rows remain.
        Assert.Equal("M1,M3", Keys(ds.Master))
        master.FillByNotOpen(ds.Master, "O")
        ' M2 has status P and M4 has status C. These are the rows whose status is not the one
        ' passed.
        Assert.Equal("M2,M4", Keys(ds.Master))
        master.FillByStatCode(ds.Master, "001", "O")
        ' M3 is also open, but it belongs to warehouse 002, so only M1 matches.
        Assert.Equal("M1", Keys(ds.Master))
        Assert.Equal(12.5D, ds.Master(0).c_totsale)
        Assert.True(ds.Master(0).c_inhouse)
        master.FillByShipNoStat(ds.Master, "S1", "O")
        Assert.Equal("M1,M3", Keys(ds.Master))
        master.FillByPostDate(ds.Master, "O", #2/1/2026#)
        ' M2 is the only non-open order shipped after the cutoff. M4 is also not open but shipped
        ' before the cutoff.
        Assert.Equal("M2", Keys(ds.Master))
        master.FillByTestAddNo(ds.Master, "001", "S1", "W", "O")
        Assert.Equal("M1", Keys(ds.Master))
        master.FillByShipReturn(ds.Master, #3/1/2026#, "R", "O")
        ' M3 is the only return order (type R) that is open and shipped on or after the cutoff.
        Assert.Equal("M3", Keys(ds.Master))
        master.FillByPrdClosed(ds.Master, "Y")
        Assert.Equal("M2", Keys(ds.Master))
        master.FillByPurgeDate(ds.Master, "O", #1/1/2026#)
        ' M4 is the only row that is not open and dates from before the cutoff.
        Assert.Equal("M4", Keys(ds.Master))

        Dim details As New DetailsTableAdapter()
        details.FillByInvNo(ds.Details, "M1")
        Assert.Equal("D1,D2", Keys(ds.Details))
        details.FillByItemNo(ds.Details, "IT1", "O")
        ' D3 is also item IT1 but has status P, so it is left out.
        Assert.Equal("D1,D4", Keys(ds.Details))
        details.FillByStatCode(ds.Details, "001", "O")
        Assert.Equal("D1,D2", Keys(ds.Details))
        details.FillByStatOnly(ds.Details, "P")
        Assert.Equal("D3", Keys(ds.Details))
        details.FillByWIP1(ds.Details, "001", False)
        ' D2 is excluded because c_done is true, and D3 and D4 because they are in warehouse 002.
        Assert.Equal("D1", Keys(ds.Details))
        ' The last argument is a pattern beginning with "001,". The expected set includes D3,
        ' whose warehouse is 002 but whose c_shipfrom starts with "001,". D4 is left out: its
        ' c_done2 is true and it ships from "003,Side".
        details.FillByWIP2(ds.Details, "001", False, False, "001" & ",%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%")
        Assert.Equal("D1,D3", Keys(ds.Details))

        Dim kit As New DetailKitTableAdapter()
        kit.FillByKitItemNo(ds.DetailKit, "KIT1")
        Assert.Equal("K1", Keys(ds.DetailKit))
        kit.FillBySubItemNo(ds.DetailKit, "IT3")
        ' KIT1 and KIT2 both contain item IT3.
        Assert.Equal("K1,K2", Keys(ds.DetailKit))
        kit.FillByStatCode(ds.DetailKit, "002", "P")
        Assert.Equal("K2", Keys(ds.DetailKit))
    End Sub

    <Fact>
    Public Sub ReceivablesQueriesReturnTheirRowsOnly()
        Seed()
        Dim ds As New OrdersDataSet()
        Dim invoice As New InvoiceTableAdapter()
        invoice.FillByStatCode(ds.Invoice, "P")
        Assert.Equal("I1,I3", Keys(ds.Invoice))
        invoice.FillByCustNoStat(ds.Invoice, "C1", "P")
        Assert.Equal("I1", Keys(ds.Invoice))
        Assert.Equal(40D, ds.Invoice(0).c_ibal)
        ' The Fill methods return the number of rows loaded. Here I2 and I3 are the invoices
        ' shipped after the cutoff.
        Assert.Equal(2, invoice.FillByShipDate(ds.Invoice, #2/1/2026#))
        Assert.Equal("I2,I3", Keys(ds.Invoice))
        invoice.FillByPrdClosed(ds.Invoice, "N")
        Assert.Equal("I1,I3", Keys(ds.Invoice))
        invoice.FillByShipNoStat(ds.Invoice, "S2", "C")
        Assert.Equal("I2", Keys(ds.Invoice))

        ' the program passes the open-balance amount as the text "0.00"
        Dim payment As New PaymentTableAdapter()
        payment.FillByOpenBal(ds.Payment, "0.00")
        ' P2 has a zero open balance, so the rows with a balance are P1 and P3.
        Assert.Equal("P1,P3", Keys(ds.Payment))
        payment.FillByCustNoOpen(ds.Payment, "C1", "0.00")
        Assert.Equal("P1", Keys(ds.Payment))
        payment.FillByDateOnly(ds.Payment, #2/1/2026#)
        Assert.Equal("P2,P3", Keys(ds.Payment))
        payment.FillByBatch(ds.Payment, "B1")
        Assert.Equal("P1,P3", Keys(ds.Payment))
        payment.FillByPostDate(ds.Payment, #1/1/2026#, "P")
        ' P3 is left out because its c_arcode is Z rather than P.
        Assert.Equal("P1,P2", Keys(ds.Payment))

        Dim distribution As New DistributionTableAdapter()
        distribution.FillByCashID(ds.Distribution, "P1", "C1")
        ' P10002 carries the same cash id, P1, but customer C2, so the customer argument excludes
        ' it.
        Assert.Equal("P10001", Keys(ds.Distribution))
        Assert.Equal(7D, ds.Distribution(0).c_amtpaid)
        distribution.FillByCustNo(ds.Distribution, "C2")
        Assert.Equal("P10002,P30001", Keys(ds.Distribution))
        distribution.FillByPostDate(ds.Distribution, #2/1/2026#)
        ' P30001 is the only distribution paid after the cutoff.
        Assert.Equal("P30001", Keys(ds.Distribution))

        Dim tempPayment As New TempPaymentTableAdapter()
        tempPayment.FillByActive(ds.TempPayment, True, "001")
        ' T2 is inactive and T3 is in warehouse 002, which leaves T1.
        Assert.Equal("T1", Keys(ds.TempPayment))
        tempPayment.FillByWareID(ds.TempPayment, "001")
        Assert.Equal("T1,T2", Keys(ds.TempPayment))
        Dim tempDistribution As New TempDistributionTableAdapter()
        tempDistribution.FillByActive(ds.TempDistribution, True, "001")
        Assert.Equal("T10001", Keys(ds.TempDistribution))
        tempDistribution.FillByWareID(ds.TempDistribution, "002")
        Assert.Equal("T30001", Keys(ds.TempDistribution))

        ' eMailInvQue merges Master rows into Invoice; TempPayment takes Payment rows the same way
        Call New MasterTableAdapter().FillByInvNo(ds.Master, "M3")
        ' Invoice still holds I2 from FillByShipNoStat. Merging copies M3 in through the columns
        ' the two tables share, giving I2 and M3.
        ds.Invoice.Merge(ds.Master)
        Assert.Equal("I2,M3", Keys(ds.Invoice))
        ' TempPayment holds T1 and T2 from FillByWareID, and Payment holds P1 and P2 from
        ' FillByPostDate. After the merge the table holds all four.
        ds.TempPayment.Merge(ds.Payment)
        Assert.Equal("P1,P2,T1,T2", Keys(ds.TempPayment))
        ' the report threads read rows of a clone late bound
        Dim clone As DataSet = ds.Clone()
        clone.Tables("Invoice").Merge(ds.Invoice)
        ' Find compares against the stored key, which carries the column's blank padding, hence
        ' the trailing spaces.
        Dim cloned As Object = clone.Tables("Invoice").Rows.Find("I2      ")
        Assert.IsType(Of OrdersDataSet.InvoiceRow)(cloned)
        ' The cloned row is read late bound through Object, which depends on the file allowing
        ' late binding.
        Assert.Equal("C1", cloned.c_custno.Trim())
    End Sub

    <Fact>
    Public Sub LostSalesCardAndQueueQueriesReturnTheirRowsOnly()
        Seed()
        Dim ds As New OrdersDataSet()
        Dim lost As New LostSalesTableAdapter()
        lost.FillByCustNo(ds.LostSales, "C1")
        ' L2 belongs to C2, so C1 has L1 and L3.
        Assert.Equal("L1,L3", Keys(ds.LostSales))
        lost.FillByItemNo(ds.LostSales, "IT1")
        Assert.Equal("L1,L2", Keys(ds.LostSales))

        Dim card As New CardTranTableAdapter()
        card.FillByInvNo(ds.CardTran, "M2")
        Assert.Equal("M2C", Keys(ds.CardTran))
        card.FillByOpenPrint(ds.CardTran, "C", "O")
        ' M2C is type W and M3C has status P, so M1C alone is an open card order.
        Assert.Equal("M1C", Keys(ds.CardTran))
        Assert.True(ds.CardTran(0).c_printnow)
        card.FillByReUse(ds.CardTran, "P", #2/1/2026#)
        ' M3C is the only card row with status P added after the cutoff.
        Assert.Equal("M3C", Keys(ds.CardTran))

        Dim queue As New PrintQueueTableAdapter()
        queue.FillByOpenWareHouse(ds.PrintQueue, "O", "001")
        ' 00000002 is in warehouse 002 and 00000003 has status P.
        Assert.Equal("00000001", Keys(ds.PrintQueue))
        queue.FillByInvNo(ds.PrintQueue, "M3")
        Assert.Equal("00000002", Keys(ds.PrintQueue))
        queue.Fill(ds.PrintQueue)
        ' Plain Fill has no filter and loads all three queue rows.
        Assert.Equal("00000001,00000002,00000003", Keys(ds.PrintQueue))

        Call New WDOmasterTableAdapter().Fill(ds.WDOmaster)
        ' c_note is padded like the key columns, so it is trimmed before the comparison.
        Assert.Equal("Dear customer", ds.WDOmaster(0).c_note.Trim())
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRows()
        Seed()
        Dim ds As New OrdersDataSet()
        Dim master As New MasterTableAdapter()
        Dim details As New DetailsTableAdapter()
        Dim payment As New PaymentTableAdapter()
        ' These rows are loaded from the database, so the edits below are tracked as changes to
        ' rows that already exist.
        master.Fill(ds.Master)
        details.Fill(ds.Details)
        payment.Fill(ds.Payment)

        ' change, delete and add on three tables, the way the forms edit rows late bound
        Dim changed As Object = ds.Master.FindByc_invno("M1      ")
        ' The late-bound assignments go through the typed row's properties. The text "20.00" must
        ' convert to the decimal column, as the readback of 20 confirms.
        changed.c_statcode = "P"
        changed.c_totsale = "20.00"
        ds.Details.FindByc_keyid("D2          ").Delete()
        ' D5 gives Details an added row to go with D2's deletion.
        Add(ds.Details, "c_keyid", "D5", "c_invno", "M3", "c_itemno", "IT9", "c_statcode", "O", "c_dteship", #4/1/2026#)
        ds.Payment.FindByc_cashid("P2      ").Delete()
        Add(ds.Master, "c_invno", "M5", "c_custno", "C5", "c_statcode", "O")
        Dim tam = Manager()
        ' The five changes are M1 changed, D2 deleted, D5 added, P2 deleted and M5 added.
        ' UpdateAll counts each saved row once.
        Assert.Equal(5, tam.UpdateAll(ds))
        Assert.False(ds.HasChanges())

        ' A new data set reads from the database, so the checks below see what was actually
        ' written rather than ds's in-memory state.
        Dim check As New OrdersDataSet()
        master.Fill(check.Master)
        Assert.Equal("M1,M2,M3,M4,M5", Keys(check.Master))
        master.FillByInvNo(check.Master, "M1")
        Assert.Equal("P", check.Master(0).c_statcode)
        Assert.Equal(20D, check.Master(0).c_totsale)
        details.Fill(check.Details)
        Assert.Equal("D1,D3,D4,D5", Keys(check.Details))
        payment.Fill(check.Payment)
        Assert.Equal("P1,P3", Keys(check.Payment))

        ' a second UpdateAll with nothing changed saves nothing
        Assert.Equal(0, tam.UpdateAll(ds))
    End Sub

End Class
