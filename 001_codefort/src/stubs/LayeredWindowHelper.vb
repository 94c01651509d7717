' Stand-in for the layered-window drawing, which needs user32 and is not to be had here: the
' bitmap becomes the form's background, shown at alpha/255 opacity.
Namespace ___codefort
    Public NotInheritable Class LayeredWindowHelper
        Public Sub ua_draw(ByVal bitmap As Bitmap, ByVal alpha As Integer, ByVal form As Form)
            form.BackgroundImage = bitmap
            form.Opacity = alpha / 255
        End Sub
    End Class
End Namespace
