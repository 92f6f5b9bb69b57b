Namespace My

    'The user-scoped settings that SettingsForm saves and loads.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property Mode() As String
            Get
                Return CType(Me("Mode"), String)
            End Get
            Set(value As String)
                Me("Mode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property IntervalValue() As String
            Get
                Return CType(Me("IntervalValue"), String)
            End Get
            Set(value As String)
                Me("IntervalValue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property RestInterval() As String
            Get
                Return CType(Me("RestInterval"), String)
            End Get
            Set(value As String)
                Me("RestInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ShowCountDown() As Boolean
            Get
                Return CType(Me("ShowCountDown"), Boolean)
            End Get
            Set(value As Boolean)
                Me("ShowCountDown") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property QuoteCheck() As Boolean
            Get
                Return CType(Me("QuoteCheck"), Boolean)
            End Get
            Set(value As Boolean)
                Me("QuoteCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Quote of the day")> _
        Public Property QuoteTheme() As String
            Get
                Return CType(Me("QuoteTheme"), String)
            End Get
            Set(value As String)
                Me("QuoteTheme") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.Have_A_Break.My.MySettings
            Get
                Return Global.Have_A_Break.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
