Public Class Sonyu_title
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '＜タグが自動的に補完されます。
        ' SelectedText replaces the main editor's current selection, or inserts at the caret when
        ' nothing is selected; the typed title goes in unchanged.
        My.Forms.main.TextBox1.SelectedText = "<title>" & title.Text & "</title>"
        My.Forms.main.TextBox1.Modified = True
        My.Forms.main.henkozumi.Visible = True
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub
End Class
