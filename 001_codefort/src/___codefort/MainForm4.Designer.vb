Namespace ___codefort
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm4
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TitleLabel As DoubleBufferedLabel
    Friend WithEvents ExitButton As DoubleBufferedPanel
    Friend WithEvents MainLabel As DoubleBufferedLabel
    Friend WithEvents DbLabel1 As DoubleBufferedLabel
    Friend WithEvents DbLabel2 As DoubleBufferedLabel

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TitleLabel = New DoubleBufferedLabel()
        Me.ExitButton = New DoubleBufferedPanel()
        Me.MainLabel = New DoubleBufferedLabel()
        Me.DbLabel1 = New DoubleBufferedLabel()
        Me.DbLabel2 = New DoubleBufferedLabel()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.Location = New System.Drawing.Point(12, 8)
        Me.TitleLabel.Size = New System.Drawing.Size(250, 20)
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.Location = New System.Drawing.Point(268, 6)
        Me.ExitButton.Size = New System.Drawing.Size(24, 24)
        Me.ToolTip.SetToolTip(Me.ExitButton, "Close")
        '
        'MainLabel
        '
        Me.MainLabel.Location = New System.Drawing.Point(12, 40)
        Me.MainLabel.Size = New System.Drawing.Size(276, 56)
        '
        'DbLabel1
        '
        Me.DbLabel1.ForeColor = System.Drawing.Color.Silver
        Me.DbLabel1.Location = New System.Drawing.Point(12, 104)
        Me.DbLabel1.Size = New System.Drawing.Size(136, 20)
        '
        'DbLabel2
        '
        Me.DbLabel2.ForeColor = System.Drawing.Color.Silver
        Me.DbLabel2.Location = New System.Drawing.Point(152, 104)
        Me.DbLabel2.Size = New System.Drawing.Size(136, 20)
        '
        'MainForm4
        '
        Me.BackColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.ClientSize = New System.Drawing.Size(300, 132)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.MainLabel)
        Me.Controls.Add(Me.DbLabel1)
        Me.Controls.Add(Me.DbLabel2)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
