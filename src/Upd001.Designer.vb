<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Upd001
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
        Dim cLab1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Upd001))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancel = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.mWorkingHeader = New System.Windows.Forms.Label()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.WarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WarehouseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter()
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.LookUp2TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp2TableAdapter()
        Me.LookUp2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.mUpdateNo = New System.Windows.Forms.Label()
        cLab1 = New System.Windows.Forms.Label()
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cLab1
        '
        cLab1.AutoSize = True
        cLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab1.Location = New System.Drawing.Point(5, 47)
        cLab1.Name = "cLab1"
        cLab1.Size = New System.Drawing.Size(529, 75)
        cLab1.TabIndex = 33
        cLab1.Text = resources.GetString("cLab1.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(147, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(249, 17)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Please Select Apply When Complete..."
        '
        'CmdCancel
        '
        Me.CmdCancel.Location = New System.Drawing.Point(480, 192)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancel.TabIndex = 1
        Me.CmdCancel.Text = "Cancel"
        Me.CmdCancel.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(402, 192)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 0
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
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
        'mWorkingHeader
        '
        Me.mWorkingHeader.AutoSize = True
        Me.mWorkingHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mWorkingHeader.Location = New System.Drawing.Point(73, 141)
        Me.mWorkingHeader.Name = "mWorkingHeader"
        Me.mWorkingHeader.Size = New System.Drawing.Size(153, 20)
        Me.mWorkingHeader.TabIndex = 34
        Me.mWorkingHeader.Text = "Working Header..."
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WarehouseBindingSource
        '
        Me.WarehouseBindingSource.DataMember = "Warehouse"
        Me.WarehouseBindingSource.DataSource = Me.SystemDataSet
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
        Me.TableAdapterManager.LookUp2TableAdapter = Me.LookUp2TableAdapter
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
        Me.TableAdapterManager.WarehouseTableAdapter = Me.WarehouseTableAdapter
        Me.TableAdapterManager.ZipcodeTableAdapter = Nothing
        '
        'LookUp2TableAdapter
        '
        Me.LookUp2TableAdapter.ClearBeforeFill = True
        '
        'LookUp2BindingSource
        '
        Me.LookUp2BindingSource.DataMember = "LookUp2"
        Me.LookUp2BindingSource.DataSource = Me.SystemDataSet
        '
        'mUpdateNo
        '
        Me.mUpdateNo.AutoSize = True
        Me.mUpdateNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mUpdateNo.Location = New System.Drawing.Point(3, 206)
        Me.mUpdateNo.Name = "mUpdateNo"
        Me.mUpdateNo.Size = New System.Drawing.Size(68, 15)
        Me.mUpdateNo.TabIndex = 35
        Me.mUpdateNo.Text = "Installer ID:"
        '
        'Label13
        '
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label13.Location = New System.Drawing.Point(153, 184)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(400, 4)
        Label13.TabIndex = 254
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(125, -239)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(325, 4)
        Label19.TabIndex = 253
        '
        'Label2
        '
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Location = New System.Drawing.Point(24, 23)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(400, 4)
        Label2.TabIndex = 255
        '
        'Upd001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 224)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.mUpdateNo)
        Me.Controls.Add(Me.mWorkingHeader)
        Me.Controls.Add(cLab1)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdApply)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Upd001"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Update"
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdCancel As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents mWorkingHeader As System.Windows.Forms.Label
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LookUp2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookUp2TableAdapter As EvmeRel.SystemDataSetTableAdapters.LookUp2TableAdapter
    Friend WithEvents mUpdateNo As System.Windows.Forms.Label
End Class
