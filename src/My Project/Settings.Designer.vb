Namespace My

    ''' <summary>
    ''' The user settings of Settings.settings: the message chosen per numpad key (num4-num9) and the
    ''' key codes for announce, repeat and pre-announce (omr, her, aan).
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property num4() As Integer
            Get
                Return CType(Me("num4"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("num4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property num5() As Integer
            Get
                Return CType(Me("num5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("num5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("3")> _
        Public Property num6() As Integer
            Get
                Return CType(Me("num6"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("num6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("6")> _
        Public Property num7() As Integer
            Get
                Return CType(Me("num7"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("num7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property num8() As Integer
            Get
                Return CType(Me("num8"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("num8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("13")> _
        Public Property num9() As Integer
            Get
                Return CType(Me("num9"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("num9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("97")> _
        Public Property omr() As Integer
            Get
                Return CType(Me("omr"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("omr") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("98")> _
        Public Property her() As Integer
            Get
                Return CType(Me("her"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("her") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("99")> _
        Public Property aan() As Integer
            Get
                Return CType(Me("aan"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("aan") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.RIS.My.MySettings
            Get
                Return Global.RIS.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
