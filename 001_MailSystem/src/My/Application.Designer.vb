Namespace My

    ' The start of the program: FrmGirisKart is the main form. After login it hides itself and
    ' opens FrmAnaMenu, whose exit button closes it, so the program ends when it closes. Without a
    ' licence FrmGirisKart closes itself in its constructor; then the program ends at startup.
    Partial Friend Class MyApplication
        Inherits Global.Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Function OnStartup(ByVal eventArgs As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) As Boolean
            Return MyBase.OnStartup(eventArgs) AndAlso Not Global.MailSystem.FrmGirisKart.IsDisposed
        End Function

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MailSystem.FrmGirisKart
        End Sub
    End Class

End Namespace
