Imports VB = Microsoft.VisualBasic

Public Class RptArPayment
    ''' <summary>
    ''' Set by ReceiveVars and read in Load for the characters "A" and "S", so the caller must call
    ''' ReceiveVars before showing the form.
    ''' </summary>
    Dim vp_ReportType As String = ""


    Sub ReceiveVars(ByRef cReportType As String)
        vp_ReportType = cReportType
    End Sub
    Private Sub RptWork_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)

        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        GLsystemBindingSource.Position = GLsystemBindingSource.Find("c_keyid", "001")

        Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, "001")

        ' Set through Value: Mono parses a picker's Text with its display format only.
        m_From_DateTimePicker.Value = Date.Now
        m_To_DateTimePicker.Value = Date.Now

        m_IncludeReturns.CheckState = CheckState.Unchecked
        m_FilterNoMatch.CheckState = CheckState.Unchecked
        m_FilterDistribution.CheckState = CheckState.Unchecked
        m_FilterPaymentType.CheckState = CheckState.Unchecked
        m_PaymentType.SelectedIndex = 0
        m_PaymentType.Enabled = False
        m_FilterTimeOn.CheckState = CheckState.Unchecked
        m_From_DateTimePicker.Enabled = False
        m_To_DateTimePicker.Enabled = False
        m_IncludeReturns.Enabled = False
        m_FilterNoMatch.Enabled = False


        m_Working.Text = ""

        ' Pads the batch with leading zeros and keeps the last four characters. "12" becomes
        ' "000012" (length 6) and Mid from 3 gives "0012". "12345" becomes "000012345" and Mid
        ' from 6 gives "2345". A blank batch gives "0000".
        m_BatchNo.Text = C_batchTextBox.Text
        Dim s_strVar As String = Trim(C_batchTextBox.Text)
        s_strVar = Trim("0000" & s_strVar)
        Dim intLen As Short = Len(s_strVar)
        s_strVar = Mid(s_strVar, intLen - 3, 4)
        m_BatchNo.Text = s_strVar


        m_Warehouse.Text = ""
        ' Only three characters are kept, matching the box's MaxLength of 3.
        m_Warehouse.Text = Mid(v_CompNo, 1, 3)  ' this will be changed at print to prompted Warehouse


        ' The two checks are independent. If the type has both "A" and "S", the header from the
        ' "S" branch wins and both branches' settings apply.
        If Main.f_IsThisCharPresent("A", vp_ReportType) = True Then   '  Accounts Receivable Reports
            FormHeader.Text = "Payment(s) Ledger"
            m_IncludeReturns.Enabled = True
        End If


        If Main.f_IsThisCharPresent("S", vp_ReportType) = True Then   '  Accounts Receivable Reports
            FormHeader.Text = "Open Credit(s) Ledger"
            m_FilterDistribution.Enabled = False
            m_BatchNo.Text = ""


        End If


        ' When the first three characters of v_CompNo are not "001", the warehouse stays fixed to
        ' the value set above.
        If Mid(v_CompNo, 1, 3) <> "001" Then
            m_Warehouse.Enabled = False
        End If

    End Sub
    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' The hidden boxes stay bound, so their values were still readable during Load.
        C_lstcldateTextBox.Visible = False
        C_batchTextBox.Visible = False

        ' This box is unchecked, disabled and now hidden, so its flag is always "N".
        m_FilterNoMatch.Visible = False

    End Sub
    Private Sub AnyPrintCmd_Click(sender As Object, e As EventArgs) Handles CmdBuild.Click
        Dim s_PickFromList As String = CType(sender, Button).Name


        m_Working.Text = "Loading " & Trim(FormHeader.Text) & "..."
        m_Working.Refresh()


        Dim s_SortBy As String = "CustNo"


        ' Builds five Y/N flags in a fixed order: time frame, distribution, payment type, returns,
        ' no match. With the time filter and returns checked, the result is "YNNYN".
        Dim s_IncludeItemsFilter As String = ""
        Dim s_BatchNo As String = Trim(m_BatchNo.Text)
        Dim s_WarehouseNo As String = Trim(m_Warehouse.Text)
        ' Blank filters become all-zero codes sized to each box's MaxLength (3, 4 and 6).
        If ValidationUtilities.f_IsStringEmpty(s_WarehouseNo) = True Then s_WarehouseNo = "000"
        If ValidationUtilities.f_IsStringEmpty(s_BatchNo) = True Then s_BatchNo = "0000"

        Dim s_CustNo As String = Trim(m_CustNo.Text)
        If ValidationUtilities.f_IsStringEmpty(s_CustNo) = True Then s_CustNo = "000000"
        ' The dates are passed even when the time filter is off. The first flag tells the receiver
        ' whether to use them.
        Dim d_FromDate As Date = Me.m_From_DateTimePicker.Value
        Dim d_ToDate As Date = Me.m_To_DateTimePicker.Value

        If m_FilterTimeOn.CheckState = CheckState.Checked Then
            s_IncludeItemsFilter = s_IncludeItemsFilter & "Y"
        Else
            s_IncludeItemsFilter = s_IncludeItemsFilter & "N"
        End If


        If m_FilterDistribution.CheckState = CheckState.Checked Then
            s_IncludeItemsFilter = s_IncludeItemsFilter & "Y"
        Else
            s_IncludeItemsFilter = s_IncludeItemsFilter & "N"
        End If


        If m_FilterPaymentType.CheckState = CheckState.Checked Then
            s_IncludeItemsFilter = s_IncludeItemsFilter & "Y"
        Else
            s_IncludeItemsFilter = s_IncludeItemsFilter & "N"
        End If


        If m_IncludeReturns.CheckState = CheckState.Checked Then
            s_IncludeItemsFilter = s_IncludeItemsFilter & "Y"
        Else
            s_IncludeItemsFilter = s_IncludeItemsFilter & "N"
        End If

        If m_FilterNoMatch.CheckState = CheckState.Checked Then
            s_IncludeItemsFilter = s_IncludeItemsFilter & "Y"
        Else
            s_IncludeItemsFilter = s_IncludeItemsFilter & "N"
        End If

        s_IncludeItemsFilter = Trim(s_IncludeItemsFilter)


        ' The payment type is passed even when its filter is unchecked. The third flag tells the
        ' receiver whether to use it.
        Dim s_PaymentType As String = Trim(m_PaymentType.Text)
        ' Using disposes the dialog once ShowDialog returns, and only then is the working message
        ' cleared.
        Using PrintPayments As New PrintPayments()
            PrintPayments.ReceiveVars(vp_ReportType, s_SortBy, s_IncludeItemsFilter, s_BatchNo, d_FromDate, d_ToDate, s_CustNo, s_WarehouseNo, s_PaymentType)

            If Not (PrintPayments.Modal) Then
                PrintPayments.TopLevel = True
            End If
            PrintPayments.ShowDialog()

        End Using

        m_Working.Text = ""
    End Sub

    ''' <summary>
    ''' Load sets CheckState in code, which does not raise Click, so Load disables the combo itself.
    ''' </summary>
    Private Sub m_FilterPaymentType_Click(sender As Object, e As EventArgs) Handles m_FilterPaymentType.Click
        If m_FilterPaymentType.CheckState = CheckState.Checked Then
            m_PaymentType.Enabled = True
        Else
            m_PaymentType.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The pickers follow the checkbox. Load disables them for the same reason as the payment-type
    ''' combo.
    ''' </summary>
    Private Sub m_FilterTimeOn_Click(sender As Object, e As EventArgs) Handles m_FilterTimeOn.Click
        If m_FilterTimeOn.CheckState = CheckState.Checked Then
            m_From_DateTimePicker.Enabled = True
            m_To_DateTimePicker.Enabled = True

        Else
            m_From_DateTimePicker.Enabled = False
            m_To_DateTimePicker.Enabled = False

        End If

    End Sub

End Class
