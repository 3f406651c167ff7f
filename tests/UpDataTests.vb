''' <summary>
''' Points UpData.ini at a temporary local file by file URI, so the version check runs against
''' Form1.SJV set to 0.2 without any network; Finally restores the shipped setting and deletes the
''' file.
''' </summary>
Public Class UpDataTests
    Private Shared Function Answer() As String
        Using check As New longduk.UpData
            ' Show runs the Load handler, which does the whole check before returning, so Label1
            ' already holds the answer.
            check.Show()
            Return check.Label1.Text
        End Using
    End Function

    <Fact>
    Public Sub NamesANewerListOrSaysUpToDateOrThatTheCheckFailed()
        Dim setting = IO.Path.Combine(Application.StartupPath, "UpData.ini")
        Dim shipped = IO.File.ReadAllText(setting)
        Dim newest = IO.Path.GetTempFileName()
        longduk.Form1.SJV = "0.2"
        Try
            IO.File.WriteAllText(setting, New Uri(newest).AbsoluteUri)
            IO.File.WriteAllText(newest, "0.3" & vbCrLf)
            Assert.StartsWith("有新版本字庫：0.3", Answer())
            IO.File.WriteAllText(newest, "0.2")
            Assert.Equal("字庫已是最新版本：0.2", Answer())
            IO.File.WriteAllText(setting, New Uri(newest & ".missing").AbsoluteUri)
            Assert.StartsWith("檢查更新失敗", Answer())
        Finally
            IO.File.WriteAllText(setting, shipped)
            IO.File.Delete(newest)
        End Try
    End Sub
End Class
