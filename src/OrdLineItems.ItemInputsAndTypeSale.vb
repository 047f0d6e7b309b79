Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each flag drives one group of inputs: OnOff the description and type sale, ChopOn the chop
    ''' sides, QtyOrdOn the quantity and pricing, CutMat the mat cuts. For example, the Leave
    ''' handler calls (False, True, False, False) for a Chop sale, so only the side boxes are
    ''' enabled and left1 gets focus.
    ''' </summary>
    Private Sub ItemInputOnOff(ByVal OnOff As Boolean, ByVal ChopOn As Boolean, ByVal QtyOrdOn As Boolean, ByVal CutMat As Boolean)
        vp_InputHasChg2 = False
        ' The description snapshot taken next is the baseline the Validated handler compares
        ' against. It is retaken on every call, including calls that disable the description.
        vp_CutMatsOn = CutMat

        'Clean Up Some Possible Whacky Data;
        vp_SaveDescrip = Trim(DetailC_descripTextBox.Text)

        'Deal With Window Mats That Are Not Cut/Imported etc**
        DetailC_descripTextBox.Enabled = OnOff
        ' The discount-on box starts from OnOff. A later block can only turn it on again.
        DetailC_typesaleComboBox.Enabled = OnOff
        DetailC_discountonCheckBox.Enabled = OnOff

        m_CutLeft1.Enabled = CutMat
        m_CutLeft2.Enabled = CutMat
        m_CutLeft3.Enabled = CutMat
        m_CutTop1.Enabled = CutMat
        m_CutTop2.Enabled = CutMat
        m_CutTop3.Enabled = CutMat
        m_CutRight1.Enabled = CutMat
        m_CutRight2.Enabled = CutMat
        m_CutRight3.Enabled = CutMat
        m_CutBot1.Enabled = CutMat
        m_CutBot2.Enabled = CutMat
        m_CutBot3.Enabled = CutMat

        ' The outside-cut box starts from ChopOn. The tests below can only turn it off.
        DetailC_left1TextBox.Enabled = ChopOn
        DetailC_left2TextBox.Enabled = ChopOn
        DetailC_left3TextBox.Enabled = ChopOn
        DetailC_right1TextBox.Enabled = ChopOn
        DetailC_right2TextBox.Enabled = ChopOn
        DetailC_right3TextBox.Enabled = ChopOn
        DetailC_outsidecutCheckBox.Enabled = ChopOn

        ' Square always disables outside cut. In chop mode it is also disabled when
        ' vp_LastUSuInches is empty, when the type sale differs from vp_LastTypeSale, or when
        ' CutMat is on as well.
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then DetailC_outsidecutCheckBox.Enabled = False
        If ChopOn And ValidationUtilities.f_IsStringEmpty(vp_LastUSuInches) Then DetailC_outsidecutCheckBox.Enabled = False
        If ChopOn And vp_LastTypeSale <> Trim(DetailC_typesaleComboBox.Text) Then DetailC_outsidecutCheckBox.Enabled = False
        If ChopOn And CutMat Then DetailC_outsidecutCheckBox.Enabled = False

        ' Cut-mat mode reuses the left and right side boxes. A call of (False, False, False, True)
        ' therefore enables them even though ChopOn is False, while the outside-cut box stays off.
        If CutMat Then
            DetailC_left1TextBox.Enabled = CutMat
            DetailC_left2TextBox.Enabled = CutMat
            DetailC_left3TextBox.Enabled = CutMat

            DetailC_right1TextBox.Enabled = CutMat
            DetailC_right2TextBox.Enabled = CutMat
            DetailC_right3TextBox.Enabled = CutMat
        End If

        DetailC_qtyordTextBox.Enabled = QtyOrdOn
        DetailC_discTextBox.Enabled = QtyOrdOn

        DetailC_funitpriceTextBox.Enabled = QtyOrdOn
        ' After QtyOrdOn enables the unit price, it is turned off again when character 36 of
        ' v_UsersOptions is "N", unless the class is Misc. It stays a tab stop only when it is
        ' enabled and the class is Misc.
        If GetChar(v_UsersOptions, 36) = "N" And Trim(DetailC_classTextBox.Text) <> "Misc" Then DetailC_funitpriceTextBox.Enabled = False
        If DetailC_funitpriceTextBox.Enabled And (Trim(DetailC_classTextBox.Text) = "Misc") Then
            DetailC_funitpriceTextBox.TabStop = True
        Else
            DetailC_funitpriceTextBox.TabStop = False
        End If

        DetailC_salestaxCheckBox.Enabled = QtyOrdOn
        DetailC_comt1TextBox.Enabled = QtyOrdOn
        DetailC_comt2TextBox.Enabled = QtyOrdOn
        DetailC_comt3TextBox.Enabled = QtyOrdOn
        CmdComt1Detail.Enabled = QtyOrdOn
        CmdComt2Detail.Enabled = QtyOrdOn
        CmdComt3Detail.Enabled = QtyOrdOn

        ' Sets the first focus target. When v_ClientLicenseID is "001248", non-Misc items go to
        ' the type-sale combo; otherwise the description gets focus. Any later Focus call below
        ' overrides this.
        If OnOff = True Then
            If v_ClientLicenseID = "001248" Then
                If Trim(DetailC_classTextBox.Text) = "Misc" Then
                    DetailC_descripTextBox.Focus()
                Else
                    DetailC_typesaleComboBox.Focus()
                End If
            Else
                DetailC_descripTextBox.Focus()
            End If
        End If

        If QtyOrdOn = True Then
            If OnOff = True Then
                If v_ClientLicenseID = "001248" Then
                    If Trim(DetailC_classTextBox.Text) <> "Misc" Then DetailC_discountonCheckBox.Enabled = True
                End If
            End If
        End If

        ' The last matching call decides focus, so quantity wins over chop, chop over cut mats,
        ' and any of them over the description or combo chosen above.
        If CutMat = True Then m_CutLeft1.Focus()
        If ChopOn = True Then DetailC_left1TextBox.Focus()
        If QtyOrdOn = True Then DetailC_qtyordTextBox.Focus()
        ' A call with every flag False leaves this False, and the type-sale Leave handler then
        ' skips all checks until inputs are switched on again.
        If OnOff = True Or ChopOn = True Or QtyOrdOn = True Or CutMat = True Then vp_InputHasChg2 = True

        ' Both links are disabled whatever the flags are.
        m_SubChargeLink.Enabled = False
        m_BackToTopLink.Enabled = False
    End Sub

    ''' <summary>
    ''' Switching on enables the Set button and all five unit boxes. It then disables every box
    ''' whose paired price field, once trimmed, reads exactly "0.00", so text such as "0" or a blank
    ''' leaves the box enabled.
    ''' </summary>
    Private Sub ItemSetAltOnOff(ByVal cOnOff As Boolean)
        CmdSetItem.Enabled = cOnOff
        CmdItemUnit1.Enabled = cOnOff
        CmdItemUnit2.Enabled = cOnOff
        CmdItemUnit3.Enabled = cOnOff
        CmdItemUnit4.Enabled = cOnOff
        CmdItemUnit5.Enabled = cOnOff

        If cOnOff = True Then
            m_SelAltPricingLabel.Text = "*** Select Alternate Pricing and Click Set ... To Continue... ***"
            If Trim(ItemC_altprice4TextBox.Text) = "0.00" Then CmdItemUnit5.Enabled = False
            If Trim(ItemC_altprice3TextBox.Text) = "0.00" Then CmdItemUnit4.Enabled = False
            If Trim(ItemC_altprice2TextBox.Text) = "0.00" Then CmdItemUnit3.Enabled = False
            If Trim(ItemC_altprice1TextBox.Text) = "0.00" Then CmdItemUnit2.Enabled = False
            ' When Unit1 has no price and was checked, the check moves to the first enabled unit
            ' after it, so a zero-priced choice does not stay selected.
            If Trim(ItemC_price4TextBox.Text) = "0.00" Then
                CmdItemUnit1.Enabled = False
                If CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Checked Then
                    If CmdItemUnit2.Enabled Then
                        CmdItemUnit2.CheckState = System.Windows.Forms.CheckState.Checked
                    ElseIf CmdItemUnit3.Enabled Then
                        CmdItemUnit3.CheckState = System.Windows.Forms.CheckState.Checked
                    ElseIf CmdItemUnit4.Enabled Then
                        CmdItemUnit4.CheckState = System.Windows.Forms.CheckState.Checked
                    ElseIf CmdItemUnit5.Enabled Then
                        CmdItemUnit5.CheckState = System.Windows.Forms.CheckState.Checked
                    End If
                    CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
            End If

            ' Focus goes to the checked box. If several are checked, the highest-numbered one wins
            ' because it is focused last.
            If CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Checked Then CmdItemUnit1.Focus()
            If CmdItemUnit2.CheckState = System.Windows.Forms.CheckState.Checked Then CmdItemUnit2.Focus()
            If CmdItemUnit3.CheckState = System.Windows.Forms.CheckState.Checked Then CmdItemUnit3.Focus()
            If CmdItemUnit4.CheckState = System.Windows.Forms.CheckState.Checked Then CmdItemUnit4.Focus()
            If CmdItemUnit5.CheckState = System.Windows.Forms.CheckState.Checked Then CmdItemUnit5.Focus()
        Else
            ' Switching off only clears the prompt; the checked states stay as they are.
            m_SelAltPricingLabel.Text = ""            '  Remove Reminds...
        End If
    End Sub

    ''' <summary>
    ''' Checks the chosen type sale against the item class, alt id and type. On failure it shows a
    ''' message and sends focus back to the combo. On success it resets chop data where needed,
    ''' reprices, and calls ItemInputOnOff to enable the matching group.
    ''' </summary>
    Private Sub Detail_TypeSaleCombo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailC_typesaleComboBox.Leave
        Dim vp_ErrMsg As Boolean

        'Clean Up Some Possible Whacky Data;
        If vp_InputHasChg2 = True Then
            vp_ErrMsg = False
            ' The message is built ahead of time but shown only if vp_ErrMsg ends up True.
            v_Msg = "This Type Sale is not available for this Item Class... " & Trim(DetailC_classTextBox.Text) & "  Select Another!"
            ' Chop, Length, Join, Box and Split Box need the Moulding class. Units rejects
            ' Moulding and alt id "4". Square rejects Moulding and needs alt id "4". Mat-Cut
            ' rejects Moulding and alt id "4", and needs type Mats. A type sale not listed here
            ' raises no error.
            Select Case Trim(DetailC_typesaleComboBox.Text)
                Case "Chop" : If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select Else vp_ErrMsg = True
                Case "Length" : If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select Else vp_ErrMsg = True
                Case "Join" : If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select Else vp_ErrMsg = True
                Case "Box" : If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select Else vp_ErrMsg = True
                Case "Split Box" : If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select Else vp_ErrMsg = True
                Case "Units"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then vp_ErrMsg = True
                    If DetailC_altidTextBox.Text = "4" Then vp_ErrMsg = True
                Case "Square"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then vp_ErrMsg = True
                    If DetailC_altidTextBox.Text = "4" Then Exit Select Else vp_ErrMsg = True
                Case "Mat-Cut"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then vp_ErrMsg = True
                    If DetailC_altidTextBox.Text = "4" Then vp_ErrMsg = True
                    If Trim(DetailC_typeTextBox.Text) <> "Mats" Then vp_ErrMsg = True

                    ' vp_CutMatsOn becomes True only when every Mat-Cut test passed. The combo is
                    ' set to index 5 in either case.
                    If vp_ErrMsg = False Then vp_CutMatsOn = True
                    DetailC_typesaleComboBox.SelectedIndex = 5
            End Select

            If vp_ErrMsg = True Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_typesaleComboBox.Focus()
                Exit Sub
            Else
                ' Length, Box, Split Box and Units have no chop sides, so footage, chop size and
                ' all six side values are reset. The gate flag reads False while these writes
                ' happen and True again afterwards.
                If Trim(DetailC_typesaleComboBox.Text) = "Length" Or Trim(DetailC_typesaleComboBox.Text) = "Box" Or Trim(DetailC_typesaleComboBox.Text) = "Split Box" Or Trim(DetailC_typesaleComboBox.Text) = "Units" Then
                    vp_InputHasChg2 = False
                    DetailC_footageTextBox.Text = "0.00"
                    DetailC_chopsizeTextBox.Text = ""
                    DetailC_left1TextBox.Text = "0" : DetailC_left2TextBox.Text = "0" : DetailC_left3TextBox.Text = "0"
                    DetailC_right1TextBox.Text = "0" : DetailC_right2TextBox.Text = "0" : DetailC_right3TextBox.Text = "0"
                    vp_InputHasChg2 = True
                End If
            End If

            ' Every sale type except Chop and Join is repriced through SetDiscountPrice. Chop and
            ' Join are repriced too when the frame type is "000".
            If (Trim(DetailC_typesaleComboBox.Text) <> "Chop" And Trim(DetailC_typesaleComboBox.Text) <> "Join") Or _
                Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                SetDiscountPrice()                     'Get Default Retail Selling Price For This Item;
            End If

            Dim vp_Window As Boolean
            ' Chop, Square and Join use the side inputs. A "Window=" mat size with left1 still "0"
            ' first gets SetSizeMatDef(False).
            If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Square" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
                vp_LastMatSize = Trim(vp_LastMatSize)
                If Mid(vp_LastMatSize, 1, 7) = "Window=" And DetailC_left1TextBox.Text = "0" Then
                    vp_Window = False
                    SetSizeMatDef(vp_Window)
                End If
                ItemInputOnOff(False, True, False, False)
            Else
                ' vp_CutMatsOn keeps its value from the last ItemInputOnOff call or Mat-Cut pass.
                ' For example, after a passing Mat-Cut it is True, and the cut-mat group is
                ' enabled instead of quantity.
                If vp_CutMatsOn = False Then

                    ' Units sales of Glass, Plexiglass or Foamboard take the window mat size
                    ' through SetSizeMatDef(True), again only while left1 is "0".
                    If Trim(DetailC_typesaleComboBox.Text) = "Units" AndAlso (Trim(DetailC_typeTextBox.Text) = "Glass" Or _
                       Trim(DetailC_typeTextBox.Text) = "Plexiglass" Or Trim(DetailC_typeTextBox.Text) = "Foamboard") Then

                        vp_LastMatSize = Trim(vp_LastMatSize)
                        If Mid(vp_LastMatSize, 1, 7) = "Window=" And DetailC_left1TextBox.Text = "0" Then
                            vp_Window = True
                            SetSizeMatDef(vp_Window)
                        End If
                    End If
                    ItemInputOnOff(False, False, True, False)
                Else
                    ItemInputOnOff(False, False, False, True)
                End If
            End If
            ' Reached only after a passing check. It undoes the DarkRed set when the combo is
            ' entered.
            m_TypeSaleLabel.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' For license ID "001248", the type-sale label turns DarkRed while the combo is entered. A
    ''' passing Leave turns it back to Black.
    ''' </summary>
    Private Sub DetailC_typesaleComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_typesaleComboBox.Enter
        Select Case v_ClientLicenseID
            Case "001248"
                m_TypeSaleLabel.ForeColor = System.Drawing.Color.DarkRed
        End Select
    End Sub

    ''' <summary>
    ''' An edited description is reverted to vp_SaveDescrip unless the license ID is "001328" or the
    ''' class is Misc. For example, a changed description on a Moulding item returns to the
    ''' snapshot.
    ''' </summary>
    Private Sub DetailC_descripTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_descripTextBox.Validated

        If Me.vp_SaveDescrip <> Trim(DetailC_descripTextBox.Text) Then
            If v_ClientLicenseID <> "001328" Then
                If Trim(DetailC_classTextBox.Text) <> "Misc" Then DetailC_descripTextBox.Text = vp_SaveDescrip
            End If
        End If

    End Sub

End Class
