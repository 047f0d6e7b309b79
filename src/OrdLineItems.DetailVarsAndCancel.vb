Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DoWhat False copies the alternate-unit code into the unit checkboxes, and True copies the
    ''' checkboxes back into the code. Every call also recomputes availability and, in "A" mode, the
    ''' default sale type.
    ''' </summary>
    Private Sub SetUpDetailVars(ByVal DoWhat As Boolean)

        Dim DVal As Decimal = 0
        Dim nVal As Decimal = 0
        Dim aVal As Decimal = 0
        Dim a_2Val As Decimal = 0

        ' TryParse sets its output to 0 on failure, so a blank or non-numeric box counts as zero
        ' stock rather than raising an error.
        Decimal.TryParse(ItemC_onhandTextBox.Text, nVal)
        Decimal.TryParse(ItemC_alocTextBox.Text, aVal)
        Decimal.TryParse(DetailC_aloc2TextBox.Text, a_2Val)


        ' Each field that f_IsEnull flags is overwritten with DBNull.Value's string form, so later
        ' code gets a uniform value in place of whatever the box held.
        If ValidationUtilities.f_IsEnull(ItemC_mcwidthTextBox.Text) Then
            ItemC_mcwidthTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_mcheightTextBox.Text) Then
            ItemC_mcheightTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_mcrabbetTextBox.Text) Then
            ItemC_mcrabbetTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_vendnoTextBox.Text) Then
            ItemC_vendnoTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_catalogTextBox.Text) Then
            ItemC_catalogTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_typeTextBox.Text) Then
            ItemC_typeTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_locationTextBox.Text) Then
            ItemC_locationTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_popcodeTextBox.Text) Then
            ItemC_popcodeTextBox.Text = System.DBNull.Value.ToString
        End If

        ' The line's own re-allocation is added back to stock. For example, on hand 10, allocated
        ' 4 and re-allocated 3 give 10 + 3 - 4 = 9.
        DVal = nVal + a_2Val - aVal


        ' Order type "R" ignores the re-allocation, so the same numbers give 10 - 4 = 6.
        If DetailC_typeorderTextBox.Text = "R" Then
            DVal = nVal - aVal
        End If

        ' "N2" formats by the current culture with two decimals and group separators; 1234.5 shows
        ' as "1,234.50" under en-US.
        m_AvailableTextBox.Text = DVal.ToString("N2")
        m_Available2TextBox.Text = DVal.ToString("N2")

        ' All boxes are reset first, so exactly one ends up checked. Codes "1" to "4" select units
        ' 2 to 5, and any other code, including "0", "5" or blank, leaves unit 1 checked.
        If DoWhat = False Then
            CmdItemUnit1.CheckState = CheckState.Checked
            CmdItemUnit2.CheckState = CheckState.Unchecked
            CmdItemUnit3.CheckState = CheckState.Unchecked
            CmdItemUnit4.CheckState = CheckState.Unchecked
            CmdItemUnit5.CheckState = CheckState.Unchecked
            If DetailC_altidTextBox.Text = "1" Then
                CmdItemUnit2.CheckState = CheckState.Checked
                CmdItemUnit1.CheckState = CheckState.Unchecked
            End If
            If DetailC_altidTextBox.Text = "2" Then
                CmdItemUnit3.CheckState = CheckState.Checked
                CmdItemUnit1.CheckState = CheckState.Unchecked
            End If
            If DetailC_altidTextBox.Text = "3" Then
                CmdItemUnit4.CheckState = CheckState.Checked
                CmdItemUnit1.CheckState = CheckState.Unchecked
            End If
            If DetailC_altidTextBox.Text = "4" Then
                CmdItemUnit5.CheckState = CheckState.Checked
                CmdItemUnit1.CheckState = CheckState.Unchecked
            End If
        End If

        ' The default is index 5. Moulding uses index 0, or index 1 when the 14th character of
        ' v_UserDefaults is "N". A Standard Unit with code "5" uses index 6. The combo therefore
        ' needs at least seven items, or setting SelectedIndex throws.
        If vp_DoWhat = "A" Then
            DetailC_typesaleComboBox.SelectedIndex = 5
            If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                DetailC_typesaleComboBox.SelectedIndex = 0
                If Mid(v_UserDefaults, 14, 1) = "N" Then
                    DetailC_typesaleComboBox.SelectedIndex = 1
                End If
            End If

            If Trim(DetailC_classTextBox.Text) = "Standard Unit" Then
                If DetailC_altidTextBox.Text = "5" Then
                    DetailC_typesaleComboBox.SelectedIndex = 6
                End If
            End If
        End If


        ' This runs after the sale-type block, so that block tests the alternate-unit code from
        ' before it is rewritten here.
        If DoWhat = True Then
            ' Non-Standard-Unit classes always end with "0". For Standard Units, later checks
            ' overwrite earlier ones, so if several boxes are checked, the highest unit checked
            ' wins.
            DetailC_altidTextBox.Text = "0"

            If Trim(DetailC_classTextBox.Text) = "Standard Unit" Then
                If CmdItemUnit2.CheckState = CheckState.Checked Then
                    DetailC_altidTextBox.Text = "1"
                End If

                If CmdItemUnit3.CheckState = CheckState.Checked Then
                    DetailC_altidTextBox.Text = "2"
                End If


                If CmdItemUnit4.CheckState = CheckState.Checked Then
                    DetailC_altidTextBox.Text = "3"
                End If

                If CmdItemUnit5.CheckState = CheckState.Checked Then
                    DetailC_altidTextBox.Text = "4"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Before closing, the dialog writes "C" into slot (0, 99) of the shared line array, which is
    ''' where the result is signalled.
    ''' </summary>
    Private Sub CancelCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        v_cOrdLineItemAry(0, 99) = "C"
        Me.Close()
    End Sub


End Class
