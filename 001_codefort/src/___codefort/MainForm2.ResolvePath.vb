Imports System.Management
Imports System.Security.Permissions
Imports System.Windows.Forms.Application
Imports System.Security.Cryptography
Imports System.Text

Namespace ___codefort
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

#Region "Functions"
    ''' <summary>
    ''' Swaps one placeholder token in path for a real folder or name and returns the result; every
    ''' return hands back path, a String, though the signature says Object.
    ''' </summary>
    Private Function ResolvePath(ByVal path As String) As Object
        Try
            ' The tests form one ElseIf chain, so only the first test that holds runs its Replace
            ' and at most one token is swapped per call. Or, unlike OrElse, evaluates both sides
            ' each time. String.Compare with False and Replace's default binary compare are both
            ' case-sensitive.
            If path.Contains(StringTable.Decode("")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                ' Application.StartupPath is the folder of the running executable.
                path = Replace(path, StringTable.Decode(""), Application.StartupPath)
            ElseIf path.Contains(StringTable.Decode("|projkzm`q~rz")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                ' My.Computer.Name puts in the machine's name, not a folder.
                path = Replace(path, StringTable.Decode(""), My.Computer.Name)
            ElseIf path.Contains(StringTable.Decode("")) Or String.Compare(path, StringTable.Decode("zqivmpqrzqk`mz|zqk"), False) = 0 Then
                path = Replace(path, StringTable.Decode(""), Environment.GetFolderPath(Environment.SpecialFolder.Recent))
            ElseIf path.Contains(StringTable.Decode("zqivmpqrzqk`|pptvzl")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                path = Replace(path, StringTable.Decode(""), Environment.GetFolderPath(Environment.SpecialFolder.Cookies))
            ElseIf path.Contains(StringTable.Decode("zqivmpqrzqk`wvlkpmf")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                path = Replace(path, StringTable.Decode(""), Environment.GetFolderPath(Environment.SpecialFolder.History))
            ElseIf path.Contains(StringTable.Decode("zqivmpqrzqk`vqkzmqzk|~|wz")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                path = Replace(path, StringTable.Decode("zqivmpqrzqk`vqkzmqzk|~|wz"), Environment.GetFolderPath(Environment.SpecialFolder.InternetCache))
            ElseIf path.Contains(StringTable.Decode("")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                path = Replace(path, StringTable.Decode(""), Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
            ElseIf path.Contains(StringTable.Decode("")) Or String.Compare(path, StringTable.Decode("zqivmpqrzqk`{zltkpo"), False) = 0 Then
                path = Replace(path, StringTable.Decode(""), Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
            ElseIf path.Contains(StringTable.Decode("")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                path = Replace(path, StringTable.Decode("zqivmpqrzqk`ompxm~ryvszl"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))
            ElseIf path.Contains(StringTable.Decode("")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                ' If the named environment variable is unset, GetEnvironmentVariable returns
                ' Nothing and ToString throws, which lands in the Catch with path unchanged.
                path = Replace(path, StringTable.Decode(""), Environment.GetEnvironmentVariable(StringTable.Decode("")).ToString())
            ElseIf path.Contains(StringTable.Decode("")) Or String.Compare(path, StringTable.Decode(""), False) = 0 Then
                ' My.Computer.FileSystem takes the Temp folder from the current user's
                ' environment.
                path = Replace(path, StringTable.Decode(""), My.Computer.FileSystem.SpecialDirectories.Temp)
            End If
            Return path
        Catch ex As Exception
            ' Any exception, such as a Nothing path failing at Contains, is reported with code
            ' 10081. The path then goes back as it stood before the failing step, so the caller
            ' gets a string or Nothing rather than an exception.
            AppConstants.ShowError(10081, StringTable.Decode(""), StringTable.Decode("o^MLVQX" & ChrW(31) & "~ov" & ChrW(31) & "I^SJZL"), 6, False)
            Return path
        End Try
    End Function
#End Region

End Class
End Namespace
