<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserDefaults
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
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserDefaults))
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
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.UsersTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.m_TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.m_CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.m_DefPrintersLink = New System.Windows.Forms.LinkLabel()
        Me.m_DefPrtGlobalLink = New System.Windows.Forms.LinkLabel()
        Me.m_CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.m_CheckBox21 = New System.Windows.Forms.CheckBox()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label7.Location = New System.Drawing.Point(49, 585)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(375, 4)
        Label7.TabIndex = 252
        '
        'Label6
        '
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label6.Location = New System.Drawing.Point(22, 27)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(485, 4)
        Label6.TabIndex = 251
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Location = New System.Drawing.Point(22, 552)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(485, 4)
        Label4.TabIndex = 253
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 6)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(157, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "User Code and Name"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 636)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(644, 25)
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
        Me.CmdSaveAll.Size = New System.Drawing.Size(58, 22)
        Me.CmdSaveAll.Text = "Apply"
        Me.CmdSaveAll.ToolTipText = "Save all changes back to Data Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.SystemDataSet
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.UsersTableAdapter = Me.UsersTableAdapter
        Me.TableAdapterManager.WarehouseTableAdapter = Nothing
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'm_CheckBox9
        '
        Me.m_CheckBox9.AutoSize = True
        Me.m_CheckBox9.Location = New System.Drawing.Point(29, 206)
        Me.m_CheckBox9.Name = "m_CheckBox9"
        Me.m_CheckBox9.Size = New System.Drawing.Size(564, 17)
        Me.m_CheckBox9.TabIndex = 50
        Me.m_CheckBox9.TabStop = False
        Me.m_CheckBox9.Text = "Default ""Is This Lost Sales"" Prompt to True during Order Entry, False will record" & _
    " lost sales Automatically by default.."
        Me.m_CheckBox9.UseVisualStyleBackColor = True
        '
        'm_CheckBox8
        '
        Me.m_CheckBox8.AutoSize = True
        Me.m_CheckBox8.Location = New System.Drawing.Point(29, 185)
        Me.m_CheckBox8.Name = "m_CheckBox8"
        Me.m_CheckBox8.Size = New System.Drawing.Size(528, 17)
        Me.m_CheckBox8.TabIndex = 49
        Me.m_CheckBox8.TabStop = False
        Me.m_CheckBox8.Text = "Default ""Sales Tax On"" to True when adding new Customer Accounts during Customer " & _
    "File Maintenance..."
        Me.m_CheckBox8.UseVisualStyleBackColor = True
        '
        'm_CheckBox7
        '
        Me.m_CheckBox7.AutoSize = True
        Me.m_CheckBox7.Location = New System.Drawing.Point(29, 165)
        Me.m_CheckBox7.Name = "m_CheckBox7"
        Me.m_CheckBox7.Size = New System.Drawing.Size(535, 17)
        Me.m_CheckBox7.TabIndex = 48
        Me.m_CheckBox7.TabStop = False
        Me.m_CheckBox7.Text = "Default ""Map Code"" from Zip Code when adding new ShipTo Accounts during Customer F" & _
    "ile Maintenance..."
        Me.m_CheckBox7.UseVisualStyleBackColor = True
        '
        'm_CheckBox6
        '
        Me.m_CheckBox6.AutoSize = True
        Me.m_CheckBox6.Location = New System.Drawing.Point(29, 145)
        Me.m_CheckBox6.Name = "m_CheckBox6"
        Me.m_CheckBox6.Size = New System.Drawing.Size(365, 17)
        Me.m_CheckBox6.TabIndex = 47
        Me.m_CheckBox6.TabStop = False
        Me.m_CheckBox6.Text = "Default ""Load Out (LO)"" to True during Posting Process of Order Entry..."
        Me.m_CheckBox6.UseVisualStyleBackColor = True
        '
        'm_CheckBox5
        '
        Me.m_CheckBox5.AutoSize = True
        Me.m_CheckBox5.Location = New System.Drawing.Point(29, 126)
        Me.m_CheckBox5.Name = "m_CheckBox5"
        Me.m_CheckBox5.Size = New System.Drawing.Size(363, 17)
        Me.m_CheckBox5.TabIndex = 46
        Me.m_CheckBox5.TabStop = False
        Me.m_CheckBox5.Text = "Default ""Post Payment"" to True during Posting Process of Order Entry..."
        Me.m_CheckBox5.UseVisualStyleBackColor = True
        '
        'm_CheckBox4
        '
        Me.m_CheckBox4.AutoSize = True
        Me.m_CheckBox4.Location = New System.Drawing.Point(29, 106)
        Me.m_CheckBox4.Name = "m_CheckBox4"
        Me.m_CheckBox4.Size = New System.Drawing.Size(336, 17)
        Me.m_CheckBox4.TabIndex = 45
        Me.m_CheckBox4.TabStop = False
        Me.m_CheckBox4.Text = "Default ""Print On"" to True during Posting Process of Order Entry..."
        Me.m_CheckBox4.UseVisualStyleBackColor = True
        '
        'm_CheckBox3
        '
        Me.m_CheckBox3.AutoSize = True
        Me.m_CheckBox3.Location = New System.Drawing.Point(29, 86)
        Me.m_CheckBox3.Name = "m_CheckBox3"
        Me.m_CheckBox3.Size = New System.Drawing.Size(455, 17)
        Me.m_CheckBox3.TabIndex = 44
        Me.m_CheckBox3.TabStop = False
        Me.m_CheckBox3.Text = "Default ""Confirm Date"" from Last Confirm Date during Confirmation Process of Order" & _
    " Entry..."
        Me.m_CheckBox3.UseVisualStyleBackColor = True
        '
        'm_CheckBox2
        '
        Me.m_CheckBox2.AutoSize = True
        Me.m_CheckBox2.Location = New System.Drawing.Point(29, 66)
        Me.m_CheckBox2.Name = "m_CheckBox2"
        Me.m_CheckBox2.Size = New System.Drawing.Size(436, 17)
        Me.m_CheckBox2.TabIndex = 43
        Me.m_CheckBox2.TabStop = False
        Me.m_CheckBox2.Text = "Default ""Payment Date"" from Last Posted Date during Posting Process of Order Entr" & _
    "y..."
        Me.m_CheckBox2.UseVisualStyleBackColor = True
        '
        'm_CheckBox1
        '
        Me.m_CheckBox1.AutoSize = True
        Me.m_CheckBox1.Location = New System.Drawing.Point(29, 45)
        Me.m_CheckBox1.Name = "m_CheckBox1"
        Me.m_CheckBox1.Size = New System.Drawing.Size(416, 17)
        Me.m_CheckBox1.TabIndex = 42
        Me.m_CheckBox1.TabStop = False
        Me.m_CheckBox1.Text = "Default ""Post Date"" from Last Posted Date during Posting Process of Order Entry..." & _
    ""
        Me.m_CheckBox1.UseVisualStyleBackColor = True
        '
        'm_TextBox49
        '
        Me.m_TextBox49.Location = New System.Drawing.Point(198, 562)
        Me.m_TextBox49.MaxLength = 1
        Me.m_TextBox49.Name = "m_TextBox49"
        Me.m_TextBox49.Size = New System.Drawing.Size(20, 20)
        Me.m_TextBox49.TabIndex = 51
        Me.m_TextBox49.TabStop = False
        Me.m_TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(46, 566)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Default Required Date... Add: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(221, 566)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(382, 13)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "days to Today's Date as default Required Date when adding new work orders..."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Firebrick
        Me.Label3.Location = New System.Drawing.Point(45, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(540, 13)
        Me.Label3.TabIndex = 255
        Me.Label3.Text = "This effects major programs like: (Customer, Inventory, Order Entry, Post Payment" & _
    "s, Apply Open Credits etc.. etc..)"
        '
        'm_CheckBox10
        '
        Me.m_CheckBox10.AutoSize = True
        Me.m_CheckBox10.Location = New System.Drawing.Point(29, 227)
        Me.m_CheckBox10.Name = "m_CheckBox10"
        Me.m_CheckBox10.Size = New System.Drawing.Size(513, 17)
        Me.m_CheckBox10.TabIndex = 254
        Me.m_CheckBox10.TabStop = False
        Me.m_CheckBox10.Text = "Default ""Prompt Confirm On Save All"" to True when selecting ""Save All"" during pro" & _
    "cesses listed below…" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.m_CheckBox10.UseVisualStyleBackColor = True
        '
        'm_CheckBox11
        '
        Me.m_CheckBox11.AutoSize = True
        Me.m_CheckBox11.Location = New System.Drawing.Point(29, 268)
        Me.m_CheckBox11.Name = "m_CheckBox11"
        Me.m_CheckBox11.Size = New System.Drawing.Size(561, 17)
        Me.m_CheckBox11.TabIndex = 256
        Me.m_CheckBox11.TabStop = False
        Me.m_CheckBox11.Text = "Default ""Post Into Payables"" to True during Purchase Order Posting process. (Normally thi" & _
    "s should be Set to True)"
        Me.m_CheckBox11.UseVisualStyleBackColor = True
        '
        'm_CheckBox12
        '
        Me.m_CheckBox12.AutoSize = True
        Me.m_CheckBox12.Location = New System.Drawing.Point(29, 289)
        Me.m_CheckBox12.Name = "m_CheckBox12"
        Me.m_CheckBox12.Size = New System.Drawing.Size(595, 17)
        Me.m_CheckBox12.TabIndex = 257
        Me.m_CheckBox12.TabStop = False
        Me.m_CheckBox12.Text = "Default Place ""On Order"" to True after Approved during Purchase Order Creation pr" & _
    "ocess. (Depends On User Privileges.)"
        Me.m_CheckBox12.UseVisualStyleBackColor = True
        '
        'm_CheckBox13
        '
        Me.m_CheckBox13.AutoSize = True
        Me.m_CheckBox13.Location = New System.Drawing.Point(29, 310)
        Me.m_CheckBox13.Name = "m_CheckBox13"
        Me.m_CheckBox13.Size = New System.Drawing.Size(582, 17)
        Me.m_CheckBox13.TabIndex = 258
        Me.m_CheckBox13.TabStop = False
        Me.m_CheckBox13.Text = "Default ""Print Oueue"" to True during Work Order Creation process of Order Entry. (Normally" & _
    " this shuold be Set to True)"
        Me.m_CheckBox13.UseVisualStyleBackColor = True
        '
        'm_DefPrintersLink
        '
        Me.m_DefPrintersLink.AutoSize = True
        Me.m_DefPrintersLink.Location = New System.Drawing.Point(446, 587)
        Me.m_DefPrintersLink.Name = "m_DefPrintersLink"
        Me.m_DefPrintersLink.Size = New System.Drawing.Size(146, 13)
        Me.m_DefPrintersLink.TabIndex = 259
        Me.m_DefPrintersLink.TabStop = True
        Me.m_DefPrintersLink.Text = "Setup Private Default Printers"
        '
        'm_DefPrtGlobalLink
        '
        Me.m_DefPrtGlobalLink.AutoSize = True
        Me.m_DefPrtGlobalLink.Location = New System.Drawing.Point(446, 606)
        Me.m_DefPrtGlobalLink.Name = "m_DefPrtGlobalLink"
        Me.m_DefPrtGlobalLink.Size = New System.Drawing.Size(143, 13)
        Me.m_DefPrtGlobalLink.TabIndex = 260
        Me.m_DefPrtGlobalLink.TabStop = True
        Me.m_DefPrtGlobalLink.Text = "Setup Global Default Printers"
        '
        'm_CheckBox14
        '
        Me.m_CheckBox14.AutoSize = True
        Me.m_CheckBox14.Location = New System.Drawing.Point(29, 331)
        Me.m_CheckBox14.Name = "m_CheckBox14"
        Me.m_CheckBox14.Size = New System.Drawing.Size(464, 17)
        Me.m_CheckBox14.TabIndex = 261
        Me.m_CheckBox14.TabStop = False
        Me.m_CheckBox14.Text = "Default Moulding Type Sale - (True = ""Chop"", False = ""Length"") during Line Item Ord" & _
    "er Entry."
        Me.m_CheckBox14.UseVisualStyleBackColor = True
        '
        'm_CheckBox15
        '
        Me.m_CheckBox15.AutoSize = True
        Me.m_CheckBox15.Location = New System.Drawing.Point(29, 352)
        Me.m_CheckBox15.Name = "m_CheckBox15"
        Me.m_CheckBox15.Size = New System.Drawing.Size(534, 17)
        Me.m_CheckBox15.TabIndex = 262
        Me.m_CheckBox15.TabStop = False
        Me.m_CheckBox15.Text = "Default Prompt Non-Stock Items during Order Entry (Normally this should be set to " & _
    "True, User may contiune)."
        Me.m_CheckBox15.UseVisualStyleBackColor = True
        '
        'm_CheckBox16
        '
        Me.m_CheckBox16.AutoSize = True
        Me.m_CheckBox16.Location = New System.Drawing.Point(29, 373)
        Me.m_CheckBox16.Name = "m_CheckBox16"
        Me.m_CheckBox16.Size = New System.Drawing.Size(521, 17)
        Me.m_CheckBox16.TabIndex = 263
        Me.m_CheckBox16.TabStop = False
        Me.m_CheckBox16.Text = "Default Prompt Item Hot Note during Order Entry (Normally this should be set to Tr" & _
    "ue, User may contiune)."
        Me.m_CheckBox16.UseVisualStyleBackColor = True
        '
        'm_CheckBox17
        '
        Me.m_CheckBox17.AutoSize = True
        Me.m_CheckBox17.Location = New System.Drawing.Point(29, 394)
        Me.m_CheckBox17.Name = "m_CheckBox17"
        Me.m_CheckBox17.Size = New System.Drawing.Size(585, 17)
        Me.m_CheckBox17.TabIndex = 264
        Me.m_CheckBox17.TabStop = False
        Me.m_CheckBox17.Text = "Default Sort Line Items By (As Entered) If Sort By Location is On from Warehouse. " & _
    "(This has No affect for Sort By Type)"
        Me.m_CheckBox17.UseVisualStyleBackColor = True
        '
        'm_CheckBox18
        '
        Me.m_CheckBox18.AutoSize = True
        Me.m_CheckBox18.Location = New System.Drawing.Point(29, 414)
        Me.m_CheckBox18.Name = "m_CheckBox18"
        Me.m_CheckBox18.Size = New System.Drawing.Size(501, 17)
        Me.m_CheckBox18.TabIndex = 265
        Me.m_CheckBox18.TabStop = False
        Me.m_CheckBox18.Text = "Default ""eMail Bcc On"" when sending eMail, send this User a Blind Copy (Normally this is " & _
    "set to True)"
        Me.m_CheckBox18.UseVisualStyleBackColor = True
        '
        'm_CheckBox19
        '
        Me.m_CheckBox19.AutoSize = True
        Me.m_CheckBox19.Location = New System.Drawing.Point(29, 434)
        Me.m_CheckBox19.Name = "m_CheckBox19"
        Me.m_CheckBox19.Size = New System.Drawing.Size(493, 17)
        Me.m_CheckBox19.TabIndex = 266
        Me.m_CheckBox19.TabStop = False
        Me.m_CheckBox19.Text = "Default Prompt ""Apply Open Credits"" during Posting Shipments process (Normally thi" & _
    "s is set to True)"
        Me.m_CheckBox19.UseVisualStyleBackColor = True
        '
        'm_CheckBox20
        '
        Me.m_CheckBox20.AutoSize = True
        Me.m_CheckBox20.Location = New System.Drawing.Point(29, 455)
        Me.m_CheckBox20.Name = "m_CheckBox20"
        Me.m_CheckBox20.Size = New System.Drawing.Size(517, 17)
        Me.m_CheckBox20.TabIndex = 267
        Me.m_CheckBox20.TabStop = False
        Me.m_CheckBox20.Text = "Default ""Include Posted Return Credits"" during Global eMail Invoice process (Normally this " & _
    "is set to True)"
        Me.m_CheckBox20.UseVisualStyleBackColor = True
        '
        'm_CheckBox21
        '
        Me.m_CheckBox21.AutoSize = True
        Me.m_CheckBox21.Location = New System.Drawing.Point(29, 474)
        Me.m_CheckBox21.Name = "m_CheckBox21"
        Me.m_CheckBox21.Size = New System.Drawing.Size(511, 17)
        Me.m_CheckBox21.TabIndex = 268
        Me.m_CheckBox21.TabStop = False
        Me.m_CheckBox21.Text = "Default ""Test For Outlook Installation"" during Global eMail Invoice process (Normally this" & _
    " is set to False)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.m_CheckBox21.UseVisualStyleBackColor = True
        '
        'UserDefaults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 661)
        Me.Controls.Add(Me.m_CheckBox21)
        Me.Controls.Add(Me.m_CheckBox20)
        Me.Controls.Add(Me.m_CheckBox19)
        Me.Controls.Add(Me.m_CheckBox18)
        Me.Controls.Add(Me.m_CheckBox17)
        Me.Controls.Add(Me.m_CheckBox16)
        Me.Controls.Add(Me.m_CheckBox15)
        Me.Controls.Add(Me.m_CheckBox14)
        Me.Controls.Add(Me.m_DefPrtGlobalLink)
        Me.Controls.Add(Me.m_DefPrintersLink)
        Me.Controls.Add(Me.m_CheckBox13)
        Me.Controls.Add(Me.m_CheckBox12)
        Me.Controls.Add(Me.m_CheckBox11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.m_CheckBox10)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_TextBox49)
        Me.Controls.Add(Me.m_CheckBox9)
        Me.Controls.Add(Me.m_CheckBox8)
        Me.Controls.Add(Me.m_CheckBox7)
        Me.Controls.Add(Me.m_CheckBox6)
        Me.Controls.Add(Me.m_CheckBox5)
        Me.Controls.Add(Me.m_CheckBox4)
        Me.Controls.Add(Me.m_CheckBox3)
        Me.Controls.Add(Me.m_CheckBox2)
        Me.Controls.Add(Me.m_CheckBox1)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "UserDefaults"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Security"
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
    Friend WithEvents CmdSaveAll As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents UsersBindingSource As BindingSource
    Friend WithEvents UsersTableAdapter As EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_CheckBox9 As CheckBox
    Friend WithEvents m_CheckBox8 As CheckBox
    Friend WithEvents m_CheckBox7 As CheckBox
    Friend WithEvents m_CheckBox6 As CheckBox
    Friend WithEvents m_CheckBox5 As CheckBox
    Friend WithEvents m_CheckBox4 As CheckBox
    Friend WithEvents m_CheckBox3 As CheckBox
    Friend WithEvents m_CheckBox2 As CheckBox
    Friend WithEvents m_CheckBox1 As CheckBox
    Friend WithEvents m_TextBox49 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents m_CheckBox10 As CheckBox
    Friend WithEvents m_CheckBox11 As CheckBox
    Friend WithEvents m_CheckBox12 As CheckBox
    Friend WithEvents m_CheckBox13 As CheckBox
    Friend WithEvents m_DefPrintersLink As LinkLabel
    Friend WithEvents m_DefPrtGlobalLink As LinkLabel
    Friend WithEvents m_CheckBox14 As CheckBox
    Friend WithEvents m_CheckBox15 As CheckBox
    Friend WithEvents m_CheckBox16 As CheckBox
    Friend WithEvents m_CheckBox17 As CheckBox
    Friend WithEvents m_CheckBox18 As CheckBox
    Friend WithEvents m_CheckBox19 As CheckBox
    Friend WithEvents m_CheckBox20 As CheckBox
    Friend WithEvents m_CheckBox21 As CheckBox
End Class
