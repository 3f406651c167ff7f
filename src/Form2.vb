''' <summary>
''' When loaded, shows the word-list version held in Form1.SJV in Label2.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "字庫版本：" & Form1.SJV
    End Sub
End Class
