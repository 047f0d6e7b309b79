<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptArMast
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
        Dim Label164 As System.Windows.Forms.Label
        Dim Label163 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim cLab6 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptArMast))
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_lstcldateTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_Warehouse = New System.Windows.Forms.TextBox()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_FilterOpenCredits = New System.Windows.Forms.CheckBox()
        Me.m_FilterCrdCard = New System.Windows.Forms.CheckBox()
        Me.m_FilterNoMatch = New System.Windows.Forms.CheckBox()
        Me.m_FilterTimeOn = New System.Windows.Forms.CheckBox()
        Me.m_FilterBill = New System.Windows.Forms.CheckBox()
        Me.m_FilterPayments = New System.Windows.Forms.CheckBox()
        Me.m_Territory = New System.Windows.Forms.TextBox()
        Me.m_CustNo = New System.Windows.Forms.TextBox()
        Me.m_RadioDaysAll = New System.Windows.Forms.RadioButton()
        Me.m_RadioDays30 = New System.Windows.Forms.RadioButton()
        Me.m_RadioDays60 = New System.Windows.Forms.RadioButton()
        Me.m_RadioDays90 = New System.Windows.Forms.RadioButton()
        Me.m_Payment_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.m_RadioSortName = New System.Windows.Forms.RadioButton()
        Me.m_RadioSortNo = New System.Windows.Forms.RadioButton()
        Me.m_FilterOnlyCrdCard = New System.Windows.Forms.CheckBox()
        Me.m_FilterSubUserID = New System.Windows.Forms.CheckBox()
        Me.m_FilterAutoCrdCard = New System.Windows.Forms.CheckBox()
        Me.m_FilterExldEmail = New System.Windows.Forms.CheckBox()
        Me.m_FilterOnlyFee = New System.Windows.Forms.CheckBox()
        Label7 = New System.Windows.Forms.Label()
        Label164 = New System.Windows.Forms.Label()
        Label163 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        cLab6 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(46, 164)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(53, 15)
        Label7.TabIndex = 91
        Label7.Text = "Cust No:"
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
        Label2.Location = New System.Drawing.Point(139, 121)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 13)
        Label2.TabIndex = 82
        Label2.Text = "(Blank for All)"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(23, 201)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(68, 15)
        Label3.TabIndex = 83
        Label3.Text = "Options..."
        '
        'cLab6
        '
        cLab6.AutoSize = True
        cLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab6.Location = New System.Drawing.Point(26, 120)
        cLab6.Name = "cLab6"
        cLab6.Size = New System.Drawing.Size(73, 15)
        cLab6.TabIndex = 38
        cLab6.Text = "Warehouse:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(139, 143)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(69, 13)
        Label1.TabIndex = 88
        Label1.Text = "(Blank for All)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(46, 142)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(54, 15)
        Label4.TabIndex = 87
        Label4.Text = "Territory:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(12, 54)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(81, 15)
        Label5.TabIndex = 89
        Label5.Text = "Post Date..."
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(161, 165)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(69, 13)
        Label6.TabIndex = 92
        Label6.Text = "(Blank for All)"
        '
        'Label8
        '
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label8.Location = New System.Drawing.Point(47, 446)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(350, 4)
        Label8.TabIndex = 252
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(23, 24)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(325, 4)
        Label19.TabIndex = 251
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(58, 460)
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
        Me.RectangleShape1.Location = New System.Drawing.Point(19, 196)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(254, 246)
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
        Me.m_Warehouse.Location = New System.Drawing.Point(102, 118)
        Me.m_Warehouse.MaxLength = 3
        Me.m_Warehouse.Name = "m_Warehouse"
        Me.m_Warehouse.Size = New System.Drawing.Size(35, 20)
        Me.m_Warehouse.TabIndex = 0
        Me.m_Warehouse.TabStop = False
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
        Me.m_To_DateTimePicker.Location = New System.Drawing.Point(184, 79)
        Me.m_To_DateTimePicker.Name = "m_To_DateTimePicker"
        Me.m_To_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_To_DateTimePicker.TabIndex = 77
        Me.m_To_DateTimePicker.TabStop = False
        '
        'm_From_DateTimePicker
        '
        Me.m_From_DateTimePicker.Location = New System.Drawing.Point(184, 55)
        Me.m_From_DateTimePicker.Name = "m_From_DateTimePicker"
        Me.m_From_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_From_DateTimePicker.TabIndex = 76
        Me.m_From_DateTimePicker.TabStop = False
        '
        'm_FilterOpenCredits
        '
        Me.m_FilterOpenCredits.AutoSize = True
        Me.m_FilterOpenCredits.Location = New System.Drawing.Point(33, 221)
        Me.m_FilterOpenCredits.Name = "m_FilterOpenCredits"
        Me.m_FilterOpenCredits.Size = New System.Drawing.Size(125, 17)
        Me.m_FilterOpenCredits.TabIndex = 78
        Me.m_FilterOpenCredits.TabStop = False
        Me.m_FilterOpenCredits.Text = "Include Open Credits"
        Me.m_FilterOpenCredits.UseVisualStyleBackColor = True
        '
        'm_FilterCrdCard
        '
        Me.m_FilterCrdCard.AutoSize = True
        Me.m_FilterCrdCard.Location = New System.Drawing.Point(33, 243)
        Me.m_FilterCrdCard.Name = "m_FilterCrdCard"
        Me.m_FilterCrdCard.Size = New System.Drawing.Size(148, 17)
        Me.m_FilterCrdCard.TabIndex = 79
        Me.m_FilterCrdCard.TabStop = False
        Me.m_FilterCrdCard.Text = "Include Credit Card Terms"
        Me.m_FilterCrdCard.UseVisualStyleBackColor = True
        '
        'm_FilterNoMatch
        '
        Me.m_FilterNoMatch.AutoSize = True
        Me.m_FilterNoMatch.Location = New System.Drawing.Point(33, 283)
        Me.m_FilterNoMatch.Name = "m_FilterNoMatch"
        Me.m_FilterNoMatch.Size = New System.Drawing.Size(114, 17)
        Me.m_FilterNoMatch.TabIndex = 80
        Me.m_FilterNoMatch.TabStop = False
        Me.m_FilterNoMatch.Text = "Exclude No-Match"
        Me.m_FilterNoMatch.UseVisualStyleBackColor = True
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
        'm_FilterBill
        '
        Me.m_FilterBill.AutoSize = True
        Me.m_FilterBill.Location = New System.Drawing.Point(33, 347)
        Me.m_FilterBill.Name = "m_FilterBill"
        Me.m_FilterBill.Size = New System.Drawing.Size(166, 17)
        Me.m_FilterBill.TabIndex = 84
        Me.m_FilterBill.TabStop = False
        Me.m_FilterBill.Text = "Consider Bill Statement Terms"
        Me.m_FilterBill.UseVisualStyleBackColor = True
        '
        'm_FilterPayments
        '
        Me.m_FilterPayments.AutoSize = True
        Me.m_FilterPayments.Location = New System.Drawing.Point(33, 303)
        Me.m_FilterPayments.Name = "m_FilterPayments"
        Me.m_FilterPayments.Size = New System.Drawing.Size(152, 17)
        Me.m_FilterPayments.TabIndex = 85
        Me.m_FilterPayments.TabStop = False
        Me.m_FilterPayments.Text = "Include Payments (Cut Off)"
        Me.m_FilterPayments.UseVisualStyleBackColor = True
        '
        'm_Territory
        '
        Me.m_Territory.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Territory.Location = New System.Drawing.Point(102, 140)
        Me.m_Territory.MaxLength = 3
        Me.m_Territory.Name = "m_Territory"
        Me.m_Territory.Size = New System.Drawing.Size(35, 20)
        Me.m_Territory.TabIndex = 86
        Me.m_Territory.TabStop = False
        '
        'm_CustNo
        '
        Me.m_CustNo.CausesValidation = False
        Me.m_CustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_CustNo.Location = New System.Drawing.Point(102, 162)
        Me.m_CustNo.MaxLength = 6
        Me.m_CustNo.Name = "m_CustNo"
        Me.m_CustNo.Size = New System.Drawing.Size(55, 20)
        Me.m_CustNo.TabIndex = 90
        Me.m_CustNo.TabStop = False
        '
        'm_RadioDaysAll
        '
        Me.m_RadioDaysAll.AutoSize = True
        Me.m_RadioDaysAll.Location = New System.Drawing.Point(13, 24)
        Me.m_RadioDaysAll.Name = "m_RadioDaysAll"
        Me.m_RadioDaysAll.Size = New System.Drawing.Size(63, 17)
        Me.m_RadioDaysAll.TabIndex = 94
        Me.m_RadioDaysAll.Text = "All Days"
        Me.m_RadioDaysAll.UseVisualStyleBackColor = True
        '
        'm_RadioDays30
        '
        Me.m_RadioDays30.AutoSize = True
        Me.m_RadioDays30.Location = New System.Drawing.Point(13, 47)
        Me.m_RadioDays30.Name = "m_RadioDays30"
        Me.m_RadioDays30.Size = New System.Drawing.Size(64, 17)
        Me.m_RadioDays30.TabIndex = 95
        Me.m_RadioDays30.Text = "30 Days"
        Me.m_RadioDays30.UseVisualStyleBackColor = True
        '
        'm_RadioDays60
        '
        Me.m_RadioDays60.AutoSize = True
        Me.m_RadioDays60.Location = New System.Drawing.Point(13, 69)
        Me.m_RadioDays60.Name = "m_RadioDays60"
        Me.m_RadioDays60.Size = New System.Drawing.Size(64, 17)
        Me.m_RadioDays60.TabIndex = 96
        Me.m_RadioDays60.Text = "60 Days"
        Me.m_RadioDays60.UseVisualStyleBackColor = True
        '
        'm_RadioDays90
        '
        Me.m_RadioDays90.AutoSize = True
        Me.m_RadioDays90.Location = New System.Drawing.Point(13, 92)
        Me.m_RadioDays90.Name = "m_RadioDays90"
        Me.m_RadioDays90.Size = New System.Drawing.Size(64, 17)
        Me.m_RadioDays90.TabIndex = 97
        Me.m_RadioDays90.Text = "90 Days"
        Me.m_RadioDays90.UseVisualStyleBackColor = True
        '
        'm_Payment_DateTimePicker
        '
        Me.m_Payment_DateTimePicker.Location = New System.Drawing.Point(51, 324)
        Me.m_Payment_DateTimePicker.Name = "m_Payment_DateTimePicker"
        Me.m_Payment_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_Payment_DateTimePicker.TabIndex = 99
        Me.m_Payment_DateTimePicker.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.m_RadioDaysAll)
        Me.GroupBox1.Controls.Add(Me.m_RadioDays30)
        Me.GroupBox1.Controls.Add(Me.m_RadioDays60)
        Me.GroupBox1.Controls.Add(Me.m_RadioDays90)
        Me.GroupBox1.Location = New System.Drawing.Point(274, 190)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(89, 122)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Days Old"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.m_RadioSortName)
        Me.GroupBox2.Controls.Add(Me.m_RadioSortNo)
        Me.GroupBox2.Location = New System.Drawing.Point(274, 331)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(107, 71)
        Me.GroupBox2.TabIndex = 103
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sort By"
        '
        'm_RadioSortName
        '
        Me.m_RadioSortName.AutoSize = True
        Me.m_RadioSortName.Location = New System.Drawing.Point(12, 41)
        Me.m_RadioSortName.Name = "m_RadioSortName"
        Me.m_RadioSortName.Size = New System.Drawing.Size(78, 17)
        Me.m_RadioSortName.TabIndex = 1
        Me.m_RadioSortName.TabStop = True
        Me.m_RadioSortName.Text = "Acct Name"
        Me.m_RadioSortName.UseVisualStyleBackColor = True
        '
        'm_RadioSortNo
        '
        Me.m_RadioSortNo.AutoSize = True
        Me.m_RadioSortNo.Location = New System.Drawing.Point(12, 18)
        Me.m_RadioSortNo.Name = "m_RadioSortNo"
        Me.m_RadioSortNo.Size = New System.Drawing.Size(87, 17)
        Me.m_RadioSortNo.TabIndex = 0
        Me.m_RadioSortNo.TabStop = True
        Me.m_RadioSortNo.Text = "Acct Number"
        Me.m_RadioSortNo.UseVisualStyleBackColor = True
        '
        'm_FilterOnlyCrdCard
        '
        Me.m_FilterOnlyCrdCard.AutoSize = True
        Me.m_FilterOnlyCrdCard.Location = New System.Drawing.Point(191, 244)
        Me.m_FilterOnlyCrdCard.Name = "m_FilterOnlyCrdCard"
        Me.m_FilterOnlyCrdCard.Size = New System.Drawing.Size(77, 17)
        Me.m_FilterOnlyCrdCard.TabIndex = 253
        Me.m_FilterOnlyCrdCard.TabStop = False
        Me.m_FilterOnlyCrdCard.Text = "Only Cards"
        Me.m_FilterOnlyCrdCard.UseVisualStyleBackColor = True
        '
        'm_FilterSubUserID
        '
        Me.m_FilterSubUserID.AutoSize = True
        Me.m_FilterSubUserID.Location = New System.Drawing.Point(33, 371)
        Me.m_FilterSubUserID.Name = "m_FilterSubUserID"
        Me.m_FilterSubUserID.Size = New System.Drawing.Size(123, 17)
        Me.m_FilterSubUserID.TabIndex = 254
        Me.m_FilterSubUserID.TabStop = False
        Me.m_FilterSubUserID.Text = "Sub-Total on UserID"
        Me.m_FilterSubUserID.UseVisualStyleBackColor = True
        '
        'm_FilterAutoCrdCard
        '
        Me.m_FilterAutoCrdCard.AutoSize = True
        Me.m_FilterAutoCrdCard.Location = New System.Drawing.Point(33, 263)
        Me.m_FilterAutoCrdCard.Name = "m_FilterAutoCrdCard"
        Me.m_FilterAutoCrdCard.Size = New System.Drawing.Size(135, 17)
        Me.m_FilterAutoCrdCard.TabIndex = 255
        Me.m_FilterAutoCrdCard.TabStop = False
        Me.m_FilterAutoCrdCard.Text = "Only Auto Credit Cards "
        Me.m_FilterAutoCrdCard.UseVisualStyleBackColor = True
        '
        'm_FilterExldEmail
        '
        Me.m_FilterExldEmail.AutoSize = True
        Me.m_FilterExldEmail.Location = New System.Drawing.Point(33, 416)
        Me.m_FilterExldEmail.Name = "m_FilterExldEmail"
        Me.m_FilterExldEmail.Size = New System.Drawing.Size(140, 17)
        Me.m_FilterExldEmail.TabIndex = 256
        Me.m_FilterExldEmail.TabStop = False
        Me.m_FilterExldEmail.Text = "Exclude eMail Accounts"
        Me.m_FilterExldEmail.UseVisualStyleBackColor = True
        '
        'm_FilterOnlyFee
        '
        Me.m_FilterOnlyFee.AutoSize = True
        Me.m_FilterOnlyFee.Location = New System.Drawing.Point(33, 393)
        Me.m_FilterOnlyFee.Name = "m_FilterOnlyFee"
        Me.m_FilterOnlyFee.Size = New System.Drawing.Size(99, 17)
        Me.m_FilterOnlyFee.TabIndex = 257
        Me.m_FilterOnlyFee.TabStop = False
        Me.m_FilterOnlyFee.Text = "Only Late Fee's"
        Me.m_FilterOnlyFee.UseVisualStyleBackColor = True
        '
        'RptArMast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 484)
        Me.Controls.Add(Me.m_FilterOnlyFee)
        Me.Controls.Add(Me.m_FilterExldEmail)
        Me.Controls.Add(Me.m_FilterAutoCrdCard)
        Me.Controls.Add(Me.m_FilterSubUserID)
        Me.Controls.Add(Me.m_FilterOnlyCrdCard)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.C_lstcldateTextBox)
        Me.Controls.Add(Me.m_Payment_DateTimePicker)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_CustNo)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_Territory)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_FilterPayments)
        Me.Controls.Add(Me.m_FilterBill)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_FilterTimeOn)
        Me.Controls.Add(Me.m_FilterNoMatch)
        Me.Controls.Add(Me.m_FilterCrdCard)
        Me.Controls.Add(Me.m_FilterOpenCredits)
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
        Me.Name = "RptArMast"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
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
    Friend WithEvents m_FilterOpenCredits As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterCrdCard As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterNoMatch As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterTimeOn As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterBill As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterPayments As System.Windows.Forms.CheckBox
    Friend WithEvents C_lstcldateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_Territory As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents m_CustNo As System.Windows.Forms.TextBox
    Friend WithEvents m_RadioDaysAll As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioDays30 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioDays60 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioDays90 As System.Windows.Forms.RadioButton
    Friend WithEvents m_Payment_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents m_RadioSortName As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioSortNo As System.Windows.Forms.RadioButton
    Friend WithEvents m_FilterOnlyCrdCard As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterSubUserID As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterAutoCrdCard As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterExldEmail As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterOnlyFee As System.Windows.Forms.CheckBox
End Class
