<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdminMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdminMenu))
        Me.CmdCustomer = New System.Windows.Forms.Button()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CmdShipTo = New System.Windows.Forms.Button()
        Me.CmdDiscount = New System.Windows.Forms.Button()
        Me.CmdCrdCard = New System.Windows.Forms.Button()
        Me.CmdMenuOptions = New System.Windows.Forms.Button()
        Me.CmdInventory = New System.Windows.Forms.Button()
        Me.CmdVendor = New System.Windows.Forms.Button()
        Me.CmdLicense = New System.Windows.Forms.Button()
        Me.CmdAccounts = New System.Windows.Forms.Button()
        Me.CmdLinkCodes = New System.Windows.Forms.Button()
        Me.CmdOrdMaster = New System.Windows.Forms.Button()
        Me.CmdInvMaster = New System.Windows.Forms.Button()
        Me.CmdDetails = New System.Windows.Forms.Button()
        Me.CmdPayments = New System.Windows.Forms.Button()
        Me.CmdHistory = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AddCustTest = New System.Windows.Forms.Button()
        Me.CmdPOFiles = New System.Windows.Forms.Button()
        Me.CmdJournal = New System.Windows.Forms.Button()
        Me.CmdAPpayments = New System.Windows.Forms.Button()
        Me.CmdTestForm1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CmdPrtQue = New System.Windows.Forms.Button()
        Me.CmdLostSls = New System.Windows.Forms.Button()
        Me.CmdBusStatus = New System.Windows.Forms.Button()
        Me.CmdAPMasterGL = New System.Windows.Forms.Button()
        Me.CmdTrkOrders = New System.Windows.Forms.Button()
        Me.CmdQuickInvt = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CmdReBldPrds = New System.Windows.Forms.Button()
        Me.CmdMastDetails = New System.Windows.Forms.Button()
        Me.CmdPrdBalFwd = New System.Windows.Forms.Button()
        Me.CmdBusStatus2 = New System.Windows.Forms.Button()
        Dim Label4 As System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label4.Location = New System.Drawing.Point(22, 30)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(325, 4)
        Label4.TabIndex = 241
        '
        'CmdCustomer
        '
        Me.CmdCustomer.AutoSize = True
        Me.CmdCustomer.Location = New System.Drawing.Point(28, 66)
        Me.CmdCustomer.Name = "CmdCustomer"
        Me.CmdCustomer.Size = New System.Drawing.Size(103, 23)
        Me.CmdCustomer.TabIndex = 0
        Me.CmdCustomer.Text = "Customer"
        Me.CmdCustomer.UseVisualStyleBackColor = True
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(135, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Admin Utility Menu"
        '
        'CmdShipTo
        '
        Me.CmdShipTo.AutoSize = True
        Me.CmdShipTo.Location = New System.Drawing.Point(28, 93)
        Me.CmdShipTo.Name = "CmdShipTo"
        Me.CmdShipTo.Size = New System.Drawing.Size(103, 23)
        Me.CmdShipTo.TabIndex = 1
        Me.CmdShipTo.Text = "ShipTo"
        Me.CmdShipTo.UseVisualStyleBackColor = True
        '
        'CmdDiscount
        '
        Me.CmdDiscount.AutoSize = True
        Me.CmdDiscount.Location = New System.Drawing.Point(28, 120)
        Me.CmdDiscount.Name = "CmdDiscount"
        Me.CmdDiscount.Size = New System.Drawing.Size(103, 23)
        Me.CmdDiscount.TabIndex = 2
        Me.CmdDiscount.Text = "Discount"
        Me.CmdDiscount.UseVisualStyleBackColor = True
        '
        'CmdCrdCard
        '
        Me.CmdCrdCard.AutoSize = True
        Me.CmdCrdCard.Location = New System.Drawing.Point(28, 146)
        Me.CmdCrdCard.Name = "CmdCrdCard"
        Me.CmdCrdCard.Size = New System.Drawing.Size(103, 23)
        Me.CmdCrdCard.TabIndex = 3
        Me.CmdCrdCard.Text = "Credit Cards"
        Me.CmdCrdCard.UseVisualStyleBackColor = True
        '
        'CmdMenuOptions
        '
        Me.CmdMenuOptions.AutoSize = True
        Me.CmdMenuOptions.Location = New System.Drawing.Point(408, 68)
        Me.CmdMenuOptions.Name = "CmdMenuOptions"
        Me.CmdMenuOptions.Size = New System.Drawing.Size(103, 23)
        Me.CmdMenuOptions.TabIndex = 34
        Me.CmdMenuOptions.Text = "Menu Options"
        Me.CmdMenuOptions.UseVisualStyleBackColor = True
        '
        'CmdInventory
        '
        Me.CmdInventory.AutoSize = True
        Me.CmdInventory.Location = New System.Drawing.Point(155, 66)
        Me.CmdInventory.Name = "CmdInventory"
        Me.CmdInventory.Size = New System.Drawing.Size(103, 23)
        Me.CmdInventory.TabIndex = 4
        Me.CmdInventory.Text = "Inventory"
        Me.CmdInventory.UseVisualStyleBackColor = True
        '
        'CmdVendor
        '
        Me.CmdVendor.AutoSize = True
        Me.CmdVendor.Location = New System.Drawing.Point(155, 95)
        Me.CmdVendor.Name = "CmdVendor"
        Me.CmdVendor.Size = New System.Drawing.Size(103, 23)
        Me.CmdVendor.TabIndex = 5
        Me.CmdVendor.Text = "Vendor/Price Chg"
        Me.CmdVendor.UseVisualStyleBackColor = True
        '
        'CmdLicense
        '
        Me.CmdLicense.AutoSize = True
        Me.CmdLicense.Location = New System.Drawing.Point(408, 101)
        Me.CmdLicense.Name = "CmdLicense"
        Me.CmdLicense.Size = New System.Drawing.Size(103, 23)
        Me.CmdLicense.TabIndex = 36
        Me.CmdLicense.Text = "License"
        Me.CmdLicense.UseVisualStyleBackColor = True
        '
        'CmdAccounts
        '
        Me.CmdAccounts.AutoSize = True
        Me.CmdAccounts.Location = New System.Drawing.Point(409, 136)
        Me.CmdAccounts.Name = "CmdAccounts"
        Me.CmdAccounts.Size = New System.Drawing.Size(104, 23)
        Me.CmdAccounts.TabIndex = 37
        Me.CmdAccounts.Text = "Chart Of Accounts"
        Me.CmdAccounts.UseVisualStyleBackColor = True
        '
        'CmdLinkCodes
        '
        Me.CmdLinkCodes.AutoSize = True
        Me.CmdLinkCodes.Location = New System.Drawing.Point(408, 163)
        Me.CmdLinkCodes.Name = "CmdLinkCodes"
        Me.CmdLinkCodes.Size = New System.Drawing.Size(104, 23)
        Me.CmdLinkCodes.TabIndex = 38
        Me.CmdLinkCodes.Text = "GL LinkCodes"
        Me.CmdLinkCodes.UseVisualStyleBackColor = True
        '
        'CmdOrdMaster
        '
        Me.CmdOrdMaster.AutoSize = True
        Me.CmdOrdMaster.Location = New System.Drawing.Point(29, 232)
        Me.CmdOrdMaster.Name = "CmdOrdMaster"
        Me.CmdOrdMaster.Size = New System.Drawing.Size(103, 23)
        Me.CmdOrdMaster.TabIndex = 39
        Me.CmdOrdMaster.Text = "Order Master"
        Me.CmdOrdMaster.UseVisualStyleBackColor = True
        '
        'CmdInvMaster
        '
        Me.CmdInvMaster.AutoSize = True
        Me.CmdInvMaster.Location = New System.Drawing.Point(29, 260)
        Me.CmdInvMaster.Name = "CmdInvMaster"
        Me.CmdInvMaster.Size = New System.Drawing.Size(103, 23)
        Me.CmdInvMaster.TabIndex = 40
        Me.CmdInvMaster.Text = "Invoice Master"
        Me.CmdInvMaster.UseVisualStyleBackColor = True
        '
        'CmdDetails
        '
        Me.CmdDetails.AutoSize = True
        Me.CmdDetails.Location = New System.Drawing.Point(29, 290)
        Me.CmdDetails.Name = "CmdDetails"
        Me.CmdDetails.Size = New System.Drawing.Size(103, 23)
        Me.CmdDetails.TabIndex = 41
        Me.CmdDetails.Text = "Order Details"
        Me.CmdDetails.UseVisualStyleBackColor = True
        '
        'CmdPayments
        '
        Me.CmdPayments.AutoSize = True
        Me.CmdPayments.Location = New System.Drawing.Point(139, 260)
        Me.CmdPayments.Name = "CmdPayments"
        Me.CmdPayments.Size = New System.Drawing.Size(103, 23)
        Me.CmdPayments.TabIndex = 42
        Me.CmdPayments.Text = "Payments"
        Me.CmdPayments.UseVisualStyleBackColor = True
        '
        'CmdHistory
        '
        Me.CmdHistory.AutoSize = True
        Me.CmdHistory.Location = New System.Drawing.Point(139, 291)
        Me.CmdHistory.Name = "CmdHistory"
        Me.CmdHistory.Size = New System.Drawing.Size(103, 23)
        Me.CmdHistory.TabIndex = 43
        Me.CmdHistory.Text = "AR-History"
        Me.CmdHistory.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(389, 282)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 23)
        Me.Button1.TabIndex = 44
        Me.Button1.Text = "Print Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AddCustTest
        '
        Me.AddCustTest.AutoSize = True
        Me.AddCustTest.Location = New System.Drawing.Point(389, 308)
        Me.AddCustTest.Name = "AddCustTest"
        Me.AddCustTest.Size = New System.Drawing.Size(103, 23)
        Me.AddCustTest.TabIndex = 45
        Me.AddCustTest.Text = "10,000 Cust"
        Me.AddCustTest.UseVisualStyleBackColor = True
        '
        'CmdPOFiles
        '
        Me.CmdPOFiles.AutoSize = True
        Me.CmdPOFiles.Location = New System.Drawing.Point(155, 122)
        Me.CmdPOFiles.Name = "CmdPOFiles"
        Me.CmdPOFiles.Size = New System.Drawing.Size(103, 23)
        Me.CmdPOFiles.TabIndex = 46
        Me.CmdPOFiles.Text = "Purchase Order"
        Me.CmdPOFiles.UseVisualStyleBackColor = True
        '
        'CmdJournal
        '
        Me.CmdJournal.AutoSize = True
        Me.CmdJournal.Location = New System.Drawing.Point(408, 190)
        Me.CmdJournal.Name = "CmdJournal"
        Me.CmdJournal.Size = New System.Drawing.Size(104, 23)
        Me.CmdJournal.TabIndex = 47
        Me.CmdJournal.Text = "GL Journal"
        Me.CmdJournal.UseVisualStyleBackColor = True
        '
        'CmdAPpayments
        '
        Me.CmdAPpayments.AutoSize = True
        Me.CmdAPpayments.Location = New System.Drawing.Point(155, 148)
        Me.CmdAPpayments.Name = "CmdAPpayments"
        Me.CmdAPpayments.Size = New System.Drawing.Size(103, 23)
        Me.CmdAPpayments.TabIndex = 48
        Me.CmdAPpayments.Text = "AP-Payments"
        Me.CmdAPpayments.UseVisualStyleBackColor = True
        '
        'CmdTestForm1
        '
        Me.CmdTestForm1.AutoSize = True
        Me.CmdTestForm1.Location = New System.Drawing.Point(389, 333)
        Me.CmdTestForm1.Name = "CmdTestForm1"
        Me.CmdTestForm1.Size = New System.Drawing.Size(103, 23)
        Me.CmdTestForm1.TabIndex = 49
        Me.CmdTestForm1.Text = "Test Form1"
        Me.CmdTestForm1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 465)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(466, 15)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "ElmeTra Software will not support any actions perform from this menu..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 392)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 16)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Warning..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 413)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(305, 39)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "This menu screen is not intended for end users…" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It’s designed for d" & _
            "evelopment purposes only…" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I advise you to Exit " & _
            "now before doing something you will regret…"
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Location = New System.Drawing.Point(389, 357)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(103, 23)
        Me.Button2.TabIndex = 58
        Me.Button2.Text = "Test Form2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CmdPrtQue
        '
        Me.CmdPrtQue.AutoSize = True
        Me.CmdPrtQue.Location = New System.Drawing.Point(140, 232)
        Me.CmdPrtQue.Name = "CmdPrtQue"
        Me.CmdPrtQue.Size = New System.Drawing.Size(103, 23)
        Me.CmdPrtQue.TabIndex = 59
        Me.CmdPrtQue.Text = "Print Queue"
        Me.CmdPrtQue.UseVisualStyleBackColor = True
        '
        'CmdLostSls
        '
        Me.CmdLostSls.AutoSize = True
        Me.CmdLostSls.Location = New System.Drawing.Point(29, 317)
        Me.CmdLostSls.Name = "CmdLostSls"
        Me.CmdLostSls.Size = New System.Drawing.Size(103, 23)
        Me.CmdLostSls.TabIndex = 60
        Me.CmdLostSls.Text = "Lost Sales"
        Me.CmdLostSls.UseVisualStyleBackColor = True
        '
        'CmdBusStatus
        '
        Me.CmdBusStatus.AutoSize = True
        Me.CmdBusStatus.Location = New System.Drawing.Point(408, 217)
        Me.CmdBusStatus.Name = "CmdBusStatus"
        Me.CmdBusStatus.Size = New System.Drawing.Size(104, 23)
        Me.CmdBusStatus.TabIndex = 242
        Me.CmdBusStatus.Text = "Business Status"
        Me.CmdBusStatus.UseVisualStyleBackColor = True
        '
        'CmdAPMasterGL
        '
        Me.CmdAPMasterGL.AutoSize = True
        Me.CmdAPMasterGL.Location = New System.Drawing.Point(155, 175)
        Me.CmdAPMasterGL.Name = "CmdAPMasterGL"
        Me.CmdAPMasterGL.Size = New System.Drawing.Size(103, 23)
        Me.CmdAPMasterGL.TabIndex = 243
        Me.CmdAPMasterGL.Text = "AP-Master (GL)"
        Me.CmdAPMasterGL.UseVisualStyleBackColor = True
        '
        'CmdTrkOrders
        '
        Me.CmdTrkOrders.AutoSize = True
        Me.CmdTrkOrders.Location = New System.Drawing.Point(139, 318)
        Me.CmdTrkOrders.Name = "CmdTrkOrders"
        Me.CmdTrkOrders.Size = New System.Drawing.Size(103, 23)
        Me.CmdTrkOrders.TabIndex = 244
        Me.CmdTrkOrders.Text = "TrackOrders"
        Me.CmdTrkOrders.UseVisualStyleBackColor = True
        '
        'CmdQuickInvt
        '
        Me.CmdQuickInvt.AutoSize = True
        Me.CmdQuickInvt.Location = New System.Drawing.Point(388, 384)
        Me.CmdQuickInvt.Name = "CmdQuickInvt"
        Me.CmdQuickInvt.Size = New System.Drawing.Size(103, 23)
        Me.CmdQuickInvt.TabIndex = 245
        Me.CmdQuickInvt.Text = "Quick Inventory"
        Me.CmdQuickInvt.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Location = New System.Drawing.Point(389, 414)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(103, 23)
        Me.Button3.TabIndex = 246
        Me.Button3.Text = "Print Test 2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CmdReBldPrds
        '
        Me.CmdReBldPrds.AutoSize = True
        Me.CmdReBldPrds.Location = New System.Drawing.Point(254, 232)
        Me.CmdReBldPrds.Name = "CmdReBldPrds"
        Me.CmdReBldPrds.Size = New System.Drawing.Size(103, 23)
        Me.CmdReBldPrds.TabIndex = 247
        Me.CmdReBldPrds.Text = "Rebuild Periods"
        Me.CmdReBldPrds.UseVisualStyleBackColor = True
        '
        'CmdMastDetails
        '
        Me.CmdMastDetails.AutoSize = True
        Me.CmdMastDetails.Location = New System.Drawing.Point(254, 258)
        Me.CmdMastDetails.Name = "CmdMastDetails"
        Me.CmdMastDetails.Size = New System.Drawing.Size(103, 23)
        Me.CmdMastDetails.TabIndex = 248
        Me.CmdMastDetails.Text = "Master/Details"
        Me.CmdMastDetails.UseVisualStyleBackColor = True
        '
        'CmdPrdBalFwd
        '
        Me.CmdPrdBalFwd.AutoSize = True
        Me.CmdPrdBalFwd.Location = New System.Drawing.Point(139, 343)
        Me.CmdPrdBalFwd.Name = "CmdPrdBalFwd"
        Me.CmdPrdBalFwd.Size = New System.Drawing.Size(103, 23)
        Me.CmdPrdBalFwd.TabIndex = 249
        Me.CmdPrdBalFwd.Text = "Prd Bal Fwd"
        Me.CmdPrdBalFwd.UseVisualStyleBackColor = True
        '
        'CmdBusStatus2
        '
        Me.CmdBusStatus2.AutoSize = True
        Me.CmdBusStatus2.Location = New System.Drawing.Point(408, 241)
        Me.CmdBusStatus2.Name = "CmdBusStatus2"
        Me.CmdBusStatus2.Size = New System.Drawing.Size(104, 23)
        Me.CmdBusStatus2.TabIndex = 250
        Me.CmdBusStatus2.Text = "Business Status 2"
        Me.CmdBusStatus2.UseVisualStyleBackColor = True
        '
        'AdminMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(529, 484)
        Me.Controls.Add(Me.CmdBusStatus2)
        Me.Controls.Add(Me.CmdPrdBalFwd)
        Me.Controls.Add(Me.CmdMastDetails)
        Me.Controls.Add(Me.CmdReBldPrds)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CmdQuickInvt)
        Me.Controls.Add(Me.CmdTrkOrders)
        Me.Controls.Add(Me.CmdAPMasterGL)
        Me.Controls.Add(Me.CmdBusStatus)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.CmdLostSls)
        Me.Controls.Add(Me.CmdPrtQue)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdTestForm1)
        Me.Controls.Add(Me.CmdAPpayments)
        Me.Controls.Add(Me.CmdJournal)
        Me.Controls.Add(Me.CmdPOFiles)
        Me.Controls.Add(Me.AddCustTest)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CmdHistory)
        Me.Controls.Add(Me.CmdPayments)
        Me.Controls.Add(Me.CmdDetails)
        Me.Controls.Add(Me.CmdInvMaster)
        Me.Controls.Add(Me.CmdOrdMaster)
        Me.Controls.Add(Me.CmdLinkCodes)
        Me.Controls.Add(Me.CmdAccounts)
        Me.Controls.Add(Me.CmdLicense)
        Me.Controls.Add(Me.CmdVendor)
        Me.Controls.Add(Me.CmdInventory)
        Me.Controls.Add(Me.CmdMenuOptions)
        Me.Controls.Add(Me.CmdCrdCard)
        Me.Controls.Add(Me.CmdDiscount)
        Me.Controls.Add(Me.CmdShipTo)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCustomer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(545, 523)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(545, 523)
        Me.Name = "AdminMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Utility Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCustomer As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents CmdShipTo As System.Windows.Forms.Button
    Friend WithEvents CmdDiscount As System.Windows.Forms.Button
    Friend WithEvents CmdCrdCard As System.Windows.Forms.Button
    Friend WithEvents CmdMenuOptions As System.Windows.Forms.Button
    Friend WithEvents CmdInventory As System.Windows.Forms.Button
    Friend WithEvents CmdVendor As System.Windows.Forms.Button
    Friend WithEvents CmdLicense As System.Windows.Forms.Button
    Friend WithEvents CmdAccounts As System.Windows.Forms.Button
    Friend WithEvents CmdLinkCodes As System.Windows.Forms.Button
    Friend WithEvents CmdOrdMaster As System.Windows.Forms.Button
    Friend WithEvents CmdInvMaster As System.Windows.Forms.Button
    Friend WithEvents CmdDetails As System.Windows.Forms.Button
    Friend WithEvents CmdPayments As System.Windows.Forms.Button
    Friend WithEvents CmdHistory As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AddCustTest As System.Windows.Forms.Button
    Friend WithEvents CmdPOFiles As System.Windows.Forms.Button
    Friend WithEvents CmdJournal As System.Windows.Forms.Button
    Friend WithEvents CmdAPpayments As System.Windows.Forms.Button
    Friend WithEvents CmdTestForm1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CmdPrtQue As System.Windows.Forms.Button
    Friend WithEvents CmdLostSls As System.Windows.Forms.Button
    Friend WithEvents CmdBusStatus As System.Windows.Forms.Button
    Friend WithEvents CmdAPMasterGL As System.Windows.Forms.Button
    Friend WithEvents CmdTrkOrders As System.Windows.Forms.Button
    Friend WithEvents CmdQuickInvt As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CmdReBldPrds As System.Windows.Forms.Button
    Friend WithEvents CmdMastDetails As System.Windows.Forms.Button
    Friend WithEvents CmdPrdBalFwd As System.Windows.Forms.Button
    Friend WithEvents CmdBusStatus2 As System.Windows.Forms.Button

End Class
