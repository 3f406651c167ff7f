Public Class UpData
    Private Sub UpData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' UpData.ini beside the program holds the address of the newest SJV.ini; its first line
            ' is the newest word-list version.
            Dim address As String = IO.File.ReadAllLines(Application.StartupPath & "\UpData.ini")(0)
            Dim newest As String
            Using client As New Net.WebClient
                newest = client.DownloadString(address).Split(ControlChars.Lf)(0).Trim()
            End Using
            If Val(newest) > Val(Form1.SJV) Then
                Label1.Text = "有新版本字庫：" & newest & "（目前：" & Form1.SJV & "）"
            Else
                Label1.Text = "字庫已是最新版本：" & Form1.SJV
            End If
        Catch ex As Exception
            Label1.Text = "檢查更新失敗：無法讀取更新地址"
        End Try
    End Sub
End Class
