Partial Public Class PrtOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the caller's auto-print flag into vp_AutoMatePrt and never writes back to the ByRef
    ''' argument. It must be called before the form first loads, because the Load handler reads the
    ''' flag once to set the check box.
    ''' </summary>
    Sub ReceiveVars(ByRef cAutoMatePrt As Boolean)
        vp_AutoMatePrt = cAutoMatePrt
    End Sub


    Private Sub PrtOrders_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim ord As DataTable
        ' Binds the list box straight to the shared v_cPrtOrderNumCodes collection, so whatever
        ' order numbers the caller put there are listed as-is.
        v_cPrtOrderNumCodes(50) = "" ' the callers clear slots 0-49 only; Mono's list box takes no Nothing item
        CmdPrint.Enabled = False ' disable buttons
        CmdEmail.Enabled = False
        OrdNumListBox.DataSource = v_cPrtOrderNumCodes
        m_Working.Text = ""
        FormHeader.Text = "Print Batch Orders"
        ' An empty second entry means only one order was chosen; for example codes ("1001", "")
        ' give "Print Single Orders". The collection must hold at least two entries, or indexing 1
        ' fails.
        If ValidationUtilities.f_IsStringEmpty(v_cPrtOrderNumCodes(1)) Then FormHeader.Text = "Print Single Orders"

        'Zebra Check
        GLsystemTableAdapter.Fill(GeneralDataSet.GLsystem)
        ord = Me.GeneralDataSet.GLsystem
        ' r is untyped, so c_keyid and c_password2 are resolved late-bound at run time. Only the
        ' row keyed "002" is examined, and a trimmed c_password2 of "DOC" clears vp_IsZebra1. Any
        ' other value leaves the flag as it was.
        For Each r In ord.Rows
            If r.c_keyid = "002" Then
                If Trim(r.c_password2) = "DOC" Then vp_IsZebra1 = False
            End If
        Next

        m_EmailInvMsg.Text = ""
        ' Repaints the cleared label at once rather than waiting for the message loop.
        m_EmailInvMsg.Refresh()
        ' The check box is disabled, so it only shows the auto-print setting and the user cannot
        ' toggle it here.
        m_PrtAutoMateCheckBox.Enabled = False
        m_PrtAutoMateCheckBox.CheckState = CheckState.Unchecked
        ' Starts unchecked and is checked only when ReceiveVars passed True.
        If vp_AutoMatePrt = True Then m_PrtAutoMateCheckBox.CheckState = CheckState.Checked
        OrdNumListBox.Focus()

    End Sub

End Class
