''' <summary>
''' Declares no members, so its instances hold no data of their own.
''' </summary>
Public Class Perk
End Class
