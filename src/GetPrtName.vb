Imports System.Drawing.Printing

Public Class GetPrtName

    Dim vp_PrinterName As String = ""
    Dim vp_TestModeOn As Boolean = False

    'Change to Print the Doc
    Dim vp_PrtSearchText As String = "INVOICE"
    Dim vp_TypeSubID As String = "02"

    Dim vp_TypeKeyID As String = Mid(v_CompNo, 1, 3)
    Dim vp_UserID As String = Mid(v_UserSelName, 1, 3)

    ''' <summary>
    ''' Must be called before the form is shown, because Load reads the sub ID set here; "WORK"
    ''' becomes the warehouse search with sub ID 01, and any other text keeps sub ID 02 and is
    ''' itself the fallback search text.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cPrtSearchText As String)
        vp_PrtSearchText = cPrtSearchText
        If Trim(vp_PrtSearchText) = "WORK" Then
            vp_PrtSearchText = "WAREHOUSE"
            vp_TypeSubID = "01"
        End If
    End Sub


    ''' <summary>
    ''' Order matters: the search text must be settled by LoadData before SetInstalledPrinters uses
    ''' it; "NOGOOD" is sent for slot 12 up front, and only the Print click sends a printer name
    ''' over it.
    ''' </summary>
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.m_PrtVersion.Text = "Default - v1.2"

        LoadData()
        SetInstalledPrinters()

        p_PassValuesC(12, "NOGOOD")


    End Sub

    ''' <summary>
    ''' Company rows are scanned before user rows, so a user-level setting replaces the company one;
    ''' within each pass the last matching row wins, and with no match the text from ReceiveVars or
    ''' the initial value stays.
    ''' </summary>
    Private Sub LoadData()

        p_ProGressBar(True, "Retrieving System Data...", 3)


        'MAIN
        Me.SysMiscTableAdapter.FillByTypeSet(Me.SystemDataSet.SysMisc, "00")

        p_ProGressBar(False, "Retrieving System System Data...", 2)

        Dim dtDatatable As DataTable = SystemDataSet.SysMisc
        For Each dtRow In dtDatatable.Rows
            If dtRow.c_typecode = "00" And dtRow.c_typekeyid = vp_TypeKeyID Then
                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If
                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If

                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If

                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If

            End If
        Next

        'User Level 
        For Each dtRow In dtDatatable.Rows
            If dtRow.c_typecode = "00" And dtRow.c_typekeyid = vp_UserID Then

                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If
                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If

                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If

                If dtRow.c_typesubid = vp_TypeSubID Then
                    vp_PrtSearchText = Trim(dtRow.c_miscchr100)
                End If

            End If
        Next


        ' Hides the progress bar that p_ProGressBar was given before the fill.
        DeclareSystemVar.v_WorkProGressBar.Hide()


    End Sub

    Private Sub m_PrtDialog2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_PrtDialog.Click

        ' Trimmed combo text is the chosen printer sent for slot 12 before the dialog closes.
        vp_PrinterName = Trim(ComboInstalledPrinters.Text)

        If vp_TestModeOn = True Then
            MsgBox(vp_PrinterName)
        End If

        p_PassValuesC(12, vp_PrinterName)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Lists every installed printer, then selects the first whose name contains the search text,
    ''' or index 0 when none does; with no printer installed nothing is selected.
    ''' </summary>
    Private Sub SetInstalledPrinters()

        Dim i As Integer
        Dim prtName As String = ""


        For i = 0 To PrinterSettings.InstalledPrinters.Count - 1
            prtName = PrinterSettings.InstalledPrinters(i)
            ComboInstalledPrinters.Items.Add(prtName)
        Next i

        If ComboInstalledPrinters.Items.Count = 0 Then Exit Sub
        ComboInstalledPrinters.SelectedIndex = 0

        Dim nPrinters As Int16 = ComboInstalledPrinters.Items.Count
        'Check to see if the Invoice Printer is present
        Dim i2 As Int16 = 0
        Dim nChoicePrinter As Int16 = 0

        For i2 = 0 To nPrinters - 1
            ' Each item is selected in turn so that the combo's Text gives its name for the test.
            ComboInstalledPrinters.SelectedIndex = i2
            If f_IsPrtNamePresent(ComboInstalledPrinters.Text, vp_PrtSearchText) = True Then
                nChoicePrinter = i2
                Exit For
            End If
        Next
        ComboInstalledPrinters.SelectedIndex = nChoicePrinter

    End Sub

    ''' <summary>
    ''' Replaces each comma with a space and trims the result, so "A,B" gives "A B"; an empty input
    ''' returns "No Value".
    ''' </summary>
    Public Function f_StripOutComma(ByVal strIn As String) As String

        If Len(strIn) = 0 Then
            f_StripOutComma = "No Value"
            Exit Function
        End If

        Dim i As Int16
        Dim j As Int16
        Dim ch As String

        Dim strOut As String = ""

        j = Len(strIn)

        For i = 1 To j
            ch = Mid(strIn, i, 1)
            If ch = "," Then  'skip
                strOut = strOut & " "
            Else
                strOut = strOut & Mid(strIn, i, 1)
            End If
        Next

        strIn = Trim(strOut)

        f_StripOutComma = strIn

    End Function

    ''' <summary>
    ''' Case-insensitive substring test on trimmed text: for "HP Invoice 2" (n=12) and "invoice"
    ''' (m=7), start positions 1 to 6 are tried and position 4 matches; when m exceeds n no position
    ''' is tried and the result stays False.
    ''' </summary>
    Public Function f_IsPrtNamePresent(ByVal strIn As String, ByRef strIn2 As String) As Boolean
        Dim n As Int16
        Dim m As Int16
        f_IsPrtNamePresent = False

        n = Len(Trim(strIn.ToUpper))
        m = Len(Trim(strIn2.ToUpper))

        Dim strTest As String
        Dim strTest2 As String = Trim(strIn2.ToUpper)

        Dim i As Integer
        For i = 1 To n
            ' Limits start positions to those where a full m-character window still fits inside
            ' the name.
            If i <= (n - (m - 1)) Then
                strTest = Mid(Trim(strIn.ToUpper), i, m)

                If strTest2 = strTest Then
                    f_IsPrtNamePresent = True
                    Exit For
                End If
            End If
        Next
    End Function



End Class
