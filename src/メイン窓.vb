''' <summary>
''' The main window of a screen-capture tool: the constructor ends the process if another process
''' with the same name is running, and it can reset stored settings when Shift is held at startup.
''' When the window is shown, it registers two global hotkeys chosen by ホットキー番号, and WndProc routes
''' them to one of two capture paths. One path uses PrintScreen and Alt+PrintScreen through the
''' clipboard and then opens a range-selection dialog; the other sends Win+Shift+S. Buttons, the
''' tray icon and a context menu with countdown delays reach the same commands, and one shared flag
''' blocks new captures and menu opens while the selection dialog is open.
''' </summary>
Public Class メイン窓

    ''' <summary>
    ''' Mirrors Visible: コマンド最小化 sets it to False and コマンド元の大きさに戻す sets it to True before each
    ''' assigns it to Visible.
    ''' </summary>
    Private 判定外で常駐 As Boolean = True
    ''' <summary>
    ''' Records that the previous capture attempt failed all three retries. A second total failure
    ''' in a row ends the process instead of asking the user to retry, and any successful capture
    ''' sets it back to False.
    ''' </summary>
    Private 連続失敗 As Boolean = False

    ''' <summary>
    ''' True only while the range-selection dialog is open, because Finally clears it. WndProc,
    ''' コマンドクリップスタート, コマンドタイマースタート and 呼び出しコマンドCMS all return early while it is set.
    ''' </summary>
    Private プラ二重起動防止スキャン中です As Boolean = False

    ''' <summary>
    ''' Win32 keybd_event, used only to synthesize the Win+Shift+S key presses in コマンドいますぐスキャン.
    ''' </summary>
    Declare Sub keybd_event Lib "user32" (
    ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer)

    ''' <summary>
    ''' Set in メイン窓_Shown when shortcuts are enabled, so that Closing unregisters only the hotkeys
    ''' that this run created.
    ''' </summary>
    Private 今回登録した As Boolean = False

    ''' <summary>
    ''' WndProc tells these apart by comparing the message LParam with each one's LParam. START
    ''' leads to the clipboard capture path and FULL to the Win+Shift+S path.
    ''' </summary>
    Private hotkeySTART As HotKey
    Private hotkeyFULL As HotKey

    ''' <summary>
    ''' Records whether the context menu was opened from the tray icon, because only then does
    ''' leaving the menu with the mouse close it.
    ''' </summary>
    Private タスクトレイから呼び出し As Boolean = False

    ''' <summary>
    ''' The duplicate-instance check runs before InitializeComponent, so a second copy shows its
    ''' notice and ends without building its own window.
    ''' </summary>
    Public Sub New()
        Dim プロセス As Process()
        Dim 自分自身のプロセス名 As String
        自分自身のプロセス名 = Process.GetCurrentProcess.ProcessName
        プロセス = Process.GetProcessesByName(自分自身のプロセス名)
        ' GetProcessesByName includes the current process, so an upper bound above 0 means another
        ' match exists; for example, two running copies give UBound 1 and the new one exits.
        If UBound(プロセス) > 0 Then
            Dim 待機フォーム As New タスクトレイに入りますフォーム("＃二重起動を感知しましたので終了します", 1500)
            待機フォーム.ShowDialog()
            待機フォーム.Dispose()
            End
        End If
        InitializeComponent()
        Dim assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim assemblyVersion As System.Version = assembly.GetName.Version
        Dim assemblyVersionString As String = "VER" & assemblyVersion.ToString
        Me.Text = "画面そのまま印刷。。。＿" & assemblyVersionString
        Tバージョン.Text = "画面そのまま印刷。" & assemblyVersionString
        ' The renderer is set on ToolStripManager, so it applies to every ToolStrip in the
        ' application, not just this form.
        ToolStripManager.Renderer = New ToolStripProfessionalRenderer(New CustomProfessionalRenderer())
        初期セットアイテム達()
        ' Holding Shift during startup resets both My.Settings and オリジナル.Default and saves them
        ' before 画面更新 and メイン窓_Shown read any setting.
        If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            My.Settings.Reset()
            My.Settings.Save()
            オリジナル.Default.Reset()
            オリジナル.Default.Save()
        End If
        ' Turning TopMost on and then off raises the window to the front without leaving it pinned
        ' above other windows.
        Me.TopMost = True
        Me.TopMost = False
        Me.Height = 135
        Me.Width = 450
        画面更新()
    End Sub

    Private Sub メイン窓_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

    End Sub

    ''' <summary>
    ''' The Downloads path is derived from the parent of モジュパスデスクトップ, assuming Downloads sits beside
    ''' the desktop folder in the same user folder.
    ''' </summary>
    Friend Sub 初期セットアイテム達()
        共通コマンドモニタリスト更新()
        Dim assembly = System.Reflection.Assembly.GetExecutingAssembly
        カーソルノーマル = Cursors.Default
        カーソルクロス = Cursors.Cross
        カーソル閉じた手 = New Cursor(assembly.GetManifestResourceStream("GAMEPURI.マウス閉じた手.cur"))
        カーソル開いた手 = New Cursor(assembly.GetManifestResourceStream("GAMEPURI.マウス開いた手.cur"))
        モジュCPen.DashStyle = Drawing2D.DashStyle.Dash
        Dim DI As New System.IO.DirectoryInfo(モジュパスデスクトップ)
        Dim 親階層パス As String = 文字列パス大文字円付(DI.Parent.FullName)
        '自分のPCユーザフォルダ直下へのフルパスを取得
        モジュパスダウンロード = 文字列パス大文字円付(IO.Path.Combine(親階層パス, "Downloads"))
    End Sub

    ''' <summary>
    ''' The key names here must match the registrations in メイン窓_Shown case by case. Case Else shows
    ''' the case 1 labels, which agrees with Shown resetting any unknown number to 1.
    ''' </summary>
    Public Sub 画面更新()
        Dim ショートカットstr1 As String = ""
        Dim ショートカットstr2 As String = ""
        Select Case My.Settings.ホットキー番号
            Case 1
                ショートカットstr1 = "　　Ctrl+F7"
                ショートカットstr2 = "　　Ctrl+F8"
            Case 2
                ショートカットstr1 = "　　Ctrl+F9"
                ショートカットstr2 = "　　Ctrl+F10"
            Case 3
                ショートカットstr1 = "　　Ctrl+7"
                ショートカットstr2 = "　　Ctrl+8"
            Case 4
                ショートカットstr1 = "　　Ctrl+9"
                ショートカットstr2 = "　　Ctrl+0"
            Case 5
                ショートカットstr1 = "　　Ctrl+U"
                ショートカットstr2 = "　　Ctrl+I"
            Case 6
                ショートカットstr1 = "　　Ctrl+Shift+Z"
                ショートカットstr2 = "　　Ctrl+Shift+X"
            Case Else
                ショートカットstr1 = "　　Ctrl+F7"
                ショートカットstr2 = "　　Ctrl+F8"
        End Select

        Me.TBスタート今すぐ.Text = "今すぐ画面スキャン" & ショートカットstr1
        Me.TBスタートフルスクリーン.Text = "フルスクリーンスキャン" & ショートカットstr2
    End Sub

    Public Sub メッセージコマンドアイコン説明()
        MsgBox("－－－－－－－－－－－－－－－" & vbCrLf &
            "★初回説明★" & vbCrLf &
            "－－－－－－－－－－－－－－－" & vbCrLf &
            vbCrLf &
            "タスクトレイの中で待機します" & vbCrLf)
        MsgBox("－－－－－－－－－－－－－－－" & vbCrLf &
            "★初回説明★" & vbCrLf &
            "－－－－－－－－－－－－－－－" & vbCrLf &
            vbCrLf &
            "最初、タスクトレイのアイコンは隠れています" & vbCrLf &
            vbCrLf &
            vbCrLf &
            "【表示方法】" & vbCrLf &
            "画面端部の「　⌃　」をクリック" & vbCrLf &
            vbCrLf &
            vbCrLf &
            "【常時表示する方法】" & vbCrLf &
            "１．タスクバーを右クリック" & vbCrLf &
            "２．「タスクバーの設定」" & vbCrLf &
            "３．下のほう「表示するアイコンを選択」")
    End Sub

    ''' <summary>
    ''' タイマー時間 holds the delay only for this one call and is put back to 0, so later button or
    ''' hotkey captures start with no countdown unless they set it themselves.
    ''' </summary>
    Public Sub タイマースタート(タイマー値 As Integer)
        Me.CMSメイン.Close()
        My.Settings.タイマー時間 = タイマー値
        コマンドタイマースタート(False)
        My.Settings.タイマー時間 = 0
    End Sub

    Private Sub TBスタート今すぐ_Click(sender As Object, e As EventArgs) Handles TBスタート今すぐ.Click
        Me.CMSメイン.Close()
        My.Settings.タイマー時間 = 0
        コマンドタイマースタート(False)
    End Sub

    ''' <summary>
    ''' Retries the capture up to three times while モジュ全体スキャン is still Nothing. The Return and End
    ''' paths leave from inside the Try block, and on Return the Finally block still clears the
    ''' flag.
    ''' </summary>
    Public Sub コマンドクリップスタート(フルスクリーンモードです As Boolean)
        If プラ二重起動防止スキャン中です Then Return
        Try
            Call 画面キャプチャー実行()
            If IsNothing(モジュ全体スキャン) Then
                Call 画面キャプチャー実行()
                If IsNothing(モジュ全体スキャン) Then
                    Call 画面キャプチャー実行()
                    If IsNothing(モジュ全体スキャン) Then
                        If 連続失敗 = False Then
                            連続失敗 = True
                            MsgBox("うまく画像を取得できませんでした。" & vbCrLf &
                                   "もう一度やってみてください。")
                            Call 最小化()
                            Return
                        Else
                            If 連続失敗 = True Then
                                MsgBox("一度アプリを終了しますので、" & vbCrLf &
                                       "アプリを再起動してください"
                                )
                                End
                            End If
                        End If
                    End If
                End If
            End If
            連続失敗 = False
            ' When the active-window capture produced nothing, the full-screen image is reused in
            ' its place.
            If IsNothing(モジュ活動スキャン) Then モジュ活動スキャン = モジュ全体スキャン
            プラ二重起動防止スキャン中です = True
            ' The flag is raised before the modal dialog opens, so hotkey messages that arrive
            ' while the dialog is up are dropped in WndProc.
            Dim 範囲選択パネルフォーム As New 範囲選択パネル(フルスクリーンモードです)
            Me.ActiveControl = Nothing
            範囲選択パネルフォーム.ShowDialog()
            範囲選択パネルフォーム.Dispose()
            Call 画面更新()
            L説明.Text = "最小化でタスクトレイで使うのがオススメです♪"
        Catch ex As Exception
            MsgBox("うまく画像を取得できませんでした。" & vbCrLf &
            "連続使用の際にたまに起きるエラーが改善できていません。" & vbCrLf &
                   "繰り返し失敗する場合はアプリを再起動してください。"
               )
        Finally
            プラ二重起動防止スキャン中です = False
        End Try
    End Sub

    ''' <summary>
    ''' Fallback when the clipboard holds no bitmap: it copies only the primary screen from its
    ''' origin, so other monitors are not included.
    ''' </summary>
    Public Sub セット画像サブ()
        Dim bmp As New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.CopyFromScreen(New Point(0, 0), New Point(0, 0), bmp.Size)
        g.Dispose()
        セット全体画像(bmp)
    End Sub

    ''' <summary>
    ''' Sends Ctrl+PrintScreen, then waits about 200 ms with message pumping in between so the
    ''' clipboard has time to fill. It then sends Alt+PrintScreen for the active window, and at the
    ''' end empties the clipboard so the next run cannot read a stale image.
    ''' </summary>
    Public Sub 画面キャプチャー実行()
        'コピー([PrintScreen])
        System.Windows.Forms.SendKeys.SendWait("^{PRTSC}")
        System.Threading.Thread.Sleep(100)
        Application.DoEvents()
        System.Threading.Thread.Sleep(100)
        'クリップボードから、データ形式がBitmap形式のデータを取得
        ' ＜全体スキャン＞
        Dim iData1 As IDataObject = Clipboard.GetDataObject()
        'データがBitmap形式かどうか調べる
        If Not (iData1 Is Nothing) Then
            Dim img1 As System.Drawing.Image = iData1.GetData(DataFormats.Bitmap)
            If Not (img1 Is Nothing) Then
                'Bitmap形式であれば、Bitmapを取得する
                セット全体画像(img1)
            Else
                セット画像サブ()
            End If
        Else
            セット画像サブ()
        End If
        ' ＜活動スキャン＞
        System.Windows.Forms.SendKeys.SendWait("%{PRTSC}")
        ' This second read pumps messages once but does not sleep, and it has no screen-copy
        ' fallback. If no bitmap arrives, the active-window image is simply left unset.
        Application.DoEvents()
        Dim iData2 As IDataObject = Clipboard.GetDataObject()
        'データがBitmap形式かどうか調べる
        If Not (iData2 Is Nothing) Then
            Dim img2 As System.Drawing.Image = iData2.GetData(DataFormats.Bitmap)
            If Not (img2 Is Nothing) Then
                'Bitmap形式であれば、Bitmapを取得する
                セット活動画像(img2)
            End If
        End If
        'クリップボード空に
        Clipboard.SetDataObject(New DataObject())
    End Sub

    ''' <summary>
    ''' Minimizes the window, then shows a modal countdown when タイマー時間 is above 0; cancelling the
    ''' countdown returns without capturing. The fixed 500 ms pause before capturing gives the
    ''' minimized window time to leave the screen.
    ''' </summary>
    Public Sub コマンドタイマースタート(フルスクリーンモードです As Boolean)
        If プラ二重起動防止スキャン中です Then Return
        Call 最小化()
        System.Threading.Thread.Sleep(100)
        ' Clearing the clipboard first means a bitmap found later must come from this capture's
        ' PrintScreen, not from something the user copied earlier.
        Clipboard.Clear()
        If My.Settings.タイマー時間 > 0 Then
            Me.Visible = False
            Dim タイマーフォーム As New タイマー窓(My.Settings.タイマー時間)
            タイマーフォーム.ShowDialog()
            Select Case タイマーフォーム.キャンセルです
                Case False
                Case True
                    Call 最小化()
                    Return
            End Select
        End If
        System.Threading.Thread.Sleep(500)
        コマンドクリップスタート(フルスクリーンモードです)
    End Sub

    Private Sub 保存先を開くToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存先を開くToolStripMenuItem.Click
        Me.CMSメイン.Close()
        Call 共通コマンド保存先開く()
    End Sub

    ''' <summary>
    ''' If the settings panel asks for a forced exit, the process ends after closing. Otherwise only
    ''' the labels are refreshed, because hotkeys here are registered only in メイン窓_Shown.
    ''' </summary>
    Public Sub 呼出コマンド設定パネル()
        Dim newform As New 設定パネル()
        newform.ShowDialog()
        If newform.強制終了する Then
            MsgBox("ソフトを一旦終了しますので、再起動してください")
            Me.Close()
            End
        End If
        画面更新()
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 設定ToolStripMenuItem.Click
        Me.CMSメイン.Close()
        Call 呼出コマンド設定パネル()
    End Sub

    Private Sub 設定パネルToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Call 呼出コマンド設定パネル()
    End Sub

    Private Sub 設定初期化ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' After a reset the process ends, so the defaults are read fresh on the next start.
        Select Case MsgBox("設定を初期化しますか？", MsgBoxStyle.YesNo, "確認")
            Case MsgBoxResult.Yes
                My.Settings.Reset()
                オリジナル.Default.Reset()
                My.Settings.Save()
                オリジナル.Default.Save()
                MsgBox("設定を初期化しました。" & vbCrLf & "再起動してください")
                Me.Close()
                End
        End Select
    End Sub

    Private Sub ショートカットキーの登録ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.呼出コマンド設定パネル()
    End Sub

    ''' <summary>
    ''' Handles the Windows hotkey message. Hotkey messages are ignored while the selection dialog
    ''' is open, and any hotkey zeroes タイマー時間 so a hotkey capture starts at once. Every other
    ''' message, including a hotkey whose LParam matches neither registration, goes to the base
    ''' class.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If プラ二重起動防止スキャン中です AndAlso m.Msg = &H312 Then Return
        If m.Msg = &H312 Then My.Settings.タイマー時間 = 0
        If m.Msg = &H312 AndAlso m.LParam = hotkeySTART.LParam Then
            コマンドタイマースタート(False)
        ElseIf m.Msg = &H312 AndAlso m.LParam = hotkeyFULL.LParam Then
            コマンドいますぐスキャン(0)
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' Minimizes the window, waits 500 ms plus the タイマー argument in milliseconds (every caller here
    ''' passes 0), then sends the key sequence. If it fails, the catch path releases all three keys
    ''' so none of them stays logically held down.
    ''' </summary>
    Public Sub コマンドいますぐスキャン(タイマー As Integer)
        Call 最小化()
        System.Threading.Thread.Sleep(500)
        System.Threading.Thread.Sleep(タイマー)
        Try
            ' Sends Win+Shift+S; flag &H2 releases each key. The screen is then taken by the Windows
            ' snipping overlay, not by this app's clipboard capture.
            keybd_event(Keys.LWin, 0, 0, 0)
            keybd_event(Keys.ShiftKey, 0, 0, 0)
            keybd_event(Keys.S, 0, 0, 0)
            keybd_event(Keys.LWin, 0, &H2, 0)
            keybd_event(Keys.ShiftKey, 0, &H2, 0)
            keybd_event(Keys.S, 0, &H2, 0)
        Catch ex As Exception
            Try
                keybd_event(Keys.LWin, 0, &H2, 0)
                keybd_event(Keys.ShiftKey, 0, &H2, 0)
                keybd_event(Keys.S, 0, &H2, 0)
            Catch ex2 As Exception
            End Try
            MsgBox("画面読み込みに失敗しました")
        End Try
        Return
    End Sub

    ''' <summary>
    ''' Errors during unregistering are only written to the console, so closing is never blocked by
    ''' them.
    ''' </summary>
    Private Sub メイン窓_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If 今回登録した Then
            Try
                hotkeySTART.Unregister()
                hotkeyFULL.Unregister()
            Catch ex As Exception
                Console.WriteLine("メイン窓_Closing　でエラー　Me.hotkeySTART.Unregister()")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Any exception while registering turns the shortcut setting off, saves it and closes the
    ''' window, so the next start runs without hotkeys. Case Else stores 1 but registers nothing
    ''' during this run.
    ''' </summary>
    Private Sub メイン窓_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            If My.Settings.判定ショートカット使う Then
                今回登録した = True
                Select Case My.Settings.ホットキー番号
                    Case 1
                        hotkeySTART = New HotKey(Handle, 0, Keys.F7 Or Keys.Control)
                        hotkeyFULL = New HotKey(Handle, 0, Keys.F8 Or Keys.Control)
                    Case 2
                        hotkeySTART = New HotKey(Handle, 0, Keys.F9 Or Keys.Control)
                        hotkeyFULL = New HotKey(Handle, 0, Keys.F10 Or Keys.Control)
                    Case 3
                        hotkeySTART = New HotKey(Handle, 0, Keys.D7 Or Keys.Control)
                        hotkeyFULL = New HotKey(Handle, 0, Keys.D8 Or Keys.Control)
                    Case 4
                        hotkeySTART = New HotKey(Handle, 0, Keys.D9 Or Keys.Control)
                        hotkeyFULL = New HotKey(Handle, 0, Keys.D0 Or Keys.Control)
                    Case 5
                        hotkeySTART = New HotKey(Handle, 0, Keys.U Or Keys.Control)
                        hotkeyFULL = New HotKey(Handle, 0, Keys.I Or Keys.Control)
                    Case 6
                        hotkeySTART = New HotKey(Handle, 0, Keys.Z Or Keys.Control Or Keys.Shift)
                        hotkeyFULL = New HotKey(Handle, 0, Keys.X Or Keys.Control Or Keys.Shift)
                    Case Else
                        My.Settings.ホットキー番号 = 1
                        My.Settings.Save()
                End Select
            End If
        Catch ex As Exception
            MsgBox("ショートカットキーを登録できませんでした。" & vbCrLf &
            "他のソフトと競合しているかもしれません。")
            MsgBox("再起動して、キー設定を変更してください。" & vbCrLf &
            "一旦、ショートカット機能をオフにしてソフトを終了します。")
            MsgBox("再起動してください。")
            My.Settings.判定ショートカット使う = False
            My.Settings.Save()
            Me.Close()
            Return
        End Try
        ' When モジュ強制終了します is set, shortcuts are switched off and saved before the window closes.
        If モジュ強制終了します Then
            My.Settings.判定ショートカット使う = False
            My.Settings.Save()
            Me.Close()
            Return
        End If
        ' The welcome window is shown modally while the main window is hidden, and the main window
        ' reappears only after it closes.
        If My.Settings.初期画面表示しない = False Then
            Me.Visible = False
            Dim newform As New 初期窓()
            newform.ShowDialog()
            Me.Visible = True
        End If
        ' Shows a tray notice and then minimizes the window; it stays visible in the minimized
        ' state rather than hidden.
        If My.Settings.判定起動直後トレイ Then
            Dim 自動コマンドメッセージ As New タスクトレイに入りますフォーム("＃タスクトレイに常駐します", 1500)
            自動コマンドメッセージ.ShowDialog()
            自動コマンドメッセージ.Dispose()
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Public Sub 最小化()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Public Sub 元に戻す()
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Each timer menu item passes its own delay value to タイマースタート. A value of 0 skips the
    ''' countdown, because コマンドタイマースタート shows it only for values above 0.
    ''' </summary>
    Private Sub タイマー0_Click(sender As Object, e As EventArgs) Handles CMSタイマー0.Click
        タイマースタート(0)
    End Sub

    Private Sub タイマー1_Click(sender As Object, e As EventArgs) Handles CMSタイマー1.Click
        タイマースタート(1)
    End Sub

    Private Sub タイマー3_Click(sender As Object, e As EventArgs) Handles CMSタイマー3.Click
        タイマースタート(3)
    End Sub

    Private Sub タイマー5_Click(sender As Object, e As EventArgs) Handles CMSタイマー5.Click
        タイマースタート(5)
    End Sub

    Private Sub タイマー7_Click(sender As Object, e As EventArgs) Handles CMSタイマー7.Click
        タイマースタート(7)
    End Sub

    Private Sub タイマー10_Click(sender As Object, e As EventArgs) Handles CMSタイマー10.Click
        タイマースタート(10)
    End Sub

    Private Sub タイマー15_Click(sender As Object, e As EventArgs) Handles CMSタイマー15.Click
        タイマースタート(15)
    End Sub

    Private Sub タイマー20_Click(sender As Object, e As EventArgs) Handles CMSタイマー20.Click
        タイマースタート(20)
    End Sub

    Private Sub タイマー30_Click(sender As Object, e As EventArgs) Handles CMSタイマー30.Click
        タイマースタート(30)
    End Sub

    Private Sub TB01設定_Click(sender As Object, e As EventArgs)
        Me.呼出コマンド設定パネル()
    End Sub

    ''' <summary>
    ''' Opens the manual through the shell, which hands the address to the default handler for its
    ''' type.
    ''' </summary>
    Private Sub TB説明書_Click(sender As Object, e As EventArgs) Handles TB説明書.Click
        Dim URIdocument As String = "http://manual.example/GAMEPURI.pdf"
        System.Diagnostics.Process.Start(URIdocument)
    End Sub

    Private Sub TBスタートフルスクリーン_Click(sender As Object, e As EventArgs) Handles TBスタートフルスクリーン.Click
        Me.CMSメイン.Close()
        My.Settings.タイマー時間 = 0
        コマンドいますぐスキャン(0)
    End Sub

    Private Sub TSフルスクリーン_Click(sender As Object, e As EventArgs)
        コマンドいますぐスキャン(0)
    End Sub

    ''' <summary>
    ''' Closes the menu on mouse leave only when it was opened from the tray and CMSタイマー0 is not
    ''' visible.
    ''' </summary>
    Private Sub CMSメイン_MouseLeave(sender As Object, e As EventArgs) Handles CMSメイン.MouseLeave
        If タスクトレイから呼び出し = True Then
            If CMSタイマー0.Visible = False Then
                Me.CMSメイン.Close()
            End If
        End If
    End Sub

    Private Sub 落書きするToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Call 共通コマンド落書きソフトダウンロード()
    End Sub

    Private Sub TB01タイマー_Click(sender As Object, e As EventArgs) Handles TB01タイマー.Click
        タスクトレイから呼び出し = False
        Call 呼び出しコマンドCMS()
    End Sub

    ''' <summary>
    ''' Shows the menu at the cursor position, but not while a selection dialog is open.
    ''' </summary>
    Public Sub 呼び出しコマンドCMS()
        If プラ二重起動防止スキャン中です Then Return
        Me.CMSメイン.Show(Cursor.Position)
    End Sub

    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        タスクトレイから呼び出し = True
        Call 呼び出しコマンドCMS()
    End Sub

    Private Sub 終了ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 終了ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TBタスクトレイ_Click(sender As Object, e As EventArgs) Handles TBタスクトレイ.Click
        コマンド最小化()
    End Sub
    ''' <summary>
    ''' Hides the window entirely instead of minimizing it; コマンド元の大きさに戻す shows it again.
    ''' </summary>
    Public Sub コマンド最小化()
        'Visible falseで最小化状態で見えなくする。
        '（画面左下にタスクバーアイコン残っているのが気になったので）
        判定外で常駐 = False
        Me.Visible = 判定外で常駐

    End Sub
    Public Sub コマンド元の大きさに戻す()
        判定外で常駐 = True
        Me.Visible = 判定外で常駐
    End Sub
End Class
