''' <summary>
''' Walks the user through four panels, step1 to step4. Each handler hides the current panel and
''' shows the next or previous one, and the panels' Enabled flags tell which step is current. Step 2
''' lists .tem files found under a template folder in the current directory; if that folder can't be
''' read, the handlers skip that step in both directions. Entering step 4 builds an HTML page from
''' the title box and the chosen template. Finishing writes the page in Shift_JIS to the given path,
''' loads the saved text into the main form and closes the wizard.
''' </summary>
Public Class new_file_wizard

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Advances one step. The ElseIf chain tests the panels in order, so only the first enabled
    ''' panel is acted on. Moving each new panel to (12, 12) puts every step at the same spot on the
    ''' form.
    ''' </summary>
    Private Sub go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles go.Click
        If step1.Enabled = True Then
            step1.Enabled = False
            step1.Visible = False
            step2.Enabled = True
            step2.Visible = True
            step2.Location = New Point(12, 12)
            back.Enabled = True
            ' Cleared first, so re-entering this step doesn't add the templates a second time.
            use_template_listbox.Items.Clear()
            Try
                Dim currentDirectory As String = IO.Directory.GetCurrentDirectory
                ' AllDirectories also finds .tem files in subfolders. Because the folder path is
                ' absolute, GetFiles returns full paths, which step 3 later opens directly.
                Dim files() As String = _
                    IO.Directory.GetFiles(IO.Path.Combine(currentDirectory, "template"), "*.tem", _
                    IO.SearchOption.AllDirectories)

                use_template_listbox.Items.AddRange(files)
            Catch ex As Exception
                Dim currentDirectory As String = IO.Directory.GetCurrentDirectory
                MessageBox.Show(currentDirectory & "\template\が見つかりません。" + vbNewLine + vbNewLine + _
                 "このページを飛ばします。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Jumps into the step2 branch below, which hides step2 and shows step3. The user
                ' lands on step3 with an empty template list.
                GoTo pagetobi
            End Try
        ElseIf step2.Enabled = True Then
pagetobi:
            step2.Enabled = False
            step2.Visible = False
            step3.Enabled = True
            step3.Visible = True
            step3.Location = New Point(12, 12)
        ElseIf step3.Enabled = True Then
            step3.Enabled = False
            step3.Visible = False
            step4.Enabled = True
            step4.Visible = True
            step4.Location = New Point(12, 12)

            Dim kijisaki As String
            Dim use_template As String
            use_template = use_template_listbox.SelectedItem
            ' An unselected list gives Nothing, and VB's = treats Nothing as equal to "". So this
            ' test, and the one below, count as no template chosen, for example after the
            ' no-template box clears the selection.
            If use_template_listbox.SelectedItem = "" Then


            Else
                ' Templates are read as Shift_JIS, the same encoding the save below uses.
                Dim st As New System.IO.StreamReader( _
                    use_template,
                    System.Text.Encoding.GetEncoding("shift_jis"))
                kijisaki = st.ReadToEnd

                st.Close()
            End If

            ' With title "Test" and no template, the body has three empty lines between <body> and
            ' </body>. With a template, its whole text sits between them with one empty line on
            ' each side.
            If use_template = "" Then
                file_textbox.Text = "<html>" + vbNewLine + "<head>" + vbNewLine + "<title>" + title_inputbox.Text + "</title>" + vbNewLine + "</head>" + vbNewLine + "<body>" + vbNewLine + vbNewLine + vbNewLine + vbNewLine + "</body>" + vbNewLine + "</html>"

            Else
                file_textbox.Text = "<html>" + vbNewLine + "<head>" + vbNewLine + "<title>" + title_inputbox.Text + "</title>" + vbNewLine + "</head>" + vbNewLine + "<body>" + vbNewLine + vbNewLine + kijisaki + vbNewLine + vbNewLine + "</body>" + vbNewLine + "</html>"

            End If
            ' The go button becomes the finish button here. back_Click restores its label when
            ' leaving step4.
            go.Text = "完了(&E)"
        ElseIf step4.Enabled = True Then


            ' An empty path is rejected with a message, and the wizard stays on step4.
            If savepas_inputbox.Text = "" Then
                MessageBox.Show("ファイルの保存先を直接入力するかディレクトリを参照して指定して下さい。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                ' False overwrites any existing file rather than appending. A path that can't be
                ' written is reported, and the wizard stays on this step.
                Try
                    Dim sw As New System.IO.StreamWriter( _
                    savepas_inputbox.Text, False, System.Text.Encoding.GetEncoding("shift_jis"))
                    sw.Write(file_textbox.Text)
                    sw.Close()
                Catch ex As Exception
                    MessageBox.Show("指定されたパスには保存できません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try

                ' Reads back the file just written, so the main form gets the text as stored on
                ' disk in Shift_JIS, not the textbox contents.
                Dim sr As New System.IO.StreamReader( _
                     savepas_inputbox.Text,
                     System.Text.Encoding.GetEncoding("shift_jis"))


                Dim kijis As String = sr.ReadToEnd
                sr.Close()

                main.TextBox1.Text = kijis
                ' The editor text matches the saved file, so it is marked unmodified, and
                ' filetitle shows the saved path.
                main.TextBox1.Modified = False
                main.filetitle.Text = savepas_inputbox.Text
                main.henkozumi.Visible = False
                Me.Close()

            End If

        End If
    End Sub

    Private Sub cansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cansel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mirrors go_Click in reverse. Returning to step2 reloads the template list the same way,
    ''' because go_Click may have skipped it.
    ''' </summary>
    Private Sub back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back.Click
        If step4.Enabled = True Then
            go.Text = "次へ(&N)"
            step4.Enabled = False
            step4.Visible = False
            step3.Enabled = True
            step3.Visible = True
            step3.Location = New Point(12, 12)
        ElseIf step3.Enabled = True Then
            step3.Enabled = False
            step3.Visible = False
            step2.Enabled = True
            step2.Visible = True
            step2.Location = New Point(12, 12)
            use_template_listbox.Items.Clear()
            Try
                Dim currentDirectory As String = IO.Directory.GetCurrentDirectory
                Dim files() As String = _
                    IO.Directory.GetFiles(IO.Path.Combine(currentDirectory, "template"), "*.tem", _
                    IO.SearchOption.AllDirectories)

                use_template_listbox.Items.AddRange(files)
            Catch ex As Exception
                Dim currentDirectory As String = IO.Directory.GetCurrentDirectory
                MessageBox.Show(currentDirectory & "\template\が見つかりません。" + vbNewLine + vbNewLine + _
                 "このページを飛ばします。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' With no readable template folder, step2 is skipped and control jumps into the
                ' branch that returns to step1.
                GoTo tobi3
            End Try
        ElseIf step2.Enabled = True Then
tobi3:
            step2.Enabled = False
            step2.Visible = False
            step1.Enabled = True
            step1.Visible = True
            step1.Location = New Point(12, 12)
            ' Back is disabled on the first step. go_Click enables it again when leaving step1.
            back.Enabled = False
        End If
    End Sub

    Private Sub notemplate_checkbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notemplate_checkbox.CheckedChanged
        If Me.notemplate_checkbox.Checked Then
            ' The selection goes too, so that no template is used.
            use_template_listbox.ClearSelected()
            ' Disabling the list keeps a template from being picked while the box is checked, so
            ' step 4 builds the plain page.
            use_template_listbox.Enabled = False
        Else
            use_template_listbox.Enabled = True
        End If
    End Sub

    Private Sub reference_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reference_button.Click
        ' A new dialog is created and disposed on each click. Only OK copies the chosen path into
        ' the save box, so cancelling keeps any path already there.
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Title = "HTMLファイルの保存"
        saveFileDialog1.Filter = _
            "HTMLファイル(*.html;*.htm)|*.html;*.htm"
        saveFileDialog1.ShowHelp = False
        saveFileDialog1.CreatePrompt = False
        ' Asks before replacing an existing file, since the save in step 4 overwrites without
        ' asking.
        saveFileDialog1.OverwritePrompt = True
        saveFileDialog1.CheckPathExists = True
        saveFileDialog1.AddExtension = True

        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            savepas_inputbox.Text = saveFileDialog1.FileName
        End If

        saveFileDialog1.Dispose()
    End Sub

    Private Sub step4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles step4.Paint

    End Sub
End Class
