Namespace Latency_Optimizer
    ''' <summary>
    ''' The program's own details, as the splash shows them.
    ''' </summary>
    Friend NotInheritable Class G
        Friend NotInheritable Class info
            ' The assembly's version as "major.minor.build.revision".
            Friend Shared ReadOnly Property Version() As String
                Get
                    Return My.Application.Info.Version.ToString()
                End Get
            End Property
        End Class
    End Class
End Namespace
