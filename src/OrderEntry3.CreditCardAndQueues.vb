Option Explicit On
Imports Microsoft.VisualBasic.PowerPacks
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' cDoWhat picks one of four actions on the shared 50 by 13 v_cTrackOrderUpdAry table, one row
    ''' per invoice: clear it, add or refresh the current invoice, mark it to skip, or hand the
    ''' table to GLUpdates; any other text does nothing.
    ''' </summary>
    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        Select Case Trim(cDoWhat)
            Case Is = "Empty"
                ' Blanking all 50 rows also blanks column 0, which AddCode and UnDoCode read as
                ' the end-of-list marker.
                For jj = 0 To 49
                    v_cTrackOrderUpdAry(jj, 0) = "" 'invno
                    v_cTrackOrderUpdAry(jj, 1) = "" 'custno
                    v_cTrackOrderUpdAry(jj, 2) = "" 'dteadded
                    v_cTrackOrderUpdAry(jj, 3) = "" 'dteupdated
                    v_cTrackOrderUpdAry(jj, 4) = "" '"C_totsaleTextBox.Text
                    v_cTrackOrderUpdAry(jj, 5) = "" 'C_typorderTextBox.Text
                    v_cTrackOrderUpdAry(jj, 6) = "" 'C_statcodeTextBox.Text
                    v_cTrackOrderUpdAry(jj, 7) = "" 'C_userctTextBox.Text
                    v_cTrackOrderUpdAry(jj, 8) = "" 'Left(v_UserSelName, 3) */user who is processing record
                    v_cTrackOrderUpdAry(jj, 9) = "" 'cainvhed.c_company
                    v_cTrackOrderUpdAry(jj, 10) = "" 'cainvhed.c_warehouse
                    v_cTrackOrderUpdAry(jj, 11) = "" 'set code to "Good","Skip""NoGo" 
                    v_cTrackOrderUpdAry(jj, 12) = "" 'cainvhed.c_discbal
                Next
            Case Is = "AddCode"
                ' The invoice number is trimmed for matching, but the untrimmed text box value is
                ' what gets stored in column 0.
                Dim vp_InvNo As String = Trim(C_invnoTextBox.Text)
                Dim vp_ArySub As Integer = -1
                ' Rows fill from slot 0 without gaps, so each index is tested for the same invoice
                ' before being tested as empty; a repeat save of one invoice reuses its row
                ' instead of adding another.
                For jj = 0 To 49
                    If Trim(v_cTrackOrderUpdAry(jj, 0)) = vp_InvNo Then
                        vp_ArySub = jj
                        Exit For
                    End If
                    If v_cTrackOrderUpdAry(jj, 0) = "" Then
                        vp_ArySub = jj
                        Exit For
                    End If
                Next
                ' When all 50 rows hold other invoices, vp_ArySub is still -1 and no row is
                ' written.
                If vp_ArySub = -1 Then
                    v_Msg = "Unable to track this order, the tracking list is full... Check with administrator..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    Exit Sub
                End If
                v_cTrackOrderUpdAry(vp_ArySub, 0) = C_invnoTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 1) = C_custnoTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 2) = C_dteaddedTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 3) = C_dteupdatedTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 4) = C_totsaleTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 5) = C_typeorderTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 6) = C_statcodeTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 7) = C_userctTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 8) = Mid(v_UserSelName, 1, 3)
                v_cTrackOrderUpdAry(vp_ArySub, 9) = C_companyTextBox.Text
                v_cTrackOrderUpdAry(vp_ArySub, 10) = C_warehouseTextBox.Text
                ' Status "Good" is written on every add, so an invoice earlier marked "Skip" by
                ' UnDoCode is included again.
                v_cTrackOrderUpdAry(vp_ArySub, 11) = "Good"
                v_cTrackOrderUpdAry(vp_ArySub, 12) = C_discbalTextBox.Text

                ' Column 3 can be overwritten up to three times, and the last rule that applies
                ' wins: confirm date if the order type contains C, then ship date if the status
                ' contains P, then today for a delete. For example, type "C" with status "P"
                ' stores the ship date.
                If f_IsThisCharPresent("C", C_typeorderTextBox.Text) = True Then
                    ' f_ReturnStrDate leaves its text result in the shared v_StrToDayDate, which
                    ' is read on the next line.
                    f_ReturnStrDate(True, C_dteconfirmDateTimePicker.Value)
                    v_cTrackOrderUpdAry(vp_ArySub, 3) = v_StrToDayDate
                End If
                If f_IsThisCharPresent("P", C_statcodeTextBox.Text) = True Then
                    f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                    v_cTrackOrderUpdAry(vp_ArySub, 3) = v_StrToDayDate
                End If
                ' A "D" update code forces status D and today's date, whatever the form fields
                ' show.
                If cUpdCode = "D" Then
                    v_cTrackOrderUpdAry(vp_ArySub, 6) = "D"
                    f_ReturnStrDate(True, Date.Now)
                    v_cTrackOrderUpdAry(vp_ArySub, 3) = v_StrToDayDate
                End If

            Case Is = "UnDoCode"
                Dim vp_InvNo As String = Trim(C_invnoTextBox.Text)
                ' The search stops at the first empty slot, so an invoice not yet added leaves the
                ' table unchanged.
                For jj = 0 To 49
                    If Trim(v_cTrackOrderUpdAry(jj, 0)) = vp_InvNo Then
                        v_cTrackOrderUpdAry(jj, 11) = "Skip"
                        Exit For
                    End If
                    If v_cTrackOrderUpdAry(jj, 0) = "" Then Exit For
                Next

            Case Is = "Update"
                ' Slot 0 is filled first, so an empty invoice number there means no rows were
                ' added and no dialog opens.
                If f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) = False Then
                    Dim vp_DoneIt As Integer = 0
                    Using objGLUpdates As GLUpdates = New GLUpdates
                        objGLUpdates.ReceiveVars("TrackOrderUpd")
                        objGLUpdates.TopLevel = True
                        objGLUpdates.ShowDialog()
                    End Using
                    ' The outcome is read from shared passed-value slot 9 after the dialog closes;
                    ' only a value starting with "NOGOOD" triggers the message.
                    If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                        v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                End If

        End Select

    End Sub
    ''' <summary>
    ''' Clearing passed-value slot 30 before opening SelectCrdCard makes sure any "GOOD" read
    ''' afterward came from this dialog.
    ''' </summary>
    Private Sub m_SelCC_Link_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_SelCC_Link.LinkClicked
        p_PassValuesC(30, "") 'reset passed values
        Dim vp_CustNo As String = C_custnoTextBox.Text
        Dim vp_InvNo As String = C_invnoTextBox.Text
        Dim vp_RouteNo As String = C_routeTextBox.Text
        Using objSelectCrdCard As SelectCrdCard = New SelectCrdCard
            objSelectCrdCard.ReceiveVars(vp_CustNo, vp_InvNo, vp_RouteNo)
            objSelectCrdCard.TopLevel = True
            objSelectCrdCard.ShowDialog()
        End Using
        If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) Then
            If Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
                ' On success the card id field is given the invoice number, so any value other
                ' than "NOTUSED" means a card is set.
                C_cardidTextBox.Text = vp_InvNo
            End If
        End If
        ' The link caption follows the card id even when the dialog was cancelled, so it always
        ' matches the field.
        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If
        p_SetApplyMast()
    End Sub
    ''' <summary>
    ''' Finds the terms row for the current selection, records whether it uses a card, then sets the
    ''' link caption and, if terms can still be edited, enables the link only for card terms.
    ''' </summary>
    Private Sub SetUp_SelCC_Link()
        Dim vp_TermsTable As DataTable
        vp_TermsTable = Me.SystemDataSet.Terms
        vp_IsTermsCardNo = False
        ' Rows are typed as Object, so c_active, c_codeid, c_level and c_iscardon are resolved by
        ' late binding at run time.
        For Each mRow As Object In vp_TermsTable.Rows
            If mRow.c_active And _
            mRow.c_codeid = Mid(C_termsComboBox.Text, 1, 3) _
            And mRow.c_level = "2" Then
                If mRow.c_iscardon Then
                    vp_IsTermsCardNo = True
                End If
                ' The loop stops at the first matching row, whether or not that row is a card
                ' term.
                Exit For
            End If
        Next mRow
        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If

        ' While the terms combo is disabled, the link keeps its current enabled state.
        If C_termsComboBox.Enabled = True Then
            If vp_IsTermsCardNo = True Then
                m_SelCC_Link.Enabled = True
            Else
                m_SelCC_Link.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' For card terms with no card yet set, opens AutoCrdCard with "N" and fills the card id from
    ''' its result in passed-value slots 30 and 31.
    ''' </summary>
    Private Sub AddDefCreditCard()
        Dim vp_TermsTable As DataTable
        vp_TermsTable = Me.SystemDataSet.Terms
        Dim vp_CardBool As Boolean = False
        ' Uses the same first-match terms lookup as SetUp_SelCC_Link but keeps the result locally,
        ' so vp_IsTermsCardNo is left unchanged.
        For Each mRow As Object In vp_TermsTable.Rows
            If mRow.c_active And _
            mRow.c_codeid = Mid(C_termsComboBox.Text, 1, 3) _
            And mRow.c_level = "2" Then
                If mRow.c_iscardon Then
                    vp_CardBool = True
                End If
                Exit For
            End If
        Next mRow
        If vp_CardBool = True Then
            ' A card id already set is never replaced here; changing it goes through the link.
            If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
                p_PassValuesC(30, "") 'reset passed values
                Dim vp_CustNo As String = C_custnoTextBox.Text
                Dim vp_InvNo As String = C_invnoTextBox.Text
                Dim vp_RouteNo As String = C_routeTextBox.Text
                Using objAutoCrdCard As AutoCrdCard = New AutoCrdCard
                    objAutoCrdCard.ReceiveVars(vp_CustNo, vp_InvNo, vp_RouteNo, "N")
                    objAutoCrdCard.TopLevel = True
                    objAutoCrdCard.ShowDialog()
                End Using
                If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) Then
                    If Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
                        C_cardidTextBox.Text = vp_InvNo
                    End If
                    ' "GOOD" and "GOTIT" both store the invoice number as the card id.
                    If Trim(f_ReturnValuesC(30, 1)) = "GOTIT" Then
                        C_cardidTextBox.Text = vp_InvNo
                    End If
                    If Trim(f_ReturnValuesC(30, 1)) = "NOCARD" Then
                        v_Msg = "NO Default Credit Card Found, consider editing and Setup Credit Card..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                    ' The expired check reads slot 31, which was not cleared beforehand, and runs
                    ' only when slot 30 came back non-empty.
                    If Trim(f_ReturnValuesC(31, 1)) = "EXPIRED" Then
                        v_Msg = "The Default Credit Card has expired, consider editing the Card Expiration Date..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                End If
                If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
                    m_SelCC_Link.Text = "Credit Card - Select"
                Else
                    m_SelCC_Link.Text = "Credit Card - Edit"
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps a duplicate-free list of invoice-plus-item codes in vp_DeletedCodes slots 600 to 699;
    ''' "Empty" clears them and "AddCode" appends one.
    ''' </summary>
    Private Sub f_SetUpKits(ByVal v_SetID As String, ByVal v_InvNo As String, ByVal v_ItemNo As String)
        Dim v_Code As String
        Select Case v_SetID
            Case Is = "Empty"
                For iiii As Integer = 600 To 699
                    vp_DeletedCodes(iiii) = ""
                Next
            Case Is = "AddCode"
                ' Both parts are trimmed before joining, for example invoice " 1001" and item "AB
                ' " give "1001AB".
                v_Code = Trim(v_InvNo) + Trim(v_ItemNo)
                Dim vp_AddBool As Boolean = True
                ' A first pass over all 100 slots checks for the code, skipping empty ones, so an
                ' empty slot in the middle does not stop the search.
                For iiii As Integer = 600 To 699
                    If f_IsStringEmpty(vp_DeletedCodes(iiii)) = False Then
                        If Trim(vp_DeletedCodes(iiii)) = v_Code Then
                            vp_AddBool = False
                            Exit For
                        End If
                    End If
                Next
                If vp_AddBool = True Then
                    ' The code goes into the lowest empty slot; when all 100 are full, it is not
                    ' stored and no message is shown.
                    For iiii As Integer = 600 To 699
                        If f_IsStringEmpty(vp_DeletedCodes(iiii)) = True Then
                            vp_DeletedCodes(iiii) = v_Code
                            Exit For
                        End If
                    Next
                End If
        End Select

    End Sub

End Class
