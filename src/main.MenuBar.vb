' Handles the editor window's menu and toolbar commands for TextBox1, which holds an HTML
' document, and for the Preview browser on the second tab. Edit commands act on TextBox1 directly.
' Tag commands either write a fixed tag at the caret or open a modal dialog and dispose it
' afterwards. The preview and external-browser commands first write the text to temp\temp.html
' under the current directory in Shift_JIS, then load that file. TextBox1.Modified is the shared
' unsaved-changes state: insert commands set it, TextChanged mirrors it onto the henkozumi label,
' and both exit paths read it to decide whether to prompt, save and delete the temp file.
Imports System.IO

Partial Public Class main
    Inherits System.Windows.Forms.Form

    'コピー操作
    Private Sub コピーCToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーCToolStripMenuItem1.Click
        ' With no selection the call is skipped, so the clipboard keeps whatever it held before.
        If TextBox1.SelectionLength > 0 Then TextBox1.Copy()
    End Sub

    '切り取り操作
    Private Sub 切り取りTToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切り取りTToolStripMenuItem1.Click
        ' Cut copies and removes the selection; it is skipped when nothing is selected, so both
        ' the text and the clipboard stay unchanged.
        If TextBox1.SelectionLength > 0 Then TextBox1.Cut()
    End Sub

    '貼り付け操作
    Private Sub 貼り付けPToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼り付けPToolStripMenuItem1.Click
        ' Paste runs only when the clipboard holds data readable as text; a null data object, or
        ' for example a copied image, leaves TextBox1 untouched.
        Dim getData As IDataObject = Clipboard.GetDataObject
        If Not getData Is Nothing Then
            If getData.GetDataPresent(DataFormats.Text) Then
                TextBox1.Paste()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Toolbar counterpart of the Paste menu item with the same two checks, so a change to one
    ''' should be made to both.
    ''' </summary>
    Private Sub 貼り付けPToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貼り付けPToolStripButton.Click
        Dim getData As IDataObject = Clipboard.GetDataObject
        If Not getData Is Nothing Then
            If getData.GetDataPresent(DataFormats.Text) Then
                TextBox1.Paste()
            End If
        End If
    End Sub

    '切り取り操作
    Private Sub 切り取りUToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 切り取りUToolStripButton.Click
        ' Toolbar counterpart of the Cut menu item, guarded the same way by the selection length.
        If TextBox1.SelectionLength > 0 Then TextBox1.Cut()
    End Sub

    'コピー操作
    Private Sub コピーCToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コピーCToolStripButton.Click
        If TextBox1.SelectionLength > 0 Then TextBox1.Copy()
    End Sub

    '元に戻す操作
    Private Sub 元に戻すUToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元に戻すUToolStripMenuItem1.Click
        ' Undo reverts the last edit, and ClearUndo then empties the single-level undo buffer, in
        ' which a second Undo would restore the undone edit. CanUndo is therefore False
        ' afterwards, and further clicks do nothing until the text is edited again.
        If TextBox1.CanUndo = True Then
            TextBox1.Undo()
            TextBox1.ClearUndo()
        End If
    End Sub

    'バージョン情報を表示する
    Private Sub バージョン情報AToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem1.Click
        ' Dialogs here follow one pattern: ShowDialog blocks until the form closes, and Dispose
        ' then releases it, because a form shown modally is not disposed when it closes.
        Dim ver As New ver_Info
        ver.ShowDialog()
        ver.Dispose()
    End Sub

    '設定画面を表示する
    Private Sub オプションOToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オプションOToolStripMenuItem1.Click
        ' The My.Settings values read in this file are consulted each time a tab is entered, so
        ' nothing here reapplies them after the dialog closes.
        Dim op As New Optio
        op.ShowDialog()
        op.Dispose()
    End Sub

    'プレビュー機能の強化
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        ' Runs each time the preview tab is entered and rebuilds the preview from the editor text,
        ' so the preview shows the text as it stood on entry.
        Try
            'スクリプトエラーの有無
            If My.Settings.スクリプトエラー表示有無 = 1 Then
                Preview.ScriptErrorsSuppressed = True
            Else
                Preview.ScriptErrorsSuppressed = False
            End If
            'スクロールバー
            If My.Settings.スクロールバー = 1 Then
                Preview.ScrollBarsEnabled = False
            Else
                Preview.ScrollBarsEnabled = True
            End If
            '現在のディレクトリを取得
            Dim mySubDir As String = Directory.GetCurrentDirectory
            'ドキュメントを読込
            Dim writer As StreamWriter
            ' The file is overwritten because append is False, and it is encoded as Shift_JIS. The
            ' temp folder must already exist; otherwise the constructor throws and the catch below
            ' shows the error page instead.
            writer = New StreamWriter(mySubDir + "\temp\temp.html", False, System.Text.Encoding.GetEncoding("shift_jis"))
            writer.Write(Me.TextBox1.Text)
            ' Closing before navigating flushes the writer, so the browser reads the complete
            ' text.
            writer.Close()
            'ブラウザにドキュメントを表示
            Me.Preview.Url = New System.Uri(mySubDir + "\temp\temp.html")
            前のページに戻るToolStripMenuItem.Visible = True
            次のページに進むToolStripMenuItem.Visible = True
            ページのプロパティToolStripMenuItem.Visible = True
            ページを更新ToolStripMenuItem.Visible = True
            ' The back, forward, properties and refresh entries only make sense once a page is
            ' loaded, so they appear here and are hidden again on failure.
            ToolStripMenuItem68.Visible = True
            ToolStripMenuItem69.Visible = True
            ToolStripMenuItem70.Visible = True
        Catch ex As Exception
            前のページに戻るToolStripMenuItem.Visible = False
            次のページに進むToolStripMenuItem.Visible = False
            ページのプロパティToolStripMenuItem.Visible = False
            ページを更新ToolStripMenuItem.Visible = False
            ToolStripMenuItem68.Visible = False
            ToolStripMenuItem69.Visible = False
            ToolStripMenuItem70.Visible = False
            'エラー画面を表示
            Dim mySubDir As String = Directory.GetCurrentDirectory
            ' DocumentText is set instead of Url, so the error page needs no file on disk; the
            ' message names the full path that could not be written.
            Me.Preview.DocumentText = "<title>エラー</title><h3>エラー</h3><samp>" & mySubDir + "\temp\temp.htmlの作成に失敗しました。" & "</samp>"
        End Try

    End Sub

    '見出し文字の挿入
    Private Sub 見出しToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 見出しToolStripMenuItem.Click
        ' Each text-decoration command opens its own insertion dialog modally and disposes it
        ' after it closes.
        Dim mo As New Sonyu_moji_size
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    'イタリック体の挿入
    Private Sub イタリック体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles イタリック体ToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_italic
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '等幅フォントの挿入
    Private Sub 等幅フォントToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 等幅フォントToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_tohaba
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '下線の挿入
    Private Sub 下線ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下線ToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_kasen
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '取り消し文字の挿入
    Private Sub 取消線ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取消線ToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_torikeshi
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '強調文字の挿入
    Private Sub 強調文字ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 強調文字ToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_emphasis
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '終了位置
    Private Sub 終了XToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem1.Click
        ' True while the changes are saved, so that the catch can tell a failed save.
        Dim saving As Boolean = False
        ' Mirrors main_FormClosing, but Cancel here just returns and leaves the form open. The
        ' paths that finish the exit call End, which stops the program at once without raising
        ' FormClosing, so the save prompt is not shown a second time.
        Try
            If TextBox1.Modified = True Then
                Dim n As DialogResult = MessageBox.Show(Me.filetitle.Text & "の内容は変更されています。" & vbCr & vbCr & "変更を保存しますか？", "HTMLTAG EDITOR", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If n = DialogResult.Yes Then
                    saving = True
                    ' 無題 marks a document that has never been saved; any other title is used
                    ' directly as the path to write to, so for a named document filetitle holds
                    ' that file's path.
                    If Me.filetitle.Text <> "無題" Then
                        Dim writer As IO.StreamWriter
                        writer = New IO.StreamWriter(Me.filetitle.Text, False, System.Text.Encoding.GetEncoding("shift_jis"))
                        writer.Write(Me.TextBox1.Text)
                        writer.Close()
                        saving = False
                        'tempファイルを削除する
                        Dim mySubDir As String = Directory.GetCurrentDirectory
                        ' File.Delete does nothing when temp.html was never created, but it throws
                        ' if the temp folder is missing. That exception reaches the catch with
                        ' saving False, so the program still ends.
                        File.Delete(mySubDir + "\temp\temp.html")
                        End
                    Else
                        ' An untitled document asks for a target. If this dialog closes without
                        ' OK, control falls through to the end of the method, and the editor stays
                        ' open with its text still modified.
                        Dim sdlg As New SaveFileDialog
                        sdlg.Filter = "HTMLファイル(*.html)|*.html"
                        sdlg.CreatePrompt = False
                        sdlg.OverwritePrompt = True
                        sdlg.CheckPathExists = True
                        sdlg.AddExtension = True
                        If sdlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Dim writer As IO.StreamWriter
                            writer = New IO.StreamWriter(sdlg.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                            writer.Write(Me.TextBox1.Text)
                            writer.Close()
                            saving = False
                            sdlg.Dispose()
                            'tempファイルを削除する
                            Dim mySubDir As String = Directory.GetCurrentDirectory
                            File.Delete(mySubDir + "\temp\temp.html")
                            End
                        End If
                    End If
                ElseIf n = DialogResult.No Then
                    'tempファイルを削除する
                    Dim mySubDir As String = Directory.GetCurrentDirectory
                    File.Delete(mySubDir + "\temp\temp.html")
                    End
                ElseIf n = DialogResult.Cancel Then
                    Exit Sub

                End If
            Else
                'tempファイルを削除する
                Dim mySubDir As String = Directory.GetCurrentDirectory
                File.Delete(mySubDir + "\temp\temp.html")
                End
            End If
        Catch ex As Exception
            ' Any failure in this sequence is reported. A failed save then keeps the editor open
            ' with its text; after any other failure the program still ends.
            MessageBox.Show(ex.Message, "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If saving Then Exit Sub
            End
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the exit menu, saving to a named file does not call End: the handler returns with
    ''' e.Cancel False, and the form closes normally. Each refusal path (Cancel, dismissing the save
    ''' dialog, a failed save) sets e.Cancel so the window stays open.
    ''' </summary>
    Private Sub main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' True while the changes are saved, so that the catch can tell a failed save.
        Dim saving As Boolean = False
        Try
            If TextBox1.Modified = True Then
                Dim n As DialogResult = MessageBox.Show(Me.filetitle.Text & "の内容は変更されています。" & vbCr & vbCr & "変更を保存しますか？", "HTMLTAG EDITOR", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If n = DialogResult.Yes Then
                    saving = True
                    If Me.filetitle.Text <> "無題" Then
                        Dim writer As IO.StreamWriter
                        writer = New IO.StreamWriter(Me.filetitle.Text, False, System.Text.Encoding.GetEncoding("shift_jis"))
                        writer.Write(Me.TextBox1.Text)
                        writer.Close()
                        saving = False
                        'tempファイルを削除する
                        Dim mySubDir As String = Directory.GetCurrentDirectory
                        ' The temp file is removed before returning, so it does not outlive the
                        ' editor; the form then closes because e.Cancel is still False.
                        File.Delete(mySubDir + "\temp\temp.html")
                    Else
                        Dim sdlg As New SaveFileDialog
                        sdlg.Filter = "HTMLファイル(*.html)|*.html"
                        sdlg.CreatePrompt = False
                        sdlg.OverwritePrompt = True
                        sdlg.CheckPathExists = True
                        sdlg.AddExtension = True
                        If sdlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                            Dim writer As IO.StreamWriter
                            writer = New IO.StreamWriter(sdlg.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                            writer.Write(Me.TextBox1.Text)
                            writer.Close()
                            saving = False
                            sdlg.Dispose()
                            'tempファイルを削除する
                            Dim mySubDir As String = Directory.GetCurrentDirectory
                            File.Delete(mySubDir + "\temp\temp.html")
                            End
                        Else
                            ' Dismissing the save dialog counts as cancelling the close, so the
                            ' unsaved text is kept.
                            e.Cancel = True
                            Exit Sub
                        End If
                    End If
                ElseIf n = DialogResult.No Then
                    'tempファイルを削除する
                    Dim mySubDir As String = Directory.GetCurrentDirectory
                    File.Delete(mySubDir + "\temp\temp.html")
                    End
                ElseIf n = DialogResult.Cancel Then
                    e.Cancel = True
                    Exit Sub
                End If
            Else
                'tempファイルを削除する
                Dim mySubDir As String = Directory.GetCurrentDirectory
                File.Delete(mySubDir + "\temp\temp.html")
                End
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' A failed save cancels the close, so the unsaved text stays.
            If saving Then
                e.Cancel = True
                Exit Sub
            End If
            End
        End Try
    End Sub

    ''ファイルの更新状態を確認・表示する
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Modified is only read here, never set; the henkozumi label mirrors it so the window
        ' shows whether there are unsaved changes.
        If TextBox1.Modified = True Then
            Me.henkozumi.Visible = True
        Else
            Me.henkozumi.Visible = False
        End If
    End Sub

    ''文字列を指定したスクロール
    Private Sub スクロールToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles スクロールToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_scroll
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '文字列点滅
    Private Sub 点滅ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 点滅ToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_tenmetsu
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '文字の色・大きさ指定
    Private Sub フォント指定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォント指定ToolStripMenuItem.Click
        Dim mo As New Sonyu_moji_font
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    '罫線の挿入
    Private Sub 横罫線ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 強制改行ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Assigning SelectedText replaces any selection with the tag. Setting Modified marks the
        ' document changed, so the exit and close handlers offer to save.
        Me.TextBox1.SelectedText = "<br>"
        Me.TextBox1.Modified = True
    End Sub

    Private Sub 段落ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mo As New Sonyu_danrak
        mo.ShowDialog()
    End Sub

    Private Sub URLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLToolStripMenuItem.Click
        Dim mo As New Sonyu_link
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub メールToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles メールToolStripMenuItem.Click
        Dim mo As New Sonyu_mail_link
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on each return to the editor tab. The wrap setting, where 1 means wrap, is reapplied.
    ''' The preview is blanked and its title field cleared, so no stale page is kept while editing;
    ''' TabPage2_Enter rebuilds both on the next visit.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        '自動改行
        If My.Settings.自動行折り返し有無 = 1 Then
            Me.TextBox1.WordWrap = True
        Else
            Me.TextBox1.WordWrap = False
        End If

        'プレビュー内を空にする
        Me.Preview.DocumentText = ""
        Me.temp_url.Text = ""
    End Sub

    Private Sub 内容CToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 内容CToolStripMenuItem1.Click
        Help.ShowHelp(Me, "help.chm")
    End Sub

    Private Sub ヘルプLToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプLToolStripButton.Click
        Help.ShowHelp(Me, "help.chm")
    End Sub

    Private Sub すべて選択AToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles すべて選択AToolStripMenuItem1.Click
        Me.TextBox1.SelectAll()
    End Sub

    Private Sub イメージの挿入ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles イメージの挿入ToolStripMenuItem.Click
        Dim img As New Sonyu_img
        img.ShowDialog()
        img.Dispose()
    End Sub

    Private Sub 音楽の再生ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 音楽の再生ToolStripMenuItem.Click
        Dim ong As New Sony_Multimedia_Ongaku
        ong.ShowDialog()
        ong.Dispose()
    End Sub

    Private Sub フォーム範囲ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォーム範囲ToolStripMenuItem.Click
        Dim mo As New Sonyu_Object_form
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub テキストボックスToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles テキストボックスToolStripMenuItem.Click
        Dim mo As New Sonyu_object_textbox
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub パスワード入力ボックスToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles パスワード入力ボックスToolStripMenuItem.Click
        Dim mo As New Sony_object_passwordbox
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub ラジオボタンToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ラジオボタンToolStripMenuItem.Click
        Dim mo As New Sonyu_object_radio
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub チェックボックスToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles チェックボックスToolStripMenuItem.Click
        Dim mo As New Sony_object_checkbox
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub ボタンToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ボタンToolStripMenuItem.Click
        Dim mo As New Sonyu_object_button
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub テンプレートを開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles テンプレートを開くToolStripMenuItem.Click
        Dim te As New template
        te.ShowDialog()
        te.Dispose()
    End Sub

    Private Sub テンプレートとして保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles テンプレートとして保存ToolStripMenuItem.Click
        Dim te As New template_save
        te.ShowDialog()
        te.Dispose()
    End Sub

    Private Sub プレビュータブToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プレビュータブToolStripMenuItem.Click
        ' Only switches to the preview tab; the preview content itself is produced by
        ' TabPage2_Enter.
        Me.TabControl1.SelectedTab = TabPage2
    End Sub

    'ドキュメントを読込
    Private Sub InternetExplorerで確認ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternetExplorerで確認ToolStripMenuItem.Click
        ' Writes the same temp.html as the preview tab, then starts iexplore with that path as its
        ' argument. A failure while writing or while starting the browser shows the same message
        ' naming the temp file.
        Try
            '現在のディレクトリを取得
            Dim mySubDir As String = Directory.GetCurrentDirectory
            'ドキュメントを読込
            Dim writer As StreamWriter
            writer = New StreamWriter(mySubDir + "\temp\temp.html", False, System.Text.Encoding.GetEncoding("shift_jis"))
            writer.Write(Me.TextBox1.Text)
            writer.Close()
            'ブラウザにドキュメントを表示
            System.Diagnostics.Process.Start("iexplore", mySubDir + "\temp\temp.html")
        Catch ex As Exception
            'エラー画面を表示
            Dim mySubDir As String = Directory.GetCurrentDirectory
            MessageBox.Show(mySubDir + "\temp\temp.htmlの作成に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ページタイトルToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ページタイトルToolStripMenuItem.Click
        Dim mo As New Sonyu_title
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub HTML文章の要素ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HTML文章の要素ToolStripMenuItem.Click
        ' The inserted block is eight lines, with empty lines inside head and body, and has no
        ' trailing line break. Text after the caret therefore continues on the </html> line.
        ' Assigning SelectedText replaces the current selection, or inserts at the caret when
        ' nothing is selected.
        Me.TextBox1.SelectedText = "<html>" & vbCrLf & "<head>" & vbCrLf & vbCrLf & "</head>" & vbCrLf & "<body>" & vbCrLf & vbCrLf & "</body>" & vbCrLf & "</html>"
        ' Modified and henkozumi are set together after the insertion, so the on-screen marker and
        ' the save prompts on exit agree.
        Me.TextBox1.Modified = True
        Me.henkozumi.Visible = True

    End Sub

    Private Sub URLを指定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLを指定ToolStripMenuItem.Click
        Dim mo As New sauce
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub 横罫線ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 横罫線ToolStripMenuItem1.Click
        ' The horizontal rule tag goes at the caret or replaces the selection, and the document is
        ' then marked changed in the same two places as the other fixed-tag inserts.
        Me.TextBox1.SelectedText = "<hr>"
        Me.TextBox1.Modified = True
        Me.henkozumi.Visible = True
    End Sub

    Private Sub 強制改行ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 強制改行ToolStripMenuItem1.Click
        Me.TextBox1.SelectedText = "<br>"
        Me.TextBox1.Modified = True
        Me.henkozumi.Visible = True
    End Sub

    Private Sub 段落ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 段落ToolStripMenuItem1.Click
        Dim mo As New Sonyu_danrak
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Refresh reloads the page currently shown; for the preview that is temp.html as
        ' TabPage2_Enter last wrote it.
        Me.Preview.Refresh()
    End Sub

    ''' <summary>
    ''' These buttons are enabled only when the browser history allows the move, as set in
    ''' Preview_DocumentCompleted.
    ''' </summary>
    Private Sub goback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goback.Click
        Me.Preview.GoBack()
    End Sub

    Private Sub gostep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gostep.Click
        Me.Preview.GoForward()
    End Sub

    Private Sub Preview_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Preview.DocumentCompleted
        ' Runs after every load in the preview, including links followed from the previewed page.
        ' For example, right after TabPage2_Enter first loads temp.html, CanGoBack is False and
        ' both back controls are disabled. After a link in that page is clicked, CanGoBack becomes
        ' True and they are enabled.
        If Me.Preview.CanGoBack Then
            Me.goback.Enabled = True
            前のページに戻るToolStripMenuItem.Enabled = True
        Else
            Me.goback.Enabled = False
            前のページに戻るToolStripMenuItem.Enabled = False
        End If

        If Me.Preview.CanGoForward Then
            Me.gostep.Enabled = True
            次のページに進むToolStripMenuItem.Enabled = True
        Else
            Me.gostep.Enabled = False
            次のページに進むToolStripMenuItem.Enabled = False
        End If

        ' temp_url receives the loaded page's title; TabPage1_Enter clears it again when the
        ' editor tab is entered.
        Me.temp_url.Text = Me.Preview.DocumentTitle
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim mo As New new_file_wizard
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub 文をそのまま表示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文をそのまま表示ToolStripMenuItem.Click
        Dim mo As New Sonyu_Layout_Sonomama
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub 検索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 検索ToolStripMenuItem.Click
        EditFind()
    End Sub

    ''' <summary>
    ''' After the form is first displayed, the new-file wizard opens when the setting equals 1;
    ''' being modal, it blocks the editor until it is closed.
    ''' </summary>
    Private Sub main_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If My.Settings.ウィザード表示可否 = 1 Then
            Dim mo As New new_file_wizard
            mo.ShowDialog()
            mo.Dispose()
        End If
    End Sub

    Private Sub スクリプトToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles スクリプトToolStripMenuItem.Click
        ' The block spans three lines with an empty line between the tags and has no trailing line
        ' break, so text after the caret continues on the </script> line.
        Me.TextBox1.SelectedText = "<script>" & vbCrLf & vbCrLf & "</script>"
        Me.TextBox1.Modified = True
        Me.henkozumi.Visible = True
    End Sub

    Private Sub 文字の表示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文字の表示ToolStripMenuItem.Click
        Dim mo As New Sonyu_Script_Mojiretsu
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub メッセージダイアログの表示ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles メッセージダイアログの表示ToolStripMenuItem1.Click
        Dim mo As New Sonyu_Script_Messagedialog
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub 変数の宣言ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 変数の宣言ToolStripMenuItem.Click
        Dim mo As New Sonyu_Script_Dim
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub 条件式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 条件式ToolStripMenuItem.Click
        Dim mo As New Sonyu_Script_if
        mo.ShowDialog()
        mo.Dispose()
    End Sub

    Private Sub 外部ツールの設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 外部ツールの設定ToolStripMenuItem.Click
        ' The external tool settings dialog is modal and disposed on close, like the insertion
        ' dialogs above.
        Dim mo As New Outside_Tool
        mo.ShowDialog()
        mo.Dispose()
    End Sub
End Class
