Namespace ___codefort
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptimizerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ValueSource As ___codefort.CustomScrollBar

    Friend WithEvents Panel1 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel2 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel3 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel4 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel5 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel6 As ___codefort.DoubleBufferedPanel
End Class
End Namespace
