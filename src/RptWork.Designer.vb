<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptWork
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
    Dim Label13 As System.Windows.Forms.Label
    Dim Label14 As System.Windows.Forms.Label
    Dim Label7 As System.Windows.Forms.Label
    Dim Label8 As System.Windows.Forms.Label
    Dim Label9 As System.Windows.Forms.Label
    Dim Label10 As System.Windows.Forms.Label
    Dim Label19 As System.Windows.Forms.Label
    Dim Label11 As System.Windows.Forms.Label
    Dim Label12 As System.Windows.Forms.Label
    Dim Label15 As System.Windows.Forms.Label
    Dim Label16 As System.Windows.Forms.Label
    Dim Label17 As System.Windows.Forms.Label
    Dim Label18 As System.Windows.Forms.Label
    Dim Label20 As System.Windows.Forms.Label
    Dim Label21 As System.Windows.Forms.Label
    Dim Label22 As System.Windows.Forms.Label
    Dim Label23 As System.Windows.Forms.Label
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptWork))
    Me.m_Working = New System.Windows.Forms.Label()
    Me.CmdBuild = New System.Windows.Forms.Button()
    Me.C_lstcldateTextBox = New System.Windows.Forms.TextBox()
    Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.SystemDataSet = New EvmeRel.SystemDataSet()
    Me.FormHeader = New System.Windows.Forms.Label()
    Me.m_Warehouse = New System.Windows.Forms.TextBox()
    Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
    Me.m_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
    Me.m_FilterWork = New System.Windows.Forms.CheckBox()
    Me.m_FilterBack = New System.Windows.Forms.CheckBox()
    Me.m_FilterQuote = New System.Windows.Forms.CheckBox()
    Me.m_FilterReturns = New System.Windows.Forms.CheckBox()
    Me.m_FilterSales = New System.Windows.Forms.CheckBox()
    Me.m_FilterConFrm = New System.Windows.Forms.CheckBox()
    Me.m_Territory = New System.Windows.Forms.TextBox()
    Me.m_PaidInFullCheckBox = New System.Windows.Forms.CheckBox()
    Me.m_Route = New System.Windows.Forms.TextBox()
    Me.m_TaxCode = New System.Windows.Forms.TextBox()
    Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
    Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
    Me.m_Salesman = New System.Windows.Forms.TextBox()
    Me.m_CostMarginCheckBox = New System.Windows.Forms.CheckBox()
    Me.m_CustNo = New System.Windows.Forms.TextBox()
    Me.m_VendNo = New System.Windows.Forms.TextBox()
    Me.m_Catalog = New System.Windows.Forms.TextBox()
    Me.m_ByVendorsCheckBox = New System.Windows.Forms.CheckBox()
    Me.m_RadioSlsByItem = New System.Windows.Forms.RadioButton()
    Me.m_RadioSlsByCatalog = New System.Windows.Forms.RadioButton()
    cLab6 = New System.Windows.Forms.Label()
    Label164 = New System.Windows.Forms.Label()
    Label163 = New System.Windows.Forms.Label()
    Label2 = New System.Windows.Forms.Label()
    Label3 = New System.Windows.Forms.Label()
    Label1 = New System.Windows.Forms.Label()
    Label4 = New System.Windows.Forms.Label()
    Label5 = New System.Windows.Forms.Label()
    Label6 = New System.Windows.Forms.Label()
    Label13 = New System.Windows.Forms.Label()
    Label14 = New System.Windows.Forms.Label()
    Label7 = New System.Windows.Forms.Label()
    Label8 = New System.Windows.Forms.Label()
    Label9 = New System.Windows.Forms.Label()
    Label10 = New System.Windows.Forms.Label()
    Label19 = New System.Windows.Forms.Label()
    Label11 = New System.Windows.Forms.Label()
    Label12 = New System.Windows.Forms.Label()
    Label15 = New System.Windows.Forms.Label()
    Label16 = New System.Windows.Forms.Label()
    Label17 = New System.Windows.Forms.Label()
    Label18 = New System.Windows.Forms.Label()
    Label20 = New System.Windows.Forms.Label()
    Label21 = New System.Windows.Forms.Label()
    Label22 = New System.Windows.Forms.Label()
    Label23 = New System.Windows.Forms.Label()
    CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'cLab6
    '
    cLab6.AutoSize = True
    cLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    cLab6.Location = New System.Drawing.Point(117, 97)
    cLab6.Name = "cLab6"
    cLab6.Size = New System.Drawing.Size(73, 15)
    cLab6.TabIndex = 38
    cLab6.Text = "Warehouse:"
    '
    'Label164
    '
    Label164.AutoSize = True
    Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label164.Location = New System.Drawing.Point(59, 66)
    Label164.Name = "Label164"
    Label164.Size = New System.Drawing.Size(27, 15)
    Label164.TabIndex = 75
    Label164.Text = "To:"
    '
    'Label163
    '
    Label163.AutoSize = True
    Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label163.Location = New System.Drawing.Point(59, 44)
    Label163.Name = "Label163"
    Label163.Size = New System.Drawing.Size(44, 15)
    Label163.TabIndex = 74
    Label163.Text = "From:"
    '
    'Label2
    '
    Label2.AutoSize = True
    Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label2.Location = New System.Drawing.Point(230, 98)
    Label2.Name = "Label2"
    Label2.Size = New System.Drawing.Size(69, 13)
    Label2.TabIndex = 82
    Label2.Text = "(Blank for All)"
    '
    'Label3
    '
    Label3.AutoSize = True
    Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label3.Location = New System.Drawing.Point(138, 293)
    Label3.Name = "Label3"
    Label3.Size = New System.Drawing.Size(66, 15)
    Label3.TabIndex = 83
    Label3.Text = "Include..."
    '
    'Label1
    '
    Label1.AutoSize = True
    Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label1.Location = New System.Drawing.Point(230, 121)
    Label1.Name = "Label1"
    Label1.Size = New System.Drawing.Size(69, 13)
    Label1.TabIndex = 88
    Label1.Text = "(Blank for All)"
    '
    'Label4
    '
    Label4.AutoSize = True
    Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label4.Location = New System.Drawing.Point(137, 120)
    Label4.Name = "Label4"
    Label4.Size = New System.Drawing.Size(54, 15)
    Label4.TabIndex = 87
    Label4.Text = "Territory:"
    '
    'Label5
    '
    Label5.AutoSize = True
    Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label5.Location = New System.Drawing.Point(246, 164)
    Label5.Name = "Label5"
    Label5.Size = New System.Drawing.Size(69, 13)
    Label5.TabIndex = 123
    Label5.Text = "(Blank for All)"
    '
    'Label6
    '
    Label6.AutoSize = True
    Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label6.Location = New System.Drawing.Point(148, 163)
    Label6.Name = "Label6"
    Label6.Size = New System.Drawing.Size(43, 15)
    Label6.TabIndex = 122
    Label6.Text = "Route:"
    '
    'Label13
    '
    Label13.AutoSize = True
    Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label13.Location = New System.Drawing.Point(231, 187)
    Label13.Name = "Label13"
    Label13.Size = New System.Drawing.Size(69, 13)
    Label13.TabIndex = 126
    Label13.Text = "(Blank for All)"
    '
    'Label14
    '
    Label14.AutoSize = True
    Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label14.Location = New System.Drawing.Point(95, 186)
    Label14.Name = "Label14"
    Label14.Size = New System.Drawing.Size(96, 15)
    Label14.TabIndex = 125
    Label14.Text = "Sales Tax Code:"
    '
    'Label7
    '
    Label7.AutoSize = True
    Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label7.Location = New System.Drawing.Point(17, 390)
    Label7.Name = "Label7"
    Label7.Size = New System.Drawing.Size(107, 15)
    Label7.TabIndex = 127
    Label7.Text = "Other Options..."
    '
    'Label8
    '
    Label8.AutoSize = True
    Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label8.Location = New System.Drawing.Point(230, 143)
    Label8.Name = "Label8"
    Label8.Size = New System.Drawing.Size(69, 13)
    Label8.TabIndex = 130
    Label8.Text = "(Blank for All)"
    '
    'Label9
    '
    Label9.AutoSize = True
    Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label9.Location = New System.Drawing.Point(125, 142)
    Label9.Name = "Label9"
    Label9.Size = New System.Drawing.Size(66, 15)
    Label9.TabIndex = 129
    Label9.Text = "Salesman:"
    '
    'Label10
    '
    Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label10.Location = New System.Drawing.Point(48, 446)
    Label10.Name = "Label10"
    Label10.Size = New System.Drawing.Size(350, 4)
    Label10.TabIndex = 254
    '
    'Label19
    '
    Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Label19.Location = New System.Drawing.Point(24, 23)
    Label19.Name = "Label19"
    Label19.Size = New System.Drawing.Size(325, 4)
    Label19.TabIndex = 253
    '
    'Label11
    '
    Label11.AutoSize = True
    Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label11.Location = New System.Drawing.Point(246, 216)
    Label11.Name = "Label11"
    Label11.Size = New System.Drawing.Size(69, 13)
    Label11.TabIndex = 264
    Label11.Text = "(Blank for All)"
    '
    'Label12
    '
    Label12.AutoSize = True
    Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label12.Location = New System.Drawing.Point(140, 216)
    Label12.Name = "Label12"
    Label12.Size = New System.Drawing.Size(50, 15)
    Label12.TabIndex = 263
    Label12.Text = "CustNo:"
    '
    'Label15
    '
    Label15.AutoSize = True
    Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label15.Location = New System.Drawing.Point(246, 261)
    Label15.Name = "Label15"
    Label15.Size = New System.Drawing.Size(69, 13)
    Label15.TabIndex = 261
    Label15.Text = "(Blank for All)"
    '
    'Label16
    '
    Label16.AutoSize = True
    Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label16.Location = New System.Drawing.Point(142, 260)
    Label16.Name = "Label16"
    Label16.Size = New System.Drawing.Size(49, 15)
    Label16.TabIndex = 260
    Label16.Text = "Vendor:"
    '
    'Label17
    '
    Label17.AutoSize = True
    Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label17.Location = New System.Drawing.Point(246, 238)
    Label17.Name = "Label17"
    Label17.Size = New System.Drawing.Size(69, 13)
    Label17.TabIndex = 258
    Label17.Text = "(Blank for All)"
    '
    'Label18
    '
    Label18.AutoSize = True
    Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label18.Location = New System.Drawing.Point(138, 237)
    Label18.Name = "Label18"
    Label18.Size = New System.Drawing.Size(52, 15)
    Label18.TabIndex = 257
    Label18.Text = "Catalog:"
    '
    'Label20
    '
    Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label20.Location = New System.Drawing.Point(7, 288)
    Label20.Name = "Label20"
    Label20.Size = New System.Drawing.Size(380, 2)
    Label20.TabIndex = 268
    '
    'Label21
    '
    Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label21.Location = New System.Drawing.Point(7, 438)
    Label21.Name = "Label21"
    Label21.Size = New System.Drawing.Size(380, 2)
    Label21.TabIndex = 269
    '
    'Label22
    '
    Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label22.Location = New System.Drawing.Point(7, 290)
    Label22.Name = "Label22"
    Label22.Size = New System.Drawing.Size(2, 150)
    Label22.TabIndex = 270
    '
    'Label23
    '
    Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Label23.Location = New System.Drawing.Point(385, 289)
    Label23.Name = "Label23"
    Label23.Size = New System.Drawing.Size(2, 150)
    Label23.TabIndex = 271
    '
    'm_Working
    '
    Me.m_Working.AutoSize = True
    Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.m_Working.Location = New System.Drawing.Point(51, 460)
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
    Me.m_Warehouse.Location = New System.Drawing.Point(193, 95)
    Me.m_Warehouse.MaxLength = 3
    Me.m_Warehouse.Name = "m_Warehouse"
    Me.m_Warehouse.Size = New System.Drawing.Size(35, 20)
    Me.m_Warehouse.TabIndex = 0
    Me.m_Warehouse.TabStop = False
    '
    'm_To_DateTimePicker
    '
    Me.m_To_DateTimePicker.Location = New System.Drawing.Point(104, 64)
    Me.m_To_DateTimePicker.Name = "m_To_DateTimePicker"
    Me.m_To_DateTimePicker.Size = New System.Drawing.Size(200, 20)
    Me.m_To_DateTimePicker.TabIndex = 77
    Me.m_To_DateTimePicker.TabStop = False
    '
    'm_From_DateTimePicker
    '
    Me.m_From_DateTimePicker.Location = New System.Drawing.Point(104, 40)
    Me.m_From_DateTimePicker.Name = "m_From_DateTimePicker"
    Me.m_From_DateTimePicker.Size = New System.Drawing.Size(200, 20)
    Me.m_From_DateTimePicker.TabIndex = 76
    Me.m_From_DateTimePicker.TabStop = False
    '
    'm_FilterWork
    '
    Me.m_FilterWork.AutoSize = True
    Me.m_FilterWork.Location = New System.Drawing.Point(145, 317)
    Me.m_FilterWork.Name = "m_FilterWork"
    Me.m_FilterWork.Size = New System.Drawing.Size(86, 17)
    Me.m_FilterWork.TabIndex = 78
    Me.m_FilterWork.TabStop = False
    Me.m_FilterWork.Text = "Work Orders"
    Me.m_FilterWork.UseVisualStyleBackColor = True
    '
    'm_FilterBack
    '
    Me.m_FilterBack.AutoSize = True
    Me.m_FilterBack.Location = New System.Drawing.Point(145, 339)
    Me.m_FilterBack.Name = "m_FilterBack"
    Me.m_FilterBack.Size = New System.Drawing.Size(85, 17)
    Me.m_FilterBack.TabIndex = 79
    Me.m_FilterBack.TabStop = False
    Me.m_FilterBack.Text = "Back Orders"
    Me.m_FilterBack.UseVisualStyleBackColor = True
    '
    'm_FilterQuote
    '
    Me.m_FilterQuote.AutoSize = True
    Me.m_FilterQuote.Location = New System.Drawing.Point(145, 361)
    Me.m_FilterQuote.Name = "m_FilterQuote"
    Me.m_FilterQuote.Size = New System.Drawing.Size(89, 17)
    Me.m_FilterQuote.TabIndex = 80
    Me.m_FilterQuote.TabStop = False
    Me.m_FilterQuote.Text = "Quote Orders"
    Me.m_FilterQuote.UseVisualStyleBackColor = True
    '
    'm_FilterReturns
    '
    Me.m_FilterReturns.AutoSize = True
    Me.m_FilterReturns.Location = New System.Drawing.Point(267, 339)
    Me.m_FilterReturns.Name = "m_FilterReturns"
    Me.m_FilterReturns.Size = New System.Drawing.Size(63, 17)
    Me.m_FilterReturns.TabIndex = 81
    Me.m_FilterReturns.TabStop = False
    Me.m_FilterReturns.Text = "Returns"
    Me.m_FilterReturns.UseVisualStyleBackColor = True
    '
    'm_FilterSales
    '
    Me.m_FilterSales.AutoSize = True
    Me.m_FilterSales.Location = New System.Drawing.Point(267, 361)
    Me.m_FilterSales.Name = "m_FilterSales"
    Me.m_FilterSales.Size = New System.Drawing.Size(52, 17)
    Me.m_FilterSales.TabIndex = 84
    Me.m_FilterSales.TabStop = False
    Me.m_FilterSales.Text = "Sales"
    Me.m_FilterSales.UseVisualStyleBackColor = True
    '
    'm_FilterConFrm
    '
    Me.m_FilterConFrm.AutoSize = True
    Me.m_FilterConFrm.Location = New System.Drawing.Point(267, 317)
    Me.m_FilterConFrm.Name = "m_FilterConFrm"
    Me.m_FilterConFrm.Size = New System.Drawing.Size(107, 17)
    Me.m_FilterConFrm.TabIndex = 85
    Me.m_FilterConFrm.TabStop = False
    Me.m_FilterConFrm.Text = "Confirmed Orders"
    Me.m_FilterConFrm.UseVisualStyleBackColor = True
    '
    'm_Territory
    '
    Me.m_Territory.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_Territory.Location = New System.Drawing.Point(193, 118)
    Me.m_Territory.MaxLength = 3
    Me.m_Territory.Name = "m_Territory"
    Me.m_Territory.Size = New System.Drawing.Size(35, 20)
    Me.m_Territory.TabIndex = 86
    Me.m_Territory.TabStop = False
    '
    'm_PaidInFullCheckBox
    '
    Me.m_PaidInFullCheckBox.AutoSize = True
    Me.m_PaidInFullCheckBox.Location = New System.Drawing.Point(24, 412)
    Me.m_PaidInFullCheckBox.Name = "m_PaidInFullCheckBox"
    Me.m_PaidInFullCheckBox.Size = New System.Drawing.Size(102, 17)
    Me.m_PaidInFullCheckBox.TabIndex = 120
    Me.m_PaidInFullCheckBox.TabStop = False
    Me.m_PaidInFullCheckBox.Text = "Only Paid In Full"
    Me.m_PaidInFullCheckBox.UseVisualStyleBackColor = True
    '
    'm_Route
    '
    Me.m_Route.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_Route.Location = New System.Drawing.Point(193, 161)
    Me.m_Route.MaxLength = 5
    Me.m_Route.Name = "m_Route"
    Me.m_Route.Size = New System.Drawing.Size(50, 20)
    Me.m_Route.TabIndex = 121
    Me.m_Route.TabStop = False
    '
    'm_TaxCode
    '
    Me.m_TaxCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_TaxCode.Location = New System.Drawing.Point(193, 183)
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
    'm_Salesman
    '
    Me.m_Salesman.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_Salesman.Location = New System.Drawing.Point(193, 140)
    Me.m_Salesman.MaxLength = 3
    Me.m_Salesman.Name = "m_Salesman"
    Me.m_Salesman.Size = New System.Drawing.Size(35, 20)
    Me.m_Salesman.TabIndex = 128
    Me.m_Salesman.TabStop = False
    '
    'm_CostMarginCheckBox
    '
    Me.m_CostMarginCheckBox.AutoSize = True
    Me.m_CostMarginCheckBox.Location = New System.Drawing.Point(136, 412)
    Me.m_CostMarginCheckBox.Name = "m_CostMarginCheckBox"
    Me.m_CostMarginCheckBox.Size = New System.Drawing.Size(82, 17)
    Me.m_CostMarginCheckBox.TabIndex = 255
    Me.m_CostMarginCheckBox.TabStop = False
    Me.m_CostMarginCheckBox.Text = "Cost Margin"
    Me.m_CostMarginCheckBox.UseVisualStyleBackColor = True
    '
    'm_CustNo
    '
    Me.m_CustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_CustNo.Location = New System.Drawing.Point(193, 213)
    Me.m_CustNo.MaxLength = 6
    Me.m_CustNo.Name = "m_CustNo"
    Me.m_CustNo.Size = New System.Drawing.Size(50, 20)
    Me.m_CustNo.TabIndex = 262
    Me.m_CustNo.TabStop = False
    '
    'm_VendNo
    '
    Me.m_VendNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_VendNo.Location = New System.Drawing.Point(193, 257)
    Me.m_VendNo.MaxLength = 6
    Me.m_VendNo.Name = "m_VendNo"
    Me.m_VendNo.Size = New System.Drawing.Size(50, 20)
    Me.m_VendNo.TabIndex = 259
    Me.m_VendNo.TabStop = False
    '
    'm_Catalog
    '
    Me.m_Catalog.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.m_Catalog.Location = New System.Drawing.Point(193, 235)
    Me.m_Catalog.MaxLength = 6
    Me.m_Catalog.Name = "m_Catalog"
    Me.m_Catalog.Size = New System.Drawing.Size(50, 20)
    Me.m_Catalog.TabIndex = 256
    Me.m_Catalog.TabStop = False
    '
    'm_ByVendorsCheckBox
    '
    Me.m_ByVendorsCheckBox.AutoSize = True
    Me.m_ByVendorsCheckBox.Location = New System.Drawing.Point(136, 389)
    Me.m_ByVendorsCheckBox.Name = "m_ByVendorsCheckBox"
    Me.m_ByVendorsCheckBox.Size = New System.Drawing.Size(75, 17)
    Me.m_ByVendorsCheckBox.TabIndex = 265
    Me.m_ByVendorsCheckBox.TabStop = False
    Me.m_ByVendorsCheckBox.Text = "By Vendor"
    Me.m_ByVendorsCheckBox.UseVisualStyleBackColor = True
    '
    'm_RadioSlsByItem
    '
    Me.m_RadioSlsByItem.AutoSize = True
    Me.m_RadioSlsByItem.Location = New System.Drawing.Point(235, 389)
    Me.m_RadioSlsByItem.Name = "m_RadioSlsByItem"
    Me.m_RadioSlsByItem.Size = New System.Drawing.Size(123, 17)
    Me.m_RadioSlsByItem.TabIndex = 266
    Me.m_RadioSlsByItem.Text = "Sub Total By ItemNo"
    Me.m_RadioSlsByItem.UseVisualStyleBackColor = True
    '
    'm_RadioSlsByCatalog
    '
    Me.m_RadioSlsByCatalog.AutoSize = True
    Me.m_RadioSlsByCatalog.Location = New System.Drawing.Point(235, 410)
    Me.m_RadioSlsByCatalog.Name = "m_RadioSlsByCatalog"
    Me.m_RadioSlsByCatalog.Size = New System.Drawing.Size(125, 17)
    Me.m_RadioSlsByCatalog.TabIndex = 267
    Me.m_RadioSlsByCatalog.Text = "Sub Total By Catalog"
    Me.m_RadioSlsByCatalog.UseVisualStyleBackColor = True
    '
    'RptWork
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(404, 484)
    Me.Controls.Add(Label23)
    Me.Controls.Add(Label22)
    Me.Controls.Add(Label21)
    Me.Controls.Add(Label20)
    Me.Controls.Add(Me.m_RadioSlsByCatalog)
    Me.Controls.Add(Me.m_RadioSlsByItem)
    Me.Controls.Add(Me.m_ByVendorsCheckBox)
    Me.Controls.Add(Label11)
    Me.Controls.Add(Me.m_CustNo)
    Me.Controls.Add(Label12)
    Me.Controls.Add(Label15)
    Me.Controls.Add(Me.m_VendNo)
    Me.Controls.Add(Label16)
    Me.Controls.Add(Label17)
    Me.Controls.Add(Me.m_Catalog)
    Me.Controls.Add(Label18)
    Me.Controls.Add(Me.m_CostMarginCheckBox)
    Me.Controls.Add(Label10)
    Me.Controls.Add(Label19)
    Me.Controls.Add(Label8)
    Me.Controls.Add(Me.m_Salesman)
    Me.Controls.Add(Label9)
    Me.Controls.Add(Label7)
    Me.Controls.Add(Label13)
    Me.Controls.Add(Me.m_TaxCode)
    Me.Controls.Add(Label14)
    Me.Controls.Add(Label5)
    Me.Controls.Add(Me.m_Route)
    Me.Controls.Add(Label6)
    Me.Controls.Add(Me.m_PaidInFullCheckBox)
    Me.Controls.Add(Me.C_lstcldateTextBox)
    Me.Controls.Add(Label1)
    Me.Controls.Add(Me.m_Territory)
    Me.Controls.Add(Label4)
    Me.Controls.Add(Me.m_FilterConFrm)
    Me.Controls.Add(Me.m_FilterSales)
    Me.Controls.Add(Label3)
    Me.Controls.Add(Label2)
    Me.Controls.Add(Me.m_FilterReturns)
    Me.Controls.Add(Me.m_FilterQuote)
    Me.Controls.Add(Me.m_FilterBack)
    Me.Controls.Add(Me.m_FilterWork)
    Me.Controls.Add(Me.m_To_DateTimePicker)
    Me.Controls.Add(Me.m_From_DateTimePicker)
    Me.Controls.Add(Label164)
    Me.Controls.Add(Label163)
    Me.Controls.Add(Me.m_Warehouse)
    Me.Controls.Add(cLab6)
    Me.Controls.Add(Me.FormHeader)
    Me.Controls.Add(Me.m_Working)
    Me.Controls.Add(Me.CmdBuild)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(420, 520)
    Me.MinimumSize = New System.Drawing.Size(420, 520)
    Me.Name = "RptWork"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Reports"
    CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents m_Working As System.Windows.Forms.Label
  Friend WithEvents CmdBuild As System.Windows.Forms.Button
  Friend WithEvents FormHeader As System.Windows.Forms.Label
  Friend WithEvents m_Warehouse As System.Windows.Forms.TextBox
  Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
  Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
  Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
  Friend WithEvents m_To_DateTimePicker As System.Windows.Forms.DateTimePicker
  Friend WithEvents m_From_DateTimePicker As System.Windows.Forms.DateTimePicker
  Friend WithEvents m_FilterWork As System.Windows.Forms.CheckBox
  Friend WithEvents m_FilterBack As System.Windows.Forms.CheckBox
  Friend WithEvents m_FilterQuote As System.Windows.Forms.CheckBox
  Friend WithEvents m_FilterReturns As System.Windows.Forms.CheckBox
  Friend WithEvents m_FilterSales As System.Windows.Forms.CheckBox
  Friend WithEvents m_FilterConFrm As System.Windows.Forms.CheckBox
  Friend WithEvents C_lstcldateTextBox As System.Windows.Forms.TextBox
  Friend WithEvents m_Territory As System.Windows.Forms.TextBox
  Friend WithEvents m_PaidInFullCheckBox As System.Windows.Forms.CheckBox
  Friend WithEvents m_Route As System.Windows.Forms.TextBox
  Friend WithEvents m_TaxCode As System.Windows.Forms.TextBox
  Friend WithEvents m_Salesman As System.Windows.Forms.TextBox
  Friend WithEvents m_CostMarginCheckBox As System.Windows.Forms.CheckBox
  Friend WithEvents m_CustNo As System.Windows.Forms.TextBox
  Friend WithEvents m_VendNo As System.Windows.Forms.TextBox
  Friend WithEvents m_Catalog As System.Windows.Forms.TextBox
  Friend WithEvents m_ByVendorsCheckBox As System.Windows.Forms.CheckBox
  Friend WithEvents m_RadioSlsByItem As System.Windows.Forms.RadioButton
  Friend WithEvents m_RadioSlsByCatalog As System.Windows.Forms.RadioButton
End Class
