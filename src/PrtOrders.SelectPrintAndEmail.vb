Imports CustomReports
Partial Public Class PrtOrders
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Puts the rows of OrdersDataSet.Details into c_sortkey order. It walks DetailsBindingSource
    ''' in sorted order and records each row's key. It then copies the matching rows into the
    ''' clone's Details table in that order, clears the original table and merges the copies back.
    ''' The clone's Details table is empty again when the method returns.
    ''' </summary>
    Private Sub SortDetails()
        '===================================================================
        OrdersDataSetClone.Tables("Details").Clear()
        'this is supposed to put the details in the same sequence as the 
        'OrderUpdateinsert form
        '=======================================================================
        Dim OrdDetTable1 = DirectCast(OrdersDataSet.Details, DataTable)
        Dim clonedeTable = OrdersDataSetClone.Tables("Details")
        Dim y As String = ""
        Dim tot1 As Int16 = 0
        ' Sorting only changes the binding view; the table keeps its stored order until the merge
        ' below rewrites it.
        DetailsBindingSource.Sort = "c_sortkey"
        ' tot1 is an Int16, so the row count must stay within 32767.
        tot1 = DetailsBindingSource.Count
        DetailsBindingSource.MoveFirst()
        '==============================================================
        'setup and array of same as table but only with ID 
        '==============================================================
        Dim YAry(tot1) As Object
        For k = 0 To tot1 - 1
            YAry(k) = Me.C_keyidTextBox.Text
            ' No move after the last row, so each of the tot1 reads takes a distinct row's key in
            ' sorted order.
            If k < tot1 - 1 Then
                Me.DetailsBindingSource.MoveNext()
            End If
        Next
        ' merge details table into details cloneset
        Me.OrdersDataSetClone.Tables("Details").Clear()
        For I = 0 To tot1 - 1
            ' Copying stops at the first blank key, so only keys listed before it are carried into
            ' the clone.
            If Trim(YAry(I)) = "" Then Exit For
            y = Trim(YAry(I))
            ' Every table row whose trimmed c_keyid equals the key is imported, so rows are
            ' appended in the sorted key order.
            For Each DataRow In OrdDetTable1.Rows
                If Trim(DataRow.c_keyid) = y Then
                    clonedeTable.ImportRow(DataRow)
                End If
            Next
        Next
        ' Clearing first means the merged rows become the table's whole content, in the new order.
        Me.OrdersDataSet.Details.Clear()
        OrdDetTable1.Merge(clonedeTable)
        OrdersDataSetClone.Tables("Details").Clear()
    End Sub

    Private Sub OrdNumListBox_SelectedValueChanged(sender As Object, e As EventArgs) Handles OrdNumListBox.SelectedValueChanged

        ' Fixed positions in the list text: characters 1 to 8 are the order number, 12 the type
        ' and 13 the add-on. For "00012345   WX" this gives order "00012345", type "W" and add-on
        ' "X", and the check below then changes the type to "A".
        Me.vp_OrderNo = Mid(Me.OrdNumListBox.Text, 1, 8)
        Me.vp_OrdType = Mid(Me.OrdNumListBox.Text, 12, 1)
        Me.vp_AddOn = Mid(Me.OrdNumListBox.Text, 13, 1)
        Me.vp_WhatTypePrt = "S"
        If Me.vp_OrderNo = "PrintAll" Then
            Me.vp_WhatTypePrt = "B"
        End If
        If Me.vp_OrderNo = "PtCopies" Then
            Me.vp_WhatTypePrt = "C"
        End If

        ' Only type "W" is changed; any other type keeps its letter even when an add-on character
        ' is present.
        If Not ValidationUtilities.f_IsStringEmpty(Me.vp_AddOn) And Me.vp_OrdType = "W" Then
            Me.vp_OrdType = "A"
            '- if I saved as Add and but form as an update then this would show as 21 but edit window would be LENORD 13
            '- it would act as an update even though I would need it to act as an insert.  This would fix that...hopefully.
        End If

        ' The mode is always one of S, B or C at this point, so exactly one loader runs for each
        ' selection.
        If Me.vp_WhatTypePrt = "S" Then
            LoadData()
        End If

        If Me.vp_WhatTypePrt = "B" Then
            LoadData2()
        End If
        If Me.vp_WhatTypePrt = "C" Then
            LoadData3()
        End If
    End Sub

    ''' <summary>
    ''' Prints according to the mode. A single order goes through PrintOrders; batch and copies pass
    ''' OrdersDataSetClone to PrtBatch. After printing come chop labels (single and copies), then
    ''' each printed order is marked through OrderUpdates. The window closes only in automated mode.
    ''' </summary>
    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        Me.m_Working.Text = "Working......."
        ' Refresh repaints the label at once, because the dialogs that follow block the window
        ' until they close.
        Me.m_Working.Refresh()
        '=============================================
        If Me.vp_WhatTypePrt = "S" Then
            '=====================================================
            If Me.vp_AutoMatePrt And Me.m_PrtAutoMateCheckBox.CheckState = CheckState.Checked Then
                ' The key given to GetPrtName is "WORK", or "INVOICE" for type "C". The printer it
                ' chooses is read back from shared slot 12.
                Dim vl_PrtName1 As String = "WORK"
                If Me.vp_OrdType = "C" Then
                    vl_PrtName1 = "INVOICE"
                End If
                Using PrtNameForm1 As New GetPrtName()
                    PrtNameForm1.ReceiveVars(vl_PrtName1)
                    PrtNameForm1.TopLevel = True
                    PrtNameForm1.ShowDialog()
                End Using
                Dim vl_PrtName As String
                vl_PrtName = f_ReturnValuesC(12, 1)
                ' A "NOGOOD" result leaves the handler before anything is printed, labelled or
                ' marked, and the window stays open.
                If vl_PrtName = "NOGOOD" Then Exit Sub
                p_PassValuesL(9, True)
                Using PrintOrderForm As New PrintOrders
                    ' The automated call passes True with the chosen printer name; the manual call
                    ' below passes False with "NoPrinter". Both pass the first three characters of
                    ' v_CompNo.
                    PrintOrderForm.ReceiveVars(Me.vp_OrderNo, Me.vp_OrdType, Mid(v_CompNo, 1, 3), False, True, vl_PrtName, Trim(v_UserIDlicense))
                    PrintOrderForm.TopLevel = True
                    PrintOrderForm.ShowDialog()
                End Using
            Else
                Using PrintOrderForm As New PrintOrders
                    PrintOrderForm.ReceiveVars(Me.vp_OrderNo, Me.vp_OrdType, Mid(v_CompNo, 1, 3), False, False, "NoPrinter", Trim(v_UserIDlicense))
                    PrintOrderForm.TopLevel = True
                    PrintOrderForm.ShowDialog()
                End Using
            End If
            '=====================================================
            Me.m_Working.Text = ""
            If Me.vp_IsChops Then
                Me.m_Working.Text = "Working Chops..."
                Me.m_Working.Refresh()
                ' Option 13 sends labels to DotPrtLabels. Otherwise the label size stored for this
                ' warehouse picks the form.
                If v_cWareHouseOpt(13) Then   '>>>>>> ZEVRA print labels
                    If Me.vp_IsZebra1 = False Then
                        Using PrtZevraLabel = New DotPrtLabels
                            PrtZevraLabel.ReceiveVars(Me.vp_OrderNo, "C", Mid(v_UserSelName, 1, 3), Mid(v_CompNo, 1, 3))
                            PrtZevraLabel.TopLevel = True
                            PrtZevraLabel.ShowDialog()
                        End Using
                    End If
                Else
                    ' The warehouse rows are loaded for the first three characters of v_CompNo and
                    ' scanned for a matching c_sysid. If no row matches, the default "4x2" stays.
                    ' A trimmed size of "1x2" opens DYMOPrtLabels; any other size opens
                    ' PrintLabels.
                    Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, Mid(v_CompNo, 1, 3))
                    Dim tbl2 As DataTable = DirectCast(Me.SystemDataSet.Warehouse, DataTable)
                    Dim vl_PrtType12 As String = "4x2"
                    For Each xDataRow In tbl2.Rows
                        If xDataRow.c_sysid = Mid(v_CompNo, 1, 3) Then
                            vl_PrtType12 = Trim(xDataRow.c_chplabsize)
                            Exit For
                        End If
                    Next
                    If vl_PrtType12 = "1x2" Then
                        Using PrtLabel2 = New DYMOPrtLabels
                            PrtLabel2.ReceiveVars(Me.vp_OrderNo, "C", Mid(v_UserSelName, 1, 3), Mid(v_CompNo, 1, 3))
                            PrtLabel2.TopLevel = True
                            PrtLabel2.ShowDialog()
                        End Using
                    Else
                        Using PrtLabel1 = New PrintLabels
                            PrtLabel1.ReceiveVars(Me.vp_OrderNo, "C")
                            PrtLabel1.TopLevel = True
                            PrtLabel1.ShowDialog()
                        End Using
                    End If
                End If
                Me.m_Working.Text = ""

            End If
            ' The order number goes through shared slot 8, then OrderUpdates runs "UpdPrintQueRec"
            ' with the current time. This happens only when the type is one of the letters in
            ' "WBQRAC".
            If f_IsThisCharPresent("WBQRAC", Me.vp_OrdType) Then '.............. ord status not pic pik or rec
                p_PassValuesC(8, Me.vp_OrderNo)
                Using OrdUpdFrm As New OrderUpdates
                    OrdUpdFrm.ReceiveVars("UpdPrintQueRec", Date.Now, NoAry)
                    OrdUpdFrm.TopLevel = True
                    OrdUpdFrm.ShowDialog()
                End Using
            End If
        End If
        'end type S
        If Me.vp_WhatTypePrt = "B" Then
            '================================================================
            If Me.vp_AutoMatePrt And Me.m_PrtAutoMateCheckBox.CheckState = CheckState.Checked Then
                ' Batch printing always asks for the "INVOICE" printer, whatever the order type.
                Dim vl_PrtName1 As String = "INVOICE"
                Using PrtNameForm1 As New GetPrtName()
                    PrtNameForm1.ReceiveVars(vl_PrtName1)
                    PrtNameForm1.TopLevel = True
                    PrtNameForm1.ShowDialog()
                End Using
                Dim vl_PrtName As String
                vl_PrtName = f_ReturnValuesC(12, 1)
                If vl_PrtName = "NOGOOD" Then Exit Sub
                p_PassValuesL(9, True)
                Using PrtBatchForm As New PrtBatch
                    PrtBatchForm.ReceiveVars(Me.OrdersDataSetClone, Me.vp_OrdType, Mid(v_CompNo, 1, 3), True, vl_PrtName, Trim(v_UserIDlicense))
                    PrtBatchForm.TopLevel = True
                    PrtBatchForm.ShowDialog()
                End Using
            Else
                Using PrtBatchForm As New PrtBatch
                    PrtBatchForm.ReceiveVars(Me.OrdersDataSetClone, Me.vp_OrdType, Mid(v_CompNo, 1, 3), False, "NoPrinter", Trim(v_UserIDlicense))
                    PrtBatchForm.TopLevel = True
                    PrtBatchForm.ShowDialog()
                End Using
            End If
            '================================================================
            Me.m_Working.Text = ""
            ' In batch mode only type "C" orders are marked. The loop reads at most 50 codes and
            ' stops at the first blank or at the "PrintAll" entry. With codes "A", "B",
            ' "PrintAll", orders A and B are marked.
            If f_IsThisCharPresent("C", Me.vp_OrdType) Then
                For I = 0 To 49
                    If ValidationUtilities.f_IsStringEmpty(v_cPrtOrderNumCodes(I)) Then Exit For
                    If Mid(v_cPrtOrderNumCodes(I), 1, 8) = "PrintAll" Then Exit For
                    p_PassValuesC(8, Mid(v_cPrtOrderNumCodes(I), 1, 8))
                    Using OrdUpdFrm As New OrderUpdates
                        OrdUpdFrm.ReceiveVars("UpdPrintQueRec", Date.Now, NoAry)
                        OrdUpdFrm.TopLevel = True
                        OrdUpdFrm.ShowDialog()
                    End Using
                Next
            End If
        End If
        ' Copies mode prints like batch mode, but it picks "WORK" or "INVOICE" by type, prints
        ' chop labels and marks any type found in "WBQRAC".
        If Me.vp_WhatTypePrt = "C" Then
            '================================================================
            If Me.vp_AutoMatePrt And Me.m_PrtAutoMateCheckBox.CheckState = CheckState.Checked Then
                Dim vl_PrtName1 As String = "WORK"
                If Me.vp_OrdType = "C" Then
                    vl_PrtName1 = "INVOICE"
                End If
                Using PrtNameForm1 As New GetPrtName()
                    PrtNameForm1.ReceiveVars(vl_PrtName1)
                    PrtNameForm1.TopLevel = True
                    PrtNameForm1.ShowDialog()
                End Using
                Dim vl_PrtName As String
                vl_PrtName = f_ReturnValuesC(12, 1)
                If vl_PrtName = "NOGOOD" Then Exit Sub
                p_PassValuesL(9, True)

                Using PrtBatchForm As New PrtBatch
                    PrtBatchForm.ReceiveVars(Me.OrdersDataSetClone, Me.vp_OrdType, Mid(v_CompNo, 1, 3), True, vl_PrtName, Trim(v_UserIDlicense))
                    PrtBatchForm.TopLevel = True
                    PrtBatchForm.ShowDialog()
                End Using
            Else
                Using PrtBatchForm As New PrtBatch
                    PrtBatchForm.ReceiveVars(Me.OrdersDataSetClone, Me.vp_OrdType, Mid(v_CompNo, 1, 3), False, "NoPrinter", Trim(v_UserIDlicense))
                    PrtBatchForm.TopLevel = True
                    PrtBatchForm.ShowDialog()
                End Using
            End If
            '================================================================
            Me.m_Working.Text = ""
            If Me.vp_IsChops Then
                Me.m_Working.Text = "Working Chops..."
                Me.m_Working.Refresh()
                ' Leaves vp_OrderNo as the last code before a blank or the "PtCopies" entry. With
                ' codes X, Y, "PtCopies", only order Y gets labels.
                For I = 0 To 49
                    If ValidationUtilities.f_IsStringEmpty(v_cPrtOrderNumCodes(I)) Then Exit For
                    If Mid(v_cPrtOrderNumCodes(I), 1, 8) = "PtCopies" Then Exit For
                    Me.vp_OrderNo = Mid(v_cPrtOrderNumCodes(I), 1, 8)
                Next
                If v_cWareHouseOpt(13) Then   '>>>>>> ZEVRA print labels
                    If Me.vp_IsZebra1 = False Then
                        Using PrtZevraLabel = New DotPrtLabels
                            PrtZevraLabel.ReceiveVars(Me.vp_OrderNo, "C", Mid(v_UserSelName, 1, 3), Mid(v_CompNo, 1, 3))
                            PrtZevraLabel.TopLevel = True
                            PrtZevraLabel.ShowDialog()
                        End Using
                    End If
                Else
                    Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, Mid(v_CompNo, 1, 3))
                    Dim tbl2 As DataTable = DirectCast(Me.SystemDataSet.Warehouse, DataTable)
                    Dim vl_PrtType12 As String = "4x2"
                    For Each xDataRow In tbl2.Rows
                        If xDataRow.c_sysid = Mid(v_CompNo, 1, 3) Then
                            vl_PrtType12 = Trim(xDataRow.c_chplabsize)
                            Exit For
                        End If
                    Next
                    If vl_PrtType12 = "1x2" Then
                        Using PrtLabel2 = New DYMOPrtLabels
                            PrtLabel2.ReceiveVars(Me.vp_OrderNo, "C", Mid(v_UserSelName, 1, 3), Mid(v_CompNo, 1, 3))
                            PrtLabel2.TopLevel = True
                            PrtLabel2.ShowDialog()
                        End Using
                    Else
                        Using PrtLabel1 = New PrintLabels
                            PrtLabel1.ReceiveVars(Me.vp_OrderNo, "C")
                            PrtLabel1.TopLevel = True
                            PrtLabel1.ShowDialog()
                        End Using
                    End If
                End If
                Me.m_Working.Text = ""

            End If
            If f_IsThisCharPresent("WBQRAC", Me.vp_OrdType) Then
                ' Each listed order up to a blank or "PtCopies" is marked in turn, reusing slot 8
                ' for every order number.
                For I = 0 To 49
                    If ValidationUtilities.f_IsStringEmpty(v_cPrtOrderNumCodes(I)) Then Exit For
                    If Mid(v_cPrtOrderNumCodes(I), 1, 8) = "PtCopies" Then Exit For
                    p_PassValuesC(8, Mid(v_cPrtOrderNumCodes(I), 1, 8))
                    Using OrdUpdFrm As New OrderUpdates
                        OrdUpdFrm.ReceiveVars("UpdPrintQueRec", Date.Now, NoAry)
                        OrdUpdFrm.TopLevel = True
                        OrdUpdFrm.ShowDialog()
                    End Using
                Next
            End If
        End If
        ' Only automated printing closes the window. Manual printing keeps it open for another
        ' selection.
        If Me.vp_AutoMatePrt And Me.m_PrtAutoMateCheckBox.CheckState = CheckState.Checked Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Stages the recipients, subject, cc and bcc into shared slots 5 to 10. If p_IsProSendEmail is
    ''' true for the user's first three characters, it sends through p_ExeProSendEmail; otherwise it
    ''' opens SendEmail.
    ''' </summary>
    Private Sub CmdEmail_Click(sender As Object, e As EventArgs) Handles CmdEmail.Click
        Me.m_Working.Text = "Working......."
        Me.m_Working.Refresh()
        'LL_OrdEmail with attachment of PDF
        'have to set the variables in send Email page
        p_PassValuesC(5, Me.vp_SendTo)
        p_PassValuesC(6, Me.vp_Subject)
        p_PassValuesC(7, "")
        ' Slot 8 is read back below as the attachment file name. Blanking it keeps an order number
        ' left there by the print marking from being taken as a file.
        p_PassValuesC(8, "")    'this is filename
        p_PassValuesC(9, Me.vp_Sendcc)
        p_PassValuesC(10, Me.vp_SendBcc)
        Dim vl_Subject As String
        ' This subject, e.g. "Order - 00012345", is used only by the SendEmail path.
        vl_Subject = "Order - " & Me.vp_OrderNo
        If p_IsProSendEmail(Mid(v_UserSelName, 1, 3)) Then
            Dim vl_UserSel As String = Mid(v_UserSelName, 1, 3)
            Dim vl_CompanyName As String = Me.m_Company.Text
            ' The values are read back trimmed from the slots just staged, so the callee receives
            ' the same values as the SendEmail path would.
            Dim vl_FromEmailAdd As String = Trim(f_ReturnValuesC(5, 1))
            Dim vl_CCList As String = Trim(f_ReturnValuesC(9, 1))
            Dim vl_BCCList As String = Trim(f_ReturnValuesC(10, 1))
            Dim vl_Subject1 As String = Trim(f_ReturnValuesC(6, 1))
            Dim vl_FileName As String = Trim(f_ReturnValuesC(8, 1))    'this is filename
            Dim vl_Response As String = "No"
            Dim vl_OrderNum As String = vp_OrderNo
            ' Blank cc, bcc and file name become "ZNULL", and a blank subject becomes "Enter
            ' Subject", so p_ExeProSendEmail always receives non-empty strings.
            If ValidationUtilities.f_IsStringEmpty(vl_CCList) Then vl_CCList = "ZNULL"
            If ValidationUtilities.f_IsStringEmpty(vl_BCCList) Then vl_BCCList = "ZNULL"
            If ValidationUtilities.f_IsStringEmpty(vl_FileName) Then vl_FileName = "ZNULL"
            If ValidationUtilities.f_IsStringEmpty(vl_Subject1) Then vl_Subject1 = "Enter Subject"
            '===============================================
            p_ExeProSendEmail(vl_UserSel, vl_CompanyName, vl_FromEmailAdd, vl_CCList, vl_BCCList, vl_Subject1, vl_FileName, vl_Response, vl_OrderNum)
            '=============================================================================
            Me.m_Working.Text = ""
        Else
            Using e_EmailForm = New SendEmail
                e_EmailForm.ReceiveVars(vl_Subject, "000", False, False)
                e_EmailForm.TopLevel = True
                e_EmailForm.ShowDialog()
            End Using
            Me.m_Working.Text = ""
            f_ReturnValuesL(5, 1) 'clear variable
        End If

    End Sub

    Private Sub PrtOrders_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Only visibility changes, so SortDetails can still read the box's Text.
        Me.C_keyidTextBox.Visible = False
    End Sub

End Class
