<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LookUpComment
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
        Dim Label3 As System.Windows.Forms.Label
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.LookUp1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter()
        Me.LookUp1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(5, 393)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(108, 13)
        Label3.TabIndex = 240
        Label3.Text = "Search Filter..>>>"
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(7, 10)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Comment LookUp..."
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(119, 389)
        Me.m_TypeIDFilter.MaxLength = 50
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(150, 21)
        Me.m_TypeIDFilter.TabIndex = 0
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(284, 386)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(87, 27)
        Me.CmdApply.TabIndex = 1
        Me.CmdApply.Text = "Select"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(375, 386)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(87, 27)
        Me.CmdCancelEdit.TabIndex = 2
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LookUp1BindingSource
        '
        Me.LookUp1BindingSource.DataMember = "LookUp1"
        Me.LookUp1BindingSource.DataSource = Me.SystemDataSet
        '
        'LookUp1TableAdapter
        '
        Me.LookUp1TableAdapter.ClearBeforeFill = True
        '
        'LookUp1DataGridView
        '
        Me.LookUp1DataGridView.AllowUserToAddRows = False
        Me.LookUp1DataGridView.AllowUserToDeleteRows = False
        Me.LookUp1DataGridView.AllowUserToResizeRows = False
        Me.LookUp1DataGridView.AutoGenerateColumns = False
        Me.LookUp1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LookUp1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.LookUp1DataGridView.DataSource = Me.LookUp1BindingSource
        Me.LookUp1DataGridView.Location = New System.Drawing.Point(4, 36)
        Me.LookUp1DataGridView.MultiSelect = False
        Me.LookUp1DataGridView.Name = "LookUp1DataGridView"
        Me.LookUp1DataGridView.ReadOnly = True
        Me.LookUp1DataGridView.RowHeadersWidth = 20
        Me.LookUp1DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LookUp1DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LookUp1DataGridView.Size = New System.Drawing.Size(458, 340)
        Me.LookUp1DataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_selname"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 400
        '
        'LookUpComment
        '
        Me.AcceptButton = Me.CmdApply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdCancelEdit
        Me.ClientSize = New System.Drawing.Size(468, 422)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.LookUp1DataGridView)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LookUpComment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Comment LookUp..."
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents m_TypeIDFilter As System.Windows.Forms.TextBox
    Friend WithEvents CmdApply As System.Windows.Forms.Button
    Friend WithEvents CmdCancelEdit As System.Windows.Forms.Button
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents LookUp1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookUp1TableAdapter As EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter
    Friend WithEvents LookUp1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
