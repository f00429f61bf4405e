''' <summary>
''' Drives the main form through its edit menu, search window and replace dialog, checking the text
''' box after each command. Answers for dialogs and message boxes are registered with Expect and
''' ExpectMessage before the click that raises them, and the asserts right after each click already
''' see those answers. The Ui collection keeps these classes from running in parallel, since all of
''' them act on the shared Main form.
''' </summary>
<Collection("Ui")>
Public Class EditTests

    <Fact>
    Public Sub UndoCutCopyPasteAndSelectAll()
        Run(Sub()
                Dim box = Main.TextBox1
                box.Text = "abc def"
                ' Cutting the first three characters of "abc def" leaves " def"; the caret then
                ' goes to the end, so the paste appends "abc".
                box.Select(0, 3)
                Main.切り取りTToolStripMenuItem1.PerformClick()
                Assert.Equal(" def", box.Text)
                box.Select(box.TextLength, 0)
                Main.貼り付けPToolStripMenuItem1.PerformClick()
                Assert.Equal(" defabc", box.Text)
                ' Undo takes back only the paste, not the earlier cut.
                Main.元に戻すUToolStripMenuItem1.PerformClick()
                Assert.Equal(" def", box.Text)
                Main.すべて選択AToolStripMenuItem1.PerformClick()
                Assert.Equal(" def", box.SelectedText)
                Main.コピーCToolStripMenuItem1.PerformClick()
                box.Select(0, 0)
                ' With " def" copied and the caret at 0, this item is expected to paste, giving "
                ' def def".
                Main.ToolStripMenuItem20.PerformClick()
                Assert.Equal(" def def", box.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FindsNextAndPreviousAndReportsNoMoreAtEitherEnd()
        Run(Sub()
                Dim box = Main.TextBox1
                box.Text = "<p>a</p><p>b</p>"
                box.Select(0, 0)
                Main.検索ToolStripMenuItem.PerformClick()
                Dim search = Application.OpenForms.OfType(Of html_tag_editor.Search)().Single()
                ' The Search menu item stays disabled while the search window is open and is
                ' enabled again only after btnClose.
                Assert.False(Main.検索ToolStripMenuItem.Enabled)
                search.TextBox1.Text = "<p>"
                search.btnNext.PerformClick()
                Assert.Equal(0, box.SelectionStart)
                search.btnNext.PerformClick()
                ' "<p>" sits at 0 and 8; a third search from 8 finds nothing and reports it in a
                ' message, and btnPrev then goes back to 0.
                Assert.Equal(8, box.SelectionStart)
                Dim heard As String = Nothing
                ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                search.btnNext.PerformClick()
                Assert.Equal("'<p>'が見つかりません", heard)
                search.btnPrev.PerformClick()
                Assert.Equal(0, box.SelectionStart)
                heard = Nothing
                ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                search.btnPrev.PerformClick()
                Assert.Equal("'<p>'が見つかりません", heard)
                search.btnClose.PerformClick()
                Assert.True(Main.検索ToolStripMenuItem.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReplacesAllAfterConfirmingAndIgnoresAnEmptySearch()
        Run(Sub()
                Dim box = Main.TextBox1
                box.Text = "<b>x</b><b>y</b>"
                Dim heard As String = Nothing
                Expect(Of html_tag_editor.Displace)(Sub(f)
                                                        f.TextBox1.Text = "b>"
                                                        f.TextBox2.Text = "strong>"
                                                        f.btnOK.PerformClick()
                                                    End Sub)
                ExpectMessage(DialogResult.OK, Sub(text) heard = text)
                Main.置換ToolStripMenuItem.PerformClick()
                ' "b>" ends both the opening and the closing tags, so four occurrences are
                ' replaced, and only after the confirmation is answered OK.
                Assert.Equal("""b>""を、すべて""strong>""に置き換えますか？", heard)
                Assert.Equal("<strong>x</strong><strong>y</strong>", box.Text)
                Assert.True(Main.henkozumi.Visible)

                ' The second opening, from the other replace menu item, shows the previous search
                ' text again; an emptied search then leaves the text unchanged.
                Expect(Of html_tag_editor.Displace)(Sub(f)
                                                        Assert.Equal("b>", f.TextBox1.Text)
                                                        f.TextBox1.Text = ""
                                                        f.btnOK.PerformClick()
                                                    End Sub)
                Main.置き換えToolStripMenuItem.PerformClick()
                Assert.Equal("<strong>x</strong><strong>y</strong>", box.Text)
            End Sub)
    End Sub
End Class
