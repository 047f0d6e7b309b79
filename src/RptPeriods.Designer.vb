<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptPeriods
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
        Dim Label182 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptPeriods))
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.mRadioTech = New System.Windows.Forms.RadioButton()
        Me.mRadioRte = New System.Windows.Forms.RadioButton()
        Me.mRadioTerr = New System.Windows.Forms.RadioButton()
        Me.mRadioSalesMan = New System.Windows.Forms.RadioButton()
        Me.m_Working = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.mRadioLastYear = New System.Windows.Forms.RadioButton()
        Me.mRadioCurtYear = New System.Windows.Forms.RadioButton()
        Me.mRadioPrevYear = New System.Windows.Forms.RadioButton()
        Label182 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label182
        '
        Label182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label182.Location = New System.Drawing.Point(4, 179)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(300, 4)
        Label182.TabIndex = 232
        '
        'Label1
        '
        Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label1.Location = New System.Drawing.Point(21, 27)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(275, 4)
        Label1.TabIndex = 233
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 6)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(120, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.mRadioTech)
        Me.GroupBox1.Controls.Add(Me.mRadioRte)
        Me.GroupBox1.Controls.Add(Me.mRadioTerr)
        Me.GroupBox1.Controls.Add(Me.mRadioSalesMan)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(140, 126)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Type Selection"
        '
        'mRadioTech
        '
        Me.mRadioTech.AutoSize = True
        Me.mRadioTech.Location = New System.Drawing.Point(16, 94)
        Me.mRadioTech.Name = "mRadioTech"
        Me.mRadioTech.Size = New System.Drawing.Size(79, 17)
        Me.mRadioTech.TabIndex = 3
        Me.mRadioTech.Text = "Not Used..."
        Me.mRadioTech.UseVisualStyleBackColor = True
        '
        'mRadioRte
        '
        Me.mRadioRte.AutoSize = True
        Me.mRadioRte.Location = New System.Drawing.Point(16, 73)
        Me.mRadioRte.Name = "mRadioRte"
        Me.mRadioRte.Size = New System.Drawing.Size(59, 17)
        Me.mRadioRte.TabIndex = 2
        Me.mRadioRte.Text = "Routes"
        Me.mRadioRte.UseVisualStyleBackColor = True
        '
        'mRadioTerr
        '
        Me.mRadioTerr.AutoSize = True
        Me.mRadioTerr.Location = New System.Drawing.Point(16, 52)
        Me.mRadioTerr.Name = "mRadioTerr"
        Me.mRadioTerr.Size = New System.Drawing.Size(63, 17)
        Me.mRadioTerr.TabIndex = 1
        Me.mRadioTerr.Text = "Territory"
        Me.mRadioTerr.UseVisualStyleBackColor = True
        '
        'mRadioSalesMan
        '
        Me.mRadioSalesMan.AutoSize = True
        Me.mRadioSalesMan.Location = New System.Drawing.Point(16, 29)
        Me.mRadioSalesMan.Name = "mRadioSalesMan"
        Me.mRadioSalesMan.Size = New System.Drawing.Size(71, 17)
        Me.mRadioSalesMan.TabIndex = 0
        Me.mRadioSalesMan.Text = "Salesman"
        Me.mRadioSalesMan.UseVisualStyleBackColor = True
        '
        'm_Working
        '
        Me.m_Working.AutoSize = True
        Me.m_Working.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Working.Location = New System.Drawing.Point(6, 190)
        Me.m_Working.Name = "m_Working"
        Me.m_Working.Size = New System.Drawing.Size(72, 17)
        Me.m_Working.TabIndex = 34
        Me.m_Working.Text = "Working..."
        '
        'CmdBuild
        '
        Me.CmdBuild.Location = New System.Drawing.Point(229, 186)
        Me.CmdBuild.Name = "CmdBuild"
        Me.CmdBuild.Size = New System.Drawing.Size(75, 23)
        Me.CmdBuild.TabIndex = 33
        Me.CmdBuild.TabStop = False
        Me.CmdBuild.Text = "Build"
        Me.CmdBuild.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.mRadioPrevYear)
        Me.GroupBox2.Controls.Add(Me.mRadioLastYear)
        Me.GroupBox2.Controls.Add(Me.mRadioCurtYear)
        Me.GroupBox2.Location = New System.Drawing.Point(185, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(111, 89)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Year"
        '
        'mRadioLastYear
        '
        Me.mRadioLastYear.AutoSize = True
        Me.mRadioLastYear.Location = New System.Drawing.Point(11, 42)
        Me.mRadioLastYear.Name = "mRadioLastYear"
        Me.mRadioLastYear.Size = New System.Drawing.Size(70, 17)
        Me.mRadioLastYear.TabIndex = 1
        Me.mRadioLastYear.Text = "Last Year"
        Me.mRadioLastYear.UseVisualStyleBackColor = True
        '
        'mRadioCurtYear
        '
        Me.mRadioCurtYear.AutoSize = True
        Me.mRadioCurtYear.Location = New System.Drawing.Point(11, 20)
        Me.mRadioCurtYear.Name = "mRadioCurtYear"
        Me.mRadioCurtYear.Size = New System.Drawing.Size(84, 17)
        Me.mRadioCurtYear.TabIndex = 0
        Me.mRadioCurtYear.Text = "Current Year"
        Me.mRadioCurtYear.UseVisualStyleBackColor = True
        '
        'mRadioPrevYear
        '
        Me.mRadioPrevYear.AutoSize = True
        Me.mRadioPrevYear.Location = New System.Drawing.Point(11, 63)
        Me.mRadioPrevYear.Name = "mRadioPrevYear"
        Me.mRadioPrevYear.Size = New System.Drawing.Size(91, 17)
        Me.mRadioPrevYear.TabIndex = 2
        Me.mRadioPrevYear.Text = "Previous Year"
        Me.mRadioPrevYear.UseVisualStyleBackColor = True
        '
        'RptPeriods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 211)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label182)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.m_Working)
        Me.Controls.Add(Me.CmdBuild)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(325, 250)
        Me.MinimumSize = New System.Drawing.Size(325, 250)
        Me.Name = "RptPeriods"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Period Sales"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents mRadioTech As System.Windows.Forms.RadioButton
    Friend WithEvents mRadioRte As System.Windows.Forms.RadioButton
    Friend WithEvents mRadioTerr As System.Windows.Forms.RadioButton
    Friend WithEvents mRadioSalesMan As System.Windows.Forms.RadioButton
    Friend WithEvents m_Working As System.Windows.Forms.Label
    Friend WithEvents CmdBuild As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents mRadioCurtYear As System.Windows.Forms.RadioButton
    Friend WithEvents mRadioLastYear As System.Windows.Forms.RadioButton
    Friend WithEvents mRadioPrevYear As System.Windows.Forms.RadioButton
End Class
