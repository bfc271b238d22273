Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        'The first command-line argument, guestInfoForm or garbageForm, starts that screen instead of guestsForm.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Select Case If(Me.CommandLineArgs.Count > 0, Me.CommandLineArgs(0), "")
                Case "guestInfoForm"
                    Me.MainForm = Global.Ch3_Cottages_MultiTier.guestInfoForm
                Case "garbageForm"
                    Me.MainForm = Global.Ch3_Cottages_MultiTier.garbageForm
                Case Else
                    Me.MainForm = Global.Ch3_Cottages_MultiTier.guestsForm
            End Select
        End Sub
    End Class
End Namespace
