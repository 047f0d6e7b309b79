Imports System.Math
Imports System.Security.Cryptography
''' <summary>
''' Runs one back-office job named by a command string and then closes itself. The caller hands the
''' command to ReceiveVars; the timer's first tick disables the timer, DoWhat sends the command to
''' one routine, and the form closes. The routines read their inputs from shared arrays and from
''' f_ReturnValuesC, load and change rows in GeneralDataSet or OrdersDataSet, and save them through
''' a TableAdapterManager. They report back through p_PassValuesC, mostly under index 9, as "GOOD",
''' "NOGOOD" or the number just issued. The vp_ fields carry the command and the values of the
''' journal entry being posted from one method to the next.
''' </summary>
Public Class GLUpdates
    ''' <summary>
    ''' Holds the command that DoWhat matches. A value no Case lists, including the initial empty
    ''' string, does no work, and the form still closes on the first tick.
    ''' </summary>
    Private vp_DoWhat As String = ""
    ''' <summary>
    ''' Set by a routine once it has changed rows, and checked before saving. pp_PostJournal and
    ''' pp_PostTrackOrders reset it first; pp_SysCounter relies on its initial False, since the form
    ''' does one job per instance.
    ''' </summary>
    Private vp_UpdateFile As Boolean = False
    ''' <summary>
    ''' These vp_sGL fields hold the trimmed columns of the journal entry currently being posted,
    ''' and each new entry overwrites them.
    ''' </summary>
    Private vp_sGLTranType As String = ""
    Private vp_sGLtype As String = ""
    Private vp_sGLsub As String = ""
    Private vp_sGLrefno As String = ""
    Private vp_sGLamount As String = ""
    Private vp_sGLdate As String = ""
    Private vp_sGLnote As String = ""
    Private vp_sGLPostType As String = ""
    Private vp_sGLjCode As String = ""
    ''' <summary>
    ''' Replaced only when an entry of tran type "M" draws a counter number, and then written to
    ''' c_tranid on every later journal row in the same run. Entries posted before the first "M"
    ''' entry get "NOTFOUNDXX".
    ''' </summary>
    Private vp_TranID As String = "NOTFOUNDXX"
    ''' <summary>
    ''' The one character after "PostJournal" in the command, which pp_PostJournal uses to pick a
    ''' slice of v_GLjournalAry.
    ''' </summary>
    Private vp_ProgCode As String = ""

    ''' <summary>
    ''' Must run before the first timer tick, because the timer is enabled from construction and
    ''' that tick starts the job. The argument is only read. For example, "PostJournal3" leaves
    ''' vp_DoWhat = "PostJournal" and vp_ProgCode = "3"; every other command is kept whole, and a
    ''' bare "PostJournal" leaves vp_ProgCode empty.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
        If Mid(vp_DoWhat, 1, 11) = "PostJournal" Then
            vp_ProgCode = Mid(vp_DoWhat, 12, 1)
            vp_DoWhat = Mid(vp_DoWhat, 1, 11)
        End If
    End Sub

    Private Sub MiscUpdates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Marquee style is used because the routines report no step count; each routine writes its
        ' own title into UpdTitle.
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 30
        UpdTitle.Text = "Updating - User Logout"
    End Sub

    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The hidden textbox only carries a new journal key into the bound Journal row during
        ' pp_PostJournal.
        C_keyidTextBox.Visible = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes the job run once. DoWhat runs on the UI thread before
        ' Close, so the form lives for exactly one tick. This is also why each routine calls
        ' UpdTitle.Refresh to repaint its title by hand.
        Timer1.Enabled = False
        DoWhat()
        Me.Close()
    End Sub

    Private Sub DoWhat()
        ' Most commands reach pp_SysCounter, which checks vp_DoWhat again to pick the company row
        ' and the counter column. Of the password commands, only "SetPassword12" is routed to
        ' pp_SetPassword.
        Select Case vp_DoWhat
            Case "BatchNo"
                pp_SysCounter()
            Case "BatchNew"
                pp_SysCounter()

            Case "KeyCounter"
                pp_SysCounter()
            Case "KeyAPno"
                pp_SysCounter()
            Case "KeyCKno"
                pp_SysCounter()
            Case "KeyCKnoGet"
                pp_SysCounter()

            Case "KeyDPno"
                pp_SysCounter()
            Case "KeyWDno"
                pp_SysCounter()
            Case "KeyWDnoGet"
                pp_SysCounter()

            Case "KeyCashID"
                pp_SysCounter()


            Case "GetPassword"     'System Password for Opening Daily Batch
                pp_GetPassword()
            Case "SetPassword12"   'System Password for Opening Daily Batch
                pp_SetPassword()

            Case "PostJournal"
                pp_PostJournal()

            Case "LostSalesNo"
                pp_SysCounter()
            Case "SlsCallTranNo"
                pp_SysCounter()
            Case "NewCashID"
                pp_SysCounter()

            Case "TestApInvNo"
                pp_TestApInvNo()

            Case "TrackOrderUpd"
                pp_PostTrackOrders()


            Case "NewTmpOrdNo"
                pp_SysCounter()

        End Select

    End Sub


    ''' <summary>
    ''' Issues or reads one numbered counter. It loads GLsystem, finds the first row whose c_keyid
    ''' is the chosen company, reads the counter, increments it in place for the issuing commands,
    ''' pads the value to a fixed width and hands it to p_PassValuesC index 9. The "Get" commands
    ''' read without incrementing. Every change is saved in a single UpdateAll at the end.
    ''' </summary>
    Private Sub pp_SysCounter()
        UpdTitle.Text = "Updating - System Counters"
        UpdTitle.Refresh()

        ' The default company is the first three characters of v_CompNo; the checks below fix
        ' every listed command to row "001" or "002".
        Dim cCompanyNo As String = Mid(v_CompNo, 1, 3)
        If vp_DoWhat = "BatchNo" Or vp_DoWhat = "BatchNew" Or vp_DoWhat = "KeyCounter" Or vp_DoWhat = "KeyCashID" Then
            cCompanyNo = "001"
        End If

        ' The first seven characters are compared so that "KeyCKnoGet" and "KeyWDnoGet" also go to
        ' row "001".
        Dim cSubs As String = Mid(vp_DoWhat, 1, 7)
        If cSubs = "KeyAPno" Or cSubs = "KeyCKno" Or cSubs = "KeyDPno" Or cSubs = "KeyWDno" Then
            cCompanyNo = "001"
        End If
        If vp_DoWhat = "LostSalesNo" Or vp_DoWhat = "SlsCallTranNo" Then
            cCompanyNo = "002"
        End If
        If vp_DoWhat = "NewCashID" Then
            cCompanyNo = "002"
        End If
        If vp_DoWhat = "NewTmpOrdNo" Then
            cCompanyNo = "002"
        End If

        ' Index 9 is set to "NOGOOD" first, so a caller sees that marker when no GLsystem row
        ' matches the company.
        p_PassValuesC(9, "NOGOOD")
        ' When index 15 reads "Single", a second pass below also handles row "002" after row "001"
        ' has been used.
        Dim Save_SourcePrgKind As String = f_ReturnValuesC(15, 1)


        ' On failure, Integer.TryParse and Int16.TryParse set their result to 0, so a blank or
        ' non-numeric counter is issued as 0 and stored as 1.
        Dim cCounter As Integer = -1
        Dim cNewNo As String = "NOGOOD" + "00"
        ' The adapter clears the table before filling it, so the counters reflect the database
        ' rather than an earlier run.
        GLsystemTableAdapter.Fill(GeneralDataSet.GLsystem)
        Dim GLsystemDataTable As DataTable = GeneralDataSet.GLsystem
        For Each r As DataRow In GLsystemDataTable.Rows
            ' Deleted rows are skipped because reading their fields throws.
            If r.RowState = DataRowState.Deleted Then
            Else
                If Trim(CType(r("c_keyid"), String)) = cCompanyNo Then
                    'BATCH TRAP --------------------------------------------------------------------------
                    If Mid(vp_DoWhat, 1, 5) = "Batch" Then
                        'BatchNew RESETS TO 00 ONLY IN BATCH PROMPT DETAILS
                        If vp_DoWhat = "BatchNew" Then
                            'System Batch Counter is Coming Out of the Batch Prompt Detail
                            Dim cVariable As String = CType(r("c_batch"), String)
                            ' BatchNew stores the incremented batch and then returns that new
                            ' value. For example, c_batch "42" is stored as 43 and returned as
                            ' "0043". A parsed value above 9997 is stored as "1". A value outside
                            ' the Int16 range fails to parse and counts as 0.
                            Dim cLength As Int16 = cCounter
                            Int16.TryParse(cVariable, cLength)
                            cCounter = cLength

                            r("c_batch") = cCounter + 1
                            If cCounter > 9997 Then
                                r("c_batch") = "1"
                            End If
                            vp_UpdateFile = True
                        End If
                        ' For both batch commands, the result is c_batch padded with zeros and cut
                        ' to its last four characters: "43" becomes "000043" and then "0043".
                        cNewNo = Trim(CType(r("c_batch"), String))
                        cNewNo = Trim("0000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 3, 4)
                    End If

                    '================================
                    'A/P  C/K  D/P  W/D  Transactions
                    '================================
                    If vp_DoWhat = "KeyCounter" Then
                        ' Returns the value from before the increment, as 10 digits. For example,
                        ' "1234" is stored as 1235 and returned as "0000001234".
                        cNewNo = Trim(CType(r("c_keycounter"), String))
                        Integer.TryParse(CType(r("c_keycounter"), String), cCounter)
                        r("c_keycounter") = cCounter + 1
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 9, 10)
                        vp_UpdateFile = True
                    End If

                    ' Same as KeyCounter but cut to 8 digits: "57" becomes "000000000057", so Mid
                    ' from position 5 gives "00000057".
                    If vp_DoWhat = "KeyAPno" Then
                        cNewNo = Trim(CType(r("c_keyapcounter"), String))
                        Integer.TryParse(CType(r("c_keyapcounter"), String), cCounter)
                        r("c_keyapcounter") = cCounter + 1
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 7, 8)
                        vp_UpdateFile = True
                    End If

                    ' KeyCKnoGet returns the current value without changing it or setting the save
                    ' flag, which is the number the next KeyCKno will issue.
                    If vp_DoWhat = "KeyCKno" Or vp_DoWhat = "KeyCKnoGet" Then
                        cNewNo = Trim(CType(r("c_keyckcounter"), String))
                        If vp_DoWhat = "KeyCKno" Then
                            Integer.TryParse(CType(r("c_keyckcounter"), String), cCounter)
                            r("c_keyckcounter") = cCounter + 1
                            vp_UpdateFile = True
                        End If
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 9, 10)
                    End If

                    ' The deposit counter works like KeyCounter: it returns the old value as 10
                    ' digits and stores the value plus one.
                    If vp_DoWhat = "KeyDPno" Then
                        cNewNo = Trim(CType(r("c_keydpcounter"), String))
                        Integer.TryParse(CType(r("c_keydpcounter"), String), cCounter)
                        r("c_keydpcounter") = cCounter + 1
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 9, 10)
                        vp_UpdateFile = True
                    End If

                    ' As with KeyCKnoGet, KeyWDnoGet only reads the value that KeyWDno would issue
                    ' next.
                    If vp_DoWhat = "KeyWDno" Or vp_DoWhat = "KeyWDnoGet" Then
                        cNewNo = Trim(CType(r("c_keywdcounter"), String))
                        If vp_DoWhat = "KeyWDno" Then
                            Integer.TryParse(CType(r("c_keywdcounter"), String), cCounter)
                            r("c_keywdcounter") = cCounter + 1
                            vp_UpdateFile = True
                        End If
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 9, 10)
                    End If

                    '=================================================================
                    'Incoming Cash Cash Receipts Set The Customer Payment #
                    '=================================================================
                    If vp_DoWhat = "KeyCashID" Then
                        ' Row "001"'s c_keycashid is issued as a 10-digit number.
                        cNewNo = Trim(CType(r("c_keycashid"), String))
                        Integer.TryParse(CType(r("c_keycashid"), String), cCounter)
                        r("c_keycashid") = cCounter + 1
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 9, 10)
                        vp_UpdateFile = True
                    End If

                    '=================================================================
                    'Lost Sales Counter
                    '=================================================================
                    If vp_DoWhat = "LostSalesNo" Then
                        ' Uses the same column name as KeyAPno, but in row "002", so the two
                        ' counters run independently.
                        cNewNo = Trim(CType(r("c_keyapcounter"), String))
                        Integer.TryParse(CType(r("c_keyapcounter"), String), cCounter)
                        r("c_keyapcounter") = cCounter + 1
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 7, 8)
                        vp_UpdateFile = True
                    End If

                    '=================================================================
                    'Incoming Calls & Visits Tracking Counter
                    '=================================================================
                    If vp_DoWhat = "SlsCallTranNo" Then
                        ' Row "002"'s c_keyckcounter is used. The longer zero pad still yields the
                        ' last 10 characters.
                        cNewNo = Trim(CType(r("c_keyckcounter"), String))
                        Integer.TryParse(CType(r("c_keyckcounter"), String), cCounter)
                        r("c_keyckcounter") = cCounter + 1
                        cNewNo = Trim("000000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 9, 10)
                        vp_UpdateFile = True
                    End If

                    '=================================================================
                    'New Sysfile.NewCashID
                    '=================================================================
                    If vp_DoWhat = "NewCashID" Then
                        ' Row "002"'s c_keycashid is issued, cut to 8 digits instead of the 10
                        ' used by KeyCashID.
                        cNewNo = Trim(CType(r("c_keycashid"), String))
                        Integer.TryParse(CType(r("c_keycashid"), String), cCounter)
                        r("c_keycashid") = cCounter + 1
                        cNewNo = Trim("0000000000" + cNewNo)
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 7, 8)
                        vp_UpdateFile = True
                    End If

                    '=================================================================
                    'Unique Temp Order Number
                    '=================================================================
                    If vp_DoWhat = "NewTmpOrdNo" Then
                        ' Row "002"'s c_keywdcounter is used with an "X" inside the pad, and the
                        ' last 8 characters are kept. "123" becomes "0000X123", while a 7-digit
                        ' value such as "1234567" becomes "X1234567". When the parsed value
                        ' exceeds 999100, the stored counter becomes 100, but this call still
                        ' returns the old value.
                        cNewNo = Trim(CType(r("c_keywdcounter"), String))
                        Integer.TryParse(CType(r("c_keywdcounter"), String), cCounter)
                        r("c_keywdcounter") = cCounter + 1
                        cNewNo = Trim("000000000000X" + cNewNo)
                        If cCounter > 999100 Then
                            cCounter = 99
                            r("c_keywdcounter") = cCounter + 1
                        End If
                        Dim charCount As Int16 = Len(cNewNo)
                        cNewNo = Mid(cNewNo, charCount - 7, 8)
                        vp_UpdateFile = True
                    End If

                    ' Only the first matching row is used. EndEdit commits any edit still pending
                    ' through the binding source before the save.
                    p_PassValuesC(9, cNewNo)
                    GLsystemBindingSource.EndEdit()
                    Exit For
                End If
            End If
        Next

        ' In the second pass, BatchNew copies the 4-digit batch just issued from row "001" into
        ' row "002"'s c_batch. BatchNo instead returns row "002"'s own batch, replacing the value
        ' read from row "001". Other commands hand the same cNewNo to index 9 again.
        If Save_SourcePrgKind = "Single" Then
            For Each r As DataRow In GLsystemDataTable.Rows
                If r.RowState = DataRowState.Deleted Then
                Else
                    If Trim(CType(r("c_keyid"), String)) = "002" Then
                        'BATCH TRAP --------------------------------------------------------------------------
                        If Mid(vp_DoWhat, 1, 5) = "Batch" Then
                            'BatchNew RESETS TO 00 ONLY IN BATCH PROMPT DETAILS
                            If vp_DoWhat = "BatchNew" Then
                                'System Batch Counter is Coming Out of the Batch Prompt Detail
                                r("c_batch") = cNewNo
                                vp_UpdateFile = True
                            End If

                            If vp_DoWhat = "BatchNo" Then
                                cNewNo = Trim(CType(r("c_batch"), String))
                                cNewNo = Trim("0000" + cNewNo)
                                Dim charCount As Int16 = Len(cNewNo)
                                cNewNo = Mid(cNewNo, charCount - 3, 4)
                            End If
                        End If

                        p_PassValuesC(9, cNewNo)
                        GLsystemBindingSource.EndEdit()
                        Exit For
                    End If
                End If
            Next
        End If


        ' One UpdateAll saves every counter row changed above. A failure is shown in a message box,
        ' index 9 is set back to "NOGOOD" and the routine returns normally.
        If vp_UpdateFile Then
            Try
                TableAdapterManager.UpdateAll(GeneralDataSet)
            Catch ex As Exception
                p_PassValuesC(9, "NOGOOD")
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Hands row "001"'s 25 password columns, trimmed, to indexes 1 through 25. If no row matches,
    ''' index 1 keeps "NOGOOD" and indexes 2 to 25 are left as they were. The loop variable is
    ''' untyped, so the column names are resolved at run time.
    ''' </summary>
    Private Sub pp_GetPassword()
        UpdTitle.Text = "Retriving Security Information - System Password"
        UpdTitle.Refresh()

        Dim cCompanyNo As String = Mid(v_CompNo, 1, 3)
        ' The company is always "001" here, whatever v_CompNo holds.
        cCompanyNo = "001"

        p_PassValuesC(1, "NOGOOD")
        GLsystemTableAdapter.Fill(GeneralDataSet.GLsystem)
        Dim GLsystemDataTable As DataTable = GeneralDataSet.GLsystem
        For Each row In GLsystemDataTable.Rows
            If Trim(row.c_keyid) = cCompanyNo Then
                p_PassValuesC(1, Trim(row.c_password1))
                p_PassValuesC(2, Trim(row.c_password2))
                p_PassValuesC(3, Trim(row.c_password3))
                p_PassValuesC(4, Trim(row.c_password4))
                p_PassValuesC(5, Trim(row.c_password5))
                p_PassValuesC(6, Trim(row.c_password6))
                p_PassValuesC(7, Trim(row.c_password7))
                p_PassValuesC(8, Trim(row.c_password8))
                p_PassValuesC(9, Trim(row.c_password9))
                p_PassValuesC(10, Trim(row.c_password10))
                p_PassValuesC(11, Trim(row.c_password11))
                p_PassValuesC(12, Trim(row.c_password12))
                p_PassValuesC(13, Trim(row.c_password13))
                p_PassValuesC(14, Trim(row.c_password14))
                p_PassValuesC(15, Trim(row.c_password15))
                p_PassValuesC(16, Trim(row.c_password16))
                p_PassValuesC(17, Trim(row.c_password17))
                p_PassValuesC(18, Trim(row.c_password18))
                p_PassValuesC(19, Trim(row.c_password19))
                p_PassValuesC(20, Trim(row.c_password20))
                p_PassValuesC(21, Trim(row.c_password21))
                p_PassValuesC(22, Trim(row.c_password22))
                p_PassValuesC(23, Trim(row.c_password23))
                p_PassValuesC(24, Trim(row.c_password24))
                p_PassValuesC(25, Trim(row.c_password25))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds a four-character code and stores it in c_password12 of row "001". The code has a
    ''' digit in the first place, then a letter and a digit in either order, then a final digit. The
    ''' new code is handed to index 12, which was first set to "NOGOOD" for the case where no row
    ''' matches.
    ''' </summary>
    Private Sub pp_SetPassword()
        UpdTitle.Text = "Retriving Security Information - System Password"
        UpdTitle.Refresh()

        Dim cCompanyNo As String = Mid(v_CompNo, 1, 3)
        cCompanyNo = "001"

        p_PassValuesC(12, "NOGOOD")

        'Generate Password for Secured Module Prompt
        Dim c_Codes1(10) As String
        ' The arrays hold 11 slots, but only slots 0 to 9 are filled, and the random indexes below
        ' never go past 9.
        Dim c_Codes2(10) As String
        Dim c_Codes3(10) As String
        For X As Int16 = 0 To 9
            c_Codes1(X) = Mid("0123456789", X + 1, 1)
            c_Codes2(X) = Mid("2468097531", X + 1, 1)
            c_Codes3(X) = Mid("9875643210", X + 1, 1)
        Next
        Dim cI1, cI2, cI3, cI11 As Int16
        ' The letter index falls in 0 to 25 and each digit index in 0 to 9; a value of 0 from the
        ' two-way draw puts the letter second.
        cI1 = CShort(pp_RandomIndex(26))
        cI2 = CShort(pp_RandomIndex(10))
        cI3 = CShort(pp_RandomIndex(10))
        cI11 = CShort(pp_RandomIndex(10))
        Dim cLetterFirst As Boolean = (pp_RandomIndex(2) = 0)
        Dim cTempCodes2(26) As String
        Dim cTextCode As String = "GETKBZCASHXVFLOWQRIDUMPJNY"
        ' For these six values of cI1, the letters come from the second table instead of the
        ' first.
        If cI1 = 7 Or cI1 = 9 Or cI1 = 11 Or cI1 = 13 Or cI1 = 15 Or cI1 = 17 Then
            cTextCode = "QWERTYUIOPMNBVCXZASJFGHDKL"
        End If
        For X As Int16 = 0 To 25
            cTempCodes2(X) = Mid(cTextCode, X + 1, 1)
        Next
        ' For example, cI2 = 3, cI3 = 0 and cI11 = 0 give "3", then "2" from c_Codes2, then "9"
        ' from c_Codes3. The result is "3", the letter, "2", "9" when the letter comes first, or
        ' "3", "2", the letter, "9" when it does not.
        Dim cNewPass As String = c_Codes1(cI2)
        If cLetterFirst Then
            cNewPass = cNewPass + cTempCodes2(cI1)
        End If
        cNewPass = cNewPass + c_Codes2(cI3)
        If Not cLetterFirst Then
            cNewPass = cNewPass + cTempCodes2(cI1)
        End If
        cNewPass = cNewPass + c_Codes3(cI11)

        GLsystemTableAdapter.Fill(GeneralDataSet.GLsystem)
        Dim GLsystemDataTable As DataTable = GeneralDataSet.GLsystem
        For Each row In GLsystemDataTable.Rows
            If Trim(row.c_keyid) = cCompanyNo Then
                ' DoWhat routes only "SetPassword12" here, so this test always passes.
                If vp_DoWhat = "SetPassword12" Then
                    row.c_password12 = cNewPass
                    p_PassValuesC(12, Trim(row.c_password12))
                End If
            End If
        Next

        Try
            ' The save runs even if no row matched, and a failure is shown in a message box.
            TableAdapterManager.UpdateAll(GeneralDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a uniform value from 0 to nCount - 1 by rejection sampling. Raw values at or above
    ''' nLimit are drawn again so that every remainder is equally likely. For nCount 10, MaxValue
    ''' mod 10 is 5, so nLimit is 4294967290 and the six values above it are redrawn. An nCount of 0
    ''' makes the Mod throw.
    ''' </summary>
    Private Shared Function pp_RandomIndex(ByVal nCount As Integer) As Integer
        ' Bounds 0 to 3 give four bytes, the size BitConverter.ToUInt32 needs.
        Dim nBytes(3) As Byte
        Dim nLimit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(nCount))
        Dim nValue As UInteger
        Using rng As New RNGCryptoServiceProvider()
            Do
                rng.GetBytes(nBytes)
                nValue = BitConverter.ToUInt32(nBytes, 0)
            Loop While nValue >= nLimit
        End Using
        Return CInt(nValue Mod CUInt(nCount))
    End Function


    ''' <summary>
    ''' Posts entries from rows Lo_I to Hi_I of v_GLjournalAry and stops at the first empty tran
    ''' type. Each entry with a nonzero amount draws a number from row "001"'s c_keycounter,
    ''' resolves its account through LinkCodes and then Accounts, and becomes a new Journal row. The
    ''' counter changes and the journal rows are saved together at the end. Index 9 stays "GOOD"
    ''' unless that save fails.
    ''' </summary>
    Private Sub pp_PostJournal()
        'Cash Receipts - Vendor Invoice Receipts, Expense & Prepaid Drawdown Entries
        'Check Disbursement - Vendor Payment Distributions
        'APTW 		- Vendor Payment Distributions
        'Expense  	- Credit AP Entry Distribution
        'Prepaid  	- Prepaid Prebook A/P Distribution
        'DRMO     	- Customer Transactions

        UpdTitle.Text = "Posting General Journal Entries - General Ledger"
        UpdTitle.Refresh()

        Dim cCompanyNo As String = Mid(v_CompNo, 1, 3)
        p_PassValuesC(9, "GOOD")
        Dim Lo_I As Int16 = 0
        Dim Hi_I As Int16 = 0

        ' "P" covers every slot from 0 to 599; the digits and "A" each cover one slice. For
        ' example, "PostJournal4" posts rows 300 to 344. An empty or unknown code leaves the range
        ' at 0 to 0.
        Select Case vp_ProgCode
            Case "P"
                Lo_I = 0
                Hi_I = 599

            Case "1"
                Lo_I = 0
                Hi_I = 199

            Case "2"
                Lo_I = 200
                Hi_I = 249

            Case "3"
                Lo_I = 250
                Hi_I = 299

            Case "4"
                Lo_I = 300
                Hi_I = 344

            Case "5"
                Lo_I = 350
                Hi_I = 399

            Case "6"
                Lo_I = 400
                Hi_I = 424

            Case "7"
                Lo_I = 425
                Hi_I = 449

            Case "8"
                Lo_I = 450
                Hi_I = 499

            Case "9"
                Lo_I = 500
                Hi_I = 549

            Case "A"
                Lo_I = 550
                Hi_I = 599
        End Select

        ' If the first row of the slice is empty, nothing is loaded or saved and index 9 stays
        ' "GOOD".
        If f_IsStringEmpty(v_GLjournalAry(Lo_I, 0)) = False Then
            GLsystemTableAdapter.Fill(GeneralDataSet.GLsystem)
            Dim GLsystemDataTable As DataTable = GeneralDataSet.GLsystem
            LinkCodesTableAdapter.Fill(GeneralDataSet.LinkCodes)
            Dim LinkCodesDataTable As DataTable = GeneralDataSet.LinkCodes
            ' Journal is cleared, not filled, so it holds only the rows added in this run, and the
            ' key lookup below searches only those rows.
            GeneralDataSet.Journal.Clear()
            Dim JournalDataTable As DataTable = GeneralDataSet.Journal
            AccountsTableAdapter.Fill(GeneralDataSet.Accounts)
            Dim AccountsDataTable As DataTable = GeneralDataSet.Accounts

            Dim cTrnNoS As String = ""
            Dim cTrnNoI As Integer = 0
            Dim cTrnNoL As Int16 = 0

            Dim cAcctNo As String = ""
            Dim cAcctUse As String = ""
            Dim cFoundGL As Boolean = True
            Dim cAcctType As String = ""
            Dim cAcctDesc As String = ""
            Dim cAmount As Decimal = 0.00
            vp_UpdateFile = False
            Dim cKeyIDstring As String = ""
            For I As Int16 = Lo_I To Hi_I
                If f_IsStringEmpty(v_GLjournalAry(I, 0)) Then
                    Exit For
                End If
                ' The columns are, in order: tran type, GL type, sub, reference, amount, date,
                ' note, post type and journal code.
                vp_sGLTranType = Trim(v_GLjournalAry(I, 0))
                vp_sGLtype = Trim(v_GLjournalAry(I, 1))
                vp_sGLsub = Trim(v_GLjournalAry(I, 2))
                vp_sGLrefno = Trim(v_GLjournalAry(I, 3))
                vp_sGLamount = Trim(v_GLjournalAry(I, 4))
                vp_sGLdate = Trim(v_GLjournalAry(I, 5))
                vp_sGLnote = Trim(v_GLjournalAry(I, 6))
                vp_sGLPostType = Trim(v_GLjournalAry(I, 7))
                vp_sGLjCode = Trim(v_GLjournalAry(I, 8))

                ' Notes are cut to 65 characters before they are stored or parsed.
                If Len(Trim(vp_sGLnote)) > 65 Then
                    vp_sGLnote = Mid(vp_sGLnote, 1, 65)
                End If

                ' The company is reset for each entry. It is taken from the first three characters
                ' of the note only when the fourth is a comma, the first is "0", and the second
                ' and third pass f_IsThisCharPresent against their digit strings. A note such as
                ' "023,ACME" passes on to the f_IsThisCharPresent checks with the prefix "023".
                cCompanyNo = Mid(v_CompNo, 1, 3)
                cKeyIDstring = Mid(vp_sGLnote, 1, 4)
                If Mid(cKeyIDstring, 4, 1) = "," Then
                    If Mid(cKeyIDstring, 1, 1) = "0" Then
                        Dim cString As String = "012345"
                        Dim cPosition As String = Mid(vp_sGLnote, 2, 1)
                        If f_IsThisCharPresent(cString, cPosition) Then
                            Dim cString1 As String = "0123456789"
                            Dim cPosition1 As String = Mid(vp_sGLnote, 3, 1)
                            If f_IsThisCharPresent(cString1, cPosition1) Then
                                cCompanyNo = Mid(cKeyIDstring, 1, 3)
                            End If
                        End If
                    End If
                End If

                ' The first LinkCodes row whose c_trantype equals the GL type supplies the
                ' account. cAcctUse keeps the number without a prefix for the fallback further
                ' down. Both are cleared first, so they stay empty if no row matches.
                cAcctNo = ""
                cAcctUse = ""
                For Each row In LinkCodesDataTable.Rows
                    'Trace Thru to Link Codes Table and Get The Proper G/L Account #
                    If row.c_trantype = vp_sGLtype Then
                        cAcctNo = row.c_acctno
                        cAcctUse = row.c_acctno

                        'WORKING ACCOUNTS LOOKUP ONLY FOR WAREHOUSES BEGIN WITH W
                        If f_IsThisCharPresent("W", vp_sGLtype) Then
                            cAcctNo = cCompanyNo + "-" + cAcctNo
                        Else
                            cAcctNo = "001" + "-" + cAcctNo
                        End If
                        Exit For
                    End If
                Next

                'DETAIL ACCOUNTS FOREACH LOOKUP ONLY
                If f_IsThisCharPresent("D", vp_sGLtype) Then
                    ' This case replaces the link-code result with the sub field itself, while
                    ' cAcctUse stays as the link-code lookup left it.
                    cAcctNo = Trim(vp_sGLsub)
                End If

                ' A second lookup also requires the sub type to match and the row to be active;
                ' when one is found, it overrides the account chosen above.
                If f_IsThisCharPresent("APTW", vp_sGLtype) Then
                    'Link Code for Specific Vendor Numbers
                    For Each row In LinkCodesDataTable.Rows
                        If row.c_trantype = vp_sGLtype And row.c_subtype = vp_sGLsub Then
                            If row.c_active = True Then
                                cAcctNo = row.c_acctno
                                cAcctUse = row.c_acctno
                                'WORKING ACCOUNTS LOOKUP ONLY FOR WAREHOUSES BEGIN WITH W
                                If f_IsThisCharPresent("W", vp_sGLtype) Then
                                    cAcctNo = cCompanyNo + "-" + cAcctNo
                                Else
                                    cAcctNo = "001" + "-" + cAcctNo
                                End If
                                Exit For
                            End If
                        End If
                    Next
                End If

                ' cFoundGL stays True when no active account matches. The description and type
                ' then keep these defaults unless the "001" fallback below finds an account.
                cAcctDesc = "GL AcctNo NOT Found"
                cAcctType = "GJ"
                cFoundGL = True
                For Each row In AccountsDataTable.Rows
                    If row.c_acctno = cAcctNo And row.c_active = True Then
                        cAcctDesc = CType(row.c_descrip, String)
                        cAcctType = CType(row.c_accttype, String)
                        cFoundGL = False
                        Exit For
                    End If
                Next
                If cFoundGL Then
                    'NAME GL ACCOUNT WITH THE PASSED IN ACCOUNT
                    'Set Account to Equal the Current Sales Accounts From Lin Codes
                    cAcctNo = "001" + "-" + cAcctUse

                    For Each row In AccountsDataTable.Rows
                        If row.c_acctno = cAcctNo And row.c_active = True Then
                            cAcctDesc = CType(row.c_descrip, String)
                            cAcctType = CType(row.c_accttype, String)
                            Exit For
                        End If
                    Next
                End If

                ' An unparsable amount becomes 0, so the entry is skipped: it adds no journal row
                ' and draws no counter number.
                Decimal.TryParse(vp_sGLamount, cAmount)

                If cAmount <> 0 Then
                    ' This is the same row "001" c_keycounter that KeyCounter issues from. It is
                    ' padded the same way: "1234" becomes key "0000001234", and the counter is
                    ' stored as 1235.
                    For Each row In GLsystemDataTable.Rows
                        If Trim(CType(row.c_keyid, String)) = "001" Then
                            'Fill In The System Focus Values
                            cTrnNoS = Trim(CType(row.c_keycounter, String))
                            Integer.TryParse(CType(row.c_keycounter, String), cTrnNoI)
                            row.c_keycounter = cTrnNoI + 1
                            cTrnNoS = Trim("0000000000" + cTrnNoS)
                            cTrnNoL = Len(cTrnNoS)
                            cTrnNoS = Mid(cTrnNoS, cTrnNoL - 9, 10)
                            If vp_sGLTranType = "M" Then
                                vp_TranID = cTrnNoS
                            End If
                            Exit For
                        End If
                    Next
                    ' The key written into the bound, hidden textbox is meant to reach the new
                    ' row's c_keyid through its data binding, and the loop below finds the row by
                    ' that key.
                    JournalBindingSource.AddNew()
                    JournalBindingSource.Position = JournalBindingSource.Count - 1 ' Mono's AddNew leaves the position on the row before once the list holds one
                    C_keyidTextBox.Text = cTrnNoS
                    ' Mono's EndEdit does not pull a bound control's value into the row; WriteValue does it.
                    C_keyidTextBox.DataBindings("Text").WriteValue()
                    JournalBindingSource.EndEdit()

                    'Fill In The System Focus Values
                    'NOW FILL IN ALL OF THE UPDATS TO THE JOURNAL TABLE
                    For Each r In JournalDataTable.Rows
                        If r.c_keyid = cTrnNoS Then
                            vp_UpdateFile = True
                            r.c_acctno = cAcctNo
                            r.c_accttype = cAcctType
                            r.c_descrip = cAcctDesc
                            r.c_dteposted = CType(vp_sGLdate, Date)
                            r.c_refno = vp_sGLrefno
                            r.c_postcode = "O"
                            If vp_sGLjCode = "MS" Then
                                r.c_postcode = "P"
                            End If
                            r.c_debit = "0.00"
                            r.c_credit = "0.00"
                            r.c_note = vp_sGLnote
                            r.c_tranid = vp_TranID
                            r.c_jcode = vp_sGLjCode
                            r.c_acctid = Mid(vp_sGLnote, 1, 6)
                            r.c_batch = "00000000"
                            r.c_period = Trim(v_cCurtPrd) + "-" + Trim(v_cCurtYear)
                            If vp_sGLPostType = "D" Then
                                r.c_debit = vp_sGLamount
                            Else
                                r.c_credit = vp_sGLamount
                            End If
                            Exit For
                        End If
                    Next r
                End If
            Next

            ' A failed save is not shown to the user; it only sets index 9 to "NOGOOD".
            If vp_UpdateFile Then
                Try
                    TableAdapterManager.UpdateAll(GeneralDataSet)
                Catch ex As Exception
                    p_PassValuesC(9, "NOGOOD")
                End Try
            End If
        End If
    End Sub



    ''' <summary>
    ''' Reads the invoice number from index 9 and the vendor from index 10 before index 9 is reset
    ''' to "GOOD". It then loads the apMaster rows for that invoice number. A row that matches both
    ''' fields sets index 9 to "NOGOOD" and index 10 to that row's c_apnum. The same invoice number
    ''' under another vendor leaves "GOOD".
    ''' </summary>
    Private Sub pp_TestApInvNo()
        UpdTitle.Text = "Searching For Existing AP - Invoice Number"
        UpdTitle.Refresh()

        Dim cString1 As String = Trim(f_ReturnValuesC(9, 1))
        Dim cString2 As String = Trim(f_ReturnValuesC(10, 1))
        p_PassValuesC(9, "GOOD")
        ApMasterTableAdapter.FillByInvNo(GeneralDataSet.apMaster, cString1)
        Dim ApMasterDataTable As DataTable = GeneralDataSet.apMaster
        For Each r As DataRow In ApMasterDataTable.Rows
            If r.RowState <> DataRowState.Deleted Then
                If Trim(CType(r("c_invno"), String)) = cString1 Then
                    If Trim(CType(r("c_vendno"), String)) = cString2 Then
                        p_PassValuesC(9, "NOGOOD")
                        p_PassValuesC(10, r("c_apnum"))
                        Exit Sub
                    End If
                End If
            End If
        Next r


    End Sub

    Private Sub pp_PostTrackOrders()
        'c_ordno, c_custno, c_crtdate, c_trndate, c_ordamt, c_typeorder,
        'c_statcode, c_crtuser, c_trnuser, c_rptamt1, c_rptamt2, c_company, c_status

        UpdTitle.Text = "Posting Track Orders Table"
        UpdTitle.Refresh()

        ' Of the v_cTrackOrderUpdAry columns, 9 is the company, 10 the warehouse, 11 the "Good"
        ' flag, 12 the report amount and 13 the route; 0 to 8 follow the order of the column list
        ' above.
        p_PassValuesC(9, "GOOD")
        If f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) = False Then
            ' Sets the earliest creation date to load. It starts 30 days back and moves to two
            ' days before any entry created earlier, then goes back one more day. For example, an
            ' entry created 45 days ago moves the bound to 47 days back, and the final value is 48
            ' days back. This first pass checks all 50 rows and does not stop at an empty one.
            Dim cDate30 As Date = DateTime.Now
            cDate30 = cDate30.AddDays(-30)
            Dim cDate61 As Date = DateTime.Now

            For I As Int16 = 0 To 49
                If f_IsStringEmpty(v_cTrackOrderUpdAry(I, 0)) = False Then
                    Dim zErrorFound As Boolean = False
                    cDate61 = f_ReturnFilterDateTimes(zErrorFound, CDate(v_cTrackOrderUpdAry(I, 2)))
                    If cDate61 < cDate30 Then
                        cDate30 = cDate61.AddDays(-2)
                    End If
                End If
            Next
            cDate30 = cDate30.AddDays(-1)

            ' The adapter clears the table before each fill, so TrackOrder holds only the rows
            ' FillByCrtDate returns for that date.
            TrackOrderTableAdapter.FillByCrtDate(GeneralDataSet.TrackOrder, cDate30)
            Dim TrackOrderDataTable As DataTable = GeneralDataSet.TrackOrder
            ' A spare new row is kept ready, and a fresh one is made after each add, because a
            ' DataRow can be added to a table only once.
            Dim TrackOrderDataTableRow As DataRow = GeneralDataSet.TrackOrder.NewRow
            Dim cAddNewRecord As Boolean = True

            Dim CardTranDataTable As DataTable = OrdersDataSet.CardTran
            Dim cFouneInvoice As Boolean = False
            vp_UpdateFile = False
            For I As Int16 = 0 To 49
                If f_IsStringEmpty(v_cTrackOrderUpdAry(I, 0)) Then
                    Exit For
                End If

                ' Entries not flagged "Good" are skipped, but the loop goes on; the first empty
                ' order number ends it.
                If Trim(v_cTrackOrderUpdAry(I, 11)) = "Good" Then

                    cAddNewRecord = True
                    ' A matching order gets only its transaction, amount and status fields
                    ' updated. Customer, creation date and user, company, warehouse and c_rptamt2
                    ' keep their stored values.
                    For Each row In TrackOrderDataTable.Rows
                        If row.c_ordno = Trim(v_cTrackOrderUpdAry(I, 0)) Then
                            cAddNewRecord = False
                            vp_UpdateFile = True
                            row.c_trndate = v_cTrackOrderUpdAry(I, 3)
                            row.c_ordamt = v_cTrackOrderUpdAry(I, 4)
                            row.c_rptamt1 = v_cTrackOrderUpdAry(I, 12)
                            row.c_typeorder = v_cTrackOrderUpdAry(I, 5)
                            row.c_statcode = v_cTrackOrderUpdAry(I, 6)
                            row.c_trnuser = v_cTrackOrderUpdAry(I, 8)
                            Exit For
                        End If
                    Next
                    If cAddNewRecord Then
                        vp_UpdateFile = True
                        TrackOrderDataTableRow("c_ordno") = Trim(v_cTrackOrderUpdAry(I, 0))
                        TrackOrderDataTableRow("c_custno") = v_cTrackOrderUpdAry(I, 1)
                        TrackOrderDataTableRow("c_crtdate") = v_cTrackOrderUpdAry(I, 2)
                        TrackOrderDataTableRow("c_trndate") = v_cTrackOrderUpdAry(I, 3)
                        TrackOrderDataTableRow("c_ordamt") = v_cTrackOrderUpdAry(I, 4)
                        TrackOrderDataTableRow("c_typeorder") = v_cTrackOrderUpdAry(I, 5)
                        TrackOrderDataTableRow("c_statcode") = v_cTrackOrderUpdAry(I, 6)
                        TrackOrderDataTableRow("c_crtuser") = v_cTrackOrderUpdAry(I, 7)
                        TrackOrderDataTableRow("c_trnuser") = v_cTrackOrderUpdAry(I, 8)
                        TrackOrderDataTableRow("c_rptamt1") = v_cTrackOrderUpdAry(I, 12)
                        TrackOrderDataTableRow("c_rptamt2") = "0.00"
                        TrackOrderDataTableRow("c_company") = v_cTrackOrderUpdAry(I, 9)
                        TrackOrderDataTableRow("c_status") = "na"
                        TrackOrderDataTableRow("c_warehouse") = v_cTrackOrderUpdAry(I, 10)
                        TrackOrderDataTable.Rows.Add(TrackOrderDataTableRow)
                        TrackOrderDataTableRow = GeneralDataSet.TrackOrder.NewRow
                    End If

                    '=============================================================
                    'UPDATING THE UNPOSTED CARDTRAN NON BACKORDERED AMOUNT
                    '=============================================================
                    cFouneInvoice = False
                    ' CardTran is refilled for each order number. Changed rows are saved straight
                    ' away through the orders manager, outside any Try, so a failure there is not
                    ' turned into "NOGOOD".
                    CardTranTableAdapter.FillByInvNo(OrdersDataSet.CardTran, Trim(v_cTrackOrderUpdAry(I, 0)))
                    For Each row In CardTranDataTable.Rows
                        If row.c_invno = Trim(v_cTrackOrderUpdAry(I, 0)) Then
                            row.c_dteadded = v_cTrackOrderUpdAry(I, 2)
                            row.c_ibal = v_cTrackOrderUpdAry(I, 4)
                            ' The balance is column 4 unless column 12 is a string other than
                            ' "0.00". For example, "150.00" with "90.00" gives 90.00, and with
                            ' "0.00" it gives 150.00.
                            If v_cTrackOrderUpdAry(I, 12) <> "0.00" Then
                                row.c_ibal = v_cTrackOrderUpdAry(I, 12)
                            End If
                            row.c_typeorder = v_cTrackOrderUpdAry(I, 5)
                            If row.c_typeorder = "C" Then
                                row.c_prtcode = "N"
                            End If
                            row.c_statcode = v_cTrackOrderUpdAry(I, 6)
                            row.c_route = v_cTrackOrderUpdAry(I, 13)
                            ' Status codes "C" and "D" are stored as "P".
                            If row.c_statcode = "C" Or row.c_statcode = "D" Then
                                row.c_statcode = "P"
                            End If
                            cFouneInvoice = True
                        End If
                    Next
                    If cFouneInvoice Then
                        TableAdapterManagerOrd.UpdateAll(OrdersDataSet)
                    End If
                End If

            Next

            ' All TrackOrder changes are saved in one UpdateAll; a failure only sets index 9 to
            ' "NOGOOD".
            If vp_UpdateFile Then
                Try
                    TableAdapterManager.UpdateAll(GeneralDataSet)
                Catch ex As Exception
                    p_PassValuesC(9, "NOGOOD")
                End Try
            End If
        End If


    End Sub


End Class
