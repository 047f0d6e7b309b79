<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetShipTo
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
        Dim C_addr4Label1 As System.Windows.Forms.Label
        Dim C_addr3Label As System.Windows.Forms.Label
        Dim C_addr2Label As System.Windows.Forms.Label
        Dim C_addr1Label1 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetShipTo))
        Me.m_ShipToPanel = New System.Windows.Forms.Panel
        Me.ShipToC_typeorderTextBox = New System.Windows.Forms.TextBox
        Me.PoShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet
        Me.ShipToCmdCancel = New System.Windows.Forms.Button
        Me.ShipToCmdApply = New System.Windows.Forms.Button
        Me.ShipToC_addr4TextBox = New System.Windows.Forms.TextBox
        Me.ShipToC_addr3TextBox = New System.Windows.Forms.TextBox
        Me.ShipToC_addr2TextBox = New System.Windows.Forms.TextBox
        Me.ShipToC_addr1TextBox = New System.Windows.Forms.TextBox
        Me.ShipToC_statcodeTextBox = New System.Windows.Forms.TextBox
        Me.ShipToC_ponumTextBox = New System.Windows.Forms.TextBox
        Me.ShipToC_keyidTextBox = New System.Windows.Forms.TextBox
        Me.PoShipToTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.poShipToTableAdapter
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
        C_addr4Label1 = New System.Windows.Forms.Label
        C_addr3Label = New System.Windows.Forms.Label
        C_addr2Label = New System.Windows.Forms.Label
        C_addr1Label1 = New System.Windows.Forms.Label
        Label49 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.m_ShipToPanel.SuspendLayout()
        CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C_addr4Label1
        '
        C_addr4Label1.AutoSize = True
        C_addr4Label1.Location = New System.Drawing.Point(4, 101)
        C_addr4Label1.Name = "C_addr4Label1"
        C_addr4Label1.Size = New System.Drawing.Size(65, 15)
        C_addr4Label1.TabIndex = 183
        C_addr4Label1.Text = "Extra Line:"
        '
        'C_addr3Label
        '
        C_addr3Label.AutoSize = True
        C_addr3Label.Location = New System.Drawing.Point(4, 78)
        C_addr3Label.Name = "C_addr3Label"
        C_addr3Label.Size = New System.Drawing.Size(80, 15)
        C_addr3Label.TabIndex = 182
        C_addr3Label.Text = "City/State/Zip:"
        '
        'C_addr2Label
        '
        C_addr2Label.AutoSize = True
        C_addr2Label.Location = New System.Drawing.Point(5, 55)
        C_addr2Label.Name = "C_addr2Label"
        C_addr2Label.Size = New System.Drawing.Size(70, 15)
        C_addr2Label.TabIndex = 181
        C_addr2Label.Text = "Street Addr:"
        '
        'C_addr1Label1
        '
        C_addr1Label1.AutoSize = True
        C_addr1Label1.Location = New System.Drawing.Point(4, 31)
        C_addr1Label1.Name = "C_addr1Label1"
        C_addr1Label1.Size = New System.Drawing.Size(62, 15)
        C_addr1Label1.TabIndex = 180
        C_addr1Label1.Text = "Company:"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.Location = New System.Drawing.Point(4, 4)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(64, 15)
        Label49.TabIndex = 178
        Label49.Text = "ShipTo..."
        '
        'm_ShipToPanel
        '
        Me.m_ShipToPanel.BackColor = System.Drawing.Color.MediumAquamarine
        Me.m_ShipToPanel.Controls.Add(Label1)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_typeorderTextBox)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToCmdCancel)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToCmdApply)
        Me.m_ShipToPanel.Controls.Add(C_addr4Label1)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr4TextBox)
        Me.m_ShipToPanel.Controls.Add(C_addr3Label)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr3TextBox)
        Me.m_ShipToPanel.Controls.Add(C_addr2Label)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr2TextBox)
        Me.m_ShipToPanel.Controls.Add(C_addr1Label1)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_addr1TextBox)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_statcodeTextBox)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_ponumTextBox)
        Me.m_ShipToPanel.Controls.Add(Label49)
        Me.m_ShipToPanel.Controls.Add(Me.ShipToC_keyidTextBox)
        Me.m_ShipToPanel.Location = New System.Drawing.Point(2, 3)
        Me.m_ShipToPanel.Name = "m_ShipToPanel"
        Me.m_ShipToPanel.Size = New System.Drawing.Size(406, 159)
        Me.m_ShipToPanel.TabIndex = 278
        '
        'ShipToC_typeorderTextBox
        '
        Me.ShipToC_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_typeorder", True))
        Me.ShipToC_typeorderTextBox.Location = New System.Drawing.Point(329, 4)
        Me.ShipToC_typeorderTextBox.MaxLength = 1
        Me.ShipToC_typeorderTextBox.Name = "ShipToC_typeorderTextBox"
        Me.ShipToC_typeorderTextBox.ReadOnly = True
        Me.ShipToC_typeorderTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ShipToC_typeorderTextBox.TabIndex = 184
        Me.ShipToC_typeorderTextBox.TabStop = False
        '
        'PoShipToBindingSource
        '
        Me.PoShipToBindingSource.DataMember = "poShipTo"
        Me.PoShipToBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShipToCmdCancel
        '
        Me.ShipToCmdCancel.Location = New System.Drawing.Point(308, 125)
        Me.ShipToCmdCancel.Name = "ShipToCmdCancel"
        Me.ShipToCmdCancel.Size = New System.Drawing.Size(55, 27)
        Me.ShipToCmdCancel.TabIndex = 5
        Me.ShipToCmdCancel.Text = "Cancel"
        Me.ShipToCmdCancel.UseVisualStyleBackColor = True
        '
        'ShipToCmdApply
        '
        Me.ShipToCmdApply.Location = New System.Drawing.Point(245, 125)
        Me.ShipToCmdApply.Name = "ShipToCmdApply"
        Me.ShipToCmdApply.Size = New System.Drawing.Size(55, 27)
        Me.ShipToCmdApply.TabIndex = 4
        Me.ShipToCmdApply.Text = "Apply"
        Me.ShipToCmdApply.UseVisualStyleBackColor = True
        '
        'ShipToC_addr4TextBox
        '
        Me.ShipToC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_addr4", True))
        Me.ShipToC_addr4TextBox.Location = New System.Drawing.Point(84, 98)
        Me.ShipToC_addr4TextBox.MaxLength = 36
        Me.ShipToC_addr4TextBox.Name = "ShipToC_addr4TextBox"
        Me.ShipToC_addr4TextBox.Size = New System.Drawing.Size(300, 21)
        Me.ShipToC_addr4TextBox.TabIndex = 3
        '
        'ShipToC_addr3TextBox
        '
        Me.ShipToC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_addr3", True))
        Me.ShipToC_addr3TextBox.Location = New System.Drawing.Point(84, 75)
        Me.ShipToC_addr3TextBox.MaxLength = 36
        Me.ShipToC_addr3TextBox.Name = "ShipToC_addr3TextBox"
        Me.ShipToC_addr3TextBox.Size = New System.Drawing.Size(300, 21)
        Me.ShipToC_addr3TextBox.TabIndex = 2
        '
        'ShipToC_addr2TextBox
        '
        Me.ShipToC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_addr2", True))
        Me.ShipToC_addr2TextBox.Location = New System.Drawing.Point(84, 52)
        Me.ShipToC_addr2TextBox.MaxLength = 36
        Me.ShipToC_addr2TextBox.Name = "ShipToC_addr2TextBox"
        Me.ShipToC_addr2TextBox.Size = New System.Drawing.Size(300, 21)
        Me.ShipToC_addr2TextBox.TabIndex = 1
        '
        'ShipToC_addr1TextBox
        '
        Me.ShipToC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_addr1", True))
        Me.ShipToC_addr1TextBox.Location = New System.Drawing.Point(84, 28)
        Me.ShipToC_addr1TextBox.MaxLength = 36
        Me.ShipToC_addr1TextBox.Name = "ShipToC_addr1TextBox"
        Me.ShipToC_addr1TextBox.Size = New System.Drawing.Size(300, 21)
        Me.ShipToC_addr1TextBox.TabIndex = 0
        '
        'ShipToC_statcodeTextBox
        '
        Me.ShipToC_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_statcode", True))
        Me.ShipToC_statcodeTextBox.Location = New System.Drawing.Point(343, 4)
        Me.ShipToC_statcodeTextBox.MaxLength = 1
        Me.ShipToC_statcodeTextBox.Name = "ShipToC_statcodeTextBox"
        Me.ShipToC_statcodeTextBox.ReadOnly = True
        Me.ShipToC_statcodeTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ShipToC_statcodeTextBox.TabIndex = 180
        Me.ShipToC_statcodeTextBox.TabStop = False
        '
        'ShipToC_ponumTextBox
        '
        Me.ShipToC_ponumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_ponum", True))
        Me.ShipToC_ponumTextBox.Location = New System.Drawing.Point(355, 3)
        Me.ShipToC_ponumTextBox.MaxLength = 8
        Me.ShipToC_ponumTextBox.Name = "ShipToC_ponumTextBox"
        Me.ShipToC_ponumTextBox.ReadOnly = True
        Me.ShipToC_ponumTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ShipToC_ponumTextBox.TabIndex = 179
        Me.ShipToC_ponumTextBox.TabStop = False
        '
        'ShipToC_keyidTextBox
        '
        Me.ShipToC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PoShipToBindingSource, "c_keyid", True))
        Me.ShipToC_keyidTextBox.Location = New System.Drawing.Point(366, 3)
        Me.ShipToC_keyidTextBox.MaxLength = 10
        Me.ShipToC_keyidTextBox.Name = "ShipToC_keyidTextBox"
        Me.ShipToC_keyidTextBox.ReadOnly = True
        Me.ShipToC_keyidTextBox.Size = New System.Drawing.Size(10, 21)
        Me.ShipToC_keyidTextBox.TabIndex = 1
        Me.ShipToC_keyidTextBox.TabStop = False
        '
        'PoShipToTableAdapter
        '
        Me.PoShipToTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AdjustTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BomKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.poShipToTableAdapter = Me.PoShipToTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VendorTableAdapter = Nothing
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Maroon
        Label1.Location = New System.Drawing.Point(7, 132)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(209, 15)
        Label1.TabIndex = 185
        Label1.Text = "To Cancel - Click the X Button..."
        '
        'SetShipTo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 165)
        Me.Controls.Add(Me.m_ShipToPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(425, 203)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(425, 203)
        Me.Name = "SetShipTo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ShipTo Address"
        Me.m_ShipToPanel.ResumeLayout(False)
        Me.m_ShipToPanel.PerformLayout()
        CType(Me.PoShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents PoShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PoShipToTableAdapter As EvmeRel.InventoryDataSetTableAdapters.poShipToTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_ShipToPanel As System.Windows.Forms.Panel
    Friend WithEvents ShipToCmdCancel As System.Windows.Forms.Button
    Friend WithEvents ShipToCmdApply As System.Windows.Forms.Button
    Friend WithEvents ShipToC_addr4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToC_addr3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToC_addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToC_addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToC_statcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToC_ponumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToC_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipToC_typeorderTextBox As System.Windows.Forms.TextBox
End Class
