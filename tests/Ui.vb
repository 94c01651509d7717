Imports System.Reflection
Imports Latency_Optimizer

' Test helpers: acting on the program's windows while it runs, as a user would.
Friend Module Ui
    ' Runs shows; while it runs, a timer hands the open forms to tick until tick returns True.
    ' After ten seconds it closes them all, so a window that never closes fails the test.
    Sub WhileRunning(ByVal shows As Action, ByVal tick As Func(Of Form(), Boolean))
        Dim ticks As Integer
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ticks += 1
                               Dim forms As Form() = Application.OpenForms.Cast(Of Form).ToArray()
                               If ticks > 200 Then
                                   t.Stop()
                                   For Each f As Form In forms
                                       f.Close()
                                   Next
                               ElseIf tick(forms) Then
                                   t.Stop()
                               End If
                           End Sub
        t.Start()
        shows()
        t.Dispose()
    End Sub

    ' Runs the program's start and, once until holds for its open forms, closes them all;
    ' returns whether until held.
    Function RunProgram(ByVal args As String(), ByVal until As Func(Of Form(), Boolean)) As Boolean
        Dim held As Boolean
        WhileRunning(Sub() Main.RunApplication(args),
                     Function(forms)
                         held = until(forms)
                         If held Then
                             For Each f As Form In forms
                                 f.Close()
                             Next
                         End If
                         Return held
                     End Function)
        Return held
    End Function

    ' Clicks the button labelled answer on the first message box that shows brings up, and
    ' returns the box's text (Nothing when none showed).
    Function AnswerMessageBox(ByVal answer As String, ByVal shows As Action) As String
        Dim said As String = Nothing
        WhileRunning(shows, Function(forms)
                                Dim box As Form = forms.FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                If box Is Nothing Then Return False
                                said = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                box.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
                                Return True
                            End Function)
        Return said
    End Function

    ' Lets the forms handle their messages until done holds, for at most five seconds.
    Function PumpUntil(ByVal done As Func(Of Boolean)) As Boolean
        Dim stopAt As Date = Date.Now.AddSeconds(5)
        Do Until done() OrElse Date.Now > stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return done()
    End Function

    ' Raises a control's event as the user's mouse would, through its On... method.
    Sub Raise(ByVal c As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Module
