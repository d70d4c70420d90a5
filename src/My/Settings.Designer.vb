Namespace My

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 初期画面表示しない() As Boolean
            Get
                Return CType(Me("初期画面表示しない"),Boolean)
            End Get
            Set
                Me("初期画面表示しない") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property 保存先() As Integer
            Get
                Return CType(Me("保存先"),Integer)
            End Get
            Set
                Me("保存先") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property タイマー時間() As Integer
            Get
                Return CType(Me("タイマー時間"),Integer)
            End Get
            Set
                Me("タイマー時間") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定タスクトレイ説明した() As Boolean
            Get
                Return CType(Me("判定タスクトレイ説明した"),Boolean)
            End Get
            Set
                Me("判定タスクトレイ説明した") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定モノクロです() As Boolean
            Get
                Return CType(Me("判定モノクロです"),Boolean)
            End Get
            Set
                Me("判定モノクロです") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定アクティブ画面です() As Boolean
            Get
                Return CType(Me("判定アクティブ画面です"),Boolean)
            End Get
            Set
                Me("判定アクティブ画面です") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定最大化されました() As Boolean
            Get
                Return CType(Me("判定最大化されました"),Boolean)
            End Get
            Set
                Me("判定最大化されました") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property 印刷用紙番号() As Integer
            Get
                Return CType(Me("印刷用紙番号"),Integer)
            End Get
            Set
                Me("印刷用紙番号") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定明るめ印刷する() As Boolean
            Get
                Return CType(Me("判定明るめ印刷する"),Boolean)
            End Get
            Set
                Me("判定明るめ印刷する") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property 余白上() As Integer
            Get
                Return CType(Me("余白上"),Integer)
            End Get
            Set
                Me("余白上") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property 余白下() As Integer
            Get
                Return CType(Me("余白下"),Integer)
            End Get
            Set
                Me("余白下") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property 余白左() As Integer
            Get
                Return CType(Me("余白左"),Integer)
            End Get
            Set
                Me("余白左") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property 余白右() As Integer
            Get
                Return CType(Me("余白右"),Integer)
            End Get
            Set
                Me("余白右") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property 出力通し番号() As Integer
            Get
                Return CType(Me("出力通し番号"),Integer)
            End Get
            Set
                Me("出力通し番号") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property 閉じる確認をする() As Boolean
            Get
                Return CType(Me("閉じる確認をする"),Boolean)
            End Get
            Set
                Me("閉じる確認をする") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property PDFイチが良し() As Integer
            Get
                Return CType(Me("PDFイチが良し"),Integer)
            End Get
            Set
                Me("PDFイチが良し") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property 前回切抜高() As Integer
            Get
                Return CType(Me("前回切抜高"),Integer)
            End Get
            Set
                Me("前回切抜高") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property 前回切抜幅() As Integer
            Get
                Return CType(Me("前回切抜幅"),Integer)
            End Get
            Set
                Me("前回切抜幅") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property 判定ショートカット使う() As Boolean
            Get
                Return CType(Me("判定ショートカット使う"),Boolean)
            End Get
            Set
                Me("判定ショートカット使う") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ホットキー番号() As Integer
            Get
                Return CType(Me("ホットキー番号"),Integer)
            End Get
            Set
                Me("ホットキー番号") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property 種類番号() As Integer
            Get
                Return CType(Me("種類番号"),Integer)
            End Get
            Set
                Me("種類番号") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定起動直後トレイ() As Boolean
            Get
                Return CType(Me("判定起動直後トレイ"),Boolean)
            End Get
            Set
                Me("判定起動直後トレイ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property 処理後の動作() As Integer
            Get
                Return CType(Me("処理後の動作"),Integer)
            End Get
            Set
                Me("処理後の動作") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PXPのパス() As String
            Get
                Return CType(Me("PXPのパス"),String)
            End Get
            Set
                Me("PXPのパス") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定こまかい選択できないこと連絡した() As Boolean
            Get
                Return CType(Me("判定こまかい選択できないこと連絡した"),Boolean)
            End Get
            Set
                Me("判定こまかい選択できないこと連絡した") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property 判定直前確認しない() As Boolean
            Get
                Return CType(Me("判定直前確認しない"),Boolean)
            End Get
            Set
                Me("判定直前確認しない") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.GAMEPURI.My.MySettings
            Get
                Return Global.GAMEPURI.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
