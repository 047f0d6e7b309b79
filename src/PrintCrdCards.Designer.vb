<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PrintCrdCards
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintCrdCards))
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.PrintHeader = New System.Windows.Forms.Label()
        Me.m_PrtVersion = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CardTranBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CardTranTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter()
        Me.C_codeidTextBox = New System.Windows.Forms.TextBox()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Bottom
        ReportDataSource1.Name = "SystemDataSet_Warehouse"
        ReportDataSource1.Value = Me.WarehouseBindingSource
        ReportDataSource2.Name = "OrdersDataSet_CardTran"
        ReportDataSource2.Value = Me.CardTranBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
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
        'Timer1
        '
        '
        'CardTranBindingSource
        '
        Me.CardTranBindingSource.DataMember = "CardTran"
        Me.CardTranBindingSource.DataSource = Me.OrdersDataSet
        '
        'CardTranTableAdapter
        '
        Me.CardTranTableAdapter.ClearBeforeFill = True
        '
        'C_codeidTextBox
        '
        Me.C_codeidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CardTranBindingSource, "c_codeid", True))
        Me.C_codeidTextBox.Location = New System.Drawing.Point(579, 10)
        Me.C_codeidTextBox.Name = "C_codeidTextBox"
        Me.C_codeidTextBox.ReadOnly = True
        Me.C_codeidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_codeidTextBox.TabIndex = 4
        Me.C_codeidTextBox.TabStop = False
        '
        'PrintCrdCards
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Me.C_codeidTextBox)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.m_PrtVersion)
        Me.Controls.Add(Me.PrintHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "PrintCrdCards"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PrintHeader As System.Windows.Forms.Label
    Friend WithEvents m_PrtVersion As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents TableAdapterManager As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManagerSys As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents LoadDataThreadRpt1 As EvmeRel.LoadDataThreadRpt
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CardTranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CardTranTableAdapter As EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter
    Friend WithEvents C_codeidTextBox As System.Windows.Forms.TextBox
End Class
