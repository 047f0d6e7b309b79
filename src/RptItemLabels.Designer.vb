<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptItemLabels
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
        Dim Label7 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptItemLabels))
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_PrtOrderLabelCk = New System.Windows.Forms.CheckBox()
        Me.m_GetNextSearch = New System.Windows.Forms.Button()
        Me.m_GetNextPanelOrdNo = New System.Windows.Forms.TextBox()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.TableAdapterManagerOrds = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.m_RunningTotText = New System.Windows.Forms.Label()
        Me.m_GetReSet = New System.Windows.Forms.Button()
        Me.m_ItemLabHeader = New System.Windows.Forms.Label()
        Me.m_LabelSize1 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(226, 390)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(107, 15)
        Label7.TabIndex = 127
        Label7.Text = "Other Options..."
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
        Label6.Location = New System.Drawing.Point(15, 46)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(155, 15)
        Label6.TabIndex = 257
        Label6.Text = "Enter Next Order Number..."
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
        Me.m_GetNextPanelOrdNo.MaxLength = 8
        Me.m_GetNextPanelOrdNo.Name = "m_GetNextPanelOrdNo"
        Me.m_GetNextPanelOrdNo.Size = New System.Drawing.Size(85, 20)
        Me.m_GetNextPanelOrdNo.TabIndex = 0
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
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
        'm_ItemLabHeader
        '
        Me.m_ItemLabHeader.AutoSize = True
        Me.m_ItemLabHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ItemLabHeader.Location = New System.Drawing.Point(280, 339)
        Me.m_ItemLabHeader.Name = "m_ItemLabHeader"
        Me.m_ItemLabHeader.Size = New System.Drawing.Size(96, 39)
        Me.m_ItemLabHeader.TabIndex = 263
        Me.m_ItemLabHeader.Text = "Avery 8167" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1/2 x 1-3/4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & _
    "-Wide, 80-Sheet  "
        '
        'm_LabelSize1
        '
        Me.m_LabelSize1.AutoSize = True
        Me.m_LabelSize1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LabelSize1.Location = New System.Drawing.Point(276, 289)
        Me.m_LabelSize1.Name = "m_LabelSize1"
        Me.m_LabelSize1.Size = New System.Drawing.Size(90, 45)
        Me.m_LabelSize1.TabIndex = 264
        Me.m_LabelSize1.Text = "Laser Printer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Item Labels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   -- Siz" & _
    "e --"
        '
        'RptItemLabels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 484)
        Me.Controls.Add(Me.m_LabelSize1)
        Me.Controls.Add(Me.m_ItemLabHeader)
        Me.Controls.Add(Me.m_GetReSet)
        Me.Controls.Add(Me.m_RunningTotText)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.m_GetNextSearch)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_GetNextPanelOrdNo)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.m_PrtOrderLabelCk)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.CmdBuild)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(420, 520)
        Me.MinimumSize = New System.Drawing.Size(420, 520)
        Me.Name = "RptItemLabels"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_Working As Label
    Friend WithEvents CmdBuild As Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As Label
    Friend WithEvents m_PrtOrderLabelCk As CheckBox
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents m_GetNextSearch As Button
    Friend WithEvents m_GetNextPanelOrdNo As TextBox
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents MasterBindingSource As BindingSource
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents TableAdapterManagerOrds As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents DetailsBindingSource As BindingSource
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents m_GetReSet As Button
    Friend WithEvents m_RunningTotText As Label
    Friend WithEvents m_ItemLabHeader As Label
    Friend WithEvents m_LabelSize1 As Label
End Class
