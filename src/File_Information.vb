Imports System.IO
Public Class File_Information
    Private Sub File_Information_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' While main.filetitle still holds the untitled sentinel, no file exists on disk, so
            ' every field gets the same placeholder instead of querying the file system.
            If main.filetitle.Text = "無題" Then
                file_name.Text = "(未保存)"
                file_pas.Text = "(未保存)"
                file_size.Text = "(未保存)"
                file_koushinbi.Text = "(未保存)"
                file_sakuseibi.Text = "(未保存)"
            Else
                ' Otherwise the title text is used as a full path; a missing or inaccessible file
                ' makes FileInfo.Length or the File timestamp calls throw, which lands in the
                ' Catch below.
                Dim file_nm As String = Path.GetFileName(main.filetitle.Text)
                Dim fl As FileInfo
                fl = New FileInfo(main.filetitle.Text)
                Dim file_path As String = main.filetitle.Text
                Dim creationTime As DateTime = File.GetCreationTime(file_path)
                Dim lastWriteTime As DateTime = File.GetLastWriteTime(file_path)
                Dim file_si As Long = fl.Length
                file_name.Text = file_nm
                file_pas.Text = main.filetitle.Text
                ' Size is the raw byte count, so a 2048-byte file shows "2048 Byte"; timestamps
                ' use the current culture's default DateTime format.
                file_size.Text = file_si.ToString & " Byte"
                file_sakuseibi.Text = creationTime.ToString
                file_koushinbi.Text = lastWriteTime.ToString
            End If
            ' Each tooltip repeats its label's text, so the full value is available on hover even
            ' if the label cannot show all of it.
            hint.SetToolTip(file_name, file_name.Text)
            hint.SetToolTip(file_pas, file_pas.Text)
            hint.SetToolTip(file_size, file_size.Text)
            hint.SetToolTip(file_sakuseibi, file_sakuseibi.Text)
            hint.SetToolTip(file_koushinbi, file_koushinbi.Text)

            ' A setting value of 1 disables tooltips; they are still assigned above, so only
            ' Active changes.
            If My.Settings.ツールチップ非表示 = 1 Then
                hint.Active = False
            End If
        Catch ex As Exception
            ' Any failure reports an error and closes the form rather than leaving some fields
            ' unfilled.
            MessageBox.Show("ファイルの情報の取得に失敗しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This is the same sentinel check as on load, because timestamps can only be set on a
        ' saved file.
        If main.filetitle.Text = "無題" Then
            MessageBox.Show("ファイルのタイムスタンプを設定するにはファイルを保存する必要があります。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim Disp As New Time_Stamp_Setting
            Disp.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
            ' explicitly here.
            Disp.Dispose()
        End If
    End Sub
End Class
