''' <summary>
''' Builds a one-line var declaration from the entered name and either a number or quoted text,
''' inserts it into the main form's text box, flags that box as changed, and closes.
''' </summary>
Public Class Sonyu_Script_Dim
    Private Sub mojiretsu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mojiretsu.CheckedChanged
        dainyu_moji.Visible = True
        dainyu_suuchi.Visible = False
    End Sub

    Private Sub kazu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kazu.CheckedChanged
        dainyu_suuchi.Visible = True
        dainyu_moji.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim code As String
        If kazu.Checked Then
            code = "var " & namae.Text & " = " & dainyu_suuchi.Value & ";"
        Else
            code = "var " & namae.Text & " = """ & dainyu_moji.Text & """;"
        End If
        ' Replaces the current selection, or inserts at the caret when nothing is selected.
        main.TextBox1.SelectedText = code
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True

        Me.Close()
    End Sub
End Class
