<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApproveToPay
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
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.ApMasterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter()
        Me.TableAdapterManager = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.ApMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        CType(Me.ApMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApMasterDataGridView
        '
        Me.ApMasterDataGridView.AllowUserToAddRows = False
        Me.ApMasterDataGridView.AllowUserToDeleteRows = False
        Me.ApMasterDataGridView.AutoGenerateColumns = False
        Me.ApMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ApMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewColumn1, Me.DataGridViewColumn2, Me.DataGridViewColumn3, Me.DataGridViewColumn4, Me.DataGridViewColumn5, Me.DataGridViewColumn6, Me.DataGridViewColumn7, Me.DataGridViewColumn8, Me.DataGridViewColumn9, Me.DataGridViewColumn10})
        Me.ApMasterDataGridView.DataSource = Me.ApMasterBindingSource
        Me.ApMasterDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.ApMasterDataGridView.MultiSelect = False
        Me.ApMasterDataGridView.Name = "ApMasterDataGridView"
        Me.ApMasterDataGridView.RowHeadersWidth = 20
        Me.ApMasterDataGridView.Size = New System.Drawing.Size(876, 300)
        Me.ApMasterDataGridView.TabIndex = 0
        '
        'DataGridViewColumn1
        '
        Me.DataGridViewColumn1.DataPropertyName = "c_apnum"
        Me.DataGridViewColumn1.HeaderText = "AP No"
        Me.DataGridViewColumn1.Name = "DataGridViewColumn1"
        Me.DataGridViewColumn1.ReadOnly = True
        Me.DataGridViewColumn1.Width = 70
        '
        'DataGridViewColumn2
        '
        Me.DataGridViewColumn2.DataPropertyName = "c_vendno"
        Me.DataGridViewColumn2.HeaderText = "Vendor"
        Me.DataGridViewColumn2.Name = "DataGridViewColumn2"
        Me.DataGridViewColumn2.ReadOnly = True
        Me.DataGridViewColumn2.Width = 60
        '
        'DataGridViewColumn3
        '
        Me.DataGridViewColumn3.DataPropertyName = "c_company"
        Me.DataGridViewColumn3.HeaderText = "Company"
        Me.DataGridViewColumn3.Name = "DataGridViewColumn3"
        Me.DataGridViewColumn3.ReadOnly = True
        Me.DataGridViewColumn3.Width = 150
        '
        'DataGridViewColumn4
        '
        Me.DataGridViewColumn4.DataPropertyName = "c_invno"
        Me.DataGridViewColumn4.HeaderText = "Invoice No"
        Me.DataGridViewColumn4.Name = "DataGridViewColumn4"
        Me.DataGridViewColumn4.ReadOnly = True
        Me.DataGridViewColumn4.Width = 90
        '
        'DataGridViewColumn5
        '
        Me.DataGridViewColumn5.DataPropertyName = "c_dteinvoice"
        Me.DataGridViewColumn5.HeaderText = "Inv Date"
        Me.DataGridViewColumn5.Name = "DataGridViewColumn5"
        Me.DataGridViewColumn5.ReadOnly = True
        Me.DataGridViewColumn5.Width = 75
        '
        'DataGridViewColumn6
        '
        Me.DataGridViewColumn6.DataPropertyName = "c_dtedue"
        Me.DataGridViewColumn6.HeaderText = "Due Date"
        Me.DataGridViewColumn6.Name = "DataGridViewColumn6"
        Me.DataGridViewColumn6.ReadOnly = True
        Me.DataGridViewColumn6.Width = 75
        '
        'DataGridViewColumn7
        '
        Me.DataGridViewColumn7.DataPropertyName = "c_typeorder"
        Me.DataGridViewColumn7.HeaderText = "Type"
        Me.DataGridViewColumn7.Name = "DataGridViewColumn7"
        Me.DataGridViewColumn7.ReadOnly = True
        Me.DataGridViewColumn7.Width = 40
        '
        'DataGridViewColumn8
        '
        Me.DataGridViewColumn8.DataPropertyName = "c_amount"
        Me.DataGridViewColumn8.HeaderText = "Amount"
        Me.DataGridViewColumn8.Name = "DataGridViewColumn8"
        Me.DataGridViewColumn8.ReadOnly = True
        Me.DataGridViewColumn8.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn8.Width = 90
        '
        'DataGridViewColumn9
        '
        Me.DataGridViewColumn9.DataPropertyName = "c_balance"
        Me.DataGridViewColumn9.HeaderText = "Balance"
        Me.DataGridViewColumn9.Name = "DataGridViewColumn9"
        Me.DataGridViewColumn9.ReadOnly = True
        Me.DataGridViewColumn9.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn9.Width = 90
        '
        'DataGridViewColumn10
        '
        Me.DataGridViewColumn10.DataPropertyName = "c_approved"
        Me.DataGridViewColumn10.HeaderText = "Approved"
        Me.DataGridViewColumn10.Name = "DataGridViewColumn10"
        Me.DataGridViewColumn10.Width = 60
        '
        'ApMasterBindingSource
        '
        Me.ApMasterBindingSource.DataMember = "apMaster"
        Me.ApMasterBindingSource.DataSource = Me.GeneralDataSet
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApMasterTableAdapter
        '
        Me.ApMasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.apMasterTableAdapter = Me.ApMasterTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "Approve Open Payables To Pay"
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(12, 348)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(100, 23)
        Me.CmdSaveAll.TabIndex = 2
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(120, 348)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelEdit.TabIndex = 3
        Me.CmdCancelEdit.Text = "Close"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'ApproveToPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 383)
        Me.Controls.Add(Me.ApMasterDataGridView)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ApproveToPay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payables / Approve To Pay"
        CType(Me.ApMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents ApMasterTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ApMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
End Class
