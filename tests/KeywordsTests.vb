''' <summary>
''' Tests Keywords.Form1's two file-writing buttons. Each test makes a fresh temporary folder the
''' current directory, so the files the form writes land there. Dispose restores the previous
''' directory and deletes the folder with everything in it.
''' </summary>
Public Class KeywordsTests
    Implements IDisposable

    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ReadOnly startFolder As String = Environment.CurrentDirectory

    Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = startFolder
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Sub WriteWithUsingWritesClosesAndTellsSo()
        Using form = Shown(New Keywords.Form1())
            Dim messages = MessagesWhile(Sub() form.Button1.PerformClick())
            Assert.Equal({"StreamWriter  closed  by  Dispose()"}, messages)
        End Using
        Dim lines = File.ReadAllLines(Path.Combine(folder, "button1.txt"))
        Assert.StartsWith("Output  started  at  ", lines(0))
        ' Lines after the header hold 1 to 100 without the multiples of 3: 100 numbers less 33
        ' leaves 67.
        Dim expected = Enumerable.Range(1, 100).Where(Function(i) i Mod 3 <> 0).Select(Function(i) i.ToString()).ToArray()
        Assert.Equal(67, expected.Length)
        ' Each line has a date in its first 30 characters, and the number starts at character 30.
        Assert.Equal(expected, lines.Skip(1).Select(Function(l) l.Substring(30)).ToArray())
        Assert.All(lines.Skip(1), Sub(l) Assert.True(Date.TryParse(l.Substring(0, 30).Trim(), Nothing)))
        ' The file is closed: it opens for writing again.
        Using File.Open(Path.Combine(folder, "button1.txt"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
        End Using
    End Sub

    <Fact>
    Sub WriteWithoutUsingShowsNoMessage()
        Using form = Shown(New Keywords.Form1())
            Dim messages = MessagesWhile(Sub() form.Button2.PerformClick())
            ' Unlike Button1, this button shows no message box, yet its file is still written.
            Assert.Empty(messages)
        End Using
        Assert.True(File.Exists(Path.Combine(folder, "button2.txt")))
    End Sub
End Class
