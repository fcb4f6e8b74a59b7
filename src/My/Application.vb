Namespace My
    ' The program's start: Principal is the main window and FrmSplash the splash screen.
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThrough()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            ' False lets each launch start its own instance; a second launch is not redirected to
            ' a running one.
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            ' User-scoped My.Settings values are written back when the application shuts down.
            Me.SaveMySettingsOnExit = True
            ' The application ends when Principal closes, even if other forms are still open.
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThrough()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EventosNet.Principal
        End Sub

        <Global.System.Diagnostics.DebuggerStepThrough()>
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.EventosNet.FrmSplash
        End Sub
    End Class
End Namespace
