Option Strict On
Option Explicit On

Namespace My

    'NOTA: este archivo se genera desde la configuración de la aplicación del proyecto.
    'Inicia la aplicación con MainMenu y sigue abierta mientras quede algún formulario.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.OrganizadorDeFotos.MainMenu
        End Sub
    End Class
End Namespace
