Imports Latency_Optimizer
Imports ___codefort

''' <summary>
''' Tests of the OptimizerForm value list: choosing, hover colouring and scrolling.
''' </summary>
Public Class OptimizerFormTests
    ' A shown list holding labels as the main window fills it.
    Private Shared Function ShownList(ByVal count As Integer) As OptimizerForm
        Dim list As New OptimizerForm
        For i As Integer = 0 To count - 1
            ' Only Top is set here, unlike ValuesButton_Click, but the 24-pixel spacing matches
            ' it.
            list.Panel2.Controls.Add(New Label With {.Text = "Value " & i, .Top = i * 24})
        Next
        list.Show()
        Return list
    End Function

    <Fact>
    Public Sub MainWindowShowsTheClickedValue()
        Using main As New ProcessRecord
            ' ValuesButton_Click opens the list with ShowDialog, which blocks, so the label is
            ' clicked from WhileRunning's timer inside that modal loop.
            WhileRunning(Sub() Raise(main.ValuesButton, "OnClick"),
                         Function(forms)
                             Dim list As OptimizerForm = forms.OfType(Of OptimizerForm).FirstOrDefault()
                             If list Is Nothing Then Return False
                             ' Controls(2) is the third label, which the main window numbers
                             ' "Value 3" since it counts from 1.
                             Raise(list.Panel2.Controls(2), "OnClick")
                             Return True
                         End Function)
            Assert.Equal("Value: Value 3", main.StatusLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HoverColoursALabelAndLeavingRestoresTheFormColour()
        Using list As OptimizerForm = ShownList(2)
            Dim item As Control = list.Panel2.Controls(1)
            Raise(item, "OnMouseEnter")
            ' Hover colour is ARGB 255,76,76,76; leaving resets it to the form's BackColor, and
            ' hovering alone chooses no value.
            Assert.Equal(Color.FromArgb(255, 76, 76, 76), item.BackColor)
            Raise(item, "OnMouseLeave")
            Assert.Equal(list.BackColor, item.BackColor)
            Assert.Null(list.ValueLabel)
        End Using
    End Sub

    <Fact>
    Public Sub ScrollBarMovesTheListByPercentOfItsOverflow()
        Using list As OptimizerForm = ShownList(20)
            ' Panel2 overflows Panel1 by 500 - 300 = 200 pixels, so 50 percent moves it up by 100.
            list.Panel1.Height = 300
            list.Panel2.Height = 500
            list.ValueSource.Value = 50
            Assert.Equal(-100, list.Panel2.Top)
            ' The highest Value a scroll bar reaches is Maximum - LargeChange + 1, which
            ' CustomScrollBar makes 100, so the list moves up the full 200.
            list.ValueSource.Value = list.ValueSource.Maximum - list.ValueSource.LargeChange + 1
            Assert.Equal(-200, list.Panel2.Top)
        End Using
    End Sub
End Class
