Imports System.Runtime.InteropServices
Imports System.ComponentModel

Class HotKey
    Private hWnd As IntPtr
    Dim id As Integer
    ReadOnly _lParam As IntPtr
    ''ウィンドウメッセージを処理するためのウィンドウハンドル
    Public Sub New(ByVal hWnd As IntPtr, ByVal id As Integer, ByVal key As Keys)
        Me.hWnd = hWnd
        Me.id = id
        ' Keys holds the key code in the low 16 bits and modifier flags in the high 16 bits; for
        ' example, Keys.Control Or Keys.P (&H20050) gives keyValue &H50 and modifiers 2. Shift and
        ' Alt trade places: the hotkey flags are Alt 1, Control 2, Shift 4.
        Dim keyValue As Integer = key And Keys.KeyCode
        Dim modifiers As Integer = ((key And Keys.Shift) >> 14) Or ((key And Keys.Control) >> 16) Or ((key And Keys.Alt) >> 18)
        ' Packs modifiers in the low word and the key in the high word, the same layout WM_HOTKEY
        ' delivers in its lParam.
        _lParam = New IntPtr(modifiers Or keyValue << 16)
        Try
            If RegisterHotKey(hWnd, id, modifiers, keyValue) = 0 Then
                Throw New Win32Exception(Marshal.GetLastWin32Error())
            End If
        Catch ex As Exception

            ' Failure is reported only through this flag; the constructor still returns, so
            ' callers must check it.
            MsgBox("ショートカットキー（ホットキー）の設定に失敗しました。" & vbCrLf &
                  "他のソフトと競合しているかもしれません" & vbCrLf &
                  "ショートカットキーの設定をオフにしてソフトを一旦終了します。" & vbCrLf & vbCrLf &
                  "再起動してショートカットのキー設定を変更してください")
            モジュ強制終了します = True
        End Try
    End Sub

    Public Sub Unregister()
        ' Zero marks an already released key, so repeated calls do nothing.
        If hWnd = IntPtr.Zero Then Return
        Try
            If UnregisterHotKey(hWnd, id) = 0 Then
                Throw New Win32Exception(Marshal.GetLastWin32Error())
            End If
        Catch ex As Exception
        End Try
        hWnd = IntPtr.Zero
    End Sub

    Public ReadOnly Property LParam() As IntPtr
        Get
            Return _lParam
        End Get
    End Property
    <DllImport("user32", SetLastError:=True)> _
    Private Shared Function RegisterHotKey(ByVal hWnd As IntPtr, ByVal id As Integer, ByVal fsModifier As Integer, ByVal vk As Integer) As Integer
    End Function

    <DllImport("user32", SetLastError:=True)> _
    Private Shared Function UnregisterHotKey(ByVal hWnd As IntPtr, ByVal id As Integer) As Integer
    End Function
End Class
