''' <summary>
''' Dialog for choosing a height and width, starting from the passed values. OK stores both choices
''' and sets the flag. Cancel or closing leaves the flag False and both results at -1.
''' </summary>
Public Class 切抜サイズフォーム
    Public OKです As Boolean = False
    Sub New(ByVal 引幅 As Integer, ByVal 引高 As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Try
            ' If a value is outside a numeric control's allowed range, setting it throws, so the
            ' error message shows and the form closes.
            Me.N高.Value = 引高
            Me.N幅.Value = 引幅
        Catch ex As Exception
            MsgBox("初期値エラーです" & vbNewLine & "そのまま閉じます")
            Me.Close()
        End Try

    End Sub

    Public 決定高 As Integer = -1
    Public 決定幅 As Integer = -1


    Private Sub BOK_Click(sender As Object, e As EventArgs) Handles BOK.Click
        OKです = True
        決定高 = CInt(Me.N高.Value)
        決定幅 = CInt(Me.N幅.Value)

        Me.Close()
    End Sub

    Private Sub Bキャンセル_Click(sender As Object, e As EventArgs) Handles Bキャンセル.Click
        Me.Close()
    End Sub
End Class
