Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

#Region " Methods "

#Region " Salesman Code related Methods "

    ''' <summary>
    ''' Runs two passes over the same LookUp2 rows: first a territory to salesman lookup, then a
    ''' check of that salesman against the department codes.
    ''' </summary>
    Private Sub SetSalesmanCode(ByVal cTerrCode As String)
        'This module takes the terrcode from shipTo document and determines the which salesman is assigned to this
        'customer. If that salesman is a department head than we want to put that departmentcode in the column in AR
        ' Get Salesman related code from the terrCode
        If f_IsStringEmpty(cTerrCode) Then Return
        ' Stays empty if no active level-2 type-03 row matches the territory or every match has a
        ' null salesman, and then the second pass is skipped.
        Dim cSalesman As String = ""

        For Each v_Row As DataRow In SystemDataSet.LookUp2.Rows
            ' VB's And does not short-circuit, so all three column comparisons run on every row.
            If v_Row.Item("c_level") = "2" And v_Row.Item("c_active") = True And v_Row.Item("c_typeid") = "03" Then
                If v_Row.Item("c_codeid") = cTerrCode Then
                    If Not IsDBNull(v_Row.Item("c_salesman")) Then
                        cSalesman = v_Row.Item("c_salesman")
                        ' The first matching row with a non-null salesman wins; later rows for the
                        ' same territory are ignored.
                        Exit For
                    End If
                End If
            End If
        Next
        If f_IsStringEmpty(cSalesman) Then Return
        ' now that we have the salesmanCode we need to check if he is a deptHead. Deptcodes() are in Group 02...

        For Each v_Row As DataRow In SystemDataSet.LookUp2.Rows
            ' If salesman "JS" was found and an active level-2 type-02 row has c_codeid "JS", the
            ' department box gets "JS". Without such a row the box keeps whatever it held before.
            If v_Row.Item("c_level") = "2" And v_Row.Item("c_active") = True And v_Row.Item("c_typeid") = "02" Then
                If v_Row.Item("c_codeid") = cSalesman Then
                    Me.C_deptcodeTextBox.Text = v_Row.Item("c_codeid")
                    Return
                End If
            End If
        Next
    End Sub

#End Region

