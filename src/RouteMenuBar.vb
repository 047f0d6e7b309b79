''' <summary>
''' ReceiveVars must store the packed route string before the form loads, because Base_Load splits
''' it into up to six route codes for the combo; Done then hands the chosen code on through
''' p_PassValuesC and closes.
''' </summary>
Public Class RouteMenuBar
    'Creating a variable m_Routes of data type string to assign routes as String.
    Private m_Routes As String = ""

    'NOTE: This procedure is called by Subroutine p_PassVars2 located in Module.
    'This is part 2 of a 3 part set of codes and routines.
    'Part 1 is code in a property or command button to assign values to a vp (variable private).
    'Part 2 is a large routine in section "Passing of variables and return of variables." Located in Main Module.
    'Part 3 is part of the form called by Part 1.
    Public Sub ReceiveVars(ByRef cRoutes As String)
        'assign routes from Main Module: P_PassVars2: "DynamicMainMenuSysStartUp".frm to m_Routes.
        m_Routes = cRoutes
    End Sub

    ''' <summary>
    ''' Route codes sit in fixed slots starting every six characters (1, 7, 13, 19, 25, 31), each
    ''' five characters long with one separator after it. Example: a trimmed length of 17 adds the
    ''' slots at 1, 7 and 13, then stops at I = 4 because 17 &lt; 19. A length of 15 still adds the
    ''' third slot, but Mid$ returns only characters 13 to 15. An empty string exits on the first
    ''' pass, leaves the combo empty and disables Done.
    ''' </summary>
    Private Sub Base_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'pick the len that exceeds the specific length m_Routes.
        Dim RouteLen As Short = Len(Trim(m_Routes))
        'creating a variable from i starting from 1 and up to 6.
        Dim I As Short
        'creating a variable from p_RouteCount that will be used for the position of the Mid-string of m_Routes starting at 1.
        Dim p_RouteCount As Short = 0
        'Selecting the section of a string "m_Routes" according to the variable "p_RouteCount = 1 for i=1". meaning it will execute if the statement is "True"
        'For variable I and at 1, the following would execute:
        For I = 1 To 6
            ' Repeat validating the variable "I" at each loop until reaches 6 (I=to 6).
            'If "I" is equal to 1 then VP_RouteCount will equal 1.
            If I = 1 Then p_RouteCount = 1
            'If "I" is equal to 2 then VP_RouteCount will equal 7.
            If I = 2 Then p_RouteCount = 7
            'If "I" is equal to 3 then VP_RouteCount will equal 13.
            If I = 3 Then p_RouteCount = 13
            'If "I" is equal to 4 then VP_RouteCount will equal 19.
            If I = 4 Then p_RouteCount = 19
            'If "I" is equal to 5 then VP_RouteCount will equal 25.
            If I = 5 Then p_RouteCount = 25
            'If "I" is equal to 6 then VP_RouteCount will equal 31.
            If I = 6 Then p_RouteCount = 31
            'If the length of the string variable RouteLen which is assigned to the length of the string m_Routes
            'is less then p_RouteCount then exit for-next(I). Exit for if the Len of "m_Routes" exceeds "p_RouteCount".
            If RouteLen < p_RouteCount Then Exit For

            'if the CI is less then 6 "Adds" to the commandcombo bar text (starting at left).
            'When p_RouteCount = 13 this means length up to 13, RouteLen = 25 then select route at 13 up to 5 characters (13-18) in m_Routes.
            'Systematically this time when m_Routes = 295, 296, 297, 298, 299 only "Selects it and Adds it to the RoutescomboBox.
            m_RoutesComboBox.Items.Add(Mid$(m_Routes, p_RouteCount, 5))
            'End for (I) here
        Next I
        'The RoutescomboBox text first value will display (0) at load of this form.
        If m_RoutesComboBox.Items.Count > 0 Then m_RoutesComboBox.SelectedIndex = 0
        'If the function "f_IsStringEmpty" is empty then the command button "m_CmdDone" is disabled until something is selected in the textbox in the CommandComboBox.
        If f_IsStringEmpty(m_RoutesComboBox.Text) Then
            'disables the menu item button "m_CmdDone".
            m_CmdDone.Enabled = False
        Else
            'sets focus to "RoutesComboBox" if it is not empty.
            m_RoutesComboBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter is marked handled so the combo does not process it itself, and a Tab is sent in its
    ''' place to move focus on, normally to Done, which has the next TabIndex.
    ''' </summary>
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles m_RoutesComboBox.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then

            e.Handled = True

            SendTabKey("{TAB}")

        End If

    End Sub
    ''' <summary>
    ''' Done can only be clicked when Base_Load found at least one route, because an empty combo
    ''' disables it at load.
    ''' </summary>
    Private Sub m_CmdDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdDone.Click
        'execute procedure "p_SelectionMade.
        'when the is m_CmdDone clicked in the form in the statusbar it brings the user to the routes location specified in the commandcombo or statusbar.
        'NOTE: This button is not needed on this the statusbar or commandcombo. This is just a reminder and description of what goes on here.
        p_SelectionMade()

    End Sub
    ''' <summary>
    ''' The form always closes here, whether or not a route was chosen.
    ''' </summary>
    Private Sub p_SelectionMade()
        ' An empty selection passes nothing back, so the caller's value is left unchanged.
        If Not f_IsStringEmpty(m_RoutesComboBox.Text) Then

            ' The chosen five-character code goes out with the first argument fixed at 5.
            p_PassValuesC(5, m_RoutesComboBox.Text)

        End If

        Me.Close()

    End Sub
End Class
