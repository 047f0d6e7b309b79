Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

#Region " Receiving Variables "

    ''' <summary>
    ''' Stores the action code and order number and builds the caption. For cOrdNo "1042" and
    ''' cCustName "Walk-in", the header reads "Order - 1042 for Walk-in". cDoWhat is only stored
    ''' here.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cDoWhat As String, _
                           ByVal cOrdNo As String, _
                           ByVal cCustName As String)

        vp_DoWhat = cDoWhat
        vp_OrderNo = cOrdNo

        Me.formHeader.Text = "Order - " & vp_OrderNo & " for " & cCustName

    End Sub

#End Region

#Region " Local Template Events "

    Private Sub Template_Load(ByVal sender As Object, _
                              ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts the alternate-pricing label empty, so it shows nothing until other code sets it.
        m_SelAltPricingLabel.Text = ""

    End Sub

#End Region

#Region " Item Data "

    ''' <summary>
    ''' Reads the array by fixed column index, so every index must match the layout the order screen
    ''' writes. Column 7 becomes the quantity ordered and column 17 the footage. Indices 8, 9, 45,
    ''' 46, 84 and 94 to 97 are not read here.
    ''' </summary>
    Private Sub LoadItem()

        Main.p_ProGressBar(True, "Retrieving Line Item Data...", 3)

        ' Loads the selection options for type ID "03" into SystemDataSet before any field is
        ' filled.
        Me.SelOptionsTableAdapter.FillByTypeID(Me.SystemDataSet.SelOptions, "03")

        ' Clearing Details first means AddNew below creates the table's only row, so the bound
        ' controls edit that row alone.
        Me.OrdersDataSet.Details.Clear()

        ' The new row becomes current, so every bound control assigned below writes into it.
        Me.DetailsBindingSource.AddNew()

        Me.DetailC_keyidTextBox.Text = v_cOrdLineItemAry(0, 0)
        Me.DetailC_invnoTextBox.Text = v_cOrdLineItemAry(0, 1)
        Me.DetailC_warehouseTextBox.Text = v_cOrdLineItemAry(0, 2)
        Me.DetailC_custnoTextBox.Text = v_cOrdLineItemAry(0, 3)
        Me.DetailC_shipnoTextBox.Text = v_cOrdLineItemAry(0, 4)
        Me.DetailC_itemnoTextBox.Text = v_cOrdLineItemAry(0, 5)
        Me.DetailC_descripTextBox.Text = v_cOrdLineItemAry(0, 6)
        Me.DetailC_qtyordTextBox.Text = v_cOrdLineItemAry(0, 7)
        ' Shipped and backordered quantities always start at "0.00", and the passed columns 8 and
        ' 9 are ignored.
        Me.DetailC_qtyshipTextBox.Text = "0.00"
        Me.DetailC_qtybackTextBox.Text = "0.00"
        Me.DetailC_chopsizeTextBox.Text = v_cOrdLineItemAry(0, 10)
        Me.DetailC_alocTextBox.Text = v_cOrdLineItemAry(0, 11)
        Me.DetailC_aloc2TextBox.Text = v_cOrdLineItemAry(0, 12)
        Me.DetailC_aloc3TextBox.Text = v_cOrdLineItemAry(0, 13)
        Me.DetailC_locationTextBox.Text = v_cOrdLineItemAry(0, 14)
        Me.DetailC_usageTextBox.Text = v_cOrdLineItemAry(0, 15)
        Me.DetailC_shipCheckBox.CheckState = CheckState.Unchecked
        ' Only the exact string "True" checks the box. "true", "1" or an empty value all leave it
        ' unchecked, as the line above already set it.
        If v_cOrdLineItemAry(0, 16) = "True" Then
            Me.DetailC_shipCheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_footageTextBox.Text = v_cOrdLineItemAry(0, 17)
        Me.DetailC_footage2TextBox.Text = v_cOrdLineItemAry(0, 18)
        Me.DetailC_discamtTextBox.Text = v_cOrdLineItemAry(0, 19)
        Me.DetailC_discTextBox.Text = v_cOrdLineItemAry(0, 20)
        Me.DetailC_uomTextBox.Text = v_cOrdLineItemAry(0, 21)
        Me.DetailC_classTextBox.Text = v_cOrdLineItemAry(0, 22)
        Me.DetailC_typeTextBox.Text = v_cOrdLineItemAry(0, 23)

        ' Type Sale!
        Me.DetailC_typesaleComboBox.SelectedIndex = 0
        ' Index 0 is selected first so the combo starts from a known item. The passed type-sale
        ' text from column 24, trimmed of the blanks its column pads it with, is then applied over it.
        Me.DetailC_typesaleComboBox.Text = Trim(v_cOrdLineItemAry(0, 24))

        Me.DetailC_typeorderTextBox.Text = v_cOrdLineItemAry(0, 25)
        Me.DetailC_statcodeTextBox.Text = v_cOrdLineItemAry(0, 26)
        Me.DetailC_left1TextBox.Text = v_cOrdLineItemAry(0, 27)
        Me.DetailC_left2TextBox.Text = v_cOrdLineItemAry(0, 28)
        Me.DetailC_left3TextBox.Text = v_cOrdLineItemAry(0, 29)
        Me.DetailC_right1TextBox.Text = v_cOrdLineItemAry(0, 30)
        Me.DetailC_right2TextBox.Text = v_cOrdLineItemAry(0, 31)
        Me.DetailC_right3TextBox.Text = v_cOrdLineItemAry(0, 32)
        Me.DetailC_runitpriceTextBox.Text = v_cOrdLineItemAry(0, 33)
        Me.DetailC_funitpriceTextBox.Text = v_cOrdLineItemAry(0, 34)
        Me.DetailC_totpriceTextBox.Text = v_cOrdLineItemAry(0, 35)
        Me.DetailC_subtotalTextBox.Text = v_cOrdLineItemAry(0, 36)
        Me.DetailC_sltaxTextBox.Text = v_cOrdLineItemAry(0, 37)
        Me.DetailC_totsaleTextBox.Text = v_cOrdLineItemAry(0, 38)
        Me.DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 39) = "True" Then
            Me.DetailC_salestaxCheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_sttaxTextBox.Text = v_cOrdLineItemAry(0, 40)
        Me.DetailC_cttaxTextBox.Text = v_cOrdLineItemAry(0, 41)
        Me.DetailC_cytaxTextBox.Text = v_cOrdLineItemAry(0, 42)
        Me.DetailC_taxableTextBox.Text = v_cOrdLineItemAry(0, 43)
        Me.DetailC_wholesaleTextBox.Text = v_cOrdLineItemAry(0, 44)
        ' Both dates come from the current clock, not from the array, and they reach the text
        ' boxes as text through implicit conversion to a string.
        Me.DetailC_dterequireTextBox.Text = System.DateTime.Now
        Me.DetailC_dteshipTextBox.Text = System.DateTime.Now
        Me.DetailC_discdepTextBox.Text = v_cOrdLineItemAry(0, 47)
        Me.DetailC_comt1TextBox.Text = v_cOrdLineItemAry(0, 48)
        Me.DetailC_comt2TextBox.Text = v_cOrdLineItemAry(0, 49)
        Me.DetailC_comt3TextBox.Text = v_cOrdLineItemAry(0, 50)
        Me.DetailC_shipfromTextBox.Text = v_cOrdLineItemAry(0, 51)
        Me.DetailC_costTextBox.Text = v_cOrdLineItemAry(0, 52)
        Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 53) = "True" Then
            Me.DetailC_discountonCheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_discid1TextBox.Text = v_cOrdLineItemAry(0, 54)
        Me.DetailC_discid2TextBox.Text = v_cOrdLineItemAry(0, 55)
        Me.DetailC_discid3TextBox.Text = v_cOrdLineItemAry(0, 56)
        Me.DetailC_discid4TextBox.Text = v_cOrdLineItemAry(0, 57)
        Me.DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 58) = "True" Then
            Me.DetailC_discid5CheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_discid6TextBox.Text = v_cOrdLineItemAry(0, 59)
        ' ALTS ARE ACTUALLY STRINGS ... so any precision is a bit off
        Me.DetailC_aprice1TextBox.Text = v_cOrdLineItemAry(0, 60)
        Me.DetailC_aprice2TextBox.Text = v_cOrdLineItemAry(0, 61)
        Me.DetailC_aprice3TextBox.Text = v_cOrdLineItemAry(0, 62)
        Me.DetailC_aprice4TextBox.Text = v_cOrdLineItemAry(0, 63)
        Me.DetailC_aprice5TextBox.Text = v_cOrdLineItemAry(0, 64)
        Me.DetailC_aqty1TextBox.Text = v_cOrdLineItemAry(0, 65)
        Me.DetailC_aqty2TextBox.Text = v_cOrdLineItemAry(0, 66)
        Me.DetailC_aqty3TextBox.Text = v_cOrdLineItemAry(0, 67)
        Me.DetailC_aqty4TextBox.Text = v_cOrdLineItemAry(0, 68)
        Me.DetailC_aqty5TextBox.Text = v_cOrdLineItemAry(0, 69)
        Me.DetailC_altqtyTextBox.Text = v_cOrdLineItemAry(0, 70)
        Me.DetailC_altidTextBox.Text = v_cOrdLineItemAry(0, 71)
        Me.DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 72) = "True" Then
            Me.DetailC_outsidecutCheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 73) = "True" Then
            Me.DetailC_sortlockCheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_sortkeyTextBox.Text = v_cOrdLineItemAry(0, 74)
        Me.DetailC_itemkeyTextBox.Text = v_cOrdLineItemAry(0, 75)
        Me.DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 76) = "True" Then
            Me.DetailC_doneCheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_done2CheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 77) = "True" Then
            Me.DetailC_done2CheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_addonTextBox.Text = v_cOrdLineItemAry(0, 78)

        Me.DetailC_invtkeyidTextBox.Text = v_cOrdLineItemAry(0, 79)
        Me.DetailC_spare1TextBox.Text = v_cOrdLineItemAry(0, 80)
        Me.DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
        If v_cOrdLineItemAry(0, 81) = "True" Then
            Me.DetailC_spare2CheckBox.CheckState = CheckState.Checked
        End If
        Me.DetailC_spare3TextBox.Text = v_cOrdLineItemAry(0, 82)
        Me.DetailC_spare4TextBox.Text = v_cOrdLineItemAry(0, 83)


        ' Commits the values entered through the bound controls into the new Details row before
        ' the inventory lookup reads the key back from its text box.
        Me.DetailsBindingSource.EndEdit()


        Main.p_ProGressBar(False, "Retrieving System Invt Data...", 2)

        ' Loads the stock record by the inventory key taken from column 79. Find then locates that
        ' key in the binding source, and the match becomes the current position.
        Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, DetailC_invtkeyidTextBox.Text)

        Dim cKeyID As String = DetailC_invtkeyidTextBox.Text
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", cKeyID)

        ' The last sizes, last type sale, billing class, date added, tax code and last mat size
        ' are kept in form variables rather than bound fields, so they are not part of the
        ' committed Details row.
        vp_LastUSuInches = v_cOrdLineItemAry(0, 85)
        vp_LastMTuInches = v_cOrdLineItemAry(0, 86)
        vp_LastUSuInches2 = v_cOrdLineItemAry(0, 87)
        vp_LastMTuInches2 = v_cOrdLineItemAry(0, 88)

        vp_LastTypeSale = v_cOrdLineItemAry(0, 89)
        vp_BillingDisClass = v_cOrdLineItemAry(0, 90)
        vp_DteAdded = v_cOrdLineItemAry(0, 91)

        ' Trim lets a padded " True " count here, unlike the checkbox columns above, which need an
        ' exact match. Any other value leaves vp_SalesTaxOn as it was.
        If Trim(v_cOrdLineItemAry(0, 92)) = "True" Then
            vp_SalesTaxOn = True
        End If

        vp_TaxCode = v_cOrdLineItemAry(0, 93)

        vp_LastMatSize = v_cOrdLineItemAry(0, 98)

        ' Establishes Itempdt Detailed Conversion Factors
        SetUpDetailVars(False)

        ' Hides the work progress bar now that the line and its stock record are loaded.
        v_WorkProGressBar.Hide()

        ItemCmdsOnOff(False, False, True, False)
        ItemSetAltOnOff(False)

        ' Alternate-price mode needs two things: the trimmed class must be exactly "Standard
        ' Unit", and the stock item's first alternate price must be above zero. For example,
        ' "Standard Unit" with "12.50" turns every input flag off and alternate pricing on.
        ' Another class, or a price of "0", takes the Else branch, where only the first input flag
        ' is on. The trim ignores padding but not letter case.
        If Trim(Me.DetailC_classTextBox.Text) = "Standard Unit" And f_IsGreaterThanZeroDec(Me.ItemC_altprice1TextBox.Text) Then
            ItemInputOnOff(False, False, False, False)
            ItemSetAltOnOff(True)
        Else
            ItemInputOnOff(True, False, False, False)
        End If

    End Sub

    ''' <summary>
    ''' Disabling the timer before calling LoadItem means each enabling of Timer1 loads the line
    ''' once instead of reloading on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        LoadItem()
    End Sub

#End Region

#Region " Local SubRoutines - Takes (ENTER) place of (TAB) "

    ''' <summary>
    ''' Only the controls in the Handles list get this behaviour; any other field keeps the default
    ''' Enter handling.
    ''' </summary>
    Private Sub AnyText_EnterKey(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        DetailC_qtyordTextBox.KeyPress, _
        DetailC_discTextBox.KeyPress, _
        DetailC_funitpriceTextBox.KeyPress, _
        DetailC_left1TextBox.KeyPress, _
        DetailC_left2TextBox.KeyPress, _
        DetailC_left3TextBox.KeyPress, _
        DetailC_right1TextBox.KeyPress, _
        DetailC_right2TextBox.KeyPress, _
        DetailC_right3TextBox.KeyPress, _
        DetailC_comt1TextBox.KeyPress, _
        DetailC_comt2TextBox.KeyPress, _
        DetailC_comt3TextBox.KeyPress, _
        m_CutLeft1.KeyPress, _
        m_CutLeft2.KeyPress, _
        m_CutLeft3.KeyPress, _
        m_CutTop1.KeyPress, _
        m_CutTop2.KeyPress, _
        m_CutTop3.KeyPress, _
        m_CutRight1.KeyPress, _
        m_CutRight2.KeyPress, _
        m_CutRight3.KeyPress, _
        m_CutBot1.KeyPress, _
        m_CutBot2.KeyPress, _
        m_CutBot3.KeyPress, _
        DetailC_typesaleComboBox.KeyPress, _
        DetailC_descripTextBox.KeyPress

        ' Chr(13) is the carriage return that Enter produces. Marking it handled stops the
        ' character from reaching the control, and "{TAB}" is the SendKeys notation for Tab,
        ' handed to SendTabKey.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendTabKey("{TAB}")
        End If
    End Sub

#End Region

#Region " Local Form Closing - Saved (False) "

    ''' <summary>
    ''' Does not cancel the close; it only records the outcome in the shared array for the caller.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If vp_IsSaved Then Exit Sub
        ' Marks the line cancelled when the form closes unsaved by any route, the window's close
        ' box included. A saved line leaves index 99 as it was.
        v_cOrdLineItemAry(0, 99) = "C"

    End Sub

#End Region


    ''' <summary>
    ''' Hides the key, tax, discount, sort, spare and other internal detail fields, plus the stock
    ''' item's disc1 to disc5, qty1 to qty5, waste, location and alternate-vendor fields. The hidden
    ''' controls keep their text; they are only out of view.
    ''' </summary>
    Private Sub OrderEntry_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown

        Me.DetailC_keyidTextBox.Visible = False
        Me.DetailC_invnoTextBox.Visible = False
        Me.DetailC_warehouseTextBox.Visible = False
        Me.DetailC_custnoTextBox.Visible = False
        Me.DetailC_shipnoTextBox.Visible = False
        Me.DetailC_qtyshipTextBox.Visible = False
        Me.DetailC_qtybackTextBox.Visible = False
        Me.DetailC_alocTextBox.Visible = False
        Me.DetailC_aloc2TextBox.Visible = False

        Me.DetailC_shipCheckBox.Visible = False
        Me.DetailC_footage2TextBox.Visible = False
        Me.DetailC_discamtTextBox.Visible = False

        Me.DetailC_classTextBox.Visible = False
        Me.DetailC_typeTextBox.Visible = False
        Me.DetailC_typeorderTextBox.Visible = False

        Me.DetailC_statcodeTextBox.Visible = False

        Me.DetailC_sttaxTextBox.Visible = False
        Me.DetailC_cttaxTextBox.Visible = False
        Me.DetailC_cytaxTextBox.Visible = False

        Me.DetailC_taxableTextBox.Visible = False
        Me.DetailC_wholesaleTextBox.Visible = False
        Me.DetailC_dterequireTextBox.Visible = False

        Me.DetailC_costTextBox.Visible = False
        Me.DetailC_discid1TextBox.Visible = False
        Me.DetailC_discid2TextBox.Visible = False
        Me.DetailC_discid3TextBox.Visible = False
        Me.DetailC_discid4TextBox.Visible = False
        Me.DetailC_discid5CheckBox.Visible = False
        Me.DetailC_discid6TextBox.Visible = False

        Me.DetailC_altqtyTextBox.Visible = False
        Me.DetailC_sortlockCheckBox.Visible = False
        Me.DetailC_sortkeyTextBox.Visible = False

        Me.DetailC_itemkeyTextBox.Visible = False
        Me.DetailC_doneCheckBox.Visible = False

        Me.DetailC_addonTextBox.Visible = False

        Me.DetailC_invtkeyidTextBox.Visible = False

        Me.DetailC_aloc3TextBox.Visible = False
        Me.DetailC_altidTextBox.Visible = False
        Me.DetailC_dteshipTextBox.Visible = False
        Me.DetailC_done2CheckBox.Visible = False
        Me.DetailC_spare1TextBox.Visible = False
        Me.DetailC_spare2CheckBox.Visible = False
        Me.DetailC_spare3TextBox.Visible = False
        Me.DetailC_spare4TextBox.Visible = False

        Me.ItemC_disc1TextBox.Visible = False
        Me.ItemC_disc2TextBox.Visible = False
        Me.ItemC_disc3TextBox.Visible = False
        Me.ItemC_disc4TextBox.Visible = False
        Me.ItemC_disc5TextBox.Visible = False
        Me.ItemC_frmtypeTextBox.Visible = False
        Me.ItemC_locationTextBox.Visible = False
        Me.ItemC_popcodeTextBox.Visible = False
        Me.ItemC_qty1TextBox.Visible = False
        Me.ItemC_qty2TextBox.Visible = False
        Me.ItemC_qty3TextBox.Visible = False
        Me.ItemC_qty4TextBox.Visible = False
        Me.ItemC_qty5TextBox.Visible = False
        Me.ItemC_wasteTextBox.Visible = False
        Me.ItemC_altvnd1TextBox.Visible = False
        Me.ItemC_altvnd2TextBox.Visible = False
        Me.ItemC_altvnd3TextBox.Visible = False

    End Sub

End Class
