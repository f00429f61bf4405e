''' <summary>
''' Puts an anchor over the selection or at the caret in main.TextBox1, with link.Text as href and
''' hyoji.Text as the shown text, then marks the text changed; Button3 can fill link.Text with a
''' chosen HTML file's path.
''' </summary>
Public Class Sonyu_link

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "HTMLファイル(*.html;*.htm)|*.html;*.htm"

        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True
        OpenFileDialog1.AddExtension = True


        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the full path is taken; the file itself is never read here.
            link.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        main.TextBox1.SelectedText = "<a href=" + ControlChars.Quote + link.Text + ControlChars.Quote + ">" + hyoji.Text + "</a>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
