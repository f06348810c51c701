' My.Settings: the IP addresses of the remote I/O coupler and the motion controller, kept per user.

Namespace My
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean
        Private Shared ReadOnly addedHandlerLockObject As New Object

        Private Shared Sub AutoSaveSettings(sender As Object, e As EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If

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

        ' Mono saves a setting that still holds its DefaultSettingValue as an empty value, so that the
        ' next start would find no address; setting each value to itself makes it save the value.
        Protected Overrides Sub OnSettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs)
            For Each Value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                Value.PropertyValue = Value.PropertyValue
            Next
            MyBase.OnSettingsSaving(sender, e)
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.2")>
        Public Property VIPAIpAddress() As String
            Get
                Return CType(Me("VIPAIpAddress"), String)
            End Get
            Set(value As String)
                Me("VIPAIpAddress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>
        Public Property MP3300iecIpAddress() As String
            Get
                Return CType(Me("MP3300iecIpAddress"), String)
            End Get
            Set(value As String)
                Me("MP3300iecIpAddress") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.MfgControl.AdvancedHMI.My.MySettings
            Get
                Return Global.MfgControl.AdvancedHMI.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
