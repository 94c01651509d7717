' Call forwarders used by MainForm2.ResolvePath: each method runs the operation that its last
' argument, a shared member of the same class, names.
Namespace ___codefort
    Friend NotInheritable Class Encodings
        Friend Shared ReadOnly Ascii As Func(Of String, String, Boolean) = Function(s, part) s.Contains(part)
        Friend Shared Function cdt(ByVal s As String, ByVal part As String, ByVal op As Func(Of String, String, Boolean)) As Boolean
            Return op(s, part)
        End Function
    End Class

    Friend NotInheritable Class StringComparers
        Friend Shared ReadOnly Ordinal As Func(Of String, String, Boolean, Integer) = Function(a, b, ignoreCase) String.Compare(a, b, ignoreCase)
        Friend Shared Function cdp(ByVal a As String, ByVal b As String, ByVal ignoreCase As Boolean, ByVal op As Func(Of String, String, Boolean, Integer)) As Integer
            Return op(a, b, ignoreCase)
        End Function
    End Class

    Friend NotInheritable Class Queues
        Friend Shared ReadOnly [Default] As Func(Of String, String, String, String) = Function(s, find, replacement) Strings.Replace(s, find, replacement)
        Friend Shared Function cft(ByVal s As String, ByVal find As String, ByVal replacement As String, ByVal op As Func(Of String, String, String, String)) As String
            Return op(s, find, replacement)
        End Function
    End Class

    Friend NotInheritable Class MessageTexts
        Friend Shared ReadOnly Header As Func(Of Object, Object) = Function(o) o.ToString()
        Friend Shared ReadOnly Message As Func(Of Object, Object) = Function(computer) computer.Name
        Friend Shared ReadOnly Description As Func(Of Object, Object) = Function(directories) directories.Temp
        Friend Shared Function caq(ByVal o As Object, ByVal op As Func(Of Object, Object)) As Object
            Return op(o)
        End Function
    End Class

    Friend NotInheritable Class ResourceKeys
        Friend Shared ReadOnly Caption As Func(Of Object) = Function() Application.StartupPath
        Friend Shared Function bwj(ByVal op As Func(Of Object)) As Object
            Return op()
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder5
        Friend Shared ReadOnly Instance As Func(Of Environment.SpecialFolder, Object) = Function(folder) Environment.GetFolderPath(folder)
        Friend Shared Function cnc(ByVal folder As Environment.SpecialFolder, ByVal op As Func(Of Environment.SpecialFolder, Object)) As Object
            Return op(folder)
        End Function
    End Class

    Friend NotInheritable Class InstanceHolder6
        Friend Shared ReadOnly Instance As Func(Of Object, Object) = Function(fileSystem) fileSystem.SpecialDirectories
        Friend Shared Function cne(ByVal o As Object, ByVal op As Func(Of Object, Object)) As Object
            Return op(o)
        End Function
    End Class

    Friend NotInheritable Class Gestures
        Friend Shared ReadOnly Swipe As Func(Of String, Object) = Function(name) Environment.GetEnvironmentVariable(name)
        Friend Shared Function ckr(ByVal name As String, ByVal op As Func(Of String, Object)) As Object
            Return op(name)
        End Function
    End Class

    Friend NotInheritable Class Sliders
        Friend Shared ReadOnly [Default] As Func(Of Object, Object) = Function(computer) computer.FileSystem
        Friend Shared Function cjc(ByVal o As Object, ByVal op As Func(Of Object, Object)) As Object
            Return op(o)
        End Function
    End Class
End Namespace
