Partial Public Class AdReBldPrd
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_CheckBoxLastYear As System.Windows.Forms.CheckBox

    Friend WithEvents InventoryDataSet As InventoryDataSet
    Friend WithEvents TableAdapterManagerInvt As InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn338 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn33 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn339 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn340 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn341 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn342 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn34 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn343 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A Boolean field starts as False, so the inventory dataset is saved only after something sets
    ''' this to True.
    ''' </summary>
    Dim vp_RebuildShipping As Boolean

    Dim m_DataSetClone1 As DataSet               ' Customer tables delivered by the load thread
    Dim m_DataSetClone2 As DataSet               ' Orders tables delivered by the load thread
    Dim m_DataTablesUpd As String                ' Flag string read by position: which tables to merge

    ''' <summary>
    ''' Fills the LookUp2 table through FillByNotStates with the argument "3", then clears both
    ''' check boxes so that the customer save has to be chosen again on every load.
    ''' </summary>
    Private Sub AdCustomer_Load(ByVal sender As Object, ByVal e As System.EventArgs)


        Me.LookUp2TableAdapter.FillByNotStates(Me.SystemDataSet.LookUp2, "3")

        m_CheckBoxIncludeCust.CheckState = CheckState.Unchecked
        m_CheckBoxLastYear.CheckState = CheckState.Unchecked

    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        Dim v_EditerPassword As String
        Dim title, promptstring As String
        Dim ta As String

        ' The Using block disposes the GLUpdates dialog once ShowDialog returns, so it runs
        ' modally and is released before the password is read.
        Using v_General As New GLUpdates
            v_General.ReceiveVars("GetPassword")
            v_General.TopLevel = True
            v_General.ShowDialog()
        End Using

        ' The stored password is fetched only after that dialog has closed.
        v_EditerPassword = Main.f_ReturnValuesC(25, 1)

        title = "Editer Security"
        promptstring = "Please enter the Admin Editer Password:"
        ta = ""

        ' Any answer that differs from the stored value shows the warning and exits before
        ' anything is written.
        If InputBox(promptstring, title, ta) <> v_EditerPassword Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' p_GetYesNo reads the shared v_Msg and v_MsgIcon values and reports the reply in v_ans,
        ' and only "Yes" goes on to save.
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()

        If v_ans = "Yes" Then

            Try
                ' Validate commits the pending edit in the focused control to its bound data, so
                ' UpdateAll sees the latest values.
                Me.Validate()

                p_ProGressBar(True, "Updating Lookup2 Data...", 3)
                ' UpdateAll writes the dataset's inserts, updates and deletes to the database.
                Me.TableAdapterManagerSys.UpdateAll(SystemDataSet)

                p_ProGressBar(False, "Updating Customer Data........", 1)
                ' Customer changes are saved only when the box is ticked.
                If m_CheckBoxIncludeCust.CheckState = CheckState.Checked Then Me.TableAdapterManagerCust.UpdateAll(CustomerDataSet)

                p_ProGressBar(False, "Updating Inventory SHIPPING Data........", 1)
                If vp_RebuildShipping = True Then
                    Me.TableAdapterManagerInvt.UpdateAll(InventoryDataSet)
                End If

                p_ProGressBar(False, "Retrieving Order Master Data..............", 2)
                v_WorkProGressBar.Hide()

            Catch ex As Exception
                ' An exception stops the steps that follow, while data already saved by an earlier
                ' UpdateAll stays written.
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub

End Class
