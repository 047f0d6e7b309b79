<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustRptSetUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustRptSetUp))
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.SystemDataSet = New EvmeRel.SystemDataSet
        Me.UserLicenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserLicenseTableAdapter = New EvmeRel.SystemDataSetTableAdapters.UserLicenseTableAdapter
        Me.TableAdapterManager = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
        Me.SelOptionsTableAdapter = New EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
        Me.SelOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.m_Results = New System.Windows.Forms.Label
        Me.vp_Body = New System.Windows.Forms.TextBox
        Me.FormHeader = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserLicenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.TableAdapterManager.SelOptionsTableAdapter = Me.SelOptionsTableAdapter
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
        'SelOptionsTableAdapter
        '
        Me.SelOptionsTableAdapter.ClearBeforeFill = True
        '
        'SelOptionsBindingSource
        '
        Me.SelOptionsBindingSource.DataMember = "SelOptions"
        Me.SelOptionsBindingSource.DataSource = Me.SystemDataSet
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1500
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(321, 26)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Use this program to Locate and Activate any new custom reports..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "After completing... Use the X in upper right hand corner to exit..."
        '
        'm_Results
        '
        Me.m_Results.AutoSize = True
        Me.m_Results.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Results.Location = New System.Drawing.Point(12, 144)
        Me.m_Results.Name = "m_Results"
        Me.m_Results.Size = New System.Drawing.Size(72, 16)
        Me.m_Results.TabIndex = 110
        Me.m_Results.Text = "Results..."
        '
        'vp_Body
        '
        Me.vp_Body.Location = New System.Drawing.Point(408, 32)
        Me.vp_Body.Multiline = True
        Me.vp_Body.Name = "vp_Body"
        Me.vp_Body.ReadOnly = True
        Me.vp_Body.Size = New System.Drawing.Size(20, 20)
        Me.vp_Body.TabIndex = 109
        Me.vp_Body.TabStop = False
        ' For Mono: its word wrap can split a CR LF in this 20-pixel box, and Lines then fails; on Windows Lines is the same either way.
        Me.vp_Body.WordWrap = False
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(8, 106)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 108
        Me.FormHeader.Text = "Template Setup"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Main_Logo_2015_Small
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(285, 91)
        Me.PictureBox1.TabIndex = 113
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Location = New System.Drawing.Point(4, 96)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(600, 4)
        Label2.TabIndex = 256
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(4, 131)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(600, 4)
        Label3.TabIndex = 257
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Location = New System.Drawing.Point(4, 168)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(600, 4)
        Label4.TabIndex = 258
        '
        'CustRptSetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 214)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_Results)
        Me.Controls.Add(Me.vp_Body)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 250)
        Me.MinimumSize = New System.Drawing.Size(660, 250)
        Me.Name = "CustRptSetUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Custom Reports Activation"
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserLicenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents UserLicenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserLicenseTableAdapter As EvmeRel.SystemDataSetTableAdapters.UserLicenseTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SelOptionsTableAdapter As EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents m_Results As System.Windows.Forms.Label
    Friend WithEvents vp_Body As System.Windows.Forms.TextBox
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
