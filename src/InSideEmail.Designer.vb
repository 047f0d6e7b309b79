<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InSideEmail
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InSideEmail))
        Me.CmdReset = New System.Windows.Forms.Button()
        Me.UsersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.UsersTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.m_SendTo = New System.Windows.Forms.TextBox()
        Me.m_SendToCC = New System.Windows.Forms.TextBox()
        Me.CmdEmail = New System.Windows.Forms.Button()
        Me.m_SendTobCC = New System.Windows.Forms.TextBox()
        Me.RadioTo = New System.Windows.Forms.RadioButton()
        Me.RadioCC = New System.Windows.Forms.RadioButton()
        Me.RadioBcc = New System.Windows.Forms.RadioButton()
        Label2 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.UsersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(33, 280)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(72, 15)
        Label2.TabIndex = 48
        Label2.Text = "Send To..."
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(33, 326)
        Label20.Name = "cLab3"
        Label20.Size = New System.Drawing.Size(90, 15)
        Label20.TabIndex = 45
        Label20.Text = "Send To cc..."
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(34, 392)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(99, 15)
        Label1.TabIndex = 50
        Label1.Text = "Send To Bcc..."
        '
        'CmdReset
        '
        Me.CmdReset.Location = New System.Drawing.Point(529, 265)
        Me.CmdReset.Name = "CmdReset"
        Me.CmdReset.Size = New System.Drawing.Size(75, 23)
        Me.CmdReset.TabIndex = 27
        Me.CmdReset.TabStop = False
        Me.CmdReset.Text = "Reset"
        Me.CmdReset.UseVisualStyleBackColor = True
        '
        'UsersDataGridView
        '
        Me.UsersDataGridView.AllowUserToAddRows = False
        Me.UsersDataGridView.AllowUserToDeleteRows = False
        Me.UsersDataGridView.AllowUserToResizeColumns = False
        Me.UsersDataGridView.AllowUserToResizeRows = False
        Me.UsersDataGridView.AutoGenerateColumns = False
        Me.UsersDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.UsersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UsersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn5})
        Me.UsersDataGridView.DataSource = Me.UsersBindingSource
        Me.UsersDataGridView.Location = New System.Drawing.Point(3, 33)
        Me.UsersDataGridView.Name = "UsersDataGridView"
        Me.UsersDataGridView.RowHeadersWidth = 15
        Me.UsersDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.UsersDataGridView.Size = New System.Drawing.Size(640, 220)
        Me.UsersDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_userid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "UserID"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_fullname"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 175
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_emailadr"
        Me.DataGridViewTextBoxColumn11.HeaderText = "eMail Address"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 75
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Width = 230
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_usergroup"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Member"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 150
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
        Me.FormHeader.Size = New System.Drawing.Size(113, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Internal eMail..."
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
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
        'm_SendTo
        '
        Me.m_SendTo.Location = New System.Drawing.Point(36, 297)
        Me.m_SendTo.MaxLength = 75
        Me.m_SendTo.Name = "m_SendTo"
        Me.m_SendTo.ReadOnly = True
        Me.m_SendTo.Size = New System.Drawing.Size(600, 20)
        Me.m_SendTo.TabIndex = 47
        Me.m_SendTo.TabStop = False
        '
        'm_SendToCC
        '
        Me.m_SendToCC.Location = New System.Drawing.Point(36, 344)
        Me.m_SendToCC.MaxLength = 500
        Me.m_SendToCC.Multiline = True
        Me.m_SendToCC.Name = "m_SendToCC"
        Me.m_SendToCC.ReadOnly = True
        Me.m_SendToCC.Size = New System.Drawing.Size(600, 40)
        Me.m_SendToCC.TabIndex = 46
        Me.m_SendToCC.TabStop = False
        '
        'CmdEmail
        '
        Me.CmdEmail.Location = New System.Drawing.Point(38, 459)
        Me.CmdEmail.Name = "CmdEmail"
        Me.CmdEmail.Size = New System.Drawing.Size(75, 23)
        Me.CmdEmail.TabIndex = 44
        Me.CmdEmail.Text = "e-Mail"
        Me.CmdEmail.UseVisualStyleBackColor = True
        '
        'm_SendTobCC
        '
        Me.m_SendTobCC.Location = New System.Drawing.Point(36, 410)
        Me.m_SendTobCC.MaxLength = 500
        Me.m_SendTobCC.Multiline = True
        Me.m_SendTobCC.Name = "m_SendTobCC"
        Me.m_SendTobCC.ReadOnly = True
        Me.m_SendTobCC.Size = New System.Drawing.Size(600, 40)
        Me.m_SendTobCC.TabIndex = 49
        Me.m_SendTobCC.TabStop = False
        '
        'RadioTo
        '
        Me.RadioTo.AutoSize = True
        Me.RadioTo.Location = New System.Drawing.Point(11, 299)
        Me.RadioTo.Name = "RadioTo"
        Me.RadioTo.Size = New System.Drawing.Size(14, 13)
        Me.RadioTo.TabIndex = 51
        Me.RadioTo.TabStop = True
        Me.RadioTo.UseVisualStyleBackColor = True
        '
        'RadioCC
        '
        Me.RadioCC.AutoSize = True
        Me.RadioCC.Location = New System.Drawing.Point(11, 353)
        Me.RadioCC.Name = "RadioCC"
        Me.RadioCC.Size = New System.Drawing.Size(14, 13)
        Me.RadioCC.TabIndex = 52
        Me.RadioCC.TabStop = True
        Me.RadioCC.UseVisualStyleBackColor = True
        '
        'RadioBcc
        '
        Me.RadioBcc.AutoSize = True
        Me.RadioBcc.Location = New System.Drawing.Point(11, 422)
        Me.RadioBcc.Name = "RadioBcc"
        Me.RadioBcc.Size = New System.Drawing.Size(14, 13)
        Me.RadioBcc.TabIndex = 53
        Me.RadioBcc.TabStop = True
        Me.RadioBcc.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(22, 22)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(325, 4)
        Label19.TabIndex = 247
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label3.Location = New System.Drawing.Point(4, 274)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(475, 2)
        Label3.TabIndex = 248
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label4.Location = New System.Drawing.Point(4, 320)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(630, 2)
        Label4.TabIndex = 249
        '
        'Label5
        '
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label5.Location = New System.Drawing.Point(4, 387)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(630, 2)
        Label5.TabIndex = 250
        '
        'Label6
        '
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label6.Location = New System.Drawing.Point(4, 454)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(630, 2)
        Label6.TabIndex = 251
        '
        'InSideEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 487)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.RadioBcc)
        Me.Controls.Add(Me.RadioCC)
        Me.Controls.Add(Me.RadioTo)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_SendTobCC)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_SendTo)
        Me.Controls.Add(Me.m_SendToCC)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Me.CmdEmail)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdReset)
        Me.Controls.Add(Me.UsersDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 523)
        Me.MinimumSize = New System.Drawing.Size(660, 523)
        Me.Name = "InSideEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Internal eMail"
        CType(Me.UsersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdReset As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UsersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents m_SendTo As System.Windows.Forms.TextBox
    Friend WithEvents m_SendToCC As System.Windows.Forms.TextBox
    Friend WithEvents CmdEmail As System.Windows.Forms.Button
    Friend WithEvents m_SendTobCC As System.Windows.Forms.TextBox
    Friend WithEvents RadioTo As System.Windows.Forms.RadioButton
    Friend WithEvents RadioCC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBcc As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
