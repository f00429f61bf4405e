<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Time_Stamp_Setting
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.file = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.sakuseidata = New System.Windows.Forms.DateTimePicker()
        Me.koushindata = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.hint = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.file)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 46)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "タイムスタンプが設定されるファイル(&F)"
        '
        'file
        '
        Me.file.Location = New System.Drawing.Point(6, 18)
        Me.file.Name = "file"
        Me.file.ReadOnly = True
        Me.file.Size = New System.Drawing.Size(464, 19)
        Me.file.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.sakuseidata)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(235, 79)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "作成日時(&C)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.koushindata)
        Me.GroupBox3.Location = New System.Drawing.Point(253, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(235, 79)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "更新日時(&R)"
        '
        'sakuseidata
        '
        Me.sakuseidata.CustomFormat = "yyyy年MM月dd日 HH時mm分ss秒"
        Me.sakuseidata.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.sakuseidata.Location = New System.Drawing.Point(6, 18)
        Me.sakuseidata.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.sakuseidata.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sakuseidata.Name = "sakuseidata"
        Me.sakuseidata.Size = New System.Drawing.Size(223, 19)
        Me.sakuseidata.TabIndex = 1
        Me.hint.SetToolTip(Me.sakuseidata, "作成日時を設定するカレンダーです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日時は1900年1月1日から2099年12月31日まで指定できます。")
        '
        'koushindata
        '
        Me.koushindata.CustomFormat = "yyyy年MM月dd日 HH時mm分ss秒"
        Me.koushindata.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.koushindata.Location = New System.Drawing.Point(6, 18)
        Me.koushindata.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.koushindata.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.koushindata.Name = "koushindata"
        Me.koushindata.Size = New System.Drawing.Size(223, 19)
        Me.koushindata.TabIndex = 3
        Me.hint.SetToolTip(Me.koushindata, "更新日時を設定するカレンダーです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日時は1900年1月1日から2099年12月31日まで指定できます。")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(223, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "設定"
        Me.hint.SetToolTip(Me.Button1, "指定された日時で作成日時のタイムスタンプを設定します。")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(223, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "設定"
        Me.hint.SetToolTip(Me.Button2, "指定された日時で更新日時のタイムスタンプを設定します。")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.Location = New System.Drawing.Point(366, 148)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(122, 27)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "閉じる(&E)"
        Me.hint.SetToolTip(Me.Button3, "この画面を閉じます。")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Time_Stamp_Setting
        '
        Me.AcceptButton = Me.Button3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button3
        Me.ClientSize = New System.Drawing.Size(499, 187)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Time_Stamp_Setting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "タイムスタンプの設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents file As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents sakuseidata As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents koushindata As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents hint As System.Windows.Forms.ToolTip
End Class
