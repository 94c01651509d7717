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
            If Encodings.cdt(path, StringTable.akm(""), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(ResourceKeys.bwj(ResourceKeys.Caption), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm("|projkzm`q~rz"), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(MessageTexts.caq(My.Computer, MessageTexts.Message), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm(""), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm("zqivmpqrzqk`mz|zqk"), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(InstanceHolder5.cnc(Environment.SpecialFolder.Recent, InstanceHolder5.Instance), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm("zqivmpqrzqk`|pptvzl"), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(InstanceHolder5.cnc(Environment.SpecialFolder.Cookies, InstanceHolder5.Instance), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm("zqivmpqrzqk`wvlkpmf"), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(InstanceHolder5.cnc(Environment.SpecialFolder.History, InstanceHolder5.Instance), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm("zqivmpqrzqk`vqkzmqzk|~|wz"), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm("zqivmpqrzqk`vqkzmqzk|~|wz"), MessageTexts.caq(InstanceHolder5.cnc(Environment.SpecialFolder.InternetCache, InstanceHolder5.Instance), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm(""), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(InstanceHolder5.cnc(Environment.SpecialFolder.ApplicationData, InstanceHolder5.Instance), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm(""), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm("zqivmpqrzqk`{zltkpo"), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(InstanceHolder5.cnc(Environment.SpecialFolder.Desktop, InstanceHolder5.Instance), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm(""), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm("zqivmpqrzqk`ompxm~ryvszl"), MessageTexts.caq(InstanceHolder5.cnc(Environment.SpecialFolder.ProgramFiles, InstanceHolder5.Instance), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm(""), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(Gestures.ckr(StringTable.akm(""), Gestures.Swipe), MessageTexts.Header), Queues.Default)
            ElseIf Encodings.cdt(path, StringTable.akm(""), Encodings.Ascii) Or StringComparers.cdp(path, StringTable.akm(""), False, StringComparers.Ordinal) = 0 Then
                path = Queues.cft(path, StringTable.akm(""), MessageTexts.caq(InstanceHolder6.cne(Sliders.cjc(My.Computer, Sliders.Default), InstanceHolder6.Instance), MessageTexts.Description), Queues.Default)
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
