Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Answers the program's modal windows as a user would, so that a test drives a screen from its
''' start and never hangs. A test queues one answer per window it expects, in the order they will
''' appear (Answer, Input, OnForm), then calls Run with the action that opens the first window.
''' The action runs on one long-lived UI thread; while it runs, a WinForms Timer watches
''' Application.OpenForms and hands each newly shown top window (a message box, an input box, a
''' ShowDialog form, or a form of the type the next OnForm waits for) to the next queued answer.
''' Messages and Windows record what was shown, for the test to assert on.
''' An unexpected window, a failing answer, an unused answer or the time-out fails the test; on a
''' failure every open window is closed so that the action returns instead of hanging.
''' </summary>
Public NotInheritable Class Harness

    Private Shared vp_Work As BlockingCollection(Of Action)
    Private Shared vp_UiThread As Thread
    Private Shared ReadOnly vp_Answers As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private Shared ReadOnly vp_Seen As New List(Of Form)
    Private Shared ReadOnly vp_Closing As New List(Of Form)
    Private Shared vp_Deadline As Date
    Private Shared vp_Failure As String
    Private Shared vp_CloseAll As Boolean
    Private Shared vp_Leaving As Boolean
    Private Shared ReadOnly vp_Ignored As New List(Of Type)

    ''' <summary>Texts of the message boxes shown during the last Run, in order.</summary>
    Public Shared ReadOnly Messages As New List(Of String)
    ''' <summary>Titles of all windows shown during the last Run, in order.</summary>
    Public Shared ReadOnly Windows As New List(Of String)

    ''' <summary>The next window (a message box or any form) gets this button clicked, e.g. "Yes", "No", "OK".</summary>
    Public Shared Sub Answer(ByVal buttonText As String)
        Queue(Nothing, Sub(f) ClickButton(f, buttonText))
    End Sub

    ''' <summary>The next window is an InputBox: type the text and click OK.</summary>
    Public Shared Sub Input(ByVal text As String)
        Queue(Nothing, Sub(f)
                  f.Controls.OfType(Of TextBox)().First().Text = text
                  ClickButton(f, "OK")
              End Sub)
    End Sub

    ''' <summary>
    ''' The next window must be a T; the handler fills its controls and clicks its buttons. A click
    ''' that opens further modal windows returns once they are answered and closed, so the handler
    ''' can go on with the same form afterwards.
    ''' </summary>
    Public Shared Sub OnForm(Of T As Form)(ByVal handler As Action(Of T))
        Queue(GetType(T), Sub(f)
                  If Not TypeOf f Is T Then Throw New InvalidOperationException("Expected a " & GetType(T).Name & ", but '" & f.Text & "' (" & f.GetType().Name & ") was shown")
                  handler(CType(f, T))
              End Sub)
    End Sub

    ''' <summary>
    ''' Windows of type T are left alone during the next Run: for self-closing dialogs (GLUpdates,
    ''' MiscUpdates, OrderUpdates) that may close before the watch sees them.
    ''' </summary>
    Public Shared Sub Ignore(Of T As Form)()
        vp_Ignored.Add(GetType(T))
    End Sub

    ''' <summary>
    ''' Until the next Run ends, every window no answer is queued for is closed as a user leaving
    ''' it would: a message box by its Cancel, No or OK button, any other window (modal or not) by
    ''' its close box. Windows records each.
    ''' </summary>
    Public Shared Sub CloseEverything()
        vp_CloseAll = True
    End Sub

    ''' <summary>Clicks the button whose caption (without its '&amp;') is buttonText.</summary>
    Public Shared Sub ClickButton(ByVal f As Control, ByVal buttonText As String)
        Dim vl_Button As Button = FindButton(f, buttonText)
        If vl_Button Is Nothing Then Throw New InvalidOperationException("Window '" & f.Text & "' has no button '" & buttonText & "'")
        vl_Button.PerformClick()
    End Sub

    ''' <summary>Lets the UI run (timers, posted work) until done() is True; inside a handler only.</summary>
    Public Shared Sub WaitUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim vl_Until As Date = Date.Now.AddSeconds(seconds)
        While Not done()
            If Date.Now > vl_Until Then Throw New TimeoutException("Condition not met within " & seconds & " s")
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Runs the action on the UI thread with the queued answers, and fails the test on an
    ''' unexpected window, a failing answer, an answer left over, or the time-out.
    ''' </summary>
    Public Shared Sub Run(ByVal action As Action, Optional ByVal timeoutSeconds As Integer = 30)
        Dim vl_Error As Exception = Nothing
        Dim vl_Done As New ManualResetEventSlim(False)
        Messages.Clear()
        Windows.Clear()
        vp_Failure = Nothing
        ' The last test's forms are finalized now, while no window is being drawn: libgdiplus can
        ' corrupt its heap when the finalizer frees a font while the UI thread makes one.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        StartUiThread()
        vp_Work.Add(Sub()
                        Dim vl_Before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                        vp_Seen.Clear()
                        vp_Seen.AddRange(vl_Before)
                        vp_Closing.Clear()
                        vp_Deadline = Date.Now.AddSeconds(timeoutSeconds)
                        Dim vl_Timer As New System.Windows.Forms.Timer With {.Interval = 100}
                        AddHandler vl_Timer.Tick, AddressOf Watch
                        vl_Timer.Start()
                        Try
                            action()
                        Catch ex As Exception
                            vl_Error = ex
                        Finally
                            vp_CloseAll = False
                            ' Windows the action left showing (shown without ShowDialog) are closed for the next
                            ' test; hidden ones (the shared progress bar) are kept. The timer still runs, so a
                            ' screen's exit question is answered Yes as a user leaving it would.
                            vp_Leaving = True
                            For Each f As Form In Application.OpenForms.Cast(Of Form)().Except(vl_Before).ToArray()
                                If f Is DeclareSystemVar.v_WorkProGressBar Then
                                    f.Hide()
                                ElseIf f.Visible Then
                                    f.Close()
                                End If
                            Next
                            vp_Leaving = False
                            vl_Timer.Stop()
                            vl_Timer.Dispose()
                            vl_Done.Set()
                        End Try
                    End Sub)
        Dim vl_Back As Boolean = vl_Done.Wait(TimeSpan.FromSeconds(timeoutSeconds + 15))
        Dim vl_Left As Integer
        SyncLock vp_Answers
            vl_Left = vp_Answers.Count
            vp_Answers.Clear()
        End SyncLock
        vp_Ignored.Clear()
        If Not vl_Back Then
            vp_UiThread = Nothing   ' stuck: the next Run starts a fresh UI thread
            Fail("The UI thread did not come back after " & timeoutSeconds & " s; windows: " & String.Join(", ", Windows))
        End If
        If vp_Failure IsNot Nothing Then Fail(vp_Failure)
        If vl_Error IsNot Nothing Then ExceptionDispatchInfo.Capture(vl_Error).Throw()
        If vl_Left > 0 Then Fail(vl_Left & " queued answer(s) had no window to answer; windows: " & String.Join(", ", Windows))
    End Sub

    Private Shared Sub Queue(ByVal target As Type, ByVal handler As Action(Of Form))
        SyncLock vp_Answers
            vp_Answers.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(target, handler))
        End SyncLock
    End Sub

    Private Shared Sub Fail(ByVal text As String)
        Throw New Xunit.Sdk.XunitException(text)
    End Sub

    Private Shared Sub StartUiThread()
        If vp_UiThread IsNot Nothing AndAlso vp_UiThread.IsAlive Then Exit Sub
        Dim vl_Work As New BlockingCollection(Of Action)
        vp_Work = vl_Work
        vp_UiThread = New Thread(Sub()
                                     ' An exception that leaves an event handler fails the test, where Mono
                                     ' would otherwise end the application and close every window.
                                     AddHandler Application.ThreadException, Sub(s, e) If vp_Failure Is Nothing Then vp_Failure = "Unhandled: " & e.Exception.ToString()
                                     For Each w As Action In vl_Work.GetConsumingEnumerable()
                                         w()
                                     Next
                                 End Sub)
        vp_UiThread.IsBackground = True
        vp_UiThread.SetApartmentState(ApartmentState.STA)
        vp_UiThread.Start()
    End Sub

    ''' <summary>
    ''' Timer tick on the UI thread. Mono runs no tick while a tick is running, so answers are
    ''' posted with BeginInvoke and run after the tick returns; an exception here would leave
    ''' through the modal loop into the program's code, so none may escape.
    ''' </summary>
    Private Shared Sub Watch(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If vp_Failure Is Nothing AndAlso Date.Now > vp_Deadline Then
                vp_Failure = "Timed out; windows: " & String.Join(", ", Windows)
            End If
            Dim vl_Open As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
            If vp_Failure IsNot Nothing Then
                For Each f As Form In vl_Open.Reverse()
                    If Not vp_Closing.Contains(f) AndAlso f.IsHandleCreated AndAlso f IsNot DeclareSystemVar.v_WorkProGressBar Then
                        vp_Closing.Add(f)
                        f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                    End If
                Next
                Exit Sub
            End If
            ' Only the top window is answered: the last opened that is showing and is modal (a message
            ' box, an input box, a ShowDialog form) or of the type the next OnForm waits for. So a
            ' form whose Load shows a message box gets its answer after that box and its Load are
            ' done, and forms shown without ShowDialog (progress bars, the main menu) are left alone.
            Dim vl_Next As Type = Nothing
            SyncLock vp_Answers
                If vp_Answers.Count > 0 Then vl_Next = vp_Answers.Peek().Key
            End SyncLock
            Dim vl_Top As Form = vl_Open.LastOrDefault(Function(x) x.Visible AndAlso x.IsHandleCreated AndAlso (x.Modal OrElse (vl_Next IsNot Nothing AndAlso vl_Next.IsInstanceOfType(x)) OrElse (vp_CloseAll AndAlso x IsNot DeclareSystemVar.v_WorkProGressBar)))
            If vl_Top Is Nothing OrElse vp_Seen.Contains(vl_Top) Then Exit Sub
            ' An ignored dialog on top keeps the windows under it waiting (they are disabled meanwhile).
            If vp_Ignored.Contains(vl_Top.GetType()) Then Exit Sub
            ' A user leaves a screen only once its background load is done.
            If vp_CloseAll AndAlso vl_Next Is Nothing AndAlso MessageText(vl_Top) Is Nothing AndAlso DeclareSystemVar.v_cThreadRunning.Contains(True) Then Exit Sub
            vp_Seen.Add(vl_Top)
            Dim vl_Text As String = MessageText(vl_Top)
            Windows.Add(vl_Top.Text)
            If vl_Text IsNot Nothing Then Messages.Add(vl_Text)
            Dim vl_Answer As Action(Of Form) = Nothing
            SyncLock vp_Answers
                If vp_Answers.Count > 0 Then vl_Answer = vp_Answers.Dequeue().Value
            End SyncLock
            If vl_Answer Is Nothing AndAlso vp_CloseAll Then vl_Answer = AddressOf CloseWindow
            If vl_Answer Is Nothing AndAlso vp_Leaving Then vl_Answer = Sub(f) If FindButton(f, "Yes") Is Nothing Then CloseWindow(f) Else ClickButton(f, "Yes")
            If vl_Answer Is Nothing Then
                vp_Failure = "No answer queued for window '" & vl_Top.Text & "'" & If(vl_Text Is Nothing, "", ": " & vl_Text)
                Exit Sub
            End If
            vl_Top.BeginInvoke(New MethodInvoker(Sub()
                                                     Try
                                                         vl_Answer(vl_Top)
                                                     Catch ex As Exception
                                                         If vp_Failure Is Nothing Then vp_Failure = "Answering '" & vl_Top.Text & "' failed: " & ex.ToString()
                                                     End Try
                                                 End Sub))
        Catch ex As Exception
            If vp_Failure Is Nothing Then vp_Failure = "Harness: " & ex.ToString()
        End Try
    End Sub

    ''' <summary>The text of Mono's message box form (an internal class), Nothing for other forms.</summary>
    Private Shared Function MessageText(ByVal f As Form) As String
        If f.GetType().Name <> "MessageBoxForm" Then Return Nothing
        Dim vl_Field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If vl_Field Is Nothing Then Return f.Text
        Return CStr(vl_Field.GetValue(f))
    End Function

    Private Shared Sub CloseWindow(ByVal f As Form)
        If MessageText(f) Is Nothing Then
            f.Close()
            Exit Sub
        End If
        For Each vl_Caption As String In {"Cancel", "No", "OK"}
            Dim vl_Button As Button = FindButton(f, vl_Caption)
            If vl_Button IsNot Nothing Then
                vl_Button.PerformClick()
                Exit Sub
            End If
        Next
    End Sub

    Private Shared Function FindButton(ByVal parent As Control, ByVal buttonText As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso String.Equals(c.Text.Replace("&", ""), buttonText, StringComparison.OrdinalIgnoreCase) Then Return CType(c, Button)
            Dim vl_Inner As Button = FindButton(c, buttonText)
            If vl_Inner IsNot Nothing Then Return vl_Inner
        Next
        Return Nothing
    End Function
End Class
