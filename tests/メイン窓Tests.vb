Imports System.Runtime.InteropServices

''' <summary>
''' Drives the main window through its buttons, menus and private handlers, while timers set by 答える
''' answer the modal windows it opens.
''' </summary>
Public Class メイン窓Tests
    ''' <summary>The main window after its start, the intro window already seen.</summary>
    Shared Function 開いた窓() As メイン窓
        設定初期化()
        ' Set so that the intro window, which the start-up test answers, need not be answered
        ' here.
        My.Settings.初期画面表示しない = True
        Dim 窓 = 片付け付き(New メイン窓())
        窓.Show()
        ' DoEvents lets the queued start-up work run before the test acts.
        Application.DoEvents()
        Return 窓
    End Function

    <Fact>
    Sub 起動_メイン窓がバージョン付きの題で作られる()
        設定初期化()
        Dim アプリ As New My.MyApplication()
        内部(アプリ, "OnCreateMainForm")
        Using 窓 As Form = 片付け付き(CType(内部(アプリ, "MainForm"), Form))
            Assert.IsType(Of メイン窓)(窓)
            Dim 版 = GetType(メイン窓).Assembly.GetName().Version.ToString()
            Assert.Equal("画面そのまま印刷。。。＿VER" & 版, 窓.Text)
        End Using
    End Sub

    <Fact>
    Sub 起動_初回は初期窓のはじめるを保存し_キーを登録する()
        設定初期化()
        答える(Of 初期窓)(Sub(f) f.Bはじめる.PerformClick())
        Using 窓 = 片付け付き(New メイン窓())
            窓.Show()
            Application.DoEvents()
            Assert.True(My.Settings.初期画面表示しない)
            Assert.NotNull(内部(窓, "hotkeySTART"))
        End Using
    End Sub

    <Fact>
    Sub ホットキー_番号ごとの表示と登録_不明な番号は1に戻す()
        設定初期化()
        My.Settings.初期画面表示しない = True
        My.Settings.ホットキー番号 = 6
        Using 窓 = 片付け付き(New メイン窓())
            窓.Show()
            Application.DoEvents()
            Assert.EndsWith("Ctrl+Shift+Z", 窓.TBスタート今すぐ.Text)
            Assert.EndsWith("Ctrl+Shift+X", 窓.TBスタートフルスクリーン.Text)
            Dim キー As HotKey = 内部(窓, "hotkeySTART")
            ' WM_HOTKEY's lParam holds the modifier flags in the low word and the key in the high
            ' word, so 6 is Ctrl with Shift and Z sits from bit 16.
            Assert.Equal(New IntPtr(6 Or (CInt(Keys.Z) << 16)), キー.LParam)
        End Using
        ' An unknown number shows the Ctrl+F7 texts, registers no hotkey and writes 1 back to the
        ' setting.
        My.Settings.ホットキー番号 = 9
        Using 窓 = 片付け付き(New メイン窓())
            窓.Show()
            Application.DoEvents()
            Assert.EndsWith("Ctrl+F7", 窓.TBスタート今すぐ.Text)
            Assert.Null(内部(窓, "hotkeySTART"))
            Assert.Equal(1, My.Settings.ホットキー番号)
        End Using
    End Sub

    <Fact>
    Sub 今すぐスキャン_画面を取り込み範囲選択画面に全体を出す()
        Using 窓 = 開いた窓()
            Dim 見た As Size
            答える(Of 範囲選択パネル)(Sub(p)
                                   見た = モジュ今表示モニターpx画像.Size
                                   p.Close()
                               End Sub)
            窓.TBスタート今すぐ.PerformClick()
            ' The captured image must be as large as the primary screen's bounds.
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, 見た)
        End Using
    End Sub

    <Fact>
    Sub タイマースキャン_選んだ秒から数え終わるとスキャン_ボタンで取りやめ()
        Using 窓 = 開いた窓()
            モジュ全体スキャン = Nothing
            Dim 始め As String = Nothing
            答える(Of タイマー窓)(Sub(t)
                                  始め = t.L残時間.Text
                                  ' Any other start is cancelled, as one from 0 or below never ends on its own.
                                  If 始め <> "3" Then t.Bキャンセル.PerformClick()
                              End Sub)
            答える(Of 範囲選択パネル)(Sub(p) p.Close())
            窓.CMSタイマー3.PerformClick()
            ' The timer window must open at the chosen 3 seconds; after the countdown a scan has
            ' been made and タイマー時間 is 0 again.
            Assert.Equal("3", 始め)
            Assert.NotNull(モジュ全体スキャン)
            Assert.Equal(0, My.Settings.タイマー時間)

            モジュ全体スキャン = Nothing
            答える(Of タイマー窓)(Sub(t) t.Bキャンセル.PerformClick())
            窓.CMSタイマー1.PerformClick()
            ' A cancelled countdown leaves no scan.
            Assert.Null(モジュ全体スキャン)
        End Using
    End Sub

    ''' <summary>
    ''' These libc calls send standard error into a temporary file and back.
    ''' </summary>
    <DllImport("libc")>
    Shared Function dup(fd As Integer) As Integer
    End Function
    <DllImport("libc")>
    Shared Function dup2(fd As Integer, fd2 As Integer) As Integer
    End Function
    <DllImport("libc", EntryPoint:="open", CharSet:=CharSet.Ansi)>
    Shared Function 開く(パス As String, 指定 As Integer, 権限 As Integer) As Integer
    End Function
    <DllImport("libc")>
    Shared Function close(fd As Integer) As Integer
    End Function

    <Fact>
    Sub フルスクリーンスキャン_メニューとホットキー2でWin_Shift_Sを送る()
        Using 窓 = 開いた窓()
            Dim ファイル = IO.Path.GetTempFileName()
            ' Standard error is saved in 元 and replaced by the temp file, so each keybd_event line
            ' the program writes can be read back; Finally restores it even if a click throws.
            Dim 元 = dup(2)
            Dim 先 = 開く(ファイル, &H241, &O644)
            dup2(先, 2)
            close(先)
            Try
                窓.TBスタートフルスクリーン.PerformClick()
                ' 0x312 is WM_HOTKEY; the message carries the registered full-screen hotkey's
                ' lParam, as Windows would send it on the key press.
                Dim キー As HotKey = 内部(窓, "hotkeyFULL")
                内部(窓, "WndProc", Message.Create(窓.Handle, &H312, IntPtr.Zero, キー.LParam))
            Finally
                dup2(元, 2)
                close(元)
            End Try
            Dim 一回 = {"0x5B down", "0x10 down", "0x53 down", "0x5B up", "0x10 up", "0x53 up"}
            ' Win, Shift and S go down and then up, once for the menu button and once for the
            ' hotkey.
            Assert.Equal(一回.Concat(一回).Select(Function(s) "keybd_event vk=" & s), IO.File.ReadAllLines(ファイル))
        End Using
    End Sub

    <Fact>
    Sub 保存先を開く_今日のフォルダがなければ作る()
        Using 窓 = 開いた窓()
            My.Settings.保存先 = 2
            Dim フォルダ = パス取得今日の保存先フォルダ()
            ' The folder is removed first, so that only the menu command can create it.
            If IO.Directory.Exists(フォルダ) Then IO.Directory.Delete(フォルダ, True)
            ' Mono cannot open a folder: the program says so.
            メッセージに答える()
            窓.保存先を開くToolStripMenuItem.PerformClick()
            Assert.True(IO.Directory.Exists(フォルダ))
        End Using
    End Sub

    <Fact>
    Sub 設定_メニューから設定パネルで変えた設定が残る()
        Using 窓 = 開いた窓()
            答える(Of 設定パネル)(Sub(p)
                                 内部(p, "CB余白_MouseDown", p.CB余白, Nothing)
                                 p.CB余白.SelectedItem = "余白30"
                                 p.Bボタンモノクロ.PerformClick()
                                 内部(p, "Ch起動直後トレイ_MouseDown", p.Ch起動直後トレイ, Nothing)
                                 p.B次へ.PerformClick()
                             End Sub)
            窓.設定ToolStripMenuItem.PerformClick()
            ' Choosing 余白30 sets the top and right margins to 30; the monochrome button and the
            ' tray check box are saved too, and the main window stays open.
            Assert.Equal((30, 30, True, True), (My.Settings.余白上, My.Settings.余白右, My.Settings.判定モノクロです, My.Settings.判定起動直後トレイ))
            Assert.False(窓.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub メニュー_ボタンとトレイで開き_トレイからはマウスが離れると閉じ_最小化と終了()
        Using 窓 = 開いた窓()
            窓.TB01タイマー.PerformClick()
            Assert.True(窓.CMSメイン.Visible)
            内部(窓, "CMSメイン_MouseLeave", 窓.CMSメイン, EventArgs.Empty)
            ' Opened from the button, the menu stays when the mouse leaves; opened from the tray
            ' icon, it closes.
            Assert.True(窓.CMSメイン.Visible)
            窓.CMSメイン.Close()
            内部(窓, "NotifyIcon1_MouseClick", 窓.NotifyIcon1, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Assert.True(窓.CMSメイン.Visible)
            内部(窓, "CMSメイン_MouseLeave", 窓.CMSメイン, EventArgs.Empty)
            Assert.False(窓.CMSメイン.Visible)
            窓.TBタスクトレイ.PerformClick()
            ' Sending to the tray hides the window, and 終了 disposes it.
            Assert.False(窓.Visible)
            窓.終了ToolStripMenuItem.PerformClick()
            Assert.True(窓.IsDisposed)
        End Using
    End Sub
End Class
