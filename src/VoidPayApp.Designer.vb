<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoidPayApp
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
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DistributionDataGridView = New System.Windows.Forms.DataGridView()
        Me.DistributionC_C_cashid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistributionC_C_invno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistributionC_C_refno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistributionC_C_dtepaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistributionC_C_amtpaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistributionC_C_discamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        CType(Me.DistributionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DistributionBindingSource
        '
        Me.DistributionBindingSource.DataMember = "Distribution"
        Me.DistributionBindingSource.DataSource = Me.OrdersDataSet
        '
        'DistributionDataGridView
        '
        Me.DistributionDataGridView.AllowUserToAddRows = False
        Me.DistributionDataGridView.AllowUserToDeleteRows = False
        Me.DistributionDataGridView.AutoGenerateColumns = False
        Me.DistributionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DistributionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DistributionC_C_cashid, Me.DistributionC_C_invno, Me.DistributionC_C_refno, Me.DistributionC_C_dtepaid, Me.DistributionC_C_amtpaid, Me.DistributionC_C_discamt})
        Me.DistributionDataGridView.DataSource = Me.DistributionBindingSource
        Me.DistributionDataGridView.MultiSelect = False
        Me.DistributionDataGridView.ReadOnly = True
        Me.DistributionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DistributionDataGridView.Location = New System.Drawing.Point(12, 40)
        Me.DistributionDataGridView.Name = "DistributionDataGridView"
        Me.DistributionDataGridView.Size = New System.Drawing.Size(676, 300)
        Me.DistributionDataGridView.TabIndex = 0
        '
        'DistributionC_C_cashid
        '
        Me.DistributionC_C_cashid.DataPropertyName = "c_cashid"
        Me.DistributionC_C_cashid.HeaderText = "Cash ID"
        Me.DistributionC_C_cashid.Name = "DistributionC_C_cashid"
        Me.DistributionC_C_cashid.ReadOnly = True
        Me.DistributionC_C_cashid.Width = 80
        '
        'DistributionC_C_invno
        '
        Me.DistributionC_C_invno.DataPropertyName = "c_invno"
        Me.DistributionC_C_invno.HeaderText = "Invoice #"
        Me.DistributionC_C_invno.Name = "DistributionC_C_invno"
        Me.DistributionC_C_invno.ReadOnly = True
        Me.DistributionC_C_invno.Width = 80
        '
        'DistributionC_C_refno
        '
        Me.DistributionC_C_refno.DataPropertyName = "c_refno"
        Me.DistributionC_C_refno.HeaderText = "Reference"
        Me.DistributionC_C_refno.Name = "DistributionC_C_refno"
        Me.DistributionC_C_refno.ReadOnly = True
        Me.DistributionC_C_refno.Width = 90
        '
        'DistributionC_C_dtepaid
        '
        Me.DistributionC_C_dtepaid.DataPropertyName = "c_dtepaid"
        Me.DistributionC_C_dtepaid.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "d"}
        Me.DistributionC_C_dtepaid.HeaderText = "Date Paid"
        Me.DistributionC_C_dtepaid.Name = "DistributionC_C_dtepaid"
        Me.DistributionC_C_dtepaid.ReadOnly = True
        Me.DistributionC_C_dtepaid.Width = 80
        '
        'DistributionC_C_amtpaid
        '
        Me.DistributionC_C_amtpaid.DataPropertyName = "c_amtpaid"
        Me.DistributionC_C_amtpaid.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2"}
        Me.DistributionC_C_amtpaid.HeaderText = "Amount Applied"
        Me.DistributionC_C_amtpaid.Name = "DistributionC_C_amtpaid"
        Me.DistributionC_C_amtpaid.ReadOnly = True
        Me.DistributionC_C_amtpaid.Width = 100
        '
        'DistributionC_C_discamt
        '
        Me.DistributionC_C_discamt.DataPropertyName = "c_discamt"
        Me.DistributionC_C_discamt.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2"}
        Me.DistributionC_C_discamt.HeaderText = "Discount"
        Me.DistributionC_C_discamt.Name = "DistributionC_C_discamt"
        Me.DistributionC_C_discamt.ReadOnly = True
        Me.DistributionC_C_discamt.Width = 90
        '
        'FormHeader
        '
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(500, 20)
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "UnDo Payment Application"
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(512, 360)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(85, 23)
        Me.CmdApply.TabIndex = 2
        Me.CmdApply.Text = "UnDo"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(603, 360)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdCancelEdit.TabIndex = 3
        Me.CmdCancelEdit.Text = "Exit"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'DistributionTableAdapter
        '
        Me.DistributionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrders
        '
        Me.TableAdapterManagerOrders.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrders.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrders.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DetailKitTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DistributionTableAdapter = Me.DistributionTableAdapter
        Me.TableAdapterManagerOrders.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerOrders.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrders.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PaymentTableAdapter = Me.PaymentTableAdapter
        Me.TableAdapterManagerOrders.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrders.WDOmasterTableAdapter = Nothing
        Me.TableAdapterManagerOrders.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'VoidPayApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.DistributionDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "VoidPayApp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UnDo Payment Application"
        CType(Me.DistributionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents DistributionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DistributionDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DistributionC_C_cashid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistributionC_C_invno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistributionC_C_refno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistributionC_C_dtepaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistributionC_C_amtpaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistributionC_C_discamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents PaymentTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents DistributionTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
    Friend WithEvents TableAdapterManagerOrders As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
End Class
