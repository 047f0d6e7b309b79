''' <summary>
''' The pause long runs show modally every v_WaitMaxCnt * vp_WaitcntTimes rows. It closes by itself
''' after the timer (or on Continue) with logical slot 9 False; Stop closes it with slot 9 True,
''' and the caller reads f_ReturnValuesL(9, 1) to end its loop.
''' </summary>
Public Class SysTimeOut

    Private Sub SysTimeOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v_PassVarL(9) = False
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub m_CmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdContinue.Click
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub m_CmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdStop.Click
        Timer1.Enabled = False
        v_PassVarL(9) = True
        Me.Close()
    End Sub

End Class
