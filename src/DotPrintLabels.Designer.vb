<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DotPrintLabels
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DotPrintLabels))
        Me.PrintHeader = New System.Windows.Forms.Label()
        Me.m_PrtVersion = New System.Windows.Forms.TextBox()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.C_sortkeyTextBox = New System.Windows.Forms.TextBox()
        Me.m_PrtDialog = New System.Windows.Forms.Button()
        Me.m_IncludeQuotes = New System.Windows.Forms.CheckBox()
        Me.ComboInstalledPrinters = New System.Windows.Forms.ComboBox()
        Me.ComboPrtLanguage = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboPrtLine = New System.Windows.Forms.ComboBox()
        Me.ComboPrtColumn = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager2 = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintHeader
        '
        Me.PrintHeader.AutoSize = True
        Me.PrintHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintHeader.Location = New System.Drawing.Point(3, 6)
        Me.PrintHeader.Name = "PrintHeader"
        Me.PrintHeader.Size = New System.Drawing.Size(57, 20)
        Me.PrintHeader.TabIndex = 1
        Me.PrintHeader.Text = "Label1"
        Me.PrintHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'm_PrtVersion
        '
        Me.m_PrtVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PrtVersion.Location = New System.Drawing.Point(231, 4)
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
        Me.C_keyidTextBox.Location = New System.Drawing.Point(32, 189)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_keyidTextBox.TabIndex = 4
        Me.C_keyidTextBox.TabStop = False
        '
        'C_sortkeyTextBox
        '
        Me.C_sortkeyTextBox.Location = New System.Drawing.Point(11, 189)
        Me.C_sortkeyTextBox.Name = "C_sortkeyTextBox"
        Me.C_sortkeyTextBox.ReadOnly = True
        Me.C_sortkeyTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_sortkeyTextBox.TabIndex = 6
        Me.C_sortkeyTextBox.TabStop = False
        '
        'm_PrtDialog
        '
        Me.m_PrtDialog.Location = New System.Drawing.Point(279, 169)
        Me.m_PrtDialog.Name = "m_PrtDialog"
        Me.m_PrtDialog.Size = New System.Drawing.Size(45, 23)
        Me.m_PrtDialog.TabIndex = 7
        Me.m_PrtDialog.Text = "Print"
        Me.m_PrtDialog.UseVisualStyleBackColor = True
        '
        'm_IncludeQuotes
        '
        Me.m_IncludeQuotes.AutoSize = True
        Me.m_IncludeQuotes.Location = New System.Drawing.Point(266, 82)
        Me.m_IncludeQuotes.Name = "m_IncludeQuotes"
        Me.m_IncludeQuotes.Size = New System.Drawing.Size(98, 17)
        Me.m_IncludeQuotes.TabIndex = 8
        Me.m_IncludeQuotes.TabStop = False
        Me.m_IncludeQuotes.Text = "Include Quotes"
        Me.m_IncludeQuotes.UseVisualStyleBackColor = True
        '
        'ComboInstalledPrinters
        '
        Me.ComboInstalledPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboInstalledPrinters.FormattingEnabled = True
        Me.ComboInstalledPrinters.Location = New System.Drawing.Point(4, 135)
        Me.ComboInstalledPrinters.Name = "ComboInstalledPrinters"
        Me.ComboInstalledPrinters.Size = New System.Drawing.Size(377, 21)
        Me.ComboInstalledPrinters.TabIndex = 9
        '
        'ComboPrtLanguage
        '
        Me.ComboPrtLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPrtLanguage.FormattingEnabled = True
        Me.ComboPrtLanguage.Items.AddRange(New Object() {"ZPL", "EPL"})
        Me.ComboPrtLanguage.Location = New System.Drawing.Point(165, 82)
        Me.ComboPrtLanguage.Name = "ComboPrtLanguage"
        Me.ComboPrtLanguage.Size = New System.Drawing.Size(81, 21)
        Me.ComboPrtLanguage.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 17)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Select Printer..."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboPrtLine
        '
        Me.ComboPrtLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPrtLine.FormattingEnabled = True
        Me.ComboPrtLine.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboPrtLine.Location = New System.Drawing.Point(49, 82)
        Me.ComboPrtLine.Name = "ComboPrtLine"
        Me.ComboPrtLine.Size = New System.Drawing.Size(40, 21)
        Me.ComboPrtLine.TabIndex = 12
        '
        'ComboPrtColumn
        '
        Me.ComboPrtColumn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPrtColumn.FormattingEnabled = True
        Me.ComboPrtColumn.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboPrtColumn.Location = New System.Drawing.Point(96, 82)
        Me.ComboPrtColumn.Name = "ComboPrtColumn"
        Me.ComboPrtColumn.Size = New System.Drawing.Size(40, 21)
        Me.ComboPrtColumn.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(65, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Starting"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(48, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 17)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Line    Column"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Language"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManager.LookUp1TableAdapter = Nothing
        Me.TableAdapterManager.LookUp2TableAdapter = Nothing
        Me.TableAdapterManager.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AccountsTableAdapter = Nothing
        Me.TableAdapterManager1.apDetailsTableAdapter = Nothing
        Me.TableAdapterManager1.apDistributionTableAdapter = Nothing
        Me.TableAdapterManager1.apMasterTableAdapter = Nothing
        Me.TableAdapterManager1.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManager1.apRegisterTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BusStatusTableAdapter = Nothing
        Me.TableAdapterManager1.GLsystemTableAdapter = Me.GLsystemTableAdapter
        Me.TableAdapterManager1.JournalTableAdapter = Nothing
        Me.TableAdapterManager1.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManager1.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManager2.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager2.DiscountTableAdapter = Nothing
        Me.TableAdapterManager2.HistoryTableAdapter = Nothing
        Me.TableAdapterManager2.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager2.ShipToTableAdapter = Nothing
        Me.TableAdapterManager2.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager2.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DotPrintLabels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(384, 214)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboPrtColumn)
        Me.Controls.Add(Me.ComboPrtLine)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboPrtLanguage)
        Me.Controls.Add(Me.ComboInstalledPrinters)
        Me.Controls.Add(Me.m_IncludeQuotes)
        Me.Controls.Add(Me.m_PrtDialog)
        Me.Controls.Add(Me.C_sortkeyTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.m_PrtVersion)
        Me.Controls.Add(Me.PrintHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 250)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 250)
        Me.Name = "DotPrintLabels"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Labels..."
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintHeader As System.Windows.Forms.Label
    Friend WithEvents m_PrtVersion As System.Windows.Forms.TextBox
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_sortkeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_PrtDialog As System.Windows.Forms.Button
    Friend WithEvents m_IncludeQuotes As System.Windows.Forms.CheckBox
    Friend WithEvents ComboInstalledPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents ComboPrtLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboPrtLine As System.Windows.Forms.ComboBox
    Friend WithEvents ComboPrtColumn As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents GLsystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLsystemTableAdapter As EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManager1 As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManager2 As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
End Class
