<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysLogon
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
        Me.components = New System.ComponentModel.Container
        Dim cLab2 As System.Windows.Forms.Label
        Dim cLab3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label182 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SysLogon))
        Me.CmdCancelEdit = New System.Windows.Forms.Button
        Me.CmdApply = New System.Windows.Forms.Button
        Me.CmdEdit = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.FormHeader = New System.Windows.Forms.Label
        Me.SystemDataSet = New EvmeRel.SystemDataSet
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
        Me.UserLicenseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UserLicenseTableAdapter
        Me.C_usernameTextBox = New System.Windows.Forms.TextBox
        Me.C_passwordTextBox = New System.Windows.Forms.TextBox
        Me.UserGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserGroupsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UserGroupsTableAdapter
        Me.Label3 = New System.Windows.Forms.Label
        Me.UserLicenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter
        Me.TableAdapterManager1 = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
        Me.Label2 = New System.Windows.Forms.Label
        Me.AkSystemDataSet = New EvmeRel.akSystemDataSet
        Me.SysIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysIDTableAdapter = New EvmeRel.akSystemDataSetTableAdapters.SysIDTableAdapter
        Me.TableAdapterManager2 = New EvmeRel.akSystemDataSetTableAdapters.TableAdapterManager
        cLab2 = New System.Windows.Forms.Label
        cLab3 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label182 = New System.Windows.Forms.Label
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserLicenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AkSystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab2
        '
        cLab2.AutoSize = True
        cLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab2.Location = New System.Drawing.Point(21, 145)
        cLab2.Name = "cLab2"
        cLab2.Size = New System.Drawing.Size(68, 15)
        cLab2.TabIndex = 34
        cLab2.Text = "Username:"
        '
        'cLab3
        '
        cLab3.AutoSize = True
        cLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab3.Location = New System.Drawing.Point(21, 173)
        cLab3.Name = "cLab3"
        cLab3.Size = New System.Drawing.Size(64, 15)
        cLab3.TabIndex = 35
        cLab3.Text = "Password:"
        '
        'Label1
        '
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.Location = New System.Drawing.Point(14, 205)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(375, 4)
        Label1.TabIndex = 237
        '
        'Label182
        '
        Label182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label182.Location = New System.Drawing.Point(14, 128)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(375, 4)
        Label182.TabIndex = 236
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(314, 213)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 3
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(236, 213)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 2
        Me.CmdApply.Text = "Logon"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(158, 213)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdEdit.TabIndex = 75
        Me.CmdEdit.TabStop = False
        Me.CmdEdit.Text = "Change"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(402, 267)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.Location = New System.Drawing.Point(0, 1)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(400, 81)
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 104)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(51, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Logon"
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.SystemDataSet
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
        Me.TableAdapterManager.UsersTableAdapter = Me.UsersTableAdapter
        Me.TableAdapterManager.WarehouseTableAdapter = Nothing
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'UserLicenseTableAdapter
        '
        Me.UserLicenseTableAdapter.ClearBeforeFill = True
        '
        'C_usernameTextBox
        '
        Me.C_usernameTextBox.Location = New System.Drawing.Point(94, 143)
        Me.C_usernameTextBox.MaxLength = 25
        Me.C_usernameTextBox.Name = "C_usernameTextBox"
        Me.C_usernameTextBox.Size = New System.Drawing.Size(173, 20)
        Me.C_usernameTextBox.TabIndex = 0
        '
        'C_passwordTextBox
        '
        Me.C_passwordTextBox.Location = New System.Drawing.Point(94, 171)
        Me.C_passwordTextBox.MaxLength = 15
        Me.C_passwordTextBox.Name = "C_passwordTextBox"
        Me.C_passwordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.C_passwordTextBox.Size = New System.Drawing.Size(129, 20)
        Me.C_passwordTextBox.TabIndex = 1
        '
        'UserGroupsBindingSource
        '
        Me.UserGroupsBindingSource.DataMember = "UserGroups"
        Me.UserGroupsBindingSource.DataSource = Me.SystemDataSet
        '
        'UserGroupsTableAdapter
        '
        Me.UserGroupsTableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label3.Font = New System.Drawing.Font("Vrinda", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(131, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(263, 48)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "EvmeRel 2015"
        '
        'UserLicenseBindingSource
        '
        Me.UserLicenseBindingSource.DataMember = "UserLicense"
        Me.UserLicenseBindingSource.DataSource = Me.SystemDataSet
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AccountsTableAdapter = Nothing
        Me.TableAdapterManager1.apDistributionTableAdapter = Nothing
        Me.TableAdapterManager1.apMasterTableAdapter = Nothing
        Me.TableAdapterManager1.apRegisterTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.GLsystemTableAdapter = Nothing
        Me.TableAdapterManager1.JournalTableAdapter = Nothing
        Me.TableAdapterManager1.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(161, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 34)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Wholesale Frame and Moulding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Software Solutions"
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
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.SysIDTableAdapter = Me.SysIDTableAdapter
        Me.TableAdapterManager2.UpdateOrder = EvmeRel.akSystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SysLogon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 267)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label182)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.C_passwordTextBox)
        Me.Controls.Add(Me.C_usernameTextBox)
        Me.Controls.Add(cLab2)
        Me.Controls.Add(cLab3)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(418, 303)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(418, 303)
        Me.Name = "SysLogon"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Logon"
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserLicenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AkSystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdEdit As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_usernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_passwordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserGroupsTableAdapter As EvmeRel.SystemDataSetTableAdapters.UserGroupsTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UserLicenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserLicenseTableAdapter As EvmeRel.SystemDataSetTableAdapters.UserLicenseTableAdapter
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents GLsystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GLsystemTableAdapter As EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManager1 As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AkSystemDataSet As EvmeRel.akSystemDataSet
    Friend WithEvents SysIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysIDTableAdapter As EvmeRel.akSystemDataSetTableAdapters.SysIDTableAdapter
    Friend WithEvents TableAdapterManager2 As EvmeRel.akSystemDataSetTableAdapters.TableAdapterManager
End Class
