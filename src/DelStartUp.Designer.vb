<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DelStartUp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.LostSalesTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter()
        Me.CardTranTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter()
        Me.PrintQueueTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PrintQueueTableAdapter()
        Me.WDOmasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.WDOmasterTableAdapter()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
        Me.DiscountTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter()
        Me.SubCustListTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SubCustListTableAdapter()
        Me.SalesCallTranTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SalesCallTranTableAdapter()
        Me.CreditCardTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter()
        Me.PrdBalFwdTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.PrdBalFwdTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.MasterTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter()
        Me.DetailsTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter()
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter()
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.JournalTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter()
        Me.ApMasterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter()
        Me.ApRegisterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apRegisterTableAdapter()
        Me.ApDistributionTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apDistributionTableAdapter()
        Me.ApDetailsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter()
        Me.TrackOrderTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.TrackOrderTableAdapter()
        Me.TableAdapterManagerAP = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(100, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "New Startup"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 60)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Deletes every customer, order, invoice, payment, inventory item, vendor, purchase order, payable and journal record, so the system starts new. Users, warehouses, lookup tables, accounts and system settings are kept."
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Location = New System.Drawing.Point(12, 104)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(0, 13)
        Me.m_Working.TabIndex = 33
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(256, 130)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 0
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(337, 130)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 1
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'DistributionTableAdapter
        '
        Me.DistributionTableAdapter.ClearBeforeFill = True
        '
        'LostSalesTableAdapter
        '
        Me.LostSalesTableAdapter.ClearBeforeFill = True
        '
        'CardTranTableAdapter
        '
        Me.CardTranTableAdapter.ClearBeforeFill = True
        '
        'PrintQueueTableAdapter
        '
        Me.PrintQueueTableAdapter.ClearBeforeFill = True
        '
        'WDOmasterTableAdapter
        '
        Me.WDOmasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrders
        '
        Me.TableAdapterManagerOrders.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrders.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManagerOrders.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrders.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrders.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerOrders.PaymentTableAdapter = Me.PaymentTableAdapter
        Me.TableAdapterManagerOrders.DistributionTableAdapter = Me.DistributionTableAdapter
        Me.TableAdapterManagerOrders.LostSalesTableAdapter = Me.LostSalesTableAdapter
        Me.TableAdapterManagerOrders.CardTranTableAdapter = Me.CardTranTableAdapter
        Me.TableAdapterManagerOrders.PrintQueueTableAdapter = Me.PrintQueueTableAdapter
        Me.TableAdapterManagerOrders.WDOmasterTableAdapter = Me.WDOmasterTableAdapter
        Me.TableAdapterManagerOrders.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
        '
        'DiscountTableAdapter
        '
        Me.DiscountTableAdapter.ClearBeforeFill = True
        '
        'SubCustListTableAdapter
        '
        Me.SubCustListTableAdapter.ClearBeforeFill = True
        '
        'SalesCallTranTableAdapter
        '
        Me.SalesCallTranTableAdapter.ClearBeforeFill = True
        '
        'CreditCardTableAdapter
        '
        Me.CreditCardTableAdapter.ClearBeforeFill = True
        '
        'PrdBalFwdTableAdapter
        '
        Me.PrdBalFwdTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManagerCust.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerCust.HistoryTableAdapter = Me.HistoryTableAdapter
        Me.TableAdapterManagerCust.DiscountTableAdapter = Me.DiscountTableAdapter
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Me.SubCustListTableAdapter
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Me.SalesCallTranTableAdapter
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Me.CreditCardTableAdapter
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Me.PrdBalFwdTableAdapter
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'SubInvtListTableAdapter
        '
        Me.SubInvtListTableAdapter.ClearBeforeFill = True
        '
        'BomKitTableAdapter
        '
        Me.BomKitTableAdapter.ClearBeforeFill = True
        '
        'MasterTableAdapterPO
        '
        Me.MasterTableAdapterPO.ClearBeforeFill = True
        '
        'DetailsTableAdapterPO
        '
        Me.DetailsTableAdapterPO.ClearBeforeFill = True
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'AdjustTableAdapter
        '
        Me.AdjustTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Me.SubInvtListTableAdapter
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Me.BomKitTableAdapter
        Me.TableAdapterManagerInvt.MasterTableAdapter = Me.MasterTableAdapterPO
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Me.DetailsTableAdapterPO
        Me.TableAdapterManagerInvt.VendorTableAdapter = Me.VendorTableAdapter
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Me.AdjustTableAdapter
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'ApMasterTableAdapter
        '
        Me.ApMasterTableAdapter.ClearBeforeFill = True
        '
        'ApRegisterTableAdapter
        '
        Me.ApRegisterTableAdapter.ClearBeforeFill = True
        '
        'ApDistributionTableAdapter
        '
        Me.ApDistributionTableAdapter.ClearBeforeFill = True
        '
        'ApDetailsTableAdapter
        '
        Me.ApDetailsTableAdapter.ClearBeforeFill = True
        '
        'TrackOrderTableAdapter
        '
        Me.TrackOrderTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerAP
        '
        Me.TableAdapterManagerAP.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerAP.JournalTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManagerAP.apMasterTableAdapter = Me.ApMasterTableAdapter
        Me.TableAdapterManagerAP.apRegisterTableAdapter = Me.ApRegisterTableAdapter
        Me.TableAdapterManagerAP.apDistributionTableAdapter = Me.ApDistributionTableAdapter
        Me.TableAdapterManagerAP.apDetailsTableAdapter = Me.ApDetailsTableAdapter
        Me.TableAdapterManagerAP.TrackOrderTableAdapter = Me.TrackOrderTableAdapter
        Me.TableAdapterManagerAP.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DelStartUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 165)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FormHeader)
        Me.MaximizeBox = False
        Me.Name = "DelStartUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Utilities"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents PaymentTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents DistributionTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
    Friend WithEvents LostSalesTableAdapter As EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter
    Friend WithEvents CardTranTableAdapter As EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter
    Friend WithEvents PrintQueueTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PrintQueueTableAdapter
    Friend WithEvents WDOmasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.WDOmasterTableAdapter
    Friend WithEvents TableAdapterManagerOrders As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents HistoryTableAdapter As EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
    Friend WithEvents DiscountTableAdapter As EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter
    Friend WithEvents SubCustListTableAdapter As EvmeRel.CustomerDataSetTableAdapters.SubCustListTableAdapter
    Friend WithEvents SalesCallTranTableAdapter As EvmeRel.CustomerDataSetTableAdapters.SalesCallTranTableAdapter
    Friend WithEvents CreditCardTableAdapter As EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter
    Friend WithEvents PrdBalFwdTableAdapter As EvmeRel.CustomerDataSetTableAdapters.PrdBalFwdTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents SubInvtListTableAdapter As EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter
    Friend WithEvents BomKitTableAdapter As EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter
    Friend WithEvents MasterTableAdapterPO As EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents DetailsTableAdapterPO As EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents VendorTableAdapter As EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents AdjustTableAdapter As EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents JournalTableAdapter As EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter
    Friend WithEvents ApMasterTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter
    Friend WithEvents ApRegisterTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apRegisterTableAdapter
    Friend WithEvents ApDistributionTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apDistributionTableAdapter
    Friend WithEvents ApDetailsTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter
    Friend WithEvents TrackOrderTableAdapter As EvmeRel.GeneralDataSetTableAdapters.TrackOrderTableAdapter
    Friend WithEvents TableAdapterManagerAP As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
End Class
