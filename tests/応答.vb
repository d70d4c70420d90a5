''' <summary>
''' Test helpers: settings set before a job, and the test's own answers to the modal windows that
''' the job opens.
''' </summary>
Friend Module 応答
    Private ReadOnly 待つ答え As New List(Of Timer)

    ''' <summary>Every setting back to its default; the scan screen closes without asking.</summary>
    Sub 設定初期化()
        ' An answer that an earlier test left waiting is dropped.
        待つ答え.ForEach(Sub(t) t.Dispose())
        待つ答え.Clear()
        My.Settings.Reset()
        My.Settings.閉じる確認をする = False
        My.Settings.判定直前確認しない = True
        オリジナル.Default.Reset()
        共通コマンドモニタリスト更新()
    End Sub

    ''' <summary>Runs 手順 on the first shown form that 条件 picks, from the message loop of its
    ''' modal window.</summary>
    Sub 答える(条件 As Func(Of Form, Boolean), 手順 As Action(Of Form))
        Dim 時計 As New Timer With {.Interval = 50}
        待つ答え.Add(時計)
        AddHandler 時計.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    If f.Visible AndAlso 条件(f) Then
                                        時計.Dispose()
                                        手順(f)
                                        Return
                                    End If
                                Next
                            End Sub
        時計.Start()
    End Sub

    Sub 答える(Of T As Form)(手順 As Action(Of T))
        答える(Function(f) TypeOf f Is T, Sub(f) 手順(CType(f, T)))
    End Sub

    ''' <summary>Presses the button of a message box that reads 答え.</summary>
    Sub メッセージに答える(Optional 答え As String = "OK")
        答える(Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(f) ボタン(f, 答え).PerformClick())
    End Sub

    Function ボタン(f As Control, 文字 As String) As Button
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text = 文字 Then Return c
            Dim 中 = ボタン(c, 文字)
            If 中 IsNot Nothing Then Return 中
        Next
        Return Nothing
    End Function

    Private ReadOnly 残る箱 As New List(Of ToolStripTextBox)

    Sub New()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() 残る箱.ForEach(Sub(b) b.Dispose())
    End Sub

    ''' <summary>Mono leaves a context menu's text box to the finalizer, which fails once the display
    ''' is gone: the window's text boxes are disposed before the test run ends.</summary>
    Function 片付け付き(Of T As Form)(窓 As T) As T
        Const 全部 = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        残る箱.AddRange(窓.GetType().GetFields(全部).Select(Function(f) f.GetValue(窓)).OfType(Of ToolStripTextBox)())
        Return 窓
    End Function

    ''' <summary>A private member of the program's object, read or called as its own code does.</summary>
    Function 内部(対象 As Object, 名前 As String, ParamArray 引数 As Object()) As Object
        Dim 型 As Type = 対象.GetType()
        Const 全部 = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        Dim f = 型.GetField(名前, 全部)
        If f IsNot Nothing Then Return f.GetValue(対象)
        Dim p = 型.GetProperty(名前, 全部)
        If p IsNot Nothing Then Return p.GetValue(対象)
        Return 型.GetMethod(名前, 全部).Invoke(対象, 引数)
    End Function
End Module
