''' <summary>
''' New Startup: deletes every customer, order, inventory, vendor, purchase order, payable and
''' journal record so the system starts new; users, warehouses, lookup tables, the chart of
''' accounts and the system settings stay. Apply needs the update password typed back.
''' </summary>
Public Class DelStartUp

    ''' <summary>
    ''' The status label starts blank. It is set to "Done...." only after all four UpdateAll calls
    ''' succeed, just before the form closes.
    ''' </summary>
    Private Sub DelStartUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_Working.Text = ""
    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        ' GLUpdates runs modally in "GetPassword" mode. Its answer is read from shared slot 18
        ' only after ShowDialog returns, so that read has to stay after this block.
        Using f_GLUpdates As New GLUpdates
            f_GLUpdates.ReceiveVars("GetPassword")
            f_GLUpdates.TopLevel = True
            f_GLUpdates.ShowDialog()
        End Using
        Dim v_Password As String = f_ReturnValuesC(18, 1)
        ' A wrong password shows an icon-3 OK box and exits before any table is filled or marked.
        If InputBox("Please enter the Update Password:", "Delete Security", "") <> v_Password Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = "All Customer, Order, Inventory, Vendor, Payables and Journal records will be deleted... Are you sure? Continue to process New Startup."
        v_MsgIcon = 2
        ' p_GetYesNo leaves the answer in the shared v_ans. Only an exact "No" stops the run; any
        ' other answer goes on to delete.
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If

        Try
            p_ProGressBar(True, "Deleting Data from all Databases...", 35)
        ' Every table is filled and marked before any UpdateAll. An exception while filling
        ' therefore leaves the database unchanged, because the deletions exist only in the
        ' datasets.
        DelTable(Me.MasterTableAdapter, Me.OrdersDataSet.Master)
        DelTable(Me.DetailsTableAdapter, Me.OrdersDataSet.Details)
        DelTable(Me.DetailKitTableAdapter, Me.OrdersDataSet.DetailKit)
        DelTable(Me.InvoiceTableAdapter, Me.OrdersDataSet.Invoice)
        DelTable(Me.PaymentTableAdapter, Me.OrdersDataSet.Payment)
        DelTable(Me.DistributionTableAdapter, Me.OrdersDataSet.Distribution)
        DelTable(Me.LostSalesTableAdapter, Me.OrdersDataSet.LostSales)
        DelTable(Me.CardTranTableAdapter, Me.OrdersDataSet.CardTran)
        DelTable(Me.PrintQueueTableAdapter, Me.OrdersDataSet.PrintQueue)
        DelTable(Me.WDOmasterTableAdapter, Me.OrdersDataSet.WDOmaster)
        DelTable(Me.BillingTableAdapter, Me.CustomerDataSet.Billing)
        DelTable(Me.ShipToTableAdapter, Me.CustomerDataSet.ShipTo)
        DelTable(Me.HistoryTableAdapter, Me.CustomerDataSet.History)
        DelTable(Me.DiscountTableAdapter, Me.CustomerDataSet.Discount)
        DelTable(Me.SubCustListTableAdapter, Me.CustomerDataSet.SubCustList)
        DelTable(Me.SalesCallTranTableAdapter, Me.CustomerDataSet.SalesCallTran)
        DelTable(Me.CreditCardTableAdapter, Me.CustomerDataSet.CreditCard)
        DelTable(Me.PrdBalFwdTableAdapter, Me.CustomerDataSet.PrdBalFwd)
        DelTable(Me.InventoryTableAdapter, Me.InventoryDataSet.Inventory)
        DelTable(Me.SubInvtListTableAdapter, Me.InventoryDataSet.SubInvtList)
        DelTable(Me.BomKitTableAdapter, Me.InventoryDataSet.BomKit)
        ' These purchase-order Master and Details tables belong to InventoryDataSet and use their
        ' own PO adapters. They are separate from the OrdersDataSet tables with the same names.
        DelTable(Me.MasterTableAdapterPO, Me.InventoryDataSet.Master)
        DelTable(Me.DetailsTableAdapterPO, Me.InventoryDataSet.Details)
        DelTable(Me.VendorTableAdapter, Me.InventoryDataSet.Vendor)
        DelTable(Me.AdjustTableAdapter, Me.InventoryDataSet.Adjust)
        DelTable(Me.JournalTableAdapter, Me.GeneralDataSet.Journal)
        DelTable(Me.ApMasterTableAdapter, Me.GeneralDataSet.apMaster)
        DelTable(Me.ApRegisterTableAdapter, Me.GeneralDataSet.apRegister)
        DelTable(Me.ApDistributionTableAdapter, Me.GeneralDataSet.apDistribution)
        DelTable(Me.ApDetailsTableAdapter, Me.GeneralDataSet.apDetails)
        DelTable(Me.TrackOrderTableAdapter, Me.GeneralDataSet.TrackOrder)
            p_ProGressBar(False, "Updating Sales Order Data...", 0)
            ' Each manager writes its own dataset. If a later call fails, the datasets written by
            ' earlier calls are already saved, which is what the warning in the Catch refers to.
            TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)
            p_ProGressBar(False, "Updating Customer Data...", 0)
            TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
            p_ProGressBar(False, "Updating Inventory Data...", 0)
            TableAdapterManagerInvt.UpdateAll(Me.InventoryDataSet)
            p_ProGressBar(False, "Updating General Data...", 0)
            TableAdapterManagerAP.UpdateAll(Me.GeneralDataSet)
            v_WorkProGressBar.Hide()
        Catch ex As System.Exception
            ' The progress bar is hidden on both the success and failure paths, so it never stays
            ' on screen.
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End Try
        m_Working.Text = "Done...."
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills one table through its adapter and marks every row deleted; UpdateAll writes them.
    ''' </summary>
    Private Sub DelTable(ByVal t_TableAdapter As Object, ByVal t_DataTable As DataTable)
        ' The caption uses the DataTable's TableName, so the Orders and Inventory Master tables
        ' both show "Deleting Master Data...".
        p_ProGressBar(False, "Deleting " & t_DataTable.TableName & " Data...", 0)
        ' t_TableAdapter is declared as Object, so Fill is late-bound. An adapter without a
        ' matching Fill throws at run time into the caller's Catch.
        t_TableAdapter.Fill(t_DataTable)
        For Each da_DataRow As DataRow In t_DataTable.Rows
            ' Rows loaded by Fill are Unchanged, so Delete only marks them and the Rows collection
            ' keeps its size while the loop runs. The state check skips rows that are already
            ' marked.
            If da_DataRow.RowState <> DataRowState.Deleted Then da_DataRow.Delete()
        Next da_DataRow
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        ' Cancel closes the form before anything has been filled or deleted.
        Me.Close()
    End Sub
End Class
