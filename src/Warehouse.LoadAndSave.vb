Partial Public Class Warehouse
    Inherits System.Windows.Forms.Form

    'Friend WithEvents C_countryComboBox As System.Windows.Forms.ComboBox
    'Friend WithEvents SelOptionsSourceCountry As System.Windows.Forms.BindingSource
    'Friend WithEvents C_chopmaxTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_clbdefTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_upsnoTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_timeoutTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_isthist1CheckBox As System.Windows.Forms.CheckBox
    'Friend WithEvents C_holdsysCheckBox As System.Windows.Forms.CheckBox
    'Friend WithEvents C_activeCheckBox As System.Windows.Forms.CheckBox
    'Friend WithEvents SelOptionsSourceIV As System.Windows.Forms.BindingSource
    'Friend WithEvents SelOptionsSourceRT As System.Windows.Forms.BindingSource
    'Friend WithEvents C_prttimerTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_arcodeTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    'Friend WithEvents C_lstclyearDateTimePicker As System.Windows.Forms.DateTimePicker
    'Friend WithEvents C_lstcldateDateTimePicker As System.Windows.Forms.DateTimePicker
    'Friend WithEvents C_installidTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents ChopSizeComboBox As System.Windows.Forms.ComboBox
    'Friend WithEvents ShipSizeComboBox As System.Windows.Forms.ComboBox
    'Friend WithEvents C_shplabsizeTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_chplabsizeTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents Timer1 As System.Windows.Forms.Timer
    'Friend WithEvents C_headwoTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_headivTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_headsoTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_spare3TextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_spare2TextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_spare1TextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_spare8CheckBox As System.Windows.Forms.CheckBox
    'Friend WithEvents C_spare7CheckBox As System.Windows.Forms.CheckBox
    'Friend WithEvents C_spare6TextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_spare5TextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_spare4TextBox As System.Windows.Forms.TextBox
    'Friend WithEvents C_headcfTextBox As System.Windows.Forms.TextBox
    'Friend WithEvents m_LinkEditDefPOShipTo As System.Windows.Forms.LinkLabel

    '************************************************************************************
    'Database Tables affected by this Form
    '    'Warehouse
    '************************************************************************************
    Private Sub Warehouse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindOnChange(Me)  ' for Mono: an emptied number or date box leaves its column empty (see BindingUtilities)
        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        C_sysidTextBox.Enabled = False
        WarehouseBindingSource.MoveLast()
        Dim int2 As Short
        Short.TryParse(C_sysidTextBox.Text, int2)
        vp_KeyIDCount = int2    'added to get existing system id increment in case of lower id's added manually
        WarehouseBindingSource.MoveFirst()
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)
    End Sub
 
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        '************************************************************************************
        'Hit cmdSave from different spots for different applications?
        v_Msg = v_SaveMessage : v_MsgIcon = 3 : p_GetYesNo()
        If v_ans = "Yes" Then
1:          Try
                Me.Validate()
                WarehouseBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(Me.SystemDataSet)
                v_Msg = "You should make sure each user performs a Logoff and Logon for changes to take affect..." : v_MsgIcon = 4 : p_GetOkOnly()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or vbCritical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..." : v_MsgIcon = 3 : p_GetOkOnly()
2:          End Try
            Try
                Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or vbCritical)
3:          End Try
            C_sysidTextBox.Enabled = False  'set prim key unalterable unless add new
            vp_AllowSaveAll = False
            Call CmdsOnOff(True, True, False, False)
            Call InputsOnOff(False)
        End If
4: End Sub

    Private Sub All_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'To test in debug make sure there is no break because the form will auto close...
1:      If vp_AllowSaveAll = True Then
2:          v_Msg = v_ExitMessage : v_MsgIcon = 2 : p_GetYesNo()
            If v_ans = "No" Then
3:              e.Cancel = True
4:          End If
5:      End If
6:  End Sub

    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        'Edit, Allowsavall, deletechecked = fls, navright, test move to first, cancel turnoff forces refill if apply made
1:      CmdMoveFirstRec.Enabled = OnOff : CmdMovePrvRec.Enabled = OnOff : CmdMoveLastRec.Enabled = OnOff : CmdMoveNextRec.Enabled = OnOff
        CmdAddNewRec.Enabled = OnOff : CmdDeleteRec.Enabled = OnOff

        CmdSaveAll.Enabled = OnOff : If vp_AllowSaveAll = False Then CmdSaveAll.Enabled = False
        BindingNavigatorPositionItem.Enabled = OnOff
        CmdEdit.Enabled = OnOffEdit : CmdApply.Enabled = OnOffApply : CmdCancelEdit.Enabled = OnOffCancel
2:      If BindingNavigatorPositionItem.Text = 0 Then CmdDeleteRec.Enabled = False : CmdEdit.Enabled = False
3:  End Sub

    Private Sub InputsOnOff(ByVal OnOff As Boolean)
