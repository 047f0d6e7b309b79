''' <summary>
''' Lets the user pick a warehouse from the grid, then copies that warehouse's settings, the
''' settings in the "001" Warehouse row, the sales-call headings and the journal password into
''' module-level variables. If no warehouse is matched, closing the form clears v_HasLogOn.
''' </summary>
Public Class AssignComp
    ''' <summary>
    ''' Caption for SetHeader. AssignComp_Load copies it, so ReceiveVars must be called before the
    ''' form is shown.
    ''' </summary>
    Dim vp_cSelName As String = ""
    ''' <summary>
    ''' Flag string read once at load: character n applies to the nth Warehouse row, in table order.
    ''' </summary>
    Dim vp_cWarehouse As String = ""

    ''' <summary>
    ''' Stays True until SetupSystemVars matches the selected warehouse; the FormClosing handler
    ''' reads it.
    ''' </summary>
    Dim vp_CloseX As Boolean = True

    ''' <summary>
    ''' The ByRef argument is only read, never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cSelName As String)
        vp_cSelName = cSelName 'pass value to another form

    End Sub

    Private Sub AssignComp_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' All three tables are filled up front. SetupSystemVars, SalesCallHeaders and AllowJournal
        ' read only these in-memory tables and never query again. ClearBeforeFill is True on each
        ' adapter, so a refill replaces the rows rather than adding to them.
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        Me.SalesCallTableAdapter.Fill(Me.SystemDataSet.SalesCall)
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)

        Me.SetHeader.Text = vp_cSelName

        'ensure codes are blank then load warehouse active codes

        Dim iCnt As Short
        ' v_cWarehouseCodes holds up to 50 names (0-49). Blanking them first stops names left from
        ' an earlier load from filling slots.
        For iCnt = 0 To 49
            v_cWarehouseCodes(iCnt) = ""
        Next

        vp_cWarehouse = f_ReturnValuesC(2, 1)

        ' Starts at 1 because Mid is 1-based. Example: vp_cWarehouse "YNY" with three active rows
        ' flags rows 1 and 3. A row past the end of the string gets "" from Mid and stays hidden.
        Dim iCnt0 As Integer = 1
        Dim oTable As DataTable = SystemDataSet.Warehouse
        For Each oRow As Object In oTable.Rows
            ' c_kitextra serves here as the grid's visibility flag. It is reset on every row, so
            ' only this pass decides which rows are visible.
            oRow.c_kitextra = False
            If oRow.c_active And Mid(vp_cWarehouse, iCnt0, 1) = "Y" Then
                oRow.c_kitextra = True
            End If
            ' The codes list takes every active warehouse whatever its flag, so it can hold names
            ' the grid hides.
            If CBool(oRow.c_active) Then
                Dim iCnt1 As Short = 0
                ' Puts the name in the first blank slot. When all 50 slots are taken, the loop
                ' ends with iCnt1 at 50 and the name is dropped.
                Do
                    If Trim(v_cWarehouseCodes(iCnt1)) = "" Then
                        v_cWarehouseCodes(iCnt1) = oRow.c_selname
                        Exit Do
                    End If
                    iCnt1 = iCnt1 + 1
                Loop Until iCnt1 > 49
            End If
            iCnt0 = iCnt0 + 1
        Next
        ' iCnt0 ends at the row count plus one, so option 14 is True whenever the Warehouse table
        ' has any rows.
        v_cWareHouseOpt(14) = False
        If iCnt0 > 1 Then v_cWareHouseOpt(14) = True

        ' The filter hides rows only in the binding source; the table keeps every row, and
        ' SetupSystemVars still scans them all.
        Dim strSearchString As String = "c_kitextra = True"
        WarehouseBindingSource.Filter = strSearchString

    End Sub


    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        SelectionMade()
    End Sub


    ''' <summary>
    ''' A double-click on a row header selects the current row, the same as Apply.
    ''' </summary>
    Private Sub WarehouseDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles WarehouseDataGridView.RowHeaderMouseDoubleClick
        SelectionMade()
    End Sub

    Private Sub WarehouseDataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles WarehouseDataGridView.RowEnter
        ' Apply starts disabled in the designer. Entering any row enables it, and nothing here
        ' disables it again.
        If Not CmdApply.Enabled Then CmdApply.Enabled = True
    End Sub


    Private Sub SelectionMade()

        ' Cell 0 is bound to c_selname, so v_CompNo receives the display name. SetupSystemVars
        ' matches its first three characters against c_sysid.
        v_CompNo = WarehouseDataGridView.CurrentRow.Cells(0).Value 'record user has selected

        SetupSystemVars()
        ' The form closes whether or not a match was found; vp_CloseX decides what happens to
        ' v_HasLogOn.
        Me.Close()

    End Sub

    Public Sub SetupSystemVars()

        v_SaveMessage = "This action will update all changed records back to live database store.." & vbCr _
                         & "Are you sure? Save All Changes..."

        v_ExitMessage = "Changes made during this session have NOT been updated back to live database store.." & vbCr _
                         & "Are you sure? Exit without saving changes..."

        v_RefreshMessage = "Changes made during this session have NOT been updated back to live database store.." & vbCr _
                         & "Are you sure? Refresh without saving changes..."

        v_DataGridMessage = "DataGridView Error - An Invalid Character has been entered that does not match the Cell Format.." & vbCr _
                         & "Please re-enter value making sure to match format..."

        v_ThreadRunMessage = "LoadDataThread Error - It's not recommended to load more than one program at a time.. If this error continues, you may need to exit EvmeRel 2015 and startup again.." & vbCr _
                         & "This program may be closed depending on process..."

        v_RemoteModeMessage = "This action may take awhile to load all data requested, you may wish to access this data in Single Mode if option is available." & vbCr _
                         & "Are you sure? Continue to Load All Data."

        ' Default message. It stays only if no row matches; the loop overwrites it for an inactive
        ' or held warehouse.
        v_Msg = "Warehouse not found... " & Trim(v_CompNo) & _
                "   Please see System Administrator..."

        Dim I As Integer
        ' Clears the 25 open-form flags, indexes 0-24.
        For I = 0 To 24
            v_OpenFormsL(I) = False
        Next

        Dim bFound As Boolean = False
        Dim oTable As DataTable = SystemDataSet.Warehouse
        ' One pass does two jobs. The row whose c_sysid is "001" supplies the settings read into
        ' v_cCurtPrd through v_MemUsagePrecentLimit, and the row matching the selection supplies
        ' that warehouse's taxes and options. One row can do both.
        For Each oRow As DataRow In oTable.Rows
            If oRow.Item("c_sysid") = "001" Then
                ' Exit For ends the whole scan, so rows after this one, including the selected
                ' one, are not read and bFound stays False.
                If oRow.Item("c_active") = False Then
                    v_Msg = "This warehouse is not active... " & Trim(v_CompNo) & _
                            "   Please see System Administrator..."
                    Exit For
                End If
                ' "13" is kept when c_curtprd is null.
                v_cCurtPrd = "13"
                If Not IsDBNull(oRow.Item("c_curtprd")) Then v_cCurtPrd = oRow.Item("c_curtprd")
                Dim T_cLstClDate As Date = Date.Now 'current date from PC
                ' c_lstcldate is read without a null check. One day is added before formatting, so
                ' a close on a month's last day yields the next month's first day.
                T_cLstClDate = oRow.Item("c_lstcldate")
                T_cLstClDate = T_cLstClDate.AddDays(1) 'move to the next day

                f_ReturnStrDate(False, T_cLstClDate)

                ' Takes characters 7 to 10 of v_StrToDayDate after the f_ReturnStrDate call.
                v_cCurtYear = Mid(v_StrToDayDate, 7, 4)
                v_cUpdVersion = oRow.Item("c_installid")

                v_cWareHouseOpt(11) = True 'flag to indicate if we pass through customfilter datagrid's is going to be cash or not
                ' Option 11 is True unless the trimmed c_arcode is exactly "OFF".
                If Trim(oRow.Item("c_arcode")) = "OFF" Then v_cWareHouseOpt(11) = False

                v_cWareHouseOpt(12) = oRow.Item("c_holdsys")
                v_cWareHouseOpt(10) = oRow.Item("c_hidecard")


                v_cCountry = Trim(oRow.Item("c_country"))
                v_cOutSideCut = oRow.Item("c_prttimer")

                v_MemUsagePrecentLimit = oRow.Item("c_timeout")
            End If

            ' Matches when c_sysid equals the first three characters of the selected name.
            If oRow.Item("c_sysid") = Mid(v_CompNo, 1, 3) Then
                If oRow.Item("c_active") = False Then
                    v_Msg = "This warehouse is not active... " & Trim(v_CompNo) & _
                            "   Please see System Administrator..."
                    Exit For
                End If
                ' A held warehouse still counts as found and loads its settings. Only v_Msg
                ' changes, and because bFound becomes True, that message is not shown here.
                If oRow.Item("c_holdsys") = True Then
                    v_Msg = "This warehouse is being use by system... " & Trim(v_CompNo) & _
                            "   Please see System Administrator..."
                End If
                bFound = True
                ' Clearing vp_CloseX keeps this logon when the form closes.
                v_HasLogOn = True
                vp_CloseX = False
                v_cStTax = oRow.Item("c_sttax")
                v_cCtTax = oRow.Item("c_cttax")
                v_cCyTax = oRow.Item("c_cytax")

                v_cWareHouseOpt(0) = oRow.Item("c_addcust")
                v_cWareHouseOpt(1) = oRow.Item("c_addvend")

                v_cWareHouseOpt(2) = oRow.Item("c_prtshiplab")
                v_cWareHouseOpt(3) = oRow.Item("c_prtchoplab")

                v_cWareHouseOpt(4) = oRow.Item("c_defroute")
                v_cWareHouseOpt(5) = oRow.Item("c_sortloc")

                v_cWareHouseOpt(6) = oRow.Item("c_hotnotes")
                v_cWareHouseOpt(7) = oRow.Item("c_isthist1")
                v_cWareHouseOpt(8) = oRow.Item("c_bestdisc")
                v_cWareHouseOpt(9) = oRow.Item("c_locfor5")
                v_cWareHouseOpt(13) = oRow.Item("c_spare7")
            End If

        Next

        ' Only a failed match calls p_GetOkOnly, with v_MsgIcon set to 1 and the last v_Msg
        ' written.
        If Not bFound Then
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

        ' Headings and the journal password are loaded only after a successful match.
        If bFound Then
            SalesCallHeaders()
            AllowJournal()

        End If

    End Sub

    Public Sub SalesCallHeaders()


        ' Code "001" fills slots 0-9 from c_funct0-9, "002" fills 10-19, "003" 20-29 and "004"
        ' 30-39. Their descriptions go to 41-44, and slot 40 is set to "na". Example: c_funct4 of
        ' code "003" lands in slot 24. A null column or a missing code leaves the slot with its
        ' earlier value.
        v_SalesCallH(40) = "na"
        Dim oTable As DataTable = SystemDataSet.SalesCall
        For Each oRow As DataRow In oTable.Rows

            If oRow.Item("c_codeid") = "001" Then
                If Not IsDBNull(oRow.Item("c_descrip")) Then v_SalesCallH(41) = oRow.Item("c_descrip")
                If Not IsDBNull(oRow.Item("c_funct0")) Then v_SalesCallH(0) = oRow.Item("c_funct0")
                If Not IsDBNull(oRow.Item("c_funct1")) Then v_SalesCallH(1) = oRow.Item("c_funct1")
                If Not IsDBNull(oRow.Item("c_funct2")) Then v_SalesCallH(2) = oRow.Item("c_funct2")
                If Not IsDBNull(oRow.Item("c_funct3")) Then v_SalesCallH(3) = oRow.Item("c_funct3")
                If Not IsDBNull(oRow.Item("c_funct4")) Then v_SalesCallH(4) = oRow.Item("c_funct4")
                If Not IsDBNull(oRow.Item("c_funct5")) Then v_SalesCallH(5) = oRow.Item("c_funct5")
                If Not IsDBNull(oRow.Item("c_funct6")) Then v_SalesCallH(6) = oRow.Item("c_funct6")
                If Not IsDBNull(oRow.Item("c_funct7")) Then v_SalesCallH(7) = oRow.Item("c_funct7")
                If Not IsDBNull(oRow.Item("c_funct8")) Then v_SalesCallH(8) = oRow.Item("c_funct8")
                If Not IsDBNull(oRow.Item("c_funct9")) Then v_SalesCallH(9) = oRow.Item("c_funct9")
            End If

            If oRow.Item("c_codeid") = "002" Then
                If Not IsDBNull(oRow.Item("c_descrip")) Then v_SalesCallH(42) = oRow.Item("c_descrip")
                If Not IsDBNull(oRow.Item("c_funct0")) Then v_SalesCallH(10) = oRow.Item("c_funct0")
                If Not IsDBNull(oRow.Item("c_funct1")) Then v_SalesCallH(11) = oRow.Item("c_funct1")
                If Not IsDBNull(oRow.Item("c_funct2")) Then v_SalesCallH(12) = oRow.Item("c_funct2")
                If Not IsDBNull(oRow.Item("c_funct3")) Then v_SalesCallH(13) = oRow.Item("c_funct3")
                If Not IsDBNull(oRow.Item("c_funct4")) Then v_SalesCallH(14) = oRow.Item("c_funct4")
                If Not IsDBNull(oRow.Item("c_funct5")) Then v_SalesCallH(15) = oRow.Item("c_funct5")
                If Not IsDBNull(oRow.Item("c_funct6")) Then v_SalesCallH(16) = oRow.Item("c_funct6")
                If Not IsDBNull(oRow.Item("c_funct7")) Then v_SalesCallH(17) = oRow.Item("c_funct7")
                If Not IsDBNull(oRow.Item("c_funct8")) Then v_SalesCallH(18) = oRow.Item("c_funct8")
                If Not IsDBNull(oRow.Item("c_funct9")) Then v_SalesCallH(19) = oRow.Item("c_funct9")
            End If

            If oRow.Item("c_codeid") = "003" Then
                If Not IsDBNull(oRow.Item("c_descrip")) Then v_SalesCallH(43) = oRow.Item("c_descrip")
                If Not IsDBNull(oRow.Item("c_funct0")) Then v_SalesCallH(20) = oRow.Item("c_funct0")
                If Not IsDBNull(oRow.Item("c_funct1")) Then v_SalesCallH(21) = oRow.Item("c_funct1")
                If Not IsDBNull(oRow.Item("c_funct2")) Then v_SalesCallH(22) = oRow.Item("c_funct2")
                If Not IsDBNull(oRow.Item("c_funct3")) Then v_SalesCallH(23) = oRow.Item("c_funct3")
                If Not IsDBNull(oRow.Item("c_funct4")) Then v_SalesCallH(24) = oRow.Item("c_funct4")
                If Not IsDBNull(oRow.Item("c_funct5")) Then v_SalesCallH(25) = oRow.Item("c_funct5")
                If Not IsDBNull(oRow.Item("c_funct6")) Then v_SalesCallH(26) = oRow.Item("c_funct6")
                If Not IsDBNull(oRow.Item("c_funct7")) Then v_SalesCallH(27) = oRow.Item("c_funct7")
                If Not IsDBNull(oRow.Item("c_funct8")) Then v_SalesCallH(28) = oRow.Item("c_funct8")
                If Not IsDBNull(oRow.Item("c_funct9")) Then v_SalesCallH(29) = oRow.Item("c_funct9")
            End If

            If oRow.Item("c_codeid") = "004" Then
                If Not IsDBNull(oRow.Item("c_descrip")) Then v_SalesCallH(44) = oRow.Item("c_descrip")
                If Not IsDBNull(oRow.Item("c_funct0")) Then v_SalesCallH(30) = oRow.Item("c_funct0")
                If Not IsDBNull(oRow.Item("c_funct1")) Then v_SalesCallH(31) = oRow.Item("c_funct1")
                If Not IsDBNull(oRow.Item("c_funct2")) Then v_SalesCallH(32) = oRow.Item("c_funct2")
                If Not IsDBNull(oRow.Item("c_funct3")) Then v_SalesCallH(33) = oRow.Item("c_funct3")
                If Not IsDBNull(oRow.Item("c_funct4")) Then v_SalesCallH(34) = oRow.Item("c_funct4")
                If Not IsDBNull(oRow.Item("c_funct5")) Then v_SalesCallH(35) = oRow.Item("c_funct5")
                If Not IsDBNull(oRow.Item("c_funct6")) Then v_SalesCallH(36) = oRow.Item("c_funct6")
                If Not IsDBNull(oRow.Item("c_funct7")) Then v_SalesCallH(37) = oRow.Item("c_funct7")
                If Not IsDBNull(oRow.Item("c_funct8")) Then v_SalesCallH(38) = oRow.Item("c_funct8")
                If Not IsDBNull(oRow.Item("c_funct9")) Then v_SalesCallH(39) = oRow.Item("c_funct9")
            End If
        Next


    End Sub

    Public Sub AllowJournal()

        Dim oTable As DataTable = GeneralDataSet.GLsystem
        For Each oRow As DataRow In oTable.Rows
            ' Only the first row with c_keyid "002" is read. A null c_password1 leaves
            ' v_cAllowJournalPost unchanged.
            If oRow.Item("c_keyid") = "002" Then
                If Not IsDBNull(oRow.Item("c_password1")) Then v_cAllowJournalPost = Trim(oRow.Item("c_password1"))
                Exit For
            End If
        Next

    End Sub

    Private Sub Base_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel, the title-bar close button, or closing after a failed match clears v_HasLogOn.
        ' After a match vp_CloseX is False, so the logon set in SetupSystemVars stands.
        If vp_CloseX Then v_HasLogOn = False
    End Sub
End Class
