''' <summary>
''' Times filling a preallocated array, an ArrayList and a List(Of Integer) with five million
''' integers, using one Stopwatch reset between runs, and appends each time in seconds to the output
''' box.
''' </summary>
Public Class Form1

    Private Sub TestPerfButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestPerfButton.Click
        Dim sw As New Stopwatch()

        OutputTextBox.Text = "Performance" & vbCrLf & vbCrLf

        ' Test array
        sw.Start()
        Dim ArrayTest(5000000) As Integer

        For i As Integer = 0 To 4999999
            ArrayTest(i) = i
        Next
        sw.Stop()

        OutputTextBox.Text &= "Array time: " & sw.Elapsed.TotalSeconds & vbCrLf
        ArrayTest = Nothing
        ' Dropping the reference and collecting now keeps this test's memory from being reclaimed
        ' during the next timing.
        GC.Collect()

        ' Test ArrayList
        sw.Reset()
        sw.Start()
        Dim ArrayListTest As New ArrayList

        For i As Integer = 0 To 4999999
            ' Each Add boxes the Integer into an Object.
            ArrayListTest.Add(i)
        Next
        sw.Stop()


        OutputTextBox.Text &= "ArrayList time: " & sw.Elapsed.TotalSeconds & vbCrLf
        ArrayListTest = Nothing
        GC.Collect()

        ' Test List
        sw.Reset()
        sw.Start()
        Dim ListTest As New List(Of Integer)

        For i As Integer = 0 To 4999999
            ListTest.Add(i)
        Next
        sw.Stop()


        OutputTextBox.Text &= "List time: " & sw.Elapsed.TotalSeconds & vbCrLf
        ListTest = Nothing
        GC.Collect()

    End Sub

End Class
