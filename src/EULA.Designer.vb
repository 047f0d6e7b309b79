<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EULA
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
        Dim l As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EULA))
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainInfo = New System.Windows.Forms.TextBox()
        Me.m_SQLversion = New System.Windows.Forms.Label()
        Me.iAgreeCheck = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(291, 8)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(219, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Developed and Distributed by:"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(15, 169)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(612, 301)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 16)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "EULA - End User License Agreement"
        '
        'MainInfo
        '
        Me.MainInfo.AcceptsReturn = True
        Me.MainInfo.BackColor = System.Drawing.Color.GhostWhite
        Me.MainInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainInfo.ForeColor = System.Drawing.Color.Navy
        Me.MainInfo.Location = New System.Drawing.Point(291, 35)
        Me.MainInfo.MaxLength = 5000
        Me.MainInfo.Multiline = True
        Me.MainInfo.Name = "MainInfo"
        Me.MainInfo.ReadOnly = True
        Me.MainInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MainInfo.Size = New System.Drawing.Size(350, 90)
        Me.MainInfo.TabIndex = 34
        Me.MainInfo.TabStop = False
        '
        'm_SQLversion
        '
        Me.m_SQLversion.AutoSize = True
        Me.m_SQLversion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_SQLversion.Location = New System.Drawing.Point(15, 125)
        Me.m_SQLversion.Name = "m_SQLversion"
        Me.m_SQLversion.Size = New System.Drawing.Size(0, 15)
        Me.m_SQLversion.TabIndex = 35
        '
        'iAgreeCheck
        '
        Me.iAgreeCheck.AutoSize = True
        Me.iAgreeCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iAgreeCheck.Location = New System.Drawing.Point(434, 486)
        Me.iAgreeCheck.Name = "iAgreeCheck"
        Me.iAgreeCheck.Size = New System.Drawing.Size(71, 19)
        Me.iAgreeCheck.TabIndex = 47
        Me.iAgreeCheck.TabStop = False
        Me.iAgreeCheck.Text = "I Agree"
        Me.iAgreeCheck.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 488)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(358, 15)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Please read the EULA - End User License Agreement..."
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(559, 483)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 45
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Main_Logo_2015_Small
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(285, 91)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Location = New System.Drawing.Point(18, 159)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(610, 4)
        Label2.TabIndex = 248
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Location = New System.Drawing.Point(293, 28)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(345, 4)
        Label4.TabIndex = 250
        '
        'EULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 514)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.iAgreeCheck)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.m_SQLversion)
        Me.Controls.Add(Me.MainInfo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.FormHeader)
        Me.Icon = CType(l.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 550)
        Me.MinimumSize = New System.Drawing.Size(660, 550)
        Me.Name = "EULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "License Agreement"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainInfo As System.Windows.Forms.TextBox
    Friend WithEvents m_SQLversion As System.Windows.Forms.Label
    Friend WithEvents iAgreeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
