Option Explicit On

Imports System.Data.OleDb


Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form


#Region "Innventory Inquiry"

    ''' <summary>
    ''' Opens InqOnHand in "H" mode as a modeless window. Slot 13 of v_OpenFormsL is shared with the
    ''' "S" handler below, so once either on-hand inquiry is marked open, both menu entries and the
    ''' orders link are turned away with p_FormIsOpenMsg(13).
    ''' </summary>
    Private Sub MunTranOnHandInquiryHome_Click(sender As Object, e As EventArgs) Handles MunTranOnHandInquiryHome.Click
        ' The open-form check runs before the memory test. A click on a window that is already
        ' open therefore only shows the notice and never runs p_SysMemoryTest.
        If v_OpenFormsL(13) = True Then
            p_FormIsOpenMsg(13)
            Exit Sub
        End If

        ' v_IsMemoryOverLimit is read right after p_SysMemoryTest. When it is True, the handler
        ' leaves before slot 13 is marked, so a refused open never leaves the slot looking busy.
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        ' The slot is set before Show, and this file never sets it back to False. While it stays
        ' True, every later click that checks slot 13 stops at the test above.
        v_OpenFormsL(13) = True
        ' ReceiveVars is called before Show, so the mode letter is in place before the form's Load
        ' event runs during Show.
        Dim frm As New InqOnHand
        frm.ReceiveVars("H")
        frm.TopLevel = True
        ' Show is modeless and returns at once, leaving the menu usable. The form is not wrapped
        ' in Using, because End Using would dispose it and close the window as soon as it
        ' appeared.
        frm.Show()
    End Sub
    ''' <summary>
    ''' Identical to the home inquiry except for the "S" letter. It also handles
    ''' Link_OrdersOnhandInquiry.Click, so the link and the menu item take the same path and the
    ''' same slot 13.
    ''' </summary>
    Private Sub MunTranOnHandInquirySingle_Click(sender As Object, e As EventArgs) Handles MunTranOnHandInquirySingle.Click, Link_OrdersOnhandInquiry.Click
        If v_OpenFormsL(13) = True Then
            p_FormIsOpenMsg(13)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(13) = True
        Dim frm As New InqOnHand
        frm.ReceiveVars("S")
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' Bound to both the menu item and Link_OrdersTrackOrders. Slot 20 is used by no other handler
    ''' here, so TrackOrders can be open alongside any other window.
    ''' </summary>
    Private Sub MunTranTrackOrders_Click(sender As Object, e As EventArgs) Handles MunTranTrackOrders.Click, Link_OrdersTrackOrders.Click
        If v_OpenFormsL(20) = True Then
            p_FormIsOpenMsg(20)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(20) = True
        Dim frm As New TrackOrders
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' Modal handlers skip the v_OpenFormsL check. While ShowDialog runs, the other windows of the
    ''' application are disabled, so this entry cannot be clicked again until the dialog closes.
    ''' </summary>
    Private Sub MunTranPrtOrdItemLabels_Click(sender As Object, e As EventArgs) Handles MunTranPrtOrdItemLabels.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptItemLabels
            frm.ReceiveVars("M")
            frm.TopLevel = True
            ' ShowDialog blocks until the dialog is closed. End Using then disposes it, which
            ' WinForms does not do on its own for a form closed after ShowDialog.
            frm.ShowDialog()
        End Using
        ' MainMenu_TestLic runs only after the dialog has closed and been disposed. It is skipped
        ' entirely when the memory test exits early.
        MainMenu_TestLic()
    End Sub
