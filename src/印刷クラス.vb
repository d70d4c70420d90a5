' Prints one image on a single page through a PrintDocument kept in a module field, either through
' the print dialog or silently to a PDF file. ノーマル写真印刷 copies the image into a private field, then
' chooses the printer, paper size and orientation and calls Print. Print raises the page handler,
' which fits the copy inside the margins and may brighten it or make it monochrome. The handler
' then draws the copy and disposes it. PDFで印刷 sends the same path to a file instead of the
' dialogs.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports GAMEPURI.共通モジュール


Public Class 印刷クラス
    Private プラ_印刷イメージ As Image
    Private プラPDFパス As String = ""
    Private プラPDF印刷です As Boolean = False

    ''' <summary>
    ''' The document and its handler are created only while the module field is empty, so instances
    ''' share one document and the handler is attached once.
    ''' </summary>
    Sub New()
        If IsNothing(モジュ_PD) = True Then
            モジュ_PD = New PrintDocument
            AddHandler モジュ_PD.PrintPage, AddressOf ノーマル印刷処理単数
        End If
    End Sub
    ''' <summary>
    ''' The PDF flag, the PDF printer and print-to-file hold only for this call; it skips the print
    ''' dialog and writes to ファイルパス.
    ''' </summary>
    Public Sub PDFで印刷(ByVal 引画像 As Image, ByVal ファイルパス As String, ByVal 引縦横指定 As Integer)
        Dim 元のプリンタ As String = モジュ_PD.PrinterSettings.PrinterName
        プラPDFパス = ファイルパス
        プラPDF印刷です = True
        Try
            ノーマル写真印刷(引画像, 引縦横指定)
        Finally
            プラPDF印刷です = False
            モジュ_PD.PrinterSettings.PrintToFile = False
            モジュ_PD.PrinterSettings.PrinterName = 元のプリンタ
        End Try

    End Sub
    Public Sub ノーマル写真印刷(ByVal 引画像 As Image, ByVal 引縦横指定 As Integer)
        Dim 判定ページセット必要 As Boolean = True

        プラ_印刷イメージ = New Bitmap(引画像)

        モジュ_PD.DocumentName = "画面そのまま印刷。。。"
        ' In PDF mode this dialog is never shown; the printer name is set directly instead.
        Dim 印刷ダイアログ As New System.Windows.Forms.PrintDialog
        印刷ダイアログ.Document = モジュ_PD
        '-----------------------------------------------------------
        ' PrintDialog で問い合わせ --------------------------
        '-----------------------------------------------------------
        If プラPDF印刷です = True Then
            モジュ_PD.PrinterSettings.PrinterName = "Microsoft Print to PDF"
        Else
            ' Cancelling returns before any page setting changes or printing.
            If 印刷ダイアログ.ShowDialog <> Windows.Forms.DialogResult.OK _
            Then
                'キャンセル
                Exit Sub
            End If
        End If

        Dim ペーパーサイズ As PaperKind
        Dim 判定普通サイズあり As Boolean
        ' Paper setting 2 or 3 selects A3; any other value selects A4.
        Select Case My.Settings.印刷用紙番号
            Case 2, 3
                ペーパーサイズ = PaperKind.A3
            Case Else
                ペーパーサイズ = PaperKind.A4
        End Select
        判定普通サイズあり = True ' 初期値

        ' Takes the first printer paper size of the wanted kind. If none matches, the flag stays
        ' True, and outside PDF mode the user picks paper in a page setup dialog.
        For Each サイズ As PaperSize In モジュ_PD.PrinterSettings.PaperSizes
            If サイズ.Kind = ペーパーサイズ Then
                モジュ_PD.DefaultPageSettings.PaperSize = サイズ
                判定普通サイズあり = False
                Exit For
            End If
        Next

        '------------------------------------------------------------
        ' 「縦横指定」 に基づき、設定をする ----------------------
        '------------------------------------------------------------
        Dim 判定こっちが高い As Boolean = False
        ' A square image counts as not taller. For example, 800×800 prints landscape when no
        ' orientation is specified, while 600×900 prints portrait.
        If プラ_印刷イメージ.Height > プラ_印刷イメージ.Width Then
            判定こっちが高い = True
        End If
        ' An explicit タテ or ヨコ overrides the image's shape.
        Select Case 引縦横指定

            Case 縦横指定.タテ
                モジュ_PD.DefaultPageSettings.Landscape = False
            Case 縦横指定.ヨコ
                モジュ_PD.DefaultPageSettings.Landscape = True
            Case Else
                If 判定こっちが高い = False Then
                    モジュ_PD.DefaultPageSettings.Landscape = True
                Else
                    If 判定こっちが高い = True Then
                        モジュ_PD.DefaultPageSettings.Landscape = False

                    End If
                End If
        End Select
        ' PDF output prints even when no matching paper size was found, using the document's
        ' current paper.
        If プラPDF印刷です = True Then
            モジュ_PD.PrinterSettings.PrintFileName = プラPDFパス
            モジュ_PD.PrinterSettings.PrintToFile = True
            モジュ_PD.Print()
        Else
            If 判定普通サイズあり = True Then
                ' Margin and orientation controls are disabled, so the choices made above stay in
                ' force.
                Dim ページ設定ダイアログ As New System.Windows.Forms.PageSetupDialog
                ページ設定ダイアログ.Document = モジュ_PD

                ページ設定ダイアログ.AllowMargins = False
                ページ設定ダイアログ.AllowOrientation = False
                If ページ設定ダイアログ.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    'キャンセル
                    Exit Sub
                End If

            End If
            モジュ前回プリンタ = モジュ_PD.PrinterSettings.PrinterName

            モジュ_PD.Print()
        End If
    End Sub
    ''' <summary>
    ''' The whole image goes on one page; the print's own copy is then disposed, and the caller's image
    ''' stays usable after printing.
    ''' </summary>
    Private Sub ノーマル印刷処理単数(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        ' Relies on the copy stored by ノーマル写真印刷 before Print was called.
        Dim 画像サイズ As Size = プラ_印刷イメージ.Size '印刷する画像のサイズ

        'マージンの設定による印刷可能範囲を取得
        Dim マージン内 As Rectangle = マージンバウンズ(e) '許可された範囲（rectをぬく）
        'ここで矩形の位置を修正

        Dim 印刷終了範囲 As Rectangle
        印刷終了範囲 = 画像処理.レクト_範囲_画像(マージン内, 画像サイズ) ' 範囲と画像のサイズ


        ' When both settings are on, brightening runs first at the target size and monochrome is
        ' applied to its result.
        If My.Settings.判定明るめ印刷する = True Then
            プラ_印刷イメージ = 画像処理.明るめ印刷イメージ(CType(プラ_印刷イメージ, Drawing.Bitmap), 印刷終了範囲.Size)
        End If
        If My.Settings.判定モノクロです = True Then
            プラ_印刷イメージ = 画像処理.モノクロイメージ(CType(プラ_印刷イメージ, Drawing.Bitmap))
        End If

        ' Bicubic interpolation smooths the scaling of the image into the target rectangle.
        e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

        e.Graphics.DrawImage(プラ_印刷イメージ, 印刷終了範囲)

        e.HasMorePages = False

        プラ_印刷イメージ.Dispose()
        プラ_印刷イメージ = Nothing

    End Sub
    ''' <summary>
    ''' Margin settings are millimetres minus 3, converted to hundredths of an inch. For example, 13
    ''' mm gives (13-3)*100/25.4 ≈ 39. Settings below 3 give negative values that widen the area.
    ''' </summary>
    Private Function マージンバウンズ(ByVal e As Drawing.Printing.PrintPageEventArgs) As Rectangle

        'ページの印刷可能範囲を取得
        Dim rectMargin As RectangleF = e.Graphics.VisibleClipBounds
        '余白（ミリ）を印刷単位に変換
        Dim 左 As Integer = CInt((My.Settings.余白左 - 3) * 100 / 25.4)
        Dim 右 As Integer = CInt((My.Settings.余白右 - 3) * 100 / 25.4)
        Dim 上 As Integer = CInt((My.Settings.余白上 - 3) * 100 / 25.4)
        Dim 下 As Integer = CInt((My.Settings.余白下 - 3) * 100 / 25.4)
        ' Each side shrinks the area; for example, a visible width of 800 with 39 on both sides
        ' leaves 722.
        Return New Rectangle(CInt(rectMargin.X + 左), CInt(rectMargin.Y + 上), CInt(rectMargin.Width - 左 - 右), CInt(rectMargin.Height - 上 - 下))

    End Function
End Class
