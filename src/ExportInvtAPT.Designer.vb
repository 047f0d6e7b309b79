<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportInvtAPT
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExportInvtAPT))
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_price1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_price2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_price3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_price4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_price5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altprice1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altprice2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altprice3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altprice4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_mcwidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_mcheight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_mcrabbet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_iwidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_waste = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_onhand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_avgbox = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_catalog = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_vendno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_vpartno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_uom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_class = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_location = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altuom1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altuom2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_altuom3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_type2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_misc01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_misc02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_misc03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_misc04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_misc05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_frmtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_discontinued = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_nonstock = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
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
        Me.m_Working = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.m_FilterVendNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.m_FilterCatalog = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.m_FilterType2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.m_FilterType = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.m_FilterClass = New System.Windows.Forms.TextBox()
        Me.m_FilterCheckBoxDisc = New System.Windows.Forms.CheckBox()
        Me.m_FilterCheckBoxNonStock = New System.Windows.Forms.CheckBox()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label5.Location = New System.Drawing.Point(5, 677)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(400, 4)
        Label5.TabIndex = 259
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Location = New System.Drawing.Point(23, 23)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(400, 4)
        Label4.TabIndex = 258
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AllowUserToOrderColumns = True
        Me.InventoryDataGridView.AllowUserToResizeRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.c_cost, Me.c_price1, Me.c_price2, Me.c_price3, Me.c_price4, Me.c_price5, Me.c_altprice1, Me.c_altprice2, Me.c_altprice3, Me.c_altprice4, Me.c_mcwidth, Me.c_mcheight, Me.c_mcrabbet, Me.c_iwidth, Me.c_type, Me.c_color, Me.c_waste, Me.c_onhand, Me.c_avgbox, Me.c_catalog, Me.c_vendno, Me.c_vpartno, Me.c_uom, Me.c_class, Me.c_location, Me.c_altuom1, Me.c_altuom2, Me.c_altuom3, Me.c_type2, Me.c_misc01, Me.c_misc02, Me.c_misc03, Me.c_misc04, Me.c_misc05, Me.c_frmtype, Me.c_discontinued, Me.c_nonstock})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(5, 87)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 20
        Me.InventoryDataGridView.Size = New System.Drawing.Size(875, 550)
        Me.InventoryDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ItemNo"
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
        Me.DataGridViewTextBoxColumn4.Width = 180
        '
        'c_cost
        '
        Me.c_cost.DataPropertyName = "c_cost"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N4"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.c_cost.DefaultCellStyle = DataGridViewCellStyle6
        Me.c_cost.HeaderText = "Cost"
        Me.c_cost.Name = "c_cost"
        Me.c_cost.ReadOnly = True
        Me.c_cost.Width = 80
        '
        'c_price1
        '
        Me.c_price1.DataPropertyName = "c_price1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.c_price1.DefaultCellStyle = DataGridViewCellStyle7
        Me.c_price1.HeaderText = "Chop"
        Me.c_price1.MaxInputLength = 14
        Me.c_price1.Name = "c_price1"
        Me.c_price1.ReadOnly = True
        Me.c_price1.Width = 85
        '
        'c_price2
        '
        Me.c_price2.DataPropertyName = "c_price2"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.c_price2.DefaultCellStyle = DataGridViewCellStyle8
        Me.c_price2.HeaderText = "Length"
        Me.c_price2.MaxInputLength = 14
        Me.c_price2.Name = "c_price2"
        Me.c_price2.ReadOnly = True
        Me.c_price2.Width = 85
        '
        'c_price3
        '
        Me.c_price3.DataPropertyName = "c_price3"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.c_price3.DefaultCellStyle = DataGridViewCellStyle9
        Me.c_price3.HeaderText = "Join"
        Me.c_price3.MaxInputLength = 14
        Me.c_price3.Name = "c_price3"
        Me.c_price3.ReadOnly = True
        Me.c_price3.Width = 80
        '
        'c_price4
        '
        Me.c_price4.DataPropertyName = "c_price4"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.c_price4.DefaultCellStyle = DataGridViewCellStyle10
        Me.c_price4.HeaderText = "Unit/Box"
        Me.c_price4.MaxInputLength = 14
        Me.c_price4.Name = "c_price4"
        Me.c_price4.ReadOnly = True
        Me.c_price4.Width = 75
        '
        'c_price5
        '
        Me.c_price5.DataPropertyName = "c_price5"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.c_price5.DefaultCellStyle = DataGridViewCellStyle11
        Me.c_price5.HeaderText = "Split Box"
        Me.c_price5.MaxInputLength = 14
        Me.c_price5.Name = "c_price5"
        Me.c_price5.ReadOnly = True
        Me.c_price5.Width = 75
        '
        'c_altprice1
        '
        Me.c_altprice1.DataPropertyName = "c_altprice1"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.c_altprice1.DefaultCellStyle = DataGridViewCellStyle12
        Me.c_altprice1.HeaderText = "Alt-Price 1"
        Me.c_altprice1.Name = "c_altprice1"
        Me.c_altprice1.ReadOnly = True
        Me.c_altprice1.Width = 80
        '
        'c_altprice2
        '
        Me.c_altprice2.DataPropertyName = "c_altprice2"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.c_altprice2.DefaultCellStyle = DataGridViewCellStyle13
        Me.c_altprice2.HeaderText = "Alt-Price 2"
        Me.c_altprice2.Name = "c_altprice2"
        Me.c_altprice2.ReadOnly = True
        Me.c_altprice2.Width = 80
        '
        'c_altprice3
        '
        Me.c_altprice3.DataPropertyName = "c_altprice3"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.c_altprice3.DefaultCellStyle = DataGridViewCellStyle14
        Me.c_altprice3.HeaderText = "Alt-Price 3"
        Me.c_altprice3.Name = "c_altprice3"
        Me.c_altprice3.ReadOnly = True
        Me.c_altprice3.Width = 80
        '
        'c_altprice4
        '
        Me.c_altprice4.DataPropertyName = "c_altprice4"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.c_altprice4.DefaultCellStyle = DataGridViewCellStyle15
        Me.c_altprice4.HeaderText = "Alt-Price 4"
        Me.c_altprice4.Name = "c_altprice4"
        Me.c_altprice4.ReadOnly = True
        Me.c_altprice4.Width = 80
        '
        'c_mcwidth
        '
        Me.c_mcwidth.DataPropertyName = "c_mcwidth"
        Me.c_mcwidth.HeaderText = "Width"
        Me.c_mcwidth.MaxInputLength = 5
        Me.c_mcwidth.Name = "c_mcwidth"
        Me.c_mcwidth.ReadOnly = True
        Me.c_mcwidth.Width = 50
        '
        'c_mcheight
        '
        Me.c_mcheight.DataPropertyName = "c_mcheight"
        Me.c_mcheight.HeaderText = "Height"
        Me.c_mcheight.Name = "c_mcheight"
        Me.c_mcheight.ReadOnly = True
        Me.c_mcheight.Width = 50
        '
        'c_mcrabbet
        '
        Me.c_mcrabbet.DataPropertyName = "c_mcrabbet"
        Me.c_mcrabbet.HeaderText = "Rabbet"
        Me.c_mcrabbet.Name = "c_mcrabbet"
        Me.c_mcrabbet.ReadOnly = True
        Me.c_mcrabbet.Width = 50
        '
        'c_iwidth
        '
        Me.c_iwidth.DataPropertyName = "c_iwidth"
        Me.c_iwidth.HeaderText = "iWidth"
        Me.c_iwidth.Name = "c_iwidth"
        Me.c_iwidth.ReadOnly = True
        Me.c_iwidth.Width = 60
        '
        'c_type
        '
        Me.c_type.DataPropertyName = "c_type"
        Me.c_type.HeaderText = "ItemType"
        Me.c_type.MaxInputLength = 30
        Me.c_type.Name = "c_type"
        Me.c_type.ReadOnly = True
        Me.c_type.Width = 75
        '
        'c_color
        '
        Me.c_color.DataPropertyName = "c_color"
        Me.c_color.HeaderText = "Color"
        Me.c_color.MaxInputLength = 30
        Me.c_color.Name = "c_color"
        Me.c_color.ReadOnly = True
        '
        'c_waste
        '
        Me.c_waste.DataPropertyName = "c_waste"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N5"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.c_waste.DefaultCellStyle = DataGridViewCellStyle16
        Me.c_waste.HeaderText = "Waste"
        Me.c_waste.Name = "c_waste"
        Me.c_waste.ReadOnly = True
        Me.c_waste.Width = 80
        '
        'c_onhand
        '
        Me.c_onhand.DataPropertyName = "c_onhand"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.c_onhand.DefaultCellStyle = DataGridViewCellStyle17
        Me.c_onhand.HeaderText = "On Hand"
        Me.c_onhand.Name = "c_onhand"
        Me.c_onhand.ReadOnly = True
        Me.c_onhand.Width = 80
        '
        'c_avgbox
        '
        Me.c_avgbox.DataPropertyName = "c_avgbox"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.c_avgbox.DefaultCellStyle = DataGridViewCellStyle18
        Me.c_avgbox.HeaderText = "Avg-Box"
        Me.c_avgbox.MaxInputLength = 14
        Me.c_avgbox.Name = "c_avgbox"
        Me.c_avgbox.ReadOnly = True
        Me.c_avgbox.Width = 70
        '
        'c_catalog
        '
        Me.c_catalog.DataPropertyName = "c_catalog"
        Me.c_catalog.HeaderText = "Catalog"
        Me.c_catalog.Name = "c_catalog"
        Me.c_catalog.ReadOnly = True
        '
        'c_vendno
        '
        Me.c_vendno.DataPropertyName = "c_vendno"
        Me.c_vendno.HeaderText = "Vendor"
        Me.c_vendno.Name = "c_vendno"
        Me.c_vendno.ReadOnly = True
        '
        'c_vpartno
        '
        Me.c_vpartno.DataPropertyName = "c_vpartno"
        Me.c_vpartno.HeaderText = "VPN"
        Me.c_vpartno.MaxInputLength = 15
        Me.c_vpartno.Name = "c_vpartno"
        Me.c_vpartno.ReadOnly = True
        '
        'c_uom
        '
        Me.c_uom.DataPropertyName = "c_uom"
        Me.c_uom.HeaderText = "UOM"
        Me.c_uom.Name = "c_uom"
        Me.c_uom.ReadOnly = True
        Me.c_uom.Width = 70
        '
        'c_class
        '
        Me.c_class.DataPropertyName = "c_class"
        Me.c_class.HeaderText = "Class"
        Me.c_class.MaxInputLength = 30
        Me.c_class.Name = "c_class"
        Me.c_class.ReadOnly = True
        '
        'c_location
        '
        Me.c_location.DataPropertyName = "c_location"
        Me.c_location.HeaderText = "Location"
        Me.c_location.Name = "c_location"
        Me.c_location.ReadOnly = True
        '
        'c_altuom1
        '
        Me.c_altuom1.DataPropertyName = "c_altuom1"
        Me.c_altuom1.HeaderText = "Alt-UOM 1"
        Me.c_altuom1.Name = "c_altuom1"
        Me.c_altuom1.ReadOnly = True
        '
        'c_altuom2
        '
        Me.c_altuom2.DataPropertyName = "c_altuom2"
        Me.c_altuom2.HeaderText = "Alt-UOM 2"
        Me.c_altuom2.Name = "c_altuom2"
        Me.c_altuom2.ReadOnly = True
        '
        'c_altuom3
        '
        Me.c_altuom3.DataPropertyName = "c_altuom3"
        Me.c_altuom3.HeaderText = "Alt-UOM 3"
        Me.c_altuom3.Name = "c_altuom3"
        Me.c_altuom3.ReadOnly = True
        '
        'c_type2
        '
        Me.c_type2.DataPropertyName = "c_type2"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.c_type2.DefaultCellStyle = DataGridViewCellStyle19
        Me.c_type2.HeaderText = "Type 2"
        Me.c_type2.MaxInputLength = 2
        Me.c_type2.Name = "c_type2"
        Me.c_type2.ReadOnly = True
        Me.c_type2.Width = 50
        '
        'c_misc01
        '
        Me.c_misc01.DataPropertyName = "c_misc01"
        Me.c_misc01.HeaderText = "c_misc01"
        Me.c_misc01.Name = "c_misc01"
        Me.c_misc01.ReadOnly = True
        '
        'c_misc02
        '
        Me.c_misc02.DataPropertyName = "c_misc02"
        Me.c_misc02.HeaderText = "c_misc02"
        Me.c_misc02.Name = "c_misc02"
        Me.c_misc02.ReadOnly = True
        '
        'c_misc03
        '
        Me.c_misc03.DataPropertyName = "c_misc03"
        Me.c_misc03.HeaderText = "c_misc03"
        Me.c_misc03.Name = "c_misc03"
        Me.c_misc03.ReadOnly = True
        '
        'c_misc04
        '
        Me.c_misc04.DataPropertyName = "c_misc04"
        Me.c_misc04.HeaderText = "c_misc04"
        Me.c_misc04.Name = "c_misc04"
        Me.c_misc04.ReadOnly = True
        '
        'c_misc05
        '
        Me.c_misc05.DataPropertyName = "c_misc05"
        Me.c_misc05.HeaderText = "c_misc05"
        Me.c_misc05.Name = "c_misc05"
        Me.c_misc05.ReadOnly = True
        '
        'c_frmtype
        '
        Me.c_frmtype.DataPropertyName = "c_frmtype"
        Me.c_frmtype.HeaderText = "FrmType"
        Me.c_frmtype.MaxInputLength = 3
        Me.c_frmtype.Name = "c_frmtype"
        Me.c_frmtype.ReadOnly = True
        Me.c_frmtype.Width = 70
        '
        'c_discontinued
        '
        Me.c_discontinued.DataPropertyName = "c_discontinued"
        Me.c_discontinued.HeaderText = "Disc"
        Me.c_discontinued.Name = "c_discontinued"
        Me.c_discontinued.ReadOnly = True
        Me.c_discontinued.Width = 50
        '
        'c_nonstock
        '
        Me.c_nonstock.DataPropertyName = "c_nonstock"
        Me.c_nonstock.HeaderText = "NonStock"
        Me.c_nonstock.Name = "c_nonstock"
        Me.c_nonstock.ReadOnly = True
        Me.c_nonstock.Width = 70
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 702)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(900, 25)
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
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(591, 665)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(76, 17)
        Me.m_Working.TabIndex = 38
        Me.m_Working.Text = "Working...."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 644)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(422, 26)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "Use this Utility to Filter down to what items you wish to Export..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Ctrl + C keys to Copy S" & _
    "elected Items... Then Paste into Target Excel Spreadsheet..."
        '
        'm_FilterVendNo
        '
        Me.m_FilterVendNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_FilterVendNo.Location = New System.Drawing.Point(149, 60)
        Me.m_FilterVendNo.MaxLength = 6
        Me.m_FilterVendNo.Name = "m_FilterVendNo"
        Me.m_FilterVendNo.Size = New System.Drawing.Size(75, 20)
        Me.m_FilterVendNo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(155, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 260
        Me.Label1.Text = "Vendor No."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 261
        Me.Label2.Text = "Filters..."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(244, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 263
        Me.Label3.Text = "Catalog"
        '
        'm_FilterCatalog
        '
        Me.m_FilterCatalog.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_FilterCatalog.Location = New System.Drawing.Point(231, 60)
        Me.m_FilterCatalog.MaxLength = 6
        Me.m_FilterCatalog.Name = "m_FilterCatalog"
        Me.m_FilterCatalog.Size = New System.Drawing.Size(75, 20)
        Me.m_FilterCatalog.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(394, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 267
        Me.Label6.Text = "Type 2"
        '
        'm_FilterType2
        '
        Me.m_FilterType2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_FilterType2.Location = New System.Drawing.Point(396, 60)
        Me.m_FilterType2.MaxLength = 2
        Me.m_FilterType2.Name = "m_FilterType2"
        Me.m_FilterType2.Size = New System.Drawing.Size(35, 20)
        Me.m_FilterType2.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(331, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 265
        Me.Label7.Text = "Type"
        '
        'm_FilterType
        '
        Me.m_FilterType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_FilterType.Location = New System.Drawing.Point(314, 60)
        Me.m_FilterType.MaxLength = 8
        Me.m_FilterType.Name = "m_FilterType"
        Me.m_FilterType.Size = New System.Drawing.Size(75, 20)
        Me.m_FilterType.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(76, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 269
        Me.Label8.Text = "Class"
        '
        'm_FilterClass
        '
        Me.m_FilterClass.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_FilterClass.Location = New System.Drawing.Point(70, 60)
        Me.m_FilterClass.MaxLength = 6
        Me.m_FilterClass.Name = "m_FilterClass"
        Me.m_FilterClass.Size = New System.Drawing.Size(75, 20)
        Me.m_FilterClass.TabIndex = 0
        '
        'm_FilterCheckBoxDisc
        '
        Me.m_FilterCheckBoxDisc.AutoSize = True
        Me.m_FilterCheckBoxDisc.Location = New System.Drawing.Point(634, 65)
        Me.m_FilterCheckBoxDisc.Name = "m_FilterCheckBoxDisc"
        Me.m_FilterCheckBoxDisc.Size = New System.Drawing.Size(124, 17)
        Me.m_FilterCheckBoxDisc.TabIndex = 270
        Me.m_FilterCheckBoxDisc.TabStop = False
        Me.m_FilterCheckBoxDisc.Text = "Discountined On/Off"
        Me.m_FilterCheckBoxDisc.UseVisualStyleBackColor = True
        '
        'm_FilterCheckBoxNonStock
        '
        Me.m_FilterCheckBoxNonStock.AutoSize = True
        Me.m_FilterCheckBoxNonStock.Location = New System.Drawing.Point(505, 65)
        Me.m_FilterCheckBoxNonStock.Name = "m_FilterCheckBoxNonStock"
        Me.m_FilterCheckBoxNonStock.Size = New System.Drawing.Size(113, 17)
        Me.m_FilterCheckBoxNonStock.TabIndex = 271
        Me.m_FilterCheckBoxNonStock.TabStop = False
        Me.m_FilterCheckBoxNonStock.Text = "Non-Stock On/Off"
        Me.m_FilterCheckBoxNonStock.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.poShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VendorTableAdapter = Nothing
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(875, 64)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_keyidTextBox.TabIndex = 273
        Me.C_keyidTextBox.TabStop = False
        '
        'SubInvtListBindingSource
        '
        Me.SubInvtListBindingSource.DataMember = "SubInvtList"
        Me.SubInvtListBindingSource.DataSource = Me.InventoryDataSet
        '
        'SubInvtListTableAdapter
        '
        Me.SubInvtListTableAdapter.ClearBeforeFill = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(509, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(384, 45)
        Me.Label9.TabIndex = 274
        Me.Label9.Text = "This Export is designed to integrate with the AppendTools Utility." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use this Export to Build the Excel Spr" & _
    "eadsheet for any Price Changes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This matches the AppendTools Excel Spreadsheet Format."
        '
        'LoadDataThreadRpt1
        '
        '
        'ExportInvtAPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 727)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.m_FilterCheckBoxNonStock)
        Me.Controls.Add(Me.m_FilterCheckBoxDisc)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.m_FilterClass)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.m_FilterType2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.m_FilterType)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.m_FilterCatalog)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_FilterVendNo)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.InventoryDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ExportInvtAPT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AppendTools - Export Inventory"
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CmdMoveFirstRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMovePrvRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMoveLastRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LoadDataThreadRpt1 As EvmeRel.LoadDataThreadRpt
    Friend WithEvents m_FilterVendNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents m_FilterCatalog As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents m_FilterType2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents m_FilterType As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents m_FilterClass As System.Windows.Forms.TextBox
    Friend WithEvents m_FilterCheckBoxDisc As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterCheckBoxNonStock As System.Windows.Forms.CheckBox
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubInvtListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubInvtListTableAdapter As EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_price1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_price2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_price3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_price4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_price5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altprice1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altprice2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altprice3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altprice4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_mcwidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_mcheight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_mcrabbet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_iwidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_color As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_waste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_onhand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_avgbox As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_catalog As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_vendno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_vpartno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_uom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_class As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_location As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altuom1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altuom2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altuom3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_type2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_misc01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_misc02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_misc03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_misc04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_misc05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_frmtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_discontinued As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_nonstock As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
