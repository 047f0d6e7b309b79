Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region " DataSet Declaration "
    'chg*************************************************************

#End Region

    ''' <summary>
    ''' Two lookups run in order: the territory code finds its active type 03 row to get a salesman
    ''' number, then that number must match an active type 02 row before the department box is
    ''' written. An empty territory, no territory match, or no active salesman row all leave
    ''' C_deptcodeTextBox unchanged.
    ''' </summary>
    Private Sub SetSalesmanCode(ByVal cTerrCode As String)
        If ValidationUtilities.f_IsStringEmpty(cTerrCode) Then Exit Sub

        Dim cSalesmanNo As String = ""

        For Each r2Row As DataRow In SystemDataSet.LookUp2.Rows
            ' And binds tighter than AndAlso, so the DBNull test on c_salesman only runs for rows
            ' that already match. The first such row wins.
            If r2Row.Item("c_level") = "2" _
                And r2Row.Item("c_active") = True _
                And r2Row.Item("c_typeid") = "03" _
                AndAlso r2Row.Item("c_codeid") = cTerrCode _
                AndAlso Not IsDBNull(r2Row.Item("c_salesman")) Then
                cSalesmanNo = r2Row.Item("c_salesman")
                Exit For
            End If
        Next

        If ValidationUtilities.f_IsStringEmpty(cSalesmanNo) Then Exit Sub

        For Each r2Row As DataRow In SystemDataSet.LookUp2.Rows
            If r2Row.Item("c_level") = "2" _
                And r2Row.Item("c_active") = True _
                And r2Row.Item("c_typeid") = "02" _
                AndAlso r2Row.Item("c_codeid") = cSalesmanNo Then

                ' The written value always equals cSalesmanNo because it was the match condition.
                ' Territory "T1" with salesman "S07" puts "S07" in the box only if an active type
                ' 02 row "S07" exists.
                C_deptcodeTextBox.Text = r2Row.Item("c_codeid")
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' False is passed to CmdsForPanel before the ship-to panel is shown. Focus goes to Done, whose
    ''' handler passes True back.
    ''' </summary>
    Private Sub CmdViewShipto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdViewShipto.Click
        Dim v_MyzVal As Boolean = False
        CmdsForPanel(v_MyzVal)
        m_ShipToPanel.Visible = True
        m_ShipToPanel.Enabled = True
        m_ShipToDone.Enabled = True
        m_ShipToDone.Focus()
    End Sub
    Private Sub m_ShipToDone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ShipToDone.Click
        Dim v_MyzVal As Boolean = True
        CmdsForPanel(v_MyzVal)
    End Sub
    Private Sub LinkShipLabels_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShipLabels.LinkClicked
        Dim v_OrdNum As String = Trim(C_invnoTextBox.Text)
        Dim F_ShipLabels As New CustomReports.DotPrtLabels
        ' Mid with start 1 and length 3 keeps at most the first three characters. A shorter user
        ' name or company number passes whole.
        F_ShipLabels.ReceiveVars(v_OrdNum, "S", Mid(v_UserSelName, 1, 3), Mid(v_CompNo, 1, 3))
        F_ShipLabels.TopLevel = True
        F_ShipLabels.ShowDialog()
        ' ShowDialog blocks until the label form closes, so Dispose only runs after printing is
        ' finished.
        F_ShipLabels.Dispose()
    End Sub
    ''' <summary>
    ''' The result starts True and can only turn False. The format check runs first, and the
    ''' duplicate lookup runs only if it passed. Each failure shows its own OK-only message.
    ''' </summary>
    Public Function v_TestInvNoID(ByVal IsGood As String) As Boolean
        v_TestInvNoID = True
        If ValidationUtilities.f_IsValidID8ad(vp_NewOrderNumber) = False Then
            v_Msg = "Invalid Order Number - Must be 0-9,A-Z... please contact System Administrator..." & Chr(13) & vp_NewOrderNumber
            v_MsgIcon = 3
            Call p_GetOkOnly()
            v_TestInvNoID = False
        End If

        If v_TestInvNoID Then

            ' Master is filled for vp_NewOrderNumber, but each row is matched against the text in
            ' C_invnoTextBox.
            MasterTableAdapter.FillByInvNo(OrdersDataSet.Master, vp_NewOrderNumber)
            For Each r_ChkRow1 As DataRow In OrdersDataSet.Master.Rows
                ' Reading Item on a Deleted row throws DeletedRowInaccessibleException, so such
                ' rows are skipped.
                If r_ChkRow1.RowState = DataRowState.Deleted Then Continue For
                If r_ChkRow1.Item("c_invno") = C_invnoTextBox.Text Then
                    v_Msg = "Order Number already exist.. please contact System Administrator..." & Chr(13) & vp_NewOrderNumber
                    v_MsgIcon = 1
                    Call p_GetOkOnly()
                    v_TestInvNoID = False
                    Exit For
                End If
            Next
        End If

    End Function

    Private Sub m_ChgShipToLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_ChgShipToLink.LinkClicked
        Dim v_OldAccNo As String = C_shipnoTextBox.Text
        ' Slot 10 is seeded with "NOGOOD" and slots 11 to 14 are blanked. A dialog closed without
        ' a pick then leaves the sentinel, and the handler exits at the check below.
        p_PassValuesC(10, "NOGOOD")
        p_PassValuesC(11, "")
        p_PassValuesC(12, "")
        p_PassValuesC(13, "")
        p_PassValuesC(14, "")
        Dim v_TheAccount As String
        Using F_OrdCusListZoom As New OrdCustListShp
            F_OrdCusListZoom.ReceiveVars(C_custnoTextBox.Text, C_invnoTextBox.Text)
            F_OrdCusListZoom.TopLevel = True
            F_OrdCusListZoom.ShowDialog()
        End Using
        v_TheAccount = f_ReturnValuesC(10, 1)
        ' Keeping the same account also exits, so nothing is refilled and no change message is
        ' shown.
        If v_TheAccount = "NOGOOD" Or v_TheAccount = v_OldAccNo Then
            Exit Sub
        End If

        C_shipnoTextBox.Text = v_TheAccount
        ShipToTableAdapter.FillByShipNo(CustomerDataSet.ShipTo, C_shipnoTextBox.Text)
        ' After the fill, if the box no longer reads the chosen account, it counts as not found.
        ' For example, choosing "B200" over "A100" reverts the box to "A100" with a warning.
        If v_TheAccount <> C_shipnoTextBox.Text Then
            v_Msg = "ShipTo Account " & v_TheAccount & " is Not Found, resetting back to account no: " & v_OldAccNo
            v_MsgIcon = 1
            Call p_GetOkOnly()
            C_shipnoTextBox.Text = v_OldAccNo
            Exit Sub
        End If

        ' The ship-to variables are set up, then reset, and p_SetApplyMast runs last. The change
        ' message follows only after all three.
        Call SetUpShipToVars(False)
        Call SetUpShipToVarsReSet()
        p_SetApplyMast()


        v_Msg = "The ShipTo Account No: " & v_OldAccNo & " has changed to: " & v_TheAccount & " The Route, ShipVia, Salesman may have changed..."
        v_MsgIcon = 4
        Call p_GetOkOnly()
    End Sub
    Private Sub m_ManShipToLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_ManShipToLink.LinkClicked
        Dim v_cOrdno As String
        Dim v_cMode As Boolean
        Dim v_cVerifyAddr As String
        Dim v_ResSetCode As String
        ' The dialog opens in mode True with "S" as the address type. The code it leaves in slot
        ' 10 decides what follows.
        If Not vp_InputHasChg Then Exit Sub


        'chg*************************************************************
        v_cOrdno = C_invnoTextBox.Text
        v_cMode = True
        v_cVerifyAddr = "S"
        Using F_SettingsShipTo As New SetShipTo
            F_SettingsShipTo.ReceiveVars(v_cOrdno, v_cMode, v_cVerifyAddr)
            F_SettingsShipTo.TopLevel = True
            F_SettingsShipTo.ShowDialog()
        End Using

        v_ResSetCode = f_ReturnValuesC(10, 1)
        ' "D" and "A" run the same steps here, "C" changes nothing, and any other code just
        ' leaves.
        Select Case v_ResSetCode
            Case "C"
                'do nothing
            Case "D"
                Call SetUpShipToVars(False)
                p_SetApplyMast()
            Case "A"
                Call SetUpShipToVars(False)
                p_SetApplyMast()
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub m_DeltShipToLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_DeltShipToLink.LinkClicked
        Dim v_cOrdno As String
        Dim v_cMode As Boolean
        Dim v_cVerifyAddr As String
        Dim v_ResSetCode As String
        If Not vp_InputHasChg Then Exit Sub


        'chg*************************************************************
        v_cOrdno = C_invnoTextBox.Text
        ' This is the same dialog in mode False. Only result "D" also calls SetUpShipToVarsReSet
        ' and tells the user the default account is back.
        v_cMode = False
        v_cVerifyAddr = "S"
        Using F_SettingsShipTo As New SetShipTo
            F_SettingsShipTo.ReceiveVars(v_cOrdno, v_cMode, v_cVerifyAddr)
            F_SettingsShipTo.TopLevel = True
            F_SettingsShipTo.ShowDialog()
        End Using
        v_ResSetCode = f_ReturnValuesC(10, 1)
        Select Case v_ResSetCode
            Case "C"
                'do nothing
            Case "D"
                Call SetUpShipToVars(False)
                Call SetUpShipToVarsReSet()
                p_SetApplyMast()
                v_Msg = "The ShipTo Account has changed back to: Default The Route, ShipVia, Salesman may have changed..."
                v_MsgIcon = 4
                Call p_GetOkOnly()
            Case "A"
                Call SetUpShipToVars(False)
                p_SetApplyMast()
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' "Empty" blanks slots 600 to 699. "AddCode" stores the trimmed order number joined to the
    ''' trimmed item number, so " 12345 " and "K1" become "12345K1". Any other v_SetID does nothing.
    ''' </summary>
    Private Sub f_SetUpKits(ByVal v_SetID As String, ByVal v_InvNo As String, ByVal v_ItemNo As String)
        If v_SetID = "Empty" Then
            Dim v_i As Integer = 0
            For v_i = 600 To 699
                vp_DeletedCodes(v_i) = ""
            Next
            Exit Sub
        End If

        Dim v_DelItemNo As String = Trim(v_InvNo) & Trim(v_ItemNo)
        If v_SetID = "AddCode" Then
            Dim v_DeleteZone As Boolean = True
            Dim v_i As Integer = 600
            For v_i = 600 To 699
                ' Blank slots are passed over, so a match is found even after gaps. Finding one
                ' sets v_DeleteZone False and nothing is added.
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_i)) Then
                    'do nothing
                Else
                    If Trim(vp_DeletedCodes(v_i)) = v_DelItemNo Then
                        v_DeleteZone = False
                        Exit For
                    End If
                End If

            Next
            'place it
            If v_DeleteZone = True Then
                ' The code goes into the first blank slot from 600 upward. If all 100 slots are
                ' full, the loop ends without storing it and no message is shown.
                For v_i = 600 To 699
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_i)) Then
                        vp_DeletedCodes(v_i) = v_DelItemNo
                        Exit Sub
                    Else
                        'do nothing
                    End If

                Next
            End If

        End If
    End Sub
End Class
