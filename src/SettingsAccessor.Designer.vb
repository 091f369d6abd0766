<Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Module SettingsAccessor

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
    Friend ReadOnly Property AppSettings() As Global.SettingsStore
        Get
            Return Global.SettingsStore.ft
        End Get
    End Property
End Module

Namespace Global
    Friend NotInheritable Class SettingsStore
        Friend Shared ReadOnly Property ft As New SettingsStore
    End Class
End Namespace
