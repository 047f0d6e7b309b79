<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpenCredit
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.PaymentDataGridView = New System.Windows.Forms.DataGridView()
        Me.PaymentC_custno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_cashid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_refno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_dtepaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentC_openbal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.InvoiceDataGridView = New System.Windows.Forms.DataGridView()
        Me.InvoiceC_invno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceC_custno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceC_dteship = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceC_dtedue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceC_totsale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceC_ibal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_ApplyAmt = New System.Windows.Forms.TextBox()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.PaymentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(160, 16)
        Me.FormHeader.TabIndex = 0
        Me.FormHeader.Text = "Apply Open Credits"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 34)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(75, 13)
        Label1.TabIndex = 1
        Label1.Text = "Open Credits"
        '
        'PaymentDataGridView
        '
        Me.PaymentDataGridView.AllowUserToAddRows = False
        Me.PaymentDataGridView.AllowUserToDeleteRows = False
        Me.PaymentDataGridView.AutoGenerateColumns = False
        Me.PaymentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PaymentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaymentC_custno, Me.PaymentC_company, Me.PaymentC_cashid, Me.PaymentC_refno, Me.PaymentC_dtepaid, Me.PaymentC_type, Me.PaymentC_openbal})
        Me.PaymentDataGridView.DataSource = Me.PaymentBindingSource
        Me.PaymentDataGridView.Location = New System.Drawing.Point(12, 50)
        Me.PaymentDataGridView.MultiSelect = False
        Me.PaymentDataGridView.Name = "PaymentDataGridView"
        Me.PaymentDataGridView.ReadOnly = True
        Me.PaymentDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PaymentDataGridView.Size = New System.Drawing.Size(760, 180)
        Me.PaymentDataGridView.TabIndex = 2
        '
        'PaymentC_custno
        '
        Me.PaymentC_custno.DataPropertyName = "c_custno"
        Me.PaymentC_custno.HeaderText = "Cust #"
        Me.PaymentC_custno.Name = "PaymentC_custno"
        Me.PaymentC_custno.ReadOnly = True
        Me.PaymentC_custno.Width = 70
        '
        'PaymentC_company
        '
        Me.PaymentC_company.DataPropertyName = "c_company"
        Me.PaymentC_company.HeaderText = "Company"
        Me.PaymentC_company.Name = "PaymentC_company"
        Me.PaymentC_company.ReadOnly = True
        Me.PaymentC_company.Width = 190
        '
        'PaymentC_cashid
        '
        Me.PaymentC_cashid.DataPropertyName = "c_cashid"
        Me.PaymentC_cashid.HeaderText = "Cash ID"
        Me.PaymentC_cashid.Name = "PaymentC_cashid"
        Me.PaymentC_cashid.ReadOnly = True
        Me.PaymentC_cashid.Width = 80
        '
        'PaymentC_refno
        '
        Me.PaymentC_refno.DataPropertyName = "c_refno"
        Me.PaymentC_refno.HeaderText = "Reference"
        Me.PaymentC_refno.Name = "PaymentC_refno"
        Me.PaymentC_refno.ReadOnly = True
        Me.PaymentC_refno.Width = 90
        '
        'PaymentC_dtepaid
        '
        Me.PaymentC_dtepaid.DataPropertyName = "c_dtepaid"
        Me.PaymentC_dtepaid.HeaderText = "Date Paid"
        Me.PaymentC_dtepaid.Name = "PaymentC_dtepaid"
        Me.PaymentC_dtepaid.ReadOnly = True
        Me.PaymentC_dtepaid.Width = 90
        '
        'PaymentC_type
        '
        Me.PaymentC_type.DataPropertyName = "c_type"
        Me.PaymentC_type.HeaderText = "Type"
        Me.PaymentC_type.Name = "PaymentC_type"
        Me.PaymentC_type.ReadOnly = True
        Me.PaymentC_type.Width = 100
        '
        'PaymentC_openbal
        '
        Me.PaymentC_openbal.DataPropertyName = "c_openbal"
        Me.PaymentC_openbal.HeaderText = "Open Credit"
        Me.PaymentC_openbal.Name = "PaymentC_openbal"
        Me.PaymentC_openbal.ReadOnly = True
        Me.PaymentC_openbal.Width = 90
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 238)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(80, 13)
        Label2.TabIndex = 3
        Label2.Text = "Open Invoices"
        '
        'InvoiceDataGridView
        '
        Me.InvoiceDataGridView.AllowUserToAddRows = False
        Me.InvoiceDataGridView.AllowUserToDeleteRows = False
        Me.InvoiceDataGridView.AutoGenerateColumns = False
        Me.InvoiceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvoiceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceC_invno, Me.InvoiceC_custno, Me.InvoiceC_dteship, Me.InvoiceC_dtedue, Me.InvoiceC_totsale, Me.InvoiceC_ibal})
        Me.InvoiceDataGridView.DataSource = Me.InvoiceBindingSource
        Me.InvoiceDataGridView.Location = New System.Drawing.Point(12, 254)
        Me.InvoiceDataGridView.MultiSelect = False
        Me.InvoiceDataGridView.Name = "InvoiceDataGridView"
        Me.InvoiceDataGridView.ReadOnly = True
        Me.InvoiceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InvoiceDataGridView.Size = New System.Drawing.Size(760, 180)
        Me.InvoiceDataGridView.TabIndex = 4
        '
        'InvoiceC_invno
        '
        Me.InvoiceC_invno.DataPropertyName = "c_invno"
        Me.InvoiceC_invno.HeaderText = "Invoice #"
        Me.InvoiceC_invno.Name = "InvoiceC_invno"
        Me.InvoiceC_invno.ReadOnly = True
        '
        'InvoiceC_custno
        '
        Me.InvoiceC_custno.DataPropertyName = "c_custno"
        Me.InvoiceC_custno.HeaderText = "Cust #"
        Me.InvoiceC_custno.Name = "InvoiceC_custno"
        Me.InvoiceC_custno.ReadOnly = True
        '
        'InvoiceC_dteship
        '
        Me.InvoiceC_dteship.DataPropertyName = "c_dteship"
        Me.InvoiceC_dteship.HeaderText = "Ship Date"
        Me.InvoiceC_dteship.Name = "InvoiceC_dteship"
        Me.InvoiceC_dteship.ReadOnly = True
        '
        'InvoiceC_dtedue
        '
        Me.InvoiceC_dtedue.DataPropertyName = "c_dtedue"
        Me.InvoiceC_dtedue.HeaderText = "Due Date"
        Me.InvoiceC_dtedue.Name = "InvoiceC_dtedue"
        Me.InvoiceC_dtedue.ReadOnly = True
        '
        'InvoiceC_totsale
        '
        Me.InvoiceC_totsale.DataPropertyName = "c_totsale"
        Me.InvoiceC_totsale.HeaderText = "Total Sale"
        Me.InvoiceC_totsale.Name = "InvoiceC_totsale"
        Me.InvoiceC_totsale.ReadOnly = True
        '
        'InvoiceC_ibal
        '
        Me.InvoiceC_ibal.DataPropertyName = "c_ibal"
        Me.InvoiceC_ibal.HeaderText = "Open Invoice"
        Me.InvoiceC_ibal.Name = "InvoiceC_ibal"
        Me.InvoiceC_ibal.ReadOnly = True
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'DistributionBindingSource
        '
        Me.DistributionBindingSource.DataMember = "Distribution"
        Me.DistributionBindingSource.DataSource = Me.OrdersDataSet
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 447)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(75, 13)
        Label3.TabIndex = 5
        Label3.Text = "Apply Amount"
        '
        'm_ApplyAmt
        '
        Me.m_ApplyAmt.Location = New System.Drawing.Point(95, 444)
        Me.m_ApplyAmt.MaxLength = 12
        Me.m_ApplyAmt.Name = "m_ApplyAmt"
        Me.m_ApplyAmt.Size = New System.Drawing.Size(100, 20)
        Me.m_ApplyAmt.TabIndex = 6
        Me.m_ApplyAmt.Text = "0.00"
        Me.m_ApplyAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(205, 442)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 7
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(616, 442)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(75, 23)
        Me.CmdSaveAll.TabIndex = 8
        Me.CmdSaveAll.Text = "Save"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(697, 442)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 9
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
        Me.TableAdapterManagerOrders.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrders.WDOmasterTableAdapter = Nothing
        '
        'OpenCredit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 476)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.m_ApplyAmt)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.InvoiceDataGridView)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.PaymentDataGridView)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.FormHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OpenCredit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apply Open Credits"
        CType(Me.PaymentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents PaymentDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PaymentC_custno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_cashid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_refno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_dtepaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentC_openbal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents InvoiceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents InvoiceC_invno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceC_custno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceC_dteship As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceC_dtedue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceC_totsale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceC_ibal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DistributionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents m_ApplyAmt As System.Windows.Forms.TextBox
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents PaymentTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents DistributionTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
    Friend WithEvents TableAdapterManagerOrders As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
End Class
