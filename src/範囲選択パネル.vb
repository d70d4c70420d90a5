''' <summary>
''' A form that shows a captured screen image, lets the user mark a region on it with the mouse, and
''' then prints, copies or saves that region or the whole view as an image or PDF. The capture is
''' kept at full resolution in プラ_現在表示画面のソース画像. Two rectangles in that image's coordinates track the
''' crop on screen (_今の) and the latest selection (_次の). 描画実行 scales the cropped image stored in
''' モジュ今表示モニターpx画像 to fit PN1 and puts it in PIC1. The mouse handlers draw a rubber band and map it
''' back to source pixels for the output commands. User choices persist in My.Settings, and in
''' full-screen mode the form closes after any output.
''' </summary>
Public Class 範囲選択パネル

    ''' <summary>
    ''' Screen pixels of PIC1 per source pixel of the displayed image. 描画実行 sets it to fit PN1, and
    ''' it becomes 1 after a click-zoom or when full screen runs at 100%. All PIC1-to-source
    ''' conversions divide or multiply by it.
    ''' </summary>
    Dim プラ_m表示倍率 As Double
    ''' <summary>
    ''' When 1, 描画実行 recomputes the fit-to-panel scale; any other value keeps the current scale.
    ''' InitializeImage is the only place that sets it, always to 1, so every redraw refits.
    ''' </summary>
    Dim プラ_イニシャライズから倍率指定する場合使うフラグ通常１ As Double
    ''' <summary>
    ''' Full capture after any monochrome or negative conversion; every crop rectangle is expressed
    ''' in this image's pixel coordinates.
    ''' </summary>
    Dim プラ_現在表示画面のソース画像 As Bitmap

    ''' <summary>
    ''' Fixed at construction. When set, a single Escape or any finished output closes the form,
    ''' right-button panning is ignored, and Paint draws a frame.
    ''' </summary>
    Dim プラ_フルスクリーンモードです As Boolean = False
    ''' <summary>
    ''' True for one second after the first Escape, during which a second Escape closes the form.
    ''' </summary>
    Dim 連打中です As Boolean = False
    Dim 一打目後です As Integer = 0
    ''' <summary>
    ''' Index into オリジナル.Default.モニタリスト; stays -1 until the monitor button is first pressed.
    ''' </summary>
    Dim 今モニタID As Integer = -1

    Dim ドローモード As Integer = -1

    Dim プラ_sPos As MouseEventArgs 'ボタン押下時のカーソル位置を格納します
    Dim プラ_ePos As MouseEventArgs '移動時のカーソル位置を格納します 
    ''' <summary>
    ''' Selection in PIC1 client pixels, converted to source coordinates on mouse-up.
    ''' </summary>
    Dim プラ_PIC内選択範囲レクト As Rectangle

    ''' <summary>
    ''' Source-image rectangle currently shown in PIC1; selections are mapped relative to it.
    ''' </summary>
    Dim プラ_トリミングレクト_元画像サイズ内での位置_今の As Rectangle
    ''' <summary>
    ''' Source-image rectangle of the latest selection; the "selection" print, copy and save
    ''' commands crop with this one.
    ''' </summary>
    Dim プラ_トリミングレクト_元画像サイズ内での位置_次の As Rectangle
    Dim プラ_選択範囲PIC内サイズ As Size

    Dim mouseDownOffset As Size
    Dim mouseDownPoint As Point
    ''' <summary>
    ''' Reset to True on each right/middle press and cleared once the cursor leaves the system drag
    ''' box, so a right release without movement opens the context menu instead of ending a pan.
    ''' </summary>
    Dim ドラッグしてません As Boolean = True
    Dim 操作開始 As Boolean = False


    ''' <summary>
    ''' Fixed-size mode: 指定 holds the size in source pixels, 描画 the same size scaled by the display
    ''' factor at the moment the mode starts, and -1 marks the mode as off.
    ''' </summary>
    Dim プラ指定サイズモードです As Boolean = False
    Dim プラ指定幅 As Integer = -1
    Dim プラ指定高 As Integer = -1
    Dim プラ描画幅 As Integer = -1
    Dim プラ描画高 As Integer = -1
    ''' <summary>
    ''' Paper orientation returned by the settings panel and passed to printing and PDF output; -1
    ''' until a panel has returned.
    ''' </summary>
    Dim プラ縦横指定 As Integer = -1

    Public Sub New(引フルスクリーンモードです As Boolean)
        InitializeComponent()

        ' Lets the form see Escape before the focused control does.
        KeyPreview = True
        PIC1.Cursor = カーソルクロス

        プラ_フルスクリーンモードです = 引フルスクリーンモードです

        ' Closes the form after 10 seconds unless a screen button or a left-drag turns this timer
        ' off first.
        Timer2.Interval = 10000
        Timer2.Enabled = True

        If プラ_フルスクリーンモードです Then
            画面フルスクリーン処理()
        Else
            ' Restores the maximized state saved by the Closing handler; otherwise it uses a fixed
            ' 1000×750 window.
            If My.Settings.判定最大化されました Then
                Me.WindowState = FormWindowState.Maximized
            Else
                Me.Size = New Size(1000, 750)
            End If

            画面更新()
            画像表示全体()
        End If
    End Sub

    ''' <summary>
    ''' Turns the form into a borderless window covering the main monitor at 0,0. It hides the side
    ''' panels, crops the main monitor's part out of the whole-screen scan and shows it in PIC1.
    ''' Only the first monitor marked as main is used.
    ''' </summary>
    Public Sub 画面フルスクリーン処理()
        Me.SuspendLayout()
        PIC1.Cursor = カーソルクロス
        Me.StartPosition = FormStartPosition.Manual
        Me.WindowState = FormWindowState.Normal
        Me.FormBorderStyle = FormBorderStyle.None

        P決定.Visible = False
        P表示パネル.Visible = False
        L説明.Visible = False
        Lボーダー上.Visible = False
        Lボーダー下.Visible = False
        Lボーダー左.Visible = False
        Lボーダー右.Visible = False

        T範囲拡大.Visible = False

        For Each My_Mo As モニタクラス In オリジナル.Default.モニタリスト
            If My_Mo.メインモニターです Then
                Dim My_Temp_h As Integer = My_Mo.画面レクトWIN座標倍率無視.Height
                Dim My_Temp_w As Integer = My_Mo.画面レクトWIN座標倍率無視.Width

                Me.Width = My_Temp_w
                Me.Height = My_Temp_h

                Me.Left = 0
                Me.Top = 0
                プラ_m表示倍率 = 1

                ' Negates the origin of the combined screen rectangle. For example, a monitor left
                ' of the main one at X = -1920 gives 1920, the main monitor's offset inside the
                ' scan.
                Dim My_Temp_真X As Integer = モジュ全画面レクトWIN座標倍率反映.X * -1
                Dim My_Temp_真Y As Integer = モジュ全画面レクトWIN座標倍率反映.Y * -1

                プラ_PIC内選択範囲レクト = New Rectangle(My_Temp_真X, My_Temp_真Y, My_Temp_w, My_Temp_h)

                プラ_トリミングレクト_元画像サイズ内での位置_次の = My_Mo.画面レクト原点座標倍率反映(モジュ全画面レクトWIN座標倍率反映)

                プラ_現在表示画面のソース画像 = モジュ全体スキャン

                プラ_トリミングレクト_元画像サイズ内での位置_今の = プラ_トリミングレクト_元画像サイズ内での位置_次の
                モジュ今表示モニターpx画像 = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の)

                ' The crop is resized to the monitor's unscaled width and height before display.
                PIC1.Image = 高画質縮小画像取得_fromイメージ(モジュ今表示モニターpx画像, My_Temp_w, My_Temp_h)

                Me.ResumeLayout()
                PIC1.Location = New Point(0, 0)

                ' At 100% the picture box is sized 1:1 and the factor stays 1. Otherwise it fills
                ' the form and stretches, and the factor is PIC1 height over crop height. For
                ' example, 864 / 1080 gives 0.8.
                If My_Mo.表示倍率 = 100 Then
                    プラ_m表示倍率 = 1
                    PIC1.Width = My_Temp_w
                    PIC1.Height = My_Temp_h
                Else
                    PIC1.Dock = DockStyle.Fill
                    PIC1.SizeMode = PictureBoxSizeMode.StretchImage

                    プラ_m表示倍率 = PIC1.Height / モジュ今表示モニターpx画像.Height
                End If

                Exit For
            End If
        Next
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Puts the borders and panels back, maximizes, reloads the controls from settings and shows
    ''' the whole scan fitted to the panel.
    ''' </summary>
    Public Sub 画面フルスクリーン終了()
        PIC1.Cursor = Cursors.Default
        Me.FormBorderStyle = FormBorderStyle.Sizable

        P決定.Visible = True
        P表示パネル.Visible = True
        L説明.Visible = True
        Lボーダー上.Visible = True
        Lボーダー下.Visible = True
        Lボーダー左.Visible = True
        Lボーダー右.Visible = True

        Me.WindowState = FormWindowState.Maximized

        画面更新("画面フルスクリーン終了")
        画像表示全体()

    End Sub

    ''' <summary>
    ''' Escape first leaves fixed-size mode if it is on. Otherwise full screen closes on one press,
    ''' and the normal window needs two presses within Timer1's one-second window.
    ''' </summary>
    Private Sub 範囲選択パネル_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                If プラ指定サイズモードです Then
                    コマンドサイズ指定モード終了()
                    PIC1.Refresh()
                    e.Handled = True

                    Exit Sub
                End If

                If 連打中です Then
                    Me.Close()
                    Exit Sub
                End If

                連打中です = True
                If プラ_フルスクリーンモードです Then
                    Me.Close()

                    Exit Sub
                End If

                Timer1.Interval = 1000
                Timer1.Enabled = True

        End Select
    End Sub

    ''' <summary>
    ''' Ends the double-Escape window opened by the key handler.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        連打中です = False
    End Sub

    ''' <summary>
    ''' Auto-close, reached only while no screen button or left-drag has disabled Timer2.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Me.Close()
    End Sub


    ''' <summary>
    ''' Copies the stored settings into the margin, brightness, paper, colour, save-folder and
    ''' image-type controls. A top margin outside the listed values resets all four margins to 15
    ''' and saves.
    ''' </summary>
    Public Sub 画面更新(<System.Runtime.CompilerServices.CallerMemberName> Optional callerMethodName As String = "")
        Select Case My.Settings.余白上
            Case 0
                CB余白.Text = "余白なし"
            Case 5
                CB余白.Text = "余白5"
            Case 10
                CB余白.Text = "余白10"
            Case 15
                CB余白.Text = "余白15"
            Case 20
                CB余白.Text = "余白20"
            Case 25
                CB余白.Text = "余白25"
            Case 30
                CB余白.Text = "余白30"
            Case 40
                CB余白.Text = "余白40"
            Case 50
                CB余白.Text = "余白50"
            Case Else
                Dim 標準余白 As Integer = 15

                My.Settings.余白上 = 標準余白
                My.Settings.余白下 = 標準余白
                My.Settings.余白左 = 標準余白
                My.Settings.余白右 = 標準余白

                My.Settings.Save()

                CB余白.Text = "余白15"
        End Select

        CH明るめ印刷する.Checked = My.Settings.判定明るめ印刷する

        R用紙A4タテ.Checked = False
        R用紙A3タテ.Checked = False

        Select Case My.Settings.印刷用紙番号
            Case 0
                R用紙A4タテ.Checked = True
            Case 2
                R用紙A3タテ.Checked = True
            ' Any paper number other than 0 or 2 is reset to 0 in memory, but not saved here.
            Case Else
                My.Settings.印刷用紙番号 = 0
                R用紙A4タテ.Checked = True

        End Select

        Bボタンカラー.Checked = Not My.Settings.判定モノクロです
        Bボタンモノクロ.Checked = My.Settings.判定モノクロです

        B保存先0ダウン.Checked = False
        B保存先1デスク.Checked = False
        B保存先2ドキュ.Checked = False

        ' Values outside 0–2 leave all three buttons unchecked.
        Select Case My.Settings.保存先
            Case 0
                B保存先0ダウン.Checked = True
            Case 1
                B保存先1デスク.Checked = True
            Case 2
                B保存先2ドキュ.Checked = True
        End Select

        R種類0.Checked = False
        R種類1.Checked = False
        R種類2.Checked = False

        Select Case My.Settings.種類番号
            Case 0
                R種類0.Checked = True
            Case 1
                R種類1.Checked = True
            Case 2
                R種類2.Checked = True
        End Select

        ' Monitor-scale buttons live in this panel; only 今モニタ画面更新 shows it.
        PN解像度.Visible = False

    End Sub

    ''' <summary>
    ''' Saves the paper number and redraws. 画面更新 then keeps only 0 and 2 and maps anything else to
    ''' 0.
    ''' </summary>
    Public Sub 用紙変更セット(番号 As Integer)
        My.Settings.印刷用紙番号 = 番号
        My.Settings.Save()
        画面更新()
    End Sub

    Private Sub R用紙A4タテ_Click(sender As Object, e As EventArgs) Handles R用紙A4タテ.Click

        用紙変更セット(0)

    End Sub

    Private Sub R用紙A4ヨコ_Click(sender As Object, e As EventArgs)
        用紙変更セット(1)
    End Sub

    Private Sub R用紙A3タテ_Click(sender As Object, e As EventArgs) Handles R用紙A3タテ.Click
        用紙変更セット(2)
    End Sub

    Private Sub R用紙A3ヨコ_Click(sender As Object, e As EventArgs)
        用紙変更セット(3)
    End Sub

    Public Sub 保存先セット(保存先番号 As Integer)
        My.Settings.保存先 = 保存先番号
        My.Settings.Save()
        画面更新()
    End Sub

    ''' <summary>
    ''' The change itself is made by モジュ画像番号変更; this only refreshes the controls afterwards.
    ''' </summary>
    Public Sub 画像種類セット(画像番号 As Integer)
        モジュ画像番号変更(画像番号, "")
        画面更新()
    End Sub

    Public Sub 明るめ切替スイッチ()
        My.Settings.判定明るめ印刷する = Not (My.Settings.判定明るめ印刷する)
        My.Settings.Save()
        画面更新()
    End Sub

    Private Sub CH明るめ印刷する_Click(sender As Object, e As EventArgs) Handles CH明るめ印刷する.Click

        明るめ切替スイッチ()

    End Sub

    Private Sub B保存先0ダウン_Click(sender As Object, e As EventArgs) Handles B保存先0ダウン.Click
        Console.WriteLine("保存先セットゼロ")
        保存先セット(0)
    End Sub

    Private Sub B保存先1デスク_Click(sender As Object, e As EventArgs) Handles B保存先1デスク.Click
        保存先セット(1)
    End Sub

    Private Sub B保存先2ドキュ_Click(sender As Object, e As EventArgs) Handles B保存先2ドキュ.Click
        保存先セット(2)
    End Sub

    ''' <summary>
    ''' The setting is saved before 画像表示全体 because that call reloads the scan through
    ''' セット_現在表示画面のソース画像, which reads 判定モノクロです.
    ''' </summary>
    Private Sub Bボタンカラー_Click(sender As Object, e As EventArgs) Handles Bボタンカラー.Click

        My.Settings.判定モノクロです = False
        My.Settings.Save()

        画像表示全体()
        画面更新()

    End Sub

    Private Sub Bボタンモノクロ_Click(sender As Object, e As EventArgs) Handles Bボタンモノクロ.Click
        My.Settings.判定モノクロです = True
        My.Settings.Save()

        画像表示全体()
        画面更新()

    End Sub

    ''' <summary>
    ''' Applies the monochrome setting whenever a scan is loaded; in colour mode the passed bitmap
    ''' is stored as it is.
    ''' </summary>
    Public Sub セット_現在表示画面のソース画像(引画像 As Bitmap)
        If My.Settings.判定モノクロです Then
            プラ_現在表示画面のソース画像 = モノクロ変換(引画像)
        Else
            プラ_現在表示画面のソース画像 = 引画像
        End If

    End Sub

    ''' <summary>
    ''' Shows the whole-screen scan: the crop becomes the entire source image and the view is fitted
    ''' to the panel, so any earlier zoom is discarded.
    ''' </summary>
    Public Sub 画像表示全体()
        PN解像度.Visible = False

        B画面1.BackColor = Color.PaleTurquoise
        B画面2.BackColor = Color.White
        B画面3.BackColor = Color.White

        セット_現在表示画面のソース画像(モジュ全体スキャン)
        プラ_トリミングレクト_元画像サイズ内での位置_今の = New Rectangle(0, 0, プラ_現在表示画面のソース画像.Width, プラ_現在表示画面のソース画像.Height)
        InitializeImage(プラ_現在表示画面のソース画像)

        コマンドメッセージ切替("全画面を表示しました。マウスで範囲を選択してください")
        コマンド左強調()
    End Sub

    ''' <summary>
    ''' Same as the whole-screen view, but loaded from the active-window scan.
    ''' </summary>
    Public Sub 画像表示活動()
        PN解像度.Visible = False

        B画面1.BackColor = Color.White
        B画面2.BackColor = Color.PaleTurquoise
        B画面3.BackColor = Color.White

        セット_現在表示画面のソース画像(モジュ活動スキャン)
        プラ_トリミングレクト_元画像サイズ内での位置_今の = New Rectangle(0, 0, プラ_現在表示画面のソース画像.Width, プラ_現在表示画面のソース画像.Height)
        InitializeImage(プラ_現在表示画面のソース画像)

        コマンドメッセージ切替("アクティブな画面を表示しました。マウスで範囲を選択してください")
        コマンド左強調()
    End Sub

    ''' <summary>
    ''' Every redisplay goes through here. It stores the image as the module's displayed image and
    ''' forces 描画実行 to recompute the fit-to-panel scale.
    ''' </summary>
    Public Sub InitializeImage(指定画像 As Image)
        PIC1.SuspendLayout()


        Me.Focus()

        プラ_イニシャライズから倍率指定する場合使うフラグ通常１ = 1

        プラ_m表示倍率 = 1

        モジュ今表示モニターpx画像 = 指定画像
        描画実行()

        PIC1.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Builds a scaled copy of the displayed image for PIC1 and centres it in PN1. The scale is the
    ''' smaller of the height and width ratios. For example, PN1 800×600 and a 1920×1080 image give
    ''' 0.4167 versus 0.5556, so 0.4167, an 800×450 bitmap at top (600-450)/2 = 75.
    ''' </summary>
    Private Sub 描画実行()
        Dim My_Image As Image = モジュ今表示モニターpx画像
        If IsNothing(My_Image) Then Exit Sub

        Select Case プラ_イニシャライズから倍率指定する場合使うフラグ通常１
            Case 1
                Dim My_最フル高 As Double = PN1.Height / My_Image.Height
                Dim My_最フル幅 As Double = PN1.Width / My_Image.Width

                If My_最フル高 < My_最フル幅 Then
                    プラ_m表示倍率 = My_最フル高
                Else
                    プラ_m表示倍率 = My_最フル幅
                End If
            Case Else
        End Select

        ' Large enlargements are cut to whole numbers, for example 3.7 to 3, so each source pixel
        ' maps to an integer block.
        If プラ_m表示倍率 > 3 Then
            プラ_m表示倍率 = Math.Floor(プラ_m表示倍率)
        End If

        Dim My_Rsu_width As Integer = My_Image.Width * プラ_m表示倍率
        Dim My_Rsu_height As Integer = My_Image.Height * プラ_m表示倍率

        ' A floor of 60×45 keeps a very small crop clickable.
        If My_Rsu_width <= 60 Then My_Rsu_width = 60
        If My_Rsu_height <= 45 Then My_Rsu_height = 45

        Dim Rec As New RectangleF(0, 0, My_Rsu_width, My_Rsu_height)
        Dim bmp As New Bitmap(My_Rsu_width, My_Rsu_height)

        Dim g As Graphics = Graphics.FromImage(bmp)

        ' Above 2× the pixels are drawn as blocks; at 2× or less bicubic smoothing is used.
        If プラ_m表示倍率 > 2 Then
            '拡大率が200パーセントを超える場合は目を凝らしてみる必要はないから
            g.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
        Else
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        End If

        g.DrawImage(My_Image, Rec)

        g.Dispose()

        With PIC1
            ' Starts from the panel's scroll offset, then centres on any axis where the bitmap is
            ' smaller than the panel.
            .Left = PN1.AutoScrollPosition.X
            .Top = PN1.AutoScrollPosition.Y

            'リサイズのパーツ
            If My_Rsu_height < PN1.Height Then
                PIC1.Top = (PN1.Height - My_Rsu_height) / 2
            Else
                PIC1.Location = New Point(0, 0)
            End If

            If My_Rsu_width < PN1.Width Then
                PIC1.Left = (PN1.Width - My_Rsu_width) / 2
            Else
                PIC1.Location = New Point(0, 0)
            End If

            .Width = bmp.Width
            .Height = bmp.Height
            .Image = bmp

        End With

    End Sub

    ''' <summary>
    ''' Refits on every panel resize, because the fit flag stays 1 after InitializeImage.
    ''' </summary>
    Private Sub PN1_Resize(sender As Object, e As EventArgs) Handles PN1.Resize
        Me.SuspendLayout()
        描画実行()
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Cycles through the monitor list, wrapping from the last index to 0; the first press after
    ''' construction selects index 0.
    ''' </summary>
    Public Sub コマンドモニター切替()
        Dim My_Max As Integer = オリジナル.Default.モニタリスト.Count - 1
        If 今モニタID = -1 Then
            今モニタID = 0
        ElseIf 今モニタID = My_Max Then
            今モニタID = 0
        Else
            今モニタID += 1
        End If

        今モニタ画面更新()
    End Sub

    ''' <summary>
    ''' Shows one monitor. It highlights the button matching its stored scale percentage, derives
    ''' its crop from its rectangle relative to the combined screen origin, and fits that crop of
    ''' the whole scan to the panel.
    ''' </summary>
    Public Sub 今モニタ画面更新()
        Dim My_Moニター As モニタクラス = オリジナル.Default.モニタリスト(今モニタID)
        PN解像度.Visible = True

        B画面1.BackColor = Color.White
        B画面2.BackColor = Color.White
        B画面3.BackColor = Color.PaleTurquoise

        B100.BackColor = Color.White
        B125.BackColor = Color.White
        B150.BackColor = Color.White
        B200.BackColor = Color.White

        Select Case My_Moニター.表示倍率
            Case 100
                B100.BackColor = Color.Silver
            Case 125
                B125.BackColor = Color.Silver
            Case 150
                B150.BackColor = Color.Silver
            Case 200
                B200.BackColor = Color.Silver
        End Select

        プラ_トリミングレクト_元画像サイズ内での位置_今の = My_Moニター.画面レクト原点座標倍率反映(モジュ全画面レクトWIN座標倍率反映)
        セット_現在表示画面のソース画像(モジュ全体スキャン)
        InitializeImage(無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の))
        コマンド左強調()
        コマンドメッセージ切替("モニターごとに表示します。表示が変なときは解像度ボタンで調整")
    End Sub

    ''' <summary>
    ''' Needs 今モニタID to be set, which is true once 今モニタ画面更新 has shown the scale panel. The
    ''' percentage is saved in the monitor list and the view is rebuilt so the crop uses it.
    ''' </summary>
    Public Sub コマンドモニター切替_倍率指定(倍率 As Integer)
        オリジナル.Default.モニタリスト(今モニタID).表示倍率 = 倍率
        オリジナル.Default.Save()
        今モニタ画面更新()
    End Sub

    ''' <summary>
    ''' Briefly setting TopMost raises the form above other windows without leaving it pinned there.
    ''' </summary>
    Private Sub 範囲選択パネル_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TopMost = True

        TopMost = False
        Me.Activate()
        コマンドメッセージ切替("マウスで範囲を選択してください。左のボタンで画面を切り替えられます。")

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub B画面1_Click(sender As Object, e As EventArgs) Handles B画面1.Click
        画像表示全体()
        ' Any screen choice counts as interaction and cancels the auto-close timer.
        Timer2.Enabled = False
    End Sub

    Private Sub B画面2_Click(sender As Object, e As EventArgs) Handles B画面2.Click
        画像表示活動()
        Timer2.Enabled = False
    End Sub

    Private Sub B画面3_Click(sender As Object, e As EventArgs) Handles B画面3.Click
        コマンドモニター切替()
        Timer2.Enabled = False
    End Sub

    Private Sub B100_Click(sender As Object, e As EventArgs) Handles B100.Click
        コマンドモニター切替_倍率指定(100)
    End Sub

    Private Sub B125_Click(sender As Object, e As EventArgs) Handles B125.Click
        コマンドモニター切替_倍率指定(125)
    End Sub

    Private Sub B150_Click(sender As Object, e As EventArgs) Handles B150.Click
        コマンドモニター切替_倍率指定(150)
    End Sub

    Private Sub B200_Click(sender As Object, e As EventArgs) Handles B200.Click
        コマンドモニター切替_倍率指定(200)

    End Sub

    ''' <summary>
    ''' Right or middle press starts a possible pan, with the closed-hand cursor only at scale 1.
    ''' Left press starts a selection, with both corners at the press point.
    ''' </summary>
    Private Sub PIC1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PIC1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Or e.Button = Windows.Forms.MouseButtons.Middle Then
            mouseDownOffset = New Size(e.X, e.Y)

            mouseDownPoint = New Point(e.X, e.Y)
            ドラッグしてません = True

            If プラ_m表示倍率 = 1 Then
                PIC1.Cursor = カーソル閉じた手
            End If

        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then
            操作開始 = True
            プラ_sPos = e
            プラ_ePos = e

        End If
    End Sub

    Public Sub 指定サイズモード開始(引サイズ As Size)
        プラ指定サイズモードです = True
        プラ指定幅 = 引サイズ.Width
        プラ指定高 = 引サイズ.Height

        プラ描画幅 = プラ指定幅 * プラ_m表示倍率
        プラ描画高 = プラ指定高 * プラ_m表示倍率

        My.Settings.前回切抜幅 = プラ指定幅
        My.Settings.前回切抜高 = プラ指定高
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Right or middle drag pans PIC1 only at scale 1 and only once the cursor leaves the system
    ''' drag box. Any other move redraws the rubber band after Refresh has erased the previous one.
    ''' </summary>
    Private Sub PIC1_MouseMove(sender As Object, e As MouseEventArgs) Handles PIC1.MouseMove
        Dim g As Graphics

        If e.Button = Windows.Forms.MouseButtons.Right Or e.Button = Windows.Forms.MouseButtons.Middle Then
            If プラ_フルスクリーンモードです Then Exit Sub

            Dim MyRect As New Rectangle(CInt(mouseDownPoint.X - SystemInformation.DragSize.Width / 2),
                   CInt(mouseDownPoint.Y - SystemInformation.DragSize.Height / 2),
                   SystemInformation.DragSize.Width,
                   SystemInformation.DragSize.Height)

            If Not MyRect.Contains(e.X, e.Y) Then
                If プラ_m表示倍率 = 1 Then
                    PIC1.Location = Me.PointToClient(Cursor.Position) - mouseDownOffset
                End If

                ドラッグしてません = False
            End If

        Else
            プラ_ePos = e

            PIC1.Refresh()

            ' A move before any left press has no start point, so nothing is drawn.
            If IsNothing(プラ_sPos) Then Exit Sub
            g = PIC1.CreateGraphics()

            ' In fixed-size mode the frame follows the cursor as its top-left corner, not the
            ' press point.
            If プラ指定サイズモードです Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    g.DrawRectangle(モジュBPen, プラ_ePos.X, プラ_ePos.Y, プラ描画幅, プラ描画高)
                    g.DrawRectangle(モジュCPen, プラ_ePos.X, プラ_ePos.Y, プラ描画幅, プラ描画高)
                    Timer2.Enabled = False

                    コマンドメッセージ切替("サイズ指定モードで選択しています")
                End If
            Else
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    g.DrawRectangle(モジュBPen, プラ_sPos.X, プラ_sPos.Y, プラ_ePos.X - プラ_sPos.X, プラ_ePos.Y - プラ_sPos.Y)
                    g.DrawRectangle(モジュCPen, プラ_sPos.X, プラ_sPos.Y, プラ_ePos.X - プラ_sPos.X, プラ_ePos.Y - プラ_sPos.Y)
                    Timer2.Enabled = False
                End If

            End If

            g.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Right release without dragging opens the size menu. Left release fixes the selection,
    ''' converts it to source coordinates in _次の and opens the output menu at the release point.
    ''' </summary>
    Private Sub PIC1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PIC1.MouseUp

        If e.Button = Windows.Forms.MouseButtons.Right Or e.Button = Windows.Forms.MouseButtons.Middle Then
            PIC1.Cursor = カーソルノーマル
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then
            If ドラッグしてません Then
                呼出コマンドCMS右クリ()
            End If
            Exit Sub
        End If

        If e.Button = Windows.Forms.MouseButtons.Left Then
            PIC1.Refresh()

            If IsNothing(プラ_sPos) Then Exit Sub
            Dim g As Graphics = PIC1.CreateGraphics()

            If プラ指定サイズモードです Then
                g.DrawRectangle(モジュBPen, プラ_ePos.X, プラ_ePos.Y, プラ描画幅, プラ描画高)
                g.DrawRectangle(モジュCPen, プラ_ePos.X, プラ_ePos.Y, プラ描画幅, プラ描画高)
            Else
                g.DrawRectangle(モジュBPen, プラ_sPos.X, プラ_sPos.Y, プラ_ePos.X - プラ_sPos.X, プラ_ePos.Y - プラ_sPos.Y)
                g.DrawRectangle(モジュCPen, プラ_sPos.X, プラ_sPos.Y, プラ_ePos.X - プラ_sPos.X, プラ_ePos.Y - プラ_sPos.Y)
            End If


            g.Dispose()
            Dim My_選択範囲指定高 As Decimal = (プラ_ePos.Y - プラ_sPos.Y)
            Dim My_選択範囲指定幅 As Decimal = (プラ_ePos.X - プラ_sPos.X)

            If プラ指定サイズモードです Then
                My_選択範囲指定高 = プラ描画高
                My_選択範囲指定幅 = プラ描画幅
            Else
                My_選択範囲指定高 = (プラ_ePos.Y - プラ_sPos.Y)
                My_選択範囲指定幅 = (プラ_ePos.X - プラ_sPos.X)
            End If

            If プラ指定サイズモードです Then
                プラ_PIC内選択範囲レクト = New Rectangle(プラ_ePos.X, プラ_ePos.Y, My_選択範囲指定幅, My_選択範囲指定高)
            Else
                ' A selection under 5 pixels on either side counts as a click. A drag up or left
                ' gives a negative size and lands here too. At scale 1 a click returns to the
                ' whole view; at a reduced scale it zooms to 1:1 around the click.
                If My_選択範囲指定幅 < 5 Or My_選択範囲指定高 < 5 Then
                    If プラ_フルスクリーンモードです Then Exit Sub

                    If プラ_m表示倍率 = 1 Then
                        画像表示全体()
                        Exit Sub
                    End If

                    ' The panel size in PIC1 pixels at the current scale, centred on the click.
                    ' For example, an 800×600 panel at 0.4 gives a 320×240 box starting 160 left
                    ' and 120 above the cursor.
                    Dim My_PIC1幅z As Integer = PN1.Width * プラ_m表示倍率
                    Dim My_PIC1高z As Integer = PN1.Height * プラ_m表示倍率

                    Dim My_PIC1幅 As Integer = My_PIC1幅z / 2
                    Dim My_PIC1高 As Integer = My_PIC1高z / 2

                    プラ_PIC内選択範囲レクト = New Rectangle(プラ_ePos.X - My_PIC1幅, プラ_ePos.Y - My_PIC1高, My_PIC1幅z, My_PIC1高z)
                    プラ_トリミングレクト_元画像サイズ内での位置_次の = 選択範囲レクト_指定画像サイズ内での位置(プラ_トリミングレクト_元画像サイズ内での位置_今の, PIC1.Size, プラ_PIC内選択範囲レクト, プラ_m表示倍率)

                    ' PIC1 is moved by the negated crop origin so that the mapped region of the
                    ' full image shows inside the panel at 1:1.
                    Dim My_Temp_真Left As Integer = プラ_トリミングレクト_元画像サイズ内での位置_次の.Left * -1
                    Dim My_Temp_真Top As Integer = プラ_トリミングレクト_元画像サイズ内での位置_次の.Top * -1

                    モジュ今表示モニターpx画像 = プラ_現在表示画面のソース画像
                    Dim My_Temp_元小 As Image = モジュ今表示モニターpx画像

                    プラ_m表示倍率 = 1

                    PIC1.Location = New Point(My_Temp_真Left, My_Temp_真Top)
                    PIC1.Width = My_Temp_元小.Width
                    PIC1.Height = My_Temp_元小.Height
                    ' The full source image is shown directly, bypassing 描画実行, and the shown crop
                    ' becomes the whole image so later selections map against it.
                    PIC1.Image = My_Temp_元小
                    プラ_トリミングレクト_元画像サイズ内での位置_今の = New Rectangle(0, 0, My_Temp_元小.Width, My_Temp_元小.Height)

                    コマンドメッセージ切替("マウスで範囲を選択してください")
                    コマンド左強調()
                    Exit Sub
                End If

                プラ_PIC内選択範囲レクト = New Rectangle(プラ_sPos.X, プラ_sPos.Y, My_選択範囲指定幅, My_選択範囲指定高)
            End If

            プラ_トリミングレクト_元画像サイズ内での位置_次の = 選択範囲レクト_指定画像サイズ内での位置(プラ_トリミングレクト_元画像サイズ内での位置_今の, PIC1.Size, プラ_PIC内選択範囲レクト, プラ_m表示倍率)

            ' Fixed-size mode adds buttons to the output menu for changing or leaving the size.
            Bサイズ変更.Visible = プラ指定サイズモードです
            Bサイズ終了.Visible = プラ指定サイズモードです

            CMS範囲選択後.Show(PIC1, New Point(e.X, e.Y))

        End If
    End Sub

    Private Sub PIC1_Paint(ByVal sender As System.Object,
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PIC1.Paint
        ' In full-screen mode a frame covering the form's size marks the capture area.
        If プラ_フルスクリーンモードです Then
            Dim My_拡大用枠 As New Rectangle(0, 0, Me.Width, Me.Height)
            e.Graphics.DrawRectangle(モジュPペン, My_拡大用枠)
        End If
    End Sub


    ''' <summary>
    ''' Inverts the whole source image, so later selection outputs are negative too, and re-crops
    ''' the current view from it.
    ''' </summary>
    Public Sub コマンド色反転()

        プラ_現在表示画面のソース画像 = 色反転(プラ_現在表示画面のソース画像)
        モジュ今表示モニターpx画像 = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の)
        InitializeImage(モジュ今表示モニターpx画像)
        コマンドメッセージ切替("ネガポジ反転しました")


    End Sub

    ''' <summary>
    ''' Converts the whole source image to monochrome and re-crops the current view, so later
    ''' outputs use it too.
    ''' </summary>
    Public Sub コマンドモノクロ変換()

        プラ_現在表示画面のソース画像 = モノクロ変換(プラ_現在表示画面のソース画像)
        モジュ今表示モニターpx画像 = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の)
        InitializeImage(モジュ今表示モニターpx画像)
        コマンドメッセージ切替("モノクロ変換しました")


    End Sub


    ''' <summary>
    ''' Prints the latest selection cropped from the source. If printing throws, the message is
    ''' shown and the form stays open.
    ''' </summary>
    Public Sub コマンド印刷選択範囲()
        If 呼出コマンド設定パネル() = False Then
            Me.Close()
            Exit Sub
        End If

        Dim My_元小 As Image = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_次の)

        Try
            印刷オブジェクト.ノーマル写真印刷(My_元小, プラ縦横指定)
        Catch ex As Exception
            MsgBox("印刷できませんでした。" & vbCrLf & ex.Message)
            Exit Sub
        End Try
        終わっていいですか("選択範囲を印刷しました")

        Exit Sub
    End Sub

    Private Sub T範囲拡大_Click(sender As Object, e As EventArgs) Handles T範囲拡大.Click
        CMSコマンド選択範囲を拡大()
    End Sub

    ''' <summary>
    ''' Highlights the left title and borders, used while the whole or monitor view is shown.
    ''' </summary>
    Public Sub コマンド左強調()
        L右タイトル.BackColor = モジュ基本色
        L右ボーダー左.BackColor = モジュ基本色
        L右ボーダー右.BackColor = モジュ基本色
        L右ボーダー下.BackColor = モジュ基本色

        Lタイトル右下.BackColor = Color.DimGray

        L左タイトル.BackColor = モジュ強調色
        L左ボーダー左.BackColor = モジュ強調色
        L左ボーダー右.BackColor = モジュ強調色
        L左ボーダー下.BackColor = モジュ強調色
    End Sub

    ''' <summary>
    ''' Highlights the right title and borders after zooming into a selection.
    ''' </summary>
    Public Sub コマンド右強調()
        L右タイトル.BackColor = モジュ強調色
        L右ボーダー左.BackColor = モジュ強調色
        L右ボーダー右.BackColor = モジュ強調色
        L右ボーダー下.BackColor = モジュ強調色

        Lタイトル右下.BackColor = モジュ強調色

        L左タイトル.BackColor = モジュ基本色
        L左ボーダー左.BackColor = モジュ基本色
        L左ボーダー右.BackColor = モジュ基本色
        L左ボーダー下.BackColor = モジュ基本色
    End Sub

    ''' <summary>
    ''' Makes the selection the shown crop, so the next selection is mapped inside it.
    ''' </summary>
    Private Sub CMSコマンド選択範囲を拡大()
        プラ_トリミングレクト_元画像サイズ内での位置_今の = プラ_トリミングレクト_元画像サイズ内での位置_次の

        モジュ今表示モニターpx画像 = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の)
        InitializeImage(モジュ今表示モニターpx画像)
        コマンドメッセージ切替("表示範囲または選択範囲で出力できます")

        コマンド右強調()

    End Sub

    ''' <summary>
    ''' Grows the shown crop by up to 100 source pixels on every side, clamped to the image. For
    ''' example, X 50, Y 300, 400×200 in 1920×1080 gives left 0, top 200, width 400+100+50 = 550,
    ''' height 200+100+100 = 400. Both rectangles take the result, so selection outputs match the
    ''' view.
    ''' </summary>
    Public Sub コマンド表示範囲を広げる()
        Dim My_ME_幅 As Integer = プラ_現在表示画面のソース画像.Width
        Dim My_ME_高 As Integer = プラ_現在表示画面のソース画像.Height

        With プラ_トリミングレクト_元画像サイズ内での位置_今の
            Dim My_Lさ As Integer = .X - 100
            If My_Lさ < 0 Then My_Lさ = 0

            Dim My_拡大幅左 As Integer = .X - My_Lさ

            Dim My_Tさ As Integer = .Y - 100
            If My_Tさ < 0 Then My_Tさ = 0

            Dim My_拡大幅上 As Integer = .Y - My_Tさ

            Dim My_Wさ As Integer = .Width + 100 + My_拡大幅左
            If My_Lさ + My_Wさ > My_ME_幅 Then My_Wさ = My_ME_幅 - My_Lさ

            Dim My_Hさ As Integer = .Height + 100 + My_拡大幅上
            If My_Tさ + My_Hさ > My_ME_高 Then My_Hさ = My_ME_高 - My_Tさ

            Dim My_広げた範囲 As New Rectangle(My_Lさ, My_Tさ, My_Wさ, My_Hさ)
            プラ_トリミングレクト_元画像サイズ内での位置_次の = My_広げた範囲
            プラ_トリミングレクト_元画像サイズ内での位置_今の = My_広げた範囲
        End With

        モジュ今表示モニターpx画像 = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の)
        InitializeImage(モジュ今表示モニターpx画像)

    End Sub

    Private Sub 範囲選択パネル_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If My.Settings.閉じる確認をする Then
            ' The auto-close timer is stopped so it cannot tick while the confirmation dialog is
            ' open.
            Timer2.Enabled = False
            Using 確認 As New 確認フォーム
                If 確認.ShowDialog(Me) <> DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End Using
        End If
        ' The maximized state is saved only for the normal window, so full screen does not
        ' overwrite it.
        If プラ_フルスクリーンモードです Then
        Else
            Select Case Me.WindowState
                Case FormWindowState.Maximized
                    My.Settings.判定最大化されました = True
                    My.Settings.Save()
                Case Else
                    My.Settings.判定最大化されました = False
                    My.Settings.Save()
            End Select
        End If

    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs)
        画像表示全体()
    End Sub

    Private Sub B表示範囲印刷_Click(sender As Object, e As EventArgs) Handles B表示範囲印刷.Click
        If MsgBox("現在の表示範囲を印刷しますか？", MsgBoxStyle.YesNo, "確認") = MsgBoxResult.Yes Then

            コマンド印刷表示範囲()
        End If

    End Sub

    ''' <summary>
    ''' Copies the latest selection from the source image at full resolution to the clipboard.
    ''' </summary>
    Public Sub コマンドコピー選択範囲()
        Dim My_元小 As Image = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_次の)
        Clipboard.SetImage(My_元小)

        終わっていいですか("選択範囲をクリップボードにコピーしました")

    End Sub

    ''' <summary>
    ''' Copies the displayed image, which is the current crop at source resolution and not the
    ''' scaled picture in PIC1.
    ''' </summary>
    Public Sub コマンドコピー表示範囲()
        Clipboard.SetImage(モジュ今表示モニターpx画像)

        終わっていいですか("表示画面をクリップボードにコピーしました")
    End Sub

    ''' <summary>
    ''' Saves the selection or the shown image as an image or PDF into today's folder, creating the
    ''' folder if needed. It then opens the folder and returns the file path. On cancel the form
    ''' closes and the Boolean False is returned, which becomes the string "False".
    ''' </summary>
    Public Function コマンド画像保存(選択範囲出力ならtrue As Boolean, PDFです As Boolean) As String
        If 呼出コマンド設定パネル保存前() = False Then
            Me.Close()
            Return False
        End If

        Dim My_保存フォルダパス As String = パス取得今日の保存先フォルダ()
        IO.Directory.CreateDirectory(My_保存フォルダパス)

        Dim My_保存ファイルパス As String = パス取得保存ファイルパス(My_保存フォルダパス, PDFです)

        Dim My_Result As String
        If 選択範囲出力ならtrue Then
            Dim My_元小 As Image = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_次の)
            If PDFです Then
                My_Result = PDF保存(My_元小, My_保存ファイルパス, プラ縦横指定)
            Else
                My_Result = 画像保存(My_元小, My_保存ファイルパス)

            End If
        Else
            If PDFです Then
                My_Result = PDF保存(モジュ今表示モニターpx画像, My_保存ファイルパス, プラ縦横指定)
            Else
                My_Result = 画像保存(モジュ今表示モニターpx画像, My_保存ファイルパス)
            End If
        End If

        ' Starting a folder path opens it in the shell's file browser.
        Process.Start(My_保存フォルダパス)

        終わっていいですか("画像ファイルを保存しました")

        Return My_保存ファイルパス
    End Function

    ''' <summary>
    ''' Shows the pre-print settings panel unless the setting skips it. Cancel closes the form and
    ''' returns False. Otherwise it applies the chosen negative conversion to the source and records
    ''' the paper orientation.
    ''' </summary>
    Public Function 呼出コマンド設定パネル() As Boolean
        If My.Settings.判定直前確認しない Then Return True

        Dim My_Panel As New 設定パネル
        My_Panel.印刷前表示()

        My_Panel.ShowDialog()

        If My_Panel.決定キャンセルです Then
            Me.Close()
            Return False
        Else
            If My_Panel.パブネガポジ反転 Then
                プラ_現在表示画面のソース画像 = 色反転(プラ_現在表示画面のソース画像)
                モジュ今表示モニターpx画像 = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の)
            End If
            プラ縦横指定 = My_Panel.パブ用紙向き
            Return True
        End If

    End Function

    ''' <summary>
    ''' Same as the pre-print panel, but shown in its pre-save layout.
    ''' </summary>
    Public Function 呼出コマンド設定パネル保存前() As Boolean
        If My.Settings.判定直前確認しない Then Return True

        Dim My_Panel As New 設定パネル

        My_Panel.保存前表示()
        My_Panel.ShowDialog()

        If My_Panel.決定キャンセルです Then
            Me.Close()
            Return False
        Else
            If My_Panel.パブネガポジ反転 Then
                プラ_現在表示画面のソース画像 = 色反転(プラ_現在表示画面のソース画像)
                モジュ今表示モニターpx画像 = 無劣化トリミングイメージ(プラ_現在表示画面のソース画像, プラ_トリミングレクト_元画像サイズ内での位置_今の)
            End If
            プラ縦横指定 = My_Panel.パブ用紙向き
            Return True
        End If

    End Function


    ''' <summary>
    ''' Prints the displayed image after the settings panel; a print exception shows a message and
    ''' keeps the form open.
    ''' </summary>
    Public Sub コマンド印刷表示範囲()

        If 呼出コマンド設定パネル() = False Then
            Me.Close()
            Exit Sub
        End If

        Try
            印刷オブジェクト.ノーマル写真印刷(モジュ今表示モニターpx画像, プラ縦横指定)
        Catch ex As Exception
            MsgBox("印刷できませんでした。" & vbCrLf & ex.Message)
            Exit Sub
        End Try
        終わっていいですか("表示画面を印刷しました")

    End Sub

    Public Sub コマンドメッセージ切替(文字列 As String)
        L説明.Text = 文字列
    End Sub

    ''' <summary>
    ''' After an output, full screen always closes. Otherwise the window stays open when the
    ''' checkbox is ticked or 処理後の動作 is 1, and closes for any other value.
    ''' </summary>
    Public Sub 終わっていいですか(文字列 As String)
        If プラ_フルスクリーンモードです Then
            Me.Close()
        Else
            If Ch今回閉じない.Checked = True Then
                Exit Sub
            End If
            Select Case My.Settings.処理後の動作
                Case 0
                    Me.Close()
                Case 1
                    Exit Sub
                Case Else
                    Me.Close()
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Set on the first mouse press on the margin box. Until then, index changes caused by 画面更新
    ''' setting the text are not saved. Once set it stays True.
    ''' </summary>
    Dim 余白変更開始した As Boolean = False
    Private Sub CB余白_MouseDown(sender As Object, e As MouseEventArgs) Handles CB余白.MouseDown
        余白変更開始した = True
    End Sub

    Private Sub CB余白_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB余白.SelectedIndexChanged
        If 余白変更開始した Then
            コマンド余白変更チェック()
        End If
    End Sub

    ''' <summary>
    ''' Maps the chosen label to its number and applies it to all four margins. Text that matches no
    ''' label is ignored.
    ''' </summary>
    Public Sub コマンド余白変更チェック()
        '「余白なし」、「余白5」、「余白10」「余白15」「余白20」「余白25」「余白30」「余白40」「余白50」
        Dim My_選択中余白名 As String = CB余白.Text
        Dim My_選択中余白数値 As Integer

        Select Case My_選択中余白名
            Case "余白なし"
                My_選択中余白数値 = 0
            Case "余白5"
                My_選択中余白数値 = 5
            Case "余白10"
                My_選択中余白数値 = 10
            Case "余白15"
                My_選択中余白数値 = 15
            Case "余白20"
                My_選択中余白数値 = 20
            Case "余白25"
                My_選択中余白数値 = 25
            Case "余白30"
                My_選択中余白数値 = 30
            Case "余白40"
                My_選択中余白数値 = 40
            Case "余白50"
                My_選択中余白数値 = 50
            Case Else
                Exit Sub
        End Select

        My.Settings.余白上 = My_選択中余白数値
        My.Settings.余白下 = My_選択中余白数値
        My.Settings.余白左 = My_選択中余白数値
        My.Settings.余白右 = My_選択中余白数値

        My.Settings.Save()

        画面更新()

    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs)
        コマンド表示範囲を広げる()

    End Sub

    Private Sub ウインドウを閉じるToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ウインドウを閉じるToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 選択範囲を印刷ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 選択範囲を印刷ToolStripMenuItem.Click
        コマンド印刷選択範囲()
    End Sub

    Private Sub B表示範囲画像保存_Click(sender As Object, e As EventArgs) Handles B表示範囲画像保存.Click
        コマンド画像保存(False, False)
    End Sub

    Private Sub 選択範囲をファイル保存ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 選択範囲をファイル保存ToolStripMenuItem.Click
        コマンド画像保存(True, False)
    End Sub

    Private Sub B表示範囲PDF保存_Click(sender As Object, e As EventArgs) Handles B表示範囲PDF保存.Click
        コマンド画像保存(False, True)
    End Sub

    Private Sub 選択範囲をPDF保存ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 選択範囲をPDF保存ToolStripMenuItem.Click
        コマンド画像保存(True, True)
    End Sub

    Private Sub B表示範囲コピー_Click(sender As Object, e As EventArgs) Handles B表示範囲コピー.Click
        コマンドコピー表示範囲()
    End Sub

    Private Sub B保存先を開く_Click(sender As Object, e As EventArgs) Handles B保存先を開く.Click
        共通コマンド保存先開く()
    End Sub

    Private Sub 選択範囲をクリップボードにコピーToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 選択範囲をクリップボードにコピーToolStripMenuItem.Click
        コマンドコピー選択範囲()
    End Sub

    ''' <summary>
    ''' Preset square sizes in source pixels; each also becomes the remembered last size.
    ''' </summary>
    Private Sub Bサイズ16_Click(sender As Object, e As EventArgs) Handles Bサイズ16.Click
        Dim My_サイズ As New Size(16, 16)

        指定サイズモード開始(My_サイズ)
    End Sub

    Private Sub Bサイズ24_Click(sender As Object, e As EventArgs) Handles Bサイズ24.Click
        Dim My_サイズ As New Size(24, 24)

        指定サイズモード開始(My_サイズ)
    End Sub

    Private Sub Bサイズ32_Click(sender As Object, e As EventArgs) Handles Bサイズ32.Click
        Dim My_サイズ As New Size(32, 32)

        指定サイズモード開始(My_サイズ)
    End Sub

    Private Sub Bサイズ48_Click(sender As Object, e As EventArgs) Handles Bサイズ48.Click
        Dim My_サイズ As New Size(48, 48)

        指定サイズモード開始(My_サイズ)
    End Sub

    Private Sub Bサイズ64_Click(sender As Object, e As EventArgs) Handles Bサイズ64.Click
        Dim My_サイズ As New Size(64, 64)

        指定サイズモード開始(My_サイズ)
    End Sub

    Private Sub Bサイズ128_Click(sender As Object, e As EventArgs) Handles Bサイズ128.Click
        Dim My_サイズ As New Size(128, 128)

        指定サイズモード開始(My_サイズ)
    End Sub

    Private Sub Bサイズ256_Click(sender As Object, e As EventArgs) Handles Bサイズ256.Click
        Dim My_サイズ As New Size(256, 256)

        指定サイズモード開始(My_サイズ)
    End Sub

    ''' <summary>
    ''' Opens the size dialog prefilled with the last size. OK saves the new size and starts
    ''' fixed-size mode; cancel changes nothing.
    ''' </summary>
    Public Sub コマンドその他のサイズで切抜き開始()
        Dim My_サイズフォーム As New 切抜サイズフォーム(My.Settings.前回切抜幅, My.Settings.前回切抜高)
        My_サイズフォーム.ShowDialog()

        If My_サイズフォーム.OKです Then
            My.Settings.前回切抜幅 = My_サイズフォーム.決定幅
            My.Settings.前回切抜高 = My_サイズフォーム.決定高
            My.Settings.Save()
            コマンド前回サイズで切抜き開始()
        Else
        End If
    End Sub

    Public Sub コマンド前回サイズで切抜き開始()
        Dim My_サイズ As New Size(My.Settings.前回切抜幅, My.Settings.前回切抜高)
        指定サイズモード開始(My_サイズ)
    End Sub

    Private Sub Bサイズ他_Click(sender As Object, e As EventArgs) Handles Bサイズ他.Click
        コマンドその他のサイズで切抜き開始()
    End Sub

    Private Sub B前回サイズ_Click(sender As Object, e As EventArgs) Handles B前回サイズ.Click
        コマンド前回サイズで切抜き開始()
    End Sub

    ''' <summary>
    ''' Puts the -1 markers back; the rubber band then uses the dragged rectangle again.
    ''' </summary>
    Public Sub コマンドサイズ指定モード終了()
        プラ指定サイズモードです = False
        プラ指定幅 = -1
        プラ指定高 = -1
        プラ描画幅 = -1
        プラ描画高 = -1
    End Sub

    Private Sub Bサイズ終了_Click(sender As Object, e As EventArgs) Handles Bサイズ終了.Click
        コマンドサイズ指定モード終了()
    End Sub

    ''' <summary>
    ''' Puts the instruction text back whenever the output menu closes, whether or not a command
    ''' ran.
    ''' </summary>
    Private Sub CMS範囲選択後_Closing(sender As Object, e As ToolStripDropDownClosingEventArgs) Handles CMS範囲選択後.Closing
        コマンドメッセージ切替("左のボタンで画面を切り替えて、マウスで範囲を選択してください")
    End Sub

    ''' <summary>
    ''' Refreshes the last-size label before showing the size menu at the cursor's screen position.
    ''' </summary>
    Public Sub 呼出コマンドCMS右クリ()
        B前回サイズ.Text = "前回サイズで選択_" & My.Settings.前回切抜幅.ToString() & "×" & My.Settings.前回切抜高.ToString()

        CMS右クリック.Show(Cursor.Position)

    End Sub


    Private Sub Bサイズ変更_Click(sender As Object, e As EventArgs) Handles Bサイズ変更.Click
        呼出コマンドCMS右クリ()
    End Sub

    ''' <summary>
    ''' The image type is applied on MouseDown; these Click handlers only write a trace line.
    ''' </summary>
    Private Sub R種類0_Click(sender As Object, e As EventArgs) Handles R種類0.Click
        Console.WriteLine("画像選択クリック0")
    End Sub

    Private Sub R種類1_Click(sender As Object, e As EventArgs) Handles R種類1.Click
        Console.WriteLine("画像選択クリック1")
    End Sub

    Private Sub R種類2_Click(sender As Object, e As EventArgs) Handles R種類2.Click
        Console.WriteLine("画像選択クリック2")
    End Sub

    Private Sub 画像選択3_Click(sender As Object, e As EventArgs)
        Console.WriteLine("画像選択クリック3")
    End Sub

    Private Sub R種類0_MouseDown(sender As Object, e As MouseEventArgs) Handles R種類0.MouseDown
        Console.WriteLine("画像選択まうすだ０")
        画像種類セット(0)
    End Sub
    Private Sub R種類1_MouseDown(sender As Object, e As MouseEventArgs) Handles R種類1.MouseDown
        Console.WriteLine("画像選択まうすだ１")
        画像種類セット(1)
    End Sub
    Private Sub R種類2_MouseDown(sender As Object, e As MouseEventArgs) Handles R種類2.MouseDown
        Console.WriteLine("画像選択まうすだ２")
        画像種類セット(2)
    End Sub


    ''' <summary>
    ''' Scrolling up returns to the whole view; any negative delta widens the crop by 100 pixels per
    ''' side, and a zero delta does nothing.
    ''' </summary>
    Private Sub PIC1_MouseWheel(sender As Object, e As MouseEventArgs) Handles PIC1.MouseWheel
        If e.Delta > 0 Then
            画像表示全体()
        Else
            If (e.Delta < 0) Then
                コマンド表示範囲を広げる()
            ElseIf (e.Delta = 1) Then
                コマンド表示範囲を広げる()
            ElseIf (e.Delta = 3) Then
                コマンド表示範囲を広げる()
            ElseIf (e.Delta = 6) Then
                コマンド表示範囲を広げる()
            ElseIf (e.Delta = 9) Then
                コマンド表示範囲を広げる()
            ElseIf (e.Delta = 12) Then
                コマンド表示範囲を広げる()
            End If
        End If
    End Sub

    Private Sub ネガポジ反転ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ネガポジ反転ToolStripMenuItem.Click
        コマンド色反転()
    End Sub

    Private Sub モノクロ変換ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles モノクロ変換ToolStripMenuItem.Click
        コマンドモノクロ変換()
    End Sub

    Private Sub 閉じてやりなおしToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 閉じてやりなおしToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 保存して落書きToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存して落書きToolStripMenuItem.Click
        共通コマンド落書きソフトダウンロード()
    End Sub

    Private Sub B落書き_Click(sender As Object, e As EventArgs) Handles B落書き.Click
        共通コマンド落書きソフトダウンロード()
    End Sub

    ''' <summary>
    ''' Form.ActiveForm is Nothing while another application has focus, so hovering only reactivates
    ''' this form when the program is already in front.
    ''' </summary>
    Private Sub PIC1_MouseHover(sender As Object, e As EventArgs) Handles PIC1.MouseHover
        If IsNothing(Form.ActiveForm) Then
        Else
            Me.Activate()
        End If
    End Sub
End Class
