<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Explain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Text = "1. 漢字查詢：選「漢字」，輸入漢字後按「查詢」。每行顯示一個字、它的常用讀音和全部讀音。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. JyutPing查詢：選「jyutping」，輸入讀音（如 jyut6）後按「查詢」，下方列出同音字；點擊喇叭圖示可聽該讀音。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. 每頁顯示7個字，用「上一頁」「下一頁」翻頁。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. 點擊藍色的讀音可聽發音；點擊漢字會打開漢典(zdic)查看該字。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. 按「語音朗讀>>」打開朗讀面板：在「朗讀文本」輸入漢字，下方即顯示JyutPing。按「朗讀」朗讀、「停止」停止，「快速」「正常」選擇語速，「輸出音源」把讀音合併成一個WAV檔案保存。"
        '
        'Explain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 220)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Explain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "使用說明"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
