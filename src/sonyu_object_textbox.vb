''' <summary>
''' Button1 puts a text input tag in place of main's TextBox1 selection, with namae as name and
''' naiyo as value, then flags the edit, shows henkozumi and closes.
''' </summary>
Public Class Sonyu_object_textbox

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "<input type=""text"" name=""" & namae.Text & """ value=""" & naiyo.Text & """>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

End Class
