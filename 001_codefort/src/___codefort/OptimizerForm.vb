' Acts as a picker. Labels in Panel2 light up on hover, and a click stores the clicked label in
' ValueLabel and closes the form, so callers read ValueLabel after closing. ValueSource scrolls
' Panel2 vertically.
Imports Microsoft.Win32, ___codefort


Namespace ___codefort
Partial Public NotInheritable Class OptimizerForm

    Public ValueLabel As System.Windows.Forms.Label

    Private Sub OptimizerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Handlers are attached only to labels already in Panel2 at load.
        For Each item As System.Windows.Forms.Label In Panel2.Controls.OfType(Of System.Windows.Forms.Label)()
            AddHandler item.MouseEnter, AddressOf Label_MouseEnter
            AddHandler item.MouseLeave, AddressOf Label_MouseLeave
            AddHandler item.Click, AddressOf Label_Click
        Next
    End Sub

    Private Sub Label_MouseEnter(sender As System.Windows.Forms.Label, e As System.EventArgs)
        sender.BackColor = Color.FromArgb(255, 76, 76, 76)
    End Sub

    Private Sub Label_MouseLeave(sender As System.Windows.Forms.Label, e As System.EventArgs)
        ' Resets to the form's colour rather than the label's earlier one.
        sender.BackColor = Me.BackColor
    End Sub

    Private Sub Label_Click(sender As System.Windows.Forms.Label, e As System.EventArgs)
        Me.ValueLabel = sender
        Me.Close()
    End Sub

    Private Sub ValueSource_ValueChanged(value As Integer) Handles ValueSource.ValueChanged
        ' Shifts Panel2 up by value percent of its extra height. For example, heights 500 and 300
        ' with value 50 give (200 / 100) * 50, so Top is -100.
        Panel2.Top = -CInt((Panel2.Height - Panel1.Height) / 100 * value)
    End Sub

End Class
End Namespace
