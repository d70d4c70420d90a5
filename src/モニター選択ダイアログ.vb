''' <summary>
''' Draws each monitor in オリジナル.Default.モニタリスト as a numbered, clickable label, scaled into 画面パネル
''' with the layout kept, and lets the user pick a display scale for one monitor. Clicking a label
''' stores its list index in 呼出ID and shows CMS倍率 at the cursor. A preset button or a valid custom
''' value then sets 指定倍率 and closes the dialog with OK. Callers read both fields afterwards.
''' </summary>
Public Class モニター選択ダイアログ

    ''' <summary>
    ''' Stays -1 until a value is chosen, and is set only just before the dialog closes with OK.
    ''' </summary>
    Public 指定倍率 As Integer = -1
    ''' <summary>
    ''' Holds the list index of the clicked monitor label, or -1 when no label was clicked or custom
    ''' input was rejected.
    ''' </summary>
    Public 呼出ID As Integer = -1

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        画面更新_モニタリスト()
    End Sub

    Public Sub 画面更新_モニタリスト()
        画面パネル.Controls.Clear()

        Dim i内部パネル高さ As Integer = 画面パネル.Height
        Dim i内部パネル幅 As Integer = 画面パネル.Width

        Dim i全画面高さ As Integer = モジュ全画面レクトWIN座標倍率反映.Height
        Dim i全画面幅 As Integer = モジュ全画面レクトWIN座標倍率反映.Width

        ' The smaller ratio is used so the whole desktop fits inside the panel without distortion.
        ' For example, a 400x200 panel over a 3840x1080 desktop gives 0.104 and 0.185, so 0.104 is
        ' used.
        Dim d高さ比率 As Double = i内部パネル高さ / i全画面高さ
        Dim d幅比率 As Double = i内部パネル幅 / i全画面幅

        Dim d倍率 As Double
        If d高さ比率 > d幅比率 Then
            d倍率 = d幅比率
        Else
            d倍率 = d高さ比率
        End If

        With オリジナル.Default.モニタリスト
            For i As Integer = 0 To .Count - 1
                Dim xクラス = .Item(i)

                Dim rレクト倍率反映 = xクラス.画面レクト原点座標倍率反映(モジュ全画面レクトWIN座標倍率反映)

                ' Position and size are multiplied by the same factor, so the monitors keep their
                ' relative arrangement.
                Dim i左 As Integer = rレクト倍率反映.Left * d倍率
                Dim i上 As Integer = rレクト倍率反映.Top * d倍率
                Dim i高さ As Integer = rレクト倍率反映.Height * d倍率
                Dim i幅 As Integer = rレクト倍率反映.Width * d倍率

                Dim MonLab As New Label
                With MonLab
                    .BorderStyle = BorderStyle.FixedSingle
                    .BackColor = モジュ基本色
                    .Location = New Point(i左, i上)
                    .Name = xクラス.デバイス名
                    .AutoSize = False
                    .Size = New Size(i幅, i高さ)
                    .Font = フォントモニタ番号
                    .Text = (i + 1).ToString & vbCrLf & xクラス.表示倍率 & "％"
                    ' The loop index is stored here and read back as 呼出ID when the label is
                    ' clicked.
                    .Tag = i
                    .Cursor = Cursors.Hand
                End With
                AddHandler MonLab.Click, AddressOf モニターダイアログ呼び出し
                画面パネル.Controls.Add(MonLab)
            Next
        End With
    End Sub

    Private Sub モニターダイアログ呼び出し(sender As Object, e As EventArgs)
        Me.呼出ID = CType(sender, Label).Tag

        CMS倍率.Show(Cursor.Position)
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ボタン100_Click(sender As Object, e As EventArgs) Handles ボタン100.Click
        Me.指定倍率 = 100
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ボタン125_Click(sender As Object, e As EventArgs) Handles ボタン125.Click
        Me.指定倍率 = 125
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ボタン150_Click(sender As Object, e As EventArgs) Handles ボタン150.Click
        Me.指定倍率 = 150
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ボタン200_Click(sender As Object, e As EventArgs) Handles ボタン200.Click
        Me.指定倍率 = 200
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ボタンその他_Click(sender As Object, e As EventArgs) Handles ボタンその他.Click
        Dim s値 As String = InputBox("モニターの表示倍率を半角数値で入力して下さい。", "表示倍率入力", "100")
        Dim i値 As Integer = -1

        If 判定数値かどうか(s値) = True Then
            i値 = CInt(s値)
        Else
            Me.呼出ID = -1
            MsgBox("数値が入力されませんでした")
            Exit Sub
        End If

        ' Values outside 100 to 500 are rejected, and the dialog stays open.
        If 判定数値は範囲内です(i値, 100, 500, True) = True Then
        Else
            Me.呼出ID = -1
            MsgBox("指定の数値は範囲内を超えています")
            Exit Sub
        End If

        Me.指定倍率 = i値
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

End Class
