<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Customer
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.BillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BillingDataGridView = New System.Windows.Forms.DataGridView()
        Me.BillingC_C_custno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_addr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_addr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_city = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_state = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_zip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_contact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_locphone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_terms = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_class = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_discclass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_crdlimit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_holddays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_salestax = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BillingC_C_crdalert = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BillingC_C_active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BillingC_C_balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_pbalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_cbalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingC_C_note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToDataGridView = New System.Windows.Forms.DataGridView()
        Me.ShipToC_C_shipno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_company = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_addr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_addr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_city = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_state = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_zip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_contact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_locphone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_terrcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_taxcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_shipvia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_misc5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_hotnotes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipToC_C_active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.CmdAddNewRec = New System.Windows.Forms.Button()
        Me.CmdAddShipTo = New System.Windows.Forms.Button()
        Me.CmdSaveAll = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.BillingTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter()
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.TableAdapterManager = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(250, 40)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(80, 13)
        Label2.TabIndex = 1
        Label2.Text = "Cust #"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 66)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(90, 13)
        Label3.TabIndex = 2
        Label3.Text = "Billing Accounts"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(12, 330)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(90, 13)
        Label4.TabIndex = 3
        Label4.Text = "ShipTo Accounts"
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BillingBindingSource
        '
        Me.BillingBindingSource.DataMember = "Billing"
        Me.BillingBindingSource.DataSource = Me.CustomerDataSet
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'BillingDataGridView
        '
        Me.BillingDataGridView.AllowUserToAddRows = False
        Me.BillingDataGridView.AllowUserToDeleteRows = False
        Me.BillingDataGridView.AutoGenerateColumns = False
        Me.BillingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BillingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BillingC_C_custno, Me.BillingC_C_company, Me.BillingC_C_addr1, Me.BillingC_C_addr2, Me.BillingC_C_city, Me.BillingC_C_state, Me.BillingC_C_zip, Me.BillingC_C_contact, Me.BillingC_C_locphone, Me.BillingC_C_email, Me.BillingC_C_terms, Me.BillingC_C_class, Me.BillingC_C_discclass, Me.BillingC_C_crdlimit, Me.BillingC_C_holddays, Me.BillingC_C_salestax, Me.BillingC_C_crdalert, Me.BillingC_C_active, Me.BillingC_C_balance, Me.BillingC_C_pbalance, Me.BillingC_C_cbalance, Me.BillingC_C_note})
        Me.BillingDataGridView.DataSource = Me.BillingBindingSource
        Me.BillingDataGridView.MultiSelect = False
        Me.BillingDataGridView.Location = New System.Drawing.Point(12, 82)
        Me.BillingDataGridView.Name = "BillingDataGridView"
        Me.BillingDataGridView.Size = New System.Drawing.Size(960, 240)
        Me.BillingDataGridView.TabIndex = 4
        '
        'BillingC_C_custno
        '
        Me.BillingC_C_custno.DataPropertyName = "c_custno"
        Me.BillingC_C_custno.HeaderText = "Cust #"
        Me.BillingC_C_custno.Name = "BillingC_C_custno"
        Me.BillingC_C_custno.ReadOnly = True
        Me.BillingC_C_custno.Width = 60
        '
        'BillingC_C_company
        '
        Me.BillingC_C_company.DataPropertyName = "c_company"
        Me.BillingC_C_company.HeaderText = "Company"
        Me.BillingC_C_company.Name = "BillingC_C_company"
        Me.BillingC_C_company.Width = 160
        '
        'BillingC_C_addr1
        '
        Me.BillingC_C_addr1.DataPropertyName = "c_addr1"
        Me.BillingC_C_addr1.HeaderText = "Address 1"
        Me.BillingC_C_addr1.Name = "BillingC_C_addr1"
        Me.BillingC_C_addr1.Width = 130
        '
        'BillingC_C_addr2
        '
        Me.BillingC_C_addr2.DataPropertyName = "c_addr2"
        Me.BillingC_C_addr2.HeaderText = "Address 2"
        Me.BillingC_C_addr2.Name = "BillingC_C_addr2"
        Me.BillingC_C_addr2.Width = 100
        '
        'BillingC_C_city
        '
        Me.BillingC_C_city.DataPropertyName = "c_city"
        Me.BillingC_C_city.HeaderText = "City"
        Me.BillingC_C_city.Name = "BillingC_C_city"
        Me.BillingC_C_city.Width = 90
        '
        'BillingC_C_state
        '
        Me.BillingC_C_state.DataPropertyName = "c_state"
        Me.BillingC_C_state.HeaderText = "State"
        Me.BillingC_C_state.Name = "BillingC_C_state"
        Me.BillingC_C_state.Width = 45
        '
        'BillingC_C_zip
        '
        Me.BillingC_C_zip.DataPropertyName = "c_zip"
        Me.BillingC_C_zip.HeaderText = "Zip"
        Me.BillingC_C_zip.Name = "BillingC_C_zip"
        Me.BillingC_C_zip.Width = 70
        '
        'BillingC_C_contact
        '
        Me.BillingC_C_contact.DataPropertyName = "c_contact"
        Me.BillingC_C_contact.HeaderText = "Contact"
        Me.BillingC_C_contact.Name = "BillingC_C_contact"
        Me.BillingC_C_contact.Width = 90
        '
        'BillingC_C_locphone
        '
        Me.BillingC_C_locphone.DataPropertyName = "c_locphone"
        Me.BillingC_C_locphone.HeaderText = "Phone"
        Me.BillingC_C_locphone.Name = "BillingC_C_locphone"
        Me.BillingC_C_locphone.Width = 90
        '
        'BillingC_C_email
        '
        Me.BillingC_C_email.DataPropertyName = "c_email"
        Me.BillingC_C_email.HeaderText = "E-Mail"
        Me.BillingC_C_email.Name = "BillingC_C_email"
        Me.BillingC_C_email.Width = 120
        '
        'BillingC_C_terms
        '
        Me.BillingC_C_terms.DataPropertyName = "c_terms"
        Me.BillingC_C_terms.HeaderText = "Terms"
        Me.BillingC_C_terms.Name = "BillingC_C_terms"
        Me.BillingC_C_terms.Width = 90
        '
        'BillingC_C_class
        '
        Me.BillingC_C_class.DataPropertyName = "c_class"
        Me.BillingC_C_class.HeaderText = "Class"
        Me.BillingC_C_class.Name = "BillingC_C_class"
        Me.BillingC_C_class.Width = 60
        '
        'BillingC_C_discclass
        '
        Me.BillingC_C_discclass.DataPropertyName = "c_discclass"
        Me.BillingC_C_discclass.HeaderText = "Disc Class"
        Me.BillingC_C_discclass.Name = "BillingC_C_discclass"
        Me.BillingC_C_discclass.Width = 70
        '
        'BillingC_C_crdlimit
        '
        Me.BillingC_C_crdlimit.DataPropertyName = "c_crdlimit"
        Me.BillingC_C_crdlimit.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2"}
        Me.BillingC_C_crdlimit.HeaderText = "Credit Limit"
        Me.BillingC_C_crdlimit.Name = "BillingC_C_crdlimit"
        Me.BillingC_C_crdlimit.Width = 90
        '
        'BillingC_C_holddays
        '
        Me.BillingC_C_holddays.DataPropertyName = "c_holddays"
        Me.BillingC_C_holddays.HeaderText = "Hold Days"
        Me.BillingC_C_holddays.Name = "BillingC_C_holddays"
        Me.BillingC_C_holddays.Width = 60
        '
        'BillingC_C_salestax
        '
        Me.BillingC_C_salestax.DataPropertyName = "c_salestax"
        Me.BillingC_C_salestax.HeaderText = "Sales Tax"
        Me.BillingC_C_salestax.Name = "BillingC_C_salestax"
        Me.BillingC_C_salestax.Width = 60
        '
        'BillingC_C_crdalert
        '
        Me.BillingC_C_crdalert.DataPropertyName = "c_crdalert"
        Me.BillingC_C_crdalert.HeaderText = "Credit Alert"
        Me.BillingC_C_crdalert.Name = "BillingC_C_crdalert"
        Me.BillingC_C_crdalert.Width = 60
        '
        'BillingC_C_active
        '
        Me.BillingC_C_active.DataPropertyName = "c_active"
        Me.BillingC_C_active.HeaderText = "Active"
        Me.BillingC_C_active.Name = "BillingC_C_active"
        Me.BillingC_C_active.Width = 50
        '
        'BillingC_C_balance
        '
        Me.BillingC_C_balance.DataPropertyName = "c_balance"
        Me.BillingC_C_balance.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2"}
        Me.BillingC_C_balance.HeaderText = "Open Invoice"
        Me.BillingC_C_balance.Name = "BillingC_C_balance"
        Me.BillingC_C_balance.ReadOnly = True
        Me.BillingC_C_balance.Width = 90
        '
        'BillingC_C_pbalance
        '
        Me.BillingC_C_pbalance.DataPropertyName = "c_pbalance"
        Me.BillingC_C_pbalance.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2"}
        Me.BillingC_C_pbalance.HeaderText = "Open Credit"
        Me.BillingC_C_pbalance.Name = "BillingC_C_pbalance"
        Me.BillingC_C_pbalance.ReadOnly = True
        Me.BillingC_C_pbalance.Width = 90
        '
        'BillingC_C_cbalance
        '
        Me.BillingC_C_cbalance.DataPropertyName = "c_cbalance"
        Me.BillingC_C_cbalance.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2"}
        Me.BillingC_C_cbalance.HeaderText = "Open Balance"
        Me.BillingC_C_cbalance.Name = "BillingC_C_cbalance"
        Me.BillingC_C_cbalance.ReadOnly = True
        Me.BillingC_C_cbalance.Width = 90
        '
        'BillingC_C_note
        '
        Me.BillingC_C_note.DataPropertyName = "c_note"
        Me.BillingC_C_note.HeaderText = "Note"
        Me.BillingC_C_note.Name = "BillingC_C_note"
        Me.BillingC_C_note.Width = 150
        '
        'ShipToDataGridView
        '
        Me.ShipToDataGridView.AllowUserToAddRows = False
        Me.ShipToDataGridView.AllowUserToDeleteRows = False
        Me.ShipToDataGridView.AutoGenerateColumns = False
        Me.ShipToDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipToDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShipToC_C_shipno, Me.ShipToC_C_company, Me.ShipToC_C_addr1, Me.ShipToC_C_addr2, Me.ShipToC_C_city, Me.ShipToC_C_state, Me.ShipToC_C_zip, Me.ShipToC_C_contact, Me.ShipToC_C_locphone, Me.ShipToC_C_email, Me.ShipToC_C_terrcode, Me.ShipToC_C_taxcode, Me.ShipToC_C_shipvia, Me.ShipToC_C_misc5, Me.ShipToC_C_hotnotes, Me.ShipToC_C_active})
        Me.ShipToDataGridView.DataSource = Me.ShipToBindingSource
        Me.ShipToDataGridView.MultiSelect = False
        Me.ShipToDataGridView.Location = New System.Drawing.Point(12, 346)
        Me.ShipToDataGridView.Name = "ShipToDataGridView"
        Me.ShipToDataGridView.Size = New System.Drawing.Size(960, 200)
        Me.ShipToDataGridView.TabIndex = 5
        '
        'ShipToC_C_shipno
        '
        Me.ShipToC_C_shipno.DataPropertyName = "c_shipno"
        Me.ShipToC_C_shipno.HeaderText = "Ship #"
        Me.ShipToC_C_shipno.Name = "ShipToC_C_shipno"
        Me.ShipToC_C_shipno.ReadOnly = True
        Me.ShipToC_C_shipno.Width = 60
        '
        'ShipToC_C_company
        '
        Me.ShipToC_C_company.DataPropertyName = "c_company"
        Me.ShipToC_C_company.HeaderText = "Company"
        Me.ShipToC_C_company.Name = "ShipToC_C_company"
        Me.ShipToC_C_company.Width = 160
        '
        'ShipToC_C_addr1
        '
        Me.ShipToC_C_addr1.DataPropertyName = "c_addr1"
        Me.ShipToC_C_addr1.HeaderText = "Address 1"
        Me.ShipToC_C_addr1.Name = "ShipToC_C_addr1"
        Me.ShipToC_C_addr1.Width = 130
        '
        'ShipToC_C_addr2
        '
        Me.ShipToC_C_addr2.DataPropertyName = "c_addr2"
        Me.ShipToC_C_addr2.HeaderText = "Address 2"
        Me.ShipToC_C_addr2.Name = "ShipToC_C_addr2"
        Me.ShipToC_C_addr2.Width = 100
        '
        'ShipToC_C_city
        '
        Me.ShipToC_C_city.DataPropertyName = "c_city"
        Me.ShipToC_C_city.HeaderText = "City"
        Me.ShipToC_C_city.Name = "ShipToC_C_city"
        Me.ShipToC_C_city.Width = 90
        '
        'ShipToC_C_state
        '
        Me.ShipToC_C_state.DataPropertyName = "c_state"
        Me.ShipToC_C_state.HeaderText = "State"
        Me.ShipToC_C_state.Name = "ShipToC_C_state"
        Me.ShipToC_C_state.Width = 45
        '
        'ShipToC_C_zip
        '
        Me.ShipToC_C_zip.DataPropertyName = "c_zip"
        Me.ShipToC_C_zip.HeaderText = "Zip"
        Me.ShipToC_C_zip.Name = "ShipToC_C_zip"
        Me.ShipToC_C_zip.Width = 70
        '
        'ShipToC_C_contact
        '
        Me.ShipToC_C_contact.DataPropertyName = "c_contact"
        Me.ShipToC_C_contact.HeaderText = "Contact"
        Me.ShipToC_C_contact.Name = "ShipToC_C_contact"
        Me.ShipToC_C_contact.Width = 90
        '
        'ShipToC_C_locphone
        '
        Me.ShipToC_C_locphone.DataPropertyName = "c_locphone"
        Me.ShipToC_C_locphone.HeaderText = "Phone"
        Me.ShipToC_C_locphone.Name = "ShipToC_C_locphone"
        Me.ShipToC_C_locphone.Width = 90
        '
        'ShipToC_C_email
        '
        Me.ShipToC_C_email.DataPropertyName = "c_email"
        Me.ShipToC_C_email.HeaderText = "E-Mail"
        Me.ShipToC_C_email.Name = "ShipToC_C_email"
        Me.ShipToC_C_email.Width = 120
        '
        'ShipToC_C_terrcode
        '
        Me.ShipToC_C_terrcode.DataPropertyName = "c_terrcode"
        Me.ShipToC_C_terrcode.HeaderText = "Territory"
        Me.ShipToC_C_terrcode.Name = "ShipToC_C_terrcode"
        Me.ShipToC_C_terrcode.Width = 60
        '
        'ShipToC_C_taxcode
        '
        Me.ShipToC_C_taxcode.DataPropertyName = "c_taxcode"
        Me.ShipToC_C_taxcode.HeaderText = "Tax Code"
        Me.ShipToC_C_taxcode.Name = "ShipToC_C_taxcode"
        Me.ShipToC_C_taxcode.Width = 60
        '
        'ShipToC_C_shipvia
        '
        Me.ShipToC_C_shipvia.DataPropertyName = "c_shipvia"
        Me.ShipToC_C_shipvia.HeaderText = "Ship Via"
        Me.ShipToC_C_shipvia.Name = "ShipToC_C_shipvia"
        Me.ShipToC_C_shipvia.Width = 90
        '
        'ShipToC_C_misc5
        '
        Me.ShipToC_C_misc5.DataPropertyName = "c_misc5"
        Me.ShipToC_C_misc5.HeaderText = "Warehouse"
        Me.ShipToC_C_misc5.Name = "ShipToC_C_misc5"
        Me.ShipToC_C_misc5.Width = 80
        '
        'ShipToC_C_hotnotes
        '
        Me.ShipToC_C_hotnotes.DataPropertyName = "c_hotnotes"
        Me.ShipToC_C_hotnotes.HeaderText = "Hot Notes"
        Me.ShipToC_C_hotnotes.Name = "ShipToC_C_hotnotes"
        Me.ShipToC_C_hotnotes.Width = 150
        '
        'ShipToC_C_active
        '
        Me.ShipToC_C_active.DataPropertyName = "c_active"
        Me.ShipToC_C_active.HeaderText = "Active"
        Me.ShipToC_C_active.Name = "ShipToC_C_active"
        Me.ShipToC_C_active.Width = 50
        '
        'FormHeader
        '
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(400, 20)
        Me.FormHeader.TabIndex = 6
        Me.FormHeader.Text = "Customer File"
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(70, 37)
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(160, 20)
        Me.m_TypeIDFilter.TabIndex = 7
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(295, 37)
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(80, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 8
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Location = New System.Drawing.Point(12, 560)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.Size = New System.Drawing.Size(110, 23)
        Me.CmdAddNewRec.TabIndex = 9
        Me.CmdAddNewRec.Text = "New Customer"
        Me.CmdAddNewRec.UseVisualStyleBackColor = True
        '
        'CmdAddShipTo
        '
        Me.CmdAddShipTo.Location = New System.Drawing.Point(128, 560)
        Me.CmdAddShipTo.Name = "CmdAddShipTo"
        Me.CmdAddShipTo.Size = New System.Drawing.Size(110, 23)
        Me.CmdAddShipTo.TabIndex = 10
        Me.CmdAddShipTo.Text = "New ShipTo"
        Me.CmdAddShipTo.UseVisualStyleBackColor = True
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Location = New System.Drawing.Point(796, 560)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(85, 23)
        Me.CmdSaveAll.TabIndex = 11
        Me.CmdSaveAll.Text = "Save"
        Me.CmdSaveAll.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(887, 560)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdCancelEdit.TabIndex = 12
        Me.CmdCancelEdit.Text = "Exit"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'BillingTableAdapter
        '
        Me.BillingTableAdapter.ClearBeforeFill = True
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Me.BillingTableAdapter
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Nothing
        Me.TableAdapterManager.HistoryTableAdapter = Nothing
        Me.TableAdapterManager.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTranTableAdapter = Nothing
        Me.TableAdapterManager.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManager.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Customer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 600)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdSaveAll)
        Me.Controls.Add(Me.CmdAddShipTo)
        Me.Controls.Add(Me.CmdAddNewRec)
        Me.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.ShipToDataGridView)
        Me.Controls.Add(Me.BillingDataGridView)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Customer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer File (Billing / ShipTo)"
        CType(Me.BillingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BillingC_C_custno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_addr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_addr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_city As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_state As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_zip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_contact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_locphone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_terms As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_class As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_discclass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_crdlimit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_holddays As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_salestax As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BillingC_C_crdalert As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BillingC_C_active As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BillingC_C_balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_pbalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_cbalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingC_C_note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ShipToC_C_shipno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_company As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_addr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_addr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_city As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_state As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_zip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_contact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_locphone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_terrcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_taxcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_shipvia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_misc5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_hotnotes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipToC_C_active As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_TypeIDFilter As System.Windows.Forms.TextBox
    Friend WithEvents m_TypeIDFilterCustNo As System.Windows.Forms.TextBox
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.Button
    Friend WithEvents CmdAddShipTo As System.Windows.Forms.Button
    Friend WithEvents CmdSaveAll As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
End Class