#Region " List of translated Menu Item and LinkLabels "


    'SO-SHP-11
    Private Sub CmdViewShipto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdViewShipto.Click
        Dim v_cmdChoice As Boolean

        'Enable the cmds on the page
        v_cmdChoice = False
        ' CmdsForPanel is called with False while the ship-to panel is shown, and with True from
        ' the Done button.
        CmdsForPanel(v_cmdChoice)

        'now put the panel to front
        m_ShipToPanel.Visible = True
        m_ShipToPanel.Enabled = True
        m_ShipToDone.Enabled = True
        ' Focus goes to Done so the user can leave the panel at once.
        m_ShipToDone.Focus()

    End Sub

    'SO-SHP-11
    Private Sub m_ShipToDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ShipToDone.Click
        Dim v_cmdChoice As Boolean
        v_cmdChoice = True
        ' Only the commands are switched back here; the panel's Visible and Enabled settings are
        ' left as they are.
        CmdsForPanel(v_cmdChoice)
    End Sub

    Private Sub LinkShipLabels_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShipLabels.LinkClicked
        Dim v_InvNo As String
        v_InvNo = Trim(C_invnoTextBox.Text)

        Using v_Form As New CustomReports.DotPrtLabels
            ' Mid(..., 1, 3) keeps at most the first three characters. For example, "ADMIN"
            ' becomes "ADM", and a shorter value is passed whole.
            v_Form.ReceiveVars(v_InvNo, "S", Mid(v_UserSelName, 1, 3), Mid(v_CompNo, 1, 3))
            v_Form.TopLevel = True
            v_Form.ShowDialog()
        End Using

    End Sub

    'SO-SHP-11
    Private Sub m_ChgShipToLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_ChgShipToLink.LinkClicked
        Dim v_ReturnValues As String
        Dim v_SubmittedInvNo As String
        ' Despite the variable name, this holds the current ship-to number. It is needed later to
        ' restore the box and to word the messages.
        v_SubmittedInvNo = C_shipnoTextBox.Text
        'we are using the p_passvaluesc to determine if there was any Invno selected
        p_PassValuesC(10, "NOGOOD")
        p_PassValuesC(11, "")
        p_PassValuesC(12, "")
        p_PassValuesC(13, "")
        p_PassValuesC(14, "")

        Using v_Form As New OrdCustListShp
            With C_custnoTextBox
                v_Form.ReceiveVars(.Text, C_invnoTextBox.Text)
            End With
            v_Form.TopLevel = True
            v_Form.ShowDialog()
        End Using

        v_ReturnValues = f_ReturnValuesC(10, 1)  ' this has invno
        ' Picking the number already on the invoice counts as no change, so nothing is reloaded or
        ' reapplied.
        If v_ReturnValues = "NOGOOD" Or v_ReturnValues = v_SubmittedInvNo Then Return 'user did not select any valid data from the popup

        'if we come this far we have success
        C_shipnoTextBox.Text = v_ReturnValues
        Me.ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, C_shipnoTextBox.Text)
        ' After the fill, if the box no longer holds the chosen number, the previous number is put
        ' back and the user is told.
        If v_ReturnValues <> C_shipnoTextBox.Text Then
            'the Shipno cannot be found in shipto doc so resetting it back to what it was before
            v_Msg = "ShipTo Account " & v_ReturnValues & " is Not Found, resetting back to account no: " & v_SubmittedInvNo
            v_MsgIcon = 1
            p_GetOkOnly()
            C_shipnoTextBox.Text = v_SubmittedInvNo
            Return
        End If
        'so far so good so lets set up the vars to the one in shipTo record
        SetUpShipToVars(False)
        'E-SHipTo has stuff in the fields that people can Manually Change, so each time the ShipNo Changes
        ' we need to reset those vars.
        SetUpShipToVarsReSet()
        ' p_SetApplyMast runs only on the success path, after the vars are set.
        p_SetApplyMast()
        v_Msg = "The ShipTo Account No: " & v_SubmittedInvNo & " has changed to: " & v_ReturnValues & " The Route, ShipVia, Salesman may have changed..."
        v_MsgIcon = 4
        p_GetOkOnly()

    End Sub

    'SO-SHP-11
    Private Sub m_ManShipToLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_ManShipToLink.LinkClicked
        Dim v_ReturnValue As String

        'E-SHipTo has stuff in the fields that people can Manually Change so if the "No" has changed we need to give 
        'the user an opportunity to change those values back to default
        ' If not existing then we need to create them
        If vp_InputHasChg = False Then Return
        Dim v_InvNumber As String
        v_InvNumber = C_invnoTextBox.Text

        Using v_Form As New SetShipTo
            ' The True argument is the only difference from the default-reset link, which passes
            ' False.
            v_Form.ReceiveVars(v_InvNumber, True, "S")
            v_Form.TopLevel = True
            v_Form.ShowDialog()
        End Using
        v_ReturnValue = f_ReturnValuesC(10, 1)

        ' Only "C", "D" and "A" reload the ship-to vars and apply them. Any other value in slot 10
        ' leaves the form unchanged.
        Select Case v_ReturnValue
            Case "C"
                'never resets back to the original default values Just the ones we just created recently, if any
                SetUpShipToVars(False)
                p_SetApplyMast()
            Case "D"
                SetUpShipToVars(False)
                p_SetApplyMast()
            Case "A"
                'never resets back to the original default values Just the ones we just created recently, if any
                SetUpShipToVars(False)
                p_SetApplyMast()
        End Select
    End Sub

    'SO-SHP-11
    Private Sub m_DeltShipToLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_DeltShipToLink.LinkClicked
        Dim v_ReturnValue As String

        'E-SHipTo has stuff in the fields that people can Manually Change so if the "No" has changed we need to give 
        'the user an opportunity to change those values back to default
        ' If not existing then we need to create them
        If vp_InputHasChg = False Then Return
        Dim v_InvNumber As String
        v_InvNumber = C_invnoTextBox.Text

        Using v_Form As New SetShipTo
            v_Form.ReceiveVars(v_InvNumber, False, "S")
            v_Form.TopLevel = True
            v_Form.ShowDialog()
        End Using

        v_ReturnValue = f_ReturnValuesC(10, 1)
        Select Case v_ReturnValue
            Case "C"
                'never resets back to the original default values Just the ones we just created recently, if any
                SetUpShipToVars(False)
                p_SetApplyMast()
            Case "D"
                SetUpShipToVars(False)
                ' Only the "D" result runs SetUpShipToVarsReSet and tells the user that route,
                ' ship-via and salesman may differ.
                SetUpShipToVarsReSet()
                p_SetApplyMast()
                v_Msg = "The ShipTo Account has changed back to: Default The Route, ShipVia, Salesman may have changed..."
                v_MsgIcon = 4
                p_GetOkOnly()
            Case "A"
                'never resets back to the original default values Just the ones we just created recently, if any
                SetUpShipToVars(False)
                p_SetApplyMast()
        End Select
    End Sub

#End Region

#End Region

#Region "Deleted Kits Related Methods"

    ''' <summary>
    ''' Passing "Empty" clears all slots. Passing "AddCode" stores the invoice-and-item key once.
    ''' Any other SetID changes nothing.
    ''' </summary>
    Private Sub f_SetUpKits(ByVal v_SetID As String, ByVal v_InvNo As String, ByVal v_ItemNo As String)
        'SO-GEN-14
        'we are setting the vp_DeletedCodes to "" if We have sent SetId as Empty
        'if we are adding codes from deleted then we add the item
        Dim I As Integer
        Dim v_KeyValue As String

        If v_SetID = "Empty" Then
            ' Only slots 600 to 699 are cleared, so entries outside that range survive a reset.
            For I = 600 To 699
                vp_DeletedCodes(I) = ""
            Next
            Return
        End If

        'add code ........

        'first check if we have already added this code....
        v_KeyValue = Trim(v_InvNo) & Trim(v_ItemNo)
        If v_SetID = "AddCode" Then
            ' The flag starts True and is cleared when the key is already stored. Adding happens
            ' only while it is still True.
            Dim v_CodeAlreadyExists As Boolean = True
            For I = 600 To 699
                If f_IsStringEmpty(vp_DeletedCodes(I)) = False Then
                    If Trim(vp_DeletedCodes(I)) = v_KeyValue Then
                        v_CodeAlreadyExists = False
                        Exit For
                    End If
                End If
            Next
            If v_CodeAlreadyExists = True Then
                ' The key goes into the first empty slot from 600 upward. If all 100 slots are
                ' full, it is silently not stored.
                For I = 600 To 699
                    If f_IsStringEmpty(vp_DeletedCodes(I)) = True Then
                        vp_DeletedCodes(I) = v_KeyValue
                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

#End Region

End Class
