Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ' *******************************************************************
    '
    '       Name: OrderUpdates
    '
    '       Description:  This object contains subroutines used to update
    '                     the orders database from multiple forms.
    '
    '      Functions contained within:       Subroutines contained within:
    '            None                              pp_UpdPrintQue
    '                                              pp_UpdPrintQue2
    '                                              pp_UpdFaxInv
    '                                              pp_UpdCustomKits
    '
    '
    ' *******************************************************************
    '

    ' *******************************************************************
    '
    '       Name:         pp_UpdPrintQue
    '
    '       Description:  This subroutine updates the Print Queue based on 
    '                     the information in the lost sales array.  If the
    '                     print queue has to be updated a record is first 
    '                     read and then validated.
    '
    '        Calls: 
    '         External:    Main.p_PassValuesC
    '         Internal:    None
    '
    '        Called by:    LostSales.pp_BuildRecord
    '                      and numerous place within GoodLostSales
    '
    '        Documented:   No
    '
    ' *******************************************************************
    '
    Private Sub pp_UpdPrintQue()

        ' Running count of queue rows; it seeds the key id of each appended row and grows by one
        ' per append, so appends in one run never reuse a number.
        Dim x_integer As Short
        Dim x_KeyLen As Short
        Dim x_LastKeyId As String
        Dim x_NewKeyId As String
        Dim x_Update As Boolean
        ' Per-order outcome: "D" until an open master row is found for the order, then "O".
        Dim x_Found As String
        ' Set once any queue row is changed, reused or added; it gates the single save after the
        ' loop.
        Dim x_FoundOrig As Boolean
        Dim x_NewOrderNo As String
        Dim x_DataTblPrtQueue As DataTable
        Dim x_DataTblLost As DataTable
        Dim x_DataRow As DataRow

        UpdTitle.Text = "Updating Print Queue"
        UpdTitle.Refresh()

        ' The whole queue is loaded so each order can be matched, recycled or appended against
        ' every existing entry.
        PrintQueueTableAdapter.Fill(Me.OrdersDataSet.PrintQueue)      'Read  print queue
        x_integer = PrintQueueBindingSource.Count                   ' Set number of records in print queue
        x_DataTblPrtQueue = Me.OrdersDataSet.PrintQueue
        x_DataTblLost = Me.OrdersDataSet.Master
        x_DataRow = Me.OrdersDataSet.PrintQueue.NewRow()
        ' Slot 8 is set to GOOD up front and only changed to NOGOOD if the save throws, so callers
        ' read slot 8 after the call to learn the outcome.
        Call Main.p_PassValuesC(8, "GOOD")

        ' An empty first order number means there is nothing to do; the routine leaves with slot 8
        ' still GOOD and no save.
        If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cLostSalesUpdAry(0, 0)) Then
            GoTo BuildOutExit
        End If

        x_Update = False
        x_Found = ""
        x_NewOrderNo = ""
        x_FoundOrig = False
        x_LastKeyId = ""
        x_NewKeyId = ""
        x_KeyLen = 0

        ' Load the lost sales update array into our local variables
        For curRowLostSales As Integer = 0 To 499
            ' The array holds at most 500 rows, column 0 the order number and column 1 an action
            ' code; the first blank order number ends the list, so rows after a gap are never
            ' read.
            If Trim(DeclareSystemVar.v_cLostSalesUpdAry(curRowLostSales, 0)) = "" Then
                Exit For
            End If
            ' Each order starts as not found; only rows with action "U" are looked up, and any
            ' other code leaves the queue untouched for that order.
            x_Found = "D"
            x_NewOrderNo = DeclareSystemVar.v_cLostSalesUpdAry(curRowLostSales, 0)
            If DeclareSystemVar.v_cLostSalesUpdAry(curRowLostSales, 1) = "U" Then
                ' A fresh row is built per order because a row passed to Rows.Add below belongs to
                ' the table and must not be refilled for the next order.
                x_DataRow = Me.OrdersDataSet.PrintQueue.NewRow()
                ' Master is cleared and refilled for this order alone, and x_DataTblLost points at
                ' that same table, so the scan below sees only this order's master rows.
                OrdersDataSet.Master.Clear()
                MasterTableAdapter.FillByInvNo(OrdersDataSet.Master, x_NewOrderNo)
                For Each CurrentRow As DataRow In x_DataTblLost.Rows
                    ' Only an open master row (status "O") produces a queue entry; if none exists
                    ' the order stays "D" and its queue row is marked for removal below.
                    If CurrentRow("c_invno") = x_NewOrderNo AndAlso CurrentRow("c_statcode") = "O" Then
                        x_Found = "O"
                        x_DataRow("c_invno") = CurrentRow("c_invno")
                        ' The queue shows company and address joined by a dash, e.g. "North
                        ' Gallery" and "5 High St" give "North Gallery-5 High St".
                        x_DataRow("c_customer") = Trim(CurrentRow("c_company")) + "-" + _
                                                  Trim(CurrentRow("c_address"))
                        x_DataRow("c_warehouse") = CurrentRow("c_warehouse")
                        x_DataRow("c_custno") = CurrentRow("c_custno")
                        x_DataRow("c_terms") = CurrentRow("c_terms")
                        x_DataRow("c_totsale") = CurrentRow("c_totsale")
                        x_DataRow("c_dteadded") = CurrentRow("c_dteadded")
                        x_DataRow("c_dteupdated") = CurrentRow("c_dteupdated")
                        x_DataRow("c_dterequire") = CurrentRow("c_dterequire")
                        ' Null add-on and editor values become empty strings, so these queue
                        ' columns never receive DBNull.
                        x_DataRow("c_addon") = ""
                        If Not IsDBNull(CurrentRow("c_addon")) Then
                            x_DataRow("c_addon") = CurrentRow("c_addon")
                        End If
                        x_DataRow("c_typeorder") = CurrentRow("c_typeorder")
                        x_DataRow("c_statcode") = "O"
                        x_DataRow("c_userct") = CurrentRow("c_userct")
                        x_DataRow("c_usered") = ""
                        If Not IsDBNull(CurrentRow("c_usered")) Then
                            x_DataRow("c_usered") = CurrentRow("c_usered")
                        End If
                        ' New entries start unprinted, and the four spare columns get fixed
                        ' default values.
                        x_DataRow("c_printed") = False
                        x_DataRow("c_spare1") = "na"
                        x_DataRow("c_spare2") = False
                        x_DataRow("c_spare3") = "n"
                        x_DataRow("c_spare4") = "0"
                        Exit For
                    End If
                Next CurrentRow
                ' A new queue row is assumed to be needed until a matching or reusable row is
                ' found.
                x_Update = True
                For Each CurrentRow As Object In x_DataTblPrtQueue.Rows
                    ' Only the first queue row with this order number is handled, because Exit For
                    ' ends the scan after either outcome.
                    If CurrentRow.c_invno = x_NewOrderNo Then
                        ' The order is no longer open, so its queue row is marked "D", which frees
                        ' that row for reuse by a later order in this run or in a later call.
                        If x_Found = "D" Then
                            x_Update = False
                            x_FoundOrig = True
                            CurrentRow.c_statcode = "D"
                        End If
                        ' The order is still open, so the existing entry is refreshed in place and
                        ' set back to unprinted so it prints again; its invoice number, warehouse,
                        ' customer number, added date and key id are kept.
                        If x_Found = "O" Then
                            CurrentRow.c_customer = x_DataRow("c_customer")
                            CurrentRow.c_terms = x_DataRow("c_terms")
                            CurrentRow.c_totsale = x_DataRow("c_totsale")
                            CurrentRow.c_dteupdated = x_DataRow("c_dteupdated")
                            CurrentRow.c_dterequire = x_DataRow("c_dterequire")
                            CurrentRow.c_typeorder = x_DataRow("c_typeorder")
                            CurrentRow.c_addon = x_DataRow("c_addon")
                            CurrentRow.c_statcode = "O"
                            CurrentRow.c_userct = x_DataRow("c_userct")
                            CurrentRow.c_usered = x_DataRow("c_usered")
                            CurrentRow.c_printed = False
                            x_Update = False
                            x_FoundOrig = True
                        End If
                        Exit For
                    End If
                Next CurrentRow
                ' The order has no entry yet: the first row marked "D" is overwritten with all
                ' fields and keeps its own key id, so deleted entries are recycled before the
                ' table grows.
                If x_Update And x_Found = "O" Then
                    For Each CurrentRow As Object In x_DataTblPrtQueue.Rows
                        If CurrentRow.c_statcode = "D" Then
                            CurrentRow.c_invno = x_DataRow("c_invno")
                            CurrentRow.c_customer = x_DataRow("c_customer")
                            CurrentRow.c_warehouse = x_DataRow("c_warehouse")
                            CurrentRow.c_custno = x_DataRow("c_custno")
                            CurrentRow.c_terms = x_DataRow("c_terms")
                            CurrentRow.c_totsale = x_DataRow("c_totsale")
                            CurrentRow.c_dteadded = x_DataRow("c_dteadded")
                            CurrentRow.c_dteupdated = x_DataRow("c_dteupdated")
                            CurrentRow.c_dterequire = x_DataRow("c_dterequire")
                            CurrentRow.c_typeorder = x_DataRow("c_typeorder")
                            CurrentRow.c_addon = x_DataRow("c_addon")
                            CurrentRow.c_statcode = "O"
                            CurrentRow.c_userct = x_DataRow("c_userct")
                            CurrentRow.c_usered = x_DataRow("c_usered")
                            CurrentRow.c_printed = False
                            CurrentRow.c_spare1 = x_DataRow("c_spare1")
                            CurrentRow.c_spare2 = x_DataRow("c_spare2")
                            CurrentRow.c_spare3 = x_DataRow("c_spare3")
                            CurrentRow.c_spare4 = x_DataRow("c_spare4")
                            x_Update = False
                            x_FoundOrig = True
                            Exit For
                        End If
                    Next CurrentRow
                End If
                ' Still no row, so one is appended with a new key: with 41 rows, 42 is padded to
                ' "0000000042" (length 10), and Mid from position 3 for 8 characters gives
                ' "00000042"; only the last eight digits are ever kept.
                If x_Update And x_Found = "O" Then
                    x_LastKeyId = CStr(x_integer + 1)
                    x_LastKeyId = "00000000" + Trim(x_LastKeyId)
                    x_KeyLen = Len(Trim(x_LastKeyId))
                    x_NewKeyId = Microsoft.VisualBasic.Mid(x_LastKeyId, x_KeyLen - 7, 8)
                    x_DataRow("c_keyid") = x_NewKeyId
                    x_DataTblPrtQueue.Rows.Add(x_DataRow)
                    x_FoundOrig = True
                    ' Raised so the next append in this same loop gets the next number.
                    x_integer = x_integer + 1
                End If
            End If
        Next curRowLostSales

        ' One save covers every change made in the loop; if no row was touched, nothing is written
        ' and slot 8 stays GOOD.
        If x_FoundOrig Then
            Try
                Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)  'Update Update database
            Catch ex As Exception
                Call Main.p_PassValuesC(8, "NOGOOD")
            End Try
        End If

