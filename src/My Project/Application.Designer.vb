Namespace My

    ''' <summary>
    ''' The application framework's settings: the main form is the default instance FormMain, and the
    ''' welcome dialog picks the compiler and the language once, before it opens.
    ''' </summary>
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
            Global.Pic24Calc.WelcomeForm.ShowDialog()
            Me.MainForm = Global.Pic24Calc.FormMain
        End Sub
    End Class

End Namespace
