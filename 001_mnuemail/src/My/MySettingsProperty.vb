Namespace My
    ''' <summary>
    ''' My.Settings of the part: the MySettings class is 005's, linked by the project file.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.mnu_email.My.MySettings
            Get
                Return Global.mnu_email.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
