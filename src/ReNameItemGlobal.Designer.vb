<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReNameItemGlobal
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReNameItemGlobal))
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.m_GetChrRemoved = New System.Windows.Forms.TextBox()
        Me.m_Working = New System.Windows.Forms.Label()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New InventoryDataSet()
        Me.C_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.C_typeTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.DetailsTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter()
        Me.AdjustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BomKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsBindingSourcePO = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.LostSalesTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LostSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New CustomerDataSet()
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.SubInvtListDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_GetChrAdded = New System.Windows.Forms.TextBox()
        Me.m_ItemNoResult = New System.Windows.Forms.TextBox()
        Me.C_itemnoTextBoxSubList = New System.Windows.Forms.TextBox()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSourcePO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(13, 125)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(74, 15)
        Label2.TabIndex = 266
        Label2.Text = "Process...."
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(23, 59)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(200, 15)
        Label6.TabIndex = 264
        Label6.Text = "Enter Characters To Be REMOVED:"
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(28, 31)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(550, 4)
        Label19.TabIndex = 269
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(182, 461)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(495, 120)
        Label3.TabIndex = 278
        Label3.Text = resources.GetString("Label3.Text")
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(320, 124)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(201, 15)
        Label4.TabIndex = 279
        Label4.Text = "Items That Will Be Renamed..."
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(40, 85)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(181, 15)
        Label1.TabIndex = 282
        Label1.Text = "Enter Characters To Be ADDED:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(383, 50)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(175, 15)
        Label5.TabIndex = 284
        Label5.Text = "Result As From Item List..."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(326, 423)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(87, 27)
        Me.CmdCancelEdit.TabIndex = 3
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(235, 423)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(87, 27)
        Me.CmdApply.TabIndex = 2
        Me.CmdApply.Text = "Rename"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(24, 10)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(9, 142)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(308, 244)
        Me.ListBox1.TabIndex = 265
        Me.ListBox1.TabStop = False
        '
        'm_GetChrRemoved
        '
        Me.m_GetChrRemoved.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_GetChrRemoved.Location = New System.Drawing.Point(224, 57)
        Me.m_GetChrRemoved.MaxLength = 5
        Me.m_GetChrRemoved.Name = "m_GetChrRemoved"
        Me.m_GetChrRemoved.Size = New System.Drawing.Size(75, 21)
        Me.m_GetChrRemoved.TabIndex = 0
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(10, 423)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(72, 17)
        Me.m_Working.TabIndex = 268
        Me.m_Working.Text = "Working..."
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(259, 113)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(10, 21)
        Me.C_keyidTextBox.TabIndex = 271
        Me.C_keyidTextBox.TabStop = False
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_itemnoTextBox
        '
        Me.C_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True))
        Me.C_itemnoTextBox.Location = New System.Drawing.Point(270, 113)
        Me.C_itemnoTextBox.Name = "C_itemnoTextBox"
        Me.C_itemnoTextBox.ReadOnly = True
        Me.C_itemnoTextBox.Size = New System.Drawing.Size(10, 21)
        Me.C_itemnoTextBox.TabIndex = 272
        Me.C_itemnoTextBox.TabStop = False
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True))
        Me.C_descripTextBox.Location = New System.Drawing.Point(286, 114)
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.ReadOnly = True
        Me.C_descripTextBox.Size = New System.Drawing.Size(10, 21)
        Me.C_descripTextBox.TabIndex = 273
        Me.C_descripTextBox.TabStop = False
        '
        'C_typeTextBox
        '
        Me.C_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True))
        Me.C_typeTextBox.Location = New System.Drawing.Point(307, 115)
        Me.C_typeTextBox.Name = "C_typeTextBox"
        Me.C_typeTextBox.ReadOnly = True
        Me.C_typeTextBox.Size = New System.Drawing.Size(10, 21)
        Me.C_typeTextBox.TabIndex = 277
        Me.C_typeTextBox.TabStop = False
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Me.AdjustTableAdapter
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Me.BomKitTableAdapter
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Me.DetailsTableAdapterPO
        Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInvt.poShipToTableAdapter = Nothing
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'AdjustTableAdapter
        '
        Me.AdjustTableAdapter.ClearBeforeFill = True
        '
        'BomKitTableAdapter
        '
        Me.BomKitTableAdapter.ClearBeforeFill = True
        '
        'DetailsTableAdapterPO
        '
        Me.DetailsTableAdapterPO.ClearBeforeFill = True
        '
        'AdjustBindingSource
        '
        Me.AdjustBindingSource.DataMember = "Adjust"
        Me.AdjustBindingSource.DataSource = Me.InventoryDataSet
        '
        'BomKitBindingSource
        '
        Me.BomKitBindingSource.DataMember = "BomKit"
        Me.BomKitBindingSource.DataSource = Me.InventoryDataSet
        '
        'DetailsBindingSourcePO
        '
        Me.DetailsBindingSourcePO.DataMember = "Details"
        Me.DetailsBindingSourcePO.DataSource = Me.InventoryDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrd
        '
        Me.TableAdapterManagerOrd.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrd.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrd.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrd.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrd.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.InvoiceTableAdapter = Nothing
        Me.TableAdapterManagerOrd.LostSalesTableAdapter = Me.LostSalesTableAdapter
        Me.TableAdapterManagerOrd.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrd.WDOmasterTableAdapter = Nothing
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'LostSalesTableAdapter
        '
        Me.LostSalesTableAdapter.ClearBeforeFill = True
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'LostSalesBindingSource
        '
        Me.LostSalesBindingSource.DataMember = "LostSales"
        Me.LostSalesBindingSource.DataSource = Me.OrdersDataSet
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DiscountBindingSource
        '
        Me.DiscountBindingSource.DataMember = "Discount"
        Me.DiscountBindingSource.DataSource = Me.CustomerDataSet
        '
        'DiscountTableAdapter
        '
        Me.DiscountTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Nothing
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Me.DiscountTableAdapter
        Me.TableAdapterManagerCust.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SubInvtListBindingSource
        '
        Me.SubInvtListBindingSource.DataMember = "SubInvtList"
        Me.SubInvtListBindingSource.DataSource = Me.InventoryDataSet
        '
        'SubInvtListTableAdapter
        '
        Me.SubInvtListTableAdapter.ClearBeforeFill = True
        '
        'SubInvtListDataGridView
        '
        Me.SubInvtListDataGridView.AllowUserToAddRows = False
        Me.SubInvtListDataGridView.AllowUserToDeleteRows = False
        Me.SubInvtListDataGridView.AllowUserToResizeColumns = False
        Me.SubInvtListDataGridView.AllowUserToResizeRows = False
        Me.SubInvtListDataGridView.AutoGenerateColumns = False
        Me.SubInvtListDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.SubInvtListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SubInvtListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn14})
        Me.SubInvtListDataGridView.DataSource = Me.SubInvtListBindingSource
        Me.SubInvtListDataGridView.Location = New System.Drawing.Point(319, 143)
        Me.SubInvtListDataGridView.Name = "SubInvtListDataGridView"
        Me.SubInvtListDataGridView.ReadOnly = True
        Me.SubInvtListDataGridView.RowHeadersWidth = 20
        Me.SubInvtListDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SubInvtListDataGridView.Size = New System.Drawing.Size(360, 244)
        Me.SubInvtListDataGridView.TabIndex = 278
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ItemNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 125
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn2.HeaderText = "c_warehouse"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_vpartno"
        Me.DataGridViewTextBoxColumn5.HeaderText = "c_vpartno"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_auxitemno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_auxitemno"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_location"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_location"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_iwidth"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_iwidth"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_type"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_type"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn10.HeaderText = "c_vendno"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_catalog"
        Me.DataGridViewTextBoxColumn11.HeaderText = "c_catalog"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_active"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_spare1"
        Me.DataGridViewTextBoxColumn12.HeaderText = "c_spare1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_spare2"
        Me.DataGridViewTextBoxColumn13.HeaderText = "c_spare2"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_spare3"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "c_spare3"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_spare4"
        Me.DataGridViewTextBoxColumn14.HeaderText = "c_spare4"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.SubInvtListBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(684, 25)
        Me.BaseBindingNavigator.TabIndex = 280
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveFirstRec.Image = CType(resources.GetObject("CmdMoveFirstRec.Image"), System.Drawing.Image)
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveFirstRec.Text = "Move first"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMovePrvRec.Image = CType(resources.GetObject("CmdMovePrvRec.Image"), System.Drawing.Image)
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.RightToLeftAutoMirrorImage = True
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMovePrvRec.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveNextRec.Image = CType(resources.GetObject("CmdMoveNextRec.Image"), System.Drawing.Image)
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveNextRec.Text = "Move next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveLastRec.Image = CType(resources.GetObject("CmdMoveLastRec.Image"), System.Drawing.Image)
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveLastRec.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'm_GetChrAdded
        '
        Me.m_GetChrAdded.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_GetChrAdded.Location = New System.Drawing.Point(224, 81)
        Me.m_GetChrAdded.MaxLength = 5
        Me.m_GetChrAdded.Name = "m_GetChrAdded"
        Me.m_GetChrAdded.Size = New System.Drawing.Size(75, 21)
        Me.m_GetChrAdded.TabIndex = 1
        '
        'm_ItemNoResult
        '
        Me.m_ItemNoResult.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_ItemNoResult.Location = New System.Drawing.Point(432, 68)
        Me.m_ItemNoResult.MaxLength = 15
        Me.m_ItemNoResult.Name = "m_ItemNoResult"
        Me.m_ItemNoResult.ReadOnly = True
        Me.m_ItemNoResult.Size = New System.Drawing.Size(120, 21)
        Me.m_ItemNoResult.TabIndex = 283
        Me.m_ItemNoResult.TabStop = False
        '
        'C_itemnoTextBoxSubList
        '
        Me.C_itemnoTextBoxSubList.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SubInvtListBindingSource, "c_itemno", True))
        Me.C_itemnoTextBoxSubList.Location = New System.Drawing.Point(432, 92)
        Me.C_itemnoTextBoxSubList.Name = "C_itemnoTextBoxSubList"
        Me.C_itemnoTextBoxSubList.ReadOnly = True
        Me.C_itemnoTextBoxSubList.Size = New System.Drawing.Size(120, 21)
        Me.C_itemnoTextBoxSubList.TabIndex = 285
        Me.C_itemnoTextBoxSubList.TabStop = False
        '
        'ReNameItemGlobal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(684, 614)
        Me.Controls.Add(Me.C_itemnoTextBoxSubList)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.m_ItemNoResult)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_GetChrAdded)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.SubInvtListDataGridView)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.C_typeTextBox)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.C_itemnoTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_GetChrRemoved)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(700, 650)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 650)
        Me.Name = "ReNameItemGlobal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Global Rename Item Utility"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSourcePO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents m_GetChrRemoved As System.Windows.Forms.TextBox
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents InventoryDataSet As InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_itemnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_descripTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents TableAdapterManagerOrd As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents DetailKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LostSalesTableAdapter As EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter
    Friend WithEvents LostSalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdjustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdjustTableAdapter As EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter
    Friend WithEvents BomKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BomKitTableAdapter As EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter
    Friend WithEvents DetailsBindingSourcePO As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapterPO As EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents DiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DiscountTableAdapter As EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubInvtListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubInvtListTableAdapter As EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter
    Friend WithEvents SubInvtListDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CmdMoveFirstRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMovePrvRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMoveLastRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_GetChrAdded As System.Windows.Forms.TextBox
    Friend WithEvents m_ItemNoResult As System.Windows.Forms.TextBox
    Friend WithEvents C_itemnoTextBoxSubList As System.Windows.Forms.TextBox
End Class
