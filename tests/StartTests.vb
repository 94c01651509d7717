Imports Latency_Optimizer
Imports ___codefort

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests of the program's start through Main.RunApplication. The assembly attribute runs tests one
''' at a time, since they share open forms and AppConstants' shared flags.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SplashShowsVersionThenHandsOverToMainWindow()
        Dim heading As String = Nothing, version As String = Nothing
        ' While the splash shows, each tick records its texts; the run counts as handed over only
        ' once the splash is gone and the main window is visible.
        Dim handedOver As Boolean = RunProgram({}, Function(forms)
                                                       Dim s As splash = forms.OfType(Of splash).FirstOrDefault()
                                                       If s IsNot Nothing Then heading = s.HeadingLabel.Text : version = s.VersionLabel.Text
                                                       Return s Is Nothing AndAlso forms.OfType(Of ProcessRecord).Single().Visible
                                                   End Function)
        Assert.True(handedOver)
        Dim v() As String = GetType(Main).Assembly.GetName().Version.ToString().Split(".")
        Assert.Equal(v(0) & StringTable.Decode(ChrW(17)) & v(1), heading)
        Assert.Equal(v(2) & v(3), version)
    End Sub

    <Fact>
    Public Sub OnlyAListedArgumentTurnsOnCacheAndSound()
        AppConstants.UseCache = False
        AppConstants.IsSilent = True
        ' A single argument must leave both flags as set above, while the two-argument list must
        ' turn UseCache on and IsSilent off.
        RunProgram({"x"}, Function(forms) True)
        Assert.False(AppConstants.UseCache)
        Assert.True(AppConstants.IsSilent)
        RunProgram({"x", ""}, Function(forms) True)
        Assert.True(AppConstants.UseCache)
        Assert.False(AppConstants.IsSilent)
    End Sub

    <Fact>
    Public Sub AFailingStartIsReportedToTheUser()
        ' RunApplication(Nothing) must fail in a message box rather than throw, and the box's text
        ' must end with a line break and the error number.
        Dim said As String = AnswerMessageBox("OK", Sub() Main.RunApplication(Nothing))
        ' 91 is the error number Visual Basic gives a NullReferenceException.
        Assert.EndsWith(vbCrLf & "91", said)
    End Sub
End Class
