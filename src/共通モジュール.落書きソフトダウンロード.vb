Partial Module 共通モジュール
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    '
    '               関数  どこでも使える自作部品
    '
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------

    '-----------------------------------------------------------------------
    '   PXPダウンロード
    '-----------------------------------------------------------------------
    Public Sub 共通コマンド落書きソフトダウンロード()
        ' The notice has no buttons argument, so it shows only an OK button, and its return value
        ' is ignored; the confirmation prompts always follow it.
        MsgBox("無料の画像閲覧ソフト" & vbCrLf &
               "－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
               "Windowsの標準機能より１００倍使いやすい♪" & vbCrLf &
               "－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
               "「工事写真エクスプローラ」を使えば" & vbCrLf &
               "出力した画像に簡単に落書きできます。")

        ' Both answers lead to the same page, so declining the download still offers the
        ' introduction page.
        If MsgBox("ソフトをダウンロードしますか？", vbYesNo, "確認") = vbYes Then
            ' Answering Yes opens the page at once, with no further question.
            Dim URL As String = "https://www.vector.co.jp/soft/winnt/business/se512496.html"
            Process.Start(URL)
        Else
            ' This second prompt appears only after a No, and a second No ends the sub without
            ' opening anything.
            If MsgBox("ソフト紹介のホームページを開きますか？", vbYesNo, "確認") = vbYes Then
                ' This address matches the one in the Yes branch, so changing one alone would send
                ' the two answers to different pages.
                Dim URL As String = "https://www.vector.co.jp/soft/winnt/business/se512496.html"
                Process.Start(URL)
            End If
        End If

    End Sub
End Module
