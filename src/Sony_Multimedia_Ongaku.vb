''' <summary>
''' Lets the user pick a MIDI or other sound file, preview it through MCI command strings sent to
''' winmm.dll, and insert a bgsound tag at the selection in main.TextBox1. Repro holds the preview
''' state: 0 means nothing is open, and 1 means the file is open under the alias and playing.
''' Button4 toggles between the two states. Closing the form sends stop and close for the alias
''' every time.
''' </summary>
Public Class Sony_Multimedia_Ongaku
    Public Repro As Integer
    ''' <summary>
    ''' Every MCI command here uses this one fixed alias, so only one file can be open at a time,
    ''' and each open must be closed before the next open.
    ''' </summary>
    Dim aliasName As String = "MediaFile"

    ''' <summary>
    ''' Returns zero on success and a nonzero MCI error code on failure; no reply buffer or callback
    ''' window is used here.
    ''' </summary>
    Private Declare Auto Function mciSendString Lib "winmm.dll" (ByVal command As String, ByVal buffer As System.Text.StringBuilder, ByVal bufferSize As Integer, ByVal hwndCallback As IntPtr) As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles Button3.Click
        Dim OFD As New System.Windows.Forms.OpenFileDialog()

        OFD.Title = "再生する音楽ファイルの指定"
        OFD.Filter = "MIDI形式(推奨)(*.mid)|*.mid|対応音楽ファイル(*.wav;*.au;*.aif)|*.wav;*.au;*.aif"
        OFD.CheckFileExists = True
        OFD.CheckPathExists = True
        OFD.AddExtension = True
        If OFD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.link.Text = OFD.FileName
        End If
    End Sub

    Private Sub mugen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mugen.CheckedChanged
        If mugen.Checked Then
            Me.roop.Enabled = False
        Else
            Me.roop.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not mugen.Checked Then
            ' The count is inserted as-is, so a value of 3 gives loop="3".
            main.TextBox1.SelectedText = "<bgsound src=""" & link.Text & """ loop=""" & roop.Value & """>"
        Else
            main.TextBox1.SelectedText = "<bgsound src=""" & link.Text & """ loop=""infinite"">"
        End If
        ' These two lines mark the main editor's text as changed.
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Cursor = Cursors.WaitCursor
        If Repro = 0 Then

            Dim com As String = "open """ & link.Text & """ alias " & aliasName
            ' A nonzero Integer converts to True, so any open error returns early with Repro still
            ' 0 and no play sent.
            If mciSendString(com, Nothing, 0, IntPtr.Zero) Then
                Me.Cursor = Cursors.Default
                Return
            End If
            com = "play " & aliasName
            Call mciSendString(com, Nothing, 0, IntPtr.Zero)
            Me.Button4.Text = "停止(&S)"
            Repro = 1
        Else

            ' Stopping and then closing frees the alias so the next click can open it again.
            Dim com As String = "stop " & aliasName
            Call mciSendString(com, Nothing, 0, IntPtr.Zero)
            com = "close " & aliasName
            Call mciSendString(com, Nothing, 0, IntPtr.Zero)
            Me.Button4.Text = "再生(&R)"

            Repro = 0
        End If
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Sony_Multimedia_Ongaku_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs whatever Repro holds; when nothing is open, the commands fail and their error codes
        ' are discarded.
        Dim com As String = "stop " & aliasName
        Call mciSendString(com, Nothing, 0, IntPtr.Zero)
        com = "close " & aliasName
        Call mciSendString(com, Nothing, 0, IntPtr.Zero)

        Me.Button4.Text = "再生(&R)"
    End Sub
End Class
