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
End Class
End Namespace
