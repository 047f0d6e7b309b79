Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caller must set the run type before the form loads, because Inventory_Load and
    ''' LoadTabValues both read vp_RunType; "S" takes the grid out of the tab order and is the only
    ''' run type that can enable renaming. The argument is passed ByRef, but it is only read here.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cRunType As String)

        vp_RunType = cRunType

    End Sub

    Private Sub Inventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the shared thread flag is set, the user gets the running-thread message and the form
        ' closes before any table is filled or any control is set up.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' The progress bar shown here is hidden again just before TrdLoadTables, so it covers only
        ' the two lookup fills and the control setup.
        p_ProGressBar(True, "Retrieving System Data...", 1)

        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)

        ' Commands and inputs are switched off before the item tables are loaded, so the user
        ' cannot edit or run commands on a form that is only partly filled.
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)


        ' DataSet.Clone copies the schema of InventoryDataSet but none of its rows, so
        ' InventoryClone starts as an empty dataset with the same tables and columns.
        InventoryClone = InventoryDataSet.Clone
        InventoryClone.Clear()

        ' Searches default to item number, and the warehouse option starts checked.
        m_ItemNoRadio.Checked = True
        m_DescripRadio.Checked = False
        m_VPNRadio.Checked = False
        m_AuxRadio.Checked = False
        m_CatalogRadio.Checked = False
        m_WarehouseCheckBox.CheckState = CheckState.Checked

        v_WorkProGressBar.Hide()

        If vp_RunType = "S" Then
            InventoryDataGridView.TabStop = False
        End If

        ' m_DataTablesUpd is set just before TrdLoadTables is called, and the Refresh button sets
        ' a different string at the same point.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

        ' LoadTabValues runs after TrdLoadTables has been called, and it clears vp_IsTabLoading
        ' only when all of its tab setup is done.
        LoadTabValues()

    End Sub
    ''' <summary>
    ''' Every field listed in Handles shares this Enter behaviour, so a new input field gets it only
    ''' if it is added to this list.
    ''' </summary>
    Private Sub AnyText_EnterKey(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) _
                Handles m_LeftLimitChr.KeyPress, m_RightLimitChr.KeyPress, C_itemnoTextBox.KeyPress, C_descripTextBox.KeyPress, C_classComboBox.KeyPress, C_iwidthComboBox.KeyPress, C_typeComboBox.KeyPress, C_locationTextBox.KeyPress, C_type2TextBox.KeyPress, C_catalogTextBox.KeyPress, C_vendnoTextBox.KeyPress, C_vpartnoTextBox.KeyPress, C_auxitemnoTextBox.KeyPress, C_price2TextBox.KeyPress, C_price1TextBox.KeyPress, C_price4TextBox.KeyPress, C_price3TextBox.KeyPress, C_price5TextBox.KeyPress, C_altprice1TextBox.KeyPress, C_altprice3TextBox.KeyPress, C_altprice2TextBox.KeyPress, C_altprice4TextBox.KeyPress, C_uomComboBox.KeyPress, C_altuom1ComboBox.KeyPress, C_altuom2ComboBox.KeyPress, C_altuom3ComboBox.KeyPress, C_altqty1TextBox.KeyPress, C_altqty4TextBox.KeyPress, C_altqty3TextBox.KeyPress, C_altqty2TextBox.KeyPress, C_wasteTextBox.KeyPress, C_colorComboBox.KeyPress, C_webtypeComboBox.KeyPress, C_webimageTextBox.KeyPress, C_avgboxTextBox.KeyPress, C_qty5TextBox.KeyPress, C_qty4TextBox.KeyPress, C_qty3TextBox.KeyPress, C_qty2TextBox.KeyPress, C_qty1TextBox.KeyPress, C_disc5TextBox.KeyPress, C_disc4TextBox.KeyPress, C_disc3TextBox.KeyPress, C_disc2TextBox.KeyPress, C_disc1TextBox.KeyPress, C_dtepoetaTextBox.KeyPress, C_onhandTextBox.KeyPress, C_onorderTextBox.KeyPress, C_reorderTextBox.KeyPress, C_dtelstpoTextBox.KeyPress, C_costTextBox.KeyPress, C_eoqTextBox.KeyPress, m_AdjustNoteTextBox.KeyPress, C_altvnd2TextBox.KeyPress, C_altvnd1TextBox.KeyPress, C_altvnd3TextBox.KeyPress, C_altvpn2TextBox.KeyPress, C_altvpn3TextBox.KeyPress, C_altvpn1TextBox.KeyPress, C_altcost3TextBox.KeyPress, C_altcost2TextBox.KeyPress, C_altcost1TextBox.KeyPress, C_frmtypeComboBox.KeyPress, C_mcrabbetTextBox.KeyPress, C_mcheightTextBox.KeyPress, C_mcwidthTextBox.KeyPress, C_misc05TextBox.KeyPress, C_misc04TextBox.KeyPress, C_misc03TextBox.KeyPress, C_misc02TextBox.KeyPress, C_misc01TextBox.KeyPress, C_ml3TextBox.KeyPress, C_ml2TextBox.KeyPress, C_ml1TextBox.KeyPress, DetailC_comt3TextBox.KeyPress, DetailC_comt2TextBox.KeyPress, DetailC_comt1TextBox.KeyPress, DetailC_discTextBox.KeyPress, DetailC_funitpriceTextBox.KeyPress, DetailC_qtyordTextBox.KeyPress, DetailC_right3TextBox.KeyPress, DetailC_right2TextBox.KeyPress, DetailC_right1TextBox.KeyPress, DetailC_left3TextBox.KeyPress, DetailC_left2TextBox.KeyPress, DetailC_left1TextBox.KeyPress, DetailC_typesaleComboBox.KeyPress, DetailC_descripTextBox.KeyPress, m_KitFilterID.KeyPress, m_TypeIDFilter.KeyPress, C_pouomComboBox.KeyPress, C_poaltqtyTextBox.KeyPress, C_costshpTextBox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Setting Handled stops the Enter character from reaching the control before focus is
            ' moved on with a Tab keystroke.
            e.Handled = True
            SendTabKey("{TAB}")
        End If
    End Sub

    Private Sub LoadTabValues()

        ' Each page is selected in turn so that each one is shown once and its controls are
        ' created. The main tab is selected at the end, so the user never sees these pages change.
        TabControl1.SelectedTab = AltVendorTab
        TabControl1.SelectedTab = PopUpsTab
        TabControl1.SelectedTab = AdjustTab
        TabControl1.SelectedTab = HistoryTab
        TabControl1.SelectedTab = DetailSalesTab
        TabControl1.SelectedTab = KitTab
        ' The kit tab's inner tab control gets the same treatment for its two pages.
        KitTabControl.SelectedTab = KitSubItemsTab
        KitTabControl.SelectedTab = KitSubKitTab

        ' Kit searches default to item number, in the same way as the main search radios.
        m_KitItemNoRadio.Checked = True
        m_KitDescripRadio.Checked = False
        m_KitvpnRadio.Checked = False
        m_KitAuxRadio.Checked = False
        m_KitCatalogRadio.Checked = False

        m_RenameItemLink.Enabled = False
        ' Rename is enabled only when all of these hold: run type "S", a company number whose
        ' first three characters are "001", and a "Y" at positions 27, 25, 28 and 26 of
        ' v_UsersOptions. GetChar counts from 1 and raises an error when the index is past the end
        ' of the string, so in "S" mode the options string must be at least 28 characters long.
        If vp_RunType = "S" Then
            'Update Sales
            If GetChar(v_UsersOptions, 27) = "Y" Then
                ' Mid returns fewer characters when v_CompNo is shorter than three, so a short
                ' company number never matches "001".
                If Mid(v_CompNo, 1, 3) = "001" Then
                    If GetChar(v_UsersOptions, 25) = "Y" Then
                        If GetChar(v_UsersOptions, 28) = "Y" Then
                            If GetChar(v_UsersOptions, 26) = "Y" Then
                                m_RenameItemLink.Enabled = True
                            End If
                        End If
                    End If
                End If
            End If
        End If

        SetHistory()

        TabControl1.SelectedTab = MainTab

        Set_mVariables()
        ' The sales date range defaults to the twelve months up to today, for example from the
        ' same day one year ago through today. The Date values go to Value (Mono's picker parses
        ' Text only in its own display format).
        SalesFrom_DateTimePicker.Value = DateTime.Now.AddMonths(-12)
        SalesTo_DateTimePicker.Value = DateTime.Now
        ' The flag is cleared last, after every tab, radio button and date has been set.
        vp_IsTabLoading = False
    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        ' When unsaved changes can still be saved, the user must agree to throw them away.
        ' Answering No leaves the form as it is.
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If
        ' The thread check comes after the confirmation, so a user who answers Yes can still be
        ' stopped here with nothing reloaded.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' The key of the record shown now is saved in vp_KeyID before controls are disabled and
        ' the tables reload.
        vp_KeyID = C_keyidTextBox.Text
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)
        ' This string differs from the one used in Inventory_Load, so a refresh passes a different
        ' value to TrdLoadTables than the first load does.
        m_DataTablesUpd = "1234567890abFL"
        TrdLoadTables()
    End Sub

    Private Sub Test50()

        ' Slots 1 through 99 get three-digit codes one higher than their index, zero-padded: slot
        ' 1 gets "002", slot 9 gets "010" and slot 99 gets "100". Slot 0 is left as it was.
        v_cWarehouseCodes(1) = "002"
        v_cWarehouseCodes(2) = "003"
        v_cWarehouseCodes(3) = "004"
        v_cWarehouseCodes(4) = "005"
        v_cWarehouseCodes(5) = "006"
        v_cWarehouseCodes(6) = "007"
        v_cWarehouseCodes(7) = "008"
        v_cWarehouseCodes(8) = "009"
        v_cWarehouseCodes(9) = "010"
        v_cWarehouseCodes(10) = "011"
        v_cWarehouseCodes(11) = "012"
        v_cWarehouseCodes(12) = "013"
        v_cWarehouseCodes(13) = "014"
        v_cWarehouseCodes(14) = "015"
        v_cWarehouseCodes(15) = "016"
        v_cWarehouseCodes(16) = "017"
        v_cWarehouseCodes(17) = "018"
        v_cWarehouseCodes(18) = "019"
        v_cWarehouseCodes(19) = "020"
        v_cWarehouseCodes(20) = "021"
        v_cWarehouseCodes(21) = "022"
        v_cWarehouseCodes(22) = "023"
        v_cWarehouseCodes(23) = "024"
        v_cWarehouseCodes(24) = "025"
        v_cWarehouseCodes(25) = "026"
        v_cWarehouseCodes(26) = "027"
        v_cWarehouseCodes(27) = "028"
        v_cWarehouseCodes(28) = "029"
        v_cWarehouseCodes(29) = "030"

        v_cWarehouseCodes(30) = "031"
        v_cWarehouseCodes(31) = "032"
        v_cWarehouseCodes(32) = "033"
        v_cWarehouseCodes(33) = "034"
        v_cWarehouseCodes(34) = "035"
        v_cWarehouseCodes(35) = "036"
        v_cWarehouseCodes(36) = "037"
        v_cWarehouseCodes(37) = "038"
        v_cWarehouseCodes(38) = "039"
        v_cWarehouseCodes(39) = "040"

        v_cWarehouseCodes(40) = "041"
        v_cWarehouseCodes(41) = "042"
        v_cWarehouseCodes(42) = "043"
        v_cWarehouseCodes(43) = "044"
        v_cWarehouseCodes(44) = "045"
        v_cWarehouseCodes(45) = "046"
        v_cWarehouseCodes(46) = "047"
        v_cWarehouseCodes(47) = "048"
        v_cWarehouseCodes(48) = "049"
        v_cWarehouseCodes(49) = "050"

        v_cWarehouseCodes(50) = "051"
        v_cWarehouseCodes(51) = "052"
        v_cWarehouseCodes(52) = "053"
        v_cWarehouseCodes(53) = "054"
        v_cWarehouseCodes(54) = "055"
        v_cWarehouseCodes(55) = "056"
        v_cWarehouseCodes(56) = "057"
        v_cWarehouseCodes(57) = "058"
        v_cWarehouseCodes(58) = "059"
        v_cWarehouseCodes(59) = "060"

        v_cWarehouseCodes(60) = "061"
        v_cWarehouseCodes(61) = "062"
        v_cWarehouseCodes(62) = "063"
        v_cWarehouseCodes(63) = "064"
        v_cWarehouseCodes(64) = "065"
        v_cWarehouseCodes(65) = "066"
        v_cWarehouseCodes(66) = "067"
        v_cWarehouseCodes(67) = "068"
        v_cWarehouseCodes(68) = "069"
        v_cWarehouseCodes(69) = "070"

        v_cWarehouseCodes(70) = "071"
        v_cWarehouseCodes(71) = "072"
        v_cWarehouseCodes(72) = "073"
        v_cWarehouseCodes(73) = "074"
        v_cWarehouseCodes(74) = "075"
        v_cWarehouseCodes(75) = "076"
        v_cWarehouseCodes(76) = "077"
        v_cWarehouseCodes(77) = "078"
        v_cWarehouseCodes(78) = "079"
        v_cWarehouseCodes(79) = "080"

        v_cWarehouseCodes(80) = "081"
        v_cWarehouseCodes(81) = "082"
        v_cWarehouseCodes(82) = "083"
        v_cWarehouseCodes(83) = "084"
        v_cWarehouseCodes(84) = "085"
        v_cWarehouseCodes(85) = "086"
        v_cWarehouseCodes(86) = "087"
        v_cWarehouseCodes(87) = "088"
        v_cWarehouseCodes(88) = "089"
        v_cWarehouseCodes(89) = "090"

        v_cWarehouseCodes(90) = "091"
        v_cWarehouseCodes(91) = "092"
        v_cWarehouseCodes(92) = "093"
        v_cWarehouseCodes(93) = "094"
        v_cWarehouseCodes(94) = "095"
        v_cWarehouseCodes(95) = "096"
        v_cWarehouseCodes(96) = "097"
        v_cWarehouseCodes(97) = "098"
        v_cWarehouseCodes(98) = "099"
        v_cWarehouseCodes(99) = "100"
    End Sub

    Private Sub TestBlank()

        Dim row As DataRow
        ' The starting value is replaced by the item number of each row before it is used, so it
        ' never shows in a message.
        Dim temp As String = "B110"
        For Each row In InventoryDataSet.Inventory.Rows
            ' Deleted rows are skipped because reading the values of a deleted DataRow raises an
            ' error.
            If row.RowState <> DataRowState.Deleted Then
                temp = row.Item("c_itemno")

                ' Each row is put into one of four groups by its c_notes value: database null,
                ' text starting with "eNULL", blank after trimming, or anything else. The group is
                ' added to the item number for the message.
                If IsDBNull(row.Item("c_notes")) Then
                    If IsDBNull(row.Item("c_notes")) Then
                        temp = temp & " NULL"
                    End If
                    ' Only the null and Not-Empty groups have c_notes assigned. Rows with blank
                    ' text or the "eNULL" prefix are left unchanged.
                    row.Item("c_notes") = Nothing
                Else
                    ' VB's Or evaluates both sides, but here both are safe because this branch
                    ' runs only when c_notes is not null.
                    If Len(Trim(row.Item("c_notes"))) = 0 _
                                 Or
                        Mid(row.Item("c_notes"), 1, 5) = ("eNULL") Then
                        If Mid(row.Item("c_notes"), 1, 5) = ("eNULL") Then
                            temp = temp & " eNULL"
                        Else
                            temp = temp & " Empty"
                        End If
                    Else
                        temp = temp & " Not-Empty"
                        ' Assigning a column of an Unchanged row puts the row into the Modified
                        ' state.
                        row.Item("c_notes") = Nothing
                    End If
                End If

                ' One OK-only message appears for each row that is not deleted, so a table with
                ' many rows shows many dialogs in a row.
                v_Msg = temp
                v_MsgIcon = 1
                p_GetOkOnly()
            End If
        Next row
    End Sub
End Class
