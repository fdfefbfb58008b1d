Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication

        Public Sub New()
            ' Windows authentication makes My.User report the current Windows account.
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            ' False lets several copies of the program run at the same time.
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            ' The application exits when the main form closes, even if other forms are still open.
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            ' Bild and Figur read this default Form1 instance through Form1.Width and Form1.Text.
            Me.MainForm = Global.Movie6.Form1
        End Sub
        
    End Class
End Namespace
