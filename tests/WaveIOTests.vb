Public Class WaveIOTests
    ''' <summary>A 16-bit mono 8 kHz PCM WAV file holding the given data.</summary>
    Private Shared Function Clip(ByVal folder As String, ByVal name As String, ByVal data() As Byte) As String
        Dim path = IO.Path.Combine(folder, name)
        Using writer As New IO.BinaryWriter(IO.File.Create(path))
            writer.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
            writer.Write(36 + data.Length)
            writer.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            writer.Write(16)
            ' PCM, mono, 8000 Hz, 16000 bytes a second, 2 bytes a frame, 16 bits.
            writer.Write(New Byte() {1, 0, 1, 0, &H40, &H1F, 0, 0, &H80, &H3E, 0, 0, 2, 0, 16, 0})
            writer.Write(Text.Encoding.ASCII.GetBytes("data"))
            writer.Write(data.Length)
            writer.Write(data)
        End Using
        Return path
    End Function

    <Fact>
    Public Sub MergeJoinsTheClipsInOrderUnderOneHeader()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim first = Clip(folder, "a.wav", {1, 2, 3, 4})
        Dim second = Clip(folder, "b.wav", {5, 6})
        Dim joined = IO.Path.Combine(folder, "joined.wav")
        Call New longduk.Concatenation_Waves.WaveIO().Merge(New List(Of String) From {first, second}, joined)
        Dim bytes = IO.File.ReadAllBytes(joined)
        ' "WAVE", the first clip's fmt chunk and "data" stay; the lengths count the joined data.
        Assert.Equal(IO.File.ReadAllBytes(first).Skip(8).Take(32), bytes.Skip(8).Take(32))
        Assert.Equal(36 + 6, BitConverter.ToInt32(bytes, 4))
        Assert.Equal(6, BitConverter.ToInt32(bytes, 40))
        Assert.Equal(New Byte() {1, 2, 3, 4, 5, 6}, bytes.Skip(44))
        IO.Directory.Delete(folder, True)
    End Sub
End Class
