Public Class ItemNoSales
    ''' <summary>
    ''' Item key used by the fill query; it stays empty unless ReceiveVars runs before the form
    ''' loads.
    ''' </summary>
    Dim vp_ItenKeyNo As String = ""
    ''' <summary>
    ''' Only copies the caller's value into the field; the ByRef argument is never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cItemNo As String)
        vp_ItenKeyNo = cItemNo
    End Sub
    ''' <summary>
    ''' The order matters here: the fill must come before the header and SubLoadHist, because both
    ''' read text from boxes that only get values once the bound row exists. The progress calls
    ''' count down 3, 2, 1, 0 as each step finishes.
    ''' </summary>
    Private Sub RptWork_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        FormHeader.Text = ""
        '---------------------------------------------------------------
        Main.p_ProGressBar(True, "Retrieving ItemNo Sales History...", 3)

        Main.p_ProGressBar(False, "Retrieving ItemNo Sales History...", 2)
        ' ClearBeforeFill is set, so any earlier rows are dropped first. If no row matches the
        ' key, every bound box stays blank, the header reads "ItemNo - , " and all totals come out
        ' as 0.00.
        InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vp_ItenKeyNo)
        ' Built from the bound item number and description boxes, which the Shown handler later
        ' hides.
        FormHeader.Text = "ItemNo - " & Trim(C_itemnoTextBox.Text) & ", " & Trim(C_descripTextBox.Text)

        Main.p_ProGressBar(False, "Retrieving ItemNo Sales History...", 1)

        SubLoadHist()

        Main.p_ProGressBar(False, "Retrieving ItemNo Sales History...", 0)

        ' Hidden only after the final countdown step, once the totals are in place.
        v_WorkProGressBar.Hide()
        '-------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Works out each column total by parsing the text the bound boxes display, not by reading the
    ''' data row. So it must run after the fill.
    ''' </summary>
    Private Sub SubLoadHist()
        Dim cmnthcnt As Integer = 0
        Dim cmnthtot As Decimal = 0.0
        Dim pmnthtot As Decimal = 0.0
        Dim lmnthtot As Decimal = 0.0
        Dim cmnthqtytot As Decimal = 0.0
        Dim lmnthqtytot As Decimal = 0.0
        Dim cfldcnt As String = ""
        Dim clen As Short = 0
        Dim ccurtfld As Decimal = 0.0
        Dim lcurtfld As Decimal = 0.0
        Dim pcurtfld As Decimal = 0.0
        Dim chstqty As Decimal = 0.0
        Dim lhstqty As Decimal = 0.0

        ' Runs exactly twelve times, once per month, using cmnthcnt values 1 to 12.
        Do While cmnthcnt < 12
            cmnthcnt += 1
            ' Pads the month number so the last two characters are always the two-digit code. For
            ' example, 1 gives "0001", length 4, and Mid(...,3,2) gives "01"; 12 gives "00012",
            ' length 5, and Mid(...,4,2) gives "12".
            cfldcnt = "000" & cmnthcnt
            clen = Len(Trim(cfldcnt))
            cfldcnt = Mid(cfldcnt, clen - 1, 2)
            Select Case cfldcnt
                Case "01"
                    ' TryParse sets the target to 0 when the text is empty or can't be parsed, so
                    ' that month adds nothing. A value from the month before is never carried
                    ' over. The default number style accepts group separators, so N2-formatted
                    ' text such as "1,234.50" in the previous-year boxes still parses under the
                    ' current culture.
                    Decimal.TryParse(C_curt01TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last01TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev01TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq01TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq01TextBox.Text, lhstqty)
                Case "02"
                    Decimal.TryParse(C_curt02TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last02TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev02TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq02TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq02TextBox.Text, lhstqty)
                Case "03"
                    Decimal.TryParse(C_curt03TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last03TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev03TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq03TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq03TextBox.Text, lhstqty)
                Case "04"
                    Decimal.TryParse(C_curt04TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last04TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev04TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq04TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq04TextBox.Text, lhstqty)
                Case "05"
                    Decimal.TryParse(C_curt05TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last05TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev05TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq05TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq05TextBox.Text, lhstqty)
                Case "06"
                    Decimal.TryParse(C_curt06TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last06TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev06TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq06TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq06TextBox.Text, lhstqty)
                Case "07"
                    Decimal.TryParse(C_curt07TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last07TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev07TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq07TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq07TextBox.Text, lhstqty)
                Case "08"
                    Decimal.TryParse(C_curt08TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last08TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev08TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq08TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq08TextBox.Text, lhstqty)
                Case "09"
                    Decimal.TryParse(C_curt09TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last09TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev09TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq09TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq09TextBox.Text, lhstqty)
                Case "10"
                    Decimal.TryParse(C_curt10TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last10TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev10TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq10TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq10TextBox.Text, lhstqty)
                Case "11"
                    Decimal.TryParse(C_curt11TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last11TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev11TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq11TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq11TextBox.Text, lhstqty)
                Case "12"
                    Decimal.TryParse(C_curt12TextBox.Text, ccurtfld)
                    Decimal.TryParse(C_last12TextBox.Text, lcurtfld)
                    Decimal.TryParse(C_prev12TextBox.Text, pcurtfld)
                    Decimal.TryParse(C_curtq12TextBox.Text, chstqty)
                    Decimal.TryParse(C_lastq12TextBox.Text, lhstqty)
            End Select
            ' pmnthtot collects the last-year column and lmnthtot the previous-year column. The
            ' output lines below follow that same pairing.
            cmnthtot += ccurtfld
            pmnthtot += lcurtfld
            lmnthtot += pcurtfld
            cmnthqtytot += chstqty
            lmnthqtytot += lhstqty
        Loop
        ' N2 gives two decimals with group separators, and the quantity totals use it as well. For
        ' example, 1234.5 is shown as "1,234.50".
        vp_CurtTotalTextBox.Text = cmnthtot.ToString("N2")
        vp_LastTotalTextBox.Text = pmnthtot.ToString("N2")
        vp_PrevTotalTextBox.Text = lmnthtot.ToString("N2")
        vp_CurtQTotalTextBox.Text = cmnthqtytot.ToString("N2")
        vp_LastQTotalTextBox.Text = lmnthqtytot.ToString("N2")
    End Sub
    ''' <summary>
    ''' Runs after Load, so the header has already read these boxes. Hiding them doesn't remove
    ''' their bindings.
    ''' </summary>
    Private Sub VendSales_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        C_itemnoTextBox.Visible = False
        C_descripTextBox.Visible = False
    End Sub
End Class
