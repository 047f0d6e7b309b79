<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IsLostSales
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
        Dim cLab2 As System.Windows.Forms.Label
        Dim Label197 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IsLostSales))
        Me.m_ItemHeader = New System.Windows.Forms.Label
        Me.CmdCancelEdit = New System.Windows.Forms.Button
        Me.CmdApply = New System.Windows.Forms.Button
        Me.FormHeader = New System.Windows.Forms.Label
        Me.m_ItemHeader2 = New System.Windows.Forms.Label
        Me.ReasonComboBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        cLab2 = New System.Windows.Forms.Label
        Label197 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cLab2
        '
        cLab2.AutoSize = True
        cLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cLab2.Location = New System.Drawing.Point(21, 108)
        cLab2.Name = "cLab2"
        cLab2.Size = New System.Drawing.Size(225, 20)
        cLab2.TabIndex = 34
        cLab2.Text = "Record this as Lost Sales?"
        '
        'm_ItemHeader
        '
        Me.m_ItemHeader.AutoSize = True
        Me.m_ItemHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ItemHeader.Location = New System.Drawing.Point(21, 47)
        Me.m_ItemHeader.Name = "m_ItemHeader"
        Me.m_ItemHeader.Size = New System.Drawing.Size(263, 17)
        Me.m_ItemHeader.TabIndex = 33
        Me.m_ItemHeader.Text = "You've changed the Qty for this line item"
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(164, 137)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 1
        Me.CmdCancelEdit.Text = "No"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(86, 137)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(75, 23)
        Me.CmdApply.TabIndex = 0
        Me.CmdApply.Text = "Yes"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'Label197
        '
        Label197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label197.Location = New System.Drawing.Point(22, 27)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(325, 4)
        Label197.TabIndex = 238
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 5)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(139, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Lost Sales Tracker"
        '
        'Label2
        '
        Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label2.Location = New System.Drawing.Point(23, 165)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(220, 4)
        Label2.TabIndex = 239
        '
        'm_ItemHeader2
        '
        Me.m_ItemHeader2.AutoSize = True
        Me.m_ItemHeader2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_ItemHeader2.Location = New System.Drawing.Point(21, 69)
        Me.m_ItemHeader2.Name = "m_ItemHeader2"
        Me.m_ItemHeader2.Size = New System.Drawing.Size(118, 17)
        Me.m_ItemHeader2.TabIndex = 35
        Me.m_ItemHeader2.Text = "The difference is "
        '
        'ReasonComboBox
        '
        Me.ReasonComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ReasonComboBox.FormattingEnabled = True
        Me.ReasonComboBox.Location = New System.Drawing.Point(269, 113)
        Me.ReasonComboBox.Name = "ReasonComboBox"
        Me.ReasonComboBox.Size = New System.Drawing.Size(185, 21)
        Me.ReasonComboBox.TabIndex = 36
        Me.ReasonComboBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(266, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 15)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Reason Why..."
        '
        'IsLostSales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 194)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label197)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReasonComboBox)
        Me.Controls.Add(Me.m_ItemHeader2)
        Me.Controls.Add(Me.m_ItemHeader)
        Me.Controls.Add(cLab2)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 230)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(540, 230)
        Me.Name = "IsLostSales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lost Sales"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_ItemHeader As System.Windows.Forms.Label
    Friend WithEvents m_ItemHeader2 As System.Windows.Forms.Label
    Friend WithEvents ReasonComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
