<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReNameItem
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReNameItem))
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_RunningTotText = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.m_GetNextSearch = New System.Windows.Forms.Button()
        Me.m_GetNextPanelOrdNo = New System.Windows.Forms.TextBox()
        Me.m_Working = New System.Windows.Forms.Label()
        Me.m_CurtItemNo = New System.Windows.Forms.TextBox()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.C_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.m_CurtDescript = New System.Windows.Forms.TextBox()
        Me.m_GoodNumberLabel = New System.Windows.Forms.Label()
        Me.C_typeTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.DetailsTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter()
        Me.AdjustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BomKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsBindingSourcePO = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.LostSalesTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LostSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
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
        Label6.Location = New System.Drawing.Point(23, 83)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(142, 15)
        Label6.TabIndex = 264
        Label6.Text = "Enter New Item Number:"
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(28, 31)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(550, 4)
        Label19.TabIndex = 269
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(24, 52)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(145, 15)
        Label1.TabIndex = 275
        Label1.Text = "Current Item To Rename:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(234, 461)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(289, 120)
        Label3.TabIndex = 278
        Label3.Text = resources.GetString("Label3.Text")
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
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.CountItem = Nothing
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Nothing
        Me.BaseBindingNavigator.MoveLastItem = Nothing
        Me.BaseBindingNavigator.MoveNextItem = Nothing
        Me.BaseBindingNavigator.MovePreviousItem = Nothing
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Nothing
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(609, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(68, 22)
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.ToolTipText = "Save all changes back to Data Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'm_RunningTotText
        '
        Me.m_RunningTotText.AutoSize = True
        Me.m_RunningTotText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_RunningTotText.Location = New System.Drawing.Point(81, 391)
        Me.m_RunningTotText.Name = "m_RunningTotText"
        Me.m_RunningTotText.Size = New System.Drawing.Size(90, 15)
        Me.m_RunningTotText.TabIndex = 267
        Me.m_RunningTotText.Text = "Total Labels:"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(9, 142)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(400, 244)
        Me.ListBox1.TabIndex = 265
        Me.ListBox1.TabStop = False
        '
        'm_GetNextSearch
        '
        Me.m_GetNextSearch.Location = New System.Drawing.Point(196, 110)
        Me.m_GetNextSearch.Name = "m_GetNextSearch"
        Me.m_GetNextSearch.Size = New System.Drawing.Size(60, 27)
        Me.m_GetNextSearch.TabIndex = 1
        Me.m_GetNextSearch.Text = "Search"
        Me.m_GetNextSearch.UseVisualStyleBackColor = True
        '
        'm_GetNextPanelOrdNo
        '
        Me.m_GetNextPanelOrdNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_GetNextPanelOrdNo.Location = New System.Drawing.Point(170, 81)
        Me.m_GetNextPanelOrdNo.MaxLength = 15
        Me.m_GetNextPanelOrdNo.Name = "m_GetNextPanelOrdNo"
        Me.m_GetNextPanelOrdNo.Size = New System.Drawing.Size(120, 21)
        Me.m_GetNextPanelOrdNo.TabIndex = 0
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
        'm_CurtItemNo
        '
        Me.m_CurtItemNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CurtItemNo.Location = New System.Drawing.Point(171, 49)
        Me.m_CurtItemNo.MaxLength = 15
        Me.m_CurtItemNo.Name = "m_CurtItemNo"
        Me.m_CurtItemNo.ReadOnly = True
        Me.m_CurtItemNo.Size = New System.Drawing.Size(120, 21)
        Me.m_CurtItemNo.TabIndex = 270
        Me.m_CurtItemNo.TabStop = False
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
        'm_CurtDescript
        '
        Me.m_CurtDescript.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CurtDescript.Location = New System.Drawing.Point(300, 49)
        Me.m_CurtDescript.MaxLength = 15
        Me.m_CurtDescript.Name = "m_CurtDescript"
        Me.m_CurtDescript.ReadOnly = True
        Me.m_CurtDescript.Size = New System.Drawing.Size(250, 21)
        Me.m_CurtDescript.TabIndex = 274
        Me.m_CurtDescript.TabStop = False
        '
        'm_GoodNumberLabel
        '
        Me.m_GoodNumberLabel.AutoSize = True
        Me.m_GoodNumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_GoodNumberLabel.Location = New System.Drawing.Point(299, 83)
        Me.m_GoodNumberLabel.Name = "m_GoodNumberLabel"
        Me.m_GoodNumberLabel.Size = New System.Drawing.Size(269, 15)
        Me.m_GoodNumberLabel.TabIndex = 276
        Me.m_GoodNumberLabel.Text = "Good Item Number, Press Rename to Process..."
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
        'ReNameItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(609, 614)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.C_typeTextBox)
        Me.Controls.Add(Me.m_GoodNumberLabel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_CurtDescript)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.C_itemnoTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.m_CurtItemNo)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.m_RunningTotText)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.m_GetNextSearch)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_GetNextPanelOrdNo)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(625, 650)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(625, 650)
        Me.Name = "ReNameItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Item Utility"
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_RunningTotText As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents m_GetNextSearch As System.Windows.Forms.Button
    Friend WithEvents m_GetNextPanelOrdNo As System.Windows.Forms.TextBox
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents m_CurtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents InventoryDataSet As InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_itemnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_descripTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_CurtDescript As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents TableAdapterManagerOrd As OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DetailKitTableAdapter As OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents DetailKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LostSalesTableAdapter As OrdersDataSetTableAdapters.LostSalesTableAdapter
    Friend WithEvents LostSalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdjustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdjustTableAdapter As InventoryDataSetTableAdapters.AdjustTableAdapter
    Friend WithEvents BomKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BomKitTableAdapter As InventoryDataSetTableAdapters.BomKitTableAdapter
    Friend WithEvents DetailsBindingSourcePO As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapterPO As InventoryDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents DiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DiscountTableAdapter As CustomerDataSetTableAdapters.DiscountTableAdapter
    Friend WithEvents TableAdapterManagerCust As CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_GoodNumberLabel As Label
    Friend WithEvents C_typeTextBox As TextBox
End Class
