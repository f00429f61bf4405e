''' <summary>
''' Replaces main.TextBox1's selection with hyoji.Text inside i tags, marks the text modified, shows
''' henkozumi and closes the form.
''' </summary>
Public Class Sonyu_moji_italic

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        main.TextBox1.SelectedText = "<i>" + hyoji.Text + "</i>"

        main.TextBox1.Modified = True

        main.henkozumi.Visible = True

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub
End Class
