''' <summary>
''' Adds no members of its own; everything comes from Person.
''' </summary>
Public Class Employee
    Inherits Person
End Class
