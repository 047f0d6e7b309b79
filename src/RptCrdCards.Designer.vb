<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptCrdCards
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptCrdCards))
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.CardTranTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CardTranBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CardTranDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.CmdPrtQue = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_ProcessingMessage = New System.Windows.Forms.Label()
        Me.C_printnowCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.m_RadioWorkOrder = New System.Windows.Forms.RadioButton()
        Me.m_RadioConfirmed = New System.Windows.Forms.RadioButton()
        Me.m_OnlyOrderTypeLabel = New System.Windows.Forms.Label()
        Dim Label197 As System.Windows.Forms.Label
        Label197 = New System.Windows.Forms.Label()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardTranDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label197
        '
        Label197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label197.Location = New System.Drawing.Point(22, 25)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(325, 4)
        Label197.TabIndex = 237
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(228, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Open Credit Cards - Print Queue"
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CalendarTableAdapter = Nothing
        Me.TableAdapterManager.CardTranTableAdapter = Me.CardTranTableAdapter
        Me.TableAdapterManager.DetailKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.DistributionTableAdapter = Nothing
        Me.TableAdapterManager.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager.LostSalesTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.PaymentTableAdapter = Nothing
        Me.TableAdapterManager.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManager.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManager.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManager.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WDOmasterTableAdapter = Nothing
        '
        'CardTranTableAdapter
        '
        Me.CardTranTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 489)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(364, 26)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "On/Off - On to Print (Update marks as Printed), Off will Not Print or Update..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Printed - Has Been Prin" & _
    "ted (Updated by Update)"
        '
        'CardTranBindingSource
        '
        Me.CardTranBindingSource.DataMember = "CardTran"
        Me.CardTranBindingSource.DataSource = Me.OrdersDataSet
        '
        'CardTranDataGridView
        '
        Me.CardTranDataGridView.AllowUserToAddRows = False
        Me.CardTranDataGridView.AllowUserToDeleteRows = False
        Me.CardTranDataGridView.AllowUserToResizeRows = False
        Me.CardTranDataGridView.AutoGenerateColumns = False
        Me.CardTranDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.CardTranDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CardTranDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.CardTranDataGridView.DataSource = Me.CardTranBindingSource
        Me.CardTranDataGridView.Location = New System.Drawing.Point(5, 40)
        Me.CardTranDataGridView.Name = "CardTranDataGridView"
        Me.CardTranDataGridView.RowHeadersWidth = 20
        Me.CardTranDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CardTranDataGridView.Size = New System.Drawing.Size(845, 440)
        Me.CardTranDataGridView.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_codeid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_codeid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 65
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_printnow"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "On/Off"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CustNo"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 185
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "c_name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_addr1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_addr1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_addr2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_addr2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_addr3"
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_addr3"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_addr4"
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_addr4"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_dteadded"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Format = "D"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn10.HeaderText = "Order Date"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 210
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_locphone"
        Me.DataGridViewTextBoxColumn11.HeaderText = "c_locphone"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_ibal"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn12.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 14
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_route"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Route"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_cardname"
        Me.DataGridViewTextBoxColumn14.HeaderText = "c_cardname"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_cardnumber"
        Me.DataGridViewTextBoxColumn15.HeaderText = "c_cardnumber"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_cardvcode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "c_cardvcode"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_cardexpdte"
        Me.DataGridViewTextBoxColumn17.HeaderText = "c_cardexpdte"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn18.HeaderText = "c_typeorder"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn19.HeaderText = "c_statcode"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_prtcode"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn20.HeaderText = "Printed"
        Me.DataGridViewTextBoxColumn20.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 75
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.CardTranBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4, Me.CmdPrtQue, Me.ToolStripSeparator5})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 536)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(854, 25)
        Me.BaseBindingNavigator.TabIndex = 238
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
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(65, 22)
        Me.CmdSaveAll.Text = "Update"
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
        'CmdPrtQue
        '
        Me.CmdPrtQue.Image = My.Resources.Resources.Print
        Me.CmdPrtQue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdPrtQue.Name = "CmdPrtQue"
        Me.CmdPrtQue.Size = New System.Drawing.Size(52, 22)
        Me.CmdPrtQue.Text = "Print"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'm_ProcessingMessage
        '
        Me.m_ProcessingMessage.AutoSize = True
        Me.m_ProcessingMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ProcessingMessage.Location = New System.Drawing.Point(461, 505)
        Me.m_ProcessingMessage.Name = "m_ProcessingMessage"
        Me.m_ProcessingMessage.Size = New System.Drawing.Size(166, 16)
        Me.m_ProcessingMessage.TabIndex = 239
        Me.m_ProcessingMessage.Text = "Whats Next Message..."
        '
        'C_printnowCheckBox
        '
        Me.C_printnowCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CardTranBindingSource, "c_printnow", True))
        Me.C_printnowCheckBox.Location = New System.Drawing.Point(828, 9)
        Me.C_printnowCheckBox.Name = "C_printnowCheckBox"
        Me.C_printnowCheckBox.Size = New System.Drawing.Size(20, 24)
        Me.C_printnowCheckBox.TabIndex = 240
        Me.C_printnowCheckBox.TabStop = False
        Me.C_printnowCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.m_RadioWorkOrder)
        Me.GroupBox1.Controls.Add(Me.m_RadioConfirmed)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(408, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 40)
        Me.GroupBox1.TabIndex = 241
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Load Order Type"
        '
        'm_RadioWorkOrder
        '
        Me.m_RadioWorkOrder.AutoSize = True
        Me.m_RadioWorkOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_RadioWorkOrder.Location = New System.Drawing.Point(115, 18)
        Me.m_RadioWorkOrder.Name = "m_RadioWorkOrder"
        Me.m_RadioWorkOrder.Size = New System.Drawing.Size(80, 17)
        Me.m_RadioWorkOrder.TabIndex = 1
        Me.m_RadioWorkOrder.TabStop = True
        Me.m_RadioWorkOrder.Text = "Work Order"
        Me.m_RadioWorkOrder.UseVisualStyleBackColor = True
        '
        'm_RadioConfirmed
        '
        Me.m_RadioConfirmed.AutoSize = True
        Me.m_RadioConfirmed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_RadioConfirmed.Location = New System.Drawing.Point(7, 18)
        Me.m_RadioConfirmed.Name = "m_RadioConfirmed"
        Me.m_RadioConfirmed.Size = New System.Drawing.Size(72, 17)
        Me.m_RadioConfirmed.TabIndex = 0
        Me.m_RadioConfirmed.TabStop = True
        Me.m_RadioConfirmed.Text = "Confirmed"
        Me.m_RadioConfirmed.UseVisualStyleBackColor = True
        '
        'm_OnlyOrderTypeLabel
        '
        Me.m_OnlyOrderTypeLabel.AutoSize = True
        Me.m_OnlyOrderTypeLabel.Location = New System.Drawing.Point(6, 518)
        Me.m_OnlyOrderTypeLabel.Name = "m_OnlyOrderTypeLabel"
        Me.m_OnlyOrderTypeLabel.Size = New System.Drawing.Size(275, 13)
        Me.m_OnlyOrderTypeLabel.TabIndex = 242
        Me.m_OnlyOrderTypeLabel.Text = "Only Confirmed Orders with Credit Card Terms are listed..."
        '
        'RptCrdCards
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 561)
        Me.Controls.Add(Me.m_OnlyOrderTypeLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.C_printnowCheckBox)
        Me.Controls.Add(Me.m_ProcessingMessage)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.CardTranDataGridView)
        Me.Controls.Add(Label197)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(870, 600)
        Me.MinimumSize = New System.Drawing.Size(870, 600)
        Me.Name = "RptCrdCards"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Credit Cards"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardTranDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents TableAdapterManager As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CardTranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CardTranTableAdapter As EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter
    Friend WithEvents CardTranDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdPrtQue As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_ProcessingMessage As System.Windows.Forms.Label
    Friend WithEvents C_printnowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents m_RadioWorkOrder As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioConfirmed As System.Windows.Forms.RadioButton
    Friend WithEvents m_OnlyOrderTypeLabel As System.Windows.Forms.Label
End Class
