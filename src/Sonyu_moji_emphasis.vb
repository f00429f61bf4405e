''' <summary>
''' Replaces the selected text in main.TextBox1 with hyoji.Text wrapped in em or strong tags,
''' depending on lv, then flags the edit and closes.
''' </summary>
Public Class Sonyu_moji_emphasis

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If lv.SelectedIndex = 0 Then
            main.TextBox1.SelectedText = "<em>" + hyoji.Text + "</em>"
        Else
            main.TextBox1.SelectedText = "<strong>" + hyoji.Text + "</strong>"
        End If
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

    Private Sub Sonyu_moji_emphasis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Preselecting index 0 makes em the default choice.
        lv.SelectedIndex = 0
    End Sub
End Class
