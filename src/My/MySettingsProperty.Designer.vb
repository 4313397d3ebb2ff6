Namespace My
    <Global.Microsoft.VisualBasic.HideModuleName(),
     Global.System.Diagnostics.DebuggerNonUserCode()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeyword("My.Settings")>
        Friend ReadOnly Property Settings() As MySettings
            Get
                Return MySettings.Default
            End Get
        End Property
    End Module
End Namespace
