Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim MainMemoryPanel As System.Windows.Forms.Panel
        Dim Label9 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.MainMemoryGCusage = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MainMemoryLimit = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MainMemoryUsage = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MainTotalMemory = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MainMemoryAvail = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunFileCustomerSingle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunFileCustomer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunFileInventorySingle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunFileInventory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunFileInventoryGlobal = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunFileVendor = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunFileSalesCallSys = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysWarehouse = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecurityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysSecurityUserGroups = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysSecurityUsers = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysSecuritySystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysSecurityUnlock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.LookUpTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpMisc1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpMisc2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpTerr = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpRoute = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpWidths = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpTerms = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpZipCodes = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpStates = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpTaxCodes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunSysChartOfAccounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysBusStatusSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysCatalog = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunDiscountsClass = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunDiscountsGlobal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunDiscountsOnSale = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChartTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpInches = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysLookUpMatrix = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunSysFormLettersSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSysHeaders = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunSysUserDefaults = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilitySysStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityGlobalPrice = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunUtilityResetAcctBal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityResetInvtAloc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunUtilityExportInvtventory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityExportInvtventoryAPT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunUtilityQuickInventory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityQuickInventoryGlobal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityExportDiscountStructure = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityExportCustomers = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityExportShipTo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunUtilityClearOrphan = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityPurgeHist = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunUtilityActCustRepts = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunUtilityAdmin = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilityAdminComboBox = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilityAdminBrowse = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilityAdminNewStartup = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranOrder = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranOrderMulti = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfirmPostShipmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranCreateEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunTranConfirm = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranConfirmBatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunTranShipments = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranShipmentsUnDo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunTranPrtQue = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranHostWIP = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranRemoteWIP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunTranOnHandInquirySingle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranOnHandInquiryHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranOnHandInquiry = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunTranTrackOrders = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranBatchRemoval = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranPrtOrdItemLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranPaymentsSingle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranPayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranPaymentQue = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunTranOpenCredits = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranVoidPayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunTranUnDoPaymentApp = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPurchaseOrder = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPurchaseOrderGlobal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPurchaseOpenItems = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunPurchaseTransfers = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPurchaseTransfersIN = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPurchaseTransfersOUT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunPurchaseOrderHistory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPurchaseOrderHistoryItems = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPayablesPayables = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPayablesPayablesCredit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunPayablesProcessPayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPayablesPayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunPayablesCheckRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunPayablesApproveToPay = New System.Windows.Forms.ToolStripMenuItem()
        Me.GLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunGLJournal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunGLJournalHistory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunGLBusStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunGLCloseBS = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunGLCloseGL = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptWorkOrders = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptWorkOpenWork = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptWorkOpenAlloc = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptWorkOpenCorSamples = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesOrders = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesSalesLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesSalesLedgerItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesSalesLedgerCust = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesSalesTaxLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesPrdSales = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesCalendarSls = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesOpenCreditCards = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptSalesSalesByType = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptAccountsReceivable = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptArAging = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptArStatements = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptArPayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptArOpenCredits = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunRptArInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptArInvPrtQue = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunRptArInvEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptArStmEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptPayables = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptApCashRequirements = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptApApproveToPay = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptApHistory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptApPayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInventory = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtUsage = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtValue = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtSales = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtSalesBrowse = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtReOrder = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtPriceList = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtCountSheet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunRptInvtItemLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptInvtItemNoLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.MunRptInvtLostSls = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptCustomerAcct = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptCustomerLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptCustBatchLabels = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptFormLetters = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptCustBatchLetters = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunRptCustomRepts = New System.Windows.Forms.ToolStripMenuItem()
        Me.EMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunInternalEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.MunSendMassEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuExitEvmeRel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainInfo = New System.Windows.Forms.TextBox()
        Me.LinkEULA = New System.Windows.Forms.LinkLabel()
        Me.m_RefreshWebLink = New System.Windows.Forms.LinkLabel()
        Me.LinkChgWarehouse = New System.Windows.Forms.LinkLabel()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.SubCustListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubCustListTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SubCustListTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.PanelFileMenu = New System.Windows.Forms.Panel()
        Me.Link_InventoryHome = New System.Windows.Forms.LinkLabel()
        Me.Link_InventorySingle = New System.Windows.Forms.LinkLabel()
        Me.Link_CustomerGlobal = New System.Windows.Forms.LinkLabel()
        Me.Link_CustomerSingle = New System.Windows.Forms.LinkLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PanelOrdersMenu = New System.Windows.Forms.Panel()
        Me.Link_OrdersOnhandInquiry = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersTrackOrders = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersPrtQue = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersSinglePost = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersSingleConfirmBatch = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersSingleConfirmSingle = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersSingleEdit = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersMulti = New System.Windows.Forms.LinkLabel()
        Me.Link_OrdersHome = New System.Windows.Forms.LinkLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        MainMemoryPanel = New System.Windows.Forms.Panel()
        Label9 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        MainMemoryPanel.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubCustListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFileMenu.SuspendLayout()
        Me.PanelOrdersMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMemoryPanel
        '
        MainMemoryPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        MainMemoryPanel.Controls.Add(Label9)
        MainMemoryPanel.Controls.Add(Me.MainMemoryGCusage)
        MainMemoryPanel.Controls.Add(Me.Label8)
        MainMemoryPanel.Controls.Add(Me.MainMemoryLimit)
        MainMemoryPanel.Controls.Add(Me.Label7)
        MainMemoryPanel.Controls.Add(Me.Label3)
        MainMemoryPanel.Controls.Add(Me.MainMemoryUsage)
        MainMemoryPanel.Controls.Add(Me.Label6)
        MainMemoryPanel.Controls.Add(Me.MainTotalMemory)
        MainMemoryPanel.Controls.Add(Me.Label4)
        MainMemoryPanel.Controls.Add(Me.MainMemoryAvail)
        MainMemoryPanel.Controls.Add(Me.Label5)
        MainMemoryPanel.Location = New System.Drawing.Point(1, 142)
        MainMemoryPanel.Name = "MainMemoryPanel"
        MainMemoryPanel.Size = New System.Drawing.Size(244, 120)
        MainMemoryPanel.TabIndex = 27
        '
        'Label9
        '
        Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label9.Location = New System.Drawing.Point(6, 22)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(225, 4)
        Label9.TabIndex = 250
        '
        'MainMemoryGCusage
        '
        Me.MainMemoryGCusage.Location = New System.Drawing.Point(120, 72)
        Me.MainMemoryGCusage.MaxLength = 35
        Me.MainMemoryGCusage.Name = "MainMemoryGCusage"
        Me.MainMemoryGCusage.ReadOnly = True
        Me.MainMemoryGCusage.Size = New System.Drawing.Size(110, 20)
        Me.MainMemoryGCusage.TabIndex = 31
        Me.MainMemoryGCusage.TabStop = False
        Me.MainMemoryGCusage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "GC.Memory Usage:"
        '
        'MainMemoryLimit
        '
        Me.MainMemoryLimit.Location = New System.Drawing.Point(195, 94)
        Me.MainMemoryLimit.MaxLength = 35
        Me.MainMemoryLimit.Name = "MainMemoryLimit"
        Me.MainMemoryLimit.ReadOnly = True
        Me.MainMemoryLimit.Size = New System.Drawing.Size(35, 20)
        Me.MainMemoryLimit.TabIndex = 29
        Me.MainMemoryLimit.TabStop = False
        Me.MainMemoryLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(162, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Limit:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 15)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Memory Monitor"
        '
        'MainMemoryUsage
        '
        Me.MainMemoryUsage.Location = New System.Drawing.Point(120, 94)
        Me.MainMemoryUsage.MaxLength = 35
        Me.MainMemoryUsage.Name = "MainMemoryUsage"
        Me.MainMemoryUsage.ReadOnly = True
        Me.MainMemoryUsage.Size = New System.Drawing.Size(35, 20)
        Me.MainMemoryUsage.TabIndex = 26
        Me.MainMemoryUsage.TabStop = False
        Me.MainMemoryUsage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Memory Usage:"
        '
        'MainTotalMemory
        '
        Me.MainTotalMemory.Location = New System.Drawing.Point(120, 29)
        Me.MainTotalMemory.MaxLength = 35
        Me.MainTotalMemory.Name = "MainTotalMemory"
        Me.MainTotalMemory.ReadOnly = True
        Me.MainTotalMemory.Size = New System.Drawing.Size(110, 20)
        Me.MainTotalMemory.TabIndex = 22
        Me.MainTotalMemory.TabStop = False
        Me.MainTotalMemory.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Total System Memory:"
        '
        'MainMemoryAvail
        '
        Me.MainMemoryAvail.Location = New System.Drawing.Point(120, 51)
        Me.MainMemoryAvail.MaxLength = 35
        Me.MainMemoryAvail.Name = "MainMemoryAvail"
        Me.MainMemoryAvail.ReadOnly = True
        Me.MainMemoryAvail.Size = New System.Drawing.Size(110, 20)
        Me.MainMemoryAvail.TabIndex = 24
        Me.MainMemoryAvail.TabStop = False
        Me.MainMemoryAvail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Memory Available:"
        '
        'Label12
        '
        Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label12.Location = New System.Drawing.Point(18, 67)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(200, 2)
        Label12.TabIndex = 238
        '
        'Label13
        '
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label13.Location = New System.Drawing.Point(18, 159)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(200, 2)
        Label13.TabIndex = 239
        '
        'Label14
        '
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label14.Location = New System.Drawing.Point(18, 66)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(200, 2)
        Label14.TabIndex = 238
        '
        'WebBrowser1
        '
        Me.WebBrowser1.CausesValidation = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 261)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(884, 400)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Url = New System.Uri("https://support.example/Support_Home_Page.aspx", System.UriKind.Absolute)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(609, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 39)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "EvmeRel 2015"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(636, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 34)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Wholesale Frame and Moulding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           Software Solutions"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SystemToolStripMenuItem, Me.UtilityToolStripMenuItem, Me.TranStripMenuItem, Me.ReceivablesToolStripMenuItem, Me.PurchaseToolStripMenuItem, Me.PayablesToolStripMenuItem, Me.GLToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.EMailToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(884, 27)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunFileCustomerSingle, Me.MunFileCustomer, Me.ToolStripSeparator18, Me.MunFileInventorySingle, Me.MunFileInventory, Me.MunFileInventoryGlobal, Me.ToolStripSeparator19, Me.MunFileVendor, Me.MunFileSalesCallSys})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(41, 23)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'MunFileCustomerSingle
        '
        Me.MunFileCustomerSingle.Name = "MunFileCustomerSingle"
        Me.MunFileCustomerSingle.Size = New System.Drawing.Size(213, 24)
        Me.MunFileCustomerSingle.Text = "Customer File (&Single)"
        '
        'MunFileCustomer
        '
        Me.MunFileCustomer.Name = "MunFileCustomer"
        Me.MunFileCustomer.Size = New System.Drawing.Size(213, 24)
        Me.MunFileCustomer.Text = "&Customer File (Global)"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(210, 6)
        '
        'MunFileInventorySingle
        '
        Me.MunFileInventorySingle.Name = "MunFileInventorySingle"
        Me.MunFileInventorySingle.Size = New System.Drawing.Size(213, 24)
        Me.MunFileInventorySingle.Text = "&Inventory (Single)"
        '
        'MunFileInventory
        '
        Me.MunFileInventory.Name = "MunFileInventory"
        Me.MunFileInventory.Size = New System.Drawing.Size(213, 24)
        Me.MunFileInventory.Text = "Inventory File (&Home)"
        '
        'MunFileInventoryGlobal
        '
        Me.MunFileInventoryGlobal.Name = "MunFileInventoryGlobal"
        Me.MunFileInventoryGlobal.Size = New System.Drawing.Size(213, 24)
        Me.MunFileInventoryGlobal.Text = "Inventory File (&Global)"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(210, 6)
        '
        'MunFileVendor
        '
        Me.MunFileVendor.Name = "MunFileVendor"
        Me.MunFileVendor.Size = New System.Drawing.Size(213, 24)
        Me.MunFileVendor.Text = "&Vendor File"
        '
        'MunFileSalesCallSys
        '
        Me.MunFileSalesCallSys.Name = "MunFileSalesCallSys"
        Me.MunFileSalesCallSys.Size = New System.Drawing.Size(213, 24)
        Me.MunFileSalesCallSys.Text = "Sales C&all System"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunSysWarehouse, Me.SecurityToolStripMenuItem, Me.ToolStripSeparator8, Me.LookUpTablesToolStripMenuItem, Me.MunSysCatalog, Me.DiscountsToolStripMenuItem, Me.ChartTablesToolStripMenuItem, Me.ToolStripSeparator9, Me.MunSysFormLettersSetup, Me.MunSysHeaders, Me.ToolStripSeparator15, Me.MunSysUserDefaults})
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(65, 23)
        Me.SystemToolStripMenuItem.Text = "&System"
        '
        'MunSysWarehouse
        '
        Me.MunSysWarehouse.Name = "MunSysWarehouse"
        Me.MunSysWarehouse.Size = New System.Drawing.Size(195, 24)
        Me.MunSysWarehouse.Text = "&Warehouse Setup"
        '
        'SecurityToolStripMenuItem
        '
        Me.SecurityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunSysSecurityUserGroups, Me.MunSysSecurityUsers, Me.MunSysSecuritySystem, Me.MunSysSecurityUnlock})
        Me.SecurityToolStripMenuItem.Name = "SecurityToolStripMenuItem"
        Me.SecurityToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.SecurityToolStripMenuItem.Text = "&Security"
        '
        'MunSysSecurityUserGroups
        '
        Me.MunSysSecurityUserGroups.Name = "MunSysSecurityUserGroups"
        Me.MunSysSecurityUserGroups.Size = New System.Drawing.Size(209, 24)
        Me.MunSysSecurityUserGroups.Text = "User &Groups"
        '
        'MunSysSecurityUsers
        '
        Me.MunSysSecurityUsers.Name = "MunSysSecurityUsers"
        Me.MunSysSecurityUsers.Size = New System.Drawing.Size(209, 24)
        Me.MunSysSecurityUsers.Text = "&Users"
        '
        'MunSysSecuritySystem
        '
        Me.MunSysSecuritySystem.Name = "MunSysSecuritySystem"
        Me.MunSysSecuritySystem.Size = New System.Drawing.Size(209, 24)
        Me.MunSysSecuritySystem.Text = "&System Passwords"
        '
        'MunSysSecurityUnlock
        '
        Me.MunSysSecurityUnlock.Name = "MunSysSecurityUnlock"
        Me.MunSysSecurityUnlock.Size = New System.Drawing.Size(209, 24)
        Me.MunSysSecurityUnlock.Text = "&View Auto Passwords"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(192, 6)
        '
        'LookUpTablesToolStripMenuItem
        '
        Me.LookUpTablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunSysLookUpMisc1, Me.MunSysLookUpMisc2, Me.MunSysLookUpWidths, Me.MunSysLookUpTerms, Me.MunSysLookUpZipCodes, Me.MunSysLookUpStates, Me.MunSysLookUpTaxCodes, Me.ToolStripSeparator11, Me.MunSysChartOfAccounts, Me.MunSysBusStatusSetup})
        Me.LookUpTablesToolStripMenuItem.Name = "LookUpTablesToolStripMenuItem"
        Me.LookUpTablesToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.LookUpTablesToolStripMenuItem.Text = "&LookUp Tables"
        '
        'MunSysLookUpMisc1
        '
        Me.MunSysLookUpMisc1.Name = "MunSysLookUpMisc1"
        Me.MunSysLookUpMisc1.Size = New System.Drawing.Size(232, 24)
        Me.MunSysLookUpMisc1.Text = "&Misc LookUp"
        '
        'MunSysLookUpMisc2
        '
        Me.MunSysLookUpMisc2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunSysLookUpTerr, Me.MunSysLookUpRoute})
        Me.MunSysLookUpMisc2.Name = "MunSysLookUpMisc2"
        Me.MunSysLookUpMisc2.Size = New System.Drawing.Size(232, 24)
        Me.MunSysLookUpMisc2.Text = "&Departmental"
        '
        'MunSysLookUpTerr
        '
        Me.MunSysLookUpTerr.Name = "MunSysLookUpTerr"
        Me.MunSysLookUpTerr.Size = New System.Drawing.Size(210, 24)
        Me.MunSysLookUpTerr.Text = "&Depart/Terr/Salesman"
        '
        'MunSysLookUpRoute
        '
        Me.MunSysLookUpRoute.Name = "MunSysLookUpRoute"
        Me.MunSysLookUpRoute.Size = New System.Drawing.Size(210, 24)
        Me.MunSysLookUpRoute.Text = "&Route/Location"
        '
        'MunSysLookUpWidths
        '
        Me.MunSysLookUpWidths.Name = "MunSysLookUpWidths"
        Me.MunSysLookUpWidths.Size = New System.Drawing.Size(232, 24)
        Me.MunSysLookUpWidths.Text = "&Widths and Matrix"
        '
        'MunSysLookUpTerms
        '
        Me.MunSysLookUpTerms.Name = "MunSysLookUpTerms"
        Me.MunSysLookUpTerms.Size = New System.Drawing.Size(232, 24)
        Me.MunSysLookUpTerms.Text = "&Terms"
        '
        'MunSysLookUpZipCodes
        '
        Me.MunSysLookUpZipCodes.Name = "MunSysLookUpZipCodes"
        Me.MunSysLookUpZipCodes.Size = New System.Drawing.Size(232, 24)
        Me.MunSysLookUpZipCodes.Text = "&Zip Codes"
        '
        'MunSysLookUpStates
        '
        Me.MunSysLookUpStates.Name = "MunSysLookUpStates"
        Me.MunSysLookUpStates.Size = New System.Drawing.Size(232, 24)
        Me.MunSysLookUpStates.Text = "State &Abbreviations"
        '
        'MunSysLookUpTaxCodes
        '
        Me.MunSysLookUpTaxCodes.Name = "MunSysLookUpTaxCodes"
        Me.MunSysLookUpTaxCodes.Size = New System.Drawing.Size(232, 24)
        Me.MunSysLookUpTaxCodes.Text = "Sales Ta&x Codes"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(229, 6)
        '
        'MunSysChartOfAccounts
        '
        Me.MunSysChartOfAccounts.Name = "MunSysChartOfAccounts"
        Me.MunSysChartOfAccounts.Size = New System.Drawing.Size(232, 24)
        Me.MunSysChartOfAccounts.Text = "&Chart Of Accounts (GL)"
        '
        'MunSysBusStatusSetup
        '
        Me.MunSysBusStatusSetup.Name = "MunSysBusStatusSetup"
        Me.MunSysBusStatusSetup.Size = New System.Drawing.Size(232, 24)
        Me.MunSysBusStatusSetup.Text = "&Business Status Accounts"
        '
        'MunSysCatalog
        '
        Me.MunSysCatalog.Name = "MunSysCatalog"
        Me.MunSysCatalog.Size = New System.Drawing.Size(195, 24)
        Me.MunSysCatalog.Text = "&Catalog"
        '
        'DiscountsToolStripMenuItem
        '
        Me.DiscountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunDiscountsClass, Me.MunDiscountsGlobal, Me.MunDiscountsOnSale})
        Me.DiscountsToolStripMenuItem.Name = "DiscountsToolStripMenuItem"
        Me.DiscountsToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.DiscountsToolStripMenuItem.Text = "&Discounts"
        '
        'MunDiscountsClass
        '
        Me.MunDiscountsClass.Name = "MunDiscountsClass"
        Me.MunDiscountsClass.Size = New System.Drawing.Size(185, 24)
        Me.MunDiscountsClass.Text = "&Discount Class"
        '
        'MunDiscountsGlobal
        '
        Me.MunDiscountsGlobal.Name = "MunDiscountsGlobal"
        Me.MunDiscountsGlobal.Size = New System.Drawing.Size(185, 24)
        Me.MunDiscountsGlobal.Text = "&Global Discounts"
        '
        'MunDiscountsOnSale
        '
        Me.MunDiscountsOnSale.Name = "MunDiscountsOnSale"
        Me.MunDiscountsOnSale.Size = New System.Drawing.Size(185, 24)
        Me.MunDiscountsOnSale.Text = "&OnSale Discounts"
        '
        'ChartTablesToolStripMenuItem
        '
        Me.ChartTablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunSysLookUpInches, Me.MunSysLookUpMatrix})
        Me.ChartTablesToolStripMenuItem.Name = "ChartTablesToolStripMenuItem"
        Me.ChartTablesToolStripMenuItem.Size = New System.Drawing.Size(195, 24)
        Me.ChartTablesToolStripMenuItem.Text = "Cha&rt Tables"
        '
        'MunSysLookUpInches
        '
        Me.MunSysLookUpInches.Name = "MunSysLookUpInches"
        Me.MunSysLookUpInches.Size = New System.Drawing.Size(200, 24)
        Me.MunSysLookUpInches.Text = "&United Inches Chart"
        '
        'MunSysLookUpMatrix
        '
        Me.MunSysLookUpMatrix.Name = "MunSysLookUpMatrix"
        Me.MunSysLookUpMatrix.Size = New System.Drawing.Size(200, 24)
        Me.MunSysLookUpMatrix.Text = "&Chop Matrix Chart"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(192, 6)
        '
        'MunSysFormLettersSetup
        '
        Me.MunSysFormLettersSetup.Name = "MunSysFormLettersSetup"
        Me.MunSysFormLettersSetup.Size = New System.Drawing.Size(195, 24)
        Me.MunSysFormLettersSetup.Text = "&Form Letters Setup"
        '
        'MunSysHeaders
        '
        Me.MunSysHeaders.Name = "MunSysHeaders"
        Me.MunSysHeaders.Size = New System.Drawing.Size(195, 24)
        Me.MunSysHeaders.Text = "System &Headers"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(192, 6)
        '
        'MunSysUserDefaults
        '
        Me.MunSysUserDefaults.Name = "MunSysUserDefaults"
        Me.MunSysUserDefaults.Size = New System.Drawing.Size(195, 24)
        Me.MunSysUserDefaults.Text = "&User Defaults"
        '
        'UtilityToolStripMenuItem
        '
        Me.UtilityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunUtilitySysStatus, Me.MunUtilityGlobalPrice, Me.ToolStripSeparator7, Me.MunUtilityResetAcctBal, Me.MunUtilityResetInvtAloc, Me.ToolStripSeparator4, Me.MunUtilityExportInvtventory, Me.MunUtilityExportInvtventoryAPT, Me.ToolStripSeparator26, Me.MunUtilityQuickInventory, Me.MunUtilityQuickInventoryGlobal, Me.ToolStripSeparator27, Me.MunUtilityExportDiscountStructure, Me.MunUtilityExportCustomers, Me.MunUtilityExportShipTo, Me.ToolStripSeparator14, Me.MunUtilityClearOrphan, Me.MunUtilityPurgeHist, Me.ToolStripSeparator6, Me.MunUtilityActCustRepts, Me.MunUtilityAdmin})
        Me.UtilityToolStripMenuItem.Name = "UtilityToolStripMenuItem"
        Me.UtilityToolStripMenuItem.Size = New System.Drawing.Size(57, 23)
        Me.UtilityToolStripMenuItem.Text = "&Utility"
        '
        'MunUtilitySysStatus
        '
        Me.MunUtilitySysStatus.Name = "MunUtilitySysStatus"
        Me.MunUtilitySysStatus.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilitySysStatus.Text = "&System Status"
        '
        'MunUtilityGlobalPrice
        '
        Me.MunUtilityGlobalPrice.Name = "MunUtilityGlobalPrice"
        Me.MunUtilityGlobalPrice.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityGlobalPrice.Text = "&Global Price Change"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(260, 6)
        '
        'MunUtilityResetAcctBal
        '
        Me.MunUtilityResetAcctBal.Name = "MunUtilityResetAcctBal"
        Me.MunUtilityResetAcctBal.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityResetAcctBal.Text = "&Reset Account Balance"
        '
        'MunUtilityResetInvtAloc
        '
        Me.MunUtilityResetInvtAloc.Name = "MunUtilityResetInvtAloc"
        Me.MunUtilityResetInvtAloc.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityResetInvtAloc.Text = "Reset &Inventory Allocation"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(260, 6)
        '
        'MunUtilityExportInvtventory
        '
        Me.MunUtilityExportInvtventory.Name = "MunUtilityExportInvtventory"
        Me.MunUtilityExportInvtventory.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityExportInvtventory.Text = "&Export Inventory"
        '
        'MunUtilityExportInvtventoryAPT
        '
        Me.MunUtilityExportInvtventoryAPT.Name = "MunUtilityExportInvtventoryAPT"
        Me.MunUtilityExportInvtventoryAPT.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityExportInvtventoryAPT.Text = "AppendTools Exp&ort Inventory"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(260, 6)
        '
        'MunUtilityQuickInventory
        '
        Me.MunUtilityQuickInventory.Name = "MunUtilityQuickInventory"
        Me.MunUtilityQuickInventory.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityQuickInventory.Text = "&Quick Inventory (Home)"
        '
        'MunUtilityQuickInventoryGlobal
        '
        Me.MunUtilityQuickInventoryGlobal.Name = "MunUtilityQuickInventoryGlobal"
        Me.MunUtilityQuickInventoryGlobal.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityQuickInventoryGlobal.Text = "Quick Inventory (Glo&bal)"
        '
        'MunUtilityExportDiscountStructure
        '
        Me.MunUtilityExportDiscountStructure.Name = "MunUtilityExportDiscountStructure"
        Me.MunUtilityExportDiscountStructure.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityExportDiscountStructure.Text = "Export &Discount Structures"
        '
        'MunUtilityExportCustomers
        '
        Me.MunUtilityExportCustomers.Name = "MunUtilityExportCustomers"
        Me.MunUtilityExportCustomers.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityExportCustomers.Text = "Export Billing Ac&counts"
        '
        'MunUtilityExportShipTo
        '
        Me.MunUtilityExportShipTo.Name = "MunUtilityExportShipTo"
        Me.MunUtilityExportShipTo.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityExportShipTo.Text = "Export S&hipTo Accounts"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(260, 6)
        '
        'MunUtilityClearOrphan
        '
        Me.MunUtilityClearOrphan.Name = "MunUtilityClearOrphan"
        Me.MunUtilityClearOrphan.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityClearOrphan.Text = "&Clear Orphan Records"
        '
        'MunUtilityPurgeHist
        '
        Me.MunUtilityPurgeHist.Name = "MunUtilityPurgeHist"
        Me.MunUtilityPurgeHist.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityPurgeHist.Text = "&Purge History"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(260, 6)
        '
        'MunUtilityActCustRepts
        '
        Me.MunUtilityActCustRepts.Name = "MunUtilityActCustRepts"
        Me.MunUtilityActCustRepts.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityActCustRepts.Text = "Ac&tivate Custom Reports"
        '
        'MunUtilityAdmin
        '
        Me.MunUtilityAdmin.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UtilityAdminComboBox, Me.UtilityAdminBrowse, Me.UtilityAdminNewStartup})
        Me.MunUtilityAdmin.Name = "MunUtilityAdmin"
        Me.MunUtilityAdmin.Size = New System.Drawing.Size(263, 24)
        Me.MunUtilityAdmin.Text = "&Admin Utility"
        '
        'UtilityAdminComboBox
        '
        Me.UtilityAdminComboBox.Name = "UtilityAdminComboBox"
        Me.UtilityAdminComboBox.Size = New System.Drawing.Size(184, 24)
        Me.UtilityAdminComboBox.Text = "&ComboBox Setup"
        '
        'UtilityAdminBrowse
        '
        Me.UtilityAdminBrowse.Name = "UtilityAdminBrowse"
        Me.UtilityAdminBrowse.Size = New System.Drawing.Size(184, 24)
        Me.UtilityAdminBrowse.Text = "&Table Editer"
        '
        'UtilityAdminNewStartup
        '
        Me.UtilityAdminNewStartup.Name = "UtilityAdminNewStartup"
        Me.UtilityAdminNewStartup.Size = New System.Drawing.Size(184, 24)
        Me.UtilityAdminNewStartup.Text = "&New Startup"
        '
        'TranStripMenuItem
        '
        Me.TranStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunTranOrder, Me.MunTranOrderMulti, Me.ConfirmPostShipmentToolStripMenuItem, Me.ToolStripSeparator1, Me.MunTranPrtQue, Me.MunTranHostWIP, Me.MunTranRemoteWIP, Me.ToolStripSeparator5, Me.MunTranOnHandInquirySingle, Me.MunTranOnHandInquiryHome, Me.MunTranOnHandInquiry, Me.ToolStripSeparator22, Me.MunTranTrackOrders, Me.MunTranBatchRemoval, Me.MunTranPrtOrdItemLabels})
        Me.TranStripMenuItem.Name = "TranStripMenuItem"
        Me.TranStripMenuItem.Size = New System.Drawing.Size(63, 23)
        Me.TranStripMenuItem.Text = "&Orders"
        '
        'MunTranOrder
        '
        Me.MunTranOrder.Name = "MunTranOrder"
        Me.MunTranOrder.Size = New System.Drawing.Size(273, 24)
        Me.MunTranOrder.Text = "&Order Entry (Home-Warehouse)"
        '
        'MunTranOrderMulti
        '
        Me.MunTranOrderMulti.Name = "MunTranOrderMulti"
        Me.MunTranOrderMulti.Size = New System.Drawing.Size(273, 24)
        Me.MunTranOrderMulti.Text = "Order Entry (&Multi-Warehouse)"
        '
        'ConfirmPostShipmentToolStripMenuItem
        '
        Me.ConfirmPostShipmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunTranCreateEdit, Me.ToolStripSeparator21, Me.MunTranConfirm, Me.MunTranConfirmBatch, Me.ToolStripSeparator20, Me.MunTranShipments, Me.MunTranShipmentsUnDo})
        Me.ConfirmPostShipmentToolStripMenuItem.Name = "ConfirmPostShipmentToolStripMenuItem"
        Me.ConfirmPostShipmentToolStripMenuItem.Size = New System.Drawing.Size(273, 24)
        Me.ConfirmPostShipmentToolStripMenuItem.Text = "Order Entry (&Single-Style)"
        '
        'MunTranCreateEdit
        '
        Me.MunTranCreateEdit.Name = "MunTranCreateEdit"
        Me.MunTranCreateEdit.Size = New System.Drawing.Size(221, 24)
        Me.MunTranCreateEdit.Text = "Create/&Edit Orders"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(218, 6)
        '
        'MunTranConfirm
        '
        Me.MunTranConfirm.Name = "MunTranConfirm"
        Me.MunTranConfirm.Size = New System.Drawing.Size(221, 24)
        Me.MunTranConfirm.Text = "&Confirm Orders (Single)"
        '
        'MunTranConfirmBatch
        '
        Me.MunTranConfirmBatch.Name = "MunTranConfirmBatch"
        Me.MunTranConfirmBatch.Size = New System.Drawing.Size(221, 24)
        Me.MunTranConfirmBatch.Text = "Confirm Orders (&Batch)"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(218, 6)
        '
        'MunTranShipments
        '
        Me.MunTranShipments.Name = "MunTranShipments"
        Me.MunTranShipments.Size = New System.Drawing.Size(221, 24)
        Me.MunTranShipments.Text = "&Post Shipments"
        '
        'MunTranShipmentsUnDo
        '
        Me.MunTranShipmentsUnDo.Name = "MunTranShipmentsUnDo"
        Me.MunTranShipmentsUnDo.Size = New System.Drawing.Size(221, 24)
        Me.MunTranShipmentsUnDo.Text = "&Un-Post Shipments"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(270, 6)
        '
        'MunTranPrtQue
        '
        Me.MunTranPrtQue.Name = "MunTranPrtQue"
        Me.MunTranPrtQue.Size = New System.Drawing.Size(273, 24)
        Me.MunTranPrtQue.Text = "&Print Queue"
        '
        'MunTranHostWIP
        '
        Me.MunTranHostWIP.Name = "MunTranHostWIP"
        Me.MunTranHostWIP.Size = New System.Drawing.Size(273, 24)
        Me.MunTranHostWIP.Text = "&Host-WIP"
        '
        'MunTranRemoteWIP
        '
        Me.MunTranRemoteWIP.Name = "MunTranRemoteWIP"
        Me.MunTranRemoteWIP.Size = New System.Drawing.Size(273, 24)
        Me.MunTranRemoteWIP.Text = "&Remote-WIP"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(270, 6)
        '
        'MunTranOnHandInquirySingle
        '
        Me.MunTranOnHandInquirySingle.Name = "MunTranOnHandInquirySingle"
        Me.MunTranOnHandInquirySingle.Size = New System.Drawing.Size(273, 24)
        Me.MunTranOnHandInquirySingle.Text = "OnHand &Inquiry (Single)"
        '
        'MunTranOnHandInquiryHome
        '
        Me.MunTranOnHandInquiryHome.Name = "MunTranOnHandInquiryHome"
        Me.MunTranOnHandInquiryHome.Size = New System.Drawing.Size(273, 24)
        Me.MunTranOnHandInquiryHome.Text = "O&nHand Inquiry (Home)"
        '
        'MunTranOnHandInquiry
        '
        Me.MunTranOnHandInquiry.Name = "MunTranOnHandInquiry"
        Me.MunTranOnHandInquiry.Size = New System.Drawing.Size(273, 24)
        Me.MunTranOnHandInquiry.Text = "OnHand Inquiry (&Global)"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(270, 6)
        '
        'MunTranTrackOrders
        '
        Me.MunTranTrackOrders.Name = "MunTranTrackOrders"
        Me.MunTranTrackOrders.Size = New System.Drawing.Size(273, 24)
        Me.MunTranTrackOrders.Text = "&Track Order Status"
        '
        'MunTranBatchRemoval
        '
        Me.MunTranBatchRemoval.Name = "MunTranBatchRemoval"
        Me.MunTranBatchRemoval.Size = New System.Drawing.Size(273, 24)
        Me.MunTranBatchRemoval.Text = "&Batch Order Removal"
        '
        'MunTranPrtOrdItemLabels
        '
        Me.MunTranPrtOrdItemLabels.Name = "MunTranPrtOrdItemLabels"
        Me.MunTranPrtOrdItemLabels.Size = New System.Drawing.Size(273, 24)
        Me.MunTranPrtOrdItemLabels.Text = "Print Order Item &Labels"
        '
        'ReceivablesToolStripMenuItem
        '
        Me.ReceivablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunTranPaymentsSingle, Me.MunTranPayments, Me.MunTranPaymentQue, Me.ToolStripSeparator2, Me.MunTranOpenCredits, Me.MunTranVoidPayment, Me.MunTranUnDoPaymentApp})
        Me.ReceivablesToolStripMenuItem.Name = "ReceivablesToolStripMenuItem"
        Me.ReceivablesToolStripMenuItem.Size = New System.Drawing.Size(90, 23)
        Me.ReceivablesToolStripMenuItem.Text = "Re&ceivables"
        '
        'MunTranPaymentsSingle
        '
        Me.MunTranPaymentsSingle.Name = "MunTranPaymentsSingle"
        Me.MunTranPaymentsSingle.Size = New System.Drawing.Size(244, 24)
        Me.MunTranPaymentsSingle.Text = "Post Payments (Single)"
        '
        'MunTranPayments
        '
        Me.MunTranPayments.Name = "MunTranPayments"
        Me.MunTranPayments.Size = New System.Drawing.Size(244, 24)
        Me.MunTranPayments.Text = "&Post Payments (Global)"
        '
        'MunTranPaymentQue
        '
        Me.MunTranPaymentQue.Name = "MunTranPaymentQue"
        Me.MunTranPaymentQue.Size = New System.Drawing.Size(244, 24)
        Me.MunTranPaymentQue.Text = "Post Payments &Queue"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(241, 6)
        '
        'MunTranOpenCredits
        '
        Me.MunTranOpenCredits.Name = "MunTranOpenCredits"
        Me.MunTranOpenCredits.Size = New System.Drawing.Size(244, 24)
        Me.MunTranOpenCredits.Text = "&Apply Open Credits"
        '
        'MunTranVoidPayment
        '
        Me.MunTranVoidPayment.Name = "MunTranVoidPayment"
        Me.MunTranVoidPayment.Size = New System.Drawing.Size(244, 24)
        Me.MunTranVoidPayment.Text = "&Void Payments"
        '
        'MunTranUnDoPaymentApp
        '
        Me.MunTranUnDoPaymentApp.Name = "MunTranUnDoPaymentApp"
        Me.MunTranUnDoPaymentApp.Size = New System.Drawing.Size(244, 24)
        Me.MunTranUnDoPaymentApp.Text = "&UnDo Payment Application"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunPurchaseOrder, Me.MunPurchaseOrderGlobal, Me.MunPurchaseOpenItems, Me.ToolStripSeparator3, Me.MunPurchaseTransfers, Me.MunPurchaseTransfersIN, Me.MunPurchaseTransfersOUT, Me.ToolStripSeparator23, Me.MunPurchaseOrderHistory, Me.MunPurchaseOrderHistoryItems})
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(76, 23)
        Me.PurchaseToolStripMenuItem.Text = "&Purchase"
        '
        'MunPurchaseOrder
        '
        Me.MunPurchaseOrder.Name = "MunPurchaseOrder"
        Me.MunPurchaseOrder.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseOrder.Text = "&PO-Order Entry (Home)"
        '
        'MunPurchaseOrderGlobal
        '
        Me.MunPurchaseOrderGlobal.Name = "MunPurchaseOrderGlobal"
        Me.MunPurchaseOrderGlobal.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseOrderGlobal.Text = "PO-Order &Entry (Global)"
        '
        'MunPurchaseOpenItems
        '
        Me.MunPurchaseOpenItems.Name = "MunPurchaseOpenItems"
        Me.MunPurchaseOpenItems.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseOpenItems.Text = "Open Ite&ms"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(223, 6)
        '
        'MunPurchaseTransfers
        '
        Me.MunPurchaseTransfers.Name = "MunPurchaseTransfers"
        Me.MunPurchaseTransfers.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseTransfers.Text = "&Transfers"
        '
        'MunPurchaseTransfersIN
        '
        Me.MunPurchaseTransfersIN.Name = "MunPurchaseTransfersIN"
        Me.MunPurchaseTransfersIN.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseTransfersIN.Text = "Transfers &IN"
        '
        'MunPurchaseTransfersOUT
        '
        Me.MunPurchaseTransfersOUT.Name = "MunPurchaseTransfersOUT"
        Me.MunPurchaseTransfersOUT.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseTransfersOUT.Text = "Transfers &OUT"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(223, 6)
        '
        'MunPurchaseOrderHistory
        '
        Me.MunPurchaseOrderHistory.Name = "MunPurchaseOrderHistory"
        Me.MunPurchaseOrderHistory.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseOrderHistory.Text = "PO-&History"
        '
        'MunPurchaseOrderHistoryItems
        '
        Me.MunPurchaseOrderHistoryItems.Name = "MunPurchaseOrderHistoryItems"
        Me.MunPurchaseOrderHistoryItems.Size = New System.Drawing.Size(226, 24)
        Me.MunPurchaseOrderHistoryItems.Text = "PO-Histor&y Items"
        '
        'PayablesToolStripMenuItem
        '
        Me.PayablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunPayablesPayables, Me.MunPayablesPayablesCredit, Me.ToolStripSeparator12, Me.MunPayablesProcessPayments, Me.MunPayablesPayments, Me.ToolStripSeparator13, Me.MunPayablesCheckRegister, Me.MunPayablesApproveToPay})
        Me.PayablesToolStripMenuItem.Name = "PayablesToolStripMenuItem"
        Me.PayablesToolStripMenuItem.Size = New System.Drawing.Size(74, 23)
        Me.PayablesToolStripMenuItem.Text = "P&ayables"
        '
        'MunPayablesPayables
        '
        Me.MunPayablesPayables.Name = "MunPayablesPayables"
        Me.MunPayablesPayables.Size = New System.Drawing.Size(218, 24)
        Me.MunPayablesPayables.Text = "&Payables"
        '
        'MunPayablesPayablesCredit
        '
        Me.MunPayablesPayablesCredit.Name = "MunPayablesPayablesCredit"
        Me.MunPayablesPayablesCredit.Size = New System.Drawing.Size(218, 24)
        Me.MunPayablesPayablesCredit.Text = "Payables (&Credit)"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(215, 6)
        '
        'MunPayablesProcessPayments
        '
        Me.MunPayablesProcessPayments.Name = "MunPayablesProcessPayments"
        Me.MunPayablesProcessPayments.Size = New System.Drawing.Size(218, 24)
        Me.MunPayablesProcessPayments.Text = "Proc&ess Payments"
        '
        'MunPayablesPayments
        '
        Me.MunPayablesPayments.Name = "MunPayablesPayments"
        Me.MunPayablesPayments.Size = New System.Drawing.Size(218, 24)
        Me.MunPayablesPayments.Text = "Post &Manual Payments"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(215, 6)
        '
        'MunPayablesCheckRegister
        '
        Me.MunPayablesCheckRegister.Name = "MunPayablesCheckRegister"
        Me.MunPayablesCheckRegister.Size = New System.Drawing.Size(218, 24)
        Me.MunPayablesCheckRegister.Text = "Check &Register"
        '
        'MunPayablesApproveToPay
        '
        Me.MunPayablesApproveToPay.Name = "MunPayablesApproveToPay"
        Me.MunPayablesApproveToPay.Size = New System.Drawing.Size(218, 24)
        Me.MunPayablesApproveToPay.Text = "&Approve To Pay"
        '
        'GLToolStripMenuItem
        '
        Me.GLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunGLJournal, Me.MunGLJournalHistory, Me.MunGLBusStatus, Me.ToolStripSeparator10, Me.MunGLCloseBS, Me.MunGLCloseGL})
        Me.GLToolStripMenuItem.Name = "GLToolStripMenuItem"
        Me.GLToolStripMenuItem.Size = New System.Drawing.Size(38, 23)
        Me.GLToolStripMenuItem.Text = "&GL"
        '
        'MunGLJournal
        '
        Me.MunGLJournal.Name = "MunGLJournal"
        Me.MunGLJournal.Size = New System.Drawing.Size(182, 24)
        Me.MunGLJournal.Text = "&Journal (Post)"
        '
        'MunGLJournalHistory
        '
        Me.MunGLJournalHistory.Name = "MunGLJournalHistory"
        Me.MunGLJournalHistory.Size = New System.Drawing.Size(182, 24)
        Me.MunGLJournalHistory.Text = "Journal (&History)"
        '
        'MunGLBusStatus
        '
        Me.MunGLBusStatus.Name = "MunGLBusStatus"
        Me.MunGLBusStatus.Size = New System.Drawing.Size(182, 24)
        Me.MunGLBusStatus.Text = "&Business Status"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(179, 6)
        '
        'MunGLCloseBS
        '
        Me.MunGLCloseBS.Name = "MunGLCloseBS"
        Me.MunGLCloseBS.Size = New System.Drawing.Size(182, 24)
        Me.MunGLCloseBS.Text = "Close Period (&BS)"
        '
        'MunGLCloseGL
        '
        Me.MunGLCloseGL.Name = "MunGLCloseGL"
        Me.MunGLCloseGL.Size = New System.Drawing.Size(182, 24)
        Me.MunGLCloseGL.Text = "Close Period (G&L)"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunRptWorkOrders, Me.MunRptSalesOrders, Me.MunRptAccountsReceivable, Me.MunRptPayables, Me.MunRptInventory, Me.CustomerToolStripMenuItem, Me.MunRptCustomRepts})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(68, 23)
        Me.ReportsToolStripMenuItem.Text = "&Reports"
        '
        'MunRptWorkOrders
        '
        Me.MunRptWorkOrders.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunRptWorkOpenWork, Me.MunRptWorkOpenAlloc, Me.MunRptWorkOpenCorSamples})
        Me.MunRptWorkOrders.Name = "MunRptWorkOrders"
        Me.MunRptWorkOrders.Size = New System.Drawing.Size(201, 24)
        Me.MunRptWorkOrders.Text = "&Work Orders"
        '
        'MunRptWorkOpenWork
        '
        Me.MunRptWorkOpenWork.Name = "MunRptWorkOpenWork"
        Me.MunRptWorkOpenWork.Size = New System.Drawing.Size(213, 24)
        Me.MunRptWorkOpenWork.Text = "Open Orders (&Master)"
        '
        'MunRptWorkOpenAlloc
        '
        Me.MunRptWorkOpenAlloc.Name = "MunRptWorkOpenAlloc"
        Me.MunRptWorkOpenAlloc.Size = New System.Drawing.Size(213, 24)
        Me.MunRptWorkOpenAlloc.Text = "Open Orders (&Items)"
        '
        'MunRptWorkOpenCorSamples
        '
        Me.MunRptWorkOpenCorSamples.Name = "MunRptWorkOpenCorSamples"
        Me.MunRptWorkOpenCorSamples.Size = New System.Drawing.Size(213, 24)
        Me.MunRptWorkOpenCorSamples.Text = "Open Corner &Samples"
        '
        'MunRptSalesOrders
        '
        Me.MunRptSalesOrders.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunRptSalesSalesLedger, Me.MunRptSalesSalesLedgerItem, Me.MunRptSalesSalesLedgerCust, Me.MunRptSalesSalesTaxLedger, Me.MunRptSalesPrdSales, Me.MunRptSalesCalendarSls, Me.MunRptSalesOpenCreditCards, Me.MunRptSalesSalesByType})
        Me.MunRptSalesOrders.Name = "MunRptSalesOrders"
        Me.MunRptSalesOrders.Size = New System.Drawing.Size(201, 24)
        Me.MunRptSalesOrders.Text = "&Sales Orders"
        '
        'MunRptSalesSalesLedger
        '
        Me.MunRptSalesSalesLedger.Name = "MunRptSalesSalesLedger"
        Me.MunRptSalesSalesLedger.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesSalesLedger.Text = "Sales Ledger (&Master)"
        '
        'MunRptSalesSalesLedgerItem
        '
        Me.MunRptSalesSalesLedgerItem.Name = "MunRptSalesSalesLedgerItem"
        Me.MunRptSalesSalesLedgerItem.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesSalesLedgerItem.Text = "Sales Ledger (&Items)"
        '
        'MunRptSalesSalesLedgerCust
        '
        Me.MunRptSalesSalesLedgerCust.Name = "MunRptSalesSalesLedgerCust"
        Me.MunRptSalesSalesLedgerCust.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesSalesLedgerCust.Text = "Customer &Sales Ledger"
        '
        'MunRptSalesSalesTaxLedger
        '
        Me.MunRptSalesSalesTaxLedger.Name = "MunRptSalesSalesTaxLedger"
        Me.MunRptSalesSalesTaxLedger.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesSalesTaxLedger.Text = "Sales &Tax Ledger"
        '
        'MunRptSalesPrdSales
        '
        Me.MunRptSalesPrdSales.Name = "MunRptSalesPrdSales"
        Me.MunRptSalesPrdSales.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesPrdSales.Text = "&Period Sales"
        '
        'MunRptSalesCalendarSls
        '
        Me.MunRptSalesCalendarSls.Name = "MunRptSalesCalendarSls"
        Me.MunRptSalesCalendarSls.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesCalendarSls.Text = "&Calendar Sales"
        '
        'MunRptSalesOpenCreditCards
        '
        Me.MunRptSalesOpenCreditCards.Name = "MunRptSalesOpenCreditCards"
        Me.MunRptSalesOpenCreditCards.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesOpenCreditCards.Text = "&Open Credit Cards"
        '
        'MunRptSalesSalesByType
        '
        Me.MunRptSalesSalesByType.Name = "MunRptSalesSalesByType"
        Me.MunRptSalesSalesByType.Size = New System.Drawing.Size(218, 24)
        Me.MunRptSalesSalesByType.Text = "Sales &By Type Sale"
        '
        'MunRptAccountsReceivable
        '
        Me.MunRptAccountsReceivable.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunRptArAging, Me.MunRptArStatements, Me.MunRptArPayments, Me.MunRptArOpenCredits, Me.ToolStripSeparator16, Me.MunRptArInvoice, Me.MunRptArInvPrtQue, Me.ToolStripSeparator17, Me.MunRptArInvEmail, Me.MunRptArStmEmail})
        Me.MunRptAccountsReceivable.Name = "MunRptAccountsReceivable"
        Me.MunRptAccountsReceivable.Size = New System.Drawing.Size(201, 24)
        Me.MunRptAccountsReceivable.Text = "&Accounts Receivable"
        '
        'MunRptArAging
        '
        Me.MunRptArAging.Name = "MunRptArAging"
        Me.MunRptArAging.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArAging.Text = "&Aging"
        '
        'MunRptArStatements
        '
        Me.MunRptArStatements.Name = "MunRptArStatements"
        Me.MunRptArStatements.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArStatements.Text = "&Statements"
        '
        'MunRptArPayments
        '
        Me.MunRptArPayments.Name = "MunRptArPayments"
        Me.MunRptArPayments.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArPayments.Text = "&Payments"
        '
        'MunRptArOpenCredits
        '
        Me.MunRptArOpenCredits.Name = "MunRptArOpenCredits"
        Me.MunRptArOpenCredits.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArOpenCredits.Text = "&Open Credits"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(218, 6)
        '
        'MunRptArInvoice
        '
        Me.MunRptArInvoice.Name = "MunRptArInvoice"
        Me.MunRptArInvoice.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArInvoice.Text = "&Invoice Ledger"
        '
        'MunRptArInvPrtQue
        '
        Me.MunRptArInvPrtQue.Name = "MunRptArInvPrtQue"
        Me.MunRptArInvPrtQue.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArInvPrtQue.Text = "Invoice Print &Queue"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(218, 6)
        '
        'MunRptArInvEmail
        '
        Me.MunRptArInvEmail.Name = "MunRptArInvEmail"
        Me.MunRptArInvEmail.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArInvEmail.Text = "&Global Invoice eMail"
        '
        'MunRptArStmEmail
        '
        Me.MunRptArStmEmail.Name = "MunRptArStmEmail"
        Me.MunRptArStmEmail.Size = New System.Drawing.Size(221, 24)
        Me.MunRptArStmEmail.Text = "Global Statement &eMail"
        '
        'MunRptPayables
        '
        Me.MunRptPayables.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunRptApCashRequirements, Me.MunRptApApproveToPay, Me.MunRptApHistory, Me.MunRptApPayments})
        Me.MunRptPayables.Name = "MunRptPayables"
        Me.MunRptPayables.Size = New System.Drawing.Size(201, 24)
        Me.MunRptPayables.Text = "Accounts &Payables"
        '
        'MunRptApCashRequirements
        '
        Me.MunRptApCashRequirements.Name = "MunRptApCashRequirements"
        Me.MunRptApCashRequirements.Size = New System.Drawing.Size(196, 24)
        Me.MunRptApCashRequirements.Text = "&Cash Requirements"
        '
        'MunRptApApproveToPay
        '
        Me.MunRptApApproveToPay.Name = "MunRptApApproveToPay"
        Me.MunRptApApproveToPay.Size = New System.Drawing.Size(196, 24)
        Me.MunRptApApproveToPay.Text = "&Approve To Pay"
        '
        'MunRptApHistory
        '
        Me.MunRptApHistory.Name = "MunRptApHistory"
        Me.MunRptApHistory.Size = New System.Drawing.Size(196, 24)
        Me.MunRptApHistory.Text = "AP-&History"
        '
        'MunRptApPayments
        '
        Me.MunRptApPayments.Name = "MunRptApPayments"
        Me.MunRptApPayments.Size = New System.Drawing.Size(196, 24)
        Me.MunRptApPayments.Text = "AP-&Payments"
        '
        'MunRptInventory
        '
        Me.MunRptInventory.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunRptInvtUsage, Me.MunRptInvtValue, Me.MunRptInvtSales, Me.MunRptInvtSalesBrowse, Me.MunRptInvtReOrder, Me.MunRptInvtPriceList, Me.MunRptInvtCountSheet, Me.ToolStripSeparator24, Me.MunRptInvtItemLabels, Me.MunRptInvtItemNoLabels, Me.ToolStripSeparator25, Me.MunRptInvtLostSls})
        Me.MunRptInventory.Name = "MunRptInventory"
        Me.MunRptInventory.Size = New System.Drawing.Size(201, 24)
        Me.MunRptInventory.Text = "&Inventory"
        '
        'MunRptInvtUsage
        '
        Me.MunRptInvtUsage.Name = "MunRptInvtUsage"
        Me.MunRptInvtUsage.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtUsage.Text = "&Usage"
        '
        'MunRptInvtValue
        '
        Me.MunRptInvtValue.Name = "MunRptInvtValue"
        Me.MunRptInvtValue.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtValue.Text = "&OnHand Value"
        '
        'MunRptInvtSales
        '
        Me.MunRptInvtSales.Name = "MunRptInvtSales"
        Me.MunRptInvtSales.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtSales.Text = "&Sales"
        '
        'MunRptInvtSalesBrowse
        '
        Me.MunRptInvtSalesBrowse.Name = "MunRptInvtSalesBrowse"
        Me.MunRptInvtSalesBrowse.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtSalesBrowse.Text = "Sales (&Export)"
        '
        'MunRptInvtReOrder
        '
        Me.MunRptInvtReOrder.Name = "MunRptInvtReOrder"
        Me.MunRptInvtReOrder.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtReOrder.Text = "&ReOrder Point"
        '
        'MunRptInvtPriceList
        '
        Me.MunRptInvtPriceList.Name = "MunRptInvtPriceList"
        Me.MunRptInvtPriceList.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtPriceList.Text = "&Price List"
        '
        'MunRptInvtCountSheet
        '
        Me.MunRptInvtCountSheet.Name = "MunRptInvtCountSheet"
        Me.MunRptInvtCountSheet.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtCountSheet.Text = "&Count Sheet"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(164, 6)
        '
        'MunRptInvtItemLabels
        '
        Me.MunRptInvtItemLabels.Name = "MunRptInvtItemLabels"
        Me.MunRptInvtItemLabels.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtItemLabels.Text = "&Item Labels"
        '
        'MunRptInvtItemNoLabels
        '
        Me.MunRptInvtItemNoLabels.Name = "MunRptInvtItemNoLabels"
        Me.MunRptInvtItemNoLabels.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtItemNoLabels.Text = "Item&No Labels"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(164, 6)
        '
        'MunRptInvtLostSls
        '
        Me.MunRptInvtLostSls.Name = "MunRptInvtLostSls"
        Me.MunRptInvtLostSls.Size = New System.Drawing.Size(167, 24)
        Me.MunRptInvtLostSls.Text = "&Lost Sales"
        '
        'CustomerToolStripMenuItem
        '
        Me.CustomerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunRptCustomerAcct, Me.MunRptCustomerLabels, Me.MunRptCustBatchLabels, Me.MunRptFormLetters, Me.MunRptCustBatchLetters})
        Me.CustomerToolStripMenuItem.Name = "CustomerToolStripMenuItem"
        Me.CustomerToolStripMenuItem.Size = New System.Drawing.Size(201, 24)
        Me.CustomerToolStripMenuItem.Text = "&Customers"
        '
        'MunRptCustomerAcct
        '
        Me.MunRptCustomerAcct.Name = "MunRptCustomerAcct"
        Me.MunRptCustomerAcct.Size = New System.Drawing.Size(211, 24)
        Me.MunRptCustomerAcct.Text = "&Accounts List"
        '
        'MunRptCustomerLabels
        '
        Me.MunRptCustomerLabels.Name = "MunRptCustomerLabels"
        Me.MunRptCustomerLabels.Size = New System.Drawing.Size(211, 24)
        Me.MunRptCustomerLabels.Text = "&Mailing Labels"
        '
        'MunRptCustBatchLabels
        '
        Me.MunRptCustBatchLabels.Name = "MunRptCustBatchLabels"
        Me.MunRptCustBatchLabels.Size = New System.Drawing.Size(211, 24)
        Me.MunRptCustBatchLabels.Text = "Mailing Labels (&Batch)"
        '
        'MunRptFormLetters
        '
        Me.MunRptFormLetters.Name = "MunRptFormLetters"
        Me.MunRptFormLetters.Size = New System.Drawing.Size(211, 24)
        Me.MunRptFormLetters.Text = "&Form Letters"
        '
        'MunRptCustBatchLetters
        '
        Me.MunRptCustBatchLetters.Name = "MunRptCustBatchLetters"
        Me.MunRptCustBatchLetters.Size = New System.Drawing.Size(211, 24)
        Me.MunRptCustBatchLetters.Text = "Form &Letters (Batch)"
        '
        'MunRptCustomRepts
        '
        Me.MunRptCustomRepts.Name = "MunRptCustomRepts"
        Me.MunRptCustomRepts.Size = New System.Drawing.Size(201, 24)
        Me.MunRptCustomRepts.Text = "Custom &Reports"
        '
        'EMailToolStripMenuItem
        '
        Me.EMailToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MunInternalEmail, Me.MunSendMassEmail})
        Me.EMailToolStripMenuItem.Name = "EMailToolStripMenuItem"
        Me.EMailToolStripMenuItem.Size = New System.Drawing.Size(54, 23)
        Me.EMailToolStripMenuItem.Text = "e&Mail"
        '
        'MunInternalEmail
        '
        Me.MunInternalEmail.Name = "MunInternalEmail"
        Me.MunInternalEmail.Size = New System.Drawing.Size(181, 24)
        Me.MunInternalEmail.Text = "&Internal eMail"
        '
        'MunSendMassEmail
        '
        Me.MunSendMassEmail.Name = "MunSendMassEmail"
        Me.MunSendMassEmail.Size = New System.Drawing.Size(181, 24)
        Me.MunSendMassEmail.Text = "&Send Mass eMail"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuExitEvmeRel})
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(42, 23)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'MnuExitEvmeRel
        '
        Me.MnuExitEvmeRel.Name = "MnuExitEvmeRel"
        Me.MnuExitEvmeRel.Size = New System.Drawing.Size(198, 24)
        Me.MnuExitEvmeRel.Text = "&Exit EvmeRel 2015"
        '
        'MainInfo
        '
        Me.MainInfo.AcceptsReturn = True
        Me.MainInfo.BackColor = System.Drawing.Color.GhostWhite
        Me.MainInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainInfo.ForeColor = System.Drawing.Color.Navy
        Me.MainInfo.Location = New System.Drawing.Point(532, 139)
        Me.MainInfo.MaxLength = 5000
        Me.MainInfo.Multiline = True
        Me.MainInfo.Name = "MainInfo"
        Me.MainInfo.ReadOnly = True
        Me.MainInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MainInfo.Size = New System.Drawing.Size(350, 90)
        Me.MainInfo.TabIndex = 0
        Me.MainInfo.TabStop = False
        '
        'LinkEULA
        '
        Me.LinkEULA.AutoSize = True
        Me.LinkEULA.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.LinkEULA.Location = New System.Drawing.Point(811, 244)
        Me.LinkEULA.Name = "LinkEULA"
        Me.LinkEULA.Size = New System.Drawing.Size(64, 13)
        Me.LinkEULA.TabIndex = 15
        Me.LinkEULA.TabStop = True
        Me.LinkEULA.Text = "Read EULA"
        '
        'm_RefreshWebLink
        '
        Me.m_RefreshWebLink.AutoSize = True
        Me.m_RefreshWebLink.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.m_RefreshWebLink.Location = New System.Drawing.Point(624, 244)
        Me.m_RefreshWebLink.Name = "m_RefreshWebLink"
        Me.m_RefreshWebLink.Size = New System.Drawing.Size(103, 13)
        Me.m_RefreshWebLink.TabIndex = 30
        Me.m_RefreshWebLink.TabStop = True
        Me.m_RefreshWebLink.Text = "Refresh Webpage..."
        '
        'LinkChgWarehouse
        '
        Me.LinkChgWarehouse.AutoSize = True
        Me.LinkChgWarehouse.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.LinkChgWarehouse.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkChgWarehouse.Location = New System.Drawing.Point(527, 119)
        Me.LinkChgWarehouse.Name = "LinkChgWarehouse"
        Me.LinkChgWarehouse.Size = New System.Drawing.Size(134, 17)
        Me.LinkChgWarehouse.TabIndex = 32
        Me.LinkChgWarehouse.TabStop = True
        Me.LinkChgWarehouse.Text = "Change Warehouse"
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Nothing
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Nothing
        Me.TableAdapterManagerInvt.Connection = Nothing
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Nothing
        Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInvt.poShipToTableAdapter = Nothing
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SubCustListBindingSource
        '
        Me.SubCustListBindingSource.DataMember = "SubCustList"
        Me.SubCustListBindingSource.DataSource = Me.CustomerDataSet
        '
        'SubCustListTableAdapter
        '
        Me.SubCustListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Nothing
        Me.TableAdapterManagerCust.Connection = Nothing
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerCust.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PanelFileMenu
        '
        Me.PanelFileMenu.BackColor = System.Drawing.Color.LightGray
        Me.PanelFileMenu.Controls.Add(Label14)
        Me.PanelFileMenu.Controls.Add(Me.Link_InventoryHome)
        Me.PanelFileMenu.Controls.Add(Me.Link_InventorySingle)
        Me.PanelFileMenu.Controls.Add(Me.Link_CustomerGlobal)
        Me.PanelFileMenu.Controls.Add(Me.Link_CustomerSingle)
        Me.PanelFileMenu.Controls.Add(Me.Label10)
        Me.PanelFileMenu.Location = New System.Drawing.Point(3, 29)
        Me.PanelFileMenu.Name = "PanelFileMenu"
        Me.PanelFileMenu.Size = New System.Drawing.Size(244, 112)
        Me.PanelFileMenu.TabIndex = 34
        '
        'Link_InventoryHome
        '
        Me.Link_InventoryHome.AutoSize = True
        Me.Link_InventoryHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_InventoryHome.Location = New System.Drawing.Point(25, 89)
        Me.Link_InventoryHome.Name = "Link_InventoryHome"
        Me.Link_InventoryHome.Size = New System.Drawing.Size(135, 16)
        Me.Link_InventoryHome.TabIndex = 4
        Me.Link_InventoryHome.TabStop = True
        Me.Link_InventoryHome.Text = "Inventory File (Home)"
        '
        'Link_InventorySingle
        '
        Me.Link_InventorySingle.AutoSize = True
        Me.Link_InventorySingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_InventorySingle.Location = New System.Drawing.Point(24, 68)
        Me.Link_InventorySingle.Name = "Link_InventorySingle"
        Me.Link_InventorySingle.Size = New System.Drawing.Size(136, 16)
        Me.Link_InventorySingle.TabIndex = 3
        Me.Link_InventorySingle.TabStop = True
        Me.Link_InventorySingle.Text = "Inventory File (Single)"
        '
        'Link_CustomerGlobal
        '
        Me.Link_CustomerGlobal.AutoSize = True
        Me.Link_CustomerGlobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_CustomerGlobal.Location = New System.Drawing.Point(15, 45)
        Me.Link_CustomerGlobal.Name = "Link_CustomerGlobal"
        Me.Link_CustomerGlobal.Size = New System.Drawing.Size(141, 16)
        Me.Link_CustomerGlobal.TabIndex = 2
        Me.Link_CustomerGlobal.TabStop = True
        Me.Link_CustomerGlobal.Text = "Customer File (Global)"
        '
        'Link_CustomerSingle
        '
        Me.Link_CustomerSingle.AutoSize = True
        Me.Link_CustomerSingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_CustomerSingle.Location = New System.Drawing.Point(14, 24)
        Me.Link_CustomerSingle.Name = "Link_CustomerSingle"
        Me.Link_CustomerSingle.Size = New System.Drawing.Size(139, 16)
        Me.Link_CustomerSingle.TabIndex = 1
        Me.Link_CustomerSingle.TabStop = True
        Me.Link_CustomerSingle.Text = "Customer File (Single)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "File Menu..."
        '
        'PanelOrdersMenu
        '
        Me.PanelOrdersMenu.BackColor = System.Drawing.Color.LightGray
        Me.PanelOrdersMenu.Controls.Add(Label13)
        Me.PanelOrdersMenu.Controls.Add(Label12)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersOnhandInquiry)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersTrackOrders)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersPrtQue)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersSinglePost)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersSingleConfirmBatch)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersSingleConfirmSingle)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersSingleEdit)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersMulti)
        Me.PanelOrdersMenu.Controls.Add(Me.Link_OrdersHome)
        Me.PanelOrdersMenu.Controls.Add(Me.Label11)
        Me.PanelOrdersMenu.Location = New System.Drawing.Point(262, 28)
        Me.PanelOrdersMenu.Name = "PanelOrdersMenu"
        Me.PanelOrdersMenu.Size = New System.Drawing.Size(244, 232)
        Me.PanelOrdersMenu.TabIndex = 35
        '
        'Link_OrdersOnhandInquiry
        '
        Me.Link_OrdersOnhandInquiry.AutoSize = True
        Me.Link_OrdersOnhandInquiry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersOnhandInquiry.Location = New System.Drawing.Point(37, 207)
        Me.Link_OrdersOnhandInquiry.Name = "Link_OrdersOnhandInquiry"
        Me.Link_OrdersOnhandInquiry.Size = New System.Drawing.Size(146, 16)
        Me.Link_OrdersOnhandInquiry.TabIndex = 9
        Me.Link_OrdersOnhandInquiry.TabStop = True
        Me.Link_OrdersOnhandInquiry.Text = "Onhand Inquiry (Single)"
        '
        'Link_OrdersTrackOrders
        '
        Me.Link_OrdersTrackOrders.AutoSize = True
        Me.Link_OrdersTrackOrders.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersTrackOrders.Location = New System.Drawing.Point(36, 186)
        Me.Link_OrdersTrackOrders.Name = "Link_OrdersTrackOrders"
        Me.Link_OrdersTrackOrders.Size = New System.Drawing.Size(120, 16)
        Me.Link_OrdersTrackOrders.TabIndex = 8
        Me.Link_OrdersTrackOrders.TabStop = True
        Me.Link_OrdersTrackOrders.Text = "Track Order Status"
        '
        'Link_OrdersPrtQue
        '
        Me.Link_OrdersPrtQue.AutoSize = True
        Me.Link_OrdersPrtQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersPrtQue.Location = New System.Drawing.Point(36, 165)
        Me.Link_OrdersPrtQue.Name = "Link_OrdersPrtQue"
        Me.Link_OrdersPrtQue.Size = New System.Drawing.Size(77, 16)
        Me.Link_OrdersPrtQue.TabIndex = 7
        Me.Link_OrdersPrtQue.TabStop = True
        Me.Link_OrdersPrtQue.Text = "Print Queue"
        '
        'Link_OrdersSinglePost
        '
        Me.Link_OrdersSinglePost.AutoSize = True
        Me.Link_OrdersSinglePost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersSinglePost.Location = New System.Drawing.Point(26, 136)
        Me.Link_OrdersSinglePost.Name = "Link_OrdersSinglePost"
        Me.Link_OrdersSinglePost.Size = New System.Drawing.Size(101, 16)
        Me.Link_OrdersSinglePost.TabIndex = 6
        Me.Link_OrdersSinglePost.TabStop = True
        Me.Link_OrdersSinglePost.Text = "Post Shipments"
        '
        'Link_OrdersSingleConfirmBatch
        '
        Me.Link_OrdersSingleConfirmBatch.AutoSize = True
        Me.Link_OrdersSingleConfirmBatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersSingleConfirmBatch.Location = New System.Drawing.Point(25, 115)
        Me.Link_OrdersSingleConfirmBatch.Name = "Link_OrdersSingleConfirmBatch"
        Me.Link_OrdersSingleConfirmBatch.Size = New System.Drawing.Size(142, 16)
        Me.Link_OrdersSingleConfirmBatch.TabIndex = 5
        Me.Link_OrdersSingleConfirmBatch.TabStop = True
        Me.Link_OrdersSingleConfirmBatch.Text = "Confirm Orders (Batch)"
        '
        'Link_OrdersSingleConfirmSingle
        '
        Me.Link_OrdersSingleConfirmSingle.AutoSize = True
        Me.Link_OrdersSingleConfirmSingle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersSingleConfirmSingle.Location = New System.Drawing.Point(25, 94)
        Me.Link_OrdersSingleConfirmSingle.Name = "Link_OrdersSingleConfirmSingle"
        Me.Link_OrdersSingleConfirmSingle.Size = New System.Drawing.Size(146, 16)
        Me.Link_OrdersSingleConfirmSingle.TabIndex = 4
        Me.Link_OrdersSingleConfirmSingle.TabStop = True
        Me.Link_OrdersSingleConfirmSingle.Text = "Confirm Orders (Single)"
        '
        'Link_OrdersSingleEdit
        '
        Me.Link_OrdersSingleEdit.AutoSize = True
        Me.Link_OrdersSingleEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersSingleEdit.Location = New System.Drawing.Point(24, 73)
        Me.Link_OrdersSingleEdit.Name = "Link_OrdersSingleEdit"
        Me.Link_OrdersSingleEdit.Size = New System.Drawing.Size(119, 16)
        Me.Link_OrdersSingleEdit.TabIndex = 3
        Me.Link_OrdersSingleEdit.TabStop = True
        Me.Link_OrdersSingleEdit.Text = "Create/Edit Orders"
        '
        'Link_OrdersMulti
        '
        Me.Link_OrdersMulti.AutoSize = True
        Me.Link_OrdersMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersMulti.Location = New System.Drawing.Point(15, 45)
        Me.Link_OrdersMulti.Name = "Link_OrdersMulti"
        Me.Link_OrdersMulti.Size = New System.Drawing.Size(187, 16)
        Me.Link_OrdersMulti.TabIndex = 2
        Me.Link_OrdersMulti.TabStop = True
        Me.Link_OrdersMulti.Text = "Order Entry (Multi-Warehouse)"
        '
        'Link_OrdersHome
        '
        Me.Link_OrdersHome.AutoSize = True
        Me.Link_OrdersHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_OrdersHome.Location = New System.Drawing.Point(14, 24)
        Me.Link_OrdersHome.Name = "Link_OrdersHome"
        Me.Link_OrdersHome.Size = New System.Drawing.Size(196, 16)
        Me.Link_OrdersHome.TabIndex = 1
        Me.Link_OrdersHome.TabStop = True
        Me.Link_OrdersHome.Text = "Order Entry (Home Warehouse)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Orders Menu..."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.LightCyan
        Me.Label15.Location = New System.Drawing.Point(824, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 13)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "2nd Gen"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(260, 6)
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(884, 661)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PanelOrdersMenu)
        Me.Controls.Add(Me.PanelFileMenu)
        Me.Controls.Add(Me.LinkChgWarehouse)
        Me.Controls.Add(Me.m_RefreshWebLink)
        Me.Controls.Add(MainMemoryPanel)
        Me.Controls.Add(Me.LinkEULA)
        Me.Controls.Add(Me.MainInfo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 700)
        Me.MinimumSize = New System.Drawing.Size(900, 700)
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Menu Screen - EvmeRel 2015"
        MainMemoryPanel.ResumeLayout(False)
        MainMemoryPanel.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubCustListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFileMenu.ResumeLayout(False)
        Me.PanelFileMenu.PerformLayout()
        Me.PanelOrdersMenu.ResumeLayout(False)
        Me.PanelOrdersMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
