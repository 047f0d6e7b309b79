<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysStartUp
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim cLab1 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysStartUp))
        Me.m_PhoneNumber = New System.Windows.Forms.Label()
        Me.PurchaseLink = New System.Windows.Forms.LinkLabel()
        Me.m_DaysLeft = New System.Windows.Forms.TextBox()
        Me.m_ActivationKey = New System.Windows.Forms.TextBox()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdContinue = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.AkSystemDataSet = New EvmeRel.akSystemDataSet()
        Me.SysIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysIDTableAdapter = New EvmeRel.akSystemDataSetTableAdapters.SysIDTableAdapter()
        Me.TableAdapterManagerAK = New EvmeRel.akSystemDataSetTableAdapters.TableAdapterManager()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.UserLicenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserLicenseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UserLicenseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.vp_Body = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
        Me.TableAdapterManagerGL = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.SubCustListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubCustListTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SubCustListTableAdapter()
        Me.TableAdapterManagerCust = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.SubInvtListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubInvtListTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        cLab1 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        CType(Me.AkSystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserLicenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubCustListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(110, 265)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(195, 15)
        Label1.TabIndex = 59
        Label1.Text = "Example: G5D7-3H62-R5A5-4K37"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(72, 243)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(97, 17)
        Label5.TabIndex = 57
        Label5.Text = "Activation Key"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(49, 198)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(356, 34)
        Label4.TabIndex = 56
        Label4.Text = "Do you already have your Activation Key? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then enter it e" & _
    "xactly as shown including the dashes (-)."
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(31, 144)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(522, 17)
        Label3.TabIndex = 55
        Label3.Text = "You can purchase this program at any time, simply click link below to learn more." & _
    ".."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(457, 118)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(171, 17)
        Label2.TabIndex = 54
        Label2.Text = "days left on this trial offer."
        '
        'cLab1
        '
        cLab1.AutoSize = True
        cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab1.Location = New System.Drawing.Point(30, 119)
        cLab1.Name = "cLab1"
        cLab1.Size = New System.Drawing.Size(397, 17)
        cLab1.TabIndex = 53
        cLab1.Text = "Thank You for your interest in this software product, you have" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label6
        '
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label6.Location = New System.Drawing.Point(31, 103)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(600, 4)
        Label6.TabIndex = 250
        '
        'Label7
        '
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label7.Location = New System.Drawing.Point(31, 190)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(600, 4)
        Label7.TabIndex = 251
        '
        'Label8
        '
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label8.Location = New System.Drawing.Point(384, 296)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(200, 4)
        Label8.TabIndex = 252
        '
        'Label9
        '
        Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label9.Location = New System.Drawing.Point(22, 28)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(300, 4)
        Label9.TabIndex = 253
        '
        'm_PhoneNumber
        '
        Me.m_PhoneNumber.AutoSize = True
        Me.m_PhoneNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_PhoneNumber.Location = New System.Drawing.Point(12, 286)
        Me.m_PhoneNumber.Name = "m_PhoneNumber"
        Me.m_PhoneNumber.Size = New System.Drawing.Size(99, 15)
        Me.m_PhoneNumber.TabIndex = 60
        Me.m_PhoneNumber.Text = "PhoneNumber"
        '
        'PurchaseLink
        '
        Me.PurchaseLink.AutoSize = True
        Me.PurchaseLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurchaseLink.LinkArea = New System.Windows.Forms.LinkArea(0, 45)
        Me.PurchaseLink.Location = New System.Drawing.Point(295, 168)
        Me.PurchaseLink.Name = "PurchaseLink"
        Me.PurchaseLink.Size = New System.Drawing.Size(256, 15)
        Me.PurchaseLink.TabIndex = 58
        Me.PurchaseLink.TabStop = True
        Me.PurchaseLink.Text = "Learn more on how to purchase this product..."
        '
        'm_DaysLeft
        '
        Me.m_DaysLeft.CausesValidation = False
        Me.m_DaysLeft.Location = New System.Drawing.Point(429, 117)
        Me.m_DaysLeft.MaxLength = 2
        Me.m_DaysLeft.Name = "m_DaysLeft"
        Me.m_DaysLeft.ReadOnly = True
        Me.m_DaysLeft.Size = New System.Drawing.Size(25, 20)
        Me.m_DaysLeft.TabIndex = 49
        Me.m_DaysLeft.TabStop = False
        Me.m_DaysLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm_ActivationKey
        '
        Me.m_ActivationKey.Location = New System.Drawing.Point(172, 242)
        Me.m_ActivationKey.MaxLength = 19
        Me.m_ActivationKey.Name = "m_ActivationKey"
        Me.m_ActivationKey.Size = New System.Drawing.Size(130, 20)
        Me.m_ActivationKey.TabIndex = 48
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(19, 7)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 52
        Me.FormHeader.Text = "Template Setup"
        '
        'CmdContinue
        '
        Me.CmdContinue.Location = New System.Drawing.Point(460, 269)
        Me.CmdContinue.Name = "CmdContinue"
        Me.CmdContinue.Size = New System.Drawing.Size(125, 23)
        Me.CmdContinue.TabIndex = 51
        Me.CmdContinue.Text = "Continue with trial offer"
        Me.CmdContinue.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(382, 269)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 50
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'AkSystemDataSet
        '
        Me.AkSystemDataSet.DataSetName = "akSystemDataSet"
        Me.AkSystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SysIDBindingSource
        '
        Me.SysIDBindingSource.DataMember = "SysID"
        Me.SysIDBindingSource.DataSource = Me.AkSystemDataSet
        '
        'SysIDTableAdapter
        '
        Me.SysIDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerAK
        '
        Me.TableAdapterManagerAK.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerAK.SysIDTableAdapter = Me.SysIDTableAdapter
        Me.TableAdapterManagerAK.UpdateOrder = EvmeRel.akSystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserLicenseBindingSource
        '
        Me.UserLicenseBindingSource.DataMember = "UserLicense"
        Me.UserLicenseBindingSource.DataSource = Me.SystemDataSet
        '
        'UserLicenseTableAdapter
        '
        Me.UserLicenseTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.UserLicenseTableAdapter = Me.UserLicenseTableAdapter
        Me.TableAdapterManager.UsersTableAdapter = Nothing
        Me.TableAdapterManager.WarehouseTableAdapter = Nothing
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'vp_Body
        '
        Me.vp_Body.Location = New System.Drawing.Point(22, 43)
        Me.vp_Body.Multiline = True
        Me.vp_Body.Name = "vp_Body"
        Me.vp_Body.ReadOnly = True
        Me.vp_Body.Size = New System.Drawing.Size(100, 20)
        Me.vp_Body.TabIndex = 106
        Me.vp_Body.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1500
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GLsystemBindingSource
        '
        Me.GLsystemBindingSource.DataMember = "GLsystem"
        Me.GLsystemBindingSource.DataSource = Me.GeneralDataSet
        '
        'GLsystemTableAdapter
        '
        Me.GLsystemTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerGL
        '
        Me.TableAdapterManagerGL.AccountsTableAdapter = Nothing
        Me.TableAdapterManagerGL.apDetailsTableAdapter = Nothing
        Me.TableAdapterManagerGL.apDistributionTableAdapter = Nothing
        Me.TableAdapterManagerGL.apMasterTableAdapter = Nothing
        Me.TableAdapterManagerGL.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManagerGL.apRegisterTableAdapter = Nothing
        Me.TableAdapterManagerGL.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerGL.BusStatusTableAdapter = Nothing
        Me.TableAdapterManagerGL.GLsystemTableAdapter = Me.GLsystemTableAdapter
        Me.TableAdapterManagerGL.JournalTableAdapter = Nothing
        Me.TableAdapterManagerGL.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManagerGL.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManagerGL.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Main_Logo_2015_Small
        Me.PictureBox1.Location = New System.Drawing.Point(359, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(285, 91)
        Me.PictureBox1.TabIndex = 107
        Me.PictureBox1.TabStop = False
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SubCustListBindingSource
        '
        Me.SubCustListBindingSource.DataMember = "SubCustList"
        Me.SubCustListBindingSource.DataSource = Me.CustomerDataSet
        '
        'SubCustListTableAdapter
        '
        Me.SubCustListTableAdapter.ClearBeforeFill = True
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
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SubInvtListBindingSource
        '
        Me.SubInvtListBindingSource.DataMember = "SubInvtList"
        Me.SubInvtListBindingSource.DataSource = Me.InventoryDataSet
        '
        'SubInvtListTableAdapter
        '
        Me.SubInvtListTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Nothing
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Nothing
        Me.TableAdapterManagerInvt.Connection = Nothing
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Nothing
        Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'SysStartUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 309)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.vp_Body)
        Me.Controls.Add(Me.m_PhoneNumber)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.PurchaseLink)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_DaysLeft)
        Me.Controls.Add(Me.m_ActivationKey)
        Me.Controls.Add(cLab1)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdContinue)
        Me.Controls.Add(Me.CmdApply)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 345)
        Me.MinimumSize = New System.Drawing.Size(660, 345)
        Me.Name = "SysStartUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System StartUp"
        CType(Me.AkSystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserLicenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubCustListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubInvtListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_PhoneNumber As System.Windows.Forms.Label
    Friend WithEvents PurchaseLink As System.Windows.Forms.LinkLabel
    Friend WithEvents m_DaysLeft As System.Windows.Forms.TextBox
    Friend WithEvents m_ActivationKey As System.Windows.Forms.TextBox
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdContinue As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents AkSystemDataSet As EvmeRel.akSystemDataSet
    Friend WithEvents SysIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysIDTableAdapter As EvmeRel.akSystemDataSetTableAdapters.SysIDTableAdapter
    Friend WithEvents TableAdapterManagerAK As EvmeRel.akSystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents UserLicenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserLicenseTableAdapter As EvmeRel.SystemDataSetTableAdapters.UserLicenseTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents vp_Body As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents GLsystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLsystemTableAdapter As EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManagerGL As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents SubCustListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubCustListTableAdapter As EvmeRel.CustomerDataSetTableAdapters.SubCustListTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents SubInvtListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SubInvtListTableAdapter As EvmeRel.InventoryDataSetTableAdapters.SubInvtListTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
End Class
