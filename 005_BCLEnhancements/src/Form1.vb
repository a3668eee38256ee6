''' <summary>
''' A Windows Forms demo whose handlers each show one base class library feature on its own:
''' splitting comma-separated text, parsing dates, binding a growing student list, swapping pictures
''' from resources, timing random-number generation, and throwing an exception. The only shared
''' state is studentList. Form1_Load hands it to StudentBindingSource, so later additions reach the
''' bound controls.
''' </summary>
Public Class Form1
    Dim studentList As New List(Of Student)

    Private Sub SplitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitButton.Click
        ' Create a String array.
        Dim teams() As String = ToSplitTextBox.Text.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
        Dim team As String
        ' Output raw strings in listbox.
        For Each team In teams
            ' Items pile up across clicks because the list box is never cleared. With
            ' RemoveEmptyEntries, input "a,,b," adds only "a" and "b", and any spaces around names
            ' are kept.
            SplitResultsListBox.Items.Add(team)
        Next
    End Sub

    Private Sub TryParseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TryParseButton.Click

        ' If the textbox is no empty attempt to parse its contents
        If Not String.IsNullOrEmpty(DateTextBox.Text) Then
            Dim result As DateTime
            Dim didItParse As Boolean
            ' On failure TryParse leaves result at its default value, so only the Boolean decides
            ' which message is shown.
            didItParse = DateTime.TryParse(DateTextBox.Text, result)
            If didItParse Then
                MessageBox.Show("The parsed date is " & result.ToString & ".")
            Else
                MessageBox.Show("The parse failed.")
            End If
        Else
            MessageBox.Show("Textbox is empty.")
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Bind student list to the binding source
        StudentBindingSource.DataSource = studentList

    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' IIf picks 0 when the age text is not numeric, so "abc" gives Age 0, while "21" is
        ' converted on assignment.
        Dim st As New Student

        ' Populate our student object with the current values form the text boxes
        st.Age = IIf(IsNumeric(AgeTextBox.Text), AgeTextBox.Text, 0)
        st.Name = NameTextBox.Text

        ' Add our object to the list
        studentList.Add(st)

        ' Make sure binding control know of the change
        StudentBindingSource.ResetBindings(False)
    End Sub

    Private Sub SunsetRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SunsetRadioButton.CheckedChanged
        MainPictureBox.Image = My.Resources.Sunset
    End Sub

    Private Sub BlueHillsRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlueHillsRadioButton.CheckedChanged
        MainPictureBox.Image = My.Resources.Blue_hills
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        Dim rnd As New Random()
        Dim sw As Stopwatch
        sw = Stopwatch.StartNew()

        ' The count comes from the text box each click. A value of 0 or less skips the loop.
        For i As Integer = 1 To CInt(IterationsTextBox.Text)
            rnd.Next()
        Next

        sw.Stop()
        ' Shows seconds to three decimals, so 0.12345 s appears as 0.123.
        ElapsedTimeLabel.Text = FormatNumber(sw.Elapsed.TotalSeconds, 3)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' No handler here catches this, so it leaves the click event unhandled.
        Throw New ApplicationException("Something bad")
    End Sub
End Class
