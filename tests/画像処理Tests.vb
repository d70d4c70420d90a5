Imports System.Drawing.Imaging

Public Class 画像処理Tests
    ''' <summary>A bitmap whose pixel (x, y) is (x*10, y*10, 100).</summary>
    Friend Shared Function 模様(幅 As Integer, 高 As Integer) As Bitmap
        ' Format32bppArgb keeps an alpha channel, which the crop and inversion tests read back.
        ' Mod 256 keeps each component valid on wider images, so pixel (15, 3) is (150, 30, 100).
        Dim 画像 As New Bitmap(幅, 高, PixelFormat.Format32bppArgb)
        For y = 0 To 高 - 1
            For x = 0 To 幅 - 1
                画像.SetPixel(x, y, Color.FromArgb(255, (x * 10) Mod 256, (y * 10) Mod 256, 100))
            Next
        Next
        Return 画像
    End Function

    <Fact>
    Sub 印刷範囲_横長も縦長も縦横比のまま中央に最大で入る()
        Dim 範囲 As New Rectangle(10, 20, 400, 300)
        ' A 200×100 image in 400×300 scales by min(2, 3) = 2 to 400×200, and the 100 spare pixels
        ' of height split evenly, giving y = 20 + 50 = 70. The tall 1000×2000 image scales by
        ' min(0.4, 0.15) = 0.15 to 150×300, centred at x = 10 + 125 = 135.
        Assert.Equal(New Rectangle(10, 70, 400, 200), レクト_範囲_画像(範囲, New Size(200, 100)))
        Assert.Equal(New Rectangle(135, 20, 150, 300), レクト_範囲_画像(範囲, New Size(1000, 2000)))
    End Sub

    <Fact>
    Sub 選択範囲_倍率2のPIC上の選択を元画像の座標に戻し表示範囲に収める()
        Dim 今の As New Rectangle(100, 50, 300, 200)
        ' At magnification 2 the PIC selection (20, 20, 100, 50) halves to (10, 10, 50, 25) and
        ' shifts by the current origin (100, 50). The second selection maps to (350, 200, 200,
        ' 200) and is cut to the 50×50 that lies inside the current range, which ends at (400,
        ' 250).
        Assert.Equal(New Rectangle(110, 60, 50, 25),
                     選択範囲レクト_指定画像サイズ内での位置(今の, New Size(600, 400), New Rectangle(20, 20, 100, 50), 2))
        Assert.Equal(New Rectangle(350, 200, 50, 50),
                     選択範囲レクト_指定画像サイズ内での位置(今の, New Size(600, 400), New Rectangle(500, 300, 400, 400), 2))
    End Sub

    <Fact>
    Sub 切抜き_画素はそのままで画像の外は空()
        ' Only the 5×5 corner starting at source (15, 5) lies inside the 20×10 image, so result
        ' (4, 4) comes from (19, 9) and every pixel outside that corner is transparent.
        Dim 結果 = 無劣化トリミングイメージ(模様(20, 10), New Rectangle(15, 5, 10, 10))
        Assert.Equal(New Size(10, 10), 結果.Size)
        Assert.Equal(Color.FromArgb(255, 150, 50, 100), 結果.GetPixel(0, 0))
        Assert.Equal(Color.FromArgb(255, 190, 90, 100), 結果.GetPixel(4, 4))
        Assert.Equal(0, 結果.GetPixel(5, 0).A)
        Assert.Equal(0, 結果.GetPixel(0, 5).A)
    End Sub

    <Fact>
    Sub 色変換_反転と灰色と明るめ()
        Dim 元 = 模様(20, 10)
        元.SetPixel(0, 0, Color.FromArgb(128, 10, 20, 30))
        Dim 反転 = 色反転(元)
        ' Inversion subtracts each colour channel from 255 and leaves the alpha of 128 as it is.
        Assert.Equal(Color.FromArgb(128, 245, 235, 225), 反転.GetPixel(0, 0))
        Assert.Equal(Color.FromArgb(255, 105, 225, 155), 反転.GetPixel(15, 3))

        Dim 灰 = モノクロ変換(元).GetPixel(15, 3)
        Assert.Equal(Color.FromArgb(255, 74, 74, 74), 灰)

        元.SetPixel(1, 0, Color.White)
        元.SetPixel(2, 0, Color.Black)
        Dim 明 = 明るめ印刷イメージ(元, 元.Size)
        Assert.Equal(Color.White.ToArgb, 明.GetPixel(1, 0).ToArgb)
        ' Brightening keeps white at white but lifts black off zero without reaching white. The
        ' last check shows that the requested output size is used.
        Assert.InRange(CInt(明.GetPixel(2, 0).R), 1, 254)
        Assert.True(明.GetPixel(15, 3).G > 元.GetPixel(15, 3).G)
        Assert.Equal(New Size(40, 20), 明るめ印刷イメージ(元, New Size(40, 20)).Size)
    End Sub
End Class
