''' <summary>
''' Shows a message for a fixed time, then closes itself from its Shown handler.
''' </summary>
Public Class タスクトレイに入りますフォーム

    Dim プラ表示時間 As Integer
    Public Sub New(ByVal 文字列 As String, ByVal 表示時間 As Integer)
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        Lコメント.Text = 文字列
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        プラ表示時間 = 表示時間
    End Sub

    Private Sub タスクトレイに入りますフォーム_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Switching TopMost on and off brings the form to the front without keeping it above other
        ' windows.
        Me.TopMost = True
        Me.TopMost = False
        Me.Refresh()
        ' Refresh and DoEvents paint the text before Sleep blocks the UI thread for プラ表示時間
        ' milliseconds.
        Application.DoEvents()
        System.Threading.Thread.Sleep(プラ表示時間)
        Me.Close()
    End Sub

    Private Sub Lコメント_Click(sender As Object, e As EventArgs) Handles Lコメント.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
    End Sub
End Class
