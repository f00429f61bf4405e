<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sauce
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
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.url = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.haki = New System.Windows.Forms.CheckBox
        Me.encode = New System.Windows.Forms.ComboBox
        Me.ok = New System.Windows.Forms.Button
        Me.cansel = New System.Windows.Forms.Button
        Me.hint = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.url)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 40)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "URL(&U)"
        '
        'url
        '
        Me.url.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.url.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.url.Location = New System.Drawing.Point(6, 15)
        Me.url.Name = "url"
        Me.url.Size = New System.Drawing.Size(375, 19)
        Me.url.TabIndex = 0
        Me.url.Text = "http://"
        Me.hint.SetToolTip(Me.url, "取得するURLのソースです。")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.haki)
        Me.GroupBox2.Controls.Add(Me.encode)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 62)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "取得モード(&M)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "取得エンコード："
        '
        'haki
        '
        Me.haki.AutoSize = True
        Me.haki.Checked = True
        Me.haki.CheckState = System.Windows.Forms.CheckState.Checked
        Me.haki.Location = New System.Drawing.Point(6, 18)
        Me.haki.Name = "haki"
        Me.haki.Size = New System.Drawing.Size(192, 16)
        Me.haki.TabIndex = 1
        Me.haki.Text = "編集中のデータを破棄して取得する"
        Me.hint.SetToolTip(Me.haki, "現在編集されているデータを消して取得したソースを表示します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "戻すことは一切行えませんのでご注意下さい。")
        Me.haki.UseVisualStyleBackColor = True
        '
        'encode
        '
        Me.encode.FormattingEnabled = True
        Me.encode.Items.AddRange(New Object() {"shift_jis", "euc-jp", "UTF-8"})
        Me.encode.Location = New System.Drawing.Point(92, 34)
        Me.encode.Name = "encode"
        Me.encode.Size = New System.Drawing.Size(121, 20)
        Me.encode.TabIndex = 2
        Me.hint.SetToolTip(Me.encode, "URLのソースの取得に使用するエンコードを使用します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取得したソースが文字化けしていた場合はこの設定を変更してからや" & _
                "り直して下さい。")
        '
        'ok
        '
        Me.ok.Location = New System.Drawing.Point(243, 126)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(75, 23)
        Me.ok.TabIndex = 3
        Me.ok.Text = "取得"
        Me.hint.SetToolTip(Me.ok, "URLをのソースを取得します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サイズが大きいページほどのソースの取得には時間が掛かり" & _
                "ます。")
        Me.ok.UseVisualStyleBackColor = True
        '
        'cansel
        '
        Me.cansel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cansel.Location = New System.Drawing.Point(324, 126)
        Me.cansel.Name = "cansel"
        Me.cansel.Size = New System.Drawing.Size(75, 23)
        Me.cansel.TabIndex = 4
        Me.cansel.Text = "キャンセル"
        Me.hint.SetToolTip(Me.cansel, "この画面を閉じます。")
        Me.cansel.UseVisualStyleBackColor = True
        '
        'sauce
        '
        Me.AcceptButton = Me.ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cansel
        Me.ClientSize = New System.Drawing.Size(411, 157)
        Me.Controls.Add(Me.cansel)
        Me.Controls.Add(Me.ok)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sauce"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ソースの取得"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ok As System.Windows.Forms.Button
    Friend WithEvents url As System.Windows.Forms.TextBox
    Friend WithEvents haki As System.Windows.Forms.CheckBox
    Friend WithEvents encode As System.Windows.Forms.ComboBox
    Friend WithEvents cansel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hint As System.Windows.Forms.ToolTip
End Class
