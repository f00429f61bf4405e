''' <summary>
''' Edits five external tool entries, each a display label and a path kept in application settings.
''' Load fills the hyoki and pas boxes from the ten settings, and the OK button writes them back,
''' saves them and closes. The five browse buttons share one handler.
''' </summary>
Public Class Outside_Tool

    Private Sub Outside_Tool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        hyoki1.Text = My.Settings.ツール１表記
        pas1.Text = My.Settings.ツール１パス
        hyoki2.Text = My.Settings.ツール２表記
        pas2.Text = My.Settings.ツール２パス
        hyoki3.Text = My.Settings.ツール３表記
        pas3.Text = My.Settings.ツール３パス
        hyoki4.Text = My.Settings.ツール４表記
        pas4.Text = My.Settings.ツール４パス
        hyoki5.Text = My.Settings.ツール５表記
        pas5.Text = My.Settings.ツール５パス
    End Sub

    'OKボタン: 設定を保存して閉じる(パスが空のツールは未登録)
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.ツール１表記 = hyoki1.Text
        My.Settings.ツール１パス = pas1.Text
        My.Settings.ツール２表記 = hyoki2.Text
        My.Settings.ツール２パス = pas2.Text
        My.Settings.ツール３表記 = hyoki3.Text
        My.Settings.ツール３パス = pas3.Text
        My.Settings.ツール４表記 = hyoki4.Text
        My.Settings.ツール４パス = pas4.Text
        My.Settings.ツール５表記 = hyoki5.Text
        My.Settings.ツール５パス = pas5.Text
        ' Save persists the values beyond this run.
        My.Settings.Save()
        Me.Close()
    End Sub

    '参照ボタン: 同じ番号のパス欄に実行するファイルを入れる
    Private Sub sansho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sansho1.Click, sansho2.Click, sansho3.Click, sansho4.Click, sansho5.Click
        Dim ofd As New OpenFileDialog
        ofd.Title = "外部ツールの指定"
        ofd.Filter = "すべてのファイル(*.*)|*.*"
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True
        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The last character of the button name picks the box, so sansho3 fills pas3. This
            ' holds only for single-digit numbers and for boxes placed directly on the form.
            Me.Controls("pas" & Strings.Right(sender.Name, 1)).Text = ofd.FileName
        End If
        ofd.Dispose()
    End Sub
End Class
