Namespace My

    'The user settings that the windows bind: the three theme colours and the tabs that Edit_Tabs
    'shows or hides.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        'Saves the settings when the application shuts down, if SaveMySettingsOnExit is set.
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        'Mono saves an empty value for a setting still at its default, which reads back as an empty
        'colour; setting each value to itself first has it save the real one.
        Protected Overrides Sub OnSettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs)
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.OnSettingsSaving(sender, e)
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

        'Each colour also raises its own Changed event, which is what Mono's bindings listen for, so
        'a colour set through one window's binding reaches every window bound to it.
        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("28, 28, 32")>
        Public Property primarybackcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("primarybackcolor"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("primarybackcolor") = value
                RaiseEvent primarybackcolorChanged(Me, Global.System.EventArgs.Empty)
            End Set
        End Property

        Public Event primarybackcolorChanged As Global.System.EventHandler

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("45, 45, 52")>
        Public Property secondarybackcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("secondarybackcolor"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("secondarybackcolor") = value
                RaiseEvent secondarybackcolorChanged(Me, Global.System.EventArgs.Empty)
            End Set
        End Property

        Public Event secondarybackcolorChanged As Global.System.EventHandler

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("230, 230, 230")>
        Public Property textforcolor() As Global.System.Drawing.Color
            Get
                Return CType(Me("textforcolor"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("textforcolor") = value
                RaiseEvent textforcolorChanged(Me, Global.System.EventArgs.Empty)
            End Set
        End Property

        Public Event textforcolorChanged As Global.System.EventHandler

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property showwelcome() As Boolean
            Get
                Return CType(Me("showwelcome"), Boolean)
            End Get
            Set(value As Boolean)
                Me("showwelcome") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property showconsole() As Boolean
            Get
                Return CType(Me("showconsole"), Boolean)
            End Get
            Set(value As Boolean)
                Me("showconsole") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property haloreachtab() As Boolean
            Get
                Return CType(Me("haloreachtab"), Boolean)
            End Get
            Set(value As Boolean)
                Me("haloreachtab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property halocetab() As Boolean
            Get
                Return CType(Me("halocetab"), Boolean)
            End Get
            Set(value As Boolean)
                Me("halocetab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property halo2tab() As Boolean
            Get
                Return CType(Me("halo2tab"), Boolean)
            End Get
            Set(value As Boolean)
                Me("halo2tab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property halo3tab() As Boolean
            Get
                Return CType(Me("halo3tab"), Boolean)
            End Get
            Set(value As Boolean)
                Me("halo3tab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property h3odsttab() As Boolean
            Get
                Return CType(Me("h3odsttab"), Boolean)
            End Get
            Set(value As Boolean)
                Me("h3odsttab") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property halo4tab() As Boolean
            Get
                Return CType(Me("halo4tab"), Boolean)
            End Get
            Set(value As Boolean)
                Me("halo4tab") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Halo_MCC_Toolbox.My.MySettings
            Get
                Return Global.Halo_MCC_Toolbox.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
