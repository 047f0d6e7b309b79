<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptCustomer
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptCustomer))
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_lstcldateTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_Warehouse = New System.Windows.Forms.TextBox()
        Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_Territory = New System.Windows.Forms.TextBox()
        Me.m_Route = New System.Windows.Forms.TextBox()
        Me.m_TaxCode = New System.Windows.Forms.TextBox()
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_LabelSize2 = New System.Windows.Forms.Label()
        Me.m_LabelSize1 = New System.Windows.Forms.Label()
        Me.m_DateHeader = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.m_RadioSrv = New System.Windows.Forms.RadioButton()
        Me.m_RadioBilling = New System.Windows.Forms.RadioButton()
        Me.m_FilterTimeFrame = New System.Windows.Forms.CheckBox()
        Me.m_Class = New System.Windows.Forms.TextBox()
        Me.m_FilterEmailList = New System.Windows.Forms.CheckBox()
        Me.m_FilterMailing = New System.Windows.Forms.CheckBox()
        Me.m_FilterActive = New System.Windows.Forms.CheckBox()
        Me.m_FormLetterHeader = New System.Windows.Forms.Label()
        Me.m_FormLetterComBoBox = New System.Windows.Forms.ComboBox()
        Me.m_FilterCreditAlert = New System.Windows.Forms.CheckBox()
        Me.m_FilterNoSales = New System.Windows.Forms.CheckBox()
        Label164 = New System.Windows.Forms.Label()
        Label163 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.Location = New System.Drawing.Point(130, 88)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(27, 15)
        Label164.TabIndex = 75
        Label164.Text = "To:"
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.Location = New System.Drawing.Point(130, 66)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(44, 15)
        Label163.TabIndex = 74
        Label163.Text = "From:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(278, 178)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(69, 13)
        Label1.TabIndex = 88
        Label1.Text = "(Blank for All)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(185, 177)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(54, 15)
        Label4.TabIndex = 87
        Label4.Text = "Territory:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(294, 203)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(69, 13)
        Label5.TabIndex = 123
        Label5.Text = "(Blank for All)"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(196, 202)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(43, 15)
        Label6.TabIndex = 122
        Label6.Text = "Route:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(279, 228)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(69, 13)
        Label13.TabIndex = 126
        Label13.Text = "(Blank for All)"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(143, 227)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(96, 15)
        Label14.TabIndex = 125
        Label14.Text = "Sales Tax Code:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(275, 252)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(69, 13)
        Label7.TabIndex = 139
        Label7.Text = "(Blank for All)"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(200, 251)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(40, 15)
        Label8.TabIndex = 138
        Label8.Text = "Class:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(103, 341)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(66, 15)
        Label3.TabIndex = 137
        Label3.Text = "Include..."
        '
        'Label2
        '
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Location = New System.Drawing.Point(48, 445)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(350, 4)
        Label2.TabIndex = 252
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(24, 23)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(325, 4)
        Label19.TabIndex = 251
        '
        'Label9
        '
        Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label9.Location = New System.Drawing.Point(50, 322)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(350, 4)
        Label9.TabIndex = 254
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
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(404, 481)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(76, 335)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(323, 92)
        '
        'C_lstcldateTextBox
        '
        Me.C_lstcldateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WarehouseBindingSource, "c_lstcldate", True))
        Me.C_lstcldateTextBox.Location = New System.Drawing.Point(382, 5)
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
        Me.m_Warehouse.Location = New System.Drawing.Point(241, 149)
        Me.m_Warehouse.MaxLength = 3
        Me.m_Warehouse.Name = "m_Warehouse"
        Me.m_Warehouse.ReadOnly = True
        Me.m_Warehouse.Size = New System.Drawing.Size(35, 20)
        Me.m_Warehouse.TabIndex = 0
        Me.m_Warehouse.TabStop = False
        '
        'm_To_DateTimePicker
        '
        Me.m_To_DateTimePicker.Location = New System.Drawing.Point(175, 86)
        Me.m_To_DateTimePicker.Name = "m_To_DateTimePicker"
        Me.m_To_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_To_DateTimePicker.TabIndex = 77
        Me.m_To_DateTimePicker.TabStop = False
        '
        'm_From_DateTimePicker
        '
        Me.m_From_DateTimePicker.Location = New System.Drawing.Point(175, 62)
        Me.m_From_DateTimePicker.Name = "m_From_DateTimePicker"
        Me.m_From_DateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.m_From_DateTimePicker.TabIndex = 76
        Me.m_From_DateTimePicker.TabStop = False
        '
        'm_Territory
        '
        Me.m_Territory.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Territory.Location = New System.Drawing.Point(241, 175)
        Me.m_Territory.MaxLength = 3
        Me.m_Territory.Name = "m_Territory"
        Me.m_Territory.Size = New System.Drawing.Size(35, 20)
        Me.m_Territory.TabIndex = 86
        Me.m_Territory.TabStop = False
        '
        'm_Route
        '
        Me.m_Route.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Route.Location = New System.Drawing.Point(241, 200)
        Me.m_Route.MaxLength = 5
        Me.m_Route.Name = "m_Route"
        Me.m_Route.Size = New System.Drawing.Size(50, 20)
        Me.m_Route.TabIndex = 121
        Me.m_Route.TabStop = False
        '
        'm_TaxCode
        '
        Me.m_TaxCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TaxCode.Location = New System.Drawing.Point(241, 224)
        Me.m_TaxCode.MaxLength = 3
        Me.m_TaxCode.Name = "m_TaxCode"
        Me.m_TaxCode.Size = New System.Drawing.Size(35, 20)
        Me.m_TaxCode.TabIndex = 124
        Me.m_TaxCode.TabStop = False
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
        'm_LabelSize2
        '
        Me.m_LabelSize2.AutoSize = True
        Me.m_LabelSize2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LabelSize2.Location = New System.Drawing.Point(6, 179)
        Me.m_LabelSize2.Name = "m_LabelSize2"
        Me.m_LabelSize2.Size = New System.Drawing.Size(141, 45)
        Me.m_LabelSize2.TabIndex = 132
        Me.m_LabelSize2.Text = "Avery 5160/8160" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1"" x 2-5/8"" (30 per sheet)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 across - 10 down"
        '
        'm_LabelSize1
        '
        Me.m_LabelSize1.AutoSize = True
        Me.m_LabelSize1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_LabelSize1.Location = New System.Drawing.Point(5, 130)
        Me.m_LabelSize1.Name = "m_LabelSize1"
        Me.m_LabelSize1.Size = New System.Drawing.Size(105, 45)
        Me.m_LabelSize1.TabIndex = 131
        Me.m_LabelSize1.Text = "Laser Printer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Address Labels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   -- Size --"
        '
        'm_DateHeader
        '
        Me.m_DateHeader.AutoSize = True
        Me.m_DateHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_DateHeader.Location = New System.Drawing.Point(179, 109)
        Me.m_DateHeader.Name = "m_DateHeader"
        Me.m_DateHeader.Size = New System.Drawing.Size(112, 15)
        Me.m_DateHeader.TabIndex = 130
        Me.m_DateHeader.Text = "Date Time Frame..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.m_RadioSrv)
        Me.GroupBox1.Controls.Add(Me.m_RadioBilling)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(93, 68)
        Me.GroupBox1.TabIndex = 129
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Account Type"
        '
        'm_RadioSrv
        '
        Me.m_RadioSrv.AutoSize = True
        Me.m_RadioSrv.Location = New System.Drawing.Point(13, 41)
        Me.m_RadioSrv.Name = "m_RadioSrv"
        Me.m_RadioSrv.Size = New System.Drawing.Size(59, 17)
        Me.m_RadioSrv.TabIndex = 1
        Me.m_RadioSrv.Text = "ShipTo"
        Me.m_RadioSrv.UseVisualStyleBackColor = True
        '
        'm_RadioBilling
        '
        Me.m_RadioBilling.AutoSize = True
        Me.m_RadioBilling.Location = New System.Drawing.Point(13, 20)
        Me.m_RadioBilling.Name = "m_RadioBilling"
        Me.m_RadioBilling.Size = New System.Drawing.Size(52, 17)
        Me.m_RadioBilling.TabIndex = 0
        Me.m_RadioBilling.Text = "Billing"
        Me.m_RadioBilling.UseVisualStyleBackColor = True
        '
        'm_FilterTimeFrame
        '
        Me.m_FilterTimeFrame.AutoSize = True
        Me.m_FilterTimeFrame.Location = New System.Drawing.Point(183, 42)
        Me.m_FilterTimeFrame.Name = "m_FilterTimeFrame"
        Me.m_FilterTimeFrame.Size = New System.Drawing.Size(98, 17)
        Me.m_FilterTimeFrame.TabIndex = 128
        Me.m_FilterTimeFrame.TabStop = False
        Me.m_FilterTimeFrame.Text = "Time Frame On"
        Me.m_FilterTimeFrame.UseVisualStyleBackColor = True
        '
        'm_Class
        '
        Me.m_Class.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_Class.Location = New System.Drawing.Point(242, 248)
        Me.m_Class.MaxLength = 2
        Me.m_Class.Name = "m_Class"
        Me.m_Class.Size = New System.Drawing.Size(30, 20)
        Me.m_Class.TabIndex = 133
        Me.m_Class.TabStop = False
        '
        'm_FilterEmailList
        '
        Me.m_FilterEmailList.AutoSize = True
        Me.m_FilterEmailList.Location = New System.Drawing.Point(265, 363)
        Me.m_FilterEmailList.Name = "m_FilterEmailList"
        Me.m_FilterEmailList.Size = New System.Drawing.Size(116, 17)
        Me.m_FilterEmailList.TabIndex = 136
        Me.m_FilterEmailList.TabStop = False
        Me.m_FilterEmailList.Text = "eMail List/Both/Off"
        Me.m_FilterEmailList.ThreeState = True
        Me.m_FilterEmailList.UseVisualStyleBackColor = True
        '
        'm_FilterMailing
        '
        Me.m_FilterMailing.AutoSize = True
        Me.m_FilterMailing.Location = New System.Drawing.Point(104, 385)
        Me.m_FilterMailing.Name = "m_FilterMailing"
        Me.m_FilterMailing.Size = New System.Drawing.Size(124, 17)
        Me.m_FilterMailing.TabIndex = 135
        Me.m_FilterMailing.TabStop = False
        Me.m_FilterMailing.Text = "Mailing List/Both/Off"
        Me.m_FilterMailing.ThreeState = True
        Me.m_FilterMailing.UseVisualStyleBackColor = True
        '
        'm_FilterActive
        '
        Me.m_FilterActive.AutoSize = True
        Me.m_FilterActive.Location = New System.Drawing.Point(104, 363)
        Me.m_FilterActive.Name = "m_FilterActive"
        Me.m_FilterActive.Size = New System.Drawing.Size(130, 17)
        Me.m_FilterActive.TabIndex = 134
        Me.m_FilterActive.TabStop = False
        Me.m_FilterActive.Text = "Active/Both/In-Active"
        Me.m_FilterActive.ThreeState = True
        Me.m_FilterActive.UseVisualStyleBackColor = True
        '
        'm_FormLetterHeader
        '
        Me.m_FormLetterHeader.AutoSize = True
        Me.m_FormLetterHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_FormLetterHeader.Location = New System.Drawing.Point(6, 260)
        Me.m_FormLetterHeader.Name = "m_FormLetterHeader"
        Me.m_FormLetterHeader.Size = New System.Drawing.Size(167, 16)
        Me.m_FormLetterHeader.TabIndex = 256
        Me.m_FormLetterHeader.Text = "Form Letter Selection..."
        '
        'm_FormLetterComBoBox
        '
        Me.m_FormLetterComBoBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.m_FormLetterComBoBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_FormLetterComBoBox.FormattingEnabled = True
        Me.m_FormLetterComBoBox.Items.AddRange(New Object() {"Form Letter-01 (Billing Table)", "Form Letter-02 (Billing Table)", "Form Letter-03 (Billing Table)", "Form Letter-04 (Billing Table)", "Form Letter-05 (ShipTo Table)", "Form Letter-06 (ShipTo Table)", "Form Letter-07 (ShipTo Table)", "Form Letter-08 (ShipTo Table)"})
        Me.m_FormLetterComBoBox.Location = New System.Drawing.Point(8, 280)
        Me.m_FormLetterComBoBox.MaxDropDownItems = 10
        Me.m_FormLetterComBoBox.Name = "m_FormLetterComBoBox"
        Me.m_FormLetterComBoBox.Size = New System.Drawing.Size(200, 21)
        Me.m_FormLetterComBoBox.TabIndex = 255
        Me.m_FormLetterComBoBox.TabStop = False
        '
        'm_FilterCreditAlert
        '
        Me.m_FilterCreditAlert.AutoSize = True
        Me.m_FilterCreditAlert.Location = New System.Drawing.Point(265, 385)
        Me.m_FilterCreditAlert.Name = "m_FilterCreditAlert"
        Me.m_FilterCreditAlert.Size = New System.Drawing.Size(94, 17)
        Me.m_FilterCreditAlert.TabIndex = 257
        Me.m_FilterCreditAlert.TabStop = False
        Me.m_FilterCreditAlert.Text = "Credit Alert On"
        Me.m_FilterCreditAlert.UseVisualStyleBackColor = True
        '
        'm_FilterNoSales
        '
        Me.m_FilterNoSales.AutoSize = True
        Me.m_FilterNoSales.Location = New System.Drawing.Point(104, 407)
        Me.m_FilterNoSales.Name = "m_FilterNoSales"
        Me.m_FilterNoSales.Size = New System.Drawing.Size(189, 17)
        Me.m_FilterNoSales.TabIndex = 258
        Me.m_FilterNoSales.TabStop = False
        Me.m_FilterNoSales.Text = "Only No Sales In Last Three Years"
        Me.m_FilterNoSales.UseVisualStyleBackColor = True
        '
        'RptCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 481)
        Me.Controls.Add(Me.m_FilterNoSales)
        Me.Controls.Add(Me.m_FilterCreditAlert)
        Me.Controls.Add(Me.m_FormLetterHeader)
        Me.Controls.Add(Me.m_FormLetterComBoBox)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.m_Class)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.m_FilterEmailList)
        Me.Controls.Add(Me.m_FilterMailing)
        Me.Controls.Add(Me.m_FilterActive)
        Me.Controls.Add(Me.m_LabelSize2)
        Me.Controls.Add(Me.m_LabelSize1)
        Me.Controls.Add(Me.m_DateHeader)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.m_FilterTimeFrame)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.m_TaxCode)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.m_Route)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.C_lstcldateTextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_Territory)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_To_DateTimePicker)
        Me.Controls.Add(Me.m_From_DateTimePicker)
        Me.Controls.Add(Label164)
        Me.Controls.Add(Label163)
        Me.Controls.Add(Me.m_Warehouse)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.CmdBuild)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(420, 520)
        Me.MinimumSize = New System.Drawing.Size(420, 520)
        Me.Name = "RptCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
    Friend WithEvents C_lstcldateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_Territory As System.Windows.Forms.TextBox
    Friend WithEvents m_Route As System.Windows.Forms.TextBox
    Friend WithEvents m_TaxCode As System.Windows.Forms.TextBox
    Friend WithEvents m_LabelSize2 As System.Windows.Forms.Label
    Friend WithEvents m_LabelSize1 As System.Windows.Forms.Label
    Friend WithEvents m_DateHeader As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents m_RadioSrv As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioBilling As System.Windows.Forms.RadioButton
    Friend WithEvents m_FilterTimeFrame As System.Windows.Forms.CheckBox
    Friend WithEvents m_Class As System.Windows.Forms.TextBox
    Friend WithEvents m_FilterEmailList As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterMailing As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterActive As System.Windows.Forms.CheckBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents m_FormLetterHeader As System.Windows.Forms.Label
    Friend WithEvents m_FormLetterComBoBox As System.Windows.Forms.ComboBox
    Friend WithEvents m_FilterCreditAlert As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterNoSales As System.Windows.Forms.CheckBox
End Class
