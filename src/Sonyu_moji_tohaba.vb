Public Class Sonyu_moji_tohaba

    ''' <summary>
    ''' 起動時処理
    ''' </summary>
    Private Sub Sonyu_moji_tohaba_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' OKボタンを押した時
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Empty input still inserts "<tt></tt>".
        ' 選択されている場所と入れ替える
        main.TextBox1.SelectedText = "<tt>" & hyoji.Text & "</tt>"
        ' Set after the insertion so the main document counts as changed.
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

End Class
