Option Explicit On
Option Strict Off

Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Math
Imports EvmeRel.Main
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refuses to switch while any tracked window is open. The scan covers slots 0 to 24 only, so a
    ''' slot outside that range would not block the switch.
    ''' </summary>
    Private Sub LinkChgWarehouse_Click(sender As Object, e As EventArgs) Handles LinkChgWarehouse.Click
        Dim v_IsOpenForms As Boolean = False
        ' One True is enough. For example, an open order window (slot 2) sets v_IsOpenForms, and
        ' the switch stops with the warning below.
        For X = 0 To 24
            If v_OpenFormsL(X) = True Then
                v_IsOpenForms = True
            End If
        Next X
        If v_IsOpenForms Then
            v_Msg = "You Must Close all running window sessions before changing warehouse..." & vbCr &
                    "If this is not the case, then Close EvmeRel 2015 and reload..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' v_CompNo is overwritten with the marker "ZZZ" before AssignComp runs. The old code is
        ' kept here so it can be put back if the dialog leaves the marker in place.
        Dim v_TmpCompNo As String = v_CompNo
        v_CompNo = "ZZZ"
        ' Hands the trimmed v_UserWareHouseAccess to AssignComp through slot 2 of the shared value
        ' store. It must be stored before the dialog is created.
        p_PassValuesC(2, Trim(v_UserWareHouseAccess))

        Using xForm As New AssignComp
            ' AssignComp receives only the user name. After ShowDialog returns, this method judges
            ' the outcome solely by whether v_CompNo has moved off "ZZZ".
            xForm.ReceiveVars(v_UserSelName)
            xForm.TopLevel = True
            xForm.ShowDialog()
            xForm.Dispose()
        End Using
        ' Set whether or not a new warehouse was picked.
        v_HasLogOn = True
        ' A changed code means a switch happened. The info panel is rebuilt from the new v_CompNo,
        ' user, license and application info, SysSetMenu is run again, and the cached SubInvtList
        ' table is emptied so rows loaded for the previous warehouse are not kept.
        If v_CompNo <> "ZZZ" Then
            MainInfo.Text = "Warehouse:    " & Trim(v_CompNo) & vbCrLf & "UserName:     " & Trim(v_UserSelName) & vbCrLf &
            "User License: " & Trim(v_UserIDlicense) & vbCrLf & "______________________________________________" & vbCrLf &
            "Product Version: " & Trim(v_ProductVersion) & "   Build: " & Trim(My.Application.Info.Trademark.ToString) & vbCrLf &
            Trim(My.Application.Info.Copyright.ToString) & " - " & Trim(My.Application.Info.CompanyName.ToString) & " - All rights reserved."
            SysSetMenu()
            v_DataSetCloneInvtList.Tables("SubInvtList").Clear()
            Exit Sub
        Else
            ' The marker is still in place, so the earlier warehouse code is restored and nothing
            ' else changes.
            v_CompNo = v_TmpCompNo
        End If
    End Sub
    ''' <summary>
    ''' Dialog entries such as this one skip the open-window slots, because ShowDialog blocks this
    ''' menu until the dialog closes. Unlike most dialog entries here, no license test follows.
    ''' </summary>
    Private Sub UtilityAdminComboBox_Click(sender As Object, e As EventArgs) Handles UtilityAdminComboBox.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New SelOptions
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' AdminMenu is reached only when the value AdPassword leaves in return slot 25 matches the
    ''' expected password, the AdminPassword setting, which this method handed to the dialog
    ''' beforehand.
    ''' </summary>
    Private Sub UtilityAdminBrowse_Click(sender As Object, e As EventArgs) Handles UtilityAdminBrowse.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Dim v_Password As String = My.MySettings.Default.AdminPassword
        Using xForm As New AdPassword
            xForm.ReceiveVars(v_Password)
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using

        ' Trim removes surrounding spaces from the returned entry, but the match is otherwise
        ' exact under the default binary string comparison. A mismatch shows the warning and
        ' returns without opening AdminMenu.
        If Trim(f_ReturnValuesC(25, 1)) <> v_Password Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        Using xForm As New AdminMenu()
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' DelStartUp opens modally, with no license test afterwards.
    ''' </summary>
    Private Sub UtilityAdminNewStartup_Click(sender As Object, e As EventArgs) Handles UtilityAdminNewStartup.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New DelStartUp
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Each security dialog ends with MainMenu_TestLic, so the license is checked again every time
    ''' one closes.
    ''' </summary>
    Private Sub MunSysSecurityUsers_Click(sender As Object, e As EventArgs) Handles MunSysSecurityUsers.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New UsersForm
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysSecuritySystem_Click(sender As Object, e As EventArgs) Handles MunSysSecuritySystem.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New Security
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysSecurityUnlock_Click(sender As Object, e As EventArgs) Handles MunSysSecurityUnlock.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New SeePasswords
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysSecurityUserGroups_Click(sender As Object, e As EventArgs) Handles MunSysSecurityUserGroups.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New UserGroup
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysWarehouse_Click(sender As Object, e As EventArgs) Handles MunSysWarehouse.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New Warehouse
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSystemCatalog_Click(sender As Object, e As EventArgs) Handles MunSysCatalog.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New Catalog
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Lookup tables are edited in modal windows that use no open-window slot. They can therefore
    ''' be opened while a tracked modeless area, such as customers, is still open.
    ''' </summary>
    Private Sub MunSysLookUpMisc1_Click(sender As Object, e As EventArgs) Handles MunSysLookUpMisc1.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New LookUp1
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpTerr_Click(sender As Object, e As EventArgs) Handles MunSysLookUpTerr.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New LookUp2
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpRoute_Click(sender As Object, e As EventArgs) Handles MunSysLookUpRoute.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New LookUp3
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpTerms_Click(sender As Object, e As EventArgs) Handles MunSysLookUpTerms.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New Terms
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpZipCodes_Click(sender As Object, e As EventArgs) Handles MunSysLookUpZipCodes.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New ZipCode
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpStates_Click(sender As Object, e As EventArgs) Handles MunSysLookUpStates.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New States
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpTaxCodes_Click(sender As Object, e As EventArgs) Handles MunSysLookUpTaxCodes.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New TaxCode
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpInches_Click(sender As Object, e As EventArgs) Handles MunSysLookUpInches.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New UnitInches
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysLookUpMatrix_Click(sender As Object, e As EventArgs) Handles MunSysLookUpMatrix.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New ChopMatrix
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' This Widths entry opens UserSelOptions, with no mode string.
    ''' </summary>
    Private Sub MunSysLookUpWidths_Click(sender As Object, e As EventArgs) Handles MunSysLookUpWidths.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New UserSelOptions
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysChartOfAccounts_Click(sender As Object, e As EventArgs) Handles MunSysChartOfAccounts.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New ChartAccounts
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysBusStatusSetup_Click(sender As Object, e As EventArgs) Handles MunSysBusStatusSetup.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New AdBusStatus
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysUserDefaults_Click(sender As Object, e As EventArgs) Handles MunSysUserDefaults.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New UserDefaults
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunSysFormLettersSetup_Click(sender As Object, e As EventArgs) Handles MunSysFormLettersSetup.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New RptSetUp
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Vendors open modally, unlike customers and inventory, so no slot is needed to keep them to a
    ''' single window.
    ''' </summary>
    Private Sub MunFileVendor_Click(sender As Object, e As EventArgs) Handles MunFileVendor.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New Vendor
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Shared by the menu item and the global customer link. The slot is checked first, so a second
    ''' click reports the open window instead of loading another copy.
    ''' </summary>
    Private Sub MunFileCustomer_Click(sender As Object, e As EventArgs) Handles MunFileCustomer.Click, Link_CustomerGlobal.Click
        If v_OpenFormsL(0) = True Then
            p_FormIsOpenMsg(0)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        ' Global customer loading is the only customer path that asks first in remote mode. Any
        ' answer other than "No" goes ahead.
        If v_cWareHouseOpt(7) Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' The slot is marked before Show, and nothing in this menu resets it. Whatever closes the
        ' customer window must clear slot 0, or later customer entries and warehouse changes stay
        ' blocked.
        v_OpenFormsL(0) = True
        Dim xForm As New Customer
        ' Mode "ZZ" is the same string that the global payment and open-credit entries pass.
        xForm.ReceiveVars("ZZ")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Single-customer entry has no remote-mode prompt and passes "CL" instead of "ZZ".
    ''' </summary>
    Private Sub MunFileCustomerSingle_Click(sender As Object, e As EventArgs) Handles MunFileCustomerSingle.Click, Link_CustomerSingle.Click
        If v_OpenFormsL(0) = True Then
            p_FormIsOpenMsg(0)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(0) = True
        Dim xForm As New Customer
        xForm.ReceiveVars("CL")
        xForm.TopLevel = True
        xForm.Show()

    End Sub
    ''' <summary>
    ''' Alternates a customer selection dialog and a modal customer window until CustSelection
    ''' returns the literal text "Nothing" in return slot 10.
    ''' </summary>
    Private Sub OldMunFileCustomerSingle_Click(sender As Object, e As EventArgs)
        If v_OpenFormsL(0) = True Then
            p_FormIsOpenMsg(0)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Dim v_CxStatus As Boolean = True
        Dim v_SelCx As String = ""
        While v_CxStatus = True
            Using xForm As New CustSelection
                xForm.ReceiveVars("C")
                xForm.TopLevel = True
                xForm.ShowDialog()
            End Using
            ' Return slot 10 holds the selected customer. The test is against the trimmed word
            ' "Nothing", so a returned value with exactly that text also ends the loop.
            v_SelCx = f_ReturnValuesC(10, 1)
            If Trim(v_SelCx) = "Nothing" Then
                v_CxStatus = False
                Exit Sub
            End If
            v_OpenFormsL(0) = True
            Using xForm As New Customer
                xForm.ReceiveVars(v_SelCx)
                xForm.TopLevel = True
                xForm.ShowDialog()
            End Using
        End While

    End Sub
    ''' <summary>
    ''' Menu inventory always starts in mode "H", while the home link below may start it in "G".
    ''' </summary>
    Private Sub MunFileInventory_Click(sender As Object, e As EventArgs) Handles MunFileInventory.Click
        If v_OpenFormsL(1) = True Then
            p_FormIsOpenMsg(1)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(1) = True
        Dim xForm As New Inventory
        xForm.ReceiveVars("H")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    Private Sub Link_InventoryHome_Click(sender As Object, e As EventArgs) Handles Link_InventoryHome.Click
        If v_OpenFormsL(1) = True Then
            p_FormIsOpenMsg(1)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(1) = True
        Dim v_Start2 As String = "H"
        ' Falls back to "G" only when the first warehouse code is empty and remote mode is off.
        ' For example, with code 1 blank and v_cWareHouseOpt(7) False the window starts in "G",
        ' but with remote mode on it stays "H" and no prompt is shown.
        If f_IsStringEmpty(v_cWarehouseCodes(1)) And v_cWareHouseOpt(7) = False Then v_Start2 = "G"
        Dim xForm As New Inventory
        xForm.ReceiveVars(v_Start2)
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    Private Sub MunFileInventoryGlobal_Click(sender As Object, e As EventArgs) Handles MunFileInventoryGlobal.Click
        If v_OpenFormsL(1) = True Then
            p_FormIsOpenMsg(1)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        ' Global inventory asks first in remote mode. Answering "No" returns before slot 1 is
        ' marked, so inventory can still be opened later.
        If v_cWareHouseOpt(7) Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        v_OpenFormsL(1) = True
        Dim xForm As New Inventory
        xForm.ReceiveVars("G")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Single-item inventory passes "S" and has no remote-mode prompt.
    ''' </summary>
    Private Sub MunFileInventorySingle_Click(sender As Object, e As EventArgs) Handles MunFileInventorySingle.Click, Link_InventorySingle.Click
        If v_OpenFormsL(1) = True Then
            p_FormIsOpenMsg(1)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(1) = True
        Dim xForm As New Inventory
        xForm.ReceiveVars("S")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Sales calls use slot 19, apart from customers, so both windows can be open together.
    ''' </summary>
    Private Sub MunFileSalesCallSys_Click(sender As Object, e As EventArgs) Handles MunFileSalesCallSys.Click
        If v_OpenFormsL(19) = True Then
            p_FormIsOpenMsg(19)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(19) = True
        Dim xForm As New SalesCallFM
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Class, global and on-sale discounts share the SysDisc window and are told apart only by the
    ''' mode string "1", "2" or "3".
    ''' </summary>
    Private Sub MunDiscountsClass_Click(sender As Object, e As EventArgs) Handles MunDiscountsClass.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New SysDisc
            xForm.ReceiveVars("1")
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunDiscountsGlobal_Click(sender As Object, e As EventArgs) Handles MunDiscountsGlobal.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New SysDisc
            xForm.ReceiveVars("2")
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    Private Sub MunDiscountsOnSale_Click(sender As Object, e As EventArgs) Handles MunDiscountsOnSale.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New SysDisc
            xForm.ReceiveVars("3")
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' The headers entry opens SalesCall modally, which is a different class from the SalesCallFM
    ''' window tracked in slot 19.
    ''' </summary>
    Private Sub MunSysHeaders_Click(sender As Object, e As EventArgs) Handles MunSysHeaders.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Using xForm As New SalesCall
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Every order, edit, confirm, removal, shipment and undo window below shares slot 2, so only
    ''' one of them can be open at a time.
    ''' </summary>
    Private Sub MunTranOrder_Click(sender As Object, e As EventArgs) Handles MunTranOrder.Click, Link_OrdersHome.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(2) = True
        Dim xForm As New OrderEntry
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    Private Sub MunTranOrderMulti_Click(sender As Object, e As EventArgs) Handles MunTranOrderMulti.Click, Link_OrdersMulti.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        ' Multi-order entry (OrderEntry3) is the only order path that asks the remote-mode
        ' question.
        If v_cWareHouseOpt(7) Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        v_OpenFormsL(2) = True
        Dim xForm As New OrderEntry3
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    Private Sub MunTranCreateEdit_Click(sender As Object, e As EventArgs) Handles MunTranCreateEdit.Click, Link_OrdersSingleEdit.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(2) = True
        Dim xForm As New EditOrders
        xForm.ReceiveVars("E")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Confirm and post both open ShipOrders. Mode "C" here and "P" in the shipments handler mark
    ''' which of the two menu actions opened it.
    ''' </summary>
    Private Sub MunTranConfirm_Click(sender As Object, e As EventArgs) Handles MunTranConfirm.Click, Link_OrdersSingleConfirmSingle.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(2) = True
        Dim xForm As New ShipOrders
        xForm.ReceiveVars("C")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Batch confirm and batch removal pass no mode string, but they still occupy slot 2.
    ''' </summary>
    Private Sub MunTranConfirmBatch_Click(sender As Object, e As EventArgs) Handles MunTranConfirmBatch.Click, Link_OrdersSingleConfirmBatch.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(2) = True
        Dim xForm As New HostConfirm
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    Private Sub MunTranBatchRemoval_Click(sender As Object, e As EventArgs) Handles MunTranBatchRemoval.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(2) = True
        Dim xForm As New HostRemove
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    Private Sub MunTranShipments_Click(sender As Object, e As EventArgs) Handles MunTranShipments.Click, Link_OrdersSinglePost.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(2) = True
        Dim xForm As New ShipOrders
        xForm.ReceiveVars("P")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Undo uses its own ShipOrdersUnDo class, yet passes "P" like posting and also occupies slot
    ''' 2.
    ''' </summary>
    Private Sub MunTranShipmentsUnDo_Click(sender As Object, e As EventArgs) Handles MunTranShipmentsUnDo.Click
        If v_OpenFormsL(2) = True Then
            p_FormIsOpenMsg(2)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(2) = True
        Dim xForm As New ShipOrdersUnDo
        xForm.ReceiveVars("P")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' The print queue has its own slot 18, so it can run beside an order window.
    ''' </summary>
    Private Sub MunTranPrtQue_Click(sender As Object, e As EventArgs) Handles MunTranPrtQue.Click, Link_OrdersPrtQue.Click
        If v_OpenFormsL(18) = True Then
            p_FormIsOpenMsg(18)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(18) = True
        Dim xForm As New PrintQue
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' After the remote-mode question, f_GetStrDate runs and v_StrToDayDate is copied into slot 45,
    ''' so the value is in place before the Payment window is created.
    ''' </summary>
    Private Sub MunTranPayments_Click(sender As Object, e As EventArgs) Handles MunTranPayments.Click
        If v_OpenFormsL(3) = True Then
            p_FormIsOpenMsg(3)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        If v_cWareHouseOpt(7) Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        f_GetStrDate(True)
        p_PassValuesC(45, v_StrToDayDate)
        v_OpenFormsL(3) = True
        Dim xForm As New Payment
        xForm.ReceiveVars("ZZ")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Single-customer payments repeat selection followed by a modal Payment window. The date is
    ''' stored once before the loop, so every pass reuses the same slot 45 value, even if the
    ''' session crosses midnight.
    ''' </summary>
    Private Sub MunTranPaymentsSingle_Click(sender As Object, e As EventArgs) Handles MunTranPaymentsSingle.Click
        If v_OpenFormsL(3) = True Then
            p_FormIsOpenMsg(3)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        f_GetStrDate(True)
        p_PassValuesC(45, v_StrToDayDate)
        Dim v_CxStatus As Boolean = True
        Dim v_SelCx As String = ""
        While v_CxStatus = True
            Using xForm As New CustSelection
                xForm.ReceiveVars("P")
                xForm.TopLevel = True
                xForm.ShowDialog()
            End Using
            v_SelCx = f_ReturnValuesC(10, 1)
            ' Leaving through Exit Sub skips any license test, unlike the undo-application loop
            ' below.
            If Trim(v_SelCx) = "Nothing" Then
                v_CxStatus = False
                Exit Sub
            End If
            v_OpenFormsL(3) = True
            Using xForm As New Payment
                xForm.ReceiveVars(v_SelCx)
                xForm.TopLevel = True
                xForm.ShowDialog()
            End Using
        End While
    End Sub
    ''' <summary>
    ''' The payment queue shares slot 3 with both payment entries, so it cannot open beside either
    ''' of them.
    ''' </summary>
    Private Sub MunTranPaymentQue_Click(sender As Object, e As EventArgs) Handles MunTranPaymentQue.Click
        If v_OpenFormsL(3) = True Then
            p_FormIsOpenMsg(3)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(3) = True
        Dim xForm As New PaymentQue
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Open credits use slot 4 and pass "ZZ", the same mode string as the global customer and
    ''' payment windows.
    ''' </summary>
    Private Sub MunTranOpenCredits_Click(sender As Object, e As EventArgs) Handles MunTranOpenCredits.Click
        If v_OpenFormsL(4) = True Then
            p_FormIsOpenMsg(4)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(4) = True
        Dim xForm As New OpenCredit
        xForm.ReceiveVars("ZZ")
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' Voiding a payment is modal and has no slot, but it still asks the remote-mode question and
    ''' runs a license test afterwards.
    ''' </summary>
    Private Sub MunTranVoidPayment_Click(sender As Object, e As EventArgs) Handles MunTranVoidPayment.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        If v_cWareHouseOpt(7) Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        Using xForm As New VoidPayment
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Repeats selection in mode "V" and a modal VoidPayApp until "Nothing" comes back. Exit While,
    ''' not Exit Sub, ends the loop, so MainMenu_TestLic still runs once at the end.
    ''' </summary>
    Private Sub MunTranUnDoPaymentApp_Click(sender As Object, e As EventArgs) Handles MunTranUnDoPaymentApp.Click
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        Dim v_CxStatus As Boolean = True
        Dim v_SelCx As String = ""
        While v_CxStatus = True
            Using xForm As New CustSelection
                xForm.ReceiveVars("V")
                xForm.TopLevel = True
                xForm.ShowDialog()
            End Using
            v_SelCx = f_ReturnValuesC(10, 1)
            If Trim(v_SelCx) = "Nothing" Then
                v_CxStatus = False
                Exit While
            End If
            Using xForm As New VoidPayApp
                xForm.ReceiveVars(v_SelCx)
                xForm.TopLevel = True
                xForm.ShowDialog()
            End Using
        End While
        MainMenu_TestLic()
    End Sub
    ''' <summary>
    ''' Host and remote work-in-progress windows use separate slots 5 and 6, so both may be open at
    ''' once.
    ''' </summary>
    Private Sub MunTranHostWIP_Click(sender As Object, e As EventArgs) Handles MunTranHostWIP.Click
        If v_OpenFormsL(5) = True Then
            p_FormIsOpenMsg(5)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(5) = True
        Dim xForm As New HostWIP
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    Private Sub MunTranRemoteWIP_Click(sender As Object, e As EventArgs) Handles MunTranRemoteWIP.Click
        If v_OpenFormsL(6) = True Then
            p_FormIsOpenMsg(6)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        v_OpenFormsL(6) = True
        Dim xForm As New RemoteWIP
        xForm.TopLevel = True
        xForm.Show()
    End Sub
    ''' <summary>
    ''' On-hand inquiry uses slot 13, asks first in remote mode, and starts in mode "G" like global
    ''' inventory.
    ''' </summary>
    Private Sub MunTranOnHandInquiry_Click(sender As Object, e As EventArgs) Handles MunTranOnHandInquiry.Click
        If v_OpenFormsL(13) = True Then
            p_FormIsOpenMsg(13)
            Exit Sub
        End If
        p_SysMemoryTest()
        If v_IsMemoryOverLimit Then Exit Sub
        If v_cWareHouseOpt(7) Then
            v_Msg = v_RemoteModeMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        v_OpenFormsL(13) = True
        Dim xForm As New InqOnHand
        xForm.ReceiveVars("G")
        xForm.TopLevel = True
        xForm.Show()
    End Sub

End Class
