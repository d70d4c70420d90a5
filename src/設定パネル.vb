''' <summary>
''' Windows Forms settings panel that copies the application's settings into its controls and writes
''' each user change straight back. Most handlers store a value in My.Settings, in オリジナル.Default or
''' in a public field of the form, and then call 画面更新. 画面更新 rebuilds the checkbox, radio and combo
''' states from those stores and repairs some out-of-range stored values. The constructor calls it
''' only after InitializeComponent, so the controls already exist. Paper orientation and
''' negative/positive inversion live only in form fields, next to the 決定キャンセルです and 強制終了する flags.
''' 印刷前表示 and 保存前表示 shrink the form into a single step that shows only print or save options.
''' </summary>
Public Class 設定パネル
    ''' <summary>
    ''' Set to True by changes that take effect only after a restart: toggling the shortcut,
    ''' changing the hotkey or resetting settings. Nothing in this class sets it back to False.
    ''' </summary>
    Public 強制終了する As Boolean = False

    ''' <summary>
    ''' Orientation for the next print, where -1 means automatic. 画面更新 also treats any value other
    ''' than 縦横指定.タテ or 縦横指定.ヨコ as automatic. The value is held only in this field, not in
    ''' My.Settings.
    ''' </summary>
    Public パブ用紙向き As Integer = -1
    ''' <summary>
    ''' Inversion choice toggled by Chネガポジ反転. Like パブ用紙向き, it is kept on the form instance rather
    ''' than in the settings.
    ''' </summary>
    Public パブネガポジ反転 As Boolean = False

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        画面更新()
    End Sub

    ''' <summary>
    ''' Becomes True only through Bキャンセル, so closing through B次へ or the window leaves it False.
    ''' </summary>
    Friend 決定キャンセルです As Boolean = False
    ''' <summary>
    ''' Stays False until the first mouse press on CB余白. Until then, SelectedIndexChanged raised
    ''' when 画面更新 sets CB余白.Text does not write the margins back. Once True, it is never reset.
    ''' </summary>
    Private 変更する As Boolean = False

    ''' <summary>
    ''' Most radio groups are cleared first and then the button matching the stored value is
    ''' checked.
    ''' </summary>
    Public Sub 画面更新()
        Ch直前確認しない.Checked = My.Settings.判定直前確認しない

        Chネガポジ反転.Checked = パブネガポジ反転

        R縦横タテ.Checked = False
        R縦横ヨコ.Checked = False
        R縦横自動.Checked = False
        Select Case パブ用紙向き
            Case 縦横指定.タテ
                R縦横タテ.Checked = True
            Case 縦横指定.ヨコ
                R縦横ヨコ.Checked = True
            Case Else
                R縦横自動.Checked = True
        End Select

        Ch起動直後トレイ.Checked = My.Settings.判定起動直後トレイ
        Rキー1.Checked = False
        Rキー2.Checked = False
        Rキー3.Checked = False
        Rキー4.Checked = False

        ' Hotkey numbers 1 to 6 map to Rキー1 to Rキー6. Any other stored value is replaced by 1 in
        ' memory and Rキー1 is checked.
        Select Case My.Settings.ホットキー番号
            Case 1
                Rキー1.Checked = True
            Case 2
                Rキー2.Checked = True
            Case 3
                Rキー3.Checked = True
            Case 4
                Rキー4.Checked = True
            Case 5
                Rキー5.Checked = True
            Case 6
                Rキー6.Checked = True
            Case Else
                My.Settings.ホットキー番号 = 1
                Rキー1.Checked = True
        End Select

        Gキー設定.Visible = My.Settings.判定ショートカット使う
        Chショートカット使う.Checked = My.Settings.判定ショートカット使う

        ' Only the top margin chooses the combo text, because コマンド余白変更チェック always writes one value
        ' to all four sides. An unlisted value such as 12 resets all four margins to 15 and saves.
        Select Case My.Settings.余白上
            Case 0
                CB余白.Text = "余白なし"
            Case 5
                CB余白.Text = "余白5"
            Case 10
                CB余白.Text = "余白10"
            Case 15
                CB余白.Text = "余白15"
            Case 20
                CB余白.Text = "余白20"
            Case 25
                CB余白.Text = "余白25"
            Case 30
                CB余白.Text = "余白30"
            Case 40
                CB余白.Text = "余白40"
            Case 50
                CB余白.Text = "余白50"
            Case Else
                Const i As Integer = 15
                My.Settings.余白上 = i
                My.Settings.余白下 = i
                My.Settings.余白左 = i
                My.Settings.余白右 = i
                My.Settings.Save()

                CB余白.Text = "余白15"

        End Select


        CH明るめ印刷する.Checked = My.Settings.判定明るめ印刷する

        R用紙A4タテ.Checked = False
        R用紙A3タテ.Checked = False

        ' Only 0 (A4) and 2 (A3) are recognised. Any other value falls back to 0.
        Select Case My.Settings.印刷用紙番号
            Case 0
                R用紙A4タテ.Checked = True

            Case 2
                R用紙A3タテ.Checked = True

            Case Else
                My.Settings.印刷用紙番号 = 0
                R用紙A4タテ.Checked = True


        End Select


        Bボタンカラー.Checked = Not My.Settings.判定モノクロです
        Bボタンモノクロ.Checked = My.Settings.判定モノクロです

        B保存先0ダウン.Checked = False
        B保存先1デスク.Checked = False
        B保存先2ドキュ.Checked = False

        ' A destination outside 0 to 2 leaves all three buttons unchecked and the setting
        ' unchanged.
        Select Case My.Settings.保存先
            Case 0
                B保存先0ダウン.Checked = True
            Case 1
                B保存先1デスク.Checked = True
            Case 2
                B保存先2ドキュ.Checked = True

        End Select

        画像選択0.Checked = False
        画像選択1.Checked = False
        画像選択2.Checked = False

        ' An unknown image type is passed to 共通モジュール.モジュ画像番号変更 as 0, and the first option is
        ' checked.
        Select Case My.Settings.種類番号

            Case 0
                画像選択0.Checked = True
            Case 1
                画像選択1.Checked = True
            Case 2
                画像選択2.Checked = True
            Case Else
                共通モジュール.モジュ画像番号変更(0, "")
                画像選択0.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Shared by the paper handlers: store the number, save, then redraw so the radio buttons
    ''' follow the setting.
    ''' </summary>
    Public Sub 用紙変更セット(番号 As Integer)
        My.Settings.印刷用紙番号 = 番号
        My.Settings.Save()
        画面更新()
    End Sub
    Private Sub R用紙A4タテ_Click(sender As Object, e As EventArgs) Handles R用紙A4タテ.Click
        用紙変更セット(0)
    End Sub
    Private Sub R用紙A4ヨコ_Click(sender As Object, e As EventArgs)
        用紙変更セット(1)
    End Sub
    Private Sub R用紙A3タテ_Click(sender As Object, e As EventArgs) Handles R用紙A3タテ.Click
        用紙変更セット(2)
    End Sub
    Private Sub R用紙A3ヨコ_Click(sender As Object, e As EventArgs)
        用紙変更セット(3)
    End Sub
    Public Sub 保存先セット(保存先番号 As Integer)
        My.Settings.保存先 = 保存先番号
        My.Settings.Save()
        画面更新()
    End Sub
    ''' <summary>
    ''' The image type goes through the common module instead of My.Settings, the same route the
    ''' fallback in 画面更新 uses.
    ''' </summary>
    Public Sub 画像種類セット(画像番号 As Integer)
        共通モジュール.モジュ画像番号変更(画像番号, "")
        画面更新()
    End Sub

    Public Sub 明るめ切替スイッチ()
        My.Settings.判定明るめ印刷する = Not My.Settings.判定明るめ印刷する
        My.Settings.Save()
        画面更新()
    End Sub
    Private Sub CH明るめ印刷する_Click(sender As Object, e As EventArgs) Handles CH明るめ印刷する.Click
        明るめ切替スイッチ()
    End Sub

    Private Sub 画像選択0_Click(sender As Object, e As EventArgs) Handles 画像選択0.Click
        画像種類セット(0)
    End Sub

    Private Sub 画像選択1_Click(sender As Object, e As EventArgs) Handles 画像選択1.Click
        画像種類セット(1)
    End Sub

    Private Sub 画像選択2_Click(sender As Object, e As EventArgs) Handles 画像選択2.Click
        画像種類セット(2)
    End Sub

    Private Sub 画像選択3_Click(sender As Object, e As EventArgs)
        画像種類セット(3)
    End Sub

    Private Sub B保存先0ダウン_Click(sender As Object, e As EventArgs) Handles B保存先0ダウン.Click
        保存先セット(0)
    End Sub

    Private Sub B保存先1デスク_Click(sender As Object, e As EventArgs) Handles B保存先1デスク.Click
        保存先セット(1)
    End Sub

    Private Sub B保存先2ドキュ_Click(sender As Object, e As EventArgs) Handles B保存先2ドキュ.Click
        保存先セット(2)
    End Sub


    ''' <summary>
    ''' Colour and monochrome share one Boolean, so these two handlers simply set it to False or
    ''' True.
    ''' </summary>
    Private Sub Bボタンカラー_Click(sender As Object, e As EventArgs) Handles Bボタンカラー.Click
        My.Settings.判定モノクロです = False
        My.Settings.Save()
        画面更新()
    End Sub

    Private Sub Bボタンモノクロ_Click(sender As Object, e As EventArgs) Handles Bボタンモノクロ.Click
        My.Settings.判定モノクロです = True
        My.Settings.Save()
        画面更新()
    End Sub

    ''' <summary>
    ''' Turning TopMost on and straight off raises the form above other windows without leaving it
    ''' always on top.
    ''' </summary>
    Private Sub 設定パネル_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Activate()

        TopMost = True
        TopMost = False
    End Sub

    Private Sub CB余白_MouseDown(sender As Object, e As MouseEventArgs) Handles CB余白.MouseDown
        変更する = True
    End Sub

    Private Sub CB余白_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB余白.SelectedIndexChanged
        If 変更する = False Then Exit Sub
        コマンド余白変更チェック()

    End Sub

    ''' <summary>
    ''' Maps the combo text back to a margin. For example, "余白25" gives 25 for top, bottom, left and
    ''' right. Text outside the list exits without saving anything.
    ''' </summary>
    Public Sub コマンド余白変更チェック()


        Dim i As Integer

        Select Case CB余白.Text
            Case "余白なし"
                i = 0
            Case "余白5"
                i = 5
            Case "余白10"
                i = 10
            Case "余白15"
                i = 15
            Case "余白20"
                i = 20
            Case "余白25"
                i = 25
            Case "余白30"
                i = 30
            Case "余白40"
                i = 40
            Case "余白50"
                i = 50
            Case Else
                Exit Sub
        End Select

        My.Settings.余白上 = i
        My.Settings.余白下 = i
        My.Settings.余白左 = i
        My.Settings.余白右 = i

        My.Settings.Save()
        画面更新()

    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs)
        共通モジュール.共通コマンド保存先開く()

    End Sub

    Private Sub B次へ_Click(sender As Object, e As EventArgs) Handles B次へ.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' The toggle is saved, and 画面更新 shows or hides Gキー設定, before any message appears. The restart
    ''' notice appears both when enabling and when disabling.
    ''' </summary>
    Private Sub Chショートカット使う_Click(sender As Object, e As EventArgs) Handles Chショートカット使う.Click
        My.Settings.判定ショートカット使う = Not My.Settings.判定ショートカット使う
        My.Settings.Save()

        画面更新()

        If My.Settings.判定ショートカット使う Then

            MsgBox("ショートカットキーを有効にしました" & vbCrLf & "他のソフトのキーと競合する場合は、キーを変更してください" & vbCrLf)
            MsgBox(vbCrLf & "OSとの相性によりうまく動作しない場合があります。" & vbCrLf & "うまく動作しない場合は使用しないでください")

        End If

        MsgBox("変更は" & vbCrLf & "再起動後に有効になります")
        強制終了する = True

    End Sub

    Private Sub B設定初期化_Click(sender As Object, e As EventArgs) Handles B設定初期化.Click
        If MsgBox("設定を初期化しますか？", MsgBoxStyle.YesNo, "確認") = MsgBoxResult.Yes Then

            ' Both setting stores are reset and then saved. The form then closes with 強制終了する set.
            My.Settings.Reset()
            オリジナル.Default.Reset()
            My.Settings.Save()
            オリジナル.Default.Save()


            強制終了する = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The hotkey radios react on MouseDown. The number is saved and the restart flag is set before
    ''' the notice is shown.
    ''' </summary>
    Public Sub キー変更(番号 As Integer)
        強制終了する = True
        My.Settings.ホットキー番号 = 番号
        My.Settings.Save()
        画面更新()
        MsgBox("変更は再起動後に有効になります")
    End Sub

    Private Sub Rキー1_MouseDown(sender As Object, e As MouseEventArgs) Handles Rキー1.MouseDown
        キー変更(1)
    End Sub

    Private Sub Rキー2_MouseDown(sender As Object, e As MouseEventArgs) Handles Rキー2.MouseDown
        キー変更(2)
    End Sub

    Private Sub Rキー3_MouseDown(sender As Object, e As MouseEventArgs) Handles Rキー3.MouseDown
        キー変更(3)
    End Sub
    Private Sub Rキー4_MouseDown(sender As Object, e As MouseEventArgs) Handles Rキー4.MouseDown
        キー変更(4)
    End Sub


    Private Sub Rキー5_MouseDown(sender As Object, e As MouseEventArgs) Handles Rキー5.MouseDown
        キー変更(5)
    End Sub
    Private Sub Rキー6_MouseDown(sender As Object, e As MouseEventArgs) Handles Rキー6.MouseDown
        キー変更(6)
    End Sub


    ''' <summary>
    ''' Toggled on MouseDown and saved. 画面更新 then sets the checkbox from the stored value.
    ''' </summary>
    Private Sub Ch起動直後トレイ_MouseDown(sender As Object, e As MouseEventArgs) Handles Ch起動直後トレイ.MouseDown
        My.Settings.判定起動直後トレイ = Not My.Settings.判定起動直後トレイ
        My.Settings.Save()
        画面更新()
    End Sub

    Private Sub Bモニター表示倍率_Click(sender As Object, e As EventArgs) Handles Bモニター表示倍率.Click
        呼出コマンド_モニター指定ダイアログ()

    End Sub

    ''' <summary>
    ''' After OK with a monitor chosen, the scale is saved into that monitor's entry in
    ''' オリジナル.Default.モニタリスト and the list is refreshed. The dialog then reopens through recursion so
    ''' the new scale can be checked. The chain ends on any result other than OK, or when 呼出ID is
    ''' -1. Each nested dialog is disposed as the calls return.
    ''' </summary>
    Public Sub 呼出コマンド_モニター指定ダイアログ()
        Using ダイアログ As New モニター選択ダイアログ

            If ダイアログ.ShowDialog() = DialogResult.OK Then


                If ダイアログ.呼出ID = -1 Then Exit Sub

                オリジナル.Default.モニタリスト(ダイアログ.呼出ID).表示倍率 = ダイアログ.指定倍率
                オリジナル.Default.Save()

                共通モジュール.共通コマンドモニタリスト更新()
                MsgBox("指定の表示倍率で再表示します。" & vbCrLf & "問題なければそのまま画面を閉じてください")

                呼出コマンド_モニター指定ダイアログ()

            End If
        End Using
    End Sub

    ''' <summary>
    ''' Stores and saves the number. R処理後9_MouseDown passes -1.
    ''' </summary>
    Public Sub コマンド処理後の動作設定(番号 As Integer)
        My.Settings.処理後の動作 = 番号
        My.Settings.Save()
        画面更新()

    End Sub

    Private Sub R処理後0_MouseDown(sender As Object, e As MouseEventArgs)
        コマンド処理後の動作設定(0)

    End Sub

    Private Sub R処理後1_MouseDown(sender As Object, e As MouseEventArgs)
        コマンド処理後の動作設定(1)

    End Sub

    Private Sub R処理後9_MouseDown(sender As Object, e As MouseEventArgs)
        コマンド処理後の動作設定(-1)

    End Sub

    Private Sub B落書き_Click(sender As Object, e As EventArgs) Handles B落書き.Click
        共通モジュール.共通コマンド落書きソフトダウンロード()
    End Sub

    ''' <summary>
    ''' The orientation radios only update パブ用紙向き. 画面更新 then checks the matching button.
    ''' </summary>
    Private Sub R縦横自動_MouseDown(sender As Object, e As MouseEventArgs) Handles R縦横自動.MouseDown
        パブ用紙向き = -1
        画面更新()
    End Sub

    Private Sub R縦横タテ_MouseDown(sender As Object, e As MouseEventArgs) Handles R縦横タテ.MouseDown
        パブ用紙向き = 縦横指定.タテ
        画面更新()
    End Sub

    Private Sub R縦横ヨコ_MouseDown(sender As Object, e As MouseEventArgs) Handles R縦横ヨコ.MouseDown
        パブ用紙向き = 縦横指定.ヨコ
        画面更新()
    End Sub

    ''' <summary>
    ''' Turns the form into a narrow 250-pixel print step. It hides the hotkey and operation panels
    ''' and the format and destination groups, and shows orientation, inversion and Cancel.
    ''' </summary>
    Friend Sub 印刷前表示()
        B次へ.Text = "次へ"
        パネルホットキー.Visible = False
        パネル操作.Visible = False
        G形式.Visible = False
        G保存先.Visible = False
        G向き.Visible = True
        Me.Width = 250

        Chネガポジ反転.Visible = True

        Bキャンセル.Visible = True
    End Sub

    ''' <summary>
    ''' Counterpart for the save step: it shows the format and destination groups and hides
    ''' orientation and paper size.
    ''' </summary>
    Friend Sub 保存前表示()
        B次へ.Text = "次へ"
        パネルホットキー.Visible = False
        パネル操作.Visible = False
        G形式.Visible = True
        G保存先.Visible = True
        G向き.Visible = False
        G用紙サイズ.Visible = False
        Me.Width = 250

        Chネガポジ反転.Visible = True

        Bキャンセル.Visible = True
    End Sub

    ''' <summary>
    ''' Flips the setting and lets 画面更新 set the checkbox from it.
    ''' </summary>
    Private Sub Ch直前確認しない_MouseDown(sender As Object, e As MouseEventArgs) Handles Ch直前確認しない.MouseDown
        My.Settings.判定直前確認しない = Not My.Settings.判定直前確認しない
        画面更新()
    End Sub

    ''' <summary>
    ''' Flips only the form field, so the choice belongs to this form instance.
    ''' </summary>
    Private Sub Chネガポジ反転_MouseDown(sender As Object, e As MouseEventArgs) Handles Chネガポジ反転.MouseDown
        パブネガポジ反転 = Not パブネガポジ反転
        画面更新()
    End Sub

    ''' <summary>
    ''' Marks the close as a cancel before closing.
    ''' </summary>
    Private Sub Bキャンセル_Click(sender As Object, e As EventArgs) Handles Bキャンセル.Click
        決定キャンセルです = True
        Me.Close()
    End Sub
End Class
