''' <summary>
''' UI tests that drive the main window's default instance as a user would and check what it shows,
''' stores and sends out. xUnit builds a new class instance for each test, so the constructor shows
''' the window before every test and Dispose closes it afterwards. Calculate fills in the two inputs
''' and presses the button the way a user does. Modal windows are read through WhileModal and
''' MessageText. Addresses sent to xdg-open are caught by the stub log from UseXdgOpenStub and read
''' back with ReadLog.
''' </summary>
Public Class FormMainTests
    Implements IDisposable

    ''' <summary>
    ''' The main window's default instance, the one that My.Application shows and FormAbout focuses.
    ''' </summary>
    Private Shared ReadOnly Property Main As FormMain
        Get
            Return Global.HLServerRates.My.MyProject.Forms.FormMain
        End Get
    End Property

    ''' <summary>
    ''' Taken from FormMain's assembly, not the test assembly, so the expected version is the
    ''' program's own.
    ''' </summary>
    Private ReadOnly Version As Version = GetType(FormMain).Assembly.GetName().Version

    Public Sub New()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

    Private Sub Calculate(ByVal Bandwidth As String, ByVal Players As String)
        Main.TextBandwidth.Text = Bandwidth
        ' Passing Nothing clears the selection, which the bad-input test uses for a missing player
        ' count.
        Main.ComboBoxConfigPlayers.SelectedItem = Players
        Main.ButtonCalculate.PerformClick()
    End Sub

    <Fact>
    Public Sub BalloonTipChoiceIsSavedAndRestoredOnTheNextStart()
        Main.CheckBalloonTips.Checked = False
        Assert.False(Main.ToolTipBalloon.Active)
        ' Unchecking writes the choice to the settings store at once, before any close.
        Assert.Equal("0", GetSetting("HLServerRates", "Interface", "BalloonHelp"))
        ' Closing the shown default instance disposes it, so My.Forms builds a new one and the
        ' next Show reloads the saved setting.
        Main.Close()
        Main.Show()
        Assert.False(Main.CheckBalloonTips.Checked)
        Assert.False(Main.ToolTipBalloon.Active)
        Main.CheckBalloonTips.Checked = True
        Assert.True(Main.ToolTipBalloon.Active)
        Assert.Equal("1", GetSetting("HLServerRates", "Interface", "BalloonHelp"))
    End Sub

    <Fact>
    Public Sub PickingCpuOrRamUpdatesTheRecommendedPlayers()
        Main.ComboBoxHardwareCPU.SelectedItem = "1400"
        Main.ComboBoxHardwareRAM.SelectedItem = "512"
        Assert.Equal("18 player(s) max recommended.", Main.LabelHardwareSlotRecommend.Text)
        Main.ComboBoxHardwareCPU.SelectedItem = "2000"
        Assert.Equal("24 player(s) max recommended.", Main.LabelHardwareSlotRecommend.Text)
        Main.ComboBoxHardwareRAM.SelectedItem = "768"
        Assert.Equal("28 player(s) max recommended.", Main.LabelHardwareSlotRecommend.Text)
        ' The list's 3 GB entry.
        Main.ComboBoxHardwareRAM.SelectedIndex = 8
        Assert.Equal("3072", Main.ComboBoxHardwareRAM.Text)
    End Sub

    ''' <summary>
    ''' Each edge pair, such as 799/800 MHz, 255/256 MB and 767/768 MB, shows that one unit below a
    ''' threshold stays in the lower tier. With 2000 MHz but only 767 MB, the RAM keeps the result
    ''' at 24.
    ''' </summary>
    <Theory>
    <InlineData(799, 256, 0)>
    <InlineData(800, 255, 0)>
    <InlineData(800, 256, 8)>
    <InlineData(1000, 384, 12)>
    <InlineData(1200, 384, 16)>
    <InlineData(1400, 512, 18)>
    <InlineData(1600, 512, 20)>
    <InlineData(1700, 512, 22)>
    <InlineData(1800, 512, 24)>
    <InlineData(2000, 767, 24)>
    <InlineData(2000, 768, 28)>
    <InlineData(2200, 768, 32)>
    Public Sub PlayerTiersStartAtTheirEdges(ByVal CPU As Integer, ByVal RAM As Integer, ByVal Players As Integer)
        Assert.Equal(Players, Main.CalculateRecommendedPlayers(CPU, RAM))
    End Sub

    <Fact>
    Public Sub CalculateGivesTheRatesForHldsAndSrcds()
        Calculate("1000", "16")
        Assert.Equal("0", Main.TextRecommendedMinRate.Text)
        Assert.Equal(7812.5, CDbl(Main.TextRecommendedMaxRate.Text))
        Assert.Equal("13", Main.TextRecommendedMinUpdateRate.Text)
        ' Compared to two decimal places because the value is not exact. The expected 26.04 is
        ' 7812.5 / 300.
        Assert.Equal(26.04, CDbl(Main.TextRecommendedMaxUpdateRate.Text), 2)
        Main.OptionServerTypeSRCDS.PerformClick()
        Main.ButtonCalculate.PerformClick()
        ' These SRCDS values are 1.5 times the HLDS ones. For example, 7812.5 × 1.5 = 11718.75,
        ' and 11718.75 / 300 = 39.0625.
        Assert.Equal(11718.75, CDbl(Main.TextRecommendedMaxRate.Text))
        Assert.Equal(39.0625, CDbl(Main.TextRecommendedMaxUpdateRate.Text))
    End Sub

    <Theory>
    <InlineData("12abc", "16", "Bandwidth must be a whole positive number.", "TextBandwidth")>
    <InlineData("1000", Nothing, "Players must be a whole number between 2 and 32.", "ComboBoxConfigPlayers")>
    Public Sub CalculateRejectsBadInputAndKeepsTheResults(ByVal Bandwidth As String, ByVal Players As String, ByVal Message As String, ByVal Focused As String)
        ' Gives valid results first, so the test can show that a rejected input leaves them
        ' unchanged.
        Calculate("1000", "16")
        Dim Shown As String = Nothing
        WhileModal(Sub() Calculate(Bandwidth, Players), Sub(Box) Shown = MessageText(Box))
        Assert.Equal(Message, Shown)
        ' The rejected input's control must hold focus once the message box closes.
        Assert.Equal(Focused, Main.ActiveControl.Name)
        Assert.Equal(7812.5, CDbl(Main.TextRecommendedMaxRate.Text))
        Assert.Equal(26.04, CDbl(Main.TextRecommendedMaxUpdateRate.Text), 2)
    End Sub

    <Fact>
    Public Sub CopyAllPutsTheFourLinesOnTheClipboard()
        Calculate("1000", "16")
        Main.ButtonCopyAll.PerformClick()
        ' The update rate comes from the text box because it is not a round number. The last line
        ' also ends in CRLF.
        Assert.Equal("sv_minrate 0" & vbCrLf & "sv_maxrate " & 7812.5 & vbCrLf & "sv_minupdaterate 13" & vbCrLf &
                     "sv_maxupdaterate " & Main.TextRecommendedMaxUpdateRate.Text & vbCrLf, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub SpeedTestLinkOpensItsAddress()
        Dim Log As String = UseXdgOpenStub()
        ClickLink(Main.LinkBandwidth)
        Assert.Equal("http://www.speedtest.net/", ReadLog(Log))
    End Sub

    <Fact>
    Public Sub AboutShowsLogoTitleAndVersionAndOpensAgain()
        ' Runs twice to prove the About window opens again after it has been closed.
        For Opening As Integer = 1 To 2
            Dim Seen As String = Nothing
            WhileModal(AddressOf Main.ButtonAbout.PerformClick,
                       Sub(About) Seen = CType(About, FormAbout).PictureLogo.Image.Width & " " & CType(About, FormAbout).LabelApplication2.Text & " " & CType(About, FormAbout).LabelVersion2.Text)
            ' ToString(3) gives major.minor.build, and 128 is the logo's width.
            Assert.Equal("128 HLServerRates " & Version.ToString(3), Seen)
        Next
    End Sub

    <Fact>
    Public Sub UpdateCheckOpensTheHomeAddressWithNameAndVersion()
        Dim Log As String = UseXdgOpenStub()
        Dim Home As String = Nothing
        WhileModal(AddressOf Main.ButtonAbout.PerformClick,
                   Sub(About)
                       ' Read inside the callback because WhileModal closes the window afterwards.
                       Home = CType(About, FormAbout).LinkZalnenexHome.Text
                       ClickLink(CType(About, FormAbout).LinkUpdateCheck)
                   End Sub)
        Assert.Equal(Home & "software.php?mode=update&app=HLServerRates&ver=" & Version.ToString(3), ReadLog(Log))
    End Sub

End Class
