<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintWork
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintWork))
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalendarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintHeader = New System.Windows.Forms.Label()
        Me.m_PrtVersion = New System.Windows.Forms.TextBox()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_shipviaTextBox = New System.Windows.Forms.TextBox()
        Me.C_routeTextBox = New System.Windows.Forms.TextBox()
        Me.C_addressTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CalendarTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.CalendarTableAdapter()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager2 = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalendarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.OrdersDataSet
        '
        'CalendarBindingSource
        '
        Me.CalendarBindingSource.DataMember = "Calendar"
        Me.CalendarBindingSource.DataSource = Me.OrdersDataSet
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
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(705, 10)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_keyidTextBox.TabIndex = 4
        Me.C_keyidTextBox.TabStop = False
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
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
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(681, 10)
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.ReadOnly = True
        Me.C_companyTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_companyTextBox.TabIndex = 5
        Me.C_companyTextBox.TabStop = False
        '
        'C_invnoTextBox
        '
        Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_invno", True))
        Me.C_invnoTextBox.Location = New System.Drawing.Point(658, 10)
        Me.C_invnoTextBox.Name = "C_invnoTextBox"
        Me.C_invnoTextBox.ReadOnly = True
        Me.C_invnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_invnoTextBox.TabIndex = 7
        Me.C_invnoTextBox.TabStop = False
        '
        'C_shipviaTextBox
        '
        Me.C_shipviaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipvia", True))
        Me.C_shipviaTextBox.Location = New System.Drawing.Point(636, 9)
        Me.C_shipviaTextBox.Name = "C_shipviaTextBox"
        Me.C_shipviaTextBox.ReadOnly = True
        Me.C_shipviaTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_shipviaTextBox.TabIndex = 9
        Me.C_shipviaTextBox.TabStop = False
        '
        'C_routeTextBox
        '
        Me.C_routeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_route", True))
        Me.C_routeTextBox.Location = New System.Drawing.Point(614, 8)
        Me.C_routeTextBox.Name = "C_routeTextBox"
        Me.C_routeTextBox.ReadOnly = True
        Me.C_routeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_routeTextBox.TabIndex = 10
        Me.C_routeTextBox.TabStop = False
        '
        'C_addressTextBox
        '
        Me.C_addressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_address", True))
        Me.C_addressTextBox.Location = New System.Drawing.Point(592, 8)
        Me.C_addressTextBox.Name = "C_addressTextBox"
        Me.C_addressTextBox.ReadOnly = True
        Me.C_addressTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_addressTextBox.TabIndex = 11
        Me.C_addressTextBox.TabStop = False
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
        ReportDataSource1.Name = "OrdersDataSet_Details"
        ReportDataSource1.Value = Me.DetailsBindingSource
        ReportDataSource2.Name = "SystemDataSet_Warehouse"
        ReportDataSource2.Value = Me.WarehouseBindingSource
        ReportDataSource3.Name = "OrdersDataSet_Master"
        ReportDataSource3.Value = Me.MasterBindingSource
        ReportDataSource4.Name = "OrdersDataSet_Calendar"
        ReportDataSource4.Value = Me.CalendarBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DisplayName = "OpenOrders"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 39)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(884, 575)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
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
        'LoadDataThreadRpt1
        '
        '
        'Timer1
        '
        '
        'CalendarTableAdapter
        '
        Me.CalendarTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.AdjustTableAdapter = Nothing
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.BomKitTableAdapter = Nothing
        Me.TableAdapterManager2.DetailsTableAdapter = Nothing
        Me.TableAdapterManager2.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager2.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManager2.MasterTableAdapter = Nothing
        Me.TableAdapterManager2.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.VendorTableAdapter = Nothing
        '
        'PrintWork
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.C_addressTextBox)
        Me.Controls.Add(Me.C_routeTextBox)
        Me.Controls.Add(Me.C_shipviaTextBox)
        Me.Controls.Add(Me.C_invnoTextBox)
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.m_PrtVersion)
        Me.Controls.Add(Me.PrintHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "PrintWork"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalendarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintHeader As Label
    Friend WithEvents m_PrtVersion As TextBox
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents C_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_invnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_shipviaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_routeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager1 As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DetailKitBindingSource As BindingSource
    Friend WithEvents DetailKitTableAdapter As OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents LoadDataThreadRpt1 As LoadDataThreadRpt
    Friend WithEvents Timer1 As Timer
    Friend WithEvents CalendarBindingSource As BindingSource
    Friend WithEvents CalendarTableAdapter As OrdersDataSetTableAdapters.CalendarTableAdapter
    Friend WithEvents InventoryDataSet As InventoryDataSet
    Friend WithEvents InventoryBindingSource As BindingSource
    Friend WithEvents InventoryTableAdapter As InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager2 As InventoryDataSetTableAdapters.TableAdapterManager
End Class
