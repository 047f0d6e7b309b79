Option Strict Off

''' <summary>
''' Does all of its work while loading and closes itself straight afterwards, so the caller must
''' call ReceiveVars before showing it. Results go back through Main.p_PassValuesC slots 30 to 33.
''' The read-only text boxes and date picker hold the chosen card between reading it from CreditCard
''' and writing it to CardTran.
''' </summary>
Public Class AutoCrdCard
    Dim vp_CustNo As String = ""
    Dim vp_InvNo As String = ""
    ''' <summary>
    ''' Starts True. Load sets it False when CardTran already has a row for the invoice. Inside
    ''' AddDefCard it is reused, first to mean an active default card was found and then to mean a
    ''' new CardTran row must be inserted.
    ''' </summary>
    Dim vp_AddNewCard As Boolean = True
    Dim vp_CardChanged As Boolean = False
    Dim vp_Company As String = ""
    Dim vp_LocPhone As String = ""
    Dim vp_Route As String = ""
    ''' <summary>
    ''' When True, AddDefCard hands the card details back through the pass slots and writes nothing
    ''' to CardTran.
    ''' </summary>
    Dim vp_ReturnCardOnly As Boolean = False

    ''' <summary>
    ''' Load reads these fields, so this must run before the form is shown. Only an exact "Y" sets
    ''' the card-only flag; any other value leaves it at its False default. Nothing here resets it
    ''' to False.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cCustNo As String, ByVal cInvNo As String, _
                           ByVal cRoute As String, ByVal cCardOnly As String)
        'receive the values into here from the caller
        vp_CustNo = cCustNo
        vp_InvNo = cInvNo
        vp_Route = cRoute

        If cCardOnly = "Y" Then
            vp_ReturnCardOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Load decides whether the order needs a card at all. It loads billing to get company and
    ''' phone, loads CardTran rows for the invoice, and adds the default card only when none of
    ''' those rows carry this invoice number.
    ''' </summary>
    Private Sub LookUpCrdCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'when the form is loading, this is where we set the customer name
        Dim ThisCustRow As Object
        Dim ThisCardRow As DataRow
        Dim ThisCardTable As DataTable

        ' ClearBeforeFill is True, so this replaces the Billing table's contents. The late-bound
        ' member access on ThisCustRow only compiles because Option Strict is Off.
        BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, vp_CustNo)
        For Each ThisCustRow In CustomerDataSet.Billing.Rows()
            ' If no billing row matches, company and phone stay "", and those blanks are written
            ' to any CardTran row later.
            If ThisCustRow.c_custno = vp_CustNo Then
                vp_Company = Trim(ThisCustRow.c_company)
                vp_LocPhone = Trim(ThisCustRow.c_locphone)
                Exit For
            End If
        Next

        CardTranTableAdapter.FillByInvNo(OrdersDataSet.CardTran, vp_InvNo)
        FormHeader.Text = "Order - " & vp_InvNo & " - " & vp_CustNo & ", " & vp_Company
        ThisCardTable = OrdersDataSet.CardTran
        C_nameCardTextBox.Text = ""
        C_addr1CardTextBox.Text = ""
        C_addr2CardTextBox.Text = ""
        C_addr3CardTextBox.Text = ""
        C_addr4CardTextBox.Text = ""
        C_CardNameTextBox.Text = ""
        C_cardnumberTextBox.Text = ""
        C_cardvcodeTextBox.Text = ""
        ' The picker starts at the current date. It only changes if the default card has a card
        ' number, so a card without a number is judged against today.
        C_cardexpdteDateTimePicker.Value = Date.Now
        For Each ThisCardRow In ThisCardTable.Rows()
            If ThisCardRow.Item("c_invno") = vp_InvNo Then
                vp_AddNewCard = False
            End If
        Next
        ' These presets are what the caller sees when the order already has a card and AddDefCard
        ' is skipped, with slot 30 left as "GOTIT".
        Main.p_PassValuesC(30, "GOTIT")
        Main.p_PassValuesC(31, "GOOD")

        If vp_AddNewCard = True Then
            'add the card here
            Call AddDefCard()
        End If
        ' Runs on every path, so the form never stays open for the user.
        Close()

    End Sub

    ''' <summary>
    ''' Finds the customer's first active default card, copies it into the form controls, and then
    ''' either returns it to the caller or writes it to CardTran. Existing pending rows are reused
    ''' where possible.
    ''' </summary>
    Private Sub AddDefCard()

        'a card was not picked on the display so 
        'add the def card for the customer here
        Try
            ' ClearBeforeFill is True, so this swaps the invoice rows loaded in Load for "P" rows
            ' dated from 30 days back. The reuse loop below searches only those rows.
            If vp_AddNewCard = True Then
                'on a repick, we have already added the p record to the CardTran file for this invoice so we do not want to
                'readd it here.
                'we must reuse the p recs in cardtran because they have already paid with cards twice 
                'before so we going back a month should be good
                Dim nDTBegCard As Date
                Dim nDTEndCard As Date

                nDTEndCard = Date.Now
                ' The start is exactly 30 days before the current moment, and the time of day is
                ' kept.
                nDTBegCard = nDTEndCard.AddDays(-30)
                CardTranTableAdapter.FillByReUse(Me.OrdersDataSet.CardTran, "P", nDTBegCard)
            End If
            ' From here the flag becomes True only if an active default card is found.
            vp_AddNewCard = False

            CreditCardTableAdapter.FillByCustNo(CustomerDataSet.CreditCard, vp_CustNo)
            ' Only the first row that is default and active is used. A customer with none leaves
            ' the flag False, so nothing is returned or written.
            For Each Row As DataRow In Me.CustomerDataSet.CreditCard.Rows
                'this is customers cards so as soon as we find the default we add it here
                If Row("c_custno") = vp_CustNo And Row("c_default") = True And Row("c_active") = True Then
                    'no need to go any further here well add the default credit card for the customer here and exit
                    'but, for some reason a cancelled card can come back as default after a repick so we make this check here
                    'If you really need this card, it must be entered, but new i bet the customer called and said not to use
                    'credit cards anymore.  I guess we just dont always listen
                    vp_AddNewCard = True
                    ' These boxes are blanked again so that values from an earlier fill cannot
                    ' carry over into this card.
                    C_nameCardTextBox.Text = ""
                    C_addr1CardTextBox.Text = ""
                    C_addr2CardTextBox.Text = ""
                    C_addr3CardTextBox.Text = ""
                    C_addr4CardTextBox.Text = ""
                    If IsDBNull(Row("c_name")) = False Then
                        C_nameCardTextBox.Text = Row("c_name")
                    End If
                    If IsDBNull(Row("c_addr1")) = False Then
                        C_addr1CardTextBox.Text = Row("c_addr1")
                    End If
                    If IsDBNull(Row("c_addr2")) = False Then
                        ' An address line of "ZNULL" is treated as empty.
                        If Trim(Row("c_addr2")) <> "ZNULL" Then
                            C_addr2CardTextBox.Text = Row("c_addr2")
                        End If
                    End If
                    'this remainder is so first go through no matter what to add a city state zip
                    'second go through is so a city state zip can be added
                    If IsDBNull(Row("c_city")) = False Then
                        Dim cCityStZip As String
                        ' Example: city " Akron ", state "OHIO", zip "44301" gives "Akron, OH
                        ' 44301", because Mid keeps only the first two state characters.
                        cCityStZip = Trim(Row("c_city")) & ", " & Mid(Row("c_state"), 1, 2) & " " & Trim(Row("c_zip"))
                        ' With city, state and zip all blank, the result is ",  ", which trims to
                        ' "," and is cleared. Any part containing "ZNULL" clears the whole line as
                        ' well.
                        If Main.f_IsThisCharPresent(cCityStZip, "ZNULL") Or Trim(cCityStZip) = "," Then
                            cCityStZip = ""
                        End If
                        ' The city line goes into address 2 when that is empty and otherwise into
                        ' address 3, so address 4 is never filled here.
                        If ValidationUtilities.f_IsStringEmpty(C_addr2CardTextBox.Text) Then
                            C_addr2CardTextBox.Text = cCityStZip
                        Else
                            C_addr3CardTextBox.Text = cCityStZip
                        End If
                    End If
                    If IsDBNull(Row("c_cardname")) = False Then
                        C_CardNameTextBox.Text = Row("c_cardname")
                    End If
                    If IsDBNull(Row("c_cardnumber")) = False Then
                        C_cardnumberTextBox.Text = Row("c_cardnumber")
                        ' The expiry is read only when a card number is present.
                        C_cardexpdteDateTimePicker.Value = CDate(Row("c_cardexpdte"))
                    End If
                    If IsDBNull(Row("c_cardvcode")) = False Then
                        C_cardvcodeTextBox.Text = Row("c_cardvcode")
                    End If
                    Exit For
                End If
            Next

            ' Slot 30 reports "NOCARD" unless a later step overwrites it. This stands when no
            ' default card exists or when a card-only request finds the card expired.
            Main.p_PassValuesC(30, "NOCARD")

            If vp_AddNewCard = True Then
                Dim NewRow As DataRow
                Dim ThisCardDefTable As DataTable
                Dim ThisCardRow As DataRow
                Dim nDate As Date
                Dim cExpired As Boolean = False

                nDate = Main.f_ReturnFilterDateTimes(True, C_cardexpdteDateTimePicker.Value)
                ' The card counts as expired when the adjusted current date is later than the
                ' adjusted expiry. An expired card is still saved to the order.
                If Main.f_ReturnMidNightOrDay(False, Date.Now) > nDate Then
                    cExpired = True
                End If

                ' In card-only mode, slots 30 to 33 receive card name, number, expiry string and
                ' V-code. If the card is expired they are left alone: slot 30 stays "NOCARD" and
                ' slot 31 stays "GOOD" from Load.
                If vp_ReturnCardOnly = True Then
                    If cExpired = False Then
                        Main.p_PassValuesC(30, Trim(Me.C_CardNameTextBox.Text))
                        Main.p_PassValuesC(31, Trim(Me.C_cardnumberTextBox.Text))
                        Main.f_ReturnStrDate(False, Me.C_cardexpdteDateTimePicker.Value)
                        ' The expiry string is taken from DeclareSystemVar.v_StrToDayDate straight
                        ' after the f_ReturnStrDate call on the picker value.
                        Main.p_PassValuesC(32, DeclareSystemVar.v_StrToDayDate)
                        Main.p_PassValuesC(33, Trim(Me.C_cardvcodeTextBox.Text))
                    End If
                    Exit Sub
                Else
                    ' NewRow is filled completely but attached to the table only if no pending row
                    ' can be reused. In either case it serves as the source of values.
                    NewRow = Me.OrdersDataSet.CardTran.NewRow()
                    NewRow.Item("c_codeid") = vp_InvNo & "C"
                    NewRow.Item("c_invno") = vp_InvNo
                    NewRow.Item("c_custno") = vp_CustNo
                    NewRow.Item("c_company") = vp_Company
                    NewRow.Item("c_name") = Trim(C_nameCardTextBox.Text)
                    NewRow.Item("c_addr1") = Trim(C_addr1CardTextBox.Text)
                    NewRow.Item("c_addr2") = Trim(C_addr2CardTextBox.Text)
                    NewRow.Item("c_addr3") = Trim(C_addr3CardTextBox.Text)
                    NewRow.Item("c_addr4") = Trim(C_addr4CardTextBox.Text)
                    NewRow.Item("c_dteadded") = Date.Now
                    NewRow.Item("c_locphone") = vp_LocPhone
                    NewRow.Item("c_ibal") = "0.00"
                    NewRow.Item("c_route") = vp_Route
                    NewRow.Item("c_cardname") = Trim(Me.C_CardNameTextBox.Text)
                    NewRow.Item("c_cardnumber") = Trim(Me.C_cardnumberTextBox.Text)
                    NewRow.Item("c_cardvcode") = Trim(Me.C_cardvcodeTextBox.Text)
                    ' Trim on a Date turns it into a string in the current culture, which Option
                    ' Strict Off allows.
                    NewRow.Item("c_cardexpdte") = Trim(C_cardexpdteDateTimePicker.Value)
                    NewRow.Item("c_typeorder") = "W"
                    NewRow.Item("c_statcode") = "O"
                    NewRow.Item("c_printnow") = True
                    NewRow.Item("c_prtcode") = "N"

                    ThisCardDefTable = Me.OrdersDataSet.CardTran
                    If vp_AddNewCard = True Then
                        'the customer has a default card so well add the orders first time
                        'but if the order shows as pending its been picked twice in the same line so we reuse the record
                        vp_AddNewCard = True
                        ' The first "P" row is overwritten in place, and its status becomes "O" so
                        ' it is not picked again. c_codeid and c_printnow keep their old values on
                        ' a reused row.
                        For Each ThisCardRow In ThisCardDefTable.Rows()
                            If ThisCardRow.Item("c_statcode") = "P" Then
                                vp_AddNewCard = False
                                ThisCardRow.Item("c_invno") = NewRow.Item("c_invno")
                                ThisCardRow.Item("c_custno") = NewRow.Item("c_custno")
                                ThisCardRow.Item("c_company") = NewRow.Item("c_company")
                                ThisCardRow.Item("c_name") = NewRow.Item("c_name")
                                ThisCardRow.Item("c_addr1") = NewRow.Item("c_addr1")
                                ThisCardRow.Item("c_addr2") = NewRow.Item("c_addr2")
                                ThisCardRow.Item("c_addr3") = NewRow.Item("c_addr3")
                                ThisCardRow.Item("c_addr4") = NewRow.Item("c_addr4")
                                ThisCardRow.Item("c_locphone") = NewRow.Item("c_locphone")
                                ThisCardRow.Item("c_route") = NewRow.Item("c_route")
                                ThisCardRow.Item("c_cardname") = NewRow.Item("c_cardname")
                                ThisCardRow.Item("c_cardnumber") = NewRow.Item("c_cardnumber")
                                ThisCardRow.Item("c_cardvcode") = NewRow.Item("c_cardvcode")
                                ThisCardRow.Item("c_cardexpdte") = NewRow.Item("c_cardexpdte")
                                ThisCardRow.Item("c_dteadded") = NewRow.Item("c_dteadded")
                                ThisCardRow.Item("c_ibal") = NewRow.Item("c_ibal")
                                ThisCardRow.Item("c_typeorder") = NewRow.Item("c_typeorder")
                                ThisCardRow.Item("c_statcode") = NewRow.Item("c_statcode")
                                ThisCardRow.Item("c_prtcode") = NewRow.Item("c_prtcode")
                                Exit For
                            End If
                        Next
                        If vp_AddNewCard = True Then
                            ThisCardDefTable.Rows.Add(NewRow)
                        End If
                    End If
                    ' The manager holds only CardTranTableAdapter, so this writes the inserted or
                    ' reused CardTran row.
                    Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
                    ' An expired card reports "GOOD" in slot 30 and "EXPIRED" in slot 31.
                    ' Otherwise slot 31 keeps "GOOD" from Load.
                    Main.p_PassValuesC(30, "GOOD")
                    If cExpired = True Then
                        Main.p_PassValuesC(31, "EXPIRED")
                    End If
                End If
            End If

        Catch ex As Exception
            ' If any step fails, the message is shown and slot 30 reports "NOCARD". Changes made
            ' before UpdateAll are not written.
            MessageBox.Show(ex.Message)
            Main.p_PassValuesC(30, "NOCARD")
        End Try

    End Sub

    Private Sub LookUpCrdCard_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown


    End Sub
End Class
