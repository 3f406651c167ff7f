' Stand-in for Process.Start of a web address, which Mono 6.8 refuses: the address is handed to
' xdg-open, and so to the desktop's browser.
Public Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", fileName)
    End Function
End Class
