Public Class メイン窓Tests
    <Fact>
    Sub 起動_メイン窓がバージョン付きの題で作られる()
        設定初期化()
        Dim アプリ As New My.MyApplication()
        内部(アプリ, "OnCreateMainForm")
        Using 窓 As Form = 内部(アプリ, "MainForm")
            Assert.IsType(Of メイン窓)(窓)
            Dim 版 = GetType(メイン窓).Assembly.GetName().Version.ToString()
            Assert.Equal("画面そのまま印刷。。。＿VER" & 版, 窓.Text)
        End Using
    End Sub
End Class
