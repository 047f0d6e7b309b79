''' <summary>
''' Gates program start-up on the stored license: on first run it sets up a trial expiry, it lets an
''' activation key be entered and saved, and for an activated install it creates the per-user
''' license rows. SysStartUp_Load fills the UserLicense, SysID and GLsystem tables, and Timer1_Tick
''' then runs p_SetUp, which reads the UserLicense row "000" and the SysID row "0000" into the vp_
''' fields, checks them stage by stage, and leaves its outcome in vp_StillGood, vp_ErrorCode,
''' vp_HasAlreadyDone, vp_DaysLeft and vp_keyCharKey. The tick then closes the form, calls
''' p_SetUpLicense, or opens the activation controls, whose Leave, Apply and Continue handlers read
''' those same fields. The result reaches the rest of the program through v_HasLogOn and
''' v_UserIDlicense, and helpers exchange values through numbered slots written with p_PassValuesC
''' and read back with f_ReturnValuesC. Set_Encryption is a reversible digit-to-letter substitution
''' keyed from the string's own trailing digits.
''' </summary>
Public Class SysStartUp

    ''' <summary>
    ''' In the activation check, vp_sysCharDate and vp_sysCharKey come from the UserLicense row and
    ''' vp_keyCharDate and vp_keyCharKey come from the SysID row, and each pair must match for the
    ''' install to count as activated.
    ''' </summary>
    Dim vp_sysCharDate As String = ""
    Dim vp_sysCharKey As String = ""
    ''' <summary>
    ''' Set only in the first-run trial block of p_SetUp, to now plus 14 days; its string form is
    ''' what gets encrypted into c_sysid02.
    ''' </summary>
    Dim vp_sysExpDate As DateTime = Date.Now
    Dim vp_keyCharDate As String = ""
    Dim vp_keyCharKey As String = ""
    Dim vp_keyExpDate As DateTime = Date.Now
    ''' <summary>
    ''' Serves as the success flag of whichever stage is running: each stage sets it False before it
    ''' starts and True only when it succeeds. Timer1_Tick, CmdContinue_Click and CmdApply_Click all
    ''' read it, and p_SaveBack sets it True only after both dataset saves succeed.
    ''' </summary>
    Dim vp_StillGood As Boolean = False
    ''' <summary>
    ''' Whole days until the stored expiry, clamped so it never goes below 0; a value of 0 keeps
    ''' CmdContinue disabled, which forces the user to enter a key.
    ''' </summary>
    Dim vp_DaysLeft As Int16 = 0
    ''' <summary>
    ''' Holds the number of the last stage p_SetUp reached. When vp_StillGood ends False, this
    ''' number is shown in brackets in the failure message, so each stage sets its own code before
    ''' it can exit.
    ''' </summary>
    Dim vp_ErrorCode As String = ""
    ''' <summary>
    ''' Counts the times the key box is left with text in it; nothing on this form resets it, so the
    ''' lockout in m_ActivationKey_Leave lasts until the form is reopened.
    ''' </summary>
    Dim vp_TryCount As Int16 = 0
    Dim vp_pmak01 As String = ""  'Process Mask Char 1  Highest Char Value = 9  Lowest Char value = 1     highest value has highest priority
    Dim vp_pmak02 As String = ""  'Process Mask Char 2  This is Key Exp date
    Dim vp_pmak03 As String = ""  'Process Mask Char 3  This is the Encrypted  ActivateKey   Sequence 3,4,5,6
    Dim vp_pmak04 As String = ""  'Process Mask Char 4  This is the check No for Encrypted  ActivateKey
    Dim vp_pmak05 As String = ""  'Process Mask Char 5  This is the key process code 1 = single   2 = multi  3 = naval
    Dim vp_sysid01 As String = ""  'User ID  Modules 1 = AR,  2 = AP, 3 = CASH GL, 4 = Inventory, 4 = Billing
    Dim vp_sysid02 As String = ""  'Expire Date of User Trial Date
    Dim vp_sysid03 As String = ""  'This is Encrypted Activation Key
    Dim vp_sysid04 As String = ""  'Process Mask Char 8  This is the Check No for User ActivationKey
    ''' <summary>
    ''' Copied from c_sysid05. During trial setup it picks the next stage value written back to that
    ''' column, and when pmak01 is "9" it must be one of 0, 1 or 2.
    ''' </summary>
    Dim vp_sysid05 As String = ""
    ''' <summary>
    ''' Set only when the stored key in c_sysid03 equals the key decrypted from the SysID row; it
    ''' tells Timer1_Tick to log on straight away and skip the activation controls.
    ''' </summary>
    Dim vp_HasAlreadyDone As Boolean = False

    ''' <summary>
    ''' The three tables are filled here, before any other code runs, because p_SetUp and
    ''' m_ActivationKey_Leave work only on these in-memory tables. The global flags start as not
    ''' logged on and trial mode, so closing the form early leaves the program unlicensed. The
    ''' checks themselves run later, in Timer1_Tick.
    ''' </summary>
    Private Sub SysStartUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        Me.UserLicenseTableAdapter.Fill(Me.SystemDataSet.UserLicense)
        Me.SysIDTableAdapter.Fill(Me.AkSystemDataSet.SysID)
        v_HasLogOn = False
        v_UserIDlicense = "TRIAL MODE"
        Me.FormHeader.Text = "Loading EvmeRel 2015.... Please wait...."
        Me.m_PhoneNumber.Text = ""
        '
        ' Key section
        '
        Me.CmdApply.Enabled = False
        Me.CmdContinue.Enabled = False
        Me.m_ActivationKey.Enabled = True
        Me.PurchaseLink.Enabled = False

    End Sub

    ''' <summary>
    ''' vp_Body is never meant to be seen; p_SetUpLicense uses it only as a buffer that splits the
    ''' license file into lines.
    ''' </summary>
    Private Sub Base_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.vp_Body.Visible = False
    End Sub
    ''' <summary>
    ''' The timer is switched off first so p_SetUp runs once per form and cannot re-enter while the
    ''' EULA dialog is open. There are three outcomes: a failed setup closes the form without
    ''' logging on, an already activated install logs on and builds its licenses, and anything else
    ''' leaves the form open for a key or for the trial.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        p_SetUp()
        ' When vp_StillGood is False, vp_ErrorCode still holds the code of the stage that stopped
        ' p_SetUp, and that code is put into the message.
        If Not vp_StillGood Then
            Dim vp_Txt1 As String = "(" & vp_ErrorCode & ") Problem trying to setup Activation Key or Trial Expire Date..."
            Dim vp_Txt2 As String = "Please contact Sample Vendor Support at 1.555.010.0199 for help or try again..."
            v_Msg = vp_Txt1 & Chr(013) & vp_Txt2
            v_MsgIcon = 01
            p_GetOkOnly()
            v_HasLogOn = False
            Me.Close()
            Exit Sub
        End If

        ' p_SetUpLicense runs before the form closes, so a license file placed beside the program
        ' is applied on the first activated start.
        If vp_HasAlreadyDone Then
            v_HasLogOn = True
            p_SetUpLicense()
            Me.Close()
            Exit Sub
        End If

        ' Trial with days left: Continue becomes usable. If vp_DaysLeft is 0, only the support
        ' number is shown, and the user has to enter a key.
        If vp_DaysLeft > 0 Then
            Me.CmdContinue.Enabled = True
        End If

        If vp_DaysLeft = 0 Then
            Me.m_PhoneNumber.Text = "1.555.010.0199"
        End If

        Me.FormHeader.Text = "Product Activation"
        Me.m_ActivationKey.Enabled = True
        Me.PurchaseLink.Enabled = True
    End Sub
    ''' <summary>
    ''' Carries out the same stages as p_SetUp, in the same order, with the same error codes and
    ''' table writes; a change made in one of the two is not reflected in the other.
    ''' </summary>
    Private Sub NOT_p_SetUp()
        '
        'New Algorithm for UserLicense
        '   af
        '   1 = trialmode  z  (trial offer with constraint of expire date)
        '   2 = trialmode demo (expire date is past preset as =  current date - 1 day)
        '
        '   3 = full license (single user mode)
        '   4 = full license (multiple user mode)
        '   5 = full license (navy user mode)
        '
        Dim wv_keyid As String = "000"  'This is where the Activation key goes and Trial Key
        ' Works on the in-memory table filled in SysStartUp_Load; no database query is made here,
        ' and nothing is saved until p_SaveBack runs.
        Dim vt_UserLicense As DataTable = Me.SystemDataSet.UserLicense
        Dim vr_UserLicenseRow As DataRow
        For Each vr_UserLicenseRow In vt_UserLicense.Rows
            If vr_UserLicenseRow.RowState <> DataRowState.Deleted Then
                If Trim(vr_UserLicenseRow.Item("c_keyid")) = wv_keyid Then
                    vp_sysid01 = vr_UserLicenseRow.Item("c_sysid01")
                    vp_sysid02 = vr_UserLicenseRow.Item("c_sysid02")
                    vp_sysid03 = vr_UserLicenseRow.Item("c_sysid03")
                    vp_sysid04 = vr_UserLicenseRow.Item("c_sysid04")
                    vp_sysid05 = vr_UserLicenseRow.Item("c_sysid05")
                    vp_StillGood = True
                    Exit For
                End If
            End If
        Next
        If vp_StillGood = False Then
            vp_ErrorCode = "1"
            Exit Sub
        End If

        vp_StillGood = False
        Dim wv_sysKeyid As String = "0000"   'This is where the System ID and License mask code
        Dim vt_SysID As DataTable = Me.AkSystemDataSet.SysID
        Dim vr_SysIDRow As DataRow
        For Each vr_SysIDRow In vt_SysID.Rows
            If vr_SysIDRow.RowState <> DataRowState.Deleted Then
                If Trim(vr_SysIDRow.Item("c_keyid")) = wv_sysKeyid Then
                    vp_pmak01 = vr_SysIDRow.Item("c_pmak01")
                    vp_pmak02 = vr_SysIDRow.Item("c_pmak02")
                    vp_pmak03 = vr_SysIDRow.Item("c_pmak03")
                    vp_pmak04 = vr_SysIDRow.Item("c_pmak04")
                    vp_pmak05 = vr_SysIDRow.Item("c_pmak05")
                    vp_StillGood = True
                    Exit For
                End If
            End If
        Next
        If vp_StillGood = False Then
            vp_ErrorCode = "2"
            Exit Sub
        End If

        vp_StillGood = False
        If (f_IsThisCharPresent("359", vp_pmak01)) = False Then
            vp_ErrorCode = "3"
            Exit Sub
        End If
        If Trim(vp_pmak04) <> Trim(vp_sysid04) Then
            vp_ErrorCode = "4"
            Exit Sub
        End If

        If (Trim(vp_pmak05) <> "3") Or (Trim(vp_pmak05) <> Trim(vp_sysid01)) Then
            vp_ErrorCode = "5"
            Exit Sub
        End If

        If Trim(vp_pmak01) = "9" Then
            If f_IsThisCharPresent("012", vp_sysid05) = False Then
                vp_ErrorCode = "6"
                Exit Sub
            End If
        End If

        ' When any of the four checked characters of pmak03 is a digit, every nested If is skipped
        ' and the sub ends with code 7 and vp_StillGood False.
        vp_ErrorCode = "7"
        If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 1, 1))) = False Then
            If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 7, 1))) = False Then
                If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 11, 1))) = False Then
                    If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 13, 1))) = False Then
                        Dim vp_StrValue As String = ""
                        Dim vp_DayHolder As Int16
                        If f_IsThisCharPresent("35", vp_pmak01) Then
                            vp_DayHolder = 14
                            If Trim(vp_pmak01) = "3" Then
                                vp_sysid05 = "0"
                            End If
                            vp_sysExpDate = Date.Now.AddDays(vp_DayHolder)
                            '
                            ' Convert Key ExpDate to aabbccyyyy value in Key Date
                            '
                            Dim v_GetDate As Boolean : f_ReturnStrDate(False, vp_sysExpDate)  ' True = Numeric     issue a false to return date as a string
                            vp_sysCharDate = v_StrToDayDate
                            vp_keyCharDate = Mid(vp_sysCharDate, 1, 2) & Mid(vp_sysCharDate, 4, 2) & Mid(vp_sysCharDate, 7, 4)
                            '   bbbbbbbb   value to be Encrypted 08 digits
                            '
                            vp_StrValue = ""
                            For i As Int16 = 1 To Len(Trim(vp_keyCharDate))
                                vp_StrValue = Mid(vp_keyCharDate, i, 1) & (vp_StrValue)
                            Next
                            '
                            ' Encrypt vp_strvalue and bring to sysCharDate
                            '
                            Call p_Encryption(True, vp_StrValue)
                            vp_sysCharDate = f_ReturnValuesC(21, 1)
                            '
                            ' Copy vp_SysCharDate to 
                            '
                            Dim vr_Datarow As DataRow
                            For Each vr_Datarow In vt_UserLicense.Rows
                                If vr_Datarow.RowState <> DataRowState.Deleted Then
                                    If Trim(vr_Datarow.Item("c_keyid")) = wv_keyid Then
                                        vr_Datarow.Item("c_sysid02") = Trim(vp_sysCharDate)
                                        vp_sysid02 = vr_Datarow.Item("c_sysid02")
                                        vr_Datarow.Item("c_sysid05") = "3"
                                        If vp_sysid05 = "0" Then
                                            vr_Datarow.Item("c_sysid05") = "1"
                                        End If
                                        If vp_sysid05 = "1" Then
                                            vr_Datarow.Item("c_sysid05") = "2"
                                        End If
                                        vp_StillGood = True
                                        Exit For
                                    End If
                                End If
                            Next
                            If vp_StillGood = False Then
                                vp_ErrorCode = "8"
                                Exit Sub
                            End If
                            vp_StillGood = False
                            '
                            'vp_pmak01 = 9    9 = System 
                            'post vp_pmak01 = 9 and vp_pmak02 = KeycharDate
                            '
                            Dim vr_Secondrow As DataRow
                            For Each vr_Secondrow In vt_SysID.Rows
                                If vr_Secondrow.RowState <> DataRowState.Deleted Then
                                    If Trim(vr_Secondrow.Item("c_keyid")) = wv_sysKeyid Then
                                        vr_Secondrow.Item("c_pmak01") = "9"
                                        vr_Secondrow.Item("c_pmak02") = vp_keyCharDate
                                        vp_pmak01 = vr_Secondrow.Item("c_pmak01")
                                        vp_pmak02 = vr_Secondrow.Item("c_pmak02")
                                        vp_StillGood = True
                                        Exit For
                                    End If
                                End If
                            Next
                            If vp_StillGood = False Then
                                vp_ErrorCode = "9"
                                Exit Sub
                            End If
                            vp_StillGood = False
                            Call p_PassValuesC(10, "NOGOOD")
                            Using vp_GoEULA As New EULA()
                                vp_GoEULA.TopLevel = True
                                vp_GoEULA.ShowDialog()
                            End Using
                            If Trim(f_ReturnValuesC(10, 1)) = "NOGOOD" Then
                                vp_ErrorCode = "10"
                                Exit Sub
                            End If
                            '
                            ' go back to data and secure all values, but must have
                            ' vp_UserIDlicense to do anything productive
                            '
                            Call p_SaveBack()
                            If vp_StillGood = False Then
                                vp_ErrorCode = "11"
                                Exit Sub
                            End If
                        End If
                        '
                        ' Start of Activation Code
                        ' vp_sysID and pmak020 of sysid is the User Activation Key and Expire date
                        ' vp_sysid02 is set to vp_keyCharDate and pmak02 is expiredate or trialdate
                        '
                        vp_StillGood = True
                        Call p_Encryption(False, vp_pmak03)
                        vp_keyCharKey = Trim(f_ReturnValuesC(21, 1))
                        '     Encrypted value in vp_sysCharKey
                        'check vp_sysCharKey with vp_sysid03
                        vp_sysCharKey = Trim(vp_sysid03)
                        vp_keyCharDate = Trim(vp_pmak02)
                        vp_ErrorCode = "12"
                        If (f_IsThisCharPresent("1234567890", Mid(vp_sysid02, 1, 1))) = True Then
                            vp_StillGood = False
                            Exit Sub
                        End If
                        If (f_IsThisCharPresent("1234567890", Mid(vp_sysid02, 3, 1))) = True Then
                            vp_StillGood = False
                            Exit Sub
                        End If
                        If (f_IsThisCharPresent("1234567890", Mid(vp_sysid02, 5, 1))) = True Then
                            vp_StillGood = False
                            Exit Sub
                        End If

                        Call p_Encryption(False, vp_sysid02)
                        vp_sysCharDate = f_ReturnValuesC(21, 1)
                        ' Reversing vp_sysCharDate value for pmak02 format
                        vp_StrValue = ""
                        For i As Int16 = 1 To Len(Trim(vp_sysCharDate))
                            vp_StrValue = Mid(vp_sysCharDate, i, 1) & (vp_StrValue)
                        Next
                        vp_sysCharDate = vp_StrValue
                        vp_ErrorCode = "13"
                        If vp_sysCharDate <> vp_keyCharDate Then
                            vp_StillGood = False
                            Exit Sub
                        End If

                        If vp_keyCharKey = vp_sysCharKey Then
                            v_UserIDlicense = vp_keyCharKey
                            vp_HasAlreadyDone = True
                            Exit Sub
                        End If
                        '
                        ' At this point should have a good license.
                        '
                        '
                        ' Access says is good and then check User for an Expire date vs current date
                        '
                        vp_sysCharDate = Mid(vp_sysCharDate, 1, 2) & "/" & Mid(vp_sysCharDate, 3, 2) & "/" & Mid(vp_sysCharDate, 5, 4)
                        '
                        ' Determine # of days left
                        '
                        Dim vp_TimeHolderDte As New DateTime
                        Dim vp_TimeHolderCur As New DateTime
                        vp_TimeHolderDte = CDate(vp_sysCharDate)
                        vp_TimeHolderCur = Date.Now
                        Int16.TryParse(f_ReturnDaysOld(vp_TimeHolderDte, vp_TimeHolderCur), vp_DaysLeft)
                        If vp_DaysLeft < 0 Then
                            vp_DaysLeft = 0
                        End If
                        Me.m_DaysLeft.Text = vp_DaysLeft.ToString("N0")
                        vp_StillGood = True
                        vp_ErrorCode = "14"
                    End If  ' End of vp_pmak03
                End If  ' vp_pmak03
            End If  ' vp_pmak03
        End If  ' vp_pmak03

    End Sub
    ''' <summary>
    ''' Validates the stored license rows and derives everything the form needs. Stages 1 to 6 load
    ''' the two rows and check their codes. If pmak01 is 3 or 5, the first-run block writes a 14-day
    ''' trial expiry, marks SysID as "9", shows the EULA and saves. Every run then decrypts the
    ''' stored key and expiry and compares them with the SysID row: if they match, the install is
    ''' activated, and otherwise the days left are computed. Each exit leaves vp_StillGood and
    ''' vp_ErrorCode for Timer1_Tick.
    ''' </summary>
    Private Sub p_SetUp()
        '
        ' Direct Codes from Factory
        '   1	Single User Mode
        '   2	Multi  User Mode 
        '   3	Naval User Mode
        '   5	Warning Date
        '   9	System Mode
        '
        'New Algorithm for UserLicense
        '   af
        '   1 = trialmode  z  (trial offer with constraint of expire date)
        '   2 = trialmode demo (expire date is past preset as =  current date - 1 day)
        '
        '   3 = full license (single user mode)
        '   4 = full license (multiple user mode)
        '   5 = full license (navy user mode)
        '
        Dim wv_keyid As String = "000"  'This is where the Activation key goes and Trial Key
        Dim vt_UserLicense As DataTable = Me.SystemDataSet.UserLicense
        Dim vr_UserLicenseRow As DataRow
        ' Takes the first row that is not deleted and whose trimmed c_keyid is "000"; any later
        ' duplicate rows are ignored.
        For Each vr_UserLicenseRow In vt_UserLicense.Rows
            If vr_UserLicenseRow.RowState <> DataRowState.Deleted Then
                If Trim(vr_UserLicenseRow.Item("c_keyid")) = wv_keyid Then
                    vp_sysid01 = vr_UserLicenseRow.Item("c_sysid01")
                    vp_sysid02 = vr_UserLicenseRow.Item("c_sysid02")
                    vp_sysid03 = vr_UserLicenseRow.Item("c_sysid03")
                    vp_sysid04 = vr_UserLicenseRow.Item("c_sysid04")
                    vp_sysid05 = vr_UserLicenseRow.Item("c_sysid05")
                    vp_StillGood = True
                    Exit For
                End If
            End If
        Next
        ' Here vp_StillGood only records whether the row was found; it is reset before the next
        ' stage reuses it.
        If vp_StillGood = False Then
            vp_ErrorCode = "1"
            Exit Sub
        End If

        vp_StillGood = False
        Dim wv_sysKeyid As String = "0000"   'This is where the System ID and License mask code
        Dim vt_SysID As DataTable = Me.AkSystemDataSet.SysID
        Dim vr_SysIDRow As DataRow
        ' Same lookup on SysID, with the four-character key "0000". A missing row stops setup with
        ' code 2, before any value is checked.
        For Each vr_SysIDRow In vt_SysID.Rows
            If vr_SysIDRow.RowState <> DataRowState.Deleted Then
                If Trim(vr_SysIDRow.Item("c_keyid")) = wv_sysKeyid Then
                    vp_pmak01 = vr_SysIDRow.Item("c_pmak01")
                    vp_pmak02 = vr_SysIDRow.Item("c_pmak02")
                    vp_pmak03 = vr_SysIDRow.Item("c_pmak03")
                    vp_pmak04 = vr_SysIDRow.Item("c_pmak04")
                    vp_pmak05 = vr_SysIDRow.Item("c_pmak05")
                    vp_StillGood = True
                    Exit For
                End If
            End If
        Next
        If vp_StillGood = False Then
            vp_ErrorCode = "2"
            Exit Sub
        End If

        vp_StillGood = False
        ' pmak01 must be 3, 5 or 9. Only 3 and 5 lead into the first-run trial block below, and
        ' that block then rewrites the value to 9.
        If (f_IsThisCharPresent("359", vp_pmak01)) = False Then
            vp_ErrorCode = "3"
            Exit Sub
        End If
        ' The check numbers stored in both tables must agree after trimming, or setup stops with
        ' code 4.
        If Trim(vp_pmak04) <> Trim(vp_sysid04) Then
            vp_ErrorCode = "4"
            Exit Sub
        End If

        ' This passes only when pmak05 is "3" and sysid01 is also "3". For example, pmak05 "3"
        ' with sysid01 "1" makes the second comparison true and stops with code 5.
        If (Trim(vp_pmak05) <> "3") Or (Trim(vp_pmak05) <> Trim(vp_sysid01)) Then
            vp_ErrorCode = "5"
            Exit Sub
        End If

        ' Once the system is in mode 9, c_sysid05 must be 0, 1 or 2; this limits how many times
        ' the trial stage value can have advanced.
        If Trim(vp_pmak01) = "9" Then
            If f_IsThisCharPresent("012", vp_sysid05) = False Then
                vp_ErrorCode = "6"
                Exit Sub
            End If
        End If

        ' Code 7 is set in advance, because the four nested Ifs have no Else: if the stored key at
        ' position 1, 7, 11 or 13 is a digit, the sub ends here with vp_StillGood False.
        vp_ErrorCode = "7"
        ' Positions 1, 7, 11 and 13 of pmak03 must be non-digits, which is the form Set_Encryption
        ' gives to digits it encrypts; a plain-digit key at those positions is rejected.
        If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 1, 1))) = False Then
            If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 7, 1))) = False Then
                If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 11, 1))) = False Then
                    If (f_IsThisCharPresent("1234567890", Mid(vp_pmak03, 13, 1))) = False Then
                        Dim vp_StrValue As String = ""
                        Dim vp_DayHolder As Int16
                        ' The first-run block, entered only while pmak01 is 3 or 5. Once it
                        ' finishes, pmak01 is "9", so later starts go straight to the activation
                        ' check.
                        If f_IsThisCharPresent("35", vp_pmak01) Then
                            vp_DayHolder = 14
                            ' Mode 3 starts the stage counter from "0", so the write below stores
                            ' "1".
                            If Trim(vp_pmak01) = "3" Then
                                vp_sysid05 = "0"
                            End If
                            vp_sysExpDate = Date.Now.AddDays(vp_DayHolder)
                            '
                            ' Convert Key ExpDate to aabbccyyyy value in Key Date
                            '
                            Dim v_GetDate As Boolean : f_ReturnStrDate(False, vp_sysExpDate)  ' True = Numeric     issue a false to return date as a string
                            ' The code reads the date string that f_ReturnStrDate left in
                            ' v_StrToDayDate, and it expects separators at positions 3 and 6.
                            vp_sysCharDate = v_StrToDayDate
                            ' Drops the two separators: "ab/cd/efgh" becomes the eight characters
                            ' "abcdefgh", which is the form stored in pmak02.
                            vp_keyCharDate = Mid(vp_sysCharDate, 1, 2) & Mid(vp_sysCharDate, 4, 2) & Mid(vp_sysCharDate, 7, 4)
                            '   bbbbbbbb   value to be Encrypted 08 digits
                            '
                            vp_StrValue = ""
                            ' Reverses the eight characters, so "abcdefgh" becomes "hgfedcba",
                            ' before encryption. The check below reverses it again after
                            ' decrypting, so that it can compare with pmak02.
                            For i As Int16 = 1 To Len(Trim(vp_keyCharDate))
                                vp_StrValue = Mid(vp_keyCharDate, i, 1) & (vp_StrValue)
                            Next
                            '
                            ' Encrypt vp_strvalue and bring to sysCharDate
                            '
                            Call p_Encryption(True, vp_StrValue)
                            vp_sysCharDate = f_ReturnValuesC(21, 1)
                            '
                            ' Copy vp_SysCharDate to 
                            '
                            Dim vr_Datarow As DataRow
                            ' Writes the encrypted expiry into the "000" row and reads it back
                            ' into vp_sysid02, so the activation check further down uses the new
                            ' value in this same run.
                            For Each vr_Datarow In vt_UserLicense.Rows
                                If vr_Datarow.RowState <> DataRowState.Deleted Then
                                    If Trim(vr_Datarow.Item("c_keyid")) = wv_keyid Then
                                        vr_Datarow.Item("c_sysid02") = Trim(vp_sysCharDate)
                                        vp_sysid02 = vr_Datarow.Item("c_sysid02")
                                        ' The stage counter in c_sysid05 advances "0" to "1" and
                                        ' "1" to "2", and any other value becomes "3".
                                        vr_Datarow.Item("c_sysid05") = "3"
                                        If vp_sysid05 = "0" Then
                                            vr_Datarow.Item("c_sysid05") = "1"
                                        End If
                                        If vp_sysid05 = "1" Then
                                            vr_Datarow.Item("c_sysid05") = "2"
                                        End If
                                        vp_StillGood = True
                                        Exit For
                                    End If
                                End If
                            Next
                            ' Code 8 means the "000" row vanished between the first lookup and
                            ' this write, for example because it was deleted from the table.
                            If vp_StillGood = False Then
                                vp_ErrorCode = "8"
                                Exit Sub
                            End If
                            vp_StillGood = False
                            '
                            'vp_pmak01 = 9    9 = System 
                            'post vp_pmak01 = 9 and vp_pmak02 = KeycharDate
                            '
                            Dim vr_Secondrow As DataRow
                            ' Switches SysID to mode "9" and stores the unreversed eight-character
                            ' expiry in pmak02, which is the value the decrypted c_sysid02 is
                            ' later compared with.
                            For Each vr_Secondrow In vt_SysID.Rows
                                If vr_Secondrow.RowState <> DataRowState.Deleted Then
                                    If Trim(vr_Secondrow.Item("c_keyid")) = wv_sysKeyid Then
                                        vr_Secondrow.Item("c_pmak01") = "9"
                                        vr_Secondrow.Item("c_pmak02") = vp_keyCharDate
                                        vp_pmak01 = vr_Secondrow.Item("c_pmak01")
                                        vp_pmak02 = vr_Secondrow.Item("c_pmak02")
                                        vp_StillGood = True
                                        Exit For
                                    End If
                                End If
                            Next
                            ' Code 9 means the SysID row "0000" could not be found again for the
                            ' write.
                            If vp_StillGood = False Then
                                vp_ErrorCode = "9"
                                Exit Sub
                            End If
                            vp_StillGood = False
                            ' Slot 10 is preset to "NOGOOD", and only the EULA dialog can change
                            ' it. If the dialog is closed without accepting, the slot is
                            ' unchanged, the sub exits with code 10, and the in-memory changes
                            ' above are never saved.
                            Call p_PassValuesC(10, "NOGOOD")
                            Using vp_GoEULA As New EULA()
                                vp_GoEULA.TopLevel = True
                                vp_GoEULA.ShowDialog()
                            End Using
                            If Trim(f_ReturnValuesC(10, 1)) = "NOGOOD" Then
                                vp_ErrorCode = "10"
                                Exit Sub
                            End If
                            '
                            ' go back to data and secure all values, but must have
                            ' vp_UserIDlicense to do anything productive
                            '
                            Call p_SaveBack()
                            ' p_SaveBack sets vp_StillGood True only when both datasets are
                            ' written; otherwise setup stops with code 11.
                            If vp_StillGood = False Then
                                vp_ErrorCode = "11"
                                Exit Sub
                            End If
                        End If
                        '
                        ' Start of Activation Code
                        ' vp_sysID and pmak020 of sysid is the User Activation Key and Expire date
                        ' vp_sysid02 is set to vp_keyCharDate and pmak02 is expiredate or trialdate
                        '
                        vp_StillGood = True
                        ' Decrypts the stored SysID key into vp_keyCharKey. This is the exact text
                        ' the user must type in m_ActivationKey, and CmdApply_Click compares
                        ' against it.
                        Call p_Encryption(False, vp_pmak03)
                        vp_keyCharKey = Trim(f_ReturnValuesC(21, 1))
                        '     Encrypted value in vp_sysCharKey
                        'check vp_sysCharKey with vp_sysid03
                        vp_sysCharKey = Trim(vp_sysid03)
                        ' Code 12 covers the three checks below: positions 1, 3 and 5 of c_sysid02
                        ' must be non-digits, which shows the stored expiry is in encrypted form.
                        vp_keyCharDate = Trim(vp_pmak02)
                        vp_ErrorCode = "12"
                        If (f_IsThisCharPresent("1234567890", Mid(vp_sysid02, 1, 1))) = True Then
                            vp_StillGood = False
                            Exit Sub
                        End If
                        If (f_IsThisCharPresent("1234567890", Mid(vp_sysid02, 3, 1))) = True Then
                            vp_StillGood = False
                            Exit Sub
                        End If
                        If (f_IsThisCharPresent("1234567890", Mid(vp_sysid02, 5, 1))) = True Then
                            vp_StillGood = False
                            Exit Sub
                        End If

                        ' Decrypts the stored expiry, then reverses it back: "hgfedcba" becomes
                        ' "abcdefgh", which must equal pmak02 exactly, or setup stops with code
                        ' 13.
                        Call p_Encryption(False, vp_sysid02)
                        vp_sysCharDate = f_ReturnValuesC(21, 1)
                        ' Reversing vp_sysCharDate value for pmak02 format
                        vp_StrValue = ""
                        For i As Int16 = 1 To Len(Trim(vp_sysCharDate))
                            vp_StrValue = Mid(vp_sysCharDate, i, 1) & (vp_StrValue)
                        Next
                        vp_sysCharDate = vp_StrValue
                        vp_ErrorCode = "13"
                        If vp_sysCharDate <> vp_keyCharDate Then
                            vp_StillGood = False
                            Exit Sub
                        End If

                        ' The key saved by CmdApply_Click in c_sysid03 equals the decrypted SysID
                        ' key, so the install is already activated; the expiry is not checked on
                        ' this path.
                        If vp_keyCharKey = vp_sysCharKey Then
                            v_UserIDlicense = vp_keyCharKey
                            vp_HasAlreadyDone = True
                            Exit Sub
                        End If
                        '
                        ' At this point should have a good license.
                        '
                        '
                        ' Access says is good and then check User for an Expire date vs current date
                        '
                        vp_sysCharDate = Mid(vp_sysCharDate, 1, 2) & "/" & Mid(vp_sysCharDate, 3, 2) & "/" & Mid(vp_sysCharDate, 5, 4)
                        '
                        ' Determine # of days left
                        '
                        Dim vp_TimeHolderDte As New DateTime
                        Dim vp_TimeHolderCur As New DateTime
                        ' CDate reads the rebuilt "ab/cd/efgh" text by the current culture's date
                        ' order.
                        vp_TimeHolderDte = CDate(vp_sysCharDate)
                        vp_TimeHolderCur = Date.Now
                        ' TryParse leaves vp_DaysLeft at 0 if f_ReturnDaysOld returns text that is
                        ' not an Int16. A negative result means the expiry has passed, and it is
                        ' clamped to 0 below.
                        Int16.TryParse(f_ReturnDaysOld(vp_TimeHolderDte, vp_TimeHolderCur), vp_DaysLeft)
                        If vp_DaysLeft < 0 Then
                            vp_DaysLeft = 0
                        End If
                        Me.m_DaysLeft.Text = vp_DaysLeft.ToString("N0")
                        ' A normal trial result ends with vp_StillGood True and code 14;
                        ' Timer1_Tick shows the code only when vp_StillGood is False.
                        vp_StillGood = True
                        vp_ErrorCode = "14"
                    End If  ' End of vp_pmak03
                End If  ' vp_pmak03
            End If  ' vp_pmak03
        End If  ' vp_pmak03

    End Sub
    ''' <summary>
    ''' Pushes pending grid and control edits into the datasets, then writes both the System and
    ''' AkSystem datasets. Callers set vp_StillGood False beforehand and read it afterwards, because
    ''' it becomes True only when both UpdateAll calls succeed. Any exception is shown in a message
    ''' box, and the flag is left as it was.
    ''' </summary>
    Private Sub p_SaveBack()
        Try
            ' Validate and EndEdit commit values still held by bound controls; without them, edits
            ' made through the binding sources could be missing from the update.
            Me.Validate()
            Me.UserLicenseBindingSource.EndEdit()
            Me.SysIDBindingSource.EndEdit()

            Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Me.TableAdapterManagerAK.UpdateAll(Me.AkSystemDataSet)
            vp_StillGood = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Logs on only for a successful setup with days left; otherwise the click leaves the form open
    ''' and v_HasLogOn False.
    ''' </summary>
    Private Sub CmdContinue_Click(sender As Object, e As EventArgs) Handles CmdContinue.Click
        v_HasLogOn = False
        If vp_StillGood And vp_DaysLeft > 0 Then
            v_HasLogOn = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Requires the trimmed box text to equal the decrypted SysID key. The key is stored in the
    ''' "000" row, so on the next start p_SetUp finds c_sysid03 equal to that key and logs on
    ''' directly.
    ''' </summary>
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        If vp_StillGood And Trim(Me.m_ActivationKey.Text) = Trim(vp_keyCharKey) Then
            ' The customer number is key characters 13-14 plus 16-19, skipping the dash at 15; for
            ' example, "1111-2222-3344-5566" gives "335566".
            Dim vp_custno As String = Mid(Me.m_ActivationKey.Text, 13, 2) & Mid(Me.m_ActivationKey.Text, 16, 4)
            Dim vt_datatable As DataTable = Me.SystemDataSet.UserLicense
            For Each vp_Row As DataRow In vt_datatable.Rows
                If vp_Row.RowState <> DataRowState.Deleted Then
                    If Trim(vp_Row.Item("c_keyid")) = "000" Then
                        vp_Row.Item("c_sysid03") = Me.m_ActivationKey.Text
                        vp_Row.Item("c_custno") = vp_custno
                        vp_Row.Item("c_shipno") = vp_custno
                    End If
                    ' Row "001" gets the first license number, made of the customer number plus
                    ' "-001"; p_SetUpLicense later rebuilds rows in this same form.
                    If Trim(vp_Row.Item("c_keyid")) = "001" Then
                        vp_Row.Item("c_custno") = vp_custno
                        vp_Row.Item("c_shipno") = vp_custno
                        vp_Row.Item("c_licenseno") = vp_custno & "-001"
                    End If
                End If
            Next
            '
            vp_StillGood = False
            Call p_SaveBack()
            ' The registration dialog opens and the form closes only after both datasets are
            ' saved; a failed save leaves the form open.
            If vp_StillGood Then
                Call m_SendEmail()
                v_HasLogOn = True
                Me.Close()
            End If
        End If  ' not an empty string and Activationkey is valid
    End Sub
    Private Sub m_SendEmail()
        '
        ' Out of Box Security setup  Send Email to Activate License user
        '
        Call p_PassValuesC(5, "registration@vendor.example")
        ' Slots 5 to 10 carry the message fields into RegSendeMail: the address, this title and
        ' the activation key, with 8 to 10 cleared so that values left over from the EULA step are
        ' not sent.
        Call p_PassValuesC(6, "EvmeRel 2015 User License Registration")
        Dim vp_AccessKey As String = Me.m_ActivationKey.Text
        Call p_PassValuesC(7, vp_AccessKey)
        Call p_PassValuesC(8, "")
        Call p_PassValuesC(9, "")
        Call p_PassValuesC(10, "")
        Dim vp_Subject As String = "User License Activation"
        ' The dialog is modal and is disposed when closed; its outcome comes back through logical
        ' slot 5, read below.
        Using vp_GoRegSendeMail As New RegSendeMail()
            vp_GoRegSendeMail.ReceiveVars(vp_Subject)
            vp_GoRegSendeMail.TopLevel = True
            vp_GoRegSendeMail.ShowDialog()
        End Using
        '
        Dim vp_Flag As Boolean = f_ReturnValuesL(5, 1)
        Dim vp_Line01 As String = "Congratulation..."
        Dim vp_Line02 As String = "You’re now a licensed user of EvmeRel 2015."
        Dim vp_Line03 As String = "You should Register your copy, see EULA link on Main Menu..."
        ' Both branches show a success message; when the flag is False, a third line is added
        ' asking the user to register.
        If vp_Flag Then
            vp_Line02 = "You’re now a registered licensed user of EvmeRel 2015."
            v_Msg = vp_Line01 & Chr(13) & vp_Line02
            v_MsgIcon = 4
            p_GetOkOnly()
        Else
            v_Msg = vp_Line01 & Chr(13) & vp_Line02 & Chr(13) & vp_Line03
            v_MsgIcon = 4
            p_GetOkOnly()
        End If
    End Sub
    ''' <summary>
    ''' Runs whenever the key box loses focus with text in it. The key must match the pattern
    ''' dddd-dddd-dddd-dddd (19 characters, with dashes at positions 5, 10 and 15) and must then
    ''' equal vp_keyCharKey exactly, untrimmed. Only then is Apply enabled.
    ''' </summary>
    Private Sub m_ActivationKey_Leave(sender As Object, e As EventArgs) Handles m_ActivationKey.Leave
        ' This generic message is set first, so that each pattern check below only has to call
        ' p_GetOkOnly.
        v_Msg = "The Activation Key you entered " & Me.m_ActivationKey.Text & " is Incorrect."
        v_MsgIcon = 01

        If Not ValidationUtilities.f_IsStringEmpty(Me.m_ActivationKey.Text) Then
            ' The count goes up before any check, so even a correct key counts as a try; the
            ' fourth non-empty leave locks the form.
            vp_TryCount += 1
            ' On lockout, all three controls are disabled, so the only way out is closing the
            ' form, which leaves the program not logged on.
            If vp_TryCount > 3 Then   '2 extra tries past first attempt
                Dim vp_Txt1 As String = "Activation Session has timed out..."
                Dim vp_Txt2 As String = "Please contact Sample Vendor Support at 1.555.010.0199 for help or try again..."
                v_Msg = vp_Txt1 & Chr(013) & vp_Txt2
                Call p_GetOkOnly()
                vp_StillGood = False
                v_HasLogOn = False
                Me.CmdApply.Enabled = False
                Me.CmdContinue.Enabled = False
                Me.m_ActivationKey.Enabled = False
                Me.m_PhoneNumber.Text = "1.555.010.0199"
                Me.m_ActivationKey.Text = ""
                Exit Sub
            End If

            ' Each pattern check looks at one position; a text shorter than 19 characters gives an
            ' empty Mid result at the first missing position and fails there.
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 1, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 2, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 3, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 4, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            ' Positions 5, 10 and 15 must be dashes; these are the same positions CmdApply_Click
            ' skips when it builds the customer number.
            If (f_IsThisCharPresent("-", Mid(Me.m_ActivationKey.Text, 5, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 6, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 7, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 8, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 9, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("-", Mid(Me.m_ActivationKey.Text, 10, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 11, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 12, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 13, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 14, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("-", Mid(Me.m_ActivationKey.Text, 15, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 16, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 17, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 18, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If
            If (f_IsThisCharPresent("1234567890", Mid(Me.m_ActivationKey.Text, 19, 1))) = False Then
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            End If

            ' The comparison is exact, so leading or trailing spaces fail here, even though
            ' CmdApply_Click trims before comparing.
            If Me.m_ActivationKey.Text <> vp_keyCharKey Then
                Dim vp_line01 As String = "The Activation Key you entered " & Me.m_ActivationKey.Text & " is Incorrect."
                Dim vp_line02 As String = "Please contact Sample Vendor Support at 1.555.010.0199 for help or try again..."
                v_Msg = vp_line01 & Chr(013) & vp_line02
                Call p_GetOkOnly()
                Me.m_ActivationKey.Focus()
                Exit Sub
            Else
                ' Continue is disabled once a valid key is in the box, so the user must apply it
                ' instead of entering the trial.
                Me.CmdApply.Enabled = True
                Me.CmdContinue.Enabled = False
                Me.CmdApply.Focus()
            End If
        End If   ' not an empty string
    End Sub

    ''' <summary>
    ''' Entering the box again disables Apply, so an edited key has to pass m_ActivationKey_Leave
    ''' again before it can be applied.
    ''' </summary>
    Private Sub m_ActivationKey_Enter(sender As Object, e As EventArgs) Handles m_ActivationKey.Enter
        If vp_DaysLeft > 0 Then
            Me.CmdContinue.Enabled = True
        End If
        Me.CmdApply.Enabled = False
    End Sub
    ''' <summary>
    ''' Opens the purchase page in the system's default browser through the shell.
    ''' </summary>
    Private Sub PurchaseLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PurchaseLink.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor.example/purchase.htm")
    End Sub

    ''' <summary>
    ''' Runs only for an already activated install. If a LicCnt.txt file sits in the program folder,
    ''' its first line gives the activation key and customer number; the allowed license count is
    ''' derived from those, numbered UserLicense rows are created or reset, surplus rows are
    ''' deleted, the file is removed, and the datasets are saved. Without the file, nothing changes.
    ''' </summary>
    Private Sub p_SetUpLicense()
        '
        'Set up all user licenses
        '
        Dim wp_fileloc As String
        ' CodeBase is a file URI, so the directory name still carries the scheme prefix; the six
        ' characters skipped below remove it and leave a plain folder path.
        wp_fileloc = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase)
        '
        Dim wp_Cnt As Int16 = Len(Trim(wp_fileloc))
        Dim vp_Path As String = Trim(Mid(wp_fileloc, 7, (wp_Cnt - 6))) & "\LicCnt.txt"

        If My.Computer.FileSystem.FileExists(vp_Path) Then
            Dim vp_Reader As System.IO.TextReader
            vp_Reader = New System.IO.StreamReader(vp_Path)
            Me.vp_Body.Text = vp_Reader.ReadToEnd()
            ' Only the first line is used: the loop body exits on its first pass, with ww at 0.
            Dim vp_Lines As Int32 = Me.vp_Body.Lines.Count
            Dim vp_LicenseFile As String = ""
            For ww As Int32 = 0 To vp_Lines
                vp_LicenseFile = Trim(Me.vp_Body.Lines(ww))
                Exit For
            Next
            vp_Reader.Close()
            vp_Reader.Dispose()
            '
            'Using the mylicense file settings, setup code to create as many licenses as allowed
            '
            Dim w_fileName As String = vp_Path
            ' Line layout: characters 1-19 are the activation key in its dashed form, and
            ' characters 20-25 are the six-character customer number.
            Dim vp_ActKey As String = Mid(vp_LicenseFile, 1, 19)
            Dim vp_CustNo As String = Mid(vp_LicenseFile, 20, 6)
            MsgBox("License File found - " & vp_ActKey & " Acct: " & vp_CustNo & " Will be installed")
            '
            'Set keys in place
            '
            Call Set_Encryption(False, vp_ActKey)
            ' Set_Encryption left its result in slot 21. Dropping the dashes at 5, 10 and 15 gives
            ' a 16-character string, and single digits are picked from it below.
            Dim vp_ActExt As String = f_ReturnValuesC(21, 1)
            Dim vp_UserName As String = Mid(vp_ActExt, 1, 4) & Mid(vp_ActExt, 6, 4)
            vp_UserName = vp_UserName & Mid(vp_ActExt, 11, 4) & Mid(vp_ActExt, 16, 4)
            '
            'open table and add number records as allowed
            '
            Dim vp_KeyNum As String = ""
            ' Refilling discards any unsaved in-memory changes to these tables before the rows are
            ' rebuilt.
            Call GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
            Call UserLicenseTableAdapter.Fill(Me.SystemDataSet.UserLicense)
            '
            Dim vt_userlicense As DataTable = Me.SystemDataSet.UserLicense
            For Each vr_Userlic In vt_userlicense.Rows
                ' Rows other than "000" are marked with license count "3"; rows reset in the
                ' numbering loop get "0", and the cleanup pass deletes those still marked "3".
                If vr_Userlic.c_keyid = "000" Then
                    vp_KeyNum = Trim(vr_Userlic.c_sysid03)
                Else
                    vr_Userlic.c_licensecnt = "3"
                End If
            Next
            'determine # of licenses to generate
            Dim vp_ShipToNo As String = Mid(vp_KeyNum, 13, 2)
            ' The ship-to number is built the same way as the customer number in CmdApply_Click:
            ' characters 13-14 plus 16-19 of the stored key.
            vp_ShipToNo = vp_ShipToNo + Mid(vp_KeyNum, 16, 4)
            Dim vp_str01 As String = ""
            Dim vp_shp01 As Int16 = 0
            Dim vp_shp02 As Int16 = 0
            ' Digits 7 and 9 of the stored key choose two positions in vp_UserName. A 0 or a
            ' non-digit falls back to position 10 or 4, and equal positions are separated so that
            ' two different characters are used.
            vp_str01 = Mid(vp_KeyNum, 7, 1)
            Int16.TryParse(vp_str01, vp_shp01)
            vp_str01 = Mid(vp_KeyNum, 9, 1)
            Int16.TryParse(vp_str01, vp_shp02)
            If vp_shp01 = 0 Then
                vp_shp01 = 10
            End If
            If vp_shp02 = 0 Then
                vp_shp02 = 4
            End If
            If vp_shp01 = vp_shp02 Then
                vp_shp01 = vp_shp02 + 1
            End If
            ' The digits found at those two positions are multiplied. For example, positions 10
            ' and 4 holding 3 and 4 give 12 licenses; a non-digit at either position gives 0.
            Dim ws_char As String = Mid(vp_UserName, vp_shp01, 1)
            vp_str01 = Mid(vp_UserName, vp_shp02, 1)
            Int16.TryParse(ws_char, vp_shp01)
            Int16.TryParse(vp_str01, vp_shp02)
            Dim vp_licCnt As Int16 = vp_shp01 * vp_shp02
            '
            Dim vt_GLsystem As DataTable = Me.GeneralDataSet.GLsystem
            ' The two factors are kept on GLsystem row "001", so the license count can be rebuilt
            ' from them later.
            For Each vr_GLsys In vt_GLsystem.Rows
                If vr_GLsys.c_keyid = "001" Then
                    vr_GLsys.c_keycnt1 = vp_shp01
                    vr_GLsys.c_keycnt2 = vp_shp02
                End If
            Next
            Dim vp_sysKeyCnt As Int16 = 0
            Dim vt_SysID As DataTable = Me.AkSystemDataSet.SysID
            For Each vr_SysIDRow In vt_SysID.Rows
                If vr_SysIDRow.c_keyid = "0000" Then
                    Int16.TryParse(vr_SysIDRow.c_pmak05, vp_sysKeyCnt)
                End If
            Next
            ' The count in pmak05 of the SysID row is subtracted. If the result is 0 or less, the
            ' loop below adds no rows and every marked row is deleted.
            vp_licCnt = vp_licCnt - vp_sysKeyCnt
            ' One spare row is kept ready to add; after each Add a fresh one is made, because the
            ' same DataRow cannot be added twice.
            Dim vp_UserLicense = Me.SystemDataSet.UserLicense.NewRow()
            ' f_GetStrDate is called here so that v_StrToDayDate holds the value that is stamped
            ' into c_dteadded on every row below.
            Dim v_GetDate As Boolean : f_GetStrDate(True)
            '
            'write the actual records
            '
            Dim vp_keyrecno As String = ""
            Dim vp_AddFlag As Boolean = False
            For vp_ctr As Int16 = 1 To vp_licCnt
                vp_str01 = vp_ctr
                ' The key number is the last three digits of the zero-padded counter: 7 gives
                ' "00007" and so "007", and 12 gives "000012" and so "012".
                vp_str01 = "0000" & Trim(vp_str01)
                wp_Cnt = Len(Trim(vp_str01))
                vp_keyrecno = Mid(vp_str01, (wp_Cnt - 2), 3)
                vp_AddFlag = True
                ' An existing row with this number is reset in place instead of being duplicated,
                ' and its count of "0" keeps it out of the cleanup deletion.
                For Each vr_Userlic In vt_userlicense.Rows
                    If vr_Userlic.c_keyid = vp_keyrecno Then
                        vp_AddFlag = False
                        vr_Userlic.c_custno = vp_CustNo
                        vr_Userlic.c_shipno = vp_ShipToNo
                        vr_Userlic.c_dteadded = v_StrToDayDate  '  is A Coded Dateadded Value  susp
                        vr_Userlic.c_licenseno = vp_CustNo & "-" & vp_keyrecno
                        vr_Userlic.c_workstation = ""  'Start off with empty
                        vr_Userlic.c_pmak = "na"
                        vr_Userlic.c_pmakdate = "na"
                        vr_Userlic.c_licensecnt = "0"
                        vr_Userlic.c_username = ""
                        vr_Userlic.c_defaults = "YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY"
                        vr_Userlic.c_sysid01 = ""
                        vr_Userlic.c_sysid02 = ""
                        vr_Userlic.c_sysid03 = ""
                        vr_Userlic.c_sysid04 = ""
                        vr_Userlic.c_sysid05 = ""
                    End If
                Next
                If vp_AddFlag Then
                    vp_UserLicense.Item("c_keyid") = vp_keyrecno
                    vp_UserLicense.Item("c_custno") = vp_CustNo
                    vp_UserLicense.Item("c_shipno") = vp_ShipToNo
                    vp_UserLicense.Item("c_dteadded") = v_StrToDayDate  '  is A Coded Dateadded Value  susp
                    vp_UserLicense.Item("c_licenseno") = vp_CustNo & "-" & vp_keyrecno
                    vp_UserLicense.Item("c_workstation") = ""  'Start off with empty
                    vp_UserLicense.Item("c_pmak") = "na"
                    vp_UserLicense.Item("c_pmakdate") = "na"
                    vp_UserLicense.Item("c_licensecnt") = "0"
                    vp_UserLicense.Item("c_username") = ""
                    vp_UserLicense.Item("c_defaults") = "YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY"
                    vp_UserLicense.Item("c_sysid01") = ""
                    vp_UserLicense.Item("c_sysid02") = ""
                    vp_UserLicense.Item("c_sysid03") = ""
                    vp_UserLicense.Item("c_sysid04") = ""
                    vp_UserLicense.Item("c_sysid05") = ""
                    vt_userlicense.Rows.Add(vp_UserLicense)
                    vp_UserLicense = Me.SystemDataSet.UserLicense.NewRow()
                End If
            Next
            '
            'convert 000 - record to active
            '
            For Each vr_Row As DataRow In vt_userlicense.Rows
                ' Row "000" records the final license count as text, after the pmak05 subtraction.
                If vr_Row.Item("c_keyid") = "000" Then
                    vr_Row.Item("c_custno") = vp_CustNo
                    vr_Row.Item("c_shipno") = vp_ShipToNo
                    vr_Row.Item("c_dteadded") = v_StrToDayDate  ' is A Coded Dateadded Value  susp
                    vr_Row.Item("c_licensecnt") = CStr(vp_licCnt)
                End If
                ' Any non-"000" row still marked "3" was not renumbered in the loop, so it lies
                ' beyond the allowed count and is deleted.
                If vr_Row.Item("c_keyid") <> "000" And Trim(vr_Row.Item("c_licensecnt")) = "3" Then
                    vr_Row.Delete()
                End If
            Next
            '
            'delete the file and save records in database
            '
            If My.Computer.FileSystem.FileExists(w_fileName) Then
                ' The file is deleted before the save, so a failed save does not leave the file to
                ' be applied again on the next start.
                My.Computer.FileSystem.DeleteFile(w_fileName)
            End If
            ' Only the System and General datasets are written here; the SysID table is read but
            ' not saved by this method.
            Try
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
                TableAdapterManagerGL.UpdateAll(Me.GeneralDataSet)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            '
        End If

    End Sub
    ''' <summary>
    ''' With pOnOff True, the digits of pCardNo are replaced by letters; with pOnOff False, those
    ''' letters are turned back into digits. Dashes and the last three or four characters pass
    ''' through unchanged. The result goes to slot 21, which is also where the untouched input stays
    ''' on every early exit.
    ''' </summary>
    Private Sub Set_Encryption(ByVal pOnOff As Boolean, ByVal pCardNo As String)
        '
        'xd   decrypt pcardno  'd' for value and for key from pcardno then valid2.
        '     val1.   key1    encrypt pcardNo
        '
        'determine character position in string selected
        pCardNo = Trim(pCardNo)
        ' The last 3 characters (for an 8-character value) or the last 4 (otherwise) stay plain,
        ' because they hold the digits that the shift is computed from, and decryption needs to
        ' read them again.
        Dim vp_Cnt01 As Int16 = Len(Trim(pCardNo))
        Dim vp_Cnt02 As Int16 = 4                  ' Using Card number to Encrypt Itself
        If vp_Cnt01 = 8 Then
            vp_Cnt02 = 3
        End If
        Dim vp_CardX1 As String = ""          'Working Credit Card Variable
        Dim vp_CardX3 As String = pCardNo
        ' Slot 21 is preset to the trimmed input, so an empty value or a failed mode check returns
        ' the value unchanged.
        Call p_PassValuesC(21, vp_CardX3)
        If Len(pCardNo) = 0 Then
            Exit Sub
        End If
        ' The array has 27 slots and the base string has 26 letters, so slot 26 is left as an
        ' empty string by Mid.
        Dim vp_EncryptionKey(26) As String
        Dim vp_EncryptionBase As String = "GETKBZCASHXVFLOWQRIDUMPJNY"
        '
        'Setup Serial Number to be Encrypted for Credit Card
        '
        For i As Int16 = 0 To 26
            vp_EncryptionKey(i) = Mid(vp_EncryptionBase, (i + 1), 1)
        Next
        '
        'build serial number string that will be encrypted
        '
        For i As Int16 = 1 To vp_Cnt01
            ' The value is reversed into vp_CardX1. Position 1 is then the original last
            ' character, and the rebuilding loops prepend each character, which restores the
            ' original order.
            vp_CardX1 = Mid(pCardNo, i, 1) & vp_CardX1      'a2b2c2
        Next
        '
        Dim vp_Basevalue01 As Int16 = 0
        Dim vp_Basevalue02 As Int16 = 0
        '
        Int16.TryParse(Mid(vp_CardX1, 1, 1), vp_Basevalue01)
        ' The shift is the sum of the original last digit and third-from-last digit; a non-digit
        ' counts as 0. For example, a value ending "5678" gives 8 + 6 = 14, and a sum of 17 or 18
        ' is lowered by 6, to 11 or 12.
        Int16.TryParse(Mid(vp_CardX1, 3, 1), vp_Basevalue02)
        vp_Basevalue01 = vp_Basevalue01 + vp_Basevalue02
        ' Both digits used for the shift lie in the plain tail, so decryption recomputes the same
        ' shift from the encrypted text.
        If vp_Basevalue01 > 16 Then
            vp_Basevalue01 = vp_Basevalue01 - 6
        End If
        '
        Dim vp_basekey As Int16 = 0
        Dim vp_char01 As String = ""
        '
        'encrypt the credit card number based on the input variables
        '
        If pOnOff Then
            'First validate the last character of the current card
            If f_IsValidID1d(Mid(vp_CardX1, vp_Cnt01, 1)) = False Then
                ' The original first character decides the mode: encryption goes ahead only if
                ' f_IsValidID1d accepts it, and decryption only if it rejects it.
                Exit Sub
            End If

            'the last digit has to be a number or a dash for unencrypted
            'First value has to be capitalized the rest doesn't have to be .... less typing
            'to encrypt the value 
            'always start with the last character in the string
            'if dash then bypass
            'if capital letter then bypass
            'if number use as described and put in next string posititon
            '
            vp_CardX3 = ""
            For vp_ctr As Int16 = 1 To vp_Cnt01
                vp_char01 = Mid(vp_CardX1, vp_ctr, 1)
                ' Only characters beyond the plain tail are changed, and dashes are kept. Each
                ' digit selects the letter at shift plus digit: with a shift of 14, the digit 3
                ' becomes the letter in slot 17.
                If vp_ctr > vp_Cnt02 And vp_char01 <> "-" Then
                    Int16.TryParse(vp_char01, vp_Basevalue02)        'convert to integer
                    vp_basekey = vp_Basevalue01 + vp_Basevalue02
                    vp_char01 = Trim(vp_EncryptionKey(vp_basekey))
                End If
                vp_CardX3 = vp_char01 & vp_CardX3
            Next
        End If
        'decrypt the credit card number based on the input variables
        'decrypt by looking up the position of the char in the encryptionbase matrix
        'add the baseline vp_char01 value to the base value of the 
        '        
        If Not pOnOff Then
            ' The mirror of the encryption check: a first character that f_IsValidID1d accepts
            ' means the value is already plain, so it is returned unchanged.
            If f_IsValidID1d(Mid(vp_CardX1, vp_Cnt01, 1)) = True Then
                Exit Sub
            End If
            Dim vp_charNum As Int16 = 0
            vp_CardX3 = ""
            For vp_ctr As Int16 = 1 To vp_Cnt01
                vp_char01 = Mid(vp_CardX1, vp_ctr, 1)
                If vp_ctr > vp_Cnt02 And vp_char01 <> "-" Then
                    '     determine value of char01 where char01 is the letter to look up.
                    For vp_loop As Int16 = 0 To 25
                        ' Finds the letter's slot and subtracts the shift, so slot 17 with shift
                        ' 14 gives back 3. If the letter is not found, vp_charNum keeps the
                        ' previous character's value, which is 0 for the first character.
                        If vp_char01 = vp_EncryptionKey(vp_loop) Then
                            vp_charNum = vp_loop
                            Exit For
                        End If
                    Next
                    '
                    'convert vp_charnum to character in encryption base
                    '
                    vp_char01 = vp_charNum - vp_Basevalue01
                End If
                ' Prepending undoes the reversal made at the start, so the output keeps the
                ' original character order.
                vp_CardX3 = vp_char01 & vp_CardX3
            Next
        End If
        'post results in vp_result variable to be sure that the credit card is set
        Call p_PassValuesC(21, vp_CardX3)

    End Sub

End Class
