Imports System.Drawing.Imaging

Public Class PanelTests

    <Fact>
    Public Sub WinnerShownGoesIntoItsPrizeSlot()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         ' The panel is turned on from its menu, then given three slots, Prize1 to
                         ' Prize3.
                         UiThread.Main.WinnersTurnOn.PerformClick()
                         Dim panel = ClubRaffle.My.MyProject.Forms.frmWinners
                         panel.LoadPrizes(3)
                         ' The winner display picks up these main-window fields: the winner, that
                         ' prizes are in use, and the prize on offer. The report goes to a
                         ' temporary file.
                         UiThread.Main.selectedWinner = "A 7"
                         UiThread.Main.prizesActive = True
                         UiThread.Main.PrizeOnOffer = 2
                         UiThread.Main.rptFile = Path.Combine(Path.GetTempPath(), "panel-test.rpt")
                         ClubRaffle.My.MyProject.Forms.frmWinnerDisplay.Show()
                         ' Showing the display writes "Prize 2: A 7" into slot Prize2 and leaves
                         ' Prize1 with its plain label.
                         Assert.Equal("Prize 2: A 7", panel.FlowLayoutPanel1.Controls("Prize2").Text)
                         Assert.Equal("Prize 1", panel.FlowLayoutPanel1.Controls("Prize1").Text)
                         ' The display is disposed and the panel turned off, so later tests start
                         ' without them.
                         ClubRaffle.My.MyProject.Forms.frmWinnerDisplay.Dispose()
                         UiThread.Main.WinnersTurnOff.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub BannerShowsItsLinesThenTheLastRaffleWinners()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         ' The reports path is built in Windows style and turned to forward
                         ' slashes.
                         Dim reports = (UiThread.Main.appstorage & "\Club Raffle\Reports\").Replace("\", "/")
                         File.WriteAllText(reports & "Raf old.rpt", "Winner of Prize 1 won by OLD" & vbCrLf)
                         ' The old report is back-dated, so the newer one is taken as the last
                         ' raffle.
                         File.SetLastWriteTime(reports & "Raf old.rpt", New Date(2000, 1, 1))
                         ' Only the "Winner of Prize" line of a report is shown; the prize line is
                         ' left out.
                         File.WriteAllText(reports & "Raf new.rpt", "Prize 1: TV" & vbCrLf & "Winner of Prize 1 won by NEW" & vbCrLf)
                         UiThread.Settings.advertText = New Specialized.StringCollection From {"Line one", "Line two"}
                         UiThread.Settings.advertDelay = 2
                         ' Raffle winners on and member winners off add exactly one winners line
                         ' after the advert lines.
                         UiThread.Settings.advertRaffleWin = 1
                         UiThread.Settings.advertMemberWin = 0
                         UiThread.Main.BannerTurnOn.PerformClick()
                         Dim banner = ClubRaffle.My.MyProject.Forms.frmBanner
                         ' advertDelay is in seconds, so 2 becomes a 2000 ms interval.
                         Assert.Equal(2000, banner.BannerTimer.Interval)
                         ' The interval is cut to 50 ms so the loop sees three changes quickly.
                         banner.BannerTimer.Interval = 50
                         Dim shown As New List(Of String) From {banner.Label1.Text}
                         For i = 1 To 3
                             ' Each pass waits up to 2 s for the label to change, then records the
                             ' new text.
                             UiThread.WaitFor(Function() banner.Label1.Text <> shown.Last(), 2000)
                             shown.Add(banner.Label1.Text)
                         Next
                         ' After the two lines and the winners line, which is prefixed "Raffle
                         ' Draw: ", the banner starts again at the first line.
                         Assert.Equal({"Line one", "Line two", "Raffle Draw: Winner of Prize 1 won by NEW", "Line one"}, shown)
                         UiThread.Main.BannerTurnOff.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub AdvertisingPanelCyclesItsImagesAndClosesOnAnEmptyFolder()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         Dim folder = Path.Combine(Path.GetTempPath(), "panel-ads")
                         Directory.CreateDirectory(folder)
                         Using image As New Bitmap(10, 10) : image.Save(Path.Combine(folder, "a.png"), ImageFormat.Png) : End Using
                         Using image As New Bitmap(20, 20) : image.Save(Path.Combine(folder, "b.bmp"), ImageFormat.Bmp) : End Using
                         ' The text file sits in the same folder to show that files which are not
                         ' images are skipped.
                         File.WriteAllText(Path.Combine(folder, "c.txt"), "not an image")
                         UiThread.Settings.sponsorDirectory = folder
                         ' "Sequencial" is the setting's value as spelled, giving the images in
                         ' turn.
                         UiThread.Settings.sponsorSelection = "Sequencial"
                         UiThread.Main.SponsorPanelTurnOn.PerformClick()
                         Dim panel = ClubRaffle.My.MyProject.Forms.frmImagePanel
                         Assert.True(panel.Visible)
                         ' The interval is cut so the image changes fast.
                         panel.ResetImages.Interval = 50
                         Dim widths As New List(Of Integer) From {panel.PictureBox1.Image.Width}
                         For i = 1 To 2
                             UiThread.WaitFor(Function() panel.PictureBox1.Image.Width <> widths.Last(), 2000)
                             widths.Add(panel.PictureBox1.Image.Width)
                         Next
                         ' Widths 10, 20, 10 are the two images in turn and then the first again;
                         ' the text file is never shown.
                         Assert.Equal({10, 20, 10}, widths)
                         UiThread.Settings.sponsorDirectory = Directory.CreateDirectory(Path.Combine(folder, "empty")).FullName
                         UiThread.Main.SponsorPanelTurnOff.PerformClick()
                         ' Turning the panel on over an empty folder gives the no-images message,
                         ' leaves the panel hidden and keeps the On item available.
                         UiThread.Main.SponsorPanelTurnOn.PerformClick()
                         Assert.Contains(UiThread.Messages, Function(m) m.StartsWith("There are no image files"))
                         Assert.False(ClubRaffle.My.MyProject.Forms.frmImagePanel.Visible)
                         Assert.True(UiThread.Main.SponsorPanelTurnOn.Available)
                     End Sub)
    End Sub

    <Fact>
    Public Sub MovingMonitorClosesTheWinnersPanelAndKeepsTheAnimationClearOfTheBanner()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         Dim animation = ClubRaffle.My.MyProject.Forms.frmAnnimation
                         Dim area = animation.Bounds
                         UiThread.Main.WinnersTurnOn.PerformClick()
                         UiThread.Main.BannerTurnOn.PerformClick()
                         ' Moving to monitor 1 turns the winners panel off, so its On item becomes
                         ' available and its Off item does not.
                         UiThread.Main.Monitor1ToolStripMenuItem.PerformClick()
                         Assert.True(UiThread.Main.WinnersTurnOn.Available)
                         Assert.False(UiThread.Main.WinnersTurnOff.Available)
                         ' The animation ends where the banner begins. Turning the banner off
                         ' gives back the bounds the animation had at first.
                         Assert.Equal(ClubRaffle.My.MyProject.Forms.frmBanner.Top, animation.Bottom)
                         UiThread.Main.BannerTurnOff.PerformClick()
                         Assert.Equal(area, animation.Bounds)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ADrawWithoutTheWinnersPanelAfterOneWithItLeavesTheTopStripToTheMenu()
        UiThread.Run(Sub()
                         RaffleTests.PrepareRaffle({"A", "", "1", "3"}, 1)
                         ' The first draw has the winners panel switched on; after a restart, the
                         ' second draw runs with it off.
                         UiThread.Settings.raffleSettings(4) = "True"
                         UiThread.Main.RunRaffle.PerformClick()
                         UiThread.StartProgram()
                         UiThread.Settings.raffleSettings(4) = "False"
                         UiThread.Main.RunRaffle.PerformClick()
                         ' Waits for both the draw and the reset timer to stop.
                         Assert.True(UiThread.WaitFor(Function() Not UiThread.Main.RaffleActive AndAlso Not UiThread.Main.ResetAnnimation.Enabled, 30000))
                         Dim strip = ClubRaffle.My.MyProject.Forms.frmMenuControl
                         ' The strip ends at 2 and the animation starts right at its bottom, so no
                         ' room is kept for a winners panel.
                         Assert.Equal(2, strip.Bottom)
                         Assert.Equal(strip.Bottom, ClubRaffle.My.MyProject.Forms.frmAnnimation.Top)
                         MainWindowTests.Raise(strip, "OnMouseEnter")
                         Assert.True(UiThread.Main.MainMenu.Visible)
                     End Sub)
    End Sub

End Class
