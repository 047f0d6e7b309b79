' Builds two stock rows and one transfer line, then drives the TransferOUT and TransferIN forms in
' order, posting the line out of warehouse 001 and then into 002. Quantities are checked by direct
' SQL after each form closes. The shared globals v_OpenFormsL and v_CompNo carry state between the
' test and the forms. v_CompNo is switched to warehouse 002 only for the receiving step and is
' restored afterwards. Receiving is run second because it depends on the line having been shipped
' first.
Imports System.Data.SqlClient

''' <summary>
''' Transfers between warehouses: a transfer line from warehouse 001 to 002 is shipped out
''' in 001's Transfers OUT and received in 002's Transfers IN, each opened as its menu entry opens it.
''' </summary>
Public Class TransferTests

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

    ''' <summary>Every column blank, zero, false or today, as the entry screens save them.</summary>
    Private Shared Sub FillDefaults(ByVal r As DataRow)
        ' Leaves no column DBNull. String columns get "", Boolean columns get False, Date columns
        ' get today, and every other type gets 0.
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

    Private Shared Sub AddItem(ByVal ds As InventoryDataSet, ByVal warehouse As String, ByVal onHand As Decimal)
        Dim r = ds.Inventory.NewInventoryRow()
        FillDefaults(r)
        ' The key is the warehouse followed by the item number, so "001TF-100" is the key that the
        ' detail line's c_invtkeyid points to.
        r.c_keyid = warehouse & "TF-100"
        r.c_warehouse = warehouse
        r.c_itemno = "TF-100"
        r.c_descrip = "Item TF-100"
        r.c_active = True
        r.c_onhand = onHand
        ds.Inventory.AddInventoryRow(r)
    End Sub

    <Fact>
    Public Sub TransferOutOfOneWarehouseAndInToAnotherMovesTheQuantity()
        TestDatabase.Fresh()
        Session.LogOn()
        Dim ds As New InventoryDataSet
        AddItem(ds, "001", 10D)
        AddItem(ds, "002", 1D)
        ' Inventory is saved before the detail line that refers to it.
        Call New InventoryDataSetTableAdapters.InventoryTableAdapter().Update(ds.Inventory)
        Dim d = ds.Details.NewDetailsRow()
        FillDefaults(d)
        ' c_warehouse is the sending warehouse (001) and c_shipno is the receiving one (002).
        d.c_keyid = "TF1" : d.c_invno = "00000900" : d.c_warehouse = "001" : d.c_shipno = "002"
        d.c_itemno = "TF-100" : d.c_invtkeyid = "001TF-100" : d.c_typeorder = "T" : d.c_statcode = "O"
        ' 4 is the quantity that moves from one warehouse to the other.
        d.c_qtyord = 4 : d.c_usage = 4
        ds.Details.AddDetailsRow(d)
        Call New InventoryDataSetTableAdapters.DetailsTableAdapter().Update(ds.Details)
        ' Saved here so the Finally block can restore it even if an assertion fails.
        Dim vl_CompNo As String = v_CompNo

        Try
            ' Warehouse 001 ships the line out.
            Harness.Answer("Yes")
            Harness.Run(Sub()
                            ' As MunPurchaseTransfersOUT_Click opens it.
                            v_OpenFormsL(11) = True
                            Dim frm As New TransferOUT
                            frm.TopLevel = True
                            frm.Show()
                            ' The single open line is listed before posting and is gone from the
                            ' list afterwards.
                            Assert.Equal(1, frm.DetailsBindingSource.Count)
                            frm.CmdPost.PerformClick()
                            Assert.Equal(0, frm.DetailsBindingSource.Count)
                            frm.Close()
                        End Sub)
            ' The flag was set to True before Show, so False here shows that closing the form
            ' cleared it.
            Assert.False(v_OpenFormsL(11))
            ' 10 on hand minus 4 shipped leaves 6, and c_done marks the outgoing side as done.
            Assert.Equal(6D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_warehouse = '001' AND c_itemno = 'TF-100'")))
            Assert.True(CBool(Scalar("SELECT c_done FROM poDetails WHERE c_keyid = 'TF1'")))

            ' Warehouse 002 receives it.
            v_CompNo = "002 Second"
            ' The company now starts with 002, so TransferIN works as the receiving warehouse.
            Harness.Answer("Yes")
            Harness.Run(Sub()
                            ' As MunPurchaseTransfersIN_Click opens it.
                            v_OpenFormsL(10) = True
                            Dim frm As New TransferIN
                            frm.TopLevel = True
                            frm.Show()
                            Assert.Equal(1, frm.DetailsBindingSource.Count)
                            frm.CmdPost.PerformClick()
                            Assert.Equal(0, frm.DetailsBindingSource.Count)
                            frm.Close()
                        End Sub)
            Assert.False(v_OpenFormsL(10))
            ' 1 on hand plus 4 received gives 5.
            Assert.Equal(5D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_warehouse = '002' AND c_itemno = 'TF-100'")))
            ' Warehouse 001 is still 6, so receiving does not deduct the quantity a second time.
            Assert.Equal(6D, CDec(Scalar("SELECT c_onhand FROM Inventory WHERE c_warehouse = '001' AND c_itemno = 'TF-100'")))
            ' Receiving sets c_done2, a separate flag from the c_done set by shipping.
            Assert.True(CBool(Scalar("SELECT c_done2 FROM poDetails WHERE c_keyid = 'TF1'")))
        Finally
            ' Restores the company so later tests see the value they started with.
            v_CompNo = vl_CompNo
        End Try
    End Sub

End Class
