''' <summary>
''' Holds name, address and birthday as public fields with no validation.
''' </summary>
Public Class Person
    Public FirstName As String
    Public LastName As String
    Public Street As String
    Public City As String
    Public State As String
    Public Zip As String
    Public Country As String
    Public Birthday As Date
End Class
