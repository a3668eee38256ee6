''' <summary>
''' Example for the two libraries: makes a Partner (007) and reads, and may save, the
''' SplitterDistance setting (003).
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        ' Needs a first and last name, and takes a third argument only as the distance to save.
        If args.Length < 2 OrElse args.Length > 3 Then
            Console.Error.WriteLine("usage: Example FIRST LAST [DISTANCE]")
            Return 1
        End If

        Dim partner As New IDEEnhancements.Partner With {.FirstName = args(0), .LastName = args(1)}
        Dim classes As New List(Of String)
        Dim type = partner.GetType()
        ' Lists Partner's class first, then each base class in turn, stopping before Object.
        Do Until type Is GetType(Object)
            classes.Add(type.Name)
            type = type.BaseType
        Loop
        Console.WriteLine(partner.FirstName & " " & partner.LastName & ": " & String.Join(", ", classes))

        Console.WriteLine("SplitterDistance: " & Global.My.MySettings.Default.SplitterDistance)
        If args.Length = 3 Then
            ' Integer.Parse throws on text that is not a whole number, so nothing is saved then.
            Global.My.MySettings.Default.SplitterDistance = Integer.Parse(args(2))
            ' Save stores the value, so the next run prints it as the current SplitterDistance.
            Global.My.MySettings.Default.Save()
            Console.WriteLine("SplitterDistance saved: " & Global.My.MySettings.Default.SplitterDistance)
        End If
        Return 0
    End Function
End Module
