' Shows a borderless layered window whose look is a bitmap snapshot, with a companion msgwinback
' window on top that collects the user's input. Form_Load makes a blank bitmap the size of the
' form and a copy of it. Form_Shown then paints the visible child controls onto that copy, pushes
' it to the layered window, and shows the companion window owned by this form. Form_FormClosing
' copies the companion's texts and result code into the public fields before closing it, so
' callers read those fields after the form closes.
Imports System.Windows.Forms
Imports System.Management
Imports System.Drawing
Imports System.Security
Imports System.Security.Permissions

Namespace ___codefort
Partial Public NotInheritable Class MainForm3
    Private l_generalback As LayeredWindowHelper
    Private l_generalbackbmp, l_blurbackbmp As Drawing.Bitmap
    Private g_msgbox As Latency_Optimizer.msgwinback
    Public ResultCode As Integer
    Public Caption As String
    Public Subtitle As String
    Public FooterText As String
    Public VersionText As String
    Public NotesText As String
    Public StatusText As String
    Public LogText As String
    Public HeaderText As String
    Public IsLocked As Boolean
    Public LinkText As String
    Public ShowBorder As Boolean
    Public Logo As System.Drawing.Bitmap
    Public IsCompact As Boolean
    Public IsExpanded As Boolean
    Public IsHidden As Boolean
    Private l_clickoffset As Point
    Private l_mdown As Boolean
    Private l_startingpoint As Point
    Public IsDirty As Boolean
    Public IsReady As Boolean
#Region "Form Init"
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim perm As New SecurityPermission(PermissionState.Unrestricted)
            perm.Demand()
            '   WS_EX_LAYERED
            Dim cp As CreateParams = MyBase.CreateParams
            ' The value is assigned rather than combined with the base ExStyle, so any other
            ' extended styles from MyBase are cleared.
            cp.ExStyle = 524288
            Return cp
        End Get
    End Property
#End Region
#Region "My Form Functions"
    ''' <summary>
    ''' Needs the bitmaps and helper created in Form_Load. Each call disposes the old blur bitmap
    ''' and starts from a fresh copy of the blank back, so earlier drawing never builds up. Controls
    ''' are painted at their Bounds in Controls order.
    ''' </summary>
    Sub PrepareSnapshot()
        Try
            SuspendLayout()
            Me.BackgroundImage = l_generalbackbmp
            l_blurbackbmp.Dispose()
            l_blurbackbmp = New Drawing.Bitmap(l_generalbackbmp)
            For Each ctrl As Control In Me.Controls
                Application.DoEvents()
                If ctrl.Visible Then
                    ctrl.DrawToBitmap(l_blurbackbmp, ctrl.Bounds)
                End If
            Next
            Me.Region = New Drawing.Region()
            l_generalback.Draw(l_blurbackbmp, 255, Me)
            ResumeLayout()
            Application.DoEvents()
            Exit Sub
        Catch ex As Exception
            AppConstants.ShowError(10046, StringTable.Decode(""), StringTable.Decode("{M^HVQX" & ChrW(31) & "Y^VSJMZ"), 0, False)
        End Try
    End Sub
#End Region
#Region "Form Events"
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PrepareSnapshot draws the controls onto a copy of a blank back the form's size.
        l_generalback = New LayeredWindowHelper
        l_generalbackbmp = New Drawing.Bitmap(Me.Width, Me.Height)
        ' A copy, so the blank back itself is never painted on.
        l_blurbackbmp = New Drawing.Bitmap(l_generalbackbmp)
        g_msgbox = New Latency_Optimizer.msgwinback
    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The snapshot is drawn before the companion window is shown.
        PrepareSnapshot()
        g_msgbox.Show(Me)
    End Sub
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles MyBase.FormClosing
        ' The texts are read before g_msgbox.Close, and each is trimmed. IsDirty selects the
        ' LogText source: LogBox when it is True, LogPanel's rtb_bits otherwise.
        NotesText = g_msgbox.NotesPanel.rtb_bits.Text.Trim()
        If IsDirty Then
            LogText = g_msgbox.LogBox.Text.Trim()
        Else
            LogText = g_msgbox.LogPanel.rtb_bits.Text.Trim()
        End If
        ResultCode = g_msgbox.ResultCode
        g_msgbox.Close()
    End Sub
    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles MyBase.MouseUp
        ' Only a left-button release clears l_mdown. Other buttons leave it unchanged.
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Left
                l_mdown = False
        End Select
    End Sub
#End Region
End Class
End Namespace
