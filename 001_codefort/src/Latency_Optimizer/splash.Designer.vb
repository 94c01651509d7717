Imports ___codefort
Namespace Latency_Optimizer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class splash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents FadeInTimer As System.Windows.Forms.Timer
    Friend WithEvents FadeOutTimer As System.Windows.Forms.Timer
    Friend WithEvents Renderer As ___codefort.Renderer
    Friend WithEvents HeadingLabel As DoubleBufferedLabel
    Friend WithEvents VersionLabel As DoubleBufferedLabel
    Public WithEvents CopyrightLabel As DoubleBufferedLabel
    Public WithEvents ProductLabel As DoubleBufferedLabel
    Public WithEvents LogoPicture As DoubleBufferedPictureBox
    Friend WithEvents BannerPicture As DoubleBufferedPictureBox
    Friend WithEvents BackgroundPicture As DoubleBufferedPictureBox
    Public WithEvents FooterLabel As DoubleBufferedLabel

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FadeInTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FadeOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Renderer = New ___codefort.Renderer()
        Me.HeadingLabel = New DoubleBufferedLabel()
        Me.VersionLabel = New DoubleBufferedLabel()
        Me.Renderer.SuspendLayout()
        Me.SuspendLayout()
        '
        'FadeInTimer
        '
        Me.FadeInTimer.Enabled = True
        Me.FadeInTimer.Interval = 30
        '
        'FadeOutTimer
        '
        Me.FadeOutTimer.Interval = 30
        '
        'Renderer
        '
        Me.Renderer.BackColor = System.Drawing.Color.FromArgb(32, 32, 32)
        Me.Renderer.Controls.Add(Me.HeadingLabel)
        Me.Renderer.Controls.Add(Me.VersionLabel)
        Me.Renderer.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'HeadingLabel
        '
        Me.HeadingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.HeadingLabel.ForeColor = System.Drawing.Color.White
        Me.HeadingLabel.Location = New System.Drawing.Point(24, 40)
        Me.HeadingLabel.Size = New System.Drawing.Size(352, 64)
        '
        'VersionLabel
        '
        Me.VersionLabel.ForeColor = System.Drawing.Color.Silver
        Me.VersionLabel.Location = New System.Drawing.Point(28, 112)
        Me.VersionLabel.Size = New System.Drawing.Size(348, 24)
        '
        'splash
        '
        Me.ClientSize = New System.Drawing.Size(400, 180)
        Me.Controls.Add(Me.Renderer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Opacity = 0.0R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Renderer.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
