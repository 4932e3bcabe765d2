''' <summary>
''' User-scoped settings of the listener's window: each user keeps their own values, and the
''' defaults apply until Save stores a change.
''' </summary>
Friend NotInheritable Class FormSettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Public Sub New()
    End Sub

    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("576, 190")>  _
    Public Property FormSize() As Global.System.Drawing.Size
        Get
            Return CType(Me("FormSize"),Global.System.Drawing.Size)
        End Get
        Set
            Me("FormSize") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0, -2000")>  _
    Public Property FormPosition() As Global.System.Drawing.Point
        Get
            Return CType(Me("FormPosition"),Global.System.Drawing.Point)
        End Get
        Set
            Me("FormPosition") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("")>  _
    Public Property txtConfig() As String
        Get
            Return CType(Me("txtConfig"),String)
        End Get
        Set
            Me("txtConfig") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
    Public Property PortSpinner() As Decimal
        Get
            Return CType(Me("PortSpinner"),Decimal)
        End Get
        Set
            Me("PortSpinner") = value
        End Set
    End Property
End Class
