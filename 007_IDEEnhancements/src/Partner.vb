''' <summary>
''' Declares no members, so it carries only what it inherits from Employee.
''' </summary>
Public Class Partner
    Inherits Employee
End Class
