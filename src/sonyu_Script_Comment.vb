''' <summary>
''' Button1 puts "//" and this form's text in place of main's TextBox1 selection, flags the edit,
''' shows henkozumi, then closes.
''' </summary>
Public Class Sonyu_Script_Comment

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "//" & TextBox1.Text

        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
