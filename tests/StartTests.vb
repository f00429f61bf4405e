''' <summary>
''' Starts the program through its own application object on a new STA thread, with the settings it
''' reads at start already set. It checks that main becomes the visible main form with those
''' settings applied and that the wizard opens over it. The Expect and ExpectMessage calls queue
''' answers before app.Run blocks, and each queued step fires in order when its form or message box
''' shows. The second step drives the exit paths with unsaved text until a successful save lets the
''' program end. Settings are reset whatever happens, and the file checks run after app.Run has
''' returned.
''' </summary>
<Collection("Ui")>
Public Class StartTests

    <Fact>
    Public Sub StartsWithMainAsItsMainFormAppliesSettingsAndShowsTheWizard()
        Dim settings = html_tag_editor.My.MySettings.Default
        Dim saved = MakeFile("start.html", "")
        Dim temp = MakeFile("temp/temp.html", "old preview")
        Dim app = html_tag_editor.My.MyProject.Application
        ' For the three render styles, 1 gives Professional and 2 gives System, as the asserts in
        ' the wizard step show.
        settings.メニュー描画スタイル = 1
        settings.ツールバー描画スタイル = 2
        settings.右クリックメニュー描画スタイル = 1
        settings.ウィザード表示可否 = 1
        settings.使用フォント = New Font(FontFamily.GenericMonospace, 14)
        ' Filled inside the wizard step on the program's thread, and checked on the test thread
        ' after that thread ends.
        Dim shown As html_tag_editor.main = Nothing
        Try
            RunOnNewThread(Sub()
                               Expect(Of html_tag_editor.new_file_wizard)(
                                   Sub(wizard)
                                       shown = CType(app.ApplicationContext.MainForm, html_tag_editor.main)
                                       Assert.Same(html_tag_editor.My.MyProject.Forms.main, shown)
                                       Assert.True(shown.Visible)
                                       Assert.Equal(ToolStripRenderMode.Professional, shown.MenuStrip1.RenderMode)
                                       Assert.Equal(ToolStripRenderMode.System, shown.ToolStrip1.RenderMode)
                                       Assert.Equal(ToolStripRenderMode.Professional, shown.right_click.RenderMode)
                                       Assert.Equal(14, CInt(shown.TextBox1.Font.Size))
                                       ' Cancelling the wizard lets the main-form step, next in
                                       ' the queue, find main.
                                       wizard.cansel.PerformClick()
                                   End Sub)
                               ' Exit with changes: Cancel stays; Yes saves to the named file, removes temp.html and ends.
                               Expect(Of html_tag_editor.main)(
                                   Sub(form)
                                       Expect(Of html_tag_editor.Sonyu_Comment)(Sub(dialog)
                                                                                   dialog.TextBox1.Text = "started"
                                                                                   dialog.Button1.PerformClick()
                                                                               End Sub)
                                       form.コメントToolStripMenuItem1.PerformClick()
                                       Assert.Equal("<!-- started -->", form.TextBox1.Text)
                                       form.TextBox1.Text = "<p>saved at exit</p>"
                                       form.TextBox1.Modified = True
                                       form.filetitle.Text = saved
                                       ' One Cancel for the exit menu item's prompt and one for
                                       ' Close; both keep the form open with its changes.
                                       ExpectMessage(DialogResult.Cancel)
                                       form.終了XToolStripMenuItem1.PerformClick()
                                       ExpectMessage(DialogResult.Cancel)
                                       form.Close()
                                       Assert.True(form.Visible)
                                       ' A save that fails keeps the program open, from the menu and from closing.
                                       form.filetitle.Text = Path.Combine(RunFolder, "no-folder", "page.html")
                                       ' Yes asks to save and OK dismisses the message the failed
                                       ' save shows, so the exit is abandoned.
                                       ExpectMessage(DialogResult.Yes)
                                       ExpectMessage(DialogResult.OK)
                                       form.終了XToolStripMenuItem1.PerformClick()
                                       ExpectMessage(DialogResult.Yes)
                                       ExpectMessage(DialogResult.OK)
                                       form.Close()
                                       Assert.True(form.Visible)
                                       form.filetitle.Text = saved
                                       ' A single Yes: this save succeeds, no message follows, and
                                       ' closing main ends app.Run.
                                       ExpectMessage(DialogResult.Yes)
                                       form.Close()
                                   End Sub)
                               app.Run(New String() {})
                           End Sub)
        Finally
            settings.Reset()
        End Try
        Assert.Equal(0, settings.ウィザード表示可否)
        Assert.NotNull(shown)
        Assert.Equal("<p>saved at exit</p>", ReadFile(saved))
        Assert.False(File.Exists(temp))
    End Sub
End Class
