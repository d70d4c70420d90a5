<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 範囲選択パネル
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(範囲選択パネル))
        Me.CMS範囲選択後 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.T範囲拡大 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.選択範囲をクリップボードにコピーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.選択範囲をファイル保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.選択範囲をPDF保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.選択範囲を印刷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存して落書きToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Bサイズ終了 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ変更 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.閉じてやりなおしToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PN1 = New System.Windows.Forms.Panel()
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.L説明 = New System.Windows.Forms.Label()
        Me.P決定 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Ch今回閉じない = New System.Windows.Forms.CheckBox()
        Me.Lタイトル右下 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Bボタンモノクロ = New System.Windows.Forms.RadioButton()
        Me.Bボタンカラー = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CH明るめ印刷する = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CB余白 = New System.Windows.Forms.ComboBox()
        Me.R用紙A3タテ = New System.Windows.Forms.RadioButton()
        Me.R用紙A4タテ = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.R種類2 = New System.Windows.Forms.RadioButton()
        Me.R種類1 = New System.Windows.Forms.RadioButton()
        Me.R種類0 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.B保存先2ドキュ = New System.Windows.Forms.RadioButton()
        Me.B保存先1デスク = New System.Windows.Forms.RadioButton()
        Me.B保存先0ダウン = New System.Windows.Forms.RadioButton()
        Me.B保存先を開く = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.B落書き = New System.Windows.Forms.Button()
        Me.B表示範囲PDF保存 = New System.Windows.Forms.Button()
        Me.B表示範囲画像保存 = New System.Windows.Forms.Button()
        Me.B表示範囲コピー = New System.Windows.Forms.Button()
        Me.B表示範囲印刷 = New System.Windows.Forms.Button()
        Me.L右ボーダー左 = New System.Windows.Forms.Label()
        Me.L右ボーダー下 = New System.Windows.Forms.Label()
        Me.L右ボーダー右 = New System.Windows.Forms.Label()
        Me.L右タイトル = New System.Windows.Forms.Label()
        Me.P表示パネル = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PN解像度 = New System.Windows.Forms.Panel()
        Me.B200 = New System.Windows.Forms.Button()
        Me.B150 = New System.Windows.Forms.Button()
        Me.B125 = New System.Windows.Forms.Button()
        Me.B100 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.B画面3 = New System.Windows.Forms.Button()
        Me.B画面2 = New System.Windows.Forms.Button()
        Me.B画面1 = New System.Windows.Forms.Button()
        Me.L左ボーダー右 = New System.Windows.Forms.Label()
        Me.L左ボーダー下 = New System.Windows.Forms.Label()
        Me.L左ボーダー左 = New System.Windows.Forms.Label()
        Me.L左タイトル = New System.Windows.Forms.Label()
        Me.Lボーダー上 = New System.Windows.Forms.Label()
        Me.Lボーダー左 = New System.Windows.Forms.Label()
        Me.Lボーダー右 = New System.Windows.Forms.Label()
        Me.Lボーダー下 = New System.Windows.Forms.Label()
        Me.P大外 = New System.Windows.Forms.Panel()
        Me.CMS右クリック = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.サイズドロップ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ他 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Bサイズ16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ128 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bサイズ256 = New System.Windows.Forms.ToolStripMenuItem()
        Me.B前回サイズ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ネガポジ反転ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.モノクロ変換ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ウインドウを閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CMS範囲選択後.SuspendLayout()
        Me.PN1.SuspendLayout()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P決定.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.P表示パネル.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PN解像度.SuspendLayout()
        Me.P大外.SuspendLayout()
        Me.CMS右クリック.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMS範囲選択後
        '
        Me.CMS範囲選択後.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CMS範囲選択後.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.T範囲拡大, Me.ToolStripSeparator8, Me.選択範囲をクリップボードにコピーToolStripMenuItem, Me.選択範囲をファイル保存ToolStripMenuItem, Me.選択範囲をPDF保存ToolStripMenuItem, Me.選択範囲を印刷ToolStripMenuItem, Me.ToolStripSeparator9, Me.保存して落書きToolStripMenuItem, Me.ToolStripSeparator1, Me.Bサイズ終了, Me.Bサイズ変更, Me.ToolStripSeparator7, Me.閉じてやりなおしToolStripMenuItem})
        Me.CMS範囲選択後.Name = "CMS"
        Me.CMS範囲選択後.Size = New System.Drawing.Size(330, 388)
        '
        'T範囲拡大
        '
        Me.T範囲拡大.Image = My.Resources.Resources.選択トリム
        Me.T範囲拡大.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.T範囲拡大.Name = "T範囲拡大"
        Me.T範囲拡大.Size = New System.Drawing.Size(329, 40)
        Me.T範囲拡大.Text = "選択範囲　拡大表示 　(Ctrl + D)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(326, 6)
        '
        '選択範囲をクリップボードにコピーToolStripMenuItem
        '
        Me.選択範囲をクリップボードにコピーToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.選択範囲をクリップボードにコピーToolStripMenuItem.Name = "選択範囲をクリップボードにコピーToolStripMenuItem"
        Me.選択範囲をクリップボードにコピーToolStripMenuItem.Size = New System.Drawing.Size(329, 40)
        Me.選択範囲をクリップボードにコピーToolStripMenuItem.Text = "選択範囲　クリップボードにコピー　(Ctrl + C)"
        '
        '選択範囲をファイル保存ToolStripMenuItem
        '
        Me.選択範囲をファイル保存ToolStripMenuItem.Image = My.Resources.Resources.範囲保存
        Me.選択範囲をファイル保存ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.選択範囲をファイル保存ToolStripMenuItem.Name = "選択範囲をファイル保存ToolStripMenuItem"
        Me.選択範囲をファイル保存ToolStripMenuItem.Size = New System.Drawing.Size(329, 40)
        Me.選択範囲をファイル保存ToolStripMenuItem.Text = "選択範囲　画像ファイル保存　(Ctrl + S)"
        '
        '選択範囲をPDF保存ToolStripMenuItem
        '
        Me.選択範囲をPDF保存ToolStripMenuItem.Image = My.Resources.Resources.範囲PDF
        Me.選択範囲をPDF保存ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.選択範囲をPDF保存ToolStripMenuItem.Name = "選択範囲をPDF保存ToolStripMenuItem"
        Me.選択範囲をPDF保存ToolStripMenuItem.Size = New System.Drawing.Size(329, 40)
        Me.選択範囲をPDF保存ToolStripMenuItem.Text = "選択範囲　PDFファイル保存 　(Ctrl + F)"
        '
        '選択範囲を印刷ToolStripMenuItem
        '
        Me.選択範囲を印刷ToolStripMenuItem.Image = My.Resources.Resources.選択印刷
        Me.選択範囲を印刷ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.選択範囲を印刷ToolStripMenuItem.Name = "選択範囲を印刷ToolStripMenuItem"
        Me.選択範囲を印刷ToolStripMenuItem.Size = New System.Drawing.Size(329, 40)
        Me.選択範囲を印刷ToolStripMenuItem.Text = "選択範囲　印刷 　(Ctrl + P)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(326, 6)
        '
        '保存して落書きToolStripMenuItem
        '
        Me.保存して落書きToolStripMenuItem.Image = My.Resources.Resources.落書き
        Me.保存して落書きToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.保存して落書きToolStripMenuItem.Name = "保存して落書きToolStripMenuItem"
        Me.保存して落書きToolStripMenuItem.Size = New System.Drawing.Size(329, 40)
        Me.保存して落書きToolStripMenuItem.Text = "選択範囲　に落書き"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(326, 6)
        '
        'Bサイズ終了
        '
        Me.Bサイズ終了.Image = My.Resources.Resources.トリミング
        Me.Bサイズ終了.Name = "Bサイズ終了"
        Me.Bサイズ終了.Size = New System.Drawing.Size(329, 40)
        Me.Bサイズ終了.Text = "サイズ指定モード　キャンセル"
        '
        'Bサイズ変更
        '
        Me.Bサイズ変更.Name = "Bサイズ変更"
        Me.Bサイズ変更.Size = New System.Drawing.Size(329, 40)
        Me.Bサイズ変更.Text = "指定サイズ　を変更する"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(326, 6)
        '
        '閉じてやりなおしToolStripMenuItem
        '
        Me.閉じてやりなおしToolStripMenuItem.Image = My.Resources.Resources.閉じる
        Me.閉じてやりなおしToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.閉じてやりなおしToolStripMenuItem.Name = "閉じてやりなおしToolStripMenuItem"
        Me.閉じてやりなおしToolStripMenuItem.Size = New System.Drawing.Size(329, 40)
        Me.閉じてやりなおしToolStripMenuItem.Text = "閉じてやりなおし　　Esc"
        '
        'PN1
        '
        Me.PN1.BackColor = System.Drawing.Color.Black
        Me.PN1.Controls.Add(Me.PIC1)
        Me.PN1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PN1.Location = New System.Drawing.Point(10, 10)
        Me.PN1.Margin = New System.Windows.Forms.Padding(0)
        Me.PN1.Name = "PN1"
        Me.PN1.Size = New System.Drawing.Size(638, 681)
        Me.PN1.TabIndex = 3
        '
        'PIC1
        '
        Me.PIC1.BackColor = System.Drawing.Color.Gray
        Me.PIC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PIC1.Location = New System.Drawing.Point(85, 51)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(125, 104)
        Me.PIC1.TabIndex = 0
        Me.PIC1.TabStop = False
        '
        'L説明
        '
        Me.L説明.BackColor = System.Drawing.Color.White
        Me.L説明.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L説明.Dock = System.Windows.Forms.DockStyle.Top
        Me.L説明.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L説明.ForeColor = System.Drawing.Color.Magenta
        Me.L説明.Location = New System.Drawing.Point(0, 0)
        Me.L説明.Name = "L説明"
        Me.L説明.Size = New System.Drawing.Size(929, 52)
        Me.L説明.TabIndex = 2
        Me.L説明.Text = "左のボタンで画面を切り替えて、マウスで範囲を選択してください"
        Me.L説明.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P決定
        '
        Me.P決定.BackColor = System.Drawing.Color.White
        Me.P決定.Controls.Add(Me.GroupBox6)
        Me.P決定.Controls.Add(Me.Lタイトル右下)
        Me.P決定.Controls.Add(Me.GroupBox2)
        Me.P決定.Controls.Add(Me.GroupBox5)
        Me.P決定.Controls.Add(Me.GroupBox4)
        Me.P決定.Controls.Add(Me.GroupBox1)
        Me.P決定.Controls.Add(Me.GroupBox3)
        Me.P決定.Controls.Add(Me.Panel4)
        Me.P決定.Dock = System.Windows.Forms.DockStyle.Right
        Me.P決定.Location = New System.Drawing.Point(792, 52)
        Me.P決定.Name = "P決定"
        Me.P決定.Size = New System.Drawing.Size(137, 701)
        Me.P決定.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Ch今回閉じない)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(0, 358)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(137, 38)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "保存後の動作"
        '
        'Ch今回閉じない
        '
        Me.Ch今回閉じない.AutoSize = True
        Me.Ch今回閉じない.Location = New System.Drawing.Point(13, 17)
        Me.Ch今回閉じない.Name = "Ch今回閉じない"
        Me.Ch今回閉じない.Size = New System.Drawing.Size(103, 15)
        Me.Ch今回閉じない.TabIndex = 1
        Me.Ch今回閉じない.Text = "処理後に閉じない"
        Me.Ch今回閉じない.UseVisualStyleBackColor = True
        '
        'Lタイトル右下
        '
        Me.Lタイトル右下.BackColor = System.Drawing.Color.DimGray
        Me.Lタイトル右下.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lタイトル右下.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lタイトル右下.ForeColor = System.Drawing.Color.White
        Me.Lタイトル右下.Location = New System.Drawing.Point(0, 416)
        Me.Lタイトル右下.Name = "Lタイトル右下"
        Me.Lタイトル右下.Size = New System.Drawing.Size(137, 26)
        Me.Lタイトル右下.TabIndex = 7
        Me.Lタイトル右下.Text = "出力設定"
        Me.Lタイトル右下.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Bボタンモノクロ)
        Me.GroupBox2.Controls.Add(Me.Bボタンカラー)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 442)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 42)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "カラー"
        '
        'Bボタンモノクロ
        '
        Me.Bボタンモノクロ.AutoCheck = False
        Me.Bボタンモノクロ.AutoSize = True
        Me.Bボタンモノクロ.Location = New System.Drawing.Point(67, 16)
        Me.Bボタンモノクロ.Name = "Bボタンモノクロ"
        Me.Bボタンモノクロ.Size = New System.Drawing.Size(54, 15)
        Me.Bボタンモノクロ.TabIndex = 1
        Me.Bボタンモノクロ.TabStop = True
        Me.Bボタンモノクロ.Text = "モノクロ"
        Me.Bボタンモノクロ.UseVisualStyleBackColor = True
        '
        'Bボタンカラー
        '
        Me.Bボタンカラー.AutoCheck = False
        Me.Bボタンカラー.AutoSize = True
        Me.Bボタンカラー.Location = New System.Drawing.Point(13, 16)
        Me.Bボタンカラー.Name = "Bボタンカラー"
        Me.Bボタンカラー.Size = New System.Drawing.Size(48, 15)
        Me.Bボタンカラー.TabIndex = 0
        Me.Bボタンカラー.TabStop = True
        Me.Bボタンカラー.Text = "カラー"
        Me.Bボタンカラー.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CH明るめ印刷する)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 484)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(137, 35)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "明るめ印刷"
        '
        'CH明るめ印刷する
        '
        Me.CH明るめ印刷する.AutoCheck = False
        Me.CH明るめ印刷する.AutoSize = True
        Me.CH明るめ印刷する.Location = New System.Drawing.Point(13, 17)
        Me.CH明るめ印刷する.Name = "CH明るめ印刷する"
        Me.CH明るめ印刷する.Size = New System.Drawing.Size(91, 15)
        Me.CH明るめ印刷する.TabIndex = 1
        Me.CH明るめ印刷する.Text = "明るめ印刷する"
        Me.CH明るめ印刷する.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.CB余白)
        Me.GroupBox4.Controls.Add(Me.R用紙A3タテ)
        Me.GroupBox4.Controls.Add(Me.R用紙A4タテ)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 519)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(137, 57)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "用紙設定"
        '
        'CB余白
        '
        Me.CB余白.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB余白.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CB余白.FormattingEnabled = True
        Me.CB余白.Items.AddRange(New Object() {"余白なし", "余白5", "余白10", "余白15", "余白20", "余白25", "余白30", "余白40", "余白50"})
        Me.CB余白.Location = New System.Drawing.Point(61, 17)
        Me.CB余白.Name = "CB余白"
        Me.CB余白.Size = New System.Drawing.Size(66, 19)
        Me.CB余白.TabIndex = 4
        Me.CB余白.Text = "余白15"
        '
        'R用紙A3タテ
        '
        Me.R用紙A3タテ.AutoCheck = False
        Me.R用紙A3タテ.AutoSize = True
        Me.R用紙A3タテ.Location = New System.Drawing.Point(13, 33)
        Me.R用紙A3タテ.Name = "R用紙A3タテ"
        Me.R用紙A3タテ.Size = New System.Drawing.Size(36, 15)
        Me.R用紙A3タテ.TabIndex = 2
        Me.R用紙A3タテ.TabStop = True
        Me.R用紙A3タテ.Text = "A3"
        Me.R用紙A3タテ.UseVisualStyleBackColor = True
        '
        'R用紙A4タテ
        '
        Me.R用紙A4タテ.AutoCheck = False
        Me.R用紙A4タテ.AutoSize = True
        Me.R用紙A4タテ.Location = New System.Drawing.Point(13, 16)
        Me.R用紙A4タテ.Name = "R用紙A4タテ"
        Me.R用紙A4タテ.Size = New System.Drawing.Size(36, 15)
        Me.R用紙A4タテ.TabIndex = 0
        Me.R用紙A4タテ.TabStop = True
        Me.R用紙A4タテ.Text = "A4"
        Me.R用紙A4タテ.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.R種類2)
        Me.GroupBox1.Controls.Add(Me.R種類1)
        Me.GroupBox1.Controls.Add(Me.R種類0)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 576)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(137, 53)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "画像形式"
        '
        'R種類2
        '
        Me.R種類2.AutoCheck = False
        Me.R種類2.AutoSize = True
        Me.R種類2.Location = New System.Drawing.Point(76, 17)
        Me.R種類2.Name = "R種類2"
        Me.R種類2.Size = New System.Drawing.Size(39, 15)
        Me.R種類2.TabIndex = 4
        Me.R種類2.TabStop = True
        Me.R種類2.Text = "GIF"
        Me.R種類2.UseVisualStyleBackColor = True
        '
        'R種類1
        '
        Me.R種類1.AutoCheck = False
        Me.R種類1.AutoSize = True
        Me.R種類1.Location = New System.Drawing.Point(76, 33)
        Me.R種類1.Name = "R種類1"
        Me.R種類1.Size = New System.Drawing.Size(45, 15)
        Me.R種類1.TabIndex = 3
        Me.R種類1.TabStop = True
        Me.R種類1.Text = "BMP"
        Me.R種類1.UseVisualStyleBackColor = True
        '
        'R種類0
        '
        Me.R種類0.AutoCheck = False
        Me.R種類0.AutoSize = True
        Me.R種類0.Location = New System.Drawing.Point(14, 17)
        Me.R種類0.Name = "R種類0"
        Me.R種類0.Size = New System.Drawing.Size(43, 15)
        Me.R種類0.TabIndex = 2
        Me.R種類0.TabStop = True
        Me.R種類0.Text = "JPG"
        Me.R種類0.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.B保存先2ドキュ)
        Me.GroupBox3.Controls.Add(Me.B保存先1デスク)
        Me.GroupBox3.Controls.Add(Me.B保存先0ダウン)
        Me.GroupBox3.Controls.Add(Me.B保存先を開く)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 629)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(137, 72)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "画像の保存先"
        '
        'B保存先2ドキュ
        '
        Me.B保存先2ドキュ.AutoCheck = False
        Me.B保存先2ドキュ.AutoSize = True
        Me.B保存先2ドキュ.Location = New System.Drawing.Point(13, 48)
        Me.B保存先2ドキュ.Name = "B保存先2ドキュ"
        Me.B保存先2ドキュ.Size = New System.Drawing.Size(71, 15)
        Me.B保存先2ドキュ.TabIndex = 2
        Me.B保存先2ドキュ.TabStop = True
        Me.B保存先2ドキュ.Text = "ドキュメント"
        Me.B保存先2ドキュ.UseVisualStyleBackColor = True
        '
        'B保存先1デスク
        '
        Me.B保存先1デスク.AutoCheck = False
        Me.B保存先1デスク.AutoSize = True
        Me.B保存先1デスク.Location = New System.Drawing.Point(13, 32)
        Me.B保存先1デスク.Name = "B保存先1デスク"
        Me.B保存先1デスク.Size = New System.Drawing.Size(70, 15)
        Me.B保存先1デスク.TabIndex = 1
        Me.B保存先1デスク.TabStop = True
        Me.B保存先1デスク.Text = "デスクトップ"
        Me.B保存先1デスク.UseVisualStyleBackColor = True
        '
        'B保存先0ダウン
        '
        Me.B保存先0ダウン.AutoCheck = False
        Me.B保存先0ダウン.AutoSize = True
        Me.B保存先0ダウン.Location = New System.Drawing.Point(13, 16)
        Me.B保存先0ダウン.Name = "B保存先0ダウン"
        Me.B保存先0ダウン.Size = New System.Drawing.Size(72, 15)
        Me.B保存先0ダウン.TabIndex = 0
        Me.B保存先0ダウン.TabStop = True
        Me.B保存先0ダウン.Text = "ダウンロード"
        Me.B保存先0ダウン.UseVisualStyleBackColor = True
        '
        'B保存先を開く
        '
        Me.B保存先を開く.Image = My.Resources.Resources._2012フォルダ中
        Me.B保存先を開く.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B保存先を開く.Location = New System.Drawing.Point(95, 17)
        Me.B保存先を開く.Name = "B保存先を開く"
        Me.B保存先を開く.Size = New System.Drawing.Size(30, 40)
        Me.B保存先を開く.TabIndex = 3
        Me.B保存先を開く.Text = "開く"
        Me.B保存先を開く.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B保存先を開く.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B保存先を開く.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.B落書き)
        Me.Panel4.Controls.Add(Me.B表示範囲PDF保存)
        Me.Panel4.Controls.Add(Me.B表示範囲画像保存)
        Me.Panel4.Controls.Add(Me.B表示範囲コピー)
        Me.Panel4.Controls.Add(Me.B表示範囲印刷)
        Me.Panel4.Controls.Add(Me.L右ボーダー左)
        Me.Panel4.Controls.Add(Me.L右ボーダー下)
        Me.Panel4.Controls.Add(Me.L右ボーダー右)
        Me.Panel4.Controls.Add(Me.L右タイトル)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(137, 358)
        Me.Panel4.TabIndex = 9
        '
        'B落書き
        '
        Me.B落書き.BackColor = System.Drawing.Color.White
        Me.B落書き.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B落書き.Dock = System.Windows.Forms.DockStyle.Top
        Me.B落書き.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B落書き.Image = My.Resources.Resources.落書き大
        Me.B落書き.Location = New System.Drawing.Point(10, 262)
        Me.B落書き.Name = "B落書き"
        Me.B落書き.Size = New System.Drawing.Size(117, 83)
        Me.B落書き.TabIndex = 12
        Me.B落書き.Text = "保存して落書き"
        Me.B落書き.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B落書き.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B落書き.UseVisualStyleBackColor = False
        '
        'B表示範囲PDF保存
        '
        Me.B表示範囲PDF保存.BackColor = System.Drawing.Color.White
        Me.B表示範囲PDF保存.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B表示範囲PDF保存.Dock = System.Windows.Forms.DockStyle.Top
        Me.B表示範囲PDF保存.Image = My.Resources.Resources._006出力PDF
        Me.B表示範囲PDF保存.Location = New System.Drawing.Point(10, 224)
        Me.B表示範囲PDF保存.Name = "B表示範囲PDF保存"
        Me.B表示範囲PDF保存.Size = New System.Drawing.Size(117, 38)
        Me.B表示範囲PDF保存.TabIndex = 13
        Me.B表示範囲PDF保存.Text = "PDF保存"
        Me.B表示範囲PDF保存.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.B表示範囲PDF保存.UseVisualStyleBackColor = False
        '
        'B表示範囲画像保存
        '
        Me.B表示範囲画像保存.BackColor = System.Drawing.Color.White
        Me.B表示範囲画像保存.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B表示範囲画像保存.Dock = System.Windows.Forms.DockStyle.Top
        Me.B表示範囲画像保存.Image = My.Resources.Resources._007保存小
        Me.B表示範囲画像保存.Location = New System.Drawing.Point(10, 186)
        Me.B表示範囲画像保存.Name = "B表示範囲画像保存"
        Me.B表示範囲画像保存.Size = New System.Drawing.Size(117, 38)
        Me.B表示範囲画像保存.TabIndex = 2
        Me.B表示範囲画像保存.Text = "画像保存"
        Me.B表示範囲画像保存.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.B表示範囲画像保存.UseVisualStyleBackColor = False
        '
        'B表示範囲コピー
        '
        Me.B表示範囲コピー.BackColor = System.Drawing.Color.White
        Me.B表示範囲コピー.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B表示範囲コピー.Dock = System.Windows.Forms.DockStyle.Top
        Me.B表示範囲コピー.Location = New System.Drawing.Point(10, 148)
        Me.B表示範囲コピー.Name = "B表示範囲コピー"
        Me.B表示範囲コピー.Size = New System.Drawing.Size(117, 38)
        Me.B表示範囲コピー.TabIndex = 1
        Me.B表示範囲コピー.Text = "クリップボード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "にコピー"
        Me.B表示範囲コピー.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.B表示範囲コピー.UseVisualStyleBackColor = False
        '
        'B表示範囲印刷
        '
        Me.B表示範囲印刷.BackColor = System.Drawing.Color.White
        Me.B表示範囲印刷.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B表示範囲印刷.Dock = System.Windows.Forms.DockStyle.Top
        Me.B表示範囲印刷.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B表示範囲印刷.Image = My.Resources.Resources._001印刷大
        Me.B表示範囲印刷.Location = New System.Drawing.Point(10, 38)
        Me.B表示範囲印刷.Name = "B表示範囲印刷"
        Me.B表示範囲印刷.Size = New System.Drawing.Size(117, 110)
        Me.B表示範囲印刷.TabIndex = 3
        Me.B表示範囲印刷.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示範囲を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷"
        Me.B表示範囲印刷.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B表示範囲印刷.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B表示範囲印刷.UseVisualStyleBackColor = False
        '
        'L右ボーダー左
        '
        Me.L右ボーダー左.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L右ボーダー左.Dock = System.Windows.Forms.DockStyle.Left
        Me.L右ボーダー左.Location = New System.Drawing.Point(0, 38)
        Me.L右ボーダー左.Name = "L右ボーダー左"
        Me.L右ボーダー左.Size = New System.Drawing.Size(10, 310)
        Me.L右ボーダー左.TabIndex = 11
        '
        'L右ボーダー下
        '
        Me.L右ボーダー下.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L右ボーダー下.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.L右ボーダー下.Location = New System.Drawing.Point(0, 348)
        Me.L右ボーダー下.Name = "L右ボーダー下"
        Me.L右ボーダー下.Size = New System.Drawing.Size(127, 10)
        Me.L右ボーダー下.TabIndex = 10
        '
        'L右ボーダー右
        '
        Me.L右ボーダー右.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L右ボーダー右.Dock = System.Windows.Forms.DockStyle.Right
        Me.L右ボーダー右.Location = New System.Drawing.Point(127, 38)
        Me.L右ボーダー右.Name = "L右ボーダー右"
        Me.L右ボーダー右.Size = New System.Drawing.Size(10, 320)
        Me.L右ボーダー右.TabIndex = 9
        '
        'L右タイトル
        '
        Me.L右タイトル.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.L右タイトル.Dock = System.Windows.Forms.DockStyle.Top
        Me.L右タイトル.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L右タイトル.ForeColor = System.Drawing.Color.White
        Me.L右タイトル.Location = New System.Drawing.Point(0, 0)
        Me.L右タイトル.Name = "L右タイトル"
        Me.L右タイトル.Size = New System.Drawing.Size(137, 38)
        Me.L右タイトル.TabIndex = 8
        Me.L右タイトル.Text = "出力実行"
        Me.L右タイトル.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P表示パネル
        '
        Me.P表示パネル.BackColor = System.Drawing.Color.White
        Me.P表示パネル.Controls.Add(Me.Panel3)
        Me.P表示パネル.Dock = System.Windows.Forms.DockStyle.Left
        Me.P表示パネル.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.P表示パネル.Location = New System.Drawing.Point(0, 52)
        Me.P表示パネル.Name = "P表示パネル"
        Me.P表示パネル.Size = New System.Drawing.Size(134, 701)
        Me.P表示パネル.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PN解像度)
        Me.Panel3.Controls.Add(Me.B画面3)
        Me.Panel3.Controls.Add(Me.B画面2)
        Me.Panel3.Controls.Add(Me.B画面1)
        Me.Panel3.Controls.Add(Me.L左ボーダー右)
        Me.Panel3.Controls.Add(Me.L左ボーダー下)
        Me.Panel3.Controls.Add(Me.L左ボーダー左)
        Me.Panel3.Controls.Add(Me.L左タイトル)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(134, 482)
        Me.Panel3.TabIndex = 0
        '
        'PN解像度
        '
        Me.PN解像度.Controls.Add(Me.B200)
        Me.PN解像度.Controls.Add(Me.B150)
        Me.PN解像度.Controls.Add(Me.B125)
        Me.PN解像度.Controls.Add(Me.B100)
        Me.PN解像度.Controls.Add(Me.Label5)
        Me.PN解像度.Dock = System.Windows.Forms.DockStyle.Top
        Me.PN解像度.Location = New System.Drawing.Point(10, 398)
        Me.PN解像度.Name = "PN解像度"
        Me.PN解像度.Size = New System.Drawing.Size(114, 54)
        Me.PN解像度.TabIndex = 3
        '
        'B200
        '
        Me.B200.BackColor = System.Drawing.Color.White
        Me.B200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.B200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B200.Location = New System.Drawing.Point(69, 35)
        Me.B200.Name = "B200"
        Me.B200.Size = New System.Drawing.Size(45, 19)
        Me.B200.TabIndex = 6
        Me.B200.Text = "200%"
        Me.B200.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B200.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B200.UseVisualStyleBackColor = False
        '
        'B150
        '
        Me.B150.BackColor = System.Drawing.Color.White
        Me.B150.Dock = System.Windows.Forms.DockStyle.Top
        Me.B150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B150.Location = New System.Drawing.Point(69, 14)
        Me.B150.Name = "B150"
        Me.B150.Size = New System.Drawing.Size(45, 21)
        Me.B150.TabIndex = 5
        Me.B150.Text = "150%"
        Me.B150.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B150.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B150.UseVisualStyleBackColor = False
        '
        'B125
        '
        Me.B125.BackColor = System.Drawing.Color.Silver
        Me.B125.Dock = System.Windows.Forms.DockStyle.Left
        Me.B125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B125.Location = New System.Drawing.Point(36, 14)
        Me.B125.Name = "B125"
        Me.B125.Size = New System.Drawing.Size(33, 40)
        Me.B125.TabIndex = 4
        Me.B125.Text = "125" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%"
        Me.B125.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B125.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B125.UseVisualStyleBackColor = False
        '
        'B100
        '
        Me.B100.BackColor = System.Drawing.Color.White
        Me.B100.Dock = System.Windows.Forms.DockStyle.Left
        Me.B100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B100.Location = New System.Drawing.Point(0, 14)
        Me.B100.Name = "B100"
        Me.B100.Size = New System.Drawing.Size(36, 40)
        Me.B100.TabIndex = 3
        Me.B100.Text = "100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%"
        Me.B100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B100.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B100.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 14)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "ﾓﾆﾀの表示倍率"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B画面3
        '
        Me.B画面3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.B画面3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B画面3.Dock = System.Windows.Forms.DockStyle.Top
        Me.B画面3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B画面3.Image = My.Resources.Resources.モニタ切替
        Me.B画面3.Location = New System.Drawing.Point(10, 278)
        Me.B画面3.Name = "B画面3"
        Me.B画面3.Size = New System.Drawing.Size(114, 120)
        Me.B画面3.TabIndex = 2
        Me.B画面3.Text = "モニターを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "切り替えて表示"
        Me.B画面3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B画面3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B画面3.UseVisualStyleBackColor = False
        '
        'B画面2
        '
        Me.B画面2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.B画面2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B画面2.Dock = System.Windows.Forms.DockStyle.Top
        Me.B画面2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B画面2.Image = My.Resources.Resources._2104画面アクティブ
        Me.B画面2.Location = New System.Drawing.Point(10, 158)
        Me.B画面2.Name = "B画面2"
        Me.B画面2.Size = New System.Drawing.Size(114, 120)
        Me.B画面2.TabIndex = 1
        Me.B画面2.Text = "アクティブな画面" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "を表示"
        Me.B画面2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B画面2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B画面2.UseVisualStyleBackColor = False
        '
        'B画面1
        '
        Me.B画面1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.B画面1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B画面1.Dock = System.Windows.Forms.DockStyle.Top
        Me.B画面1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.B画面1.Image = My.Resources.Resources._2104画面全部
        Me.B画面1.Location = New System.Drawing.Point(10, 38)
        Me.B画面1.Name = "B画面1"
        Me.B画面1.Size = New System.Drawing.Size(114, 120)
        Me.B画面1.TabIndex = 0
        Me.B画面1.Text = "全体を表示" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(ﾏﾙﾁﾓﾆﾀｰ対応)"
        Me.B画面1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.B画面1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.B画面1.UseVisualStyleBackColor = False
        '
        'L左ボーダー右
        '
        Me.L左ボーダー右.BackColor = System.Drawing.Color.Magenta
        Me.L左ボーダー右.Dock = System.Windows.Forms.DockStyle.Right
        Me.L左ボーダー右.Location = New System.Drawing.Point(124, 38)
        Me.L左ボーダー右.Name = "L左ボーダー右"
        Me.L左ボーダー右.Size = New System.Drawing.Size(10, 434)
        Me.L左ボーダー右.TabIndex = 8
        '
        'L左ボーダー下
        '
        Me.L左ボーダー下.BackColor = System.Drawing.Color.Magenta
        Me.L左ボーダー下.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.L左ボーダー下.Location = New System.Drawing.Point(10, 472)
        Me.L左ボーダー下.Name = "L左ボーダー下"
        Me.L左ボーダー下.Size = New System.Drawing.Size(124, 10)
        Me.L左ボーダー下.TabIndex = 7
        '
        'L左ボーダー左
        '
        Me.L左ボーダー左.BackColor = System.Drawing.Color.Magenta
        Me.L左ボーダー左.Dock = System.Windows.Forms.DockStyle.Left
        Me.L左ボーダー左.Location = New System.Drawing.Point(0, 38)
        Me.L左ボーダー左.Name = "L左ボーダー左"
        Me.L左ボーダー左.Size = New System.Drawing.Size(10, 444)
        Me.L左ボーダー左.TabIndex = 5
        '
        'L左タイトル
        '
        Me.L左タイトル.BackColor = System.Drawing.Color.Magenta
        Me.L左タイトル.Dock = System.Windows.Forms.DockStyle.Top
        Me.L左タイトル.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L左タイトル.ForeColor = System.Drawing.Color.White
        Me.L左タイトル.Location = New System.Drawing.Point(0, 0)
        Me.L左タイトル.Name = "L左タイトル"
        Me.L左タイトル.Size = New System.Drawing.Size(134, 38)
        Me.L左タイトル.TabIndex = 4
        Me.L左タイトル.Text = "画面切替"
        Me.L左タイトル.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lボーダー上
        '
        Me.Lボーダー上.BackColor = System.Drawing.Color.Black
        Me.Lボーダー上.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lボーダー上.Location = New System.Drawing.Point(0, 0)
        Me.Lボーダー上.Name = "Lボーダー上"
        Me.Lボーダー上.Size = New System.Drawing.Size(648, 10)
        Me.Lボーダー上.TabIndex = 1
        '
        'Lボーダー左
        '
        Me.Lボーダー左.BackColor = System.Drawing.Color.Black
        Me.Lボーダー左.Dock = System.Windows.Forms.DockStyle.Left
        Me.Lボーダー左.Location = New System.Drawing.Point(0, 10)
        Me.Lボーダー左.Name = "Lボーダー左"
        Me.Lボーダー左.Size = New System.Drawing.Size(10, 691)
        Me.Lボーダー左.TabIndex = 2
        '
        'Lボーダー右
        '
        Me.Lボーダー右.BackColor = System.Drawing.Color.Black
        Me.Lボーダー右.Dock = System.Windows.Forms.DockStyle.Right
        Me.Lボーダー右.Location = New System.Drawing.Point(648, 0)
        Me.Lボーダー右.Name = "Lボーダー右"
        Me.Lボーダー右.Size = New System.Drawing.Size(10, 701)
        Me.Lボーダー右.TabIndex = 3
        '
        'Lボーダー下
        '
        Me.Lボーダー下.BackColor = System.Drawing.Color.Black
        Me.Lボーダー下.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Lボーダー下.Location = New System.Drawing.Point(10, 691)
        Me.Lボーダー下.Name = "Lボーダー下"
        Me.Lボーダー下.Size = New System.Drawing.Size(638, 10)
        Me.Lボーダー下.TabIndex = 4
        '
        'P大外
        '
        Me.P大外.Controls.Add(Me.PN1)
        Me.P大外.Controls.Add(Me.Lボーダー下)
        Me.P大外.Controls.Add(Me.Lボーダー左)
        Me.P大外.Controls.Add(Me.Lボーダー上)
        Me.P大外.Controls.Add(Me.Lボーダー右)
        Me.P大外.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P大外.Location = New System.Drawing.Point(134, 52)
        Me.P大外.Margin = New System.Windows.Forms.Padding(0)
        Me.P大外.Name = "P大外"
        Me.P大外.Size = New System.Drawing.Size(658, 701)
        Me.P大外.TabIndex = 5
        '
        'CMS右クリック
        '
        Me.CMS右クリック.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.CMS右クリック.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.サイズドロップ, Me.B前回サイズ, Me.ToolStripSeparator2, Me.ネガポジ反転ToolStripMenuItem, Me.モノクロ変換ToolStripMenuItem, Me.ToolStripSeparator5, Me.ウインドウを閉じるToolStripMenuItem})
        Me.CMS右クリック.Name = "CMS"
        Me.CMS右クリック.Size = New System.Drawing.Size(294, 216)
        '
        'サイズドロップ
        '
        Me.サイズドロップ.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bサイズ他, Me.ToolStripSeparator6, Me.Bサイズ16, Me.Bサイズ24, Me.Bサイズ32, Me.Bサイズ48, Me.Bサイズ64, Me.Bサイズ128, Me.Bサイズ256})
        Me.サイズドロップ.Image = My.Resources.Resources.トリミング
        Me.サイズドロップ.Name = "サイズドロップ"
        Me.サイズドロップ.Size = New System.Drawing.Size(293, 40)
        Me.サイズドロップ.Text = "サイズ指定で選択"
        '
        'Bサイズ他
        '
        Me.Bサイズ他.Name = "Bサイズ他"
        Me.Bサイズ他.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ他.Text = "その他のサイズ"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(140, 6)
        '
        'Bサイズ16
        '
        Me.Bサイズ16.Name = "Bサイズ16"
        Me.Bサイズ16.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ16.Text = "16×16"
        '
        'Bサイズ24
        '
        Me.Bサイズ24.Name = "Bサイズ24"
        Me.Bサイズ24.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ24.Text = "24×24"
        '
        'Bサイズ32
        '
        Me.Bサイズ32.Name = "Bサイズ32"
        Me.Bサイズ32.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ32.Text = "32×32"
        '
        'Bサイズ48
        '
        Me.Bサイズ48.Name = "Bサイズ48"
        Me.Bサイズ48.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ48.Text = "48×48"
        '
        'Bサイズ64
        '
        Me.Bサイズ64.Name = "Bサイズ64"
        Me.Bサイズ64.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ64.Text = "64×64"
        '
        'Bサイズ128
        '
        Me.Bサイズ128.Name = "Bサイズ128"
        Me.Bサイズ128.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ128.Text = "128×128"
        '
        'Bサイズ256
        '
        Me.Bサイズ256.Name = "Bサイズ256"
        Me.Bサイズ256.Size = New System.Drawing.Size(143, 22)
        Me.Bサイズ256.Text = "256×256"
        '
        'B前回サイズ
        '
        Me.B前回サイズ.Name = "B前回サイズ"
        Me.B前回サイズ.Size = New System.Drawing.Size(293, 40)
        Me.B前回サイズ.Text = "前回サイズ（100×100）"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(290, 6)
        '
        'ネガポジ反転ToolStripMenuItem
        '
        Me.ネガポジ反転ToolStripMenuItem.Image = My.Resources.Resources.ネガポジ反転
        Me.ネガポジ反転ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ネガポジ反転ToolStripMenuItem.Name = "ネガポジ反転ToolStripMenuItem"
        Me.ネガポジ反転ToolStripMenuItem.Size = New System.Drawing.Size(293, 40)
        Me.ネガポジ反転ToolStripMenuItem.Text = "ネガポジ反転　(CAD画面に便利)"
        '
        'モノクロ変換ToolStripMenuItem
        '
        Me.モノクロ変換ToolStripMenuItem.Image = My.Resources.Resources.モノクロ変換
        Me.モノクロ変換ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.モノクロ変換ToolStripMenuItem.Name = "モノクロ変換ToolStripMenuItem"
        Me.モノクロ変換ToolStripMenuItem.Size = New System.Drawing.Size(293, 40)
        Me.モノクロ変換ToolStripMenuItem.Text = "モノクロ変換"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(290, 6)
        '
        'ウインドウを閉じるToolStripMenuItem
        '
        Me.ウインドウを閉じるToolStripMenuItem.Image = My.Resources.Resources.閉じる
        Me.ウインドウを閉じるToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ウインドウを閉じるToolStripMenuItem.Name = "ウインドウを閉じるToolStripMenuItem"
        Me.ウインドウを閉じるToolStripMenuItem.Size = New System.Drawing.Size(293, 40)
        Me.ウインドウを閉じるToolStripMenuItem.Text = "閉じてやりなおし　　Esc"
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        '範囲選択パネル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(929, 753)
        Me.Controls.Add(Me.P大外)
        Me.Controls.Add(Me.P決定)
        Me.Controls.Add(Me.P表示パネル)
        Me.Controls.Add(Me.L説明)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "範囲選択パネル"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "画面そのまま印刷。。。コピーも保存もできるソフト"
        Me.CMS範囲選択後.ResumeLayout(False)
        Me.PN1.ResumeLayout(False)
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P決定.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.P表示パネル.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PN解像度.ResumeLayout(False)
        Me.P大外.ResumeLayout(False)
        Me.CMS右クリック.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CMS範囲選択後 As ContextMenuStrip
    Friend WithEvents T範囲拡大 As ToolStripMenuItem
    Friend WithEvents 選択範囲を印刷ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PN1 As Panel
    Friend WithEvents PIC1 As PictureBox
    Friend WithEvents L説明 As Label
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents 選択範囲をファイル保存ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 選択範囲をクリップボードにコピーToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents P決定 As Panel
    Friend WithEvents B表示範囲印刷 As Button
    Friend WithEvents B表示範囲画像保存 As Button
    Friend WithEvents B表示範囲コピー As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Bボタンモノクロ As RadioButton
    Friend WithEvents Bボタンカラー As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents P表示パネル As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents B画面3 As Button
    Friend WithEvents B画面2 As Button
    Friend WithEvents B画面1 As Button
    Friend WithEvents PN解像度 As Panel
    Friend WithEvents B200 As Button
    Friend WithEvents B150 As Button
    Friend WithEvents B125 As Button
    Friend WithEvents B100 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents L左タイトル As Label
    Friend WithEvents Lボーダー上 As Label
    Friend WithEvents Lボーダー左 As Label
    Friend WithEvents Lボーダー右 As Label
    Friend WithEvents Lボーダー下 As Label
    Friend WithEvents P大外 As Panel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents B保存先2ドキュ As RadioButton
    Friend WithEvents B保存先1デスク As RadioButton
    Friend WithEvents CMS右クリック As ContextMenuStrip
    Friend WithEvents サイズドロップ As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents R用紙A3タテ As RadioButton
    Friend WithEvents R用紙A4タテ As RadioButton
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents CH明るめ印刷する As CheckBox
    Friend WithEvents Lタイトル右下 As Label
    Friend WithEvents L右タイトル As Label
    Friend WithEvents CB余白 As ComboBox
    Friend WithEvents ウインドウを閉じるToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents B保存先0ダウン As RadioButton
    Friend WithEvents B保存先を開く As Button
    Friend WithEvents ネガポジ反転ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents モノクロ変換ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents L左ボーダー右 As Label
    Friend WithEvents L左ボーダー下 As Label
    Friend WithEvents L左ボーダー左 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents L右ボーダー左 As Label
    Friend WithEvents L右ボーダー下 As Label
    Friend WithEvents L右ボーダー右 As Label
    Friend WithEvents Bサイズ他 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents Bサイズ16 As ToolStripMenuItem
    Friend WithEvents Bサイズ24 As ToolStripMenuItem
    Friend WithEvents Bサイズ32 As ToolStripMenuItem
    Friend WithEvents Bサイズ48 As ToolStripMenuItem
    Friend WithEvents Bサイズ64 As ToolStripMenuItem
    Friend WithEvents Bサイズ128 As ToolStripMenuItem
    Friend WithEvents Bサイズ256 As ToolStripMenuItem
    Friend WithEvents B前回サイズ As ToolStripMenuItem
    Friend WithEvents Bサイズ終了 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents B落書き As Button
    Friend WithEvents Bサイズ変更 As ToolStripMenuItem
    Friend WithEvents R種類1 As RadioButton
    Friend WithEvents R種類0 As RadioButton
    Friend WithEvents R種類2 As RadioButton
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents Timer1 As Timer
    Friend WithEvents 選択範囲をPDF保存ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents B表示範囲PDF保存 As Button
    Friend WithEvents 閉じてやりなおしToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 保存して落書きToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Ch今回閉じない As CheckBox
    Friend WithEvents Timer2 As Timer
End Class
