Option Explicit On
Imports System.Data.SqlClient
Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    '---> Local Variables
    '===

    '******************************************************************************************************************************
    '****** Tracking any changes to 'PembStat','PembType','Shipvia','CreaUser' if changed into array
    '****** This array[] is always being reset after a successful 'Update' or at 'PrevOrder and NextOrder'
    '****** This array is passed to GLUpds, this form only cares about collecting the changes...
    '****** Later another part always keeps track of changes....
    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)

        ' cDoWhat is trimmed and picks the action. "Empty" clears the 50 by 13 tracking table,
        ' "AddCode" leaves the Select to save the current order's fields, "UnDoCode" flags the
        ' order as skipped, and "Update" hands the table to GLUpdates. Any other value returns
        ' without doing anything. cUpdCode is only looked at on the AddCode path.
        Select Case Trim(cDoWhat)
            Case "Empty"
                '==empty all values
                Dim v_Counter As Integer = 0
                ' Sets every row 0 to 49 and column 0 to 12 to an empty string. The searches below
                ' treat an empty column 0 as the end of the filled rows, so clearing the table
                ' restarts tracking from row 0.
                For v_Counter = 0 To 49
                    v_cTrackOrderUpdAry(v_Counter, 0) = ""
                    v_cTrackOrderUpdAry(v_Counter, 1) = ""
                    v_cTrackOrderUpdAry(v_Counter, 2) = ""
                    v_cTrackOrderUpdAry(v_Counter, 3) = ""
                    v_cTrackOrderUpdAry(v_Counter, 4) = ""
                    v_cTrackOrderUpdAry(v_Counter, 5) = ""
                    v_cTrackOrderUpdAry(v_Counter, 6) = ""
                    v_cTrackOrderUpdAry(v_Counter, 7) = ""
                    v_cTrackOrderUpdAry(v_Counter, 8) = ""
                    v_cTrackOrderUpdAry(v_Counter, 9) = ""
                    v_cTrackOrderUpdAry(v_Counter, 10) = ""
                    v_cTrackOrderUpdAry(v_Counter, 11) = ""
                    v_cTrackOrderUpdAry(v_Counter, 12) = ""


                Next v_Counter

                Exit Sub

            Case "AddCode"
                Exit Select
            Case "UnDoCode"
                ''==search existing invno and skip doing push
                GoTo GotoUnDo

            Case "Update"
                GoTo GotoUpdate

            Case Else
                Exit Sub

        End Select
        '==if amociated with invno confirm that it is or either append to array
        Dim cIsInvno As String = Trim(C_invnoTextBox.Text)
        Dim v_ArrIndx As Integer = 0
        Dim v_Cntr As Integer = 0
        ' Rows are filled from 0 upward and are only cleared all at once. The scan therefore stops
        ' at the first row that holds this invoice number or at the first empty row, whichever
        ' comes first. If all 50 rows hold other invoices, neither test matches, v_ArrIndx stays 0
        ' and row 0 is overwritten.
        For v_Cntr = 0 To 49

            If Trim(v_cTrackOrderUpdAry(v_Cntr, 0)) = cIsInvno Then
                '==found invno record
                v_ArrIndx = v_Cntr
                Exit For
            ElseIf v_cTrackOrderUpdAry(v_Cntr, 0) = "" Then
                '==not found append to first empty array index
                v_ArrIndx = v_Cntr
                Exit For

            End If
        Next
        '==save array values at v_ArrIndx...this record was either new or updated
        v_cTrackOrderUpdAry(v_ArrIndx, 0) = C_invnoTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 1) = C_custnoTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 2) = C_dteaddedTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 3) = C_dteupdatedTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 4) = C_totsaleTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 5) = C_typeorderTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 6) = C_statcodeTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 7) = C_userctTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 8) = Mid(v_UserSelName, 1, 3)
        v_cTrackOrderUpdAry(v_ArrIndx, 9) = C_companyTextBox.Text
        v_cTrackOrderUpdAry(v_ArrIndx, 10) = C_warehouseTextBox.Text
        ' Writing "Good" here also undoes an earlier "Skip" that UnDoCode set for the same
        ' invoice.
        v_cTrackOrderUpdAry(v_ArrIndx, 11) = "Good"
        v_cTrackOrderUpdAry(v_ArrIndx, 12) = C_discbalTextBox.Text
        '==update date records if pembtype or pembstat changed
        If f_IsThisCharPresent("C", C_typeorderTextBox.Text) Then
            f_ReturnStrDate(True, C_dteconfirmDateTimePicker.Value)
            v_cTrackOrderUpdAry(v_ArrIndx, 3) = v_StrToDayDate
        End If
        If f_IsThisCharPresent("P", C_statcodeTextBox.Text) Then
            f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
            v_cTrackOrderUpdAry(v_ArrIndx, 3) = v_StrToDayDate
        End If

        '==if deleting than always add record to trackorderupd
        If cUpdCode = "D" Then
            v_cTrackOrderUpdAry(v_ArrIndx, 6) = "D"
            f_ReturnStrDate(True, Date.Now)
            v_cTrackOrderUpdAry(v_ArrIndx, 3) = v_StrToDayDate
        End If
        Exit Sub
