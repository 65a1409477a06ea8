Namespace My

    ' Avvio dell'applicazione: la finestra principale e' la procedura guidata, che legge subito
    ' il file di impostazioni EasyS203TTA.ini posto accanto all'eseguibile.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Dim f As New Global.EasyS203TTA.Procedura_guidata()
            f.inifile = IO.Path.Combine(IO.Path.GetDirectoryName(Global.System.Windows.Forms.Application.ExecutablePath), "EasyS203TTA.ini")
            Me.MainForm = f
        End Sub
    End Class
End Namespace
