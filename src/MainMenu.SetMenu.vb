Partial Public Class MainMenu
    Inherits Form

    ''' <summary>
    ''' Sets the Enabled state of the main form's menu items, shortcut links and admin utility
    ''' controls each time it runs. It first disables the two admin controls and re-enables them
    ''' only under a nested user-name and company test. It then switches every other item on and
    ''' applies a series of rules that switch items off. Those rules read single-character flags
    ''' from v_UsersOptions by 1-based position, compare the first three characters of v_CompNo with
    ''' 001, and test whether the first warehouse code is empty. Because every item is reset to
    ''' enabled before the rules run, calling this again after the user, company or warehouse
    ''' changes rebuilds the Enabled states from scratch. It ends by calling p_SysMemoryTest.
    ''' </summary>
    Private Sub SysSetMenu()

        ' The two admin controls start disabled on every call, so a user who fails the test below
        ' never keeps them from an earlier run of this method.
        UtilityAdminComboBox.Enabled = False
        UtilityAdminBrowse.Enabled = False
        Dim UserSecurity As Short

        ' UserSecurity holds only the length of the trimmed user name, not a permission level.
        ' Trim drops leading and trailing spaces, so a padded name is measured by its real text;
        ' only the value 20 matters below.
        UserSecurity = Len(Trim(v_UserSelName))
        ' GetChar is 1-based and throws ArgumentException when the position is past the end of the
        ' string. So v_UsersOptions must be non-empty here, and at least 102 characters long for
        ' the rules further down. The name test runs only when flag 1 is exactly Y and the trimmed
        ' name is exactly 20 characters.
        If GetChar(v_UsersOptions, 1) = "Y" And UserSecurity = 20 Then
            ' The 16-character slice of the name starting at its fifth character, and the first
            ' three characters of the company number, must both equal their literals exactly. Mid
            ' does not throw on a short string; it returns fewer characters, so a shorter value
            ' just fails the comparison.
            If Mid(v_UserSelName, 5, 16) = "ElmeTra Software" And Mid(v_CompNo, 1, 3) = "001" Then
                UtilityAdminComboBox.Enabled = True
                UtilityAdminBrowse.Enabled = True
            End If
        End If

        ' Every item and link is switched on first, so an item ends enabled exactly when none of
        ' the rules below that set it to False fires. An item added to the menu but not enabled
        ' here keeps whatever state it had before this call.
        MunSysSecurityUserGroups.Enabled = True
        MunSysSecurityUsers.Enabled = True
        MunSysSecuritySystem.Enabled = True
        UtilityAdminNewStartup.Enabled = True
        MunSysSecurityUnlock.Enabled = True
        MunSysCatalog.Enabled = True
        MunSysWarehouse.Enabled = True
        MunSysLookUpMisc1.Enabled = True
        MunSysLookUpTerr.Enabled = True
        MunSysLookUpRoute.Enabled = True

        MunSysLookUpTerms.Enabled = True
        MunSysLookUpWidths.Enabled = True
        MunSysLookUpZipCodes.Enabled = True
        MunSysLookUpStates.Enabled = True
        MunSysLookUpTaxCodes.Enabled = True
        MunSysLookUpInches.Enabled = True
        MunSysFormLettersSetup.Enabled = True
        MunSysLookUpMatrix.Enabled = True
        MunFileVendor.Enabled = True
        MunFileCustomer.Enabled = True
        MunFileCustomerSingle.Enabled = True
        MunFileSalesCallSys.Enabled = True
        MunDiscountsClass.Enabled = True
        MunDiscountsGlobal.Enabled = True
        MunDiscountsOnSale.Enabled = True
        MunSysHeaders.Enabled = True
        MunFileInventory.Enabled = True
        MunFileInventorySingle.Enabled = True
        MunFileInventoryGlobal.Enabled = True
        MunUtilityQuickInventory.Enabled = True
        MunUtilityQuickInventoryGlobal.Enabled = True
        ' LinkChgWarehouse is gated by no flag; only the warehouse check further down can turn it
        ' off.
        LinkChgWarehouse.Enabled = True
        MunTranOrder.Enabled = True
        MunTranConfirm.Enabled = True
        MunTranConfirmBatch.Enabled = True
        MunTranBatchRemoval.Enabled = True
        MunTranShipments.Enabled = True
        MunTranShipmentsUnDo.Enabled = True
        MunTranCreateEdit.Enabled = True
        MunTranPrtQue.Enabled = True
        MunTranTrackOrders.Enabled = True
        MunTranOrderMulti.Enabled = True
        MunTranPrtOrdItemLabels.Enabled = True
        MunTranPayments.Enabled = True
        MunTranPaymentsSingle.Enabled = True
        MunTranOpenCredits.Enabled = True
        MunTranVoidPayment.Enabled = True
        MunTranUnDoPaymentApp.Enabled = True
        MunTranPaymentQue.Enabled = True
        MunTranHostWIP.Enabled = True
        MunTranRemoteWIP.Enabled = True
        MunPurchaseOrder.Enabled = True
        MunPurchaseOrderGlobal.Enabled = True
        MunPurchaseOrderHistory.Enabled = True
        MunPurchaseOrderHistoryItems.Enabled = True
        MunPurchaseOpenItems.Enabled = True
        MunPurchaseTransfers.Enabled = True
        MunPurchaseTransfersIN.Enabled = True
        MunPurchaseTransfersOUT.Enabled = True
        MunTranOnHandInquiry.Enabled = True
        MunTranOnHandInquiryHome.Enabled = True
        MunTranOnHandInquirySingle.Enabled = True
        MunGLJournal.Enabled = True
        MunGLJournalHistory.Enabled = True
        MunPayablesApproveToPay.Enabled = True
        MunGLBusStatus.Enabled = True
        MunSysChartOfAccounts.Enabled = True
        MunSysBusStatusSetup.Enabled = True
        MunPayablesPayables.Enabled = True
        MunPayablesPayablesCredit.Enabled = True
        MunPayablesPayments.Enabled = True
        MunPayablesProcessPayments.Enabled = True
        MunPayablesCheckRegister.Enabled = True
        MunGLCloseGL.Enabled = True
        MunGLCloseBS.Enabled = True
        MunUtilitySysStatus.Enabled = True
        MunRptWorkOpenWork.Enabled = True
        MunRptWorkOpenAlloc.Enabled = True
        MunRptWorkOpenCorSamples.Enabled = True
        MunRptSalesSalesLedger.Enabled = True
        MunRptSalesOpenCreditCards.Enabled = True
        MunRptSalesSalesLedgerCust.Enabled = True
        MunRptSalesSalesByType.Enabled = True
        MunRptSalesPrdSales.Enabled = True
        MunRptSalesCalendarSls.Enabled = True
        MunRptSalesSalesLedgerItem.Enabled = True
        MunRptSalesSalesTaxLedger.Enabled = True
        MunRptArAging.Enabled = True
        MunRptArInvoice.Enabled = True
        MunRptArInvPrtQue.Enabled = True
        MunRptArInvEmail.Enabled = True
        MunRptArStmEmail.Enabled = True
        MunRptArStatements.Enabled = True
        MunRptArPayments.Enabled = True
        MunRptArOpenCredits.Enabled = True
        MunRptInvtUsage.Enabled = True
        MunRptInvtValue.Enabled = True
        MunRptInvtSales.Enabled = True
        MunRptInvtSalesBrowse.Enabled = True
        MunRptInvtReOrder.Enabled = True
        MunRptInvtPriceList.Enabled = True
        MunRptInvtCountSheet.Enabled = True
        MunRptInvtItemLabels.Enabled = True
        MunRptInvtItemNoLabels.Enabled = True
        MunRptInvtLostSls.Enabled = True
        MunRptCustomerAcct.Enabled = True
        MunRptCustomerLabels.Enabled = True
        MunRptCustBatchLabels.Enabled = True
        MunRptFormLetters.Enabled = True
        MunRptCustBatchLetters.Enabled = True
        MunUtilityGlobalPrice.Enabled = True
        MunUtilityExportInvtventory.Enabled = True
        MunUtilityExportInvtventoryAPT.Enabled = True
        MunUtilityExportDiscountStructure.Enabled = True
        MunUtilityExportCustomers.Enabled = True
        MunUtilityExportShipTo.Enabled = True
        MunRptApHistory.Enabled = True
        MunRptApCashRequirements.Enabled = True
        MunRptApApproveToPay.Enabled = True
        MunRptApPayments.Enabled = True
        MunUtilityResetAcctBal.Enabled = True
        MunUtilityResetInvtAloc.Enabled = True
        MunUtilityClearOrphan.Enabled = True
        MunUtilityPurgeHist.Enabled = True
        MunRptCustomRepts.Enabled = True
        MunUtilityActCustRepts.Enabled = True
        MunSendMassEmail.Enabled = True

        MunRptArInvEmail.Enabled = True
        MunRptArStmEmail.Enabled = True

        ' Shortcut links are gated by the same flags as their menu items. A new link therefore
        ' needs both an enable here and a matching False in the rule for its menu item, or it
        ' stays usable while the menu item is off.
        Link_CustomerSingle.Enabled = True
        Link_CustomerGlobal.Enabled = True

        Link_InventorySingle.Enabled = True
        Link_InventoryHome.Enabled = True

        Link_OrdersHome.Enabled = True
        Link_OrdersMulti.Enabled = True
        Link_OrdersSingleEdit.Enabled = True
        Link_OrdersSingleConfirmSingle.Enabled = True
        Link_OrdersSingleConfirmBatch.Enabled = True
        Link_OrdersSinglePost.Enabled = True
        Link_OrdersPrtQue.Enabled = True
        Link_OrdersTrackOrders.Enabled = True
        Link_OrdersOnhandInquiry.Enabled = True

        ' Each rule disables only when the flag is exactly N; any other character, such as Y or a
        ' space, leaves the item enabled. For example, if v_UsersOptions starts with NY, user
        ' groups is disabled and users stays enabled. Flag positions are not consecutive, and
        ' some, such as 99 and 101, are read out of sequence, so position order does not follow
        ' menu order.
        If GetChar(v_UsersOptions, 1) = "N" Then MunSysSecurityUserGroups.Enabled = False
        If GetChar(v_UsersOptions, 2) = "N" Then MunSysSecurityUsers.Enabled = False
        If GetChar(v_UsersOptions, 62) = "N" Then MunSysSecuritySystem.Enabled = False
        ' New startup shares flag 62 with system security but also requires company 001. With
        ' v_CompNo 002 and flag 62 Y, system security stays on while new startup goes off.
        If GetChar(v_UsersOptions, 62) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then UtilityAdminNewStartup.Enabled = False
        If GetChar(v_UsersOptions, 44) = "N" Then MunSysSecurityUnlock.Enabled = False
        If GetChar(v_UsersOptions, 3) = "N" Then MunSysCatalog.Enabled = False
        If GetChar(v_UsersOptions, 4) = "N" Then MunSysWarehouse.Enabled = False
        If GetChar(v_UsersOptions, 5) = "N" Then MunSysLookUpMisc1.Enabled = False
        If GetChar(v_UsersOptions, 6) = "N" Then MunSysLookUpTerr.Enabled = False
        If GetChar(v_UsersOptions, 7) = "N" Then MunSysLookUpRoute.Enabled = False
        ' In a single-line If, every colon-separated statement after Then belongs to the
        ' condition. So flag 8 disables both terms and widths, and nothing after the colon runs
        ' when the flag is not N.
        If GetChar(v_UsersOptions, 8) = "N" Then MunSysLookUpTerms.Enabled = False : MunSysLookUpWidths.Enabled = False
        If GetChar(v_UsersOptions, 9) = "N" Then MunSysLookUpZipCodes.Enabled = False
        If GetChar(v_UsersOptions, 10) = "N" Then MunSysLookUpStates.Enabled = False
        If GetChar(v_UsersOptions, 11) = "N" Then MunSysLookUpTaxCodes.Enabled = False
        If GetChar(v_UsersOptions, 12) = "N" Then MunSysLookUpInches.Enabled = False : MunSysFormLettersSetup.Enabled = False
        If GetChar(v_UsersOptions, 13) = "N" Then MunSysLookUpMatrix.Enabled = False
        If GetChar(v_UsersOptions, 14) = "N" Then MunFileVendor.Enabled = False
        ' Flag 15 covers both customer file menus and both customer shortcut links together.
        If GetChar(v_UsersOptions, 15) = "N" Then MunFileCustomer.Enabled = False : MunFileCustomerSingle.Enabled = False : Link_CustomerGlobal.Enabled = False : Link_CustomerSingle.Enabled = False
        If GetChar(v_UsersOptions, 99) = "N" Then MunFileSalesCallSys.Enabled = False
        If GetChar(v_UsersOptions, 19) = "N" Then MunDiscountsClass.Enabled = False
        If GetChar(v_UsersOptions, 20) = "N" Then MunDiscountsGlobal.Enabled = False : MunUtilityExportDiscountStructure.Enabled = False : MunUtilityExportCustomers.Enabled = False : MunUtilityExportShipTo.Enabled = False
        If GetChar(v_UsersOptions, 21) = "N" Then MunDiscountsOnSale.Enabled = False
        If GetChar(v_UsersOptions, 23) = "N" Then MunSysHeaders.Enabled = False
        ' Flag 24 turns off the whole inventory group, including the global and quick variants and
        ' both inventory links. The next three rules can only add further restrictions on top of
        ' it.
        If GetChar(v_UsersOptions, 24) = "N" Then MunFileInventory.Enabled = False : MunFileInventorySingle.Enabled = False : MunFileInventoryGlobal.Enabled = False : MunUtilityQuickInventory.Enabled = False : MunUtilityQuickInventoryGlobal.Enabled = False : Link_InventoryHome.Enabled = False : Link_InventorySingle.Enabled = False
        ' The global inventory screens also require company 001 whatever flag 24 says. For company
        ' 002 with flag 24 Y, the other inventory items stay on and only these two go off.
        If Mid(v_CompNo, 1, 3) <> "001" Then MunFileInventoryGlobal.Enabled = False : MunUtilityQuickInventoryGlobal.Enabled = False
        If GetChar(v_UsersOptions, 25) = "N" Then MunUtilityQuickInventory.Enabled = False
        ' When the first warehouse code is empty, the inventory file, quick inventory and
        ' change-warehouse link are disabled, and the inventory-home link is relabelled as the
        ' global inventory file. MunFileInventoryGlobal is left to the rules above.
        ' v_cWarehouseCodes must have an element at index 1 or this line throws.
        If ValidationUtilities.f_IsStringEmpty(v_cWarehouseCodes(1)) = True Then MunFileInventory.Enabled = False : MunUtilityQuickInventory.Enabled = False : LinkChgWarehouse.Enabled = False : Link_InventoryHome.Text = "Inventory File (Global)"
        ' Flag 30 is tested on three consecutive lines, which together disable order entry,
        ' confirm, batch removal, shipments, undo, create/edit and their order links.
        If GetChar(v_UsersOptions, 30) = "N" Then MunTranOrder.Enabled = False : MunTranConfirm.Enabled = False : MunTranConfirmBatch.Enabled = False : MunTranBatchRemoval.Enabled = False
        If GetChar(v_UsersOptions, 30) = "N" Then MunTranShipments.Enabled = False : MunTranShipmentsUnDo.Enabled = False : MunTranCreateEdit.Enabled = False : Link_OrdersHome.Enabled = False : Link_OrdersSingleEdit.Enabled = False : Link_OrdersSingleConfirmSingle.Enabled = False
        If GetChar(v_UsersOptions, 30) = "N" Then Link_OrdersSingleConfirmBatch.Enabled = False : Link_OrdersSinglePost.Enabled = False
        ' Flag 31 narrows access further: a user with flag 30 Y and flag 31 N can still enter and
        ' confirm orders but loses shipments and the post link. Items gated by more than one flag
        ' this way stay on only if none of those flags is N.
        If GetChar(v_UsersOptions, 31) = "N" Then MunTranShipments.Enabled = False : Link_OrdersSinglePost.Enabled = False
        If GetChar(v_UsersOptions, 34) = "N" Then MunTranBatchRemoval.Enabled = False
        ' Flag 96 gates the print queue, order tracking and order item labels together with their
        ' two links.
        If GetChar(v_UsersOptions, 96) = "N" Then MunTranPrtQue.Enabled = False : MunTranTrackOrders.Enabled = False : MunTranPrtOrdItemLabels.Enabled = False : Link_OrdersPrtQue.Enabled = False : Link_OrdersTrackOrders.Enabled = False
        If GetChar(v_UsersOptions, 98) = "N" Then MunTranOrderMulti.Enabled = False : Link_OrdersMulti.Enabled = False
        If GetChar(v_UsersOptions, 37) = "N" Then MunTranPayments.Enabled = False : MunTranPaymentsSingle.Enabled = False
        If GetChar(v_UsersOptions, 38) = "N" Then MunTranOpenCredits.Enabled = False
        If GetChar(v_UsersOptions, 53) = "N" Then MunTranVoidPayment.Enabled = False : MunTranUnDoPaymentApp.Enabled = False
        If GetChar(v_UsersOptions, 101) = "N" Then MunTranPaymentQue.Enabled = False
        If GetChar(v_UsersOptions, 42) = "N" Then MunTranHostWIP.Enabled = False
        If GetChar(v_UsersOptions, 43) = "N" Then MunTranRemoteWIP.Enabled = False
        If GetChar(v_UsersOptions, 45) = "N" Then MunPurchaseOrder.Enabled = False : MunPurchaseOrderHistory.Enabled = False : MunPurchaseOrderHistoryItems.Enabled = True
        ' Global purchase orders need flag 45, company 001 and, on the next line, a non-empty
        ' first warehouse code. Failing any one of the three disables the item.
        If GetChar(v_UsersOptions, 45) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunPurchaseOrderGlobal.Enabled = False
        If ValidationUtilities.f_IsStringEmpty(v_cWarehouseCodes(1)) = True Then MunPurchaseOrderGlobal.Enabled = False
        If GetChar(v_UsersOptions, 47) = "N" Then MunPurchaseOpenItems.Enabled = False
        If GetChar(v_UsersOptions, 48) = "N" Then MunPurchaseTransfers.Enabled = False
        If GetChar(v_UsersOptions, 49) = "N" Then MunPurchaseTransfersIN.Enabled = False
        If GetChar(v_UsersOptions, 50) = "N" Then MunPurchaseTransfersOUT.Enabled = False
        If GetChar(v_UsersOptions, 55) = "N" Then MunTranOnHandInquiry.Enabled = False : MunTranOnHandInquiryHome.Enabled = False : MunTranOnHandInquirySingle.Enabled = False : Link_OrdersOnhandInquiry.Enabled = False
        ' From here the general ledger and payables items each need both their flag and company
        ' 001. Any company whose number does not start with 001 never gets these screens, whatever
        ' its flags say.
        If GetChar(v_UsersOptions, 58) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunGLJournal.Enabled = False
        If GetChar(v_UsersOptions, 59) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunGLJournalHistory.Enabled = False
        If GetChar(v_UsersOptions, 60) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunPayablesApproveToPay.Enabled = False
        ' Flag 60 gates both approve-to-pay and business status, and flag 61 on the next lines
        ' gates both the chart of accounts and business status setup. Granting either flag
        ' therefore grants both of its screens.
        If GetChar(v_UsersOptions, 60) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunGLBusStatus.Enabled = False
        If GetChar(v_UsersOptions, 61) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunSysChartOfAccounts.Enabled = False
        If GetChar(v_UsersOptions, 61) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunSysBusStatusSetup.Enabled = False
        If GetChar(v_UsersOptions, 63) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunPayablesPayables.Enabled = False : MunPayablesPayablesCredit.Enabled = False
        If GetChar(v_UsersOptions, 64) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunPayablesPayments.Enabled = False : MunPayablesProcessPayments.Enabled = False
        If GetChar(v_UsersOptions, 65) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunPayablesCheckRegister.Enabled = False
        If GetChar(v_UsersOptions, 68) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunGLCloseGL.Enabled = False
        If GetChar(v_UsersOptions, 68) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunGLCloseBS.Enabled = False
        If GetChar(v_UsersOptions, 69) = "N" Then MunUtilitySysStatus.Enabled = False
        If GetChar(v_UsersOptions, 70) = "N" Then MunRptWorkOpenWork.Enabled = False
        If GetChar(v_UsersOptions, 71) = "N" Then MunRptWorkOpenAlloc.Enabled = False : MunRptWorkOpenCorSamples.Enabled = False
        ' Flag 72 spans three lines and covers the sales ledger, ledger by customer, sales by
        ' type, period sales and calendar sales. The item ledger has its own flag 73, and the
        ' sales tax ledger has flag 91.
        If GetChar(v_UsersOptions, 72) = "N" Then MunRptSalesSalesLedger.Enabled = False : MunRptSalesSalesLedgerCust.Enabled = False : MunRptSalesSalesByType.Enabled = False
        If GetChar(v_UsersOptions, 72) = "N" Then MunRptSalesPrdSales.Enabled = False
        If GetChar(v_UsersOptions, 72) = "N" Then MunRptSalesCalendarSls.Enabled = False
        If GetChar(v_UsersOptions, 73) = "N" Then MunRptSalesSalesLedgerItem.Enabled = False
        If GetChar(v_UsersOptions, 91) = "N" Then MunRptSalesSalesTaxLedger.Enabled = False
        ' Flag 74 covers aging, invoices, the invoice print queue and both email report items. The
        ' two email items are tested again at the end against flag 102 and company 001, so all
        ' three conditions must pass for them to stay on.
        If GetChar(v_UsersOptions, 74) = "N" Then MunRptArAging.Enabled = False : MunRptArInvoice.Enabled = False : MunRptArInvPrtQue.Enabled = False : MunRptArInvEmail.Enabled = False : MunRptArStmEmail.Enabled = False
        ' The open credit card report needs both flag 74 and company 001, unlike the other flag 74
        ' items.
        If GetChar(v_UsersOptions, 74) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunRptSalesOpenCreditCards.Enabled = False
        If GetChar(v_UsersOptions, 75) = "N" Then MunRptArStatements.Enabled = False
        If GetChar(v_UsersOptions, 76) = "N" Then MunRptArPayments.Enabled = False
        If GetChar(v_UsersOptions, 77) = "N" Then MunRptArOpenCredits.Enabled = False
        If GetChar(v_UsersOptions, 78) = "N" Then MunRptInvtUsage.Enabled = False
        If GetChar(v_UsersOptions, 79) = "N" Then MunRptInvtValue.Enabled = False
        If GetChar(v_UsersOptions, 80) = "N" Then MunRptInvtSales.Enabled = False : MunRptInvtSalesBrowse.Enabled = False
        If GetChar(v_UsersOptions, 81) = "N" Then MunRptInvtReOrder.Enabled = False
        If GetChar(v_UsersOptions, 82) = "N" Then MunRptInvtPriceList.Enabled = False
        If GetChar(v_UsersOptions, 83) = "N" Then MunRptInvtCountSheet.Enabled = False
        If GetChar(v_UsersOptions, 94) = "N" Then MunRptInvtItemLabels.Enabled = False : MunRptInvtItemNoLabels.Enabled = False
        If GetChar(v_UsersOptions, 100) = "N" Then MunRptInvtLostSls.Enabled = False
        If GetChar(v_UsersOptions, 92) = "N" Then MunRptCustomerAcct.Enabled = False
        If GetChar(v_UsersOptions, 93) = "N" Then MunRptCustomerLabels.Enabled = False : MunRptFormLetters.Enabled = False : MunRptCustBatchLetters.Enabled = False : MunRptCustBatchLabels.Enabled = True
        ' Global price needs company 001 on top of flag 84, while the inventory export on the next
        ' line depends on flag 84 alone.
        If GetChar(v_UsersOptions, 84) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunUtilityGlobalPrice.Enabled = False
        If GetChar(v_UsersOptions, 84) = "N" Then MunUtilityExportInvtventory.Enabled = False : MunUtilityExportInvtventoryAPT.Enabled = True : MunUtilityExportDiscountStructure.Enabled = False
        ' Flag 85 with company 001 gates the payables history, cash requirements and
        ' approve-to-pay reports together.
        If GetChar(v_UsersOptions, 85) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunRptApHistory.Enabled = False : MunRptApCashRequirements.Enabled = False : MunRptApApproveToPay.Enabled = False
        If GetChar(v_UsersOptions, 86) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunRptApPayments.Enabled = False
        If GetChar(v_UsersOptions, 87) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunUtilityResetAcctBal.Enabled = False
        If GetChar(v_UsersOptions, 88) = "N" Then MunUtilityResetInvtAloc.Enabled = False
        If GetChar(v_UsersOptions, 89) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunUtilityClearOrphan.Enabled = False
        If GetChar(v_UsersOptions, 95) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunUtilityPurgeHist.Enabled = False
        If GetChar(v_UsersOptions, 90) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunUtilityActCustRepts.Enabled = False
        ' Mass email and the two emailing report items share flag 102 and the company 001
        ' requirement. The report items may already be off from flag 74; these lines can only
        ' leave them off or turn them off.
        If GetChar(v_UsersOptions, 102) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunSendMassEmail.Enabled = False
        If GetChar(v_UsersOptions, 102) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunRptArInvEmail.Enabled = False
        If GetChar(v_UsersOptions, 102) = "N" Or Mid(v_CompNo, 1, 3) <> "001" Then MunRptArStmEmail.Enabled = False

        ' Called last on every run, after all Enabled states and the inventory-home label are
        ' settled.
        p_SysMemoryTest()

    End Sub

End Class
