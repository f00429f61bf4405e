<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class new_file_wizard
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
        Me.back = New System.Windows.Forms.Button
        Me.go = New System.Windows.Forms.Button
        Me.cansel = New System.Windows.Forms.Button
        Me.step1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.step3 = New System.Windows.Forms.Panel
        Me.title_inputbox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.step2 = New System.Windows.Forms.Panel
        Me.notemplate_checkbox = New System.Windows.Forms.CheckBox
        Me.use_template_listbox = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.step4 = New System.Windows.Forms.Panel
        Me.file_textbox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.reference_button = New System.Windows.Forms.Button
        Me.savepas_inputbox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.step1.SuspendLayout()
        Me.step3.SuspendLayout()
        Me.step2.SuspendLayout()
        Me.step4.SuspendLayout()
        Me.SuspendLayout()
        '
        'back
        '
        Me.back.Enabled = False
        Me.back.Location = New System.Drawing.Point(195, 255)
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(111, 24)
        Me.back.TabIndex = 0
        Me.back.Text = "戻る(&B)"
        Me.back.UseVisualStyleBackColor = True
        '
        'go
        '
        Me.go.Location = New System.Drawing.Point(312, 255)
        Me.go.Name = "go"
        Me.go.Size = New System.Drawing.Size(111, 24)
        Me.go.TabIndex = 1
        Me.go.Text = "次へ(&N)"
        Me.go.UseVisualStyleBackColor = True
        '
        'cansel
        '
        Me.cansel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cansel.Location = New System.Drawing.Point(12, 255)
        Me.cansel.Name = "cansel"
        Me.cansel.Size = New System.Drawing.Size(111, 24)
        Me.cansel.TabIndex = 2
        Me.cansel.Text = "キャンセル(&C)"
        Me.cansel.UseVisualStyleBackColor = True
        '
        'step1
        '
        Me.step1.Controls.Add(Me.Label1)
        Me.step1.Location = New System.Drawing.Point(12, 12)
        Me.step1.Name = "step1"
        Me.step1.Size = New System.Drawing.Size(411, 227)
        Me.step1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(364, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "このウィザードではHTMLファイルの作成に必要な" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HTMLタ" & _
            "グを簡単に挿入する事ができ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "必要最小限のHTMLファイルを作成する" & _
            "ことが出来ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完了後は必ずHTMLファイルの編集を行って下さい。次へをクリックして下さ" & _
            "い。"
        '
        'step3
        '
        Me.step3.Controls.Add(Me.title_inputbox)
        Me.step3.Controls.Add(Me.Label2)
        Me.step3.Enabled = False
        Me.step3.Location = New System.Drawing.Point(12, 296)
        Me.step3.Name = "step3"
        Me.step3.Size = New System.Drawing.Size(411, 227)
        Me.step3.TabIndex = 4
        Me.step3.Visible = False
        '
        'title_inputbox
        '
        Me.title_inputbox.Location = New System.Drawing.Point(14, 29)
        Me.title_inputbox.MaxLength = 100
        Me.title_inputbox.Name = "title_inputbox"
        Me.title_inputbox.Size = New System.Drawing.Size(362, 19)
        Me.title_inputbox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "ページのタイトルを入力して下さい。"
        '
        'step2
        '
        Me.step2.Controls.Add(Me.notemplate_checkbox)
        Me.step2.Controls.Add(Me.use_template_listbox)
        Me.step2.Controls.Add(Me.Label4)
        Me.step2.Controls.Add(Me.Label3)
        Me.step2.Enabled = False
        Me.step2.Location = New System.Drawing.Point(429, 12)
        Me.step2.Name = "step2"
        Me.step2.Size = New System.Drawing.Size(411, 227)
        Me.step2.TabIndex = 5
        Me.step2.Visible = False
        '
        'notemplate_checkbox
        '
        Me.notemplate_checkbox.AutoSize = True
        Me.notemplate_checkbox.Location = New System.Drawing.Point(14, 179)
        Me.notemplate_checkbox.Name = "notemplate_checkbox"
        Me.notemplate_checkbox.Size = New System.Drawing.Size(144, 16)
        Me.notemplate_checkbox.TabIndex = 3
        Me.notemplate_checkbox.Text = "テンプレートを使わない(&T)"
        Me.notemplate_checkbox.UseVisualStyleBackColor = True
        '
        'use_template_listbox
        '
        Me.use_template_listbox.FormattingEnabled = True
        Me.use_template_listbox.HorizontalScrollbar = True
        Me.use_template_listbox.ItemHeight = 12
        Me.use_template_listbox.Location = New System.Drawing.Point(14, 61)
        Me.use_template_listbox.Name = "use_template_listbox"
        Me.use_template_listbox.Size = New System.Drawing.Size(382, 100)
        Me.use_template_listbox.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(304, 36)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "使用するテンプレートファイルを選択して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使わない場合は" & _
            "下の「テンプレートを使わない」のチェックボックスに" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "チェックを入れて進んで下さい。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 12)
        Me.Label3.TabIndex = 0
        '
        'step4
        '
        Me.step4.Controls.Add(Me.file_textbox)
        Me.step4.Controls.Add(Me.Label6)
        Me.step4.Controls.Add(Me.reference_button)
        Me.step4.Controls.Add(Me.savepas_inputbox)
        Me.step4.Controls.Add(Me.Label5)
        Me.step4.Enabled = False
        Me.step4.Location = New System.Drawing.Point(429, 296)
        Me.step4.Name = "step4"
        Me.step4.Size = New System.Drawing.Size(411, 227)
        Me.step4.TabIndex = 6
        Me.step4.Visible = False
        '
        'file_textbox
        '
        Me.file_textbox.Location = New System.Drawing.Point(14, 66)
        Me.file_textbox.Multiline = True
        Me.file_textbox.Name = "file_textbox"
        Me.file_textbox.ReadOnly = True
        Me.file_textbox.Size = New System.Drawing.Size(362, 147)
        Me.file_textbox.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "挿入されるコード："
        '
        'reference_button
        '
        Me.reference_button.Location = New System.Drawing.Point(347, 29)
        Me.reference_button.Name = "reference_button"
        Me.reference_button.Size = New System.Drawing.Size(29, 19)
        Me.reference_button.TabIndex = 2
        Me.reference_button.Text = "..."
        Me.reference_button.UseVisualStyleBackColor = True
        '
        'savepas_inputbox
        '
        Me.savepas_inputbox.Location = New System.Drawing.Point(14, 29)
        Me.savepas_inputbox.Name = "savepas_inputbox"
        Me.savepas_inputbox.Size = New System.Drawing.Size(327, 19)
        Me.savepas_inputbox.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(174, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "ファイルの保存先を指定して下さい。"
        '
        'new_file_wizard
        '
        Me.AcceptButton = Me.go
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cansel
        Me.ClientSize = New System.Drawing.Size(435, 291)
        Me.Controls.Add(Me.step4)
        Me.Controls.Add(Me.step2)
        Me.Controls.Add(Me.step3)
        Me.Controls.Add(Me.step1)
        Me.Controls.Add(Me.cansel)
        Me.Controls.Add(Me.go)
        Me.Controls.Add(Me.back)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(411, 227)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "new_file_wizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "新規作成 ウィザード"
        Me.step1.ResumeLayout(False)
        Me.step1.PerformLayout()
        Me.step3.ResumeLayout(False)
        Me.step3.PerformLayout()
        Me.step2.ResumeLayout(False)
        Me.step2.PerformLayout()
        Me.step4.ResumeLayout(False)
        Me.step4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents back As System.Windows.Forms.Button
    Friend WithEvents go As System.Windows.Forms.Button
    Friend WithEvents cansel As System.Windows.Forms.Button
    Friend WithEvents step1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents step3 As System.Windows.Forms.Panel
    Friend WithEvents title_inputbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents step2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents step4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents notemplate_checkbox As System.Windows.Forms.CheckBox
    Friend WithEvents use_template_listbox As System.Windows.Forms.ListBox
    Friend WithEvents reference_button As System.Windows.Forms.Button
    Friend WithEvents savepas_inputbox As System.Windows.Forms.TextBox
    Friend WithEvents file_textbox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
