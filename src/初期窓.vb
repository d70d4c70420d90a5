''' <summary>
''' Saves a setting so this start window is not shown again, then closes it.
''' </summary>
Public Class 初期窓
    Private Sub Bはじめる_Click(sender As Object, e As EventArgs) Handles Bはじめる.Click
        My.Settings.初期画面表示しない = True
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
