''' <summary>
''' Builds a checkbox input tag from namae, data and hyoki, inserts it at main.TextBox1's selection,
''' flags the editor modified, then closes.
''' </summary>
Public Class Sony_object_checkbox

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "<input type=""checkbox"" name=""" & namae.Text & """ value=""" & data.Text & """>" & hyoki.Text
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
