' Turns an HTML file into an HTML Application by adding an hta:application tag built from this
' form's controls to the front of the page. Button1 puts the source path in pas, Button2 opens the
' icon dialog, and that dialog's FileOk handler fills icon_pas. henkan checks that pas is filled,
' then shows HTA_save_Dialog. The save dialog's FileOk handler does the reading, building and
' writing, and then closes the form.
Imports System.IO
Imports System.Text
Public Class RakuRakuHenkan

    Private Sub RakuRakuHenkan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load '起動時に選択項目を初期化
        sutairu.SelectedIndex = 0
        kyokaisen.SelectedIndex = 0
        sukururu.SelectedIndex = 0
        hyojijotai.SelectedIndex = 0

        ' Only the value 1 turns the tooltips off; any other stored value leaves Hint active.
        If My.Settings.ツールチップ非表示 = 1 Then
            Hint.Active = False
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f As OpenFileDialog = New OpenFileDialog
        f.Title = "HTAに変換するHTMLファイルの選択"
        f.Filter = "HTML ファイル(*.html;*.htm)|*.html;*.htm"
        f.RestoreDirectory = True
        f.Multiselect = True
        f.CheckFileExists = True
        f.CheckPathExists = True
        f.AddExtension = True
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only FileName is read, so pas gets just the first of the selected files.
            pas.Text = f.FileName
        End If

        ' Disposed whether or not OK was chosen, since a new dialog is made on each click.
        f.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The chosen path reaches icon_pas only through the FileOk handler below, after the
        ' extension check passes.
        Icon_pas_Dialog.ShowDialog()

    End Sub
    Private Sub Icon_pas_Dialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Icon_pas_Dialog.FileOk


        If Path.GetExtension(Icon_pas_Dialog.FileName).ToLower <> ".ico" Then 'アイコンファイルでなければ警告
            MessageBox.Show("アイコン以外のファイルは指定できません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Cancelling keeps the dialog open for another choice, and icon_pas keeps its old
            ' text.
            e.Cancel = True
        Else

            icon_pas.Text = Icon_pas_Dialog.FileName
        End If

    End Sub
    Private Sub henkan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles henkan.Click
        ' Only emptiness is checked here; a path that no longer exists fails when the StreamReader
        ' opens it in the save handler.
        If pas.Text <> "" Then
            HTA_save_Dialog.ShowDialog()
        Else
            If MessageBox.Show("HTAに変換するHTMLファイルが指定されていません。" & vbCrLf & "HTMLファイルを指定しますか？", "HTMLTAG EDITOR", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = DialogResult.OK Then
                ' Button1_Click only fills pas, so the user must press henkan again to go on to
                ' saving.
                Button1.PerformClick()
            Else
                pas.Focus()

            End If
        End If
    End Sub

    Private Sub pas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pas.TextChanged
        ' The tooltip always shows the full current path text.
        Hint.SetToolTip(pas, pas.Text)

    End Sub
    Private Sub icon_pas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icon_pas.TextChanged
        Hint.SetToolTip(icon_pas, icon_pas.Text)
    End Sub

    Private Sub HTA_save_Dialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles HTA_save_Dialog.FileOk

        ' The extension is lowercased first, so "x.HTA" passes; cancelling keeps the save dialog
        ' open.
        If Path.GetExtension(HTA_save_Dialog.FileName).ToLower <> ".hta" Then
            MessageBox.Show("HTMLアプリケーション以外での変換は実行できません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        Else
            ' The page is read and written as Shift_JIS, so its bytes keep the same encoding in
            ' the output.
            Dim sr As New StreamReader(pas.Text, System.Text.Encoding.GetEncoding("shift_jis"))

            Dim page As String = sr.ReadToEnd
            sr.Close()

            Dim yesHeader As String
            Dim hta As String
            Dim header As String

            ' The header goes at offset 0 (inserted below), before any of the page's own markup.
            ' Each Boolean is joined as the text "True" or "False".
            header = "<hta:application" & vbCrLf & _
                                   "applicationname=""" & namae.Text & """" & vbCrLf & _
                                   "icon=""" & icon_pas.Text & """" & vbCrLf & _
                                   "version=""" & MaskedTextBox1.Text & """" & vbCrLf & _
                                   "border=""" & sutairu.Text & """" & vbCrLf & _
                                   "borderStyle=""" & kyokaisen.Text & """" & vbCrLf & _
                                   "windowState=""" & hyojijotai.Text & """" & vbCrLf & _
                                   "scroll=""" & sukururu.Text & """" & vbCrLf & _
                                   "caption=""" & caption_checkbox.Checked & """" & vbCrLf & _
                                   "contextMenu=""" & contextMenu_checkbox.Checked & """" & vbCrLf & _
                                   "innerBorder=""" & innerBorder_checkbox.Checked & """" & vbCrLf & _
                                   "navigable=""" & navigable_checkbox.Checked & """" & vbCrLf & _
                                   "showInTaskBar=""" & showInTaskBar_checkbox.Checked & """" & vbCrLf & _
                                   "singleInstance=""" & singleInstance_checkbox.Checked & """" & vbCrLf & _
                                   "maximizeButton=""" & maximizeButton_checkbox.Checked & """" & vbCrLf & _
                                   "minimizeButton=""" & minimizeButton_checkbox.Checked & """" & vbCrLf & _
                                   "/>"
            ' At most 8 of each are replaced, in the header alone, so the page body keeps its own
            ' text. A name or icon path containing "True" or "False" uses up one of the eight.
            yesHeader = Replace(header, "True", "yes", 1, 8)
            ' Example: with only caption_checkbox and navigable_checkbox checked, caption="True"
            ' becomes caption="yes" and navigable="yes", and the other five checkbox values change
            ' from "False" to "no". There are seven checkboxes, so the limit of eight is never
            ' reached by them alone.
            hta = page.Insert(0, Replace(yesHeader, "False", "no", 1, 8))

            ' Passing False overwrites any existing file at the chosen path instead of adding to
            ' it.
            Dim sw As New StreamWriter(HTA_save_Dialog.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
            sw.Write(hta)
            sw.Close()

            MessageBox.Show(HTA_save_Dialog.FileName & "の変換に成功しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Closing after success means each form instance converts only once.
            Me.Close()
        End If
    End Sub

    Private Sub syuuryo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syuuryo.Click
        ' Closes without writing anything.
        Me.Close()
    End Sub

End Class
