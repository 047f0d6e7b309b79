Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports EvmeRel.ClsDataBase
Imports System.Data.OleDb

Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component
#Region " Sales Call Sheet "
    ''' <summary>
    ''' Builds the sales call sheet data for one customer and one ship-to. It loads the Billing,
    ''' ShipTo, SalesCallTran and Master tables into the clone datasets, totals the orders for the
    ''' ship-to and writes the results onto the ShipTo row. When the response list asks for it, it
    ''' formats addresses and trims the call history. It ends by raising exactly one of
    ''' LoadDataSetCancel, LoadDataSetComplete or LoadDataSetError.
    ''' </summary>
    Private Sub LoadSlsCallSheet()

        Dim CurrComp As String = Mid(v_CompNo, 1, 3)
        Dim DsetOut As DataSet
        Dim SlsCallRspList As String = ""

        Dim BegShpDte As String = ""
        Dim BegShpNo As String = ""
        Dim BegCustNo As String = ""
        Dim EndDte As String = ""
        Dim Display_taxcode As Boolean = False
        Dim Display_SHToAddress As Boolean = True
        Dim Order_Total As Decimal = 0.0
        Dim Subtotal As Decimal = 0.0
        Dim TypeOrder As String = ""
        Dim TotalFuel As String = "0.00"
        Dim NextShipDte As String = ""
        Dim StartDte As Date = DateTime.Now

        Dim SelTaxCode As String = ""


        ' The criteria come from slots 10 to 14 of f_ReturnValuesC. In order they are the response
        ' list, ship-to number, customer number, tax code and start date. Only the four strings
        ' are trimmed; the date is assigned as returned.
        SlsCallRspList = Trim(f_ReturnValuesC(10, 1)) 'Return values of the Condition Response
        BegShpNo = Trim(f_ReturnValuesC(11, 1))
        BegCustNo = Trim(f_ReturnValuesC(12, 1))
        SelTaxCode = Trim(f_ReturnValuesC(13, 1))
        StartDte = f_ReturnValuesC(14, 1)


        ' A cancel request is checked before each stage. A cancel raises LoadDataSetCancel and
        ' returns without raising LoadDataSetComplete, so the clone datasets may be only partly
        ' refreshed.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If


        ' Step1 always holds the name of the stage in progress. The Catch passes it to
        ' LoadDataSetError, so a failure can be traced to a table name or to "ProCess n".
        Dim Step1 As String = "default"

        Try

            ' Each t_DataTableN flag decides whether its table is reloaded. Step1 doubles as the
            ' table name passed to Tables(), so it must match the clone's table name exactly.
            If t_DataTable1 = True Then '------ Billing 
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Accounts Data....")
                Step1 = "Billing"
                t_BillingTableAdapter.FillByCustNo(t_CustomerDataSet.Billing, BegCustNo)
                ' The clone table is cleared before the merge so it ends up holding only this
                ' fill's rows. The source table is then cleared so the next fill starts empty.
                t_DataSetClone1.Tables(Step1).Clear()
                t_DataSetClone1.Tables(Step1).Merge(t_CustomerDataSet.Billing)
                t_CustomerDataSet.Billing.Clear()
            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable2 = True Then '------ ShipTo
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Ship To Accounts Data....")
                Step1 = "ShipTo"
                t_ShipToTableAdapter.FillByShipNo(t_CustomerDataSet.ShipTo, BegShpNo)
                t_DataSetClone1.Tables(Step1).Clear()
                t_DataSetClone1.Tables(Step1).Merge(t_CustomerDataSet.ShipTo)
                t_CustomerDataSet.ShipTo.Clear()
            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable4 = True Then '------ Sales Call History
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Sales Call History Data....")
                Step1 = "SalesCallTran"
                t_SalesCallTranTableAdapter.FillByCustNo(t_CustomerDataSet.SalesCallTran, BegCustNo)
                t_DataSetClone1.Tables(Step1).Clear()
                t_DataSetClone1.Tables(Step1).Merge(t_CustomerDataSet.SalesCallTran)
                t_CustomerDataSet.SalesCallTran.Clear()
            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            '------------------------------------- Calculate Sales data
            If t_DataTable5 = True Then '------ Orders
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                Step1 = "Master"
                ' The query filters on customer and start date only. Rows are narrowed to the
                ' requested ship-to by the loop below.
                t_MasterTableAdapter.FillBySalesCall(t_OrdersDataSet.Master, BegCustNo, StartDte, "O")
                t_DataSetClone2.Tables(Step1).Clear()
                t_DataSetClone2.Tables(Step1).Merge(t_OrdersDataSet.Master)
                t_OrdersDataSet.Master.Clear()

                Dim table As DataTable = t_DataSetClone2.Tables("Master")
                Dim lineprice As Decimal = 0.0

                ' row is typed as Object here, so members such as c_shipno are bound at run time.
                ' A missing member or a DBNull value raises an exception that ends in the Catch.
                For Each row In table.Rows


                    If row.c_shipno = BegShpNo Then

                        ' TryParse sets lineprice to 0 when c_subtotal does not parse, so a bad
                        ' subtotal adds nothing to the total instead of failing.
                        Decimal.TryParse(row.c_subtotal, lineprice)

                        ' Every matching order counts toward Order_Total whatever its type. For
                        ' example, subtotals of 100.00 and 150.50 give 250.50.
                        Order_Total = Order_Total + lineprice
                        If row.c_typeorder = "S" Then
                            ' When several "S" rows match, the last one in table order wins.
                            ' TotalFuel keeps the text of that row's c_subtotal, or "0.00" when
                            ' there is none.
                            NextShipDte = row.c_dteship  'if shipment exists grab next ship date
                            TotalFuel = row.c_subtotal  'test total fuel

                        End If

                    End If

                Next
            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ''-------------------------------------------

            'Generating ShipTo data
            Dim CountRcd As Integer = 0
            ' The ShipTo, Billing and history processing below runs only when f_IsThisCharPresent
            ' finds "C" in the response list. Otherwise the stage is skipped and the method goes
            ' straight to completion.
            If f_IsThisCharPresent("C", SlsCallRspList) Then '------ ShipTo
                Dim TotStep As String = "1"
                Dim TotSteps As String = "3"
                Step1 = "ProCess " & TotStep
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Account Data (Step " & Trim(TotStep) & " of " & Trim(TotSteps) & " )")

                Dim NoRecordFound As Boolean = True
                Dim table As DataTable = t_DataSetClone1.Tables("ShipTo")

                Dim SeaarcingAddress As Boolean = True

                For Each row In table.Rows

                    ' Only the first ShipTo row whose c_shipno equals BegShpNo is changed; Exit
                    ' For leaves the loop once it is handled.
                    If row.c_shipno = BegShpNo Then
                        NoRecordFound = False


                        SeaarcingAddress = True

                        ' The defaults "No Sales" and "na" stay on the row unless Order_Total is
                        ' above zero. A zero or negative total therefore still reports no sales.
                        row.c_taxcode = SelTaxCode
                        row.c_framer = "No Sales"
                        row.c_other = "na"

                        If Order_Total > 0.0 Then

                            ' The next ship date is taken from the shipment in the Order master file.
                            Dim NextDelvDay As Boolean = False ' This will enable the use of the tomorrow nextdelvdate

                            f_ReturnStrDate(NextDelvDay, NextShipDte)

                            ' Joins v_StrToDayDate, read right after f_ReturnStrDate is called
                            ' with NextShipDte, to two spaces, a dollar sign and the trimmed
                            ' TotalFuel.
                            row.c_framer = v_StrToDayDate & "  $" & Trim(TotalFuel)

                            'New field shipping to be destined to the Other location address line. Can be changed
                            row.c_other = "Total Sales - $" & Trim(Order_Total.ToString("N2"))

                        End If


                        ' Nothing inside the body sets SeaarcingAddress back to True, so the body
                        ' runs once for the matched row.
                        While SeaarcingAddress

                            SeaarcingAddress = False

                            ' "ZNULL" marks an empty address line. The city, state and zip line
                            ' goes into the first empty slot among addr2, addr3 and addr4, and the
                            ' slots after it are set to "ZNULL". A country outside these four
                            ' cases leaves the address unchanged.
                            Select Case v_cCountry
                                Case Is = "United States"
                                    If Trim(row.c_zip) = "ZNULL" Then 'No Zip address
                                        ' Exit For leaves the row loop here. The row has already
                                        ' been marked found and given its sales fields, so only
                                        ' the address formatting is skipped.
                                        Exit For
                                    End If
                                    If Trim(row.c_addr2) = "ZNULL" Then

                                        ' Only the United States form puts a comma after the city,
                                        ' and it keeps the first two state characters. For
                                        ' example, Dayton, OH and 45402 give "Dayton, OH 45402".
                                        row.c_addr2 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        row.c_addr3 = "ZNULL"
                                        row.c_addr4 = "ZNULL"

                                    Else
                                        If Trim(row.c_addr3) = "ZNULL" Then
                                            row.c_addr3 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                            row.c_addr4 = "ZNULL"
                                        Else
                                            ' When addr2 and addr3 both hold text, addr4 is
                                            ' overwritten with the city line whatever it held
                                            ' before.
                                            row.c_addr4 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        End If
                                    End If

                                Case Is = "Canada"
                                    If Trim(row.c_zip) = "ZNULL" Then 'No zip address
                                        Exit For
                                    End If
                                    If Trim(row.c_addr2) = "ZNULL" Then
                                        row.c_addr2 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        row.c_addr3 = "ZNULL"
                                        row.c_addr4 = "ZNULL"

                                    Else
                                        If Trim(row.c_addr3) = "ZNULL" Then
                                            row.c_addr3 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                            row.c_addr4 = "ZNULL"
                                        Else
                                            row.c_addr4 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        End If
                                    End If
                                Case Is = "Australia"
                                    If Trim(row.c_zip) = "ZNULL" Then 'No zip address
                                        Exit For
                                    End If
                                    ' Up to three state characters are kept so that codes such as
                                    ' NSW survive. A state starting with SA, NT or WA is cut to
                                    ' those two letters, which drops any third character.
                                    Dim tmpState As String = Mid(row.c_state, 1, 3) 'allow for NSW 3 chars
                                    If Mid(row.c_state, 1, 2) = "SA" Then
                                        tmpState = "SA" 'Eliminate space issues in Text
                                    End If
                                    If Mid(row.c_state, 1, 2) = "NT" Then
                                        tmpState = "NT" 'Eliminate space issues in Text
                                    End If
                                    If Mid(row.c_state, 1, 2) = "WA" Then
                                        tmpState = "WA" 'Eliminate space issues in Text
                                    End If
                                    If Trim(row.c_addr2) = "ZNULL" Then

                                        row.c_addr2 = Trim(row.c_city) & " " & Trim(tmpState) & " " & row.c_zip
                                        row.c_addr3 = "ZNULL"
                                        row.c_addr4 = "ZNULL"

                                    Else
                                        If Trim(row.c_addr3) = "ZNULL" Then
                                            row.c_addr3 = Trim(row.c_city) & " " & Trim(tmpState) & " " & row.c_zip
                                            row.c_addr4 = "ZNULL"
                                        Else
                                            row.c_addr4 = Trim(row.c_city) & " " & Trim(tmpState) & " " & row.c_zip
                                        End If
                                    End If

                                Case Is = "United Kingdom"
                                    ' The United Kingdom case uses the whole trimmed state rather
                                    ' than a fixed-length prefix.
                                    If Trim(row.c_zip) <> "ZNULL" Then
                                        If Trim(row.c_addr2) = "ZNULL" Then
                                            row.c_addr2 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                            row.c_addr3 = "ZNULL"
                                            row.c_addr4 = "ZNULL"

                                        Else
                                            If Trim(row.c_addr3) = "ZNULL" Then
                                                row.c_addr3 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                                row.c_addr4 = "ZNULL"
                                            Else
                                                row.c_addr4 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                            End If
                                        End If
                                    Else
                                        Exit For
                                    End If
                            End Select

                            If SeaarcingAddress Then Continue While

                        End While

                        Exit For 'we have found the ship to so exit loop
                    End If

                Next

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' A missing ship-to is reported through v_Msg and flag slot 20 set to "1", not
                ' through the error event. LoadDataSetComplete is still raised, so the consumer
                ' must check the flag.
                If NoRecordFound Then
                    v_Msg = "(1a) No ShipTo Account found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If

                ''''''''''

                'Generating Customer table data and multiple record handling.
                ''''''''''''''''''''''''''''''''''''''''''''

                NoRecordFound = True

                '------ Billing
                TotStep = "2"

                Step1 = "ProCess " & TotStep
                ' CountRcd is still zero at this point, so this message always shows "Record Cnt:
                ' 0".
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " Account Data (Step " & Trim(TotStep) & " of " & Trim(TotSteps) & " ) Record Cnt: " & CountRcd.ToString("N0"))

                table = t_DataSetClone1.Tables("Billing")

                For Each row In table.Rows

                    ' Billing rows are matched on the customer number, and only the first match is
                    ' formatted with the same country rules as ShipTo.
                    If row.c_custno = BegCustNo Then

                        NoRecordFound = False


                        SeaarcingAddress = True
                        While SeaarcingAddress

                            SeaarcingAddress = False

                            Select Case v_cCountry
                                Case Is = "United States"
                                    If Trim(row.c_zip) = "ZNULL" Then 'No Zip address
                                        ' Continue While re-tests SeaarcingAddress, which is
                                        ' already False, so the loop ends with the address
                                        ' untouched. The row still counts as found, and Exit For
                                        ' follows.
                                        Continue While
                                    End If
                                    If Trim(row.c_addr2) = "ZNULL" Then

                                        row.c_addr2 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        row.c_addr3 = "ZNULL"
                                        row.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(row.c_addr3) = "ZNULL" Then
                                            row.c_addr3 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                            row.c_addr4 = "ZNULL"
                                        Else
                                            row.c_addr4 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        End If

                                    End If

                                Case Is = "Canada"
                                    If Trim(row.c_zip) = "ZNULL" Then 'No Zip address
                                        Continue While
                                    End If
                                    If Trim(row.c_addr2) = "ZNULL" Then

                                        row.c_addr2 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        row.c_addr3 = "ZNULL"
                                        row.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(row.c_addr3) = "ZNULL" Then
                                            row.c_addr3 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                            row.c_addr4 = "ZNULL"
                                        Else
                                            row.c_addr4 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                        End If
                                    End If

                                Case Is = "Australia"
                                    If Trim(row.c_zip) = "ZNULL" Then 'No zip address
                                        Continue While
                                    End If
                                    Dim tmpState As String = Mid(row.c_state, 1, 3) 'allow for NSW 3 chars
                                    If Mid(row.c_state, 1, 2) = "SA" Then
                                        tmpState = "SA" 'Eliminate space issues in Text
                                    End If
                                    If Mid(row.c_state, 1, 2) = "NT" Then
                                        tmpState = "NT" 'Eliminate space issues in Text
                                    End If
                                    If Mid(row.c_state, 1, 2) = "WA" Then
                                        tmpState = "WA" 'Eliminate space issues in Text
                                    End If
                                    If Trim(row.c_addr2) = "ZNULL" Then

                                        row.c_addr2 = Trim(row.c_city) & " " & Trim(tmpState) & " " & row.c_zip
                                        row.c_addr3 = "ZNULL"
                                        row.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(row.c_addr3) = "ZNULL" Then
                                            row.c_addr3 = Trim(row.c_city) & " " & Trim(tmpState) & " " & row.c_zip
                                            row.c_addr4 = "ZNULL"
                                        Else
                                            row.c_addr4 = Trim(row.c_city) & " " & Trim(tmpState) & " " & row.c_zip
                                        End If
                                    End If

                                Case Is = "United Kingdom"
                                    If Trim(row.c_zip) <> "ZNULL" Then
                                        If Trim(row.c_addr2) = "ZNULL" Then
                                            row.c_addr2 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                            row.c_addr3 = "ZNULL"
                                            row.c_addr4 = "ZNULL"
                                        Else
                                            If Trim(row.c_addr3) = "ZNULL" Then
                                                row.c_addr3 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                                row.c_addr4 = "ZNULL"
                                            Else
                                                row.c_addr4 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                            End If
                                        End If
                                    Else
                                        ' Exit While skips formatting for a UK row without a zip.
                                        ' The row stays counted as found, just as in the other
                                        ' countries' ZNULL case.
                                        Exit While
                                    End If
                            End Select
                            If SeaarcingAddress Then Continue While

                        End While

                        Exit For

                    End If

                Next


                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' The Billing check mirrors the ShipTo one: flag 20 is set to "1" and completion
                ' is raised with whatever the clones hold.
                If NoRecordFound Then
                    v_Msg = "(2a) No Billing Account found to report for Criteria given..."
                    p_PassValuesC(20, "1")
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If

                NoRecordFound = True

                '------ Sales Call -> History
                TotStep = "3"

                Step1 = "ProCess " & TotStep
                RaiseEvent UpdProgressBar("Processing " & t_ThisForm & " History Data (Step " & Trim(TotStep) & " of " & Trim(TotSteps) & " )")
                ' Clone copies the schema of t_DataSetClone1 but no rows. DsetOut serves only as
                ' scratch space for rebuilding the history table.
                DsetOut = t_DataSetClone1.Clone()
                DsetOut.Clear()

                Dim table_copy As DataTable = DsetOut.Tables("SalesCallTran")
                Dim table_hist As DataTable = t_DataSetClone1.Tables("SalesCallTran")

                DsetOut.Tables("SalesCallTran").Clear()
                For Each row In table_hist.Rows
                    ' A cancel here only ends the loop. The check after the loop raises the event
                    ' and returns before the history table is touched.
                    If v_CancelLoadDataSet Then Exit For

                    ' History is loaded by customer but kept only for the requested ship-to.
                    ' CountRcd counts the rows kept.
                    If row.c_shipno = BegShpNo Then

                        table_copy.ImportRow(row)
                        NoRecordFound = False
                        CountRcd += 1

                    End If
                Next


                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' table_hist refers to this same table. Clearing it and merging table_copy back
                ' leaves only the matching calls, or an empty table when none matched.
                t_DataSetClone1.Tables("SalesCallTran").Clear()
                If Not NoRecordFound Then
                    table_hist.Merge(table_copy)
                End If

                'Reset to import max records
                DsetOut.Tables("SalesCallTran").Clear()

                Dim NbrMaxRecords As Int16 = 12 '========>Max Record List
                ' The trim keeps the last twelve rows in table order. With 15 matches, rows 1 to 3
                ' are skipped (CntRcd > 3) and rows 4 to 15 are imported. With twelve or fewer,
                ' the table is left as it is.
                If CountRcd > NbrMaxRecords Then
                    Dim CntRcd As Int16 = 0
                    For Each row In table_hist.Rows
                        CntRcd += 1
                        If CntRcd > CountRcd - NbrMaxRecords Then

                            table_copy.ImportRow(row)
                        End If
                    Next
                    ' The trimmed set replaces the table's contents in the same clear-then-merge
                    ' way used above.
                    t_DataSetClone1.Tables("SalesCallTran").Clear()
                    table_hist.Merge(table_copy)
                End If
            End If '------------------------
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' On a normal finish flag slot 20 is reset to "0", so a consumer can tell this run
            ' from the no-account exits that set it to "1".
            p_PassValuesC(20, "0") ' Clear flag

            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' Any exception raised after the Try begins ends the method here. Only
            ' LoadDataSetError is raised, carrying the last stage name in Step1. For example, a
            ' failure while formatting Billing reports "ProCess 2".
            RaiseEvent LoadDataSetError(Step1)
        End Try

    End Sub
#End Region

End Class