#End Region
#Region "Purchase Order"

    ''' <summary>
    ''' PoOrderEntry takes two letters, "S" and "C" here. Slot 7 is shared by the regular, global
    ''' and history entries, so any one of them being marked open blocks the other two.
    ''' </summary>
    Private Sub MunPurchaseOrder_Click(sender As Object, e As EventArgs) Handles MunPurchaseOrder.Click
        If v_OpenFormsL(7) = True Then
            p_FormIsOpenMsg(7)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(7) = True
        Dim frm As New PoOrderEntry
        frm.ReceiveVars("S", "C")
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' Same form as the regular purchase order but with "G" as the first letter. This entry also
    ''' passes through the v_cWareHouseOpt(7) prompt before the slot is taken.
    ''' </summary>
    Private Sub MunPurchaseOrderGlobal_Click(sender As Object, e As EventArgs) Handles MunPurchaseOrderGlobal.Click
        If v_OpenFormsL(7) = True Then
            p_FormIsOpenMsg(7)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        ' When v_cWareHouseOpt(7) is True, v_RemoteModeMessage is shown as a yes/no question with
        ' v_MsgIcon 2. Only a v_ans of exactly "No" cancels; any other value goes on to open the
        ' form.
        If v_cWareHouseOpt(7) = True Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' Slot 7 is marked only after the prompt. Answering No therefore leaves the purchase order
        ' entries free to open later.
        v_OpenFormsL(7) = True
        Dim frm As New PoOrderEntry
        frm.ReceiveVars("G", "C")
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' History mode keeps "S" as the first letter and changes the second to "H". It shares slot 7
    ''' with the other purchase order entries.
    ''' </summary>
    Private Sub MunPurchaseOrderHistory_Click(sender As Object, e As EventArgs) Handles MunPurchaseOrderHistory.Click
        If v_OpenFormsL(7) = True Then
            p_FormIsOpenMsg(7)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(7) = True
        Dim frm As New PoOrderEntry
        frm.ReceiveVars("S", "H")
        frm.TopLevel = True
        frm.Show()
    End Sub
    Private Sub MunPurchaseOrderHistoryItems_Click(sender As Object, e As EventArgs) Handles MunPurchaseOrderHistoryItems.Click
        ' Mid takes up to three characters from the start of v_CompNo. "ABC12" gives "ABC", and a
        ' shorter value such as "AB" comes back whole as "AB".
        Dim mainPrefix As String = Mid(v_CompNo, 1, 3)
        ' This modal window opens without the open-form check, the memory test or the
        ' MainMenu_TestLic call used by the neighbouring handlers. It passes "All" and the prefix
        ' to ReceiveVars before ShowDialog.
        Using Frm As New PoItemHsty
            Frm.ReceiveVars("All", mainPrefix)
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Open purchase orders use slot 8 alone. They can be shown next to any purchase order entry
    ''' window held in slot 7.
    ''' </summary>
    Private Sub MunPurchaseOpenItems_Click(sender As Object, e As EventArgs) Handles MunPurchaseOpenItems.Click
        If v_OpenFormsL(8) = True Then
            p_FormIsOpenMsg(8)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(8) = True
        Dim frm As New OpenPOs
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' Transfers, transfers in and transfers out use slots 9, 10 and 11. Each of the three windows
    ''' can be open at the same time, but only one instance of each.
    ''' </summary>
    Private Sub MunPurchaseTransfers_Click(sender As Object, e As EventArgs) Handles MunPurchaseTransfers.Click
        If v_OpenFormsL(9) = True Then
            p_FormIsOpenMsg(9)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(9) = True
        Dim frm As New Transfers
        frm.Show()
    End Sub
    ''' <summary>
    ''' Slot 10 holds only TransferIN. Opening it has no effect on the transfer or transfer-out
    ''' entries.
    ''' </summary>
    Private Sub MunPurchaseTransfersIN_Click(sender As Object, e As EventArgs) Handles MunPurchaseTransfersIN.Click
        If v_OpenFormsL(10) = True Then
            p_FormIsOpenMsg(10)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(10) = True
        Dim frm As New TransferIN
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' Slot 11 holds only TransferOUT. The guard, memory test and marking follow the same order as
    ''' the other modeless entries.
    ''' </summary>
    Private Sub MunPurchaseTransfersOUT_Click(sender As Object, e As EventArgs) Handles MunPurchaseTransfersOUT.Click
        If v_OpenFormsL(11) = True Then
            p_FormIsOpenMsg(11)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(11) = True
        Dim frm As New TransferOUT
        frm.TopLevel = True
        frm.Show()
    End Sub
