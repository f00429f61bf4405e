' ダイアログクラス

Public Class User_Change
    ' 使用者の設定ダイアログ

    Private Sub User_Change_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        User_Name.Text = My.Settings.使用者
    End Sub

    ''' <summary>
    ''' Writing and saving the setting together keeps the name after a restart, while the dialog
    ''' stays open.
    ''' </summary>
    Private Sub ok_Click(sender As Object, e As EventArgs) Handles ok.Click
        Me.Cursor = Cursors.WaitCursor

        ' 設定している使用者名を更新する
        My.Settings.使用者 = User_Name.Text

        ' 使用者名を設定に保存する
        My.Settings.Save()

        Me.Cursor = Cursors.Default
    End Sub

End Class
