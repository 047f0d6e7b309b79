<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdOrdMaster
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
        Dim Label32 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdOrdMaster))
        Me.MasterDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.CmdAddNewRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.m_RadioTerms = New System.Windows.Forms.RadioButton()
        Me.m_CmdUpdate = New System.Windows.Forms.Button()
        Me.m_RadioShipVia = New System.Windows.Forms.RadioButton()
        Me.m_TextReplace = New System.Windows.Forms.TextBox()
        Me.m_TextFind = New System.Windows.Forms.TextBox()
        Me.m_OpenOrPosted = New System.Windows.Forms.CheckBox()
        Me.CmdLoad = New System.Windows.Forms.Button()
        Me.m_RadioStatCode = New System.Windows.Forms.RadioButton()
        Me.m_RadioOnlyPs = New System.Windows.Forms.RadioButton()
        Me.m_TotUpd = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.m_WorkingText = New System.Windows.Forms.Label()
        Me.m_TotPro = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.m_RadioDetails = New System.Windows.Forms.RadioButton()
        Me.m_RadioTrackOrders = New System.Windows.Forms.RadioButton()
        Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteupdatedTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteconfirmTextBox = New System.Windows.Forms.TextBox()
        Me.C_totsaleTextBox = New System.Windows.Forms.TextBox()
        Me.C_discbalTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteshipTextBox = New System.Windows.Forms.TextBox()
        Me.C_typeorderTextBox = New System.Windows.Forms.TextBox()
        Me.C_statcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_userctTextBox = New System.Windows.Forms.TextBox()
        Me.LoadDataThreadAD1 = New EvmeRel.LoadDataThreadAD(Me.components)
        Me.m_RadioRoute1 = New System.Windows.Forms.RadioButton()
        Me.m_RadioUpdReturns = New System.Windows.Forms.RadioButton()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.TableAdapterManagerShipTo = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.C_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.m_RadioUpdTerrSales = New System.Windows.Forms.RadioButton()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Label32 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(13, 567)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(57, 13)
        Label32.TabIndex = 56
        Label32.Text = "Acct No:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(14, 544)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(43, 13)
        Label37.TabIndex = 55
        Label37.Text = "Name:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(485, 568)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(88, 13)
        Label2.TabIndex = 67
        Label2.Text = "Replace With:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(485, 541)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(63, 13)
        Label1.TabIndex = 66
        Label1.Text = "Find This:"
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(6, 27)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(325, 4)
        Label3.TabIndex = 242
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(655, 520)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(141, 13)
        Label4.TabIndex = 245
        Label4.Text = "Paid-In-Full Update (Invoice)"
        '
        'MasterDataGridView
        '
        Me.MasterDataGridView.AllowUserToAddRows = False
        Me.MasterDataGridView.AllowUserToDeleteRows = False
        Me.MasterDataGridView.AutoGenerateColumns = False
        Me.MasterDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.MasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn58})
        Me.MasterDataGridView.DataSource = Me.MasterBindingSource
        Me.MasterDataGridView.Location = New System.Drawing.Point(6, 41)
        Me.MasterDataGridView.Name = "MasterDataGridView"
        Me.MasterDataGridView.RowHeadersWidth = 20
        Me.MasterDataGridView.Size = New System.Drawing.Size(864, 431)
        Me.MasterDataGridView.TabIndex = 0
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(128, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Order Master File"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.MasterBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 586)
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
        Me.CmdSaveAll.ToolTipText = "Save all changes back tooi Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(73, 562)
        Me.m_TypeIDFilterCustNo.MaxLength = 6
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(60, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 1
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(73, 538)
        Me.m_TypeIDFilter.MaxLength = 50
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(243, 20)
        Me.m_TypeIDFilter.TabIndex = 0
        '
        'm_RadioTerms
        '
        Me.m_RadioTerms.AutoSize = True
        Me.m_RadioTerms.Location = New System.Drawing.Point(578, 476)
        Me.m_RadioTerms.Name = "m_RadioTerms"
        Me.m_RadioTerms.Size = New System.Drawing.Size(54, 17)
        Me.m_RadioTerms.TabIndex = 70
        Me.m_RadioTerms.Text = "Terms"
        Me.m_RadioTerms.UseVisualStyleBackColor = True
        '
        'm_CmdUpdate
        '
        Me.m_CmdUpdate.Location = New System.Drawing.Point(803, 494)
        Me.m_CmdUpdate.Name = "m_CmdUpdate"
        Me.m_CmdUpdate.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdUpdate.TabIndex = 69
        Me.m_CmdUpdate.TabStop = False
        Me.m_CmdUpdate.Text = "Update"
        Me.m_CmdUpdate.UseVisualStyleBackColor = True
        '
        'm_RadioShipVia
        '
        Me.m_RadioShipVia.AutoSize = True
        Me.m_RadioShipVia.Location = New System.Drawing.Point(578, 500)
        Me.m_RadioShipVia.Name = "m_RadioShipVia"
        Me.m_RadioShipVia.Size = New System.Drawing.Size(63, 17)
        Me.m_RadioShipVia.TabIndex = 68
        Me.m_RadioShipVia.Text = "ShipVIA"
        Me.m_RadioShipVia.UseVisualStyleBackColor = True
        '
        'm_TextReplace
        '
        Me.m_TextReplace.Location = New System.Drawing.Point(575, 563)
        Me.m_TextReplace.MaxLength = 75
        Me.m_TextReplace.Name = "m_TextReplace"
        Me.m_TextReplace.Size = New System.Drawing.Size(300, 20)
        Me.m_TextReplace.TabIndex = 65
        '
        'm_TextFind
        '
        Me.m_TextFind.Location = New System.Drawing.Point(575, 536)
        Me.m_TextFind.MaxLength = 75
        Me.m_TextFind.Name = "m_TextFind"
        Me.m_TextFind.Size = New System.Drawing.Size(300, 20)
        Me.m_TextFind.TabIndex = 64
        '
        'm_OpenOrPosted
        '
        Me.m_OpenOrPosted.AutoSize = True
        Me.m_OpenOrPosted.Location = New System.Drawing.Point(153, 506)
        Me.m_OpenOrPosted.Name = "m_OpenOrPosted"
        Me.m_OpenOrPosted.Size = New System.Drawing.Size(129, 17)
        Me.m_OpenOrPosted.TabIndex = 72
        Me.m_OpenOrPosted.TabStop = False
        Me.m_OpenOrPosted.Text = "Open / Both / Posted"
        Me.m_OpenOrPosted.ThreeState = True
        Me.m_OpenOrPosted.UseVisualStyleBackColor = True
        '
        'CmdLoad
        '
        Me.CmdLoad.Location = New System.Drawing.Point(313, 503)
        Me.CmdLoad.Name = "CmdLoad"
        Me.CmdLoad.Size = New System.Drawing.Size(75, 23)
        Me.CmdLoad.TabIndex = 71
        Me.CmdLoad.Text = "Load"
        Me.CmdLoad.UseVisualStyleBackColor = True
        '
        'm_RadioStatCode
        '
        Me.m_RadioStatCode.AutoSize = True
        Me.m_RadioStatCode.Location = New System.Drawing.Point(654, 477)
        Me.m_RadioStatCode.Name = "m_RadioStatCode"
        Me.m_RadioStatCode.Size = New System.Drawing.Size(69, 17)
        Me.m_RadioStatCode.TabIndex = 243
        Me.m_RadioStatCode.Text = "StatCode"
        Me.m_RadioStatCode.UseVisualStyleBackColor = True
        '
        'm_RadioOnlyPs
        '
        Me.m_RadioOnlyPs.AutoSize = True
        Me.m_RadioOnlyPs.Location = New System.Drawing.Point(655, 500)
        Me.m_RadioOnlyPs.Name = "m_RadioOnlyPs"
        Me.m_RadioOnlyPs.Size = New System.Drawing.Size(101, 17)
        Me.m_RadioOnlyPs.TabIndex = 244
        Me.m_RadioOnlyPs.Text = "Load Only ""P""s "
        Me.m_RadioOnlyPs.UseVisualStyleBackColor = True
        '
        'm_TotUpd
        '
        Me.m_TotUpd.Location = New System.Drawing.Point(778, 5)
        Me.m_TotUpd.MaxLength = 14
        Me.m_TotUpd.Name = "m_TotUpd"
        Me.m_TotUpd.ReadOnly = True
        Me.m_TotUpd.Size = New System.Drawing.Size(100, 20)
        Me.m_TotUpd.TabIndex = 250
        Me.m_TotUpd.TabStop = False
        Me.m_TotUpd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(710, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 17)
        Me.Label5.TabIndex = 249
        Me.Label5.Text = "Updated:"
        '
        'm_WorkingText
        '
        Me.m_WorkingText.AutoSize = True
        Me.m_WorkingText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_WorkingText.Location = New System.Drawing.Point(339, 11)
        Me.m_WorkingText.Name = "m_WorkingText"
        Me.m_WorkingText.Size = New System.Drawing.Size(115, 16)
        Me.m_WorkingText.TabIndex = 248
        Me.m_WorkingText.Text = "Working / Done"
        '
        'm_TotPro
        '
        Me.m_TotPro.Location = New System.Drawing.Point(585, 6)
        Me.m_TotPro.MaxLength = 14
        Me.m_TotPro.Name = "m_TotPro"
        Me.m_TotPro.ReadOnly = True
        Me.m_TotPro.Size = New System.Drawing.Size(100, 20)
        Me.m_TotPro.TabIndex = 247
        Me.m_TotPro.TabStop = False
        Me.m_TotPro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(501, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 17)
        Me.Label6.TabIndex = 246
        Me.Label6.Text = "Processing:"
        '
        'm_RadioDetails
        '
        Me.m_RadioDetails.AutoSize = True
        Me.m_RadioDetails.Location = New System.Drawing.Point(411, 478)
        Me.m_RadioDetails.Name = "m_RadioDetails"
        Me.m_RadioDetails.Size = New System.Drawing.Size(154, 17)
        Me.m_RadioDetails.TabIndex = 251
        Me.m_RadioDetails.Text = "Update Details (TypeOrder)"
        Me.m_RadioDetails.UseVisualStyleBackColor = True
        '
        'm_RadioTrackOrders
        '
        Me.m_RadioTrackOrders.AutoSize = True
        Me.m_RadioTrackOrders.Location = New System.Drawing.Point(411, 497)
        Me.m_RadioTrackOrders.Name = "m_RadioTrackOrders"
        Me.m_RadioTrackOrders.Size = New System.Drawing.Size(122, 17)
        Me.m_RadioTrackOrders.TabIndex = 252
        Me.m_RadioTrackOrders.Text = "Update TrackOrders"
        Me.m_RadioTrackOrders.UseVisualStyleBackColor = True
        '
        'C_invnoTextBox
        '
        Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_invno", True))
        Me.C_invnoTextBox.Location = New System.Drawing.Point(268, 477)
        Me.C_invnoTextBox.Name = "C_invnoTextBox"
        Me.C_invnoTextBox.ReadOnly = True
        Me.C_invnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_invnoTextBox.TabIndex = 253
        Me.C_invnoTextBox.TabStop = False
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(279, 478)
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.ReadOnly = True
        Me.C_companyTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_companyTextBox.TabIndex = 254
        Me.C_companyTextBox.TabStop = False
        '
        'C_warehouseTextBox
        '
        Me.C_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_warehouse", True))
        Me.C_warehouseTextBox.Location = New System.Drawing.Point(304, 478)
        Me.C_warehouseTextBox.Name = "C_warehouseTextBox"
        Me.C_warehouseTextBox.ReadOnly = True
        Me.C_warehouseTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_warehouseTextBox.TabIndex = 255
        Me.C_warehouseTextBox.TabStop = False
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_custno", True))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(291, 478)
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.ReadOnly = True
        Me.C_custnoTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_custnoTextBox.TabIndex = 256
        Me.C_custnoTextBox.TabStop = False
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteadded", True))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(316, 476)
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.ReadOnly = True
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_dteaddedTextBox.TabIndex = 257
        Me.C_dteaddedTextBox.TabStop = False
        '
        'C_dteupdatedTextBox
        '
        Me.C_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteupdated", True))
        Me.C_dteupdatedTextBox.Location = New System.Drawing.Point(325, 478)
        Me.C_dteupdatedTextBox.Name = "C_dteupdatedTextBox"
        Me.C_dteupdatedTextBox.ReadOnly = True
        Me.C_dteupdatedTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_dteupdatedTextBox.TabIndex = 258
        Me.C_dteupdatedTextBox.TabStop = False
        '
        'C_dteconfirmTextBox
        '
        Me.C_dteconfirmTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteconfirm", True))
        Me.C_dteconfirmTextBox.Location = New System.Drawing.Point(348, 478)
        Me.C_dteconfirmTextBox.Name = "C_dteconfirmTextBox"
        Me.C_dteconfirmTextBox.ReadOnly = True
        Me.C_dteconfirmTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_dteconfirmTextBox.TabIndex = 259
        Me.C_dteconfirmTextBox.TabStop = False
        '
        'C_totsaleTextBox
        '
        Me.C_totsaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_totsale", True))
        Me.C_totsaleTextBox.Location = New System.Drawing.Point(336, 478)
        Me.C_totsaleTextBox.Name = "C_totsaleTextBox"
        Me.C_totsaleTextBox.ReadOnly = True
        Me.C_totsaleTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_totsaleTextBox.TabIndex = 260
        Me.C_totsaleTextBox.TabStop = False
        '
        'C_discbalTextBox
        '
        Me.C_discbalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_discbal", True))
        Me.C_discbalTextBox.Location = New System.Drawing.Point(257, 475)
        Me.C_discbalTextBox.Name = "C_discbalTextBox"
        Me.C_discbalTextBox.ReadOnly = True
        Me.C_discbalTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_discbalTextBox.TabIndex = 261
        Me.C_discbalTextBox.TabStop = False
        '
        'C_dteshipTextBox
        '
        Me.C_dteshipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_dteship", True))
        Me.C_dteshipTextBox.Location = New System.Drawing.Point(371, 479)
        Me.C_dteshipTextBox.Name = "C_dteshipTextBox"
        Me.C_dteshipTextBox.ReadOnly = True
        Me.C_dteshipTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_dteshipTextBox.TabIndex = 262
        Me.C_dteshipTextBox.TabStop = False
        '
        'C_typeorderTextBox
        '
        Me.C_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_typeorder", True))
        Me.C_typeorderTextBox.Location = New System.Drawing.Point(384, 478)
        Me.C_typeorderTextBox.Name = "C_typeorderTextBox"
        Me.C_typeorderTextBox.ReadOnly = True
        Me.C_typeorderTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_typeorderTextBox.TabIndex = 263
        Me.C_typeorderTextBox.TabStop = False
        '
        'C_statcodeTextBox
        '
        Me.C_statcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_statcode", True))
        Me.C_statcodeTextBox.Location = New System.Drawing.Point(31, 487)
        Me.C_statcodeTextBox.Name = "C_statcodeTextBox"
        Me.C_statcodeTextBox.ReadOnly = True
        Me.C_statcodeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_statcodeTextBox.TabIndex = 264
        Me.C_statcodeTextBox.TabStop = False
        '
        'C_userctTextBox
        '
        Me.C_userctTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MasterBindingSource, "c_userct", True))
        Me.C_userctTextBox.Location = New System.Drawing.Point(359, 479)
        Me.C_userctTextBox.Name = "C_userctTextBox"
        Me.C_userctTextBox.ReadOnly = True
        Me.C_userctTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_userctTextBox.TabIndex = 265
        Me.C_userctTextBox.TabStop = False
        '
        'LoadDataThreadAD1
        '
        '
        'm_RadioRoute1
        '
        Me.m_RadioRoute1.AutoSize = True
        Me.m_RadioRoute1.Location = New System.Drawing.Point(733, 478)
        Me.m_RadioRoute1.Name = "m_RadioRoute1"
        Me.m_RadioRoute1.Size = New System.Drawing.Size(63, 17)
        Me.m_RadioRoute1.TabIndex = 266
        Me.m_RadioRoute1.Text = "Route 1"
        Me.m_RadioRoute1.UseVisualStyleBackColor = True
        '
        'm_RadioUpdReturns
        '
        Me.m_RadioUpdReturns.AutoSize = True
        Me.m_RadioUpdReturns.Location = New System.Drawing.Point(411, 518)
        Me.m_RadioUpdReturns.Name = "m_RadioUpdReturns"
        Me.m_RadioUpdReturns.Size = New System.Drawing.Size(137, 17)
        Me.m_RadioUpdReturns.TabIndex = 267
        Me.m_RadioUpdReturns.Text = "Reset Returns As Done"
        Me.m_RadioUpdReturns.UseVisualStyleBackColor = True
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerShipTo
        '
        Me.TableAdapterManagerShipTo.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerShipTo.BillingTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManagerShipTo.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerShipTo.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'C_shipnoTextBox
        '
        Me.C_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipno", True))
        Me.C_shipnoTextBox.Location = New System.Drawing.Point(5, 485)
        Me.C_shipnoTextBox.Name = "C_shipnoTextBox"
        Me.C_shipnoTextBox.ReadOnly = True
        Me.C_shipnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_shipnoTextBox.TabIndex = 268
        Me.C_shipnoTextBox.TabStop = False
        '
        'm_RadioUpdTerrSales
        '
        Me.m_RadioUpdTerrSales.AutoSize = True
        Me.m_RadioUpdTerrSales.Location = New System.Drawing.Point(59, 480)
        Me.m_RadioUpdTerrSales.Name = "m_RadioUpdTerrSales"
        Me.m_RadioUpdTerrSales.Size = New System.Drawing.Size(165, 17)
        Me.m_RadioUpdTerrSales.TabIndex = 269
        Me.m_RadioUpdTerrSales.Text = "Update Territory Sales History"
        Me.m_RadioUpdTerrSales.UseVisualStyleBackColor = True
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_invno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = "c_custno"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "c_company"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_address"
        Me.DataGridViewTextBoxColumn3.HeaderText = "c_address"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn4.HeaderText = "c_warehouse"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_shipno"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_terms"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_terms"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_totsale"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_totsale"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_ibal"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_ibal"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_colamt"
        Me.DataGridViewTextBoxColumn10.HeaderText = "c_colamt"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_discbal"
        Me.DataGridViewTextBoxColumn11.HeaderText = "c_discbal"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_discamt"
        Me.DataGridViewTextBoxColumn12.HeaderText = "c_discamt"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_sttax"
        Me.DataGridViewTextBoxColumn13.HeaderText = "c_sttax"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_cttax"
        Me.DataGridViewTextBoxColumn14.HeaderText = "c_cttax"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_cytax"
        Me.DataGridViewTextBoxColumn15.HeaderText = "c_cytax"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_subtotal"
        Me.DataGridViewTextBoxColumn16.HeaderText = "c_subtotal"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_shipamt"
        Me.DataGridViewTextBoxColumn17.HeaderText = "c_shipamt"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_sltax"
        Me.DataGridViewTextBoxColumn18.HeaderText = "c_sltax"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_ups1"
        Me.DataGridViewTextBoxColumn19.HeaderText = "c_ups1"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_ups2"
        Me.DataGridViewTextBoxColumn20.HeaderText = "c_ups2"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_ups3"
        Me.DataGridViewTextBoxColumn21.HeaderText = "c_ups3"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_ups4"
        Me.DataGridViewTextBoxColumn22.HeaderText = "c_ups4"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_ups5"
        Me.DataGridViewTextBoxColumn23.HeaderText = "c_ups5"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_taxable"
        Me.DataGridViewTextBoxColumn24.HeaderText = "c_taxable"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_wholesale"
        Me.DataGridViewTextBoxColumn25.HeaderText = "c_wholesale"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_terrcode"
        Me.DataGridViewTextBoxColumn26.HeaderText = "c_terrcode"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_taxcode"
        Me.DataGridViewTextBoxColumn27.HeaderText = "c_taxcode"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_shipvia"
        Me.DataGridViewTextBoxColumn28.HeaderText = "c_shipvia"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_dteadded"
        Me.DataGridViewTextBoxColumn29.HeaderText = "c_dteadded"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "c_dteupdated"
        Me.DataGridViewTextBoxColumn30.HeaderText = "c_dteupdated"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "c_dteclosed"
        Me.DataGridViewTextBoxColumn31.HeaderText = "c_dteclosed"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "c_dteconfirm"
        Me.DataGridViewTextBoxColumn32.HeaderText = "c_dteconfirm"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "c_dteship"
        Me.DataGridViewTextBoxColumn33.HeaderText = "c_dteship"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "c_dterequire"
        Me.DataGridViewTextBoxColumn34.HeaderText = "c_dterequire"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_dtedue"
        Me.DataGridViewTextBoxColumn35.HeaderText = "c_dtedue"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "c_ponum"
        Me.DataGridViewTextBoxColumn36.HeaderText = "c_ponum"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_addon"
        Me.DataGridViewTextBoxColumn37.HeaderText = "c_addon"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_cashdisc"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "c_cashdisc"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_shipping"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "c_shipping"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "c_salestax"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "c_salestax"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "c_taxitem"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "c_taxitem"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn38.HeaderText = "c_typeorder"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn39.HeaderText = "c_statcode"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_cardid"
        Me.DataGridViewTextBoxColumn40.HeaderText = "c_cardid"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "c_convquote"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "c_convquote"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "c_comt1"
        Me.DataGridViewTextBoxColumn41.HeaderText = "c_comt1"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_comt2"
        Me.DataGridViewTextBoxColumn42.HeaderText = "c_comt2"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "c_comt3"
        Me.DataGridViewTextBoxColumn43.HeaderText = "c_comt3"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "c_orderfrom"
        Me.DataGridViewTextBoxColumn44.HeaderText = "c_orderfrom"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_route"
        Me.DataGridViewTextBoxColumn45.HeaderText = "c_route"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "c_arcode"
        Me.DataGridViewTextBoxColumn46.HeaderText = "c_arcode"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "c_discdays"
        Me.DataGridViewTextBoxColumn47.HeaderText = "c_discdays"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "c_closed"
        Me.DataGridViewTextBoxColumn48.HeaderText = "c_closed"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c_userct"
        Me.DataGridViewTextBoxColumn49.HeaderText = "c_userct"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_usercf"
        Me.DataGridViewTextBoxColumn50.HeaderText = "c_usercf"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "c_usersp"
        Me.DataGridViewTextBoxColumn51.HeaderText = "c_usersp"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "c_usered"
        Me.DataGridViewTextBoxColumn52.HeaderText = "c_usered"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "c_deptcode"
        Me.DataGridViewTextBoxColumn53.HeaderText = "c_deptcode"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "c_mapcode"
        Me.DataGridViewTextBoxColumn54.HeaderText = "c_mapcode"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_cost"
        Me.DataGridViewTextBoxColumn55.HeaderText = "c_cost"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "c_commbase"
        Me.DataGridViewTextBoxColumn56.HeaderText = "c_commbase"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "c_commamt"
        Me.DataGridViewTextBoxColumn57.HeaderText = "c_commamt"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "c_inhouse"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "c_inhouse"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "c_totbalpluscol"
        Me.DataGridViewTextBoxColumn58.HeaderText = "c_totbalpluscol"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'MasterTableAdapter
        '
        Me.MasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CalendarTableAdapter = Nothing
        Me.TableAdapterManager.CardTranTableAdapter = Nothing
        Me.TableAdapterManager.DetailKitTableAdapter = Nothing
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
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'AdOrdMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 611)
        Me.Controls.Add(Me.m_RadioUpdTerrSales)
        Me.Controls.Add(Me.C_shipnoTextBox)
        Me.Controls.Add(Me.m_RadioUpdReturns)
        Me.Controls.Add(Me.m_RadioRoute1)
        Me.Controls.Add(Me.C_userctTextBox)
        Me.Controls.Add(Me.C_statcodeTextBox)
        Me.Controls.Add(Me.C_typeorderTextBox)
        Me.Controls.Add(Me.C_dteshipTextBox)
        Me.Controls.Add(Me.C_discbalTextBox)
        Me.Controls.Add(Me.C_totsaleTextBox)
        Me.Controls.Add(Me.C_dteconfirmTextBox)
        Me.Controls.Add(Me.C_dteupdatedTextBox)
        Me.Controls.Add(Me.C_dteaddedTextBox)
        Me.Controls.Add(Me.C_custnoTextBox)
        Me.Controls.Add(Me.C_warehouseTextBox)
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.C_invnoTextBox)
        Me.Controls.Add(Me.m_RadioTrackOrders)
        Me.Controls.Add(Me.m_RadioDetails)
        Me.Controls.Add(Me.m_TotUpd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.m_WorkingText)
        Me.Controls.Add(Me.m_TotPro)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_RadioOnlyPs)
        Me.Controls.Add(Me.m_RadioStatCode)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.m_OpenOrPosted)
        Me.Controls.Add(Me.CmdLoad)
        Me.Controls.Add(Me.m_RadioTerms)
        Me.Controls.Add(Me.m_CmdUpdate)
        Me.Controls.Add(Me.m_RadioShipVia)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_TextReplace)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_TextFind)
        Me.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Controls.Add(Label32)
        Me.Controls.Add(Label37)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.MasterDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "AdOrdMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Editer"
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdDeleteRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_TypeIDFilterCustNo As System.Windows.Forms.TextBox
    Friend WithEvents m_TypeIDFilter As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoadDataThreadAD1 As EvmeRel.LoadDataThreadAD
    Friend WithEvents m_RadioTerms As System.Windows.Forms.RadioButton
    Friend WithEvents m_CmdUpdate As System.Windows.Forms.Button
    Friend WithEvents m_RadioShipVia As System.Windows.Forms.RadioButton
    Friend WithEvents m_TextReplace As System.Windows.Forms.TextBox
    Friend WithEvents m_TextFind As System.Windows.Forms.TextBox
    Friend WithEvents m_OpenOrPosted As System.Windows.Forms.CheckBox
    Friend WithEvents CmdLoad As System.Windows.Forms.Button
    Friend WithEvents m_RadioStatCode As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioOnlyPs As System.Windows.Forms.RadioButton
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents m_TotUpd As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents m_WorkingText As System.Windows.Forms.Label
    Friend WithEvents m_TotPro As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents m_RadioDetails As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioTrackOrders As System.Windows.Forms.RadioButton
    Friend WithEvents C_invnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_warehouseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_custnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteaddedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteupdatedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteconfirmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_totsaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_discbalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteshipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_typeorderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_statcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_userctTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_RadioRoute1 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioUpdReturns As System.Windows.Forms.RadioButton
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents ShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents TableAdapterManagerShipTo As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_shipnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_RadioUpdTerrSales As System.Windows.Forms.RadioButton
End Class
