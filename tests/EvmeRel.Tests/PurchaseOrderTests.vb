Imports System.Data.SqlClient
Imports System.Drawing

''' <summary>
''' Purchasing: purchase orders entered, printed and received (optionally into payables)
''' through PoOrderEntry as the Purchase menu opens it, the PO history, Auto Load's vendor rule, and
''' the purchasing inquiries (Open Items, PO-History Items, item and vendor sales histories).
''' </summary>
<Collection("Screens")>
Public Class PurchaseOrderTests

    ''' <summary>Every column of the row gets a blank value of its type, as the entry screens save them.</summary>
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

    ''' <summary>One vendor, two items of warehouse 001, the ship-via, unit and terms pick lists.</summary>
    Friend Shared Sub AddPurchaseData()
        Dim vl_Sys As New SystemDataSet
        Dim vl_LookUp As New SystemDataSetTableAdapters.LookUp1TableAdapter
        vl_Sys.LookUp1.AddLookUp1Row("000301", "03", "2", "UPS Ground", True)
        vl_Sys.LookUp1.AddLookUp1Row("000101", "01", "2", "Each", True)
        vl_LookUp.Update(vl_Sys.LookUp1)
        Dim vl_Terms As New SystemDataSetTableAdapters.TermsTableAdapter
        vl_Terms.Fill(vl_Sys.Terms)
        Dim vl_Term = vl_Sys.Terms.NewTermsRow()
        vl_Term.c_keyid = "000130" : vl_Term.c_codeid = "030" : vl_Term.c_selname = "Net 30" : vl_Term.c_active = True
        vl_Term.c_typeid = "01" : vl_Term.c_level = "2" : vl_Term.c_netdays = 30
        vl_Sys.Terms.AddTermsRow(vl_Term)
        vl_Terms.Update(vl_Sys.Terms)

        Dim vl_Inv As New InventoryDataSet
        Dim vl_Vend = vl_Inv.Vendor.NewVendorRow()
        Blank(vl_Vend)
        vl_Vend.c_vendno = "000100" : vl_Vend.c_company = "Acme Supply" : vl_Vend.c_active = True
        vl_Vend.c_terms = "Net 30" : vl_Vend.c_acctnumber = "001-5000" : vl_Vend.c_addr1 = "1 Mill Road"
        vl_Vend.c_city = "Springfield" : vl_Vend.c_state = "IL" : vl_Vend.c_zip = "62701"
        vl_Inv.Vendor.AddVendorRow(vl_Vend)
        Dim vl_VendAdapter As New InventoryDataSetTableAdapters.VendorTableAdapter
        vl_VendAdapter.Update(vl_Inv.Vendor)
        AddItem(vl_Inv, "001", "BOARD-A", "Oak board", 5D)
        AddItem(vl_Inv, "001", "BOARD-B", "Pine board", 3D)
        Dim vl_InvAdapter As New InventoryDataSetTableAdapters.InventoryTableAdapter
        vl_InvAdapter.Update(vl_Inv.Inventory)
    End Sub

    ''' <summary>An active stock item with no stock, nothing on order, cost as given.</summary>
    Friend Shared Sub AddItem(ByVal ds As InventoryDataSet, ByVal warehouse As String, ByVal itemno As String, ByVal descrip As String, ByVal cost As Decimal)
        Dim r = ds.Inventory.NewInventoryRow()
        Blank(r)
        Dim vl_Key As String = "000000000000000000000000000000" & warehouse & itemno
        r.c_keyid = Mid(vl_Key, Len(vl_Key) - 29, 30)
        r.c_warehouse = warehouse : r.c_itemno = itemno : r.c_descrip = descrip : r.c_vpartno = itemno
        r.c_auxitemno = "" : r.c_class = "Stock" : r.c_type = "Lumber" : r.c_location = "A1" : r.c_uom = "Each"
        r.c_pouom = "Each" : r.c_poaltqty = 1 : r.c_eoq = 10 : r.c_vendno = "000100" : r.c_catalog = "LUM"
        r.c_cost = cost : r.c_active = True
        ds.Inventory.AddInventoryRow(r)
    End Sub

    Friend Shared Function Scalar(ByVal sql As String) As Object
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Return New SqlCommand(sql, vl_Con).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Opens PoOrderEntry as the Purchase menu entry does and waits for its tables.</summary>
    Friend Shared Function OpenPoEntry(ByVal runType As String, ByVal loadType As String) As PoOrderEntry
        v_OpenFormsL(7) = True
        Dim frm As New PoOrderEntry
        frm.ReceiveVars(runType, loadType)
        frm.TopLevel = True
        frm.Show()
        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso frm.CmdAddNewRec.Enabled OrElse loadType = "H" AndAlso v_cThreadRunning(1) = False, 30)
        Return frm
    End Function

    ''' <summary>Clicks a Purchase menu item of the main menu and waits for the PO screen it opens to load.</summary>
    Friend Shared Function FromMenu(ByVal item As ToolStripMenuItem) As PoOrderEntry
        item.PerformClick()
        Dim frm = Application.OpenForms.OfType(Of PoOrderEntry)().Single()
        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso (frm.CmdAddNewRec.Enabled OrElse frm.CmdEdit.Enabled), 30)
        Return frm
    End Function

    ''' <summary>Types into the field and tabs out of it (its Leave event).</summary>
    Friend Shared Sub Leave(ByVal box As Control, ByVal text As String)
        box.Text = text
        Raise(box, "OnLeave")
    End Sub

    ''' <summary>Raises a control's OnEnter or OnLeave as moving the focus would, or its OnClick as a click.</summary>
    Friend Shared Sub Raise(ByVal c As Control, ByVal method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks a tab of the screen (the tab control has the focus, so the page gets Enter).</summary>
    Friend Shared Sub SelectTab(ByVal tabs As TabControl, ByVal page As TabPage)
        tabs.Focus()
        tabs.SelectedTab = page
    End Sub

    ''' <summary>
    ''' Enters a PO for the vendor (000100 unless given) with the two items (10 of each) as a user
    ''' does: Add New, the warehouse if another, the vendor, the terms if given, a comment, Apply;
    ''' each line Add Item, pick, quantity, ratio, cost, Apply Item; then Convert and Apply (the
    ''' quote becomes an order) and Save All, whose question the caller answers.
    ''' </summary>
    Friend Shared Sub EnterPurchaseOrder(ByVal frm As PoOrderEntry, Optional ByVal warehouse As String = "", Optional ByVal vendor As String = "000100", Optional ByVal terms As String = "")
        frm.CmdAddNewRec.PerformClick()
        If warehouse <> "" Then
            ' the warehouse list is open to a choice only in the global entry of company 001
            Assert.True(frm.WarehouseDataGridView.Enabled)
            frm.WarehouseBindingSource.Position = frm.WarehouseBindingSource.Find("c_sysid", warehouse)
        End If
        frm.m_VendorFilterCustNo.Text = vendor
        frm.CmdSetVendor.PerformClick()
        If terms <> "" Then frm.C_termsComboBox.SelectedIndex = frm.C_termsComboBox.FindStringExact(terms)
        frm.C_comt1TextBox.Text = "Deliver to dock 2"
        frm.CmdApply.PerformClick()
        For Each vl_Item In {"BOARD-A", "BOARD-B"}
            SelectTab(frm.TabControl1, frm.Details)
            frm.ItemAddCmd.PerformClick()
            frm.m_TypeIDFilter.Text = vl_Item
            frm.CmdSetItem.PerformClick()
            Leave(frm.DetailC_qtyordTextBox, "10")
            Leave(frm.DetailC_runitpriceTextBox, frm.DetailC_runitpriceTextBox.Text)
            Leave(frm.DetailC_altqtyTextBox, "1")
            Leave(frm.DetailC_costTextBox, frm.DetailC_costTextBox.Text)
            Raise(frm.DetailC_comt2TextBox, "OnEnter")
            frm.ItemApplyCmd.PerformClick()
        Next
        SelectTab(frm.TabControl1, frm.Header)
        Raise(frm.C_convquoteCheckBox, "OnClick")
        frm.CmdApply.PerformClick()
        SaveAll(frm)
    End Sub

    ''' <summary>Save All (its question is answered by the caller) and wait for both stages.</summary>
    Friend Shared Sub SaveAll(ByVal frm As PoOrderEntry)
        frm.CmdSaveAll.PerformClick()
        Harness.WaitUntil(Function() frm.CmdAddNewRec.Enabled AndAlso Not frm.Timer1.Enabled, 30)
    End Sub

    ''' <summary>Purchase > PO-Order Entry (Home): a new PO for two items is saved, puts them on order and prints; a line shows its item's sales.</summary>
    <Fact>
    Public Sub NewPurchaseOrderForTwoItemsIsSavedPutsThemOnOrderAndPrints()
        TestDatabase.Fresh()
        AddPurchaseData()
        ' the program's start: trial, seat, logon, warehouse; then the main menu
        StartTests.ContinueTrial(True)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        StartTests.LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        ' the new PO's number, and the logout when the main menu closes
        Harness.Ignore(Of MiscUpdates)()
        Dim vl_Printed As DataSet = Nothing
        Harness.Answer("Yes")
        ' the save's print dialog lists the new PO; the user prints it
        Harness.OnForm(Of PrtPurchase)(Sub(f)
                                           ' the load leaves Print off until the user clicks the PO in the list
                                           f.OrdNumListBox.SelectedIndex = 1
                                           f.OrdNumListBox.SelectedIndex = 0
                                           Harness.WaitUntil(Function() f.CmdPrint.Enabled)
                                           Harness.OnForm(Of CustomReports.PrintPOs)(Sub(r)
                                                                                         vl_Printed = r.Rows
                                                                                         r.Close()
                                                                                     End Sub)
                                           f.CmdPrint.PerformClick()
                                           f.Close()
                                       End Sub)
        Dim vl_Sales As String = ""
        Harness.Run(Sub()
                        Dim m As New MainMenu
                        m.Show()
                        Dim frm = FromMenu(m.MunPurchaseOrder)
                        EnterPurchaseOrder(frm)
                        ' back in the PO, a double-click on a line's item number shows the item's sales history
                        Harness.OnForm(Of ItemNoSales)(Sub(f)
                                                           vl_Sales = f.FormHeader.Text
                                                           f.Close()
                                                       End Sub)
                        frm.CmdEdit.PerformClick()
                        SelectTab(frm.TabControl1, frm.Details)
                        Dim vl_Grid = frm.DetailsDataGridView
                        Dim vl_Row = vl_Grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) Trim(r.Cells(7).Value) = "BOARD-B")
                        vl_Grid.CurrentCell = vl_Row.Cells(7)
                        GetType(DataGridView).GetMethod("OnCellContentDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vl_Grid, {New DataGridViewCellEventArgs(7, vl_Row.Index)})
                        SelectTab(frm.TabControl1, frm.Header)
                        frm.CmdCancelEdit.PerformClick()
                        frm.Close()
                        m.Close()
                    End Sub, 90)

        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM poMaster WHERE c_custno = '000100' AND c_typeorder = 'O' AND c_statcode = 'O'"))
        Assert.Equal(2, Scalar("SELECT COUNT(*) FROM poDetails WHERE c_custno = '000100' AND c_qtyord = 10"))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_itemno = 'BOARD-A'")))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_itemno = 'BOARD-B'")))
        Assert.Equal(1, vl_Printed.Tables("Master").Rows.Count)
        Assert.Equal("ItemNo - BOARD-B, Pine board", vl_Sales)
        Assert.Equal({"BOARD-A", "BOARD-B"}, vl_Printed.Tables("Details").Rows.Cast(Of DataRow)().Select(Function(r) Trim(r("c_itemno"))).OrderBy(Function(x) x).ToArray())
    End Sub

    ''' <summary>
    ''' The print queue's e-Mail sends the PO to the vendor's address (the SendEmail dialog filled
    ''' with it), by the sender's SMTP server.
    ''' </summary>
    <Fact>
    Public Sub QueuedPurchaseOrderIsEmailedToTheVendor()
        TestDatabase.Fresh()
        TestSmtp.Start()
        Session.LogOn()
        AddPurchaseData()
        Scalar("UPDATE Vendor SET c_email = 'orders@acme.example' WHERE c_vendno = '000100'")
        Dim ds As New InventoryDataSet
        Dim m = ds.Master.NewMasterRow()
        Blank(m)
        m.c_invno = "00000020" : m.c_custno = "000100" : m.c_company = "Acme Supply" : m.c_warehouse = "001"
        m.c_typeorder = "O" : m.c_statcode = "O"
        ds.Master.AddMasterRow(m)
        Call New InventoryDataSetTableAdapters.MasterTableAdapter().Update(ds.Master)
        For i As Integer = 0 To 49 : v_cPrtPONumCodes(i) = "" : Next
        v_cPrtPONumCodes(0) = "00000020 - O"
        Dim vl_To As String = ""
        Harness.OnForm(Of PrtPurchase)(Sub(f)
                                           f.OrdNumListBox.SelectedIndex = 1
                                           f.OrdNumListBox.SelectedIndex = 0
                                           Harness.WaitUntil(Function() f.CmdEmail.Enabled)
                                           Harness.OnForm(Of SendEmail)(Sub(s)
                                                                            s.vp_Body.Text = "Please confirm the delivery date."
                                                                            s.CmdApply.PerformClick()
                                                                        End Sub)
                                           Harness.Answer("OK")
                                           f.CmdEmail.PerformClick()
                                           f.Close()
                                       End Sub)
        Harness.Run(Sub()
                        ' as PO entry's Print Queue opens it
                        Using FrmKeyGen As New PrtPurchase
                            FrmKeyGen.TopLevel = True
                            FrmKeyGen.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Contains("eMail has been sent...", Harness.Messages)
        Dim vl_Mail = TestSmtp.Messages()
        Assert.Single(vl_Mail)
        Assert.Contains("To: orders@acme.example", vl_Mail(0))
        Assert.Contains("Subject: Purchase Order", vl_Mail(0))
        Assert.Contains("Please confirm the delivery date.", TestSmtp.Decoded(vl_Mail(0)))
    End Sub

    ''' <summary>
    ''' Purchase > PO-Order Entry (Global): company 001 may order for another warehouse; the PO and
    ''' its lines belong to that warehouse and put its item, not the home warehouse's, on order.
    ''' </summary>
    <Fact>
    Public Sub GlobalEntryOrdersForAnotherWarehouse()
        TestDatabase.Fresh()
        Dim vl_Sys As New SystemDataSet
        Dim vl_Wh As New SystemDataSetTableAdapters.WarehouseTableAdapter
        vl_Wh.Fill(vl_Sys.Warehouse)
        Dim vl_Second = vl_Sys.Warehouse.NewWarehouseRow()
        vl_Second.ItemArray = vl_Sys.Warehouse(0).ItemArray
        vl_Second.c_sysid = "002" : vl_Second.c_selname = "002 Branch"
        vl_Sys.Warehouse.AddWarehouseRow(vl_Second)
        vl_Wh.Update(vl_Sys.Warehouse)
        Session.LogOn()
        AddPurchaseData()
        Dim vl_Inv As New InventoryDataSet
        AddItem(vl_Inv, "002", "BOARD-A", "Oak board", 5D)
        AddItem(vl_Inv, "002", "BOARD-B", "Pine board", 3D)
        Call New InventoryDataSetTableAdapters.InventoryTableAdapter().Update(vl_Inv.Inventory)
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Harness.Run(Sub()
                        Dim frm = OpenPoEntry("G", "C")
                        EnterPurchaseOrder(frm, "002")
                        frm.Close()
                    End Sub, 60)
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM poMaster WHERE c_warehouse = '002' AND c_typeorder = 'O'"))
        Assert.Equal(2, Scalar("SELECT COUNT(*) FROM poDetails WHERE c_warehouse = '002' AND c_shipno = '002'"))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_warehouse = '002' AND c_itemno = 'BOARD-A'")))
        Assert.Equal(0D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_warehouse = '001' AND c_itemno = 'BOARD-A'")))
    End Sub

    ''' <summary>
    ''' A user who confirms quotes by hand (user default 12 "N"): the PO saved with Convert checked
    ''' stays a quote with nothing on order; Edit, Confirm, Apply and Save All make it an order and
    ''' put its items on order.
    ''' </summary>
    <Fact>
    Public Sub ConfirmTurnsAQuoteIntoAnOrder()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPurchaseData()
        Dim vl_Defaults As String = v_UserDefaults
        v_UserDefaults = Mid(v_UserDefaults, 1, 11) & "N" & Mid(v_UserDefaults, 13)
        Dim vl_Quote As String = "", vl_QuoteOnOrder As Decimal = -1
        Try
            Harness.Ignore(Of MiscUpdates)()
            Harness.Answer("Yes")
            Harness.Answer("Yes")
            Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
            Harness.Run(Sub()
                            Dim frm = OpenPoEntry("S", "C")
                            EnterPurchaseOrder(frm)
                            vl_Quote = CStr(Scalar("SELECT c_typeorder FROM poMaster"))
                            vl_QuoteOnOrder = CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_itemno = 'BOARD-A'"))
                            frm.CmdEdit.PerformClick()
                            frm.CmdConfirm.PerformClick()
                            frm.CmdApply.PerformClick()
                            SaveAll(frm)
                            frm.Close()
                        End Sub, 90)
        Finally
            v_UserDefaults = vl_Defaults
        End Try
        Assert.Equal("W", Trim(vl_Quote))
        Assert.Equal(0D, vl_QuoteOnOrder)
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM poMaster WHERE c_typeorder = 'O' AND c_statcode = 'O' AND c_usercf = '001'"))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_itemno = 'BOARD-A'")))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_itemno = 'BOARD-B'")))
    End Sub

    ''' <summary>
    ''' Receives the current PO in full as a user does: Edit, Post (the Shipment page shows the lines
    ''' received as ordered), if asked Post To AP with the vendor's invoice number, back to the header,
    ''' Apply.
    ''' </summary>
    Friend Shared Sub ReceivePurchaseOrder(ByVal frm As PoOrderEntry, ByVal postToAP As Boolean)
        frm.CmdEdit.PerformClick()
        frm.CmdPost.PerformClick()
        Assert.Same(frm.Shipment, frm.TabControl1.SelectedTab)
        If postToAP Then
            Raise(frm.m_PostToAPCheckBox, "OnClick")
            Leave(frm.apC_InvNoTextBox, "INV-501")
        End If
        SelectTab(frm.TabControl1, frm.Header)
        frm.CmdApply.PerformClick()
    End Sub

    ''' <summary>
    ''' Posting a PO's receipt with Post To AP (offered when the warehouse keeps a full journal)
    ''' closes it, moves its lines from on-order to on-hand and writes the vendor's payable.
    ''' </summary>
    <Fact>
    Public Sub ReceiptPostedToApRaisesOnHandAndWritesThePayable()
        TestDatabase.Fresh()
        Scalar("UPDATE Warehouse SET c_holdsys = 1 WHERE c_sysid = '001'")
        Session.LogOn()
        AddPurchaseData()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Harness.Run(Sub()
                        Dim frm = OpenPoEntry("S", "C")
                        EnterPurchaseOrder(frm)
                        ReceivePurchaseOrder(frm, True)
                        SaveAll(frm)
                        frm.Close()
                    End Sub, 90)
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM poMaster WHERE c_custno = '000100' AND c_typeorder = 'P' AND c_statcode = 'P'"))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_itemno = 'BOARD-A'")))
        Assert.Equal(0D, CDec(Scalar("SELECT c_onorder FROM Inventory WHERE c_itemno = 'BOARD-A'")))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_itemno = 'BOARD-B'")))
        ' the payable: the vendor's invoice for the PO's total (10 at 5.00 and 10 at 3.00) to its account
        Assert.Equal(80D, CDec(Scalar("SELECT c_amount FROM apMaster WHERE c_vendno = '000100' AND c_invno = 'INV-501' AND c_ponum = '00000000'")))
        Assert.Equal(80D, CDec(Scalar("SELECT c_glamount FROM apDetails WHERE c_glacctno = '001-5000'")))
    End Sub

    ''' <summary>The colour the screen shows at the middle of a control (what a user sees there).</summary>
    Private Shared Function ScreenColor(ByVal c As Control) As Color
        c.FindForm().Refresh()
        Application.DoEvents()
        Using vl_Shot As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(vl_Shot)
                g.CopyFromScreen(c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2)), Point.Empty, New Size(1, 1))
            End Using
            Return vl_Shot.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>
    ''' The controls laid under a screen's shapes are reached and drawn: a click on the Shipment
    ''' page's Post To AP box or on the Details page's lines lands on them, and Reports > Inventory
    ''' shows its vendor box (white), not the shape's background over it.
    ''' </summary>
    <Fact>
    Public Sub ControlsUnderShapesAreReachedAndDrawn()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPurchaseData()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Dim vl_Box As Color
        Harness.OnForm(Of RptInventory)(Sub(f)
                                            vl_Box = ScreenColor(f.m_VendNo)
                                            f.Close()
                                        End Sub)
        Dim vl_Hit As New List(Of String)
        Harness.Run(Sub()
                        Dim frm = OpenPoEntry("S", "C")
                        EnterPurchaseOrder(frm)
                        frm.CmdEdit.PerformClick()
                        frm.CmdPost.PerformClick()
                        Dim vl_Check = frm.m_PostToAPCheckBox
                        vl_Hit.Add(frm.Shipment.GetChildAtPoint(vl_Check.Location + New Size(vl_Check.Width \ 2, vl_Check.Height \ 2))?.Name)
                        Dim vl_Grid = frm.DetailsDataGridView
                        vl_Hit.Add(frm.Details.GetChildAtPoint(vl_Grid.Location + New Size(vl_Grid.Width \ 2, vl_Grid.Height \ 2))?.Name)
                        frm.Close()
                        ' Reports > Inventory > Usage, as its menu handler opens it
                        Using vl_Rpt As New RptInventory
                            vl_Rpt.ReceiveVars("U")
                            vl_Rpt.TopLevel = True
                            vl_Rpt.ShowDialog()
                        End Using
                    End Sub, 90)
        Assert.Equal({"m_PostToAPCheckBox", "DetailsDataGridView"}, vl_Hit.ToArray())
        Assert.Equal(SystemColors.Window.ToArgb(), vl_Box.ToArgb())
    End Sub

    ''' <summary>From the main menu: a PO received without Post To AP is closed, writes no payable, and Purchase > PO-History lists it.</summary>
    <Fact>
    Public Sub ReceivedPurchaseOrderIsInThePoHistory()
        TestDatabase.Fresh()
        AddPurchaseData()
        StartTests.ContinueTrial(True)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        StartTests.LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Dim vl_History As String = "", vl_CanAdd As Boolean = True
        Harness.Run(Sub()
                        Dim m As New MainMenu
                        m.Show()
                        Dim frm = FromMenu(m.MunPurchaseOrder)
                        EnterPurchaseOrder(frm)
                        ReceivePurchaseOrder(frm, False)
                        SaveAll(frm)
                        frm.Close()
                        Dim vl_Hist = FromMenu(m.MunPurchaseOrderHistory)
                        vl_History = String.Join(",", vl_Hist.InventoryDataSet.Master.Select().Select(Function(r) Trim(r("c_invno")) & " " & Trim(r("c_typeorder")) & Trim(r("c_statcode"))))
                        vl_CanAdd = vl_Hist.CmdAddNewRec.Enabled
                        vl_Hist.Close()
                        m.Close()
                    End Sub, 90)
        Assert.Equal("00000000 PP", vl_History)
        Assert.False(vl_CanAdd)
        Assert.Equal(10D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_itemno = 'BOARD-A'")))
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM apMaster"))
    End Sub

    ''' <summary>
    ''' On the Shipment page a negative received quantity is refused with the code's message and put
    ''' back to the quantity ordered; a partial receipt raises on-hand by what was received and, posted
    ''' to AP (the lines read back from the database, their ratio 1.00000), keeps the PO's total of what
    ''' was received and writes it into the payable.
    ''' </summary>
    <Fact>
    Public Sub PartialReceiptRaisesOnHandByWhatWasReceived()
        TestDatabase.Fresh()
        Scalar("UPDATE Warehouse SET c_holdsys = 1 WHERE c_sysid = '001'")
        Session.LogOn()
        AddPurchaseData()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f) f.Close())
        Dim vl_Reverted As Decimal = -1
        Harness.Run(Sub()
                        Dim frm = OpenPoEntry("S", "C")
                        EnterPurchaseOrder(frm)
                        frm.CmdEdit.PerformClick()
                        frm.CmdPost.PerformClick()
                        Dim vl_Grid = frm.ShipMentDataGridView
                        Dim vl_Row = vl_Grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) Trim(r.Cells(3).Value) = "BOARD-A")
                        vl_Grid.CurrentCell = vl_Row.Cells(1)
                        vl_Row.Cells(1).Value = -2D
                        vl_Reverted = CDec(vl_Row.Cells(1).Value)
                        vl_Row.Cells(1).Value = 6D
                        Raise(frm.m_PostToAPCheckBox, "OnClick")
                        Leave(frm.apC_InvNoTextBox, "INV-502")
                        SelectTab(frm.TabControl1, frm.Header)
                        frm.CmdApply.PerformClick()
                        SaveAll(frm)
                        frm.Close()
                    End Sub, 90)
        Assert.Equal({"Invalid Value - You must enter a positive value..."}, Harness.Messages.Where(Function(m) m.StartsWith("Invalid")).ToArray())
        Assert.Equal(10D, vl_Reverted)
        Assert.Equal(6D, CDec(Scalar("SELECT c_qtyship FROM poDetails WHERE c_itemno = 'BOARD-A'")))
        Assert.Equal(6D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_itemno = 'BOARD-A'")))
        Assert.Equal(10D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_itemno = 'BOARD-B'")))
        ' 6 at 5.00 and 10 at 3.00
        Assert.Equal(60D, CDec(Scalar("SELECT c_totsale FROM poMaster WHERE c_custno = '000100'")))
        Assert.Equal(60D, CDec(Scalar("SELECT c_amount FROM apMaster WHERE c_invno = 'INV-502'")))
        Assert.Equal(60D, CDec(Scalar("SELECT c_glamount FROM apDetails WHERE c_glacctno = '001-5000'")))
    End Sub

    ''' <summary>
    ''' The PO's item picker refuses the items that are not bought: a shipping add-on, a Misc item
    ''' and a kit, each with the code's message, and no line is added.
    ''' </summary>
    <Fact>
    Public Sub ItemPickerRefusesItemsThatAreNotPurchased()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPurchaseData()
        Dim vl_Inv As New InventoryDataSet
        AddItem(vl_Inv, "001", "SHIPPING-UPS", "Freight", 0D)
        AddItem(vl_Inv, "001", "MISC-1", "Misc charge", 0D)
        AddItem(vl_Inv, "001", "KIT-1", "Kit", 0D)
        Call New InventoryDataSetTableAdapters.InventoryTableAdapter().Update(vl_Inv.Inventory)
        Scalar("UPDATE Inventory SET c_class = 'Misc' WHERE c_itemno = 'MISC-1'")
        Scalar("UPDATE Inventory SET c_type = 'Custom Kit' WHERE c_itemno = 'KIT-1'")
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Dim vl_Lines As Integer = -1
        Harness.Run(Sub()
                        Dim frm = OpenPoEntry("S", "C")
                        frm.CmdAddNewRec.PerformClick()
                        frm.m_VendorFilterCustNo.Text = "000100"
                        frm.CmdSetVendor.PerformClick()
                        frm.C_comt1TextBox.Text = "Restock"
                        frm.CmdApply.PerformClick()
                        SelectTab(frm.TabControl1, frm.Details)
                        frm.ItemAddCmd.PerformClick()
                        For Each vl_Item In {"SHIPPING-UPS", "MISC-1", "KIT-1"}
                            frm.m_TypeIDFilter.Text = vl_Item
                            frm.CmdSetItem.PerformClick()
                        Next
                        vl_Lines = frm.InventoryDataSet.Details.Rows.Count
                        frm.Close()
                    End Sub, 60)
        Assert.Equal({"This type item is used for Shipping AddOns - Select another...",
                      "This type of item is not purchased - Select another...",
                      "This type of item is not purchased - Select another...",
                      v_ExitMessage}, Harness.Messages.ToArray())
        Assert.Equal(0, vl_Lines)
    End Sub

    ''' <summary>
    ''' Auto Load of a PO's lines refuses an empty vendor unless All Vendors is checked, and an
    ''' average of months outside 3-12, with the code's messages.
    ''' </summary>
    <Fact>
    Public Sub AutoLoadRefusesAnEmptyVendorUnlessAllVendors()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPurchaseData()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Dim vl_Vendor As String = "", vl_Months As String = ""
        Harness.Run(Sub()
                        Dim frm = OpenPoEntry("S", "C")
                        frm.CmdAddNewRec.PerformClick()
                        frm.m_VendorFilterCustNo.Text = "000100"
                        frm.CmdSetVendor.PerformClick()
                        frm.C_comt1TextBox.Text = "Restock"
                        frm.CmdApply.PerformClick()
                        SelectTab(frm.TabControl1, frm.AutoLoad)
                        vl_Vendor = frm.m_ALvendorNumber.Text
                        Leave(frm.m_ALvendorNumber, "")
                        Raise(frm.m_ALallvendorsCheckBox, "OnClick")
                        Leave(frm.m_ALvendorNumber, "")
                        Leave(frm.m_CkLastXmonthsTextBox, "15")
                        vl_Months = frm.m_CkLastXmonthsTextBox.Text
                        ' leaving the screen without saving, as its question allows
                        frm.Close()
                    End Sub, 60)
        Assert.Equal("000100", vl_Vendor)
        Assert.Equal({"Invalid Input - Vendor Number cannot be blank",
                      "Invalid Input - Average Months must be Numeric 3-12, Cannot be Zero...",
                      v_ExitMessage}, Harness.Messages.ToArray())
        Assert.Equal("3", vl_Months)
        Assert.Equal(0, Scalar("SELECT COUNT(*) FROM poMaster"))
    End Sub

    ''' <summary>
    ''' A vendor saved in File > Vendor File with its name alone (its other text fields empty, not
    ''' null) gets a PO: its terms picked in the header, saved and printed.
    ''' </summary>
    <Fact>
    Public Sub VendorFromTheVendorFileGetsAPurchaseOrder()
        CustomerTests.FreshSession()
        AddPurchaseData()
        Harness.Ignore(Of MiscUpdates)()
        Harness.OnForm(Of Vendor)(Sub(f)
                                      f.CmdAddNewRec.PerformClick()
                                      CType(f.VendorBindingSource.Current, DataRowView)("c_company") = "Birch Mill"
                                      f.CmdSaveAll.PerformClick()
                                      f.CmdCancelEdit.PerformClick()
                                  End Sub)
        Harness.Answer("Yes")
        Harness.Answer("Yes")
        Harness.OnForm(Of PrtPurchase)(Sub(f)
                                           f.OrdNumListBox.SelectedIndex = 1
                                           f.OrdNumListBox.SelectedIndex = 0
                                           Harness.WaitUntil(Function() f.CmdPrint.Enabled)
                                           f.CmdPrint.PerformClick()
                                           f.Close()
                                       End Sub)
        Dim vl_Printed As DataSet = Nothing
        Harness.OnForm(Of CustomReports.PrintPOs)(Sub(r)
                                                      vl_Printed = r.Rows
                                                      r.Close()
                                                  End Sub)
        Harness.Run(Sub()
                        Using xForm As New Vendor
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                        Dim frm = OpenPoEntry("S", "C")
                        EnterPurchaseOrder(frm, vendor:="000001", terms:="Net 30")
                        frm.Close()
                    End Sub, 60)
        Assert.Equal(1, Scalar("SELECT COUNT(*) FROM poMaster WHERE c_custno = '000001' AND c_company = 'Birch Mill' AND c_typeorder = 'O'"))
        Assert.Equal(2, Scalar("SELECT COUNT(*) FROM poDetails WHERE c_custno = '000001'"))
        Assert.Equal("Birch Mill", Trim(vl_Printed.Tables("Master").Rows(0)("c_company")))
    End Sub

    ''' <summary>A PO line of warehouse 001 for the item, open or received (status P, done) as given.</summary>
    Private Shared Sub AddPoLine(ByVal ds As InventoryDataSet, ByVal invno As String, ByVal itemno As String, ByVal received As Boolean)
        Dim d = ds.Details.NewDetailsRow()
        Blank(d)
        Dim vl_Key As String = "000000000000000000000000000000001" & itemno
        d.c_keyid = invno & "0001" : d.c_invno = invno : d.c_warehouse = "001" : d.c_shipno = "001" : d.c_custno = "000100"
        d.c_itemno = itemno : d.c_descrip = itemno : d.c_invtkeyid = Mid(vl_Key, Len(vl_Key) - 29, 30)
        d.c_typesale = "PO" : d.c_qtyord = 10 : d.c_altqty = 1 : d.c_cost = 2D
        d.c_typeorder = If(received, "P", "O") : d.c_statcode = d.c_typeorder
        If received Then d.c_qtyship = 8 : d.c_done = True : d.c_done2 = True
        ds.Details.AddDetailsRow(d)
    End Sub

    ''' <summary>
    ''' The purchasing inquiries show the rows they name: Open Items the open PO lines, PO-History
    ''' Items the lines received into the warehouse (received quantity) and those still waiting, and
    ''' the item and vendor sales histories their items' monthly sales.
    ''' </summary>
    <Fact>
    Public Sub PurchasingInquiriesShowTheRowsTheyName()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPurchaseData()
        Dim ds As New InventoryDataSet
        AddPoLine(ds, "00000010", "BOARD-A", False)
        AddPoLine(ds, "00000011", "BOARD-B", True)
        Call New InventoryDataSetTableAdapters.DetailsTableAdapter().Update(ds.Details)
        Scalar("UPDATE Inventory SET c_curt01 = 100, c_last01 = 40, c_curtq01 = 20 WHERE c_itemno = 'BOARD-A'")
        Scalar("UPDATE Inventory SET c_curt02 = 30, c_last02 = 10, c_curtq02 = 6 WHERE c_itemno = 'BOARD-B'")
        Dim vl_Open As String = "", vl_Receipts As String = ""
        Dim vl_Item As String() = Nothing, vl_Vendor As String() = Nothing
        Harness.OnForm(Of PoItemHsty)(Sub(f)
                                          vl_Receipts = String.Join(",", f.DetailsBindingSource.Cast(Of DataRowView)().OrderBy(Function(r) r("c_itemno")).Select(Function(r) Trim(r("c_itemno")) & " " & Trim(r("c_class")) & " " & CDec(r("c_qtyback")).ToString("0")))
                                          f.Close()
                                      End Sub)
        Harness.OnForm(Of ItemNoSales)(Sub(f)
                                           vl_Item = {f.FormHeader.Text, f.vp_CurtTotalTextBox.Text, f.vp_LastTotalTextBox.Text, f.vp_CurtQTotalTextBox.Text}
                                           f.Close()
                                       End Sub)
        Harness.OnForm(Of VendSales)(Sub(f)
                                         vl_Vendor = {f.FormHeader.Text, f.vp_CurtTotalTextBox.Text, f.vp_LastTotalTextBox.Text}
                                         f.Close()
                                     End Sub)
        Harness.Run(Sub()
                        ' Purchase > Open Items, as MunPurchaseOpenItems_Click opens it
                        v_OpenFormsL(8) = True
                        Dim frm As New OpenPOs
                        frm.TopLevel = True
                        frm.Show()
                        vl_Open = String.Join(",", frm.DetailsBindingSource.Cast(Of DataRowView)().Select(Function(r) Trim(r("c_invno")) & " " & Trim(r("c_itemno"))))
                        frm.Close()
                        ' Purchase > PO-History Items, as MunPurchaseOrderHistoryItems_Click opens it
                        Using Frm2 As New PoItemHsty
                            Frm2.ReceiveVars("All", Mid(v_CompNo, 1, 3))
                            Frm2.TopLevel = True
                            Frm2.ShowDialog()
                        End Using
                        ' an item's sales as PO entry opens them (the line's item key), and a vendor's
                        Using viSyPass = New ItemNoSales : viSyPass.ReceiveVars("00000000000000000000001BOARD-A") : viSyPass.TopLevel = True : viSyPass.ShowDialog() : End Using
                        Using viSyPass = New VendSales : viSyPass.ReceiveVars("000100") : viSyPass.TopLevel = True : viSyPass.ShowDialog() : End Using
                    End Sub, 60)
        Assert.Equal("00000010 BOARD-A", vl_Open)
        Assert.False(v_OpenFormsL(8))
        Assert.Equal("BOARD-A Waiting 0,BOARD-B Completed 8", vl_Receipts)
        Assert.Equal({"ItemNo - BOARD-A, Oak board", "100.00", "40.00", "20.00"}, vl_Item)
        Assert.Equal({"Vendor - 000100, Acme Supply", "130.00", "50.00"}, vl_Vendor)
    End Sub

    ''' <summary>
    ''' A search typed with a leading wildcard keeps it (Main.EscapeLikeText brackets only later
    ''' ones): "%-B" in PO-History Items' key box lists BOARD-B.
    ''' </summary>
    <Fact>
    Public Sub PoHistorySearchKeepsALeadingWildcard()
        TestDatabase.Fresh()
        Session.LogOn()
        AddPurchaseData()
        Dim ds As New InventoryDataSet
        AddPoLine(ds, "00000010", "BOARD-A", False)
        AddPoLine(ds, "00000011", "BOARD-B", True)
        Call New InventoryDataSetTableAdapters.DetailsTableAdapter().Update(ds.Details)
        Dim vl_Items As String = ""
        Harness.OnForm(Of PoItemHsty)(Sub(f)
                                          f.m_FilterKey.Text = "%-B"
                                          vl_Items = String.Join(",", f.DetailsBindingSource.Cast(Of DataRowView)().Select(Function(r) Trim(r("c_itemno"))))
                                          f.Close()
                                      End Sub)
        Harness.Run(Sub()
                        Using Frm2 As New PoItemHsty
                            Frm2.ReceiveVars("All", Mid(v_CompNo, 1, 3))
                            Frm2.TopLevel = True
                            Frm2.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal("BOARD-B", vl_Items)
    End Sub

End Class
