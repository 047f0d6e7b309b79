Imports System.Data.SqlClient

''' <summary>
''' Order entry: orders entered in OrderEntry (home warehouse), OrderEntry3 (all
''' warehouses) and EditOrders (one order at a time), opened as the Orders menu entries open them.
''' </summary>
<Collection("Screens")>
Public Class OrderEntryTests

    ''' <summary>Every column of the row gets a blank value of its type, so the screens read no nulls.</summary>
    Private Shared Sub Blank(ByVal r As DataRow)
        For Each c As DataColumn In r.Table.Columns
            If c.DataType Is GetType(String) Then r(c) = ""
            If c.DataType Is GetType(Decimal) Then r(c) = 0D
            If c.DataType Is GetType(Short) Then r(c) = CShort(0)
            If c.DataType Is GetType(Integer) Then r(c) = 0
            If c.DataType Is GetType(Boolean) Then r(c) = False
            If c.DataType Is GetType(Date) Then r(c) = Date.Today
        Next
    End Sub

    ''' <summary>Warehouse 001 closed its last period at the end of last month, so today lies in the current period.</summary>
    Friend Shared Sub OpenCurrentPeriod()
        Dim vl_Sys As New SystemDataSet
        Dim vl_Adapter As New SystemDataSetTableAdapters.WarehouseTableAdapter
        vl_Adapter.Fill(vl_Sys.Warehouse)
        Dim vl_Row = vl_Sys.Warehouse.Rows.Cast(Of SystemDataSet.WarehouseRow)().First(Function(r) r.c_sysid = "001")
        vl_Row.c_lstcldate = Date.Today.AddDays(-Date.Today.Day)
        vl_Row.c_curtprd = Date.Today.ToString("MM")
        vl_Adapter.Update(vl_Sys.Warehouse)
    End Sub

    ''' <summary>The type of sale "Units" the order lines are sold by.</summary>
    Friend Shared Sub AddTypeSale()
        Dim vl_Sys As New SystemDataSet
        vl_Sys.SelOptions.AddSelOptionsRow("000301", "03", "001", "Each", "", "2", True)
        Dim vl_Adapter As New SystemDataSetTableAdapters.SelOptionsTableAdapter
        vl_Adapter.Update(vl_Sys.SelOptions)
    End Sub

    ''' <summary>The terms "Net 30" and the ship via "Truck" the order header's lists offer.</summary>
    Friend Shared Sub AddTermsAndShipVia()
        Dim vl_Sys As New SystemDataSet
        vl_Sys.Terms.AddTermsRow("0102", "02", "Net 30", True, "01", "2", 30, 0, 0D, False, False, False, False, False, 0D, 0D)
        vl_Sys.LookUp1.AddLookUp1Row("030201", "03", "2", "Truck", True)
        Call New SystemDataSetTableAdapters.TermsTableAdapter().Update(vl_Sys.Terms)
        Call New SystemDataSetTableAdapters.LookUp1TableAdapter().Update(vl_Sys.LookUp1)
    End Sub

    ''' <summary>Customer 000100 with one ship-to 000001 of warehouse 001.</summary>
    Friend Shared Sub AddCustomer()
        Dim vl_Cust As New CustomerDataSet
        Dim b = vl_Cust.Billing.NewBillingRow()
        Blank(b)
        b.c_custno = "000100" : b.c_company = "Acme Builders" : b.c_addr1 = "1 Mill Road" : b.c_city = "Springfield"
        b.c_state = "IL" : b.c_zip = "62701" : b.c_terms = "Net 30" : b.c_active = True
        vl_Cust.Billing.AddBillingRow(b)
        Dim s = vl_Cust.ShipTo.NewShipToRow()
        Blank(s)
        s.c_custno = "000100" : s.c_shipno = "000101" : s.c_company = "Acme Builders"
        s.c_addr1 = "1 Mill Road" : s.c_city = "Springfield" : s.c_state = "IL" : s.c_zip = "62701"
        s.c_misc5 = "001 Main Warehouse" : s.c_shipvia = "Truck" : s.c_active = True
        vl_Cust.ShipTo.AddShipToRow(s)
        Dim vl_Bill As New CustomerDataSetTableAdapters.BillingTableAdapter
        vl_Bill.Update(vl_Cust.Billing)
        Dim vl_Ship As New CustomerDataSetTableAdapters.ShipToTableAdapter
        vl_Ship.Update(vl_Cust.ShipTo)
    End Sub

    ''' <summary>Customer 000200, active, with no ship-to account.</summary>
    Friend Shared Sub AddCustomerWithoutShipTo()
        Dim vl_Cust As New CustomerDataSet
        Dim b = vl_Cust.Billing.NewBillingRow()
        Blank(b)
        b.c_custno = "000200" : b.c_company = "Bare Account" : b.c_terms = "Net 30" : b.c_active = True
        vl_Cust.Billing.AddBillingRow(b)
        Dim vl_Bill As New CustomerDataSetTableAdapters.BillingTableAdapter
        vl_Bill.Update(vl_Cust.Billing)
    End Sub

    ''' <summary>An open work order of the warehouse for customer 000100 with two lines of 2 at 5.00 and 3.00 (balance 16.00).</summary>
    Friend Shared Sub AddOrder(ByVal invno As String, ByVal warehouse As String)
        Dim ds As New OrdersDataSet
        Dim m = ds.Master.NewMasterRow()
        Blank(m)
        m.c_invno = invno : m.c_custno = "000100" : m.c_shipno = "000101" : m.c_company = "Acme Builders"
        m.c_warehouse = warehouse : m.c_statcode = "O" : m.c_typeorder = "W" : m.c_subtotal = 16D : m.c_totsale = 16D
        m.c_terms = "Net 30" : m.c_shipvia = "Truck" : m.c_ibal = 16D : m.c_totbalpluscol = 16D
        ds.Master.AddMasterRow(m)
        Dim vl_Line As Integer = 0
        For Each vl_Item In {"BOARD-A", "BOARD-B"}
            vl_Line += 1
            Dim d = ds.Details.NewDetailsRow()
            Blank(d)
            d.c_keyid = invno & "000" & vl_Line : d.c_invno = invno : d.c_warehouse = warehouse : d.c_custno = "000100"
            d.c_shipno = "000101" : d.c_itemno = vl_Item : d.c_statcode = "O" : d.c_typeorder = "W" : d.c_typesale = "Each"
            d.c_qtyord = 2D : d.c_funitprice = If(vl_Line = 1, 5D, 3D) : d.c_totprice = d.c_funitprice : d.c_subtotal = 2D * d.c_funitprice
            d.c_totsale = d.c_subtotal : d.c_shipfrom = warehouse
            Dim vl_Key As String = "000000000000000000000000000000" & warehouse & vl_Item
            d.c_invtkeyid = Mid(vl_Key, Len(vl_Key) - 29, 30)
            ds.Details.AddDetailsRow(d)
        Next
        Dim vl_Master As New OrdersDataSetTableAdapters.MasterTableAdapter
        vl_Master.Update(ds.Master)
        Dim vl_Details As New OrdersDataSetTableAdapters.DetailsTableAdapter
        vl_Details.Update(ds.Details)
    End Sub

    ''' <summary>An active stock item of the warehouse, sold by the each at price1.</summary>
    Friend Shared Sub AddItem(ByVal warehouse As String, ByVal itemno As String, ByVal descrip As String, ByVal price As Decimal, ByVal onhand As Decimal)
        Dim ds As New InventoryDataSet
        Dim r = ds.Inventory.NewInventoryRow()
        Blank(r)
        Dim vl_Key As String = "000000000000000000000000000000" & warehouse & itemno
        r.c_keyid = Mid(vl_Key, Len(vl_Key) - 29, 30)
        r.c_warehouse = warehouse : r.c_itemno = itemno : r.c_descrip = descrip : r.c_vpartno = itemno
        r.c_class = "Stock" : r.c_type = "Lumber" : r.c_location = "A1" : r.c_uom = "Each"
        r.c_price1 = price : r.c_price4 = price : r.c_onhand = onhand : r.c_active = True
        ds.Inventory.AddInventoryRow(r)
        Dim vl_Adapter As New InventoryDataSetTableAdapters.InventoryTableAdapter
        vl_Adapter.Update(ds.Inventory)
    End Sub

    Friend Shared Function Scalar(ByVal sql As String) As Object
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Return New SqlCommand(sql, vl_Con).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens OrderEntry as Orders > Order Entry (Home-Warehouse) does and waits for its data.</summary>
    Private Shared Function OpenOrderEntry() As OrderEntry
        v_OpenFormsL(2) = True
        Dim xForm As New OrderEntry
        xForm.TopLevel = True
        xForm.Show()
        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.CmdAddNewRec.Enabled, 30)
        Return xForm
    End Function

    ''' <summary>Opens OrderEntry3 as Orders > Order Entry (Multi-Warehouse) does and waits for its data.</summary>
    Private Shared Function OpenOrderEntry3() As OrderEntry3
        v_OpenFormsL(2) = True
        Dim xForm As New OrderEntry3
        xForm.TopLevel = True
        xForm.Show()
        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.CmdAddNewRec.Enabled, 30)
        Return xForm
    End Function

    ''' <summary>A fresh database in the current period with the type of sale, a customer and two items of warehouse 001.</summary>
    Private Shared Sub Prepare()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        TestDatabase.Fresh()
        OpenCurrentPeriod()
        Session.LogOn()
        AddTypeSale()
        AddTermsAndShipVia()
        AddCustomer()
        AddCustomerWithoutShipTo()
        AddItem("001", "BOARD-A", "Oak board", 5D, 100D)
        AddItem("001", "BOARD-B", "Pine board", 3D, 100D)
    End Sub

    <Fact>
    Public Sub OrderEntry_NewOrderWithoutTypeOfOrder_IsRefused()
        Prepare()
        Harness.Answer("OK")
        Harness.Run(Sub()
                        Dim frm = OpenOrderEntry()
                        frm.CmdAddNewRec.PerformClick()
                        frm.m_BillFilterCustNo.Text = "000100"
                        frm.CmdSetShipTo.PerformClick()
                        frm.CmdCancelEdit.PerformClick()
                    End Sub, 60)
        Assert.Equal({"You must select a Type Order when creating a new order..."}, Harness.Messages.ToArray())
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Master")))
    End Sub

    ''' <summary>
    ''' A new order for customer 000200, who has no ship-to account, is refused on both order
    ''' screens with the code's message, and nothing is saved.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry_And_OrderEntry3_NewOrderForACustomerWithoutShipTo_IsRefused()
        Prepare()
        For Each vl_Open In New Func(Of Form)() {AddressOf OpenOrderEntry, AddressOf OpenOrderEntry3}
            Harness.Ignore(Of MiscUpdates)()
            Harness.Ignore(Of OrderUpdates)()
            Harness.Answer("OK")
            Harness.Run(Sub()
                            Dim frm = vl_Open()
                            C(frm, "CmdAddNewRec").PerformClick()
                            C(frm, "CmdTypeOrder").SelectedIndex = 1
                            C(frm, "m_BillFilterCustNo").Text = "000200"
                            C(frm, "CmdSetShipTo").PerformClick()
                            C(frm, "CmdCancelEdit").PerformClick()
                        End Sub, 60)
            Assert.Equal({"At least one ShipTo Account must be setup in CFM when creating a new order..."}, Harness.Messages.ToArray())
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Master")))
        Next
    End Sub

    ''' <summary>
    ''' The home-warehouse screen lists the open orders of the warehouse logged into, the multi-warehouse
    ''' screen those of every warehouse, each with its lines.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry_ListsOpenOrdersOfItsWarehouse_OrderEntry3_OfAllWarehouses()
        Prepare()
        AddOrder("10000001", "001")
        AddOrder("10000002", "002")
        Dim vl_Orders As String = "", vl_Lines As Integer = 0
        Harness.Run(Sub()
                        Dim frm = OpenOrderEntry()
                        vl_Orders = String.Join(",", frm.OrdersDataSet.Master.Select("", "c_invno").Select(Function(r) CStr(r("c_invno")).Trim()))
                        vl_Lines = frm.OrdersDataSet.Details.Rows.Count
                    End Sub, 60)
        Assert.Equal("10000001", vl_Orders)
        Assert.Equal(2, vl_Lines)
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        Dim frm = OpenOrderEntry3()
                        vl_Orders = String.Join(",", frm.OrdersDataSet.Master.Select("", "c_invno").Select(Function(r) CStr(r("c_invno")).Trim()))
                        vl_Lines = frm.OrdersDataSet.Details.Rows.Count
                    End Sub, 60)
        Assert.Equal("10000001,10000002", vl_Orders)
        Assert.Equal(4, vl_Lines)
    End Sub

    ''' <summary>Single-Style > Create/Edit Orders: an open order is found by its number, a line's quantity changed and saved.</summary>
    <Fact>
    Public Sub EditOrders_ChangesALineOfAnOpenOrder()
        Prepare()
        AddOrder("10000001", "001")
        Harness.Ignore(Of GLUpdates)()
        Dim vl_Head As String = ""
        Harness.Run(Sub()
                        v_OpenFormsL(2) = True
                        Dim xForm As New EditOrders
                        xForm.ReceiveVars("E")
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.m_GetNextPanelOrdNo.Enabled, 30)
                        xForm.m_GetNextPanelOrdNo.Focus()
                        xForm.m_GetNextPanelOrdNo.Text = "10000001"
                        xForm.SelectNextControl(xForm.m_GetNextPanelOrdNo, True, True, True, True)
                        xForm.m_GetNextSearch.PerformClick()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.FormHeader.Text.StartsWith("Edit Work Order"), 30)
                        vl_Head = xForm.FormHeader.Text
                        ' the user double-clicks the first line's row header and sets its quantity to 4
                        Harness.OnForm(Of OrdLineItems)(Sub(f)
                                                            Harness.WaitUntil(Function() f.DetailC_keyidTextBox.Text <> "" AndAlso f.DetailC_typesaleComboBox.Enabled, 10)
                                                            f.DetailC_typesaleComboBox.Focus()
                                                            f.SelectNextControl(f.DetailC_typesaleComboBox, True, True, True, True)
                                                            f.DetailC_qtyordTextBox.Focus()
                                                            f.DetailC_qtyordTextBox.Text = "4"
                                                            f.DetailC_comt1TextBox.Focus()
                                                            f.CmdApply.PerformClick()
                                                        End Sub)
                        Dim vl_Grid = xForm.DetailsDataGridView
                        vl_Grid.CurrentCell = vl_Grid.Rows(0).Cells(0)
                        GetType(DataGridView).GetMethod("OnRowHeaderMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vl_Grid, {New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                        ' and the PO number of the header, then applies and saves all
                        xForm.C_ponumTextBox.Focus()
                        xForm.C_ponumTextBox.Text = "PO-77"
                        Assert.True(xForm.CmdApply.Enabled)
                        xForm.CmdApply.PerformClick()
                        Assert.True(xForm.CmdSaveAll.Enabled)
                        Harness.Answer("Yes")
                        ' the print dialog the save opens is left without printing
                        Harness.OnForm(Of PrtOrders)(Sub(f) f.Close())
                        xForm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso CInt(Scalar("SELECT COUNT(*) FROM Details WHERE c_qtyord = 4")) = 1, 30)
                    End Sub, 90)
        Assert.Equal("Edit Work Order 10000001", vl_Head)
        Assert.Equal(4D, CDec(Scalar("SELECT c_qtyord FROM Details WHERE c_keyid = '100000010001'")))
        Assert.Equal(2D, CDec(Scalar("SELECT c_qtyord FROM Details WHERE c_keyid = '100000010002'")))
        Assert.Equal("PO-77", Trim(CStr(Scalar("SELECT c_ponum FROM Master WHERE c_invno = '10000001'"))))
    End Sub

    ''' <summary>Opens Single-Style &gt; Create/Edit Orders as the Orders menu does and waits for its data.</summary>
    Private Shared Function OpenEditOrders() As EditOrders
        v_OpenFormsL(2) = True
        Dim xForm As New EditOrders
        xForm.ReceiveVars("E")
        xForm.TopLevel = True
        xForm.Show()
        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.m_GetNextPanelOrdNo.Enabled, 30)
        Return xForm
    End Function

    ''' <summary>On Create/Edit Orders the user adds an item: Add Item, its number, End in the list, Apply; Line Item Entry takes the quantity.</summary>
    Private Shared Sub EditOrdersAddItem(ByVal xForm As EditOrders, ByVal itemno As String, ByVal qty As String)
        xForm.CmdAddItem.PerformClick()
        xForm.m_TypeIDFilter.Text = itemno
        xForm.SubInvtListDataGridView.CurrentCell = xForm.SubInvtListDataGridView.Rows(0).Cells(0)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(xForm.SubInvtListDataGridView, {New KeyEventArgs(Keys.End)})
        Harness.OnForm(Of OrdLineItems)(Sub(f) LineEntry(f, qty))
        Assert.True(xForm.m_GetNewItemPanelCmdApply.Enabled)
        xForm.m_GetNewItemPanelCmdApply.PerformClick()
    End Sub

    ''' <summary>
    ''' Single-Style &gt; Create/Edit Orders: Add New for customer 000100, two items each through Line
    ''' Item Entry, a PO number, Apply and Save All: the order is saved under its real number with
    ''' both lines, its totals and the customer's terms.
    ''' </summary>
    <Fact>
    Public Sub EditOrders_NewOrderWithTwoLines_IsSavedUnderItsNumber()
        Prepare()
        AddTypeSales()
        ' items without a hot note, as the inventory screen marks them
        Scalar("UPDATE Inventory SET c_misc05 = 'ZNULL'")
        Harness.Ignore(Of GLUpdates)()
        Harness.Run(Sub()
                        Dim xForm = OpenEditOrders()
                        Harness.OnForm(Of OrdCustList)(Sub(f)
                                                           OrderHelperTests.LoadAccount(f, "Acme")
                                                           f.CmdApply.PerformClick()
                                                       End Sub)
                        xForm.m_GetNextAddNew.PerformClick()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False, 30)
                        EditOrdersAddItem(xForm, "BOARD-A", "2")
                        EditOrdersAddItem(xForm, "BOARD-B", "2")
                        ' then the PO number of the header, Apply and Save All
                        xForm.C_ponumTextBox.Focus()
                        xForm.C_ponumTextBox.Text = "PO-100"
                        Assert.True(xForm.CmdApply.Enabled)
                        xForm.CmdApply.PerformClick()
                        Harness.Answer("Yes")
                        ' the print dialog the save opens is left without printing
                        Harness.OnForm(Of PrtOrders)(Sub(f) f.Close())
                        xForm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso Not xForm.Timer1.Enabled, 30)
                    End Sub, 120)
        ' the temporary number 000000X0 has given way to the warehouse's next order number
        Dim vl_InvNo As String = Trim(CStr(Scalar("SELECT c_invno FROM Master")))
        Assert.Equal("00000000", vl_InvNo)
        Assert.Equal("000100 001 W O Net 30 Truck PO-100 16.00 16.00 | BOARD-A 2.00 5.00 10.00 001 Main Warehouse | BOARD-B 2.00 3.00 6.00 001 Main Warehouse", ReadOrder(vl_InvNo))
    End Sub

    ''' <summary>Line Item Entry takes the sale type offered and the quantity, and applies.</summary>
    Private Shared Sub LineEntry(ByVal f As OrdLineItems, ByVal qty As String)
        Harness.WaitUntil(Function() f.DetailC_keyidTextBox.Text <> "" AndAlso f.DetailC_typesaleComboBox.Enabled, 10)
        f.DetailC_typesaleComboBox.Focus()
        f.SelectNextControl(f.DetailC_typesaleComboBox, True, True, True, True)
        f.DetailC_qtyordTextBox.Focus()
        f.DetailC_qtyordTextBox.Text = qty
        f.DetailC_comt1TextBox.Focus()
        f.CmdApply.PerformClick()
    End Sub

    ''' <summary>
    ''' Create/Edit Orders: a line saved with the sale type "Units" reopens in Line Item Entry
    ''' showing "Units" (not the list's first entry), and leaving the box and Apply take it
    ''' without a word.
    ''' </summary>
    <Fact>
    Public Sub EditOrders_ALineSavedAsUnits_ReopensAsUnits()
        Prepare()
        AddTypeSales()
        AddOrder("10000001", "001")
        Scalar("UPDATE Details SET c_typesale = 'Units'")
        Harness.Ignore(Of GLUpdates)()
        Dim vl_TypeSale As String = ""
        Harness.Run(Sub()
                        Dim xForm = OpenEditOrders()
                        xForm.m_GetNextPanelOrdNo.Focus()
                        xForm.m_GetNextPanelOrdNo.Text = "10000001"
                        xForm.SelectNextControl(xForm.m_GetNextPanelOrdNo, True, True, True, True)
                        xForm.m_GetNextSearch.PerformClick()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.FormHeader.Text.StartsWith("Edit Work Order"), 30)
                        Harness.OnForm(Of OrdLineItems)(Sub(f)
                                                            Harness.WaitUntil(Function() f.DetailC_keyidTextBox.Text <> "" AndAlso f.DetailC_typesaleComboBox.Enabled, 10)
                                                            vl_TypeSale = f.DetailC_typesaleComboBox.Text
                                                            LineEntry(f, "4")
                                                        End Sub)
                        Dim vl_Grid = xForm.DetailsDataGridView
                        vl_Grid.CurrentCell = vl_Grid.Rows(0).Cells(0)
                        GetType(DataGridView).GetMethod("OnRowHeaderMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vl_Grid, {New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                        Dim vl_Line = xForm.OrdersDataSet.Details.Select("c_keyid = '100000010001'")(0)
                        Assert.Equal("4.00 Units", CDec(vl_Line("c_qtyord")).ToString("N2") & " " & Trim(vl_Line("c_typesale")))
                    End Sub, 90)
        Assert.Equal("Units", vl_TypeSale)
        Assert.Empty(Harness.Messages)
    End Sub

    ''' <summary>
    ''' Create/Edit Orders: the Custom Frame line of an open order, applied in Line Item Entry,
    ''' opens Order Kit Items; two components added there (Add Item, End in the list, Apply, Line
    ''' Item Entry) and saved are two DetailKit rows with their items, quantities and amounts.
    ''' </summary>
    <Fact>
    Public Sub EditOrders_KitTakesTwoComponents()
        Prepare()
        AddTypeSales()
        AddOrder("10000001", "001")
        Scalar("UPDATE Details SET c_type = 'Custom Frame', c_typesale = 'Units' WHERE c_keyid = '100000010001'")
        AddItem("001", "GLASS-1", "Clear glass", 4D, 100D)
        AddItem("001", "MAT-1", "White mat", 1.5D, 100D)
        Harness.Ignore(Of GLUpdates)()
        Harness.Run(Sub()
                        Dim xForm = OpenEditOrders()
                        xForm.m_GetNextPanelOrdNo.Focus()
                        xForm.m_GetNextPanelOrdNo.Text = "10000001"
                        xForm.SelectNextControl(xForm.m_GetNextPanelOrdNo, True, True, True, True)
                        xForm.m_GetNextSearch.PerformClick()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.FormHeader.Text.StartsWith("Edit Work Order"), 30)
                        Harness.OnForm(Of OrdLineItems)(Sub(f) LineEntry(f, "1"))
                        Harness.OnForm(Of OrdItemSubKit)(Sub(f)
                                                             For Each vl_Item In {"GLASS-1", "MAT-1"}
                                                                 Harness.WaitUntil(Function() f.CmdAddItem.Enabled, 20)
                                                                 f.CmdAddItem.PerformClick()
                                                                 f.m_TypeIDFilter.Text = vl_Item
                                                                 GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.SubInvtListDataGridView, {New KeyEventArgs(Keys.End)})
                                                                 Harness.OnForm(Of OrdLineItems)(Sub(l) LineEntry(l, If(vl_Item = "MAT-1", "3", "2")))
                                                                 f.m_GetNewItemPanelCmdApply.PerformClick()
                                                             Next
                                                             Harness.Answer("Yes")
                                                             f.CmdSaveAll.PerformClick()
                                                         End Sub)
                        Dim vl_Grid = xForm.DetailsDataGridView
                        vl_Grid.CurrentCell = vl_Grid.Rows(0).Cells(0)
                        GetType(DataGridView).GetMethod("OnRowHeaderMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vl_Grid, {New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                    End Sub, 60)
        Assert.Equal("GLASS-1 2.00 8.00 BOARD-A | MAT-1 3.00 4.50 BOARD-A",
                     String.Join(" | ", OrderHelperTests.Query("SELECT c_itemno, c_qtyord, c_subtotal, c_itemkey FROM DetailKit WHERE c_invno = '10000001' ORDER BY c_keyid").Rows.Cast(Of DataRow)().
                                 Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(v) Trim(Convert.ToString(v)))))))
    End Sub

    ''' <summary>The type sales a new line offers, in place of "Each": Units, its default, is the sixth.</summary>
    Friend Shared Sub AddTypeSales()
        Scalar("DELETE FROM SelOptions WHERE c_typeid = '03'")
        Dim vl_Sys As New SystemDataSet
        Dim vl_Key As Integer = 300
        For Each vl_Name In {"Chop", "Length", "Join", "Box", "Split Box", "Units", "Square", "Mat-Cut"}
            vl_Key += 1
            vl_Sys.SelOptions.AddSelOptionsRow("000" & vl_Key, "03", Mid(CStr(vl_Key), 2), vl_Name, "", "2", True)
        Next
        Call New SystemDataSetTableAdapters.SelOptionsTableAdapter().Update(vl_Sys.SelOptions)
    End Sub

    ''' <summary>Warehouse 002 "002 Branch", active, a copy of warehouse 001.</summary>
    Friend Shared Sub AddWarehouse()
        Dim ds As New SystemDataSet
        Dim ta As New SystemDataSetTableAdapters.WarehouseTableAdapter
        ta.Fill(ds.Warehouse)
        Dim vl_Second = ds.Warehouse.NewWarehouseRow()
        vl_Second.ItemArray = ds.Warehouse(0).ItemArray
        vl_Second.c_sysid = "002" : vl_Second.c_selname = "002 Branch"
        ds.Warehouse.AddWarehouseRow(vl_Second)
        ta.Update(ds.Warehouse)
    End Sub

    ''' <summary>A control or component of the screen by its name (OrderEntry and OrderEntry3 name them alike).</summary>
    Private Shared Function C(ByVal frm As Form, ByVal name As String) As Object
        Return frm.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(frm)
    End Function

    ''' <summary>
    ''' On an open order screen (OrderEntry or OrderEntry3) the user adds a work order for customer
    ''' 000100: Add, the type, the customer number, Set Ship-To, a PO number and Apply; then on the
    ''' Details tab each item found by its number (on OrderEntry3 in every warehouse, taking the
    ''' stock of fromWarehouse where the item has some) with a
    ''' quantity of 2 and applied; back on the Header, Apply and Save All. Returns the order number.
    ''' </summary>
    Private Shared Function EnterOrder(ByVal frm As Form, ByVal fromWarehouse As String, ByVal ParamArray items() As String) As String
        Return EnterOrder(frm, fromWarehouse, Nothing, items)
    End Function

    ''' <summary>
    ''' EnterOrder, with header run on the Header once the ship-to is set (e.g. to pick the terms)
    ''' and line run on each line once its quantity is typed.
    ''' </summary>
    Private Shared Function EnterOrder(ByVal frm As Form, ByVal fromWarehouse As String, ByVal header As Action(Of Form), ByVal items() As String, Optional ByVal line As Action(Of Form) = Nothing) As String
        C(frm, "CmdAddNewRec").PerformClick()
        C(frm, "CmdTypeOrder").SelectedIndex = 1
        C(frm, "m_BillFilterCustNo").Text = "000100"
        C(frm, "CmdSetShipTo").PerformClick()
        If header IsNot Nothing Then header(frm)
        C(frm, "C_ponumTextBox").Focus()
        C(frm, "C_ponumTextBox").Text = "PO-100"
        Assert.True(C(frm, "CmdApply").Enabled)
        C(frm, "CmdApply").PerformClick()
        For Each vl_Item In items
            C(frm, "TabControl1").SelectedTab = C(frm, "Details")
            C(frm, "ItemAddCmd").PerformClick()
            C(frm, "m_WarehouseCheckBox").Checked = fromWarehouse Is Nothing
            C(frm, "m_TypeIDFilter").Text = vl_Item
            If fromWarehouse IsNot Nothing Then
                ' OrderEntry3 lists the item numbers; a double-click loads the item of every
                ' warehouse, and the user takes the row of the warehouse it comes from
                Dim vl_List As DataGridView = C(frm, "SubInvtListDataGridView")
                vl_List.CurrentCell = vl_List.Rows(0).Cells(0)
                GetType(DataGridView).GetMethod("OnRowHeaderMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vl_List, {New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                Dim vl_Stock As DataGridView = C(frm, "InventoryDataGridView")
                For Each vl_Row As DataGridViewRow In vl_Stock.Rows
                    If CStr(CType(vl_Row.DataBoundItem, DataRowView)("c_warehouse")) = fromWarehouse Then vl_Stock.CurrentCell = vl_Row.Cells(0)
                Next
            End If
            C(frm, "CmdSetItem").PerformClick()
            ' the sale type offered (Units) is taken, then the quantity
            C(frm, "DetailC_typesaleComboBox").Focus()
            frm.SelectNextControl(C(frm, "DetailC_typesaleComboBox"), True, True, True, True)
            C(frm, "DetailC_qtyordTextBox").Focus()
            If vl_Item Is items(0) Then
                ' a negative quantity is refused with the code's message
                Harness.Answer("OK")
                C(frm, "DetailC_qtyordTextBox").Text = "-1"
                Harness.WaitUntil(Function() Harness.Messages.Any(Function(m) m.StartsWith("InValid Value - You must enter a positive Value")))
            End If
            C(frm, "DetailC_qtyordTextBox").Text = "2"
            C(frm, "DetailC_comt1TextBox").Focus()
            If line IsNot Nothing Then line(frm)
            Assert.True(C(frm, "ItemApplyCmd").Enabled)
            C(frm, "ItemApplyCmd").PerformClick()
        Next
        C(frm, "TabControl1").SelectedTab = C(frm, "Header")
        C(frm, "CmdApply").PerformClick()
        Assert.True(C(frm, "CmdSaveAll").Enabled)
        Harness.Answer("Yes")
        ' the print dialog the save opens is left without printing
        Harness.OnForm(Of PrtOrders)(Sub(f) f.Close())
        C(frm, "CmdSaveAll").PerformClick()
        Harness.WaitUntil(Function() Not C(frm, "Timer1").Enabled AndAlso C(frm, "CmdAddNewRec").Enabled, 30)
        Return C(frm, "C_invnoTextBox").Text
    End Function

    ''' <summary>The order's Master row (terms, ship via, PO, totals) and its lines (item, quantity, price, subtotal, ship-from).</summary>
    Private Shared Function ReadOrder(ByVal invno As String) As String
        Dim vl_Text As New List(Of String)
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            For Each vl_Sql In {"SELECT c_custno, c_warehouse, c_typeorder, c_statcode, c_terms, c_shipvia, c_ponum, c_subtotal, c_totsale FROM Master WHERE c_invno = @invno",
                                "SELECT c_itemno, c_qtyord, c_funitprice, c_subtotal, c_shipfrom FROM Details WHERE c_invno = @invno ORDER BY c_keyid"}
                Dim vl_Cmd As New SqlCommand(vl_Sql, vl_Con)
                vl_Cmd.Parameters.AddWithValue("@invno", invno)
                Using r = vl_Cmd.ExecuteReader()
                    While r.Read()
                        vl_Text.Add(String.Join(" ", Enumerable.Range(0, r.FieldCount).Select(Function(i) Trim(Convert.ToString(r.GetValue(i))))))
                    End While
                End Using
            Next
        End Using
        Return String.Join(" | ", vl_Text)
    End Function

    ''' <summary>
    ''' Orders > Order Entry (Home-Warehouse): a new work order with two items is saved and found again
    ''' by its number, with its lines and totals, and the items are allocated to it.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry_NewOrderWithTwoItems_IsSavedAndFoundByItsNumber()
        Prepare()
        AddTypeSales()
        Harness.Ignore(Of GLUpdates)()
        Dim vl_InvNo As String = ""
        Harness.Run(Sub() vl_InvNo = EnterOrder(OpenOrderEntry(), Nothing, "BOARD-A", "BOARD-B"), 120)
        Assert.Equal("000100 001 W O Net 30 Truck PO-100 16.00 16.00 | BOARD-A 2.00 5.00 10.00 001 Main Warehouse | BOARD-B 2.00 3.00 6.00 001 Main Warehouse", ReadOrder(vl_InvNo))
        Assert.Equal(4D, CDec(Scalar("SELECT SUM(c_aloc) FROM Inventory")))
    End Sub

    ''' <summary>
    ''' Order Entry (Home-Warehouse): a discount of 0.20 typed on a line at 5.00 and the discount box
    ''' left a second time without a change: the line is saved at 4.00, the discount taken once.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry_DiscountBoxLeftTwice_TakesTheDiscountOnce()
        Prepare()
        AddTypeSales()
        Harness.Ignore(Of GLUpdates)()
        Dim vl_InvNo As String = ""
        Harness.Run(Sub() vl_InvNo = EnterOrder(OpenOrderEntry(), Nothing, Nothing, {"BOARD-A"},
                                                Sub(f)
                                                    C(f, "DetailC_discTextBox").Focus()
                                                    C(f, "DetailC_discTextBox").Text = "0.20"
                                                    C(f, "DetailC_comt1TextBox").Focus()
                                                    C(f, "DetailC_discTextBox").Focus()
                                                    C(f, "DetailC_comt1TextBox").Focus()
                                                End Sub), 120)
        Assert.Equal("000100 001 W O Net 30 Truck PO-100 8.00 8.00 | BOARD-A 2.00 4.00 8.00 001 Main Warehouse", ReadOrder(vl_InvNo))
    End Sub

    ''' <summary>
    ''' Orders > Order Entry (Multi-Warehouse): the same order with its second item taken from the
    ''' stock of warehouse 002 is saved with that line shipped from 002 and the item allocated there.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry3_NewOrderWithAnItemOfAnotherWarehouse_IsSaved()
        Prepare()
        AddTypeSales()
        AddWarehouse()
        Session.LogOn()
        AddItem("002", "BOARD-B", "Pine board", 3D, 50D)
        Harness.Ignore(Of GLUpdates)()
        ' as Ship Orders leaves the slot when it uses the cached item list
        p_PassValuesL(1, True)
        Dim vl_InvNo As String = ""
        Harness.Run(Sub() vl_InvNo = EnterOrder(OpenOrderEntry3(), "002", "BOARD-A", "BOARD-B"), 120)
        Assert.Equal("000100 001 W O Net 30 Truck PO-100 16.00 16.00 | BOARD-A 2.00 5.00 10.00 001 Main Warehouse | BOARD-B 2.00 3.00 6.00 002 Branch", ReadOrder(vl_InvNo))
        Assert.Equal(2D, CDec(Scalar("SELECT c_aloc FROM Inventory WHERE c_warehouse = '002'")))
        Assert.Equal(0D, CDec(Scalar("SELECT c_aloc FROM Inventory WHERE c_warehouse = '001' AND c_itemno = 'BOARD-B'")))
    End Sub

    ''' <summary>
    ''' A customer without terms and a ship-to without ship via start the order with both boxes blank;
    ''' the first terms entry picked in its list and the ship via typed are saved with the order.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry_TermsAndShipViaPickedForACustomerWithoutThem_AreSaved()
        Prepare()
        AddTypeSales()
        Scalar("UPDATE Billing SET c_terms = '' WHERE c_custno = '000100'")
        Scalar("UPDATE ShipTo SET c_shipvia = '' WHERE c_custno = '000100'")
        Harness.Ignore(Of GLUpdates)()
        Dim vl_InvNo As String = ""
        Harness.Run(Sub() vl_InvNo = EnterOrder(OpenOrderEntry(), Nothing,
                                                Sub(f)
                                                    Dim vl_Terms As ComboBox = C(f, "C_termsComboBox")
                                                    Assert.Equal("", vl_Terms.Text)
                                                    vl_Terms.Focus()
                                                    vl_Terms.SelectedIndex = 0
                                                    C(f, "C_shipviaComboBox").Focus()
                                                    C(f, "C_shipviaComboBox").Text = "Truck"
                                                    Assert.True(C(f, "CmdApply").Enabled)
                                                End Sub, {"BOARD-A"}), 120)
        Assert.Equal("000100 001 W O Net 30 Truck PO-100 10.00 10.00 | BOARD-A 2.00 5.00 10.00 001 Main Warehouse", ReadOrder(vl_InvNo))
    End Sub

    ''' <summary>The fields of the only row the query finds, trimmed, joined by spaces.</summary>
    Private Shared Function Fields(ByVal sql As String) As String
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Using r = New SqlCommand(sql, vl_Con).ExecuteReader()
                Assert.True(r.Read())
                Dim vl_Text As String = String.Join(" ", Enumerable.Range(0, r.FieldCount).Select(Function(i) Trim(Convert.ToString(r.GetValue(i)))))
                Assert.False(r.Read())
                Return vl_Text
            End Using
        End Using
    End Function

    ''' <summary>A user leaving a box (or, with validated, a box checked on its way out): its handler runs.</summary>
    Private Shared Sub LeaveBox(ByVal box As Control, Optional ByVal validated As Boolean = False)
        GetType(Control).GetMethod(If(validated, "OnValidated", "OnLeave"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Orders > Order Entry (Home-Warehouse): an open order is edited and posted as shipped with
    ''' Post Payment ticked (Post, Header, Apply); the Cash tab then takes the customer's check for
    ''' the whole balance (date, reference, amount, type, apply amount, discount, Apply) and Save
    ''' All writes the invoice, closed by the payment, the payment and its distribution to the order.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry_PostShipmentWithAPaymentOnTheCashTab_SavesInvoiceAndPayment()
        Prepare()
        AddOrder("10000001", "001")
        Harness.Ignore(Of GLUpdates)()
        Harness.Run(Sub()
                        Dim frm = OpenOrderEntry()
                        frm.CmdEdit.PerformClick()
                        frm.CmdPost.PerformClick()
                        Assert.True(frm.m_PostPaymentCheckBox.Enabled)
                        frm.m_PostPaymentCheckBox.CheckState = CheckState.Checked
                        frm.TabControl1.SelectedTab = frm.Header
                        frm.CmdApply.PerformClick()
                        Assert.Same(frm.Payment, frm.TabControl1.SelectedTab)
                        LeaveBox(frm.CashC_dtepaidDateTimePicker)
                        LeaveBox(frm.CashC_refnoTextBox)
                        LeaveBox(frm.CashC_amtpaidTextBox)
                        frm.CashC_typeComboBox.SelectedIndex = 1
                        LeaveBox(frm.CashC_typeComboBox)
                        LeaveBox(frm.C_DistamtpaidTextBox)
                        LeaveBox(frm.C_DistdiscamtTextBox, True)
                        Assert.True(frm.CashCmdApply.Enabled)
                        frm.CashCmdApply.PerformClick()
                        Harness.Answer("Yes")
                        ' the print dialog the save opens is left without printing
                        Harness.OnForm(Of PrtOrders)(Sub(f) f.Close())
                        frm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() Not frm.Timer1.Enabled AndAlso frm.CmdAddNewRec.Enabled, 30)
                    End Sub, 90)
        Assert.Equal("S C 16.00 0.00", Fields("SELECT c_typeorder, c_statcode, c_totsale, c_ibal FROM Invoice WHERE c_invno = '10000001'"))
        Assert.Equal("S C", Fields("SELECT c_typeorder, c_statcode FROM Master WHERE c_invno = '10000001'"))
        Dim vl_CashId As String = Fields("SELECT c_cashid FROM Payment")
        Assert.Equal(vl_CashId & " 000100 16.00 0.00 002,Check DEFAULTREF", Fields("SELECT c_cashid, c_custno, c_amtpaid, c_openbal, c_type, c_refno FROM Payment"))
        Assert.Equal(vl_CashId & "0001 " & vl_CashId & " 10000001 16.00 0.00", Fields("SELECT c_keyid, c_cashid, c_invno, c_amtpaid, c_discamt FROM Distribution"))
    End Sub

    ''' <summary>
    ''' The Cash tab's rules on a posted order's payment, each with the code's message: a zero
    ''' amount, a write-off type, an apply amount above the invoice balance; Cancel then drops the
    ''' payment and its distribution, and the screen is left without saving.
    ''' </summary>
    <Fact>
    Public Sub OrderEntry_CashTab_RefusesABadAmountTypeOrApplyAmount()
        Prepare()
        AddOrder("10000001", "001")
        Harness.Ignore(Of GLUpdates)()
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("OK")
        Dim vl_Rows As Integer = -1
        Harness.Run(Sub()
                        Dim frm = OpenOrderEntry()
                        frm.CmdEdit.PerformClick()
                        frm.CmdPost.PerformClick()
                        frm.m_PostPaymentCheckBox.CheckState = CheckState.Checked
                        frm.TabControl1.SelectedTab = frm.Header
                        frm.CmdApply.PerformClick()
                        LeaveBox(frm.CashC_dtepaidDateTimePicker)
                        LeaveBox(frm.CashC_refnoTextBox)
                        frm.CashC_amtpaidTextBox.Text = "0.00"
                        LeaveBox(frm.CashC_amtpaidTextBox)
                        frm.CashC_amtpaidTextBox.Text = "20.00"
                        LeaveBox(frm.CashC_amtpaidTextBox)
                        ' 007,Write-Off
                        frm.CashC_typeComboBox.SelectedIndex = 3
                        LeaveBox(frm.CashC_typeComboBox)
                        frm.CashC_typeComboBox.SelectedIndex = 1
                        LeaveBox(frm.CashC_typeComboBox)
                        frm.C_DistamtpaidTextBox.Text = "20.00"
                        LeaveBox(frm.C_DistamtpaidTextBox)
                        frm.CashCmdCancel.PerformClick()
                        vl_Rows = frm.OrdersDataSet.Payment.Rows.Count + frm.OrdersDataSet.Distribution.Rows.Count
                        ' the user leaves the screen without saving the posting
                        Harness.Answer("Yes")
                        frm.Close()
                    End Sub, 90)
        Assert.Equal({"Payment Amount must be a positive value...",
                      "Payment Type is not allowed for this type of transaction...",
                      "Apply Amount cannot be greater then Invoice Balance..."}, Harness.Messages.Take(3).ToArray())
        Assert.Equal(0, vl_Rows)
        Assert.Equal("O", Trim(CStr(Scalar("SELECT c_statcode FROM Master WHERE c_invno = '10000001'"))))
    End Sub


End Class
