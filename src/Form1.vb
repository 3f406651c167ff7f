' Looks up character readings in two tables loaded at start, where each reading line is followed
' by a line of the characters that have it. One mode splits the input into single characters and
' shows them seven to a page. Under each character it lists every reading from the first table as
' clickable labels, and beside it the reading from the second table. The other mode maps a typed
' reading back to its characters. A side panel, opened by widening the form, turns typed text into
' a space-separated reading string. A background thread speaks that string by playing one wav per
' reading from the voice folder, or it is merged into one saved wav.
Imports System.Threading
Imports System.Text
Imports Microsoft.JScript.GlobalObject
Public Class Form1
    ''' <summary>
    ''' Form1_Load replaces this with the first line of SJV.ini.
    ''' </summary>
    Public Shared SJV As String = "0.2"
    Dim word() As String
    ''' <summary>
    ''' Characters of the current query, one per entry; inquire indexes into it by page.
    ''' </summary>
    Dim wordG As New List(Of String)
    Dim wav As New System.Media.SoundPlayer
    ''' <summary>
    ''' Both tables are read as pairs: an even index holds a reading and the next odd index holds
    ''' the string of characters with that reading. getping, soengjungjam and the text panel search
    ''' the odd lines; the reverse lookup in Button2_Click matches the even ones.
    ''' </summary>
    Dim zifu As New List(Of String), soengjungzifu As New List(Of String)
    ''' <summary>
    ''' labelpoint is where getping puts its next reading label; inquire resets it to (15,100), and
    ''' getping moves it 62 px right per reading and 70 px down per character.
    ''' </summary>
    Dim point1, point2, labelpoint As Point
    ''' <summary>
    ''' Offsets for the row lines Form1_Paint draws below point1; painting advances both and
    ''' restores these values at its end.
    ''' </summary>
    Dim addpointjam As New Point(0, 30), addpointzi As New Point(0, 35)
    Dim labelfont As New Font("宋体", 14.25!)
    ''' <summary>
    ''' The seven character cells of a page; label(n) shows the n-th character of the page.
    ''' </summary>
    Dim label As New List(Of Label)
    ''' <summary>
    ''' Every reading label getping creates, searched by labelclick to find which one was clicked.
    ''' </summary>
    Dim jyutpingLabel As New List(Of Label)
    ''' <summary>
    ''' Second-table reading cells, index-aligned with label so Slabel(n) belongs to label(n).
    ''' </summary>
    Dim Slabel As New List(Of Label)
    ''' <summary>
    ''' Set by Getpage and Button2_Click: page count, 1-based current page, and how many characters
    ''' the final page holds.
    ''' </summary>
    Dim pages, onpage, lastpage, txtlen As Integer
    ''' <summary>
    ''' Pixel step per Timer1 tick, +20 to widen the form and -20 to narrow it.
    ''' </summary>
    Dim time As Single
    Dim speakThread As Thread

    Private Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String, ByVal cch As Integer) As Integer
    Private Declare Function WindowFromPoint Lib "user32" (ByVal xPoint As Integer, ByVal yPoint As Integer) As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lines are kept in file order, so the reading-then-characters pairing survives as even
        ' and odd indices.
        Dim Rzifu As New System.IO.StreamReader(Application.StartupPath & "\zifu.bin")
        Dim line As String
        Do
            line = Rzifu.ReadLine()
            If line Is Nothing Then Exit Do
            zifu.Add(line)
        Loop
        Rzifu.Close()
        Rzifu.Dispose()
        Dim Rsoengjungzifu As New System.IO.StreamReader(Application.StartupPath & "\szifu.bin")
        Dim lineS As String
        Do
            lineS = Rsoengjungzifu.ReadLine()
            If lineS Is Nothing Then Exit Do
            soengjungzifu.Add(lineS)
        Loop
        Rsoengjungzifu.Close()
        Rsoengjungzifu.Dispose()
        Dim Rsjv As New System.IO.StreamReader(Application.StartupPath & "\SJV.ini")
        SJV = Rsjv.ReadLine()
        Rsjv.Close()
        Rsjv.Dispose()
        label.Add(Label1)
        label.Add(Label2)
        label.Add(Label3)
        label.Add(Label4)
        label.Add(Label5)
        label.Add(Label6)
        label.Add(Label7)
        Slabel.Add(Label12)
        Slabel.Add(Label13)
        Slabel.Add(Label14)
        Slabel.Add(Label15)
        Slabel.Add(Label16)
        Slabel.Add(Label17)
        Slabel.Add(Label18)
        ' All seven character cells get the dictionary click and the hover colour handlers.
        For Each labe As Label In label
            labe.Cursor = Cursors.Hand
            AddHandler labe.Click, AddressOf InquiryHonZi
            AddHandler labe.MouseHover, AddressOf label1_to_label7_hover
            AddHandler labe.MouseLeave, AddressOf label1_to_label7_Leave
        Next
    End Sub
    Private Sub Form1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Until Button2_Click sets point1 and point2, both sit at the origin, so each line drawn
        ' here has no length.
        e.Graphics.DrawLine(Pens.Black, point1, point2)
        ' Thirteen more lines with offsets alternating between the two points, giving gaps of 40
        ' then 30 px: 30, 70, 100, 140, 170 and so on below point1.
        For i = 0 To 12 Step 1
            If i Mod 2 = 0 Then
                e.Graphics.DrawLine(Pens.Black, point1 + addpointjam, point2 + addpointjam)
                addpointjam.Y += 35
                addpointzi.Y += 35
            Else
                e.Graphics.DrawLine(Pens.Black, point1 + addpointzi, point2 + addpointzi)
                addpointzi.Y += 35
                addpointjam.Y += 35
            End If
        Next
        ' Restoring the offsets makes each repaint draw the same lines instead of drifting
        ' downward.
        addpointjam.Y = 30
        addpointzi.Y = 35
    End Sub
    ''' <summary>
    ''' Splits len characters into pages of seven, sets the page-count text and lastpage, and
    ''' returns the count. For example, 17 gives 17 \ 7 + 1 = 3 pages with 17 - 14 = 3 on the last,
    ''' 14 gives 2 pages with 7 on the last, and 0 gives 1 page with none.
    ''' </summary>
    Private Function Getpage(ByVal len As Integer)
        Dim pagesT As Integer
        If len < 8 Then
            pagenum.Text = "共:1頁"
            pagesT = 1
            lastpage = len
        ElseIf len > 7 Then
            If len Mod 7 = 0 Then
                pagesT = len / 7
                pagenum.Text = "共:" & pagesT & "頁"
                lastpage = 7
            Else
                pagesT = len \ 7 + 1
                pagenum.Text = "共:" & pagesT & "頁"
                lastpage = len - (7 * (len \ 7))
            End If
        End If
        Return pagesT
    End Function
    ''' <summary>
    ''' Rebuilds the current page: removes the old reading labels, then fills each cell with its
    ''' character, its second-table reading and a row of reading labels.
    ''' </summary>
    Private Sub inquire()
        siuwai()
        labelpoint = New Point(15, 100)
        Dim labelI As Integer = 0
        ' The final page shows the last lastpage characters and blanks the unused cells. For
        ' example, with 17 characters, page 3 shows indices 14 to 16 and clears cells 3 to 6.
        If onpage = pages Then
            For i = wordG.Count - lastpage To wordG.Count - 1 Step 1
                label(labelI).Text = wordG(i)
                soengjungjam(labelI, wordG(i))
                labelI = labelI + 1
                getping(wordG(i))
            Next
            For i = lastpage To 6 Step 1
                label(i).Text = ""
            Next
        Else
            ' Any earlier page is full and covers indices (onpage-1)*7 to that plus 6, e.g. 7 to
            ' 13 on page 2.
            For i = (onpage - 1) * 7 To (onpage - 1) * 7 + 6 Step 1
                label(labelI).Text = wordG(i)
                soengjungjam(labelI, wordG(i))
                labelI = labelI + 1
                getping(wordG(i))
            Next
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If RadioButton1.Checked = True Then
            word = TextBox1.Text.Select(Function(c) c.ToString()).ToArray()
            wordG.Clear()
            wordG.AddRange(word)
            txtlen = wordG.Count
            pages = Getpage(txtlen)
            onpage = 1
            page.Text = CStr(onpage)
            ' Form1_Paint draws its row lines from here down: in each 70 px row the character stands
            ' between the lines at +30 and +70, its readings between +70 and +100.
            point1 = New Point(12, 25)
            point2 = New Point(424, 25)
            inquire()
            Me.Invalidate()
        Else
            TextBox2.Text = ""
            For i = 0 To zifu.Count - 2 Step 2
                If zifu(i) = TextBox1.Text Then TextBox2.Text = zifu(i + 1)
            Next
        End If
    End Sub
    Private Sub pagenext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pagenext.Click
        ' Paging stops at the last page, and pageback stops at page 1.
        If onpage < pages Then
            onpage = onpage + 1
            page.Text = CStr(onpage)
            inquire()
        End If
    End Sub
    Private Sub pageback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pageback.Click
        If onpage > 1 Then
            onpage = onpage - 1
            page.Text = CStr(onpage)
            inquire()
        End If
    End Sub
    ''' <summary>
    ''' Scans every pair whose characters line contains honzi, ignoring case, so with several
    ''' matches the last pair in the file wins. With none, the cell keeps the empty text siuwai gave
    ''' it.
    ''' </summary>
    Private Sub soengjungjam(ByVal labelindex As Integer, ByVal honzi As String)
        For i = 1 To soengjungzifu.Count - 1 Step 2
            If InStr(soengjungzifu(i), honzi, CompareMethod.Text) Then
                Slabel(labelindex).Text = soengjungzifu(i - 1)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Each reading label getping adds is named "l", so disposing every control with that name
    ''' clears the previous page's readings before the second-table cells are blanked.
    ''' </summary>
    Private Sub siuwai()
        Dim lc As Control() = Me.Controls.Find("l", True)
        For Each Ctrl As Control In lc
            Ctrl.Dispose()
        Next
        For Each labe As Label In Slabel
            labe.Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Adds one blue clickable label per pair whose characters line contains honzi, in file order
    ''' and 62 px apart, then moves labelpoint to the start of the next row 70 px lower.
    ''' </summary>
    Private Sub getping(ByVal honzi As String)
        For i = 1 To zifu.Count Step 2
            If InStr(zifu(i), honzi) Then
                Dim label As New Label
                jyutpingLabel.Add(label)
                label.Location = labelpoint
                label.Name = "l"
                label.AutoSize = True
                label.Font = labelfont
                label.ForeColor = Color.Blue
                label.Cursor = Cursors.Hand
                ' The label shows the reading, which labelclick then uses as the wav file name.
                label.Text = zifu(i - 1)
                AddHandler label.Click, AddressOf labelclick
                Me.Controls.Add(label)
                labelpoint.X += 62
            End If
        Next
        labelpoint.X = 15
        labelpoint.Y += 70
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Reverse-lookup mode shows the result box and its play label in place of the first
        ' character cell and Label11.
        If RadioButton2.Checked = True Then
            Label1.Visible = False
            TextBox2.Visible = True
            Label9.Visible = True
            Label11.Visible = False
        End If
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Label1.Visible = True
            TextBox2.Visible = False
            Label9.Visible = False
            Label11.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Plays voice\&lt;reading&gt;.wav for the clicked reading label; any error from loading or
    ''' playing is swallowed.
    ''' </summary>
    Private Sub labelclick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sounddo As String = ""
        For Each labe As Label In jyutpingLabel
            If sender.Equals(labe) Then
                sounddo = labe.Text
            End If
        Next
        Try
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & sounddo & ".wav"
            wav.Play()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The caption doubles as the state: ">>" widens the form to show the reading panel and
        ' "<<" narrows it, while Timer1 does the resizing.
        If Button1.Text = "語音朗讀>>" Then
            time = 20
            Button1.Text = "語音朗讀<<"
            Timer1.Enabled = True
        ElseIf Button1.Text = "語音朗讀<<" Then
            time = -20
            Button1.Text = "語音朗讀>>"
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Steps the width by time until it leaves the 452 to 902 range, then clamps it and stops.
        ' Widening from 452 goes 472, ..., 892, 912, and the next tick sets 902.
        If Me.Width > 902 Then
            Timer1.Enabled = False
            Me.Width = 902
        ElseIf Me.Width < 452 Then
            Timer1.Enabled = False
            Me.Width = 452
        Else
            Me.Width = Me.Width + time
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim lentext As Integer
        Dim honzi As String = ""
        Dim Rtxt As String = StrConv(TextBox3.Text, VbStrConv.TraditionalChinese, 1033)
        TextBox4.Text = ""
        lentext = Len(TextBox3.Text)
        ' When two characters are joined below, the loop variable is advanced so the second one is
        ' not read again.
        For i = 0 To lentext - 1 Step 1
            honzi = Mid(Rtxt, i + 1, 1)
            ' A single-byte character other than a comma is joined with a following single-byte
            ' character, so ASCII runs are taken two at a time; "㷫" is never joined.
            If System.Text.Encoding.Default.GetByteCount(honzi) = 1 And honzi <> "㷫" And honzi <> "," AndAlso i + 2 <= Rtxt.Length Then
                If System.Text.Encoding.Default.GetByteCount(Mid(Rtxt, i + 2, 1)) = 1 Then
                    honzi = honzi & Mid(Rtxt, i + 2, 1)
                    i = i + 1
                End If
            End If
            ' A lone digit becomes its numeral character so it can be found in the tables; a
            ' joined pair such as "12" matches none of these cases.
            Select Case honzi
                Case 1
                    honzi = "一"
                Case 2
                    honzi = "二"
                Case 3
                    honzi = "三"
                Case 4
                    honzi = "四"
                Case 5
                    honzi = "五"
                Case 6
                    honzi = "六"
                Case 7
                    honzi = "七"
                Case 8
                    honzi = "八"
                Case 9
                    honzi = "九"
                Case 0
                    honzi = "零"
            End Select
            ' Both comma forms become a "," token, which longduk turns into a pause.
            If honzi = "," Or honzi = "，" Then
                TextBox4.Text = TextBox4.Text & ", "
            ElseIf nohadsoengjungdukjam(honzi, lentext, i) Then
                For j = 1 To zifu.Count Step 2
                    If InStr(zifu(j), honzi) Then
                        TextBox4.Text = TextBox4.Text & zifu(j - 1)
                        ' No space follows the last character's reading.
                        If i = lentext - 1 Then Exit For
                        TextBox4.Text = TextBox4.Text & " "
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Appends the reading of the first second-table pair containing honzi, plus a space unless it
    ''' is the last character, and returns False. Returns True, appending nothing, when no pair
    ''' matches.
    ''' </summary>
    Private Function nohadsoengjungdukjam(ByVal honzi As String, ByVal lentext As Integer, ByVal i As Integer) As Boolean
        For n = 1 To soengjungzifu.Count Step 2
            If InStr(soengjungzifu(n), honzi) Then
                TextBox4.Text = TextBox4.Text & soengjungzifu(n - 1)
                If i <> lentext - 1 Then TextBox4.Text = TextBox4.Text & " "
                Return False
            End If
        Next
        Return True
    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        If Button3.Text = "朗讀" Then
            ' Reading runs on a separate thread so the form stays responsive during the pauses.
            ' The text is handed to the thread, which can't read the box. A background thread ends
            ' with the program when the window is closed during reading.
            speakThread = New Thread(AddressOf longduk)
            speakThread.IsBackground = True
            Button3.Text = "停止"
            speakThread.Start(TextBox4.Text)
        ElseIf Button3.Text = "停止" Then
            Button3.Text = "朗讀"
            ' Stopping aborts the thread mid-reading, so the caption is reset here rather than by
            ' longduk.
            speakThread.Abort()
        End If
    End Sub

    ''' <summary>
    ''' Pause in milliseconds after each reading: 800 or 500 set by the radio buttons, and 0 until
    ''' one of them is checked.
    ''' </summary>
    Dim cukdou As Integer
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            cukdou = 800
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            cukdou = 500
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim merger As New Concatenation_Waves.WaveIO
        Dim outwav As New List(Of String)
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Only readings that have a wav in the voice folder are kept, so commas and unknown tokens
        ' leave no gap in the output.
        Dim readings() As String = Split(TextBox4.Text, " ")
        For j = 0 To readings.Count - 1 Step 1
            Try
                If IO.File.Exists(System.Windows.Forms.Application.StartupPath & "\voice\" & readings(j) & ".wav") Then
                    outwav.Add(System.Windows.Forms.Application.StartupPath & "\voice\" & readings(j) & ".wav")
                End If
            Catch ex As Exception
            End Try
        Next
        Try
            ' Merges the collected files in reading order into the chosen file; any failure shows
            ' a retry message.
            merger.Merge(outwav, SaveFileDialog1.FileName)
        Catch ex As Exception
            MsgBox("輸出失敗!請重試", , "提示")
        End Try

    End Sub

    ''' <summary>
    ''' Runs on speakThread. Play returns at once, so after each reading the thread sleeps cukdou ms
    ''' before the next. When playing a token throws and the token is a comma, the same wait is kept
    ''' as a pause.
    ''' </summary>
    Private Sub longduk(ByVal text As Object)
        Dim readings() As String = Split(text, " ")
        For j = 0 To readings.Count - 1 Step 1
            Try
                wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & readings(j) & ".wav"
                wav.Play()
                Thread.Sleep(cukdou)
            Catch ex As Exception
                If readings(j) = "," Then
                    Thread.Sleep(cukdou)
                End If
            End Try
        Next
        ' Resets Button3's caption once every reading has been played.
        ThreadProcSafe()
    End Sub
    Private Sub ThreadProcSafe()
        Me.SetText("朗讀")
    End Sub
    Delegate Sub SetTextCallback(ByVal [text] As String)
    ''' <summary>
    ''' longduk calls this from its own thread, so it re-enters itself on the UI thread through
    ''' Invoke before touching Button3.
    ''' </summary>
    Private Sub SetText(ByVal [text] As String)
        If Me.Button3.InvokeRequired Then
            Dim d As New SetTextCallback(AddressOf SetText)
            Me.Invoke(d, New Object() {[text]})
        Else
            Me.Button3.Text = [text]
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Try
            ' In reverse-lookup mode TextBox1 holds a reading, which names the wav file to play.
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & TextBox1.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Form2.Show()
    End Sub

    Private Sub Label11_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseHover
        Label11.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Try
            ' Each second-table cell plays the wav named by its reading; an empty cell or missing
            ' file ends in the empty catch.
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & Label12.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Try
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & Label13.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Try
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & Label14.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Try
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & Label15.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Try
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & Label16.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Try
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & Label17.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Try
            wav.SoundLocation = System.Windows.Forms.Application.StartupPath & "\voice\" & Label18.Text & ".wav"
            wav.Play()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub InquiryHonZi(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each labe As Label In label
            If sender.Equals(labe) Then
                ' Opens an online dictionary search for the clicked character in the default
                ' browser, with the text encoded by JScript's escape for the query string.
                Process.Start("http://www.zdic.net/zd/search/?q=" & escape(labe.Text))
                Exit For
            End If
        Next
    End Sub
    Private Sub label1_to_label7_hover(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each labe As Label In label
            If sender.Equals(labe) Then
                ' The character turns orange while hovered and back to black on leave.
                labe.ForeColor = Color.Orange
                Exit For
            End If
        Next
    End Sub
    Private Sub label1_to_label7_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each labe As Label In label
            If sender.Equals(labe) Then
                labe.ForeColor = Color.Black
                Exit For
            End If
        Next
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        UpData.Show()
    End Sub

    Private Sub Label19_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.MouseHover
        Label19.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub Label19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Explain.Show()
    End Sub
End Class
