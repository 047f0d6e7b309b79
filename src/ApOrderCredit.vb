''' <summary>
''' Payables (Credit): ApOrderEntry for a vendor credit, an open payable of type "C" with a negative amount and balance, so it reduces what is owed to the vendor when the payables are paid.
''' </summary>
Public Class ApOrderCredit

    Private Sub ApOrderCredit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vp_TypeOrder = "C"
        vp_DocName = "Credit Memo Number"
        vp_NoteCode = "CR:"
    End Sub

End Class
