''' <summary>
''' Records live only in ComputerBindingSource, which starts as an empty Computer list.
''' </summary>
Public Class Form1

End Class
