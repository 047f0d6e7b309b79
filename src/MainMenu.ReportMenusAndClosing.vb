Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Menu Buttons"
    ''' <summary>
    ''' Each menu handler runs the same sequence. It calls p_SysMemoryTest and stops if
    ''' v_IsMemoryOverLimit is set. Otherwise it opens a report form modally with a one-letter code,
    ''' then calls MainMenu_TestLic. Because ShowDialog blocks, the licence check runs only after
    ''' the user closes the report. A refusal for memory skips the check entirely and leaves the
    ''' counter unchanged.
    ''' </summary>
    Private Sub MunRptApHistory_Click(sender As System.Object, e As System.EventArgs) Handles MunRptApHistory.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        ' Using disposes the modal form as soon as ShowDialog returns, so every click builds a
        ' fresh instance with no state carried over from the last one.
        Using m_Rpt As New RptApMast                                'wi2325-2
            ' RptApMast serves three menu items: this one passes H, while cash requirements and
            ' approve-to-pay pass C and A to the same form.
            m_Rpt.ReceiveVars("H")                            'v2_23
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub

    Private Sub MunRptApCashRequirements_Click(sender As System.Object, e As System.EventArgs) Handles MunRptApCashRequirements.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        Using m_Rpt As New RptApMast                                'wi2325-2
            m_Rpt.ReceiveVars("C")
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub
    Private Sub MunRptApApproveToPay_Click(sender As System.Object, e As System.EventArgs) Handles MunRptApApproveToPay.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        Using m_Rpt As New RptApMast
            m_Rpt.ReceiveVars("A")                                    'wi2325-3
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub

    Private Sub MunRptApPayments_Click(sender As System.Object, e As System.EventArgs) Handles MunRptApPayments.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        ' The same letter A also goes to RptApMast and RptCustomer, so a code only has meaning
        ' together with the form it is passed to.
        Using m_Rpt As New RptApPayment
            m_Rpt.ReceiveVars("A")
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub

    Private Sub MunRptCustomerAcct_Click(sender As System.Object, e As System.EventArgs) Handles MunRptCustomerAcct.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        Using m_Rpt As New RptCustomer
            ' RptCustomer backs the account, labels and form letter items, which pass A, L and F.
            m_Rpt.ReceiveVars("A")
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub
    Private Sub MunRptCustomerLabels_Click(sender As System.Object, e As System.EventArgs) Handles MunRptCustomerLabels.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        Using m_Rpt As New RptCustomer
            m_Rpt.ReceiveVars("L")
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub

    Private Sub MunRptCustBatchLabels_Click(sender As System.Object, e As System.EventArgs) Handles MunRptCustBatchLabels.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        ' RptCustAddrLabels takes C here and L from the batch letters item; RptCustomer also
        ' receives L from the labels item, so the codes are per form.
        Using m_Rpt As New RptCustAddrLabels
            m_Rpt.ReceiveVars("C")
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub

    Private Sub MunRptFormLetters_Click(sender As System.Object, e As System.EventArgs) Handles MunRptFormLetters.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        Using m_Rpt As New RptCustomer
            m_Rpt.ReceiveVars("F")
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub

    Private Sub MunRptCustBatchLetters_Click(sender As System.Object, e As System.EventArgs) Handles MunRptCustBatchLetters.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        Using m_Rpt As New RptCustAddrLabels
            m_Rpt.ReceiveVars("L")
            m_Rpt.TopLevel = True
            m_Rpt.ShowDialog()
        End Using

        MainMenu_TestLic()                                                  'v2_61
    End Sub

#End Region

#Region "Custom Reports"
    Private Sub MunRptCustomRepts_Click(sender As System.Object, e As System.EventArgs) Handles MunRptCustomRepts.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If

        ' Both header strings are handed to CustomReports as fixed text before the form is shown.
        Using m_CustomReports As New CustomReports.CustomReports
            m_CustomReports.ReceiveVars("Custom Header One", "Custom Header Two")           'wi2380-4-2      'wi2757
            m_CustomReports.TopLevel = True
            m_CustomReports.ShowDialog()
        End Using

        MainMenu_TestLic()                                              'v2_61
    End Sub

#End Region

    Private Sub MnuExitEvmeRel_Click(sender As System.Object, e As System.EventArgs) Handles MnuExitEvmeRel.Click           'v2_61
        ' Close raises FormClosing, so logout is handled there whether the user leaves by this
        ' menu item, the window's close box or a failed licence check.
        Close()
    End Sub

    Private Sub MainMenu_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing       'v2_66    'v2_23n-3
        ' Both logout updates run only while v_HasLogOn is set. When MainMenu_TestLic closes the
        ' form because the seat was taken, the flag is already false and both are skipped. The
        ' close itself is never cancelled here.
        If v_HasLogOn Then
            Using m_MiscUpdates As New MiscUpdates
                m_MiscUpdates.ReceiveVars("UserLogOut")
                m_MiscUpdates.TopLevel = True
                m_MiscUpdates.ShowDialog()
            End Using
            ' A second instance is needed because the first was disposed at the end of its Using
            ' block; UserLicOut runs only after the UserLogOut dialog has closed.
            Using m_MiscUpdates As New MiscUpdates
                m_MiscUpdates.ReceiveVars("UserLicOut")                     'v2_61
                m_MiscUpdates.TopLevel = True
                m_MiscUpdates.ShowDialog()
            End Using
        End If
    End Sub

#Region "User Lic Test"
    Private Sub MainMenu_TestLic()
        ' The counter is a shared variable that persists for the whole session, so the seat is
        ' rechecked periodically rather than after every report.
        v_UserIDlicCnt += 1

        ' The test fires once the counter exceeds 10. Starting from 0, calls 1 to 10 raise it to
        ' 10. Call 11 makes it 11, runs UserLicTest and resets it to 0, so the check repeats every
        ' 11th completed action.
        If v_UserIDlicCnt > 10 Then
            Using m_MiscUpdates As New MiscUpdates                                                'wi2397-3
                m_MiscUpdates.ReceiveVars("UserLicTest")                          'v2_64
                m_MiscUpdates.TopLevel = True
                m_MiscUpdates.ShowDialog()
            End Using

            ' The reset puts the next check another 11 calls away.
            v_UserIDlicCnt = 0
        End If

        ' This check runs on every call, not just after the periodic test, so a cleared flag ends
        ' the session at the next report close.
        If Not v_HasLogOn Then
            ' v_UserIDlicense is placed in the message so the user can see which licence was
            ' reassigned.
            v_Msg = "Each user must be assigned a Unique UserID License in order to access the system... The system indicates that another user has reassigned themselves to this User License... " & v_UserIDlicense & " ..... This Logon Session is Terminated... Please check with Administrator..."                    'v2_30    '2.8.7
            v_MsgIcon = 1
            p_GetOkOnly()
            ' The main menu closes once the message is acknowledged, which ends the session.
            Close()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Unlike the report items, viewing the licence agreement does not call MainMenu_TestLic, so it
    ''' never advances the seat counter.
    ''' </summary>
    Private Sub LinkEULA_Click(sender As System.Object, e As System.EventArgs) Handles LinkEULA.Click
        p_SysMemoryTest()   'v2_out2398
        If v_IsMemoryOverLimit Then
            Exit Sub
        End If
        ' p_PassValuesC is called before the EULA form is constructed and shown.
        p_PassValuesC(10, "NoIagree")                            'wi2397
        Using m_EULA As New EULA
            m_EULA.TopLevel = True
            m_EULA.ShowDialog()
        End Using
    End Sub

    Private Sub m_RefreshWebLink_Click(sender As System.Object, e As System.EventArgs) Handles m_RefreshWebLink.Click
        ' Refresh reloads the page already shown in the browser; it does not navigate to a new
        ' address.
        WebBrowser1.Refresh()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing components throws.
        ' components is only disposed when disposing is True.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If                                                          ' 2.8.12
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
