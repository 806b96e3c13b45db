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
    Public Sub InfoLinkHandsTheAddressToXdgOpenAndStaysOpen()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Dim Recorded As String = IO.Path.Combine(Folder, "args")
        Dim Opener As String = IO.Path.Combine(Folder, "xdg-open")
        IO.File.WriteAllText(Opener, "#!/bin/sh" & vbLf & "printf '%s' ""$*"" > """ & Recorded & ".part"" && mv """ & Recorded & ".part"" """ & Recorded & """" & vbLf)
        Process.Start("chmod", "+x " & Opener).WaitForExit()
        Dim OldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & OldPath)
        Dim StillOpen As Boolean, Failure As Exception = Nothing
        Try
            WhenShown(Of QTPShowInfo)(Sub(D)
                                          Try
                                              Raise(D.LinkMelvevex, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(D.LinkMelvevex.Links(0)))
                                              StillOpen = D.Visible And Not D.IsDisposed
                                          Catch Ex As Exception
                                              Failure = Ex.GetBaseException()
                                          End Try
                                          D.Close()
                                      End Sub)
            Main.MnuInfo.PerformClick()
        Finally
            Environment.SetEnvironmentVariable("PATH", OldPath)
        End Try
        Dim Waited As Integer = 0
        While Failure Is Nothing And Not IO.File.Exists(Recorded) And Waited < 10000
            Threading.Thread.Sleep(50)
            Waited += 50
        End While
        Dim Address As String = If(IO.File.Exists(Recorded), IO.File.ReadAllText(Recorded), Nothing)
        IO.Directory.Delete(Folder, True)
        Assert.Null(Failure)
        Assert.True(StillOpen)
        Assert.Equal("http://www.panelmaker.example/QTP/uk_qtp.htm", Address)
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
