Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order: a dialog for each order on the delete list, release of their
    ''' on-order quantities, row deletion, inventory updates for each order on the print list, and
    ''' then journal posting.
    ''' </summary>
    Private Sub SubUpdateInvt()
        Dim TableToSearch As DataTable = InventoryDataSet.Details

        Dim v_invno As String = ""

        ' Slots 0-49 are the delete list filled by f_SetUpDelete, and each entry is a whole
        ' invoice number.
        For multiValue As Integer = 0 To 49
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(multiValue)) = False Then
                v_invno = vp_DeletedCodes(multiValue)
                ' The SetShipTo dialog is shown modally, and Using disposes it before that order's
                ' detail rows are marked.
                Using v_SetShipTo As New SetShipTo
                    v_SetShipTo.ReceiveVars(v_invno, False, "P")
                    v_SetShipTo.TopLevel = True
                    v_SetShipTo.ShowDialog()
                End Using
                ' The c_invno and c_statcode members are reached by late binding on the typed
                ' detail row, and every line of the order gets status "D".
                For Each t As Object In TableToSearch.Rows
                    If t.c_invno = v_invno Then
                        t.c_statcode = "D"
                    End If
                Next
            End If
        Next

        Dim v_keyid As String = ""
        Dim v_thisAlocs As Decimal = 0
        Dim v_lastAlocs As Decimal = 0
        Dim v_totAlocs As Decimal = 0

        Dim v_statcode As String = ""
        Dim v_typeorder As String = ""

        For Each r As DataRow In TableToSearch.Rows
            ' Only deleted lines with a positive c_aloc2 are handled, because c_aloc2 holds the
            ' quantity last added to the item's on-order total. Misc and "W" lines are skipped, as
            ' in the posting loop below.
            If ((r("c_statcode") = "D") And (Trim(r("c_class")) <> "Misc") And (r("c_typeorder") <> "W") And (ValidationUtilities.f_IsGreaterThanZeroDec(r("c_aloc2")))) Then
                v_keyid = r("c_invtkeyid")
                Decimal.TryParse(r("c_aloc"), v_thisAlocs)
                Decimal.TryParse(r("c_aloc2"), v_lastAlocs)
                ' When Find fails, the position does not land on v_keyid, so the key-id check
                ' below stops a wrong item from being changed.
                InventoryBindingSource.Position() = InventoryBindingSource.Find("c_keyid", v_keyid)
                If ItemC_keyidTextBox.Text = v_keyid Then
                    Decimal.TryParse(ItemC_onorderTextBox.Text, v_totAlocs)
                    ' The released quantity is clamped at zero: with 10 on order and c_aloc2 of 4
                    ' the result is 6, and with c_aloc2 of 12 it is 0.
                    v_totAlocs = v_totAlocs - v_lastAlocs
                    If v_totAlocs < 0 Then v_totAlocs = 0
                    ItemC_onorderTextBox.Text = v_totAlocs.ToString("N2")
                    InventoryBindingSource.EndEdit()
                End If
            End If
        Next

        ' Delete on a newly added row removes it from Rows, which would break the For Each, so
        ' each pass deletes one "D" row and starts the scan over. The loop ends after a pass that
        ' finds none.
        Dim v_Cont1 As Boolean = True
        Do While v_Cont1 = True
            v_Cont1 = False
            For Each t As DataRow In TableToSearch.Rows
                v_Cont1 = False
                If t.RowState <> DataRowState.Deleted Then
                    If t("c_statcode") = "D" Then
                        t.Delete()
                        v_Cont1 = True
                        Exit For
                    End If
                End If
            Next
        Loop

        Dim v_CodeFound As Boolean = False
        Dim v_OnHand As Decimal = 0
        Dim v_LastUsed As Decimal = 0
        Dim v_NoChange As Boolean = False
        Dim v_warehouse As String = ""

        Dim v_CostItem As String = ""
        Dim v_NewCost As Decimal = 0

        Dim v_thisEOQ As String = ""
        Dim v_NewNonStock As Boolean = False
        Dim v_NewPtLock As Boolean = False
        Dim v_thisVpart As String = ""

        Dim v_thisReOrder As Decimal = 0

        Dim v_thisReorderC As String = ""
        Dim v_dtelstpoC As Date = Date.Now
        Dim v_dteporeqdC As Date = Date.Now

        Dim v_GLcompcode As String = ""
        Dim v_GLcompName As String = ""

        Dim v_GLtotCost As String = ""
        Dim v_GLinvno As String = ""

        Dim v_lastprice As Decimal = 0
        Dim v_totcost As Decimal = 0

        ' Slots 50-99 are the print list, whose entries begin with the invoice number, so the
        ' first eight characters are taken as the key.
        For multiValue As Integer = 50 To 99
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(multiValue)) = False Then
                v_invno = Mid(vp_DeletedCodes(multiValue), 1, 8)
                v_CodeFound = True
                MasterBindingSource.Position() = MasterBindingSource.Find("c_invno", v_invno)
                ' If the master record is not found, v_CodeFound stays False and the whole order
                ' is skipped, including its journal entry.
                If C_invnoTextBox.Text <> v_invno Then
                    v_CodeFound = False
                Else
                    ' DeclareSystemVar.v_StrToDayDate is read right after this call with the ship
                    ' date, so the call must come first.
                    Main.f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                    v_GLcompName = DeclareSystemVar.v_StrToDayDate
                    v_GLcompcode = C_custnoTextBox.Text + ", " + "PO TRANSFER " + Trim(C_companyTextBox.Text)

                    v_GLinvno = C_invnoTextBox.Text

                    vp_DefVendNo = Trim(C_custnoTextBox.Text)
                    ' A blank vendor number is replaced with a fixed code, so vp_DefVendNo is
                    ' never blank after this point.
                    If Trim(vp_DefVendNo) = "" Then vp_DefVendNo = "ZZZXZX"
                End If

                vp_GLtotalCost = 0
                If v_CodeFound Then
                    For Each r As DataRow In TableToSearch.Rows
                        v_CodeFound = True
                        If r.RowState <> DataRowState.Deleted Then
                            ' Lines already marked "D" are removed above, so only live lines of
                            ' this order are posted here.
                            If ((r("c_statcode") <> "D") And (r("c_invno") = v_invno)) Then
                                v_warehouse = r("c_warehouse")
                                v_keyid = r("c_invtkeyid")
                                Decimal.TryParse(r("c_aloc"), v_thisAlocs)
                                ' The previous posting is read before c_aloc2 is reset below, so
                                ' v_lastAlocs holds the last posted quantity and v_thisAlocs holds
                                ' the current one.
                                Decimal.TryParse(r("c_aloc2"), v_lastAlocs)
                                Decimal.TryParse(r("c_usage"), v_LastUsed)
                                Decimal.TryParse(r("c_cost"), v_NewCost)
                                Decimal.TryParse(r("c_totsale"), v_totcost)
                                Decimal.TryParse(r("c_aprice4"), v_lastprice)
                                v_dtelstpoC = r("c_dteship")
                                v_dteporeqdC = r("c_dterequire")
                                r("c_aloc2") = "0.00"
                                r("c_ship") = False
                                r("c_done") = False 'this is a flag showing that QTY orders are shipped automatically, so they can't be modified on the labels module
                                'must update this to true on Serial #, BackOrders or labels module after the item label was selected to be printed or shipped
                                r("c_done2") = False
                                v_thisReorderC = r("c_aloc3")
                                Decimal.TryParse(r("c_aprice1"), v_thisReOrder)
                                ' The EOQ text comes from c_aprice1 rounded to a whole number, for
                                ' example 12.6 becomes "13".
                                v_thisEOQ = v_thisReOrder.ToString("N0")
                                v_NewPtLock = False
                                If r("c_salestax") = True Then v_NewPtLock = True
                                v_NewNonStock = False
                                If r("c_discounton") = True Then v_NewNonStock = True
                                v_thisVpart = r("c_itemkey")
                                ' v_statcode holds the row's c_typeorder and v_typeorder holds its
                                ' c_statcode, and every test below uses them as assigned here.
                                v_statcode = r("c_typeorder")
                                v_typeorder = r("c_statcode")
                                v_CostItem = r("c_class")
                                Dim v_category2 As String = r("c_type")
                                ' Copying c_aloc into c_aloc2 records what is now posted, so the
                                ' next save applies only the difference. "W" lines keep 0.
                                If v_statcode <> "W" Then
                                    r("c_aloc2") = r("c_aloc")
                                End If
                                If v_statcode = "W" Then v_CodeFound = False
                                If Trim(v_CostItem) = "Misc" Then v_CodeFound = False
                                If v_CodeFound Then
                                    InventoryBindingSource.Position() = InventoryBindingSource.Find("c_keyid", v_keyid)
                                    If ItemC_keyidTextBox.Text <> v_keyid Then
                                        v_CodeFound = False
                                    End If
                                End If
                                If v_CodeFound Then
                                    Decimal.TryParse(ItemC_onorderTextBox.Text, v_totAlocs)
                                    Decimal.TryParse(ItemC_onhandTextBox.Text, v_OnHand)
                                    v_NoChange = False
                                    If v_statcode = "P" And v_typeorder = "P" Then
                                        ' On a line from the item's own warehouse, usage is added
                                        ' to on-hand and the last posted quantity leaves on-order.
                                        ' The line is then flagged as shipped and done.
                                        If v_warehouse = ItemC_warehouseTextBox.Text Then
                                            v_OnHand = v_OnHand + v_LastUsed
                                            v_totAlocs = v_totAlocs - v_lastAlocs
                                            ItemC_costshpTextBox.Text = v_lastprice.ToString("N4")
                                            ItemC_dtelstpoTextBox.Text = v_dtelstpoC
                                            r("c_ship") = True
                                            r("c_done") = True
                                            r("c_done2") = True
                                        Else
                                            ' Only the change is applied. With 20 on order, a
                                            ' previous 5 and a current 8, the result is 20 - 5 + 8
                                            ' = 23.
                                            If v_thisAlocs <> v_lastAlocs Then
                                                v_totAlocs = v_totAlocs - v_lastAlocs + v_thisAlocs
                                            End If
                                            ' Lines from another warehouse add their c_totsale to
                                            ' the transfer total that is posted below.
                                            vp_GLtotalCost = vp_GLtotalCost + v_totcost
                                        End If

                                        ItemC_costTextBox.Text = v_NewCost.ToString("N4")
                                        v_NoChange = True
                                    End If
                                    ' This case handles order types matched against "OB" by
                                    ' Main.f_IsThisCharPresent. Only status "O" applies the
                                    ' quantity change and sets the ETA date, but a negative total
                                    ' is clamped for any status.
                                    If Main.f_IsThisCharPresent("OB", v_statcode) Then
                                        If v_typeorder = "O" Then
                                            v_totAlocs = v_totAlocs - v_lastAlocs + v_thisAlocs
                                            ItemC_dtepoetaTextBox.Text = v_dteporeqdC
                                            v_NoChange = True
                                        End If
                                        If v_totAlocs < 0 Then
                                            v_totAlocs = 0
                                            v_NoChange = True
                                        End If
                                    End If
                                    ' A True v_NoChange means the item fields were changed and are
                                    ' committed. Otherwise the pending item edit is cancelled.
                                    If v_NoChange Then
                                        ItemC_onhandTextBox.Text = v_OnHand.ToString("N2")
                                        ItemC_onorderTextBox.Text = v_totAlocs.ToString("N2")
                                        ItemC_reorderTextBox.Text = v_thisReorderC
                                        If DeclareSystemVar.v_ClientLicenseID = "001248" Then
                                            If Not ((Mid(vp_DefVendNo, 1, 6) = "000100") Or (Mid(vp_DefVendNo, 1, 6) = "000497") Or (Mid(vp_DefVendNo, 1, 6) = "000854") Or (Mid(vp_DefVendNo, 1, 6) = "000498")) Then
                                                ItemC_vpartnoTextBox.Text = v_thisVpart
                                            End If
                                        Else
                                            ItemC_vpartnoTextBox.Text = v_thisVpart
                                        End If
                                        ItemC_eoqTextBox.Text = v_thisEOQ
                                        ' The check boxes take the line flags as mapped here:
                                        ' point lock from c_discounton and non-stock from
                                        ' c_salestax.
                                        ItemC_pointlockCheckBox.CheckState = CheckState.Unchecked
                                        If v_NewNonStock Then ItemC_pointlockCheckBox.CheckState = CheckState.Checked
                                        ItemC_nonstockCheckBox.CheckState = CheckState.Unchecked
                                        If v_NewPtLock Then ItemC_nonstockCheckBox.CheckState = CheckState.Checked
                                        InventoryBindingSource.EndEdit()
                                    Else
                                        InventoryBindingSource.CancelEdit()
                                    End If
                                    ' The master record is only read for this order, so any
                                    ' pending edit on it is cancelled after each line.
                                    MasterBindingSource.CancelEdit()
                                End If
                            End If
                        End If
                    Next
                    ' Posting needs both a positive transfer total for this order and "Y" in the
                    ' third character of v_cAllowJournalPost.
                    If vp_GLtotalCost > 0 Then
                        If Mid(DeclareSystemVar.v_cAllowJournalPost, 3, 1) = "Y" Then
                            v_GLtotCost = vp_GLtotalCost.ToString("N2")
                            ' Two entries go out with the same amount, invoice and descriptions
                            ' and differ only in their code arguments. The first carries "D" and
                            ' the second "C".
                            Main.f_SetJournalEntry("M", vp_GLprogCode, "A", "7", v_GLinvno, v_GLtotCost, v_GLcompName, v_GLcompcode, "D")
                            Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "6", v_GLinvno, v_GLtotCost, v_GLcompName, v_GLcompcode, "C")
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' "Empty" clears only the delete slots 0-49. "AddCode" stores the current invoice number in
    ''' the first free slot. Duplicates are not checked, and when all 50 slots are full the code is
    ''' silently dropped.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String)
        Dim v_SetUpID As String = v_SetID
        If v_SetUpID = "Empty" Then
            For x As Integer = 0 To 49
                vp_DeletedCodes(x) = ""
            Next
            Exit Sub
        End If

        If v_SetUpID = "AddCode" Then
            For v_SearchIndex As Integer = 0 To 49
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_SearchIndex)) Then
                    vp_DeletedCodes(v_SearchIndex) = C_invnoTextBox.Text
                    Exit Sub
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' This keeps one print-list entry per invoice in slots 50-99, made of the trimmed invoice
    ''' number, a print marker, the order type and an optional add-on.
    ''' </summary>
    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_Print As Boolean)
        Dim v_SetUpID As String = v_SetID
        If v_SetUpID = "Empty" Then
            For x As Integer = 50 To 99
                vp_DeletedCodes(x) = ""
            Next
            Exit Sub
        End If

        If v_SetUpID = "AddCode" Then
            ' Both markers are three characters long, so the order type always starts at the same
            ' offset. For invoice "P0001234" printed with type "P", the entry is "P0001234YesP".
            Dim v_Print1 As String = "-No"
            If v_Print Then v_Print1 = "Yes"
            Dim v_Print2 As String = ""
            If vp_AddOn = True Then v_Print2 = Trim(C_addonTextBox.Text)
            Dim v_CodeFound As Boolean = True

            For v_SearchIndex As Integer = 50 To 99
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_SearchIndex)) = False Then
                    ' The match compares the first eight characters with the untrimmed invoice
                    ' text, so it assumes eight-character invoice numbers.
                    If Mid(vp_DeletedCodes(v_SearchIndex), 1, 8) = C_invnoTextBox.Text Then
                        ' An existing entry is rewritten only when printing. A non-printing call
                        ' leaves it unchanged but still counts it as found, so no duplicate is
                        ' added.
                        If v_Print Then vp_DeletedCodes(v_SearchIndex) = Trim(C_invnoTextBox.Text) + v_Print1 + C_typeorderTextBox.Text + v_Print2
                        v_CodeFound = False
                        Exit For
                    End If
                End If
            Next

            ' If the invoice is not already listed, the first free slot gets the new entry. When
            ' the list is full, nothing is stored.
            If v_CodeFound Then
                For v_SearchIndex As Integer = 50 To 99
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_SearchIndex)) Then
                        vp_DeletedCodes(v_SearchIndex) = Trim(C_invnoTextBox.Text) + v_Print1 + C_typeorderTextBox.Text + v_Print2
                        Exit For
                    End If
                Next
            End If
        End If

        ' This reset runs after "AddCode" and after any unrecognised ID, but the "Empty" branch
        ' exits before reaching it.
        vp_AddOn = False
    End Sub

    ''' <summary>
    ''' This handles slots 100-249 the same way, storing only the trimmed invoice number and never
    ''' adding the same invoice twice.
    ''' </summary>
    Private Sub f_SetUpBackOrd(ByVal v_SetID As String)
        Dim v_SetUpID As String = v_SetID
        If v_SetUpID = "Empty" Then
            For x As Integer = 100 To 249
                vp_DeletedCodes(x) = ""
            Next
            Exit Sub
        End If

        If v_SetUpID = "AddCode" Then
            Dim v_CodeFound As Boolean = True
            For v_SearchIndex As Integer = 100 To 249
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_SearchIndex)) = False Then
                    If Mid(vp_DeletedCodes(v_SearchIndex), 1, 8) = C_invnoTextBox.Text Then
                        v_CodeFound = False
                        Exit For
                    End If
                End If
            Next

            If v_CodeFound Then
                For v_SearchIndex As Integer = 100 To 249
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_SearchIndex)) Then
                        vp_DeletedCodes(v_SearchIndex) = Trim(C_invnoTextBox.Text)
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The argument is trimmed and matched case-sensitively. "Empty" resets the journal through
    ''' Main.f_SetJournalEntry, "Journal" continues to SubUpdPayables, and any other value does
    ''' nothing.
    ''' </summary>
    Private Sub PostInvHistory(ByRef v_DoWhat As String)
        Dim v_TypePost As String = Trim(v_DoWhat)

        Select Case v_TypePost
            Case "Empty"
                Main.f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
                Exit Sub
            Case "Journal"
            ' The empty "Journal" case is what lets that value fall out of the Select and reach
            ' SubUpdPayables.
            Case Else
                Exit Sub
        End Select

        SubUpdPayables()

    End Sub

End Class
