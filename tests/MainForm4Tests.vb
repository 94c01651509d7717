Imports Latency_Optimizer
Imports ___codefort

''' <summary>
''' Tests of the MainForm4 pop-up as ProcessRecord's PopupButton opens it.
''' </summary>
Public Class MainForm4Tests
    ' The pop-up as the main window's button opens it.
    Private Shared Function OpenPopup(ByVal main As ProcessRecord) As MainForm4
        Raise(main.PopupButton, "OnClick")
        ' PopupButton_Click shows the pop-up modeless, so it is already among OpenForms when the
        ' click returns.
        Return Application.OpenForms.OfType(Of MainForm4).Single()
    End Function

    <Fact>
    Public Sub MainWindowOpensThePopupLaidOutWithItsTexts()
        ' Using disposes in reverse order, so the pop-up goes before the main window.
        Using main As New ProcessRecord, popup As MainForm4 = OpenPopup(main)
            Assert.True(popup.Visible)
            Assert.Equal("Notice", popup.TitleLabel.Text)
            Dim back As Bitmap = popup.BackgroundImage
            ' The controls are drawn onto the blank background that Draw shows.
            Assert.Equal(popup.MainLabel.BackColor.ToArgb(), back.GetPixel(popup.MainLabel.Left + 1, popup.MainLabel.Top + 1).ToArgb())
            Assert.Equal(0, back.GetPixel(2, popup.Height - 2).A)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonHoverDrawsOverItLeavingRestoresClickCloses()
        Using main As New ProcessRecord, popup As MainForm4 = OpenPopup(main)
            ' A point 12 pixels in from ExitButton's top-left corner, which the hover drawing is
            ' expected to cover.
            Dim at As Point = popup.ExitButton.Location + New Size(12, 12)
            Dim cover As Integer = CType(popup.BackgroundImage, Bitmap).GetPixel(at.X, at.Y).ToArgb()
            Raise(popup.ExitButton, "OnMouseEnter")
            ' Hover paints that point RGB 128,128,128, and leaving must restore exactly the pixel
            ' read before.
            Assert.Equal(Color.FromArgb(128, 128, 128).ToArgb(), CType(popup.BackgroundImage, Bitmap).GetPixel(at.X, at.Y).ToArgb())
            Raise(popup.ExitButton, "OnMouseLeave")
            Assert.Equal(cover, CType(popup.BackgroundImage, Bitmap).GetPixel(at.X, at.Y).ToArgb())
            Raise(popup.ExitButton, "OnClick")
            Assert.True(popup.IsDisposed)
        End Using
    End Sub
End Class
