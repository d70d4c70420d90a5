''' <summary>
''' Tests for the settings panel, each starting from reset settings with the message boxes and
''' dialogs answered in advance. Changing the hot key set or turning off shortcuts saves the change
''' at once and sets 強制終了する. A margin choice is written to all four sides, and a stored margin that
''' is not offered is shown and saved as 15. Resetting all settings after Yes restores the defaults,
''' clears the monitor list and also sets 強制終了する. The monitor scale test picks the first monitor,
''' cancels the second dialog that this opens, then saves 150 and checks the scaled screen
''' rectangle.
''' </summary>
Public Class 設定パネルTests
    <Fact>
    Sub キー設定_ショートカットの切替とキーの組の変更は再起動を求める()
        設定初期化()
        Using p As New 設定パネル()
            メッセージに答える()
            内部(p, "Rキー3_MouseDown", p.Rキー3, Nothing)
            Assert.Equal(3, My.Settings.ホットキー番号)
            ' Hot key number 3 is saved at once, and 強制終了する is set once the message is answered.
            Assert.True(p.強制終了する)
        End Using
        Using p As New 設定パネル()
            メッセージに答える()
            p.Chショートカット使う.Checked = False
            内部(p, "Chショートカット使う_Click", p.Chショートカット使う, Nothing)
            Assert.False(My.Settings.判定ショートカット使う)
            ' Turning shortcuts off also hides the key group.
            Assert.False(p.Gキー設定.Visible)
            Assert.True(p.強制終了する)
        End Using
    End Sub

    <Fact>
    Sub 余白_選んだ余白を四辺に_知らない値は15に直す()
        設定初期化()
        My.Settings.余白上 = 7
        Using p As New 設定パネル()
            ' The stored top margin of 7 is not offered, so the panel shows 余白15 and writes 15 to
            ' the other sides.
            Assert.Equal(("余白15", 15, 15), (p.CB余白.Text, My.Settings.余白下, My.Settings.余白左))
            p.CB余白.SelectedItem = "余白50"
            ' A selection made before the combo's MouseDown does not change the setting. After the
            ' MouseDown, 余白なし sets all four sides to 0.
            Assert.Equal(15, My.Settings.余白上)
            内部(p, "CB余白_MouseDown", p.CB余白, Nothing)
            p.CB余白.SelectedItem = "余白なし"
            Assert.Equal({0, 0, 0, 0}, {My.Settings.余白上, My.Settings.余白下, My.Settings.余白左, My.Settings.余白右})
        End Using
    End Sub

    <Fact>
    Sub 全設定初期化_はいで既定値に戻して閉じる()
        設定初期化()
        My.Settings.余白上 = 30
        オリジナル.Default.モニタリスト(0).表示倍率 = 200
        Using p As New 設定パネル()
            p.Show()
            メッセージに答える("Yes")
            p.B設定初期化.PerformClick()
            ' The default top margin is 20, and the monitor list is cleared entirely.
            Assert.Equal(20, My.Settings.余白上)
            Assert.Null(オリジナル.Default.モニタリスト)
            Assert.True(p.強制終了する)
        End Using
    End Sub

    <Fact>
    Sub モニター倍率_モニターを選び150で保存し_もう一度開く()
        設定初期化()
        Dim 開いた As New List(Of Form)
        Using p As New 設定パネル()
            p.Show()
            答える(Of モニター選択ダイアログ)(Sub(d)
                                         開いた.Add(片付け付き(d))
                                         内部(d, "モニターダイアログ呼び出し", d.画面パネル.Controls(0), EventArgs.Empty)
                                         メッセージに答える()
                                         答える(Function(f) f IsNot d AndAlso TypeOf f Is モニター選択ダイアログ,
                                             Sub(f)
                                                 開いた.Add(片付け付き(CType(f, モニター選択ダイアログ)))
                                                 ' The second dialog, opened by picking a monitor, is
                                                 ' cancelled. Both dialogs are collected so that they
                                                 ' can be disposed at the end.
                                                 CType(f, モニター選択ダイアログ).Cancel_Button.PerformClick()
                                             End Sub)
                                         d.ボタン150.PerformClick()
                                     End Sub)
            p.Bモニター表示倍率.PerformClick()
            Assert.Equal(150, オリジナル.Default.モニタリスト(0).表示倍率)
            ' Saving 150 scales the full-screen rectangle by 3/2, using integer division.
            Assert.Equal(Screen.PrimaryScreen.Bounds.Width * 3 \ 2, モジュ全画面レクトWIN座標倍率反映.Width)
        End Using
        ' Exactly two monitor dialogs were opened.
        Assert.Equal(2, 開いた.Count)
        開いた.ForEach(Sub(f) f.Dispose())
    End Sub
End Class
