''' <summary>
''' Chickens (Button1 to Button3), sheep (Button4 to Button6) and cows (Button7 to Button9): each
''' row holds the count and two values, which liveSync.animals_module writes.
''' </summary>
Public Class Animals

End Class
