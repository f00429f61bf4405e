''' <summary>
''' Puts a mailto anchor over main.TextBox1's selection, with mailto: plus link.Text as href and
''' hyoji.Text as the shown text, then marks the text changed.
''' </summary>
Public Class Sonyu_mail_link

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        main.TextBox1.SelectedText = "<a href=" + ControlChars.Quote + "mailto:" + link.Text + ControlChars.Quote + ">" + hyoji.Text + "</a>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
