''' <summary>
''' Downloads the source of a URL, decodes it with the encoding named in the combo box, and either
''' replaces main's editor text or inserts it at the selection, depending on the haki check box. It
''' then marks the editor modified, shows the changed indicator, and closes the dialog. Any failure
''' shows a message and leaves the dialog open for another try.
''' </summary>
Public Class sauce

    'Load
    Private Sub sauce_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selects the first listed encoding, so GetEncoding gets a name.
        encode.SelectedIndex = 0
        If My.Settings.ツールチップ非表示 = 1 Then
            hint.Active = False
        End If
    End Sub

    'OKボタン(取得ボタン)
    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click

        Cursor = Cursors.WaitCursor

        If url.Text = "" Then
            MessageBox.Show("取得するURLが入力されていません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            url.Focus()
        ElseIf url.Text = "http://" Then
            MessageBox.Show("取得するURLが入力されていません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            url.Focus()
        Else
            Try
                Dim source As String
                ' The client and its stream are released when the read fails too.
                Using myWC As New System.Net.WebClient(), stream As IO.Stream = myWC.OpenRead(url.Text)
                    ' An unknown encoding name makes GetEncoding throw, which the Catch below
                    ' reports as a failed fetch.
                    Dim reader As New IO.StreamReader(stream, System.Text.Encoding.GetEncoding(encode.Text))

                    source = reader.ReadToEnd()

                    reader.Close()
                End Using

                If haki.Checked = True Then
                    main.TextBox1.Text = source
                Else
                    main.TextBox1.SelectedText = source
                End If

                main.TextBox1.Modified = True
                main.henkozumi.Visible = True

                Me.Close()

            Catch ex As Exception
                MessageBox.Show("""" & url.Text & """" & "のソースの取得に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                url.Focus()
            End Try
        End If

        ' Reached on every path, including validation and download failures.
        Cursor = Cursors.Default

    End Sub


End Class
