' Records one monitor's Screen data (device name, bounds, working area and primary flag) and
' derives rectangles from it. The rectangles can be scaled by the 表示倍率 percentage, shifted
' relative to an enclosing range, or both. セットモニタ fills the fields from a Screen. The スクリーン合致しました_
' functions later compare a live Screen with the stored values at different levels of strictness.
' Because the class is Serializable and its fields are public, stored monitors can be persisted
' and matched again against the current screens.
Imports System.Drawing
Imports System.Windows.Forms

<Serializable>
Public Class モニタクラス
    ' ■Screrenオブジェクト実体が保持している物 メインスクリーン・デバイス名
    '   ・スクリーン名
    '   ・Bounds.Location as Point
    '   ・Bounds.Height as Int
    '   ・Bounds.Width as Int
    '   ・Primary As Boolean
    '   ・WorkingArea.Location  as Point
    '   ・WorkingArea.Height
    '   ・WorkingArea.Width
    Public デバイス名 As String
    ''' <summary>
    ''' Holds the raw Screen.Bounds in Windows coordinates. Every scaled result is computed from
    ''' this field and 表示倍率 when asked for and is not stored.
    ''' </summary>
    Public 画面レクトWIN座標倍率無視 As Rectangle
    Public 作業レクト As Rectangle
    Public 呼び名 As String ' ユーザーの決めた名前
    Public メインモニターです As Boolean = False
    '（ボードアドバイザーにて表示倍率設定があるのでその倍率を始点をユーザ定義起点とあわせた OS設定が200%(8k+4k)モニタ2枚：1k HDモニタ画面高は1080*200% の倍率に基づくトップレフトレクトとなる
    Public 表示倍率 As Integer = 100 ' 初期値１００パーセント


#Region "倍率反映しない幅高さ"

    Public Function 高() As Integer
        Return 画面レクトWIN座標倍率無視.Height
    End Function

    Public Function 幅() As Integer
        Return 画面レクトWIN座標倍率無視.Width
    End Function

#End Region

#Region "倍率反映する幅高さ"

    Public Function 高倍率反映() As Integer
        ' The division by 100 is floating-point, and CInt rounds to nearest with ties to even. For
        ' example, a height of 1081 at 150 gives 1621.5, which is returned as 1622. At 100 the raw
        ' value comes back unchanged.
        Return CInt(画面レクトWIN座標倍率無視.Height * 表示倍率 / 100)
    End Function
    Public Function 幅倍率反映() As Integer
        Return CInt(画面レクトWIN座標倍率無視.Width * 表示倍率 / 100)
    End Function

#End Region

#Region "表示レクト座標"

    Public Function 画面レクトサイズ倍率無視() As Size
        Return 画面レクトWIN座標倍率無視.Size
    End Function

    Public Function 画面レクトサイズ倍率反映() As Size
        Return New Size(幅倍率反映(), 高倍率反映())
    End Function

    ''' <summary>
    ''' Only the size is scaled; the top-left stays in raw Windows coordinates. For example, bounds
    ''' (1920,0,1920,1080) at 200 become (1920,0,3840,2160).
    ''' </summary>
    Public Function 画面レクトWIN座標倍率反映() As Rectangle
        Dim 高 As Integer = CInt(画面レクトWIN座標倍率無視.Height * 表示倍率 / 100)
        Dim 幅 As Integer = CInt(画面レクトWIN座標倍率無視.Width * 表示倍率 / 100)
        Dim トップレフト As New Point(画面レクトWIN座標倍率無視.X, 画面レクトWIN座標倍率無視.Y)
        Dim 寸法 As New Size(幅, 高)
        Dim 新レクト As New Rectangle(トップレフト, 寸法)
        Return 新レクト
    End Function

    Public Function 画面レクト原点座標倍率反映(ByVal 引画面全体範囲 As Rectangle) As Rectangle

        Dim 全体の基準TOP座標 As Integer = 引画面全体範囲.Top
        Dim 全体の基準左座標 As Integer = 引画面全体範囲.Left

        Dim 高 As Integer = CInt(画面レクトWIN座標倍率無視.Height * 表示倍率 / 100)
        Dim 幅 As Integer = CInt(画面レクトWIN座標倍率無視.Width * 表示倍率 / 100)
        ' Subtracting the range's top-left makes the position relative to that range. A monitor at
        ' X=-1920 inside a range whose Left is -1920 ends up at X=0.
        Dim トップレフト As New Point(画面レクトWIN座標倍率無視.X - 全体の基準左座標, 画面レクトWIN座標倍率無視.Y - 全体の基準TOP座標)
        Dim 寸法 As New Size(幅, 高)
        Dim 新レクト As New Rectangle(トップレフト, 寸法)
        Return 新レクト
    End Function

    Public Function 画面レクト原点座標倍率無視(ByVal 引画面全体範囲 As Rectangle) As Rectangle

        Dim 全体の基準TOP座標 As Integer = 引画面全体範囲.Top
        Dim 全体の基準左座標 As Integer = 引画面全体範囲.Left

        Dim トップレフト As New Point(画面レクトWIN座標倍率無視.X - 全体の基準左座標, 画面レクトWIN座標倍率無視.Y - 全体の基準TOP座標)
        Dim 新レクト As New Rectangle(トップレフト, 画面レクトサイズ倍率無視())
        Return 新レクト
    End Function

