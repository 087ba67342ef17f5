''' <summary>
''' Opens a screen as the main menu does (TopLevel, ShowDialog) and runs a test's steps on it once
''' it is shown, pumping its messages while the loader thread and the prompts do their work.
''' </summary>
Friend Module Screens

    ' Runs the steps on the shown screen, then closes it; a failure inside is thrown here.
    Public Sub Drive(Of T As {Form, New})(steps As Action(Of T))
        Dim failure As Exception = Nothing
        Using screen As New T
            AddHandler screen.Shown, Sub()
                                         Try
                                             steps(screen)
                                         Catch ex As Exception
                                             failure = ex
                                         End Try
                                         If Not screen.IsDisposed Then screen.Close()
                                     End Sub
            screen.TopLevel = True
            screen.ShowDialog()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Pumps messages until the condition holds; fails after a minute.
    Public Sub WaitUntil(condition As Func(Of Boolean))
        Dim waited = Diagnostics.Stopwatch.StartNew()
        Do Until condition()
            If waited.Elapsed.TotalSeconds > 60 Then Throw New TimeoutException("The screen did not finish in time.")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Raises a control's event the way a user's action does, through its protected On... method.
    Public Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ' Clicks and waits until the shared progress window is hidden again.
    Public Sub ClickAndWait(button As Object)
        button.PerformClick()
        WaitUntil(Function() Not v_WorkProGressBar.Visible)
    End Sub

End Module
