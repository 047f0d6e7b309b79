''' <summary>
''' Collects the options for one inventory report and opens PrintInventory with them. The caller
''' passes a report-type string through ReceiveVars before the form loads; Load fills the lookup
''' tables, sets default filters and, for each report letter found in that string, sets the header
''' and disables the controls that report does not use. Build turns the filter checkboxes into a
''' positional letter string and replaces blank fields with fixed values. It stores months,
''' location, type II and year in numbered p_PassValuesC slots and shows PrintInventory modally. The
''' vendor and catalog boxes open lookup dialogs when the user leaves them, but only after their
''' text has changed, which vp_ValidateEntry tracks.
''' </summary>
Public Class RptInventory
    ''' <summary>
    ''' Each report letter is tested on its own in Load, so a string holding several letters applies
    ''' every matching branch in order, and the last matching header wins.
    ''' </summary>
    Dim vp_ReportType As String = ""
    ''' <summary>
    ''' Any_TextChanged sets this and Any_Leave clears it, so a lookup runs at most once per
    ''' edit.
    ''' </summary>
    Dim vp_ValidateEntry As Boolean = False
    ''' <summary>
    ''' This must be called before the form is shown, because Load reads vp_ReportType.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String)
        vp_ReportType = cReportType
    End Sub
    Private Sub RptWork_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' SelOptions must be filled before SelectedIndex is set to 0 below; the combo is bound
        ' through a filtered source, so at least one row must pass that filter.
        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        Me.GLsystemBindingSource.Position = Me.GLsystemBindingSource.Find("c_keyid", "001")
        ' This loads the warehouse row for system "001", which feeds the bound close-date box.
        Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, "001")

        ' Both pickers display only the month name. The To picker is disabled and later hidden, so
        ' the end date passed to the report is always the time the form loaded.
        ' Set through Value: Mono parses Text with the picker's "MMMM" custom format only.
        m_From_DateTimePicker.Value = Date.Now()
        m_To_DateTimePicker.Value = Date.Now()
        m_FilterStock.CheckState = CheckState.Checked
        m_FilterDiscontinued.CheckState = CheckState.Checked
        m_FilterActive.CheckState = CheckState.Checked
        m_FilterWebsite.CheckState = CheckState.Indeterminate
        m_FilterZero.CheckState = CheckState.Unchecked
        m_typeComboBox.SelectedIndex = 0
        m_typeComboBox.Enabled = False
        m_RadioSortCatalog.Checked = True
        m_FilterTimeOn.CheckState = CheckState.Checked
        m_To_DateTimePicker.Enabled = False
        m_LastXmonths.Text = "6"
        m_Working.Text = ""
        m_VendNo.Text = ""
        ' The default warehouse is the first three characters of v_CompNo, which matches the box's
        ' MaxLength of 3.
        m_Warehouse.Text = Mid(v_CompNo, 1, 3)
        GroupBoxYear.Enabled = False
        m_RadioYear1.Checked = True
        ' Only the usage and sales reports enable the year choice; the other reports still pass
        ' year "C", the default.
        If f_IsThisCharPresent("U", vp_ReportType) Then
            FormHeader.Text = "Inventory Usage Report"
            GroupBoxYear.Enabled = True
        End If
        If f_IsThisCharPresent("V", vp_ReportType) Then
            FormHeader.Text = "Inventory Value Report"
        End If
        If f_IsThisCharPresent("S", vp_ReportType) Then
            FormHeader.Text = "Inventory Sales Report"
            GroupBoxYear.Enabled = True
        End If
        If f_IsThisCharPresent("R", vp_ReportType) Then
            FormHeader.Text = "Inventory ReOrder Point Report"
        End If
        ' Once m_FilterTimeOn is disabled, its Click handler cannot run, so the period controls
        ' stay off for this report.
        If f_IsThisCharPresent("P", vp_ReportType) Then
            FormHeader.Text = "Inventory Price List Report"
            m_FilterTimeOn.CheckState = CheckState.Unchecked
            m_FilterTimeOn.Enabled = False
            m_From_DateTimePicker.Enabled = False
            m_LastXmonths.Enabled = False
            m_FilterZero.Enabled = False
        End If
        If f_IsThisCharPresent("C", vp_ReportType) Then
            FormHeader.Text = "Inventory Count Sheets"
            m_FilterTimeOn.CheckState = CheckState.Unchecked
            m_FilterTimeOn.Enabled = False
            m_From_DateTimePicker.Enabled = False
            m_LastXmonths.Enabled = False
            m_FilterZero.Enabled = False
        End If
        ' The labels report also fixes the sort order. Every other report blanks the label-size
        ' note, so it shows only here.
        If f_IsThisCharPresent("L", vp_ReportType) Then
            FormHeader.Text = "Inventory Item Labels"
            m_FilterTimeOn.CheckState = CheckState.Unchecked
            m_FilterTimeOn.Enabled = False
            m_From_DateTimePicker.Enabled = False
            m_LastXmonths.Enabled = False
            m_FilterZero.Enabled = False
            m_RadioSortCatalog.Enabled = False
            m_RadioSortVendor.Enabled = False
        Else
            m_ItemLabHeader.Text = ""
        End If

    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' These controls keep their values and bindings but are hidden after the form appears.
        C_lstcldateTextBox.Visible = False
        m_To_DateTimePicker.Visible = False

    End Sub

    Private Sub AnyPrintCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBuild.Click
        Dim btn As Button = DirectCast(sender, Button)
        Dim ButtonName = btn.Name
        ' Refresh repaints the label now, because the work that follows runs on the UI thread and
        ' blocks painting until the print dialog closes.
        m_Working.Text = "Loading " + Trim(FormHeader.Text) + "..."
        m_Working.Refresh()

        Dim vp_SortOrder As String = "Catalog"
        If m_RadioSortVendor.Checked = True Then
            vp_SortOrder = "Vendor"
        End If
        Dim vp_Filter As String = ""
        'Vendor
        Dim vp_VendNo As String = Trim(m_VendNo.Text)
        ' warehouse
        Dim vp_Warehouse As String = Trim(m_Warehouse.Text)
        ' Blank entries become fixed values: warehouse "000", vendor "000000", and "ZZZ" for each
        ' catalog part. A vendor entry keeps only its first six characters.
        If f_IsStringEmpty(vp_Warehouse) = True Then
            vp_Warehouse = "000"
        End If
        If f_IsStringEmpty(vp_VendNo) = True Then
            vp_VendNo = "000000"
        Else
            vp_VendNo = Mid(vp_VendNo, 1, 6)
        End If
        ' Catalog 
        Dim vp_sCatalog As String = Trim(m_Catalog1.Text)
        If f_IsStringEmpty(vp_sCatalog) = True Then
            vp_sCatalog = "ZZZ"
        End If
        Dim vp_eCatalog As String = Trim(m_Catalog2.Text)
        If f_IsStringEmpty(vp_eCatalog) = True Then
            vp_eCatalog = "ZZZ"
        End If
        Dim vp_StartDate As Date = m_From_DateTimePicker.Value
        Dim vp_EndDate As Date = m_To_DateTimePicker.Value

        ' vp_Filter is read by position: 1 time frame (Y/N), 2 active, 3 website, 4 stock, 5
        ' discontinued (each Y/N/B), 6 type filter (Y/N), 7 zero items (Y/N). With the defaults
        ' the string is "YYBYYNN"; for the price list it is "NYBYYNN". Adding or reordering a flag
        ' shifts every later position.
        If m_FilterTimeOn.CheckState = CheckState.Checked Then
            vp_Filter = vp_Filter + "Y"
        Else
            vp_Filter = vp_Filter + "N"
        End If
        If m_FilterActive.CheckState = CheckState.Checked Then
            vp_Filter = vp_Filter + "Y"
        End If
        If m_FilterActive.CheckState = CheckState.Unchecked Then
            vp_Filter = vp_Filter + "N"
        End If
        If m_FilterActive.CheckState = CheckState.Indeterminate Then
            vp_Filter = vp_Filter + "B"
        End If
        If m_FilterWebsite.CheckState = CheckState.Checked Then
            vp_Filter = vp_Filter + "Y"
        End If
        If m_FilterWebsite.CheckState = CheckState.Unchecked Then
            vp_Filter = vp_Filter + "N"
        End If
        If m_FilterWebsite.CheckState = CheckState.Indeterminate Then
            vp_Filter = vp_Filter + "B"
        End If
        If m_FilterStock.CheckState = CheckState.Checked Then
            vp_Filter = vp_Filter + "Y"
        End If
        If m_FilterStock.CheckState = CheckState.Unchecked Then
            vp_Filter = vp_Filter + "N"
        End If
        If m_FilterStock.CheckState = CheckState.Indeterminate Then
            vp_Filter = vp_Filter + "B"
        End If
        If m_FilterDiscontinued.CheckState = CheckState.Checked Then
            vp_Filter = vp_Filter + "Y"
        End If
        If m_FilterDiscontinued.CheckState = CheckState.Unchecked Then
            vp_Filter = vp_Filter + "N"
        End If
        If m_FilterDiscontinued.CheckState = CheckState.Indeterminate Then
            vp_Filter = vp_Filter + "B"
        End If
        If m_FilterType.CheckState = CheckState.Checked Then
            vp_Filter = vp_Filter + "Y"
        Else
            vp_Filter = vp_Filter + "N"
        End If
        If m_FilterZero.CheckState = CheckState.Checked Then
            vp_Filter = vp_Filter + "Y"
        Else
            vp_Filter = vp_Filter + "N"
        End If
        vp_Filter = Trim(vp_Filter)
        ' The combo text is always passed; position 6 of vp_Filter says whether the report should
        ' use it.
        Dim vp_cType As String = Trim(m_typeComboBox.Text)
        ' Slot 11 is also used by the lookups in Any_Leave, so it is overwritten here with the
        ' location when the report is built.
        p_PassValuesC(10, m_LastXmonths.Text)
        p_PassValuesC(11, m_Location.Text)
        p_PassValuesC(12, m_Type2.Text)
        ' One radio is always checked because Load checks Year1, so slot 21 always gets "C", "L"
        ' or "P", even when the group is disabled.
        If m_RadioYear1.Checked = True Then
            p_PassValuesC(21, "C")
        End If
        If m_RadioYear2.Checked = True Then
            p_PassValuesC(21, "L")
        End If
        If m_RadioYear3.Checked = True Then
            p_PassValuesC(21, "P")
        End If
        ' Using disposes the print form after its modal dialog closes; only then is the working
        ' label cleared.
        Using frm As New PrintInventory
            frm.ReceiveVars(vp_ReportType, vp_SortOrder, vp_Filter, vp_VendNo,
                                vp_StartDate, vp_EndDate, vp_sCatalog, vp_Warehouse, vp_cType, vp_eCatalog)
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        m_Working.Text = ""
    End Sub
    ''' <summary>
    ''' This handles Click rather than CheckedChanged, so setting the check state in code does not
    ''' toggle the combo.
    ''' </summary>
    Private Sub m_FilterType_Click(sender As Object, e As EventArgs) Handles m_FilterType.Click
        If m_FilterType.CheckState = CheckState.Checked Then
            m_typeComboBox.Enabled = True
        Else
            m_typeComboBox.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Only the From picker and month count are toggled; the To picker stays disabled.
    ''' </summary>
    Private Sub m_FilterTimeOn_Click(sender As Object, e As EventArgs) Handles m_FilterTimeOn.Click
        If m_FilterTimeOn.CheckState = CheckState.Checked Then
            m_From_DateTimePicker.Enabled = True
            m_LastXmonths.Enabled = True
        Else
            m_From_DateTimePicker.Enabled = False
            m_LastXmonths.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Leaving the vendor or first catalog box after an edit looks up the text typed there.
    ''' </summary>
    Private Sub Any_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_VendNo.Leave, _
         m_Catalog1.Leave
        Dim tb As TextBox = DirectCast(sender, TextBox)
        Dim ThisControlName = tb.Name
        If vp_ValidateEntry = True Then
            Dim cTest As String = ""
            '  GetVendor
            If ThisControlName.StartsWith("m_VendNo") Then
                ' The box is cleared before the lookup, so if the lookup returns nothing it stays
                ' blank, which means all vendors. The typed text goes to the lookup in slot 11.
                cTest = Mid(m_VendNo.Text, 1, 6)
                m_VendNo.Text = ""
                If f_IsStringEmpty(cTest) = False Then
                    p_PassValuesC(11, (cTest))
                    Dim vp_SortOrder As String = "Vendor"
                    Dim frm As New LookUpVendor
                    frm.ReceiveVars(vp_SortOrder)
                    If (frm.Modal = False) Then
                        frm.TopLevel = True
                    End If
                    frm.ShowDialog()
                    frm.Dispose()
                    If f_IsStringEmpty(f_ReturnValuesC(11, 1)) = False Then
                        ' A chosen vendor is shown as "code,name" from slots 11 and 12.
                        m_VendNo.Text = Trim(f_ReturnValuesC(11, 1)) + "," + Trim(f_ReturnValuesC(12, 1))
                    End If
                End If
            End If
            'enter catalog 1
            If ThisControlName.StartsWith("m_Catalog1") Then
                If f_IsStringEmpty(Me.m_Catalog1.Text) = False Then
                    cTest = (m_Catalog1.Text)
                    p_PassValuesC(11, cTest)
                    ' Brackets are needed because ctype is a Visual Basic keyword.
                    Dim [ctype] As String = "SubCatalog"

                    Dim frm As New LookUpCatalog
                    frm.ReceiveVars([ctype])
                    If (frm.Modal = False) Then
                        frm.TopLevel = True
                    End If
                    frm.ShowDialog()
                    frm.Dispose()
                    'the lookup returns the main and the sub catalog together
                    m_Catalog1.Text = Mid(f_ReturnValuesC(11, 1), 1, 3)
                    m_Catalog2.Text = Mid(f_ReturnValuesC(11, 1), 4, 3)

                    If f_IsStringEmpty(m_Catalog1.Text) = False Then
                        m_catname1.Text = f_ReturnValuesC(12, 1)
                        m_catname2.Text = f_ReturnValuesC(13, 1)
                    Else
                        m_Catalog1.Focus()
                    End If
                End If
            End If
            ' This reset must come last: setting m_VendNo or m_Catalog1 above fires TextChanged,
            ' which sets the flag again.
            vp_ValidateEntry = False
        End If
    End Sub
    ''' <summary>
    ''' Text changes made in code also set the flag, not just typing.
    ''' </summary>
    Private Sub Any_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_VendNo.TextChanged, m_Catalog1.TextChanged
        Dim tb As TextBox = DirectCast(sender, TextBox)
        Dim ThisControlName = tb.Name
        If ThisControlName.StartsWith("m_VendNo") Then
            vp_ValidateEntry = True
        End If
        If ThisControlName.StartsWith("m_Catalog1") Then
            vp_ValidateEntry = True
        End If
    End Sub

    Private Sub m_LastXmonths_Leave(sender As Object, e As EventArgs) Handles m_LastXmonths.Leave
        ' The same message text in v_Msg serves both range checks below.
        v_Msg = "Last X Months must be a value greater than 0 but less than 24..."
        If (f_IsLessThanOneInt(m_LastXmonths.Text)) Then
            v_MsgIcon = 3
            p_GetOkOnly()
            m_LastXmonths.Focus()
        End If
        Dim iMonths As Int16 = 0
        ' TryParse leaves 0 when the text is not a number. MaxLength 2 limits entries to 99, so
        ' "30" triggers the message while "24" passes.
        Int16.TryParse(m_LastXmonths.Text, iMonths)
        If iMonths > 24 Then
            v_MsgIcon = 3
            p_GetOkOnly()
            m_LastXmonths.Focus()
        End If

    End Sub

End Class
