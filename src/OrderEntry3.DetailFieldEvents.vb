Imports System.Drawing.Printing


Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    Private Sub AnyDollarValueDetail_Leave(sender As Object, e As EventArgs) Handles DetailC_qtyordTextBox.Leave, DetailC_funitpriceTextBox.Leave, DetailC_discTextBox.Leave, DetailC_totpriceTextBox.Leave
        If vp_InputHasChg2 = False Then Exit Sub

        Dim WorkString As String
        ' The sender's name tells which field was left; every control this handler is wired to is
        ' a TextBox, so the cast holds.
        WorkString = CType(sender, TextBox).Name

        If WorkString.StartsWith("DetailC_qtyord") Then CalExtItemSale("Qty")
        If WorkString.StartsWith("DetailC_discText") Then CalExtItemSale("Disc")
        ' The price branch also needs the price box enabled, and it passes the text "Nothing", not
        ' a null value.
        If WorkString.StartsWith("DetailC_funitprice") And DetailC_funitpriceTextBox.Enabled Then CalExtItemSale("Nothing")

    End Sub

    Private Sub DetailC_salestaxCheckBox_Click(sender As Object, e As EventArgs) Handles DetailC_salestaxCheckBox.Click
        If vp_InputHasChg2 = False Then Exit Sub

        CalExtItemSale("Tax")

    End Sub

    Private Sub DetailC_comt1TextBox_Enter(sender As Object, e As EventArgs) Handles DetailC_comt1TextBox.Enter
        If vp_InputHasChg2 = False Then Exit Sub
        ' The apply and back-to-top controls become usable only once a change has been made.
        ItemApplyCmd.Enabled = True
        m_BackToTopLink.Enabled = True
        Return

    End Sub


End Class
