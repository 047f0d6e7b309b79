Partial Public Class AdInventory
    Inherits System.Windows.Forms.Form

    Friend WithEvents m_RadioUOM As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Replacement value for most modes. In the metal-image modes it instead holds the catalog
    ''' prefix that rows must match.
    ''' </summary>
    Friend WithEvents m_TextReplace As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Match text. Most modes compare it with the first six characters of c_vendno, the on-hand
    ''' mode compares it with c_warehouse, and the location modes compare it with c_location.
    ''' </summary>
    Friend WithEvents m_TextFind As System.Windows.Forms.TextBox
    Friend WithEvents m_AddNewWarehouse As System.Windows.Forms.LinkLabel
    Friend WithEvents m_RadioOnHand As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioZeroOut As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioZeroPrice As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioUOM2 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioCatalog As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioVendNo As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioLoc As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioUOM3 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioCatUOM3 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioCatUOM2 As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioDisContinue As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioDisContinueCat As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Walks every Inventory row and clears m_Area if the row fails the warehouse filter or the
    ''' prefix filter. Rows that pass then go through every mode block below. Each block tests its
    ''' own option button independently.
    ''' </summary>
    Private Sub m_CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdUpdate.Click


        Dim dr As DataTable = InventoryDataSet.Inventory
        ' Decimal.TryParse overwrites this whenever the on-hand mode is checked, and it yields 0
        ' for unparsable text. So the on-hand step always comes from the replace box, never from
        ' 35.
        Dim m_OnHand As Decimal = 35
        ' Multiplier for the on-hand mode. It runs 1 to 25 over the rows that receive a value,
        ' then wraps back to 1.
        Dim m_Row As Integer = 1
        Dim m_Value As Decimal = 0
        ' Length of the trimmed match text, used by the reset-location mode to cut that prefix
        ' off.
        Dim m_FindTxtLen As Short = Len(Trim(m_TextFind.Text))

        If m_RadioOnHand.Checked = True Then
            Decimal.TryParse(Trim(m_TextReplace.Text), m_OnHand)
        End If

        Dim m_Area As Boolean = False

        Dim m_FilterCust As String = Trim(m_TypeIDFilterCustNo.Text)
        Dim m_Length As Short = 0
        Dim m_Cust As String = Mid(v_CompNo, 1, 3)
        ' A zero length skips the whole prefix-filter block, so every row stays in scope unless
        ' the warehouse check excludes it.
        m_Length = Len(m_FilterCust)

        For Each row As DataRow In dr.Rows
            If row.RowState = DataRowState.Deleted Then Continue For
            ' Reset for each row; any failing filter below turns it off, and a later filter never
            ' turns it back on.
            m_Area = True
            'CHECK WAREHOUSE
            If m_WarehouseCheckBox.Checked = True Then
                If Not (row.Item("c_warehouse") = m_Cust) Then
                    m_Area = False
                End If
            End If
            'CHECK FILTERCUSTOMER
            If m_Length > 0 Then
                If m_FilterWhat.CheckState = CheckState.Checked Then
                    ' Prefix match of the filter's own length: filter "AB" keeps item "AB123"
                    ' because Mid("AB123", 1, 2) is "AB".
                    If Not (Mid(row.Item("c_itemno"), 1, m_Length) = m_FilterCust) Then
                        m_Area = False
                    End If
                End If
                If m_FilterWhat.CheckState = CheckState.Indeterminate Then
                    If Not (Mid(row.Item("c_vendno"), 1, m_Length) = m_FilterCust) Then
                        m_Area = False
                    End If
                End If
                If m_FilterWhat.CheckState = CheckState.Unchecked Then
                    If Not (Mid(row.Item("c_catalog"), 1, m_Length) = m_FilterCust) Then
                        m_Area = False
                    End If
                End If
            End If
            'M_AREA
            If m_Area = True Then
                ' Four unit fields are handled alike. A null field is first filled with the
                ' replace text, then a field whose trimmed value equals the match text is
                ' replaced. So a null field always ends up holding the replacement, and the Trim
                ' comparison never sees DBNull.
                If m_RadioUOM.Checked = True Then
                    If IsDBNull(row.Item("c_uom")) Then
                        row.Item("c_uom") = Trim(m_TextReplace.Text)
                    End If
                    If Trim(row.Item("c_uom")) = Trim(m_TextFind.Text) Then
                        row.Item("c_uom") = Trim(m_TextReplace.Text)
                    End If
                    If IsDBNull(row.Item("c_altuom1")) Then
                        row.Item("c_altuom1") = Trim(m_TextReplace.Text)
                    End If
                    If Trim(row.Item("c_altuom1")) = Trim(m_TextFind.Text) Then
                        row.Item("c_altuom1") = Trim(m_TextReplace.Text)
                    End If
                    If IsDBNull(row.Item("c_altuom2")) Then
                        row.Item("c_altuom2") = Trim(m_TextReplace.Text)
                    End If
                    If Trim(row.Item("c_altuom2")) = Trim(m_TextFind.Text) Then
                        row.Item("c_altuom2") = Trim(m_TextReplace.Text)
                    End If
                    If IsDBNull(row.Item("c_altuom3")) Then
                        row.Item("c_altuom3") = Trim(m_TextReplace.Text)
                    End If
                    If Trim(row.Item("c_altuom3")) = Trim(m_TextFind.Text) Then
                        row.Item("c_altuom3") = Trim(m_TextReplace.Text)
                    End If
                End If

                ' Vendor prefix test: Mid takes up to six characters. Match text "ABC" therefore
                ' matches vendor "ABC" but not "ABCDEF", whose six-character prefix is "ABCDEF".
                If m_RadioUOM2.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        row.Item("c_uom") = Trim(m_TextReplace.Text)
                    End If
                End If
                If m_RadioUOM3.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        row.Item("c_pouom") = Trim(m_TextReplace.Text)
                    End If
                End If
                If m_RadioVendColor.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        row.Item("c_color") = Trim(m_TextReplace.Text)
                    End If
                End If
                ' Catalog prefix rule shared by several modes. Match text longer than three
                ' characters is compared with the first six catalog characters, otherwise with the
                ' first three. For example, "123" matches catalog "123456", while "1234" matches
                ' only a catalog whose first six characters are exactly "1234".
                If m_RadioCatUOM2.Checked = True Then
                    If Len(Trim(m_TextFind.Text)) > 3 Then
                        If Mid(row.Item("c_catalog"), 1, 6) = Trim(m_TextFind.Text) Then
                            row.Item("c_uom") = Trim(m_TextReplace.Text)
                        End If
                    Else
                        If Mid(row.Item("c_catalog"), 1, 3) = Trim(m_TextFind.Text) Then
                            row.Item("c_uom") = Trim(m_TextReplace.Text)
                        End If
                    End If
                End If
                If m_RadioCatUOM3.Checked = True Then
                    If Len(Trim(m_TextFind.Text)) > 3 Then
                        If Mid(row.Item("c_catalog"), 1, 6) = Trim(m_TextFind.Text) Then
                            row.Item("c_pouom") = Trim(m_TextReplace.Text)
                        End If
                    Else
                        If Mid(row.Item("c_catalog"), 1, 3) = Trim(m_TextFind.Text) Then
                            row.Item("c_pouom") = Trim(m_TextReplace.Text)
                        End If
                    End If
                End If
                ' Reverses m_BldMetalImage_LinkClicked for rows matching the vendor prefix in find
                ' and the catalog prefix in replace. Item "ABC-12" gets web image "ABC-12.jpg",
                ' and c_misc05 goes back to the "ZNULL" marker.
                If m_RadioUndoMetal.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        If Mid(row.Item("c_catalog"), 1, 6) = Trim(m_TextReplace.Text) Then
                            row.Item("c_webimage") = Trim(row.Item("c_itemno")) & ".jpg"
                            row.Item("c_misc05") = "ZNULL"
                        End If
                    End If
                End If

                If m_RadioLoc.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        row.Item("c_location") = Trim(m_TextReplace.Text)
                    End If
                End If
                If m_RadioVndToCat.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        row.Item("c_catalog") = Trim(m_TextReplace.Text)
                    End If
                End If

                ' Strips the match text from the front of the location and keeps at most the next
                ' 5 - n characters. Find "W1" turns "W1A03" into Mid("W1A03", 3, 3), which is
                ' "A03". An empty find has length 0, so it matches every location and keeps its
                ' first five characters.
                If m_RadioResetLoc.Checked = True Then
                    If IsDBNull(row.Item("c_location")) = False Then
                        If Mid(row.Item("c_location"), 1, m_FindTxtLen) = Trim(m_TextFind.Text) Then
                            row.Item("c_location") = Mid(row.Item("c_location"), m_FindTxtLen + 1, Math.Max(0, 5 - m_FindTxtLen))
                        End If
                    End If
                End If

                ' Null locations always take the replacement. Other locations take it only on an
                ' exact trimmed match.
                If m_RadioReplaceLoc.Checked = True Then
                    If IsDBNull(row.Item("c_location")) = True Then
                        row.Item("c_location") = Trim(m_TextReplace.Text)
                    Else
                        If Trim(row.Item("c_location")) = Trim(m_TextFind.Text) Then
                            row.Item("c_location") = Trim(m_TextReplace.Text)
                        End If
                    End If
                End If

                ' Applies to rows whose warehouse equals the match text and which are neither
                ' class "Misc" nor nonstock. On-hand becomes step × counter. With step 2 the
                ' values run 2.00, 4.00 … 50.00, then start again at 2.00. The counter advances
                ' only for rows that receive a value.
                If m_RadioOnHand.Checked = True Then
                    If m_Row > 25 Then m_Row = 1
                    If row.Item("c_warehouse") = Trim(m_TextFind.Text) Then
                        If Not (Trim(row.Item("c_class")) = "Misc") Then
                            If row.Item("c_nonstock") = False Then
                                m_Value = m_OnHand * m_Row
                                ' Written as text with two decimals.
                                row.Item("c_onhand") = m_Value.ToString("N2")
                                m_Row = m_Row + 1
                            End If
                        End If
                    End If
                End If
                ' Clears on-hand, on-order and c_aloc for vendor-prefix rows, except class "Misc";
                ' cost is cleared too when the check box is set.
                If m_RadioZeroOut.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        If Not (Trim(row.Item("c_class")) = "Misc") Then
                            row.Item("c_onhand") = "0.00"
                            row.Item("c_onorder") = "0.00"
                            row.Item("c_aloc") = "0.00"
                            If m_RadioZeroOutChkCost.CheckState = CheckState.Checked Then
                                row.Item("c_cost") = "0.0000"
                            End If
                        End If
                    End If
                End If
                ' Clears all five price levels and the four alternate prices for vendor-prefix
                ' rows, except class "Misc".
                If m_RadioZeroPrice.Checked = True Then
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        If Not (Trim(row.Item("c_class")) = "Misc") Then
                            row.Item("c_price1") = "0.00"
                            row.Item("c_price2") = "0.00"
                            row.Item("c_price3") = "0.00"
                            row.Item("c_price4") = "0.00"
                            row.Item("c_price5") = "0.00"
                            row.Item("c_altprice1") = "0.00"
                            row.Item("c_altprice2") = "0.00"
                            row.Item("c_altprice3") = "0.00"
                            row.Item("c_altprice4") = "0.00"
                            If m_RadioZeroOutChkCost.CheckState = CheckState.Checked Then
                                row.Item("c_cost") = "0.0000"
                            End If
                        End If
                    End If
                End If

                ' A null catalog is stored as "ZNULL" before the comparison, and that marker stays
                ' in the row. Find text "ZNULL" therefore selects exactly those rows for
                ' replacement.
                If m_RadioCatalog.Checked = True Then
                    If IsDBNull(row.Item("c_catalog")) = True Then
                        row.Item("c_catalog") = "ZNULL"
                    End If
                    If Mid(row.Item("c_catalog"), 1, 6) = Trim(m_TextFind.Text) Then
                        row.Item("c_catalog") = Trim(m_TextReplace.Text)
                    End If
                End If
                ' Nulls are marked "ZNULL" as in the catalog mode. Rows still marked "ZNULL" here
                ' are also removed by m_CmdDelete_Click.
                If m_RadioVendNo.Checked = True Then
                    If IsDBNull(row.Item("c_vendno")) = True Then
                        row.Item("c_vendno") = "ZNULL"
                    End If
                    If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                        row.Item("c_vendno") = Trim(m_TextReplace.Text)
                    End If
                    ' Second chance for short match text: vendor "AB   " has six-character prefix
                    ' "AB   ", which fails the test above, but its trimmed value "AB" matches find
                    ' "AB".
                    If Len(Trim(m_TextFind.Text)) < 6 Then
                        If Trim(row.Item("c_vendno")) = Trim(m_TextFind.Text) Then
                            row.Item("c_vendno") = Trim(m_TextReplace.Text)
                        End If
                    End If

                End If


                ' Compares the first four description characters, upper-cased, with the trimmed
                ' find text as typed. "GOLD LEAF" matches "GOLD" but never "gold". A null
                ' description is stored as "UNKNOW" in the row.
                If m_RadioDisContinue.Checked = True Then
                    If IsDBNull(row.Item("c_descrip")) = True Then
                        row.Item("c_descrip") = "UNKNOW"
                    End If
                    If Mid(row.Item("c_descrip"), 1, 4).ToUpper = Trim(m_TextFind.Text) Then
                        row.Item("c_discontinued") = True
                    End If
                End If
                ' Uses the same three-or-six character catalog prefix rule as the unit modes.
                If m_RadioDisContinueCat.Checked = True Then
                    If Len(Trim(m_TextFind.Text)) > 3 Then
                        If Mid(row.Item("c_catalog"), 1, 6) = Trim(m_TextFind.Text) Then
                            row.Item("c_discontinued") = True
                        End If
                    Else
                        If Mid(row.Item("c_catalog"), 1, 3) = Trim(m_TextFind.Text) Then
                            row.Item("c_discontinued") = True
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' For rows matching the vendor prefix in find and the catalog prefix in replace, splits
    ''' c_itemno at its first hyphen. "ABC-123" gives web image "NM123.jpg" and c_misc05 "ABC.jpg".
    ''' </summary>
    Private Sub m_BldMetalImage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_BldMetalImage.LinkClicked

        Dim dr As DataTable = InventoryDataSet.Inventory

        Dim Length As Short = 0
        Dim mLMNO As String = ""
        Dim WebImage As String = ""
        Dim mMiscImg As String = ""

        For Each row As DataRow In dr.Rows
            If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) Then
                If Mid(row.Item("c_catalog"), 1, 6) = Trim(m_TextReplace.Text) Then
                    mLMNO = Trim(row.Item("c_itemno"))
                    Length = Len(mLMNO)
                    mMiscImg = ""
                    WebImage = ""
                    ' Marked first, so a row whose item number has no hyphen keeps "ZNULL" here
                    ' and its web image is left unchanged.
                    row.Item("c_misc05") = "ZNULL"
                    'Takes the Catalog Number from the ItemNo to use as variable to allow add NM for Metal image.m_miscimg
                    For cntr As Short = 1 To Length
                        If Mid(mLMNO, cntr, 1) = "-" Then
                            WebImage = "NM" & Mid(mLMNO, cntr + 1, Length - cntr) & ".jpg"
                            mMiscImg = Mid(mLMNO, 1, cntr - 1) & ".jpg"
                            Exit For
                        End If
                    Next
                    ' Both names end in ".jpg" once a hyphen is found, so this test passes exactly
                    ' when the item number contains a hyphen.
                    If WebImage <> "" And mMiscImg <> "" Then
                        row.Item("c_webimage") = Trim(WebImage)
                        row.Item("c_misc05") = Trim(mMiscImg)
                    End If
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Marks for deletion rows whose vendor prefix equals the match text, and rows whose vendor is
    ''' the "ZNULL" marker written by the vendor-number mode.
    ''' </summary>
    Private Sub m_CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdDelete.Click
        Dim dr As DataTable = InventoryDataSet.Inventory

        For Each row As DataRow In dr.Rows
            ' Rows already deleted are skipped, since their current values can no longer be read.
            If Not row.RowState = DataRowState.Deleted Then
                If Mid(row.Item("c_vendno"), 1, 6) = Trim(m_TextFind.Text) _
                Or Trim(row.Item("c_vendno")) = "ZNULL" Then
                    row.Delete()
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Deletes rows flagged discontinued, for example by the discontinue modes of
    ''' m_CmdUpdate_Click; rows with a null flag are kept.
    ''' </summary>
    Private Sub CmdDelGone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelGone.Click
        Dim dr As DataTable = InventoryDataSet.Inventory
        For Each row As DataRow In dr.Rows
            If Not row.RowState = DataRowState.Deleted Then
                If IsDBNull(row.Item("c_discontinued")) = False Then
                    If row.Item("c_discontinued") = True Then
                        row.Delete()
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' For "Moulding" rows whose catalog starts with "000", scans the trimmed description for width
    ''' digits and a following fraction, then writes a formatted width to c_mcwidth. The digit set
    ''' used in the tests has no "0".
    ''' </summary>
    Private Sub CmdBuildWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBuildWidth.Click
        Dim dr As DataTable = InventoryDataSet.Inventory

        Dim WorkDesc As String = ""
        Dim WorkDesc2 As String = ""
        Dim WorkDigits As String = ""
        Dim WorkSlash As String = ""
        Dim Length As Short = 0

        For Each row As DataRow In dr.Rows
            WorkDesc = ""
            WorkDigits = ""
            WorkSlash = ""
            If Not row.RowState = DataRowState.Deleted Then
                If Mid(row.Item("c_catalog"), 1, 3) = "000" And Trim(row.Item("c_class")) = "Moulding" Then
                    WorkDesc2 = Trim(row.Item("c_descrip"))
                    Length = Len(WorkDesc2)
                    For cntr As Short = 1 To Length
                        If f_IsThisCharPresent("123456789/", Mid(WorkDesc2, cntr, 1)) Then
                            If f_IsThisCharPresent("123456789", Mid(WorkDesc2, cntr, 1)) Then
                                WorkDigits = WorkDigits & Mid(WorkDesc2, cntr, 1)
                                ' When the description contains no "/", the scan stops after the
                                ' first matching digit.
                                If Not f_IsThisCharPresent(WorkDesc2, "/") Then
                                    Exit For
                                End If
                            End If
                            ' A fraction is collected as the slash plus up to two following
                            ' characters that pass the digit test; collection always ends the
                            ' scan.
                            If f_IsThisCharPresent("/", Mid(WorkDesc2, cntr, 1)) Then
                                WorkSlash = WorkSlash & Mid(WorkDesc2, cntr, 1)
                                If f_IsThisCharPresent("123456789", Mid(WorkDesc2, cntr + 1, 1)) Then
                                    WorkSlash = WorkSlash & Mid(WorkDesc2, cntr + 1, 1)
                                End If
                                If Not f_IsThisCharPresent("123456789", Mid(WorkDesc2, cntr + 2, 1)) Then
                                    Exit For
                                Else
                                    WorkSlash = WorkSlash & Mid(WorkDesc2, cntr + 2, 1)
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                    ' Digits come first and the slash part follows, for example "1" and "3/4" give
                    ' "13/4".
                    WorkDesc2 = Trim(WorkDigits) & Trim(WorkSlash)
                    WorkDesc2 = Trim(WorkDesc2)
                    Length = Len(WorkDesc2)
                    ' Default when no length rule below applies, including an empty result or a
                    ' lone "/".
                    WorkDesc = "ZNULL"
                    If Length > 0 Then
                        If Length = 1 And WorkDesc2 <> "/" Then
                            WorkDesc = WorkDesc2
                        End If
                        ' When the slash test passes on a four-character value, the first
                        ' character is read as the whole number: "13/4" becomes "1-3/4".
                        If Length = 4 And f_IsThisCharPresent(WorkDesc2, "/") Then
                            WorkDesc = Mid(WorkDesc2, 1, 1) & "-" & Mid(WorkDesc2, 2, 3)
                        End If
                        ' Runs after the previous rule and overrides it when the slash is second:
                        ' "1/16" is kept unchanged rather than becoming "1-/16".
                        If Length = 4 And Mid(WorkDesc2, 2, 1) = "/" Then
                            WorkDesc = Mid(WorkDesc2, 1, 4)
                        End If
                        If Length = 5 And f_IsThisCharPresent(WorkDesc2, "/") Then
                            WorkDesc = Mid(WorkDesc2, 1, 5)
                        End If
                        ' Three- and five-character values with a slash, such as "3/4" or "13/16",
                        ' are stored as they are.
                        If Length = 3 And f_IsThisCharPresent(WorkDesc2, "/") Then
                            WorkDesc = Mid(WorkDesc2, 1, 3)
                        End If
                    End If
                    row.Item("c_mcwidth") = WorkDesc
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Asks for a warehouse code, calls p_PassValuesC(9, …), then asks for confirmation. The
    ''' message fields are set before p_GetYesNo, and v_ans is read after it. Only the answer "No"
    ''' stops the TrdLoadTables("New") call.
    ''' </summary>
    Private Sub m_AddNewWarehouse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_AddNewWarehouse.Click

        Dim msg As String
        Dim Title, v_Response As String
        Dim MyValue
        v_Response = ""

        msg = "Please enter the New Warehouse Code:"
        Title = "Add New Warehouse"
        ' InputBox returns an empty string when cancelled, and this handler still goes on to the
        ' confirmation with that empty code.
        MyValue = InputBox(msg, Title, v_Response)


        Call p_PassValuesC(9, MyValue)

        v_Msg = "Create New Warehouse - " & MyValue & " Are you sure? Create new warehouse"
        v_MsgIcon = 2
        Call p_GetYesNo()
        If Not v_ans = "No" Then
            m_DataTablesUpd = "1234567890ABTL"
            Call TrdLoadTables("New")
        End If
    End Sub

End Class
