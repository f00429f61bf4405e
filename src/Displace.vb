''' <summary>
''' Find-and-replace dialog whose public fields StrFind and StrReplace are set by the caller, shown
''' in the two text boxes on Load, and updated with every edit.
''' </summary>
Public Class Displace

    Public StrFind As String
    Public StrReplace As String

    Private Sub Displace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning Text here raises TextChanged, which stores the same value back into the field.
        TextBox1.Text = StrFind
        TextBox2.Text = StrReplace
        'ツールチップ
        If My.Settings.ツールチップ非表示 = 1 Then
            hint.Active = False
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        StrFind = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        StrReplace = TextBox2.Text
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub
End Class
