Option Strict On
Option Explicit On


Namespace My

    ' The program starts on Login2's default instance, the same instance Conexion reports back
    ' to (Login2.LOADC, Login2.PictureBox6). After a login Login2 only hides behind Principal2, so
    ' the program ends when Login2 itself is closed.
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
            Me.MainForm = Global.CAPA_PRESENTACION.Login2
        End Sub
    End Class
End Namespace
