Imports Latency_Optimizer
Imports ___codefort

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub OnlyAListedArgumentTurnsOnCacheAndSound()
        AppConstants.UseCache = False
        AppConstants.IsSilent = True
        RunProgram({"x"}, Function(forms) True)
        Assert.False(AppConstants.UseCache)
        Assert.True(AppConstants.IsSilent)
        RunProgram({"x", ""}, Function(forms) True)
        Assert.True(AppConstants.UseCache)
        Assert.False(AppConstants.IsSilent)
    End Sub
End Class
