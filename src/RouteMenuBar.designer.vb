<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RouteMenuBar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RouteMenuBar))
        Me.m_CmdDone = New System.Windows.Forms.Button()
        Me.m_Header = New System.Windows.Forms.Label()
        Me.m_RoutesComboBox = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'm_CmdDone
        '
        Me.m_CmdDone.Location = New System.Drawing.Point(105, 75)
        Me.m_CmdDone.Name = "m_CmdDone"
        Me.m_CmdDone.Size = New System.Drawing.Size(60, 23)
        Me.m_CmdDone.TabIndex = 1
        Me.m_CmdDone.Text = "Done"
        Me.m_CmdDone.UseVisualStyleBackColor = True
        '
        'm_Header
        '
        Me.m_Header.AutoSize = True
        Me.m_Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_Header.Location = New System.Drawing.Point(18, 4)
        Me.m_Header.Name = "m_Header"
        Me.m_Header.Size = New System.Drawing.Size(45, 15)
        Me.m_Header.TabIndex = 1
        Me.m_Header.Text = "Route"
        '
        'm_RoutesComboBox
        '
        Me.m_RoutesComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_RoutesComboBox.FormattingEnabled = True
        Me.m_RoutesComboBox.Location = New System.Drawing.Point(22, 22)
        Me.m_RoutesComboBox.Name = "m_RoutesComboBox"
        Me.m_RoutesComboBox.Size = New System.Drawing.Size(75, 21)
        Me.m_RoutesComboBox.TabIndex = 0
        '
        'RouteMenuBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(184, 129)
        Me.Controls.Add(Me.m_RoutesComboBox)
        Me.Controls.Add(Me.m_Header)
        Me.Controls.Add(Me.m_CmdDone)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(200, 165)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(200, 165)
        Me.Name = "RouteMenuBar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Route"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents m_CmdDone As System.Windows.Forms.Button
    Friend WithEvents m_Header As System.Windows.Forms.Label
    Friend WithEvents m_RoutesComboBox As System.Windows.Forms.ComboBox
End Class
