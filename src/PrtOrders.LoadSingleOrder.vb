Partial Public Class PrtOrders
    Inherits System.Windows.Forms.Form

#Region "Variables/Objects"
#End Region
#Region "Load Data"
    ''' <summary>
    ''' Resets the form, finds the order's customer and ship-to numbers, looks up company and
    ''' e-mails, optionally scans detail lines, then enables the buttons; any failure exits early
    ''' with Print and Email still disabled.
    ''' </summary>
    Private Sub LoadData()
        ' Refresh repaints the labels right away, because the table fills below run on the UI
        ' thread before the form can redraw.
        m_Working.Text = "Working......." : m_Working.Refresh()
        m_EmailInvMsg.Text = "" : m_EmailInvMsg.Refresh()
        Dim vl_ShipEmail As String = ""
        Dim vl_BillEmail As String = ""

        ' Clearing everything first keeps a previous order's addresses, company and enabled
        ' buttons from carrying over when this load fails.
        vp_SendTo = "" : vp_Sendcc = "" : vp_SendBcc = ""
        vp_Company = ""
        m_BillEmail.Text = vp_SendTo : m_ShipEmail.Text = vp_Sendcc : m_Company.Text = vp_Company
        CmdPrint.Enabled = False : CmdEmail.Enabled = False : m_PrtAutoMateCheckBox.Enabled = False
        vp_IsChops = False

        If Not ValidationUtilities.f_IsStringEmpty(vp_OrderNo) Then
            ' These flags start True and flip to False on a match, so True later means "not
            ' found".
            Dim vl_InvFound As Boolean = True
            Dim vl_BillFound As Boolean = True

            If vp_OrdType = "I" Or vp_OrdType = "S" Then
                InvoiceTableAdapter.FillByInvNo(OrdersDataSet.Invoice, vp_OrderNo)
                For Each vl_DR In OrdersDataSet.Invoice.Rows
                    ' The adapter fill is still checked row by row; when several rows match, the
                    ' last one supplies the customer and ship numbers.
                    If vl_DR.c_invno = vp_OrderNo Then
                        vp_CustNo = vl_DR.c_custno
                        vp_ShipNo = vl_DR.c_shipno
                        vl_InvFound = False
                        vp_OrdType = "I"
                    End If
                Next
                vp_Subject = "Invoice"
                ' If neither table matches, the type is left unchanged and the subject ends as
                ' "Sales Order", but the not-found message below still ends the load.
                If vl_InvFound Then
                    MasterTableAdapter.FillByInvNo(OrdersDataSet.Master, vp_OrderNo)
                    For Each vl_DR In OrdersDataSet.Master.Rows
                        If vl_DR.c_invno = vp_OrderNo Then
                            vp_CustNo = vl_DR.c_custno
                            vp_ShipNo = vl_DR.c_shipno
                            vl_InvFound = False
                            vp_OrdType = "S"
                        End If
                    Next
                    vp_Subject = "Sales Order"
                End If
            Else
                MasterTableAdapter.FillByInvNo(OrdersDataSet.Master, vp_OrderNo)
                For Each vl_DR In OrdersDataSet.Master.Rows
                    If vl_DR.c_invno = vp_OrderNo Then
                        vp_CustNo = vl_DR.c_custno
                        vp_ShipNo = vl_DR.c_shipno
                        vl_InvFound = False
                    End If
                Next
                Select Case vp_OrdType
                    Case "W"
                        vp_Subject = "Work Order"
                        ' When the option is false, vp_IsChops stays False and no detail scan
                        ' happens for this type.
                        If v_cWareHouseOpt(e_cWareHouse.c_Trac) Then vp_IsChops = True : Exit Select
                    Case "B"
                        vp_Subject = "Back Order"
                        If v_cWareHouseOpt(e_cWareHouse.c_Trac) Then vp_IsChops = True : Exit Select
                    Case "C"
                        vp_Subject = "Confirm Sales Order"
                        Exit Select
                    Case "R"
                        vp_Subject = "Return Order"
                        Exit Select
                    Case "Q"
                        vp_Subject = "Quote"
                        Exit Select
                    Case "A"
                        vp_Subject = "Work Order - AddOn"
                        If v_cWareHouseOpt(e_cWareHouse.c_Trac) Then vp_IsChops = True : Exit Select
                    Case "P"
                        vp_Subject = "Packing List"
                        Exit Select
                    Case Else
                End Select
            End If

            ' Customer lookups run only when the order was found; otherwise vp_CustNo may hold a
            ' value from an earlier load.
            If Not vl_InvFound Then
                BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, vp_CustNo)
                For Each vl_DR In CustomerDataSet.Billing.Rows
                    If vl_DR.c_custno = vp_CustNo Then
                        vp_Company = vl_DR.c_company
                        If Not ValidationUtilities.f_IsEnull(vl_DR.c_email) Then
                            vl_BillEmail = Trim(vl_DR.c_email)
                            ' For invoices, c_emailinv only shows the "eMail Invoice Is ON"
                            ' message; the billing address is kept whether the flag is set or not.
                            If vp_Subject = "Invoice" Then
                                If vl_DR.c_emailinv Then
                                    vl_BillEmail = Trim(vl_DR.c_email) : m_EmailInvMsg.Text = "eMail Invoice Is ON" : m_EmailInvMsg.Refresh()
                                End If
                            Else
                                vl_BillEmail = Trim(vl_DR.c_email)
                            End If
                        End If
                        vl_BillFound = False
                    End If
                Next

                ' A ship number of Z0000Z skips the ship-to lookup, so the ship e-mail stays empty
                ' and the company comes from billing.
                If Not vp_ShipNo = "Z0000Z" Then
                    ShipToTableAdapter.FillByShipNo(CustomerDataSet.ShipTo, vp_ShipNo)
                    For Each vl_DR In CustomerDataSet.ShipTo.Rows
                        ' Both customer and ship numbers must match, so a ship-to row belonging to
                        ' another customer is ignored.
                        If vl_DR.c_custno = vp_CustNo And vl_DR.c_shipno = vp_ShipNo Then
                            If Not ValidationUtilities.f_IsEnull(vl_DR.c_email) Then
                                vl_ShipEmail = Trim(vl_DR.c_email)
                            End If
                            ' A matching ship-to row replaces the billing company, and setting
                            ' vl_BillFound here lets a ship-to match alone pass the check below.
                            vp_Company = vl_DR.c_company
                            vl_BillFound = False
                        End If
                    Next
                End If
            End If

            m_Working.Text = "" : m_Working.Refresh()
            ' Checks run in order: a missing order is reported first, then a missing customer, and
            ' only a found customer can reach the detail scan.
            If vl_InvFound Then
                v_Msg = "The Master Order Number " & vp_OrderNo & " CANNOT be found..." : v_MsgIcon = e_msgIcon.e_vbInformation
                p_GetOkOnly() : Exit Sub
            ElseIf vl_BillFound Then
                v_Msg = "The Billing Account or ShipTo Account CANNOT be found... Try again..." : v_MsgIcon = e_msgIcon.e_vbInformation
                p_GetOkOnly() : Exit Sub
            ElseIf vp_IsChops = True Then
                ' The flag is reset so it ends True only when a detail line matches; for example,
                ' a Moulding/Moulding line sold as Join sets it, and a Moulding line sold as
                ' Length does not.
                vp_IsChops = False
                If (vp_OrdType = "A") And (Not ValidationUtilities.f_IsStringEmpty(vp_AddOn)) Then
                    DetailsTableAdapter.FillByAddOn(OrdersDataSet.Details, vp_OrderNo, vp_AddOn)
                Else
                    DetailsTableAdapter.FillByInvNo(OrdersDataSet.Details, vp_OrderNo)
                End If
                ' The loop stops at the first qualifying line, and c_class, c_type and c_typesale
                ' are trimmed before the exact comparisons.
                For Each vl_Dr In OrdersDataSet.Details.Rows
                    If Trim(vl_Dr.c_class) = "Moulding" And Trim(vl_Dr.c_type) = "Moulding" And (Trim(vl_Dr.c_typesale) = "Chop" Or Trim(vl_Dr.c_typesale) = "Join") Then
                        vp_IsChops = True : Exit For
                    ElseIf Trim(vl_Dr.c_type) = "Custom Kit" Or Trim(vl_Dr.c_type) = "Finish-BOM" Or Trim(vl_Dr.c_type) = "Custom Frame" Then
                        vp_IsChops = True : Exit For
                    ElseIf Trim(vl_Dr.c_class) = "Standard Unit" And Trim(vl_Dr.c_type) = "Plexiglass" And Trim(vl_Dr.c_typesale) = "Square" Then
                        vp_IsChops = True : Exit For
                    End If
                Next
            End If

            m_BillEmail.Text = vl_BillEmail : m_ShipEmail.Text = vl_ShipEmail : m_Company.Text = vp_Company
            ' Example: ship "a@x" and bill "b@y" give To a@x and cc b@y; with no ship e-mail, To
            ' is b@y and cc stays empty.
            If Not ValidationUtilities.f_IsStringEmpty(vl_ShipEmail) Then
                vp_SendTo = vl_ShipEmail
                vp_Sendcc = vl_BillEmail
            Else
                vp_SendTo = vl_BillEmail
            End If

            CmdPrint.Enabled = True
            ' Print is enabled once the order and customer are found, but Email needs a non-empty
            ' To address.
            If Not ValidationUtilities.f_IsStringEmpty(vp_SendTo) Then CmdEmail.Enabled = True
            If vp_AutoMatePrt Then
                m_PrtAutoMateCheckBox.Enabled = True
            End If
        End If
    End Sub
#End Region
End Class
