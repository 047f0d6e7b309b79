<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Journal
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
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.JournalTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter()
        Me.AccountsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter()
        Me.TableAdapterManager = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_AcctNo = New System.Windows.Forms.TextBox()
        Me.m_AcctNoLabel = New System.Windows.Forms.Label()
        Me.m_PostDate = New System.Windows.Forms.DateTimePicker()
        Me.m_PostDateLabel = New System.Windows.Forms.Label()
        Me.m_Debit = New System.Windows.Forms.TextBox()
        Me.m_DebitLabel = New System.Windows.Forms.Label()
        Me.m_Credit = New System.Windows.Forms.TextBox()
        Me.m_CreditLabel = New System.Windows.Forms.Label()
        Me.m_RefNo = New System.Windows.Forms.TextBox()
        Me.m_RefNoLabel = New System.Windows.Forms.Label()
        Me.m_Note = New System.Windows.Forms.TextBox()
        Me.m_NoteLabel = New System.Windows.Forms.Label()
        Me.m_TotDebit = New System.Windows.Forms.TextBox()
        Me.m_TotDebitLabel = New System.Windows.Forms.Label()
        Me.m_TotCredit = New System.Windows.Forms.TextBox()
        Me.m_TotCreditLabel = New System.Windows.Forms.Label()
        Me.m_FromDate = New System.Windows.Forms.DateTimePicker()
        Me.m_FromDateLabel = New System.Windows.Forms.Label()
        Me.m_ToDate = New System.Windows.Forms.DateTimePicker()
        Me.m_ToDateLabel = New System.Windows.Forms.Label()
        Me.CmdAddEntry = New System.Windows.Forms.Button()
        Me.CmdPost = New System.Windows.Forms.Button()
        Me.CmdPrint = New System.Windows.Forms.Button()
        Me.CmdLedger = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        CType(Me.JournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JournalDataGridView
        '
        Me.JournalDataGridView.AllowUserToAddRows = False
        Me.JournalDataGridView.AllowUserToDeleteRows = False
        Me.JournalDataGridView.AutoGenerateColumns = False
        Me.JournalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewColumn1, Me.DataGridViewColumn2, Me.DataGridViewColumn3, Me.DataGridViewColumn4, Me.DataGridViewColumn5, Me.DataGridViewColumn6, Me.DataGridViewColumn7, Me.DataGridViewColumn8, Me.DataGridViewColumn9, Me.DataGridViewColumn10, Me.DataGridViewColumn11})
        Me.JournalDataGridView.DataSource = Me.JournalBindingSource
        Me.JournalDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.JournalDataGridView.MultiSelect = False
        Me.JournalDataGridView.Name = "JournalDataGridView"
        Me.JournalDataGridView.ReadOnly = True
        Me.JournalDataGridView.RowHeadersWidth = 20
        Me.JournalDataGridView.Size = New System.Drawing.Size(876, 230)
        Me.JournalDataGridView.TabIndex = 0
        '
        'DataGridViewColumn1
        '
        Me.DataGridViewColumn1.DataPropertyName = "c_keyid"
        Me.DataGridViewColumn1.HeaderText = "Key"
        Me.DataGridViewColumn1.Name = "DataGridViewColumn1"
        Me.DataGridViewColumn1.ReadOnly = True
        Me.DataGridViewColumn1.Width = 80
        '
        'DataGridViewColumn2
        '
        Me.DataGridViewColumn2.DataPropertyName = "c_dteposted"
        Me.DataGridViewColumn2.HeaderText = "Date"
        Me.DataGridViewColumn2.Name = "DataGridViewColumn2"
        Me.DataGridViewColumn2.ReadOnly = True
        Me.DataGridViewColumn2.Width = 75
        '
        'DataGridViewColumn3
        '
        Me.DataGridViewColumn3.DataPropertyName = "c_acctno"
        Me.DataGridViewColumn3.HeaderText = "Account"
        Me.DataGridViewColumn3.Name = "DataGridViewColumn3"
        Me.DataGridViewColumn3.ReadOnly = True
        Me.DataGridViewColumn3.Width = 90
        '
        'DataGridViewColumn4
        '
        Me.DataGridViewColumn4.DataPropertyName = "c_descrip"
        Me.DataGridViewColumn4.HeaderText = "Description"
        Me.DataGridViewColumn4.Name = "DataGridViewColumn4"
        Me.DataGridViewColumn4.ReadOnly = True
        Me.DataGridViewColumn4.Width = 150
        '
        'DataGridViewColumn5
        '
        Me.DataGridViewColumn5.DataPropertyName = "c_refno"
        Me.DataGridViewColumn5.HeaderText = "Reference"
        Me.DataGridViewColumn5.Name = "DataGridViewColumn5"
        Me.DataGridViewColumn5.ReadOnly = True
        Me.DataGridViewColumn5.Width = 90
        '
        'DataGridViewColumn6
        '
        Me.DataGridViewColumn6.DataPropertyName = "c_debit"
        Me.DataGridViewColumn6.HeaderText = "Debit"
        Me.DataGridViewColumn6.Name = "DataGridViewColumn6"
        Me.DataGridViewColumn6.ReadOnly = True
        Me.DataGridViewColumn6.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn6.Width = 90
        '
        'DataGridViewColumn7
        '
        Me.DataGridViewColumn7.DataPropertyName = "c_credit"
        Me.DataGridViewColumn7.HeaderText = "Credit"
        Me.DataGridViewColumn7.Name = "DataGridViewColumn7"
        Me.DataGridViewColumn7.ReadOnly = True
        Me.DataGridViewColumn7.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle() With {.Format = "N2", .Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight}
        Me.DataGridViewColumn7.Width = 90
        '
        'DataGridViewColumn8
        '
        Me.DataGridViewColumn8.DataPropertyName = "c_note"
        Me.DataGridViewColumn8.HeaderText = "Note"
        Me.DataGridViewColumn8.Name = "DataGridViewColumn8"
        Me.DataGridViewColumn8.ReadOnly = True
        Me.DataGridViewColumn8.Width = 150
        '
        'DataGridViewColumn9
        '
        Me.DataGridViewColumn9.DataPropertyName = "c_postcode"
        Me.DataGridViewColumn9.HeaderText = "Post"
        Me.DataGridViewColumn9.Name = "DataGridViewColumn9"
        Me.DataGridViewColumn9.ReadOnly = True
        Me.DataGridViewColumn9.Width = 40
        '
        'DataGridViewColumn10
        '
        Me.DataGridViewColumn10.DataPropertyName = "c_jcode"
        Me.DataGridViewColumn10.HeaderText = "JC"
        Me.DataGridViewColumn10.Name = "DataGridViewColumn10"
        Me.DataGridViewColumn10.ReadOnly = True
        Me.DataGridViewColumn10.Width = 40
        '
        'DataGridViewColumn11
        '
        Me.DataGridViewColumn11.DataPropertyName = "c_period"
        Me.DataGridViewColumn11.HeaderText = "Period"
        Me.DataGridViewColumn11.Name = "DataGridViewColumn11"
        Me.DataGridViewColumn11.ReadOnly = True
        Me.DataGridViewColumn11.Width = 70
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "Journal"
        Me.JournalBindingSource.DataSource = Me.GeneralDataSet
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.JournalTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManager.AccountsTableAdapter = Me.AccountsTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(12, 9)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.TabIndex = 1
        Me.FormHeader.Text = "Journal"
        '
        'm_AcctNoLabel
        '
        Me.m_AcctNoLabel.AutoSize = True
        Me.m_AcctNoLabel.Location = New System.Drawing.Point(12, 275)
        Me.m_AcctNoLabel.Name = "m_AcctNoLabel"
        Me.m_AcctNoLabel.Text = "Account No"
        '
        'm_AcctNo
        '
        Me.m_AcctNo.Location = New System.Drawing.Point(127, 272)
        Me.m_AcctNo.Name = "m_AcctNo"
        Me.m_AcctNo.Size = New System.Drawing.Size(150, 20)
        Me.m_AcctNo.MaxLength = 20
        Me.m_AcctNo.TabIndex = 2
        '
        'm_PostDateLabel
        '
        Me.m_PostDateLabel.AutoSize = True
        Me.m_PostDateLabel.Location = New System.Drawing.Point(392, 275)
        Me.m_PostDateLabel.Name = "m_PostDateLabel"
        Me.m_PostDateLabel.Text = "Date"
        '
        'm_PostDate
        '
        Me.m_PostDate.Location = New System.Drawing.Point(507, 272)
        Me.m_PostDate.Name = "m_PostDate"
        Me.m_PostDate.Size = New System.Drawing.Size(150, 20)
        Me.m_PostDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.m_PostDate.TabIndex = 3
        '
        'm_DebitLabel
        '
        Me.m_DebitLabel.AutoSize = True
        Me.m_DebitLabel.Location = New System.Drawing.Point(12, 303)
        Me.m_DebitLabel.Name = "m_DebitLabel"
        Me.m_DebitLabel.Text = "Debit"
        '
        'm_Debit
        '
        Me.m_Debit.Location = New System.Drawing.Point(127, 300)
        Me.m_Debit.Name = "m_Debit"
        Me.m_Debit.Size = New System.Drawing.Size(150, 20)
        Me.m_Debit.TabIndex = 4
        '
        'm_CreditLabel
        '
        Me.m_CreditLabel.AutoSize = True
        Me.m_CreditLabel.Location = New System.Drawing.Point(392, 303)
        Me.m_CreditLabel.Name = "m_CreditLabel"
        Me.m_CreditLabel.Text = "Credit"
        '
        'm_Credit
        '
        Me.m_Credit.Location = New System.Drawing.Point(507, 300)
        Me.m_Credit.Name = "m_Credit"
        Me.m_Credit.Size = New System.Drawing.Size(150, 20)
        Me.m_Credit.TabIndex = 5
        '
        'm_RefNoLabel
        '
        Me.m_RefNoLabel.AutoSize = True
        Me.m_RefNoLabel.Location = New System.Drawing.Point(12, 331)
        Me.m_RefNoLabel.Name = "m_RefNoLabel"
        Me.m_RefNoLabel.Text = "Reference"
        '
        'm_RefNo
        '
        Me.m_RefNo.Location = New System.Drawing.Point(127, 328)
        Me.m_RefNo.Name = "m_RefNo"
        Me.m_RefNo.Size = New System.Drawing.Size(150, 20)
        Me.m_RefNo.MaxLength = 20
        Me.m_RefNo.TabIndex = 6
        '
        'm_NoteLabel
        '
        Me.m_NoteLabel.AutoSize = True
        Me.m_NoteLabel.Location = New System.Drawing.Point(392, 331)
        Me.m_NoteLabel.Name = "m_NoteLabel"
        Me.m_NoteLabel.Text = "Note"
        '
        'm_Note
        '
        Me.m_Note.Location = New System.Drawing.Point(507, 328)
        Me.m_Note.Name = "m_Note"
        Me.m_Note.Size = New System.Drawing.Size(240, 20)
        Me.m_Note.MaxLength = 65
        Me.m_Note.TabIndex = 7
        '
        'm_TotDebitLabel
        '
        Me.m_TotDebitLabel.AutoSize = True
        Me.m_TotDebitLabel.Location = New System.Drawing.Point(12, 359)
        Me.m_TotDebitLabel.Name = "m_TotDebitLabel"
        Me.m_TotDebitLabel.Text = "Total Debits"
        '
        'm_TotDebit
        '
        Me.m_TotDebit.Location = New System.Drawing.Point(127, 356)
        Me.m_TotDebit.Name = "m_TotDebit"
        Me.m_TotDebit.Size = New System.Drawing.Size(150, 20)
        Me.m_TotDebit.TabIndex = 8
        '
        'm_TotCreditLabel
        '
        Me.m_TotCreditLabel.AutoSize = True
        Me.m_TotCreditLabel.Location = New System.Drawing.Point(392, 359)
        Me.m_TotCreditLabel.Name = "m_TotCreditLabel"
        Me.m_TotCreditLabel.Text = "Total Credits"
        '
        'm_TotCredit
        '
        Me.m_TotCredit.Location = New System.Drawing.Point(507, 356)
        Me.m_TotCredit.Name = "m_TotCredit"
        Me.m_TotCredit.Size = New System.Drawing.Size(150, 20)
        Me.m_TotCredit.TabIndex = 9
        '
        'm_FromDateLabel
        '
        Me.m_FromDateLabel.AutoSize = True
        Me.m_FromDateLabel.Location = New System.Drawing.Point(12, 387)
        Me.m_FromDateLabel.Name = "m_FromDateLabel"
        Me.m_FromDateLabel.Text = "Print From"
        '
        'm_FromDate
        '
        Me.m_FromDate.Location = New System.Drawing.Point(127, 384)
        Me.m_FromDate.Name = "m_FromDate"
        Me.m_FromDate.Size = New System.Drawing.Size(150, 20)
        Me.m_FromDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.m_FromDate.TabIndex = 10
        '
        'm_ToDateLabel
        '
        Me.m_ToDateLabel.AutoSize = True
        Me.m_ToDateLabel.Location = New System.Drawing.Point(392, 387)
        Me.m_ToDateLabel.Name = "m_ToDateLabel"
        Me.m_ToDateLabel.Text = "Print To"
        '
        'm_ToDate
        '
        Me.m_ToDate.Location = New System.Drawing.Point(507, 384)
        Me.m_ToDate.Name = "m_ToDate"
        Me.m_ToDate.Size = New System.Drawing.Size(150, 20)
        Me.m_ToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.m_ToDate.TabIndex = 11
        '
        'CmdAddEntry
        '
        Me.CmdAddEntry.Location = New System.Drawing.Point(12, 418)
        Me.CmdAddEntry.Name = "CmdAddEntry"
        Me.CmdAddEntry.Size = New System.Drawing.Size(100, 23)
        Me.CmdAddEntry.TabIndex = 12
        Me.CmdAddEntry.Text = "Add Entry"
        Me.CmdAddEntry.UseVisualStyleBackColor = True
        '
        'CmdPost
        '
        Me.CmdPost.Location = New System.Drawing.Point(120, 418)
        Me.CmdPost.Name = "CmdPost"
        Me.CmdPost.Size = New System.Drawing.Size(100, 23)
        Me.CmdPost.TabIndex = 13
        Me.CmdPost.Text = "Post"
        Me.CmdPost.UseVisualStyleBackColor = True
        '
        'CmdPrint
        '
        Me.CmdPrint.Location = New System.Drawing.Point(228, 418)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(100, 23)
        Me.CmdPrint.TabIndex = 14
        Me.CmdPrint.Text = "Print"
        Me.CmdPrint.UseVisualStyleBackColor = True
        '
        'CmdLedger
        '
        Me.CmdLedger.Location = New System.Drawing.Point(336, 418)
        Me.CmdLedger.Name = "CmdLedger"
        Me.CmdLedger.Size = New System.Drawing.Size(100, 23)
        Me.CmdLedger.TabIndex = 15
        Me.CmdLedger.Text = "Ledger"
        Me.CmdLedger.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(444, 418)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(100, 23)
        Me.CmdCancelEdit.TabIndex = 16
        Me.CmdCancelEdit.Text = "Close"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'Journal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 453)
        Me.Controls.Add(Me.JournalDataGridView)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.m_AcctNo)
        Me.Controls.Add(Me.m_AcctNoLabel)
        Me.Controls.Add(Me.m_PostDate)
        Me.Controls.Add(Me.m_PostDateLabel)
        Me.Controls.Add(Me.m_Debit)
        Me.Controls.Add(Me.m_DebitLabel)
        Me.Controls.Add(Me.m_Credit)
        Me.Controls.Add(Me.m_CreditLabel)
        Me.Controls.Add(Me.m_RefNo)
        Me.Controls.Add(Me.m_RefNoLabel)
        Me.Controls.Add(Me.m_Note)
        Me.Controls.Add(Me.m_NoteLabel)
        Me.Controls.Add(Me.m_TotDebit)
        Me.Controls.Add(Me.m_TotDebitLabel)
        Me.Controls.Add(Me.m_TotCredit)
        Me.Controls.Add(Me.m_TotCreditLabel)
        Me.Controls.Add(Me.m_FromDate)
        Me.Controls.Add(Me.m_FromDateLabel)
        Me.Controls.Add(Me.m_ToDate)
        Me.Controls.Add(Me.m_ToDateLabel)
        Me.Controls.Add(Me.CmdAddEntry)
        Me.Controls.Add(Me.CmdPost)
        Me.Controls.Add(Me.CmdPrint)
        Me.Controls.Add(Me.CmdLedger)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Journal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "General Ledger / Journal"
        CType(Me.JournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents JournalTableAdapter As EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter
    Friend WithEvents AccountsTableAdapter As EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_AcctNo As System.Windows.Forms.TextBox
    Friend WithEvents m_AcctNoLabel As System.Windows.Forms.Label
    Friend WithEvents m_PostDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_PostDateLabel As System.Windows.Forms.Label
    Friend WithEvents m_Debit As System.Windows.Forms.TextBox
    Friend WithEvents m_DebitLabel As System.Windows.Forms.Label
    Friend WithEvents m_Credit As System.Windows.Forms.TextBox
    Friend WithEvents m_CreditLabel As System.Windows.Forms.Label
    Friend WithEvents m_RefNo As System.Windows.Forms.TextBox
    Friend WithEvents m_RefNoLabel As System.Windows.Forms.Label
    Friend WithEvents m_Note As System.Windows.Forms.TextBox
    Friend WithEvents m_NoteLabel As System.Windows.Forms.Label
    Friend WithEvents m_TotDebit As System.Windows.Forms.TextBox
    Friend WithEvents m_TotDebitLabel As System.Windows.Forms.Label
    Friend WithEvents m_TotCredit As System.Windows.Forms.TextBox
    Friend WithEvents m_TotCreditLabel As System.Windows.Forms.Label
    Friend WithEvents m_FromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_FromDateLabel As System.Windows.Forms.Label
    Friend WithEvents m_ToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_ToDateLabel As System.Windows.Forms.Label
    Friend WithEvents CmdAddEntry As System.Windows.Forms.Button
    Friend WithEvents CmdPost As System.Windows.Forms.Button
    Friend WithEvents CmdPrint As System.Windows.Forms.Button
    Friend WithEvents CmdLedger As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
End Class
