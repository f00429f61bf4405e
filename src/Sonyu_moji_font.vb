' On load, lists the installed font family names in shiyofont. Picking one copies its name into
' TextBox1. The button then replaces main.TextBox1's selection with hyoji.Text inside a font tag
' naming that face.
Imports System.Windows.Forms
Public Class Sonyu_moji_font

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The face comes from TextBox1, which may also be typed by hand; Arial with abc gives
        ' <font face="Arial">abc</font>.
        main.TextBox1.SelectedText = String.Format("<font face=""{0}"">{1}</font>", TextBox1.Text, hyoji.Text)
        main.TextBox1.Modified = True

        main.henkozumi.Visible = True

        Me.Close()
    End Sub

    Private Sub shiyofont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shiyofont.SelectedIndexChanged
        TextBox1.Text = shiyofont.Text
    End Sub

    Private Sub Sonyu_moji_font_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Dim icol As New System.Drawing.Text.InstalledFontCollection
        For Each family As FontFamily In icol.Families
            shiyofont.Items.Add(family.Name)
        Next
        ' Disposing the collection releases its font resources once the names are copied.
        icol.Dispose()

        Me.Cursor = Cursors.Default
    End Sub
End Class
