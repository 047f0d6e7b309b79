<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdJournal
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
        Dim Label32 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdJournal))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.JournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdAddNewRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.JournalTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter()
        Me.TableAdapterManager = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.m_TotDebit = New System.Windows.Forms.TextBox()
        Me.m_TotCredit = New System.Windows.Forms.TextBox()
        Me.LoadDataThreadAD1 = New EvmeRel.LoadDataThreadAD(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_jcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_period = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_acctid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_batch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_tranid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label32 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.JournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.Location = New System.Drawing.Point(13, 567)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(57, 13)
        Label32.TabIndex = 56
        Label32.Text = "Acct No:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(14, 544)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(43, 13)
        Label37.TabIndex = 55
        Label37.Text = "Name:"
        '
        'Label3
        '
        Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label3.Location = New System.Drawing.Point(23, 24)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(325, 4)
        Label3.TabIndex = 241
        '
        'JournalDataGridView
        '
        Me.JournalDataGridView.AllowUserToAddRows = False
        Me.JournalDataGridView.AllowUserToDeleteRows = False
        Me.JournalDataGridView.AutoGenerateColumns = False
        Me.JournalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.c_jcode, Me.c_period, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.c_acctid, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn7, Me.c_batch, Me.c_tranid, Me.DataGridViewTextBoxColumn10})
        Me.JournalDataGridView.DataSource = Me.JournalBindingSource
        Me.JournalDataGridView.Location = New System.Drawing.Point(7, 37)
        Me.JournalDataGridView.Name = "JournalDataGridView"
        Me.JournalDataGridView.RowHeadersWidth = 20
        Me.JournalDataGridView.Size = New System.Drawing.Size(874, 495)
        Me.JournalDataGridView.TabIndex = 0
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
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(148, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "General Journal File"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.JournalBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 589)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(884, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveFirstRec.Image = CType(resources.GetObject("CmdMoveFirstRec.Image"), System.Drawing.Image)
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveFirstRec.Text = "Move first"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMovePrvRec.Image = CType(resources.GetObject("CmdMovePrvRec.Image"), System.Drawing.Image)
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.RightToLeftAutoMirrorImage = True
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMovePrvRec.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveNextRec.Image = CType(resources.GetObject("CmdMoveNextRec.Image"), System.Drawing.Image)
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveNextRec.Text = "Move next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveLastRec.Image = CType(resources.GetObject("CmdMoveLastRec.Image"), System.Drawing.Image)
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveLastRec.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Image = CType(resources.GetObject("CmdAddNewRec.Image"), System.Drawing.Image)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.RightToLeftAutoMirrorImage = True
        Me.CmdAddNewRec.Size = New System.Drawing.Size(49, 22)
        Me.CmdAddNewRec.Text = "Add"
        Me.CmdAddNewRec.ToolTipText = "Add a new record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Image = CType(resources.GetObject("CmdDeleteRec.Image"), System.Drawing.Image)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.RightToLeftAutoMirrorImage = True
        Me.CmdDeleteRec.Size = New System.Drawing.Size(60, 22)
        Me.CmdDeleteRec.Text = "Delete"
        Me.CmdDeleteRec.ToolTipText = "Delete this current record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(68, 22)
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.ToolTipText = "Save all changes back tooi Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(73, 562)
        Me.m_TypeIDFilterCustNo.MaxLength = 8
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(75, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 1
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(73, 538)
        Me.m_TypeIDFilter.MaxLength = 50
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(243, 20)
        Me.m_TypeIDFilter.TabIndex = 0
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountsTableAdapter = Nothing
        Me.TableAdapterManager.apDetailsTableAdapter = Nothing
        Me.TableAdapterManager.apDistributionTableAdapter = Nothing
        Me.TableAdapterManager.apMasterTableAdapter = Nothing
        Me.TableAdapterManager.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManager.apRegisterTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BusStatusTableAdapter = Nothing
        Me.TableAdapterManager.GLsystemTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManager.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManager.TrackOrderTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'm_TotDebit
        '
        Me.m_TotDebit.Location = New System.Drawing.Point(589, 535)
        Me.m_TotDebit.MaxLength = 14
        Me.m_TotDebit.Name = "m_TotDebit"
        Me.m_TotDebit.ReadOnly = True
        Me.m_TotDebit.Size = New System.Drawing.Size(100, 20)
        Me.m_TotDebit.TabIndex = 57
        Me.m_TotDebit.TabStop = False
        Me.m_TotDebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_TotCredit
        '
        Me.m_TotCredit.Location = New System.Drawing.Point(694, 535)
        Me.m_TotCredit.MaxLength = 14
        Me.m_TotCredit.Name = "m_TotCredit"
        Me.m_TotCredit.ReadOnly = True
        Me.m_TotCredit.Size = New System.Drawing.Size(100, 20)
        Me.m_TotCredit.TabIndex = 58
        Me.m_TotCredit.TabStop = False
        Me.m_TotCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LoadDataThreadAD1
        '
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "c_keyid"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 75
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_acctno"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "c_acctno"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_accttype"
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "c_accttype"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 1
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 25
        '
        'c_jcode
        '
        Me.c_jcode.DataPropertyName = "c_jcode"
        Me.c_jcode.Frozen = True
        Me.c_jcode.HeaderText = "c_jcode"
        Me.c_jcode.Name = "c_jcode"
        Me.c_jcode.Width = 50
        '
        'c_period
        '
        Me.c_period.DataPropertyName = "c_period"
        Me.c_period.Frozen = True
        Me.c_period.HeaderText = "c_period"
        Me.c_period.Name = "c_period"
        Me.c_period.Width = 75
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn4.HeaderText = "c_descrip"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_dteposted"
        Me.DataGridViewTextBoxColumn5.HeaderText = "c_dteposted"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'c_acctid
        '
        Me.c_acctid.DataPropertyName = "c_acctid"
        Me.c_acctid.HeaderText = "c_acctid"
        Me.c_acctid.Name = "c_acctid"
        Me.c_acctid.Width = 55
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_refno"
        Me.DataGridViewTextBoxColumn6.HeaderText = "c_refno"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 75
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_debit"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn8.HeaderText = "c_debit"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 75
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_credit"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn9.HeaderText = "c_credit"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 75
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_postcode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "c_postcode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'c_batch
        '
        Me.c_batch.DataPropertyName = "c_batch"
        Me.c_batch.HeaderText = "c_batch"
        Me.c_batch.Name = "c_batch"
        '
        'c_tranid
        '
        Me.c_tranid.DataPropertyName = "c_tranid"
        Me.c_tranid.HeaderText = "c_tranid"
        Me.c_tranid.MaxInputLength = 10
        Me.c_tranid.Name = "c_tranid"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_note"
        Me.DataGridViewTextBoxColumn10.HeaderText = "c_note"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'AdJournal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 614)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.m_TotCredit)
        Me.Controls.Add(Me.m_TotDebit)
        Me.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Controls.Add(Label32)
        Me.Controls.Add(Label37)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.JournalDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 650)
        Me.MinimumSize = New System.Drawing.Size(900, 650)
        Me.Name = "AdJournal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Editer"
        CType(Me.JournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CmdMoveFirstRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMovePrvRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMoveLastRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdAddNewRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdDeleteRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_TypeIDFilterCustNo As System.Windows.Forms.TextBox
    Friend WithEvents m_TypeIDFilter As System.Windows.Forms.TextBox
    Friend WithEvents GeneralDataSet As EvmeRel.GeneralDataSet
    Friend WithEvents JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalTableAdapter As EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter
    Friend WithEvents TableAdapterManager As EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents JournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents m_TotDebit As System.Windows.Forms.TextBox
    Friend WithEvents m_TotCredit As System.Windows.Forms.TextBox
    Friend WithEvents LoadDataThreadAD1 As EvmeRel.LoadDataThreadAD
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_jcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_period As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_acctid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_batch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_tranid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
