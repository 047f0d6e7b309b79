''' <summary>
''' A borderless-workflow progress window that runs one back-office task chosen by a string key,
''' then closes itself. Callers set the key with ReceiveVars before the form loads; inputs and
''' results travel through the numbered slots read by f_ReturnValuesC and written by p_PassValuesC,
''' and through shared v_ variables.
''' </summary>
Public Class MiscUpdates
    ''' <summary>
    ''' Task key that DoWhat switches on; an empty or unknown key makes the form close without doing
    ''' any work.
    ''' </summary>
    Dim vp_DoWhat As String = ""
    ''' <summary>
    ''' Must be called before the form is shown, because the first timer tick reads vp_DoWhat. The
    ''' argument is only read, never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub

    ''' <summary>
    ''' The marquee bar animates without a known end, so any task can show it. The title set here is
    ''' replaced by each task's own title once work starts.
    ''' </summary>
    Private Sub MiscUpdates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Process Bar Here.. show it
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 30
        UpdTitle.Text = "Updating - User Logout"

    End Sub

    ''' <summary>
    ''' The designer enables Timer1 with its default interval, so this fires shortly after the form
    ''' appears. Disabling the timer first makes the task run exactly once; the form then closes
    ''' itself whatever the task did.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'Commence Process Here
        Timer1.Enabled = False
        Call DoWhat()
        Me.Close()
    End Sub

    ''' <summary>
    ''' All six counter keys go to pp_SysCounter, which checks vp_DoWhat again to choose which
    ''' warehouse counter to use.
    ''' </summary>
    Private Sub DoWhat()
        Select Case vp_DoWhat
            Case "UserLogOut" : pp_UserLogOut()
            Case "UserLicOut" : pp_UserLicOut()
            Case "UserLicTest" : pp_UserLicTest()
            Case "VendNo" : pp_SysCounter()
            Case "CustNo" : pp_SysCounter()
            Case "ShipNo" : pp_SysCounter()
            Case "CashID" : pp_SysCounter()
            Case "WorkNo" : pp_SysCounter()
            Case "InvtPO" : pp_SysCounter()
            Case "LookUpItem" : pp_LookUpItem()
            Case "GetSlsMan" : pp_GetSlsMan()
            Case "TestItemNo" : pp_TestItemNo()
            Case "UserReSetSub" : pp_UserReSetSub()
            Case "UserSubTest" : pp_UserSubTest()
        End Select
    End Sub

    ''' <summary>
    ''' Clears the c_logon flag of the current user only when v_HasLogOn is True; otherwise nothing
    ''' is read or saved.
    ''' </summary>
    Private Sub pp_UserLogOut()
        Dim cKeyid As String
        UpdTitle.Text = "Updating - User Logout"
        UpdTitle.Refresh()

        'TEST THEN UPDATE CODE HERE
        If v_HasLogOn = True Then
            ' The user key is the first three characters of v_UserSelName, matched against the
            ' trimmed c_userid.
            cKeyid = Mid(v_UserSelName, 1, 3)

            UsersTableAdapter.FillByUserID(Me.SystemDataSet.Users, cKeyid)
            Dim dtUsers As DataTable = Me.SystemDataSet.Users
            For Each drUser As DataRow In dtUsers.Rows
                If drUser.RowState <> DataRowState.Deleted AndAlso Trim(CStr(drUser("c_userid"))) = cKeyid Then
                    drUser("c_logon") = "N"
                    UsersBindingSource.EndEdit()
                    Exit For
                End If
            Next

            Try
                ' UpdateAll writes the edited row back through the manager; a database error is
                ' shown to the user and not rethrown, so the form still closes normally.
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Releases the workstation licence row for the current key, storing the current defaults and
    ''' user name with it. Runs only while v_HasLogOn is True.
    ''' </summary>
    Private Sub pp_UserLicOut()
        Dim cKeyid As String
        UpdTitle.Text = "Updating - User License Logout"
        UpdTitle.Refresh()

        'TEST THEN UPDATE CODE HERE
        If v_HasLogOn = True Then
            cKeyid = Mid(v_UserIDlicense, 1, 3)

            UserLicenseTableAdapter.FillByKeyID(Me.SystemDataSet.UserLicense, cKeyid)
            Dim dtLicense As DataTable = Me.SystemDataSet.UserLicense
            For Each drLicense As DataRow In dtLicense.Rows
                If drLicense.RowState <> DataRowState.Deleted AndAlso Trim(CStr(drLicense("c_keyid"))) = cKeyid Then
                    drLicense("c_defaults") = v_UserDefaults
                    drLicense("c_username") = v_cUserName
                    ' The count is stored as the text "0", which pp_UserLicTest reads as not
                    ' logged on.
                    drLicense("c_licensecnt") = "0"
                    UserLicenseBindingSource.EndEdit()
                    Exit For
                End If
            Next

            Try
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Sets v_HasLogOn to True only when the licence row for this key and workstation holds a count
    ''' of exactly 1 (a negative count also passes the test). A missing row, a null count, a
    ''' non-numeric count, zero or anything above 1 all leave it False.
    ''' </summary>
    Private Sub pp_UserLicTest()
        Dim cKeyid As String
        Dim iLen As Short
        Dim cWork As String
        UpdTitle.Text = "Testing - User License Assignment"
        UpdTitle.Refresh()

        ' Reset first so that every early exit below reports no logon.
        v_HasLogOn = False

        'Test for Previous
        cKeyid = Mid(v_UserIDlicense, 1, 3)
        ' v_UserIDlicense holds the key in characters 1 to 3 and the workstation name from
        ' character 16 on; a 20-character value gives Mid(..., 16, 5). It must be at least 15
        ' characters long, since a shorter value makes the Mid length negative.
        iLen = Len(v_UserIDlicense)
        cWork = Mid(v_UserIDlicense, 16, iLen - 15)

        UserLicenseTableAdapter.FillByKeyID(Me.SystemDataSet.UserLicense, cKeyid)
        Dim dtLicense As DataTable = Me.SystemDataSet.UserLicense
        For Each drLicense As DataRow In dtLicense.Rows
            If drLicense.RowState <> DataRowState.Deleted AndAlso (Trim(CStr(drLicense("c_keyid"))) = cKeyid And Trim(CStr(drLicense("c_workstation"))) = cWork) Then
                Dim iCntr As Short = 0
                If IsDBNull(drLicense("c_licensecnt")) Then Exit Sub
                Short.TryParse(Trim(CStr(drLicense("c_licensecnt"))), iCntr)

                ' Short.TryParse leaves iCntr at 0 for non-numeric text, so such a count exits
                ' here.
                If iCntr > 1 Or iCntr = 0 Then Exit Sub
                v_HasLogOn = True
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' Issues the next number for the task key and returns it formatted through slot 9, storing the
    ''' counter plus one in the Warehouse row.
    ''' </summary>
    Private Sub pp_SysCounter()
        Dim cKeyid As String
        Dim iCounter As Integer
        Dim cWork As String

        UpdTitle.Text = "Updating - System Counters"
        UpdTitle.Refresh()

        ' Vendor, customer, cash and shipping numbers always use the company row "001"; work
        ' orders use the first three characters of slot 9; purchase orders use the first three of
        ' v_CompNo.
        cKeyid = Mid(v_CompNo, 1, 3)
        If vp_DoWhat = "VendNo" Or vp_DoWhat = "CustNo" Or vp_DoWhat = "CashID" Or vp_DoWhat = "ShipNo" Then
            cKeyid = "001"
        End If
        If vp_DoWhat = "WorkNo" Then cKeyid = (Mid(f_ReturnValuesC(9, 1), 1, 3))
        ' Slot 9 is read above before being set to NOGOOD, which stays as the result when no
        ' Warehouse row matches the key.
        p_PassValuesC(9, "NOGOOD")

        ' The returned number is the counter value before the increment; if the stored text is not
        ' numeric, TryParse yields 0 and the counter is saved as 1.
        iCounter = -1
        cWork = "NOGOOD00"
        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, cKeyid)
        Dim dtWarehouse As DataTable = Me.SystemDataSet.Warehouse
        For Each drWarehouse As DataRow In dtWarehouse.Rows
            If drWarehouse.RowState <> DataRowState.Deleted AndAlso Trim(CStr(drWarehouse("c_sysid"))) = cKeyid Then
                If vp_DoWhat = "VendNo" Then
                    cWork = Trim(CStr(drWarehouse("c_vdcounter")))
                    Integer.TryParse(CStr(drWarehouse("c_vdcounter")), iCounter)
                    drWarehouse("c_vdcounter") = iCounter + 1
                    If Trim(CStr(drWarehouse("c_vdcountera"))) = "X" Then
                        ' A suffix of "X" means no suffix. Zeros are prefixed so the right-hand
                        ' slice below always has enough characters.
                        cWork = Trim("00000000" & cWork)
                    Else
                        cWork = Trim("00000000" & cWork & Trim(CStr(drWarehouse("c_vdcountera"))))
                    End If
                    ' Keeps the last six characters: counter "123" with suffix "X" gives
                    ' "00000000123", length 11, so Mid from 6 returns "000123"; with suffix "A"
                    ' the text is "00000000123A" and the result is "00123A".
                    Dim iLen As Short = Len(cWork)
                    cWork = Mid(cWork, iLen - 5, 6)
                End If
                If vp_DoWhat = "CustNo" Then
                    cWork = Trim(CStr(drWarehouse("c_ctcounter")))
                    Integer.TryParse(CStr(drWarehouse("c_ctcounter")), iCounter)
                    drWarehouse("c_ctcounter") = iCounter + 1
                    If Trim(CStr(drWarehouse("c_ctcountera"))) = "X" Then
                        cWork = Trim("00000000" & cWork)
                    Else
                        cWork = Trim("00000000" & cWork & Trim(CStr(drWarehouse("c_ctcountera"))))
                    End If
                    Dim iLen As Short = Len(cWork)
                    cWork = Mid(cWork, iLen - 5, 6)
                End If
                If vp_DoWhat = "ShipNo" Then
                    cWork = Trim(CStr(drWarehouse("c_shcounter")))
                    Integer.TryParse(CStr(drWarehouse("c_shcounter")), iCounter)
                    drWarehouse("c_shcounter") = iCounter + 1
                    If Trim(CStr(drWarehouse("c_shcountera"))) = "X" Then
                        cWork = Trim("00000000" & cWork)
                    Else
                        cWork = Trim("00000000" & cWork & Trim(CStr(drWarehouse("c_shcountera"))))
                    End If
                    Dim iLen As Short = Len(cWork)
                    cWork = Mid(cWork, iLen - 5, 6)
                End If
                If vp_DoWhat = "CashID" Then
                    cWork = Trim(CStr(drWarehouse("c_chcounter")))
                    Integer.TryParse(CStr(drWarehouse("c_chcounter")), iCounter)
                    drWarehouse("c_chcounter") = iCounter + 1
                    If Trim(CStr(drWarehouse("c_chcountera"))) = "X" Then
                        cWork = Trim("00000000" & cWork)
                    Else
                        cWork = Trim("00000000" & cWork & Trim(CStr(drWarehouse("c_chcountera"))))
                    End If
                    Dim iLen As Short = Len(cWork)
                    ' Cash, work-order and purchase-order numbers keep eight characters instead of
                    ' six: "00000000123" gives "00000123".
                    cWork = Mid(cWork, iLen - 7, 8)
                End If
                If vp_DoWhat = "WorkNo" Then
                    cWork = Trim(CStr(drWarehouse("c_wocounter")))
                    Integer.TryParse(CStr(drWarehouse("c_wocounter")), iCounter)
                    drWarehouse("c_wocounter") = iCounter + 1
                    If Trim(CStr(drWarehouse("c_wocountera"))) = "X" Then
                        cWork = Trim("00000000" & cWork)
                    Else
                        cWork = Trim("00000000" & cWork & Trim(CStr(drWarehouse("c_wocountera"))))
                    End If
                    Dim iLen As Short = Len(cWork)
                    cWork = Mid(cWork, iLen - 7, 8)
                End If
                If vp_DoWhat = "InvtPO" Then
                    cWork = Trim(CStr(drWarehouse("c_pocounter")))
                    Integer.TryParse(CStr(drWarehouse("c_pocounter")), iCounter)
                    drWarehouse("c_pocounter") = iCounter + 1
                    If Trim(CStr(drWarehouse("c_pocountera"))) = "X" Then
                        cWork = Trim("00000000" & cWork)
                    Else
                        cWork = Trim("00000000" & cWork & Trim(CStr(drWarehouse("c_pocountera"))))
                    End If
                    Dim iLen As Short = Len(cWork)
                    cWork = Mid(cWork, iLen - 7, 8)
                End If
                ' Only the branch matching vp_DoWhat changes cWork, so slot 9 gets that counter's
                ' formatted value.
                p_PassValuesC(9, cWork)
                WarehouseBindingSource.EndEdit()
                Exit For
            End If
        Next

        ' Runs even when no row matched, in which case there are no changes to save.
        Try
            Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
        Catch ex As Exception
            p_PassValuesC(9, "NOGOOD")
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Checks that an item exists in company "001" and, when given, matches a vendor, main catalog
    ''' and sub catalog. Failure writes NoGood to slot 11 and shows v_Msg; success leaves slot 11
    ''' holding the item number it came in with.
    ''' </summary>
    Private Sub pp_LookUpItem()
        Dim cItemno As String
        Dim cCatalogMain As String
        Dim cCatalogSub As String
        Dim cVndno As String
        Dim lNoMatch As Boolean

        UpdTitle.Text = "Testing - Item Number"
        UpdTitle.Refresh()

        ' Inputs come from slots 11 to 14: item number cut to 15 characters, main catalog, sub
        ' catalog and vendor number. An empty catalog or vendor skips that check.
        cItemno = Mid(f_ReturnValuesC(11, 1), 1, 15)
        cCatalogMain = (f_ReturnValuesC(12, 1))
        cCatalogSub = (f_ReturnValuesC(13, 1))
        cVndno = (f_ReturnValuesC(14, 1))

        InventoryTableAdapter.FillByItemNo(Me.InventoryDataSet.Inventory, "001", cItemno)
        lNoMatch = True
        Dim dtInventory As DataTable = Me.InventoryDataSet.Inventory
        ' Set before the loop so that finding no row reports the not-found message.
        v_Msg = "This Item Number " & Trim(cItemno) & " cannot be found, please try again..."
        For Each drItem As Object In dtInventory.Rows
            If Trim(drItem.c_itemno) = Trim(cItemno) Then
                lNoMatch = False
                ' The item passes the vendor check when the trimmed vendor equals the first six
                ' characters of the main vendor or of any of the three alternates. Unlike the
                ' catalog checks this does not leave the loop, so a catalog mismatch below
                ' replaces its message.
                If Not ValidationUtilities.f_IsStringEmpty(cVndno) AndAlso Mid(drItem.c_vendno, 1, 6) <> Trim(cVndno) Then
                    v_Msg = "This Item Number " & Trim(cItemno) & " does not match Vendor, please try again..."
                    lNoMatch = True
                    If Mid(drItem.c_altvnd1, 1, 6) = Trim(cVndno) Then lNoMatch = False
                    If Mid(drItem.c_altvnd2, 1, 6) = Trim(cVndno) Then lNoMatch = False
                    If Mid(drItem.c_altvnd3, 1, 6) = Trim(cVndno) Then lNoMatch = False
                End If
                ' The catalog code holds the main part in characters 1 to 3 and the sub part in
                ' characters 4 to 6; "ABCDEF" has main "ABC" and sub "DEF".
                If Not ValidationUtilities.f_IsStringEmpty(cCatalogMain) AndAlso Mid(drItem.c_catalog, 1, 3) <> Trim(cCatalogMain) Then
                    v_Msg = "This Item Number " & Trim(cItemno) & " does not match Main Catalog, please try again..."
                    lNoMatch = True
                    Exit For
                End If
                If Not ValidationUtilities.f_IsStringEmpty(cCatalogSub) AndAlso Mid(drItem.c_catalog, 4, 3) <> Trim(cCatalogSub) Then
                    v_Msg = "This Item Number " & Trim(cItemno) & " does not match Sub Catalog, please try again..."
                    lNoMatch = True
                    Exit For
                End If
            End If
        Next

        If lNoMatch = True Then
            p_PassValuesC(11, "NoGood")
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Finds the default salesperson for the user initials in slot 11, or leaves NOGOOD there. The
    ''' first pass maps initials (type 03 rows) to a salesman code; the second returns that code
    ''' only if an active type 02 row exists for it.
    ''' </summary>
    Private Sub pp_GetSlsMan()
        Dim cUserInitial As String
        Dim cCodeid As String

        UpdTitle.Text = "Retreiving Default Sales Person"
        UpdTitle.Refresh()

        cUserInitial = Mid(f_ReturnValuesC(11, 1), 1, 3)
        p_PassValuesC(11, "NOGOOD")

        LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")
        cCodeid = ""
        Dim dtLookUp As DataTable = Me.SystemDataSet.LookUp2
        For Each drLookUp As DataRow In dtLookUp.Rows
            ' c_codeid is compared untrimmed against three characters, so the stored code must
            ' match them exactly, including any padding.
            If (drLookUp("c_level") = "2" And drLookUp("c_active") = True And drLookUp("c_typeid") = "03") AndAlso drLookUp("c_codeid") = cUserInitial AndAlso Not IsDBNull(drLookUp("c_salesman")) Then
                cCodeid = CStr(drLookUp("c_salesman"))
                Exit For
            End If
        Next

        If Not ValidationUtilities.f_IsStringEmpty(cCodeid) Then
            For Each drLookUp As DataRow In dtLookUp.Rows
                If (drLookUp("c_level") = "2" And drLookUp("c_active") = True And drLookUp("c_typeid") = "02") AndAlso drLookUp("c_codeid") = cCodeid Then
                    p_PassValuesC(11, drLookUp("c_codeid"))
                    Exit Sub
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Checks whether an item number is still free in company "001": slot 10 ends as Good when no
    ''' inventory row has it and NoGood when one does.
    ''' </summary>
    Private Sub pp_TestItemNo()
        Dim cItemno As String

        UpdTitle.Text = "Testing - Item Number"
        UpdTitle.Refresh()

        'TEST CODE HERE
        cItemno = Mid(f_ReturnValuesC(10, 1), 1, 15)
        p_PassValuesC(10, "Good")

        InventoryTableAdapter.FillByItemNo(Me.InventoryDataSet.Inventory, "001", cItemno)
        Dim dtInventory As DataTable = Me.InventoryDataSet.Inventory
        For Each drItem As Object In dtInventory.Rows
            If Trim(drItem.c_itemno) = Trim(cItemno) Then
                p_PassValuesC(10, "NoGood")
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' Characters 249 and 250 of c_warehouse are Y/N flags asking for the cached inventory and
    ''' customer sublists to be rebuilt. This clears each flagged cache for the logged-on user and
    ''' resets the flag to N; it saves only when a flag changed.
    ''' </summary>
    Private Sub pp_UserSubTest()
        Dim cKeyid As String
        Dim lUpd As Boolean

        UpdTitle.Text = "Updating - User SubList Load"
        UpdTitle.Refresh()

        'TEST THEN UPDATE CODE HERE
        If v_HasLogOn = True Then
            cKeyid = Mid(v_UserSelName, 1, 3)

            UsersTableAdapter.FillByUserID(Me.SystemDataSet.Users, cKeyid)
            Dim dtUsers As DataTable = Me.SystemDataSet.Users
            lUpd = False
            For Each drUser As DataRow In dtUsers.Rows
                If drUser.RowState <> DataRowState.Deleted AndAlso Trim(CStr(drUser("c_userid"))) = cKeyid Then
                    If Mid(CStr(drUser("c_warehouse")), 249, 1) = "Y" Then
                        v_DataSetCloneInvtList.Tables("SubInvtList").Clear()
                        ' Rebuilds the field with N at position 249 and keeps only character 250
                        ' after it, so anything past position 250 is dropped.
                        drUser("c_warehouse") = Mid(CStr(drUser("c_warehouse")), 1, 248) & "N" & Mid(CStr(drUser("c_warehouse")), 250, 1)
                        lUpd = True
                    End If
                    If Mid(CStr(drUser("c_warehouse")), 250, 1) = "Y" Then
                        v_DataSetCloneCustList.Tables("SubCustList").Clear()
                        drUser("c_warehouse") = Mid(CStr(drUser("c_warehouse")), 1, 249) & "N"
                        lUpd = True
                    End If
                    Exit For
                End If
            Next

            If lUpd = True Then
                UsersBindingSource.EndEdit()
                Try
                    Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Sets a sublist flag to Y for every user so each one's cached list is cleared the next time
    ''' pp_UserSubTest runs for them. Slot 9 picks the flag: IFM marks position 249 for inventory,
    ''' CFM position 250 for customers, and any other value changes nothing.
    ''' </summary>
    Private Sub pp_UserReSetSub()
        Dim cWarehouseSetup As String
        Dim lUpd As Boolean


        UpdTitle.Text = "Updating - User Reset SubList"
        UpdTitle.Refresh()

        'RESET CODE HERE 
        If v_HasLogOn = True Then
            cWarehouseSetup = Trim(f_ReturnValuesC(9, 1))

            ' Fill loads all users, not just the current one, because the flag is raised for
            ' everybody.
            UsersTableAdapter.Fill(Me.SystemDataSet.Users)
            Dim dtUsers As DataTable = Me.SystemDataSet.Users
            lUpd = False
            For Each drUser As DataRow In dtUsers.Rows
                If drUser.RowState <> DataRowState.Deleted Then
                    If cWarehouseSetup = "IFM" Then
                        drUser("c_warehouse") = Mid(CStr(drUser("c_warehouse")), 1, 248) & "Y" & Mid(CStr(drUser("c_warehouse")), 250, 1)
                        lUpd = True
                    End If
                    If cWarehouseSetup = "CFM" Then
                        drUser("c_warehouse") = Mid(CStr(drUser("c_warehouse")), 1, 249) & "Y"
                        lUpd = True
                    End If
                End If
            Next


            ' lUpd is True only for IFM or CFM, and then every loaded user row has been changed.
            If lUpd = True Then
                UsersBindingSource.EndEdit()
                Try
                    Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If

        End If
    End Sub

End Class
