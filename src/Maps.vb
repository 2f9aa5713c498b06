''' <summary>
''' Declares no members here; Form1 calls Maps.Show from its Button3 handler.
''' </summary>
Public Class Maps

End Class
