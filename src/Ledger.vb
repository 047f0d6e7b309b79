''' <summary>
''' The general ledger: every account of the chart with its debits, credits, balance and period
''' balance as posted from the journal; Print shows the ledger report.
''' </summary>
Public Class Ledger

    Private Sub Ledger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AccountsTableAdapter.Fill(Me.GeneralDataSet.Accounts)
    End Sub

    Private Sub CmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        Using frm As New PrintGL
            frm.ReceiveVars("L", "AcctNo", "", "", Date.Now, Date.Now, "All", "", "", "")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub Ledger_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        v_OpenFormsL(15) = False
    End Sub

End Class
