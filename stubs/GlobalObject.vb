' Stand-in for Microsoft.JScript's GlobalObject, which no package here serves: escape only,
' encoding as JavaScript's escape does.
Namespace Global.Microsoft.JScript
    Public NotInheritable Class GlobalObject
        Public Shared Function escape(ByVal [string] As Object) As String
            Dim escaped As New System.Text.StringBuilder
            For Each c As Char In CStr([string])
                If (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "a"c AndAlso c <= "z"c) OrElse (c >= "0"c AndAlso c <= "9"c) OrElse "@*_+-./".IndexOf(c) >= 0 Then
                    escaped.Append(c)
                ElseIf AscW(c) < 256 Then
                    escaped.Append("%" & Hex(AscW(c)).PadLeft(2, "0"c))
                Else
                    escaped.Append("%u" & Hex(AscW(c)).PadLeft(4, "0"c))
                End If
            Next
            Return escaped.ToString()
        End Function
    End Class
End Namespace
