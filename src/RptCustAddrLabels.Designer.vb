<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptCustAddrLabels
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
        Dim Label10 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptCustAddrLabels))
        Me.m_OtherLabel = New System.Windows.Forms.Label()
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_PrtOrderLabelCk = New System.Windows.Forms.CheckBox()
        Me.m_GetNextSearch = New System.Windows.Forms.Button()
        Me.m_GetNextPanelOrdNo = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.m_RunningTotText = New System.Windows.Forms.Label()
        Me.m_GetReSet = New System.Windows.Forms.Button()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.m_LabelSize2 = New System.Windows.Forms.Label()
        Me.m_LabelSize1 = New System.Windows.Forms.Label()
        Me.m_LabelSize3 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label10.Location = New System.Drawing.Point(48, 446)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(350, 4)
        Label10.TabIndex = 254
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(24, 23)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(325, 4)
        Label19.TabIndex = 253
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(11, 46)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(160, 15)
        Label6.TabIndex = 257
        Label6.Text = "Enter Next Billing Account #:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(57, 78)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(57, 15)
        Label1.TabIndex = 260
        Label1.Text = "To Print"
        '
        'm_OtherLabel
        '
        Me.m_OtherLabel.AutoSize = True
        Me.m_OtherLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_OtherLabel.Location = New System.Drawing.Point(226, 390)
        Me.m_OtherLabel.Name = "m_OtherLabel"
        Me.m_OtherLabel.Size = New System.Drawing.Size(107, 15)
        Me.m_OtherLabel.TabIndex = 127
        Me.m_OtherLabel.Text = "Other Options..."
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(51, 460)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(72, 17)
        Me.m_Working.TabIndex = 29
        Me.m_Working.Text = "Working..."
        '
        'CmdBuild
        '
        Me.CmdBuild.Location = New System.Drawing.Point(324, 456)
        Me.CmdBuild.Name = "CmdBuild"
        Me.CmdBuild.Size = New System.Drawing.Size(75, 23)
        Me.CmdBuild.TabIndex = 26
        Me.CmdBuild.Text = "Build"
        Me.CmdBuild.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(404, 484)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 132
        Me.LineShape3.X2 = 379
        Me.LineShape3.Y1 = 383
        Me.LineShape3.Y2 = 383
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'm_PrtOrderLabelCk
        '
        Me.m_PrtOrderLabelCk.AutoSize = True
        Me.m_PrtOrderLabelCk.Location = New System.Drawing.Point(233, 412)
        Me.m_PrtOrderLabelCk.Name = "m_PrtOrderLabelCk"
        Me.m_PrtOrderLabelCk.Size = New System.Drawing.Size(137, 17)
        Me.m_PrtOrderLabelCk.TabIndex = 120
        Me.m_PrtOrderLabelCk.TabStop = False
        Me.m_PrtOrderLabelCk.Text = "Print Order # On Labels"
        Me.m_PrtOrderLabelCk.UseVisualStyleBackColor = True
        '
        'm_GetNextSearch
        '
        Me.m_GetNextSearch.Location = New System.Drawing.Point(198, 73)
        Me.m_GetNextSearch.Name = "m_GetNextSearch"
        Me.m_GetNextSearch.Size = New System.Drawing.Size(60, 27)
        Me.m_GetNextSearch.TabIndex = 256
        Me.m_GetNextSearch.Text = "Search"
        Me.m_GetNextSearch.UseVisualStyleBackColor = True
        '
        'm_GetNextPanelOrdNo
        '
        Me.m_GetNextPanelOrdNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_GetNextPanelOrdNo.Location = New System.Drawing.Point(173, 44)
        Me.m_GetNextPanelOrdNo.MaxLength = 6
        Me.m_GetNextPanelOrdNo.Name = "m_GetNextPanelOrdNo"
        Me.m_GetNextPanelOrdNo.Size = New System.Drawing.Size(65, 20)
        Me.m_GetNextPanelOrdNo.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(53, 95)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(75, 290)
        Me.ListBox1.TabIndex = 259
        Me.ListBox1.TabStop = False
        '
        'm_RunningTotText
        '
        Me.m_RunningTotText.AutoSize = True
        Me.m_RunningTotText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_RunningTotText.Location = New System.Drawing.Point(15, 389)
        Me.m_RunningTotText.Name = "m_RunningTotText"
        Me.m_RunningTotText.Size = New System.Drawing.Size(90, 15)
        Me.m_RunningTotText.TabIndex = 261
        Me.m_RunningTotText.Text = "Total Labels:"
        '
        'm_GetReSet
        '
        Me.m_GetReSet.Location = New System.Drawing.Point(198, 118)
        Me.m_GetReSet.Name = "m_GetReSet"
        Me.m_GetReSet.Size = New System.Drawing.Size(60, 27)
        Me.m_GetReSet.TabIndex = 262
        Me.m_GetReSet.TabStop = False
        Me.m_GetReSet.Text = "ReSet"
        Me.m_GetReSet.UseVisualStyleBackColor = True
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Nothing
        Me.TableAdapterManager.HistoryTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager.ShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'm_LabelSize2
        '
        Me.m_LabelSize2.AutoSize = True
        Me.m_LabelSize2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LabelSize2.Location = New System.Drawing.Point(259, 332)
        Me.m_LabelSize2.Name = "m_LabelSize2"
        Me.m_LabelSize2.Size = New System.Drawing.Size(141, 45)
        Me.m_LabelSize2.TabIndex = 264
        Me.m_LabelSize2.Text = "Avery 5160/8160" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1"" x 2-5/8"" (30 per sheet)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 across - 10 down"
        '
        'm_LabelSize1
        '
        Me.m_LabelSize1.AutoSize = True
        Me.m_LabelSize1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LabelSize1.Location = New System.Drawing.Point(258, 283)
        Me.m_LabelSize1.Name = "m_LabelSize1"
        Me.m_LabelSize1.Size = New System.Drawing.Size(105, 45)
        Me.m_LabelSize1.TabIndex = 263
        Me.m_LabelSize1.Text = "Laser Printer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address Labels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   -- Size --"
        '
        'm_LabelSize3
        '
        Me.m_LabelSize3.AutoSize = True
        Me.m_LabelSize3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LabelSize3.Location = New System.Drawing.Point(256, 232)
        Me.m_LabelSize3.Name = "m_LabelSize3"
        Me.m_LabelSize3.Size = New System.Drawing.Size(114, 45)
        Me.m_LabelSize3.TabIndex = 265
        Me.m_LabelSize3.Text = "Laser Printer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Letter 8-1/2 X 11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   -- Size --"
        '
        'RptCustAddrLabels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 484)
        Me.Controls.Add(Me.m_LabelSize3)
        Me.Controls.Add(Me.m_LabelSize2)
        Me.Controls.Add(Me.m_LabelSize1)
        Me.Controls.Add(Me.m_GetReSet)
        Me.Controls.Add(Me.m_RunningTotText)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.m_GetNextSearch)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_GetNextPanelOrdNo)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.m_OtherLabel)
        Me.Controls.Add(Me.m_PrtOrderLabelCk)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.CmdBuild)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(420, 520)
        Me.MinimumSize = New System.Drawing.Size(420, 520)
        Me.Name = "RptCustAddrLabels"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents CmdBuild As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_PrtOrderLabelCk As System.Windows.Forms.CheckBox
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents m_GetNextSearch As System.Windows.Forms.Button
    Friend WithEvents m_GetNextPanelOrdNo As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents m_GetReSet As System.Windows.Forms.Button
    Friend WithEvents m_RunningTotText As System.Windows.Forms.Label
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_LabelSize2 As System.Windows.Forms.Label
    Friend WithEvents m_LabelSize1 As System.Windows.Forms.Label
    Friend WithEvents m_OtherLabel As System.Windows.Forms.Label
    Friend WithEvents m_LabelSize3 As Label
End Class
