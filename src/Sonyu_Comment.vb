''' <summary>
''' Puts TextBox1's text inside HTML comment markers over main.TextBox1's selection, flags the
''' change, then closes.
''' </summary>
Public Class Sonyu_Comment

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "<!-- " & TextBox1.Text & " -->"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

End Class
