Partial Class PurgeHist
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label47 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PurgeHist))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdReset = New System.Windows.Forms.Button()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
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
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.TableAdapterManagerOrders = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.DistributionTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.m_TotCnt = New System.Windows.Forms.TextBox()
        Me.m_TotPro = New System.Windows.Forms.TextBox()
        Me.m_TotUpd = New System.Windows.Forms.TextBox()
        Me.m_Working = New System.Windows.Forms.Label()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.DetailsTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter()
        Me.MasterTableAdapterPO = New EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter()
        Me.BomKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterBindingSourcePO = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsBindingSourcePO = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_DelCnt1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.m_DelCnt2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.m_DelCnt3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.m_DelCnt4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.m_DelCnt5 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.m_Working1 = New System.Windows.Forms.Label()
        Me.m_Working2 = New System.Windows.Forms.Label()
        Me.m_Working4 = New System.Windows.Forms.Label()
        Me.m_Working3 = New System.Windows.Forms.Label()
        Me.m_Working5 = New System.Windows.Forms.Label()
        Me.m_Working6 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.m_DelCnt6 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.m_Working13 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.m_DelCnt13 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.m_Working12 = New System.Windows.Forms.Label()
        Me.m_Working11 = New System.Windows.Forms.Label()
        Me.m_Working10 = New System.Windows.Forms.Label()
        Me.m_Working9 = New System.Windows.Forms.Label()
        Me.m_Working8 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.m_DelCnt12 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.m_DelCnt11 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.m_DelCnt10 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.m_DelCnt9 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.m_DelCnt8 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.CreditCardTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter()
        Me.DiscountTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter()
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.SysDiscTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SysDiscTableAdapter()
        Me.CreditCardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysDiscBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_Working14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.m_DelCnt14 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.m_Working7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.m_DelCnt7 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdjustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_Working15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.m_DelCnt15 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.m_Working7a = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.m_DelCnt7a = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.m_CheckDel12 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel11 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel10 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel9 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel8 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel7 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel6 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel5 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel4 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel3 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel2 = New System.Windows.Forms.CheckBox()
        Me.m_CheckDel1 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.m_PurgeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.ApMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApMasterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter()
        Me.TableAdapterManagerAP = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.ApDetailsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter()
        Me.ApDistributionTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apDistributionTableAdapter()
        Me.ApRegisterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apRegisterTableAdapter()
        Me.JournalTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter()
        Me.TrackOrderTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.TrackOrderTableAdapter()
        Me.ApRegisterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApDistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrackOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PoShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PoShipToTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.poShipToTableAdapter()
        Label47 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSourcePO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSourcePO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditCardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysDiscBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApRegisterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApDistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label47
        '
        Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label47.Location = New System.Drawing.Point(327, 23)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(2, 399)
        Label47.TabIndex = 277
        '
        'Label46
        '
        Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label46.Location = New System.Drawing.Point(8, 271)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(625, 2)
        Label46.TabIndex = 276
        '
        'Label45
        '
        Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label45.Location = New System.Drawing.Point(8, 320)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(625, 2)
        Label45.TabIndex = 275
        '
        'Label44
        '
        Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label44.Location = New System.Drawing.Point(8, 370)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(625, 2)
        Label44.TabIndex = 274
        '
        'Label43
        '
        Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label43.Location = New System.Drawing.Point(8, 420)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(625, 2)
        Label43.TabIndex = 273
        '
        'Label42
        '
        Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label42.Location = New System.Drawing.Point(8, 224)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(625, 2)
        Label42.TabIndex = 272
        '
        'Label41
        '
        Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label41.Location = New System.Drawing.Point(8, 175)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(625, 2)
        Label41.TabIndex = 271
        '
        'Label40
        '
        Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label40.Location = New System.Drawing.Point(8, 125)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(625, 2)
        Label40.TabIndex = 270
        '
        'Label29
        '
        Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label29.Location = New System.Drawing.Point(8, 75)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(625, 2)
        Label29.TabIndex = 269
        '
        'Label28
        '
        Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label28.Location = New System.Drawing.Point(20, 23)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(600, 4)
        Label28.TabIndex = 268
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(302, 457)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Total Records:"
        '
        'CmdReset
        '
        Me.CmdReset.Location = New System.Drawing.Point(544, 492)
        Me.CmdReset.Name = "CmdReset"
        Me.CmdReset.Size = New System.Drawing.Size(75, 23)
        Me.CmdReset.TabIndex = 26
        Me.CmdReset.Text = "Reset"
        Me.CmdReset.UseVisualStyleBackColor = True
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
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.InventoryBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 516)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(646, 25)
        Me.BaseBindingNavigator.TabIndex = 32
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
        'CmdRefresh
        '
        Me.CmdRefresh.Image = My.Resources.Resources.Refresh
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(66, 22)
        Me.CmdRefresh.Text = "Refresh"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManagerOrders
        '
        Me.TableAdapterManagerOrders.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrders.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrders.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrders.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrders.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrders.DistributionTableAdapter = Me.DistributionTableAdapter
        Me.TableAdapterManagerOrders.InvoiceTableAdapter = Me.InvoiceTableAdapter
        Me.TableAdapterManagerOrders.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrders.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManagerOrders.PaymentTableAdapter = Me.PaymentTableAdapter
        Me.TableAdapterManagerOrders.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrders.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrders.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrders.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrders.WDOmasterTableAdapter = Nothing
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'DistributionTableAdapter
        '
        Me.DistributionTableAdapter.ClearBeforeFill = True
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(303, 477)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Processing:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(302, 497)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 17)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Records Updated:"
        '
        'm_TotCnt
        '
        Me.m_TotCnt.Location = New System.Drawing.Point(428, 453)
        Me.m_TotCnt.MaxLength = 14
        Me.m_TotCnt.Name = "m_TotCnt"
        Me.m_TotCnt.ReadOnly = True
        Me.m_TotCnt.Size = New System.Drawing.Size(100, 20)
        Me.m_TotCnt.TabIndex = 35
        Me.m_TotCnt.TabStop = False
        Me.m_TotCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotPro
        '
        Me.m_TotPro.Location = New System.Drawing.Point(428, 473)
        Me.m_TotPro.MaxLength = 14
        Me.m_TotPro.Name = "m_TotPro"
        Me.m_TotPro.ReadOnly = True
        Me.m_TotPro.Size = New System.Drawing.Size(100, 20)
        Me.m_TotPro.TabIndex = 36
        Me.m_TotPro.TabStop = False
        Me.m_TotPro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotUpd
        '
        Me.m_TotUpd.Location = New System.Drawing.Point(428, 493)
        Me.m_TotUpd.MaxLength = 14
        Me.m_TotUpd.Name = "m_TotUpd"
        Me.m_TotUpd.ReadOnly = True
        Me.m_TotUpd.Size = New System.Drawing.Size(100, 20)
        Me.m_TotUpd.TabIndex = 37
        Me.m_TotUpd.TabStop = False
        Me.m_TotUpd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(542, 472)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(76, 17)
        Me.m_Working.TabIndex = 38
        Me.m_Working.Text = "Working...."
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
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
        Me.TableAdapterManagerInvt.MasterTableAdapter = Me.MasterTableAdapterPO
        Me.TableAdapterManagerInvt.poShipToTableAdapter = Me.PoShipToTableAdapter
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
        'MasterTableAdapterPO
        '
        Me.MasterTableAdapterPO.ClearBeforeFill = True
        '
        'BomKitBindingSource
        '
        Me.BomKitBindingSource.DataMember = "BomKit"
        Me.BomKitBindingSource.DataSource = Me.InventoryDataSet
        '
        'MasterBindingSourcePO
        '
        Me.MasterBindingSourcePO.DataMember = "Master"
        Me.MasterBindingSourcePO.DataSource = Me.InventoryDataSet
        '
        'DetailsBindingSourcePO
        '
        Me.DetailsBindingSourcePO.DataMember = "Details"
        Me.DetailsBindingSourcePO.DataSource = Me.InventoryDataSet
        '
        'm_DelCnt1
        '
        Me.m_DelCnt1.Location = New System.Drawing.Point(133, 55)
        Me.m_DelCnt1.MaxLength = 14
        Me.m_DelCnt1.Name = "m_DelCnt1"
        Me.m_DelCnt1.ReadOnly = True
        Me.m_DelCnt1.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt1.TabIndex = 40
        Me.m_DelCnt1.TabStop = False
        Me.m_DelCnt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 15)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Records Removed:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 17)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "BOM / Kit Master File"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(18, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 17)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Sales Order (Master) File"
        '
        'm_DelCnt2
        '
        Me.m_DelCnt2.Location = New System.Drawing.Point(133, 103)
        Me.m_DelCnt2.MaxLength = 14
        Me.m_DelCnt2.Name = "m_DelCnt2"
        Me.m_DelCnt2.ReadOnly = True
        Me.m_DelCnt2.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt2.TabIndex = 43
        Me.m_DelCnt2.TabStop = False
        Me.m_DelCnt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 15)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Records Removed:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(18, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 17)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Invoice (Master) File"
        '
        'm_DelCnt3
        '
        Me.m_DelCnt3.Location = New System.Drawing.Point(133, 152)
        Me.m_DelCnt3.MaxLength = 14
        Me.m_DelCnt3.Name = "m_DelCnt3"
        Me.m_DelCnt3.ReadOnly = True
        Me.m_DelCnt3.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt3.TabIndex = 46
        Me.m_DelCnt3.TabStop = False
        Me.m_DelCnt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(18, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 15)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "Records Removed:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 180)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 17)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Purchase Order (Master) File"
        '
        'm_DelCnt4
        '
        Me.m_DelCnt4.Location = New System.Drawing.Point(133, 201)
        Me.m_DelCnt4.MaxLength = 14
        Me.m_DelCnt4.Name = "m_DelCnt4"
        Me.m_DelCnt4.ReadOnly = True
        Me.m_DelCnt4.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt4.TabIndex = 49
        Me.m_DelCnt4.TabStop = False
        Me.m_DelCnt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 15)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Records Removed:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(18, 229)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(146, 17)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Payment (Master) File"
        '
        'm_DelCnt5
        '
        Me.m_DelCnt5.Location = New System.Drawing.Point(133, 250)
        Me.m_DelCnt5.MaxLength = 14
        Me.m_DelCnt5.Name = "m_DelCnt5"
        Me.m_DelCnt5.ReadOnly = True
        Me.m_DelCnt5.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt5.TabIndex = 52
        Me.m_DelCnt5.TabStop = False
        Me.m_DelCnt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(18, 253)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 15)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Records Removed:"
        '
        'm_Working1
        '
        Me.m_Working1.AutoSize = True
        Me.m_Working1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working1.Location = New System.Drawing.Point(235, 56)
        Me.m_Working1.Name = "m_Working1"
        Me.m_Working1.Size = New System.Drawing.Size(76, 17)
        Me.m_Working1.TabIndex = 54
        Me.m_Working1.Text = "Working...."
        '
        'm_Working2
        '
        Me.m_Working2.AutoSize = True
        Me.m_Working2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working2.Location = New System.Drawing.Point(235, 104)
        Me.m_Working2.Name = "m_Working2"
        Me.m_Working2.Size = New System.Drawing.Size(76, 17)
        Me.m_Working2.TabIndex = 55
        Me.m_Working2.Text = "Working...."
        '
        'm_Working4
        '
        Me.m_Working4.AutoSize = True
        Me.m_Working4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working4.Location = New System.Drawing.Point(235, 202)
        Me.m_Working4.Name = "m_Working4"
        Me.m_Working4.Size = New System.Drawing.Size(76, 17)
        Me.m_Working4.TabIndex = 57
        Me.m_Working4.Text = "Working...."
        '
        'm_Working3
        '
        Me.m_Working3.AutoSize = True
        Me.m_Working3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working3.Location = New System.Drawing.Point(235, 153)
        Me.m_Working3.Name = "m_Working3"
        Me.m_Working3.Size = New System.Drawing.Size(76, 17)
        Me.m_Working3.TabIndex = 56
        Me.m_Working3.Text = "Working...."
        '
        'm_Working5
        '
        Me.m_Working5.AutoSize = True
        Me.m_Working5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working5.Location = New System.Drawing.Point(236, 251)
        Me.m_Working5.Name = "m_Working5"
        Me.m_Working5.Size = New System.Drawing.Size(76, 17)
        Me.m_Working5.TabIndex = 58
        Me.m_Working5.Text = "Working...."
        '
        'm_Working6
        '
        Me.m_Working6.AutoSize = True
        Me.m_Working6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working6.Location = New System.Drawing.Point(237, 300)
        Me.m_Working6.Name = "m_Working6"
        Me.m_Working6.Size = New System.Drawing.Size(76, 17)
        Me.m_Working6.TabIndex = 62
        Me.m_Working6.Text = "Working...."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(19, 278)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(141, 17)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "ShipTo Accounts File"
        '
        'm_DelCnt6
        '
        Me.m_DelCnt6.Location = New System.Drawing.Point(134, 299)
        Me.m_DelCnt6.MaxLength = 14
        Me.m_DelCnt6.Name = "m_DelCnt6"
        Me.m_DelCnt6.ReadOnly = True
        Me.m_DelCnt6.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt6.TabIndex = 60
        Me.m_DelCnt6.TabStop = False
        Me.m_DelCnt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(19, 302)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(112, 15)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "Records Removed:"
        '
        'm_Working13
        '
        Me.m_Working13.AutoSize = True
        Me.m_Working13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working13.Location = New System.Drawing.Point(547, 300)
        Me.m_Working13.Name = "m_Working13"
        Me.m_Working13.Size = New System.Drawing.Size(76, 17)
        Me.m_Working13.TabIndex = 86
        Me.m_Working13.Text = "Working...."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(329, 278)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(185, 17)
        Me.Label23.TabIndex = 85
        Me.Label23.Text = "Purchase Order (Detail) File"
        '
        'm_DelCnt13
        '
        Me.m_DelCnt13.Location = New System.Drawing.Point(444, 299)
        Me.m_DelCnt13.MaxLength = 14
        Me.m_DelCnt13.Name = "m_DelCnt13"
        Me.m_DelCnt13.ReadOnly = True
        Me.m_DelCnt13.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt13.TabIndex = 84
        Me.m_DelCnt13.TabStop = False
        Me.m_DelCnt13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(329, 302)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 15)
        Me.Label24.TabIndex = 83
        Me.Label24.Text = "Records Removed:"
        '
        'm_Working12
        '
        Me.m_Working12.AutoSize = True
        Me.m_Working12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working12.Location = New System.Drawing.Point(546, 251)
        Me.m_Working12.Name = "m_Working12"
        Me.m_Working12.Size = New System.Drawing.Size(76, 17)
        Me.m_Working12.TabIndex = 82
        Me.m_Working12.Text = "Working...."
        '
        'm_Working11
        '
        Me.m_Working11.AutoSize = True
        Me.m_Working11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working11.Location = New System.Drawing.Point(545, 202)
        Me.m_Working11.Name = "m_Working11"
        Me.m_Working11.Size = New System.Drawing.Size(76, 17)
        Me.m_Working11.TabIndex = 81
        Me.m_Working11.Text = "Working...."
        '
        'm_Working10
        '
        Me.m_Working10.AutoSize = True
        Me.m_Working10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working10.Location = New System.Drawing.Point(545, 153)
        Me.m_Working10.Name = "m_Working10"
        Me.m_Working10.Size = New System.Drawing.Size(76, 17)
        Me.m_Working10.TabIndex = 80
        Me.m_Working10.Text = "Working...."
        '
        'm_Working9
        '
        Me.m_Working9.AutoSize = True
        Me.m_Working9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working9.Location = New System.Drawing.Point(545, 104)
        Me.m_Working9.Name = "m_Working9"
        Me.m_Working9.Size = New System.Drawing.Size(76, 17)
        Me.m_Working9.TabIndex = 79
        Me.m_Working9.Text = "Working...."
        '
        'm_Working8
        '
        Me.m_Working8.AutoSize = True
        Me.m_Working8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working8.Location = New System.Drawing.Point(545, 56)
        Me.m_Working8.Name = "m_Working8"
        Me.m_Working8.Size = New System.Drawing.Size(76, 17)
        Me.m_Working8.TabIndex = 78
        Me.m_Working8.Text = "Working...."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(328, 229)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(140, 17)
        Me.Label30.TabIndex = 77
        Me.Label30.Text = "Sales Order (Kit) File"
        '
        'm_DelCnt12
        '
        Me.m_DelCnt12.Location = New System.Drawing.Point(443, 250)
        Me.m_DelCnt12.MaxLength = 14
        Me.m_DelCnt12.Name = "m_DelCnt12"
        Me.m_DelCnt12.ReadOnly = True
        Me.m_DelCnt12.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt12.TabIndex = 76
        Me.m_DelCnt12.TabStop = False
        Me.m_DelCnt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(328, 253)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(112, 15)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "Records Removed:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(328, 180)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 17)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "Sales Order (Detail) File"
        '
        'm_DelCnt11
        '
        Me.m_DelCnt11.Location = New System.Drawing.Point(443, 201)
        Me.m_DelCnt11.MaxLength = 14
        Me.m_DelCnt11.Name = "m_DelCnt11"
        Me.m_DelCnt11.ReadOnly = True
        Me.m_DelCnt11.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt11.TabIndex = 73
        Me.m_DelCnt11.TabStop = False
        Me.m_DelCnt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(328, 204)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(112, 15)
        Me.Label33.TabIndex = 72
        Me.Label33.Text = "Records Removed:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(328, 131)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 17)
        Me.Label34.TabIndex = 71
        Me.Label34.Text = "AR History File"
        '
        'm_DelCnt10
        '
        Me.m_DelCnt10.Location = New System.Drawing.Point(443, 152)
        Me.m_DelCnt10.MaxLength = 14
        Me.m_DelCnt10.Name = "m_DelCnt10"
        Me.m_DelCnt10.ReadOnly = True
        Me.m_DelCnt10.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt10.TabIndex = 70
        Me.m_DelCnt10.TabStop = False
        Me.m_DelCnt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(328, 155)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 15)
        Me.Label35.TabIndex = 69
        Me.Label35.Text = "Records Removed:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(328, 82)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(151, 17)
        Me.Label36.TabIndex = 68
        Me.Label36.Text = "Discount Structure File"
        '
        'm_DelCnt9
        '
        Me.m_DelCnt9.Location = New System.Drawing.Point(443, 103)
        Me.m_DelCnt9.MaxLength = 14
        Me.m_DelCnt9.Name = "m_DelCnt9"
        Me.m_DelCnt9.ReadOnly = True
        Me.m_DelCnt9.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt9.TabIndex = 67
        Me.m_DelCnt9.TabStop = False
        Me.m_DelCnt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(328, 106)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(112, 15)
        Me.Label37.TabIndex = 66
        Me.Label37.Text = "Records Removed:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(328, 34)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(169, 17)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = "Customer Credit Card File"
        '
        'm_DelCnt8
        '
        Me.m_DelCnt8.Location = New System.Drawing.Point(443, 55)
        Me.m_DelCnt8.MaxLength = 14
        Me.m_DelCnt8.Name = "m_DelCnt8"
        Me.m_DelCnt8.ReadOnly = True
        Me.m_DelCnt8.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt8.TabIndex = 64
        Me.m_DelCnt8.TabStop = False
        Me.m_DelCnt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(328, 58)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(112, 15)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = "Records Removed:"
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.OrdersDataSet
        '
        'DistributionBindingSource
        '
        Me.DistributionBindingSource.DataMember = "Distribution"
        Me.DistributionBindingSource.DataSource = Me.OrdersDataSet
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
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Me.CreditCardTableAdapter
        Me.TableAdapterManagerCust.DiscountTableAdapter = Me.DiscountTableAdapter
        Me.TableAdapterManagerCust.HistoryTableAdapter = Me.HistoryTableAdapter
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Me.SysDiscTableAdapter
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CreditCardTableAdapter
        '
        Me.CreditCardTableAdapter.ClearBeforeFill = True
        '
        'DiscountTableAdapter
        '
        Me.DiscountTableAdapter.ClearBeforeFill = True
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'SysDiscTableAdapter
        '
        Me.SysDiscTableAdapter.ClearBeforeFill = True
        '
        'CreditCardBindingSource
        '
        Me.CreditCardBindingSource.DataMember = "CreditCard"
        Me.CreditCardBindingSource.DataSource = Me.CustomerDataSet
        '
        'DiscountBindingSource
        '
        Me.DiscountBindingSource.DataMember = "Discount"
        Me.DiscountBindingSource.DataSource = Me.CustomerDataSet
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'SysDiscBindingSource
        '
        Me.SysDiscBindingSource.DataMember = "SysDisc"
        Me.SysDiscBindingSource.DataSource = Me.CustomerDataSet
        '
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = "History"
        Me.HistoryBindingSource.DataSource = Me.CustomerDataSet
        '
        'm_Working14
        '
        Me.m_Working14.AutoSize = True
        Me.m_Working14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working14.Location = New System.Drawing.Point(548, 349)
        Me.m_Working14.Name = "m_Working14"
        Me.m_Working14.Size = New System.Drawing.Size(76, 17)
        Me.m_Working14.TabIndex = 94
        Me.m_Working14.Text = "Working...."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(330, 327)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(176, 17)
        Me.Label15.TabIndex = 93
        Me.Label15.Text = "Inventory (Adjustment) File"
        '
        'm_DelCnt14
        '
        Me.m_DelCnt14.Location = New System.Drawing.Point(445, 348)
        Me.m_DelCnt14.MaxLength = 14
        Me.m_DelCnt14.Name = "m_DelCnt14"
        Me.m_DelCnt14.ReadOnly = True
        Me.m_DelCnt14.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt14.TabIndex = 92
        Me.m_DelCnt14.TabStop = False
        Me.m_DelCnt14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(330, 351)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 15)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "Records Removed:"
        '
        'm_Working7
        '
        Me.m_Working7.AutoSize = True
        Me.m_Working7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working7.Location = New System.Drawing.Point(238, 349)
        Me.m_Working7.Name = "m_Working7"
        Me.m_Working7.Size = New System.Drawing.Size(76, 17)
        Me.m_Working7.TabIndex = 90
        Me.m_Working7.Text = "Working...."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 327)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(174, 17)
        Me.Label18.TabIndex = 89
        Me.Label18.Text = "Payment (Distribution) File"
        '
        'm_DelCnt7
        '
        Me.m_DelCnt7.Location = New System.Drawing.Point(135, 348)
        Me.m_DelCnt7.MaxLength = 14
        Me.m_DelCnt7.Name = "m_DelCnt7"
        Me.m_DelCnt7.ReadOnly = True
        Me.m_DelCnt7.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt7.TabIndex = 88
        Me.m_DelCnt7.TabStop = False
        Me.m_DelCnt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(20, 351)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 15)
        Me.Label19.TabIndex = 87
        Me.Label19.Text = "Records Removed:"
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me.InventoryDataSet
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'AdjustBindingSource
        '
        Me.AdjustBindingSource.DataMember = "Adjust"
        Me.AdjustBindingSource.DataSource = Me.InventoryDataSet
        '
        'm_Working15
        '
        Me.m_Working15.AutoSize = True
        Me.m_Working15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working15.Location = New System.Drawing.Point(548, 398)
        Me.m_Working15.Name = "m_Working15"
        Me.m_Working15.Size = New System.Drawing.Size(76, 17)
        Me.m_Working15.TabIndex = 102
        Me.m_Working15.Text = "Working...."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(330, 376)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(257, 17)
        Me.Label17.TabIndex = 101
        Me.Label17.Text = "Accounts Payable (Check Register) File"
        '
        'm_DelCnt15
        '
        Me.m_DelCnt15.Location = New System.Drawing.Point(445, 397)
        Me.m_DelCnt15.MaxLength = 14
        Me.m_DelCnt15.Name = "m_DelCnt15"
        Me.m_DelCnt15.ReadOnly = True
        Me.m_DelCnt15.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt15.TabIndex = 100
        Me.m_DelCnt15.TabStop = False
        Me.m_DelCnt15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(330, 400)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 15)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "Records Removed:"
        '
        'm_Working7a
        '
        Me.m_Working7a.AutoSize = True
        Me.m_Working7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working7a.Location = New System.Drawing.Point(238, 398)
        Me.m_Working7a.Name = "m_Working7a"
        Me.m_Working7a.Size = New System.Drawing.Size(76, 17)
        Me.m_Working7a.TabIndex = 98
        Me.m_Working7a.Text = "Working...."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(20, 376)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(204, 17)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "Accounts Payable (Master) File"
        '
        'm_DelCnt7a
        '
        Me.m_DelCnt7a.Location = New System.Drawing.Point(135, 397)
        Me.m_DelCnt7a.MaxLength = 14
        Me.m_DelCnt7a.Name = "m_DelCnt7a"
        Me.m_DelCnt7a.ReadOnly = True
        Me.m_DelCnt7a.Size = New System.Drawing.Size(100, 20)
        Me.m_DelCnt7a.TabIndex = 96
        Me.m_DelCnt7a.TabStop = False
        Me.m_DelCnt7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(20, 400)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(112, 15)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "Records Removed:"
        '
        'LoadDataThreadRpt1
        '
        '
        'Timer1
        '
        '
        'm_CheckDel12
        '
        Me.m_CheckDel12.AutoSize = True
        Me.m_CheckDel12.Location = New System.Drawing.Point(612, 379)
        Me.m_CheckDel12.Name = "m_CheckDel12"
        Me.m_CheckDel12.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel12.TabIndex = 135
        Me.m_CheckDel12.TabStop = False
        Me.m_CheckDel12.UseVisualStyleBackColor = True
        '
        'm_CheckDel11
        '
        Me.m_CheckDel11.AutoSize = True
        Me.m_CheckDel11.Location = New System.Drawing.Point(612, 329)
        Me.m_CheckDel11.Name = "m_CheckDel11"
        Me.m_CheckDel11.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel11.TabIndex = 134
        Me.m_CheckDel11.TabStop = False
        Me.m_CheckDel11.UseVisualStyleBackColor = True
        '
        'm_CheckDel10
        '
        Me.m_CheckDel10.AutoSize = True
        Me.m_CheckDel10.Location = New System.Drawing.Point(613, 131)
        Me.m_CheckDel10.Name = "m_CheckDel10"
        Me.m_CheckDel10.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel10.TabIndex = 133
        Me.m_CheckDel10.TabStop = False
        Me.m_CheckDel10.UseVisualStyleBackColor = True
        '
        'm_CheckDel9
        '
        Me.m_CheckDel9.AutoSize = True
        Me.m_CheckDel9.Location = New System.Drawing.Point(613, 82)
        Me.m_CheckDel9.Name = "m_CheckDel9"
        Me.m_CheckDel9.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel9.TabIndex = 132
        Me.m_CheckDel9.TabStop = False
        Me.m_CheckDel9.UseVisualStyleBackColor = True
        '
        'm_CheckDel8
        '
        Me.m_CheckDel8.AutoSize = True
        Me.m_CheckDel8.Location = New System.Drawing.Point(613, 32)
        Me.m_CheckDel8.Name = "m_CheckDel8"
        Me.m_CheckDel8.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel8.TabIndex = 131
        Me.m_CheckDel8.TabStop = False
        Me.m_CheckDel8.UseVisualStyleBackColor = True
        '
        'm_CheckDel7
        '
        Me.m_CheckDel7.AutoSize = True
        Me.m_CheckDel7.Location = New System.Drawing.Point(306, 380)
        Me.m_CheckDel7.Name = "m_CheckDel7"
        Me.m_CheckDel7.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel7.TabIndex = 130
        Me.m_CheckDel7.TabStop = False
        Me.m_CheckDel7.UseVisualStyleBackColor = True
        '
        'm_CheckDel6
        '
        Me.m_CheckDel6.AutoSize = True
        Me.m_CheckDel6.Location = New System.Drawing.Point(306, 281)
        Me.m_CheckDel6.Name = "m_CheckDel6"
        Me.m_CheckDel6.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel6.TabIndex = 129
        Me.m_CheckDel6.TabStop = False
        Me.m_CheckDel6.UseVisualStyleBackColor = True
        '
        'm_CheckDel5
        '
        Me.m_CheckDel5.AutoSize = True
        Me.m_CheckDel5.Location = New System.Drawing.Point(306, 231)
        Me.m_CheckDel5.Name = "m_CheckDel5"
        Me.m_CheckDel5.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel5.TabIndex = 128
        Me.m_CheckDel5.TabStop = False
        Me.m_CheckDel5.UseVisualStyleBackColor = True
        '
        'm_CheckDel4
        '
        Me.m_CheckDel4.AutoSize = True
        Me.m_CheckDel4.Location = New System.Drawing.Point(307, 182)
        Me.m_CheckDel4.Name = "m_CheckDel4"
        Me.m_CheckDel4.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel4.TabIndex = 127
        Me.m_CheckDel4.TabStop = False
        Me.m_CheckDel4.UseVisualStyleBackColor = True
        '
        'm_CheckDel3
        '
        Me.m_CheckDel3.AutoSize = True
        Me.m_CheckDel3.Location = New System.Drawing.Point(307, 132)
        Me.m_CheckDel3.Name = "m_CheckDel3"
        Me.m_CheckDel3.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel3.TabIndex = 126
        Me.m_CheckDel3.TabStop = False
        Me.m_CheckDel3.UseVisualStyleBackColor = True
        '
        'm_CheckDel2
        '
        Me.m_CheckDel2.AutoSize = True
        Me.m_CheckDel2.Location = New System.Drawing.Point(307, 83)
        Me.m_CheckDel2.Name = "m_CheckDel2"
        Me.m_CheckDel2.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel2.TabIndex = 125
        Me.m_CheckDel2.TabStop = False
        Me.m_CheckDel2.UseVisualStyleBackColor = True
        '
        'm_CheckDel1
        '
        Me.m_CheckDel1.AutoSize = True
        Me.m_CheckDel1.Location = New System.Drawing.Point(307, 33)
        Me.m_CheckDel1.Name = "m_CheckDel1"
        Me.m_CheckDel1.Size = New System.Drawing.Size(15, 14)
        Me.m_CheckDel1.TabIndex = 124
        Me.m_CheckDel1.TabStop = False
        Me.m_CheckDel1.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(348, 431)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 17)
        Me.Label25.TabIndex = 123
        Me.Label25.Text = "Purge Date:"
        '
        'm_PurgeDateTimePicker
        '
        Me.m_PurgeDateTimePicker.Location = New System.Drawing.Point(434, 429)
        Me.m_PurgeDateTimePicker.Name = "m_PurgeDateTimePicker"
        Me.m_PurgeDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_PurgeDateTimePicker.TabIndex = 122
        Me.m_PurgeDateTimePicker.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 459)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(285, 52)
        Me.Label14.TabIndex = 136
        Me.Label14.Text = resources.GetString("Label14.Text")
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApMasterBindingSource
        '
        Me.ApMasterBindingSource.DataMember = "apMaster"
        Me.ApMasterBindingSource.DataSource = Me.GeneralDataSet
        '
        'ApMasterTableAdapter
        '
        Me.ApMasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerAP
        '
        Me.TableAdapterManagerAP.AccountsTableAdapter = Nothing
        Me.TableAdapterManagerAP.apDetailsTableAdapter = Me.ApDetailsTableAdapter
        Me.TableAdapterManagerAP.apDistributionTableAdapter = Me.ApDistributionTableAdapter
        Me.TableAdapterManagerAP.apMasterTableAdapter = Me.ApMasterTableAdapter
        Me.TableAdapterManagerAP.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManagerAP.apRegisterTableAdapter = Me.ApRegisterTableAdapter
        Me.TableAdapterManagerAP.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerAP.BusStatusTableAdapter = Nothing
        Me.TableAdapterManagerAP.GLsystemTableAdapter = Nothing
        Me.TableAdapterManagerAP.JournalTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManagerAP.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManagerAP.RegisterTempTableAdapter = Nothing
        Me.TableAdapterManagerAP.TrackOrderTableAdapter = Me.TrackOrderTableAdapter
        Me.TableAdapterManagerAP.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ApDetailsTableAdapter
        '
        Me.ApDetailsTableAdapter.ClearBeforeFill = True
        '
        'ApDistributionTableAdapter
        '
        Me.ApDistributionTableAdapter.ClearBeforeFill = True
        '
        'ApRegisterTableAdapter
        '
        Me.ApRegisterTableAdapter.ClearBeforeFill = True
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'TrackOrderTableAdapter
        '
        Me.TrackOrderTableAdapter.ClearBeforeFill = True
        '
        'ApRegisterBindingSource
        '
        Me.ApRegisterBindingSource.DataMember = "apRegister"
        Me.ApRegisterBindingSource.DataSource = Me.GeneralDataSet
        '
        'ApDistributionBindingSource
        '
        Me.ApDistributionBindingSource.DataMember = "apDistribution"
        Me.ApDistributionBindingSource.DataSource = Me.GeneralDataSet
        '
        'ApDetailsBindingSource
        '
        Me.ApDetailsBindingSource.DataMember = "apDetails"
        Me.ApDetailsBindingSource.DataSource = Me.GeneralDataSet
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "Journal"
        Me.JournalBindingSource.DataSource = Me.GeneralDataSet
        '
        'TrackOrderBindingSource
        '
        Me.TrackOrderBindingSource.DataMember = "TrackOrder"
        Me.TrackOrderBindingSource.DataSource = Me.GeneralDataSet
        '
        'PoShipToBindingSource
        '
        Me.PoShipToBindingSource.DataMember = "poShipTo"
        Me.PoShipToBindingSource.DataSource = Me.InventoryDataSet
        '
        'PoShipToTableAdapter
        '
        Me.PoShipToTableAdapter.ClearBeforeFill = True
        '
        'PurgeHist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(646, 541)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Label46)
        Me.Controls.Add(Label45)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Label43)
        Me.Controls.Add(Label42)
        Me.Controls.Add(Label41)
        Me.Controls.Add(Label40)
        Me.Controls.Add(Label29)
        Me.Controls.Add(Label28)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.m_CheckDel12)
        Me.Controls.Add(Me.m_CheckDel11)
        Me.Controls.Add(Me.m_CheckDel10)
        Me.Controls.Add(Me.m_CheckDel9)
        Me.Controls.Add(Me.m_CheckDel8)
        Me.Controls.Add(Me.m_CheckDel7)
        Me.Controls.Add(Me.m_CheckDel6)
        Me.Controls.Add(Me.m_CheckDel5)
        Me.Controls.Add(Me.m_CheckDel4)
        Me.Controls.Add(Me.m_CheckDel3)
        Me.Controls.Add(Me.m_CheckDel2)
        Me.Controls.Add(Me.m_CheckDel1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.m_PurgeDateTimePicker)
        Me.Controls.Add(Me.m_Working15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.m_DelCnt15)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.m_Working7a)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.m_DelCnt7a)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.m_Working14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.m_DelCnt14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.m_Working7)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.m_DelCnt7)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.m_Working13)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.m_DelCnt13)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.m_Working12)
        Me.Controls.Add(Me.m_Working11)
        Me.Controls.Add(Me.m_Working10)
        Me.Controls.Add(Me.m_Working9)
        Me.Controls.Add(Me.m_Working8)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.m_DelCnt12)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.m_DelCnt11)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.m_DelCnt10)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.m_DelCnt9)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.m_DelCnt8)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.m_Working6)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.m_DelCnt6)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.m_Working5)
        Me.Controls.Add(Me.m_Working4)
        Me.Controls.Add(Me.m_Working3)
        Me.Controls.Add(Me.m_Working2)
        Me.Controls.Add(Me.m_Working1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.m_DelCnt5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.m_DelCnt4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.m_DelCnt3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.m_DelCnt2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.m_DelCnt1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.m_TotUpd)
        Me.Controls.Add(Me.m_TotPro)
        Me.Controls.Add(Me.m_TotCnt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdReset)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(662, 580)
        Me.MinimumSize = New System.Drawing.Size(662, 580)
        Me.Name = "PurgeHist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purge History"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSourcePO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSourcePO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditCardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysDiscBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApRegisterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApDistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
