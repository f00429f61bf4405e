Public Class Sonyu_moji_emphasis

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Index 0 (普通) gives em. Any other index, i.e. 強い, gives strong.
        If lv.SelectedIndex = 0 Then
            Dim emptext As String = "<em>" + hyoji.Text + "</em>"

            main.TextBox1.SelectedText = emptext.ToString
        Else
            Dim emptext As String = "<strong>" + hyoji.Text + "</strong>"

            main.TextBox1.SelectedText = emptext.ToString
        End If
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

    Private Sub Sonyu_moji_emphasis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start on 普通 so that OK always has a level selected.
        lv.SelectedIndex = 0
    End Sub
End Class
