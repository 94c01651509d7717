Namespace ___codefort
Public NotInheritable Class Renderer
    Inherits Panel

    Public Sub New()
        ' Same styles as DoubleBufferedPanel: the splash's surface redraws without flicker.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    ' Repaints the surface and the labels on it at once.
    Public Sub Redraw()
        Me.Refresh()
    End Sub
End Class
End Namespace
