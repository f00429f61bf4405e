' Builds an HTML img tag from a chosen image path and alt text and inserts it at the cursor in the
' main window's TextBox1. Picking a file or typing in link updates a PictureBox preview, and
' double-clicking the preview opens the image in its associated program. On insert, the main text
' is marked as changed and this form closes. Button4 toggles the form between a short and a tall
' height.
Imports System.Windows.Forms

Public Class Sonyu_img
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '「ファイル画像」ボタンを押すと開く
        Dim ofd As New OpenFileDialog
        '[ファイルの種類]に表示されるフィルタ
        ofd.Filter = "対応画像ファイル(*.gif;*.png;*.bmp;*.jpg)|*.gif;*.png;*.bmp;*.jpg"
        'ダイアログボックスを閉じる前に、存在しないファイルが指定されたらメッセージを表示
        ofd.CheckFileExists = True
        'ダイアログボックスを閉じる前に、存在しないパスが指定されたら警告を表示
        ofd.CheckPathExists = True
        'ファイル名にない場合に、ファイル名に拡張子を設定する
        ofd.AddExtension = True
        'ダイアログボックスを表示し、戻り値が[OK]の場合は、選択したファイル名を表示する
        If ofd.ShowDialog() = DialogResult.OK Then
            ' Setting link.Text raises link_TextChanged, which loads the chosen file into the
            ' preview.
            link.Text = ofd.FileName

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '構成要素に分割してみる
        'link+hyoji
        ' Both values go in as typed, so a.png and cat give <img src="a.png" alt="cat">.
        '挿入処理
        main.TextBox1.SelectedText = "<img src=" + ControlChars.Quote + link.Text + ControlChars.Quote + " alt=" + ControlChars.Quote + hyoji.Text + ControlChars.Quote + ">"
        '変更ありマーク処理
        main.TextBox1.Modified = True
        ' Together with Modified, showing henkozumi marks the main text as changed.
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

    Private Sub link_TextChanged(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) Handles link.TextChanged
        '一時オブジェクトパスを取得
        PictureBox1.ImageLocation = link.Text
    End Sub

    Private Sub Sonyu_img_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'この上げ下げ、文字通りフォームごと上げ下げしてんのよ。どう？

        If Me.Size.Height = 192 Then
            '元へ戻す
            Button4.Text = "▲"
            Me.SetBounds(0, 0, 0, 402, BoundsSpecified.Height)
        Else
            '上げる
            Button4.Text = "▼"
            ' Any height other than exactly 192 shrinks the form to 192, so the next click
            ' restores 402.
            Me.SetBounds(0, 0, 0, 192, BoundsSpecified.Height)
        End If

    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        'ダブルクリックで関連アプリケーションにて実行

        On Error Resume Next
        ' On Error Resume Next means any failure to start the program is silently ignored.
        Process.Start(PictureBox1.ImageLocation)

    End Sub
End Class
