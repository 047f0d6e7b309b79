<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProGressBar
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
        Me.mProCessTitle = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.mProCessPreCent = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m_CmdCancel = New System.Windows.Forms.Button()
        Me.m_CancelText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mProCessTitle
        '
        Me.mProCessTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mProCessTitle.Location = New System.Drawing.Point(12, 9)
        Me.mProCessTitle.Name = "mProCessTitle"
        Me.mProCessTitle.Size = New System.Drawing.Size(410, 20)
        Me.mProCessTitle.TabIndex = 0
        Me.mProCessTitle.Text = "Processing..."
        Me.mProCessTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 36)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(410, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Blocks
        Me.ProgressBar1.TabIndex = 1
        '
        'mProCessPreCent
        '
        Me.mProCessPreCent.Location = New System.Drawing.Point(12, 68)
        Me.mProCessPreCent.Name = "mProCessPreCent"
        Me.mProCessPreCent.ReadOnly = True
        Me.mProCessPreCent.Size = New System.Drawing.Size(50, 20)
        Me.mProCessPreCent.TabIndex = 2
        Me.mProCessPreCent.TabStop = False
        Me.mProCessPreCent.Text = "0"
        Me.mProCessPreCent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(64, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "%"
        '
        'm_CmdCancel
        '
        Me.m_CmdCancel.Location = New System.Drawing.Point(347, 66)
        Me.m_CmdCancel.Name = "m_CmdCancel"
        Me.m_CmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.m_CmdCancel.TabIndex = 4
        Me.m_CmdCancel.Text = "Cancel"
        Me.m_CmdCancel.UseVisualStyleBackColor = True
        '
        'm_CancelText
        '
        Me.m_CancelText.ForeColor = System.Drawing.Color.Red
        Me.m_CancelText.Location = New System.Drawing.Point(100, 71)
        Me.m_CancelText.Name = "m_CancelText"
        Me.m_CancelText.Size = New System.Drawing.Size(240, 13)
        Me.m_CancelText.TabIndex = 5
        '
        'ProGressBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.m_CancelText)
        Me.Controls.Add(Me.m_CmdCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.mProCessPreCent)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.mProCessTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProGressBar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Progress"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mProCessTitle As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents mProCessPreCent As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents m_CmdCancel As System.Windows.Forms.Button
    Friend WithEvents m_CancelText As System.Windows.Forms.Label
End Class
