Namespace ___codefort
Public NotInheritable Class CustomScrollBar
    Inherits VScrollBar

    ' Raised with the position in percent, 0 to 100.
    Public Shadows Event ValueChanged(ByVal value As Integer)

    Public Sub New()
        ' A bar's Value stops at Maximum - LargeChange + 1, so this lets it reach 100.
        Me.LargeChange = 10
        Me.Maximum = 100 + Me.LargeChange - 1
    End Sub

    Protected Overrides Sub OnValueChanged(ByVal e As System.EventArgs)
        MyBase.OnValueChanged(e)
        RaiseEvent ValueChanged(Me.Value)
    End Sub
End Class
End Namespace
