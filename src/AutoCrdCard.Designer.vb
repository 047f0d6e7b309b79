<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AutoCrdCard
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
        components = New System.ComponentModel.Container()
        Dim LabelA1121 As System.Windows.Forms.Label
        Dim LabelA1122 As System.Windows.Forms.Label
        Dim LabelA1123 As System.Windows.Forms.Label
        Dim LabelA1124 As System.Windows.Forms.Label
        Dim LabelA1125 As System.Windows.Forms.Label
        Dim LabelA1126 As System.Windows.Forms.Label
        Dim LabelA1127 As System.Windows.Forms.Label
        Dim LabelA1128 As System.Windows.Forms.Label
        Dim LabelA1129 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AutoCrdCard))
        Me.C_addr4TextBox = New System.Windows.Forms.TextBox()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.C_cardexpdteDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_cardvcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_cardnumberTextBox = New System.Windows.Forms.TextBox()
        Me.C_nameCardTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr4CardTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr3CardTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr2CardTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr1CardTextBox = New System.Windows.Forms.TextBox()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.CardTranBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CardTranTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter()
        Me.TableAdapterManager = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.C_CardNameTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.CreditCardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CreditCardTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter()
        LabelA1121 = New System.Windows.Forms.Label()
        LabelA1122 = New System.Windows.Forms.Label()
        LabelA1123 = New System.Windows.Forms.Label()
        LabelA1124 = New System.Windows.Forms.Label()
        LabelA1125 = New System.Windows.Forms.Label()
        LabelA1126 = New System.Windows.Forms.Label()
        LabelA1127 = New System.Windows.Forms.Label()
        LabelA1128 = New System.Windows.Forms.Label()
        LabelA1129 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditCardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelA1121
        '
        LabelA1121.AutoSize = True
        LabelA1121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1121.Location = New System.Drawing.Point(387, 160)
        LabelA1121.Name = "Label150"
        LabelA1121.Size = New System.Drawing.Size(65, 15)
        LabelA1121.TabIndex = 201
        LabelA1121.Text = "Expiration:"
        '
        'LabelA1122
        '
        LabelA1122.AutoSize = True
        LabelA1122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1122.Location = New System.Drawing.Point(387, 131)
        LabelA1122.Name = "Label151"
        LabelA1122.Size = New System.Drawing.Size(79, 15)
        LabelA1122.TabIndex = 200
        LabelA1122.Text = "Card V-Code:"
        '
        'LabelA1123
        '
        LabelA1123.AutoSize = True
        LabelA1123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1123.Location = New System.Drawing.Point(387, 104)
        LabelA1123.Name = "Label152"
        LabelA1123.Size = New System.Drawing.Size(84, 15)
        LabelA1123.TabIndex = 199
        LabelA1123.Text = "Card Number:"
        '
        'LabelA1124
        '
        LabelA1124.AutoSize = True
        LabelA1124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1124.Location = New System.Drawing.Point(381, 73)
        LabelA1124.Name = "Label149"
        LabelA1124.Size = New System.Drawing.Size(83, 15)
        LabelA1124.TabIndex = 198
        LabelA1124.Text = "Credit Card:"
        '
        'LabelA1125
        '
        LabelA1125.AutoSize = True
        LabelA1125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1125.Location = New System.Drawing.Point(26, 158)
        LabelA1125.Name = "Label144"
        LabelA1125.Size = New System.Drawing.Size(64, 15)
        LabelA1125.TabIndex = 194
        LabelA1125.Text = "Address 4:"
        '
        'LabelA1126
        '
        LabelA1126.AutoSize = True
        LabelA1126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1126.Location = New System.Drawing.Point(26, 138)
        LabelA1126.Name = "Label145"
        LabelA1126.Size = New System.Drawing.Size(64, 15)
        LabelA1126.TabIndex = 193
        LabelA1126.Text = "Address 3:"
        '
        'LabelA1127
        '
        LabelA1127.AutoSize = True
        LabelA1127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1127.Location = New System.Drawing.Point(26, 118)
        LabelA1127.Name = "Label146"
        LabelA1127.Size = New System.Drawing.Size(64, 15)
        LabelA1127.TabIndex = 192
        LabelA1127.Text = "Address 2:"
        '
        'LabelA1128
        '
        LabelA1128.AutoSize = True
        LabelA1128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1128.Location = New System.Drawing.Point(26, 98)
        LabelA1128.Name = "Label147"
        LabelA1128.Size = New System.Drawing.Size(64, 15)
        LabelA1128.TabIndex = 191
        LabelA1128.Text = "Address 1:"
        '
        'LabelA1129
        '
        LabelA1129.AutoSize = True
        LabelA1129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelA1129.Location = New System.Drawing.Point(7, 70)
        LabelA1129.Name = "Label148"
        LabelA1129.Size = New System.Drawing.Size(105, 15)
        LabelA1129.TabIndex = 190
        LabelA1129.Text = "Name On Card:"
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(314, 188)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(375, 4)
        Label3.TabIndex = 253
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(13, 22)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(670, 4)
        Label19.TabIndex = 252
        '
        'C_addr4TextBox
        '
        Me.C_addr4TextBox.Location = New System.Drawing.Point(133, 436)
        Me.C_addr4TextBox.Name = "C_addr4TextBox"
        Me.C_addr4TextBox.ReadOnly = True
        Me.C_addr4TextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_addr4TextBox.TabIndex = 0
        Me.C_addr4TextBox.TabStop = False
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(11, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(155, 15)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Credit Card Selection..."
        '
        'C_cardexpdteDateTimePicker
        '
        Me.C_cardexpdteDateTimePicker.Enabled = False
        Me.C_cardexpdteDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.C_cardexpdteDateTimePicker.Location = New System.Drawing.Point(474, 155)
        Me.C_cardexpdteDateTimePicker.Name = "C_cardexpdteDateTimePicker"
        Me.C_cardexpdteDateTimePicker.Size = New System.Drawing.Size(90, 20)
        Me.C_cardexpdteDateTimePicker.TabIndex = 257
        Me.C_cardexpdteDateTimePicker.TabStop = False
        '
        'C_cardvcodeTextBox
        '
        Me.C_cardvcodeTextBox.Enabled = False
        Me.C_cardvcodeTextBox.Location = New System.Drawing.Point(475, 127)
        Me.C_cardvcodeTextBox.MaxLength = 6
        Me.C_cardvcodeTextBox.Name = "C_cardvcodeTextBox"
        Me.C_cardvcodeTextBox.Size = New System.Drawing.Size(50, 20)
        Me.C_cardvcodeTextBox.TabIndex = 256
        Me.C_cardvcodeTextBox.TabStop = False
        '
        'C_cardnumberTextBox
        '
        Me.C_cardnumberTextBox.Enabled = False
        Me.C_cardnumberTextBox.Location = New System.Drawing.Point(475, 101)
        Me.C_cardnumberTextBox.MaxLength = 20
        Me.C_cardnumberTextBox.Name = "C_cardnumberTextBox"
        Me.C_cardnumberTextBox.Size = New System.Drawing.Size(175, 20)
        Me.C_cardnumberTextBox.TabIndex = 255
        Me.C_cardnumberTextBox.TabStop = False
        '
        'C_nameCardTextBox
        '
        Me.C_nameCardTextBox.Location = New System.Drawing.Point(113, 67)
        Me.C_nameCardTextBox.MaxLength = 50
        Me.C_nameCardTextBox.Name = "C_nameCardTextBox"
        Me.C_nameCardTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_nameCardTextBox.TabIndex = 10
        '
        'C_addr4CardTextBox
        '
        Me.C_addr4CardTextBox.Location = New System.Drawing.Point(113, 156)
        Me.C_addr4CardTextBox.MaxLength = 50
        Me.C_addr4CardTextBox.Name = "C_addr4CardTextBox"
        Me.C_addr4CardTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr4CardTextBox.TabIndex = 14
        '
        'C_addr3CardTextBox
        '
        Me.C_addr3CardTextBox.Location = New System.Drawing.Point(113, 135)
        Me.C_addr3CardTextBox.MaxLength = 50
        Me.C_addr3CardTextBox.Name = "C_addr3CardTextBox"
        Me.C_addr3CardTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr3CardTextBox.TabIndex = 13
        '
        'C_addr2CardTextBox
        '
        Me.C_addr2CardTextBox.Location = New System.Drawing.Point(113, 114)
        Me.C_addr2CardTextBox.MaxLength = 50
        Me.C_addr2CardTextBox.Name = "C_addr2CardTextBox"
        Me.C_addr2CardTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr2CardTextBox.TabIndex = 12
        '
        'C_addr1CardTextBox
        '
        Me.C_addr1CardTextBox.Location = New System.Drawing.Point(113, 93)
        Me.C_addr1CardTextBox.MaxLength = 50
        Me.C_addr1CardTextBox.Name = "C_addr1CardTextBox"
        Me.C_addr1CardTextBox.Size = New System.Drawing.Size(250, 20)
        Me.C_addr1CardTextBox.TabIndex = 11
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CardTranBindingSource
        '
        Me.CardTranBindingSource.DataMember = "CardTran"
        Me.CardTranBindingSource.DataSource = Me.OrdersDataSet
        '
        'CardTranTableAdapter
        '
        Me.CardTranTableAdapter.ClearBeforeFill = True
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
        'C_CardNameTextBox
        '
        Me.C_CardNameTextBox.Enabled = False
        Me.C_CardNameTextBox.Location = New System.Drawing.Point(475, 71)
        Me.C_CardNameTextBox.MaxLength = 20
        Me.C_CardNameTextBox.Name = "C_CardNameTextBox"
        Me.C_CardNameTextBox.Size = New System.Drawing.Size(175, 20)
        Me.C_CardNameTextBox.TabIndex = 254
        Me.C_CardNameTextBox.TabStop = False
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
        Me.TableAdapterManagerCust.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManagerCust.ShipToTableAdapter = Nothing
        Me.TableAdapterManagerCust.SubCustListTableAdapter = Nothing
        Me.TableAdapterManagerCust.SysDiscTableAdapter = Nothing
        Me.TableAdapterManagerCust.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CreditCardBindingSource
        '
        Me.CreditCardBindingSource.DataMember = "CreditCard"
        Me.CreditCardBindingSource.DataSource = Me.CustomerDataSet
        '
        'CreditCardTableAdapter
        '
        Me.CreditCardTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(73, 215)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(416, 15)
        Label1.TabIndex = 258
        Label1.Text = "Setting Default Credit Card Up For This Order..... Please Wait....."
        '
        'AutoCrdCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 264)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.C_CardNameTextBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.C_cardexpdteDateTimePicker)
        Me.Controls.Add(Me.C_cardvcodeTextBox)
        Me.Controls.Add(Me.C_cardnumberTextBox)
        Me.Controls.Add(LabelA1121)
        Me.Controls.Add(LabelA1122)
        Me.Controls.Add(LabelA1123)
        Me.Controls.Add(LabelA1124)
        Me.Controls.Add(Me.C_nameCardTextBox)
        Me.Controls.Add(LabelA1125)
        Me.Controls.Add(LabelA1126)
        Me.Controls.Add(LabelA1127)
        Me.Controls.Add(Me.C_addr4CardTextBox)
        Me.Controls.Add(Me.C_addr3CardTextBox)
        Me.Controls.Add(Me.C_addr2CardTextBox)
        Me.Controls.Add(LabelA1128)
        Me.Controls.Add(Me.C_addr1CardTextBox)
        Me.Controls.Add(LabelA1129)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(710, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(710, 300)
        Me.Name = "AutoCrdCard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credit Card"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditCardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents C_cardexpdteDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents C_cardvcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_cardnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_nameCardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr4CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr3CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr2CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr1CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents CardTranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CardTranTableAdapter As EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_CardNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CreditCardBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CreditCardTableAdapter As EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter
End Class
