Public Class MenuTests
    Inherits MainFormTest

    <Fact>
    Public Sub StartTakesCaptionAndAboutMenuFromTitle()
        Assert.Equal("QTP Show", Main.Text)
        Assert.Equal("About QTP Show ...", Main.mnuAbout.Text)
        Assert.False(Main.GroupBoxShow.Enabled)
    End Sub

    <Fact>
    Public Sub InfoNextShowsHowToStartAndCloseClosesIt()
        Dim Info As QTPShowInfo = Nothing
        Dim Before, After As Boolean
        WhenShown(Of QTPShowInfo)(Sub(D)
                                      Info = D
                                      Before = D.GrpBox2.Visible Or D.BtnClose.Visible
                                      D.BtnNext.PerformClick()
                                      After = D.GrpBox2.Visible And D.GrpBox2.Text = "How to start" And D.BtnClose.Visible
                                      D.BtnClose.PerformClick()
                                  End Sub)
        Main.MnuInfo.PerformClick()
        Assert.False(Before)
        Assert.True(After)
        Assert.True(Info.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersionAndOKCloses()
        Dim About As frmAbout = Nothing
        Dim Title As String = Nothing, Version As String = Nothing
        WhenShown(Of frmAbout)(Sub(D)
                                   About = D
                                   Title = D.LblTitle.Text
                                   Version = D.LblVersion.Text
                                   D.BtnOK.PerformClick()
                               End Sub)
        Main.mnuAbout.PerformClick()
        Assert.Equal("QTP Show", Title)
        Assert.Equal("Version 1.0.0.0", Version)
        Assert.True(About.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitClosesTheLineStopsTheShowAndTheWindow()
        NewSetting(0, 4, 0)
        Dim Panel As QTPPanel = CommQTP.Panel
        Main.BtnStart.PerformClick()
        Main.MnuExit.PerformClick()
        Assert.True(Panel.IsDisposed)
        Assert.False(Main.TmrExecShow.Enabled)
        Assert.True(Main.IsDisposed)
    End Sub

End Class
