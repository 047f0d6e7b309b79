Imports System.Windows.Forms

'====================================================================================================
'THE EVENTS THAT TRIGGER ON EVERY SINGLE EVENT THAT OCCURS ON THIS FORM
'====================================================================================================
Partial Public Class TestForm1
    Inherits System.Windows.Forms.Form

    'Only used for Deligates
    Private Delegate Sub RapItUpEventHandler(ByVal m_UpdWhat As String)
    Private m_InventoryDataSetClone As DataSet

    Friend WithEvents rerun As System.Windows.Forms.Button
    Friend WithEvents BomKitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents updgrid As System.Windows.Forms.Button
    Friend WithEvents VendorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox

    'Posting value on Main Screen which is add it with i
    Private Sub TestComponent1_UpdProgressBar(ByVal t_Title As String) Handles TestComponent1.UpdProgressBar
        ' If this event arrives from a thread other than the UI thread, it is passed on to the
        ' UI thread so that p_ProGressBar touches form controls only there.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(Sub() TestComponent1_UpdProgressBar(t_Title)))
            Return
        End If
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub TestComponent1_CalculateComplete(mnothing As Decimal, mAnswer As Decimal) Handles TestComponent1.CalculateComplete
        ' "N2" gives two decimals with group separators; for example 1234.5 becomes "1,234.50"
        ' under an en-US culture. The text is only stored here and appears in m_Answer when
        ' Button2 is clicked.
        vAnswer = mAnswer.ToString("N2")
    End Sub

    Private Sub TestComponent1_LoadInventoryComplete(ByRef cDataSetClone As DataSet) Handles TestComponent1.LoadInventoryComplete
        If Me.InvokeRequired Then
            Dim ds As DataSet = cDataSetClone
            Me.BeginInvoke(New MethodInvoker(Sub() TestComponent1_LoadInventoryComplete(ds)))
            Return
        End If
        ' Keeps the loaded DataSet so that fUpdMyDataSets, and later updgrid, can merge it into
        ' the bound InventoryDataSet. fUpdMyDataSets re-enables rerun when it finishes.
        m_InventoryDataSetClone = cDataSetClone
        Me.rerun.Enabled = False
        Me.updgrid.Enabled = True
        fUpdMyDataSets()
    End Sub

    Private Sub TestComponent1_LoadInventoryError(ByVal t_Message As String) Handles TestComponent1.LoadInventoryError
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(Sub() TestComponent1_LoadInventoryError(t_Message)))
            Return
        End If
        ' The load stopped: the progress display is hidden, the error is shown, and rerun is
        ' enabled so the user can try again.
        v_WorkProGressBar.Hide()
        MsgBox(t_Message, MsgBoxStyle.Critical)
        Me.rerun.Enabled = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i As Decimal = 0
        ' TryParse sets i to 0 when the text is empty or not a number, so "abc" sends 0 to the
        ' component.
        Decimal.TryParse(Me.m_Input.Text, i)
        Me.TestComponent1.varInput = i
        Me.TestComponent1.WhatThread(1, "TestForm1", True)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Both grid buttons stay disabled until LoadInventoryComplete enables updgrid and
        ' fUpdMyDataSets enables rerun.
        Me.updgrid.Enabled = False
        Me.m_Answer.Text = vAnswer
        Me.m_Answer.Refresh()
        Me.rerun.Enabled = False
        p_ProGressBar(True, "Retrieving Inventory Data...", 4)
        Me.TestComponent1.WhatThread(2, "TestForm1", True)
    End Sub

    Private Sub InventoryBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles InventoryBindingNavigatorSaveItem.Click
        ' Validate commits the focused cell's pending value and EndEdit pushes the current row
        ' into the DataSet; only then does UpdateAll see every edit to write back through the
        ' table adapters.
        Me.Validate()
        Me.InventoryBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)
    End Sub

    Private Sub TestForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clone copies only the schema, with no rows, so a merge before any load adds nothing.
        m_InventoryDataSetClone = Me.InventoryDataSet.Clone()
        Me.updgrid.Enabled = False
        Me.rerun.Enabled = False

    End Sub

    Private Sub fUpdMyDataSets()
        p_ProGressBar(False, "Finalizing Inventory Data...", 3)
        ' DataTable.Merge matches rows by primary key, so a second merge of the same data updates
        ' keyed rows instead of adding them again. Tables without a key get the rows appended.
        Me.InventoryDataSet.Inventory.Merge(m_InventoryDataSetClone.Tables("Inventory"))
        Me.InventoryDataGridView.Refresh()
        Me.InventoryDataSet.BomKit.Merge(m_InventoryDataSetClone.Tables("BomKit"))
        Me.BomKitDataGridView.Refresh()
        Me.InventoryDataSet.Vendor.Merge(m_InventoryDataSetClone.Tables("Vendor"))
        Me.VendorDataGridView.Refresh()
        p_ProGressBar(False, "Completed Process......", 3)
        ' The progress display is hidden only after all three tables are merged.
        v_WorkProGressBar.Hide()
        Me.rerun.Enabled = True
    End Sub

    Private Sub rerun_Click(sender As Object, e As EventArgs) Handles rerun.Click
        Me.rerun.Enabled = False
        ' Each table is emptied before the reload so that the next merge starts from no rows.
        Me.InventoryDataSet.Inventory.Clear()
        Me.InventoryDataGridView.Refresh()
        Me.InventoryDataSet.BomKit.Clear()
        Me.BomKitDataGridView.Refresh()
        Me.InventoryDataSet.Vendor.Clear()
        Me.VendorDataGridView.Refresh()
        p_ProGressBar(True, "Retrieving Inventory Data...", 4)
        Me.TestComponent1.WhatThread(2, "TestForm1", True)
    End Sub

    Private Sub updgrid_Click(sender As Object, e As EventArgs) Handles updgrid.Click
        fUpdMyDataSets()
        Me.updgrid.Enabled = False
        Me.rerun.Enabled = True
    End Sub

    ''' <summary>
    ''' Does the same clear-and-reload as rerun_Click but leaves the button states unchanged.
    ''' </summary>
    Private Sub sload()
        Me.InventoryDataSet.Inventory.Clear()
        Me.InventoryDataGridView.Refresh()
        Me.InventoryDataSet.BomKit.Clear()
        Me.BomKitDataGridView.Refresh()
        Me.InventoryDataSet.Vendor.Clear()
        Me.VendorDataGridView.Refresh()
        p_ProGressBar(True, "Retrieving Inventory Data...", 4)
        Me.TestComponent1.WhatThread(2, "TestForm1", True)
    End Sub

    Private Sub LoadHTML()
        ' Converts RichTextBox1's rich text to HTML by pasting it through the clipboard into a
        ' blank browser document that is put in design mode.
        Dim wb = New WebBrowser
        ' Each timer tick runs one step in its own pass of the message loop, so a clipboard copy
        ' or paste finishes before the next step reads its result.
        Dim tmr = New Timer With {.Interval = 7}
        Dim docloaded = False 'Did the page load?
        Dim tickcount = 0

        AddHandler wb.DocumentCompleted, Sub(o,
                                             a)
                                             'actions to take when page has loaded
                                             If docloaded Then Exit Sub
                                             docloaded = True
                                             'Make it so you can edit the html
                                             wb.Document.DomDocument.designMode = "On"
                                             tmr.Start()

                                         End Sub 'a.document loaded event

        AddHandler tmr.Tick, Sub(o,
                                 a)
                                 tickcount += 1
                                 ' Tick 1 copies the RTF to the clipboard and replaces whatever
                                 ' was there. Tick 2 pastes it into the editable document, tick 3
                                 ' reads back the generated markup and leaves design mode, and any
                                 ' later tick stops the timer.
                                 Select Case tickcount
                                     Case 1
                                         RichTextBox1.SelectAll()
                                         RichTextBox1.Copy()
                                     Case 2
                                         wb.Document.ExecCommand("Paste", False, Nothing)
                                     Case 3
                                         Dim html As String = wb.DocumentText
                                         wb.Document.DomDocument.designMode = "Off"
                                         RichTextBox2.Text = html
                                     Case Else
                                         tmr.Stop()
                                 End Select
                             End Sub

        ' Navigating to about:blank gives the browser an empty document to edit. Its
        ' DocumentCompleted event starts the chain above.
        wb.Navigate("about:blank")

    End Sub

    Private Sub m_LoadRTF()
        vp_ReportType = "09"
        ' For example, type "09" gives FrmLetter_09.rtf, which is looked for in the LetterSys
        ' folder under vp_AppStartUpPath.
        vp_RptName = "FrmLetter_" & Trim(vp_ReportType) & ".rtf"
        vp_LoadPath1 = Trim(Me.vp_AppStartUpPath) & "\LetterSys\" & vp_RptName
        ' The save path is built exactly like the load path, so both point to the same file.
        vp_SavePath1 = Trim(Me.vp_AppStartUpPath) & "\LetterSys\" & vp_RptName
        Try
            p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
            RichTextBox1.LoadFile(vp_LoadPath1, System.Windows.Forms.RichTextBoxStreamType.RichText)
            p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)
        Catch ex As Exception
            ' If the load fails, the progress display is hidden before the message box, and
            ' RichTextBox1 keeps its earlier contents.
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Reached on both the success and failure paths.
        v_WorkProGressBar.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        m_LoadRTF()
        ' RichTextBox1.Text is the plain-text content of the loaded template, and it is what
        ' sRTF_To_HTML receives. This runs even when m_LoadRTF has failed.
        RichTextBox2.Text = sRTF_To_HTML(RichTextBox1.Text)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Each value is stored under 12 and then read twice with key {12, 1}. The two reads show
        ' whether reading leaves the stored value in place, and the second store shows whether it
        ' replaces the first.
        p_PassValuesC(12, "Testing from EvmeRel 2015 - One")
        Dim c As String = f_ReturnValuesC(12, 1)
        MsgBox("1st Send - " & c)
        c = f_ReturnValuesC(12, 1)
        MsgBox("2nd Send - " & c)

        p_PassValuesC(12, "Testing from EvmeRel 2015 - Two")
        c = f_ReturnValuesC(12, 1)
        MsgBox("3rd Send - " & c)
        c = f_ReturnValuesC(12, 1)
        MsgBox("4th Send - " & c)

    End Sub

    ''' <summary>
    ''' Turns the rich text shown in RichTextBox1 into HTML: a span for each run of the same font
    ''' and colour (bold, italic and underline kept), line breaks as &lt;br&gt; and the HTML
    ''' characters escaped. The text is read from the box itself; sRTF is not read.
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
        Return sHTML.ToString
    End Function

End Class 'TestForm1
