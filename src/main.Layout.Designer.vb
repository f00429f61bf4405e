Partial Class main
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'これを変更するには、Windows フォーム デザイナーを使用します。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規作成NToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.テンプレートを開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.URLを指定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.上書き保存SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.名前を付けて保存AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.テンプレートとして保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了XToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集EToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.元に戻すUToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りTToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.コピーCToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.貼り付けPToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.すべて選択AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.検索ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.置換ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.挿入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.基本ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTML文章の要素ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ページタイトルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.コメントToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.横罫線ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.強制改行ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.段落ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator()
        Me.文をそのまま表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.文字装飾ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.見出しToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.イタリック体ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.等幅フォントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.下線ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.取消線ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.強調文字ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.スクロールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.点滅ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.フォント指定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.リンクToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.URLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.マルチメディアToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.イメージの挿入ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.音楽の再生ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.オブジェクトToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.フォーム範囲ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.テキストボックスToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.パスワード入力ボックスToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ラジオボタンToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.チェックボックスToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ボタンToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.スクリプトToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.文字の表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メッセージダイアログの表示ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.入力ボックスの表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.変数の宣言ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.条件式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.コメントToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールTToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetExplorerでプレビューToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.プレビュータブToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetExplorerで確認ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tool1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tool2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tool3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tool4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tool5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mitorok = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.外部ツールの設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.付属ツールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ブラウザーの痕跡削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.らくらくHTA変換ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripSeparator()
        Me.ファイル情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.オプションOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.内容CToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.新規作成NToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.開くOToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.上書き保存SToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.切り取りUToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.コピーCToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.貼り付けPToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ヘルプLToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.filetitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.henkozumi = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.right_click = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.元に戻すToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripSeparator()
        Me.検索ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.置き換えToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.goback = New System.Windows.Forms.ToolStripButton()
        Me.gostep = New System.Windows.Forms.ToolStripButton()
        Me.temp_url = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Preview = New System.Windows.Forms.WebBrowser()
        Me.webBrowser_right_click = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.前のページに戻るToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.次のページに進むToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripSeparator()
        Me.ページを更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripSeparator()
        Me.ページのプロパティToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripSeparator()
        Me.プレビューを終了するToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.外部アプリケーションとして起動するToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.right_click.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.webBrowser_right_click.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem1, Me.編集EToolStripMenuItem1, Me.挿入ToolStripMenuItem, Me.ツールTToolStripMenuItem1, Me.ヘルプHToolStripMenuItem1})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(750, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem1
        '
        Me.ファイルFToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripMenuItem1, Me.ToolStripMenuItem8, Me.開くOToolStripMenuItem1, Me.テンプレートを開くToolStripMenuItem, Me.URLを指定ToolStripMenuItem, Me.toolStripSeparator8, Me.上書き保存SToolStripMenuItem1, Me.名前を付けて保存AToolStripMenuItem1, Me.テンプレートとして保存ToolStripMenuItem, Me.toolStripSeparator9, Me.終了XToolStripMenuItem1})
        Me.ファイルFToolStripMenuItem1.Name = "ファイルFToolStripMenuItem1"
        Me.ファイルFToolStripMenuItem1.Size = New System.Drawing.Size(85, 22)
        Me.ファイルFToolStripMenuItem1.Text = "ファイル(&F)"
        '
        '新規作成NToolStripMenuItem1
        '
        Me.新規作成NToolStripMenuItem1.Image = CType(resources.GetObject("新規作成NToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.新規作成NToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripMenuItem1.Name = "新規作成NToolStripMenuItem1"
        Me.新規作成NToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.新規作成NToolStripMenuItem1.Size = New System.Drawing.Size(292, 22)
        Me.新規作成NToolStripMenuItem1.Text = "新規作成(&N)"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(292, 22)
        Me.ToolStripMenuItem8.Text = "新規ウィザードの表示"
        '
        '開くOToolStripMenuItem1
        '
        Me.開くOToolStripMenuItem1.Image = CType(resources.GetObject("開くOToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem1.Name = "開くOToolStripMenuItem1"
        Me.開くOToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem1.Size = New System.Drawing.Size(292, 22)
        Me.開くOToolStripMenuItem1.Text = "開く(&O)"
        '
        'テンプレートを開くToolStripMenuItem
        '
        Me.テンプレートを開くToolStripMenuItem.Name = "テンプレートを開くToolStripMenuItem"
        Me.テンプレートを開くToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.テンプレートを開くToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.テンプレートを開くToolStripMenuItem.Text = "テンプレートを開く"
        '
        'URLを指定ToolStripMenuItem
        '
        Me.URLを指定ToolStripMenuItem.Name = "URLを指定ToolStripMenuItem"
        Me.URLを指定ToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.URLを指定ToolStripMenuItem.Text = "URLからソースを取得"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(289, 6)
        '
        '上書き保存SToolStripMenuItem1
        '
        Me.上書き保存SToolStripMenuItem1.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem1.Name = "上書き保存SToolStripMenuItem1"
        Me.上書き保存SToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem1.Size = New System.Drawing.Size(292, 22)
        Me.上書き保存SToolStripMenuItem1.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem1
        '
        Me.名前を付けて保存AToolStripMenuItem1.Name = "名前を付けて保存AToolStripMenuItem1"
        Me.名前を付けて保存AToolStripMenuItem1.Size = New System.Drawing.Size(292, 22)
        Me.名前を付けて保存AToolStripMenuItem1.Text = "名前を付けて保存(&A)"
        '
        'テンプレートとして保存ToolStripMenuItem
        '
        Me.テンプレートとして保存ToolStripMenuItem.Name = "テンプレートとして保存ToolStripMenuItem"
        Me.テンプレートとして保存ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.テンプレートとして保存ToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.テンプレートとして保存ToolStripMenuItem.Text = "テンプレートとして保存"
        '
        'toolStripSeparator9
        '
        Me.toolStripSeparator9.Name = "toolStripSeparator9"
        Me.toolStripSeparator9.Size = New System.Drawing.Size(289, 6)
        '
        '終了XToolStripMenuItem1
        '
        Me.終了XToolStripMenuItem1.Name = "終了XToolStripMenuItem1"
        Me.終了XToolStripMenuItem1.Size = New System.Drawing.Size(292, 22)
        Me.終了XToolStripMenuItem1.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem1
        '
        Me.編集EToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すUToolStripMenuItem1, Me.toolStripSeparator11, Me.切り取りTToolStripMenuItem1, Me.コピーCToolStripMenuItem1, Me.貼り付けPToolStripMenuItem1, Me.toolStripSeparator12, Me.すべて選択AToolStripMenuItem1, Me.ToolStripMenuItem9, Me.検索ToolStripMenuItem, Me.置換ToolStripMenuItem})
        Me.編集EToolStripMenuItem1.Name = "編集EToolStripMenuItem1"
        Me.編集EToolStripMenuItem1.Size = New System.Drawing.Size(61, 22)
        Me.編集EToolStripMenuItem1.Text = "編集(&E)"
        '
        '元に戻すUToolStripMenuItem1
        '
        Me.元に戻すUToolStripMenuItem1.Name = "元に戻すUToolStripMenuItem1"
        Me.元に戻すUToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.元に戻すUToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.元に戻すUToolStripMenuItem1.Text = "元に戻す(&U)"
        '
        'toolStripSeparator11
        '
        Me.toolStripSeparator11.Name = "toolStripSeparator11"
        Me.toolStripSeparator11.Size = New System.Drawing.Size(198, 6)
        '
        '切り取りTToolStripMenuItem1
        '
        Me.切り取りTToolStripMenuItem1.Image = CType(resources.GetObject("切り取りTToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.切り取りTToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.切り取りTToolStripMenuItem1.Name = "切り取りTToolStripMenuItem1"
        Me.切り取りTToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.切り取りTToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.切り取りTToolStripMenuItem1.Text = "切り取り(&T)"
        '
        'コピーCToolStripMenuItem1
        '
        Me.コピーCToolStripMenuItem1.Image = CType(resources.GetObject("コピーCToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.コピーCToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.コピーCToolStripMenuItem1.Name = "コピーCToolStripMenuItem1"
        Me.コピーCToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.コピーCToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.コピーCToolStripMenuItem1.Text = "コピー(&C)"
        '
        '貼り付けPToolStripMenuItem1
        '
        Me.貼り付けPToolStripMenuItem1.Image = CType(resources.GetObject("貼り付けPToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.貼り付けPToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.貼り付けPToolStripMenuItem1.Name = "貼り付けPToolStripMenuItem1"
        Me.貼り付けPToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.貼り付けPToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.貼り付けPToolStripMenuItem1.Text = "貼り付け(&P)"
        '
        'toolStripSeparator12
        '
        Me.toolStripSeparator12.Name = "toolStripSeparator12"
        Me.toolStripSeparator12.Size = New System.Drawing.Size(198, 6)
        '
        'すべて選択AToolStripMenuItem1
        '
        Me.すべて選択AToolStripMenuItem1.Name = "すべて選択AToolStripMenuItem1"
        Me.すべて選択AToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.すべて選択AToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.すべて選択AToolStripMenuItem1.Text = "すべて選択(&A)"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(198, 6)
        '
        '検索ToolStripMenuItem
        '
        Me.検索ToolStripMenuItem.Name = "検索ToolStripMenuItem"
        Me.検索ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.検索ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.検索ToolStripMenuItem.Text = "検索"
        '
        '置換ToolStripMenuItem
        '
        Me.置換ToolStripMenuItem.Name = "置換ToolStripMenuItem"
        Me.置換ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.置換ToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.置換ToolStripMenuItem.Text = "置換"
        '
        '挿入ToolStripMenuItem
        '
        Me.挿入ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.基本ToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.文字装飾ToolStripMenuItem, Me.ToolStripMenuItem3, Me.リンクToolStripMenuItem, Me.ToolStripMenuItem5, Me.マルチメディアToolStripMenuItem, Me.オブジェクトToolStripMenuItem, Me.ToolStripMenuItem11, Me.ToolStripMenuItem10})
        Me.挿入ToolStripMenuItem.Name = "挿入ToolStripMenuItem"
        Me.挿入ToolStripMenuItem.Size = New System.Drawing.Size(83, 22)
        Me.挿入ToolStripMenuItem.Text = "タグ挿入(&I)"
        '
        '基本ToolStripMenuItem
        '
        Me.基本ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTML文章の要素ToolStripMenuItem, Me.ページタイトルToolStripMenuItem, Me.ToolStripMenuItem16, Me.コメントToolStripMenuItem1})
        Me.基本ToolStripMenuItem.Name = "基本ToolStripMenuItem"
        Me.基本ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.基本ToolStripMenuItem.Text = "基本"
        '
        'HTML文章の要素ToolStripMenuItem
        '
        Me.HTML文章の要素ToolStripMenuItem.Name = "HTML文章の要素ToolStripMenuItem"
        Me.HTML文章の要素ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.HTML文章の要素ToolStripMenuItem.Text = "HTML文章の要素"
        '
        'ページタイトルToolStripMenuItem
        '
        Me.ページタイトルToolStripMenuItem.Name = "ページタイトルToolStripMenuItem"
        Me.ページタイトルToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ページタイトルToolStripMenuItem.Text = "ページ タイトル"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(167, 6)
        '
        'コメントToolStripMenuItem1
        '
        Me.コメントToolStripMenuItem1.Name = "コメントToolStripMenuItem1"
        Me.コメントToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.コメントToolStripMenuItem1.Text = "コメント"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.横罫線ToolStripMenuItem1, Me.強制改行ToolStripMenuItem1, Me.段落ToolStripMenuItem1, Me.ToolStripMenuItem23, Me.文をそのまま表示ToolStripMenuItem, Me.ToolStripMenuItem22})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem2.Text = "レイアウト"
        '
        '横罫線ToolStripMenuItem1
        '
        Me.横罫線ToolStripMenuItem1.Name = "横罫線ToolStripMenuItem1"
        Me.横罫線ToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.横罫線ToolStripMenuItem1.Text = "横罫線"
        '
        '強制改行ToolStripMenuItem1
        '
        Me.強制改行ToolStripMenuItem1.Name = "強制改行ToolStripMenuItem1"
        Me.強制改行ToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.強制改行ToolStripMenuItem1.Text = "強制改行"
        '
        '段落ToolStripMenuItem1
        '
        Me.段落ToolStripMenuItem1.Name = "段落ToolStripMenuItem1"
        Me.段落ToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.段落ToolStripMenuItem1.Text = "段落"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(181, 6)
        '
        '文をそのまま表示ToolStripMenuItem
        '
        Me.文をそのまま表示ToolStripMenuItem.Name = "文をそのまま表示ToolStripMenuItem"
        Me.文をそのまま表示ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.文をそのまま表示ToolStripMenuItem.Text = "文をそのまま表示"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem22.Text = "ソースコードの表示"
        '
        '文字装飾ToolStripMenuItem
        '
        Me.文字装飾ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.見出しToolStripMenuItem, Me.イタリック体ToolStripMenuItem, Me.等幅フォントToolStripMenuItem, Me.下線ToolStripMenuItem, Me.取消線ToolStripMenuItem, Me.強調文字ToolStripMenuItem, Me.スクロールToolStripMenuItem, Me.点滅ToolStripMenuItem, Me.ToolStripMenuItem4, Me.フォント指定ToolStripMenuItem})
        Me.文字装飾ToolStripMenuItem.Name = "文字装飾ToolStripMenuItem"
        Me.文字装飾ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.文字装飾ToolStripMenuItem.Text = "文字装飾"
        '
        '見出しToolStripMenuItem
        '
        Me.見出しToolStripMenuItem.Name = "見出しToolStripMenuItem"
        Me.見出しToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.見出しToolStripMenuItem.Text = "サイズ"
        '
        'イタリック体ToolStripMenuItem
        '
        Me.イタリック体ToolStripMenuItem.Name = "イタリック体ToolStripMenuItem"
        Me.イタリック体ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.イタリック体ToolStripMenuItem.Text = "イタリック体"
        '
        '等幅フォントToolStripMenuItem
        '
        Me.等幅フォントToolStripMenuItem.Name = "等幅フォントToolStripMenuItem"
        Me.等幅フォントToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.等幅フォントToolStripMenuItem.Text = "等幅フォント"
        '
        '下線ToolStripMenuItem
        '
        Me.下線ToolStripMenuItem.Name = "下線ToolStripMenuItem"
        Me.下線ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.下線ToolStripMenuItem.Text = "下線"
        '
        '取消線ToolStripMenuItem
        '
        Me.取消線ToolStripMenuItem.Name = "取消線ToolStripMenuItem"
        Me.取消線ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.取消線ToolStripMenuItem.Text = "取消線"
        '
        '強調文字ToolStripMenuItem
        '
        Me.強調文字ToolStripMenuItem.Name = "強調文字ToolStripMenuItem"
        Me.強調文字ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.強調文字ToolStripMenuItem.Text = "強調文字"
        '
        'スクロールToolStripMenuItem
        '
        Me.スクロールToolStripMenuItem.Name = "スクロールToolStripMenuItem"
        Me.スクロールToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.スクロールToolStripMenuItem.Text = "スクロール"
        '
        '点滅ToolStripMenuItem
        '
        Me.点滅ToolStripMenuItem.Name = "点滅ToolStripMenuItem"
        Me.点滅ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.点滅ToolStripMenuItem.Text = "点滅"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(145, 6)
        '
        'フォント指定ToolStripMenuItem
        '
        Me.フォント指定ToolStripMenuItem.Name = "フォント指定ToolStripMenuItem"
        Me.フォント指定ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.フォント指定ToolStripMenuItem.Text = "フォント指定"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(157, 6)
        '
        'リンクToolStripMenuItem
        '
        Me.リンクToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.URLToolStripMenuItem, Me.メールToolStripMenuItem})
        Me.リンクToolStripMenuItem.Name = "リンクToolStripMenuItem"
        Me.リンクToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.リンクToolStripMenuItem.Text = "リンク"
        '
        'URLToolStripMenuItem
        '
        Me.URLToolStripMenuItem.Name = "URLToolStripMenuItem"
        Me.URLToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.URLToolStripMenuItem.Text = "URL"
        '
        'メールToolStripMenuItem
        '
        Me.メールToolStripMenuItem.Name = "メールToolStripMenuItem"
        Me.メールToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.メールToolStripMenuItem.Text = "メール"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(157, 6)
        '
        'マルチメディアToolStripMenuItem
        '
        Me.マルチメディアToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.イメージの挿入ToolStripMenuItem, Me.音楽の再生ToolStripMenuItem})
        Me.マルチメディアToolStripMenuItem.Name = "マルチメディアToolStripMenuItem"
        Me.マルチメディアToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.マルチメディアToolStripMenuItem.Text = "マルチメディア"
        '
        'イメージの挿入ToolStripMenuItem
        '
        Me.イメージの挿入ToolStripMenuItem.Name = "イメージの挿入ToolStripMenuItem"
        Me.イメージの挿入ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.イメージの挿入ToolStripMenuItem.Text = "イメージ"
        '
        '音楽の再生ToolStripMenuItem
        '
        Me.音楽の再生ToolStripMenuItem.Name = "音楽の再生ToolStripMenuItem"
        Me.音楽の再生ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.音楽の再生ToolStripMenuItem.Text = "音楽の再生"
        '
        'オブジェクトToolStripMenuItem
        '
        Me.オブジェクトToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.フォーム範囲ToolStripMenuItem, Me.ToolStripMenuItem7, Me.テキストボックスToolStripMenuItem, Me.パスワード入力ボックスToolStripMenuItem, Me.ラジオボタンToolStripMenuItem, Me.チェックボックスToolStripMenuItem, Me.ボタンToolStripMenuItem})
        Me.オブジェクトToolStripMenuItem.Name = "オブジェクトToolStripMenuItem"
        Me.オブジェクトToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.オブジェクトToolStripMenuItem.Text = "オブジェクト"
        '
        'フォーム範囲ToolStripMenuItem
        '
        Me.フォーム範囲ToolStripMenuItem.Name = "フォーム範囲ToolStripMenuItem"
        Me.フォーム範囲ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.フォーム範囲ToolStripMenuItem.Text = "フォーム範囲"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(205, 6)
        '
        'テキストボックスToolStripMenuItem
        '
        Me.テキストボックスToolStripMenuItem.Name = "テキストボックスToolStripMenuItem"
        Me.テキストボックスToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.テキストボックスToolStripMenuItem.Text = "テキストボックス"
        '
        'パスワード入力ボックスToolStripMenuItem
        '
        Me.パスワード入力ボックスToolStripMenuItem.Name = "パスワード入力ボックスToolStripMenuItem"
        Me.パスワード入力ボックスToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.パスワード入力ボックスToolStripMenuItem.Text = "パスワード入力ボックス"
        '
        'ラジオボタンToolStripMenuItem
        '
        Me.ラジオボタンToolStripMenuItem.Name = "ラジオボタンToolStripMenuItem"
        Me.ラジオボタンToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ラジオボタンToolStripMenuItem.Text = "ラジオボタン"
        '
        'チェックボックスToolStripMenuItem
        '
        Me.チェックボックスToolStripMenuItem.Name = "チェックボックスToolStripMenuItem"
        Me.チェックボックスToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.チェックボックスToolStripMenuItem.Text = "チェックボックス"
        '
        'ボタンToolStripMenuItem
        '
        Me.ボタンToolStripMenuItem.Name = "ボタンToolStripMenuItem"
        Me.ボタンToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ボタンToolStripMenuItem.Text = "ボタン"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.スクリプトToolStripMenuItem, Me.ToolStripMenuItem12, Me.文字の表示ToolStripMenuItem, Me.メッセージダイアログの表示ToolStripMenuItem1, Me.入力ボックスの表示ToolStripMenuItem, Me.変数の宣言ToolStripMenuItem, Me.条件式ToolStripMenuItem, Me.ToolStripMenuItem15, Me.コメントToolStripMenuItem})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem10.Text = "Java Script"
        '
        'スクリプトToolStripMenuItem
        '
        Me.スクリプトToolStripMenuItem.Name = "スクリプトToolStripMenuItem"
        Me.スクリプトToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.スクリプトToolStripMenuItem.Text = "スクリプト範囲"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(229, 6)
        '
        '文字の表示ToolStripMenuItem
        '
        Me.文字の表示ToolStripMenuItem.Name = "文字の表示ToolStripMenuItem"
        Me.文字の表示ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.文字の表示ToolStripMenuItem.Text = "文字の表示"
        '
        'メッセージダイアログの表示ToolStripMenuItem1
        '
        Me.メッセージダイアログの表示ToolStripMenuItem1.Name = "メッセージダイアログの表示ToolStripMenuItem1"
        Me.メッセージダイアログの表示ToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.メッセージダイアログの表示ToolStripMenuItem1.Text = "メッセージダイアログの表示"
        '
        '入力ボックスの表示ToolStripMenuItem
        '
        Me.入力ボックスの表示ToolStripMenuItem.Name = "入力ボックスの表示ToolStripMenuItem"
        Me.入力ボックスの表示ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.入力ボックスの表示ToolStripMenuItem.Text = "入力ボックスの表示"
        '
        '変数の宣言ToolStripMenuItem
        '
        Me.変数の宣言ToolStripMenuItem.Name = "変数の宣言ToolStripMenuItem"
        Me.変数の宣言ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.変数の宣言ToolStripMenuItem.Text = "変数の宣言"
        '
        '条件式ToolStripMenuItem
        '
        Me.条件式ToolStripMenuItem.Name = "条件式ToolStripMenuItem"
        Me.条件式ToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.条件式ToolStripMenuItem.Text = "条件式"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(229, 6)
        '
        'コメントToolStripMenuItem
        '
        Me.コメントToolStripMenuItem.Name = "コメントToolStripMenuItem"
        Me.コメントToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.コメントToolStripMenuItem.Text = "コメント"
        '
        'ツールTToolStripMenuItem1
        '
        Me.ツールTToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternetExplorerでプレビューToolStripMenuItem, Me.ToolStripMenuItem75, Me.ToolStripMenuItem13, Me.付属ツールToolStripMenuItem, Me.ToolStripMenuItem76, Me.ファイル情報ToolStripMenuItem, Me.ToolStripMenuItem6, Me.オプションOToolStripMenuItem1})
        Me.ツールTToolStripMenuItem1.Name = "ツールTToolStripMenuItem1"
        Me.ツールTToolStripMenuItem1.Size = New System.Drawing.Size(74, 22)
        Me.ツールTToolStripMenuItem1.Text = "ツール(&T)"
        '
        'InternetExplorerでプレビューToolStripMenuItem
        '
        Me.InternetExplorerでプレビューToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.プレビュータブToolStripMenuItem, Me.InternetExplorerで確認ToolStripMenuItem})
        Me.InternetExplorerでプレビューToolStripMenuItem.Name = "InternetExplorerでプレビューToolStripMenuItem"
        Me.InternetExplorerでプレビューToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.InternetExplorerでプレビューToolStripMenuItem.Text = "プレビュー"
        '
        'プレビュータブToolStripMenuItem
        '
        Me.プレビュータブToolStripMenuItem.Name = "プレビュータブToolStripMenuItem"
        Me.プレビュータブToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.プレビュータブToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.プレビュータブToolStripMenuItem.Text = "内蔵ブラウザーで確認"
        '
        'InternetExplorerで確認ToolStripMenuItem
        '
        Me.InternetExplorerで確認ToolStripMenuItem.Name = "InternetExplorerで確認ToolStripMenuItem"
        Me.InternetExplorerで確認ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.InternetExplorerで確認ToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.InternetExplorerで確認ToolStripMenuItem.Text = "Internet Explorerで確認"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool1, Me.tool2, Me.tool3, Me.tool4, Me.tool5, Me.mitorok, Me.ToolStripMenuItem14, Me.外部ツールの設定ToolStripMenuItem})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(155, 22)
        Me.ToolStripMenuItem13.Text = "外部ツール"
        '
        'tool1
        '
        Me.tool1.Name = "tool1"
        Me.tool1.Size = New System.Drawing.Size(316, 22)
        Me.tool1.Text = "未登録"
        Me.tool1.Visible = False
        '
        'tool2
        '
        Me.tool2.Name = "tool2"
        Me.tool2.Size = New System.Drawing.Size(316, 22)
        Me.tool2.Text = "未登録"
        Me.tool2.Visible = False
        '
        'tool3
        '
        Me.tool3.Name = "tool3"
        Me.tool3.Size = New System.Drawing.Size(316, 22)
        Me.tool3.Text = "未登録"
        Me.tool3.Visible = False
        '
        'tool4
        '
        Me.tool4.Name = "tool4"
        Me.tool4.Size = New System.Drawing.Size(316, 22)
        Me.tool4.Text = "未登録"
        Me.tool4.Visible = False
        '
        'tool5
        '
        Me.tool5.Name = "tool5"
        Me.tool5.Size = New System.Drawing.Size(316, 22)
        Me.tool5.Text = "未登録"
        Me.tool5.Visible = False
        '
        'mitorok
        '
        Me.mitorok.Enabled = False
        Me.mitorok.Name = "mitorok"
        Me.mitorok.Size = New System.Drawing.Size(316, 22)
        Me.mitorok.Text = "現在登録されている外部ツールはありません"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(313, 6)
        '
        '外部ツールの設定ToolStripMenuItem
        '
        Me.外部ツールの設定ToolStripMenuItem.Name = "外部ツールの設定ToolStripMenuItem"
        Me.外部ツールの設定ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.外部ツールの設定ToolStripMenuItem.Text = "外部ツールの設定"
        '
        '付属ツールToolStripMenuItem
        '
        Me.付属ツールToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ブラウザーの痕跡削除ToolStripMenuItem, Me.らくらくHTA変換ToolStripMenuItem, Me.ToolStripMenuItem74, Me.外部アプリケーションとして起動するToolStripMenuItem})
        Me.付属ツールToolStripMenuItem.Name = "付属ツールToolStripMenuItem"
        Me.付属ツールToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.付属ツールToolStripMenuItem.Text = "付属ツール"
        '
        'ブラウザーの痕跡削除ToolStripMenuItem
        '
        Me.ブラウザーの痕跡削除ToolStripMenuItem.Name = "ブラウザーの痕跡削除ToolStripMenuItem"
        Me.ブラウザーの痕跡削除ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ブラウザーの痕跡削除ToolStripMenuItem.Text = "ブラウザーの痕跡削除"
        '
        'らくらくHTA変換ToolStripMenuItem
        '
        Me.らくらくHTA変換ToolStripMenuItem.Name = "らくらくHTA変換ToolStripMenuItem"
        Me.らくらくHTA変換ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.らくらくHTA変換ToolStripMenuItem.Text = "らくらくHTA変換"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(217, 6)
        '
        'ファイル情報ToolStripMenuItem
        '
        Me.ファイル情報ToolStripMenuItem.Name = "ファイル情報ToolStripMenuItem"
        Me.ファイル情報ToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ファイル情報ToolStripMenuItem.Text = "ファイル情報"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(152, 6)
        '
        'オプションOToolStripMenuItem1
        '
        Me.オプションOToolStripMenuItem1.Name = "オプションOToolStripMenuItem1"
        Me.オプションOToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.オプションOToolStripMenuItem1.Text = "オプション(&O)"
        '
        'ヘルプHToolStripMenuItem1
        '
        Me.ヘルプHToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem1, Me.toolStripSeparator13, Me.バージョン情報AToolStripMenuItem1})
        Me.ヘルプHToolStripMenuItem1.Name = "ヘルプHToolStripMenuItem1"
        Me.ヘルプHToolStripMenuItem1.Size = New System.Drawing.Size(75, 22)
        Me.ヘルプHToolStripMenuItem1.Text = "ヘルプ(&H)"
        '
        '内容CToolStripMenuItem1
        '
        Me.内容CToolStripMenuItem1.Name = "内容CToolStripMenuItem1"
        Me.内容CToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.内容CToolStripMenuItem1.Size = New System.Drawing.Size(190, 22)
        Me.内容CToolStripMenuItem1.Text = "目次"
        '
        'toolStripSeparator13
        '
        Me.toolStripSeparator13.Name = "toolStripSeparator13"
        Me.toolStripSeparator13.Size = New System.Drawing.Size(187, 6)
        '
        'バージョン情報AToolStripMenuItem1
        '
        Me.バージョン情報AToolStripMenuItem1.Name = "バージョン情報AToolStripMenuItem1"
        Me.バージョン情報AToolStripMenuItem1.Size = New System.Drawing.Size(190, 22)
        Me.バージョン情報AToolStripMenuItem1.Text = "バージョン情報(&A)..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新規作成NToolStripButton, Me.開くOToolStripButton, Me.上書き保存SToolStripButton, Me.toolStripSeparator6, Me.切り取りUToolStripButton, Me.コピーCToolStripButton, Me.貼り付けPToolStripButton, Me.toolStripSeparator7, Me.ヘルプLToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(750, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "HTMLタグ編集"
        '
        '新規作成NToolStripButton
        '
        Me.新規作成NToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.新規作成NToolStripButton.Image = CType(resources.GetObject("新規作成NToolStripButton.Image"), System.Drawing.Image)
        Me.新規作成NToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.新規作成NToolStripButton.Name = "新規作成NToolStripButton"
        Me.新規作成NToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.新規作成NToolStripButton.Text = "新規作成(&N)"
        '
        '開くOToolStripButton
        '
        Me.開くOToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.開くOToolStripButton.Image = CType(resources.GetObject("開くOToolStripButton.Image"), System.Drawing.Image)
        Me.開くOToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripButton.Name = "開くOToolStripButton"
        Me.開くOToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.開くOToolStripButton.Text = "開く(&O)"
        '
        '上書き保存SToolStripButton
        '
        Me.上書き保存SToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.上書き保存SToolStripButton.Image = CType(resources.GetObject("上書き保存SToolStripButton.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripButton.Name = "上書き保存SToolStripButton"
        Me.上書き保存SToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.上書き保存SToolStripButton.Text = "上書き保存(&S)"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        '切り取りUToolStripButton
        '
        Me.切り取りUToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.切り取りUToolStripButton.Image = CType(resources.GetObject("切り取りUToolStripButton.Image"), System.Drawing.Image)
        Me.切り取りUToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.切り取りUToolStripButton.Name = "切り取りUToolStripButton"
        Me.切り取りUToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.切り取りUToolStripButton.Text = "切り取り(&U)"
        '
        'コピーCToolStripButton
        '
        Me.コピーCToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.コピーCToolStripButton.Image = CType(resources.GetObject("コピーCToolStripButton.Image"), System.Drawing.Image)
        Me.コピーCToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.コピーCToolStripButton.Name = "コピーCToolStripButton"
        Me.コピーCToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.コピーCToolStripButton.Text = "コピー(&C)"
        '
        '貼り付けPToolStripButton
        '
        Me.貼り付けPToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.貼り付けPToolStripButton.Image = CType(resources.GetObject("貼り付けPToolStripButton.Image"), System.Drawing.Image)
        Me.貼り付けPToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.貼り付けPToolStripButton.Name = "貼り付けPToolStripButton"
        Me.貼り付けPToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.貼り付けPToolStripButton.Text = "貼り付け(&P)"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ヘルプLToolStripButton
        '
        Me.ヘルプLToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ヘルプLToolStripButton.Image = CType(resources.GetObject("ヘルプLToolStripButton.Image"), System.Drawing.Image)
        Me.ヘルプLToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ヘルプLToolStripButton.Name = "ヘルプLToolStripButton"
        Me.ヘルプLToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ヘルプLToolStripButton.Text = "ヘルプ(&L)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.filetitle, Me.henkozumi})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 309)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(750, 23)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "file"
        '
        'filetitle
        '
        Me.filetitle.Name = "filetitle"
        Me.filetitle.Size = New System.Drawing.Size(32, 18)
        Me.filetitle.Text = "無題"
        '
        'henkozumi
        '
        Me.henkozumi.Name = "henkozumi"
        Me.henkozumi.Size = New System.Drawing.Size(54, 18)
        Me.henkozumi.Text = "(変更済)"
        Me.henkozumi.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabControl1.ItemSize = New System.Drawing.Size(96, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 52)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(750, 258)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(742, 225)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "HTMLタグ編集"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'right_click
        '
        Me.right_click.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.元に戻すToolStripMenuItem, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripSeparator1, Me.ToolStripMenuItem21, Me.ToolStripMenuItem24, Me.ToolStripMenuItem71, Me.ToolStripMenuItem25, Me.ToolStripMenuItem67, Me.検索ToolStripMenuItem1, Me.置き換えToolStripMenuItem})
        Me.right_click.Name = "right_click"
        Me.right_click.Size = New System.Drawing.Size(202, 226)
        '
        '元に戻すToolStripMenuItem
        '
        Me.元に戻すToolStripMenuItem.Name = "元に戻すToolStripMenuItem"
        Me.元に戻すToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.元に戻すToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.元に戻すToolStripMenuItem.Text = "元に戻す"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem18.Text = "切り取り(&T)"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem19.Text = "コピー(&C)"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem20.Text = "貼り付け(&P)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem21.Text = "すべて選択(&A)"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(198, 6)
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem72, Me.ToolStripMenuItem73})
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem71.Text = "プレビュー"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(265, 22)
        Me.ToolStripMenuItem72.Text = "内蔵ブラウザーで確認"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(265, 22)
        Me.ToolStripMenuItem73.Text = "Internet Explorerで確認"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem26, Me.ToolStripSeparator3, Me.ToolStripMenuItem30, Me.ToolStripMenuItem36, Me.ToolStripSeparator10, Me.ToolStripMenuItem46, Me.ToolStripSeparator14, Me.ToolStripMenuItem49, Me.ToolStripMenuItem52, Me.ToolStripSeparator16, Me.ToolStripMenuItem59})
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem25.Text = "タグ挿入(&I)"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripSeparator2, Me.ToolStripMenuItem29})
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem26.Text = "基本"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem27.Text = "HTML文章の要素"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem28.Text = "ページ タイトル"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem29.Text = "コメント"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripSeparator4, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35})
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem30.Text = "レイアウト"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem31.Text = "横罫線"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem32.Text = "強制改行"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem33.Text = "段落"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(181, 6)
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem34.Text = "文をそのまま表示"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem35.Text = "ソースコードの表示"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripSeparator5, Me.ToolStripMenuItem45})
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem36.Text = "文字装飾"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem37.Text = "サイズ"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem38.Text = "イタリック体"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem39.Text = "等幅フォント"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem40.Text = "下線"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem41.Text = "取消線"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem42.Text = "強調文字"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem43.Text = "スクロール"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem44.Text = "点滅"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(145, 6)
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem45.Text = "フォント指定"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem47, Me.ToolStripMenuItem48})
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem46.Text = "リンク"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenuItem47.Text = "URL"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenuItem48.Text = "メール"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem50, Me.ToolStripMenuItem51})
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem49.Text = "マルチメディア"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem50.Text = "イメージ"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(136, 22)
        Me.ToolStripMenuItem51.Text = "音楽の再生"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem53, Me.ToolStripSeparator15, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripMenuItem58})
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem52.Text = "オブジェクト"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenuItem53.Text = "フォーム範囲"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(205, 6)
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenuItem54.Text = "テキストボックス"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenuItem55.Text = "パスワード入力ボックス"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenuItem56.Text = "ラジオボタン"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenuItem57.Text = "チェックボックス"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenuItem58.Text = "ボタン"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(157, 6)
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem60, Me.ToolStripSeparator17, Me.ToolStripMenuItem61, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripMenuItem64, Me.ToolStripMenuItem65, Me.ToolStripSeparator18, Me.ToolStripMenuItem66})
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem59.Text = "Java Script"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem60.Text = "スクリプト範囲"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(229, 6)
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem61.Text = "文字の表示"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem62.Text = "メッセージダイアログの表示"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem63.Text = "入力ボックスの表示"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem64.Text = "変数の宣言"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem65.Text = "条件式"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(229, 6)
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(232, 22)
        Me.ToolStripMenuItem66.Text = "コメント"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(198, 6)
        '
        '検索ToolStripMenuItem1
        '
        Me.検索ToolStripMenuItem1.Name = "検索ToolStripMenuItem1"
        Me.検索ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.検索ToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.検索ToolStripMenuItem1.Text = "検索"
        '
        '置き換えToolStripMenuItem
        '
        Me.置き換えToolStripMenuItem.Name = "置き換えToolStripMenuItem"
        Me.置き換えToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.置き換えToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.置き換えToolStripMenuItem.Text = "置換"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ToolStrip2)
        Me.TabPage2.Controls.Add(Me.Preview)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(742, 225)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "プレビュー"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ToolStrip2
        '
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.goback, Me.gostep, Me.temp_url, Me.ToolStripButton1})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(736, 25)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'goback
        '
        Me.goback.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.goback.Image = CType(resources.GetObject("goback.Image"), System.Drawing.Image)
        Me.goback.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.goback.Name = "goback"
        Me.goback.Size = New System.Drawing.Size(48, 22)
        Me.goback.Text = "＜戻る"
        '
        'gostep
        '
        Me.gostep.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.gostep.Image = CType(resources.GetObject("gostep.Image"), System.Drawing.Image)
        Me.gostep.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.gostep.Name = "gostep"
        Me.gostep.Size = New System.Drawing.Size(48, 22)
        Me.gostep.Text = "進む＞"
        '
        'temp_url
        '
        Me.temp_url.Name = "temp_url"
        Me.temp_url.ReadOnly = True
        Me.temp_url.Size = New System.Drawing.Size(450, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton1.Text = "更新"
        '
        'Preview
        '
        Me.Preview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Preview.ContextMenuStrip = Me.webBrowser_right_click
        Me.Preview.IsWebBrowserContextMenuEnabled = False
        Me.Preview.Location = New System.Drawing.Point(3, 31)
        Me.Preview.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Preview.Name = "Preview"
        Me.Preview.Size = New System.Drawing.Size(736, 195)
        Me.Preview.TabIndex = 0
        '
        'webBrowser_right_click
        '
        Me.webBrowser_right_click.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.前のページに戻るToolStripMenuItem, Me.次のページに進むToolStripMenuItem, Me.ToolStripMenuItem68, Me.ページを更新ToolStripMenuItem, Me.ToolStripMenuItem69, Me.ページのプロパティToolStripMenuItem, Me.ToolStripMenuItem70, Me.プレビューを終了するToolStripMenuItem})
        Me.webBrowser_right_click.Name = "webBrowser_right_click"
        Me.webBrowser_right_click.Size = New System.Drawing.Size(219, 132)
        '
        '前のページに戻るToolStripMenuItem
        '
        Me.前のページに戻るToolStripMenuItem.Name = "前のページに戻るToolStripMenuItem"
        Me.前のページに戻るToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.前のページに戻るToolStripMenuItem.Text = "前のページに戻る"
        '
        '次のページに進むToolStripMenuItem
        '
        Me.次のページに進むToolStripMenuItem.Name = "次のページに進むToolStripMenuItem"
        Me.次のページに進むToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.次のページに進むToolStripMenuItem.Text = "次のページに進む"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(215, 6)
        '
        'ページを更新ToolStripMenuItem
        '
        Me.ページを更新ToolStripMenuItem.Name = "ページを更新ToolStripMenuItem"
        Me.ページを更新ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ページを更新ToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ページを更新ToolStripMenuItem.Text = "内容を更新"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(215, 6)
        '
        'ページのプロパティToolStripMenuItem
        '
        Me.ページのプロパティToolStripMenuItem.Name = "ページのプロパティToolStripMenuItem"
        Me.ページのプロパティToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ページのプロパティToolStripMenuItem.Text = "ページのプロパティ"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(215, 6)
        '
        'プレビューを終了するToolStripMenuItem
        '
        Me.プレビューを終了するToolStripMenuItem.Name = "プレビューを終了するToolStripMenuItem"
        Me.プレビューを終了するToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.プレビューを終了するToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.プレビューを終了するToolStripMenuItem.Text = "プレビューを終了する"
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ContextMenuStrip = Me.right_click
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "使用フォント", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = My.MySettings.Default.使用フォント
        Me.TextBox1.HideSelection = False
        Me.TextBox1.Location = New System.Drawing.Point(-2, -2)
        Me.TextBox1.MaxLength = 2147483647
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(736, 219)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.WordWrap = False
        '
        '外部アプリケーションとして起動するToolStripMenuItem
        '
        Me.外部アプリケーションとして起動するToolStripMenuItem.CheckOnClick = True
        Me.外部アプリケーションとして起動するToolStripMenuItem.CheckState = My.MySettings.Default.外部アプリケーションとして起動する
        Me.外部アプリケーションとして起動するToolStripMenuItem.Name = "外部アプリケーションとして起動するToolStripMenuItem"
        Me.外部アプリケーションとして起動するToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.外部アプリケーションとして起動するToolStripMenuItem.Text = "外部ツールとして起動する"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(152, 6)
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(152, 6)
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 332)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "main"
        Me.Text = "HTMLTAG EDITOR"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.right_click.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.webBrowser_right_click.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
