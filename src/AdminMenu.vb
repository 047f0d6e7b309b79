Option Explicit On
Imports CustomReports

''' <summary>
''' Each button handler here follows one pattern. It runs the memory check, returns early if the
''' limit is exceeded, and otherwise opens one screen. Only Quick Inventory and Print Test 2 depart
''' from it.
''' </summary>
Public Class AdminMenu

    Private Sub CmdCustomer_Click(sender As Object, e As System.EventArgs) Handles CmdCustomer.Click

        ' The memory test runs before anything else in the handler. When the flag is True, the
        ' Return leaves before any form is constructed, so nothing is allocated or shown.
        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        ' Using disposes the customer screen as soon as its dialog closes, so each click builds a
        ' fresh instance.
        Using cust As New AdCustomer
            cust.TopLevel = True
            ' ShowDialog is modal: this menu stays blocked until the opened screen is closed.
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the ship-to screen with the same check-then-modal sequence.
    ''' </summary>
    Private Sub CmdShipTo_Click(sender As Object, e As EventArgs) Handles CmdShipTo.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdShipTo
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the discount screen, guarded by the same memory check.
    ''' </summary>
    Private Sub CmdDiscount_Click(sender As Object, e As EventArgs) Handles CmdDiscount.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdDiscount
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the credit card screen modally after the memory check.
    ''' </summary>
    Private Sub CmdCrdCard_Click(sender As Object, e As EventArgs) Handles CmdCrdCard.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdCrdCard
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the inventory screen and disposes it when its dialog closes.
    ''' </summary>
    Private Sub CmdInventory_Click(sender As Object, e As EventArgs) Handles CmdInventory.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdInventory
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the menu options screen under the same guard.
    ''' </summary>
    Private Sub CmdMenuOptions_Click(sender As Object, e As EventArgs) Handles CmdMenuOptions.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdMnuOptions
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the vendor screen, which the button labels as also covering price changes.
    ''' </summary>
    Private Sub CmdVendor_Click(sender As Object, e As EventArgs) Handles CmdVendor.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdVendor
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the user license screen under the memory guard.
    ''' </summary>
    Private Sub CmdLicense_Click(sender As Object, e As EventArgs) Handles CmdLicense.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdUserLicense
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the chart of accounts screen.
    ''' </summary>
    Private Sub CmdAccounts_Click(sender As Object, e As EventArgs) Handles CmdAccounts.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New ChartAccounts
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the general ledger link codes screen.
    ''' </summary>
    Private Sub CmdLinkCodes_Click(sender As Object, e As EventArgs) Handles CmdLinkCodes.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New LinkCodes
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the order master screen modally.
    ''' </summary>
    Private Sub CmdOrdMaster_Click(sender As Object, e As EventArgs) Handles CmdOrdMaster.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdOrdMaster
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the print queue screen.
    ''' </summary>
    Private Sub CmdPrtQue_Click(sender As Object, e As EventArgs) Handles CmdPrtQue.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdPrtQueue
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the invoice master screen.
    ''' </summary>
    Private Sub CmdInvMaster_Click(sender As Object, e As EventArgs) Handles CmdInvMaster.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdInvMaster
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the order details screen.
    ''' </summary>
    Private Sub CmdDetails_Click(sender As Object, e As EventArgs) Handles CmdDetails.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdOrdDetails
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the lost sales screen.
    ''' </summary>
    Private Sub CmdLostSls_Click(sender As Object, e As EventArgs) Handles CmdLostSls.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdLostSales
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the payments screen, which the button labels as payments.
    ''' </summary>
    Private Sub CmdPayments_Click(sender As Object, e As EventArgs) Handles CmdPayments.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdPaymentMast
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the AR-History screen.
    ''' </summary>
    Private Sub CmdHistory_Click(sender As Object, e As EventArgs) Handles CmdHistory.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdHistory
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the purchase order screen.
    ''' </summary>
    Private Sub CmdPOFiles_Click(sender As Object, e As EventArgs) Handles CmdPOFiles.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdPoMaster
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the general ledger journal screen.
    ''' </summary>
    Private Sub CmdJournal_Click(sender As Object, e As EventArgs) Handles CmdJournal.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdJournal
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Asks for an order number followed by a one-character type, then opens the order print form
    ''' for that order.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim l_promptText, l_Title, l_defaultValue As String
        Dim l_resp As Object

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return

        l_promptText = "Order Number + Type:"
        l_Title = "Printing Order Test"
        l_defaultValue = ""


        ' InputBox returns an empty string when the user cancels. In that case, or when nothing
        ' is entered, the handler returns without opening the print form.
        l_resp = InputBox(l_promptText, l_Title, l_defaultValue)
        If CStr(l_resp) = "" Then Return
        ' The ninth character is the order type. For input "12345678A", l_ordr_type becomes "A".
        ' With eight characters or fewer, Mid returns an empty string.
        Dim l_ordr_type As String = Mid(l_resp, 9, 1)
        ' Keeps the first eight characters as the order number. For "12345678A" this gives
        ' "12345678"; shorter input is kept whole.
        l_resp = Mid(l_resp, 1, 8)
        Using cust2 As New CustomReports.PrintOrders
            ' Passes the first three characters of v_CompNo and the trimmed v_UserIDlicense. The
            ' two False flags and the "NoPrinter" text are passed to ReceiveVars unchanged.
            cust2.ReceiveVars(l_resp, l_ordr_type, Mid(v_CompNo, 1, 3), False, False, "NoPrinter", Trim(v_UserIDlicense))
            cust2.TopLevel = True
            cust2.ShowDialog()

        End Using


    End Sub

    ''' <summary>
    ''' Opens the AddTestCust screen, which the button labels "10,000 Cust".
    ''' </summary>
    Private Sub AddCustTest_Click(sender As Object, e As EventArgs) Handles AddCustTest.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AddTestCust
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the AP payments screen.
    ''' </summary>
    Private Sub CmdAPpayments_Click(sender As Object, e As EventArgs) Handles CmdAPpayments.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdApPayments
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens TestForm1 under the same memory guard.
    ''' </summary>
    Private Sub CmdTestForm1_Click(sender As Object, e As EventArgs) Handles CmdTestForm1.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New TestForm1
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Passes a message into Form2 and then shows l_message once Form2's dialog has been closed.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim l_message As String


        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return

        l_message = "From Main"

        Using cust As New Form2
            cust.ReceiveVars(l_message)
            cust.TopLevel = True
            cust.ShowDialog()

        End Using

        ' MsgBox runs only after ShowDialog returns, because the Using block must finish first.
        MsgBox(l_message)

    End Sub

    ''' <summary>
    ''' Opens the first business status screen.
    ''' </summary>
    Private Sub CmdBusStatus_Click(sender As Object, e As EventArgs) Handles CmdBusStatus.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdBusStatus
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the AP master screen, which the button labels as its general ledger view.
    ''' </summary>
    Private Sub CmdAPMasterGL_Click(sender As Object, e As EventArgs) Handles CmdAPMasterGL.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdApMaster
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the order tracking screen.
    ''' </summary>
    Private Sub CmdTrkOrders_Click(sender As Object, e As EventArgs) Handles CmdTrkOrders.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdTrackOrders
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Quick Inventory is the one screen opened non-modally. A shared flag at index 1 of
    ''' v_OpenFormsL limits it to a single open instance.
    ''' </summary>
    Private Sub CmdQuickInvt_Click(sender As Object, e As EventArgs) Handles CmdQuickInvt.Click

        ' The open-form check comes before the memory test. A second click therefore shows the
        ' "already open" message and exits, even when memory is over the limit.
        If v_OpenFormsL(1) = True Then
            p_FormIsOpenMsg(1)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        ' The flag is set only after the memory check passes, so an early Return leaves it False.
        ' Nothing in this class clears it again.
        v_OpenFormsL(1) = True
        Dim frm As New QuickInvt
        frm.TopLevel = True
        ' Show returns at once, and the form is not in a Using block. It stays open alongside this
        ' menu and is not disposed here.
        frm.Show()

    End Sub

    ''' <summary>
    ''' The only handler that skips the memory check: it opens the label print form directly.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Using cust As New DotPrintLabels
            ' Passes the literal "S" to the label form's ReceiveVars before the dialog is shown.
            cust.ReceiveVars("S")
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the rebuild periods screen modally after the memory check.
    ''' </summary>
    Private Sub CmdReBldPrds_Click(sender As Object, e As EventArgs) Handles CmdReBldPrds.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdReBldPrd
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the combined order master and detail screen.
    ''' </summary>
    Private Sub CmdMastDetails_Click(sender As Object, e As EventArgs) Handles CmdMastDetails.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdOrdMastDtl
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the AdPrdBalFwd screen, which the button labels "Prd Bal Fwd".
    ''' </summary>
    Private Sub CmdPrdBalFwd_Click(sender As Object, e As EventArgs) Handles CmdPrdBalFwd.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdPrdBalFwd
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Opens the second business status screen, a separate form from the one opened by
    ''' CmdBusStatus.
    ''' </summary>
    Private Sub CmdBusStatus2_Click(sender As Object, e As EventArgs) Handles CmdBusStatus2.Click

        p_SysMemoryTest()
        If v_IsMemoryOverLimit = True Then Return
        Using cust As New AdBusStatus2
            cust.TopLevel = True
            cust.ShowDialog()
        End Using

    End Sub
End Class
