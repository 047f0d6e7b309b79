Partial Class Warehouse
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim cLab1 As System.Windows.Forms.Label
        Dim cLab2 As System.Windows.Forms.Label
        Dim cLab3 As System.Windows.Forms.Label
        Dim cLab4 As System.Windows.Forms.Label
        Dim cLab5 As System.Windows.Forms.Label
        Dim cLab6 As System.Windows.Forms.Label
        Dim cLab7 As System.Windows.Forms.Label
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
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim C_headwoLabel As System.Windows.Forms.Label
        Dim C_headsoLabel As System.Windows.Forms.Label
        Dim C_headivLabel As System.Windows.Forms.Label
        Dim C_headcfLabel As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Warehouse))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdEdit = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_headcfTextBox = New System.Windows.Forms.TextBox()
        ' For Mono: its AddNew makes the new warehouse current, as Windows does.
        Me.WarehouseBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.C_spare8CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_spare7CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_spare6TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare5TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare4TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare3TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare2TextBox = New System.Windows.Forms.TextBox()
        Me.C_spare1TextBox = New System.Windows.Forms.TextBox()
        Me.C_headivTextBox = New System.Windows.Forms.TextBox()
        Me.C_headsoTextBox = New System.Windows.Forms.TextBox()
        Me.C_headwoTextBox = New System.Windows.Forms.TextBox()
        Me.C_shplabsizeTextBox = New System.Windows.Forms.TextBox()
        Me.C_chplabsizeTextBox = New System.Windows.Forms.TextBox()
        Me.C_lstclyearDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_lstcldateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_prtshiplabCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_selnameTextBox = New System.Windows.Forms.TextBox()
        Me.C_sysidTextBox = New System.Windows.Forms.TextBox()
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
        Me.C_dteaddedTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteupdatedTextBox = New System.Windows.Forms.TextBox()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.C_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.C_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.C_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.C_locphoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_tolphoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_locfaxphoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_tolfaxphoneTextBox = New System.Windows.Forms.TextBox()
        Me.C_wocounterTextBox = New System.Windows.Forms.TextBox()
        Me.C_wocounteraTextBox = New System.Windows.Forms.TextBox()
        Me.C_pocounterTextBox = New System.Windows.Forms.TextBox()
        Me.C_pocounteraTextBox = New System.Windows.Forms.TextBox()
        Me.C_chcounterTextBox = New System.Windows.Forms.TextBox()
        Me.C_chcounteraTextBox = New System.Windows.Forms.TextBox()
        Me.C_ctcounterTextBox = New System.Windows.Forms.TextBox()
        Me.C_ctcounteraTextBox = New System.Windows.Forms.TextBox()
        Me.C_shcounterTextBox = New System.Windows.Forms.TextBox()
        Me.C_shcounteraTextBox = New System.Windows.Forms.TextBox()
        Me.C_vdcounterTextBox = New System.Windows.Forms.TextBox()
        Me.C_vdcounteraTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.C_managerTextBox = New System.Windows.Forms.TextBox()
        Me.C_prtchoplabCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_defrouteCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_sortlocCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_addcustCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_addvendCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_hotnotesCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_locfor5CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_hidecardCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_bestdiscCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_sttaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_cttaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_cytaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_curtprdTextBox = New System.Windows.Forms.TextBox()
        Me.C_wostyleComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsSourceWO = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.C_manemailTextBox = New System.Windows.Forms.TextBox()
        Me.C_ivstyleComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsSourceIV = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_rtstyleComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsSourceRT = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_wocopyTextBox = New System.Windows.Forms.TextBox()
        Me.C_ivcopyTextBox = New System.Windows.Forms.TextBox()
        Me.C_rtcopyTextBox = New System.Windows.Forms.TextBox()
        Me.C_woextraCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_wocopykitTextBox = New System.Windows.Forms.TextBox()
        Me.C_ivcopykitTextBox = New System.Windows.Forms.TextBox()
        Me.C_kitextraCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_msg01TextBox = New System.Windows.Forms.TextBox()
        Me.C_msg02TextBox = New System.Windows.Forms.TextBox()
        Me.C_msg03TextBox = New System.Windows.Forms.TextBox()
        Me.C_msg04TextBox = New System.Windows.Forms.TextBox()
        Me.C_msg05TextBox = New System.Windows.Forms.TextBox()
        Me.C_msg06TextBox = New System.Windows.Forms.TextBox()
        Me.C_countryComboBox = New System.Windows.Forms.ComboBox()
        Me.SelOptionsSourceCountry = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_chopmaxTextBox = New System.Windows.Forms.TextBox()
        Me.C_timeoutTextBox = New System.Windows.Forms.TextBox()
        Me.C_upsnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_clbdefTextBox = New System.Windows.Forms.TextBox()
        Me.C_holdsysCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_isthist1CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_activeCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_prttimerTextBox = New System.Windows.Forms.TextBox()
        Me.C_arcodeTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C_installidTextBox = New System.Windows.Forms.TextBox()
        Me.ChopSizeComboBox = New System.Windows.Forms.ComboBox()
        Me.ShipSizeComboBox = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.m_LinkEditDefPOShipTo = New System.Windows.Forms.LinkLabel()
        cLab1 = New System.Windows.Forms.Label()
        cLab2 = New System.Windows.Forms.Label()
        cLab3 = New System.Windows.Forms.Label()
        cLab4 = New System.Windows.Forms.Label()
        cLab5 = New System.Windows.Forms.Label()
        cLab6 = New System.Windows.Forms.Label()
        cLab7 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        C_headwoLabel = New System.Windows.Forms.Label()
        C_headsoLabel = New System.Windows.Forms.Label()
        C_headivLabel = New System.Windows.Forms.Label()
        C_headcfLabel = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label50 = New System.Windows.Forms.Label()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.SelOptionsSourceWO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsSourceIV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsSourceRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsSourceCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab1
        '
        cLab1.AutoSize = True
        cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab1.Location = New System.Drawing.Point(21, 47)
        cLab1.Name = "cLab1"
        cLab1.Size = New System.Drawing.Size(45, 15)
        cLab1.TabIndex = 33
        cLab1.Text = "Key ID:"
        Me.ToolTip1.SetToolTip(cLab1, "Warehouse Key ID, must be three digits from 0-9." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Allow the system to create this for you..")
        '
        'cLab2
        '
        cLab2.AutoSize = True
        cLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab2.Location = New System.Drawing.Point(25, 87)
        cLab2.Name = "cLab2"
        cLab2.Size = New System.Drawing.Size(83, 15)
        cLab2.TabIndex = 34
        cLab2.Text = "Warehouse:"
        Me.ToolTip1.SetToolTip(cLab2, "Full Internal Name of Warehouse, this is used for internal purposes only... Print" & _
        "s on Work Orders, Transfers etc...")
        '
        'cLab3
        '
        cLab3.AutoSize = True
        cLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab3.Location = New System.Drawing.Point(25, 146)
        cLab3.Name = "cLab3"
        cLab3.Size = New System.Drawing.Size(58, 60)
        cLab3.TabIndex = 35
        cLab3.Text = "Mailing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lines 1-3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cLab4
        '
        cLab4.AutoSize = True
        cLab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab4.Location = New System.Drawing.Point(24, 458)
        cLab4.Name = "cLab4"
        cLab4.Size = New System.Drawing.Size(82, 15)
        cLab4.TabIndex = 36
        cLab4.Text = "Work Order #:"
        '
        'cLab5
        '
        cLab5.AutoSize = True
        cLab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab5.Location = New System.Drawing.Point(25, 257)
        cLab5.Name = "cLab5"
        cLab5.Size = New System.Drawing.Size(89, 15)
        cLab5.TabIndex = 37
        cLab5.Text = "Local Phone #:"
        Me.ToolTip1.SetToolTip(cLab5, "All Phone Numbers are printed on Invoices, Statements, Purchase Orders and many o" & _
        "ther documents.")
        '
        'cLab6
        '
        cLab6.AutoSize = True
        cLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab6.Location = New System.Drawing.Point(148, 34)
        cLab6.Name = "cLab6"
        cLab6.Size = New System.Drawing.Size(74, 15)
        cLab6.TabIndex = 38
        cLab6.Text = "Date Added:"
        '
        'cLab7
        '
        cLab7.AutoSize = True
        cLab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab7.Location = New System.Drawing.Point(148, 53)
        cLab7.Name = "cLab7"
        cLab7.Size = New System.Drawing.Size(86, 15)
        cLab7.TabIndex = 39
        cLab7.Text = "Date Updated:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(25, 279)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(68, 15)
        Label2.TabIndex = 40
        Label2.Text = "Toll Free #:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(25, 301)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(73, 15)
        Label3.TabIndex = 41
        Label3.Text = "Local Fax #:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(25, 323)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(91, 15)
        Label4.TabIndex = 42
        Label4.Text = "Toll Free Fax #:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(25, 356)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(114, 15)
        Label5.TabIndex = 43
        Label5.Text = "System Counters"
        Me.ToolTip1.SetToolTip(Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(207, 356)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(24, 15)
        Label6.TabIndex = 44
        Label6.Text = "Ext"
        Me.ToolTip1.SetToolTip(Label6, resources.GetString("Label6.ToolTip"))
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(25, 380)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(73, 15)
        Label7.TabIndex = 45
        Label7.Text = "Customer #:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(25, 403)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(59, 15)
        Label8.TabIndex = 46
        Label8.Text = "ShipTo #:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(25, 426)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(59, 15)
        Label9.TabIndex = 47
        Label9.Text = "Vendor #:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(24, 483)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(63, 15)
        Label10.TabIndex = 48
        Label10.Text = "Cash ID #:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(24, 506)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(96, 15)
        Label11.TabIndex = 49
        Label11.Text = "Purchase Order:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(24, 204)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(68, 15)
        Label12.TabIndex = 78
        Label12.Text = "Manager:"
        Me.ToolTip1.SetToolTip(Label12, "Manager of this Warehouse, used for internal purposes")
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(387, 83)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(56, 15)
        Label13.TabIndex = 79
        Label13.Text = "Options"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(380, 34)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(96, 15)
        Label14.TabIndex = 82
        Label14.Text = "Last Close Date:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(380, 53)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(98, 15)
        Label15.TabIndex = 83
        Label15.Text = "Year Close Date:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(252, 356)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(120, 15)
        Label16.TabIndex = 84
        Label16.Text = "Default Sales Tax"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(243, 425)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(29, 15)
        Label17.TabIndex = 87
        Label17.Text = "City:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(243, 403)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(73, 15)
        Label18.TabIndex = 86
        Label18.Text = "County/PST:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(243, 379)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(65, 15)
        Label19.TabIndex = 85
        Label19.Text = "State/GST:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(243, 451)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(89, 15)
        Label20.TabIndex = 88
        Label20.Text = "Current Period:"
        Me.ToolTip1.SetToolTip(Label20, "Current Period, this should not be changed unless told to by ElmeTra Software...")
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(390, 353)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(147, 15)
        Label21.TabIndex = 89
        Label21.Text = "Printing Form Options"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(388, 402)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(72, 15)
        Label22.TabIndex = 90
        Label22.Text = "Work Order:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.Location = New System.Drawing.Point(388, 451)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(66, 15)
        Label23.TabIndex = 91
        Label23.Text = "Statement:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.Location = New System.Drawing.Point(389, 427)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(48, 15)
        Label24.TabIndex = 92
        Label24.Text = "Invoice:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(24, 223)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(92, 15)
        Label25.TabIndex = 93
        Label25.Text = "e-Mail Address:"
        Me.ToolTip1.SetToolTip(Label25, "Manager and e-Mail is used for internal commutations and marketing, it is also us" & _
        "ed with purchase orders.")
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(472, 379)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(65, 15)
        Label26.TabIndex = 94
        Label26.Text = "Form Type"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.Location = New System.Drawing.Point(545, 379)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(45, 15)
        Label27.TabIndex = 95
        Label27.Text = "Copies"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(602, 365)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(42, 30)
        Label28.TabIndex = 96
        Label28.Text = "Extra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Chops" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(389, 475)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(111, 15)
        Label29.TabIndex = 97
        Label29.Text = "Custom Projects"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.Location = New System.Drawing.Point(451, 495)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(72, 15)
        Label30.TabIndex = 98
        Label30.Text = "Work Order:"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.Location = New System.Drawing.Point(450, 516)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(102, 15)
        Label31.TabIndex = 99
        Label31.Text = "Components List:"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(541, 91)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(161, 15)
        Label32.TabIndex = 100
        Label32.Text = "System Wide Comments"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.Location = New System.Drawing.Point(542, 111)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(111, 15)
        Label33.TabIndex = 101
        Label33.Text = "Invoice Comments:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.Location = New System.Drawing.Point(543, 193)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(129, 15)
        Label34.TabIndex = 102
        Label34.Text = "Statement Comments:"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.Location = New System.Drawing.Point(243, 481)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(55, 15)
        Label35.TabIndex = 103
        Label35.Text = "Country"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.Location = New System.Drawing.Point(648, 366)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(36, 30)
        Label36.TabIndex = 104
        Label36.Text = "Chop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Max"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(25, 111)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(66, 30)
        Label37.TabIndex = 105
        Label37.Text = "Company" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name:"
        Me.ToolTip1.SetToolTip(Label37, "Full External Company Name for this warehouse location, this information includin" & _
        "g the Mailing Address below will print on Invoices, Statements etc... etc...")
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Location = New System.Drawing.Point(687, 33)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(111, 15)
        Label38.TabIndex = 106
        Label38.Text = "(Match GL System)"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(712, 349)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(90, 15)
        Label39.TabIndex = 107
        Label39.Text = "Misc Options"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(712, 369)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(111, 30)
        Label40.TabIndex = 108
        Label40.Text = "Default OutSideCut" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "United Inches:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Label40, "This value is added to the last United Inches to calculate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the OutSideCut Footage...")
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.Location = New System.Drawing.Point(714, 405)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(133, 30)
        Label41.TabIndex = 109
        Label41.Text = "Default Memory Usage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Precentage Limit:"
        Me.ToolTip1.SetToolTip(Label41, "This value is used for Memory Management..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.Location = New System.Drawing.Point(778, 484)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(68, 15)
        Label42.TabIndex = 206
        Label42.Text = "Installer ID:"
        Me.ToolTip1.SetToolTip(Label42, "This value is used for Memory Management..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(601, 428)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(87, 15)
        Label43.TabIndex = 208
        Label43.Text = "Label Size..."
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.Location = New System.Drawing.Point(606, 451)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(39, 15)
        Label44.TabIndex = 207
        Label44.Text = "Chop:"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(586, 472)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(59, 15)
        Label45.TabIndex = 209
        Label45.Text = "Shipping:"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.Location = New System.Drawing.Point(778, 462)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(59, 15)
        Label46.TabIndex = 210
        Label46.Text = "AR-Code:"
        Me.ToolTip1.SetToolTip(Label46, "This value is used for Memory Management..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.Location = New System.Drawing.Point(541, 275)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(111, 15)
        Label47.TabIndex = 211
        Label47.Text = "Default Headers"
        '
        'C_headwoLabel
        '
        C_headwoLabel.AutoSize = True
        C_headwoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_headwoLabel.Location = New System.Drawing.Point(544, 295)
        C_headwoLabel.Name = "C_headwoLabel"
        C_headwoLabel.Size = New System.Drawing.Size(72, 15)
        C_headwoLabel.TabIndex = 2
        C_headwoLabel.Text = "Work Order:"
        '
        'C_headsoLabel
        '
        C_headsoLabel.AutoSize = True
        C_headsoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_headsoLabel.Location = New System.Drawing.Point(542, 318)
        C_headsoLabel.Name = "C_headsoLabel"
        C_headsoLabel.Size = New System.Drawing.Size(75, 15)
        C_headsoLabel.TabIndex = 4
        C_headsoLabel.Text = "Sales Order:"
        '
        'C_headivLabel
        '
        C_headivLabel.AutoSize = True
        C_headivLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_headivLabel.Location = New System.Drawing.Point(729, 294)
        C_headivLabel.Name = "C_headivLabel"
        C_headivLabel.Size = New System.Drawing.Size(48, 15)
        C_headivLabel.TabIndex = 6
        C_headivLabel.Text = "Invoice:"
        '
        'C_headcfLabel
        '
        C_headcfLabel.AutoSize = True
        C_headcfLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_headcfLabel.Location = New System.Drawing.Point(723, 317)
        C_headcfLabel.Name = "C_headcfLabel"
        C_headcfLabel.Size = New System.Drawing.Size(53, 15)
        C_headcfLabel.TabIndex = 0
        C_headcfLabel.Text = "Confirm:"
        '
        'Label48
        '
        Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label48.Location = New System.Drawing.Point(25, 23)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(850, 4)
        Label48.TabIndex = 254
        '
        'Label49
        '
        Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label49.Location = New System.Drawing.Point(25, 548)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(850, 4)
        Label49.TabIndex = 255
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.Location = New System.Drawing.Point(767, 442)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(70, 15)
        Label50.TabIndex = 256
        Label50.Text = "Print Timer:"
        Me.ToolTip1.SetToolTip(Label50, "This value is used for Memory Management..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(149, 563)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Current Record...."
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(451, 557)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 97
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(373, 557)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 96
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(295, 557)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 95
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(884, 611)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.CornerRadius = 5
        Me.RectangleShape6.Location = New System.Drawing.Point(710, 345)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(170, 192)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.CornerRadius = 5
        Me.RectangleShape5.Location = New System.Drawing.Point(538, 78)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(343, 264)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Location = New System.Drawing.Point(383, 345)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(325, 191)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Location = New System.Drawing.Point(381, 78)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(155, 263)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(19, 78)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(360, 264)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(19, 345)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(361, 191)
        '
        'C_headcfTextBox
        '
        Me.C_headcfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_headcf", True))
        Me.C_headcfTextBox.Location = New System.Drawing.Point(779, 314)
        Me.C_headcfTextBox.MaxLength = 20
        Me.C_headcfTextBox.Name = "C_headcfTextBox"
        Me.C_headcfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_headcfTextBox.TabIndex = 74
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Warehouse"
        Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_spare8CheckBox
        '
        Me.C_spare8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_spare8", True))
        Me.C_spare8CheckBox.Location = New System.Drawing.Point(642, 560)
        Me.C_spare8CheckBox.Name = "C_spare8CheckBox"
        Me.C_spare8CheckBox.Size = New System.Drawing.Size(20, 24)
        Me.C_spare8CheckBox.TabIndex = 81
        Me.C_spare8CheckBox.TabStop = False
        Me.C_spare8CheckBox.UseVisualStyleBackColor = True
        '
        'C_spare7CheckBox
        '
        Me.C_spare7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_spare7", True))
        Me.C_spare7CheckBox.Location = New System.Drawing.Point(588, 509)
        Me.C_spare7CheckBox.Name = "C_spare7CheckBox"
        Me.C_spare7CheckBox.Size = New System.Drawing.Size(119, 24)
        Me.C_spare7CheckBox.TabIndex = 80
        Me.C_spare7CheckBox.TabStop = False
        Me.C_spare7CheckBox.Text = "Chop Label (Zebra)"
        Me.C_spare7CheckBox.UseVisualStyleBackColor = True
        '
        'C_spare6TextBox
        '
        Me.C_spare6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_spare6", True))
        Me.C_spare6TextBox.Location = New System.Drawing.Point(605, 564)
        Me.C_spare6TextBox.MaxLength = 5
        Me.C_spare6TextBox.Name = "C_spare6TextBox"
        Me.C_spare6TextBox.ReadOnly = True
        Me.C_spare6TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare6TextBox.TabIndex = 79
        Me.C_spare6TextBox.TabStop = False
        '
        'C_spare5TextBox
        '
        Me.C_spare5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_spare5", True))
        Me.C_spare5TextBox.Location = New System.Drawing.Point(595, 565)
        Me.C_spare5TextBox.MaxLength = 5
        Me.C_spare5TextBox.Name = "C_spare5TextBox"
        Me.C_spare5TextBox.ReadOnly = True
        Me.C_spare5TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare5TextBox.TabIndex = 78
        Me.C_spare5TextBox.TabStop = False
        '
        'C_spare4TextBox
        '
        Me.C_spare4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_spare4", True))
        Me.C_spare4TextBox.Location = New System.Drawing.Point(584, 564)
        Me.C_spare4TextBox.MaxLength = 5
        Me.C_spare4TextBox.Name = "C_spare4TextBox"
        Me.C_spare4TextBox.ReadOnly = True
        Me.C_spare4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare4TextBox.TabIndex = 77
        Me.C_spare4TextBox.TabStop = False
        '
        'C_spare3TextBox
        '
        Me.C_spare3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_spare3", True))
        Me.C_spare3TextBox.Location = New System.Drawing.Point(573, 563)
        Me.C_spare3TextBox.MaxLength = 1
        Me.C_spare3TextBox.Name = "C_spare3TextBox"
        Me.C_spare3TextBox.ReadOnly = True
        Me.C_spare3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare3TextBox.TabIndex = 76
        Me.C_spare3TextBox.TabStop = False
        '
        'C_spare2TextBox
        '
        Me.C_spare2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_spare2", True))
        Me.C_spare2TextBox.Location = New System.Drawing.Point(563, 562)
        Me.C_spare2TextBox.MaxLength = 50
        Me.C_spare2TextBox.Name = "C_spare2TextBox"
        Me.C_spare2TextBox.ReadOnly = True
        Me.C_spare2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare2TextBox.TabIndex = 75
        Me.C_spare2TextBox.TabStop = False
        '
        'C_spare1TextBox
        '
        Me.C_spare1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_spare1", True))
        Me.C_spare1TextBox.Location = New System.Drawing.Point(530, 561)
        Me.C_spare1TextBox.MaxLength = 50
        Me.C_spare1TextBox.Name = "C_spare1TextBox"
        Me.C_spare1TextBox.ReadOnly = True
        Me.C_spare1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_spare1TextBox.TabIndex = 74
        Me.C_spare1TextBox.TabStop = False
        '
        'C_headivTextBox
        '
        Me.C_headivTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_headiv", True))
        Me.C_headivTextBox.Location = New System.Drawing.Point(779, 291)
        Me.C_headivTextBox.MaxLength = 20
        Me.C_headivTextBox.Name = "C_headivTextBox"
        Me.C_headivTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_headivTextBox.TabIndex = 73
        '
        'C_headsoTextBox
        '
        Me.C_headsoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_headso", True))
        Me.C_headsoTextBox.Location = New System.Drawing.Point(619, 314)
        Me.C_headsoTextBox.MaxLength = 20
        Me.C_headsoTextBox.Name = "C_headsoTextBox"
        Me.C_headsoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_headsoTextBox.TabIndex = 72
        '
        'C_headwoTextBox
        '
        Me.C_headwoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_headwo", True))
        Me.C_headwoTextBox.Location = New System.Drawing.Point(619, 291)
        Me.C_headwoTextBox.MaxLength = 20
        Me.C_headwoTextBox.Name = "C_headwoTextBox"
        Me.C_headwoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_headwoTextBox.TabIndex = 71
        '
        'C_shplabsizeTextBox
        '
        Me.C_shplabsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_shplabsize", True))
        Me.C_shplabsizeTextBox.Location = New System.Drawing.Point(553, 561)
        Me.C_shplabsizeTextBox.MaxLength = 5
        Me.C_shplabsizeTextBox.Name = "C_shplabsizeTextBox"
        Me.C_shplabsizeTextBox.ReadOnly = True
        Me.C_shplabsizeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_shplabsizeTextBox.TabIndex = 0
        Me.C_shplabsizeTextBox.TabStop = False
        '
        'C_chplabsizeTextBox
        '
        Me.C_chplabsizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_chplabsize", True))
        Me.C_chplabsizeTextBox.Location = New System.Drawing.Point(541, 561)
        Me.C_chplabsizeTextBox.MaxLength = 5
        Me.C_chplabsizeTextBox.Name = "C_chplabsizeTextBox"
        Me.C_chplabsizeTextBox.ReadOnly = True
        Me.C_chplabsizeTextBox.Size = New System.Drawing.Size(10, 20)
        Me.C_chplabsizeTextBox.TabIndex = 0
        Me.C_chplabsizeTextBox.TabStop = False
        '
        'C_lstclyearDateTimePicker
        '
        Me.C_lstclyearDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WarehouseBindingSource, "c_lstclyear", True))
        Me.C_lstclyearDateTimePicker.Location = New System.Drawing.Point(479, 52)
        Me.C_lstclyearDateTimePicker.Name = "C_lstclyearDateTimePicker"
        Me.C_lstclyearDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.C_lstclyearDateTimePicker.TabIndex = 2
        Me.C_lstclyearDateTimePicker.TabStop = False
        '
        'C_lstcldateDateTimePicker
        '
        Me.C_lstcldateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.WarehouseBindingSource, "c_lstcldate", True))
        Me.C_lstcldateDateTimePicker.Location = New System.Drawing.Point(479, 32)
        Me.C_lstcldateDateTimePicker.Name = "C_lstcldateDateTimePicker"
        Me.C_lstcldateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.C_lstcldateDateTimePicker.TabIndex = 1
        Me.C_lstcldateDateTimePicker.TabStop = False
        '
        'C_prtshiplabCheckBox
        '
        Me.C_prtshiplabCheckBox.AutoSize = True
        Me.C_prtshiplabCheckBox.Checked = True
        Me.C_prtshiplabCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_prtshiplabCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_prtshiplab", True))
        Me.C_prtshiplabCheckBox.Location = New System.Drawing.Point(394, 124)
        Me.C_prtshiplabCheckBox.Name = "C_prtshiplabCheckBox"
        Me.C_prtshiplabCheckBox.Size = New System.Drawing.Size(125, 17)
        Me.C_prtshiplabCheckBox.TabIndex = 35
        Me.C_prtshiplabCheckBox.Text = "Print Shipping Labels"
        Me.C_prtshiplabCheckBox.UseVisualStyleBackColor = True
        '
        'C_selnameTextBox
        '
        Me.C_selnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_selname", True))
        Me.C_selnameTextBox.Location = New System.Drawing.Point(793, 560)
        Me.C_selnameTextBox.MaxLength = 54
        Me.C_selnameTextBox.Name = "C_selnameTextBox"
        Me.C_selnameTextBox.ReadOnly = True
        Me.C_selnameTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_selnameTextBox.TabIndex = 0
        Me.C_selnameTextBox.TabStop = False
        '
        'C_sysidTextBox
        '
        Me.C_sysidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_sysid", True))
        Me.C_sysidTextBox.Location = New System.Drawing.Point(68, 45)
        Me.C_sysidTextBox.MaxLength = 3
        Me.C_sysidTextBox.Name = "C_sysidTextBox"
        Me.C_sysidTextBox.Size = New System.Drawing.Size(32, 20)
        Me.C_sysidTextBox.TabIndex = 0
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(131, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Warehouse Setup"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.WarehouseBindingSource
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
        Me.CmdSaveAll.ToolTipText = "Save all changes back to Data Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'C_dteaddedTextBox
        '
        Me.C_dteaddedTextBox.CausesValidation = False
        Me.C_dteaddedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_dteadded", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteaddedTextBox.Location = New System.Drawing.Point(240, 32)
        Me.C_dteaddedTextBox.MaxLength = 20
        Me.C_dteaddedTextBox.Name = "C_dteaddedTextBox"
        Me.C_dteaddedTextBox.ReadOnly = True
        Me.C_dteaddedTextBox.Size = New System.Drawing.Size(130, 20)
        Me.C_dteaddedTextBox.TabIndex = 0
        Me.C_dteaddedTextBox.TabStop = False
        '
        'C_dteupdatedTextBox
        '
        Me.C_dteupdatedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_dteupdated", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "MM/dd/yyyy hh:mm tt"))
        Me.C_dteupdatedTextBox.Location = New System.Drawing.Point(240, 52)
        Me.C_dteupdatedTextBox.MaxLength = 20
        Me.C_dteupdatedTextBox.Name = "C_dteupdatedTextBox"
        Me.C_dteupdatedTextBox.ReadOnly = True
        Me.C_dteupdatedTextBox.Size = New System.Drawing.Size(130, 20)
        Me.C_dteupdatedTextBox.TabIndex = 0
        Me.C_dteupdatedTextBox.TabStop = False
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(117, 86)
        Me.C_companyTextBox.MaxLength = 50
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.Size = New System.Drawing.Size(257, 20)
        Me.C_companyTextBox.TabIndex = 1
        '
        'C_addr1TextBox
        '
        Me.C_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr1", True))
        Me.C_addr1TextBox.Location = New System.Drawing.Point(117, 112)
        Me.C_addr1TextBox.MaxLength = 50
        Me.C_addr1TextBox.Name = "C_addr1TextBox"
        Me.C_addr1TextBox.Size = New System.Drawing.Size(257, 20)
        Me.C_addr1TextBox.TabIndex = 2
        '
        'C_addr2TextBox
        '
        Me.C_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr2", True))
        Me.C_addr2TextBox.Location = New System.Drawing.Point(117, 132)
        Me.C_addr2TextBox.MaxLength = 50
        Me.C_addr2TextBox.Name = "C_addr2TextBox"
        Me.C_addr2TextBox.Size = New System.Drawing.Size(257, 20)
        Me.C_addr2TextBox.TabIndex = 3
        '
        'C_addr3TextBox
        '
        Me.C_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr3", True))
        Me.C_addr3TextBox.Location = New System.Drawing.Point(117, 152)
        Me.C_addr3TextBox.MaxLength = 50
        Me.C_addr3TextBox.Name = "C_addr3TextBox"
        Me.C_addr3TextBox.Size = New System.Drawing.Size(257, 20)
        Me.C_addr3TextBox.TabIndex = 4
        '
        'C_addr4TextBox
        '
        Me.C_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_addr4", True))
        Me.C_addr4TextBox.Location = New System.Drawing.Point(117, 172)
        Me.C_addr4TextBox.MaxLength = 50
        Me.C_addr4TextBox.Name = "C_addr4TextBox"
        Me.C_addr4TextBox.Size = New System.Drawing.Size(257, 20)
        Me.C_addr4TextBox.TabIndex = 5
        '
        'C_locphoneTextBox
        '
        Me.C_locphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_locphone", True))
        Me.C_locphoneTextBox.Location = New System.Drawing.Point(117, 255)
        Me.C_locphoneTextBox.MaxLength = 20
        Me.C_locphoneTextBox.Name = "C_locphoneTextBox"
        Me.C_locphoneTextBox.Size = New System.Drawing.Size(135, 20)
        Me.C_locphoneTextBox.TabIndex = 8
        '
        'C_tolphoneTextBox
        '
        Me.C_tolphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_tolphone", True))
        Me.C_tolphoneTextBox.Location = New System.Drawing.Point(117, 276)
        Me.C_tolphoneTextBox.MaxLength = 20
        Me.C_tolphoneTextBox.Name = "C_tolphoneTextBox"
        Me.C_tolphoneTextBox.Size = New System.Drawing.Size(135, 20)
        Me.C_tolphoneTextBox.TabIndex = 9
        '
        'C_locfaxphoneTextBox
        '
        Me.C_locfaxphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_locfaxphone", True))
        Me.C_locfaxphoneTextBox.Location = New System.Drawing.Point(117, 297)
        Me.C_locfaxphoneTextBox.MaxLength = 20
        Me.C_locfaxphoneTextBox.Name = "C_locfaxphoneTextBox"
        Me.C_locfaxphoneTextBox.Size = New System.Drawing.Size(135, 20)
        Me.C_locfaxphoneTextBox.TabIndex = 10
        '
        'C_tolfaxphoneTextBox
        '
        Me.C_tolfaxphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_tolfaxphone", True))
        Me.C_tolfaxphoneTextBox.Location = New System.Drawing.Point(117, 318)
        Me.C_tolfaxphoneTextBox.MaxLength = 20
        Me.C_tolfaxphoneTextBox.Name = "C_tolfaxphoneTextBox"
        Me.C_tolfaxphoneTextBox.Size = New System.Drawing.Size(135, 20)
        Me.C_tolfaxphoneTextBox.TabIndex = 11
        '
        'C_wocounterTextBox
        '
        Me.C_wocounterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_wocounter", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_wocounterTextBox.Location = New System.Drawing.Point(126, 457)
        Me.C_wocounterTextBox.MaxLength = 8
        Me.C_wocounterTextBox.Name = "C_wocounterTextBox"
        Me.C_wocounterTextBox.Size = New System.Drawing.Size(74, 20)
        Me.C_wocounterTextBox.TabIndex = 21
        Me.C_wocounterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_wocounteraTextBox
        '
        Me.C_wocounteraTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_wocounteraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_wocountera", True))
        Me.C_wocounteraTextBox.Location = New System.Drawing.Point(209, 458)
        Me.C_wocounteraTextBox.MaxLength = 1
        Me.C_wocounteraTextBox.Name = "C_wocounteraTextBox"
        Me.C_wocounteraTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_wocounteraTextBox.TabIndex = 22
        '
        'C_pocounterTextBox
        '
        Me.C_pocounterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_pocounter", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_pocounterTextBox.Location = New System.Drawing.Point(126, 505)
        Me.C_pocounterTextBox.MaxLength = 8
        Me.C_pocounterTextBox.Name = "C_pocounterTextBox"
        Me.C_pocounterTextBox.Size = New System.Drawing.Size(74, 20)
        Me.C_pocounterTextBox.TabIndex = 25
        Me.C_pocounterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_pocounteraTextBox
        '
        Me.C_pocounteraTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_pocounteraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_pocountera", True))
        Me.C_pocounteraTextBox.Location = New System.Drawing.Point(209, 506)
        Me.C_pocounteraTextBox.MaxLength = 1
        Me.C_pocounteraTextBox.Name = "C_pocounteraTextBox"
        Me.C_pocounteraTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_pocounteraTextBox.TabIndex = 26
        '
        'C_chcounterTextBox
        '
        Me.C_chcounterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_chcounter", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_chcounterTextBox.Location = New System.Drawing.Point(126, 481)
        Me.C_chcounterTextBox.MaxLength = 8
        Me.C_chcounterTextBox.Name = "C_chcounterTextBox"
        Me.C_chcounterTextBox.Size = New System.Drawing.Size(74, 20)
        Me.C_chcounterTextBox.TabIndex = 23
        Me.C_chcounterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_chcounteraTextBox
        '
        Me.C_chcounteraTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_chcounteraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_chcountera", True))
        Me.C_chcounteraTextBox.Location = New System.Drawing.Point(209, 482)
        Me.C_chcounteraTextBox.MaxLength = 1
        Me.C_chcounteraTextBox.Name = "C_chcounteraTextBox"
        Me.C_chcounteraTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_chcounteraTextBox.TabIndex = 24
        '
        'C_ctcounterTextBox
        '
        Me.C_ctcounterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_ctcounter", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_ctcounterTextBox.Location = New System.Drawing.Point(126, 379)
        Me.C_ctcounterTextBox.MaxLength = 8
        Me.C_ctcounterTextBox.Name = "C_ctcounterTextBox"
        Me.C_ctcounterTextBox.Size = New System.Drawing.Size(74, 20)
        Me.C_ctcounterTextBox.TabIndex = 15
        Me.C_ctcounterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_ctcounteraTextBox
        '
        Me.C_ctcounteraTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_ctcounteraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_ctcountera", True))
        Me.C_ctcounteraTextBox.Location = New System.Drawing.Point(209, 379)
        Me.C_ctcounteraTextBox.MaxLength = 1
        Me.C_ctcounteraTextBox.Name = "C_ctcounteraTextBox"
        Me.C_ctcounteraTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_ctcounteraTextBox.TabIndex = 16
        '
        'C_shcounterTextBox
        '
        Me.C_shcounterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_shcounter", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_shcounterTextBox.Location = New System.Drawing.Point(126, 402)
        Me.C_shcounterTextBox.MaxLength = 8
        Me.C_shcounterTextBox.Name = "C_shcounterTextBox"
        Me.C_shcounterTextBox.Size = New System.Drawing.Size(74, 20)
        Me.C_shcounterTextBox.TabIndex = 17
        Me.C_shcounterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_shcounteraTextBox
        '
        Me.C_shcounteraTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_shcounteraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_shcountera", True))
        Me.C_shcounteraTextBox.Location = New System.Drawing.Point(209, 403)
        Me.C_shcounteraTextBox.MaxLength = 1
        Me.C_shcounteraTextBox.Name = "C_shcounteraTextBox"
        Me.C_shcounteraTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_shcounteraTextBox.TabIndex = 18
        '
        'C_vdcounterTextBox
        '
        Me.C_vdcounterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_vdcounter", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_vdcounterTextBox.Location = New System.Drawing.Point(126, 425)
        Me.C_vdcounterTextBox.MaxLength = 8
        Me.C_vdcounterTextBox.Name = "C_vdcounterTextBox"
        Me.C_vdcounterTextBox.Size = New System.Drawing.Size(74, 20)
        Me.C_vdcounterTextBox.TabIndex = 19
        Me.C_vdcounterTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_vdcounteraTextBox
        '
        Me.C_vdcounteraTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.C_vdcounteraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_vdcountera", True))
        Me.C_vdcounteraTextBox.Location = New System.Drawing.Point(209, 425)
        Me.C_vdcounteraTextBox.MaxLength = 1
        Me.C_vdcounteraTextBox.Name = "C_vdcounteraTextBox"
        Me.C_vdcounteraTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_vdcounteraTextBox.TabIndex = 20
        '
        'WarehouseTableAdapter
        '
        Me.WarehouseTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManager.LookUp1TableAdapter = Nothing
        Me.TableAdapterManager.LookUp2TableAdapter = Nothing
        Me.TableAdapterManager.MnuOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTableAdapter = Nothing
        Me.TableAdapterManager.SelOptionsTableAdapter = Nothing
        Me.TableAdapterManager.SysMiscTableAdapter = Nothing
        Me.TableAdapterManager.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'C_managerTextBox
        '
        Me.C_managerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_manager", True))
        Me.C_managerTextBox.Location = New System.Drawing.Point(117, 202)
        Me.C_managerTextBox.MaxLength = 50
        Me.C_managerTextBox.Name = "C_managerTextBox"
        Me.C_managerTextBox.Size = New System.Drawing.Size(257, 20)
        Me.C_managerTextBox.TabIndex = 6
        '
        'C_prtchoplabCheckBox
        '
        Me.C_prtchoplabCheckBox.AutoSize = True
        Me.C_prtchoplabCheckBox.Checked = True
        Me.C_prtchoplabCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_prtchoplabCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_prtchoplab", True))
        Me.C_prtchoplabCheckBox.Location = New System.Drawing.Point(394, 145)
        Me.C_prtchoplabCheckBox.Name = "C_prtchoplabCheckBox"
        Me.C_prtchoplabCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.C_prtchoplabCheckBox.TabIndex = 36
        Me.C_prtchoplabCheckBox.Text = "Print Chop Labels"
        Me.C_prtchoplabCheckBox.UseVisualStyleBackColor = True
        '
        'C_defrouteCheckBox
        '
        Me.C_defrouteCheckBox.AutoSize = True
        Me.C_defrouteCheckBox.Checked = True
        Me.C_defrouteCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_defrouteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_defroute", True))
        Me.C_defrouteCheckBox.Location = New System.Drawing.Point(394, 166)
        Me.C_defrouteCheckBox.Name = "C_defrouteCheckBox"
        Me.C_defrouteCheckBox.Size = New System.Drawing.Size(134, 17)
        Me.C_defrouteCheckBox.TabIndex = 37
        Me.C_defrouteCheckBox.Text = "Default Route to Blank"
        Me.C_defrouteCheckBox.UseVisualStyleBackColor = True
        '
        'C_sortlocCheckBox
        '
        Me.C_sortlocCheckBox.AutoSize = True
        Me.C_sortlocCheckBox.Checked = True
        Me.C_sortlocCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_sortlocCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_sortloc", True))
        Me.C_sortlocCheckBox.Location = New System.Drawing.Point(394, 187)
        Me.C_sortlocCheckBox.Name = "C_sortlocCheckBox"
        Me.C_sortlocCheckBox.Size = New System.Drawing.Size(116, 17)
        Me.C_sortlocCheckBox.TabIndex = 38
        Me.C_sortlocCheckBox.Text = "Sort By (Loc/Type)"
        Me.C_sortlocCheckBox.UseVisualStyleBackColor = True
        '
        'C_addcustCheckBox
        '
        Me.C_addcustCheckBox.AutoSize = True
        Me.C_addcustCheckBox.Checked = True
        Me.C_addcustCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_addcustCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_addcust", True))
        Me.C_addcustCheckBox.Location = New System.Drawing.Point(394, 288)
        Me.C_addcustCheckBox.Name = "C_addcustCheckBox"
        Me.C_addcustCheckBox.Size = New System.Drawing.Size(125, 17)
        Me.C_addcustCheckBox.TabIndex = 43
        Me.C_addcustCheckBox.Text = "Allow Add Customers"
        Me.C_addcustCheckBox.UseVisualStyleBackColor = True
        '
        'C_addvendCheckBox
        '
        Me.C_addvendCheckBox.AutoSize = True
        Me.C_addvendCheckBox.Checked = True
        Me.C_addvendCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_addvendCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_addvend", True))
        Me.C_addvendCheckBox.Location = New System.Drawing.Point(394, 308)
        Me.C_addvendCheckBox.Name = "C_addvendCheckBox"
        Me.C_addvendCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.C_addvendCheckBox.TabIndex = 44
        Me.C_addvendCheckBox.Text = "Allow Add Vendors"
        Me.C_addvendCheckBox.UseVisualStyleBackColor = True
        '
        'C_hotnotesCheckBox
        '
        Me.C_hotnotesCheckBox.AutoSize = True
        Me.C_hotnotesCheckBox.Checked = True
        Me.C_hotnotesCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_hotnotesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_hotnotes", True))
        Me.C_hotnotesCheckBox.Location = New System.Drawing.Point(394, 227)
        Me.C_hotnotesCheckBox.Name = "C_hotnotesCheckBox"
        Me.C_hotnotesCheckBox.Size = New System.Drawing.Size(107, 17)
        Me.C_hotnotesCheckBox.TabIndex = 40
        Me.C_hotnotesCheckBox.Text = "Prompt HotNotes"
        Me.C_hotnotesCheckBox.UseVisualStyleBackColor = True
        '
        'C_locfor5CheckBox
        '
        Me.C_locfor5CheckBox.AutoSize = True
        Me.C_locfor5CheckBox.Checked = True
        Me.C_locfor5CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_locfor5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_locfor5", True))
        Me.C_locfor5CheckBox.Location = New System.Drawing.Point(394, 207)
        Me.C_locfor5CheckBox.Name = "C_locfor5CheckBox"
        Me.C_locfor5CheckBox.Size = New System.Drawing.Size(120, 17)
        Me.C_locfor5CheckBox.TabIndex = 39
        Me.C_locfor5CheckBox.Text = "Location Force Five"
        Me.C_locfor5CheckBox.UseVisualStyleBackColor = True
        '
        'C_hidecardCheckBox
        '
        Me.C_hidecardCheckBox.AutoSize = True
        Me.C_hidecardCheckBox.Checked = True
        Me.C_hidecardCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_hidecardCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_hidecard", True))
        Me.C_hidecardCheckBox.Location = New System.Drawing.Point(394, 248)
        Me.C_hidecardCheckBox.Name = "C_hidecardCheckBox"
        Me.C_hidecardCheckBox.Size = New System.Drawing.Size(131, 17)
        Me.C_hidecardCheckBox.TabIndex = 41
        Me.C_hidecardCheckBox.Text = "Credit Card Encryption"
        Me.C_hidecardCheckBox.UseVisualStyleBackColor = True
        '
        'C_bestdiscCheckBox
        '
        Me.C_bestdiscCheckBox.AutoSize = True
        Me.C_bestdiscCheckBox.Checked = True
        Me.C_bestdiscCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_bestdiscCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_bestdisc", True))
        Me.C_bestdiscCheckBox.Location = New System.Drawing.Point(394, 268)
        Me.C_bestdiscCheckBox.Name = "C_bestdiscCheckBox"
        Me.C_bestdiscCheckBox.Size = New System.Drawing.Size(120, 17)
        Me.C_bestdiscCheckBox.TabIndex = 42
        Me.C_bestdiscCheckBox.Text = "Keep Best Discount"
        Me.C_bestdiscCheckBox.UseVisualStyleBackColor = True
        '
        'C_sttaxTextBox
        '
        Me.C_sttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_sttax", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_sttaxTextBox.Location = New System.Drawing.Point(316, 378)
        Me.C_sttaxTextBox.MaxLength = 8
        Me.C_sttaxTextBox.Name = "C_sttaxTextBox"
        Me.C_sttaxTextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_sttaxTextBox.TabIndex = 27
        Me.C_sttaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_cttaxTextBox
        '
        Me.C_cttaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_cttax", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_cttaxTextBox.Location = New System.Drawing.Point(316, 401)
        Me.C_cttaxTextBox.MaxLength = 8
        Me.C_cttaxTextBox.Name = "C_cttaxTextBox"
        Me.C_cttaxTextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_cttaxTextBox.TabIndex = 28
        Me.C_cttaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_cytaxTextBox
        '
        Me.C_cytaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_cytax", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N5"))
        Me.C_cytaxTextBox.Location = New System.Drawing.Point(316, 424)
        Me.C_cytaxTextBox.MaxLength = 8
        Me.C_cytaxTextBox.Name = "C_cytaxTextBox"
        Me.C_cytaxTextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_cytaxTextBox.TabIndex = 29
        Me.C_cytaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtprdTextBox
        '
        Me.C_curtprdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_curtprd", True))
        Me.C_curtprdTextBox.Location = New System.Drawing.Point(348, 448)
        Me.C_curtprdTextBox.MaxLength = 2
        Me.C_curtprdTextBox.Name = "C_curtprdTextBox"
        Me.C_curtprdTextBox.Size = New System.Drawing.Size(28, 20)
        Me.C_curtprdTextBox.TabIndex = 30
        Me.C_curtprdTextBox.TabStop = False
        '
        'C_wostyleComboBox
        '
        Me.C_wostyleComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.C_wostyleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_wostyle", True))
        Me.C_wostyleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.WarehouseBindingSource, "c_wostyle", True))
        Me.C_wostyleComboBox.DataSource = Me.SelOptionsSourceWO
        Me.C_wostyleComboBox.DisplayMember = "c_selname"
        Me.C_wostyleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_wostyleComboBox.FormattingEnabled = True
        Me.C_wostyleComboBox.Location = New System.Drawing.Point(463, 400)
        Me.C_wostyleComboBox.Name = "C_wostyleComboBox"
        Me.C_wostyleComboBox.Size = New System.Drawing.Size(85, 21)
        Me.C_wostyleComboBox.TabIndex = 50
        Me.C_wostyleComboBox.ValueMember = "c_selname"
        '
        'SelOptionsSourceWO
        '
        Me.SelOptionsSourceWO.DataMember = "SelOptions"
        Me.SelOptionsSourceWO.DataSource = Me.SystemDataSet
        Me.SelOptionsSourceWO.Filter = "c_active = True and c_typeid = '01' and c_level = '2'"
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'C_manemailTextBox
        '
        Me.C_manemailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_manemail", True))
        Me.C_manemailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_manemailTextBox.Location = New System.Drawing.Point(117, 223)
        Me.C_manemailTextBox.MaxLength = 100
        Me.C_manemailTextBox.Name = "C_manemailTextBox"
        Me.C_manemailTextBox.Size = New System.Drawing.Size(257, 20)
        Me.C_manemailTextBox.TabIndex = 7
        '
        'C_ivstyleComboBox
        '
        Me.C_ivstyleComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.C_ivstyleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_ivstyle", True))
        Me.C_ivstyleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.WarehouseBindingSource, "c_ivstyle", True))
        Me.C_ivstyleComboBox.DataSource = Me.SelOptionsSourceIV
        Me.C_ivstyleComboBox.DisplayMember = "c_selname"
        Me.C_ivstyleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_ivstyleComboBox.FormattingEnabled = True
        Me.C_ivstyleComboBox.Location = New System.Drawing.Point(463, 424)
        Me.C_ivstyleComboBox.Name = "C_ivstyleComboBox"
        Me.C_ivstyleComboBox.Size = New System.Drawing.Size(85, 21)
        Me.C_ivstyleComboBox.TabIndex = 54
        Me.C_ivstyleComboBox.ValueMember = "c_selname"
        '
        'SelOptionsSourceIV
        '
        Me.SelOptionsSourceIV.DataMember = "SelOptions"
        Me.SelOptionsSourceIV.DataSource = Me.SystemDataSet
        Me.SelOptionsSourceIV.Filter = "c_active = True and c_typeid = '01' and c_level = '2'"
        '
        'C_rtstyleComboBox
        '
        Me.C_rtstyleComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.C_rtstyleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_rtstyle", True))
        Me.C_rtstyleComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.WarehouseBindingSource, "c_rtstyle", True))
        Me.C_rtstyleComboBox.DataSource = Me.SelOptionsSourceRT
        Me.C_rtstyleComboBox.DisplayMember = "c_selname"
        Me.C_rtstyleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_rtstyleComboBox.FormattingEnabled = True
        Me.C_rtstyleComboBox.Location = New System.Drawing.Point(463, 448)
        Me.C_rtstyleComboBox.Name = "C_rtstyleComboBox"
        Me.C_rtstyleComboBox.Size = New System.Drawing.Size(85, 21)
        Me.C_rtstyleComboBox.TabIndex = 56
        Me.C_rtstyleComboBox.ValueMember = "c_selname"
        '
        'SelOptionsSourceRT
        '
        Me.SelOptionsSourceRT.DataMember = "SelOptions"
        Me.SelOptionsSourceRT.DataSource = Me.SystemDataSet
        Me.SelOptionsSourceRT.Filter = "c_active = True and c_typeid = '01' and c_level = '2'"
        '
        'C_wocopyTextBox
        '
        Me.C_wocopyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_wocopy", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_wocopyTextBox.Location = New System.Drawing.Point(554, 400)
        Me.C_wocopyTextBox.MaxLength = 3
        Me.C_wocopyTextBox.Name = "C_wocopyTextBox"
        Me.C_wocopyTextBox.Size = New System.Drawing.Size(29, 20)
        Me.C_wocopyTextBox.TabIndex = 51
        Me.C_wocopyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_ivcopyTextBox
        '
        Me.C_ivcopyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_ivcopy", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_ivcopyTextBox.Location = New System.Drawing.Point(554, 424)
        Me.C_ivcopyTextBox.MaxLength = 3
        Me.C_ivcopyTextBox.Name = "C_ivcopyTextBox"
        Me.C_ivcopyTextBox.Size = New System.Drawing.Size(29, 20)
        Me.C_ivcopyTextBox.TabIndex = 55
        Me.C_ivcopyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_rtcopyTextBox
        '
        Me.C_rtcopyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_rtcopy", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_rtcopyTextBox.Location = New System.Drawing.Point(842, 439)
        Me.C_rtcopyTextBox.MaxLength = 3
        Me.C_rtcopyTextBox.Name = "C_rtcopyTextBox"
        Me.C_rtcopyTextBox.Size = New System.Drawing.Size(35, 20)
        Me.C_rtcopyTextBox.TabIndex = 57
        Me.C_rtcopyTextBox.TabStop = False
        Me.C_rtcopyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_woextraCheckBox
        '
        Me.C_woextraCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_woextra", True))
        Me.C_woextraCheckBox.Location = New System.Drawing.Point(614, 399)
        Me.C_woextraCheckBox.Name = "C_woextraCheckBox"
        Me.C_woextraCheckBox.Size = New System.Drawing.Size(16, 24)
        Me.C_woextraCheckBox.TabIndex = 52
        Me.C_woextraCheckBox.TabStop = False
        Me.C_woextraCheckBox.UseVisualStyleBackColor = True
        '
        'C_wocopykitTextBox
        '
        Me.C_wocopykitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_wocopykit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_wocopykitTextBox.Location = New System.Drawing.Point(554, 490)
        Me.C_wocopykitTextBox.MaxLength = 3
        Me.C_wocopykitTextBox.Name = "C_wocopykitTextBox"
        Me.C_wocopykitTextBox.Size = New System.Drawing.Size(29, 20)
        Me.C_wocopykitTextBox.TabIndex = 58
        Me.C_wocopykitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_ivcopykitTextBox
        '
        Me.C_ivcopykitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_ivcopykit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_ivcopykitTextBox.Location = New System.Drawing.Point(554, 513)
        Me.C_ivcopykitTextBox.MaxLength = 3
        Me.C_ivcopykitTextBox.Name = "C_ivcopykitTextBox"
        Me.C_ivcopykitTextBox.Size = New System.Drawing.Size(29, 20)
        Me.C_ivcopykitTextBox.TabIndex = 60
        Me.C_ivcopykitTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_kitextraCheckBox
        '
        Me.C_kitextraCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_kitextra", True))
        Me.C_kitextraCheckBox.Location = New System.Drawing.Point(614, 488)
        Me.C_kitextraCheckBox.Name = "C_kitextraCheckBox"
        Me.C_kitextraCheckBox.Size = New System.Drawing.Size(16, 24)
        Me.C_kitextraCheckBox.TabIndex = 59
        Me.C_kitextraCheckBox.TabStop = False
        Me.C_kitextraCheckBox.UseVisualStyleBackColor = True
        '
        'C_msg01TextBox
        '
        Me.C_msg01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_msg01", True))
        Me.C_msg01TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_msg01TextBox.Location = New System.Drawing.Point(540, 131)
        Me.C_msg01TextBox.MaxLength = 65
        Me.C_msg01TextBox.Name = "C_msg01TextBox"
        Me.C_msg01TextBox.Size = New System.Drawing.Size(340, 20)
        Me.C_msg01TextBox.TabIndex = 65
        '
        'C_msg02TextBox
        '
        Me.C_msg02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_msg02", True))
        Me.C_msg02TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_msg02TextBox.Location = New System.Drawing.Point(540, 150)
        Me.C_msg02TextBox.MaxLength = 65
        Me.C_msg02TextBox.Name = "C_msg02TextBox"
        Me.C_msg02TextBox.Size = New System.Drawing.Size(340, 20)
        Me.C_msg02TextBox.TabIndex = 66
        '
        'C_msg03TextBox
        '
        Me.C_msg03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_msg03", True))
        Me.C_msg03TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_msg03TextBox.Location = New System.Drawing.Point(540, 169)
        Me.C_msg03TextBox.MaxLength = 65
        Me.C_msg03TextBox.Name = "C_msg03TextBox"
        Me.C_msg03TextBox.Size = New System.Drawing.Size(340, 20)
        Me.C_msg03TextBox.TabIndex = 67
        '
        'C_msg04TextBox
        '
        Me.C_msg04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_msg04", True))
        Me.C_msg04TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_msg04TextBox.Location = New System.Drawing.Point(540, 212)
        Me.C_msg04TextBox.MaxLength = 65
        Me.C_msg04TextBox.Name = "C_msg04TextBox"
        Me.C_msg04TextBox.Size = New System.Drawing.Size(340, 20)
        Me.C_msg04TextBox.TabIndex = 68
        '
        'C_msg05TextBox
        '
        Me.C_msg05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_msg05", True))
        Me.C_msg05TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_msg05TextBox.Location = New System.Drawing.Point(540, 232)
        Me.C_msg05TextBox.MaxLength = 65
        Me.C_msg05TextBox.Name = "C_msg05TextBox"
        Me.C_msg05TextBox.Size = New System.Drawing.Size(340, 20)
        Me.C_msg05TextBox.TabIndex = 69
        '
        'C_msg06TextBox
        '
        Me.C_msg06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_msg06", True))
        Me.C_msg06TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_msg06TextBox.Location = New System.Drawing.Point(540, 252)
        Me.C_msg06TextBox.MaxLength = 65
        Me.C_msg06TextBox.Name = "C_msg06TextBox"
        Me.C_msg06TextBox.Size = New System.Drawing.Size(340, 20)
        Me.C_msg06TextBox.TabIndex = 70
        '
        'C_countryComboBox
        '
        Me.C_countryComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.C_countryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_country", True))
        Me.C_countryComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.WarehouseBindingSource, "c_country", True))
        Me.C_countryComboBox.DataSource = Me.SelOptionsSourceCountry
        Me.C_countryComboBox.DisplayMember = "c_selname"
        Me.C_countryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.C_countryComboBox.FormattingEnabled = True
        Me.C_countryComboBox.Location = New System.Drawing.Point(247, 501)
        Me.C_countryComboBox.Name = "C_countryComboBox"
        Me.C_countryComboBox.Size = New System.Drawing.Size(121, 21)
        Me.C_countryComboBox.TabIndex = 31
        Me.C_countryComboBox.ValueMember = "c_selname"
        '
        'SelOptionsSourceCountry
        '
        Me.SelOptionsSourceCountry.DataMember = "SelOptions"
        Me.SelOptionsSourceCountry.DataSource = Me.SystemDataSet
        Me.SelOptionsSourceCountry.Filter = "c_active = True and c_typeid = '02' and c_level = '2'"
        '
        'C_chopmaxTextBox
        '
        Me.C_chopmaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_chopmax", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_chopmaxTextBox.Location = New System.Drawing.Point(652, 399)
        Me.C_chopmaxTextBox.MaxLength = 3
        Me.C_chopmaxTextBox.Name = "C_chopmaxTextBox"
        Me.C_chopmaxTextBox.Size = New System.Drawing.Size(29, 20)
        Me.C_chopmaxTextBox.TabIndex = 53
        Me.C_chopmaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_timeoutTextBox
        '
        Me.C_timeoutTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_timeout", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_timeoutTextBox.Location = New System.Drawing.Point(850, 418)
        Me.C_timeoutTextBox.MaxLength = 2
        Me.C_timeoutTextBox.Name = "C_timeoutTextBox"
        Me.C_timeoutTextBox.Size = New System.Drawing.Size(27, 20)
        Me.C_timeoutTextBox.TabIndex = 64
        Me.C_timeoutTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_upsnoTextBox
        '
        Me.C_upsnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_upsno", True))
        Me.C_upsnoTextBox.Location = New System.Drawing.Point(773, 560)
        Me.C_upsnoTextBox.MaxLength = 15
        Me.C_upsnoTextBox.Name = "C_upsnoTextBox"
        Me.C_upsnoTextBox.ReadOnly = True
        Me.C_upsnoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_upsnoTextBox.TabIndex = 3
        Me.C_upsnoTextBox.TabStop = False
        '
        'C_clbdefTextBox
        '
        Me.C_clbdefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_clbdef", True))
        Me.C_clbdefTextBox.Location = New System.Drawing.Point(818, 559)
        Me.C_clbdefTextBox.MaxLength = 25
        Me.C_clbdefTextBox.Name = "C_clbdefTextBox"
        Me.C_clbdefTextBox.ReadOnly = True
        Me.C_clbdefTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_clbdefTextBox.TabIndex = 5
        Me.C_clbdefTextBox.TabStop = False
        '
        'C_holdsysCheckBox
        '
        Me.C_holdsysCheckBox.Checked = True
        Me.C_holdsysCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_holdsysCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_holdsys", True))
        Me.C_holdsysCheckBox.Location = New System.Drawing.Point(394, 104)
        Me.C_holdsysCheckBox.Name = "C_holdsysCheckBox"
        Me.C_holdsysCheckBox.Size = New System.Drawing.Size(125, 17)
        Me.C_holdsysCheckBox.TabIndex = 32
        Me.C_holdsysCheckBox.Text = "General Ledger"
        Me.C_holdsysCheckBox.UseVisualStyleBackColor = True
        '
        'C_isthist1CheckBox
        '
        Me.C_isthist1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_isthist1", True))
        Me.C_isthist1CheckBox.Location = New System.Drawing.Point(735, 506)
        Me.C_isthist1CheckBox.Name = "C_isthist1CheckBox"
        Me.C_isthist1CheckBox.Size = New System.Drawing.Size(137, 17)
        Me.C_isthist1CheckBox.TabIndex = 9
        Me.C_isthist1CheckBox.TabStop = False
        Me.C_isthist1CheckBox.Text = "Remote Access Mode"
        Me.C_isthist1CheckBox.UseVisualStyleBackColor = True
        '
        'C_activeCheckBox
        '
        Me.C_activeCheckBox.Checked = True
        Me.C_activeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C_activeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.WarehouseBindingSource, "c_active", True))
        Me.C_activeCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_activeCheckBox.Location = New System.Drawing.Point(719, 51)
        Me.C_activeCheckBox.Name = "C_activeCheckBox"
        Me.C_activeCheckBox.Size = New System.Drawing.Size(156, 24)
        Me.C_activeCheckBox.TabIndex = 71
        Me.C_activeCheckBox.TabStop = False
        Me.C_activeCheckBox.Text = "Status - Active / Inactive"
        Me.C_activeCheckBox.UseVisualStyleBackColor = True
        '
        'C_prttimerTextBox
        '
        Me.C_prttimerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_prttimer", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.C_prttimerTextBox.Location = New System.Drawing.Point(831, 380)
        Me.C_prttimerTextBox.MaxLength = 2
        Me.C_prttimerTextBox.Name = "C_prttimerTextBox"
        Me.C_prttimerTextBox.Size = New System.Drawing.Size(27, 20)
        Me.C_prttimerTextBox.TabIndex = 63
        Me.C_prttimerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_arcodeTextBox
        '
        Me.C_arcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_arcode", True))
        Me.C_arcodeTextBox.Location = New System.Drawing.Point(847, 459)
        Me.C_arcodeTextBox.MaxLength = 4
        Me.C_arcodeTextBox.Name = "C_arcodeTextBox"
        Me.C_arcodeTextBox.ReadOnly = True
        Me.C_arcodeTextBox.Size = New System.Drawing.Size(30, 20)
        Me.C_arcodeTextBox.TabIndex = 0
        Me.C_arcodeTextBox.TabStop = False
        Me.C_arcodeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C_installidTextBox
        '
        Me.C_installidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_installid", True))
        Me.C_installidTextBox.Location = New System.Drawing.Point(848, 481)
        Me.C_installidTextBox.MaxLength = 3
        Me.C_installidTextBox.Name = "C_installidTextBox"
        Me.C_installidTextBox.ReadOnly = True
        Me.C_installidTextBox.Size = New System.Drawing.Size(29, 20)
        Me.C_installidTextBox.TabIndex = 205
        Me.C_installidTextBox.TabStop = False
        Me.C_installidTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChopSizeComboBox
        '
        Me.ChopSizeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChopSizeComboBox.Items.AddRange(New Object() {"4x2", "4x3", "1x2"})
        Me.ChopSizeComboBox.Location = New System.Drawing.Point(648, 448)
        Me.ChopSizeComboBox.Name = "ChopSizeComboBox"
        Me.ChopSizeComboBox.Size = New System.Drawing.Size(45, 21)
        Me.ChopSizeComboBox.TabIndex = 61
        '
        'ShipSizeComboBox
        '
        Me.ShipSizeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShipSizeComboBox.Items.AddRange(New Object() {"4x2", "4x3"})
        Me.ShipSizeComboBox.Location = New System.Drawing.Point(648, 470)
        Me.ShipSizeComboBox.Name = "ShipSizeComboBox"
        Me.ShipSizeComboBox.Size = New System.Drawing.Size(45, 21)
        Me.ShipSizeComboBox.TabIndex = 62
        '
        'm_LinkEditDefPOShipTo
        '
        Me.m_LinkEditDefPOShipTo.AutoSize = True
        Me.m_LinkEditDefPOShipTo.Location = New System.Drawing.Point(727, 95)
        Me.m_LinkEditDefPOShipTo.Name = "m_LinkEditDefPOShipTo"
        Me.m_LinkEditDefPOShipTo.Size = New System.Drawing.Size(137, 13)
        Me.m_LinkEditDefPOShipTo.TabIndex = 257
        Me.m_LinkEditDefPOShipTo.TabStop = True
        Me.m_LinkEditDefPOShipTo.Text = "Default PO ShipTo Address"
        '
        'Warehouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 611)
        Me.Controls.Add(Me.m_LinkEditDefPOShipTo)
        Me.Controls.Add(Label50)
        Me.Controls.Add(Label49)
        Me.Controls.Add(Label48)
        Me.Controls.Add(C_headcfLabel)
        Me.Controls.Add(Me.C_headcfTextBox)
        Me.Controls.Add(Me.C_spare8CheckBox)
        Me.Controls.Add(Me.C_spare7CheckBox)
        Me.Controls.Add(Me.C_spare6TextBox)
        Me.Controls.Add(Me.C_spare5TextBox)
        Me.Controls.Add(Me.C_spare4TextBox)
        Me.Controls.Add(Me.C_spare3TextBox)
        Me.Controls.Add(Me.C_spare2TextBox)
        Me.Controls.Add(Me.C_spare1TextBox)
        Me.Controls.Add(C_headivLabel)
        Me.Controls.Add(Me.C_headivTextBox)
        Me.Controls.Add(C_headsoLabel)
        Me.Controls.Add(Me.C_headsoTextBox)
        Me.Controls.Add(C_headwoLabel)
        Me.Controls.Add(Me.C_headwoTextBox)
        Me.Controls.Add(Me.C_shplabsizeTextBox)
        Me.Controls.Add(Me.C_chplabsizeTextBox)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Me.ShipSizeComboBox)
        Me.Controls.Add(Me.ChopSizeComboBox)
        Me.Controls.Add(Me.C_lstclyearDateTimePicker)
        Me.Controls.Add(Me.C_lstcldateDateTimePicker)
        Me.Controls.Add(Label46)
        Me.Controls.Add(Label45)
        Me.Controls.Add(Label43)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Label42)
        Me.Controls.Add(Me.C_installidTextBox)
        Me.Controls.Add(Label41)
        Me.Controls.Add(Label40)
        Me.Controls.Add(Label39)
        Me.Controls.Add(Label38)
        Me.Controls.Add(Label37)
        Me.Controls.Add(Me.C_arcodeTextBox)
        Me.Controls.Add(Me.C_prttimerTextBox)
        Me.Controls.Add(Me.C_activeCheckBox)
        Me.Controls.Add(Me.C_isthist1CheckBox)
        Me.Controls.Add(Me.C_holdsysCheckBox)
        Me.Controls.Add(Me.C_clbdefTextBox)
        Me.Controls.Add(Me.C_upsnoTextBox)
        Me.Controls.Add(Me.C_timeoutTextBox)
        Me.Controls.Add(Label36)
        Me.Controls.Add(Me.C_chopmaxTextBox)
        Me.Controls.Add(Me.C_countryComboBox)
        Me.Controls.Add(Label35)
        Me.Controls.Add(Label34)
        Me.Controls.Add(Label33)
        Me.Controls.Add(Me.C_msg06TextBox)
        Me.Controls.Add(Me.C_msg05TextBox)
        Me.Controls.Add(Me.C_msg04TextBox)
        Me.Controls.Add(Me.C_msg03TextBox)
        Me.Controls.Add(Me.C_msg02TextBox)
        Me.Controls.Add(Me.C_msg01TextBox)
        Me.Controls.Add(Label32)
        Me.Controls.Add(Me.C_kitextraCheckBox)
        Me.Controls.Add(Me.C_ivcopykitTextBox)
        Me.Controls.Add(Me.C_wocopykitTextBox)
        Me.Controls.Add(Label31)
        Me.Controls.Add(Label30)
        Me.Controls.Add(Label29)
        Me.Controls.Add(Me.C_woextraCheckBox)
        Me.Controls.Add(Me.C_rtcopyTextBox)
        Me.Controls.Add(Me.C_ivcopyTextBox)
        Me.Controls.Add(Me.C_wocopyTextBox)
        Me.Controls.Add(Label28)
        Me.Controls.Add(Label27)
        Me.Controls.Add(Label26)
        Me.Controls.Add(Me.C_rtstyleComboBox)
        Me.Controls.Add(Me.C_ivstyleComboBox)
        Me.Controls.Add(Me.C_manemailTextBox)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Label22)
        Me.Controls.Add(Me.C_wostyleComboBox)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Me.C_curtprdTextBox)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Me.C_cytaxTextBox)
        Me.Controls.Add(Me.C_cttaxTextBox)
        Me.Controls.Add(Me.C_sttaxTextBox)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.C_bestdiscCheckBox)
        Me.Controls.Add(Me.C_hidecardCheckBox)
        Me.Controls.Add(Me.C_locfor5CheckBox)
        Me.Controls.Add(Me.C_hotnotesCheckBox)
        Me.Controls.Add(Me.C_addvendCheckBox)
        Me.Controls.Add(Me.C_addcustCheckBox)
        Me.Controls.Add(Me.C_sortlocCheckBox)
        Me.Controls.Add(Me.C_defrouteCheckBox)
        Me.Controls.Add(Me.C_prtchoplabCheckBox)
        Me.Controls.Add(Me.C_managerTextBox)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.C_prtshiplabCheckBox)
        Me.Controls.Add(Me.C_selnameTextBox)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.C_vdcounteraTextBox)
        Me.Controls.Add(Me.C_vdcounterTextBox)
        Me.Controls.Add(Me.C_shcounteraTextBox)
        Me.Controls.Add(Me.C_shcounterTextBox)
        Me.Controls.Add(Me.C_ctcounteraTextBox)
        Me.Controls.Add(Me.C_ctcounterTextBox)
        Me.Controls.Add(Me.C_chcounteraTextBox)
        Me.Controls.Add(Me.C_chcounterTextBox)
        Me.Controls.Add(Me.C_pocounteraTextBox)
        Me.Controls.Add(Me.C_pocounterTextBox)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.C_wocounteraTextBox)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.C_wocounterTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.C_tolfaxphoneTextBox)
        Me.Controls.Add(Me.C_locfaxphoneTextBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.C_tolphoneTextBox)
        Me.Controls.Add(Me.C_locphoneTextBox)
        Me.Controls.Add(Me.C_addr4TextBox)
        Me.Controls.Add(Me.C_addr3TextBox)
        Me.Controls.Add(Me.C_addr2TextBox)
        Me.Controls.Add(Me.C_addr1TextBox)
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.C_sysidTextBox)
        Me.Controls.Add(Me.C_dteaddedTextBox)
        Me.Controls.Add(Me.C_dteupdatedTextBox)
        Me.Controls.Add(cLab1)
        Me.Controls.Add(cLab2)
        Me.Controls.Add(cLab3)
        Me.Controls.Add(cLab4)
        Me.Controls.Add(cLab5)
        Me.Controls.Add(cLab6)
        Me.Controls.Add(cLab7)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "Warehouse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Security"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.SelOptionsSourceWO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsSourceIV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsSourceRT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsSourceCountry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
