''' <summary>
''' Partial form class whose controls are created in the designer half. Load and Save share
''' v_UserDefaults, a string of one-character flags: positions 1 to 21 belong to m_CheckBox1 to
''' m_CheckBox21 in the same order, and position 49 holds the number of days added for the default
''' required date.
''' </summary>
Public Class UserDefaults

    ''' <summary>
    ''' GetChar counts from 1 and throws an ArgumentException when the index is past the end of the
    ''' string, so v_UsersOptions must be at least 62 characters long when this form loads.
    ''' </summary>
    Private Sub Base_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If any one of option positions 62, 1 or 2 is "N", the global printer link is disabled.
        ' The private printer link is never disabled here.
        If GetChar(v_UsersOptions, 62) = "N" Then m_DefPrtGlobalLink.Enabled = False
        If GetChar(v_UsersOptions, 1) = "N" Then m_DefPrtGlobalLink.Enabled = False
        If GetChar(v_UsersOptions, 2) = "N" Then m_DefPrtGlobalLink.Enabled = False
        FormHeader.Text = v_cUserName
        ' Every box is cleared first, so only an explicit "Y" checks one. "N", a blank, any other
        ' character, or a position past the end of the string (where Mid returns "") all leave the
        ' box unchecked.
        m_CheckBox1.CheckState = CheckState.Unchecked
        m_CheckBox2.CheckState = CheckState.Unchecked
        m_CheckBox3.CheckState = CheckState.Unchecked
        m_CheckBox4.CheckState = CheckState.Unchecked
        m_CheckBox5.CheckState = CheckState.Unchecked
        m_CheckBox6.CheckState = CheckState.Unchecked
        m_CheckBox7.CheckState = CheckState.Unchecked
        m_CheckBox8.CheckState = CheckState.Unchecked
        m_CheckBox9.CheckState = CheckState.Unchecked
        m_CheckBox10.CheckState = CheckState.Unchecked
        m_CheckBox11.CheckState = CheckState.Unchecked
        m_CheckBox12.CheckState = CheckState.Unchecked
        m_CheckBox13.CheckState = CheckState.Unchecked
        m_CheckBox14.CheckState = CheckState.Unchecked
        m_CheckBox15.CheckState = CheckState.Unchecked
        m_CheckBox16.CheckState = CheckState.Unchecked
        m_CheckBox17.CheckState = CheckState.Unchecked
        m_CheckBox18.CheckState = CheckState.Unchecked
        m_CheckBox19.CheckState = CheckState.Unchecked
        m_CheckBox20.CheckState = CheckState.Unchecked
        m_CheckBox21.CheckState = CheckState.Unchecked
        If Mid(v_UserDefaults, 1, 1) = "Y" Then m_CheckBox1.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 2, 1) = "Y" Then m_CheckBox2.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 3, 1) = "Y" Then m_CheckBox3.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 4, 1) = "Y" Then m_CheckBox4.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 5, 1) = "Y" Then m_CheckBox5.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 6, 1) = "Y" Then m_CheckBox6.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 7, 1) = "Y" Then m_CheckBox7.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 8, 1) = "Y" Then m_CheckBox8.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 9, 1) = "Y" Then m_CheckBox9.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 10, 1) = "Y" Then m_CheckBox10.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 11, 1) = "Y" Then m_CheckBox11.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 12, 1) = "Y" Then m_CheckBox12.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 13, 1) = "Y" Then m_CheckBox13.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 14, 1) = "Y" Then m_CheckBox14.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 15, 1) = "Y" Then m_CheckBox15.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 16, 1) = "Y" Then m_CheckBox16.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 17, 1) = "Y" Then m_CheckBox17.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 18, 1) = "Y" Then m_CheckBox18.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 19, 1) = "Y" Then m_CheckBox19.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 20, 1) = "Y" Then m_CheckBox20.CheckState = CheckState.Checked
        If Mid(v_UserDefaults, 21, 1) = "Y" Then m_CheckBox21.CheckState = CheckState.Checked
        ' Position 49 is shown as it is stored. If it holds a flag letter instead of a digit, the
        ' box shows "0". For example, a stored "5" shows "5" and a stored "Y" shows "0". A string
        ' shorter than 49 characters leaves the box empty.
        m_TextBox49.Text = Mid(v_UserDefaults, 49, 1)
        If Mid(v_UserDefaults, 49, 1) = "Y" Or Mid(v_UserDefaults, 49, 1) = "N" Then m_TextBox49.Text = "0"
        ' Apply stays disabled until a checkbox is clicked or a day value passes validation, so
        ' opening and closing the form writes nothing.
        CmdSaveAll.Enabled = False
    End Sub

    ''' <summary>
    ''' Each line below rebuilds v_UserDefaults around one position n. It keeps the first n-1
    ''' characters, puts "Y" or "N" at n, then appends the rest, capping the length at 50. For box 3
    ''' that is Mid(s,1,2) &amp; flag &amp; Mid(s,4,47), which gives 2+1+47 = 50. The lines run in
    ''' order, so an empty string grows one flag at a time, reaching 21 characters after box 21.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        'Save Back Any Changes
        If m_CheckBox1.CheckState = CheckState.Checked Then v_UserDefaults = "Y" & Mid(v_UserDefaults, 2, 49) Else v_UserDefaults = "N" & Mid(v_UserDefaults, 2, 49)
        If m_CheckBox2.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 1) & "Y" & Mid(v_UserDefaults, 3, 48) Else v_UserDefaults = Mid(v_UserDefaults, 1, 1) & "N" & Mid(v_UserDefaults, 3, 48)
        If m_CheckBox3.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 2) & "Y" & Mid(v_UserDefaults, 4, 47) Else v_UserDefaults = Mid(v_UserDefaults, 1, 2) & "N" & Mid(v_UserDefaults, 4, 47)
        If m_CheckBox4.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 3) & "Y" & Mid(v_UserDefaults, 5, 46) Else v_UserDefaults = Mid(v_UserDefaults, 1, 3) & "N" & Mid(v_UserDefaults, 5, 46)
        If m_CheckBox5.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 4) & "Y" & Mid(v_UserDefaults, 6, 45) Else v_UserDefaults = Mid(v_UserDefaults, 1, 4) & "N" & Mid(v_UserDefaults, 6, 45)
        If m_CheckBox6.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 5) & "Y" & Mid(v_UserDefaults, 7, 44) Else v_UserDefaults = Mid(v_UserDefaults, 1, 5) & "N" & Mid(v_UserDefaults, 7, 44)
        If m_CheckBox7.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 6) & "Y" & Mid(v_UserDefaults, 8, 43) Else v_UserDefaults = Mid(v_UserDefaults, 1, 6) & "N" & Mid(v_UserDefaults, 8, 43)
        If m_CheckBox8.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 7) & "Y" & Mid(v_UserDefaults, 9, 42) Else v_UserDefaults = Mid(v_UserDefaults, 1, 7) & "N" & Mid(v_UserDefaults, 9, 42)
        If m_CheckBox9.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 8) & "Y" & Mid(v_UserDefaults, 10, 41) Else v_UserDefaults = Mid(v_UserDefaults, 1, 8) & "N" & Mid(v_UserDefaults, 10, 41)
        If m_CheckBox10.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 9) & "Y" & Mid(v_UserDefaults, 11, 40) Else v_UserDefaults = Mid(v_UserDefaults, 1, 9) & "N" & Mid(v_UserDefaults, 11, 40)
        If m_CheckBox11.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 10) & "Y" & Mid(v_UserDefaults, 12, 39) Else v_UserDefaults = Mid(v_UserDefaults, 1, 10) & "N" & Mid(v_UserDefaults, 12, 39)
        If m_CheckBox12.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 11) & "Y" & Mid(v_UserDefaults, 13, 38) Else v_UserDefaults = Mid(v_UserDefaults, 1, 11) & "N" & Mid(v_UserDefaults, 13, 38)
        If m_CheckBox13.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 12) & "Y" & Mid(v_UserDefaults, 14, 37) Else v_UserDefaults = Mid(v_UserDefaults, 1, 12) & "N" & Mid(v_UserDefaults, 14, 37)
        If m_CheckBox14.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 13) & "Y" & Mid(v_UserDefaults, 15, 36) Else v_UserDefaults = Mid(v_UserDefaults, 1, 13) & "N" & Mid(v_UserDefaults, 15, 36)
        If m_CheckBox15.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 14) & "Y" & Mid(v_UserDefaults, 16, 35) Else v_UserDefaults = Mid(v_UserDefaults, 1, 14) & "N" & Mid(v_UserDefaults, 16, 35)
        If m_CheckBox16.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 15) & "Y" & Mid(v_UserDefaults, 17, 34) Else v_UserDefaults = Mid(v_UserDefaults, 1, 15) & "N" & Mid(v_UserDefaults, 17, 34)
        If m_CheckBox17.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 16) & "Y" & Mid(v_UserDefaults, 18, 33) Else v_UserDefaults = Mid(v_UserDefaults, 1, 16) & "N" & Mid(v_UserDefaults, 18, 33)
        If m_CheckBox18.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 17) & "Y" & Mid(v_UserDefaults, 19, 32) Else v_UserDefaults = Mid(v_UserDefaults, 1, 17) & "N" & Mid(v_UserDefaults, 19, 32)
        If m_CheckBox19.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 18) & "Y" & Mid(v_UserDefaults, 20, 31) Else v_UserDefaults = Mid(v_UserDefaults, 1, 18) & "N" & Mid(v_UserDefaults, 20, 31)
        If m_CheckBox20.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 19) & "Y" & Mid(v_UserDefaults, 21, 30) Else v_UserDefaults = Mid(v_UserDefaults, 1, 19) & "N" & Mid(v_UserDefaults, 21, 30)
        If m_CheckBox21.CheckState = CheckState.Checked Then v_UserDefaults = Mid(v_UserDefaults, 1, 20) & "Y" & Mid(v_UserDefaults, 22, 29) Else v_UserDefaults = Mid(v_UserDefaults, 1, 20) & "N" & Mid(v_UserDefaults, 22, 29)
        ' Positions 1 to 48 are kept, the trimmed day text goes at 49, and position 50 is kept. If
        ' the string is shorter than 48 characters, it is padded with spaces to 48 first. For
        ' example, 21 flags plus "3" gives 49 characters, with the digit at position 49.
        v_UserDefaults = Mid(v_UserDefaults, 1, 48).PadRight(48) & Trim(m_TextBox49.Text) & Mid(v_UserDefaults, 50, 1)

        ' The record key is the first three characters of v_UserSelName. The adapter clears the
        ' Users table before filling, so the table holds only the rows this query returns.
        Dim v_ModCode As String
        v_ModCode = Mid(v_UserSelName, 1, 3)
        Me.UsersTableAdapter.FillByUserID(Me.SystemDataSet.Users, v_ModCode)
        With SystemDataSet.Users
            ' Deleted rows are skipped because reading a field of a deleted row throws. Only the
            ' first row whose trimmed c_userid equals the code is changed. If no row matches, no
            ' row is changed and UpdateAll has nothing to write.
            For Each row As DataRow In .Rows
                If row.RowState <> DataRowState.Deleted Then
                    If Trim(CStr(row("c_userid"))) = v_ModCode Then
                        row("c_defaults") = v_UserDefaults
                        ' EndEdit commits any pending edit on the binding source, so the new
                        ' c_defaults value is in the table when UpdateAll runs.
                        UsersBindingSource.EndEdit()
                        Exit For
                    End If
                End If
            Next
        End With
        ' UsersTableAdapter is the only adapter set on the manager, so only Users rows are
        ' written. If the write fails, the message is shown and the form still closes, while
        ' v_UserDefaults in memory already holds the new flags.
        Try
            Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' One shared handler for all 21 boxes enables Apply; the flag string itself is only read back
    ''' when Apply is clicked.
    ''' </summary>
    Private Sub AnyClick(sender As Object, e As EventArgs) Handles m_CheckBox9.Click, m_CheckBox8.Click, m_CheckBox7.Click, m_CheckBox6.Click, m_CheckBox5.Click, m_CheckBox4.Click, m_CheckBox3.Click, m_CheckBox2.Click, m_CheckBox13.Click, m_CheckBox12.Click, m_CheckBox11.Click, m_CheckBox10.Click, m_CheckBox1.Click, m_CheckBox20.Click, m_CheckBox17.Click, m_CheckBox16.Click, m_CheckBox15.Click, m_CheckBox14.Click, m_CheckBox21.Click, m_CheckBox19.Click, m_CheckBox18.Click
        CmdSaveAll.Enabled = True
    End Sub

    ''' <summary>
    ''' Bound to Validated, so it runs after focus has left the box. v_Msg and v_MsgIcon are
    ''' assigned before p_GetOkOnly is called. When the text fails the check, focus is sent back
    ''' to the box and Apply keeps its current state.
    ''' </summary>
    Private Sub m_TextBox49_Validated(sender As Object, e As EventArgs) Handles m_TextBox49.Validated
        v_Msg = "Invalid Input - Must be a single digit 0-9"
        If Not f_IsValidID1d(m_TextBox49.Text) Then
            v_MsgIcon = 3
            p_GetOkOnly()
            m_TextBox49.Focus()
        Else
            CmdSaveAll.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens SetDefPrinters modally with mode "U" and the same three-character user code that Save
    ''' uses. ShowDialog does not dispose the form when it closes, so Using disposes it after the
    ''' dialog returns.
    ''' </summary>
    Private Sub m_DefPrintersLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_DefPrintersLink.LinkClicked
        Using Setup As New SetDefPrinters
            Setup.ReceiveVars("U", Mid$(v_UserSelName, 1, 3))
            Setup.TopLevel = True
            Setup.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Same dialog with mode "G" and the first three characters of v_CompNo. This link can only be
    ''' clicked when Load left it enabled.
    ''' </summary>
    Private Sub m_DefPrtGlobalLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_DefPrtGlobalLink.LinkClicked
        Using Setup As New SetDefPrinters
            Setup.ReceiveVars("G", Mid$(v_CompNo, 1, 3))
            Setup.TopLevel = True
            Setup.ShowDialog()
        End Using
    End Sub


End Class
