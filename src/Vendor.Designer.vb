<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vendor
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
        Dim Label1 As System.Windows.Forms.Label
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorDataGridView = New System.Windows.Forms.DataGridView()
        Me.VendorC_C_vendno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_addr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_addr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_city = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_state = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_zip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_contact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_locphone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_locfaxphone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_acctnumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_terms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_class = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendorC_C_active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VendorC_C_note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.CmdAddNewRec = New System.Windows.Forms.Button()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 40)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(80, 13)
        Label1.TabIndex = 0
        Label1.Text = "Company"
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me.InventoryDataSet
        '
        'VendorDataGridView
        '
        Me.VendorDataGridView.AllowUserToAddRows = False
        Me.VendorDataGridView.AllowUserToDeleteRows = False
        Me.VendorDataGridView.AutoGenerateColumns = False
        Me.VendorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VendorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VendorC_C_vendno, Me.VendorC_C_company, Me.VendorC_C_addr1, Me.VendorC_C_addr2, Me.VendorC_C_city, Me.VendorC_C_state, Me.VendorC_C_zip, Me.VendorC_C_contact, Me.VendorC_C_locphone, Me.VendorC_C_locfaxphone, Me.VendorC_C_email, Me.VendorC_C_acctnumber, Me.VendorC_C_terms, Me.VendorC_C_class, Me.VendorC_C_active, Me.VendorC_C_note})
        Me.VendorDataGridView.DataSource = Me.VendorBindingSource
        Me.VendorDataGridView.MultiSelect = False
        Me.VendorDataGridView.Location = New System.Drawing.Point(12, 66)
        Me.VendorDataGridView.Name = "VendorDataGridView"
        Me.VendorDataGridView.Size = New System.Drawing.Size(960, 360)
        Me.VendorDataGridView.TabIndex = 1
        '
        'VendorC_C_vendno
        '
        Me.VendorC_C_vendno.DataPropertyName = "c_vendno"
        Me.VendorC_C_vendno.HeaderText = "Vendor #"
        Me.VendorC_C_vendno.Name = "VendorC_C_vendno"
        Me.VendorC_C_vendno.ReadOnly = True
        Me.VendorC_C_vendno.Width = 60
        '
        'VendorC_C_company
        '
        Me.VendorC_C_company.DataPropertyName = "c_company"
        Me.VendorC_C_company.HeaderText = "Company"
        Me.VendorC_C_company.Name = "VendorC_C_company"
        Me.VendorC_C_company.Width = 160
        '
        'VendorC_C_addr1
        '
        Me.VendorC_C_addr1.DataPropertyName = "c_addr1"
        Me.VendorC_C_addr1.HeaderText = "Address 1"
        Me.VendorC_C_addr1.Name = "VendorC_C_addr1"
        Me.VendorC_C_addr1.Width = 130
        '
        'VendorC_C_addr2
        '
        Me.VendorC_C_addr2.DataPropertyName = "c_addr2"
        Me.VendorC_C_addr2.HeaderText = "Address 2"
        Me.VendorC_C_addr2.Name = "VendorC_C_addr2"
        Me.VendorC_C_addr2.Width = 100
        '
        'VendorC_C_city
        '
        Me.VendorC_C_city.DataPropertyName = "c_city"
        Me.VendorC_C_city.HeaderText = "City"
        Me.VendorC_C_city.Name = "VendorC_C_city"
        Me.VendorC_C_city.Width = 90
        '
        'VendorC_C_state
        '
        Me.VendorC_C_state.DataPropertyName = "c_state"
        Me.VendorC_C_state.HeaderText = "State"
        Me.VendorC_C_state.Name = "VendorC_C_state"
        Me.VendorC_C_state.Width = 45
        '
        'VendorC_C_zip
        '
        Me.VendorC_C_zip.DataPropertyName = "c_zip"
        Me.VendorC_C_zip.HeaderText = "Zip"
        Me.VendorC_C_zip.Name = "VendorC_C_zip"
        Me.VendorC_C_zip.Width = 70
        '
        'VendorC_C_contact
        '
        Me.VendorC_C_contact.DataPropertyName = "c_contact"
        Me.VendorC_C_contact.HeaderText = "Contact"
        Me.VendorC_C_contact.Name = "VendorC_C_contact"
        Me.VendorC_C_contact.Width = 90
        '
        'VendorC_C_locphone
        '
        Me.VendorC_C_locphone.DataPropertyName = "c_locphone"
        Me.VendorC_C_locphone.HeaderText = "Phone"
        Me.VendorC_C_locphone.Name = "VendorC_C_locphone"
        Me.VendorC_C_locphone.Width = 90
        '
        'VendorC_C_locfaxphone
        '
        Me.VendorC_C_locfaxphone.DataPropertyName = "c_locfaxphone"
        Me.VendorC_C_locfaxphone.HeaderText = "Fax"
        Me.VendorC_C_locfaxphone.Name = "VendorC_C_locfaxphone"
        Me.VendorC_C_locfaxphone.Width = 90
        '
        'VendorC_C_email
        '
        Me.VendorC_C_email.DataPropertyName = "c_email"
        Me.VendorC_C_email.HeaderText = "E-Mail"
        Me.VendorC_C_email.Name = "VendorC_C_email"
        Me.VendorC_C_email.Width = 120
        '
        'VendorC_C_acctnumber
        '
        Me.VendorC_C_acctnumber.DataPropertyName = "c_acctnumber"
        Me.VendorC_C_acctnumber.HeaderText = "Account #"
        Me.VendorC_C_acctnumber.Name = "VendorC_C_acctnumber"
        Me.VendorC_C_acctnumber.Width = 90
        '
        'VendorC_C_terms
        '
        Me.VendorC_C_terms.DataPropertyName = "c_terms"
        Me.VendorC_C_terms.HeaderText = "Terms"
        Me.VendorC_C_terms.Name = "VendorC_C_terms"
        Me.VendorC_C_terms.Width = 90
        '
        'VendorC_C_class
        '
        Me.VendorC_C_class.DataPropertyName = "c_class"
        Me.VendorC_C_class.HeaderText = "Class"
        Me.VendorC_C_class.Name = "VendorC_C_class"
        Me.VendorC_C_class.Width = 60
        '
        'VendorC_C_active
        '
        Me.VendorC_C_active.DataPropertyName = "c_active"
        Me.VendorC_C_active.HeaderText = "Active"
        Me.VendorC_C_active.Name = "VendorC_C_active"
        Me.VendorC_C_active.Width = 50
        '
        'VendorC_C_note
        '
        Me.VendorC_C_note.DataPropertyName = "c_note"
        Me.VendorC_C_note.HeaderText = "Note"
        Me.VendorC_C_note.Name = "VendorC_C_note"
        Me.VendorC_C_note.Width = 150
        '
        'FormHeader
        '
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(400, 20)
        Me.FormHeader.TabIndex = 2
        Me.FormHeader.Text = "Vendor File"
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(70, 37)
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(160, 20)
        Me.m_TypeIDFilter.TabIndex = 3
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Location = New System.Drawing.Point(12, 440)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(110, 23)
        Me.CmdAddNewRec.TabIndex = 4
        Me.CmdAddNewRec.Text = "New Vendor"
        Me.CmdAddNewRec.UseVisualStyleBackColor = True
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(796, 440)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(85, 23)
        Me.CmdSaveAll.TabIndex = 5
        Me.CmdSaveAll.Text = "Save"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(887, 440)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdCancelEdit.TabIndex = 6
        Me.CmdCancelEdit.Text = "Exit"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AdjustTableAdapter = Nothing
        Me.TableAdapterManager.BomKitTableAdapter = Nothing
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Nothing
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager.VendorTableAdapter = Me.VendorTableAdapter
        Me.TableAdapterManager.poShipToTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 480)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdAddNewRec)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.VendorDataGridView)
        Me.Controls.Add(Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Vendor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor File"
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VendorC_C_vendno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_addr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_addr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_city As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_state As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_zip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_contact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_locphone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_locfaxphone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_acctnumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_terms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_class As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendorC_C_active As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VendorC_C_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_TypeIDFilter As System.Windows.Forms.TextBox
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.Button
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents VendorTableAdapter As EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
End Class
