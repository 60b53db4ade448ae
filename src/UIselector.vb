''' <summary>
''' The silo stock chart, the loan message and the totals, which liveSync.uiselector_module and
''' totalsum write.
''' </summary>
Public Class UIselector

End Class
