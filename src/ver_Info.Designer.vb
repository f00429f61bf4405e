<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ver_Info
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
        Me.seihinmei = New System.Windows.Forms.Label
        Me.version = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.shiyosha = New System.Windows.Forms.Label
        Me.henko = New System.Windows.Forms.Button
        Me.systemjoho = New System.Windows.Forms.Button
        Me.tojiru = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'seihinmei
        '
        Me.seihinmei.AutoSize = True
        Me.seihinmei.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold)
        Me.seihinmei.Location = New System.Drawing.Point(12, 12)
        Me.seihinmei.Name = "seihinmei"
        Me.seihinmei.Text = "HTMLTAG EDITOR"
        '
        'version
        '
        Me.version.AutoSize = True
        Me.version.Location = New System.Drawing.Point(14, 42)
        Me.version.Name = "version"
        Me.version.Text = "バージョン"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.shiyosha)
        Me.GroupBox1.Controls.Add(Me.henko)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 52)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "使用者"
        '
        'shiyosha
        '
        Me.shiyosha.AutoSize = True
        Me.shiyosha.Location = New System.Drawing.Point(6, 23)
        Me.shiyosha.Name = "shiyosha"
        '
        'henko
        '
        Me.henko.Location = New System.Drawing.Point(214, 18)
        Me.henko.Name = "henko"
        Me.henko.Size = New System.Drawing.Size(100, 23)
        Me.henko.TabIndex = 0
        Me.henko.Text = "変更(&U)..."
        Me.henko.UseVisualStyleBackColor = True
        '
        'systemjoho
        '
        Me.systemjoho.Location = New System.Drawing.Point(12, 128)
        Me.systemjoho.Name = "systemjoho"
        Me.systemjoho.Size = New System.Drawing.Size(108, 25)
        Me.systemjoho.TabIndex = 1
        Me.systemjoho.Text = "システム情報(&S)..."
        Me.systemjoho.UseVisualStyleBackColor = True
        '
        'tojiru
        '
        Me.tojiru.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.tojiru.Location = New System.Drawing.Point(224, 128)
        Me.tojiru.Name = "tojiru"
        Me.tojiru.Size = New System.Drawing.Size(108, 25)
        Me.tojiru.TabIndex = 2
        Me.tojiru.Text = "閉じる(&E)"
        Me.tojiru.UseVisualStyleBackColor = True
        '
        'ver_Info
        '
        Me.AcceptButton = Me.tojiru
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.tojiru
        Me.ClientSize = New System.Drawing.Size(344, 165)
        Me.Controls.Add(Me.tojiru)
        Me.Controls.Add(Me.systemjoho)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.version)
        Me.Controls.Add(Me.seihinmei)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ver_Info"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "バージョン情報"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents seihinmei As System.Windows.Forms.Label
    Friend WithEvents version As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents shiyosha As System.Windows.Forms.Label
    Friend WithEvents henko As System.Windows.Forms.Button
    Friend WithEvents systemjoho As System.Windows.Forms.Button
    Friend WithEvents tojiru As System.Windows.Forms.Button
End Class
