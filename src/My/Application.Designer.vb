Option Strict On
Option Explicit On


Namespace My

    'Starts the program: the application framework shows the Main form and saves My.Settings on exit.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
        End Sub

        'Reset.vb's helpers act on the default instance of Main, so that instance is the form shown.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Cylinder_Buoyancy_Calculator.My.Forms.Main
        End Sub
    End Class
End Namespace
