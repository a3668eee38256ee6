''' <summary>
''' Clicks TestPerfButton once and checks the output: a Performance heading, a blank line, then
''' Array, ArrayList and List times, each above zero.
''' </summary>
Public Class GenericsPerformanceTests
    <Fact>
    Sub TestPerformanceListsTheThreeTimes()
        Using form = Shown(New GenericsPerformance.Form1())
            form.TestPerfButton.PerformClick()
            ' StringSplitOptions.None keeps the empty second line at index 1.
            Dim lines = form.OutputTextBox.Text.Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal("Performance", lines(0))
            Assert.Equal("", lines(1))
            Dim labels = {"Array time: ", "ArrayList time: ", "List time: "}
            For i = 0 To 2
                Assert.StartsWith(labels(i), lines(i + 2))
                Assert.True(Double.Parse(lines(i + 2).Substring(labels(i).Length)) > 0)
            Next
        End Using
    End Sub
End Class
