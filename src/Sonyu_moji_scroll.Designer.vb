<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sonyu_moji_scroll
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.hyoji = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ugo = New System.Windows.Forms.GroupBox()
        Me.hou = New System.Windows.Forms.GroupBox()
        Me.kai = New System.Windows.Forms.GroupBox()
        Me.ugokikata1 = New System.Windows.Forms.RadioButton()
        Me.ugokikata2 = New System.Windows.Forms.RadioButton()
        Me.ugokikata3 = New System.Windows.Forms.RadioButton()
        Me.houkou1 = New System.Windows.Forms.RadioButton()
        Me.houkou2 = New System.Windows.Forms.RadioButton()
        Me.houkou3 = New System.Windows.Forms.RadioButton()
        Me.houkou4 = New System.Windows.Forms.RadioButton()
        Me.mugen = New System.Windows.Forms.CheckBox()
        Me.kaisu = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1.SuspendLayout()
        Me.ugo.SuspendLayout()
        Me.hou.SuspendLayout()
        Me.kai.SuspendLayout()
        CType(Me.kaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.hyoji)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 44)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "表示する文字(&E)"
        '
        'hyoji
        '
        Me.hyoji.Location = New System.Drawing.Point(6, 18)
        Me.hyoji.MaxLength = 100
        Me.hyoji.Name = "hyoji"
        Me.hyoji.Size = New System.Drawing.Size(343, 19)
        Me.hyoji.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(212, 171)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(293, 171)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ugo
        '
        Me.ugo.Controls.Add(Me.ugokikata3)
        Me.ugo.Controls.Add(Me.ugokikata2)
        Me.ugo.Controls.Add(Me.ugokikata1)
        Me.ugo.Location = New System.Drawing.Point(18, 60)
        Me.ugo.Name = "ugo"
        Me.ugo.Size = New System.Drawing.Size(140, 105)
        Me.ugo.TabIndex = 8
        Me.ugo.TabStop = False
        Me.ugo.Text = "動き方(&M)"
        '
        'hou
        '
        Me.hou.Controls.Add(Me.houkou4)
        Me.hou.Controls.Add(Me.houkou3)
        Me.hou.Controls.Add(Me.houkou2)
        Me.hou.Controls.Add(Me.houkou1)
        Me.hou.Location = New System.Drawing.Point(158, 60)
        Me.hou.Name = "hou"
        Me.hou.Size = New System.Drawing.Size(120, 105)
        Me.hou.TabIndex = 9
        Me.hou.TabStop = False
        Me.hou.Text = "方向(&D)"
        '
        'kai
        '
        Me.kai.Controls.Add(Me.kaisu)
        Me.kai.Controls.Add(Me.mugen)
        Me.kai.Location = New System.Drawing.Point(284, 60)
        Me.kai.Name = "kai"
        Me.kai.Size = New System.Drawing.Size(84, 105)
        Me.kai.TabIndex = 10
        Me.kai.TabStop = False
        Me.kai.Text = "回数(&F)"
        '
        'ugokikata1
        '
        Me.ugokikata1.AutoSize = True
        Me.ugokikata1.Checked = True
        Me.ugokikata1.Location = New System.Drawing.Point(6, 18)
        Me.ugokikata1.Name = "ugokikata1"
        Me.ugokikata1.Size = New System.Drawing.Size(121, 16)
        Me.ugokikata1.TabIndex = 1
        Me.ugokikata1.TabStop = True
        Me.ugokikata1.Tag = ""
        Me.ugokikata1.Text = "片側から往復(標準)"
        Me.ugokikata1.UseVisualStyleBackColor = True
        '
        'ugokikata2
        '
        Me.ugokikata2.AutoSize = True
        Me.ugokikata2.Location = New System.Drawing.Point(6, 40)
        Me.ugokikata2.Name = "ugokikata2"
        Me.ugokikata2.Size = New System.Drawing.Size(107, 16)
        Me.ugokikata2.TabIndex = 1
        Me.ugokikata2.Tag = ""
        Me.ugokikata2.Text = "端まで来ると停止"
        Me.ugokikata2.UseVisualStyleBackColor = True
        '
        'ugokikata3
        '
        Me.ugokikata3.AutoSize = True
        Me.ugokikata3.Location = New System.Drawing.Point(6, 62)
        Me.ugokikata3.Name = "ugokikata3"
        Me.ugokikata3.Size = New System.Drawing.Size(71, 16)
        Me.ugokikata3.TabIndex = 9
        Me.ugokikata3.Tag = ""
        Me.ugokikata3.Text = "常時往復"
        Me.ugokikata3.UseVisualStyleBackColor = True
        '
        'houkou1
        '
        Me.houkou1.AutoSize = True
        Me.houkou1.Checked = True
        Me.houkou1.Location = New System.Drawing.Point(6, 18)
        Me.houkou1.Name = "houkou1"
        Me.houkou1.Size = New System.Drawing.Size(107, 16)
        Me.houkou1.TabIndex = 2
        Me.houkou1.TabStop = True
        Me.houkou1.Tag = ""
        Me.houkou1.Text = "右から左へ(標準)"
        Me.houkou1.UseVisualStyleBackColor = True
        '
        'houkou2
        '
        Me.houkou2.AutoSize = True
        Me.houkou2.Location = New System.Drawing.Point(6, 40)
        Me.houkou2.Name = "houkou2"
        Me.houkou2.Size = New System.Drawing.Size(75, 16)
        Me.houkou2.TabIndex = 1
        Me.houkou2.Tag = ""
        Me.houkou2.Text = "左から右へ"
        Me.houkou2.UseVisualStyleBackColor = True
        '
        'houkou3
        '
        Me.houkou3.AutoSize = True
        Me.houkou3.Location = New System.Drawing.Point(6, 62)
        Me.houkou3.Name = "houkou3"
        Me.houkou3.Size = New System.Drawing.Size(75, 16)
        Me.houkou3.TabIndex = 2
        Me.houkou3.Tag = ""
        Me.houkou3.Text = "下から上へ"
        Me.houkou3.UseVisualStyleBackColor = True
        '
        'houkou4
        '
        Me.houkou4.AutoSize = True
        Me.houkou4.Location = New System.Drawing.Point(6, 84)
        Me.houkou4.Name = "houkou4"
        Me.houkou4.Size = New System.Drawing.Size(75, 16)
        Me.houkou4.TabIndex = 3
        Me.houkou4.Tag = ""
        Me.houkou4.Text = "上から下へ"
        Me.houkou4.UseVisualStyleBackColor = True
        '
        'mugen
        '
        Me.mugen.AutoSize = True
        Me.mugen.Checked = True
        Me.mugen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mugen.Location = New System.Drawing.Point(6, 18)
        Me.mugen.Name = "mugen"
        Me.mugen.Size = New System.Drawing.Size(48, 16)
        Me.mugen.TabIndex = 3
        Me.mugen.Text = "無限"
        Me.mugen.UseVisualStyleBackColor = True
        '
        'kaisu
        '
        Me.kaisu.Enabled = False
        Me.kaisu.Location = New System.Drawing.Point(6, 37)
        Me.kaisu.Name = "kaisu"
        Me.kaisu.Size = New System.Drawing.Size(71, 19)
        Me.kaisu.TabIndex = 4
        '
        'Sonyu_moji_scroll
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(380, 206)
        Me.Controls.Add(Me.kai)
        Me.Controls.Add(Me.hou)
        Me.Controls.Add(Me.ugo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sonyu_moji_scroll"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "スクロール"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ugo.ResumeLayout(False)
        Me.ugo.PerformLayout()
        Me.hou.ResumeLayout(False)
        Me.hou.PerformLayout()
        Me.kai.ResumeLayout(False)
        Me.kai.PerformLayout()
        CType(Me.kaisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents hyoji As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ugo As System.Windows.Forms.GroupBox
    Friend WithEvents ugokikata3 As System.Windows.Forms.RadioButton
    Friend WithEvents ugokikata2 As System.Windows.Forms.RadioButton
    Friend WithEvents ugokikata1 As System.Windows.Forms.RadioButton
    Friend WithEvents hou As System.Windows.Forms.GroupBox
    Friend WithEvents houkou4 As System.Windows.Forms.RadioButton
    Friend WithEvents houkou3 As System.Windows.Forms.RadioButton
    Friend WithEvents houkou2 As System.Windows.Forms.RadioButton
    Friend WithEvents houkou1 As System.Windows.Forms.RadioButton
    Friend WithEvents kai As System.Windows.Forms.GroupBox
    Friend WithEvents kaisu As System.Windows.Forms.NumericUpDown
    Friend WithEvents mugen As System.Windows.Forms.CheckBox
End Class
