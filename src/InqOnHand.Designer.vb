<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InqOnHand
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
        Dim Label13 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim C_price5Label As System.Windows.Forms.Label
        Dim C_price4Label As System.Windows.Forms.Label
        Dim C_price3Label As System.Windows.Forms.Label
        Dim C_price2Label As System.Windows.Forms.Label
        Dim C_price1Label As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim C_avgboxLabel As System.Windows.Forms.Label
        Dim C_altqty4Label As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim C_altitemsLabel As System.Windows.Forms.Label
        Dim C_colorLabel As System.Windows.Forms.Label
        Dim C_classLabel As System.Windows.Forms.Label
        Dim C_iwidthLabel As System.Windows.Forms.Label
        Dim C_typeLabel As System.Windows.Forms.Label
        Dim C_mcrabbetLabel As System.Windows.Forms.Label
        Dim C_mcheightLabel As System.Windows.Forms.Label
        Dim C_mcwidthLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InqOnHand))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_keyidTextBoxWH = New System.Windows.Forms.TextBox()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.C_itemnoTextBoxWH = New System.Windows.Forms.TextBox()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_CatalogRadio = New System.Windows.Forms.RadioButton()
        Me.m_AuxRadio = New System.Windows.Forms.RadioButton()
        Me.m_VPNRadio = New System.Windows.Forms.RadioButton()
        Me.m_DescripRadio = New System.Windows.Forms.RadioButton()
        Me.m_ItemNoRadio = New System.Windows.Forms.RadioButton()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.WarehouseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_TotAvaillQty = New System.Windows.Forms.TextBox()
        Me.m_TotOnOrder = New System.Windows.Forms.TextBox()
        Me.m_TotAloc = New System.Windows.Forms.TextBox()
        Me.m_TotOnHand = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m_WareHouse = New System.Windows.Forms.TextBox()
        Me.C_discontinuedCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_altprice4TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altprice1TextBox = New System.Windows.Forms.TextBox()
        Me.C_price5TextBox = New System.Windows.Forms.TextBox()
        Me.C_price4TextBox = New System.Windows.Forms.TextBox()
        Me.C_price3TextBox = New System.Windows.Forms.TextBox()
        Me.C_price2TextBox = New System.Windows.Forms.TextBox()
        Me.C_price1TextBox = New System.Windows.Forms.TextBox()
        Me.C_uomTextBox = New System.Windows.Forms.TextBox()
        Me.C_altuom1TextBox = New System.Windows.Forms.TextBox()
        Me.C_altuom2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altuom3TextBox = New System.Windows.Forms.TextBox()
        Me.C_nonstockCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_avgboxTextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty4TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty3TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty2TextBox = New System.Windows.Forms.TextBox()
        Me.C_altqty1TextBox = New System.Windows.Forms.TextBox()
        Me.C_altitemsTextBox = New System.Windows.Forms.TextBox()
        Me.C_colorTextBox = New System.Windows.Forms.TextBox()
        Me.C_classTextBox = New System.Windows.Forms.TextBox()
        Me.C_iwidthTextBox = New System.Windows.Forms.TextBox()
        Me.C_typeTextBox = New System.Windows.Forms.TextBox()
        Me.C_mcrabbetTextBox = New System.Windows.Forms.TextBox()
        Me.C_mcheightTextBox = New System.Windows.Forms.TextBox()
        Me.C_mcwidthTextBox = New System.Windows.Forms.TextBox()
        Me.CmdWIPButton = New System.Windows.Forms.Button()
        Me.C_locationTextBox = New System.Windows.Forms.TextBox()
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.m_DiscCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_LocationRadio = New System.Windows.Forms.RadioButton()
        Label13 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        C_price5Label = New System.Windows.Forms.Label()
        C_price4Label = New System.Windows.Forms.Label()
        C_price3Label = New System.Windows.Forms.Label()
        C_price2Label = New System.Windows.Forms.Label()
        C_price1Label = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        C_avgboxLabel = New System.Windows.Forms.Label()
        C_altqty4Label = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        C_altitemsLabel = New System.Windows.Forms.Label()
        C_colorLabel = New System.Windows.Forms.Label()
        C_classLabel = New System.Windows.Forms.Label()
        C_iwidthLabel = New System.Windows.Forms.Label()
        C_typeLabel = New System.Windows.Forms.Label()
        C_mcrabbetLabel = New System.Windows.Forms.Label()
        C_mcheightLabel = New System.Windows.Forms.Label()
        C_mcwidthLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(670, 4)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(75, 15)
        Label13.TabIndex = 73
        Label13.Text = "WareHouse:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(129, 341)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(150, 15)
        Label18.TabIndex = 171
        Label18.Text = "Square Footage Price:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(130, 274)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(135, 15)
        Label17.TabIndex = 170
        Label17.Text = "Alternate Price One:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(130, 297)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(135, 15)
        Label16.TabIndex = 169
        Label16.Text = "Alternate Price Two:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(130, 319)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(146, 15)
        Label15.TabIndex = 168
        Label15.Text = "Alternate Price Three:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(347, 234)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(97, 14)
        Label2.TabIndex = 165
        Label2.Text = "Unit-Of-Measure"
        '
        'C_price5Label
        '
        C_price5Label.AutoSize = True
        C_price5Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price5Label.Location = New System.Drawing.Point(221, 234)
        C_price5Label.Name = "C_price5Label"
        C_price5Label.Size = New System.Drawing.Size(54, 14)
        C_price5Label.TabIndex = 159
        C_price5Label.Text = "Split Box"
        '
        'C_price4Label
        '
        C_price4Label.AutoSize = True
        C_price4Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price4Label.Location = New System.Drawing.Point(285, 234)
        C_price4Label.Name = "C_price4Label"
        C_price4Label.Size = New System.Drawing.Size(51, 14)
        C_price4Label.TabIndex = 156
        C_price4Label.Text = "Unit/Box"
        '
        'C_price3Label
        '
        C_price3Label.AutoSize = True
        C_price3Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price3Label.Location = New System.Drawing.Point(160, 234)
        C_price3Label.Name = "C_price3Label"
        C_price3Label.Size = New System.Drawing.Size(53, 14)
        C_price3Label.TabIndex = 155
        C_price3Label.Text = "Join/C-A"
        '
        'C_price2Label
        '
        C_price2Label.AutoSize = True
        C_price2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price2Label.Location = New System.Drawing.Point(101, 234)
        C_price2Label.Name = "C_price2Label"
        C_price2Label.Size = New System.Drawing.Size(46, 14)
        C_price2Label.TabIndex = 154
        C_price2Label.Text = "Length"
        '
        'C_price1Label
        '
        C_price1Label.AutoSize = True
        C_price1Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_price1Label.Location = New System.Drawing.Point(45, 234)
        C_price1Label.Name = "C_price1Label"
        C_price1Label.Size = New System.Drawing.Size(36, 14)
        C_price1Label.TabIndex = 153
        C_price1Label.Text = "Chop"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(14, 209)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(209, 15)
        Label12.TabIndex = 173
        Label12.Text = "Home Warehouse List Pricing..."
        '
        'C_avgboxLabel
        '
        C_avgboxLabel.AutoSize = True
        C_avgboxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_avgboxLabel.Location = New System.Drawing.Point(49, 287)
        C_avgboxLabel.Name = "C_avgboxLabel"
        C_avgboxLabel.Size = New System.Drawing.Size(53, 30)
        C_avgboxLabel.TabIndex = 175
        C_avgboxLabel.Text = "Average" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per Box:"
        '
        'C_altqty4Label
        '
        C_altqty4Label.AutoSize = True
        C_altqty4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_altqty4Label.Location = New System.Drawing.Point(348, 340)
        C_altqty4Label.Name = "C_altqty4Label"
        C_altqty4Label.Size = New System.Drawing.Size(98, 15)
        C_altqty4Label.TabIndex = 180
        C_altqty4Label.Text = "Footage per Unit"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(445, 255)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(55, 14)
        Label14.TabIndex = 178
        Label14.Text = "Qty Ratio"
        '
        'C_altitemsLabel
        '
        C_altitemsLabel.AutoSize = True
        C_altitemsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_altitemsLabel.Location = New System.Drawing.Point(526, 327)
        C_altitemsLabel.Name = "C_altitemsLabel"
        C_altitemsLabel.Size = New System.Drawing.Size(88, 30)
        C_altitemsLabel.TabIndex = 183
        C_altitemsLabel.Text = "Alternate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Item Numbers:"
        '
        'C_colorLabel
        '
        C_colorLabel.AutoSize = True
        C_colorLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_colorLabel.Location = New System.Drawing.Point(645, 268)
        C_colorLabel.Name = "C_colorLabel"
        C_colorLabel.Size = New System.Drawing.Size(39, 15)
        C_colorLabel.TabIndex = 185
        C_colorLabel.Text = "Color:"
        '
        'C_classLabel
        '
        C_classLabel.AutoSize = True
        C_classLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_classLabel.Location = New System.Drawing.Point(645, 206)
        C_classLabel.Name = "C_classLabel"
        C_classLabel.Size = New System.Drawing.Size(40, 15)
        C_classLabel.TabIndex = 0
        C_classLabel.Text = "Class:"
        '
        'C_iwidthLabel
        '
        C_iwidthLabel.AutoSize = True
        C_iwidthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_iwidthLabel.Location = New System.Drawing.Point(600, 227)
        C_iwidthLabel.Name = "C_iwidthLabel"
        C_iwidthLabel.Size = New System.Drawing.Size(119, 15)
        C_iwidthLabel.TabIndex = 2
        C_iwidthLabel.Text = "United Inches Width:"
        '
        'C_typeLabel
        '
        C_typeLabel.AutoSize = True
        C_typeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_typeLabel.Location = New System.Drawing.Point(648, 248)
        C_typeLabel.Name = "C_typeLabel"
        C_typeLabel.Size = New System.Drawing.Size(36, 15)
        C_typeLabel.TabIndex = 4
        C_typeLabel.Text = "Type:"
        '
        'C_mcrabbetLabel
        '
        C_mcrabbetLabel.AutoSize = True
        C_mcrabbetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_mcrabbetLabel.Location = New System.Drawing.Point(504, 296)
        C_mcrabbetLabel.Name = "C_mcrabbetLabel"
        C_mcrabbetLabel.Size = New System.Drawing.Size(50, 15)
        C_mcrabbetLabel.TabIndex = 191
        C_mcrabbetLabel.Text = "Rabbet:"
        '
        'C_mcheightLabel
        '
        C_mcheightLabel.AutoSize = True
        C_mcheightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_mcheightLabel.Location = New System.Drawing.Point(505, 277)
        C_mcheightLabel.Name = "C_mcheightLabel"
        C_mcheightLabel.Size = New System.Drawing.Size(46, 15)
        C_mcheightLabel.TabIndex = 189
        C_mcheightLabel.Text = "Height:"
        '
        'C_mcwidthLabel
        '
        C_mcwidthLabel.AutoSize = True
        C_mcwidthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_mcwidthLabel.Location = New System.Drawing.Point(505, 258)
        C_mcwidthLabel.Name = "C_mcwidthLabel"
        C_mcwidthLabel.Size = New System.Drawing.Size(41, 15)
        C_mcwidthLabel.TabIndex = 186
        C_mcwidthLabel.Text = "Width:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(656, 291)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(57, 15)
        Label9.TabIndex = 194
        Label9.Text = "Location:"
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(26, 23)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(600, 4)
        Label19.TabIndex = 243
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label3.Location = New System.Drawing.Point(55, 190)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(475, 2)
        Label3.TabIndex = 244
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label4.Location = New System.Drawing.Point(4, 509)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(775, 2)
        Label4.TabIndex = 245
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(784, 564)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(8, 199)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(766, 167)
        '
        'C_keyidTextBoxWH
        '
        Me.C_keyidTextBoxWH.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_keyid", True))
        Me.C_keyidTextBoxWH.Location = New System.Drawing.Point(757, 104)
        Me.C_keyidTextBoxWH.Name = "C_keyidTextBoxWH"
        Me.C_keyidTextBoxWH.ReadOnly = True
        Me.C_keyidTextBoxWH.Size = New System.Drawing.Size(20, 20)
        Me.C_keyidTextBoxWH.TabIndex = 2
        Me.C_keyidTextBoxWH.TabStop = False
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.AllowNew = False
        Me.WarehouseBindingSource.DataMember = "Inventory"
        Me.WarehouseBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_itemnoTextBoxWH
        '
        Me.C_itemnoTextBoxWH.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_itemno", True))
        Me.C_itemnoTextBoxWH.Location = New System.Drawing.Point(757, 85)
        Me.C_itemnoTextBoxWH.Name = "C_itemnoTextBoxWH"
        Me.C_itemnoTextBoxWH.ReadOnly = True
        Me.C_itemnoTextBoxWH.Size = New System.Drawing.Size(20, 20)
        Me.C_itemnoTextBoxWH.TabIndex = 1
        Me.C_itemnoTextBoxWH.TabStop = False
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True))
        Me.C_descripTextBox.Location = New System.Drawing.Point(759, 27)
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.ReadOnly = True
        Me.C_descripTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_descripTextBox.TabIndex = 4
        Me.C_descripTextBox.TabStop = False
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.AllowNew = False
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'C_itemnoTextBox
        '
        Me.C_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True))
        Me.C_itemnoTextBox.Location = New System.Drawing.Point(758, 42)
        Me.C_itemnoTextBox.Name = "C_itemnoTextBox"
        Me.C_itemnoTextBox.ReadOnly = True
        Me.C_itemnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_itemnoTextBox.TabIndex = 2
        Me.C_itemnoTextBox.TabStop = False
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(758, 62)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_keyidTextBox.TabIndex = 1
        Me.C_keyidTextBox.TabStop = False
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
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.InventoryBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 539)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(784, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveFirstRec.Image = CType(resources.GetObject("CmdMoveFirstRec.Image"), System.Drawing.Image)
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveFirstRec.Text = "Move first"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMovePrvRec.Image = CType(resources.GetObject("CmdMovePrvRec.Image"), System.Drawing.Image)
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.RightToLeftAutoMirrorImage = True
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMovePrvRec.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveNextRec.Image = CType(resources.GetObject("CmdMoveNextRec.Image"), System.Drawing.Image)
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveNextRec.Text = "Move next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveLastRec.Image = CType(resources.GetObject("CmdMoveLastRec.Image"), System.Drawing.Image)
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveLastRec.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdRefresh
        '
        Me.CmdRefresh.Image = My.Resources.Resources.Refresh
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(66, 22)
        Me.CmdRefresh.Text = "Refresh"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AdjustTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BomKitTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.poShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VendorTableAdapter = Nothing
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AllowUserToResizeColumns = False
        Me.InventoryDataGridView.AllowUserToResizeRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(8, 370)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 20
        Me.InventoryDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InventoryDataGridView.Size = New System.Drawing.Size(765, 136)
        Me.InventoryDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Item Number"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 175
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_vpartno"
        Me.DataGridViewTextBoxColumn5.HeaderText = "VPN"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_auxitemno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Aux Item No"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 125
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_catalog"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Catalog"
        Me.DataGridViewTextBoxColumn20.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 125
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn2.HeaderText = "c_warehouse"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_nonstock"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_nonstock"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_reorder"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_reorder"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_onorder"
        Me.DataGridViewTextBoxColumn10.HeaderText = "c_onorder"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_onhand"
        Me.DataGridViewTextBoxColumn11.HeaderText = "c_onhand"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_aloc"
        Me.DataGridViewTextBoxColumn12.HeaderText = "c_aloc"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'm_CatalogRadio
        '
        Me.m_CatalogRadio.AutoSize = True
        Me.m_CatalogRadio.Location = New System.Drawing.Point(542, 515)
        Me.m_CatalogRadio.Name = "m_CatalogRadio"
        Me.m_CatalogRadio.Size = New System.Drawing.Size(61, 17)
        Me.m_CatalogRadio.TabIndex = 65
        Me.m_CatalogRadio.Text = "Catalog"
        Me.m_CatalogRadio.UseVisualStyleBackColor = True
        '
        'm_AuxRadio
        '
        Me.m_AuxRadio.AutoSize = True
        Me.m_AuxRadio.Location = New System.Drawing.Point(483, 515)
        Me.m_AuxRadio.Name = "m_AuxRadio"
        Me.m_AuxRadio.Size = New System.Drawing.Size(53, 17)
        Me.m_AuxRadio.TabIndex = 64
        Me.m_AuxRadio.Text = "Aux #"
        Me.m_AuxRadio.UseVisualStyleBackColor = True
        '
        'm_VPNRadio
        '
        Me.m_VPNRadio.AutoSize = True
        Me.m_VPNRadio.Location = New System.Drawing.Point(432, 515)
        Me.m_VPNRadio.Name = "m_VPNRadio"
        Me.m_VPNRadio.Size = New System.Drawing.Size(47, 17)
        Me.m_VPNRadio.TabIndex = 63
        Me.m_VPNRadio.Text = "VPN"
        Me.m_VPNRadio.UseVisualStyleBackColor = True
        '
        'm_DescripRadio
        '
        Me.m_DescripRadio.AutoSize = True
        Me.m_DescripRadio.Location = New System.Drawing.Point(346, 515)
        Me.m_DescripRadio.Name = "m_DescripRadio"
        Me.m_DescripRadio.Size = New System.Drawing.Size(78, 17)
        Me.m_DescripRadio.TabIndex = 62
        Me.m_DescripRadio.Text = "Description"
        Me.m_DescripRadio.UseVisualStyleBackColor = True
        '
        'm_ItemNoRadio
        '
        Me.m_ItemNoRadio.AutoSize = True
        Me.m_ItemNoRadio.Location = New System.Drawing.Point(255, 515)
        Me.m_ItemNoRadio.Name = "m_ItemNoRadio"
        Me.m_ItemNoRadio.Size = New System.Drawing.Size(85, 17)
        Me.m_ItemNoRadio.TabIndex = 61
        Me.m_ItemNoRadio.Text = "Item Number"
        Me.m_ItemNoRadio.UseVisualStyleBackColor = True
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(8, 513)
        Me.m_TypeIDFilter.MaxLength = 50
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(243, 20)
        Me.m_TypeIDFilter.TabIndex = 0
        '
        'm_WarehouseCheckBox
        '
        Me.m_WarehouseCheckBox.AutoSize = True
        Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(553, 172)
        Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
        Me.m_WarehouseCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.m_WarehouseCheckBox.TabIndex = 66
        Me.m_WarehouseCheckBox.TabStop = False
        Me.m_WarehouseCheckBox.Text = "Warehouse"
        Me.m_WarehouseCheckBox.UseVisualStyleBackColor = True
        '
        'WarehouseDataGridView
        '
        Me.WarehouseDataGridView.AllowUserToAddRows = False
        Me.WarehouseDataGridView.AllowUserToDeleteRows = False
        Me.WarehouseDataGridView.AllowUserToResizeColumns = False
        Me.WarehouseDataGridView.AllowUserToResizeRows = False
        Me.WarehouseDataGridView.AutoGenerateColumns = False
        Me.WarehouseDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.WarehouseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.WarehouseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn35, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn7})
        Me.WarehouseDataGridView.DataSource = Me.WarehouseBindingSource
        Me.WarehouseDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.WarehouseDataGridView.Name = "WarehouseDataGridView"
        Me.WarehouseDataGridView.RowHeadersWidth = 20
        Me.WarehouseDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WarehouseDataGridView.Size = New System.Drawing.Size(730, 134)
        Me.WarehouseDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn8.HeaderText = "WH"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 30
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_nonstock"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "NonStk"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_onhand"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn23.HeaderText = "OnHand"
        Me.DataGridViewTextBoxColumn23.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_aloc"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn24.HeaderText = "Allocated"
        Me.DataGridViewTextBoxColumn24.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_reorder"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn21.HeaderText = "Available"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_onorder"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn22.HeaderText = "OnOrder"
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_dtepoeta"
        DataGridViewCellStyle5.Format = "D"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn35.HeaderText = "ETA Date"
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 175
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "c_discontinued"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Disc"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.Width = 35
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn14.HeaderText = "c_descrip"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn13.HeaderText = "c_itemno"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'm_TotAvaillQty
        '
        Me.m_TotAvaillQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotAvaillQty.ForeColor = System.Drawing.Color.Maroon
        Me.m_TotAvaillQty.Location = New System.Drawing.Point(315, 168)
        Me.m_TotAvaillQty.MaxLength = 12
        Me.m_TotAvaillQty.Name = "m_TotAvaillQty"
        Me.m_TotAvaillQty.Size = New System.Drawing.Size(98, 20)
        Me.m_TotAvaillQty.TabIndex = 67
        Me.m_TotAvaillQty.TabStop = False
        Me.m_TotAvaillQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotOnOrder
        '
        Me.m_TotOnOrder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m_TotOnOrder.Location = New System.Drawing.Point(416, 168)
        Me.m_TotOnOrder.MaxLength = 12
        Me.m_TotOnOrder.Name = "m_TotOnOrder"
        Me.m_TotOnOrder.ReadOnly = True
        Me.m_TotOnOrder.Size = New System.Drawing.Size(98, 20)
        Me.m_TotOnOrder.TabIndex = 68
        Me.m_TotOnOrder.TabStop = False
        Me.m_TotOnOrder.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotAloc
        '
        Me.m_TotAloc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m_TotAloc.Location = New System.Drawing.Point(215, 168)
        Me.m_TotAloc.MaxLength = 12
        Me.m_TotAloc.Name = "m_TotAloc"
        Me.m_TotAloc.ReadOnly = True
        Me.m_TotAloc.Size = New System.Drawing.Size(98, 20)
        Me.m_TotAloc.TabIndex = 69
        Me.m_TotAloc.TabStop = False
        Me.m_TotAloc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotOnHand
        '
        Me.m_TotOnHand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m_TotOnHand.Location = New System.Drawing.Point(114, 168)
        Me.m_TotOnHand.MaxLength = 12
        Me.m_TotOnHand.Name = "m_TotOnHand"
        Me.m_TotOnHand.ReadOnly = True
        Me.m_TotOnHand.Size = New System.Drawing.Size(98, 20)
        Me.m_TotOnHand.TabIndex = 70
        Me.m_TotOnHand.TabStop = False
        Me.m_TotOnHand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(50, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Totals:"
        '
        'm_WareHouse
        '
        Me.m_WareHouse.Location = New System.Drawing.Point(748, 2)
        Me.m_WareHouse.MaxLength = 3
        Me.m_WareHouse.Name = "m_WareHouse"
        Me.m_WareHouse.ReadOnly = True
        Me.m_WareHouse.Size = New System.Drawing.Size(30, 20)
        Me.m_WareHouse.TabIndex = 72
        Me.m_WareHouse.TabStop = False
        '
        'C_discontinuedCheckBox
        '
        Me.C_discontinuedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_discontinued", True))
        Me.C_discontinuedCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me.C_discontinuedCheckBox.Location = New System.Drawing.Point(473, 207)
        Me.C_discontinuedCheckBox.Name = "C_discontinuedCheckBox"
        Me.C_discontinuedCheckBox.Size = New System.Drawing.Size(88, 15)
        Me.C_discontinuedCheckBox.TabIndex = 152
        Me.C_discontinuedCheckBox.TabStop = False
        Me.C_discontinuedCheckBox.Text = "Discontinued"
        Me.C_discontinuedCheckBox.UseVisualStyleBackColor = True
        '
        'C_altprice4TextBox
        '
        Me.C_altprice4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_altprice4TextBox.Location = New System.Drawing.Point(281, 339)
        Me.C_altprice4TextBox.MaxLength = 10
        Me.C_altprice4TextBox.Name = "C_altprice4TextBox"
        Me.C_altprice4TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_altprice4TextBox.TabIndex = 167
        Me.C_altprice4TextBox.TabStop = False
        Me.C_altprice4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altprice3TextBox
        '
        Me.C_altprice3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_altprice3TextBox.Location = New System.Drawing.Point(281, 317)
        Me.C_altprice3TextBox.MaxLength = 10
        Me.C_altprice3TextBox.Name = "C_altprice3TextBox"
        Me.C_altprice3TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_altprice3TextBox.TabIndex = 166
        Me.C_altprice3TextBox.TabStop = False
        Me.C_altprice3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altprice2TextBox
        '
        Me.C_altprice2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_altprice2TextBox.Location = New System.Drawing.Point(281, 295)
        Me.C_altprice2TextBox.MaxLength = 10
        Me.C_altprice2TextBox.Name = "C_altprice2TextBox"
        Me.C_altprice2TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_altprice2TextBox.TabIndex = 164
        Me.C_altprice2TextBox.TabStop = False
        Me.C_altprice2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altprice1TextBox
        '
        Me.C_altprice1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altprice1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_altprice1TextBox.Location = New System.Drawing.Point(281, 273)
        Me.C_altprice1TextBox.MaxLength = 10
        Me.C_altprice1TextBox.Name = "C_altprice1TextBox"
        Me.C_altprice1TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_altprice1TextBox.TabIndex = 163
        Me.C_altprice1TextBox.TabStop = False
        Me.C_altprice1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_price5TextBox
        '
        Me.C_price5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_price5TextBox.Location = New System.Drawing.Point(218, 251)
        Me.C_price5TextBox.MaxLength = 10
        Me.C_price5TextBox.Name = "C_price5TextBox"
        Me.C_price5TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_price5TextBox.TabIndex = 161
        Me.C_price5TextBox.TabStop = False
        Me.C_price5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_price4TextBox
        '
        Me.C_price4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_price4TextBox.Location = New System.Drawing.Point(281, 251)
        Me.C_price4TextBox.MaxLength = 10
        Me.C_price4TextBox.Name = "C_price4TextBox"
        Me.C_price4TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_price4TextBox.TabIndex = 162
        Me.C_price4TextBox.TabStop = False
        Me.C_price4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_price3TextBox
        '
        Me.C_price3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_price3TextBox.Location = New System.Drawing.Point(156, 251)
        Me.C_price3TextBox.MaxLength = 10
        Me.C_price3TextBox.Name = "C_price3TextBox"
        Me.C_price3TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_price3TextBox.TabIndex = 160
        Me.C_price3TextBox.TabStop = False
        Me.C_price3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_price2TextBox
        '
        Me.C_price2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_price2TextBox.Location = New System.Drawing.Point(94, 251)
        Me.C_price2TextBox.MaxLength = 10
        Me.C_price2TextBox.Name = "C_price2TextBox"
        Me.C_price2TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_price2TextBox.TabIndex = 158
        Me.C_price2TextBox.TabStop = False
        Me.C_price2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_price1TextBox
        '
        Me.C_price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_price1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_price1TextBox.Location = New System.Drawing.Point(32, 251)
        Me.C_price1TextBox.MaxLength = 10
        Me.C_price1TextBox.Name = "C_price1TextBox"
        Me.C_price1TextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_price1TextBox.TabIndex = 157
        Me.C_price1TextBox.TabStop = False
        Me.C_price1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_uomTextBox
        '
        Me.C_uomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_uom", True))
        Me.C_uomTextBox.Location = New System.Drawing.Point(342, 252)
        Me.C_uomTextBox.MaxLength = 30
        Me.C_uomTextBox.Name = "C_uomTextBox"
        Me.C_uomTextBox.ReadOnly = True
        Me.C_uomTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_uomTextBox.TabIndex = 5
        Me.C_uomTextBox.TabStop = False
        '
        'C_altuom1TextBox
        '
        Me.C_altuom1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom1", True))
        Me.C_altuom1TextBox.Location = New System.Drawing.Point(342, 274)
        Me.C_altuom1TextBox.MaxLength = 30
        Me.C_altuom1TextBox.Name = "C_altuom1TextBox"
        Me.C_altuom1TextBox.ReadOnly = True
        Me.C_altuom1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_altuom1TextBox.TabIndex = 6
        Me.C_altuom1TextBox.TabStop = False
        '
        'C_altuom2TextBox
        '
        Me.C_altuom2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom2", True))
        Me.C_altuom2TextBox.Location = New System.Drawing.Point(342, 296)
        Me.C_altuom2TextBox.MaxLength = 30
        Me.C_altuom2TextBox.Name = "C_altuom2TextBox"
        Me.C_altuom2TextBox.ReadOnly = True
        Me.C_altuom2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_altuom2TextBox.TabIndex = 7
        Me.C_altuom2TextBox.TabStop = False
        '
        'C_altuom3TextBox
        '
        Me.C_altuom3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altuom3", True))
        Me.C_altuom3TextBox.Location = New System.Drawing.Point(342, 318)
        Me.C_altuom3TextBox.MaxLength = 30
        Me.C_altuom3TextBox.Name = "C_altuom3TextBox"
        Me.C_altuom3TextBox.ReadOnly = True
        Me.C_altuom3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_altuom3TextBox.TabIndex = 8
        Me.C_altuom3TextBox.TabStop = False
        '
        'C_nonstockCheckBox
        '
        Me.C_nonstockCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.InventoryBindingSource, "c_nonstock", True))
        Me.C_nonstockCheckBox.Location = New System.Drawing.Point(473, 224)
        Me.C_nonstockCheckBox.Name = "C_nonstockCheckBox"
        Me.C_nonstockCheckBox.Size = New System.Drawing.Size(82, 20)
        Me.C_nonstockCheckBox.TabIndex = 174
        Me.C_nonstockCheckBox.Text = "Non-Stock "
        Me.C_nonstockCheckBox.UseVisualStyleBackColor = True
        '
        'C_avgboxTextBox
        '
        Me.C_avgboxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_avgbox", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_avgboxTextBox.Location = New System.Drawing.Point(31, 319)
        Me.C_avgboxTextBox.MaxLength = 12
        Me.C_avgboxTextBox.Name = "C_avgboxTextBox"
        Me.C_avgboxTextBox.Size = New System.Drawing.Size(70, 20)
        Me.C_avgboxTextBox.TabIndex = 182
        Me.C_avgboxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altqty4TextBox
        '
        Me.C_altqty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_altqty4TextBox.Location = New System.Drawing.Point(449, 339)
        Me.C_altqty4TextBox.Name = "C_altqty4TextBox"
        Me.C_altqty4TextBox.Size = New System.Drawing.Size(45, 20)
        Me.C_altqty4TextBox.TabIndex = 181
        Me.C_altqty4TextBox.TabStop = False
        Me.C_altqty4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altqty3TextBox
        '
        Me.C_altqty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_altqty3TextBox.Location = New System.Drawing.Point(449, 317)
        Me.C_altqty3TextBox.Name = "C_altqty3TextBox"
        Me.C_altqty3TextBox.Size = New System.Drawing.Size(45, 20)
        Me.C_altqty3TextBox.TabIndex = 179
        Me.C_altqty3TextBox.TabStop = False
        Me.C_altqty3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altqty2TextBox
        '
        Me.C_altqty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_altqty2TextBox.Location = New System.Drawing.Point(449, 295)
        Me.C_altqty2TextBox.Name = "C_altqty2TextBox"
        Me.C_altqty2TextBox.Size = New System.Drawing.Size(45, 20)
        Me.C_altqty2TextBox.TabIndex = 177
        Me.C_altqty2TextBox.TabStop = False
        Me.C_altqty2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altqty1TextBox
        '
        Me.C_altqty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altqty1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_altqty1TextBox.Location = New System.Drawing.Point(449, 273)
        Me.C_altqty1TextBox.MaxLength = 8
        Me.C_altqty1TextBox.Name = "C_altqty1TextBox"
        Me.C_altqty1TextBox.Size = New System.Drawing.Size(45, 20)
        Me.C_altqty1TextBox.TabIndex = 176
        Me.C_altqty1TextBox.TabStop = False
        Me.C_altqty1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altitemsTextBox
        '
        Me.C_altitemsTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_altitemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_altitems", True))
        Me.C_altitemsTextBox.Location = New System.Drawing.Point(616, 318)
        Me.C_altitemsTextBox.MaxLength = 75
        Me.C_altitemsTextBox.Multiline = True
        Me.C_altitemsTextBox.Name = "C_altitemsTextBox"
        Me.C_altitemsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.C_altitemsTextBox.Size = New System.Drawing.Size(151, 40)
        Me.C_altitemsTextBox.TabIndex = 184
        Me.C_altitemsTextBox.TabStop = False
        '
        'C_colorTextBox
        '
        Me.C_colorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_color", True))
        Me.C_colorTextBox.Location = New System.Drawing.Point(686, 266)
        Me.C_colorTextBox.MaxLength = 30
        Me.C_colorTextBox.Name = "C_colorTextBox"
        Me.C_colorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_colorTextBox.TabIndex = 9
        Me.C_colorTextBox.TabStop = False
        '
        'C_classTextBox
        '
        Me.C_classTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_class", True))
        Me.C_classTextBox.Location = New System.Drawing.Point(686, 203)
        Me.C_classTextBox.Name = "C_classTextBox"
        Me.C_classTextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_classTextBox.TabIndex = 1
        Me.C_classTextBox.TabStop = False
        '
        'C_iwidthTextBox
        '
        Me.C_iwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_iwidth", True))
        Me.C_iwidthTextBox.Location = New System.Drawing.Point(721, 224)
        Me.C_iwidthTextBox.Name = "C_iwidthTextBox"
        Me.C_iwidthTextBox.Size = New System.Drawing.Size(50, 20)
        Me.C_iwidthTextBox.TabIndex = 3
        Me.C_iwidthTextBox.TabStop = False
        '
        'C_typeTextBox
        '
        Me.C_typeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_type", True))
        Me.C_typeTextBox.Location = New System.Drawing.Point(686, 245)
        Me.C_typeTextBox.Name = "C_typeTextBox"
        Me.C_typeTextBox.Size = New System.Drawing.Size(85, 20)
        Me.C_typeTextBox.TabIndex = 5
        Me.C_typeTextBox.TabStop = False
        '
        'C_mcrabbetTextBox
        '
        Me.C_mcrabbetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcrabbet", True))
        Me.C_mcrabbetTextBox.Location = New System.Drawing.Point(555, 293)
        Me.C_mcrabbetTextBox.MaxLength = 10
        Me.C_mcrabbetTextBox.Name = "C_mcrabbetTextBox"
        Me.C_mcrabbetTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_mcrabbetTextBox.TabIndex = 190
        Me.C_mcrabbetTextBox.TabStop = False
        '
        'C_mcheightTextBox
        '
        Me.C_mcheightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcheight", True))
        Me.C_mcheightTextBox.Location = New System.Drawing.Point(555, 272)
        Me.C_mcheightTextBox.MaxLength = 10
        Me.C_mcheightTextBox.Name = "C_mcheightTextBox"
        Me.C_mcheightTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_mcheightTextBox.TabIndex = 188
        Me.C_mcheightTextBox.TabStop = False
        '
        'C_mcwidthTextBox
        '
        Me.C_mcwidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_mcwidth", True))
        Me.C_mcwidthTextBox.Location = New System.Drawing.Point(555, 252)
        Me.C_mcwidthTextBox.MaxLength = 10
        Me.C_mcwidthTextBox.Name = "C_mcwidthTextBox"
        Me.C_mcwidthTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_mcwidthTextBox.TabIndex = 187
        Me.C_mcwidthTextBox.TabStop = False
        '
        'CmdWIPButton
        '
        Me.CmdWIPButton.Location = New System.Drawing.Point(699, 169)
        Me.CmdWIPButton.Name = "CmdWIPButton"
        Me.CmdWIPButton.Size = New System.Drawing.Size(45, 23)
        Me.CmdWIPButton.TabIndex = 192
        Me.CmdWIPButton.TabStop = False
        Me.CmdWIPButton.Text = "WIP"
        Me.CmdWIPButton.UseVisualStyleBackColor = True
        '
        'C_locationTextBox
        '
        Me.C_locationTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_locationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_location", True))
        Me.C_locationTextBox.Location = New System.Drawing.Point(720, 287)
        Me.C_locationTextBox.MaxLength = 5
        Me.C_locationTextBox.Name = "C_locationTextBox"
        Me.C_locationTextBox.Size = New System.Drawing.Size(50, 20)
        Me.C_locationTextBox.TabIndex = 193
        '
        'LoadDataThread1
        '
        '
        'm_DiscCheckBox
        '
        Me.m_DiscCheckBox.AutoSize = True
        Me.m_DiscCheckBox.Location = New System.Drawing.Point(693, 517)
        Me.m_DiscCheckBox.Name = "m_DiscCheckBox"
        Me.m_DiscCheckBox.Size = New System.Drawing.Size(88, 17)
        Me.m_DiscCheckBox.TabIndex = 246
        Me.m_DiscCheckBox.TabStop = False
        Me.m_DiscCheckBox.Text = "Discontinued"
        Me.m_DiscCheckBox.UseVisualStyleBackColor = True
        '
        'm_LocationRadio
        '
        Me.m_LocationRadio.AutoSize = True
        Me.m_LocationRadio.Location = New System.Drawing.Point(611, 515)
        Me.m_LocationRadio.Name = "m_LocationRadio"
        Me.m_LocationRadio.Size = New System.Drawing.Size(66, 17)
        Me.m_LocationRadio.TabIndex = 247
        Me.m_LocationRadio.Text = "Location"
        Me.m_LocationRadio.UseVisualStyleBackColor = True
        '
        'InqOnHand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.m_LocationRadio)
        Me.Controls.Add(Me.m_DiscCheckBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.C_locationTextBox)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.CmdWIPButton)
        Me.Controls.Add(C_mcrabbetLabel)
        Me.Controls.Add(Me.C_mcrabbetTextBox)
        Me.Controls.Add(C_mcheightLabel)
        Me.Controls.Add(Me.C_mcheightTextBox)
        Me.Controls.Add(C_mcwidthLabel)
        Me.Controls.Add(Me.C_mcwidthTextBox)
        Me.Controls.Add(C_typeLabel)
        Me.Controls.Add(Me.C_typeTextBox)
        Me.Controls.Add(C_iwidthLabel)
        Me.Controls.Add(Me.C_iwidthTextBox)
        Me.Controls.Add(C_classLabel)
        Me.Controls.Add(Me.C_classTextBox)
        Me.Controls.Add(Me.C_colorTextBox)
        Me.Controls.Add(Me.C_altuom3TextBox)
        Me.Controls.Add(Me.C_altuom2TextBox)
        Me.Controls.Add(Me.C_altuom1TextBox)
        Me.Controls.Add(Me.C_uomTextBox)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.C_itemnoTextBox)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(C_colorLabel)
        Me.Controls.Add(C_altitemsLabel)
        Me.Controls.Add(Me.C_altitemsTextBox)
        Me.Controls.Add(C_avgboxLabel)
        Me.Controls.Add(Me.C_avgboxTextBox)
        Me.Controls.Add(C_altqty4Label)
        Me.Controls.Add(Me.C_altqty4TextBox)
        Me.Controls.Add(Me.C_altqty3TextBox)
        Me.Controls.Add(Me.C_altqty2TextBox)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Me.C_altqty1TextBox)
        Me.Controls.Add(Me.C_nonstockCheckBox)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.C_discontinuedCheckBox)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.C_altprice4TextBox)
        Me.Controls.Add(Me.C_altprice3TextBox)
        Me.Controls.Add(Me.C_altprice2TextBox)
        Me.Controls.Add(Me.C_altprice1TextBox)
        Me.Controls.Add(C_price5Label)
        Me.Controls.Add(Me.C_price5TextBox)
        Me.Controls.Add(C_price4Label)
        Me.Controls.Add(Me.C_price4TextBox)
        Me.Controls.Add(C_price3Label)
        Me.Controls.Add(Me.C_price3TextBox)
        Me.Controls.Add(C_price2Label)
        Me.Controls.Add(Me.C_price2TextBox)
        Me.Controls.Add(C_price1Label)
        Me.Controls.Add(Me.C_price1TextBox)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.m_WareHouse)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_TotOnHand)
        Me.Controls.Add(Me.m_TotAloc)
        Me.Controls.Add(Me.m_TotOnOrder)
        Me.Controls.Add(Me.m_TotAvaillQty)
        Me.Controls.Add(Me.WarehouseDataGridView)
        Me.Controls.Add(Me.m_WarehouseCheckBox)
        Me.Controls.Add(Me.m_CatalogRadio)
        Me.Controls.Add(Me.m_AuxRadio)
        Me.Controls.Add(Me.m_VPNRadio)
        Me.Controls.Add(Me.m_DescripRadio)
        Me.Controls.Add(Me.m_ItemNoRadio)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.InventoryDataGridView)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.C_keyidTextBoxWH)
        Me.Controls.Add(Me.C_itemnoTextBoxWH)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "InqOnHand"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OnHand Inquiry"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As Label
    Friend WithEvents BaseBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents CmdMoveFirstRec As ToolStripButton
    Friend WithEvents CmdMovePrvRec As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As ToolStripButton
    Friend WithEvents CmdMoveLastRec As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents CmdRefresh As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents InventoryBindingSource As BindingSource
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InventoryDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents m_CatalogRadio As RadioButton
    Friend WithEvents m_AuxRadio As RadioButton
    Friend WithEvents m_VPNRadio As RadioButton
    Friend WithEvents m_DescripRadio As RadioButton
    Friend WithEvents m_ItemNoRadio As RadioButton
    Friend WithEvents m_TypeIDFilter As TextBox
    Friend WithEvents m_WarehouseCheckBox As CheckBox
    Friend WithEvents WarehouseDataGridView As DataGridView
    Friend WithEvents WarehouseBindingSource As BindingSource
    Friend WithEvents m_TotAvaillQty As TextBox
    Friend WithEvents m_TotOnOrder As TextBox
    Friend WithEvents C_keyidTextBox As TextBox
    Friend WithEvents C_descripTextBox As TextBox
    Friend WithEvents C_itemnoTextBox As TextBox
    Friend WithEvents m_TotAloc As TextBox
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents m_TotOnHand As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents m_WareHouse As TextBox
    Friend WithEvents C_discontinuedCheckBox As CheckBox
    Friend WithEvents C_altprice4TextBox As TextBox
    Friend WithEvents C_altprice3TextBox As TextBox
    Friend WithEvents C_altprice2TextBox As TextBox
    Friend WithEvents C_altprice1TextBox As TextBox
    Friend WithEvents C_price5TextBox As TextBox
    Friend WithEvents C_price4TextBox As TextBox
    Friend WithEvents C_price3TextBox As TextBox
    Friend WithEvents C_price2TextBox As TextBox
    Friend WithEvents C_price1TextBox As TextBox
    Friend WithEvents C_altuom1TextBox As TextBox
    Friend WithEvents C_uomTextBox As TextBox
    Friend WithEvents C_altuom3TextBox As TextBox
    Friend WithEvents C_altuom2TextBox As TextBox
    Friend WithEvents C_nonstockCheckBox As CheckBox
    Friend WithEvents C_avgboxTextBox As TextBox
    Friend WithEvents C_altqty4TextBox As TextBox
    Friend WithEvents C_altqty3TextBox As TextBox
    Friend WithEvents C_altqty2TextBox As TextBox
    Friend WithEvents C_altqty1TextBox As TextBox
    Friend WithEvents C_altitemsTextBox As TextBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_colorTextBox As TextBox
    Friend WithEvents C_typeTextBox As TextBox
    Friend WithEvents C_iwidthTextBox As TextBox
    Friend WithEvents C_classTextBox As TextBox
    Friend WithEvents C_mcrabbetTextBox As TextBox
    Friend WithEvents C_mcheightTextBox As TextBox
    Friend WithEvents C_mcwidthTextBox As TextBox
    Friend WithEvents CmdWIPButton As Button
    Friend WithEvents C_itemnoTextBoxWH As TextBox
    Friend WithEvents C_keyidTextBoxWH As TextBox
    Friend WithEvents C_locationTextBox As TextBox
    Friend WithEvents LoadDataThread1 As LoadDataThread
    Friend WithEvents m_DiscCheckBox As CheckBox
    Friend WithEvents m_LocationRadio As RadioButton
End Class
