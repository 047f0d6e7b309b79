''' <summary>
''' Load and SubLoadHist run in a fixed order: the caller passes a vendor number through
''' ReceiveVars, Load fills the Vendor row and then that vendor's Inventory rows, and SubLoadHist
''' adds the twelve monthly amounts of each matching item into the current-year and last-year boxes
''' and then their totals.
''' </summary>
Public Class VendSales
    ''' <summary>
    ''' Vendor number used both as the Inventory query key's source and as the row filter in
    ''' SubLoadHist; it stays at its initial value unless ReceiveVars is called before the form
    ''' loads.
    ''' </summary>
    Dim vp_VendNo As String = ""
    ' ===============================================================
    '
    Sub ReceiveVars(ByRef cVendNo As String)
        ' Must run before Show, because Load reads vp_VendNo and nothing later rereads it; the
        ' ByRef parameter is only read here.
        vp_VendNo = cVendNo
    End Sub
    ''' <summary>
    ''' Order matters: the Vendor fill must come first, since the header and the Inventory search
    ''' key are both read from text boxes bound to the Vendor row.
    ''' </summary>
    Private Sub RptWork_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clears the designer's placeholder header text so it is not shown while loading.
        FormHeader.Text = ""
        '-----
        ' --- BEGIN processing...
        Call p_ProGressBar(True, "Retrieving Vendor Sales History...", 3)

        ' Fills the Vendor table; C_vendnoTextBox and C_companyTextBox are bound to
        ' VendorBindingSource, so their Text now holds the current row's c_vendno and c_company,
        ' or stays empty if no row matched.
        VendorTableAdapter.FillByVendNo(InventoryDataSet.Vendor, vp_VendNo)
        ' Read from the bound boxes rather than vp_VendNo, so the header shows the vendor number
        ' as stored in the Vendor row.
        FormHeader.Text = "Vendor - " & Trim(C_vendnoTextBox.Text) & ", " & Trim(C_companyTextBox.Text)

        ' ---
        Call p_ProGressBar(False, "Retrieving Vendor Sales History...", 2)

        ' --- initialize search key with vendor number
        Dim lc_SearchFor As String = Trim(C_vendnoTextBox.Text)

        ' Supplies the padding characters appended to the vendor number to form the Inventory key.
        Dim lc_TmpStr As String = "%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%"
        Dim lc_TmpItemNo As String = ""
        ' Holds the vendor number's length, which sets how much padding is taken.
        Dim li_i As Short = 0
        li_i = Len(lc_SearchFor)
        ' Takes 57 minus the vendor number's length characters, so the key totals 57 characters
        ' when lc_TmpStr is long enough; e.g. "ABC123" has length 6, Mid returns 51 characters,
        ' and the key is "ABC123" plus 51 of them. A vendor number longer than 57 gives Mid a
        ' negative length, which raises an ArgumentException.
        lc_TmpItemNo = Mid(lc_TmpStr, 1, 57 - li_i)
        ' ---
        InventoryTableAdapter.FillByVendNo(InventoryDataSet.Inventory, lc_SearchFor & lc_TmpItemNo)
        ' The progress calls step 3, 2, 1, 0 as each loading stage completes.
        Call p_ProGressBar(False, "Retrieving Vendor Sales History...", 1)
        ' ---

        ' --- BEGIN processing...
        Call SubLoadHist()
        '-----

        ' --- END processing...
        Call p_ProGressBar(False, "Retrieving Vendor Sales History...", 0)
        ' Hidden only after the final progress call, once all sums are on screen.
        v_WorkProGressBar.Hide()
        '-----
    End Sub
    ' ===============================================================
    Private Sub SubLoadHist()
        ' Every month box starts at 0.00, so a vendor with no matching items still shows zeros
        ' instead of the bound Vendor values.
        C_curt01TextBox.Text = "0.00"           ' January Sales
        C_curt02TextBox.Text = "0.00"           ' February Sales
        C_curt03TextBox.Text = "0.00"           ' March Sales
        C_curt04TextBox.Text = "0.00"           ' April Sales
        C_curt05TextBox.Text = "0.00"           ' May Sales
        C_curt06TextBox.Text = "0.00"           ' June Sales
        C_curt07TextBox.Text = "0.00"           ' July Sales
        C_curt08TextBox.Text = "0.00"           ' August Sales
        C_curt09TextBox.Text = "0.00"           ' September Sales
        C_curt10TextBox.Text = "0.00"           ' October Sales
        C_curt11TextBox.Text = "0.00"           ' November Sales
        C_curt12TextBox.Text = "0.00"           ' December Sales
        '
        C_last01TextBox.Text = "0.00"           ' January Sales
        C_last02TextBox.Text = "0.00"           ' February Sales
        C_last03TextBox.Text = "0.00"           ' March Sales
        C_last04TextBox.Text = "0.00"           ' April Sales
        C_last05TextBox.Text = "0.00"           ' May Sales
        C_last06TextBox.Text = "0.00"           ' June Sales
        C_last07TextBox.Text = "0.00"           ' July Sales
        C_last08TextBox.Text = "0.00"           ' August Sales
        C_last09TextBox.Text = "0.00"           ' September Sales
        C_last10TextBox.Text = "0.00"           ' October Sales
        C_last11TextBox.Text = "0.00"           ' November Sales
        C_last12TextBox.Text = "0.00"           ' December Sales
        '
        Dim lt As DataTable = InventoryDataSet.Inventory
        ' Decimal accumulators keep the sums exact; one per month for each year.
        Dim v_curt01 As Decimal = 0             ' January Sales
        Dim v_curt02 As Decimal = 0             ' February Sales
        Dim v_curt03 As Decimal = 0             ' March Sales
        Dim v_curt04 As Decimal = 0             ' April Sales
        Dim v_curt05 As Decimal = 0             ' May Sales
        Dim v_curt06 As Decimal = 0             ' June Sales
        Dim v_curt07 As Decimal = 0             ' July Sales
        Dim v_curt08 As Decimal = 0             ' August Sales
        Dim v_curt09 As Decimal = 0             ' September Sales
        Dim v_curt10 As Decimal = 0             ' October Sales
        Dim v_curt11 As Decimal = 0             ' November Sales
        Dim v_curt12 As Decimal = 0             ' December Sales
        Dim v_last01 As Decimal = 0             ' January Sales
        Dim v_last02 As Decimal = 0             ' February Sales
        Dim v_last03 As Decimal = 0             ' March Sales
        Dim v_last04 As Decimal = 0             ' April Sales
        Dim v_last05 As Decimal = 0             ' May Sales
        Dim v_last06 As Decimal = 0             ' June Sales
        Dim v_last07 As Decimal = 0             ' July Sales
        Dim v_last08 As Decimal = 0             ' August Sales
        Dim v_last09 As Decimal = 0             ' September Sales
        Dim v_last10 As Decimal = 0             ' October Sales
        Dim v_last11 As Decimal = 0             ' November Sales
        Dim v_last12 As Decimal = 0             ' December Sales
        ' Reused for every parse; Decimal.TryParse sets it to 0 on failure, so an unparsable
        ' amount adds nothing rather than repeating the previous item's value.
        Dim v_TempAmt As Decimal = 0

        ' Declared As Object, so column names such as c_vendno and c_curt01 are resolved by late
        ' binding at run time, not checked at compile time.
        Dim lr As Object
        For Each lr In lt.Rows
            ' The item's vendor field and vp_VendNo are compared with surrounding spaces removed,
            ' so a vendor number of any length matches its own items.
            If Trim(lr.c_vendno) = Trim(vp_VendNo) Then
                ' --- Accumulate the current sales year...
                Decimal.TryParse(lr.c_curt01, v_TempAmt)
                ' Each month adds its parsed amount to the running total for that month across all
                ' matching items.
                v_curt01 = v_curt01 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt02, v_TempAmt)
                v_curt02 = v_curt02 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt03, v_TempAmt)
                v_curt03 = v_curt03 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt04, v_TempAmt)
                v_curt04 = v_curt04 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt05, v_TempAmt)
                v_curt05 = v_curt05 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt06, v_TempAmt)
                v_curt06 = v_curt06 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt07, v_TempAmt)
                v_curt07 = v_curt07 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt08, v_TempAmt)
                v_curt08 = v_curt08 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt09, v_TempAmt)
                v_curt09 = v_curt09 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt10, v_TempAmt)
                v_curt10 = v_curt10 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt11, v_TempAmt)
                v_curt11 = v_curt11 + v_TempAmt
                '
                Decimal.TryParse(lr.c_curt12, v_TempAmt)
                v_curt12 = v_curt12 + v_TempAmt

                ' --- Accumulate the last sales year...
                Decimal.TryParse(lr.c_last01, v_TempAmt)
                ' Same accumulation for last year's twelve columns, into a separate set of totals.
                v_last01 = v_last01 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last02, v_TempAmt)
                v_last02 = v_last02 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last03, v_TempAmt)
                v_last03 = v_last03 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last04, v_TempAmt)
                v_last04 = v_last04 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last05, v_TempAmt)
                v_last05 = v_last05 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last06, v_TempAmt)
                v_last06 = v_last06 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last07, v_TempAmt)
                v_last07 = v_last07 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last08, v_TempAmt)
                v_last08 = v_last08 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last09, v_TempAmt)
                v_last09 = v_last09 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last10, v_TempAmt)
                v_last10 = v_last10 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last11, v_TempAmt)
                v_last11 = v_last11 + v_TempAmt
                '
                Decimal.TryParse(lr.c_last12, v_TempAmt)
                v_last12 = v_last12 + v_TempAmt
            End If
        Next

        ' --- 
        C_curt01TextBox.Text = v_curt01.ToString("N2")           ' January Sales
        ' N2 rounds to two decimals and adds group separators by the current culture; e.g. 1234.5
        ' shows as "1,234.50" under an English culture.
        C_curt02TextBox.Text = v_curt02.ToString("N2")           ' February Sales
        C_curt03TextBox.Text = v_curt03.ToString("N2")           ' March Sales
        C_curt04TextBox.Text = v_curt04.ToString("N2")           ' April Sales
        C_curt05TextBox.Text = v_curt05.ToString("N2")           ' May Sales
        C_curt06TextBox.Text = v_curt06.ToString("N2")           ' June Sales
        C_curt07TextBox.Text = v_curt07.ToString("N2")           ' July Sales
        C_curt08TextBox.Text = v_curt08.ToString("N2")           ' August Sales
        C_curt09TextBox.Text = v_curt09.ToString("N2")           ' September Sales
        C_curt10TextBox.Text = v_curt10.ToString("N2")           ' October Sales
        C_curt11TextBox.Text = v_curt11.ToString("N2")           ' November Sales
        C_curt12TextBox.Text = v_curt12.ToString("N2")           ' December Sales

        ' ---
        C_last01TextBox.Text = v_last01.ToString("N2")           ' January Sales
        C_last02TextBox.Text = v_last02.ToString("N2")           ' February Sales
        C_last03TextBox.Text = v_last03.ToString("N2")           ' March Sales
        C_last04TextBox.Text = v_last04.ToString("N2")           ' April Sales
        C_last05TextBox.Text = v_last05.ToString("N2")           ' May Sales
        C_last06TextBox.Text = v_last06.ToString("N2")           ' June Sales
        C_last07TextBox.Text = v_last07.ToString("N2")           ' July Sales
        C_last08TextBox.Text = v_last08.ToString("N2")           ' August Sales
        C_last09TextBox.Text = v_last09.ToString("N2")           ' September Sales
        C_last10TextBox.Text = v_last10.ToString("N2")           ' October Sales
        C_last11TextBox.Text = v_last11.ToString("N2")           ' November Sales
        C_last12TextBox.Text = v_last12.ToString("N2")           ' December Sales

        ' ---
        VendorBindingSource.EndEdit()

        ' --- Sum up the Total columns...
        Dim v_curtSum As Decimal = 0        ' Total column for Current Year
        Dim v_lastSum As Decimal = 0        ' Total column for Last Year
        Dim v_month As String = ""          ' one or two digits
        Dim v_length As Short = 0           ' number of digit or digits
        Dim v_curtAmt As Decimal = 0        ' month amount for Current Year
        Dim v_lastAmt As Decimal = 0        ' month amount for Last Year
        Dim v_index As Integer
        ' ---
        For v_index = 1 To 12
            ' Builds a two-digit month key: 7 gives "0007", length 4, Mid from position 3 gives
            ' "07"; 12 gives "00012", length 5, Mid from position 4 gives "12".
            v_month = "000" & v_index
            v_length = Len(Trim(v_month))
            v_month = Mid(v_month, v_length - 1, 2)

            ' Reset before each month so a key that matches no Case adds zero instead of the
            ' previous month's amounts.
            v_curtAmt = 0
            v_lastAmt = 0
            ' Each key maps to its pair of current-year and last-year boxes; the two boxes are
            ' parsed independently, so a failed parse zeroes only that side.
            Select Case v_month
                Case "01"
                    Decimal.TryParse(C_curt01TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last01TextBox.Text, v_lastAmt)
                Case "02"
                    Decimal.TryParse(C_curt02TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last02TextBox.Text, v_lastAmt)
                Case "03"
                    Decimal.TryParse(C_curt03TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last03TextBox.Text, v_lastAmt)
                Case "04"
                    Decimal.TryParse(C_curt04TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last04TextBox.Text, v_lastAmt)
                Case "05"
                    Decimal.TryParse(C_curt05TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last05TextBox.Text, v_lastAmt)
                Case "06"
                    Decimal.TryParse(C_curt06TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last06TextBox.Text, v_lastAmt)
                Case "07"
                    Decimal.TryParse(C_curt07TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last07TextBox.Text, v_lastAmt)
                Case "08"
                    Decimal.TryParse(C_curt08TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last08TextBox.Text, v_lastAmt)
                Case "09"
                    Decimal.TryParse(C_curt09TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last09TextBox.Text, v_lastAmt)
                Case "10"
                    Decimal.TryParse(C_curt10TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last10TextBox.Text, v_lastAmt)
                Case "11"
                    Decimal.TryParse(C_curt11TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last11TextBox.Text, v_lastAmt)
                Case "12"
                    Decimal.TryParse(C_curt12TextBox.Text, v_curtAmt)
                    Decimal.TryParse(C_last12TextBox.Text, v_lastAmt)
            End Select
            '
            v_curtSum = v_curtSum + v_curtAmt
            ' Current and last year are summed in the same pass so both totals cover the same
            ' twelve months.
            v_lastSum = v_lastSum + v_lastAmt
        Next
        ' ---
        vp_CurtTotalTextBox.Text = v_curtSum.ToString("N2")           ' Current Year Total
        ' The total boxes are not bound to any column, so these values exist only on screen.
        vp_LastTotalTextBox.Text = v_lastSum.ToString("N2")           ' Last Year Total
    End Sub

    ''' <summary>
    ''' The vendor number and company boxes stay on the form because Load reads their bound Text for
    ''' the header and search key; they are hidden here, after that reading is done.
    ''' </summary>
    Private Sub VendSales_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        C_vendnoTextBox.Visible = False
        C_companyTextBox.Visible = False
    End Sub
End Class
