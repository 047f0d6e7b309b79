Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two separate Yes/No confirmations must both pass before the password step, and any answer
    ''' other than "No" lets the close go on.
    ''' </summary>
    Private Sub CmdClsYear_Click(sender As Object, e As EventArgs) Handles CmdClsYear.Click
        v_Msg = "Have you printed the General Ledger and Business Status Reports? If NOT, you should Exit and print those reports, the YTD Values of Business Status will be reset to Zero by this Close Year (GL) process...  " & Chr(13) & "Are you sure? Close End-Of-Year (GL)"
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        v_Msg = "This action will close the General Ledger Year-To-Date Balances to start a new year, push all current year period values into history, zero out all current year period values, zero out all General Ledger YTD Balances and reset all Balance forward accounts... " & Chr(13) & "Are you sure? Close End-Of-Year"
        v_MsgIcon = 2
        Call p_GetYesNo()

        If v_ans = "No" Then Exit Sub

        Using tempForm As New GLUpdates
            tempForm.ReceiveVars("GetPassword")
            tempForm.TopLevel = True
            tempForm.ShowDialog()
        End Using

        ' The stored close password is read only after the GLUpdates dialog, opened with
        ' "GetPassword", has closed.
        Dim myPwD As String = f_ReturnValuesC(17, 1)       'Password          GLUpdate.vb

        ' Ask the Password
        Dim options As String = InputBox("Please enter the Close Password:", "Close GL Security", "")

        ' Any mismatch, including a cancelled prompt, ends the close before any system checks or
        ' table loads run.
        If options <> myPwD Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Exit Sub
        End If

        ' The user and open-menu checks run first, and the running-thread check runs only after
        ' they pass.
        If Not f_TestSystem("Good") Then Exit Sub
        ' When slot 1 of v_cThreadRunning is set, the close stops and shows v_ThreadRunMessage.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If

        ' The tables are loaded first, then Timer1 is armed to fire every 500 ms with call code
        ' "2" and a counter reset to 0.
        Call TrdLoadTables("Y")              ' loads AllVouchers Table
        ' The three vp_Timer fields are set together just before Timer1 is enabled, so they
        ' describe the close that is starting.
        Timer1.Interval = 500
        vp_TimerCall = "2"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns True only when no other user is logged on and none of the 21 open-form flags is set,
    ''' and shows one message for the first check that fails.
    ''' </summary>
    Function f_TestSystem(ByVal IsGood As String) As Boolean
        '-------------------------------------------------------------------------------------------------
        '       This Subroutine checks the system to see if any current running process will affect, conflict
        '       or interfere with the Close Year Process in General Ledger.  
        '
        '       If any application or user is running EvmeRel 2015, it would cause an Error or Inconsistency in the data.
        '
        '-------------------------------------------------------------------------------------------------

        Dim Ans As Boolean = True
        ' The Users table is refilled here so that the logon flags are read fresh from the
        ' database.
        UsersTableAdapter.Fill(SystemDataSet.Users)

        Dim tblSource As DataTable = SystemDataSet.Users

        Const clnOperLogon = "c_logon" : Const clnOperLogoff = "c_logoff" : Const clmUser = "c_userid"
        Dim v_bTestString As String

        ' The current user is matched by the first three characters of v_UserSelName, so "ADMIN"
        ' gives "ADM" and skips a row whose trimmed c_userid is "ADM".
        v_bTestString = Mid(v_UserSelName, 1, 3)

        ' Deleted rows, the current user, null logon flags and any flag other than "Y" are
        ' skipped, and the first row left blocks the close.
        For Each row As DataRow In tblSource.Rows
            If row.RowState = DataRowState.Deleted Then Continue For
            If Trim(row.Item(clmUser)) = v_bTestString Then Continue For
            If IsDBNull(row.Item(clnOperLogon)) Then Continue For
            If Not Trim(row.Item(clnOperLogon)) = "Y" Then Continue For

            Ans = False
            Exit For            ' Done if one open
        Next

        If Ans = False Then
            v_Msg = "System indicates that other users may still be logged into EvmeRel 2015... This process cannot be performed while others are in EvmeRel... Please check User Logon Status..."
            v_MsgIcon = 4
            Call p_GetOkOnly()
        End If

        ' Open forms are checked only when the user check passed, so at most one warning appears;
        ' indexes 0 through 20 are all tested.
        If Ans = True Then                  ' Check if anything Else is Running...
            For si As Integer = 0 To 20
                If v_OpenFormsL(si) = True Then Ans = False
            Next

            If Ans = False Then
                v_Msg = "System indicates that you have other EvmeRel Menu Applications Running... This process cannot be performed while other EvmeRel Menu Options are running... Please make sure to Exit all Other Applications..."
                v_MsgIcon = 4
                Call p_GetOkOnly()
            End If
        End If

        Return Ans
    End Function

End Class
