Public Class Sonyu_mail_link

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim MAsage As String
        ' The mailto: prefix is added here, so the box takes a bare address.
        MAsage = "<a href=" + Chr(34) + "mailto:" + link.Text + Chr(34) + ">" + hyoji.Text + "</a>"

        main.TextBox1.SelectedText = MAsage.ToString
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