#End Region
#Region "Internal Email"

    ''' <summary>
    ''' Slot 12 is used only by the internal e-mail window. A second click while it is marked open
    ''' shows the notice instead.
    ''' </summary>
    Private Sub MunInternalEmail_Click(sender As Object, e As EventArgs) Handles MunInternalEmail.Click
        If v_OpenFormsL(12) = True Then
            p_FormIsOpenMsg(12)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(12) = True
        Dim frm As New InSideEmail
        frm.TopLevel = True
        frm.Show()
    End Sub
#End Region
#Region "Mass Mailings"

    ''' <summary>
    ''' The mass e-mail dialog is modal, so no open-form slot is taken. The license test runs once
    ''' the dialog has been disposed.
    ''' </summary>
    Private Sub MunSendMassEmail_Click(sender As Object, e As EventArgs) Handles MunSendMassEmail.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New MassEmail
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
#End Region
#Region "General Ledger"

    ''' <summary>
    ''' Journal opens in "P" mode here and in "H" mode in the next handler. Both are modal, so only
    ''' one journal window of either mode can be up at a time.
    ''' </summary>
    Private Sub MunGLJournal_Click(sender As Object, e As EventArgs) Handles MunGLJournal.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New Journal
            frm.ReceiveVars("P")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Same modal flow as the posting journal, with only the ReceiveVars letter changed.
    ''' </summary>
    Private Sub MunGLJournalHistory_Click(sender As Object, e As EventArgs) Handles MunGLJournalHistory.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New Journal
            frm.ReceiveVars("H")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub NOT_USED_MunGLGeneralLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If v_OpenFormsL(15) = True Then
            p_FormIsOpenMsg(15)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(15) = True
        Dim frm As New Ledger
        frm.TopLevel = True
        frm.Show()
    End Sub
#End Region
#Region "Payables"
    ''' <summary>
    ''' Slot 16 is shared by payables entry, payables credit and approve-to-pay. Here
    ''' MainMenu_TestLic runs right after Show while the window is still open, unlike the modal
    ''' handlers, and only when the open succeeds.
    ''' </summary>
    Private Sub MunPayablesPayables_Click(sender As Object, e As EventArgs) Handles MunPayablesPayables.Click
        If v_OpenFormsL(16) = True Then
            p_FormIsOpenMsg(16)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(16) = True
        Dim frm As New ApOrderEntry
        frm.TopLevel = True
        frm.Show()
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' ApOrderCredit is a separate form but uses the same slot 16 as ApOrderEntry. A credit
    ''' therefore cannot be opened while payables entry is marked open, and the reverse also holds.
    ''' </summary>
    Private Sub MunPayablesPayablesCredit_Click(sender As Object, e As EventArgs) Handles MunPayablesPayablesCredit.Click
        If v_OpenFormsL(16) = True Then
            p_FormIsOpenMsg(16)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(16) = True
        Dim frm As New ApOrderCredit
        frm.TopLevel = True
        frm.Show()
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Payments, process payments and the check register are modal dialogs. They take no slot, and
    ''' each calls MainMenu_TestLic after its dialog is disposed.
    ''' </summary>
    Private Sub MunPayablesPayments_Click(sender As Object, e As EventArgs) Handles MunPayablesPayments.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New apPayment
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunPayablesProcessPayments_Click(sender As Object, e As EventArgs) Handles MunPayablesProcessPayments.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New apProChecks
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunPayablesCheckRegister_Click(sender As Object, e As EventArgs) Handles MunPayablesCheckRegister.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New apRegister
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' ApproveToPay also takes slot 16, so it is refused while either payables entry window is
    ''' marked open.
    ''' </summary>
    Private Sub MunPayablesApproveToPay_Click(sender As Object, e As EventArgs) Handles MunPayablesApproveToPay.Click
        If v_OpenFormsL(16) = True Then
            p_FormIsOpenMsg(16)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(16) = True
        Dim Frm As New ApproveToPay
        Frm.TopLevel = True
        Frm.Show()
        MainMenu_TestLic()
    End Sub
