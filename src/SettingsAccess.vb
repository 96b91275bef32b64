<Global.Microsoft.VisualBasic.HideModuleName(), _
 Global.System.Diagnostics.DebuggerNonUserCode()> _
Friend Module SettingsAccess

    ''' <summary>
    ''' Returns the shared default instance. Changes persist because SaveMySettingsOnExit is
    ''' enabled.
    ''' </summary>
    Friend Function GetSettings() As My.MySettings
        Return My.MySettings.Default
    End Function

End Module
