<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptSetUp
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
        Me.SelOptionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.CmdAddNewRec = New System.Windows.Forms.Button()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        CType(Me.SelOptionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(180, 20)
        Me.FormHeader.TabIndex = 0
        Me.FormHeader.Text = "Form Letters Setup - Merge Fields"
        '
        'SelOptionsDataGridView
        '
        Me.SelOptionsDataGridView.AllowUserToAddRows = False
        Me.SelOptionsDataGridView.AutoGenerateColumns = False
        Me.SelOptionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SelOptionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1})
        Me.SelOptionsDataGridView.DataSource = Me.SelOptionsBindingSource
        Me.SelOptionsDataGridView.Location = New System.Drawing.Point(12, 40)
        Me.SelOptionsDataGridView.Name = "SelOptionsDataGridView"
        Me.SelOptionsDataGridView.Size = New System.Drawing.Size(560, 300)
        Me.SelOptionsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_codeid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_selname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_option"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Field {name}"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Active"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Location = New System.Drawing.Point(335, 350)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(75, 23)
        Me.CmdAddNewRec.TabIndex = 4
        Me.CmdAddNewRec.Text = "Add"
        Me.CmdAddNewRec.UseVisualStyleBackColor = True
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(416, 350)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(75, 23)
        Me.CmdSaveAll.TabIndex = 2
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(497, 350)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 3
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManager.LookUp1TableAdapter = Nothing
        Me.TableAdapterManager.LookUp2TableAdapter = Nothing
        Me.TableAdapterManager.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Me.SelOptionsTableAdapter
        Me.TableAdapterManager.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WarehouseTableAdapter = Nothing
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'RptSetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 385)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdAddNewRec)
        Me.Controls.Add(Me.SelOptionsDataGridView)
        Me.Controls.Add(Me.FormHeader)
        Me.Name = "RptSetUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Letters Setup"
        CType(Me.SelOptionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents SelOptionsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.Button
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents SelOptionsTableAdapter As EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
End Class
