Public Class MnuOptions
    ''' <summary>
    ''' One Y/N character per option, at position c_storeid; read on Load and rewritten in place by
    ''' Apply.
    ''' </summary>
    Dim vp_cOptions As String = ""
    Dim vp_cSelName As String = ""

    ''' <summary>
    ''' Call before the form is shown, because Load copies vp_cSelName into SetHeader.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cSelName As String)
        vp_cSelName = cSelName
    End Sub

    Private Sub MnuOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MnuOptionsTableAdapter.Fill(Me.SystemDataSet.MnuOptions)

        SetHeader.Text = vp_cSelName

        vp_cOptions = f_ReturnValuesC(New String() {0, 1})

        ' Ticks each row whose position in vp_cOptions holds "Y"; a position past the string's end
        ' gives "" and stays unticked.
        For Each dr In Me.SystemDataSet.MnuOptions.Rows()
            dr.c_selected = False
            If Mid(vp_cOptions, dr.c_storeid, 1) = "Y" Then
                dr.c_selected = True
            End If
        Next

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        Dim vl_cFirst As String = ""
        Dim vl_cEnd As String = ""
        Dim vl_cMiddle As String = ""

        ' Splices one character per row. For "YNY" with row 2 ticked: first "Y", middle "Y", end
        ' Mid("YNY",3,498)="Y", giving "YYY".
        For Each dr In Me.SystemDataSet.MnuOptions.Rows()
            If dr.c_storeid > 1 Then
                vl_cFirst = Mid(vp_cOptions, 1, dr.c_storeid - 1).PadRight(CInt(dr.c_storeid) - 1, "N"c)
            Else
                vl_cFirst = ""
            End If
            vl_cEnd = Mid(vp_cOptions, dr.c_storeid + 1, 500 - dr.c_storeid)
            vl_cMiddle = "N"
            If dr.c_selected = True Then
                vl_cMiddle = "Y"
            End If
            vp_cOptions = vl_cFirst & vl_cMiddle & vl_cEnd
        Next

        ' Runs after every row is spliced, so the whole rebuilt string is passed at once.
        p_PassValuesC(0, vp_cOptions)

        Me.Close()
    End Sub

    Private Sub MnuOptionsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MnuOptionsDataGridView.CellContentClick
        ' Apply stays disabled until a grid cell's content is clicked.
        If CmdApply.Enabled = False Then
            CmdApply.Enabled = True
        End If

    End Sub

End Class
