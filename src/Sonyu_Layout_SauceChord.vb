Imports System.Windows.Forms

''' <summary>
''' Wraps code in pre and code tags and inserts it into the main editor.
''' </summary>
Public Class Sonyu_Layout_SauceChord
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'ファイルからソースコードを挿入ボタンです。

        'ダイアログのインスタンスを作成
        Dim ofd As New OpenFileDialog
        'タイトル設定
        ofd.Title = "ファイルからソースコードの挿入"
        '[ファイルの種類]に表示されるフィルタ
        ofd.Filter = "テキスト ファイル(*.txt)|*.txt|" +
            "HSP2ソースコード(*.as)|*.as|" +
            "HSP3ソースコード(*.hsp)|*.hsp|" +
            "VB6クラス(*.cls)|*.cls|" +
            "VB6モジュール(*.bas)|*.bas|" +
            "VB2005以降のコード(*.vb)|*.vb"
        '[読み取り専用ファイルとして開く]チェックボックスをオフに
        ofd.ShowReadOnly = False
        'Readonlyをオフにする
        ofd.ReadOnlyChecked = False
        'ダイアログボックスを閉じる前に、存在しないファイルが指定されたらメッセージを表示
        ofd.CheckFileExists = True
        'ダイアログボックスを閉じる前に、存在しないパスが指定されたら警告を表示
        ofd.CheckPathExists = True
        'ファイル名にない場合に、ファイル名に拡張子を設定する
        ofd.AddExtension = True
        'ダイアログボックスを表示し、戻り値が[OK]の場合
        If ofd.ShowDialog() = DialogResult.OK Then
            'ここシフトJISなんだ(SJISファイルじゃなくてもUTF-8だったら文字化けする)
            Dim file As New System.IO.StreamReader(ofd.FileName, System.Text.Encoding.GetEncoding("shift_jis"))
            ' This replaces everything in the box rather than appending.
            TextBox1.Text = file.ReadToEnd()
            file.Close()
        End If
        ' This runs whether or not a file was chosen.
        ofd.Dispose()
    End Sub

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        'ここでHTML形式に合わせたコードに変換して
        '<PRE>
        '<CODE>
        ' Each tag gets its own line, so x=1 becomes five lines: <pre>, <code>, x=1, </code>,
        ' </pre>. Empty text still leaves a blank line between the tags. &, < and > in the code
        ' are written as entities, so the browser shows them instead of reading them as markup.
        '挿入
        main.TextBox1.SelectedText = "<pre>" + vbCrLf + "<code>" + vbCrLf + TextBox1.Text.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;") + vbCrLf + "</code>" + vbCrLf + "</pre>"
        '変更済みフラグ管理
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
