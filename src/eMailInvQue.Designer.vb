<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class eMailInvQue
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
        Dim Label39 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eMailInvQue))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OrdersDataSet = New OrdersDataSet()
        Me.C_invnoTextBox = New System.Windows.Forms.TextBox()
        Me.InvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdStartTimer = New System.Windows.Forms.Button()
        Me.m_Start_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_Current_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CustomerDataSet = New CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.m_WorkingTickets = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.InvoiceTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter()
        Me.InvoiceDataGridView = New System.Windows.Forms.DataGridView()
        Me.C_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CmdStopTimer = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.m_PanelSetup = New System.Windows.Forms.Panel()
        Me.m_SetupCmdApply = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.m_SetupUserIDTextBox = New System.Windows.Forms.TextBox()
        Me.m_SetupDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SystemDataSet = New SystemDataSet()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_LinkSetup = New System.Windows.Forms.LinkLabel()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.vp_Body = New System.Windows.Forms.TextBox()
        Me.GeneralDataSet = New GeneralDataSet()
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
        Me.TableAdapterManagerGL = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.C_typeorderTextBox = New System.Windows.Forms.TextBox()
        Me.MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter()
        Me.Label11 = New System.Windows.Forms.Label()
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
        Me.CmdeMail = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_SeeAllCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_UseOutlookCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_OutlookMsg = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_shipping = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_arcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_usered = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label164 = New System.Windows.Forms.Label()
        Label163 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.m_PanelSetup.SuspendLayout()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.Location = New System.Drawing.Point(269, 61)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(82, 15)
        Label164.TabIndex = 70
        Label164.Text = "Timer Start:"
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.Location = New System.Drawing.Point(269, 39)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(94, 15)
        Label163.TabIndex = 69
        Label163.Text = "Current Time:"
        '
        'Label39
        '
        Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label39.CausesValidation = False
        Label39.Location = New System.Drawing.Point(24, 27)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(750, 2)
        Label39.TabIndex = 209
        Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label5.CausesValidation = False
        Label5.Location = New System.Drawing.Point(9, 613)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(765, 2)
        Label5.TabIndex = 217
        Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_invnoTextBox
        '
        Me.C_invnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "c_invno", True))
        Me.C_invnoTextBox.Location = New System.Drawing.Point(651, 3)
        Me.C_invnoTextBox.MaxLength = 8
        Me.C_invnoTextBox.Name = "C_invnoTextBox"
        Me.C_invnoTextBox.ReadOnly = True
        Me.C_invnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_invnoTextBox.TabIndex = 2
        Me.C_invnoTextBox.TabStop = False
        '
        'InvoiceBindingSource
        '
        Me.InvoiceBindingSource.DataMember = "Invoice"
        Me.InvoiceBindingSource.DataSource = Me.OrdersDataSet
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(199, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Open Invoice - eMail Queue"
        '
        'CmdStartTimer
        '
        Me.CmdStartTimer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CmdStartTimer.Location = New System.Drawing.Point(612, 56)
        Me.CmdStartTimer.Name = "CmdStartTimer"
        Me.CmdStartTimer.Size = New System.Drawing.Size(75, 23)
        Me.CmdStartTimer.TabIndex = 74
        Me.CmdStartTimer.TabStop = False
        Me.CmdStartTimer.Text = "Start"
        Me.CmdStartTimer.UseVisualStyleBackColor = True
        '
        'm_Start_DateTimePicker
        '
        Me.m_Start_DateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
        Me.m_Start_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.m_Start_DateTimePicker.Location = New System.Drawing.Point(367, 59)
        Me.m_Start_DateTimePicker.Name = "m_Start_DateTimePicker"
        Me.m_Start_DateTimePicker.Size = New System.Drawing.Size(231, 20)
        Me.m_Start_DateTimePicker.TabIndex = 73
        Me.m_Start_DateTimePicker.TabStop = False
        Me.m_Start_DateTimePicker.Value = New Date(2013, 10, 2, 11, 31, 34, 0)
        '
        'm_Current_DateTimePicker
        '
        Me.m_Current_DateTimePicker.CustomFormat = "dddd,MMM dd, yyyy - hh:mmtt "
        Me.m_Current_DateTimePicker.Enabled = False
        Me.m_Current_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.m_Current_DateTimePicker.Location = New System.Drawing.Point(367, 36)
        Me.m_Current_DateTimePicker.Name = "m_Current_DateTimePicker"
        Me.m_Current_DateTimePicker.Size = New System.Drawing.Size(231, 20)
        Me.m_Current_DateTimePicker.TabIndex = 72
        Me.m_Current_DateTimePicker.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 620)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(741, 13)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "Any Status Set to OFF is Re-Scheduled until successful, some may never eMail unle" & _
    "ss Account is Setup with email address and Invoice eMail is turned On..."
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManagerCust
        '
        Me.TableAdapterManagerCust.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerCust.BillingTableAdapter = Nothing
        Me.TableAdapterManagerCust.Connection = Nothing
        Me.TableAdapterManagerCust.CreditCardTableAdapter = Nothing
        Me.TableAdapterManagerCust.DiscountTableAdapter = Nothing
        Me.TableAdapterManagerCust.HistoryTableAdapter = Nothing
        Me.TableAdapterManagerCust.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'm_WorkingTickets
        '
        Me.m_WorkingTickets.AutoSize = True
        Me.m_WorkingTickets.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_WorkingTickets.Location = New System.Drawing.Point(589, 81)
        Me.m_WorkingTickets.Name = "m_WorkingTickets"
        Me.m_WorkingTickets.Size = New System.Drawing.Size(120, 15)
        Me.m_WorkingTickets.TabIndex = 210
        Me.m_WorkingTickets.Text = "Working Tickets..."
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CalendarTableAdapter = Nothing
        Me.TableAdapterManager.CardTranTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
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
        'InvoiceTableAdapter
        '
        Me.InvoiceTableAdapter.ClearBeforeFill = True
        '
        'InvoiceDataGridView
        '
        Me.InvoiceDataGridView.AllowUserToAddRows = False
        Me.InvoiceDataGridView.AllowUserToDeleteRows = False
        Me.InvoiceDataGridView.AllowUserToResizeColumns = False
        Me.InvoiceDataGridView.AllowUserToResizeRows = False
        Me.InvoiceDataGridView.AutoGenerateColumns = False
        Me.InvoiceDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.InvoiceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InvoiceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.c_shipping, Me.c_arcode, Me.c_usered})
        Me.InvoiceDataGridView.DataSource = Me.InvoiceBindingSource
        Me.InvoiceDataGridView.Location = New System.Drawing.Point(2, 99)
        Me.InvoiceDataGridView.Name = "InvoiceDataGridView"
        Me.InvoiceDataGridView.ReadOnly = True
        Me.InvoiceDataGridView.RowHeadersWidth = 20
        Me.InvoiceDataGridView.Size = New System.Drawing.Size(805, 475)
        Me.InvoiceDataGridView.TabIndex = 210
        '
        'C_custnoTextBox
        '
        Me.C_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BillingBindingSource, "c_custno", True))
        Me.C_custnoTextBox.Location = New System.Drawing.Point(630, 3)
        Me.C_custnoTextBox.MaxLength = 6
        Me.C_custnoTextBox.Name = "C_custnoTextBox"
        Me.C_custnoTextBox.ReadOnly = True
        Me.C_custnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_custnoTextBox.TabIndex = 211
        Me.C_custnoTextBox.TabStop = False
        '
        'Timer1
        '
        '
        'CmdStopTimer
        '
        Me.CmdStopTimer.Location = New System.Drawing.Point(693, 56)
        Me.CmdStopTimer.Name = "CmdStopTimer"
        Me.CmdStopTimer.Size = New System.Drawing.Size(75, 23)
        Me.CmdStopTimer.TabIndex = 214
        Me.CmdStopTimer.TabStop = False
        Me.CmdStopTimer.Text = "Stop"
        Me.CmdStopTimer.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(640, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 15)
        Me.Label3.TabIndex = 215
        Me.Label3.Text = "Timer Section"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn3.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 75
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 55
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 175
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_emailaddr"
        Me.DataGridViewTextBoxColumn11.HeaderText = "eMail Address"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 75
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_faxnumber"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Fax Number"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_invdate"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn13.HeaderText = "Post Date"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 35
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_trandate"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "G"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn14.HeaderText = "Tran Date"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 110
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 35
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 45
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_fax"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Fax"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 40
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_email"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "eMail"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_counter"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn17.HeaderText = "Attempts"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 60
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_spare1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "c_spare1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "c_spare2"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "c_spare2"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_spare3"
        Me.DataGridViewTextBoxColumn19.HeaderText = "c_spare3"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_spare4"
        Me.DataGridViewTextBoxColumn20.HeaderText = "c_spare4"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 16)
        Me.Label6.TabIndex = 218
        Me.Label6.Text = "Open Invoices..."
        '
        'm_PanelSetup
        '
        Me.m_PanelSetup.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.m_PanelSetup.Controls.Add(Me.m_SetupCmdApply)
        Me.m_PanelSetup.Controls.Add(Me.Label10)
        Me.m_PanelSetup.Controls.Add(Me.Label8)
        Me.m_PanelSetup.Controls.Add(Me.m_SetupUserIDTextBox)
        Me.m_PanelSetup.Controls.Add(Me.m_SetupDateTimePicker)
        Me.m_PanelSetup.Controls.Add(Me.Label7)
        Me.m_PanelSetup.Location = New System.Drawing.Point(429, 122)
        Me.m_PanelSetup.Name = "m_PanelSetup"
        Me.m_PanelSetup.Size = New System.Drawing.Size(346, 165)
        Me.m_PanelSetup.TabIndex = 219
        '
        'm_SetupCmdApply
        '
        Me.m_SetupCmdApply.Location = New System.Drawing.Point(201, 134)
        Me.m_SetupCmdApply.Name = "m_SetupCmdApply"
        Me.m_SetupCmdApply.Size = New System.Drawing.Size(75, 23)
        Me.m_SetupCmdApply.TabIndex = 5
        Me.m_SetupCmdApply.Text = "Apply"
        Me.m_SetupCmdApply.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 61)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(132, 15)
        Me.Label10.TabIndex = 219
        Me.Label10.Text = "Default User ID (eMail)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 15)
        Me.Label8.TabIndex = 217
        Me.Label8.Text = "Start Time:"
        '
        'm_SetupUserIDTextBox
        '
        Me.m_SetupUserIDTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_SetupUserIDTextBox.Location = New System.Drawing.Point(147, 59)
        Me.m_SetupUserIDTextBox.MaxLength = 3
        Me.m_SetupUserIDTextBox.Name = "m_SetupUserIDTextBox"
        Me.m_SetupUserIDTextBox.Size = New System.Drawing.Size(35, 20)
        Me.m_SetupUserIDTextBox.TabIndex = 1
        Me.m_SetupUserIDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_SetupDateTimePicker
        '
        Me.m_SetupDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.m_SetupDateTimePicker.Location = New System.Drawing.Point(80, 33)
        Me.m_SetupDateTimePicker.Name = "m_SetupDateTimePicker"
        Me.m_SetupDateTimePicker.Size = New System.Drawing.Size(103, 20)
        Me.m_SetupDateTimePicker.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 15)
        Me.Label7.TabIndex = 216
        Me.Label7.Text = "Setup Defaults..."
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.SystemDataSet
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.CatalogTableAdapter = Nothing
        Me.TableAdapterManagerSys.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManagerSys.Connection = Nothing
        Me.TableAdapterManagerSys.LookUp1TableAdapter = Nothing
        Me.TableAdapterManagerSys.LookUp2TableAdapter = Nothing
        Me.TableAdapterManagerSys.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SalesCallTableAdapter = Nothing
        Me.TableAdapterManagerSys.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManagerSys.SysMiscTableAdapter = Nothing
        Me.TableAdapterManagerSys.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManagerSys.TermsTableAdapter = Nothing
        Me.TableAdapterManagerSys.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManagerSys.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerSys.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManagerSys.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManagerSys.UsersTableAdapter = Nothing
        Me.TableAdapterManagerSys.WarehouseTableAdapter = Nothing
        Me.TableAdapterManagerSys.ZipcodeTableAdapter = Nothing
        '
        'm_LinkSetup
        '
        Me.m_LinkSetup.AutoSize = True
        Me.m_LinkSetup.Location = New System.Drawing.Point(735, 33)
        Me.m_LinkSetup.Name = "m_LinkSetup"
        Me.m_LinkSetup.Size = New System.Drawing.Size(37, 13)
        Me.m_LinkSetup.TabIndex = 220
        Me.m_LinkSetup.TabStop = True
        Me.m_LinkSetup.Text = "SetUp"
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
        'vp_Body
        '
        Me.vp_Body.Location = New System.Drawing.Point(677, 3)
        Me.vp_Body.Multiline = True
        Me.vp_Body.Name = "vp_Body"
        Me.vp_Body.ReadOnly = True
        Me.vp_Body.Size = New System.Drawing.Size(20, 20)
        Me.vp_Body.TabIndex = 222
        Me.vp_Body.TabStop = False
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GLsystemBindingSource
        '
        Me.GLsystemBindingSource.DataMember = "GLsystem"
        Me.GLsystemBindingSource.DataSource = Me.GeneralDataSet
        '
        'GLsystemTableAdapter
        '
        Me.GLsystemTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerGL
        '
        Me.TableAdapterManagerGL.AccountsTableAdapter = Nothing
        Me.TableAdapterManagerGL.apDetailsTableAdapter = Nothing
        Me.TableAdapterManagerGL.apDistributionTableAdapter = Nothing
        Me.TableAdapterManagerGL.apMasterTableAdapter = Nothing
        Me.TableAdapterManagerGL.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManagerGL.apRegisterTableAdapter = Nothing
        Me.TableAdapterManagerGL.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerGL.BusStatusTableAdapter = Nothing
        Me.TableAdapterManagerGL.GLsystemTableAdapter = Me.GLsystemTableAdapter
        Me.TableAdapterManagerGL.JournalTableAdapter = Nothing
        Me.TableAdapterManagerGL.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManagerGL.RegisterTempTableAdapter = Nothing
        Me.TableAdapterManagerGL.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManagerGL.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'C_typeorderTextBox
        '
        Me.C_typeorderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InvoiceBindingSource, "c_typeorder", True))
        Me.C_typeorderTextBox.Location = New System.Drawing.Point(701, 0)
        Me.C_typeorderTextBox.Name = "C_typeorderTextBox"
        Me.C_typeorderTextBox.ReadOnly = True
        Me.C_typeorderTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_typeorderTextBox.TabIndex = 226
        Me.C_typeorderTextBox.TabStop = False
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
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 577)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(645, 26)
        Me.Label11.TabIndex = 227
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.InvoiceBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdRefresh, Me.ToolStripSeparator4, Me.CmdeMail, Me.ToolStripSeparator5})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 636)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(809, 25)
        Me.BaseBindingNavigator.TabIndex = 228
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
        'CmdeMail
        '
        Me.CmdeMail.Image = CType(resources.GetObject("CmdeMail.Image"), System.Drawing.Image)
        Me.CmdeMail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdeMail.Name = "CmdeMail"
        Me.CmdeMail.Size = New System.Drawing.Size(56, 22)
        Me.CmdeMail.Text = "eMail"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'm_SeeAllCheckBox
        '
        Me.m_SeeAllCheckBox.AutoSize = True
        Me.m_SeeAllCheckBox.Location = New System.Drawing.Point(663, 584)
        Me.m_SeeAllCheckBox.Name = "m_SeeAllCheckBox"
        Me.m_SeeAllCheckBox.Size = New System.Drawing.Size(108, 17)
        Me.m_SeeAllCheckBox.TabIndex = 229
        Me.m_SeeAllCheckBox.Text = "See All / Process"
        Me.m_SeeAllCheckBox.UseVisualStyleBackColor = True
        '
        'm_UseOutlookCheckBox
        '
        Me.m_UseOutlookCheckBox.AutoSize = True
        Me.m_UseOutlookCheckBox.Location = New System.Drawing.Point(58, 41)
        Me.m_UseOutlookCheckBox.Name = "m_UseOutlookCheckBox"
        Me.m_UseOutlookCheckBox.Size = New System.Drawing.Size(134, 17)
        Me.m_UseOutlookCheckBox.TabIndex = 230
        Me.m_UseOutlookCheckBox.TabStop = False
        Me.m_UseOutlookCheckBox.Text = "Send Through Outlook"
        Me.m_UseOutlookCheckBox.UseVisualStyleBackColor = True
        '
        'm_OutlookMsg
        '
        Me.m_OutlookMsg.AutoSize = True
        Me.m_OutlookMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_OutlookMsg.Location = New System.Drawing.Point(44, 60)
        Me.m_OutlookMsg.Name = "m_OutlookMsg"
        Me.m_OutlookMsg.Size = New System.Drawing.Size(157, 13)
        Me.m_OutlookMsg.TabIndex = 253
        Me.m_OutlookMsg.Text = "Outlook is NOT installed..."
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Invoice"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 75
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn5.HeaderText = "AcctNo"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 175
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_terms"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Terms"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 110
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "c_dteship"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn30.HeaderText = "Post Date"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_totsale"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_ibal"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn9.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 90
        '
        'c_shipping
        '
        Me.c_shipping.DataPropertyName = "c_shipping"
        Me.c_shipping.HeaderText = "ST"
        Me.c_shipping.Name = "c_shipping"
        Me.c_shipping.ReadOnly = True
        Me.c_shipping.Width = 25
        '
        'c_arcode
        '
        Me.c_arcode.DataPropertyName = "c_arcode"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.c_arcode.DefaultCellStyle = DataGridViewCellStyle11
        Me.c_arcode.HeaderText = "Err"
        Me.c_arcode.MaxInputLength = 1
        Me.c_arcode.Name = "c_arcode"
        Me.c_arcode.ReadOnly = True
        Me.c_arcode.Width = 30
        '
        'c_usered
        '
        Me.c_usered.DataPropertyName = "c_usered"
        Me.c_usered.HeaderText = "Status"
        Me.c_usered.MaxInputLength = 3
        Me.c_usered.Name = "c_usered"
        Me.c_usered.ReadOnly = True
        Me.c_usered.Visible = False
        Me.c_usered.Width = 50
        '
        'eMailInvQue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 661)
        Me.Controls.Add(Me.m_OutlookMsg)
        Me.Controls.Add(Me.m_UseOutlookCheckBox)
        Me.Controls.Add(Me.m_SeeAllCheckBox)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.C_typeorderTextBox)
        Me.Controls.Add(Me.vp_Body)
        Me.Controls.Add(Me.m_LinkSetup)
        Me.Controls.Add(Me.m_PanelSetup)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CmdStopTimer)
        Me.Controls.Add(Me.C_custnoTextBox)
        Me.Controls.Add(Me.InvoiceDataGridView)
        Me.Controls.Add(Me.m_WorkingTickets)
        Me.Controls.Add(Label39)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.C_invnoTextBox)
        Me.Controls.Add(Me.CmdStartTimer)
        Me.Controls.Add(Me.m_Start_DateTimePicker)
        Me.Controls.Add(Me.m_Current_DateTimePicker)
        Me.Controls.Add(Label164)
        Me.Controls.Add(Label163)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(825, 700)
        Me.MinimumSize = New System.Drawing.Size(825, 700)
        Me.Name = "eMailInvQue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice eMail Queue"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.m_PanelSetup.ResumeLayout(False)
        Me.m_PanelSetup.PerformLayout()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents TableAdapterManager As OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_invnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CmdStartTimer As System.Windows.Forms.Button
    Friend WithEvents m_Start_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_Current_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManagerCust As CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_WorkingTickets As System.Windows.Forms.Label
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents InvoiceDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents C_custnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CmdStopTimer As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents m_PanelSetup As System.Windows.Forms.Panel
    Friend WithEvents m_SetupDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents m_SetupCmdApply As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents m_SetupUserIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As SystemDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents TableAdapterManagerSys As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_LinkSetup As System.Windows.Forms.LinkLabel
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents vp_Body As System.Windows.Forms.TextBox
    Friend WithEvents GeneralDataSet As GeneralDataSet
    Friend WithEvents GLsystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLsystemTableAdapter As GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManagerGL As GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_typeorderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents Label11 As System.Windows.Forms.Label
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
    Friend WithEvents CmdeMail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_SeeAllCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_UseOutlookCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_OutlookMsg As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_shipping As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_arcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_usered As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
