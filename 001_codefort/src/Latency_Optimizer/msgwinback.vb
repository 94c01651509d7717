Namespace Latency_Optimizer
Partial Public NotInheritable Class msgwinback

    ' The result the user chose: the DialogResult of the button that closed the message.
    Public ResultCode As Integer

    Private Sub Answer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click, CloseButton.Click
        ResultCode = sender.DialogResult
        ' The back window reads the texts while it closes, then closes this window.
        Me.Owner.Close()
    End Sub
End Class

''' <summary>
''' A panel holding one rich text box, rtb_bits, that fills it.
''' </summary>
Public NotInheritable Class RichTextPanel
    Inherits Panel

    Public ReadOnly rtb_bits As New RichTextBox With {.Dock = DockStyle.Fill}

    Public Sub New()
        Me.Controls.Add(rtb_bits)
    End Sub
End Class
End Namespace
