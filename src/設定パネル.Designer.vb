<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 設定パネル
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Bボタンモノクロ = New System.Windows.Forms.RadioButton()
        Me.Bボタンカラー = New System.Windows.Forms.RadioButton()
        Me.G明るめ = New System.Windows.Forms.GroupBox()
        Me.Chネガポジ反転 = New System.Windows.Forms.CheckBox()
        Me.CH明るめ印刷する = New System.Windows.Forms.CheckBox()
        Me.G用紙サイズ = New System.Windows.Forms.GroupBox()
        Me.CB余白 = New System.Windows.Forms.ComboBox()
        Me.R用紙A3タテ = New System.Windows.Forms.RadioButton()
        Me.R用紙A4タテ = New System.Windows.Forms.RadioButton()
        Me.G形式 = New System.Windows.Forms.GroupBox()
        Me.画像選択2 = New System.Windows.Forms.RadioButton()
        Me.画像選択1 = New System.Windows.Forms.RadioButton()
        Me.画像選択0 = New System.Windows.Forms.RadioButton()
        Me.G保存先 = New System.Windows.Forms.GroupBox()
        Me.B保存先2ドキュ = New System.Windows.Forms.RadioButton()
        Me.B保存先1デスク = New System.Windows.Forms.RadioButton()
        Me.B保存先0ダウン = New System.Windows.Forms.RadioButton()
        Me.B次へ = New System.Windows.Forms.Button()
        Me.Lタイトル右下 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.パネル閉じる = New System.Windows.Forms.Panel()
        Me.Bキャンセル = New System.Windows.Forms.Button()
        Me.B設定初期化 = New System.Windows.Forms.Button()
        Me.Chショートカット使う = New System.Windows.Forms.CheckBox()
        Me.パネルホットキー = New System.Windows.Forms.Panel()
        Me.Gキー設定 = New System.Windows.Forms.GroupBox()
        Me.Rキー6 = New System.Windows.Forms.RadioButton()
        Me.Rキー5 = New System.Windows.Forms.RadioButton()
        Me.Rキー4 = New System.Windows.Forms.RadioButton()
        Me.Rキー3 = New System.Windows.Forms.RadioButton()
        Me.Rキー2 = New System.Windows.Forms.RadioButton()
        Me.Rキー1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.パネル操作 = New System.Windows.Forms.Panel()
        Me.B落書き = New System.Windows.Forms.Button()
        Me.Bモニター表示倍率 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Ch起動直後トレイ = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.パネル出力 = New System.Windows.Forms.Panel()
        Me.Ch直前確認しない = New System.Windows.Forms.CheckBox()
        Me.G向き = New System.Windows.Forms.GroupBox()
        Me.R縦横タテ = New System.Windows.Forms.RadioButton()
        Me.R縦横ヨコ = New System.Windows.Forms.RadioButton()
        Me.R縦横自動 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.G明るめ.SuspendLayout()
        Me.G用紙サイズ.SuspendLayout()
        Me.G形式.SuspendLayout()
        Me.G保存先.SuspendLayout()
        Me.パネル閉じる.SuspendLayout()
        Me.パネルホットキー.SuspendLayout()
        Me.Gキー設定.SuspendLayout()
        Me.パネル操作.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.パネル出力.SuspendLayout()
        Me.G向き.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Bボタンモノクロ)
        Me.GroupBox2.Controls.Add(Me.Bボタンカラー)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(0, 57)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(229, 62)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "出力カラー"
        '
        'Bボタンモノクロ
        '
        Me.Bボタンモノクロ.AutoCheck = False
        Me.Bボタンモノクロ.Image = My.Resources.Resources._5501
        Me.Bボタンモノクロ.Location = New System.Drawing.Point(117, 19)
        Me.Bボタンモノクロ.Margin = New System.Windows.Forms.Padding(4)
        Me.Bボタンモノクロ.Name = "Bボタンモノクロ"
        Me.Bボタンモノクロ.Size = New System.Drawing.Size(97, 34)
        Me.Bボタンモノクロ.TabIndex = 1
        Me.Bボタンモノクロ.TabStop = True
        Me.Bボタンモノクロ.Text = "モノクロ"
        Me.Bボタンモノクロ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bボタンモノクロ.UseVisualStyleBackColor = True
        '
        'Bボタンカラー
        '
        Me.Bボタンカラー.AutoCheck = False
        Me.Bボタンカラー.Image = My.Resources.Resources._5491
        Me.Bボタンカラー.Location = New System.Drawing.Point(16, 19)
        Me.Bボタンカラー.Margin = New System.Windows.Forms.Padding(4)
        Me.Bボタンカラー.Name = "Bボタンカラー"
        Me.Bボタンカラー.Size = New System.Drawing.Size(83, 34)
        Me.Bボタンカラー.TabIndex = 0
        Me.Bボタンカラー.TabStop = True
        Me.Bボタンカラー.Text = "カラー"
        Me.Bボタンカラー.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bボタンカラー.UseVisualStyleBackColor = True
        '
        'G明るめ
        '
        Me.G明るめ.Controls.Add(Me.Chネガポジ反転)
        Me.G明るめ.Controls.Add(Me.CH明るめ印刷する)
        Me.G明るめ.Dock = System.Windows.Forms.DockStyle.Top
        Me.G明るめ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G明るめ.ForeColor = System.Drawing.Color.Black
        Me.G明るめ.Location = New System.Drawing.Point(0, 119)
        Me.G明るめ.Margin = New System.Windows.Forms.Padding(4)
        Me.G明るめ.Name = "G明るめ"
        Me.G明るめ.Size = New System.Drawing.Size(229, 51)
        Me.G明るめ.TabIndex = 8
        Me.G明るめ.TabStop = False
        Me.G明るめ.Text = "画像処理"
        '
        'Chネガポジ反転
        '
        Me.Chネガポジ反転.AutoCheck = False
        Me.Chネガポジ反転.AutoSize = True
        Me.Chネガポジ反転.Location = New System.Drawing.Point(110, 18)
        Me.Chネガポジ反転.Margin = New System.Windows.Forms.Padding(4)
        Me.Chネガポジ反転.Name = "Chネガポジ反転"
        Me.Chネガポジ反転.Size = New System.Drawing.Size(95, 17)
        Me.Chネガポジ反転.TabIndex = 2
        Me.Chネガポジ反転.Text = "ネガポジ反転"
        Me.Chネガポジ反転.UseVisualStyleBackColor = True
        Me.Chネガポジ反転.Visible = False
        '
        'CH明るめ印刷する
        '
        Me.CH明るめ印刷する.AutoCheck = False
        Me.CH明るめ印刷する.AutoSize = True
        Me.CH明るめ印刷する.Location = New System.Drawing.Point(16, 20)
        Me.CH明るめ印刷する.Margin = New System.Windows.Forms.Padding(4)
        Me.CH明るめ印刷する.Name = "CH明るめ印刷する"
        Me.CH明るめ印刷する.Size = New System.Drawing.Size(86, 17)
        Me.CH明るめ印刷する.TabIndex = 1
        Me.CH明るめ印刷する.Text = "明るめ印刷"
        Me.CH明るめ印刷する.UseVisualStyleBackColor = True
        '
        'G用紙サイズ
        '
        Me.G用紙サイズ.BackColor = System.Drawing.Color.Transparent
        Me.G用紙サイズ.Controls.Add(Me.CB余白)
        Me.G用紙サイズ.Controls.Add(Me.R用紙A3タテ)
        Me.G用紙サイズ.Controls.Add(Me.R用紙A4タテ)
        Me.G用紙サイズ.Dock = System.Windows.Forms.DockStyle.Top
        Me.G用紙サイズ.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G用紙サイズ.ForeColor = System.Drawing.Color.Black
        Me.G用紙サイズ.Location = New System.Drawing.Point(0, 170)
        Me.G用紙サイズ.Margin = New System.Windows.Forms.Padding(4)
        Me.G用紙サイズ.Name = "G用紙サイズ"
        Me.G用紙サイズ.Size = New System.Drawing.Size(229, 51)
        Me.G用紙サイズ.TabIndex = 10
        Me.G用紙サイズ.TabStop = False
        Me.G用紙サイズ.Text = "印刷の用紙設定"
        '
        'CB余白
        '
        Me.CB余白.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB余白.ForeColor = System.Drawing.Color.Black
        Me.CB余白.FormattingEnabled = True
        Me.CB余白.Items.AddRange(New Object() {"余白なし", "余白5", "余白10", "余白15", "余白20", "余白25", "余白30", "余白40", "余白50"})
        Me.CB余白.Location = New System.Drawing.Point(138, 24)
        Me.CB余白.Margin = New System.Windows.Forms.Padding(4)
        Me.CB余白.Name = "CB余白"
        Me.CB余白.Size = New System.Drawing.Size(78, 21)
        Me.CB余白.TabIndex = 4
        Me.CB余白.Text = "余白15"
        '
        'R用紙A3タテ
        '
        Me.R用紙A3タテ.AutoCheck = False
        Me.R用紙A3タテ.Image = My.Resources.Resources._013用紙A3タテ
        Me.R用紙A3タテ.Location = New System.Drawing.Point(77, 19)
        Me.R用紙A3タテ.Margin = New System.Windows.Forms.Padding(4)
        Me.R用紙A3タテ.Name = "R用紙A3タテ"
        Me.R用紙A3タテ.Size = New System.Drawing.Size(53, 29)
        Me.R用紙A3タテ.TabIndex = 2
        Me.R用紙A3タテ.TabStop = True
        Me.R用紙A3タテ.UseVisualStyleBackColor = True
        '
        'R用紙A4タテ
        '
        Me.R用紙A4タテ.AutoCheck = False
        Me.R用紙A4タテ.Image = My.Resources.Resources._013用紙A4タテ
        Me.R用紙A4タテ.Location = New System.Drawing.Point(16, 19)
        Me.R用紙A4タテ.Margin = New System.Windows.Forms.Padding(4)
        Me.R用紙A4タテ.Name = "R用紙A4タテ"
        Me.R用紙A4タテ.Size = New System.Drawing.Size(53, 29)
        Me.R用紙A4タテ.TabIndex = 0
        Me.R用紙A4タテ.TabStop = True
        Me.R用紙A4タテ.UseVisualStyleBackColor = True
        '
        'G形式
        '
        Me.G形式.BackColor = System.Drawing.Color.Transparent
        Me.G形式.Controls.Add(Me.画像選択2)
        Me.G形式.Controls.Add(Me.画像選択1)
        Me.G形式.Controls.Add(Me.画像選択0)
        Me.G形式.Dock = System.Windows.Forms.DockStyle.Top
        Me.G形式.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G形式.ForeColor = System.Drawing.Color.Black
        Me.G形式.Location = New System.Drawing.Point(0, 267)
        Me.G形式.Margin = New System.Windows.Forms.Padding(4)
        Me.G形式.Name = "G形式"
        Me.G形式.Size = New System.Drawing.Size(229, 52)
        Me.G形式.TabIndex = 6
        Me.G形式.TabStop = False
        Me.G形式.Text = "画像ファイルの保存形式"
        '
        '画像選択2
        '
        Me.画像選択2.AutoCheck = False
        Me.画像選択2.AutoSize = True
        Me.画像選択2.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.画像選択2.Location = New System.Drawing.Point(67, 23)
        Me.画像選択2.Margin = New System.Windows.Forms.Padding(4)
        Me.画像選択2.Name = "画像選択2"
        Me.画像選択2.Size = New System.Drawing.Size(46, 19)
        Me.画像選択2.TabIndex = 2
        Me.画像選択2.TabStop = True
        Me.画像選択2.Text = "GIF"
        Me.画像選択2.UseVisualStyleBackColor = True
        '
        '画像選択1
        '
        Me.画像選択1.AutoCheck = False
        Me.画像選択1.AutoSize = True
        Me.画像選択1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.画像選択1.Location = New System.Drawing.Point(121, 23)
        Me.画像選択1.Margin = New System.Windows.Forms.Padding(4)
        Me.画像選択1.Name = "画像選択1"
        Me.画像選択1.Size = New System.Drawing.Size(50, 19)
        Me.画像選択1.TabIndex = 1
        Me.画像選択1.TabStop = True
        Me.画像選択1.Text = "BMP"
        Me.画像選択1.UseVisualStyleBackColor = True
        '
        '画像選択0
        '
        Me.画像選択0.AutoCheck = False
        Me.画像選択0.AutoSize = True
        Me.画像選択0.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.画像選択0.Location = New System.Drawing.Point(16, 23)
        Me.画像選択0.Margin = New System.Windows.Forms.Padding(4)
        Me.画像選択0.Name = "画像選択0"
        Me.画像選択0.Size = New System.Drawing.Size(46, 19)
        Me.画像選択0.TabIndex = 0
        Me.画像選択0.TabStop = True
        Me.画像選択0.Text = "JPG"
        Me.画像選択0.UseVisualStyleBackColor = True
        '
        'G保存先
        '
        Me.G保存先.BackColor = System.Drawing.Color.Transparent
        Me.G保存先.Controls.Add(Me.B保存先2ドキュ)
        Me.G保存先.Controls.Add(Me.B保存先1デスク)
        Me.G保存先.Controls.Add(Me.B保存先0ダウン)
        Me.G保存先.Dock = System.Windows.Forms.DockStyle.Top
        Me.G保存先.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G保存先.ForeColor = System.Drawing.Color.Black
        Me.G保存先.Location = New System.Drawing.Point(0, 319)
        Me.G保存先.Margin = New System.Windows.Forms.Padding(4)
        Me.G保存先.Name = "G保存先"
        Me.G保存先.Size = New System.Drawing.Size(229, 80)
        Me.G保存先.TabIndex = 9
        Me.G保存先.TabStop = False
        Me.G保存先.Text = "ファイルの保存先"
        '
        'B保存先2ドキュ
        '
        Me.B保存先2ドキュ.AutoCheck = False
        Me.B保存先2ドキュ.AutoSize = True
        Me.B保存先2ドキュ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B保存先2ドキュ.Location = New System.Drawing.Point(16, 59)
        Me.B保存先2ドキュ.Margin = New System.Windows.Forms.Padding(4)
        Me.B保存先2ドキュ.Name = "B保存先2ドキュ"
        Me.B保存先2ドキュ.Size = New System.Drawing.Size(75, 16)
        Me.B保存先2ドキュ.TabIndex = 2
        Me.B保存先2ドキュ.TabStop = True
        Me.B保存先2ドキュ.Text = "ドキュメント"
        Me.B保存先2ドキュ.UseVisualStyleBackColor = True
        '
        'B保存先1デスク
        '
        Me.B保存先1デスク.AutoCheck = False
        Me.B保存先1デスク.AutoSize = True
        Me.B保存先1デスク.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B保存先1デスク.Location = New System.Drawing.Point(16, 39)
        Me.B保存先1デスク.Margin = New System.Windows.Forms.Padding(4)
        Me.B保存先1デスク.Name = "B保存先1デスク"
        Me.B保存先1デスク.Size = New System.Drawing.Size(74, 16)
        Me.B保存先1デスク.TabIndex = 1
        Me.B保存先1デスク.TabStop = True
        Me.B保存先1デスク.Text = "デスクトップ"
        Me.B保存先1デスク.UseVisualStyleBackColor = True
        '
        'B保存先0ダウン
        '
        Me.B保存先0ダウン.AutoCheck = False
        Me.B保存先0ダウン.AutoSize = True
        Me.B保存先0ダウン.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B保存先0ダウン.Location = New System.Drawing.Point(16, 19)
        Me.B保存先0ダウン.Margin = New System.Windows.Forms.Padding(4)
        Me.B保存先0ダウン.Name = "B保存先0ダウン"
        Me.B保存先0ダウン.Size = New System.Drawing.Size(78, 16)
        Me.B保存先0ダウン.TabIndex = 0
        Me.B保存先0ダウン.TabStop = True
        Me.B保存先0ダウン.Text = "ダウンロード"
        Me.B保存先0ダウン.UseVisualStyleBackColor = True
        '
        'B次へ
        '
        Me.B次へ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B次へ.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B次へ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.B次へ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B次へ.ForeColor = System.Drawing.Color.White
        Me.B次へ.Location = New System.Drawing.Point(605, 8)
        Me.B次へ.Margin = New System.Windows.Forms.Padding(4)
        Me.B次へ.Name = "B次へ"
        Me.B次へ.Size = New System.Drawing.Size(91, 43)
        Me.B次へ.TabIndex = 11
        Me.B次へ.Text = "閉じる"
        Me.B次へ.UseVisualStyleBackColor = False
        '
        'Lタイトル右下
        '
        Me.Lタイトル右下.BackColor = System.Drawing.Color.DimGray
        Me.Lタイトル右下.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lタイトル右下.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lタイトル右下.ForeColor = System.Drawing.Color.White
        Me.Lタイトル右下.Location = New System.Drawing.Point(0, 0)
        Me.Lタイトル右下.Name = "Lタイトル右下"
        Me.Lタイトル右下.Size = New System.Drawing.Size(229, 47)
        Me.Lタイトル右下.TabIndex = 12
        Me.Lタイトル右下.Text = "出力"
        Me.Lタイトル右下.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DimGray
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 47)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "登録"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'パネル閉じる
        '
        Me.パネル閉じる.Controls.Add(Me.Bキャンセル)
        Me.パネル閉じる.Controls.Add(Me.B設定初期化)
        Me.パネル閉じる.Controls.Add(Me.B次へ)
        Me.パネル閉じる.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.パネル閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.パネル閉じる.Location = New System.Drawing.Point(0, 439)
        Me.パネル閉じる.Name = "パネル閉じる"
        Me.パネル閉じる.Size = New System.Drawing.Size(709, 58)
        Me.パネル閉じる.TabIndex = 16
        '
        'Bキャンセル
        '
        Me.Bキャンセル.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bキャンセル.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bキャンセル.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bキャンセル.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bキャンセル.ForeColor = System.Drawing.Color.White
        Me.Bキャンセル.Location = New System.Drawing.Point(506, 7)
        Me.Bキャンセル.Margin = New System.Windows.Forms.Padding(4)
        Me.Bキャンセル.Name = "Bキャンセル"
        Me.Bキャンセル.Size = New System.Drawing.Size(91, 43)
        Me.Bキャンセル.TabIndex = 13
        Me.Bキャンセル.Text = "キャンセル"
        Me.Bキャンセル.UseVisualStyleBackColor = False
        Me.Bキャンセル.Visible = False
        '
        'B設定初期化
        '
        Me.B設定初期化.BackColor = System.Drawing.SystemColors.Control
        Me.B設定初期化.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.B設定初期化.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B設定初期化.ForeColor = System.Drawing.Color.Black
        Me.B設定初期化.Location = New System.Drawing.Point(294, 7)
        Me.B設定初期化.Margin = New System.Windows.Forms.Padding(4)
        Me.B設定初期化.Name = "B設定初期化"
        Me.B設定初期化.Size = New System.Drawing.Size(63, 43)
        Me.B設定初期化.TabIndex = 12
        Me.B設定初期化.Text = "設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期化"
        Me.B設定初期化.UseVisualStyleBackColor = False
        '
        'Chショートカット使う
        '
        Me.Chショートカット使う.AutoCheck = False
        Me.Chショートカット使う.AutoSize = True
        Me.Chショートカット使う.Dock = System.Windows.Forms.DockStyle.Top
        Me.Chショートカット使う.Location = New System.Drawing.Point(0, 137)
        Me.Chショートカット使う.Margin = New System.Windows.Forms.Padding(0)
        Me.Chショートカット使う.Name = "Chショートカット使う"
        Me.Chショートカット使う.Padding = New System.Windows.Forms.Padding(6)
        Me.Chショートカット使う.Size = New System.Drawing.Size(241, 31)
        Me.Chショートカット使う.TabIndex = 17
        Me.Chショートカット使う.Text = "ショートカットキーを使う"
        Me.Chショートカット使う.UseVisualStyleBackColor = True
        '
        'パネルホットキー
        '
        Me.パネルホットキー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.パネルホットキー.Controls.Add(Me.Gキー設定)
        Me.パネルホットキー.Controls.Add(Me.Chショートカット使う)
        Me.パネルホットキー.Controls.Add(Me.Label3)
        Me.パネルホットキー.Controls.Add(Me.Label2)
        Me.パネルホットキー.Dock = System.Windows.Forms.DockStyle.Right
        Me.パネルホットキー.Location = New System.Drawing.Point(464, 0)
        Me.パネルホットキー.Name = "パネルホットキー"
        Me.パネルホットキー.Size = New System.Drawing.Size(245, 439)
        Me.パネルホットキー.TabIndex = 18
        '
        'Gキー設定
        '
        Me.Gキー設定.BackColor = System.Drawing.Color.Transparent
        Me.Gキー設定.Controls.Add(Me.Rキー6)
        Me.Gキー設定.Controls.Add(Me.Rキー5)
        Me.Gキー設定.Controls.Add(Me.Rキー4)
        Me.Gキー設定.Controls.Add(Me.Rキー3)
        Me.Gキー設定.Controls.Add(Me.Rキー2)
        Me.Gキー設定.Controls.Add(Me.Rキー1)
        Me.Gキー設定.Controls.Add(Me.Label4)
        Me.Gキー設定.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Gキー設定.Location = New System.Drawing.Point(19, 186)
        Me.Gキー設定.Name = "Gキー設定"
        Me.Gキー設定.Size = New System.Drawing.Size(191, 230)
        Me.Gキー設定.TabIndex = 19
        Me.Gキー設定.TabStop = False
        Me.Gキー設定.Text = "キーボタンの設定"
        '
        'Rキー6
        '
        Me.Rキー6.AutoSize = True
        Me.Rキー6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Rキー6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rキー6.Location = New System.Drawing.Point(3, 163)
        Me.Rキー6.Name = "Rキー6"
        Me.Rキー6.Padding = New System.Windows.Forms.Padding(3)
        Me.Rキー6.Size = New System.Drawing.Size(185, 22)
        Me.Rキー6.TabIndex = 27
        Me.Rキー6.TabStop = True
        Me.Rキー6.Text = "Ctrl + Shift + Z (X)"
        Me.Rキー6.UseVisualStyleBackColor = True
        '
        'Rキー5
        '
        Me.Rキー5.AutoSize = True
        Me.Rキー5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Rキー5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rキー5.Location = New System.Drawing.Point(3, 141)
        Me.Rキー5.Name = "Rキー5"
        Me.Rキー5.Padding = New System.Windows.Forms.Padding(3)
        Me.Rキー5.Size = New System.Drawing.Size(185, 22)
        Me.Rキー5.TabIndex = 26
        Me.Rキー5.TabStop = True
        Me.Rキー5.Text = "Ctrl＋U ( I )"
        Me.Rキー5.UseVisualStyleBackColor = True
        '
        'Rキー4
        '
        Me.Rキー4.AutoSize = True
        Me.Rキー4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Rキー4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rキー4.Location = New System.Drawing.Point(3, 119)
        Me.Rキー4.Name = "Rキー4"
        Me.Rキー4.Padding = New System.Windows.Forms.Padding(3)
        Me.Rキー4.Size = New System.Drawing.Size(185, 22)
        Me.Rキー4.TabIndex = 25
        Me.Rキー4.TabStop = True
        Me.Rキー4.Text = "Ctrl＋数字9　(数字0)"
        Me.Rキー4.UseVisualStyleBackColor = True
        '
        'Rキー3
        '
        Me.Rキー3.AutoSize = True
        Me.Rキー3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Rキー3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rキー3.Location = New System.Drawing.Point(3, 97)
        Me.Rキー3.Name = "Rキー3"
        Me.Rキー3.Padding = New System.Windows.Forms.Padding(3)
        Me.Rキー3.Size = New System.Drawing.Size(185, 22)
        Me.Rキー3.TabIndex = 24
        Me.Rキー3.TabStop = True
        Me.Rキー3.Text = "Ctrl＋数字7　(数字8)"
        Me.Rキー3.UseVisualStyleBackColor = True
        '
        'Rキー2
        '
        Me.Rキー2.AutoSize = True
        Me.Rキー2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Rキー2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rキー2.Location = New System.Drawing.Point(3, 75)
        Me.Rキー2.Name = "Rキー2"
        Me.Rキー2.Padding = New System.Windows.Forms.Padding(3)
        Me.Rキー2.Size = New System.Drawing.Size(185, 22)
        Me.Rキー2.TabIndex = 23
        Me.Rキー2.TabStop = True
        Me.Rキー2.Text = "Ctrl＋F9　(F10)"
        Me.Rキー2.UseVisualStyleBackColor = True
        '
        'Rキー1
        '
        Me.Rキー1.AutoSize = True
        Me.Rキー1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Rキー1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rキー1.Location = New System.Drawing.Point(3, 53)
        Me.Rキー1.Name = "Rキー1"
        Me.Rキー1.Padding = New System.Windows.Forms.Padding(3)
        Me.Rキー1.Size = New System.Drawing.Size(185, 22)
        Me.Rキー1.TabIndex = 18
        Me.Rキー1.TabStop = True
        Me.Rキー1.Text = "Ctrl＋F7　(F8)"
        Me.Rキー1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 15)
        Me.Label4.Margin = New System.Windows.Forms.Padding(10)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(5)
        Me.Label4.Size = New System.Drawing.Size(185, 38)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "（　）内は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "フルスクリーンスキャン"
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Image = My.Resources.Resources.ショートカット
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.Location = New System.Drawing.Point(0, 47)
        Me.Label3.Margin = New System.Windows.Forms.Padding(10)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(5)
        Me.Label3.Size = New System.Drawing.Size(241, 90)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "簡単なキー操作で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "いつでも簡単に画面をスキャンできます"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(241, 47)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "ホットキー(短縮キー)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'パネル操作
        '
        Me.パネル操作.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.パネル操作.Controls.Add(Me.B落書き)
        Me.パネル操作.Controls.Add(Me.Bモニター表示倍率)
        Me.パネル操作.Controls.Add(Me.Panel1)
        Me.パネル操作.Controls.Add(Me.Label1)
        Me.パネル操作.Dock = System.Windows.Forms.DockStyle.Fill
        Me.パネル操作.Location = New System.Drawing.Point(233, 0)
        Me.パネル操作.Name = "パネル操作"
        Me.パネル操作.Size = New System.Drawing.Size(231, 439)
        Me.パネル操作.TabIndex = 19
        '
        'B落書き
        '
        Me.B落書き.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.B落書き.Image = My.Resources.Resources.落書き
        Me.B落書き.Location = New System.Drawing.Point(9, 113)
        Me.B落書き.Name = "B落書き"
        Me.B落書き.Size = New System.Drawing.Size(194, 45)
        Me.B落書き.TabIndex = 19
        Me.B落書き.Text = "落書き機能を使う"
        Me.B落書き.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.B落書き.UseVisualStyleBackColor = True
        '
        'Bモニター表示倍率
        '
        Me.Bモニター表示倍率.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bモニター表示倍率.Image = My.Resources.Resources.スクリーン画像
        Me.Bモニター表示倍率.Location = New System.Drawing.Point(9, 62)
        Me.Bモニター表示倍率.Name = "Bモニター表示倍率"
        Me.Bモニター表示倍率.Size = New System.Drawing.Size(194, 45)
        Me.Bモニター表示倍率.TabIndex = 18
        Me.Bモニター表示倍率.Text = "モニターの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示倍率登録"
        Me.Bモニター表示倍率.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bモニター表示倍率.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Ch起動直後トレイ)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 214)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(227, 221)
        Me.Panel1.TabIndex = 18
        '
        'Ch起動直後トレイ
        '
        Me.Ch起動直後トレイ.AutoCheck = False
        Me.Ch起動直後トレイ.AutoSize = True
        Me.Ch起動直後トレイ.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ch起動直後トレイ.Location = New System.Drawing.Point(0, 47)
        Me.Ch起動直後トレイ.Margin = New System.Windows.Forms.Padding(4)
        Me.Ch起動直後トレイ.Name = "Ch起動直後トレイ"
        Me.Ch起動直後トレイ.Padding = New System.Windows.Forms.Padding(6)
        Me.Ch起動直後トレイ.Size = New System.Drawing.Size(227, 31)
        Me.Ch起動直後トレイ.TabIndex = 19
        Me.Ch起動直後トレイ.Text = "起動直後にタスクトレイに入る"
        Me.Ch起動直後トレイ.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gray
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(227, 47)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "動作"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'パネル出力
        '
        Me.パネル出力.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.パネル出力.Controls.Add(Me.Ch直前確認しない)
        Me.パネル出力.Controls.Add(Me.G保存先)
        Me.パネル出力.Controls.Add(Me.G形式)
        Me.パネル出力.Controls.Add(Me.G向き)
        Me.パネル出力.Controls.Add(Me.G用紙サイズ)
        Me.パネル出力.Controls.Add(Me.G明るめ)
        Me.パネル出力.Controls.Add(Me.GroupBox2)
        Me.パネル出力.Controls.Add(Me.Label7)
        Me.パネル出力.Controls.Add(Me.Lタイトル右下)
        Me.パネル出力.Dock = System.Windows.Forms.DockStyle.Left
        Me.パネル出力.Location = New System.Drawing.Point(0, 0)
        Me.パネル出力.Name = "パネル出力"
        Me.パネル出力.Size = New System.Drawing.Size(233, 439)
        Me.パネル出力.TabIndex = 20
        '
        'Ch直前確認しない
        '
        Me.Ch直前確認しない.AutoCheck = False
        Me.Ch直前確認しない.AutoSize = True
        Me.Ch直前確認しない.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ch直前確認しない.Location = New System.Drawing.Point(0, 399)
        Me.Ch直前確認しない.Name = "Ch直前確認しない"
        Me.Ch直前確認しない.Size = New System.Drawing.Size(229, 19)
        Me.Ch直前確認しない.TabIndex = 25
        Me.Ch直前確認しない.Text = "直前確認を省略する"
        Me.Ch直前確認しない.UseVisualStyleBackColor = True
        '
        'G向き
        '
        Me.G向き.BackColor = System.Drawing.Color.Transparent
        Me.G向き.Controls.Add(Me.R縦横タテ)
        Me.G向き.Controls.Add(Me.R縦横ヨコ)
        Me.G向き.Controls.Add(Me.R縦横自動)
        Me.G向き.Dock = System.Windows.Forms.DockStyle.Top
        Me.G向き.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G向き.ForeColor = System.Drawing.Color.Black
        Me.G向き.Location = New System.Drawing.Point(0, 221)
        Me.G向き.Margin = New System.Windows.Forms.Padding(4)
        Me.G向き.Name = "G向き"
        Me.G向き.Size = New System.Drawing.Size(229, 46)
        Me.G向き.TabIndex = 24
        Me.G向き.TabStop = False
        Me.G向き.Text = "用紙の向き"
        Me.G向き.Visible = False
        '
        'R縦横タテ
        '
        Me.R縦横タテ.AutoCheck = False
        Me.R縦横タテ.AutoSize = True
        Me.R縦横タテ.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.R縦横タテ.Location = New System.Drawing.Point(73, 23)
        Me.R縦横タテ.Margin = New System.Windows.Forms.Padding(4)
        Me.R縦横タテ.Name = "R縦横タテ"
        Me.R縦横タテ.Size = New System.Drawing.Size(66, 19)
        Me.R縦横タテ.TabIndex = 2
        Me.R縦横タテ.TabStop = True
        Me.R縦横タテ.Text = "タテ用紙"
        Me.R縦横タテ.UseVisualStyleBackColor = True
        '
        'R縦横ヨコ
        '
        Me.R縦横ヨコ.AutoCheck = False
        Me.R縦横ヨコ.AutoSize = True
        Me.R縦横ヨコ.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.R縦横ヨコ.Location = New System.Drawing.Point(149, 23)
        Me.R縦横ヨコ.Margin = New System.Windows.Forms.Padding(4)
        Me.R縦横ヨコ.Name = "R縦横ヨコ"
        Me.R縦横ヨコ.Size = New System.Drawing.Size(65, 19)
        Me.R縦横ヨコ.TabIndex = 1
        Me.R縦横ヨコ.TabStop = True
        Me.R縦横ヨコ.Text = "ヨコ用紙"
        Me.R縦横ヨコ.UseVisualStyleBackColor = True
        '
        'R縦横自動
        '
        Me.R縦横自動.AutoCheck = False
        Me.R縦横自動.AutoSize = True
        Me.R縦横自動.Checked = True
        Me.R縦横自動.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.R縦横自動.Location = New System.Drawing.Point(16, 23)
        Me.R縦横自動.Margin = New System.Windows.Forms.Padding(4)
        Me.R縦横自動.Name = "R縦横自動"
        Me.R縦横自動.Size = New System.Drawing.Size(49, 19)
        Me.R縦横自動.TabIndex = 0
        Me.R縦横自動.TabStop = True
        Me.R縦横自動.Text = "自動"
        Me.R縦横自動.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(0, 47)
        Me.Label7.Margin = New System.Windows.Forms.Padding(10)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(5)
        Me.Label7.Size = New System.Drawing.Size(229, 10)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "　"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '設定パネル
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 497)
        Me.ControlBox = False
        Me.Controls.Add(Me.パネル操作)
        Me.Controls.Add(Me.パネルホットキー)
        Me.Controls.Add(Me.パネル出力)
        Me.Controls.Add(Me.パネル閉じる)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "設定パネル"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "画面そのまま印刷。。。コピーも保存もできるソフト"
        Me.GroupBox2.ResumeLayout(False)
        Me.G明るめ.ResumeLayout(False)
        Me.G明るめ.PerformLayout()
        Me.G用紙サイズ.ResumeLayout(False)
        Me.G形式.ResumeLayout(False)
        Me.G形式.PerformLayout()
        Me.G保存先.ResumeLayout(False)
        Me.G保存先.PerformLayout()
        Me.パネル閉じる.ResumeLayout(False)
        Me.パネルホットキー.ResumeLayout(False)
        Me.パネルホットキー.PerformLayout()
        Me.Gキー設定.ResumeLayout(False)
        Me.Gキー設定.PerformLayout()
        Me.パネル操作.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.パネル出力.ResumeLayout(False)
        Me.パネル出力.PerformLayout()
        Me.G向き.ResumeLayout(False)
        Me.G向き.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Bボタンモノクロ As System.Windows.Forms.RadioButton
    Friend WithEvents Bボタンカラー As System.Windows.Forms.RadioButton
    Friend WithEvents G明るめ As System.Windows.Forms.GroupBox
    Friend WithEvents CH明るめ印刷する As System.Windows.Forms.CheckBox
    Friend WithEvents G用紙サイズ As System.Windows.Forms.GroupBox
    Friend WithEvents CB余白 As System.Windows.Forms.ComboBox
    Friend WithEvents R用紙A3タテ As System.Windows.Forms.RadioButton
    Friend WithEvents R用紙A4タテ As System.Windows.Forms.RadioButton
    Friend WithEvents G形式 As System.Windows.Forms.GroupBox
    Friend WithEvents 画像選択2 As System.Windows.Forms.RadioButton
    Friend WithEvents 画像選択1 As System.Windows.Forms.RadioButton
    Friend WithEvents 画像選択0 As System.Windows.Forms.RadioButton
    Friend WithEvents G保存先 As System.Windows.Forms.GroupBox
    Friend WithEvents B保存先2ドキュ As System.Windows.Forms.RadioButton
    Friend WithEvents B保存先1デスク As System.Windows.Forms.RadioButton
    Friend WithEvents B保存先0ダウン As System.Windows.Forms.RadioButton
    Friend WithEvents B次へ As System.Windows.Forms.Button
    Friend WithEvents Lタイトル右下 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents パネル閉じる As System.Windows.Forms.Panel
    Friend WithEvents B設定初期化 As System.Windows.Forms.Button
    Friend WithEvents Chショートカット使う As System.Windows.Forms.CheckBox
    Friend WithEvents パネルホットキー As System.Windows.Forms.Panel
    Friend WithEvents パネル操作 As System.Windows.Forms.Panel
    Friend WithEvents パネル出力 As System.Windows.Forms.Panel
    Friend WithEvents Gキー設定 As System.Windows.Forms.GroupBox
    Friend WithEvents Rキー4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rキー3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rキー2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rキー1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ch起動直後トレイ As System.Windows.Forms.CheckBox
    Friend WithEvents Bモニター表示倍率 As System.Windows.Forms.Button
    Friend WithEvents Rキー6 As System.Windows.Forms.RadioButton
    Friend WithEvents Rキー5 As System.Windows.Forms.RadioButton
    Friend WithEvents B落書き As System.Windows.Forms.Button
    Friend WithEvents G向き As System.Windows.Forms.GroupBox
    Friend WithEvents R縦横タテ As System.Windows.Forms.RadioButton
    Friend WithEvents R縦横ヨコ As System.Windows.Forms.RadioButton
    Friend WithEvents R縦横自動 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Ch直前確認しない As System.Windows.Forms.CheckBox
    Friend WithEvents Chネガポジ反転 As System.Windows.Forms.CheckBox
    Friend WithEvents Bキャンセル As System.Windows.Forms.Button
End Class
