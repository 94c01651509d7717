Imports System.Reflection

Public Class DownloadWindowTests
    ' The download window's MainForm; App holds a MainForm too, so it is reached by name.
    Private Shared ReadOnly Download As Type = Assembly.Load("codefort").GetType("___codefort.MainForm")

    <Fact>
    Public Sub CancelAsksOnceNoKeepsTheWindowYesClosesItForGood()
        Download.GetField("IsExitConfirmed").SetValue(Nothing, False)
        Dim window As Form = Activator.CreateInstance(Download)
        window.Show()
        Dim cancel As Button = Download.GetProperty("Button1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(window)
        Assert.NotNull(AnswerMessageBox("No", Sub() cancel.PerformClick()))
        Assert.True(window.Visible)
        Assert.NotNull(AnswerMessageBox("Yes", Sub() cancel.PerformClick()))
        Assert.True(window.IsDisposed)
        Assert.True(Download.GetField("IsExitConfirmed").GetValue(Nothing))
        ' Confirmed once: no download window asks again.
        Dim another As Form = Activator.CreateInstance(Download)
        another.Show()
        Assert.Null(AnswerMessageBox("No", Sub() another.Close()))
        Assert.True(another.IsDisposed)
    End Sub
End Class
