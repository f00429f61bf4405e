<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Optio
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.fontjo = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.gyou = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Scr = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.tooltip = New System.Windows.Forms.CheckBox
        Me.kidouji = New System.Windows.Forms.CheckBox
        Me.hint = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.bar = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.toolbarsty = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.menubarsty = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.koumoku = New System.Windows.Forms.CheckedListBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.migikurikkumenusty = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(277, 212)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "OK"
        Me.hint.SetToolTip(Me.Button1, "設定を保存し、この画面を閉じます。")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(358, 212)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "キャンセル"
        Me.hint.SetToolTip(Me.Button2, "この画面を閉じます。")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.fontjo)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.gyou)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 65)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "編集画面(&S)"
        '
        'fontjo
        '
        Me.fontjo.Location = New System.Drawing.Point(144, 38)
        Me.fontjo.Name = "fontjo"
        Me.fontjo.ReadOnly = True
        Me.fontjo.Size = New System.Drawing.Size(242, 19)
        Me.fontjo.TabIndex = 2
        Me.fontjo.Text = "現在設定されているフォントが表示されます。"
        Me.hint.SetToolTip(Me.fontjo, "現在設定されているフォントの情報です。")
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(132, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "フォントの設定"
        Me.hint.SetToolTip(Me.Button3, "エディタで使用するフォントを直接設定します。")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'gyou
        '
        Me.gyou.AutoSize = True
        Me.gyou.Location = New System.Drawing.Point(6, 18)
        Me.gyou.Name = "gyou"
        Me.gyou.Size = New System.Drawing.Size(132, 16)
        Me.gyou.TabIndex = 0
        Me.gyou.Text = "行を自動的に折り返す"
        Me.hint.SetToolTip(Me.gyou, "行を自動的に折り返します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示される内容には何も影響はありません。")
        Me.gyou.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Scr)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 44)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "確認(&V)"
        '
        'Scr
        '
        Me.Scr.AutoSize = True
        Me.Scr.Location = New System.Drawing.Point(6, 18)
        Me.Scr.Name = "Scr"
        Me.Scr.Size = New System.Drawing.Size(144, 16)
        Me.Scr.TabIndex = 3
        Me.Scr.Text = "スクリプトエラーを無視する"
        Me.hint.SetToolTip(Me.Scr, "内蔵ブラウザで発生するスクリプトエラーを無視します。")
        Me.Scr.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.tooltip)
        Me.GroupBox3.Controls.Add(Me.kidouji)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 77)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(392, 67)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "インターフェース(&I)"
        '
        'tooltip
        '
        Me.tooltip.AutoSize = True
        Me.tooltip.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ツールチップ非表示", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tooltip.Location = New System.Drawing.Point(6, 40)
        Me.tooltip.Name = "tooltip"
        Me.tooltip.Size = New System.Drawing.Size(139, 16)
        Me.tooltip.TabIndex = 1
        Me.tooltip.Text = "ツールチップを無効にする"
        Me.hint.SetToolTip(Me.tooltip, "ツールチップを無効にします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "但し、レジストリで無効にされている場合、チェックを外してもツールチップが表示されません。")
        Me.tooltip.UseVisualStyleBackColor = True
        '
        'kidouji
        '
        Me.kidouji.AutoSize = True
        Me.kidouji.Location = New System.Drawing.Point(6, 18)
        Me.kidouji.Name = "kidouji"
        Me.kidouji.Size = New System.Drawing.Size(214, 16)
        Me.kidouji.TabIndex = 0
        Me.kidouji.Text = "起動時に新規作成ウィザードを表示する"
        Me.hint.SetToolTip(Me.kidouji, "チェックを入れると起動時に新規作成ウィザードを表示します。")
        Me.kidouji.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Location = New System.Drawing.Point(274, 132)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 30)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "実行(&E)"
        Me.hint.SetToolTip(Me.Button5, "選択されている項目を削除します。")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(172, 18)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(84, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "全て選択"
        Me.hint.SetToolTip(Me.Button6, "全ての項目を選択状態にします。")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(172, 47)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(84, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "全て選択解除"
        Me.hint.SetToolTip(Me.Button7, "全ての選択状態を解除します。")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'bar
        '
        Me.bar.AutoSize = True
        Me.bar.Location = New System.Drawing.Point(6, 18)
        Me.bar.Name = "bar"
        Me.bar.Size = New System.Drawing.Size(152, 16)
        Me.bar.TabIndex = 3
        Me.bar.Text = "スクロールバーを表示しない"
        Me.hint.SetToolTip(Me.bar, "内蔵ブラウザに表示されるスクロールバーを非表示にします。")
        Me.bar.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(421, 194)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(413, 168)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "エディタ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(413, 168)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "内蔵ブラウザ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.bar)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 56)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(392, 44)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "スクロールバー(&S)"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(413, 168)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "コントロールの描画スタイル"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.toolbarsty)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(401, 41)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "ツールバー(&T)"
        '
        'toolbarsty
        '
        Me.toolbarsty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.toolbarsty.FormattingEnabled = True
        Me.toolbarsty.Items.AddRange(New Object() {"標準", "プロフェッショナル", "システムメニュー"})
        Me.toolbarsty.Location = New System.Drawing.Point(6, 15)
        Me.toolbarsty.Name = "toolbarsty"
        Me.toolbarsty.Size = New System.Drawing.Size(389, 20)
        Me.toolbarsty.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.menubarsty)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(401, 41)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "メニューバー(&M)"
        '
        'menubarsty
        '
        Me.menubarsty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.menubarsty.FormattingEnabled = True
        Me.menubarsty.Items.AddRange(New Object() {"標準", "プロフェッショナル", "システムメニュー"})
        Me.menubarsty.Location = New System.Drawing.Point(6, 15)
        Me.menubarsty.Name = "menubarsty"
        Me.menubarsty.Size = New System.Drawing.Size(389, 20)
        Me.menubarsty.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(413, 168)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "痕跡削除"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.koumoku)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(262, 156)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "削除する項目(&O)"
        '
        'koumoku
        '
        Me.koumoku.FormattingEnabled = True
        Me.koumoku.Items.AddRange(New Object() {"インターネット一時ファイル", "記録されたパスワード", "フォームデータ", "Cookie", "閲覧履歴"})
        Me.koumoku.Location = New System.Drawing.Point(6, 18)
        Me.koumoku.Name = "koumoku"
        Me.koumoku.Size = New System.Drawing.Size(151, 130)
        Me.koumoku.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.migikurikkumenusty)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 100)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(401, 41)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "右クリックメニュー(&R)"
        '
        'migikurikkumenusty
        '
        Me.migikurikkumenusty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.migikurikkumenusty.FormattingEnabled = True
        Me.migikurikkumenusty.Items.AddRange(New Object() {"標準", "プロフェッショナル", "システムメニュー"})
        Me.migikurikkumenusty.Location = New System.Drawing.Point(6, 15)
        Me.migikurikkumenusty.Name = "migikurikkumenusty"
        Me.migikurikkumenusty.Size = New System.Drawing.Size(389, 20)
        Me.migikurikkumenusty.TabIndex = 1
        '
        'Optio
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(446, 242)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Optio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "オプション"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gyou As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents fontjo As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Scr As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents kidouji As System.Windows.Forms.CheckBox
    Friend WithEvents hint As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents koumoku As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents bar As System.Windows.Forms.CheckBox
    Friend WithEvents tooltip As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents toolbarsty As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents menubarsty As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents migikurikkumenusty As System.Windows.Forms.ComboBox
End Class
