''' <summary>
''' Builds an HTML form element from the dialog's choices and writes it over the current selection
''' in main.TextBox1, then flags the editor as modified and closes.
''' </summary>
Public Class Sonyu_Object_form

    'OKボタンは使わない
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    'Cancelボタンは使わない
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    '起動時の設定
    Private Sub Sonyu_Object_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.keishiki.SelectedIndex = 0
    End Sub

    'OKボタンを押した時の動作
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim method As String

        ' Index 0 gives get; any other index gives post.
        If Me.keishiki.SelectedIndex = 0 Then
            method = "get"
        Else
            method = "post"
        End If

        ' Two line breaks leave an empty line between the tags for the form's contents, and the
        ' action text is inserted exactly as typed.
        main.TextBox1.SelectedText = "<form method=""" & method & """ action=""" & Me.soushinsaki.Text & """>" & vbNewLine & vbNewLine & "</form>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Close()

    End Sub

End Class
