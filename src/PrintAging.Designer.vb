Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintAging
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
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource28 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource29 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintAging))
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.PrdBalFwdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintHeader = New System.Windows.Forms.Label()
        Me.m_PrtVersion = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager2 = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.PaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaymentTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter()
        Me.TermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TermsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter()
        Me.BillingC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_cityTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_stateTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_zipTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_contactTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_locphoneTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_tolphoneTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_prtstateCheckBox = New System.Windows.Forms.CheckBox()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAutoMate = New System.Windows.Forms.Timer(Me.components)
        Me.PrdBalFwdTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.PrdBalFwdTableAdapter()
        Me.PrdBalC_keyidTextBox = New System.Windows.Forms.TextBox()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrdBalFwdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Warehouse"
        Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrdBalFwdBindingSource
        '
        Me.PrdBalFwdBindingSource.DataMember = "PrdBalFwd"
        Me.PrdBalFwdBindingSource.DataSource = Me.CustomerDataSet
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
        'PrintHeader
        '
        Me.PrintHeader.AutoSize = True
        Me.PrintHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintHeader.Location = New System.Drawing.Point(19, 6)
        Me.PrintHeader.Name = "PrintHeader"
        Me.PrintHeader.Size = New System.Drawing.Size(57, 20)
        Me.PrintHeader.TabIndex = 1
        Me.PrintHeader.Text = "Label1"
        Me.PrintHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'm_PrtVersion
        '
        Me.m_PrtVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PrtVersion.Location = New System.Drawing.Point(732, 4)
        Me.m_PrtVersion.MaxLength = 200
        Me.m_PrtVersion.Name = "m_PrtVersion"
        Me.m_PrtVersion.ReadOnly = True
        Me.m_PrtVersion.Size = New System.Drawing.Size(150, 20)
        Me.m_PrtVersion.TabIndex = 3
        Me.m_PrtVersion.TabStop = False
        Me.m_PrtVersion.Text = "Version Number"
        Me.m_PrtVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CalendarTableAdapter = Nothing
        Me.TableAdapterManager.CardTranTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DetailKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.DistributionTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.LostSalesTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.PaymentTableAdapter = Nothing
        Me.TableAdapterManager.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManager.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManager.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManager.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WDOmasterTableAdapter = Nothing
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(681, 10)
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.ReadOnly = True
        Me.C_companyTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_companyTextBox.TabIndex = 5
        Me.C_companyTextBox.TabStop = False
        '
        'C_invnoTextBox
        '
        Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "c_invno", True))
        Me.C_invnoTextBox.Location = New System.Drawing.Point(658, 10)
        Me.C_invnoTextBox.Name = "C_invnoTextBox"
        Me.C_invnoTextBox.ReadOnly = True
        Me.C_invnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_invnoTextBox.TabIndex = 7
        Me.C_invnoTextBox.TabStop = False
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CatalogTableAdapter = Nothing
        Me.TableAdapterManager1.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.LookUp1TableAdapter = Nothing
        Me.TableAdapterManager1.LookUp2TableAdapter = Nothing
        Me.TableAdapterManager1.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManager1.SalesCallTableAdapter = Nothing
        Me.TableAdapterManager1.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager1.SysMiscTableAdapter = Nothing
        Me.TableAdapterManager1.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager1.TermsTableAdapter = Nothing
        Me.TableAdapterManager1.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager1.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager1.UsersTableAdapter = Nothing
        Me.TableAdapterManager1.WarehouseTableAdapter = Nothing
        Me.TableAdapterManager1.ZipcodeTableAdapter = Nothing
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Bottom
        ReportDataSource26.Name = "SystemDataSet_Warehouse"
        ReportDataSource26.Value = Me.WarehouseBindingSource
        ReportDataSource27.Name = "OrdersDataSet_Invoice"
        ReportDataSource27.Value = Me.InvoiceBindingSource
        ReportDataSource28.Name = "CustomerDataSet_PrdBalFwd"
        ReportDataSource28.Value = Me.PrdBalFwdBindingSource
        ReportDataSource29.Name = "CustomerDataSet_Billing"
        ReportDataSource29.Value = Me.BillingBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource28)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource29)
        Me.ReportViewer1.LocalReport.DisplayName = "Aging"
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 39)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(884, 575)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.BillingTableAdapter = Nothing
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager2.DiscountTableAdapter = Nothing
        Me.TableAdapterManager2.HistoryTableAdapter = Nothing
        Me.TableAdapterManager2.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManager2.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager2.ShipToTableAdapter = Nothing
        Me.TableAdapterManager2.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager2.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'PaymentBindingSource
        '
        Me.PaymentBindingSource.DataMember = "Payment"
        Me.PaymentBindingSource.DataSource = Me.OrdersDataSet
        '
        'PaymentTableAdapter
        '
        Me.PaymentTableAdapter.ClearBeforeFill = True
        '
        'TermsBindingSource
        '
        Me.TermsBindingSource.DataMember = "Terms"
        Me.TermsBindingSource.DataSource = Me.SystemDataSet
        '
        'TermsTableAdapter
        '
        Me.TermsTableAdapter.ClearBeforeFill = True
        '
        'BillingC_companyTextBox
        '
        Me.BillingC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_company", True))
        Me.BillingC_companyTextBox.Location = New System.Drawing.Point(595, 11)
        Me.BillingC_companyTextBox.Name = "BillingC_companyTextBox"
        Me.BillingC_companyTextBox.ReadOnly = True
        Me.BillingC_companyTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_companyTextBox.TabIndex = 8
        Me.BillingC_companyTextBox.TabStop = False
        '
        'BillingC_addr1TextBox
        '
        Me.BillingC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr1", True))
        Me.BillingC_addr1TextBox.Location = New System.Drawing.Point(617, 11)
        Me.BillingC_addr1TextBox.Name = "BillingC_addr1TextBox"
        Me.BillingC_addr1TextBox.ReadOnly = True
        Me.BillingC_addr1TextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_addr1TextBox.TabIndex = 9
        Me.BillingC_addr1TextBox.TabStop = False
        '
        'BillingC_addr2TextBox
        '
        Me.BillingC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr2", True))
        Me.BillingC_addr2TextBox.Location = New System.Drawing.Point(639, 10)
        Me.BillingC_addr2TextBox.Name = "BillingC_addr2TextBox"
        Me.BillingC_addr2TextBox.ReadOnly = True
        Me.BillingC_addr2TextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_addr2TextBox.TabIndex = 10
        Me.BillingC_addr2TextBox.TabStop = False
        '
        'BillingC_addr3TextBox
        '
        Me.BillingC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr3", True))
        Me.BillingC_addr3TextBox.Location = New System.Drawing.Point(492, 11)
        Me.BillingC_addr3TextBox.Name = "BillingC_addr3TextBox"
        Me.BillingC_addr3TextBox.ReadOnly = True
        Me.BillingC_addr3TextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_addr3TextBox.TabIndex = 11
        Me.BillingC_addr3TextBox.TabStop = False
        '
        'BillingC_addr4TextBox
        '
        Me.BillingC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr4", True))
        Me.BillingC_addr4TextBox.Location = New System.Drawing.Point(514, 10)
        Me.BillingC_addr4TextBox.Name = "BillingC_addr4TextBox"
        Me.BillingC_addr4TextBox.ReadOnly = True
        Me.BillingC_addr4TextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_addr4TextBox.TabIndex = 12
        Me.BillingC_addr4TextBox.TabStop = False
        '
        'BillingC_cityTextBox
        '
        Me.BillingC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_city", True))
        Me.BillingC_cityTextBox.Location = New System.Drawing.Point(533, 11)
        Me.BillingC_cityTextBox.Name = "BillingC_cityTextBox"
        Me.BillingC_cityTextBox.ReadOnly = True
        Me.BillingC_cityTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_cityTextBox.TabIndex = 13
        Me.BillingC_cityTextBox.TabStop = False
        '
        'BillingC_stateTextBox
        '
        Me.BillingC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_state", True))
        Me.BillingC_stateTextBox.Location = New System.Drawing.Point(553, 11)
        Me.BillingC_stateTextBox.Name = "BillingC_stateTextBox"
        Me.BillingC_stateTextBox.ReadOnly = True
        Me.BillingC_stateTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_stateTextBox.TabIndex = 14
        Me.BillingC_stateTextBox.TabStop = False
        '
        'BillingC_zipTextBox
        '
        Me.BillingC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_zip", True))
        Me.BillingC_zipTextBox.Location = New System.Drawing.Point(573, 10)
        Me.BillingC_zipTextBox.Name = "BillingC_zipTextBox"
        Me.BillingC_zipTextBox.ReadOnly = True
        Me.BillingC_zipTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_zipTextBox.TabIndex = 15
        Me.BillingC_zipTextBox.TabStop = False
        '
        'BillingC_custnoTextBox
        '
        Me.BillingC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True))
        Me.BillingC_custnoTextBox.Location = New System.Drawing.Point(472, 12)
        Me.BillingC_custnoTextBox.Name = "BillingC_custnoTextBox"
        Me.BillingC_custnoTextBox.ReadOnly = True
        Me.BillingC_custnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_custnoTextBox.TabIndex = 16
        Me.BillingC_custnoTextBox.TabStop = False
        '
        'BillingC_contactTextBox
        '
        Me.BillingC_contactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_contact", True))
        Me.BillingC_contactTextBox.Location = New System.Drawing.Point(451, 9)
        Me.BillingC_contactTextBox.Name = "BillingC_contactTextBox"
        Me.BillingC_contactTextBox.ReadOnly = True
        Me.BillingC_contactTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_contactTextBox.TabIndex = 17
        Me.BillingC_contactTextBox.TabStop = False
        '
        'BillingC_locphoneTextBox
        '
        Me.BillingC_locphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_locphone", True))
        Me.BillingC_locphoneTextBox.Location = New System.Drawing.Point(409, 9)
        Me.BillingC_locphoneTextBox.Name = "BillingC_locphoneTextBox"
        Me.BillingC_locphoneTextBox.ReadOnly = True
        Me.BillingC_locphoneTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_locphoneTextBox.TabIndex = 18
        Me.BillingC_locphoneTextBox.TabStop = False
        '
        'BillingC_tolphoneTextBox
        '
        Me.BillingC_tolphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_tolphone", True))
        Me.BillingC_tolphoneTextBox.Location = New System.Drawing.Point(430, 8)
        Me.BillingC_tolphoneTextBox.Name = "BillingC_tolphoneTextBox"
        Me.BillingC_tolphoneTextBox.ReadOnly = True
        Me.BillingC_tolphoneTextBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_tolphoneTextBox.TabIndex = 19
        Me.BillingC_tolphoneTextBox.TabStop = False
        '
        'BillingC_prtstateCheckBox
        '
        Me.BillingC_prtstateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BillingBindingSource, "c_prtstate", True))
        Me.BillingC_prtstateCheckBox.Location = New System.Drawing.Point(705, 10)
        Me.BillingC_prtstateCheckBox.Name = "BillingC_prtstateCheckBox"
        Me.BillingC_prtstateCheckBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_prtstateCheckBox.TabIndex = 20
        Me.BillingC_prtstateCheckBox.TabStop = False
        Me.BillingC_prtstateCheckBox.UseVisualStyleBackColor = True
        '
        'TimerAutoMate
        '
        Me.TimerAutoMate.Interval = 500
        '
        'PrdBalFwdTableAdapter
        '
        Me.PrdBalFwdTableAdapter.ClearBeforeFill = True
        '
        'PrdBalC_keyidTextBox
        '
        Me.PrdBalC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrdBalFwdBindingSource, "c_keyid", True))
        Me.PrdBalC_keyidTextBox.Location = New System.Drawing.Point(395, 10)
        Me.PrdBalC_keyidTextBox.Name = "PrdBalC_keyidTextBox"
        Me.PrdBalC_keyidTextBox.ReadOnly = True
        Me.PrdBalC_keyidTextBox.Size = New System.Drawing.Size(10, 20)
        Me.PrdBalC_keyidTextBox.TabIndex = 21
        Me.PrdBalC_keyidTextBox.TabStop = False
        '
        'PrintAging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.PrdBalC_keyidTextBox)
        Me.Controls.Add(Me.BillingC_prtstateCheckBox)
        Me.Controls.Add(Me.BillingC_tolphoneTextBox)
        Me.Controls.Add(Me.BillingC_locphoneTextBox)
        Me.Controls.Add(Me.BillingC_contactTextBox)
        Me.Controls.Add(Me.BillingC_custnoTextBox)
        Me.Controls.Add(Me.BillingC_zipTextBox)
        Me.Controls.Add(Me.BillingC_stateTextBox)
        Me.Controls.Add(Me.BillingC_cityTextBox)
        Me.Controls.Add(Me.BillingC_addr4TextBox)
        Me.Controls.Add(Me.BillingC_addr3TextBox)
        Me.Controls.Add(Me.BillingC_addr2TextBox)
        Me.Controls.Add(Me.BillingC_addr1TextBox)
        Me.Controls.Add(Me.BillingC_companyTextBox)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.C_invnoTextBox)
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.m_PrtVersion)
        Me.Controls.Add(Me.PrintHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "PrintAging"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrdBalFwdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintHeader As System.Windows.Forms.Label
    Friend WithEvents m_PrtVersion As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents TableAdapterManager As OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_companyTextBox As TextBox
    Friend WithEvents C_invnoTextBox As TextBox
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents WarehouseBindingSource As BindingSource
    Friend WithEvents WarehouseTableAdapter As SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager1 As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ReportViewer1 As ReportViewer
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents BillingBindingSource As BindingSource
    Friend WithEvents BillingTableAdapter As CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManager2 As CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InvoiceBindingSource As BindingSource
    Friend WithEvents InvoiceTableAdapter As OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents PaymentBindingSource As BindingSource
    Friend WithEvents PaymentTableAdapter As OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents TermsBindingSource As BindingSource
    Friend WithEvents TermsTableAdapter As SystemDataSetTableAdapters.TermsTableAdapter
    Friend WithEvents BillingC_companyTextBox As TextBox
    Friend WithEvents BillingC_addr1TextBox As TextBox
    Friend WithEvents BillingC_addr2TextBox As TextBox
    Friend WithEvents BillingC_addr3TextBox As TextBox
    Friend WithEvents BillingC_addr4TextBox As TextBox
    Friend WithEvents BillingC_cityTextBox As TextBox
    Friend WithEvents BillingC_stateTextBox As TextBox
    Friend WithEvents BillingC_zipTextBox As TextBox
    Friend WithEvents BillingC_custnoTextBox As TextBox
    Friend WithEvents BillingC_contactTextBox As TextBox
    Friend WithEvents BillingC_locphoneTextBox As TextBox
    Friend WithEvents BillingC_tolphoneTextBox As TextBox
    Friend WithEvents BillingC_prtstateCheckBox As CheckBox
    Friend WithEvents LoadDataThreadRpt1 As LoadDataThreadRpt
    Friend WithEvents Timer1 As Timer
    Friend WithEvents TimerAutoMate As Timer
    Friend WithEvents PrdBalFwdBindingSource As BindingSource
    Friend WithEvents PrdBalFwdTableAdapter As CustomerDataSetTableAdapters.PrdBalFwdTableAdapter
    Friend WithEvents PrdBalC_keyidTextBox As TextBox
End Class
