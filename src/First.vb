' The application's main form: it stays hidden for the whole run and starts the splash screen.
Public Class First
    Inherits System.Windows.Forms.Form

    Private Sub First_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Under Mono, hiding in Load does not hide the form; hiding it once shown does.
        Me.Hide()
        Splash.Show()
    End Sub
End Class
