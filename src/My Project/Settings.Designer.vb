Namespace My

    ''' <summary>
    ''' The program's settings: the title, the saved registration, the first-run balloon and the two
    ''' Disable choices of the tray menu. User settings are saved on exit (SaveMySettingsOnExit).
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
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

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("WinKey Blocker")> _
        Public ReadOnly Property AppTitle() As String
            Get
                Return CType(Me("AppTitle"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property RegName() As String
            Get
                Return CType(Me("RegName"), String)
            End Get
            Set(ByVal value As String)
                Me("RegName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property RegCode() As String
            Get
                Return CType(Me("RegCode"), String)
            End Get
            Set(ByVal value As String)
                Me("RegCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property BalloonTipShown() As Boolean
            Get
                Return CType(Me("BalloonTipShown"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BalloonTipShown") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DisableLeftWindowsKey() As Boolean
            Get
                Return CType(Me("DisableLeftWindowsKey"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DisableLeftWindowsKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DisableRightWindowsKey() As Boolean
            Get
                Return CType(Me("DisableRightWindowsKey"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DisableRightWindowsKey") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WinKeyBlocker.My.MySettings
            Get
                Return Global.WinKeyBlocker.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
