''' <summary>
''' Tests the start path through First, Splash, EULA and the marker files in the temporary
''' directory. A first start reaches EULA, and a later one, with EULAdone.txt present, reaches the
''' news page alone. EULA shows the licence text and enables Next only while Accept is checked.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub FirstHidesItselfAndShowsTheSplash()
        My.Forms.First.Show()
        ' WaitFor pumps the message loop, which First's Shown handler needs before Splash appears.
        Assert.True(WaitFor(Function() My.Forms.Splash.Visible))
        Assert.False(My.Forms.First.Visible)
    End Sub

    <Fact>
    Public Sub SplashMovesOnAndHides()
        Dim splash = My.Forms.Splash
        splash.Show()
        Assert.True(WaitFor(Function() My.Forms.EULA.Visible))
        Assert.False(splash.Visible)
        Assert.Equal("moveon", File.ReadAllText("moveon.txt"))
        ' A later start finds moveon.txt, and EULA goes on to the news page.
        File.WriteAllText("EULAdone.txt", "Accepted EULA on 12/1/2026")
        ' Dropping both default instances makes the second start use new forms rather than the
        ' hidden ones.
        My.Forms.Splash = Nothing
        My.Forms.EULA = Nothing
        splash = My.Forms.Splash
        splash.Show()
        Assert.True(WaitFor(Function() My.Forms.News.Visible))
        Assert.False(splash.Visible)
    End Sub

    <Fact>
    Public Sub LicenceAgreementShowsTheTextAndAcceptEnablesNext()
        Dim eula = My.Forms.EULA
        eula.Show()
        Assert.Equal(File.ReadAllText("EULA_Shareware.txt"), eula.rtbEULA.Text)
        eula.rbAccept.Checked = True
        Assert.True(eula.btnNext.Enabled)
        eula.rbDecline.Checked = True
        Assert.False(eula.btnNext.Enabled)
    End Sub

    <Fact>
    Public Sub NextWritesTheMarkerAndShowsMainAndNews()
        Dim eula = My.Forms.EULA
        eula.Show()
        eula.rbAccept.Checked = True
        eula.btnNext.PerformClick()
        ' The marker holds today's date as Today formats it.
        Assert.Equal("Accepted EULA on " & Today(), File.ReadAllText("EULAdone.txt"))
        Assert.False(eula.Visible)
        Assert.True(My.Forms.main.Visible)
        Assert.True(My.Forms.News.Visible)
    End Sub

    <Fact>
    Public Sub LaterStartShowsTheNewsPageAlone()
        File.WriteAllText("EULAdone.txt", "Accepted EULA on 12/1/2026")
        Dim eula = My.Forms.EULA
        eula.Show()
        Assert.True(My.Forms.News.Visible)
        Assert.False(eula.Visible)
        ' With the marker present, main is not shown.
        Assert.False(My.Forms.main.Visible)
    End Sub
End Class
