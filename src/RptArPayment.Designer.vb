<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptArPayment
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
        Dim Label8 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptArPayment))
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.C_batchTextBox = New System.Windows.Forms.TextBox()
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralDataSet = New GeneralDataSet()
        Me.C_lstcldateTextBox = New System.Windows.Forms.TextBox()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_Warehouse = New System.Windows.Forms.TextBox()
        Me.WarehouseTableAdapter = New SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.m_FilterDistribution = New System.Windows.Forms.CheckBox()
        Me.m_IncludeReturns = New System.Windows.Forms.CheckBox()
        Me.m_FilterNoMatch = New System.Windows.Forms.CheckBox()
        Me.m_FilterTimeOn = New System.Windows.Forms.CheckBox()
        Me.m_FilterPaymentType = New System.Windows.Forms.CheckBox()
        Me.m_BatchNo = New System.Windows.Forms.TextBox()
        Me.m_CustNo = New System.Windows.Forms.TextBox()
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.m_PaymentType = New System.Windows.Forms.ComboBox()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelOptionsTableAdapter = New SystemDataSetTableAdapters.SelOptionsTableAdapter()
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
        Label8 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(145, 143)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(69, 13)
        Label1.TabIndex = 88
        Label1.Text = "(Blank for All)"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(59, 142)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(41, 15)
        Label4.TabIndex = 87
        Label4.Text = "Batch:"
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
        'Label8
        '
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label8.Location = New System.Drawing.Point(47, 447)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(350, 4)
        Label8.TabIndex = 252
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(23, 25)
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
        Me.RectangleShape1.Size = New System.Drawing.Size(242, 161)
        '
        'C_batchTextBox
        '
        Me.C_batchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GLsystemBindingSource, "c_batch", True))
        Me.C_batchTextBox.Location = New System.Drawing.Point(362, 3)
        Me.C_batchTextBox.Name = "C_batchTextBox"
        Me.C_batchTextBox.ReadOnly = True
        Me.C_batchTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_batchTextBox.TabIndex = 0
        Me.C_batchTextBox.TabStop = False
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
        Me.FormHeader.Location = New System.Drawing.Point(21, 4)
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
        Me.TableAdapterManager.SysMiscTableAdapter = Nothing
        Me.TableAdapterManager.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'm_FilterDistribution
        '
        Me.m_FilterDistribution.AutoSize = True
        Me.m_FilterDistribution.Location = New System.Drawing.Point(33, 221)
        Me.m_FilterDistribution.Name = "m_FilterDistribution"
        Me.m_FilterDistribution.Size = New System.Drawing.Size(143, 17)
        Me.m_FilterDistribution.TabIndex = 78
        Me.m_FilterDistribution.TabStop = False
        Me.m_FilterDistribution.Text = "Include Cash Distribution"
        Me.m_FilterDistribution.UseVisualStyleBackColor = True
        '
        'm_IncludeReturns
        '
        Me.m_IncludeReturns.AutoSize = True
        Me.m_IncludeReturns.Location = New System.Drawing.Point(33, 243)
        Me.m_IncludeReturns.Name = "m_IncludeReturns"
        Me.m_IncludeReturns.Size = New System.Drawing.Size(165, 17)
        Me.m_IncludeReturns.TabIndex = 79
        Me.m_IncludeReturns.TabStop = False
        Me.m_IncludeReturns.Text = "Include Return/Memo Credits"
        Me.m_IncludeReturns.UseVisualStyleBackColor = True
        '
        'm_FilterNoMatch
        '
        Me.m_FilterNoMatch.AutoSize = True
        Me.m_FilterNoMatch.Location = New System.Drawing.Point(33, 264)
        Me.m_FilterNoMatch.Name = "m_FilterNoMatch"
        Me.m_FilterNoMatch.Size = New System.Drawing.Size(71, 17)
        Me.m_FilterNoMatch.TabIndex = 80
        Me.m_FilterNoMatch.TabStop = False
        Me.m_FilterNoMatch.Text = "Not Used"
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
        'm_FilterPaymentType
        '
        Me.m_FilterPaymentType.AutoSize = True
        Me.m_FilterPaymentType.Location = New System.Drawing.Point(33, 286)
        Me.m_FilterPaymentType.Name = "m_FilterPaymentType"
        Me.m_FilterPaymentType.Size = New System.Drawing.Size(122, 17)
        Me.m_FilterPaymentType.TabIndex = 85
        Me.m_FilterPaymentType.TabStop = False
        Me.m_FilterPaymentType.Text = "Filter Payment Type "
        Me.m_FilterPaymentType.UseVisualStyleBackColor = True
        '
        'm_BatchNo
        '
        Me.m_BatchNo.CausesValidation = False
        Me.m_BatchNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_BatchNo.Location = New System.Drawing.Point(102, 140)
        Me.m_BatchNo.MaxLength = 4
        Me.m_BatchNo.Name = "m_BatchNo"
        Me.m_BatchNo.Size = New System.Drawing.Size(40, 20)
        Me.m_BatchNo.TabIndex = 86
        Me.m_BatchNo.TabStop = False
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
        'm_PaymentType
        '
        Me.m_PaymentType.DataSource = Me.SelOptionsBindingSource
        Me.m_PaymentType.DisplayMember = "c_selname"
        Me.m_PaymentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_PaymentType.FormattingEnabled = True
        Me.m_PaymentType.Location = New System.Drawing.Point(49, 306)
        Me.m_PaymentType.Name = "m_PaymentType"
        Me.m_PaymentType.Size = New System.Drawing.Size(130, 21)
        Me.m_PaymentType.TabIndex = 93
        Me.m_PaymentType.ValueMember = "c_selname"
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        Me.SelOptionsBindingSource.Filter = "c_active = True and c_typeid = '10' and c_level = '2'"
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'RptArPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 484)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.m_PaymentType)
        Me.Controls.Add(Me.C_lstcldateTextBox)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.m_CustNo)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_BatchNo)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_FilterPaymentType)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_FilterTimeOn)
        Me.Controls.Add(Me.m_FilterNoMatch)
        Me.Controls.Add(Me.m_IncludeReturns)
        Me.Controls.Add(Me.m_FilterDistribution)
        Me.Controls.Add(Me.m_To_DateTimePicker)
        Me.Controls.Add(Me.m_From_DateTimePicker)
        Me.Controls.Add(Label164)
        Me.Controls.Add(Label163)
        Me.Controls.Add(Me.m_Warehouse)
        Me.Controls.Add(cLab6)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.CmdBuild)
        Me.Controls.Add(Me.C_batchTextBox)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(420, 520)
        Me.MinimumSize = New System.Drawing.Size(420, 520)
        Me.Name = "RptArPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports"
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents CmdBuild As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_Warehouse As System.Windows.Forms.TextBox
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_To_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_From_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_FilterDistribution As System.Windows.Forms.CheckBox
    Friend WithEvents m_IncludeReturns As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterNoMatch As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterTimeOn As System.Windows.Forms.CheckBox
    Friend WithEvents m_FilterPaymentType As System.Windows.Forms.CheckBox
    Friend WithEvents C_lstcldateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_BatchNo As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents m_CustNo As System.Windows.Forms.TextBox
    Friend WithEvents GeneralDataSet As GeneralDataSet
    Friend WithEvents GLsystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLsystemTableAdapter As GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManager1 As GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_batchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_PaymentType As System.Windows.Forms.ComboBox
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As SystemDataSetTableAdapters.SelOptionsTableAdapter
End Class
