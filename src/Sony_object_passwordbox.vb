''' <summary>
''' Replaces main.TextBox1's selection with a password input named by namae.Text, sets Modified,
''' shows henkozumi, then closes.
''' </summary>
Public Class Sony_object_passwordbox
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "<input type=""password"" name=""" & namae.Text & """>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
