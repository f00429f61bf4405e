''' <summary>
''' Dialog that builds an if/else template from a target, an operator and a number, inserts it into
''' the main editor and marks that editor as changed before closing.
''' </summary>
Public Class Sonyu_Script_if
    Private Sub Sonyu_Script_if_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Preselecting the first operator means the condition has one even if the user never picks
        ' it.
        Me.enzanshi.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Example: "x", ">=", 5 gives "if (x >= 5) {".
        ' Replaces any selected text, otherwise inserts at the caret.
        main.TextBox1.SelectedText = "if (" + taisho.Text & " " & enzanshi.SelectedItem & " " & joken.Value & ") {" & vbCrLf & vbCrLf & "//条件と一致している場合に実行したいスクリプトを挿入してください" & vbCrLf & vbCrLf & "} else {" & vbCrLf & vbCrLf & "//条件と不一致な場合に実行したいスクリプトを挿入してください" & vbCrLf & vbCrLf & "}"
        ' Flag the insertion as an edit and show henkozumi.
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
