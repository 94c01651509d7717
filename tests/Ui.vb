Imports System.Reflection
Imports Latency_Optimizer

' Test helpers: starting the program and answering its message boxes as a user would.
Friend Module Ui
    ' Runs the program's start and, once until holds for its open forms, closes them all;
    ' returns whether until held within ten seconds.
    Function RunProgram(ByVal args As String(), ByVal until As Func(Of Form(), Boolean)) As Boolean
        Dim held As Boolean, ticks As Integer
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ticks += 1
                               Dim forms As Form() = Application.OpenForms.Cast(Of Form).ToArray()
                               held = until(forms)
                               If held OrElse ticks > 200 Then
                                   t.Stop()
                                   For Each f As Form In forms
                                       f.Close()
                                   Next
                               End If
                           End Sub
        t.Start()
        Main.RunApplication(args)
        t.Dispose()
        Return held
    End Function

    ' Clicks the button labelled answer on the first message box that shows runs, and returns
    ' the box's text (Nothing when none showed).
    Function AnswerMessageBox(ByVal answer As String, ByVal shows As Action) As String
        Dim said As String = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       t.Stop()
                                       said = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                       f.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        shows()
        t.Dispose()
        Return said
    End Function
End Module
