Option Strict On
Option Explicit On

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.DorroTro.My.MySettings
            Get
                ' Every My.Settings access returns the same shared Default instance, so values
                ' read and saved go through one object.
                Return Global.DorroTro.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono guarda vacío el valor de un ajuste que no se ha asignado; se asignan todos antes de guardar.
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            ' Each setting is assigned its own current value before every save, such as the one
            ' Actualizar3 makes. This marks the setting as set, so it is written with its value.
            For Each Ajuste As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(Ajuste.Name) = Me(Ajuste.Name)
            Next
        End Sub
    End Class
End Namespace
