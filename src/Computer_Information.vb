''' <summary>
''' Shows facts about the running computer in two text areas and lets the user copy either one to
''' the clipboard. The Load handler and the refresh menu handler each read the machine name, the
''' Windows name and version, the physical and virtual memory figures and the user name through
''' My.Computer and My.User. They write those facts into info_1 and info_2. The copy handlers read
''' back whatever those controls currently hold, so the copied text follows the format of whichever
''' handler last filled them.
''' </summary>
Public Class Computer_Information
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Computer_Information_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'マウスカーソルを砂時計にする
        Me.Cursor = Cursors.WaitCursor
        'ツールチップ
        If My.Settings.ツールチップ非表示 = 1 Then
            hint.Active = False
        End If
        'コンピューターの名前
        Dim computername As String
        computername = My.Computer.Name
        'Windowsの名前
        Dim OSName As String
        OSName = My.Computer.Info.OSFullName
        'Windowsのバージョン
        Dim OSVersion As String
        OSVersion = My.Computer.Info.OSVersion
        '物理メモリーの情報の取得(単位:Byte)
        '物理メモリーの総量
        Dim mem_all As String
        ' The memory properties return unsigned byte counts that are implicitly converted to plain
        ' digit strings with no grouping.
        mem_all = My.Computer.Info.TotalPhysicalMemory
        '物理メモリーの空き
        Dim mem As String
        mem = My.Computer.Info.AvailablePhysicalMemory
        '仮想メモリーの情報の取得(単位:Byte)
        '仮想メモリーの総量
        Dim vmem_all As String
        vmem_all = My.Computer.Info.TotalVirtualMemory
        '仮想メモリーの空き
        Dim vmem As String
        vmem = My.Computer.Info.AvailableVirtualMemory
        'info_1に表示
        info_1.Text = "コンピューターの名前： " & computername & ControlChars.NewLine & _
        "使用しているWindowsの名前： " & OSName & _
        ControlChars.NewLine & "使用しているWindowsのバージョン： " & OSVersion & _
        ControlChars.NewLine & "空き物理メモリサイズ/合計物理メモリサイズ： " & mem & " Byte /" & mem_all & " Byte" & ControlChars.NewLine & _
        "空き仮想メモリサイズ/合計仮想メモリサイズ： " & vmem & " Byte/" & vmem_all & " Byte"
        'ユーザー名
        Dim myuser As String
        myuser = My.User.Name
        info_2.Text = "現在ログインしているユーザー： " & myuser
        'マウスカーソルをデフォルトに戻す
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Repeats the Load collection so that the memory figures, which change while the form stays
    ''' open, can be read again on demand; the tooltip setting is not rechecked here.
    ''' </summary>
    Private Sub 再取得ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 再取得ToolStripMenuItem.Click
        'マウスカーソルを砂時計にする
        Me.Cursor = Cursors.WaitCursor
        'コンピューターの名前
        Dim computername As String
        computername = My.Computer.Name
        'Windowsの名前
        Dim OSName As String
        OSName = My.Computer.Info.OSFullName
        'Windowsのバージョン
        Dim OSVersion As String
        OSVersion = My.Computer.Info.OSVersion
        '物理メモリーの情報の取得(単位:Byte)
        '物理メモリーの総量
        Dim mem_all As String
        mem_all = My.Computer.Info.TotalPhysicalMemory
        '物理メモリーの空き
        Dim mem As String
        mem = My.Computer.Info.AvailablePhysicalMemory
        '仮想メモリーの情報の取得(単位:Byte)
        '仮想メモリーの総量
        Dim vmem_all As String
        vmem_all = My.Computer.Info.TotalVirtualMemory
        '仮想メモリーの空き
        Dim vmem As String
        vmem = My.Computer.Info.AvailableVirtualMemory
        'info_1に表示
        info_1.Text = "コンピューターの名前： " & computername & ControlChars.NewLine & _
        "使用しているWindowsの名前： " & OSName & _
        ControlChars.NewLine & "使用しているWindowsのバージョン： " & OSVersion & _
        ControlChars.NewLine & "空き物理メモリサイズ/合計物理メモリサイズ： " & mem & "/" & mem_all & ControlChars.NewLine & _
        "空き仮想メモリサイズ/合計仮想メモリサイズ： " & vmem & "/" & vmem_all
        'ユーザー名
        Dim myuser As String
        myuser = My.User.Name
        info_2.Text = "現在ログインしているユーザー： " & myuser
        'マウスカーソルをデフォルトに戻す
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub クリップボードにコピーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles クリップボードにコピーToolStripMenuItem.Click

    End Sub

    Private Sub cansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub システムToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles システムToolStripMenuItem.Click
        ' Copies the whole system block exactly as displayed.
        My.Computer.Clipboard.SetText(info_1.Text)
    End Sub

    Private Sub コンピューターユーザーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コンピューターユーザーToolStripMenuItem.Click
        ' Copies only the logged-in user line.
        My.Computer.Clipboard.SetText(info_2.Text)
    End Sub
End Class
