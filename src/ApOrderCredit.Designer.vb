<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApOrderCredit
    Inherits EvmeRel.ApOrderEntry

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FormHeader
        '
        Me.FormHeader.Text = "Payables - Enter Vendor Credits"
        '
        'm_InvNoLabel
        '
        Me.m_InvNoLabel.Text = "Credit Memo No"
        '
        'ApOrderCredit
        '
        Me.Name = "ApOrderCredit"
        Me.Text = "Payables (Credit)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
