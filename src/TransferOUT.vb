''' <summary>
''' Transfers out: lists the transfer lines leaving this warehouse (c_warehouse) for another (c_shipno) not yet shipped. Ship Out
''' takes each line's quantity (c_usage) off the item's on-hand in this warehouse and marks the line shipped (c_ship, c_done,
''' status "P"), so it shows in the receiving warehouse's Transfers IN. Print gives the load (OUT) manifest through PrintTransFer.
''' The window uses open-window slot 11, freed when it closes.
''' </summary>
Public Class TransferOUT

    Private Sub TransferOUT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadLines()
    End Sub

    Private Sub LoadLines()
        Try
            Me.DetailsTableAdapter.FillByTranOUT(Me.InventoryDataSet.Details, Mid(v_CompNo, 1, 3), Mid(v_CompNo, 1, 3), False)
            Me.DetailsBindingSource.Filter = "IsNull(c_done, False) = False"
            Me.DetailsBindingSource.Sort = "c_invno"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CmdPost_Click(sender As Object, e As EventArgs) Handles CmdPost.Click
        If Me.DetailsBindingSource.Count = 0 Then
            v_Msg = "No Transfer Items to ship out..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        v_Msg = "Ship out the " & Me.DetailsBindingSource.Count.ToString & " transfer lines listed?"
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub
        Try
            Dim v_Qty As Decimal = 0
            ' The lines are taken first: marking one changes the filtered list.
            Dim lines As New List(Of InventoryDataSet.DetailsRow)
            For Each rv As DataRowView In Me.DetailsBindingSource.List
                lines.Add(rv.Row)
            Next
            For Each r As InventoryDataSet.DetailsRow In lines
                Me.InventoryTableAdapter.FillByItemNo(Me.InventoryDataSet.Inventory, Mid(v_CompNo, 1, 3), r.c_itemno)
                If Me.InventoryDataSet.Inventory.Rows.Count = 0 Then
                    v_Msg = "Item " & Trim(r.c_itemno) & " NOT Found in Warehouse " & Mid(v_CompNo, 1, 3) & "..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                Else
                    Dim item As InventoryDataSet.InventoryRow = Me.InventoryDataSet.Inventory.Rows(0)
                    Decimal.TryParse(r("c_usage").ToString, v_Qty)
                    item.c_onhand = If(item.Isc_onhandNull, 0, item.c_onhand) - v_Qty
                    Me.InventoryTableAdapter.Update(Me.InventoryDataSet.Inventory)
                    r.c_ship = True
                    r.c_done = True
                    r.c_statcode = "P"
                    r.c_dteship = Date.Today
                End If
            Next
            Me.DetailsTableAdapter.Update(Me.InventoryDataSet.Details)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        LoadLines()
    End Sub

    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        Dim cReportType As String = "O"
        Dim cSortKey As String = "OrderNo"
        Dim cFilterKey As String = ""
        Dim cTypeOrder As String = "A"
        Dim cFromDate As Date = Date.Today.AddYears(-1)
        Dim cToDate As Date = Date.Today.AddYears(1)
        Dim cRouteChk As String = ""
        Dim cKeyID As String = ""
        Using PrintForm As New PrintTransFer
            PrintForm.ReceiveVars(cReportType, cSortKey, cFilterKey, cTypeOrder, cFromDate, cToDate, cRouteChk, cKeyID)
            PrintForm.TopLevel = True
            PrintForm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        v_OpenFormsL(11) = False
    End Sub
End Class
