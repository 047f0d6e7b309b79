Partial Class PrtOrders
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim cLab1 As System.Windows.Forms.Label
    Dim cLab2 As System.Windows.Forms.Label
    Dim cLab3 As System.Windows.Forms.Label
    Dim Label1 As System.Windows.Forms.Label
    Dim Label2 As System.Windows.Forms.Label
    Dim Label197 As System.Windows.Forms.Label
    Dim Label3 As System.Windows.Forms.Label
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrtOrders))
    Me.CmdEmail = New System.Windows.Forms.Button()
    Me.CmdPrint = New System.Windows.Forms.Button()
    Me.FormHeader = New System.Windows.Forms.Label()
    Me.OrdNumListBox = New System.Windows.Forms.ListBox()
    Me.m_Company = New System.Windows.Forms.TextBox()
    Me.m_BillEmail = New System.Windows.Forms.TextBox()
    Me.m_ShipEmail = New System.Windows.Forms.TextBox()
    Me.CustomerDataSet = New CustomerDataSet()
    Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
    Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
    Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
    Me.m_Working = New System.Windows.Forms.Label()
    Me.m_EmailInvMsg = New System.Windows.Forms.Label()
    Me.SystemDataSet = New SystemDataSet()
    Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
    Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
    Me.GeneralDataSet = New GeneralDataSet()
    Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
    Me.TableAdapterManager3 = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
    Me.m_PrtAutoMateCheckBox = New System.Windows.Forms.CheckBox()
    Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
    Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.OrdersDataSet = New OrdersDataSet()
    Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
    Me.TableAdapterManagerOrds = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
    Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
    Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
    Me.PrintBatchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PrintBatchTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PrintBatchTableAdapter()
    Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
    Me.InventoryDataSet = New InventoryDataSet()
    Me.PoShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.PoShipToTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.poShipToTableAdapter()
    Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
    cLab1 = New System.Windows.Forms.Label()
    cLab2 = New System.Windows.Forms.Label()
    cLab3 = New System.Windows.Forms.Label()
    Label1 = New System.Windows.Forms.Label()
    Label2 = New System.Windows.Forms.Label()
    Label197 = New System.Windows.Forms.Label()
    Label3 = New System.Windows.Forms.Label()
    CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrintBatchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'cLab1
    '
    cLab1.AutoSize = True
    cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    cLab1.Location = New System.Drawing.Point(8, 47)
    cLab1.Name = "cLab1"
    cLab1.Size = New System.Drawing.Size(95, 17)
    cLab1.TabIndex = 33
    cLab1.Text = "Print Queue"
    '
    'cLab2
    '
    cLab2.AutoSize = True
    cLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    cLab2.Location = New System.Drawing.Point(137, 53)
    cLab2.Name = "cLab2"
    cLab2.Size = New System.Drawing.Size(86, 15)
    cLab2.TabIndex = 34
    cLab2.Text = "ShipTo Name:"
    '
    'cLab3
    '
    cLab3.AutoSize = True
    cLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    cLab3.Location = New System.Drawing.Point(137, 136)
    cLab3.Name = "cLab3"
    cLab3.Size = New System.Drawing.Size(216, 15)
    cLab3.TabIndex = 35
    cLab3.Text = "Billing e-Mail Address... (Default As cc)"
    '
    'Label1
    '
    Label1.AutoSize = True
    Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label1.Location = New System.Drawing.Point(137, 95)
    Label1.Name = "Label1"
    Label1.Size = New System.Drawing.Size(252, 15)
    Label1.TabIndex = 43
    Label1.Text = "ShipTo e-Mail Address... (Default As SendTo)"
    '
    'Label2
    '
    Label2.AutoSize = True
    Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label2.Location = New System.Drawing.Point(301, 207)
    Label2.Name = "Label2"
    Label2.Size = New System.Drawing.Size(325, 13)
    Label2.TabIndex = 44
    Label2.Text = "All data is accessed from Server Database, not from current session."
    '
    'Label197
    '
    Label197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label197.Location = New System.Drawing.Point(10, 26)
    Label197.Name = "Label197"
    Label197.Size = New System.Drawing.Size(650, 4)
    Label197.TabIndex = 237
    '
    'Label3
    '
    Label3.AutoSize = True
    Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label3.Location = New System.Drawing.Point(362, 32)
    Label3.Name = "Label3"
    Label3.Size = New System.Drawing.Size(319, 26)
    Label3.TabIndex = 240
    Label3.Text = "Work Orders and AddOn's will Default Print Automation ON..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Other Types will Default" & _
    " To OFF and Will Not Allow Automation..."
    '
    'CmdEmail
    '
    Me.CmdEmail.Location = New System.Drawing.Point(219, 189)
    Me.CmdEmail.Name = "CmdEmail"
    Me.CmdEmail.Size = New System.Drawing.Size(75, 23)
    Me.CmdEmail.TabIndex = 26
    Me.CmdEmail.Text = "e-Mail"
    Me.CmdEmail.UseVisualStyleBackColor = True
    '
    'CmdPrint
    '
    Me.CmdPrint.Location = New System.Drawing.Point(141, 189)
    Me.CmdPrint.Name = "CmdPrint"
    Me.CmdPrint.Size = New System.Drawing.Size(75, 23)
    Me.CmdPrint.TabIndex = 27
    Me.CmdPrint.Text = "Print"
    Me.CmdPrint.UseVisualStyleBackColor = True
    '
    'FormHeader
    '
    Me.FormHeader.AutoSize = True
    Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormHeader.Location = New System.Drawing.Point(4, 4)
    Me.FormHeader.Name = "FormHeader"
    Me.FormHeader.Size = New System.Drawing.Size(118, 16)
    Me.FormHeader.TabIndex = 31
    Me.FormHeader.Text = "Template Setup"
    '
    'OrdNumListBox
    '
    Me.OrdNumListBox.FormattingEnabled = True
    Me.OrdNumListBox.Location = New System.Drawing.Point(6, 70)
    Me.OrdNumListBox.Name = "OrdNumListBox"
    Me.OrdNumListBox.Size = New System.Drawing.Size(120, 147)
    Me.OrdNumListBox.TabIndex = 0
    '
    'm_Company
    '
    Me.m_Company.Location = New System.Drawing.Point(140, 72)
    Me.m_Company.MaxLength = 50
    Me.m_Company.Name = "m_Company"
    Me.m_Company.ReadOnly = True
    Me.m_Company.Size = New System.Drawing.Size(274, 20)
    Me.m_Company.TabIndex = 40
    Me.m_Company.TabStop = False
    '
    'm_BillEmail
    '
    Me.m_BillEmail.Location = New System.Drawing.Point(140, 154)
    Me.m_BillEmail.MaxLength = 50
    Me.m_BillEmail.Name = "m_BillEmail"
    Me.m_BillEmail.ReadOnly = True
    Me.m_BillEmail.Size = New System.Drawing.Size(525, 20)
    Me.m_BillEmail.TabIndex = 41
    Me.m_BillEmail.TabStop = False
    '
    'm_ShipEmail
    '
    Me.m_ShipEmail.Location = New System.Drawing.Point(140, 112)
    Me.m_ShipEmail.MaxLength = 50
    Me.m_ShipEmail.Name = "m_ShipEmail"
    Me.m_ShipEmail.ReadOnly = True
    Me.m_ShipEmail.Size = New System.Drawing.Size(525, 20)
    Me.m_ShipEmail.TabIndex = 42
    Me.m_ShipEmail.TabStop = False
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
    Me.TableAdapterManagerCust.BillingTableAdapter = Nothing
    Me.TableAdapterManagerCust.Connection = Nothing
    Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
    Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
    Me.TableAdapterManagerCust.HistoryTableAdapter = Nothing
    Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
    Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
    Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
    Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
    Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    '
    'ShipToBindingSource
    '
    Me.ShipToBindingSource.DataMember = "ShipTo"
    Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
    '
    'ShipToTableAdapter
    '
    Me.ShipToTableAdapter.ClearBeforeFill = True
    '
    'm_Working
    '
    Me.m_Working.AutoSize = True
    Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.m_Working.Location = New System.Drawing.Point(303, 181)
    Me.m_Working.Name = "m_Working"
    Me.m_Working.Size = New System.Drawing.Size(82, 17)
    Me.m_Working.TabIndex = 45
    Me.m_Working.Text = "Working..."
    '
    'm_EmailInvMsg
    '
    Me.m_EmailInvMsg.AutoSize = True
    Me.m_EmailInvMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.m_EmailInvMsg.Location = New System.Drawing.Point(387, 133)
    Me.m_EmailInvMsg.Name = "m_EmailInvMsg"
    Me.m_EmailInvMsg.Size = New System.Drawing.Size(145, 17)
    Me.m_EmailInvMsg.TabIndex = 238
    Me.m_EmailInvMsg.Text = "eMail Invoice is On"
    '
    'SystemDataSet
    '
    Me.SystemDataSet.DataSetName = "SystemDataSet"
    Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'WarehouseBindingSource
    '
    Me.WarehouseBindingSource.DataMember = "Warehouse"
    Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
    '
    'WarehouseTableAdapter
    '
    Me.WarehouseTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManagerSys
    '
    Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
    Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
    Me.TableAdapterManagerSys.Connection = Nothing
    Me.TableAdapterManagerSys.LookUp1TableAdapter = Nothing
    Me.TableAdapterManagerSys.LookUp2TableAdapter = Nothing
    Me.TableAdapterManagerSys.MnuOptionsTableAdapter = Nothing
    Me.TableAdapterManagerSys.SalesCallTableAdapter = Nothing
    Me.TableAdapterManagerSys.SelOptionsTableAdapter = Nothing
    Me.TableAdapterManagerSys.SysMiscTableAdapter = Nothing
    Me.TableAdapterManagerSys.TaxCodesTableAdapter = Nothing
    Me.TableAdapterManagerSys.TermsTableAdapter = Nothing
    Me.TableAdapterManagerSys.UnitInchesTableAdapter = Nothing
    Me.TableAdapterManagerSys.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    Me.TableAdapterManagerSys.UserGroupsTableAdapter = Nothing
    Me.TableAdapterManagerSys.UserLicenseTableAdapter = Nothing
    Me.TableAdapterManagerSys.UsersTableAdapter = Nothing
    Me.TableAdapterManagerSys.WarehouseTableAdapter = Nothing
    Me.TableAdapterManagerSys.ZipcodeTableAdapter = Nothing
    '
    'GeneralDataSet
    '
    Me.GeneralDataSet.DataSetName = "GeneralDataSet"
    Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'GLsystemBindingSource
    '
    Me.GLsystemBindingSource.DataMember = "GLsystem"
    Me.GLsystemBindingSource.DataSource = Me.GeneralDataSet
    '
    'GLsystemTableAdapter
    '
    Me.GLsystemTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager3
    '
    Me.TableAdapterManager3.AccountsTableAdapter = Nothing
    Me.TableAdapterManager3.apDetailsTableAdapter = Nothing
    Me.TableAdapterManager3.apDistributionTableAdapter = Nothing
    Me.TableAdapterManager3.apMasterTableAdapter = Nothing
    Me.TableAdapterManager3.apPrtChecksTableAdapter = Nothing
    Me.TableAdapterManager3.apRegisterTableAdapter = Nothing
    Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager3.BusStatusTableAdapter = Nothing
    Me.TableAdapterManager3.GLsystemTableAdapter = Me.GLsystemTableAdapter
    Me.TableAdapterManager3.JournalTableAdapter = Nothing
    Me.TableAdapterManager3.LinkCodesTableAdapter = Nothing
    Me.TableAdapterManager3.RegisterTempTableAdapter = Nothing
    Me.TableAdapterManager3.TrackOrderTableAdapter = Nothing
    Me.TableAdapterManager3.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    '
    'm_PrtAutoMateCheckBox
    '
    Me.m_PrtAutoMateCheckBox.AutoSize = True
    Me.m_PrtAutoMateCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.m_PrtAutoMateCheckBox.Location = New System.Drawing.Point(461, 67)
    Me.m_PrtAutoMateCheckBox.Name = "m_PrtAutoMateCheckBox"
    Me.m_PrtAutoMateCheckBox.Size = New System.Drawing.Size(175, 21)
    Me.m_PrtAutoMateCheckBox.TabIndex = 239
    Me.m_PrtAutoMateCheckBox.TabStop = False
    Me.m_PrtAutoMateCheckBox.Text = "Print Automation ON"
    Me.m_PrtAutoMateCheckBox.UseVisualStyleBackColor = True
    '
    'C_keyidTextBox
    '
    Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True))
    Me.C_keyidTextBox.Location = New System.Drawing.Point(671, 110)
    Me.C_keyidTextBox.Name = "C_keyidTextBox"
    Me.C_keyidTextBox.ReadOnly = True
    Me.C_keyidTextBox.Size = New System.Drawing.Size(10, 20)
    Me.C_keyidTextBox.TabIndex = 241
    Me.C_keyidTextBox.TabStop = False
    '
    'DetailsBindingSource
    '
    Me.DetailsBindingSource.DataMember = "Details"
    Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
    '
    'OrdersDataSet
    '
    Me.OrdersDataSet.DataSetName = "OrdersDataSet"
    Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'InvoiceBindingSource
    '
    Me.InvoiceBindingSource.DataMember = "Invoice"
    Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
    '
    'InvoiceTableAdapter
    '
    Me.InvoiceTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManagerOrds
    '
    Me.TableAdapterManagerOrds.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManagerOrds.CalendarTableAdapter = Nothing
    Me.TableAdapterManagerOrds.CardTranTableAdapter = Nothing
    Me.TableAdapterManagerOrds.Connection = Nothing
    Me.TableAdapterManagerOrds.DetailKitTableAdapter = Nothing
    Me.TableAdapterManagerOrds.DetailsTableAdapter = Nothing
    Me.TableAdapterManagerOrds.DistributionTableAdapter = Nothing
    Me.TableAdapterManagerOrds.InvoiceTableAdapter = Nothing
    Me.TableAdapterManagerOrds.LostSalesTableAdapter = Nothing
    Me.TableAdapterManagerOrds.MasterTableAdapter = Nothing
    Me.TableAdapterManagerOrds.PaymentTableAdapter = Nothing
    Me.TableAdapterManagerOrds.PrintBatchTableAdapter = Nothing
    Me.TableAdapterManagerOrds.PrintQueueTableAdapter = Nothing
    Me.TableAdapterManagerOrds.TempDistributionTableAdapter = Nothing
    Me.TableAdapterManagerOrds.TempPaymentTableAdapter = Nothing
    Me.TableAdapterManagerOrds.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    Me.TableAdapterManagerOrds.WDOmasterTableAdapter = Nothing
    '
    'MasterBindingSource
    '
    Me.MasterBindingSource.DataMember = "Master"
    Me.MasterBindingSource.DataSource = Me.OrdersDataSet
    '
    'MasterTableAdapter
    '
    Me.MasterTableAdapter.ClearBeforeFill = True
    '
    'DetailsTableAdapter
    '
    Me.DetailsTableAdapter.ClearBeforeFill = True
    '
    'PrintBatchBindingSource
    '
    Me.PrintBatchBindingSource.DataMember = "PrintBatch"
    Me.PrintBatchBindingSource.DataSource = Me.OrdersDataSet
    '
    'PrintBatchTableAdapter
    '
    Me.PrintBatchTableAdapter.ClearBeforeFill = True
    '
    'DetailKitBindingSource
    '
    Me.DetailKitBindingSource.DataMember = "DetailKit"
    Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
    '
    'DetailKitTableAdapter
    '
    Me.DetailKitTableAdapter.ClearBeforeFill = True
    '
    'InventoryDataSet
    '
    Me.InventoryDataSet.DataSetName = "InventoryDataSet"
    Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
    'PrtOrders
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(684, 224)
    Me.Controls.Add(Me.C_keyidTextBox)
    Me.Controls.Add(Label3)
    Me.Controls.Add(Me.m_PrtAutoMateCheckBox)
    Me.Controls.Add(Me.m_EmailInvMsg)
    Me.Controls.Add(Label197)
    Me.Controls.Add(Me.m_Working)
    Me.Controls.Add(Label2)
    Me.Controls.Add(Label1)
    Me.Controls.Add(Me.m_ShipEmail)
    Me.Controls.Add(Me.m_BillEmail)
    Me.Controls.Add(Me.m_Company)
    Me.Controls.Add(Me.OrdNumListBox)
    Me.Controls.Add(cLab1)
    Me.Controls.Add(cLab2)
    Me.Controls.Add(cLab3)
    Me.Controls.Add(Me.FormHeader)
    Me.Controls.Add(Me.CmdEmail)
    Me.Controls.Add(Me.CmdPrint)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(700, 260)
    Me.MinimumSize = New System.Drawing.Size(700, 260)
    Me.Name = "PrtOrders"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Print Orders"
    CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrintBatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents CmdEmail As System.Windows.Forms.Button
  Friend WithEvents CmdPrint As System.Windows.Forms.Button
  Friend WithEvents FormHeader As System.Windows.Forms.Label
  Friend WithEvents OrdNumListBox As System.Windows.Forms.ListBox
  Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
  Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
  Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
  Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
  Friend WithEvents ShipToBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
  Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter

End Class
