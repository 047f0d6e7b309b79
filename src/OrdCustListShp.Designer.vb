<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OrdCustListShp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label182 As System.Windows.Forms.Label
        Dim Label85 As System.Windows.Forms.Label
        Dim Label84 As System.Windows.Forms.Label
        Dim Label82 As System.Windows.Forms.Label
        Dim Label77 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim C_zipLabel As System.Windows.Forms.Label
        Dim C_stateLabel As System.Windows.Forms.Label
        Dim C_cityLabel As System.Windows.Forms.Label
        Dim C_addr4Label As System.Windows.Forms.Label
        Dim C_addr1Label As System.Windows.Forms.Label
        Dim C_companyLabel As System.Windows.Forms.Label
        Dim C_custnoLabel As System.Windows.Forms.Label
        Dim Label131 As System.Windows.Forms.Label
        Dim Label120 As System.Windows.Forms.Label
        Dim C_mobilephoneLabel As System.Windows.Forms.Label
        Dim C_locfaxphoneLabel As System.Windows.Forms.Label
        Dim C_tolphoneLabel As System.Windows.Forms.Label
        Dim C_locphoneLabel As System.Windows.Forms.Label
        Dim C_contactLabel As System.Windows.Forms.Label
        Dim C_zipLabel1 As System.Windows.Forms.Label
        Dim C_stateLabel1 As System.Windows.Forms.Label
        Dim C_cityLabel1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim C_addr3Label As System.Windows.Forms.Label
        Dim C_addr1Label1 As System.Windows.Forms.Label
        Dim C_companyLabel1 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdCustListShp))
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SubCustListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TableAdapterManager = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.SubCustListTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SubCustListTableAdapter()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.BillingStatus = New System.Windows.Forms.Label()
        Me.BillingC_zipTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_stateTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_cityTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_cbalanceTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_pbalanceTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_balanceTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_mobilephoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_locfaxphoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_tolphoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_locphoneTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_zipTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_stateTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_cityTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_misc5WarehouseTextBox = New System.Windows.Forms.TextBox()
        Me.ShipToC_contactTextBox = New System.Windows.Forms.TextBox()
        Me.BillingC_crdalertCheckBox = New System.Windows.Forms.CheckBox()
        Me.BillingC_lockalertCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.TableAdapterManagerOrds = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Label182 = New System.Windows.Forms.Label()
        Label85 = New System.Windows.Forms.Label()
        Label84 = New System.Windows.Forms.Label()
        Label82 = New System.Windows.Forms.Label()
        Label77 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        C_zipLabel = New System.Windows.Forms.Label()
        C_stateLabel = New System.Windows.Forms.Label()
        C_cityLabel = New System.Windows.Forms.Label()
        C_addr4Label = New System.Windows.Forms.Label()
        C_addr1Label = New System.Windows.Forms.Label()
        C_companyLabel = New System.Windows.Forms.Label()
        C_custnoLabel = New System.Windows.Forms.Label()
        Label131 = New System.Windows.Forms.Label()
        Label120 = New System.Windows.Forms.Label()
        C_mobilephoneLabel = New System.Windows.Forms.Label()
        C_locfaxphoneLabel = New System.Windows.Forms.Label()
        C_tolphoneLabel = New System.Windows.Forms.Label()
        C_locphoneLabel = New System.Windows.Forms.Label()
        C_contactLabel = New System.Windows.Forms.Label()
        C_zipLabel1 = New System.Windows.Forms.Label()
        C_stateLabel1 = New System.Windows.Forms.Label()
        C_cityLabel1 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        C_addr3Label = New System.Windows.Forms.Label()
        C_addr1Label1 = New System.Windows.Forms.Label()
        C_companyLabel1 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.SubCustListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label182
        '
        Label182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label182.Location = New System.Drawing.Point(2, 599)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(375, 4)
        Label182.TabIndex = 232
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(374, 144)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(51, 15)
        Label85.TabIndex = 265
        Label85.Text = "Status:"
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New System.Drawing.Point(351, 83)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(63, 15)
        Label84.TabIndex = 264
        Label84.Text = "Balance:"
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(328, 61)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(87, 15)
        Label82.TabIndex = 263
        Label82.Text = "Open Credit:"
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(348, 39)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(67, 15)
        Label77.TabIndex = 262
        Label77.Text = "Open AR:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(9, 39)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(60, 15)
        Label5.TabIndex = 260
        Label5.Text = "Bill To..."
        '
        'C_zipLabel
        '
        C_zipLabel.AutoSize = True
        C_zipLabel.Location = New System.Drawing.Point(155, 196)
        C_zipLabel.Name = "C_zipLabel"
        C_zipLabel.Size = New System.Drawing.Size(59, 15)
        C_zipLabel.TabIndex = 258
        C_zipLabel.Text = "Zip Code:"
        '
        'C_stateLabel
        '
        C_stateLabel.AutoSize = True
        C_stateLabel.Location = New System.Drawing.Point(37, 195)
        C_stateLabel.Name = "C_stateLabel"
        C_stateLabel.Size = New System.Drawing.Size(38, 15)
        C_stateLabel.TabIndex = 256
        C_stateLabel.Text = "State:"
        '
        'C_cityLabel
        '
        C_cityLabel.AutoSize = True
        C_cityLabel.Location = New System.Drawing.Point(18, 174)
        C_cityLabel.Name = "C_cityLabel"
        C_cityLabel.Size = New System.Drawing.Size(60, 15)
        C_cityLabel.TabIndex = 254
        C_cityLabel.Text = "Main City:"
        '
        'C_addr4Label
        '
        C_addr4Label.AutoSize = True
        C_addr4Label.Location = New System.Drawing.Point(15, 152)
        C_addr4Label.Name = "C_addr4Label"
        C_addr4Label.Size = New System.Drawing.Size(62, 15)
        C_addr4Label.TabIndex = 252
        C_addr4Label.Text = "Local City:"
        '
        'C_addr1Label
        '
        C_addr1Label.AutoSize = True
        C_addr1Label.Location = New System.Drawing.Point(23, 89)
        C_addr1Label.Name = "C_addr1Label"
        C_addr1Label.Size = New System.Drawing.Size(54, 15)
        C_addr1Label.TabIndex = 246
        C_addr1Label.Text = "Address:"
        '
        'C_companyLabel
        '
        C_companyLabel.AutoSize = True
        C_companyLabel.Location = New System.Drawing.Point(33, 67)
        C_companyLabel.Name = "C_companyLabel"
        C_companyLabel.Size = New System.Drawing.Size(44, 15)
        C_companyLabel.TabIndex = 243
        C_companyLabel.Text = "Name:"
        '
        'C_custnoLabel
        '
        C_custnoLabel.AutoSize = True
        C_custnoLabel.Location = New System.Drawing.Point(70, 44)
        C_custnoLabel.Name = "C_custnoLabel"
        C_custnoLabel.Size = New System.Drawing.Size(51, 15)
        C_custnoLabel.TabIndex = 241
        C_custnoLabel.Text = "Acct No:"
        '
        'Label131
        '
        Label131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label131.Location = New System.Drawing.Point(4, 222)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(850, 4)
        Label131.TabIndex = 297
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.Location = New System.Drawing.Point(40, 605)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(105, 17)
        Label120.TabIndex = 296
        Label120.Text = "Warehouse..."
        '
        'C_mobilephoneLabel
        '
        C_mobilephoneLabel.AutoSize = True
        C_mobilephoneLabel.Location = New System.Drawing.Point(177, 577)
        C_mobilephoneLabel.Name = "C_mobilephoneLabel"
        C_mobilephoneLabel.Size = New System.Drawing.Size(48, 15)
        C_mobilephoneLabel.TabIndex = 293
        C_mobilephoneLabel.Text = "Mobile:"
        '
        'C_locfaxphoneLabel
        '
        C_locfaxphoneLabel.AutoSize = True
        C_locfaxphoneLabel.Location = New System.Drawing.Point(162, 556)
        C_locfaxphoneLabel.Name = "C_locfaxphoneLabel"
        C_locfaxphoneLabel.Size = New System.Drawing.Size(63, 15)
        C_locfaxphoneLabel.TabIndex = 291
        C_locfaxphoneLabel.Text = "Local Fax:"
        '
        'C_tolphoneLabel
        '
        C_tolphoneLabel.AutoSize = True
        C_tolphoneLabel.Location = New System.Drawing.Point(167, 535)
        C_tolphoneLabel.Name = "C_tolphoneLabel"
        C_tolphoneLabel.Size = New System.Drawing.Size(58, 15)
        C_tolphoneLabel.TabIndex = 289
        C_tolphoneLabel.Text = "Toll Free:"
        '
        'C_locphoneLabel
        '
        C_locphoneLabel.AutoSize = True
        C_locphoneLabel.Location = New System.Drawing.Point(148, 514)
        C_locphoneLabel.Name = "C_locphoneLabel"
        C_locphoneLabel.Size = New System.Drawing.Size(79, 15)
        C_locphoneLabel.TabIndex = 288
        C_locphoneLabel.Text = "Local Phone:"
        '
        'C_contactLabel
        '
        C_contactLabel.AutoSize = True
        C_contactLabel.Location = New System.Drawing.Point(171, 490)
        C_contactLabel.Name = "C_contactLabel"
        C_contactLabel.Size = New System.Drawing.Size(51, 15)
        C_contactLabel.TabIndex = 286
        C_contactLabel.Text = "Contact:"
        '
        'C_zipLabel1
        '
        C_zipLabel1.AutoSize = True
        C_zipLabel1.Location = New System.Drawing.Point(671, 580)
        C_zipLabel1.Name = "C_zipLabel1"
        C_zipLabel1.Size = New System.Drawing.Size(59, 15)
        C_zipLabel1.TabIndex = 284
        C_zipLabel1.Text = "Zip Code:"
        '
        'C_stateLabel1
        '
        C_stateLabel1.AutoSize = True
        C_stateLabel1.Location = New System.Drawing.Point(575, 580)
        C_stateLabel1.Name = "C_stateLabel1"
        C_stateLabel1.Size = New System.Drawing.Size(38, 15)
        C_stateLabel1.TabIndex = 283
        C_stateLabel1.Text = "State:"
        '
        'C_cityLabel1
        '
        C_cityLabel1.AutoSize = True
        C_cityLabel1.Location = New System.Drawing.Point(498, 558)
        C_cityLabel1.Name = "C_cityLabel1"
        C_cityLabel1.Size = New System.Drawing.Size(60, 15)
        C_cityLabel1.TabIndex = 280
        C_cityLabel1.Text = "Main City:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(88, 468)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(64, 15)
        Label10.TabIndex = 279
        Label10.Text = "ShipTo..."
        '
        'C_addr3Label
        '
        C_addr3Label.AutoSize = True
        C_addr3Label.Location = New System.Drawing.Point(495, 537)
        C_addr3Label.Name = "C_addr3Label"
        C_addr3Label.Size = New System.Drawing.Size(62, 15)
        C_addr3Label.TabIndex = 276
        C_addr3Label.Text = "Local City:"
        '
        'C_addr1Label1
        '
        C_addr1Label1.AutoSize = True
        C_addr1Label1.Location = New System.Drawing.Point(503, 472)
        C_addr1Label1.Name = "C_addr1Label1"
        C_addr1Label1.Size = New System.Drawing.Size(54, 15)
        C_addr1Label1.TabIndex = 273
        C_addr1Label1.Text = "Address:"
        '
        'C_companyLabel1
        '
        C_companyLabel1.AutoSize = True
        C_companyLabel1.Location = New System.Drawing.Point(180, 469)
        C_companyLabel1.Name = "C_companyLabel1"
        C_companyLabel1.Size = New System.Drawing.Size(44, 15)
        C_companyLabel1.TabIndex = 271
        C_companyLabel1.Text = "Name:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(57, 230)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(146, 15)
        Label7.TabIndex = 270
        Label7.Text = "ShipTo Account File..."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(40, 555)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(87, 27)
        Me.CmdCancelEdit.TabIndex = 28
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(40, 522)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(87, 27)
        Me.CmdApply.TabIndex = 26
        Me.CmdApply.Text = "Select"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(9, 13)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(152, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Billing Account File..."
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.SubCustListBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 649)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(859, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'SubCustListBindingSource
        '
        Me.SubCustListBindingSource.DataMember = "SubCustList"
        Me.SubCustListBindingSource.DataSource = Me.CustomerDataSet
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 23)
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Nothing
        Me.TableAdapterManager.HistoryTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager.ShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SubCustListTableAdapter
        '
        Me.SubCustListTableAdapter.ClearBeforeFill = True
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
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'BillingStatus
        '
        Me.BillingStatus.AutoSize = True
        Me.BillingStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillingStatus.Location = New System.Drawing.Point(425, 144)
        Me.BillingStatus.Name = "BillingStatus"
        Me.BillingStatus.Size = New System.Drawing.Size(78, 17)
        Me.BillingStatus.TabIndex = 266
        Me.BillingStatus.Text = "Credit Alert"
        '
        'BillingC_zipTextBox
        '
        Me.BillingC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_zip", True))
        Me.BillingC_zipTextBox.Location = New System.Drawing.Point(220, 192)
        Me.BillingC_zipTextBox.MaxLength = 10
        Me.BillingC_zipTextBox.Name = "BillingC_zipTextBox"
        Me.BillingC_zipTextBox.ReadOnly = True
        Me.BillingC_zipTextBox.Size = New System.Drawing.Size(75, 21)
        Me.BillingC_zipTextBox.TabIndex = 259
        Me.BillingC_zipTextBox.TabStop = False
        '
        'BillingC_stateTextBox
        '
        Me.BillingC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_state", True))
        Me.BillingC_stateTextBox.Location = New System.Drawing.Point(85, 191)
        Me.BillingC_stateTextBox.MaxLength = 5
        Me.BillingC_stateTextBox.Name = "BillingC_stateTextBox"
        Me.BillingC_stateTextBox.ReadOnly = True
        Me.BillingC_stateTextBox.Size = New System.Drawing.Size(50, 21)
        Me.BillingC_stateTextBox.TabIndex = 257
        Me.BillingC_stateTextBox.TabStop = False
        '
        'BillingC_cityTextBox
        '
        Me.BillingC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_city", True))
        Me.BillingC_cityTextBox.Location = New System.Drawing.Point(85, 169)
        Me.BillingC_cityTextBox.MaxLength = 50
        Me.BillingC_cityTextBox.Name = "BillingC_cityTextBox"
        Me.BillingC_cityTextBox.ReadOnly = True
        Me.BillingC_cityTextBox.Size = New System.Drawing.Size(210, 21)
        Me.BillingC_cityTextBox.TabIndex = 255
        Me.BillingC_cityTextBox.TabStop = False
        '
        'BillingC_addr4TextBox
        '
        Me.BillingC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr4", True))
        Me.BillingC_addr4TextBox.Location = New System.Drawing.Point(85, 148)
        Me.BillingC_addr4TextBox.MaxLength = 50
        Me.BillingC_addr4TextBox.Name = "BillingC_addr4TextBox"
        Me.BillingC_addr4TextBox.ReadOnly = True
        Me.BillingC_addr4TextBox.Size = New System.Drawing.Size(210, 21)
        Me.BillingC_addr4TextBox.TabIndex = 253
        Me.BillingC_addr4TextBox.TabStop = False
        '
        'BillingC_addr3TextBox
        '
        Me.BillingC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr3", True))
        Me.BillingC_addr3TextBox.Location = New System.Drawing.Point(85, 127)
        Me.BillingC_addr3TextBox.MaxLength = 50
        Me.BillingC_addr3TextBox.Name = "BillingC_addr3TextBox"
        Me.BillingC_addr3TextBox.ReadOnly = True
        Me.BillingC_addr3TextBox.Size = New System.Drawing.Size(210, 21)
        Me.BillingC_addr3TextBox.TabIndex = 251
        Me.BillingC_addr3TextBox.TabStop = False
        '
        'BillingC_addr2TextBox
        '
        Me.BillingC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr2", True))
        Me.BillingC_addr2TextBox.Location = New System.Drawing.Point(85, 106)
        Me.BillingC_addr2TextBox.MaxLength = 50
        Me.BillingC_addr2TextBox.Name = "BillingC_addr2TextBox"
        Me.BillingC_addr2TextBox.ReadOnly = True
        Me.BillingC_addr2TextBox.Size = New System.Drawing.Size(210, 21)
        Me.BillingC_addr2TextBox.TabIndex = 250
        Me.BillingC_addr2TextBox.TabStop = False
        '
        'BillingC_addr1TextBox
        '
        Me.BillingC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_addr1", True))
        Me.BillingC_addr1TextBox.Location = New System.Drawing.Point(85, 85)
        Me.BillingC_addr1TextBox.MaxLength = 50
        Me.BillingC_addr1TextBox.Name = "BillingC_addr1TextBox"
        Me.BillingC_addr1TextBox.ReadOnly = True
        Me.BillingC_addr1TextBox.Size = New System.Drawing.Size(210, 21)
        Me.BillingC_addr1TextBox.TabIndex = 248
        Me.BillingC_addr1TextBox.TabStop = False
        '
        'BillingC_companyTextBox
        '
        Me.BillingC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_company", True))
        Me.BillingC_companyTextBox.Location = New System.Drawing.Point(85, 64)
        Me.BillingC_companyTextBox.MaxLength = 50
        Me.BillingC_companyTextBox.Name = "BillingC_companyTextBox"
        Me.BillingC_companyTextBox.ReadOnly = True
        Me.BillingC_companyTextBox.Size = New System.Drawing.Size(210, 21)
        Me.BillingC_companyTextBox.TabIndex = 244
        Me.BillingC_companyTextBox.TabStop = False
        '
        'BillingC_custnoTextBox
        '
        Me.BillingC_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True))
        Me.BillingC_custnoTextBox.Location = New System.Drawing.Point(123, 41)
        Me.BillingC_custnoTextBox.MaxLength = 6
        Me.BillingC_custnoTextBox.Name = "BillingC_custnoTextBox"
        Me.BillingC_custnoTextBox.ReadOnly = True
        Me.BillingC_custnoTextBox.Size = New System.Drawing.Size(52, 21)
        Me.BillingC_custnoTextBox.TabIndex = 242
        Me.BillingC_custnoTextBox.TabStop = False
        '
        'BillingC_cbalanceTextBox
        '
        Me.BillingC_cbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_cbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.BillingC_cbalanceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillingC_cbalanceTextBox.Location = New System.Drawing.Point(417, 80)
        Me.BillingC_cbalanceTextBox.MaxLength = 12
        Me.BillingC_cbalanceTextBox.Name = "BillingC_cbalanceTextBox"
        Me.BillingC_cbalanceTextBox.ReadOnly = True
        Me.BillingC_cbalanceTextBox.Size = New System.Drawing.Size(75, 20)
        Me.BillingC_cbalanceTextBox.TabIndex = 249
        Me.BillingC_cbalanceTextBox.TabStop = False
        Me.BillingC_cbalanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BillingC_pbalanceTextBox
        '
        Me.BillingC_pbalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_pbalance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.BillingC_pbalanceTextBox.Location = New System.Drawing.Point(417, 57)
        Me.BillingC_pbalanceTextBox.MaxLength = 12
        Me.BillingC_pbalanceTextBox.Name = "BillingC_pbalanceTextBox"
        Me.BillingC_pbalanceTextBox.ReadOnly = True
        Me.BillingC_pbalanceTextBox.Size = New System.Drawing.Size(75, 21)
        Me.BillingC_pbalanceTextBox.TabIndex = 247
        Me.BillingC_pbalanceTextBox.TabStop = False
        Me.BillingC_pbalanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BillingC_balanceTextBox
        '
        Me.BillingC_balanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_balance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.BillingC_balanceTextBox.Location = New System.Drawing.Point(417, 35)
        Me.BillingC_balanceTextBox.MaxLength = 12
        Me.BillingC_balanceTextBox.Name = "BillingC_balanceTextBox"
        Me.BillingC_balanceTextBox.ReadOnly = True
        Me.BillingC_balanceTextBox.Size = New System.Drawing.Size(75, 21)
        Me.BillingC_balanceTextBox.TabIndex = 245
        Me.BillingC_balanceTextBox.TabStop = False
        Me.BillingC_balanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShipToC_mobilephoneTextBox
        '
        Me.ShipToC_mobilephoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mobilephone", True))
        Me.ShipToC_mobilephoneTextBox.Location = New System.Drawing.Point(228, 573)
        Me.ShipToC_mobilephoneTextBox.MaxLength = 20
        Me.ShipToC_mobilephoneTextBox.Name = "ShipToC_mobilephoneTextBox"
        Me.ShipToC_mobilephoneTextBox.ReadOnly = True
        Me.ShipToC_mobilephoneTextBox.Size = New System.Drawing.Size(156, 21)
        Me.ShipToC_mobilephoneTextBox.TabIndex = 295
        Me.ShipToC_mobilephoneTextBox.TabStop = False
        '
        'ShipToC_locfaxphoneTextBox
        '
        Me.ShipToC_locfaxphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locfaxphone", True))
        Me.ShipToC_locfaxphoneTextBox.Location = New System.Drawing.Point(228, 552)
        Me.ShipToC_locfaxphoneTextBox.MaxLength = 20
        Me.ShipToC_locfaxphoneTextBox.Name = "ShipToC_locfaxphoneTextBox"
        Me.ShipToC_locfaxphoneTextBox.ReadOnly = True
        Me.ShipToC_locfaxphoneTextBox.Size = New System.Drawing.Size(156, 21)
        Me.ShipToC_locfaxphoneTextBox.TabIndex = 294
        Me.ShipToC_locfaxphoneTextBox.TabStop = False
        '
        'ShipToC_tolphoneTextBox
        '
        Me.ShipToC_tolphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_tolphone", True))
        Me.ShipToC_tolphoneTextBox.Location = New System.Drawing.Point(228, 531)
        Me.ShipToC_tolphoneTextBox.MaxLength = 20
        Me.ShipToC_tolphoneTextBox.Name = "ShipToC_tolphoneTextBox"
        Me.ShipToC_tolphoneTextBox.ReadOnly = True
        Me.ShipToC_tolphoneTextBox.Size = New System.Drawing.Size(156, 21)
        Me.ShipToC_tolphoneTextBox.TabIndex = 292
        Me.ShipToC_tolphoneTextBox.TabStop = False
        '
        'ShipToC_locphoneTextBox
        '
        Me.ShipToC_locphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locphone", True))
        Me.ShipToC_locphoneTextBox.Location = New System.Drawing.Point(228, 510)
        Me.ShipToC_locphoneTextBox.MaxLength = 20
        Me.ShipToC_locphoneTextBox.Name = "ShipToC_locphoneTextBox"
        Me.ShipToC_locphoneTextBox.ReadOnly = True
        Me.ShipToC_locphoneTextBox.Size = New System.Drawing.Size(156, 21)
        Me.ShipToC_locphoneTextBox.TabIndex = 290
        Me.ShipToC_locphoneTextBox.TabStop = False
        '
        'ShipToC_zipTextBox
        '
        Me.ShipToC_zipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_zip", True))
        Me.ShipToC_zipTextBox.Location = New System.Drawing.Point(729, 576)
        Me.ShipToC_zipTextBox.MaxLength = 10
        Me.ShipToC_zipTextBox.Name = "ShipToC_zipTextBox"
        Me.ShipToC_zipTextBox.ReadOnly = True
        Me.ShipToC_zipTextBox.Size = New System.Drawing.Size(80, 21)
        Me.ShipToC_zipTextBox.TabIndex = 287
        Me.ShipToC_zipTextBox.TabStop = False
        '
        'ShipToC_stateTextBox
        '
        Me.ShipToC_stateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_state", True))
        Me.ShipToC_stateTextBox.Location = New System.Drawing.Point(616, 576)
        Me.ShipToC_stateTextBox.MaxLength = 5
        Me.ShipToC_stateTextBox.Name = "ShipToC_stateTextBox"
        Me.ShipToC_stateTextBox.ReadOnly = True
        Me.ShipToC_stateTextBox.Size = New System.Drawing.Size(56, 21)
        Me.ShipToC_stateTextBox.TabIndex = 285
        Me.ShipToC_stateTextBox.TabStop = False
        '
        'ShipToC_cityTextBox
        '
        Me.ShipToC_cityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_city", True))
        Me.ShipToC_cityTextBox.Location = New System.Drawing.Point(559, 554)
        Me.ShipToC_cityTextBox.MaxLength = 50
        Me.ShipToC_cityTextBox.Name = "ShipToC_cityTextBox"
        Me.ShipToC_cityTextBox.ReadOnly = True
        Me.ShipToC_cityTextBox.Size = New System.Drawing.Size(250, 21)
        Me.ShipToC_cityTextBox.TabIndex = 282
        Me.ShipToC_cityTextBox.TabStop = False
        '
        'ShipToC_addr4TextBox
        '
        Me.ShipToC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr4", True))
        Me.ShipToC_addr4TextBox.Location = New System.Drawing.Point(559, 533)
        Me.ShipToC_addr4TextBox.MaxLength = 50
        Me.ShipToC_addr4TextBox.Name = "ShipToC_addr4TextBox"
        Me.ShipToC_addr4TextBox.ReadOnly = True
        Me.ShipToC_addr4TextBox.Size = New System.Drawing.Size(250, 21)
        Me.ShipToC_addr4TextBox.TabIndex = 281
        Me.ShipToC_addr4TextBox.TabStop = False
        '
        'ShipToC_addr3TextBox
        '
        Me.ShipToC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr3", True))
        Me.ShipToC_addr3TextBox.Location = New System.Drawing.Point(559, 511)
        Me.ShipToC_addr3TextBox.MaxLength = 50
        Me.ShipToC_addr3TextBox.Name = "ShipToC_addr3TextBox"
        Me.ShipToC_addr3TextBox.ReadOnly = True
        Me.ShipToC_addr3TextBox.Size = New System.Drawing.Size(250, 21)
        Me.ShipToC_addr3TextBox.TabIndex = 278
        Me.ShipToC_addr3TextBox.TabStop = False
        '
        'ShipToC_addr2TextBox
        '
        Me.ShipToC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr2", True))
        Me.ShipToC_addr2TextBox.Location = New System.Drawing.Point(559, 489)
        Me.ShipToC_addr2TextBox.MaxLength = 50
        Me.ShipToC_addr2TextBox.Name = "ShipToC_addr2TextBox"
        Me.ShipToC_addr2TextBox.ReadOnly = True
        Me.ShipToC_addr2TextBox.Size = New System.Drawing.Size(250, 21)
        Me.ShipToC_addr2TextBox.TabIndex = 277
        Me.ShipToC_addr2TextBox.TabStop = False
        '
        'ShipToC_addr1TextBox
        '
        Me.ShipToC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr1", True))
        Me.ShipToC_addr1TextBox.Location = New System.Drawing.Point(559, 468)
        Me.ShipToC_addr1TextBox.MaxLength = 50
        Me.ShipToC_addr1TextBox.Name = "ShipToC_addr1TextBox"
        Me.ShipToC_addr1TextBox.ReadOnly = True
        Me.ShipToC_addr1TextBox.Size = New System.Drawing.Size(250, 21)
        Me.ShipToC_addr1TextBox.TabIndex = 275
        Me.ShipToC_addr1TextBox.TabStop = False
        '
        'ShipToC_companyTextBox
        '
        Me.ShipToC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_company", True))
        Me.ShipToC_companyTextBox.Location = New System.Drawing.Point(228, 466)
        Me.ShipToC_companyTextBox.MaxLength = 50
        Me.ShipToC_companyTextBox.Name = "ShipToC_companyTextBox"
        Me.ShipToC_companyTextBox.ReadOnly = True
        Me.ShipToC_companyTextBox.Size = New System.Drawing.Size(250, 21)
        Me.ShipToC_companyTextBox.TabIndex = 274
        Me.ShipToC_companyTextBox.TabStop = False
        '
        'ShipToC_shipnoTextBox
        '
        Me.ShipToC_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipno", True))
        Me.ShipToC_shipnoTextBox.Location = New System.Drawing.Point(92, 487)
        Me.ShipToC_shipnoTextBox.MaxLength = 6
        Me.ShipToC_shipnoTextBox.Name = "ShipToC_shipnoTextBox"
        Me.ShipToC_shipnoTextBox.ReadOnly = True
        Me.ShipToC_shipnoTextBox.Size = New System.Drawing.Size(52, 21)
        Me.ShipToC_shipnoTextBox.TabIndex = 272
        Me.ShipToC_shipnoTextBox.TabStop = False
        '
        'ShipToDataGridView
        '
        Me.ShipToDataGridView.AllowUserToAddRows = False
        Me.ShipToDataGridView.AllowUserToDeleteRows = False
        Me.ShipToDataGridView.AllowUserToResizeColumns = False
        Me.ShipToDataGridView.AllowUserToResizeRows = False
        Me.ShipToDataGridView.AutoGenerateColumns = False
        Me.ShipToDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipToDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107})
        Me.ShipToDataGridView.DataSource = Me.ShipToBindingSource
        Me.ShipToDataGridView.Location = New System.Drawing.Point(59, 250)
        Me.ShipToDataGridView.MultiSelect = False
        Me.ShipToDataGridView.Name = "ShipToDataGridView"
        Me.ShipToDataGridView.ReadOnly = True
        Me.ShipToDataGridView.RowHeadersWidth = 20
        Me.ShipToDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ShipToDataGridView.Size = New System.Drawing.Size(780, 212)
        Me.ShipToDataGridView.StandardTab = True
        Me.ShipToDataGridView.TabIndex = 267
        Me.ShipToDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn98.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn98.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        Me.DataGridViewTextBoxColumn98.Width = 60
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn100.HeaderText = "ShipTo Name"
        Me.DataGridViewTextBoxColumn100.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        Me.DataGridViewTextBoxColumn100.Width = 200
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "c_addr1"
        Me.DataGridViewTextBoxColumn101.HeaderText = "Address1"
        Me.DataGridViewTextBoxColumn101.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        Me.DataGridViewTextBoxColumn101.Width = 150
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "c_addr2"
        Me.DataGridViewTextBoxColumn102.HeaderText = "Address2"
        Me.DataGridViewTextBoxColumn102.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn105.HeaderText = "City"
        Me.DataGridViewTextBoxColumn105.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        Me.DataGridViewTextBoxColumn105.Width = 120
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "c_state"
        Me.DataGridViewTextBoxColumn106.HeaderText = "State"
        Me.DataGridViewTextBoxColumn106.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        Me.DataGridViewTextBoxColumn106.Width = 50
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "c_zip"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn107.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        Me.DataGridViewTextBoxColumn107.Width = 65
        '
        'ShipToC_misc5WarehouseTextBox
        '
        Me.ShipToC_misc5WarehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_misc5", True))
        Me.ShipToC_misc5WarehouseTextBox.Location = New System.Drawing.Point(42, 625)
        Me.ShipToC_misc5WarehouseTextBox.MaxLength = 50
        Me.ShipToC_misc5WarehouseTextBox.Name = "ShipToC_misc5WarehouseTextBox"
        Me.ShipToC_misc5WarehouseTextBox.ReadOnly = True
        Me.ShipToC_misc5WarehouseTextBox.Size = New System.Drawing.Size(190, 21)
        Me.ShipToC_misc5WarehouseTextBox.TabIndex = 269
        Me.ShipToC_misc5WarehouseTextBox.TabStop = False
        '
        'ShipToC_contactTextBox
        '
        Me.ShipToC_contactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_contact", True))
        Me.ShipToC_contactTextBox.Location = New System.Drawing.Point(228, 487)
        Me.ShipToC_contactTextBox.MaxLength = 65
        Me.ShipToC_contactTextBox.Name = "ShipToC_contactTextBox"
        Me.ShipToC_contactTextBox.Size = New System.Drawing.Size(250, 21)
        Me.ShipToC_contactTextBox.TabIndex = 268
        Me.ShipToC_contactTextBox.TabStop = False
        '
        'BillingC_crdalertCheckBox
        '
        Me.BillingC_crdalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_crdalert", True))
        Me.BillingC_crdalertCheckBox.Location = New System.Drawing.Point(538, 37)
        Me.BillingC_crdalertCheckBox.Name = "BillingC_crdalertCheckBox"
        Me.BillingC_crdalertCheckBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_crdalertCheckBox.TabIndex = 298
        Me.BillingC_crdalertCheckBox.TabStop = False
        Me.BillingC_crdalertCheckBox.UseVisualStyleBackColor = True
        '
        'BillingC_lockalertCheckBox
        '
        Me.BillingC_lockalertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BillingBindingSource, "c_lockalert", True))
        Me.BillingC_lockalertCheckBox.Location = New System.Drawing.Point(509, 36)
        Me.BillingC_lockalertCheckBox.Name = "BillingC_lockalertCheckBox"
        Me.BillingC_lockalertCheckBox.Size = New System.Drawing.Size(20, 20)
        Me.BillingC_lockalertCheckBox.TabIndex = 299
        Me.BillingC_lockalertCheckBox.TabStop = False
        Me.BillingC_lockalertCheckBox.Text = "CheckBox1"
        Me.BillingC_lockalertCheckBox.UseVisualStyleBackColor = True
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SubCustListBindingSource, "c_custno", True))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(509, 81)
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.ReadOnly = True
        Me.C_custnoTextBox.Size = New System.Drawing.Size(20, 21)
        Me.C_custnoTextBox.TabIndex = 300
        Me.C_custnoTextBox.TabStop = False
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
        'OrdCustListShp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(859, 674)
        Me.Controls.Add(Me.C_custnoTextBox)
        Me.Controls.Add(Me.BillingC_lockalertCheckBox)
        Me.Controls.Add(Me.BillingC_crdalertCheckBox)
        Me.Controls.Add(Label131)
        Me.Controls.Add(Label120)
        Me.Controls.Add(C_mobilephoneLabel)
        Me.Controls.Add(Me.ShipToC_mobilephoneTextBox)
        Me.Controls.Add(C_locfaxphoneLabel)
        Me.Controls.Add(Me.ShipToC_locfaxphoneTextBox)
        Me.Controls.Add(C_tolphoneLabel)
        Me.Controls.Add(Me.ShipToC_tolphoneTextBox)
        Me.Controls.Add(C_locphoneLabel)
        Me.Controls.Add(Me.ShipToC_locphoneTextBox)
        Me.Controls.Add(C_contactLabel)
        Me.Controls.Add(C_zipLabel1)
        Me.Controls.Add(Me.ShipToC_zipTextBox)
        Me.Controls.Add(C_stateLabel1)
        Me.Controls.Add(Me.ShipToC_stateTextBox)
        Me.Controls.Add(C_cityLabel1)
        Me.Controls.Add(Me.ShipToC_cityTextBox)
        Me.Controls.Add(Me.ShipToC_addr4TextBox)
        Me.Controls.Add(Label10)
        Me.Controls.Add(C_addr3Label)
        Me.Controls.Add(Me.ShipToC_addr3TextBox)
        Me.Controls.Add(Me.ShipToC_addr2TextBox)
        Me.Controls.Add(C_addr1Label1)
        Me.Controls.Add(Me.ShipToC_addr1TextBox)
        Me.Controls.Add(C_companyLabel1)
        Me.Controls.Add(Me.ShipToC_companyTextBox)
        Me.Controls.Add(Me.ShipToC_shipnoTextBox)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.ShipToDataGridView)
        Me.Controls.Add(Me.ShipToC_misc5WarehouseTextBox)
        Me.Controls.Add(Me.ShipToC_contactTextBox)
        Me.Controls.Add(Me.BillingStatus)
        Me.Controls.Add(Label85)
        Me.Controls.Add(Label84)
        Me.Controls.Add(Label82)
        Me.Controls.Add(Label77)
        Me.Controls.Add(Label5)
        Me.Controls.Add(C_zipLabel)
        Me.Controls.Add(Me.BillingC_zipTextBox)
        Me.Controls.Add(C_stateLabel)
        Me.Controls.Add(Me.BillingC_stateTextBox)
        Me.Controls.Add(C_cityLabel)
        Me.Controls.Add(Me.BillingC_cityTextBox)
        Me.Controls.Add(C_addr4Label)
        Me.Controls.Add(Me.BillingC_addr4TextBox)
        Me.Controls.Add(Me.BillingC_addr3TextBox)
        Me.Controls.Add(Me.BillingC_addr2TextBox)
        Me.Controls.Add(C_addr1Label)
        Me.Controls.Add(Me.BillingC_addr1TextBox)
        Me.Controls.Add(C_companyLabel)
        Me.Controls.Add(Me.BillingC_companyTextBox)
        Me.Controls.Add(C_custnoLabel)
        Me.Controls.Add(Me.BillingC_custnoTextBox)
        Me.Controls.Add(Me.BillingC_cbalanceTextBox)
        Me.Controls.Add(Me.BillingC_pbalanceTextBox)
        Me.Controls.Add(Me.BillingC_balanceTextBox)
        Me.Controls.Add(Label182)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(875, 710)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(875, 710)
        Me.Name = "OrdCustListShp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Selection"
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.SubCustListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CmdCancelEdit As Button
    Friend WithEvents CmdApply As Button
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
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents TableAdapterManager As CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SubCustListBindingSource As BindingSource
    Friend WithEvents SubCustListTableAdapter As CustomerDataSetTableAdapters.SubCustListTableAdapter
    Friend WithEvents BillingBindingSource As BindingSource
    Friend WithEvents BillingTableAdapter As CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents ShipToBindingSource As BindingSource
    Friend WithEvents ShipToTableAdapter As CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents BillingStatus As Label
    Friend WithEvents BillingC_zipTextBox As TextBox
    Friend WithEvents BillingC_stateTextBox As TextBox
    Friend WithEvents BillingC_cityTextBox As TextBox
    Friend WithEvents BillingC_addr4TextBox As TextBox
    Friend WithEvents BillingC_addr3TextBox As TextBox
    Friend WithEvents BillingC_addr2TextBox As TextBox
    Friend WithEvents BillingC_addr1TextBox As TextBox
    Friend WithEvents BillingC_companyTextBox As TextBox
    Friend WithEvents BillingC_custnoTextBox As TextBox
    Friend WithEvents BillingC_cbalanceTextBox As TextBox
    Friend WithEvents BillingC_pbalanceTextBox As TextBox
    Friend WithEvents BillingC_balanceTextBox As TextBox
    Friend WithEvents ShipToC_mobilephoneTextBox As TextBox
    Friend WithEvents ShipToC_locfaxphoneTextBox As TextBox
    Friend WithEvents ShipToC_tolphoneTextBox As TextBox
    Friend WithEvents ShipToC_locphoneTextBox As TextBox
    Friend WithEvents ShipToC_zipTextBox As TextBox
    Friend WithEvents ShipToC_stateTextBox As TextBox
    Friend WithEvents ShipToC_cityTextBox As TextBox
    Friend WithEvents ShipToC_addr4TextBox As TextBox
    Friend WithEvents ShipToC_addr3TextBox As TextBox
    Friend WithEvents ShipToC_addr2TextBox As TextBox
    Friend WithEvents ShipToC_addr1TextBox As TextBox
    Friend WithEvents ShipToC_companyTextBox As TextBox
    Friend WithEvents ShipToC_shipnoTextBox As TextBox
    Friend WithEvents ShipToDataGridView As DataGridView
    Friend WithEvents ShipToC_misc5WarehouseTextBox As TextBox
    Friend WithEvents ShipToC_contactTextBox As TextBox
    Friend WithEvents BillingC_crdalertCheckBox As CheckBox
    Friend WithEvents BillingC_lockalertCheckBox As CheckBox
    Friend WithEvents C_custnoTextBox As TextBox
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents MasterBindingSource As BindingSource
    Friend WithEvents MasterTableAdapter As OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents TableAdapterManagerOrds As OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
End Class
