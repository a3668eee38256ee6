''' <summary>
''' Writes 1 to 100 to a text file in the current directory through FileWriter, with Button1 holding
''' the writer in a Using block so Dispose runs at block end, and Button2 creating one without
''' Using.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using outWriter As New Util.System.IO.FileWriter(Environment.CurrentDirectory + "\button1.txt")
            For i As Integer = 1 To 100
                ' Multiples of 3 (3, 6 … 99) are skipped, so 67 of the 100 numbers are written.
                If i Mod 3 = 0 Then Continue For
                outWriter.WriteLine(i)
            Next
        End Using
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim outWriter As New Util.System.IO.FileWriter(Environment.CurrentDirectory + "\button2.txt")
        For i As Integer = 1 To 100
            If i Mod 3 = 0 Then Continue For
            outWriter.WriteLine(i)
        Next
    End Sub
End Class
