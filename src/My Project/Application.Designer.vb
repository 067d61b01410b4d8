Option Strict On
Option Explicit On

Namespace My

    'Anwendungsstart: Form1 ist das Hauptformular; das Programm endet erst, wenn alle Formulare
    'geschlossen sind, weil com.app.new.ui das Hauptformular schließt und New_UI offen bleibt.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BiosView.Form1
        End Sub
    End Class
End Namespace
