Imports html_tag_editor

<Collection("Ui")>
Public Class ToolTests

    ''' <summary>
    ''' The shared default settings object; tests that change it call Reset in Finally, so the next
    ''' test in the Ui collection starts from defaults.
    ''' </summary>
    Private Shared ReadOnly Settings As html_tag_editor.My.MySettings = html_tag_editor.My.MySettings.Default

    <Fact>
    Public Sub PreviewsInTheBuiltInBrowserAndLeavesThePreview()
        ' Run has already cleared the editor and selected TabPage1, so the text set here is all
        ' the preview receives.
        Run(Sub()
                Main.TextBox1.Text = "<p>見本</p>"
                ' The preview writes the editor text to temp\temp.html under the run folder and
                ' switches to TabPage2.
                Main.プレビュータブToolStripMenuItem.PerformClick()
                Dim temp = Path.Combine(RunFolder, "temp", "temp.html")
                Assert.Same(Main.TabPage2, Main.TabControl1.SelectedTab)
                Assert.Equal("<p>見本</p>", ReadFile(temp))
                Assert.True(Main.ページを更新ToolStripMenuItem.Available)
                ' ToolStripButton1, goback and gostep are only clicked here; nothing about their
                ' effect is asserted, just that they do not throw.
                Main.ToolStripButton1.PerformClick()
                Main.goback.PerformClick()
                Main.gostep.PerformClick()
                ' Ending the preview returns to TabPage1 and empties temp_url.
                Main.プレビューを終了するToolStripMenuItem.PerformClick()
                Assert.Same(Main.TabPage1, Main.TabControl1.SelectedTab)
                Assert.Equal("", Main.temp_url.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreviewsInInternetExplorer()
        ' Clears any earlier log, so the Wait below returns only what this launch wrote.
        TakeStubLog()
        Run(Sub()
                Main.TextBox1.Text = "<p>IE</p>"
                Main.InternetExplorerで確認ToolStripMenuItem.PerformClick()
                Assert.Equal("<p>IE</p>", ReadFile(Path.Combine(RunFolder, "temp", "temp.html")))
            End Sub)
        ' The launched program writes its line after Run has returned, so Wait polls for the log
        ' file.
        Assert.Matches("iexplore stand-in: .*temp.html", Wait())
    End Sub

    ''' <summary>The stand-ins' reports, once a started one has written them.</summary>
    Private Shared Function Wait() As String
        ' WaitFor gives up after five seconds without failing, and TakeStubLog then returns an
        ' empty string, so a launch that never happened fails at the caller's assert; the 100 ms
        ' sleep gives the writer time to finish.
        WaitFor(Function() File.Exists(StubLog))
        Threading.Thread.Sleep(100)
        Return TakeStubLog()
    End Function

    <Fact>
    Public Sub SetsUpExternalToolsAndRunsThemFromTheMenu()
        ' Four folders above the test assembly's folder, stubs\iexplore is the program that tool 1
        ' is set to.
        Dim stub = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(ToolTests).Assembly.Location), "..", "..", "..", "..", "stubs", "iexplore"))
        Dim missing = Path.Combine(RunFolder, "missing-tool")
        TakeStubLog()
        Try
            Run(Sub()
                    ' With no tool set, the drop-down shows mitorok and hides tool1.
                    Main.ToolStripMenuItem13.ShowDropDown()
                    Assert.True(Main.mitorok.Visible)
                    Assert.False(Main.tool1.Visible)
                    Main.ToolStripMenuItem13.HideDropDown()
                    ' Queued before the menu click below opens the settings form; the ExpectFile
                    ' answers the file dialog that sansho1 opens, which is how tool 1's path
                    ' becomes stub.
                    Expect(Of Outside_Tool)(Sub(f)
                                                ExpectFile(stub)
                                                f.sansho1.PerformClick()
                                                f.hyoki1.Text = "ブラウザ"
                                                f.hyoki2.Text = "ない"
                                                ' Tool 2 gets a path that does not exist, so that
                                                ' clicking it later reaches the not-found message.
                                                f.pas2.Text = missing
                                                f.Button1.PerformClick()
                                            End Sub)
                    Main.外部ツールの設定ToolStripMenuItem.PerformClick()
                    Assert.Equal(stub, Settings.ツール１パス)
                    ' Second visit: pas1 is cleared and Button2 clicked, and the unchanged path
                    ' asserted after it shows the cleared text was not stored.
                    Expect(Of Outside_Tool)(Sub(f)
                                                Assert.Equal("ブラウザ", f.hyoki1.Text)
                                                f.pas1.Text = ""
                                                f.Button2.PerformClick()
                                            End Sub)
                    Main.外部ツールの設定ToolStripMenuItem.PerformClick()
                    Assert.Equal(stub, Settings.ツール１パス)

                    Main.ToolStripMenuItem13.ShowDropDown()
                    Assert.False(Main.mitorok.Visible)
                    Assert.Equal("ブラウザ", Main.tool1.Text)
                    ' tool1 starts stub, whose log line is checked after Run returns.
                    Main.tool1.PerformClick()
                    Dim heard As String = Nothing
                    ' Captures the message shown for the missing tool 2; its text puts the path in
                    ' double quotes.
                    ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                    Main.tool2.PerformClick()
                    Assert.Equal("""" & missing & """が見つかりません。", heard)
                    Main.ToolStripMenuItem13.HideDropDown()
                End Sub)
        Finally
            Settings.Reset()
        End Try
        ' Waited on after Run, since the started program writes its line on its own time.
        Assert.Equal("iexplore stand-in: " & vbLf, Wait())
    End Sub
    <Fact>
    Public Sub DeletesBrowserTracesOnTheOptionsTraceTabAfterTheAdministratorCheck()
        TakeStubLog()
        Run(Sub()
                Dim heard As String = Nothing
                ' The form opens on TabPage3, and Button5 with nothing checked only shows a
                ' message.
                Expect(Of Internet_Impression_Delete)(
                    Sub(f)
                        Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
                        ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                        f.Button5.PerformClick()
                        Assert.Equal("削除する項目が選択されていません。", heard)
                        ' Button6 and Button7 are clicked with no asserted effect before items 0
                        ' and 2 are checked.
                        f.Button6.PerformClick()
                        f.Button7.PerformClick()
                        f.koumoku.SetItemChecked(0, True)
                        f.koumoku.SetItemChecked(2, True)
                        ' Yes confirms the deletion; the log then holds one IsUserAnAdmin call and
                        ' one ClearMyTracksByProcess call per checked item, 8 for item 0 and 16
                        ' for item 2.
                        ExpectMessage(DialogResult.Yes)
                        ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                        f.Button5.PerformClick()
                        Assert.Equal("ブラウザーの痕跡削除が完了しました。", heard)
                        f.Button2.PerformClick()
                    End Sub)
                Main.ブラウザーの痕跡削除ToolStripMenuItem.PerformClick()
            End Sub)
        ' Read directly rather than through Wait, so these calls have to be logged before Run
        ' returns.
        Assert.Equal("shell32 stand-in: IsUserAnAdmin 1" & vbLf &
                     "RunDll32 stand-in: InetCpl.cpl,ClearMyTracksByProcess 8" & vbLf &
                     "RunDll32 stand-in: InetCpl.cpl,ClearMyTracksByProcess 16" & vbLf, TakeStubLog())
    End Sub

    <Fact>
    Public Sub StartsTheCompanionProgramsWhenSetToRunThemOutside()
        TakeStubLog()
        Dim traces As String = Nothing
        Run(Sub()
                ' The first click checks the item; the Finally clicks it again, so later tests
                ' open the companion forms inside the program.
                Main.外部アプリケーションとして起動するToolStripMenuItem.PerformClick()
                Try
                    Assert.True(Main.外部アプリケーションとして起動するToolStripMenuItem.Checked)
                    Main.ブラウザーの痕跡削除ToolStripMenuItem.PerformClick()
                    ' Taken between the two launches so each log line is checked on its own.
                    traces = Wait()
                    Main.らくらくHTA変換ToolStripMenuItem.PerformClick()
                Finally
                    Main.外部アプリケーションとして起動するToolStripMenuItem.PerformClick()
                End Try
            End Sub)
        Assert.Equal("ブラウザーの痕跡削除.exe stand-in: started " & vbLf, traces)
        Assert.Equal("らくらくHTA変換.exe stand-in: started " & vbLf, Wait())
    End Sub

    <Fact>
    Public Sub ConvertsAnHtmlFileToHtaReplacingOnlyTheHeadersTrueAndFalse()
        ' The words True and False in the body must come through unchanged in the .hta.
        Dim page = MakeFile("page.html", "<p>True or False</p>")
        Dim hta = Path.Combine(RunFolder, "page.hta")
        Run(Sub()
                Dim heard As String = Nothing
                Expect(Of RakuRakuHenkan)(
                    Sub(f)
                        ' Clicking henkan with no path asks whether to choose one; Cancel declines
                        ' and nothing is converted.
                        ExpectMessage(DialogResult.Cancel, Sub(text) heard = text)
                        f.henkan.PerformClick()
                        Assert.Equal("HTAに変換するHTMLファイルが指定されていません。" & vbCrLf & "HTMLファイルを指定しますか？", heard)
                        f.pas.Text = page
                        f.namae.Text = "アプリ"
                        f.MaskedTextBox1.Text = "1234"
                        ' An .htm name in the save dialog gives the captured refusal message and
                        ' then a second dialog, which gets page.hta; the final OK dismisses the
                        ' message that follows.
                        ExpectFile(Path.Combine(RunFolder, "page.htm"))
                        ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                        ExpectFile(hta)
                        ExpectMessage(DialogResult.OK)
                        f.henkan.PerformClick()
                        Assert.Equal("HTMLアプリケーション以外での変換は実行できません。", heard)
                        f.syuuryo.PerformClick()
                    End Sub)
                Main.らくらくHTA変換ToolStripMenuItem.PerformClick()
            End Sub)
        ' Attributes are separated by CRLF, and the original body follows the closing /> with no
        ' line break.
        Assert.Equal("<hta:application" & vbCrLf & "applicationname=""アプリ""" & vbCrLf & "icon=""""" & vbCrLf & "version=""1.2.3.4""" & vbCrLf &
                     "border=""thick""" & vbCrLf & "borderStyle=""normal""" & vbCrLf & "windowState=""normal""" & vbCrLf & "scroll=""yes""" & vbCrLf &
                     "caption=""yes""" & vbCrLf & "contextMenu=""no""" & vbCrLf & "innerBorder=""no""" & vbCrLf & "navigable=""yes""" & vbCrLf &
                     "showInTaskBar=""yes""" & vbCrLf & "singleInstance=""no""" & vbCrLf & "maximizeButton=""yes""" & vbCrLf & "minimizeButton=""yes""" & vbCrLf &
                     "/><p>True or False</p>", ReadFile(hta))
    End Sub

    <Fact>
    Public Sub ShowsFileInformationAndSetsTheFilesTimeStamp()
        ' Five Shift_JIS bytes, so the form reports 5 Byte.
        Dim page = MakeFile("info.html", "12345")
        Dim stamp As New DateTime(2020, 1, 2, 3, 4, 5)
        Run(Sub()
                Dim heard As String = Nothing
                Main.filetitle.Text = page
                Expect(Of File_Information)(
                    Sub(f)
                        Assert.Equal("info.html", f.file_name.Text)
                        Assert.Equal("5 Byte", f.file_size.Text)
                        ' Queued from inside the File_Information step, before f.Button1 opens the
                        ' time stamp form.
                        Expect(Of Time_Stamp_Setting)(Sub(t)
                                                          Assert.Equal(page, t.file.Text)
                                                          t.koushindata.Value = stamp
                                                          ' Button2 applies the chosen time to page; the file
                                                          ' is then moved away so that Button1 fails and shows
                                                          ' the captured message, and it is moved back before
                                                          ' Button3.
                                                          t.Button2.PerformClick()
                                                          File.Move(page, page & ".gone")
                                                          ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                                                          t.Button1.PerformClick()
                                                          Assert.Equal("タイムスタンプの設定に失敗しました。", heard)
                                                          File.Move(page & ".gone", page)
                                                          t.Button3.PerformClick()
                                                      End Sub)
                        f.Button1.PerformClick()
                        f.tojiru.PerformClick()
                    End Sub)
                Main.ファイル情報ToolStripMenuItem.PerformClick()
                ' Checked after the forms have closed: the time set by Button2 stayed on the file.
                Assert.Equal(stamp, File.GetLastWriteTime(page))

                ' With the title 無題 the file counts as unsaved, so the size reads (未保存) and
                ' Button1 shows a message instead of the time stamp form.
                Main.filetitle.Text = "無題"
                Expect(Of File_Information)(
                    Sub(f)
                        Assert.Equal("(未保存)", f.file_size.Text)
                        ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                        f.Button1.PerformClick()
                        f.tojiru.PerformClick()
                    End Sub)
                ' Clicking filetitle itself opens the same information form.
                Main.filetitle.PerformClick()
                Assert.Equal("ファイルのタイムスタンプを設定するにはファイルを保存する必要があります。", heard)
            End Sub)
    End Sub

    <Fact>
    Public Sub SavesOptionsAppliesThemAndReadsThemBack()
        Try
            Run(Sub()
                    Expect(Of Optio)(
                        Sub(f)
                            ' gyou starts unchecked because Settings is at its defaults.
                            Assert.False(f.gyou.Checked)
                            f.gyou.Checked = True
                            f.Scr.Checked = True
                            f.bar.Checked = True
                            f.tooltip.Checked = True
                            ' Menu index 2 gives System and toolbar index 1 gives Professional, as
                            ' asserted once Button1 has applied them.
                            f.menubarsty.SelectedIndex = 2
                            f.toolbarsty.SelectedIndex = 1
                            f.migikurikkumenusty.SelectedIndex = 2
                            f.fontjo.Font = New Font(FontFamily.GenericMonospace, 16)
                            f.Button1.PerformClick()
                        End Sub)
                    Main.オプションOToolStripMenuItem1.PerformClick()
                    Assert.Equal(ToolStripRenderMode.System, Main.MenuStrip1.RenderMode)
                    Assert.Equal(ToolStripRenderMode.Professional, Main.ToolStrip1.RenderMode)
                    Assert.Equal(ToolStripRenderMode.System, Main.right_click.RenderMode)
                    Assert.Equal(16, CInt(Settings.使用フォント.Size))

                    ' Reload reads the stored settings back, so the asserts show Button1 saved the
                    ' values as well as applying them.
                    Settings.Reload()
                    ' The three boxes checked above are each stored as 1.
                    Assert.Equal(1, Settings.スクリプトエラー表示有無)
                    Assert.Equal(1, Settings.スクロールバー)
                    Assert.Equal(1, Settings.ツールチップ非表示)
                    Expect(Of Optio)(
                        Sub(f)
                            Assert.True(f.gyou.Checked)
                            Assert.False(f.kidouji.Checked)
                            Assert.Equal(2, f.menubarsty.SelectedIndex)
                            Assert.Equal(16, CInt(f.fontjo.Font.Size))
                            ' Button2 closes the form after only reading it.
                            f.Button2.PerformClick()
                        End Sub)
                    Main.オプションOToolStripMenuItem1.PerformClick()
                    ' The preview's properties are checked with TabPage2 selected: script errors
                    ' are suppressed and the scroll bars are off, following the stored 1s.
                    Main.TabControl1.SelectedTab = Main.TabPage2
                    Assert.True(Main.Preview.ScriptErrorsSuppressed)
                    Assert.False(Main.Preview.ScrollBarsEnabled)
                    Main.TabControl1.SelectedTab = Main.TabPage1
                    ' With gyou checked, the editor wraps words.
                    Assert.True(Main.TextBox1.WordWrap)
                End Sub)
        Finally
            ' Reset restores defaults, and Run puts the editor back on TabPage1 in case a failure
            ' left the preview tab selected.
            Settings.Reset()
            Run(Sub() Main.TabControl1.SelectedTab = Main.TabPage1)
        End Try
    End Sub
End Class
