Namespace My
    ' The compiler's My template supplies Sub Main; this names the form it starts with.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.longduk.Form1
        End Sub
    End Class
End Namespace
