Partial Class OrderUpdates
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrderUpdates))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UpdTitle = New System.Windows.Forms.Label()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.UnitInchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitInchesTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UnitInchesTableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.ChopMatrixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChopMatrixTableAdapter = New EvmeRel.SystemDataSetTableAdapters.ChopMatrixTableAdapter()
        Me.TaxCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxCodesTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TaxCodesTableAdapter()
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TermsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.GenLedgerDataSet = New EvmeRel.GenLedgerDataSet()
        Me.WebOrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebOrdersTableAdapter = New EvmeRel.GenLedgerDataSetTableAdapters.WebOrdersTableAdapter()
        Me.TableAdapterManagerGenLdg = New EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager()
        Me.DetailsBindingSourcePO = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.PrintQueueTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PrintQueueTableAdapter()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.DistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintQueueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitInchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChopMatrixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenLedgerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebOrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSourcePO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintQueueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(22, 43)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(480, 27)
        Me.ProgressBar1.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'UpdTitle
        '
        Me.UpdTitle.AutoSize = True
        Me.UpdTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdTitle.Location = New System.Drawing.Point(22, 14)
        Me.UpdTitle.Name = "UpdTitle"
        Me.UpdTitle.Size = New System.Drawing.Size(95, 16)
        Me.UpdTitle.TabIndex = 1
        Me.UpdTitle.Text = "Process Label"
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DiscountBindingSource
        '
        Me.DiscountBindingSource.DataMember = "Discount"
        Me.DiscountBindingSource.DataSource = Me.CustomerDataSet
        '
        'DiscountTableAdapter
        '
        Me.DiscountTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerCust.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitInchesBindingSource
        '
        Me.UnitInchesBindingSource.DataMember = "UnitInches"
        Me.UnitInchesBindingSource.DataSource = Me.SystemDataSet
        '
        'UnitInchesTableAdapter
        '
        Me.UnitInchesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
        Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp1TableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp2TableAdapter = Nothing
        Me.TableAdapterManagerSys.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SalesCallTableAdapter = Nothing
        Me.TableAdapterManagerSys.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SysMiscTableAdapter = Nothing
        Me.TableAdapterManagerSys.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManagerSys.TermsTableAdapter = Nothing
        Me.TableAdapterManagerSys.UnitInchesTableAdapter = Me.UnitInchesTableAdapter
        Me.TableAdapterManagerSys.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerSys.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManagerSys.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManagerSys.UsersTableAdapter = Nothing
        Me.TableAdapterManagerSys.WarehouseTableAdapter = Nothing
        Me.TableAdapterManagerSys.ZipcodeTableAdapter = Nothing
        '
        'ChopMatrixBindingSource
        '
        Me.ChopMatrixBindingSource.DataMember = "ChopMatrix"
        Me.ChopMatrixBindingSource.DataSource = Me.SystemDataSet
        '
        'ChopMatrixTableAdapter
        '
        Me.ChopMatrixTableAdapter.ClearBeforeFill = True
        '
        'TaxCodesBindingSource
        '
        Me.TaxCodesBindingSource.DataMember = "TaxCodes"
        Me.TaxCodesBindingSource.DataSource = Me.SystemDataSet
        '
        'TaxCodesTableAdapter
        '
        Me.TaxCodesTableAdapter.ClearBeforeFill = True
        '
        'TermsBindingSource
        '
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.SystemDataSet
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
        '
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Nothing
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Nothing
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInvt.poShipToTableAdapter = Nothing
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'GenLedgerDataSet
        '
        Me.GenLedgerDataSet.DataSetName = "GenLedgerDataSet"
        Me.GenLedgerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WebOrdersBindingSource
        '
        Me.WebOrdersBindingSource.DataMember = "WebOrders"
        Me.WebOrdersBindingSource.DataSource = Me.GenLedgerDataSet
        '
        'WebOrdersTableAdapter
        '
        Me.WebOrdersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerGenLdg
        '
        Me.TableAdapterManagerGenLdg.AccountsTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.AcctTypesTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerGenLdg.GLsystemTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.JournalTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.PrdClosedTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.RptTempTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.UpdateOrder = EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerGenLdg.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.UsersTableAdapter = Nothing
        Me.TableAdapterManagerGenLdg.WebOrdersTableAdapter = Me.WebOrdersTableAdapter
        '
        'DetailsBindingSourcePO
        '
        Me.DetailsBindingSourcePO.DataMember = "Details"
        Me.DetailsBindingSourcePO.DataSource = Me.InventoryDataSet
        '
        'DetailsTableAdapterPO
        '
        Me.DetailsTableAdapterPO.ClearBeforeFill = True
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrd
        '
        Me.TableAdapterManagerOrd.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrd.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrd.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrd.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrd.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerOrd.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrd.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManagerOrd.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintQueueTableAdapter = Me.PrintQueueTableAdapter
        Me.TableAdapterManagerOrd.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrd.WDOmasterTableAdapter = Nothing
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'PrintQueueTableAdapter
        '
        Me.PrintQueueTableAdapter.ClearBeforeFill = True
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.OrdersDataSet
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'DistributionBindingSource
        '
        Me.DistributionBindingSource.DataMember = "Distribution"
        Me.DistributionBindingSource.DataSource = Me.OrdersDataSet
        '
        'DistributionTableAdapter
        '
        Me.DistributionTableAdapter.ClearBeforeFill = True
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'PrintQueueBindingSource
        '
        Me.PrintQueueBindingSource.DataMember = "PrintQueue"
        Me.PrintQueueBindingSource.DataSource = Me.OrdersDataSet
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrderUpdates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 96)
        Me.Controls.Add(Me.UpdTitle)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(542, 135)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(542, 135)
        Me.Name = "OrderUpdates"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Processing... "
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitInchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChopMatrixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenLedgerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebOrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSourcePO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintQueueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents UpdTitle As System.Windows.Forms.Label
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents DiscountBindingSource As BindingSource
    Friend WithEvents DiscountTableAdapter As CustomerDataSetTableAdapters.DiscountTableAdapter
    Friend WithEvents TableAdapterManagerCust As CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents UnitInchesBindingSource As BindingSource
    Friend WithEvents UnitInchesTableAdapter As SystemDataSetTableAdapters.UnitInchesTableAdapter
    Friend WithEvents TableAdapterManagerSys As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ChopMatrixBindingSource As BindingSource
    Friend WithEvents ChopMatrixTableAdapter As SystemDataSetTableAdapters.ChopMatrixTableAdapter
    Friend WithEvents TaxCodesBindingSource As BindingSource
    Friend WithEvents TaxCodesTableAdapter As SystemDataSetTableAdapters.TaxCodesTableAdapter
    Friend WithEvents TermsBindingSource As BindingSource
    Friend WithEvents TermsTableAdapter As SystemDataSetTableAdapters.TermsTableAdapter
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents InvoiceBindingSource As BindingSource
    Friend WithEvents InvoiceTableAdapter As OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents TableAdapterManagerOrd As OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PaymentTableAdapter As OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents PaymentBindingSource As BindingSource
End Class
