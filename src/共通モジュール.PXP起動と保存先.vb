' Starts the external program whose path is kept in My.Settings.PXPのパス, and refuses to start it
' when a process named モジュPXPプロセス名 is already running. Also opens today's save folder, creating it
' first if it is missing, and persists the image-type number that later picks the file extension.
' 共通判定PXP登録済み reports whether the stored program path is missing, valid or invalid.
Partial Module 共通モジュール
    Friend モジュPXPファイル名 As String = "PictExplorer.exe"
    Friend モジュPXPプロセス名 As String = "PictExplorer"
    Friend Sub 共通コマンドPXP起動(ByVal パス As String)
        ' The check matches on process name only, so a running copy started from any location
        ' blocks the launch; the user gets a message and nothing is started.
        If 判定起動中かどうか(モジュPXPプロセス名) Then
            MsgBox("既に工事写真エクスプローラは起動しています")
            Exit Sub
        End If
        ' The path to open is passed as the program argument; an empty string starts it with no
        ' argument.
        '起動
        System.Diagnostics.Process.Start(My.Settings.PXPのパス, パス)
    End Sub
    '-----------------------------------------------------------------------
    Friend Sub 共通コマンド保存先開く()
        Try
            Dim 保存先フォルダ As String = パス取得今日の保存先フォルダ()

            'フォルダを開く
            If System.IO.Directory.Exists(保存先フォルダ) = False Then
                ' CreateDirectory also creates the intermediate folders, so the nested daily
                ' folder appears on first use.
                System.IO.Directory.CreateDirectory(保存先フォルダ)
            End If
            ' Passing a folder path opens it in the shell's file window.
            System.Diagnostics.Process.Start(保存先フォルダ)
        Catch ex As Exception
            ' Any failure, whether in building the path, creating the folder or opening it, ends
            ' here with a single message.
            MsgBox("フォルダが開けませんでした")
        End Try
    End Sub
    Public Sub モジュ画像番号変更(ByVal 番号 As Integer,
               <System.Runtime.CompilerServices.CallerMemberName>
               Optional ByVal callerMethodName As String = "")

        ' Saved at once so the next パス取得保存ファイルパス call uses it: 0 gives .jpg, 1 gives .bmp and 2
        ' gives .gif.
        My.Settings.種類番号 = 番号
        My.Settings.Save()

    End Sub

    '-----------------------------------------------------------------------
    '   PXP起動_引数なし
    '-----------------------------------------------------------------------
    Friend Sub 共通コマンド落書きソフト起動_引数なし()
        共通コマンドPXP起動("")
    End Sub
    '-----------------------------------------------------------------------
    ' PXPのパス　登録確認
    ' -1:未設定　1:登録済み　2:登録無効
    '-----------------------------------------------------------------------
    Friend Function 共通判定PXP登録済み() As Integer
        '
        'パスの設定がない場合
        '
        If My.Settings.PXPのパス = "" Then
            Return -1
        End If
        '
        '登録保存されたパスを確認
        '
        Dim パス As String = My.Settings.PXPのパス
        If IO.File.Exists(パス) Then
            Dim ファイル名 As String = System.IO.Path.GetFileName(パス)
            ' A file that exists under another name returns 2, the same as a missing file.
            If ファイル名 = モジュPXPファイル名 Then
                Return 1    '登録済み
            Else
                Return 2    '登録無効
            End If
        Else
            Return 2     '登録無効
        End If
    End Function


End Module
