''' <summary>
''' Inserts a prompt call, built from the message and shokichi boxes, into the main editor and marks
''' it changed.
''' </summary>
Public Class Sonyu_Script_InputBox

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        main.TextBox1.SelectedText = "prompt(""" & message.Text & """, """ & shokichi.Text & """);"

        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub
End Class
