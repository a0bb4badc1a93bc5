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
            ' from inside a dialog, so the end comes once the loop is idle again. Ended while
            ' Application.Exit still held its list of forms, the runtime waited for ever on a
            ' finalizer that needs that list.
            AddHandler Me.MainForm.Disposed, Sub() AddHandler Global.System.Windows.Forms.Application.Idle, Sub() End
        End Sub
    End Class
End Namespace
