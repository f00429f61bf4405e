''' <summary>
''' Shows the running version and the stored user name, and opens modal dialogs for changing that
''' user and for viewing system information.
''' </summary>
Public Class ver_Info

    Private Sub ver_Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        version.Text = "バージョン " & My.Application.Info.Version.ToString
        shiyosha.Text = My.Settings.使用者
    End Sub

    '使用者情報の変更
    Private Sub henko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles henko.Click
        Dim form As New User_Change()
        form.ShowDialog()
        form.Dispose()
        ' Re-reads the setting after the dialog closes, so a name saved there appears on this form
        ' at once.
        shiyosha.Text = My.Settings.使用者
    End Sub

    'システム情報(右クリックメニューの描画スタイルは既定のインスタンスに設定されている)
    Private Sub systemjoho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles systemjoho.Click
        Computer_Information.ShowDialog()
    End Sub
End Class
