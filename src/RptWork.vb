''' <summary>
''' Filter screen that ReceiveVars configures with a one-letter report type. Load enables and
''' presets the controls for that type, and the lookup handlers replace typed codes with the values
''' the lookup dialogs pick. The Build handler then fills the shared Main value slots and hands the
''' rest to PrintWork.
''' </summary>
Public Class RptWork

  ''' <summary>
  ''' One-letter report type set by ReceiveVars: M, D or E for open orders, S, I, T or C for sales
  ''' ledgers, U for the customer ledger and Y for sales by type. Load turns E into D.
  ''' </summary>
  Private vp_ReportType As String = ""
  ''' <summary>
  ''' Starts False and is set True only at the end of Load, so TextChanged events raised before then
  ''' never arm a lookup.
  ''' </summary>
  Private vp_InputHasChg As Boolean = False
  ''' <summary>
  ''' One flag shared by the territory, salesman, route and tax code boxes. TextChanged sets it, and
  ''' the Validated handler of whichever box loses focus clears it, so a lookup opens only after an
  ''' edit.
  ''' </summary>
  Private vp_ValidateEntry As Boolean = False

  ''' <summary>
  ''' Must be called before the form is shown, because Load reads vp_ReportType to lay the form out.
  ''' The argument is only read, never written back.
  ''' </summary>
  Public Sub ReceiveVars(ByRef cReportType As String)
    vp_ReportType = cReportType
  End Sub

  ''' <summary>
  ''' Fills the Warehouse table for system id "001". This gives the bound C_lstcldateTextBox its
  ''' c_lstcldate text, which the ledger branch below copies into the From date.
  ''' </summary>
  Private Sub RptWork_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, "001")

    ' Default range runs from 365 days before now up to now. The U and Y reports keep it. The SITC
    ' branch replaces the start.
    ' Set through Value: Mono parses a picker's Text with its display format only.
    m_From_DateTimePicker.Value = Date.Now.AddDays(-365)

    m_To_DateTimePicker.Value = Date.Now

    m_FilterBack.CheckState = CheckState.Checked
    m_FilterQuote.CheckState = CheckState.Checked
    m_FilterReturns.CheckState = CheckState.Checked
    m_FilterWork.CheckState = CheckState.Checked
    m_FilterConFrm.CheckState = CheckState.Checked
    m_FilterSales.CheckState = CheckState.Checked

    m_PaidInFullCheckBox.CheckState = CheckState.Unchecked
    m_PaidInFullCheckBox.Enabled = False

    m_CostMarginCheckBox.CheckState = CheckState.Unchecked
    m_CostMarginCheckBox.Enabled = False

    m_ByVendorsCheckBox.CheckState = CheckState.Unchecked
    m_ByVendorsCheckBox.Enabled = False
    m_CustNo.Enabled = False
    m_Catalog.Enabled = False
    m_VendNo.Enabled = False

    m_RadioSlsByCatalog.Checked = True
    m_RadioSlsByCatalog.Enabled = False
    m_RadioSlsByItem.Enabled = False

    ' Warehouse defaults to the first three characters of v_CompNo, which matches the box's
    ' MaxLength of 3.
    m_Warehouse.Text = Mid(v_CompNo, 1, 3)

    ' Open-order group. The inner checks compare vp_ReportType to M, D and E exactly. Sales is
    ' never an open-order type here, so it is cleared and locked.
    If Main.f_IsThisCharPresent("MDE", vp_ReportType) Then
      If vp_ReportType = "M" Then
        FormHeader.Text = "Open Orders (Master)"
      End If
      If vp_ReportType = "D" Then
        FormHeader.Text = "Open Orders (Items)"
      End If

      m_FilterSales.CheckState = CheckState.Unchecked
      m_FilterSales.Enabled = False

      m_ByVendorsCheckBox.Enabled = True

      ' Slot 28 is cleared for M and D so a "Corner" value left by an earlier E run does not carry
      ' over. The E branch then overwrites it.
      Main.p_PassValuesC(28, "")

      If vp_ReportType = "E" Then
        FormHeader.Text = "Open Corner Samples"
        Main.p_PassValuesC(28, "Corner")
        ' E prints as a D report. The header stays "Open Corner Samples", and the Build handler's
        ' "MD" branch sees D. Only Work Orders is left checked, so by default the type string
        ' comes out as "W".
        vp_ReportType = "D"
        m_FilterBack.CheckState = CheckState.Unchecked
        m_FilterQuote.CheckState = CheckState.Unchecked
        m_FilterReturns.CheckState = CheckState.Unchecked
        m_FilterWork.CheckState = CheckState.Checked
        m_FilterConFrm.CheckState = CheckState.Unchecked

        m_ByVendorsCheckBox.Enabled = False

      End If
    End If

    ' Ledger group. The start date becomes the day after the stored c_lstcldate. The Value
    ' assignment (not Text: Mono parses Text only in its display format) must parse before AddDays(1) shifts the Value.
    If Main.f_IsThisCharPresent("SITC", vp_ReportType) Then
      'Restricted By TimeFrame
      m_From_DateTimePicker.Value = C_lstcldateTextBox.Text
      m_From_DateTimePicker.Value = m_From_DateTimePicker.Value.AddDays(1)

      FormHeader.Text = "Sales Ledger (Master)"

      If vp_ReportType = "I" Then
        FormHeader.Text = "Sales Ledger (Items)"
        m_CustNo.Enabled = True
      End If

      If vp_ReportType = "T" Then
        FormHeader.Text = "Sales Tax Ledger"
        m_CustNo.Enabled = True
      End If

      If vp_ReportType = "C" Then
        FormHeader.Text = "Calendar Sales"

      End If

      If Main.f_IsThisCharPresent("ST", vp_ReportType) Then
        m_PaidInFullCheckBox.Enabled = True
      End If

      If Main.f_IsThisCharPresent("S", vp_ReportType) Then
        m_CostMarginCheckBox.Enabled = True
        m_CustNo.Enabled = True
      End If

      ' Ledgers keep only Sales and Returns selectable. Since Confirmed is cleared and locked
      ' here, the Build handler's "C" test for these types never adds anything by default.
      m_FilterBack.CheckState = CheckState.Unchecked
      m_FilterQuote.CheckState = CheckState.Unchecked
      m_FilterWork.CheckState = CheckState.Unchecked
      m_FilterConFrm.CheckState = CheckState.Unchecked

      m_FilterBack.Enabled = False
      m_FilterQuote.Enabled = False
      m_FilterWork.Enabled = False
      m_FilterConFrm.Enabled = False
    End If

    ' Customer ledger. The tax code is locked because the Build handler reuses slot 23 for the
    ' customer number. Catalog, vendor and both subtotal radios become available.
    If Main.f_IsThisCharPresent("U", vp_ReportType) Then

      FormHeader.Text = "Customer Sales Ledger"

      'Restricted By TimeFrame
      m_FilterBack.CheckState = CheckState.Unchecked
      m_FilterQuote.CheckState = CheckState.Unchecked
      m_FilterWork.CheckState = CheckState.Unchecked
      m_FilterConFrm.CheckState = CheckState.Unchecked

      m_FilterBack.Enabled = False
      m_FilterQuote.Enabled = False
      m_FilterWork.Enabled = False
      m_FilterConFrm.Enabled = False

      m_TaxCode.Enabled = False

      m_CustNo.Enabled = True
      m_Catalog.Enabled = True
      m_VendNo.Enabled = True
      m_RadioSlsByCatalog.Enabled = True
      m_RadioSlsByItem.Enabled = True

    End If

    ' Same field set as U, except that the subtotal radios stay disabled, so slot 22 keeps the
    ' default "C" set by Load.
    If Main.f_IsThisCharPresent("Y", vp_ReportType) Then
      FormHeader.Text = "Sales By Type Sale"

      'Restricted By TimeFrame
      m_FilterBack.CheckState = CheckState.Unchecked
      m_FilterQuote.CheckState = CheckState.Unchecked
      m_FilterWork.CheckState = CheckState.Unchecked
      m_FilterConFrm.CheckState = CheckState.Unchecked

      m_FilterBack.Enabled = False
      m_FilterQuote.Enabled = False
      m_FilterWork.Enabled = False
      m_FilterConFrm.Enabled = False

      m_TaxCode.Enabled = False
      m_CustNo.Enabled = True
      m_Catalog.Enabled = True
      m_VendNo.Enabled = True

    End If

    ' The warehouse can be changed only when the company prefix is "001". Any other company is
    ' pinned to its own prefix.
    If Mid(v_CompNo, 1, 3) <> "001" Then
      m_Warehouse.Enabled = False
    End If

    ' Clears the label text shown at design time. Then it arms lookups now that every preset value
    ' is in place.
    m_Working.Text = ""
    vp_InputHasChg = True

  End Sub

  '   Setting The C_lstcldateTextBox As Hidden
  '
  Private Sub Form_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
    ' Load has already read this box's bound text by the time this runs. Hiding it only after the
    ' form is shown keeps it out of view without affecting that read.
    C_lstcldateTextBox.Visible = False
  End Sub

  '*****************************************************************
  '*** Any LookUp Change                                     *******
  '*****************************************************************
  Private Sub AnyLookUpChange(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles m_Territory.TextChanged,
                              m_Salesman.TextChanged, m_Route.TextChanged,
                              m_TaxCode.TextChanged
    ' Only the four handled boxes raise this event. Each one that matches a name prefix arms the
    ' shared validation flag.
    If vp_InputHasChg Then
      Dim vl_TextBoxName As String = CType(sender, TextBox).Name
      '-     Validate Three Char ID
      If vl_TextBoxName.StartsWith("m_Territory") Then
        vp_ValidateEntry = True
      End If
      If vl_TextBoxName.StartsWith("m_Salesman") Then
        vp_ValidateEntry = True
      End If
      If vl_TextBoxName.StartsWith("m_Route") Then
        vp_ValidateEntry = True
      End If
      If vl_TextBoxName.StartsWith("m_TechCode") Then
        vp_ValidateEntry = True
      End If
      If vl_TextBoxName.StartsWith("m_CntyCode") Then
        vp_ValidateEntry = True
      End If
      If vl_TextBoxName.StartsWith("m_TaxCode") Then
        vp_ValidateEntry = True
      End If
    End If
  End Sub


  '*************************************************************
  '*** Look-Up Routes                                        ***
  '*************************************************************
  Private Sub AnyRouteLookUp(sender As Object, e As EventArgs) Handles m_Route.Validated
    ' Route lookup. The typed code goes into slot 5, LookUp2Sel runs modally with the "Route"
    ' code, and the box takes whatever the dialog leaves in slot {5, 1}.
    If vp_ValidateEntry Then
      Dim vl_DestinationString As String
      vl_DestinationString = m_Route.Text
      If Not ValidationUtilities.f_IsStringEmpty(vl_DestinationString) Then
        Main.p_PassValuesC(5, vl_DestinationString)
        Dim cCode As String = "Route"
        Using LookUpForm As New LookUp2Sel
          LookUpForm.ReceiveVars(cCode)
          LookUpForm.TopLevel = True
          LookUpForm.ShowDialog()
        End Using
        ' Writing the result back raises TextChanged, which re-arms vp_ValidateEntry. The reset on
        ' the next line must come after this write, or the next focus change would reopen the
        ' lookup.
        m_Route.Text = Main.f_ReturnValuesC(5, 1)
      End If
      ' Also runs when the box is blank. Clearing a code therefore leaves it blank with no lookup,
      ' which the Build handler later turns into the all-zero placeholder.
      vp_ValidateEntry = False
    End If
  End Sub

  '*************************************************************
  '*** Look-Up Territory                                     ***
  '*************************************************************
  Private Sub m_Territory_Validated(sender As Object, e As EventArgs) Handles m_Territory.Validated
    ' Same slot-5 round trip as the route lookup, but with the "Territory" code.
    If vp_ValidateEntry Then
      Dim vl_DestinationString As String
      vl_DestinationString = m_Territory.Text
      If Not ValidationUtilities.f_IsStringEmpty(vl_DestinationString) Then
        Main.p_PassValuesC(5, vl_DestinationString)
        Dim cCode As String = "Territory"
        Using LookUpForm As New LookUp2Sel
          LookUpForm.ReceiveVars(cCode)
          LookUpForm.TopLevel = True
          LookUpForm.ShowDialog()
        End Using
        m_Territory.Text = Main.f_ReturnValuesC(5, 1)
      End If
      vp_ValidateEntry = False
    End If
  End Sub


  '*************************************************************
  '*** Look-Up Sales Tax Code                                ***
  '*************************************************************
  Private Sub m_TaxCode_Validated(sender As Object, e As EventArgs) Handles m_TaxCode.Validated
    ' Same pattern, but through the LookUpTaxCode dialog. The result in slot {5, 1} replaces the
    ' typed code.
    If vp_ValidateEntry Then
      'Only Look-Up When Typing
      If Not ValidationUtilities.f_IsStringEmpty(m_TaxCode.Text) Then
        Dim vl_DestinationString As String
        vl_DestinationString = m_TaxCode.Text
        Main.p_PassValuesC(5, vl_DestinationString)
        Dim cCode As String = "Tax Code"
        Using LookUp1Form As New LookUpTaxCode
          LookUp1Form.ReceiveVars(cCode)
          LookUp1Form.TopLevel = True
          LookUp1Form.ShowDialog()
        End Using
        m_TaxCode.Text = Main.f_ReturnValuesC(5, 1)
      End If
      vp_ValidateEntry = False
    End If
  End Sub

  '*************************************************************
  '*** Look-Up Salesman                                      ***
  '*************************************************************
  Private Sub m_Salesman_Validated(sender As Object, e As EventArgs) Handles m_Salesman.Validated
    ' Same slot-5 round trip through LookUp2Sel with the "Salesman" code.
    If vp_ValidateEntry Then
      Dim vl_DestinationString As String
      vl_DestinationString = m_Salesman.Text
      If Not ValidationUtilities.f_IsStringEmpty(vl_DestinationString) Then
        Main.p_PassValuesC(5, vl_DestinationString)
        Dim cCode As String = "Salesman"
        Using LookUp2Form As New LookUp2Sel
          LookUp2Form.ReceiveVars(cCode)
          LookUp2Form.TopLevel = True
          LookUp2Form.ShowDialog()
        End Using
        m_Salesman.Text = Main.f_ReturnValuesC(5, 1)
      End If
      vp_ValidateEntry = False
    End If
  End Sub

  Private Sub AnyPrintCmd_Click(sender As Object, e As EventArgs) Handles CmdBuild.Click
    Dim vl_ButtonName As String = CType(sender, Button).Name

    ' Refresh paints the message at once, because the modal PrintWork dialog blocks the message
    ' loop until it closes.
    m_Working.Text = "Loading " & Trim(FormHeader.Text) & "..."
    m_Working.Refresh()

    Dim cSalesman As String = Trim(m_Salesman.Text)
    Dim cTrnTypes As String = ""

    Dim cTerr As String = Trim(m_Territory.Text)
    Dim cWhsCd As String = Trim(m_Warehouse.Text)
    Dim cRoute As String = Trim(m_Route.Text)
    ' Blank filters become zero-filled placeholders as wide as each box's MaxLength: warehouse,
    ' territory and salesman get "000", and route gets "00000".
    If ValidationUtilities.f_IsStringEmpty(cWhsCd) Then
      cWhsCd = "000"
    End If
    If ValidationUtilities.f_IsStringEmpty(cTerr) Then
      cTerr = "000"
    End If
    If ValidationUtilities.f_IsStringEmpty(cRoute) Then
      cRoute = "00000"
    End If
    If ValidationUtilities.f_IsStringEmpty(cSalesman) Then
      cSalesman = "000"
    End If

    Dim dFromDte As Date = m_From_DateTimePicker.Value
    Dim dToDate As Date = m_To_DateTimePicker.Value

    ' Each Y/N or code option first gets its default in a slot, and a checked control overwrites
    ' it. Slot 9 holds by-vendor, slot 22 holds C or I, slot 24 holds cost margin and slot 25
    ' holds paid-in-full.
    Main.p_PassValuesC(9, "N")
    If m_ByVendorsCheckBox.CheckState = CheckState.Checked Then
      Main.p_PassValuesC(9, "Y")
    End If

    Main.p_PassValuesC(22, "C")
    If m_RadioSlsByItem.Checked = True Then
      Main.p_PassValuesC(22, "I")
    End If

    ' Slot 23 holds the tax code, or "000" when the box is blank. For U and Y, slots 23 to 25 are
    ' overwritten further down with the customer, catalog and vendor.
    Main.p_PassValuesC(23, Trim(m_TaxCode.Text))
    If ValidationUtilities.f_IsStringEmpty(m_TaxCode.Text) Then
      Main.p_PassValuesC(23, "000")
    End If

    Main.p_PassValuesC(24, "N")
    If m_CostMarginCheckBox.CheckState = CheckState.Checked Then
      Main.p_PassValuesC(24, "Y")
    End If

    Main.p_PassValuesC(25, "N")
    If m_PaidInFullCheckBox.CheckState = CheckState.Checked Then
      Main.p_PassValuesC(25, "Y")
    End If

    ' Open-order types are always built in the order W, B, Q, R, C. With every box checked the
    ' string is "WBQRC", and with the corner-sample defaults it is "W".
    If Main.f_IsThisCharPresent("MD", vp_ReportType) Then
      'Filters
      If m_FilterWork.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "W"
      End If
      If m_FilterBack.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "B"
      End If
      If m_FilterQuote.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "Q"
      End If
      If m_FilterReturns.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "R"
      End If
      If m_FilterConFrm.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "C"
      End If
    End If

    ' Ledger types are built in the order C, S, R. With Load's defaults this gives "SR".
    If Main.f_IsThisCharPresent("SITC", vp_ReportType) Then
      'Filters
      If m_FilterConFrm.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "C"
      End If
      If m_FilterSales.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "S"
      End If
      If m_FilterReturns.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "R"
      End If

      If Main.f_IsThisCharPresent("SIT", vp_ReportType) Then
        Main.p_PassValuesC(29, Trim(m_CustNo.Text))
        If ValidationUtilities.f_IsStringEmpty(m_CustNo.Text) Then
          Main.p_PassValuesC(29, "000000")
        End If
      End If
    End If

    If Main.f_IsThisCharPresent("U", vp_ReportType) Then
      'Filters
      If m_FilterSales.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "S"
      End If
      If m_FilterReturns.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "R"
      End If

      ' A blank customer becomes "000000", a blank catalog becomes "ZZZ" and a blank vendor
      ' becomes "000000". These reuse slots 23, 24 and 25, replacing the tax code, cost margin and
      ' paid-in-full values set above.
      Main.p_PassValuesC(23, Trim(m_CustNo.Text))
      If ValidationUtilities.f_IsStringEmpty(m_CustNo.Text) Then
        Main.p_PassValuesC(23, "000000")
      End If

      Main.p_PassValuesC(24, Trim(m_Catalog.Text))
      If ValidationUtilities.f_IsStringEmpty(m_Catalog.Text) Then
        Main.p_PassValuesC(24, "ZZZ")
      End If

      Main.p_PassValuesC(25, Trim(m_VendNo.Text))
      If ValidationUtilities.f_IsStringEmpty(m_VendNo.Text) Then
        Main.p_PassValuesC(25, "000000")
      End If
    End If

    ' Same mapping as U. Slots 23 to 25 carry the customer, catalog and vendor rather than the tax
    ' and Y/N options.
    If Main.f_IsThisCharPresent("Y", vp_ReportType) Then
      'Filters
      If m_FilterSales.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "S"
      End If
      If m_FilterReturns.CheckState = CheckState.Checked Then
        cTrnTypes = cTrnTypes & "R"
      End If

      Main.p_PassValuesC(23, Trim(m_CustNo.Text))
      If ValidationUtilities.f_IsStringEmpty(m_CustNo.Text) Then
        Main.p_PassValuesC(23, "000000")
      End If

      Main.p_PassValuesC(24, Trim(m_Catalog.Text))
      If ValidationUtilities.f_IsStringEmpty(m_Catalog.Text) Then
        Main.p_PassValuesC(24, "ZZZ")
      End If

      Main.p_PassValuesC(25, Trim(m_VendNo.Text))
      If ValidationUtilities.f_IsStringEmpty(m_VendNo.Text) Then
        Main.p_PassValuesC(25, "000000")
      End If
    End If

    cTrnTypes = Trim(cTrnTypes)

    ' vp_ReportType is passed as it stands, so an E report reaches PrintWork as D. The status
    ' label is cleared only after the dialog closes.
    Using PrintForm As New PrintWork
      PrintForm.ReceiveVars(vp_ReportType, cSalesman, cTrnTypes,
                                  cTerr, dFromDte, dToDate, cRoute, cWhsCd)
      PrintForm.TopLevel = True
      PrintForm.ShowDialog()
    End Using

    m_Working.Text = ""

  End Sub

  Private Sub m_Catalog_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles m_Catalog.Validated
    ' The catalog lookup is not gated by vp_ValidateEntry. It opens each time focus leaves a
    ' non-blank box, even without an edit.
    If Not ValidationUtilities.f_IsStringEmpty(m_Catalog.Text) Then
      Dim vl_DestinationString As String
      Dim cCode As String
      vl_DestinationString = m_Catalog.Text
      ' The box is emptied before the lookup so nothing typed survives. The result is read back
      ' from slot {11, 1}, which LookUpCatalog shares through Main.
      m_Catalog.Text = ""
      Main.p_PassValuesC(11, vl_DestinationString)
      cCode = "SubCatalog"
      Using LookUp1Form As New LookUpCatalog
        LookUp1Form.ReceiveVars(cCode)
        LookUp1Form.TopLevel = True
        LookUp1Form.ShowDialog()
      End Using
      m_Catalog.Text = Trim(Main.f_ReturnValuesC(11, 1))
      ' Keeps the box within its MaxLength of 6. For example, an 8-character result keeps only its
      ' first 6 characters.
      If Len(m_Catalog.Text) > 6 Then
        m_Catalog.Text = Mid(Main.f_ReturnValuesC(11, 1), 1, 6)
      End If
    End If
  End Sub

  Private Sub m_VendNo_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles m_VendNo.Validated
    Dim vl_DestinationString = Trim(m_VendNo.Text)
    Dim cCode As String
    ' The box is cleared before the lookup and refilled only when slot {11, 1} comes back
    ' non-blank. A lookup that returns nothing therefore leaves the vendor filter blank.
    m_VendNo.Text = ""
    If Not ValidationUtilities.f_IsStringEmpty(vl_DestinationString) Then
      Main.p_PassValuesC(11, vl_DestinationString)
      cCode = "Vendor"
      Using LookUp1Form As New LookUpVendor
        LookUp1Form.ReceiveVars(cCode)
        LookUp1Form.TopLevel = True
        LookUp1Form.ShowDialog()
      End Using

      If Not ValidationUtilities.f_IsStringEmpty(Main.f_ReturnValuesC(11, 1)) Then
        m_VendNo.Text = Trim(Main.f_ReturnValuesC(11, 1))
      End If
    End If
  End Sub

End Class
