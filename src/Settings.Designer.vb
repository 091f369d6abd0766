Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.App.Licensing.My.MySettings
            Get
                Return Global.App.Licensing.My.MySettings.Default
            End Get
        End Property
    End Module

    Friend NotInheritable Class MySettings
        Friend Shared ReadOnly Property [Default] As New MySettings
    End Class
End Namespace
