<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MassEmail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label62 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label182 As System.Windows.Forms.Label
        Dim Label197 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MassEmail))
        Me.vp_SendTo = New System.Windows.Forms.TextBox()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.SetHeader = New System.Windows.Forms.Label()
        Me.UsersTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter()
        Me.vp_Sendcc = New System.Windows.Forms.TextBox()
        Me.vp_SendFrom = New System.Windows.Forms.TextBox()
        Me.vp_SendBcc = New System.Windows.Forms.TextBox()
        Me.vp_Subject = New System.Windows.Forms.TextBox()
        Me.vp_Attachment = New System.Windows.Forms.TextBox()
        Me.vp_Body = New System.Windows.Forms.RichTextBox()
        Me.vp_Signature = New System.Windows.Forms.RichTextBox()
        Me.CmdAttachment = New System.Windows.Forms.Button()
        Me.m_BillCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_SrvCheckBox = New System.Windows.Forms.CheckBox()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_ActiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_TotBillTextBox = New System.Windows.Forms.TextBox()
        Me.m_TotSrvTextBox = New System.Windows.Forms.TextBox()
        Me.CmdLoad = New System.Windows.Forms.Button()
        Me.m_ActiveHeader = New System.Windows.Forms.Label()
        Me.m_TotCntTextBox = New System.Windows.Forms.Label()
        Me.m_PanelProgress = New System.Windows.Forms.Panel()
        Me.m_ProGressHeader = New System.Windows.Forms.Label()
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.CmdTestEmail = New System.Windows.Forms.Button()
        Me.m_UseBccCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_BccLabel = New System.Windows.Forms.Label()
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
        Me.TableAdapterManager2 = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.m_LinkImportBody = New System.Windows.Forms.LinkLabel()
        Me.m_ProSendEmailLabel = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label182 = New System.Windows.Forms.Label()
        Label197 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.m_PanelProgress.SuspendLayout()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(16, 175)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(54, 15)
        Label62.TabIndex = 114
        Label62.Text = "Body...."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(29, 113)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(77, 15)
        Label2.TabIndex = 118
        Label2.Text = "Send From..."
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(36, 135)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(57, 15)
        Label4.TabIndex = 122
        Label4.Text = "Subject..."
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(36, 157)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(68, 15)
        Label5.TabIndex = 124
        Label5.Text = "Attachment"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(16, 445)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(81, 15)
        Label6.TabIndex = 128
        Label6.Text = "Signature..."
        '
        'Label182
        '
        Label182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label182.Location = New System.Drawing.Point(402, 503)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(255, 4)
        Label182.TabIndex = 226
        '
        'Label197
        '
        Label197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label197.Location = New System.Drawing.Point(24, 25)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(625, 4)
        Label197.TabIndex = 225
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(109, 78)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(300, 4)
        Label3.TabIndex = 230
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(4, 5)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(195, 15)
        Label1.TabIndex = 235
        Label1.Text = "Send Mass eMail Progress... "
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(56, 80)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(548, 15)
        Label7.TabIndex = 236
        Label7.Text = "If you would like to Stop Processing, Press the Cancel Button when you see ""Work" & _
    "ing Please Wait...."""
        '
        'vp_SendTo
        '
        Me.vp_SendTo.Location = New System.Drawing.Point(4, 212)
        Me.vp_SendTo.MaxLength = 75
        Me.vp_SendTo.Name = "vp_SendTo"
        Me.vp_SendTo.ReadOnly = True
        Me.vp_SendTo.Size = New System.Drawing.Size(10, 20)
        Me.vp_SendTo.TabIndex = 0
        Me.vp_SendTo.TabStop = False
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(582, 511)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 11
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Enabled = False
        Me.CmdApply.Location = New System.Drawing.Point(504, 511)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 10
        Me.CmdApply.Text = "Send"
        Me.CmdApply.UseVisualStyleBackColor = True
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
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 6)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(166, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Send Out Mass eMail..."
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CatalogTableAdapter = Nothing
        Me.TableAdapterManager.ChopMatrixTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.WarehouseTableAdapter = Nothing
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'SetHeader
        '
        Me.SetHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHeader.Location = New System.Drawing.Point(270, 2)
        Me.SetHeader.Name = "SetHeader"
        Me.SetHeader.Size = New System.Drawing.Size(362, 17)
        Me.SetHeader.TabIndex = 32
        Me.SetHeader.Text = "Current Record...."
        Me.SetHeader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'vp_Sendcc
        '
        Me.vp_Sendcc.Location = New System.Drawing.Point(4, 233)
        Me.vp_Sendcc.MaxLength = 500
        Me.vp_Sendcc.Name = "vp_Sendcc"
        Me.vp_Sendcc.ReadOnly = True
        Me.vp_Sendcc.Size = New System.Drawing.Size(10, 20)
        Me.vp_Sendcc.TabIndex = 1
        Me.vp_Sendcc.TabStop = False
        '
        'vp_SendFrom
        '
        Me.vp_SendFrom.Location = New System.Drawing.Point(108, 110)
        Me.vp_SendFrom.MaxLength = 75
        Me.vp_SendFrom.Name = "vp_SendFrom"
        Me.vp_SendFrom.ReadOnly = True
        Me.vp_SendFrom.Size = New System.Drawing.Size(528, 20)
        Me.vp_SendFrom.TabIndex = 0
        Me.vp_SendFrom.TabStop = False
        '
        'vp_SendBcc
        '
        Me.vp_SendBcc.Location = New System.Drawing.Point(4, 254)
        Me.vp_SendBcc.MaxLength = 1500
        Me.vp_SendBcc.Name = "vp_SendBcc"
        Me.vp_SendBcc.ReadOnly = True
        Me.vp_SendBcc.Size = New System.Drawing.Size(10, 20)
        Me.vp_SendBcc.TabIndex = 2
        Me.vp_SendBcc.TabStop = False
        '
        'vp_Subject
        '
        Me.vp_Subject.Location = New System.Drawing.Point(108, 133)
        Me.vp_Subject.MaxLength = 75
        Me.vp_Subject.Name = "vp_Subject"
        Me.vp_Subject.Size = New System.Drawing.Size(528, 20)
        Me.vp_Subject.TabIndex = 3
        '
        'vp_Attachment
        '
        Me.vp_Attachment.Location = New System.Drawing.Point(133, 154)
        Me.vp_Attachment.MaxLength = 150
        Me.vp_Attachment.Name = "vp_Attachment"
        Me.vp_Attachment.Size = New System.Drawing.Size(503, 20)
        Me.vp_Attachment.TabIndex = 4
        '
        'vp_Body
        '
        Me.vp_Body.EnableAutoDragDrop = True
        Me.vp_Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vp_Body.Location = New System.Drawing.Point(19, 196)
        Me.vp_Body.Name = "vp_Body"
        Me.vp_Body.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.vp_Body.Size = New System.Drawing.Size(616, 250)
        Me.vp_Body.TabIndex = 5
        Me.vp_Body.Text = ""
        '
        'vp_Signature
        '
        Me.vp_Signature.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "c_emailsign", True))
        Me.vp_Signature.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vp_Signature.Location = New System.Drawing.Point(19, 465)
        Me.vp_Signature.Name = "vp_Signature"
        Me.vp_Signature.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.vp_Signature.Size = New System.Drawing.Size(372, 65)
        Me.vp_Signature.TabIndex = 6
        Me.vp_Signature.Text = ""
        '
        'CmdAttachment
        '
        Me.CmdAttachment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAttachment.Location = New System.Drawing.Point(106, 154)
        Me.CmdAttachment.Name = "CmdAttachment"
        Me.CmdAttachment.Size = New System.Drawing.Size(25, 20)
        Me.CmdAttachment.TabIndex = 129
        Me.CmdAttachment.TabStop = False
        Me.CmdAttachment.Text = "....."
        Me.CmdAttachment.UseVisualStyleBackColor = True
        '
        'm_BillCheckBox
        '
        Me.m_BillCheckBox.AutoSize = True
        Me.m_BillCheckBox.Location = New System.Drawing.Point(110, 35)
        Me.m_BillCheckBox.Name = "m_BillCheckBox"
        Me.m_BillCheckBox.Size = New System.Drawing.Size(139, 17)
        Me.m_BillCheckBox.TabIndex = 227
        Me.m_BillCheckBox.TabStop = False
        Me.m_BillCheckBox.Text = "Include Billing Accounts"
        Me.m_BillCheckBox.UseVisualStyleBackColor = True
        '
        'm_SrvCheckBox
        '
        Me.m_SrvCheckBox.AutoSize = True
        Me.m_SrvCheckBox.Location = New System.Drawing.Point(110, 56)
        Me.m_SrvCheckBox.Name = "m_SrvCheckBox"
        Me.m_SrvCheckBox.Size = New System.Drawing.Size(146, 17)
        Me.m_SrvCheckBox.TabIndex = 228
        Me.m_SrvCheckBox.TabStop = False
        Me.m_SrvCheckBox.Text = "Include ShipTo Accounts"
        Me.m_SrvCheckBox.UseVisualStyleBackColor = True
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
        'm_ActiveCheckBox
        '
        Me.m_ActiveCheckBox.AutoSize = True
        Me.m_ActiveCheckBox.Location = New System.Drawing.Point(110, 88)
        Me.m_ActiveCheckBox.Name = "m_ActiveCheckBox"
        Me.m_ActiveCheckBox.Size = New System.Drawing.Size(130, 17)
        Me.m_ActiveCheckBox.TabIndex = 229
        Me.m_ActiveCheckBox.TabStop = False
        Me.m_ActiveCheckBox.Text = "Active/In-Active/Both"
        Me.m_ActiveCheckBox.ThreeState = True
        Me.m_ActiveCheckBox.UseVisualStyleBackColor = True
        '
        'm_TotBillTextBox
        '
        Me.m_TotBillTextBox.Location = New System.Drawing.Point(326, 34)
        Me.m_TotBillTextBox.MaxLength = 14
        Me.m_TotBillTextBox.Name = "m_TotBillTextBox"
        Me.m_TotBillTextBox.ReadOnly = True
        Me.m_TotBillTextBox.Size = New System.Drawing.Size(80, 20)
        Me.m_TotBillTextBox.TabIndex = 231
        Me.m_TotBillTextBox.TabStop = False
        Me.m_TotBillTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotSrvTextBox
        '
        Me.m_TotSrvTextBox.Location = New System.Drawing.Point(326, 55)
        Me.m_TotSrvTextBox.MaxLength = 14
        Me.m_TotSrvTextBox.Name = "m_TotSrvTextBox"
        Me.m_TotSrvTextBox.ReadOnly = True
        Me.m_TotSrvTextBox.Size = New System.Drawing.Size(80, 20)
        Me.m_TotSrvTextBox.TabIndex = 232
        Me.m_TotSrvTextBox.TabStop = False
        Me.m_TotSrvTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CmdLoad
        '
        Me.CmdLoad.Location = New System.Drawing.Point(431, 84)
        Me.CmdLoad.Name = "CmdLoad"
        Me.CmdLoad.Size = New System.Drawing.Size(55, 23)
        Me.CmdLoad.TabIndex = 233
        Me.CmdLoad.TabStop = False
        Me.CmdLoad.Text = "Load"
        Me.CmdLoad.UseVisualStyleBackColor = True
        '
        'm_ActiveHeader
        '
        Me.m_ActiveHeader.AutoSize = True
        Me.m_ActiveHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ActiveHeader.Location = New System.Drawing.Point(245, 88)
        Me.m_ActiveHeader.Name = "m_ActiveHeader"
        Me.m_ActiveHeader.Size = New System.Drawing.Size(88, 15)
        Me.m_ActiveHeader.TabIndex = 234
        Me.m_ActiveHeader.Text = "Only Active..."
        '
        'm_TotCntTextBox
        '
        Me.m_TotCntTextBox.AutoSize = True
        Me.m_TotCntTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_TotCntTextBox.Location = New System.Drawing.Point(405, 475)
        Me.m_TotCntTextBox.Name = "m_TotCntTextBox"
        Me.m_TotCntTextBox.Size = New System.Drawing.Size(108, 15)
        Me.m_TotCntTextBox.TabIndex = 235
        Me.m_TotCntTextBox.Text = "Total To Send..."
        '
        'm_PanelProgress
        '
        Me.m_PanelProgress.BackColor = System.Drawing.SystemColors.Info
        Me.m_PanelProgress.Controls.Add(Me.m_ProGressHeader)
        Me.m_PanelProgress.Controls.Add(Label7)
        Me.m_PanelProgress.Controls.Add(Label1)
        Me.m_PanelProgress.Location = New System.Drawing.Point(13, 361)
        Me.m_PanelProgress.Name = "m_PanelProgress"
        Me.m_PanelProgress.Size = New System.Drawing.Size(649, 100)
        Me.m_PanelProgress.TabIndex = 236
        '
        'm_ProGressHeader
        '
        Me.m_ProGressHeader.AutoSize = True
        Me.m_ProGressHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ProGressHeader.ForeColor = System.Drawing.Color.Maroon
        Me.m_ProGressHeader.Location = New System.Drawing.Point(192, 43)
        Me.m_ProGressHeader.Name = "m_ProGressHeader"
        Me.m_ProGressHeader.Size = New System.Drawing.Size(195, 15)
        Me.m_ProGressHeader.TabIndex = 237
        Me.m_ProGressHeader.Text = "Send Mass eMail Progress... "
        '
        'LoadDataThread1
        '
        '
        'CmdTestEmail
        '
        Me.CmdTestEmail.Enabled = False
        Me.CmdTestEmail.Location = New System.Drawing.Point(402, 511)
        Me.CmdTestEmail.Name = "CmdTestEmail"
        Me.CmdTestEmail.Size = New System.Drawing.Size(50, 23)
        Me.CmdTestEmail.TabIndex = 237
        Me.CmdTestEmail.TabStop = False
        Me.CmdTestEmail.Text = "Test"
        Me.CmdTestEmail.UseVisualStyleBackColor = True
        '
        'm_UseBccCheckBox
        '
        Me.m_UseBccCheckBox.AutoSize = True
        Me.m_UseBccCheckBox.Location = New System.Drawing.Point(441, 34)
        Me.m_UseBccCheckBox.Name = "m_UseBccCheckBox"
        Me.m_UseBccCheckBox.Size = New System.Drawing.Size(105, 17)
        Me.m_UseBccCheckBox.TabIndex = 238
        Me.m_UseBccCheckBox.TabStop = False
        Me.m_UseBccCheckBox.Text = "Use BCC On/Off"
        Me.m_UseBccCheckBox.UseVisualStyleBackColor = True
        '
        'm_BccLabel
        '
        Me.m_BccLabel.AutoSize = True
        Me.m_BccLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_BccLabel.Location = New System.Drawing.Point(551, 34)
        Me.m_BccLabel.Name = "m_BccLabel"
        Me.m_BccLabel.Size = New System.Drawing.Size(96, 15)
        Me.m_BccLabel.TabIndex = 239
        Me.m_BccLabel.Text = "Send Multiple"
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
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.AccountsTableAdapter = Nothing
        Me.TableAdapterManager2.apDetailsTableAdapter = Nothing
        Me.TableAdapterManager2.apDistributionTableAdapter = Nothing
        Me.TableAdapterManager2.apMasterTableAdapter = Nothing
        Me.TableAdapterManager2.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManager2.apRegisterTableAdapter = Nothing
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.BusStatusTableAdapter = Nothing
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.GLsystemTableAdapter = Nothing
        Me.TableAdapterManager2.JournalTableAdapter = Nothing
        Me.TableAdapterManager2.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManager2.RegisterTempTableAdapter = Nothing
        Me.TableAdapterManager2.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'm_LinkImportBody
        '
        Me.m_LinkImportBody.AutoSize = True
        Me.m_LinkImportBody.Location = New System.Drawing.Point(135, 178)
        Me.m_LinkImportBody.Name = "m_LinkImportBody"
        Me.m_LinkImportBody.Size = New System.Drawing.Size(100, 13)
        Me.m_LinkImportBody.TabIndex = 240
        Me.m_LinkImportBody.TabStop = True
        Me.m_LinkImportBody.Text = "Import eMail Body..."
        '
        'm_ProSendEmailLabel
        '
        Me.m_ProSendEmailLabel.AutoSize = True
        Me.m_ProSendEmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ProSendEmailLabel.ForeColor = System.Drawing.Color.Maroon
        Me.m_ProSendEmailLabel.Location = New System.Drawing.Point(254, 177)
        Me.m_ProSendEmailLabel.Name = "m_ProSendEmailLabel"
        Me.m_ProSendEmailLabel.Size = New System.Drawing.Size(366, 15)
        Me.m_ProSendEmailLabel.TabIndex = 241
        Me.m_ProSendEmailLabel.Text = "Setup Email Body From ProSendEmail (Only Load Here)"
        '
        'MassEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 536)
        Me.Controls.Add(Me.m_ProSendEmailLabel)
        Me.Controls.Add(Me.m_LinkImportBody)
        Me.Controls.Add(Me.m_BccLabel)
        Me.Controls.Add(Me.m_UseBccCheckBox)
        Me.Controls.Add(Me.CmdTestEmail)
        Me.Controls.Add(Me.m_PanelProgress)
        Me.Controls.Add(Me.m_TotCntTextBox)
        Me.Controls.Add(Me.m_ActiveHeader)
        Me.Controls.Add(Me.CmdLoad)
        Me.Controls.Add(Me.m_TotSrvTextBox)
        Me.Controls.Add(Me.m_TotBillTextBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.m_ActiveCheckBox)
        Me.Controls.Add(Me.m_SrvCheckBox)
        Me.Controls.Add(Me.m_BillCheckBox)
        Me.Controls.Add(Label182)
        Me.Controls.Add(Label197)
        Me.Controls.Add(Me.CmdAttachment)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.vp_Signature)
        Me.Controls.Add(Me.vp_Body)
        Me.Controls.Add(Me.vp_Attachment)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.vp_Subject)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.vp_SendBcc)
        Me.Controls.Add(Me.vp_SendFrom)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.vp_Sendcc)
        Me.Controls.Add(Label62)
        Me.Controls.Add(Me.vp_SendTo)
        Me.Controls.Add(Me.SetHeader)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(680, 575)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(680, 575)
        Me.Name = "MassEmail"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "eMail Composition"
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.m_PanelProgress.ResumeLayout(False)
        Me.m_PanelProgress.PerformLayout()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CmdCancelEdit As Button
    Friend WithEvents CmdApply As Button
    Friend WithEvents FormHeader As Label
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents TableAdapterManager As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SetHeader As Label
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents UsersBindingSource As BindingSource
    Friend WithEvents UsersTableAdapter As SystemDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents vp_SendTo As TextBox
    Friend WithEvents vp_Sendcc As TextBox
    Friend WithEvents vp_SendFrom As TextBox
    Friend WithEvents vp_SendBcc As TextBox
    Friend WithEvents vp_Subject As TextBox
    Friend WithEvents vp_Attachment As TextBox
    Friend WithEvents vp_Body As RichTextBox
    Friend WithEvents vp_Signature As RichTextBox
    Friend WithEvents CmdAttachment As Button
    Friend WithEvents m_BillCheckBox As CheckBox
    Friend WithEvents m_SrvCheckBox As CheckBox
    Friend WithEvents CustomerDataSet As CustomerDataSet
    Friend WithEvents BillingBindingSource As BindingSource
    Friend WithEvents BillingTableAdapter As CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManager1 As CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShipToTableAdapter As CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents ShipToBindingSource As BindingSource
    Friend WithEvents LoadDataThread1 As LoadDataThread
    Friend WithEvents m_ActiveCheckBox As CheckBox
    Friend WithEvents m_TotBillTextBox As TextBox
    Friend WithEvents m_TotSrvTextBox As TextBox
    Friend WithEvents CmdLoad As Button
    Friend WithEvents m_ActiveHeader As Label
    Friend WithEvents m_TotCntTextBox As Label
    Friend WithEvents m_PanelProgress As Panel
    Friend WithEvents m_ProGressHeader As Label
    Friend WithEvents CmdTestEmail As Button
    Friend WithEvents m_UseBccCheckBox As CheckBox
    Friend WithEvents m_BccLabel As Label
    Friend WithEvents GeneralDataSet As GeneralDataSet
    Friend WithEvents GLsystemBindingSource As BindingSource
    Friend WithEvents GLsystemTableAdapter As GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManager2 As GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_LinkImportBody As LinkLabel
    Friend WithEvents m_ProSendEmailLabel As Label
End Class
