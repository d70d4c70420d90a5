''' <summary>
''' Asks before closing the scan screen; Ch今後 offers to stop asking.
''' </summary>
Friend Class 確認フォーム

End Class
