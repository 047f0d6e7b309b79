''' <summary>
''' Imports one customer's open web-order rows into the detail table of an open sales order, then
''' lets the user either save them or clear them for manual entry. ReceiveVars must run before the
''' form loads. Form_Load fills the web orders and the billing row and starts Timer1; its Tick
''' checks for matching rows and calls LoadItems, or LoadItems2 in corner-sample mode. For each
''' matching row the values are copied into the m_ fields, and AddThisItem builds drNewKitRow,
''' reading inventory prices through the hidden bound ItemC_ text boxes. SetDiscountPrice,
''' CalUnitInches and CalExtItemSale then fill in breaks, cut size and totals, each consulting the
''' OrderUpdates dialog. Nothing reaches the database until Import or Clear calls UpdateAll; Cancel
''' closes with the in-memory changes unsaved.
''' </summary>
Public Class AddWebOrders

    ''' <summary>
    ''' Customer, order and ship-to values given by ReceiveVars; they filter the web-order rows and
    ''' are copied into every new detail row.
    ''' </summary>
    Private vp_CustNo As String = ""
    Private vp_InvNo As String = ""
    Private vp_ShipNo As String = ""
    ''' <summary>
    ''' Set once any web-order row has been consumed; it only enables Import and Clear, and nothing
    ''' resets it for the life of the form.
    ''' </summary>
    Private m_SaveAll As Boolean = False
    ''' <summary>
    ''' Running line counter for this form instance; AddThisItem increments it before use, so the
    ''' first detail key ends in 0001.
    ''' </summary>
    Private vp_KeyIDCount As Integer = 0

    ''' <summary>
    ''' Set in Form_Load when the customer's billing row has c_taxitem on; it forces c_salestax on
    ''' every imported line regardless of the item's own taxable flag.
    ''' </summary>
    Private vp_ForceTax As Boolean = False
    ''' <summary>
    ''' Trimmed discount class from the billing row, handed to the Discounts dialog in slot 21.
    ''' </summary>
    Private vp_BillingDisClass As String = ""

    ''' <summary>
    ''' One-element array handed to every OrderUpdates.ReceiveVars call made by this form.
    ''' </summary>
    Private NoAry(0) As Object
    ''' <summary>
    ''' Captured when the form is created, so every dialog call from this form receives the same
    ''' timestamp.
    ''' </summary>
    Private vp_DteAdded As Date = Date.Now
    ''' <summary>
    ''' Tax is computed only when this is on and the line's own c_salestax is also on.
    ''' </summary>
    Private vp_SalesTaxOn As Boolean = False
    ''' <summary>
    ''' Tax code passed to the Tax Codes dialog in slot 20; it stays 000 until ReceiveVars
    ''' overwrites it.
    ''' </summary>
    Private vp_TaxCode As String = "000"

    ''' <summary>
    ''' Per-line values copied from the current web-order row by LoadItems or LoadItems2 just before
    ''' AddThisItem runs. AddThisItem and its helpers read these fields instead of taking
    ''' parameters, so they must be set first. A failed parse leaves the value at zero.
    ''' </summary>
    Private m_InvtItemKey As String = ""
    Private m_QtyOrd As Decimal = 0
    Private m_Left1 As Short = 0
    Private m_Left2 As Short = 0
    Private m_Left3 As Short = 0
    Private m_Right1 As Short = 0
    Private m_Right2 As Short = 0
    Private m_Right3 As Short = 0
    Private m_Comt1 As String = ""

    ''' <summary>
    ''' Turned on only when ReceiveVars gets Y. It switches the source rows to a fixed customer and
    ''' ship-to pair matched through c_comt1, and it makes each imported line free of charge.
    ''' </summary>
    Private vp_IsCornerSample As Boolean = False

    ''' <summary>
    ''' Detail row being built for the current web-order line. AddThisItem creates it, and
    ''' SetDiscountPrice, CalUnitInches and CalExtItemSale read and write it, so they may only run
    ''' after it exists and before it is added to the table.
    ''' </summary>
    Private drNewKitRow As System.Data.DataRow


    ''' <summary>
    ''' Must be called before the form is shown, because Form_Load uses these values to fill the web
    ''' orders. cCustNo is ByRef but never assigned here. Any cIsCorner value other than Y leaves
    ''' corner-sample mode off.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cCustNo As String, cInvNo As String, cShipNo As String, cSalesTax As Boolean, cTaxCode As String, cIsCorner As String)
        vp_CustNo = cCustNo
        vp_InvNo = cInvNo
        vp_ShipNo = cShipNo
        vp_SalesTaxOn = cSalesTax
        vp_TaxCode = cTaxCode

        If cIsCorner = "Y" Then
            vp_IsCornerSample = True
        End If
    End Sub

    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        m_VersionHeader.Text = "v1.4"

        p_ProGressBar(True, "Retrieving Web Orders Data...", 1)

        FormHeader.Text = "Process Web Orders For: " & vp_CustNo & " - Order Number: " & vp_InvNo

        ' Loads the open web-order rows (status O) for this customer and ship-to into the dataset
        ' that LoadItems and the Import and Clear buttons share.
        Me.WebOrdersTableAdapter.FillByCustNoShip(Me.GenLedgerDataSet.WebOrders, vp_CustNo, vp_ShipNo, "O")

        ' The adapter has ClearBeforeFill on, so this second fill replaces the rows loaded above.
        ' In corner-sample mode only the fixed pair's rows remain, and Timer1_Tick and LoadItems2
        ' pick out this customer's rows by their c_comt1 text.
        If vp_IsCornerSample Then
            Me.WebOrdersTableAdapter.FillByCustNoShip(Me.GenLedgerDataSet.WebOrders, "004902", "004370", "O")
        End If

        Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, vp_CustNo)

        p_ProGressBar(False, "Retrieving Web Orders Data...", 0)


        Dim tblBilling As DataTable = Me.CustomerDataSet.Billing
        Dim rowBilling As Object

        ' Late-bound loop over the billing rows. If several rows share the customer number, any
        ' one with c_taxitem on forces tax, and the last one sets the discount class.
        For Each rowBilling In tblBilling.Rows
            If (rowBilling.C_custno = vp_CustNo) Then
                If (rowBilling.c_taxitem = True) Then
                    vp_ForceTax = True
                End If

                vp_BillingDisClass = Trim(rowBilling.c_discclass)
            End If
        Next

        DeclareSystemVar.v_WorkProGressBar.Hide()

        ListBox1.Items.Clear()

        ' Import and Clear stay disabled until LoadItems or LoadItems2 consumes at least one row.
        CardApplyCmd.Enabled = False
        CardCancelCmd.Enabled = True
        CardCmdClear.Enabled = False
        ' Loading is deferred to Timer1_Tick so that it runs after Load returns. The interval is
        ' left at its default, and the Tick handler disables the timer first so that the import
        ' runs only once.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False

        Dim tblDetail As DataTable = Me.GenLedgerDataSet.WebOrders
        Dim rowDetail As Object
        Dim bFound As Boolean = False

        ' Looks for at least one row for this customer and ship-to. In corner-sample mode the
        ' second loop below matches rows by c_comt1 instead.
        For Each rowDetail In tblDetail.Rows

            If (vp_CustNo = rowDetail.c_custno And _
                vp_ShipNo = rowDetail.c_shipno) Then
                bFound = True
                Exit For
            End If
        Next

        If vp_IsCornerSample Then
            For Each rowCorner As DataRow In tblDetail.Rows
                If (("004902" = rowCorner.Item("c_custno")) And _
                ("004370" = rowCorner.Item("c_shipno"))) Then
                    If Not IsDBNull(rowCorner("c_comt1")) Then
                        ' The comment must begin with the six-character customer number, followed
                        ' by any seventh character and then the six-character ship-to. For
                        ' example, customer 123456 and ship-to 000789 match 123456-000789.
                        If Mid(rowCorner("c_comt1"), 1, 6) = vp_CustNo And Mid(rowCorner("c_comt1"), 8, 6) = vp_ShipNo Then
                            bFound = True
                            Exit For
                        End If
                    End If
                End If
            Next
        End If


        ' With no match the user is told and the form closes without touching any data; otherwise
        ' one of the two loaders builds the detail rows.
        If Not bFound Then
            v_Msg = "No Web Orders Found for this Customer... Make sure to match the ShipTo Number: " & vp_ShipNo
            v_MsgIcon = 3
            p_GetOkOnly()
            p_CloseThis()
        ElseIf vp_IsCornerSample = True Then
            LoadItems2()
        Else
            LoadItems()
        End If

    End Sub

    ''' <summary>
    ''' Every exit path in this form, whether Cancel, Import, Clear or a failed lookup, goes through
    ''' here.
    ''' </summary>
    Private Sub p_CloseThis()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Hides the inventory, billing and key text boxes, which stay bound to their binding sources.
    ''' SetDiscountPrice, CalUnitInches and CalExtItemSale read item prices, breaks, alternate
    ''' units, frame data and waste from their Text.
    ''' </summary>
    Private Sub Form_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown

        ItemC_altdisc1CheckBox.Visible = False
        ItemC_altdisc2CheckBox.Visible = False
        ItemC_altdisc3CheckBox.Visible = False
        ItemC_altdisc4CheckBox.Visible = False

        ItemC_altprice1TextBox.Visible = False
        ItemC_altprice2TextBox.Visible = False
        ItemC_altprice3TextBox.Visible = False
        ItemC_altprice4TextBox.Visible = False

        ItemC_altqty1TextBox.Visible = False
        ItemC_altqty2TextBox.Visible = False
        ItemC_altqty3TextBox.Visible = False
        ItemC_altqty4TextBox.Visible = False

        ItemC_altuom1TextBox.Visible = False
        ItemC_altuom2TextBox.Visible = False
        ItemC_altuom3TextBox.Visible = False

        ItemC_altvnd1TextBox.Visible = False
        ItemC_altvnd2TextBox.Visible = False
        ItemC_altvnd3TextBox.Visible = False

        ItemC_catalogTextBox.Visible = False

        ItemC_disc1TextBox.Visible = False
        ItemC_disc2TextBox.Visible = False
        ItemC_disc3TextBox.Visible = False
        ItemC_disc4TextBox.Visible = False
        ItemC_disc5TextBox.Visible = False

        ItemC_frmtypeTextBox.Visible = False
        ItemC_iwidthTextBox.Visible = False
        ItemC_locationTextBox.Visible = False

        ItemC_price1TextBox.Visible = False
        ItemC_price2TextBox.Visible = False
        ItemC_price3TextBox.Visible = False
        ItemC_price4TextBox.Visible = False
        ItemC_price5TextBox.Visible = False


        ItemC_qty1TextBox.Visible = False
        ItemC_qty2TextBox.Visible = False
        ItemC_qty3TextBox.Visible = False
        ItemC_qty4TextBox.Visible = False
        ItemC_qty5TextBox.Visible = False

        ItemC_uomTextBox.Visible = False

        ItemC_vendnoTextBox.Visible = False

        ItemC_wasteTextBox.Visible = False

        C_custnoTextBox.Visible = False
        C_keyidTextBox.Visible = False
        C_keyidTextBox1.Visible = False
        C_keyidTextBox2.Visible = False

    End Sub

    ''' <summary>
    ''' Builds one detail row for each matching web-order row that has a positive quantity. Every
    ''' matching row, including one with a zero or unparsable quantity, is set to status C and sets
    ''' m_SaveAll. Such a row therefore leaves the waiting list when Import saves, even though no
    ''' detail line was made for it.
    ''' </summary>
    Private Sub LoadItems()
        Timer1.Enabled = False

        ' Starts from an empty detail table, so Import inserts only the lines built here.
        Me.OrdersDataSet.Details.Clear()

        Dim tblDetail As DataTable = Me.GenLedgerDataSet.WebOrders
        Dim rowDetail As DataRow
        Dim decQtyord As Decimal = 0

        For Each rowDetail In tblDetail.Rows
            ' Deleted rows are skipped because reading their current column values would throw.
            If (rowDetail.RowState <> DataRowState.Deleted) Then
                If (vp_CustNo = rowDetail.Item("c_custno") And _
                    vp_ShipNo = rowDetail.Item("c_shipno")) Then
                    m_InvtItemKey = Trim(rowDetail.Item("c_invtkeyid"))

                    ' m_QtyOrd feeds AddThisItem, while decQtyord below decides whether a line is
                    ' added; both are parsed from the same column.
                    Decimal.TryParse(rowDetail.Item("c_qtyord"), m_QtyOrd)
                    Short.TryParse(rowDetail.Item("c_left1"), m_Left1)
                    Short.TryParse(rowDetail.Item("c_left2"), m_Left2)
                    Short.TryParse(rowDetail.Item("c_left3"), m_Left3)
                    Short.TryParse(rowDetail.Item("c_right1"), m_Right1)
                    Short.TryParse(rowDetail.Item("c_right2"), m_Right2)
                    Short.TryParse(rowDetail.Item("c_right3"), m_Right3)

                    m_Comt1 = ""
                    If Not IsDBNull(rowDetail("c_comt1")) Then
                        m_Comt1 = Trim(rowDetail.Item("c_comt1"))
                    End If


                    Decimal.TryParse(rowDetail.Item("c_qtyord"), decQtyord)
                    If decQtyord > 0 Then
                        AddThisItem(rowDetail.Item("c_class"), rowDetail.Item("c_typesale"))
                    End If

                    ' Marked C in memory only; the change reaches the database when Import runs
                    ' UpdateAll and is lost on Cancel.
                    rowDetail.Item("c_statcode") = "C"
                    m_SaveAll = True
                End If
            End If
        Next

        ' Enabled only if something was consumed; when nothing matched, the user can only cancel.
        If m_SaveAll Then
            CardApplyCmd.Enabled = True
            CardCmdClear.Enabled = True
            CardApplyCmd.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Corner-sample version of LoadItems. It walks the fixed pair's rows and takes those whose
    ''' c_comt1 names this customer and ship-to, using the same positional rule as Timer1_Tick.
    ''' Everything after the match is identical to LoadItems, and vp_IsCornerSample makes
    ''' AddThisItem zero the line's charges.
    ''' </summary>
    Private Sub LoadItems2()
        Timer1.Enabled = False

        Me.OrdersDataSet.Details.Clear()

        Dim tblDetail As DataTable = Me.GenLedgerDataSet.WebOrders
        Dim rowDetail As DataRow
        Dim decQtyord As Decimal = 0

        For Each rowDetail In tblDetail.Rows
            If (rowDetail.RowState <> DataRowState.Deleted) Then
                If (("004902" = rowDetail.Item("c_custno")) And _
                    ("004370" = rowDetail.Item("c_shipno"))) Then
                    If Not IsDBNull(rowDetail("c_comt1")) Then
                        If Mid(rowDetail("c_comt1"), 1, 6) = vp_CustNo And Mid(rowDetail("c_comt1"), 8, 6) = vp_ShipNo Then
                            m_InvtItemKey = Trim(rowDetail.Item("c_invtkeyid"))

                            Decimal.TryParse(rowDetail.Item("c_qtyord"), m_QtyOrd)
                            Short.TryParse(rowDetail.Item("c_left1"), m_Left1)
                            Short.TryParse(rowDetail.Item("c_left2"), m_Left2)
                            Short.TryParse(rowDetail.Item("c_left3"), m_Left3)
                            Short.TryParse(rowDetail.Item("c_right1"), m_Right1)
                            Short.TryParse(rowDetail.Item("c_right2"), m_Right2)
                            Short.TryParse(rowDetail.Item("c_right3"), m_Right3)

                            m_Comt1 = ""
                            If Not IsDBNull(rowDetail("c_comt1")) Then
                                ' Here the comment carries the customer and ship-to reference.
                                ' AddThisItem copies it into c_comt3, and the corner-sample block
                                ' later overwrites it.
                                m_Comt1 = Trim(rowDetail.Item("c_comt1"))
                            End If

                            Decimal.TryParse(rowDetail.Item("c_qtyord"), decQtyord)
                            If decQtyord > 0 Then
                                AddThisItem(rowDetail.Item("c_class"), rowDetail.Item("c_typesale"))
                            End If

                            rowDetail.Item("c_statcode") = "C"
                            m_SaveAll = True
                        End If
                    End If

                End If
            End If
        Next

        If m_SaveAll Then
            CardApplyCmd.Enabled = True
            CardCmdClear.Enabled = True
            CardApplyCmd.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Builds one complete detail row for the current web-order line from the m_ fields and the
    ''' inventory item. The order matters: defaults first, then inventory values, then the class and
    ''' sale-type mapping, then SetDiscountPrice, cut size, CalExtItemSale and the corner-sample
    ''' override. Only after all of that is the row added to the table and echoed to ListBox1.
    ''' </summary>
    Private Sub AddThisItem(cClass As String, cTypeSale As String)
        ' Refills the inventory table with the item for this key, which moves the hidden bound
        ' text boxes to its values. SetDiscountPrice and CalExtItemSale read those boxes, so this
        ' must run before them.
        Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, m_InvtItemKey)

        drNewKitRow = Me.OrdersDataSet.Details.NewRow()

        Dim dtKit As DataTable = Me.OrdersDataSet.Details
        Dim dtInventory As DataTable = Me.InventoryDataSet.Inventory
        Dim rowInventory As Object

        vp_KeyIDCount += 1
        Dim strKeyidLine As String = vp_KeyIDCount
        ' The key suffix is the last four digits of the zero-padded counter. For example, 1 gives
        ' 00001, length 5, and Mid from position 2 gives 0001; 12 gives 000012, and Mid from
        ' position 3 gives 0012. Past 9999 only the low four digits survive, so 10000 yields 0000.
        strKeyidLine = "0000" & Trim(strKeyidLine)
        Dim decLength As Short = Len(Trim(strKeyidLine))

        drNewKitRow.Item("c_keyid") = (vp_InvNo + Mid(strKeyidLine, (decLength - 3), 4))

        drNewKitRow.Item("c_invno") = vp_InvNo
        drNewKitRow.Item("c_warehouse") = "001"
        drNewKitRow.Item("c_custno") = vp_CustNo
        drNewKitRow.Item("c_shipno") = vp_ShipNo

        ' Placeholder text that is kept only if the inventory loop below finds no row with this
        ' key.
        drNewKitRow.Item("c_itemno") = "Nothing"
        drNewKitRow.Item("c_descrip") = "Nothing"

        ' Quantity is stored as N2 text; later steps parse it back, and CalExtItemSale rewrites
        ' it.
        drNewKitRow.Item("c_qtyord") = m_QtyOrd.ToString("N2")

        drNewKitRow.Item("c_qtyship") = "0.00"
        drNewKitRow.Item("c_qtyback") = "0.00"
        drNewKitRow.Item("c_chopsize") = ""

        drNewKitRow.Item("c_aloc") = "0.00"
        drNewKitRow.Item("c_aloc2") = "0.00"
        drNewKitRow.Item("c_aloc3") = "0.00"

        drNewKitRow.Item("c_location") = ""

        drNewKitRow.Item("c_usage") = "0.00"

        drNewKitRow.Item("c_ship") = False
        drNewKitRow.Item("c_footage") = "0.00"
        drNewKitRow.Item("c_footage2") = "0.00"
        drNewKitRow.Item("c_discamt") = "0.00"
        drNewKitRow.Item("c_disc") = "0.00000"
        drNewKitRow.Item("c_uom") = ""
        ' Defaults that the inventory loop replaces when the item is found. Units with c_altid 0
        ' stays unless the class and sale-type mapping below changes it.
        drNewKitRow.Item("c_class") = "Standard Unit"
        drNewKitRow.Item("c_type") = ""
        drNewKitRow.Item("c_typesale") = "Units"
        ' CalExtItemSale adds chop and join waste only when c_typeorder is not R, so lines created
        ' here always get waste added when the item has a waste value.
        drNewKitRow.Item("c_typeorder") = "W"
        drNewKitRow.Item("c_statcode") = "O"
        drNewKitRow.Item("c_left1") = "0"
        drNewKitRow.Item("c_left2") = "0"
        drNewKitRow.Item("c_left3") = "0"
        drNewKitRow.Item("c_right1") = "0"
        drNewKitRow.Item("c_right2") = "0"
        drNewKitRow.Item("c_right3") = "0"
        drNewKitRow.Item("c_runitprice") = "0.00"
        drNewKitRow.Item("c_funitprice") = "0.00"
        drNewKitRow.Item("c_totprice") = "0.00"
        drNewKitRow.Item("c_subtotal") = "0.00"
        drNewKitRow.Item("c_sltax") = "0.00"
        drNewKitRow.Item("c_totsale") = "0.00"

        drNewKitRow.Item("c_salestax") = False
        drNewKitRow.Item("c_sttax") = "0.00"
        drNewKitRow.Item("c_cttax") = "0.00"
        drNewKitRow.Item("c_cytax") = "0.00"
        drNewKitRow.Item("c_taxable") = "0.00"
        drNewKitRow.Item("c_wholesale") = "0.00"


        drNewKitRow.Item("c_dterequire") = Date.Now
        drNewKitRow.Item("c_discdep") = "Item"

        drNewKitRow.Item("c_comt1") = ""
        drNewKitRow.Item("c_comt2") = ""
        drNewKitRow.Item("c_comt3") = m_Comt1

        ' A comment that is exactly None after trimming is dropped rather than copied.
        If Trim(m_Comt1) = "None" Then
            drNewKitRow.Item("c_comt3") = ""
        End If


        ' Ship-from defaults to 001. It is replaced by the first of 50 warehouse code entries that
        ' begins with 001, keeping that entry's full text.
        drNewKitRow.Item("c_shipfrom") = "001"
        For I As Short = 0 To 49 Step 1
            If Mid(v_cWarehouseCodes(I), 1, 3) = "001" Then
                drNewKitRow.Item("c_shipfrom") = v_cWarehouseCodes(I)
                Exit For
            End If
        Next

        drNewKitRow.Item("c_cost") = "0.0000"

        ' Quantity breaks are on by default. SetDiscountPrice turns them off when the chosen
        ' alternate unit's checkbox is checked, and CalExtItemSale then skips the break search.
        drNewKitRow.Item("c_discounton") = True
        drNewKitRow.Item("c_discid1") = "N"
        drNewKitRow.Item("c_discid2") = "N"
        drNewKitRow.Item("c_discid3") = "N"
        drNewKitRow.Item("c_discid4") = "N"
        drNewKitRow.Item("c_discid5") = False
        drNewKitRow.Item("c_discid6") = "Y"

        drNewKitRow.Item("c_aprice1") = "0.00"
        drNewKitRow.Item("c_aprice2") = "0.00"
        drNewKitRow.Item("c_aprice3") = "0.00"
        drNewKitRow.Item("c_aprice4") = "0.00"
        drNewKitRow.Item("c_aprice5") = "0.00"

        drNewKitRow.Item("c_aqty1") = "0"
        drNewKitRow.Item("c_aqty2") = "0"
        drNewKitRow.Item("c_aqty3") = "0"
        drNewKitRow.Item("c_aqty4") = "0"
        drNewKitRow.Item("c_aqty5") = "0"

        ' An alternate quantity of 1 with id 0 means the base unit; SetDiscountPrice replaces both
        ' for alternate units.
        drNewKitRow.Item("c_altqty") = "1"
        drNewKitRow.Item("c_altid") = "0"

        drNewKitRow.Item("c_outsidecut") = False

        drNewKitRow.Item("c_sortlock") = False

        drNewKitRow.Item("c_sortkey") = ""

        drNewKitRow.Item("c_itemkey") = "NOKEY"
        drNewKitRow.Item("c_done") = False
        drNewKitRow.Item("c_addon") = ""

        drNewKitRow.Item("c_invtkeyid") = m_InvtItemKey

        drNewKitRow.Item("c_dteship") = Date.Now
        drNewKitRow.Item("c_done2") = False
        drNewKitRow.Item("c_spare1") = "None"
        drNewKitRow.Item("c_spare2") = False
        drNewKitRow.Item("c_spare3") = "0.00"
        drNewKitRow.Item("c_spare4") = "0"

        ' Late-bound loop that copies item fields from the first inventory row whose key matches.
        ' ZNULL in location or unit of measure means the default is kept.
        For Each rowInventory In dtInventory.Rows
            If (rowInventory.c_keyid = m_InvtItemKey) Then
                drNewKitRow.Item("c_itemno") = Trim(rowInventory.c_itemno)
                drNewKitRow.Item("c_descrip") = Trim(rowInventory.c_descrip)
                drNewKitRow.Item("c_location") = ""

                If (Trim(rowInventory.c_location) <> "ZNULL") Then
                    drNewKitRow.Item("c_location") = Trim(rowInventory.c_location)
                End If

                If (Trim(rowInventory.c_uom) <> "ZNULL") Then
                    drNewKitRow.Item("c_uom") = Trim(rowInventory.c_uom)
                End If

                drNewKitRow.Item("c_class") = Trim(rowInventory.c_class)
                drNewKitRow.Item("c_type") = Trim(rowInventory.c_type)

                ' Misc items whose unit is Rebate get a negative quantity, for example 3.00
                ' becomes -3.00, and CalExtItemSale carries that sign into the totals.
                If (Trim(drNewKitRow.Item("c_class")) = "Misc") Then
                    If (Trim(drNewKitRow.Item("c_uom")) = "Rebate") Then
                        Dim decItem As Decimal = 0
                        Decimal.TryParse(drNewKitRow.Item("c_qtyord"), decItem)
                        decItem = decItem * -1
                        drNewKitRow.Item("c_qtyord") = decItem.ToString("N2")
                    End If
                End If

                ' Tax is turned on if the item is taxable or the customer forces it; this block
                ' never turns it off.
                If (rowInventory.c_taxable = True) Then
                    drNewKitRow.Item("c_salestax") = True
                End If

                If vp_ForceTax Then
                    drNewKitRow.Item("c_salestax") = True
                End If

                ' Line cost is item cost plus shipping cost, for example 4.25 + 0.50 stored as
                ' 4.7500.
                Dim decCost As Decimal = 0
                Dim decCostShp As Decimal = 0
                Decimal.TryParse(rowInventory.c_cost, decCost)
                Decimal.TryParse(rowInventory.c_costshp, decCostShp)
                decCost = decCost + decCostShp
                drNewKitRow.Item("c_cost") = decCost.ToString("N4")

                Exit For
            End If
        Next

        ' For class S, sale types 6, 7 and 8 select alternate units 1 to 3 under the Units sale
        ' type, and 1 selects the square alternate (id 4). Any other code keeps Units with id 0.
        If cClass = "S" Then
            Select Case cTypeSale
                Case "6"
                    drNewKitRow.Item("c_altid") = "1"
                Case "7"
                    drNewKitRow.Item("c_altid") = "2"
                Case "8"
                    drNewKitRow.Item("c_altid") = "3"
                Case "1"
                    drNewKitRow.Item("c_altid") = "4"
                    drNewKitRow.Item("c_typesale") = "Square"
            End Select
        End If

        ' Class M maps sale types 1 to 5 onto Chop, Length, Join, Box and Split Box. Unlisted
        ' codes, and every other class, keep Units.
        If cClass = "M" Then
            Select Case cTypeSale
                Case "1"
                    drNewKitRow.Item("c_typesale") = "Chop"
                Case "2"
                    drNewKitRow.Item("c_typesale") = "Length"
                Case "3"
                    drNewKitRow.Item("c_typesale") = "Join"
                Case "4"
                    drNewKitRow.Item("c_typesale") = "Box"
                Case "5"
                    drNewKitRow.Item("c_typesale") = "Split Box"
            End Select
        End If

        ' Must follow the mapping above, because the price source and step code depend on
        ' c_typesale and c_altid.
        SetDiscountPrice()

        ' Only Chop and Square lines carry cut dimensions. Other lines keep the zero defaults, and
        ' their c_footage stays 0.00, which CalExtItemSale treats as 1.
        If (Trim(drNewKitRow.Item("c_typesale")) = "Chop" Or Trim(drNewKitRow.Item("c_typesale")) = "Square") Then
            drNewKitRow.Item("c_left1") = m_Left1
            drNewKitRow.Item("c_left2") = m_Left2
            drNewKitRow.Item("c_left3") = m_Left3
            drNewKitRow.Item("c_right1") = m_Right1
            drNewKitRow.Item("c_right2") = m_Right2
            drNewKitRow.Item("c_right3") = m_Right3
            CalUnitInches()
        End If

        ' Totals use the breaks just placed in v_OrderPrice and v_OrderQty, so this must follow
        ' SetDiscountPrice.
        CalExtItemSale("Qty")


        ' Corner samples keep the computed list price in c_discamt but zero every price, total and
        ' tax field and turn tax off, so the line carries no charge. This block runs after
        ' CalExtItemSale and overrides what it wrote.
        If vp_IsCornerSample Then
            drNewKitRow("c_discamt") = drNewKitRow("c_runitprice")
            drNewKitRow("c_disc") = "0.99000"
            drNewKitRow("c_funitprice") = "0.00"
            drNewKitRow("c_totprice") = "0.00"
            drNewKitRow("c_subtotal") = "0.00"
            drNewKitRow("c_sltax") = "0.00"
            drNewKitRow("c_totsale") = "0.00"
            drNewKitRow("c_salestax") = False
            drNewKitRow("c_sttax") = "0.00"
            drNewKitRow("c_cttax") = "0.00"
            drNewKitRow("c_cytax") = "0.00"
            drNewKitRow("c_taxable") = "0.00"
            drNewKitRow("c_wholesale") = "0.00"
            drNewKitRow("c_discounton") = True
            drNewKitRow("c_discid1") = "N"
            drNewKitRow("c_discid2") = "N"
            drNewKitRow("c_discid3") = "N"
            drNewKitRow("c_discid4") = "Y"
            drNewKitRow("c_discid5") = False
            drNewKitRow("c_discid6") = "Y"
            drNewKitRow("c_sortlock") = True
            drNewKitRow("c_comt3") = "Corner Sample"
        End If


        ' The sort key is the type followed by the item number. Glass types get the AAAGlass
        ' prefix, and an item whose catalog text starts with the literal below gets AABGlass
        ' instead, because that check runs last.
        drNewKitRow.Item("c_sortkey") = Trim(drNewKitRow.Item("c_type")) & Trim(drNewKitRow.Item("c_itemno"))

        If (Trim(drNewKitRow.Item("c_type")) = "Glass") Then
            drNewKitRow.Item("c_sortkey") = "AAAGlass" & Trim(drNewKitRow.Item("c_itemno"))
        End If

        If Mid(ItemC_catalogTextBox.Text, 1, 6) = "100106" Then
            drNewKitRow.Item("c_sortkey") = "AABGlass" & Trim(drNewKitRow.Item("c_itemno"))
        End If


        ' Sort lock is set on every imported line, whatever the earlier steps wrote.
        drNewKitRow.Item("c_sortlock") = True

        ' The row joins the detail table only after all of its fields are set; the database insert
        ' happens when Import calls UpdateAll.
        dtKit.Rows.Add(drNewKitRow)

        ' The list line shows item, quantity, unit, cut size and the final unit price taken from
        ' the finished row.
        Dim vp_s1 As String = drNewKitRow.Item("c_itemno")
        Dim vp_s2 As String = drNewKitRow.Item("c_typesale")
        Dim vp_s3 As String = drNewKitRow.Item("c_qtyord")
        Dim vp_s4 As String = drNewKitRow.Item("c_uom")
        Dim vp_s5 As String = drNewKitRow.Item("c_chopsize")
        Dim vp_s6 As String = drNewKitRow.Item("c_funitprice")
        If vp_IsCornerSample Then
            ListBox1.Items.Add(vp_s1 & " - " & vp_s3 & " - " & vp_s4 & " - " & vp_s5 & " - " & vp_s6 & " - " & "Corner Sample")
        Else
            ListBox1.Items.Add(vp_s1 & " - " & vp_s3 & " - " & vp_s4 & " - " & vp_s5 & " - " & vp_s6)
        End If

        ListBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Picks the list price for the line's sale type from the hidden inventory boxes and builds up
    ''' to five quantity breaks. It then opens the OrderUpdates dialog in Discounts mode and writes
    ''' back whatever v_OrderPrice and v_OrderQty hold afterwards. vp_Step is a per-sale-type code
    ''' passed to the dialog. bChangeQty is always True, so both later blocks always run.
    ''' </summary>
    Private Sub SetDiscountPrice()
        Dim bChangeQty As Boolean = True
        Dim vp_Step As String = ""

        drNewKitRow.Item("c_altqty") = "1"

        ' Chop, Length, Join, Box and Split Box read price1 to price5 respectively, and Units also
        ' starts from price4. The text is copied as formatted in the box.
        Select Case Trim(drNewKitRow.Item("c_typesale"))
            Case "Chop"
                drNewKitRow.Item("c_runitprice") = ItemC_price1TextBox.Text
                vp_Step = "002"
            Case "Length"
                drNewKitRow.Item("c_runitprice") = ItemC_price2TextBox.Text
                vp_Step = "004"
            Case "Join"
                drNewKitRow.Item("c_runitprice") = ItemC_price3TextBox.Text
                vp_Step = "003"
            Case "Box"
                drNewKitRow.Item("c_runitprice") = ItemC_price4TextBox.Text
                vp_Step = "005"
            Case "Units"
                drNewKitRow.Item("c_runitprice") = ItemC_price4TextBox.Text
                vp_Step = "001"

                ' Alternate units 1 to 3 replace the pack quantity, unit and price with the
                ' alternate fields. A checked alternate discount box turns off quantity breaks for
                ' the line.
                If drNewKitRow.Item("c_altid") = "1" Then
                    vp_Step = "007"
                    drNewKitRow.Item("c_altqty") = ItemC_altqty1TextBox.Text
                    drNewKitRow.Item("c_uom") = ItemC_altuom1TextBox.Text
                    drNewKitRow.Item("c_runitprice") = ItemC_altprice1TextBox.Text
                    If ItemC_altdisc1CheckBox.CheckState = CheckState.Checked Then
                        drNewKitRow.Item("c_discounton") = False
                    End If
                End If

                If drNewKitRow.Item("c_altid") = "2" Then
                    vp_Step = "008"
                    drNewKitRow.Item("c_altqty") = ItemC_altqty2TextBox.Text
                    drNewKitRow.Item("c_uom") = ItemC_altuom2TextBox.Text
                    drNewKitRow.Item("c_runitprice") = ItemC_altprice2TextBox.Text
                    If ItemC_altdisc2CheckBox.CheckState = CheckState.Checked Then
                        drNewKitRow.Item("c_discounton") = False
                    End If
                End If

                If drNewKitRow.Item("c_altid") = "3" Then
                    vp_Step = "009"
                    drNewKitRow.Item("c_altqty") = ItemC_altqty3TextBox.Text
                    drNewKitRow.Item("c_uom") = ItemC_altuom3TextBox.Text
                    drNewKitRow.Item("c_runitprice") = ItemC_altprice3TextBox.Text
                    If ItemC_altdisc3CheckBox.CheckState = CheckState.Checked Then
                        drNewKitRow.Item("c_discounton") = False
                    End If
                End If

            Case "Split Box"
                drNewKitRow.Item("c_runitprice") = ItemC_price5TextBox.Text
                vp_Step = "006"
            ' Square gets a price only when c_altid is 4, which AddThisItem always sets together
            ' with Square; its unit is forced to Square.
            Case "Square"
                If drNewKitRow.Item("c_altid") = "4" Then
                    vp_Step = "010"
                    drNewKitRow.Item("c_altqty") = ItemC_altqty4TextBox.Text
                    drNewKitRow.Item("c_uom") = "Square"
                    drNewKitRow.Item("c_runitprice") = ItemC_altprice4TextBox.Text
                    If ItemC_altdisc4CheckBox.CheckState = CheckState.Checked Then
                        drNewKitRow.Item("c_discounton") = False
                    End If
                End If
        End Select

        drNewKitRow.Item("c_discid1") = "N"
        drNewKitRow.Item("c_discid2") = "N"
        drNewKitRow.Item("c_discid3") = "N"
        ' Resets the break table so that break 1 is the list price at quantity 1 and breaks 2 to 5
        ' are empty.
        If bChangeQty Then
            drNewKitRow.Item("c_aprice1") = drNewKitRow.Item("c_runitprice")
            drNewKitRow.Item("c_aqty1") = "1"
            drNewKitRow.Item("c_aprice2") = "0.00"
            drNewKitRow.Item("c_aprice3") = "0.00"
            drNewKitRow.Item("c_aprice4") = "0.00"
            drNewKitRow.Item("c_aprice5") = "0.00"
            drNewKitRow.Item("c_aqty2") = "0"
            drNewKitRow.Item("c_aqty3") = "0"
            drNewKitRow.Item("c_aqty4") = "0"
            drNewKitRow.Item("c_aqty5") = "0"
        End If

        ' Copies the row's price, breaks and cost into the shared arrays. In v_OrderPrice, index 0
        ' is the list price, 1 to 5 are the breaks and 6 is the cost; v_OrderQty 1 to 5 hold the
        ' break quantities. CalExtItemSale later reads these arrays, not the row.
        Decimal.TryParse(drNewKitRow.Item("c_runitprice"), v_OrderPrice(0))
        Decimal.TryParse(drNewKitRow.Item("c_aprice1"), v_OrderPrice(1))
        Decimal.TryParse(drNewKitRow.Item("c_aprice2"), v_OrderPrice(2))
        Decimal.TryParse(drNewKitRow.Item("c_aprice3"), v_OrderPrice(3))
        Decimal.TryParse(drNewKitRow.Item("c_aprice4"), v_OrderPrice(4))
        Decimal.TryParse(drNewKitRow.Item("c_aprice5"), v_OrderPrice(5))
        Decimal.TryParse(drNewKitRow.Item("c_cost"), v_OrderPrice(6))

        Short.TryParse(drNewKitRow.Item("c_aqty1"), v_OrderQty(1))
        Short.TryParse(drNewKitRow.Item("c_aqty2"), v_OrderQty(2))
        Short.TryParse(drNewKitRow.Item("c_aqty3"), v_OrderQty(3))
        Short.TryParse(drNewKitRow.Item("c_aqty4"), v_OrderQty(4))
        Short.TryParse(drNewKitRow.Item("c_aqty5"), v_OrderQty(5))

        If bChangeQty = True Then
            ' Only plain Units lines (alternate id 0) get percentage breaks. These come from the
            ' inventory discount and quantity boxes, read into v_OrderDisc 1 to 5 and v_OrderQty 6
            ' to 10.
            If (Trim(drNewKitRow.Item("c_typesale")) = "Units" And _
                drNewKitRow.Item("c_altid") = "0") Then

                Single.TryParse(ItemC_disc1TextBox.Text, v_OrderDisc(1))
                Single.TryParse(ItemC_disc2TextBox.Text, v_OrderDisc(2))
                Single.TryParse(ItemC_disc3TextBox.Text, v_OrderDisc(3))
                Single.TryParse(ItemC_disc4TextBox.Text, v_OrderDisc(4))
                Single.TryParse(ItemC_disc5TextBox.Text, v_OrderDisc(5))
                Short.TryParse(ItemC_qty1TextBox.Text, v_OrderQty(6))

                Short.TryParse(ItemC_qty2TextBox.Text, v_OrderQty(7))
                Short.TryParse(ItemC_qty3TextBox.Text, v_OrderQty(8))
                Short.TryParse(ItemC_qty4TextBox.Text, v_OrderQty(9))
                Short.TryParse(ItemC_qty5TextBox.Text, v_OrderQty(10))

                Dim decPriceDisc As Decimal = 0
                Dim IntX As Short = 0

                ' Each break price is the list price minus the list price times its fraction. It
                ' is kept only if it is lower than the existing break or that break is empty.
                ' Breaks are nested, so break n is tried only when break n-1 had both a fraction
                ' and a quantity. For example, list 10.00 with break 1 at 0.10 for 5 gives 9.00
                ' for 5, and break 2 at 0.20 for 10 gives 8.00 for 10.
                If (v_OrderDisc(1) > 0 And v_OrderQty(6) > 0) Then
                    decPriceDisc = v_OrderPrice(0) * v_OrderDisc(1)
                    decPriceDisc = v_OrderPrice(0) - decPriceDisc
                    IntX = v_OrderQty(6)
                    If decPriceDisc < v_OrderPrice(1) Or v_OrderPrice(1) = 0 Then
                        drNewKitRow.Item("c_aprice1") = decPriceDisc.ToString("N2")
                        drNewKitRow.Item("c_aqty1") = IntX.ToString("D0")
                        ' Parsing the stored N2 text back keeps the array at the rounded
                        ' two-decimal value.
                        Decimal.TryParse(drNewKitRow.Item("c_aprice1"), v_OrderPrice(1))
                        Short.TryParse(drNewKitRow.Item("c_aqty1"), v_OrderQty(1))
                    End If

                    If (v_OrderDisc(2) > 0 And v_OrderQty(7) > 0) Then
                        decPriceDisc = v_OrderPrice(0) * v_OrderDisc(2)
                        decPriceDisc = v_OrderPrice(0) - decPriceDisc
                        IntX = v_OrderQty(7)
                        If decPriceDisc < v_OrderPrice(2) Or v_OrderPrice(2) = 0 Then
                            drNewKitRow.Item("c_aprice2") = decPriceDisc.ToString("N2")
                            drNewKitRow.Item("c_aqty2") = IntX.ToString("D0")
                            Decimal.TryParse(drNewKitRow.Item("c_aprice2"), v_OrderPrice(2))
                            Short.TryParse(drNewKitRow.Item("c_aqty2"), v_OrderQty(2))
                        End If

                        If (v_OrderDisc(3) > 0 And v_OrderQty(8) > 0) Then
                            decPriceDisc = v_OrderPrice(0) * v_OrderDisc(3)
                            decPriceDisc = v_OrderPrice(0) - decPriceDisc
                            IntX = v_OrderQty(8)
                            If decPriceDisc < v_OrderPrice(3) Or v_OrderPrice(3) = 0 Then
                                drNewKitRow.Item("c_aprice3") = decPriceDisc.ToString("N2")
                                drNewKitRow.Item("c_aqty3") = IntX.ToString("D0")
                                Decimal.TryParse(drNewKitRow.Item("c_aprice3"), v_OrderPrice(3))
                                Short.TryParse(drNewKitRow.Item("c_aqty3"), v_OrderQty(3))
                            End If

                            If (v_OrderDisc(4) > 0 And v_OrderQty(9) > 0) Then
                                decPriceDisc = v_OrderPrice(0) * v_OrderDisc(4)
                                decPriceDisc = v_OrderPrice(0) - decPriceDisc
                                IntX = v_OrderQty(9)
                                If decPriceDisc < v_OrderPrice(4) Or v_OrderPrice(4) = 0 Then
                                    drNewKitRow.Item("c_aprice4") = decPriceDisc.ToString("N2")
                                    drNewKitRow.Item("c_aqty4") = IntX.ToString("D0")
                                    Decimal.TryParse(drNewKitRow.Item("c_aprice4"), v_OrderPrice(4))
                                    Short.TryParse(drNewKitRow.Item("c_aqty4"), v_OrderQty(4))
                                End If

                                If (v_OrderDisc(5) > 0 And v_OrderQty(10) > 0) Then
                                    decPriceDisc = v_OrderPrice(0) * v_OrderDisc(5)
                                    decPriceDisc = v_OrderPrice(0) - decPriceDisc
                                    IntX = v_OrderQty(10)
                                    If decPriceDisc < v_OrderPrice(5) Or v_OrderPrice(5) = 0 Then
                                        drNewKitRow.Item("c_aprice5") = decPriceDisc.ToString("N2")
                                        drNewKitRow.Item("c_aqty5") = IntX.ToString("D0")
                                        Decimal.TryParse(drNewKitRow.Item("c_aprice5"), v_OrderPrice(5))
                                        Short.TryParse(drNewKitRow.Item("c_aqty5"), v_OrderQty(5))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If


            ' Slots 20 to 30 carry the customer, discount class, item, step code, class, vendor,
            ' catalog, discount department and alternate vendors to the Discounts dialog.
            p_PassValuesC(20, vp_CustNo)
            p_PassValuesC(21, vp_BillingDisClass)
            p_PassValuesC(22, drNewKitRow.Item("c_itemno"))
            p_PassValuesC(23, vp_Step)
            p_PassValuesC(24, drNewKitRow.Item("c_class"))
            p_PassValuesC(25, ItemC_vendnoTextBox.Text)
            p_PassValuesC(26, ItemC_catalogTextBox.Text)
            p_PassValuesC(27, drNewKitRow.Item("c_discdep"))
            p_PassValuesC(28, ItemC_altvnd1TextBox.Text)
            p_PassValuesC(29, ItemC_altvnd2TextBox.Text)
            p_PassValuesC(30, ItemC_altvnd3TextBox.Text)

            ' Cleared here; CalExtItemSale sets it again from c_disc.
            drNewKitRow.Item("c_discid4") = "N"

            ' The dialog is modal, so the code below runs only after it closes.
            Using _form As New OrderUpdates
                _form.ReceiveVars("Discounts", vp_DteAdded, NoAry)
                _form.TopLevel = True
                _form.ShowDialog()
            End Using


            ' The row is rewritten from the arrays after the dialog, so any change made to them
            ' during the dialog is what the line keeps. Slots 20 to 23 then return the discount
            ' department and discount ids 1 to 3.
            drNewKitRow.Item("c_runitprice") = v_OrderPrice(0).ToString("N2")
            drNewKitRow.Item("c_aprice1") = v_OrderPrice(1).ToString("N2")
            drNewKitRow.Item("c_aqty1") = v_OrderQty(1).ToString("D0")
            drNewKitRow.Item("c_aprice2") = v_OrderPrice(2).ToString("N2")
            drNewKitRow.Item("c_aqty2") = v_OrderQty(2).ToString("D0")
            drNewKitRow.Item("c_aprice3") = v_OrderPrice(3).ToString("N2")
            drNewKitRow.Item("c_aqty3") = v_OrderQty(3).ToString("D0")
            drNewKitRow.Item("c_aprice4") = v_OrderPrice(4).ToString("N2")
            drNewKitRow.Item("c_aqty4") = v_OrderQty(4).ToString("D0")
            drNewKitRow.Item("c_aprice5") = v_OrderPrice(5).ToString("N2")
            drNewKitRow.Item("c_aqty5") = v_OrderQty(5).ToString("D0")

            drNewKitRow.Item("c_discdep") = f_ReturnValuesC(New String() {20, 1})
            drNewKitRow.Item("c_discid1") = f_ReturnValuesC(New String() {21, 1})
            drNewKitRow.Item("c_discid2") = f_ReturnValuesC(New String() {22, 1})
            drNewKitRow.Item("c_discid3") = f_ReturnValuesC(New String() {23, 1})
        End If
    End Sub

    ''' <summary>
    ''' Validates the cut dimensions, formats them as c_chopsize, and gets the line's footage from
    ''' the OrderUpdates dialog in United Inches mode. Problems are reported to the user and
    ''' patched, and the import goes on.
    ''' </summary>
    Private Sub CalUnitInches()
        ' A right-side fraction without a right whole value is reported, and the whole value is
        ' set to 1.
        If (Trim(drNewKitRow.Item("c_right1")) = "0" And _
            Trim(drNewKitRow.Item("c_right2")) <> "0") Then
            v_Msg = "Invalid Fraction - Right Side Whole Value cannot be Zero... Item: " & drNewKitRow.Item("c_itemno")
            v_MsgIcon = 3
            p_GetOkOnly()
            drNewKitRow.Item("c_right1") = "1"
        End If

        Dim bInvalid As Boolean = True
        ' The left whole value must be positive; otherwise it is reported and set to 1.
        If f_IsGreaterThanZeroInt(drNewKitRow.Item("c_left1")) Then
            bInvalid = False
        End If

        If bInvalid Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value... Item: " & drNewKitRow.Item("c_itemno")
            v_MsgIcon = 3
            p_GetOkOnly()
            drNewKitRow.Item("c_left1") = "1"
        End If

        Dim vp_1 As String = ""
        Dim vp_2 As String = ""
        drNewKitRow.Item("c_chopsize") = ""

        ' Builds, for example, left 24, 1, 2 and right 36, 0, 0 into 24-1/2 X 36. Parts whose
        ' first value is 0 are left out, so a right whole value of 0 with no right fraction
        ' produces no X part.
        vp_1 = Trim(drNewKitRow.Item("c_left1"))
        If vp_1 <> "0" Then
            drNewKitRow.Item("c_chopsize") = drNewKitRow.Item("c_chopsize") & vp_1
        End If

        vp_1 = Trim(drNewKitRow.Item("c_left2"))
        vp_2 = Trim(drNewKitRow.Item("c_left3"))
        If vp_1 <> "0" Then
            drNewKitRow.Item("c_chopsize") = drNewKitRow.Item("c_chopsize") & "-" & vp_1 & "/" & vp_2
        End If


        Dim vp_3 As String = ""
        vp_3 = Trim(drNewKitRow.Item("c_right1"))
        If vp_3 <> "0" Then
            drNewKitRow.Item("c_chopsize") = drNewKitRow.Item("c_chopsize") & " X " & vp_3
        End If

        vp_1 = Trim(drNewKitRow.Item("c_right2"))
        vp_2 = Trim(drNewKitRow.Item("c_right3"))
        If vp_1 <> "0" Then
            vp_3 = "-" & vp_1 & "/" & vp_2
            drNewKitRow.Item("c_chopsize") = drNewKitRow.Item("c_chopsize") & vp_3
        End If

        drNewKitRow.Item("c_chopsize") = Trim(drNewKitRow.Item("c_chopsize"))

        ' Slots 20 to 28 carry the six dimension parts, frame type, item width and sale type to
        ' the dialog. Slot 20 returns the footage, which CalExtItemSale uses as the per-piece
        ' multiplier.
        p_PassValuesC(20, drNewKitRow.Item("c_left1"))
        p_PassValuesC(21, drNewKitRow.Item("c_left2"))
        p_PassValuesC(22, drNewKitRow.Item("c_left3"))
        p_PassValuesC(23, drNewKitRow.Item("c_right1"))
        p_PassValuesC(24, drNewKitRow.Item("c_right2"))
        p_PassValuesC(25, drNewKitRow.Item("c_right3"))
        p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
        p_PassValuesC(27, ItemC_iwidthTextBox.Text)
        p_PassValuesC(28, drNewKitRow.Item("c_typesale"))

        Using _form As New OrderUpdates
            _form.ReceiveVars("United Inches", vp_DteAdded, NoAry)
            _form.TopLevel = True
            _form.ShowDialog()
        End Using

        drNewKitRow.Item("c_footage") = f_ReturnValuesC(New String() {20, 1})

    End Sub

    ''' <summary>
    ''' Computes the unit price, area, usage and all line totals and taxes from the row, the shared
    ''' price arrays and the waste box, and writes them back as formatted text. Only Qty mode has
    ''' price logic. Any other CalWhat keeps the parsed c_funitprice and leaves the footage
    ''' unchanged.
    ''' </summary>
    Private Sub CalExtItemSale(CalWhat As String)
        Dim decWidth As Decimal
        Dim decDisc As Decimal
        Dim decAltPrice As Decimal
        Dim decAloc As Decimal
        Dim decUsage As Decimal

        Dim decDiscAmt As Decimal
        Dim decFootage As Decimal
        Dim decAreaFoot As Decimal
        Dim decFootPrice As Decimal
        Dim decTotPrice As Decimal
        Dim decTotExt As Decimal
        Dim decTotSales As Decimal
        Dim decTax1 As Decimal
        Dim decTax2 As Decimal
        Dim decTax3 As Decimal
        Dim decTotTax As Decimal
        Dim decGrandTotal As Decimal
        Dim decTaxAmt As Decimal
        Dim decWholesale As Decimal
        Dim decAltQty As Decimal
        Dim decWaste As Decimal


        '=========================================================================================
        ' Required Items For Calculating
        Decimal.TryParse(drNewKitRow.Item("c_qtyord"), decWidth)
        ' Inputs are parsed from the row's text, and a missing or unparsable value counts as zero.
        ' decWidth holds the ordered quantity.
        Decimal.TryParse(drNewKitRow.Item("c_disc"), decDisc)
        Decimal.TryParse(drNewKitRow.Item("c_runitprice"), decAltPrice)
        Decimal.TryParse(drNewKitRow.Item("c_aloc"), decAloc)
        Decimal.TryParse(drNewKitRow.Item("c_aloc3"), decTotPrice)
        Decimal.TryParse(drNewKitRow.Item("c_usage"), decUsage)


        Decimal.TryParse(drNewKitRow.Item("c_discamt"), decDiscAmt)

        Decimal.TryParse(drNewKitRow.Item("c_footage"), decFootage)
        Decimal.TryParse(drNewKitRow.Item("c_footage2"), decAreaFoot)
        Decimal.TryParse(drNewKitRow.Item("c_funitprice"), decFootPrice)

        Decimal.TryParse(drNewKitRow.Item("c_altqty"), decAltQty)
        ' Waste is a fraction read from the hidden inventory box; for example, 0.15 adds fifteen
        ' percent to usage.
        Decimal.TryParse(ItemC_wasteTextBox.Text, decWaste)
        '=========================================================================================


        Dim decTempRetail As Decimal = 0
        Decimal.TryParse(drNewKitRow.Item("c_funitprice"), decTempRetail)


        Select Case CalWhat
            Case "Qty"
                ' Starts at the list price and climbs the nested breaks while the ordered quantity
                ' reaches each break quantity and that quantity is set. For example, breaks of 5
                ' at 9.00 and 10 at 8.00 give 8.00 for 12 units and 9.00 for 7. With discounts
                ' turned off the list price is kept.
                decFootPrice = v_OrderPrice(0)

                If (drNewKitRow.Item("c_discounton") = True) Then
                    If decWidth >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                        decFootPrice = v_OrderPrice(1)
                        If decWidth >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                            decFootPrice = v_OrderPrice(2)
                            If decWidth >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                decFootPrice = v_OrderPrice(3)
                                If decWidth >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                    decFootPrice = v_OrderPrice(4)
                                    If decWidth >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                        decFootPrice = v_OrderPrice(5)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Lines without a cut size arrive with footage 0 and are priced per unit, as
                ' footage 1.
                If decFootage = 0 Then
                    decFootage = 1
                End If

                ' Area is quantity times pack quantity times footage, for example 3 x 1 x 1 = 3.
                ' For Square it is footage divided by pack quantity, times quantity, for example
                ' 12 / 4 x 2 = 6. Allocation, price quantity and usage all start from this value.
                decAreaFoot = decWidth * decAltQty * decFootage


                If (Trim(drNewKitRow.Item("c_typesale")) = "Square" And decAltQty > 0) Then
                    decAreaFoot = (decFootage / decAltQty) * decWidth
                End If

                decAloc = decAreaFoot
                decTotPrice = decAreaFoot
                decUsage = decAreaFoot

                ' For rows built by AddThisItem, c_disc is still 0.00000 at this point, so the
                ' else branch runs and c_discid4 is N. The discount amount is then the list price
                ' minus the break price, for example 10.00 - 8.00 = 2.00.
                If decDisc <> 0 Then
                    decFootPrice = decTempRetail
                    drNewKitRow.Item("c_discid4") = "Y"
                Else
                    drNewKitRow.Item("c_discid4") = "N"
                    decDisc = 0
                End If

                decDiscAmt = v_OrderPrice(0) - decFootPrice

                ' Chop and Join usage grows by the waste fraction unless the order type is R; for
                ' example, 10 with waste 0.15 becomes 11.50.
                If (Trim(drNewKitRow.Item("c_typesale")) = "Chop" Or Trim(drNewKitRow.Item("c_typesale")) = "Join") Then
                    If (decWaste > 0 And Trim(drNewKitRow.Item("c_typeorder")) <> "R") Then
                        Dim decWasteAmt As Decimal = decUsage * decWaste
                        decUsage = decUsage + decWasteAmt
                    End If
                End If
        End Select

        ' The extended price per piece is footage times unit price, rounded to two decimals by the
        ' N2 round trip before it is multiplied by quantity. For example, 5.5 x 9.00 = 49.50, and
        ' times 2 gives 99.00.
        decTotExt = decFootage * decFootPrice
        drNewKitRow.Item("c_totprice") = decTotExt.ToString("N2")
        Decimal.TryParse(drNewKitRow.Item("c_totprice"), decTotExt)
        decTotSales = decWidth * decTotExt

        ' Tax needs both the order-level switch and the line flag. The dialog gets the tax code
        ' and subtotal in slots 20 and 21 and returns three tax amounts in slots 20 to 22, which
        ' are summed. Untaxed lines put the subtotal in c_wholesale instead, and their tax stays
        ' zero.
        If vp_SalesTaxOn = True And drNewKitRow.Item("c_salestax") = True Then

            decTaxAmt = decTotSales

            p_PassValuesC(20, vp_TaxCode)
            p_PassValuesC(21, decTotSales.ToString("N2"))

            Using _form As New OrderUpdates
                _form.ReceiveVars("Tax Codes", vp_DteAdded, NoAry)
                _form.TopLevel = True
                _form.ShowDialog()
            End Using

            Decimal.TryParse(f_ReturnValuesC(New String() {20, 1}), decTax1)
            Decimal.TryParse(f_ReturnValuesC(New String() {21, 1}), decTax2)
            Decimal.TryParse(f_ReturnValuesC(New String() {22, 1}), decTax3)
            decTotTax = decTax1 + decTax2 + decTax3

        Else
            decWholesale = decTotSales
        End If

        decGrandTotal = decTotSales + decTotTax

        ' All results are stored as formatted text, N2 except c_disc at N5, so any later parse
        ' sees the rounded values.
        drNewKitRow.Item("c_qtyord") = decWidth.ToString("N2")
        drNewKitRow.Item("c_disc") = decDisc.ToString("N5")
        drNewKitRow.Item("c_funitprice") = decFootPrice.ToString("N2")
        drNewKitRow.Item("c_aloc") = decAloc.ToString("N2")
        drNewKitRow.Item("c_aloc3") = decTotPrice.ToString("N2")
        drNewKitRow.Item("c_usage") = decUsage.ToString("N2")
        drNewKitRow.Item("c_discamt") = decDiscAmt.ToString("N2")
        drNewKitRow.Item("c_footage") = decFootage.ToString("N2")
        drNewKitRow.Item("c_footage2") = decAreaFoot.ToString("N2")
        drNewKitRow.Item("c_totprice") = decTotExt.ToString("N2")
        drNewKitRow.Item("c_subtotal") = decTotSales.ToString("N2")
        drNewKitRow.Item("c_sltax") = decTotTax.ToString("N2")
        drNewKitRow.Item("c_totsale") = decGrandTotal.ToString("N2")
        drNewKitRow.Item("c_sttax") = decTax1.ToString("N2")
        drNewKitRow.Item("c_cttax") = decTax2.ToString("N2")
        drNewKitRow.Item("c_cytax") = decTax3.ToString("N2")
        drNewKitRow.Item("c_taxable") = decTaxAmt.ToString("N2")
        drNewKitRow.Item("c_wholesale") = decWholesale.ToString("N2")

    End Sub

    ''' <summary>
    ''' Inserts the new detail rows through the orders manager first and then saves the web-order
    ''' status changes, as two separate UpdateAll calls.
    ''' </summary>
    Private Sub CardApplyCmd_Click(sender As System.Object, e As System.EventArgs) Handles CardApplyCmd.Click
        p_ProGressBar(True, "Updating Web Orders Data...", 2)
        Try
            Me.TableAdapterManagerOrds.UpdateAll(Me.OrdersDataSet)

            p_ProGressBar(False, "Updating Web Orders Data...", 1)
            Me.TableAdapterManager.UpdateAll(Me.GenLedgerDataSet)

            p_ProGressBar(False, "Updating Web Orders Data...", 0)
        Finally
            v_WorkProGressBar.Hide()
        End Try

        p_CloseThis()
    End Sub

    ''' <summary>
    ''' Closes without any UpdateAll, so the C status marks and the built detail rows are never
    ''' written.
    ''' </summary>
    Private Sub CardCancelCmd_Click(sender As System.Object, e As System.EventArgs) Handles CardCancelCmd.Click
        p_CloseThis()
    End Sub

    ''' <summary>
    ''' The alternative to importing: after confirmation it marks this customer's and ship-to's rows
    ''' P and saves only the web-order dataset, so none of the detail rows built on load are
    ''' written.
    ''' </summary>
    Private Sub CardCmdClear_Click(sender As System.Object, e As System.EventArgs) Handles CardCmdClear.Click


        v_Msg = "This Action will Remove Web Orders from this Waiting Table for this Account, You will have to Enter this Web Order Manually! Do you wish to Continue with this Action?"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Only the answer No stops the action; any other answer continues.
        If v_ans = "No" Then Exit Sub

        Dim tblDetail As DataTable = Me.GenLedgerDataSet.WebOrders
        Dim rowDetail As DataRow

        For Each rowDetail In tblDetail.Rows
            If (rowDetail.RowState <> DataRowState.Deleted) Then
                ' Rows whose customer and ship-to equal the values given to ReceiveVars, and rows
                ' already marked C by the loaders, are marked.
                If (vp_CustNo = rowDetail.Item("c_custno") And _
                    vp_ShipNo = rowDetail.Item("c_shipno")) Or _
                    rowDetail.Item("c_statcode") = "C" Then
                    rowDetail.Item("c_statcode") = "P"
                End If
            End If
        Next

        p_ProGressBar(True, "Updating Web Orders Data...", 2)
        Me.TableAdapterManager.UpdateAll(Me.GenLedgerDataSet)

        p_ProGressBar(False, "Updating Web Orders Data...", 1)
        p_ProGressBar(False, "Updating Web Orders Data...", 0)
        v_WorkProGressBar.Hide()

        p_CloseThis()
    End Sub
End Class
