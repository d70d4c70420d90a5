' Holds shared pens and a print document, and guides the user through picking the program file.
' Two message boxes explain where to find the file, then a file dialog opens. The chosen path is
' saved to My.Settings.PXPのパス only when its file name equals モジュPXPファイル名, so 共通判定PXP登録済み will then
' report it as registered.
Partial Module 共通モジュール
    Public モジュ_PD As Printing.PrintDocument

    '-----------------------------------------------------------------------
    '   ペン
    '-----------------------------------------------------------------------
    Public モジュBPen As New Pen(Color.Turquoise, 1)
    Public モジュCPen As New Pen(Color.Magenta, 1)
    Public モジュPペン As New Pen(Color.Cyan, 20)
    '-----------------------------------------------------------------------
    '   PXP起動時のパス設定
    '-----------------------------------------------------------------------
    Public Sub コマンドPXPのパス設定実施()
        MsgBox("ファイル選択ダイアログを開きます。" & vbCrLf &
               "「工事写真エクスプローラ」PictExplore" & vbCrLf &
               "のプログラムのある場所を選択してください。" & vbCrLf)

        MsgBox("プログラムのある場所は" & vbCrLf &
                "デスクトップなどのショートカットを右クリック" & vbCrLf &
                "プロパティ、に記載されています" & vbCrLf)

        Dim ダイアログ As New OpenFileDialog
        ダイアログ.Filter = "実行ファイル(*.exe;*.exeb)|*.exe;*.exeb|すべてのファイル(*.*)|*.*"
        ダイアログ.Title = モジュPXPファイル名 & "の場所を教えて下さい"
        ダイアログ.RestoreDirectory = True
        ダイアログ.CheckFileExists = True   '指定したファイルが存在しない場合、警告を表示する
        ダイアログ.CheckPathExists = True   '指定したパスが存在しない場合、警告を表示する

        If ダイアログ.ShowDialog() = DialogResult.OK Then
            Dim ファイル名 As String = System.IO.Path.GetFileName(ダイアログ.FileName)
            ' Only the file name is compared, so the folder can be anywhere.
            If ファイル名 = モジュPXPファイル名 Then
                ' This is the path that 共通コマンドPXP起動 hands to Process.Start.
                My.Settings.PXPのパス = ダイアログ.FileName
                My.Settings.Save()
                MsgBox("PictExplorer.exeのパスを登録しました。" & vbCrLf &
                      "落書きボタンから起動できます")
            Else
                MsgBox("指定されたファイルはPictExplorer.exeではありませんでした")
                MsgBox("ファイルの場所は" & vbCrLf &
                    "ショートカットを右クリックして" & vbCrLf &
                    "「プロパティ」から確認できます。")
            End If
        Else
            ' On cancel the previously stored path stays as it was.
            MsgBox("ファイルが選択されませんでした。")
            MsgBox("ファイルの場所は" & vbCrLf &
                    "ショートカットを右クリックして" & vbCrLf &
                    "「プロパティ」から確認できます。")

        End If
    End Sub
End Module
