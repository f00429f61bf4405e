Public Class Sonyu_moji_torikeshi

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Empty input still inserts "<s></s>" at the caret or over the selection.
        ' 選択されている場所と入れ替える
        main.TextBox1.SelectedText = "<s>" & hyoji.Text & "</s>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
