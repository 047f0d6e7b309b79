Public Class IsLostSales
    Private vp_ItemNo As String = ""
    Private vp_LostQty As String = ""
    ''' <summary>
    ''' Call this before the form is shown, because Load copies both values into the labels.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cItemNo As String, ByRef cLostQty As String)
        vp_ItemNo = cItemNo
        vp_LostQty = cLostQty
    End Sub
    Private Sub Template01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_ItemHeader.Text = "You've changed the Order Qty for Line Item: " & vp_ItemNo
        m_ItemHeader2.Text = "The Order Qty Difference Is " & " " & vp_LostQty

        ReasonComboBox.Items.Add("Out-Of-Stock")
        ReasonComboBox.Items.Add("Priced-To-High")
        ReasonComboBox.Items.Add("Required-Time")
        ' Selecting the first entry means ReasonComboBox.Text is never empty when it is passed on,
        ' since DropDownList accepts only listed items.
        ReasonComboBox.SelectedIndex = 0

        ' Slot 1 gets "No" here. Closing by No or the window's close box passes nothing further,
        ' so these are the last values passed.
        p_PassValuesC(1, "No")
        p_PassValuesC(2, ReasonComboBox.Text)
    End Sub
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' Yes replaces the "No" set in Load and sends whichever reason is selected when clicked.
        p_PassValuesC(1, "Yes")
        p_PassValuesC(2, ReasonComboBox.Text)
        Me.Close()
    End Sub
End Class
