''' <summary>
''' Builds a marquee tag from the checked motion and direction options, the kaisu count and the
''' hyoji text. It puts the tag in place of the current selection in main's TextBox1, marks main as
''' modified, and closes. The mugen checkbox decides whether kaisu can be edited.
''' </summary>
Public Class Sonyu_moji_scroll
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim houkou As String
        Dim ugokikata As String
        ' Each ElseIf chain takes only its first checked option, so each attribute gets a single
        ' value.
        If Me.ugokikata1.Checked = True Then
            ugokikata = "scroll"
        ElseIf Me.ugokikata2.Checked = True Then
            ugokikata = "slide"
        ElseIf Me.ugokikata3.Checked = True Then
            ugokikata = "alternate"
        End If
        If Me.houkou1.Checked = True Then
            houkou = "left"
        ElseIf Me.houkou2.Checked = True Then
            houkou = "right"
        ElseIf Me.houkou3.Checked = True Then
            houkou = "up"
        ElseIf Me.houkou4.Checked = True Then
            houkou = "down"
        End If
        ' ControlChars.Quote supplies the quotes; the defaults give behavior="scroll"
        ' direction="left" loop="0".
        main.TextBox1.SelectedText = "<marquee behavior=" & ControlChars.Quote & ugokikata & ControlChars.Quote & _
        " direction=" & ControlChars.Quote & houkou & ControlChars.Quote & " loop=" & ControlChars.Quote & _
        Me.kaisu.Value & ControlChars.Quote & ">" & Me.hyoji.Text & "</marquee>"
        main.TextBox1.Modified = True
        main.henkozumi.Visible = True
        Me.Close()
    End Sub

    Private Sub Sonyu_moji_scroll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub mugen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mugen.CheckedChanged
        Me.kaisu.Enabled = Not Me.mugen.Checked
        ' This runs on both checking and unchecking, so kaisu goes back to 0 either way and must
        ' be set again after mugen is cleared.
        Me.kaisu.Value = 0
    End Sub

End Class
