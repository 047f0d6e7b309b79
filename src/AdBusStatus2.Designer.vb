<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdBusStatus2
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
        Me.BusStatusTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.BusStatusTableAdapter()
        Me.TableAdapterManager = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.BusStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BusStatusDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdAddNewRec = New System.Windows.Forms.Button()
        Me.CmdDeleteRec = New System.Windows.Forms.Button()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        CType(Me.BusStatusDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BusStatusDataGridView
        '
        Me.BusStatusDataGridView.AllowUserToAddRows = False
        Me.BusStatusDataGridView.AllowUserToDeleteRows = False
        Me.BusStatusDataGridView.AutoGenerateColumns = False
        Me.BusStatusDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BusStatusDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewColumn1, Me.DataGridViewColumn2, Me.DataGridViewColumn3, Me.DataGridViewColumn4, Me.DataGridViewColumn5, Me.DataGridViewColumn6, Me.DataGridViewColumn7, Me.DataGridViewColumn8, Me.DataGridViewColumn9, Me.DataGridViewColumn10, Me.DataGridViewColumn11, Me.DataGridViewColumn12, Me.DataGridViewColumn13, Me.DataGridViewColumn14})
        Me.BusStatusDataGridView.DataSource = Me.BusStatusBindingSource
        Me.BusStatusDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.BusStatusDataGridView.MultiSelect = False
        Me.BusStatusDataGridView.Name = "BusStatusDataGridView"
        Me.BusStatusDataGridView.RowHeadersWidth = 20
        Me.BusStatusDataGridView.Size = New System.Drawing.Size(876, 250)
        Me.BusStatusDataGridView.TabIndex = 0
        '
        'DataGridViewColumn1
        '
        Me.DataGridViewColumn1.DataPropertyName = "c_keyid"
        Me.DataGridViewColumn1.HeaderText = "Key"
        Me.DataGridViewColumn1.Name = "DataGridViewColumn1"
        Me.DataGridViewColumn1.Width = 90
        '
        'DataGridViewColumn2
        '
        Me.DataGridViewColumn2.DataPropertyName = "c_active"
        Me.DataGridViewColumn2.HeaderText = "Active"
        Me.DataGridViewColumn2.Name = "DataGridViewColumn2"
        Me.DataGridViewColumn2.Width = 60
        '
        'DataGridViewColumn3
        '
        Me.DataGridViewColumn3.DataPropertyName = "c_last01"
        Me.DataGridViewColumn3.HeaderText = "Last 01"
        Me.DataGridViewColumn3.Name = "DataGridViewColumn3"
        Me.DataGridViewColumn3.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn3.Width = 90
        '
        'DataGridViewColumn4
        '
        Me.DataGridViewColumn4.DataPropertyName = "c_last02"
        Me.DataGridViewColumn4.HeaderText = "Last 02"
        Me.DataGridViewColumn4.Name = "DataGridViewColumn4"
        Me.DataGridViewColumn4.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn4.Width = 90
        '
        'DataGridViewColumn5
        '
        Me.DataGridViewColumn5.DataPropertyName = "c_last03"
        Me.DataGridViewColumn5.HeaderText = "Last 03"
        Me.DataGridViewColumn5.Name = "DataGridViewColumn5"
        Me.DataGridViewColumn5.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn5.Width = 90
        '
        'DataGridViewColumn6
        '
        Me.DataGridViewColumn6.DataPropertyName = "c_last04"
        Me.DataGridViewColumn6.HeaderText = "Last 04"
        Me.DataGridViewColumn6.Name = "DataGridViewColumn6"
        Me.DataGridViewColumn6.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn6.Width = 90
        '
        'DataGridViewColumn7
        '
        Me.DataGridViewColumn7.DataPropertyName = "c_last05"
        Me.DataGridViewColumn7.HeaderText = "Last 05"
        Me.DataGridViewColumn7.Name = "DataGridViewColumn7"
        Me.DataGridViewColumn7.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn7.Width = 90
        '
        'DataGridViewColumn8
        '
        Me.DataGridViewColumn8.DataPropertyName = "c_last06"
        Me.DataGridViewColumn8.HeaderText = "Last 06"
        Me.DataGridViewColumn8.Name = "DataGridViewColumn8"
        Me.DataGridViewColumn8.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn8.Width = 90
        '
        'DataGridViewColumn9
        '
        Me.DataGridViewColumn9.DataPropertyName = "c_last07"
        Me.DataGridViewColumn9.HeaderText = "Last 07"
        Me.DataGridViewColumn9.Name = "DataGridViewColumn9"
        Me.DataGridViewColumn9.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn9.Width = 90
        '
        'DataGridViewColumn10
        '
        Me.DataGridViewColumn10.DataPropertyName = "c_last08"
        Me.DataGridViewColumn10.HeaderText = "Last 08"
        Me.DataGridViewColumn10.Name = "DataGridViewColumn10"
        Me.DataGridViewColumn10.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn10.Width = 90
        '
        'DataGridViewColumn11
        '
        Me.DataGridViewColumn11.DataPropertyName = "c_last09"
        Me.DataGridViewColumn11.HeaderText = "Last 09"
        Me.DataGridViewColumn11.Name = "DataGridViewColumn11"
        Me.DataGridViewColumn11.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn11.Width = 90
        '
        'DataGridViewColumn12
        '
        Me.DataGridViewColumn12.DataPropertyName = "c_last10"
        Me.DataGridViewColumn12.HeaderText = "Last 10"
        Me.DataGridViewColumn12.Name = "DataGridViewColumn12"
        Me.DataGridViewColumn12.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn12.Width = 90
        '
        'DataGridViewColumn13
        '
        Me.DataGridViewColumn13.DataPropertyName = "c_last11"
        Me.DataGridViewColumn13.HeaderText = "Last 11"
        Me.DataGridViewColumn13.Name = "DataGridViewColumn13"
        Me.DataGridViewColumn13.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn13.Width = 90
        '
        'DataGridViewColumn14
        '
        Me.DataGridViewColumn14.DataPropertyName = "c_last12"
        Me.DataGridViewColumn14.HeaderText = "Last 12"
        Me.DataGridViewColumn14.Name = "DataGridViewColumn14"
        Me.DataGridViewColumn14.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn14.Width = 90
        '
        'BusStatusBindingSource
        '
        Me.BusStatusBindingSource.DataMember = "BusStatus"
        Me.BusStatusBindingSource.DataSource = Me.GeneralDataSet
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BusStatusTableAdapter
        '
        Me.BusStatusTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BusStatusTableAdapter = Me.BusStatusTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "Business Status Accounts - Last Year"
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Location = New System.Drawing.Point(12, 298)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(100, 23)
        Me.CmdAddNewRec.TabIndex = 2
        Me.CmdAddNewRec.Text = "Add"
        Me.CmdAddNewRec.UseVisualStyleBackColor = True
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Location = New System.Drawing.Point(120, 298)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.Size = New System.Drawing.Size(100, 23)
        Me.CmdDeleteRec.TabIndex = 3
        Me.CmdDeleteRec.Text = "Delete"
        Me.CmdDeleteRec.UseVisualStyleBackColor = True
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(228, 298)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(100, 23)
        Me.CmdSaveAll.TabIndex = 4
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(336, 298)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelEdit.TabIndex = 5
        Me.CmdCancelEdit.Text = "Close"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'AdBusStatus2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 333)
        Me.Controls.Add(Me.BusStatusDataGridView)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdAddNewRec)
        Me.Controls.Add(Me.CmdDeleteRec)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "AdBusStatus2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Editer - Business Status 2"
        CType(Me.BusStatusDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents BusStatusTableAdapter As EvmeRel.GeneralDataSetTableAdapters.BusStatusTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BusStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BusStatusDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.Button
    Friend WithEvents CmdDeleteRec As System.Windows.Forms.Button
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
End Class
