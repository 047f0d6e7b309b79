''' <summary>
''' Printer search texts (SysMisc type 00, sub ids 01 work order, 02 invoice, 03 and 04 labels) that GetPrtName
''' matches against the installed printers: mode "U" edits the rows of one user (key = user id), which
''' GetPrtName reads after, and so over, the rows of mode "G" (key = company code).
''' </summary>
Public Class SetDefPrinters
    Dim vp_Mode As String = "U"
    Dim vp_TypeKeyID As String = ""

    Private Sub SetDefPrinters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SysMiscTableAdapter.Fill(Me.SystemDataSet.SysMisc)
        AddMissingRows()
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.SysMiscBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.SysMiscTableAdapter.Fill(Me.SystemDataSet.SysMisc)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Call before the form is shown: mode "U" or "G" and the three-character user or company code.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cMode As String, ByVal cTypeKeyID As String)
        vp_Mode = cMode
        vp_TypeKeyID = cTypeKeyID
    End Sub

    ''' <summary>
    ''' Shows only this key's rows and adds the ones it lacks, with the texts Upd002 gives the
    ''' company rows; keys continue the count the way Upd002 builds them.
    ''' </summary>
    Private Sub AddMissingRows()
        If vp_Mode = "G" Then
            FormHeader.Text = "Default Printers - Global " & vp_TypeKeyID
        Else
            FormHeader.Text = "Default Printers - User " & vp_TypeKeyID
        End If
        Me.SysMiscBindingSource.Filter = "c_typecode = '00' AND c_typekeyid = '" & vp_TypeKeyID & "'"
        Me.SysMiscBindingSource.Sort = "c_typesubid"
        Dim vl_SubIDs() As String = {"01", "02", "03", "04"}
        Dim vl_Texts() As String = {"Warehouse", "Invoice", "Zebra", "Zebra"}
        Dim vl_NumRecords As Integer = Me.SystemDataSet.SysMisc.Rows.Count
        For i As Integer = 0 To 3
            If Me.SystemDataSet.SysMisc.Select("c_typecode = '00' AND c_typekeyid = '" & vp_TypeKeyID & "' AND c_typesubid = '" & vl_SubIDs(i) & "'").Length = 0 Then
                Dim p_Row As DataRow = Me.SystemDataSet.SysMisc.NewRow()
                Dim p_Keyid As String
                Do
                    vl_NumRecords = vl_NumRecords + 1
                    p_Keyid = Microsoft.VisualBasic.Right("000" & CStr(vl_NumRecords), 3)
                Loop While Me.SystemDataSet.SysMisc.Select("c_keyid = '" & p_Keyid & "'").Length > 0
                p_Row.Item("c_keyid") = p_Keyid
                p_Row.Item("c_miscchr100") = vl_Texts(i)
                p_Row.Item("c_miscchr50") = "na"
                p_Row.Item("c_miscchr25") = "na"
                p_Row.Item("c_miscchr10") = "na"
                p_Row.Item("c_miscchr3") = "na"
                p_Row.Item("c_miscchr1") = "n"
                p_Row.Item("c_miscdec12") = "0.00"
                p_Row.Item("c_miscdec14") = "0.0000"
                p_Row.Item("c_miscint10") = "0"
                p_Row.Item("c_miscbit1") = False
                p_Row.Item("c_miscbit2") = False
                p_Row.Item("c_dteadded") = Now
                p_Row.Item("c_typecode") = "00"
                p_Row.Item("c_typekeyid") = vp_TypeKeyID
                p_Row.Item("c_typesubid") = vl_SubIDs(i)
                Me.SystemDataSet.SysMisc.Rows.Add(p_Row)
            End If
        Next
    End Sub
End Class
