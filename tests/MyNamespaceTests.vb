''' <summary>
''' Checks that MyNamespace.Form1 fills MyDataSet's MyInfo table with Name and Value rows for the
''' tab in view. The table holds application facts on load, and computer or user facts when those
''' tabs are selected. Rows reads the table into a dictionary keyed by Name.
''' </summary>
Public Class MyNamespaceTests
    Shared Function Rows(form As MyNamespace.Form1) As Dictionary(Of String, String)
        ' ToDictionary throws on a repeated Name, so every caller also proves that names are
        ' unique.
        Return form.MyDataSet.MyInfo.Rows.Cast(Of Data.DataRow)().ToDictionary(Function(r) CStr(r("Name")), Function(r) CStr(r("Value")))
    End Function

    <Fact>
    Sub ApplicationTabIsFilledOnLoad()
        Using form = Shown(New MyNamespace.Form1())
            Dim info = Rows(form)
            Assert.Equal({"Command  Line  Args", "Company  Name", "Culture", "Description", "Number  of  Procs", "Directory  Path",
                          "Legal  Copyright", "Event  Log  Name", "Product  Name", "Title", "Version"}, info.Keys)
            Dim args = Environment.GetCommandLineArgs().Skip(1)
            ' Arguments after the program path, each after two spaces and joined by commas: a and
            ' b give "  a,  b".
            Assert.Equal("  " & String.Join(",  ", args), info("Command  Line  Args"))
            Assert.Equal(Environment.GetEnvironmentVariable("NUMBER_OF_PROCESSORS"), info("Number  of  Procs"))
            Assert.Equal(Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString(), info("Version"))
            ' The grid must show the same 11 rows, not counting the new-row placeholder or rows
            ' with an empty first cell.
            Assert.Equal(11, form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow AndAlso r.Cells(0).Value IsNot Nothing))
        End Using
    End Sub

    <Fact>
    Sub ComputerTabReplacesTheRows()
        Using form = Shown(New MyNamespace.Form1())
            form.TabControl1.SelectedTab = form.MyComputerTabPage
            Dim info = Rows(form)
            Assert.Equal({"Name", "Local Time", "GMT Time", "Resolution", "Online", "Physical Memory", "OS",
                          "Mouse Wheel Exists", "Mouse Buttons Swapped"}, info.Keys)
            Assert.Equal(Environment.MachineName, info("Name"))
            Assert.Equal(Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height, info("Resolution"))
        End Using
    End Sub

    <Fact>
    Sub UserTabReplacesTheRows()
        Using form = Shown(New MyNamespace.Form1())
            form.TabControl1.SelectedTab = form.MyUserTabPage
            Dim info = Rows(form)
            Assert.Equal({"Name", "Authenticated", "Is Admin"}, info.Keys)
            Assert.EndsWith("\" & Environment.UserName, info("Name"))
            form.TabControl1.SelectedTab = form.MyAppTabPage
            ' Back on the application tab the table holds 11 rows again, so each tab replaces the
            ' rows rather than adding to them.
            Assert.Equal(11, Rows(form).Count)
        End Using
    End Sub
End Class
