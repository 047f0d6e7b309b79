Imports EvmeRel.CustomerDataSetTableAdapters
Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens, and the order matters: lookups are filled, the dataset clone
    ''' is set up and controls are disabled before the table load starts and the tabs are filled in.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the flag in slot 1 of v_cThreadRunning is set, the form shows v_ThreadRunMessage with
        ' an OK-only box and closes without loading anything.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
        Else
            p_ProGressBar(True, "Retrieving System Data...", 5)
            Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
            ' Clone copies the schema of CustomerDataSet but none of its rows, so
            ' CustomerDataSetClone starts with the same tables and no data.
            CustomerDataSetClone = CustomerDataSet.Clone
            CustomerDataSetClone.Clear()
            ' All command buttons and inputs stay disabled while the tables load; the save path
            ' below does the same before it reloads.
            CmdsOnOff(False, False, False, False)
            InputsOnOff(False)
            v_WorkProGressBar.Hide()

            ' This string is set right before TrdLoadTables; the save path sets "123456789012F"
            ' instead before its own reload.
            m_DataTablesUpd = "123456789012TL"
            TrdLoadTables()
            LoadTabValues()
        End If

    End Sub

    ''' <summary>
    ''' Fills the warehouse list, fits the ship-to postcode, city and state fields to v_cCountry,
    ''' and labels controls from v_SalesCallH. It selects each tab in turn and ends on TabProFile,
    ''' so the form opens on the profile tab.
    ''' </summary>
    Private Sub LoadTabValues()

        TabControl1.SelectedTab = TabProFile

        Dim KeyValue As String = ""
        ' Reads at most 100 warehouse codes and stops at the first empty one, so the codes must be
        ' packed from slot 0 with no gaps.
        For i = 0 To 99
            If f_IsStringEmpty(v_cWarehouseCodes(i)) Then
                Exit For
            End If
            ' Only the first 50 characters of each code go into the combo box.
            KeyValue = Mid(v_cWarehouseCodes(i), 1, 50)
            C_misc5ShipToWarehouseComboBox.Items.Add(KeyValue)
        Next
        ' This needs at least one warehouse code: if slot 0 is empty the list has no items, and
        ' setting index 0 raises ArgumentOutOfRangeException.
        C_misc5ShipToWarehouseComboBox.SelectedIndex = 0

        ' For United States, Canada and Australia, city and state become read-only and are skipped
        ' by Tab. For United Kingdom only the postcode length changes; for any other country the
        ' fields keep their designer settings.
        If v_cCountry = "United States" Then
            C_zipShipToTextBox.MaxLength = 10
            C_cityShipToTextBox.ReadOnly = True
            C_stateShipToTextBox.ReadOnly = True
            C_cityShipToTextBox.TabStop = False
            C_stateShipToTextBox.TabStop = False
        End If

        If v_cCountry = "Canada" Then
            ' The second MaxLength assignment wins, so the Canadian postcode field ends up
            ' allowing 10 characters; the same holds for Australia below.
            C_zipShipToTextBox.MaxLength = 7
            C_zipShipToTextBox.MaxLength = 10
            C_cityShipToTextBox.ReadOnly = True
            C_stateShipToTextBox.ReadOnly = True
            C_cityShipToTextBox.TabStop = False
            C_stateShipToTextBox.TabStop = False
        End If

        If v_cCountry = "Australia" Then
            C_zipShipToTextBox.MaxLength = 4
            C_zipShipToTextBox.MaxLength = 10
            C_cityShipToTextBox.ReadOnly = True
            C_stateShipToTextBox.ReadOnly = True
            C_cityShipToTextBox.TabStop = False
            C_stateShipToTextBox.TabStop = False
        End If

        If v_cCountry = "United Kingdom" Then
            C_zipShipToTextBox.MaxLength = 8
        End If

        ' v_SalesCallH is indexed in fixed blocks: 0-9 label a0-a9, 10-19 label b0-b9, 20-29 label
        ' c0-c9, 30-39 label call types 1-10, and 41-44 fill the four header labels.
        C_type1CheckBox.Text = v_SalesCallH(30)
        C_type2CheckBox.Text = v_SalesCallH(31)
        C_type3CheckBox.Text = v_SalesCallH(32)
        C_type4CheckBox.Text = v_SalesCallH(33)
        C_type5CheckBox.Text = v_SalesCallH(34)
        C_type6CheckBox.Text = v_SalesCallH(35)
        C_type7CheckBox.Text = v_SalesCallH(36)
        C_type8CheckBox.Text = v_SalesCallH(37)
        C_type9CheckBox.Text = v_SalesCallH(38)
        C_type10CheckBox.Text = v_SalesCallH(39)

        TabControl1.SelectedTab = TabHistory

        C_donea0CheckBox.Text = "a0. " & v_SalesCallH(0)
        C_donea1CheckBox.Text = "a1. " & v_SalesCallH(1)
        C_donea2CheckBox.Text = "a2. " & v_SalesCallH(2)
        C_donea3CheckBox.Text = "a3. " & v_SalesCallH(3)
        C_donea4CheckBox.Text = "a4. " & v_SalesCallH(4)
        C_donea5CheckBox.Text = "a5. " & v_SalesCallH(5)
        C_donea6CheckBox.Text = "a6. " & v_SalesCallH(6)
        C_donea7CheckBox.Text = "a7. " & v_SalesCallH(7)
        C_donea8CheckBox.Text = "a8. " & v_SalesCallH(8)
        C_donea9CheckBox.Text = "a9. " & v_SalesCallH(9)

        ' Each label is its code plus the text at block start plus digit, so b3 shows "b3. "
        ' followed by v_SalesCallH(13).
        C_doneb0CheckBox.Text = "b0. " & v_SalesCallH(10)
        C_doneb1CheckBox.Text = "b1. " & v_SalesCallH(11)
        C_doneb2CheckBox.Text = "b2. " & v_SalesCallH(12)
        C_doneb3CheckBox.Text = "b3. " & v_SalesCallH(13)
        C_doneb4CheckBox.Text = "b4. " & v_SalesCallH(14)
        C_doneb5CheckBox.Text = "b5. " & v_SalesCallH(15)
        C_doneb6CheckBox.Text = "b6. " & v_SalesCallH(16)
        C_doneb7CheckBox.Text = "b7. " & v_SalesCallH(17)
        C_doneb8CheckBox.Text = "b8. " & v_SalesCallH(18)
        C_doneb9CheckBox.Text = "b9. " & v_SalesCallH(19)

        C_donec0CheckBox.Text = "c0. " & v_SalesCallH(20)
        C_donec1CheckBox.Text = "c1. " & v_SalesCallH(21)
        C_donec2CheckBox.Text = "c2. " & v_SalesCallH(22)
        C_donec3CheckBox.Text = "c3. " & v_SalesCallH(23)
        C_donec4CheckBox.Text = "c4. " & v_SalesCallH(24)
        C_donec5CheckBox.Text = "c5. " & v_SalesCallH(25)
        C_donec6CheckBox.Text = "c6. " & v_SalesCallH(26)
        C_donec7CheckBox.Text = "c7. " & v_SalesCallH(27)
        C_donec8CheckBox.Text = "c8. " & v_SalesCallH(28)
        C_donec9CheckBox.Text = "c9. " & v_SalesCallH(29)

        ' The header texts are trimmed, while the checkbox texts are used as they come.
        m_SalesCallHeader001.Text = Trim(v_SalesCallH(41))
        m_SalesCallHeader002.Text = Trim(v_SalesCallH(42))
        m_SalesCallHeader003.Text = Trim(v_SalesCallH(43))
        m_SalesCallHeader004.Text = Trim(v_SalesCallH(44))

        TabControl1.SelectedTab = TabSales
        ' A Date is assigned to Text, so VB converts it to a string, which the picker then parses.
        ' The default range is one year back from now, for example from the same day twelve months
        ' ago up to today; the lost-sales tab below uses the same range.
        SalesFrom_DateTimePicker.Value = Date.Now.AddMonths(-12)
        SalesTo_DateTimePicker.Value = Date.Now

        TabControl1.SelectedTab = TabLostSales
        LostSalesFromDateTimePicker.Value = Date.Now.AddMonths(-12)
        LostSalesToDateTimePicker.Value = Date.Now

        TabControl1.SelectedTab = TabNotes

        TabControl1.SelectedTab = TabProFile

        ' This is cleared only after every tab switch above has run.
        vp_IsTabLoading = False

    End Sub

    ''' <summary>
    ''' Runs after the form is first displayed and hides the customer-number, key, sync, misc, note
    ''' and territory text boxes, which the user never sees.
    ''' </summary>
    Private Sub Base_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        C_custnoShipToTextBox.Visible = False
        C_selnameShipToTextBox.Visible = False
        C_lstsyncShipToTextBox.Visible = False
        C_misc1ShipToTextBox.Visible = False
        C_misc2ShipToTextBox.Visible = False
        C_misc3ShipToTextBox.Visible = False
        C_misc4ShipToTextBox.Visible = False
        C_noteShipToTextBox.Visible = False
        C_framerTextBox.Visible = False
        C_otherTextBox.Visible = False
        C_SlsCall_custnoTextBox.Visible = False
        C_SlsCall_keyidTextBox.Visible = False
        C_SlsCall_note4TextBox.Visible = False
        C_SlsCall_shipnoTextBox.Visible = False
        C_SlsCall_terrcodeTextBox.Visible = False
        C_SlsCall_warehouseTextBox.Visible = False

    End Sub

    ''' <summary>
    ''' Double-clicking a ship-to row header is how the user starts editing that row.
    ''' </summary>
    Private Sub ShipToDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ShipToDataGridView.RowHeaderMouseDoubleClick
        EditMode()
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click


        ' The message text and icon are set before p_GetYesNo, which reads them.
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' The 10th character of v_UserDefaults controls the prompt: "Y" asks for confirmation, and
        ' any other value sets v_ans to "Yes" so the save goes ahead without asking.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If
        If v_ans = "Yes" Then
            ' The ship-to number is kept in vp_KeyCustNo before the data is saved and the tables
            ' are reloaded.
            vp_KeyCustNo = C_shipnoTextBox.Text
            Try
                ' Validate and EndEdit push the control and grid edits still pending into the
                ' dataset. Without them, UpdateAll would not see the current row's edits.
                Me.Validate()
                Me.ShipToBindingSource.EndEdit()
                p_ProGressBar(True, "Updating Customer Data...", 2)
                CloneSlsHistory("U")
                p_ProGressBar(False, "Updating Customer Data...", 0)
                Me.TableAdapterManager.UpdateAll(Me.CustomerDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                FindUpdErrors()
            End Try
            CmdsOnOff(False, False, False, False)
            InputsOnOff(False)
            v_WorkProGressBar.Hide()
            ' A different load string from the one Form_Load uses is set before the reload.
            m_DataTablesUpd = "123456789012F"
            TrdLoadTables()
        End If

    End Sub

End Class
