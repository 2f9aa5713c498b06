''' <summary>
''' Declares the class, which has no members of its own here.
''' </summary>
Public Class Settings

End Class
