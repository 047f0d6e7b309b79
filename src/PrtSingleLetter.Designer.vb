<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrtSingleLetter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrtSingleLetter))
        Me.WDOmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.PrintHeader = New System.Windows.Forms.Label()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.WDOmasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.WDOmasterTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.m_PrtVersion = New System.Windows.Forms.TextBox()
        CType(Me.WDOmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        ReportDataSource1.Name = "OrdersDataSet_WDOmaster"
        ReportDataSource1.Value = Me.WDOmasterBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DisplayName = "Accounts"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 36)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(884, 575)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'WDOmasterTableAdapter
        '
        Me.WDOmasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrd
        '
        Me.TableAdapterManagerOrd.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrd.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrd.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DetailKitTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.InvoiceTableAdapter = Nothing
        Me.TableAdapterManagerOrd.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrd.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrd.WDOmasterTableAdapter = Me.WDOmasterTableAdapter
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
        'PrtSingleLetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 611)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.m_PrtVersion)
        Me.Controls.Add(Me.PrintHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "PrtSingleLetter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.WDOmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintHeader As Label
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents WarehouseBindingSource As BindingSource
    Friend WithEvents WarehouseTableAdapter As SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager1 As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents WDOmasterBindingSource As BindingSource
    Friend WithEvents WDOmasterTableAdapter As OrdersDataSetTableAdapters.WDOmasterTableAdapter
    Friend WithEvents TableAdapterManagerOrd As OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_PrtVersion As TextBox
End Class
