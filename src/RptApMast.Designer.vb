<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptApMast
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
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_FromDate = New System.Windows.Forms.DateTimePicker()
        Me.m_FromDateLabel = New System.Windows.Forms.Label()
        Me.m_ToDate = New System.Windows.Forms.DateTimePicker()
        Me.m_ToDateLabel = New System.Windows.Forms.Label()
        Me.m_DateCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_OpenCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_ClosedCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_UnApprovedCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_VendNo = New System.Windows.Forms.TextBox()
        Me.m_VendNoLabel = New System.Windows.Forms.Label()
        Me.m_Warehouse = New System.Windows.Forms.TextBox()
        Me.m_WarehouseLabel = New System.Windows.Forms.Label()
        Me.CmdBuild = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "Accounts Payables"
        '
        'm_FromDateLabel
        '
        Me.m_FromDateLabel.AutoSize = True
        Me.m_FromDateLabel.Location = New System.Drawing.Point(12, 35)
        Me.m_FromDateLabel.Name = "m_FromDateLabel"
        Me.m_FromDateLabel.Text = "From Date"
        '
        'm_FromDate
        '
        Me.m_FromDate.Location = New System.Drawing.Point(127, 32)
        Me.m_FromDate.Name = "m_FromDate"
        Me.m_FromDate.Size = New System.Drawing.Size(150, 20)
        Me.m_FromDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.m_FromDate.TabIndex = 2
        '
        'm_ToDateLabel
        '
        Me.m_ToDateLabel.AutoSize = True
        Me.m_ToDateLabel.Location = New System.Drawing.Point(392, 35)
        Me.m_ToDateLabel.Name = "m_ToDateLabel"
        Me.m_ToDateLabel.Text = "To Date"
        '
        'm_ToDate
        '
        Me.m_ToDate.Location = New System.Drawing.Point(507, 32)
        Me.m_ToDate.Name = "m_ToDate"
        Me.m_ToDate.Size = New System.Drawing.Size(150, 20)
        Me.m_ToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.m_ToDate.TabIndex = 3
        '
        'm_DateCheckBox
        '
        Me.m_DateCheckBox.Location = New System.Drawing.Point(12, 60)
        Me.m_DateCheckBox.Name = "m_DateCheckBox"
        Me.m_DateCheckBox.AutoSize = True
        Me.m_DateCheckBox.Text = "Select By Date"
        Me.m_DateCheckBox.TabIndex = 4
        '
        'm_OpenCheckBox
        '
        Me.m_OpenCheckBox.Location = New System.Drawing.Point(392, 60)
        Me.m_OpenCheckBox.Name = "m_OpenCheckBox"
        Me.m_OpenCheckBox.AutoSize = True
        Me.m_OpenCheckBox.Text = "Open"
        Me.m_OpenCheckBox.TabIndex = 5
        '
        'm_ClosedCheckBox
        '
        Me.m_ClosedCheckBox.Location = New System.Drawing.Point(12, 88)
        Me.m_ClosedCheckBox.Name = "m_ClosedCheckBox"
        Me.m_ClosedCheckBox.AutoSize = True
        Me.m_ClosedCheckBox.Text = "Closed"
        Me.m_ClosedCheckBox.TabIndex = 6
        '
        'm_UnApprovedCheckBox
        '
        Me.m_UnApprovedCheckBox.Location = New System.Drawing.Point(392, 88)
        Me.m_UnApprovedCheckBox.Name = "m_UnApprovedCheckBox"
        Me.m_UnApprovedCheckBox.AutoSize = True
        Me.m_UnApprovedCheckBox.Text = "Include Not Approved"
        Me.m_UnApprovedCheckBox.TabIndex = 7
        '
        'm_VendNoLabel
        '
        Me.m_VendNoLabel.AutoSize = True
        Me.m_VendNoLabel.Location = New System.Drawing.Point(12, 119)
        Me.m_VendNoLabel.Name = "m_VendNoLabel"
        Me.m_VendNoLabel.Text = "Vendor No (blank = all)"
        '
        'm_VendNo
        '
        Me.m_VendNo.Location = New System.Drawing.Point(127, 116)
        Me.m_VendNo.Name = "m_VendNo"
        Me.m_VendNo.Size = New System.Drawing.Size(150, 20)
        Me.m_VendNo.MaxLength = 6
        Me.m_VendNo.TabIndex = 8
        '
        'm_WarehouseLabel
        '
        Me.m_WarehouseLabel.AutoSize = True
        Me.m_WarehouseLabel.Location = New System.Drawing.Point(392, 119)
        Me.m_WarehouseLabel.Name = "m_WarehouseLabel"
        Me.m_WarehouseLabel.Text = "Warehouse (000 = all)"
        '
        'm_Warehouse
        '
        Me.m_Warehouse.Location = New System.Drawing.Point(507, 116)
        Me.m_Warehouse.Name = "m_Warehouse"
        Me.m_Warehouse.Size = New System.Drawing.Size(150, 20)
        Me.m_Warehouse.MaxLength = 3
        Me.m_Warehouse.TabIndex = 9
        '
        'CmdBuild
        '
        Me.CmdBuild.Location = New System.Drawing.Point(12, 150)
        Me.CmdBuild.Name = "CmdBuild"
        Me.CmdBuild.Size = New System.Drawing.Size(100, 23)
        Me.CmdBuild.TabIndex = 10
        Me.CmdBuild.Text = "Build"
        Me.CmdBuild.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(120, 150)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelEdit.TabIndex = 11
        Me.CmdCancelEdit.Text = "Close"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'RptApMast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(780, 185)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_FromDate)
        Me.Controls.Add(Me.m_FromDateLabel)
        Me.Controls.Add(Me.m_ToDate)
        Me.Controls.Add(Me.m_ToDateLabel)
        Me.Controls.Add(Me.m_DateCheckBox)
        Me.Controls.Add(Me.m_OpenCheckBox)
        Me.Controls.Add(Me.m_ClosedCheckBox)
        Me.Controls.Add(Me.m_UnApprovedCheckBox)
        Me.Controls.Add(Me.m_VendNo)
        Me.Controls.Add(Me.m_VendNoLabel)
        Me.Controls.Add(Me.m_Warehouse)
        Me.Controls.Add(Me.m_WarehouseLabel)
        Me.Controls.Add(Me.CmdBuild)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "RptApMast"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports / Accounts Payables"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_FromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_FromDateLabel As System.Windows.Forms.Label
    Friend WithEvents m_ToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_ToDateLabel As System.Windows.Forms.Label
    Friend WithEvents m_DateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_OpenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_ClosedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_UnApprovedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_VendNo As System.Windows.Forms.TextBox
    Friend WithEvents m_VendNoLabel As System.Windows.Forms.Label
    Friend WithEvents m_Warehouse As System.Windows.Forms.TextBox
    Friend WithEvents m_WarehouseLabel As System.Windows.Forms.Label
    Friend WithEvents CmdBuild As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
End Class
