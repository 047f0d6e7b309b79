Public Class WareOptions
    ''' <summary>
    ''' One character per warehouse row, in row order; position n holds row n's flag.
    ''' </summary>
    Dim vp_cOptions As String = ""
    Dim vp_cSelName As String = ""

    ''' <summary>
    ''' Call before the form loads, because the Load handler copies this name into the header.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cSelName As String)
        vp_cSelName = cSelName
    End Sub

    Private Sub MnuOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WarehouseTableAdapter.Fill(SystemDataSet.Warehouse)
        SetHeader.Text = vp_cSelName
        vp_cOptions = f_ReturnValuesC(0, 1)
        Dim vl_n As Integer = 1
        For Each drx In SystemDataSet.Warehouse.Rows
            drx.c_active = False
            ' A missing position (string shorter than the row count) yields an empty Mid result,
            ' so that warehouse starts unchecked.
            If Mid(vp_cOptions, vl_n, 1) = "Y" Then
                drx.c_active = True
            End If
            vl_n = vl_n + 1
        Next
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        Dim vl_cString As String = ""
        Dim vl_cString2 As String = ""
        Dim vl_cString3 As String = ""
        Dim vl_n As Integer = 0

        vl_n = 1
        ' Overwrites only position n, keeping the characters on either side. Example: "YNY" with
        ' row 2 checked becomes "Y" + "Y" + "Y" = "YYY".
        For Each drx In SystemDataSet.Warehouse.Rows
            If vl_n > 1 Then
                vl_cString = Mid(vp_cOptions, 1, vl_n - 1)
            Else
                vl_cString = ""
            End If
            ' Any characters past position 250 are dropped.
            vl_cString2 = Mid(vp_cOptions, vl_n + 1, 250 - vl_n)
            vl_cString3 = "N"
            If drx.c_active = True Then
                vl_cString3 = "Y"
            End If
            vp_cOptions = vl_cString + vl_cString3 + vl_cString2
            vl_n = vl_n + 1
        Next
        p_PassValuesC(0, vp_cOptions)
        Me.Close()
    End Sub

    Private Sub WarehouseDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles WarehouseDataGridView.CellContentClick
        ' Apply stays disabled until a grid cell's content is clicked.
        If CmdApply.Enabled = False Then
            CmdApply.Enabled = True
        End If
    End Sub
End Class
