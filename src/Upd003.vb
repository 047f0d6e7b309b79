''' <summary>
''' Edits inventory and warehouse rows in memory when the form loads and writes them to the database
''' only on Apply. The vp_GoodUpdate flag carries each step's success to the next step and to which
''' buttons are enabled; Cancel closes with nothing saved.
''' </summary>
Public Class Upd003
    Dim vp_GoodUpdate As Boolean = False
    Dim vp_UpdNo As String = "0"

    Private Sub Base_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vp_UpdNo = "3"
        mUpdateNo.Text = "Installer ID: " & vp_UpdNo

        FormHeader.Text = "Chop Size Defaults Update (Inventory)"
        mWorkingHeader.Text = "Updating Inventory Table... Please Wait...."
        CmdApply.Enabled = False
        CmdCancel.Enabled = False


        ' The warehouse step runs only if this step set the flag, which needs at least one
        ' moulding row; with none, the load reports a problem.
        SubUpdInvtMisc()

        If vp_GoodUpdate Then
            SubUpdWarehouse()
        End If
        If vp_GoodUpdate Then
            mWorkingHeader.Text = "Installer has completed..."
            CmdApply.Enabled = True
            CmdCancel.Enabled = True
            CmdApply.Focus()
        Else
            mWorkingHeader.Text = "Problem trying to update.. Call ElmeTra Software..."
            CmdCancel.Enabled = True
        End If
    End Sub
    Private Sub SubUpdInvtMisc()
        Try
            Me.InventoryTableAdapter.Fill(Me.InventoryDataSet.Inventory)
            With Me.InventoryDataSet.Inventory
                For Each objRow As DataRow In .Rows
                    ' Trim lets class values that carry padding still match.
                    If Trim(objRow("c_class")) = "Moulding" Then
                        objRow("c_popcode") = "  0  0"
                        vp_GoodUpdate = True
                    End If
                Next
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            vp_GoodUpdate = False
        End Try

    End Sub

    Private Sub SubUpdWarehouse()
        ' Reset so the flag reports only whether the system 001 row was found here.
        vp_GoodUpdate = False
        Try
            Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, "001")
            With Me.SystemDataSet.Warehouse
                For Each objRow In .Rows
                    If objRow.c_sysid = "001" Then
                        ' Raises the shared version counter by one (for example 2 becomes 3) and
                        ' stores it as text with no decimals.
                        v_cUpdVersion += 1
                        objRow.c_installid = v_cUpdVersion.ToString("N0")
                        vp_GoodUpdate = True
                        Exit For
                    End If
                Next
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            vp_GoodUpdate = False
        End Try

    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        mWorkingHeader.Text = "Saving Updates.... Please Wait..."
        Try
            Validate()
            ' EndEdit pushes any pending edits into the tables before saving.
            Me.WarehouseBindingSource.EndEdit()
            Me.InventoryBindingSource.EndEdit()

            ' Inventory is saved first; if it throws, the system data is never saved, and the form
            ' still closes.
            TableAdapterManagerInvt.UpdateAll(InventoryDataSet)
            TableAdapterManager.UpdateAll(SystemDataSet)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            vp_GoodUpdate = False
        End Try
        Me.Close()
    End Sub

    Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

End Class
