<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectCrdCard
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
        Dim Label150 As System.Windows.Forms.Label
        Dim Label151 As System.Windows.Forms.Label
        Dim Label152 As System.Windows.Forms.Label
        Dim Label149 As System.Windows.Forms.Label
        Dim Label144 As System.Windows.Forms.Label
        Dim Label145 As System.Windows.Forms.Label
        Dim Label146 As System.Windows.Forms.Label
        Dim Label147 As System.Windows.Forms.Label
        Dim Label148 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectCrdCard))
        Me.CardCancelCmd = New System.Windows.Forms.Button()
        Me.CardApplyCmd = New System.Windows.Forms.Button()
        Me.CardSelectCmd = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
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
        Label150 = New System.Windows.Forms.Label()
        Label151 = New System.Windows.Forms.Label()
        Label152 = New System.Windows.Forms.Label()
        Label149 = New System.Windows.Forms.Label()
        Label144 = New System.Windows.Forms.Label()
        Label145 = New System.Windows.Forms.Label()
        Label146 = New System.Windows.Forms.Label()
        Label147 = New System.Windows.Forms.Label()
        Label148 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label150
        '
        Label150.AutoSize = True
        Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label150.Location = New System.Drawing.Point(387, 160)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(65, 15)
        Label150.TabIndex = 201
        Label150.Text = "Expiration:"
        '
        'Label151
        '
        Label151.AutoSize = True
        Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label151.Location = New System.Drawing.Point(387, 131)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(79, 15)
        Label151.TabIndex = 200
        Label151.Text = "Card V-Code:"
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label152.Location = New System.Drawing.Point(387, 104)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(84, 15)
        Label152.TabIndex = 199
        Label152.Text = "Card Number:"
        '
        'Label149
        '
        Label149.AutoSize = True
        Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.Location = New System.Drawing.Point(381, 73)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(83, 15)
        Label149.TabIndex = 198
        Label149.Text = "Credit Card:"
        '
        'Label144
        '
        Label144.AutoSize = True
        Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label144.Location = New System.Drawing.Point(26, 158)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(64, 15)
        Label144.TabIndex = 194
        Label144.Text = "Address 4:"
        '
        'Label145
        '
        Label145.AutoSize = True
        Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label145.Location = New System.Drawing.Point(26, 138)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(64, 15)
        Label145.TabIndex = 193
        Label145.Text = "Address 3:"
        '
        'Label146
        '
        Label146.AutoSize = True
        Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label146.Location = New System.Drawing.Point(26, 118)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(64, 15)
        Label146.TabIndex = 192
        Label146.Text = "Address 2:"
        '
        'Label147
        '
        Label147.AutoSize = True
        Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label147.Location = New System.Drawing.Point(26, 98)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(64, 15)
        Label147.TabIndex = 191
        Label147.Text = "Address 1:"
        '
        'Label148
        '
        Label148.AutoSize = True
        Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.Location = New System.Drawing.Point(8, 71)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(105, 15)
        Label148.TabIndex = 190
        Label148.Text = "Name On Card:"
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(314, 246)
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
        'CardCancelCmd
        '
        Me.CardCancelCmd.Location = New System.Drawing.Point(611, 220)
        Me.CardCancelCmd.Name = "CardCancelCmd"
        Me.CardCancelCmd.Size = New System.Drawing.Size(75, 23)
        Me.CardCancelCmd.TabIndex = 2
        Me.CardCancelCmd.Text = "Cancel"
        Me.CardCancelCmd.UseVisualStyleBackColor = True
        '
        'CardApplyCmd
        '
        Me.CardApplyCmd.Location = New System.Drawing.Point(533, 220)
        Me.CardApplyCmd.Name = "CardApplyCmd"
        Me.CardApplyCmd.Size = New System.Drawing.Size(75, 23)
        Me.CardApplyCmd.TabIndex = 1
        Me.CardApplyCmd.Text = "Apply"
        Me.CardApplyCmd.UseVisualStyleBackColor = True
        '
        'CardSelectCmd
        '
        Me.CardSelectCmd.Location = New System.Drawing.Point(455, 220)
        Me.CardSelectCmd.Name = "CardSelectCmd"
        Me.CardSelectCmd.Size = New System.Drawing.Size(75, 23)
        Me.CardSelectCmd.TabIndex = 0
        Me.CardSelectCmd.Text = "Select"
        Me.CardSelectCmd.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(694, 264)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Location = New System.Drawing.Point(6, 59)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(364, 145)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(373, 59)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(313, 145)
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
        'SelectCrdCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 264)
        Me.Controls.Add(Me.C_CardNameTextBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.C_cardexpdteDateTimePicker)
        Me.Controls.Add(Me.C_cardvcodeTextBox)
        Me.Controls.Add(Me.C_cardnumberTextBox)
        Me.Controls.Add(Label150)
        Me.Controls.Add(Label151)
        Me.Controls.Add(Label152)
        Me.Controls.Add(Label149)
        Me.Controls.Add(Me.C_nameCardTextBox)
        Me.Controls.Add(Label144)
        Me.Controls.Add(Label145)
        Me.Controls.Add(Label146)
        Me.Controls.Add(Me.C_addr4CardTextBox)
        Me.Controls.Add(Me.C_addr3CardTextBox)
        Me.Controls.Add(Me.C_addr2CardTextBox)
        Me.Controls.Add(Label147)
        Me.Controls.Add(Me.C_addr1CardTextBox)
        Me.Controls.Add(Label148)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CardCancelCmd)
        Me.Controls.Add(Me.CardApplyCmd)
        Me.Controls.Add(Me.CardSelectCmd)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(710, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(710, 300)
        Me.Name = "SelectCrdCard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credit Card"
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CardCancelCmd As System.Windows.Forms.Button
    Friend WithEvents CardApplyCmd As System.Windows.Forms.Button
    Friend WithEvents CardSelectCmd As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents C_cardexpdteDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents C_cardvcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_cardnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_nameCardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr4CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr3CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr2CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr1CardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_addr4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents CardTranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CardTranTableAdapter As EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_CardNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents BillingBindingSource As BindingSource
    Friend WithEvents BillingTableAdapter As CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManagerCust As CustomerDataSetTableAdapters.TableAdapterManager
End Class
