Namespace My

    ' Hands out the project's one MySettings instance as My.Settings.
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Project_8.My.MySettings
            Get
                Return Global.Project_8.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
