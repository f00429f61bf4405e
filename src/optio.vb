' Options dialog that loads stored editor settings into its controls, lets the user change them,
' and writes them back. Optio_Load fills the check boxes, style lists and font preview from
' My.Settings. Button1 stores them back as 0/1 flags and list indexes, applies the chosen render
' modes at once to menus on the main and Computer_Information forms, and saves. The font picker
' only changes the fontjo preview, which Button1 later stores. A tab open only to administrators
' runs RunDll32 commands for the items checked in koumoku.
Imports System.Runtime.InteropServices
Public Class Optio
    <DllImport("shell32.dll")> _
    Private Shared Function IsUserAnAdmin() As Boolean
    End Function
    <DllImport("user32.dll")> _
    Private Shared Function SendMessage(ByVal hWnd As HandleRef, ByVal Msg As UInt32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' Opens a font dialog seeded with the main editor's current font and color, limited to sizes 9
    ''' to 50. A choice only updates the fontjo preview, and Cancel leaves it unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'フォント選択ダイアログボックス
        Dim fnt As New FontDialog
        'デフォルト設定
        fnt.Font = main.TextBox1.Font
        fnt.Color = main.TextBox1.ForeColor

        '最大、最小サイズ
        fnt.MaxSize = 50
        fnt.MinSize = 9

        'オプションボタン
        fnt.ShowColor = False 'フォントの色
        fnt.ShowEffects = False '取消線、アンダーラインの有無
        fnt.ShowHelp = False 'ヘルプボタン
        fnt.ShowApply = False '適用ボタン
        fnt.ScriptsOnly = False 'OEM フォントおよびシンボルフォント

        If fnt.ShowDialog = Windows.Forms.DialogResult.OK Then
            fontjo.Text = fnt.Font.Name
            fontjo.Font = fnt.Font
        End If

        fnt.Dispose()

    End Sub

    ''' <summary>
    ''' Each check box becomes 1 when checked and 0 otherwise, the form Optio_Load reads back. The
    ''' wait cursor covers the whole run, including Save.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor


        If gyou.Checked = True Then
            My.Settings.自動行折り返し有無 = 1
        Else
            My.Settings.自動行折り返し有無 = 0
        End If

        If Scr.Checked = True Then
            My.Settings.スクリプトエラー表示有無 = 1
        Else
            My.Settings.スクリプトエラー表示有無 = 0
        End If

        If kidouji.Checked = True Then
            My.Settings.ウィザード表示可否 = 1
        Else
            My.Settings.ウィザード表示可否 = 0
        End If

        If bar.Checked = True Then
            My.Settings.スクロールバー = 1
        Else
            My.Settings.スクロールバー = 0
        End If

        If tooltip.Checked = True Then
            My.Settings.ツールチップ非表示 = 1
        Else
            My.Settings.ツールチップ非表示 = 0
        End If

        'メニューバー
        My.Settings.メニュー描画スタイル = menubarsty.SelectedIndex
        ' Index 0, 1 and 2 map to ManagerRenderMode, Professional and System. Any other
        ' SelectedIndex, such as -1 when nothing is selected, is still stored but leaves
        ' RenderMode unchanged. The toolbar and context-menu blocks below use the same mapping.
        If My.Settings.メニュー描画スタイル = 0 Then
            main.MenuStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
        ElseIf My.Settings.メニュー描画スタイル = 1 Then
            main.MenuStrip1.RenderMode = ToolStripRenderMode.Professional
        ElseIf My.Settings.メニュー描画スタイル = 2 Then
            main.MenuStrip1.RenderMode = ToolStripRenderMode.System
        End If

        'ツールバー
        My.Settings.ツールバー描画スタイル = toolbarsty.SelectedIndex
        If My.Settings.ツールバー描画スタイル = 0 Then
            main.ToolStrip1.RenderMode = ToolStripRenderMode.ManagerRenderMode
        ElseIf My.Settings.ツールバー描画スタイル = 1 Then
            main.ToolStrip1.RenderMode = ToolStripRenderMode.Professional
        ElseIf My.Settings.ツールバー描画スタイル = 2 Then
            main.ToolStrip1.RenderMode = ToolStripRenderMode.System
        End If

        '右クリックメニュー
        My.Settings.右クリックメニュー描画スタイル = migikurikkumenusty.SelectedIndex
        ' The context-menu style goes to three menus on two forms, so a new context menu must be
        ' added to every branch.
        If My.Settings.右クリックメニュー描画スタイル = 0 Then
            main.right_click.RenderMode = ToolStripRenderMode.ManagerRenderMode
            main.webBrowser_right_click.RenderMode = ToolStripRenderMode.ManagerRenderMode
            Computer_Information.migi.RenderMode = ToolStripRenderMode.ManagerRenderMode
        ElseIf My.Settings.右クリックメニュー描画スタイル = 1 Then
            main.right_click.RenderMode = ToolStripRenderMode.Professional
            main.webBrowser_right_click.RenderMode = ToolStripRenderMode.Professional
            Computer_Information.migi.RenderMode = ToolStripRenderMode.Professional
        ElseIf My.Settings.右クリックメニュー描画スタイル = 2 Then
            main.right_click.RenderMode = ToolStripRenderMode.System
            main.webBrowser_right_click.RenderMode = ToolStripRenderMode.System
            Computer_Information.migi.RenderMode = ToolStripRenderMode.System
        End If


        ' Stores the font shown in fontjo, which is either the loaded setting or the last pick
        ' from Button3.
        My.Settings.使用フォント = fontjo.Font

        ' Without Save the values written above last only for this run.
        My.Settings.Save()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A stored 0 unchecks a box and any other value checks it, so a stored 2 still shows as
    ''' checked.
    ''' </summary>
    Private Sub Optio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sends a fixed window message to Button5 with wParam 0 and lParam 1. Reading
        ' Button5.Handle creates the button's window first if needed.
        SendMessage(New HandleRef(Button5, Button5.Handle), &H160C, New IntPtr(0), New IntPtr(1))

        ' Any exception here, such as a stored style index outside a list's range or a stored font
        ' of Nothing, is reported as corrupt settings, and the dialog closes.
        Try
            If My.Settings.自動行折り返し有無 = 0 Then
                gyou.Checked = False
            Else
                gyou.Checked = True
            End If

            If My.Settings.スクリプトエラー表示有無 = 0 Then
                Scr.Checked = False
            Else
                Scr.Checked = True
            End If

            If My.Settings.ウィザード表示可否 = 0 Then
                kidouji.Checked = False
            Else
                kidouji.Checked = True
            End If

            If My.Settings.スクロールバー = 0 Then
                bar.Checked = False
            Else
                bar.Checked = True
            End If

            If My.Settings.ツールチップ非表示 = 0 Then
                tooltip.Checked = False
            Else
                tooltip.Checked = True
            End If

            menubarsty.SelectedIndex = My.Settings.メニュー描画スタイル
            toolbarsty.SelectedIndex = My.Settings.ツールバー描画スタイル
            migikurikkumenusty.SelectedIndex = My.Settings.右クリックメニュー描画スタイル

            fontjo.Text = My.Settings.使用フォント.Name

            fontjo.Font = My.Settings.使用フォント

            ' The hint tooltip is switched off only when the stored value is exactly 1.
            If My.Settings.ツールチップ非表示 = 1 Then
                hint.Active = False
            End If
        Catch ex As Exception
            MessageBox.Show("設定が破損しています。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' When IsUserAnAdmin returns False, the user is told administrator rights are needed and the
    ''' first tab is selected again.
    ''' </summary>
    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        If IsUserAnAdmin() = True Then
            'OK
        Else
            MessageBox.Show("この機能を使用するには管理者としてログインする必要があります。" & vbCrLf & "現在使用しているユーザーではこの機能は使用できません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)

            TabControl1.SelectedTab = TabPage1
        End If
    End Sub

    ''' <summary>
    ''' Runs one RunDll32 InetCpl.cpl command for each checked item from 0 to 4, each item with its
    ''' own numeric argument. The confirmation defaults to No. Each process is awaited before the
    ''' next starts, so the completion message appears only after all have exited.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If koumoku.CheckedItems.Count = 0 Then
            MessageBox.Show("削除する項目が選択されていません。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim result As DialogResult = MessageBox.Show("選択されている項目を削除しますか？", "HTMLTAG EDITOR", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If result = Windows.Forms.DialogResult.Yes Then
                If koumoku.GetItemChecked(0) Then
                    Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 8")
                    p.WaitForExit()
                    p.Dispose()
                End If
                If koumoku.GetItemChecked(1) Then
                    Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 32")
                    p.WaitForExit()
                    p.Dispose()
                End If
                If koumoku.GetItemChecked(2) Then
                    Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 16")
                    p.WaitForExit()
                    p.Dispose()
                End If
                If koumoku.GetItemChecked(3) Then
                    Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 2")
                    p.WaitForExit()
                    p.Dispose()
                End If
                If koumoku.GetItemChecked(4) Then
                    Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 1")
                    p.WaitForExit()
                    p.Dispose()
                End If
                MessageBox.Show("ブラウザーの痕跡削除が完了しました。", "HTMLTAG EDITOR", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Indexes 0 to 4 match those Button5 reads, so koumoku must hold at least five items or
        ' SetItemChecked throws.
        koumoku.SetItemChecked(0, True)
        koumoku.SetItemChecked(1, True)
        koumoku.SetItemChecked(2, True)
        koumoku.SetItemChecked(3, True)
        koumoku.SetItemChecked(4, True)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Clears the same five items.
        koumoku.SetItemChecked(0, False)
        koumoku.SetItemChecked(1, False)
        koumoku.SetItemChecked(2, False)
        koumoku.SetItemChecked(3, False)
        koumoku.SetItemChecked(4, False)
    End Sub

End Class
