' Shows the form as a layered window whose look is a bitmap rather than normal painting.
' CreateParams adds the layered extended style. On Load the form hides itself, sets paint styles,
' creates the helper and a blank form-sized bitmap, and calls BuildLayout, which draws the child
' controls onto a cached copy and passes it to layeredWindow.Draw before the form is shown. The
' exit button handlers reuse that cached bg_img_cover, so BuildLayout must run before them.
Imports System.Security.Permissions

Namespace ___codefort
Partial Public NotInheritable Class MainForm4

    Dim layeredWindow As LayeredWindowHelper
    Private bg_img, bg_img_cover As Bitmap
    Private isMouseDown As Boolean
    Private clickPoint As Point
    Private startact As Boolean
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Under code access security, a caller without full trust gets a SecurityException
            ' here.
            Dim perm As New SecurityPermission(PermissionState.Unrestricted)
            perm.Demand()
            Const WS_EX_LAYERED As Integer = 524288
            Dim cp As CreateParams = MyBase.CreateParams
            ' The flag is ORed in so the style bits set by the base class are kept.
            cp.ExStyle = cp.ExStyle Or WS_EX_LAYERED
            Return cp
        End Get
    End Property

    Public Sub BuildLayout()
        Me.SuspendLayout()
        Me.BackgroundImage = bg_img
        ' The old cover is disposed before it is replaced. It must already exist, which Load
        ' ensures, or this line throws.
        bg_img_cover.Dispose()
        bg_img_cover = New Bitmap(bg_img)
        For Each ctl As Control In Me.Controls
            Application.DoEvents()
            ctl.DrawToBitmap(bg_img_cover, ctl.Bounds)
        Next
        ' A Region built with no arguments is infinite, so it clips none of the window.
        Me.Region = New Region()
        layeredWindow.Draw(bg_img_cover, 255, Me)
        Me.ResumeLayout()
        Application.DoEvents()
        ' These labels are added only after the composite has been drawn and passed to Draw.
        Me.Controls.Add(MainLabel)
        Me.Controls.Add(TitleLabel)
        Me.Controls.Add(DbLabel1)
        Me.Controls.Add(DbLabel2)
    End Sub

    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub ExitButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ExitButton.MouseEnter
        ' Works on a clone so the cached cover stays unmarked; the hover image is drawn 24 by 24
        ' at the button's top-left corner.
        Dim cover As Bitmap = CType(bg_img_cover.Clone(), Bitmap)
        Dim g As Graphics = Graphics.FromImage(cover)
        g.DrawImage(My.Resources.closecmdover, ExitButton.Left, ExitButton.Top, 24, 24)
        g.Dispose()
        layeredWindow.Draw(cover, 255, Me)
        cover.Dispose()
        ' startact is False while the pointer is over the exit button and True after it leaves.
        startact = False
    End Sub

    Private Sub ExitButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ExitButton.MouseLeave
        ' Redrawing the untouched cached composite removes the hover image.
        layeredWindow.Draw(bg_img_cover, 255, Me)
        startact = True
    End Sub

    Private Sub MainForm4_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Me.Hide()
        ' Any exception from SetStyle or UpdateStyles is swallowed, and loading goes on with
        ' whichever styles were applied.
        Try
            Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
            Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            Me.SetStyle(ControlStyles.ResizeRedraw, True)
            Me.SetStyle(ControlStyles.UserPaint, True)
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Me.UpdateStyles()
        Catch ex As Exception
        End Try
        ' BuildLayout draws the controls onto a copy of a blank background the form's size.
        layeredWindow = New LayeredWindowHelper
        bg_img = New Bitmap(Me.Width, Me.Height)
        bg_img_cover = New Bitmap(bg_img)
        Me.BuildLayout()
        Me.Show()
    End Sub

    Private Sub TitleLabel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles TitleLabel.MouseUp
        ' Only a left-button release clears isMouseDown; other buttons leave it as it was.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            isMouseDown = False
        End If
    End Sub

End Class
End Namespace
