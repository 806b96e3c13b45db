Public Class ShowTests
    Inherits MainFormTest

    Public Sub New()
        NewSetting(0, 4, 0)
        Main.BtnStart.PerformClick()
    End Sub

    <Fact>
    Public Sub Group1ShowsTitleAndTheFirmwareVersionReadFromThePanel()
        Tick()
        Assert.Equal("Quick Terminal Panel", PanelRow(0))
        Assert.Equal("    SHOW PROGRAM    ", PanelRow(1))
        Assert.Equal("QTP fw version = " & QTPPanel.FirmwareVersion, PanelRow(2))
        Assert.Equal("follow instruction..", PanelRow(3))
        Assert.Equal(2, QTPShowMain.QTPExecGroup)
    End Sub

    <Fact>
    Public Sub Group3Row3RotatesTheLeftToRightText()
        ScrollTo(3)
        Tick()
        Assert.Equal("essage longer than 2", PanelRow(0))
        Assert.Equal("otated left to right", PanelRow(3))
    End Sub

    <Fact>
    Public Sub Group6KeysEditTheSetPointAndEnterGoesOnToTheAlarm()
        ScrollTo(6)
        Tick()
        Assert.Equal("Alarm set point=5000", PanelRow(2))
        CommQTP.Panel.BtnMinus.PerformClick()
        CommQTP.Panel.BtnMinus.PerformClick()
        CommQTP.Panel.BtnPlus.PerformClick()
        Tick(3)
        Assert.Equal("Alarm set point=4999", PanelRow(2))
        CommQTP.Panel.BtnEnter.PerformClick()
        Tick()
        Assert.Equal(7, QTPShowMain.QTPExecGroup)
        Tick()
        Dim Alarm As Boolean = CInt(PanelRow(1).Substring(16)) > 4999
        Assert.Equal(If(Alarm, "ALARM", "     ") & " set point=4999", PanelRow(2))
        Assert.Equal(If(Alarm, "KO", "OK"), PanelRow(3).Substring(18))
    End Sub

    <Fact>
    Public Sub Group7ShowsEachReadingInFullBesideItsAlarmState()
        QTPShowMain.QTPSetPoint = 999
        ' A fixed seed repeats readings that include a shorter one after a longer one.
        Rnd(-1)
        Randomize(7)
        ScrollTo(7)
        For I As Integer = 1 To 20
            Tick()
            Assert.Equal(If(CInt(PanelRow(1).Substring(16)) > 999, "KO", "OK"), PanelRow(3).Substring(18))
        Next
    End Sub

    <Fact>
    Public Sub Group6ClampsTheSetPointToFourPlaces()
        QTPShowMain.QTPSetPoint = 0
        ScrollTo(6)
        Tick()
        CommQTP.Panel.BtnMinus.PerformClick()
        Tick()
        Assert.Equal("Alarm set point=   0", PanelRow(2))
        QTPShowMain.QTPSetPoint = 9999
        CommQTP.Panel.BtnPlus.PerformClick()
        Tick()
        Assert.Equal("Alarm set point=9999", PanelRow(2))
    End Sub

    <Fact>
    Public Sub Group8ShowsTheCodesRawAndGroup9LoopsBackToGroup1()
        ScrollTo(8)
        Tick(4)
        Assert.Equal(New String(Enumerable.Range(236, 20).Select(Function(C) ChrW(C)).ToArray()), PanelRow(3))
        Tick(9)
        Assert.Equal("        down        ", PanelRow(3))
        Assert.Equal(1, QTPShowMain.QTPExecGroup)
    End Sub

    <Fact>
    Public Sub StopHaltsTheShowAndStartResumesIt()
        Tick()
        Main.BtnStop.PerformClick()
        Assert.False(Main.TmrExecShow.Enabled)
        Assert.True(Main.BtnSetComm.Enabled And Main.BtnStart.Enabled)
        Assert.False(Main.BtnStop.Enabled Or Main.HScrlBarExecPnt.Enabled)
        Main.BtnStart.PerformClick()
        Assert.True(Main.TmrExecShow.Enabled)
        Tick()
        Assert.Equal("QTP general features", PanelRow(0))
    End Sub

    <Fact>
    Public Sub ScrollBarJumpsToTheChosenGroupWhichRedraws()
        ScrollTo(6)
        Tick()
        ScrollTo(5)
        Tick()
        Assert.Equal("Production window 1:", PanelRow(0))
        Assert.Equal(5, Main.HScrlBarExecPnt.Value)
    End Sub

End Class
