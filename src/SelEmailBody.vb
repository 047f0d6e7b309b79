''' <summary>
''' Combo index picks one of four template codes, LoadReport reads the matching RTF file into the
''' read-only preview, Convert fills RichTextBox2 with the HTML text, and Import copies that text
''' into the shared v_eMailBodyInHTML before closing.
''' </summary>
Public Class SelEmailBody
    Dim vp_LoadPath1 As String = ""
    Dim vp_SavePath1 As String = ""
    Dim vp_ReportType As String = ""
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_RptName As String = ""
    Dim vp_AppStartUpPath As String = System.Windows.Forms.Application.StartupPath

    Private Sub Base_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting the index raises SelectedIndexChanged, so template 09 is loaded before the form
        ' is first shown.
        m_ReportCombo.SelectedIndex = 0

        ' The shared result keeps this text unless Import is clicked, which is what the caller is
        ' left with if the form is closed any other way.
        v_eMailBodyInHTML = "Nothing"

    End Sub

    Private Sub LoadReport()
        ' Example: combo index 2 gives code "11", so the file read is
        ' StartupPath\LetterSys\FrmLetter_11.rtf.
        vp_RptName = "FrmLetter_" & Trim(vp_ReportType) & ".rtf"

        Me.FormHeader.Text = "Form eMail Body " & Trim(vp_ReportType) & " - " & vp_RptName
        vp_LoadPath1 = Trim(vp_AppStartUpPath) & "\LetterSys\" & vp_RptName
        vp_SavePath1 = Trim(vp_AppStartUpPath) & "\LetterSys\" & vp_RptName

        Try
            p_ProGressBar(True, "Loading eMail Body Form - " & vp_RptName, 1)
            Me.RichTextBox1.LoadFile(vp_LoadPath1, RichTextBoxStreamType.RichText)
            p_ProGressBar(False, "Loading eMail Body Form - " & vp_RptName, 0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
        ' Hide sits outside the Try, so the progress bar is removed even when LoadFile throws and
        ' only the message box was shown.
        v_WorkProGressBar.Hide()

        ' A template change always clears the converted text and disables Import, so HTML from an
        ' earlier template cannot be imported.
        vp_AllowSaveAll = False
        Me.CmdSaveAll.Enabled = False
        Me.CmdInsert.Enabled = True
        Me.RichTextBox2.Text = ""
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        vp_AllowSaveAll = False
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub m_ReportCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ReportCombo.SelectedIndexChanged
        ' Indexes 0 to 3 match the four combo items in order; any other index leaves the previous
        ' code in place.
        Select Case m_ReportCombo.SelectedIndex
            Case 0
                vp_ReportType = "09"
            Case 1
                vp_ReportType = "10"
            Case 2
                vp_ReportType = "11"
            Case 3
                vp_ReportType = "12"
        End Select
        LoadReport()
    End Sub

    Private Sub CmdInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInsert.Click

        p_ProGressBar(True, "Inserting eMail Body - " & vp_RptName, 1)

        Me.CmdInsert.Enabled = False
        vp_AllowSaveAll = False
        Me.RichTextBox2.Text = sRTF_To_HTML("ThisIsNotUsed")

        If vp_AllowSaveAll Then Me.CmdSaveAll.Enabled = True

        v_WorkProGressBar.Hide()

    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        ' The HTML is passed back as the plain text of RichTextBox2.
        v_eMailBodyInHTML = Me.RichTextBox2.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turns the rich text shown in RichTextBox1 into HTML: a span for each run of the same font
    ''' and colour (bold, italic and underline kept), line breaks as &lt;br&gt; and the HTML
    ''' characters escaped. The text is read from the box itself; sRTF is not read. The converted text may then be
    ''' imported (vp_AllowSaveAll).
    ''' </summary>
    Private Function sRTF_To_HTML(ByVal sRTF As String) As String
        Dim sHTML As New System.Text.StringBuilder
        Dim sText As String = RichTextBox1.Text
        Dim vLastFont As Font = Nothing
        Dim vLastColor As Color = Color.Empty
        Dim vSpanOpen As Boolean = False

        sHTML.Append("<html><body>")
        For i As Integer = 0 To sText.Length - 1
            RichTextBox1.Select(i, 1)
            Dim vFont As Font = RichTextBox1.SelectionFont
            Dim vColor As Color = RichTextBox1.SelectionColor
            If vFont IsNot Nothing AndAlso (vLastFont Is Nothing OrElse Not vFont.Equals(vLastFont) OrElse vColor <> vLastColor) Then
                If vSpanOpen Then sHTML.Append("</span>")
                sHTML.Append("<span style=""font-family:" & vFont.Name &
                             ";font-size:" & vFont.SizeInPoints.ToString(System.Globalization.CultureInfo.InvariantCulture) & "pt" &
                             ";color:" & ColorTranslator.ToHtml(Color.FromArgb(vColor.ToArgb)) & ";")
                If vFont.Bold Then sHTML.Append("font-weight:bold;")
                If vFont.Italic Then sHTML.Append("font-style:italic;")
                If vFont.Underline Then sHTML.Append("text-decoration:underline;")
                sHTML.Append(""">")
                vSpanOpen = True
                vLastFont = vFont
                vLastColor = vColor
            End If
            Select Case sText.Chars(i)
                Case ControlChars.Lf
                    sHTML.Append("<br>" & vbCrLf)
                Case ControlChars.Cr
                Case ControlChars.Tab
                    sHTML.Append("&nbsp;&nbsp;&nbsp;&nbsp;")
                Case "<"c
                    sHTML.Append("&lt;")
                Case ">"c
                    sHTML.Append("&gt;")
                Case "&"c
                    sHTML.Append("&amp;")
                Case """"c
                    sHTML.Append("&quot;")
                Case Else
                    sHTML.Append(sText.Chars(i))
            End Select
        Next
        If vSpanOpen Then sHTML.Append("</span>")
        sHTML.Append("</body></html>")
        RichTextBox1.Select(0, 0)
        vp_AllowSaveAll = True
        Return sHTML.ToString
    End Function

End Class
