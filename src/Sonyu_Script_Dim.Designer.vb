<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sonyu_Script_Dim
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.namae = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.mojiretsu = New System.Windows.Forms.RadioButton()
        Me.kazu = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.dainyu_suuchi = New System.Windows.Forms.NumericUpDown()
        Me.dainyu_moji = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dainyu_suuchi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.namae)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(101, 90)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "名前(&N)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "英数字指定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最大10文字"
        '
        'namae
        '
        Me.namae.Location = New System.Drawing.Point(6, 45)
        Me.namae.MaxLength = 10
        Me.namae.Name = "namae"
        Me.namae.Size = New System.Drawing.Size(80, 19)
        Me.namae.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(317, 108)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(236, 108)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.mojiretsu)
        Me.GroupBox2.Controls.Add(Me.kazu)
        Me.GroupBox2.Location = New System.Drawing.Point(119, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(103, 90)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "型(&T)"
        '
        'mojiretsu
        '
        Me.mojiretsu.AutoSize = True
        Me.mojiretsu.Location = New System.Drawing.Point(11, 46)
        Me.mojiretsu.Name = "mojiretsu"
        Me.mojiretsu.Size = New System.Drawing.Size(59, 16)
        Me.mojiretsu.TabIndex = 1
        Me.mojiretsu.Text = "文字列"
        Me.mojiretsu.UseVisualStyleBackColor = True
        '
        'kazu
        '
        Me.kazu.AutoSize = True
        Me.kazu.Checked = True
        Me.kazu.Location = New System.Drawing.Point(11, 23)
        Me.kazu.Name = "kazu"
        Me.kazu.Size = New System.Drawing.Size(47, 16)
        Me.kazu.TabIndex = 1
        Me.kazu.TabStop = True
        Me.kazu.Text = "数値"
        Me.kazu.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dainyu_suuchi)
        Me.GroupBox3.Controls.Add(Me.dainyu_moji)
        Me.GroupBox3.Location = New System.Drawing.Point(228, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(164, 90)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "代入(&S)"
        '
        'dainyu_suuchi
        '
        Me.dainyu_suuchi.Location = New System.Drawing.Point(6, 33)
        Me.dainyu_suuchi.Name = "dainyu_suuchi"
        Me.dainyu_suuchi.Size = New System.Drawing.Size(141, 19)
        Me.dainyu_suuchi.TabIndex = 2
        '
        'dainyu_moji
        '
        Me.dainyu_moji.Location = New System.Drawing.Point(6, 33)
        Me.dainyu_moji.MaxLength = 20
        Me.dainyu_moji.Name = "dainyu_moji"
        Me.dainyu_moji.Size = New System.Drawing.Size(141, 19)
        Me.dainyu_moji.TabIndex = 2
        Me.dainyu_moji.Visible = False
        '
        'Sonyu_Script_Dim
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(404, 142)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sonyu_Script_Dim"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "変数の宣言"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dainyu_suuchi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents namae As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents mojiretsu As System.Windows.Forms.RadioButton
    Friend WithEvents kazu As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents dainyu_suuchi As System.Windows.Forms.NumericUpDown
    Friend WithEvents dainyu_moji As System.Windows.Forms.TextBox
End Class
