''' <summary>
''' Declares the loadindicator class with no members of its own.
''' </summary>
Public Class loadindicator

End Class
