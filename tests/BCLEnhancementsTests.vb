''' <summary>
''' Tests BCLEnhancements.Form1 tab by tab. Each test shows a new form with Shown, selects the tab
''' under test and runs Application.DoEvents before clicking buttons with PerformClick. It then
''' checks the controls, the message box texts gathered by MessagesWhile, or the exception that the
''' click raises.
''' </summary>
Public Class BCLEnhancementsTests
    <Fact>
    Sub SplitDropsEmptyEntriesAndAppends()
        Using form = Shown(New BCLEnhancements.Form1())
            form.SplitButton.PerformClick()
            Assert.Equal({"Red", "Green", "Blue"}, form.SplitResultsListBox.Items.Cast(Of String)())
            ' The second click adds the three colours again instead of replacing them, so the
            ' count doubles from 3 to 6.
            form.SplitButton.PerformClick()
            Assert.Equal(6, form.SplitResultsListBox.Items.Count)
        End Using
    End Sub

    <Fact>
    Sub TryParseTellsDateFailureOrEmpty()
        Using form = Shown(New BCLEnhancements.Form1())
            ' Puts the text in the date box, clicks Try Parse and returns each message box text
            ' shown during the click.
            Dim parse = Function(text As String)
                            form.DateTextBox.Text = text
                            Return MessagesWhile(Sub() form.TryParseButton.PerformClick())
                        End Function
            ' The expected text uses Date.ToString, so it follows the current culture's date
            ' format.
            Assert.Equal({"The parsed date is " & New Date(2026, 12, 15).ToString & "."}, parse("2026-12-15"))
            Assert.Equal({"The parse failed."}, parse("no date"))
            Assert.Equal({"Textbox is empty."}, parse(""))
        End Using
    End Sub

    <Fact>
    Sub AddPutsStudentsInTheGridWithNonNumericAgeAsZero()
        Using form = Shown(New BCLEnhancements.Form1())
            form.TabControl1.SelectedTab = form.TabPage2
            Application.DoEvents()
            form.NameTextBox.Text = "Ada"
            form.AgeTextBox.Text = "36"
            form.AddButton.PerformClick()
            form.NameTextBox.Text = "Bob"
            form.AgeTextBox.Text = "old"
            form.AddButton.PerformClick()
            ' Each grid row becomes Name/Age; "old" is not a number, so Bob's age shows as 0.
            Dim rows = form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & "/" & r.Cells(1).Value)
            Assert.Equal({"Ada/36", "Bob/0"}, rows)
        End Using
    End Sub

    <Fact>
    Sub ResourcesSwitchBetweenTheTwoPictures()
        ' Compares pictures by their top-left pixel; the NotEqual check proves that pixel tells
        ' the two apart.
        Dim colour = Function(image As Drawing.Image) CType(image, Drawing.Bitmap).GetPixel(0, 0)
        Dim sunset = colour(BCLEnhancements.My.Resources.Sunset), blueHills = colour(BCLEnhancements.My.Resources.Blue_hills)
        Assert.NotEqual(sunset, blueHills)
        Using form = Shown(New BCLEnhancements.Form1())
            Assert.Equal(sunset, colour(form.MainPictureBox.Image))
            form.TabControl1.SelectedTab = form.TabPage3
            Application.DoEvents()
            form.BlueHillsRadioButton.PerformClick()
            Assert.Equal(blueHills, colour(form.MainPictureBox.Image))
            form.SunsetRadioButton.PerformClick()
            Assert.Equal(sunset, colour(form.MainPictureBox.Image))
        End Using
    End Sub

    <Fact>
    Sub StopWatchShowsSecondsOrRaisesOnNoNumber()
        Using form = Shown(New BCLEnhancements.Form1())
            form.TabControl1.SelectedTab = form.TabPage4
            Application.DoEvents()
            form.IterationsTextBox.Text = "100000"
            form.StartButton.PerformClick()
            ' The label must show seconds with exactly three decimals, e.g. 0.012.
            Assert.Matches("^\d+\.\d{3}$", form.ElapsedTimeLabel.Text)
            form.IterationsTextBox.Text = "many"
            ' Non-numeric iterations are not caught: the click itself raises InvalidCastException.
            Assert.Throws(Of InvalidCastException)(Sub() form.StartButton.PerformClick())
        End Using
    End Sub

    <Fact>
    Sub GenerateExceptionThrowsSomethingBad()
        Using form = Shown(New BCLEnhancements.Form1())
            form.TabControl1.SelectedTab = form.TabPage5
            Application.DoEvents()
            ' The exception comes out of the click, and its message must be exactly "Something
            ' bad".
            Dim e = Assert.Throws(Of ApplicationException)(Sub() form.Button1.PerformClick())
            Assert.Equal("Something bad", e.Message)
        End Using
    End Sub
End Class