#End Region


    ''' <summary>
    ''' このモニターオブジェクトを割り当てるモニターを指定する
    ''' </summary>
    ''' <param name="screen">割り当てたいモニタスクリーン情報オブジェクト</param>
    ''' <returns>割り当て成否</returns>
    Public Function セットモニタ(ByVal screen As Screen) As Boolean
        デバイス名 = screen.DeviceName
        作業レクト.X = screen.WorkingArea.Location.X
        作業レクト.Y = screen.WorkingArea.Location.Y
        作業レクト.Height = screen.WorkingArea.Height
        作業レクト.Width = screen.WorkingArea.Width
        画面レクトWIN座標倍率無視.X = screen.Bounds.Location.X
        画面レクトWIN座標倍率無視.Y = screen.Bounds.Location.Y
        画面レクトWIN座標倍率無視.Height = screen.Bounds.Height
        画面レクトWIN座標倍率無視.Width = screen.Bounds.Width
        メインモニターです = screen.Primary
        ' Always returns True; there is no failure path. The fields are set member by member,
        ' which works because Rectangle is a structure held directly in a field, so its properties
        ' change in place.
        Return True
    End Function


    Sub New()
        画面レクトWIN座標倍率無視 = New Rectangle(0, 0, 0, 0)
        作業レクト = New Rectangle(0, 0, 0, 0)
    End Sub
    ''' <summary>
    ''' Compares only the device name and working area. A change in taskbar position or size
    ''' therefore makes it fail even when the bounds are unchanged.
    ''' </summary>
    Friend Function スクリーン合致しました_作業(ByVal screen As Screen) As Boolean
        If screen.DeviceName <> デバイス名 Then Return False
        If Not (screen.WorkingArea.Location.X = 作業レクト.X) Then Return False
        If Not (screen.WorkingArea.Location.Y = 作業レクト.Y) Then Return False
        If Not (screen.WorkingArea.Height = 作業レクト.Height) Then Return False
        If Not (screen.WorkingArea.Width = 作業レクト.Width) Then Return False
        Return True
    End Function

    Friend Function スクリーン合致しました_画面レクト全部(ByVal screen As Screen) As Boolean
        If screen.DeviceName <> デバイス名 Then Return False
        If Not (screen.Bounds.Location.X = 画面レクトWIN座標倍率無視.X) Then Return False
        If Not (screen.Bounds.Location.Y = 画面レクトWIN座標倍率無視.Y) Then Return False
        If Not (screen.Bounds.Height = 画面レクトWIN座標倍率無視.Height) Then Return False
        If Not (screen.Bounds.Width = 画面レクトWIN座標倍率無視.Width) Then Return False
        If Not (screen.Primary = メインモニターです) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Ignores position, so it still matches after the monitor arrangement moves the screen's
    ''' origin.
    ''' </summary>
    Friend Function スクリーン合致しました_名前大きさメイン(ByVal screen As Screen) As Boolean
        If screen.DeviceName <> デバイス名 Then Return False
        If Not (screen.Bounds.Height = 画面レクトWIN座標倍率無視.Height) Then Return False
        If Not (screen.Bounds.Width = 画面レクトWIN座標倍率無視.Width) Then Return False
        If Not (screen.Primary = メインモニターです) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' The loosest match: it checks size only, so any screen with the same resolution matches
    ''' regardless of its name.
    ''' </summary>
    Friend Function スクリーン合致しました_大きさ(ByVal screen As Screen) As Boolean
        If Not (screen.Bounds.Height = 画面レクトWIN座標倍率無視.Height) Then Return False
        If Not (screen.Bounds.Width = 画面レクトWIN座標倍率無視.Width) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Copies only X and Y from the other monitor. Size, working area, name and 表示倍率 keep their
    ''' current values.
    ''' </summary>
    Friend Sub セット位置(ByVal 仮現在モニタ As モニタクラス)
        画面レクトWIN座標倍率無視.X = 仮現在モニタ.画面レクトWIN座標倍率無視.X
        画面レクトWIN座標倍率無視.Y = 仮現在モニタ.画面レクトWIN座標倍率無視.Y

    End Sub
End Class
