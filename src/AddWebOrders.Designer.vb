<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddWebOrders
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
        Dim Label148 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddWebOrders))
        Me.CardCancelCmd = New System.Windows.Forms.Button()
        Me.CardApplyCmd = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.GenLedgerDataSet = New Global.EvmeRel.GenLedgerDataSet()
        Me.WebOrdersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebOrdersTableAdapter = New Global.EvmeRel.GenLedgerDataSetTableAdapters.WebOrdersTableAdapter()
        Me.TableAdapterManager = New Global.EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.OrdersDataSet = New Global.EvmeRel.OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New Global.EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManagerOrds = New Global.EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.C_keyidTextBox1 = New System.Windows.Forms.TextBox()
        Me.InventoryDataSet = New Global.EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New Global.EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New Global.EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.C_keyidTextBox2 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CustomerDataSet = New Global.EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New Global.EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerCust = New Global.EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altdisc4CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_altdisc3CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_altdisc2CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_altdisc1CheckBox = New System.Windows.Forms.CheckBox()
        Me.ItemC_altuom3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altuom2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altuom1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_uomTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altqty2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altqty1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_price5TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_price3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_price2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_price1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altqty4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altqty3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altprice3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altprice2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altprice1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_price4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_locationTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty5TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_qty1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_altvnd1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc5TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc4TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc3TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc2TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_disc1TextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_frmtypeTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_catalogTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_iwidthTextBox = New System.Windows.Forms.TextBox()
        Me.ItemC_wasteTextBox = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CardCmdClear = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.m_VersionHeader = New System.Windows.Forms.Label()
        Me.ItemC_altprice4TextBox = New System.Windows.Forms.TextBox()
        Label148 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        CType(Me.GenLedgerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebOrdersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label148
        '
        Label148.AutoSize = True
        Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.Location = New System.Drawing.Point(44, 35)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(130, 15)
        Label148.TabIndex = 190
        Label148.Text = "Line Items Added..."
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(314, 452)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(375, 4)
        Label3.TabIndex = 253
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(13, 22)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(670, 4)
        Label19.TabIndex = 252
        '
        'CardCancelCmd
        '
        Me.CardCancelCmd.Location = New System.Drawing.Point(528, 426)
        Me.CardCancelCmd.Name = "CardCancelCmd"
        Me.CardCancelCmd.Size = New System.Drawing.Size(75, 23)
        Me.CardCancelCmd.TabIndex = 2
        Me.CardCancelCmd.Text = "Cancel"
        Me.CardCancelCmd.UseVisualStyleBackColor = True
        '
        'CardApplyCmd
        '
        Me.CardApplyCmd.Location = New System.Drawing.Point(450, 426)
        Me.CardApplyCmd.Name = "CardApplyCmd"
        Me.CardApplyCmd.Size = New System.Drawing.Size(75, 23)
        Me.CardApplyCmd.TabIndex = 1
        Me.CardApplyCmd.Text = "Import"
        Me.CardApplyCmd.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(11, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(186, 15)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Processing Web Orders For:"
        '
        'GenLedgerDataSet
        '
        Me.GenLedgerDataSet.DataSetName = "GenLedgerDataSet"
        Me.GenLedgerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WebOrdersBindingSource
        '
        Me.WebOrdersBindingSource.DataMember = "WebOrders"
        Me.WebOrdersBindingSource.DataSource = Me.GenLedgerDataSet
        '
        'WebOrdersTableAdapter
        '
        Me.WebOrdersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountsTableAdapter = Nothing
        Me.TableAdapterManager.AcctTypesTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GLsystemTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.PrdClosedTableAdapter = Nothing
        Me.TableAdapterManager.RptTempTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Global.EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WebOrdersTableAdapter = Me.WebOrdersTableAdapter
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WebOrdersBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(17, 170)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_keyidTextBox.TabIndex = 255
        Me.C_keyidTextBox.TabStop = False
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
        'TableAdapterManagerOrds
        '
        Me.TableAdapterManagerOrds.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrds.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrds.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrds.DetailKitTableAdapter = Nothing
        Me.TableAdapterManagerOrds.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrds.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrds.InvoiceTableAdapter = Nothing
        Me.TableAdapterManagerOrds.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrds.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrds.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrds.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrds.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrds.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrds.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrds.UpdateOrder = Global.EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrds.WDOmasterTableAdapter = Nothing
        '
        'C_keyidTextBox1
        '
        Me.C_keyidTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True))
        Me.C_keyidTextBox1.Location = New System.Drawing.Point(18, 192)
        Me.C_keyidTextBox1.Name = "C_keyidTextBox1"
        Me.C_keyidTextBox1.ReadOnly = True
        Me.C_keyidTextBox1.Size = New System.Drawing.Size(10, 20)
        Me.C_keyidTextBox1.TabIndex = 256
        Me.C_keyidTextBox1.TabStop = False
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Nothing
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Nothing
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInvt.poShipToTableAdapter = Nothing
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerInvt.UpdateOrder = Global.EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'C_keyidTextBox2
        '
        Me.C_keyidTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True))
        Me.C_keyidTextBox2.Location = New System.Drawing.Point(18, 215)
        Me.C_keyidTextBox2.Name = "C_keyidTextBox2"
        Me.C_keyidTextBox2.ReadOnly = True
        Me.C_keyidTextBox2.Size = New System.Drawing.Size(10, 20)
        Me.C_keyidTextBox2.TabIndex = 257
        Me.C_keyidTextBox2.TabStop = False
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
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerCust.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = Global.EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(19, 238)
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.ReadOnly = True
        Me.C_custnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_custnoTextBox.TabIndex = 258
        Me.C_custnoTextBox.TabStop = False
        '
        'ItemC_altdisc4CheckBox
        '
        Me.ItemC_altdisc4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc4", True))
        Me.ItemC_altdisc4CheckBox.Enabled = False
        Me.ItemC_altdisc4CheckBox.Location = New System.Drawing.Point(14, 334)
        Me.ItemC_altdisc4CheckBox.Name = "ItemC_altdisc4CheckBox"
        Me.ItemC_altdisc4CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc4CheckBox.TabIndex = 291
        Me.ItemC_altdisc4CheckBox.TabStop = False
        Me.ItemC_altdisc4CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc3CheckBox
        '
        Me.ItemC_altdisc3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc3", True))
        Me.ItemC_altdisc3CheckBox.Enabled = False
        Me.ItemC_altdisc3CheckBox.Location = New System.Drawing.Point(14, 310)
        Me.ItemC_altdisc3CheckBox.Name = "ItemC_altdisc3CheckBox"
        Me.ItemC_altdisc3CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc3CheckBox.TabIndex = 290
        Me.ItemC_altdisc3CheckBox.TabStop = False
        Me.ItemC_altdisc3CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc2CheckBox
        '
        Me.ItemC_altdisc2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc2", True))
        Me.ItemC_altdisc2CheckBox.Enabled = False
        Me.ItemC_altdisc2CheckBox.Location = New System.Drawing.Point(14, 288)
        Me.ItemC_altdisc2CheckBox.Name = "ItemC_altdisc2CheckBox"
        Me.ItemC_altdisc2CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc2CheckBox.TabIndex = 293
        Me.ItemC_altdisc2CheckBox.TabStop = False
        Me.ItemC_altdisc2CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altdisc1CheckBox
        '
        Me.ItemC_altdisc1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InventoryBindingSource, "c_altdisc1", True))
        Me.ItemC_altdisc1CheckBox.Enabled = False
        Me.ItemC_altdisc1CheckBox.Location = New System.Drawing.Point(14, 264)
        Me.ItemC_altdisc1CheckBox.Name = "ItemC_altdisc1CheckBox"
        Me.ItemC_altdisc1CheckBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_altdisc1CheckBox.TabIndex = 292
        Me.ItemC_altdisc1CheckBox.TabStop = False
        Me.ItemC_altdisc1CheckBox.UseVisualStyleBackColor = True
        '
        'ItemC_altuom3TextBox
        '
        Me.ItemC_altuom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True))
        Me.ItemC_altuom3TextBox.Location = New System.Drawing.Point(18, 145)
        Me.ItemC_altuom3TextBox.MaxLength = 30
        Me.ItemC_altuom3TextBox.Name = "ItemC_altuom3TextBox"
        Me.ItemC_altuom3TextBox.ReadOnly = True
        Me.ItemC_altuom3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altuom3TextBox.TabIndex = 289
        Me.ItemC_altuom3TextBox.TabStop = False
        '
        'ItemC_altuom2TextBox
        '
        Me.ItemC_altuom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True))
        Me.ItemC_altuom2TextBox.Location = New System.Drawing.Point(18, 122)
        Me.ItemC_altuom2TextBox.MaxLength = 30
        Me.ItemC_altuom2TextBox.Name = "ItemC_altuom2TextBox"
        Me.ItemC_altuom2TextBox.ReadOnly = True
        Me.ItemC_altuom2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altuom2TextBox.TabIndex = 288
        Me.ItemC_altuom2TextBox.TabStop = False
        '
        'ItemC_altuom1TextBox
        '
        Me.ItemC_altuom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True))
        Me.ItemC_altuom1TextBox.Location = New System.Drawing.Point(18, 101)
        Me.ItemC_altuom1TextBox.MaxLength = 30
        Me.ItemC_altuom1TextBox.Name = "ItemC_altuom1TextBox"
        Me.ItemC_altuom1TextBox.ReadOnly = True
        Me.ItemC_altuom1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altuom1TextBox.TabIndex = 287
        Me.ItemC_altuom1TextBox.TabStop = False
        '
        'ItemC_uomTextBox
        '
        Me.ItemC_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True))
        Me.ItemC_uomTextBox.Location = New System.Drawing.Point(18, 79)
        Me.ItemC_uomTextBox.Name = "ItemC_uomTextBox"
        Me.ItemC_uomTextBox.ReadOnly = True
        Me.ItemC_uomTextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_uomTextBox.TabIndex = 286
        Me.ItemC_uomTextBox.TabStop = False
        '
        'ItemC_altqty2TextBox
        '
        Me.ItemC_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty2TextBox.Location = New System.Drawing.Point(1, 365)
        Me.ItemC_altqty2TextBox.Name = "ItemC_altqty2TextBox"
        Me.ItemC_altqty2TextBox.ReadOnly = True
        Me.ItemC_altqty2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altqty2TextBox.TabIndex = 282
        Me.ItemC_altqty2TextBox.TabStop = False
        Me.ItemC_altqty2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altqty1TextBox
        '
        Me.ItemC_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty1TextBox.Location = New System.Drawing.Point(1, 343)
        Me.ItemC_altqty1TextBox.MaxLength = 8
        Me.ItemC_altqty1TextBox.Name = "ItemC_altqty1TextBox"
        Me.ItemC_altqty1TextBox.ReadOnly = True
        Me.ItemC_altqty1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altqty1TextBox.TabIndex = 280
        Me.ItemC_altqty1TextBox.TabStop = False
        Me.ItemC_altqty1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price5TextBox
        '
        Me.ItemC_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price5TextBox.Location = New System.Drawing.Point(1, 203)
        Me.ItemC_price5TextBox.MaxLength = 10
        Me.ItemC_price5TextBox.Name = "ItemC_price5TextBox"
        Me.ItemC_price5TextBox.ReadOnly = True
        Me.ItemC_price5TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_price5TextBox.TabIndex = 277
        Me.ItemC_price5TextBox.TabStop = False
        Me.ItemC_price5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price3TextBox
        '
        Me.ItemC_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price3TextBox.Location = New System.Drawing.Point(1, 178)
        Me.ItemC_price3TextBox.MaxLength = 10
        Me.ItemC_price3TextBox.Name = "ItemC_price3TextBox"
        Me.ItemC_price3TextBox.ReadOnly = True
        Me.ItemC_price3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_price3TextBox.TabIndex = 276
        Me.ItemC_price3TextBox.TabStop = False
        Me.ItemC_price3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price2TextBox
        '
        Me.ItemC_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price2TextBox.Location = New System.Drawing.Point(1, 153)
        Me.ItemC_price2TextBox.MaxLength = 10
        Me.ItemC_price2TextBox.Name = "ItemC_price2TextBox"
        Me.ItemC_price2TextBox.ReadOnly = True
        Me.ItemC_price2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_price2TextBox.TabIndex = 275
        Me.ItemC_price2TextBox.TabStop = False
        Me.ItemC_price2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price1TextBox
        '
        Me.ItemC_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price1TextBox.Location = New System.Drawing.Point(5, 78)
        Me.ItemC_price1TextBox.MaxLength = 10
        Me.ItemC_price1TextBox.Name = "ItemC_price1TextBox"
        Me.ItemC_price1TextBox.ReadOnly = True
        Me.ItemC_price1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_price1TextBox.TabIndex = 274
        Me.ItemC_price1TextBox.TabStop = False
        Me.ItemC_price1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altqty4TextBox
        '
        Me.ItemC_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty4TextBox.Location = New System.Drawing.Point(1, 409)
        Me.ItemC_altqty4TextBox.Name = "ItemC_altqty4TextBox"
        Me.ItemC_altqty4TextBox.ReadOnly = True
        Me.ItemC_altqty4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altqty4TextBox.TabIndex = 285
        Me.ItemC_altqty4TextBox.TabStop = False
        Me.ItemC_altqty4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altqty3TextBox
        '
        Me.ItemC_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ItemC_altqty3TextBox.Location = New System.Drawing.Point(1, 387)
        Me.ItemC_altqty3TextBox.Name = "ItemC_altqty3TextBox"
        Me.ItemC_altqty3TextBox.ReadOnly = True
        Me.ItemC_altqty3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altqty3TextBox.TabIndex = 284
        Me.ItemC_altqty3TextBox.TabStop = False
        Me.ItemC_altqty3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altprice3TextBox
        '
        Me.ItemC_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_altprice3TextBox.Location = New System.Drawing.Point(1, 294)
        Me.ItemC_altprice3TextBox.MaxLength = 10
        Me.ItemC_altprice3TextBox.Name = "ItemC_altprice3TextBox"
        Me.ItemC_altprice3TextBox.ReadOnly = True
        Me.ItemC_altprice3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altprice3TextBox.TabIndex = 283
        Me.ItemC_altprice3TextBox.TabStop = False
        Me.ItemC_altprice3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altprice2TextBox
        '
        Me.ItemC_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_altprice2TextBox.Location = New System.Drawing.Point(1, 272)
        Me.ItemC_altprice2TextBox.MaxLength = 10
        Me.ItemC_altprice2TextBox.Name = "ItemC_altprice2TextBox"
        Me.ItemC_altprice2TextBox.ReadOnly = True
        Me.ItemC_altprice2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altprice2TextBox.TabIndex = 281
        Me.ItemC_altprice2TextBox.TabStop = False
        Me.ItemC_altprice2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_altprice1TextBox
        '
        Me.ItemC_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True))
        Me.ItemC_altprice1TextBox.Location = New System.Drawing.Point(1, 250)
        Me.ItemC_altprice1TextBox.MaxLength = 10
        Me.ItemC_altprice1TextBox.Name = "ItemC_altprice1TextBox"
        Me.ItemC_altprice1TextBox.ReadOnly = True
        Me.ItemC_altprice1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altprice1TextBox.TabIndex = 279
        Me.ItemC_altprice1TextBox.TabStop = False
        Me.ItemC_altprice1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_price4TextBox
        '
        Me.ItemC_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ItemC_price4TextBox.Location = New System.Drawing.Point(1, 228)
        Me.ItemC_price4TextBox.MaxLength = 10
        Me.ItemC_price4TextBox.Name = "ItemC_price4TextBox"
        Me.ItemC_price4TextBox.ReadOnly = True
        Me.ItemC_price4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_price4TextBox.TabIndex = 278
        Me.ItemC_price4TextBox.TabStop = False
        Me.ItemC_price4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_locationTextBox
        '
        Me.ItemC_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True))
        Me.ItemC_locationTextBox.Location = New System.Drawing.Point(149, 382)
        Me.ItemC_locationTextBox.Name = "ItemC_locationTextBox"
        Me.ItemC_locationTextBox.ReadOnly = True
        Me.ItemC_locationTextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_locationTextBox.TabIndex = 417
        Me.ItemC_locationTextBox.TabStop = False
        '
        'ItemC_qty4TextBox
        '
        Me.ItemC_qty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty4", True))
        Me.ItemC_qty4TextBox.Location = New System.Drawing.Point(36, 401)
        Me.ItemC_qty4TextBox.MaxLength = 5
        Me.ItemC_qty4TextBox.Name = "ItemC_qty4TextBox"
        Me.ItemC_qty4TextBox.ReadOnly = True
        Me.ItemC_qty4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_qty4TextBox.TabIndex = 416
        Me.ItemC_qty4TextBox.TabStop = False
        '
        'ItemC_qty5TextBox
        '
        Me.ItemC_qty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty5", True))
        Me.ItemC_qty5TextBox.Location = New System.Drawing.Point(25, 401)
        Me.ItemC_qty5TextBox.MaxLength = 5
        Me.ItemC_qty5TextBox.Name = "ItemC_qty5TextBox"
        Me.ItemC_qty5TextBox.ReadOnly = True
        Me.ItemC_qty5TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_qty5TextBox.TabIndex = 415
        Me.ItemC_qty5TextBox.TabStop = False
        '
        'ItemC_qty2TextBox
        '
        Me.ItemC_qty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty2", True))
        Me.ItemC_qty2TextBox.Location = New System.Drawing.Point(46, 402)
        Me.ItemC_qty2TextBox.MaxLength = 5
        Me.ItemC_qty2TextBox.Name = "ItemC_qty2TextBox"
        Me.ItemC_qty2TextBox.ReadOnly = True
        Me.ItemC_qty2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_qty2TextBox.TabIndex = 414
        Me.ItemC_qty2TextBox.TabStop = False
        '
        'ItemC_qty3TextBox
        '
        Me.ItemC_qty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty3", True))
        Me.ItemC_qty3TextBox.Location = New System.Drawing.Point(57, 402)
        Me.ItemC_qty3TextBox.MaxLength = 5
        Me.ItemC_qty3TextBox.Name = "ItemC_qty3TextBox"
        Me.ItemC_qty3TextBox.ReadOnly = True
        Me.ItemC_qty3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_qty3TextBox.TabIndex = 413
        Me.ItemC_qty3TextBox.TabStop = False
        '
        'ItemC_qty1TextBox
        '
        Me.ItemC_qty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_qty1", True))
        Me.ItemC_qty1TextBox.Location = New System.Drawing.Point(70, 402)
        Me.ItemC_qty1TextBox.MaxLength = 5
        Me.ItemC_qty1TextBox.Name = "ItemC_qty1TextBox"
        Me.ItemC_qty1TextBox.ReadOnly = True
        Me.ItemC_qty1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_qty1TextBox.TabIndex = 412
        Me.ItemC_qty1TextBox.TabStop = False
        '
        'ItemC_altvnd3TextBox
        '
        Me.ItemC_altvnd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd3", True))
        Me.ItemC_altvnd3TextBox.Location = New System.Drawing.Point(128, 382)
        Me.ItemC_altvnd3TextBox.Name = "ItemC_altvnd3TextBox"
        Me.ItemC_altvnd3TextBox.ReadOnly = True
        Me.ItemC_altvnd3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altvnd3TextBox.TabIndex = 411
        Me.ItemC_altvnd3TextBox.TabStop = False
        '
        'ItemC_altvnd2TextBox
        '
        Me.ItemC_altvnd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd2", True))
        Me.ItemC_altvnd2TextBox.Location = New System.Drawing.Point(116, 382)
        Me.ItemC_altvnd2TextBox.Name = "ItemC_altvnd2TextBox"
        Me.ItemC_altvnd2TextBox.ReadOnly = True
        Me.ItemC_altvnd2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altvnd2TextBox.TabIndex = 410
        Me.ItemC_altvnd2TextBox.TabStop = False
        '
        'ItemC_altvnd1TextBox
        '
        Me.ItemC_altvnd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altvnd1", True))
        Me.ItemC_altvnd1TextBox.Location = New System.Drawing.Point(105, 382)
        Me.ItemC_altvnd1TextBox.Name = "ItemC_altvnd1TextBox"
        Me.ItemC_altvnd1TextBox.ReadOnly = True
        Me.ItemC_altvnd1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altvnd1TextBox.TabIndex = 409
        Me.ItemC_altvnd1TextBox.TabStop = False
        '
        'ItemC_disc5TextBox
        '
        Me.ItemC_disc5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc5", True))
        Me.ItemC_disc5TextBox.Location = New System.Drawing.Point(93, 382)
        Me.ItemC_disc5TextBox.Name = "ItemC_disc5TextBox"
        Me.ItemC_disc5TextBox.ReadOnly = True
        Me.ItemC_disc5TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_disc5TextBox.TabIndex = 408
        Me.ItemC_disc5TextBox.TabStop = False
        '
        'ItemC_disc4TextBox
        '
        Me.ItemC_disc4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc4", True))
        Me.ItemC_disc4TextBox.Location = New System.Drawing.Point(82, 382)
        Me.ItemC_disc4TextBox.Name = "ItemC_disc4TextBox"
        Me.ItemC_disc4TextBox.ReadOnly = True
        Me.ItemC_disc4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_disc4TextBox.TabIndex = 407
        Me.ItemC_disc4TextBox.TabStop = False
        '
        'ItemC_disc3TextBox
        '
        Me.ItemC_disc3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc3", True))
        Me.ItemC_disc3TextBox.Location = New System.Drawing.Point(104, 402)
        Me.ItemC_disc3TextBox.Name = "ItemC_disc3TextBox"
        Me.ItemC_disc3TextBox.ReadOnly = True
        Me.ItemC_disc3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_disc3TextBox.TabIndex = 406
        Me.ItemC_disc3TextBox.TabStop = False
        '
        'ItemC_disc2TextBox
        '
        Me.ItemC_disc2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc2", True))
        Me.ItemC_disc2TextBox.Location = New System.Drawing.Point(92, 403)
        Me.ItemC_disc2TextBox.Name = "ItemC_disc2TextBox"
        Me.ItemC_disc2TextBox.ReadOnly = True
        Me.ItemC_disc2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_disc2TextBox.TabIndex = 405
        Me.ItemC_disc2TextBox.TabStop = False
        '
        'ItemC_disc1TextBox
        '
        Me.ItemC_disc1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_disc1", True))
        Me.ItemC_disc1TextBox.Location = New System.Drawing.Point(82, 402)
        Me.ItemC_disc1TextBox.Name = "ItemC_disc1TextBox"
        Me.ItemC_disc1TextBox.ReadOnly = True
        Me.ItemC_disc1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_disc1TextBox.TabIndex = 404
        Me.ItemC_disc1TextBox.TabStop = False
        '
        'ItemC_frmtypeTextBox
        '
        Me.ItemC_frmtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_frmtype", True))
        Me.ItemC_frmtypeTextBox.Location = New System.Drawing.Point(138, 383)
        Me.ItemC_frmtypeTextBox.MaxLength = 3
        Me.ItemC_frmtypeTextBox.Name = "ItemC_frmtypeTextBox"
        Me.ItemC_frmtypeTextBox.ReadOnly = True
        Me.ItemC_frmtypeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_frmtypeTextBox.TabIndex = 403
        Me.ItemC_frmtypeTextBox.TabStop = False
        '
        'ItemC_catalogTextBox
        '
        Me.ItemC_catalogTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_catalog", True))
        Me.ItemC_catalogTextBox.Location = New System.Drawing.Point(1, 130)
        Me.ItemC_catalogTextBox.MaxLength = 50
        Me.ItemC_catalogTextBox.Name = "ItemC_catalogTextBox"
        Me.ItemC_catalogTextBox.ReadOnly = True
        Me.ItemC_catalogTextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_catalogTextBox.TabIndex = 419
        Me.ItemC_catalogTextBox.TabStop = False
        '
        'ItemC_vendnoTextBox
        '
        Me.ItemC_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True))
        Me.ItemC_vendnoTextBox.Location = New System.Drawing.Point(3, 107)
        Me.ItemC_vendnoTextBox.MaxLength = 57
        Me.ItemC_vendnoTextBox.Name = "ItemC_vendnoTextBox"
        Me.ItemC_vendnoTextBox.ReadOnly = True
        Me.ItemC_vendnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_vendnoTextBox.TabIndex = 418
        Me.ItemC_vendnoTextBox.TabStop = False
        '
        'ItemC_iwidthTextBox
        '
        Me.ItemC_iwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True))
        Me.ItemC_iwidthTextBox.Location = New System.Drawing.Point(1, 317)
        Me.ItemC_iwidthTextBox.Name = "ItemC_iwidthTextBox"
        Me.ItemC_iwidthTextBox.ReadOnly = True
        Me.ItemC_iwidthTextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_iwidthTextBox.TabIndex = 420
        Me.ItemC_iwidthTextBox.TabStop = False
        Me.ItemC_iwidthTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ItemC_wasteTextBox
        '
        Me.ItemC_wasteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_waste", True))
        Me.ItemC_wasteTextBox.Location = New System.Drawing.Point(12, 401)
        Me.ItemC_wasteTextBox.Name = "ItemC_wasteTextBox"
        Me.ItemC_wasteTextBox.ReadOnly = True
        Me.ItemC_wasteTextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_wasteTextBox.TabIndex = 421
        Me.ItemC_wasteTextBox.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(47, 56)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(600, 316)
        Me.ListBox1.TabIndex = 422
        Me.ListBox1.TabStop = False
        '
        'CardCmdClear
        '
        Me.CardCmdClear.Location = New System.Drawing.Point(613, 426)
        Me.CardCmdClear.Name = "CardCmdClear"
        Me.CardCmdClear.Size = New System.Drawing.Size(75, 23)
        Me.CardCmdClear.TabIndex = 3
        Me.CardCmdClear.Text = "Clear"
        Me.CardCmdClear.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(176, 379)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(514, 39)
        Me.Label1.TabIndex = 423
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 447)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(281, 13)
        Me.Label2.TabIndex = 424
        Me.Label2.Text = "Use EvmerelWeb Tools for Maintenance of Web Orders…"
        '
        'm_VersionHeader
        '
        Me.m_VersionHeader.AutoSize = True
        Me.m_VersionHeader.Location = New System.Drawing.Point(597, 5)
        Me.m_VersionHeader.Name = "m_VersionHeader"
        Me.m_VersionHeader.Size = New System.Drawing.Size(82, 13)
        Me.m_VersionHeader.TabIndex = 425
        Me.m_VersionHeader.Text = "Version Number"
        Me.m_VersionHeader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ItemC_altprice4TextBox
        '
        Me.ItemC_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True))
        Me.ItemC_altprice4TextBox.Location = New System.Drawing.Point(120, 403)
        Me.ItemC_altprice4TextBox.MaxLength = 10
        Me.ItemC_altprice4TextBox.Name = "ItemC_altprice4TextBox"
        Me.ItemC_altprice4TextBox.ReadOnly = True
        Me.ItemC_altprice4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.ItemC_altprice4TextBox.TabIndex = 426
        Me.ItemC_altprice4TextBox.TabStop = False
        Me.ItemC_altprice4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AddWebOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(694, 461)
        Me.Controls.Add(Me.ItemC_altprice4TextBox)
        Me.Controls.Add(Me.m_VersionHeader)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CardCmdClear)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ItemC_wasteTextBox)
        Me.Controls.Add(Me.ItemC_iwidthTextBox)
        Me.Controls.Add(Me.ItemC_catalogTextBox)
        Me.Controls.Add(Me.ItemC_vendnoTextBox)
        Me.Controls.Add(Me.ItemC_locationTextBox)
        Me.Controls.Add(Me.ItemC_qty4TextBox)
        Me.Controls.Add(Me.ItemC_qty5TextBox)
        Me.Controls.Add(Me.ItemC_qty2TextBox)
        Me.Controls.Add(Me.ItemC_qty3TextBox)
        Me.Controls.Add(Me.ItemC_qty1TextBox)
        Me.Controls.Add(Me.ItemC_altvnd3TextBox)
        Me.Controls.Add(Me.ItemC_altvnd2TextBox)
        Me.Controls.Add(Me.ItemC_altvnd1TextBox)
        Me.Controls.Add(Me.ItemC_disc5TextBox)
        Me.Controls.Add(Me.ItemC_disc4TextBox)
        Me.Controls.Add(Me.ItemC_disc3TextBox)
        Me.Controls.Add(Me.ItemC_disc2TextBox)
        Me.Controls.Add(Me.ItemC_disc1TextBox)
        Me.Controls.Add(Me.ItemC_frmtypeTextBox)
        Me.Controls.Add(Me.ItemC_altdisc4CheckBox)
        Me.Controls.Add(Me.ItemC_altdisc3CheckBox)
        Me.Controls.Add(Me.ItemC_altdisc2CheckBox)
        Me.Controls.Add(Me.ItemC_altdisc1CheckBox)
        Me.Controls.Add(Me.ItemC_altuom3TextBox)
        Me.Controls.Add(Me.ItemC_altuom2TextBox)
        Me.Controls.Add(Me.ItemC_altuom1TextBox)
        Me.Controls.Add(Me.ItemC_uomTextBox)
        Me.Controls.Add(Me.ItemC_altqty2TextBox)
        Me.Controls.Add(Me.ItemC_altqty1TextBox)
        Me.Controls.Add(Me.ItemC_price5TextBox)
        Me.Controls.Add(Me.ItemC_price3TextBox)
        Me.Controls.Add(Me.ItemC_price2TextBox)
        Me.Controls.Add(Me.ItemC_price1TextBox)
        Me.Controls.Add(Me.ItemC_altqty4TextBox)
        Me.Controls.Add(Me.ItemC_altqty3TextBox)
        Me.Controls.Add(Me.ItemC_altprice3TextBox)
        Me.Controls.Add(Me.ItemC_altprice2TextBox)
        Me.Controls.Add(Me.ItemC_altprice1TextBox)
        Me.Controls.Add(Me.ItemC_price4TextBox)
        Me.Controls.Add(Me.C_custnoTextBox)
        Me.Controls.Add(Me.C_keyidTextBox2)
        Me.Controls.Add(Me.C_keyidTextBox1)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label148)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CardCancelCmd)
        Me.Controls.Add(Me.CardApplyCmd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(710, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(710, 500)
        Me.Name = "AddWebOrders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Web Orders"
        CType(Me.GenLedgerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebOrdersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CardCancelCmd As System.Windows.Forms.Button
    Friend WithEvents CardApplyCmd As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents GenLedgerDataSet As Global.EvmeRel.GenLedgerDataSet
    Friend WithEvents WebOrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WebOrdersTableAdapter As Global.EvmeRel.GenLedgerDataSetTableAdapters.WebOrdersTableAdapter
    Friend WithEvents TableAdapterManager As Global.EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As Global.EvmeRel.OrdersDataSet
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As Global.EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents TableAdapterManagerOrds As Global.EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_keyidTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InventoryDataSet As Global.EvmeRel.InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As Global.EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As Global.EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_keyidTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CustomerDataSet As Global.EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As Global.EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManagerCust As Global.EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_custnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altdisc4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemC_altdisc3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemC_altdisc2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemC_altdisc1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemC_altuom3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altuom2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altuom1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_uomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altqty2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altqty1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_price5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_price3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_price2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_price1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altqty4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altqty3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altprice3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altprice2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altprice1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_price4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_locationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_qty4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_qty5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_qty2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_qty3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_qty1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altvnd3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altvnd2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_altvnd1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_disc5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_disc4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_disc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_disc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_disc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_frmtypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_catalogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_vendnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_iwidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_wasteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents CardCmdClear As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents m_VersionHeader As System.Windows.Forms.Label
    Friend WithEvents ItemC_altprice4TextBox As System.Windows.Forms.TextBox
End Class
