''' <summary>
''' Replaces main.TextBox1's selection with danrak.Text wrapped in a p element, flags the change,
''' then closes.
''' </summary>
Public Class Sonyu_danrak
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "<p>" & danrak.Text & "</p>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
