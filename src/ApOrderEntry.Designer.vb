<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApOrderEntry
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
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.ApMasterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter()
        Me.ApDetailsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter()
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
        Me.m_VendNo = New System.Windows.Forms.TextBox()
        Me.m_VendNoLabel = New System.Windows.Forms.Label()
        Me.m_Company = New System.Windows.Forms.TextBox()
        Me.m_CompanyLabel = New System.Windows.Forms.Label()
        Me.m_InvNo = New System.Windows.Forms.TextBox()
        Me.m_InvNoLabel = New System.Windows.Forms.Label()
        Me.m_InvDate = New System.Windows.Forms.DateTimePicker()
        Me.m_InvDateLabel = New System.Windows.Forms.Label()
        Me.m_Amount = New System.Windows.Forms.TextBox()
        Me.m_AmountLabel = New System.Windows.Forms.Label()
        Me.m_GLAcctNo = New System.Windows.Forms.TextBox()
        Me.m_GLAcctNoLabel = New System.Windows.Forms.Label()
        Me.m_PoNum = New System.Windows.Forms.TextBox()
        Me.m_PoNumLabel = New System.Windows.Forms.Label()
        Me.m_Comment = New System.Windows.Forms.TextBox()
        Me.m_CommentLabel = New System.Windows.Forms.Label()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        CType(Me.ApMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ApMasterDataGridView.ReadOnly = True
        Me.ApMasterDataGridView.RowHeadersWidth = 20
        Me.ApMasterDataGridView.Size = New System.Drawing.Size(876, 200)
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
        Me.DataGridViewColumn10.ReadOnly = True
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
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApMasterTableAdapter
        '
        Me.ApMasterTableAdapter.ClearBeforeFill = True
        '
        'ApDetailsTableAdapter
        '
        Me.ApDetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.apMasterTableAdapter = Me.ApMasterTableAdapter
        Me.TableAdapterManager.apDetailsTableAdapter = Me.ApDetailsTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "Payables - Enter Vendor Invoices"
        '
        'm_VendNoLabel
        '
        Me.m_VendNoLabel.AutoSize = True
        Me.m_VendNoLabel.Location = New System.Drawing.Point(12, 245)
        Me.m_VendNoLabel.Name = "m_VendNoLabel"
        Me.m_VendNoLabel.Text = "Vendor No"
        '
        'm_VendNo
        '
        Me.m_VendNo.Location = New System.Drawing.Point(127, 242)
        Me.m_VendNo.Name = "m_VendNo"
        Me.m_VendNo.Size = New System.Drawing.Size(150, 20)
        Me.m_VendNo.MaxLength = 6
        Me.m_VendNo.TabIndex = 2
        '
        'm_CompanyLabel
        '
        Me.m_CompanyLabel.AutoSize = True
        Me.m_CompanyLabel.Location = New System.Drawing.Point(392, 245)
        Me.m_CompanyLabel.Name = "m_CompanyLabel"
        Me.m_CompanyLabel.Text = "Company"
        '
        'm_Company
        '
        Me.m_Company.Location = New System.Drawing.Point(507, 242)
        Me.m_Company.Name = "m_Company"
        Me.m_Company.Size = New System.Drawing.Size(240, 20)
        Me.m_Company.TabIndex = 3
        '
        'm_InvNoLabel
        '
        Me.m_InvNoLabel.AutoSize = True
        Me.m_InvNoLabel.Location = New System.Drawing.Point(12, 273)
        Me.m_InvNoLabel.Name = "m_InvNoLabel"
        Me.m_InvNoLabel.Text = "Invoice No"
        '
        'm_InvNo
        '
        Me.m_InvNo.Location = New System.Drawing.Point(127, 270)
        Me.m_InvNo.Name = "m_InvNo"
        Me.m_InvNo.Size = New System.Drawing.Size(150, 20)
        Me.m_InvNo.MaxLength = 20
        Me.m_InvNo.TabIndex = 4
        '
        'm_InvDateLabel
        '
        Me.m_InvDateLabel.AutoSize = True
        Me.m_InvDateLabel.Location = New System.Drawing.Point(392, 273)
        Me.m_InvDateLabel.Name = "m_InvDateLabel"
        Me.m_InvDateLabel.Text = "Date"
        '
        'm_InvDate
        '
        Me.m_InvDate.Location = New System.Drawing.Point(507, 270)
        Me.m_InvDate.Name = "m_InvDate"
        Me.m_InvDate.Size = New System.Drawing.Size(150, 20)
        Me.m_InvDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.m_InvDate.TabIndex = 5
        '
        'm_AmountLabel
        '
        Me.m_AmountLabel.AutoSize = True
        Me.m_AmountLabel.Location = New System.Drawing.Point(12, 301)
        Me.m_AmountLabel.Name = "m_AmountLabel"
        Me.m_AmountLabel.Text = "Amount"
        '
        'm_Amount
        '
        Me.m_Amount.Location = New System.Drawing.Point(127, 298)
        Me.m_Amount.Name = "m_Amount"
        Me.m_Amount.Size = New System.Drawing.Size(150, 20)
        Me.m_Amount.TabIndex = 6
        '
        'm_GLAcctNoLabel
        '
        Me.m_GLAcctNoLabel.AutoSize = True
        Me.m_GLAcctNoLabel.Location = New System.Drawing.Point(392, 301)
        Me.m_GLAcctNoLabel.Name = "m_GLAcctNoLabel"
        Me.m_GLAcctNoLabel.Text = "GL Account"
        '
        'm_GLAcctNo
        '
        Me.m_GLAcctNo.Location = New System.Drawing.Point(507, 298)
        Me.m_GLAcctNo.Name = "m_GLAcctNo"
        Me.m_GLAcctNo.Size = New System.Drawing.Size(150, 20)
        Me.m_GLAcctNo.MaxLength = 20
        Me.m_GLAcctNo.TabIndex = 7
        '
        'm_PoNumLabel
        '
        Me.m_PoNumLabel.AutoSize = True
        Me.m_PoNumLabel.Location = New System.Drawing.Point(12, 329)
        Me.m_PoNumLabel.Name = "m_PoNumLabel"
        Me.m_PoNumLabel.Text = "Reference / PO"
        '
        'm_PoNum
        '
        Me.m_PoNum.Location = New System.Drawing.Point(127, 326)
        Me.m_PoNum.Name = "m_PoNum"
        Me.m_PoNum.Size = New System.Drawing.Size(150, 20)
        Me.m_PoNum.MaxLength = 20
        Me.m_PoNum.TabIndex = 8
        '
        'm_CommentLabel
        '
        Me.m_CommentLabel.AutoSize = True
        Me.m_CommentLabel.Location = New System.Drawing.Point(392, 329)
        Me.m_CommentLabel.Name = "m_CommentLabel"
        Me.m_CommentLabel.Text = "Comment"
        '
        'm_Comment
        '
        Me.m_Comment.Location = New System.Drawing.Point(507, 326)
        Me.m_Comment.Name = "m_Comment"
        Me.m_Comment.Size = New System.Drawing.Size(240, 20)
        Me.m_Comment.MaxLength = 65
        Me.m_Comment.TabIndex = 9
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(12, 360)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(100, 23)
        Me.CmdSaveAll.TabIndex = 10
        Me.CmdSaveAll.Text = "Save"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(120, 360)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelEdit.TabIndex = 11
        Me.CmdCancelEdit.Text = "Close"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'ApOrderEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 395)
        Me.Controls.Add(Me.ApMasterDataGridView)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_VendNo)
        Me.Controls.Add(Me.m_VendNoLabel)
        Me.Controls.Add(Me.m_Company)
        Me.Controls.Add(Me.m_CompanyLabel)
        Me.Controls.Add(Me.m_InvNo)
        Me.Controls.Add(Me.m_InvNoLabel)
        Me.Controls.Add(Me.m_InvDate)
        Me.Controls.Add(Me.m_InvDateLabel)
        Me.Controls.Add(Me.m_Amount)
        Me.Controls.Add(Me.m_AmountLabel)
        Me.Controls.Add(Me.m_GLAcctNo)
        Me.Controls.Add(Me.m_GLAcctNoLabel)
        Me.Controls.Add(Me.m_PoNum)
        Me.Controls.Add(Me.m_PoNumLabel)
        Me.Controls.Add(Me.m_Comment)
        Me.Controls.Add(Me.m_CommentLabel)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ApOrderEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payables"
        CType(Me.ApMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents ApMasterTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter
    Friend WithEvents ApDetailsTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VendorTableAdapter As EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter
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
    Friend WithEvents m_VendNo As System.Windows.Forms.TextBox
    Friend WithEvents m_VendNoLabel As System.Windows.Forms.Label
    Friend WithEvents m_Company As System.Windows.Forms.TextBox
    Friend WithEvents m_CompanyLabel As System.Windows.Forms.Label
    Friend WithEvents m_InvNo As System.Windows.Forms.TextBox
    Friend WithEvents m_InvNoLabel As System.Windows.Forms.Label
    Friend WithEvents m_InvDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_InvDateLabel As System.Windows.Forms.Label
    Friend WithEvents m_Amount As System.Windows.Forms.TextBox
    Friend WithEvents m_AmountLabel As System.Windows.Forms.Label
    Friend WithEvents m_GLAcctNo As System.Windows.Forms.TextBox
    Friend WithEvents m_GLAcctNoLabel As System.Windows.Forms.Label
    Friend WithEvents m_PoNum As System.Windows.Forms.TextBox
    Friend WithEvents m_PoNumLabel As System.Windows.Forms.Label
    Friend WithEvents m_Comment As System.Windows.Forms.TextBox
    Friend WithEvents m_CommentLabel As System.Windows.Forms.Label
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
End Class
