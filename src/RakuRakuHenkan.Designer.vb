<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RakuRakuHenkan
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.henkan = New System.Windows.Forms.Button()
        Me.syuuryo = New System.Windows.Forms.Button()
        Me.pas = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.namae = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sutairu = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.kyokaisen = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.icon_pas = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.sukururu = New System.Windows.Forms.ComboBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.minimizeButton_checkbox = New System.Windows.Forms.CheckBox()
        Me.maximizeButton_checkbox = New System.Windows.Forms.CheckBox()
        Me.singleInstance_checkbox = New System.Windows.Forms.CheckBox()
        Me.showInTaskBar_checkbox = New System.Windows.Forms.CheckBox()
        Me.navigable_checkbox = New System.Windows.Forms.CheckBox()
        Me.innerBorder_checkbox = New System.Windows.Forms.CheckBox()
        Me.contextMenu_checkbox = New System.Windows.Forms.CheckBox()
        Me.caption_checkbox = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.hyojijotai = New System.Windows.Forms.ComboBox()
        Me.Hint = New System.Windows.Forms.ToolTip(Me.components)
        Me.Icon_pas_Dialog = New System.Windows.Forms.OpenFileDialog()
        Me.HTA_save_Dialog = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'henkan
        '
        Me.henkan.Location = New System.Drawing.Point(220, 449)
        Me.henkan.Name = "henkan"
        Me.henkan.Size = New System.Drawing.Size(108, 26)
        Me.henkan.TabIndex = 0
        Me.henkan.Text = "変換(&C)"
        Me.Hint.SetToolTip(Me.henkan, "変換を実行します。")
        Me.henkan.UseVisualStyleBackColor = True
        '
        'syuuryo
        '
        Me.syuuryo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.syuuryo.Location = New System.Drawing.Point(334, 449)
        Me.syuuryo.Name = "syuuryo"
        Me.syuuryo.Size = New System.Drawing.Size(108, 26)
        Me.syuuryo.TabIndex = 1
        Me.syuuryo.Text = "終了(&E)"
        Me.Hint.SetToolTip(Me.syuuryo, "変換を実行せずにこのアプリケーションを終了します。")
        Me.syuuryo.UseVisualStyleBackColor = True
        '
        'pas
        '
        Me.pas.Location = New System.Drawing.Point(6, 18)
        Me.pas.Name = "pas"
        Me.pas.Size = New System.Drawing.Size(381, 19)
        Me.pas.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.pas)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(430, 48)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "HTAに変換するHTMLファイル(&O)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(392, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "..."
        Me.Hint.SetToolTip(Me.Button1, "直接HTMLファイルを指定します。")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.namae)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 66)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(430, 48)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "名前(最大20文字)(&N)"
        '
        'namae
        '
        Me.namae.Location = New System.Drawing.Point(6, 18)
        Me.namae.MaxLength = 20
        Me.namae.Name = "namae"
        Me.namae.Size = New System.Drawing.Size(418, 19)
        Me.namae.TabIndex = 4
        Me.Hint.SetToolTip(Me.namae, "アプリケーションの名前です。設定しても何も影響はありません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大20文字まで設定できます。")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.sutairu)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 120)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(212, 48)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ウィンドウスタイル(&S)"
        '
        'sutairu
        '
        Me.sutairu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sutairu.FormattingEnabled = True
        Me.sutairu.Items.AddRange(New Object() {"thick", "dialog", "none", "thin"})
        Me.sutairu.Location = New System.Drawing.Point(6, 18)
        Me.sutairu.Name = "sutairu"
        Me.sutairu.Size = New System.Drawing.Size(200, 20)
        Me.sutairu.TabIndex = 5
        Me.Hint.SetToolTip(Me.sutairu, "ウィンドウの表示された時のスタイルを設定します。")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.kyokaisen)
        Me.GroupBox4.Location = New System.Drawing.Point(230, 120)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(212, 48)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "境界線(&B)"
        '
        'kyokaisen
        '
        Me.kyokaisen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.kyokaisen.FormattingEnabled = True
        Me.kyokaisen.Items.AddRange(New Object() {"normal", "complex", "raised", "static", "sunken"})
        Me.kyokaisen.Location = New System.Drawing.Point(6, 18)
        Me.kyokaisen.Name = "kyokaisen"
        Me.kyokaisen.Size = New System.Drawing.Size(200, 20)
        Me.kyokaisen.TabIndex = 6
        Me.Hint.SetToolTip(Me.kyokaisen, "ウィンドウの枠に境界線を付けます。")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.icon_pas)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 228)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(430, 48)
        Me.GroupBox5.TabIndex = 26
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "アイコンのパス(省略可能)(&I)"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(392, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 24)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "..."
        Me.Hint.SetToolTip(Me.Button2, "直接アイコンファイルを指定します。")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'icon_pas
        '
        Me.icon_pas.Location = New System.Drawing.Point(6, 18)
        Me.icon_pas.Name = "icon_pas"
        Me.icon_pas.Size = New System.Drawing.Size(381, 19)
        Me.icon_pas.TabIndex = 8
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox6.Location = New System.Drawing.Point(230, 282)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(212, 48)
        Me.GroupBox6.TabIndex = 28
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "バージョン(&V)"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(6, 18)
        Me.MaskedTextBox1.Mask = "0.0.0.0"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(200, 19)
        Me.MaskedTextBox1.TabIndex = 11
        Me.Hint.SetToolTip(Me.MaskedTextBox1, "HTAのバージョンを設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特に影響はありません。")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.sukururu)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 282)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(212, 48)
        Me.GroupBox7.TabIndex = 27
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "スクロールバーの表示(&E)"
        '
        'sukururu
        '
        Me.sukururu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sukururu.FormattingEnabled = True
        Me.sukururu.Items.AddRange(New Object() {"yes", "no", "auto"})
        Me.sukururu.Location = New System.Drawing.Point(6, 17)
        Me.sukururu.Name = "sukururu"
        Me.sukururu.Size = New System.Drawing.Size(200, 20)
        Me.sukururu.TabIndex = 10
        Me.Hint.SetToolTip(Me.sukururu, "スクロールバーを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "autoは状況に応じてスクロールバーを表示します。")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.minimizeButton_checkbox)
        Me.GroupBox8.Controls.Add(Me.maximizeButton_checkbox)
        Me.GroupBox8.Controls.Add(Me.singleInstance_checkbox)
        Me.GroupBox8.Controls.Add(Me.showInTaskBar_checkbox)
        Me.GroupBox8.Controls.Add(Me.navigable_checkbox)
        Me.GroupBox8.Controls.Add(Me.innerBorder_checkbox)
        Me.GroupBox8.Controls.Add(Me.contextMenu_checkbox)
        Me.GroupBox8.Controls.Add(Me.caption_checkbox)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 336)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(430, 107)
        Me.GroupBox8.TabIndex = 29
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "変換設定"
        '
        'minimizeButton_checkbox
        '
        Me.minimizeButton_checkbox.AutoSize = True
        Me.minimizeButton_checkbox.Checked = True
        Me.minimizeButton_checkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.minimizeButton_checkbox.Location = New System.Drawing.Point(125, 84)
        Me.minimizeButton_checkbox.Name = "minimizeButton_checkbox"
        Me.minimizeButton_checkbox.Size = New System.Drawing.Size(121, 16)
        Me.minimizeButton_checkbox.TabIndex = 19
        Me.minimizeButton_checkbox.Text = "最小化ボタンの表示"
        Me.Hint.SetToolTip(Me.minimizeButton_checkbox, "タイトルバーの右側に表示される最小化ボタンを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "片方が非表示の場合はクリックできなり非表示にはなり" & _
        "ませんが「最大化ボタンの表示」も非表示にされると両方非表示になります。")
        Me.minimizeButton_checkbox.UseVisualStyleBackColor = True
        '
        'maximizeButton_checkbox
        '
        Me.maximizeButton_checkbox.AutoSize = True
        Me.maximizeButton_checkbox.Checked = True
        Me.maximizeButton_checkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.maximizeButton_checkbox.Location = New System.Drawing.Point(6, 84)
        Me.maximizeButton_checkbox.Name = "maximizeButton_checkbox"
        Me.maximizeButton_checkbox.Size = New System.Drawing.Size(121, 16)
        Me.maximizeButton_checkbox.TabIndex = 18
        Me.maximizeButton_checkbox.Text = "最大化ボタンの表示"
        Me.Hint.SetToolTip(Me.maximizeButton_checkbox, "タイトルバーの右側に表示される最大化ボタンを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "片方が非表示の場合はクリックできなり非表示にはなり" & _
        "ませんが「最小化ボタンの表示」も非表示にされると両方非表示になります。")
        Me.maximizeButton_checkbox.UseVisualStyleBackColor = True
        '
        'singleInstance_checkbox
        '
        Me.singleInstance_checkbox.AutoSize = True
        Me.singleInstance_checkbox.Location = New System.Drawing.Point(160, 62)
        Me.singleInstance_checkbox.Name = "singleInstance_checkbox"
        Me.singleInstance_checkbox.Size = New System.Drawing.Size(106, 16)
        Me.singleInstance_checkbox.TabIndex = 17
        Me.singleInstance_checkbox.Text = "重複起動の禁止"
        Me.Hint.SetToolTip(Me.singleInstance_checkbox, "同じHTAの重複起動を禁止します。")
        Me.singleInstance_checkbox.UseVisualStyleBackColor = True
        '
        'showInTaskBar_checkbox
        '
        Me.showInTaskBar_checkbox.AutoSize = True
        Me.showInTaskBar_checkbox.Checked = True
        Me.showInTaskBar_checkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.showInTaskBar_checkbox.Location = New System.Drawing.Point(6, 62)
        Me.showInTaskBar_checkbox.Name = "showInTaskBar_checkbox"
        Me.showInTaskBar_checkbox.Size = New System.Drawing.Size(148, 16)
        Me.showInTaskBar_checkbox.TabIndex = 16
        Me.showInTaskBar_checkbox.Text = "タスクバーへのアイコン表示"
        Me.Hint.SetToolTip(Me.showInTaskBar_checkbox, "タスクバーにアイコンを表示します。")
        Me.showInTaskBar_checkbox.UseVisualStyleBackColor = True
        '
        'navigable_checkbox
        '
        Me.navigable_checkbox.AutoSize = True
        Me.navigable_checkbox.Checked = True
        Me.navigable_checkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.navigable_checkbox.Location = New System.Drawing.Point(125, 40)
        Me.navigable_checkbox.Name = "navigable_checkbox"
        Me.navigable_checkbox.Size = New System.Drawing.Size(255, 16)
        Me.navigable_checkbox.TabIndex = 15
        Me.navigable_checkbox.Text = "リンクがクリックされた時新しいウィンドウで表示する"
        Me.Hint.SetToolTip(Me.navigable_checkbox, "HTA上にあるリンクをクリックすると既定のブラウザで表示するか設定します。")
        Me.navigable_checkbox.UseVisualStyleBackColor = True
        '
        'innerBorder_checkbox
        '
        Me.innerBorder_checkbox.AutoSize = True
        Me.innerBorder_checkbox.Location = New System.Drawing.Point(6, 40)
        Me.innerBorder_checkbox.Name = "innerBorder_checkbox"
        Me.innerBorder_checkbox.Size = New System.Drawing.Size(111, 16)
        Me.innerBorder_checkbox.TabIndex = 14
        Me.innerBorder_checkbox.Text = "3Dボーダーの表示"
        Me.Hint.SetToolTip(Me.innerBorder_checkbox, "枠に縁を付けます。")
        Me.innerBorder_checkbox.UseVisualStyleBackColor = True
        '
        'contextMenu_checkbox
        '
        Me.contextMenu_checkbox.AutoSize = True
        Me.contextMenu_checkbox.Location = New System.Drawing.Point(125, 18)
        Me.contextMenu_checkbox.Name = "contextMenu_checkbox"
        Me.contextMenu_checkbox.Size = New System.Drawing.Size(135, 16)
        Me.contextMenu_checkbox.TabIndex = 13
        Me.contextMenu_checkbox.Text = "右クリックメニューの表示"
        Me.Hint.SetToolTip(Me.contextMenu_checkbox, "ブラウザで右クリックすると表示されるメニューを右クリックで表示できるようにします。。")
        Me.contextMenu_checkbox.UseVisualStyleBackColor = True
        '
        'caption_checkbox
        '
        Me.caption_checkbox.AutoSize = True
        Me.caption_checkbox.Checked = True
        Me.caption_checkbox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.caption_checkbox.Location = New System.Drawing.Point(6, 18)
        Me.caption_checkbox.Name = "caption_checkbox"
        Me.caption_checkbox.Size = New System.Drawing.Size(113, 16)
        Me.caption_checkbox.TabIndex = 12
        Me.caption_checkbox.Text = "タイトルバーの表示"
        Me.Hint.SetToolTip(Me.caption_checkbox, "タイトルバーを表示します。")
        Me.caption_checkbox.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.hyojijotai)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(430, 48)
        Me.GroupBox9.TabIndex = 25
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "実行時のウィンドウの表示状態(&D)"
        '
        'hyojijotai
        '
        Me.hyojijotai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hyojijotai.FormattingEnabled = True
        Me.hyojijotai.Items.AddRange(New Object() {"normal", "minimize", "maximize"})
        Me.hyojijotai.Location = New System.Drawing.Point(6, 18)
        Me.hyojijotai.Name = "hyojijotai"
        Me.hyojijotai.Size = New System.Drawing.Size(418, 20)
        Me.hyojijotai.TabIndex = 0
        Me.Hint.SetToolTip(Me.hyojijotai, "ウィンドウが表示された時、最小化や最大化、普通に表示することができます。")
        '
        'Icon_pas_Dialog
        '
        Me.Icon_pas_Dialog.Filter = "アイコン ファイル(*.ico)|*.ico"
        Me.Icon_pas_Dialog.Title = "アイコンの選択"
        '
        'HTA_save_Dialog
        '
        Me.HTA_save_Dialog.Filter = "HTML アプリケーション(*.hta)|*.hta"
        Me.HTA_save_Dialog.Title = "HTAの変換"
        '
        'RakuRakuHenkan
        '
        Me.AcceptButton = Me.henkan
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.syuuryo
        Me.ClientSize = New System.Drawing.Size(454, 482)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.syuuryo)
        Me.Controls.Add(Me.henkan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RakuRakuHenkan"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "らくらくHTA変換"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents henkan As System.Windows.Forms.Button
    Friend WithEvents syuuryo As System.Windows.Forms.Button
    Friend WithEvents pas As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents namae As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sutairu As System.Windows.Forms.ComboBox
    Friend WithEvents kyokaisen As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents icon_pas As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents navigable_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents innerBorder_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents contextMenu_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents caption_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents sukururu As System.Windows.Forms.ComboBox
    Friend WithEvents showInTaskBar_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents minimizeButton_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents maximizeButton_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents singleInstance_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Hint As System.Windows.Forms.ToolTip
    Friend WithEvents Icon_pas_Dialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents HTA_save_Dialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents hyojijotai As System.Windows.Forms.ComboBox
End Class
