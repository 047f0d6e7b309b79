''' <summary>
''' Shows a line item's quantity, unit, prices and chop footage, and lets the user build a final
''' unit price from a basic markup and then an oversize markup or a typed dollar amount. ReceiveVars
''' must fill the text boxes first, because every handler reads its inputs back from them. The
''' basic-markup handler writes the sub unit price, and the oversize handler marks up that value, so
''' the two percentages compound. Each step recomputes the final chop price as footage times final
''' unit price. Results go back through p_PassValuesC: slot 10 holds "GOOD" or "CANCEL" and slot 11
''' holds the final price text.
''' </summary>
Public Class OrdItemSubCharge
    Dim vp_CustNo As String = ""
    Dim vp_InvNo As String = ""
    Dim vp_AddNewCard As Boolean = True
    Dim vp_CardChanged As Boolean = False
    Dim vp_Company As String = ""
    Dim vp_LocPhone As String = ""
    Dim vp_Route As String = ""

    ''' <summary>
    ''' Seeds the sub and final prices with the current unit price, so pressing Apply with no markup
    ''' returns that price unchanged. The final price box starts disabled, so only Dollar mode lets
    ''' the user type into it.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cItemNo As String, _
                           ByVal cDescrip As String, _
                           ByVal cQty As Decimal, _
                           ByVal cUOM As String, _
                           ByVal cRunitPrc As Decimal, _
                           ByVal cFunitPrc As Decimal, _
                           ByVal cFootage As Decimal, _
                           ByVal cTotPrice As Decimal)

        DetailC_qtyordTextBox.Text = cQty.ToString("N2")
        DetailC_uomTextBox.Text = cUOM
        DetailC_runitpriceTextBox.Text = cRunitPrc.ToString("N2")
        DetailC_funitpriceTextBox.Text = cFunitPrc.ToString("N2")
        DetailC_SubUnitPriceTextBox.Text = cFunitPrc.ToString("N2")
        DetailC_FinalPriceTextBox.Text = cFunitPrc.ToString("N2")
        DetailC_footageTextBox.Text = cFootage.ToString("N2")
        DetailC_totpriceTextBox.Text = cTotPrice.ToString("N2")
        DetailC_totpriceTextBox2.Text = cTotPrice.ToString("N2")
        DetailC_FinalPriceTextBox.Enabled = False

        FormHeader.Text = Trim(cItemNo) & " - " & cDescrip

    End Sub
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DetailC_FinalPriceTextBox.KeyPress
        ' Enter is consumed and turned into a tab through SendTabKey, so the focus change can
        ' raise Validated on the final price box.
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            SendTabKey("{TAB}")
        End If
    End Sub

    Private Sub LookUpCrdCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the result to CANCEL as soon as the form loads, so closing the window any way other
        ' than Apply reports a cancel.
        p_PassValuesC(10, "CANCEL")
    End Sub

    Private Sub CardApplyCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardApplyCmd.Click

        Try
            p_PassValuesC(10, "GOOD")
            ' The price is passed as the trimmed, N2-formatted text, such as "1,234.50", not as a
            ' number.
            p_PassValuesC(11, Trim(DetailC_FinalPriceTextBox.Text))
        Catch ex As Exception
            ' On failure the status falls back to CANCEL, and the form still closes.
            MessageBox.Show(ex.Message)
            p_PassValuesC(10, "CANCEL")
        End Try

        Me.Close()
    End Sub

    Private Sub CardCancelCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardCancelCmd.Click
        p_PassValuesC(10, "CANCEL")
        Me.Close()
    End Sub


    Private Sub LookUpCrdCard_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub


    ''' <summary>
    ''' Marks up the current unit price. For example, 20.00 at 15% gives 20.00 + 3.00 = 23.00, and
    ''' 10.00 of footage then gives a chop price of 230.00.
    ''' </summary>
    Private Sub m_RateComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_Rate1ComboBox.SelectedIndexChanged
        Dim lf_Rate As Decimal = 0
        Dim lf_Price As Decimal = 0
        Dim lf_MarkVal As Decimal = 0
        Dim lf_Rate1 As Decimal = 0
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, lf_Price)

        Select Case Trim(m_Rate1ComboBox.Text)
            Case "None"
                lf_Rate = lf_Price
            Case "10%"
                lf_Rate1 = 0.1
            Case "15%"
                lf_Rate1 = 0.15
            Case "20%"
                lf_Rate1 = 0.2
            Case "25%"
                lf_Rate1 = 0.25
            Case "50%"
                lf_Rate1 = 0.5
            Case "75%"
                lf_Rate1 = 0.75
        End Select

        ' Percentage cases leave lf_Rate at 0, so they land here. "None" skips this block unless
        ' the price is zero, and that case still produces zero.
        If lf_Rate = 0 Then
            lf_MarkVal = lf_Price * lf_Rate1
            lf_Rate = lf_Price + lf_MarkVal
        End If

        DetailC_FinalPriceTextBox.Text = lf_Rate.ToString("N2")
        ' Parsing the formatted text back rounds the rate to two decimals, so later values use the
        ' displayed figure. For example, 20.33 at 15% is 23.3795, which becomes 23.38.
        Decimal.TryParse(DetailC_FinalPriceTextBox.Text, lf_Rate)
        ' This value is the base for the oversize markup. Changing the basic rate afterward
        ' overwrites the final price without re-applying the oversize rate.
        DetailC_SubUnitPriceTextBox.Text = lf_Rate.ToString("N2")

        'tot price 2
        Dim lf_AQty As Decimal = 0
        Dim lf_Footage As Decimal = 0
        Dim lf_TotPrice2 As Decimal = 0
        Decimal.TryParse(DetailC_qtyordTextBox.Text, lf_AQty)
        Decimal.TryParse(DetailC_footageTextBox.Text, lf_Footage)
        ' Only footage drives the chop total; the order quantity does not enter it.
        lf_TotPrice2 = lf_Footage * lf_Rate
        DetailC_totpriceTextBox2.Text = lf_TotPrice2.ToString("N2")

    End Sub

    Private Sub m_Rate2ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_Rate2ComboBox.SelectedIndexChanged
        Dim lf_Rate As Decimal = 0
        Dim lf_Price As Decimal = 0
        Dim lf_MarkVal As Decimal = 0
        Dim lf_Rate1 As Decimal = 0
        ' Marks up the sub unit price, not the current price. For example, 20.00 at 10% basic and
        ' then 10% oversize gives 22.00 and then 24.20.
        Decimal.TryParse(DetailC_SubUnitPriceTextBox.Text, lf_Price)

        Select Case Trim(m_Rate2ComboBox.Text)
            Case "None"
                lf_Rate = lf_Price
            Case "10%"
                lf_Rate1 = 0.1
            Case "15%"
                lf_Rate1 = 0.15
            Case "20%"
                lf_Rate1 = 0.2
            Case "25%"
                lf_Rate1 = 0.25
            Case "50%"
                lf_Rate1 = 0.5
            Case "75%"
                lf_Rate1 = 0.75
            Case "Dollar"
                ' Dollar mode locks Apply until the typed price passes Validated, and it leaves
                ' the chop total unchanged until then.
                CardApplyCmd.Enabled = False
                DetailC_FinalPriceTextBox.Enabled = True
                DetailC_FinalPriceTextBox.Focus()
                Exit Sub
        End Select

        CardApplyCmd.Enabled = True
        DetailC_FinalPriceTextBox.Enabled = False

        If lf_Rate = 0 Then
            lf_MarkVal = lf_Price * lf_Rate1
            lf_Rate = lf_Price + lf_MarkVal
        End If

        DetailC_FinalPriceTextBox.Text = lf_Rate.ToString("N2")
        Decimal.TryParse(DetailC_FinalPriceTextBox.Text, lf_Rate)

        'tot price 2
        Dim lf_AQty As Decimal = 0
        Dim lf_Footage As Decimal = 0
        Dim lf_TotPrice2 As Decimal = 0

        Decimal.TryParse(DetailC_qtyordTextBox.Text, lf_AQty)
        Decimal.TryParse(DetailC_footageTextBox.Text, lf_Footage)
        lf_TotPrice2 = lf_Footage * lf_Rate
        DetailC_totpriceTextBox2.Text = lf_TotPrice2.ToString("N2")
    End Sub

    Private Sub DetailC_FinalPriceTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_FinalPriceTextBox.Validated


        If Trim(m_Rate2ComboBox.Text) = "Dollar" Then

            DetailC_FinalPriceTextBox.Text = f_StripDownToNumberDec(DetailC_FinalPriceTextBox.Text)
            ' A negative price shows the message through p_GetOkOnly and keeps Apply disabled, so
            ' the user cannot leave Dollar mode with a negative value.
            If f_IsLessThanZeroDec(DetailC_FinalPriceTextBox.Text) = True Then
                CardApplyCmd.Enabled = False
                v_Msg = "Unit Price Must be Zero or Greater Than Zero..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_FinalPriceTextBox.Focus()
                Exit Sub
            Else

                Dim lf_Rate As Decimal = 0
                Decimal.TryParse(DetailC_FinalPriceTextBox.Text, lf_Rate)

                'tot price 2
                Dim lf_AQty As Decimal = 0
                Dim lf_Footage As Decimal = 0
                Dim lf_TotPrice2 As Decimal = 0

                Decimal.TryParse(DetailC_qtyordTextBox.Text, lf_AQty)
                Decimal.TryParse(DetailC_footageTextBox.Text, lf_Footage)
                lf_TotPrice2 = lf_Footage * lf_Rate
                DetailC_totpriceTextBox2.Text = lf_TotPrice2.ToString("N2")

                ' Accepting a price re-enables Apply and locks the box again. The sub unit price
                ' is not updated.
                CardApplyCmd.Enabled = True
                DetailC_FinalPriceTextBox.Enabled = False
            End If
        End If

    End Sub


End Class
