''' <summary>
''' Loads one customer's billing row and ship-to rows, shows a combined balance and a credit status,
''' and lets the user pick a ship-to account for an order. The caller passes the customer and order
''' numbers through ReceiveVars before the form loads. Form_Load marks result slot 10 as "NOGOOD"
''' and then calls SetUpShipTo. The Select button and a row-header double-click both run
''' p_ProcessSelection, which checks the warehouse, writes it to slot 13, and then calls
''' SetSelection to write the ship number to slot 10 and close. Cancel closes the form and leaves
''' "NOGOOD" in place.
''' </summary>
Public Class OrdCustListShp
    Private vp_CustNo As String = ""
    Private vp_OrdNo As String = ""
    Private vp_AddingNewOrder As Boolean = False

    ''' <summary>
    ''' Must be called before the form loads, because Form_Load reads both values; the ByRef
    ''' arguments are only read, never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cCustNo As String, ByRef cOrdNo As String)
        Me.vp_CustNo = cCustNo
        Me.vp_OrdNo = cOrdNo
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormHeader.Text = "Change ShipTo for This Order " + Me.vp_OrdNo

        'set PassValuesC 10 to NOGOOD
        Call p_PassValuesC(10, "NOGOOD")

        ' Slot 10 is set to "NOGOOD" before this call, so closing by Cancel or the window button
        ' gives the caller "NOGOOD" rather than a stale value.
        Call Me.SetUpShipTo(Me.vp_CustNo)
    End Sub

    ''' <summary>
    ''' Called only at the end of p_ProcessSelection, after slot 13 holds the warehouse, so the
    ''' caller finds both slots set.
    ''' </summary>
    Private Sub SetSelection()
        'it worked - set PassValuesC 10 to the selected entry
        Call p_PassValuesC(10, ShipToC_shipnoTextBox.Text)
        Me.Close()
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        'currently just shut it down
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        Call Me.p_ProcessSelection()
    End Sub

    ''' <summary>
    ''' Every exit before SetSelection leaves CmdApply disabled; only SetUpShipTo enables it.
    ''' </summary>
    Private Sub p_ProcessSelection()
        'set button to disabled so user can't click twice
        Me.CmdApply.Enabled = False

        ' An empty ship number means no ship-to row is bound, so the user gets an OK-only message
        ' and no slot is written.
        If f_IsStringEmpty(Me.ShipToC_shipnoTextBox.Text) Then
            'they clicked the Save Button with no shipno pulled yet
            v_Msg = "At least one ShipTo Account must be setup in CFM when creating a new order..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        'get first 3 letters of the warehouse
        Dim cOrdWhse As String
        cOrdWhse = ""
        ' Mid returns at most three characters, and fewer if the text is shorter; for example,
        ' "ABC-Main" becomes "ABC".
        cOrdWhse = Mid(Me.ShipToC_misc5WarehouseTextBox.Text, 1, 3)

        Dim lCheckWhse As Boolean
        lCheckWhse = True
        ' The scan stops at the first empty entry and reads at most index 99. For example, with
        ' codes "ABC1", "XYZ2", "" and cOrdWhse "XYZ", index 1 matches and lCheckWhse becomes
        ' False; an empty cOrdWhse never matches a non-empty code.
        For x As Short = 0 To 99 Step 1
            If f_IsStringEmpty(v_cWarehouseCodes(x)) Then
                Exit For
            End If

            If Mid(v_cWarehouseCodes(x), 1, 3) = cOrdWhse Then
                lCheckWhse = False
                Exit For
            End If
        Next

        ' Runs only when vp_AddingNewOrder is True. An unmatched warehouse then asks Yes/No: No
        ' leaves without writing any slot, and Yes replaces the warehouse with the first three
        ' characters of v_CompNo.
        If Me.vp_AddingNewOrder Then
            If lCheckWhse Then
                'warehouse not on setup - alert and then default them to their current warehouse
                v_Msg = "WAREHOUSE ALERT - This account has no default Warehouse setup or the Warehouse is not active... This order will be created for Default Warehouse - " + Mid(v_CompNo, 1, 3) + "... Do you want to continue to create this order?"
                v_MsgIcon = 2
                p_GetYesNo()

                If v_ans = "No" Then
                    Exit Sub
                Else
                    cOrdWhse = Mid(v_CompNo, 1, 3)
                End If
            End If
        End If

        '05/07/2021 - if the user can only create orders for the company they're logged into - tell them this is the company that we're going to create the order for
        If GetChar(v_UsersOptions, 98) = "N" Then
            ' This block runs when character 98 of v_UsersOptions is "N"; GetChar counts from 1. A
            ' warehouse that differs from the login warehouse must either be replaced by it or the
            ' selection is abandoned.
            If Me.vp_AddingNewOrder Then
                If cOrdWhse <> Mid(v_CompNo, 1, 3) Then
                    'warehouse not on setup - alert and then default them to their current warehouse
                    v_Msg = "WAREHOUSE ALERT - your user account will only create orders for the Warehouse that you're logged into... This order will be created for your Default Warehouse - " + Mid(v_CompNo, 1, 3) + "... Do you want to continue to create this order?"
                    v_MsgIcon = 2
                    p_GetYesNo()

                    If v_ans = "No" Then
                        Exit Sub
                    Else
                        cOrdWhse = Mid(v_CompNo, 1, 3)
                    End If
                End If
            End If
        End If

        ' With option "Y", answering No swaps in the login warehouse but still continues, unlike
        ' the "N" block. Any other character skips both blocks.
        If GetChar(v_UsersOptions, 98) = "Y" Then
            If Me.vp_AddingNewOrder Then
                If cOrdWhse <> Mid(v_CompNo, 1, 3) Then
                    'warehouse not on setup - alert and then default them to their current warehouse
                    v_Msg = "WAREHOUSE ALERT - This Account's Default Warehouse " + cOrdWhse + " is not the Warehouse that you're logged into... If you Select NO, this order will be created for your Default Warehouse - " + Mid(v_CompNo, 1, 3) + "... Do you want to continue to create this order for Warehouse " + cOrdWhse + "?"
                    v_MsgIcon = 3
                    p_GetYesNo()

                    If v_ans = "No" Then
                        cOrdWhse = Mid(v_CompNo, 1, 3)
                    End If
                End If
            End If
        End If

        'send warehouse back to EOM
        Call p_PassValuesC(13, cOrdWhse)

        Call Me.SetSelection()
    End Sub

    Private Sub SetUpShipTo(ByRef cCustNo As String)
        'populate the billing table adapter
        Call p_ProGressBar(True, "Retrieving Customer Data...", 2)

        ' The table adapters are set to clear before fill, so each call replaces the rows from any
        ' earlier customer.
        Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, cCustNo)

        Me.ShipToTableAdapter.FillByCustNo(Me.CustomerDataSet.ShipTo, cCustNo)

        'don't want to load them with the billing data - just make sure after the fills there's at least nothing to style
        If f_IsEnull(BillingC_companyTextBox.Text) Then BillingC_companyTextBox.Text = System.DBNull.Value.ToString
        ' DBNull.Value.ToString gives an empty string, so the box shows blank text instead of
        ' whatever f_IsEnull flagged.
        If f_IsEnull(BillingC_addr1TextBox.Text) Then BillingC_addr1TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_addr2TextBox.Text) Then BillingC_addr2TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_addr3TextBox.Text) Then BillingC_addr3TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_addr4TextBox.Text) Then BillingC_addr4TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_cityTextBox.Text) Then BillingC_cityTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_stateTextBox.Text) Then BillingC_stateTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_zipTextBox.Text) Then BillingC_zipTextBox.Text = System.DBNull.Value.ToString
        Call p_ProGressBar(False, "Retrieving Customer Data...", 1)

        'populate the billing balances into the balance box

        'must declare the string values as decimal
        Dim decC_balance As Decimal = 0.0
        Dim decC_pbalance As Decimal = 0.0
        ' The parsed c_cbalance value is overwritten below. The box shows balance plus pbalance;
        ' for example, 1,200.00 plus 300.50 displays 1,500.50.
        Dim decC_cbalance As Decimal = 0.0

        'now convert the text box field into the value that we're going to add
        Decimal.TryParse(BillingC_balanceTextBox.Text, decC_balance)
        Decimal.TryParse(BillingC_pbalanceTextBox.Text, decC_pbalance)
        ' TryParse leaves zero when the text fails to parse. The bound boxes show N2 text such as
        ' "1,200.00", which the default number style accepts.
        Decimal.TryParse(BillingC_cbalanceTextBox.Text, decC_cbalance)

        'now to add the billing balances
        decC_cbalance = Decimal.Add(decC_balance, decC_pbalance)

        'now format to string to output in a text box
        'note:  with currency it puts a $ in front of the #, to get rid of this just make sure to use N (NOT C)
        BillingC_cbalanceTextBox.Text = decC_cbalance.ToString("N2")

        'don't want to load them with the shipto data - just make sure after the fills there's at least nothing to style
        If f_IsEnull(ShipToC_companyTextBox.Text) Then ShipToC_companyTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr1TextBox.Text) Then ShipToC_addr1TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr2TextBox.Text) Then ShipToC_addr2TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr3TextBox.Text) Then ShipToC_addr3TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr4TextBox.Text) Then ShipToC_addr4TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_cityTextBox.Text) Then ShipToC_cityTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_stateTextBox.Text) Then ShipToC_stateTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_zipTextBox.Text) Then ShipToC_zipTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_contactTextBox.Text) Then ShipToC_contactTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_locphoneTextBox.Text) Then ShipToC_locphoneTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_tolphoneTextBox.Text) Then ShipToC_tolphoneTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_locfaxphoneTextBox.Text) Then ShipToC_locfaxphoneTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_mobilephoneTextBox.Text) Then ShipToC_mobilephoneTextBox.Text = System.DBNull.Value.ToString

        'now check to see if they're on Credit Alert is checked (Also checking for LOCKED)
        BillingStatus.ForeColor = System.Drawing.Color.Black
        BillingStatus.Text = "Good"

        ' The lock box counts only when credit alert is also checked. Credit alert alone shows
        ' DarkBlue "Credit Alert", both show DarkRed "Credit Alert - LOCKED", and lock alone stays
        ' black "Good".
        If Me.BillingC_crdalertCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
            BillingStatus.ForeColor = System.Drawing.Color.DarkBlue
            BillingStatus.Text = "Credit Alert"

            If Me.BillingC_lockalertCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                BillingStatus.ForeColor = System.Drawing.Color.DarkRed
                BillingStatus.Text = "Credit Alert - LOCKED"
            End If
        End If

        Call p_ProGressBar(False, "Retrieving Customer Data...", 0)
        v_WorkProGressBar.Hide()

        ' The ship number text is non-empty only when at least one ship-to row was loaded, so
        ' Select becomes available only then.
        If Not f_IsStringEmpty(Me.ShipToC_shipnoTextBox.Text) Then
            Me.CmdApply.Enabled = True
            Me.CmdApply.Focus()
        End If
    End Sub

    ''' <summary>
    ''' These controls are hidden but stay bound, so SetUpShipTo can still read their check states
    ''' and TextChanged still fires.
    ''' </summary>
    Private Sub OrdCustList_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        BillingC_crdalertCheckBox.Visible = False
        BillingC_lockalertCheckBox.Visible = False
        C_custnoTextBox.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking the row header moves the binding position to that row, so p_ProcessSelection reads
    ''' the clicked row's bound fields.
    ''' </summary>
    Private Sub ShipToDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles ShipToDataGridView.RowHeaderMouseDoubleClick
        Call Me.p_ProcessSelection()
    End Sub

    ''' <summary>
    ''' When the bound SubCustList customer number changes, the loaded ship-to rows are cleared and
    ''' Select is disabled, so a row from another customer cannot be returned.
    ''' </summary>
    Private Sub C_custnoTextBox_TextChanged(sender As Object, e As EventArgs) Handles C_custnoTextBox.TextChanged
        If Me.ShipToBindingSource.Count > 0 Then
            Me.CustomerDataSet.ShipTo.Clear()
            Me.CmdApply.Enabled = False
        End If
    End Sub
End Class
