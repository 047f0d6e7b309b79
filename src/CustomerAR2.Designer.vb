<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerAR2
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
        Dim Label1 As System.Windows.Forms.Label
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Label1 = New System.Windows.Forms.Label()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 45)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(420, 13)
        Label1.TabIndex = 0
        Label1.Text = "Recalculates every account's balances from its open invoices and open credits."
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormHeader
        '
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(400, 20)
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "ReSet Account Balances"
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(266, 110)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(85, 23)
        Me.CmdApply.TabIndex = 2
        Me.CmdApply.Text = "ReSet"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(357, 110)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdCancelEdit.TabIndex = 3
        Me.CmdCancelEdit.Text = "Exit"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManagerOrders
        '
        Me.TableAdapterManagerOrders.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrders.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrders.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DetailKitTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrders.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerOrders.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrders.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrders.WDOmasterTableAdapter = Nothing
        Me.TableAdapterManagerOrders.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CustomerAR2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 150)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "CustomerAR2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ReSet Account Balances"
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManagerOrders As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LoadDataThreadRpt1 As EvmeRel.LoadDataThreadRpt
End Class
