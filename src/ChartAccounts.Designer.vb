<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartAccounts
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
        Dim cLab1 As System.Windows.Forms.Label
        Dim cLab2 As System.Windows.Forms.Label
        Dim cLab3 As System.Windows.Forms.Label
        Dim C_crdnegativeLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChartAccounts))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_curt13TextBox = New System.Windows.Forms.TextBox()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.C_sortseqTextBox = New System.Windows.Forms.TextBox()
        Me.AccountsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_sortseq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.AccountsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.C_acctnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.C_accttypeTextBox = New System.Windows.Forms.TextBox()
        Me.C_crdnegativeCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_activeCheckBox = New System.Windows.Forms.CheckBox()
        Me.CmdSync = New System.Windows.Forms.Button()
        Me.C_debitTextBox = New System.Windows.Forms.TextBox()
        Me.C_creditTextBox = New System.Windows.Forms.TextBox()
        Me.C_balanceTextBox = New System.Windows.Forms.TextBox()
        Me.CmdSetBal = New System.Windows.Forms.Button()
        Me.GenLedgerDataSet = New EvmeRel.GenLedgerDataSet()
        Me.AccountsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsTableAdapter1 = New EvmeRel.GenLedgerDataSetTableAdapters.AccountsTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager()
        Me.CmdApply = New System.Windows.Forms.Button()
        cLab1 = New System.Windows.Forms.Label()
        cLab2 = New System.Windows.Forms.Label()
        cLab3 = New System.Windows.Forms.Label()
        C_crdnegativeLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.GenLedgerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab1
        '
        cLab1.AutoSize = True
        cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab1.Location = New System.Drawing.Point(21, 47)
        cLab1.Name = "cLab1"
        cLab1.Size = New System.Drawing.Size(47, 15)
        cLab1.TabIndex = 33
        cLab1.Text = "Acct ID:"
        '
        'cLab2
        '
        cLab2.AutoSize = True
        cLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab2.Location = New System.Drawing.Point(21, 73)
        cLab2.Name = "cLab2"
        cLab2.Size = New System.Drawing.Size(72, 15)
        cLab2.TabIndex = 34
        cLab2.Text = "Description:"
        '
        'cLab3
        '
        cLab3.AutoSize = True
        cLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab3.Location = New System.Drawing.Point(21, 96)
        cLab3.Name = "cLab3"
        cLab3.Size = New System.Drawing.Size(61, 15)
        cLab3.TabIndex = 35
        cLab3.Text = "Acct Type:"
        '
        'C_crdnegativeLabel
        '
        C_crdnegativeLabel.AutoSize = True
        C_crdnegativeLabel.Location = New System.Drawing.Point(145, 97)
        C_crdnegativeLabel.Name = "C_crdnegativeLabel"
        C_crdnegativeLabel.Size = New System.Drawing.Size(301, 13)
        C_crdnegativeLabel.TabIndex = 6
        C_crdnegativeLabel.Text = "A-Asset, L-Liability, E-Equity, R-Revenue, C-COGS, X-Expense"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(21, 117)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(55, 15)
        Label2.TabIndex = 36
        Label2.Text = "Sort Key:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(287, 140)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(36, 15)
        Label3.TabIndex = 37
        Label3.Text = "Debit"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(380, 141)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(39, 15)
        Label4.TabIndex = 38
        Label4.Text = "Credit"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(464, 141)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(52, 15)
        Label5.TabIndex = 39
        Label5.Text = "Balance"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(175, 125)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(125, 15)
        Label6.TabIndex = 40
        Label6.Text = "Starting Balance..."
        '
        'Label37
        '
        Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label37.Location = New System.Drawing.Point(153, 452)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(375, 4)
        Label37.TabIndex = 241
        '
        'Label7
        '
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label7.Location = New System.Drawing.Point(26, 29)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(375, 4)
        Label7.TabIndex = 242
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(529, 487)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(171, 121)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(348, 63)
        '
        'C_curt13TextBox
        '
        Me.C_curt13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_curt13", True))
        ' Hidden box: Mono validates every control on Close and cannot parse its empty text back, which kept the form from closing.
        Me.C_curt13TextBox.CausesValidation = False
        Me.C_curt13TextBox.Location = New System.Drawing.Point(504, 38)
        Me.C_curt13TextBox.Name = "C_curt13TextBox"
        Me.C_curt13TextBox.ReadOnly = True
        Me.C_curt13TextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_curt13TextBox.TabIndex = 1
        Me.C_curt13TextBox.TabStop = False
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "Accounts"
        Me.AccountsBindingSource.DataSource = Me.GeneralDataSet
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_sortseqTextBox
        '
        Me.C_sortseqTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_sortseq", True))
        Me.C_sortseqTextBox.Location = New System.Drawing.Point(116, 113)
        Me.C_sortseqTextBox.MaxLength = 3
        Me.C_sortseqTextBox.Name = "C_sortseqTextBox"
        Me.C_sortseqTextBox.Size = New System.Drawing.Size(35, 20)
        Me.C_sortseqTextBox.TabIndex = 4
        '
        'AccountsDataGridView
        '
        Me.AccountsDataGridView.AllowUserToAddRows = False
        Me.AccountsDataGridView.AllowUserToDeleteRows = False
        Me.AccountsDataGridView.AllowUserToResizeColumns = False
        Me.AccountsDataGridView.AllowUserToResizeRows = False
        Me.AccountsDataGridView.AutoGenerateColumns = False
        Me.AccountsDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.AccountsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AccountsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.c_sortseq, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.AccountsDataGridView.DataSource = Me.AccountsBindingSource
        Me.AccountsDataGridView.Location = New System.Drawing.Point(6, 188)
        Me.AccountsDataGridView.Name = "AccountsDataGridView"
        Me.AccountsDataGridView.ReadOnly = True
        Me.AccountsDataGridView.RowHeadersWidth = 20
        Me.AccountsDataGridView.Size = New System.Drawing.Size(515, 225)
        Me.AccountsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_acctno"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 75
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_accttype"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 35
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_crdnegative"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Crd"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 35
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "On"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 35
        '
        'c_sortseq
        '
        Me.c_sortseq.DataPropertyName = "c_sortseq"
        Me.c_sortseq.HeaderText = "Seq"
        Me.c_sortseq.MaxInputLength = 3
        Me.c_sortseq.Name = "c_sortseq"
        Me.c_sortseq.ReadOnly = True
        Me.c_sortseq.Width = 35
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_debit"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_credit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_balance"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_periodbal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "PeriodBal"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(130, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Chart Of Accounts"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.AccountsBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 462)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(529, 25)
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
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountsTableAdapter = Me.AccountsTableAdapter
        Me.TableAdapterManager.apDetailsTableAdapter = Nothing
        Me.TableAdapterManager.apDistributionTableAdapter = Nothing
        Me.TableAdapterManager.apMasterTableAdapter = Nothing
        Me.TableAdapterManager.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManager.apRegisterTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BusStatusTableAdapter = Nothing
        Me.TableAdapterManager.GLsystemTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManager.RegisterTempTableAdapter = Nothing
        Me.TableAdapterManager.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'C_acctnoTextBox
        '
        Me.C_acctnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_acctno", True))
        Me.C_acctnoTextBox.Location = New System.Drawing.Point(116, 44)
        Me.C_acctnoTextBox.MaxLength = 8
        Me.C_acctnoTextBox.Name = "C_acctnoTextBox"
        Me.C_acctnoTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_acctnoTextBox.TabIndex = 1
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_descrip", True))
        Me.C_descripTextBox.Location = New System.Drawing.Point(116, 68)
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.Size = New System.Drawing.Size(291, 20)
        Me.C_descripTextBox.TabIndex = 2
        '
        'C_accttypeTextBox
        '
        Me.C_accttypeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_accttypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_accttype", True))
        Me.C_accttypeTextBox.Location = New System.Drawing.Point(116, 91)
        Me.C_accttypeTextBox.MaxLength = 1
        Me.C_accttypeTextBox.Name = "C_accttypeTextBox"
        Me.C_accttypeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_accttypeTextBox.TabIndex = 3
        '
        'C_crdnegativeCheckBox
        '
        Me.C_crdnegativeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AccountsBindingSource, "c_crdnegative", True))
        Me.C_crdnegativeCheckBox.Location = New System.Drawing.Point(25, 136)
        Me.C_crdnegativeCheckBox.Name = "C_crdnegativeCheckBox"
        Me.C_crdnegativeCheckBox.Size = New System.Drawing.Size(129, 24)
        Me.C_crdnegativeCheckBox.TabIndex = 5
        Me.C_crdnegativeCheckBox.Text = "Is Credit Negative?"
        Me.C_crdnegativeCheckBox.UseVisualStyleBackColor = True
        '
        'C_activeCheckBox
        '
        Me.C_activeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AccountsBindingSource, "c_active", True))
        Me.C_activeCheckBox.Location = New System.Drawing.Point(25, 160)
        Me.C_activeCheckBox.Name = "C_activeCheckBox"
        Me.C_activeCheckBox.Size = New System.Drawing.Size(127, 24)
        Me.C_activeCheckBox.TabIndex = 6
        Me.C_activeCheckBox.Text = "Is Account Active?"
        Me.C_activeCheckBox.UseVisualStyleBackColor = True
        '
        'CmdSync
        '
        Me.CmdSync.Location = New System.Drawing.Point(328, 421)
        Me.CmdSync.Name = "CmdSync"
        Me.CmdSync.Size = New System.Drawing.Size(125, 23)
        Me.CmdSync.TabIndex = 0
        Me.CmdSync.TabStop = False
        Me.CmdSync.Text = "Sync With GenLedger"
        Me.CmdSync.UseVisualStyleBackColor = True
        '
        'C_debitTextBox
        '
        Me.C_debitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_debit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_debitTextBox.Location = New System.Drawing.Point(233, 160)
        Me.C_debitTextBox.MaxLength = 14
        Me.C_debitTextBox.Name = "C_debitTextBox"
        Me.C_debitTextBox.Size = New System.Drawing.Size(90, 20)
        Me.C_debitTextBox.TabIndex = 7
        Me.C_debitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_creditTextBox
        '
        Me.C_creditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_credit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_creditTextBox.Location = New System.Drawing.Point(329, 160)
        Me.C_creditTextBox.MaxLength = 14
        Me.C_creditTextBox.Name = "C_creditTextBox"
        Me.C_creditTextBox.Size = New System.Drawing.Size(90, 20)
        Me.C_creditTextBox.TabIndex = 8
        Me.C_creditTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_balanceTextBox
        '
        Me.C_balanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "c_balance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_balanceTextBox.Location = New System.Drawing.Point(424, 160)
        Me.C_balanceTextBox.MaxLength = 14
        Me.C_balanceTextBox.Name = "C_balanceTextBox"
        Me.C_balanceTextBox.Size = New System.Drawing.Size(90, 20)
        Me.C_balanceTextBox.TabIndex = 9
        Me.C_balanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdSetBal
        '
        Me.CmdSetBal.Location = New System.Drawing.Point(183, 149)
        Me.CmdSetBal.Name = "CmdSetBal"
        Me.CmdSetBal.Size = New System.Drawing.Size(35, 23)
        Me.CmdSetBal.TabIndex = 41
        Me.CmdSetBal.TabStop = False
        Me.CmdSetBal.Text = "Set"
        Me.CmdSetBal.UseVisualStyleBackColor = True
        '
        'GenLedgerDataSet
        '
        Me.GenLedgerDataSet.DataSetName = "GenLedgerDataSet"
        Me.GenLedgerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsBindingSource1
        '
        Me.AccountsBindingSource1.DataMember = "Accounts"
        Me.AccountsBindingSource1.DataSource = Me.GenLedgerDataSet
        '
        'AccountsTableAdapter1
        '
        Me.AccountsTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AccountsTableAdapter = Me.AccountsTableAdapter1
        Me.TableAdapterManager1.AcctTypesTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.GLsystemTableAdapter = Nothing
        Me.TableAdapterManager1.JournalTableAdapter = Nothing
        Me.TableAdapterManager1.PrdClosedTableAdapter = Nothing
        Me.TableAdapterManager1.RptTempTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager1.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager1.UsersTableAdapter = Nothing
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(153, 422)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(60, 23)
        Me.CmdApply.TabIndex = 243
        Me.CmdApply.TabStop = False
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'ChartAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 487)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label37)
        Me.Controls.Add(Me.CmdSetBal)
        Me.Controls.Add(Me.C_balanceTextBox)
        Me.Controls.Add(Me.C_creditTextBox)
        Me.Controls.Add(Me.C_debitTextBox)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.CmdSync)
        Me.Controls.Add(Me.C_sortseqTextBox)
        Me.Controls.Add(Me.AccountsDataGridView)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.C_activeCheckBox)
        Me.Controls.Add(C_crdnegativeLabel)
        Me.Controls.Add(Me.C_crdnegativeCheckBox)
        Me.Controls.Add(Me.C_accttypeTextBox)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.C_acctnoTextBox)
        Me.Controls.Add(cLab1)
        Me.Controls.Add(cLab2)
        Me.Controls.Add(cLab3)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.C_curt13TextBox)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(545, 523)
        Me.MinimumSize = New System.Drawing.Size(545, 523)
        Me.Name = "ChartAccounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "General Ledger"
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.GenLedgerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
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
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_activeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_crdnegativeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_accttypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_descripTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_acctnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents C_sortseqTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CmdSync As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_sortseq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_balanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_creditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_debitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CmdSetBal As System.Windows.Forms.Button
    Friend WithEvents C_curt13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenLedgerDataSet As EvmeRel.GenLedgerDataSet
    Friend WithEvents AccountsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter1 As EvmeRel.GenLedgerDataSetTableAdapters.AccountsTableAdapter
    Friend WithEvents TableAdapterManager1 As EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CmdApply As System.Windows.Forms.Button
End Class
