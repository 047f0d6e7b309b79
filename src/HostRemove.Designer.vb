<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HostRemove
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
        Dim Label164 As System.Windows.Forms.Label
        Dim Label163 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label86 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HostRemove))
        Me.C_routeTextBox = New System.Windows.Forms.TextBox()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.C_shipviaTextBox = New System.Windows.Forms.TextBox()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.MasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_inhouse = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_dterequire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_dteadded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_terms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_shipamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_sltax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_totsale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_typeorder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_addon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.CmdSetFilter = New System.Windows.Forms.Button()
        Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.m_ConfirmDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.C_totsaleTextBox = New System.Windows.Forms.TextBox()
        Me.C_userctTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteconfirmTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.m_TotConfirmed = New System.Windows.Forms.TextBox()
        Me.m_FilterType = New System.Windows.Forms.ComboBox()
        Me.C_typeorderTextBox = New System.Windows.Forms.TextBox()
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Label164 = New System.Windows.Forms.Label()
        Label163 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label86 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.Location = New System.Drawing.Point(101, 61)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(27, 15)
        Label164.TabIndex = 70
        Label164.Text = "To:"
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.Location = New System.Drawing.Point(101, 39)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(44, 15)
        Label163.TabIndex = 69
        Label163.Text = "From:"
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(24, 26)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(325, 4)
        Label3.TabIndex = 240
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.ForeColor = System.Drawing.Color.DarkRed
        Label86.Location = New System.Drawing.Point(412, 4)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(97, 15)
        Label86.TabIndex = 242
        Label86.Text = "Remove Date:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.DarkRed
        Label4.Location = New System.Drawing.Point(646, 4)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(84, 15)
        Label4.TabIndex = 401
        Label4.Text = "Type Orders"
        '
        'C_routeTextBox
        '
        Me.C_routeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_route", True))
        Me.C_routeTextBox.Location = New System.Drawing.Point(761, 3)
        Me.C_routeTextBox.MaxLength = 5
        Me.C_routeTextBox.Name = "C_routeTextBox"
        Me.C_routeTextBox.ReadOnly = True
        Me.C_routeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_routeTextBox.TabIndex = 8
        Me.C_routeTextBox.TabStop = False
        '
        'MasterBindingSource
        '
        Me.MasterBindingSource.DataMember = "Master"
        Me.MasterBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_shipviaTextBox
        '
        Me.C_shipviaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_shipvia", True))
        Me.C_shipviaTextBox.Location = New System.Drawing.Point(862, 5)
        Me.C_shipviaTextBox.MaxLength = 25
        Me.C_shipviaTextBox.Name = "C_shipviaTextBox"
        Me.C_shipviaTextBox.ReadOnly = True
        Me.C_shipviaTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_shipviaTextBox.TabIndex = 6
        Me.C_shipviaTextBox.TabStop = False
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(841, 4)
        Me.C_companyTextBox.MaxLength = 50
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.ReadOnly = True
        Me.C_companyTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_companyTextBox.TabIndex = 4
        Me.C_companyTextBox.TabStop = False
        '
        'C_invnoTextBox
        '
        Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_invno", True))
        Me.C_invnoTextBox.Location = New System.Drawing.Point(751, 3)
        Me.C_invnoTextBox.MaxLength = 8
        Me.C_invnoTextBox.Name = "C_invnoTextBox"
        Me.C_invnoTextBox.ReadOnly = True
        Me.C_invnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_invnoTextBox.TabIndex = 2
        Me.C_invnoTextBox.TabStop = False
        '
        'MasterDataGridView
        '
        Me.MasterDataGridView.AllowUserToAddRows = False
        Me.MasterDataGridView.AllowUserToDeleteRows = False
        Me.MasterDataGridView.AllowUserToResizeRows = False
        Me.MasterDataGridView.AutoGenerateColumns = False
        Me.MasterDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.MasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.c_inhouse, Me.DataGridViewTextBoxColumn4, Me.c_company, Me.c_dterequire, Me.c_dteadded, Me.c_terms, Me.c_subtotal, Me.c_shipamt, Me.c_sltax, Me.c_totsale, Me.c_typeorder, Me.c_addon})
        Me.MasterDataGridView.DataSource = Me.MasterBindingSource
        Me.MasterDataGridView.Location = New System.Drawing.Point(2, 87)
        Me.MasterDataGridView.Name = "MasterDataGridView"
        Me.MasterDataGridView.RowHeadersWidth = 10
        Me.MasterDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.MasterDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MasterDataGridView.Size = New System.Drawing.Size(880, 423)
        Me.MasterDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn2.HeaderText = "OrderNo"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'c_inhouse
        '
        Me.c_inhouse.DataPropertyName = "c_inhouse"
        Me.c_inhouse.HeaderText = "RM"
        Me.c_inhouse.Name = "c_inhouse"
        Me.c_inhouse.Width = 25
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CustNo"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'c_company
        '
        Me.c_company.DataPropertyName = "c_company"
        Me.c_company.HeaderText = "Company"
        Me.c_company.Name = "c_company"
        Me.c_company.ReadOnly = True
        Me.c_company.Width = 150
        '
        'c_dterequire
        '
        Me.c_dterequire.DataPropertyName = "c_dterequire"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.c_dterequire.DefaultCellStyle = DataGridViewCellStyle1
        Me.c_dterequire.HeaderText = "ReqDate"
        Me.c_dterequire.Name = "c_dterequire"
        Me.c_dterequire.ReadOnly = True
        Me.c_dterequire.Width = 70
        '
        'c_dteadded
        '
        Me.c_dteadded.DataPropertyName = "c_dteadded"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.c_dteadded.DefaultCellStyle = DataGridViewCellStyle2
        Me.c_dteadded.HeaderText = "CrtDate"
        Me.c_dteadded.Name = "c_dteadded"
        Me.c_dteadded.ReadOnly = True
        Me.c_dteadded.Width = 70
        '
        'c_terms
        '
        Me.c_terms.DataPropertyName = "c_terms"
        Me.c_terms.HeaderText = "Terms"
        Me.c_terms.Name = "c_terms"
        Me.c_terms.ReadOnly = True
        '
        'c_subtotal
        '
        Me.c_subtotal.DataPropertyName = "c_subtotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.c_subtotal.DefaultCellStyle = DataGridViewCellStyle3
        Me.c_subtotal.HeaderText = "SubTotal"
        Me.c_subtotal.Name = "c_subtotal"
        Me.c_subtotal.ReadOnly = True
        Me.c_subtotal.Width = 80
        '
        'c_shipamt
        '
        Me.c_shipamt.DataPropertyName = "c_shipamt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.c_shipamt.DefaultCellStyle = DataGridViewCellStyle4
        Me.c_shipamt.HeaderText = "Shipping"
        Me.c_shipamt.Name = "c_shipamt"
        Me.c_shipamt.ReadOnly = True
        Me.c_shipamt.Width = 70
        '
        'c_sltax
        '
        Me.c_sltax.DataPropertyName = "c_sltax"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.c_sltax.DefaultCellStyle = DataGridViewCellStyle5
        Me.c_sltax.HeaderText = "SalesTax"
        Me.c_sltax.Name = "c_sltax"
        Me.c_sltax.ReadOnly = True
        Me.c_sltax.Width = 70
        '
        'c_totsale
        '
        Me.c_totsale.DataPropertyName = "c_totsale"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.c_totsale.DefaultCellStyle = DataGridViewCellStyle6
        Me.c_totsale.HeaderText = "Tot Sales"
        Me.c_totsale.Name = "c_totsale"
        Me.c_totsale.ReadOnly = True
        Me.c_totsale.Width = 80
        '
        'c_typeorder
        '
        Me.c_typeorder.DataPropertyName = "c_typeorder"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.c_typeorder.DefaultCellStyle = DataGridViewCellStyle7
        Me.c_typeorder.HeaderText = "TP"
        Me.c_typeorder.Name = "c_typeorder"
        Me.c_typeorder.ReadOnly = True
        Me.c_typeorder.Width = 30
        '
        'c_addon
        '
        Me.c_addon.DataPropertyName = "c_addon"
        Me.c_addon.HeaderText = "c_addon"
        Me.c_addon.MaxInputLength = 1
        Me.c_addon.Name = "c_addon"
        Me.c_addon.ReadOnly = True
        Me.c_addon.Visible = False
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.ForeColor = System.Drawing.Color.DarkRed
        Me.FormHeader.Location = New System.Drawing.Point(21, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(189, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Remove Orders... (Delete)"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.MasterBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 539)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(884, 25)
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
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CalendarTableAdapter = Nothing
        Me.TableAdapterManager.CardTranTableAdapter = Nothing
        Me.TableAdapterManager.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManager.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager.DistributionTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.LostSalesTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Me.MasterTableAdapter
        Me.TableAdapterManager.PaymentTableAdapter = Nothing
        Me.TableAdapterManager.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManager.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManager.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManager.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WDOmasterTableAdapter = Nothing
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'CmdSetFilter
        '
        Me.CmdSetFilter.Location = New System.Drawing.Point(20, 36)
        Me.CmdSetFilter.Name = "CmdSetFilter"
        Me.CmdSetFilter.Size = New System.Drawing.Size(75, 23)
        Me.CmdSetFilter.TabIndex = 74
        Me.CmdSetFilter.TabStop = False
        Me.CmdSetFilter.Text = "Set Filter"
        Me.CmdSetFilter.UseVisualStyleBackColor = True
        '
        'm_To_DateTimePicker
        '
        Me.m_To_DateTimePicker.Location = New System.Drawing.Point(146, 59)
        Me.m_To_DateTimePicker.Name = "m_To_DateTimePicker"
        Me.m_To_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_To_DateTimePicker.TabIndex = 73
        Me.m_To_DateTimePicker.TabStop = False
        '
        'm_From_DateTimePicker
        '
        Me.m_From_DateTimePicker.Location = New System.Drawing.Point(146, 35)
        Me.m_From_DateTimePicker.Name = "m_From_DateTimePicker"
        Me.m_From_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_From_DateTimePicker.TabIndex = 72
        Me.m_From_DateTimePicker.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 519)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(411, 13)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Check ON any RM to Remove That Order, You Can Only Remove Up To 45 Orders..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(444, 519)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 13)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Removed Orders CANNOT be Recovered after Selecting Save All..."
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'm_ConfirmDateTimePicker
        '
        Me.m_ConfirmDateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
        Me.m_ConfirmDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.m_ConfirmDateTimePicker.Location = New System.Drawing.Point(412, 22)
        Me.m_ConfirmDateTimePicker.Name = "m_ConfirmDateTimePicker"
        Me.m_ConfirmDateTimePicker.Size = New System.Drawing.Size(220, 20)
        Me.m_ConfirmDateTimePicker.TabIndex = 1
        Me.m_ConfirmDateTimePicker.Value = New Date(2010, 3, 9, 14, 13, 37, 0)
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
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
        Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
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
        Me.TableAdapterManagerSys.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManagerSys.ZipcodeTableAdapter = Nothing
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_custno", True))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(831, 2)
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.ReadOnly = True
        Me.C_custnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_custnoTextBox.TabIndex = 402
        Me.C_custnoTextBox.TabStop = False
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteadded", True))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(818, 3)
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.ReadOnly = True
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_dteaddedTextBox.TabIndex = 403
        Me.C_dteaddedTextBox.TabStop = False
        '
        'C_totsaleTextBox
        '
        Me.C_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totsale", True))
        Me.C_totsaleTextBox.Location = New System.Drawing.Point(809, 2)
        Me.C_totsaleTextBox.Name = "C_totsaleTextBox"
        Me.C_totsaleTextBox.ReadOnly = True
        Me.C_totsaleTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_totsaleTextBox.TabIndex = 404
        Me.C_totsaleTextBox.TabStop = False
        '
        'C_userctTextBox
        '
        Me.C_userctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_userct", True))
        Me.C_userctTextBox.Location = New System.Drawing.Point(797, 2)
        Me.C_userctTextBox.Name = "C_userctTextBox"
        Me.C_userctTextBox.ReadOnly = True
        Me.C_userctTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_userctTextBox.TabIndex = 405
        Me.C_userctTextBox.TabStop = False
        '
        'C_dteconfirmTextBox
        '
        Me.C_dteconfirmTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteconfirm", True))
        Me.C_dteconfirmTextBox.Location = New System.Drawing.Point(785, 2)
        Me.C_dteconfirmTextBox.Name = "C_dteconfirmTextBox"
        Me.C_dteconfirmTextBox.ReadOnly = True
        Me.C_dteconfirmTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_dteconfirmTextBox.TabIndex = 406
        Me.C_dteconfirmTextBox.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(395, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(369, 26)
        Me.Label5.TabIndex = 407
        Me.Label5.Text = "Use Date Range and Type Orders to Filter Orders that you wish to Remove..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double Click OrderNo to Pr" & _
    "int... (Review Line Items)"
        '
        'm_TotConfirmed
        '
        Me.m_TotConfirmed.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TotConfirmed.Location = New System.Drawing.Point(411, 515)
        Me.m_TotConfirmed.MaxLength = 1
        Me.m_TotConfirmed.Name = "m_TotConfirmed"
        Me.m_TotConfirmed.ReadOnly = True
        Me.m_TotConfirmed.Size = New System.Drawing.Size(30, 20)
        Me.m_TotConfirmed.TabIndex = 408
        Me.m_TotConfirmed.TabStop = False
        Me.m_TotConfirmed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_FilterType
        '
        Me.m_FilterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_FilterType.FormattingEnabled = True
        Me.m_FilterType.Items.AddRange(New Object() {"Work Orders", "Back Orders", "Confirmed", "Quotes", "Returns"})
        Me.m_FilterType.Location = New System.Drawing.Point(646, 22)
        Me.m_FilterType.Name = "m_FilterType"
        Me.m_FilterType.Size = New System.Drawing.Size(85, 21)
        Me.m_FilterType.TabIndex = 409
        Me.m_FilterType.TabStop = False
        '
        'C_typeorderTextBox
        '
        Me.C_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_typeorder", True))
        Me.C_typeorderTextBox.Location = New System.Drawing.Point(774, 3)
        Me.C_typeorderTextBox.Name = "C_typeorderTextBox"
        Me.C_typeorderTextBox.ReadOnly = True
        Me.C_typeorderTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_typeorderTextBox.TabIndex = 410
        Me.C_typeorderTextBox.TabStop = False
        '
        'HostRemove
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 564)
        Me.Controls.Add(Me.C_typeorderTextBox)
        Me.Controls.Add(Me.m_FilterType)
        Me.Controls.Add(Me.m_TotConfirmed)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.C_dteconfirmTextBox)
        Me.Controls.Add(Me.C_userctTextBox)
        Me.Controls.Add(Me.C_totsaleTextBox)
        Me.Controls.Add(Me.C_dteaddedTextBox)
        Me.Controls.Add(Me.C_custnoTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_ConfirmDateTimePicker)
        Me.Controls.Add(Label86)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.C_routeTextBox)
        Me.Controls.Add(Me.C_shipviaTextBox)
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.C_invnoTextBox)
        Me.Controls.Add(Me.MasterDataGridView)
        Me.Controls.Add(Me.CmdSetFilter)
        Me.Controls.Add(Me.m_To_DateTimePicker)
        Me.Controls.Add(Me.m_From_DateTimePicker)
        Me.Controls.Add(Label164)
        Me.Controls.Add(Label163)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 600)
        Me.MinimumSize = New System.Drawing.Size(900, 600)
        Me.Name = "HostRemove"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Batch Order Removal"
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMoveLastRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents C_routeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_shipviaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_invnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CmdMoveFirstRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMovePrvRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdSetFilter As System.Windows.Forms.Button
    Friend WithEvents m_To_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_From_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DetailKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents LoadDataThread1 As EvmeRel.LoadDataThread
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents m_ConfirmDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManagerSys As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_custnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteaddedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_totsaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_userctTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteconfirmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents m_TotConfirmed As System.Windows.Forms.TextBox
    Friend WithEvents m_FilterType As System.Windows.Forms.ComboBox
    Friend WithEvents C_typeorderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_inhouse As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_dterequire As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_dteadded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_terms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_subtotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_shipamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_sltax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_totsale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_typeorder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_addon As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
