Namespace My
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ' The launcher is never shown: SetTheme on its default instance (InitializeComponent has
        ' run) hands the theme to FrmSplash, which is the main form.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Global.BotMaster.FrmLauncher.SetTheme()
            Me.MainForm = Global.BotMaster.FrmSplash
        End Sub
    End Class
End Namespace
