<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SysTimeOut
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m_CmdContinue = New System.Windows.Forms.Button()
        Me.m_CmdStop = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "System Time Out - The process will continue in a few seconds... Select Stop to end it here."
        '
        'm_CmdContinue
        '
        Me.m_CmdContinue.Location = New System.Drawing.Point(216, 58)
        Me.m_CmdContinue.Name = "m_CmdContinue"
        Me.m_CmdContinue.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdContinue.TabIndex = 1
        Me.m_CmdContinue.Text = "Continue"
        Me.m_CmdContinue.UseVisualStyleBackColor = True
        '
        'm_CmdStop
        '
        Me.m_CmdStop.Location = New System.Drawing.Point(297, 58)
        Me.m_CmdStop.Name = "m_CmdStop"
        Me.m_CmdStop.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdStop.TabIndex = 2
        Me.m_CmdStop.Text = "Stop"
        Me.m_CmdStop.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'SysTimeOut
        '
        Me.AcceptButton = Me.m_CmdContinue
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 92)
        Me.ControlBox = False
        Me.Controls.Add(Me.m_CmdStop)
        Me.Controls.Add(Me.m_CmdContinue)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SysTimeOut"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Time Out"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents m_CmdContinue As System.Windows.Forms.Button
    Friend WithEvents m_CmdStop As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
