<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Computer_Information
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tojiru = New System.Windows.Forms.Button()
        Me.info_2 = New System.Windows.Forms.TextBox()
        Me.hint = New System.Windows.Forms.ToolTip(Me.components)
        Me.info_1 = New System.Windows.Forms.TextBox()
        Me.migi = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.再取得ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.クリップボードにコピーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.システムToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コンピューターユーザーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.migi.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.info_1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 105)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "システム(&S)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.info_2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 105)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "コンピューターユーザー(&U)"
        '
        'tojiru
        '
        Me.tojiru.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.tojiru.Location = New System.Drawing.Point(336, 234)
        Me.tojiru.Name = "tojiru"
        Me.tojiru.Size = New System.Drawing.Size(108, 25)
        Me.tojiru.TabIndex = 2
        Me.tojiru.Text = "閉じる(&E)"
        Me.hint.SetToolTip(Me.tojiru, "この画面を閉じます。")
        Me.tojiru.UseVisualStyleBackColor = True
        '
        'info_2
        '
        Me.info_2.BackColor = System.Drawing.Color.White
        Me.info_2.ContextMenuStrip = Me.migi
        Me.info_2.Location = New System.Drawing.Point(6, 18)
        Me.info_2.Multiline = True
        Me.info_2.Name = "info_2"
        Me.info_2.ReadOnly = True
        Me.info_2.Size = New System.Drawing.Size(420, 81)
        Me.info_2.TabIndex = 0
        Me.hint.SetToolTip(Me.info_2, "コンピューターユーザーに関わる情報です。")
        Me.info_2.WordWrap = False
        '
        'info_1
        '
        Me.info_1.BackColor = System.Drawing.Color.White
        Me.info_1.ContextMenuStrip = Me.migi
        Me.info_1.Location = New System.Drawing.Point(6, 18)
        Me.info_1.Multiline = True
        Me.info_1.Name = "info_1"
        Me.info_1.ReadOnly = True
        Me.info_1.Size = New System.Drawing.Size(420, 81)
        Me.info_1.TabIndex = 1
        Me.hint.SetToolTip(Me.info_1, "現在の使用しているコンピューターに関わる情報です。")
        Me.info_1.WordWrap = False
        '
        'migi
        '
        Me.migi.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.再取得ToolStripMenuItem, Me.ToolStripMenuItem1, Me.クリップボードにコピーToolStripMenuItem})
        Me.migi.Name = "migi"
        Me.migi.Size = New System.Drawing.Size(209, 76)
        '
        '再取得ToolStripMenuItem
        '
        Me.再取得ToolStripMenuItem.Name = "再取得ToolStripMenuItem"
        Me.再取得ToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.再取得ToolStripMenuItem.Text = "再取得"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(252, 6)
        '
        'クリップボードにコピーToolStripMenuItem
        '
        Me.クリップボードにコピーToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.システムToolStripMenuItem, Me.コンピューターユーザーToolStripMenuItem})
        Me.クリップボードにコピーToolStripMenuItem.Name = "クリップボードにコピーToolStripMenuItem"
        Me.クリップボードにコピーToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.クリップボードにコピーToolStripMenuItem.Text = "クリップボードにコピー"
        '
        'システムToolStripMenuItem
        '
        Me.システムToolStripMenuItem.Name = "システムToolStripMenuItem"
        Me.システムToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.システムToolStripMenuItem.Text = "システム"
        '
        'コンピューターユーザーToolStripMenuItem
        '
        Me.コンピューターユーザーToolStripMenuItem.Name = "コンピューターユーザーToolStripMenuItem"
        Me.コンピューターユーザーToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.コンピューターユーザーToolStripMenuItem.Text = "コンピューターユーザー"
        '
        'Computer_Information
        '
        Me.AcceptButton = Me.tojiru
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.tojiru
        Me.ClientSize = New System.Drawing.Size(456, 271)
        Me.Controls.Add(Me.tojiru)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Computer_Information"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "システム情報"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.migi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tojiru As System.Windows.Forms.Button
    Friend WithEvents info_2 As System.Windows.Forms.TextBox
    Friend WithEvents hint As System.Windows.Forms.ToolTip
    Friend WithEvents info_1 As System.Windows.Forms.TextBox
    Friend WithEvents migi As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 再取得ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents クリップボードにコピーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents システムToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents コンピューターユーザーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
