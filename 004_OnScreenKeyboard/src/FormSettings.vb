' Holds user-scoped settings for a form (screen location, a decimal factor and a layout number),
' each read and written through the ApplicationSettingsBase indexer keyed by property name, with
' the attribute default used until a value is saved.
Option Strict On
Option Explicit On

Friend NotInheritable Class FormSettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Public Sub New()
    End Sub

    <Global.System.Configuration.DefaultSettingValueAttribute("0, 1"),  _
     Global.System.Configuration.UserScopedSettingAttribute()>  _
    Public Property FormLocation() As Global.System.Drawing.Point
        Get
            ' The key must match the property name; the default "0, 1" becomes X 0, Y 1.
            Return CType(Me("FormLocation"),Global.System.Drawing.Point)
        End Get
        Set
            Me("FormLocation") = value
        End Set
    End Property

    <Global.System.Configuration.DefaultSettingValueAttribute("3.0"),  _
     Global.System.Configuration.UserScopedSettingAttribute()>  _
    Public Property CtrlFactor() As Decimal
        Get
            Return CType(Me("CtrlFactor"),Decimal)
        End Get
        Set
            Me("CtrlFactor") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),  _
     Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
    Public Property LayoutNumber() As Integer
        Get
            ' The value goes through Decimal first, so any boxed numeric type becomes an Integer;
            ' CInt rounds, so 2.5 gives 2.
            Return CInt(CDec(Me("LayoutNumber")))
        End Get
        Set
            Me("LayoutNumber") = value
        End Set
    End Property
End Class
