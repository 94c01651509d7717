Imports System.Management
Imports System.Security.Permissions
Imports System.Windows.Forms.Application
Imports System.Security.Cryptography
Imports System.Text

Namespace ___codefort
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

#Region "Functions"
    Private Function ResolvePath(ByVal path As String) As Object
        Try
            If path.Contains(StringTable.akm("")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm(""), Application.StartupPath)
            ElseIf path.Contains(StringTable.akm("|projkzm`q~rz")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm(""), My.Computer.Name)
            ElseIf path.Contains(StringTable.akm("")) Or String.Compare(path, StringTable.akm("zqivmpqrzqk`mz|zqk"), False) = 0 Then
                path = Replace(path, StringTable.akm(""), Environment.GetFolderPath(Environment.SpecialFolder.Recent))
            ElseIf path.Contains(StringTable.akm("zqivmpqrzqk`|pptvzl")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm(""), Environment.GetFolderPath(Environment.SpecialFolder.Cookies))
            ElseIf path.Contains(StringTable.akm("zqivmpqrzqk`wvlkpmf")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm(""), Environment.GetFolderPath(Environment.SpecialFolder.History))
            ElseIf path.Contains(StringTable.akm("zqivmpqrzqk`vqkzmqzk|~|wz")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm("zqivmpqrzqk`vqkzmqzk|~|wz"), Environment.GetFolderPath(Environment.SpecialFolder.InternetCache))
            ElseIf path.Contains(StringTable.akm("")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm(""), Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
            ElseIf path.Contains(StringTable.akm("")) Or String.Compare(path, StringTable.akm("zqivmpqrzqk`{zltkpo"), False) = 0 Then
                path = Replace(path, StringTable.akm(""), Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
            ElseIf path.Contains(StringTable.akm("")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm("zqivmpqrzqk`ompxm~ryvszl"), Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))
            ElseIf path.Contains(StringTable.akm("")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm(""), Environment.GetEnvironmentVariable(StringTable.akm("")).ToString())
            ElseIf path.Contains(StringTable.akm("")) Or String.Compare(path, StringTable.akm(""), False) = 0 Then
                path = Replace(path, StringTable.akm(""), My.Computer.FileSystem.SpecialDirectories.Temp)
            End If
            Return path
        Catch ex As Exception
            AppConstants.pz(10081, StringTable.akm(""), StringTable.akm("o^MLVQX" & ChrW(31) & "~ov" & ChrW(31) & "I^SJZL"), 6, False)
            Return path
        End Try
    End Function
#End Region

End Class
End Namespace