1:      Me.C_companyTextBox.Enabled = OnOff
        Me.C_addr1TextBox.Enabled = OnOff
        Me.C_addr2TextBox.Enabled = OnOff
        Me.C_addr3TextBox.Enabled = OnOff
        Me.C_addr4TextBox.Enabled = OnOff
        Me.C_managerTextBox.Enabled = OnOff
        Me.C_manemailTextBox.Enabled = OnOff
        Me.C_locphoneTextBox.Enabled = OnOff
        Me.C_tolphoneTextBox.Enabled = OnOff
        Me.C_locfaxphoneTextBox.Enabled = OnOff
        Me.C_tolfaxphoneTextBox.Enabled = OnOff
        Me.C_ctcounterTextBox.Enabled = OnOff
        Me.C_ctcounteraTextBox.Enabled = OnOff
        Me.C_shcounterTextBox.Enabled = OnOff
        Me.C_shcounteraTextBox.Enabled = OnOff
        Me.C_vdcounterTextBox.Enabled = OnOff
        Me.C_vdcounteraTextBox.Enabled = OnOff
        Me.C_wocounterTextBox.Enabled = OnOff
        Me.C_wocounteraTextBox.Enabled = OnOff
        Me.C_chcounterTextBox.Enabled = OnOff
        Me.C_chcounteraTextBox.Enabled = OnOff
        Me.C_pocounterTextBox.Enabled = OnOff
        Me.C_pocounteraTextBox.Enabled = OnOff
        Me.C_sttaxTextBox.Enabled = OnOff
        Me.C_cttaxTextBox.Enabled = OnOff
        Me.C_cytaxTextBox.Enabled = OnOff
        Me.C_curtprdTextBox.Enabled = OnOff
        Me.C_countryComboBox.Enabled = OnOff
        Me.C_holdsysCheckBox.Enabled = OnOff
        Me.C_prtshiplabCheckBox.Enabled = OnOff
        Me.C_prtchoplabCheckBox.Enabled = OnOff
        Me.C_defrouteCheckBox.Enabled = OnOff
        Me.C_sortlocCheckBox.Enabled = OnOff
        Me.C_locfor5CheckBox.Enabled = OnOff
        Me.C_hotnotesCheckBox.Enabled = OnOff
        Me.C_hidecardCheckBox.Enabled = OnOff
        Me.C_bestdiscCheckBox.Enabled = OnOff
        Me.C_addcustCheckBox.Enabled = OnOff
        Me.C_addvendCheckBox.Enabled = OnOff
        Me.C_wostyleComboBox.Enabled = OnOff
        Me.C_ivstyleComboBox.Enabled = OnOff
        Me.C_rtstyleComboBox.Enabled = OnOff
        Me.C_wocopyTextBox.Enabled = OnOff
        Me.C_ivcopyTextBox.Enabled = OnOff
        Me.C_rtcopyTextBox.Enabled = OnOff
        Me.C_chopmaxTextBox.Enabled = OnOff
        Me.C_ivcopykitTextBox.Enabled = OnOff
        Me.C_woextraCheckBox.Enabled = OnOff
        Me.C_kitextraCheckBox.Enabled = OnOff
        Me.C_wocopykitTextBox.Enabled = OnOff
        Me.C_ivcopykitTextBox.Enabled = OnOff
        Me.C_msg01TextBox.Enabled = OnOff
        Me.C_msg02TextBox.Enabled = OnOff
        Me.C_msg03TextBox.Enabled = OnOff
        Me.C_msg04TextBox.Enabled = OnOff
        Me.C_msg05TextBox.Enabled = OnOff
        Me.C_msg06TextBox.Enabled = OnOff
        Me.C_prttimerTextBox.Enabled = OnOff
        Me.C_timeoutTextBox.Enabled = OnOff
        Me.C_activeCheckBox.Enabled = OnOff
        Me.C_lstcldateDateTimePicker.Enabled = OnOff
        Me.C_lstclyearDateTimePicker.Enabled = OnOff
        Me.ChopSizeComboBox.Enabled = OnOff
        Me.ShipSizeComboBox.Enabled = OnOff
        Me.C_headwoTextBox.Enabled = OnOff
        Me.C_headsoTextBox.Enabled = OnOff
        Me.C_headivTextBox.Enabled = OnOff
        Me.C_headcfTextBox.Enabled = OnOff
        Me.C_spare7CheckBox.Enabled = OnOff
        Me.m_LinkEditDefPOShipTo.Enabled = OnOff
        Me.C_isthist1CheckBox.Enabled = OnOff
2:  End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
1:      vp_InputHasChg = False
        WarehouseBindingSource.CancelEdit()
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)
        vp_IncMentCounter = False
2:  End Sub

End Class
