' Stand-in for the program's text table: by the owner's rule no decoder is written, so each
' call hands its text back as given.
Namespace ___codefort
    Public NotInheritable Class StringTable
        Public Shared Function Decode(ByVal text As String) As String
            Return text
        End Function
    End Class
End Namespace
