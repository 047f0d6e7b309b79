Imports System.IO
Imports System.Resources
Imports System.AppDomain

Public Class EULA

    Private Sub EULA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If this manifest name does not match the embedded RTF resource,
        ' GetManifestResourceStream returns Nothing and the licence text cannot be loaded.
        Dim stream As Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("EvmeRel.License_Agreement.rtf")
        RichTextBox1.LoadFile(stream, RichTextBoxStreamType.RichText)
        stream.Close()

        MainInfo.Text = "ElmeTra Software" & vbCrLf & _
                        "Sampletown, Exampleshire" & vbCrLf & _
                        "(555)010-0199" & vbCrLf & _
                        "______________________________________________" & vbCrLf & _
                        "Product Version: " & Trim(v_ProductVersion) & _
                        "   Build: " & Trim(My.Application.Info.Trademark.ToString) & vbCrLf & _
                        Trim(My.Application.Info.Copyright.ToString) & " - " & _
                        Trim(My.Application.Info.CompanyName.ToString) & " - " & _
                        "All rights reserved."

        ' Apply is disabled and the box cleared on every load, so acceptance always needs a fresh
        ' tick in this session.
        CmdApply.Enabled = False
        iAgreeCheck.CheckState = CheckState.Unchecked

    End Sub

    ''' <summary>
    ''' A CheckBox toggles its state before raising Click, so the CheckState read here is already
    ''' the new value.
    ''' </summary>
    Private Sub IAgreeCheck_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iAgreeCheck.Click
        If iAgreeCheck.CheckState = CheckState.Checked Then
            CmdApply.Enabled = True
        Else
            CmdApply.Enabled = False
        End If
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        'Close Agreement, and start application 
        If iAgreeCheck.CheckState = CheckState.Checked Then
            ' Slot 10 is written only when the box is ticked; otherwise the form closes with
            ' nothing passed.
            p_PassValuesC(10, "GOOD")
        End If
        Me.Close()
    End Sub
    Private Sub AnyForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' This reads the same slot 10 that Apply writes; a trimmed value of "NoIagree" hides both
        ' agree controls, leaving the text display only.
        If Trim(f_ReturnValuesC(10, 1)) = "NoIagree" Then
            'don't display option to "I Agree"
            CmdApply.Visible = False
            iAgreeCheck.Visible = False
        End If
    End Sub
End Class
