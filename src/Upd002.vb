''' <summary>
''' Runs a one-off update as soon as the form loads, adding default rows to SysMisc and then raising
''' the install number on the main warehouse row. Nothing reaches the database until Apply calls
''' UpdateAll; until then all changes live only in SystemDataSet.
''' </summary>
Public Class Upd002
    ''' <summary>
    ''' Success flag shared by the two update steps and Base_Load. The SysMisc step sets it True once
    ''' the four rows are there (found or added), the warehouse step only when it changes a row, and
    ''' each sets it False on an exception.
    ''' </summary>
    Dim vp_GoodUpdate As Boolean = False
    Dim vp_UpdNo As String = "0"
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vp_UpdNo = "2"
        Me.mUpdateNo.Text = "Installer ID: " & vp_UpdNo
        Me.FormHeader.Text = "Printer Defaults Table (Setup Global Defaults)"
        Me.mWorkingHeader.Text = "Updating SysMisc Table... Please Wait...."
        ' Both buttons stay disabled while the steps run, so the user cannot save or close halfway
        ' through.
        Me.CmdApply.Enabled = False
        Me.CmdCancel.Enabled = False
        ' A single-line If with colons nests everything after Then, so the warehouse step runs
        ' only if the SysMisc step succeeded. The completion text, the re-enabled buttons and Exit
        ' Sub run only if both steps succeeded; any other outcome falls through to the next line.
        SubUpdSysMisc() : If vp_GoodUpdate Then SubUpdWarehouse() : If vp_GoodUpdate Then Me.mWorkingHeader.Text = "Installer has completed..." : Me.CmdApply.Enabled = True : Me.CmdCancel.Enabled = True : Me.CmdApply.Focus() : Exit Sub

        ' Only Cancel is re-enabled here, so Apply never runs and any rows already added to the
        ' dataset are not saved.
        Me.mWorkingHeader.Text = "Problem trying to update.. Call ElmeTra Software..." : Me.CmdCancel.Enabled = True
    End Sub
    ''' <summary>
    ''' Loads SysMisc, then looks for the four rows with type code 00, key 001 and sub ids 01 to 04.
    ''' It adds each one that is missing to the in-memory table with placeholder values.
    ''' </summary>
    Private Sub SubUpdSysMisc()
        Try
            Me.SysMiscTableAdapter.Fill(Me.SystemDataSet.SysMisc)

            Dim p_DataTable As DataTable = Me.SystemDataSet.SysMisc
            Dim p_Row As DataRow = Me.SystemDataSet.SysMisc.NewRow
            ' Highest existing key id, found in the loop below; each added row takes the next
            ' number, so new keys are consecutive.
            Dim p_NumRecords As Int16 = 0
            Dim p_Cnt As String = ""
            Dim p_Keyid As String = ""
            Dim p_RecordOK1 As Boolean = True
            Dim p_RecordOK2 As Boolean = True
            Dim p_RecordOK3 As Boolean = True
            Dim p_RecordOK4 As Boolean = True
            Dim p_Length As Int16 = 0
            ' Each matching row clears its flag, so a duplicate in the table does not cause a
            ' second insert.
            For Each tRow As System.Data.DataRow In p_DataTable.Rows
                If Val(tRow("c_keyid").ToString()) > p_NumRecords Then p_NumRecords = CShort(Val(tRow("c_keyid").ToString()))
                If tRow("c_typecode") = "00" And tRow("c_typekeyid") = "001" And tRow("c_typesubid") = "01" Then p_RecordOK1 = False
                If tRow("c_typecode") = "00" And tRow("c_typekeyid") = "001" And tRow("c_typesubid") = "02" Then p_RecordOK2 = False
                If tRow("c_typecode") = "00" And tRow("c_typekeyid") = "001" And tRow("c_typesubid") = "03" Then p_RecordOK3 = False
                If tRow("c_typecode") = "00" And tRow("c_typekeyid") = "001" And tRow("c_typesubid") = "04" Then p_RecordOK4 = False
            Next tRow
            ' Rows found already count as done, so a second run still goes on to the warehouse step.
            vp_GoodUpdate = True
            If p_RecordOK1 = True Then
                p_Row = Me.SystemDataSet.SysMisc.NewRow()
                ' Pads the count with three zeros and keeps the last three characters. For
                ' example, 7 becomes 8, then "0008", length 4, and Mid from 2 gives "008"; 42
                ' gives "00042" and Mid from 3 gives "042". A count of 1000 gives "000".
                p_NumRecords = p_NumRecords + 1
                p_Cnt = CStr(p_NumRecords)
                p_Cnt = "000" + Trim(p_Cnt)
                p_Length = Len(Trim(p_Cnt))
                p_Keyid = Mid(p_Cnt, p_Length - 2, 3)
                p_Row.Item("c_keyid") = p_Keyid
                p_Row.Item("c_miscchr100") = "Warehouse"
                p_Row.Item("c_miscchr50") = "na"
                p_Row.Item("c_miscchr25") = "na"
                p_Row.Item("c_miscchr10") = "na"
                p_Row.Item("c_miscchr3") = "na"
                p_Row.Item("c_miscchr1") = "n"
                p_Row.Item("c_miscdec12") = "0.00"
                p_Row.Item("c_miscdec14") = "0.0000"
                p_Row.Item("c_miscint10") = "0"
                p_Row.Item("c_miscbit1") = False
                p_Row.Item("c_miscbit2") = False
                ' Stamped with the local time at which the update runs.
                p_Row.Item("c_dteadded") = Now
                p_Row.Item("c_typecode") = "00"
                p_Row.Item("c_typekeyid") = "001"
                p_Row.Item("c_typesubid") = "01"
                p_DataTable.Rows.Add(p_Row)
                vp_GoodUpdate = True
            End If
            If p_RecordOK2 = True Then
                p_Row = Me.SystemDataSet.SysMisc.NewRow()
                p_NumRecords = p_NumRecords + 1
                p_Cnt = CStr(p_NumRecords)
                p_Cnt = "000" + Trim(p_Cnt)
                p_Length = Len(Trim(p_Cnt))
                p_Keyid = Mid(p_Cnt, p_Length - 2, 3)
                p_Row.Item("c_keyid") = p_Keyid
                p_Row.Item("c_miscchr100") = "Invoice"
                p_Row.Item("c_miscchr50") = "na"
                p_Row.Item("c_miscchr25") = "na"
                p_Row.Item("c_miscchr10") = "na"
                p_Row.Item("c_miscchr3") = "na"
                p_Row.Item("c_miscchr1") = "n"
                p_Row.Item("c_miscdec12") = "0.00"
                p_Row.Item("c_miscdec14") = "0.0000"
                p_Row.Item("c_miscint10") = "0"
                p_Row.Item("c_miscbit1") = False
                p_Row.Item("c_miscbit2") = False
                p_Row.Item("c_dteadded") = Now
                p_Row.Item("c_typecode") = "00"
                p_Row.Item("c_typekeyid") = "001"
                p_Row.Item("c_typesubid") = "02"
                p_DataTable.Rows.Add(p_Row)
                vp_GoodUpdate = True
            End If
            If p_RecordOK3 = True Then
                p_Row = Me.SystemDataSet.SysMisc.NewRow()
                p_NumRecords = p_NumRecords + 1
                p_Cnt = CStr(p_NumRecords)
                p_Cnt = "000" + Trim(p_Cnt)
                p_Length = Len(Trim(p_Cnt))
                p_Keyid = Mid(p_Cnt, p_Length - 2, 3)
                p_Row.Item("c_keyid") = p_Keyid
                ' Sub ids 03 and 04 are both given the text Zebra.
                p_Row.Item("c_miscchr100") = "Zebra"
                p_Row.Item("c_miscchr50") = "na"
                p_Row.Item("c_miscchr25") = "na"
                p_Row.Item("c_miscchr10") = "na"
                p_Row.Item("c_miscchr3") = "na"
                p_Row.Item("c_miscchr1") = "n"
                p_Row.Item("c_miscdec12") = "0.00"
                p_Row.Item("c_miscdec14") = "0.0000"
                p_Row.Item("c_miscint10") = "0"
                p_Row.Item("c_miscbit1") = False
                p_Row.Item("c_miscbit2") = False
                p_Row.Item("c_dteadded") = Now
                p_Row.Item("c_typecode") = "00"
                p_Row.Item("c_typekeyid") = "001"
                p_Row.Item("c_typesubid") = "03"
                p_DataTable.Rows.Add(p_Row)
                vp_GoodUpdate = True
            End If
            If p_RecordOK4 = True Then
                p_Row = Me.SystemDataSet.SysMisc.NewRow()
                p_NumRecords = p_NumRecords + 1
                p_Cnt = CStr(p_NumRecords)
                p_Cnt = "000" + Trim(p_Cnt)
                p_Length = Len(Trim(p_Cnt))
                p_Keyid = Mid(p_Cnt, p_Length - 2, 3)
                p_Row.Item("c_keyid") = p_Keyid
                p_Row.Item("c_miscchr100") = "Zebra"
                p_Row.Item("c_miscchr50") = "na"
                p_Row.Item("c_miscchr25") = "na"
                p_Row.Item("c_miscchr10") = "na"
                p_Row.Item("c_miscchr3") = "na"
                p_Row.Item("c_miscchr1") = "n"
                p_Row.Item("c_miscdec12") = "0.00"
                p_Row.Item("c_miscdec14") = "0.0000"
                p_Row.Item("c_miscint10") = "0"
                p_Row.Item("c_miscbit1") = False
                p_Row.Item("c_miscbit2") = False
                p_Row.Item("c_dteadded") = Now
                p_Row.Item("c_typecode") = "00"
                p_Row.Item("c_typekeyid") = "001"
                p_Row.Item("c_typesubid") = "04"
                p_DataTable.Rows.Add(p_Row)
                vp_GoodUpdate = True
            End If
        Catch ex As Exception
            ' Rows added before the exception stay in the dataset, but with the flag False,
            ' Base_Load never enables Apply.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            vp_GoodUpdate = False : Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Finds the warehouse row with system id 001, adds one to v_cUpdVersion and writes the result
    ''' into c_installid.
    ''' </summary>
    Private Sub SubUpdWarehouse()
        ' Reset is required because the SysMisc step leaves the flag True; without it, an empty or
        ' unmatched warehouse result would still count as success.
        vp_GoodUpdate = False
        Try
            Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, "001")

            Dim p_DataTable As DataTable = Me.SystemDataSet.Warehouse
            For Each tRow In p_DataTable.Rows
                If tRow.c_sysid = "001" Then
                    v_cUpdVersion = v_cUpdVersion + 1
                    ' N0 formats the number as a whole number with group separators, so 2 is
                    ' written as "2" and 1234 as "1,234" under a culture that uses commas.
                    tRow.c_installid = v_cUpdVersion.ToString("N0")
                    vp_GoodUpdate = True
                    ' Only the first matching row is changed.
                    Exit For
                End If
            Next tRow
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            vp_GoodUpdate = False : Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Validate and EndEdit push any pending edits into the dataset. UpdateAll then saves SysMisc
    ''' and Warehouse changes through their adapters, inserts before updates as set on the manager.
    ''' A save error is shown in a message box and the form stays open.
    ''' </summary>
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        Me.Validate()
        Me.WarehouseBindingSource.EndEdit()
        Me.SysMiscBindingSource.EndEdit()
        Try
            Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Exit Sub
        End Try
        Me.Close()
    End Sub


    ''' <summary>
    ''' Closes without calling UpdateAll, so the rows added in memory and the raised install number
    ''' are never written.
    ''' </summary>
    Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub
End Class
