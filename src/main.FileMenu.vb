' Handles the editor's file commands for one text box of HTML: dropping a file on it, New, Save
' As, Save and Open. Each read and write uses Shift-JIS and replaces the whole box or the whole
' file. The filetitle label is shared state: it holds the current file's path, or 無題 when the text
' has no path yet. TextBox1.Modified records unsaved edits, and each command that replaces the
' text checks it first and offers to save. The drop handler reuses the Save handler, and Open
' calls itself after saving untitled text.
Imports System.IO
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only file drops are accepted, shown as a copy; other data gets no effect set here, so this
    ''' handler does not take it.
    ''' </summary>
    Private Sub TextBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles TextBox1.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub TextBox1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles TextBox1.DragDrop
        ' FileDrop data is an array of paths, indexed late-bound through Object, and only the
        ' first of several dropped files is used.
        Dim fn As Object = e.Data.GetData(DataFormats.FileDrop)
        Dim htmlfile As String = fn(0)
        Try
            ' The reader opens before the extension is checked, so every branch below closes it. A
            ' missing or unreadable path throws here and goes to the Catch.
            Dim sr As New IO.StreamReader(htmlfile, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Dim ext As String = IO.Path.GetExtension(htmlfile)
            ' Unsaved changes are offered for saving before a page replaces them, as New and Open
            ' do. Cancel, or a save that did not happen, leaves them in the editor.
            If TextBox1.Modified = True AndAlso (ext = ".html" OrElse ext = ".htm") Then
                Dim result As DialogResult = MessageBox.Show(filetitle.Text & "の内容は変更されています。" & vbCr & vbCr & "変更を保存しますか？", "HTMLTAG EDITOR", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                ' Yes runs the Save command, which writes to the current path or asks for one in a
                ' save dialog.
                If result = System.Windows.Forms.DialogResult.Yes Then 上書き保存SToolStripMenuItem1_Click(sender, e)
                ' Save catches its own errors, and Modified stays True when its dialog is
                ' cancelled or the write throws. So True here means nothing was saved, and the
                ' drop stops. Example: untitled text, Yes, then Cancel in the save dialog keeps
                ' the text and Modified.
                If result = System.Windows.Forms.DialogResult.Cancel OrElse (result = System.Windows.Forms.DialogResult.Yes AndAlso TextBox1.Modified = True) Then
                    sr.Close()
                    Exit Sub
                End If
            End If
            ' The extension test is case-sensitive, so page.html loads but PAGE.HTML goes to the
            ' invalid-format branch.
            If ext = ".html" Then
                Me.TextBox1.Text = sr.ReadToEnd
                Me.filetitle.Text = htmlfile
                sr.Close()

            ElseIf ext = ".htm" Then
                ' Same load as the .html branch. filetitle takes the full dropped path, so a later
                ' Save overwrites that file.
                Me.TextBox1.Text = sr.ReadToEnd
                Me.filetitle.Text = htmlfile
                sr.Close()
            Else
                sr.Close()
                MessageBox.Show("ファイル形式が無効です。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            ' A folder, or a file that can't be read, is reported instead of thrown.
            MessageBox.Show(ex.Message, "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Cancel in the prompt, or cancelling the save dialog after Yes, leaves the text, the title
    ''' and Modified as they were. The box is cleared only once the edits are written or discarded.
    ''' </summary>
    Private Sub 新規作成NToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 新規作成NToolStripMenuItem1.Click, 新規作成NToolStripButton.Click
        Try
            If TextBox1.Modified = True Then
                Dim result As DialogResult = MessageBox.Show(filetitle.Text & "の内容は変更されています。" & vbCr & vbCr & "変更を保存しますか？", "HTMLTAG EDITOR", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If result = System.Windows.Forms.DialogResult.Yes Then
                    If filetitle.Text <> "無題" Then
                        ' False opens the file to overwrite, not append, so the saved file holds
                        ' exactly the box's text.
                        Dim sw As New IO.StreamWriter(filetitle.Text, False, System.Text.Encoding.GetEncoding("shift_jis"))
                        sw.Write(TextBox1.Text)
                        sw.Close()
                        TextBox1.Text = ""
                        filetitle.Text = "無題"
                        TextBox1.Modified = False
                        henkozumi.Visible = False
                    Else
                        Dim sfd As New SaveFileDialog()
                        sfd.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"
                        sfd.CreatePrompt = False
                        sfd.OverwritePrompt = True
                        sfd.CheckPathExists = True
                        sfd.AddExtension = True

                        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            Dim sw As New IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                            sw.Write(TextBox1.Text)
                            sw.Close()
                            sfd.Dispose()
                            filetitle.Text = sfd.FileName
                            TextBox1.Modified = False
                            TextBox1.Text = ""
                            filetitle.Text = "無題"
                            TextBox1.Modified = False
                            henkozumi.Visible = False
                        End If
                    End If
                ElseIf result = System.Windows.Forms.DialogResult.No Then
                    ' No discards the edits without writing anything.
                    TextBox1.Text = ""
                    filetitle.Text = "無題"
                    TextBox1.Modified = False
                    henkozumi.Visible = False
                ElseIf result = System.Windows.Forms.DialogResult.Cancel Then
                End If
            Else
                ' With nothing unsaved, the box is cleared at once.
                TextBox1.Text = ""
                filetitle.Text = "無題"
                TextBox1.Modified = False
                henkozumi.Visible = False
            End If
        Catch ex As Exception
            ' A save that fails, such as to a read-only file, is reported, and the text stays.
            MessageBox.Show("指定されたパスには保存できません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Always asks for a path, even when the text already has one. On OK the chosen path becomes
    ''' the current file, so later Saves go there.
    ''' </summary>
    Private Sub 名前を付けて保存AToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 名前を付けて保存AToolStripMenuItem1.Click
        Try
            Dim sfd As New SaveFileDialog()
            ' With AddExtension, a name typed without an extension gets one taken from this
            ' filter.
            sfd.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"
            sfd.CreatePrompt = False
            ' OverwritePrompt makes the dialog confirm replacing an existing file before it
            ' returns OK.
            sfd.OverwritePrompt = True
            sfd.CheckPathExists = True
            sfd.AddExtension = True

            If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim sw As New IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                sw.Write(TextBox1.Text)
                sw.Close()
                filetitle.Text = sfd.FileName
                TextBox1.Modified = False
                henkozumi.Visible = False
            End If
        Catch ex As Exception
            ' Title and Modified are changed only after the write, so a write that throws leaves
            ' them as before.
            MessageBox.Show("指定されたパスには保存できません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' When filetitle holds a path, the text is written there with no dialog; when it is 無題, this
    ''' does what Save As does. The drop handler calls this and reads Modified afterwards to learn
    ''' whether the save happened.
    ''' </summary>
    Private Sub 上書き保存SToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 上書き保存SToolStripMenuItem1.Click, 上書き保存SToolStripButton.Click
        Try

            If filetitle.Text <> "無題" Then
                Dim sw As New IO.StreamWriter(filetitle.Text, False, System.Text.Encoding.GetEncoding("shift_jis"))
                sw.Write(TextBox1.Text)
                sw.Close()
                ' Modified is cleared only after the write and Close finish, which is what the
                ' drop handler relies on.
                TextBox1.Modified = False
                henkozumi.Visible = False
            Else
                Dim sfd As New SaveFileDialog()
                sfd.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"
                sfd.CreatePrompt = False
                sfd.OverwritePrompt = True
                sfd.CheckPathExists = True
                sfd.AddExtension = True

                If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim sw As New IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                    sw.Write(TextBox1.Text)
                    sw.Close()
                    filetitle.Text = sfd.FileName
                    TextBox1.Modified = False
                    henkozumi.Visible = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("指定されたパスには保存できません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each route that reaches the open dialog reads the chosen file whole and makes its path the
    ''' current file.
    ''' </summary>
    Private Sub 開くOToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 開くOToolStripMenuItem1.Click, 開くOToolStripButton.Click
        Try
            If TextBox1.Modified = True Then
                Dim result As DialogResult = MessageBox.Show(filetitle.Text & "の内容は変更されています。" & vbCr & vbCr & "変更を保存しますか？", "HTMLTAG EDITOR", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If result = System.Windows.Forms.DialogResult.Yes Then
                    If filetitle.Text <> "無題" Then
                        ' The edits go to the current path first, and then the open dialog is
                        ' shown. Cancelling it keeps the saved text in the box.
                        Dim sw As New IO.StreamWriter(filetitle.Text, False, System.Text.Encoding.GetEncoding("shift_jis"))
                        sw.Write(TextBox1.Text)
                        sw.Close()
                        Dim ofd As OpenFileDialog = New OpenFileDialog
                        ofd.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"
                        ' CheckFileExists makes the dialog refuse names that don't exist, so OK
                        ' returns an existing file.
                        ofd.CheckFileExists = True
                        ofd.CheckPathExists = True
                        ofd.AddExtension = True
                        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' The wait cursor covers the read, and the Catch restores it if the
                            ' read throws.
                            Cursor = Cursors.WaitCursor
                            Dim sr As New IO.StreamReader(ofd.FileName, System.Text.Encoding.GetEncoding("shift_jis"))
                            Dim html As String
                            html = sr.ReadToEnd
                            filetitle.Text = ofd.FileName
                            TextBox1.Modified = False
                            TextBox1.Text = html
                            sr.Close()
                            henkozumi.Visible = False
                            Cursor = Cursors.Default
                        End If
                        ofd.Dispose()
                    Else
                        ' Untitled text needs a path before it can be saved, so a save dialog
                        ' comes first. Cancelling it ends the command with the edits still in the
                        ' box.
                        Dim sfd As New SaveFileDialog()
                        sfd.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"
                        sfd.CreatePrompt = False
                        sfd.OverwritePrompt = True
                        sfd.CheckPathExists = True
                        sfd.AddExtension = True

                        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            Dim sw As New IO.StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                            sw.Write(TextBox1.Text)
                            sw.Close()
                            filetitle.Text = sfd.FileName
                            TextBox1.Modified = False
                            henkozumi.Visible = False
                            ' Saved, the page is unchanged now, so this shows the open dialog.
                            開くOToolStripMenuItem1_Click(sender, e)
                        End If
                    End If
                ElseIf result = System.Windows.Forms.DialogResult.No Then
                    ' No skips saving and goes straight to the open dialog. The edits are lost
                    ' only if a file is chosen.
                    Dim ofd As OpenFileDialog = New OpenFileDialog
                    ofd.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"
                    ofd.CheckFileExists = True
                    ofd.CheckPathExists = True
                    ofd.AddExtension = True
                    If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Cursor = Cursors.WaitCursor
                        Dim sr As New IO.StreamReader(ofd.FileName, System.Text.Encoding.GetEncoding("shift_jis"))
                        Dim html As String
                        html = sr.ReadToEnd
                        filetitle.Text = ofd.FileName
                        TextBox1.Modified = False
                        henkozumi.Visible = False
                        TextBox1.Text = html
                        sr.Close()
                        Cursor = Cursors.Default
                    End If
                    ofd.Dispose()
                ElseIf result = System.Windows.Forms.DialogResult.Cancel Then
                End If
            Else
                ' With nothing unsaved, the open dialog is shown directly. The recursive call
                ' after a first save of untitled text also takes this route.
                Dim ofd As OpenFileDialog = New OpenFileDialog
                ofd.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"
                ofd.CheckFileExists = True
                ofd.CheckPathExists = True
                ofd.AddExtension = True
                If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Cursor = Cursors.WaitCursor
                    Dim sr As New IO.StreamReader(ofd.FileName, System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim html As String
                    html = sr.ReadToEnd
                    filetitle.Text = ofd.FileName
                    TextBox1.Modified = False
                    henkozumi.Visible = False
                    TextBox1.Text = html
                    sr.Close()
                    Cursor = Cursors.Default
                End If
                ofd.Dispose()
            End If
        Catch ex As Exception
            ' A save or a read that fails is reported, and the wait cursor goes.
            Cursor = Cursors.Default
            ' The message names the failure. A failed save keeps the text, while a failed read
            ' leaves the title and text as they were before the read.
            MessageBox.Show(ex.Message, "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
