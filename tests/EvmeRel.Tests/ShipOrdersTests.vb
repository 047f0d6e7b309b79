Imports System.Configuration
Imports System.Data.SqlClient

''' <summary>
''' Confirming, shipping, un-posting, removing, printing and tracking orders. Orders are
''' made through the OrdersDataSet adapters as the entry screens save them (a work order "W", open
''' "O", with its lines); the screens are opened the way their menu handlers open them.
''' </summary>
Public Class ShipOrdersTests
    Implements IDisposable

    ' Session state these tests set beyond Session.LogOn, put back after each test for the others.
    Private ReadOnly vp_UserDefaults As String = v_UserDefaults
    Private ReadOnly vp_WarehouseCodes As String() = CType(v_cWarehouseCodes.Clone(), String())

    Public Sub Dispose() Implements IDisposable.Dispose
        v_UserDefaults = vp_UserDefaults
        v_cWarehouseCodes = vp_WarehouseCodes
        Dim vl_List As ConnectionStringSettingsCollection = ConfigurationManager.ConnectionStrings
        If vl_List(ReportSetting) IsNot Nothing Then vl_List.Remove(ReportSetting)
    End Sub

    ' ---------- session and data ----------

    ''' <summary>
    ''' A fresh database, logged on to warehouse 001, the last close at the end of last month; with
    ''' fullJournal the warehouse keeps the full journal (c_holdsys, read as warehouse option 12).
    ''' </summary>
    Private Shared Sub Prepare(Optional ByVal fullJournal As Boolean = False)
        TestDatabase.Fresh()
        Dim vl_FirstOfMonth As New Date(Date.Today.Year, Date.Today.Month, 1)
        Exec("UPDATE Warehouse SET c_lstcldate = @p0, c_holdsys = @p1", vl_FirstOfMonth.AddDays(-1), fullJournal)
        Session.LogOn()
        v_UserSelName = "001 Administrator"
        v_UserDefaults = Trim(Scalar("SELECT c_defaults FROM Users WHERE c_userid = '001'"))
        v_DataSetCloneCustList = New CustomerDataSet().Clone
        v_DataSetCloneInvtList = New InventoryDataSet().Clone
        For i As Integer = 1 To 4 : v_cThreadRunning(i) = False : Next
        ' The active warehouses, as AssignComp's Load lists them.
        For i As Integer = 0 To 49 : v_cWarehouseCodes(i) = "" : Next
        v_cWarehouseCodes(0) = v_CompNo
    End Sub

    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Dim vl_Cmd As New SqlCommand(sql, vl_Con)
            For i As Integer = 0 To values.Length - 1
                vl_Cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            vl_Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Dim vl_Cmd As New SqlCommand(sql, vl_Con)
            For i As Integer = 0 To values.Length - 1
                vl_Cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return vl_Cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Empty columns get the value an entry screen leaves in them ("", 0, False, today).</summary>
    Private Shared Sub Defaults(ByVal row As DataRow)
        For Each c As DataColumn In row.Table.Columns
            If Not IsDBNull(row(c)) Then Continue For
            If c.DataType Is GetType(String) Then
                row(c) = ""
            ElseIf c.DataType Is GetType(Boolean) Then
                row(c) = False
            ElseIf c.DataType Is GetType(Date) Then
                row(c) = Date.Today
            Else
                row(c) = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' A billing account with one ship-to and a stocked item in warehouse 001, and the terms and ship-via
    ''' codes its orders carry (as the Terms and LookUp1 screens save them).
    ''' </summary>
    Private Shared Sub AddCustomerAndItem()
        Exec("INSERT INTO Terms (c_keyid, c_codeid, c_selname, c_active, c_typeid, c_level, c_netdays, c_cashdays, c_cashdisc, c_iscashdisc, c_isbillon, c_iscardon, c_ispasswordon, c_isfeeon, c_feerate, c_flatfee) " &
             "VALUES (@p0, @p1, @p2, 1, '01', '2', 30, 0, 0, 0, 1, 0, 0, 0, 0, 0)", "000001", "001", "Net 30")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES (@p0, '03', '2', @p1, 1)", "000001", "Our Truck")
        Dim vl_Cust As New CustomerDataSet
        Dim vl_Bill = vl_Cust.Billing.NewRow()
        vl_Bill("c_custno") = "100001" : vl_Bill("c_company") = "Acme Frames" : vl_Bill("c_selname") = "100001 Acme Frames"
        vl_Bill("c_active") = True : vl_Bill("c_terms") = "Net 30"
        Defaults(vl_Bill)
        vl_Cust.Billing.Rows.Add(vl_Bill)
        Dim vl_Ship = vl_Cust.ShipTo.NewRow()
        vl_Ship("c_shipno") = "200001" : vl_Ship("c_custno") = "100001" : vl_Ship("c_company") = "Acme Frames"
        vl_Ship("c_selname") = "100001001 Acme Frames" : vl_Ship("c_active") = True
        Defaults(vl_Ship)
        vl_Cust.ShipTo.Rows.Add(vl_Ship)
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Update(vl_Cust.Billing)
        Call New CustomerDataSetTableAdapters.ShipToTableAdapter().Update(vl_Cust.ShipTo)
        Dim vl_Invt As New InventoryDataSet
        Dim vl_Item = vl_Invt.Inventory.NewRow()
        vl_Item("c_keyid") = "001MOULD1" : vl_Item("c_warehouse") = "001" : vl_Item("c_itemno") = "MOULD1"
        vl_Item("c_descrip") = "Oak moulding" : vl_Item("c_uom") = "FT" : vl_Item("c_class") = "Moulding" : vl_Item("c_active") = True
        vl_Item("c_onhand") = 100 : vl_Item("c_price1") = 5
        Defaults(vl_Item)
        vl_Invt.Inventory.Rows.Add(vl_Item)
        Call New InventoryDataSetTableAdapters.InventoryTableAdapter().Update(vl_Invt.Inventory)
    End Sub

    ''' <summary>
    ''' An open work order of one line (qty x 5.00), as order entry saves it; shipped is the quantity
    ''' on hand to ship when less than ordered.
    ''' </summary>
    Private Shared Sub AddOrder(ByVal invNo As String, ByVal qty As Decimal, Optional ByVal typeOrder As String = "W", Optional ByVal added As Date = Nothing, Optional ByVal shipped As Decimal = -1)
        If added = Nothing Then added = Date.Today
        If shipped < 0 Then shipped = qty
        Dim vl_Ords As New OrdersDataSet
        Dim vl_Total As Decimal = qty * 5D
        Dim vl_Mast = vl_Ords.Master.NewRow()
        vl_Mast("c_invno") = invNo : vl_Mast("c_warehouse") = "001" : vl_Mast("c_custno") = "100001" : vl_Mast("c_shipno") = "200001"
        vl_Mast("c_company") = "Acme Frames" : vl_Mast("c_terms") = "Net 30" : vl_Mast("c_shipvia") = "Our Truck" : vl_Mast("c_typeorder") = typeOrder : vl_Mast("c_statcode") = "O"
        vl_Mast("c_subtotal") = vl_Total : vl_Mast("c_totsale") = vl_Total : vl_Mast("c_ibal") = vl_Total : vl_Mast("c_totbalpluscol") = vl_Total
        vl_Mast("c_dteadded") = added : vl_Mast("c_dteupdated") = added : vl_Mast("c_dterequire") = added
        vl_Mast("c_dteconfirm") = Date.Now : vl_Mast("c_dteship") = Date.Now : vl_Mast("c_dtedue") = added.AddDays(30)
        vl_Mast("c_userct") = "001" : vl_Mast("c_orderfrom") = "Phone"
        Defaults(vl_Mast)
        vl_Ords.Master.Rows.Add(vl_Mast)
        Dim vl_Line = vl_Ords.Details.NewRow()
        vl_Line("c_keyid") = invNo & "0001" : vl_Line("c_invno") = invNo : vl_Line("c_warehouse") = "001"
        vl_Line("c_custno") = "100001" : vl_Line("c_shipno") = "200001" : vl_Line("c_itemno") = "MOULD1"
        vl_Line("c_invtkeyid") = "001MOULD1" : vl_Line("c_descrip") = "Oak moulding" : vl_Line("c_uom") = "FT" : vl_Line("c_class") = "Moulding"
        vl_Line("c_qtyord") = qty : vl_Line("c_qtyship") = shipped : vl_Line("c_aloc") = shipped : vl_Line("c_ship") = True
        vl_Line("c_runitprice") = 5D : vl_Line("c_funitprice") = 5D : vl_Line("c_totprice") = vl_Total
        vl_Line("c_subtotal") = vl_Total : vl_Line("c_totsale") = vl_Total
        vl_Line("c_typeorder") = typeOrder : vl_Line("c_statcode") = "O" : vl_Line("c_typesale") = "Stock"
        vl_Line("c_dterequire") = added : vl_Line("c_sortkey") = "0001"
        Defaults(vl_Line)
        vl_Ords.Details.Rows.Add(vl_Line)
        Call New OrdersDataSetTableAdapters.MasterTableAdapter().Update(vl_Ords.Master)
        Call New OrdersDataSetTableAdapters.DetailsTableAdapter().Update(vl_Ords.Details)
    End Sub

    ''' <summary>Opens ShipOrders as MunTranConfirm_Click ("C") or MunTranShipments_Click ("P") does.</summary>
    Private Shared Function OpenShipOrders(ByVal doWhat As String) As ShipOrders
        v_OpenFormsL(2) = True
        Dim xForm As New ShipOrders
        xForm.ReceiveVars(doWhat)
        xForm.TopLevel = True
        xForm.Show()
        Harness.WaitUntil(Function() xForm.m_GetNextPanel.Visible, 20)
        Return xForm
    End Function

    ''' <summary>Types the order number into the order panel and searches, as the user does.</summary>
    Private Shared Sub FetchOrder(ByVal xForm As ShipOrders, ByVal invNo As String)
        xForm.m_GetNextPanelOrdNo.Focus()
        xForm.m_GetNextPanelOrdNo.Text = invNo
        xForm.ValidateChildren()
        Harness.WaitUntil(Function() xForm.m_GetNextSearch.Enabled)
        xForm.m_GetNextSearch.PerformClick()
    End Sub

    ''' <summary>
    ''' Picks the order's terms and ship-via in their lists. Under Mono a list does not show a stored
    ''' code that the database returns blank-padded (nchar), so the user picks it again.
    ''' </summary>
    Private Shared Sub PickTermsAndShipVia(ByVal xForm As Form)
        CType(xForm.Controls.Find("C_termsComboBox", True)(0), ComboBox).SelectedIndex = 0
        CType(xForm.Controls.Find("C_shipviaComboBox", True)(0), ComboBox).SelectedIndex = 0
    End Sub

    ' ---------- jobs ----------

    ''' <summary>Confirms the order as the user does in Confirm Orders; the print left off.</summary>
    Private Shared Sub ConfirmOrder(ByVal invNo As String, Optional ByVal deleteLine As Boolean = False)
        Harness.Ignore(Of MiscUpdates)()
        If deleteLine Then Harness.Answer("Yes")   ' Delete this line item?
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Harness.Run(Sub()
                        Dim xForm = OpenShipOrders("C")
                        FetchOrder(xForm, invNo)
                        Harness.WaitUntil(Function() xForm.C_invnoTextBox.Text = invNo AndAlso xForm.CmdCancelEdit.Enabled, 20)
                        PickTermsAndShipVia(xForm)
                        xForm.m_PrintCheckBox.Checked = False
                        xForm.C_dteconfirmDateTimePicker.Value = Date.Now
                        If deleteLine Then xForm.CmdDeleteItem.PerformClick()
                        xForm.CmdApply.PerformClick()
                        xForm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() xForm.m_GetNextPanel.Visible, 30)
                    End Sub, 90)
    End Sub

    <Fact>
    Public Sub ConfirmOrder_SetsTypeConfirmed()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000101", 4)
        ConfirmOrder("00000101")
        Assert.Equal("C", Trim(Scalar("SELECT c_typeorder FROM Master WHERE c_invno = @p0", "00000101")))
        Assert.Equal("O", Trim(Scalar("SELECT c_statcode FROM Master WHERE c_invno = @p0", "00000101")))
    End Sub

    <Fact>
    Public Sub ConfirmOrder_DeletedLineIsALostSale()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000114", 4)
        ConfirmOrder("00000114", True)
        ' The line marked "D" is removed at the save.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Details WHERE c_invno = @p0", "00000114")))
        Assert.Equal(4D, CDec(Scalar("SELECT c_qtylost FROM LostSales WHERE c_invno = @p0", "00000114")))
        Assert.Equal("Line Deleted", Trim(Scalar("SELECT c_reason FROM LostSales WHERE c_invno = @p0", "00000114")))
    End Sub

    <Fact>
    Public Sub ConfirmOrder_ShortShipmentRecordsTheLostSale()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000112", 4, shipped:=3)
        ConfirmOrder("00000112")
        ' Each lost line takes the next number of the lost-sales counter (GLsystem 002).
        Dim vl_Counter As String = Trim(Scalar("SELECT c_keyapcounter FROM GLsystem WHERE c_keyid = '002'"))
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Dim vl_Cmd As New SqlCommand("SELECT c_keyid, c_itemno, c_qtyord, c_qtyship, c_qtylost, c_reason FROM LostSales WHERE c_invno = @p0", vl_Con)
            vl_Cmd.Parameters.AddWithValue("@p0", "00000112")
            Using vl_Read = vl_Cmd.ExecuteReader()
                Assert.True(vl_Read.Read())
                Assert.Equal(CInt(vl_Counter) - 1, CInt(vl_Read("c_keyid")))
                Assert.Equal("MOULD1", Trim(vl_Read("c_itemno")))
                Assert.Equal(4D, CDec(vl_Read("c_qtyord")))
                Assert.Equal(3D, CDec(vl_Read("c_qtyship")))
                Assert.Equal(1D, CDec(vl_Read("c_qtylost")))
                Assert.Equal("Short Shipped", Trim(vl_Read("c_reason")))
                Assert.False(vl_Read.Read())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ConfirmOrder_ItemPanelCountsTheLinesOwnAllocationAsAvailable()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000115", 4)
        ' The line's 4 are allocated on the item and held in the line's aloc2, as order entry leaves them.
        Exec("UPDATE Inventory SET c_aloc = 4 WHERE c_keyid = '001MOULD1'")
        Exec("UPDATE Details SET c_aloc2 = 4 WHERE c_invno = @p0", "00000115")
        Dim vl_Available As String = ""
        Harness.Ignore(Of MiscUpdates)()
        Harness.Run(Sub()
                        Dim xForm = OpenShipOrders("C")
                        FetchOrder(xForm, "00000115")
                        Harness.WaitUntil(Function() xForm.C_invnoTextBox.Text = "00000115" AndAlso xForm.CmdCancelEdit.Enabled, 20)
                        ' Add Item, the item number, End in the list: the panel shows the item's available quantity.
                        xForm.CmdAddItem.PerformClick()
                        xForm.m_TypeIDFilter.Text = "MOULD1"
                        xForm.SubInvtListDataGridView.CurrentCell = xForm.SubInvtListDataGridView.Rows(0).Cells(0)
                        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(xForm.SubInvtListDataGridView, {New KeyEventArgs(Keys.End)})
                        vl_Available = xForm.m_AvailableTextBox.Text
                    End Sub, 60)
        Assert.Equal("100.00", vl_Available)
    End Sub

    ''' <summary>Posts the order's shipment as the user does in Post Shipments; prints and payment left off.</summary>
    Private Shared Sub PostShipment(ByVal invNo As String)
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Harness.Run(Sub()
                        Dim xForm = OpenShipOrders("P")
                        FetchOrder(xForm, invNo)
                        Harness.WaitUntil(Function() xForm.C_invnoTextBox.Text = invNo AndAlso xForm.CmdCancelEdit.Enabled, 20)
                        PickTermsAndShipVia(xForm)
                        xForm.m_PrintCheckBox.Checked = False
                        xForm.m_PostPaymentCheckBox.Checked = False
                        xForm.C_dteshipDateTimePicker.Value = Date.Now
                        xForm.CmdApply.PerformClick()
                        xForm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() xForm.m_GetNextPanel.Visible, 30)
                    End Sub, 90)
    End Sub

    <Fact>
    Public Sub PostShipment_InvoicesTheOrder()
        Prepare(True)
        AddCustomerAndItem()
        AddOrder("00000102", 4)
        PostShipment("00000102")
        Assert.Equal("S", Trim(Scalar("SELECT c_typeorder FROM Master WHERE c_invno = @p0", "00000102")))
        Assert.Equal("P", Trim(Scalar("SELECT c_statcode FROM Master WHERE c_invno = @p0", "00000102")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Invoice WHERE c_invno = @p0", "00000102")))
        Assert.Equal(20D, CDec(Scalar("SELECT c_balance FROM Billing WHERE c_custno = '100001'")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM History WHERE c_invno = @p0", "00000102")))
        Assert.True(CInt(Scalar("SELECT COUNT(*) FROM Journal")) > 0)
    End Sub

    <Fact>
    Public Sub PostShipment_KeysTheHistoryLineAfterTheCustomersLast()
        Prepare(True)
        AddCustomerAndItem()
        ' The customer's last history line, from an earlier sale.
        Exec("INSERT INTO History (c_keyid, c_invno, c_refno, c_descrip, c_trandte, c_debit, c_credit, c_discamt, c_custno, c_typecode, c_cashid, c_balance) " &
             "VALUES ('100001000007', '00000090', '', 'Sale', @p0, 15, 0, 0, '100001', 'S', '', 0)", Date.Today.AddDays(-20))
        AddOrder("00000113", 4)
        PostShipment("00000113")
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM History WHERE c_custno = '100001'")))
        Assert.Equal("100001000008", Trim(Scalar("SELECT c_keyid FROM History WHERE c_invno = @p0", "00000113")))
        Assert.Equal(20D, CDec(Scalar("SELECT c_debit FROM History WHERE c_invno = @p0", "00000113")))
    End Sub

    <Fact>
    Public Sub PostShipment_PostsTheSalesLineToNoOtherLinesAccount()
        Prepare(True)
        AddCustomerAndItem()
        ' Only receivables ("A") is linked to an account; the sales line ("W") that follows it has no link code.
        Exec("INSERT INTO LinkCodes (c_trantype, c_subtype, c_acctno, c_active) VALUES ('A', '0', '1200', 1)")
        AddOrder("00000114", 4)
        PostShipment("00000114")
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Journal WHERE c_acctno = '001-1200'")))
    End Sub

    <Fact>
    Public Sub UnPostShipment_ReturnsTheOrderToOpen()
        Prepare(True)
        AddCustomerAndItem()
        AddOrder("00000103", 4)
        PostShipment("00000103")
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Harness.Run(Sub()
                        ' As MunTranShipmentsUnDo_Click opens it.
                        v_OpenFormsL(2) = True
                        Dim xForm As New ShipOrdersUnDo
                        xForm.ReceiveVars("P")
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() xForm.m_GetNextPanel.Visible, 20)
                        xForm.m_GetNextPanelOrdNo.Focus()
                        xForm.m_GetNextPanelOrdNo.Text = "103"
                        xForm.ValidateChildren()
                        Harness.WaitUntil(Function() xForm.m_GetNextSearch.Enabled)
                        xForm.m_GetNextSearch.PerformClick()
                        Harness.WaitUntil(Function() xForm.C_invnoTextBox.Text = "00000103" AndAlso xForm.CmdCancelEdit.Enabled, 20)
                        PickTermsAndShipVia(xForm)
                        xForm.CmdApply.PerformClick()
                        xForm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() xForm.m_GetNextPanel.Visible, 30)
                    End Sub, 90)
        Assert.Equal("W", Trim(Scalar("SELECT c_typeorder FROM Master WHERE c_invno = @p0", "00000103")))
        Assert.Equal("O", Trim(Scalar("SELECT c_statcode FROM Master WHERE c_invno = @p0", "00000103")))
        Assert.Equal(0D, CDec(Scalar("SELECT c_balance FROM Billing WHERE c_custno = '100001'")))
    End Sub

    ''' <summary>
    ''' A user's press of the mouse on the middle of a cell's content, the first (a click) or the second
    ''' (a double-click), as Mono's grid gets it: MouseDown (CellClick), then Click and MouseClick
    ''' (CellContentClick) or DoubleClick (CellDoubleClick, where the pointer is) and MouseDoubleClick,
    ''' then MouseUp.
    ''' </summary>
    Private Shared Sub PressCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer, ByVal clicks As Integer)
        Dim vl_At As Drawing.Rectangle = grid(column, row).ContentBounds
        vl_At.Offset(grid.GetCellDisplayRectangle(column, row, False).Location)
        Dim vl_Args As New MouseEventArgs(MouseButtons.Left, clicks, vl_At.X + vl_At.Width \ 2, vl_At.Y + vl_At.Height \ 2, 0)
        Cursor.Position = grid.PointToScreen(vl_Args.Location)
        For Each vl_Step As String In If(clicks = 1, {"OnMouseDown", "OnClick", "OnMouseClick", "OnMouseUp"}, {"OnMouseDown", "OnDoubleClick", "OnMouseDoubleClick", "OnMouseUp"})
            GetType(DataGridView).GetMethod(vl_Step, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, New Object() {vl_Args})
        Next
    End Sub

    ''' <summary>The order's row in the grid, found by its number in the column.</summary>
    Private Shared Function OrderRow(ByVal grid As DataGridView, ByVal invNo As String, ByVal column As Integer) As Integer
        For Each r As DataGridViewRow In grid.Rows
            If Trim(CStr(r.Cells(column).Value)) = invNo Then Return r.Index
        Next
        Throw New InvalidOperationException("Order " & invNo & " is not listed")
    End Function

    ''' <summary>A user's click on the check box (column 1) of the order's row.</summary>
    Private Shared Sub TickOrder(ByVal grid As DataGridView, ByVal invNo As String)
        PressCell(grid, 1, OrderRow(grid, invNo, 0), 1)
    End Sub

    <Fact>
    Public Sub BatchConfirm_ConfirmsTheTickedOrders()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000104", 2)
        AddOrder("00000105", 3)
        AddOrder("00000112", 4)
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Harness.OnForm(Of PrtOrders)(Sub(f) f.Close())
        Harness.Answer("Yes")   ' Empty the print queue?
        Harness.Run(Sub()
                        ' As MunTranConfirmBatch_Click opens it.
                        v_OpenFormsL(2) = True
                        Dim xForm As New HostConfirm
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() xForm.MasterBindingSource.Count = 3 AndAlso xForm.CmdRefresh.Enabled, 20)
                        TickOrder(xForm.MasterDataGridView, "00000104")
                        TickOrder(xForm.MasterDataGridView, "00000105")
                        Assert.Equal("2", xForm.m_TotConfirmed.Text)
                        Assert.True(xForm.CmdSaveAll.Enabled)
                        xForm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() CInt(Scalar("SELECT COUNT(*) FROM TrackOrder")) >= 2, 30)
                    End Sub, 90)
        Assert.Equal("C", Trim(Scalar("SELECT c_typeorder FROM Master WHERE c_invno = @p0", "00000104")))
        Assert.Equal("C", Trim(Scalar("SELECT c_typeorder FROM Master WHERE c_invno = @p0", "00000105")))
        Assert.Equal("W", Trim(Scalar("SELECT c_typeorder FROM Master WHERE c_invno = @p0", "00000112")))
    End Sub

    <Fact>
    Public Sub BatchRemoval_DeletesTheTickedOldOrdersWithTheirLines()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000106", 2, "W", Date.Today.AddDays(-60))
        AddOrder("00000113", 2, "W", Date.Today.AddDays(-60))
        AddOrder("00000114", 2, "W", Date.Today.AddDays(-60))
        Harness.Answer("Yes")   ' Delete all of the orders?
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.Input("na")     ' the delete password (system password, "na" when not set)
        Harness.Run(Sub()
                        ' As MunTranBatchRemoval_Click opens it.
                        v_OpenFormsL(2) = True
                        Dim xForm As New HostRemove
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() xForm.MasterBindingSource.Count = 3 AndAlso xForm.CmdRefresh.Enabled, 20)
                        TickOrder(xForm.MasterDataGridView, "00000106")
                        TickOrder(xForm.MasterDataGridView, "00000114")
                        Assert.True(xForm.CmdSaveAll.Enabled)
                        xForm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() CInt(Scalar("SELECT COUNT(*) FROM Master WHERE c_invno IN ('00000106', '00000114')")) = 0, 30)
                    End Sub, 90)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Details WHERE c_invno IN ('00000106', '00000114')")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Master WHERE c_invno = @p0", "00000113")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Details WHERE c_invno = @p0", "00000113")))
    End Sub

    ''' <summary>
    ''' The report stand-in reads the program's connection string from the config file; the test database
    ''' is set at run time, so its connection string is entered there too (Mono keeps the list read-only
    ''' in the private field readOnly).
    ''' </summary>
    Private Const ReportSetting As String = "EvmeRel.My.MySettings.EvmeRelOrdersConnectionString"

    Private Shared Sub PointReportsAtTestDatabase()
        Const vl_Name As String = ReportSetting
        Dim vl_List As ConnectionStringSettingsCollection = ConfigurationManager.ConnectionStrings
        GetType(ConfigurationElement).GetField("readOnly", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(vl_List, False)
        vl_List.Remove(vl_Name)
        vl_List.Add(New ConnectionStringSettings(vl_Name, TestDatabase.ConnectionString))
    End Sub

    ''' <summary>
    ''' Under Mono a grid whose table is filled in the form's Load shows no rows (its binding source has
    ''' them); binding the grid again shows them, as Windows shows them from the start.
    ''' </summary>
    Private Shared Sub ShowGridRows(ByVal grid As DataGridView)
        Dim vl_Source As Object = grid.DataSource
        grid.DataSource = Nothing
        grid.DataSource = vl_Source
    End Sub

    ''' <summary>A user's double-click on the order number, shown in the grid's column.</summary>
    Private Shared Sub DoubleClickCell(ByVal grid As DataGridView, ByVal invNo As String, ByVal column As Integer)
        Dim vl_Row As Integer = OrderRow(grid, invNo, column)
        PressCell(grid, column, vl_Row, 1)
        PressCell(grid, column, vl_Row, 2)
    End Sub

    <Fact>
    Public Sub PrintQueue_PrintsAnOrderAndRecordsIt()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000107", 2, "Q")
        ' The quote waits in the print queue, as order entry's save leaves it.
        Exec("INSERT INTO PrintQueue (c_keyid, c_invno, c_customer, c_warehouse, c_custno, c_terms, c_totsale, c_dteadded, c_dteupdated, c_dterequire, c_addon, c_typeorder, c_statcode, c_userct, c_usered, c_printed) " &
             "VALUES (@p0, @p0, @p1, '001', '100001', 'Net 30', 10, @p2, @p2, @p2, '', 'Q', 'O', '001', '001', 0)", "00000107", "Acme Frames", Date.Now)
        PointReportsAtTestDatabase()
        Dim vl_Printed As DataSet = Nothing
        Harness.OnForm(Of PrtOrders)(Sub(f)
                                         ' The user picks the order in the list.
                                         f.OrdNumListBox.ClearSelected()
                                         f.OrdNumListBox.SelectedIndex = 0
                                         Harness.WaitUntil(Function() f.CmdPrint.Enabled)
                                         f.CmdPrint.PerformClick()
                                         f.Close()
                                     End Sub)
        Harness.OnForm(Of CustomReports.PrintOrders)(Sub(f)
                                                         vl_Printed = f.Rows
                                                         f.Close()
                                                     End Sub)
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        ' As MunTranPrtQue_Click opens it.
                        v_OpenFormsL(18) = True
                        Dim xForm As New PrintQue
                        xForm.TopLevel = True
                        xForm.Show()
                        ShowGridRows(xForm.PrintQueueDataGridView)
                        Harness.WaitUntil(Function() xForm.PrintQueueDataGridView.RowCount = 1, 5)
                        DoubleClickCell(xForm.PrintQueueDataGridView, "00000107", 2)
                    End Sub, 60)
        Assert.Equal(1, vl_Printed.Tables("Master").Rows.Count)
        Assert.Equal(1, vl_Printed.Tables("Details").Rows.Count)
        Assert.True(CBool(Scalar("SELECT c_printed FROM PrintQueue WHERE c_invno = @p0", "00000107")))
    End Sub

    <Fact>
    Public Sub PrintQueue_AutomatedPrintAsksForThePrinterWithNoneInstalled()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000110", 2, "W")
        ' A work order in the queue prints automated (PrintQue passes True for W, B, R, A, C).
        Exec("INSERT INTO PrintQueue (c_keyid, c_invno, c_customer, c_warehouse, c_custno, c_terms, c_totsale, c_dteadded, c_dteupdated, c_dterequire, c_addon, c_typeorder, c_statcode, c_userct, c_usered, c_printed) " &
             "VALUES (@p0, @p0, @p1, '001', '100001', 'Net 30', 10, @p2, @p2, @p2, '', 'W', 'O', '001', '001', 0)", "00000110", "Acme Frames", Date.Now)
        PointReportsAtTestDatabase()
        Dim vl_Printers As Integer = -1
        Harness.OnForm(Of PrtOrders)(Sub(f)
                                         Assert.Equal(CheckState.Checked, f.m_PrtAutoMateCheckBox.CheckState)
                                         f.OrdNumListBox.ClearSelected()
                                         f.OrdNumListBox.SelectedIndex = 0
                                         Harness.WaitUntil(Function() f.CmdPrint.Enabled)
                                         f.CmdPrint.PerformClick()
                                         f.Close()
                                     End Sub)
        ' The printer choice opens on an empty list here; its Print hands on no printer name.
        Harness.OnForm(Of GetPrtName)(Sub(f)
                                          vl_Printers = f.ComboInstalledPrinters.Items.Count
                                          f.m_PrtDialog.PerformClick()
                                      End Sub)
        ' Told to print on a named printer, the report stand-in closes itself once shown (too fast to
        ' be answered); the order is then marked printed (OrderUpdates).
        Harness.Ignore(Of CustomReports.PrintOrders)()
        Harness.Ignore(Of OrderUpdates)()
        ' Slot 9 is raised only once a printer name other than "NOGOOD" came back, just before the report.
        p_PassValuesL(9, False)
        Harness.Run(Sub()
                        v_OpenFormsL(18) = True
                        Dim xForm As New PrintQue
                        xForm.TopLevel = True
                        xForm.Show()
                        ShowGridRows(xForm.PrintQueueDataGridView)
                        Harness.WaitUntil(Function() xForm.PrintQueueDataGridView.RowCount = 1, 5)
                        DoubleClickCell(xForm.PrintQueueDataGridView, "00000110", 2)
                    End Sub, 60)
        Assert.Equal(0, vl_Printers)
        Assert.Equal("", f_ReturnValuesC(12, 1))
        Assert.True(f_ReturnValuesL(9, 1))
        Assert.True(CBool(Scalar("SELECT c_printed FROM PrintQueue WHERE c_invno = @p0", "00000110")))
    End Sub

    ''' <summary>
    ''' A confirmed order printed as a batch (PrintAll) and a work order printed in copies (PtCopies), both
    ''' from the print queue, for a customer with an e-mail address: each offers the address and Email.
    ''' </summary>
    <Fact>
    Public Sub PrintQueue_BatchAndCopiesOfferTheCustomersEmail()
        Prepare()
        AddCustomerAndItem()
        Exec("UPDATE Billing SET c_email = @p0", "acme@localhost.localdomain")
        For Each vl_Order As String() In {New String() {"00000111", "C"}, New String() {"00000112", "W"}}
            AddOrder(vl_Order(0), 2, vl_Order(1))
            Exec("INSERT INTO PrintQueue (c_keyid, c_invno, c_customer, c_warehouse, c_custno, c_terms, c_totsale, c_dteadded, c_dteupdated, c_dterequire, c_addon, c_typeorder, c_statcode, c_userct, c_usered, c_printed) " &
                 "VALUES (@p0, @p0, @p1, '001', '100001', 'Net 30', 10, @p2, @p2, @p2, '', @p3, 'O', '001', '001', 0)", vl_Order(0), "Acme Frames", Date.Now, vl_Order(1))
            ' The user picks the PrintAll or PtCopies line under the order.
            Harness.OnForm(Of PrtOrders)(Sub(f)
                                             f.OrdNumListBox.ClearSelected()
                                             f.OrdNumListBox.SelectedIndex = 1
                                             Harness.WaitUntil(Function() f.CmdPrint.Enabled)
                                             Assert.Equal("acme@localhost.localdomain", f.m_BillEmail.Text)
                                             Assert.True(f.CmdEmail.Enabled)
                                             f.Close()
                                         End Sub)
        Next
        Harness.Run(Sub()
                        v_OpenFormsL(18) = True
                        Dim xForm As New PrintQue
                        xForm.TopLevel = True
                        xForm.Show()
                        ShowGridRows(xForm.PrintQueueDataGridView)
                        Harness.WaitUntil(Function() xForm.PrintQueueDataGridView.RowCount = 2, 5)
                        DoubleClickCell(xForm.PrintQueueDataGridView, "00000111", 2)
                        DoubleClickCell(xForm.PrintQueueDataGridView, "00000112", 2)
                    End Sub, 60)
    End Sub

    <Fact>
    Public Sub TrackOrders_ListsTheOrdersStatusAndReprintsTheDoubleClickedOrder()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000108", 2, "C")
        ' Two orders' status rows, as the order screens record them (GLUpdates "TrackOrderUpd").
        For Each vl_Row As String() In {New String() {"00000108", "Confirmed"}, New String() {"00000109", "Work Order"}}
            Exec("INSERT INTO TrackOrder (c_warehouse, c_ordno, c_custno, c_company, c_crtdate, c_trndate, c_ordamt, c_typeorder, c_statcode, c_crtuser, c_trnuser, c_rptamt1, c_rptamt2, c_status) " &
                 "VALUES ('001', @p0, '100001', 'Acme Frames', @p1, @p1, 10, 'C', 'O', '001', '001', 0, 0, @p2)", vl_Row(0), Date.Now, vl_Row(1))
        Next
        Dim vl_Listed As New List(Of String)
        Dim vl_Reprint As String = Nothing
        Harness.OnForm(Of PrtOrders)(Sub(f)
                                         vl_Reprint = CStr(f.OrdNumListBox.Items(0))
                                         f.Close()
                                     End Sub)
        Harness.Run(Sub()
                        ' As MunTranTrackOrders_Click opens it.
                        v_OpenFormsL(20) = True
                        Dim xForm As New TrackOrders
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() xForm.TrackOrderBindingSource.Count = 2, 20)
                        xForm.m_FilterKey.Text = "00000108"   ' search by order number
                        For Each vl_View As DataRowView In xForm.TrackOrderBindingSource
                            vl_Listed.Add(Trim(vl_View("c_ordno")) & " " & Trim(vl_View("c_status")))
                        Next
                        ShowGridRows(xForm.TrackOrderDataGridView)
                        Harness.WaitUntil(Function() xForm.TrackOrderDataGridView.RowCount = 1, 5)
                        DoubleClickCell(xForm.TrackOrderDataGridView, "00000108", 1)
                    End Sub, 60)
        Assert.Equal(New String() {"00000108 Confirmed"}, vl_Listed.ToArray())
        Assert.Equal("00000108 - C1", vl_Reprint)
    End Sub

    <Fact>
    Public Sub TrackOrders_OpensWhenTheOwnWarehouseIsNotListed()
        Prepare()
        ' Only another warehouse is active, so the list holds no entry for the company's own.
        v_cWarehouseCodes(0) = "002 Second Warehouse"
        Dim vl_Listed As Integer = -1
        Harness.Run(Sub()
                        v_OpenFormsL(20) = True
                        Dim xForm As New TrackOrders
                        xForm.TopLevel = True
                        xForm.Show()
                        vl_Listed = xForm.m_WarehouseComboBox.Items.Count
                    End Sub, 60)
        Assert.Equal(1, vl_Listed)
    End Sub

    <Fact>
    Public Sub ConfirmOrder_RefusesAnUnknownNumberAndAQuote()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000110", 2, "Q")
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("No")    ' NOT found... List Open Orders?
        Harness.Answer("OK")    ' NOT a Work or Back Order
        Harness.Run(Sub()
                        Dim xForm = OpenShipOrders("C")
                        FetchOrder(xForm, "999")
                        Harness.WaitUntil(Function() xForm.m_GetNextPanel.Visible AndAlso xForm.m_GetNextPanelOrdNo.Text = "", 20)
                        FetchOrder(xForm, "110")
                        Harness.WaitUntil(Function() Harness.Messages.Count = 2 AndAlso xForm.m_GetNextPanel.Visible, 20)
                    End Sub, 60)
        Assert.Equal("Order Number - 00000999 NOT found... Do you want to List Open Orders?", Harness.Messages(0))
        Assert.Equal("Order Number - 00000110 is NOT a Work or Back Order, it cannot be Confirmed... Please retry...", Harness.Messages(1))
        Assert.Equal("Q", Trim(Scalar("SELECT c_typeorder FROM Master WHERE c_invno = @p0", "00000110")))
    End Sub

    <Fact>
    Public Sub UnPostShipment_AsksToListTheOpenOrdersForAnUnknownNumber()
        Prepare()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")   ' NOT found... List Open Orders?
        Harness.OnForm(Of OpenOrdList)(Sub(f) f.Close())
        Harness.Run(Sub()
                        v_OpenFormsL(2) = True
                        Dim xForm As New ShipOrdersUnDo
                        xForm.ReceiveVars("P")
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() xForm.m_GetNextPanel.Visible, 20)
                        xForm.m_GetNextPanelOrdNo.Focus()
                        xForm.m_GetNextPanelOrdNo.Text = "999"
                        xForm.ValidateChildren()
                        Harness.WaitUntil(Function() xForm.m_GetNextSearch.Enabled)
                        xForm.m_GetNextSearch.PerformClick()
                        Harness.WaitUntil(Function() Harness.Messages.Count = 1 AndAlso xForm.m_GetNextPanel.Visible AndAlso xForm.m_GetNextPanelOrdNo.Text = "", 20)
                    End Sub, 60)
        Assert.Equal("Order Number - 00000999 NOT found... Do you want to List Open Orders?", Harness.Messages(0))
    End Sub

    <Fact>
    Public Sub BatchRemoval_WrongPasswordDeletesNothing()
        Prepare()
        AddCustomerAndItem()
        AddOrder("00000111", 2, "W", Date.Today.AddDays(-60))
        Harness.Answer("Yes")   ' Delete all of the orders?
        Harness.Ignore(Of GLUpdates)()
        Harness.Input("wrong")
        Harness.Answer("OK")    ' Invalid Password
        Harness.Answer("Yes")   ' Exit without saving?
        Harness.Run(Sub()
                        v_OpenFormsL(2) = True
                        Dim xForm As New HostRemove
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() xForm.MasterBindingSource.Count = 1 AndAlso xForm.CmdRefresh.Enabled, 20)
                        TickOrder(xForm.MasterDataGridView, "00000111")
                        xForm.CmdSaveAll.PerformClick()
                        xForm.Close()
                    End Sub, 60)
        Assert.StartsWith("Invalid Password... This process requires a unique password", Harness.Messages(1))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Master WHERE c_invno = @p0", "00000111")))
    End Sub

End Class
