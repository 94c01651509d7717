' Declares four sealed subclasses of Label, Panel, PictureBox and LinkLabel. Each one only
' switches on the same set of control styles in its constructor, so it paints through an
' off-screen buffer and redraws its whole surface on every resize.
Namespace ___codefort
Public NotInheritable Class DoubleBufferedLabel
    Inherits Label

    Public Sub New()
        ' UserPaint with AllPaintingInWmPaint paints everything in one WM_PAINT pass with no
        ' separate background erase, and together with DoubleBuffer this avoids flicker.
        ' SupportsTransparentBackColor allows a BackColor with alpha below 255.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub
End Class

Public NotInheritable Class DoubleBufferedPanel
    Inherits Panel

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub
End Class

Public NotInheritable Class DoubleBufferedPictureBox
    Inherits PictureBox

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub
End Class

Public NotInheritable Class DoubleBufferedLinkLabel
    Inherits LinkLabel

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub
End Class
End Namespace
