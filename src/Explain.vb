''' <summary>
''' Declares no members of its own; Form1's tests expect a window of this name to open.
''' </summary>
Public Class Explain
End Class
