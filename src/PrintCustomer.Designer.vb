<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintCustomer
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintCustomer))
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesCallTranBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        ' For Mono: its AddNew makes the new letter current, as Windows does.
        Me.WDOmasterBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.PrintHeader = New System.Windows.Forms.Label()
        Me.m_PrtVersion = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.TableAdapterManager = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.HistoryTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.C_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.SalesCallTranTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SalesCallTranTableAdapter()
        Me.WDOmasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.WDOmasterTableAdapter()
        Me.TableAdapterManager2 = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.LetterC_noteTextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesCallTranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WDOmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'HistoryBindingSource
        '
        Me.HistoryBindingSource.DataMember = "History"
        Me.HistoryBindingSource.DataSource = Me.CustomerDataSet
        '
        'SalesCallTranBindingSource
        '
        Me.SalesCallTranBindingSource.DataMember = "SalesCallTran"
        Me.SalesCallTranBindingSource.DataSource = Me.CustomerDataSet
        '
        'WDOmasterBindingSource
        '
        Me.WDOmasterBindingSource.DataMember = "WDOmaster"
        Me.WDOmasterBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Bottom
        ReportDataSource1.Name = "SystemDataSet_Warehouse"
        ReportDataSource1.Value = Me.WarehouseBindingSource
        ReportDataSource2.Name = "CustomerDataSet_Billing"
        ReportDataSource2.Value = Me.BillingBindingSource
        ReportDataSource3.Name = "CustomerDataSet_ShipTo"
        ReportDataSource3.Value = Me.ShipToBindingSource
        ReportDataSource4.Name = "CustomerDataSet_History"
        ReportDataSource4.Value = Me.HistoryBindingSource
        ReportDataSource5.Name = "CustomerDataSet_SalesCallTran"
        ReportDataSource5.Value = Me.SalesCallTranBindingSource
        ReportDataSource6.Name = "OrdersDataSet_WDOmaster"
        ReportDataSource6.Value = Me.WDOmasterBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DisplayName = "Accounts"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 32)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(884, 579)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'Timer1
        '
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
        Me.TableAdapterManager1.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManager1.ZipcodeTableAdapter = Nothing
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Nothing
        Me.TableAdapterManager.HistoryTableAdapter = Me.HistoryTableAdapter
        Me.TableAdapterManager.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManager.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'HistoryTableAdapter
        '
        Me.HistoryTableAdapter.ClearBeforeFill = True
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'C_shipnoTextBox
        '
        Me.C_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipno", True))
        Me.C_shipnoTextBox.Location = New System.Drawing.Point(685, 6)
        Me.C_shipnoTextBox.MaxLength = 6
        Me.C_shipnoTextBox.Name = "C_shipnoTextBox"
        Me.C_shipnoTextBox.ReadOnly = True
        Me.C_shipnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_shipnoTextBox.TabIndex = 7
        Me.C_shipnoTextBox.TabStop = False
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(705, 7)
        Me.C_custnoTextBox.MaxLength = 6
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.ReadOnly = True
        Me.C_custnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_custnoTextBox.TabIndex = 6
        Me.C_custnoTextBox.TabStop = False
        '
        'SalesCallTranTableAdapter
        '
        Me.SalesCallTranTableAdapter.ClearBeforeFill = True
        '
        'WDOmasterTableAdapter
        '
        Me.WDOmasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.CalendarTableAdapter = Nothing
        Me.TableAdapterManager2.CardTranTableAdapter = Nothing
        Me.TableAdapterManager2.DetailKitTableAdapter = Nothing
        Me.TableAdapterManager2.DetailsTableAdapter = Nothing
        Me.TableAdapterManager2.DistributionTableAdapter = Nothing
        Me.TableAdapterManager2.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager2.LostSalesTableAdapter = Nothing
        Me.TableAdapterManager2.MasterTableAdapter = Nothing
        Me.TableAdapterManager2.PaymentTableAdapter = Nothing
        Me.TableAdapterManager2.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManager2.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManager2.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManager2.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.WDOmasterTableAdapter = Me.WDOmasterTableAdapter
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'LetterC_noteTextBox
        '
        Me.LetterC_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_note", True))
        Me.LetterC_noteTextBox.Location = New System.Drawing.Point(572, 11)
        Me.LetterC_noteTextBox.MaxLength = 3500
        Me.LetterC_noteTextBox.Name = "LetterC_noteTextBox"
        Me.LetterC_noteTextBox.ReadOnly = True
        Me.LetterC_noteTextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_noteTextBox.TabIndex = 63
        Me.LetterC_noteTextBox.TabStop = False
        '
        'LetterC_addr4TextBox
        '
        Me.LetterC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr4", True))
        Me.LetterC_addr4TextBox.Location = New System.Drawing.Point(598, 11)
        Me.LetterC_addr4TextBox.MaxLength = 50
        Me.LetterC_addr4TextBox.Name = "LetterC_addr4TextBox"
        Me.LetterC_addr4TextBox.ReadOnly = True
        Me.LetterC_addr4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr4TextBox.TabIndex = 62
        Me.LetterC_addr4TextBox.TabStop = False
        '
        'LetterC_addr3TextBox
        '
        Me.LetterC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr3", True))
        Me.LetterC_addr3TextBox.Location = New System.Drawing.Point(586, 11)
        Me.LetterC_addr3TextBox.MaxLength = 50
        Me.LetterC_addr3TextBox.Name = "LetterC_addr3TextBox"
        Me.LetterC_addr3TextBox.ReadOnly = True
        Me.LetterC_addr3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr3TextBox.TabIndex = 61
        Me.LetterC_addr3TextBox.TabStop = False
        '
        'LetterC_addr2TextBox
        '
        Me.LetterC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr2", True))
        Me.LetterC_addr2TextBox.Location = New System.Drawing.Point(622, 11)
        Me.LetterC_addr2TextBox.MaxLength = 50
        Me.LetterC_addr2TextBox.Name = "LetterC_addr2TextBox"
        Me.LetterC_addr2TextBox.ReadOnly = True
        Me.LetterC_addr2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr2TextBox.TabIndex = 60
        Me.LetterC_addr2TextBox.TabStop = False
        '
        'LetterC_addr1TextBox
        '
        Me.LetterC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr1", True))
        Me.LetterC_addr1TextBox.Location = New System.Drawing.Point(610, 11)
        Me.LetterC_addr1TextBox.MaxLength = 50
        Me.LetterC_addr1TextBox.Name = "LetterC_addr1TextBox"
        Me.LetterC_addr1TextBox.ReadOnly = True
        Me.LetterC_addr1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr1TextBox.TabIndex = 59
        Me.LetterC_addr1TextBox.TabStop = False
        '
        'LetterC_companyTextBox
        '
        Me.LetterC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_company", True))
        Me.LetterC_companyTextBox.Location = New System.Drawing.Point(635, 11)
        Me.LetterC_companyTextBox.MaxLength = 50
        Me.LetterC_companyTextBox.Name = "LetterC_companyTextBox"
        Me.LetterC_companyTextBox.ReadOnly = True
        Me.LetterC_companyTextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_companyTextBox.TabIndex = 58
        Me.LetterC_companyTextBox.TabStop = False
        '
        'LetterC_keyidTextBox
        '
        Me.LetterC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_keyid", True))
        Me.LetterC_keyidTextBox.Location = New System.Drawing.Point(646, 11)
        Me.LetterC_keyidTextBox.MaxLength = 6
        Me.LetterC_keyidTextBox.Name = "LetterC_keyidTextBox"
        Me.LetterC_keyidTextBox.ReadOnly = True
        Me.LetterC_keyidTextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_keyidTextBox.TabIndex = 57
        Me.LetterC_keyidTextBox.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(666, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(10, 28)
        Me.RichTextBox1.TabIndex = 56
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        '
        'LoadDataThreadRpt1
        '
        '
        'PrintCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 611)
        Me.Controls.Add(Me.LetterC_noteTextBox)
        Me.Controls.Add(Me.LetterC_addr4TextBox)
        Me.Controls.Add(Me.LetterC_addr3TextBox)
        Me.Controls.Add(Me.LetterC_addr2TextBox)
        Me.Controls.Add(Me.LetterC_addr1TextBox)
        Me.Controls.Add(Me.LetterC_companyTextBox)
        Me.Controls.Add(Me.LetterC_keyidTextBox)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.C_shipnoTextBox)
        Me.Controls.Add(Me.C_custnoTextBox)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.m_PrtVersion)
        Me.Controls.Add(Me.PrintHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "PrintCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesCallTranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WDOmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PrintHeader As System.Windows.Forms.Label
    Friend WithEvents m_PrtVersion As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents LoadDataThreadRpt1 As EvmeRel.LoadDataThreadRpt
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager1 As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents TableAdapterManager As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents ShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoryTableAdapter As EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
    Friend WithEvents HistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents C_shipnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_custnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesCallTranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesCallTranTableAdapter As EvmeRel.CustomerDataSetTableAdapters.SalesCallTranTableAdapter
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents WDOmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WDOmasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.WDOmasterTableAdapter
    Friend WithEvents TableAdapterManager2 As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents LetterC_noteTextBox As TextBox
    Friend WithEvents LetterC_addr4TextBox As TextBox
    Friend WithEvents LetterC_addr3TextBox As TextBox
    Friend WithEvents LetterC_addr2TextBox As TextBox
    Friend WithEvents LetterC_addr1TextBox As TextBox
    Friend WithEvents LetterC_companyTextBox As TextBox
    Friend WithEvents LetterC_keyidTextBox As TextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents BillingBindingSource As BindingSource
    Friend WithEvents BillingTableAdapter As CustomerDataSetTableAdapters.BillingTableAdapter
End Class