GotoUnDo:
        '==if invno => skip saving record  
        Dim cIsInvno2 As String = Trim(C_invnoTextBox.Text)
        Dim v_Cntr2 As Integer = 0
        ' Uses the same scan as above. A matching row gets "Skip" in column 11 and stays in the
        ' table. Reaching an empty row means the invoice was never tracked, and the method returns
        ' without changing anything.
        For v_Cntr2 = 0 To 49

            If Trim(v_cTrackOrderUpdAry(v_Cntr2, 0)) = cIsInvno2 Then
                '==found invno record
                v_cTrackOrderUpdAry(v_Cntr2, 11) = "Skip"
                Exit Sub
            ElseIf v_cTrackOrderUpdAry(v_Cntr2, 0) = "" Then
                GoTo addy
            End If
        Next
        Exit Sub
addy:
        Exit Sub

GotoUpdate:
        ' Rows fill from 0, so an empty invoice in row 0 means nothing has been tracked and
        ' GLUpdates is not opened. The table is not cleared here; the "Empty" action has to be
        ' called separately.
        If (f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) = False) Then
            '==p_DoTrackording(x=TrackOrderUpdates,s =DonotOpenGl) open GlUpds and update TrackOrders
            Dim v_DoCounter = 0
            Using GLUpdates = New GLUpdates
                GLUpdates.ReceiveVars("TrackOrderUpd")
                '>this allows us to call form normally from parent form else modal from child
                GLUpdates.TopLevel = True
                ' ShowDialog blocks until GLUpdates closes, so the result slot below is read only
                ' after it has finished. The Using block disposes the form afterwards.
                GLUpdates.ShowDialog()
            End Using

            ' Only the first six characters of return slot 9 are compared. Any value starting with
            ' "NOGOOD" shows the warning, and anything else passes with no message.
            If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Passes an empty value to slot 30 and opens SelectCrdCard for the current customer, invoice
    ''' and route. It then reads the outcome back through f_ReturnValuesC(30, 1).
    ''' </summary>
    Private Sub m_SelCC_Link_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_SelCC_Link.LinkClicked
        '10/10/17 use form SelectCrdCard instead of autocrd....
        '11/08/17 used array instead...22 + up

        p_PassValuesC(30, "")
        '==27 is custno
        Dim cCustno As String = C_custnoTextBox.Text
        '==28 is invno
        Dim cInvNo As String = C_invnoTextBox.Text
        '==29 is shipto_sid is order->route Transfered into here .Text was not yet updated in form
        Dim cRoute As String = C_routeTextBox.Text

        Using SelectCrdCard = New SelectCrdCard
            SelectCrdCard.ReceiveVars(cCustno, cInvNo, cRoute)
            '>this allows us to call form normally from parent form else modal from child
            SelectCrdCard.TopLevel = True
            SelectCrdCard.ShowDialog()
        End Using

        If f_IsStringEmpty(f_ReturnValuesC(30, 1)) = False Then
            ' Only the exact trimmed text "GOOD" changes the order. The card id box then gets the
            ' invoice number, not a card number, so it no longer reads "NOTUSED" and the link
            ' shows "Edit".
            If Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
                '==change orig terms.paymeth to Credit Card
                C_cardidTextBox.Text = cInvNo
            End If

        End If
        '==reset credit card verbiage
        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If
        ' p_SetApplyMast runs after every click, whatever the dialog returned.
        p_SetApplyMast()
        Exit Sub
    End Sub
    '******>This sub sets the status for link
    Private Sub SetUp_SelCC_Link()
        '==first see if terms is id=2
        vp_IsTermsCardNo = False
        ' Terms rows are read late-bound as Object. The first active row whose c_codeid equals the
        ' first three characters of the terms combo text and whose c_level is "2" decides the
        ' result; for example, combo text "123 Net" matches code "123". The loop stops at that
        ' row, so vp_IsTermsCardNo is True only if that row's c_iscardon is set.
        For Each v_Row As Object In SystemDataSet.Terms.Rows
            If v_Row.c_active And
               v_Row.c_codeid = Mid(C_termsComboBox.Text, 1, 3) And
               v_Row.c_level = "2" Then
                '==see if datacard needed
                If v_Row.c_iscardon Then
                    vp_IsTermsCardNo = True
                End If
                Exit For
            End If
        Next
        '==reset credit card verbiage
        If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            m_SelCC_Link.Text = "Credit Card - Select"
        Else
            m_SelCC_Link.Text = "Credit Card - Edit"
        End If
        '===
        If C_termsComboBox.Enabled = True Then
            If vp_IsTermsCardNo Then
                m_SelCC_Link.Enabled = True
            Else
                m_SelCC_Link.Enabled = False
            End If
        End If
    End Sub

    '******>This adds default creditcard 
    Private Sub AddDefCreditCard()
        '==account must be a terms Id=2
        '==the terms.iscardon must be true; else field C_creditFOR... or no validationt to check   
        '==the cardid must be 'NOTUSED' not having a creditcard ....if error was initially on screen
        '    If they dont change the001 the validation will catch them and nothing else happens...
        '==errmessage shows ...but they can overide...errorm comes from cod. 

        '==first see if terms is id=2
        Dim v_IsTerms2 As Boolean
        ' Repeats the terms lookup from SetUp_SelCC_Link but keeps the result in a local, so
        ' vp_IsTermsCardNo is left untouched. Nothing happens unless the matching terms row wants
        ' a card and the card id box still reads "NOTUSED".
        v_IsTerms2 = False

        For Each v_Row As Object In SystemDataSet.Terms.Rows
            If v_Row.c_active And
               v_Row.c_codeid = Mid(C_termsComboBox.Text, 1, 3) And
               v_Row.c_level = "2" Then
                '==see if datacard needed
                If v_Row.c_iscardon Then
                    v_IsTerms2 = True
                End If

                Exit For
            End If
        Next
        '==proceed to add default creditcard
        If v_IsTerms2 Then
            '==get card default card no
            If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
                ' Slot 30 is passed an empty value before AutoCrdCard opens, and the result is
                ' read back from it afterwards. Slot 31 is also checked for "EXPIRED".
                p_PassValuesC(30, "")
                '==27 is custno
                Dim cCustno As String = C_custnoTextBox.Text
                '==28 is invno
                Dim cInvNo As String = C_invnoTextBox.Text
                '==29 is shipto_sid  ...orders->route ...transfered into here .Text was not updated in Form_Load Order
                Dim cRoute As String = C_routeTextBox.Text

                Using AutoCrdCard = New AutoCrdCard
                    AutoCrdCard.ReceiveVars(cCustno, cInvNo, cRoute, "N")
                    '>this allows us to call form normally from parent form else modal from child
                    AutoCrdCard.TopLevel = True
                    AutoCrdCard.ShowDialog()
                End Using
                ' All result checks are skipped when slot 30 comes back empty, including the slot
                ' 31 check. Both "GOOD" and "GOTIT" attach the card by putting the invoice number
                ' in the card id box. "NOCARD" and "EXPIRED" are tested separately, so both
                ' warnings can show in one pass.
                If f_IsStringEmpty(f_ReturnValuesC(30, 1)) = False Then
                    If Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
                        '==change orig terms.paymeth to Credit Card
                        C_cardidTextBox.Text = cInvNo
                    End If
                    If Trim(f_ReturnValuesC(30, 1)) = "GOTIT" Then
                        '==char.present. than asume save...asociated c.card with order
                        C_cardidTextBox.Text = cInvNo
                    End If
                    If Trim(f_ReturnValuesC(30, 1)) = "NOCARD" Then
                        v_Msg = "NO Default Credit Card Found, consider editing and Setup Credit Card..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                    If Trim(f_ReturnValuesC(31, 1)) = "EXPIRED" Then
                        v_Msg = "The Default Credit Card has expired, consider editing the Card Expiration Date..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If

                End If
                '==reset credit card verbiage
                If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
                    ' Only the link text is refreshed here; the link's Enabled state is left to
                    ' SetUp_SelCC_Link.
                    m_SelCC_Link.Text = "Credit Card - Select"
                Else
                    m_SelCC_Link.Text = "Credit Card - Edit"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps the list of deleted kit line codes in slots 600 to 699 of vp_DeletedCodes. v_SetID
    ''' "Empty" clears the list, "AddCode" appends one code, and any other value stores nothing.
    ''' </summary>
    Private Sub f_SetUpKits(ByVal v_SetID As String, ByVal v_InvNo As String, ByVal v_ItemNo As String)
        '==if chr.deleted.codes contains 'w' delete any InvNo+ItemNo combination 
        '  passed(these are the old c-ItemNo's that are being deleted) before update (kit deletion)

        Dim v_DeleteCode As String
        ' Compared exactly, without Trim, unlike the action text in f_SetTrackOrdersAryUpd.
        If v_SetID = "Empty" Then
            '==empty all values
            For v_Counter As Integer = 600 To 699
                vp_DeletedCodes(v_Counter) = ""

            Next v_Counter
            Exit Sub
        End If

        ' The code is the trimmed invoice number followed by the trimmed item number, with no
        ' separator. For example, invoice "1001 " and item "A7" give "1001A7".
        v_DeleteCode = Trim(v_InvNo) & Trim(v_ItemNo)
        If v_SetID = "AddCode" Then
            '==check if already present
            Dim v_Continue As Boolean
            v_Continue = True
            ' A code already in the list is not added again.
            For v_Counter As Integer = 600 To 699
                If f_IsStringEmpty(vp_DeletedCodes(v_Counter)) = False Then
                    If Trim(vp_DeletedCodes(v_Counter)) = v_DeleteCode Then
                        v_Continue = False
                        Exit For
                    End If
                End If
            Next v_Counter
            '==search through array for first last point of POSTED items  
            '  if found add code at the end of posteditems.
            If v_Continue = True Then
                ' The code goes into the first empty slot from 600 upward. If all 100 slots are
                ' taken, the loop ends and the code is not stored.
                For v_Counter As Integer = 600 To 699
                    '==delto check until we reach the last one posted...
                    If f_IsStringEmpty(vp_DeletedCodes(v_Counter)) Then
                        vp_DeletedCodes(v_Counter) = v_DeleteCode

                        Exit Sub
                    End If
                Next v_Counter
            End If
        End If
    End Sub


End Class
