''' <summary>
''' Reads the report-type letters given to ReceiveVars, sets up the options screen for them, and
''' turns the user's choices into arguments for the PrintAging dialog. ReceiveVars must run before
''' Load, because Load uses the type letters to pick the header and to enable or preset each filter.
''' The Click handlers keep date pickers and dependent boxes enabled only while their parent box is
''' ticked. The Build handler packs the boxes and radios into a fixed-order filter string and opens
''' the report modally.
''' </summary>
Public Class RptArMast
    Dim vp_ReportType As String = ""
    ''' <summary>
    ''' Stays False until Load finishes, so territory text changes raised during setup never ask for
    ''' a lookup.
    ''' </summary>
    Dim vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' Set by a typed territory change and cleared once Validated has handled it, so the lookup
    ''' dialog opens once per edit rather than on every focus loss.
    ''' </summary>
    Dim vp_ValidateEntry As Boolean = False
    Public Sub ReceiveVars(ByRef cReportType As String)
        vp_ReportType = cReportType
    End Sub
    Private Sub RptWork_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, "001")
        ' Default windows: the post-date range covers the last 65 days and the payment cut-off is
        ' 31 days back; Invoice Ledger later moves From to today.
        ' Set through Value: Mono parses a picker's Text with its display format only.
        m_From_DateTimePicker.Value = DateTime.Now.AddDays(-65)
        m_To_DateTimePicker.Value = DateTime.Now
        m_Payment_DateTimePicker.Value = DateTime.Now.AddDays(-31)
        m_FilterCrdCard.CheckState = CheckState.Unchecked
        m_FilterOnlyCrdCard.CheckState = CheckState.Unchecked
        m_FilterOnlyCrdCard.Enabled = False
        m_FilterAutoCrdCard.CheckState = CheckState.Unchecked
        m_FilterAutoCrdCard.Enabled = False
        m_FilterNoMatch.CheckState = CheckState.Unchecked
        m_FilterOpenCredits.CheckState = CheckState.Checked
        m_FilterPayments.CheckState = CheckState.Unchecked
        m_Payment_DateTimePicker.Enabled = False
        m_FilterTimeOn.CheckState = CheckState.Unchecked
        m_From_DateTimePicker.Enabled = False
        m_To_DateTimePicker.Enabled = False
        m_FilterBill.CheckState = CheckState.Checked
        m_FilterBill.Enabled = True
        m_RadioDaysAll.Checked = True
        m_RadioSortNo.Checked = True

        m_FilterSubUserID.CheckState = CheckState.Unchecked
        m_FilterSubUserID.Enabled = False

        m_FilterOnlyFee.CheckState = CheckState.Unchecked
        m_FilterOnlyFee.Enabled = False
        m_Warehouse.Text = ""
        m_Warehouse.Text = Mid(DeclareSystemVar.v_CompNo, 1, 3)
        m_FilterExldEmail.CheckState = CheckState.Unchecked
        m_FilterExldEmail.Enabled = False

        If f_IsThisCharPresent("A", vp_ReportType) Then
            FormHeader.Text = "Open AR Aging"
            m_FilterPayments.CheckState = CheckState.Unchecked
            m_FilterPayments.Enabled = False
            m_Payment_DateTimePicker.Enabled = False
            m_FilterAutoCrdCard.Enabled = True

        End If
        If f_IsThisCharPresent("S", vp_ReportType) Then
            FormHeader.Text = "Statement Of Account"
            m_FilterExldEmail.CheckState = CheckState.Checked
            m_FilterExldEmail.Enabled = True
        End If
        ' Invoice Ledger forces the time filter on and locks it, turns off the aging-only boxes
        ' and disables the age band, leaving "All Days" so the age digit is 0.
        If f_IsThisCharPresent("I", vp_ReportType) Then
            FormHeader.Text = "Invoice Ledger"

            m_From_DateTimePicker.Value = DateTime.Now
            m_FilterCrdCard.Enabled = False
            m_FilterNoMatch.Enabled = False
            m_FilterOpenCredits.Enabled = False
            m_FilterPayments.Enabled = False
            m_FilterTimeOn.CheckState = CheckState.Checked
            m_FilterTimeOn.Enabled = False
            m_From_DateTimePicker.Enabled = True
            m_To_DateTimePicker.Enabled = True

            m_FilterBill.Enabled = False
            m_RadioDaysAll.Checked = True
            ' Neither sort radio is now checked, so the Build handler keeps its default "CustNo"
            ' sort for this report.
            m_RadioSortNo.Checked = False
            GroupBox1.Enabled = False

            m_FilterSubUserID.CheckState = CheckState.Checked
            m_FilterSubUserID.Enabled = True

            m_FilterOnlyFee.Enabled = True

        End If
        If Mid(DeclareSystemVar.v_CompNo, 1, 3) <> "001" Then
            m_Warehouse.Enabled = False
        End If
        m_Working.Text = ""
        ' Set last so lookups react only to edits made after the form is set up.
        vp_InputHasChg = True
    End Sub
    ''' <summary>
    ''' Hides the sort group after load, so users never change the sort chosen in Load.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        C_lstcldateTextBox.Visible = False
        GroupBox2.Visible = False

    End Sub

    ''' <summary>
    ''' Only m_Territory is wired to this handler, so only its name sets the flag here.
    ''' </summary>
    Private Sub AnyLookUpChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Territory.TextChanged
        If vp_InputHasChg Then
            Dim cName As String = CType(sender, TextBox).Name
            If cName.StartsWith("m_Territory") Then
                vp_ValidateEntry = True
            End If
            If cName.StartsWith("m_Route") Then
                vp_ValidateEntry = True
            End If
            If cName.StartsWith("m_TechCode") Then
                vp_ValidateEntry = True
            End If
            If cName.StartsWith("m_CntyCode") Then
                vp_ValidateEntry = True
            End If
            If cName.StartsWith("m_TaxCode") Then
                vp_ValidateEntry = True
            End If
        End If
    End Sub

    Private Sub m_Territory_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_Territory.Validated
        If vp_ValidateEntry Then
            Dim cValue As String = m_Territory.Text
            If Not f_IsStringEmpty(cValue) Then
                ' The typed text goes out through slot 5; the lookup dialog runs modally, and the
                ' chosen value is then read back from slot 5 into the box.
                p_PassValuesC(5, cValue)
                Dim cLookUpType As String = "Territory"
                Using LookUp = New LookUp2Sel
                    LookUp.ReceiveVars(cLookUpType)
                    LookUp.TopLevel = True
                    LookUp.ShowDialog()
                End Using
                m_Territory.Text = f_ReturnValuesC(5, 1)  'plugin value
            End If
            ' Cleared even when the box was blank and no dialog opened.
            vp_ValidateEntry = False
        End If
    End Sub
    Private Sub AnyPrintCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBuild.Click

        Dim cButtonOption As String = CType(sender, Button).Name

        m_Working.Text = "Loading " & Trim(FormHeader.Text) & "..."
        ' Repaints the status label now; otherwise it would not show before the modal report takes
        ' over.
        m_Working.Refresh()

        Dim cSort As String = "CustNo"
        If m_RadioSortName.Checked Then
            cSort = "CustName"
        End If

        Dim cFilter As String = ""

        Dim cTerr As String = Trim(m_Territory.Text)
        Dim cWarehouse As String = Trim(m_Warehouse.Text)
        ' A blank box becomes a zero code, matching the "(Blank for All)" labels: warehouse and
        ' territory use three zeros, the account uses six.
        If f_IsStringEmpty(cWarehouse) Then cWarehouse = "000"
        If f_IsStringEmpty(cTerr) Then cTerr = "000"

        Dim cAcct As String = Trim(m_CustNo.Text)
        If f_IsStringEmpty(cAcct) Then cAcct = "000000"

        Dim cFmDate1 As Date = m_From_DateTimePicker.Value
        Dim cToDate1 As Date = m_To_DateTimePicker.Value
        Dim cPostDate1 As Date = m_Payment_DateTimePicker.Value

        ' Each character's position is fixed: time filter, card terms, no-match, open credits,
        ' payments, age digit, bill terms, only cards, user subtotal, auto cards, exclude e-mail,
        ' only fees. Aging defaults give "NNNYN0YNNNNN", twelve characters.
        If m_FilterTimeOn.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"
        If m_FilterCrdCard.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"
        If m_FilterNoMatch.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"
        If m_FilterOpenCredits.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"
        If m_FilterPayments.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"

        ' The age band radios share GroupBox1 and Load checks one of them, so exactly one digit is
        ' added here.
        If m_RadioDaysAll.Checked = True Then cFilter = cFilter & "0"
        If m_RadioDays30.Checked = True Then cFilter = cFilter & "3"
        If m_RadioDays60.Checked = True Then cFilter = cFilter & "6"
        If m_RadioDays90.Checked = True Then cFilter = cFilter & "9"

        If m_FilterBill.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"

        If m_FilterOnlyCrdCard.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"

        If m_FilterSubUserID.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"

        If m_FilterAutoCrdCard.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"

        ' E-mail exclusion applies only to all-customer runs; entering an account number writes N
        ' even when the box is ticked.
        If m_FilterExldEmail.CheckState = CheckState.Checked And cAcct = "000000" Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"

        If m_FilterOnlyFee.CheckState = CheckState.Checked Then cFilter = cFilter & "Y" Else cFilter = cFilter & "N"

        cFilter = Trim(cFilter)

        Dim cStyle As String = vp_ReportType
        ' Unlike Load, this compares the whole type string, so the style prompt appears only when
        ' the type is exactly "S".
        If vp_ReportType = "S" Then
            If DeclareSystemVar.v_ClientLicenseID = "001248" Then
                DeclareSystemVar.v_Msg = "Select Style Statements - Yes = Balance Forward Style, No = Standard Style"
                DeclareSystemVar.v_MsgIcon = 3
                p_GetYesNo()
                ' Answering Yes replaces the style letter with "W"; any other answer keeps "S".
                If DeclareSystemVar.v_ans = "Yes" Then cStyle = "W"
            End If
        End If

        ' Using disposes the report once its modal dialog closes, and only then is the status
        ' label cleared.
        Using Report = New PrintAging
            Report.ReceiveVars(cStyle, cSort, cFilter, cTerr, cFmDate1, cToDate1, cAcct, cWarehouse, cPostDate1, False)
            Report.TopLevel = True
            Report.ShowDialog()
        End Using

        m_Working.Text = ""


    End Sub
    Private Sub m_FilterPayments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_FilterPayments.Click
        ' The cut-off date can be picked only while payments are included; unticking just disables
        ' the picker, which keeps its last value.
        If m_FilterPayments.CheckState = CheckState.Checked Then
            m_Payment_DateTimePicker.Enabled = True
        Else
            m_Payment_DateTimePicker.Enabled = False
        End If
    End Sub
    Private Sub m_FilterTimeOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_FilterTimeOn.Click
        If m_FilterTimeOn.CheckState = CheckState.Checked Then
            m_From_DateTimePicker.Enabled = True
            m_To_DateTimePicker.Enabled = True
        Else
            m_From_DateTimePicker.Enabled = False
            m_To_DateTimePicker.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Only the aging report lets the card box unlock "Only Cards"; unticking clears it so the code
    ''' cannot carry a Y for a hidden choice.
    ''' </summary>
    Private Sub m_FilterCrdCard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_FilterCrdCard.Click
        If f_IsThisCharPresent("A", vp_ReportType) Then
            If m_FilterCrdCard.CheckState = CheckState.Checked Then
                m_FilterOnlyCrdCard.Enabled = True
            Else
                m_FilterOnlyCrdCard.Enabled = False
                m_FilterOnlyCrdCard.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub
End Class
