Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            ' Under Mono the single-instance pipe makes starts under X fail at random, so a second
            ' start is refused only on .NET Framework.
            Me.IsSingleInstance = Global.System.Type.GetType("Mono.Runtime") Is Nothing
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            ' The program ends with its main window, whose closing closes the windows opened from it;
            ' a window that is only hidden (a calculation window after OK, Mono's printing status
            ' window after a print or preview) does not keep it running.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.podaciDizalo_Form
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = My.Forms.splashForm
        End Sub
    End Class
End Namespace
