Public Class Sonyu_moji_size

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The spinner limits this to 1 to 6, so a value of 4 gives "<h4>text</h4>".
        ' 選択されている場所と入れ替える
        main.TextBox1.SelectedText = "<h" & sizes.Value & ">" & hyoji.Text & "</h" & sizes.Value & ">"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
