<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrdItemSubCharge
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OrdItemSubCharge))
        Me.CardCancelCmd = New System.Windows.Forms.Button
        Me.CardApplyCmd = New System.Windows.Forms.Button
        Me.C_addr4TextBox = New System.Windows.Forms.TextBox
        Me.FormHeader = New System.Windows.Forms.Label
        Me.DetailC_SubUnitPriceTextBox = New System.Windows.Forms.TextBox
        Me.DetailC_FinalPriceTextBox = New System.Windows.Forms.TextBox
        Me.DetailC_funitpriceTextBox = New System.Windows.Forms.TextBox
        Me.DetailC_runitpriceTextBox = New System.Windows.Forms.TextBox
        Me.DetailC_qtyordTextBox = New System.Windows.Forms.TextBox
        Me.DetailC_uomTextBox = New System.Windows.Forms.TextBox
        Me.DetailC_footageTextBox = New System.Windows.Forms.TextBox
        Me.m_Rate1ComboBox = New System.Windows.Forms.ComboBox
        Me.m_Rate2ComboBox = New System.Windows.Forms.ComboBox
        Me.DetailC_totpriceTextBox = New System.Windows.Forms.TextBox
        Me.DetailC_totpriceTextBox2 = New System.Windows.Forms.TextBox
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim C_footageLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(314, 246)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(375, 4)
        Label3.TabIndex = 253
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(13, 22)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(670, 4)
        Label19.TabIndex = 252
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.Color.Teal
        Label47.Location = New System.Drawing.Point(116, 115)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(70, 30)
        Label47.TabIndex = 344
        Label47.Text = "Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.Location = New System.Drawing.Point(318, 34)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(70, 30)
        Label46.TabIndex = 343
        Label46.Text = "Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(239, 34)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(70, 30)
        Label43.TabIndex = 340
        Label43.Text = "Regular" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(10, 49)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(67, 15)
        Label40.TabIndex = 339
        Label40.Text = "Order Qty"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(90, 49)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(39, 15)
        Label39.TabIndex = 338
        Label39.Text = "UOM"
        '
        'C_footageLabel
        '
        C_footageLabel.AutoSize = True
        C_footageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_footageLabel.Location = New System.Drawing.Point(396, 48)
        C_footageLabel.Name = "C_footageLabel"
        C_footageLabel.Size = New System.Drawing.Size(96, 15)
        C_footageLabel.TabIndex = 333
        C_footageLabel.Text = "Chop Footage"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Maroon
        Label1.Location = New System.Drawing.Point(314, 115)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(70, 30)
        Label1.TabIndex = 345
        Label1.Text = "Final" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(13, 100)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(71, 45)
        Label2.TabIndex = 346
        Label2.Text = "Basic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Markup %"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(203, 98)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(71, 45)
        Label4.TabIndex = 348
        Label4.Text = "Oversize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Markup %"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(503, 32)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(70, 30)
        Label5.TabIndex = 350
        Label5.Text = "Chop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.DarkGreen
        Label6.Location = New System.Drawing.Point(503, 115)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(76, 30)
        Label6.TabIndex = 352
        Label6.Text = "Final Chop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit Price"
        '
        'CardCancelCmd
        '
        Me.CardCancelCmd.Location = New System.Drawing.Point(611, 220)
        Me.CardCancelCmd.Name = "CardCancelCmd"
        Me.CardCancelCmd.Size = New System.Drawing.Size(75, 23)
        Me.CardCancelCmd.TabIndex = 4
        Me.CardCancelCmd.Text = "Cancel"
        Me.CardCancelCmd.UseVisualStyleBackColor = True
        '
        'CardApplyCmd
        '
        Me.CardApplyCmd.Location = New System.Drawing.Point(533, 220)
        Me.CardApplyCmd.Name = "CardApplyCmd"
        Me.CardApplyCmd.Size = New System.Drawing.Size(75, 23)
        Me.CardApplyCmd.TabIndex = 3
        Me.CardApplyCmd.Text = "Apply"
        Me.CardApplyCmd.UseVisualStyleBackColor = True
        '
        'C_addr4TextBox
        '
        Me.C_addr4TextBox.Location = New System.Drawing.Point(133, 436)
        Me.C_addr4TextBox.Name = "C_addr4TextBox"
        Me.C_addr4TextBox.ReadOnly = True
        Me.C_addr4TextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_addr4TextBox.TabIndex = 0
        Me.C_addr4TextBox.TabStop = False
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(11, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(174, 15)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "ItemNo and Description...."
        '
        'DetailC_SubUnitPriceTextBox
        '
        Me.DetailC_SubUnitPriceTextBox.Location = New System.Drawing.Point(105, 148)
        Me.DetailC_SubUnitPriceTextBox.MaxLength = 12
        Me.DetailC_SubUnitPriceTextBox.Name = "DetailC_SubUnitPriceTextBox"
        Me.DetailC_SubUnitPriceTextBox.ReadOnly = True
        Me.DetailC_SubUnitPriceTextBox.Size = New System.Drawing.Size(81, 20)
        Me.DetailC_SubUnitPriceTextBox.TabIndex = 331
        Me.DetailC_SubUnitPriceTextBox.TabStop = False
        Me.DetailC_SubUnitPriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_FinalPriceTextBox
        '
        Me.DetailC_FinalPriceTextBox.Location = New System.Drawing.Point(307, 148)
        Me.DetailC_FinalPriceTextBox.MaxLength = 12
        Me.DetailC_FinalPriceTextBox.Name = "DetailC_FinalPriceTextBox"
        Me.DetailC_FinalPriceTextBox.Size = New System.Drawing.Size(75, 20)
        Me.DetailC_FinalPriceTextBox.TabIndex = 2
        Me.DetailC_FinalPriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_funitpriceTextBox
        '
        Me.DetailC_funitpriceTextBox.Location = New System.Drawing.Point(312, 67)
        Me.DetailC_funitpriceTextBox.MaxLength = 12
        Me.DetailC_funitpriceTextBox.Name = "DetailC_funitpriceTextBox"
        Me.DetailC_funitpriceTextBox.ReadOnly = True
        Me.DetailC_funitpriceTextBox.Size = New System.Drawing.Size(75, 20)
        Me.DetailC_funitpriceTextBox.TabIndex = 337
        Me.DetailC_funitpriceTextBox.TabStop = False
        Me.DetailC_funitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_runitpriceTextBox
        '
        Me.DetailC_runitpriceTextBox.Location = New System.Drawing.Point(234, 67)
        Me.DetailC_runitpriceTextBox.MaxLength = 12
        Me.DetailC_runitpriceTextBox.Name = "DetailC_runitpriceTextBox"
        Me.DetailC_runitpriceTextBox.ReadOnly = True
        Me.DetailC_runitpriceTextBox.Size = New System.Drawing.Size(75, 20)
        Me.DetailC_runitpriceTextBox.TabIndex = 332
        Me.DetailC_runitpriceTextBox.TabStop = False
        Me.DetailC_runitpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_qtyordTextBox
        '
        Me.DetailC_qtyordTextBox.Location = New System.Drawing.Point(10, 67)
        Me.DetailC_qtyordTextBox.MaxLength = 10
        Me.DetailC_qtyordTextBox.Name = "DetailC_qtyordTextBox"
        Me.DetailC_qtyordTextBox.ReadOnly = True
        Me.DetailC_qtyordTextBox.Size = New System.Drawing.Size(75, 20)
        Me.DetailC_qtyordTextBox.TabIndex = 335
        Me.DetailC_qtyordTextBox.TabStop = False
        Me.DetailC_qtyordTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_uomTextBox
        '
        Me.DetailC_uomTextBox.Location = New System.Drawing.Point(90, 67)
        Me.DetailC_uomTextBox.MaxLength = 20
        Me.DetailC_uomTextBox.Name = "DetailC_uomTextBox"
        Me.DetailC_uomTextBox.ReadOnly = True
        Me.DetailC_uomTextBox.Size = New System.Drawing.Size(139, 20)
        Me.DetailC_uomTextBox.TabIndex = 329
        Me.DetailC_uomTextBox.TabStop = False
        '
        'DetailC_footageTextBox
        '
        Me.DetailC_footageTextBox.Location = New System.Drawing.Point(402, 66)
        Me.DetailC_footageTextBox.MaxLength = 10
        Me.DetailC_footageTextBox.Name = "DetailC_footageTextBox"
        Me.DetailC_footageTextBox.ReadOnly = True
        Me.DetailC_footageTextBox.Size = New System.Drawing.Size(75, 20)
        Me.DetailC_footageTextBox.TabIndex = 334
        Me.DetailC_footageTextBox.TabStop = False
        Me.DetailC_footageTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_Rate1ComboBox
        '
        Me.m_Rate1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Rate1ComboBox.FormattingEnabled = True
        Me.m_Rate1ComboBox.Items.AddRange(New Object() {"None", "10%", "15%", "20%", "25%", "50%", "75%"})
        Me.m_Rate1ComboBox.Location = New System.Drawing.Point(8, 147)
        Me.m_Rate1ComboBox.Name = "m_Rate1ComboBox"
        Me.m_Rate1ComboBox.Size = New System.Drawing.Size(81, 21)
        Me.m_Rate1ComboBox.TabIndex = 0
        '
        'm_Rate2ComboBox
        '
        Me.m_Rate2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_Rate2ComboBox.FormattingEnabled = True
        Me.m_Rate2ComboBox.Items.AddRange(New Object() {"None", "10%", "15%", "20%", "25%", "50%", "75%", "Dollar"})
        Me.m_Rate2ComboBox.Location = New System.Drawing.Point(198, 145)
        Me.m_Rate2ComboBox.Name = "m_Rate2ComboBox"
        Me.m_Rate2ComboBox.Size = New System.Drawing.Size(81, 21)
        Me.m_Rate2ComboBox.TabIndex = 1
        '
        'DetailC_totpriceTextBox
        '
        Me.DetailC_totpriceTextBox.Location = New System.Drawing.Point(499, 65)
        Me.DetailC_totpriceTextBox.MaxLength = 12
        Me.DetailC_totpriceTextBox.Name = "DetailC_totpriceTextBox"
        Me.DetailC_totpriceTextBox.ReadOnly = True
        Me.DetailC_totpriceTextBox.Size = New System.Drawing.Size(75, 20)
        Me.DetailC_totpriceTextBox.TabIndex = 349
        Me.DetailC_totpriceTextBox.TabStop = False
        Me.DetailC_totpriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetailC_totpriceTextBox2
        '
        Me.DetailC_totpriceTextBox2.Location = New System.Drawing.Point(500, 148)
        Me.DetailC_totpriceTextBox2.MaxLength = 12
        Me.DetailC_totpriceTextBox2.Name = "DetailC_totpriceTextBox2"
        Me.DetailC_totpriceTextBox2.ReadOnly = True
        Me.DetailC_totpriceTextBox2.Size = New System.Drawing.Size(75, 20)
        Me.DetailC_totpriceTextBox2.TabIndex = 351
        Me.DetailC_totpriceTextBox2.TabStop = False
        Me.DetailC_totpriceTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OrdItemSubCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 264)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.DetailC_totpriceTextBox2)
        Me.Controls.Add(Me.DetailC_totpriceTextBox)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_Rate2ComboBox)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_Rate1ComboBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.DetailC_SubUnitPriceTextBox)
        Me.Controls.Add(Me.DetailC_FinalPriceTextBox)
        Me.Controls.Add(Me.DetailC_funitpriceTextBox)
        Me.Controls.Add(Me.DetailC_runitpriceTextBox)
        Me.Controls.Add(Me.DetailC_qtyordTextBox)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Label46)
        Me.Controls.Add(Label43)
        Me.Controls.Add(Label40)
        Me.Controls.Add(Label39)
        Me.Controls.Add(Me.DetailC_uomTextBox)
        Me.Controls.Add(C_footageLabel)
        Me.Controls.Add(Me.DetailC_footageTextBox)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CardCancelCmd)
        Me.Controls.Add(Me.CardApplyCmd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(710, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(710, 300)
        Me.Name = "OrdItemSubCharge"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Line Item Sub-Charge"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CardCancelCmd As System.Windows.Forms.Button
    Friend WithEvents CardApplyCmd As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents C_addr4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_SubUnitPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_FinalPriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_funitpriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_runitpriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_qtyordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_uomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_footageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_Rate1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents m_Rate2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DetailC_totpriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_totpriceTextBox2 As System.Windows.Forms.TextBox
End Class
