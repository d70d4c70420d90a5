<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メイン窓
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(メイン窓))
        Me.TSメイン = New System.Windows.Forms.ToolStrip()
        Me.TB01タイマー = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TB説明書 = New System.Windows.Forms.ToolStripButton()
        Me.L説明 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.CMSメイン = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Tバージョン = New System.Windows.Forms.ToolStripTextBox()
        Me.TBスタート今すぐ = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBスタートフルスクリーン = New System.Windows.Forms.ToolStripMenuItem()
        Me.タイマー時間を変更ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSタイマー30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存先を開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBタスクトレイ = New System.Windows.Forms.ToolStripButton()
        Me.TSメイン.SuspendLayout()
        Me.CMSメイン.SuspendLayout()
        Me.SuspendLayout()
        '
        'TSメイン
        '
        Me.TSメイン.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TSメイン.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TB01タイマー, Me.ToolStripSeparator5, Me.TB説明書, Me.TBタスクトレイ})
        Me.TSメイン.Location = New System.Drawing.Point(0, 36)
        Me.TSメイン.Name = "TSメイン"
        Me.TSメイン.ShowItemToolTips = False
        Me.TSメイン.Size = New System.Drawing.Size(433, 54)
        Me.TSメイン.TabIndex = 0
        '
        'TB01タイマー
        '
        Me.TB01タイマー.Image = Global.GAMEPURI.My.Resources.Resources.タイトル中
        Me.TB01タイマー.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TB01タイマー.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TB01タイマー.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB01タイマー.Name = "TB01タイマー"
        Me.TB01タイマー.Size = New System.Drawing.Size(70, 51)
        Me.TB01タイマー.Text = "画面スキャン"
        Me.TB01タイマー.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TB01タイマー.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 54)
        '
        'TB説明書
        '
        Me.TB説明書.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TB説明書.Image = Global.GAMEPURI.My.Resources.Resources.はじめてガイド
        Me.TB説明書.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TB説明書.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TB説明書.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TB説明書.Name = "TB説明書"
        Me.TB説明書.Size = New System.Drawing.Size(47, 51)
        Me.TB説明書.Text = "説明書"
        Me.TB説明書.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TB説明書.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'L説明
        '
        Me.L説明.BackColor = System.Drawing.Color.White
        Me.L説明.Dock = System.Windows.Forms.DockStyle.Top
        Me.L説明.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L説明.ForeColor = System.Drawing.Color.Magenta
        Me.L説明.Location = New System.Drawing.Point(0, 0)
        Me.L説明.Name = "L説明"
        Me.L説明.Size = New System.Drawing.Size(433, 36)
        Me.L説明.TabIndex = 1
        Me.L説明.Text = "▼「画面スキャン」からPC画面を保存印刷できます"
        Me.L説明.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "画面そのまま印刷。。。"
        Me.NotifyIcon1.Visible = True
        '
        'CMSメイン
        '
        Me.CMSメイン.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.CMSメイン.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tバージョン, Me.TBスタート今すぐ, Me.TBスタートフルスクリーン, Me.タイマー時間を変更ToolStripMenuItem, Me.ToolStripSeparator4, Me.保存先を開くToolStripMenuItem, Me.設定ToolStripMenuItem, Me.ToolStripSeparator1, Me.終了ToolStripMenuItem})
        Me.CMSメイン.Name = "CMSメイン"
        Me.CMSメイン.Size = New System.Drawing.Size(295, 271)
        '
        'Tバージョン
        '
        Me.Tバージョン.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tバージョン.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tバージョン.ForeColor = System.Drawing.Color.White
        Me.Tバージョン.Name = "Tバージョン"
        Me.Tバージョン.Size = New System.Drawing.Size(218, 25)
        Me.Tバージョン.Text = "画面そのまま印刷。。。。"
        '
        'TBスタート今すぐ
        '
        Me.TBスタート今すぐ.Image = Global.GAMEPURI.My.Resources.Resources.タイトル中
        Me.TBスタート今すぐ.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TBスタート今すぐ.Name = "TBスタート今すぐ"
        Me.TBスタート今すぐ.Size = New System.Drawing.Size(294, 38)
        Me.TBスタート今すぐ.Text = "いますぐ画面スキャン"
        '
        'TBスタートフルスクリーン
        '
        Me.TBスタートフルスクリーン.Image = Global.GAMEPURI.My.Resources.Resources.フルスクリーン
        Me.TBスタートフルスクリーン.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TBスタートフルスクリーン.Name = "TBスタートフルスクリーン"
        Me.TBスタートフルスクリーン.Size = New System.Drawing.Size(294, 38)
        Me.TBスタートフルスクリーン.Text = "フルスクリーンスキャン"
        '
        'タイマー時間を変更ToolStripMenuItem
        '
        Me.タイマー時間を変更ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMSタイマー0, Me.CMSタイマー1, Me.CMSタイマー3, Me.CMSタイマー5, Me.CMSタイマー7, Me.CMSタイマー10, Me.CMSタイマー15, Me.CMSタイマー20, Me.CMSタイマー30})
        Me.タイマー時間を変更ToolStripMenuItem.Image = Global.GAMEPURI.My.Resources.Resources._2101履歴中
        Me.タイマー時間を変更ToolStripMenuItem.Name = "タイマー時間を変更ToolStripMenuItem"
        Me.タイマー時間を変更ToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.タイマー時間を変更ToolStripMenuItem.Text = "タイマースキャン"
        '
        'CMSタイマー0
        '
        Me.CMSタイマー0.Name = "CMSタイマー0"
        Me.CMSタイマー0.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー0.Text = "0秒後　画面スキャン"
        '
        'CMSタイマー1
        '
        Me.CMSタイマー1.Name = "CMSタイマー1"
        Me.CMSタイマー1.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー1.Text = "1秒後　画面スキャン"
        '
        'CMSタイマー3
        '
        Me.CMSタイマー3.Name = "CMSタイマー3"
        Me.CMSタイマー3.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー3.Text = "3秒後　画面スキャン"
        '
        'CMSタイマー5
        '
        Me.CMSタイマー5.Name = "CMSタイマー5"
        Me.CMSタイマー5.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー5.Text = "5秒後　画面スキャン"
        '
        'CMSタイマー7
        '
        Me.CMSタイマー7.Name = "CMSタイマー7"
        Me.CMSタイマー7.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー7.Text = "7秒後　画面スキャン"
        '
        'CMSタイマー10
        '
        Me.CMSタイマー10.Name = "CMSタイマー10"
        Me.CMSタイマー10.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー10.Text = "10秒後　画面スキャン"
        '
        'CMSタイマー15
        '
        Me.CMSタイマー15.Name = "CMSタイマー15"
        Me.CMSタイマー15.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー15.Text = "15秒後　画面スキャン"
        '
        'CMSタイマー20
        '
        Me.CMSタイマー20.Name = "CMSタイマー20"
        Me.CMSタイマー20.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー20.Text = "20秒後　画面スキャン"
        '
        'CMSタイマー30
        '
        Me.CMSタイマー30.Name = "CMSタイマー30"
        Me.CMSタイマー30.Size = New System.Drawing.Size(181, 22)
        Me.CMSタイマー30.Text = "30秒後　画面スキャン"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(291, 6)
        '
        '保存先を開くToolStripMenuItem
        '
        Me.保存先を開くToolStripMenuItem.Image = Global.GAMEPURI.My.Resources.Resources._2012フォルダ中
        Me.保存先を開くToolStripMenuItem.Name = "保存先を開くToolStripMenuItem"
        Me.保存先を開くToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.保存先を開くToolStripMenuItem.Text = "保存先を開く"
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Image = Global.GAMEPURI.My.Resources.Resources._2012設定大
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(291, 6)
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Image = Global.GAMEPURI.My.Resources.Resources.閉じる
        Me.終了ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(294, 38)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'TBタスクトレイ
        '
        Me.TBタスクトレイ.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TBタスクトレイ.Image = Global.GAMEPURI.My.Resources.Resources._2012タイトルボタン最小化
        Me.TBタスクトレイ.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TBタスクトレイ.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TBタスクトレイ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TBタスクトレイ.Name = "TBタスクトレイ"
        Me.TBタスクトレイ.Size = New System.Drawing.Size(94, 51)
        Me.TBタスクトレイ.Text = "タスクトレイに入る"
        Me.TBタスクトレイ.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.TBタスクトレイ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'メイン窓
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(433, 497)
        Me.Controls.Add(Me.TSメイン)
        Me.Controls.Add(Me.L説明)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "メイン窓"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "画面そのまま印刷。。。コピーも保存もできるソフト"
        Me.TopMost = True
        Me.TSメイン.ResumeLayout(False)
        Me.TSメイン.PerformLayout()
        Me.CMSメイン.ResumeLayout(False)
        Me.CMSメイン.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TSメイン As ToolStrip
    Friend WithEvents L説明 As Label
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents CMSメイン As ContextMenuStrip
    Friend WithEvents TBスタート今すぐ As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents Tバージョン As ToolStripTextBox
    Friend WithEvents 保存先を開くToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 設定ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents タイマー時間を変更ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CMSタイマー0 As ToolStripMenuItem
    Friend WithEvents CMSタイマー1 As ToolStripMenuItem
    Friend WithEvents CMSタイマー3 As ToolStripMenuItem
    Friend WithEvents CMSタイマー5 As ToolStripMenuItem
    Friend WithEvents CMSタイマー7 As ToolStripMenuItem
    Friend WithEvents CMSタイマー10 As ToolStripMenuItem
    Friend WithEvents CMSタイマー15 As ToolStripMenuItem
    Friend WithEvents CMSタイマー20 As ToolStripMenuItem
    Friend WithEvents CMSタイマー30 As ToolStripMenuItem
    Friend WithEvents TB説明書 As ToolStripButton
    Friend WithEvents TBスタートフルスクリーン As ToolStripMenuItem
    Friend WithEvents TB01タイマー As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 終了ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TBタスクトレイ As ToolStripButton
End Class
