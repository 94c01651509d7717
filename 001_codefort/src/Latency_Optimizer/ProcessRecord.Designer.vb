Namespace Latency_Optimizer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcessRecord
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

    Friend WithEvents StatusLabel As ___codefort.DoubleBufferedLabel
    Friend WithEvents ValuesButton As System.Windows.Forms.Button
    Friend WithEvents PopupButton As System.Windows.Forms.Button
    Friend WithEvents MessageButton As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.StatusLabel = New ___codefort.DoubleBufferedLabel()
        Me.ValuesButton = New System.Windows.Forms.Button()
        Me.PopupButton = New System.Windows.Forms.Button()
        Me.MessageButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'StatusLabel
        '
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusLabel.Size = New System.Drawing.Size(384, 24)
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ValuesButton
        '
        Me.ValuesButton.Location = New System.Drawing.Point(12, 12)
        Me.ValuesButton.Size = New System.Drawing.Size(360, 28)
        Me.ValuesButton.Text = "Choose a value..."
        '
        'PopupButton
        '
        Me.PopupButton.Location = New System.Drawing.Point(12, 46)
        Me.PopupButton.Size = New System.Drawing.Size(360, 28)
        Me.PopupButton.Text = "Show the pop-up"
        '
        'MessageButton
        '
        Me.MessageButton.Location = New System.Drawing.Point(12, 80)
        Me.MessageButton.Size = New System.Drawing.Size(360, 28)
        Me.MessageButton.Text = "Write a message..."
        '
        'ProcessRecord
        '
        Me.ClientSize = New System.Drawing.Size(384, 161)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.ValuesButton)
        Me.Controls.Add(Me.PopupButton)
        Me.Controls.Add(Me.MessageButton)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
