<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Outside_Tool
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.hyoki1 = New System.Windows.Forms.TextBox
        Me.pas1 = New System.Windows.Forms.TextBox
        Me.sansho1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.hyoki2 = New System.Windows.Forms.TextBox
        Me.pas2 = New System.Windows.Forms.TextBox
        Me.sansho2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.hyoki3 = New System.Windows.Forms.TextBox
        Me.pas3 = New System.Windows.Forms.TextBox
        Me.sansho3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.hyoki4 = New System.Windows.Forms.TextBox
        Me.pas4 = New System.Windows.Forms.TextBox
        Me.sansho4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.hyoki5 = New System.Windows.Forms.TextBox
        Me.pas5 = New System.Windows.Forms.TextBox
        Me.sansho5 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(68, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "表記"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(184, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "パス"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "ツール１"
        '
        'hyoki1
        '
        Me.hyoki1.Location = New System.Drawing.Point(70, 26)
        Me.hyoki1.Name = "hyoki1"
        Me.hyoki1.Size = New System.Drawing.Size(110, 19)
        Me.hyoki1.TabIndex = 0
        '
        'pas1
        '
        Me.pas1.Location = New System.Drawing.Point(186, 26)
        Me.pas1.Name = "pas1"
        Me.pas1.Size = New System.Drawing.Size(200, 19)
        Me.pas1.TabIndex = 1
        '
        'sansho1
        '
        Me.sansho1.Location = New System.Drawing.Point(392, 24)
        Me.sansho1.Name = "sansho1"
        Me.sansho1.Size = New System.Drawing.Size(60, 23)
        Me.sansho1.TabIndex = 2
        Me.sansho1.Text = "参照..."
        Me.sansho1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "ツール２"
        '
        'hyoki2
        '
        Me.hyoki2.Location = New System.Drawing.Point(70, 54)
        Me.hyoki2.Name = "hyoki2"
        Me.hyoki2.Size = New System.Drawing.Size(110, 19)
        Me.hyoki2.TabIndex = 3
        '
        'pas2
        '
        Me.pas2.Location = New System.Drawing.Point(186, 54)
        Me.pas2.Name = "pas2"
        Me.pas2.Size = New System.Drawing.Size(200, 19)
        Me.pas2.TabIndex = 4
        '
        'sansho2
        '
        Me.sansho2.Location = New System.Drawing.Point(392, 52)
        Me.sansho2.Name = "sansho2"
        Me.sansho2.Size = New System.Drawing.Size(60, 23)
        Me.sansho2.TabIndex = 5
        Me.sansho2.Text = "参照..."
        Me.sansho2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ツール３"
        '
        'hyoki3
        '
        Me.hyoki3.Location = New System.Drawing.Point(70, 82)
        Me.hyoki3.Name = "hyoki3"
        Me.hyoki3.Size = New System.Drawing.Size(110, 19)
        Me.hyoki3.TabIndex = 6
        '
        'pas3
        '
        Me.pas3.Location = New System.Drawing.Point(186, 82)
        Me.pas3.Name = "pas3"
        Me.pas3.Size = New System.Drawing.Size(200, 19)
        Me.pas3.TabIndex = 7
        '
        'sansho3
        '
        Me.sansho3.Location = New System.Drawing.Point(392, 80)
        Me.sansho3.Name = "sansho3"
        Me.sansho3.Size = New System.Drawing.Size(60, 23)
        Me.sansho3.TabIndex = 8
        Me.sansho3.Text = "参照..."
        Me.sansho3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "ツール４"
        '
        'hyoki4
        '
        Me.hyoki4.Location = New System.Drawing.Point(70, 110)
        Me.hyoki4.Name = "hyoki4"
        Me.hyoki4.Size = New System.Drawing.Size(110, 19)
        Me.hyoki4.TabIndex = 9
        '
        'pas4
        '
        Me.pas4.Location = New System.Drawing.Point(186, 110)
        Me.pas4.Name = "pas4"
        Me.pas4.Size = New System.Drawing.Size(200, 19)
        Me.pas4.TabIndex = 10
        '
        'sansho4
        '
        Me.sansho4.Location = New System.Drawing.Point(392, 108)
        Me.sansho4.Name = "sansho4"
        Me.sansho4.Size = New System.Drawing.Size(60, 23)
        Me.sansho4.TabIndex = 11
        Me.sansho4.Text = "参照..."
        Me.sansho4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "ツール５"
        '
        'hyoki5
        '
        Me.hyoki5.Location = New System.Drawing.Point(70, 138)
        Me.hyoki5.Name = "hyoki5"
        Me.hyoki5.Size = New System.Drawing.Size(110, 19)
        Me.hyoki5.TabIndex = 12
        '
        'pas5
        '
        Me.pas5.Location = New System.Drawing.Point(186, 138)
        Me.pas5.Name = "pas5"
        Me.pas5.Size = New System.Drawing.Size(200, 19)
        Me.pas5.TabIndex = 13
        '
        'sansho5
        '
        Me.sansho5.Location = New System.Drawing.Point(392, 136)
        Me.sansho5.Name = "sansho5"
        Me.sansho5.Size = New System.Drawing.Size(60, 23)
        Me.sansho5.TabIndex = 14
        Me.sansho5.Text = "参照..."
        Me.sansho5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(377, 170)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(296, 170)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Outside_Tool
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(464, 205)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sansho5)
        Me.Controls.Add(Me.pas5)
        Me.Controls.Add(Me.hyoki5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sansho4)
        Me.Controls.Add(Me.pas4)
        Me.Controls.Add(Me.hyoki4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sansho3)
        Me.Controls.Add(Me.pas3)
        Me.Controls.Add(Me.hyoki3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sansho2)
        Me.Controls.Add(Me.pas2)
        Me.Controls.Add(Me.hyoki2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sansho1)
        Me.Controls.Add(Me.pas1)
        Me.Controls.Add(Me.hyoki1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Outside_Tool"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "外部ツールの設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hyoki1 As System.Windows.Forms.TextBox
    Friend WithEvents pas1 As System.Windows.Forms.TextBox
    Friend WithEvents sansho1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hyoki2 As System.Windows.Forms.TextBox
    Friend WithEvents pas2 As System.Windows.Forms.TextBox
    Friend WithEvents sansho2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents hyoki3 As System.Windows.Forms.TextBox
    Friend WithEvents pas3 As System.Windows.Forms.TextBox
    Friend WithEvents sansho3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents hyoki4 As System.Windows.Forms.TextBox
    Friend WithEvents pas4 As System.Windows.Forms.TextBox
    Friend WithEvents sansho4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents hyoki5 As System.Windows.Forms.TextBox
    Friend WithEvents pas5 As System.Windows.Forms.TextBox
    Friend WithEvents sansho5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
