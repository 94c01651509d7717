Namespace ___codefort
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TitleLabel As DoubleBufferedLabel
    Friend WithEvents ExitButton As DoubleBufferedPanel
    Friend WithEvents MainLabel As DoubleBufferedLabel
    Friend WithEvents DbLabel1 As DoubleBufferedLabel
    Friend WithEvents DbLabel2 As DoubleBufferedLabel

End Class
End Namespace
