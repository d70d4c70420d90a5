<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0")>  _
Friend NotInheritable Class オリジナル
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As オリジナル = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New オリジナル()),オリジナル)

    Public Shared ReadOnly Property [Default]() As オリジナル
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute(Nothing)>  _
    Public Property モニタリスト() As Global.System.Collections.Generic.List(Of モニタクラス)
        Get
            Return CType(Me("モニタリスト"),Global.System.Collections.Generic.List(Of モニタクラス))
        End Get
        Set
            Me("モニタリスト") = value
        End Set
    End Property
End Class
