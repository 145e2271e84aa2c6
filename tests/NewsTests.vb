''' <summary>
''' Tests that the news page shows the served text or the unavailable message, and that closing it
''' shows main.
''' </summary>
Public Class NewsTests
    Inherits FormTest

    <Fact>
    Public Sub NewsPageShowsTheServedNewsOrSaysItIsNotAvailable()
        My.Forms.News.Show()
        Assert.StartsWith("The silver market news is not available", My.Forms.News.rtbNews.Text)
        ' Dropping the default instance makes the next News a new form whose Load runs again.
        My.Forms.News = Nothing
        Using Serve("Silver climbs." & vbLf & "Miners expand.")
            My.Forms.News.Show()
        End Using
        Assert.Equal("Silver climbs." & vbLf & "Miners expand.", My.Forms.News.rtbNews.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheNewsPageShowsMain()
        My.Forms.News.Show()
        My.Forms.News.Close()
        Assert.True(My.Forms.main.Visible)
    End Sub
End Class
