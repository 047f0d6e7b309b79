Imports CustomReports

''' <summary>
''' Collects customer report criteria and hands them to the PrintCustomer dialog. ReceiveVars must
''' set the report type before the form loads, because Load uses it to pick the header and blank the
''' label-size and form-letter captions. Load sets its defaults while vp_InputHasChg is still False,
''' so SetOptions runs once and the TextChanged handler ignores those edits; only then is the flag
''' raised. After that, a user edit to territory, route or tax code sets vp_ValidateEntry, and that
''' box's Validated handler opens a lookup dialog, exchanging values through Main's slot 5. Build
''' packs the check boxes into a filter string, replaces blanks with placeholder codes and opens
''' PrintCustomer modally.
''' </summary>
Public Class RptCustomer
    ''' <summary>
    ''' Set only by ReceiveVars; "L" means labels and "F" form letters, and Load and Build check it
    ''' against "ALF" through Main.f_IsThisCharPresent.
    ''' </summary>
    Dim vp_ReportType As String = ""
    ''' <summary>
    ''' While False, SetOptions does its work and AnyLookUpChange ignores edits; it stays False
    ''' through Load and is dropped briefly during a radio switch.
    ''' </summary>
    Dim vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' Raised by a user edit of a lookup box and cleared by the Validated handler, so leaving a box
    ''' the user did not change opens no dialog.
    ''' </summary>
    Dim vp_ValidateEntry As Boolean = False
    ''' <summary>
    ''' Two-digit letter number kept in step with the combo box, index 0 giving "01" up to index 7
    ''' giving "08".
    ''' </summary>
    Dim vp_FormLetterNo As String = "01"

    ''' <summary>
    ''' The value is only read here, never written back through the ByRef parameter.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String)
        vp_ReportType = cReportType
    End Sub

    Private Sub RptWork_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Load the table
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, "001")

        'Establish date range as today
        ' Set through Value: Mono parses a picker's Text with its display format only.
        m_From_DateTimePicker.Value = Date.Now
        m_To_DateTimePicker.Value = Date.Now

        'Set a few things before we call SetOptions
        m_DateHeader.Text = "Date account was created..."
        m_FilterMailing.CheckState = CheckState.Indeterminate
        m_FilterTimeFrame.CheckState = CheckState.Unchecked
        m_From_DateTimePicker.Enabled = False
        m_To_DateTimePicker.Enabled = False
        m_FilterEmailList.CheckState = CheckState.Indeterminate
        m_FilterActive.CheckState = CheckState.Checked
        m_FilterCreditAlert.CheckState = CheckState.Unchecked
        m_FilterNoSales.CheckState = CheckState.Unchecked
        m_FilterNoSales.Enabled = False
        m_Warehouse.Text = ""
        ' This fires CheckedChanged, which does nothing yet because vp_InputHasChg is False;
        ' setting index 0 below sets vp_FormLetterNo to "01".
        m_RadioBilling.Checked = True
        m_FormLetterComBoBox.SelectedIndex = 0

        'Set the form header
        If Main.f_IsThisCharPresent(("ALF"), vp_ReportType) Then
            FormHeader.Text = ("Customer Accounts Listing")
            ' The labels and form-letter titles overwrite the listing title set just above.
            If vp_ReportType = "L" Then
                FormHeader.Text = ("Print Address Labels")
            End If
            If vp_ReportType = "F" Then
                FormHeader.Text = ("Print Form Letters")
            End If
        End If

        ' Blanking the captions hides the label-size and form-letter text on the other report
        ' types.
        If vp_ReportType <> "L" Then
            m_LabelSize1.Text = ""
            m_LabelSize2.Text = ""
        End If
        If vp_ReportType <> "F" Then
            m_FormLetterHeader.Text = ""
        End If

        'Clear message line
        m_Working.Text = ""
        'SetOptions
        SetOptions()
        'Set has changed to true, so Options will execute the SetOptions process
        vp_InputHasChg = True
    End Sub
    ''' <summary>
    ''' Does its work only when the caller has dropped vp_InputHasChg, so the text it clears cannot
    ''' arm a lookup through AnyLookUpChange.
    ''' </summary>
    Private Sub SetOptions()
        'Set the options available depending on what was selected
        If vp_InputHasChg = False Then
            ' Billing reports do not use territory, route or tax code, so those boxes are emptied
            ' and locked; ship-to reports instead lock and uncheck credit alert and no sales.
            If m_RadioBilling.Checked Then
                m_DateHeader.Text = "Date account was created..."
                m_Territory.Text = ""
                m_Route.Text = ""
                m_TaxCode.Text = ""
                m_Territory.Enabled = False
                m_Route.Enabled = False
                m_TaxCode.Enabled = False
                m_FilterCreditAlert.Enabled = True
                m_FilterNoSales.Enabled = True
            End If

            If m_RadioSrv.Checked Then
                m_DateHeader.Text = "Date account was created..."
                m_FilterNoSales.CheckState = CheckState.Unchecked
                m_FilterNoSales.Enabled = False
                m_FilterCreditAlert.Enabled = False
                m_FilterCreditAlert.CheckState = CheckState.Unchecked
                m_Territory.Enabled = True
                m_Route.Enabled = True
                m_TaxCode.Enabled = True
            End If

            ' Keeps the letter within its account table: billing uses indexes 0-3 and ship-to 4-7.
            ' Changing the index re-enters the SelectedIndexChanged handler, which updates
            ' vp_FormLetterNo.
            If m_RadioBilling.Checked And m_FormLetterComBoBox.SelectedIndex > 3 Then
                m_FormLetterComBoBox.SelectedIndex = 0
            End If
            If m_RadioSrv.Checked And m_FormLetterComBoBox.SelectedIndex < 4 Then
                m_FormLetterComBoBox.SelectedIndex = 4
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hides the bound helper box and the warehouse box at display time. The letter combo shows
    ''' only for form letters.
    ''' </summary>
    Private Sub Form_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        C_lstcldateTextBox.Visible = False
        m_Warehouse.Visible = False
        If vp_ReportType <> "F" Then
            m_FormLetterComBoBox.Visible = False
        End If
    End Sub
    Private Sub AnyLookUpChange(sender As Object, e As System.EventArgs) Handles m_Territory.TextChanged, m_Route.TextChanged, m_TaxCode.TextChanged
        If vp_InputHasChg = False Then
            Return
        Else
            ' Each of the three handled boxes matches one of these prefixes, so any edit made
            ' after Load arms the lookup.
            Dim cControlChangedName As String = DirectCast(sender, TextBox).Name
            If cControlChangedName.StartsWith("m_Territory") Then vp_ValidateEntry = True
            If cControlChangedName.StartsWith("m_Route") Then vp_ValidateEntry = True
            If cControlChangedName.StartsWith("m_TechCode") Then vp_ValidateEntry = True
            If cControlChangedName.StartsWith("m_CntyCode") Then vp_ValidateEntry = True
            If cControlChangedName.StartsWith("m_TaxCode") Then vp_ValidateEntry = True
        End If
    End Sub

    ''' <summary>
    ''' Sends non-blank text in slot 5, opens the route lookup modally and writes back whatever it
    ''' returns in slot 5.
    ''' </summary>
    Private Sub AnyRouteLookUp(sender As Object, e As System.EventArgs) Handles m_Route.Validated
        If vp_ValidateEntry Then
            Dim cLookUpRoute As String = m_Route.Text()
            If ValidationUtilities.f_IsStringEmpty(cLookUpRoute) = False Then
                Main.p_PassValuesC(5, cLookUpRoute)
                Dim cPassType As String = "Route"
                Using LookUp2Sel As New LookUp2Sel
                    LookUp2Sel.ReceiveVars(cPassType)
                    LookUp2Sel.TopLevel = True
                    LookUp2Sel.ShowDialog()
                End Using
                ' Writing the result back fires TextChanged and raises vp_ValidateEntry again. The
                ' reset that follows clears it; if the reset came first, the next Validated event
                ' of any lookup box would open a dialog.
                m_Route.Text() = Main.f_ReturnValuesC(5, 1)
            End If
            ' Cleared even when the box is blank, so emptying a box ends the pending lookup.
            vp_ValidateEntry = False
        End If
    End Sub
    ''' <summary>
    ''' Same exchange as the route lookup, with "Territory" as the lookup type.
    ''' </summary>
    Private Sub m_Territory_Validated(sender As System.Object, e As System.EventArgs) Handles m_Territory.Validated
        If vp_ValidateEntry Then
            Dim cLookUpTerritory As String = m_Territory.Text()
            If ValidationUtilities.f_IsStringEmpty(cLookUpTerritory) = False Then
                Main.p_PassValuesC(5, cLookUpTerritory)
                Dim cPassType As String = "Territory"
                Using LookUp2Sel As New LookUp2Sel
                    LookUp2Sel.ReceiveVars(cPassType)
                    LookUp2Sel.TopLevel = True
                    LookUp2Sel.ShowDialog()
                End Using
                m_Territory.Text() = Main.f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
        End If
    End Sub
    ''' <summary>
    ''' Same exchange, but through the LookUpTaxCode dialog.
    ''' </summary>
    Private Sub m_TaxCode_Validated(sender As Object, e As System.EventArgs) Handles m_TaxCode.Validated
        If vp_ValidateEntry Then
            'Check for a change
            'Check for zero length string
            If ValidationUtilities.f_IsStringEmpty(m_TaxCode.Text) = False Then
                Dim cPassTaxCode As String = m_TaxCode.Text
                Main.p_PassValuesC(5, cPassTaxCode)
                Dim cPassType As String = "Tax Code"
                Using LookUpTaxCode As New LookUpTaxCode
                    LookUpTaxCode.ReceiveVars(cPassType)
                    LookUpTaxCode.TopLevel = True
                    LookUpTaxCode.ShowDialog()
                End Using
                m_TaxCode.Text() = Main.f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
        End If
    End Sub

    ''' <summary>
    ''' The date pickers can be edited only while the box is checked. Build still passes both dates
    ''' either way, and the third filter character tells the report whether to use them.
    ''' </summary>
    Private Sub m_FilterTimeFrame_Click(sender As Object, e As System.EventArgs) Handles m_FilterTimeFrame.Click
        If m_FilterTimeFrame.CheckState = CheckState.Checked Then
            m_From_DateTimePicker.Enabled = True
            m_To_DateTimePicker.Enabled = True
        Else
            m_From_DateTimePicker.Enabled = False
            m_To_DateTimePicker.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Both radio buttons sit in GroupBox1, so this one handler fires on a switch in either
    ''' direction. The flag is dropped so that SetOptions runs and the text it clears arms no
    ''' lookup.
    ''' </summary>
    Private Sub m_RadioBilling_CheckedChanged(sender As Object, e As System.EventArgs) Handles m_RadioBilling.CheckedChanged
        If vp_InputHasChg = True Then
            vp_InputHasChg = False
            SetOptions()
            vp_InputHasChg = True
        End If
    End Sub

    Private Sub m_FormLetterComBoBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles m_FormLetterComBoBox.SelectedIndexChanged
        Select Case m_FormLetterComBoBox.SelectedIndex
            Case 0
                vp_FormLetterNo = "01"
            Case 1
                vp_FormLetterNo = "02"
            Case 2
                vp_FormLetterNo = "03"
            Case 3
                vp_FormLetterNo = "04"
            Case 4
                vp_FormLetterNo = "05"
            Case 5
                vp_FormLetterNo = "06"
            Case 6
                vp_FormLetterNo = "07"
            Case 7
                vp_FormLetterNo = "08"
        End Select

        ' Example: with ship-to selected the user picks index 1, so the letter number becomes
        ' "02". The index is then forced to 4, and the re-entered handler sets "05".
        If m_RadioBilling.Checked And m_FormLetterComBoBox.SelectedIndex > 3 Then
            m_FormLetterComBoBox.SelectedIndex = 0
        End If
        If m_RadioSrv.Checked And m_FormLetterComBoBox.SelectedIndex < 4 Then
            m_FormLetterComBoBox.SelectedIndex = 4
        End If
    End Sub
    ''' <summary>
    ''' Builds the parameters and blocks in the PrintCustomer dialog until it closes.
    ''' </summary>
    Private Sub AnyPrintCmd_Click(sender As Object, e As System.EventArgs) Handles CmdBuild.Click
        Dim cCallingControl As String = DirectCast(sender, Button).Name
        m_Working.Text = "Loading " + Trim(FormHeader.Text) + "..."
        ' Refresh paints the message now; without it the label would not redraw before the modal
        ' dialog takes over.
        m_Working.Refresh()
        Dim cFilterString As String = ""
        Dim cPassTerritory As String = Trim(m_Territory.Text)
        Dim cPassWarehouse As String = Trim(m_Warehouse.Text)
        Dim cPassRoute As String = Trim(m_Route.Text)
        Dim cPassCategory As String = Trim(m_Class.Text)

        ' m_Warehouse is cleared in Load and is read-only, so this always gives "000".
        If ValidationUtilities.f_IsStringEmpty(cPassWarehouse) Then
            cPassWarehouse = "000"
        End If

        If ValidationUtilities.f_IsStringEmpty(cPassTerritory) Then
            cPassTerritory = "000"
        End If

        If ValidationUtilities.f_IsStringEmpty(cPassRoute) Then
            cPassRoute = "00000"
        End If

        ' A blank class becomes "ZZ", unlike the zero placeholders used for the other fields.
        If ValidationUtilities.f_IsStringEmpty(cPassCategory) Then
            cPassCategory = "ZZ"
        End If

        'Pass the Printing company (maybe use later for multiple printing)
        Main.p_PassValuesC(21, "000")
        'Pass the Branch ID 
        Dim cPassBranch As String = "000"
        ' Branch and audit are always "000" here.
        Dim cPassAudit As String = "000"
        'Pass the Sales Tax code
        Main.p_PassValuesC(23, Trim(m_TaxCode.Text))
        ' A blank tax code overwrites slot 23 with "000".
        If ValidationUtilities.f_IsStringEmpty(m_TaxCode.Text) Then
            Main.p_PassValuesC(23, "000")
        End If
        'Pass the From and To date
        Dim dPassFromDate As Date = m_From_DateTimePicker.Value
        ' The dates are taken even when the time frame is off.
        Dim dPassToDate As Date = m_To_DateTimePicker.Value
        'Pass the Form letter type
        Main.p_PassValuesC(9, Trim(vp_FormLetterNo))

        'Pass filter string
        If Main.f_IsThisCharPresent("ALF", vp_ReportType) Then
            If m_FilterActive.CheckState = CheckState.Checked Then
                cFilterString += "Y"
            End If
            If m_FilterActive.CheckState = CheckState.Unchecked Then
                cFilterString += "N"
            End If
            If m_FilterActive.CheckState = CheckState.Indeterminate Then
                cFilterString += "B"
            End If
            If m_FilterMailing.CheckState = CheckState.Checked Then
                cFilterString += "Y"
            End If
            If m_FilterMailing.CheckState = CheckState.Unchecked Then
                cFilterString += "N"
            End If
            If m_FilterMailing.CheckState = CheckState.Indeterminate Then
                cFilterString += "B"
            End If
            If m_FilterTimeFrame.CheckState = CheckState.Checked Then
                cFilterString += "Y"
            Else
                cFilterString += "N"
            End If

            If m_RadioBilling.Checked = True Then
                cFilterString += "B"
            Else
                cFilterString += "S"
            End If

            If m_FilterEmailList.CheckState = CheckState.Checked Then
                cFilterString += "Y"
            End If
            If m_FilterEmailList.CheckState = CheckState.Unchecked Then
                cFilterString += "N"
            End If
            If m_FilterEmailList.CheckState = CheckState.Indeterminate Then
                cFilterString += "B"
            End If

            If m_FilterCreditAlert.CheckState = CheckState.Checked Then
                cFilterString += "Y"
            Else
                cFilterString += "N"
            End If

            If m_FilterNoSales.CheckState = CheckState.Checked Then
                cFilterString += "Y"
            Else
                cFilterString += "N"
            End If
        End If

        'Trim string for processing
        cFilterString = Trim(cFilterString)

        'Printing printing routines - PrintCustomer form
        Using PrintCustomer As New PrintCustomer
            ' The dates and the placeholder-filled codes go straight to PrintCustomer, while tax
            ' code, form letter and printing company travel through Main's numbered slots.
            PrintCustomer.ReceiveVars(vp_ReportType, cPassAudit, cFilterString, cPassTerritory, dPassFromDate,
                                      dPassToDate, cPassRoute, cPassWarehouse, cPassCategory, cPassBranch)
            PrintCustomer.TopLevel = True
            PrintCustomer.ShowDialog()
        End Using
        'Now set message back to nothing
        m_Working.Text = ""
    End Sub

End Class
