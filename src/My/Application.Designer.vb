Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.VelveZa.Inicio
            ' The program ends with its main form. Mono's loop outlives it when salir closes it
            ' from inside a dialog, so the end comes from another thread, once the windows are free.
            AddHandler Me.MainForm.Disposed, Sub() System.Threading.ThreadPool.QueueUserWorkItem(Sub(estado) End)
        End Sub
    End Class
End Namespace
