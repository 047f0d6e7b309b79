Partial Public Class PriceChg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clones the dataset schema, runs the tab warm-up, detects a second warehouse, then starts the
    ''' table load.
    ''' </summary>
    Private Sub PriceChg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = "Make Global Price Change Selection"
        ' Clone copies only the schema, so the clone starts with no rows; LoadData clears it again
        ' on every reload.
        InventoryDataSetClone = InventoryDataSet.Clone
        LoadTabValues()

        ' Scans at most 50 warehouse codes, indexes 0 to 49, and stops at the first whose leading
        ' three characters are "002"; if none match, vp_IsMoreWarehouse keeps whatever value it
        ' already had.
        Dim s_X As Int16 = 0
        Do
            If Mid(v_cWarehouseCodes(s_X), 1, 3) = "002" Then
                vp_IsMoreWarehouse = True
                Exit Do
            End If
            s_X += 1
        Loop While s_X <= 49

        ' The selector string is set before TrdLoadTables runs; Save and Refresh assign a
        ' different selector before the same call.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()


    End Sub

    ''' <summary>
    ''' Treats Enter in any input box as Tab, so data entry moves field to field and the Leave
    ''' validation below runs on the box just left.
    ''' </summary>
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C_descripTextBox.KeyPress, _
           C_vendnoTextBox.KeyPress, C_catalog1TextBox.KeyPress, _
           C_altrate1TextBox.KeyPress, C_altrate2TextBox.KeyPress, C_altrate3TextBox.KeyPress, C_altrate4TextBox.KeyPress, _
           C_rate1TextBox.KeyPress, C_rate2TextBox.KeyPress, C_rate3TextBox.KeyPress, C_rate4TextBox.KeyPress, C_rate5TextBox.KeyPress, C_ratecostTextBox.KeyPress, _
           C_upvalueTextBox.KeyPress

        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the default Enter processing before the Tab is sent.
            e.Handled = True '--- No Sound Windows makes
            SendTabKey("{TAB}")
        End If

    End Sub

    ''' <summary>
    ''' DoWhat True refills GlobalPrice from the database first; either way the clone is emptied,
    ''' the next free key number is found, buttons and inputs return to browse mode, and the
    ''' deleted-key list is emptied.
    ''' </summary>
    Private Sub LoadData(ByRef DoWhat As Boolean)   '---- True - Refill - False - Create New Tables

        ' Cleared first so the Leave and tab handlers ignore the control changes that rebinding
        ' causes.
        vp_InputHasChg = False

        Try

            If DoWhat Then
                GlobalPriceTableAdapter.Fill(InventoryDataSet.GlobalPrice)
            End If

            InventoryDataSetClone.Clear()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        ' A fresh load has nothing pending, so Refresh will not ask before discarding.
        vp_AllowSaveAll = False

        '---- Sets the New key Code ----
        GlobalPriceBindingSource.Sort = "c_keyid"

        ' After sorting by c_keyid, the last row holds the highest key because keys are
        ' zero-padded to five digits, so text order matches number order; for example "00017"
        ' gives vp_KeyIDCount 17, and the next new key becomes "00018".
        If GlobalPriceBindingSource.Count > 0 Then
            GlobalPriceBindingSource.MoveLast()
            Dim s_CnvKeyID As Int16
            ' C_keyidTextBox is read while the binding sits on the last row; text that does not
            ' parse leaves 0.
            Int16.TryParse(C_keyidTextBox.Text, s_CnvKeyID)
            vp_KeyIDCount = s_CnvKeyID
            GlobalPriceBindingSource.MoveFirst()
        Else
            vp_KeyIDCount = 0
        End If

        '---- End and Sets the New key Code ----

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        ' Emptying the deleted-key list here means keys deleted or applied before this reload can
        ' be handed out again.
        f_SetNewItemKeyID("Empty")
        vp_AddingNewItem = False

    End Sub

    ''' <summary>
    ''' Selecting each tab once forces both pages to be entered at startup; AnyTabPage_Enter ignores
    ''' these entries while vp_IsTabLoading is set, and clearing it afterwards lets later tab
    ''' changes be handled.
    ''' </summary>
    Private Sub LoadTabValues()

        TabControl1.SelectedTab = TabUpdate
        TabControl1.SelectedTab = TabMain
        vp_IsTabLoading = False

    End Sub

    ''' <summary>
    ''' The key, update-type and base boxes stay bound but hidden; p_SetApplyMast writes the radio
    ''' selections into the type and base boxes.
    ''' </summary>
    Private Sub AnyEntry_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ItemC_keyidTextBox.Visible = False
        C_keyidTextBox.Visible = False

        C_updtypeTextBox.Visible = False
        C_baseTextBox.Visible = False

    End Sub

    ''' <summary>
    ''' Saves only after a Yes answer; the progress bar counts 3, 2, 1, 0 through the steps, and the
    ''' tables are reloaded afterwards whether or not the save succeeded.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        Try
            p_ProGressBar(True, "Updating Inventory Price Changes...", 3)

            ' Clear removes Inventory rows without marking them deleted, so when no inventory
            ' update is pending UpdateAll has no inventory changes to send.
            If Not vp_HasInvtUpdated Then
                Me.InventoryDataSet.Inventory.Clear()
            End If

            p_ProGressBar(False, "Updating Inventory Price Changes...", 2)

            ' The inventory filter is replaced before UpdateAll runs, and the edit flags are
            ' cleared so tab and Leave handlers stay idle during the save.
            UnFilterAll(True)

            p_ProGressBar(False, "Updating Inventory Price Changes...", 1)
            Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)

            p_ProGressBar(False, "Updating Inventory Price Changes...", 0)
            v_WorkProGressBar.Hide()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' On failure the first row carrying an error is reported so the user knows which
            ' record blocked the save.
            FindUpdErrors()
        End Try

        m_DataTablesUpd = "123456789012FL"
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Remembers the current key, then asks for confirmation only when unsaved changes exist;
    ''' answering No keeps the session as it is.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click

        vp_CurtItem = C_keyidTextBox.Text
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        m_DataTablesUpd = "123456789012FL"
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' The record's key is added to the deleted-key list before the row is removed, so no new
    ''' record is handed that key until the next reload empties the list.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click

        Dim s_AllowDeleteGlobal As Boolean = True

        v_Msg = "After deleting this Global Price Change, it cannot be recovered... Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        If s_AllowDeleteGlobal Then

            Try
                f_SetNewItemKeyID("AddCode")
                ' RemoveCurrent only marks the row in the dataset; the database row goes when Save
                ' All runs UpdateAll.
                GlobalPriceBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                CmdsOnOff(True, True, False, False)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Reports only the first row with errors, checking Inventory before GlobalPrice, so an
    ''' inventory error hides any price-rule error.
    ''' </summary>
    Private Sub FindUpdErrors()

        v_WorkProGressBar.Hide()

        Dim v_MsgType As Boolean = False
        If Not v_MsgType Then

            Dim s_InventoryTab As DataTable = InventoryDataSet.Inventory
            For Each row As DataRow In s_InventoryTab.Rows
                If row.HasErrors Then
                    v_Msg = "Item Number (Master) " & row("c_itemno")
                    v_MsgType = True
                    Exit For
                End If
            Next row
        End If

        If Not v_MsgType Then

            Dim s_GlobalPriceTab As DataTable = InventoryDataSet.GlobalPrice
            For Each row As DataRow In s_GlobalPriceTab.Rows
                If row.HasErrors Then
                    v_Msg = "Global Pricer (Details) " & row("c_keyid")
                    v_MsgType = True
                    Exit For
                End If
            Next row
        End If

        If v_MsgType Then
            v_Msg = v_Msg & vbNewLine & "All session changes will be lost..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' Adds a row, gives it the next free key, and fills defaults while vp_InputHasChg is False so
    ''' the Leave checks do not fire on half-filled fields.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click

        vp_InputHasChg = False

        GlobalPriceBindingSource.AddNew()
        ' Called right after AddNew so the key lands in the new row rather than the row that was
        ' current before.
        f_SetNewItemKeyID("SetCode")
        vp_AddingNewItem = True

        f_GetStrDate(True)
        C_dteaddedTextBox.Text = v_StrToDayDate

        C_vendnoTextBox.Text = ""
        C_vendnameTextBox.Text = ""
        C_catalog1TextBox.Text = ""
        C_catalog2TextBox.Text = ""
        C_catname1TextBox.Text = ""
        C_catname2TextBox.Text = ""
        C_descripTextBox.Text = ""

        ' Base and update type both default to code 1; p_SetApplyMast maps type 1 to the
        ' percentage option and base 1 to the first base option.
        C_baseTextBox.Text = "1"
        C_updtypeTextBox.Text = "1"
        C_updcountTextBox.Text = "0"

        C_rate1TextBox.Text = "0.00000"
        C_rate2TextBox.Text = "0.00000"
        C_rate3TextBox.Text = "0.00000"
        C_rate4TextBox.Text = "0.00000"
        C_rate5TextBox.Text = "0.00000"

        C_altrate1TextBox.Text = "0.00000"
        C_altrate2TextBox.Text = "0.00000"
        C_altrate3TextBox.Text = "0.00000"
        C_altrate4TextBox.Text = "0.00000"

        C_ratecostTextBox.Text = "0.00000"

        C_roundupCheckBox.CheckState = CheckState.Unchecked
        ' 0.95 lies strictly between 0 and 1, so it already passes the round-up range check if
        ' round-up is later checked.
        C_upvalueTextBox.Text = "0.95"

        p_SetOptions()

        CmdsOnOff(False, False, False, True)
        InputsOnOff(True)

        ' Set only after every default is in place, so validation starts with the first field the
        ' user leaves.
        vp_InputHasChg = True
        C_vendnoTextBox.Focus()

    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click

        SetEditUp()

    End Sub

    Private Sub GlobalPriceDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles GlobalPriceDataGridView.RowHeaderMouseDoubleClick

        SetEditUp()

    End Sub

    ''' <summary>
    ''' Loads the inventory preview for the current rule; the progress bar counts 3 down to 0 as it
    ''' works.
    ''' </summary>
    Private Sub SetEditUp()

        p_ProGressBar(True, "(1) Setting Up Inventory for Global Price Change...", 3)
        vp_InputHasChg = False

        Dim s_AllWarehouse As Boolean = True
        ' CloneInventory runs while the wider filter covering every warehouse is active; only
        ' afterwards is the grid narrowed to the warehouse taken from v_CompNo.
        SetFilter(s_AllWarehouse)

        p_ProGressBar(False, "(2) Setting Up Inventory for Global Price Change...", 2)
        CloneInventory("S")
        s_AllWarehouse = False
        SetFilter(s_AllWarehouse)

        p_ProGressBar(False, "(3) Setting Up Inventory for Global Price Change...", 1)

        CmdsOnOff(False, False, False, True)
        CmdsOnOffInvt(True, False, False)

        ' Resets the inventory-updated flag that AnyTabPage_Enter checks before restoring buttons
        ' on return to the main tab.
        vp_HasUpdatedInvt = False

        InputsOnOff(True)

        vp_InputHasChg = True
        FormHeader.Text = Trim(C_descripTextBox.Text)
        p_ProGressBar(False, "Finalizing Inventory for Global Price Change...", 0)
        v_WorkProGressBar.Hide()
        InventoryDataGridView.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Validates the rule fields, writes the radio choices into the hidden type and base boxes, and
    ''' enables Apply only while an add or edit is open, every input is valid, and the first tab is
    ''' showing.
    ''' </summary>
    Private Sub p_SetApplyMast()

        If Not vp_InputHasChg Then Exit Sub

        Dim s_InputIsValid As Boolean = True

        If f_IsStringEmpty(C_catalog1TextBox.Text) Then
            s_InputIsValid = False
        End If
        If f_IsStringEmpty(C_vendnoTextBox.Text) Then
            s_InputIsValid = False
        End If
        If f_IsStringEmpty(C_descripTextBox.Text) Then
            s_InputIsValid = False
        End If
        ' A negative round-up value is rejected even when round-up is unchecked.
        If f_IsLessThanZeroDec(C_upvalueTextBox.Text) Then
            s_InputIsValid = False
        End If
        ' With round-up checked the value must be strictly between 0 and 1: 0.95 passes, while 0
        ' and 1.00 both fail.
        If C_roundupCheckBox.CheckState = CheckState.Checked Then
            If Not f_IsLessThanOneDec(C_upvalueTextBox.Text) Then
                s_InputIsValid = False
            End If
            If Not f_IsGreaterThanZeroDec(C_upvalueTextBox.Text) Then
                s_InputIsValid = False
            End If
        End If

        ' The codes are written even when validation failed, so the hidden boxes always match the
        ' selected radios.
        If m_RadioPercentage.Checked Then C_updtypeTextBox.Text = "1"
        If m_RadioDollar.Checked Then C_updtypeTextBox.Text = "2"
        If m_RadioCost.Checked Then C_updtypeTextBox.Text = "3"
        If m_RadioBase.Checked Then C_updtypeTextBox.Text = "4"

        If m_RadioBase1.Checked Then C_baseTextBox.Text = "1"
        If m_RadioBase2.Checked Then C_baseTextBox.Text = "2"
        If m_RadioBase3.Checked Then C_baseTextBox.Text = "3"
        If m_RadioBase4.Checked Then C_baseTextBox.Text = "4"
        If m_RadioBase5.Checked Then C_baseTextBox.Text = "5"

        ' CmdAddNewRec is disabled while an add or edit is open, which is how an open edit is
        ' detected here.
        If Not CmdAddNewRec.Enabled And s_InputIsValid Then

            vp_IsApplyOn = True
            Select Case CStr(TabControl1.SelectedIndex())

                Case "0"
                    ' "FTT" uses the same order AnyTabPage_Enter uses: Edit off, Apply on, Cancel
                    ' on.
                    CmdApply.Enabled = True : vp_WhatCmdOn = "FTT"

            End Select
        Else
            vp_IsApplyOn = False
            CmdApply.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Outside an add or edit, any tab change is sent back to the main tab; during an edit, leaving
    ''' for the update tab saves and disables the three buttons, and returning restores them.
    ''' </summary>
    Private Sub AnyTabPage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.Enter, TabUpdate.Enter

        If vp_IsTabLoading Then Exit Sub

        Dim s_NameOfTabPg As String = CType(sender, System.Windows.Forms.TabPage).Name
        vp_IsTabActive = vp_InputHasChg

        If vp_IsTabActive Then

            If s_NameOfTabPg.StartsWith("TabUpdate") Then

                '---- Must Stay on Input (start New Record) ----
                If vp_AddingNewItem Then
                    ' Selecting TabMain here raises this handler again for the main tab before the
                    ' Exit runs.
                    TabControl1.SelectedTab = TabMain
                    Exit Sub
                End If

                ' Builds a three-character T/F record of Edit, Apply and Cancel, in that order;
                ' for example only Apply and Cancel enabled gives "FTT".
                vp_WhatCmdOn = ""
                If CmdEdit.Enabled Then
                    vp_WhatCmdOn = "T"
                Else
                    vp_WhatCmdOn = "F"
                End If
                If CmdApply.Enabled Then
                    vp_WhatCmdOn = vp_WhatCmdOn & "T"
                Else
                    vp_WhatCmdOn = vp_WhatCmdOn & "F"
                End If
                If CmdCancelEdit.Enabled Then
                    vp_WhatCmdOn = vp_WhatCmdOn & "T"
                Else
                    vp_WhatCmdOn = vp_WhatCmdOn & "F"
                End If

                CmdEdit.Enabled = False
                CmdApply.Enabled = False
                CmdCancelEdit.Enabled = False

                Dim s_intItemCount As Integer = InventoryBindingSource.Count
                ' N0 adds thousands separators without decimals, so 1234 items show as "1,234".
                m_001ItemsTextBox.Text = s_intItemCount.ToString("N0")

            End If


            If s_NameOfTabPg.StartsWith("TabMain") Then

                ' After an add starts or inventory has been updated, the saved button states are
                ' not restored.
                If vp_AddingNewItem Or vp_HasUpdatedInvt Then
                    '--- Do Nothing ----
                Else
                    If Mid(vp_WhatCmdOn, 1, 1) = "T" Then CmdEdit.Enabled = True
                    If Mid(vp_WhatCmdOn, 2, 1) = "T" Then CmdApply.Enabled = True
                    If Mid(vp_WhatCmdOn, 3, 1) = "T" Then
                        CmdCancelEdit.Enabled = True
                        Exit Sub
                    End If

                End If

            End If

        Else
            ' When no edit is open the update tab is never kept; the user is returned to the main
            ' tab.
            TabControl1.SelectedTab = TabMain
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Validates only the box being left; a failure shows a message, puts focus back on that box
    ''' and exits before p_SetApplyMast, so Apply is not enabled on bad input.
    ''' </summary>
    Private Sub AnyTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_vendnoTextBox.Leave, _
         C_catalog1TextBox.Leave, C_altrate3TextBox.Leave, C_rate4TextBox.Leave, _
         C_ratecostTextBox.Leave, C_descripTextBox.Leave, C_upvalueTextBox.Leave, _
         C_altrate4TextBox.Leave, C_altrate2TextBox.Leave, C_rate2TextBox.Leave, C_rate3TextBox.Leave, _
         C_rate5TextBox.Leave, C_rate1TextBox.Leave, C_altrate1TextBox.Leave

        If Not vp_InputHasChg Then Exit Sub

        Dim s_XchgTextBox As String = CType(sender, System.Windows.Forms.TextBox).Name
        v_Msg = "Invalid Input - This cannot be blank..."

        If s_XchgTextBox.StartsWith("C_vendnoTextBox") Then
            If f_IsStringEmpty(C_vendnoTextBox.Text) Then
                v_MsgIcon = 3 : p_GetOkOnly() : C_vendnoTextBox.Focus() : Exit Sub
            End If
        End If

        If s_XchgTextBox.StartsWith("C_catalog1TextBox") Then
            If f_IsStringEmpty(C_catalog1TextBox.Text) Then
                v_MsgIcon = 3 : p_GetOkOnly() : C_catalog1TextBox.Focus() : Exit Sub
            End If
        End If

        If s_XchgTextBox.StartsWith("C_descripTextBox") Then
            If f_IsStringEmpty(C_descripTextBox.Text) Then
                v_MsgIcon = 3 : p_GetOkOnly() : C_descripTextBox.Focus() : Exit Sub
            End If
        End If

        ' The round-up value is checked here only while round-up is checked.
        If C_roundupCheckBox.CheckState = CheckState.Checked Then
            v_Msg = "Invalid Input - enter a numeric value from 0.00 to .99"
            If s_XchgTextBox.StartsWith("C_upvalueText") Then
                If f_IsLessThanZeroDec(C_upvalueTextBox.Text) Then
                    v_MsgIcon = 3 : p_GetOkOnly() : C_upvalueTextBox.Focus() : Exit Sub
                End If
                Dim s_testusval As Decimal = 0
                ' Text that does not parse leaves 0, which passes this upper-bound test; 1.25
                ' fails it.
                Decimal.TryParse(C_upvalueTextBox.Text, s_testusval)
                If s_testusval > 0.99 Then
                    v_Msg = "Invalid Input - enter a numeric value from 0.00 to .99 (not greater than .99)"
                    v_MsgIcon = 3 : p_GetOkOnly() : C_upvalueTextBox.Focus() : Exit Sub
                End If
            End If
        End If


        p_SetApplyMast()

    End Sub

    ''' <summary>
    ''' Builds the next key from vp_KeyIDCount plus one, padded to five digits: 17 gives "18",
    ''' padded to "0000018" (length 7), and Mid from position 3 takes "00018"; larger numbers keep
    ''' their last five digits.
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()

        Dim s_XNewItemID As String = vp_KeyIDCount + 1
        s_XNewItemID = "00000" & Trim(s_XNewItemID)
        Dim s_YNewItemID As Int16 = Len(Trim(s_XNewItemID))
        C_keyidTextBox.Text = Mid(s_XNewItemID, s_YNewItemID - 4, 5)

    End Sub

    ''' <summary>
    ''' Keeps up to 200 reserved keys: "SetCode" hands out the next key not on the list, "Empty"
    ''' wipes the list, and "AddCode" records the current key in the first empty slot, doing nothing
    ''' when all 200 are used.
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)

        Dim s_X, s_iFill As Integer

        If v_SetID = "SetCode" Then
            Dim s_NotFound As Boolean = False
            ' Each pass builds a candidate; a match in any slot bumps vp_KeyIDCount and retries,
            ' and the loop ends on the first candidate no slot holds.
            Do
                f_SetNewKeyIDnow()
                For s_X = 0 To 199
                    s_NotFound = True
                    If vp_DeletedCodes(s_X) = C_keyidTextBox.Text Then
                        vp_KeyIDCount += 1
                        s_NotFound = False
                        Exit For
                    End If
                Next

                If s_NotFound Then
                    Exit Do
                End If
            Loop

            Exit Sub
        End If

        If v_SetID = "Empty" Then
            For s_iFill = 0 To 199
                vp_DeletedCodes(s_iFill) = ""
            Next
            Exit Sub
        End If

        If v_SetID = "AddCode" Then
            For s_iFill = 0 To 199
                If vp_DeletedCodes(s_iFill) = C_keyidTextBox.Text Then Exit For
                If f_IsStringEmpty(vp_DeletedCodes(s_iFill)) Then
                    vp_DeletedCodes(s_iFill) = C_keyidTextBox.Text
                    Exit For
                End If
            Next
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Discards the pending row edit, restores the inventory through CloneInventory("R"), and
    ''' returns buttons and inputs to browse mode.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click

        ' Cleared first so a later Save All will not send inventory rows from the cancelled
        ' session.
        vp_HasInvtUpdated = False

        p_ProGressBar(True, "(1) Cancelling Inventory Global Price Change...", 3)
        vp_InputHasChg = False
        GlobalPriceBindingSource.CancelEdit()

        p_ProGressBar(False, "(2) Cancelling Inventory Global Price Change...", 2)
        CloneInventory("R")

        p_ProGressBar(False, "(3) Cancelling Inventory Global Price Change...", 1)
        vp_AddingNewItem = False

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        p_ProGressBar(False, "Finalizing Inventory for Global Price Change...", 0)
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Commits the edited row, puts the current position back on it by key, and records the key so
    ''' the next add will not reuse it.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        vp_AllowSaveAll = True

        vp_InputHasChg = False
        vp_AddingNewItem = False

        Dim v_CurtKeyId As String = C_keyidTextBox.Text

        GlobalPriceBindingSource.EndEdit()
        ' Re-finding the row by key keeps the current position on the committed rule even if the
        ' sort on c_keyid moved it.
        GlobalPriceBindingSource.Position = GlobalPriceBindingSource.Find("c_keyid", v_CurtKeyId)
        ' vp_KeyIDCount is not raised when a key is handed out, so recording the applied key is
        ' what makes the next SetCode move past it.
        f_SetNewItemKeyID("AddCode")

        ' After an inventory update has been applied, browse mode starts with a different button
        ' set than after a plain edit.
        If vp_HasInvtUpdated Then
            CmdsOnOff(True, False, False, False)
        Else
            CmdsOnOff(True, True, False, False)
        End If
        InputsOnOff(False)

    End Sub

    ''' <summary>
    ''' Builds a prefix-match filter from the vendor and the two catalog parts; with both vendor and
    ''' catalog present it filters either every warehouse except one fixed code or only the
    ''' warehouse taken from v_CompNo.
    ''' </summary>
    Private Sub SetFilter(ByRef s_AllWarehouse As Boolean)

        Try
            ' Quotes are doubled so the text is safe inside the LIKE literal; for example vendor
            ' "AB'C" and catalog parts "10" and "5" give "AB''C%" and "105%".
            Dim s_FillVendno As String = Replace(Trim(C_vendnoTextBox.Text), "'", "''") & "%"
            Dim s_FillCatalog As String = Replace(Trim(C_catalog1TextBox.Text) & Trim(C_catalog2TextBox.Text), "'", "''") & "%"
            Dim s_FillWarehouse As String = Mid(v_CompNo, 1, 3)

            Dim s_FilterIsSet As String = ""
            Dim s_FilterIsSet2 As String = ""
            Dim s_FilterIsSet3 As String = "X"

            If s_AllWarehouse Then
                s_FilterIsSet = "(c_warehouse NOT LIKE 'Z1Z' AND c_vendno LIKE '" & s_FillVendno & "' AND c_catalog LIKE '" & s_FillCatalog & "')"
            Else
                s_FilterIsSet = "(c_warehouse LIKE '" & s_FillWarehouse & "' AND c_vendno LIKE '" & s_FillVendno & "' AND c_catalog LIKE '" & s_FillCatalog & "')"
            End If

            s_FilterIsSet2 = "(c_vendno LIKE '" & s_FilterIsSet3 & "')"

            '--- Set Main Frame Filter ----
            If Trim(s_FillCatalog) = "%" Or Trim(s_FillVendno) = "%" Then
                ' When vendor or catalog is blank the pattern would be just "%" and match every
                ' item, so the fixed alternative expression is used instead.
                InventoryBindingSource.Filter = s_FilterIsSet2
            Else
                InventoryBindingSource.Filter = s_FilterIsSet
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only True does anything: it clears the add and input flags and replaces the narrow inventory
    ''' filter with one fixed expression on c_itemno before saving; False leaves everything
    ''' unchanged.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean) '--- True - Turn on - False - Turn Off

        If OnOff Then
            vp_AddingNewItem = False
            vp_InputHasChg = False
            Dim s_FilterIsSet As String = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"

            '--- Set Main Frame Filter ----
            InventoryBindingSource.Filter = s_FilterIsSet
        End If

    End Sub


End Class
