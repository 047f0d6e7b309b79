Partial Public Class LoadDataThreadRpt
  Inherits System.ComponentModel.Component

#Region "Local Procedures"

  ''' <summary>
  ''' Loads the selected tables into the clone datasets, then recomputes each Billing row's balances
  ''' and alert. Cancellation is checked between steps, and every exit raises exactly one of cancel,
  ''' error or complete.
  ''' </summary>
  Private Sub LoadCustomerAR()

    ' Used only as the "of N" total in progress text; it does not limit the loop.
    Dim v_totrecs As String = f_ReturnValuesC(12, 1)
    Dim m_updRec As String = "0"
    Dim v_ibal As Decimal = 0.0
    Dim v_fbal As Decimal = 0.0
    Dim v_tbal As Decimal = 0.0
    Dim v_alert As Boolean = False
    Dim v_cbalance As Decimal = 0.0
    Dim v_pbalance As Decimal = 0.0
    Dim v_balance As Decimal = 0.0
    Dim v_crdlimit As Decimal = 0.0
    Dim v_holddays As Short = 0
    Dim v_aging As Decimal = 0.0
    Dim v_custno As String = ""
    Dim m_Billing As DataTable
    Dim m_Invoice As DataTable
    Dim m_Payment As DataTable
    Dim v_paybal As Boolean = False
    Dim v_days As Short = 0
    Dim v_olddate As Date = Date.Now
    Dim v_resync As Boolean = False
    Dim v_count As Integer = 0
    Dim v_index As Integer = 0
    Dim v_updcount As Integer = 0

    ' "000000" makes the PrdBalFwd fill load every customer. The variable is later reused as the
    ' current customer inside the loop.
    v_custno = Trim(f_ReturnValuesC(16, 1))

    If v_CancelLoadDataSet Then
      RaiseEvent LoadDataSetCancel()
      Exit Sub
    End If

    ' Holds the last table started, so the error event names it; a failure during recalculation
    ' therefore reports the last table loaded.
    Dim m_tblname As String = "default"

    Try

      '--------Merge Billing-------------------------------------  
      If t_DataTable1 = True Then
        RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
        m_tblname = "Billing"
        t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)
        ' Clearing before the merge stops rows from an earlier load, which are now gone from the
        ' database, from staying in the clone.
        t_DataSetClone1.Tables(m_tblname).Clear()
        t_DataSetClone1.Tables(m_tblname).Merge(t_CustomerDataSet.Billing)
        ' The typed dataset is only a staging area and is emptied once its rows are copied.
        t_CustomerDataSet.Billing.Clear()
      End If

      If v_CancelLoadDataSet Then
        RaiseEvent LoadDataSetCancel()
        Exit Sub
      End If

      '--------Merge Invoice-------------------------------------
      If t_DataTable2 = True Then
        RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
        m_tblname = "Invoice"
        ' Only invoices with status code "P" are loaded.
        t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "P")
        t_DataSetClone2.Tables(m_tblname).Clear()
        t_DataSetClone2.Tables(m_tblname).Merge(t_OrdersDataSet.Invoice)
        t_OrdersDataSet.Invoice.Clear()
      End If

      If v_CancelLoadDataSet Then
        RaiseEvent LoadDataSetCancel()
        Exit Sub
      End If

      '--------Merge Payment------------------------------------
      If t_DataTable3 = True Then
        RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Credit Data....")
        m_tblname = "Payment"
        t_PaymentTableAdapter.FillByOpenBal(t_OrdersDataSet.Payment, "0.00")
        t_DataSetClone2.Tables(m_tblname).Clear()
        t_DataSetClone2.Tables(m_tblname).Merge(t_OrdersDataSet.Payment)
        t_OrdersDataSet.Payment.Clear()
      End If

      If v_CancelLoadDataSet Then
        RaiseEvent LoadDataSetCancel()
        Exit Sub
      End If

      '--------Merge PrdBalFwd ----------------------------------
      If t_DataTable4 = True Then
        RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Balance Forward Data....")
        m_tblname = "PrdBalFwd"
        ' Balance-forward rows are always filtered on status "O", for all customers or for just
        ' one.
        If v_custno = "000000" Then
          t_PrdBalFwdTableAdapter.FillByStatCode(t_CustomerDataSet.PrdBalFwd, "O")
        Else
          t_PrdBalFwdTableAdapter.FillByCustNoStat(t_CustomerDataSet.PrdBalFwd, v_custno, "O")
        End If

        t_DataSetClone1.Tables(m_tblname).Clear()
        t_DataSetClone1.Tables(m_tblname).Merge(t_CustomerDataSet.PrdBalFwd)
        t_CustomerDataSet.PrdBalFwd.Clear()
      End If

      If v_CancelLoadDataSet Then
        RaiseEvent LoadDataSetCancel()
        Exit Sub
      End If

      '--------Merge ShipTo--------------------------------------
      If t_DataTable5 = True Then
        RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " ShipTo Data....")
        m_tblname = "ShipTo"
        t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)
        t_DataSetClone1.Tables(m_tblname).Clear()
        t_DataSetClone1.Tables(m_tblname).Merge(t_CustomerDataSet.ShipTo)
        t_CustomerDataSet.ShipTo.Clear()
      End If

      If v_CancelLoadDataSet Then
        RaiseEvent LoadDataSetCancel()
        Exit Sub
      End If


      If t_DataTable12 = True Then
        ' Slot 20 is reset to "0" on both completion paths.
        p_PassValuesC(20, "0")
        RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
        Exit Sub
      End If

      RaiseEvent UpdProgressBar("Working " & t_ThisForm & " Processed: " & Trim(m_updRec) & " of " & Trim(v_totrecs))

      v_count = 0
      ' The recalculation reads the clone tables whether or not they were refilled in this run.
      m_Billing = t_DataSetClone1.Tables("Billing")
      m_Payment = t_DataSetClone2.Tables("Payment")
      m_Invoice = t_DataSetClone2.Tables("Invoice")

      v_cbalance = 0.0
      v_pbalance = 0.0
      v_balance = 0.0
      v_alert = False
      v_ibal = 0.0
      v_fbal = 0.0
      v_tbal = 0.0
      v_aging = 0.0
      v_holddays = 0
      v_crdlimit = 0.0
      v_paybal = False
      v_days = 0
      v_olddate = Date.Now
      v_resync = False
      v_index = 0
      v_updcount = 0

      ' Every billing row scans all invoice and payment rows, so the work grows as billing rows
      ' times open rows.
      For Each m_record In m_Billing.Rows

        ' Leaving the loop here still reaches the cancel event below, and rows already updated
        ' keep their changes.
        If v_CancelLoadDataSet Then Exit For

        v_index += 1
        v_count += 1
        v_custno = m_record.c_custno

        v_paybal = False

        v_ibal = 0.0
        v_tbal = 0.0
        v_fbal = 0.0

        ' A failed parse sets the target to 0, so a blank credit limit turns any positive net
        ' balance into an alert.
        Decimal.TryParse(m_record.c_crdlimit, v_crdlimit)
        Integer.TryParse(m_record.c_holddays, v_holddays)
        ' The stored field names are crossed: c_balance is compared with the invoice total and
        ' c_cbalance with the net.
        Decimal.TryParse(m_record.c_balance, v_cbalance)
        Decimal.TryParse(m_record.c_pbalance, v_pbalance)
        Decimal.TryParse(m_record.c_cbalance, v_balance)
        v_alert = m_record.c_crdalert

        For Each m_rec In m_Invoice.Rows
          If m_rec.c_custno = v_custno Then
            Decimal.TryParse(m_rec.c_ibal, v_aging)
            v_ibal += v_aging

            ' An invoice counts as overdue when its age against now is more than the hold days.
            Short.TryParse(Main.f_ReturnDaysOld(v_olddate, m_rec.c_dtedue), v_days)

            If v_days > v_holddays Then
              v_paybal = True
            End If

          End If

        Next

        For Each m_rec In m_Payment.Rows
          If m_rec.c_custno = v_custno Then
            ' Any open credit for the customer clears the overdue flag, whatever the invoice ages
            ' were.
            v_paybal = False
            Decimal.TryParse(m_rec.c_openbal, v_aging)
            ' Credits are negated. For example, invoices of 500 and 250 with a 100 credit give 750
            ' + (-100) = 650, which raises the alert if the limit is 600.
            v_aging = v_aging * -1
            v_tbal += v_aging
          End If
        Next

        v_fbal = v_ibal + v_tbal

        If v_fbal > v_crdlimit Then v_paybal = True

        v_resync = False
        ' The row is rewritten only when the alert or one of the three stored totals differs from
        ' the recomputed value.
        If v_alert <> v_paybal Then v_resync = True
        If v_cbalance <> v_ibal Then v_resync = True
        If v_pbalance <> v_tbal Then v_resync = True
        If v_balance <> v_fbal Then v_resync = True

        If v_resync = True Then

          ' Values are stored as "N2" text, such as "1,250.00", and the next run parses that text
          ' back for the comparison.
          m_record.c_balance = v_ibal.ToString("N2")
          m_record.c_pbalance = v_tbal.ToString("N2")
          m_record.c_cbalance = v_fbal.ToString("N2")
          f_GetStrDate(True)
          m_record.c_lstsync = v_StrToDayDate

          ' Without auto-alert, the flag is never updated, so a mismatched alert causes a resync
          ' on every run.
          If m_record.c_autoalert = True Then m_record.c_crdalert = v_paybal
          v_updcount += 1

        End If

        ' Progress is raised every 1,000 rows, using the running index; rows after the last full
        ' thousand are not reported.
        If v_count = 1000 Then
          m_updRec = v_index.ToString("N0")
          RaiseEvent UpdProgressBar("Working " & t_ThisForm & " Processed: " & Trim(m_updRec) & " of " & Trim(v_totrecs))
          v_count = 0
        End If

      Next
      If v_CancelLoadDataSet Then
        RaiseEvent LoadDataSetCancel()
        Exit Sub
      End If

      p_PassValuesC(20, "0")
      ' Slot 11 receives the number of billing rows changed.
      p_PassValuesI(11, v_updcount)
      RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
      Exit Sub

    Catch ex As Exception
      ' Only the table name is passed; the exception itself goes no further.
      RaiseEvent LoadDataSetError(m_tblname)
      Exit Sub
    End Try
  End Sub


#End Region


End Class
