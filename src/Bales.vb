''' <summary>
''' The bale count (Bcount) and their value (Label3), which liveSync.bale_module writes.
''' </summary>
Public Class Bales

End Class
