' Wraps a StreamWriter over a file that construction creates or overwrites and stamps with a start
' line; Dispose closes the stream and shows a message box.
Namespace Util.System.IO
Public Class FileWriter
    Implements IDisposable

    Private _outWriter As Global.System.IO.StreamWriter

    Public Sub New(ByVal filename As String)
        _outWriter = Global.System.IO.File.CreateText(filename)
        _outWriter.WriteLine("Output  started  at  " + Now.ToString())
    End Sub

    Public Sub WriteLine(ByVal message As String)
        ' Left-aligns the time in a 30-character column so messages line up.
        _outWriter.WriteLine(Now.ToString().PadRight(30) + message)
    End Sub

    Public Sub Dispose() Implements Global.System.IDisposable.Dispose
        _outWriter.Close()
        MsgBox("StreamWriter  closed  by  Dispose()")
        GC.SuppressFinalize(Me)
    End Sub

End Class
End Namespace
