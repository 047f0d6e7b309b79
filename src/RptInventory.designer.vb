<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptInventory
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
        Dim cLab6 As System.Windows.Forms.Label
        Dim Label164 As System.Windows.Forms.Label
        Dim Label163 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptInventory))
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.C_lstcldateTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_Warehouse = New System.Windows.Forms.TextBox()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_FilterActive = New System.Windows.Forms.CheckBox()
        Me.m_FilterStock = New System.Windows.Forms.CheckBox()
        Me.m_FilterDiscontinued = New System.Windows.Forms.CheckBox()
        Me.m_FilterTimeOn = New System.Windows.Forms.CheckBox()
        Me.m_FilterWebsite = New System.Windows.Forms.CheckBox()
        Me.m_VendNo = New System.Windows.Forms.TextBox()
        Me.m_Catalog1 = New System.Windows.Forms.TextBox()
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.m_catname2 = New System.Windows.Forms.TextBox()
        Me.m_catname1 = New System.Windows.Forms.TextBox()
        Me.m_Catalog2 = New System.Windows.Forms.TextBox()
        Me.m_Type2 = New System.Windows.Forms.TextBox()
        Me.m_Location = New System.Windows.Forms.TextBox()
        Me.m_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.m_FilterType = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.m_RadioSortVendor = New System.Windows.Forms.RadioButton()
        Me.m_RadioSortCatalog = New System.Windows.Forms.RadioButton()
        Me.m_LastXmonths = New System.Windows.Forms.TextBox()
        Me.m_FilterZero = New System.Windows.Forms.CheckBox()
        Me.m_ItemLabHeader = New System.Windows.Forms.Label()
        Me.GroupBoxYear = New System.Windows.Forms.GroupBox()
        Me.m_RadioYear2 = New System.Windows.Forms.RadioButton()
        Me.m_RadioYear1 = New System.Windows.Forms.RadioButton()
        Me.m_RadioYear3 = New System.Windows.Forms.RadioButton()
        cLab6 = New System.Windows.Forms.Label()
        Label164 = New System.Windows.Forms.Label()
        Label163 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxYear.SuspendLayout()
        Me.SuspendLayout()
        '
        'cLab6
        '
        cLab6.AutoSize = True
        cLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab6.Location = New System.Drawing.Point(5, 120)
        cLab6.Name = "cLab6"
        cLab6.Size = New System.Drawing.Size(73, 15)
        cLab6.TabIndex = 38
        cLab6.Text = "Warehouse:"
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.Location = New System.Drawing.Point(139, 81)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(27, 15)
        Label164.TabIndex = 75
        Label164.Text = "To:"
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.Location = New System.Drawing.Point(139, 59)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(44, 15)
        Label163.TabIndex = 74
        Label163.Text = "From:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(118, 121)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 13)
        Label2.TabIndex = 82
        Label2.Text = "(Blank for All)"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(23, 240)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(68, 15)
        Label3.TabIndex = 83
        Label3.Text = "Options..."
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(331, 143)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(69, 13)
        Label1.TabIndex = 88
        Label1.Text = "(Blank for All)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(23, 142)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(49, 15)
        Label4.TabIndex = 87
        Label4.Text = "Vendor:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(12, 54)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(68, 15)
        Label5.TabIndex = 89
        Label5.Text = "Periods..."
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(311, 191)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(69, 13)
        Label6.TabIndex = 92
        Label6.Text = "(Blank for All)"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(21, 164)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(52, 15)
        Label7.TabIndex = 91
        Label7.Text = "Catalog:"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label70.Location = New System.Drawing.Point(74, 210)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(32, 15)
        Label70.TabIndex = 113
        Label70.Text = "Sub:"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label71.Location = New System.Drawing.Point(73, 190)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(38, 15)
        Label71.TabIndex = 112
        Label71.Text = "Main:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(240, 263)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(45, 15)
        Label11.TabIndex = 117
        Label11.Text = "Type II:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(229, 239)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(57, 15)
        Label9.TabIndex = 116
        Label9.Text = "Location:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(182, 81)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(27, 13)
        Label8.TabIndex = 122
        Label8.Text = "Last"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(239, 80)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(42, 13)
        Label10.TabIndex = 123
        Label10.Text = "Months"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(319, 263)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(69, 13)
        Label12.TabIndex = 125
        Label12.Text = "(Blank for All)"
        '
        'Label13
        '
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label13.Location = New System.Drawing.Point(48, 447)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(350, 4)
        Label13.TabIndex = 252
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(24, 24)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(325, 4)
        Label19.TabIndex = 251
        '
        'Label14
        '
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label14.Location = New System.Drawing.Point(25, 184)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(350, 2)
        Label14.TabIndex = 254
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(41, 460)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(72, 17)
        Me.m_Working.TabIndex = 29
        Me.m_Working.Text = "Working..."
        '
        'CmdBuild
        '
        Me.CmdBuild.Location = New System.Drawing.Point(324, 456)
        Me.CmdBuild.Name = "CmdBuild"
        Me.CmdBuild.Size = New System.Drawing.Size(75, 23)
        Me.CmdBuild.TabIndex = 26
        Me.CmdBuild.Text = "Build"
        Me.CmdBuild.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(404, 484)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(8, 48)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(383, 62)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(19, 234)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(196, 205)
        '
        'GLsystemBindingSource
        '
        Me.GLsystemBindingSource.DataMember = "GLsystem"
        Me.GLsystemBindingSource.DataSource = Me.GeneralDataSet
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_lstcldateTextBox
        '
        Me.C_lstcldateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_lstcldate", True))
        Me.C_lstcldateTextBox.Location = New System.Drawing.Point(381, 3)
        Me.C_lstcldateTextBox.Name = "C_lstcldateTextBox"
        Me.C_lstcldateTextBox.ReadOnly = True
        Me.C_lstcldateTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_lstcldateTextBox.TabIndex = 1
        Me.C_lstcldateTextBox.TabStop = False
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
        'm_Warehouse
        '
        Me.m_Warehouse.CausesValidation = False
        Me.m_Warehouse.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Warehouse.Location = New System.Drawing.Point(81, 118)
        Me.m_Warehouse.MaxLength = 3
        Me.m_Warehouse.Name = "m_Warehouse"
        Me.m_Warehouse.Size = New System.Drawing.Size(35, 20)
        Me.m_Warehouse.TabIndex = 1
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
        'm_To_DateTimePicker
        '
        Me.m_To_DateTimePicker.CustomFormat = "MMMM"
        Me.m_To_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.m_To_DateTimePicker.Location = New System.Drawing.Point(309, 79)
        Me.m_To_DateTimePicker.Name = "m_To_DateTimePicker"
        Me.m_To_DateTimePicker.Size = New System.Drawing.Size(75, 20)
        Me.m_To_DateTimePicker.TabIndex = 77
        Me.m_To_DateTimePicker.TabStop = False
        '
        'm_From_DateTimePicker
        '
        Me.m_From_DateTimePicker.CustomFormat = "MMMM"
        Me.m_From_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.m_From_DateTimePicker.Location = New System.Drawing.Point(184, 55)
        Me.m_From_DateTimePicker.Name = "m_From_DateTimePicker"
        Me.m_From_DateTimePicker.Size = New System.Drawing.Size(75, 20)
        Me.m_From_DateTimePicker.TabIndex = 76
        Me.m_From_DateTimePicker.TabStop = False
        '
        'm_FilterActive
        '
        Me.m_FilterActive.AutoSize = True
        Me.m_FilterActive.Location = New System.Drawing.Point(33, 260)
        Me.m_FilterActive.Name = "m_FilterActive"
        Me.m_FilterActive.Size = New System.Drawing.Size(141, 17)
        Me.m_FilterActive.TabIndex = 78
        Me.m_FilterActive.TabStop = False
        Me.m_FilterActive.Text = "Active/Non-Active/Both"
        Me.m_FilterActive.ThreeState = True
        Me.m_FilterActive.UseVisualStyleBackColor = True
        '
        'm_FilterStock
        '
        Me.m_FilterStock.AutoSize = True
        Me.m_FilterStock.Location = New System.Drawing.Point(33, 282)
        Me.m_FilterStock.Name = "m_FilterStock"
        Me.m_FilterStock.Size = New System.Drawing.Size(137, 17)
        Me.m_FilterStock.TabIndex = 79
        Me.m_FilterStock.TabStop = False
        Me.m_FilterStock.Text = "Stock/Non-Stock/Both"
        Me.m_FilterStock.ThreeState = True
        Me.m_FilterStock.UseVisualStyleBackColor = True
        '
        'm_FilterDiscontinued
        '
        Me.m_FilterDiscontinued.AutoSize = True
        Me.m_FilterDiscontinued.Location = New System.Drawing.Point(33, 303)
        Me.m_FilterDiscontinued.Name = "m_FilterDiscontinued"
        Me.m_FilterDiscontinued.Size = New System.Drawing.Size(150, 17)
        Me.m_FilterDiscontinued.TabIndex = 80
        Me.m_FilterDiscontinued.TabStop = False
        Me.m_FilterDiscontinued.Text = "Active/Discontinued/Both"
        Me.m_FilterDiscontinued.ThreeState = True
        Me.m_FilterDiscontinued.UseVisualStyleBackColor = True
        '
        'm_FilterTimeOn
        '
        Me.m_FilterTimeOn.AutoSize = True
        Me.m_FilterTimeOn.Location = New System.Drawing.Point(15, 82)
        Me.m_FilterTimeOn.Name = "m_FilterTimeOn"
        Me.m_FilterTimeOn.Size = New System.Drawing.Size(123, 17)
        Me.m_FilterTimeOn.TabIndex = 81
        Me.m_FilterTimeOn.TabStop = False
        Me.m_FilterTimeOn.Text = "Time Frame Filter On"
        Me.m_FilterTimeOn.UseVisualStyleBackColor = True
        '
        'm_FilterWebsite
        '
        Me.m_FilterWebsite.AutoSize = True
        Me.m_FilterWebsite.Location = New System.Drawing.Point(33, 325)
        Me.m_FilterWebsite.Name = "m_FilterWebsite"
        Me.m_FilterWebsite.Size = New System.Drawing.Size(128, 17)
        Me.m_FilterWebsite.TabIndex = 85
        Me.m_FilterWebsite.TabStop = False
        Me.m_FilterWebsite.Text = "Website On/Off/Both"
        Me.m_FilterWebsite.ThreeState = True
        Me.m_FilterWebsite.UseVisualStyleBackColor = True
        '
        'm_VendNo
        '
        Me.m_VendNo.CausesValidation = False
        Me.m_VendNo.Location = New System.Drawing.Point(81, 140)
        Me.m_VendNo.MaxLength = 4
        Me.m_VendNo.Name = "m_VendNo"
        Me.m_VendNo.Size = New System.Drawing.Size(245, 20)
        Me.m_VendNo.TabIndex = 2
        '
        'm_Catalog1
        '
        Me.m_Catalog1.CausesValidation = False
        Me.m_Catalog1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Catalog1.Location = New System.Drawing.Point(114, 189)
        Me.m_Catalog1.MaxLength = 6
        Me.m_Catalog1.Name = "m_Catalog1"
        Me.m_Catalog1.Size = New System.Drawing.Size(33, 20)
        Me.m_Catalog1.TabIndex = 3
        '
        'GLsystemTableAdapter
        '
        Me.GLsystemTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AccountsTableAdapter = Nothing
        Me.TableAdapterManager1.apDetailsTableAdapter = Nothing
        Me.TableAdapterManager1.apDistributionTableAdapter = Nothing
        Me.TableAdapterManager1.apMasterTableAdapter = Nothing
        Me.TableAdapterManager1.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManager1.apRegisterTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BusStatusTableAdapter = Nothing
        Me.TableAdapterManager1.GLsystemTableAdapter = Me.GLsystemTableAdapter
        Me.TableAdapterManager1.JournalTableAdapter = Nothing
        Me.TableAdapterManager1.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManager1.RegisterTempTableAdapter = Nothing
        Me.TableAdapterManager1.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSource.Filter = "c_active = True and c_typeid = '04' and c_level = '2'"
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'm_catname2
        '
        Me.m_catname2.Location = New System.Drawing.Point(148, 210)
        Me.m_catname2.MaxLength = 20
        Me.m_catname2.Name = "m_catname2"
        Me.m_catname2.ReadOnly = True
        Me.m_catname2.Size = New System.Drawing.Size(160, 20)
        Me.m_catname2.TabIndex = 109
        Me.m_catname2.TabStop = False
        '
        'm_catname1
        '
        Me.m_catname1.Location = New System.Drawing.Point(148, 188)
        Me.m_catname1.MaxLength = 20
        Me.m_catname1.Name = "m_catname1"
        Me.m_catname1.ReadOnly = True
        Me.m_catname1.Size = New System.Drawing.Size(160, 20)
        Me.m_catname1.TabIndex = 108
        Me.m_catname1.TabStop = False
        '
        'm_Catalog2
        '
        Me.m_Catalog2.Location = New System.Drawing.Point(114, 210)
        Me.m_Catalog2.MaxLength = 3
        Me.m_Catalog2.Name = "m_Catalog2"
        Me.m_Catalog2.ReadOnly = True
        Me.m_Catalog2.Size = New System.Drawing.Size(33, 20)
        Me.m_Catalog2.TabIndex = 111
        Me.m_Catalog2.TabStop = False
        '
        'm_Type2
        '
        Me.m_Type2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Type2.Location = New System.Drawing.Point(288, 260)
        Me.m_Type2.MaxLength = 2
        Me.m_Type2.Name = "m_Type2"
        Me.m_Type2.Size = New System.Drawing.Size(25, 20)
        Me.m_Type2.TabIndex = 5
        '
        'm_Location
        '
        Me.m_Location.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Location.Location = New System.Drawing.Point(288, 237)
        Me.m_Location.MaxLength = 5
        Me.m_Location.Name = "m_Location"
        Me.m_Location.Size = New System.Drawing.Size(50, 20)
        Me.m_Location.TabIndex = 4
        '
        'm_typeComboBox
        '
        Me.m_typeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.m_typeComboBox.DataSource = Me.SelOptionsBindingSource
        Me.m_typeComboBox.DisplayMember = "c_selname"
        Me.m_typeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_typeComboBox.FormattingEnabled = True
        Me.m_typeComboBox.Location = New System.Drawing.Point(47, 387)
        Me.m_typeComboBox.Name = "m_typeComboBox"
        Me.m_typeComboBox.Size = New System.Drawing.Size(121, 21)
        Me.m_typeComboBox.TabIndex = 118
        Me.m_typeComboBox.ValueMember = "c_selname"
        '
        'm_FilterType
        '
        Me.m_FilterType.AutoSize = True
        Me.m_FilterType.Location = New System.Drawing.Point(33, 367)
        Me.m_FilterType.Name = "m_FilterType"
        Me.m_FilterType.Size = New System.Drawing.Size(75, 17)
        Me.m_FilterType.TabIndex = 119
        Me.m_FilterType.TabStop = False
        Me.m_FilterType.Text = "Filter Type"
        Me.m_FilterType.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.m_RadioSortVendor)
        Me.GroupBox2.Controls.Add(Me.m_RadioSortCatalog)
        Me.GroupBox2.Location = New System.Drawing.Point(220, 286)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(87, 67)
        Me.GroupBox2.TabIndex = 120
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sub Total By"
        '
        'm_RadioSortVendor
        '
        Me.m_RadioSortVendor.AutoSize = True
        Me.m_RadioSortVendor.Location = New System.Drawing.Point(12, 41)
        Me.m_RadioSortVendor.Name = "m_RadioSortVendor"
        Me.m_RadioSortVendor.Size = New System.Drawing.Size(59, 17)
        Me.m_RadioSortVendor.TabIndex = 1
        Me.m_RadioSortVendor.TabStop = True
        Me.m_RadioSortVendor.Text = "Vendor"
        Me.m_RadioSortVendor.UseVisualStyleBackColor = True
        '
        'm_RadioSortCatalog
        '
        Me.m_RadioSortCatalog.AutoSize = True
        Me.m_RadioSortCatalog.Location = New System.Drawing.Point(13, 18)
        Me.m_RadioSortCatalog.Name = "m_RadioSortCatalog"
        Me.m_RadioSortCatalog.Size = New System.Drawing.Size(61, 17)
        Me.m_RadioSortCatalog.TabIndex = 0
        Me.m_RadioSortCatalog.TabStop = True
        Me.m_RadioSortCatalog.Text = "Catalog"
        Me.m_RadioSortCatalog.UseVisualStyleBackColor = True
        '
        'm_LastXmonths
        '
        Me.m_LastXmonths.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_LastXmonths.Location = New System.Drawing.Point(211, 76)
        Me.m_LastXmonths.MaxLength = 2
        Me.m_LastXmonths.Name = "m_LastXmonths"
        Me.m_LastXmonths.Size = New System.Drawing.Size(25, 20)
        Me.m_LastXmonths.TabIndex = 0
        Me.m_LastXmonths.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_FilterZero
        '
        Me.m_FilterZero.AutoSize = True
        Me.m_FilterZero.Location = New System.Drawing.Point(33, 345)
        Me.m_FilterZero.Name = "m_FilterZero"
        Me.m_FilterZero.Size = New System.Drawing.Size(144, 17)
        Me.m_FilterZero.TabIndex = 124
        Me.m_FilterZero.TabStop = False
        Me.m_FilterZero.Text = "Include Zero Value Items"
        Me.m_FilterZero.UseVisualStyleBackColor = True
        '
        'm_ItemLabHeader
        '
        Me.m_ItemLabHeader.AutoSize = True
        Me.m_ItemLabHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ItemLabHeader.Location = New System.Drawing.Point(301, 391)
        Me.m_ItemLabHeader.Name = "m_ItemLabHeader"
        Me.m_ItemLabHeader.Size = New System.Drawing.Size(96, 52)
        Me.m_ItemLabHeader.TabIndex = 126
        Me.m_ItemLabHeader.Text = "Item Label Size:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avery 8167" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1/2 x 1-3/4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4-Wide, 80-Sheet  "
        '
        'GroupBoxYear
        '
        Me.GroupBoxYear.Controls.Add(Me.m_RadioYear3)
        Me.GroupBoxYear.Controls.Add(Me.m_RadioYear2)
        Me.GroupBoxYear.Controls.Add(Me.m_RadioYear1)
        Me.GroupBoxYear.Location = New System.Drawing.Point(312, 286)
        Me.GroupBoxYear.Name = "GroupBoxYear"
        Me.GroupBoxYear.Size = New System.Drawing.Size(87, 84)
        Me.GroupBoxYear.TabIndex = 255
        Me.GroupBoxYear.TabStop = False
        Me.GroupBoxYear.Text = "Year"
        '
        'm_RadioYear2
        '
        Me.m_RadioYear2.AutoSize = True
        Me.m_RadioYear2.Location = New System.Drawing.Point(12, 40)
        Me.m_RadioYear2.Name = "m_RadioYear2"
        Me.m_RadioYear2.Size = New System.Drawing.Size(45, 17)
        Me.m_RadioYear2.TabIndex = 1
        Me.m_RadioYear2.Text = "Last"
        Me.m_RadioYear2.UseVisualStyleBackColor = True
        '
        'm_RadioYear1
        '
        Me.m_RadioYear1.AutoSize = True
        Me.m_RadioYear1.Location = New System.Drawing.Point(12, 18)
        Me.m_RadioYear1.Name = "m_RadioYear1"
        Me.m_RadioYear1.Size = New System.Drawing.Size(59, 17)
        Me.m_RadioYear1.TabIndex = 0
        Me.m_RadioYear1.Text = "Current"
        Me.m_RadioYear1.UseVisualStyleBackColor = True
        '
        'm_RadioYear3
        '
        Me.m_RadioYear3.AutoSize = True
        Me.m_RadioYear3.Location = New System.Drawing.Point(12, 61)
        Me.m_RadioYear3.Name = "m_RadioYear3"
        Me.m_RadioYear3.Size = New System.Drawing.Size(66, 17)
        Me.m_RadioYear3.TabIndex = 2
        Me.m_RadioYear3.Text = "Previous"
        Me.m_RadioYear3.UseVisualStyleBackColor = True
        '
        'RptInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 484)
        Me.Controls.Add(Me.GroupBoxYear)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.m_ItemLabHeader)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.m_FilterZero)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.m_LastXmonths)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.m_FilterType)
        Me.Controls.Add(Me.m_typeComboBox)
        Me.Controls.Add(Me.m_Type2)
        Me.Controls.Add(Me.m_Location)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.m_catname2)
        Me.Controls.Add(Me.m_catname1)
        Me.Controls.Add(Me.m_Catalog2)
        Me.Controls.Add(Label70)
        Me.Controls.Add(Label71)
        Me.Controls.Add(Me.C_lstcldateTextBox)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_Catalog1)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_VendNo)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_FilterWebsite)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_FilterTimeOn)
        Me.Controls.Add(Me.m_FilterDiscontinued)
        Me.Controls.Add(Me.m_FilterStock)
        Me.Controls.Add(Me.m_FilterActive)
        Me.Controls.Add(Me.m_To_DateTimePicker)
        Me.Controls.Add(Me.m_From_DateTimePicker)
        Me.Controls.Add(Label164)
        Me.Controls.Add(Label163)
        Me.Controls.Add(Me.m_Warehouse)
        Me.Controls.Add(cLab6)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.CmdBuild)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(420, 520)
        Me.MinimumSize = New System.Drawing.Size(420, 520)
        Me.Name = "RptInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBoxYear.ResumeLayout(False)
        Me.GroupBoxYear.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents CmdBuild As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_Warehouse As System.Windows.Forms.TextBox
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_To_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_From_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_FilterActive As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterStock As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterDiscontinued As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterTimeOn As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterWebsite As System.Windows.Forms.CheckBox
    Friend WithEvents C_lstcldateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_VendNo As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents m_Catalog1 As System.Windows.Forms.TextBox
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents GLsystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLsystemTableAdapter As EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManager1 As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents m_catname2 As System.Windows.Forms.TextBox
    Friend WithEvents m_catname1 As System.Windows.Forms.TextBox
    Friend WithEvents m_Catalog2 As System.Windows.Forms.TextBox
    Friend WithEvents m_Type2 As System.Windows.Forms.TextBox
    Friend WithEvents m_Location As System.Windows.Forms.TextBox
    Friend WithEvents m_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents m_FilterType As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents m_RadioSortVendor As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioSortCatalog As System.Windows.Forms.RadioButton
    Friend WithEvents m_LastXmonths As System.Windows.Forms.TextBox
    Friend WithEvents m_FilterZero As System.Windows.Forms.CheckBox
    Friend WithEvents m_ItemLabHeader As System.Windows.Forms.Label
    Friend WithEvents GroupBoxYear As System.Windows.Forms.GroupBox
    Friend WithEvents m_RadioYear3 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioYear2 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioYear1 As System.Windows.Forms.RadioButton
End Class
