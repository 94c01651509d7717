Namespace ___codefort
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptimizerForm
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
    Friend WithEvents ValueSource As ___codefort.CustomScrollBar

    Friend WithEvents Panel1 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel2 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel3 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel4 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel5 As ___codefort.DoubleBufferedPanel
    Friend WithEvents Panel6 As ___codefort.DoubleBufferedPanel

    Private Sub InitializeComponent()
        Me.ValueSource = New ___codefort.CustomScrollBar()
        Me.Panel1 = New ___codefort.DoubleBufferedPanel()
        Me.Panel2 = New ___codefort.DoubleBufferedPanel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ValueSource
        '
        Me.ValueSource.Location = New System.Drawing.Point(220, 0)
        Me.ValueSource.Size = New System.Drawing.Size(20, 200)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(220, 200)
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Size = New System.Drawing.Size(220, 200)
        '
        'OptimizerForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(45, 45, 48)
        Me.ClientSize = New System.Drawing.Size(240, 200)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ValueSource)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
