''' <summary>
''' Counts down from the given number of seconds, updating the label once per second; callers read
''' キャンセルです after closing to learn whether the countdown finished.
''' </summary>
Public Class タイマー窓

    Public キャンセルです As Boolean = True '成功したらFALSE

    Dim 残秒 As Integer

    Public Sub New(ByVal 指定時間 As Integer)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        残秒 = 指定時間
        L残時間.Text = 残秒
        Timer1.Interval = 1000
        Timer1.Enabled = True

    End Sub

    Private Sub Bキャンセル_Click(sender As Object, e As EventArgs) Handles Bキャンセル.Click
        キャンセルです = True
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        残秒 = 残秒 - 1
        L残時間.Text = 残秒
        ' Only reaching exactly zero clears キャンセルです; the cancel button or any other close leaves
        ' it True.
        If 残秒 = 0 Then
            キャンセルです = False
            Me.Close()
        End If
    End Sub
End Class
