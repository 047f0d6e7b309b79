<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MnuOptions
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
        Dim StatusLabel1 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MnuOptions))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.MnuOptionsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MnuOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.MnuOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.MnuOptionsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.SetHeader = New System.Windows.Forms.Label()
        StatusLabel1 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.MnuOptionsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MnuOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusLabel1
        '
        StatusLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        StatusLabel1.Location = New System.Drawing.Point(354, 607)
        StatusLabel1.Name = "Label7"
        StatusLabel1.Size = New System.Drawing.Size(375, 4)
        StatusLabel1.TabIndex = 252
        '
        'Label6
        '
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label6.Location = New System.Drawing.Point(22, 24)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(485, 4)
        Label6.TabIndex = 251
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(348, 586)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Settings....."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(652, 582)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 6
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Enabled = False
        Me.CmdApply.Location = New System.Drawing.Point(574, 582)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 5
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'MnuOptionsDataGridView
        '
        Me.MnuOptionsDataGridView.AllowUserToAddRows = False
        Me.MnuOptionsDataGridView.AllowUserToDeleteRows = False
        Me.MnuOptionsDataGridView.AllowUserToResizeColumns = False
        Me.MnuOptionsDataGridView.AllowUserToResizeRows = False
        Me.MnuOptionsDataGridView.AutoGenerateColumns = False
        Me.MnuOptionsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.MnuOptionsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MnuOptionsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn3})
        Me.MnuOptionsDataGridView.DataSource = Me.MnuOptionsBindingSource
        Me.MnuOptionsDataGridView.Location = New System.Drawing.Point(4, 71)
        Me.MnuOptionsDataGridView.Name = "MnuOptionsDataGridView"
        Me.MnuOptionsDataGridView.RowHeadersWidth = 10
        Me.MnuOptionsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.MnuOptionsDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MnuOptionsDataGridView.Size = New System.Drawing.Size(725, 509)
        Me.MnuOptionsDataGridView.StandardTab = True
        Me.MnuOptionsDataGridView.TabIndex = 0
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_selected"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "On"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCheckBoxColumn1.Width = 25
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_option"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Option"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 245
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_note"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Note"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 400
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_storeid"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 25
        '
        'MnuOptionsBindingSource
        '
        Me.MnuOptionsBindingSource.DataMember = "MnuOptions"
        Me.MnuOptionsBindingSource.DataSource = Me.SystemDataSet
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(171, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "System Access Options"
        '
        'MnuOptionsTableAdapter
        '
        Me.MnuOptionsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManager.LookUp1TableAdapter = Nothing
        Me.TableAdapterManager.LookUp2TableAdapter = Nothing
        Me.TableAdapterManager.MnuOptionsTableAdapter = Me.MnuOptionsTableAdapter
        Me.TableAdapterManager.SalesCallTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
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
        'SetHeader
        '
        Me.SetHeader.AutoSize = True
        Me.SetHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHeader.Location = New System.Drawing.Point(7, 42)
        Me.SetHeader.Name = "SetHeader"
        Me.SetHeader.Size = New System.Drawing.Size(121, 17)
        Me.SetHeader.TabIndex = 32
        Me.SetHeader.Text = "Current Record...."
        '
        'MnuOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 614)
        Me.Controls.Add(StatusLabel1)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.SetHeader)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.MnuOptionsDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(750, 650)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(750, 650)
        Me.Name = "MnuOptions"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Security"
        CType(Me.MnuOptionsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MnuOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents CmdCancelEdit As Button
    Friend WithEvents CmdApply As Button
    Friend WithEvents FormHeader As Label
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents MnuOptionsBindingSource As BindingSource
    Friend WithEvents MnuOptionsTableAdapter As SystemDataSetTableAdapters.MnuOptionsTableAdapter
    Friend WithEvents TableAdapterManager As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MnuOptionsDataGridView As DataGridView
    Friend WithEvents SetHeader As Label
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
End Class
