Imports System.Reflection

''' <summary>
''' Drives a shown longduk.Form1 through its controls as a user would, then checks text boxes,
''' labels and the reading labels. Each test builds its own form with Shown and disposes of it
''' through Using. Clicks go through Click, which reaches the protected OnClick by reflection.
''' Private fields such as wav and speakThread are read the same way. The expected readings and page
''' counts depend on the word lists the form reads, such as zifu.bin.
''' </summary>
Public Class Form1Tests
    ''' <summary>Raises a control's Click event, as a user's click does.</summary>
    Private Shared Sub Click(ByVal control As Control)
        ' OnClick is protected, so it is looked up on Control and invoked with empty event
        ' arguments; this runs the control's Click handlers without any mouse input.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Function Shown() As longduk.Form1
        ' Show makes the Load handler run before a test sets any text or clicks anything.
        Dim form As New longduk.Form1
        form.Show()
        Return form
    End Function

    ''' <summary>The blue reading labels that getping adds.</summary>
    Private Shared Function Readings(ByVal form As Form) As Control()
        ' With searchAllChildren set to True, every control named "l" is found, however deeply it
        ' is nested; an empty array means no readings are shown.
        Return form.Controls.Find("l", True)
    End Function

    <Fact>
    Public Sub StartsFromTheWordListsAndTurnsTextIntoJyutping()
        Using form = Shown()
            ' No click follows this assignment, so TextBox4 must update from the text change
            ' alone.
            form.TextBox3.Text = "欢迎使用粤语"
            Assert.Equal("fun1 jing4 si2 jung6 jyut6 jyu5", form.TextBox4.Text)
            ' The common reading wins over the first one in zifu.bin, a comma is a token of its
            ' own and a digit becomes its numeral.
            form.TextBox3.Text = "重,1"
            Assert.Equal("zung6 , jat1", form.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LookupShowsEachCharacterWithItsReadings()
        Using form = Shown()
            form.TextBox1.Text = "重粵"
            Click(form.Button2)
            Assert.Equal("共:1頁", form.pagenum.Text)
            Assert.Equal({"重", "粵", ""}, {form.Label1.Text, form.Label2.Text, form.Label3.Text})
            Assert.Equal({"zung6", ""}, {form.Label12.Text, form.Label13.Text})
            ' The reading labels come in character order: 重 gives cung4 and zung6, and 粵 gives
            ' jyut6.
            Assert.Equal({"cung4", "zung6", "jyut6"}, Readings(form).Select(Function(l) l.Text))
            ' An empty lookup still reports one page, and it clears the labels and reading labels
            ' left by the previous lookup.
            form.TextBox1.Text = ""
            Click(form.Button2)
            Assert.Equal("共:1頁", form.pagenum.Text)
            Assert.Equal("", form.Label1.Text & form.Label2.Text & form.Label12.Text)
            Assert.Empty(Readings(form))
        End Using
    End Sub

    <Fact>
    Public Sub PagingMovesOnePageWithinThePages()
        Using form = Shown()
            form.TextBox1.Text = "歡迎使用粵語發音"
            Click(form.Button2)
            ' Eight characters make two pages, so a page holds seven: 歡 to 發 on page 1, with 發 in
            ' Label7, and 音 alone on page 2.
            Assert.Equal("共:2頁", form.pagenum.Text)
            Click(form.pagenext)
            ' The second click leaves the page at 2, so paging never goes past the last page.
            Click(form.pagenext)
            Assert.Equal("2", form.page.Text)
            Assert.Equal({"音", ""}, {form.Label1.Text, form.Label2.Text})
            Dim reading = Assert.Single(Readings(form))
            ' The one reading on page 2 belongs to that page's first character and sits at (15,
            ' 100).
            Assert.Equal(New Point(15, 100), reading.Location)
            Click(form.pageback)
            ' Likewise, the second click back stops at page 1, which shows its characters again.
            Click(form.pageback)
            Assert.Equal("1", form.page.Text)
            Assert.Equal({"歡", "發"}, {form.Label1.Text, form.Label7.Text})
        End Using
    End Sub

    <Fact>
    Public Sub JyutpingModeListsTheCharactersOfAReading()
        Using form = Shown()
            form.RadioButton2.Checked = True
            form.TextBox1.Text = "jyut6"
            Click(form.Button2)
            Assert.Contains("粵", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAReadingPlaysItsClip()
        Using form = Shown()
            form.TextBox1.Text = "重"
            Click(form.Button2)
            Click(Readings(form)(0))
            ' wav is typed Object, so SoundLocation is resolved late-bound whatever the field's
            ' declared type is.
            Dim wav As Object = GetType(longduk.Form1).GetField("wav", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
            ' Both a reading label and Label12 point the player at the voice folder's clip named
            ' after the reading.
            Assert.EndsWith("\voice\cung4.wav", wav.SoundLocation)
            Click(form.Label12)
            Assert.EndsWith("\voice\zung6.wav", wav.SoundLocation)
        End Using
    End Sub

    <Fact>
    Public Sub ReadingAloudEndsByItselfOrOnStop()
        Using form = Shown()
            form.TextBox4.Text = "fun1 , jing4"
            ' With RadioButton3 checked, Button3 reads TextBox4 aloud, and its caption shows 停止
            ' while the reading runs.
            form.RadioButton3.Checked = True
            Click(form.Button3)
            Assert.Equal("停止", form.Button3.Text)
            ' Closing the window during reading must end the program, not leave the reading running.
            Dim speakThread As Threading.Thread = GetType(longduk.Form1).GetField("speakThread", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
            Assert.True(speakThread.IsBackground)
            Dim watch = Stopwatch.StartNew()
            ' DoEvents keeps messages flowing so the form can reset Button3's caption when the
            ' reading ends; the wait gives up after 10 seconds.
            Do While form.Button3.Text = "停止" AndAlso watch.ElapsedMilliseconds < 10000
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            ' Three pauses of 500 ms: a clip, the comma, a clip.
            Assert.InRange(watch.ElapsedMilliseconds, 1400, 9999)
            Click(form.Button3)
            Click(form.Button3)
            ' The first click starts a new reading and the second stops it, and the caption must
            ' already be 朗讀 right after that.
            Assert.Equal("朗讀", form.Button3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LabelsOpenTheirWindows()
        Using form = Shown()
            Click(form.Label11)
            Click(form.Label8)
            Click(form.Label19)
            Dim names = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name).ToList()
            ' Only the window names are checked, not which label opens which window.
            For Each name In {"Form2", "Explain", "UpData"}
                Assert.Contains(name, names)
            Next
            ' Using disposes only the main form, so the other windows are closed here; ToList
            ' copies OpenForms first, because closing a form changes that collection.
            For Each opened In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                opened.Close()
            Next
        End Using
    End Sub
End Class
