' Starts the program by refusing to run a second instance, reading the command-line arguments into
' AppConstants and then running the ProcessRecord form as the main window. If the instance check
' throws, the error is swallowed and start-up goes on. Any error after that is passed to
' AppConstants.ShowError.
Imports System.Windows.Forms
#Region "   Imports  "
Imports Microsoft.VisualBasic
Imports sob = System.Object
Imports sst = System.String
Imports sbo = System.Boolean
Imports sdt = System.Double

Imports soi = System.Int16
Imports suo = System.UInt16
Imports spo = System.IntPtr
Imports slo = System.Int64
Imports sulo = System.UInt64
Imports sin = System.Int32
Imports suin = System.UInt32

Imports scg = System.Globalization
Imports svc = System.Convert
Imports ssg = System.Environment
Imports sio = System.IO
Imports sdg = System.Diagnostics
Imports sre = System.Reflection
Imports sru = System.Runtime
Imports srb = System.Runtime.InteropServices
Imports sdd = System.Windows.Forms
Imports sdw = System.Drawing
Imports sdp = System.Drawing.Point
#End Region
Imports ___codefort

Namespace Latency_Optimizer
Public NotInheritable Class Main
#Region "   Program Access and Initilisation "
#Region "    Constructors        "

#Region "Start - Main"
    <System.STAThread()> _
    Public Shared Sub Main(ByVal args As String())
        RunApplication(args)
    End Sub

    <System.STAThread()> _
    Public Shared Sub RunApplication(ByVal args As String())
        Dim count As Int32 = 0
        Try
            Dim i As Int32
            ' Only processes sharing this executable's file name (without ".exe") are fetched, and
            ' each is then compared against a decoded name, so count includes this process itself.
            Dim processes As sdg.Process() = sdg.Process.GetProcessesByName(ExtractFileName(sdg.Process.GetCurrentProcess.MainModule.FileName, ".exe"))
            For i = 0 To UBound(processes)
                If processes(i).ProcessName = StringTable.Decode("s^KZQ\F" & ChrW(31) & "pOKVRVEZM") Then
                    count += 1
                End If
            Next
            ' A count above 1 means another matching instance is already running, so a message is
            ' shown and the method returns before any form is run.
            If count > 1 Then
                MsgBox(StringTable.Decode("~QPKWZM" & ChrW(31) & "VQLK^Q\Z" & ChrW(31) & "PY" & ChrW(31) & "s^KZQ\F" & ChrW(31) & "pOKVRVEZM" & ChrW(31) & "VL" & ChrW(31) & "^SMZ^[F" & ChrW(31) & "MJQQVQX" & ChrW(31) & "PQ" & ChrW(31) & "FPJM" & ChrW(31) & "LFLKZR" & ChrW(30)), MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        ' An exception in the instance check falls into the empty Catch above, so start-up
        ' continues as if no other instance existed.
        Try
            If args.Length > 0 Then
                Dim i As Integer = 0
                ' Every argument is checked and unknown ones are ignored. The decoded switches and
                ' an empty argument all set the same two values, so repeated matches change
                ' nothing further.
                Do Until i >= args.Length
                    Select Case args(i)
                        Case StringTable.Decode(ChrW(18) & "R"), StringTable.Decode(ChrW(18) & "WV[[ZQ"), ""
                            AppConstants.UseCache = True
                            AppConstants.IsSilent = False
                    End Select
                    i += 1
                Loop
                ' Application.Run blocks until the ProcessRecord form closes, and the same form is
                ' run whether or not arguments were given.
                Application.Run(My.Forms.ProcessRecord)
            Else
                Application.Run(My.Forms.ProcessRecord)
            End If

        Catch ex As Exception : Error_Message(Err)
        End Try

    End Sub

    ' The file name of a path, less the given extension.
    Private Shared Function ExtractFileName(ByVal path As String, ByVal ext As String) As String
        Dim name As String = sio.Path.GetFileName(path)
        ' The comparison ignores case, so "App.EXE" with ".exe" yields "App", and a name without
        ' the extension is returned unchanged.
        If name.EndsWith(ext, System.StringComparison.OrdinalIgnoreCase) Then name = name.Substring(0, name.Length - ext.Length)
        Return name
    End Function

    ' Reports an error caught in the start through the program's error report.
    Private Shared Sub Error_Message(ByVal e As ErrObject)
        ' Passes the Err object's number, source and description on, with 0 and False as the
        ' remaining arguments.
        AppConstants.ShowError(e.Number, e.Source, e.Description, 0, False)
    End Sub
#End Region
#End Region

#End Region
End Class
End Namespace
