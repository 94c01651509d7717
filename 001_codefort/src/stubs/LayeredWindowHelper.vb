' Stand-in for the layered-window drawing, which needs user32 and is not to be had here: the
' bitmap's pixels are copied, as the layered window does, so the caller may dispose it; the copy
' becomes the form's background, shown at alpha/255 opacity.
Namespace ___codefort
    Public NotInheritable Class LayeredWindowHelper
        Private shown As Bitmap

        Public Sub Draw(ByVal bitmap As Bitmap, ByVal alpha As Integer, ByVal form As Form)
            Dim before As Bitmap = shown
            shown = New Bitmap(bitmap)
            form.BackgroundImage = shown
            If before IsNot Nothing Then before.Dispose()
            form.Opacity = alpha / 255
        End Sub
    End Class
End Namespace
