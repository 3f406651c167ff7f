' Stand-in for the runtime's StrConv, which Mono can't use for Traditional Chinese (it needs
' Windows' LCMapString): that conversion is handed to Debian's opencc; any other goes on to the runtime.
Module StrConvStandIn
    Public Function StrConv(ByVal str As String, ByVal Conversion As VbStrConv, Optional ByVal LocaleID As Integer = 0) As String
        If Conversion <> VbStrConv.TraditionalChinese Then Return Strings.StrConv(str, Conversion, LocaleID)
        Dim start As New ProcessStartInfo("opencc", "-c s2t.json") With {.UseShellExecute = False, .RedirectStandardInput = True,
            .RedirectStandardOutput = True, .StandardOutputEncoding = System.Text.Encoding.UTF8}
        Using opencc = System.Diagnostics.Process.Start(start)
            Dim text() As Byte = System.Text.Encoding.UTF8.GetBytes(str)
            opencc.StandardInput.BaseStream.Write(text, 0, text.Length)
            opencc.StandardInput.Close()
            Dim converted As String = opencc.StandardOutput.ReadToEnd()
            opencc.WaitForExit()
            Return converted
        End Using
    End Function
End Module
