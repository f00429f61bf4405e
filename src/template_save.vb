''' <summary>
''' Saves the main editor's whole text in Shift-JIS as template\&lt;name&gt;.tem under the current
''' working directory, where the template form will list it. A file with the same name is
''' overwritten.
''' </summary>
Public Class template_save
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty name is rejected and the dialog stays open. A name with only spaces gets past
        ' this check.
        If TextBox1.Text = "" Then
            MessageBox.Show("名前を入力して下さい。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Try
                Dim strFilePath As String = IO.Directory.GetCurrentDirectory
                ' 書き込むファイルが既に存在している場合は、上書きする
                Dim writer As New System.IO.StreamWriter(strFilePath & "\template\" & TextBox1.Text & ".tem", False, System.Text.Encoding.GetEncoding("shift_jis"))
                writer.Write(My.Forms.main.TextBox1.Text)
                writer.Close()
                Me.Close()

            Catch ex1 As ArgumentException
                MessageBox.Show("ファイル名に使用できない文字が含まれています。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch ex2 As UnauthorizedAccessException
                MessageBox.Show("テンプレートフォルダに書き込めません。" & vbCrLf & "アクセスが拒否されています。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch ex As Exception
                MessageBox.Show("保存に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub template_save_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When this setting is 1, the hint tooltips are turned off.
        If My.Settings.ツールチップ非表示 = 1 Then
            hint.Active = False
        End If
    End Sub
End Class
