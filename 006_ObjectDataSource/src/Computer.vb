''' <summary>
''' Holds one computer's CPU, disk space, model, RAM and serial, all as text.
''' </summary>
Public Class Computer
    Public Property CPU As String
    Public Property HDSpace As String
    Public Property Model As String
    Public Property RAM As String
    Public Property Serial As String
End Class
