Partial Public Class AdOrdMastDtl
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_LoadDetCs As System.Windows.Forms.LinkLabel
    Friend WithEvents m_FixDetCs As System.Windows.Forms.LinkLabel

    Private Sub AdCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Start with the open-or-posted box unchecked, which TrdLoadTables turns into "R" rather
        ' than "O", and with a start date 30 days back, so the first load covers about the last
        ' month.
        m_OpenOrPosted.CheckState = CheckState.Unchecked
        m_BeginDateTimePicker.Value = Date.Now.AddDays(-30)
    End Sub
    Private Sub CmdLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLoad.Click
        m_WorkingText.Text = ""
        m_WorkingText.Refresh()
        ' Character 14 "L" is what lets m_CompleteHandle merge once the load finishes, and
        ' character 13 "T" picks TrdMergeTables(True). TrdLoadTables rebuilds every other position
        ' but keeps these two.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        Using myPackage As New GLUpdates
            myPackage.ReceiveVars("GetPassword")
            myPackage.TopLevel = True
            myPackage.ShowDialog()
        End Using
        ' The password to match is read from slot 25 of Main's value store after the GLUpdates
        ' "GetPassword" dialog has closed, so that dialog has to run first.
        Dim t_opassword As String = Main.f_ReturnValuesC(25, 1)
        Dim Response As String, MyTitle As String, MyDefault As String
        Dim result As Object
        Response = "Please enter the Admin Editer Password:" ' Set prompt.
        MyTitle = "Editer Security"   ' Set title.
        MyDefault = ""   ' Set default.
        ' Display message, title, and default value.
        result = InputBox(Response, MyTitle, MyDefault, , )
        ' InputBox returns an empty string on Cancel, so Cancel passes only when the stored value
        ' also compares equal to an empty string. Any other mismatch shows the message and saves
        ' nothing.
        If Not result = t_opassword Then
            DeclareSystemVar.v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            DeclareSystemVar.v_MsgIcon = 3
            Main.p_GetOkOnly()
            Exit Sub
        End If

        DeclareSystemVar.v_Msg = DeclareSystemVar.v_SaveMessage
        DeclareSystemVar.v_MsgIcon = 3
        Main.p_GetYesNo()
        If DeclareSystemVar.v_ans = "Yes" Then
            Try
                ' Validate and EndEdit push any pending grid or textbox edit into the current row,
                ' so UpdateAll sees it. Without them the edit still being typed would not be
                ' saved.
                Me.Validate()
                Me.MasterBindingSource.EndEdit()
                Main.p_ProGressBar(True, "Updating Order Master Data...", 3)
                ' UpdateAll writes every changed table in OrdersDataSet, not only Master. This
                ' includes detail changes from CmdFixQty and rows removed by CmdDeleteRec.
                Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
                Main.p_ProGressBar(False, "Retrieving Order Master Data........", 2)
                Main.p_ProGressBar(False, "Retrieving Order Master Data..............", 2)
                DeclareSystemVar.v_WorkProGressBar.Hide()
            Catch ex As System.Exception
                DeclareSystemVar.v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        ' Slot 9 carries "001" into the MiscUpdates "WorkNo" dialog, and the same slot holds the
        ' dialog's reply afterwards.
        Main.p_PassValuesC(9, "001")
        Dim Z5ReturnString As String
        Using Z5Form As New MiscUpdates
            Z5Form.ReceiveVars("WorkNo")
            If Z5Form.Modal = False Then
                Z5Form.TopLevel = True
            End If
            Z5Form.ShowDialog()
        End Using
        Z5ReturnString = Main.f_ReturnValuesC(9, 1)
        ' A reply starting with "NOGOOD" stops the add. Any other reply is shown in a message box,
        ' then a blank master row is added.
        If Mid(Z5ReturnString, 1, 6) = "NOGOOD" Then
            DeclareSystemVar.v_Msg = "Counter not found... Check with administrator..."
            DeclareSystemVar.v_MsgIcon = 1
            Main.p_GetOkOnly()
            Exit Sub
        Else
            MsgBox(Z5ReturnString)
        End If
        Me.MasterBindingSource.AddNew()
    End Sub
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        Dim mbOkayDelete As Boolean
        mbOkayDelete = True
        DeclareSystemVar.v_Msg = "Are you sure? Delete this record"
        DeclareSystemVar.v_MsgIcon = 2
        Main.p_GetYesNo()
        If DeclareSystemVar.v_ans = "No" Then Exit Sub
        If mbOkayDelete Then
            Try
                ' RemoveCurrent only marks the row in the dataset. The database delete happens on
                ' the next UpdateAll from CmdSaveAll or m_CmdUpdate.
                Me.MasterBindingSource.RemoveCurrent()
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
    Private Sub AdOrdMaster_Shown(ByVal sender As Object, ByVal e As EventArgs)
        ' The hidden bound textboxes still follow the current master row. SubTotal and CmdFixQty
        ' read C_invnoTextBox and C_typeorderTextBox from them.
        C_companyTextBox.Visible = False
        C_custnoTextBox.Visible = False
        C_discbalTextBox.Visible = False
        C_dteaddedTextBox.Visible = False
        C_dteconfirmTextBox.Visible = False
        C_dteshipTextBox.Visible = False
        C_dteupdatedTextBox.Visible = False
        C_invnoTextBox.Visible = False
        C_statcodeTextBox.Visible = False
        C_typeorderTextBox.Visible = False
        C_userctTextBox.Visible = False
        C_warehouseTextBox.Visible = False

    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged

        Try

            ' The filter is built from the trimmed text, while the box keeps the text as typed.
            Dim cc_FilterText As String = Trim(m_TypeIDFilter.Text)
            Dim cc_company As String
            ' Single quotes are doubled so they stay literal inside the filter string, and "%"
            ' makes this a prefix match. For example, "ab'c" becomes "(c_company LIKE 'ab''c%')".
            cc_company = Replace(cc_FilterText, "'", "''") + "%"

            Dim filterExp As String = "(c_company LIKE '" + cc_company + "')"

            Dim defaultfilter As String = "(c_company NOT LIKE 'XX')"

            ' An empty box uses a filter that keeps every row whose c_company is not exactly "XX".
            ' This filter replaces any customer-number filter, because both boxes write the same
            ' MasterBindingSource.Filter.
            If cc_FilterText = "" Then
                Me.MasterBindingSource.Filter = defaultfilter
            Else
                Me.MasterBindingSource.Filter = filterExp


            End If

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub
    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterCustNo.TextChanged

        Try

            m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
            Dim cc_custno As String
            ' Same escaping and prefix rule as the company filter. For example, "10" becomes
            ' "(c_custno LIKE '10%')", and the last box typed in decides the filter.
            cc_custno = Replace(m_TypeIDFilterCustNo.Text, "'", "''") + "%"

            Dim filterExp As String = "(c_custno LIKE '" + cc_custno + "')"

            Dim defaultfilter As String = "(c_custno NOT LIKE 'XX')"

            If m_TypeIDFilterCustNo.Text = "" Then
                Me.MasterBindingSource.Filter = defaultfilter
            Else
                Me.MasterBindingSource.Filter = filterExp


            End If

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)

        End Try

    End Sub
    Private Sub MasterDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles MasterDataGridView.RowHeaderMouseDoubleClick
        ' C_invnoTextBox follows the master row made current by the double-click, so the totals
        ' are for that row's invoice.
        SubTotal(C_invnoTextBox.Text)
    End Sub
    Private Sub m_CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdUpdate.Click

        Try
            Me.Validate()
            ' Only the detail edit is ended here, but UpdateAll still writes every changed table
            ' in OrdersDataSet, including pending master changes.
            Me.DetailsBindingSource.EndEdit()
            Main.p_ProGressBar(True, "Updating Order Detail Data...", 3)
            Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
            Main.p_ProGressBar(False, "Retrieving Order Master Data........", 2)
            Main.p_ProGressBar(False, "Retrieving Order Master Data..............", 2)
            DeclareSystemVar.v_WorkProGressBar.Hide()
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub SubTotal(ByRef cInvNo As String)
        ' Details is refilled for this invoice first. CmdFixQty then works on these rows without
        ' reloading, so SubTotal has to run before it for the same invoice.
        Me.DetailsTableAdapter.FillByInvNo(Me.OrdersDataSet.Details, cInvNo)
        Dim TblDet As DataTable = Me.OrdersDataSet.Details
        Dim l_qty As Decimal = 0.00
        Dim l_price As Decimal = 0.00
        Dim l_TotSale As Decimal = 0.00
        Dim l_taxes As Decimal = 0.00
        Dim l_totsaleamt As Decimal = 0.00
        Dim T_shipamt As Decimal = 0.00
        ' TryParse sets the target to 0 when text fails to parse. An empty or bad shipping amount
        ' therefore adds nothing, and the same holds for each detail field below.
        Decimal.TryParse(C_shipamtTextBox.Text, T_shipamt)
        ' Rows are read through a late-bound Object, so a misspelled column name only fails at run
        ' time, and that exception is not caught here.
        For Each DetRows As Object In TblDet.Rows
            If DetRows.c_invno = cInvNo Then
                Decimal.TryParse(DetRows.c_qtyship, l_qty)
                Decimal.TryParse(DetRows.c_totprice, l_TotSale)
                Decimal.TryParse(DetRows.c_sltax, l_taxes)
                ' m_TotBalance is built from quantity shipped times c_totprice plus c_sltax for
                ' each line. m_TotSaleAmt sums c_totsale as stored. For example, qty 2, price
                ' 10.00, tax 1.50 and c_totsale 20.00 with shipping 5.00 gives 26.50 and 25.00.
                l_TotSale = l_qty * l_TotSale
                l_TotSale = l_TotSale + l_taxes
                l_price = l_price + l_TotSale 'c_totprice
                Decimal.TryParse(DetRows.c_totsale, l_TotSale)
                l_totsaleamt = l_totsaleamt + l_TotSale 'c_totsale
            End If
        Next DetRows
        l_price = l_price + T_shipamt
        l_totsaleamt = l_totsaleamt + T_shipamt
        m_TotBalance.Text = l_price.ToString("N2")
        m_TotSaleAmt.Text = l_totsaleamt.ToString("N2")
        m_TotBalance.Refresh()
        m_TotSaleAmt.Refresh()
    End Sub
    Private Sub CmdFixQty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFixQty.Click
        ' Only orders for which Main.f_IsThisCharPresent finds "SC" in the order type are changed.
        If Not Main.f_IsThisCharPresent("SC", C_typeorderTextBox.Text) Then
            MsgBox("Not a SC")
            Exit Sub
        End If
        Dim TblDet As DataTable = Me.OrdersDataSet.Details
        Dim l_qty As Decimal = 0.00
        Dim l_price As Decimal = 0.00
        Dim l_TotSale As Decimal = 0.00
        Dim l_totsaleamt As Decimal = 0.00
        Dim l_taxes As Decimal = 0.00
        Dim T_shipamt As Decimal = 0.00
        Decimal.TryParse(C_shipamtTextBox.Text, T_shipamt)
        For Each DetRows As Object In TblDet.Rows
            ' The invoice number is trimmed here but not in SubTotal. A number with surrounding
            ' spaces can match in one method and not the other.
            If DetRows.c_invno = Trim(C_invnoTextBox.Text) Then
                ' Shipped quantity is set to ordered quantity before the totals are taken, so
                ' m_TotBalance reflects the full order. Each matched line is also stamped with the
                ' order type, marked done and has c_discid6 set to "N".
                DetRows.c_qtyship = DetRows.c_qtyord
                Decimal.TryParse(DetRows.c_qtyship, l_qty)
                Decimal.TryParse(DetRows.c_totprice, l_TotSale)
                Decimal.TryParse(DetRows.c_sltax, l_taxes)
                l_TotSale = l_qty * l_TotSale
                l_TotSale = l_TotSale + l_taxes
                l_price = l_price + l_TotSale 'c_totprice
                Decimal.TryParse(DetRows.c_totsale, l_TotSale)
                l_totsaleamt = l_totsaleamt + l_TotSale 'c_totsale
                DetRows.c_typeorder = C_typeorderTextBox.Text
                DetRows.c_done = True
                DetRows.c_discid6 = "N"
            End If
        Next DetRows
        ' These changes exist only in OrdersDataSet until m_CmdUpdate or CmdSaveAll runs
        ' UpdateAll.
        l_price = l_price + T_shipamt
        l_totsaleamt = l_totsaleamt + T_shipamt
        m_TotBalance.Text = l_price.ToString("N2")
        m_TotSaleAmt.Text = l_totsaleamt.ToString("N2")
        m_TotBalance.Refresh()
        m_TotSaleAmt.Refresh()
    End Sub
    Private Sub TrdLoadTables()
        ' Master is emptied before the background load, so rows from a previous date or status do
        ' not remain alongside the new ones.
        Me.OrdersDataSet.Master.Clear()
        Main.p_PassValuesC(24, "O")
        If m_OpenOrPosted.CheckState = CheckState.Unchecked Then
            ' Checked sends "O" in slot 24 and unchecked overwrites it with "R". Slot 23 then gets
            ' the start date as the string that f_ReturnStrDate leaves in v_StrToDayDate.
            Main.p_PassValuesC(24, "R")
        End If
        Main.f_ReturnStrDate(False, m_BeginDateTimePicker.Value)
        Main.p_PassValuesC(23, DeclareSystemVar.v_StrToDayDate)
        ' Positions 1 to 12 are rebuilt and character 13 is kept from the current value. Character
        ' 14 is forced to "L" so m_CompleteHandle will merge. After CmdLoad this gives
        ' "12345678y012TL".
        m_DataTablesUpd = "12345678y012" + Mid(m_DataTablesUpd, 13, 1) + "L"
        Main.p_ProGressBar(True, "Loading Customer Data...", 3)
        ' The load runs through LoadDataThreadAD1, and its result comes back through
        ' m_CompleteHandle rather than to this method.
        LoadDataThreadAD1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "na", "na", "Master", "na", "na", "Load")
    End Sub
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)
        ' Only the first two returned datasets are kept; the third and fourth are ignored.
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        ' This procedure will be called four time each time 
        '   a load or update tables thread is completed
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
    End Sub

End Class