#End Region
#Region " Close Accounting Periods "
    ''' <summary>
    ''' All three period-closing handlers run the memory test before the remote-mode prompt. The
    ''' user is therefore never asked the question when memory is already over the limit.
    ''' </summary>
    Private Sub MunCloseGL_Click(sender As Object, e As EventArgs) Handles MunGLCloseGL.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        ' This is the same v_cWareHouseOpt(7) question used by global purchase orders. Only an
        ' exact "No" stops CloseGL from opening.
        If v_cWareHouseOpt(7) = True Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        Using frm As New CloseGL
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' BusStatus follows the same path as CloseGL: memory test, optional remote-mode prompt, modal
    ''' dialog, then the license test.
    ''' </summary>
    Private Sub MunGLBusStatus_Click(sender As Object, e As EventArgs) Handles MunGLBusStatus.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        If v_cWareHouseOpt(7) = True Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        Using Frm As New BusStatus
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' BusClosePrd uses the identical guard sequence. Declining the prompt skips both the dialog
    ''' and MainMenu_TestLic.
    ''' </summary>
    Private Sub MunGLCloseBS_Click(sender As Object, e As EventArgs) Handles MunGLCloseBS.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        If v_cWareHouseOpt(7) = True Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        Using Frm As New BusClosePrd
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
#End Region
#Region "Utility"

    ''' <summary>
    ''' SysStatus is the only utility opened modeless. It is held in slot 17, and the license test
    ''' is not called.
    ''' </summary>
    Private Sub MunUtilitySysStatus_Click(sender As Object, e As EventArgs) Handles MunUtilitySysStatus.Click
        If v_OpenFormsL(17) = True Then
            p_FormIsOpenMsg(17)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(17) = True
        Dim frm As New SysStatus
        frm.TopLevel = True
        frm.Show()
    End Sub
    Private Sub MunUtilityGlobalPrice_Click(sender As Object, e As EventArgs) Handles MunUtilityGlobalPrice.Click
        'any menuitem calling a form with close option MUST BE IN Friend WithEvents  
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        'Male this a modal dialogue due to close problms
        Using frm As New PriceChg
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' The remaining utility and export handlers are all modal. Each one runs memory test,
    ''' ShowDialog inside Using, then MainMenu_TestLic, in that order.
    ''' </summary>
    Private Sub MunUtilityResetAcctBal_Click(sender As Object, e As EventArgs) Handles MunUtilityResetAcctBal.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New CustomerAR2
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunUtilityResetInvtAloc_Click(sender As Object, e As EventArgs) Handles MunUtilityResetInvtAloc.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New InventoryAloc
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunUtilityClearOrphan_Click(sender As Object, e As EventArgs) Handles MunUtilityClearOrphan.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        ' OrphonRec is used under that spelling as the form class name.
        Using Frm As New OrphonRec
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunUtilityActCustRepts_Click(sender As Object, e As EventArgs) Handles MunUtilityActCustRepts.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New CustRptSetUp
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunUtilityPurgeHist_Click(sender As Object, e As EventArgs) Handles MunUtilityPurgeHist.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New PurgeHist
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunUtilityExportInvtventory_Click(sender As Object, e As EventArgs) Handles MunUtilityExportInvtventory.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New ExportInvt
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunUtilityExportInvtventoryAPT_Click(sender As Object, e As EventArgs) Handles MunUtilityExportInvtventoryAPT.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New ExportInvtAPT
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    ''' <summary>
    ''' QuickInvt is opened in "S" mode here and in "G" mode in the next handler. Being modal, the
    ''' two can never be open together.
    ''' </summary>
    Private Sub MunUtilityQuickInventory_Click(sender As Object, e As EventArgs) Handles MunUtilityQuickInventory.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New QuickInvt
            Frm.ReceiveVars("S")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar
    End Sub
    ''' <summary>
    ''' Differs from the previous handler only by the "G" letter passed to ReceiveVars before
    ''' ShowDialog.
    ''' </summary>
    Private Sub MunUtilityQuickInventoryGlobal_Click(sender As Object, e As EventArgs) Handles MunUtilityQuickInventoryGlobal.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New QuickInvt
            Frm.ReceiveVars("G")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar
    End Sub
    Private Sub MunUtilityExportDiscountStructure_Click(sender As Object, e As EventArgs) Handles MunUtilityExportDiscountStructure.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New ExportDisc
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunUtilityExportCustomers_Click(sender As Object, e As EventArgs) Handles MunUtilityExportCustomers.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New ExportCust
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunUtilityExportShipTo_Click(sender As Object, e As EventArgs) Handles MunUtilityExportShipTo.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New ExportShip
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub

