Namespace Concatenation_Waves
    Public Class WaveIO
        ''' <summary>
        ''' Joins the sound data of PCM WAV files, in list order, into one WAV file at outfile. The
        ''' first file gives the format; the header's lengths are counted from the joined data.
        ''' </summary>
        Public Sub Merge(ByVal files As List(Of String), ByVal outfile As String)
            Dim format() As Byte = Nothing
            Dim data As New IO.MemoryStream
            For Each file As String In files
                Using reader As New IO.BinaryReader(IO.File.OpenRead(file))
                    ' Skips "RIFF", the file length and "WAVE", then reads chunk after chunk.
                    reader.ReadBytes(12)
                    Do While reader.BaseStream.Position + 8 <= reader.BaseStream.Length
                        Dim id As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(4))
                        Dim chunk() As Byte = reader.ReadBytes(reader.ReadInt32())
                        If id = "fmt " AndAlso format Is Nothing Then format = chunk
                        If id = "data" Then data.Write(chunk, 0, chunk.Length)
                        If chunk.Length Mod 2 = 1 Then reader.ReadBytes(1)
                    Loop
                End Using
            Next
            If format Is Nothing Then Throw New IO.InvalidDataException("No WAV file to merge.")
            Using writer As New IO.BinaryWriter(IO.File.Create(outfile))
                writer.Write(System.Text.Encoding.ASCII.GetBytes("RIFF"))
                writer.Write(CInt(4 + 8 + format.Length + 8 + data.Length))
                writer.Write(System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
                writer.Write(format.Length)
                writer.Write(format)
                writer.Write(System.Text.Encoding.ASCII.GetBytes("data"))
                writer.Write(CInt(data.Length))
                writer.Write(data.ToArray())
            End Using
        End Sub
    End Class
End Namespace
