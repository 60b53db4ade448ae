''' <summary>
''' Declares the addvehicle class with no members of its own.
''' </summary>
Public Class addvehicle

End Class
