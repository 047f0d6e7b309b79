<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdBusStatus2
    Inherits EvmeRel.AdBusStatus

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        CType(Me.BusStatusDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BusStatusDataGridView
        '
        Me.BusStatusDataGridView.Columns.Remove(Me.DataGridViewColumn3)
        Me.BusStatusDataGridView.Columns.Remove(Me.DataGridViewColumn4)
        Me.BusStatusDataGridView.Columns.Remove(Me.DataGridViewColumn5)
        '
        'DataGridViewColumn6
        '
        Me.DataGridViewColumn6.DataPropertyName = "c_last01"
        Me.DataGridViewColumn6.HeaderText = "Last 01"
        '
        'DataGridViewColumn7
        '
        Me.DataGridViewColumn7.DataPropertyName = "c_last02"
        Me.DataGridViewColumn7.HeaderText = "Last 02"
        '
        'DataGridViewColumn8
        '
        Me.DataGridViewColumn8.DataPropertyName = "c_last03"
        Me.DataGridViewColumn8.HeaderText = "Last 03"
        '
        'DataGridViewColumn9
        '
        Me.DataGridViewColumn9.DataPropertyName = "c_last04"
        Me.DataGridViewColumn9.HeaderText = "Last 04"
        '
        'DataGridViewColumn10
        '
        Me.DataGridViewColumn10.DataPropertyName = "c_last05"
        Me.DataGridViewColumn10.HeaderText = "Last 05"
        '
        'DataGridViewColumn11
        '
        Me.DataGridViewColumn11.DataPropertyName = "c_last06"
        Me.DataGridViewColumn11.HeaderText = "Last 06"
        '
        'DataGridViewColumn12
        '
        Me.DataGridViewColumn12.DataPropertyName = "c_last07"
        Me.DataGridViewColumn12.HeaderText = "Last 07"
        '
        'DataGridViewColumn13
        '
        Me.DataGridViewColumn13.DataPropertyName = "c_last08"
        Me.DataGridViewColumn13.HeaderText = "Last 08"
        '
        'DataGridViewColumn14
        '
        Me.DataGridViewColumn14.DataPropertyName = "c_last09"
        Me.DataGridViewColumn14.HeaderText = "Last 09"
        '
        'DataGridViewColumn15
        '
        Me.DataGridViewColumn15.DataPropertyName = "c_last10"
        Me.DataGridViewColumn15.HeaderText = "Last 10"
        '
        'DataGridViewColumn16
        '
        Me.DataGridViewColumn16.DataPropertyName = "c_last11"
        Me.DataGridViewColumn16.HeaderText = "Last 11"
        '
        'DataGridViewColumn17
        '
        Me.DataGridViewColumn17.DataPropertyName = "c_last12"
        Me.DataGridViewColumn17.HeaderText = "Last 12"
        '
        'FormHeader
        '
        Me.FormHeader.Text = "Business Status Accounts - Last Year"
        '
        'AdBusStatus2
        '
        Me.Name = "AdBusStatus2"
        Me.Text = "Admin Editer - Business Status 2"
        CType(Me.BusStatusDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
