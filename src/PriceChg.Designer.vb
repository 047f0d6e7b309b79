Partial Class PriceChg
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim cLab6 As System.Windows.Forms.Label
        Dim cLab7 As System.Windows.Forms.Label
        Dim Label84 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim Label73 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label177 As System.Windows.Forms.Label
        Dim Label176 As System.Windows.Forms.Label
        Dim Label125 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PriceChg))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label1 = New System.Windows.Forms.Label
        Me.CmdCancelEdit = New System.Windows.Forms.Button
        Me.CmdApply = New System.Windows.Forms.Button
        Me.CmdEdit = New System.Windows.Forms.Button
        Me.FormHeader = New System.Windows.Forms.Label
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.GlobalPriceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New Global.EvmeRel.InventoryDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdAddNewRec = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.GlobalPriceTableAdapter = New Global.EvmeRel.InventoryDataSetTableAdapters.GlobalPriceTableAdapter
        Me.TableAdapterManager = New Global.EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
        Me.InventoryTableAdapter = New Global.EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox
        Me.C_dteupdatedTextBox = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabMain = New System.Windows.Forms.TabPage
        Me.GlobalPriceDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_upvalueTextBox = New System.Windows.Forms.TextBox
        Me.C_roundupCheckBox = New System.Windows.Forms.CheckBox
        Me.C_baseTextBox = New System.Windows.Forms.TextBox
        Me.C_altrate4TextBox = New System.Windows.Forms.TextBox
        Me.C_altrate3TextBox = New System.Windows.Forms.TextBox
        Me.C_altrate2TextBox = New System.Windows.Forms.TextBox
        Me.C_altrate1TextBox = New System.Windows.Forms.TextBox
        Me.C_rate5TextBox = New System.Windows.Forms.TextBox
        Me.C_rate4TextBox = New System.Windows.Forms.TextBox
        Me.C_rate3TextBox = New System.Windows.Forms.TextBox
        Me.C_rate2TextBox = New System.Windows.Forms.TextBox
        Me.C_rate1TextBox = New System.Windows.Forms.TextBox
        Me.C_ratecostTextBox = New System.Windows.Forms.TextBox
        Me.C_updtypeTextBox = New System.Windows.Forms.TextBox
        Me.m_RadioBase5 = New System.Windows.Forms.RadioButton
        Me.m_RadioBase4 = New System.Windows.Forms.RadioButton
        Me.m_RadioBase3 = New System.Windows.Forms.RadioButton
        Me.m_RadioBase2 = New System.Windows.Forms.RadioButton
        Me.m_RadioBase1 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.m_RadioBase = New System.Windows.Forms.RadioButton
        Me.m_RadioCost = New System.Windows.Forms.RadioButton
        Me.m_RadioDollar = New System.Windows.Forms.RadioButton
        Me.m_RadioPercentage = New System.Windows.Forms.RadioButton
        Me.C_descripTextBox = New System.Windows.Forms.TextBox
        Me.C_catname2TextBox = New System.Windows.Forms.TextBox
        Me.C_catname1TextBox = New System.Windows.Forms.TextBox
        Me.C_catalog2TextBox = New System.Windows.Forms.TextBox
        Me.C_catalog1TextBox = New System.Windows.Forms.TextBox
        Me.C_vendnameTextBox = New System.Windows.Forms.TextBox
        Me.C_vendnoTextBox = New System.Windows.Forms.TextBox
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.TabUpdate = New System.Windows.Forms.TabPage
        Me.m_001ItemsTextBox = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.UpdCmdCancel = New System.Windows.Forms.Button
        Me.UpdCmdApply = New System.Windows.Forms.Button
        Me.UpdCmdUpdate = New System.Windows.Forms.Button
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_updcountTextBox = New System.Windows.Forms.TextBox
        Me.ItemC_keyidTextBox = New System.Windows.Forms.TextBox
        Me.LoadDataThread1 = New LoadDataThread(Me.components)
        cLab6 = New System.Windows.Forms.Label
        cLab7 = New System.Windows.Forms.Label
        Label84 = New System.Windows.Forms.Label
        Label70 = New System.Windows.Forms.Label
        Label71 = New System.Windows.Forms.Label
        Label72 = New System.Windows.Forms.Label
        Label73 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label177 = New System.Windows.Forms.Label
        Label176 = New System.Windows.Forms.Label
        Label125 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.GlobalPriceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabMain.SuspendLayout()
        CType(Me.GlobalPriceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabUpdate.SuspendLayout()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab6
        '
        cLab6.AutoSize = True
        cLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab6.Location = New System.Drawing.Point(253, 6)
        cLab6.Name = "cLab6"
        cLab6.Size = New System.Drawing.Size(74, 15)
        cLab6.TabIndex = 38
        cLab6.Text = "Date Added:"
        '
        'cLab7
        '
        cLab7.AutoSize = True
        cLab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab7.Location = New System.Drawing.Point(473, 6)
        cLab7.Name = "cLab7"
        cLab7.Size = New System.Drawing.Size(102, 15)
        cLab7.TabIndex = 39
        cLab7.Text = "Last Update Run:"
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New System.Drawing.Point(21, 117)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(80, 15)
        Label84.TabIndex = 136
        Label84.Text = "Description"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New System.Drawing.Point(10, 92)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(32, 15)
        Label70.TabIndex = 135
        Label70.Text = "Sub:"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(9, 72)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(38, 15)
        Label71.TabIndex = 134
        Label71.Text = "Main:"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label72.Location = New System.Drawing.Point(21, 49)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(56, 15)
        Label72.TabIndex = 133
        Label72.Text = "Catalog"
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label73.Location = New System.Drawing.Point(20, 6)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(52, 15)
        Label73.TabIndex = 132
        Label73.Text = "Vendor"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(6, 340)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(83, 15)
        Label2.TabIndex = 39
        Label2.Text = "Last Updated:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(9, 173)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(140, 15)
        Label3.TabIndex = 139
        Label3.Text = "Price Change Values"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(95, 193)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(36, 15)
        Label4.TabIndex = 140
        Label4.Text = "Chop"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(159, 193)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(45, 15)
        Label5.TabIndex = 141
        Label5.Text = "Length"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(231, 193)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(30, 15)
        Label6.TabIndex = 142
        Label6.Text = "Join"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(429, 193)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(61, 15)
        Label7.TabIndex = 145
        Label7.Text = "Alt Price 1"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(357, 193)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(55, 15)
        Label8.TabIndex = 144
        Label8.Text = "Split Box"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(290, 193)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(53, 15)
        Label9.TabIndex = 143
        Label9.Text = "Unit/Box"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(14, 193)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(56, 15)
        Label10.TabIndex = 146
        Label10.Text = "Unit Cost"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(498, 193)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(61, 15)
        Label11.TabIndex = 147
        Label11.Text = "Alt Price 2"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(639, 193)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(47, 15)
        Label12.TabIndex = 149
        Label12.Text = "Square"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(565, 193)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(61, 15)
        Label13.TabIndex = 148
        Label13.Text = "Alt Price 3"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(561, 141)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(81, 15)
        Label14.TabIndex = 155
        Label14.Text = "Round Value:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(471, 44)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(233, 39)
        Label15.TabIndex = 156
        Label15.Text = "Enter positive or negative values." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter rates in Dec" & _
            "imal format, Ex: 1.5% as 0.015" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calcula" & _
            "tion (Price X Rate + Price)"
        '
        'Label25
        '
        Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label25.Location = New System.Drawing.Point(13, 23)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(600, 4)
        Label25.TabIndex = 258
        '
        'Label16
        '
        Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label16.Location = New System.Drawing.Point(330, 453)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(400, 4)
        Label16.TabIndex = 259
        '
        'Label177
        '
        Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label177.Location = New System.Drawing.Point(25, 133)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(248, 2)
        Label177.TabIndex = 245
        '
        'Label176
        '
        Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label176.Location = New System.Drawing.Point(24, 65)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(220, 2)
        Label176.TabIndex = 244
        '
        'Label125
        '
        Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label125.Location = New System.Drawing.Point(424, 166)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(2, 93)
        Label125.TabIndex = 246
        '
        'Label17
        '
        Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label17.Location = New System.Drawing.Point(330, 357)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(375, 2)
        Label17.TabIndex = 245
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(157, 340)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(64, 15)
        Label18.TabIndex = 246
        Label18.Text = "001 Items:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(329, 432)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Price Change..."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(653, 426)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 28
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(575, 426)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 26
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(497, 426)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 27
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(9, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.GlobalPriceBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 462)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(734, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'GlobalPriceBindingSource
        '
        Me.GlobalPriceBindingSource.DataMember = "GlobalPrice"
        Me.GlobalPriceBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Image = CType(resources.GetObject("CmdAddNewRec.Image"), System.Drawing.Image)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.RightToLeftAutoMirrorImage = True
        Me.CmdAddNewRec.Size = New System.Drawing.Size(49, 22)
        Me.CmdAddNewRec.Text = "Add"
        Me.CmdAddNewRec.ToolTipText = "Add a new record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Image = CType(resources.GetObject("CmdDeleteRec.Image"), System.Drawing.Image)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.RightToLeftAutoMirrorImage = True
        Me.CmdDeleteRec.Size = New System.Drawing.Size(60, 22)
        Me.CmdDeleteRec.Text = "Delete"
        Me.CmdDeleteRec.ToolTipText = "Delete this current record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(68, 22)
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.ToolTipText = "Save all changes back to Data Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'GlobalPriceTableAdapter
        '
        Me.GlobalPriceTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AdjustTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BomKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Me.GlobalPriceTableAdapter
        Me.TableAdapterManager.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.poShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Global.EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VendorTableAdapter = Nothing
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(331, 5)
        Me.C_dteaddedTextBox.MaxLength = 20
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.ReadOnly = True
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(130, 20)
        Me.C_dteaddedTextBox.TabIndex = 0
        Me.C_dteaddedTextBox.TabStop = False
        '
        'C_dteupdatedTextBox
        '
        Me.C_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteupdatedTextBox.Location = New System.Drawing.Point(578, 5)
        Me.C_dteupdatedTextBox.Name = "C_dteupdatedTextBox"
        Me.C_dteupdatedTextBox.ReadOnly = True
        Me.C_dteupdatedTextBox.Size = New System.Drawing.Size(130, 20)
        Me.C_dteupdatedTextBox.TabIndex = 0
        Me.C_dteupdatedTextBox.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabMain)
        Me.TabControl1.Controls.Add(Me.TabUpdate)
        Me.TabControl1.Location = New System.Drawing.Point(5, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(720, 391)
        Me.TabControl1.TabIndex = 40
        '
        'TabMain
        '
        Me.TabMain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabMain.Controls.Add(Label125)
        Me.TabMain.Controls.Add(Label177)
        Me.TabMain.Controls.Add(Label176)
        Me.TabMain.Controls.Add(Label15)
        Me.TabMain.Controls.Add(Label14)
        Me.TabMain.Controls.Add(Me.GlobalPriceDataGridView)
        Me.TabMain.Controls.Add(Me.C_upvalueTextBox)
        Me.TabMain.Controls.Add(Me.C_roundupCheckBox)
        Me.TabMain.Controls.Add(Me.C_baseTextBox)
        Me.TabMain.Controls.Add(Me.C_altrate4TextBox)
        Me.TabMain.Controls.Add(Me.C_altrate3TextBox)
        Me.TabMain.Controls.Add(Me.C_altrate2TextBox)
        Me.TabMain.Controls.Add(Me.C_altrate1TextBox)
        Me.TabMain.Controls.Add(Me.C_rate5TextBox)
        Me.TabMain.Controls.Add(Me.C_rate4TextBox)
        Me.TabMain.Controls.Add(Me.C_rate3TextBox)
        Me.TabMain.Controls.Add(Me.C_rate2TextBox)
        Me.TabMain.Controls.Add(Me.C_rate1TextBox)
        Me.TabMain.Controls.Add(Me.C_ratecostTextBox)
        Me.TabMain.Controls.Add(Me.C_updtypeTextBox)
        Me.TabMain.Controls.Add(Me.m_RadioBase5)
        Me.TabMain.Controls.Add(Me.m_RadioBase4)
        Me.TabMain.Controls.Add(Me.m_RadioBase3)
        Me.TabMain.Controls.Add(Me.m_RadioBase2)
        Me.TabMain.Controls.Add(Me.m_RadioBase1)
        Me.TabMain.Controls.Add(Label12)
        Me.TabMain.Controls.Add(Label13)
        Me.TabMain.Controls.Add(Label11)
        Me.TabMain.Controls.Add(Label10)
        Me.TabMain.Controls.Add(Label7)
        Me.TabMain.Controls.Add(Label8)
        Me.TabMain.Controls.Add(Label9)
        Me.TabMain.Controls.Add(Label6)
        Me.TabMain.Controls.Add(Label5)
        Me.TabMain.Controls.Add(Label4)
        Me.TabMain.Controls.Add(Label3)
        Me.TabMain.Controls.Add(Me.GroupBox1)
        Me.TabMain.Controls.Add(Label84)
        Me.TabMain.Controls.Add(Me.C_descripTextBox)
        Me.TabMain.Controls.Add(Me.C_catname2TextBox)
        Me.TabMain.Controls.Add(Me.C_catname1TextBox)
        Me.TabMain.Controls.Add(Me.C_catalog2TextBox)
        Me.TabMain.Controls.Add(Me.C_catalog1TextBox)
        Me.TabMain.Controls.Add(Me.C_vendnameTextBox)
        Me.TabMain.Controls.Add(Me.C_vendnoTextBox)
        Me.TabMain.Controls.Add(Label70)
        Me.TabMain.Controls.Add(Label71)
        Me.TabMain.Controls.Add(Label72)
        Me.TabMain.Controls.Add(Label73)
        Me.TabMain.Controls.Add(Me.C_keyidTextBox)
        Me.TabMain.Controls.Add(Me.C_dteupdatedTextBox)
        Me.TabMain.Controls.Add(cLab6)
        Me.TabMain.Controls.Add(Me.C_dteaddedTextBox)
        Me.TabMain.Controls.Add(cLab7)
        Me.TabMain.Controls.Add(Me.ShapeContainer2)
        Me.TabMain.Location = New System.Drawing.Point(4, 22)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMain.Size = New System.Drawing.Size(712, 365)
        Me.TabMain.TabIndex = 0
        Me.TabMain.Text = "Main"
        '
        'GlobalPriceDataGridView
        '
        Me.GlobalPriceDataGridView.AllowUserToAddRows = False
        Me.GlobalPriceDataGridView.AllowUserToDeleteRows = False
        Me.GlobalPriceDataGridView.AllowUserToResizeColumns = False
        Me.GlobalPriceDataGridView.AllowUserToResizeRows = False
        Me.GlobalPriceDataGridView.AutoGenerateColumns = False
        Me.GlobalPriceDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.GlobalPriceDataGridView.ColumnHeadersHeight = 21
        Me.GlobalPriceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.GlobalPriceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.GlobalPriceDataGridView.DataSource = Me.GlobalPriceBindingSource
        Me.GlobalPriceDataGridView.Location = New System.Drawing.Point(12, 265)
        Me.GlobalPriceDataGridView.Name = "GlobalPriceDataGridView"
        Me.GlobalPriceDataGridView.ReadOnly = True
        Me.GlobalPriceDataGridView.RowHeadersWidth = 20
        Me.GlobalPriceDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GlobalPriceDataGridView.Size = New System.Drawing.Size(690, 95)
        Me.GlobalPriceDataGridView.TabIndex = 15
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 135
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "VendNo"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_vendname"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_catalog1"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cat 1"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_catalog2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cat 2"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_dteadded"
        DataGridViewCellStyle7.Format = "g"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn10.HeaderText = "Create Date"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.Width = 125
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_dteupdated"
        DataGridViewCellStyle8.Format = "g"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn11.HeaderText = "Date Updated"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Width = 125
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_updtype"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_updtype"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_catname1"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_catname1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_catname2"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_catname2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_ratecost"
        Me.DataGridViewTextBoxColumn12.HeaderText = "c_ratecost"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_rate1"
        Me.DataGridViewTextBoxColumn13.HeaderText = "c_rate1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_rate2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "c_rate2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_rate3"
        Me.DataGridViewTextBoxColumn15.HeaderText = "c_rate3"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_rate4"
        Me.DataGridViewTextBoxColumn16.HeaderText = "c_rate4"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_rate5"
        Me.DataGridViewTextBoxColumn17.HeaderText = "c_rate5"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_altrate1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "c_altrate1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_altrate2"
        Me.DataGridViewTextBoxColumn19.HeaderText = "c_altrate2"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_altrate3"
        Me.DataGridViewTextBoxColumn20.HeaderText = "c_altrate3"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_altrate4"
        Me.DataGridViewTextBoxColumn21.HeaderText = "c_altrate4"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_base"
        Me.DataGridViewTextBoxColumn22.HeaderText = "c_base"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_roundup"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_roundup"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_upvalue"
        Me.DataGridViewTextBoxColumn23.HeaderText = "c_upvalue"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_updcount"
        Me.DataGridViewTextBoxColumn24.HeaderText = "c_updcount"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'C_upvalueTextBox
        '
        Me.C_upvalueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_upvalue", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_upvalueTextBox.Location = New System.Drawing.Point(644, 138)
        Me.C_upvalueTextBox.MaxLength = 5
        Me.C_upvalueTextBox.Name = "C_upvalueTextBox"
        Me.C_upvalueTextBox.Size = New System.Drawing.Size(50, 20)
        Me.C_upvalueTextBox.TabIndex = 15
        Me.C_upvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_roundupCheckBox
        '
        Me.C_roundupCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.GlobalPriceBindingSource, "c_roundup", True))
        Me.C_roundupCheckBox.Location = New System.Drawing.Point(570, 116)
        Me.C_roundupCheckBox.Name = "C_roundupCheckBox"
        Me.C_roundupCheckBox.Size = New System.Drawing.Size(112, 20)
        Me.C_roundupCheckBox.TabIndex = 13
        Me.C_roundupCheckBox.Text = "Round Up/Down"
        Me.C_roundupCheckBox.UseVisualStyleBackColor = True
        '
        'C_baseTextBox
        '
        Me.C_baseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_base", True))
        Me.C_baseTextBox.Location = New System.Drawing.Point(131, 3)
        Me.C_baseTextBox.MaxLength = 1
        Me.C_baseTextBox.Name = "C_baseTextBox"
        Me.C_baseTextBox.ReadOnly = True
        Me.C_baseTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_baseTextBox.TabIndex = 0
        Me.C_baseTextBox.TabStop = False
        '
        'C_altrate4TextBox
        '
        Me.C_altrate4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_altrate4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_altrate4TextBox.Location = New System.Drawing.Point(633, 211)
        Me.C_altrate4TextBox.MaxLength = 9
        Me.C_altrate4TextBox.Name = "C_altrate4TextBox"
        Me.C_altrate4TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_altrate4TextBox.TabIndex = 12
        Me.C_altrate4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altrate3TextBox
        '
        Me.C_altrate3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_altrate3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_altrate3TextBox.Location = New System.Drawing.Point(565, 211)
        Me.C_altrate3TextBox.MaxLength = 9
        Me.C_altrate3TextBox.Name = "C_altrate3TextBox"
        Me.C_altrate3TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_altrate3TextBox.TabIndex = 11
        Me.C_altrate3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altrate2TextBox
        '
        Me.C_altrate2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_altrate2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_altrate2TextBox.Location = New System.Drawing.Point(498, 211)
        Me.C_altrate2TextBox.MaxLength = 9
        Me.C_altrate2TextBox.Name = "C_altrate2TextBox"
        Me.C_altrate2TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_altrate2TextBox.TabIndex = 10
        Me.C_altrate2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_altrate1TextBox
        '
        Me.C_altrate1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_altrate1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_altrate1TextBox.Location = New System.Drawing.Point(430, 211)
        Me.C_altrate1TextBox.MaxLength = 9
        Me.C_altrate1TextBox.Name = "C_altrate1TextBox"
        Me.C_altrate1TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_altrate1TextBox.TabIndex = 9
        Me.C_altrate1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_rate5TextBox
        '
        Me.C_rate5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_rate5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_rate5TextBox.Location = New System.Drawing.Point(354, 211)
        Me.C_rate5TextBox.MaxLength = 9
        Me.C_rate5TextBox.Name = "C_rate5TextBox"
        Me.C_rate5TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_rate5TextBox.TabIndex = 8
        Me.C_rate5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_rate4TextBox
        '
        Me.C_rate4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_rate4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_rate4TextBox.Location = New System.Drawing.Point(284, 211)
        Me.C_rate4TextBox.MaxLength = 9
        Me.C_rate4TextBox.Name = "C_rate4TextBox"
        Me.C_rate4TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_rate4TextBox.TabIndex = 7
        Me.C_rate4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_rate3TextBox
        '
        Me.C_rate3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_rate3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_rate3TextBox.Location = New System.Drawing.Point(216, 211)
        Me.C_rate3TextBox.MaxLength = 9
        Me.C_rate3TextBox.Name = "C_rate3TextBox"
        Me.C_rate3TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_rate3TextBox.TabIndex = 6
        Me.C_rate3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_rate2TextBox
        '
        Me.C_rate2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_rate2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_rate2TextBox.Location = New System.Drawing.Point(148, 211)
        Me.C_rate2TextBox.Name = "C_rate2TextBox"
        Me.C_rate2TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_rate2TextBox.TabIndex = 5
        Me.C_rate2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_rate1TextBox
        '
        Me.C_rate1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_rate1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_rate1TextBox.Location = New System.Drawing.Point(80, 211)
        Me.C_rate1TextBox.MaxLength = 9
        Me.C_rate1TextBox.Name = "C_rate1TextBox"
        Me.C_rate1TextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_rate1TextBox.TabIndex = 4
        Me.C_rate1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_ratecostTextBox
        '
        Me.C_ratecostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_ratecost", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_ratecostTextBox.Location = New System.Drawing.Point(12, 211)
        Me.C_ratecostTextBox.MaxLength = 9
        Me.C_ratecostTextBox.Name = "C_ratecostTextBox"
        Me.C_ratecostTextBox.Size = New System.Drawing.Size(65, 20)
        Me.C_ratecostTextBox.TabIndex = 3
        Me.C_ratecostTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_updtypeTextBox
        '
        Me.C_updtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_updtype", True))
        Me.C_updtypeTextBox.Location = New System.Drawing.Point(89, 3)
        Me.C_updtypeTextBox.MaxLength = 1
        Me.C_updtypeTextBox.Name = "C_updtypeTextBox"
        Me.C_updtypeTextBox.ReadOnly = True
        Me.C_updtypeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_updtypeTextBox.TabIndex = 0
        '
        'm_RadioBase5
        '
        Me.m_RadioBase5.AutoSize = True
        Me.m_RadioBase5.Location = New System.Drawing.Point(362, 232)
        Me.m_RadioBase5.Name = "m_RadioBase5"
        Me.m_RadioBase5.Size = New System.Drawing.Size(49, 17)
        Me.m_RadioBase5.TabIndex = 154
        Me.m_RadioBase5.TabStop = True
        Me.m_RadioBase5.Text = "Base"
        Me.m_RadioBase5.UseVisualStyleBackColor = True
        '
        'm_RadioBase4
        '
        Me.m_RadioBase4.AutoSize = True
        Me.m_RadioBase4.Location = New System.Drawing.Point(293, 233)
        Me.m_RadioBase4.Name = "m_RadioBase4"
        Me.m_RadioBase4.Size = New System.Drawing.Size(49, 17)
        Me.m_RadioBase4.TabIndex = 153
        Me.m_RadioBase4.TabStop = True
        Me.m_RadioBase4.Text = "Base"
        Me.m_RadioBase4.UseVisualStyleBackColor = True
        '
        'm_RadioBase3
        '
        Me.m_RadioBase3.AutoSize = True
        Me.m_RadioBase3.Location = New System.Drawing.Point(224, 233)
        Me.m_RadioBase3.Name = "m_RadioBase3"
        Me.m_RadioBase3.Size = New System.Drawing.Size(49, 17)
        Me.m_RadioBase3.TabIndex = 152
        Me.m_RadioBase3.TabStop = True
        Me.m_RadioBase3.Text = "Base"
        Me.m_RadioBase3.UseVisualStyleBackColor = True
        '
        'm_RadioBase2
        '
        Me.m_RadioBase2.AutoSize = True
        Me.m_RadioBase2.Location = New System.Drawing.Point(156, 233)
        Me.m_RadioBase2.Name = "m_RadioBase2"
        Me.m_RadioBase2.Size = New System.Drawing.Size(49, 17)
        Me.m_RadioBase2.TabIndex = 151
        Me.m_RadioBase2.TabStop = True
        Me.m_RadioBase2.Text = "Base"
        Me.m_RadioBase2.UseVisualStyleBackColor = True
        '
        'm_RadioBase1
        '
        Me.m_RadioBase1.AutoSize = True
        Me.m_RadioBase1.Location = New System.Drawing.Point(87, 233)
        Me.m_RadioBase1.Name = "m_RadioBase1"
        Me.m_RadioBase1.Size = New System.Drawing.Size(49, 17)
        Me.m_RadioBase1.TabIndex = 150
        Me.m_RadioBase1.TabStop = True
        Me.m_RadioBase1.Text = "Base"
        Me.m_RadioBase1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.m_RadioBase)
        Me.GroupBox1.Controls.Add(Me.m_RadioCost)
        Me.GroupBox1.Controls.Add(Me.m_RadioDollar)
        Me.GroupBox1.Controls.Add(Me.m_RadioPercentage)
        Me.GroupBox1.Location = New System.Drawing.Point(330, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(115, 110)
        Me.GroupBox1.TabIndex = 138
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Update Type"
        '
        'm_RadioBase
        '
        Me.m_RadioBase.AutoSize = True
        Me.m_RadioBase.Location = New System.Drawing.Point(13, 80)
        Me.m_RadioBase.Name = "m_RadioBase"
        Me.m_RadioBase.Size = New System.Drawing.Size(76, 17)
        Me.m_RadioBase.TabIndex = 3
        Me.m_RadioBase.TabStop = True
        Me.m_RadioBase.Text = "Base Type"
        Me.m_RadioBase.UseVisualStyleBackColor = True
        '
        'm_RadioCost
        '
        Me.m_RadioCost.AutoSize = True
        Me.m_RadioCost.Location = New System.Drawing.Point(13, 60)
        Me.m_RadioCost.Name = "m_RadioCost"
        Me.m_RadioCost.Size = New System.Drawing.Size(87, 17)
        Me.m_RadioCost.TabIndex = 2
        Me.m_RadioCost.TabStop = True
        Me.m_RadioCost.Text = "Cost MarkUp"
        Me.m_RadioCost.UseVisualStyleBackColor = True
        '
        'm_RadioDollar
        '
        Me.m_RadioDollar.AutoSize = True
        Me.m_RadioDollar.Location = New System.Drawing.Point(13, 40)
        Me.m_RadioDollar.Name = "m_RadioDollar"
        Me.m_RadioDollar.Size = New System.Drawing.Size(82, 17)
        Me.m_RadioDollar.TabIndex = 1
        Me.m_RadioDollar.TabStop = True
        Me.m_RadioDollar.Text = "Dollar Value"
        Me.m_RadioDollar.UseVisualStyleBackColor = True
        '
        'm_RadioPercentage
        '
        Me.m_RadioPercentage.AutoSize = True
        Me.m_RadioPercentage.Location = New System.Drawing.Point(13, 21)
        Me.m_RadioPercentage.Name = "m_RadioPercentage"
        Me.m_RadioPercentage.Size = New System.Drawing.Size(80, 17)
        Me.m_RadioPercentage.TabIndex = 0
        Me.m_RadioPercentage.TabStop = True
        Me.m_RadioPercentage.Text = "Percentage"
        Me.m_RadioPercentage.UseVisualStyleBackColor = True
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_descrip", True))
        Me.C_descripTextBox.Location = New System.Drawing.Point(24, 137)
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_descripTextBox.TabIndex = 2
        '
        'C_catname2TextBox
        '
        Me.C_catname2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_catname2", True))
        Me.C_catname2TextBox.Location = New System.Drawing.Point(84, 92)
        Me.C_catname2TextBox.MaxLength = 20
        Me.C_catname2TextBox.Name = "C_catname2TextBox"
        Me.C_catname2TextBox.ReadOnly = True
        Me.C_catname2TextBox.Size = New System.Drawing.Size(160, 20)
        Me.C_catname2TextBox.TabIndex = 125
        Me.C_catname2TextBox.TabStop = False
        '
        'C_catname1TextBox
        '
        Me.C_catname1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_catname1", True))
        Me.C_catname1TextBox.Location = New System.Drawing.Point(84, 70)
        Me.C_catname1TextBox.MaxLength = 20
        Me.C_catname1TextBox.Name = "C_catname1TextBox"
        Me.C_catname1TextBox.ReadOnly = True
        Me.C_catname1TextBox.Size = New System.Drawing.Size(160, 20)
        Me.C_catname1TextBox.TabIndex = 127
        Me.C_catname1TextBox.TabStop = False
        '
        'C_catalog2TextBox
        '
        Me.C_catalog2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_catalog2", True))
        Me.C_catalog2TextBox.Location = New System.Drawing.Point(50, 92)
        Me.C_catalog2TextBox.MaxLength = 3
        Me.C_catalog2TextBox.Name = "C_catalog2TextBox"
        Me.C_catalog2TextBox.ReadOnly = True
        Me.C_catalog2TextBox.Size = New System.Drawing.Size(33, 20)
        Me.C_catalog2TextBox.TabIndex = 130
        Me.C_catalog2TextBox.TabStop = False
        '
        'C_catalog1TextBox
        '
        Me.C_catalog1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_catalog1", True))
        Me.C_catalog1TextBox.Location = New System.Drawing.Point(50, 70)
        Me.C_catalog1TextBox.MaxLength = 3
        Me.C_catalog1TextBox.Name = "C_catalog1TextBox"
        Me.C_catalog1TextBox.Size = New System.Drawing.Size(33, 20)
        Me.C_catalog1TextBox.TabIndex = 1
        '
        'C_vendnameTextBox
        '
        Me.C_vendnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_vendname", True))
        Me.C_vendnameTextBox.Location = New System.Drawing.Point(73, 26)
        Me.C_vendnameTextBox.MaxLength = 50
        Me.C_vendnameTextBox.Name = "C_vendnameTextBox"
        Me.C_vendnameTextBox.ReadOnly = True
        Me.C_vendnameTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_vendnameTextBox.TabIndex = 126
        Me.C_vendnameTextBox.TabStop = False
        '
        'C_vendnoTextBox
        '
        Me.C_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_vendno", True))
        Me.C_vendnoTextBox.Location = New System.Drawing.Point(22, 26)
        Me.C_vendnoTextBox.MaxLength = 6
        Me.C_vendnoTextBox.Name = "C_vendnoTextBox"
        Me.C_vendnoTextBox.Size = New System.Drawing.Size(50, 20)
        Me.C_vendnoTextBox.TabIndex = 0
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(109, 3)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_keyidTextBox.TabIndex = 40
        Me.C_keyidTextBox.TabStop = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.AutoScroll = True
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(706, 359)
        Me.ShapeContainer2.TabIndex = 137
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(548, 105)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(151, 56)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(4, 163)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(696, 93)
        '
        'TabUpdate
        '
        Me.TabUpdate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabUpdate.Controls.Add(Me.m_001ItemsTextBox)
        Me.TabUpdate.Controls.Add(Label18)
        Me.TabUpdate.Controls.Add(Label17)
        Me.TabUpdate.Controls.Add(Me.Label66)
        Me.TabUpdate.Controls.Add(Me.UpdCmdCancel)
        Me.TabUpdate.Controls.Add(Me.UpdCmdApply)
        Me.TabUpdate.Controls.Add(Me.UpdCmdUpdate)
        Me.TabUpdate.Controls.Add(Label2)
        Me.TabUpdate.Controls.Add(Me.InventoryDataGridView)
        Me.TabUpdate.Controls.Add(Me.C_updcountTextBox)
        Me.TabUpdate.Controls.Add(Me.ItemC_keyidTextBox)
        Me.TabUpdate.Location = New System.Drawing.Point(4, 22)
        Me.TabUpdate.Name = "TabUpdate"
        Me.TabUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.TabUpdate.Size = New System.Drawing.Size(712, 365)
        Me.TabUpdate.TabIndex = 1
        Me.TabUpdate.Text = "Update"
        '
        'm_001ItemsTextBox
        '
        Me.m_001ItemsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_updcount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.m_001ItemsTextBox.Location = New System.Drawing.Point(222, 337)
        Me.m_001ItemsTextBox.MaxLength = 10
        Me.m_001ItemsTextBox.Name = "m_001ItemsTextBox"
        Me.m_001ItemsTextBox.ReadOnly = True
        Me.m_001ItemsTextBox.Size = New System.Drawing.Size(55, 20)
        Me.m_001ItemsTextBox.TabIndex = 247
        Me.m_001ItemsTextBox.TabStop = False
        Me.m_001ItemsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(326, 335)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(179, 17)
        Me.Label66.TabIndex = 107
        Me.Label66.Text = "Current Inventory Update..."
        '
        'UpdCmdCancel
        '
        Me.UpdCmdCancel.Location = New System.Drawing.Point(646, 331)
        Me.UpdCmdCancel.Name = "UpdCmdCancel"
        Me.UpdCmdCancel.Size = New System.Drawing.Size(60, 22)
        Me.UpdCmdCancel.TabIndex = 105
        Me.UpdCmdCancel.Text = "Cancel"
        Me.UpdCmdCancel.UseVisualStyleBackColor = True
        '
        'UpdCmdApply
        '
        Me.UpdCmdApply.Location = New System.Drawing.Point(583, 331)
        Me.UpdCmdApply.Name = "UpdCmdApply"
        Me.UpdCmdApply.Size = New System.Drawing.Size(60, 22)
        Me.UpdCmdApply.TabIndex = 104
        Me.UpdCmdApply.Text = "Apply"
        Me.UpdCmdApply.UseVisualStyleBackColor = True
        '
        'UpdCmdUpdate
        '
        Me.UpdCmdUpdate.Location = New System.Drawing.Point(521, 331)
        Me.UpdCmdUpdate.Name = "UpdCmdUpdate"
        Me.UpdCmdUpdate.Size = New System.Drawing.Size(60, 22)
        Me.UpdCmdUpdate.TabIndex = 103
        Me.UpdCmdUpdate.Text = "Update"
        Me.UpdCmdUpdate.UseVisualStyleBackColor = True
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
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(5, 7)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.RowHeadersWidth = 15
        Me.InventoryDataGridView.Size = New System.Drawing.Size(703, 321)
        Me.InventoryDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn27.Frozen = True
        Me.DataGridViewTextBoxColumn27.HeaderText = "Item Number"
        Me.DataGridViewTextBoxColumn27.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn28.Frozen = True
        Me.DataGridViewTextBoxColumn28.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn28.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn28.Width = 125
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_cost"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N4"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn42.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn42.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn42.Width = 70
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "c_price1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn51.HeaderText = "Chop"
        Me.DataGridViewTextBoxColumn51.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn51.Width = 70
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "c_price2"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn52.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn52.HeaderText = "Length"
        Me.DataGridViewTextBoxColumn52.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn52.Width = 70
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "c_price3"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn53.HeaderText = "Join"
        Me.DataGridViewTextBoxColumn53.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn53.Width = 70
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "c_price4"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn54.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn54.HeaderText = "Unit/Box"
        Me.DataGridViewTextBoxColumn54.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn54.Width = 70
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_price5"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn55.HeaderText = "Split"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn55.Width = 70
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "c_altprice1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn56.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn56.HeaderText = "AltPrice1"
        Me.DataGridViewTextBoxColumn56.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn56.Width = 70
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "c_altprice2"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn59.HeaderText = "AltPrice2"
        Me.DataGridViewTextBoxColumn59.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 70
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "c_altprice3"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn62.HeaderText = "AltPrice3"
        Me.DataGridViewTextBoxColumn62.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 70
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "c_altprice4"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn65.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn65.HeaderText = "Square"
        Me.DataGridViewTextBoxColumn65.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 70
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "c_vendno"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 57
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn44.Width = 125
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_catalog"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Catalog"
        Me.DataGridViewTextBoxColumn45.MaxInputLength = 57
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn45.Width = 125
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'C_updcountTextBox
        '
        Me.C_updcountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GlobalPriceBindingSource, "c_updcount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_updcountTextBox.Location = New System.Drawing.Point(92, 338)
        Me.C_updcountTextBox.MaxLength = 10
        Me.C_updcountTextBox.Name = "C_updcountTextBox"
        Me.C_updcountTextBox.ReadOnly = True
        Me.C_updcountTextBox.Size = New System.Drawing.Size(55, 20)
        Me.C_updcountTextBox.TabIndex = 1
        Me.C_updcountTextBox.TabStop = False
        Me.C_updcountTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemC_keyidTextBox
        '
        Me.ItemC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True))
        Me.ItemC_keyidTextBox.Location = New System.Drawing.Point(303, 337)
        Me.ItemC_keyidTextBox.Name = "ItemC_keyidTextBox"
        Me.ItemC_keyidTextBox.ReadOnly = True
        Me.ItemC_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.ItemC_keyidTextBox.TabIndex = 0
        Me.ItemC_keyidTextBox.TabStop = False
        '
        'PriceChg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 487)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "PriceChg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Global Price Change Utility"
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.GlobalPriceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.TabMain.PerformLayout()
        CType(Me.GlobalPriceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabUpdate.ResumeLayout(False)
        Me.TabUpdate.PerformLayout()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
