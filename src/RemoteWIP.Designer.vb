<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RemoteWIP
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
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.m_ShipToLoadRadio = New System.Windows.Forms.RadioButton()
        Me.m_ShipToManifestRadio = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.m_SortByComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.m_FilterTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.m_TypeOrderComboBox = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.m_FromDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.m_ToDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CmdPrint = New System.Windows.Forms.Button()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(675, 357)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancelEdit.TabIndex = 28
        Me.CmdCancelEdit.Text = "Close"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'DetailsDataGridView
        '
        Me.DetailsDataGridView.AllowUserToAddRows = False
        Me.DetailsDataGridView.AllowUserToDeleteRows = False
        Me.DetailsDataGridView.AutoGenerateColumns = False
        Me.DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGridView.Location = New System.Drawing.Point(5, 100)
        Me.DetailsDataGridView.MultiSelect = False
        Me.DetailsDataGridView.Name = "DetailsDataGridView"
        Me.DetailsDataGridView.ReadOnly = True
        Me.DetailsDataGridView.RowHeadersWidth = 20
        Me.DetailsDataGridView.Size = New System.Drawing.Size(750, 245)
        Me.DetailsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Order No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Whse"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Customer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ShipTo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Item No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Qty Ord"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn8.HeaderText = "UOM"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_dteship"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ship Date"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 75
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 35
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_discdep"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Route"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_shipfrom"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ship From"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 4)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(143, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Remote Work In Process"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.DetailsBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 395)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(760, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(30, 22)
        Me.CmdMoveFirstRec.Text = "<<"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(30, 22)
        Me.CmdMovePrvRec.Text = "<"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(30, 22)
        Me.CmdMoveNextRec.Text = ">"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(30, 22)
        Me.CmdMoveLastRec.Text = ">>"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'm_ShipToLoadRadio
        '
        Me.m_ShipToLoadRadio.AutoSize = True
        Me.m_ShipToLoadRadio.Location = New System.Drawing.Point(20, 30)
        Me.m_ShipToLoadRadio.Name = "m_ShipToLoadRadio"
        Me.m_ShipToLoadRadio.Size = New System.Drawing.Size(130, 17)
        Me.m_ShipToLoadRadio.TabIndex = 1
        Me.m_ShipToLoadRadio.Text = "ShipTo Load Sheet"
        Me.m_ShipToLoadRadio.Checked = True
        '
        'm_ShipToManifestRadio
        '
        Me.m_ShipToManifestRadio.AutoSize = True
        Me.m_ShipToManifestRadio.Location = New System.Drawing.Point(20, 52)
        Me.m_ShipToManifestRadio.Name = "m_ShipToManifestRadio"
        Me.m_ShipToManifestRadio.Size = New System.Drawing.Size(130, 17)
        Me.m_ShipToManifestRadio.TabIndex = 2
        Me.m_ShipToManifestRadio.Text = "ShipTo Manifest"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Sort By"
        '
        'm_SortByComboBox
        '
        Me.m_SortByComboBox.Location = New System.Drawing.Point(225, 27)
        Me.m_SortByComboBox.Name = "m_SortByComboBox"
        Me.m_SortByComboBox.Size = New System.Drawing.Size(100, 21)
        Me.m_SortByComboBox.TabIndex = 4
        Me.m_SortByComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_SortByComboBox.Items.AddRange(New Object() {"Route", "ShipVia", "ItemNo", "CustNo", "Descrip", "OrderNo"})
        Me.m_SortByComboBox.Text = "Route"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(170, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Starts"
        '
        'm_FilterTextBox
        '
        Me.m_FilterTextBox.Location = New System.Drawing.Point(225, 53)
        Me.m_FilterTextBox.Name = "m_FilterTextBox"
        Me.m_FilterTextBox.Size = New System.Drawing.Size(100, 20)
        Me.m_FilterTextBox.TabIndex = 6
        Me.m_FilterTextBox.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(340, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Orders"
        '
        'm_TypeOrderComboBox
        '
        Me.m_TypeOrderComboBox.Location = New System.Drawing.Point(390, 27)
        Me.m_TypeOrderComboBox.Name = "m_TypeOrderComboBox"
        Me.m_TypeOrderComboBox.Size = New System.Drawing.Size(50, 21)
        Me.m_TypeOrderComboBox.TabIndex = 8
        Me.m_TypeOrderComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.m_TypeOrderComboBox.Items.AddRange(New Object() {"A", "S", "W"})
        Me.m_TypeOrderComboBox.Text = "A"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(460, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "From"
        '
        'm_FromDateTimePicker
        '
        Me.m_FromDateTimePicker.Location = New System.Drawing.Point(500, 27)
        Me.m_FromDateTimePicker.Name = "m_FromDateTimePicker"
        Me.m_FromDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.m_FromDateTimePicker.TabIndex = 10
        Me.m_FromDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(460, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "To"
        '
        'm_ToDateTimePicker
        '
        Me.m_ToDateTimePicker.Location = New System.Drawing.Point(500, 53)
        Me.m_ToDateTimePicker.Name = "m_ToDateTimePicker"
        Me.m_ToDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.m_ToDateTimePicker.TabIndex = 12
        Me.m_ToDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'CmdPrint
        '
        Me.CmdPrint.Location = New System.Drawing.Point(640, 27)
        Me.CmdPrint.Name = "CmdPrint"
        Me.CmdPrint.Size = New System.Drawing.Size(75, 23)
        Me.CmdPrint.TabIndex = 13
        Me.CmdPrint.Text = "Print"
        '
        'RemoteWIP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 420)
        Me.Controls.Add(Me.CmdPrint)
        Me.Controls.Add(Me.m_ToDateTimePicker)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.m_FromDateTimePicker)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.m_TypeOrderComboBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.m_FilterTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.m_SortByComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.m_ShipToManifestRadio)
        Me.Controls.Add(Me.m_ShipToLoadRadio)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.DetailsDataGridView)
        Me.MaximizeBox = False
        Me.Name = "RemoteWIP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remote Work In Process"
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents CmdMoveFirstRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMovePrvRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMoveLastRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents DetailsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_ShipToLoadRadio As System.Windows.Forms.RadioButton
    Friend WithEvents m_ShipToManifestRadio As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents m_SortByComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents m_FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents m_TypeOrderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents m_FromDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents m_ToDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CmdPrint As System.Windows.Forms.Button
End Class
