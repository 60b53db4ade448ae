''' <summary>
''' Declares the addmod class with no members of its own.
''' </summary>
Public Class addmod

End Class
