Namespace My

    ''' <summary>アプリケーションの設定 (ユーザーごとに保存される)</summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>[kgf]⇒[kN] の単位切替の状態 (True: kN)</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property tsmTaniTrans() As Boolean
            Get
                Return CType(Me("tsmTaniTrans"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("tsmTaniTrans") = value
            End Set
        End Property

        ''' <summary>計算ファイル (.cal) を最後に選んだフォルダ</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property CalFolder() As String
            Get
                Return CType(Me("CalFolder"), String)
            End Get
            Set(ByVal value As String)
                Me("CalFolder") = value
            End Set
        End Property

        ''' <summary>ワイヤ及び離隔検討入力の「設定の自動保存」</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property tsmAutoSaveSetting() As Boolean
            Get
                Return CType(Me("tsmAutoSaveSetting"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("tsmAutoSaveSetting") = value
            End Set
        End Property

        ''' <summary>ワイヤ及び離隔検討入力の「設定の保存」で保存した設計条件と安全率 (タブ区切り)</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property WireSetting() As String
            Get
                Return CType(Me("WireSetting"), String)
            End Get
            Set(ByVal value As String)
                Me("WireSetting") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.DoubleEndlessMethodCarrierSakudou.My.MySettings
            Get
                Return Global.DoubleEndlessMethodCarrierSakudou.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
