' Fades a splash form in and out and tells the ProcessRecord form when each fade ends. FadeInTimer
' raises opacity by 0.03 per tick until it reaches 0.9, and BeginFadeOut starts FadeOutTimer,
' which lowers it until it drops below 0.04 and then closes the form.
Imports ___codefort
Imports System.Windows.Forms
Namespace Latency_Optimizer
Partial Public NotInheritable Class splash
    Inherits Form

    Private Sub tmrFadeIn_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FadeInTimer.Tick
        If Me.Opacity >= 0.9 Then
            ' The timer is stopped before OnSplashShown is called so that the callback is not
            ' repeated on later ticks.
            FadeInTimer.Stop()
            My.Forms.ProcessRecord.OnSplashShown()
         Else
            Me.Opacity += 0.03
        End If
    End Sub
    Private Sub tmrFadeOut_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FadeOutTimer.Tick
        If Me.Opacity < 0.04 Then
            ' The ProcessRecord form is notified before Close so it learns of the end of the fade
            ' while this form still exists.
            FadeOutTimer.Stop()
            My.Forms.ProcessRecord.OnSplashClosed()
            Me.Close()
         Else
            Me.Opacity -= 0.03
        End If
    End Sub
    Public Sub BeginFadeOut()
        FadeOutTimer.Start()
    End Sub

    Private Sub splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while its styles and labels are set, and it is shown again only
        ' after Renderer.Redraw has run.
        Me.Hide()
        Try
            Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            Me.SetStyle(ControlStyles.ResizeRedraw, True)
            Me.SetStyle(ControlStyles.UserPaint, True)
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Me.UpdateStyles()
        Catch ex As Exception
        End Try
        Dim v() As String = My.Application.Info.Version.ToString().Split(".")
        HeadingLabel.Text = v(0) & StringTable.Decode(ChrW(17)) & v(1)
        VersionLabel.Text = v(2) & v(3)
        Renderer.Redraw()
        Me.Show()
    End Sub
End Class
End Namespace
