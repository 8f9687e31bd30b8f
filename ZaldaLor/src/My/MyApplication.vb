' Sets up the Visual Basic application framework with Windows authentication, visual styles,
' settings saved on exit and multiple instances allowed, then makes frmMain the main form.
Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            ' Closing frmMain ends the application even while other forms stay open.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            ' My.Forms supplies frmMain's default instance.
            Me.MainForm = My.Forms.frmMain
        End Sub
    End Class
End Namespace
