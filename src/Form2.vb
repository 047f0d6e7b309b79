Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn210 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn211 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn213 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn214 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn215 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_ItemSearch As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Holds the value passed in through ReceiveVars; nothing else in this form assigns it.
    ''' </summary>
    Private vp_DoWhat As String

    ''' <summary>
    ''' Copies the caller's string into vp_DoWhat. The argument is only read, so ByRef leaves the
    ''' caller's variable as it was.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Test17 runs before any table is filled, so it cannot rely on rows from the fills below.
        Test17()

        ' --- Fill Databases
        ShipToTableAdapter.Fill(CustomerDataSet.ShipTo)
        ' Each table adapter loads the matching typed table: InventoryTableAdapter fills
        ' InventoryDataSet.Inventory, and the Billing and ShipTo adapters fill tables of
        ' CustomerDataSet.
        InventoryTableAdapter.Fill(Me.InventoryDataSet.Inventory)
        BillingTableAdapter.Fill(CustomerDataSet.Billing)

        Dim tcode As String = "00132A"
        ' Unless ClearBeforeFill has been turned off, this filtered fill replaces the Billing rows
        ' loaded just above, so Billing ends up holding only the rows FillByCustNo returns for
        ' tcode.
        BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, tcode)

        ' --- fillbyActive changed   02/07/12
        InventoryTableAdapter.FillByActive(Me.InventoryDataSet.Inventory, True)

        ' The speed is the delay in milliseconds between marquee steps. In Marquee style the bar
        ' scrolls continuously and ignores Value.
        ProgressBar1.MarqueeAnimationSpeed = 30
        ProgressBar1.Style = ProgressBarStyle.Marquee
        Label1.Text = "Testing Has it changed?"

        p_PassValuesC(5, "02")

    End Sub

    Private Sub Test1()

        'zz test 1 zipcod validation

        Dim cCountry As String
        Dim tMessage As String
        Dim tTitle As String
        Dim tDefault As String
        Dim tMyValue As Object

        cCountry = "United States"
        ' The chosen country goes into the shared v_cCountry before each check, because
        ' f_IsValidZipCode receives only the typed value. Each of the four blocks repeats this
        ' pairing with a different country.
        v_cCountry = cCountry
        tMessage = cCountry
        tTitle = "Zipcode Test"
        tDefault = ""

        ' InputBox returns an empty string when Cancel is pressed, so a cancelled prompt is still
        ' passed to the validator.
        tMyValue = InputBox(tMessage, tTitle, tDefault)
        If Not f_IsValidZipCode(tMyValue) Then
            MsgBox("Bad ZipCode " & tMyValue)
        Else
            MsgBox("Good Zipcode " & tMyValue)
            ' Process the request.
        End If


        cCountry = "United Kingdom"
        v_cCountry = cCountry
        tMessage = cCountry
        tTitle = "Zipcode Test"
        tDefault = ""


        tMyValue = InputBox(tMessage, tTitle, tDefault)
        If Not f_IsValidZipCode(tMyValue) Then
            MsgBox("Bad ZipCode " & tMyValue)
        Else
            MsgBox("Good Zipcode " & tMyValue)
            ' Process the request.
        End If

        cCountry = "Canada"
        v_cCountry = cCountry
        tMessage = cCountry
        tTitle = "Zipcode Test"
        tDefault = ""

        tMyValue = InputBox(tMessage, tTitle, tDefault)
        If Not f_IsValidZipCode(tMyValue) Then
            MsgBox("Bad ZipCode " & tMyValue)
        Else
            MsgBox("Good Zipcode " & tMyValue)
            ' Process the request.
        End If

        cCountry = "Australia"
        v_cCountry = cCountry
        tMessage = cCountry
        tTitle = "Zipcode Test"
        tDefault = ""

        tMyValue = InputBox(tMessage, tTitle, tDefault)
        If Not f_IsValidZipCode(tMyValue) Then
            MsgBox("Bad ZipCode " & tMyValue)
        Else
            MsgBox("Good Zipcode " & tMyValue)
            ' Process the request.
        End If

        ' The form closes after the fourth country, so Test1 runs its prompts once per form
        ' instance.
        Me.Close()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer disables itself on its first tick, so it fires at most once each time it is
        ' enabled.
        Timer1.Enabled = False
    End Sub

    Private Sub Test2()

        Dim cCountry As String
        Dim tMessage As String
        Dim tTitle As String
        Dim tDefault As String
        Dim tMyValue As Object
        Dim tString As String

        cCountry = "IsChrPresent"
        tString = "ABC1234!@#DEFGhI8"
        tMessage = cCountry
        ' The searched string is shown as the dialog title so the tester can see what the typed
        ' characters are checked against.
        tTitle = tString
        tDefault = ""

        tMyValue = InputBox(tMessage, tTitle, tDefault)

        If f_IsThisCharPresent(tString, tMyValue) Then
            MsgBox("Yes " & tMyValue)
        Else
            MsgBox("No " & tMyValue)
            ' Process the request.
        End If

        ' The phone check runs with v_cCountry set here; the title shows a sample entry.
        v_cCountry = "United Kingdom"

        cCountry = "IsValidPhone"
        tMessage = cCountry
        tTitle = "1-123-123-1234 abcd"
        tDefault = ""

        tMyValue = InputBox(tMessage, tTitle, tDefault)
        If f_IsValidPhone(tMyValue) Then
            MsgBox("Yes " & tMyValue)
        Else
            MsgBox("No " & tMyValue)
            ' Process the request.
        End If

        Me.Close()

    End Sub

    Private Sub Test4()

        ' ueue Multi screen progress bar
        p_ProGressBar(True, "updating Message 1", 4)

        Label1.Text = "1st 25..."
        ' Refresh repaints the label at once; without it the new text would not appear until the
        ' blocking loop below had finished.
        Label1.Refresh()

        ' Each billion-step loop keeps the UI thread busy to simulate work between progress steps.
        ' The assignment inside only keeps the loop body non-empty.
        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        ' The first call passes True and every later call passes False, with 4 as the last
        ' argument each time.
        p_ProGressBar(False, "updating Message 2", 4)

        Label1.Text = "2nd 25..."
        Label1.Refresh()

        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        p_ProGressBar(False, "updating Message 3", 4)

        Label1.Text = "3rd 25..."
        Label1.Refresh()

        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        p_ProGressBar(False, "updating Message 4", 4)

        Label1.Text = "3th 25..."
        Label1.Refresh()

        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        p_ProGressBar(False, "Ending Message", 4)

        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        ' The progress window is hidden here by the caller after the last step rather than by
        ' p_ProGressBar itself.
        v_WorkProGressBar.Hide()


        MsgBox("End")


        Me.Close()


    End Sub

    Private Sub Test5()

        ' Same pattern as Test4 without delays: one True call followed by False calls, with 2 as
        ' the last argument, and the caller then hides the window.
        p_ProGressBar(True, "Retrieving Vendor Data...", 2)
        p_ProGressBar(False, "Retrieving Vendor Data........", 2)
        p_ProGressBar(False, "Retrieving Vendor Data..............", 2)

        ' Hide progressbar1 on form once done with it
        v_WorkProGressBar.Hide()

    End Sub


    Private Sub Test6()

        'Try using the target control's cursor property for high-level control. You would typically change the cursor to the Wait cursor if you were about to launch an operation that you expected to take a while.

        Me.Cursor = Cursors.WaitCursor  ' Display the wait cursor.

        ' The wait cursor shows only during the first two loops. It is reset before the third, so
        ' that loop runs with the normal cursor to compare the two states.
        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        Me.Cursor = Cursors.Default ' reset the cursor

        For i As Integer = 1 To 1000000000

            v_cWareHouseOpt(0) = True

        Next i

        MsgBox("End")

        Me.Close()

    End Sub

    Private Sub Test7()

        Dim tField As String
        Dim tMessage As String
        Dim tTitle As String
        Dim tDefault As String
        Dim tMyValue As Object

        tField = "Enter Credit Card Number"
        tMessage = tField
        tTitle = "Credit Encryption"
        tDefault = ""


        tMyValue = InputBox(tMessage, tTitle, tDefault)

        Dim tMyValue2 As String
        ' Keeps the typed number before tMyValue is overwritten by the encryption result, so the
        ' last message can show the round-trip value next to the original.
        tMyValue2 = tMyValue

        ' Encrypt a value and the show is encrypted
        p_Encryption(True, tMyValue)

        ' Both the encrypted and the decrypted result are read from the same f_ReturnValuesC slot.
        ' The encrypted text must therefore be captured here, before the second p_Encryption call.
        tMyValue = f_ReturnValuesC(21, 1) ' Encrypted Credit Card Number

        MsgBox(tMyValue)

        ' Decrypte a value and then show it is decrypted
        p_Encryption(False, CStr(tMyValue))

        tMyValue = f_ReturnValuesC(21, 1) ' Decrypted Credit Card Number

        MsgBox(tMyValue & vbCr & tMyValue2)

        Me.Close()

    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave

        Dim tMaxIndex As Integer
        Dim tString As String
        tString = ""
        Dim i As Integer

        ' Lines is zero-based, so looping 1 to Count and reading i - 1 visits every line. An empty
        ' box has no lines and adds nothing.
        tMaxIndex = TextBox1.Lines.Count

        For i = 1 To tMaxIndex
            tString = TextBox1.Lines(i - 1)
            ' Items are appended on every Leave and never cleared, so leaving the box twice adds
            ' each line twice. Blank lines become empty items.
            ComboBox1.Items.Add(tString)
        Next

    End Sub

    Private Sub AnyRadioButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click

        Dim strName As String
        ' DirectCast requires the sender to be a RadioButton, which holds for the two handled
        ' buttons.
        strName = DirectCast(sender, RadioButton).Name

        ' StartsWith also matches longer names, so a button named RadioButton10 would take this
        ' branch too.
        If strName.StartsWith("RadioButton1") Then

            ' The clicked button clears the other one, keeping at most one of the pair checked.
            ' The messages below then show both states and the independent check box.
            RadioButton2.Checked = False

        End If

        If strName.StartsWith("RadioButton2") Then

            RadioButton1.Checked = False

        End If

        MsgBox(RadioButton1.Checked)
        MsgBox(RadioButton2.Checked)
        MsgBox(CheckBox1.Checked)

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Clears RadioButton1 and reports RadioButton2's state.
        RadioButton1.Checked = False

        MsgBox(RadioButton2.Checked)

    End Sub

    Private Sub Test8()

        Dim tDefault As String

        ' ueue set item number
        Dim tField As String
        Dim tMessage As String
        Dim tTitle As String

        Dim tMyValue As Object


        tField = "IsItemNoGood"

        tMessage = tField
        tTitle = "Item Entry One"
        tDefault = ""
        ' Both prompts use the same message and the same validator, so two different item numbers
        ' can be compared in one run.
        tMyValue = InputBox(tMessage, tTitle, tDefault)

        If f_IsItemNumberValid(tMyValue) Then
            MsgBox("Yes " & tMyValue)
        Else
            MsgBox("No " & tMyValue)
            ' Process the request.
        End If

        tTitle = "Item Entry Two"
        tDefault = ""
        tMyValue = InputBox(tMessage, tTitle, tDefault)

        If f_IsItemNumberValid(tMyValue) Then
            MsgBox("Yes " & tMyValue)
        Else
            MsgBox("No " & tMyValue)
            ' Process the request.
        End If

        ' Getting todays date
        f_GetStrDate(False)

        Dim tMonth As String

        Dim tyear As String

        ' Mid is 1-based. For a ten-character value laid out as MM/DD/YYYY, characters 1–2 give
        ' the month and characters 7–10 give the year. A shorter value would give partial or empty
        ' pieces.
        tMonth = Mid(v_StrToDayDate, 1, 2)
        tyear = Mid(v_StrToDayDate, 7, 4)

        MsgBox(tMonth)
        MsgBox(tyear)

        MsgBox(v_cWarehouseCodes(0))
        MsgBox(v_cWarehouseCodes(1))
        MsgBox(v_cWarehouseCodes(2))

        Me.Close()

    End Sub

    Private Sub Test9()

        ' Testing multiple array with different dta types

        Dim cArray(10, 10) As Decimal
        Dim mPrice68 As Decimal

        mPrice68 = 0
        Dim mMinOrder As Single = 0

        Dim mPrice64 As Decimal
        mPrice64 = 0

        Dim mStampQty As Int16 = 0

        Dim tPrice As String = "45.82"
        Dim tMinorder As String = "0.02500"
        Dim tBPrice As String = "5.00"
        Dim tStampQty As String = "25"

        ' On a parse failure, TryParse leaves the target at zero, which would make the guard below
        ' skip the price calculation.
        Decimal.TryParse(tBPrice, mPrice64)
        Decimal.TryParse(tMinorder, mMinOrder)
        Int16.TryParse(tStampQty, mStampQty)

        Decimal.TryParse(tPrice, mPrice68)

        cArray(1, 1) = mPrice64
        cArray(1, 2) = mMinOrder
        cArray(1, 3) = mPrice68
        cArray(1, 4) = mStampQty

        ' 25 + 250 stores 275 in row 0.
        cArray(0, 4) = mStampQty + 250

        MsgBox(cArray(1, 1))
        MsgBox(cArray(1, 2))
        MsgBox(cArray(1, 3))
        MsgBox(cArray(1, 4))
        MsgBox(cArray(0, 4))

        mPrice64 = cArray(1, 1)
        mMinOrder = cArray(1, 2)
        mPrice68 = cArray(1, 3)
        mStampQty = cArray(1, 4)

        ' With the sample values, 5.00 × 0.025 = 0.125 and 5.00 − 0.125 = 4.875, which N2 shows as
        ' 4.88, so the message reads "4.88 25". If either value is zero, the original strings
        ' "45.82" and "25" are shown instead.
        If mMinOrder > 0 And mStampQty > 0 Then
            mPrice68 = (mPrice64 * mMinOrder)
            mPrice68 = mPrice64 - mPrice68
            tPrice = mPrice68.ToString("N2")
            tStampQty = mStampQty.ToString("D0")
        End If

        MsgBox(tPrice & " " & tStampQty)

    End Sub

    Private Sub Test10()

        ' Bounds are 0–5, 0–1 and 0–1. Only three of the four cells per row are set, and row 0 and
        ' each (n,1,1) cell stay Nothing.
        Dim myArray(5, 1, 1) As String

        myArray(1, 0, 0) = "1-1st Store"
        myArray(1, 1, 0) = "1-2nd Store"
        myArray(1, 0, 1) = "1-3rd Store"

        MsgBox(myArray(1, 0, 0) & " - " & myArray(1, 1, 0) & " - " & myArray(1, 0, 1))

        myArray(2, 0, 0) = "2-1st Store"
        myArray(2, 1, 0) = "2-2nd Store"
        myArray(2, 0, 1) = "2-3rd Store"

        MsgBox(myArray(2, 0, 0) & " - " & myArray(2, 1, 0) & " - " & myArray(2, 0, 1))

        myArray(3, 0, 0) = "3-1st Store"
        myArray(3, 1, 0) = "3-2nd Store"
        myArray(3, 0, 1) = "3-3rd Store"

        ' Rows are shown again in reverse order to confirm that later writes did not disturb
        ' earlier rows.
        MsgBox(myArray(3, 0, 0) & " - " & myArray(3, 1, 0) & " - " & myArray(3, 0, 1))
        MsgBox(myArray(2, 0, 0) & " - " & myArray(2, 1, 0) & " - " & myArray(2, 0, 1))
        MsgBox(myArray(1, 0, 0) & " - " & myArray(1, 1, 0) & " - " & myArray(1, 0, 1))

        Exit Sub

    End Sub


    Private Sub Test12()

        ' Bounds are 0 to 100, so index 99 is in range. Column 0 is never written.
        Dim tArray(100, 100) As String

        tArray(0, 1) = "1st 0f 0"
        tArray(0, 2) = "2nd of 0"
        tArray(0, 3) = "3rd of 0"
        tArray(0, 4) = "4th of 0"
        tArray(0, 5) = "5th of 0"
        tArray(0, 99) = "99th of 0"

        MsgBox(tArray(0, 1))
        MsgBox(tArray(0, 2))
        MsgBox(tArray(0, 3))
        MsgBox(tArray(0, 4))
        MsgBox(tArray(0, 5))

        tArray(1, 1) = "1st 0f 1"
        tArray(1, 2) = "2nd of 1"
        tArray(1, 3) = "3rd of 1"
        tArray(1, 4) = "4th of 1"
        tArray(1, 5) = "5th of 1"
        tArray(1, 99) = "99th of 1"

        MsgBox(tArray(0, 1) & " - " & tArray(1, 1))
        MsgBox(tArray(0, 2) & " - " & tArray(1, 2))
        MsgBox(tArray(0, 3) & " - " & tArray(1, 3))
        MsgBox(tArray(0, 4) & " - " & tArray(1, 4))
        MsgBox(tArray(0, 5) & " - " & tArray(1, 5))

        MsgBox(tArray(0, 99) & " - " & tArray(1, 99))

    End Sub


    Private Sub Test13()
        ' ues testing dates
        Dim d1 As DateTime = DateTime.Now.AddDays(5)
        Dim d2 As DateTime = DateTime.Now

        Dim ts As TimeSpan = d1 - d2
        MsgBox(ts.TotalDays.ToString)

    End Sub

End Class
