' Holds process-wide settings, text and state in Shared fields of a class that cannot be
' inherited, plus one helper that reports an error in a message box. None of the fields is
' ReadOnly or Const, so any code can reassign any of them at any time, and a reader sees whatever
' was last written. Fields without an initializer start as Nothing for strings and zero for
' numbers.
Namespace ___codefort
    Public NotInheritable Class AppConstants
        ''' <summary>
        ''' String fields declared without a value hold Nothing until assigned, so joining them with
        ''' &amp; gives an empty piece, while calling a method on them throws.
        ''' </summary>
        Public Shared AppKey As String
        Public Shared BuildNumber As Integer
        Public Shared LicenseText As String
        ''' <summary>
        ''' Starts True, so readers see True unless some code has cleared it.
        ''' </summary>
        Public Shared IsLicensed As Boolean = True
        Public Shared ServerUrl As String
        Public Shared UserName As String
        Public Shared UserToken As String
        Public Shared Password As String
        Public Shared Salt As String
        Public Shared HostName As String
        Public Shared FilePath As String
        Public Shared ConfigPath As String
        Public Shared ClientId As String
        Public Shared SecretKey As String
        Public Shared Version As String
        Public Shared Realm As String
        Public Shared Domain As String
        Public Shared Title As String
        Public Shared Description As String
        Public Shared Caption As String
        Public Shared Footer As String
        Public Shared Header1 As String
        Public Shared Header2 As String
        Public Shared Label1Text As String
        Public Shared Label2Text As String
        Public Shared RetryCount As Integer = 0
        ''' <summary>
        ''' Timeout is the only counter here that starts at 1; RetryCount, Port and Flags start at
        ''' 0.
        ''' </summary>
        Public Shared Timeout As Integer = 1
        ''' <summary>
        ''' A Microsoft.VisualBasic Collection, created once when the class initializes and shared
        ''' by every caller; its indexes start at 1, not 0.
        ''' </summary>
        Public Shared ItemList As New Collection
        Public Shared Prefix As String
        Public Shared Port As Integer = 0
        Public Shared Suffix As String
        Public Shared Separator As String
        Public Shared Flags As Integer = 0
        ''' <summary>
        ''' These four Long tick fields all start at zero.
        ''' </summary>
        Public Shared StartTicks As Long = 0
        Public Shared EndTicks As Long = 0
        Public Shared LastSeenTicks As Long = 0
        Public Shared ElapsedTicks As Long = 0
        Public Shared IsEnabled As Boolean = False
        Public Shared IsHidden As Boolean = False
        Public Shared MessageText As String
        Public Shared IsVerbose As Boolean = True
        Public Shared ShowWarnings As Boolean = True
        Public Shared UseCache As Boolean = False
        Public Shared AllowRetry As Boolean = False
        Public Shared IsOffline As Boolean = False
        Public Shared ErrorText As String
        Public Shared WarningText As String
        Public Shared IsStrict As Boolean = False
        Public Shared IsSilent As Boolean = True
        Public Shared NoticeText As String
        Public Shared Notice2Text As String
        Public Shared Banner As String
        Public Shared BannerSub As String
        Public Shared Tooltip1Text As String
        Public Shared Tooltip2Text As String
        Public Shared Caption2 As String
        Public Shared Caption3 As String
        Public Shared ExtraText1 As String
        Public Shared ExtraText2 As String
        Public Shared ExtraText3 As String
        Public Shared ExtraText4 As String
        Public Shared ExtraText5 As String
        Public Shared ExtraText6 As String
        Public Shared ExtraText7 As String
        Public Shared ExtraText8 As String
        Public Shared ExtraText9 As String
        Public Shared ExtraText10 As String
        Public Shared ExtraText11 As String
        Public Shared ExtraText12 As String
        Public Shared ExtraText13 As String
        Public Shared ExtraText14 As String
        Public Shared ExtraText15 As String
        Public Shared ExtraText16 As String
        Public Shared ExtraText17 As String

        ' The program's error report: shows the error's code, title and message to the user.
        Public Shared Sub ShowError(ByVal code As Integer, ByVal title As String, ByVal message As String, ByVal n As Integer, ByVal flag As Boolean)
            ' MsgBox is modal, so the caller waits until the user dismisses the box. The code is
            ' turned into text and placed on its own line below the message, and
            ' MsgBoxStyle.Critical adds the stop icon.
            MsgBox(message & vbCrLf & code, MsgBoxStyle.Critical, title)
        End Sub
    End Class
End Namespace
