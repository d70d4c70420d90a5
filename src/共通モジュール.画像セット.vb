' Stores a given image into the shared whole-scan or active-scan bitmap and returns True. If the
' assignment throws, for example because the Image is not a Bitmap, it returns False instead.
Imports Microsoft.VisualBasic.FileIO
Partial Module 共通モジュール
    Public Function セット全体画像(ByVal イメージ As Image)
        Try
            モジュ全体スキャン = イメージ
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function セット活動画像(ByVal イメージ As Image)
        Try
            モジュ活動スキャン = イメージ
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
