<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class File_Information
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.file_name = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.file_pas = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.file_size = New System.Windows.Forms.Label
        Me.tojiru = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.file_sakuseibi = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.file_koushinbi = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.hint = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ファイル名："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ファイル保存ディレクトリ："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ファイルサイズ："
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.file_name)
        Me.Panel1.Location = New System.Drawing.Point(135, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(312, 20)
        Me.Panel1.TabIndex = 4
        '
        'file_name
        '
        Me.file_name.AutoSize = True
        Me.file_name.Location = New System.Drawing.Point(3, 2)
        Me.file_name.Name = "file_name"
        Me.file_name.Size = New System.Drawing.Size(38, 12)
        Me.file_name.TabIndex = 0
        Me.file_name.Text = "Label5"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.file_pas)
        Me.Panel2.Location = New System.Drawing.Point(135, 64)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(312, 20)
        Me.Panel2.TabIndex = 5
        '
        'file_pas
        '
        Me.file_pas.AutoSize = True
        Me.file_pas.Location = New System.Drawing.Point(3, 2)
        Me.file_pas.Name = "file_pas"
        Me.file_pas.Size = New System.Drawing.Size(38, 12)
        Me.file_pas.TabIndex = 0
        Me.file_pas.Text = "Label5"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.file_size)
        Me.Panel3.Location = New System.Drawing.Point(135, 101)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(312, 20)
        Me.Panel3.TabIndex = 6
        '
        'file_size
        '
        Me.file_size.AutoSize = True
        Me.file_size.Location = New System.Drawing.Point(3, 2)
        Me.file_size.Name = "file_size"
        Me.file_size.Size = New System.Drawing.Size(38, 12)
        Me.file_size.TabIndex = 0
        Me.file_size.Text = "Label6"
        '
        'tojiru
        '
        Me.tojiru.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.tojiru.Location = New System.Drawing.Point(349, 225)
        Me.tojiru.Name = "tojiru"
        Me.tojiru.Size = New System.Drawing.Size(98, 23)
        Me.tojiru.TabIndex = 8
        Me.tojiru.Text = "閉じる(&E)"
        Me.hint.SetToolTip(Me.tojiru, "この画面を閉じます。")
        Me.tojiru.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "最終作成日："
        '
        'file_sakuseibi
        '
        Me.file_sakuseibi.AutoSize = True
        Me.file_sakuseibi.Location = New System.Drawing.Point(3, 2)
        Me.file_sakuseibi.Name = "file_sakuseibi"
        Me.file_sakuseibi.Size = New System.Drawing.Size(38, 12)
        Me.file_sakuseibi.TabIndex = 0
        Me.file_sakuseibi.Text = "Label7"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.file_sakuseibi)
        Me.Panel4.Location = New System.Drawing.Point(135, 138)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(312, 20)
        Me.Panel4.TabIndex = 7
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.file_koushinbi)
        Me.Panel5.Location = New System.Drawing.Point(135, 175)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(312, 20)
        Me.Panel5.TabIndex = 10
        '
        'file_koushinbi
        '
        Me.file_koushinbi.AutoSize = True
        Me.file_koushinbi.Location = New System.Drawing.Point(3, 2)
        Me.file_koushinbi.Name = "file_koushinbi"
        Me.file_koushinbi.Size = New System.Drawing.Size(38, 12)
        Me.file_koushinbi.TabIndex = 0
        Me.file_koushinbi.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "最終更新日："
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(14, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "タイムスタンプ設定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'File_Information
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.tojiru
        Me.ClientSize = New System.Drawing.Size(459, 260)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tojiru)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "File_Information"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "ファイル情報"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents tojiru As System.Windows.Forms.Button
    Friend WithEvents file_name As System.Windows.Forms.Label
    Friend WithEvents file_pas As System.Windows.Forms.Label
    Friend WithEvents file_size As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents file_sakuseibi As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents file_koushinbi As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents hint As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
