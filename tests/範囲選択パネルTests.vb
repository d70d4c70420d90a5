Imports System.ComponentModel
Imports System.Text.RegularExpressions

Public Class 範囲選択パネルTests
    ''' <summary>The scan screen as メイン窓 opens it, on a scan of 200×100 (its active window 50×40).</summary>
    Friend Shared Function 開いた画面() As 範囲選択パネル
        設定初期化()
        モジュ全体スキャン = 画像処理Tests.模様(200, 100)
        モジュ活動スキャン = 画像処理Tests.模様(50, 40)
        ' The settings reset and both scans come first, so every test starts from the same
        ' defaults and the same pattern images. The panel first shows the 200×100 full scan.
        Dim 画面 As New 範囲選択パネル(False)
        画面.Show()
        Return 画面
    End Function

    Shared Function 倍率(画面 As 範囲選択パネル) As Double
        ' Tests multiply scan coordinates by this scale to get PIC coordinates for their drags.
        Return 内部(画面, "プラ_m表示倍率")
    End Function

    ''' <summary>A left drag on the shown image from (x1, y1) to (x2, y2).</summary>
    Shared Sub ドラッグ(画面 As 範囲選択パネル, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
        内部(画面, "PIC1_MouseDown", 画面.PIC1, New MouseEventArgs(MouseButtons.Left, 1, x1, y1, 0))
        内部(画面, "PIC1_MouseMove", 画面.PIC1, New MouseEventArgs(MouseButtons.Left, 0, x2, y2, 0))
        内部(画面, "PIC1_MouseUp", 画面.PIC1, New MouseEventArgs(MouseButtons.Left, 1, x2, y2, 0))
    End Sub

    Shared Function 今日のファイル() As String()
        Dim フォルダ = パス取得今日の保存先フォルダ()
        ' A folder that does not exist yet yields an empty list, so the before-and-after
        ' difference in the save tests still works on the first save of the day.
        Return If(IO.Directory.Exists(フォルダ), IO.Directory.GetFiles(フォルダ), New String() {})
    End Function

    <Fact>
    Sub 表示_全体と活動画面とモニターごとの倍率()
        Using 画面 = 開いた画面()
            Assert.Equal(New Size(200, 100), モジュ今表示モニターpx画像.Size)
            画面.B画面2.PerformClick()
            ' B画面2 swaps the full scan for the 50×40 active-window scan.
            Assert.Equal(New Size(50, 40), モジュ今表示モニターpx画像.Size)
            画面.B画面3.PerformClick()
            ' B画面3 opens the resolution panel, and B150 stores 150 in the first monitor's entry.
            ' The shown image becomes the primary screen bounds times 3/2 with integer division,
            ' so 1920×1080 becomes 2880×1620.
            Assert.True(画面.PN解像度.Visible)
            画面.B150.PerformClick()
            Assert.Equal(150, オリジナル.Default.モニタリスト(0).表示倍率)
            Dim 枠 = Screen.PrimaryScreen.Bounds
            Assert.Equal(New Size(枠.Width * 3 \ 2, 枠.Height * 3 \ 2), モジュ今表示モニターpx画像.Size)

            ' With the monochrome setting on, showing the monitor image again gives grey pixels
            ' with R = G = B.
            My.Settings.判定モノクロです = True
            画面.B画面3.PerformClick()
            Dim 灰 = CType(モジュ今表示モニターpx画像, Bitmap).GetPixel(15, 3)
            Assert.True(灰.R = 灰.G AndAlso 灰.G = 灰.B)
        End Using
    End Sub

    <Fact>
    Sub 範囲選択_メニューから拡大し_小さなドラッグで戻り_ホイールで広げて全体()
        Using 画面 = 開いた画面()
            Dim m = 倍率(画面)
            ドラッグ(画面, CInt(20 * m), CInt(10 * m), CInt(80 * m), CInt(40 * m))
            ' A drag from scan point (20, 10) to (80, 40) opens the after-selection menu.
            Assert.True(画面.CMS範囲選択後.Visible)
            画面.T範囲拡大.PerformClick()
            ' Enlarging shows the 60×30 cut, and its first pixel comes from source (20, 10): (200,
            ' 100, 100).
            Assert.Equal(New Size(60, 30), モジュ今表示モニターpx画像.Size)
            Assert.Equal(Color.FromArgb(255, 200, 100, 100), CType(モジュ今表示モニターpx画像, Bitmap).GetPixel(0, 0))
            内部(画面, "PIC1_MouseWheel", 画面.PIC1, New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
            Assert.Equal(New Size(180, 100), モジュ今表示モニターpx画像.Size)

            ドラッグ(画面, 30, 30, 31, 31)
            ' A one-pixel drag does not count as a selection. The scale goes back to 1 and the
            ' trimming rectangle to the whole scan.
            Assert.Equal(1.0, 倍率(画面))
            Assert.Equal(New Rectangle(0, 0, 200, 100), 内部(画面, "プラ_トリミングレクト_元画像サイズ内での位置_今の"))

            画面.T範囲拡大.PerformClick()
            内部(画面, "PIC1_MouseWheel", 画面.PIC1, New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
            ' A wheel delta of +120 after enlarging brings back the whole 200×100 scan.
            Assert.Equal(New Size(200, 100), モジュ今表示モニターpx画像.Size)
        End Using
    End Sub

    <Fact>
    Sub コピー_選択範囲と表示範囲をクリップボードへ_出力後に閉じる()
        Using 画面 = 開いた画面()
            Dim m = 倍率(画面)
            ドラッグ(画面, 0, 0, CInt(30 * m), CInt(20 * m))
            画面.Ch今回閉じない.Checked = True
            Clipboard.Clear()
            画面.選択範囲をクリップボードにコピーToolStripMenuItem.PerformClick()
            Assert.True(Clipboard.ContainsImage())
            画面.Ch今回閉じない.Checked = False
            Clipboard.Clear()
            画面.B表示範囲コピー.PerformClick()
            Assert.True(Clipboard.ContainsImage())
            Assert.True(画面.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub 画像保存_今日のフォルダに番号付きの名前と種類番号の形式で()
        Using 画面 = 開いた画面()
            Dim m = 倍率(画面)
            ドラッグ(画面, 0, 0, CInt(30 * m), CInt(20 * m))
            ' Type number 1 produces a BMP, and serial 7 is written as three digits, "007",
            ' followed by fourteen digits.
            My.Settings.種類番号 = 1
            My.Settings.出力通し番号 = 7
            Dim 前 = 今日のファイル()
            ' Mono cannot open the folder afterwards (Process.Start of a folder throws there).
            Assert.Throws(Of Win32Exception)(Sub() 画面.選択範囲をファイル保存ToolStripMenuItem.PerformClick())
            ' Single requires exactly one new file in today's folder. Reading through a
            ' MemoryStream leaves the file unlocked.
            Dim 新 = 今日のファイル().Except(前).Single()
            Assert.Matches("^画面スキャン007_\d{14}\.bmp$", IO.Path.GetFileName(新))
            Using 画像 = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(新)))
                Assert.Equal(Imaging.ImageFormat.Bmp, 画像.RawFormat)
                ' The file is 30×20, the drag measured in scan pixels, so the display scale has
                ' been undone.
                Assert.Equal(New Size(30, 20), 画像.Size)
            End Using
        End Using
    End Sub

    <Fact>
    Sub PDF保存_PDFプリンタが今日のフォルダに書き_表示画像と次の印刷のプリンタは残る()
        Using 画面 = 開いた画面()
            Dim 前 = 今日のファイル()
            モジュ_PD.PrinterSettings.PrinterName = "PDF"
            ' The PDF lands in today's folder and is not empty.
            Assert.Throws(Of Win32Exception)(Sub() 画面.B表示範囲PDF保存.PerformClick())
            Dim 新 = 今日のファイル().Except(前).Single()
            Assert.Matches("^画面スキャン\d{3}_\d{14}\.pdf$", IO.Path.GetFileName(新))
            Assert.True(New IO.FileInfo(新).Length > 0)
            ' Afterwards the printer name is still "PDF" and PrintToFile is back to False, so the
            ' next print goes to the chosen printer. The shown image is also unchanged.
            Assert.Equal(("PDF", False), (モジュ_PD.PrinterSettings.PrinterName, モジュ_PD.PrinterSettings.PrintToFile))
            Assert.Equal(New Size(200, 100), モジュ今表示モニターpx画像.Size)
        End Using
    End Sub

    <Fact>
    Sub 印刷_選んだプリンタへ用紙と向きを渡す()
        Using 画面 = 開いた画面()
            ' Paper number 2 is chosen before printing. The queued answers accept the question,
            ' the print dialog and the page setup dialog in that order.
            My.Settings.印刷用紙番号 = 2
            メッセージに答える("Yes")
            Dim 選んだ As String = Nothing
            答える(Function(f) f.Text = "Print", Sub(f) ボタン(f, "OK").PerformClick())
            ' Mono lists A3 and A4 as Custom paper, so the page setup dialog follows.
            答える(Function(f) f.Text = "Page Setup", Sub(f) ボタン(f, "OK").PerformClick())
            画面.B表示範囲印刷.PerformClick()
            ' After printing, the page is landscape, the printer is remembered in モジュ前回プリンタ, and
            ' the panel is closed.
            Assert.True(モジュ_PD.DefaultPageSettings.Landscape)
            Assert.Equal(モジュ_PD.PrinterSettings.PrinterName, モジュ前回プリンタ)
            Assert.True(画面.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub 印刷の向き_縦は縦_横は横_自動は画像の形()
        設定初期化()
        ' Each tuple holds the orientation, the image width and height, and the expected Landscape
        ' value. タテ stays portrait even for a wide image, ヨコ stays landscape even for a tall one,
        ' and -1 follows the shape, so the tall 100×200 image prints portrait.
        For Each 場合 In {(縦横指定.タテ, 200, 100, False), (縦横指定.ヨコ, 100, 200, True), (-1, 100, 200, False)}
            印刷オブジェクト.PDFで印刷(New Bitmap(場合.Item2, 場合.Item3), IO.Path.GetTempFileName(), 場合.Item1)
            Assert.Equal(場合.Item4, モジュ_PD.DefaultPageSettings.Landscape)
        Next
    End Sub

    <Fact>
    Sub 出力前の設定パネル_向きと反転を受け取る_キャンセルで閉じる()
        Using 画面 = 開いた画面()
            ' Turning off 判定直前確認しない lets the settings panel appear before output.
            My.Settings.判定直前確認しない = False
            Dim 見えた As Boolean
            答える(Of 設定パネル)(Sub(p)
                                 見えた = p.G向き.Visible
                                 内部(p, "R縦横ヨコ_MouseDown", p.R縦横ヨコ, Nothing)
                                 内部(p, "Chネガポジ反転_MouseDown", p.Chネガポジ反転, Nothing)
                                 p.B次へ.PerformClick()
                             End Sub)
            Assert.True(画面.呼出コマンド設定パネル())
            Assert.True(見えた)
            ' Choosing ヨコ sets the orientation to 1. Inversion turns pixel (0, 0), which is (0, 0,
            ' 100), into (255, 255, 155).
            Assert.Equal(1, 内部(画面, "プラ縦横指定"))
            Assert.Equal(Color.FromArgb(255, 255, 255, 155), CType(モジュ今表示モニターpx画像, Bitmap).GetPixel(0, 0))

            答える(Of 設定パネル)(Sub(p)
                                 見えた = p.G形式.Visible
                                 p.Bキャンセル.PerformClick()
                             End Sub)
            ' The before-save variant shows the format group instead. Cancel returns False and
            ' closes the scan panel.
            Assert.False(画面.呼出コマンド設定パネル保存前())
            Assert.True(見えた)
            Assert.True(画面.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub 指定サイズ選択_固定サイズとその他のサイズと前回サイズ()
        Using 画面 = 開いた画面()
            Dim m = 倍率(画面)
            画面.Bサイズ32.PerformClick()
            ドラッグ(画面, 0, 0, 10, 10)
            画面.T範囲拡大.PerformClick()
            Assert.Equal(New Size(32, 32), モジュ今表示モニターpx画像.Size)
            Assert.Equal(32, My.Settings.前回切抜幅)

            答える(Of 切抜サイズフォーム)(Sub(f)
                                      f.N幅.Value = 40
                                      f.N高.Value = 30
                                      f.BOK.PerformClick()
                                  End Sub)
            画面.Bサイズ他.PerformClick()
            ' OK in the size form stores 40×30, Cancel keeps the previous size, and B前回サイズ then
            ' draws 40 pixels times the current scale.
            Assert.Equal((40, 30), (My.Settings.前回切抜幅, My.Settings.前回切抜高))
            答える(Of 切抜サイズフォーム)(Sub(f) f.Bキャンセル.PerformClick())
            画面.Bサイズ他.PerformClick()
            Assert.Equal((40, 30), (My.Settings.前回切抜幅, My.Settings.前回切抜高))
            画面.B前回サイズ.PerformClick()
            Assert.Equal(CInt(40 * 倍率(画面)), 内部(画面, "プラ描画幅"))
        End Using
    End Sub

    <Fact>
    Sub 切抜サイズ_5から1000の外は初期値エラー()
        メッセージに答える()
        ' Sizes must lie between 5 and 1000. A width of 1001 and a height of 4 make the form fail,
        ' while the limits 1000 and 5 are accepted as given.
        Using f As New 切抜サイズフォーム(1001, 4)
            Assert.False(f.OKです)
        End Using
        Using f As New 切抜サイズフォーム(1000, 5)
            Assert.Equal((1000D, 5D), (f.N幅.Value, f.N高.Value))
        End Using
    End Sub

    <Fact>
    Sub ネガポジ反転とモノクロ変換()
        Using 画面 = 開いた画面()
            画面.ネガポジ反転ToolStripMenuItem.PerformClick()
            ' Inverting pixel (15, 3), which is (150, 30, 100), gives (105, 225, 155). Monochrome
            ' then turns it grey.
            Assert.Equal(Color.FromArgb(255, 105, 225, 155), CType(モジュ今表示モニターpx画像, Bitmap).GetPixel(15, 3))
            画面.モノクロ変換ToolStripMenuItem.PerformClick()
            Dim 灰 = CType(モジュ今表示モニターpx画像, Bitmap).GetPixel(15, 3)
            Assert.True(灰.R = 灰.G AndAlso 灰.G = 灰.B)
        End Using
    End Sub

    <Fact>
    Sub 画面上の出力設定()
        Using 画面 = 開いた画面()
            内部(画面, "CB余白_MouseDown", 画面.CB余白, Nothing)
            画面.CB余白.SelectedItem = "余白30"
            ' The chosen margin is written to all four sides.
            Assert.Equal({30, 30, 30, 30}, {My.Settings.余白上, My.Settings.余白下, My.Settings.余白左, My.Settings.余白右})
            内部(画面, "CH明るめ印刷する_Click", 画面.CH明るめ印刷する, Nothing)
            画面.R用紙A3タテ.PerformClick()
            画面.B保存先2ドキュ.PerformClick()
            内部(画面, "R種類2_MouseDown", 画面.R種類2, Nothing)
            Assert.Equal((True, 2, 2, 2), (My.Settings.判定明るめ印刷する, My.Settings.印刷用紙番号, My.Settings.保存先, My.Settings.種類番号))
            画面.Bボタンモノクロ.PerformClick()
            Assert.True(My.Settings.判定モノクロです)
            Dim 灰 = CType(モジュ今表示モニターpx画像, Bitmap).GetPixel(15, 3)
            Assert.True(灰.R = 灰.G AndAlso 灰.G = 灰.B)

            My.Settings.余白上 = 7
            画面.画面更新()
            ' A stored top margin of 7 is not one of the offered margins, so the refresh shows
            ' 余白15 and writes 15 to the sides.
            Assert.Equal(("余白15", 15), (画面.CB余白.Text, My.Settings.余白右))

            画面.Ch今回閉じない.Checked = True
            画面.終わっていいですか("")
            ' With Ch今回閉じない checked, the end-of-output check leaves the panel open.
            Assert.False(画面.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub 閉じる_Escを2回で閉じる()
        Using 画面 = 開いた画面()
            Dim Esc As New KeyEventArgs(Keys.Escape)
            内部(画面, "範囲選択パネル_KeyDown", 画面, Esc)
            ' The first Escape does not close the panel; the second one does.
            Assert.False(画面.IsDisposed)
            内部(画面, "範囲選択パネル_KeyDown", 画面, Esc)
            Assert.True(画面.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub 閉じる確認_いいえで残り_はいと今後確認しないで閉じて次から聞かない()
        Using 画面 = 開いた画面()
            My.Settings.閉じる確認をする = True
            答える(Of 確認フォーム)(Sub(f) f.Bいいえ.PerformClick())
            画面.ウインドウを閉じるToolStripMenuItem.PerformClick()
            ' Answering いいえ keeps the panel open with Timer2 stopped.
            Assert.False(画面.IsDisposed)
            Assert.False(画面.Timer2.Enabled)

            答える(Of 確認フォーム)(Sub(f)
                                  f.Ch今後.Checked = True
                                  f.Bはい.PerformClick()
                              End Sub)
            画面.Close()
            Assert.True(画面.IsDisposed)
            ' はい with Ch今後 checked closes the panel and clears the setting, so the next panel
            ' below closes without any answer queued.
            Assert.False(My.Settings.閉じる確認をする)
        End Using
        Using 次の = New 範囲選択パネル(False)
            次の.Show()
            次の.Close()
            Assert.True(次の.IsDisposed)
        End Using
    End Sub
End Class
