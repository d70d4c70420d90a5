''' <summary>
''' Confirmation dialog that answers Yes or No through DialogResult, which also closes it when shown
''' modally.
''' </summary>
Friend Class 確認フォーム
    Private Sub Bはい_Click(sender As Object, e As EventArgs) Handles Bはい.Click
        If Ch今後.Checked Then
            ' Only a Yes answer with the box ticked turns this setting off; Save keeps it across
            ' runs.
            My.Settings.閉じる確認をする = False
            My.Settings.Save()
        End If
        Me.DialogResult = DialogResult.Yes
    End Sub

    Private Sub Bいいえ_Click(sender As Object, e As EventArgs) Handles Bいいえ.Click
        Me.DialogResult = DialogResult.No
    End Sub
End Class
