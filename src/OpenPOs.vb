''' <summary>
''' Open purchase items: lists the purchase-order lines still open (status "O") in a read-only grid, sorted and searched by the
''' chosen column, and prints the PO load sheet (P) through PrintTransFer. The window uses open-window slot 8, freed when it closes.
''' </summary>
Public Class OpenPOs

    Private Sub OpenPOs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.DetailsTableAdapter.FillByStatOnly(Me.InventoryDataSet.Details, "O")
            m_SortByComboBox.Text = "OrderNo"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub SetFilter(sender As Object, e As EventArgs) Handles m_SortByComboBox.SelectedIndexChanged, m_FilterTextBox.TextChanged
        ' Any combo text other than ItemNo, VendNo or Descrip, including "OrderNo" and empty text,
        ' falls back to c_invno.
        Dim cColumn As String = "c_invno"
        If m_SortByComboBox.Text = "ItemNo" Then cColumn = "c_itemno"
        If m_SortByComboBox.Text = "VendNo" Then cColumn = "c_custno"
        If m_SortByComboBox.Text = "Descrip" Then cColumn = "c_descrip"
        Me.DetailsBindingSource.Sort = cColumn
        ' Whitespace-only input clears the filter instead of matching on spaces.
        If Trim(m_FilterTextBox.Text) = "" Then
            Me.DetailsBindingSource.Filter = ""
        Else
            ' This is a prefix match on the chosen column, with single quotes doubled to keep the
            ' text inside the literal. For example, "AB" under ItemNo gives c_itemno LIKE 'AB%'.
            Me.DetailsBindingSource.Filter = cColumn & " LIKE '" & Replace(Trim(m_FilterTextBox.Text), "'", "''") & "%'"
        End If
    End Sub

    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        Dim cReportType As String = "P"
        ' The printout gets the raw combo and filter text, untrimmed, not the column name resolved
        ' in SetFilter.
        Dim cSortKey As String = m_SortByComboBox.Text
        Dim cFilterKey As String = m_FilterTextBox.Text
        Dim cTypeOrder As String = "A"
        ' The date range spans one year either side of today.
        Dim cFromDate As Date = Date.Today.AddYears(-1)
        Dim cToDate As Date = Date.Today.AddYears(1)
        Dim cRouteChk As String = ""
        Dim cKeyID As String = ""
        Using PrintForm As New PrintTransFer
            PrintForm.ReceiveVars(cReportType, cSortKey, cFilterKey, cTypeOrder, cFromDate, cToDate, cRouteChk, cKeyID)
            PrintForm.TopLevel = True
            PrintForm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close path, including CmdCancelEdit, so the slot is always released.
        v_OpenFormsL(8) = False
    End Sub
End Class
