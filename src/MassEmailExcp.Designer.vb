<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MassEmailExcp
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
        Dim Label197 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MassEmailExcp))
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.BillingDataGridView = New System.Windows.Forms.DataGridView()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label197 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label197
        '
        Label197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label197.Location = New System.Drawing.Point(8, 25)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(500, 4)
        Label197.TabIndex = 230
        '
        'Label1
        '
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.Location = New System.Drawing.Point(9, 288)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(500, 4)
        Label1.TabIndex = 234
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(3, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(130, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Billing Accounts..."
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Nothing
        Me.TableAdapterManager.HistoryTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManager.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'BillingDataGridView
        '
        Me.BillingDataGridView.AllowUserToAddRows = False
        Me.BillingDataGridView.AllowUserToDeleteRows = False
        Me.BillingDataGridView.AllowUserToResizeColumns = False
        Me.BillingDataGridView.AllowUserToResizeRows = False
        Me.BillingDataGridView.AutoGenerateColumns = False
        Me.BillingDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.BillingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn17})
        Me.BillingDataGridView.DataSource = Me.BillingBindingSource
        Me.BillingDataGridView.Location = New System.Drawing.Point(8, 33)
        Me.BillingDataGridView.Name = "BillingDataGridView"
        Me.BillingDataGridView.ReadOnly = True
        Me.BillingDataGridView.RowHeadersWidth = 20
        Me.BillingDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BillingDataGridView.Size = New System.Drawing.Size(550, 227)
        Me.BillingDataGridView.TabIndex = 232
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'ShipToDataGridView
        '
        Me.ShipToDataGridView.AllowUserToAddRows = False
        Me.ShipToDataGridView.AllowUserToDeleteRows = False
        Me.ShipToDataGridView.AllowUserToResizeColumns = False
        Me.ShipToDataGridView.AllowUserToResizeRows = False
        Me.ShipToDataGridView.AutoGenerateColumns = False
        Me.ShipToDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.ShipToDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipToDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn97})
        Me.ShipToDataGridView.DataSource = Me.ShipToBindingSource
        Me.ShipToDataGridView.Location = New System.Drawing.Point(8, 299)
        Me.ShipToDataGridView.Name = "ShipToDataGridView"
        Me.ShipToDataGridView.ReadOnly = True
        Me.ShipToDataGridView.RowHeadersWidth = 20
        Me.ShipToDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ShipToDataGridView.Size = New System.Drawing.Size(580, 255)
        Me.ShipToDataGridView.TabIndex = 232
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn82.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn82.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.Width = 70
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn81.HeaderText = "ShipNo"
        Me.DataGridViewTextBoxColumn81.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.Width = 70
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Customer Name"
        Me.DataGridViewTextBoxColumn83.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Width = 200
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "c_email"
        Me.DataGridViewTextBoxColumn97.HeaderText = "eMail Address"
        Me.DataGridViewTextBoxColumn97.MaxInputLength = 75
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        Me.DataGridViewTextBoxColumn97.Width = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 16)
        Me.Label2.TabIndex = 233
        Me.Label2.Text = "ShipTo Accounts..."
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Customer Name"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_email"
        Me.DataGridViewTextBoxColumn17.HeaderText = "eMail Address"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 75
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 240
        '
        'MassEmailExcp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 564)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ShipToDataGridView)
        Me.Controls.Add(Me.BillingDataGridView)
        Me.Controls.Add(Label197)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(625, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(625, 600)
        Me.Name = "MassEmailExcp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mass eMail Exceptions"
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents BillingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipToDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
