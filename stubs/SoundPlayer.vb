' Stand-in for System.Media.SoundPlayer: Mono's opens a new ALSA device for each clip and leaves it
' open until the garbage collector runs, so a clip's samples don't reach the device when it ends.
' Each clip is handed to aplay (Debian's alsa-utils), which plays it and closes the device.
Namespace Global.System.Media
    Public Class SoundPlayer
        Private aplay As Diagnostics.Process
        Public Property SoundLocation As String

        ''' <summary>
        ''' Starts the clip at SoundLocation and returns; as SoundPlayer.Play does, it stops the clip
        ''' before it and throws at once when there is no such file.
        ''' </summary>
        Public Sub Play()
            If Not IO.File.Exists(SoundLocation) Then Throw New IO.FileNotFoundException("No such clip.", SoundLocation)
            If aplay IsNot Nothing AndAlso Not aplay.HasExited Then aplay.Kill()
            aplay = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("aplay", "-q """ & SoundLocation.Replace("\", "/") & """") With {.UseShellExecute = False})
        End Sub
    End Class
End Namespace
