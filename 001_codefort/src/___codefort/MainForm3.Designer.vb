Namespace ___codefort
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm3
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

    Friend WithEvents Title As ___codefort.DoubleBufferedLabel

    Private Sub InitializeComponent()
        Me.Title = New ___codefort.DoubleBufferedLabel()
        Me.SuspendLayout()
        '
        'Title
        '
        Me.Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Title.Location = New System.Drawing.Point(12, 6)
        Me.Title.Size = New System.Drawing.Size(376, 20)
        Me.Title.Text = "Message"
        '
        'MainForm3
        '
        Me.BackColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.Title)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
