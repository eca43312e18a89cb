Option Strict On
Option Explicit On


Namespace My
    
    'Starts Form_Pelg, or the form that the first command-line argument names
    '(Form_Browse_Pelg or Form_Brg); the program ends when that form closes.
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        Protected Overrides Sub OnCreateMainForm()
            Dim name As String = ""
            If (Me.CommandLineArgs.Count > 0) Then
                name = Me.CommandLineArgs(0)
            End If
            Select Case name
                Case "Form_Browse_Pelg"
                    Me.MainForm = Global.contoh4.Form_Browse_Pelg
                Case "Form_Brg"
                    Me.MainForm = Global.contoh4.Form_Brg
                Case Else
                    Me.MainForm = Global.contoh4.Form_Pelg
            End Select
        End Sub
    End Class
End Namespace
