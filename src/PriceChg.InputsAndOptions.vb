Partial Public Class PriceChg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each button first takes the state passed in, and later checks can only switch it off. The
    ''' order matters: position 0 disables Delete and Edit, and a completed inventory update locks
    ''' navigation, Add and Delete. The code string is built last, so it records the final state.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdAddNewRec.Enabled = OnOff
        CmdDeleteRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If
        BindingNavigatorPositionItem.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        CmdEdit.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        ' The grid follows the requested edit state before the position-zero check, so the grid
        ' can stay enabled while the Edit button is disabled.
        GlobalPriceDataGridView.Enabled = OnOffEdit
        ' A position of "0" means the binding source has no current record, so there is nothing to
        ' edit or delete.
        If BindingNavigatorPositionItem.Text = 0 Then
            CmdDeleteRec.Enabled = False
            CmdEdit.Enabled = False
        End If
        ' Save All and Refresh are left alone here, so they still follow OnOff after an inventory
        ' update.
        If vp_HasInvtUpdated = True Then
            CmdMoveFirstRec.Enabled = False
            CmdMovePrvRec.Enabled = False
            CmdMoveLastRec.Enabled = False
            CmdMoveNextRec.Enabled = False
            CmdAddNewRec.Enabled = False
            CmdDeleteRec.Enabled = False
        End If

        vp_WhatCmdOn = ""
        If CmdEdit.Enabled = True Then
            vp_WhatCmdOn = "T"
        Else
            vp_WhatCmdOn = "F"
        End If
        If CmdApply.Enabled = True Then
            vp_WhatCmdOn = vp_WhatCmdOn + "T"
        Else
            vp_WhatCmdOn = vp_WhatCmdOn + "F"
        End If
        If CmdCancelEdit.Enabled = True Then
            vp_WhatCmdOn = vp_WhatCmdOn + "T"
        Else
            vp_WhatCmdOn = vp_WhatCmdOn + "F"
        End If

    End Sub

    ''' <summary>
    ''' Turns every input control on or off at once and clears any pending lookup request. Enabling
    ''' ends with p_SetAllRadio, which switches back off the rate boxes that the chosen update type
    ''' or base must not change, so it has to run after the blanket enable.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        C_vendnoTextBox.Enabled = OnOff
        C_catalog1TextBox.Enabled = OnOff
        C_descripTextBox.Enabled = OnOff
        m_RadioPercentage.Enabled = OnOff
        m_RadioDollar.Enabled = OnOff
        m_RadioCost.Enabled = OnOff
        m_RadioBase.Enabled = OnOff
        m_RadioBase1.Enabled = OnOff
        m_RadioBase2.Enabled = OnOff
        m_RadioBase3.Enabled = OnOff
        m_RadioBase4.Enabled = OnOff
        m_RadioBase5.Enabled = OnOff
        C_roundupCheckBox.Enabled = OnOff
        C_upvalueTextBox.Enabled = OnOff
        C_ratecostTextBox.Enabled = OnOff
        C_rate1TextBox.Enabled = OnOff
        C_rate2TextBox.Enabled = OnOff
        C_rate3TextBox.Enabled = OnOff
        C_rate4TextBox.Enabled = OnOff
        C_rate5TextBox.Enabled = OnOff
        C_altrate1TextBox.Enabled = OnOff
        C_altrate2TextBox.Enabled = OnOff
        C_altrate3TextBox.Enabled = OnOff
        C_altrate4TextBox.Enabled = OnOff

        vp_ValidateEntry = False
        If OnOff = True Then
            p_SetAllRadio()
        Else
            FormHeader.Text = "Make Global Price Change Selection"
        End If

    End Sub


    ''' <summary>
    ''' The confirmation uses the shared message fields: v_Msg and v_MsgIcon are set before
    ''' p_GetYesNo runs, and its answer comes back in v_ans. Only an explicit "No" cancels the
    ''' close.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub C_keyidTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_keyidTextBox.TextChanged
        p_SetOptions()
    End Sub

    ''' <summary>
    ''' Maps the stored type code in C_updtypeTextBox ("1" to "4") and base code in C_baseTextBox
    ''' ("1" to "5") onto the radio buttons. Any other value, including empty, leaves the current
    ''' radio selection unchanged.
    ''' </summary>
    Private Sub p_SetOptions()
        Select Case C_updtypeTextBox.Text
            Case "1"
                m_RadioPercentage.Checked = True
            Case "2"
                m_RadioDollar.Checked = True
            Case "3"
                m_RadioCost.Checked = True
            Case "4"
                m_RadioBase.Checked = True
        End Select

        Select Case C_baseTextBox.Text
            Case "1"
                m_RadioBase1.Checked = True
            Case "2"
                m_RadioBase2.Checked = True
            Case "3"
                m_RadioBase3.Checked = True
            Case "4"
                m_RadioBase4.Checked = True
            Case "5"
                m_RadioBase5.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Text set by code while vp_InputHasChg is False, such as data binding, does not mark the
    ''' field for a lookup.
    ''' </summary>
    Private Sub AnyLookUpChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_catalog1TextBox.TextChanged, C_vendnoTextBox.TextChanged
        If vp_InputHasChg = True Then
            Dim prvCtlNm As String
            prvCtlNm = CType(sender, TextBox).Name
            If prvCtlNm.StartsWith("C_vendnoTextBox") Then
                vp_ValidateEntry = True
            End If
            If prvCtlNm.StartsWith("C_catalog1TextBox") Then
                vp_ValidateEntry = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The typed code is handed to the modal LookUpVendor dialog through shared slot 11, and the
    ''' selection is read back from slots 11 and 12. Writing the result back into the text box fires
    ''' TextChanged and sets vp_ValidateEntry again, so the reset at the end is what stops the next
    ''' validation from reopening the dialog.
    ''' </summary>
    Private Sub C_vendnoTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_vendnoTextBox.Validated
        If vp_ValidateEntry = False Then Exit Sub

        If f_IsStringEmpty(C_vendnoTextBox.Text) = False Then
            Dim LoadCode As String
            LoadCode = C_vendnoTextBox.Text
            p_PassValuesC(11, LoadCode)
            C_vendnameTextBox.Text = ""
            Dim CallForm As String = "Vendor"
            Using VendorLookUp As New LookUpVendor
                VendorLookUp.ReceiveVars(CallForm)
                VendorLookUp.TopLevel = True
                VendorLookUp.ShowDialog()
            End Using
            ' Only the first six characters of the returned code are kept; for example, "ABC12345"
            ' becomes "ABC123".
            C_vendnoTextBox.Text = Mid(f_ReturnValuesC(11, 1), 1, 6)
            If f_IsStringEmpty(C_vendnoTextBox.Text) = False Then
                C_vendnameTextBox.Text = f_ReturnValuesC(12, 1)
            Else
                ' An empty result sends focus back to the vendor code so the user must enter it
                ' again.
                C_vendnoTextBox.Focus()
            End If
        End If
        vp_ValidateEntry = False
    End Sub

    ''' <summary>
    ''' Works like the vendor lookup but opens LookUpCatalog and splits the returned code into two
    ''' parts. For example, a returned "123456" gives catalog1 "123" and catalog2 "456", and the two
    ''' names come from slots 12 and 13.
    ''' </summary>
    Private Sub C_catalog1TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_catalog1TextBox.Validated
        If vp_ValidateEntry = False Then Exit Sub
        If f_IsStringEmpty(C_catalog1TextBox.Text) = False Then
            Dim LoadCode As String
            LoadCode = C_catalog1TextBox.Text
            p_PassValuesC(11, LoadCode)
            Dim CallForm As String = "SubCatalog"
            Using CatalogLookUp As New LookUpCatalog
                CatalogLookUp.ReceiveVars(CallForm)
                CatalogLookUp.TopLevel = True
                CatalogLookUp.ShowDialog()
            End Using
            C_catalog1TextBox.Text = Mid(f_ReturnValuesC(11, 1), 1, 3)
            C_catalog2TextBox.Text = Mid(f_ReturnValuesC(11, 1), 4, 3)
            If f_IsStringEmpty(C_catalog1TextBox.Text) = False Then
                C_catname1TextBox.Text = f_ReturnValuesC(12, 1)
                C_catname2TextBox.Text = f_ReturnValuesC(13, 1)
                'also deal with description
                If f_IsStringEmpty(C_descripTextBox.Text) = True Then
                    ' A description is built only when the field is empty, so a description the
                    ' user typed is kept. For example, vendor "V01", catalog "123" and name
                    ' "Tools" give "V01-123,Tools", and with catalog2 "456" they give
                    ' "V01-123456,Tools".
                    C_descripTextBox.Text = Trim(C_vendnoTextBox.Text) + "-" + C_catalog1TextBox.Text + "," + Trim(C_catname1TextBox.Text)
                    If f_IsStringEmpty(C_catalog2TextBox.Text) = False Then
                        C_descripTextBox.Text = Trim(C_vendnoTextBox.Text) + "-" + C_catalog1TextBox.Text + C_catalog2TextBox.Text
                        C_descripTextBox.Text = C_descripTextBox.Text + "," + Trim(C_catname1TextBox.Text)
                    End If
                End If

            Else
                C_catalog1TextBox.Focus()
            End If
        End If
        vp_ValidateEntry = False

    End Sub

    ''' <summary>
    ''' Clicks count only during input: the rate boxes are enabled again to match the new type, then
    ''' p_SetApplyMast runs.
    ''' </summary>
    Private Sub Any_RadioType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RadioBase.Click, m_RadioCost.Click, m_RadioDollar.Click, m_RadioPercentage.Click
        If vp_InputHasChg = True Then
            p_SetAllRadio()
            p_SetApplyMast()
        End If
    End Sub

    ''' <summary>
    ''' Same handling as Any_RadioType_Click, applied to the five base selectors.
    ''' </summary>
    Private Sub Any_RadioBase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_RadioBase1.Click, m_RadioBase5.Click, m_RadioBase4.Click, m_RadioBase3.Click, m_RadioBase2.Click
        If vp_InputHasChg = True Then
            p_SetAllRadio()
            p_SetApplyMast()
        End If
    End Sub

    ''' <summary>
    ''' Enables every rate box, then narrows. In base mode the base selectors are enabled, and the
    ''' rate matching the checked base is forced to "0.00000" and locked; for example, with base 3
    ''' checked, C_rate3TextBox becomes "0.00000" and is disabled. In any other mode the base
    ''' selectors are disabled. The alternate rates are never locked here.
    ''' </summary>
    Private Sub p_SetAllRadio()
        C_ratecostTextBox.Enabled = True
        C_rate1TextBox.Enabled = True
        C_rate2TextBox.Enabled = True
        C_rate3TextBox.Enabled = True
        C_rate4TextBox.Enabled = True
        C_rate5TextBox.Enabled = True
        C_altrate1TextBox.Enabled = True
        C_altrate2TextBox.Enabled = True
        C_altrate3TextBox.Enabled = True
        C_altrate4TextBox.Enabled = True
        C_upvalueTextBox.Enabled = True
        If m_RadioBase.Checked Then
            m_RadioBase1.Enabled = True
            m_RadioBase2.Enabled = True
            m_RadioBase3.Enabled = True
            m_RadioBase4.Enabled = True
            m_RadioBase5.Enabled = True
            If m_RadioBase1.Checked = True Then
                C_rate1TextBox.Enabled = False
                C_rate1TextBox.Text = "0.00000"
            End If
            If m_RadioBase2.Checked = True Then
                C_rate2TextBox.Enabled = False
                C_rate2TextBox.Text = "0.00000"
            End If
            If m_RadioBase3.Checked = True Then
                C_rate3TextBox.Enabled = False
                C_rate3TextBox.Text = "0.00000"
            End If
            If m_RadioBase4.Checked = True Then
                C_rate4TextBox.Enabled = False
                C_rate4TextBox.Text = "0.00000"
            End If
            If m_RadioBase5.Checked = True Then
                C_rate5TextBox.Enabled = False
                C_rate5TextBox.Text = "0.00000"
            End If
        Else
            m_RadioBase1.Enabled = False
            m_RadioBase2.Enabled = False
            m_RadioBase3.Enabled = False
            m_RadioBase4.Enabled = False
            m_RadioBase5.Enabled = False
        End If
        ' The round-up value is editable only while round-up is checked. The cost rate is locked
        ' in cost mode.
        If C_roundupCheckBox.CheckState = CheckState.Unchecked Then C_upvalueTextBox.Enabled = False
        If m_RadioCost.Checked = True Then
            C_ratecostTextBox.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Toggles the round-up value box directly rather than through p_SetAllRadio, so the rate boxes
    ''' keep their current state.
    ''' </summary>
    Private Sub C_roundupCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_roundupCheckBox.Click
        If vp_InputHasChg = True Then
            If C_roundupCheckBox.CheckState = CheckState.Checked Then
                C_upvalueTextBox.Enabled = True
            Else
                C_upvalueTextBox.Enabled = False
            End If
            p_SetApplyMast()
        End If
    End Sub

    ''' <summary>
    ''' Drives the separate Update, Apply and Cancel buttons used for the inventory update. While a
    ''' new item is being added, Update stays disabled whatever is passed in.
    ''' </summary>
    Private Sub CmdsOnOffInvt(ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        UpdCmdUpdate.Enabled = OnOffEdit
        UpdCmdApply.Enabled = OnOffApply
        UpdCmdCancel.Enabled = OnOffCancel
        If vp_AddingNewItem = True Then UpdCmdUpdate.Enabled = False
    End Sub


    ''' <summary>
    ''' "S" takes a snapshot: it empties the clone, merges the live Inventory table into it and
    ''' moves to the first record. "R" merges the snapshot back into the live table, but only when
    ''' vp_HasInvtChg is True. Any value other than "S" ends by emptying the clone and clearing
    ''' vp_HasInvtChg, so a later "R" has nothing to restore until a new "S".
    ''' </summary>
    Private Sub CloneInventory(ByVal DoWhat As String)
        Dim InventoryTable As DataTable = Me.InventoryDataSet.Inventory
        Dim InventoryTableClone As DataTable = InventoryDataSetClone.Tables("Inventory")

        If DoWhat = "S" Then
            vp_HasInvtChg = False
            InventoryDataSetClone.Tables("Inventory").Clear()
            InventoryTableClone.Merge(InventoryTable)
            InventoryBindingSource.MoveFirst()
            Exit Sub
        End If
        If DoWhat = "R" And vp_HasInvtChg = True Then
            ' Merge updates the rows it matches from the snapshot but does not remove rows that
            ' the snapshot lacks.
            InventoryTable.Merge(InventoryTableClone)
        End If
        InventoryDataSetClone.Tables("Inventory").Clear()
        vp_HasInvtChg = False

    End Sub

End Class
