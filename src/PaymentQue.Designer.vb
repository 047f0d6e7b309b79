<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentQue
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
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentDataGridView = New System.Windows.Forms.DataGridView()
        Me.PaymentC_C_cashid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_custno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_dtepaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_refno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_amtpaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_C_batch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdAddNewRec = New System.Windows.Forms.Button()
        Me.CmdDeleteRec = New System.Windows.Forms.Button()
        Me.CmdPost = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.PaymentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 36)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(520, 13)
        Label1.TabIndex = 0
        Label1.Text = "Payments entered here are posted as open credits, to be applied with Apply Open Credits."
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
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.OrdersDataSet
        '
        'PaymentDataGridView
        '
        Me.PaymentDataGridView.AllowUserToAddRows = False
        Me.PaymentDataGridView.AllowUserToDeleteRows = False
        Me.PaymentDataGridView.AutoGenerateColumns = False
        Me.PaymentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PaymentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentC_C_cashid, Me.PaymentC_C_custno, Me.PaymentC_C_company, Me.PaymentC_C_dtepaid, Me.PaymentC_C_refno, Me.PaymentC_C_amtpaid, Me.PaymentC_C_type, Me.PaymentC_C_note, Me.PaymentC_C_batch})
        Me.PaymentDataGridView.DataSource = Me.PaymentBindingSource
        Me.PaymentDataGridView.MultiSelect = False
        Me.PaymentDataGridView.Location = New System.Drawing.Point(12, 56)
        Me.PaymentDataGridView.Name = "PaymentDataGridView"
        Me.PaymentDataGridView.Size = New System.Drawing.Size(960, 330)
        Me.PaymentDataGridView.TabIndex = 1
        '
        'PaymentC_C_cashid
        '
        Me.PaymentC_C_cashid.DataPropertyName = "c_cashid"
        Me.PaymentC_C_cashid.HeaderText = "Cash ID"
        Me.PaymentC_C_cashid.Name = "PaymentC_C_cashid"
        Me.PaymentC_C_cashid.ReadOnly = True
        Me.PaymentC_C_cashid.Width = 80
        '
        'PaymentC_C_custno
        '
        Me.PaymentC_C_custno.DataPropertyName = "c_custno"
        Me.PaymentC_C_custno.HeaderText = "Cust #"
        Me.PaymentC_C_custno.Name = "PaymentC_C_custno"
        Me.PaymentC_C_custno.Width = 70
        '
        'PaymentC_C_company
        '
        Me.PaymentC_C_company.DataPropertyName = "c_company"
        Me.PaymentC_C_company.HeaderText = "Company"
        Me.PaymentC_C_company.Name = "PaymentC_C_company"
        Me.PaymentC_C_company.ReadOnly = True
        Me.PaymentC_C_company.Width = 180
        '
        'PaymentC_C_dtepaid
        '
        Me.PaymentC_C_dtepaid.DataPropertyName = "c_dtepaid"
        Me.PaymentC_C_dtepaid.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "d"}
        Me.PaymentC_C_dtepaid.HeaderText = "Date Paid"
        Me.PaymentC_C_dtepaid.Name = "PaymentC_C_dtepaid"
        Me.PaymentC_C_dtepaid.Width = 80
        '
        'PaymentC_C_refno
        '
        Me.PaymentC_C_refno.DataPropertyName = "c_refno"
        Me.PaymentC_C_refno.HeaderText = "Reference"
        Me.PaymentC_C_refno.Name = "PaymentC_C_refno"
        Me.PaymentC_C_refno.Width = 90
        '
        'PaymentC_C_amtpaid
        '
        Me.PaymentC_C_amtpaid.DataPropertyName = "c_amtpaid"
        Me.PaymentC_C_amtpaid.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2"}
        Me.PaymentC_C_amtpaid.HeaderText = "Amount"
        Me.PaymentC_C_amtpaid.Name = "PaymentC_C_amtpaid"
        Me.PaymentC_C_amtpaid.Width = 90
        '
        'PaymentC_C_type
        '
        Me.PaymentC_C_type.DataPropertyName = "c_type"
        Me.PaymentC_C_type.HeaderText = "Type"
        Me.PaymentC_C_type.Name = "PaymentC_C_type"
        Me.PaymentC_C_type.Width = 110
        '
        'PaymentC_C_note
        '
        Me.PaymentC_C_note.DataPropertyName = "c_note"
        Me.PaymentC_C_note.HeaderText = "Note"
        Me.PaymentC_C_note.Name = "PaymentC_C_note"
        Me.PaymentC_C_note.Width = 180
        '
        'PaymentC_C_batch
        '
        Me.PaymentC_C_batch.DataPropertyName = "c_batch"
        Me.PaymentC_C_batch.HeaderText = "Batch"
        Me.PaymentC_C_batch.Name = "PaymentC_C_batch"
        Me.PaymentC_C_batch.ReadOnly = True
        Me.PaymentC_C_batch.Width = 60
        '
        'FormHeader
        '
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(500, 20)
        Me.FormHeader.TabIndex = 2
        Me.FormHeader.Text = "Post Payments (Queue)"
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Location = New System.Drawing.Point(12, 400)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(100, 23)
        Me.CmdAddNewRec.TabIndex = 3
        Me.CmdAddNewRec.Text = "New Payment"
        Me.CmdAddNewRec.UseVisualStyleBackColor = True
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Location = New System.Drawing.Point(118, 400)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.Size = New System.Drawing.Size(85, 23)
        Me.CmdDeleteRec.TabIndex = 4
        Me.CmdDeleteRec.Text = "Remove"
        Me.CmdDeleteRec.UseVisualStyleBackColor = True
        '
        'CmdPost
        '
        Me.CmdPost.Location = New System.Drawing.Point(796, 400)
        Me.CmdPost.Name = "CmdPost"
        Me.CmdPost.Size = New System.Drawing.Size(85, 23)
        Me.CmdPost.TabIndex = 5
        Me.CmdPost.Text = "Post"
        Me.CmdPost.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(887, 400)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdCancelEdit.TabIndex = 6
        Me.CmdCancelEdit.Text = "Exit"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerCust.HistoryTableAdapter = Me.HistoryTableAdapter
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
        Me.TableAdapterManagerOrders.InvoiceTableAdapter = Nothing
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
        'PaymentQue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 440)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdPost)
        Me.Controls.Add(Me.CmdDeleteRec)
        Me.Controls.Add(Me.CmdAddNewRec)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.PaymentDataGridView)
        Me.Controls.Add(Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "PaymentQue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Post Payments (Queue)"
        CType(Me.PaymentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PaymentC_C_cashid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_custno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_dtepaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_refno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_amtpaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_C_batch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.Button
    Friend WithEvents CmdDeleteRec As System.Windows.Forms.Button
    Friend WithEvents CmdPost As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents HistoryTableAdapter As EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
    Friend WithEvents PaymentTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManagerOrders As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
End Class
