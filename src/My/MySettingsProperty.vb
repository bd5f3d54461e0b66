Namespace My

    ''' <summary>
    ''' Gives My.Settings, which returns the shared instance of the project's settings class.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.Sudoku.My.MySettings
            Get
                Return Global.Sudoku.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
