' The user-scoped settings that Form1 restores on Load and stores on FormClosing.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared ReadOnly defaultInstance As MySettings = CType(Synchronized(New MySettings()), MySettings)

        ' Saves the settings when the application shuts down, if MyApplication asks for it.
        Shared Sub New()
            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
        End Sub

        Private Shared Sub AutoSaveSettings(sender As Object, e As EventArgs)
            If My.Application.SaveMySettingsOnExit Then defaultInstance.Save()
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")>
        Public Property RadioGuruSpan() As Boolean
            Get
                Return CType(Me("RadioGuruSpan"), Boolean)
            End Get
            Set(value As Boolean)
                Me("RadioGuruSpan") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")>
        Public Property Check1Alpha() As Boolean
            Get
                Return CType(Me("Check1Alpha"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Check1Alpha") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")>
        Public Property Check1AlphaGru() As Boolean
            Get
                Return CType(Me("Check1AlphaGru"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Check1AlphaGru") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")>
        Public Property NumAlpha() As Short
            Get
                Return CType(Me("NumAlpha"), Short)
            End Get
            Set(value As Short)
                Me("NumAlpha") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")>
        Public Property Check1Num() As Boolean
            Get
                Return CType(Me("Check1Num"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Check1Num") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")>
        Public Property Check1NumGru() As Boolean
            Get
                Return CType(Me("Check1NumGru"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Check1NumGru") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")>
        Public Property NumKeta() As Short
            Get
                Return CType(Me("NumKeta"), Short)
            End Get
            Set(value As Short)
                Me("NumKeta") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")>
        Public Property CheckMoney() As Boolean
            Get
                Return CType(Me("CheckMoney"), Boolean)
            End Get
            Set(value As Boolean)
                Me("CheckMoney") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")>
        Public Property CheckSage() As Boolean
            Get
                Return CType(Me("CheckSage"), Boolean)
            End Get
            Set(value As Boolean)
                Me("CheckSage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("「【『＜－※")>
        Public Property SP_Word() As String
            Get
                Return CType(Me("SP_Word"), String)
            End Get
            Set(value As String)
                Me("SP_Word") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")>
        Public Property CheckMarunuki() As Boolean
            Get
                Return CType(Me("CheckMarunuki"), Boolean)
            End Get
            Set(value As Boolean)
                Me("CheckMarunuki") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")>
        Public Property NumExGuru() As Short
            Get
                Return CType(Me("NumExGuru"), Short)
            End Get
            Set(value As Short)
                Me("NumExGuru") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")>
        Public Property Check1Exp() As Boolean
            Get
                Return CType(Me("Check1Exp"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Check1Exp") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module

End Namespace