#End Region
#Region "Reports - Work Orders"

    ''' <summary>
    ''' One RptWork form serves both the work-order and the sales reports. Only the letter given to
    ''' ReceiveVars changes: M, D and E here, then S, I, U, Y, T and C in the sales region.
    ''' </summary>
    Private Sub MunRptWorkOpenWork_Click(sender As Object, e As EventArgs) Handles MunRptWorkOpenWork.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("M")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptWorkOpenAlloc_Click(sender As Object, e As EventArgs) Handles MunRptWorkOpenAlloc.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("D")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptWorkOpenCorSamples_Click(sender As Object, e As EventArgs) Handles MunRptWorkOpenCorSamples.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("E")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
#End Region
#Region "Reports - Sales"

    ''' <summary>
    ''' Sales ledger reports reuse RptWork. Each handler differs from the others only by its mode
    ''' letter.
    ''' </summary>
    Private Sub MunRptSalesSalesLedger_Click(sender As Object, e As EventArgs) Handles MunRptSalesSalesLedger.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("S")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptSalesSalesLedgerItem_Click(sender As Object, e As EventArgs) Handles MunRptSalesSalesLedgerItem.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("I")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptSalesSalesLedgerCust_Click(sender As Object, e As EventArgs) Handles MunRptSalesSalesLedgerCust.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("U")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptSalesSalesByType_Click(sender As Object, e As EventArgs) Handles MunRptSalesSalesByType.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("Y")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptSalesSalesTaxLedger_Click(sender As Object, e As EventArgs) Handles MunRptSalesSalesTaxLedger.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("T")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    ''' <summary>
    ''' RptPeriods is shown without a ReceiveVars call. It opens with whatever state its own
    ''' constructor and Load give it.
    ''' </summary>
    Private Sub MunRptSalesPrdSales_Click(sender As Object, e As EventArgs) Handles MunRptSalesPrdSales.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptPeriods
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptSalesCalendarSls_Click(sender As Object, e As EventArgs) Handles MunRptSalesCalendarSls.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptWork
            Frm.ReceiveVars("C")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    ''' <summary>
    ''' RptCrdCards likewise takes no mode letter before ShowDialog.
    ''' </summary>
    Private Sub MunRptSalesOpenCreditCards_Click(sender As Object, e As EventArgs) Handles MunRptSalesOpenCreditCards.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptCrdCards
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
#End Region
#Region "Reports - A.R."

    ''' <summary>
    ''' RptArMast is reused for aging "A", statements "S" and invoices "I". It is modal each time,
    ''' so two modes never run at once.
    ''' </summary>
    Private Sub MunRptArAging_Click(sender As Object, e As EventArgs) Handles MunRptArAging.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptArMast
            Frm.ReceiveVars("A")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    Private Sub MunRptArStatements_Click(sender As Object, e As EventArgs) Handles MunRptArStatements.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptArMast
            Frm.ReceiveVars("S")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    ''' <summary>
    ''' The invoice e-mail queue and the statement e-mail queue both use slot 21. While one is
    ''' marked open, the other is refused with p_FormIsOpenMsg(21). Neither of these handlers calls
    ''' MainMenu_TestLic.
    ''' </summary>
    Private Sub MunRptArInvEmail_Click(sender As Object, e As EventArgs) Handles MunRptArInvEmail.Click
        If v_OpenFormsL(21) = True Then
            p_FormIsOpenMsg(21)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(21) = True
        Dim frm As New eMailInvQue
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' StateMentQue is a different form from eMailInvQue but shares slot 21. It follows the same
    ''' check, memory test and marking order.
    ''' </summary>
    Private Sub MunRptArStmEmail_Click(sender As Object, e As EventArgs) Handles MunRptArStmEmail.Click
        If v_OpenFormsL(21) = True Then
            p_FormIsOpenMsg(21)
            Exit Sub
        End If

        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(21) = True
        Dim frm As New StateMentQue
        frm.TopLevel = True
        frm.Show()
    End Sub
    ''' <summary>
    ''' The invoice print queue is modal rather than slotted like the two e-mail queues. It calls
    ''' the license test after its dialog is disposed.
    ''' </summary>
    Private Sub MunRptArInvPrtQue_Click(sender As Object, e As EventArgs) Handles MunRptArInvPrtQue.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New PrtInvQue
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar   
    End Sub
    ''' <summary>
    ''' RptArPayment runs in "A" mode here and in "S" mode for open credits below.
    ''' </summary>
    Private Sub MunRptArPayments_Click(sender As Object, e As EventArgs) Handles MunRptArPayments.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptArPayment
            Frm.ReceiveVars("A")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar
    End Sub
    Private Sub MunRptArOpenCredits_Click(sender As Object, e As EventArgs) Handles MunRptArOpenCredits.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptArPayment
            Frm.ReceiveVars("S")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar
    End Sub
    Private Sub MunRptArInvoice_Click(sender As Object, e As EventArgs) Handles MunRptArInvoice.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New RptArMast
            Frm.ReceiveVars("I")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic() 'only calls menu toolbar
    End Sub
#End Region
#Region "Reports -Inventory"

    ''' <summary>
    ''' RptInventory is driven by the letters U, V, S, R, P, C and L across these handlers. Each one
    ''' is a fresh modal instance disposed before MainMenu_TestLic runs.
    ''' </summary>
    Private Sub MunRptInvtUsage_Click(sender As Object, e As EventArgs) Handles MunRptInvtUsage.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptInventory
            frm.ReceiveVars("U")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunRptInvtValue_Click(sender As Object, e As EventArgs) Handles MunRptInvtValue.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptInventory
            frm.ReceiveVars("V")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunRptInvtSales_Click(sender As Object, e As EventArgs) Handles MunRptInvtSales.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptInventory
            frm.ReceiveVars("S")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' This inventory report entry opens ExportInvtSls rather than RptInventory, and it passes no
    ''' mode letter.
    ''' </summary>
    Private Sub MunRptInvtSalesBrowse_Click(sender As Object, e As EventArgs) Handles MunRptInvtSalesBrowse.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New ExportInvtSls
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunRptInvtReOrder_Click(sender As Object, e As EventArgs) Handles MunRptInvtReOrder.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptInventory
            frm.ReceiveVars("R")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunRptInvtPriceList_Click(sender As Object, e As EventArgs) Handles MunRptInvtPriceList.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptInventory
            frm.ReceiveVars("P")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunRptInvtCountSheet_Click(sender As Object, e As EventArgs) Handles MunRptInvtCountSheet.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptInventory
            frm.ReceiveVars("C")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunRptInvtItemLabels_Click(sender As Object, e As EventArgs) Handles MunRptInvtItemLabels.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptInventory
            frm.ReceiveVars("L")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Item number labels use RptItemNoLabels with "I". The order item labels entry at the top of
    ''' the file uses RptItemLabels with "M".
    ''' </summary>
    Private Sub MunRptInvtItemNoLabels_Click(sender As Object, e As EventArgs) Handles MunRptInvtItemNoLabels.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using frm As New RptItemNoLabels
            frm.ReceiveVars("I")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunRptInvtLostSls_Click(sender As Object, e As EventArgs) Handles MunRptInvtLostSls.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using Frm As New InqLostSales
            ' InqLostSales takes four string arguments, which are passed exactly as written before
            ' the modal dialog opens.
            Frm.ReceiveVars("A", "na", "na", "na")
            Frm.TopLevel = True
            Frm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
#End Region

End Class