BuildOutExit:

    End Sub

    ' *******************************************************************
    '
    '       Name:         pp_UpdPrintQue2
    '
    '       Description:  This subroutine updates the Print Queue based on 
    '                     the information that is passed where the record
    '                     is set to printed.
    '                     
    '
    '        Calls: 
    '         External:    Main.f_ReturnValuesC
    '                      Main.p_PassValuesC
    '         Internal:    None
    '
    '        Called by:    LostSales.pp_BuildRecord
    '                      and numerous place within GoodLostSales
    '
    '        Documented:   No
    '
    ' *******************************************************************
    '
    Private Sub pp_UpdPrintQue2()

        Dim x_InvNo As String
        Dim x_Update As Boolean
        Dim x_DataTblPrtQueue As DataTable

        UpdTitle.Text = "Updating Print Queue"
        UpdTitle.Refresh()

        ' The invoice number arrives in slot 8 and must be read before the next line overwrites
        ' that same slot with the GOOD result flag.
        x_InvNo = Trim(Main.f_ReturnValuesC(8, 1))
        Call Main.p_PassValuesC(8, "GOOD")

        ' A blank invoice number leaves with GOOD and no database read.
        If ValidationUtilities.f_IsStringEmpty(x_InvNo) Then
            GoTo BuildOutExit
        End If

        ' Only this invoice's queue rows are loaded, and the loop flags every matching row as
        ' printed, not just the first.
        PrintQueueTableAdapter.FillByInvNo(Me.OrdersDataSet.PrintQueue, x_InvNo)      'Read  print queue
        x_DataTblPrtQueue = Me.OrdersDataSet.PrintQueue
        x_Update = False

        For Each CurrentRow As Object In x_DataTblPrtQueue.Rows
            If CurrentRow.c_invno = x_InvNo Then
                x_Update = True
                CurrentRow.c_printed = True
            End If
        Next CurrentRow

        ' If the invoice has no queue row, nothing is saved and slot 8 stays GOOD.
        If x_Update Then
            Try
                Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)  'Update Update database
            Catch ex As Exception
                Call Main.p_PassValuesC(8, "NOGOOD")
            End Try
        End If

