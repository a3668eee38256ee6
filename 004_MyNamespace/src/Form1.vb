Public Class Form1

    ''' <summary>
    ''' Sets the application info
    ''' </summary>
    Public Sub SetAppInfo()
        ' All three tabs bind to this one table through a single BindingSource, so each Set method
        ' clears it first and only the open tab's rows ever exist.
        With MyDataSet.MyInfo
            Dim UsrArgStr As String
            .Clear()
            'Get the user's command-line arguments
            UsrArgStr = ""
            For Each Item As String In My.Application.CommandLineArgs
                UsrArgStr &= ",  " & Item
            Next
            ' Mid from position 2 drops only the leading comma and keeps its two spaces, e.g. a
            ' and b give "  a,  b". With no arguments the string stays empty.
            .AddMyInfoRow("Command  Line  Args", Mid(UsrArgStr, 2))
            'Display information from the application assembly info
            .AddMyInfoRow("Company  Name", My.Application.Info.CompanyName)
            .AddMyInfoRow("Culture", My.Application.Culture.ToString)
            .AddMyInfoRow("Description", My.Application.Info.Description)
            .AddMyInfoRow("Number  of  Procs", My.Application.GetEnvironmentVariable("NUMBER_OF_PROCESSORS"))
            .AddMyInfoRow("Directory  Path", My.Application.Info.DirectoryPath)
            .AddMyInfoRow("Legal  Copyright", My.Application.Info.Copyright)
            .AddMyInfoRow("Event  Log  Name", My.Application.Log.ToString)
            .AddMyInfoRow("Product  Name", My.Application.Info.ProductName)
            .AddMyInfoRow("Title", My.Application.Info.Title)
            .AddMyInfoRow("Version", My.Application.Info.Version.Major & "." & _
                                             My.Application.Info.Version.Minor & "." & _
                                             My.Application.Info.Version.Build & "." & _
                                             My.Application.Info.Version.Revision)
        End With
    End Sub

    ''' <summary>
    ''' Sets the current user info
    ''' </summary>
    Public Sub SetUserInfo()
        With MyDataSet.MyInfo
            'Get the current name and see if that user has been authenticated
            .Clear()
            .AddMyInfoRow("Name", My.User.Name)
            .AddMyInfoRow("Authenticated", My.User.IsAuthenticated)
            .AddMyInfoRow("Is Admin", My.User.IsInRole("BUILTIN\Administrators"))
        End With
    End Sub

    ''' <summary>
    ''' Sets the computer and system info.
    ''' </summary>
    Public Sub SetComputerInfo()
        With MyDataSet.MyInfo
            'Get the current name and if we have network access
            .Clear()
            .AddMyInfoRow("Name", My.Computer.Name)
            .AddMyInfoRow("Local Time", My.Computer.Clock.LocalTime())
            .AddMyInfoRow("GMT Time", My.Computer.Clock.GmtTime())
            .AddMyInfoRow("Resolution", My.Computer.Screen.Bounds.Width & "x" & My.Computer.Screen.Bounds.Height)
            .AddMyInfoRow("Online", My.Computer.Network.IsAvailable)
            'Get the Total Physical memory
            .AddMyInfoRow("Physical Memory", My.Computer.Info.TotalPhysicalMemory)
            'Get the info on the OS
            .AddMyInfoRow("OS", My.Computer.Info.OSFullName)
            'Get info on the mouse
            .AddMyInfoRow("Mouse Wheel Exists", My.Computer.Mouse.WheelExists)
            .AddMyInfoRow("Mouse Buttons Swapped", My.Computer.Mouse.ButtonsSwapped)
        End With
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) _
    Handles TabControl1.Selected
        ' The tab pages are matched by reference, so renaming their text does not affect this
        ' dispatch.
        If e.TabPage Is MyAppTabPage Then
            SetAppInfo()
        ElseIf e.TabPage Is MyUserTabPage Then
            SetUserInfo()
        ElseIf e.TabPage Is MyComputerTabPage Then
            SetComputerInfo()
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first tab is already selected when the form opens, so the Selected event does not
        ' fill it; it is filled here instead.
        SetAppInfo()
    End Sub
End Class
