'------------------------------------------------------------------------------
' The application framework: MyType WindowsForms starts the program here and opens the main form.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            ' "Pruefung" on the command line starts the test station; without it, the service program.
            If Me.CommandLineArgs.Contains("Pruefung") Then
                Me.MainForm = Global.LANVOBEX.MELRETIX.MELRETIX_Pruefung
            Else
                Me.MainForm = Global.LANVOBEX.MELRETIX.MELRETIX
            End If
        End Sub
    End Class
End Namespace
