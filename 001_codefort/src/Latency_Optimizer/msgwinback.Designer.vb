Namespace Latency_Optimizer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class msgwinback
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

    Friend WithEvents NotesPanel As RichTextPanel
    Friend WithEvents LogPanel As RichTextPanel
    Friend WithEvents LogBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.NotesPanel = New RichTextPanel()
        Me.LogPanel = New RichTextPanel()
        Me.LogBox = New System.Windows.Forms.TextBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'NotesPanel
        '
        Me.NotesPanel.Location = New System.Drawing.Point(12, 12)
        Me.NotesPanel.Size = New System.Drawing.Size(336, 80)
        '
        'LogPanel
        '
        Me.LogPanel.Location = New System.Drawing.Point(12, 100)
        Me.LogPanel.Size = New System.Drawing.Size(336, 60)
        '
        'LogBox
        '
        Me.LogBox.Location = New System.Drawing.Point(12, 168)
        Me.LogBox.Size = New System.Drawing.Size(336, 20)
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(192, 200)
        Me.OkButton.Size = New System.Drawing.Size(75, 26)
        Me.OkButton.Text = "OK"
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(273, 200)
        Me.CloseButton.Size = New System.Drawing.Size(75, 26)
        Me.CloseButton.Text = "Cancel"
        '
        'msgwinback
        '
        Me.ClientSize = New System.Drawing.Size(360, 238)
        Me.Controls.Add(Me.NotesPanel)
        Me.Controls.Add(Me.LogPanel)
        Me.Controls.Add(Me.LogBox)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
