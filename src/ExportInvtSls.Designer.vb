<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportInvtSls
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExportInvtSls))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New InventoryDataSet()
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
        Me.LoadDataThreadRpt1 = New EvmeRel.LoadDataThreadRpt(Me.components)
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.m_FilterCheckBoxSales = New System.Windows.Forms.CheckBox()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_uom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_class = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_vendno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_catalog = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_iwidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_type2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curt13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_last12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prev12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_curtq02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_discontinued = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_nonstock = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_frmtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.c_uom, Me.c_class, Me.c_vendno, Me.c_catalog, Me.c_iwidth, Me.c_type, Me.c_type2, Me.c_curt01, Me.c_curt02, Me.c_curt03, Me.c_curt04, Me.c_curt05, Me.c_curt06, Me.c_curt07, Me.c_curt08, Me.c_curt09, Me.c_curt10, Me.c_curt11, Me.c_curt12, Me.c_curt13, Me.c_last01, Me.c_last02, Me.c_last03, Me.c_last04, Me.c_last05, Me.c_last06, Me.c_last07, Me.c_last08, Me.c_last09, Me.c_last10, Me.c_last11, Me.c_last12, Me.c_curtq01, Me.c_prev01, Me.c_prev02, Me.c_prev03, Me.c_prev04, Me.c_prev05, Me.c_prev06, Me.c_prev07, Me.c_prev08, Me.c_prev09, Me.c_prev10, Me.c_prev11, Me.c_prev12, Me.c_curtq02, Me.c_discontinued, Me.c_nonstock, Me.c_frmtype})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(5, 87)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.ReadOnly = True
        Me.InventoryDataGridView.RowHeadersWidth = 20
        Me.InventoryDataGridView.Size = New System.Drawing.Size(875, 550)
        Me.InventoryDataGridView.TabIndex = 10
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
        Me.Label14.Size = New System.Drawing.Size(372, 26)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "Use this Utility to Filter down to what items you wish to Export..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Ctrl +" & _
    " C keys to Copy Selected Items... Then Paste into Target Program..."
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
        Me.m_FilterCheckBoxDisc.Location = New System.Drawing.Point(504, 22)
        Me.m_FilterCheckBoxDisc.Name = "m_FilterCheckBoxDisc"
        Me.m_FilterCheckBoxDisc.Size = New System.Drawing.Size(105, 17)
        Me.m_FilterCheckBoxDisc.TabIndex = 270
        Me.m_FilterCheckBoxDisc.TabStop = False
        Me.m_FilterCheckBoxDisc.Text = "Discountined Off"
        Me.m_FilterCheckBoxDisc.UseVisualStyleBackColor = True
        '
        'm_FilterCheckBoxNonStock
        '
        Me.m_FilterCheckBoxNonStock.AutoSize = True
        Me.m_FilterCheckBoxNonStock.Location = New System.Drawing.Point(504, 42)
        Me.m_FilterCheckBoxNonStock.Name = "m_FilterCheckBoxNonStock"
        Me.m_FilterCheckBoxNonStock.Size = New System.Drawing.Size(94, 17)
        Me.m_FilterCheckBoxNonStock.TabIndex = 271
        Me.m_FilterCheckBoxNonStock.TabStop = False
        Me.m_FilterCheckBoxNonStock.Text = "Non-Stock Off"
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
        'LoadDataThreadRpt1
        '
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(722, 23)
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
        'm_FilterCheckBoxSales
        '
        Me.m_FilterCheckBoxSales.AutoSize = True
        Me.m_FilterCheckBoxSales.Location = New System.Drawing.Point(504, 62)
        Me.m_FilterCheckBoxSales.Name = "m_FilterCheckBoxSales"
        Me.m_FilterCheckBoxSales.Size = New System.Drawing.Size(119, 17)
        Me.m_FilterCheckBoxSales.TabIndex = 274
        Me.m_FilterCheckBoxSales.TabStop = False
        Me.m_FilterCheckBoxSales.Text = "Sales On/Off (YTD)"
        Me.m_FilterCheckBoxSales.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "ItemNo"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn4.Frozen = True
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 180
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
        'c_vendno
        '
        Me.c_vendno.DataPropertyName = "c_vendno"
        Me.c_vendno.HeaderText = "Vendor"
        Me.c_vendno.Name = "c_vendno"
        Me.c_vendno.ReadOnly = True
        '
        'c_catalog
        '
        Me.c_catalog.DataPropertyName = "c_catalog"
        Me.c_catalog.HeaderText = "Catalog"
        Me.c_catalog.Name = "c_catalog"
        Me.c_catalog.ReadOnly = True
        '
        'c_iwidth
        '
        Me.c_iwidth.DataPropertyName = "c_iwidth"
        Me.c_iwidth.HeaderText = "Width"
        Me.c_iwidth.Name = "c_iwidth"
        Me.c_iwidth.ReadOnly = True
        Me.c_iwidth.Width = 60
        '
        'c_type
        '
        Me.c_type.DataPropertyName = "c_type"
        Me.c_type.HeaderText = "Type"
        Me.c_type.MaxInputLength = 30
        Me.c_type.Name = "c_type"
        Me.c_type.ReadOnly = True
        Me.c_type.Width = 75
        '
        'c_type2
        '
        Me.c_type2.DataPropertyName = "c_type2"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.c_type2.DefaultCellStyle = DataGridViewCellStyle1
        Me.c_type2.HeaderText = "Type 2"
        Me.c_type2.MaxInputLength = 2
        Me.c_type2.Name = "c_type2"
        Me.c_type2.ReadOnly = True
        Me.c_type2.Width = 50
        '
        'c_curt01
        '
        Me.c_curt01.DataPropertyName = "c_curt01"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.c_curt01.DefaultCellStyle = DataGridViewCellStyle14
        Me.c_curt01.HeaderText = "January"
        Me.c_curt01.Name = "c_curt01"
        Me.c_curt01.ReadOnly = True
        '
        'c_curt02
        '
        Me.c_curt02.DataPropertyName = "c_curt02"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.c_curt02.DefaultCellStyle = DataGridViewCellStyle15
        Me.c_curt02.HeaderText = "February"
        Me.c_curt02.Name = "c_curt02"
        Me.c_curt02.ReadOnly = True
        '
        'c_curt03
        '
        Me.c_curt03.DataPropertyName = "c_curt03"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.c_curt03.DefaultCellStyle = DataGridViewCellStyle16
        Me.c_curt03.HeaderText = "March"
        Me.c_curt03.Name = "c_curt03"
        Me.c_curt03.ReadOnly = True
        '
        'c_curt04
        '
        Me.c_curt04.DataPropertyName = "c_curt04"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.c_curt04.DefaultCellStyle = DataGridViewCellStyle17
        Me.c_curt04.HeaderText = "April"
        Me.c_curt04.Name = "c_curt04"
        Me.c_curt04.ReadOnly = True
        '
        'c_curt05
        '
        Me.c_curt05.DataPropertyName = "c_curt05"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.c_curt05.DefaultCellStyle = DataGridViewCellStyle18
        Me.c_curt05.HeaderText = "May"
        Me.c_curt05.Name = "c_curt05"
        Me.c_curt05.ReadOnly = True
        '
        'c_curt06
        '
        Me.c_curt06.DataPropertyName = "c_curt06"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.c_curt06.DefaultCellStyle = DataGridViewCellStyle19
        Me.c_curt06.HeaderText = "June"
        Me.c_curt06.Name = "c_curt06"
        Me.c_curt06.ReadOnly = True
        '
        'c_curt07
        '
        Me.c_curt07.DataPropertyName = "c_curt07"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.c_curt07.DefaultCellStyle = DataGridViewCellStyle20
        Me.c_curt07.HeaderText = "July"
        Me.c_curt07.Name = "c_curt07"
        Me.c_curt07.ReadOnly = True
        '
        'c_curt08
        '
        Me.c_curt08.DataPropertyName = "c_curt08"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.c_curt08.DefaultCellStyle = DataGridViewCellStyle21
        Me.c_curt08.HeaderText = "August"
        Me.c_curt08.Name = "c_curt08"
        Me.c_curt08.ReadOnly = True
        '
        'c_curt09
        '
        Me.c_curt09.DataPropertyName = "c_curt09"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.c_curt09.DefaultCellStyle = DataGridViewCellStyle22
        Me.c_curt09.HeaderText = "September"
        Me.c_curt09.Name = "c_curt09"
        Me.c_curt09.ReadOnly = True
        '
        'c_curt10
        '
        Me.c_curt10.DataPropertyName = "c_curt10"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.c_curt10.DefaultCellStyle = DataGridViewCellStyle23
        Me.c_curt10.HeaderText = "October"
        Me.c_curt10.Name = "c_curt10"
        Me.c_curt10.ReadOnly = True
        '
        'c_curt11
        '
        Me.c_curt11.DataPropertyName = "c_curt11"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.c_curt11.DefaultCellStyle = DataGridViewCellStyle24
        Me.c_curt11.HeaderText = "November"
        Me.c_curt11.Name = "c_curt11"
        Me.c_curt11.ReadOnly = True
        '
        'c_curt12
        '
        Me.c_curt12.DataPropertyName = "c_curt12"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.c_curt12.DefaultCellStyle = DataGridViewCellStyle25
        Me.c_curt12.HeaderText = "December"
        Me.c_curt12.Name = "c_curt12"
        Me.c_curt12.ReadOnly = True
        '
        'c_curt13
        '
        Me.c_curt13.DataPropertyName = "c_curt13"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        Me.c_curt13.DefaultCellStyle = DataGridViewCellStyle26
        Me.c_curt13.HeaderText = "Total Year"
        Me.c_curt13.Name = "c_curt13"
        Me.c_curt13.ReadOnly = True
        '
        'c_last01
        '
        Me.c_last01.DataPropertyName = "c_last01"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        Me.c_last01.DefaultCellStyle = DataGridViewCellStyle27
        Me.c_last01.HeaderText = "Last Jan"
        Me.c_last01.Name = "c_last01"
        Me.c_last01.ReadOnly = True
        '
        'c_last02
        '
        Me.c_last02.DataPropertyName = "c_last02"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        Me.c_last02.DefaultCellStyle = DataGridViewCellStyle28
        Me.c_last02.HeaderText = "Last Feb"
        Me.c_last02.Name = "c_last02"
        Me.c_last02.ReadOnly = True
        '
        'c_last03
        '
        Me.c_last03.DataPropertyName = "c_last03"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        Me.c_last03.DefaultCellStyle = DataGridViewCellStyle29
        Me.c_last03.HeaderText = "Last Mar"
        Me.c_last03.Name = "c_last03"
        Me.c_last03.ReadOnly = True
        '
        'c_last04
        '
        Me.c_last04.DataPropertyName = "c_last04"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        Me.c_last04.DefaultCellStyle = DataGridViewCellStyle30
        Me.c_last04.HeaderText = "Last Apr"
        Me.c_last04.Name = "c_last04"
        Me.c_last04.ReadOnly = True
        '
        'c_last05
        '
        Me.c_last05.DataPropertyName = "c_last05"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N2"
        Me.c_last05.DefaultCellStyle = DataGridViewCellStyle31
        Me.c_last05.HeaderText = "Last May"
        Me.c_last05.Name = "c_last05"
        Me.c_last05.ReadOnly = True
        '
        'c_last06
        '
        Me.c_last06.DataPropertyName = "c_last06"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N2"
        Me.c_last06.DefaultCellStyle = DataGridViewCellStyle32
        Me.c_last06.HeaderText = "Last Jun"
        Me.c_last06.Name = "c_last06"
        Me.c_last06.ReadOnly = True
        '
        'c_last07
        '
        Me.c_last07.DataPropertyName = "c_last07"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N2"
        Me.c_last07.DefaultCellStyle = DataGridViewCellStyle33
        Me.c_last07.HeaderText = "Last Jul"
        Me.c_last07.Name = "c_last07"
        Me.c_last07.ReadOnly = True
        '
        'c_last08
        '
        Me.c_last08.DataPropertyName = "c_last08"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N2"
        Me.c_last08.DefaultCellStyle = DataGridViewCellStyle34
        Me.c_last08.HeaderText = "Last Aug"
        Me.c_last08.Name = "c_last08"
        Me.c_last08.ReadOnly = True
        '
        'c_last09
        '
        Me.c_last09.DataPropertyName = "c_last09"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "N2"
        Me.c_last09.DefaultCellStyle = DataGridViewCellStyle35
        Me.c_last09.HeaderText = "Last Sep"
        Me.c_last09.Name = "c_last09"
        Me.c_last09.ReadOnly = True
        '
        'c_last10
        '
        Me.c_last10.DataPropertyName = "c_last10"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        Me.c_last10.DefaultCellStyle = DataGridViewCellStyle36
        Me.c_last10.HeaderText = "Last Oct"
        Me.c_last10.Name = "c_last10"
        Me.c_last10.ReadOnly = True
        '
        'c_last11
        '
        Me.c_last11.DataPropertyName = "c_last11"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N2"
        Me.c_last11.DefaultCellStyle = DataGridViewCellStyle37
        Me.c_last11.HeaderText = "Last Nov"
        Me.c_last11.Name = "c_last11"
        Me.c_last11.ReadOnly = True
        '
        'c_last12
        '
        Me.c_last12.DataPropertyName = "c_last12"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        Me.c_last12.DefaultCellStyle = DataGridViewCellStyle38
        Me.c_last12.HeaderText = "Last Dec"
        Me.c_last12.Name = "c_last12"
        Me.c_last12.ReadOnly = True
        '
        'c_curtq01
        '
        Me.c_curtq01.DataPropertyName = "c_curtq01"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "N2"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.c_curtq01.DefaultCellStyle = DataGridViewCellStyle39
        Me.c_curtq01.HeaderText = "Total Last"
        Me.c_curtq01.Name = "c_curtq01"
        Me.c_curtq01.ReadOnly = True
        '
        'c_prev01
        '
        Me.c_prev01.DataPropertyName = "c_prev01"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "N2"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.c_prev01.DefaultCellStyle = DataGridViewCellStyle40
        Me.c_prev01.HeaderText = "Prev Jan"
        Me.c_prev01.Name = "c_prev01"
        Me.c_prev01.ReadOnly = True
        '
        'c_prev02
        '
        Me.c_prev02.DataPropertyName = "c_prev02"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Format = "N2"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.c_prev02.DefaultCellStyle = DataGridViewCellStyle41
        Me.c_prev02.HeaderText = "Prev Feb"
        Me.c_prev02.Name = "c_prev02"
        Me.c_prev02.ReadOnly = True
        '
        'c_prev03
        '
        Me.c_prev03.DataPropertyName = "c_prev03"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N2"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.c_prev03.DefaultCellStyle = DataGridViewCellStyle42
        Me.c_prev03.HeaderText = "Prev Mar"
        Me.c_prev03.Name = "c_prev03"
        Me.c_prev03.ReadOnly = True
        '
        'c_prev04
        '
        Me.c_prev04.DataPropertyName = "c_prev04"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N2"
        Me.c_prev04.DefaultCellStyle = DataGridViewCellStyle43
        Me.c_prev04.HeaderText = "Prev Apr"
        Me.c_prev04.Name = "c_prev04"
        Me.c_prev04.ReadOnly = True
        '
        'c_prev05
        '
        Me.c_prev05.DataPropertyName = "c_prev05"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N2"
        Me.c_prev05.DefaultCellStyle = DataGridViewCellStyle44
        Me.c_prev05.HeaderText = "Prev May"
        Me.c_prev05.Name = "c_prev05"
        Me.c_prev05.ReadOnly = True
        '
        'c_prev06
        '
        Me.c_prev06.DataPropertyName = "c_prev06"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "N2"
        Me.c_prev06.DefaultCellStyle = DataGridViewCellStyle45
        Me.c_prev06.HeaderText = "Prev Jun"
        Me.c_prev06.Name = "c_prev06"
        Me.c_prev06.ReadOnly = True
        '
        'c_prev07
        '
        Me.c_prev07.DataPropertyName = "c_prev07"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "N2"
        Me.c_prev07.DefaultCellStyle = DataGridViewCellStyle46
        Me.c_prev07.HeaderText = "Prev Jul"
        Me.c_prev07.Name = "c_prev07"
        Me.c_prev07.ReadOnly = True
        '
        'c_prev08
        '
        Me.c_prev08.DataPropertyName = "c_prev08"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Format = "N2"
        Me.c_prev08.DefaultCellStyle = DataGridViewCellStyle47
        Me.c_prev08.HeaderText = "Prev Aug"
        Me.c_prev08.Name = "c_prev08"
        Me.c_prev08.ReadOnly = True
        '
        'c_prev09
        '
        Me.c_prev09.DataPropertyName = "c_prev09"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Format = "N2"
        Me.c_prev09.DefaultCellStyle = DataGridViewCellStyle48
        Me.c_prev09.HeaderText = "Prev Sep"
        Me.c_prev09.Name = "c_prev09"
        Me.c_prev09.ReadOnly = True
        '
        'c_prev10
        '
        Me.c_prev10.DataPropertyName = "c_prev10"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Format = "N2"
        Me.c_prev10.DefaultCellStyle = DataGridViewCellStyle49
        Me.c_prev10.HeaderText = "Prev Oct"
        Me.c_prev10.Name = "c_prev10"
        Me.c_prev10.ReadOnly = True
        '
        'c_prev11
        '
        Me.c_prev11.DataPropertyName = "c_prev11"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Format = "N2"
        Me.c_prev11.DefaultCellStyle = DataGridViewCellStyle50
        Me.c_prev11.HeaderText = "Prev Nov"
        Me.c_prev11.Name = "c_prev11"
        Me.c_prev11.ReadOnly = True
        '
        'c_prev12
        '
        Me.c_prev12.DataPropertyName = "c_prev12"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Format = "N2"
        Me.c_prev12.DefaultCellStyle = DataGridViewCellStyle51
        Me.c_prev12.HeaderText = "Prev Dec"
        Me.c_prev12.Name = "c_prev12"
        Me.c_prev12.ReadOnly = True
        '
        'c_curtq02
        '
        Me.c_curtq02.DataPropertyName = "c_curtq02"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Format = "N2"
        DataGridViewCellStyle52.NullValue = Nothing
        Me.c_curtq02.DefaultCellStyle = DataGridViewCellStyle52
        Me.c_curtq02.HeaderText = "Total Prev"
        Me.c_curtq02.Name = "c_curtq02"
        Me.c_curtq02.ReadOnly = True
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
        'c_frmtype
        '
        Me.c_frmtype.DataPropertyName = "c_frmtype"
        Me.c_frmtype.HeaderText = "FrmType"
        Me.c_frmtype.MaxInputLength = 3
        Me.c_frmtype.Name = "c_frmtype"
        Me.c_frmtype.ReadOnly = True
        Me.c_frmtype.Width = 70
        '
        'ExportInvtSls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 727)
        Me.Controls.Add(Me.m_FilterCheckBoxSales)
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
        Me.Name = "ExportInvtSls"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Inventory Sales"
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
    Friend WithEvents m_FilterCheckBoxSales As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_uom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_class As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_vendno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_catalog As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_iwidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_type2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curt13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_last12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curtq01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prev12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_curtq02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_discontinued As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_nonstock As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_frmtype As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
