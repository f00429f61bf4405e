Imports html_tag_editor

<Collection("Ui")>
Public Class InsertTests

    ''' <summary>Opens a dialog from the menu with an empty editor; fill ends with its OK. Returns the editor's text.</summary>
    Private Shared Function Insert(Of T As Form)(item As ToolStripItem, fill As Action(Of T)) As String
        ' Emptying the text and clearing Modified makes the returned text exactly the insertion,
        ' and lets the Modified assert prove that the dialog set it.
        Main.TextBox1.Text = ""
        Main.TextBox1.Modified = False
        Expect(Of T)(fill)
        item.PerformClick()
        ' Both the Modified flag and the henkozumi marker must be set by every dialog insert.
        Assert.True(Main.TextBox1.Modified)
        Assert.True(Main.henkozumi.Visible)
        Return Main.TextBox1.Text
    End Function

    ''' <summary>Types text into a dialog's box and presses its button.</summary>
    Private Shared Function Typed(Of T As Form)(box As Func(Of T, Control), text As String, ok As Func(Of T, Button)) As Action(Of T)
        ' The selectors run only when the dialog shows, because the form instance does not exist
        ' yet when the action is built.
        Return Sub(f)
                   box(f).Text = text
                   ok(f).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub InsertsTheBasics()
        Run(Sub()
                Main.TextBox1.Text = "x"
                ' The caret sits after x, so the skeleton is inserted there, with CR LF line
                ' breaks and an empty line in both head and body.
                Main.TextBox1.Select(1, 0)
                Main.HTML文章の要素ToolStripMenuItem.PerformClick()
                Assert.Equal("x<html>" & vbCrLf & "<head>" & vbCrLf & vbCrLf & "</head>" & vbCrLf & "<body>" & vbCrLf & vbCrLf & "</body>" & vbCrLf & "</html>", Main.TextBox1.Text)
                Assert.True(Main.henkozumi.Visible)
                Assert.Equal("<title>ページ</title>", Insert(Main.ページタイトルToolStripMenuItem,
                    Typed(Of Sonyu_title)(Function(f) f.title, "ページ", Function(f) f.Button1)))
                Assert.Equal("<!-- メモ -->", Insert(Main.コメントToolStripMenuItem1,
                    Typed(Of Sonyu_Comment)(Function(f) f.TextBox1, "メモ", Function(f) f.Button1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertsLayoutAlsoFromFiles()
        Dim text = MakeFile("pre.txt", "一行目 <b>")
        ' The code sample mixes quotes, <, > and & to show which characters get escaped.
        Dim code = MakeFile("code.txt", "s = ""<p>"" & t")
        Run(Sub()
                ' The text is not cleared between items, so the four insertions accumulate; the
                ' marker is hidden before each click, so every item must show it again.
                For Each item In {Main.横罫線ToolStripMenuItem1, Main.強制改行ToolStripMenuItem1, Main.ToolStripMenuItem31, Main.ToolStripMenuItem32}
                    Main.henkozumi.Visible = False
                    item.PerformClick()
                    Assert.True(Main.henkozumi.Visible)
                Next
                ' ToolStripMenuItem31 and ToolStripMenuItem32 insert the same rule and break as
                ' the first two items.
                Assert.Equal("<hr><br><hr><br>", Main.TextBox1.Text)
                Assert.True(Main.TextBox1.Modified)
                Assert.Equal("<p>段落</p>", Insert(Main.段落ToolStripMenuItem1,
                    Typed(Of Sonyu_danrak)(Function(f) f.danrak, "段落", Function(f) f.Button1)))
                ' The chosen file's text is escaped, so "<b>" becomes "&lt;b&gt;", and is wrapped
                ' in pre with CR LF; Button1 browses for the file and ok inserts.
                Assert.Equal("<pre>" & vbCrLf & "一行目 &lt;b&gt;" & vbCrLf & "</pre>", Insert(Of Sonyu_Layout_Sonomama)(Main.文をそのまま表示ToolStripMenuItem,
                    Sub(f)
                        ExpectFile(text)
                        f.Button1.PerformClick()
                        f.ok.PerformClick()
                    End Sub))
                ' Here < and > are escaped and & becomes &amp; while the quotes stay, and the
                ' result sits in code inside pre.
                Assert.Equal("<pre>" & vbCrLf & "<code>" & vbCrLf & "s = ""&lt;p&gt;"" &amp; t" & vbCrLf & "</code>" & vbCrLf & "</pre>", Insert(Of Sonyu_Layout_SauceChord)(Main.ToolStripMenuItem22,
                    Sub(f)
                        ExpectFile(code)
                        f.Button1.PerformClick()
                        f.ok.PerformClick()
                    End Sub))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertsTextDecoration()
        Run(Sub()
                Assert.Equal("<h3>見出し</h3>", Insert(Of Sonyu_moji_size)(Main.見出しToolStripMenuItem,
                    Sub(f)
                        ' The size value picks the heading level: 3 gives h3.
                        f.sizes.Value = 3
                        f.hyoji.Text = "見出し"
                        f.Button1.PerformClick()
                    End Sub))
                Assert.Equal("<i>a</i>", Insert(Main.イタリック体ToolStripMenuItem, Typed(Of Sonyu_moji_italic)(Function(f) f.hyoji, "a", Function(f) f.Button1)))
                Assert.Equal("<tt>a</tt>", Insert(Main.等幅フォントToolStripMenuItem, Typed(Of Sonyu_moji_tohaba)(Function(f) f.hyoji, "a", Function(f) f.Button1)))
                Assert.Equal("<u>a</u>", Insert(Main.下線ToolStripMenuItem, Typed(Of Sonyu_moji_kasen)(Function(f) f.hyoji, "a", Function(f) f.Button1)))
                Assert.Equal("<s>a</s>", Insert(Main.取消線ToolStripMenuItem, Typed(Of Sonyu_moji_torikeshi)(Function(f) f.hyoji, "a", Function(f) f.Button1)))
                Assert.Equal("<blink>a</blink>", Insert(Main.点滅ToolStripMenuItem, Typed(Of Sonyu_moji_tenmetsu)(Function(f) f.hyoji, "a", Function(f) f.Button1)))
                Assert.Equal("<em>a</em>", Insert(Main.強調文字ToolStripMenuItem, Typed(Of Sonyu_moji_emphasis)(Function(f) f.hyoji, "a", Function(f) f.Button1)))
                ' The same emphasis dialog yields strong once lv index 1 is chosen, instead of the
                ' em it gives when lv is left alone.
                Assert.Equal("<strong>a</strong>", Insert(Of Sonyu_moji_emphasis)(Main.強調文字ToolStripMenuItem,
                    Sub(f)
                        f.lv.SelectedIndex = 1
                        f.hyoji.Text = "a"
                        f.Button1.PerformClick()
                    End Sub))
                Assert.Equal("<marquee behavior=""alternate"" direction=""up"" loop=""2"">a</marquee>", Insert(Of Sonyu_moji_scroll)(Main.スクロールToolStripMenuItem,
                    Sub(f)
                        ' The third movement and direction options map to alternate and up; with
                        ' mugen unchecked, kaisu 2 becomes loop="2".
                        f.ugokikata3.Checked = True
                        f.houkou3.Checked = True
                        f.mugen.Checked = False
                        f.kaisu.Value = 2
                        f.hyoji.Text = "a"
                        f.Button1.PerformClick()
                    End Sub))
                Dim face As String = Nothing
                ' Which fonts are listed depends on the machine, so the face is read back from
                ' TextBox1 after choosing the first entry rather than fixed in the test.
                Dim inserted = Insert(Of Sonyu_moji_font)(Main.フォント指定ToolStripMenuItem,
                    Sub(f)
                        Assert.NotEmpty(f.shiyofont.Items)
                        f.shiyofont.SelectedIndex = 0
                        face = f.TextBox1.Text
                        f.hyoji.Text = "a"
                        f.Button1.PerformClick()
                    End Sub)
                Assert.Equal("<font face=""" & face & """>a</font>", inserted)
                ' A non-empty face keeps the comparison from passing with an empty face attribute.
                Assert.NotEmpty(face)
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertsLinksBrowsingForALocalPage()
        Dim page = MakeFile("linked.html", "")
        Run(Sub()
                Assert.Equal("<a href=""" & page & """>先</a>", Insert(Of Sonyu_link)(Main.URLToolStripMenuItem,
                    Sub(f)
                        ' Button3 browses for a local page, and the chosen path goes into href as
                        ' it stands.
                        ExpectFile(page)
                        f.Button3.PerformClick()
                        f.hyoji.Text = "先"
                        f.Button1.PerformClick()
                    End Sub))
                ' Only the address is typed; the dialog adds the mailto: prefix.
                Assert.Equal("<a href=""mailto:me@example.com"">me</a>", Insert(Of Sonyu_mail_link)(Main.メールToolStripMenuItem,
                    Sub(f)
                        f.link.Text = "me@example.com"
                        f.hyoji.Text = "me"
                        f.Button1.PerformClick()
                    End Sub))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertsAnImageWithItsPreview()
        Dim picture = Path.Combine(RunFolder, "picture.png")
        ' A 4 by 3 bitmap is written so that the preview's width can be checked against a known
        ' value.
        Using bitmap As New Bitmap(4, 3)
            bitmap.Save(picture)
        End Using
        Run(Sub()
                Assert.Equal("<img src=""" & picture & """ alt=""絵"">", Insert(Of Sonyu_img)(Main.イメージの挿入ToolStripMenuItem,
                    Sub(f)
                        ExpectFile(picture)
                        f.Button3.PerformClick()
                        Assert.Equal(picture, f.PictureBox1.ImageLocation)
                        ' The preview may still be loading after ImageLocation is set, so messages
                        ' are pumped until an image 4 pixels wide is there or 5000 ms have passed.
                        Dim waited = Stopwatch.StartNew()
                        While (f.PictureBox1.Image Is Nothing OrElse f.PictureBox1.Image.Width <> 4) AndAlso waited.ElapsedMilliseconds < 5000
                            Application.DoEvents()
                        End While
                        Assert.Equal(4, f.PictureBox1.Image.Width)
                        f.hyoji.Text = "絵"
                        f.Button1.PerformClick()
                    End Sub))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertsBackgroundMusicAndPlaysAndStopsIt()
        ' Only a short header text is written; the test checks the play button's caption, not the
        ' sound.
        Dim music = MakeFile("music.mid", "MThd")
        Run(Sub()
                Assert.Equal("<bgsound src=""" & music & """ loop=""3"">", Insert(Of Sony_Multimedia_Ongaku)(Main.音楽の再生ToolStripMenuItem,
                    Sub(f)
                        ' A path to a missing file leaves the button at its play caption; an
                        ' existing file flips it to the stop caption, and a second click flips it
                        ' back.
                        f.link.Text = Path.Combine(RunFolder, "missing.mid")
                        f.Button4.PerformClick()
                        Assert.Equal("再生(&R)", f.Button4.Text)
                        f.link.Text = music
                        f.Button4.PerformClick()
                        Assert.Equal("停止(&S)", f.Button4.Text)
                        f.Button4.PerformClick()
                        Assert.Equal("再生(&R)", f.Button4.Text)
                        ' With mugen unchecked, roop 3 becomes loop="3".
                        f.roop.Value = 3
                        f.Button1.PerformClick()
                    End Sub))
                ' ToolStripMenuItem51 opens the same dialog; ticking mugen writes loop="infinite"
                ' in place of a count.
                Assert.Equal("<bgsound src=""" & music & """ loop=""infinite"">", Insert(Of Sony_Multimedia_Ongaku)(Main.ToolStripMenuItem51,
                    Sub(f)
                        f.link.Text = music
                        f.mugen.Checked = True
                        f.Button1.PerformClick()
                    End Sub))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertsFormObjects()
        Run(Sub()
                Assert.Equal("<form method=""post"" action=""send.cgi"">" & vbNewLine & vbNewLine & "</form>", Insert(Of Sonyu_Object_form)(Main.フォーム範囲ToolStripMenuItem,
                    Sub(f)
                        ' keishiki index 1 selects post and send.cgi becomes the action, and the
                        ' two form tags enclose a blank line.
                        f.keishiki.SelectedIndex = 1
                        f.soushinsaki.Text = "send.cgi"
                        f.Button1.PerformClick()
                    End Sub))
                Assert.Equal("<input type=""text"" name=""n"" value=""v"">", Insert(Of Sonyu_object_textbox)(Main.テキストボックスToolStripMenuItem,
                    Sub(f)
                        f.namae.Text = "n"
                        f.naiyo.Text = "v"
                        f.Button1.PerformClick()
                    End Sub))
                ' Only a name is typed, and the tag carries no value attribute.
                Assert.Equal("<input type=""password"" name=""pw"">", Insert(Main.パスワード入力ボックスToolStripMenuItem,
                    Typed(Of Sony_object_passwordbox)(Function(f) f.namae, "pw", Function(f) f.Button1)))
                ' Shared filler for dialogs that take a name, a value and a label, typing n, v and
                ' 表記 and then pressing OK.
                Dim labelled = Sub(namae As TextBox, data As TextBox, hyoki As TextBox, ok As Button)
                                   namae.Text = "n"
                                   data.Text = "v"
                                   hyoki.Text = "表記"
                                   ok.PerformClick()
                               End Sub
                ' The label follows the input tag as plain text.
                Assert.Equal("<input type=""radio"" name=""n"" value=""v"">表記", Insert(Of Sonyu_object_radio)(Main.ラジオボタンToolStripMenuItem,
                    Sub(f) labelled(f.namae, f.data, f.hyoki, f.Button1)))
                Assert.Equal("<input type=""checkbox"" name=""n"" value=""v"">表記", Insert(Of Sony_object_checkbox)(Main.チェックボックスToolStripMenuItem,
                    Sub(f) labelled(f.namae, f.data, f.hyoki, f.Button1)))
                Assert.Equal("<button type=""reset"" name=""n"" value=""v"">表記</button>", Insert(Of Sonyu_object_button)(Main.ボタンToolStripMenuItem,
                    Sub(f)
                        ' shurui index 1 selects the reset type, and the label goes between the
                        ' button tags.
                        f.shurui.SelectedIndex = 1
                        labelled(f.namae, f.data, f.hyoki, f.Button1)
                    End Sub))
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertsJavaScript()
        Run(Sub()
                ' The script block is inserted directly, with no dialog, as a pair of tags
                ' separated by a blank line.
                Main.スクリプトToolStripMenuItem.PerformClick()
                Assert.Equal("<script>" & vbCrLf & vbCrLf & "</script>", Main.TextBox1.Text)
                Assert.Equal("document.write(""こんにちは"");", Insert(Main.文字の表示ToolStripMenuItem,
                    Typed(Of Sonyu_Script_Mojiretsu)(Function(f) f.TextBox1, "こんにちは", Function(f) f.Button1)))
                Assert.Equal("alert(""注意"");", Insert(Main.メッセージダイアログの表示ToolStripMenuItem1,
                    Typed(Of Sonyu_Script_Messagedialog)(Function(f) f.TextBox1, "注意", Function(f) f.Button1)))
                Assert.Equal("prompt(""名前は？"", ""太郎"");", Insert(Of Sonyu_Script_InputBox)(Main.入力ボックスの表示ToolStripMenuItem,
                    Sub(f)
                        ' The message and the initial value become the two quoted arguments of
                        ' prompt.
                        f.message.Text = "名前は？"
                        f.shokichi.Text = "太郎"
                        f.Button1.PerformClick()
                    End Sub))
                ' ToolStripMenuItem62 opens the same message dialog; pressing OK with nothing
                ' typed still gives an alert with an empty string.
                Assert.Equal("alert("""");", Insert(Of Sonyu_Script_Messagedialog)(Main.ToolStripMenuItem62, Sub(f) f.Button1.PerformClick()))
                Assert.Equal("var x = 5;", Insert(Of Sonyu_Script_Dim)(Main.変数の宣言ToolStripMenuItem,
                    Sub(f)
                        f.namae.Text = "x"
                        ' A number is written unquoted.
                        f.dainyu_suuchi.Value = 5
                        f.Button1.PerformClick()
                    End Sub))
                Assert.Equal("var s = ""abc"";", Insert(Of Sonyu_Script_Dim)(Main.変数の宣言ToolStripMenuItem,
                    Sub(f)
                        ' Ticking mojiretsu switches to the string box, and its value is written
                        ' in quotes.
                        f.mojiretsu.Checked = True
                        f.namae.Text = "s"
                        f.dainyu_moji.Text = "abc"
                        f.Button1.PerformClick()
                    End Sub))
                Dim condition = Insert(Of Sonyu_Script_if)(Main.条件式ToolStripMenuItem,
                    Sub(f)
                        f.taisho.Text = "x"
                        ' enzanshi index 2 is the >= operator.
                        f.enzanshi.SelectedIndex = 2
                        f.joken.Value = 5
                        f.Button1.PerformClick()
                    End Sub)
                ' Only the start and the end are compared, and the middle is left unchecked.
                Assert.StartsWith("if (x >= 5) {" & vbCrLf, condition)
                Assert.EndsWith("} else {" & vbCrLf & vbCrLf & "//条件と不一致な場合に実行したいスクリプトを挿入してください" & vbCrLf & vbCrLf & "}", condition)
                ' A script comment is written as // followed directly by the text.
                Assert.Equal("//メモ", Insert(Main.コメントToolStripMenuItem,
                    Typed(Of Sonyu_Script_Comment)(Function(f) f.TextBox1, "メモ", Function(f) f.Button1)))
            End Sub)
    End Sub
End Class
