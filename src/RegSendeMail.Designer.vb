<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegSendeMail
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.SetHeader = New System.Windows.Forms.Label()
        Me.vp_SendTo = New System.Windows.Forms.TextBox()
        Me.vp_Subject = New System.Windows.Forms.TextBox()
        Me.vp_Body = New System.Windows.Forms.TextBox()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(19, 60)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(49, 13)
        Label1.TabIndex = 20
        Label1.Text = "Send To:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(19, 86)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(46, 13)
        Label2.TabIndex = 21
        Label2.Text = "Subject:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(19, 112)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 13)
        Label3.TabIndex = 22
        Label3.Text = "Message:"
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Location = New System.Drawing.Point(19, 30)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(456, 4)
        Label4.TabIndex = 23
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(152, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Registration eMail..."
        '
        'SetHeader
        '
        Me.SetHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetHeader.Location = New System.Drawing.Point(205, 4)
        Me.SetHeader.Name = "SetHeader"
        Me.SetHeader.Size = New System.Drawing.Size(270, 17)
        Me.SetHeader.TabIndex = 32
        Me.SetHeader.Text = "Current Record...."
        Me.SetHeader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'vp_SendTo
        '
        Me.vp_SendTo.Location = New System.Drawing.Point(85, 57)
        Me.vp_SendTo.MaxLength = 75
        Me.vp_SendTo.Name = "vp_SendTo"
        Me.vp_SendTo.ReadOnly = True
        Me.vp_SendTo.Size = New System.Drawing.Size(390, 20)
        Me.vp_SendTo.TabIndex = 3
        '
        'vp_Subject
        '
        Me.vp_Subject.Location = New System.Drawing.Point(85, 83)
        Me.vp_Subject.MaxLength = 100
        Me.vp_Subject.Name = "vp_Subject"
        Me.vp_Subject.Size = New System.Drawing.Size(390, 20)
        Me.vp_Subject.TabIndex = 4
        '
        'vp_Body
        '
        Me.vp_Body.Location = New System.Drawing.Point(85, 109)
        Me.vp_Body.Multiline = True
        Me.vp_Body.Name = "vp_Body"
        Me.vp_Body.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.vp_Body.Size = New System.Drawing.Size(390, 150)
        Me.vp_Body.TabIndex = 0
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(322, 270)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 1
        Me.CmdApply.Text = "Send"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(400, 270)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 2
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'RegSendeMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdCancelEdit
        Me.ClientSize = New System.Drawing.Size(494, 305)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.SetHeader)
        Me.Controls.Add(Me.vp_SendTo)
        Me.Controls.Add(Me.vp_Subject)
        Me.Controls.Add(Me.vp_Body)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegSendeMail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User License Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents SetHeader As System.Windows.Forms.Label
    Friend WithEvents vp_SendTo As System.Windows.Forms.TextBox
    Friend WithEvents vp_Subject As System.Windows.Forms.TextBox
    Friend WithEvents vp_Body As System.Windows.Forms.TextBox
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
End Class
