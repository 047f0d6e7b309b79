Imports System.IO
Imports System.Drawing.Printing

''' <summary>
''' Keeps its state in fields: Load and LoadReport fill in the settings and the formatted customer
''' row, and the Print button then runs ZebraSDKPrtJob, which passes a font and an open file reader
''' to pd_PrintPage.
''' </summary>
Public Class DotPrintLabels

    Private vp_OrderNo As String = ""
    Private vp_OrdType As String = ""
    Private vp_CustNo As String = ""
    Private vp_ShipNo As String = ""
    Private vp_AddOn As String = ""
    ''' <summary>
    ''' Key used both to fill the Warehouse table and to pick the matching row out of it.
    ''' </summary>
    Private vp_Warehouse As String = "001" ' default 001
    Private vp_MainCompName As String = ""
    Private vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Set from the warehouse row and used by LoadReport to choose the address layout. Any country
    ''' other than the four it handles leaves every Billing row unchanged.
    ''' </summary>
    Private v_cCountry As String = "United States"
    ''' <summary>
    ''' Replaced by the warehouse's chop or shipping label size. Only "4x2" and "4x3" have an effect
    ''' later, setting m_LabHeight to 2 or 3.
    ''' </summary>
    Private vp_Style As String = "Style I" ' default style chop option
    ''' <summary>
    ''' Only the entries at (1..4, 0, 0) are read, and they are copied into the warehouse row.
    ''' </summary>
    Private vp_ShippingUPS(5, 1, 1) As String ' joined string(s)
    ''' <summary>
    ''' Set when the warehouse is missing or the Billing table comes back empty, and it makes Load
    ''' close the form.
    ''' </summary>
    Private vp_SkipLoad As Boolean = False
    Private vp_StatCode As String = "O"
    Private vp_MainTitle As String = "Title"
    Private vp_ChopMax As Int16 = 1
    Private vp_IsAddNo As Boolean = False
    Private vp_PrinterName As String = ""
    ''' <summary>
    ''' False when the GLsystem "002" row has c_password2 = "ON". In that case the chosen printer
    ''' name is shown before printing and the temporary label file is kept.
    ''' </summary>
    Private vp_TestModeOff As Boolean = True
    ''' <summary>
    ''' The four defaults are list indexes, not displayed values. A line default of 3 selects item
    ''' "4" in ComboPrtLine, and a language of 1 selects "EPL".
    ''' </summary>
    Private vp_DefLanguage As Int16 = 0
    Private vp_DefPrtLine As Int16 = 3
    Private vp_DefPrtCol As Int16 = 3
    ''' <summary>
    ''' Assigned straight to CheckState, so 0 means Unchecked, 1 Checked and 2 Indeterminate.
    ''' </summary>
    Private vp_DefInCludeQuotes As Int16 = 0
    Private m_LabWidth As Int16 = 4
    Private m_LabHeight As Int16 = 0
    Private OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Both are created in ZebraSDKPrtJob just before Print and read in pd_PrintPage, so the
    ''' handler only works during that call.
    ''' </summary>
    Private printFont As System.Drawing.Font
    Private streamToPrint As StreamReader


    ''' <summary>
    ''' Must be called before the form loads, because Load reads vp_OrdType. A value of "CA" is
    ''' changed to "C" there.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cOrdType As String)
        vp_OrdType = cOrdType
    End Sub

    ''' <summary>
    ''' The combos are set to the built-in defaults before LoadReport so there is a valid selection
    ''' even if it exits early. They are set again afterwards because LoadReport may replace the
    ''' defaults from GLsystem.
    ''' </summary>
    Private Sub PrintOrders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        m_PrtVersion.Text = "Default - v1.2"

        ' "CA" runs as a chop job with vp_IsAddNo raised.
        If vp_OrdType = "CA" Then
            vp_OrdType = "C"
            vp_IsAddNo = True
        End If

        ' Any other type leaves the designer's header text in place.
        Select Case vp_OrdType
            Case "C"
                PrintHeader.Text = "Chop Labels - " & vp_OrderNo
            Case "S"
                PrintHeader.Text = "Shipping Labels - " & vp_OrderNo
        End Select

        SetInstalledPrinters()
        ComboPrtLanguage.SelectedIndex = vp_DefLanguage
        ComboPrtLine.SelectedIndex = vp_DefPrtLine
        ComboPrtColumn.SelectedIndex = vp_DefPrtCol
        m_IncludeQuotes.CheckState = CheckState.Unchecked

        LoadReport()

        ' A stored line or column outside 0..8, or a language other than 0 or 1, makes
        ' SelectedIndex throw here.
        ComboPrtLanguage.SelectedIndex = vp_DefLanguage
        ComboPrtLine.SelectedIndex = vp_DefPrtLine
        ComboPrtColumn.SelectedIndex = vp_DefPrtCol
        ' A stored value other than 0, 1 or 2 is not a valid CheckState and makes this assignment
        ' throw.
        m_IncludeQuotes.CheckState = vp_DefInCludeQuotes

        ' Closing inside Load means the form is never shown after a missing warehouse or an empty
        ' Billing table.
        If vp_SkipLoad Then
            Me.Close()
        End If

    End Sub

    Private Sub PrintOrder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        C_keyidTextBox.Visible = False
        C_sortkeyTextBox.Visible = False

    End Sub

    ''' <summary>
    ''' Runs in three steps, in order: it reads the warehouse settings, then the label defaults from
    ''' GLsystem, then it formats the city line of the first suitable active customer. Rows are read
    ''' late-bound through Object, so the column names are checked only at run time.
    ''' </summary>
    Private Sub LoadReport()

        Dim IsRowFound As Boolean = True
        Dim IsErrorFound As Boolean = False
        Dim cErrMsg As String = "Order Number - " & vp_OrderNo & " NOT Found... please contact System Administrator..."
        Dim intI As Int16 = 0
        Dim cTempString As String
        Dim cOutRowData As Object
        Dim cCustAcctNo As String
        Dim cUseTo As String = ""
        Dim cGLCompany As String = ""
        Dim cInvoice As String = ""
        Dim cAddress As String = ""
        Dim cBilledBy As String = ""
        Dim cShippingBy As String = ""
        Dim cBillToCompany As String = ""
        Dim cBillToPhone As String = ""

        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)

        IsRowFound = True
        ' IsRowFound is reused with a reversed meaning: True means no match has been seen yet.
        For Each cOutRowData In Me.SystemDataSet.Warehouse.Rows

            If cOutRowData.c_sysid = vp_Warehouse Then
                IsRowFound = False
                v_cCountry = Trim(cOutRowData.c_country)
                If vp_OrdType = "C" Then
                    vp_Style = Trim(cOutRowData.c_chplabsize)
                End If
                If vp_OrdType = "S" Then
                    vp_Style = Trim(cOutRowData.c_shplabsize)
                End If
                vp_MainCompName = Trim(cOutRowData.c_addr1)
                ' c_selname is read here before the assignment to it a few lines below overwrites
                ' it in the row.
                vp_MainWarehouse = Trim(cOutRowData.c_selname)
                cOutRowData.c_msg04 = vp_ShippingUPS(1, 0, 0)
                cOutRowData.c_msg05 = vp_ShippingUPS(2, 0, 0)
                cOutRowData.c_msg06 = vp_ShippingUPS(3, 0, 0)
                cOutRowData.c_selname = vp_ShippingUPS(4, 0, 0)

                ' TryParse leaves 0 when the text does not parse, and the next line turns that 0
                ' into 1, so vp_ChopMax is at least 1.
                Int16.TryParse(cOutRowData.c_chopmax, vp_ChopMax)
                If vp_ChopMax = 0 Then vp_ChopMax = 1
                Exit For
            End If
        Next

        ' Returns before GLsystem and Billing are read, so the label defaults keep their built-in
        ' values.
        If IsRowFound Then
            MsgBox("Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator...")
            vp_SkipLoad = True
            Exit Sub
        End If

        'Open GeneralDataSet.
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)

        ' Only the row keyed "002" supplies test mode, language and position defaults.
        For Each cOutRowData In Me.GeneralDataSet.GLsystem.Rows
            If cOutRowData.c_keyid = "002" Then
                If Trim(cOutRowData.c_password2) = "ON" Then vp_TestModeOff = False
                If Trim(cOutRowData.c_password3) = "EPL" Then vp_DefLanguage = 1
                Dim cTempLabHStr As Int16 = 0
                ' Both chop values must be something other than "na" for any position or quote
                ' default to be read. A failed parse stores 0, which selects the first item ("1").
                If Trim(cOutRowData.c_password4) <> "na" And Trim(cOutRowData.c_password5) <> "na" Then
                    Int16.TryParse(Trim(cOutRowData.c_password4), cTempLabHStr)
                    vp_DefPrtLine = cTempLabHStr
                    Int16.TryParse(Trim(cOutRowData.c_password5), cTempLabHStr)
                    vp_DefPrtCol = cTempLabHStr
                    ' Shipping jobs take their line and column from c_password6 and c_password7
                    ' instead, overriding the values just read.
                    If vp_OrdType = "S" Then
                        Int16.TryParse(Trim(cOutRowData.c_password6), cTempLabHStr)
                        vp_DefPrtLine = cTempLabHStr
                        Int16.TryParse(Trim(cOutRowData.c_password7), cTempLabHStr)
                        vp_DefPrtCol = cTempLabHStr
                    End If
                    Int16.TryParse(Trim(cOutRowData.c_password8), cTempLabHStr)
                    vp_DefInCludeQuotes = cTempLabHStr
                End If
            End If
        Next

        'Assign Style variables.
        Select Case vp_OrdType
            Case "C"
                vp_MainTitle = "Chop Labels"
                Select Case vp_Style
                    Case "4x2"
                    Case "4x3"
                End Select
            Case "S"
                vp_MainTitle = "Shipping Labels"
                Select Case vp_Style
                    Case "4x2"
                    Case "4x3"
                End Select
        End Select

        'Set Cust Acct flag to begin with.
        IsRowFound = True

        ' Fills every active customer. The loop below edits the first row whose zip is not "ZNULL"
        ' and then stops.
        BillingTableAdapter.FillByActive(Me.CustomerDataSet.Billing, True)

        For Each cOutRowData In Me.CustomerDataSet.Billing.Rows
            ' Cleared on the first row, so the "not found" message below appears only when no
            ' active customers exist.
            IsRowFound = False

            ' The city line goes into the first address slot holding "ZNULL", and any later slots
            ' are set to "ZNULL". For example, city "Dayton", state "OHIO", zip "45402" with
            ' c_addr2 = "ZNULL" gives c_addr2 = "Dayton  OH 45402", with two spaces for the United
            ' States. A "ZNULL" zip has no Exit For, so the loop moves on to the next row.
            Select Case v_cCountry
                Case "United States"
                    If Trim(cOutRowData.c_zip) = "ZNULL" Then
                    ElseIf Trim(cOutRowData.c_addr2) = "ZNULL" Then
                        cOutRowData.c_addr2 = Trim(cOutRowData.c_city) & "  " & Mid(cOutRowData.c_state, 1, 2) & " " & cOutRowData.c_zip
                        cOutRowData.c_addr3 = "ZNULL"
                        cOutRowData.c_addr4 = "ZNULL"
                        Exit For
                    ElseIf Trim(cOutRowData.c_addr3) = "ZNULL" Then
                        cOutRowData.c_addr3 = Trim(cOutRowData.c_city) & "  " & Mid(cOutRowData.c_state, 1, 2) & " " & cOutRowData.c_zip
                        cOutRowData.c_addr4 = "ZNULL"
                        Exit For
                    Else
                        cOutRowData.c_addr4 = Trim(cOutRowData.c_city) & "  " & Mid(cOutRowData.c_state, 1, 2) & " " & cOutRowData.c_zip
                        Exit For
                    End If
                Case "Canada"
                    If Trim(cOutRowData.c_zip) = "ZNULL" Then
                    ElseIf Trim(cOutRowData.c_addr2) = "ZNULL" Then
                        cOutRowData.c_addr2 = Trim(cOutRowData.c_city) & " " & Mid(cOutRowData.c_state, 1, 2) & " " & cOutRowData.c_zip
                        cOutRowData.c_addr3 = "ZNULL"
                        cOutRowData.c_addr4 = "ZNULL"
                        Exit For
                    ElseIf Trim(cOutRowData.c_addr3) = "ZNULL" Then
                        cOutRowData.c_addr3 = Trim(cOutRowData.c_city) & " " & Mid(cOutRowData.c_state, 1, 2) & " " & cOutRowData.c_zip
                        cOutRowData.c_addr4 = "ZNULL"
                        Exit For
                    Else
                        cOutRowData.c_addr4 = Trim(cOutRowData.c_city) & " " & Mid(cOutRowData.c_state, 1, 2) & " " & cOutRowData.c_zip
                        Exit For
                    End If
                Case "Australia"
                    If Trim(cOutRowData.c_zip) = "ZNULL" Then
                    Else
                        ' Uses up to three state letters, cut to two for SA, NT and WA. "NSW"
                        ' stays "NSW", while a state of "WAX" becomes "WA".
                        Dim StateString As String = Mid(cOutRowData.c_state, 1, 3)
                        If Mid(cOutRowData.c_state, 1, 2) = "SA" Then StateString = "SA"
                        If Mid(cOutRowData.c_state, 1, 2) = "NT" Then StateString = "NT"
                        If Mid(cOutRowData.c_state, 1, 2) = "WA" Then StateString = "WA"
                        If Trim(cOutRowData.c_addr2) = "ZNULL" Then
                            cOutRowData.c_addr2 = Trim(cOutRowData.c_city) & " " & Trim(StateString) & " " & cOutRowData.c_zip
                            cOutRowData.c_addr3 = "ZNULL"
                            cOutRowData.c_addr4 = "ZNULL"
                            Exit For
                        ElseIf Trim(cOutRowData.c_addr3) = "ZNULL" Then
                            cOutRowData.c_addr3 = Trim(cOutRowData.c_city) & " " & Trim(StateString) & " " & cOutRowData.c_zip
                            cOutRowData.c_addr4 = "ZNULL"
                            Exit For
                        Else
                            cOutRowData.c_addr4 = Trim(cOutRowData.c_city) & " " & Trim(StateString) & " " & cOutRowData.c_zip
                            Exit For
                        End If
                    End If
                Case "United Kingdom"
                    If Trim(cOutRowData.c_zip) = "ZNULL" Then
                    Else
                        If Trim(cOutRowData.c_addr2) = "ZNULL" Then
                            ' The United Kingdom keeps the whole trimmed state. The zip is never
                            ' trimmed in any branch.
                            cOutRowData.c_addr2 = Trim(cOutRowData.c_city) & " " & Trim(cOutRowData.c_state) & " " & cOutRowData.c_zip
                            cOutRowData.c_addr3 = "ZNULL"
                            cOutRowData.c_addr4 = "ZNULL"
                            Exit For
                        ElseIf Trim(cOutRowData.c_addr3) = "ZNULL" Then
                            cOutRowData.c_addr3 = Trim(cOutRowData.c_city) & " " & Trim(cOutRowData.c_state) & " " & cOutRowData.c_zip
                            cOutRowData.c_addr4 = "ZNULL"
                            Exit For
                        Else
                            cOutRowData.c_addr4 = Trim(cOutRowData.c_city) & " " & Trim(cOutRowData.c_state) & " " & cOutRowData.c_zip
                            Exit For
                        End If
                    End If
            End Select

        Next

        If IsRowFound Then
            MsgBox("Customer Number - " & vp_CustNo & " NOT Found... please contact System Administrator...")
            vp_SkipLoad = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the first Billing row to a text file in the user's Personal folder and prints that
    ''' file. Only "S" writes lines, so for any other type the file is created empty.
    ''' </summary>
    Private Sub ZebraSDKPrtJob(ByVal cDoWhat As String)

        ' The same fixed file name is used on every call, and the StreamWriter overwrites any
        ' earlier copy.
        Dim strFilePath As String = Trim(Environment.GetFolderPath(Environment.SpecialFolder.Personal)) & "\Temp_ChopLabel.txt"
        Dim strPrintText As String = ""

        ' Create an instance of StreamWriter to write text to a file.
        Dim sw As TextWriter = New StreamWriter(strFilePath)

        ' Add some text to the file.
        Dim IncQuotes As Int16 = m_IncludeQuotes.CheckState

        Select Case cDoWhat
            Case "S"
                For Each myrow As DataRow In CustomerDataSet.Billing.Rows
                    ' Each of company, addr1, addr2 and addr3 becomes one line, and a null or
                    ' "ZNULL" value becomes "Skip". pd_PrintPage stops at the first "Skip", so
                    ' with a "ZNULL" company nothing after it prints.
                    strPrintText = "Skip"
                    If Not IsDBNull(myrow("c_company")) Then
                        If Trim(myrow("c_company")) <> "ZNULL" Then strPrintText = (Trim(myrow("c_company")))
                    End If
                    sw.WriteLine(strPrintText)

                    strPrintText = "Skip"
                    If Not IsDBNull(myrow("c_addr1")) Then
                        If Trim(myrow("c_addr1")) <> "ZNULL" Then strPrintText = (Trim(myrow("c_addr1")))
                    End If
                    sw.WriteLine(strPrintText)

                    strPrintText = "Skip"
                    If Not IsDBNull(myrow("c_addr2")) Then
                        If Trim(myrow("c_addr2")) <> "ZNULL" Then strPrintText = (Trim(myrow("c_addr2")))
                    End If
                    sw.WriteLine(strPrintText)

                    strPrintText = "Skip"
                    If Not IsDBNull(myrow("c_addr3")) Then
                        If Trim(myrow("c_addr3")) <> "ZNULL" Then strPrintText = (Trim(myrow("c_addr3")))
                    End If
                    sw.WriteLine(strPrintText)
                    Exit For
                Next
        End Select

        ' The writer must be closed so the text is flushed before the StreamReader opens the same
        ' file.
        sw.Close()
        sw.Dispose()

        If vp_Style = "4x2" Then m_LabHeight = 2
        If vp_Style = "4x3" Then m_LabHeight = 3
        ' Captured now so the file is deleted only when test mode is off.
        Dim PrtDelFile As Boolean = vp_TestModeOff

        Try
            ' Create a new StreamReader instance.
            streamToPrint = New StreamReader(strFilePath)
            ' The inner Finally closes the reader even when Print throws. The outer Catch then
            ' shows the error, for example an invalid printer name.
            Try
                printFont = New Font("Courier New", 12)
                Dim pd As New PrintDocument()
                AddHandler pd.PrintPage, AddressOf pd_PrintPage
                pd.PrinterSettings.PrinterName = vp_PrinterName
                ' PaperSize is in hundredths of an inch, so 400 x 200 is a 4 x 2 inch label, and
                ' the 25 margins are a quarter inch. Only Left and Top are set, so the other
                ' margins keep whatever the page settings already hold.
                pd.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("ChopLabels", 400, 200)
                pd.PrinterSettings.DefaultPageSettings.PaperSize = pd.DefaultPageSettings.PaperSize
                pd.DefaultPageSettings.Margins.Left = 25
                pd.DefaultPageSettings.Margins.Top = 25
                pd.DefaultPageSettings.Landscape = False
                pd.Print()
            Finally
                streamToPrint.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If My.Computer.FileSystem.FileExists(strFilePath) Then
            If PrtDelFile Then My.Computer.FileSystem.DeleteFile(strFilePath)
        End If

    End Sub

    ''' <summary>
    ''' Called by PrintDocument once per page, and it reads on from where the previous page stopped
    ''' in streamToPrint.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' Paper Width & Height
        Dim PaperWidth As Single = ev.PageSettings.PaperSize.Width
        Dim PaperHeight As Single = ev.PageSettings.PaperSize.Height
        ' Your Margin Bounds 
        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = ev.MarginBounds.Top
        Dim line As String = Nothing
        ' MsgBox is modal, so both boxes pause every page until they are dismissed.
        MsgBox("Bound Height - " & ev.MarginBounds.Height)
        ' Calculate the number of lines per page.
        linesPerPage = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)
        MsgBox("Lines - " & linesPerPage)
        ' Print each line of the file.
        While count < linesPerPage
            line = streamToPrint.ReadLine()
            ' The "Skip" test comes before the Nothing test. VB's Trim of Nothing returns an empty
            ' string, so the end of the file reaches the second check safely.
            If Trim(line) = "Skip" Then
                line = ""
                Exit While
            End If
            If line Is Nothing Then
                Exit While
            End If
            yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))
            ev.Graphics.DrawString(line, printFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
            count += 1
        End While
        ' If more lines exist, print another page. 
        If Trim(line) <> "" Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub

    Private Sub m_PrtDialog2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_PrtDialog.Click

        ' Read from the combo each time, so the selection at the moment of the click decides the
        ' printer.
        vp_PrinterName = Trim(ComboInstalledPrinters.Text)

        If vp_TestModeOff = False Then MsgBox(vp_PrinterName)

        ' The order type doubles as the job selector in ZebraSDKPrtJob.
        ZebraSDKPrtJob(vp_OrdType)

    End Sub

    Private Sub SetInstalledPrinters()

        Dim i As Int32
        Dim ipn As String = ""
        For i = 0 To PrinterSettings.InstalledPrinters.Count - 1
            ipn = PrinterSettings.InstalledPrinters.Item(i)
            ComboInstalledPrinters.Items.Add(ipn)
        Next
        If ComboInstalledPrinters.Items.Count = 0 Then Exit Sub
        ComboInstalledPrinters.SelectedIndex = 0

        Dim intMax As Int16 = ComboInstalledPrinters.Items.Count
        Dim intCount As Int16 = 0
        ' Printers are checked in list order, and each one is tested for "ZEBRA" before "CHOP". An
        ' earlier "CHOP" printer therefore beats a later "ZEBRA" one, and if neither word appears
        ' the first printer is selected.
        For intI As Int16 = 0 To intMax - 1
            ComboInstalledPrinters.SelectedIndex = intI
            If f_IsPrtNamePresent(ComboInstalledPrinters.Text, "ZEBRA") Then
                intCount = intI
                Exit For
            ElseIf f_IsPrtNamePresent(ComboInstalledPrinters.Text, "CHOP") Then
                intCount = intI
                Exit For
            End If
        Next
        ComboInstalledPrinters.SelectedIndex = intCount

    End Sub

    ''' <summary>
    ''' Returns "No Value" for an empty or Nothing input. Otherwise each comma becomes a space and
    ''' the result is trimmed, so "A,B" becomes "A B".
    ''' </summary>
    Function f_StripOutComma(ByVal strIn As String) As String

        If Len(strIn) = 0 Then
            Return "No Value"
        End If

        Dim cUseTo As String = ""
        Dim intMx As Int16 = Len(strIn)

        'Strip out Commas
        For intJ As Int16 = 1 To intMx
            If Mid(strIn, intJ, 1) = "," Then
                cUseTo = cUseTo & " "
            Else
                cUseTo = cUseTo & Mid(strIn, intJ, 1)
            End If
        Next intJ
        strIn = Trim(cUseTo)

        Return strIn

    End Function


    ''' <summary>
    ''' Only strIn is upper-cased, so strIn2 must already be upper case to match, as "ZEBRA" and
    ''' "CHOP" are. For example, "Zebra ZP 450" becomes "ZEBRA ZP 450", which matches "ZEBRA" at
    ''' position 1.
    ''' </summary>
    Function f_IsPrtNamePresent(ByVal strIn As String, ByRef strIn2 As String) As Boolean
        f_IsPrtNamePresent = False
        Dim cRetVal As String = Trim(strIn.ToUpper)
        Dim intMx As Int16 = Len(cRetVal)
        Dim cSchFor As String = Trim(strIn2)
        Dim intMx2 As Int16 = Len(cSchFor)

        For intI As Int32 = 1 To intMx
            ' Keeps the start position low enough that Mid always has strIn2's full length left to
            ' compare. An empty strIn2 matches any non-empty name.
            If intI <= intMx - (intMx2 - 1) Then
                If cSchFor = Mid(cRetVal, intI, intMx2) Then
                    f_IsPrtNamePresent = True
                    Exit For
                End If
            End If
        Next
        Return f_IsPrtNamePresent
    End Function

End Class
