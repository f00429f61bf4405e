''' <summary>
''' Lists every .tem file under the template folder of the current working directory and its
''' subfolders, and lets the user either load one into the main editor or delete one from disk. The
''' list items are full paths, and loading and deleting both use them as they stand. Loading
''' replaces all of the main editor's text, sets its Modified flag and shows the main form's
''' henkozumi control. The selection handler enables the load and delete buttons only while an item
''' is selected.
''' </summary>
Public Class template
    Private Sub template_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor
        Try
            Dim dirpath = IO.Directory.GetCurrentDirectory
            ' If the template folder is missing, GetFiles throws, and the catch below reports this
            ' and closes the form.
            Dim strFiles As String() = IO.Directory.GetFiles(IO.Path.Combine(dirpath, "template"), "*.tem", IO.SearchOption.AllDirectories)
            ListBox1.Items.AddRange(strFiles)
        Catch ex As Exception
            Dim dirpath = IO.Directory.GetCurrentDirectory
            MessageBox.Show(dirpath & "\template\が見つかりません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try

        ' When this setting is 1, the hint tooltips are turned off.
        If My.Settings.ツールチップ非表示 = 1 Then
            hint.Active = False
        End If

        Cursor = Cursors.Default
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, ListBox1.DoubleClick
        Try
            Dim templateText As String
            ' Reads as Shift-JIS, the same encoding template_save writes with. With nothing
            ' selected SelectedItem is Nothing, the catch passes over the error and the dialog
            ' stays open; a selected template that can't be read is reported.
            Dim Reader As New System.IO.StreamReader(ListBox1.SelectedItem.ToString, System.Text.Encoding.GetEncoding("shift_jis"))
            templateText = Reader.ReadToEnd
            My.Forms.main.TextBox1.Modified = True
            My.Forms.main.henkozumi.Visible = True
            My.Forms.main.TextBox1.Text = templateText
            Reader.Close()
            Me.Close()
        Catch ex As Exception
            If ListBox1.SelectedItem IsNot Nothing Then MessageBox.Show("テンプレートを開けませんでした。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' After a deletion clears the selection, SelectedItem is Nothing and GetFileName returns
        ' Nothing, which VB treats as equal to "", so both buttons are disabled. For a path such
        ' as ...\template\a.tem, the name shown is a.tem.
        Dim selectedName = System.IO.Path.GetFileName(ListBox1.SelectedItem)
        filename.Text = selectedName & "が選択されています。"
        If selectedName = "" Then
            Button3.Enabled = False
            Button1.Enabled = False
        Else
            Button3.Enabled = True
            Button1.Enabled = True
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If MessageBox.Show(ListBox1.SelectedItem & "を削除しますか？" & vbCrLf & "削除すると一切復元は行えません。", "HTMLTAG EDITOR", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                ' The item is removed from the list only after the file is deleted, so a failed
                ' delete leaves the list unchanged. The removal triggers SelectedIndexChanged,
                ' which disables the buttons. Any exception other than the two caught here is
                ' ignored without a message.
                IO.File.Delete(ListBox1.SelectedItem)
                ListBox1.Items.Remove(ListBox1.SelectedItem)
                filename.Text = ""
            End If
        Catch ex1 As UnauthorizedAccessException
            MessageBox.Show("削除に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex2 As IO.IOException
            MessageBox.Show("削除に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
        End Try
    End Sub
End Class
