' Event handlers for the main form's menus and context menus. Most handlers do one of two things:
' open a modal dialog form and dispose it when it closes, or put a fixed HTML snippet into
' TextBox1 and mark the document changed with TextBox1.Modified and henkozumi. The tools menu is
' rebuilt from five pairs of path and caption settings each time it opens, and each item starts
' its stored path with Process.Start. Search and replace share the form's StrFind and strReplace
' fields with the Search and Displace dialogs, and EditFindNext and EditFindPrev read StrFind to
' search from the current selection. Other handlers drive the Preview control, switch tabs, and
' apply render-mode settings at load.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every time the tools menu drops down, so edits to the tool settings show up the next
    ''' time it opens without a restart. btn is a flag that any non-empty path sets to 1. For
    ''' example, if only the third path is set, tool3 shows with its caption, the other four stay
    ''' hidden, and mitorok is hidden.
    ''' </summary>
    Private Sub ToolStripMenuItem13_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.DropDownOpened

        Dim btn As Integer
        btn = 0

        Cursor = Cursors.WaitCursor

        ' Every item is hidden first, so a tool whose path was cleared does not stay listed.
        tool1.Visible = False
        tool2.Visible = False
        tool3.Visible = False
        tool4.Visible = False
        tool5.Visible = False

        ' Only the path setting decides whether an item is shown. The caption setting is copied in
        ' as it stands, even when it is empty.
        If My.Settings.ツール１パス <> "" Then
            ' mitorok is hidden inside each block, so any single registered tool is enough to
            ' remove it.
            mitorok.Visible = False
            tool1.Visible = True
            tool1.Text = My.Settings.ツール１表記
            btn = 1
        End If

        If My.Settings.ツール２パス <> "" Then
            mitorok.Visible = False
            tool2.Visible = True
            tool2.Text = My.Settings.ツール２表記
            btn = 1
        End If

        If My.Settings.ツール３パス <> "" Then
            mitorok.Visible = False
            tool3.Visible = True
            tool3.Text = My.Settings.ツール３表記
            btn = 1
        End If

        If My.Settings.ツール４パス <> "" Then
            mitorok.Visible = False
            tool4.Visible = True
            tool4.Text = My.Settings.ツール４表記
            btn = 1
        End If

        If My.Settings.ツール５パス <> "" Then
            mitorok.Visible = False
            tool5.Visible = True
            tool5.Text = My.Settings.ツール５表記
            btn = 1
        End If

        ' With no tool registered, all five items stay hidden and are reset to the 未登録 caption,
        ' and only the mitorok entry is shown.
        If btn = 0 Then
            tool1.Text = "未登録"
            tool2.Text = "未登録"
            tool3.Text = "未登録"
            tool4.Text = "未登録"
            tool5.Text = "未登録"
            mitorok.Visible = True
        End If

        Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Process.Start receives the stored path exactly as saved. Any exception it raises, not only a
    ''' missing file, ends in the same message, which shows the path in double quotes.
    ''' </summary>
    Private Sub tool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool1.Click
        Try
            Process.Start(My.Settings.ツール１パス) '実行するファイル
        Catch ex As Exception
            'ファイルが見つからないときは、メッセージを表示する
            MessageBox.Show("""" & My.Settings.ツール１パス & """が見つかりません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same as tool1_Click, but reads the second path setting.
    ''' </summary>
    Private Sub tool2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool2.Click
        Try
            Process.Start(My.Settings.ツール２パス) '実行するファイル
        Catch ex As Exception
            'ファイルが見つからないときは、メッセージを表示する
            MessageBox.Show("""" & My.Settings.ツール２パス & """が見つかりません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same as tool1_Click, but reads the third path setting.
    ''' </summary>
    Private Sub tool3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool3.Click
        Try
            Process.Start(My.Settings.ツール３パス) '実行するファイル
        Catch ex As Exception
            'ファイルが見つからないときは、メッセージを表示する
            MessageBox.Show("""" & My.Settings.ツール３パス & """が見つかりません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same as tool1_Click, but reads the fourth path setting.
    ''' </summary>
    Private Sub tool4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool4.Click
        Try
            Process.Start(My.Settings.ツール４パス) '実行するファイル
        Catch ex As Exception
            'ファイルが見つからないときは、メッセージを表示する
            MessageBox.Show("""" & My.Settings.ツール４パス & """が見つかりません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same as tool1_Click, but reads the fifth path setting.
    ''' </summary>
    Private Sub tool5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tool5.Click
        Try
            Process.Start(My.Settings.ツール５パス) '実行するファイル
        Catch ex As Exception
            'ファイルが見つからないときは、メッセージを表示する
            MessageBox.Show("""" & My.Settings.ツール５パス & """が見つかりません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub コメントToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コメントToolStripMenuItem.Click

        ' ShowDialog blocks until the dialog closes. A form shown modally is not disposed when it
        ' closes, so Dispose is called right after to free it. Every dialog handler in this file
        ' uses this pattern.
        Dim form As New Sonyu_Script_Comment()
        form.ShowDialog()
        form.Dispose()

    End Sub


    Private Sub コメントToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コメントToolStripMenuItem1.Click

        ' ToolStripMenuItem29 opens the same Sonyu_Comment dialog.
        Dim form As New Sonyu_Comment()
        form.ShowDialog()
        form.Dispose()

    End Sub

    Private Sub 元に戻すToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元に戻すToolStripMenuItem.Click
        ' The TextBox keeps a single undo step, and calling Undo a second time would redo the
        ' change. Clearing the buffer right after Undo makes CanUndo False, so a repeated click
        ' does nothing.
        If TextBox1.CanUndo = True Then
            TextBox1.Undo()
            TextBox1.ClearUndo()
        End If
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        '切り取り処理
        If TextBox1.SelectionLength > 0 Then
            ' Cut runs only when some text is selected.
            TextBox1.Cut()
        End If
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        'コピー処理
        If TextBox1.SelectionLength > 0 Then
            TextBox1.Copy()
        End If
    End Sub

    ''' <summary>
    ''' Pastes only when the clipboard holds text. GetDataObject can return Nothing, so AndAlso
    ''' tests that first and only then asks about the Text format.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        'オブジェクトを取得
        Dim data As IDataObject = Clipboard.GetDataObject()

        'コレクションに入っているか調べる
        If data IsNot Nothing AndAlso data.GetDataPresent(DataFormats.Text) Then
            TextBox1.Paste()
        End If
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        TextBox1.SelectAll()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' ToolStripMenuItem35 opens the same Sonyu_Layout_SauceChord dialog.
        Dim form As New Sonyu_Layout_SauceChord()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub 入力ボックスの表示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 入力ボックスの表示ToolStripMenuItem.Click

        ' ToolStripMenuItem63 opens the same Sonyu_Script_InputBox dialog.
        Dim form As New Sonyu_Script_InputBox()
        form.ShowDialog()
        form.Dispose()

    End Sub

    '検索と置換

    Private Sub 置換ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 置換ToolStripMenuItem.Click
        'StrFindとstrReplaceプロパティの設定
        EditReplace()
    End Sub

    '「検索」ダイアログの表示
    Private Sub EditFind()

        '「検索」ダイアログをインスタンス化
        Dim fDlg As New Search()

        '「検索」ダイアログボックスのオーナーをこのフォームに設定
        fDlg.Owner = Me

        'StrFindプロパティの設定
        fDlg.StrFind = StrFind

        'ダイアログボックスを表示
        fDlg.Show()

        '「次を検索」メニューの使用を不可にする
        検索ToolStripMenuItem.Enabled = False
    End Sub

    '文字列を前方検索する
    Friend Sub EditFindNext()

        '検索を開始するインデックス番号を決定
        Dim index As Integer = TextBox1.SelectionStart
        ' If the selection already equals StrFind, it is taken to be the previous hit, and the
        ' search starts one character later so that hit is not found again. For example, with text
        ' "abab", StrFind "ab" and the selection at 0 with length 2, the search starts at 1 and
        ' finds the match at 2.
        If TextBox1.SelectedText = StrFind _
            Then index += 1

        'StrFindで設定された文字列を前方検索する
        index = TextBox1.Text.IndexOf(StrFind, index)

        ' IndexOf returns -1 when nothing is found. The search does not wrap around, so once the
        ' last match has been passed the message is shown. With "abab" and the caret at 3, nothing
        ' is found.
        If index > -1 Then
            '文字列が見つかった場合は選択
            TextBox1.Select(index, StrFind.Length)
            ' Select puts the match into the selection, and ScrollToCaret scrolls it into view,
            ' because the text box may be scrolled elsewhere.
            TextBox1.ScrollToCaret()
        Else
            ' The missing string is shown in single quotes, as an information message rather than
            ' an error.
            MessageBox.Show("'" & StrFind & "'が見つかりません",
                "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    '文字列を後方検索する
    Friend Sub EditFindPrev()

        '検索を開始するインデックス番号を決定
        Dim index As Integer = TextBox1.SelectionStart
        ' When the current selection is a hit, the start moves back one character so that
        ' LastIndexOf looks before that hit. For example, with "abab" and the selection at 2,
        ' index becomes 1 and the match at 0 is found.
        If TextBox1.SelectedText = StrFind Then
            index -= 1
            ' A hit at position 0 has nothing before it. The method reports not found and returns
            ' before LastIndexOf is called with a start of -1.
            If index < 0 Then
                MessageBox.Show("'" & StrFind & "'が見つかりません",
                    "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If

        'StrFindで設定された文字列を後方検索する
        index = TextBox1.Text.LastIndexOf(StrFind, index)

        ' The backward search also stops at the start of the text instead of wrapping to the end.
        If index > -1 Then
            '文字列が見つかった場合は選択
            TextBox1.Select(index, StrFind.Length)
            ' Same selection and scrolling as in EditFindNext, so that the two directions behave
            ' alike.
            TextBox1.ScrollToCaret()
        Else
            MessageBox.Show("'" & StrFind & "'が見つかりません",
                "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    '置換
    Private Sub EditReplace()

        '「置換」ダイアログをインスタンス化
        Dim rDlg As New Displace()

        'StrFindとStrReplaceプロパティの設定
        rDlg.StrFind = StrFind
        ' The dialog opens filled with the last search and replacement strings held in the form's
        ' fields.
        rDlg.StrReplace = strReplace

        'ダイアログボックスを表示する
        If (rDlg.ShowDialog() = DialogResult.OK) Then
            ' The fields are updated only when the dialog returns OK, so Cancel keeps the previous
            ' values. The new StrFind is also what EditFindNext and EditFindPrev search for next.
            StrFind = rDlg.StrFind
            strReplace = rDlg.StrReplace

            '文字列の置き換え
            If (StrFind.Length = 0) Then
                ' String.Replace throws for an empty old value, so an empty search string ends the
                ' method before the confirmation prompt.
                Return
            End If
            ' The prompt shows both strings in double quotes and asks to replace every occurrence.
            ' Only OK goes on to change the text.
            If (MessageBox.Show(
                """" & StrFind & """を、すべて""" & strReplace & """に置き換えますか？",
                    "HTMLTAG EDITOR", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) =
                        System.Windows.Forms.DialogResult.OK) Then
                ' String.Replace compares ordinally and case-sensitively and replaces every
                ' occurrence in one pass. For example, "aXa" with "a" replaced by "b" becomes
                ' "bXb". The whole text is assigned back at once.
                TextBox1.Text = TextBox1.Text.Replace(StrFind, strReplace)
                ' The entire text has been replaced, so the caret moves to the start and the view
                ' scrolls to the top.
                TextBox1.Select(0, 0)
                TextBox1.ScrollToCaret()
                ' Modified is set after the Text assignment so the replacement counts as an
                ' unsaved change, and henkozumi shows that state.
                TextBox1.Modified = True
                henkozumi.Visible = True
            End If
        End If
    End Sub


    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        ' Lines are joined with vbCrLf, the break a Windows TextBox expects. The empty lines
        ' inside head and body leave room to type.
        ' Assigning SelectedText replaces the current selection, or inserts at the caret when
        ' nothing is selected.
        TextBox1.SelectedText = "<html>" & vbCrLf & "<head>" & vbCrLf & vbCrLf & "</head>" & vbCrLf & "<body>" & vbCrLf & vbCrLf & "</body>" & vbCrLf & "</html>"
        ' Changing SelectedText from code is marked as an edit here, in the same way as the other
        ' insert handlers.
        TextBox1.Modified = True
        henkozumi.Visible = True
    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Dim form As New Sonyu_title()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Dim form As New Sonyu_Comment()
        form.ShowDialog()
        form.Dispose()
    End Sub


    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        ' Puts "<hr>" at the caret, or in place of the selection, with no line break added.
        TextBox1.SelectedText = "<hr>"
        TextBox1.Modified = True
        henkozumi.Visible = True
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        ' Puts "<br>" in the same way as the handler above.
        TextBox1.SelectedText = "<br>"
        TextBox1.Modified = True
        henkozumi.Visible = True
    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        Dim form As New Sonyu_danrak()
        form.ShowDialog()
        form.Dispose()
    End Sub


    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Dim form As New Sonyu_Layout_Sonomama()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        Dim form As New Sonyu_Layout_SauceChord()
        form.ShowDialog()
        form.Dispose()
    End Sub


    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        Dim form As New Sonyu_moji_size()
        form.ShowDialog()
        form.Dispose()
    End Sub


    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        Dim form As New Sonyu_moji_tohaba()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Dim form As New Sonyu_moji_italic()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        Dim form As New Sonyu_moji_kasen()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        Dim form As New Sonyu_moji_torikeshi()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        Dim form As New Sonyu_moji_emphasis()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        Dim form As New Sonyu_moji_scroll()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        Dim form As New Sonyu_moji_font()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        Dim form As New Sonyu_moji_tenmetsu()
        form.ShowDialog()
        form.Dispose()
    End Sub


    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        Dim form As New Sonyu_link()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        Dim form As New Sony_Multimedia_Ongaku()
        form.ShowDialog()
        form.Dispose()
    End Sub


    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        Dim form As New Sonyu_mail_link()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        Dim form As New Sonyu_img()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click
        Dim form As New Sonyu_Object_form()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem54.Click
        Dim form As New Sonyu_object_textbox()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        Dim form As New Sony_object_passwordbox()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        Dim form As New Sonyu_object_radio()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem57.Click
        Dim form As New Sony_object_checkbox()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem58.Click
        Dim form As New Sonyu_object_button()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        ' Inserts an empty script block with one blank line between the opening and closing tags
        ' for the code.
        TextBox1.SelectedText = "<script>" & vbCrLf & vbCrLf & "</script>"
        TextBox1.Modified = True
        henkozumi.Visible = True
    End Sub


    Private Sub ToolStripMenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
        Dim form As New Sonyu_Script_Mojiretsu()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem62.Click
        Dim form As New Sonyu_Script_Messagedialog()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem63.Click
        Dim form As New Sonyu_Script_InputBox()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem64.Click
        Dim form As New Sonyu_Script_Dim()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem65.Click
        Dim form As New Sonyu_Script_if()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub ToolStripMenuItem66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem66.Click
        Dim form As New Sonyu_Script_Comment()
        form.ShowDialog()
        form.Dispose()
    End Sub


    ''' <summary>
    ''' EditFind opens the modeless Search dialog, which is owned by this form.
    ''' </summary>
    Private Sub 検索ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 検索ToolStripMenuItem1.Click
        EditFind()
    End Sub

    ''' <summary>
    ''' Runs the same replace flow as 置換ToolStripMenuItem.
    ''' </summary>
    Private Sub 置き換えToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 置き換えToolStripMenuItem.Click
        EditReplace()
    End Sub

    ''' <summary>
    ''' The navigation handlers pass straight through to Preview and do not check whether there is
    ''' history to go back or forward in.
    ''' </summary>
    Private Sub 前のページに戻るToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 前のページに戻るToolStripMenuItem.Click
        Preview.GoBack()
    End Sub

    Private Sub 次のページに進むToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 次のページに進むToolStripMenuItem.Click
        Preview.GoForward()
    End Sub

    Private Sub ページを更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ページを更新ToolStripMenuItem.Click
        ' Refresh reloads the page currently shown in Preview.
        Preview.Refresh()
    End Sub

    Private Sub ページのプロパティToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ページのプロパティToolStripMenuItem.Click
        Preview.ShowPropertiesDialog()
    End Sub

    ''' <summary>
    ''' Returns from the preview to the first tab.
    ''' </summary>
    Private Sub プレビューを終了するToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プレビューを終了するToolStripMenuItem.Click
        '前のタブを選択
        TabControl1.SelectedTab = Me.TabPage1
    End Sub

    ''' <summary>
    ''' Shows the second tab, where Preview is displayed.
    ''' </summary>
    Private Sub ToolStripMenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem72.Click
        'プレビュータグの選択
        TabControl1.SelectedTab = Me.TabPage2

    End Sub


    ''' <summary>
    ''' Writes the editor text to temp\temp.html under the current working directory, which can
    ''' differ from the program's own folder, and then opens that file in a browser. The file is
    ''' overwritten each time because append is False, and it is encoded as Shift_JIS. Characters
    ''' that Shift_JIS cannot represent are replaced during encoding.
    ''' </summary>
    Private Sub ToolStripMenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem73.Click
        Try
            Dim dirName As String = System.IO.Directory.GetCurrentDirectory()
            'ファイルに書き込むクラス
            Dim objWriter As New System.IO.StreamWriter(dirName & "\temp\temp.html", False, _
                System.Text.Encoding.GetEncoding("shift_jis"))
            'TextBox1の内容をすべてファイルに書き込む
            objWriter.Write(TextBox1.Text)
            'ファイルを閉じる
            objWriter.Close()
            ' Process.Start takes "iexplore" as the program to run and the temp file path as its
            ' argument.
            Process.Start("iexplore", dirName & "\temp\temp.html")

        Catch ex As Exception
            ' The dirName declared inside Try is out of scope here, so the path is worked out
            ' again for the message. A failure to start the browser reaches this same Catch and
            ' shows the same message about creating the file.
            Dim dirName As String = System.IO.Directory.GetCurrentDirectory()
            MessageBox.Show(dirName & "\temp\temp.htmlの作成に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the same File_Information dialog that clicking filetitle opens.
    ''' </summary>
    Private Sub ファイル情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファイル情報ToolStripMenuItem.Click
        Dim form As New File_Information()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub filetitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles filetitle.Click
        Dim form As New File_Information()
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub TextBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Enter

    End Sub

    ''' <summary>
    ''' Each style setting maps 0 to ManagerRenderMode, 1 to Professional and 2 to System. Any other
    ''' value leaves the renderer as it was set in the designer. The three settings are read
    ''' independently.
    ''' </summary>
    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'メニュースタイル(メニュー)
        If My.Settings.メニュー描画スタイル = 0 Then
            MenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
        ElseIf My.Settings.メニュー描画スタイル = 1 Then
            MenuStrip1.RenderMode = ToolStripRenderMode.Professional
        ElseIf My.Settings.メニュー描画スタイル = 2 Then
            MenuStrip1.RenderMode = ToolStripRenderMode.System
        End If

        ' The toolbar uses its own setting, with the same mapping of 0, 1 and 2.
        If My.Settings.ツールバー描画スタイル = 0 Then
            ToolStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
        ElseIf My.Settings.ツールバー描画スタイル = 1 Then
            ToolStrip1.RenderMode = ToolStripRenderMode.Professional
        ElseIf My.Settings.ツールバー描画スタイル = 2 Then
            ToolStrip1.RenderMode = ToolStripRenderMode.System
        End If

        ' The right-click setting is applied to three menus together: right_click,
        ' webBrowser_right_click and Computer_Information.migi.
        If My.Settings.右クリックメニュー描画スタイル = 0 Then
            right_click.RenderMode = ToolStripRenderMode.ManagerRenderMode
            webBrowser_right_click.RenderMode = ToolStripRenderMode.ManagerRenderMode
            Computer_Information.migi.RenderMode = ToolStripRenderMode.ManagerRenderMode
        ElseIf My.Settings.右クリックメニュー描画スタイル = 1 Then
            right_click.RenderMode = ToolStripRenderMode.Professional
            webBrowser_right_click.RenderMode = ToolStripRenderMode.Professional
            Computer_Information.migi.RenderMode = ToolStripRenderMode.Professional
        ElseIf My.Settings.右クリックメニュー描画スタイル = 2 Then
            right_click.RenderMode = ToolStripRenderMode.System
            webBrowser_right_click.RenderMode = ToolStripRenderMode.System
            Computer_Information.migi.RenderMode = ToolStripRenderMode.System
        End If


    End Sub

    ''' <summary>
    ''' When 外部アプリケーションとして起動するToolStripMenuItem is checked, the tool starts as a separate process
    ''' from a relative file name. Otherwise it opens as a modal form inside this program. A failed
    ''' launch shows an error and does not fall back to the form.
    ''' </summary>
    Private Sub ブラウザーの痕跡削除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ブラウザーの痕跡削除ToolStripMenuItem.Click
        If 外部アプリケーションとして起動するToolStripMenuItem.CheckState = Windows.Forms.CheckState.Checked Then
            Try
                '外部プログラムの実行
                Process.Start("ブラウザーの痕跡削除.exe")
            Catch ex As Exception
                MessageBox.Show("ブラウザーの痕跡削除.exe""の起動に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Dim form As New Internet_Impression_Delete()
            form.ShowDialog()
            form.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Uses the same check as the handler above to decide between starting the external program and
    ''' opening RakuRakuHenkan as a modal form.
    ''' </summary>
    Private Sub らくらくHTA変換ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles らくらくHTA変換ToolStripMenuItem.Click

        If 外部アプリケーションとして起動するToolStripMenuItem.CheckState = Windows.Forms.CheckState.Checked Then
            Try
                '外部プログラムの実行
                Process.Start("らくらくHTA変換.exe")
            Catch ex As Exception
                MessageBox.Show("らくらくHTA変換.exe""の起動に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Dim form As New RakuRakuHenkan()
            form.ShowDialog()
            form.Dispose()
        End If
    End Sub


End Class
