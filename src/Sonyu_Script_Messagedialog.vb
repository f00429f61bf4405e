''' <summary>
''' Inserts an alert call around the typed text at the main editor's caret and flags the document
''' changed.
''' </summary>
Public Class Sonyu_Script_Messagedialog

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "alert(""" & TextBox1.Text & """);"

        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
