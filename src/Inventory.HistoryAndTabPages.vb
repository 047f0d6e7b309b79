Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals the five monthly history columns (curt, last, prev, curtq, lastq) into the vp_ totals
    ''' and sets vp_MtlyAverage, which the AdjustTab branch of AnyTabPage_Enter displays. It must
    ''' run before that tab is entered, or the adjustment page shows a stale or zero average. Every
    ''' box is read with Decimal.TryParse, so a blank or non-numeric box counts as 0 instead of
    ''' raising an error.
    ''' </summary>
    Private Sub SetHistory()
        Main.f_GetStrDate(False)
        ' Today's date string is sliced by position. Characters 1-2 are the month by default. For
        ' Australia and the United Kingdom, characters 4-5 are used instead, because the day comes
        ' first there. Characters 7-10 are the year.
        Dim mCurtMonth As String = Mid(DeclareSystemVar.v_StrToDayDate, 1, 2)
        If DeclareSystemVar.v_cCountry = "Australia" Or DeclareSystemVar.v_cCountry = "United Kingdom" Then
            mCurtMonth = Mid(DeclareSystemVar.v_StrToDayDate, 4, 2)
        End If
        Dim mCurtYear As String = Mid(DeclareSystemVar.v_StrToDayDate, 7, 4)
        'Got to complete the History Fields for All
        vp_CurtTotal = 0.0
        vp_LastTotal = 0.0
        vp_PrevTotal = 0.0
        vp_CurtQTotal = 0.0
        vp_LastQTotal = 0.0
        vp_MtlyAverage = 0.0
        Dim mField As String = ""
        Dim mPlaces As Short = 0
        Dim mCurt_Box As Decimal = 0.0
        Dim mLast_Box As Decimal = 0.0
        Dim mPrev_Box As Decimal = 0.0
        Dim mCurtQ_Box As Decimal = 0.0
        Dim mLastQ_Box As Decimal = 0.0
        Dim mMnthsAve As Decimal = 0.0
        ' Picks the three months before the current one from the quantity columns; the current
        ' month is never included. For January there is no earlier month this year, so it wraps to
        ' last year's December, November and October (lastq12, lastq11, lastq10). February takes
        ' curtq01 plus lastq12 and lastq11, and so on.
        Select Case mCurtMonth
            Case ("01")
                ' mCurtQ_Box is reused only as a scratch value for each parse here; the loop below
                ' resets it before its own use.
                Decimal.TryParse(C_lastq12TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_lastq11TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_lastq10TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("02")
                Decimal.TryParse(C_curtq01TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_lastq12TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_lastq11TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("03")
                Decimal.TryParse(C_curtq02TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq01TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_lastq12TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("04")
                Decimal.TryParse(C_curtq03TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq02TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq01TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("05")
                Decimal.TryParse(C_curtq04TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq03TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq02TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("06")
                Decimal.TryParse(C_curtq05TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq04TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq03TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("07")
                Decimal.TryParse(C_curtq06TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq05TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq04TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("08")
                Decimal.TryParse(C_curtq07TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq06TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq05TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("09")
                Decimal.TryParse(C_curtq08TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq07TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq06TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("10")
                Decimal.TryParse(C_curtq09TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq08TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq07TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("11")
                Decimal.TryParse(C_curtq10TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq09TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq08TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
            Case ("12")
                Decimal.TryParse(C_curtq11TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq10TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
                Decimal.TryParse(C_curtq09TextBox.Text, mCurtQ_Box)
                mMnthsAve = mMnthsAve + mCurtQ_Box
        End Select
        ' Always divides by 3, even when some of the three boxes were blank and parsed as 0.
        ' Example: in May with curtq04=12, curtq03=9, curtq02=6 the sum is 27 and the average is
        ' 9. With curtq02 blank, the sum is 21 and the average is 7.
        vp_MtlyAverage = mMnthsAve / 3
        For i As Integer = 1 To 12
            ' Builds a two-digit month key by padding with zeros and keeping the last two
            ' characters. For i=7, "0007" has length 4 and Mid(…,3,2) gives "07". For i=12,
            ' "00012" has length 5 and Mid(…,4,2) gives "12".
            mField = "000" & CType(i, String)
            mPlaces = CType(Len(Trim(mField)), Short)
            mField = Mid(mField, mPlaces - 1, 2)
            ' Each pass starts from zero so the values parsed for one month never carry into the
            ' next month's sums.
            mCurt_Box = 0.0
            mLast_Box = 0.0
            mPrev_Box = 0.0
            mCurtQ_Box = 0.0
            mLastQ_Box = 0.0
            Select Case mField
                Case ("01")
                    Decimal.TryParse(C_curt01TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last01TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev01TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq01TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq01TextBox.Text, mLastQ_Box)
                Case ("02")
                    Decimal.TryParse(C_curt02TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last02TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev02TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq02TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq02TextBox.Text, mLastQ_Box)
                Case ("03")
                    Decimal.TryParse(C_curt03TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last03TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev03TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq03TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq03TextBox.Text, mLastQ_Box)
                Case ("04")
                    Decimal.TryParse(C_curt04TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last04TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev04TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq04TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq04TextBox.Text, mLastQ_Box)
                Case ("05")
                    Decimal.TryParse(C_curt05TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last05TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev05TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq05TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq05TextBox.Text, mLastQ_Box)
                Case ("06")
                    Decimal.TryParse(C_curt06TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last06TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev06TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq06TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq06TextBox.Text, mLastQ_Box)
                Case ("07")
                    Decimal.TryParse(C_curt07TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last07TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev07TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq07TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq07TextBox.Text, mLastQ_Box)
                Case ("08")
                    Decimal.TryParse(C_curt08TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last08TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev08TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq08TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq08TextBox.Text, mLastQ_Box)
                Case ("09")
                    Decimal.TryParse(C_curt09TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last09TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev09TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq09TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq09TextBox.Text, mLastQ_Box)
                Case ("10")
                    Decimal.TryParse(C_curt10TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last10TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev10TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq10TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq10TextBox.Text, mLastQ_Box)
                Case ("11")
                    Decimal.TryParse(C_curt11TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last11TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev11TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq11TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq11TextBox.Text, mLastQ_Box)
                Case ("12")
                    Decimal.TryParse(C_curt12TextBox.Text, mCurt_Box)
                    Decimal.TryParse(C_last12TextBox.Text, mLast_Box)
                    Decimal.TryParse(C_prev12TextBox.Text, mPrev_Box)
                    Decimal.TryParse(C_curtq12TextBox.Text, mCurtQ_Box)
                    Decimal.TryParse(C_lastq12TextBox.Text, mLastQ_Box)
            End Select
            ' Each column is summed across all twelve months regardless of the current date,
            ' unlike the three-month average above.
            vp_CurtTotal = vp_CurtTotal + mCurt_Box
            vp_LastTotal = vp_LastTotal + mLast_Box
            vp_PrevTotal = vp_PrevTotal + mPrev_Box
            vp_CurtQTotal = vp_CurtQTotal + mCurtQ_Box
            vp_LastQTotal = vp_LastQTotal + mLastQ_Box
        Next
        ' The "N" format gives grouped digits with two decimals in the current culture, so 1234.5
        ' displays as 1,234.50 in an English locale.
        vp_CurtTotalTextBox.Text = vp_CurtTotal.ToString("N")
        vp_LastTotalTextBox.Text = vp_LastTotal.ToString("N")
        vp_PrevTotalTextBox.Text = vp_PrevTotal.ToString("N")
        vp_CurtQTotalTextBox.Text = vp_CurtQTotal.ToString("N")
        vp_LastQTotalTextBox.Text = vp_LastQTotal.ToString("N")
    End Sub

    ''' <summary>
    ''' Shared Enter handler for the sub-tabs. It decides whether the user may stay on the tab. If
    ''' not, the Else branch at the end sends them back to MainTab. If the tab is allowed, it
    ''' prepares that tab's controls and data. Entry is allowed only while vp_InputHasChg is True
    ''' and vp_UpdTabItems is not True; the permission and kit-type checks below can still refuse
    ''' it.
    ''' </summary>
    Private Sub AnyTabPage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles HistoryTab.Enter, AdjustTab.Enter, PopUpsTab.Enter, AltVendorTab.Enter, DetailSalesTab.Enter, KitTab.Enter
        ' Skipped while tabs are being built, so loading the form does not trigger the permission
        ' checks, the data reloads or the redirect.
        If vp_IsTabLoading Then
            Exit Sub
        End If
        Dim aTabName As String = CType(sender, TabPage).Name
        vp_IsTabActive = vp_InputHasChg
        If vp_UpdTabItems = True Then
            vp_IsTabActive = False
        End If
        ' Any add or edit left open in the kit grid is cancelled on entering any tab. This keeps a
        ' half-entered kit row from being committed by a later navigation.
        If vp_KitInsideKit Then
            If vp_KitAddItem Or vp_KitEditKit Then
                BomKitBindingSource.CancelEdit()
                vp_KitAddItem = False
                vp_KitEditKit = False
                vp_KitInsideKit = False
            End If
        End If
        ' Cleared in every case; only the KitTab branch sets it True again, after the kit grid is
        ' loaded.
        vp_KitInsideKit = False
        If vp_IsTabActive Then
            If aTabName.StartsWith("PeriodSales") Then
            End If
            If aTabName.StartsWith("AdjustTab") Then
                ' The 26th character of the user option string is the adjustment permission flag,
                ' where "N" refuses the tab. GetChar is 1-based and throws if the string is
                ' shorter than 26 characters, so the option string must be at least that long.
                If CType(GetChar(DeclareSystemVar.v_UsersOptions, 26), String) = "N" Then
                    DeclareSystemVar.v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
                    DeclareSystemVar.v_MsgIcon = 3
                    ' Shows the message in v_Msg with icon code 3. Clearing vp_IsTabActive
                    ' afterwards routes control to the Else branch, which returns the user to
                    ' MainTab.
                    p_GetOkOnly()
                    vp_IsTabActive = False
                End If
            End If
            If aTabName.StartsWith("KitTab") Then
                vp_IsTabActive = False
                ' The kit tab opens only for items whose type is "Custom Kit" or "Finish-BOM". Any
                ' other type falls through to the redirect, even when edits are allowed.
                If Trim(C_typeComboBox.Text) = "Custom Kit" Or Trim(C_typeComboBox.Text) = "Finish-BOM" Then
                    vp_IsTabActive = True
                End If
            End If
        End If
        If vp_IsTabActive Then
            ' While a sub-tab is active, the main Cancel and Apply buttons are disabled.
            ' TabChanged and the Else branch below restore them, with Apply following
            ' vp_IsApplyOn.
            CmdCancelEdit.Enabled = False
            CmdApply.Enabled = False
            If aTabName.StartsWith("AdjustTab") Then
                If vp_FillAdjust Then
                End If
                vp_FillAdjust = False
                ' Keeps the on-hand quantity as it was before any adjustment so the old and new
                ' values can be compared on the adjustment page.
                m_AdjustOldOnHandTextBox.Text = C_onhandTextBox.Text
                m_AdjustNoteTextBox.Text = ""
                m_AdjustNoteTextBox.Enabled = False
                C_onhandTextBox.Enabled = True
                Dim mParts As String = C_itemnoTextBox.Text
                Dim mWarehouse As String = Mid(C_warehouseTextBox.Text, 1, 3)
                Dim mFilterConst As String = ""
                ' The first filter matches the item and the first three characters of the
                ' warehouse, with every user included. The row count taken while this filter is in
                ' place goes into vp_KeyIDCount, so it counts rows that the second filter then
                ' hides.
                mFilterConst = "(c_itemno LIKE '" & mParts.Replace("'", "''") & "' AND c_warehouse LIKE '" & mWarehouse.Replace("'", "''") & "')"
                AdjustBindingSource.Filter = mFilterConst
                AdjustBindingSource.MoveLast()
                vp_KeyIDCount = CType(AdjustBindingSource.Count(), Short)
                ' The second filter hides rows whose user is 'zze'. It then sorts newest posting
                ' date first, so the latest adjustments appear at the top.
                mFilterConst = "(c_itemno LIKE '" & mParts.Replace("'", "''") & "' AND c_warehouse LIKE '" & mWarehouse.Replace("'", "''") & "' AND c_userid NOT LIKE 'zze')"
                AdjustBindingSource.Filter = mFilterConst
                AdjustBindingSource.Sort = "c_postdte DESC"
                m_MtlyAverageTextBox.Text = vp_MtlyAverage.ToString("N")

                Dim tOnHand As Decimal = 0.0
                Decimal.TryParse(C_onhandTextBox.Text, tOnHand)
                Dim aAllocated As Decimal = 0.0
                Decimal.TryParse(C_alocTextBox.Text, aAllocated)

                ' Available stock is on-hand minus allocated. For example, 50 on hand with 12
                ' allocated shows 38. A blank box parses as 0, so 50 with a blank allocation shows
                ' 50.00.
                tOnHand = tOnHand - aAllocated
                m_AvailableTextBox2.Text = tOnHand.ToString("N")
                C_onhandTextBox.Enabled = True
                ' Once an adjustment change is pending, on-hand is locked so it cannot be edited
                ' again before that change is applied or cancelled.
                If vp_HasAdjustChg Then
                    C_onhandTextBox.Enabled = False
                End If

                ' The five quantity-break discounts and quantities can be entered only for the
                ' "Standard Unit" class. For other classes they are disabled and removed from the
                ' tab order so keyboard navigation skips them.
                If Trim(C_classComboBox.Text) <> "Standard Unit" Then
                    C_disc1TextBox.Enabled = False
                    C_disc2TextBox.Enabled = False
                    C_disc3TextBox.Enabled = False
                    C_disc4TextBox.Enabled = False
                    C_disc5TextBox.Enabled = False
                    C_qty1TextBox.Enabled = False
                    C_qty2TextBox.Enabled = False
                    C_qty3TextBox.Enabled = False
                    C_qty4TextBox.Enabled = False
                    C_qty5TextBox.Enabled = False
                    C_disc1TextBox.TabStop = False
                    C_disc2TextBox.TabStop = False
                    C_disc3TextBox.TabStop = False
                    C_disc4TextBox.TabStop = False
                    C_disc5TextBox.TabStop = False
                    C_qty1TextBox.TabStop = False
                    C_qty2TextBox.TabStop = False
                    C_qty3TextBox.TabStop = False
                    C_qty4TextBox.TabStop = False
                    C_qty5TextBox.TabStop = False
                Else
                    C_disc1TextBox.Enabled = True
                    C_disc2TextBox.Enabled = True
                    C_disc3TextBox.Enabled = True
                    C_disc4TextBox.Enabled = True
                    C_disc5TextBox.Enabled = True
                    C_qty1TextBox.Enabled = True
                    C_qty2TextBox.Enabled = True
                    C_qty3TextBox.Enabled = True
                    C_qty4TextBox.Enabled = True
                    C_qty5TextBox.Enabled = True
                    C_disc1TextBox.TabStop = True
                    C_disc2TextBox.TabStop = True
                    C_disc3TextBox.TabStop = True
                    C_disc4TextBox.TabStop = True
                    C_disc5TextBox.TabStop = True
                    C_qty1TextBox.TabStop = True
                    C_qty2TextBox.TabStop = True
                    C_qty3TextBox.TabStop = True
                    C_qty4TextBox.TabStop = True
                    C_qty5TextBox.TabStop = True
                End If
            End If
            If aTabName.StartsWith("PopUpsTab") Then
                ' The width, height, rabbet and ml size fields, along with their three command
                ' buttons, are enabled only for the "Moulding" class. TabStop follows Enabled so
                ' the tab order matches.
                If Trim(C_classComboBox.Text) = "Moulding" Then
                    C_mcwidthTextBox.Enabled = True
                    C_mcheightTextBox.Enabled = True
                    C_mcrabbetTextBox.Enabled = True
                    C_ml1TextBox.Enabled = True
                    C_ml2TextBox.Enabled = True
                    C_ml3TextBox.Enabled = True
                    C_mcwidthTextBox.TabStop = True
                    C_mcheightTextBox.TabStop = True
                    C_mcrabbetTextBox.TabStop = True
                    C_ml1TextBox.TabStop = True
                    C_ml2TextBox.TabStop = True
                    C_ml3TextBox.TabStop = True
                    ComtCmdWidth.Enabled = True
                    ComtCmdHeight.Enabled = True
                    ComtCmdRabbet.Enabled = True
                Else
                    C_mcwidthTextBox.Enabled = False
                    C_mcheightTextBox.Enabled = False
                    C_mcrabbetTextBox.Enabled = False
                    C_ml1TextBox.Enabled = False
                    C_ml2TextBox.Enabled = False
                    C_ml3TextBox.Enabled = False
                    C_mcwidthTextBox.TabStop = False
                    C_mcheightTextBox.TabStop = False
                    C_mcrabbetTextBox.TabStop = False
                    C_ml1TextBox.TabStop = False
                    C_ml2TextBox.TabStop = False
                    C_ml3TextBox.TabStop = False
                    ComtCmdWidth.Enabled = False
                    ComtCmdHeight.Enabled = False
                    ComtCmdRabbet.Enabled = False
                End If
            End If
            If aTabName.StartsWith("AltVendor") Then
                ' Copies the item's default cost, vendor part number and vendor number onto the
                ' alternate-vendor page so they can be seen beside the alternate vendors.
                m_DefaultCost.Text = C_costTextBox.Text
                m_DefaultVPN.Text = C_vpartnoTextBox.Text
                m_DefultVendno.Text = C_vendnoTextBox.Text
            End If


            If aTabName.StartsWith("DetailSalesTab") Then
                Dim ReloadDetail As Boolean = False
                Dim mParts As String = C_itemnoTextBox.Text
                ' The detail sales grid is reloaded only when it is empty or its current row
                ' belongs to a different item or warehouse. Cell 11 holds the item number and cell
                ' 9 the warehouse. Re-entering the tab for the same item keeps the loaded rows and
                ' avoids a reload.
                If DetailsDataGridView.RowCount = 0 Then
                    ReloadDetail = True
                Else
                    If Not (DetailsDataGridView.CurrentRow.Cells(11).Value = mParts) Then
                        ReloadDetail = True
                    End If
                    ' This compares the whole warehouse text, whereas the adjustment filter above
                    ' uses only its first three characters.
                    If Not (DetailsDataGridView.CurrentRow.Cells(9).Value = C_warehouseTextBox.Text) Then
                        ReloadDetail = True
                    End If
                End If
                If ReloadDetail Then
                    ' Loads the sales sub-tables for the item with mode "D". The kit sales table
                    ' is then merged into Details so kit and ordinary sales rows appear together
                    ' in one grid.
                    TrdLoadSubTables(mParts, "D")
                    p_ProGressBar(True, "Building Detail Sales Data...", 1)
                    Dim orderTable3 As System.Data.DataTable = OrdersDataSet.DetailKit
                    OrdersDataSet.Details.Merge(orderTable3)
                    p_ProGressBar(False, "Finalizing Load........", 0)
                    v_WorkProGressBar.Hide()
                    ' The item filter box is cleared before SalesSetFilter runs, so the newly
                    ' loaded rows are shown unfiltered.
                    SalesItemNoFilter.Text = ""
                    SalesSetFilter()
                    DetailsBindingSource.Sort = "c_invno"
                End If
            End If

            If aTabName.StartsWith("KitTab") Then

                CmdCancelEdit.Enabled = False
                CmdApply.Enabled = False


                Dim ReloadKit As Boolean = False
                Dim mParts As String = C_itemnoTextBox.Text
                ' The kit grid is reloaded when it is empty or its current row (cell 8) belongs to
                ' another item.
                If BomKitDataGridView.RowCount = 0 Then
                    ReloadKit = True
                ElseIf Not (BomKitDataGridView.CurrentRow.Cells(8).Value = mParts) Then
                    ReloadKit = True
                End If
                If ReloadKit Then
                    ' Shows this item's kit lines, excluding rows whose c_sortlock is True, in key
                    ' order. TotalKit runs after the filter so it works on the rows of this item.
                    Dim mFilterConst As String = "(c_itemkey LIKE '" & mParts & "' AND c_sortlock = False)"
                    BomKitBindingSource.Filter = mFilterConst
                    BomKitBindingSource.Sort = "c_keyid"
                    TotalKit()
                    vp_KeyIDCount2 = 0
                    ' Moves to the last row in c_keyid order so the key text box holds the highest
                    ' key. Its last four characters are parsed into vp_KeyIDCount2. For example,
                    ' "AB0012" has length 6, so Mid(…,3,4) gives "0012" and the value is 12. A key
                    ' shorter than four characters gives a start position below 1, which Mid
                    ' rejects. Text that does not parse leaves vp_KeyIDCount2 at 0.
                    BomKitBindingSource.MoveLast()
                    Dim patLen2 As Short
                    Dim vk_KeyID As Short
                    patLen2 = CType(Len(Trim(DetailC_keyidTextBox.Text)), Short)
                    If patLen2 > 0 Then
                        Short.TryParse(Mid(DetailC_keyidTextBox.Text, patLen2 - 3, 4), vk_KeyID)
                        vp_KeyIDCount2 = vk_KeyID
                    End If
                    ' Returns to the first row so the user starts at the top of the kit list.
                    BomKitBindingSource.MoveFirst()
                End If
                m_KitHeader.Text = "Setup " & Trim(C_typeComboBox.Text)
                ' The fourth argument to ItemCmdsOnOff is True only when an existing key above 0
                ' was found.
                If vp_KeyIDCount2 > 0 Then
                    ItemCmdsOnOff(True, False, False, True)
                Else
                    ItemCmdsOnOff(True, False, False, False)
                End If
                ItemInputOnOff(False, False, False)
                vp_KitAddItem = False
                ' Marks that the user is inside the kit tab. The next tab entry, or a switch back
                ' to index 0, then cancels any kit add or edit that is still open.
                vp_KitInsideKit = True
                vp_KitEditKit = False
                m_KitFilterID.Text = ""
                SetFilterItem()
            End If
        Else
            ' A refused tab sends the user back to MainTab and restores the main buttons. Because
            ' vp_IsTabActive is already False here, the SelectedIndexChanged this raises finds
            ' nothing to do in TabChanged.
            TabControl1.SelectedTab = MainTab
            CmdCancelEdit.Enabled = True
            CmdApply.Enabled = vp_IsApplyOn
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' KitTab is not in this handler's list, so leaving the kit tab goes through TabChanged and the
    ''' next Enter instead.
    ''' </summary>
    Private Sub AnyTabPage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HistoryTab.Leave, AdjustTab.Leave, PopUpsTab.Leave, AltVendorTab.Leave, DetailSalesTab.Leave
        If vp_IsTabLoading Then
            Exit Sub
        End If
        If vp_IsTabActive Then
            Dim aTabName As String = CType(sender, TabPage).Name
            If aTabName.StartsWith("Adjust") Then
                ' Only the message text is assigned here; this handler does not display it or stop
                ' the user leaving the tab.
                DeclareSystemVar.v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the selection returns to index 0 while a sub-tab is active, this cancels any kit add or
    ''' edit still open and clears the kit flags. It also re-enables Cancel, and Apply as set by
    ''' vp_IsApplyOn. It does not clear vp_IsTabActive; the next AnyTabPage_Enter sets it again.
    ''' </summary>
    Private Sub TabChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If vp_IsTabLoading Then
            Exit Sub
        End If
        If vp_IsTabActive Then
            ' The index is converted to a string and compared with "0", so only the first tab page
            ' matches.
            If CType(TabControl1.SelectedIndex, String) = "0" Then
                If vp_KitInsideKit = True Then
                    If vp_KitAddItem Or vp_KitEditKit Then
                        BomKitBindingSource.CancelEdit()
                        vp_KitAddItem = False
                        vp_KitEditKit = False
                        vp_KitInsideKit = False
                    End If
                End If
                vp_KitInsideKit = False
                CmdCancelEdit.Enabled = True
                CmdApply.Enabled = vp_IsApplyOn
            End If
        End If
    End Sub

End Class
