<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysDisc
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
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.SysDiscBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDiscDataGridView = New System.Windows.Forms.DataGridView()
        Me.SysDiscC_C_custno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountDataGridView = New System.Windows.Forms.DataGridView()
        Me.DiscountC_C_codeid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_descrip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_disctype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_itemtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_allvendors = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DiscountC_C_vendno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_catalog1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_catalog2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_itemno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_strdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_enddate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_qty1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_disc1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_qty2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_disc2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_qty3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_disc3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_qty4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_disc4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_qty5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_disc5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountC_C_accumulate = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DiscountC_C_active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DiscountC_C_note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_ClassCode = New System.Windows.Forms.TextBox()
        Me.CmdAddClass = New System.Windows.Forms.Button()
        Me.CmdAddNewRec = New System.Windows.Forms.Button()
        Me.CmdDeleteRec = New System.Windows.Forms.Button()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.SysDiscTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SysDiscTableAdapter()
        Me.DiscountTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter()
        Me.TableAdapterManager = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.SysDiscDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysDiscBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(250, 44)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(80, 13)
        Label1.TabIndex = 0
        Label1.Text = "Class Code"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 200)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(260, 13)
        Label2.TabIndex = 1
        Label2.Text = "Discount Rules (rate as a fraction, 0.10 = 10%)"
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SysDiscBindingSource
        '
        Me.SysDiscBindingSource.DataMember = "SysDisc"
        Me.SysDiscBindingSource.DataSource = Me.CustomerDataSet
        '
        'DiscountBindingSource
        '
        Me.DiscountBindingSource.DataMember = "Discount"
        Me.DiscountBindingSource.DataSource = Me.CustomerDataSet
        '
        'SysDiscDataGridView
        '
        Me.SysDiscDataGridView.AllowUserToAddRows = False
        Me.SysDiscDataGridView.AllowUserToDeleteRows = False
        Me.SysDiscDataGridView.AutoGenerateColumns = False
        Me.SysDiscDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SysDiscDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SysDiscC_C_custno})
        Me.SysDiscDataGridView.DataSource = Me.SysDiscBindingSource
        Me.SysDiscDataGridView.MultiSelect = False
        Me.SysDiscDataGridView.ReadOnly = True
        Me.SysDiscDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SysDiscDataGridView.Location = New System.Drawing.Point(12, 40)
        Me.SysDiscDataGridView.Name = "SysDiscDataGridView"
        Me.SysDiscDataGridView.Size = New System.Drawing.Size(220, 150)
        Me.SysDiscDataGridView.TabIndex = 2
        '
        'SysDiscC_C_custno
        '
        Me.SysDiscC_C_custno.DataPropertyName = "c_custno"
        Me.SysDiscC_C_custno.HeaderText = "Discount Key"
        Me.SysDiscC_C_custno.Name = "SysDiscC_C_custno"
        Me.SysDiscC_C_custno.ReadOnly = True
        Me.SysDiscC_C_custno.Width = 150
        '
        'DiscountDataGridView
        '
        Me.DiscountDataGridView.AllowUserToAddRows = False
        Me.DiscountDataGridView.AllowUserToDeleteRows = False
        Me.DiscountDataGridView.AutoGenerateColumns = False
        Me.DiscountDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DiscountDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DiscountC_C_codeid, Me.DiscountC_C_descrip, Me.DiscountC_C_disctype, Me.DiscountC_C_itemtype, Me.DiscountC_C_allvendors, Me.DiscountC_C_vendno, Me.DiscountC_C_catalog1, Me.DiscountC_C_catalog2, Me.DiscountC_C_itemno, Me.DiscountC_C_strdate, Me.DiscountC_C_enddate, Me.DiscountC_C_qty1, Me.DiscountC_C_disc1, Me.DiscountC_C_qty2, Me.DiscountC_C_disc2, Me.DiscountC_C_qty3, Me.DiscountC_C_disc3, Me.DiscountC_C_qty4, Me.DiscountC_C_disc4, Me.DiscountC_C_qty5, Me.DiscountC_C_disc5, Me.DiscountC_C_accumulate, Me.DiscountC_C_active, Me.DiscountC_C_note})
        Me.DiscountDataGridView.DataSource = Me.DiscountBindingSource
        Me.DiscountDataGridView.MultiSelect = False
        Me.DiscountDataGridView.Location = New System.Drawing.Point(12, 216)
        Me.DiscountDataGridView.Name = "DiscountDataGridView"
        Me.DiscountDataGridView.Size = New System.Drawing.Size(960, 290)
        Me.DiscountDataGridView.TabIndex = 3
        '
        'DiscountC_C_codeid
        '
        Me.DiscountC_C_codeid.DataPropertyName = "c_codeid"
        Me.DiscountC_C_codeid.HeaderText = "Code ID"
        Me.DiscountC_C_codeid.Name = "DiscountC_C_codeid"
        Me.DiscountC_C_codeid.ReadOnly = True
        Me.DiscountC_C_codeid.Width = 80
        '
        'DiscountC_C_descrip
        '
        Me.DiscountC_C_descrip.DataPropertyName = "c_descrip"
        Me.DiscountC_C_descrip.HeaderText = "Description"
        Me.DiscountC_C_descrip.Name = "DiscountC_C_descrip"
        Me.DiscountC_C_descrip.Width = 150
        '
        'DiscountC_C_disctype
        '
        Me.DiscountC_C_disctype.DataPropertyName = "c_disctype"
        Me.DiscountC_C_disctype.HeaderText = "Disc Type"
        Me.DiscountC_C_disctype.Name = "DiscountC_C_disctype"
        Me.DiscountC_C_disctype.Width = 70
        '
        'DiscountC_C_itemtype
        '
        Me.DiscountC_C_itemtype.DataPropertyName = "c_itemtype"
        Me.DiscountC_C_itemtype.HeaderText = "Item Type"
        Me.DiscountC_C_itemtype.Name = "DiscountC_C_itemtype"
        Me.DiscountC_C_itemtype.Width = 60
        '
        'DiscountC_C_allvendors
        '
        Me.DiscountC_C_allvendors.DataPropertyName = "c_allvendors"
        Me.DiscountC_C_allvendors.HeaderText = "All Vendors"
        Me.DiscountC_C_allvendors.Name = "DiscountC_C_allvendors"
        Me.DiscountC_C_allvendors.Width = 60
        '
        'DiscountC_C_vendno
        '
        Me.DiscountC_C_vendno.DataPropertyName = "c_vendno"
        Me.DiscountC_C_vendno.HeaderText = "Vendor #"
        Me.DiscountC_C_vendno.Name = "DiscountC_C_vendno"
        Me.DiscountC_C_vendno.Width = 60
        '
        'DiscountC_C_catalog1
        '
        Me.DiscountC_C_catalog1.DataPropertyName = "c_catalog1"
        Me.DiscountC_C_catalog1.HeaderText = "Catalog 1"
        Me.DiscountC_C_catalog1.Name = "DiscountC_C_catalog1"
        Me.DiscountC_C_catalog1.Width = 60
        '
        'DiscountC_C_catalog2
        '
        Me.DiscountC_C_catalog2.DataPropertyName = "c_catalog2"
        Me.DiscountC_C_catalog2.HeaderText = "Catalog 2"
        Me.DiscountC_C_catalog2.Name = "DiscountC_C_catalog2"
        Me.DiscountC_C_catalog2.Width = 60
        '
        'DiscountC_C_itemno
        '
        Me.DiscountC_C_itemno.DataPropertyName = "c_itemno"
        Me.DiscountC_C_itemno.HeaderText = "Item #"
        Me.DiscountC_C_itemno.Name = "DiscountC_C_itemno"
        Me.DiscountC_C_itemno.Width = 90
        '
        'DiscountC_C_strdate
        '
        Me.DiscountC_C_strdate.DataPropertyName = "c_strdate"
        Me.DiscountC_C_strdate.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "d"}
        Me.DiscountC_C_strdate.HeaderText = "Start Date"
        Me.DiscountC_C_strdate.Name = "DiscountC_C_strdate"
        Me.DiscountC_C_strdate.Width = 75
        '
        'DiscountC_C_enddate
        '
        Me.DiscountC_C_enddate.DataPropertyName = "c_enddate"
        Me.DiscountC_C_enddate.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "d"}
        Me.DiscountC_C_enddate.HeaderText = "End Date"
        Me.DiscountC_C_enddate.Name = "DiscountC_C_enddate"
        Me.DiscountC_C_enddate.Width = 75
        '
        'DiscountC_C_qty1
        '
        Me.DiscountC_C_qty1.DataPropertyName = "c_qty1"
        Me.DiscountC_C_qty1.HeaderText = "Qty 1"
        Me.DiscountC_C_qty1.Name = "DiscountC_C_qty1"
        Me.DiscountC_C_qty1.Width = 45
        '
        'DiscountC_C_disc1
        '
        Me.DiscountC_C_disc1.DataPropertyName = "c_disc1"
        Me.DiscountC_C_disc1.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5"}
        Me.DiscountC_C_disc1.HeaderText = "Rate 1"
        Me.DiscountC_C_disc1.Name = "DiscountC_C_disc1"
        Me.DiscountC_C_disc1.Width = 60
        '
        'DiscountC_C_qty2
        '
        Me.DiscountC_C_qty2.DataPropertyName = "c_qty2"
        Me.DiscountC_C_qty2.HeaderText = "Qty 2"
        Me.DiscountC_C_qty2.Name = "DiscountC_C_qty2"
        Me.DiscountC_C_qty2.Width = 45
        '
        'DiscountC_C_disc2
        '
        Me.DiscountC_C_disc2.DataPropertyName = "c_disc2"
        Me.DiscountC_C_disc2.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5"}
        Me.DiscountC_C_disc2.HeaderText = "Rate 2"
        Me.DiscountC_C_disc2.Name = "DiscountC_C_disc2"
        Me.DiscountC_C_disc2.Width = 60
        '
        'DiscountC_C_qty3
        '
        Me.DiscountC_C_qty3.DataPropertyName = "c_qty3"
        Me.DiscountC_C_qty3.HeaderText = "Qty 3"
        Me.DiscountC_C_qty3.Name = "DiscountC_C_qty3"
        Me.DiscountC_C_qty3.Width = 45
        '
        'DiscountC_C_disc3
        '
        Me.DiscountC_C_disc3.DataPropertyName = "c_disc3"
        Me.DiscountC_C_disc3.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5"}
        Me.DiscountC_C_disc3.HeaderText = "Rate 3"
        Me.DiscountC_C_disc3.Name = "DiscountC_C_disc3"
        Me.DiscountC_C_disc3.Width = 60
        '
        'DiscountC_C_qty4
        '
        Me.DiscountC_C_qty4.DataPropertyName = "c_qty4"
        Me.DiscountC_C_qty4.HeaderText = "Qty 4"
        Me.DiscountC_C_qty4.Name = "DiscountC_C_qty4"
        Me.DiscountC_C_qty4.Width = 45
        '
        'DiscountC_C_disc4
        '
        Me.DiscountC_C_disc4.DataPropertyName = "c_disc4"
        Me.DiscountC_C_disc4.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5"}
        Me.DiscountC_C_disc4.HeaderText = "Rate 4"
        Me.DiscountC_C_disc4.Name = "DiscountC_C_disc4"
        Me.DiscountC_C_disc4.Width = 60
        '
        'DiscountC_C_qty5
        '
        Me.DiscountC_C_qty5.DataPropertyName = "c_qty5"
        Me.DiscountC_C_qty5.HeaderText = "Qty 5"
        Me.DiscountC_C_qty5.Name = "DiscountC_C_qty5"
        Me.DiscountC_C_qty5.Width = 45
        '
        'DiscountC_C_disc5
        '
        Me.DiscountC_C_disc5.DataPropertyName = "c_disc5"
        Me.DiscountC_C_disc5.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N5"}
        Me.DiscountC_C_disc5.HeaderText = "Rate 5"
        Me.DiscountC_C_disc5.Name = "DiscountC_C_disc5"
        Me.DiscountC_C_disc5.Width = 60
        '
        'DiscountC_C_accumulate
        '
        Me.DiscountC_C_accumulate.DataPropertyName = "c_accumulate"
        Me.DiscountC_C_accumulate.HeaderText = "Accumulate"
        Me.DiscountC_C_accumulate.Name = "DiscountC_C_accumulate"
        Me.DiscountC_C_accumulate.Width = 60
        '
        'DiscountC_C_active
        '
        Me.DiscountC_C_active.DataPropertyName = "c_active"
        Me.DiscountC_C_active.HeaderText = "Active"
        Me.DiscountC_C_active.Name = "DiscountC_C_active"
        Me.DiscountC_C_active.Width = 50
        '
        'DiscountC_C_note
        '
        Me.DiscountC_C_note.DataPropertyName = "c_note"
        Me.DiscountC_C_note.HeaderText = "Note"
        Me.DiscountC_C_note.Name = "DiscountC_C_note"
        Me.DiscountC_C_note.Width = 150
        '
        'FormHeader
        '
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(400, 20)
        Me.FormHeader.TabIndex = 4
        Me.FormHeader.Text = "Discounts"
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'm_ClassCode
        '
        Me.m_ClassCode.Location = New System.Drawing.Point(315, 41)
        Me.m_ClassCode.Name = "m_ClassCode"
        Me.m_ClassCode.Size = New System.Drawing.Size(40, 20)
        Me.m_ClassCode.TabIndex = 5
        Me.m_ClassCode.MaxLength = 2
        '
        'CmdAddClass
        '
        Me.CmdAddClass.Location = New System.Drawing.Point(365, 39)
        Me.CmdAddClass.Name = "CmdAddClass"
        Me.CmdAddClass.Size = New System.Drawing.Size(95, 23)
        Me.CmdAddClass.TabIndex = 6
        Me.CmdAddClass.Text = "New Class"
        Me.CmdAddClass.UseVisualStyleBackColor = True
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Location = New System.Drawing.Point(12, 520)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(95, 23)
        Me.CmdAddNewRec.TabIndex = 7
        Me.CmdAddNewRec.Text = "New Rule"
        Me.CmdAddNewRec.UseVisualStyleBackColor = True
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Location = New System.Drawing.Point(113, 520)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.Size = New System.Drawing.Size(95, 23)
        Me.CmdDeleteRec.TabIndex = 8
        Me.CmdDeleteRec.Text = "Delete Rule"
        Me.CmdDeleteRec.UseVisualStyleBackColor = True
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(796, 520)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(85, 23)
        Me.CmdSaveAll.TabIndex = 9
        Me.CmdSaveAll.Text = "Save"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(887, 520)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdCancelEdit.TabIndex = 10
        Me.CmdCancelEdit.Text = "Exit"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'SysDiscTableAdapter
        '
        Me.SysDiscTableAdapter.ClearBeforeFill = True
        '
        'DiscountTableAdapter
        '
        Me.DiscountTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Nothing
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Me.DiscountTableAdapter
        Me.TableAdapterManager.HistoryTableAdapter = Nothing
        Me.TableAdapterManager.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager.ShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager.SysDiscTableAdapter = Me.SysDiscTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SysDisc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdDeleteRec)
        Me.Controls.Add(Me.CmdAddNewRec)
        Me.Controls.Add(Me.CmdAddClass)
        Me.Controls.Add(Me.m_ClassCode)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.DiscountDataGridView)
        Me.Controls.Add(Me.SysDiscDataGridView)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SysDisc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Discounts"
        CType(Me.SysDiscDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysDiscBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents SysDiscBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysDiscDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SysDiscC_C_custno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DiscountC_C_codeid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_descrip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_disctype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_itemtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_allvendors As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DiscountC_C_vendno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_catalog1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_catalog2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_itemno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_strdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_enddate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_qty1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_disc1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_qty2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_disc2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_qty3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_disc3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_qty4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_disc4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_qty5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_disc5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountC_C_accumulate As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DiscountC_C_active As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DiscountC_C_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_ClassCode As System.Windows.Forms.TextBox
    Friend WithEvents CmdAddClass As System.Windows.Forms.Button
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.Button
    Friend WithEvents CmdDeleteRec As System.Windows.Forms.Button
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents SysDiscTableAdapter As EvmeRel.CustomerDataSetTableAdapters.SysDiscTableAdapter
    Friend WithEvents DiscountTableAdapter As EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
End Class
