Imports System.Net

<Collection("Ui")>
Public Class FileTests

    <Fact>
    Public Sub NewAsksToSaveChangesYesNoOrCancel()
        ' An empty file with a real path, used as the save target once filetitle names it.
        Dim named = MakeFile("new.html", "")
        Run(Sub()
                Dim heard As String = Nothing
                Main.TextBox1.Text = "<p>draft</p>"
                Main.TextBox1.Modified = True
                ' Cancel on the save prompt abandons the new command and keeps the draft; the
                ' prompt names the page by the untitled title 無題.
                ExpectMessage(DialogResult.Cancel, Sub(text) heard = text)
                Main.新規作成NToolStripMenuItem1.PerformClick()
                Assert.Equal("無題の内容は変更されています。" & vbCr & vbCr & "変更を保存しますか？", heard)
                Assert.Equal("<p>draft</p>", Main.TextBox1.Text)

                ' No discards the draft without saving; the toolbar button takes the same path as
                ' the menu item and clears Modified.
                ExpectMessage(DialogResult.No)
                Main.新規作成NToolStripButton.PerformClick()
                Assert.Equal("", Main.TextBox1.Text)
                Assert.False(Main.TextBox1.Modified)

                Main.TextBox1.Text = "<p>kept</p>"
                Main.TextBox1.Modified = True
                Main.filetitle.Text = named
                ' With filetitle naming a file, Yes writes the text there directly, with no file
                ' dialog queued, before the editor is cleared and the title goes back to 無題.
                ExpectMessage(DialogResult.Yes)
                Main.新規作成NToolStripMenuItem1.PerformClick()
                Assert.Equal("<p>kept</p>", ReadFile(named))
                Assert.Equal("", Main.TextBox1.Text)
                Assert.Equal("無題", Main.filetitle.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpensAShiftJisHtmlFile()
        Dim page = MakeFile("open.html", "<p>日本語のページ</p>")
        Run(Sub()
                ExpectFile(page)
                Main.開くOToolStripMenuItem1.PerformClick()
                Assert.Equal("<p>日本語のページ</p>", Main.TextBox1.Text)
                Assert.Equal(page, Main.filetitle.Text)
                ' A freshly opened page counts as unchanged, so the changed marker is hidden.
                Assert.False(Main.henkozumi.Visible)

                ' Changes to an untitled page: Yes saves them through the save dialog, then opens.
                For Each open As ToolStripItem In {Main.開くOToolStripMenuItem1, Main.開くOToolStripButton}
                    ' Each item saves to its own file named after it, so the second round cannot
                    ' pass by reading what the first one wrote.
                    Dim saved = Path.Combine(RunFolder, open.Name & ".html")
                    Main.filetitle.Text = "無題"
                    Main.TextBox1.Text = "<p>changed</p>"
                    Main.TextBox1.Modified = True
                    ExpectMessage(DialogResult.Yes)
                    ' The two file answers are queued in the order the dialogs open: the save
                    ' dialog for the untitled page first, then the open dialog.
                    ExpectFile(saved)
                    ExpectFile(page)
                    open.PerformClick()
                    Assert.Equal("<p>changed</p>", ReadFile(saved))
                    Assert.Equal("<p>日本語のページ</p>", Main.TextBox1.Text)
                    Assert.Equal(page, Main.filetitle.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub DropTakesHtmlAndHtmFilesAndRefusesOthers()
        Dim htm = MakeFile("drop.htm", "<p>落とした</p>")
        Dim txt = MakeFile("drop.txt", "text")
        Run(Sub()
                ' Handler is given the form, the name of its drop handler and built event args,
                ' since a drop cannot be done by clicking.
                Handler(Main, "TextBox1_DragDrop", Drop(htm))
                Assert.Equal("<p>落とした</p>", Main.TextBox1.Text)
                Assert.Equal(htm, Main.filetitle.Text)

                Dim heard As String = Nothing
                ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                Handler(Main, "TextBox1_DragDrop", Drop(txt))
                ' A .txt drop is refused with a message and leaves the title as it was.
                Assert.Equal("ファイル形式が無効です。", heard)
                Assert.Equal(htm, Main.filetitle.Text)

                ' Unsaved changes: Cancel keeps them; Yes saves them, then the page is loaded.
                Dim named = MakeFile("drop-named.html", "")
                Main.filetitle.Text = named
                Main.TextBox1.Text = "<p>changed</p>"
                Main.TextBox1.Modified = True
                ' Cancel on the save prompt abandons the drop, and the changes stay in the editor.
                ExpectMessage(DialogResult.Cancel)
                Handler(Main, "TextBox1_DragDrop", Drop(htm))
                Assert.Equal("<p>changed</p>", Main.TextBox1.Text)
                ExpectMessage(DialogResult.Yes)
                Handler(Main, "TextBox1_DragDrop", Drop(htm))
                Assert.Equal("<p>changed</p>", ReadFile(named))
                Assert.Equal("<p>落とした</p>", Main.TextBox1.Text)

                ' A folder is reported, not thrown.
                heard = Nothing
                ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                ' Only the presence of a message is checked for a folder drop, not its wording;
                ' the loaded page must survive.
                Handler(Main, "TextBox1_DragDrop", Drop(RunFolder))
                Assert.NotNull(heard)
                Assert.Equal("<p>落とした</p>", Main.TextBox1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Wraps the path in FileDrop data as a one-element string array; key state and both
    ''' coordinates are 0, and the allowed and current effects are both Copy.
    ''' </summary>
    Private Shared Function Drop(file As String) As DragEventArgs
        Dim data As New DataObject(DataFormats.FileDrop, New String() {file})
        Return New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
    End Function

    <Fact>
    Public Sub SavesInPlaceAndSavesAs()
        Dim named = MakeFile("save.html", "")
        Dim other = Path.Combine(RunFolder, "saved-as.html")
        Run(Sub()
                Main.filetitle.Text = named
                Main.TextBox1.Text = "<p>上書き</p>"
                Main.TextBox1.Modified = True
                ' A titled page is saved in place with no dialog, and Modified is cleared
                ' afterwards.
                Main.上書き保存SToolStripButton.PerformClick()
                Assert.Equal("<p>上書き</p>", ReadFile(named))
                Assert.False(Main.TextBox1.Modified)

                ' Save As asks for a path even though the page has a title, and the title then
                ' follows the new file.
                ExpectFile(other)
                Main.名前を付けて保存AToolStripMenuItem1.PerformClick()
                Assert.Equal("<p>上書き</p>", ReadFile(other))
                Assert.Equal(other, Main.filetitle.Text)

                For Each save As ToolStripItem In {Main.上書き保存SToolStripButton, Main.上書き保存SToolStripMenuItem1}
                    Dim untitled = Path.Combine(RunFolder, save.Name & ".html")
                    Main.filetitle.Text = "無題"
                    Main.TextBox1.Modified = True
                    ' The marker is shown first so that its being hidden afterwards proves the
                    ' save reset it; with the title 無題, both save items fall back to the save
                    ' dialog.
                    Main.henkozumi.Visible = True
                    ExpectFile(untitled)
                    save.PerformClick()
                    Assert.Equal("<p>上書き</p>", ReadFile(untitled))
                    Assert.Equal(untitled, Main.filetitle.Text)
                    Assert.False(Main.henkozumi.Visible)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub SavesOpensAndDeletesATemplate()
        ' The test expects template_save to write the entered name plus .tem into a template
        ' folder under RunFolder.
        Dim saved = Path.Combine(RunFolder, "template", "mine.tem")
        Run(Sub()
                Dim heard As String = Nothing
                Main.TextBox1.Text = "<h1>見出し</h1>"
                ' Three answers are queued in the order needed: the first dialog is confirmed with
                ' no name, the warning is acknowledged, and a second template_save dialog then
                ' gets the name mine, all from one menu click.
                Expect(Of html_tag_editor.template_save)(Sub(f) f.Button1.PerformClick())
                ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                Expect(Of html_tag_editor.template_save)(Sub(f)
                                                             f.TextBox1.Text = "mine"
                                                             f.Button1.PerformClick()
                                                         End Sub)
                Main.テンプレートとして保存ToolStripMenuItem.PerformClick()
                Assert.Equal("名前を入力して下さい。", heard)
                Assert.Equal("<h1>見出し</h1>", ReadFile(saved))

                Main.TextBox1.Text = ""
                Expect(Of html_tag_editor.template)(Sub(f)
                                                        f.ListBox1.SelectedItem = saved
                                                        f.Button1.PerformClick()
                                                    End Sub)
                Main.テンプレートを開くToolStripMenuItem.PerformClick()
                Assert.Equal("<h1>見出し</h1>", Main.TextBox1.Text)
                ' Loading a template counts as an unsaved change.
                Assert.True(Main.TextBox1.Modified)

                ' One menu click covers the whole delete round: Button3 deletes the selection
                ' after a Yes, and the list dialog then opens again without the deleted file.
                Expect(Of html_tag_editor.template)(Sub(f)
                                                        f.ListBox1.SelectedItem = saved
                                                        f.Button3.PerformClick()
                                                    End Sub)
                ExpectMessage(DialogResult.Yes)
                Expect(Of html_tag_editor.template)(Sub(f)
                                                        Assert.DoesNotContain(saved, f.ListBox1.Items.Cast(Of String)())
                                                        f.Close()
                                                    End Sub)
                Main.テンプレートを開くToolStripMenuItem.PerformClick()
                Assert.False(File.Exists(saved))
            End Sub)
    End Sub

    <Fact>
    Public Sub WizardBuildsThePageWithAndWithoutATemplateAndLoadsIt()
        ' The template sits in the template folder so that the wizard's list contains it.
        Dim template = MakeFile("template/wizard.tem", "<p>テンプレート</p>")
        Dim withTemplate = Path.Combine(RunFolder, "wizard1.html")
        Dim without = Path.Combine(RunFolder, "wizard2.html")
        Run(Sub()
                Expect(Of html_tag_editor.new_file_wizard)(Sub(f) Walk(f, template, withTemplate))
                Main.ToolStripMenuItem8.PerformClick()
                ' Expected start of every wizard page: the head carries the entered title, and the
                ' body tag is followed by an empty line.
                Dim page = "<html>" & vbNewLine & "<head>" & vbNewLine & "<title>題名</title>" & vbNewLine & "</head>" & vbNewLine & "<body>" & vbNewLine & vbNewLine
                Assert.Equal(page & "<p>テンプレート</p>" & vbNewLine & vbNewLine & "</body>" & vbNewLine & "</html>", ReadFile(withTemplate))
                Assert.Equal(ReadFile(withTemplate), Main.TextBox1.Text)
                Assert.Equal(withTemplate, Main.filetitle.Text)

                Expect(Of html_tag_editor.new_file_wizard)(Sub(f) Walk(f, Nothing, without))
                Main.ToolStripMenuItem8.PerformClick()
                ' Without a template, the body holds only the blank lines around where template
                ' text would go.
                Assert.Equal(page & vbNewLine & vbNewLine & "</body>" & vbNewLine & "</html>", ReadFile(without))
            End Sub)
    End Sub

    ''' <summary>
    ''' Walks every wizard page by pressing go: the template list, the title, then the save path,
    ''' where an empty path and a path into a missing folder must each be refused with a message
    ''' before the real target is accepted.
    ''' </summary>
    Private Shared Sub Walk(wizard As html_tag_editor.new_file_wizard, template As String, target As String)
        wizard.go.PerformClick()
        Assert.Contains(Path.Combine(RunFolder, "template", "wizard.tem"), wizard.use_template_listbox.Items.Cast(Of String)())
        ' Without a template: one is chosen, then テンプレートを使わない is ticked.
        wizard.use_template_listbox.SelectedItem = If(template, wizard.use_template_listbox.Items(0))
        wizard.notemplate_checkbox.Checked = template Is Nothing
        wizard.go.PerformClick()
        wizard.title_inputbox.Text = "題名"
        wizard.go.PerformClick()
        Dim heard As String = Nothing
        ExpectMessage(DialogResult.OK, Sub(text) heard = text)
        wizard.go.PerformClick()
        Assert.Equal("ファイルの保存先を直接入力するかディレクトリを参照して指定して下さい。", heard)
        ExpectMessage(DialogResult.OK, Sub(text) heard = text)
        wizard.savepas_inputbox.Text = Path.Combine(RunFolder, "no-folder", "page.html")
        wizard.go.PerformClick()
        Assert.Equal("指定されたパスには保存できません。", heard)
        wizard.savepas_inputbox.Text = target
        wizard.go.PerformClick()
    End Sub

    <Fact>
    Public Sub GetsAPageSourceFromAUrl()
        Dim listener As New HttpListener()
        ' The port is 20000 plus the process id modulo 20000, so it lies between 20000 and 39999;
        ' process id 45123 gives 25123.
        Dim url = "http://127.0.0.1:" & (20000 + Process.GetCurrentProcess().Id Mod 20000) & "/"
        listener.Prefixes.Add(url)
        listener.Start()
        ' The callback serves a single request, writing the text as Shift-JIS bytes without a
        ' content type header.
        listener.BeginGetContext(Sub(result)
                                     Dim context = listener.EndGetContext(result)
                                     Dim body = System.Text.Encoding.GetEncoding("shift_jis").GetBytes("<p>取得したページ</p>")
                                     context.Response.OutputStream.Write(body, 0, body.Length)
                                     context.Response.Close()
                                 End Sub, Nothing)
        Try
            Run(Sub()
                    Main.TextBox1.Text = "old"
                    Dim heard As String = Nothing
                    ' The first sauce dialog is confirmed with an empty URL, which yields the
                    ' warning; a second sauce dialog then fetches from the listener.
                    Expect(Of html_tag_editor.sauce)(Sub(f)
                                                         f.url.Text = ""
                                                         f.ok.PerformClick()
                                                     End Sub)
                    ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                    Expect(Of html_tag_editor.sauce)(Sub(f)
                                                         f.url.Text = url
                                                         f.ok.PerformClick()
                                                     End Sub)
                    Main.URLを指定ToolStripMenuItem.PerformClick()
                    Assert.Equal("取得するURLが入力されていません。", heard)
                    Assert.Equal("<p>取得したページ</p>", Main.TextBox1.Text)
                    ' The fetched source replaces the old text and counts as an unsaved change.
                    Assert.True(Main.TextBox1.Modified)
                End Sub)
        Finally
            ' Closing in Finally frees the port even when an assertion inside Run fails.
            listener.Close()
        End Try
    End Sub
End Class
