Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits ApplicationSettingsBase

        Private Shared defaultInstance As New MySettings()

        Private Shared addedHandler As Boolean

        Private Shared Sub AutoSaveSettings(ByVal sender As Object, ByVal e As EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                    addedHandler = True
                End If
                Return defaultInstance
            End Get
        End Property

        <UserScopedSetting(), DefaultSettingValue("False")> _
        Public Property greek() As Boolean
            Get
                Return CType(Me("greek"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("greek") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property host() As String
            Get
                Return CType(Me("host"), String)
            End Get
            Set(ByVal value As String)
                Me("host") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property username() As String
            Get
                Return CType(Me("username"), String)
            End Get
            Set(ByVal value As String)
                Me("username") = value
            End Set
        End Property

        <UserScopedSetting(), DefaultSettingValue("")> _
        Public Property password() As String
            Get
                Return CType(Me("password"), String)
            End Get
            Set(ByVal value As String)
                Me("password") = value
            End Set
        End Property

        <ApplicationScopedSetting(), DefaultSettingValue("feedback@localhost")> _
        Public ReadOnly Property feedbackmail() As String
            Get
                Return CType(Me("feedbackmail"), String)
            End Get
        End Property

        <ApplicationScopedSetting(), DefaultSettingValue("127.0.0.1")> _
        Public ReadOnly Property smtphost() As String
            Get
                Return CType(Me("smtphost"), String)
            End Get
        End Property

        <ApplicationScopedSetting(), DefaultSettingValue("2525")> _
        Public ReadOnly Property smtpport() As Integer
            Get
                Return CType(Me("smtpport"), Integer)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
