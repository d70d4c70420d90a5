Imports System.Text.RegularExpressions

Public Class 共通Tests
    <Fact>
    Sub 保存ファイル名_三桁の番号で998の次は1_種類番号で拡張子()
        設定初期化()
        ' 998 is used in the name and the counter then wraps to 1, so the next file, a PDF, is
        ' numbered 001.
        My.Settings.出力通し番号 = 998
        My.Settings.種類番号 = 2
        Dim パス = パス取得保存ファイルパス("保存先", False)
        Assert.Matches("^画面スキャン998_\d{14}\.gif$", IO.Path.GetFileName(パス))
        Assert.Equal(1, My.Settings.出力通し番号)
        Assert.Matches("^画面スキャン001_\d{14}\.pdf$", IO.Path.GetFileName(パス取得保存ファイルパス("保存先", True)))
        My.Settings.種類番号 = 9
        ' An unknown type number leaves only the folder.
        Assert.Equal(IO.Path.Combine("保存先", ""), パス取得保存ファイルパス("保存先", False))
    End Sub

    <Fact>
    Sub 今日の保存先_保存先ごとのフォルダで不明はデスクトップ()
        設定初期化()
        片付け付き(New メイン窓()).Dispose() ' the main window works out the Downloads folder at start
        Dim 今日 = "_●今日の作業フォルダ\●" & DateTime.Now.ToString("yyyy-MM-dd") & "\"
        Dim 期待 = {モジュパスダウンロード, モジュパスデスクトップ, モジュパスドキュメント, モジュパスデスクトップ}
        For Each 番号 In {0, 1, 2, 9}
            My.Settings.保存先 = 番号
            ' Math.Min maps 9 to the fourth entry, the desktop fallback.
            Assert.Equal(IO.Path.Combine(期待(Math.Min(番号, 3)), 今日), パス取得今日の保存先フォルダ())
        Next
    End Sub

    <Fact>
    Sub モニタ一覧_変わった一覧は入れ替え_倍率は4つのレクトに反映()
        設定初期化()
        Dim 画面 = Screen.PrimaryScreen.Bounds
        Dim 古い As New モニタクラス With {.デバイス名 = "古い"}
        オリジナル.Default.モニタリスト = New List(Of モニタクラス) From {古い, New モニタクラス}
        共通コマンドモニタリスト更新()
        ' A stored list with a different name and count is replaced by the current screens.
        Assert.Equal(Screen.AllScreens.Length, オリジナル.Default.モニタリスト.Count)
        Assert.Equal(画面, オリジナル.Default.モニタリスト(0).画面レクトWIN座標倍率無視)

        オリジナル.Default.モニタリスト(0).表示倍率 = 150
        共通コマンドモニタリスト更新()
        ' The scale set on the stored entry survives, because the monitors themselves did not
        ' change.
        Assert.Equal(150, オリジナル.Default.モニタリスト(0).表示倍率)
        ' At 150 the scaled rectangles grow by half, while the unscaled ones keep the screen
        ' bounds.
        Dim 反映 As New Rectangle(0, 0, 画面.Width * 3 \ 2, 画面.Height * 3 \ 2)
        Assert.Equal(反映, モジュ全画面レクトWIN座標倍率反映)
        Assert.Equal(反映, モジュ全画面レクト_原点座標_倍率反映)
        Assert.Equal(画面, モジュ全画面レクト_WIN座標_倍率無視)
        Assert.Equal(画面, モジュ全画面レクト_原点座標_倍率無視)

        Dim 右 As New モニタクラス With {.画面レクトWIN座標倍率無視 = New Rectangle(1000, 0, 900, 800)}
        Dim 左 As New モニタクラス With {.画面レクトWIN座標倍率無視 = New Rectangle(0, 0, 1000, 800), .表示倍率 = 200}
        オリジナル.Default.モニタリスト = New List(Of モニタクラス) From {右, 左}
        ' The order in the list does not matter: the left monitor's scaled far corner reaches
        ' (2000,1600).
        Assert.Equal(New Rectangle(0, 0, 2000, 1600), 更新処理_画面範囲レクト_全モニタ_WIN座標_倍率反映())
        Assert.Equal(New Rectangle(0, 0, 2000, 1600), 更新処理_画面範囲レクト_全モニタ_原点座標_倍率反映())
    End Sub

    <Fact>
    Sub 倍率入力_数値かどうかと範囲の端()
        Assert.True(判定数値かどうか("1,5"))
        Assert.False(判定数値かどうか("百"))
        Assert.True(判定数値は範囲内です(500, 100, 500))
        ' Both ends count by default; with False, 500 at the upper end is outside.
        Assert.False(判定数値は範囲内です(500, 100, 500, False))
        Assert.False(判定数値は範囲内です(99, 100, 500))
    End Sub
End Class
