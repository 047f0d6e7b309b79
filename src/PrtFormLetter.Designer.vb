<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrtFormLetter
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
        Dim Label182 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrtFormLetter))
        Me.CmdOpenWord = New System.Windows.Forms.Button()
        Me.CmdPrt = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_ReportCombo = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_CustName = New System.Windows.Forms.Label()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        ' For Mono: its AddNew makes the new letter current, as Windows does.
        Me.WDOmasterBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.WDOmasterTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.WDOmasterTableAdapter()
        Me.TableAdapterManager2 = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.LetterC_noteTextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr3TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr2TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_addr1TextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_companyTextBox = New System.Windows.Forms.TextBox()
        Me.LetterC_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.CmdEmail = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.m_SendTo_01 = New System.Windows.Forms.TextBox()
        Me.m_SendTo_02 = New System.Windows.Forms.TextBox()
        Me.m_Working = New System.Windows.Forms.Label()
        Label182 = New System.Windows.Forms.Label()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WDOmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label182
        '
        Label182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label182.Location = New System.Drawing.Point(22, 49)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(750, 4)
        Label182.TabIndex = 233
        '
        'CmdOpenWord
        '
        Me.CmdOpenWord.Location = New System.Drawing.Point(367, 54)
        Me.CmdOpenWord.Name = "CmdOpenWord"
        Me.CmdOpenWord.Size = New System.Drawing.Size(75, 23)
        Me.CmdOpenWord.TabIndex = 26
        Me.CmdOpenWord.Text = "Open"
        Me.CmdOpenWord.UseVisualStyleBackColor = True
        '
        'CmdPrt
        '
        Me.CmdPrt.Location = New System.Drawing.Point(289, 54)
        Me.CmdPrt.Name = "CmdPrt"
        Me.CmdPrt.Size = New System.Drawing.Size(75, 23)
        Me.CmdPrt.TabIndex = 27
        Me.CmdPrt.Text = "Print"
        Me.CmdPrt.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(784, 611)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 22
        Me.LineShape3.X2 = 759
        Me.LineShape3.Y1 = 421
        Me.LineShape3.Y2 = 421
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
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
        Me.FormHeader.Location = New System.Drawing.Point(292, 30)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.CountItem = Nothing
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdRefresh, Me.ToolStripSeparator4})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 586)
        Me.BaseBindingNavigator.MoveFirstItem = Nothing
        Me.BaseBindingNavigator.MoveLastItem = Nothing
        Me.BaseBindingNavigator.MoveNextItem = Nothing
        Me.BaseBindingNavigator.MovePreviousItem = Nothing
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Nothing
        Me.BaseBindingNavigator.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(784, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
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
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(24, 136)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(735, 385)
        Me.RichTextBox1.TabIndex = 33
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        '
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.SelOptionsTableAdapter = Me.SelOptionsTableAdapter
        Me.TableAdapterManager.SysMiscTableAdapter = Nothing
        Me.TableAdapterManager.TaxCodesTableAdapter = Nothing
        Me.TableAdapterManager.TermsTableAdapter = Nothing
        Me.TableAdapterManager.UnitInchesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserGroupsTableAdapter = Nothing
        Me.TableAdapterManager.UserLicenseTableAdapter = Nothing
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WarehouseTableAdapter = Nothing
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'm_ReportCombo
        '
        Me.m_ReportCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.m_ReportCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_ReportCombo.FormattingEnabled = True
        Me.m_ReportCombo.Location = New System.Drawing.Point(22, 25)
        Me.m_ReportCombo.MaxDropDownItems = 10
        Me.m_ReportCombo.Name = "m_ReportCombo"
        Me.m_ReportCombo.Size = New System.Drawing.Size(260, 21)
        Me.m_ReportCombo.TabIndex = 44
        Me.m_ReportCombo.TabStop = False
        '
        'Timer1
        '
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 538)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(561, 39)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 16)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Form Letter Selection..."
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(766, 154)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(10, 28)
        Me.RichTextBox2.TabIndex = 47
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = ""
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManager1.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager1.DiscountTableAdapter = Nothing
        Me.TableAdapterManager1.HistoryTableAdapter = Nothing
        Me.TableAdapterManager1.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManager1.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager1.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManager1.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager1.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'm_CustName
        '
        Me.m_CustName.AutoSize = True
        Me.m_CustName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_CustName.Location = New System.Drawing.Point(292, 5)
        Me.m_CustName.Name = "m_CustName"
        Me.m_CustName.Size = New System.Drawing.Size(108, 15)
        Me.m_CustName.TabIndex = 48
        Me.m_CustName.Text = "Template Setup"
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WDOmasterBindingSource
        '
        Me.WDOmasterBindingSource.DataMember = "WDOmaster"
        Me.WDOmasterBindingSource.DataSource = Me.OrdersDataSet
        '
        'WDOmasterTableAdapter
        '
        Me.WDOmasterTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.CalendarTableAdapter = Nothing
        Me.TableAdapterManager2.CardTranTableAdapter = Nothing
        Me.TableAdapterManager2.DetailKitTableAdapter = Nothing
        Me.TableAdapterManager2.DetailsTableAdapter = Nothing
        Me.TableAdapterManager2.DistributionTableAdapter = Nothing
        Me.TableAdapterManager2.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager2.LostSalesTableAdapter = Nothing
        Me.TableAdapterManager2.MasterTableAdapter = Nothing
        Me.TableAdapterManager2.PaymentTableAdapter = Nothing
        Me.TableAdapterManager2.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManager2.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManager2.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManager2.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.WDOmasterTableAdapter = Me.WDOmasterTableAdapter
        '
        'LetterC_noteTextBox
        '
        Me.LetterC_noteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_note", True))
        Me.LetterC_noteTextBox.Location = New System.Drawing.Point(694, 559)
        Me.LetterC_noteTextBox.MaxLength = 3500
        Me.LetterC_noteTextBox.Name = "LetterC_noteTextBox"
        Me.LetterC_noteTextBox.ReadOnly = True
        Me.LetterC_noteTextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_noteTextBox.TabIndex = 62
        Me.LetterC_noteTextBox.TabStop = False
        '
        'LetterC_addr4TextBox
        '
        Me.LetterC_addr4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr4", True))
        Me.LetterC_addr4TextBox.Location = New System.Drawing.Point(720, 559)
        Me.LetterC_addr4TextBox.MaxLength = 50
        Me.LetterC_addr4TextBox.Name = "LetterC_addr4TextBox"
        Me.LetterC_addr4TextBox.ReadOnly = True
        Me.LetterC_addr4TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr4TextBox.TabIndex = 61
        Me.LetterC_addr4TextBox.TabStop = False
        '
        'LetterC_addr3TextBox
        '
        Me.LetterC_addr3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr3", True))
        Me.LetterC_addr3TextBox.Location = New System.Drawing.Point(708, 559)
        Me.LetterC_addr3TextBox.MaxLength = 50
        Me.LetterC_addr3TextBox.Name = "LetterC_addr3TextBox"
        Me.LetterC_addr3TextBox.ReadOnly = True
        Me.LetterC_addr3TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr3TextBox.TabIndex = 60
        Me.LetterC_addr3TextBox.TabStop = False
        '
        'LetterC_addr2TextBox
        '
        Me.LetterC_addr2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr2", True))
        Me.LetterC_addr2TextBox.Location = New System.Drawing.Point(744, 559)
        Me.LetterC_addr2TextBox.MaxLength = 50
        Me.LetterC_addr2TextBox.Name = "LetterC_addr2TextBox"
        Me.LetterC_addr2TextBox.ReadOnly = True
        Me.LetterC_addr2TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr2TextBox.TabIndex = 59
        Me.LetterC_addr2TextBox.TabStop = False
        '
        'LetterC_addr1TextBox
        '
        Me.LetterC_addr1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_addr1", True))
        Me.LetterC_addr1TextBox.Location = New System.Drawing.Point(732, 559)
        Me.LetterC_addr1TextBox.MaxLength = 50
        Me.LetterC_addr1TextBox.Name = "LetterC_addr1TextBox"
        Me.LetterC_addr1TextBox.ReadOnly = True
        Me.LetterC_addr1TextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_addr1TextBox.TabIndex = 58
        Me.LetterC_addr1TextBox.TabStop = False
        '
        'LetterC_companyTextBox
        '
        Me.LetterC_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_company", True))
        Me.LetterC_companyTextBox.Location = New System.Drawing.Point(757, 559)
        Me.LetterC_companyTextBox.MaxLength = 50
        Me.LetterC_companyTextBox.Name = "LetterC_companyTextBox"
        Me.LetterC_companyTextBox.ReadOnly = True
        Me.LetterC_companyTextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_companyTextBox.TabIndex = 57
        Me.LetterC_companyTextBox.TabStop = False
        '
        'LetterC_keyidTextBox
        '
        Me.LetterC_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WDOmasterBindingSource, "c_keyid", True))
        Me.LetterC_keyidTextBox.Location = New System.Drawing.Point(768, 559)
        Me.LetterC_keyidTextBox.MaxLength = 6
        Me.LetterC_keyidTextBox.Name = "LetterC_keyidTextBox"
        Me.LetterC_keyidTextBox.ReadOnly = True
        Me.LetterC_keyidTextBox.Size = New System.Drawing.Size(10, 20)
        Me.LetterC_keyidTextBox.TabIndex = 56
        Me.LetterC_keyidTextBox.TabStop = False
        '
        'CmdEmail
        '
        Me.CmdEmail.Location = New System.Drawing.Point(617, 57)
        Me.CmdEmail.Name = "CmdEmail"
        Me.CmdEmail.Size = New System.Drawing.Size(50, 20)
        Me.CmdEmail.TabIndex = 68
        Me.CmdEmail.TabStop = False
        Me.CmdEmail.Text = "eMail"
        Me.CmdEmail.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(415, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Send To:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(464, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 15)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "eMail Address(s)..."
        '
        'm_SendTo_01
        '
        Me.m_SendTo_01.Location = New System.Drawing.Point(468, 80)
        Me.m_SendTo_01.MaxLength = 75
        Me.m_SendTo_01.Name = "m_SendTo_01"
        Me.m_SendTo_01.Size = New System.Drawing.Size(300, 20)
        Me.m_SendTo_01.TabIndex = 65
        Me.m_SendTo_01.TabStop = False
        '
        'm_SendTo_02
        '
        Me.m_SendTo_02.Location = New System.Drawing.Point(468, 100)
        Me.m_SendTo_02.MaxLength = 75
        Me.m_SendTo_02.Name = "m_SendTo_02"
        Me.m_SendTo_02.Size = New System.Drawing.Size(300, 20)
        Me.m_SendTo_02.TabIndex = 63
        Me.m_SendTo_02.TabStop = False
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(289, 107)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(82, 17)
        Me.m_Working.TabIndex = 69
        Me.m_Working.Text = "Working..."
        '
        'PrtFormLetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 611)
        Me.Controls.Add(Label182)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.CmdEmail)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.m_SendTo_01)
        Me.Controls.Add(Me.m_SendTo_02)
        Me.Controls.Add(Me.LetterC_noteTextBox)
        Me.Controls.Add(Me.LetterC_addr4TextBox)
        Me.Controls.Add(Me.LetterC_addr3TextBox)
        Me.Controls.Add(Me.LetterC_addr2TextBox)
        Me.Controls.Add(Me.LetterC_addr1TextBox)
        Me.Controls.Add(Me.LetterC_companyTextBox)
        Me.Controls.Add(Me.LetterC_keyidTextBox)
        Me.Controls.Add(Me.m_CustName)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_ReportCombo)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdOpenWord)
        Me.Controls.Add(Me.CmdPrt)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 650)
        Me.MinimumSize = New System.Drawing.Size(800, 650)
        Me.Name = "PrtFormLetter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Form Letter"
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WDOmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdOpenWord As System.Windows.Forms.Button
    Friend WithEvents CmdPrt As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents m_ReportCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManager1 As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents ShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents m_CustName As System.Windows.Forms.Label
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents WDOmasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WDOmasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.WDOmasterTableAdapter
    Friend WithEvents TableAdapterManager2 As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LetterC_noteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterC_addr4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterC_addr3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterC_addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterC_addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterC_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetterC_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CmdEmail As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents m_SendTo_01 As System.Windows.Forms.TextBox
    Friend WithEvents m_SendTo_02 As System.Windows.Forms.TextBox
    Friend WithEvents m_Working As System.Windows.Forms.Label
End Class
