Option Strict On
Option Explicit On


Public Class UserSettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property [CustomerColumns]() As Global.System.Collections.Generic.List(Of LorriLix.ColumnSetting)
        Get
            Return CType(Me("CustomerColumns"), Global.System.Collections.Generic.List(Of LorriLix.ColumnSetting))
        End Get
        Set(ByVal value As Global.System.Collections.Generic.List(Of LorriLix.ColumnSetting))
            Me("CustomerColumns") = value
        End Set
    End Property
End Class
