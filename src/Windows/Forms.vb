' Declares a class with no members, visible only within its own assembly.
Namespace Windows
    Friend Class Forms
    End Class
End Namespace
