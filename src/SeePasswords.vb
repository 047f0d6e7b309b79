Public Class SeePasswords

    '//// Input Processing Variables...
    Dim vp_InputHasChg As Boolean = False     ' flag = there are changed inputs...
    Dim vp_AllowSaveAll As Boolean = False    ' flag not to to save record horizontally and vertically 
    '//

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Filling GLsystem shows the password, because the read-only text box is bound to its
        ' c_password12 column.
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        vp_InputHasChg = True

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Reloads the same table; the adapter clears it first, so the box shows the currently
        ' stored password, not the copy loaded earlier.
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
    End Sub
End Class
