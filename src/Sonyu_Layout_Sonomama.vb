Imports System.IO

Public Class Sonyu_Layout_Sonomama

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click

        ' The CRLFs put the pre tags on their own lines; empty text still gives an empty pre
        ' block. &, < and > are written as entities, so the text shows as it is typed.
        main.TextBox1.SelectedText = "<pre>" + vbCrLf + TextBox1.Text.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;") + vbCrLf _
                + "</pre>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Title = "ファイルからテキストの挿入"

        '[ファイルの種類]ボックスに表示するフィルタを設定する
        OpenFileDialog1.Filter = "テキスト ファイル(*.txt)|*.txt"
        OpenFileDialog1.ShowReadOnly = False
        OpenFileDialog1.ReadOnlyChecked = False
        '存在しないファイルの名前が指定されたとき、警告を表示する
        OpenFileDialog1.CheckFileExists = True
        'PATHが存在しない時、警告メッセージを表示する
        OpenFileDialog1.CheckPathExists = True
        OpenFileDialog1.AddExtension = True


        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The file is always decoded as Shift-JIS, and its text replaces, rather than adds to,
            ' what is in the box.
            Dim sr As New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding("shift_jis"))


            TextBox1.Text = sr.ReadToEnd()

            sr.Close()


        End If
        OpenFileDialog1.Dispose()
    End Sub
End Class