BuildOutExit:

    End Sub

    ' *******************************************************************
    '
    '       Name:         pp_UpdFaxInv
    '
    '       Description:  This subroutine updates the fax status on the 
    '                     order when it is emailed or faxed to an 
    '                     external source (customer or vendor).
    '
    '        Calls: 
    '         External:    Main.f_ReturnValuesC
    '                      Main.p_PassValuesC
    '         Internal:    None
    '
    '        Called by:    LostSales.pp_BuildRecord
    '                      and numerous place within GoodLostSales
    '
    '        Documented:   No
    '
    ' *******************************************************************
    '
    Private Sub pp_UpdFaxInv()

        Dim x_InvNo As String
        Dim x_FaxMode As String
        Dim x_InvOrRetrn As String
        Dim x_Update As Boolean
        Dim x_DataTblInv As DataTable

        UpdTitle.Text = "Updating Invoice Fax/eMail Queue"
        UpdTitle.Refresh()

        ' Slots 8, 7 and 6 carry the invoice number, the send mode and the document type; all
        ' three are read before slot 8 is reused for the result.
        x_InvNo = Trim(Main.f_ReturnValuesC(8, 1))
        x_FaxMode = Trim(Main.f_ReturnValuesC(7, 1))
        x_InvOrRetrn = Trim(Main.f_ReturnValuesC(6, 1))
        Call Main.p_PassValuesC(8, "GOOD")

        If ValidationUtilities.f_IsStringEmpty(x_InvNo) Then
            GoTo BuildOutExit
        End If

        ' Type "I" loads the Invoice table; any other type code loads Master.
        If x_InvOrRetrn = "I" Then
            InvoiceTableAdapter.FillByInvNo(Me.OrdersDataSet.Invoice, x_InvNo)
        Else
            MasterTableAdapter.FillByInvNo(Me.OrdersDataSet.Master, x_InvNo)
        End If
        x_DataTblInv = Me.OrdersDataSet.Invoice
        ' Type "R" switches the scanned rows to Master; type "I" scans Invoice.
        If x_InvOrRetrn = "R" Then
            x_DataTblInv = Me.OrdersDataSet.Master
        End If
        x_Update = False

        For Each CurrentRow As Object In x_DataTblInv.Rows
            If CurrentRow.c_invno = x_InvNo Then
                ' c_usered is handled as three one-character flags; mode "E" sets the first to "Y"
                ' and keeps the other two, e.g. "NNN" becomes "YNN".
                If x_FaxMode = "E" Then
                    CurrentRow.c_usered = "Y" + Microsoft.VisualBasic.Mid(CurrentRow.c_usered, 2, 2)
                End If
                ' Mode "P" sets the second flag and keeps the first and third, e.g. "NNN" becomes
                ' "NYN"; a shorter value comes back shorter, since Mid returns an empty string
                ' past the end, so "N" becomes "NY".
                If x_FaxMode = ("P") Then
                    CurrentRow.c_usered = Microsoft.VisualBasic.Mid(CurrentRow.c_usered, 1, 1) + "Y" + Microsoft.VisualBasic.Mid(CurrentRow.c_usered, 3, 1)
                End If
                ' The row counts as changed even when the mode is neither "E" nor "P", so a save
                ' still follows.
                x_Update = True
            End If
        Next CurrentRow

        If x_Update Then
            Try
                Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)  'Update Update database
            Catch ex As Exception
                Call Main.p_PassValuesC(8, "NOGOOD")
            End Try
        End If

