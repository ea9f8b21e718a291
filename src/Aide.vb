''' <summary>
''' Window with no code of its own here; Form1's Button12 opens it.
''' </summary>
Public Class Aide

End Class
