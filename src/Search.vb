''' <summary>
''' Modeless find dialog whose search text lives in StrFind: the owner can preset it before Load
''' shows it, typing keeps it in sync, and Next/Prev copy it onto the owner (cast to main) and run
''' its find routines. Closing re-enables the search menu item on main.
''' </summary>
Public Class Search

    Public StrFind As String
    

    Private Sub Search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = StrFind
        ' A setting value of 1 hides tooltips by deactivating the ToolTip.
        If My.Settings.ツールチップ非表示 = 1 Then
            hint.Active = False
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        StrFind = TextBox1.Text
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Empty text does nothing, and Owner must be a main form or the cast throws.
        If StrFind.Length > 0 Then
            CType(Me.Owner, main).StrFind = Me.StrFind
            CType(Me.Owner, main).EditFindNext()
        End If
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        If StrFind.Length > 0 Then
            CType(Me.Owner, main).StrFind = Me.StrFind
            CType(Me.Owner, main).EditFindPrev()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Search_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        main.検索ToolStripMenuItem.Enabled = True
    End Sub
End Class
