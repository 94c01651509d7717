Namespace Latency_Optimizer
Partial Public NotInheritable Class ProcessRecord

    Private Sub ProcessRecord_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Out of sight until the splash has faded out: a Hide within Load is undone by the show
        ' that raised it, so it runs once that show is over.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Hide))
        My.Forms.splash.Show()
    End Sub

    Public Sub OnSplashShown()
        My.Forms.splash.BeginFadeOut()
    End Sub

    Public Sub OnSplashClosed()
        Me.Show()
    End Sub

    Private Sub ValuesButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ValuesButton.Click
        Using list As New ___codefort.OptimizerForm
            ' More values than the list's frame shows, so its scroll bar has work.
            For i As Integer = 0 To 19
                list.Panel2.Controls.Add(New Label With {.Text = "Value " & (i + 1), .Bounds = New Rectangle(0, i * 24, list.Panel2.Width, 24)})
            Next
            list.Panel2.Height = list.Panel2.Controls.Count * 24
            list.ShowDialog(Me)
            StatusLabel.Text = If(list.ValueLabel Is Nothing, "No value chosen", "Value: " & list.ValueLabel.Text)
        End Using
    End Sub

    Private Sub PopupButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopupButton.Click
        Dim popup As New ___codefort.MainForm4
        popup.TitleLabel.Text = "Notice"
        popup.MainLabel.Text = "Nothing needs your attention."
        popup.Show()
    End Sub

    Private Sub MessageButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageButton.Click
        ' Shown modeless: a modal back window would shut its message window out of the input.
        Dim back As New ___codefort.MainForm3
        AddHandler back.FormClosed, Sub() StatusLabel.Text = "Result " & back.ResultCode & ": " & back.NotesText
        back.Show()
    End Sub
End Class
End Namespace
