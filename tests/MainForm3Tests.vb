Imports Latency_Optimizer
Imports ___codefort

''' <summary>
''' Tests of the back window MainForm3 and the msgwinback message it opens, driven through the Ui
''' helpers that pump window messages.
''' </summary>
Public Class MainForm3Tests
    ' The message window, once a back window being shown has opened it.
    Private Shared Function OpenedMessage() As msgwinback
        ' Showing the back window opens the message later, so this pumps messages for up to five
        ' seconds before looking; Single then fails if more than one message window is open.
        Assert.True(PumpUntil(Function() Application.OpenForms.OfType(Of msgwinback).Any()))
        Return Application.OpenForms.OfType(Of msgwinback).Single()
    End Function

    ' Shows a back window and returns the message window it opens on top of itself.
    Private Shared Function ShowBack(ByVal back As MainForm3) As msgwinback
        back.Show()
        Dim box As msgwinback = OpenedMessage()
        ' The message must be owned by its back window, since msgwinback's Answer_Click closes
        ' Me.Owner.
        Assert.Same(back, box.Owner)
        Return box
    End Function

    <Fact>
    Public Sub MainWindowShowsTheResultAndNotesOfTheMessage()
        Using main As New ProcessRecord
            ' The main window's button shows a back window modeless, and its FormClosed handler
            ' writes the status line.
            Raise(main.MessageButton, "OnClick")
            Dim box As msgwinback = OpenedMessage()
            box.NotesPanel.rtb_bits.Text = " call back "
            ' OK's DialogResult is 1, which Answer_Click stores as ResultCode before closing the
            ' back window; the notes are expected back with their outer spaces trimmed.
            Raise(box.OkButton, "OnClick")
            Assert.Equal("Result 1: call back", main.StatusLabel.Text)
            Assert.False(Application.OpenForms.OfType(Of MainForm3).Any())
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTakesNotesLogAndResultThenClosesTheMessage()
        For Each dirty As Boolean In {False, True}
            ' Runs once with IsDirty False and once with True: when dirty, LogText must come from
            ' the typed LogBox, otherwise from LogPanel.
            Using back As New MainForm3 With {.IsDirty = dirty}
                Dim box As msgwinback = ShowBack(back)
                box.NotesPanel.rtb_bits.Text = " notes "
                box.LogPanel.rtb_bits.Text = " kept log "
                box.LogBox.Text = " typed log "
                ' Set directly, so the check below shows that the back window copies the message's
                ' result as it closes.
                box.ResultCode = 7
                back.Close()
                Assert.Equal("notes", back.NotesText)
                Assert.Equal(If(dirty, "typed log", "kept log"), back.LogText)
                Assert.Equal(7, back.ResultCode)
                Assert.True(box.IsDisposed)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SnapshotDrawsTheControlsOrReportsWhyNot()
        Using back As New MainForm3
            ShowBack(back)
            Dim shot As Bitmap = back.BackgroundImage
            ' Inside the title the snapshot is opaque, while the bottom-left corner is expected
            ' fully transparent.
            Assert.Equal(255, shot.GetPixel(back.Title.Left + 1, back.Title.Top + 1).A)
            Assert.Equal(0, shot.GetPixel(2, back.Height - 2).A)
            back.Close()
        End Using
        ' Before its load the back window has no bitmaps to draw on.
        Using unloaded As New MainForm3
            ' On an unloaded window PrepareSnapshot must put up a message box whose text holds
            ' 10046.
            Assert.Contains("10046", AnswerMessageBox("OK", Sub() unloaded.PrepareSnapshot()))
        End Using
    End Sub
End Class
