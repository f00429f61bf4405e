''' <summary>
''' Wraps the text in hyoji in u tags, puts the result in place of the current selection in main's
''' TextBox1, marks main as modified with henkozumi shown, and closes the form.
''' </summary>
Public Class Sonyu_moji_kasen

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        main.TextBox1.SelectedText = "<u>" & hyoji.Text & "</u>"
        main.henkozumi.Visible = True
        main.TextBox1.Modified = True
        Me.Close()
    End Sub
End Class