BuildOutExit:

    End Sub

    ' *******************************************************************
    '
    '       Name:         pp_UpdCustomKits
    '
    '       Description:  This subroutine updates a custom kit based on 
    '                     the information in the detail record
    '                     
    '
    '        Calls: 
    '         External:    Main.f_ReturnValuesC
    '                      Main.p_PassValuesC
    '         Internal:    None
    '
    '        Called by:    OrderUpdates.pp_Select
    '                      and numerous place within GoodLostSales
    '
    '        Documented:   No
    '
    ' *******************************************************************
    '
    Private Sub pp_UpdCustomKits()

        Dim x_Update As Boolean
        Dim x_InvNo As String
        Dim x_NewInv As String
        Dim x_DataTblCustomKit As DataTable
        Dim x_DataRow As DataRow

        UpdTitle.Text = "Loading Current Custom Frame Kits"
        UpdTitle.Refresh()

        x_Update = False
        ' Slot 19 holds the current invoice number; slot 20 holds either the new invoice number or
        ' the word Remove00, which asks for deletion instead of a move.
        x_InvNo = Main.f_ReturnValuesC(19, 1)
        x_NewInv = Main.f_ReturnValuesC(20, 1)
        ' Only the kit lines of the current invoice are loaded, so both branches work on that one
        ' order.
        DetailKitTableAdapter.FillByInvNo(Me.OrdersDataSet.DetailKit, x_InvNo)
        x_DataTblCustomKit = Me.OrdersDataSet.DetailKit

        If Trim(x_NewInv) = "Remove00" Then

            ' ** This deletes the entire order from the detailKit database **

            For Each x_DataRow In x_DataTblCustomKit.Rows
                ' Delete only marks a filled row, which stays in Rows, so the loop can keep going;
                ' the state check skips rows already marked, whose fields can no longer be read.
                If (x_DataRow.RowState <> DataRowState.Deleted) AndAlso
                   (x_DataRow.Item("c_invno") = x_InvNo) Then
                    x_DataRow.Delete()
                    x_Update = True
                End If
            Next
        Else

            ' ** This changes the order in the detailKit database **

            For Each CurrentRow As Object In x_DataTblCustomKit.Rows
                If (CurrentRow.c_invno = (x_InvNo)) Then
                    ' Each kit line moves to the new invoice; its key becomes the new invoice
                    ' number plus characters 9 to 12 of the old key, e.g. old key "000012340003"
                    ' with new invoice "00005678" gives "000056780003", a layout that holds only
                    ' for an eight-character invoice number.
                    CurrentRow.c_invno = x_NewInv
                    CurrentRow.c_keyid = x_NewInv + Microsoft.VisualBasic.Mid(CurrentRow.c_keyid, 9, 4)
                    x_Update = True
                End If
            Next CurrentRow

        End If

        ' Unlike the print-queue routines, slot 8 is not set to GOOD here; it is written only when
        ' the save throws.
        If x_Update Then
            Try
                Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)
            Catch ex As Exception
                Call Main.p_PassValuesC(8, "NOGOOD")
            End Try
        End If

    End Sub

    ' *******************************************************************
    '
    '       Name:         pp_UpdWebOrders
    '
    '       Description:  This subroutine updates the orders details on 
    '                     the frames that are uploaded from the web site.
    '
    '        Calls: 
    '         External:    Main.f_ReturnValuesC
    '                      Main.p_PassValuesC
    '         Internal:    None
    '
    '        Called by:    OrderUpdates.pp_AddOrderDetail
    '
    '        Documented:   No
    '
    ' *******************************************************************
    '
    Private Sub pp_UpdWebOrders()

        Dim x_Update As Boolean
        Dim x_InvNo As String
        Dim x_NewInv As String
        Dim x_DataTblCustomKit As DataTable
        Dim x_DataRow As DataRow

        UpdTitle.Text = "Updating Web Orders"
        UpdTitle.Refresh()

        x_Update = False
        ' Same slot contract as pp_UpdCustomKits, including the Remove00 word, but applied to the
        ' order detail lines.
        x_InvNo = Main.f_ReturnValuesC(19, 1)
        x_NewInv = Main.f_ReturnValuesC(20, 1)
        DetailsTableAdapter.FillByInvNo(Me.OrdersDataSet.Details, x_InvNo)
        ' Despite its name, x_DataTblCustomKit here refers to the Details table.
        x_DataTblCustomKit = Me.OrdersDataSet.Details

        If Trim(x_NewInv) = "Remove00" Then

            ' ** This deletes the entire order from the details database **

            For Each x_DataRow In x_DataTblCustomKit.Rows
                ' The same deleted-state guard as in the kit routine keeps the loop from reading
                ' rows it has already marked.
                If (x_DataRow.RowState <> DataRowState.Deleted) AndAlso
               (x_DataRow.Item("c_invno") = x_InvNo) Then
                    x_DataRow.Delete()
                    x_Update = True
                End If
            Next
        Else

            ' ** This changes the order in the details database **

            For Each CurrentRow As Object In x_DataTblCustomKit.Rows
                If (CurrentRow.c_invno = (x_InvNo)) Then
                    CurrentRow.c_invno = x_NewInv
                    ' Detail keys are rebuilt the same way as kit keys: the new invoice number
                    ' followed by characters 9 to 12 of the old key.
                    CurrentRow.c_keyid = x_NewInv + Microsoft.VisualBasic.Mid(CurrentRow.c_keyid, 9, 4)
                    x_Update = True
                End If
            Next CurrentRow

        End If

        ' Saved through the orders manager; slot 8 is written only if the save throws.
        If x_Update Then
            Try
                Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)
            Catch ex As Exception
                Call Main.p_PassValuesC(8, "NOGOOD")
            End Try
        End If

    End Sub

    ' *******************************************************************
    '
    '       Name:         pp_UpdWebOrders2
    '
    '       Description:  This subroutine updates the web orders status on 
    '                     the frames that are uploaded from the web site.
    '
    '        Calls: 
    '         External:    Main.f_ReturnValuesC
    '                      Main.p_PassValuesC
    '         Internal:    None
    '
    '        Called by:    OnLineOrders.pp_Select
    '
    '        Documented:   No
    '
    ' *******************************************************************
    '
    Private Sub pp_UpdWebOrders2()

        Dim x_Update As Boolean
        Dim x_UpdStatus As String
        Dim x_InvNo As String
        Dim x_CatNo As String
        Dim x_DataTblWebOrders As DataTable
        Dim x_DataRow As DataRow

        UpdTitle.Text = "Updating Web Orders"
        UpdTitle.Refresh()

        x_Update = False
        ' Slot 18 holds the action, slot 19 a value matched against c_custno, and slot 20 the
        ' value kept in x_CatNo.
        x_UpdStatus = Main.f_ReturnValuesC(18, 1)
        x_InvNo = Main.f_ReturnValuesC(19, 1)
        x_CatNo = Main.f_ReturnValuesC(20, 1)
        ' Rows are loaded by x_InvNo, x_CatNo and the fixed code "C"; the loops below still check
        ' c_custno on each row.
        WebOrdersTableAdapter.FillByCustNoShip(Me.GenLedgerDataSet.WebOrders, x_InvNo, _
                                               x_CatNo, "C")
        x_DataTblWebOrders = Me.GenLedgerDataSet.WebOrders

        ' "Remove" deletes no rows: matching rows get status "P" and stay in the table.
        If Trim(x_UpdStatus) = "Remove" Then

            ' ** This removes the entire order from the web orders database **

            For Each x_DataRow In x_DataTblWebOrders.Rows
                ' Rows already marked deleted are skipped, since their fields can no longer be
                ' read.
                If (x_DataRow.RowState <> DataRowState.Deleted) AndAlso
               (x_DataRow.Item("c_custno") = x_InvNo) Then
                    x_DataRow.Item("c_statcode") = "P"
                    x_Update = True
                End If
            Next
        Else
            ' ** This changes the order in the web orders database **

            For Each CurrentRow As Object In x_DataTblWebOrders.Rows
                ' Any other action value, including a blank one, sets matching rows back to status
                ' "O".
                If (CurrentRow.c_custno = (x_InvNo)) Then
                    CurrentRow.c_statcode = "O"
                    x_Update = True
                End If
            Next CurrentRow
        End If

        ' WebOrders lives in GenLedgerDataSet, so it is saved through the general-ledger manager;
        ' slot 8 is touched only if that save throws.
        If x_Update Then
            Try
                Me.TableAdapterManagerGenLdg.UpdateAll(Me.GenLedgerDataSet)
            Catch ex As Exception
                Call Main.p_PassValuesC(8, "NOGOOD")
            End Try
        End If

    End Sub

End Class
