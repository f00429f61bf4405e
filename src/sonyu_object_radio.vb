''' <summary>
''' Button1 puts a radio input tag in place of main's TextBox1 selection, with namae as name, data
''' as value and hyoki's text after it, then flags the edit and closes.
''' </summary>
Public Class Sonyu_object_radio

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        main.TextBox1.SelectedText = "<input type=""radio"" name=""" & namae.Text & """ value=""" & data.Text & """>" & hyoki.Text
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

End Class
