''' <summary>
''' Holds a student's name and age as two settable properties.
''' </summary>
Public Class Student
    Public Property Name As String
    Public Property Age As Integer
End Class
