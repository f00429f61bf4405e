' ダイアログクラス

Public Class Time_Stamp_Setting
    ' タイムスタンプの設定

    Private Sub Time_Stamp_Setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The path comes from the main form's title box, and both buttons pass this text unchanged
        ' to the file APIs, so it has to name an existing file.
        file.Text = main.filetitle.Text
        hint.SetToolTip(file, file.Text)
        ' ツールチップ設定のチェック
        If My.Settings.ツールチップ非表示 = 1 Then
            ' Only the value 1 hides tooltips; any other stored value leaves them active.
            hint.Active = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' 作成日時の設定
        Try
            ' Only the creation time changes, and the picker's value is applied as local time.
            System.IO.File.SetCreationTime(file.Text, sakuseidata.Value)
        Catch ex As Exception
            ' A file gone, read-only or locked since it was opened is reported, not thrown.
            MessageBox.Show("タイムスタンプの設定に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' 更新日時の設定
        Try
            ' Only the last write time changes, so the two buttons work independently and in
            ' either order.
            System.IO.File.SetLastWriteTime(file.Text, koushindata.Value)
        Catch ex As Exception
            MessageBox.Show("タイムスタンプの設定に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' 閉じる
        Me.Close()
    End Sub
End Class
