<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrtPurchase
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
        Dim cLab73 As System.Windows.Forms.Label
        Dim cLab74 As System.Windows.Forms.Label
        Dim cLab75 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label118 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrtPurchase))
        Me.CmdEmail = New System.Windows.Forms.Button()
        Me.CmdPrint = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.OrdNumListBox = New System.Windows.Forms.ListBox()
        Me.m_Company = New System.Windows.Forms.TextBox()
        Me.m_BillEmail = New System.Windows.Forms.TextBox()
        Me.m_ShipEmail = New System.Windows.Forms.TextBox()
        Me.m_Working = New System.Windows.Forms.Label()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.m_PrtCost = New System.Windows.Forms.CheckBox()
        cLab73 = New System.Windows.Forms.Label()
        cLab74 = New System.Windows.Forms.Label()
        cLab75 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label118 = New System.Windows.Forms.Label()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab73
        '
        cLab73.AutoSize = True
        cLab73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab73.Location = New System.Drawing.Point(8, 47)
        cLab73.Name = "cLab1"
        cLab73.Size = New System.Drawing.Size(95, 17)
        cLab73.TabIndex = 33
        cLab73.Text = "Print Queue"
        '
        'cLab74
        '
        cLab74.AutoSize = True
        cLab74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab74.Location = New System.Drawing.Point(137, 53)
        cLab74.Name = "cLab2"
        cLab74.Size = New System.Drawing.Size(86, 15)
        cLab74.TabIndex = 34
        cLab74.Text = "Vendor Name:"
        '
        'cLab75
        '
        cLab75.AutoSize = True
        cLab75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab75.Location = New System.Drawing.Point(137, 136)
        cLab75.Name = "cLab3"
        cLab75.Size = New System.Drawing.Size(140, 15)
        cLab75.TabIndex = 35
        cLab75.Text = "Vendor e-Mail Address..."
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
        Me.m_ShipEmail.Location = New System.Drawing.Point(392, 112)
        Me.m_ShipEmail.MaxLength = 50
        Me.m_ShipEmail.Name = "m_ShipEmail"
        Me.m_ShipEmail.ReadOnly = True
        Me.m_ShipEmail.Size = New System.Drawing.Size(20, 20)
        Me.m_ShipEmail.TabIndex = 42
        Me.m_ShipEmail.TabStop = False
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
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.InventoryDataSet
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.AdjustTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BomKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VendorTableAdapter = Me.VendorTableAdapter
        '
        'm_PrtCost
        '
        Me.m_PrtCost.AutoSize = True
        Me.m_PrtCost.Location = New System.Drawing.Point(146, 106)
        Me.m_PrtCost.Name = "m_PrtCost"
        Me.m_PrtCost.Size = New System.Drawing.Size(125, 17)
        Me.m_PrtCost.TabIndex = 46
        Me.m_PrtCost.TabStop = False
        Me.m_PrtCost.Text = "Print Eistmated Costs"
        Me.m_PrtCost.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Label118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label118.Location = New System.Drawing.Point(5, 25)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(675, 4)
        Label118.TabIndex = 245
        '
        'PrtPurchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 224)
        Me.Controls.Add(Label118)
        Me.Controls.Add(Me.m_PrtCost)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_ShipEmail)
        Me.Controls.Add(Me.m_BillEmail)
        Me.Controls.Add(Me.m_Company)
        Me.Controls.Add(Me.OrdNumListBox)
        Me.Controls.Add(cLab73)
        Me.Controls.Add(cLab74)
        Me.Controls.Add(cLab75)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdEmail)
        Me.Controls.Add(Me.CmdPrint)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(700, 260)
        Me.MinimumSize = New System.Drawing.Size(700, 260)
        Me.Name = "PrtPurchase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Purchase Orders"
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CmdEmail As System.Windows.Forms.Button
    Friend WithEvents CmdPrint As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents OrdNumListBox As System.Windows.Forms.ListBox
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents MasterTableAdapter As EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents m_Company As System.Windows.Forms.TextBox
    Friend WithEvents m_BillEmail As System.Windows.Forms.TextBox
    Friend WithEvents m_ShipEmail As System.Windows.Forms.TextBox
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_PrtCost As System.Windows.Forms.CheckBox
End Class
