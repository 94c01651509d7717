''' <summary>
''' Closing asks for confirmation: the handler cancels each close and shows a Yes/No prompt whose
''' texts come from StringTable.Decode, and on Yes sets the shared IsExitConfirmed flag and closes
''' again. Because the flag is shared, it stays set, so later closes of any MainForm skip the
''' prompt.
''' </summary>
Public NotInheritable Class MainForm
    Public Shared IsExitConfirmed As Boolean = False

    Private Sub Button1_Click(ByVal sender As System.Object, _
 ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, _
 ByVal e As System.Windows.Forms.FormClosingEventArgs) _
 Handles MyBase.FormClosing

        If IsExitConfirmed = True Then Exit Sub

        ' Cancelling before asking means a No answer leaves the form open.
        e.Cancel = True

        Dim answer As System.Windows.Forms.DialogResult

        answer = MessageBox.Show(StringTable.Decode("~MZ" & ChrW(31) & "FPJ" & ChrW(31) & "LWJMZ" & ChrW(31) & "FPJ" & ChrW(31) & "H^QK" & ChrW(31) & "KP" & ChrW(31) & "\^Q\ZS" & ChrW(31) & "[PHQSP^[" & ChrW(31) & "PY" & ChrW(31) & "QZH" & ChrW(31) & "s^KZQ\F" & ChrW(31) & "pOKVRVEZM" & ChrW(31) & "IZMLVPQ" & ChrW(0)), StringTable.Decode("|^Q\ZS"), _
 MessageBoxButtons.YesNo, _
 MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If answer = Windows.Forms.DialogResult.Yes Then
            ' Setting the flag before Me.Close() makes the re-entered handler return at the flag
            ' check instead of prompting again.
            IsExitConfirmed = True
            Me.Close()
        End If

    End Sub

End Class
