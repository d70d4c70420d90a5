Partial Module 共通モジュール
    ''' <summary>
    ''' Union of all stored monitors in Windows coordinates, mixing two rectangles per monitor: each
    ''' left and top edge comes from the unscaled rectangle and each right and bottom edge from the
    ''' scaled one, so a monitor with a display scale stretches the union only towards its far
    ''' edges.
    ''' </summary>
    Public Function 更新処理_画面範囲レクト_全モニタ_WIN座標_倍率反映() As Rectangle

        Dim 最左左 As Integer = 0
        Dim 最右右 As Integer = 0
        Dim 最上上 As Integer = 0
        Dim 最下下 As Integer = 0

        ' Extremes start at 0, so the union always includes the point (0,0) even when every
        ' monitor lies away from it.
        For Each 枠 As モニタクラス In オリジナル.Default.モニタリスト
            '★ 最左最右最上最下 を取得
            If 最左左 > 枠.画面レクトWIN座標倍率無視.Left Then
                最左左 = 枠.画面レクトWIN座標倍率無視.Left
            End If
            If 最右右 < 枠.画面レクトWIN座標倍率反映.Right Then
                最右右 = 枠.画面レクトWIN座標倍率反映.Right
            End If
            If 最上上 > 枠.画面レクトWIN座標倍率無視.Top Then
                最上上 = 枠.画面レクトWIN座標倍率無視.Top
            End If
            If 最下下 < 枠.画面レクトWIN座標倍率反映.Bottom Then
                最下下 = 枠.画面レクトWIN座標倍率反映.Bottom
            End If
        Next

        ' Example: monitors at (-1920,0,1920,1080) and (0,0,2560,1440) give (-1920,0,4480,1440).
        Return New Rectangle(最左左, 最上上, 最右右 - 最左左, 最下下 - 最上上)
    End Function

    ''' <summary>
    ''' Union of the stored monitors that uses only the unscaled rectangle for all four edges; as in
    ''' the scaled version, the extremes start at 0, so (0,0) is always inside.
    ''' </summary>
    Public Function 更新処理_画面範囲レクト_全モニタ_WIN座標_倍率無視() As Rectangle

        Dim 最左左 As Integer = 0
        Dim 最右右 As Integer = 0
        Dim 最上上 As Integer = 0
        Dim 最下下 As Integer = 0

        For Each 枠 As モニタクラス In オリジナル.Default.モニタリスト
            '★ 最左最右最上最下 を取得
            If 最左左 > 枠.画面レクトWIN座標倍率無視.Left Then
                最左左 = 枠.画面レクトWIN座標倍率無視.Left
            End If
            If 最右右 < 枠.画面レクトWIN座標倍率無視.Right Then
                最右右 = 枠.画面レクトWIN座標倍率無視.Right
            End If
            If 最上上 > 枠.画面レクトWIN座標倍率無視.Top Then
                最上上 = 枠.画面レクトWIN座標倍率無視.Top
            End If
            If 最下下 < 枠.画面レクトWIN座標倍率無視.Bottom Then
                最下下 = 枠.画面レクトWIN座標倍率無視.Bottom
            End If
        Next

        Return New Rectangle(最左左, 最上上, 最右右 - 最左左, 最下下 - 最上上)
    End Function
    ''' <summary>
    ''' Takes the same mixed extremes as the Windows-coordinate scaled union and keeps only their
    ''' size, so its width and height always equal that function's result.
    ''' </summary>
    Public Function 更新処理_画面範囲レクト_全モニタ_原点座標_倍率反映() As Rectangle

        Dim 最左左 As Integer = 0
        Dim 最右右 As Integer = 0
        Dim 最上上 As Integer = 0
        Dim 最下下 As Integer = 0

        For Each 枠 As モニタクラス In オリジナル.Default.モニタリスト
            '★ 最左最右最上最下 を取得
            If 最左左 > 枠.画面レクトWIN座標倍率無視.Left Then
                最左左 = 枠.画面レクトWIN座標倍率無視.Left
            End If
            If 最右右 < 枠.画面レクトWIN座標倍率反映.Right Then
                最右右 = 枠.画面レクトWIN座標倍率反映.Right
            End If
            If 最上上 > 枠.画面レクトWIN座標倍率無視.Top Then
                最上上 = 枠.画面レクトWIN座標倍率無視.Top
            End If
            If 最下下 < 枠.画面レクトWIN座標倍率反映.Bottom Then
                最下下 = 枠.画面レクトWIN座標倍率反映.Bottom
            End If
        Next


        ' Same size as the Windows-coordinate union but moved to (0,0), so the same two monitors
        ' give (0,0,4480,1440).
        Return New Rectangle(0, 0, 最右右 - 最左左, 最下下 - 最上上)
    End Function

    ''' <summary>
    ''' Size of the unscaled union placed at (0,0); a monitor at (0,-1080,1920,1080) above one at
    ''' (0,0,1920,1080) gives top -1080 and bottom 1080, so (0,0,1920,2160).
    ''' </summary>
    Public Function 更新処理_画面範囲レクト_全モニタ_原点座標_倍率無視() As Rectangle

        Dim 最左左 As Integer = 0
        Dim 最右右 As Integer = 0
        Dim 最上上 As Integer = 0
        Dim 最下下 As Integer = 0

        For Each 枠 As モニタクラス In オリジナル.Default.モニタリスト
            '★ 最左最右最上最下 を取得
            If 最左左 > 枠.画面レクトWIN座標倍率無視.Left Then
                最左左 = 枠.画面レクトWIN座標倍率無視.Left
            End If
            If 最右右 < 枠.画面レクトWIN座標倍率無視.Right Then
                最右右 = 枠.画面レクトWIN座標倍率無視.Right
            End If
            If 最上上 > 枠.画面レクトWIN座標倍率無視.Top Then
                最上上 = 枠.画面レクトWIN座標倍率無視.Top
            End If
            If 最下下 < 枠.画面レクトWIN座標倍率無視.Bottom Then
                最下下 = 枠.画面レクトWIN座標倍率無視.Bottom
            End If
        Next

        Return New Rectangle(0, 0, 最右右 - 最左左, 最下下 - 最上上)
    End Function
    ''' <summary>
    ''' Rebuilds the monitor list from the screens present now, replaces the stored list only when
    ''' it differs, then recomputes the four module-wide rectangles from the stored list. When
    ''' nothing differs, the stored entries stay, together with any value set on them, such as a
    ''' display scale.
    ''' </summary>
    Friend Sub 共通コマンドモニタリスト更新()
        Dim 新操作リスト As New List(Of モニタクラス)

        '
        'モニター情報を一覧化
        '
        For Each 画面 As Screen In Screen.AllScreens
            Dim m As New モニタクラス
            ' Each entry is filled from one Screen by セットモニタ, in the order Screen.AllScreens
            ' gives.
            m.セットモニタ(画面)
            新操作リスト.Add(m)
        Next

        '
        '全体サイズを取得
        '
        Dim 変更あり As Boolean = False
        ' A missing stored list always counts as a change, so the first run saves the current
        ' monitors.
        If IsNothing(オリジナル.Default.モニタリスト) Then
            オリジナル.Default.モニタリスト = New List(Of モニタクラス)
            変更あり = True
        Else
            ' A different count settles it without comparing entries; with the same count, entries
            ' are paired by index, so the same monitors in a new order also count as a change.
            If 新操作リスト.Count <> オリジナル.Default.モニタリスト.Count Then
                変更あり = True
            Else
                ' Name, primary flag, width, height, X and Y are compared.
                For iX As Integer = 0 To 新操作リスト.Count - 1
                    Dim 新 As モニタクラス = 新操作リスト(iX)
                    Dim 旧 As モニタクラス = オリジナル.Default.モニタリスト(iX)
                    If 新.デバイス名 <> 旧.デバイス名 Then
                        変更あり = True
                    End If
                    If 新.メインモニターです <> 旧.メインモニターです Then
                        変更あり = True
                    End If
                    ' Only the unscaled rectangle is compared, so a change in scaled size or
                    ' display scale alone does not replace the stored list.
                    If 新.画面レクトWIN座標倍率無視.Width <> 旧.画面レクトWIN座標倍率無視.Width Then
                        変更あり = True
                    End If
                    If 新.画面レクトWIN座標倍率無視.Height <> 旧.画面レクトWIN座標倍率無視.Height Then
                        変更あり = True
                    End If
                    If 新.画面レクトWIN座標倍率無視.X <> 旧.画面レクトWIN座標倍率無視.X Then
                        変更あり = True
                    End If
                    If 新.画面レクトWIN座標倍率無視.Y <> 旧.画面レクトWIN座標倍率無視.Y Then
                        変更あり = True
                    End If
                Next
            End If
        End If
        ' The stored list must be replaced before the four rectangles below, because they read it
        ' rather than 新操作リスト.
        If 変更あり Then
            オリジナル.Default.モニタリスト = 新操作リスト
            オリジナル.Default.Save()
        End If
        モジュ全画面レクトWIN座標倍率反映 = 更新処理_画面範囲レクト_全モニタ_WIN座標_倍率反映()
        モジュ全画面レクト_WIN座標_倍率無視 = 更新処理_画面範囲レクト_全モニタ_WIN座標_倍率無視()
        モジュ全画面レクト_原点座標_倍率反映 = 更新処理_画面範囲レクト_全モニタ_原点座標_倍率反映()
        モジュ全画面レクト_原点座標_倍率無視 = 更新処理_画面範囲レクト_全モニタ_原点座標_倍率無視()
    End Sub
End Module
