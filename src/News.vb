Imports System.Configuration
Imports System.Net

Public Class News

    Private Sub News_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The news service's address is the NewsService setting in App.config.
        Try
            rtbNews.Text = New WebClient().DownloadString(ConfigurationManager.AppSettings("NewsService"))
        Catch ex As WebException
            rtbNews.Text = "The silver market news is not available: " & ex.Message
        End Try
    End Sub

    Private Sub News_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        main.Show() ' closing the news page goes on to the main window
    End Sub
End Class
