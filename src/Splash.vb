Public Class Splash
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rtbCopy.Text = vbCrLf & "   " & Chr(149) & "     Top Ten Stock Listing" & vbCrLf & "   " & Chr(149) & "     Alert High Tracking" & vbCrLf & "   " & Chr(149) & "     Alert Low Tracking"
    End Sub
    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick
        ' Stopping first keeps the 3500 ms tick from firing again, so moveon runs once.
        tmrSplash.Stop()
        tmrSplash.Dispose()
        moveon()
    End Sub
    Private Sub moveon()
        ' this will be the file that is located within the applications 
        ' directory.  If the file does not exist create this file and 
        ' enter the value of "moveon" in the file.
        If System.IO.File.Exists("moveon.txt") Then
            Me.Visible = False
            EULA.Show()
        Else
            ' The relative path resolves against the current working directory.
            Dim fs As New System.IO.FileStream("moveon.txt", System.IO.FileMode.Create, System.IO.FileAccess.Write)
            Dim ws As New System.IO.StreamWriter(fs)
            ws.Write("moveon")
            ' Closing the writer flushes the text and also closes fs.
            ws.Close()
            EULA.Show() ' display the EULA
            Me.Visible = False
            Me.Opacity = 0
            EULA.Focus()
        End If
    End Sub
End Class
