Imports ___codefort
Namespace Latency_Optimizer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class splash
    Inherits System.Windows.Forms.Form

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
End Class
End Namespace
