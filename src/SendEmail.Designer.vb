<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendEmail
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
        Dim Label62 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendEmail))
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
        Me.m_OutlookMsg = New System.Windows.Forms.Label()
        Me.CmdOutlook = New System.Windows.Forms.Button()
        Label62 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.Location = New System.Drawing.Point(22, 60)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(62, 15)
        Label41.TabIndex = 113
        Label41.Text = "Send To..."
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(22, 83)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(81, 15)
        Label1.TabIndex = 116
        Label1.Text = "Send To CC..."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(22, 33)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(77, 15)
        Label2.TabIndex = 118
        Label2.Text = "Send From..."
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(22, 104)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(85, 15)
        Label3.TabIndex = 120
        Label3.Text = "Send To Bcc..."
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(36, 134)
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
        'Label7
        '
        Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label7.Location = New System.Drawing.Point(425, 503)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(225, 4)
        Label7.TabIndex = 251
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(25, 24)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(635, 4)
        Label19.TabIndex = 250
        '
        'vp_SendTo
        '
        Me.vp_SendTo.Location = New System.Drawing.Point(108, 57)
        Me.vp_SendTo.MaxLength = 75
        Me.vp_SendTo.Name = "vp_SendTo"
        Me.vp_SendTo.Size = New System.Drawing.Size(528, 20)
        Me.vp_SendTo.TabIndex = 0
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
        Me.CmdApply.Location = New System.Drawing.Point(424, 511)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 9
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
        Me.FormHeader.Location = New System.Drawing.Point(21, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(98, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Send eMail..."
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
        Me.vp_Sendcc.Location = New System.Drawing.Point(108, 78)
        Me.vp_Sendcc.MaxLength = 500
        Me.vp_Sendcc.Name = "vp_Sendcc"
        Me.vp_Sendcc.Size = New System.Drawing.Size(528, 20)
        Me.vp_Sendcc.TabIndex = 1
        '
        'vp_SendFrom
        '
        Me.vp_SendFrom.Location = New System.Drawing.Point(108, 34)
        Me.vp_SendFrom.MaxLength = 75
        Me.vp_SendFrom.Name = "vp_SendFrom"
        Me.vp_SendFrom.ReadOnly = True
        Me.vp_SendFrom.Size = New System.Drawing.Size(528, 20)
        Me.vp_SendFrom.TabIndex = 0
        Me.vp_SendFrom.TabStop = False
        '
        'vp_SendBcc
        '
        Me.vp_SendBcc.Location = New System.Drawing.Point(108, 99)
        Me.vp_SendBcc.MaxLength = 500
        Me.vp_SendBcc.Name = "vp_SendBcc"
        Me.vp_SendBcc.Size = New System.Drawing.Size(528, 20)
        Me.vp_SendBcc.TabIndex = 2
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
        Me.vp_Attachment.MaxLength = 75
        Me.vp_Attachment.Name = "vp_Attachment"
        Me.vp_Attachment.Size = New System.Drawing.Size(503, 20)
        Me.vp_Attachment.TabIndex = 4
        '
        'vp_Body
        '
        Me.vp_Body.EnableAutoDragDrop = True
        Me.vp_Body.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vp_Body.Location = New System.Drawing.Point(19, 193)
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
        'm_OutlookMsg
        '
        Me.m_OutlookMsg.AutoSize = True
        Me.m_OutlookMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_OutlookMsg.Location = New System.Drawing.Point(420, 478)
        Me.m_OutlookMsg.Name = "m_OutlookMsg"
        Me.m_OutlookMsg.Size = New System.Drawing.Size(147, 15)
        Me.m_OutlookMsg.TabIndex = 252
        Me.m_OutlookMsg.Text = "Outlook is NOT installed..."
        '
        'CmdOutlook
        '
        Me.CmdOutlook.Enabled = False
        Me.CmdOutlook.Location = New System.Drawing.Point(503, 511)
        Me.CmdOutlook.Name = "CmdOutlook"
        Me.CmdOutlook.Size = New System.Drawing.Size(75, 23)
        Me.CmdOutlook.TabIndex = 10
        Me.CmdOutlook.Text = "Outlook"
        Me.CmdOutlook.UseVisualStyleBackColor = True
        '
        'SendEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 539)
        Me.Controls.Add(Me.CmdOutlook)
        Me.Controls.Add(Me.m_OutlookMsg)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.CmdAttachment)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.vp_Signature)
        Me.Controls.Add(Me.vp_Body)
        Me.Controls.Add(Me.vp_Attachment)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.vp_Subject)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.vp_SendBcc)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.vp_SendFrom)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.vp_Sendcc)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label62)
        Me.Controls.Add(Me.vp_SendTo)
        Me.Controls.Add(Label41)
        Me.Controls.Add(Me.SetHeader)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(680, 575)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(680, 575)
        Me.Name = "SendEmail"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "eMail Composition"
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SetHeader As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents vp_SendTo As System.Windows.Forms.TextBox
    Friend WithEvents vp_Sendcc As System.Windows.Forms.TextBox
    Friend WithEvents vp_SendFrom As System.Windows.Forms.TextBox
    Friend WithEvents vp_SendBcc As System.Windows.Forms.TextBox
    Friend WithEvents vp_Subject As System.Windows.Forms.TextBox
    Friend WithEvents vp_Attachment As System.Windows.Forms.TextBox
    Friend WithEvents vp_Body As System.Windows.Forms.RichTextBox
    Friend WithEvents vp_Signature As System.Windows.Forms.RichTextBox
    Friend WithEvents CmdAttachment As System.Windows.Forms.Button
    Friend WithEvents CmdOutlook As System.Windows.Forms.Button
    Friend WithEvents m_OutlookMsg As System.Windows.Forms.Label

End Class
