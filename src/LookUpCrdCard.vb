''' <summary>
''' Pick list of one customer's active stored cards (CreditCard). ReceiveVars takes the account
''' number. The pick comes back through p_PassValuesC: card name (30), number as stored (31),
''' expiry date string (32), V-code (33), name on card (34) and address lines (35-38, the city line
''' laid out as AutoCrdCard does). The callers empty slot 30 first; Cancel leaves it empty, which
''' they take as no card picked.
''' </summary>
Public Class LookUpCrdCard

    Dim vp_CustNo As String = ""

    Public Sub ReceiveVars(ByRef cCustNo As String)

        vp_CustNo = cCustNo

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = "Credit Cards - " & vp_CustNo

        CreditCardTableAdapter.FillByCustNo(CustomerDataSet.CreditCard, vp_CustNo)
        CreditCardBindingSource.Sort = "c_cardname"

        m_TypeIDFilter.Text = ""
        ' Nothing is picked until Select is clicked.
        p_PassValuesC(30, "")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the active cards whose card name starts with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        CreditCardBindingSource.Filter = "(c_active = True AND c_cardname LIKE '" & cSearchValue & "')"
    End Sub

    Private Sub SetSelection()

        If CreditCardBindingSource.Current Is Nothing Then Exit Sub
        Dim Row As DataRow = CreditCardBindingSource.Current.Row
        Dim nExpDate As Date = Date.Now
        If IsDBNull(Row("c_cardexpdte")) = False Then nExpDate = CDate(Row("c_cardexpdte"))
        Dim cAddr2 As String = ""
        Dim cAddr3 As String = ""
        If IsDBNull(Row("c_addr2")) = False Then
            ' An address line of "ZNULL" is treated as empty.
            If Trim(Row("c_addr2")) <> "ZNULL" Then cAddr2 = Trim(Row("c_addr2"))
        End If
        If IsDBNull(Row("c_city")) = False Then
            Dim cCityStZip As String
            cCityStZip = Trim(Row("c_city")) & ", " & Mid(Row("c_state").ToString, 1, 2) & " " & Trim(Row("c_zip").ToString)
            If Main.f_IsThisCharPresent(cCityStZip, "ZNULL") Or Trim(cCityStZip) = "," Then
                cCityStZip = ""
            End If
            If ValidationUtilities.f_IsStringEmpty(cAddr2) Then
                cAddr2 = cCityStZip
            Else
                cAddr3 = cCityStZip
            End If
        End If

        p_PassValuesC(30, Trim(Row("c_cardname").ToString))
        p_PassValuesC(31, Trim(Row("c_cardnumber").ToString))
        Main.f_ReturnStrDate(False, nExpDate)
        p_PassValuesC(32, DeclareSystemVar.v_StrToDayDate)
        p_PassValuesC(33, Trim(Row("c_cardvcode").ToString))
        p_PassValuesC(34, Trim(Row("c_name").ToString))
        p_PassValuesC(35, Trim(Row("c_addr1").ToString))
        p_PassValuesC(36, cAddr2)
        p_PassValuesC(37, cAddr3)
        p_PassValuesC(38, "")
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub CreditCardDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CreditCardDataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
