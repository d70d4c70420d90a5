Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

''' <summary>
''' 印刷の向き。-1（自動）はこの外にあります。
''' </summary>
Public Enum 縦横指定
    タテ = 0
    ヨコ = 1
End Enum

Public Module 画像処理
    '-----------------------------------------------------------------------
    '   範囲に画像の縦横比のまま一番大きく入るレクト（中央寄せ）
    '-----------------------------------------------------------------------
    Public Function レクト_範囲_画像(ByVal 範囲 As Rectangle, ByVal 画像サイズ As Size) As Rectangle
        ' The smaller of the two ratios makes the whole image fit: a 1600x900 image in an 800x600
        ' range gives min(0.5, 0.667) = 0.5, so 800x450, placed at the range's Y + 75.
        Dim 倍率 As Double = Math.Min(範囲.Width / 画像サイズ.Width, 範囲.Height / 画像サイズ.Height)
        Dim 幅 As Integer = CInt(画像サイズ.Width * 倍率)
        Dim 高 As Integer = CInt(画像サイズ.Height * 倍率)
        ' Integer division centres the result; an odd leftover pixel goes to the right or bottom
        ' margin.
        Return New Rectangle(範囲.X + (範囲.Width - 幅) \ 2, 範囲.Y + (範囲.Height - 高) \ 2, 幅, 高)
    End Function
    '-----------------------------------------------------------------------
    '   PIC1上の選択レクトを元画像の座標に戻す（今の表示範囲の中に収める）
    '-----------------------------------------------------------------------
    Public Function 選択範囲レクト_指定画像サイズ内での位置(ByVal 今の As Rectangle, ByVal PICサイズ As Size, ByVal PIC内選択 As Rectangle, ByVal 表示倍率 As Double) As Rectangle
        ' Divides the selection on the picture box by the display scale and offsets it by the
        ' current view's origin: a view at (100,50), a selection (20,10,40,30) and scale 2 give
        ' (110,55,20,15).
        Dim 位置 As New Rectangle(今の.X + CInt(PIC内選択.X / 表示倍率), 今の.Y + CInt(PIC内選択.Y / 表示倍率),
                                CInt(PIC内選択.Width / 表示倍率), CInt(PIC内選択.Height / 表示倍率))
        ' Clipping to the current view keeps the result inside it; a selection wholly outside
        ' gives an empty rectangle.
        Return Rectangle.Intersect(位置, 今の)
    End Function
    '-----------------------------------------------------------------------
    '   範囲のピクセルをそのまま切り抜く（画像の外は空のまま）
    '-----------------------------------------------------------------------
    Public Function 無劣化トリミングイメージ(ByVal 画像 As Image, ByVal 範囲 As Rectangle) As Bitmap
        ' The result always has the range's size; any part of the range outside the image stays
        ' transparent.
        Dim 結果 As New Bitmap(範囲.Width, 範囲.Height)
        Dim 元 As Rectangle = Rectangle.Intersect(範囲, New Rectangle(0, 0, 画像.Width, 画像.Height))
        If 元.Width > 0 AndAlso 元.Height > 0 Then
            Using g As Graphics = Graphics.FromImage(結果)
                ' Nearest neighbour, a half-pixel offset and SourceCopy make the drawing copy
                ' pixels one to one, without smoothing, shift or alpha blending.
                g.InterpolationMode = InterpolationMode.NearestNeighbor
                g.PixelOffsetMode = PixelOffsetMode.Half
                g.CompositingMode = CompositingMode.SourceCopy
                ' Only the overlap is drawn, offset by how far the range starts outside the image:
                ' range (-10,0,100,100) gives source (0,0,90,100), drawn at (10,0).
                g.DrawImage(画像, New Rectangle(元.X - 範囲.X, 元.Y - 範囲.Y, 元.Width, 元.Height), 元, GraphicsUnit.Pixel)
            End Using
        End If
        Return 結果
    End Function

    Public Function 高画質縮小画像取得_fromイメージ(ByVal 画像 As Image, ByVal 幅 As Integer, ByVal 高 As Integer) As Bitmap
        ' Stretches to exactly 幅 by 高, so a size without the image's aspect ratio distorts it.
        Dim 結果 As New Bitmap(幅, 高)
        Using g As Graphics = Graphics.FromImage(結果)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(画像, New Rectangle(0, 0, 幅, 高))
        End Using
        Return 結果
    End Function
    '-----------------------------------------------------------------------
    '   色の変換
    '-----------------------------------------------------------------------
    Public Function 明るめ印刷イメージ(ByVal 画像 As Bitmap, ByVal サイズ As Size) As Bitmap
        ' 各色を白へ寄せる：白は白のまま、暗い色は暗いまま
        Return 画素変換(高画質縮小画像取得_fromイメージ(画像, サイズ.Width, サイズ.Height),
                    Sub(p, i)
                        For c As Integer = i To i + 2
                            ' Indices i to i+2 are B, G and R, leaving alpha alone; 255 stays 255,
                            ' and 0 becomes CByte(76.5), which VB rounds to the even 76.
                            p(c) = CByte(255 - (255 - p(c)) * 0.7)
                        Next
                    End Sub)
    End Function

    Public Function モノクロイメージ(ByVal 画像 As Bitmap) As Bitmap
        Return 画素変換(画像, Sub(p, i)
                              ' The weights sum to 1, so the grey value never exceeds 255; blue is
                              ' at p(i) and red at p(i+2), matching the B,G,R,A order.
                              Dim 灰 As Byte = CByte(p(i) * 0.114 + p(i + 1) * 0.587 + p(i + 2) * 0.299)
                              p(i) = 灰
                              p(i + 1) = 灰
                              p(i + 2) = 灰
                          End Sub)
    End Function

    Public Function モノクロ変換(ByVal 画像 As Bitmap) As Bitmap
        Return モノクロイメージ(画像)
    End Function

    Public Function 色反転(ByVal 画像 As Bitmap) As Bitmap
        Return 画素変換(画像, Sub(p, i)
                              For c As Integer = i To i + 2
                                  p(c) = CByte(255 - p(c))
                              Next
                          End Sub)
    End Function

    ''' <summary>
    ''' 画像の写しの各画素（B,G,R,Aの並び）に変換をかける。Aはそのまま。
    ''' </summary>
    Private Function 画素変換(ByVal 画像 As Image, ByVal 変換 As Action(Of Byte(), Integer)) As Bitmap
        ' The pixels are changed in a new bitmap, and LockBits with 32bppArgb gives four bytes per
        ' pixel whatever the source format.
        Dim 結果 As New Bitmap(画像)
        Dim 範囲 As New Rectangle(0, 0, 結果.Width, 結果.Height)
        Dim データ As BitmapData = 結果.LockBits(範囲, ImageLockMode.ReadWrite, PixelFormat.Format32bppArgb)
        ' Rows are addressed by Stride, not Width*4, because a row may carry padding.
        Dim 画素(データ.Stride * 結果.Height - 1) As Byte
        Marshal.Copy(データ.Scan0, 画素, 0, 画素.Length)
        For y As Integer = 0 To 結果.Height - 1
            For x As Integer = 0 To 結果.Width - 1
                変換(画素, y * データ.Stride + x * 4)
            Next
        Next
        ' Writing back must come before UnlockBits, or the changes never reach the bitmap.
        Marshal.Copy(画素, 0, データ.Scan0, 画素.Length)
        結果.UnlockBits(データ)
        Return 結果
    End Function
    '-----------------------------------------------------------------------
    '   保存（パスの拡張子は パス取得保存ファイルパス が付けたもの）
    '-----------------------------------------------------------------------
    Public Function 画像保存(ByVal 画像 As Image, ByVal パス As String) As String
        ' JPEG is the default, so .jpg, an unknown extension or no extension is saved as JPEG.
        Dim 形式 As ImageFormat = ImageFormat.Jpeg
        Select Case IO.Path.GetExtension(パス).ToLower
            Case ".bmp"
                形式 = ImageFormat.Bmp
            Case ".gif"
                形式 = ImageFormat.Gif
        End Select
        画像.Save(区切り統一(パス), 形式)
        ' The path is returned as given, not with the converted separators.
        Return パス
    End Function

    Public Function PDF保存(ByVal 画像 As Image, ByVal パス As String, ByVal 縦横 As Integer) As String
        印刷オブジェクト.PDFで印刷(画像, 区切り統一(パス), 縦横)
        Return パス
    End Function

    ''' <summary>
    ''' 保存先フォルダのパスは「\」で組まれているので、この環境のフォルダ区切りにそろえる。
    ''' </summary>
    Private Function 区切り統一(ByVal パス As String) As String
        Return パス.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function
End Module
