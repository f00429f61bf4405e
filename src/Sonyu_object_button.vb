''' <summary>
''' Builds an HTML button element from the dialog's fields and writes it over the current selection
''' in main.TextBox1, then flags the editor as modified and closes.
''' </summary>
Public Class Sonyu_object_button

    '起動時の設定
    Private Sub Sonyu_object_button_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.shurui.SelectedIndex = 0
    End Sub

    'OKボタンを押した時の動作
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Starts empty, so an index outside 0 to 2 yields type="".
        Dim button_shurui As String = ""

        If Me.shurui.SelectedIndex = 0 Then
            button_shurui = "submit"
        ElseIf Me.shurui.SelectedIndex = 1 Then
            button_shurui = "reset"
        ElseIf Me.shurui.SelectedIndex = 2 Then
            button_shurui = "button"
        End If

        ' The name, value and label text go in exactly as typed.
        main.TextBox1.SelectedText = "<button type=""" & button_shurui & """ name=""" & Me.namae.Text & """ value=""" & Me.data.Text & """>" & Me.hyoki.Text & "</button>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Close()

    End Sub

End Class
