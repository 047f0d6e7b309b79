<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrphonRec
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
        Me.m_Working = New System.Windows.Forms.Label()
        Me.m_DelCnt = New System.Windows.Forms.Label()
        Me.CmdReset = New System.Windows.Forms.Button()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.MasterTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter()
        Me.DetailsTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter()
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.CreditCardTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter()
        Me.DiscountTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter()
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.ApMasterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter()
        Me.ApDistributionTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apDistributionTableAdapter()
        Me.TableAdapterManagerAP = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(160, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Clear Orphan Records"
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Location = New System.Drawing.Point(12, 36)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(0, 13)
        Me.m_Working.TabIndex = 32
        '
        'm_DelCnt
        '
        Me.m_DelCnt.Location = New System.Drawing.Point(12, 58)
        Me.m_DelCnt.Name = "m_DelCnt"
        Me.m_DelCnt.Size = New System.Drawing.Size(420, 250)
        Me.m_DelCnt.TabIndex = 33
        '
        'CmdReset
        '
        Me.CmdReset.Location = New System.Drawing.Point(12, 318)
        Me.CmdReset.Name = "CmdReset"
        Me.CmdReset.Size = New System.Drawing.Size(75, 23)
        Me.CmdReset.TabIndex = 0
        Me.CmdReset.Text = "Start"
        Me.CmdReset.UseVisualStyleBackColor = True
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(93, 318)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(75, 23)
        Me.CmdSaveAll.TabIndex = 1
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(357, 318)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 2
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'AdjustTableAdapter
        '
        Me.AdjustTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Me.AdjustTableAdapter
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Me.BomKitTableAdapter
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Me.DetailsTableAdapterPO
        Me.TableAdapterManagerInvt.MasterTableAdapter = Me.MasterTableAdapterPO
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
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
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrders
        '
        Me.TableAdapterManagerOrders.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrders.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrders.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrders.DistributionTableAdapter = Me.DistributionTableAdapter
        Me.TableAdapterManagerOrders.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerOrders.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManagerOrders.PaymentTableAdapter = Me.PaymentTableAdapter
        Me.TableAdapterManagerOrders.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'CreditCardTableAdapter
        '
        Me.CreditCardTableAdapter.ClearBeforeFill = True
        '
        'DiscountTableAdapter
        '
        Me.DiscountTableAdapter.ClearBeforeFill = True
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Me.CreditCardTableAdapter
        Me.TableAdapterManagerCust.DiscountTableAdapter = Me.DiscountTableAdapter
        Me.TableAdapterManagerCust.HistoryTableAdapter = Me.HistoryTableAdapter
        Me.TableAdapterManagerCust.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ApMasterTableAdapter
        '
        Me.ApMasterTableAdapter.ClearBeforeFill = True
        '
        'ApDistributionTableAdapter
        '
        Me.ApDistributionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerAP
        '
        Me.TableAdapterManagerAP.apDistributionTableAdapter = Me.ApDistributionTableAdapter
        Me.TableAdapterManagerAP.apMasterTableAdapter = Me.ApMasterTableAdapter
        Me.TableAdapterManagerAP.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerAP.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OrphonRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 353)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdReset)
        Me.Controls.Add(Me.m_DelCnt)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.FormHeader)
        Me.MaximizeBox = False
        Me.Name = "OrphonRec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Utilities"
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents m_DelCnt As System.Windows.Forms.Label
    Friend WithEvents CmdReset As System.Windows.Forms.Button
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents LoadDataThreadRpt1 As EvmeRel.LoadDataThreadRpt
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents BomKitTableAdapter As EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter
    Friend WithEvents MasterTableAdapterPO As EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents DetailsTableAdapterPO As EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents AdjustTableAdapter As EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents PaymentTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents DistributionTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents TableAdapterManagerOrders As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents CreditCardTableAdapter As EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter
    Friend WithEvents DiscountTableAdapter As EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter
    Friend WithEvents HistoryTableAdapter As EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ApMasterTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter
    Friend WithEvents ApDistributionTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apDistributionTableAdapter
    Friend WithEvents TableAdapterManagerAP As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
End Class
