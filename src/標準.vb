''' <summary>
''' General helpers: detecting a running process by name, normalising a folder path, building dated
''' save paths and numbered file names from settings, and validating numbers and ranges.
''' パス取得保存ファイルパス takes a serial number from My.Settings, advances it and saves it, so every call
''' uses up a number whether or not a file is ever written. The save folder comes from
''' My.Settings.保存先 and today's date.
''' </summary>
Module 標準
    '-----------------------------------------------------------------------
    '
    '               関数
    '
    '-----------------------------------------------------------------------
    Friend Function 判定起動中かどうか(ByVal アプリ名 As String) As Boolean
        ' Names are collected in upper case, so the lookup ignores case; process names carry no
        ' ".exe" extension.
        Dim 名簿 As New ArrayList
        For Each p As Process In Process.GetProcesses()
            名簿.Add(p.ProcessName.ToUpper)
        Next
        If 名簿.Contains(アプリ名.ToUpper) Then
            Return True
        Else
            Return False
        End If
    End Function
    '-----------------------------------------------------------------------
    Public Function 文字列パス大文字円付(パス As String) As String
        ' For example, "c:\work" becomes "C:\WORK\". Callers can then compare folder paths
        ' whatever their case and whether or not they end in a backslash.
        If パス.EndsWith("\") = False Then
            パス &= "\"
        End If
        Return パス.ToUpper
    End Function
    '-----------------------------------------------------------------------
    Public Function パス取得保存ファイルパス(ByVal 親フォルダパス As String, PDFです As Boolean) As String
        ' The format "000" pads the number, so 7 gives "画面スキャン007".
        Dim 通し番号名 As String = "画面スキャン" & My.Settings.出力通し番号.ToString("000")
        My.Settings.出力通し番号 += 1
        ' Once the counter reaches 999 after an increment, it is reset to 1, so 998 is followed by
        ' 001.
        If 999 = My.Settings.出力通し番号 Then
            My.Settings.出力通し番号 = 1
        End If
        My.Settings.Save()

        Dim ファイル名 As String = ""   'フォルダは考慮しないファイル名のみ
        Dim 保存使用文字 = 今の時間文字列()

        If PDFです Then
            ファイル名 = 通し番号名 & "_" & 保存使用文字 & ".pdf"
        Else

            ' Any other value assigns no name, so the empty name makes Path.Combine return just
            ' the parent folder.
            Select Case My.Settings.種類番号
                Case 0
                    ファイル名 = 通し番号名 & "_" & 保存使用文字 & ".jpg"
                Case 1
                    ファイル名 = 通し番号名 & "_" & 保存使用文字 & ".bmp"
                Case 2
                    ファイル名 = 通し番号名 & "_" & 保存使用文字 & ".gif"
            End Select
        End If


        Return IO.Path.Combine(親フォルダパス, ファイル名)
    End Function
    '-----------------------------------------------------------------------
    Public Function 今の時間文字列() As String
        ' Gives 14 digits, from year down to second, so two saves within the same second share
        ' this part and differ only by serial number.
        Return DateTime.Now.ToString("yyyyMMddHHmmss")
    End Function
    '-----------------------------------------------------------------------
    Public Function パス取得今日の保存先フォルダ() As String
        '-----------------------------------------------------------------------
        Dim 基本フォルダ As String
        Dim 日付 As DateTime = DateTime.Now
        Dim 日付フォルダ As String = 日付.ToString("yyyy-MM-dd")
        ' The trailing backslash makes the result a folder path ending in a separator, inside a
        ' fixed parent folder of daily folders.
        Dim フォルダパス As String = "_●今日の作業フォルダ\" & "●" & 日付フォルダ & "\"
        Select Case My.Settings.保存先
            Case 0
                基本フォルダ = IO.Path.Combine(モジュパスダウンロード, フォルダパス)
            Case 1
                基本フォルダ = IO.Path.Combine(モジュパスデスクトップ, フォルダパス)
            Case 2
                基本フォルダ = IO.Path.Combine(モジュパスドキュメント, フォルダパス)
            ' Any unrecognised setting falls back to the desktop, the same as 1.
            Case Else
                基本フォルダ = IO.Path.Combine(モジュパスデスクトップ, フォルダパス)
        End Select

        Return 基本フォルダ
    End Function
    '-----------------------------------------------------------------------
    Public Function 判定整数かどうか(文字列 As String) As Boolean

        '指定した文字列が整数値に変換できるか調べる
        'TryParse()は、変換できる場合はTrueを返す
        If Integer.TryParse(文字列, Globalization.NumberStyles.Any,
            Globalization.NumberFormatInfo.InvariantInfo, Nothing) = True Then
            Return True '変換できる
        Else
            Return False '変換できない
        End If
    End Function
    '-----------------------------------------------------------------------
    Public Function 判定数値かどうか(文字列 As String) As Boolean

        '指定した文字列が数値に変換できるか調べる
        'TryParse()は、変換できる場合はTrueを返す
        If Double.TryParse(文字列, Globalization.NumberStyles.Any,
            Globalization.NumberFormatInfo.InvariantInfo, Nothing) = True Then
            Return True '変換できる
        Else
            Return False '変換できない
        End If
    End Function
    '-----------------------------------------------------------------------
    Public Function 判定数値は範囲内です(指定値 As Double, 最小値 As Double, 最大値 As Double, Optional 同じはOK As Boolean = True) As Boolean

        ' With 同じはOK True the bounds are inclusive, so 5 within 0 to 5 is True. With False they
        ' are exclusive, so the same call gives False.
        Select Case 同じはOK
            Case True
                If (指定値 >= 最小値 And 指定値 <= 最大値) Then Return True
                Return False
            Case Else
                If (指定値 > 最小値 And 指定値 < 最大値) Then Return True
                Return False
        End Select
    End Function
End Module
