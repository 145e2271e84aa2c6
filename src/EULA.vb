Imports System.IO

Public Class EULA

    Private Sub EULA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Both files are looked up in the current working directory. Only the marker's existence
        ' counts; its text is never read. A missing EULA_Shareware.txt makes the FileStream open
        ' below throw.
        If File.Exists("EULAdone.txt") Then 'Then EULA has been accepted and takes us to the news page

            Me.Visible = False
            News.Show()
            ' Closing here does not end the program, because the application's main form is First,
            ' not this form.
            Me.Close()

        Else

            'You will need to create a text file (named EULA_Shareware.txt) that contains an End User License Agreement
            'for your program with pertinent legal and other information and place it in the debug/  ... /bin folder.
            'Then this code will create a textbox within the opening EULA form that contains your EULA based on that file

            Dim fsEULA As New FileStream("EULA_Shareware.txt", FileMode.Open, _
                                                     FileAccess.Read)
            Dim srEULA As New StreamReader(fsEULA)
            rtbEULA.Text = srEULA.ReadToEnd
            srEULA.Close()

        End If

    End Sub

    Private Sub rbAccept_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAccept.CheckedChanged ' opening radio button selection activates the NEXT button
        btnNext.Enabled = True
    End Sub

    Private Sub rbDecline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDecline.CheckedChanged ' declining disables the NEXT button
        btnNext.Enabled = False
    End Sub
    ''' <summary>
    ''' End stops the process at once, so form closing events do not run.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click ' closes the program

        End

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        'We will create a new text file that designates that EULA has been accepted by the user.
        'In the future when user opens program, he won't have to accept EULA again.

        ' open or create a file for Output 

        main.Show() 'bring up the main form

        ' FileMode.Create replaces any earlier marker. Main is already shown, so a failed write
        ' leaves it open with no marker.
        Dim fsEULAdone As New FileStream("EULAdone.txt", FileMode.Create, _
                                         FileAccess.Write)
        Dim swEULAdone As New StreamWriter(fsEULAdone)

        ' write successful opening with date

        swEULAdone.Write("Accepted EULA on " & Today())
        swEULAdone.Close()

        ' The form is hidden rather than closed, so it stays alive behind main and News.
        Me.Visible = False

        Me.Hide()
        Opacity = 0

        News.Show()
        News.Focus()

    End Sub
End Class
