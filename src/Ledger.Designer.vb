<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ledger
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
        Me.AccountsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdPrint = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        CType(Me.AccountsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AccountsDataGridView
        '
        Me.AccountsDataGridView.AllowUserToAddRows = False
        Me.AccountsDataGridView.AllowUserToDeleteRows = False
        Me.AccountsDataGridView.AutoGenerateColumns = False
        Me.AccountsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewColumn1, Me.DataGridViewColumn2, Me.DataGridViewColumn3, Me.DataGridViewColumn4, Me.DataGridViewColumn5, Me.DataGridViewColumn6, Me.DataGridViewColumn7})
        Me.AccountsDataGridView.DataSource = Me.AccountsBindingSource
        Me.AccountsDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.AccountsDataGridView.MultiSelect = False
        Me.AccountsDataGridView.Name = "AccountsDataGridView"
        Me.AccountsDataGridView.ReadOnly = True
        Me.AccountsDataGridView.RowHeadersWidth = 20
        Me.AccountsDataGridView.Size = New System.Drawing.Size(756, 300)
        Me.AccountsDataGridView.TabIndex = 0
        '
        'DataGridViewColumn1
        '
        Me.DataGridViewColumn1.DataPropertyName = "c_acctno"
        Me.DataGridViewColumn1.HeaderText = "Account"
        Me.DataGridViewColumn1.Name = "DataGridViewColumn1"
        Me.DataGridViewColumn1.Width = 90
        '
        'DataGridViewColumn2
        '
        Me.DataGridViewColumn2.DataPropertyName = "c_descrip"
        Me.DataGridViewColumn2.HeaderText = "Description"
        Me.DataGridViewColumn2.Name = "DataGridViewColumn2"
        Me.DataGridViewColumn2.ReadOnly = True
        Me.DataGridViewColumn2.Width = 180
        '
        'DataGridViewColumn3
        '
        Me.DataGridViewColumn3.DataPropertyName = "c_accttype"
        Me.DataGridViewColumn3.HeaderText = "Type"
        Me.DataGridViewColumn3.Name = "DataGridViewColumn3"
        Me.DataGridViewColumn3.ReadOnly = True
        Me.DataGridViewColumn3.Width = 50
        '
        'DataGridViewColumn4
        '
        Me.DataGridViewColumn4.DataPropertyName = "c_debit"
        Me.DataGridViewColumn4.HeaderText = "Debit"
        Me.DataGridViewColumn4.Name = "DataGridViewColumn4"
        Me.DataGridViewColumn4.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn4.Width = 90
        '
        'DataGridViewColumn5
        '
        Me.DataGridViewColumn5.DataPropertyName = "c_credit"
        Me.DataGridViewColumn5.HeaderText = "Credit"
        Me.DataGridViewColumn5.Name = "DataGridViewColumn5"
        Me.DataGridViewColumn5.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn5.Width = 90
        '
        'DataGridViewColumn6
        '
        Me.DataGridViewColumn6.DataPropertyName = "c_balance"
        Me.DataGridViewColumn6.HeaderText = "Balance"
        Me.DataGridViewColumn6.Name = "DataGridViewColumn6"
        Me.DataGridViewColumn6.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn6.Width = 90
        '
        'DataGridViewColumn7
        '
        Me.DataGridViewColumn7.DataPropertyName = "c_periodbal"
        Me.DataGridViewColumn7.HeaderText = "Period Bal"
        Me.DataGridViewColumn7.Name = "DataGridViewColumn7"
        Me.DataGridViewColumn7.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn7.Width = 90
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "Accounts"
        Me.AccountsBindingSource.DataSource = Me.GeneralDataSet
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "General Ledger"
        '
        'CmdPrint
        '
        Me.CmdPrint.Location = New System.Drawing.Point(12, 348)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(100, 23)
        Me.CmdPrint.TabIndex = 2
        Me.CmdPrint.Text = "Print"
        Me.CmdPrint.UseVisualStyleBackColor = True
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
        'Ledger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 383)
        Me.Controls.Add(Me.AccountsDataGridView)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdPrint)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ledger"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "General Ledger"
        CType(Me.AccountsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents AccountsTableAdapter As EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdPrint As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
End Class
