' Shared state for the whole module: cursors, the captured scan bitmaps, screen rectangles in four
' coordinate variants, colours, a font, and the user's standard folders. Most of these fields have
' no initializer here and stay Nothing or empty until other code assigns them.
Partial Module 共通モジュール
    '-----------------------------------------------------------------------
    '   カーソル、スキャン画像、全画面レクト
    '-----------------------------------------------------------------------
    Public カーソルノーマル As Cursor
    Public カーソルクロス As Cursor
    Public カーソル閉じた手 As Cursor
    Public カーソル開いた手 As Cursor
    ''' <summary>
    ''' Assigned through セット全体画像.
    ''' </summary>
    Public モジュ全体スキャン As Bitmap
    ''' <summary>
    ''' Assigned through セット活動画像.
    ''' </summary>
    Public モジュ活動スキャン As Bitmap
    Public モジュ今表示モニターpx画像 As Bitmap
    Public モジュ全画面レクトWIN座標倍率反映 As Rectangle
    Public モジュ全画面レクト_WIN座標_倍率無視 As Rectangle
    Public モジュ全画面レクト_原点座標_倍率反映 As Rectangle
    Public モジュ全画面レクト_原点座標_倍率無視 As Rectangle
    ''' <summary>
    ''' Has no default value; it must be assigned before the save-location setting 0 is used,
    ''' because パス取得今日の保存先フォルダ combines it with the daily folder.
    ''' </summary>
    Public モジュパスダウンロード As String
    '-----------------------------------------------------------------------
    '
    '   色設定
    '
    '-----------------------------------------------------------------------
    Public モジュ基本色 As Color = Color.FromArgb(0, 192, 192)
    Public モジュ基本色薄 As Color = Color.PaleTurquoise
    Public モジュ強調色 As Color = Color.Magenta
    '-----------------------------------------------------------------------
    ' 文字フォント
    '-----------------------------------------------------------------------
    Public フォントモニタ番号 As New Font("Arial", 14, FontStyle.Bold)
    '-----------------------------------------------------------------------
    ' 印刷の時のプリンター判断用 2020/4/3
    '-----------------------------------------------------------------------
    Public モジュ前回プリンタ As String = ""

    ''' <summary>
    ''' Resolved once, when the module is initialised, and used for save-location setting 1 and for
    ''' any unknown setting value.
    ''' </summary>
    Public モジュパスデスクトップ As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
    ''' <summary>
    ''' Resolved once, when the module is initialised, and used for save-location setting 2.
    ''' </summary>
    Public モジュパスドキュメント As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
    Public モジュ判定今日はフォルダを開いた As Boolean = False
    Public モジュ判定保存先ボタンを表示 As Boolean = False
    '-----------------------------------------------------------------------
    Public モジュ強制終了します As Boolean = False

    '-----------------------------------------------------------------------
    '   印刷
    '-----------------------------------------------------------------------
    Public 印刷オブジェクト As New 印刷クラス
End Module
